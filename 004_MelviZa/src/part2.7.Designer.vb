<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class part2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button5 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button10 = New System.Windows.Forms.Button
        Me.Label44 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.grid1 = New System.Windows.Forms.DataGridView
        Me.Label20 = New System.Windows.Forms.Label
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Label21 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.comid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.goods = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tover = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.UserControl11 = New EscapeSeq.UserControl1
        Me.Button11 = New System.Windows.Forms.Button
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        '
        'Label16
        '
        Me.Label16.Location = New System.Drawing.Point(8, 214)
        Me.Label16.Size = New System.Drawing.Size(180, 22)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Label16"
        Me.Label16.AutoSize = False
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(196, 214)
        Me.TextBox30.Size = New System.Drawing.Size(180, 22)
        Me.TextBox30.Name = "TextBox30"
        '
        'Label19
        '
        Me.Label19.Location = New System.Drawing.Point(384, 214)
        Me.Label19.Size = New System.Drawing.Size(180, 22)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Label19"
        Me.Label19.AutoSize = False
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(572, 214)
        Me.Button9.Size = New System.Drawing.Size(110, 28)
        Me.Button9.Name = "Button9"
        Me.Button9.Text = "Button9"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(690, 214)
        Me.Button8.Size = New System.Drawing.Size(110, 28)
        Me.Button8.Name = "Button8"
        Me.Button8.Text = "Button8"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(8, 248)
        Me.Button7.Size = New System.Drawing.Size(110, 28)
        Me.Button7.Name = "Button7"
        Me.Button7.Text = "Button7"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(126, 248)
        Me.Button6.Size = New System.Drawing.Size(110, 28)
        Me.Button6.Name = "Button6"
        Me.Button6.Text = "Button6"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(244, 248)
        Me.Button5.Size = New System.Drawing.Size(110, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Text = "Button5"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(362, 248)
        Me.Button4.Size = New System.Drawing.Size(110, 28)
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "Button4"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(480, 248)
        Me.GroupBox2.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "GroupBox2"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(688, 248)
        Me.Button10.Size = New System.Drawing.Size(110, 28)
        Me.Button10.Name = "Button10"
        Me.Button10.Text = "Button10"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(8, 294)
        Me.Label44.Size = New System.Drawing.Size(180, 22)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = "Label44"
        Me.Label44.AutoSize = False
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(196, 294)
        Me.Panel2.Size = New System.Drawing.Size(200, 40)
        Me.Panel2.Name = "Panel2"
        '
        'grid1
        '
        Me.grid1.Location = New System.Drawing.Point(8, 8)
        Me.grid1.Size = New System.Drawing.Size(760, 200)
        Me.grid1.Name = "grid1"
        Me.grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.comid, Me.goods, Me.tover, Me.rate, Me.tax, Me.tot})
        '
        'Label20
        '
        Me.Label20.Location = New System.Drawing.Point(404, 294)
        Me.Label20.Size = New System.Drawing.Size(180, 22)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Label20"
        Me.Label20.AutoSize = False
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(592, 294)
        Me.RadioButton2.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "RadioButton2"
        Me.RadioButton2.AutoSize = False
        '
        'Label21
        '
        Me.Label21.Location = New System.Drawing.Point(8, 340)
        Me.Label21.Size = New System.Drawing.Size(180, 22)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "Label21"
        Me.Label21.AutoSize = False
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(196, 340)
        Me.RadioButton1.Size = New System.Drawing.Size(180, 22)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "RadioButton1"
        Me.RadioButton1.AutoSize = False
        '
        'comid
        '
        Me.comid.HeaderText = "comid"
        Me.comid.Name = "comid"
        '
        'goods
        '
        Me.goods.HeaderText = "goods"
        Me.goods.Name = "goods"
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
        'tot
        '
        Me.tot.HeaderText = "tot"
        Me.tot.Name = "tot"
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(384, 340)
        Me.UserControl11.Size = New System.Drawing.Size(180, 24)
        Me.UserControl11.Name = "UserControl11"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(572, 340)
        Me.Button11.Size = New System.Drawing.Size(110, 28)
        Me.Button11.Name = "Button11"
        Me.Button11.Text = "Button11"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(8, 374)
        Me.CheckBox1.Size = New System.Drawing.Size(180, 22)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Text = "CheckBox1"
        Me.CheckBox1.AutoSize = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(196, 374)
        Me.GroupBox1.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "GroupBox1"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(404, 374)
        Me.TextBox1.Size = New System.Drawing.Size(180, 22)
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(592, 374)
        Me.TextBox3.Size = New System.Drawing.Size(180, 22)
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(8, 420)
        Me.TextBox26.Size = New System.Drawing.Size(180, 22)
        Me.TextBox26.Name = "TextBox26"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(196, 420)
        Me.TextBox28.Size = New System.Drawing.Size(180, 22)
        Me.TextBox28.Name = "TextBox28"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(384, 420)
        Me.Button2.Size = New System.Drawing.Size(110, 28)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "Button2"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(502, 420)
        Me.Button1.Size = New System.Drawing.Size(110, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(620, 420)
        Me.Button3.Size = New System.Drawing.Size(110, 28)
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "Button3"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(8, 454)
        Me.TextBox29.Size = New System.Drawing.Size(180, 22)
        Me.TextBox29.Name = "TextBox29"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(196, 454)
        Me.TextBox4.Size = New System.Drawing.Size(180, 22)
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(384, 454)
        Me.TextBox5.Size = New System.Drawing.Size(180, 22)
        Me.TextBox5.Name = "TextBox5"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(572, 454)
        Me.TextBox6.Size = New System.Drawing.Size(180, 22)
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(8, 482)
        Me.TextBox2.Size = New System.Drawing.Size(180, 22)
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(196, 482)
        Me.TextBox13.Size = New System.Drawing.Size(180, 22)
        Me.TextBox13.Name = "TextBox13"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(384, 482)
        Me.TextBox14.Size = New System.Drawing.Size(180, 22)
        Me.TextBox14.Name = "TextBox14"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(572, 482)
        Me.TextBox15.Size = New System.Drawing.Size(180, 22)
        Me.TextBox15.Name = "TextBox15"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(8, 510)
        Me.TextBox10.Size = New System.Drawing.Size(180, 22)
        Me.TextBox10.Name = "TextBox10"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(196, 510)
        Me.TextBox11.Size = New System.Drawing.Size(180, 22)
        Me.TextBox11.Name = "TextBox11"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(384, 510)
        Me.TextBox12.Size = New System.Drawing.Size(180, 22)
        Me.TextBox12.Name = "TextBox12"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(572, 510)
        Me.TextBox7.Size = New System.Drawing.Size(180, 22)
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(8, 538)
        Me.TextBox8.Size = New System.Drawing.Size(180, 22)
        Me.TextBox8.Name = "TextBox8"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(196, 538)
        Me.TextBox9.Size = New System.Drawing.Size(180, 22)
        Me.TextBox9.Name = "TextBox9"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(384, 538)
        Me.TextBox22.Size = New System.Drawing.Size(180, 22)
        Me.TextBox22.Name = "TextBox22"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(572, 538)
        Me.TextBox23.Size = New System.Drawing.Size(180, 22)
        Me.TextBox23.Name = "TextBox23"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(8, 566)
        Me.TextBox24.Size = New System.Drawing.Size(180, 22)
        Me.TextBox24.Name = "TextBox24"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(196, 566)
        Me.TextBox19.Size = New System.Drawing.Size(180, 22)
        Me.TextBox19.Name = "TextBox19"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(384, 566)
        Me.TextBox20.Size = New System.Drawing.Size(180, 22)
        Me.TextBox20.Name = "TextBox20"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(572, 566)
        Me.TextBox16.Size = New System.Drawing.Size(180, 22)
        Me.TextBox16.Name = "TextBox16"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(8, 594)
        Me.TextBox21.Size = New System.Drawing.Size(180, 22)
        Me.TextBox21.Name = "TextBox21"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(196, 594)
        Me.TextBox17.Size = New System.Drawing.Size(180, 22)
        Me.TextBox17.Name = "TextBox17"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(384, 594)
        Me.TextBox18.Size = New System.Drawing.Size(180, 22)
        Me.TextBox18.Name = "TextBox18"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(572, 594)
        Me.TextBox27.Size = New System.Drawing.Size(180, 22)
        Me.TextBox27.Name = "TextBox27"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(8, 622)
        Me.TextBox25.Size = New System.Drawing.Size(180, 22)
        Me.TextBox25.Name = "TextBox25"
        Me.Controls.Add(Me.Label16)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label19)
        Me.Controls.Add(Me.Button9)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.grid1)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.RadioButton1)
        Me.Controls.Add(Me.UserControl11)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.TextBox25)
        '
        'part2
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(824, 668)
        Me.Name = "part2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FORM 201 PART II"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
