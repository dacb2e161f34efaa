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
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.F202_1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.F202Ds = New WindowsApplication1.F202Ds
        Me.F202_1TableAdapter = New WindowsApplication1.F202DsTableAdapters.F202_1TableAdapter
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.printDs = New WindowsApplication1.printDs
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter
        CType(Me.F202_1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.F202Ds, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.EnableHyperlinks = True
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Report202.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(552, 314)
        Me.ReportViewer1.TabIndex = 0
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
        'F202_1TableAdapter
        '
        Me.F202_1TableAdapter.ClearBeforeFill = True
        '
        'Assesses_masterDataSet
        '
        Me.Assesses_masterDataSet.DataSetName = "Assesses_masterDataSet"
        Me.Assesses_masterDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Assesses_masterBindingSource
        '
        Me.Assesses_masterBindingSource.DataMember = "Assesses_master"
        Me.Assesses_masterBindingSource.DataSource = Me.Assesses_masterDataSet
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
        '
        'printDs
        '
        Me.printDs.DataSetName = "printDs"
        Me.printDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'printBindingSource
        '
        Me.printBindingSource.DataMember = "print"
        Me.printBindingSource.DataSource = Me.printDs
        '
        'printTableAdapter
        '
        Me.printTableAdapter.ClearBeforeFill = True
        '
        'Form202
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(552, 314)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form202"
        Me.Text = "Form202"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.F202_1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.F202Ds, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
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
End Class
