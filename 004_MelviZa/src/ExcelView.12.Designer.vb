<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ExcelView
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button7 As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel5 = New System.Windows.Forms.Panel
        Me.Button8 = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.CirSetupDs = New MelviZa.CirSetupDs
        Me.CirSetupBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.CirSetupTableAdapter = New MelviZa.CirSetupDsTableAdapters.CirSetupTableAdapter
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label7 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label5 = New System.Windows.Forms.Label
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Button7 = New System.Windows.Forms.Button
        '
        'CirSetupDs
        '
        Me.CirSetupDs.DataSetName = "CirSetupDs"
        Me.CirSetupDs.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'CirSetupBindingSource
        '
        Me.CirSetupBindingSource.DataMember = "CirSetup"
        Me.CirSetupBindingSource.DataSource = Me.CirSetupDs
        '
        'CirSetupTableAdapter
        '
        Me.CirSetupTableAdapter.ClearBeforeFill = True
        Me.SuspendLayout()
        '
        'Panel5
        '
        Me.Panel5.Location = New System.Drawing.Point(8, 8)
        Me.Panel5.Size = New System.Drawing.Size(200, 40)
        Me.Panel5.Name = "Panel5"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(216, 8)
        Me.Button8.Size = New System.Drawing.Size(110, 28)
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "Button8"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(334, 8)
        Me.Label6.Size = New System.Drawing.Size(180, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(522, 8)
        Me.Label1.Size = New System.Drawing.Size(180, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = False
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 54)
        Me.Button1.Size = New System.Drawing.Size(110, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        '
        'CirSetupDs
        '
        '
        'CirSetupBindingSource
        '
        '
        'CirSetupTableAdapter
        '
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(126, 54)
        Me.Label2.Size = New System.Drawing.Size(180, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(314, 54)
        Me.Label3.Size = New System.Drawing.Size(180, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(502, 54)
        Me.Label4.Size = New System.Drawing.Size(180, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = False
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(8, 88)
        Me.Panel1.Size = New System.Drawing.Size(200, 40)
        Me.Panel1.Name = "Panel1"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(216, 88)
        Me.Label7.Size = New System.Drawing.Size(180, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(404, 88)
        Me.Button2.Size = New System.Drawing.Size(110, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(522, 88)
        Me.Label5.Size = New System.Drawing.Size(180, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = False
        '
        'ComboBox1
        '
        Me.ComboBox1.Items.AddRange(New Object() {"April", "May", "June", "July", "August", "September", "October", "November", "December", "January", "February", "March"})
        Me.ComboBox1.Location = New System.Drawing.Point(8, 134)
        Me.ComboBox1.Size = New System.Drawing.Size(180, 22)
        Me.ComboBox1.Name = "ComboBox1"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(196, 134)
        Me.Label8.Size = New System.Drawing.Size(180, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = False
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(384, 134)
        Me.Button7.Size = New System.Drawing.Size(110, 28)
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "Button7"
        Me.Controls.Add(Me.Panel5)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.ComboBox1)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Button7)
        '
        'ExcelView
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(726, 186)
        Me.Name = "ExcelView"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "e-RETURN"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
