Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub InitClass()
        Me.DataSetName = "Assesses_masterDs"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/Assesses_masterDs.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableamt204 = New amt204DataTable()
        Me.Tables.Add(Me.tableamt204)
        Me.tableanx = New anxDataTable()
        Me.Tables.Add(Me.tableanx)
        Me.tableanx3 = New anx3DataTable()
        Me.Tables.Add(Me.tableanx3)
        Me.tableAssesses_master = New Assesses_masterDataTable()
        Me.Tables.Add(Me.tableAssesses_master)
        Me.tableAudit = New AuditDataTable()
        Me.Tables.Add(Me.tableAudit)
        Me.tableAuditAnnx = New AuditAnnxDataTable()
        Me.Tables.Add(Me.tableAuditAnnx)
        Me.tableAuditCmlt = New AuditCmltDataTable()
        Me.Tables.Add(Me.tableAuditCmlt)
        Me.tableAuditComm = New AuditCommDataTable()
        Me.Tables.Add(Me.tableAuditComm)
        Me.tableAuditGoods = New AuditGoodsDataTable()
        Me.Tables.Add(Me.tableAuditGoods)
        Me.tableBankAccts = New BankAcctsDataTable()
        Me.Tables.Add(Me.tableBankAccts)
        Me.tableBranches = New BranchesDataTable()
        Me.Tables.Add(Me.tableBranches)
        Me.tablechallan = New challanDataTable()
        Me.Tables.Add(Me.tablechallan)
        Me.tablecommodities = New commoditiesDataTable()
        Me.Tables.Add(Me.tablecommodities)
        Me.tableContStover = New ContStoverDataTable()
        Me.Tables.Add(Me.tableContStover)
        Me.tableCSTAppl = New CSTApplDataTable()
        Me.Tables.Add(Me.tableCSTAppl)
        Me.tablecustomer = New customerDataTable()
        Me.Tables.Add(Me.tablecustomer)
        Me.tabledetsp = New detspDataTable()
        Me.Tables.Add(Me.tabledetsp)
        Me.tableEmployer = New EmployerDataTable()
        Me.Tables.Add(Me.tableEmployer)
        Me.tableF202_1 = New F202_1DataTable()
        Me.Tables.Add(Me.tableF202_1)
        Me.tableF203 = New F203DataTable()
        Me.Tables.Add(Me.tableF203)
        Me.tableF204 = New F204DataTable()
        Me.Tables.Add(Me.tableF204)
        Me.tablegeneral1 = New general1DataTable()
        Me.Tables.Add(Me.tablegeneral1)
        Me.tablegodown = New godownDataTable()
        Me.Tables.Add(Me.tablegodown)
        Me.tableinfo = New infoDataTable()
        Me.Tables.Add(Me.tableinfo)
        Me.tablemanager = New managerDataTable()
        Me.Tables.Add(Me.tablemanager)
        Me.tablenature = New natureDataTable()
        Me.Tables.Add(Me.tablenature)
        Me.tableotherinfo = New otherinfoDataTable()
        Me.Tables.Add(Me.tableotherinfo)
        Me.tableOwner = New OwnerDataTable()
        Me.Tables.Add(Me.tableOwner)
        Me.tablepart1 = New part1DataTable()
        Me.Tables.Add(Me.tablepart1)
        Me.tablepart2 = New part2DataTable()
        Me.Tables.Add(Me.tablepart2)
        Me.tablepart3 = New part3DataTable()
        Me.Tables.Add(Me.tablepart3)
        Me.tablepart4 = New part4DataTable()
        Me.Tables.Add(Me.tablepart4)
        Me.tablepart5 = New part5DataTable()
        Me.Tables.Add(Me.tablepart5)
        Me.tablepart6 = New part6DataTable()
        Me.Tables.Add(Me.tablepart6)
        Me.tablePartners = New PartnersDataTable()
        Me.Tables.Add(Me.tablePartners)
        Me.tableperc201 = New perc201DataTable()
        Me.Tables.Add(Me.tableperc201)
        Me.tableperc202 = New perc202DataTable()
        Me.Tables.Add(Me.tableperc202)
        Me.tablepermite = New permiteDataTable()
        Me.Tables.Add(Me.tablepermite)
        Me.tableproduction_capacity = New production_capacityDataTable()
        Me.Tables.Add(Me.tableproduction_capacity)
        Me.tableproduction_master = New production_masterDataTable()
        Me.Tables.Add(Me.tableproduction_master)
        Me.tablepurch213 = New purch213DataTable()
        Me.Tables.Add(Me.tablepurch213)
        Me.tablepurchase = New purchaseDataTable()
        Me.Tables.Add(Me.tablepurchase)
        Me.tablepurchase_comm = New purchase_commDataTable()
        Me.Tables.Add(Me.tablepurchase_comm)
        Me.tableret212 = New ret212DataTable()
        Me.Tables.Add(Me.tableret212)
        Me.tableret3B = New ret3BDataTable()
        Me.Tables.Add(Me.tableret3B)
        Me.tablesale213 = New sale213DataTable()
        Me.Tables.Add(Me.tablesale213)
        Me.tablesales = New salesDataTable()
        Me.Tables.Add(Me.tablesales)
        Me.tablesales_comm = New sales_commDataTable()
        Me.Tables.Add(Me.tablesales_comm)
        Me.tablestock = New stockDataTable()
        Me.Tables.Add(Me.tablestock)
        Me.tablestock1 = New stock1DataTable()
        Me.Tables.Add(Me.tablestock1)
        Me.tablesturnover = New sturnoverDataTable()
        Me.Tables.Add(Me.tablesturnover)
        Me.tablesupplier = New supplierDataTable()
        Me.Tables.Add(Me.tablesupplier)
        Me.tableCstAppdx = New CstAppdxDataTable()
        Me.Tables.Add(Me.tableCstAppdx)
        Me.tableCSTDet = New CSTDetDataTable()
        Me.Tables.Add(Me.tableCSTDet)
        Me.tableAnnxComm = New AnnxCommDataTable()
        Me.Tables.Add(Me.tableAnnxComm)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeamt204() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeanx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeanx3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAssesses_master() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAudit() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAuditAnnx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAuditCmlt() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAuditComm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAuditGoods() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBankAccts() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeBranches() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializechallan() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecommodities() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeContStover() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCSTAppl() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializecustomer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializedetsp() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeEmployer() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeF202_1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeF203() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeF204() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegeneral1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializegodown() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializemanager() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializenature() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeotherinfo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeOwner() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart2() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart3() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart4() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart5() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepart6() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializePartners() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeperc201() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeperc202() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepermite() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproduction_capacity() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeproduction_master() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepurch213() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepurchase() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializepurchase_comm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeret212() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeret3B() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesale213() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesales() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesales_comm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializestock() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializestock1() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesturnover() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializesupplier() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCstAppdx() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeCSTDet() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Function ShouldSerializeAnnxComm() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shared Function GetTypedDataSetSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
        Dim ds As Assesses_masterDs = New Assesses_masterDs()
        Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
        Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
        xs.Add(ds.GetSchemaSerializable)
        Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
        any1.Namespace = ds.Namespace
        sequence.Items.Add(any1)
        type.Particle = sequence
        Return type
    End Function
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0"),  _
     Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Public Class amt204DataTable
        Inherits Global.System.Data.DataTable
        Implements Global.System.Collections.IEnumerable
        
        Private columnassessesid As Global.System.Data.DataColumn
        
        Private columnret204id As Global.System.Data.DataColumn
        
        Private columnamtid As Global.System.Data.DataColumn
        
        Private columnduedate As Global.System.Data.DataColumn
        
        Private columninstamt As Global.System.Data.DataColumn
        
        Private columnamtpaid As Global.System.Data.DataColumn
        
        Private columnnotinstamt As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "amt204"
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
        Public ReadOnly Property ret204idColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnret204id
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amtidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamtid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property duedateColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnduedate
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property instamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columninstamt
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property amtpaidColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnamtpaid
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public ReadOnly Property notinstamtColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnnotinstamt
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
        Public Default ReadOnly Property Item(ByVal index As Integer) As amt204Row
            Get
                Return CType(Me.Rows(index),amt204Row)
            End Get
        End Property
        
        Public Event amt204RowChanging As amt204RowChangeEventHandler
        
        Public Event amt204RowChanged As amt204RowChangeEventHandler
        
        Public Event amt204RowDeleting As amt204RowChangeEventHandler
        
        Public Event amt204RowDeleted As amt204RowChangeEventHandler
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Sub Addamt204Row(ByVal row As amt204Row)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overloads Function Addamt204Row(ByVal assessesid As String, ByVal ret204id As String, ByVal amtid As Integer, ByVal duedate As String, ByVal instamt As Double, ByVal amtpaid As Double, ByVal notinstamt As Double) As amt204Row
            Dim rowamt204Row As amt204Row = CType(Me.NewRow,amt204Row)
            Dim columnValuesArray() As Object = New Object() {assessesid, ret204id, amtid, duedate, instamt, amtpaid, notinstamt}
            rowamt204Row.ItemArray = columnValuesArray
            Me.Rows.Add(rowamt204Row)
            Return rowamt204Row
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overridable Function GetEnumerator() As Global.System.Collections.IEnumerator Implements Global.System.Collections.IEnumerable.GetEnumerator
            Return Me.Rows.GetEnumerator
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As amt204DataTable = CType(MyBase.Clone,amt204DataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New amt204DataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Friend Sub InitVars()
            Me.columnassessesid = MyBase.Columns("assessesid")
            Me.columnret204id = MyBase.Columns("ret204id")
            Me.columnamtid = MyBase.Columns("amtid")
            Me.columnduedate = MyBase.Columns("duedate")
            Me.columninstamt = MyBase.Columns("instamt")
            Me.columnamtpaid = MyBase.Columns("amtpaid")
            Me.columnnotinstamt = MyBase.Columns("notinstamt")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Private Sub InitClass()
            Me.columnassessesid = New Global.System.Data.DataColumn("assessesid", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnassessesid)
            Me.columnret204id = New Global.System.Data.DataColumn("ret204id", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnret204id)
            Me.columnamtid = New Global.System.Data.DataColumn("amtid", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamtid)
            Me.columnduedate = New Global.System.Data.DataColumn("duedate", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnduedate)
            Me.columninstamt = New Global.System.Data.DataColumn("instamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columninstamt)
            Me.columnamtpaid = New Global.System.Data.DataColumn("amtpaid", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnamtpaid)
            Me.columnnotinstamt = New Global.System.Data.DataColumn("notinstamt", GetType(Double), Nothing, Global.System.Data.MappingType.Element)
            MyBase.Columns.Add(Me.columnnotinstamt)
            Me.columnassessesid.MaxLength = 536870910
            Me.columnret204id.MaxLength = 536870910
            Me.columnduedate.MaxLength = 536870910
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Function Newamt204Row() As amt204Row
            Return CType(Me.NewRow,amt204Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New amt204Row(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(amt204Row)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            RaiseEvent amt204RowChanged(Me, New amt204RowChangeEvent(CType(e.Row,amt204Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            RaiseEvent amt204RowChanging(Me, New amt204RowChangeEvent(CType(e.Row,amt204Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            RaiseEvent amt204RowDeleted(Me, New amt204RowChangeEvent(CType(e.Row,amt204Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            RaiseEvent amt204RowDeleting(Me, New amt204RowChangeEvent(CType(e.Row,amt204Row), e.Action))
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Sub Removeamt204Row(ByVal row As amt204Row)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As Assesses_masterDs = New Assesses_masterDs()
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
            attribute2.FixedValue = "amt204DataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Return type
        End Function
    End Class
    
End Class
