<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class RepMerge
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
        Dim ReportDataSource47 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource52 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource59 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource60 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource64 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource65 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource66 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource67 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource68 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource69 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource70 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource71 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource72 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource73 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource74 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource75 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource76 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource77 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource78 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource79 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource80 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource81 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource82 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource83 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource84 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource85 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource86 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.AssessesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.AssessesDs = New WindowsApplication1.AssessesDs
        Me.BranchesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchDs = New WindowsApplication1.BranchDs
        Me.challanBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ChalDs = New WindowsApplication1.ChalDs
        Me.CurrYrBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CurrYrDS = New WindowsApplication1.CurrYrDS
        Me.OwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OwnerDs = New WindowsApplication1.OwnerDs
        Me.perc201BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Perc201Ds = New WindowsApplication1.Perc201Ds
        Me.percprintBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.percprintDs = New WindowsApplication1.percprintDs
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs
        Me.general1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ret201Ds = New WindowsApplication1.Ret201Ds
        Me.part1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part2BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part4BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part5BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.part6BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.anxBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.anx3BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ret3BBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ret3B = New WindowsApplication1.Ret3B
        Me.setpathBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.setupDs = New WindowsApplication1.setupDs
        Me.tinnoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TinNoDs = New WindowsApplication1.TinNoDs
        Me.Tmp201ABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201ADs = New WindowsApplication1.Tmp201ADs
        Me.Tmp201BBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201BDs = New WindowsApplication1.Tmp201BDs
        Me.Tmp205BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Temp205Ds = New WindowsApplication1.Temp205Ds
        Me.production_capacityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProdCapDS = New WindowsApplication1.ProdCapDS
        Me.production_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ProdMastDs = New WindowsApplication1.ProdMastDs
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.AssessesTableAdapter = New WindowsApplication1.AssessesDsTableAdapters.AssessesTableAdapter
        Me.BranchesTableAdapter = New WindowsApplication1.BranchDsTableAdapters.BranchesTableAdapter
        Me.challanTableAdapter = New WindowsApplication1.ChalDsTableAdapters.challanTableAdapter
        Me.CurrYrTableAdapter = New WindowsApplication1.CurrYrDSTableAdapters.CurrYrTableAdapter
        Me.OwnerTableAdapter = New WindowsApplication1.OwnerDsTableAdapters.OwnerTableAdapter
        Me.perc201TableAdapter = New WindowsApplication1.Perc201DsTableAdapters.perc201TableAdapter
        Me.percprintTableAdapter = New WindowsApplication1.percprintDsTableAdapters.percprintTableAdapter
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter
        Me.general1TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.general1TableAdapter
        Me.part1TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part1TableAdapter
        Me.part2TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part2TableAdapter
        Me.part3TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part3TableAdapter
        Me.part4TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part4TableAdapter
        Me.part5TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part5TableAdapter
        Me.part6TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.part6TableAdapter
        Me.anxTableAdapter = New WindowsApplication1.Ret201DsTableAdapters.anxTableAdapter
        Me.anx3TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.anx3TableAdapter
        Me.ret3BTableAdapter = New WindowsApplication1.Ret3BTableAdapters.ret3BTableAdapter
        Me.setpathTableAdapter = New WindowsApplication1.setupDsTableAdapters.setpathTableAdapter
        Me.tinnoTableAdapter = New WindowsApplication1.TinNoDsTableAdapters.tinnoTableAdapter
        Me.Tmp201ATableAdapter = New WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter
        Me.Tmp201BTableAdapter = New WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter
        Me.Tmp205TableAdapter = New WindowsApplication1.Temp205DsTableAdapters.Tmp205TableAdapter
        Me.production_masterTableAdapter = New WindowsApplication1.ProdMastDsTableAdapters.production_masterTableAdapter
        Me.production_capacityTableAdapter = New WindowsApplication1.ProdCapDSTableAdapters.production_capacityTableAdapter
        Me.F202Ds = New WindowsApplication1.F202Ds
        Me.F202_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.F202_1TableAdapter = New WindowsApplication1.F202DsTableAdapters.F202_1TableAdapter
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AssessesDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.challanBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChalDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrYrBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CurrYrDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.perc201BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Perc201Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.percprintBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.percprintDs, System.ComponentModel.ISupportInitialize).BeginInit()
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
        CType(Me.ret3BBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ret3B, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setpathBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.setupDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tinnoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TinNoDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp205BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp205Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.production_capacityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdCapDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.production_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdMastDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F202Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F202_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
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
        Me.percprintBindingSource.DataSource = Me.percprintDs
        '
        'percprintDs
        '
        Me.percprintDs.DataSetName = "percprintDs"
        Me.percprintDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'production_capacityBindingSource
        '
        Me.production_capacityBindingSource.DataMember = "production_capacity"
        Me.production_capacityBindingSource.DataSource = Me.ProdCapDS
        '
        'ProdCapDS
        '
        Me.ProdCapDS.DataSetName = "ProdCapDS"
        Me.ProdCapDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'production_masterBindingSource
        '
        Me.production_masterBindingSource.DataMember = "production_master"
        Me.production_masterBindingSource.DataSource = Me.ProdMastDs
        '
        'ProdMastDs
        '
        Me.ProdMastDs.DataSetName = "ProdMastDs"
        Me.ProdMastDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource47.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource47.Value = Me.Assesses_masterBindingSource
        ReportDataSource52.Name = "AssessesDs_Assesses"
        ReportDataSource52.Value = Me.AssessesBindingSource
        ReportDataSource59.Name = "BranchDs_Branches"
        ReportDataSource59.Value = Me.BranchesBindingSource
        ReportDataSource60.Name = "ChalDs_challan"
        ReportDataSource60.Value = Me.challanBindingSource
        ReportDataSource64.Name = "CurrYrDS_CurrYr"
        ReportDataSource64.Value = Me.CurrYrBindingSource
        ReportDataSource65.Name = "OwnerDs_Owner"
        ReportDataSource65.Value = Me.OwnerBindingSource
        ReportDataSource66.Name = "Perc201Ds_perc201"
        ReportDataSource66.Value = Me.perc201BindingSource
        ReportDataSource67.Name = "percprintDs_percprint"
        ReportDataSource67.Value = Me.percprintBindingSource
        ReportDataSource68.Name = "printDs_print"
        ReportDataSource68.Value = Me.printBindingSource
        ReportDataSource69.Name = "Ret201Ds_general1"
        ReportDataSource69.Value = Me.general1BindingSource
        ReportDataSource70.Name = "Ret201Ds_part1"
        ReportDataSource70.Value = Me.part1BindingSource
        ReportDataSource71.Name = "Ret201Ds_part2"
        ReportDataSource71.Value = Me.part2BindingSource
        ReportDataSource72.Name = "Ret201Ds_part3"
        ReportDataSource72.Value = Me.part3BindingSource
        ReportDataSource73.Name = "Ret201Ds_part4"
        ReportDataSource73.Value = Me.part4BindingSource
        ReportDataSource74.Name = "Ret201Ds_part5"
        ReportDataSource74.Value = Me.part5BindingSource
        ReportDataSource75.Name = "Ret201Ds_part6"
        ReportDataSource75.Value = Me.part6BindingSource
        ReportDataSource76.Name = "Ret201Ds_anx"
        ReportDataSource76.Value = Me.anxBindingSource
        ReportDataSource77.Name = "Ret201Ds_anx3"
        ReportDataSource77.Value = Me.anx3BindingSource
        ReportDataSource78.Name = "Ret3B_ret3B"
        ReportDataSource78.Value = Me.ret3BBindingSource
        ReportDataSource79.Name = "setupDs_setpath"
        ReportDataSource79.Value = Me.setpathBindingSource
        ReportDataSource80.Name = "TinNoDs_tinno"
        ReportDataSource80.Value = Me.tinnoBindingSource
        ReportDataSource81.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource81.Value = Me.Tmp201ABindingSource
        ReportDataSource82.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource82.Value = Me.Tmp201BBindingSource
        ReportDataSource83.Name = "Temp205Ds_Tmp205"
        ReportDataSource83.Value = Me.Tmp205BindingSource
        ReportDataSource84.Name = "ProdCapDS_production_capacity"
        ReportDataSource84.Value = Me.production_capacityBindingSource
        ReportDataSource85.Name = "ProdMastDs_production_master"
        ReportDataSource85.Value = Me.production_masterBindingSource
        ReportDataSource86.Name = "F202Ds_F202_1"
        ReportDataSource86.Value = Me.F202_1BindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource47)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource52)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource59)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource60)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource64)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource65)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource66)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource67)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource68)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource69)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource70)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource71)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource72)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource73)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource74)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource75)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource76)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource77)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource78)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource79)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource80)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource81)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource82)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource83)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource84)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource85)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource86)
        Me.ReportViewer1.LocalReport.EnableHyperlinks = True
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.RepMerge.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer1.TabIndex = 0
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
        '
        'AssessesTableAdapter
        '
        Me.AssessesTableAdapter.ClearBeforeFill = True
        '
        'BranchesTableAdapter
        '
        Me.BranchesTableAdapter.ClearBeforeFill = True
        '
        'challanTableAdapter
        '
        Me.challanTableAdapter.ClearBeforeFill = True
        '
        'CurrYrTableAdapter
        '
        Me.CurrYrTableAdapter.ClearBeforeFill = True
        '
        'OwnerTableAdapter
        '
        Me.OwnerTableAdapter.ClearBeforeFill = True
        '
        'perc201TableAdapter
        '
        Me.perc201TableAdapter.ClearBeforeFill = True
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
        'ret3BTableAdapter
        '
        Me.ret3BTableAdapter.ClearBeforeFill = True
        '
        'setpathTableAdapter
        '
        Me.setpathTableAdapter.ClearBeforeFill = True
        '
        'tinnoTableAdapter
        '
        Me.tinnoTableAdapter.ClearBeforeFill = True
        '
        'Tmp201ATableAdapter
        '
        Me.Tmp201ATableAdapter.ClearBeforeFill = True
        '
        'Tmp201BTableAdapter
        '
        Me.Tmp201BTableAdapter.ClearBeforeFill = True
        '
        'Tmp205TableAdapter
        '
        Me.Tmp205TableAdapter.ClearBeforeFill = True
        '
        'production_masterTableAdapter
        '
        Me.production_masterTableAdapter.ClearBeforeFill = True
        '
        'production_capacityTableAdapter
        '
        Me.production_capacityTableAdapter.ClearBeforeFill = True
        '
        'F202Ds
        '
        Me.F202Ds.DataSetName = "F202Ds"
        Me.F202Ds.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'F202_1BindingSource
        '
        Me.F202_1BindingSource.DataMember = "F202_1"
        Me.F202_1BindingSource.DataSource = Me.F202Ds
        '
        'F202_1TableAdapter
        '
        Me.F202_1TableAdapter.ClearBeforeFill = True
        '
        'RepMerge
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "RepMerge"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "RepMerge"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AssessesDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.challanBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChalDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrYrBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CurrYrDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.perc201BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Perc201Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.percprintBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.percprintDs, System.ComponentModel.ISupportInitialize).EndInit()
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
        CType(Me.ret3BBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ret3B, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setpathBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.setupDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tinnoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TinNoDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp205BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Temp205Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.production_capacityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdCapDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.production_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdMastDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F202Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F202_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents AssessesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AssessesDs As WindowsApplication1.AssessesDs
    Friend WithEvents BranchesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BranchDs As WindowsApplication1.BranchDs
    Friend WithEvents challanBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ChalDs As WindowsApplication1.ChalDs
    Friend WithEvents CurrYrBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CurrYrDS As WindowsApplication1.CurrYrDS
    Friend WithEvents OwnerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OwnerDs As WindowsApplication1.OwnerDs
    Friend WithEvents perc201BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Perc201Ds As WindowsApplication1.Perc201Ds
    Friend WithEvents percprintBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents percprintDs As WindowsApplication1.percprintDs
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
    Friend WithEvents ret3BBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Ret3B As WindowsApplication1.Ret3B
    Friend WithEvents setpathBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents setupDs As WindowsApplication1.setupDs
    Friend WithEvents tinnoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TinNoDs As WindowsApplication1.TinNoDs
    Friend WithEvents Tmp201ABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201ADs As WindowsApplication1.Tmp201ADs
    Friend WithEvents Tmp201BBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201BDs As WindowsApplication1.Tmp201BDs
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents AssessesTableAdapter As WindowsApplication1.AssessesDsTableAdapters.AssessesTableAdapter
    Friend WithEvents BranchesTableAdapter As WindowsApplication1.BranchDsTableAdapters.BranchesTableAdapter
    Friend WithEvents challanTableAdapter As WindowsApplication1.ChalDsTableAdapters.challanTableAdapter
    Friend WithEvents CurrYrTableAdapter As WindowsApplication1.CurrYrDSTableAdapters.CurrYrTableAdapter
    Friend WithEvents OwnerTableAdapter As WindowsApplication1.OwnerDsTableAdapters.OwnerTableAdapter
    Friend WithEvents perc201TableAdapter As WindowsApplication1.Perc201DsTableAdapters.perc201TableAdapter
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
    Friend WithEvents ret3BTableAdapter As WindowsApplication1.Ret3BTableAdapters.ret3BTableAdapter
    Friend WithEvents setpathTableAdapter As WindowsApplication1.setupDsTableAdapters.setpathTableAdapter
    Friend WithEvents tinnoTableAdapter As WindowsApplication1.TinNoDsTableAdapters.tinnoTableAdapter
    Friend WithEvents Tmp201ATableAdapter As WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter
    Friend WithEvents Tmp201BTableAdapter As WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter
    Friend WithEvents Tmp205BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Temp205Ds As WindowsApplication1.Temp205Ds
    Friend WithEvents Tmp205TableAdapter As WindowsApplication1.Temp205DsTableAdapters.Tmp205TableAdapter
    Friend WithEvents production_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdMastDs As WindowsApplication1.ProdMastDs
    Friend WithEvents production_capacityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdCapDS As WindowsApplication1.ProdCapDS
    Friend WithEvents production_masterTableAdapter As WindowsApplication1.ProdMastDsTableAdapters.production_masterTableAdapter
    Friend WithEvents production_capacityTableAdapter As WindowsApplication1.ProdCapDSTableAdapters.production_capacityTableAdapter
    Friend WithEvents F202_1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents F202Ds As WindowsApplication1.F202Ds
    Friend WithEvents F202_1TableAdapter As WindowsApplication1.F202DsTableAdapters.F202_1TableAdapter
End Class
