<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class part2
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label21 = New System.Windows.Forms.Label
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.LabelH1 = New System.Windows.Forms.Label
        Me.LabelH2 = New System.Windows.Forms.Label
        Me.LabelH3 = New System.Windows.Forms.Label
        Me.LabelH4 = New System.Windows.Forms.Label
        Me.LabelR1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button4 = New System.Windows.Forms.Button
        Me.LabelR2 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Button5 = New System.Windows.Forms.Button
        Me.LabelR3 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Button6 = New System.Windows.Forms.Button
        Me.LabelR4 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Button7 = New System.Windows.Forms.Button
        Me.LabelR5 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.LabelR6 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Button8 = New System.Windows.Forms.Button
        Me.LabelR7 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Button9 = New System.Windows.Forms.Button
        Me.LabelR8 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.LabelSr = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.UserControl11 = New EscapeSeq.UserControl1
        Me.Label44 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.grid1 = New System.Windows.Forms.DataGridView
        Me.Button10 = New System.Windows.Forms.Button
        Me.Button11 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.comid = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.goods = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tover = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.rate = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tax = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.tot = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.grid1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(12, 10)
        Me.Label21.Name = "Label21"
        Me.Label21.Text = "FORM 201 PART II - OUTPUT TAX"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 36)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(620, 390)
        Me.GroupBox1.Text = "Output tax"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 36)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(620, 390)
        Me.GroupBox2.Text = "Commodity wise detail"
        Me.GroupBox2.Visible = False
        '
        'LabelH1
        '
        Me.LabelH1.AutoSize = True
        Me.LabelH1.Location = New System.Drawing.Point(12, 22)
        Me.LabelH1.Name = "LabelH1"
        Me.LabelH1.Text = "Rate of tax"
        '
        'LabelH2
        '
        Me.LabelH2.AutoSize = True
        Me.LabelH2.Location = New System.Drawing.Point(232, 22)
        Me.LabelH2.Name = "LabelH2"
        Me.LabelH2.Text = "Turnover"
        '
        'LabelH3
        '
        Me.LabelH3.AutoSize = True
        Me.LabelH3.Location = New System.Drawing.Point(330, 22)
        Me.LabelH3.Name = "LabelH3"
        Me.LabelH3.Text = "Tax"
        '
        'LabelH4
        '
        Me.LabelH4.AutoSize = True
        Me.LabelH4.Location = New System.Drawing.Point(428, 22)
        Me.LabelH4.Name = "LabelH4"
        Me.LabelH4.Text = "Total incl. tax"
        '
        'LabelR1
        '
        Me.LabelR1.AutoSize = True
        Me.LabelR1.Location = New System.Drawing.Point(12, 49)
        Me.LabelR1.Name = "LabelR1"
        Me.LabelR1.Text = "1 %"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(232, 46)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(92, 20)
        Me.TextBox1.TabIndex = 1
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(330, 46)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(92, 20)
        Me.TextBox2.TabIndex = 2
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(428, 46)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(92, 20)
        Me.TextBox3.TabIndex = 3
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(526, 44)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(80, 24)
        Me.Button4.TabIndex = 100
        Me.Button4.Text = "DETAIL"
        '
        'LabelR2
        '
        Me.LabelR2.AutoSize = True
        Me.LabelR2.Location = New System.Drawing.Point(12, 79)
        Me.LabelR2.Name = "LabelR2"
        Me.LabelR2.Text = "4 %"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(232, 76)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(92, 20)
        Me.TextBox4.TabIndex = 4
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(330, 76)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(92, 20)
        Me.TextBox5.TabIndex = 5
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(428, 76)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(92, 20)
        Me.TextBox6.TabIndex = 6
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(526, 74)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(80, 24)
        Me.Button5.TabIndex = 101
        Me.Button5.Text = "DETAIL"
        '
        'LabelR3
        '
        Me.LabelR3.AutoSize = True
        Me.LabelR3.Location = New System.Drawing.Point(12, 109)
        Me.LabelR3.Name = "LabelR3"
        Me.LabelR3.Text = "12.5 %"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(232, 106)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(92, 20)
        Me.TextBox7.TabIndex = 7
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(330, 106)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(92, 20)
        Me.TextBox8.TabIndex = 8
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(428, 106)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(92, 20)
        Me.TextBox9.TabIndex = 9
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(526, 104)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(80, 24)
        Me.Button6.TabIndex = 102
        Me.Button6.Text = "DETAIL"
        '
        'LabelR4
        '
        Me.LabelR4.AutoSize = True
        Me.LabelR4.Location = New System.Drawing.Point(12, 139)
        Me.LabelR4.Name = "LabelR4"
        Me.LabelR4.Text = "Other rate"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(180, 136)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(45, 20)
        Me.TextBox25.TabIndex = 10
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(232, 136)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(92, 20)
        Me.TextBox10.TabIndex = 11
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(330, 136)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(92, 20)
        Me.TextBox11.TabIndex = 12
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(428, 136)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(92, 20)
        Me.TextBox12.TabIndex = 13
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(526, 134)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(80, 24)
        Me.Button7.TabIndex = 103
        Me.Button7.Text = "DETAIL"
        '
        'LabelR5
        '
        Me.LabelR5.AutoSize = True
        Me.LabelR5.Location = New System.Drawing.Point(12, 169)
        Me.LabelR5.Name = "LabelR5"
        Me.LabelR5.Text = "Total"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(232, 166)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(92, 20)
        Me.TextBox13.TabIndex = 14
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(330, 166)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(92, 20)
        Me.TextBox14.TabIndex = 15
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(428, 166)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(92, 20)
        Me.TextBox15.TabIndex = 16
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'LabelR6
        '
        Me.LabelR6.AutoSize = True
        Me.LabelR6.Location = New System.Drawing.Point(12, 199)
        Me.LabelR6.Name = "LabelR6"
        Me.LabelR6.Text = "CST against C/D forms"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(180, 196)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(45, 20)
        Me.TextBox26.TabIndex = 17
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(232, 196)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(92, 20)
        Me.TextBox16.TabIndex = 18
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(330, 196)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(92, 20)
        Me.TextBox17.TabIndex = 19
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(428, 196)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(92, 20)
        Me.TextBox18.TabIndex = 20
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(526, 194)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(80, 24)
        Me.Button8.TabIndex = 105
        Me.Button8.Text = "DETAIL"
        '
        'LabelR7
        '
        Me.LabelR7.AutoSize = True
        Me.LabelR7.Location = New System.Drawing.Point(12, 229)
        Me.LabelR7.Name = "LabelR7"
        Me.LabelR7.Text = "CST other than C/D forms"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(180, 226)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(45, 20)
        Me.TextBox27.TabIndex = 21
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(232, 226)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(92, 20)
        Me.TextBox19.TabIndex = 22
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(330, 226)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(92, 20)
        Me.TextBox20.TabIndex = 23
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(428, 226)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(92, 20)
        Me.TextBox21.TabIndex = 24
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(526, 224)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(80, 24)
        Me.Button9.TabIndex = 106
        Me.Button9.Text = "DETAIL"
        '
        'LabelR8
        '
        Me.LabelR8.AutoSize = True
        Me.LabelR8.Location = New System.Drawing.Point(12, 259)
        Me.LabelR8.Name = "LabelR8"
        Me.LabelR8.Text = "Grand total (VAT + CST)"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(232, 256)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(92, 20)
        Me.TextBox22.TabIndex = 25
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(330, 256)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(92, 20)
        Me.TextBox23.TabIndex = 26
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(428, 256)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(92, 20)
        Me.TextBox24.TabIndex = 27
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(12, 295)
        Me.Label16.Name = "Label16"
        Me.Label16.Text = "Net taxable turnover (Part I)"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(232, 292)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(92, 20)
        Me.TextBox29.TabIndex = 60
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox29.ReadOnly = True
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(330, 295)
        Me.Label19.Name = "Label19"
        Me.Label19.Text = "Difference"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(428, 292)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(92, 20)
        Me.TextBox30.TabIndex = 61
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox30.ReadOnly = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(12, 329)
        Me.Label20.Name = "Label20"
        Me.Label20.Text = "Amounts entered"
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(120, 326)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(120, 22)
        Me.RadioButton1.TabIndex = 62
        Me.RadioButton1.Text = "excluding tax"
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(250, 326)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(120, 22)
        Me.RadioButton2.TabIndex = 63
        Me.RadioButton2.Text = "including tax"
        '
        'CheckBox1
        '
        Me.CheckBox1.Location = New System.Drawing.Point(400, 326)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(150, 22)
        Me.CheckBox1.TabIndex = 64
        Me.CheckBox1.Text = "Tax on the rates"
        '
        'LabelSr
        '
        Me.LabelSr.AutoSize = True
        Me.LabelSr.Location = New System.Drawing.Point(12, 359)
        Me.LabelSr.Name = "LabelSr"
        Me.LabelSr.Text = "Serial"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(120, 356)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(60, 20)
        Me.TextBox28.TabIndex = 65
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(580, 356)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(20, 20)
        Me.UserControl11.Visible = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(12, 22)
        Me.Label44.Name = "Label44"
        Me.Label44.Text = ""
        '
        'Panel2
        '
        Me.Panel2.Location = New System.Drawing.Point(12, 46)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(596, 300)
        '
        'grid1
        '
        Me.grid1.Location = New System.Drawing.Point(0, 0)
        Me.grid1.Name = "grid1"
        Me.grid1.Size = New System.Drawing.Size(596, 300)
        Me.grid1.TabIndex = 0
        Me.grid1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.grid1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(12, 354)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(110, 28)
        Me.Button10.TabIndex = 1
        Me.Button10.Text = "&OK"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(130, 354)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(110, 28)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "&ADD ROW"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(12, 436)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(110, 28)
        Me.Button2.TabIndex = 200
        Me.Button2.Text = "&SAVE (F10)"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(130, 436)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(110, 28)
        Me.Button1.TabIndex = 201
        Me.Button1.Text = "C&LEAR (F6)"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(248, 436)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(110, 28)
        Me.Button3.TabIndex = 202
        Me.Button3.Text = "&CLOSE (F4)"
        '
        'comid
        '
        Me.comid.HeaderText = "Code"
        Me.comid.Name = "comid"
        Me.comid.Width = 50
        Me.comid.ReadOnly = True
        '
        'goods
        '
        Me.goods.HeaderText = "Commodity"
        Me.goods.Name = "goods"
        Me.goods.Width = 150
        Me.goods.ReadOnly = True
        '
        'tover
        '
        Me.tover.HeaderText = "Turnover"
        Me.tover.Name = "tover"
        Me.tover.Width = 100
        '
        'rate
        '
        Me.rate.HeaderText = "Rate %"
        Me.rate.Name = "rate"
        Me.rate.Width = 70
        '
        'tax
        '
        Me.tax.HeaderText = "Tax"
        Me.tax.Name = "tax"
        Me.tax.Width = 90
        '
        'tot
        '
        Me.tot.HeaderText = "Total"
        Me.tot.Name = "tot"
        Me.tot.Width = 100
        Me.grid1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.comid, Me.goods, Me.tover, Me.rate, Me.tax, Me.tot})
        Me.Panel2.Controls.Add(Me.grid1)
        Me.GroupBox1.Controls.Add(Me.LabelH1)
        Me.GroupBox1.Controls.Add(Me.LabelH2)
        Me.GroupBox1.Controls.Add(Me.LabelH3)
        Me.GroupBox1.Controls.Add(Me.LabelH4)
        Me.GroupBox1.Controls.Add(Me.LabelR1)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox3)
        Me.GroupBox1.Controls.Add(Me.Button4)
        Me.GroupBox1.Controls.Add(Me.LabelR2)
        Me.GroupBox1.Controls.Add(Me.TextBox4)
        Me.GroupBox1.Controls.Add(Me.TextBox5)
        Me.GroupBox1.Controls.Add(Me.TextBox6)
        Me.GroupBox1.Controls.Add(Me.Button5)
        Me.GroupBox1.Controls.Add(Me.LabelR3)
        Me.GroupBox1.Controls.Add(Me.TextBox7)
        Me.GroupBox1.Controls.Add(Me.TextBox8)
        Me.GroupBox1.Controls.Add(Me.TextBox9)
        Me.GroupBox1.Controls.Add(Me.Button6)
        Me.GroupBox1.Controls.Add(Me.LabelR4)
        Me.GroupBox1.Controls.Add(Me.TextBox25)
        Me.GroupBox1.Controls.Add(Me.TextBox10)
        Me.GroupBox1.Controls.Add(Me.TextBox11)
        Me.GroupBox1.Controls.Add(Me.TextBox12)
        Me.GroupBox1.Controls.Add(Me.Button7)
        Me.GroupBox1.Controls.Add(Me.LabelR5)
        Me.GroupBox1.Controls.Add(Me.TextBox13)
        Me.GroupBox1.Controls.Add(Me.TextBox14)
        Me.GroupBox1.Controls.Add(Me.TextBox15)
        Me.GroupBox1.Controls.Add(Me.LabelR6)
        Me.GroupBox1.Controls.Add(Me.TextBox26)
        Me.GroupBox1.Controls.Add(Me.TextBox16)
        Me.GroupBox1.Controls.Add(Me.TextBox17)
        Me.GroupBox1.Controls.Add(Me.TextBox18)
        Me.GroupBox1.Controls.Add(Me.Button8)
        Me.GroupBox1.Controls.Add(Me.LabelR7)
        Me.GroupBox1.Controls.Add(Me.TextBox27)
        Me.GroupBox1.Controls.Add(Me.TextBox19)
        Me.GroupBox1.Controls.Add(Me.TextBox20)
        Me.GroupBox1.Controls.Add(Me.TextBox21)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.LabelR8)
        Me.GroupBox1.Controls.Add(Me.TextBox22)
        Me.GroupBox1.Controls.Add(Me.TextBox23)
        Me.GroupBox1.Controls.Add(Me.TextBox24)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TextBox29)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TextBox30)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.CheckBox1)
        Me.GroupBox1.Controls.Add(Me.LabelSr)
        Me.GroupBox1.Controls.Add(Me.TextBox28)
        Me.GroupBox1.Controls.Add(Me.UserControl11)
        Me.GroupBox2.Controls.Add(Me.Label44)
        Me.GroupBox2.Controls.Add(Me.Panel2)
        Me.GroupBox2.Controls.Add(Me.Button10)
        Me.GroupBox2.Controls.Add(Me.Button11)
        '
        'part2
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(636, 474)
        Me.Controls.Add(Me.Label21)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button3)
        Me.Name = "part2"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FORM 201 PART II"
        CType(Me.grid1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelH1 As System.Windows.Forms.Label
    Friend WithEvents LabelH2 As System.Windows.Forms.Label
    Friend WithEvents LabelH3 As System.Windows.Forms.Label
    Friend WithEvents LabelH4 As System.Windows.Forms.Label
    Friend WithEvents LabelR1 As System.Windows.Forms.Label
    Friend WithEvents LabelR2 As System.Windows.Forms.Label
    Friend WithEvents LabelR3 As System.Windows.Forms.Label
    Friend WithEvents LabelR4 As System.Windows.Forms.Label
    Friend WithEvents LabelR5 As System.Windows.Forms.Label
    Friend WithEvents LabelR6 As System.Windows.Forms.Label
    Friend WithEvents LabelR7 As System.Windows.Forms.Label
    Friend WithEvents LabelR8 As System.Windows.Forms.Label
    Friend WithEvents LabelSr As System.Windows.Forms.Label
End Class
