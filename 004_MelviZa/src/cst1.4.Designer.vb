<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class cst1
    Inherits System.Windows.Forms.Form

    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label59 As System.Windows.Forms.Label
    Friend WithEvents Label60 As System.Windows.Forms.Label
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents Label85 As System.Windows.Forms.Label

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label10 = New System.Windows.Forms.Label
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button13 = New System.Windows.Forms.Button
        Me.UserControl11 = New EscapeSeq.UserControl1
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.T1 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.TLA = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TLB = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TLC = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TLD = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TLE = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TLF = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TLTOT = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TBAL1 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TBA = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.TBB = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.TBC = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.TBD = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.TBE = New System.Windows.Forms.TextBox
        Me.Label19 = New System.Windows.Forms.Label
        Me.TBF = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TBTOT = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label33 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.Label47 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label49 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.Label51 = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.Label53 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.TextBox53 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.Label77 = New System.Windows.Forms.Label
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker
        Me.Label79 = New System.Windows.Forms.Label
        Me.txtSubDt = New System.Windows.Forms.MaskedTextBox
        Me.Label78 = New System.Windows.Forms.Label
        Me.txtBnkNm = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.date1 = New System.Windows.Forms.DateTimePicker
        Me.Label74 = New System.Windows.Forms.Label
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.date2 = New System.Windows.Forms.DateTimePicker
        Me.Label76 = New System.Windows.Forms.Label
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.date3 = New System.Windows.Forms.DateTimePicker
        Me.Label80 = New System.Windows.Forms.Label
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.date4 = New System.Windows.Forms.DateTimePicker
        Me.Label81 = New System.Windows.Forms.Label
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.Label83 = New System.Windows.Forms.Label
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.Panel3.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(8, 8)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(375, 13)
        Me.Label10.TabIndex = 0
        Me.Label10.Text = "FORM III (B)  -  RETURN OF INTER-STATE SALES (C.S.T.)"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(CType(CType(150, Byte), Integer), CType(CType(237, Byte), Integer), CType(CType(169, Byte), Integer))
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(386, 4)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(80, 26)
        Me.Button1.TabIndex = 1
        Me.Button1.Text = "F10 &SAVE"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.Button13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button13.Location = New System.Drawing.Point(472, 4)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(80, 26)
        Me.Button13.TabIndex = 2
        Me.Button13.Text = "&PRINT"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(554, 8)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(9, 22)
        Me.UserControl11.TabIndex = 3
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.Label1)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.TextBox68)
        Me.Panel3.Controls.Add(Me.T1)
        Me.Panel3.Location = New System.Drawing.Point(4, 34)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(548, 28)
        Me.Panel3.TabIndex = 4
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(4, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(193, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "1.  Gross Turnover of Sales"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(250, 7)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(64, 13)
        Me.Label11.TabIndex = 1
        Me.Label11.Text = "Return No."
        '
        'TextBox68
        '
        Me.TextBox68.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox68.ReadOnly = True
        Me.TextBox68.TabStop = False
        Me.TextBox68.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox68.Location = New System.Drawing.Point(316, 4)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(50, 20)
        Me.TextBox68.TabIndex = 2
        '
        'T1
        '
        Me.T1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.T1.Location = New System.Drawing.Point(436, 4)
        Me.T1.Name = "T1"
        Me.T1.Size = New System.Drawing.Size(100, 20)
        Me.T1.TabIndex = 3
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.Label3)
        Me.Panel1.Controls.Add(Me.TLA)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Controls.Add(Me.TLB)
        Me.Panel1.Controls.Add(Me.Label5)
        Me.Panel1.Controls.Add(Me.TLC)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TLD)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.TLE)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.TLF)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.TLTOT)
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Location = New System.Drawing.Point(4, 64)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(548, 178)
        Me.Panel1.TabIndex = 5
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(4, 4)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(60, 13)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Deduct :"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(16, 25)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(232, 13)
        Me.Label3.TabIndex = 1
        Me.Label3.Text = "A)  Turnover of sales within the State"
        '
        'TLA
        '
        Me.TLA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TLA.Location = New System.Drawing.Point(435, 22)
        Me.TLA.Name = "TLA"
        Me.TLA.Size = New System.Drawing.Size(100, 20)
        Me.TLA.TabIndex = 2
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(16, 47)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(292, 13)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "B)  Turnover of sales of goods outside the State"
        '
        'TLB
        '
        Me.TLB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TLB.Location = New System.Drawing.Point(435, 44)
        Me.TLB.Name = "TLB"
        Me.TLB.Size = New System.Drawing.Size(100, 20)
        Me.TLB.TabIndex = 4
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(16, 69)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(418, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "C)  Sales of goods in the course of export out of / import into India"
        '
        'TLC
        '
        Me.TLC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TLC.Location = New System.Drawing.Point(435, 66)
        Me.TLC.Name = "TLC"
        Me.TLC.Size = New System.Drawing.Size(100, 20)
        Me.TLC.TabIndex = 6
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(16, 91)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(478, 13)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "D)  Inter-State sales of goods covered by schedule-1 or fully exempted u/s 5(2)"
        '
        'TLD
        '
        Me.TLD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TLD.Location = New System.Drawing.Point(435, 88)
        Me.TLD.Name = "TLD"
        Me.TLD.Size = New System.Drawing.Size(100, 20)
        Me.TLD.TabIndex = 8
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(16, 113)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(358, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "E)  Inter-State sales on which tax is not leviable u/s 9(1)"
        '
        'TLE
        '
        Me.TLE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TLE.Location = New System.Drawing.Point(435, 110)
        Me.TLE.Name = "TLE"
        Me.TLE.Size = New System.Drawing.Size(100, 20)
        Me.TLE.TabIndex = 10
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(16, 135)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(262, 13)
        Me.Label8.TabIndex = 11
        Me.Label8.Text = "F)  Sales to Special Economic Zone u/s 8(6)"
        '
        'TLF
        '
        Me.TLF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TLF.Location = New System.Drawing.Point(435, 132)
        Me.TLF.Name = "TLF"
        Me.TLF.Size = New System.Drawing.Size(100, 20)
        Me.TLF.TabIndex = 12
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(16, 161)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(116, 13)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "Total deductions"
        '
        'TLTOT
        '
        Me.TLTOT.BackColor = System.Drawing.Color.SeaShell
        Me.TLTOT.ReadOnly = True
        Me.TLTOT.TabStop = False
        Me.TLTOT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TLTOT.Location = New System.Drawing.Point(435, 158)
        Me.TLTOT.Name = "TLTOT"
        Me.TLTOT.Size = New System.Drawing.Size(100, 20)
        Me.TLTOT.TabIndex = 14
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.Label12)
        Me.GroupBox1.Controls.Add(Me.TBAL1)
        Me.GroupBox1.Controls.Add(Me.Label13)
        Me.GroupBox1.Controls.Add(Me.Label14)
        Me.GroupBox1.Controls.Add(Me.TBA)
        Me.GroupBox1.Controls.Add(Me.Label15)
        Me.GroupBox1.Controls.Add(Me.TBB)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.TBC)
        Me.GroupBox1.Controls.Add(Me.Label17)
        Me.GroupBox1.Controls.Add(Me.TBD)
        Me.GroupBox1.Controls.Add(Me.Label18)
        Me.GroupBox1.Controls.Add(Me.TBE)
        Me.GroupBox1.Controls.Add(Me.Label19)
        Me.GroupBox1.Controls.Add(Me.TBF)
        Me.GroupBox1.Controls.Add(Me.Label20)
        Me.GroupBox1.Controls.Add(Me.TBTOT)
        Me.GroupBox1.Controls.Add(Me.Label21)
        Me.GroupBox1.Controls.Add(Me.TextBox12)
        Me.GroupBox1.Controls.Add(Me.Label22)
        Me.GroupBox1.Controls.Add(Me.TextBox13)
        Me.GroupBox1.Controls.Add(Me.Label23)
        Me.GroupBox1.Controls.Add(Me.TextBox14)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Maroon
        Me.GroupBox1.Location = New System.Drawing.Point(4, 246)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(548, 296)
        Me.GroupBox1.TabIndex = 6
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "TAXABLE INTER-STATE SALES"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(8, 20)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(396, 13)
        Me.Label12.TabIndex = 0
        Me.Label12.Text = "2.  Balance : Inter-State sales on which tax is leviable"
        '
        'TBAL1
        '
        Me.TBAL1.BackColor = System.Drawing.Color.SeaShell
        Me.TBAL1.ReadOnly = True
        Me.TBAL1.TabStop = False
        Me.TBAL1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TBAL1.Location = New System.Drawing.Point(432, 17)
        Me.TBAL1.Name = "TBAL1"
        Me.TBAL1.Size = New System.Drawing.Size(100, 20)
        Me.TBAL1.TabIndex = 1
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(8, 42)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(60, 13)
        Me.Label13.TabIndex = 2
        Me.Label13.Text = "Deduct :"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(20, 63)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(412, 13)
        Me.Label14.TabIndex = 3
        Me.Label14.Text = "A)  Cost of freight, delivery or installation, if separately charged"
        '
        'TBA
        '
        Me.TBA.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TBA.Location = New System.Drawing.Point(432, 60)
        Me.TBA.Name = "TBA"
        Me.TBA.Size = New System.Drawing.Size(100, 20)
        Me.TBA.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(20, 85)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(352, 13)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "B)  Value of goods returned within six months u/s 8A(1)(b)"
        '
        'TBB
        '
        Me.TBB.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TBB.Location = New System.Drawing.Point(432, 82)
        Me.TBB.Name = "TBB"
        Me.TBB.Size = New System.Drawing.Size(100, 20)
        Me.TBB.TabIndex = 6
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(20, 107)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(292, 13)
        Me.Label16.TabIndex = 7
        Me.Label16.Text = "C)  Inter-State sales on which no tax is payable"
        '
        'TBC
        '
        Me.TBC.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TBC.Location = New System.Drawing.Point(432, 104)
        Me.TBC.Name = "TBC"
        Me.TBC.Size = New System.Drawing.Size(100, 20)
        Me.TBC.TabIndex = 8
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(20, 129)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(184, 13)
        Me.Label17.TabIndex = 9
        Me.Label17.Text = "D)  Inter-State sales u/s 6(2)"
        '
        'TBD
        '
        Me.TBD.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TBD.Location = New System.Drawing.Point(432, 126)
        Me.TBD.Name = "TBD"
        Me.TBD.Size = New System.Drawing.Size(100, 20)
        Me.TBD.TabIndex = 10
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(20, 151)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(142, 13)
        Me.Label18.TabIndex = 11
        Me.Label18.Text = "E)  Sales made u/s 6(3)"
        '
        'TBE
        '
        Me.TBE.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TBE.Location = New System.Drawing.Point(432, 148)
        Me.TBE.Name = "TBE"
        Me.TBE.Size = New System.Drawing.Size(100, 20)
        Me.TBE.TabIndex = 12
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(20, 173)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(262, 13)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "F)  Sales to Special Economic Zone u/s 8(6)"
        '
        'TBF
        '
        Me.TBF.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TBF.Location = New System.Drawing.Point(432, 170)
        Me.TBF.Name = "TBF"
        Me.TBF.Size = New System.Drawing.Size(100, 20)
        Me.TBF.TabIndex = 14
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.Location = New System.Drawing.Point(20, 197)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(116, 13)
        Me.Label20.TabIndex = 15
        Me.Label20.Text = "Total deductions"
        '
        'TBTOT
        '
        Me.TBTOT.BackColor = System.Drawing.Color.SeaShell
        Me.TBTOT.ReadOnly = True
        Me.TBTOT.TabStop = False
        Me.TBTOT.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TBTOT.Location = New System.Drawing.Point(432, 194)
        Me.TBTOT.Name = "TBTOT"
        Me.TBTOT.Size = New System.Drawing.Size(100, 20)
        Me.TBTOT.TabIndex = 16
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(8, 221)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(249, 13)
        Me.Label21.TabIndex = 17
        Me.Label21.Text = "3.  Total Taxable Inter-State sales"
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox12.ReadOnly = True
        Me.TextBox12.TabStop = False
        Me.TextBox12.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox12.Location = New System.Drawing.Point(432, 218)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(100, 20)
        Me.TextBox12.TabIndex = 18
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(20, 243)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(190, 13)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "Deduct : Deduction u/s 8A(1)(a)"
        '
        'TextBox13
        '
        Me.TextBox13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox13.Location = New System.Drawing.Point(432, 240)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(100, 20)
        Me.TextBox13.TabIndex = 20
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(8, 265)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(235, 13)
        Me.Label23.TabIndex = 21
        Me.Label23.Text = "4.  Net Taxable Inter-State sales"
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox14.ReadOnly = True
        Me.TextBox14.TabStop = False
        Me.TextBox14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox14.Location = New System.Drawing.Point(432, 262)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(100, 20)
        Me.TextBox14.TabIndex = 22
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.Maroon
        Me.Label24.Location = New System.Drawing.Point(180, 550)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(228, 13)
        Me.Label24.TabIndex = 7
        Me.Label24.Text = "CALCULATION OF CENTRAL SALES TAX"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(8, 570)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(186, 13)
        Me.Label25.TabIndex = 8
        Me.Label25.Text = "A.  Sales taxable u/s 8(1)"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.Location = New System.Drawing.Point(280, 570)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(242, 13)
        Me.Label26.TabIndex = 9
        Me.Label26.Text = "B.  Sales taxable u/s 8(2) / 8(2A)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(8, 588)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(22, 13)
        Me.Label27.TabIndex = 10
        Me.Label27.Text = "Sr."
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(32, 588)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(40, 13)
        Me.Label28.TabIndex = 11
        Me.Label28.Text = "Rate %"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(86, 588)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(52, 13)
        Me.Label29.TabIndex = 12
        Me.Label29.Text = "Turnover"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(182, 588)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(22, 13)
        Me.Label30.TabIndex = 13
        Me.Label30.Text = "Tax"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(280, 588)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(22, 13)
        Me.Label31.TabIndex = 14
        Me.Label31.Text = "Sr."
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(304, 588)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(40, 13)
        Me.Label32.TabIndex = 15
        Me.Label32.Text = "Rate %"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(358, 588)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(52, 13)
        Me.Label33.TabIndex = 16
        Me.Label33.Text = "Turnover"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(454, 588)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(22, 13)
        Me.Label34.TabIndex = 17
        Me.Label34.Text = "Tax"
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(10, 607)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(16, 13)
        Me.Label35.TabIndex = 18
        Me.Label35.Text = "1."
        '
        'TextBox1
        '
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox1.Location = New System.Drawing.Point(30, 604)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(50, 20)
        Me.TextBox1.TabIndex = 19
        '
        'TextBox2
        '
        Me.TextBox2.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox2.Location = New System.Drawing.Point(84, 604)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(92, 20)
        Me.TextBox2.TabIndex = 20
        '
        'TextBox3
        '
        Me.TextBox3.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox3.Location = New System.Drawing.Point(180, 604)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(92, 20)
        Me.TextBox3.TabIndex = 21
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(10, 629)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(16, 13)
        Me.Label36.TabIndex = 22
        Me.Label36.Text = "2."
        '
        'TextBox4
        '
        Me.TextBox4.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox4.Location = New System.Drawing.Point(30, 626)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(50, 20)
        Me.TextBox4.TabIndex = 23
        '
        'TextBox5
        '
        Me.TextBox5.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox5.Location = New System.Drawing.Point(84, 626)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(92, 20)
        Me.TextBox5.TabIndex = 24
        '
        'TextBox6
        '
        Me.TextBox6.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox6.Location = New System.Drawing.Point(180, 626)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(92, 20)
        Me.TextBox6.TabIndex = 25
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(10, 651)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(16, 13)
        Me.Label37.TabIndex = 26
        Me.Label37.Text = "3."
        '
        'TextBox7
        '
        Me.TextBox7.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox7.Location = New System.Drawing.Point(30, 648)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(50, 20)
        Me.TextBox7.TabIndex = 27
        '
        'TextBox8
        '
        Me.TextBox8.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox8.Location = New System.Drawing.Point(84, 648)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(92, 20)
        Me.TextBox8.TabIndex = 28
        '
        'TextBox9
        '
        Me.TextBox9.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox9.Location = New System.Drawing.Point(180, 648)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(92, 20)
        Me.TextBox9.TabIndex = 29
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(10, 673)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(16, 13)
        Me.Label38.TabIndex = 30
        Me.Label38.Text = "4."
        '
        'TextBox10
        '
        Me.TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox10.Location = New System.Drawing.Point(30, 670)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(50, 20)
        Me.TextBox10.TabIndex = 31
        '
        'TextBox11
        '
        Me.TextBox11.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox11.Location = New System.Drawing.Point(84, 670)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(92, 20)
        Me.TextBox11.TabIndex = 32
        '
        'TextBox15
        '
        Me.TextBox15.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox15.Location = New System.Drawing.Point(180, 670)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(92, 20)
        Me.TextBox15.TabIndex = 33
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(10, 695)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(16, 13)
        Me.Label39.TabIndex = 34
        Me.Label39.Text = "5."
        '
        'TextBox16
        '
        Me.TextBox16.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox16.Location = New System.Drawing.Point(30, 692)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(50, 20)
        Me.TextBox16.TabIndex = 35
        '
        'TextBox17
        '
        Me.TextBox17.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox17.Location = New System.Drawing.Point(84, 692)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(92, 20)
        Me.TextBox17.TabIndex = 36
        '
        'TextBox18
        '
        Me.TextBox18.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox18.Location = New System.Drawing.Point(180, 692)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(92, 20)
        Me.TextBox18.TabIndex = 37
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(282, 607)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(16, 13)
        Me.Label40.TabIndex = 38
        Me.Label40.Text = "1."
        '
        'TextBox19
        '
        Me.TextBox19.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox19.Location = New System.Drawing.Point(302, 604)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(50, 20)
        Me.TextBox19.TabIndex = 39
        '
        'TextBox20
        '
        Me.TextBox20.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox20.Location = New System.Drawing.Point(356, 604)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(92, 20)
        Me.TextBox20.TabIndex = 40
        '
        'TextBox21
        '
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox21.Location = New System.Drawing.Point(452, 604)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(92, 20)
        Me.TextBox21.TabIndex = 41
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(282, 629)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(16, 13)
        Me.Label41.TabIndex = 42
        Me.Label41.Text = "2."
        '
        'TextBox22
        '
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox22.Location = New System.Drawing.Point(302, 626)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(50, 20)
        Me.TextBox22.TabIndex = 43
        '
        'TextBox23
        '
        Me.TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox23.Location = New System.Drawing.Point(356, 626)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(92, 20)
        Me.TextBox23.TabIndex = 44
        '
        'TextBox24
        '
        Me.TextBox24.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox24.Location = New System.Drawing.Point(452, 626)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(92, 20)
        Me.TextBox24.TabIndex = 45
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(282, 651)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(16, 13)
        Me.Label42.TabIndex = 46
        Me.Label42.Text = "3."
        '
        'TextBox25
        '
        Me.TextBox25.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox25.Location = New System.Drawing.Point(302, 648)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(50, 20)
        Me.TextBox25.TabIndex = 47
        '
        'TextBox26
        '
        Me.TextBox26.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox26.Location = New System.Drawing.Point(356, 648)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(92, 20)
        Me.TextBox26.TabIndex = 48
        '
        'TextBox27
        '
        Me.TextBox27.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox27.Location = New System.Drawing.Point(452, 648)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(92, 20)
        Me.TextBox27.TabIndex = 49
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(282, 673)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(16, 13)
        Me.Label43.TabIndex = 50
        Me.Label43.Text = "4."
        '
        'TextBox28
        '
        Me.TextBox28.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox28.Location = New System.Drawing.Point(302, 670)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(50, 20)
        Me.TextBox28.TabIndex = 51
        '
        'TextBox29
        '
        Me.TextBox29.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox29.Location = New System.Drawing.Point(356, 670)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(92, 20)
        Me.TextBox29.TabIndex = 52
        '
        'TextBox30
        '
        Me.TextBox30.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox30.Location = New System.Drawing.Point(452, 670)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(92, 20)
        Me.TextBox30.TabIndex = 53
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(282, 695)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(16, 13)
        Me.Label44.TabIndex = 54
        Me.Label44.Text = "5."
        '
        'TextBox31
        '
        Me.TextBox31.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox31.Location = New System.Drawing.Point(302, 692)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(50, 20)
        Me.TextBox31.TabIndex = 55
        '
        'TextBox32
        '
        Me.TextBox32.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox32.Location = New System.Drawing.Point(356, 692)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(92, 20)
        Me.TextBox32.TabIndex = 56
        '
        'TextBox33
        '
        Me.TextBox33.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox33.Location = New System.Drawing.Point(452, 692)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(92, 20)
        Me.TextBox33.TabIndex = 57
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.Location = New System.Drawing.Point(8, 725)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(284, 13)
        Me.Label45.TabIndex = 58
        Me.Label45.Text = "5.  Value of goods transferred u/s 6A(1)"
        '
        'TextBox34
        '
        Me.TextBox34.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox34.Location = New System.Drawing.Point(440, 722)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(100, 20)
        Me.TextBox34.TabIndex = 59
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(8, 752)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(242, 13)
        Me.Label46.TabIndex = 60
        Me.Label46.Text = "6.  Amount of Forms for the period"
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(10, 770)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(28, 13)
        Me.Label47.TabIndex = 61
        Me.Label47.Text = "Form"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(48, 770)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(64, 13)
        Me.Label48.TabIndex = 62
        Me.Label48.Text = "Forms used"
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(144, 770)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(88, 13)
        Me.Label49.TabIndex = 63
        Me.Label49.Text = "Value of goods"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(282, 770)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(28, 13)
        Me.Label50.TabIndex = 64
        Me.Label50.Text = "Form"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(320, 770)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(64, 13)
        Me.Label51.TabIndex = 65
        Me.Label51.Text = "Forms used"
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(416, 770)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(88, 13)
        Me.Label52.TabIndex = 66
        Me.Label52.Text = "Value of goods"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.Location = New System.Drawing.Point(16, 789)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(11, 13)
        Me.Label53.TabIndex = 67
        Me.Label53.Text = "C"
        '
        'TextBox35
        '
        Me.TextBox35.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox35.Location = New System.Drawing.Point(48, 786)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(92, 20)
        Me.TextBox35.TabIndex = 68
        '
        'TextBox36
        '
        Me.TextBox36.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox36.Location = New System.Drawing.Point(144, 786)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(92, 20)
        Me.TextBox36.TabIndex = 69
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.Location = New System.Drawing.Point(16, 811)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(18, 13)
        Me.Label54.TabIndex = 70
        Me.Label54.Text = "EI"
        '
        'TextBox37
        '
        Me.TextBox37.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox37.Location = New System.Drawing.Point(48, 808)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(92, 20)
        Me.TextBox37.TabIndex = 71
        '
        'TextBox38
        '
        Me.TextBox38.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox38.Location = New System.Drawing.Point(144, 808)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(92, 20)
        Me.TextBox38.TabIndex = 72
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.Location = New System.Drawing.Point(16, 833)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(25, 13)
        Me.Label55.TabIndex = 73
        Me.Label55.Text = "EII"
        '
        'TextBox39
        '
        Me.TextBox39.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox39.Location = New System.Drawing.Point(48, 830)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(92, 20)
        Me.TextBox39.TabIndex = 74
        '
        'TextBox40
        '
        Me.TextBox40.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox40.Location = New System.Drawing.Point(144, 830)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(92, 20)
        Me.TextBox40.TabIndex = 75
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.Location = New System.Drawing.Point(288, 789)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(11, 13)
        Me.Label56.TabIndex = 76
        Me.Label56.Text = "F"
        '
        'TextBox41
        '
        Me.TextBox41.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox41.Location = New System.Drawing.Point(320, 786)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(92, 20)
        Me.TextBox41.TabIndex = 77
        '
        'TextBox42
        '
        Me.TextBox42.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox42.Location = New System.Drawing.Point(416, 786)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(92, 20)
        Me.TextBox42.TabIndex = 78
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.Location = New System.Drawing.Point(288, 811)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(11, 13)
        Me.Label57.TabIndex = 79
        Me.Label57.Text = "H"
        '
        'TextBox43
        '
        Me.TextBox43.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox43.Location = New System.Drawing.Point(320, 808)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(92, 20)
        Me.TextBox43.TabIndex = 80
        '
        'TextBox44
        '
        Me.TextBox44.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox44.Location = New System.Drawing.Point(416, 808)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(92, 20)
        Me.TextBox44.TabIndex = 81
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.Location = New System.Drawing.Point(288, 833)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(11, 13)
        Me.Label58.TabIndex = 82
        Me.Label58.Text = "I"
        '
        'TextBox45
        '
        Me.TextBox45.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox45.Location = New System.Drawing.Point(320, 830)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(92, 20)
        Me.TextBox45.TabIndex = 83
        '
        'TextBox46
        '
        Me.TextBox46.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox46.Location = New System.Drawing.Point(416, 830)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(92, 20)
        Me.TextBox46.TabIndex = 84
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.Location = New System.Drawing.Point(8, 862)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(172, 13)
        Me.Label59.TabIndex = 85
        Me.Label59.Text = "7.  Total Amount Payable"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(20, 885)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(76, 13)
        Me.Label60.TabIndex = 86
        Me.Label60.Text = "(i)   C.S.T."
        '
        'TextBox47
        '
        Me.TextBox47.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox47.Location = New System.Drawing.Point(440, 882)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(100, 20)
        Me.TextBox47.TabIndex = 87
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(20, 907)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(88, 13)
        Me.Label61.TabIndex = 88
        Me.Label61.Text = "(ii)  Interest"
        '
        'TextBox48
        '
        Me.TextBox48.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox48.Location = New System.Drawing.Point(440, 904)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(100, 20)
        Me.TextBox48.TabIndex = 89
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(20, 929)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(82, 13)
        Me.Label62.TabIndex = 90
        Me.Label62.Text = "(iii) Penalty"
        '
        'TextBox49
        '
        Me.TextBox49.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox49.Location = New System.Drawing.Point(440, 926)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(100, 20)
        Me.TextBox49.TabIndex = 91
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.Location = New System.Drawing.Point(20, 951)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(39, 13)
        Me.Label63.TabIndex = 92
        Me.Label63.Text = "Total"
        '
        'TextBox50
        '
        Me.TextBox50.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox50.ReadOnly = True
        Me.TextBox50.TabStop = False
        Me.TextBox50.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox50.Location = New System.Drawing.Point(440, 948)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(100, 20)
        Me.TextBox50.TabIndex = 93
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(20, 973)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(358, 13)
        Me.Label64.TabIndex = 94
        Me.Label64.Text = "Less : Amount of tax credit adjusted against local purchase"
        '
        'TextBox51
        '
        Me.TextBox51.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox51.Location = New System.Drawing.Point(440, 970)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(100, 20)
        Me.TextBox51.TabIndex = 95
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(8, 995)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(179, 13)
        Me.Label65.TabIndex = 96
        Me.Label65.Text = "8.   Total amount payable"
        '
        'TextBox52
        '
        Me.TextBox52.BackColor = System.Drawing.Color.SeaShell
        Me.TextBox52.ReadOnly = True
        Me.TextBox52.TabStop = False
        Me.TextBox52.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox52.Location = New System.Drawing.Point(440, 992)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(100, 20)
        Me.TextBox52.TabIndex = 97
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(8, 1017)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(144, 13)
        Me.Label66.TabIndex = 98
        Me.Label66.Text = "9.   Net tax payable"
        '
        'TextBox53
        '
        Me.TextBox53.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox53.Location = New System.Drawing.Point(440, 1014)
        Me.TextBox53.Name = "TextBox53"
        Me.TextBox53.Size = New System.Drawing.Size(100, 20)
        Me.TextBox53.TabIndex = 99
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(8, 1039)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(123, 13)
        Me.Label67.TabIndex = 100
        Me.Label67.Text = "10.  Net tax paid"
        '
        'TextBox54
        '
        Me.TextBox54.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox54.Location = New System.Drawing.Point(440, 1036)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(100, 20)
        Me.TextBox54.TabIndex = 101
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(8, 1061)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(270, 13)
        Me.Label68.TabIndex = 102
        Me.Label68.Text = "11.  Net outstanding - Demand / Refund"
        '
        'TextBox55
        '
        Me.TextBox55.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox55.Location = New System.Drawing.Point(440, 1058)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(100, 20)
        Me.TextBox55.TabIndex = 103
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(8, 1093)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(116, 13)
        Me.Label69.TabIndex = 104
        Me.Label69.Text = "12.  Challan No."
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(120, 1090)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(110, 20)
        Me.TextBox56.TabIndex = 105
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(290, 1093)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(40, 13)
        Me.Label70.TabIndex = 106
        Me.Label70.Text = "Amount"
        '
        'TextBox57
        '
        Me.TextBox57.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox57.Location = New System.Drawing.Point(440, 1090)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(100, 20)
        Me.TextBox57.TabIndex = 107
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Location = New System.Drawing.Point(40, 1117)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(76, 13)
        Me.Label77.TabIndex = 108
        Me.Label77.Text = "Challan date"
        '
        'TextBox69
        '
        Me.TextBox69.Location = New System.Drawing.Point(120, 1114)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(80, 20)
        Me.TextBox69.TabIndex = 109
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Location = New System.Drawing.Point(202, 1114)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(18, 20)
        Me.DateTimePicker1.TabIndex = 110
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Location = New System.Drawing.Point(290, 1117)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(76, 13)
        Me.Label79.TabIndex = 111
        Me.Label79.Text = "Submitted on"
        '
        'txtSubDt
        '
        Me.txtSubDt.Mask = "00/00/0000"
        Me.txtSubDt.Location = New System.Drawing.Point(440, 1114)
        Me.txtSubDt.Name = "txtSubDt"
        Me.txtSubDt.Size = New System.Drawing.Size(80, 20)
        Me.txtSubDt.TabIndex = 112
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(40, 1141)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(46, 13)
        Me.Label78.TabIndex = 113
        Me.Label78.Text = "at Bank"
        '
        'txtBnkNm
        '
        Me.txtBnkNm.Location = New System.Drawing.Point(120, 1138)
        Me.txtBnkNm.Name = "txtBnkNm"
        Me.txtBnkNm.Size = New System.Drawing.Size(332, 20)
        Me.txtBnkNm.TabIndex = 114
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(8, 1170)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(466, 13)
        Me.Label71.TabIndex = 115
        Me.Label71.Text = "13.  Calculation of deferment benefits (dealers granted deferment)"
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Location = New System.Drawing.Point(20, 1193)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(202, 13)
        Me.Label72.TabIndex = 116
        Me.Label72.Text = "(i)   Eligibility certificate No."
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(210, 1190)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(120, 20)
        Me.TextBox58.TabIndex = 117
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(344, 1193)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(28, 13)
        Me.Label73.TabIndex = 118
        Me.Label73.Text = "Date"
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(440, 1190)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(80, 20)
        Me.TextBox59.TabIndex = 119
        '
        'date1
        '
        Me.date1.Location = New System.Drawing.Point(522, 1190)
        Me.date1.Name = "date1"
        Me.date1.Size = New System.Drawing.Size(18, 20)
        Me.date1.TabIndex = 120
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Location = New System.Drawing.Point(20, 1215)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(190, 13)
        Me.Label74.TabIndex = 121
        Me.Label74.Text = "(ii)  Exemption certificate No."
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(210, 1212)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(120, 20)
        Me.TextBox60.TabIndex = 122
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Location = New System.Drawing.Point(344, 1215)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(28, 13)
        Me.Label75.TabIndex = 123
        Me.Label75.Text = "Date"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(440, 1212)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(80, 20)
        Me.TextBox61.TabIndex = 124
        '
        'date2
        '
        Me.date2.Location = New System.Drawing.Point(522, 1212)
        Me.date2.Name = "date2"
        Me.date2.Size = New System.Drawing.Size(18, 20)
        Me.date2.TabIndex = 125
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Location = New System.Drawing.Point(20, 1237)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(196, 13)
        Me.Label76.TabIndex = 126
        Me.Label76.Text = "(iii) Period of validity :  From"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(210, 1234)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(80, 20)
        Me.TextBox62.TabIndex = 127
        '
        'date3
        '
        Me.date3.Location = New System.Drawing.Point(292, 1234)
        Me.date3.Name = "date3"
        Me.date3.Size = New System.Drawing.Size(18, 20)
        Me.date3.TabIndex = 128
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(344, 1237)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(16, 13)
        Me.Label80.TabIndex = 129
        Me.Label80.Text = "To"
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(440, 1234)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(80, 20)
        Me.TextBox63.TabIndex = 130
        '
        'date4
        '
        Me.date4.Location = New System.Drawing.Point(522, 1234)
        Me.date4.Name = "date4"
        Me.date4.Size = New System.Drawing.Size(18, 20)
        Me.date4.TabIndex = 131
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(20, 1259)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(424, 13)
        Me.Label81.TabIndex = 132
        Me.Label81.Text = "(iv)  Total ceiling, if any, subject to which tax benefits are granted"
        '
        'TextBox64
        '
        Me.TextBox64.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox64.Location = New System.Drawing.Point(440, 1256)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(100, 20)
        Me.TextBox64.TabIndex = 133
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label82.Location = New System.Drawing.Point(8, 1286)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(172, 13)
        Me.Label82.TabIndex = 134
        Me.Label82.Text = "14.  Status of deferment"
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Location = New System.Drawing.Point(20, 1309)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(376, 13)
        Me.Label83.TabIndex = 135
        Me.Label83.Text = "(a)  Opening balance of ceiling at the beginning of the period"
        '
        'TextBox65
        '
        Me.TextBox65.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox65.Location = New System.Drawing.Point(440, 1306)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(100, 20)
        Me.TextBox65.TabIndex = 136
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(20, 1331)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(364, 13)
        Me.Label84.TabIndex = 137
        Me.Label84.Text = "(b)  Less : Total tax deferred for the period of this return"
        '
        'TextBox66
        '
        Me.TextBox66.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox66.Location = New System.Drawing.Point(440, 1328)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(100, 20)
        Me.TextBox66.TabIndex = 138
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(20, 1353)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(340, 13)
        Me.Label85.TabIndex = 139
        Me.Label85.Text = "(c)  Closing balance of ceiling at the end of the period"
        '
        'TextBox67
        '
        Me.TextBox67.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TextBox67.Location = New System.Drawing.Point(440, 1350)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(100, 20)
        Me.TextBox67.TabIndex = 140
        '
        'GroupBox2
        '
        Me.GroupBox2.Visible = False
        Me.GroupBox2.Location = New System.Drawing.Point(4, 1382)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(10, 10)
        Me.GroupBox2.TabIndex = 141
        Me.GroupBox2.TabStop = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Visible = False
        Me.GroupBox3.Location = New System.Drawing.Point(4, 1382)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(10, 10)
        Me.GroupBox3.TabIndex = 142
        Me.GroupBox3.TabStop = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Visible = False
        Me.GroupBox4.Location = New System.Drawing.Point(4, 1382)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(10, 10)
        Me.GroupBox4.TabIndex = 143
        Me.GroupBox4.TabStop = False
        '
        'cst1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(230, Byte), Integer), CType(CType(243, Byte), Integer), CType(CType(211, Byte), Integer))
        Me.AutoScroll = True
        Me.ClientSize = New System.Drawing.Size(576, 420)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button13)
        Me.Controls.Add(Me.UserControl11)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.Label24)
        Me.Controls.Add(Me.Label25)
        Me.Controls.Add(Me.Label26)
        Me.Controls.Add(Me.Label27)
        Me.Controls.Add(Me.Label28)
        Me.Controls.Add(Me.Label29)
        Me.Controls.Add(Me.Label30)
        Me.Controls.Add(Me.Label31)
        Me.Controls.Add(Me.Label32)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label34)
        Me.Controls.Add(Me.Label35)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.TextBox3)
        Me.Controls.Add(Me.Label36)
        Me.Controls.Add(Me.TextBox4)
        Me.Controls.Add(Me.TextBox5)
        Me.Controls.Add(Me.TextBox6)
        Me.Controls.Add(Me.Label37)
        Me.Controls.Add(Me.TextBox7)
        Me.Controls.Add(Me.TextBox8)
        Me.Controls.Add(Me.TextBox9)
        Me.Controls.Add(Me.Label38)
        Me.Controls.Add(Me.TextBox10)
        Me.Controls.Add(Me.TextBox11)
        Me.Controls.Add(Me.TextBox15)
        Me.Controls.Add(Me.Label39)
        Me.Controls.Add(Me.TextBox16)
        Me.Controls.Add(Me.TextBox17)
        Me.Controls.Add(Me.TextBox18)
        Me.Controls.Add(Me.Label40)
        Me.Controls.Add(Me.TextBox19)
        Me.Controls.Add(Me.TextBox20)
        Me.Controls.Add(Me.TextBox21)
        Me.Controls.Add(Me.Label41)
        Me.Controls.Add(Me.TextBox22)
        Me.Controls.Add(Me.TextBox23)
        Me.Controls.Add(Me.TextBox24)
        Me.Controls.Add(Me.Label42)
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.TextBox26)
        Me.Controls.Add(Me.TextBox27)
        Me.Controls.Add(Me.Label43)
        Me.Controls.Add(Me.TextBox28)
        Me.Controls.Add(Me.TextBox29)
        Me.Controls.Add(Me.TextBox30)
        Me.Controls.Add(Me.Label44)
        Me.Controls.Add(Me.TextBox31)
        Me.Controls.Add(Me.TextBox32)
        Me.Controls.Add(Me.TextBox33)
        Me.Controls.Add(Me.Label45)
        Me.Controls.Add(Me.TextBox34)
        Me.Controls.Add(Me.Label46)
        Me.Controls.Add(Me.Label47)
        Me.Controls.Add(Me.Label48)
        Me.Controls.Add(Me.Label49)
        Me.Controls.Add(Me.Label50)
        Me.Controls.Add(Me.Label51)
        Me.Controls.Add(Me.Label52)
        Me.Controls.Add(Me.Label53)
        Me.Controls.Add(Me.TextBox35)
        Me.Controls.Add(Me.TextBox36)
        Me.Controls.Add(Me.Label54)
        Me.Controls.Add(Me.TextBox37)
        Me.Controls.Add(Me.TextBox38)
        Me.Controls.Add(Me.Label55)
        Me.Controls.Add(Me.TextBox39)
        Me.Controls.Add(Me.TextBox40)
        Me.Controls.Add(Me.Label56)
        Me.Controls.Add(Me.TextBox41)
        Me.Controls.Add(Me.TextBox42)
        Me.Controls.Add(Me.Label57)
        Me.Controls.Add(Me.TextBox43)
        Me.Controls.Add(Me.TextBox44)
        Me.Controls.Add(Me.Label58)
        Me.Controls.Add(Me.TextBox45)
        Me.Controls.Add(Me.TextBox46)
        Me.Controls.Add(Me.Label59)
        Me.Controls.Add(Me.Label60)
        Me.Controls.Add(Me.TextBox47)
        Me.Controls.Add(Me.Label61)
        Me.Controls.Add(Me.TextBox48)
        Me.Controls.Add(Me.Label62)
        Me.Controls.Add(Me.TextBox49)
        Me.Controls.Add(Me.Label63)
        Me.Controls.Add(Me.TextBox50)
        Me.Controls.Add(Me.Label64)
        Me.Controls.Add(Me.TextBox51)
        Me.Controls.Add(Me.Label65)
        Me.Controls.Add(Me.TextBox52)
        Me.Controls.Add(Me.Label66)
        Me.Controls.Add(Me.TextBox53)
        Me.Controls.Add(Me.Label67)
        Me.Controls.Add(Me.TextBox54)
        Me.Controls.Add(Me.Label68)
        Me.Controls.Add(Me.TextBox55)
        Me.Controls.Add(Me.Label69)
        Me.Controls.Add(Me.TextBox56)
        Me.Controls.Add(Me.Label70)
        Me.Controls.Add(Me.TextBox57)
        Me.Controls.Add(Me.Label77)
        Me.Controls.Add(Me.TextBox69)
        Me.Controls.Add(Me.DateTimePicker1)
        Me.Controls.Add(Me.Label79)
        Me.Controls.Add(Me.txtSubDt)
        Me.Controls.Add(Me.Label78)
        Me.Controls.Add(Me.txtBnkNm)
        Me.Controls.Add(Me.Label71)
        Me.Controls.Add(Me.Label72)
        Me.Controls.Add(Me.TextBox58)
        Me.Controls.Add(Me.Label73)
        Me.Controls.Add(Me.TextBox59)
        Me.Controls.Add(Me.date1)
        Me.Controls.Add(Me.Label74)
        Me.Controls.Add(Me.TextBox60)
        Me.Controls.Add(Me.Label75)
        Me.Controls.Add(Me.TextBox61)
        Me.Controls.Add(Me.date2)
        Me.Controls.Add(Me.Label76)
        Me.Controls.Add(Me.TextBox62)
        Me.Controls.Add(Me.date3)
        Me.Controls.Add(Me.Label80)
        Me.Controls.Add(Me.TextBox63)
        Me.Controls.Add(Me.date4)
        Me.Controls.Add(Me.Label81)
        Me.Controls.Add(Me.TextBox64)
        Me.Controls.Add(Me.Label82)
        Me.Controls.Add(Me.Label83)
        Me.Controls.Add(Me.TextBox65)
        Me.Controls.Add(Me.Label84)
        Me.Controls.Add(Me.TextBox66)
        Me.Controls.Add(Me.Label85)
        Me.Controls.Add(Me.TextBox67)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox4)
        Me.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Location = New System.Drawing.Point(100, 130)
        Me.Name = "cst1"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "FORM III (B)"
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
