Option Strict Off
Option Explicit On

Partial Public Class ApplicationDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class refundDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ApplicationDs = New ApplicationDs()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "refundDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"), _
     Global.System.Serializable(), _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")> _
    Public Class sepreturnDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassid As Global.System.Data.DataColumn
        
        Private columnassname As Global.System.Data.DataColumn
        
        Private columnsepid As Global.System.Data.DataColumn
        
        Private columnregno As Global.System.Data.DataColumn
        
        Private columnaddress As Global.System.Data.DataColumn
        
        Private columnbname1 As Global.System.Data.DataColumn
        
        Private columnbreg1 As Global.System.Data.DataColumn
        
        Private columnbjur1 As Global.System.Data.DataColumn
        
        Private columnbname2 As Global.System.Data.DataColumn
        
        Private columnbreg2 As Global.System.Data.DataColumn
        
        Private columnbjur2 As Global.System.Data.DataColumn
        
        Private columnbname3 As Global.System.Data.DataColumn
        
        Private columnbreg3 As Global.System.Data.DataColumn
        
        Private columnbjur3 As Global.System.Data.DataColumn
        
        Private columnbname4 As Global.System.Data.DataColumn
        
        Private columnbreg4 As Global.System.Data.DataColumn
        
        Private columnbjur4 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "sepreturn"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property assnameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassname
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sepidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsepid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property regnoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnregno
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property addressColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnaddress
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bname1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbname1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breg1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreg1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bjur1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbjur1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bname2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbname2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breg2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreg2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bjur2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbjur2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bname3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbname3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breg3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreg3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bjur3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbjur3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bname4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbname4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property breg4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbreg4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property bjur4Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnbjur4
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As sepreturnRow
            Get
                Return CType(Me.Rows(index),sepreturnRow)
            End Get
        End Property
        
        Public Event sepreturnRowChanging As sepreturnRowChangeEventHandler
        
        Public Event sepreturnRowChanged As sepreturnRowChangeEventHandler
        
        Public Event sepreturnRowDeleting As sepreturnRowChangeEventHandler
        
        Public Event sepreturnRowDeleted As sepreturnRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddsepreturnRow(ByVal row As sepreturnRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddsepreturnRow( _
                    ByVal assid As String,  _
                    ByVal assname As String,  _
                    ByVal sepid As String,  _
                    ByVal regno As String,  _
                    ByVal address As String,  _
                    ByVal bname1 As String,  _
                    ByVal breg1 As String,  _
                    ByVal bjur1 As String,  _
                    ByVal bname2 As String,  _
                    ByVal breg2 As String,  _
                    ByVal bjur2 As String,  _
                    ByVal bname3 As String,  _
                    ByVal breg3 As String,  _
                    ByVal bjur3 As String,  _
                    ByVal bname4 As String,  _
                    ByVal breg4 As String,  _
                    ByVal bjur4 As String) As sepreturnRow
            Dim rowsepreturnRow As sepreturnRow = CType(Me.NewRow,sepreturnRow)
            Dim columnValuesArray() As Object = New Object() {assid, assname, sepid, regno, address, bname1, breg1, bjur1, bname2, breg2, bjur2, bname3, breg3, bjur3, bname4, breg4, bjur4}
            rowsepreturnRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowsepreturnRow)
            Return rowsepreturnRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As sepreturnDataTable = CType(MyBase.Clone,sepreturnDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New sepreturnDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassid = MyBase.Columns("assid")
            Me.columnassname = MyBase.Columns("assname")
            Me.columnsepid = MyBase.Columns("sepid")
            Me.columnregno = MyBase.Columns("regno")
            Me.columnaddress = MyBase.Columns("address")
            Me.columnbname1 = MyBase.Columns("bname1")
            Me.columnbreg1 = MyBase.Columns("breg1")
            Me.columnbjur1 = MyBase.Columns("bjur1")
            Me.columnbname2 = MyBase.Columns("bname2")
            Me.columnbreg2 = MyBase.Columns("breg2")
            Me.columnbjur2 = MyBase.Columns("bjur2")
            Me.columnbname3 = MyBase.Columns("bname3")
            Me.columnbreg3 = MyBase.Columns("breg3")
            Me.columnbjur3 = MyBase.Columns("bjur3")
            Me.columnbname4 = MyBase.Columns("bname4")
            Me.columnbreg4 = MyBase.Columns("breg4")
            Me.columnbjur4 = MyBase.Columns("bjur4")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassid = New Global.System.Data.DataColumn("assid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassid)
            Me.columnassname = New Global.System.Data.DataColumn("assname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassname)
            Me.columnsepid = New Global.System.Data.DataColumn("sepid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsepid)
            Me.columnregno = New Global.System.Data.DataColumn("regno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnregno)
            Me.columnaddress = New Global.System.Data.DataColumn("address", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnaddress)
            Me.columnbname1 = New Global.System.Data.DataColumn("bname1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbname1)
            Me.columnbreg1 = New Global.System.Data.DataColumn("breg1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreg1)
            Me.columnbjur1 = New Global.System.Data.DataColumn("bjur1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbjur1)
            Me.columnbname2 = New Global.System.Data.DataColumn("bname2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbname2)
            Me.columnbreg2 = New Global.System.Data.DataColumn("breg2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreg2)
            Me.columnbjur2 = New Global.System.Data.DataColumn("bjur2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbjur2)
            Me.columnbname3 = New Global.System.Data.DataColumn("bname3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbname3)
            Me.columnbreg3 = New Global.System.Data.DataColumn("breg3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreg3)
            Me.columnbjur3 = New Global.System.Data.DataColumn("bjur3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbjur3)
            Me.columnbname4 = New Global.System.Data.DataColumn("bname4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbname4)
            Me.columnbreg4 = New Global.System.Data.DataColumn("breg4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbreg4)
            Me.columnbjur4 = New Global.System.Data.DataColumn("bjur4", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbjur4)
            Me.columnassid.MaxLength = 536870910
            Me.columnassname.MaxLength = 536870910
            Me.columnsepid.MaxLength = 536870910
            Me.columnregno.MaxLength = 536870910
            Me.columnaddress.MaxLength = 536870910
            Me.columnbname1.MaxLength = 536870910
            Me.columnbreg1.MaxLength = 536870910
            Me.columnbjur1.MaxLength = 536870910
            Me.columnbname2.MaxLength = 536870910
            Me.columnbreg2.MaxLength = 536870910
            Me.columnbjur2.MaxLength = 536870910
            Me.columnbname3.MaxLength = 536870910
            Me.columnbreg3.MaxLength = 536870910
            Me.columnbjur3.MaxLength = 536870910
            Me.columnbname4.MaxLength = 536870910
            Me.columnbreg4.MaxLength = 536870910
            Me.columnbjur4.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewsepreturnRow() As sepreturnRow
            Return CType(Me.NewRow,sepreturnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New sepreturnRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(sepreturnRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.sepreturnRowChangedEvent) Is Nothing) Then
                RaiseEvent sepreturnRowChanged(Me, New sepreturnRowChangeEvent(CType(e.Row,sepreturnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.sepreturnRowChangingEvent) Is Nothing) Then
                RaiseEvent sepreturnRowChanging(Me, New sepreturnRowChangeEvent(CType(e.Row,sepreturnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.sepreturnRowDeletedEvent) Is Nothing) Then
                RaiseEvent sepreturnRowDeleted(Me, New sepreturnRowChangeEvent(CType(e.Row,sepreturnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.sepreturnRowDeletingEvent) Is Nothing) Then
                RaiseEvent sepreturnRowDeleting(Me, New sepreturnRowChangeEvent(CType(e.Row,sepreturnRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovesepreturnRow(ByVal row As sepreturnRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As ApplicationDs = New ApplicationDs()
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "sepreturnDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")> _
    Partial Public Class App601Row
        Inherits Global.System.Data.DataRow
        
        Private tableApp601 As App601DataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableApp601 = CType(Me.Table,App601DataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dealid() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.dealidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dealid' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.dealidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property recid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tableApp601.recidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'recid' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.recidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property dealname() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.dealnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'dealname' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.dealnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property firm() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.firmColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'firm' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.firmColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property add() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.addColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'add' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.addColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property city() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.cityColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'city' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.cityColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property passed() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.passedColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'passed' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.passedColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property exname1() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.exname1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'exname1' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.exname1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property place1() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.place1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'place1' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.place1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property month1() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.month1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'month1' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.month1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property year1() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.year1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'year1' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.year1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property copy1() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.copy1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'copy1' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.copy1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property acquired() As String
            Get
                Try 
                    Return CType(Me(Me.tableApp601.acquiredColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'acquired' in table 'App601' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableApp601.acquiredColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
