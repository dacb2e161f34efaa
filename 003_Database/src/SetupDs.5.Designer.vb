Option Strict Off
Option Explicit On

Partial Public Class SetupDs
    Inherits Global.System.Data.DataSet
    
    Partial Public Class DelAnlDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property Rem3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnRem3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As DelAnlRow
            Get
                Return CType(Me.Rows(index),DelAnlRow)
            End Get
        End Property
        
        Public Event DelAnlRowChanging As DelAnlRowChangeEventHandler
        
        Public Event DelAnlRowChanged As DelAnlRowChangeEventHandler
        
        Public Event DelAnlRowDeleting As DelAnlRowChangeEventHandler
        
        Public Event DelAnlRowDeleted As DelAnlRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddDelAnlRow(ByVal row As DelAnlRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddDelAnlRow(ByVal RecId As Decimal, ByVal DealNm As String, ByVal TinNo As String, ByVal CstNo As String, ByVal AssYr As String, ByVal AssNo As String, ByVal AssDt As String, ByVal Rem1 As String, ByVal Rem2 As String, ByVal Rem3 As String) As DelAnlRow
            Dim rowDelAnlRow As DelAnlRow = CType(Me.NewRow,DelAnlRow)
            Dim columnValuesArray() As Object = New Object() {RecId, DealNm, TinNo, CstNo, AssYr, AssNo, AssDt, Rem1, Rem2, Rem3}
            rowDelAnlRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowDelAnlRow)
            Return rowDelAnlRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As DelAnlDataTable = CType(MyBase.Clone,DelAnlDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New DelAnlDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnRecId = MyBase.Columns("RecId")
            Me.columnDealNm = MyBase.Columns("DealNm")
            Me.columnTinNo = MyBase.Columns("TinNo")
            Me.columnCstNo = MyBase.Columns("CstNo")
            Me.columnAssYr = MyBase.Columns("AssYr")
            Me.columnAssNo = MyBase.Columns("AssNo")
            Me.columnAssDt = MyBase.Columns("AssDt")
            Me.columnRem1 = MyBase.Columns("Rem1")
            Me.columnRem2 = MyBase.Columns("Rem2")
            Me.columnRem3 = MyBase.Columns("Rem3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnRecId = New Global.System.Data.DataColumn("RecId", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRecId)
            Me.columnDealNm = New Global.System.Data.DataColumn("DealNm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDealNm)
            Me.columnTinNo = New Global.System.Data.DataColumn("TinNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnTinNo)
            Me.columnCstNo = New Global.System.Data.DataColumn("CstNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnCstNo)
            Me.columnAssYr = New Global.System.Data.DataColumn("AssYr", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssYr)
            Me.columnAssNo = New Global.System.Data.DataColumn("AssNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssNo)
            Me.columnAssDt = New Global.System.Data.DataColumn("AssDt", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssDt)
            Me.columnRem1 = New Global.System.Data.DataColumn("Rem1", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRem1)
            Me.columnRem2 = New Global.System.Data.DataColumn("Rem2", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRem2)
            Me.columnRem3 = New Global.System.Data.DataColumn("Rem3", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnRem3)
            Me.columnDealNm.MaxLength = 536870910
            Me.columnTinNo.MaxLength = 536870910
            Me.columnCstNo.MaxLength = 536870910
            Me.columnAssYr.MaxLength = 536870910
            Me.columnAssNo.MaxLength = 536870910
            Me.columnAssDt.MaxLength = 536870910
            Me.columnRem1.MaxLength = 536870910
            Me.columnRem2.MaxLength = 536870910
            Me.columnRem3.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewDelAnlRow() As DelAnlRow
            Return CType(Me.NewRow,DelAnlRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DelAnlRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DelAnlRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.DelAnlRowChangedEvent) Is Nothing) Then
                RaiseEvent DelAnlRowChanged(Me, New DelAnlRowChangeEvent(CType(e.Row,DelAnlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.DelAnlRowChangingEvent) Is Nothing) Then
                RaiseEvent DelAnlRowChanging(Me, New DelAnlRowChangeEvent(CType(e.Row,DelAnlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.DelAnlRowDeletedEvent) Is Nothing) Then
                RaiseEvent DelAnlRowDeleted(Me, New DelAnlRowChangeEvent(CType(e.Row,DelAnlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.DelAnlRowDeletingEvent) Is Nothing) Then
                RaiseEvent DelAnlRowDeleting(Me, New DelAnlRowChangeEvent(CType(e.Row,DelAnlRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveDelAnlRow(ByVal row As DelAnlRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SetupDs = New SetupDs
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
            attribute2.FixedValue = "DelAnlDataTable"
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
    Public Class ImpOptDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnId As Global.System.Data.DataColumn
        
        Private columnDataTy As Global.System.Data.DataColumn
        
        Private columnNm As Global.System.Data.DataColumn
        
        Private columnFromPos As Global.System.Data.DataColumn
        
        Private columnLenFld As Global.System.Data.DataColumn
        
        Private columnColNo As Global.System.Data.DataColumn
        
        Private columnColName As Global.System.Data.DataColumn
        
        Private columnStrPnt As Global.System.Data.DataColumn
        
        Private columnEndPnt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "ImpOpt"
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
        Public ReadOnly Property IdColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnId
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property DataTyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnDataTy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property NmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnNm
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property FromPosColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnFromPos
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property LenFldColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLenFld
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColNoColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColNo
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ColNameColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnColName
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property StrPntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnStrPnt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property EndPntColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnEndPnt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As ImpOptRow
            Get
                Return CType(Me.Rows(index),ImpOptRow)
            End Get
        End Property
        
        Public Event ImpOptRowChanging As ImpOptRowChangeEventHandler
        
        Public Event ImpOptRowChanged As ImpOptRowChangeEventHandler
        
        Public Event ImpOptRowDeleting As ImpOptRowChangeEventHandler
        
        Public Event ImpOptRowDeleted As ImpOptRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddImpOptRow(ByVal row As ImpOptRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddImpOptRow(ByVal Id As Decimal, ByVal DataTy As String, ByVal Nm As String, ByVal FromPos As String, ByVal LenFld As String, ByVal ColNo As String, ByVal ColName As String, ByVal StrPnt As Decimal, ByVal EndPnt As Decimal) As ImpOptRow
            Dim rowImpOptRow As ImpOptRow = CType(Me.NewRow,ImpOptRow)
            Dim columnValuesArray() As Object = New Object() {Id, DataTy, Nm, FromPos, LenFld, ColNo, ColName, StrPnt, EndPnt}
            rowImpOptRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowImpOptRow)
            Return rowImpOptRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As ImpOptDataTable = CType(MyBase.Clone,ImpOptDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New ImpOptDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnId = MyBase.Columns("Id")
            Me.columnDataTy = MyBase.Columns("DataTy")
            Me.columnNm = MyBase.Columns("Nm")
            Me.columnFromPos = MyBase.Columns("FromPos")
            Me.columnLenFld = MyBase.Columns("LenFld")
            Me.columnColNo = MyBase.Columns("ColNo")
            Me.columnColName = MyBase.Columns("ColName")
            Me.columnStrPnt = MyBase.Columns("StrPnt")
            Me.columnEndPnt = MyBase.Columns("EndPnt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnId = New Global.System.Data.DataColumn("Id", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnId)
            Me.columnDataTy = New Global.System.Data.DataColumn("DataTy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnDataTy)
            Me.columnNm = New Global.System.Data.DataColumn("Nm", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnNm)
            Me.columnFromPos = New Global.System.Data.DataColumn("FromPos", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnFromPos)
            Me.columnLenFld = New Global.System.Data.DataColumn("LenFld", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnLenFld)
            Me.columnColNo = New Global.System.Data.DataColumn("ColNo", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColNo)
            Me.columnColName = New Global.System.Data.DataColumn("ColName", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnColName)
            Me.columnStrPnt = New Global.System.Data.DataColumn("StrPnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnStrPnt)
            Me.columnEndPnt = New Global.System.Data.DataColumn("EndPnt", GetType(Decimal), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnEndPnt)
            Me.columnDataTy.MaxLength = 536870910
            Me.columnNm.MaxLength = 536870910
            Me.columnFromPos.MaxLength = 536870910
            Me.columnLenFld.MaxLength = 536870910
            Me.columnColNo.MaxLength = 536870910
            Me.columnColName.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewImpOptRow() As ImpOptRow
            Return CType(Me.NewRow,ImpOptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New ImpOptRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(ImpOptRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.ImpOptRowChangedEvent) Is Nothing) Then
                RaiseEvent ImpOptRowChanged(Me, New ImpOptRowChangeEvent(CType(e.Row,ImpOptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.ImpOptRowChangingEvent) Is Nothing) Then
                RaiseEvent ImpOptRowChanging(Me, New ImpOptRowChangeEvent(CType(e.Row,ImpOptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.ImpOptRowDeletedEvent) Is Nothing) Then
                RaiseEvent ImpOptRowDeleted(Me, New ImpOptRowChangeEvent(CType(e.Row,ImpOptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.ImpOptRowDeletingEvent) Is Nothing) Then
                RaiseEvent ImpOptRowDeleting(Me, New ImpOptRowChangeEvent(CType(e.Row,ImpOptRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemoveImpOptRow(ByVal row As ImpOptRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence
            Dim ds As SetupDs = New SetupDs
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
            attribute2.FixedValue = "ImpOptDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class codesRow
        Inherits Global.System.Data.DataRow
        
        Private tablecodes As codesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecodes = CType(Me.Table,codesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property code() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablecodes.codeColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'code' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.codeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Desc() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.DescColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Desc' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.DescColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property on1() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.on1Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'on1' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.on1Column) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property on2() As String
            Get
                Try 
                    Return CType(Me(Me.tablecodes.on2Column),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'on2' in table 'codes' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecodes.on2Column) = value
            End Set
        End Property
        
    End Class
    
End Class
