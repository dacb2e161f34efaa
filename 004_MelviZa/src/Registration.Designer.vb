<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Registration
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "LICENCE HOLDER"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(140, 15)
        Me.TextBox1.Size = New System.Drawing.Size(260, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 48)
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "DISK NUMBER"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(140, 45)
        Me.TextBox2.Size = New System.Drawing.Size(260, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(15, 78)
        Me.Label5.Size = New System.Drawing.Size(120, 20)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "PROFESSION"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(140, 75)
        Me.TextBox3.Size = New System.Drawing.Size(260, 20)
        Me.TextBox3.Name = "TextBox3"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(15, 104)
        Me.Label6.Size = New System.Drawing.Size(120, 20)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "CONTACT PERSON"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(140, 101)
        Me.TextBox4.Size = New System.Drawing.Size(260, 20)
        Me.TextBox4.Name = "TextBox4"
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(15, 130)
        Me.Label7.Size = New System.Drawing.Size(120, 20)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "DESIGNATION"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(140, 127)
        Me.TextBox5.Size = New System.Drawing.Size(260, 20)
        Me.TextBox5.Name = "TextBox5"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(15, 156)
        Me.Label8.Size = New System.Drawing.Size(120, 20)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "ADDRESS"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(140, 153)
        Me.TextBox6.Size = New System.Drawing.Size(260, 20)
        Me.TextBox6.Name = "TextBox6"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(15, 182)
        Me.Label9.Size = New System.Drawing.Size(120, 20)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = ""
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(140, 179)
        Me.TextBox7.Size = New System.Drawing.Size(260, 20)
        Me.TextBox7.Name = "TextBox7"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(15, 208)
        Me.Label10.Size = New System.Drawing.Size(120, 20)
        Me.Label10.Name = "Label10"
        Me.Label10.Text = "AREA"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(140, 205)
        Me.TextBox8.Size = New System.Drawing.Size(260, 20)
        Me.TextBox8.Name = "TextBox8"
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(15, 234)
        Me.Label11.Size = New System.Drawing.Size(120, 20)
        Me.Label11.Name = "Label11"
        Me.Label11.Text = "CITY"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(140, 231)
        Me.TextBox9.Size = New System.Drawing.Size(260, 20)
        Me.TextBox9.Name = "TextBox9"
        '
        'Label12
        '
        Me.Label12.Location = New System.Drawing.Point(15, 260)
        Me.Label12.Size = New System.Drawing.Size(120, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Text = "PIN CODE"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(140, 257)
        Me.TextBox10.Size = New System.Drawing.Size(260, 20)
        Me.TextBox10.Name = "TextBox10"
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(15, 286)
        Me.Label13.Size = New System.Drawing.Size(120, 20)
        Me.Label13.Name = "Label13"
        Me.Label13.Text = "STD CODE"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(140, 283)
        Me.TextBox11.Size = New System.Drawing.Size(260, 20)
        Me.TextBox11.Name = "TextBox11"
        '
        'Label14
        '
        Me.Label14.Location = New System.Drawing.Point(15, 312)
        Me.Label14.Size = New System.Drawing.Size(120, 20)
        Me.Label14.Name = "Label14"
        Me.Label14.Text = "PHONE 1"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(140, 309)
        Me.TextBox12.Size = New System.Drawing.Size(260, 20)
        Me.TextBox12.Name = "TextBox12"
        '
        'Label15
        '
        Me.Label15.Location = New System.Drawing.Point(15, 338)
        Me.Label15.Size = New System.Drawing.Size(120, 20)
        Me.Label15.Name = "Label15"
        Me.Label15.Text = "PHONE 2"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(140, 335)
        Me.TextBox13.Size = New System.Drawing.Size(260, 20)
        Me.TextBox13.Name = "TextBox13"
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(15, 364)
        Me.Label16.Size = New System.Drawing.Size(120, 20)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "MOBILE"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(140, 361)
        Me.TextBox14.Size = New System.Drawing.Size(260, 20)
        Me.TextBox14.Name = "TextBox14"
        '
        'Label17
        '
        Me.Label17.Location = New System.Drawing.Point(15, 390)
        Me.Label17.Size = New System.Drawing.Size(120, 20)
        Me.Label17.Name = "Label17"
        Me.Label17.Text = "E-MAIL"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(140, 387)
        Me.TextBox15.Size = New System.Drawing.Size(260, 20)
        Me.TextBox15.Name = "TextBox15"
        '
        'Label18
        '
        Me.Label18.Location = New System.Drawing.Point(15, 416)
        Me.Label18.Size = New System.Drawing.Size(120, 20)
        Me.Label18.Name = "Label18"
        Me.Label18.Text = "INSTALLED BY"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(140, 413)
        Me.TextBox16.Size = New System.Drawing.Size(260, 20)
        Me.TextBox16.Name = "TextBox16"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 443)
        Me.Label3.Size = New System.Drawing.Size(390, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = ""
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(15, 465)
        Me.Label4.Size = New System.Drawing.Size(390, 20)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = ""
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(215, 500)
        Me.Button1.Size = New System.Drawing.Size(85, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "&SAVE"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(310, 500)
        Me.Button2.Size = New System.Drawing.Size(85, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "&CLOSE"
        '
        'Registration
        '
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(420, 545)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TextBox1, Me.Label2, Me.TextBox2, Me.Label5, Me.TextBox3, Me.Label6, Me.TextBox4, Me.Label7, Me.TextBox5, Me.Label8, Me.TextBox6, Me.Label9, Me.TextBox7, Me.Label10, Me.TextBox8, Me.Label11, Me.TextBox9, Me.Label12, Me.TextBox10, Me.Label13, Me.TextBox11, Me.Label14, Me.TextBox12, Me.Label15, Me.TextBox13, Me.Label16, Me.TextBox14, Me.Label17, Me.TextBox15, Me.Label18, Me.TextBox16, Me.Label3, Me.Label4, Me.Button1, Me.Button2})
        Me.Name = "Registration"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "REGISTRATION"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
