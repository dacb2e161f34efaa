Option Strict Off
Option Explicit On

Partial Public Class Assesses_masterDs
    Inherits Global.System.Data.DataSet
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property purchase() As purchaseDataTable
        Get
            Return Me.tablepurchase
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property purchase_comm() As purchase_commDataTable
        Get
            Return Me.tablepurchase_comm
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property ret212() As ret212DataTable
        Get
            Return Me.tableret212
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property ret3B() As ret3BDataTable
        Get
            Return Me.tableret3B
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property sale213() As sale213DataTable
        Get
            Return Me.tablesale213
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property sales() As salesDataTable
        Get
            Return Me.tablesales
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property sales_comm() As sales_commDataTable
        Get
            Return Me.tablesales_comm
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property stock() As stockDataTable
        Get
            Return Me.tablestock
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property stock1() As stock1DataTable
        Get
            Return Me.tablestock1
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property sturnover() As sturnoverDataTable
        Get
            Return Me.tablesturnover
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property supplier() As supplierDataTable
        Get
            Return Me.tablesupplier
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property CstAppdx() As CstAppdxDataTable
        Get
            Return Me.tableCstAppdx
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property CSTDet() As CSTDetDataTable
        Get
            Return Me.tableCSTDet
        End Get
    End Property
    
    <Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public ReadOnly Property AnnxComm() As AnnxCommDataTable
        Get
            Return Me.tableAnnxComm
        End Get
    End Property
    
    <Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As Assesses_masterDs = CType(MyBase.Clone,Assesses_masterDs)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet
            ds.ReadXml(reader)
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
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute()>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableamt204 = CType(MyBase.Tables("amt204"),amt204DataTable)
        If (initTable = true) Then
            If (Not (Me.tableamt204) Is Nothing) Then
                Me.tableamt204.InitVars
            End If
        End If
        Me.tableanx = CType(MyBase.Tables("anx"),anxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableanx) Is Nothing) Then
                Me.tableanx.InitVars
            End If
        End If
        Me.tableanx3 = CType(MyBase.Tables("anx3"),anx3DataTable)
        If (initTable = true) Then
            If (Not (Me.tableanx3) Is Nothing) Then
                Me.tableanx3.InitVars
            End If
        End If
        Me.tableAssesses_master = CType(MyBase.Tables("Assesses_master"),Assesses_masterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAssesses_master) Is Nothing) Then
                Me.tableAssesses_master.InitVars
            End If
        End If
        Me.tableAudit = CType(MyBase.Tables("Audit"),AuditDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAudit) Is Nothing) Then
                Me.tableAudit.InitVars
            End If
        End If
        Me.tableAuditAnnx = CType(MyBase.Tables("AuditAnnx"),AuditAnnxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuditAnnx) Is Nothing) Then
                Me.tableAuditAnnx.InitVars
            End If
        End If
        Me.tableAuditCmlt = CType(MyBase.Tables("AuditCmlt"),AuditCmltDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuditCmlt) Is Nothing) Then
                Me.tableAuditCmlt.InitVars
            End If
        End If
        Me.tableAuditComm = CType(MyBase.Tables("AuditComm"),AuditCommDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuditComm) Is Nothing) Then
                Me.tableAuditComm.InitVars
            End If
        End If
        Me.tableAuditGoods = CType(MyBase.Tables("AuditGoods"),AuditGoodsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAuditGoods) Is Nothing) Then
                Me.tableAuditGoods.InitVars
            End If
        End If
        Me.tableBankAccts = CType(MyBase.Tables("BankAccts"),BankAcctsDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBankAccts) Is Nothing) Then
                Me.tableBankAccts.InitVars
            End If
        End If
        Me.tableBranches = CType(MyBase.Tables("Branches"),BranchesDataTable)
        If (initTable = true) Then
            If (Not (Me.tableBranches) Is Nothing) Then
                Me.tableBranches.InitVars
            End If
        End If
        Me.tablechallan = CType(MyBase.Tables("challan"),challanDataTable)
        If (initTable = true) Then
            If (Not (Me.tablechallan) Is Nothing) Then
                Me.tablechallan.InitVars
            End If
        End If
        Me.tablecommodities = CType(MyBase.Tables("commodities"),commoditiesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecommodities) Is Nothing) Then
                Me.tablecommodities.InitVars
            End If
        End If
        Me.tableContStover = CType(MyBase.Tables("ContStover"),ContStoverDataTable)
        If (initTable = true) Then
            If (Not (Me.tableContStover) Is Nothing) Then
                Me.tableContStover.InitVars
            End If
        End If
        Me.tableCSTAppl = CType(MyBase.Tables("CSTAppl"),CSTApplDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCSTAppl) Is Nothing) Then
                Me.tableCSTAppl.InitVars
            End If
        End If
        Me.tablecustomer = CType(MyBase.Tables("customer"),customerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablecustomer) Is Nothing) Then
                Me.tablecustomer.InitVars
            End If
        End If
        Me.tabledetsp = CType(MyBase.Tables("detsp"),detspDataTable)
        If (initTable = true) Then
            If (Not (Me.tabledetsp) Is Nothing) Then
                Me.tabledetsp.InitVars
            End If
        End If
        Me.tableEmployer = CType(MyBase.Tables("Employer"),EmployerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableEmployer) Is Nothing) Then
                Me.tableEmployer.InitVars
            End If
        End If
        Me.tableF202_1 = CType(MyBase.Tables("F202_1"),F202_1DataTable)
        If (initTable = true) Then
            If (Not (Me.tableF202_1) Is Nothing) Then
                Me.tableF202_1.InitVars
            End If
        End If
        Me.tableF203 = CType(MyBase.Tables("F203"),F203DataTable)
        If (initTable = true) Then
            If (Not (Me.tableF203) Is Nothing) Then
                Me.tableF203.InitVars
            End If
        End If
        Me.tableF204 = CType(MyBase.Tables("F204"),F204DataTable)
        If (initTable = true) Then
            If (Not (Me.tableF204) Is Nothing) Then
                Me.tableF204.InitVars
            End If
        End If
        Me.tablegeneral1 = CType(MyBase.Tables("general1"),general1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablegeneral1) Is Nothing) Then
                Me.tablegeneral1.InitVars
            End If
        End If
        Me.tablegodown = CType(MyBase.Tables("godown"),godownDataTable)
        If (initTable = true) Then
            If (Not (Me.tablegodown) Is Nothing) Then
                Me.tablegodown.InitVars
            End If
        End If
        Me.tableinfo = CType(MyBase.Tables("info"),infoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableinfo) Is Nothing) Then
                Me.tableinfo.InitVars
            End If
        End If
        Me.tablemanager = CType(MyBase.Tables("manager"),managerDataTable)
        If (initTable = true) Then
            If (Not (Me.tablemanager) Is Nothing) Then
                Me.tablemanager.InitVars
            End If
        End If
        Me.tablenature = CType(MyBase.Tables("nature"),natureDataTable)
        If (initTable = true) Then
            If (Not (Me.tablenature) Is Nothing) Then
                Me.tablenature.InitVars
            End If
        End If
        Me.tableotherinfo = CType(MyBase.Tables("otherinfo"),otherinfoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableotherinfo) Is Nothing) Then
                Me.tableotherinfo.InitVars
            End If
        End If
        Me.tableOwner = CType(MyBase.Tables("Owner"),OwnerDataTable)
        If (initTable = true) Then
            If (Not (Me.tableOwner) Is Nothing) Then
                Me.tableOwner.InitVars
            End If
        End If
        Me.tablepart1 = CType(MyBase.Tables("part1"),part1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart1) Is Nothing) Then
                Me.tablepart1.InitVars
            End If
        End If
        Me.tablepart2 = CType(MyBase.Tables("part2"),part2DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart2) Is Nothing) Then
                Me.tablepart2.InitVars
            End If
        End If
        Me.tablepart3 = CType(MyBase.Tables("part3"),part3DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart3) Is Nothing) Then
                Me.tablepart3.InitVars
            End If
        End If
        Me.tablepart4 = CType(MyBase.Tables("part4"),part4DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart4) Is Nothing) Then
                Me.tablepart4.InitVars
            End If
        End If
        Me.tablepart5 = CType(MyBase.Tables("part5"),part5DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart5) Is Nothing) Then
                Me.tablepart5.InitVars
            End If
        End If
        Me.tablepart6 = CType(MyBase.Tables("part6"),part6DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepart6) Is Nothing) Then
                Me.tablepart6.InitVars
            End If
        End If
        Me.tablePartners = CType(MyBase.Tables("Partners"),PartnersDataTable)
        If (initTable = true) Then
            If (Not (Me.tablePartners) Is Nothing) Then
                Me.tablePartners.InitVars
            End If
        End If
        Me.tableperc201 = CType(MyBase.Tables("perc201"),perc201DataTable)
        If (initTable = true) Then
            If (Not (Me.tableperc201) Is Nothing) Then
                Me.tableperc201.InitVars
            End If
        End If
        Me.tableperc202 = CType(MyBase.Tables("perc202"),perc202DataTable)
        If (initTable = true) Then
            If (Not (Me.tableperc202) Is Nothing) Then
                Me.tableperc202.InitVars
            End If
        End If
        Me.tablepermite = CType(MyBase.Tables("permite"),permiteDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepermite) Is Nothing) Then
                Me.tablepermite.InitVars
            End If
        End If
        Me.tableproduction_capacity = CType(MyBase.Tables("production_capacity"),production_capacityDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduction_capacity) Is Nothing) Then
                Me.tableproduction_capacity.InitVars
            End If
        End If
        Me.tableproduction_master = CType(MyBase.Tables("production_master"),production_masterDataTable)
        If (initTable = true) Then
            If (Not (Me.tableproduction_master) Is Nothing) Then
                Me.tableproduction_master.InitVars
            End If
        End If
        Me.tablepurch213 = CType(MyBase.Tables("purch213"),purch213DataTable)
        If (initTable = true) Then
            If (Not (Me.tablepurch213) Is Nothing) Then
                Me.tablepurch213.InitVars
            End If
        End If
        Me.tablepurchase = CType(MyBase.Tables("purchase"),purchaseDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepurchase) Is Nothing) Then
                Me.tablepurchase.InitVars
            End If
        End If
        Me.tablepurchase_comm = CType(MyBase.Tables("purchase_comm"),purchase_commDataTable)
        If (initTable = true) Then
            If (Not (Me.tablepurchase_comm) Is Nothing) Then
                Me.tablepurchase_comm.InitVars
            End If
        End If
        Me.tableret212 = CType(MyBase.Tables("ret212"),ret212DataTable)
        If (initTable = true) Then
            If (Not (Me.tableret212) Is Nothing) Then
                Me.tableret212.InitVars
            End If
        End If
        Me.tableret3B = CType(MyBase.Tables("ret3B"),ret3BDataTable)
        If (initTable = true) Then
            If (Not (Me.tableret3B) Is Nothing) Then
                Me.tableret3B.InitVars
            End If
        End If
        Me.tablesale213 = CType(MyBase.Tables("sale213"),sale213DataTable)
        If (initTable = true) Then
            If (Not (Me.tablesale213) Is Nothing) Then
                Me.tablesale213.InitVars
            End If
        End If
        Me.tablesales = CType(MyBase.Tables("sales"),salesDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesales) Is Nothing) Then
                Me.tablesales.InitVars
            End If
        End If
        Me.tablesales_comm = CType(MyBase.Tables("sales_comm"),sales_commDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesales_comm) Is Nothing) Then
                Me.tablesales_comm.InitVars
            End If
        End If
        Me.tablestock = CType(MyBase.Tables("stock"),stockDataTable)
        If (initTable = true) Then
            If (Not (Me.tablestock) Is Nothing) Then
                Me.tablestock.InitVars
            End If
        End If
        Me.tablestock1 = CType(MyBase.Tables("stock1"),stock1DataTable)
        If (initTable = true) Then
            If (Not (Me.tablestock1) Is Nothing) Then
                Me.tablestock1.InitVars
            End If
        End If
        Me.tablesturnover = CType(MyBase.Tables("sturnover"),sturnoverDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesturnover) Is Nothing) Then
                Me.tablesturnover.InitVars
            End If
        End If
        Me.tablesupplier = CType(MyBase.Tables("supplier"),supplierDataTable)
        If (initTable = true) Then
            If (Not (Me.tablesupplier) Is Nothing) Then
                Me.tablesupplier.InitVars
            End If
        End If
        Me.tableCstAppdx = CType(MyBase.Tables("CstAppdx"),CstAppdxDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCstAppdx) Is Nothing) Then
                Me.tableCstAppdx.InitVars
            End If
        End If
        Me.tableCSTDet = CType(MyBase.Tables("CSTDet"),CSTDetDataTable)
        If (initTable = true) Then
            If (Not (Me.tableCSTDet) Is Nothing) Then
                Me.tableCSTDet.InitVars
            End If
        End If
        Me.tableAnnxComm = CType(MyBase.Tables("AnnxComm"),AnnxCommDataTable)
        If (initTable = true) Then
            If (Not (Me.tableAnnxComm) Is Nothing) Then
                Me.tableAnnxComm.InitVars
            End If
        End If
    End Sub
    
End Class
