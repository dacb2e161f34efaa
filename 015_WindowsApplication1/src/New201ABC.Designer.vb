<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class New201ABC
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
        Dim ReportDataSource24 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource25 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource26 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Dim ReportDataSource27 As Microsoft.Reporting.WinForms.ReportDataSource = New Microsoft.Reporting.WinForms.ReportDataSource()
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet()
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs()
        Me.Tmp201ABindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201ADs = New WindowsApplication1.Tmp201ADs()
        Me.Tmp201BBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201BDs = New WindowsApplication1.Tmp201BDs()
        Me.general1BindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Ret201Ds = New WindowsApplication1.Ret201Ds()
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter()
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter()
        Me.Tmp201ATableAdapter = New WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter()
        Me.Tmp201BTableAdapter = New WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter()
        Me.ReportViewer2 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer3 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.general1TableAdapter = New WindowsApplication1.Ret201DsTableAdapters.general1TableAdapter()
        Me.ReportViewer4 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer5 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer6 = New Microsoft.Reporting.WinForms.ReportViewer()
        Me.ReportViewer7 = New Microsoft.Reporting.WinForms.ReportViewer()
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.general1BindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Ret201Ds, System.ComponentModel.ISupportInitialize).BeginInit()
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
        'ReportViewer1
        '
        Me.ReportViewer1.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource1.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource1.Value = Me.Assesses_masterBindingSource
        ReportDataSource2.Name = "printDs_print"
        ReportDataSource2.Value = Me.printBindingSource
        ReportDataSource3.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource3.Value = Me.Tmp201ABindingSource
        ReportDataSource4.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource4.Value = Me.Tmp201BBindingSource
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource1)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource2)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource3)
        Me.ReportViewer1.LocalReport.DataSources.Add(ReportDataSource4)
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewPg201AB.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer1.TabIndex = 0
        Me.ReportViewer1.Visible = False
        '
        'Assesses_masterTableAdapter
        '
        Me.Assesses_masterTableAdapter.ClearBeforeFill = True
        '
        'printTableAdapter
        '
        Me.printTableAdapter.ClearBeforeFill = True
        '
        'Tmp201ATableAdapter
        '
        Me.Tmp201ATableAdapter.ClearBeforeFill = True
        '
        'Tmp201BTableAdapter
        '
        Me.Tmp201BTableAdapter.ClearBeforeFill = True
        '
        'ReportViewer2
        '
        Me.ReportViewer2.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource5.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource5.Value = Me.Assesses_masterBindingSource
        ReportDataSource6.Name = "printDs_print"
        ReportDataSource6.Value = Me.printBindingSource
        ReportDataSource7.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource7.Value = Me.Tmp201ABindingSource
        ReportDataSource8.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource8.Value = Me.Tmp201BBindingSource
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource5)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource6)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource7)
        Me.ReportViewer2.LocalReport.DataSources.Add(ReportDataSource8)
        Me.ReportViewer2.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewPg201ABC.rdlc"
        Me.ReportViewer2.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer2.Name = "ReportViewer2"
        Me.ReportViewer2.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer2.TabIndex = 1
        Me.ReportViewer2.Visible = False
        '
        'ReportViewer3
        '
        Me.ReportViewer3.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource9.Name = "Ret201Ds_general1"
        ReportDataSource9.Value = Me.general1BindingSource
        ReportDataSource10.Name = "printDs_print"
        ReportDataSource10.Value = Me.printBindingSource
        ReportDataSource11.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource11.Value = Me.Assesses_masterBindingSource
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource9)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource10)
        Me.ReportViewer3.LocalReport.DataSources.Add(ReportDataSource11)
        Me.ReportViewer3.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewDecl201.rdlc"
        Me.ReportViewer3.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer3.Name = "ReportViewer3"
        Me.ReportViewer3.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer3.TabIndex = 2
        Me.ReportViewer3.Visible = False
        '
        'general1TableAdapter
        '
        Me.general1TableAdapter.ClearBeforeFill = True
        '
        'ReportViewer4
        '
        Me.ReportViewer4.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource12.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource12.Value = Me.Assesses_masterBindingSource
        ReportDataSource13.Name = "printDs_print"
        ReportDataSource13.Value = Me.printBindingSource
        ReportDataSource14.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource14.Value = Me.Tmp201ABindingSource
        ReportDataSource15.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource15.Value = Me.Tmp201BBindingSource
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource12)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource13)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource14)
        Me.ReportViewer4.LocalReport.DataSources.Add(ReportDataSource15)
        Me.ReportViewer4.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewPg202AB.rdlc"
        Me.ReportViewer4.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer4.Name = "ReportViewer4"
        Me.ReportViewer4.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer4.TabIndex = 3
        Me.ReportViewer4.Visible = False
        '
        'ReportViewer5
        '
        Me.ReportViewer5.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource16.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource16.Value = Me.Assesses_masterBindingSource
        ReportDataSource17.Name = "printDs_print"
        ReportDataSource17.Value = Me.printBindingSource
        ReportDataSource18.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource18.Value = Me.Tmp201ABindingSource
        ReportDataSource19.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource19.Value = Me.Tmp201BBindingSource
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource16)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource17)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource18)
        Me.ReportViewer5.LocalReport.DataSources.Add(ReportDataSource19)
        Me.ReportViewer5.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewPgCSTAnx.rdlc"
        Me.ReportViewer5.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer5.Name = "ReportViewer5"
        Me.ReportViewer5.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer5.TabIndex = 4
        Me.ReportViewer5.Visible = False
        '
        'ReportViewer6
        '
        Me.ReportViewer6.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource20.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource20.Value = Me.Assesses_masterBindingSource
        ReportDataSource21.Name = "printDs_print"
        ReportDataSource21.Value = Me.printBindingSource
        ReportDataSource22.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource22.Value = Me.Tmp201ABindingSource
        ReportDataSource23.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource23.Value = Me.Tmp201BBindingSource
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource20)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource21)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource22)
        Me.ReportViewer6.LocalReport.DataSources.Add(ReportDataSource23)
        Me.ReportViewer6.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewRepA4201ABC.rdlc"
        Me.ReportViewer6.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer6.Name = "ReportViewer6"
        Me.ReportViewer6.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer6.TabIndex = 5
        Me.ReportViewer6.Visible = False
        '
        'ReportViewer7
        '
        Me.ReportViewer7.Dock = System.Windows.Forms.DockStyle.Fill
        ReportDataSource24.Name = "Assesses_masterDataSet_Assesses_master"
        ReportDataSource24.Value = Me.Assesses_masterBindingSource
        ReportDataSource25.Name = "printDs_print"
        ReportDataSource25.Value = Me.printBindingSource
        ReportDataSource26.Name = "Tmp201ADs_Tmp201A"
        ReportDataSource26.Value = Me.Tmp201ABindingSource
        ReportDataSource27.Name = "Tmp201BDs_Tmp201B"
        ReportDataSource27.Value = Me.Tmp201BBindingSource
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource24)
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource25)
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource26)
        Me.ReportViewer7.LocalReport.DataSources.Add(ReportDataSource27)
        Me.ReportViewer7.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewRepA4CSTAPX.rdlc"
        Me.ReportViewer7.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer7.Name = "ReportViewer7"
        Me.ReportViewer7.Size = New System.Drawing.Size(292, 266)
        Me.ReportViewer7.TabIndex = 6
        Me.ReportViewer7.Visible = False
        '
        'New201ABC
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(292, 266)
        Me.Controls.Add(Me.ReportViewer7)
        Me.Controls.Add(Me.ReportViewer6)
        Me.Controls.Add(Me.ReportViewer5)
        Me.Controls.Add(Me.ReportViewer4)
        Me.Controls.Add(Me.ReportViewer3)
        Me.Controls.Add(Me.ReportViewer2)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "New201ABC"
        Me.Text = "New201ABC"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ABindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201ADs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.general1BindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Ret201Ds, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents printBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printDs As WindowsApplication1.printDs
    Friend WithEvents Tmp201ABindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201ADs As WindowsApplication1.Tmp201ADs
    Friend WithEvents Tmp201BBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201BDs As WindowsApplication1.Tmp201BDs
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents printTableAdapter As WindowsApplication1.printDsTableAdapters.printTableAdapter
    Friend WithEvents Tmp201ATableAdapter As WindowsApplication1.Tmp201ADsTableAdapters.Tmp201ATableAdapter
    Friend WithEvents Tmp201BTableAdapter As WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter
    Friend WithEvents ReportViewer2 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents Ret201Ds As WindowsApplication1.Ret201Ds
    Friend WithEvents ReportViewer3 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents general1BindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents general1TableAdapter As WindowsApplication1.Ret201DsTableAdapters.general1TableAdapter
    Friend WithEvents ReportViewer4 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer5 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer6 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents ReportViewer7 As Microsoft.Reporting.WinForms.ReportViewer
End Class
