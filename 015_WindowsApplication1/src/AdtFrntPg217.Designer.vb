<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AdtFrntPg217
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource17 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource18 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource19 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource23 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource24 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource25 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource26 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource27 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource28 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource29 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource30 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource31 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource32 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource33 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource34 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource35 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource36 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource37 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource38 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource39 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource40 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource41 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource42 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource43 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource44 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource45 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource46 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource47 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource48 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource49 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.CurrYrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurrYrDS = New WindowsApplication1.CurrYrDS
        Me.ADTRDETBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdtrDetDs = New WindowsApplication1.AdtrDetDs
        Me.AuditBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AuditDs = New WindowsApplication1.AuditDs
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs
        Me.Tmp201ABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201ADs = New WindowsApplication1.Tmp201ADs
        Me.BankAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bankds = New WindowsApplication1.Bankds
        Me.natureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.natureDs = New WindowsApplication1.natureDs
        Me.PartnersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PartnerDs = New WindowsApplication1.PartnerDs
        Me.BranchesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchDs = New WindowsApplication1.BranchDs
        Me.AuditCommBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AuditCommDs = New WindowsApplication1.AuditCommDs
        Me.AuditGoodsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AuditGoodsDs = New WindowsApplication1.AuditGoodsDs
        Me.AuditCmltBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AdtCmltDs = New WindowsApplication1.AdtCmltDs
        Me.AuditAnnxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AudtAnnxDs = New WindowsApplication1.AudtAnnxDs
        Me.challanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChalDs = New WindowsApplication1.ChalDs
        Me.Tmp201BBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201BDs = New WindowsApplication1.Tmp201BDs
        Me.TxtRepBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.CurrYrTableAdapter = New WindowsApplication1.CurrYrDSTableAdapters.CurrYrTableAdapter
        Me.ADTRDETTableAdapter = New WindowsApplication1.AdtrDetDsTableAdapters.ADTRDETTableAdapter
        Me.AuditTableAdapter = New WindowsApplication1.AuditDsTableAdapters.AuditTableAdapter
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.BranchesTableAdapter = New WindowsApplication1.BranchDsTableAdapters.BranchesTableAdapter
        Me.PartnersTableAdapter = New WindowsApplication1.PartnerDsTableAdapters.PartnersTableAdapter
        Me.BankAcctsTableAdapter = New WindowsApplication1.BankdsTableAdapters.BankAcctsTableAdapter
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.AuditCommTableAdapter = New WindowsApplication1.AuditCommDsTableAdapters.AuditCommTableAdapter
        Me.challanTableAdapter = New WindowsApplication1.ChalDsTableAdapters.challanTableAdapter
        Me.AuditCmltTableAdapter = New WindowsApplication1.AdtCmltDsTableAdapters.AuditCmltTableAdapter
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer6 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.AuditGoodsTableAdapter = New WindowsApplication1.AuditGoodsDsTableAdapters.AuditGoodsTableAdapter
        Me.AuditAnnxTableAdapter = New WindowsApplication1.AudtAnnxDsTableAdapters.AuditAnnxTableAdapter
        Me.Tmp201ATableAdapter = New WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter
        Me.GlobRepDs = New WindowsApplication1.GlobRepDs
        Me.GlobalRepBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.GlobalRepTableAdapter = New WindowsApplication1.GlobRepDsTableAdapters.GlobalRepTableAdapter
        Me.Tmp201BTableAdapter = New WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter
        Me.natureTableAdapter = New WindowsApplication1.natureDsTableAdapters.natureTableAdapter
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrYrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrYrDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ADTRDETBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdtrDetDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankAcctsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bankds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.natureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.natureDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartnersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartnerDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditCommBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditCommDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditGoodsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditGoodsDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditCmltBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AdtCmltDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AuditAnnxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AudtAnnxDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.challanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChalDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TxtRepBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GlobRepDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GlobalRepBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Assesses_masterBindingSource
        '
        Me.Assesses_masterBindingSource.DataMember = "Assesses_master"
        Me.Assesses_masterBindingSource.DataSource = Me.Assesses_masterDataSet
        '
        'Assesses_masterDataSet
        '
        Me.Assesses_masterDataSet.DataSetName = "Assesses_masterDataSet"
        Me.Assesses_masterDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CurrYrBindingSource
        '
        Me.CurrYrBindingSource.DataMember = "CurrYr"
        Me.CurrYrBindingSource.DataSource = Me.CurrYrDS
        '
        'CurrYrDS
        '
        Me.CurrYrDS.DataSetName = "CurrYrDS"
        Me.CurrYrDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ADTRDETBindingSource
        '
        Me.ADTRDETBindingSource.DataMember = "ADTRDET"
        Me.ADTRDETBindingSource.DataSource = Me.AdtrDetDs
        '
        'AdtrDetDs
        '
        Me.AdtrDetDs.DataSetName = "AdtrDetDs"
        Me.AdtrDetDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuditBindingSource
        '
        Me.AuditBindingSource.DataMember = "Audit"
        Me.AuditBindingSource.DataSource = Me.AuditDs
        '
        'AuditDs
        '
        Me.AuditDs.DataSetName = "AuditDs"
        Me.AuditDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'printBindingSource
        '
        Me.printBindingSource.DataMember = "print"
        Me.printBindingSource.DataSource = Me.printDs
        '
        'printDs
        '
        Me.printDs.DataSetName = "printDs"
        Me.printDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tmp201ABindingSource
        '
        Me.Tmp201ABindingSource.DataMember = "Tmp201A"
        Me.Tmp201ABindingSource.DataSource = Me.Tmp201ADs
        '
        'Tmp201ADs
        '
        Me.Tmp201ADs.DataSetName = "Tmp201ADs"
        Me.Tmp201ADs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BankAcctsBindingSource
        '
        Me.BankAcctsBindingSource.DataMember = "BankAccts"
        Me.BankAcctsBindingSource.DataSource = Me.Bankds
        '
        'Bankds
        '
        Me.Bankds.DataSetName = "Bankds"
        Me.Bankds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'natureBindingSource
        '
        Me.natureBindingSource.DataMember = "nature"
        Me.natureBindingSource.DataSource = Me.natureDs
        '
        'natureDs
        '
        Me.natureDs.DataSetName = "natureDs"
        Me.natureDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PartnersBindingSource
        '
        Me.PartnersBindingSource.DataMember = "Partners"
        Me.PartnersBindingSource.DataSource = Me.PartnerDs
        '
        'PartnerDs
        '
        Me.PartnerDs.DataSetName = "PartnerDs"
        Me.PartnerDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BranchesBindingSource
        '
        Me.BranchesBindingSource.DataMember = "Branches"
        Me.BranchesBindingSource.DataSource = Me.BranchDs
        '
        'BranchDs
        '
        Me.BranchDs.DataSetName = "BranchDs"
        Me.BranchDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuditCommBindingSource
        '
        Me.AuditCommBindingSource.DataMember = "AuditComm"
        Me.AuditCommBindingSource.DataSource = Me.AuditCommDs
        '
        'AuditCommDs
        '
        Me.AuditCommDs.DataSetName = "AuditCommDs"
        Me.AuditCommDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuditGoodsBindingSource
        '
        Me.AuditGoodsBindingSource.DataMember = "AuditGoods"
        Me.AuditGoodsBindingSource.DataSource = Me.AuditGoodsDs
        '
        'AuditGoodsDs
        '
        Me.AuditGoodsDs.DataSetName = "AuditGoodsDs"
        Me.AuditGoodsDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuditCmltBindingSource
        '
        Me.AuditCmltBindingSource.DataMember = "AuditCmlt"
        Me.AuditCmltBindingSource.DataSource = Me.AdtCmltDs
        '
        'AdtCmltDs
        '
        Me.AdtCmltDs.DataSetName = "AdtCmltDs"
        Me.AdtCmltDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AuditAnnxBindingSource
        '
        Me.AuditAnnxBindingSource.DataMember = "AuditAnnx"
        Me.AuditAnnxBindingSource.DataSource = Me.AudtAnnxDs
        '
        'AudtAnnxDs
        '
        Me.AudtAnnxDs.DataSetName = "AudtAnnxDs"
        Me.AudtAnnxDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'challanBindingSource
        '
        Me.challanBindingSource.DataMember = "challan"
        Me.challanBindingSource.DataSource = Me.ChalDs
        '
        'ChalDs
        '
        Me.ChalDs.DataSetName = "ChalDs"
        Me.ChalDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tmp201BBindingSource
        '
        Me.Tmp201BBindingSource.DataMember = "Tmp201B"
        Me.Tmp201BBindingSource.DataSource = Me.Tmp201BDs
        '
        'Tmp201BDs
        '
        Me.Tmp201BDs.DataSetName = "Tmp201BDs"
        Me.Tmp201BDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource1.Value = Me.Assesses_masterBindingSource
        ReportDataSource2.Name = "CurrYrDS_CurrYr"
        ReportDataSource2.Value = Me.CurrYrBindingSource
        ReportDataSource3.Name = "AdtrDetDs_ADTRDET"
        ReportDataSource3.Value = Me.ADTRDETBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.AdtFrntPg.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(341, 266)
        Me.ReportViewer1.TabIndex = 0
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
        '
        'CurrYrTableAdapter
        '
        Me.CurrYrTableAdapter.ClearBeforeFill = True
        '
        'ADTRDETTableAdapter
        '
        Me.ADTRDETTableAdapter.ClearBeforeFill = True
        '
        'AuditTableAdapter
        '
        Me.AuditTableAdapter.ClearBeforeFill = True
        '
        'printTableAdapter
        '
        Me.printTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "AdtrDetDs_ADTRDET"
        ReportDataSource4.Value = Me.ADTRDETBindingSource
        ReportDataSource5.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource5.Value = Me.Assesses_masterBindingSource
        ReportDataSource6.Name = "AuditDs_Audit"
        ReportDataSource6.Value = Me.AuditBindingSource
        ReportDataSource7.Name = "CurrYrDS_CurrYr"
        ReportDataSource7.Value = Me.CurrYrBindingSource
        ReportDataSource8.Name = "printDs_print"
        ReportDataSource8.Value = Me.printBindingSource
        ReportDataSource9.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource9.Value = Me.Tmp201ABindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WindowsApplication1.RepAudit217.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(341, 266)
        Me.ReportViewer2.TabIndex = 5
        '
        'BranchesTableAdapter
        '
        Me.BranchesTableAdapter.ClearBeforeFill = True
        '
        'PartnersTableAdapter
        '
        Me.PartnersTableAdapter.ClearBeforeFill = True
        '
        'BankAcctsTableAdapter
        '
        Me.BankAcctsTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer5
        '
        Me.ReportViewer5.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReportViewer5.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource10.Name = "Bankds_BankAccts"
        ReportDataSource10.Value = Me.BankAcctsBindingSource
        ReportDataSource11.Name = "natureDs_nature"
        ReportDataSource11.Value = Me.natureBindingSource
        ReportDataSource12.Name = "PartnerDs_Partners"
        ReportDataSource12.Value = Me.PartnersBindingSource
        ReportDataSource13.Name = "BranchDs_Branches"
        ReportDataSource13.Value = Me.BranchesBindingSource
        ReportDataSource14.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource14.Value = Me.Assesses_masterBindingSource
        ReportDataSource15.Name = "AuditDs_Audit"
        ReportDataSource15.Value = Me.AuditBindingSource
        ReportDataSource16.Name = "AuditCommDs_AuditComm"
        ReportDataSource16.Value = Me.AuditCommBindingSource
        ReportDataSource17.Name = "CurrYrDS_CurrYr"
        ReportDataSource17.Value = Me.CurrYrBindingSource
        ReportDataSource18.Name = "printDs_print"
        ReportDataSource18.Value = Me.printBindingSource
        ReportDataSource19.Name = "AdtrDetDs_ADTRDET"
        ReportDataSource19.Value = Me.ADTRDETBindingSource
        ReportDataSource20.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource20.Value = Me.Tmp201ABindingSource
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer5.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewAuditC.rdlc"
        Me.ReportViewer5.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.Size = New System.Drawing.Size(341, 266)
        Me.ReportViewer5.TabIndex = 8
        '
        'AuditCommTableAdapter
        '
        Me.AuditCommTableAdapter.ClearBeforeFill = True
        '
        'challanTableAdapter
        '
        Me.challanTableAdapter.ClearBeforeFill = True
        '
        'AuditCmltTableAdapter
        '
        Me.AuditCmltTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource21.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource21.Value = Me.Assesses_masterBindingSource
        ReportDataSource22.Name = "PartnerDs_Partners"
        ReportDataSource22.Value = Me.PartnersBindingSource
        ReportDataSource23.Name = "natureDs_nature"
        ReportDataSource23.Value = Me.natureBindingSource
        ReportDataSource24.Name = "BranchDs_Branches"
        ReportDataSource24.Value = Me.BranchesBindingSource
        ReportDataSource25.Name = "AuditCommDs_AuditComm"
        ReportDataSource25.Value = Me.AuditCommBindingSource
        ReportDataSource26.Name = "printDs_print"
        ReportDataSource26.Value = Me.printBindingSource
        ReportDataSource27.Name = "CurrYrDS_CurrYr"
        ReportDataSource27.Value = Me.CurrYrBindingSource
        ReportDataSource28.Name = "AuditDs_Audit"
        ReportDataSource28.Value = Me.AuditBindingSource
        ReportDataSource29.Name = "Bankds_BankAccts"
        ReportDataSource29.Value = Me.BankAcctsBindingSource
        ReportDataSource30.Name = "AdtrDetDs_ADTRDET"
        ReportDataSource30.Value = Me.ADTRDETBindingSource
        ReportDataSource31.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource31.Value = Me.Tmp201ABindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource24)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource25)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource26)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource27)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource28)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource29)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource30)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource31)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewAuditA.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(341, 266)
        Me.ReportViewer3.TabIndex = 9
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReportViewer4.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource32.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource32.Value = Me.Assesses_masterBindingSource
        ReportDataSource33.Name = "AuditDs_Audit"
        ReportDataSource33.Value = Me.AuditBindingSource
        ReportDataSource34.Name = "BranchDs_Branches"
        ReportDataSource34.Value = Me.BranchesBindingSource
        ReportDataSource35.Name = "PartnerDs_Partners"
        ReportDataSource35.Value = Me.PartnersBindingSource
        ReportDataSource36.Name = "natureDs_nature"
        ReportDataSource36.Value = Me.natureBindingSource
        ReportDataSource37.Name = "Bankds_BankAccts"
        ReportDataSource37.Value = Me.BankAcctsBindingSource
        ReportDataSource38.Name = "AuditCommDs_AuditComm"
        ReportDataSource38.Value = Me.AuditCommBindingSource
        ReportDataSource39.Name = "printDs_print"
        ReportDataSource39.Value = Me.printBindingSource
        ReportDataSource40.Name = "CurrYrDS_CurrYr"
        ReportDataSource40.Value = Me.CurrYrBindingSource
        ReportDataSource41.Name = "AdtrDetDs_ADTRDET"
        ReportDataSource41.Value = Me.ADTRDETBindingSource
        ReportDataSource42.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource42.Value = Me.Tmp201ABindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource32)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource33)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource34)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource35)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource36)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource37)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource38)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource39)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource40)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource41)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource42)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewAuditB.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(341, 266)
        Me.ReportViewer4.TabIndex = 10
        '
        'ReportViewer6
        '
        Me.ReportViewer6.Cursor = System.Windows.Forms.Cursors.Default
        Me.ReportViewer6.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource43.Name = "AuditGoodsDs_AuditGoods"
        ReportDataSource43.Value = Me.AuditGoodsBindingSource
        ReportDataSource44.Name = "AdtCmltDs_AuditCmlt"
        ReportDataSource44.Value = Me.AuditCmltBindingSource
        ReportDataSource45.Name = "AudtAnnxDs_AuditAnnx"
        ReportDataSource45.Value = Me.AuditAnnxBindingSource
        ReportDataSource46.Name = "ChalDs_challan"
        ReportDataSource46.Value = Me.challanBindingSource
        ReportDataSource47.Name = "CurrYrDS_CurrYr"
        ReportDataSource47.Value = Me.CurrYrBindingSource
        ReportDataSource48.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource48.Value = Me.Tmp201ABindingSource
        ReportDataSource49.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource49.Value = Me.Tmp201BBindingSource
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource43)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource44)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource45)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource46)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource47)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource48)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource49)
        Me.ReportViewer6.LocalReport.ReportEmbeddedResource = "WindowsApplication1.AdtAnnx.rdlc"
        Me.ReportViewer6.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer6.Name = "ReportViewer6"
        Me.ReportViewer6.Size = New System.Drawing.Size(341, 266)
        Me.ReportViewer6.TabIndex = 11
        '
        'AuditGoodsTableAdapter
        '
        Me.AuditGoodsTableAdapter.ClearBeforeFill = True
        '
        'AuditAnnxTableAdapter
        '
        Me.AuditAnnxTableAdapter.ClearBeforeFill = True
        '
        'Tmp201ATableAdapter
        '
        Me.Tmp201ATableAdapter.ClearBeforeFill = True
        '
        'GlobRepDs
        '
        Me.GlobRepDs.DataSetName = "GlobRepDs"
        Me.GlobRepDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'GlobalRepBindingSource
        '
        Me.GlobalRepBindingSource.DataMember = "GlobalRep"
        Me.GlobalRepBindingSource.DataSource = Me.GlobRepDs
        '
        'GlobalRepTableAdapter
        '
        Me.GlobalRepTableAdapter.ClearBeforeFill = True
        '
        'Tmp201BTableAdapter
        '
        Me.Tmp201BTableAdapter.ClearBeforeFill = True
        '
        'natureTableAdapter
        '
        Me.natureTableAdapter.ClearBeforeFill = True
        '
        'AdtFrntPg217
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(341, 266)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Controls.Add(Me.ReportViewer5)
        Me.Controls.Add(Me.ReportViewer6)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer4)
        Me.KeyPreview = True
        Me.Name = "AdtFrntPg217"
        Me.Text = "AdtFrntPg217"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrYrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrYrDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ADTRDETBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdtrDetDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankAcctsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bankds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.natureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.natureDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartnersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartnerDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditCommBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditCommDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditGoodsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditGoodsDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditCmltBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AdtCmltDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AuditAnnxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AudtAnnxDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.challanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChalDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TxtRepBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GlobRepDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GlobalRepBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents CurrYrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CurrYrDS As WindowsApplication1.CurrYrDS
    Friend WithEvents ADTRDETBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AdtrDetDs As WindowsApplication1.AdtrDetDs
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents CurrYrTableAdapter As WindowsApplication1.CurrYrDSTableAdapters.CurrYrTableAdapter
    Friend WithEvents ADTRDETTableAdapter As WindowsApplication1.AdtrDetDsTableAdapters.ADTRDETTableAdapter
    Friend WithEvents AuditBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AuditDs As WindowsApplication1.AuditDs
    Friend WithEvents printBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printDs As WindowsApplication1.printDs
    Friend WithEvents AuditTableAdapter As WindowsApplication1.AuditDsTableAdapters.AuditTableAdapter
    Friend WithEvents printTableAdapter As WindowsApplication1.printDsTableAdapters.printTableAdapter
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents BranchDs As WindowsApplication1.BranchDs
    Friend WithEvents BranchesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BranchesTableAdapter As WindowsApplication1.BranchDsTableAdapters.BranchesTableAdapter
    Friend WithEvents PartnerDs As WindowsApplication1.PartnerDs
    Friend WithEvents PartnersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartnersTableAdapter As WindowsApplication1.PartnerDsTableAdapters.PartnersTableAdapter
    Friend WithEvents natureDs As WindowsApplication1.natureDs
    Friend WithEvents natureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents natureTableAdapter As WindowsApplication1.natureDsTableAdapters.natureTableAdapter
    Friend WithEvents Bankds As WindowsApplication1.Bankds
    Friend WithEvents BankAcctsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BankAcctsTableAdapter As WindowsApplication1.BankdsTableAdapters.BankAcctsTableAdapter
    Friend WithEvents ReportViewer5 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents TxtRepBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AuditCommBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AuditCommDs As WindowsApplication1.AuditCommDs
    Friend WithEvents AuditCommTableAdapter As WindowsApplication1.AuditCommDsTableAdapters.AuditCommTableAdapter
    Friend WithEvents ChalDs As WindowsApplication1.ChalDs
    Friend WithEvents challanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents challanTableAdapter As WindowsApplication1.ChalDsTableAdapters.challanTableAdapter
    Friend WithEvents AdtCmltDs As WindowsApplication1.AdtCmltDs
    Friend WithEvents AuditCmltBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AuditCmltTableAdapter As WindowsApplication1.AdtCmltDsTableAdapters.AuditCmltTableAdapter
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer6 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents AuditGoodsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AuditGoodsDs As WindowsApplication1.AuditGoodsDs
    Friend WithEvents AuditAnnxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AudtAnnxDs As WindowsApplication1.AudtAnnxDs
    Friend WithEvents AuditGoodsTableAdapter As WindowsApplication1.AuditGoodsDsTableAdapters.AuditGoodsTableAdapter
    Friend WithEvents AuditAnnxTableAdapter As WindowsApplication1.AudtAnnxDsTableAdapters.AuditAnnxTableAdapter
    Friend WithEvents Tmp201ABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201ADs As WindowsApplication1.Tmp201ADs
    Friend WithEvents Tmp201ATableAdapter As WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter
    Friend WithEvents GlobalRepBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents GlobRepDs As WindowsApplication1.GlobRepDs
    Friend WithEvents GlobalRepTableAdapter As WindowsApplication1.GlobRepDsTableAdapters.GlobalRepTableAdapter
    Friend WithEvents Tmp201BBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201BDs As WindowsApplication1.Tmp201BDs
    Friend WithEvents Tmp201BTableAdapter As WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter
End Class
