<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form101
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
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.OwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OwnerDs = New WindowsApplication1.OwnerDs
        Me.natureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.natureDs = New WindowsApplication1.natureDs
        Me.commoditiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommDs = New WindowsApplication1.CommDs
        Me.BankAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Bankds = New WindowsApplication1.Bankds
        Me.bank_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bank_masterDs = New WindowsApplication1.bank_masterDs
        Me.infoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.infoDs = New WindowsApplication1.infoDs
        Me.otherinfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.othinfoDs = New WindowsApplication1.othinfoDs
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs
        Me.prnbnkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.prnbankDs = New WindowsApplication1.prnbankDs
        Me.BranchesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchDs = New WindowsApplication1.BranchDs
        Me.Ret201Ds = New WindowsApplication1.Ret201Ds
        Me.general1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.general1TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.general1TableAdapter
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.part1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part1TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part1TableAdapter
        Me.part2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part2TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part2TableAdapter
        Me.part3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part3TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part3TableAdapter
        Me.part4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part4TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part4TableAdapter
        Me.part5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part5TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part5TableAdapter
        Me.part6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part6TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part6TableAdapter
        Me.anxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.anxTableAdapter = New WindowsApplication1.Ret201DsTableAdapters.anxTableAdapter
        Me.anx3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.anx3TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.anx3TableAdapter
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter
        Me.OwnerTableAdapter = New WindowsApplication1.OwnerDsTableAdapters.OwnerTableAdapter
        Me.natureTableAdapter = New WindowsApplication1.natureDsTableAdapters.natureTableAdapter
        Me.commoditiesTableAdapter = New WindowsApplication1.CommDsTableAdapters.commoditiesTableAdapter
        Me.BankAcctsTableAdapter = New WindowsApplication1.BankdsTableAdapters.BankAcctsTableAdapter
        Me.bank_masterTableAdapter = New WindowsApplication1.bank_masterDsTableAdapters.bank_masterTableAdapter
        Me.infoTableAdapter = New WindowsApplication1.infoDsTableAdapters.infoTableAdapter
        Me.otherinfoTableAdapter = New WindowsApplication1.othinfoDsTableAdapters.otherinfoTableAdapter
        Me.prnbnkTableAdapter = New WindowsApplication1.prnbankDsTableAdapters.prnbnkTableAdapter
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.BranchesTableAdapter = New WindowsApplication1.BranchDsTableAdapters.BranchesTableAdapter
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.natureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.natureDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.commoditiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankAcctsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bankds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bank_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bank_masterDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.otherinfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.othinfoDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prnbnkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prnbankDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ret201Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.general1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.anxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.anx3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'OwnerBindingSource
        '
        Me.OwnerBindingSource.DataMember = "Owner"
        Me.OwnerBindingSource.DataSource = Me.OwnerDs
        '
        'OwnerDs
        '
        Me.OwnerDs.DataSetName = "OwnerDs"
        Me.OwnerDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'commoditiesBindingSource
        '
        Me.commoditiesBindingSource.DataMember = "commodities"
        Me.commoditiesBindingSource.DataSource = Me.CommDs
        '
        'CommDs
        '
        Me.CommDs.DataSetName = "CommDs"
        Me.CommDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'bank_masterBindingSource
        '
        Me.bank_masterBindingSource.DataMember = "bank_master"
        Me.bank_masterBindingSource.DataSource = Me.bank_masterDs
        '
        'bank_masterDs
        '
        Me.bank_masterDs.DataSetName = "bank_masterDs"
        Me.bank_masterDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'infoBindingSource
        '
        Me.infoBindingSource.DataMember = "info"
        Me.infoBindingSource.DataSource = Me.infoDs
        '
        'infoDs
        '
        Me.infoDs.DataSetName = "infoDs"
        Me.infoDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'otherinfoBindingSource
        '
        Me.otherinfoBindingSource.DataMember = "otherinfo"
        Me.otherinfoBindingSource.DataSource = Me.othinfoDs
        '
        'othinfoDs
        '
        Me.othinfoDs.DataSetName = "othinfoDs"
        Me.othinfoDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'prnbnkBindingSource
        '
        Me.prnbnkBindingSource.DataMember = "prnbnk"
        Me.prnbnkBindingSource.DataSource = Me.prnbankDs
        '
        'prnbankDs
        '
        Me.prnbankDs.DataSetName = "prnbankDs"
        Me.prnbankDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'Ret201Ds
        '
        Me.Ret201Ds.DataSetName = "Ret201Ds"
        Me.Ret201Ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'general1BindingSource
        '
        Me.general1BindingSource.DataMember = "general1"
        Me.general1BindingSource.DataSource = Me.Ret201Ds
        '
        'general1TableAdapter
        '
        Me.general1TableAdapter.ClearBeforeFill = True
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
        '
        'part1BindingSource
        '
        Me.part1BindingSource.DataMember = "part1"
        Me.part1BindingSource.DataSource = Me.Ret201Ds
        '
        'part1TableAdapter
        '
        Me.part1TableAdapter.ClearBeforeFill = True
        '
        'part2BindingSource
        '
        Me.part2BindingSource.DataMember = "part2"
        Me.part2BindingSource.DataSource = Me.Ret201Ds
        '
        'part2TableAdapter
        '
        Me.part2TableAdapter.ClearBeforeFill = True
        '
        'part3BindingSource
        '
        Me.part3BindingSource.DataMember = "part3"
        Me.part3BindingSource.DataSource = Me.Ret201Ds
        '
        'part3TableAdapter
        '
        Me.part3TableAdapter.ClearBeforeFill = True
        '
        'part4BindingSource
        '
        Me.part4BindingSource.DataMember = "part4"
        Me.part4BindingSource.DataSource = Me.Ret201Ds
        '
        'part4TableAdapter
        '
        Me.part4TableAdapter.ClearBeforeFill = True
        '
        'part5BindingSource
        '
        Me.part5BindingSource.DataMember = "part5"
        Me.part5BindingSource.DataSource = Me.Ret201Ds
        '
        'part5TableAdapter
        '
        Me.part5TableAdapter.ClearBeforeFill = True
        '
        'part6BindingSource
        '
        Me.part6BindingSource.DataMember = "part6"
        Me.part6BindingSource.DataSource = Me.Ret201Ds
        '
        'part6TableAdapter
        '
        Me.part6TableAdapter.ClearBeforeFill = True
        '
        'anxBindingSource
        '
        Me.anxBindingSource.DataMember = "anx"
        Me.anxBindingSource.DataSource = Me.Ret201Ds
        '
        'anxTableAdapter
        '
        Me.anxTableAdapter.ClearBeforeFill = True
        '
        'anx3BindingSource
        '
        Me.anx3BindingSource.DataMember = "anx3"
        Me.anx3BindingSource.DataSource = Me.Ret201Ds
        '
        'anx3TableAdapter
        '
        Me.anx3TableAdapter.ClearBeforeFill = True
        '
        'printTableAdapter
        '
        Me.printTableAdapter.ClearBeforeFill = True
        '
        'OwnerTableAdapter
        '
        Me.OwnerTableAdapter.ClearBeforeFill = True
        '
        'natureTableAdapter
        '
        Me.natureTableAdapter.ClearBeforeFill = True
        '
        'commoditiesTableAdapter
        '
        Me.commoditiesTableAdapter.ClearBeforeFill = True
        '
        'BankAcctsTableAdapter
        '
        Me.BankAcctsTableAdapter.ClearBeforeFill = True
        '
        'bank_masterTableAdapter
        '
        Me.bank_masterTableAdapter.ClearBeforeFill = True
        '
        'infoTableAdapter
        '
        Me.infoTableAdapter.ClearBeforeFill = True
        '
        'otherinfoTableAdapter
        '
        Me.otherinfoTableAdapter.ClearBeforeFill = True
        '
        'prnbnkTableAdapter
        '
        Me.prnbnkTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource1.Value = Me.Assesses_masterBindingSource
        ReportDataSource2.Name = "OwnerDs_Owner"
        ReportDataSource2.Value = Me.OwnerBindingSource
        ReportDataSource3.Name = "natureDs_nature"
        ReportDataSource3.Value = Me.natureBindingSource
        ReportDataSource4.Name = "CommDs_commodities"
        ReportDataSource4.Value = Me.commoditiesBindingSource
        ReportDataSource5.Name = "Bankds_BankAccts"
        ReportDataSource5.Value = Me.BankAcctsBindingSource
        ReportDataSource6.Name = "bank_masterDs_bank_master"
        ReportDataSource6.Value = Me.bank_masterBindingSource
        ReportDataSource7.Name = "infoDs_info"
        ReportDataSource7.Value = Me.infoBindingSource
        ReportDataSource8.Name = "othinfoDs_otherinfo"
        ReportDataSource8.Value = Me.otherinfoBindingSource
        ReportDataSource9.Name = "printDs_print"
        ReportDataSource9.Value = Me.printBindingSource
        ReportDataSource10.Name = "prnbankDs_prnbnk"
        ReportDataSource10.Value = Me.prnbnkBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Report101.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.ShowFindControls = False
        Me.ReportViewer1.Size = New System.Drawing.Size(804, 578)
        Me.ReportViewer1.TabIndex = 0
        '
        'BranchesTableAdapter
        '
        Me.BranchesTableAdapter.ClearBeforeFill = True
        '
        'Form101
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form101"
        Me.Text = "Form 101"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.natureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.natureDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.commoditiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankAcctsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bankds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bank_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bank_masterDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.otherinfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.othinfoDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prnbnkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prnbankDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ret201Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.general1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.anxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.anx3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents general1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ret201Ds As WindowsApplication1.Ret201Ds
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents part1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents part2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents part3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents part4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents part5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents part6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents anxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents anx3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printDs As WindowsApplication1.printDs
    Friend WithEvents general1TableAdapter As WindowsApplication1.Ret201DsTableAdapters.general1TableAdapter
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents part1TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part1TableAdapter
    Friend WithEvents part2TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part2TableAdapter
    Friend WithEvents part3TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part3TableAdapter
    Friend WithEvents part4TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part4TableAdapter
    Friend WithEvents part5TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part5TableAdapter
    Friend WithEvents part6TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part6TableAdapter
    Friend WithEvents anxTableAdapter As WindowsApplication1.Ret201DsTableAdapters.anxTableAdapter
    Friend WithEvents anx3TableAdapter As WindowsApplication1.Ret201DsTableAdapters.anx3TableAdapter
    Friend WithEvents printTableAdapter As WindowsApplication1.printDsTableAdapters.printTableAdapter
    Friend WithEvents OwnerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OwnerDs As WindowsApplication1.OwnerDs
    Friend WithEvents OwnerTableAdapter As WindowsApplication1.OwnerDsTableAdapters.OwnerTableAdapter
    Friend WithEvents natureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents natureDs As WindowsApplication1.natureDs
    Friend WithEvents natureTableAdapter As WindowsApplication1.natureDsTableAdapters.natureTableAdapter
    Friend WithEvents commoditiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommDs As WindowsApplication1.CommDs
    Friend WithEvents commoditiesTableAdapter As WindowsApplication1.CommDsTableAdapters.commoditiesTableAdapter
    Friend WithEvents BankAcctsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Bankds As WindowsApplication1.Bankds
    Friend WithEvents bank_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bank_masterDs As WindowsApplication1.bank_masterDs
    Friend WithEvents BankAcctsTableAdapter As WindowsApplication1.BankdsTableAdapters.BankAcctsTableAdapter
    Friend WithEvents bank_masterTableAdapter As WindowsApplication1.bank_masterDsTableAdapters.bank_masterTableAdapter
    Friend WithEvents infoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents infoDs As WindowsApplication1.infoDs
    Friend WithEvents otherinfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents othinfoDs As WindowsApplication1.othinfoDs
    Friend WithEvents infoTableAdapter As WindowsApplication1.infoDsTableAdapters.infoTableAdapter
    Friend WithEvents otherinfoTableAdapter As WindowsApplication1.othinfoDsTableAdapters.otherinfoTableAdapter
    Friend WithEvents prnbnkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents prnbankDs As WindowsApplication1.prnbankDs
    Friend WithEvents prnbnkTableAdapter As WindowsApplication1.prnbankDsTableAdapters.prnbnkTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents BranchesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BranchDs As WindowsApplication1.BranchDs
    Friend WithEvents BranchesTableAdapter As WindowsApplication1.BranchDsTableAdapters.BranchesTableAdapter
End Class
