<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class ret212
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 8)
        Me.GroupBox1.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "GroupBox1"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(216, 8)
        Me.Label3.Size = New System.Drawing.Size(180, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = False
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(404, 8)
        Me.Label2.Size = New System.Drawing.Size(180, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = False
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(592, 8)
        Me.Label1.Size = New System.Drawing.Size(180, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 54)
        Me.Label9.Size = New System.Drawing.Size(180, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(196, 54)
        Me.Label8.Size = New System.Drawing.Size(180, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(384, 54)
        Me.Label7.Size = New System.Drawing.Size(180, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(572, 54)
        Me.Label6.Size = New System.Drawing.Size(180, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(8, 82)
        Me.Label5.Size = New System.Drawing.Size(180, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(196, 82)
        Me.Label4.Size = New System.Drawing.Size(180, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = False
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(384, 82)
        Me.TextBox4.Size = New System.Drawing.Size(180, 22)
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(572, 82)
        Me.TextBox3.Size = New System.Drawing.Size(180, 22)
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(8, 110)
        Me.TextBox2.Size = New System.Drawing.Size(180, 22)
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(196, 110)
        Me.TextBox1.Size = New System.Drawing.Size(180, 22)
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(384, 110)
        Me.TextBox15.Size = New System.Drawing.Size(180, 22)
        Me.TextBox15.Name = "TextBox15"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(572, 110)
        Me.TextBox14.Size = New System.Drawing.Size(180, 22)
        Me.TextBox14.Name = "TextBox14"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(8, 138)
        Me.TextBox13.Size = New System.Drawing.Size(180, 22)
        Me.TextBox13.Name = "TextBox13"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(196, 138)
        Me.TextBox12.Size = New System.Drawing.Size(180, 22)
        Me.TextBox12.Name = "TextBox12"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(384, 138)
        Me.TextBox11.Size = New System.Drawing.Size(180, 22)
        Me.TextBox11.Name = "TextBox11"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(572, 138)
        Me.TextBox10.Size = New System.Drawing.Size(180, 22)
        Me.TextBox10.Name = "TextBox10"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(8, 166)
        Me.TextBox9.Size = New System.Drawing.Size(180, 22)
        Me.TextBox9.Name = "TextBox9"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(196, 166)
        Me.TextBox8.Size = New System.Drawing.Size(180, 22)
        Me.TextBox8.Name = "TextBox8"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(384, 166)
        Me.TextBox7.Size = New System.Drawing.Size(180, 22)
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(572, 166)
        Me.TextBox6.Size = New System.Drawing.Size(180, 22)
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(8, 194)
        Me.TextBox5.Size = New System.Drawing.Size(180, 22)
        Me.TextBox5.Name = "TextBox5"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(196, 194)
        Me.GroupBox2.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "GroupBox2"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(404, 194)
        Me.TextBox16.Size = New System.Drawing.Size(180, 22)
        Me.TextBox16.Name = "TextBox16"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(592, 194)
        Me.TextBox17.Size = New System.Drawing.Size(180, 22)
        Me.TextBox17.Name = "TextBox17"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(8, 240)
        Me.TextBox18.Size = New System.Drawing.Size(180, 22)
        Me.TextBox18.Name = "TextBox18"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(196, 240)
        Me.TextBox19.Size = New System.Drawing.Size(180, 22)
        Me.TextBox19.Name = "TextBox19"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(384, 240)
        Me.TextBox20.Size = New System.Drawing.Size(180, 22)
        Me.TextBox20.Name = "TextBox20"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(572, 240)
        Me.TextBox21.Size = New System.Drawing.Size(180, 22)
        Me.TextBox21.Name = "TextBox21"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(8, 268)
        Me.TextBox22.Size = New System.Drawing.Size(180, 22)
        Me.TextBox22.Name = "TextBox22"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(196, 268)
        Me.TextBox23.Size = New System.Drawing.Size(180, 22)
        Me.TextBox23.Name = "TextBox23"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(384, 268)
        Me.TextBox24.Size = New System.Drawing.Size(180, 22)
        Me.TextBox24.Name = "TextBox24"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(572, 268)
        Me.TextBox25.Size = New System.Drawing.Size(180, 22)
        Me.TextBox25.Name = "TextBox25"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(8, 296)
        Me.TextBox26.Size = New System.Drawing.Size(180, 22)
        Me.TextBox26.Name = "TextBox26"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(196, 296)
        Me.TextBox27.Size = New System.Drawing.Size(180, 22)
        Me.TextBox27.Name = "TextBox27"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(384, 296)
        Me.TextBox28.Size = New System.Drawing.Size(180, 22)
        Me.TextBox28.Name = "TextBox28"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(572, 296)
        Me.TextBox29.Size = New System.Drawing.Size(180, 22)
        Me.TextBox29.Name = "TextBox29"
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox29)
        '
        'ret212
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(796, 342)
        Me.Name = "ret212"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FORM 212"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
