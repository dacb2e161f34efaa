<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NForm111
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
        Me.Assesses_masterBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Assesses_masterDataSet = New WindowsApplication1.Assesses_masterDataSet
        Me.printBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.printDs = New WindowsApplication1.printDs
        Me.Tmp201BBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Tmp201BDs = New WindowsApplication1.Tmp201BDs
        Me.Assesses_masterTableAdapter = New WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
        Me.printTableAdapter = New WindowsApplication1.printDsTableAdapters.printTableAdapter
        Me.Tmp201BTableAdapter = New WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter
        Me.ReportViewer1 = New Microsoft.Reporting.WinForms.ReportViewer
        Me.PnlFrm111 = New System.Windows.Forms.Panel
        Me.Label3 = New System.Windows.Forms.Label
        Me.BtnPrnt = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtTDate = New System.Windows.Forms.MaskedTextBox
        Me.TxtFDate = New System.Windows.Forms.MaskedTextBox
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlFrm111.SuspendLayout()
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
        Me.ReportViewer1.LocalReport.ReportEmbeddedResource = "WindowsApplication1.NewRep211.rdlc"
        Me.ReportViewer1.Location = New System.Drawing.Point(0, 0)
        Me.ReportViewer1.Name = "ReportViewer1"
        Me.ReportViewer1.Size = New System.Drawing.Size(325, 182)
        Me.ReportViewer1.TabIndex = 4
        Me.ReportViewer1.Visible = False
        '
        'PnlFrm111
        '
        Me.PnlFrm111.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlFrm111.Controls.Add(Me.Label3)
        Me.PnlFrm111.Controls.Add(Me.BtnPrnt)
        Me.PnlFrm111.Controls.Add(Me.Label2)
        Me.PnlFrm111.Controls.Add(Me.Label1)
        Me.PnlFrm111.Controls.Add(Me.TxtTDate)
        Me.PnlFrm111.Controls.Add(Me.TxtFDate)
        Me.PnlFrm111.Location = New System.Drawing.Point(12, 36)
        Me.PnlFrm111.Name = "PnlFrm111"
        Me.PnlFrm111.Size = New System.Drawing.Size(301, 128)
        Me.PnlFrm111.TabIndex = 5
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(3, 18)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(290, 24)
        Me.Label3.TabIndex = 5
        Me.Label3.Text = "List of Purchase Invoice"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPrnt
        '
        Me.BtnPrnt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrnt.Location = New System.Drawing.Point(214, 56)
        Me.BtnPrnt.Name = "BtnPrnt"
        Me.BtnPrnt.Size = New System.Drawing.Size(58, 48)
        Me.BtnPrnt.TabIndex = 4
        Me.BtnPrnt.Text = "F5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Print"
        Me.BtnPrnt.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(61, 86)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(22, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "To"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(61, 60)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(38, 16)
        Me.Label1.TabIndex = 2
        Me.Label1.Text = "From"
        '
        'TxtTDate
        '
        Me.TxtTDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTDate.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.TxtTDate.Location = New System.Drawing.Point(106, 82)
        Me.TxtTDate.Mask = "00/00/0000"
        Me.TxtTDate.Name = "TxtTDate"
        Me.TxtTDate.Size = New System.Drawing.Size(87, 22)
        Me.TxtTDate.TabIndex = 1
        Me.TxtTDate.ValidatingType = GetType(Date)
        '
        'TxtFDate
        '
        Me.TxtFDate.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFDate.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.TxtFDate.Location = New System.Drawing.Point(106, 56)
        Me.TxtFDate.Mask = "00/00/0000"
        Me.TxtFDate.Name = "TxtFDate"
        Me.TxtFDate.Size = New System.Drawing.Size(87, 22)
        Me.TxtFDate.TabIndex = 0
        Me.TxtFDate.ValidatingType = GetType(Date)
        '
        'NForm111
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(325, 182)
        Me.Controls.Add(Me.PnlFrm111)
        Me.Controls.Add(Me.ReportViewer1)
        Me.Name = "NForm111"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NForm111"
        CType(Me.Assesses_masterBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Assesses_masterDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.printDs, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Tmp201BDs, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlFrm111.ResumeLayout(False)
        Me.PnlFrm111.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Assesses_masterBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Assesses_masterDataSet As WindowsApplication1.Assesses_masterDataSet
    Friend WithEvents printBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents printDs As WindowsApplication1.printDs
    Friend WithEvents Tmp201BBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents Tmp201BDs As WindowsApplication1.Tmp201BDs
    Friend WithEvents Assesses_masterTableAdapter As WindowsApplication1.Assesses_masterDataSetTableAdapters.Assesses_masterTableAdapter
    Friend WithEvents printTableAdapter As WindowsApplication1.printDsTableAdapters.printTableAdapter
    Friend WithEvents Tmp201BTableAdapter As WindowsApplication1.Tmp201BDsTableAdapters.Tmp201BTableAdapter
    Friend WithEvents ReportViewer1 As Microsoft.Reporting.WinForms.ReportViewer
    Friend WithEvents PnlFrm111 As System.Windows.Forms.Panel
    Friend WithEvents BtnPrnt As System.Windows.Forms.Button
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TxtTDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents TxtFDate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
