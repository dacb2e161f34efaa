<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class NewFrm203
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

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.eldate = New System.Windows.Forms.MaskedTextBox()
        Me.elcerti = New System.Windows.Forms.TextBox()
        Me.elissued = New System.Windows.Forms.TextBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.addcertdate = New System.Windows.Forms.MaskedTextBox()
        Me.grnttper = New System.Windows.Forms.MaskedTextBox()
        Me.grntfper = New System.Windows.Forms.MaskedTextBox()
        Me.certdate = New System.Windows.Forms.MaskedTextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.exemptot = New System.Windows.Forms.TextBox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.addcert = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.addamt = New System.Windows.Forms.TextBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.exempamt = New System.Windows.Forms.TextBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.rentno = New System.Windows.Forms.TextBox()
        Me.certi = New System.Windows.Forms.TextBox()
        Me.certissued = New System.Windows.Forms.TextBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.date2 = New System.Windows.Forms.DateTimePicker()
        Me.date3 = New System.Windows.Forms.DateTimePicker()
        Me.date4 = New System.Windows.Forms.DateTimePicker()
        Me.date5 = New System.Windows.Forms.DateTimePicker()
        Me.date1 = New System.Windows.Forms.DateTimePicker()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.exempbal = New System.Windows.Forms.TextBox()
        Me.totavail = New System.Windows.Forms.TextBox()
        Me.totgrnt = New System.Windows.Forms.TextBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.availment = New System.Windows.Forms.TextBox()
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Panel5 = New System.Windows.Forms.Panel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pen14 = New System.Windows.Forms.TextBox()
        Me.int14 = New System.Windows.Forms.TextBox()
        Me.tx14 = New System.Windows.Forms.TextBox()
        Me.pen13 = New System.Windows.Forms.TextBox()
        Me.int13 = New System.Windows.Forms.TextBox()
        Me.tx13 = New System.Windows.Forms.TextBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TextBox25 = New System.Windows.Forms.TextBox()
        Me.UserControl11 = New EscapeSeq.UserControl1()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.Panel5.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.FromArgb(255, 192, 192)
        Me.Panel1.Controls.Add(Me.Button1)
        Me.Panel1.Controls.Add(Me.Button10)
        Me.Panel1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(677, 38)
        Me.Panel1.TabIndex = 11
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.FromArgb(250, 238, 253)
        Me.Button1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button1.Location = New System.Drawing.Point(348, 5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(144, 30)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "Payment Details"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.FromArgb(250, 238, 253)
        Me.Button10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button10.Location = New System.Drawing.Point(216, 5)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(126, 30)
        Me.Button10.TabIndex = 12
        Me.Button10.Text = "General Information"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(243, 224, 254)
        Me.GroupBox1.Controls.Add(Me.eldate)
        Me.GroupBox1.Controls.Add(Me.elcerti)
        Me.GroupBox1.Controls.Add(Me.elissued)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label3)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Me.Panel3)
        Me.GroupBox1.Controls.Add(Me.date1)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(653, 350)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'eldate
        '
        Me.eldate.Location = New System.Drawing.Point(144, 90)
        Me.eldate.Mask = "00/00/0000"
        Me.eldate.Name = "eldate"
        Me.eldate.Size = New System.Drawing.Size(83, 20)
        Me.eldate.TabIndex = 3
        Me.eldate.ValidatingType = GetType(Date)
        '
        'elcerti
        '
        Me.elcerti.Location = New System.Drawing.Point(144, 67)
        Me.elcerti.Name = "elcerti"
        Me.elcerti.Size = New System.Drawing.Size(100, 20)
        Me.elcerti.TabIndex = 2
        '
        'elissued
        '
        Me.elissued.Location = New System.Drawing.Point(144, 44)
        Me.elissued.MaxLength = 25
        Me.elissued.Name = "elissued"
        Me.elissued.Size = New System.Drawing.Size(284, 20)
        Me.elissued.TabIndex = 1
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(34, 93)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(36, 13)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "DATE"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(34, 71)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 13)
        Me.Label4.TabIndex = 4
        Me.Label4.Text = "CERTIFICATE NO."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(34, 49)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(64, 13)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "ISSUED BY"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 25)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(156, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "ELIGIBILITY OF CERTIFICATE"
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.FromArgb(197, 226, 254)
        Me.Panel3.Controls.Add(Me.addcertdate)
        Me.Panel3.Controls.Add(Me.grnttper)
        Me.Panel3.Controls.Add(Me.grntfper)
        Me.Panel3.Controls.Add(Me.certdate)
        Me.Panel3.Controls.Add(Me.Label26)
        Me.Panel3.Controls.Add(Me.exemptot)
        Me.Panel3.Controls.Add(Me.Label14)
        Me.Panel3.Controls.Add(Me.addcert)
        Me.Panel3.Controls.Add(Me.Label13)
        Me.Panel3.Controls.Add(Me.addamt)
        Me.Panel3.Controls.Add(Me.Label11)
        Me.Panel3.Controls.Add(Me.exempamt)
        Me.Panel3.Controls.Add(Me.Label10)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.Label8)
        Me.Panel3.Controls.Add(Me.Label15)
        Me.Panel3.Controls.Add(Me.Label9)
        Me.Panel3.Controls.Add(Me.rentno)
        Me.Panel3.Controls.Add(Me.certi)
        Me.Panel3.Controls.Add(Me.certissued)
        Me.Panel3.Controls.Add(Me.Label16)
        Me.Panel3.Controls.Add(Me.Label12)
        Me.Panel3.Controls.Add(Me.Label19)
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.date2)
        Me.Panel3.Controls.Add(Me.date3)
        Me.Panel3.Controls.Add(Me.date4)
        Me.Panel3.Controls.Add(Me.date5)
        Me.Panel3.Location = New System.Drawing.Point(11, 116)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(640, 222)
        Me.Panel3.TabIndex = 4
        '
        'addcertdate
        '
        Me.addcertdate.Location = New System.Drawing.Point(541, 159)
        Me.addcertdate.Mask = "00/00/0000"
        Me.addcertdate.Name = "addcertdate"
        Me.addcertdate.Size = New System.Drawing.Size(77, 20)
        Me.addcertdate.TabIndex = 13
        Me.addcertdate.ValidatingType = GetType(Date)
        '
        'grnttper
        '
        Me.grnttper.Location = New System.Drawing.Point(369, 114)
        Me.grnttper.Mask = "00/00/0000"
        Me.grnttper.Name = "grnttper"
        Me.grnttper.Size = New System.Drawing.Size(77, 20)
        Me.grnttper.TabIndex = 9
        Me.grnttper.ValidatingType = GetType(Date)
        '
        'grntfper
        '
        Me.grntfper.Location = New System.Drawing.Point(249, 114)
        Me.grntfper.Mask = "00/00/0000"
        Me.grntfper.Name = "grntfper"
        Me.grntfper.Size = New System.Drawing.Size(70, 20)
        Me.grntfper.TabIndex = 8
        Me.grntfper.ValidatingType = GetType(Date)
        '
        'certdate
        '
        Me.certdate.Location = New System.Drawing.Point(132, 71)
        Me.certdate.Mask = "00/00/0000"
        Me.certdate.Name = "certdate"
        Me.certdate.Size = New System.Drawing.Size(84, 20)
        Me.certdate.TabIndex = 6
        Me.certdate.ValidatingType = GetType(Date)
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(199, 183)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(39, 13)
        Me.Label26.TabIndex = 32
        Me.Label26.Text = "(A + B)"
        '
        'exemptot
        '
        Me.exemptot.Location = New System.Drawing.Point(249, 180)
        Me.exemptot.Name = "exemptot"
        Me.exemptot.Size = New System.Drawing.Size(86, 20)
        Me.exemptot.TabIndex = 15
        Me.exemptot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.FromArgb(197, 226, 254)
        Me.Label14.Location = New System.Drawing.Point(14, 162)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(212, 13)
        Me.Label14.TabIndex = 14
        Me.Label14.Text = "ADDITIONAL AMOUNT  GRANTED      (B)"
        '
        'addcert
        '
        Me.addcert.Location = New System.Drawing.Point(430, 159)
        Me.addcert.Name = "addcert"
        Me.addcert.Size = New System.Drawing.Size(71, 20)
        Me.addcert.TabIndex = 12
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.FromArgb(197, 226, 254)
        Me.Label13.Location = New System.Drawing.Point(14, 140)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(212, 13)
        Me.Label13.TabIndex = 13
        Me.Label13.Text = "AMOUNT OF EXEMPTION GRANTED  (A)"
        '
        'addamt
        '
        Me.addamt.Location = New System.Drawing.Point(249, 159)
        Me.addamt.Name = "addamt"
        Me.addamt.Size = New System.Drawing.Size(86, 20)
        Me.addamt.TabIndex = 11
        Me.addamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.FromArgb(197, 226, 254)
        Me.Label11.Location = New System.Drawing.Point(14, 117)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(221, 13)
        Me.Label11.TabIndex = 11
        Me.Label11.Text = "PERIOD OF EXEMPTION GRANTED FROM"
        '
        'exempamt
        '
        Me.exempamt.Location = New System.Drawing.Point(249, 137)
        Me.exempamt.Name = "exempamt"
        Me.exempamt.Size = New System.Drawing.Size(86, 20)
        Me.exempamt.TabIndex = 10
        Me.exempamt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.BackColor = System.Drawing.Color.FromArgb(197, 226, 254)
        Me.Label10.Location = New System.Drawing.Point(14, 95)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(126, 13)
        Me.Label10.TabIndex = 10
        Me.Label10.Text = "RELEVANT ENTRY NO."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.FromArgb(197, 226, 254)
        Me.Label7.Location = New System.Drawing.Point(16, 74)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 13)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "DATE"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.BackColor = System.Drawing.Color.FromArgb(197, 226, 254)
        Me.Label8.Location = New System.Drawing.Point(16, 52)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(98, 13)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "CERTIFICATE NO."
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.FromArgb(197, 226, 254)
        Me.Label15.Location = New System.Drawing.Point(335, 162)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(98, 13)
        Me.Label15.TabIndex = 15
        Me.Label15.Text = "CERTIFICATE NO."
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.BackColor = System.Drawing.Color.FromArgb(197, 226, 254)
        Me.Label9.Location = New System.Drawing.Point(16, 30)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(64, 13)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "ISSUED BY"
        '
        'rentno
        '
        Me.rentno.Location = New System.Drawing.Point(249, 92)
        Me.rentno.Name = "rentno"
        Me.rentno.Size = New System.Drawing.Size(86, 20)
        Me.rentno.TabIndex = 7
        '
        'certi
        '
        Me.certi.Location = New System.Drawing.Point(132, 49)
        Me.certi.Name = "certi"
        Me.certi.Size = New System.Drawing.Size(106, 20)
        Me.certi.TabIndex = 5
        '
        'certissued
        '
        Me.certissued.Location = New System.Drawing.Point(132, 27)
        Me.certissued.MaxLength = 25
        Me.certissued.Name = "certissued"
        Me.certissued.Size = New System.Drawing.Size(290, 20)
        Me.certissued.TabIndex = 4
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(506, 162)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(36, 13)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "DATE"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.FromArgb(197, 226, 254)
        Me.Label12.Location = New System.Drawing.Point(349, 119)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(22, 13)
        Me.Label12.TabIndex = 12
        Me.Label12.Text = "TO"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(14, 183)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(42, 13)
        Me.Label19.TabIndex = 19
        Me.Label19.Text = "TOTAL"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 4)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 13)
        Me.Label6.TabIndex = 6
        Me.Label6.Text = "CERTIFICATE OF EXEMPTION"
        '
        'date2
        '
        Me.date2.Location = New System.Drawing.Point(142, 71)
        Me.date2.Name = "date2"
        Me.date2.Size = New System.Drawing.Size(96, 20)
        Me.date2.TabIndex = 52
        '
        'date3
        '
        Me.date3.Location = New System.Drawing.Point(541, 159)
        Me.date3.Name = "date3"
        Me.date3.Size = New System.Drawing.Size(96, 20)
        Me.date3.TabIndex = 57
        '
        'date4
        '
        Me.date4.Location = New System.Drawing.Point(273, 114)
        Me.date4.Name = "date4"
        Me.date4.Size = New System.Drawing.Size(62, 20)
        Me.date4.TabIndex = 55
        '
        'date5
        '
        Me.date5.Location = New System.Drawing.Point(403, 114)
        Me.date5.Name = "date5"
        Me.date5.Size = New System.Drawing.Size(62, 20)
        Me.date5.TabIndex = 56
        '
        'date1
        '
        Me.date1.Location = New System.Drawing.Point(148, 90)
        Me.date1.Name = "date1"
        Me.date1.Size = New System.Drawing.Size(96, 20)
        Me.date1.TabIndex = 6
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.FromArgb(243, 224, 254)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.exempbal)
        Me.GroupBox2.Controls.Add(Me.totavail)
        Me.GroupBox2.Controls.Add(Me.totgrnt)
        Me.GroupBox2.Controls.Add(Me.Label21)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.availment)
        Me.GroupBox2.Controls.Add(Me.Panel4)
        Me.GroupBox2.Controls.Add(Me.Panel5)
        Me.GroupBox2.Location = New System.Drawing.Point(24, 41)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(645, 347)
        Me.GroupBox2.TabIndex = 0
        Me.GroupBox2.TabStop = False
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(16, 59)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(231, 13)
        Me.Label27.TabIndex = 32
        Me.Label27.Text = "TOTAL AMOUNT OF EXEMPTION GRANTED"
        '
        'exempbal
        '
        Me.exempbal.Enabled = False
        Me.exempbal.Location = New System.Drawing.Point(300, 104)
        Me.exempbal.Name = "exempbal"
        Me.exempbal.Size = New System.Drawing.Size(104, 20)
        Me.exempbal.TabIndex = 3
        Me.exempbal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totavail
        '
        Me.totavail.Location = New System.Drawing.Point(300, 82)
        Me.totavail.Name = "totavail"
        Me.totavail.Size = New System.Drawing.Size(104, 20)
        Me.totavail.TabIndex = 2
        Me.totavail.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'totgrnt
        '
        Me.totgrnt.Enabled = False
        Me.totgrnt.Location = New System.Drawing.Point(300, 56)
        Me.totgrnt.Name = "totgrnt"
        Me.totgrnt.Size = New System.Drawing.Size(104, 20)
        Me.totgrnt.TabIndex = 1
        Me.totgrnt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(17, 129)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(277, 13)
        Me.Label21.TabIndex = 14
        Me.Label21.Text = "AVAILMENT DURING THE PERIOD OF THIS RETURN"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(17, 107)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(139, 13)
        Me.Label20.TabIndex = 13
        Me.Label20.Text = "BALANCE OF EXEMPTION"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(16, 85)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(206, 13)
        Me.Label18.TabIndex = 3
        Me.Label18.Text = "TOTAL EXEMPTION AVAILED AMOUNT"
        '
        'availment
        '
        Me.availment.Location = New System.Drawing.Point(300, 126)
        Me.availment.Name = "availment"
        Me.availment.Size = New System.Drawing.Size(104, 20)
        Me.availment.TabIndex = 4
        Me.availment.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Panel4
        '
        Me.Panel4.BackColor = System.Drawing.Color.Plum
        Me.Panel4.Controls.Add(Me.Label17)
        Me.Panel4.ForeColor = System.Drawing.Color.Blue
        Me.Panel4.Location = New System.Drawing.Point(3, 9)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(130, 32)
        Me.Panel4.TabIndex = 2
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(4, 9)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(123, 16)
        Me.Label17.TabIndex = 0
        Me.Label17.Text = "AMOUNT DETAILS"
        '
        'Panel5
        '
        Me.Panel5.BackColor = System.Drawing.Color.FromArgb(226, 221, 255)
        Me.Panel5.Controls.Add(Me.Label1)
        Me.Panel5.Controls.Add(Me.pen14)
        Me.Panel5.Controls.Add(Me.int14)
        Me.Panel5.Controls.Add(Me.tx14)
        Me.Panel5.Controls.Add(Me.pen13)
        Me.Panel5.Controls.Add(Me.int13)
        Me.Panel5.Controls.Add(Me.tx13)
        Me.Panel5.Controls.Add(Me.Label22)
        Me.Panel5.Controls.Add(Me.Label23)
        Me.Panel5.Controls.Add(Me.Label24)
        Me.Panel5.Controls.Add(Me.Label29)
        Me.Panel5.Controls.Add(Me.Label25)
        Me.Panel5.Location = New System.Drawing.Point(13, 168)
        Me.Panel5.Name = "Panel5"
        Me.Panel5.Size = New System.Drawing.Size(621, 147)
        Me.Panel5.TabIndex = 5
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.FromArgb(226, 221, 255)
        Me.Label1.Location = New System.Drawing.Point(196, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(178, 13)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "NON AVAILMENT OF EXEMPTION"
        '
        'pen14
        '
        Me.pen14.Location = New System.Drawing.Point(416, 111)
        Me.pen14.Name = "pen14"
        Me.pen14.Size = New System.Drawing.Size(104, 20)
        Me.pen14.TabIndex = 11
        Me.pen14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'int14
        '
        Me.int14.Location = New System.Drawing.Point(416, 89)
        Me.int14.Name = "int14"
        Me.int14.Size = New System.Drawing.Size(104, 20)
        Me.int14.TabIndex = 10
        Me.int14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx14
        '
        Me.tx14.Location = New System.Drawing.Point(416, 67)
        Me.tx14.Name = "tx14"
        Me.tx14.Size = New System.Drawing.Size(104, 20)
        Me.tx14.TabIndex = 9
        Me.tx14.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'pen13
        '
        Me.pen13.Location = New System.Drawing.Point(217, 111)
        Me.pen13.Name = "pen13"
        Me.pen13.Size = New System.Drawing.Size(104, 20)
        Me.pen13.TabIndex = 8
        Me.pen13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'int13
        '
        Me.int13.Location = New System.Drawing.Point(217, 89)
        Me.int13.Name = "int13"
        Me.int13.Size = New System.Drawing.Size(104, 20)
        Me.int13.TabIndex = 7
        Me.int13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'tx13
        '
        Me.tx13.Location = New System.Drawing.Point(217, 67)
        Me.tx13.Name = "tx13"
        Me.tx13.Size = New System.Drawing.Size(104, 20)
        Me.tx13.TabIndex = 6
        Me.tx13.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.FromArgb(226, 221, 255)
        Me.Label22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlDarkDark
        Me.Label22.Location = New System.Drawing.Point(3, 5)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(204, 13)
        Me.Label22.TabIndex = 15
        Me.Label22.Text = "AMOUNT PAYABLE ON ACCOUNT" & vbCrLf
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.FromArgb(226, 221, 255)
        Me.Label23.Location = New System.Drawing.Point(24, 70)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(45, 13)
        Me.Label23.TabIndex = 16
        Me.Label23.Text = "(i)   TAX"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.FromArgb(226, 221, 255)
        Me.Label24.Location = New System.Drawing.Point(24, 92)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(80, 13)
        Me.Label24.TabIndex = 17
        Me.Label24.Text = "(ii)   INTEREST"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.FromArgb(226, 221, 255)
        Me.Label29.Location = New System.Drawing.Point(389, 43)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(160, 13)
        Me.Label29.TabIndex = 19
        Me.Label29.Text = "COMPLETION OF EXEMPTION"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.BackColor = System.Drawing.Color.FromArgb(226, 221, 255)
        Me.Label25.Location = New System.Drawing.Point(24, 114)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(77, 13)
        Me.Label25.TabIndex = 18
        Me.Label25.Text = "(iii)   PENALTY"
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Blue
        Me.Button4.Location = New System.Drawing.Point(592, 394)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(66, 30)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "E&XIT"
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.FromArgb(192, 255, 192)
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(255, 255, 192)
        Me.Button3.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(255, 224, 192)
        Me.Button3.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(255, 192, 128)
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.Blue
        Me.Button3.Location = New System.Drawing.Point(520, 394)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(66, 30)
        Me.Button3.TabIndex = 14
        Me.Button3.Text = "&SAVE"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(388, 400)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(104, 20)
        Me.TextBox25.TabIndex = 38
        Me.TextBox25.Visible = False
        '
        'UserControl11
        '
        Me.UserControl11.Location = New System.Drawing.Point(532, 409)
        Me.UserControl11.Name = "UserControl11"
        Me.UserControl11.Size = New System.Drawing.Size(17, 11)
        Me.UserControl11.TabIndex = 39
        '
        'Form203
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(254, 228, 209)
        Me.ClientSize = New System.Drawing.Size(677, 424)
        Me.ControlBox = False
        Me.Controls.Add(Me.TextBox25)
        Me.Controls.Add(Me.Button4)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.UserControl11)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox2)
        Me.Name = "Form203"
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.Panel4.PerformLayout()
        Me.Panel5.ResumeLayout(False)
        Me.Panel5.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Panel4 As System.Windows.Forms.Panel
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents Panel5 As System.Windows.Forms.Panel
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents elcerti As System.Windows.Forms.TextBox
    Friend WithEvents elissued As System.Windows.Forms.TextBox
    Friend WithEvents rentno As System.Windows.Forms.TextBox
    Friend WithEvents certi As System.Windows.Forms.TextBox
    Friend WithEvents certissued As System.Windows.Forms.TextBox
    Friend WithEvents exemptot As System.Windows.Forms.TextBox
    Friend WithEvents addcert As System.Windows.Forms.TextBox
    Friend WithEvents addamt As System.Windows.Forms.TextBox
    Friend WithEvents exempamt As System.Windows.Forms.TextBox
    Friend WithEvents exempbal As System.Windows.Forms.TextBox
    Friend WithEvents totavail As System.Windows.Forms.TextBox
    Friend WithEvents totgrnt As System.Windows.Forms.TextBox
    Friend WithEvents int14 As System.Windows.Forms.TextBox
    Friend WithEvents tx14 As System.Windows.Forms.TextBox
    Friend WithEvents pen13 As System.Windows.Forms.TextBox
    Friend WithEvents int13 As System.Windows.Forms.TextBox
    Friend WithEvents tx13 As System.Windows.Forms.TextBox
    Friend WithEvents availment As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents pen14 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents date1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date3 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date4 As System.Windows.Forms.DateTimePicker
    Friend WithEvents date5 As System.Windows.Forms.DateTimePicker
    Friend WithEvents UserControl11 As EscapeSeq.UserControl1
    Friend WithEvents eldate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents addcertdate As System.Windows.Forms.MaskedTextBox
    Friend WithEvents grnttper As System.Windows.Forms.MaskedTextBox
    Friend WithEvents grntfper As System.Windows.Forms.MaskedTextBox
    Friend WithEvents certdate As System.Windows.Forms.MaskedTextBox
End Class
