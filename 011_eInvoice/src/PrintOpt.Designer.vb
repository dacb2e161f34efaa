<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintOpt
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(PrintOpt))
        Me.PnlPrnSel = New System.Windows.Forms.Panel()
        Me.pnlPrntCopy = New System.Windows.Forms.Panel()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.RdBillOne = New System.Windows.Forms.RadioButton()
        Me.RdBillTwo = New System.Windows.Forms.RadioButton()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.BtnExt = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BtnGnrt = New System.Windows.Forms.Button()
        Me.RdDos = New System.Windows.Forms.RadioButton()
        Me.RdWin = New System.Windows.Forms.RadioButton()
        Me.RdSpec = New System.Windows.Forms.RadioButton()
        Me.PgBar1 = New System.Windows.Forms.ProgressBar()
        Me.LblWait = New System.Windows.Forms.Label()
        Me.PnlBFrmt = New System.Windows.Forms.Panel()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.RdFull = New System.Windows.Forms.RadioButton()
        Me.RdHalf = New System.Windows.Forms.RadioButton()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.PnlPrnSet = New System.Windows.Forms.Panel()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.TxtWinLeft = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtPgLen = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtWinTop = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ChkPrntChr = New System.Windows.Forms.CheckBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PnlPertDet = New System.Windows.Forms.Panel()
        Me.CmbBSelYr = New System.Windows.Forms.ComboBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.RdBNo = New System.Windows.Forms.RadioButton()
        Me.RdBPartyNm = New System.Windows.Forms.RadioButton()
        Me.RdBDate = New System.Windows.Forms.RadioButton()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PnlSel = New System.Windows.Forms.Panel()
        Me.CmbFlTy = New System.Windows.Forms.ComboBox()
        Me.BtnExport = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnFile = New System.Windows.Forms.Button()
        Me.BtnMail = New System.Windows.Forms.Button()
        Me.BtnView = New System.Windows.Forms.Button()
        Me.BtnPrnt = New System.Windows.Forms.Button()
        Me.LblFlName = New System.Windows.Forms.Label()
        Me.PnlWnPrntSt = New System.Windows.Forms.Panel()
        Me.TxtPgTo = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtNCopy = New System.Windows.Forms.NumericUpDown()
        Me.BtnWnBack = New System.Windows.Forms.Button()
        Me.TxtPrntName = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TxtPgFrom = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BrnWnPrnt = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.RdAllPg = New System.Windows.Forms.RadioButton()
        Me.RdOddPg = New System.Windows.Forms.RadioButton()
        Me.RdEvenPg = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RdSelPg = New System.Windows.Forms.RadioButton()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.RdLpt1 = New System.Windows.Forms.RadioButton()
        Me.RdOther = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.TxtOthPrnt = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.PnlDosView = New System.Windows.Forms.Panel()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.BtnDosBack = New System.Windows.Forms.Button()
        Me.RtbDosView = New System.Windows.Forms.RichTextBox()
        Me.PnlSpcPrnt = New System.Windows.Forms.Panel()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.LblSpFileLoc = New System.Windows.Forms.Label()
        Me.btnPrintPrev = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.BtnViewBack = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.PnlMain = New System.Windows.Forms.Panel()
        Me.lblHead = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.PnlFile = New System.Windows.Forms.Panel()
        Me.CmbExtn = New System.Windows.Forms.ComboBox()
        Me.TxtCrtBy = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.BtnFlBack = New System.Windows.Forms.Button()
        Me.BtnFlSave = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TxtDesc1 = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.TxtFlNm = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Preview = New System.Windows.Forms.PrintPreviewDialog()
        Me.PnlPrnSel.SuspendLayout()
        Me.pnlPrntCopy.SuspendLayout()
        Me.PnlBFrmt.SuspendLayout()
        Me.PnlPrnSet.SuspendLayout()
        Me.PnlPertDet.SuspendLayout()
        Me.PnlSel.SuspendLayout()
        Me.PnlWnPrntSt.SuspendLayout()
        CType(Me.TxtNCopy, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.PnlDosView.SuspendLayout()
        Me.PnlSpcPrnt.SuspendLayout()
        Me.PnlMain.SuspendLayout()
        Me.PnlFile.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlPrnSel
        '
        Me.PnlPrnSel.BackColor = System.Drawing.Color.White
        Me.PnlPrnSel.Controls.Add(Me.pnlPrntCopy)
        Me.PnlPrnSel.Controls.Add(Me.Label1)
        Me.PnlPrnSel.Controls.Add(Me.Label16)
        Me.PnlPrnSel.Controls.Add(Me.Label17)
        Me.PnlPrnSel.Controls.Add(Me.BtnExt)
        Me.PnlPrnSel.Controls.Add(Me.Label15)
        Me.PnlPrnSel.Controls.Add(Me.BtnGnrt)
        Me.PnlPrnSel.Controls.Add(Me.RdDos)
        Me.PnlPrnSel.Controls.Add(Me.RdWin)
        Me.PnlPrnSel.Controls.Add(Me.RdSpec)
        Me.PnlPrnSel.Controls.Add(Me.PgBar1)
        Me.PnlPrnSel.Controls.Add(Me.LblWait)
        Me.PnlPrnSel.Controls.Add(Me.PnlBFrmt)
        Me.PnlPrnSel.Controls.Add(Me.PnlPrnSet)
        Me.PnlPrnSel.Controls.Add(Me.Label19)
        Me.PnlPrnSel.Controls.Add(Me.PnlPertDet)
        Me.PnlPrnSel.Location = New System.Drawing.Point(160, 139)
        Me.PnlPrnSel.Name = "PnlPrnSel"
        Me.PnlPrnSel.Size = New System.Drawing.Size(497, 339)
        Me.PnlPrnSel.TabIndex = 0
        '
        'pnlPrntCopy
        '
        Me.pnlPrntCopy.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlPrntCopy.Controls.Add(Me.Label30)
        Me.pnlPrntCopy.Controls.Add(Me.RdBillOne)
        Me.pnlPrntCopy.Controls.Add(Me.RdBillTwo)
        Me.pnlPrntCopy.Location = New System.Drawing.Point(356, 131)
        Me.pnlPrntCopy.Name = "pnlPrntCopy"
        Me.pnlPrntCopy.Size = New System.Drawing.Size(108, 93)
        Me.pnlPrntCopy.TabIndex = 11
        Me.pnlPrntCopy.Visible = False
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.Gainsboro
        Me.Label30.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.Maroon
        Me.Label30.Location = New System.Drawing.Point(0, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(108, 24)
        Me.Label30.TabIndex = 20
        Me.Label30.Text = "Print Bills"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'RdBillOne
        '
        Me.RdBillOne.AutoSize = True
        Me.RdBillOne.BackColor = System.Drawing.Color.Transparent
        Me.RdBillOne.Checked = True
        Me.RdBillOne.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBillOne.Location = New System.Drawing.Point(17, 36)
        Me.RdBillOne.Name = "RdBillOne"
        Me.RdBillOne.Size = New System.Drawing.Size(79, 19)
        Me.RdBillOne.TabIndex = 5
        Me.RdBillOne.TabStop = True
        Me.RdBillOne.Text = "One Copy"
        Me.RdBillOne.UseVisualStyleBackColor = False
        '
        'RdBillTwo
        '
        Me.RdBillTwo.AutoSize = True
        Me.RdBillTwo.BackColor = System.Drawing.Color.Transparent
        Me.RdBillTwo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBillTwo.Location = New System.Drawing.Point(17, 65)
        Me.RdBillTwo.Name = "RdBillTwo"
        Me.RdBillTwo.Size = New System.Drawing.Size(78, 19)
        Me.RdBillTwo.TabIndex = 6
        Me.RdBillTwo.Text = "Two Copy"
        Me.RdBillTwo.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Gainsboro
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Maroon
        Me.Label1.Location = New System.Drawing.Point(48, 11)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(416, 22)
        Me.Label1.TabIndex = 20
        Me.Label1.Text = "PRINT FORMAT"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label16.Location = New System.Drawing.Point(226, 93)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(144, 13)
        Me.Label16.TabIndex = 258
        Me.Label16.Text = "(Inkjet/Deskjet/Laser Printer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label17.Location = New System.Drawing.Point(226, 68)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(144, 13)
        Me.Label17.TabIndex = 257
        Me.Label17.Text = "(Inkjet/Deskjet/Laser Printer)" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'BtnExt
        '
        Me.BtnExt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExt.ForeColor = System.Drawing.Color.Black
        Me.BtnExt.Location = New System.Drawing.Point(48, 243)
        Me.BtnExt.Name = "BtnExt"
        Me.BtnExt.Size = New System.Drawing.Size(53, 53)
        Me.BtnExt.TabIndex = 5
        Me.BtnExt.Text = "F6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnExt.UseVisualStyleBackColor = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label15.Location = New System.Drawing.Point(226, 44)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(131, 13)
        Me.Label15.TabIndex = 255
        Me.Label15.Text = "(for Dot Matrix Printer only)"
        '
        'BtnGnrt
        '
        Me.BtnGnrt.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.BtnGnrt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnGnrt.ForeColor = System.Drawing.Color.Black
        Me.BtnGnrt.Location = New System.Drawing.Point(333, 241)
        Me.BtnGnrt.Name = "BtnGnrt"
        Me.BtnGnrt.Size = New System.Drawing.Size(131, 53)
        Me.BtnGnrt.TabIndex = 4
        Me.BtnGnrt.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "GENERATE"
        Me.BtnGnrt.UseVisualStyleBackColor = False
        '
        'RdDos
        '
        Me.RdDos.AutoSize = True
        Me.RdDos.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RdDos.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdDos.Location = New System.Drawing.Point(128, 40)
        Me.RdDos.Name = "RdDos"
        Me.RdDos.Size = New System.Drawing.Size(54, 20)
        Me.RdDos.TabIndex = 1
        Me.RdDos.Text = "DOS"
        Me.RdDos.UseVisualStyleBackColor = False
        '
        'RdWin
        '
        Me.RdWin.AutoSize = True
        Me.RdWin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RdWin.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdWin.Location = New System.Drawing.Point(128, 65)
        Me.RdWin.Name = "RdWin"
        Me.RdWin.Size = New System.Drawing.Size(83, 20)
        Me.RdWin.TabIndex = 2
        Me.RdWin.Text = "WINDOW"
        Me.RdWin.UseVisualStyleBackColor = False
        '
        'RdSpec
        '
        Me.RdSpec.AutoSize = True
        Me.RdSpec.BackColor = System.Drawing.Color.WhiteSmoke
        Me.RdSpec.Checked = True
        Me.RdSpec.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdSpec.Location = New System.Drawing.Point(128, 90)
        Me.RdSpec.Name = "RdSpec"
        Me.RdSpec.Size = New System.Drawing.Size(81, 20)
        Me.RdSpec.TabIndex = 3
        Me.RdSpec.TabStop = True
        Me.RdSpec.Text = "SPECIAL"
        Me.RdSpec.UseVisualStyleBackColor = False
        '
        'PgBar1
        '
        Me.PgBar1.BackColor = System.Drawing.Color.Yellow
        Me.PgBar1.Location = New System.Drawing.Point(2, 300)
        Me.PgBar1.Name = "PgBar1"
        Me.PgBar1.Size = New System.Drawing.Size(492, 28)
        Me.PgBar1.Step = 1
        Me.PgBar1.TabIndex = 2
        Me.PgBar1.Visible = False
        '
        'LblWait
        '
        Me.LblWait.BackColor = System.Drawing.Color.White
        Me.LblWait.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWait.ForeColor = System.Drawing.Color.DarkRed
        Me.LblWait.Location = New System.Drawing.Point(4, 300)
        Me.LblWait.Name = "LblWait"
        Me.LblWait.Size = New System.Drawing.Size(491, 28)
        Me.LblWait.TabIndex = 260
        Me.LblWait.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlBFrmt
        '
        Me.PnlBFrmt.BackColor = System.Drawing.Color.GhostWhite
        Me.PnlBFrmt.Controls.Add(Me.Label12)
        Me.PnlBFrmt.Controls.Add(Me.RdFull)
        Me.PnlBFrmt.Controls.Add(Me.RdHalf)
        Me.PnlBFrmt.Location = New System.Drawing.Point(116, 243)
        Me.PnlBFrmt.Name = "PnlBFrmt"
        Me.PnlBFrmt.Size = New System.Drawing.Size(204, 51)
        Me.PnlBFrmt.TabIndex = 3
        Me.PnlBFrmt.Visible = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Maroon
        Me.Label12.Location = New System.Drawing.Point(10, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 15)
        Me.Label12.TabIndex = 20
        Me.Label12.Text = "Bill Print On"
        '
        'RdFull
        '
        Me.RdFull.AutoSize = True
        Me.RdFull.BackColor = System.Drawing.Color.Transparent
        Me.RdFull.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdFull.Location = New System.Drawing.Point(91, 5)
        Me.RdFull.Name = "RdFull"
        Me.RdFull.Size = New System.Drawing.Size(77, 19)
        Me.RdFull.TabIndex = 5
        Me.RdFull.Text = "Full Page"
        Me.RdFull.UseVisualStyleBackColor = False
        '
        'RdHalf
        '
        Me.RdHalf.AutoSize = True
        Me.RdHalf.BackColor = System.Drawing.Color.Transparent
        Me.RdHalf.Checked = True
        Me.RdHalf.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdHalf.Location = New System.Drawing.Point(91, 28)
        Me.RdHalf.Name = "RdHalf"
        Me.RdHalf.Size = New System.Drawing.Size(79, 19)
        Me.RdHalf.TabIndex = 6
        Me.RdHalf.TabStop = True
        Me.RdHalf.Text = "Half Page"
        Me.RdHalf.UseVisualStyleBackColor = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label19.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label19.ForeColor = System.Drawing.Color.Maroon
        Me.Label19.Location = New System.Drawing.Point(47, 10)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(416, 106)
        Me.Label19.TabIndex = 1
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlPrnSet
        '
        Me.PnlPrnSet.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlPrnSet.Controls.Add(Me.Label18)
        Me.PnlPrnSet.Controls.Add(Me.Label22)
        Me.PnlPrnSet.Controls.Add(Me.TxtWinLeft)
        Me.PnlPrnSet.Controls.Add(Me.TxtPgLen)
        Me.PnlPrnSet.Controls.Add(Me.TxtWinTop)
        Me.PnlPrnSet.Controls.Add(Me.Label8)
        Me.PnlPrnSet.Controls.Add(Me.Label6)
        Me.PnlPrnSet.Controls.Add(Me.ChkPrntChr)
        Me.PnlPrnSet.Controls.Add(Me.Label4)
        Me.PnlPrnSet.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PnlPrnSet.Location = New System.Drawing.Point(48, 131)
        Me.PnlPrnSet.Name = "PnlPrnSet"
        Me.PnlPrnSet.Size = New System.Drawing.Size(295, 93)
        Me.PnlPrnSet.TabIndex = 2
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.Gainsboro
        Me.Label18.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.Maroon
        Me.Label18.Location = New System.Drawing.Point(0, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(295, 22)
        Me.Label18.TabIndex = 259
        Me.Label18.Text = "PAGE SETUP"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.Maroon
        Me.Label22.Location = New System.Drawing.Point(209, 32)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(47, 14)
        Me.Label22.TabIndex = 19
        Me.Label22.Text = "MARGIN"
        '
        'TxtWinLeft
        '
        Me.TxtWinLeft.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtWinLeft.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtWinLeft.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtWinLeft.AllowHelp = False
        Me.TxtWinLeft.AllowsNegative = False
        Me.TxtWinLeft.AllowsSpaces = True
        Me.TxtWinLeft.AllowType = False
        Me.TxtWinLeft.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtWinLeft.CharCase = False
        Me.TxtWinLeft.conStr = Nothing
        Me.TxtWinLeft.DecimalsPlaces = CType(0, Short)
        Me.TxtWinLeft.EnableHelpButton = False
        Me.TxtWinLeft.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWinLeft.ForeColor = System.Drawing.Color.Black
        Me.TxtWinLeft.HasParentCntrl = True
        Me.TxtWinLeft.HelpFieldName = ""
        Me.TxtWinLeft.HelpImage = Nothing
        Me.TxtWinLeft.HelpKeyField = ""
        Me.TxtWinLeft.InActiveBackColor = System.Drawing.Color.White
        Me.TxtWinLeft.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtWinLeft.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtWinLeft.Location = New System.Drawing.Point(236, 63)
        Me.TxtWinLeft.MaxLength = 2
        Me.TxtWinLeft.MaxValue = 999999999999999.0R
        Me.TxtWinLeft.MinValue = 0R
        Me.TxtWinLeft.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.BalFlag
        Me.TxtWinLeft.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.None
        Me.TxtWinLeft.Name = "TxtWinLeft"
        Me.TxtWinLeft.OpenHelpUp = False
        Me.TxtWinLeft.PinCode = False
        Me.TxtWinLeft.Size = New System.Drawing.Size(31, 21)
        Me.TxtWinLeft.TabIndex = 10
        Me.TxtWinLeft.TableName = ""
        Me.TxtWinLeft.Text = "2"
        Me.TxtWinLeft.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPgLen
        '
        Me.TxtPgLen.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPgLen.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtPgLen.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPgLen.AllowHelp = False
        Me.TxtPgLen.AllowsNegative = False
        Me.TxtPgLen.AllowsSpaces = True
        Me.TxtPgLen.AllowType = False
        Me.TxtPgLen.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtPgLen.CharCase = False
        Me.TxtPgLen.conStr = Nothing
        Me.TxtPgLen.DecimalsPlaces = CType(0, Short)
        Me.TxtPgLen.EnableHelpButton = False
        Me.TxtPgLen.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPgLen.ForeColor = System.Drawing.Color.Black
        Me.TxtPgLen.HasParentCntrl = True
        Me.TxtPgLen.HelpFieldName = ""
        Me.TxtPgLen.HelpImage = Nothing
        Me.TxtPgLen.HelpKeyField = ""
        Me.TxtPgLen.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPgLen.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtPgLen.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPgLen.Location = New System.Drawing.Point(121, 63)
        Me.TxtPgLen.MaxLength = 2
        Me.TxtPgLen.MaxValue = 999999999999999.0R
        Me.TxtPgLen.MinValue = 0R
        Me.TxtPgLen.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.BalFlag
        Me.TxtPgLen.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.None
        Me.TxtPgLen.Name = "TxtPgLen"
        Me.TxtPgLen.OpenHelpUp = False
        Me.TxtPgLen.PinCode = False
        Me.TxtPgLen.Size = New System.Drawing.Size(33, 21)
        Me.TxtPgLen.TabIndex = 8
        Me.TxtPgLen.TableName = ""
        Me.TxtPgLen.Text = "62"
        Me.TxtPgLen.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtWinTop
        '
        Me.TxtWinTop.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtWinTop.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtWinTop.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtWinTop.AllowHelp = False
        Me.TxtWinTop.AllowsNegative = False
        Me.TxtWinTop.AllowsSpaces = True
        Me.TxtWinTop.AllowType = False
        Me.TxtWinTop.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtWinTop.CharCase = False
        Me.TxtWinTop.conStr = Nothing
        Me.TxtWinTop.DecimalsPlaces = CType(0, Short)
        Me.TxtWinTop.EnableHelpButton = False
        Me.TxtWinTop.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtWinTop.ForeColor = System.Drawing.Color.Black
        Me.TxtWinTop.HasParentCntrl = True
        Me.TxtWinTop.HelpFieldName = ""
        Me.TxtWinTop.HelpImage = Nothing
        Me.TxtWinTop.HelpKeyField = ""
        Me.TxtWinTop.InActiveBackColor = System.Drawing.Color.White
        Me.TxtWinTop.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtWinTop.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtWinTop.Location = New System.Drawing.Point(186, 63)
        Me.TxtWinTop.MaxLength = 2
        Me.TxtWinTop.MaxValue = 999999999999999.0R
        Me.TxtWinTop.MinValue = 0R
        Me.TxtWinTop.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.BalFlag
        Me.TxtWinTop.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.None
        Me.TxtWinTop.Name = "TxtWinTop"
        Me.TxtWinTop.OpenHelpUp = False
        Me.TxtWinTop.PinCode = False
        Me.TxtWinTop.Size = New System.Drawing.Size(31, 21)
        Me.TxtWinTop.TabIndex = 9
        Me.TxtWinTop.TableName = ""
        Me.TxtWinTop.Text = "5"
        Me.TxtWinTop.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.Green
        Me.Label8.Location = New System.Drawing.Point(236, 46)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 14)
        Me.Label8.TabIndex = 8
        Me.Label8.Text = "LEFT"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(118, 31)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(47, 28)
        Me.Label6.TabIndex = 18
        Me.Label6.Text = "PAGE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LENGTH"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'ChkPrntChr
        '
        Me.ChkPrntChr.AutoSize = True
        Me.ChkPrntChr.CheckAlign = System.Drawing.ContentAlignment.BottomCenter
        Me.ChkPrntChr.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkPrntChr.ForeColor = System.Drawing.Color.Maroon
        Me.ChkPrntChr.Location = New System.Drawing.Point(41, 32)
        Me.ChkPrntChr.Name = "ChkPrntChr"
        Me.ChkPrntChr.Padding = New System.Windows.Forms.Padding(0, 0, 0, 5)
        Me.ChkPrntChr.Size = New System.Drawing.Size(58, 51)
        Me.ChkPrntChr.TabIndex = 8
        Me.ChkPrntChr.Text = "PRINTER" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CHAR ON"
        Me.ChkPrntChr.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChkPrntChr.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Green
        Me.Label4.Location = New System.Drawing.Point(190, 46)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 14)
        Me.Label4.TabIndex = 6
        Me.Label4.Text = "TOP"
        '
        'PnlPertDet
        '
        Me.PnlPertDet.Controls.Add(Me.CmbBSelYr)
        Me.PnlPertDet.Controls.Add(Me.Label31)
        Me.PnlPertDet.Controls.Add(Me.Label32)
        Me.PnlPertDet.Controls.Add(Me.RdBNo)
        Me.PnlPertDet.Controls.Add(Me.RdBPartyNm)
        Me.PnlPertDet.Controls.Add(Me.RdBDate)
        Me.PnlPertDet.Location = New System.Drawing.Point(48, 11)
        Me.PnlPertDet.Name = "PnlPertDet"
        Me.PnlPertDet.Size = New System.Drawing.Size(416, 105)
        Me.PnlPertDet.TabIndex = 261
        Me.PnlPertDet.Visible = False
        '
        'CmbBSelYr
        '
        Me.CmbBSelYr.BackColor = System.Drawing.Color.White
        Me.CmbBSelYr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBSelYr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbBSelYr.FormattingEnabled = True
        Me.CmbBSelYr.Items.AddRange(New Object() {"2024-2025", "2023-2024", "2022-2023", "2021-2022", "2020-2021", "2019-2020", "2018-2019", "2017-2018", "2016-2017", "2015-2016", "2014-2015", "2013-2014", "2012-2013", "2011-2012", "2010-2011", "2009-2010", "2008-2009", "2007-2008", "2006-2007", "2005-2006", "2004-2005", "2003-2004", "2002-2003", "2001-2002", "2000-2001"})
        Me.CmbBSelYr.Location = New System.Drawing.Point(25, 47)
        Me.CmbBSelYr.Name = "CmbBSelYr"
        Me.CmbBSelYr.Size = New System.Drawing.Size(143, 23)
        Me.CmbBSelYr.TabIndex = 0
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(208, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(65, 15)
        Me.Label31.TabIndex = 3
        Me.Label31.Text = "Sorting On"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.Location = New System.Drawing.Point(28, 22)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(84, 15)
        Me.Label32.TabIndex = 10
        Me.Label32.Text = "Financial Year"
        '
        'RdBNo
        '
        Me.RdBNo.AutoSize = True
        Me.RdBNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBNo.Location = New System.Drawing.Point(295, 70)
        Me.RdBNo.Name = "RdBNo"
        Me.RdBNo.Size = New System.Drawing.Size(61, 19)
        Me.RdBNo.TabIndex = 3
        Me.RdBNo.TabStop = True
        Me.RdBNo.Text = "Bill No"
        Me.RdBNo.UseVisualStyleBackColor = True
        '
        'RdBPartyNm
        '
        Me.RdBPartyNm.AutoSize = True
        Me.RdBPartyNm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBPartyNm.Location = New System.Drawing.Point(295, 20)
        Me.RdBPartyNm.Name = "RdBPartyNm"
        Me.RdBPartyNm.Size = New System.Drawing.Size(89, 19)
        Me.RdBPartyNm.TabIndex = 1
        Me.RdBPartyNm.TabStop = True
        Me.RdBPartyNm.Text = "Party Name"
        Me.RdBPartyNm.UseVisualStyleBackColor = True
        '
        'RdBDate
        '
        Me.RdBDate.AutoSize = True
        Me.RdBDate.Checked = True
        Me.RdBDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdBDate.Location = New System.Drawing.Point(295, 45)
        Me.RdBDate.Name = "RdBDate"
        Me.RdBDate.Size = New System.Drawing.Size(71, 19)
        Me.RdBDate.TabIndex = 2
        Me.RdBDate.TabStop = True
        Me.RdBDate.Text = "Bill Date"
        Me.RdBDate.UseVisualStyleBackColor = True
        '
        'PnlSel
        '
        Me.PnlSel.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlSel.Controls.Add(Me.CmbFlTy)
        Me.PnlSel.Controls.Add(Me.BtnExport)
        Me.PnlSel.Controls.Add(Me.BtnExit)
        Me.PnlSel.Controls.Add(Me.BtnFile)
        Me.PnlSel.Controls.Add(Me.BtnMail)
        Me.PnlSel.Controls.Add(Me.BtnView)
        Me.PnlSel.Controls.Add(Me.BtnPrnt)
        Me.PnlSel.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PnlSel.Location = New System.Drawing.Point(44, 138)
        Me.PnlSel.Name = "PnlSel"
        Me.PnlSel.Size = New System.Drawing.Size(717, 365)
        Me.PnlSel.TabIndex = 1
        Me.PnlSel.Visible = False
        '
        'CmbFlTy
        '
        Me.CmbFlTy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbFlTy.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbFlTy.FormattingEnabled = True
        Me.CmbFlTy.Location = New System.Drawing.Point(317, 216)
        Me.CmbFlTy.Name = "CmbFlTy"
        Me.CmbFlTy.Size = New System.Drawing.Size(87, 22)
        Me.CmbFlTy.TabIndex = 27
        '
        'BtnExport
        '
        Me.BtnExport.BackColor = System.Drawing.Color.Ivory
        Me.BtnExport.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExport.FlatAppearance.BorderSize = 4
        Me.BtnExport.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExport.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnExport.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnExport.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExport.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExport.ForeColor = System.Drawing.Color.Black
        Me.BtnExport.Location = New System.Drawing.Point(374, 151)
        Me.BtnExport.Name = "BtnExport"
        Me.BtnExport.Size = New System.Drawing.Size(95, 62)
        Me.BtnExport.TabIndex = 6
        Me.BtnExport.Text = "&EXPORT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F6)"
        Me.BtnExport.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.SeaShell
        Me.BtnExit.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExit.FlatAppearance.BorderSize = 3
        Me.BtnExit.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExit.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnExit.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.ForeColor = System.Drawing.Color.Black
        Me.BtnExit.Location = New System.Drawing.Point(317, 248)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(95, 50)
        Me.BtnExit.TabIndex = 8
        Me.BtnExit.Text = "&BACK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F10) "
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BtnFile
        '
        Me.BtnFile.BackColor = System.Drawing.Color.Ivory
        Me.BtnFile.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnFile.FlatAppearance.BorderSize = 4
        Me.BtnFile.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnFile.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnFile.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnFile.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnFile.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFile.ForeColor = System.Drawing.Color.Black
        Me.BtnFile.Location = New System.Drawing.Point(252, 151)
        Me.BtnFile.Name = "BtnFile"
        Me.BtnFile.Size = New System.Drawing.Size(95, 62)
        Me.BtnFile.TabIndex = 5
        Me.BtnFile.Text = "&COPY" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F5)  "
        Me.BtnFile.UseVisualStyleBackColor = False
        '
        'BtnMail
        '
        Me.BtnMail.BackColor = System.Drawing.Color.Ivory
        Me.BtnMail.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMail.FlatAppearance.BorderSize = 4
        Me.BtnMail.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnMail.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnMail.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnMail.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnMail.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMail.ForeColor = System.Drawing.Color.Black
        Me.BtnMail.Location = New System.Drawing.Point(440, 54)
        Me.BtnMail.Name = "BtnMail"
        Me.BtnMail.Size = New System.Drawing.Size(95, 62)
        Me.BtnMail.TabIndex = 4
        Me.BtnMail.Text = "E-&MAIL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F4)"
        Me.BtnMail.UseVisualStyleBackColor = False
        '
        'BtnView
        '
        Me.BtnView.BackColor = System.Drawing.Color.Ivory
        Me.BtnView.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnView.FlatAppearance.BorderSize = 4
        Me.BtnView.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnView.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnView.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnView.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnView.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnView.ForeColor = System.Drawing.Color.Black
        Me.BtnView.Location = New System.Drawing.Point(194, 54)
        Me.BtnView.Name = "BtnView"
        Me.BtnView.Size = New System.Drawing.Size(95, 62)
        Me.BtnView.TabIndex = 2
        Me.BtnView.Text = "&VIEW" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F2)"
        Me.BtnView.UseVisualStyleBackColor = False
        '
        'BtnPrnt
        '
        Me.BtnPrnt.BackColor = System.Drawing.Color.Ivory
        Me.BtnPrnt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPrnt.FlatAppearance.BorderSize = 4
        Me.BtnPrnt.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPrnt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.BtnPrnt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPrnt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrnt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrnt.ForeColor = System.Drawing.Color.Black
        Me.BtnPrnt.Location = New System.Drawing.Point(317, 54)
        Me.BtnPrnt.Name = "BtnPrnt"
        Me.BtnPrnt.Size = New System.Drawing.Size(95, 62)
        Me.BtnPrnt.TabIndex = 3
        Me.BtnPrnt.Text = "&PRINT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(F3)  "
        Me.BtnPrnt.UseVisualStyleBackColor = False
        '
        'LblFlName
        '
        Me.LblFlName.AllowDrop = True
        Me.LblFlName.BackColor = System.Drawing.Color.Transparent
        Me.LblFlName.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblFlName.ForeColor = System.Drawing.Color.Green
        Me.LblFlName.Location = New System.Drawing.Point(10, 100)
        Me.LblFlName.Name = "LblFlName"
        Me.LblFlName.Size = New System.Drawing.Size(770, 28)
        Me.LblFlName.TabIndex = 18
        Me.LblFlName.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlWnPrntSt
        '
        Me.PnlWnPrntSt.BackColor = System.Drawing.Color.White
        Me.PnlWnPrntSt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlWnPrntSt.Controls.Add(Me.TxtPgTo)
        Me.PnlWnPrntSt.Controls.Add(Me.TxtNCopy)
        Me.PnlWnPrntSt.Controls.Add(Me.BtnWnBack)
        Me.PnlWnPrntSt.Controls.Add(Me.TxtPrntName)
        Me.PnlWnPrntSt.Controls.Add(Me.Label7)
        Me.PnlWnPrntSt.Controls.Add(Me.TxtPgFrom)
        Me.PnlWnPrntSt.Controls.Add(Me.Label3)
        Me.PnlWnPrntSt.Controls.Add(Me.Label11)
        Me.PnlWnPrntSt.Controls.Add(Me.Label5)
        Me.PnlWnPrntSt.Controls.Add(Me.BrnWnPrnt)
        Me.PnlWnPrntSt.Controls.Add(Me.Button5)
        Me.PnlWnPrntSt.Controls.Add(Me.RdAllPg)
        Me.PnlWnPrntSt.Controls.Add(Me.RdOddPg)
        Me.PnlWnPrntSt.Controls.Add(Me.RdEvenPg)
        Me.PnlWnPrntSt.Controls.Add(Me.Label9)
        Me.PnlWnPrntSt.Controls.Add(Me.RdSelPg)
        Me.PnlWnPrntSt.Controls.Add(Me.Panel1)
        Me.PnlWnPrntSt.Location = New System.Drawing.Point(222, 139)
        Me.PnlWnPrntSt.Name = "PnlWnPrntSt"
        Me.PnlWnPrntSt.Size = New System.Drawing.Size(370, 339)
        Me.PnlWnPrntSt.TabIndex = 0
        Me.PnlWnPrntSt.Visible = False
        '
        'TxtPgTo
        '
        Me.TxtPgTo.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPgTo.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtPgTo.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPgTo.AllowHelp = False
        Me.TxtPgTo.AllowsNegative = False
        Me.TxtPgTo.AllowsSpaces = True
        Me.TxtPgTo.AllowType = False
        Me.TxtPgTo.BackColor = System.Drawing.Color.White
        Me.TxtPgTo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtPgTo.CharCase = False
        Me.TxtPgTo.conStr = Nothing
        Me.TxtPgTo.DecimalsPlaces = CType(0, Short)
        Me.TxtPgTo.Enabled = False
        Me.TxtPgTo.EnableHelpButton = False
        Me.TxtPgTo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPgTo.ForeColor = System.Drawing.Color.Black
        Me.TxtPgTo.HasParentCntrl = True
        Me.TxtPgTo.HelpFieldName = ""
        Me.TxtPgTo.HelpImage = Nothing
        Me.TxtPgTo.HelpKeyField = ""
        Me.TxtPgTo.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPgTo.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtPgTo.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPgTo.Location = New System.Drawing.Point(300, 112)
        Me.TxtPgTo.MaxValue = 999999999999999.0R
        Me.TxtPgTo.MinValue = 0R
        Me.TxtPgTo.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.BalFlag
        Me.TxtPgTo.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.None
        Me.TxtPgTo.Name = "TxtPgTo"
        Me.TxtPgTo.OpenHelpUp = False
        Me.TxtPgTo.PinCode = False
        Me.TxtPgTo.Size = New System.Drawing.Size(44, 21)
        Me.TxtPgTo.TabIndex = 5
        Me.TxtPgTo.TableName = ""
        Me.TxtPgTo.Text = "0"
        Me.TxtPgTo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtNCopy
        '
        Me.TxtNCopy.BackColor = System.Drawing.Color.White
        Me.TxtNCopy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNCopy.Location = New System.Drawing.Point(129, 192)
        Me.TxtNCopy.Name = "TxtNCopy"
        Me.TxtNCopy.Size = New System.Drawing.Size(49, 21)
        Me.TxtNCopy.TabIndex = 8
        Me.TxtNCopy.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        Me.TxtNCopy.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'BtnWnBack
        '
        Me.BtnWnBack.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnWnBack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnWnBack.Location = New System.Drawing.Point(23, 280)
        Me.BtnWnBack.Name = "BtnWnBack"
        Me.BtnWnBack.Size = New System.Drawing.Size(49, 49)
        Me.BtnWnBack.TabIndex = 13
        Me.BtnWnBack.Text = "F6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnWnBack.UseVisualStyleBackColor = False
        '
        'TxtPrntName
        '
        Me.TxtPrntName.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPrntName.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtPrntName.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPrntName.AllowHelp = False
        Me.TxtPrntName.AllowsNegative = False
        Me.TxtPrntName.AllowsSpaces = True
        Me.TxtPrntName.AllowType = False
        Me.TxtPrntName.BackColor = System.Drawing.Color.White
        Me.TxtPrntName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtPrntName.CharCase = False
        Me.TxtPrntName.conStr = Nothing
        Me.TxtPrntName.DecimalsPlaces = CType(0, Short)
        Me.TxtPrntName.EnableHelpButton = False
        Me.TxtPrntName.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPrntName.ForeColor = System.Drawing.Color.Black
        Me.TxtPrntName.HasParentCntrl = True
        Me.TxtPrntName.HelpFieldName = ""
        Me.TxtPrntName.HelpImage = Nothing
        Me.TxtPrntName.HelpKeyField = ""
        Me.TxtPrntName.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPrntName.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtPrntName.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPrntName.Location = New System.Drawing.Point(26, 30)
        Me.TxtPrntName.MaxValue = 999999999999999.0R
        Me.TxtPrntName.MinValue = 0R
        Me.TxtPrntName.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.CharFlag
        Me.TxtPrntName.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.None
        Me.TxtPrntName.Name = "TxtPrntName"
        Me.TxtPrntName.OpenHelpUp = False
        Me.TxtPrntName.PinCode = False
        Me.TxtPrntName.Size = New System.Drawing.Size(268, 21)
        Me.TxtPrntName.TabIndex = 1
        Me.TxtPrntName.TableName = ""
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(23, 195)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(95, 15)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "NO. OF COPIES"
        '
        'TxtPgFrom
        '
        Me.TxtPgFrom.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPgFrom.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtPgFrom.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPgFrom.AllowHelp = False
        Me.TxtPgFrom.AllowsNegative = False
        Me.TxtPgFrom.AllowsSpaces = True
        Me.TxtPgFrom.AllowType = False
        Me.TxtPgFrom.BackColor = System.Drawing.Color.White
        Me.TxtPgFrom.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtPgFrom.CharCase = False
        Me.TxtPgFrom.conStr = Nothing
        Me.TxtPgFrom.DecimalsPlaces = CType(0, Short)
        Me.TxtPgFrom.Enabled = False
        Me.TxtPgFrom.EnableHelpButton = False
        Me.TxtPgFrom.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPgFrom.ForeColor = System.Drawing.Color.Black
        Me.TxtPgFrom.HasParentCntrl = True
        Me.TxtPgFrom.HelpFieldName = ""
        Me.TxtPgFrom.HelpImage = Nothing
        Me.TxtPgFrom.HelpKeyField = ""
        Me.TxtPgFrom.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPgFrom.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtPgFrom.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPgFrom.Location = New System.Drawing.Point(226, 112)
        Me.TxtPgFrom.MaxValue = 999999999999999.0R
        Me.TxtPgFrom.MinValue = 0R
        Me.TxtPgFrom.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.BalFlag
        Me.TxtPgFrom.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.None
        Me.TxtPgFrom.Name = "TxtPgFrom"
        Me.TxtPgFrom.OpenHelpUp = False
        Me.TxtPgFrom.PinCode = False
        Me.TxtPgFrom.Size = New System.Drawing.Size(44, 21)
        Me.TxtPgFrom.TabIndex = 4
        Me.TxtPgFrom.TableName = ""
        Me.TxtPgFrom.Text = "0"
        Me.TxtPgFrom.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(272, 115)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(26, 15)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "TO "
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(23, 12)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(110, 15)
        Me.Label11.TabIndex = 33
        Me.Label11.Text = "SELECT PRINTER"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Firebrick
        Me.Label5.Location = New System.Drawing.Point(23, 68)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(85, 15)
        Me.Label5.TabIndex = 11
        Me.Label5.Text = "PRINT PAGES"
        '
        'BrnWnPrnt
        '
        Me.BrnWnPrnt.BackColor = System.Drawing.Color.FromArgb(CType(CType(234, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.BrnWnPrnt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BrnWnPrnt.Location = New System.Drawing.Point(275, 280)
        Me.BrnWnPrnt.Name = "BrnWnPrnt"
        Me.BrnWnPrnt.Size = New System.Drawing.Size(69, 49)
        Me.BrnWnPrnt.TabIndex = 12
        Me.BrnWnPrnt.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&PRINT"
        Me.BrnWnPrnt.UseVisualStyleBackColor = False
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.PapayaWhip
        Me.Button5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button5.Location = New System.Drawing.Point(300, 28)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(44, 23)
        Me.Button5.TabIndex = 31
        Me.Button5.Text = "List"
        Me.Button5.UseVisualStyleBackColor = False
        '
        'RdAllPg
        '
        Me.RdAllPg.AutoSize = True
        Me.RdAllPg.Checked = True
        Me.RdAllPg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdAllPg.Location = New System.Drawing.Point(129, 66)
        Me.RdAllPg.Name = "RdAllPg"
        Me.RdAllPg.Size = New System.Drawing.Size(88, 19)
        Me.RdAllPg.TabIndex = 2
        Me.RdAllPg.TabStop = True
        Me.RdAllPg.Text = "ALL PAGES"
        Me.RdAllPg.UseVisualStyleBackColor = True
        '
        'RdOddPg
        '
        Me.RdOddPg.AutoSize = True
        Me.RdOddPg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdOddPg.Location = New System.Drawing.Point(129, 135)
        Me.RdOddPg.Name = "RdOddPg"
        Me.RdOddPg.Size = New System.Drawing.Size(94, 19)
        Me.RdOddPg.TabIndex = 6
        Me.RdOddPg.Text = "ODD PAGES"
        Me.RdOddPg.UseVisualStyleBackColor = True
        '
        'RdEvenPg
        '
        Me.RdEvenPg.AutoSize = True
        Me.RdEvenPg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdEvenPg.Location = New System.Drawing.Point(129, 159)
        Me.RdEvenPg.Name = "RdEvenPg"
        Me.RdEvenPg.Size = New System.Drawing.Size(99, 19)
        Me.RdEvenPg.TabIndex = 7
        Me.RdEvenPg.Text = "EVEN PAGES"
        Me.RdEvenPg.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(146, 115)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(75, 15)
        Me.Label9.TabIndex = 13
        Me.Label9.Text = "PAGE FROM"
        '
        'RdSelPg
        '
        Me.RdSelPg.AutoSize = True
        Me.RdSelPg.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdSelPg.Location = New System.Drawing.Point(129, 90)
        Me.RdSelPg.Name = "RdSelPg"
        Me.RdSelPg.Size = New System.Drawing.Size(123, 19)
        Me.RdSelPg.TabIndex = 3
        Me.RdSelPg.Text = "SELECTED PAGE"
        Me.RdSelPg.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.RdLpt1)
        Me.Panel1.Controls.Add(Me.RdOther)
        Me.Panel1.Controls.Add(Me.Label14)
        Me.Panel1.Controls.Add(Me.TxtOthPrnt)
        Me.Panel1.Location = New System.Drawing.Point(16, 219)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(349, 55)
        Me.Panel1.TabIndex = 34
        '
        'RdLpt1
        '
        Me.RdLpt1.AutoSize = True
        Me.RdLpt1.Checked = True
        Me.RdLpt1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdLpt1.Location = New System.Drawing.Point(113, 7)
        Me.RdLpt1.Name = "RdLpt1"
        Me.RdLpt1.Size = New System.Drawing.Size(54, 19)
        Me.RdLpt1.TabIndex = 9
        Me.RdLpt1.TabStop = True
        Me.RdLpt1.Text = "LPT1"
        Me.RdLpt1.UseVisualStyleBackColor = True
        '
        'RdOther
        '
        Me.RdOther.AutoSize = True
        Me.RdOther.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RdOther.Location = New System.Drawing.Point(113, 31)
        Me.RdOther.Name = "RdOther"
        Me.RdOther.Size = New System.Drawing.Size(67, 19)
        Me.RdOther.TabIndex = 10
        Me.RdOther.Text = "OTHER"
        Me.RdOther.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.Firebrick
        Me.Label14.Location = New System.Drawing.Point(7, 9)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(100, 15)
        Me.Label14.TabIndex = 26
        Me.Label14.Text = "PRINT ON PORT"
        '
        'TxtOthPrnt
        '
        Me.TxtOthPrnt.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtOthPrnt.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtOthPrnt.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtOthPrnt.AllowHelp = False
        Me.TxtOthPrnt.AllowsNegative = False
        Me.TxtOthPrnt.AllowsSpaces = True
        Me.TxtOthPrnt.AllowType = False
        Me.TxtOthPrnt.BackColor = System.Drawing.Color.White
        Me.TxtOthPrnt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtOthPrnt.CharCase = False
        Me.TxtOthPrnt.conStr = Nothing
        Me.TxtOthPrnt.DecimalsPlaces = CType(0, Short)
        Me.TxtOthPrnt.EnableHelpButton = False
        Me.TxtOthPrnt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOthPrnt.ForeColor = System.Drawing.Color.Black
        Me.TxtOthPrnt.HasParentCntrl = True
        Me.TxtOthPrnt.HelpFieldName = ""
        Me.TxtOthPrnt.HelpImage = Nothing
        Me.TxtOthPrnt.HelpKeyField = ""
        Me.TxtOthPrnt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtOthPrnt.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtOthPrnt.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtOthPrnt.Location = New System.Drawing.Point(184, 30)
        Me.TxtOthPrnt.MaxValue = 999999999999999.0R
        Me.TxtOthPrnt.MinValue = 0R
        Me.TxtOthPrnt.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.CharFlag
        Me.TxtOthPrnt.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.None
        Me.TxtOthPrnt.Name = "TxtOthPrnt"
        Me.TxtOthPrnt.OpenHelpUp = False
        Me.TxtOthPrnt.PinCode = False
        Me.TxtOthPrnt.Size = New System.Drawing.Size(144, 21)
        Me.TxtOthPrnt.TabIndex = 11
        Me.TxtOthPrnt.TableName = ""
        Me.TxtOthPrnt.Visible = False
        '
        'PnlDosView
        '
        Me.PnlDosView.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlDosView.Controls.Add(Me.Label28)
        Me.PnlDosView.Controls.Add(Me.Label27)
        Me.PnlDosView.Controls.Add(Me.Label26)
        Me.PnlDosView.Controls.Add(Me.Label24)
        Me.PnlDosView.Controls.Add(Me.BtnDosBack)
        Me.PnlDosView.Controls.Add(Me.RtbDosView)
        Me.PnlDosView.Location = New System.Drawing.Point(2, 2)
        Me.PnlDosView.Name = "PnlDosView"
        Me.PnlDosView.Size = New System.Drawing.Size(794, 519)
        Me.PnlDosView.TabIndex = 250
        Me.PnlDosView.Visible = False
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(93, 479)
        Me.Label28.Name = "Label28"
        Me.Label28.Padding = New System.Windows.Forms.Padding(10, 0, 0, 0)
        Me.Label28.Size = New System.Drawing.Size(38, 13)
        Me.Label28.TabIndex = 13
        Me.Label28.Text = "(1,1)"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(17, 479)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(76, 13)
        Me.Label27.TabIndex = 12
        Me.Label27.Text = "Generated File"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(596, 486)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(28, 13)
        Me.Label26.TabIndex = 11
        Me.Label26.Text = "(1,1)"
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.LightSalmon
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.White
        Me.Label24.Location = New System.Drawing.Point(284, 9)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(219, 28)
        Me.Label24.TabIndex = 10
        Me.Label24.Text = "DOS PRINT VIEW"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnDosBack
        '
        Me.BtnDosBack.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnDosBack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnDosBack.ForeColor = System.Drawing.Color.Black
        Me.BtnDosBack.Location = New System.Drawing.Point(701, 473)
        Me.BtnDosBack.Name = "BtnDosBack"
        Me.BtnDosBack.Size = New System.Drawing.Size(60, 40)
        Me.BtnDosBack.TabIndex = 9
        Me.BtnDosBack.Text = "Esc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnDosBack.UseVisualStyleBackColor = False
        '
        'RtbDosView
        '
        Me.RtbDosView.AcceptsTab = True
        Me.RtbDosView.AutoWordSelection = True
        Me.RtbDosView.BackColor = System.Drawing.Color.White
        Me.RtbDosView.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RtbDosView.EnableAutoDragDrop = True
        Me.RtbDosView.Font = New System.Drawing.Font("Courier New", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RtbDosView.HideSelection = False
        Me.RtbDosView.Location = New System.Drawing.Point(20, 43)
        Me.RtbDosView.Margin = New System.Windows.Forms.Padding(0)
        Me.RtbDosView.Name = "RtbDosView"
        Me.RtbDosView.ReadOnly = True
        Me.RtbDosView.ShowSelectionMargin = True
        Me.RtbDosView.Size = New System.Drawing.Size(741, 427)
        Me.RtbDosView.TabIndex = 8
        Me.RtbDosView.Text = "123456789012345678901234567890123456789012345678901234567890123456789012345678"
        Me.RtbDosView.WordWrap = False
        '
        'PnlSpcPrnt
        '
        Me.PnlSpcPrnt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PnlSpcPrnt.Controls.Add(Me.Label29)
        Me.PnlSpcPrnt.Controls.Add(Me.LblSpFileLoc)
        Me.PnlSpcPrnt.Controls.Add(Me.btnPrintPrev)
        Me.PnlSpcPrnt.Controls.Add(Me.Label25)
        Me.PnlSpcPrnt.Controls.Add(Me.BtnViewBack)
        Me.PnlSpcPrnt.Controls.Add(Me.WebBrowser1)
        Me.PnlSpcPrnt.Location = New System.Drawing.Point(2, 2)
        Me.PnlSpcPrnt.Name = "PnlSpcPrnt"
        Me.PnlSpcPrnt.Size = New System.Drawing.Size(789, 523)
        Me.PnlSpcPrnt.TabIndex = 40
        Me.PnlSpcPrnt.Visible = False
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.BackColor = System.Drawing.Color.Transparent
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(93, 492)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(48, 13)
        Me.Label29.TabIndex = 43
        Me.Label29.Text = "Location"
        '
        'LblSpFileLoc
        '
        Me.LblSpFileLoc.BackColor = System.Drawing.Color.White
        Me.LblSpFileLoc.ForeColor = System.Drawing.Color.Black
        Me.LblSpFileLoc.Location = New System.Drawing.Point(147, 492)
        Me.LblSpFileLoc.Name = "LblSpFileLoc"
        Me.LblSpFileLoc.Size = New System.Drawing.Size(443, 13)
        Me.LblSpFileLoc.TabIndex = 42
        Me.LblSpFileLoc.Text = "Generated File"
        '
        'btnPrintPrev
        '
        Me.btnPrintPrev.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrintPrev.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintPrev.ForeColor = System.Drawing.Color.Black
        Me.btnPrintPrev.Location = New System.Drawing.Point(670, 476)
        Me.btnPrintPrev.Name = "btnPrintPrev"
        Me.btnPrintPrev.Size = New System.Drawing.Size(91, 40)
        Me.btnPrintPrev.TabIndex = 40
        Me.btnPrintPrev.Text = "F8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Print Preview"
        Me.btnPrintPrev.UseVisualStyleBackColor = False
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.LightSalmon
        Me.Label25.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.Color.White
        Me.Label25.Location = New System.Drawing.Point(289, 9)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(216, 28)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "SPECIAL PRINT VIEW"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.UseMnemonic = False
        '
        'BtnViewBack
        '
        Me.BtnViewBack.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnViewBack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewBack.ForeColor = System.Drawing.Color.Black
        Me.BtnViewBack.Location = New System.Drawing.Point(20, 476)
        Me.BtnViewBack.Name = "BtnViewBack"
        Me.BtnViewBack.Size = New System.Drawing.Size(60, 40)
        Me.BtnViewBack.TabIndex = 38
        Me.BtnViewBack.Text = "Esc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnViewBack.UseVisualStyleBackColor = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(3, 50)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(788, 416)
        Me.WebBrowser1.TabIndex = 36
        '
        'PnlMain
        '
        Me.PnlMain.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PnlMain.Controls.Add(Me.lblHead)
        Me.PnlMain.Controls.Add(Me.LblFlName)
        Me.PnlMain.Controls.Add(Me.Label2)
        Me.PnlMain.Controls.Add(Me.Label13)
        Me.PnlMain.Controls.Add(Me.PnlPrnSel)
        Me.PnlMain.Controls.Add(Me.PnlWnPrntSt)
        Me.PnlMain.Controls.Add(Me.PnlSel)
        Me.PnlMain.Controls.Add(Me.PnlFile)
        Me.PnlMain.Location = New System.Drawing.Point(2, 2)
        Me.PnlMain.Name = "PnlMain"
        Me.PnlMain.Size = New System.Drawing.Size(791, 523)
        Me.PnlMain.TabIndex = 0
        '
        'lblHead
        '
        Me.lblHead.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.lblHead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblHead.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblHead.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblHead.Location = New System.Drawing.Point(219, 50)
        Me.lblHead.Name = "lblHead"
        Me.lblHead.Size = New System.Drawing.Size(373, 22)
        Me.lblHead.TabIndex = 22
        Me.lblHead.Text = "PRINT MANAGER"
        Me.lblHead.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(355, 87)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(103, 13)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "LOCATION OF FILE"
        '
        'Label13
        '
        Me.Label13.BackColor = System.Drawing.Color.LightSalmon
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(314, 14)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(191, 34)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "PRINT MANAGER"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlFile
        '
        Me.PnlFile.Controls.Add(Me.CmbExtn)
        Me.PnlFile.Controls.Add(Me.TxtCrtBy)
        Me.PnlFile.Controls.Add(Me.Label10)
        Me.PnlFile.Controls.Add(Me.BtnFlBack)
        Me.PnlFile.Controls.Add(Me.BtnFlSave)
        Me.PnlFile.Controls.Add(Me.Label20)
        Me.PnlFile.Controls.Add(Me.TxtDesc1)
        Me.PnlFile.Controls.Add(Me.Label21)
        Me.PnlFile.Controls.Add(Me.TxtFlNm)
        Me.PnlFile.Controls.Add(Me.Label23)
        Me.PnlFile.Location = New System.Drawing.Point(160, 139)
        Me.PnlFile.Name = "PnlFile"
        Me.PnlFile.Size = New System.Drawing.Size(497, 342)
        Me.PnlFile.TabIndex = 21
        Me.PnlFile.Visible = False
        '
        'CmbExtn
        '
        Me.CmbExtn.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbExtn.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.CmbExtn.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbExtn.FormattingEnabled = True
        Me.CmbExtn.Items.AddRange(New Object() {".Txt", ".Doc", ".Htm"})
        Me.CmbExtn.Location = New System.Drawing.Point(310, 144)
        Me.CmbExtn.Name = "CmbExtn"
        Me.CmbExtn.Size = New System.Drawing.Size(51, 22)
        Me.CmbExtn.TabIndex = 1
        '
        'TxtCrtBy
        '
        Me.TxtCrtBy.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtCrtBy.ActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtCrtBy.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtCrtBy.AllowHelp = False
        Me.TxtCrtBy.AllowsNegative = False
        Me.TxtCrtBy.AllowsSpaces = True
        Me.TxtCrtBy.AllowType = False
        Me.TxtCrtBy.CharCase = True
        Me.TxtCrtBy.conStr = Nothing
        Me.TxtCrtBy.DecimalsPlaces = CType(0, Short)
        Me.TxtCrtBy.EnableHelpButton = False
        Me.TxtCrtBy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCrtBy.ForeColor = System.Drawing.Color.Black
        Me.TxtCrtBy.HasParentCntrl = True
        Me.TxtCrtBy.HelpFieldName = ""
        Me.TxtCrtBy.HelpImage = Nothing
        Me.TxtCrtBy.HelpKeyField = ""
        Me.TxtCrtBy.InActiveBackColor = System.Drawing.Color.White
        Me.TxtCrtBy.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtCrtBy.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtCrtBy.Location = New System.Drawing.Point(137, 204)
        Me.TxtCrtBy.MaxLength = 50
        Me.TxtCrtBy.MaxValue = 999999999999999.0R
        Me.TxtCrtBy.MinValue = 0R
        Me.TxtCrtBy.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.CharFlag
        Me.TxtCrtBy.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.None
        Me.TxtCrtBy.Name = "TxtCrtBy"
        Me.TxtCrtBy.OpenHelpUp = False
        Me.TxtCrtBy.PinCode = False
        Me.TxtCrtBy.Size = New System.Drawing.Size(334, 21)
        Me.TxtCrtBy.TabIndex = 3
        Me.TxtCrtBy.TableName = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(43, 209)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(81, 15)
        Me.Label10.TabIndex = 45
        Me.Label10.Text = "CREATED BY"
        '
        'BtnFlBack
        '
        Me.BtnFlBack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFlBack.ForeColor = System.Drawing.Color.Black
        Me.BtnFlBack.Location = New System.Drawing.Point(39, 270)
        Me.BtnFlBack.Name = "BtnFlBack"
        Me.BtnFlBack.Size = New System.Drawing.Size(60, 40)
        Me.BtnFlBack.TabIndex = 5
        Me.BtnFlBack.Text = "F6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&BACK"
        Me.BtnFlBack.UseVisualStyleBackColor = True
        '
        'BtnFlSave
        '
        Me.BtnFlSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(223, Byte), Integer), CType(CType(232, Byte), Integer))
        Me.BtnFlSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnFlSave.Location = New System.Drawing.Point(408, 270)
        Me.BtnFlSave.Name = "BtnFlSave"
        Me.BtnFlSave.Size = New System.Drawing.Size(60, 40)
        Me.BtnFlSave.TabIndex = 4
        Me.BtnFlSave.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&SAVE"
        Me.BtnFlSave.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.Maroon
        Me.Label20.Location = New System.Drawing.Point(195, 93)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(105, 16)
        Me.Label20.TabIndex = 41
        Me.Label20.Text = "FILE MANAGER"
        '
        'TxtDesc1
        '
        Me.TxtDesc1.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtDesc1.ActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtDesc1.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtDesc1.AllowHelp = False
        Me.TxtDesc1.AllowsNegative = False
        Me.TxtDesc1.AllowsSpaces = True
        Me.TxtDesc1.AllowType = False
        Me.TxtDesc1.CharCase = True
        Me.TxtDesc1.conStr = Nothing
        Me.TxtDesc1.DecimalsPlaces = CType(0, Short)
        Me.TxtDesc1.EnableHelpButton = False
        Me.TxtDesc1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDesc1.ForeColor = System.Drawing.Color.Black
        Me.TxtDesc1.HasParentCntrl = True
        Me.TxtDesc1.HelpFieldName = ""
        Me.TxtDesc1.HelpImage = Nothing
        Me.TxtDesc1.HelpKeyField = ""
        Me.TxtDesc1.InActiveBackColor = System.Drawing.Color.White
        Me.TxtDesc1.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtDesc1.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtDesc1.Location = New System.Drawing.Point(137, 174)
        Me.TxtDesc1.MaxLength = 50
        Me.TxtDesc1.MaxValue = 999999999999999.0R
        Me.TxtDesc1.MinValue = 0R
        Me.TxtDesc1.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.CharFlag
        Me.TxtDesc1.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.None
        Me.TxtDesc1.Name = "TxtDesc1"
        Me.TxtDesc1.OpenHelpUp = False
        Me.TxtDesc1.PinCode = False
        Me.TxtDesc1.Size = New System.Drawing.Size(334, 21)
        Me.TxtDesc1.TabIndex = 2
        Me.TxtDesc1.TableName = ""
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(42, 177)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(89, 15)
        Me.Label21.TabIndex = 37
        Me.Label21.Text = "DESCRIPTION"
        '
        'TxtFlNm
        '
        Me.TxtFlNm.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtFlNm.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtFlNm.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtFlNm.AllowHelp = False
        Me.TxtFlNm.AllowsNegative = False
        Me.TxtFlNm.AllowsSpaces = True
        Me.TxtFlNm.AllowType = False
        Me.TxtFlNm.CharCase = True
        Me.TxtFlNm.conStr = Nothing
        Me.TxtFlNm.DecimalsPlaces = CType(0, Short)
        Me.TxtFlNm.EnableHelpButton = False
        Me.TxtFlNm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFlNm.ForeColor = System.Drawing.Color.Black
        Me.TxtFlNm.HasParentCntrl = True
        Me.TxtFlNm.HelpFieldName = ""
        Me.TxtFlNm.HelpImage = Nothing
        Me.TxtFlNm.HelpKeyField = ""
        Me.TxtFlNm.InActiveBackColor = System.Drawing.Color.White
        Me.TxtFlNm.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtFlNm.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtFlNm.Location = New System.Drawing.Point(137, 145)
        Me.TxtFlNm.MaxLength = 20
        Me.TxtFlNm.MaxValue = 999999999999999.0R
        Me.TxtFlNm.MinValue = 0R
        Me.TxtFlNm.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.CharFlag
        Me.TxtFlNm.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.None
        Me.TxtFlNm.Name = "TxtFlNm"
        Me.TxtFlNm.OpenHelpUp = False
        Me.TxtFlNm.PinCode = False
        Me.TxtFlNm.Size = New System.Drawing.Size(167, 21)
        Me.TxtFlNm.TabIndex = 0
        Me.TxtFlNm.TableName = ""
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.Location = New System.Drawing.Point(42, 148)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(68, 15)
        Me.Label23.TabIndex = 35
        Me.Label23.Text = "FILE NAME"
        '
        'Preview
        '
        Me.Preview.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.Preview.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.Preview.ClientSize = New System.Drawing.Size(400, 300)
        Me.Preview.Enabled = True
        Me.Preview.Icon = CType(resources.GetObject("Preview.Icon"), System.Drawing.Icon)
        Me.Preview.Name = "PrintPreviewDialog1"
        Me.Preview.Visible = False
        '
        'PrintOpt
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(794, 524)
        Me.ControlBox = False
        Me.Controls.Add(Me.PnlMain)
        Me.Controls.Add(Me.PnlSpcPrnt)
        Me.Controls.Add(Me.PnlDosView)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "PrintOpt"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.PnlPrnSel.ResumeLayout(False)
        Me.PnlPrnSel.PerformLayout()
        Me.pnlPrntCopy.ResumeLayout(False)
        Me.pnlPrntCopy.PerformLayout()
        Me.PnlBFrmt.ResumeLayout(False)
        Me.PnlBFrmt.PerformLayout()
        Me.PnlPrnSet.ResumeLayout(False)
        Me.PnlPrnSet.PerformLayout()
        Me.PnlPertDet.ResumeLayout(False)
        Me.PnlPertDet.PerformLayout()
        Me.PnlSel.ResumeLayout(False)
        Me.PnlWnPrntSt.ResumeLayout(False)
        Me.PnlWnPrntSt.PerformLayout()
        CType(Me.TxtNCopy, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PnlDosView.ResumeLayout(False)
        Me.PnlDosView.PerformLayout()
        Me.PnlSpcPrnt.ResumeLayout(False)
        Me.PnlSpcPrnt.PerformLayout()
        Me.PnlMain.ResumeLayout(False)
        Me.PnlMain.PerformLayout()
        Me.PnlFile.ResumeLayout(False)
        Me.PnlFile.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlPrnSel As System.Windows.Forms.Panel
    Friend WithEvents pnlPrntCopy As System.Windows.Forms.Panel
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents RdBillOne As System.Windows.Forms.RadioButton
    Friend WithEvents RdBillTwo As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents BtnExt As System.Windows.Forms.Button
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents BtnGnrt As System.Windows.Forms.Button
    Friend WithEvents PgBar1 As System.Windows.Forms.ProgressBar
    Friend WithEvents LblWait As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents PnlPrnSet As System.Windows.Forms.Panel
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TxtWinLeft As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents TxtPgLen As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents TxtWinTop As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents ChkPrntChr As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents RdBNo As System.Windows.Forms.RadioButton
    Friend WithEvents RdBPartyNm As System.Windows.Forms.RadioButton
    Friend WithEvents RdBDate As System.Windows.Forms.RadioButton
    Friend WithEvents PageSetupDialog1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents CmbFlTy As System.Windows.Forms.ComboBox
    Friend WithEvents BtnExport As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnFile As System.Windows.Forms.Button
    Friend WithEvents BtnMail As System.Windows.Forms.Button
    Friend WithEvents BtnPrnt As System.Windows.Forms.Button
    Friend WithEvents PnlWnPrntSt As System.Windows.Forms.Panel
    Friend WithEvents TxtPgTo As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents TxtNCopy As System.Windows.Forms.NumericUpDown
    Friend WithEvents BtnWnBack As System.Windows.Forms.Button
    Friend WithEvents TxtPrntName As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TxtPgFrom As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BrnWnPrnt As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents RdAllPg As System.Windows.Forms.RadioButton
    Friend WithEvents RdOddPg As System.Windows.Forms.RadioButton
    Friend WithEvents RdEvenPg As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RdSelPg As System.Windows.Forms.RadioButton
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RdLpt1 As System.Windows.Forms.RadioButton
    Friend WithEvents RdOther As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TxtOthPrnt As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents PnlDosView As System.Windows.Forms.Panel
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents BtnDosBack As System.Windows.Forms.Button
    Friend WithEvents PnlSpcPrnt As System.Windows.Forms.Panel
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents btnPrintPrev As System.Windows.Forms.Button
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents BtnViewBack As System.Windows.Forms.Button
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents PnlMain As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents BtnFlBack As System.Windows.Forms.Button
    Friend WithEvents BtnFlSave As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents Label23 As System.Windows.Forms.Label
End Class
