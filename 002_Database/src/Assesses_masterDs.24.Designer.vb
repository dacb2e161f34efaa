Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class perc201DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnpercid As Global.System.Data.DataColumn
        
        Private columnenttype As Global.System.Data.DataColumn
        
        Private columngoodid As Global.System.Data.DataColumn
        
        Private columnval As Global.System.Data.DataColumn
        
        Private columnrate As Global.System.Data.DataColumn
        
        Private columntaxamt As Global.System.Data.DataColumn
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columnval2 As Global.System.Data.DataColumn
        
        Private columnctax As Global.System.Data.DataColumn
        
        Private columnrdtax As Global.System.Data.DataColumn
        
        Private columntot As Global.System.Data.DataColumn
        
        Private columnptax As Global.System.Data.DataColumn
        
        Private columntxperc As Global.System.Data.DataColumn
        
        Private columntxcrdt As Global.System.Data.DataColumn
        
        Private columntype As Global.System.Data.DataColumn
        
        Private columnAddTx As Global.System.Data.DataColumn
        
        Private columnRecId As Global.System.Data.DataColumn
        
        Private columnatax As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "perc201"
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
        Public ReadOnly Property assessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property percidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpercid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property enttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenttype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property goodidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columngoodid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property fdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property val2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnval2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ctaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnctax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rdtaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrdtax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property totColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntot
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ptaxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnptax
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txpercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxperc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property txcrdtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntxcrdt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property typeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddTxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddTx
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property RecIdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnRecId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ataxColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnatax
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As perc201Row
            Get
                Return CType(Me.Rows(index),perc201Row)
            End Get
        End Property
        
        Public Event perc201RowChanging As perc201RowChangeEventHandler
        
        Public Event perc201RowChanged As perc201RowChangeEventHandler
        
        Public Event perc201RowDeleting As perc201RowChangeEventHandler
        
        Public Event perc201RowDeleted As perc201RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addperc201Row(ByVal row As perc201Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addperc201Row( _
                    ByVal assessesid As String,  _
                    ByVal percid As String,  _
                    ByVal enttype As Integer,  _
                    ByVal goodid As String,  _
                    ByVal val As Double,  _
                    ByVal rate As Double,  _
                    ByVal taxamt As Double,  _
                    ByVal fdate As String,  _
                    ByVal val2 As Double,  _
                    ByVal ctax As Double,  _
                    ByVal rdtax As Double,  _
                    ByVal tot As Double,  _
                    ByVal ptax As String,  _
                    ByVal txperc As Double,  _
                    ByVal txcrdt As Double,  _
                    ByVal type As String,  _
                    ByVal AddTx As Double,  _
                    ByVal RecId As Double,  _
                    ByVal atax As Double) As perc201Row
            Dim rowperc201Row As perc201Row = CType(Me.NewRow,perc201Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, percid, enttype, goodid, val, rate, taxamt, fdate, val2, ctax, rdtax, tot, ptax, txperc, txcrdt, type, AddTx, RecId, atax}
            rowperc201Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowperc201Row)
            Return rowperc201Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As perc201DataTable = CType(MyBase.Clone,perc201DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New perc201DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnpercid = MyBase.Columns("percid")
            Me.columnenttype = MyBase.Columns("enttype")
            Me.columngoodid = MyBase.Columns("goodid")
            Me.columnval = MyBase.Columns("val")
            Me.columnrate = MyBase.Columns("rate")
            Me.columntaxamt = MyBase.Columns("taxamt")
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columnval2 = MyBase.Columns("val2")
            Me.columnctax = MyBase.Columns("ctax")
            Me.columnrdtax = MyBase.Columns("rdtax")
            Me.columntot = MyBase.Columns("tot")
            Me.columnptax = MyBase.Columns("ptax")
            Me.columntxperc = MyBase.Columns("txperc")
            Me.columntxcrdt = MyBase.Columns("txcrdt")
            Me.columntype = MyBase.Columns("type")
            Me.columnAddTx = MyBase.Columns("AddTx")
            Me.columnRecId = MyBase.Columns("RecId")
            Me.columnatax = MyBase.Columns("atax")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnpercid = New Global.System.Data.DataColumn("percid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpercid)
            Me.columnenttype = New Global.System.Data.DataColumn("enttype", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenttype)
            Me.columngoodid = New Global.System.Data.DataColumn("goodid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columngoodid)
            Me.columnval = New Global.System.Data.DataColumn("val", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval)
            Me.columnrate = New Global.System.Data.DataColumn("rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate)
            Me.columntaxamt = New Global.System.Data.DataColumn("taxamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxamt)
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columnval2 = New Global.System.Data.DataColumn("val2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval2)
            Me.columnctax = New Global.System.Data.DataColumn("ctax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnctax)
            Me.columnrdtax = New Global.System.Data.DataColumn("rdtax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrdtax)
            Me.columntot = New Global.System.Data.DataColumn("tot", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntot)
            Me.columnptax = New Global.System.Data.DataColumn("ptax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnptax)
            Me.columntxperc = New Global.System.Data.DataColumn("txperc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxperc)
            Me.columntxcrdt = New Global.System.Data.DataColumn("txcrdt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntxcrdt)
            Me.columntype = New Global.System.Data.DataColumn("type", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntype)
            Me.columnAddTx = New Global.System.Data.DataColumn("AddTx", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddTx)
            Me.columnRecId = New Global.System.Data.DataColumn("RecId", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecId)
            Me.columnatax = New Global.System.Data.DataColumn("atax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnatax)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnpercid.MaxLength = 536870910
            Me.columngoodid.MaxLength = 536870910
            Me.columnfdate.MaxLength = 536870910
            Me.columnptax.MaxLength = 536870910
            Me.columntype.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newperc201Row() As perc201Row
            Return CType(Me.NewRow,perc201Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New perc201Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(perc201Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.perc201RowChangedEvent) Is Nothing) Then
                RaiseEvent perc201RowChanged(Me, New perc201RowChangeEvent(CType(e.Row,perc201Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.perc201RowChangingEvent) Is Nothing) Then
                RaiseEvent perc201RowChanging(Me, New perc201RowChangeEvent(CType(e.Row,perc201Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.perc201RowDeletedEvent) Is Nothing) Then
                RaiseEvent perc201RowDeleted(Me, New perc201RowChangeEvent(CType(e.Row,perc201Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.perc201RowDeletingEvent) Is Nothing) Then
                RaiseEvent perc201RowDeleting(Me, New perc201RowChangeEvent(CType(e.Row,perc201Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeperc201Row(ByVal row As perc201Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As Assesses_masterDs = New Assesses_masterDs
            xs.Add(ds.GetSchemaSerializable)
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "perc201DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class perc202DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnret202id As Global.System.Data.DataColumn
        
        Private columnenttype As Global.System.Data.DataColumn
        
        Private columnval As Global.System.Data.DataColumn
        
        Private columnrate As Global.System.Data.DataColumn
        
        Private columntaxamt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "perc202"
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
        Public ReadOnly Property assessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnassessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ret202idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnret202id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property enttypeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnenttype
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property valColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnval
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property rateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnrate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property taxamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntaxamt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As perc202Row
            Get
                Return CType(Me.Rows(index),perc202Row)
            End Get
        End Property
        
        Public Event perc202RowChanging As perc202RowChangeEventHandler
        
        Public Event perc202RowChanged As perc202RowChangeEventHandler
        
        Public Event perc202RowDeleting As perc202RowChangeEventHandler
        
        Public Event perc202RowDeleted As perc202RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addperc202Row(ByVal row As perc202Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addperc202Row( _
                    ByVal assessesid As String,  _
                    ByVal ret202id As String,  _
                    ByVal enttype As Integer,  _
                    ByVal val As Double,  _
                    ByVal rate As Double,  _
                    ByVal taxamt As Double) As perc202Row
            Dim rowperc202Row As perc202Row = CType(Me.NewRow,perc202Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, ret202id, enttype, val, rate, taxamt}
            rowperc202Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowperc202Row)
            Return rowperc202Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As perc202DataTable = CType(MyBase.Clone,perc202DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New perc202DataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnret202id = MyBase.Columns("ret202id")
            Me.columnenttype = MyBase.Columns("enttype")
            Me.columnval = MyBase.Columns("val")
            Me.columnrate = MyBase.Columns("rate")
            Me.columntaxamt = MyBase.Columns("taxamt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnret202id = New Global.System.Data.DataColumn("ret202id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnret202id)
            Me.columnenttype = New Global.System.Data.DataColumn("enttype", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnenttype)
            Me.columnval = New Global.System.Data.DataColumn("val", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnval)
            Me.columnrate = New Global.System.Data.DataColumn("rate", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrate)
            Me.columntaxamt = New Global.System.Data.DataColumn("taxamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxamt)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnret202id.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newperc202Row() As perc202Row
            Return CType(Me.NewRow,perc202Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New perc202Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(perc202Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.perc202RowChangedEvent) Is Nothing) Then
                RaiseEvent perc202RowChanged(Me, New perc202RowChangeEvent(CType(e.Row,perc202Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.perc202RowChangingEvent) Is Nothing) Then
                RaiseEvent perc202RowChanging(Me, New perc202RowChangeEvent(CType(e.Row,perc202Row), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.perc202RowDeletedEvent) Is Nothing) Then
                RaiseEvent perc202RowDeleted(Me, New perc202RowChangeEvent(CType(e.Row,perc202Row), e.Action))
            End If
        End Sub
        
    End Class
    
End Class
