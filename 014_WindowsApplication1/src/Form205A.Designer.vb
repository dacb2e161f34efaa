<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form205A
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
        Me.ProdMastDs = New WindowsApplication1.ProdMastDs
        Me.production_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.production_masterTableAdapter = New WindowsApplication1.ProdMastDsTableAdapters.production_masterTableAdapter
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.ProdCapDS = New WindowsApplication1.ProdCapDS
        Me.production_capacityBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.production_capacityTableAdapter = New WindowsApplication1.ProdCapDSTableAdapters.production_capacityTableAdapter
        CType(Me.ProdMastDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.production_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ProdCapDS, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.production_capacityBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "ProdMastDs_production_master"
        ReportDataSource1.Value = Me.production_masterBindingSource
        ReportDataSource2.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource2.Value = Me.Assesses_masterBindingSource
        ReportDataSource3.Name = "ProdCapDS_production_capacity"
        ReportDataSource3.Value = Me.production_capacityBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Report205A.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer1.TabIndex = 0
        '
        'ProdMastDs
        '
        Me.ProdMastDs.DataSetName = "ProdMastDs"
        Me.ProdMastDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'production_masterBindingSource
        '
        Me.production_masterBindingSource.DataMember = "production_master"
        Me.production_masterBindingSource.DataSource = Me.ProdMastDs
        '
        'production_masterTableAdapter
        '
        Me.production_masterTableAdapter.ClearBeforeFill = True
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
        'ProdCapDS
        '
        Me.ProdCapDS.DataSetName = "ProdCapDS"
        Me.ProdCapDS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'production_capacityBindingSource
        '
        Me.production_capacityBindingSource.DataMember = "production_capacity"
        Me.production_capacityBindingSource.DataSource = Me.ProdCapDS
        '
        'production_capacityTableAdapter
        '
        Me.production_capacityTableAdapter.ClearBeforeFill = True
        '
        'Form205A
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form205A"
        Me.Text = "Form205A"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.ProdMastDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.production_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ProdCapDS, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.production_capacityBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents production_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdMastDs As WindowsApplication1.ProdMastDs
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents production_masterTableAdapter As WindowsApplication1.ProdMastDsTableAdapters.production_masterTableAdapter
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents production_capacityBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents ProdCapDS As WindowsApplication1.ProdCapDS
    Friend WithEvents production_capacityTableAdapter As WindowsApplication1.ProdCapDSTableAdapters.production_capacityTableAdapter
End Class
