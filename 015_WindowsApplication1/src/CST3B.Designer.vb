<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class CST3B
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
        Me.AssessesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AssessesDs = New WindowsApplication1.AssessesDs
        Me.ret3BBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ret3B = New WindowsApplication1.Ret3B
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs
        Me.tinnoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TinNoDs = New WindowsApplication1.TinNoDs
        Me.Tmp201ABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201ADs = New WindowsApplication1.Tmp201ADs
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ret3BTableAdapter = New WindowsApplication1.Ret3BTableAdapters.ret3BTableAdapter
        Me.AssessesTableAdapter = New WindowsApplication1.AssessesDsTableAdapters.AssessesTableAdapter
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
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
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter
        Me.Perc201Ds = New WindowsApplication1.Perc201Ds
        Me.perc201BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.perc201TableAdapter = New WindowsApplication1.Perc201DsTableAdapters.perc201TableAdapter
        Me.PercprintDs = New WindowsApplication1.percprintDs
        Me.percprintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.percprintTableAdapter = New WindowsApplication1.percprintDsTableAdapters.percprintTableAdapter
        Me.setupDs = New WindowsApplication1.setupDs
        Me.setpathBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.setpathTableAdapter = New WindowsApplication1.setupDsTableAdapters.setpathTableAdapter
        Me.Temp205Ds = New WindowsApplication1.Temp205Ds
        Me.Tmp205BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp205TableAdapter = New WindowsApplication1.Temp205DsTableAdapters.Tmp205TableAdapter
        Me.tinnoTableAdapter = New WindowsApplication1.TinNoDsTableAdapters.tinnoTableAdapter
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Tmp201ATableAdapter = New WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessesDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ret3BBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ret3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tinnoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TinNoDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.Perc201Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perc201BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PercprintDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.percprintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setupDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setpathBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp205Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp205BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'AssessesBindingSource
        '
        Me.AssessesBindingSource.DataMember = "Assesses"
        Me.AssessesBindingSource.DataSource = Me.AssessesDs
        '
        'AssessesDs
        '
        Me.AssessesDs.DataSetName = "AssessesDs"
        Me.AssessesDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ret3BBindingSource
        '
        Me.ret3BBindingSource.DataMember = "ret3B"
        Me.ret3BBindingSource.DataSource = Me.Ret3B
        '
        'Ret3B
        '
        Me.Ret3B.DataSetName = "Ret3B"
        Me.Ret3B.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'tinnoBindingSource
        '
        Me.tinnoBindingSource.DataMember = "tinno"
        Me.tinnoBindingSource.DataSource = Me.TinNoDs
        '
        'TinNoDs
        '
        Me.TinNoDs.DataSetName = "TinNoDs"
        Me.TinNoDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "AssessesDs_Assesses"
        ReportDataSource1.Value = Me.AssessesBindingSource
        ReportDataSource2.Name = "Ret3B_ret3B"
        ReportDataSource2.Value = Me.ret3BBindingSource
        ReportDataSource3.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource3.Value = Me.Assesses_masterBindingSource
        ReportDataSource4.Name = "printDs_print"
        ReportDataSource4.Value = Me.printBindingSource
        ReportDataSource5.Name = "TinNoDs_tinno"
        ReportDataSource5.Value = Me.tinnoBindingSource
        ReportDataSource6.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource6.Value = Me.Tmp201ABindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Report3B.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(792, 566)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.Visible = False
        '
        'ret3BTableAdapter
        '
        Me.ret3BTableAdapter.ClearBeforeFill = True
        '
        'AssessesTableAdapter
        '
        Me.AssessesTableAdapter.ClearBeforeFill = True
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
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
        'printTableAdapter
        '
        Me.printTableAdapter.ClearBeforeFill = True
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
        'PercprintDs
        '
        Me.PercprintDs.DataSetName = "PercprintDs"
        Me.PercprintDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'percprintBindingSource
        '
        Me.percprintBindingSource.DataMember = "percprint"
        Me.percprintBindingSource.DataSource = Me.PercprintDs
        '
        'percprintTableAdapter
        '
        Me.percprintTableAdapter.ClearBeforeFill = True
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
        'tinnoTableAdapter
        '
        Me.tinnoTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource7.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource7.Value = Me.Assesses_masterBindingSource
        ReportDataSource8.Name = "printDs_print"
        ReportDataSource8.Value = Me.printBindingSource
        ReportDataSource9.Name = "Ret3B_ret3B"
        ReportDataSource9.Value = Me.ret3BBindingSource
        ReportDataSource10.Name = "AssessesDs_Assesses"
        ReportDataSource10.Value = Me.AssessesBindingSource
        ReportDataSource11.Name = "TinNoDs_tinno"
        ReportDataSource11.Value = Me.tinnoBindingSource
        ReportDataSource12.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource12.Value = Me.Tmp201ABindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Pg3B.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(792, 566)
        Me.ReportViewer2.TabIndex = 1
        Me.ReportViewer2.Visible = False
        '
        'Tmp201ATableAdapter
        '
        Me.Tmp201ATableAdapter.ClearBeforeFill = True
        '
        'CST3B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "CST3B"
        Me.Text = "CST3B"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessesDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ret3BBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ret3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tinnoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TinNoDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.Perc201Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perc201BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PercprintDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.percprintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setupDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setpathBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp205Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp205BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ret3BBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ret3B As WindowsApplication1.Ret3B
    Friend WithEvents ret3BTableAdapter As WindowsApplication1.Ret3BTableAdapters.ret3BTableAdapter
    Friend WithEvents AssessesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssessesDs As WindowsApplication1.AssessesDs
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents AssessesTableAdapter As WindowsApplication1.AssessesDsTableAdapters.AssessesTableAdapter
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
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
    Friend WithEvents printBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printDs As WindowsApplication1.printDs
    Friend WithEvents perc201BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Perc201Ds As WindowsApplication1.Perc201Ds
    Friend WithEvents percprintBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PercprintDs As WindowsApplication1.percprintDs
    Friend WithEvents setpathBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents setupDs As WindowsApplication1.setupDs
    Friend WithEvents Tmp205BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Temp205Ds As WindowsApplication1.Temp205Ds
    Friend WithEvents general1TableAdapter As WindowsApplication1.Ret201DsTableAdapters.general1TableAdapter
    Friend WithEvents part1TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part1TableAdapter
    Friend WithEvents part2TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part2TableAdapter
    Friend WithEvents part3TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part3TableAdapter
    Friend WithEvents part4TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part4TableAdapter
    Friend WithEvents part5TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part5TableAdapter
    Friend WithEvents part6TableAdapter As WindowsApplication1.Ret201DsTableAdapters.part6TableAdapter
    Friend WithEvents anxTableAdapter As WindowsApplication1.Ret201DsTableAdapters.anxTableAdapter
    Friend WithEvents anx3TableAdapter As WindowsApplication1.Ret201DsTableAdapters.anx3TableAdapter
    Friend WithEvents printTableAdapter As WindowsApplication1.printDsTableAdapters.printTableAdapter
    Friend WithEvents perc201TableAdapter As WindowsApplication1.Perc201DsTableAdapters.perc201TableAdapter
    Friend WithEvents percprintTableAdapter As WindowsApplication1.percprintDsTableAdapters.percprintTableAdapter
    Friend WithEvents setpathTableAdapter As WindowsApplication1.setupDsTableAdapters.setpathTableAdapter
    Friend WithEvents Tmp205TableAdapter As WindowsApplication1.Temp205DsTableAdapters.Tmp205TableAdapter
    Friend WithEvents tinnoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TinNoDs As WindowsApplication1.TinNoDs
    Friend WithEvents tinnoTableAdapter As WindowsApplication1.TinNoDsTableAdapters.tinnoTableAdapter
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Tmp201ABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201ADs As WindowsApplication1.Tmp201ADs
    Friend WithEvents Tmp201ATableAdapter As WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter
End Class
