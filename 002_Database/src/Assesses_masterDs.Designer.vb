<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategory("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("Assesses_masterDs"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet"),  _
 Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "2.0.0.0")>  _
Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    Private tableamt204 As amt204DataTable
    
    Private tableanx As anxDataTable
    
    Private tableanx3 As anx3DataTable
    
    Private tableAssesses_master As Assesses_masterDataTable
    
    Private tableAudit As AuditDataTable
    
    Private tableAuditAnnx As AuditAnnxDataTable
    
    Private tableAuditCmlt As AuditCmltDataTable
    
    Private tableAuditComm As AuditCommDataTable
    
    Private tableAuditGoods As AuditGoodsDataTable
    
    Private tableBankAccts As BankAcctsDataTable
    
    Private tableBranches As BranchesDataTable
    
    Private tablechallan As challanDataTable
    
    Private tablecommodities As commoditiesDataTable
    
    Private tableContStover As ContStoverDataTable
    
    Private tableCSTAppl As CSTApplDataTable
    
    Private tablecustomer As customerDataTable
    
    Private tabledetsp As detspDataTable
    
    Private tableEmployer As EmployerDataTable
    
    Private tableF202_1 As F202_1DataTable
    
    Private tableF203 As F203DataTable
    
    Private tableF204 As F204DataTable
    
    Private tablegeneral1 As general1DataTable
    
    Private tablegodown As godownDataTable
    
    Private tableinfo As infoDataTable
    
    Private tablemanager As managerDataTable
    
    Private tablenature As natureDataTable
    
    Private tableotherinfo As otherinfoDataTable
    
    Private tableOwner As OwnerDataTable
    
    Private tablepart1 As part1DataTable
    
    Private tablepart2 As part2DataTable
    
    Private tablepart3 As part3DataTable
    
    Private tablepart4 As part4DataTable
    
    Private tablepart5 As part5DataTable
    
    Private tablepart6 As part6DataTable
    
    Private tablePartners As PartnersDataTable
    
    Private tableperc201 As perc201DataTable
    
    Private tableperc202 As perc202DataTable
    
    Private tablepermite As permiteDataTable
    
    Private tableproduction_capacity As production_capacityDataTable
    
    Private tableproduction_master As production_masterDataTable
    
    Private tablepurch213 As purch213DataTable
    
    Private tablepurchase As purchaseDataTable
    
    Private tablepurchase_comm As purchase_commDataTable
    
    Private tableret212 As ret212DataTable
    
    Private tableret3B As ret3BDataTable
    
    Private tablesale213 As sale213DataTable
    
    Private tablesales As salesDataTable
    
    Private tablesales_comm As sales_commDataTable
    
    Private tablestock As stockDataTable
    
    Private tablestock1 As stock1DataTable
    
    Private tablesturnover As sturnoverDataTable
    
    Private tablesupplier As supplierDataTable
    
    Private tableCstAppdx As CstAppdxDataTable
    
    Private tableCSTDet As CSTDetDataTable
    
    Private tableAnnxComm As AnnxCommDataTable
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("amt204")) Is Nothing) Then
                MyBase.Tables.Add(New amt204DataTable(ds.Tables("amt204")))
            End If
            If (Not (ds.Tables("anx")) Is Nothing) Then
                MyBase.Tables.Add(New anxDataTable(ds.Tables("anx")))
            End If
            If (Not (ds.Tables("anx3")) Is Nothing) Then
                MyBase.Tables.Add(New anx3DataTable(ds.Tables("anx3")))
            End If
            If (Not (ds.Tables("Assesses_master")) Is Nothing) Then
                MyBase.Tables.Add(New Assesses_masterDataTable(ds.Tables("Assesses_master")))
            End If
            If (Not (ds.Tables("Audit")) Is Nothing) Then
                MyBase.Tables.Add(New AuditDataTable(ds.Tables("Audit")))
            End If
            If (Not (ds.Tables("AuditAnnx")) Is Nothing) Then
                MyBase.Tables.Add(New AuditAnnxDataTable(ds.Tables("AuditAnnx")))
            End If
            If (Not (ds.Tables("AuditCmlt")) Is Nothing) Then
                MyBase.Tables.Add(New AuditCmltDataTable(ds.Tables("AuditCmlt")))
            End If
            If (Not (ds.Tables("AuditComm")) Is Nothing) Then
                MyBase.Tables.Add(New AuditCommDataTable(ds.Tables("AuditComm")))
            End If
            If (Not (ds.Tables("AuditGoods")) Is Nothing) Then
                MyBase.Tables.Add(New AuditGoodsDataTable(ds.Tables("AuditGoods")))
            End If
            If (Not (ds.Tables("BankAccts")) Is Nothing) Then
                MyBase.Tables.Add(New BankAcctsDataTable(ds.Tables("BankAccts")))
            End If
            If (Not (ds.Tables("Branches")) Is Nothing) Then
                MyBase.Tables.Add(New BranchesDataTable(ds.Tables("Branches")))
            End If
            If (Not (ds.Tables("challan")) Is Nothing) Then
                MyBase.Tables.Add(New challanDataTable(ds.Tables("challan")))
            End If
            If (Not (ds.Tables("commodities")) Is Nothing) Then
                MyBase.Tables.Add(New commoditiesDataTable(ds.Tables("commodities")))
            End If
            If (Not (ds.Tables("ContStover")) Is Nothing) Then
                MyBase.Tables.Add(New ContStoverDataTable(ds.Tables("ContStover")))
            End If
            If (Not (ds.Tables("CSTAppl")) Is Nothing) Then
                MyBase.Tables.Add(New CSTApplDataTable(ds.Tables("CSTAppl")))
            End If
            If (Not (ds.Tables("customer")) Is Nothing) Then
                MyBase.Tables.Add(New customerDataTable(ds.Tables("customer")))
            End If
            If (Not (ds.Tables("detsp")) Is Nothing) Then
                MyBase.Tables.Add(New detspDataTable(ds.Tables("detsp")))
            End If
            If (Not (ds.Tables("Employer")) Is Nothing) Then
                MyBase.Tables.Add(New EmployerDataTable(ds.Tables("Employer")))
            End If
            If (Not (ds.Tables("F202_1")) Is Nothing) Then
                MyBase.Tables.Add(New F202_1DataTable(ds.Tables("F202_1")))
            End If
            If (Not (ds.Tables("F203")) Is Nothing) Then
                MyBase.Tables.Add(New F203DataTable(ds.Tables("F203")))
            End If
            If (Not (ds.Tables("F204")) Is Nothing) Then
                MyBase.Tables.Add(New F204DataTable(ds.Tables("F204")))
            End If
            If (Not (ds.Tables("general1")) Is Nothing) Then
                MyBase.Tables.Add(New general1DataTable(ds.Tables("general1")))
            End If
            If (Not (ds.Tables("godown")) Is Nothing) Then
                MyBase.Tables.Add(New godownDataTable(ds.Tables("godown")))
            End If
            If (Not (ds.Tables("info")) Is Nothing) Then
                MyBase.Tables.Add(New infoDataTable(ds.Tables("info")))
            End If
            If (Not (ds.Tables("manager")) Is Nothing) Then
                MyBase.Tables.Add(New managerDataTable(ds.Tables("manager")))
            End If
            If (Not (ds.Tables("nature")) Is Nothing) Then
                MyBase.Tables.Add(New natureDataTable(ds.Tables("nature")))
            End If
            If (Not (ds.Tables("otherinfo")) Is Nothing) Then
                MyBase.Tables.Add(New otherinfoDataTable(ds.Tables("otherinfo")))
            End If
            If (Not (ds.Tables("Owner")) Is Nothing) Then
                MyBase.Tables.Add(New OwnerDataTable(ds.Tables("Owner")))
            End If
            If (Not (ds.Tables("part1")) Is Nothing) Then
                MyBase.Tables.Add(New part1DataTable(ds.Tables("part1")))
            End If
            If (Not (ds.Tables("part2")) Is Nothing) Then
                MyBase.Tables.Add(New part2DataTable(ds.Tables("part2")))
            End If
            If (Not (ds.Tables("part3")) Is Nothing) Then
                MyBase.Tables.Add(New part3DataTable(ds.Tables("part3")))
            End If
            If (Not (ds.Tables("part4")) Is Nothing) Then
                MyBase.Tables.Add(New part4DataTable(ds.Tables("part4")))
            End If
            If (Not (ds.Tables("part5")) Is Nothing) Then
                MyBase.Tables.Add(New part5DataTable(ds.Tables("part5")))
            End If
            If (Not (ds.Tables("part6")) Is Nothing) Then
                MyBase.Tables.Add(New part6DataTable(ds.Tables("part6")))
            End If
            If (Not (ds.Tables("Partners")) Is Nothing) Then
                MyBase.Tables.Add(New PartnersDataTable(ds.Tables("Partners")))
            End If
            If (Not (ds.Tables("perc201")) Is Nothing) Then
                MyBase.Tables.Add(New perc201DataTable(ds.Tables("perc201")))
            End If
            If (Not (ds.Tables("perc202")) Is Nothing) Then
                MyBase.Tables.Add(New perc202DataTable(ds.Tables("perc202")))
            End If
            If (Not (ds.Tables("permite")) Is Nothing) Then
                MyBase.Tables.Add(New permiteDataTable(ds.Tables("permite")))
            End If
            If (Not (ds.Tables("production_capacity")) Is Nothing) Then
                MyBase.Tables.Add(New production_capacityDataTable(ds.Tables("production_capacity")))
            End If
            If (Not (ds.Tables("production_master")) Is Nothing) Then
                MyBase.Tables.Add(New production_masterDataTable(ds.Tables("production_master")))
            End If
            If (Not (ds.Tables("purch213")) Is Nothing) Then
                MyBase.Tables.Add(New purch213DataTable(ds.Tables("purch213")))
            End If
            If (Not (ds.Tables("purchase")) Is Nothing) Then
                MyBase.Tables.Add(New purchaseDataTable(ds.Tables("purchase")))
            End If
            If (Not (ds.Tables("purchase_comm")) Is Nothing) Then
                MyBase.Tables.Add(New purchase_commDataTable(ds.Tables("purchase_comm")))
            End If
            If (Not (ds.Tables("ret212")) Is Nothing) Then
                MyBase.Tables.Add(New ret212DataTable(ds.Tables("ret212")))
            End If
            If (Not (ds.Tables("ret3B")) Is Nothing) Then
                MyBase.Tables.Add(New ret3BDataTable(ds.Tables("ret3B")))
            End If
            If (Not (ds.Tables("sale213")) Is Nothing) Then
                MyBase.Tables.Add(New sale213DataTable(ds.Tables("sale213")))
            End If
            If (Not (ds.Tables("sales")) Is Nothing) Then
                MyBase.Tables.Add(New salesDataTable(ds.Tables("sales")))
            End If
            If (Not (ds.Tables("sales_comm")) Is Nothing) Then
                MyBase.Tables.Add(New sales_commDataTable(ds.Tables("sales_comm")))
            End If
            If (Not (ds.Tables("stock")) Is Nothing) Then
                MyBase.Tables.Add(New stockDataTable(ds.Tables("stock")))
            End If
            If (Not (ds.Tables("stock1")) Is Nothing) Then
                MyBase.Tables.Add(New stock1DataTable(ds.Tables("stock1")))
            End If
            If (Not (ds.Tables("sturnover")) Is Nothing) Then
                MyBase.Tables.Add(New sturnoverDataTable(ds.Tables("sturnover")))
            End If
            If (Not (ds.Tables("supplier")) Is Nothing) Then
                MyBase.Tables.Add(New supplierDataTable(ds.Tables("supplier")))
            End If
            If (Not (ds.Tables("CstAppdx")) Is Nothing) Then
                MyBase.Tables.Add(New CstAppdxDataTable(ds.Tables("CstAppdx")))
            End If
            If (Not (ds.Tables("CSTDet")) Is Nothing) Then
                MyBase.Tables.Add(New CSTDetDataTable(ds.Tables("CSTDet")))
            End If
            If (Not (ds.Tables("AnnxComm")) Is Nothing) Then
                MyBase.Tables.Add(New AnnxCommDataTable(ds.Tables("AnnxComm")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property amt204 As amt204DataTable
        Get
            Return Me.tableamt204
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property anx As anxDataTable
        Get
            Return Me.tableanx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property anx3 As anx3DataTable
        Get
            Return Me.tableanx3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Assesses_master As Assesses_masterDataTable
        Get
            Return Me.tableAssesses_master
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Audit As AuditDataTable
        Get
            Return Me.tableAudit
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AuditAnnx As AuditAnnxDataTable
        Get
            Return Me.tableAuditAnnx
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AuditCmlt As AuditCmltDataTable
        Get
            Return Me.tableAuditCmlt
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AuditComm As AuditCommDataTable
        Get
            Return Me.tableAuditComm
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property AuditGoods As AuditGoodsDataTable
        Get
            Return Me.tableAuditGoods
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property BankAccts As BankAcctsDataTable
        Get
            Return Me.tableBankAccts
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Branches As BranchesDataTable
        Get
            Return Me.tableBranches
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property challan As challanDataTable
        Get
            Return Me.tablechallan
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property commodities As commoditiesDataTable
        Get
            Return Me.tablecommodities
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property ContStover As ContStoverDataTable
        Get
            Return Me.tableContStover
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property CSTAppl As CSTApplDataTable
        Get
            Return Me.tableCSTAppl
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property customer As customerDataTable
        Get
            Return Me.tablecustomer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property detsp As detspDataTable
        Get
            Return Me.tabledetsp
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Employer As EmployerDataTable
        Get
            Return Me.tableEmployer
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property F202_1 As F202_1DataTable
        Get
            Return Me.tableF202_1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property F203 As F203DataTable
        Get
            Return Me.tableF203
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property F204 As F204DataTable
        Get
            Return Me.tableF204
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property general1 As general1DataTable
        Get
            Return Me.tablegeneral1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property godown As godownDataTable
        Get
            Return Me.tablegodown
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property info As infoDataTable
        Get
            Return Me.tableinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property manager As managerDataTable
        Get
            Return Me.tablemanager
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property nature As natureDataTable
        Get
            Return Me.tablenature
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property otherinfo As otherinfoDataTable
        Get
            Return Me.tableotherinfo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Owner As OwnerDataTable
        Get
            Return Me.tableOwner
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part1 As part1DataTable
        Get
            Return Me.tablepart1
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part2 As part2DataTable
        Get
            Return Me.tablepart2
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part3 As part3DataTable
        Get
            Return Me.tablepart3
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part4 As part4DataTable
        Get
            Return Me.tablepart4
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part5 As part5DataTable
        Get
            Return Me.tablepart5
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property part6 As part6DataTable
        Get
            Return Me.tablepart6
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property Partners As PartnersDataTable
        Get
            Return Me.tablePartners
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property perc201 As perc201DataTable
        Get
            Return Me.tableperc201
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property perc202 As perc202DataTable
        Get
            Return Me.tableperc202
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property permite As permiteDataTable
        Get
            Return Me.tablepermite
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property production_capacity As production_capacityDataTable
        Get
            Return Me.tableproduction_capacity
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property production_master As production_masterDataTable
        Get
            Return Me.tableproduction_master
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property purch213 As purch213DataTable
        Get
            Return Me.tablepurch213
        End Get
    End Property
    
End Class
