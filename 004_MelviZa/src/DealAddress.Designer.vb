<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class DealAddress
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
Me.Label1 = New System.Windows.Forms.Label
Me.Label2 = New System.Windows.Forms.Label
Me.TextBox1 = New System.Windows.Forms.TextBox
Me.TextBox2 = New System.Windows.Forms.TextBox
Me.Label3 = New System.Windows.Forms.Label
Me.TextBox3 = New System.Windows.Forms.TextBox
Me.Label4 = New System.Windows.Forms.Label
Me.Label5 = New System.Windows.Forms.Label
Me.TextBox5 = New System.Windows.Forms.TextBox
Me.Label6 = New System.Windows.Forms.Label
Me.TextBox6 = New System.Windows.Forms.TextBox
Me.Label7 = New System.Windows.Forms.Label
Me.ComboBox4 = New System.Windows.Forms.ComboBox
Me.Button1 = New System.Windows.Forms.Button
Me.SuspendLayout()
'
'Label1
'
Me.Label1.BackColor = System.Drawing.Color.RosyBrown
Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Label1.ForeColor = System.Drawing.Color.White
Me.Label1.Location = New System.Drawing.Point(0, 0)
Me.Label1.Name = "Label1"
Me.Label1.Size = New System.Drawing.Size(458, 23)
Me.Label1.TabIndex = 0
Me.Label1.Text = "DEALER DETAILS"
Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
'
'Label2
'
Me.Label2.AutoSize = True
Me.Label2.Location = New System.Drawing.Point(11, 38)
Me.Label2.Name = "Label2"
Me.Label2.Size = New System.Drawing.Size(84, 13)
Me.Label2.TabIndex = 1
Me.Label2.Text = "DEALER NAME"
'
'TextBox1
'
Me.TextBox1.BackColor = System.Drawing.Color.PapayaWhip
Me.TextBox1.ForeColor = System.Drawing.Color.DarkRed
Me.TextBox1.Location = New System.Drawing.Point(97, 34)
Me.TextBox1.Name = "TextBox1"
Me.TextBox1.ReadOnly = True
Me.TextBox1.Size = New System.Drawing.Size(352, 20)
Me.TextBox1.TabIndex = 2
Me.TextBox1.TabStop = False
'
'TextBox2
'
Me.TextBox2.BackColor = System.Drawing.Color.PapayaWhip
Me.TextBox2.ForeColor = System.Drawing.Color.DarkRed
Me.TextBox2.Location = New System.Drawing.Point(97, 62)
Me.TextBox2.Name = "TextBox2"
Me.TextBox2.ReadOnly = True
Me.TextBox2.Size = New System.Drawing.Size(127, 20)
Me.TextBox2.TabIndex = 4
Me.TextBox2.TabStop = False
'
'Label3
'
Me.Label3.AutoSize = True
Me.Label3.Location = New System.Drawing.Point(11, 66)
Me.Label3.Name = "Label3"
Me.Label3.Size = New System.Drawing.Size(47, 13)
Me.Label3.TabIndex = 3
Me.Label3.Text = "TIN NO."
'
'TextBox3
'
Me.TextBox3.BackColor = System.Drawing.Color.PapayaWhip
Me.TextBox3.ForeColor = System.Drawing.Color.DarkRed
Me.TextBox3.Location = New System.Drawing.Point(97, 90)
Me.TextBox3.Name = "TextBox3"
Me.TextBox3.ReadOnly = True
Me.TextBox3.Size = New System.Drawing.Size(131, 20)
Me.TextBox3.TabIndex = 6
Me.TextBox3.TabStop = False
'
'Label4
'
Me.Label4.AutoSize = True
Me.Label4.Location = New System.Drawing.Point(11, 94)
Me.Label4.Name = "Label4"
Me.Label4.Size = New System.Drawing.Size(50, 13)
Me.Label4.TabIndex = 5
Me.Label4.Text = "CST NO."
'
'Label5
'
Me.Label5.AutoSize = True
Me.Label5.Location = New System.Drawing.Point(11, 122)
Me.Label5.Name = "Label5"
Me.Label5.Size = New System.Drawing.Size(50, 13)
Me.Label5.TabIndex = 7
Me.Label5.Text = "STATUS"
'
'TextBox5
'
Me.TextBox5.BackColor = System.Drawing.Color.PapayaWhip
Me.TextBox5.ForeColor = System.Drawing.Color.DarkRed
Me.TextBox5.Location = New System.Drawing.Point(97, 149)
Me.TextBox5.Name = "TextBox5"
Me.TextBox5.ReadOnly = True
Me.TextBox5.Size = New System.Drawing.Size(131, 20)
Me.TextBox5.TabIndex = 10
Me.TextBox5.TabStop = False
'
'Label6
'
Me.Label6.AutoSize = True
Me.Label6.Location = New System.Drawing.Point(11, 152)
Me.Label6.Name = "Label6"
Me.Label6.Size = New System.Drawing.Size(84, 13)
Me.Label6.TabIndex = 9
Me.Label6.Text = "RETURN TYPE"
'
'TextBox6
'
Me.TextBox6.BackColor = System.Drawing.Color.PapayaWhip
Me.TextBox6.ForeColor = System.Drawing.Color.DarkRed
Me.TextBox6.Location = New System.Drawing.Point(97, 177)
Me.TextBox6.Multiline = True
Me.TextBox6.Name = "TextBox6"
Me.TextBox6.ReadOnly = True
Me.TextBox6.Size = New System.Drawing.Size(352, 87)
Me.TextBox6.TabIndex = 12
Me.TextBox6.TabStop = False
'
'Label7
'
Me.Label7.AutoSize = True
Me.Label7.Location = New System.Drawing.Point(11, 178)
Me.Label7.Name = "Label7"
Me.Label7.Size = New System.Drawing.Size(59, 13)
Me.Label7.TabIndex = 11
Me.Label7.Text = "ADDRESS"
'
'ComboBox4
'
Me.ComboBox4.BackColor = System.Drawing.Color.PapayaWhip
Me.ComboBox4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
Me.ComboBox4.Enabled = False
Me.ComboBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.ComboBox4.ForeColor = System.Drawing.Color.DarkRed
Me.ComboBox4.FormattingEnabled = True
Me.ComboBox4.Items.AddRange(New Object() {"Sole Proprietorship", "Partnership", "Private Ltd Co.", "Public Ltd Co.", "HUF", "Local Authority", "Corporation", "Co-op Society", "Association", "Others"})
Me.ComboBox4.Location = New System.Drawing.Point(97, 118)
Me.ComboBox4.Name = "ComboBox4"
Me.ComboBox4.Size = New System.Drawing.Size(128, 23)
Me.ComboBox4.TabIndex = 13
'
'Button1
'
Me.Button1.BackColor = System.Drawing.Color.Red
Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
Me.Button1.ForeColor = System.Drawing.Color.White
Me.Button1.Location = New System.Drawing.Point(435, 0)
Me.Button1.Margin = New System.Windows.Forms.Padding(3, 0, 3, 0)
Me.Button1.Name = "Button1"
Me.Button1.Size = New System.Drawing.Size(23, 21)
Me.Button1.TabIndex = 100
Me.Button1.Text = "X"
Me.Button1.UseVisualStyleBackColor = False
'
'DealAddress
'
Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
Me.BackColor = System.Drawing.Color.SeaShell
Me.ClientSize = New System.Drawing.Size(458, 276)
Me.ControlBox = False
Me.Controls.Add(Me.Button1)
Me.Controls.Add(Me.ComboBox4)
Me.Controls.Add(Me.TextBox6)
Me.Controls.Add(Me.Label7)
Me.Controls.Add(Me.TextBox5)
Me.Controls.Add(Me.Label6)
Me.Controls.Add(Me.Label5)
Me.Controls.Add(Me.TextBox3)
Me.Controls.Add(Me.Label4)
Me.Controls.Add(Me.TextBox2)
Me.Controls.Add(Me.Label3)
Me.Controls.Add(Me.TextBox1)
Me.Controls.Add(Me.Label2)
Me.Controls.Add(Me.Label1)
Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
Me.Name = "DealAddress"
Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
Me.ResumeLayout(False)
Me.PerformLayout()

End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
End Class
