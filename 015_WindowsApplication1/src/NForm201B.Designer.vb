<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NForm201B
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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs
        Me.Tmp201BBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201BDs = New WindowsApplication1.Tmp201BDs
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter
        Me.Tmp201BTableAdapter = New WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource1.Value = Me.Assesses_masterBindingSource
        ReportDataSource2.Name = "printDs_print"
        ReportDataSource2.Value = Me.printBindingSource
        ReportDataSource3.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource3.Value = Me.Tmp201BBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewReport201B.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer1.TabIndex = 2
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource4.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource4.Value = Me.Assesses_masterBindingSource
        ReportDataSource5.Name = "printDs_print"
        ReportDataSource5.Value = Me.printBindingSource
        ReportDataSource6.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource6.Value = Me.Tmp201BBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewRepA4201B.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer2.TabIndex = 3
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource7.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource7.Value = Me.Assesses_masterBindingSource
        ReportDataSource8.Name = "printDs_print"
        ReportDataSource8.Value = Me.printBindingSource
        ReportDataSource9.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource9.Value = Me.Tmp201BBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewRepA4202A.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer3.TabIndex = 4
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
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
        '
        'printTableAdapter
        '
        Me.printTableAdapter.ClearBeforeFill = True
        '
        'Tmp201BTableAdapter
        '
        Me.Tmp201BTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource10.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource10.Value = Me.Assesses_masterBindingSource
        ReportDataSource11.Name = "printDs_print"
        ReportDataSource11.Value = Me.printBindingSource
        ReportDataSource12.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource12.Value = Me.Tmp201BBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewRepA4202C.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer4.TabIndex = 5
        '
        'NForm201B
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.ReportViewer4)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "NForm201B"
        Me.Text = "NForm201B"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents printBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printDs As WindowsApplication1.printDs
    Friend WithEvents Tmp201BBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201BDs As WindowsApplication1.Tmp201BDs
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents printTableAdapter As WindowsApplication1.printDsTableAdapters.printTableAdapter
    Friend WithEvents Tmp201BTableAdapter As WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
End Class
