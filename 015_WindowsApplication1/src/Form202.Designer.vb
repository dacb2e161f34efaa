<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form202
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
        Me.F202_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.F202Ds = New WindowsApplication1.F202Ds
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs
        Me.challanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChalDs = New WindowsApplication1.ChalDs
        Me.perc202BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Perc202Ds = New WindowsApplication1.Perc202Ds
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.F202_1TableAdapter = New WindowsApplication1.F202DsTableAdapters.F202_1TableAdapter
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.challanTableAdapter = New WindowsApplication1.ChalDsTableAdapters.challanTableAdapter
        Me.perc202TableAdapter = New WindowsApplication1.Perc202DsTableAdapters.perc202TableAdapter
        Me.OwnerDs = New WindowsApplication1.OwnerDs
        Me.OwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OwnerTableAdapter = New WindowsApplication1.OwnerDsTableAdapters.OwnerTableAdapter
        Me.TinNoDs = New WindowsApplication1.TinNoDs
        Me.tinnoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tinnoTableAdapter = New WindowsApplication1.TinNoDsTableAdapters.tinnoTableAdapter
        Me.PartnerDs = New WindowsApplication1.PartnerDs
        Me.PartnersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PartnersTableAdapter = New WindowsApplication1.PartnerDsTableAdapters.PartnersTableAdapter
        Me.Ret201Ds = New WindowsApplication1.Ret201Ds
        Me.general1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.general1TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.general1TableAdapter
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
        Me.setupDs = New WindowsApplication1.setupDs
        Me.setpathBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.setpathTableAdapter = New WindowsApplication1.setupDsTableAdapters.setpathTableAdapter
        Me.Perc201Ds = New WindowsApplication1.Perc201Ds
        Me.perc201BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.perc201TableAdapter = New WindowsApplication1.Perc201DsTableAdapters.perc201TableAdapter
        Me.percprintDs = New WindowsApplication1.percprintDs
        Me.percprintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.percprintTableAdapter = New WindowsApplication1.percprintDsTableAdapters.percprintTableAdapter
        Me.Temp205Ds = New WindowsApplication1.Temp205Ds
        Me.Tmp205BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp205TableAdapter = New WindowsApplication1.Temp205DsTableAdapters.Tmp205TableAdapter
        Me.Ret3B = New WindowsApplication1.Ret3B
        Me.ret3BBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ret3BTableAdapter = New WindowsApplication1.Ret3BTableAdapters.ret3BTableAdapter
        Me.AssessesDs = New WindowsApplication1.AssessesDs
        Me.AssessesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AssessesTableAdapter = New WindowsApplication1.AssessesDsTableAdapters.AssessesTableAdapter
        Me.Tmp201ADs = New WindowsApplication1.Tmp201ADs
        Me.Tmp201ABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201ATableAdapter = New WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter
        CType(Me.F202_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F202Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.challanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChalDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perc202BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perc202Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TinNoDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tinnoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartnerDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartnersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.setupDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setpathBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perc201Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perc201BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.percprintDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.percprintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp205Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp205BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ret3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ret3BBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessesDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'F202_1BindingSource
        '
        Me.F202_1BindingSource.DataMember = "F202_1"
        Me.F202_1BindingSource.DataSource = Me.F202Ds
        '
        'F202Ds
        '
        Me.F202Ds.DataSetName = "F202Ds"
        Me.F202Ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'perc202BindingSource
        '
        Me.perc202BindingSource.DataMember = "perc202"
        Me.perc202BindingSource.DataSource = Me.Perc202Ds
        '
        'Perc202Ds
        '
        Me.Perc202Ds.DataSetName = "Perc202Ds"
        Me.Perc202Ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "F202Ds_F202_1"
        ReportDataSource1.Value = Me.F202_1BindingSource
        ReportDataSource2.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource2.Value = Me.Assesses_masterBindingSource
        ReportDataSource3.Name = "printDs_print"
        ReportDataSource3.Value = Me.printBindingSource
        ReportDataSource4.Name = "ChalDs_challan"
        ReportDataSource4.Value = Me.challanBindingSource
        ReportDataSource5.Name = "Perc202Ds_perc202"
        ReportDataSource5.Value = Me.perc202BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.EnableHyperlinks = True
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Report202.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(552, 314)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.Visible = False
        '
        'F202_1TableAdapter
        '
        Me.F202_1TableAdapter.ClearBeforeFill = True
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
        '
        'printTableAdapter
        '
        Me.printTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource6.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource6.Value = Me.Assesses_masterBindingSource
        ReportDataSource7.Name = "printDs_print"
        ReportDataSource7.Value = Me.printBindingSource
        ReportDataSource8.Name = "F202Ds_F202_1"
        ReportDataSource8.Value = Me.F202_1BindingSource
        ReportDataSource9.Name = "ChalDs_challan"
        ReportDataSource9.Value = Me.challanBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer2.LocalReport.EnableHyperlinks = True
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Pg202.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(552, 314)
        Me.ReportViewer2.TabIndex = 1
        Me.ReportViewer2.Visible = False
        '
        'challanTableAdapter
        '
        Me.challanTableAdapter.ClearBeforeFill = True
        '
        'perc202TableAdapter
        '
        Me.perc202TableAdapter.ClearBeforeFill = True
        '
        'OwnerDs
        '
        Me.OwnerDs.DataSetName = "OwnerDs"
        Me.OwnerDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'OwnerBindingSource
        '
        Me.OwnerBindingSource.DataMember = "Owner"
        Me.OwnerBindingSource.DataSource = Me.OwnerDs
        '
        'OwnerTableAdapter
        '
        Me.OwnerTableAdapter.ClearBeforeFill = True
        '
        'TinNoDs
        '
        Me.TinNoDs.DataSetName = "TinNoDs"
        Me.TinNoDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'tinnoBindingSource
        '
        Me.tinnoBindingSource.DataMember = "tinno"
        Me.tinnoBindingSource.DataSource = Me.TinNoDs
        '
        'tinnoTableAdapter
        '
        Me.tinnoTableAdapter.ClearBeforeFill = True
        '
        'PartnerDs
        '
        Me.PartnerDs.DataSetName = "PartnerDs"
        Me.PartnerDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PartnersBindingSource
        '
        Me.PartnersBindingSource.DataMember = "Partners"
        Me.PartnersBindingSource.DataSource = Me.PartnerDs
        '
        'PartnersTableAdapter
        '
        Me.PartnersTableAdapter.ClearBeforeFill = True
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
        'setupDs
        '
        Me.setupDs.DataSetName = "setupDs"
        Me.setupDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'setpathBindingSource
        '
        Me.setpathBindingSource.DataMember = "setpath"
        Me.setpathBindingSource.DataSource = Me.setupDs
        '
        'setpathTableAdapter
        '
        Me.setpathTableAdapter.ClearBeforeFill = True
        '
        'Perc201Ds
        '
        Me.Perc201Ds.DataSetName = "Perc201Ds"
        Me.Perc201Ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'perc201BindingSource
        '
        Me.perc201BindingSource.DataMember = "perc201"
        Me.perc201BindingSource.DataSource = Me.Perc201Ds
        '
        'perc201TableAdapter
        '
        Me.perc201TableAdapter.ClearBeforeFill = True
        '
        'percprintDs
        '
        Me.percprintDs.DataSetName = "percprintDs"
        Me.percprintDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'percprintBindingSource
        '
        Me.percprintBindingSource.DataMember = "percprint"
        Me.percprintBindingSource.DataSource = Me.percprintDs
        '
        'percprintTableAdapter
        '
        Me.percprintTableAdapter.ClearBeforeFill = True
        '
        'Temp205Ds
        '
        Me.Temp205Ds.DataSetName = "Temp205Ds"
        Me.Temp205Ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tmp205BindingSource
        '
        Me.Tmp205BindingSource.DataMember = "Tmp205"
        Me.Tmp205BindingSource.DataSource = Me.Temp205Ds
        '
        'Tmp205TableAdapter
        '
        Me.Tmp205TableAdapter.ClearBeforeFill = True
        '
        'Ret3B
        '
        Me.Ret3B.DataSetName = "Ret3B"
        Me.Ret3B.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ret3BBindingSource
        '
        Me.ret3BBindingSource.DataMember = "ret3B"
        Me.ret3BBindingSource.DataSource = Me.Ret3B
        '
        'ret3BTableAdapter
        '
        Me.ret3BTableAdapter.ClearBeforeFill = True
        '
        'AssessesDs
        '
        Me.AssessesDs.DataSetName = "AssessesDs"
        Me.AssessesDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'AssessesBindingSource
        '
        Me.AssessesBindingSource.DataMember = "Assesses"
        Me.AssessesBindingSource.DataSource = Me.AssessesDs
        '
        'AssessesTableAdapter
        '
        Me.AssessesTableAdapter.ClearBeforeFill = True
        '
        'Tmp201ADs
        '
        Me.Tmp201ADs.DataSetName = "Tmp201ADs"
        Me.Tmp201ADs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Tmp201ABindingSource
        '
        Me.Tmp201ABindingSource.DataMember = "Tmp201A"
        Me.Tmp201ABindingSource.DataSource = Me.Tmp201ADs
        '
        'Tmp201ATableAdapter
        '
        Me.Tmp201ATableAdapter.ClearBeforeFill = True
        '
        'Form202
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 314)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form202"
        Me.Text = "Form202"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.F202_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F202Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.challanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChalDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perc202BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perc202Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TinNoDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tinnoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartnerDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartnersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.setupDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setpathBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perc201Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perc201BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.percprintDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.percprintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp205Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp205BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ret3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ret3BBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessesDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents F202_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents F202Ds As WindowsApplication1.F202Ds
    Friend WithEvents F202_1TableAdapter As WindowsApplication1.F202DsTableAdapters.F202_1TableAdapter
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents printBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printDs As WindowsApplication1.printDs
    Friend WithEvents printTableAdapter As WindowsApplication1.printDsTableAdapters.printTableAdapter
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents challanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChalDs As WindowsApplication1.ChalDs
    Friend WithEvents challanTableAdapter As WindowsApplication1.ChalDsTableAdapters.challanTableAdapter
    Friend WithEvents perc202BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Perc202Ds As WindowsApplication1.Perc202Ds
    Friend WithEvents perc202TableAdapter As WindowsApplication1.Perc202DsTableAdapters.perc202TableAdapter
    Friend WithEvents OwnerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OwnerDs As WindowsApplication1.OwnerDs
    Friend WithEvents tinnoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TinNoDs As WindowsApplication1.TinNoDs
    Friend WithEvents PartnersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartnerDs As WindowsApplication1.PartnerDs
    Friend WithEvents OwnerTableAdapter As WindowsApplication1.OwnerDsTableAdapters.OwnerTableAdapter
    Friend WithEvents tinnoTableAdapter As WindowsApplication1.TinNoDsTableAdapters.tinnoTableAdapter
    Friend WithEvents PartnersTableAdapter As WindowsApplication1.PartnerDsTableAdapters.PartnersTableAdapter
    Friend WithEvents general1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ret201Ds As WindowsApplication1.Ret201Ds
    Friend WithEvents part1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents part2BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents part3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents part4BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents part5BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents part6BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents anxBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents anx3BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents setpathBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents setupDs As WindowsApplication1.setupDs
    Friend WithEvents perc201BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Perc201Ds As WindowsApplication1.Perc201Ds
    Friend WithEvents percprintBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents percprintDs As WindowsApplication1.percprintDs
    Friend WithEvents general1TableAdapter As WindowsApplication1.Ret201DsTableAdapters.general1TableAdapter
    Friend WithEvents part1TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part1TableAdapter
    Friend WithEvents part2TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part2TableAdapter
    Friend WithEvents part3TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part3TableAdapter
    Friend WithEvents part4TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part4TableAdapter
    Friend WithEvents part5TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part5TableAdapter
    Friend WithEvents part6TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part6TableAdapter
    Friend WithEvents anxTableAdapter As WindowsApplication1.Ret201DsTableAdapters.anxTableAdapter
    Friend WithEvents anx3TableAdapter As WindowsApplication1.Ret201DsTableAdapters.anx3TableAdapter
    Friend WithEvents setpathTableAdapter As WindowsApplication1.setupDsTableAdapters.setpathTableAdapter
    Friend WithEvents perc201TableAdapter As WindowsApplication1.Perc201DsTableAdapters.perc201TableAdapter
    Friend WithEvents percprintTableAdapter As WindowsApplication1.percprintDsTableAdapters.percprintTableAdapter
    Friend WithEvents Tmp205BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Temp205Ds As WindowsApplication1.Temp205Ds
    Friend WithEvents Tmp205TableAdapter As WindowsApplication1.Temp205DsTableAdapters.Tmp205TableAdapter
    Friend WithEvents ret3BBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ret3B As WindowsApplication1.Ret3B
    Friend WithEvents AssessesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssessesDs As WindowsApplication1.AssessesDs
    Friend WithEvents Tmp201ABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201ADs As WindowsApplication1.Tmp201ADs
    Friend WithEvents ret3BTableAdapter As WindowsApplication1.Ret3BTableAdapters.ret3BTableAdapter
    Friend WithEvents AssessesTableAdapter As WindowsApplication1.AssessesDsTableAdapters.AssessesTableAdapter
    Friend WithEvents Tmp201ATableAdapter As WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter
End Class
