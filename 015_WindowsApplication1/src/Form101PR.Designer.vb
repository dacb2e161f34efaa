<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form101PR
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
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.OwnerBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.OwnerDs = New WindowsApplication1.OwnerDs
        Me.tinnoBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TinNoDs = New WindowsApplication1.TinNoDs
        Me.PartnersBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PartnerDs = New WindowsApplication1.PartnerDs
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.OwnerTableAdapter = New WindowsApplication1.OwnerDsTableAdapters.OwnerTableAdapter
        Me.tinnoTableAdapter = New WindowsApplication1.TinNoDsTableAdapters.tinnoTableAdapter
        Me.PartnersTableAdapter = New WindowsApplication1.PartnerDsTableAdapters.PartnersTableAdapter
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.OwnerDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.tinnoBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TinNoDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartnersBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PartnerDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'PartnersBindingSource
        '
        Me.PartnersBindingSource.DataMember = "Partners"
        Me.PartnersBindingSource.DataSource = Me.PartnerDs
        '
        'PartnerDs
        '
        Me.PartnerDs.DataSetName = "PartnerDs"
        Me.PartnerDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource1.Value = Me.Assesses_masterBindingSource
        ReportDataSource2.Name = "OwnerDs_Owner"
        ReportDataSource2.Value = Me.OwnerBindingSource
        ReportDataSource3.Name = "TinNoDs_tinno"
        ReportDataSource3.Value = Me.tinnoBindingSource
        ReportDataSource4.Name = "PartnerDs_Partners"
        ReportDataSource4.Value = Me.PartnersBindingSource
        ReportDataSource5.Name = "printDs_print"
        ReportDataSource5.Value = Me.printBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.Report101C.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer1.TabIndex = 0
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
        '
        'OwnerTableAdapter
        '
        Me.OwnerTableAdapter.ClearBeforeFill = True
        '
        'tinnoTableAdapter
        '
        Me.tinnoTableAdapter.ClearBeforeFill = True
        '
        'PartnersTableAdapter
        '
        Me.PartnersTableAdapter.ClearBeforeFill = True
        '
        'printTableAdapter
        '
        Me.printTableAdapter.ClearBeforeFill = True
        '
        'Form101PR
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "Form101PR"
        Me.Text = "Form101PR"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.OwnerDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.tinnoBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TinNoDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartnersBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PartnerDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents OwnerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents OwnerDs As WindowsApplication1.OwnerDs
    Friend WithEvents tinnoBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TinNoDs As WindowsApplication1.TinNoDs
    Friend WithEvents PartnersBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PartnerDs As WindowsApplication1.PartnerDs
    Friend WithEvents printBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printDs As WindowsApplication1.printDs
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents OwnerTableAdapter As WindowsApplication1.OwnerDsTableAdapters.OwnerTableAdapter
    Friend WithEvents tinnoTableAdapter As WindowsApplication1.TinNoDsTableAdapters.tinnoTableAdapter
    Friend WithEvents PartnersTableAdapter As WindowsApplication1.PartnerDsTableAdapters.PartnersTableAdapter
    Friend WithEvents printTableAdapter As WindowsApplication1.printDsTableAdapters.printTableAdapter
End Class
