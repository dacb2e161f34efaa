<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Pg1Form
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
        Me.components = New System.ComponentModel.Container()
        Dim ReportDataSource1 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource17 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource18 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource19 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource20 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource21 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource22 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource23 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet()
        Me.challanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChalDs = New WindowsApplication1.ChalDs()
        Me.percprintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PercprintDs = New WindowsApplication1.percprintDs()
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs()
        Me.general1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ret201Ds = New WindowsApplication1.Ret201Ds()
        Me.part1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.anxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.anx3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.setpathBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.setupDs = New WindowsApplication1.setupDs()
        Me.perc201BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Perc201Ds = New WindowsApplication1.Perc201Ds()
        Me.F202_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.F202Ds = New WindowsApplication1.F202Ds()
        Me.ret3BBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ret3B = New WindowsApplication1.Ret3B()
        Me.AssessesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AssessesDs = New WindowsApplication1.AssessesDs()
        Me.tinnoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TinNoDs = New WindowsApplication1.TinNoDs()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter()
        Me.challanTableAdapter = New WindowsApplication1.ChalDsTableAdapters.challanTableAdapter()
        Me.percprintTableAdapter = New WindowsApplication1.percprintDsTableAdapters.percprintTableAdapter()
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter()
        Me.general1TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.general1TableAdapter()
        Me.part1TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part1TableAdapter()
        Me.part2TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part2TableAdapter()
        Me.part3TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part3TableAdapter()
        Me.part4TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part4TableAdapter()
        Me.part5TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part5TableAdapter()
        Me.part6TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part6TableAdapter()
        Me.anxTableAdapter = New WindowsApplication1.Ret201DsTableAdapters.anxTableAdapter()
        Me.anx3TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.anx3TableAdapter()
        Me.setpathTableAdapter = New WindowsApplication1.setupDsTableAdapters.setpathTableAdapter()
        Me.perc201TableAdapter = New WindowsApplication1.Perc201DsTableAdapters.perc201TableAdapter()
        Me.F202_1TableAdapter = New WindowsApplication1.F202DsTableAdapters.F202_1TableAdapter()
        Me.CommDs = New WindowsApplication1.CommDs()
        Me.CommoditiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CommoditiesTableAdapter = New WindowsApplication1.CommDsTableAdapters.commoditiesTableAdapter()
        Me.ret3BTableAdapter = New WindowsApplication1.Ret3BTableAdapters.ret3BTableAdapter()
        Me.AssessesTableAdapter = New WindowsApplication1.AssessesDsTableAdapters.AssessesTableAdapter()
        Me.tinnoTableAdapter = New WindowsApplication1.TinNoDsTableAdapters.tinnoTableAdapter()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.challanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChalDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.percprintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PercprintDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.general1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ret201Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.anxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.anx3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setpathBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setupDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perc201BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perc201Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F202_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F202Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ret3BBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ret3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessesDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tinnoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TinNoDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommoditiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'percprintBindingSource
        '
        Me.percprintBindingSource.DataMember = "percprint"
        Me.percprintBindingSource.DataSource = Me.PercprintDs
        '
        'PercprintDs
        '
        Me.PercprintDs.DataSetName = "PercprintDs"
        Me.PercprintDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'general1BindingSource
        '
        Me.general1BindingSource.DataMember = "general1"
        Me.general1BindingSource.DataSource = Me.Ret201Ds
        '
        'Ret201Ds
        '
        Me.Ret201Ds.DataSetName = "Ret201Ds"
        Me.Ret201Ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'part1BindingSource
        '
        Me.part1BindingSource.DataMember = "part1"
        Me.part1BindingSource.DataSource = Me.Ret201Ds
        '
        'part2BindingSource
        '
        Me.part2BindingSource.DataMember = "part2"
        Me.part2BindingSource.DataSource = Me.Ret201Ds
        '
        'part3BindingSource
        '
        Me.part3BindingSource.DataMember = "part3"
        Me.part3BindingSource.DataSource = Me.Ret201Ds
        '
        'part4BindingSource
        '
        Me.part4BindingSource.DataMember = "part4"
        Me.part4BindingSource.DataSource = Me.Ret201Ds
        '
        'part5BindingSource
        '
        Me.part5BindingSource.DataMember = "part5"
        Me.part5BindingSource.DataSource = Me.Ret201Ds
        '
        'part6BindingSource
        '
        Me.part6BindingSource.DataMember = "part6"
        Me.part6BindingSource.DataSource = Me.Ret201Ds
        '
        'anxBindingSource
        '
        Me.anxBindingSource.DataMember = "anx"
        Me.anxBindingSource.DataSource = Me.Ret201Ds
        '
        'anx3BindingSource
        '
        Me.anx3BindingSource.DataMember = "anx3"
        Me.anx3BindingSource.DataSource = Me.Ret201Ds
        '
        'setpathBindingSource
        '
        Me.setpathBindingSource.DataMember = "setpath"
        Me.setpathBindingSource.DataSource = Me.setupDs
        '
        'setupDs
        '
        Me.setupDs.DataSetName = "setupDs"
        Me.setupDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'perc201BindingSource
        '
        Me.perc201BindingSource.DataMember = "perc201"
        Me.perc201BindingSource.DataSource = Me.Perc201Ds
        '
        'Perc201Ds
        '
        Me.Perc201Ds.DataSetName = "Perc201Ds"
        Me.Perc201Ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource1.Value = Me.Assesses_masterBindingSource
        ReportDataSource2.Name = "ChalDs_challan"
        ReportDataSource2.Value = Me.challanBindingSource
        ReportDataSource3.Name = "PercprintDs_percprint"
        ReportDataSource3.Value = Me.percprintBindingSource
        ReportDataSource4.Name = "printDs_print"
        ReportDataSource4.Value = Me.printBindingSource
        ReportDataSource5.Name = "Ret201Ds_general1"
        ReportDataSource5.Value = Me.general1BindingSource
        ReportDataSource6.Name = "Ret201Ds_part1"
        ReportDataSource6.Value = Me.part1BindingSource
        ReportDataSource7.Name = "Ret201Ds_part2"
        ReportDataSource7.Value = Me.part2BindingSource
        ReportDataSource8.Name = "Ret201Ds_part3"
        ReportDataSource8.Value = Me.part3BindingSource
        ReportDataSource9.Name = "Ret201Ds_part4"
        ReportDataSource9.Value = Me.part4BindingSource
        ReportDataSource10.Name = "Ret201Ds_part5"
        ReportDataSource10.Value = Me.part5BindingSource
        ReportDataSource11.Name = "Ret201Ds_part6"
        ReportDataSource11.Value = Me.part6BindingSource
        ReportDataSource12.Name = "Ret201Ds_anx"
        ReportDataSource12.Value = Me.anxBindingSource
        ReportDataSource13.Name = "Ret201Ds_anx3"
        ReportDataSource13.Value = Me.anx3BindingSource
        ReportDataSource14.Name = "setupDs_setpath"
        ReportDataSource14.Value = Me.setpathBindingSource
        ReportDataSource15.Name = "Perc201Ds_perc201"
        ReportDataSource15.Value = Me.perc201BindingSource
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
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Pg201.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer1.TabIndex = 0
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource16.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource16.Value = Me.Assesses_masterBindingSource
        ReportDataSource17.Name = "printDs_print"
        ReportDataSource17.Value = Me.printBindingSource
        ReportDataSource18.Name = "F202Ds_F202_1"
        ReportDataSource18.Value = Me.F202_1BindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Pg202.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer2.TabIndex = 1
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource19.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource19.Value = Me.Assesses_masterBindingSource
        ReportDataSource20.Name = "printDs_print"
        ReportDataSource20.Value = Me.printBindingSource
        ReportDataSource21.Name = "Ret3B_ret3B"
        ReportDataSource21.Value = Me.ret3BBindingSource
        ReportDataSource22.Name = "AssessesDs_Assesses"
        ReportDataSource22.Value = Me.AssessesBindingSource
        ReportDataSource23.Name = "TinNoDs_tinno"
        ReportDataSource23.Value = Me.tinnoBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Pg3B.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer3.TabIndex = 2
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
        '
        'challanTableAdapter
        '
        Me.challanTableAdapter.ClearBeforeFill = True
        '
        'percprintTableAdapter
        '
        Me.percprintTableAdapter.ClearBeforeFill = True
        '
        'printTableAdapter
        '
        Me.printTableAdapter.ClearBeforeFill = True
        '
        'general1TableAdapter
        '
        Me.general1TableAdapter.ClearBeforeFill = True
        '
        'part1TableAdapter
        '
        Me.part1TableAdapter.ClearBeforeFill = True
        '
        'part2TableAdapter
        '
        Me.part2TableAdapter.ClearBeforeFill = True
        '
        'part3TableAdapter
        '
        Me.part3TableAdapter.ClearBeforeFill = True
        '
        'part4TableAdapter
        '
        Me.part4TableAdapter.ClearBeforeFill = True
        '
        'part5TableAdapter
        '
        Me.part5TableAdapter.ClearBeforeFill = True
        '
        'part6TableAdapter
        '
        Me.part6TableAdapter.ClearBeforeFill = True
        '
        'anxTableAdapter
        '
        Me.anxTableAdapter.ClearBeforeFill = True
        '
        'anx3TableAdapter
        '
        Me.anx3TableAdapter.ClearBeforeFill = True
        '
        'setpathTableAdapter
        '
        Me.setpathTableAdapter.ClearBeforeFill = True
        '
        'perc201TableAdapter
        '
        Me.perc201TableAdapter.ClearBeforeFill = True
        '
        'F202_1TableAdapter
        '
        Me.F202_1TableAdapter.ClearBeforeFill = True
        '
        'CommDs
        '
        Me.CommDs.DataSetName = "CommDs"
        Me.CommDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CommoditiesBindingSource
        '
        Me.CommoditiesBindingSource.DataMember = "commodities"
        Me.CommoditiesBindingSource.DataSource = Me.CommDs
        '
        'CommoditiesTableAdapter
        '
        Me.CommoditiesTableAdapter.ClearBeforeFill = True
        '
        'ret3BTableAdapter
        '
        Me.ret3BTableAdapter.ClearBeforeFill = True
        '
        'AssessesTableAdapter
        '
        Me.AssessesTableAdapter.ClearBeforeFill = True
        '
        'tinnoTableAdapter
        '
        Me.tinnoTableAdapter.ClearBeforeFill = True
        '
        'Pg1Form
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Pg1Form"
        Me.Text = "Pg1From"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.challanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChalDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.percprintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PercprintDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.general1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ret201Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.anxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.anx3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setpathBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setupDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perc201BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perc201Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F202_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F202Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ret3BBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ret3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessesDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tinnoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TinNoDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommoditiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents challanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChalDs As WindowsApplication1.ChalDs
    Friend WithEvents percprintBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PercprintDs As WindowsApplication1.percprintDs
    Friend WithEvents printBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printDs As WindowsApplication1.printDs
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
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents challanTableAdapter As WindowsApplication1.ChalDsTableAdapters.challanTableAdapter
    Friend WithEvents percprintTableAdapter As WindowsApplication1.percprintDsTableAdapters.percprintTableAdapter
    Friend WithEvents printTableAdapter As WindowsApplication1.printDsTableAdapters.printTableAdapter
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
    Friend WithEvents F202_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents F202Ds As WindowsApplication1.F202Ds
    Friend WithEvents F202_1TableAdapter As WindowsApplication1.F202DsTableAdapters.F202_1TableAdapter
    Friend WithEvents CommDs As WindowsApplication1.CommDs
    Friend WithEvents CommoditiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommoditiesTableAdapter As WindowsApplication1.CommDsTableAdapters.commoditiesTableAdapter
    Friend WithEvents ret3BBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ret3B As WindowsApplication1.Ret3B
    Friend WithEvents AssessesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssessesDs As WindowsApplication1.AssessesDs
    Friend WithEvents ret3BTableAdapter As WindowsApplication1.Ret3BTableAdapters.ret3BTableAdapter
    Friend WithEvents AssessesTableAdapter As WindowsApplication1.AssessesDsTableAdapters.AssessesTableAdapter
    Friend WithEvents tinnoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TinNoDs As WindowsApplication1.TinNoDs
    Friend WithEvents tinnoTableAdapter As WindowsApplication1.TinNoDsTableAdapters.tinnoTableAdapter
End Class
