Partial Class Form6
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label13 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.UserControl11 = New EscapeSeq.UserControl1
        Me.Panel1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.SuspendLayout()
        'Panel1
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Panel1.Controls.Add(Me.TextBox97)
        Me.Panel1.Controls.Add(Me.TextBox98)
        Me.Panel1.Controls.Add(Me.TextBox99)
        Me.Panel1.Controls.Add(Me.TextBox100)
        Me.Panel1.Controls.Add(Me.TextBox101)
        Me.Panel1.Controls.Add(Me.TextBox102)
        Me.Panel1.Controls.Add(Me.TextBox103)
        Me.Panel1.Controls.Add(Me.TextBox104)
        Me.Panel1.Controls.Add(Me.Label15)
        Me.Panel1.Controls.Add(Me.TextBox89)
        Me.Panel1.Controls.Add(Me.TextBox90)
        Me.Panel1.Controls.Add(Me.TextBox91)
        Me.Panel1.Controls.Add(Me.TextBox92)
        Me.Panel1.Controls.Add(Me.TextBox93)
        Me.Panel1.Controls.Add(Me.TextBox94)
        Me.Panel1.Controls.Add(Me.TextBox95)
        Me.Panel1.Controls.Add(Me.TextBox96)
        Me.Panel1.Controls.Add(Me.TextBox81)
        Me.Panel1.Controls.Add(Me.TextBox82)
        Me.Panel1.Controls.Add(Me.TextBox83)
        Me.Panel1.Controls.Add(Me.TextBox84)
        Me.Panel1.Controls.Add(Me.TextBox85)
        Me.Panel1.Controls.Add(Me.TextBox86)
        Me.Panel1.Controls.Add(Me.TextBox87)
        Me.Panel1.Controls.Add(Me.TextBox88)
        Me.Panel1.Controls.Add(Me.TextBox73)
        Me.Panel1.Controls.Add(Me.TextBox74)
        Me.Panel1.Controls.Add(Me.TextBox75)
        Me.Panel1.Controls.Add(Me.TextBox76)
        Me.Panel1.Controls.Add(Me.TextBox77)
        Me.Panel1.Controls.Add(Me.TextBox78)
        Me.Panel1.Controls.Add(Me.TextBox79)
        Me.Panel1.Controls.Add(Me.TextBox80)
        Me.Panel1.Controls.Add(Me.TextBox65)
        Me.Panel1.Controls.Add(Me.TextBox66)
        Me.Panel1.Controls.Add(Me.TextBox67)
        Me.Panel1.Controls.Add(Me.TextBox68)
        Me.Panel1.Controls.Add(Me.TextBox69)
        Me.Panel1.Controls.Add(Me.TextBox70)
        Me.Panel1.Controls.Add(Me.TextBox71)
        Me.Panel1.Controls.Add(Me.TextBox72)
        Me.Panel1.Controls.Add(Me.TextBox57)
        Me.Panel1.Controls.Add(Me.TextBox58)
        Me.Panel1.Controls.Add(Me.TextBox59)
        Me.Panel1.Controls.Add(Me.TextBox60)
        Me.Panel1.Controls.Add(Me.TextBox61)
        Me.Panel1.Controls.Add(Me.TextBox62)
        Me.Panel1.Controls.Add(Me.TextBox63)
        Me.Panel1.Controls.Add(Me.TextBox64)
        Me.Panel1.Controls.Add(Me.TextBox49)
        Me.Panel1.Controls.Add(Me.TextBox50)
        Me.Panel1.Controls.Add(Me.TextBox51)
        Me.Panel1.Controls.Add(Me.TextBox52)
        Me.Panel1.Controls.Add(Me.TextBox53)
        Me.Panel1.Controls.Add(Me.TextBox54)
        Me.Panel1.Controls.Add(Me.TextBox55)
        Me.Panel1.Controls.Add(Me.TextBox56)
        Me.Panel1.Controls.Add(Me.TextBox41)
        Me.Panel1.Controls.Add(Me.TextBox42)
        Me.Panel1.Controls.Add(Me.TextBox43)
        Me.Panel1.Controls.Add(Me.TextBox44)
        Me.Panel1.Controls.Add(Me.TextBox45)
        Me.Panel1.Controls.Add(Me.TextBox46)
        Me.Panel1.Controls.Add(Me.TextBox47)
        Me.Panel1.Controls.Add(Me.TextBox48)
        Me.Panel1.Controls.Add(Me.TextBox33)
        Me.Panel1.Controls.Add(Me.TextBox34)
        Me.Panel1.Controls.Add(Me.TextBox35)
        Me.Panel1.Controls.Add(Me.TextBox36)
        Me.Panel1.Controls.Add(Me.TextBox37)
        Me.Panel1.Controls.Add(Me.TextBox38)
        Me.Panel1.Controls.Add(Me.TextBox39)
        Me.Panel1.Controls.Add(Me.TextBox40)
        Me.Panel1.Controls.Add(Me.TextBox25)
        Me.Panel1.Controls.Add(Me.TextBox26)
        Me.Panel1.Controls.Add(Me.TextBox27)
        Me.Panel1.Controls.Add(Me.TextBox28)
        Me.Panel1.Controls.Add(Me.TextBox29)
        Me.Panel1.Controls.Add(Me.TextBox30)
        Me.Panel1.Controls.Add(Me.TextBox31)
        Me.Panel1.Controls.Add(Me.TextBox32)
        Me.Panel1.Controls.Add(Me.TextBox17)
        Me.Panel1.Controls.Add(Me.TextBox18)
        Me.Panel1.Controls.Add(Me.TextBox19)
        Me.Panel1.Controls.Add(Me.TextBox20)
        Me.Panel1.Controls.Add(Me.TextBox21)
        Me.Panel1.Controls.Add(Me.TextBox22)
        Me.Panel1.Controls.Add(Me.TextBox23)
        Me.Panel1.Controls.Add(Me.TextBox24)
        Me.Panel1.Controls.Add(Me.TextBox9)
        Me.Panel1.Controls.Add(Me.TextBox10)
        Me.Panel1.Controls.Add(Me.TextBox11)
        Me.Panel1.Controls.Add(Me.TextBox12)
        Me.Panel1.Controls.Add(Me.TextBox13)
        Me.Panel1.Controls.Add(Me.TextBox14)
        Me.Panel1.Controls.Add(Me.TextBox15)
        Me.Panel1.Controls.Add(Me.TextBox16)
        Me.Panel1.Controls.Add(Me.TextBox8)
        Me.Panel1.Controls.Add(Me.TextBox7)
        Me.Panel1.Controls.Add(Me.TextBox6)
        Me.Panel1.Controls.Add(Me.TextBox5)
        Me.Panel1.Controls.Add(Me.TextBox4)
        Me.Panel1.Controls.Add(Me.TextBox3)
        Me.Panel1.Controls.Add(Me.TextBox2)
        Me.Panel1.Controls.Add(Me.TextBox1)
        Me.Panel1.Controls.Add(Me.Label18)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label11)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label1)
        Me.Panel1.Location = New System.Drawing.Point(52, 92)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(668, 416)
        Me.Panel1.TabIndex = 0
        'TextBox97
        Me.TextBox97.Location = New System.Drawing.Point(142, 368)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(51, 20)
        Me.TextBox97.TabIndex = 82
        'TextBox98
        Me.TextBox98.Location = New System.Drawing.Point(199, 368)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(51, 20)
        Me.TextBox98.TabIndex = 83
        'TextBox99
        Me.TextBox99.Location = New System.Drawing.Point(256, 368)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(51, 20)
        Me.TextBox99.TabIndex = 84
        'TextBox100
        Me.TextBox100.Location = New System.Drawing.Point(313, 368)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(51, 20)
        Me.TextBox100.TabIndex = 85
        'TextBox101
        Me.TextBox101.Location = New System.Drawing.Point(425, 368)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(51, 20)
        Me.TextBox101.TabIndex = 86
        'TextBox102
        Me.TextBox102.Location = New System.Drawing.Point(482, 368)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(51, 20)
        Me.TextBox102.TabIndex = 87
        'TextBox103
        Me.TextBox103.Location = New System.Drawing.Point(539, 368)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(51, 20)
        Me.TextBox103.TabIndex = 88
        'TextBox104
        Me.TextBox104.Location = New System.Drawing.Point(596, 368)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(51, 20)
        Me.TextBox104.TabIndex = 89
        'Label15
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(22, 369)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(104, 16)
        Me.Label15.TabIndex = 81
        Me.Label15.Text = "More Condence"
        'TextBox89
        Me.TextBox89.Location = New System.Drawing.Point(142, 344)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(51, 20)
        Me.TextBox89.TabIndex = 73
        'TextBox90
        Me.TextBox90.Location = New System.Drawing.Point(199, 344)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(51, 20)
        Me.TextBox90.TabIndex = 74
        'TextBox91
        Me.TextBox91.Location = New System.Drawing.Point(256, 344)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(51, 20)
        Me.TextBox91.TabIndex = 75
        'TextBox92
        Me.TextBox92.Location = New System.Drawing.Point(313, 344)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(51, 20)
        Me.TextBox92.TabIndex = 76
        'TextBox93
        Me.TextBox93.Location = New System.Drawing.Point(425, 344)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(51, 20)
        Me.TextBox93.TabIndex = 77
        'TextBox94
        Me.TextBox94.Location = New System.Drawing.Point(482, 344)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(51, 20)
        Me.TextBox94.TabIndex = 78
        'TextBox95
        Me.TextBox95.Location = New System.Drawing.Point(539, 344)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(51, 20)
        Me.TextBox95.TabIndex = 79
        'TextBox96
        Me.TextBox96.Location = New System.Drawing.Point(596, 344)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(51, 20)
        Me.TextBox96.TabIndex = 80
        'TextBox81
        Me.TextBox81.Location = New System.Drawing.Point(142, 321)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(51, 20)
        Me.TextBox81.TabIndex = 65
        'TextBox82
        Me.TextBox82.Location = New System.Drawing.Point(199, 321)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(51, 20)
        Me.TextBox82.TabIndex = 66
        'TextBox83
        Me.TextBox83.Location = New System.Drawing.Point(256, 321)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(51, 20)
        Me.TextBox83.TabIndex = 67
        'TextBox84
        Me.TextBox84.Location = New System.Drawing.Point(313, 321)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(51, 20)
        Me.TextBox84.TabIndex = 68
        'TextBox85
        Me.TextBox85.Location = New System.Drawing.Point(425, 321)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(51, 20)
        Me.TextBox85.TabIndex = 69
        'TextBox86
        Me.TextBox86.Location = New System.Drawing.Point(482, 321)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(51, 20)
        Me.TextBox86.TabIndex = 70
        'TextBox87
        Me.TextBox87.Location = New System.Drawing.Point(539, 321)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(51, 20)
        Me.TextBox87.TabIndex = 71
        'TextBox88
        Me.TextBox88.Location = New System.Drawing.Point(596, 321)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(51, 20)
        Me.TextBox88.TabIndex = 72
        'TextBox73
        Me.TextBox73.Location = New System.Drawing.Point(142, 297)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(51, 20)
        Me.TextBox73.TabIndex = 57
        'TextBox74
        Me.TextBox74.Location = New System.Drawing.Point(199, 297)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(51, 20)
        Me.TextBox74.TabIndex = 58
        'TextBox75
        Me.TextBox75.Location = New System.Drawing.Point(256, 297)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(51, 20)
        Me.TextBox75.TabIndex = 59
        'TextBox76
        Me.TextBox76.Location = New System.Drawing.Point(313, 297)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(51, 20)
        Me.TextBox76.TabIndex = 60
        'TextBox77
        Me.TextBox77.Location = New System.Drawing.Point(425, 297)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(51, 20)
        Me.TextBox77.TabIndex = 61
        'TextBox78
        Me.TextBox78.Location = New System.Drawing.Point(482, 298)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(51, 20)
        Me.TextBox78.TabIndex = 62
        'TextBox79
        Me.TextBox79.Location = New System.Drawing.Point(539, 297)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(51, 20)
        Me.TextBox79.TabIndex = 63
        'TextBox80
        Me.TextBox80.Location = New System.Drawing.Point(596, 297)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(51, 20)
        Me.TextBox80.TabIndex = 64
        'TextBox65
        Me.TextBox65.Location = New System.Drawing.Point(142, 273)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(51, 20)
        Me.TextBox65.TabIndex = 49
        'TextBox66
        Me.TextBox66.Location = New System.Drawing.Point(199, 273)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(51, 20)
        Me.TextBox66.TabIndex = 50
        'TextBox67
        Me.TextBox67.Location = New System.Drawing.Point(256, 273)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(51, 20)
        Me.TextBox67.TabIndex = 51
        'TextBox68
        Me.TextBox68.Location = New System.Drawing.Point(313, 273)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(51, 20)
        Me.TextBox68.TabIndex = 52
        'TextBox69
        Me.TextBox69.Location = New System.Drawing.Point(425, 273)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(51, 20)
        Me.TextBox69.TabIndex = 53
        'TextBox70
        Me.TextBox70.Location = New System.Drawing.Point(482, 273)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(51, 20)
        Me.TextBox70.TabIndex = 54
        'TextBox71
        Me.TextBox71.Location = New System.Drawing.Point(539, 273)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(51, 20)
        Me.TextBox71.TabIndex = 55
        'TextBox72
        Me.TextBox72.Location = New System.Drawing.Point(596, 273)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(51, 20)
        Me.TextBox72.TabIndex = 56
        'TextBox57
        Me.TextBox57.Location = New System.Drawing.Point(142, 248)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(51, 20)
        Me.TextBox57.TabIndex = 41
        'TextBox58
        Me.TextBox58.Location = New System.Drawing.Point(199, 248)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(51, 20)
        Me.TextBox58.TabIndex = 42
        'TextBox59
        Me.TextBox59.Location = New System.Drawing.Point(256, 248)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(51, 20)
        Me.TextBox59.TabIndex = 43
        'TextBox60
        Me.TextBox60.Location = New System.Drawing.Point(313, 248)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(51, 20)
        Me.TextBox60.TabIndex = 44
        'TextBox61
        Me.TextBox61.Location = New System.Drawing.Point(425, 248)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(51, 20)
        Me.TextBox61.TabIndex = 45
        'TextBox62
        Me.TextBox62.Location = New System.Drawing.Point(482, 248)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(51, 20)
        Me.TextBox62.TabIndex = 46
        'TextBox63
        Me.TextBox63.Location = New System.Drawing.Point(539, 248)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(51, 20)
        Me.TextBox63.TabIndex = 47
        'TextBox64
        Me.TextBox64.Location = New System.Drawing.Point(596, 248)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(51, 20)
        Me.TextBox64.TabIndex = 48
        'TextBox49
        Me.TextBox49.Location = New System.Drawing.Point(142, 224)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(51, 20)
        Me.TextBox49.TabIndex = 33
        'TextBox50
        Me.TextBox50.Location = New System.Drawing.Point(199, 224)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(51, 20)
        Me.TextBox50.TabIndex = 34
        'TextBox51
        Me.TextBox51.Location = New System.Drawing.Point(256, 224)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(51, 20)
        Me.TextBox51.TabIndex = 35
        'TextBox52
        Me.TextBox52.Location = New System.Drawing.Point(313, 224)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(51, 20)
        Me.TextBox52.TabIndex = 36
        'TextBox53
        Me.TextBox53.Location = New System.Drawing.Point(425, 224)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(51, 20)
        Me.TextBox53.TabIndex = 37
        'TextBox54
        Me.TextBox54.Location = New System.Drawing.Point(482, 224)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(51, 20)
        Me.TextBox54.TabIndex = 38
        'TextBox55
        Me.TextBox55.Location = New System.Drawing.Point(539, 224)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(51, 20)
        Me.TextBox55.TabIndex = 39
        'TextBox56
        Me.TextBox56.Location = New System.Drawing.Point(596, 224)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(51, 20)
        Me.TextBox56.TabIndex = 40
        'TextBox41
        Me.TextBox41.Location = New System.Drawing.Point(142, 199)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(51, 20)
        Me.TextBox41.TabIndex = 25
        'TextBox42
        Me.TextBox42.Location = New System.Drawing.Point(199, 199)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(51, 20)
        Me.TextBox42.TabIndex = 26
        'TextBox43
        Me.TextBox43.Location = New System.Drawing.Point(256, 199)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(51, 20)
        Me.TextBox43.TabIndex = 27
        'TextBox44
        Me.TextBox44.Location = New System.Drawing.Point(313, 199)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(51, 20)
        Me.TextBox44.TabIndex = 28
        'TextBox45
        Me.TextBox45.Location = New System.Drawing.Point(425, 199)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(51, 20)
        Me.TextBox45.TabIndex = 29
        'TextBox46
        Me.TextBox46.Location = New System.Drawing.Point(482, 199)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(51, 20)
        Me.TextBox46.TabIndex = 30
        'TextBox47
        Me.TextBox47.Location = New System.Drawing.Point(539, 199)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(51, 20)
        Me.TextBox47.TabIndex = 31
        'TextBox48
        Me.TextBox48.Location = New System.Drawing.Point(596, 199)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(51, 20)
        Me.TextBox48.TabIndex = 32
        'TextBox33
        Me.TextBox33.Location = New System.Drawing.Point(142, 139)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(51, 20)
        Me.TextBox33.TabIndex = 21
        'TextBox34
        Me.TextBox34.Location = New System.Drawing.Point(199, 139)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(51, 20)
        Me.TextBox34.TabIndex = 22
        'TextBox35
        Me.TextBox35.Location = New System.Drawing.Point(256, 139)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(51, 20)
        Me.TextBox35.TabIndex = 23
        'TextBox36
        Me.TextBox36.Location = New System.Drawing.Point(313, 139)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(51, 20)
        Me.TextBox36.TabIndex = 24
        'TextBox37
        Me.TextBox37.Location = New System.Drawing.Point(425, 139)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(51, 20)
        Me.TextBox37.TabIndex = 56
        Me.TextBox37.Visible = False
        'TextBox38
        Me.TextBox38.Location = New System.Drawing.Point(482, 139)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(51, 20)
        Me.TextBox38.TabIndex = 55
        Me.TextBox38.Visible = False
        'TextBox39
        Me.TextBox39.Location = New System.Drawing.Point(539, 139)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(51, 20)
        Me.TextBox39.TabIndex = 54
        Me.TextBox39.Visible = False
        'TextBox40
        Me.TextBox40.Location = New System.Drawing.Point(596, 139)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(51, 20)
        Me.TextBox40.TabIndex = 53
        Me.TextBox40.Visible = False
        'TextBox25
        Me.TextBox25.Location = New System.Drawing.Point(142, 114)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(51, 20)
        Me.TextBox25.TabIndex = 17
        'TextBox26
        Me.TextBox26.Location = New System.Drawing.Point(199, 114)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(51, 20)
        Me.TextBox26.TabIndex = 18
        'TextBox27
        Me.TextBox27.Location = New System.Drawing.Point(256, 114)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(51, 20)
        Me.TextBox27.TabIndex = 19
        'TextBox28
        Me.TextBox28.Location = New System.Drawing.Point(313, 114)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(51, 20)
        Me.TextBox28.TabIndex = 20
        'TextBox29
        Me.TextBox29.Location = New System.Drawing.Point(425, 114)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(51, 20)
        Me.TextBox29.TabIndex = 48
        Me.TextBox29.Visible = False
        'TextBox30
        Me.TextBox30.Location = New System.Drawing.Point(482, 114)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(51, 20)
        Me.TextBox30.TabIndex = 47
        Me.TextBox30.Visible = False
        'TextBox31
        Me.TextBox31.Location = New System.Drawing.Point(539, 114)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(51, 20)
        Me.TextBox31.TabIndex = 46
        Me.TextBox31.Visible = False
        'TextBox32
        Me.TextBox32.Location = New System.Drawing.Point(596, 114)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(51, 20)
        Me.TextBox32.TabIndex = 45
        Me.TextBox32.Visible = False
        'TextBox17
        Me.TextBox17.Location = New System.Drawing.Point(142, 88)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(51, 20)
        Me.TextBox17.TabIndex = 13
        'TextBox18
        Me.TextBox18.Location = New System.Drawing.Point(199, 88)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(51, 20)
        Me.TextBox18.TabIndex = 14
        'TextBox19
        Me.TextBox19.Location = New System.Drawing.Point(256, 88)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(51, 20)
        Me.TextBox19.TabIndex = 15
        'TextBox20
        Me.TextBox20.Location = New System.Drawing.Point(313, 88)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(51, 20)
        Me.TextBox20.TabIndex = 16
        'TextBox21
        Me.TextBox21.Location = New System.Drawing.Point(425, 88)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(51, 20)
        Me.TextBox21.TabIndex = 40
        Me.TextBox21.Visible = False
        'TextBox22
        Me.TextBox22.Location = New System.Drawing.Point(482, 88)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(51, 20)
        Me.TextBox22.TabIndex = 39
        Me.TextBox22.Visible = False
        'TextBox23
        Me.TextBox23.Location = New System.Drawing.Point(539, 88)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(51, 20)
        Me.TextBox23.TabIndex = 38
        Me.TextBox23.Visible = False
        'TextBox24
        Me.TextBox24.Location = New System.Drawing.Point(596, 88)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(51, 20)
        Me.TextBox24.TabIndex = 37
        Me.TextBox24.Visible = False
        'TextBox9
        Me.TextBox9.Location = New System.Drawing.Point(142, 63)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(51, 20)
        Me.TextBox9.TabIndex = 9
        'TextBox10
        Me.TextBox10.Location = New System.Drawing.Point(199, 63)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(51, 20)
        Me.TextBox10.TabIndex = 10
        'TextBox11
        Me.TextBox11.Location = New System.Drawing.Point(256, 63)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(51, 20)
        Me.TextBox11.TabIndex = 11
        'TextBox12
        Me.TextBox12.Location = New System.Drawing.Point(313, 63)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(51, 20)
        Me.TextBox12.TabIndex = 12
        'TextBox13
        Me.TextBox13.Location = New System.Drawing.Point(425, 63)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(51, 20)
        Me.TextBox13.TabIndex = 32
        Me.TextBox13.Visible = False
        'TextBox14
        Me.TextBox14.Location = New System.Drawing.Point(482, 63)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(51, 20)
        Me.TextBox14.TabIndex = 31
        Me.TextBox14.Visible = False
        'TextBox15
        Me.TextBox15.Location = New System.Drawing.Point(539, 63)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(51, 20)
        Me.TextBox15.TabIndex = 30
        Me.TextBox15.Visible = False
        'TextBox16
        Me.TextBox16.Location = New System.Drawing.Point(596, 63)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(51, 20)
        Me.TextBox16.TabIndex = 29
        Me.TextBox16.Visible = False
        'TextBox8
        Me.TextBox8.Location = New System.Drawing.Point(541, 26)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(51, 20)
        Me.TextBox8.TabIndex = 8
        'TextBox7
        Me.TextBox7.Location = New System.Drawing.Point(484, 26)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(51, 20)
        Me.TextBox7.TabIndex = 7
        'TextBox6
        Me.TextBox6.Location = New System.Drawing.Point(427, 26)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(51, 20)
        Me.TextBox6.TabIndex = 6
        'TextBox5
        Me.TextBox5.Location = New System.Drawing.Point(370, 26)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(51, 20)
        Me.TextBox5.TabIndex = 5
        'TextBox4
        Me.TextBox4.Location = New System.Drawing.Point(313, 26)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(51, 20)
        Me.TextBox4.TabIndex = 4
        'TextBox3
        Me.TextBox3.Location = New System.Drawing.Point(256, 26)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(51, 20)
        Me.TextBox3.TabIndex = 3
        'TextBox2
        Me.TextBox2.Location = New System.Drawing.Point(199, 26)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(51, 20)
        Me.TextBox2.TabIndex = 2
        'TextBox1
        Me.TextBox1.Location = New System.Drawing.Point(142, 26)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(51, 20)
        Me.TextBox1.TabIndex = 1
        'Label18
        Me.Label18.AutoSize = True
        Me.Label18.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.Location = New System.Drawing.Point(495, 178)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(38, 18)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "OFF"
        'Label14
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(242, 178)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(31, 18)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "ON"
        'Label12
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(22, 345)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(81, 16)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "Super Script"
        'Label11
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(22, 322)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(89, 16)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "Double Width"
        'Label10
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(22, 298)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(60, 16)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "Reverse"
        'Label9
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(22, 274)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 16)
        Me.Label9.TabIndex = 9
        Me.Label9.Text = "Underline"
        'Label8
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(22, 249)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(70, 16)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "Condence"
        'Label7
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(22, 225)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 16)
        Me.Label7.TabIndex = 7
        Me.Label7.Text = "Italic"
        'Label6
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(22, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(36, 16)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "Bold"
        'Label5
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(22, 142)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(97, 16)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "Skip Over Perf."
        'Label4
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(22, 117)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(84, 16)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "Page Length"
        'Label3
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(22, 91)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 16)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "Top Margin"
        'Label2
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(22, 66)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(73, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Left Margin"
        'Label1
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(22, 29)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(55, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Initialize"
        'Panel2
        Me.Panel2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Panel2.Controls.Add(Me.Button2)
        Me.Panel2.Controls.Add(Me.Label13)
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel2.Location = New System.Drawing.Point(0, 0)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(792, 66)
        Me.Panel2.TabIndex = 1
        'Label13
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(335, 9)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(144, 36)
        Me.Label13.TabIndex = 117
        Me.Label13.Text = "  PRINTER SETUP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Dot Matrix Printer)"
        'Button1
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(628, 526)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 54)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "&SAVE"
        Me.Button1.UseVisualStyleBackColor = False
        'Button2
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.White
        Me.Button2.Location = New System.Drawing.Point(710, 15)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(70, 36)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "E&XIT"
        Me.Button2.UseVisualStyleBackColor = False
        'UserControl11
        Me.UserControl11.Location = New System.Drawing.Point(730, 536)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(8, 17)
        Me.UserControl11.TabIndex = 4
        'Form6
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(792, 592)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UserControl11)
        Me.Name = "Form6"
        Me.WindowState = System.Windows.Forms.FormWindowState.Maximized
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.Panel2.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
