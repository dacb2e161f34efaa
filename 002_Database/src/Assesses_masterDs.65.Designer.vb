Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    
    Public Delegate Sub AuditRowChangeEventHandler(ByVal sender As Object, ByVal e As AuditRowChangeEvent)
    
    Public Delegate Sub AuditAnnxRowChangeEventHandler(ByVal sender As Object, ByVal e As AuditAnnxRowChangeEvent)
    
    Public Delegate Sub AuditCmltRowChangeEventHandler(ByVal sender As Object, ByVal e As AuditCmltRowChangeEvent)
    
    Public Delegate Sub AuditCommRowChangeEventHandler(ByVal sender As Object, ByVal e As AuditCommRowChangeEvent)
    
    Public Delegate Sub AuditGoodsRowChangeEventHandler(ByVal sender As Object, ByVal e As AuditGoodsRowChangeEvent)
    
    Public Delegate Sub BankAcctsRowChangeEventHandler(ByVal sender As Object, ByVal e As BankAcctsRowChangeEvent)
    
    Public Delegate Sub BranchesRowChangeEventHandler(ByVal sender As Object, ByVal e As BranchesRowChangeEvent)
    
    Public Delegate Sub CSTApplRowChangeEventHandler(ByVal sender As Object, ByVal e As CSTApplRowChangeEvent)
    
    Public Delegate Sub CSTDetRowChangeEventHandler(ByVal sender As Object, ByVal e As CSTDetRowChangeEvent)
    
    Public Delegate Sub ContStoverRowChangeEventHandler(ByVal sender As Object, ByVal e As ContStoverRowChangeEvent)
    
    Public Delegate Sub CstAppdxRowChangeEventHandler(ByVal sender As Object, ByVal e As CstAppdxRowChangeEvent)
    
    Public Delegate Sub EmployerRowChangeEventHandler(ByVal sender As Object, ByVal e As EmployerRowChangeEvent)
    
    Public Delegate Sub F202_1RowChangeEventHandler(ByVal sender As Object, ByVal e As F202_1RowChangeEvent)
    
    Public Delegate Sub F203RowChangeEventHandler(ByVal sender As Object, ByVal e As F203RowChangeEvent)
    
    Public Delegate Sub F204RowChangeEventHandler(ByVal sender As Object, ByVal e As F204RowChangeEvent)
    
    Public Delegate Sub OwnerRowChangeEventHandler(ByVal sender As Object, ByVal e As OwnerRowChangeEvent)
    
    Public Delegate Sub PartnersRowChangeEventHandler(ByVal sender As Object, ByVal e As PartnersRowChangeEvent)
    
    Public Delegate Sub amt204RowChangeEventHandler(ByVal sender As Object, ByVal e As amt204RowChangeEvent)
    
    Public Delegate Sub anxRowChangeEventHandler(ByVal sender As Object, ByVal e As anxRowChangeEvent)
    
    Public Delegate Sub anx3RowChangeEventHandler(ByVal sender As Object, ByVal e As anx3RowChangeEvent)
    
    Public Delegate Sub challanRowChangeEventHandler(ByVal sender As Object, ByVal e As challanRowChangeEvent)
    
    Public Delegate Sub commoditiesRowChangeEventHandler(ByVal sender As Object, ByVal e As commoditiesRowChangeEvent)
    
    Public Delegate Sub customerRowChangeEventHandler(ByVal sender As Object, ByVal e As customerRowChangeEvent)
    
    Public Delegate Sub detspRowChangeEventHandler(ByVal sender As Object, ByVal e As detspRowChangeEvent)
    
    Public Delegate Sub general1RowChangeEventHandler(ByVal sender As Object, ByVal e As general1RowChangeEvent)
    
    Public Delegate Sub godownRowChangeEventHandler(ByVal sender As Object, ByVal e As godownRowChangeEvent)
    
    Public Delegate Sub infoRowChangeEventHandler(ByVal sender As Object, ByVal e As infoRowChangeEvent)
    
    Public Delegate Sub managerRowChangeEventHandler(ByVal sender As Object, ByVal e As managerRowChangeEvent)
    
    Public Delegate Sub natureRowChangeEventHandler(ByVal sender As Object, ByVal e As natureRowChangeEvent)
    
    Public Delegate Sub otherinfoRowChangeEventHandler(ByVal sender As Object, ByVal e As otherinfoRowChangeEvent)
    
    Public Delegate Sub part1RowChangeEventHandler(ByVal sender As Object, ByVal e As part1RowChangeEvent)
    
    Public Delegate Sub part2RowChangeEventHandler(ByVal sender As Object, ByVal e As part2RowChangeEvent)
    
    Public Delegate Sub part3RowChangeEventHandler(ByVal sender As Object, ByVal e As part3RowChangeEvent)
    
    Public Delegate Sub part4RowChangeEventHandler(ByVal sender As Object, ByVal e As part4RowChangeEvent)
    
    Public Delegate Sub part5RowChangeEventHandler(ByVal sender As Object, ByVal e As part5RowChangeEvent)
    
    Public Delegate Sub part6RowChangeEventHandler(ByVal sender As Object, ByVal e As part6RowChangeEvent)
    
    Public Delegate Sub perc201RowChangeEventHandler(ByVal sender As Object, ByVal e As perc201RowChangeEvent)
    
    Public Delegate Sub perc202RowChangeEventHandler(ByVal sender As Object, ByVal e As perc202RowChangeEvent)
    
    Public Delegate Sub permiteRowChangeEventHandler(ByVal sender As Object, ByVal e As permiteRowChangeEvent)
    
    Public Delegate Sub production_capacityRowChangeEventHandler(ByVal sender As Object, ByVal e As production_capacityRowChangeEvent)
    
    Public Delegate Sub production_masterRowChangeEventHandler(ByVal sender As Object, ByVal e As production_masterRowChangeEvent)
    
    Public Delegate Sub purch213RowChangeEventHandler(ByVal sender As Object, ByVal e As purch213RowChangeEvent)
    
    Public Delegate Sub purchaseRowChangeEventHandler(ByVal sender As Object, ByVal e As purchaseRowChangeEvent)
    
    Public Delegate Sub purchase_commRowChangeEventHandler(ByVal sender As Object, ByVal e As purchase_commRowChangeEvent)
    
    Public Delegate Sub ret212RowChangeEventHandler(ByVal sender As Object, ByVal e As ret212RowChangeEvent)
    
    Public Delegate Sub ret3BRowChangeEventHandler(ByVal sender As Object, ByVal e As ret3BRowChangeEvent)
    
    Public Delegate Sub sale213RowChangeEventHandler(ByVal sender As Object, ByVal e As sale213RowChangeEvent)
    
    Public Delegate Sub salesRowChangeEventHandler(ByVal sender As Object, ByVal e As salesRowChangeEvent)
    
    Public Delegate Sub sales_commRowChangeEventHandler(ByVal sender As Object, ByVal e As sales_commRowChangeEvent)
    
    Public Delegate Sub stockRowChangeEventHandler(ByVal sender As Object, ByVal e As stockRowChangeEvent)
    
    Public Delegate Sub stock1RowChangeEventHandler(ByVal sender As Object, ByVal e As stock1RowChangeEvent)
    
    Public Delegate Sub sturnoverRowChangeEventHandler(ByVal sender As Object, ByVal e As sturnoverRowChangeEvent)
    
    Public Delegate Sub supplierRowChangeEventHandler(ByVal sender As Object, ByVal e As supplierRowChangeEvent)
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class commoditiesDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columncomid As Global.System.Data.DataColumn
        
        Private columnComPrn As Global.System.Data.DataColumn
        
        Private columnAssessesid As Global.System.Data.DataColumn
        
        Private columnhsncode As Global.System.Data.DataColumn
        
        Private columnperc As Global.System.Data.DataColumn
        
        Private columnid As Global.System.Data.DataColumn
        
        Private columnspoptn As Global.System.Data.DataColumn
        
        Private columnAddPerc As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "commodities"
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
        Public ReadOnly Property comidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncomid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property ComPrnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnComPrn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AssessesidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAssessesid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property hsncodeColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnhsncode
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property percColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnperc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property spoptnColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnspoptn
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property AddPercColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAddPerc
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As commoditiesRow
            Get
                Return CType(Me.Rows(index),commoditiesRow)
            End Get
        End Property
        
        Public Event commoditiesRowChanging As commoditiesRowChangeEventHandler
        
        Public Event commoditiesRowChanged As commoditiesRowChangeEventHandler
        
        Public Event commoditiesRowDeleting As commoditiesRowChangeEventHandler
        
        Public Event commoditiesRowDeleted As commoditiesRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddcommoditiesRow(ByVal row As commoditiesRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddcommoditiesRow(ByVal comid As String, ByVal ComPrn As String, ByVal Assessesid As String, ByVal hsncode As String, ByVal perc As Double, ByVal id As Double, ByVal spoptn As Double, ByVal AddPerc As Double) As commoditiesRow
            Dim rowcommoditiesRow As commoditiesRow = CType(Me.NewRow,commoditiesRow)
            Dim columnValuesArray() As Object = New Object() {comid, ComPrn, Assessesid, hsncode, perc, id, spoptn, AddPerc}
            rowcommoditiesRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowcommoditiesRow)
            Return rowcommoditiesRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As commoditiesDataTable = CType(MyBase.Clone,commoditiesDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New commoditiesDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columncomid = MyBase.Columns("comid")
            Me.columnComPrn = MyBase.Columns("ComPrn")
            Me.columnAssessesid = MyBase.Columns("Assessesid")
            Me.columnhsncode = MyBase.Columns("hsncode")
            Me.columnperc = MyBase.Columns("perc")
            Me.columnid = MyBase.Columns("id")
            Me.columnspoptn = MyBase.Columns("spoptn")
            Me.columnAddPerc = MyBase.Columns("AddPerc")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columncomid = New Global.System.Data.DataColumn("comid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomid)
            Me.columnComPrn = New Global.System.Data.DataColumn("ComPrn", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnComPrn)
            Me.columnAssessesid = New Global.System.Data.DataColumn("Assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssessesid)
            Me.columnhsncode = New Global.System.Data.DataColumn("hsncode", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnhsncode)
            Me.columnperc = New Global.System.Data.DataColumn("perc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnperc)
            Me.columnid = New Global.System.Data.DataColumn("id", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnid)
            Me.columnspoptn = New Global.System.Data.DataColumn("spoptn", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnspoptn)
            Me.columnAddPerc = New Global.System.Data.DataColumn("AddPerc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAddPerc)
            Me.columncomid.MaxLength = 536870910
            Me.columnComPrn.MaxLength = 536870910
            Me.columnAssessesid.MaxLength = 536870910
            Me.columnhsncode.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcommoditiesRow() As commoditiesRow
            Return CType(Me.NewRow,commoditiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New commoditiesRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(commoditiesRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.commoditiesRowChangedEvent) Is Nothing) Then
                RaiseEvent commoditiesRowChanged(Me, New commoditiesRowChangeEvent(CType(e.Row,commoditiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.commoditiesRowChangingEvent) Is Nothing) Then
                RaiseEvent commoditiesRowChanging(Me, New commoditiesRowChangeEvent(CType(e.Row,commoditiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.commoditiesRowDeletedEvent) Is Nothing) Then
                RaiseEvent commoditiesRowDeleted(Me, New commoditiesRowChangeEvent(CType(e.Row,commoditiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.commoditiesRowDeletingEvent) Is Nothing) Then
                RaiseEvent commoditiesRowDeleting(Me, New commoditiesRowChangeEvent(CType(e.Row,commoditiesRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecommoditiesRow(ByVal row As commoditiesRow)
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
            attribute2.FixedValue = "commoditiesDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class detspDataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnfdate As Global.System.Data.DataColumn
        
        Private columnsflag As Global.System.Data.DataColumn
        
        Private columnpflag As Global.System.Data.DataColumn
        
        Private columnst1 As Global.System.Data.DataColumn
        
        Private columnst2 As Global.System.Data.DataColumn
        
        Private columnst3 As Global.System.Data.DataColumn
        
        Private columncst1 As Global.System.Data.DataColumn
        
        Private columncst2 As Global.System.Data.DataColumn
        
        Private columncst3 As Global.System.Data.DataColumn
        
        Private columncsto1 As Global.System.Data.DataColumn
        
        Private columncsto2 As Global.System.Data.DataColumn
        
        Private columncsto3 As Global.System.Data.DataColumn
        
        Private columnprd1 As Global.System.Data.DataColumn
        
        Private columnprd2 As Global.System.Data.DataColumn
        
        Private columnprd3 As Global.System.Data.DataColumn
        
        Private columnpurd1 As Global.System.Data.DataColumn
        
        Private columnpurd2 As Global.System.Data.DataColumn
        
        Private columnpurd3 As Global.System.Data.DataColumn
        
        Private columnet1 As Global.System.Data.DataColumn
        
        Private columnet2 As Global.System.Data.DataColumn
        
        Private columnet3 As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "detsp"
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
        Public ReadOnly Property fdateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnfdate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property sflagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnsflag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property pflagColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnpflag
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property st1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnst1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property st2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnst2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property st3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnst3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cst1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncst1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cst2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncst2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property cst3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncst3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property csto1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsto1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property csto2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsto2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property csto3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columncsto3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnprd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnprd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property prd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnprd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purd1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurd1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purd2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurd2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property purd3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnpurd3
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property et1Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnet1
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property et2Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnet2
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property et3Column() As Global.System.Data.DataColumn
            Get
                Return Me.columnet3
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As detspRow
            Get
                Return CType(Me.Rows(index),detspRow)
            End Get
        End Property
        
        Public Event detspRowChanging As detspRowChangeEventHandler
        
        Public Event detspRowChanged As detspRowChangeEventHandler
        
        Public Event detspRowDeleting As detspRowChangeEventHandler
        
        Public Event detspRowDeleted As detspRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AdddetspRow(ByVal row As detspRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AdddetspRow(ByVal fdate As String, ByVal sflag As Integer, ByVal pflag As Integer, ByVal st1 As Double, ByVal st2 As Double, ByVal st3 As Double, ByVal cst1 As Double, ByVal cst2 As Double, ByVal cst3 As Double, ByVal csto1 As Double, ByVal csto2 As Double, ByVal csto3 As Double, ByVal prd1 As Double, ByVal prd2 As Double, ByVal prd3 As Double, ByVal purd1 As Double, ByVal purd2 As Double, ByVal purd3 As Double, ByVal et1 As Double, ByVal et2 As Double, ByVal et3 As Double) As detspRow
            Dim rowdetspRow As detspRow = CType(Me.NewRow,detspRow)
            Dim columnValuesArray() As Object = New Object() {fdate, sflag, pflag, st1, st2, st3, cst1, cst2, cst3, csto1, csto2, csto3, prd1, prd2, prd3, purd1, purd2, purd3, et1, et2, et3}
            rowdetspRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowdetspRow)
            Return rowdetspRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As detspDataTable = CType(MyBase.Clone,detspDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New detspDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnfdate = MyBase.Columns("fdate")
            Me.columnsflag = MyBase.Columns("sflag")
            Me.columnpflag = MyBase.Columns("pflag")
            Me.columnst1 = MyBase.Columns("st1")
            Me.columnst2 = MyBase.Columns("st2")
            Me.columnst3 = MyBase.Columns("st3")
            Me.columncst1 = MyBase.Columns("cst1")
            Me.columncst2 = MyBase.Columns("cst2")
            Me.columncst3 = MyBase.Columns("cst3")
            Me.columncsto1 = MyBase.Columns("csto1")
            Me.columncsto2 = MyBase.Columns("csto2")
            Me.columncsto3 = MyBase.Columns("csto3")
            Me.columnprd1 = MyBase.Columns("prd1")
            Me.columnprd2 = MyBase.Columns("prd2")
            Me.columnprd3 = MyBase.Columns("prd3")
            Me.columnpurd1 = MyBase.Columns("purd1")
            Me.columnpurd2 = MyBase.Columns("purd2")
            Me.columnpurd3 = MyBase.Columns("purd3")
            Me.columnet1 = MyBase.Columns("et1")
            Me.columnet2 = MyBase.Columns("et2")
            Me.columnet3 = MyBase.Columns("et3")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnfdate = New Global.System.Data.DataColumn("fdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfdate)
            Me.columnsflag = New Global.System.Data.DataColumn("sflag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsflag)
            Me.columnpflag = New Global.System.Data.DataColumn("pflag", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpflag)
            Me.columnst1 = New Global.System.Data.DataColumn("st1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst1)
            Me.columnst2 = New Global.System.Data.DataColumn("st2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst2)
            Me.columnst3 = New Global.System.Data.DataColumn("st3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnst3)
            Me.columncst1 = New Global.System.Data.DataColumn("cst1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncst1)
            Me.columncst2 = New Global.System.Data.DataColumn("cst2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncst2)
            Me.columncst3 = New Global.System.Data.DataColumn("cst3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncst3)
            Me.columncsto1 = New Global.System.Data.DataColumn("csto1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsto1)
            Me.columncsto2 = New Global.System.Data.DataColumn("csto2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsto2)
            Me.columncsto3 = New Global.System.Data.DataColumn("csto3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncsto3)
            Me.columnprd1 = New Global.System.Data.DataColumn("prd1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprd1)
            Me.columnprd2 = New Global.System.Data.DataColumn("prd2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprd2)
            Me.columnprd3 = New Global.System.Data.DataColumn("prd3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnprd3)
            Me.columnpurd1 = New Global.System.Data.DataColumn("purd1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurd1)
            Me.columnpurd2 = New Global.System.Data.DataColumn("purd2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurd2)
            Me.columnpurd3 = New Global.System.Data.DataColumn("purd3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurd3)
            Me.columnet1 = New Global.System.Data.DataColumn("et1", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet1)
            Me.columnet2 = New Global.System.Data.DataColumn("et2", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet2)
            Me.columnet3 = New Global.System.Data.DataColumn("et3", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnet3)
            Me.columnfdate.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewdetspRow() As detspRow
            Return CType(Me.NewRow,detspRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New detspRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(detspRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.detspRowChangedEvent) Is Nothing) Then
                RaiseEvent detspRowChanged(Me, New detspRowChangeEvent(CType(e.Row,detspRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.detspRowChangingEvent) Is Nothing) Then
                RaiseEvent detspRowChanging(Me, New detspRowChangeEvent(CType(e.Row,detspRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.detspRowDeletedEvent) Is Nothing) Then
                RaiseEvent detspRowDeleted(Me, New detspRowChangeEvent(CType(e.Row,detspRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.detspRowDeletingEvent) Is Nothing) Then
                RaiseEvent detspRowDeleting(Me, New detspRowChangeEvent(CType(e.Row,detspRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovedetspRow(ByVal row As detspRow)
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
            attribute2.FixedValue = "detspDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
    End Class
    
    Partial Public Class challanDataTable
        
        Public Event challanRowChanged As challanRowChangeEventHandler
        
        Public Event challanRowDeleting As challanRowChangeEventHandler
        
        Public Event challanRowDeleted As challanRowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub AddchallanRow(ByVal row As challanRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function AddchallanRow(ByVal challanid As String, ByVal assessesid As String, ByVal fromdate As String, ByVal todate As String, ByVal taxsec13 As Double, ByVal purchtax As Double, ByVal lumptax As Double, ByVal taxdeduc As Double, ByVal penalty As Double, ByVal interest As Double, ByVal deposits As Double, ByVal cost As Double, ByVal composition As Double, ByVal total As Double, ByVal payment As Double, ByVal _date As String, ByVal challanno As String, ByVal bankname As String, ByVal branchname As String, ByVal monthid As Integer, ByVal surcharge As Double, ByVal fees As Double, ByVal retdate As Date, ByVal chalduedt As Date) As challanRow
            Dim rowchallanRow As challanRow = CType(Me.NewRow,challanRow)
            Dim columnValuesArray() As Object = New Object() {challanid, assessesid, fromdate, todate, taxsec13, purchtax, lumptax, taxdeduc, penalty, interest, deposits, cost, composition, total, payment, _date, challanno, bankname, branchname, monthid, surcharge, fees, retdate, chalduedt}
            rowchallanRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowchallanRow)
            Return rowchallanRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As challanDataTable = CType(MyBase.Clone,challanDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New challanDataTable
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnchallanid = MyBase.Columns("challanid")
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnfromdate = MyBase.Columns("fromdate")
            Me.columntodate = MyBase.Columns("todate")
            Me.columntaxsec13 = MyBase.Columns("taxsec13")
            Me.columnpurchtax = MyBase.Columns("purchtax")
            Me.columnlumptax = MyBase.Columns("lumptax")
            Me.columntaxdeduc = MyBase.Columns("taxdeduc")
            Me.columnpenalty = MyBase.Columns("penalty")
            Me.columninterest = MyBase.Columns("interest")
            Me.columndeposits = MyBase.Columns("deposits")
            Me.columncost = MyBase.Columns("cost")
            Me.columncomposition = MyBase.Columns("composition")
            Me.columntotal = MyBase.Columns("total")
            Me.columnpayment = MyBase.Columns("payment")
            Me.columndate = MyBase.Columns("date")
            Me.columnchallanno = MyBase.Columns("challanno")
            Me.columnbankname = MyBase.Columns("bankname")
            Me.columnbranchname = MyBase.Columns("branchname")
            Me.columnmonthid = MyBase.Columns("monthid")
            Me.columnsurcharge = MyBase.Columns("surcharge")
            Me.columnfees = MyBase.Columns("fees")
            Me.columnretdate = MyBase.Columns("retdate")
            Me.columnchalduedt = MyBase.Columns("chalduedt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnchallanid = New Global.System.Data.DataColumn("challanid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchallanid)
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnfromdate = New Global.System.Data.DataColumn("fromdate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfromdate)
            Me.columntodate = New Global.System.Data.DataColumn("todate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntodate)
            Me.columntaxsec13 = New Global.System.Data.DataColumn("taxsec13", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxsec13)
            Me.columnpurchtax = New Global.System.Data.DataColumn("purchtax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpurchtax)
            Me.columnlumptax = New Global.System.Data.DataColumn("lumptax", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnlumptax)
            Me.columntaxdeduc = New Global.System.Data.DataColumn("taxdeduc", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntaxdeduc)
            Me.columnpenalty = New Global.System.Data.DataColumn("penalty", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpenalty)
            Me.columninterest = New Global.System.Data.DataColumn("interest", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninterest)
            Me.columndeposits = New Global.System.Data.DataColumn("deposits", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndeposits)
            Me.columncost = New Global.System.Data.DataColumn("cost", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncost)
            Me.columncomposition = New Global.System.Data.DataColumn("composition", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncomposition)
            Me.columntotal = New Global.System.Data.DataColumn("total", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columntotal)
            Me.columnpayment = New Global.System.Data.DataColumn("payment", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnpayment)
            Me.columndate = New Global.System.Data.DataColumn("date", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columndate)
            Me.columnchallanno = New Global.System.Data.DataColumn("challanno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchallanno)
            Me.columnbankname = New Global.System.Data.DataColumn("bankname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbankname)
            Me.columnbranchname = New Global.System.Data.DataColumn("branchname", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnbranchname)
            Me.columnmonthid = New Global.System.Data.DataColumn("monthid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmonthid)
            Me.columnsurcharge = New Global.System.Data.DataColumn("surcharge", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnsurcharge)
            Me.columnfees = New Global.System.Data.DataColumn("fees", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfees)
            Me.columnretdate = New Global.System.Data.DataColumn("retdate", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnretdate)
            Me.columnchalduedt = New Global.System.Data.DataColumn("chalduedt", GetType(Date), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnchalduedt)
            Me.columnchallanid.MaxLength = 536870910
            Me.columnassessesid.MaxLength = 536870910
            Me.columnfromdate.MaxLength = 536870910
            Me.columntodate.MaxLength = 536870910
            Me.columndate.MaxLength = 536870910
            Me.columnchallanno.MaxLength = 536870910
            Me.columnbankname.MaxLength = 536870910
            Me.columnbranchname.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewchallanRow() As challanRow
            Return CType(Me.NewRow,challanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New challanRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(challanRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.challanRowChangedEvent) Is Nothing) Then
                RaiseEvent challanRowChanged(Me, New challanRowChangeEvent(CType(e.Row,challanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.challanRowChangingEvent) Is Nothing) Then
                RaiseEvent challanRowChanging(Me, New challanRowChangeEvent(CType(e.Row,challanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.challanRowDeletedEvent) Is Nothing) Then
                RaiseEvent challanRowDeleted(Me, New challanRowChangeEvent(CType(e.Row,challanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.challanRowDeletingEvent) Is Nothing) Then
                RaiseEvent challanRowDeleting(Me, New challanRowChangeEvent(CType(e.Row,challanRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovechallanRow(ByVal row As challanRow)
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
            attribute2.FixedValue = "challanDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
    End Class
    
    Partial Public Class customerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnAssessesid = New Global.System.Data.DataColumn("Assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnAssessesid)
            Me.columncustid = New Global.System.Data.DataColumn("custid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncustid)
            Me.columnname = New Global.System.Data.DataColumn("name", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnname)
            Me.columnrcno = New Global.System.Data.DataColumn("rcno", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnrcno)
            Me.columnadd = New Global.System.Data.DataColumn("add", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnadd)
            Me.columnphone = New Global.System.Data.DataColumn("phone", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnphone)
            Me.columnmobile = New Global.System.Data.DataColumn("mobile", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnmobile)
            Me.columnfax = New Global.System.Data.DataColumn("fax", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnfax)
            Me.columncst = New Global.System.Data.DataColumn("cst", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columncst)
            Me.columnstate = New Global.System.Data.DataColumn("state", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnstate)
            Me.columnAssessesid.MaxLength = 536870910
            Me.columncustid.MaxLength = 536870910
            Me.columnname.MaxLength = 536870910
            Me.columnrcno.MaxLength = 536870910
            Me.columnadd.MaxLength = 536870910
            Me.columnphone.MaxLength = 536870910
            Me.columnmobile.MaxLength = 536870910
            Me.columnfax.MaxLength = 536870910
            Me.columncst.MaxLength = 536870910
            Me.columnstate.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function NewcustomerRow() As customerRow
            Return CType(Me.NewRow,customerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New customerRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(customerRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.customerRowChangedEvent) Is Nothing) Then
                RaiseEvent customerRowChanged(Me, New customerRowChangeEvent(CType(e.Row,customerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.customerRowChangingEvent) Is Nothing) Then
                RaiseEvent customerRowChanging(Me, New customerRowChangeEvent(CType(e.Row,customerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.customerRowDeletedEvent) Is Nothing) Then
                RaiseEvent customerRowDeleted(Me, New customerRowChangeEvent(CType(e.Row,customerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.customerRowDeletingEvent) Is Nothing) Then
                RaiseEvent customerRowDeleting(Me, New customerRowChangeEvent(CType(e.Row,customerRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub RemovecustomerRow(ByVal row As customerRow)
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
            attribute2.FixedValue = "customerDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
        
    End Class
    
    Partial Public Class EmployerDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "Employer"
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
        Public ReadOnly Property ApplNmColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnApplNm
            End Get
        End Property
        
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
    Partial Public Class commoditiesRow
        Inherits Global.System.Data.DataRow
        
        Private tablecommodities As commoditiesDataTable
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tablecommodities = CType(Me.Table,commoditiesDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property comid() As String
            Get
                Try 
                    Return CType(Me(Me.tablecommodities.comidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'comid' in table 'commodities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecommodities.comidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ComPrn() As String
            Get
                Try 
                    Return CType(Me(Me.tablecommodities.ComPrnColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ComPrn' in table 'commodities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecommodities.ComPrnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property Assessesid() As String
            Get
                Try 
                    Return CType(Me(Me.tablecommodities.AssessesidColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'Assessesid' in table 'commodities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecommodities.AssessesidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property hsncode() As String
            Get
                Try 
                    Return CType(Me(Me.tablecommodities.hsncodeColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'hsncode' in table 'commodities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecommodities.hsncodeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property perc() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecommodities.percColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'perc' in table 'commodities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecommodities.percColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property id() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecommodities.idColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'id' in table 'commodities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecommodities.idColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property spoptn() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecommodities.spoptnColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'spoptn' in table 'commodities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecommodities.spoptnColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property AddPerc() As Double
            Get
                Try 
                    Return CType(Me(Me.tablecommodities.AddPercColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'AddPerc' in table 'commodities' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablecommodities.AddPercColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscomidNull() As Boolean
            Return Me.IsNull(Me.tablecommodities.comidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcomidNull()
            Me(Me.tablecommodities.comidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsComPrnNull() As Boolean
            Return Me.IsNull(Me.tablecommodities.ComPrnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetComPrnNull()
            Me(Me.tablecommodities.ComPrnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAssessesidNull() As Boolean
            Return Me.IsNull(Me.tablecommodities.AssessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAssessesidNull()
            Me(Me.tablecommodities.AssessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IshsncodeNull() As Boolean
            Return Me.IsNull(Me.tablecommodities.hsncodeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SethsncodeNull()
            Me(Me.tablecommodities.hsncodeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspercNull() As Boolean
            Return Me.IsNull(Me.tablecommodities.percColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpercNull()
            Me(Me.tablecommodities.percColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsidNull() As Boolean
            Return Me.IsNull(Me.tablecommodities.idColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetidNull()
            Me(Me.tablecommodities.idColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsspoptnNull() As Boolean
            Return Me.IsNull(Me.tablecommodities.spoptnColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetspoptnNull()
            Me(Me.tablecommodities.spoptnColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsAddPercNull() As Boolean
            Return Me.IsNull(Me.tablecommodities.AddPercColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetAddPercNull()
            Me(Me.tablecommodities.AddPercColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class challanRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property interest() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.interestColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'interest' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.interestColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property deposits() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.depositsColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'deposits' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.depositsColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property cost() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.costColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'cost' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.costColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property composition() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.compositionColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'composition' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.compositionColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property total() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.totalColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'total' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.totalColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property payment() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.paymentColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'payment' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.paymentColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property _date() As String
            Get
                Try 
                    Return CType(Me(Me.tablechallan.dateColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'date' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.dateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property challanno() As String
            Get
                Try 
                    Return CType(Me(Me.tablechallan.challannoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'challanno' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.challannoColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property bankname() As String
            Get
                Try 
                    Return CType(Me(Me.tablechallan.banknameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'bankname' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.banknameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property branchname() As String
            Get
                Try 
                    Return CType(Me(Me.tablechallan.branchnameColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'branchname' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.branchnameColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property monthid() As Integer
            Get
                Try 
                    Return CType(Me(Me.tablechallan.monthidColumn),Integer)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'monthid' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.monthidColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property surcharge() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.surchargeColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'surcharge' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.surchargeColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property fees() As Double
            Get
                Try 
                    Return CType(Me(Me.tablechallan.feesColumn),Double)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'fees' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.feesColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property retdate() As Date
            Get
                Try 
                    Return CType(Me(Me.tablechallan.retdateColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'retdate' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.retdateColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property chalduedt() As Date
            Get
                Try 
                    Return CType(Me(Me.tablechallan.chalduedtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'chalduedt' in table 'challan' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tablechallan.chalduedtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschallanidNull() As Boolean
            Return Me.IsNull(Me.tablechallan.challanidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchallanidNull()
            Me(Me.tablechallan.challanidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsassessesidNull() As Boolean
            Return Me.IsNull(Me.tablechallan.assessesidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetassessesidNull()
            Me(Me.tablechallan.assessesidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfromdateNull() As Boolean
            Return Me.IsNull(Me.tablechallan.fromdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfromdateNull()
            Me(Me.tablechallan.fromdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstodateNull() As Boolean
            Return Me.IsNull(Me.tablechallan.todateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettodateNull()
            Me(Me.tablechallan.todateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Istaxsec13Null() As Boolean
            Return Me.IsNull(Me.tablechallan.taxsec13Column)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Settaxsec13Null()
            Me(Me.tablechallan.taxsec13Column) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspurchtaxNull() As Boolean
            Return Me.IsNull(Me.tablechallan.purchtaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpurchtaxNull()
            Me(Me.tablechallan.purchtaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IslumptaxNull() As Boolean
            Return Me.IsNull(Me.tablechallan.lumptaxColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetlumptaxNull()
            Me(Me.tablechallan.lumptaxColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstaxdeducNull() As Boolean
            Return Me.IsNull(Me.tablechallan.taxdeducColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettaxdeducNull()
            Me(Me.tablechallan.taxdeducColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspenaltyNull() As Boolean
            Return Me.IsNull(Me.tablechallan.penaltyColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpenaltyNull()
            Me(Me.tablechallan.penaltyColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsinterestNull() As Boolean
            Return Me.IsNull(Me.tablechallan.interestColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetinterestNull()
            Me(Me.tablechallan.interestColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsdepositsNull() As Boolean
            Return Me.IsNull(Me.tablechallan.depositsColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetdepositsNull()
            Me(Me.tablechallan.depositsColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscostNull() As Boolean
            Return Me.IsNull(Me.tablechallan.costColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcostNull()
            Me(Me.tablechallan.costColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IscompositionNull() As Boolean
            Return Me.IsNull(Me.tablechallan.compositionColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetcompositionNull()
            Me(Me.tablechallan.compositionColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IstotalNull() As Boolean
            Return Me.IsNull(Me.tablechallan.totalColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SettotalNull()
            Me(Me.tablechallan.totalColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IspaymentNull() As Boolean
            Return Me.IsNull(Me.tablechallan.paymentColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetpaymentNull()
            Me(Me.tablechallan.paymentColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Is_dateNull() As Boolean
            Return Me.IsNull(Me.tablechallan.dateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Set_dateNull()
            Me(Me.tablechallan.dateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschallannoNull() As Boolean
            Return Me.IsNull(Me.tablechallan.challannoColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchallannoNull()
            Me(Me.tablechallan.challannoColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbanknameNull() As Boolean
            Return Me.IsNull(Me.tablechallan.banknameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbanknameNull()
            Me(Me.tablechallan.banknameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsbranchnameNull() As Boolean
            Return Me.IsNull(Me.tablechallan.branchnameColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetbranchnameNull()
            Me(Me.tablechallan.branchnameColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsmonthidNull() As Boolean
            Return Me.IsNull(Me.tablechallan.monthidColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetmonthidNull()
            Me(Me.tablechallan.monthidColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IssurchargeNull() As Boolean
            Return Me.IsNull(Me.tablechallan.surchargeColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetsurchargeNull()
            Me(Me.tablechallan.surchargeColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsfeesNull() As Boolean
            Return Me.IsNull(Me.tablechallan.feesColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetfeesNull()
            Me(Me.tablechallan.feesColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IsretdateNull() As Boolean
            Return Me.IsNull(Me.tablechallan.retdateColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetretdateNull()
            Me(Me.tablechallan.retdateColumn) = Global.System.Convert.DBNull
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function IschalduedtNull() As Boolean
            Return Me.IsNull(Me.tablechallan.chalduedtColumn)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub SetchalduedtNull()
            Me(Me.tablechallan.chalduedtColumn) = Global.System.Convert.DBNull
        End Sub
        
    End Class
    
    Partial Public Class ContStoverRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
            Me.tableContStover = CType(Me.Table,ContStoverDataTable)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property RefId() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableContStover.RefIdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'RefId' in table 'ContStover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContStover.RefIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property ContId() As Decimal
            Get
                Try 
                    Return CType(Me(Me.tableContStover.ContIdColumn),Decimal)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'ContId' in table 'ContStover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContStover.ContIdColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvDt() As Date
            Get
                Try 
                    Return CType(Me(Me.tableContStover.InvDtColumn),Date)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvDt' in table 'ContStover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContStover.InvDtColumn) = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Property InvNo() As String
            Get
                Try 
                    Return CType(Me(Me.tableContStover.InvNoColumn),String)
                Catch e As Global.System.InvalidCastException
                    Throw New Global.System.Data.StrongTypingException("The value for column 'InvNo' in table 'ContStover' is DBNull.", e)
                End Try
            End Get
            Set
                Me(Me.tableContStover.InvNoColumn) = value
            End Set
        End Property
        
    End Class
    
End Class
