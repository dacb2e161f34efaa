<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NForm201A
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
        Dim ReportDataSource7 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource8 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource9 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource10 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource16 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource2 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource3 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource4 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource5 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource6 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource11 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource12 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource13 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource14 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Dim ReportDataSource15 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource
        Me.salesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SalesDs = New WindowsApplication1.SalesDs
        Me.sales_commBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.SaleCommDs = New WindowsApplication1.SaleCommDs
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.Tmp201ABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201ADs = New WindowsApplication1.Tmp201ADs
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs
        Me.Tmp201BBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201BDs = New WindowsApplication1.Tmp201BDs
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.salesTableAdapter = New WindowsApplication1.SalesDsTableAdapters.salesTableAdapter
        Me.sales_commTableAdapter = New WindowsApplication1.SaleCommDsTableAdapters.sales_commTableAdapter
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.Tmp201ATableAdapter = New WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter
        Me.Tmp201BTableAdapter = New WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer
        CType(Me.salesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SalesDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.sales_commBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.SaleCommDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'salesBindingSource
        '
        Me.salesBindingSource.DataMember = "sales"
        Me.salesBindingSource.DataSource = Me.SalesDs
        '
        'SalesDs
        '
        Me.SalesDs.DataSetName = "SalesDs"
        Me.SalesDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'sales_commBindingSource
        '
        Me.sales_commBindingSource.DataMember = "sales_comm"
        Me.sales_commBindingSource.DataSource = Me.SaleCommDs
        '
        'SaleCommDs
        '
        Me.SaleCommDs.DataSetName = "SaleCommDs"
        Me.SaleCommDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "SalesDs_sales"
        ReportDataSource1.Value = Me.salesBindingSource
        ReportDataSource7.Name = "SaleCommDs_sales_comm"
        ReportDataSource7.Value = Me.sales_commBindingSource
        ReportDataSource8.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource8.Value = Me.Assesses_masterBindingSource
        ReportDataSource9.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource9.Value = Me.Tmp201ABindingSource
        ReportDataSource10.Name = "printDs_print"
        ReportDataSource10.Value = Me.printBindingSource
        ReportDataSource16.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource16.Value = Me.Tmp201BBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewReport201A.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer1.TabIndex = 1
        '
        'salesTableAdapter
        '
        Me.salesTableAdapter.ClearBeforeFill = True
        '
        'sales_commTableAdapter
        '
        Me.sales_commTableAdapter.ClearBeforeFill = True
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
        '
        'Tmp201ATableAdapter
        '
        Me.Tmp201ATableAdapter.ClearBeforeFill = True
        '
        'printTableAdapter
        '
        Me.printTableAdapter.ClearBeforeFill = True
        '
        'Tmp201BTableAdapter
        '
        Me.Tmp201BTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource2.Name = "SalesDs_sales"
        ReportDataSource2.Value = Me.salesBindingSource
        ReportDataSource3.Name = "SaleCommDs_sales_comm"
        ReportDataSource3.Value = Me.sales_commBindingSource
        ReportDataSource4.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource4.Value = Me.Assesses_masterBindingSource
        ReportDataSource5.Name = "printDs_print"
        ReportDataSource5.Value = Me.printBindingSource
        ReportDataSource6.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource6.Value = Me.Tmp201ABindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewRepA4201A.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer2.TabIndex = 2
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource11.Name = "SalesDs_sales"
        ReportDataSource11.Value = Me.salesBindingSource
        ReportDataSource12.Name = "SaleCommDs_sales_comm"
        ReportDataSource12.Value = Me.sales_commBindingSource
        ReportDataSource13.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource13.Value = Me.Assesses_masterBindingSource
        ReportDataSource14.Name = "printDs_print"
        ReportDataSource14.Value = Me.printBindingSource
        ReportDataSource15.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource15.Value = Me.Tmp201ABindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewRepA4202B.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer3.TabIndex = 3
        '
        'NForm201A
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "NForm201A"
        Me.Text = "NForm201A"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.salesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SalesDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.sales_commBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.SaleCommDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents salesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SalesDs As WindowsApplication1.SalesDs
    Friend WithEvents sales_commBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SaleCommDs As WindowsApplication1.SaleCommDs
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents Tmp201ABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201ADs As WindowsApplication1.Tmp201ADs
    Friend WithEvents printBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printDs As WindowsApplication1.printDs
    Friend WithEvents Tmp201BBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201BDs As WindowsApplication1.Tmp201BDs
    Friend WithEvents salesTableAdapter As WindowsApplication1.SalesDsTableAdapters.salesTableAdapter
    Friend WithEvents sales_commTableAdapter As WindowsApplication1.SaleCommDsTableAdapters.sales_commTableAdapter
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents Tmp201ATableAdapter As WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter
    Friend WithEvents printTableAdapter As WindowsApplication1.printDsTableAdapters.printTableAdapter
    Friend WithEvents Tmp201BTableAdapter As WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
End Class
