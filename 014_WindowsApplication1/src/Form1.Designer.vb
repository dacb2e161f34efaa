<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.general1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ret201Ds = New WindowsApplication1.Ret201Ds
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.part1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.anxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.anx3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs
        Me.perc201BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Perc201Ds = New WindowsApplication1.Perc201Ds
        Me.percprintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PercprintDs = New WindowsApplication1.percprintDs
        Me.setpathBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.setupDs = New WindowsApplication1.setupDs
        Me.Tmp205BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Temp205Ds = New WindowsApplication1.Temp205Ds
        Me.challanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChalDs = New WindowsApplication1.ChalDs
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.general1TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.general1TableAdapter
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.part1TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part1TableAdapter
        Me.part2TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part2TableAdapter
        Me.part3TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part3TableAdapter
        Me.part4TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part4TableAdapter
        Me.part5TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part5TableAdapter
        Me.part6TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part6TableAdapter
        Me.anxTableAdapter = New WindowsApplication1.Ret201DsTableAdapters.anxTableAdapter
        Me.anx3TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.anx3TableAdapter
        Me.OwnerDs = New WindowsApplication1.OwnerDs
        Me.OwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OwnerTableAdapter = New WindowsApplication1.OwnerDsTableAdapters.OwnerTableAdapter
        Me.Bankds = New WindowsApplication1.Bankds
        Me.BankAcctsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BankAcctsTableAdapter = New WindowsApplication1.BankdsTableAdapters.BankAcctsTableAdapter
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter
        Me.natureDs = New WindowsApplication1.natureDs
        Me.natureBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.natureTableAdapter = New WindowsApplication1.natureDsTableAdapters.natureTableAdapter
        Me.CommDs = New WindowsApplication1.CommDs
        Me.commoditiesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.commoditiesTableAdapter = New WindowsApplication1.CommDsTableAdapters.commoditiesTableAdapter
        Me.bank_masterDs = New WindowsApplication1.bank_masterDs
        Me.bank_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.bank_masterTableAdapter = New WindowsApplication1.bank_masterDsTableAdapters.bank_masterTableAdapter
        Me.infoDs = New WindowsApplication1.infoDs
        Me.infoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.infoTableAdapter = New WindowsApplication1.infoDsTableAdapters.infoTableAdapter
        Me.othinfoDs = New WindowsApplication1.othinfoDs
        Me.otherinfoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.otherinfoTableAdapter = New WindowsApplication1.othinfoDsTableAdapters.otherinfoTableAdapter
        Me.prnbankDs = New WindowsApplication1.prnbankDs
        Me.prnbnkBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.prnbnkTableAdapter = New WindowsApplication1.prnbankDsTableAdapters.prnbnkTableAdapter
        Me.perc201TableAdapter = New WindowsApplication1.Perc201DsTableAdapters.perc201TableAdapter
        Me.percprintTableAdapter = New WindowsApplication1.percprintDsTableAdapters.percprintTableAdapter
        Me.setpathTableAdapter = New WindowsApplication1.setupDsTableAdapters.setpathTableAdapter
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Tmp205TableAdapter = New WindowsApplication1.Temp205DsTableAdapters.Tmp205TableAdapter
        Me.challanTableAdapter = New WindowsApplication1.ChalDsTableAdapters.challanTableAdapter
        CType(Me.general1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ret201Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part2BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part4BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part5BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.part6BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.anxBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.anx3BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perc201BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perc201Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.percprintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PercprintDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setpathBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setupDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp205BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp205Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.challanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChalDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Bankds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BankAcctsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.natureDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.natureBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.commoditiesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bank_masterDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.bank_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.infoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.othinfoDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.otherinfoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prnbankDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.prnbnkBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'Tmp205BindingSource
        '
        Me.Tmp205BindingSource.DataMember = "Tmp205"
        Me.Tmp205BindingSource.DataSource = Me.Temp205Ds
        '
        'Temp205Ds
        '
        Me.Temp205Ds.DataSetName = "Temp205Ds"
        Me.Temp205Ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Ret201Ds_general1"
        ReportDataSource1.Value = Me.general1BindingSource
        ReportDataSource2.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource2.Value = Me.Assesses_masterBindingSource
        ReportDataSource3.Name = "Ret201Ds_part1"
        ReportDataSource3.Value = Me.part1BindingSource
        ReportDataSource4.Name = "Ret201Ds_part2"
        ReportDataSource4.Value = Me.part2BindingSource
        ReportDataSource5.Name = "Ret201Ds_part3"
        ReportDataSource5.Value = Me.part3BindingSource
        ReportDataSource6.Name = "Ret201Ds_part4"
        ReportDataSource6.Value = Me.part4BindingSource
        ReportDataSource7.Name = "Ret201Ds_part5"
        ReportDataSource7.Value = Me.part5BindingSource
        ReportDataSource8.Name = "Ret201Ds_part6"
        ReportDataSource8.Value = Me.part6BindingSource
        ReportDataSource9.Name = "Ret201Ds_anx"
        ReportDataSource9.Value = Me.anxBindingSource
        ReportDataSource10.Name = "Ret201Ds_anx3"
        ReportDataSource10.Value = Me.anx3BindingSource
        ReportDataSource11.Name = "printDs_print"
        ReportDataSource11.Value = Me.printBindingSource
        ReportDataSource12.Name = "Perc201Ds_perc201"
        ReportDataSource12.Value = Me.perc201BindingSource
        ReportDataSource13.Name = "PercprintDs_percprint"
        ReportDataSource13.Value = Me.percprintBindingSource
        ReportDataSource14.Name = "setupDs_setpath"
        ReportDataSource14.Value = Me.setpathBindingSource
        ReportDataSource15.Name = "Temp205Ds_Tmp205"
        ReportDataSource15.Value = Me.Tmp205BindingSource
        ReportDataSource16.Name = "ChalDs_challan"
        ReportDataSource16.Value = Me.challanBindingSource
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
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Report201.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(804, 578)
        Me.ReportViewer1.TabIndex = 0
        '
        'general1TableAdapter
        '
        Me.general1TableAdapter.ClearBeforeFill = True
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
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
        'Bankds
        '
        Me.Bankds.DataSetName = "Bankds"
        Me.Bankds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BankAcctsBindingSource
        '
        Me.BankAcctsBindingSource.DataMember = "BankAccts"
        Me.BankAcctsBindingSource.DataSource = Me.Bankds
        '
        'BankAcctsTableAdapter
        '
        Me.BankAcctsTableAdapter.ClearBeforeFill = True
        '
        'printTableAdapter
        '
        Me.printTableAdapter.ClearBeforeFill = True
        '
        'natureDs
        '
        Me.natureDs.DataSetName = "natureDs"
        Me.natureDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'natureBindingSource
        '
        Me.natureBindingSource.DataMember = "nature"
        Me.natureBindingSource.DataSource = Me.natureDs
        '
        'natureTableAdapter
        '
        Me.natureTableAdapter.ClearBeforeFill = True
        '
        'CommDs
        '
        Me.CommDs.DataSetName = "CommDs"
        Me.CommDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'commoditiesBindingSource
        '
        Me.commoditiesBindingSource.DataMember = "commodities"
        Me.commoditiesBindingSource.DataSource = Me.CommDs
        '
        'commoditiesTableAdapter
        '
        Me.commoditiesTableAdapter.ClearBeforeFill = True
        '
        'bank_masterDs
        '
        Me.bank_masterDs.DataSetName = "bank_masterDs"
        Me.bank_masterDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'bank_masterBindingSource
        '
        Me.bank_masterBindingSource.DataMember = "bank_master"
        Me.bank_masterBindingSource.DataSource = Me.bank_masterDs
        '
        'bank_masterTableAdapter
        '
        Me.bank_masterTableAdapter.ClearBeforeFill = True
        '
        'infoDs
        '
        Me.infoDs.DataSetName = "infoDs"
        Me.infoDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'infoBindingSource
        '
        Me.infoBindingSource.DataMember = "info"
        Me.infoBindingSource.DataSource = Me.infoDs
        '
        'infoTableAdapter
        '
        Me.infoTableAdapter.ClearBeforeFill = True
        '
        'othinfoDs
        '
        Me.othinfoDs.DataSetName = "othinfoDs"
        Me.othinfoDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'otherinfoBindingSource
        '
        Me.otherinfoBindingSource.DataMember = "otherinfo"
        Me.otherinfoBindingSource.DataSource = Me.othinfoDs
        '
        'otherinfoTableAdapter
        '
        Me.otherinfoTableAdapter.ClearBeforeFill = True
        '
        'prnbankDs
        '
        Me.prnbankDs.DataSetName = "prnbankDs"
        Me.prnbankDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'prnbnkBindingSource
        '
        Me.prnbnkBindingSource.DataMember = "prnbnk"
        Me.prnbnkBindingSource.DataSource = Me.prnbankDs
        '
        'prnbnkTableAdapter
        '
        Me.prnbnkTableAdapter.ClearBeforeFill = True
        '
        'perc201TableAdapter
        '
        Me.perc201TableAdapter.ClearBeforeFill = True
        '
        'percprintTableAdapter
        '
        Me.percprintTableAdapter.ClearBeforeFill = True
        '
        'setpathTableAdapter
        '
        Me.setpathTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource17.Name = "Ret201Ds_general1"
        ReportDataSource17.Value = Me.general1BindingSource
        ReportDataSource18.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource18.Value = Me.Assesses_masterBindingSource
        ReportDataSource19.Name = "Ret201Ds_part1"
        ReportDataSource19.Value = Me.part1BindingSource
        ReportDataSource20.Name = "Ret201Ds_part2"
        ReportDataSource20.Value = Me.part2BindingSource
        ReportDataSource21.Name = "Ret201Ds_part3"
        ReportDataSource21.Value = Me.part3BindingSource
        ReportDataSource22.Name = "Ret201Ds_part4"
        ReportDataSource22.Value = Me.part4BindingSource
        ReportDataSource23.Name = "Ret201Ds_part5"
        ReportDataSource23.Value = Me.part5BindingSource
        ReportDataSource24.Name = "Ret201Ds_part6"
        ReportDataSource24.Value = Me.part6BindingSource
        ReportDataSource25.Name = "Ret201Ds_anx"
        ReportDataSource25.Value = Me.anxBindingSource
        ReportDataSource26.Name = "Ret201Ds_anx3"
        ReportDataSource26.Value = Me.anx3BindingSource
        ReportDataSource27.Name = "printDs_print"
        ReportDataSource27.Value = Me.printBindingSource
        ReportDataSource28.Name = "Perc201Ds_perc201"
        ReportDataSource28.Value = Me.perc201BindingSource
        ReportDataSource29.Name = "PercprintDs_percprint"
        ReportDataSource29.Value = Me.percprintBindingSource
        ReportDataSource30.Name = "setupDs_setpath"
        ReportDataSource30.Value = Me.setpathBindingSource
        ReportDataSource31.Name = "Temp205Ds_Tmp205"
        ReportDataSource31.Value = Me.Tmp205BindingSource
        ReportDataSource32.Name = "ChalDs_challan"
        ReportDataSource32.Value = Me.challanBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource24)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource25)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource26)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource27)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource28)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource29)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource30)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource31)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource32)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Report205.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(804, 578)
        Me.ReportViewer2.TabIndex = 1
        '
        'Tmp205TableAdapter
        '
        Me.Tmp205TableAdapter.ClearBeforeFill = True
        '
        'challanTableAdapter
        '
        Me.challanTableAdapter.ClearBeforeFill = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 578)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Name = "Form1"
        Me.Text = "Form 201"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.general1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ret201Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part2BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part4BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part5BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.part6BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.anxBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.anx3BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perc201BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perc201Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.percprintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PercprintDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setpathBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setupDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp205BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp205Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.challanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChalDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Bankds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BankAcctsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.natureDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.natureBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.commoditiesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bank_masterDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.bank_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.infoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.othinfoDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.otherinfoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prnbankDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.prnbnkBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
    Friend WithEvents printBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printDs As WindowsApplication1.printDs
    Friend WithEvents OwnerDs As WindowsApplication1.OwnerDs
    Friend WithEvents OwnerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OwnerTableAdapter As WindowsApplication1.OwnerDsTableAdapters.OwnerTableAdapter
    Friend WithEvents Bankds As WindowsApplication1.Bankds
    Friend WithEvents BankAcctsBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BankAcctsTableAdapter As WindowsApplication1.BankdsTableAdapters.BankAcctsTableAdapter
    Friend WithEvents printTableAdapter As WindowsApplication1.printDsTableAdapters.printTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents natureBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents natureDs As WindowsApplication1.natureDs
    Friend WithEvents commoditiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommDs As WindowsApplication1.CommDs
    Friend WithEvents bank_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents bank_masterDs As WindowsApplication1.bank_masterDs
    Friend WithEvents infoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents infoDs As WindowsApplication1.infoDs
    Friend WithEvents otherinfoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents othinfoDs As WindowsApplication1.othinfoDs
    Friend WithEvents prnbnkBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents prnbankDs As WindowsApplication1.prnbankDs
    Friend WithEvents natureTableAdapter As WindowsApplication1.natureDsTableAdapters.natureTableAdapter
    Friend WithEvents commoditiesTableAdapter As WindowsApplication1.CommDsTableAdapters.commoditiesTableAdapter
    Friend WithEvents bank_masterTableAdapter As WindowsApplication1.bank_masterDsTableAdapters.bank_masterTableAdapter
    Friend WithEvents infoTableAdapter As WindowsApplication1.infoDsTableAdapters.infoTableAdapter
    Friend WithEvents otherinfoTableAdapter As WindowsApplication1.othinfoDsTableAdapters.otherinfoTableAdapter
    Friend WithEvents prnbnkTableAdapter As WindowsApplication1.prnbankDsTableAdapters.prnbnkTableAdapter
    Friend WithEvents perc201BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Perc201Ds As WindowsApplication1.Perc201Ds
    Friend WithEvents perc201TableAdapter As WindowsApplication1.Perc201DsTableAdapters.perc201TableAdapter
    Friend WithEvents percprintBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PercprintDs As WindowsApplication1.percprintDs
    Friend WithEvents percprintTableAdapter As WindowsApplication1.percprintDsTableAdapters.percprintTableAdapter
    Friend WithEvents setpathBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents setupDs As WindowsApplication1.setupDs
    Friend WithEvents setpathTableAdapter As WindowsApplication1.setupDsTableAdapters.setpathTableAdapter
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Tmp205BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Temp205Ds As WindowsApplication1.Temp205Ds
    Friend WithEvents challanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChalDs As WindowsApplication1.ChalDs
    Friend WithEvents Tmp205TableAdapter As WindowsApplication1.Temp205DsTableAdapters.Tmp205TableAdapter
    Friend WithEvents challanTableAdapter As WindowsApplication1.ChalDsTableAdapters.challanTableAdapter

End Class
