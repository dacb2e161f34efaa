<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Frm202
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TextBox24 = New System.Windows.Forms.MaskedTextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.tover = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(8, 214)
        Me.TextBox1.Size = New System.Drawing.Size(180, 22)
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(196, 214)
        Me.TextBox3.Size = New System.Drawing.Size(180, 22)
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(384, 214)
        Me.TextBox5.Size = New System.Drawing.Size(180, 22)
        Me.TextBox5.Name = "TextBox5"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(572, 214)
        Me.TextBox7.Size = New System.Drawing.Size(180, 22)
        Me.TextBox7.Name = "TextBox7"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 242)
        Me.GroupBox1.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "GroupBox1"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(216, 242)
        Me.GroupBox2.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "GroupBox2"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(424, 242)
        Me.TextBox18.Size = New System.Drawing.Size(180, 22)
        Me.TextBox18.Name = "TextBox18"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(612, 242)
        Me.TextBox19.Size = New System.Drawing.Size(180, 22)
        Me.TextBox19.Name = "TextBox19"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(8, 288)
        Me.TextBox20.Size = New System.Drawing.Size(180, 22)
        Me.TextBox20.Name = "TextBox20"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(196, 288)
        Me.TextBox21.Size = New System.Drawing.Size(180, 22)
        Me.TextBox21.Name = "TextBox21"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(384, 288)
        Me.TextBox17.Size = New System.Drawing.Size(180, 22)
        Me.TextBox17.Name = "TextBox17"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(572, 288)
        Me.TextBox16.Size = New System.Drawing.Size(180, 22)
        Me.TextBox16.Name = "TextBox16"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(8, 316)
        Me.TextBox15.Size = New System.Drawing.Size(180, 22)
        Me.TextBox15.Name = "TextBox15"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(196, 316)
        Me.TextBox14.Size = New System.Drawing.Size(180, 22)
        Me.TextBox14.Name = "TextBox14"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(384, 316)
        Me.TextBox13.Size = New System.Drawing.Size(180, 22)
        Me.TextBox13.Name = "TextBox13"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(572, 316)
        Me.TextBox11.Size = New System.Drawing.Size(180, 22)
        Me.TextBox11.Name = "TextBox11"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(8, 344)
        Me.TextBox10.Size = New System.Drawing.Size(180, 22)
        Me.TextBox10.Name = "TextBox10"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(196, 344)
        Me.TextBox9.Size = New System.Drawing.Size(180, 22)
        Me.TextBox9.Name = "TextBox9"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(384, 344)
        Me.GroupBox3.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Text = "GroupBox3"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(592, 344)
        Me.TextBox30.Size = New System.Drawing.Size(180, 22)
        Me.TextBox30.Name = "TextBox30"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(8, 390)
        Me.TextBox31.Size = New System.Drawing.Size(180, 22)
        Me.TextBox31.Name = "TextBox31"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(196, 390)
        Me.TextBox28.Size = New System.Drawing.Size(180, 22)
        Me.TextBox28.Name = "TextBox28"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(384, 390)
        Me.TextBox27.Size = New System.Drawing.Size(180, 22)
        Me.TextBox27.Name = "TextBox27"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(572, 390)
        Me.TextBox26.Size = New System.Drawing.Size(180, 22)
        Me.TextBox26.Name = "TextBox26"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(8, 418)
        Me.TextBox8.Size = New System.Drawing.Size(180, 22)
        Me.TextBox8.Name = "TextBox8"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(196, 418)
        Me.TextBox6.Size = New System.Drawing.Size(180, 22)
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(384, 418)
        Me.TextBox4.Size = New System.Drawing.Size(180, 22)
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(572, 418)
        Me.TextBox2.Size = New System.Drawing.Size(180, 22)
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(8, 446)
        Me.TextBox35.Size = New System.Drawing.Size(180, 22)
        Me.TextBox35.Name = "TextBox35"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(196, 446)
        Me.TextBox37.Size = New System.Drawing.Size(180, 22)
        Me.TextBox37.Name = "TextBox37"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(384, 446)
        Me.TextBox36.Size = New System.Drawing.Size(180, 22)
        Me.TextBox36.Name = "TextBox36"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(572, 446)
        Me.TextBox12.Size = New System.Drawing.Size(180, 22)
        Me.TextBox12.Name = "TextBox12"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(8, 474)
        Me.TextBox38.Size = New System.Drawing.Size(180, 22)
        Me.TextBox38.Name = "TextBox38"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(196, 474)
        Me.TextBox22.Size = New System.Drawing.Size(180, 22)
        Me.TextBox22.Name = "TextBox22"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(384, 474)
        Me.TextBox39.Size = New System.Drawing.Size(180, 22)
        Me.TextBox39.Name = "TextBox39"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(572, 474)
        Me.TextBox40.Size = New System.Drawing.Size(180, 22)
        Me.TextBox40.Name = "TextBox40"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(8, 502)
        Me.GroupBox4.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Text = "GroupBox4"
        '
        'DataGridView1
        '
        Me.DataGridView1.Location = New System.Drawing.Point(8, 8)
        Me.DataGridView1.Size = New System.Drawing.Size(760, 200)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.tover, Me.rate, Me.tax})
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(216, 502)
        Me.TextBox24.Size = New System.Drawing.Size(180, 22)
        Me.TextBox24.Name = "TextBox24"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(404, 502)
        Me.DateTimePicker1.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(592, 502)
        Me.TextBox42.Size = New System.Drawing.Size(180, 22)
        Me.TextBox42.Name = "TextBox42"
        '
        'tover
        '
        Me.tover.HeaderText = "tover"
        Me.tover.Name = "tover"
        '
        'rate
        '
        Me.rate.HeaderText = "rate"
        Me.rate.Name = "rate"
        '
        'tax
        '
        Me.tax.HeaderText = "tax"
        Me.tax.Name = "tax"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 548)
        Me.CheckBox1.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.AutoSize = False
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(196, 548)
        Me.Button12.Size = New System.Drawing.Size(110, 28)
        Me.Button12.Name = "Button12"
        Me.Button12.Text = "Button12"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(314, 548)
        Me.Button13.Size = New System.Drawing.Size(110, 28)
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "Button13"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(432, 548)
        Me.TextBox29.Size = New System.Drawing.Size(180, 22)
        Me.TextBox29.Name = "TextBox29"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(620, 548)
        Me.TextBox41.Size = New System.Drawing.Size(180, 22)
        Me.TextBox41.Name = "TextBox41"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(8, 582)
        Me.TextBox25.Size = New System.Drawing.Size(180, 22)
        Me.TextBox25.Name = "TextBox25"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(196, 582)
        Me.TextBox32.Size = New System.Drawing.Size(180, 22)
        Me.TextBox32.Name = "TextBox32"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(384, 582)
        Me.TextBox23.Size = New System.Drawing.Size(180, 22)
        Me.TextBox23.Name = "TextBox23"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(572, 582)
        Me.TextBox33.Size = New System.Drawing.Size(180, 22)
        Me.TextBox33.Name = "TextBox33"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(8, 610)
        Me.TextBox34.Size = New System.Drawing.Size(180, 22)
        Me.TextBox34.Name = "TextBox34"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(196, 610)
        Me.Button3.Size = New System.Drawing.Size(110, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Button3"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(314, 610)
        Me.Button2.Size = New System.Drawing.Size(110, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(432, 610)
        Me.Button1.Size = New System.Drawing.Size(110, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(550, 610)
        Me.Button4.Size = New System.Drawing.Size(110, 28)
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Button4"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(668, 610)
        Me.Button5.Size = New System.Drawing.Size(110, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "Button5"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(8, 644)
        Me.Button6.Size = New System.Drawing.Size(110, 28)
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "Button6"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(126, 644)
        Me.Button7.Size = New System.Drawing.Size(110, 28)
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "Button7"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(244, 644)
        Me.Button8.Size = New System.Drawing.Size(110, 28)
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "Button8"
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(362, 644)
        Me.Button9.Size = New System.Drawing.Size(110, 28)
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Button9"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(480, 644)
        Me.Button10.Size = New System.Drawing.Size(110, 28)
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "Button10"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(598, 644)
        Me.Button11.Size = New System.Drawing.Size(110, 28)
        Me.Button11.Name = "Button11"
        Me.Button11.Text = "Button11"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 678)
        Me.Label44.Size = New System.Drawing.Size(180, 22)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Label44"
        Me.Label44.AutoSize = False
        '
        'Timer1
        '
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.Button12)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Label44)
        '
        'Frm202
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(824, 700)
        Me.Name = "Frm202"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FORM 202"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
