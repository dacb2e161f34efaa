<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cst1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Button1 As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TLD = New System.Windows.Forms.TextBox
        Me.TLTOT = New System.Windows.Forms.TextBox
        Me.TLA = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.TLF = New System.Windows.Forms.TextBox
        Me.TLB = New System.Windows.Forms.TextBox
        Me.TLE = New System.Windows.Forms.TextBox
        Me.TLC = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.T1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.date1 = New System.Windows.Forms.DateTimePicker
        Me.date2 = New System.Windows.Forms.DateTimePicker
        Me.date3 = New System.Windows.Forms.DateTimePicker
        Me.date4 = New System.Windows.Forms.DateTimePicker
        Me.UserControl11 = New EscapeSeq.UserControl1
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label77 = New System.Windows.Forms.Label
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.Button13 = New System.Windows.Forms.Button
        Me.txtSubDt = New System.Windows.Forms.MaskedTextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtBnkNm = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TBAL1 = New System.Windows.Forms.TextBox
        Me.TBTOT = New System.Windows.Forms.TextBox
        Me.TBF = New System.Windows.Forms.TextBox
        Me.TBE = New System.Windows.Forms.TextBox
        Me.TBD = New System.Windows.Forms.TextBox
        Me.TBC = New System.Windows.Forms.TextBox
        Me.TBB = New System.Windows.Forms.TextBox
        Me.TBA = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.Location = New System.Drawing.Point(8, 8)
        Me.Panel1.Size = New System.Drawing.Size(200, 40)
        Me.Panel1.Name = "Panel1"
        '
        'TLD
        '
        Me.TLD.Location = New System.Drawing.Point(216, 8)
        Me.TLD.Size = New System.Drawing.Size(180, 22)
        Me.TLD.Name = "TLD"
        '
        'TLTOT
        '
        Me.TLTOT.Location = New System.Drawing.Point(404, 8)
        Me.TLTOT.Size = New System.Drawing.Size(180, 22)
        Me.TLTOT.Name = "TLTOT"
        '
        'TLA
        '
        Me.TLA.Location = New System.Drawing.Point(592, 8)
        Me.TLA.Size = New System.Drawing.Size(180, 22)
        Me.TLA.Name = "TLA"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(8, 54)
        Me.Label2.Size = New System.Drawing.Size(180, 22)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "Label2"
        Me.Label2.AutoSize = False
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(196, 54)
        Me.Label3.Size = New System.Drawing.Size(180, 22)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "Label3"
        Me.Label3.AutoSize = False
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(384, 54)
        Me.Label5.Size = New System.Drawing.Size(180, 22)
        Me.Label5.Name = "Label5"
        Me.Label5.Text = "Label5"
        Me.Label5.AutoSize = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(572, 54)
        Me.Label6.Size = New System.Drawing.Size(180, 22)
        Me.Label6.Name = "Label6"
        Me.Label6.Text = "Label6"
        Me.Label6.AutoSize = False
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(8, 82)
        Me.Label4.Size = New System.Drawing.Size(180, 22)
        Me.Label4.Name = "Label4"
        Me.Label4.Text = "Label4"
        Me.Label4.AutoSize = False
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(196, 82)
        Me.Label7.Size = New System.Drawing.Size(180, 22)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Label7"
        Me.Label7.AutoSize = False
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(384, 82)
        Me.Label8.Size = New System.Drawing.Size(180, 22)
        Me.Label8.Name = "Label8"
        Me.Label8.Text = "Label8"
        Me.Label8.AutoSize = False
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(572, 82)
        Me.Label9.Size = New System.Drawing.Size(180, 22)
        Me.Label9.Name = "Label9"
        Me.Label9.Text = "Label9"
        Me.Label9.AutoSize = False
        '
        'TLF
        '
        Me.TLF.Location = New System.Drawing.Point(8, 110)
        Me.TLF.Size = New System.Drawing.Size(180, 22)
        Me.TLF.Name = "TLF"
        '
        'TLB
        '
        Me.TLB.Location = New System.Drawing.Point(196, 110)
        Me.TLB.Size = New System.Drawing.Size(180, 22)
        Me.TLB.Name = "TLB"
        '
        'TLE
        '
        Me.TLE.Location = New System.Drawing.Point(384, 110)
        Me.TLE.Size = New System.Drawing.Size(180, 22)
        Me.TLE.Name = "TLE"
        '
        'TLC
        '
        Me.TLC.Location = New System.Drawing.Point(572, 110)
        Me.TLC.Size = New System.Drawing.Size(180, 22)
        Me.TLC.Name = "TLC"
        '
        'Panel3
        '
        Me.Panel3.Location = New System.Drawing.Point(8, 138)
        Me.Panel3.Size = New System.Drawing.Size(200, 40)
        Me.Panel3.Name = "Panel3"
        '
        'T1
        '
        Me.T1.Location = New System.Drawing.Point(216, 138)
        Me.T1.Size = New System.Drawing.Size(180, 22)
        Me.T1.Name = "T1"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(404, 138)
        Me.Label1.Size = New System.Drawing.Size(180, 22)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "Label1"
        Me.Label1.AutoSize = False
        '
        'TextBox68
        '
        Me.TextBox68.Location = New System.Drawing.Point(592, 138)
        Me.TextBox68.Size = New System.Drawing.Size(180, 22)
        Me.TextBox68.Name = "TextBox68"
        '
        'date1
        '
        Me.date1.Location = New System.Drawing.Point(8, 184)
        Me.date1.Size = New System.Drawing.Size(180, 22)
        Me.date1.Name = "date1"
        '
        'date2
        '
        Me.date2.Location = New System.Drawing.Point(196, 184)
        Me.date2.Size = New System.Drawing.Size(180, 22)
        Me.date2.Name = "date2"
        '
        'date3
        '
        Me.date3.Location = New System.Drawing.Point(384, 184)
        Me.date3.Size = New System.Drawing.Size(180, 22)
        Me.date3.Name = "date3"
        '
        'date4
        '
        Me.date4.Location = New System.Drawing.Point(572, 184)
        Me.date4.Size = New System.Drawing.Size(180, 22)
        Me.date4.Name = "date4"
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(8, 212)
        Me.UserControl11.Size = New System.Drawing.Size(180, 24)
        Me.UserControl11.Name = "UserControl11"
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(196, 212)
        Me.DateTimePicker1.Size = New System.Drawing.Size(180, 22)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(384, 212)
        Me.Label77.Size = New System.Drawing.Size(180, 22)
        Me.Label77.Name = "Label77"
        Me.Label77.Text = "Label77"
        Me.Label77.AutoSize = False
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(572, 212)
        Me.TextBox69.Size = New System.Drawing.Size(180, 22)
        Me.TextBox69.Name = "TextBox69"
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(8, 242)
        Me.Button13.Size = New System.Drawing.Size(110, 28)
        Me.Button13.Name = "Button13"
        Me.Button13.Text = "Button13"
        '
        'txtSubDt
        '
        Me.txtSubDt.Location = New System.Drawing.Point(126, 242)
        Me.txtSubDt.Size = New System.Drawing.Size(180, 22)
        Me.txtSubDt.Name = "txtSubDt"
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(314, 242)
        Me.Label79.Size = New System.Drawing.Size(180, 22)
        Me.Label79.Name = "Label79"
        Me.Label79.Text = "Label79"
        Me.Label79.AutoSize = False
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(502, 242)
        Me.Label78.Size = New System.Drawing.Size(180, 22)
        Me.Label78.Name = "Label78"
        Me.Label78.Text = "Label78"
        Me.Label78.AutoSize = False
        '
        'txtBnkNm
        '
        Me.txtBnkNm.Location = New System.Drawing.Point(8, 276)
        Me.txtBnkNm.Size = New System.Drawing.Size(180, 22)
        Me.txtBnkNm.Name = "txtBnkNm"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(196, 276)
        Me.TextBox16.Size = New System.Drawing.Size(180, 22)
        Me.TextBox16.Name = "TextBox16"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(384, 276)
        Me.TextBox17.Size = New System.Drawing.Size(180, 22)
        Me.TextBox17.Name = "TextBox17"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(572, 276)
        Me.TextBox18.Size = New System.Drawing.Size(180, 22)
        Me.TextBox18.Name = "TextBox18"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(8, 304)
        Me.TextBox10.Size = New System.Drawing.Size(180, 22)
        Me.TextBox10.Name = "TextBox10"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(196, 304)
        Me.TextBox11.Size = New System.Drawing.Size(180, 22)
        Me.TextBox11.Name = "TextBox11"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(384, 304)
        Me.TextBox15.Size = New System.Drawing.Size(180, 22)
        Me.TextBox15.Name = "TextBox15"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(572, 304)
        Me.TextBox7.Size = New System.Drawing.Size(180, 22)
        Me.TextBox7.Name = "TextBox7"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(8, 332)
        Me.TextBox8.Size = New System.Drawing.Size(180, 22)
        Me.TextBox8.Name = "TextBox8"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(196, 332)
        Me.TextBox9.Size = New System.Drawing.Size(180, 22)
        Me.TextBox9.Name = "TextBox9"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(384, 332)
        Me.TextBox4.Size = New System.Drawing.Size(180, 22)
        Me.TextBox4.Name = "TextBox4"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(572, 332)
        Me.TextBox5.Size = New System.Drawing.Size(180, 22)
        Me.TextBox5.Name = "TextBox5"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(8, 360)
        Me.TextBox6.Size = New System.Drawing.Size(180, 22)
        Me.TextBox6.Name = "TextBox6"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(196, 360)
        Me.TextBox3.Size = New System.Drawing.Size(180, 22)
        Me.TextBox3.Name = "TextBox3"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(384, 360)
        Me.TextBox2.Size = New System.Drawing.Size(180, 22)
        Me.TextBox2.Name = "TextBox2"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(572, 360)
        Me.TextBox1.Size = New System.Drawing.Size(180, 22)
        Me.TextBox1.Name = "TextBox1"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(8, 388)
        Me.TextBox19.Size = New System.Drawing.Size(180, 22)
        Me.TextBox19.Name = "TextBox19"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(196, 388)
        Me.TextBox20.Size = New System.Drawing.Size(180, 22)
        Me.TextBox20.Name = "TextBox20"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(384, 388)
        Me.TextBox21.Size = New System.Drawing.Size(180, 22)
        Me.TextBox21.Name = "TextBox21"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(572, 388)
        Me.TextBox22.Size = New System.Drawing.Size(180, 22)
        Me.TextBox22.Name = "TextBox22"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(8, 416)
        Me.TextBox23.Size = New System.Drawing.Size(180, 22)
        Me.TextBox23.Name = "TextBox23"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(196, 416)
        Me.TextBox24.Size = New System.Drawing.Size(180, 22)
        Me.TextBox24.Name = "TextBox24"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(384, 416)
        Me.TextBox25.Size = New System.Drawing.Size(180, 22)
        Me.TextBox25.Name = "TextBox25"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(572, 416)
        Me.TextBox28.Size = New System.Drawing.Size(180, 22)
        Me.TextBox28.Name = "TextBox28"
        '
        'TextBox29
        '
        Me.TextBox29.Location = New System.Drawing.Point(8, 444)
        Me.TextBox29.Size = New System.Drawing.Size(180, 22)
        Me.TextBox29.Name = "TextBox29"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(196, 444)
        Me.TextBox30.Size = New System.Drawing.Size(180, 22)
        Me.TextBox30.Name = "TextBox30"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(384, 444)
        Me.TextBox31.Size = New System.Drawing.Size(180, 22)
        Me.TextBox31.Name = "TextBox31"
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(572, 444)
        Me.TextBox32.Size = New System.Drawing.Size(180, 22)
        Me.TextBox32.Name = "TextBox32"
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(8, 472)
        Me.TextBox33.Size = New System.Drawing.Size(180, 22)
        Me.TextBox33.Name = "TextBox33"
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(196, 472)
        Me.TextBox34.Size = New System.Drawing.Size(180, 22)
        Me.TextBox34.Name = "TextBox34"
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(384, 472)
        Me.TextBox36.Size = New System.Drawing.Size(180, 22)
        Me.TextBox36.Name = "TextBox36"
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(572, 472)
        Me.TextBox35.Size = New System.Drawing.Size(180, 22)
        Me.TextBox35.Name = "TextBox35"
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(8, 500)
        Me.TextBox39.Size = New System.Drawing.Size(180, 22)
        Me.TextBox39.Name = "TextBox39"
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(196, 500)
        Me.TextBox40.Size = New System.Drawing.Size(180, 22)
        Me.TextBox40.Name = "TextBox40"
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(384, 500)
        Me.TextBox37.Size = New System.Drawing.Size(180, 22)
        Me.TextBox37.Name = "TextBox37"
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(572, 500)
        Me.TextBox38.Size = New System.Drawing.Size(180, 22)
        Me.TextBox38.Name = "TextBox38"
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(8, 528)
        Me.TextBox41.Size = New System.Drawing.Size(180, 22)
        Me.TextBox41.Name = "TextBox41"
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(196, 528)
        Me.TextBox42.Size = New System.Drawing.Size(180, 22)
        Me.TextBox42.Name = "TextBox42"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(384, 528)
        Me.TextBox45.Size = New System.Drawing.Size(180, 22)
        Me.TextBox45.Name = "TextBox45"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(572, 528)
        Me.TextBox46.Size = New System.Drawing.Size(180, 22)
        Me.TextBox46.Name = "TextBox46"
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(8, 556)
        Me.TextBox43.Size = New System.Drawing.Size(180, 22)
        Me.TextBox43.Name = "TextBox43"
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(196, 556)
        Me.TextBox44.Size = New System.Drawing.Size(180, 22)
        Me.TextBox44.Name = "TextBox44"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(384, 556)
        Me.TextBox55.Size = New System.Drawing.Size(180, 22)
        Me.TextBox55.Name = "TextBox55"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(572, 556)
        Me.TextBox54.Size = New System.Drawing.Size(180, 22)
        Me.TextBox54.Name = "TextBox54"
        '
        'TextBox53
        '
        Me.TextBox53.Location = New System.Drawing.Point(8, 584)
        Me.TextBox53.Size = New System.Drawing.Size(180, 22)
        Me.TextBox53.Name = "TextBox53"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(196, 584)
        Me.TextBox57.Size = New System.Drawing.Size(180, 22)
        Me.TextBox57.Name = "TextBox57"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(384, 584)
        Me.TextBox56.Size = New System.Drawing.Size(180, 22)
        Me.TextBox56.Name = "TextBox56"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(572, 584)
        Me.TextBox58.Size = New System.Drawing.Size(180, 22)
        Me.TextBox58.Name = "TextBox58"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(8, 612)
        Me.TextBox59.Size = New System.Drawing.Size(180, 22)
        Me.TextBox59.Name = "TextBox59"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(196, 612)
        Me.TextBox64.Size = New System.Drawing.Size(180, 22)
        Me.TextBox64.Name = "TextBox64"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(384, 612)
        Me.TextBox63.Size = New System.Drawing.Size(180, 22)
        Me.TextBox63.Name = "TextBox63"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(572, 612)
        Me.TextBox62.Size = New System.Drawing.Size(180, 22)
        Me.TextBox62.Name = "TextBox62"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(8, 640)
        Me.TextBox61.Size = New System.Drawing.Size(180, 22)
        Me.TextBox61.Name = "TextBox61"
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(196, 640)
        Me.TextBox60.Size = New System.Drawing.Size(180, 22)
        Me.TextBox60.Name = "TextBox60"
        '
        'TextBox67
        '
        Me.TextBox67.Location = New System.Drawing.Point(384, 640)
        Me.TextBox67.Size = New System.Drawing.Size(180, 22)
        Me.TextBox67.Name = "TextBox67"
        '
        'TextBox66
        '
        Me.TextBox66.Location = New System.Drawing.Point(572, 640)
        Me.TextBox66.Size = New System.Drawing.Size(180, 22)
        Me.TextBox66.Name = "TextBox66"
        '
        'TextBox65
        '
        Me.TextBox65.Location = New System.Drawing.Point(8, 668)
        Me.TextBox65.Size = New System.Drawing.Size(180, 22)
        Me.TextBox65.Name = "TextBox65"
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(196, 668)
        Me.GroupBox2.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Text = "GroupBox2"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(404, 668)
        Me.TextBox26.Size = New System.Drawing.Size(180, 22)
        Me.TextBox26.Name = "TextBox26"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(592, 668)
        Me.TextBox27.Size = New System.Drawing.Size(180, 22)
        Me.TextBox27.Name = "TextBox27"
        '
        'GroupBox3
        '
        Me.GroupBox3.Location = New System.Drawing.Point(8, 714)
        Me.GroupBox3.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Text = "GroupBox3"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(216, 714)
        Me.TextBox49.Size = New System.Drawing.Size(180, 22)
        Me.TextBox49.Name = "TextBox49"
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(404, 714)
        Me.TextBox48.Size = New System.Drawing.Size(180, 22)
        Me.TextBox48.Name = "TextBox48"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(592, 714)
        Me.TextBox47.Size = New System.Drawing.Size(180, 22)
        Me.TextBox47.Name = "TextBox47"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(8, 760)
        Me.TextBox50.Size = New System.Drawing.Size(180, 22)
        Me.TextBox50.Name = "TextBox50"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(196, 760)
        Me.TextBox51.Size = New System.Drawing.Size(180, 22)
        Me.TextBox51.Name = "TextBox51"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(384, 760)
        Me.TextBox52.Size = New System.Drawing.Size(180, 22)
        Me.TextBox52.Name = "TextBox52"
        '
        'GroupBox4
        '
        Me.GroupBox4.Location = New System.Drawing.Point(572, 760)
        Me.GroupBox4.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Text = "GroupBox4"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 806)
        Me.GroupBox1.Size = New System.Drawing.Size(200, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Text = "GroupBox1"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(216, 806)
        Me.TextBox14.Size = New System.Drawing.Size(180, 22)
        Me.TextBox14.Name = "TextBox14"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(404, 806)
        Me.TextBox13.Size = New System.Drawing.Size(180, 22)
        Me.TextBox13.Name = "TextBox13"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(592, 806)
        Me.TextBox12.Size = New System.Drawing.Size(180, 22)
        Me.TextBox12.Name = "TextBox12"
        '
        'TBAL1
        '
        Me.TBAL1.Location = New System.Drawing.Point(8, 852)
        Me.TBAL1.Size = New System.Drawing.Size(180, 22)
        Me.TBAL1.Name = "TBAL1"
        '
        'TBTOT
        '
        Me.TBTOT.Location = New System.Drawing.Point(196, 852)
        Me.TBTOT.Size = New System.Drawing.Size(180, 22)
        Me.TBTOT.Name = "TBTOT"
        '
        'TBF
        '
        Me.TBF.Location = New System.Drawing.Point(384, 852)
        Me.TBF.Size = New System.Drawing.Size(180, 22)
        Me.TBF.Name = "TBF"
        '
        'TBE
        '
        Me.TBE.Location = New System.Drawing.Point(572, 852)
        Me.TBE.Size = New System.Drawing.Size(180, 22)
        Me.TBE.Name = "TBE"
        '
        'TBD
        '
        Me.TBD.Location = New System.Drawing.Point(8, 880)
        Me.TBD.Size = New System.Drawing.Size(180, 22)
        Me.TBD.Name = "TBD"
        '
        'TBC
        '
        Me.TBC.Location = New System.Drawing.Point(196, 880)
        Me.TBC.Size = New System.Drawing.Size(180, 22)
        Me.TBC.Name = "TBC"
        '
        'TBB
        '
        Me.TBB.Location = New System.Drawing.Point(384, 880)
        Me.TBB.Size = New System.Drawing.Size(180, 22)
        Me.TBB.Name = "TBB"
        '
        'TBA
        '
        Me.TBA.Location = New System.Drawing.Point(572, 880)
        Me.TBA.Size = New System.Drawing.Size(180, 22)
        Me.TBA.Name = "TBA"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(8, 908)
        Me.Button1.Size = New System.Drawing.Size(110, 28)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "Button1"
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.TLD)
        Me.Controls.Add(Me.TLTOT)
        Me.Controls.Add(Me.TLA)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.TLF)
        Me.Controls.Add(Me.TLB)
        Me.Controls.Add(Me.TLE)
        Me.Controls.Add(Me.TLC)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.T1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox68)
        Me.Controls.Add(Me.date1)
        Me.Controls.Add(Me.date2)
        Me.Controls.Add(Me.date3)
        Me.Controls.Add(Me.date4)
        Me.Controls.Add(Me.UserControl11)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.txtSubDt)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.txtBnkNm)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.TextBox14)
        Me.Controls.Add(Me.TextBox13)
        Me.Controls.Add(Me.TextBox12)
        Me.Controls.Add(Me.TBAL1)
        Me.Controls.Add(Me.TBTOT)
        Me.Controls.Add(Me.TBF)
        Me.Controls.Add(Me.TBE)
        Me.Controls.Add(Me.TBD)
        Me.Controls.Add(Me.TBC)
        Me.Controls.Add(Me.TBB)
        Me.Controls.Add(Me.TBA)
        Me.Controls.Add(Me.Button1)
        '
        'cst1
        '
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(796, 700)
        Me.Name = "cst1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "FORM III (B)"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
