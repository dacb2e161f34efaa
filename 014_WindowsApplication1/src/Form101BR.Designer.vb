<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form101BR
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
        Me.BranchesBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BranchDs = New WindowsApplication1.BranchDs
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.BranchesTableAdapter = New WindowsApplication1.BranchDsTableAdapters.BranchesTableAdapter
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer
        CType(Me.BranchesBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BranchDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "BranchDs_Branches"
        ReportDataSource1.Value = Me.BranchesBindingSource
        ReportDataSource2.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource2.Value = Me.Assesses_masterBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Report101a.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(366, 276)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.ZoomPercent = 50
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
        '
        'BranchesTableAdapter
        '
        Me.BranchesTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource3.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource3.Value = Me.Assesses_masterBindingSource
        ReportDataSource4.Name = "BranchDs_Branches"
        ReportDataSource4.Value = Me.BranchesBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Report101B.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(366, 276)
        Me.ReportViewer2.TabIndex = 1
        '
        'Form101BR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(366, 276)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form101BR"
        Me.Text = "Form101A"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.BranchesBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BranchDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents BranchesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BranchDs As WindowsApplication1.BranchDs
    Friend WithEvents BranchesTableAdapter As WindowsApplication1.BranchDsTableAdapters.BranchesTableAdapter
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
End Class
