Partial Class Utility
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Utility))
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PrgBar = New System.Windows.Forms.ProgressBar()
        Me.LblWait = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtPath = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.PnlPath = New System.Windows.Forms.Panel()
        Me.RdCompact = New System.Windows.Forms.RadioButton()
        Me.RdMast = New System.Windows.Forms.RadioButton()
        Me.RdAll = New System.Windows.Forms.RadioButton()
        Me.BtnOk = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.PnlDateFrmt = New System.Windows.Forms.Panel()
        Me.CmbDtFrmt = New System.Windows.Forms.ComboBox()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnBack = New System.Windows.Forms.Button()
        Me.PnlCompInfo = New System.Windows.Forms.Panel()
        Me.TxtAvlSpc = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtOsNm = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtIpAdd = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtUsrNm = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtCompNm = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtSoftPath = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.lblLanFilePath = New System.Windows.Forms.Label()
        Me.pnlProgBar = New System.Windows.Forms.Panel()
        Me.pnlContact = New System.Windows.Forms.Panel()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.btnContactBack = New myTOOL.melraRel.MyButton.StylishButton()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.pnlDefault = New System.Windows.Forms.Panel()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.btnDwnldZip = New myTOOL.melraRel.MyButton.StylishButton()
        Me.btnDnwlldLan = New myTOOL.melraRel.MyButton.StylishButton()
        Me.btndwnldBack = New myTOOL.melraRel.MyButton.StylishButton()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.pnlDwnld = New System.Windows.Forms.Panel()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PnlSpcPrnt = New System.Windows.Forms.Panel()
        Me.btnPrintPrev = New System.Windows.Forms.Button()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.BtnViewBack = New System.Windows.Forms.Button()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.BtnMin = New System.Windows.Forms.Button()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.PnlBackup = New System.Windows.Forms.Panel()
        Me.TxtRestoreLoc = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.BtnRestoreLoc = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.BtnCloseBackup = New System.Windows.Forms.Button()
        Me.BtnTakeBackup = New System.Windows.Forms.Button()
        Me.txtBackPath = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.btnSelPath = New System.Windows.Forms.Button()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.BtnSetDate = New System.Windows.Forms.Button()
        Me.BtnRemRdOnly = New System.Windows.Forms.Button()
        Me.BtnCompcDB = New System.Windows.Forms.Button()
        Me.BtnRem = New System.Windows.Forms.Button()
        Me.BtnCompDet = New System.Windows.Forms.Button()
        Me.BtnRectify = New System.Windows.Forms.Button()
        Me.BtnNetFram = New System.Windows.Forms.Button()
        Me.btnDownload = New System.Windows.Forms.Button()
        Me.btnContact = New System.Windows.Forms.Button()
        Me.btnHelp = New System.Windows.Forms.Button()
        Me.BtnShowReg = New System.Windows.Forms.Button()
        Me.BtnOffCampact = New System.Windows.Forms.Button()
        Me.BtnRefExe = New System.Windows.Forms.Button()
        Me.BtnUnRegSw = New System.Windows.Forms.Button()
        Me.BtnBackup = New System.Windows.Forms.Button()
        Me.BtnRestore = New System.Windows.Forms.Button()
        Me.BtnShowUnReg = New System.Windows.Forms.Button()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.btnLiveCare = New System.Windows.Forms.Button()
        Me.PnlPath.SuspendLayout()
        Me.PnlDateFrmt.SuspendLayout()
        Me.PnlCompInfo.SuspendLayout()
        Me.pnlProgBar.SuspendLayout()
        Me.pnlContact.SuspendLayout()
        Me.pnlDefault.SuspendLayout()
        Me.pnlDwnld.SuspendLayout()
        Me.PnlSpcPrnt.SuspendLayout()
        Me.PnlBackup.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Thistle
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(667, 48)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "MELVIZA : SOFTWARE UTILITY 1.4"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PrgBar
        '
        Me.PrgBar.Location = New System.Drawing.Point(9, 78)
        Me.PrgBar.Name = "PrgBar"
        Me.PrgBar.Size = New System.Drawing.Size(643, 27)
        Me.PrgBar.TabIndex = 12
        '
        'LblWait
        '
        Me.LblWait.AutoSize = True
        Me.LblWait.BackColor = System.Drawing.Color.Transparent
        Me.LblWait.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblWait.ForeColor = System.Drawing.Color.Blue
        Me.LblWait.Location = New System.Drawing.Point(282, 55)
        Me.LblWait.Name = "LblWait"
        Me.LblWait.Size = New System.Drawing.Size(105, 15)
        Me.LblWait.TabIndex = 13
        Me.LblWait.Text = "Please Wait . . . . ."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(73, 26)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 15)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "PATH"
        '
        'TxtPath
        '
        Me.TxtPath.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPath.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtPath.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPath.AllowHelp = False
        Me.TxtPath.AllowsNegative = False
        Me.TxtPath.AllowsSpaces = True
        Me.TxtPath.AllowType = False
        Me.TxtPath.BackColor = System.Drawing.Color.White
        Me.TxtPath.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtPath.CharCase = False
        Me.TxtPath.conStr = Nothing
        Me.TxtPath.DecimalsPlaces = CType(0, Short)
        Me.TxtPath.Enabled = False
        Me.TxtPath.EnableHelpButton = False
        Me.TxtPath.ForeColor = System.Drawing.Color.Black
        Me.TxtPath.HasParentCntrl = True
        Me.TxtPath.HelpFieldName = ""
        Me.TxtPath.HelpImage = Nothing
        Me.TxtPath.HelpKeyField = ""
        Me.TxtPath.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPath.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtPath.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPath.Location = New System.Drawing.Point(116, 23)
        Me.TxtPath.MaxValue = 999999999999999.0R
        Me.TxtPath.MinValue = 0.0R
        Me.TxtPath.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.[Default]
        Me.TxtPath.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Phone
        Me.TxtPath.Name = "TxtPath"
        Me.TxtPath.OpenHelpUp = False
        Me.TxtPath.PinCode = False
        Me.TxtPath.ReadOnly = True
        Me.TxtPath.Size = New System.Drawing.Size(434, 21)
        Me.TxtPath.TabIndex = 15
        Me.TxtPath.TableName = ""
        '
        'PnlPath
        '
        Me.PnlPath.Controls.Add(Me.RdCompact)
        Me.PnlPath.Controls.Add(Me.RdMast)
        Me.PnlPath.Controls.Add(Me.RdAll)
        Me.PnlPath.Controls.Add(Me.Label3)
        Me.PnlPath.Controls.Add(Me.TxtPath)
        Me.PnlPath.Location = New System.Drawing.Point(5, 276)
        Me.PnlPath.Name = "PnlPath"
        Me.PnlPath.Size = New System.Drawing.Size(657, 143)
        Me.PnlPath.TabIndex = 6
        Me.PnlPath.Visible = False
        '
        'RdCompact
        '
        Me.RdCompact.AutoSize = True
        Me.RdCompact.Location = New System.Drawing.Point(368, 82)
        Me.RdCompact.Name = "RdCompact"
        Me.RdCompact.Size = New System.Drawing.Size(217, 19)
        Me.RdCompact.TabIndex = 19
        Me.RdCompact.Text = "REMOVE Compact Temparary FILE"
        Me.RdCompact.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RdCompact.UseVisualStyleBackColor = True
        '
        'RdMast
        '
        Me.RdMast.AutoSize = True
        Me.RdMast.Location = New System.Drawing.Point(116, 85)
        Me.RdMast.Name = "RdMast"
        Me.RdMast.Size = New System.Drawing.Size(81, 19)
        Me.RdMast.TabIndex = 18
        Me.RdMast.Text = "MASTERS"
        Me.RdMast.TextAlign = System.Drawing.ContentAlignment.TopLeft
        Me.RdMast.UseVisualStyleBackColor = True
        '
        'RdAll
        '
        Me.RdAll.AutoSize = True
        Me.RdAll.Checked = True
        Me.RdAll.Location = New System.Drawing.Point(116, 60)
        Me.RdAll.Name = "RdAll"
        Me.RdAll.Size = New System.Drawing.Size(162, 19)
        Me.RdAll.TabIndex = 17
        Me.RdAll.TabStop = True
        Me.RdAll.Text = "ALL (Complete Software)"
        Me.RdAll.UseVisualStyleBackColor = True
        '
        'BtnOk
        '
        Me.BtnOk.Location = New System.Drawing.Point(606, 426)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(58, 38)
        Me.BtnOk.TabIndex = 7
        Me.BtnOk.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "OK"
        Me.BtnOk.UseVisualStyleBackColor = True
        Me.BtnOk.Visible = False
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.Transparent
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Maroon
        Me.Label4.Location = New System.Drawing.Point(9, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(643, 30)
        Me.Label4.TabIndex = 18
        Me.Label4.Text = "FILE NAME"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlDateFrmt
        '
        Me.PnlDateFrmt.Controls.Add(Me.CmbDtFrmt)
        Me.PnlDateFrmt.Controls.Add(Me.Label5)
        Me.PnlDateFrmt.Location = New System.Drawing.Point(5, 274)
        Me.PnlDateFrmt.Name = "PnlDateFrmt"
        Me.PnlDateFrmt.Size = New System.Drawing.Size(657, 32)
        Me.PnlDateFrmt.TabIndex = 6
        Me.PnlDateFrmt.Visible = False
        '
        'CmbDtFrmt
        '
        Me.CmbDtFrmt.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CmbDtFrmt.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CmbDtFrmt.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbDtFrmt.FormattingEnabled = True
        Me.CmbDtFrmt.Items.AddRange(New Object() {"dd/MM/yyyy", "MM/dd/yyyy"})
        Me.CmbDtFrmt.Location = New System.Drawing.Point(240, 4)
        Me.CmbDtFrmt.Name = "CmbDtFrmt"
        Me.CmbDtFrmt.Size = New System.Drawing.Size(121, 23)
        Me.CmbDtFrmt.TabIndex = 15
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(179, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(54, 15)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "FORMAT"
        '
        'BtnBack
        '
        Me.BtnBack.Location = New System.Drawing.Point(5, 426)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(58, 38)
        Me.BtnBack.TabIndex = 8
        Me.BtnBack.Text = "Esc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Back"
        Me.BtnBack.UseVisualStyleBackColor = True
        Me.BtnBack.Visible = False
        '
        'PnlCompInfo
        '
        Me.PnlCompInfo.Controls.Add(Me.TxtAvlSpc)
        Me.PnlCompInfo.Controls.Add(Me.Label10)
        Me.PnlCompInfo.Controls.Add(Me.TxtOsNm)
        Me.PnlCompInfo.Controls.Add(Me.Label9)
        Me.PnlCompInfo.Controls.Add(Me.TxtIpAdd)
        Me.PnlCompInfo.Controls.Add(Me.TxtUsrNm)
        Me.PnlCompInfo.Controls.Add(Me.TxtCompNm)
        Me.PnlCompInfo.Controls.Add(Me.TxtSoftPath)
        Me.PnlCompInfo.Controls.Add(Me.Label8)
        Me.PnlCompInfo.Controls.Add(Me.Label7)
        Me.PnlCompInfo.Controls.Add(Me.Label6)
        Me.PnlCompInfo.Controls.Add(Me.Label2)
        Me.PnlCompInfo.Location = New System.Drawing.Point(5, 276)
        Me.PnlCompInfo.Name = "PnlCompInfo"
        Me.PnlCompInfo.Size = New System.Drawing.Size(657, 143)
        Me.PnlCompInfo.TabIndex = 6
        Me.PnlCompInfo.Visible = False
        '
        'TxtAvlSpc
        '
        Me.TxtAvlSpc.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtAvlSpc.ActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtAvlSpc.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtAvlSpc.AllowHelp = False
        Me.TxtAvlSpc.AllowsNegative = False
        Me.TxtAvlSpc.AllowsSpaces = True
        Me.TxtAvlSpc.AllowType = False
        Me.TxtAvlSpc.BackColor = System.Drawing.Color.White
        Me.TxtAvlSpc.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtAvlSpc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtAvlSpc.CharCase = False
        Me.TxtAvlSpc.conStr = Nothing
        Me.TxtAvlSpc.DecimalsPlaces = CType(0, Short)
        Me.TxtAvlSpc.EnableHelpButton = False
        Me.TxtAvlSpc.ForeColor = System.Drawing.Color.Black
        Me.TxtAvlSpc.HasParentCntrl = True
        Me.TxtAvlSpc.HelpFieldName = ""
        Me.TxtAvlSpc.HelpImage = Nothing
        Me.TxtAvlSpc.HelpKeyField = ""
        Me.TxtAvlSpc.InActiveBackColor = System.Drawing.Color.White
        Me.TxtAvlSpc.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtAvlSpc.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtAvlSpc.Location = New System.Drawing.Point(217, 94)
        Me.TxtAvlSpc.MaxValue = 999999999999999.0R
        Me.TxtAvlSpc.MinValue = 0.0R
        Me.TxtAvlSpc.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.[Default]
        Me.TxtAvlSpc.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Phone
        Me.TxtAvlSpc.Name = "TxtAvlSpc"
        Me.TxtAvlSpc.OpenHelpUp = False
        Me.TxtAvlSpc.PinCode = False
        Me.TxtAvlSpc.ReadOnly = True
        Me.TxtAvlSpc.Size = New System.Drawing.Size(98, 14)
        Me.TxtAvlSpc.TabIndex = 27
        Me.TxtAvlSpc.TableName = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(73, 94)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(68, 14)
        Me.Label10.TabIndex = 29
        Me.Label10.Text = "FREE SPACE"
        '
        'TxtOsNm
        '
        Me.TxtOsNm.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtOsNm.ActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtOsNm.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtOsNm.AllowHelp = False
        Me.TxtOsNm.AllowsNegative = False
        Me.TxtOsNm.AllowsSpaces = True
        Me.TxtOsNm.AllowType = False
        Me.TxtOsNm.BackColor = System.Drawing.Color.White
        Me.TxtOsNm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtOsNm.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtOsNm.CharCase = False
        Me.TxtOsNm.conStr = Nothing
        Me.TxtOsNm.DecimalsPlaces = CType(0, Short)
        Me.TxtOsNm.EnableHelpButton = False
        Me.TxtOsNm.ForeColor = System.Drawing.Color.Black
        Me.TxtOsNm.HasParentCntrl = True
        Me.TxtOsNm.HelpFieldName = ""
        Me.TxtOsNm.HelpImage = Nothing
        Me.TxtOsNm.HelpKeyField = ""
        Me.TxtOsNm.InActiveBackColor = System.Drawing.Color.White
        Me.TxtOsNm.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtOsNm.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtOsNm.Location = New System.Drawing.Point(217, 75)
        Me.TxtOsNm.MaxValue = 999999999999999.0R
        Me.TxtOsNm.MinValue = 0.0R
        Me.TxtOsNm.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.[Default]
        Me.TxtOsNm.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Phone
        Me.TxtOsNm.Name = "TxtOsNm"
        Me.TxtOsNm.OpenHelpUp = False
        Me.TxtOsNm.PinCode = False
        Me.TxtOsNm.ReadOnly = True
        Me.TxtOsNm.Size = New System.Drawing.Size(263, 14)
        Me.TxtOsNm.TabIndex = 26
        Me.TxtOsNm.TableName = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(73, 75)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(109, 14)
        Me.Label9.TabIndex = 26
        Me.Label9.Text = "OPERATING SYSTEM"
        '
        'TxtIpAdd
        '
        Me.TxtIpAdd.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtIpAdd.ActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtIpAdd.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtIpAdd.AllowHelp = False
        Me.TxtIpAdd.AllowsNegative = False
        Me.TxtIpAdd.AllowsSpaces = True
        Me.TxtIpAdd.AllowType = False
        Me.TxtIpAdd.BackColor = System.Drawing.Color.White
        Me.TxtIpAdd.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtIpAdd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtIpAdd.CharCase = False
        Me.TxtIpAdd.conStr = Nothing
        Me.TxtIpAdd.DecimalsPlaces = CType(0, Short)
        Me.TxtIpAdd.EnableHelpButton = False
        Me.TxtIpAdd.ForeColor = System.Drawing.Color.Black
        Me.TxtIpAdd.HasParentCntrl = True
        Me.TxtIpAdd.HelpFieldName = ""
        Me.TxtIpAdd.HelpImage = Nothing
        Me.TxtIpAdd.HelpKeyField = ""
        Me.TxtIpAdd.InActiveBackColor = System.Drawing.Color.White
        Me.TxtIpAdd.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtIpAdd.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtIpAdd.Location = New System.Drawing.Point(217, 113)
        Me.TxtIpAdd.MaxValue = 999999999999999.0R
        Me.TxtIpAdd.MinValue = 0.0R
        Me.TxtIpAdd.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.[Default]
        Me.TxtIpAdd.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Phone
        Me.TxtIpAdd.Name = "TxtIpAdd"
        Me.TxtIpAdd.OpenHelpUp = False
        Me.TxtIpAdd.PinCode = False
        Me.TxtIpAdd.ReadOnly = True
        Me.TxtIpAdd.Size = New System.Drawing.Size(263, 14)
        Me.TxtIpAdd.TabIndex = 25
        Me.TxtIpAdd.TableName = ""
        Me.TxtIpAdd.Visible = False
        '
        'TxtUsrNm
        '
        Me.TxtUsrNm.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtUsrNm.ActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtUsrNm.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtUsrNm.AllowHelp = False
        Me.TxtUsrNm.AllowsNegative = False
        Me.TxtUsrNm.AllowsSpaces = True
        Me.TxtUsrNm.AllowType = False
        Me.TxtUsrNm.BackColor = System.Drawing.Color.White
        Me.TxtUsrNm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtUsrNm.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtUsrNm.CharCase = False
        Me.TxtUsrNm.conStr = Nothing
        Me.TxtUsrNm.DecimalsPlaces = CType(0, Short)
        Me.TxtUsrNm.EnableHelpButton = False
        Me.TxtUsrNm.ForeColor = System.Drawing.Color.Black
        Me.TxtUsrNm.HasParentCntrl = True
        Me.TxtUsrNm.HelpFieldName = ""
        Me.TxtUsrNm.HelpImage = Nothing
        Me.TxtUsrNm.HelpKeyField = ""
        Me.TxtUsrNm.InActiveBackColor = System.Drawing.Color.White
        Me.TxtUsrNm.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtUsrNm.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtUsrNm.Location = New System.Drawing.Point(217, 55)
        Me.TxtUsrNm.MaxValue = 999999999999999.0R
        Me.TxtUsrNm.MinValue = 0.0R
        Me.TxtUsrNm.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.[Default]
        Me.TxtUsrNm.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Phone
        Me.TxtUsrNm.Name = "TxtUsrNm"
        Me.TxtUsrNm.OpenHelpUp = False
        Me.TxtUsrNm.PinCode = False
        Me.TxtUsrNm.ReadOnly = True
        Me.TxtUsrNm.Size = New System.Drawing.Size(263, 14)
        Me.TxtUsrNm.TabIndex = 24
        Me.TxtUsrNm.TableName = ""
        '
        'TxtCompNm
        '
        Me.TxtCompNm.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtCompNm.ActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtCompNm.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtCompNm.AllowHelp = False
        Me.TxtCompNm.AllowsNegative = False
        Me.TxtCompNm.AllowsSpaces = True
        Me.TxtCompNm.AllowType = False
        Me.TxtCompNm.BackColor = System.Drawing.Color.White
        Me.TxtCompNm.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtCompNm.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtCompNm.CharCase = False
        Me.TxtCompNm.conStr = Nothing
        Me.TxtCompNm.DecimalsPlaces = CType(0, Short)
        Me.TxtCompNm.EnableHelpButton = False
        Me.TxtCompNm.ForeColor = System.Drawing.Color.Black
        Me.TxtCompNm.HasParentCntrl = True
        Me.TxtCompNm.HelpFieldName = ""
        Me.TxtCompNm.HelpImage = Nothing
        Me.TxtCompNm.HelpKeyField = ""
        Me.TxtCompNm.InActiveBackColor = System.Drawing.Color.White
        Me.TxtCompNm.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtCompNm.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtCompNm.Location = New System.Drawing.Point(217, 35)
        Me.TxtCompNm.MaxValue = 999999999999999.0R
        Me.TxtCompNm.MinValue = 0.0R
        Me.TxtCompNm.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.[Default]
        Me.TxtCompNm.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Phone
        Me.TxtCompNm.Name = "TxtCompNm"
        Me.TxtCompNm.OpenHelpUp = False
        Me.TxtCompNm.PinCode = False
        Me.TxtCompNm.ReadOnly = True
        Me.TxtCompNm.Size = New System.Drawing.Size(263, 14)
        Me.TxtCompNm.TabIndex = 23
        Me.TxtCompNm.TableName = ""
        '
        'TxtSoftPath
        '
        Me.TxtSoftPath.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtSoftPath.ActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtSoftPath.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtSoftPath.AllowHelp = False
        Me.TxtSoftPath.AllowsNegative = False
        Me.TxtSoftPath.AllowsSpaces = True
        Me.TxtSoftPath.AllowType = False
        Me.TxtSoftPath.BackColor = System.Drawing.Color.White
        Me.TxtSoftPath.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TxtSoftPath.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtSoftPath.CharCase = False
        Me.TxtSoftPath.conStr = Nothing
        Me.TxtSoftPath.DecimalsPlaces = CType(0, Short)
        Me.TxtSoftPath.EnableHelpButton = False
        Me.TxtSoftPath.ForeColor = System.Drawing.Color.Black
        Me.TxtSoftPath.HasParentCntrl = True
        Me.TxtSoftPath.HelpFieldName = ""
        Me.TxtSoftPath.HelpImage = Nothing
        Me.TxtSoftPath.HelpKeyField = ""
        Me.TxtSoftPath.InActiveBackColor = System.Drawing.Color.White
        Me.TxtSoftPath.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtSoftPath.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtSoftPath.Location = New System.Drawing.Point(217, 15)
        Me.TxtSoftPath.MaxValue = 999999999999999.0R
        Me.TxtSoftPath.MinValue = 0.0R
        Me.TxtSoftPath.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.[Default]
        Me.TxtSoftPath.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Phone
        Me.TxtSoftPath.Name = "TxtSoftPath"
        Me.TxtSoftPath.OpenHelpUp = False
        Me.TxtSoftPath.PinCode = False
        Me.TxtSoftPath.ReadOnly = True
        Me.TxtSoftPath.Size = New System.Drawing.Size(378, 14)
        Me.TxtSoftPath.TabIndex = 22
        Me.TxtSoftPath.TableName = ""
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.Location = New System.Drawing.Point(73, 55)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(66, 14)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "USER NAME"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(73, 113)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(66, 14)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "IP ADDRESS"
        Me.Label7.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(73, 35)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 14)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "COMPUTER NAME"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(73, 15)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 14)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "SOFTWARE PATH"
        '
        'BtnClose
        '
        Me.BtnClose.BackColor = System.Drawing.Color.Red
        Me.BtnClose.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.ForeColor = System.Drawing.Color.White
        Me.BtnClose.Location = New System.Drawing.Point(630, 12)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(25, 26)
        Me.BtnClose.TabIndex = 9
        Me.BtnClose.Text = "X"
        Me.BtnClose.UseVisualStyleBackColor = False
        '
        'lblLanFilePath
        '
        Me.lblLanFilePath.Location = New System.Drawing.Point(76, 432)
        Me.lblLanFilePath.Name = "lblLanFilePath"
        Me.lblLanFilePath.Size = New System.Drawing.Size(515, 25)
        Me.lblLanFilePath.TabIndex = 32
        Me.lblLanFilePath.Text = "Label12"
        Me.lblLanFilePath.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlProgBar
        '
        Me.pnlProgBar.Controls.Add(Me.PrgBar)
        Me.pnlProgBar.Controls.Add(Me.LblWait)
        Me.pnlProgBar.Controls.Add(Me.Label4)
        Me.pnlProgBar.Location = New System.Drawing.Point(3, 277)
        Me.pnlProgBar.Name = "pnlProgBar"
        Me.pnlProgBar.Size = New System.Drawing.Size(659, 139)
        Me.pnlProgBar.TabIndex = 33
        Me.pnlProgBar.Visible = False
        '
        'pnlContact
        '
        Me.pnlContact.BackColor = System.Drawing.Color.MistyRose
        Me.pnlContact.Controls.Add(Me.Label45)
        Me.pnlContact.Controls.Add(Me.Label46)
        Me.pnlContact.Controls.Add(Me.btnContactBack)
        Me.pnlContact.Controls.Add(Me.Label44)
        Me.pnlContact.Location = New System.Drawing.Point(4, 276)
        Me.pnlContact.Name = "pnlContact"
        Me.pnlContact.Size = New System.Drawing.Size(659, 189)
        Me.pnlContact.TabIndex = 255
        Me.pnlContact.Visible = False
        '
        'Label45
        '
        Me.Label45.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.Color.DarkMagenta
        Me.Label45.Location = New System.Drawing.Point(313, 112)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(329, 61)
        Me.Label45.TabIndex = 254
        Me.Label45.Text = "100, SAMPLE BUSINESS CENTRE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "NEAR CITY SQUARE," & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MAIN ROAD, SAMPLE CITY"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.Label45.Visible = False
        '
        'Label46
        '
        Me.Label46.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.Location = New System.Drawing.Point(27, 61)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(471, 68)
        Me.Label46.TabIndex = 256
        Me.Label46.Text = "Phone     : (000) 00000000, 00000000, 00000000" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E-Mail      : inf" & _
    "o@mellavel.example" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Website  : www.mellavel.example"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'btnContactBack
        '
        Me.btnContactBack.BackColor = System.Drawing.Color.Linen
        Me.btnContactBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btnContactBack.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.btnContactBack.FlatAppearance.BorderSize = 2
        Me.btnContactBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnContactBack.ForeColor = System.Drawing.Color.Firebrick
        Me.btnContactBack.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btnContactBack.ImageKey = "(none)"
        Me.btnContactBack.Location = New System.Drawing.Point(588, 16)
        Me.btnContactBack.Margin = New System.Windows.Forms.Padding(0)
        Me.btnContactBack.Name = "btnContactBack"
        Me.btnContactBack.Size = New System.Drawing.Size(63, 25)
        Me.btnContactBack.Style = myTOOL.melraRel.MyButton.StylishButton.myStyle.Amazon
        Me.btnContactBack.TabIndex = 255
        Me.btnContactBack.TabStop = False
        Me.btnContactBack.Text = "Back"
        Me.btnContactBack.TextImageRelation = System.Windows.Forms.TextImageRelation.ImageAboveText
        Me.btnContactBack.UseVisualStyleBackColor = False
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Microsoft Sans Serif", 15.75!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.Location = New System.Drawing.Point(26, 24)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(461, 25)
        Me.Label44.TabIndex = 0
        Me.Label44.Text = "MELLAVEL TECHNOLOGY INDIA LIMITED"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'pnlDefault
        '
        Me.pnlDefault.BackColor = System.Drawing.Color.GhostWhite
        Me.pnlDefault.Controls.Add(Me.Label13)
        Me.pnlDefault.Location = New System.Drawing.Point(4, 276)
        Me.pnlDefault.Name = "pnlDefault"
        Me.pnlDefault.Size = New System.Drawing.Size(659, 189)
        Me.pnlDefault.TabIndex = 257
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.GhostWhite
        Me.Label13.Font = New System.Drawing.Font("Times New Roman", 36.0!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(92, 36)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(488, 110)
        Me.Label13.TabIndex = 0
        Me.Label13.Text = "MELVIZA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SOFTWARE  UTILITY"
        Me.Label13.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnDwnldZip
        '
        Me.btnDwnldZip.BackColor = System.Drawing.Color.White
        Me.btnDwnldZip.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDwnldZip.FlatAppearance.BorderSize = 3
        Me.btnDwnldZip.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDwnldZip.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDwnldZip.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDwnldZip.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDwnldZip.ForeColor = System.Drawing.Color.Brown
        Me.btnDwnldZip.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDwnldZip.Location = New System.Drawing.Point(555, 57)
        Me.btnDwnldZip.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDwnldZip.Name = "btnDwnldZip"
        Me.btnDwnldZip.Size = New System.Drawing.Size(97, 58)
        Me.btnDwnldZip.Style = myTOOL.melraRel.MyButton.StylishButton.myStyle.Amazon
        Me.btnDwnldZip.TabIndex = 251
        Me.btnDwnldZip.Text = "Download for" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "SERVER"
        Me.btnDwnldZip.UseVisualStyleBackColor = False
        '
        'btnDnwlldLan
        '
        Me.btnDnwlldLan.BackColor = System.Drawing.Color.White
        Me.btnDnwlldLan.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.btnDnwlldLan.FlatAppearance.BorderSize = 3
        Me.btnDnwlldLan.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDnwlldLan.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnDnwlldLan.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.btnDnwlldLan.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnDnwlldLan.ForeColor = System.Drawing.Color.Brown
        Me.btnDnwlldLan.ImageAlign = System.Drawing.ContentAlignment.TopCenter
        Me.btnDnwlldLan.Location = New System.Drawing.Point(555, 125)
        Me.btnDnwlldLan.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDnwlldLan.Name = "btnDnwlldLan"
        Me.btnDnwlldLan.Size = New System.Drawing.Size(97, 53)
        Me.btnDnwlldLan.Style = myTOOL.melraRel.MyButton.StylishButton.myStyle.Amazon
        Me.btnDnwlldLan.TabIndex = 252
        Me.btnDnwlldLan.Text = "Download for LAN PC"
        Me.btnDnwlldLan.UseVisualStyleBackColor = False
        Me.btnDnwlldLan.Visible = False
        '
        'btndwnldBack
        '
        Me.btndwnldBack.BackColor = System.Drawing.Color.Linen
        Me.btndwnldBack.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btndwnldBack.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.btndwnldBack.FlatAppearance.BorderSize = 2
        Me.btndwnldBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btndwnldBack.ForeColor = System.Drawing.Color.Firebrick
        Me.btndwnldBack.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.btndwnldBack.ImageKey = "(none)"
        Me.btndwnldBack.Location = New System.Drawing.Point(595, 20)
        Me.btndwnldBack.Margin = New System.Windows.Forms.Padding(0)
        Me.btndwnldBack.Name = "btndwnldBack"
        Me.btndwnldBack.Size = New System.Drawing.Size(57, 25)
        Me.btndwnldBack.Style = myTOOL.melraRel.MyButton.StylishButton.myStyle.Amazon
        Me.btndwnldBack.TabIndex = 253
        Me.btndwnldBack.TabStop = False
        Me.btndwnldBack.Text = "Back"
        Me.btndwnldBack.TextImageRelation = System.Windows.Forms.TextImageRelation.TextBeforeImage
        Me.btndwnldBack.UseVisualStyleBackColor = False
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.BackColor = System.Drawing.Color.PapayaWhip
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label47.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label47.Location = New System.Drawing.Point(20, 159)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(172, 17)
        Me.Label47.TabIndex = 254
        Me.Label47.Text = "Welcome to Download Option"
        Me.Label47.Visible = False
        '
        'Label11
        '
        Me.Label11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label11.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label11.Location = New System.Drawing.Point(19, 19)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(526, 119)
        Me.Label11.TabIndex = 258
        Me.Label11.Text = resources.GetString("Label11.Text")
        Me.Label11.UseCompatibleTextRendering = True
        Me.Label11.Visible = False
        '
        'pnlDwnld
        '
        Me.pnlDwnld.BackColor = System.Drawing.Color.FloralWhite
        Me.pnlDwnld.Controls.Add(Me.btnDwnldZip)
        Me.pnlDwnld.Controls.Add(Me.Label47)
        Me.pnlDwnld.Controls.Add(Me.btndwnldBack)
        Me.pnlDwnld.Controls.Add(Me.btnDnwlldLan)
        Me.pnlDwnld.Controls.Add(Me.Label16)
        Me.pnlDwnld.Controls.Add(Me.Label11)
        Me.pnlDwnld.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pnlDwnld.ForeColor = System.Drawing.Color.Black
        Me.pnlDwnld.Location = New System.Drawing.Point(3, 273)
        Me.pnlDwnld.Name = "pnlDwnld"
        Me.pnlDwnld.Size = New System.Drawing.Size(660, 192)
        Me.pnlDwnld.TabIndex = 256
        Me.pnlDwnld.Visible = False
        '
        'Label16
        '
        Me.Label16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Label16.ImageAlign = System.Drawing.ContentAlignment.TopRight
        Me.Label16.Location = New System.Drawing.Point(19, 19)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(526, 119)
        Me.Label16.TabIndex = 259
        Me.Label16.Text = resources.GetString("Label16.Text")
        Me.Label16.UseCompatibleTextRendering = True
        '
        'PnlSpcPrnt
        '
        Me.PnlSpcPrnt.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.PnlSpcPrnt.Controls.Add(Me.btnPrintPrev)
        Me.PnlSpcPrnt.Controls.Add(Me.Label25)
        Me.PnlSpcPrnt.Controls.Add(Me.BtnViewBack)
        Me.PnlSpcPrnt.Controls.Add(Me.WebBrowser1)
        Me.PnlSpcPrnt.Location = New System.Drawing.Point(4, 51)
        Me.PnlSpcPrnt.Name = "PnlSpcPrnt"
        Me.PnlSpcPrnt.Size = New System.Drawing.Size(660, 414)
        Me.PnlSpcPrnt.TabIndex = 258
        Me.PnlSpcPrnt.Visible = False
        '
        'btnPrintPrev
        '
        Me.btnPrintPrev.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnPrintPrev.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnPrintPrev.ForeColor = System.Drawing.Color.Black
        Me.btnPrintPrev.Location = New System.Drawing.Point(564, 369)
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
        Me.Label25.Location = New System.Drawing.Point(172, 2)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(346, 21)
        Me.Label25.TabIndex = 39
        Me.Label25.Text = "MELVIZA - REGISTRATION FORM"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.Label25.UseMnemonic = False
        '
        'BtnViewBack
        '
        Me.BtnViewBack.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnViewBack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnViewBack.ForeColor = System.Drawing.Color.Black
        Me.BtnViewBack.Location = New System.Drawing.Point(4, 371)
        Me.BtnViewBack.Name = "BtnViewBack"
        Me.BtnViewBack.Size = New System.Drawing.Size(60, 40)
        Me.BtnViewBack.TabIndex = 38
        Me.BtnViewBack.Text = "Esc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnViewBack.UseVisualStyleBackColor = False
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(5, 25)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(650, 338)
        Me.WebBrowser1.TabIndex = 36
        '
        'BtnMin
        '
        Me.BtnMin.BackColor = System.Drawing.Color.Red
        Me.BtnMin.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMin.ForeColor = System.Drawing.Color.White
        Me.BtnMin.Location = New System.Drawing.Point(9, 12)
        Me.BtnMin.Name = "BtnMin"
        Me.BtnMin.Size = New System.Drawing.Size(25, 26)
        Me.BtnMin.TabIndex = 10
        Me.BtnMin.Text = "--"
        Me.BtnMin.UseCompatibleTextRendering = True
        Me.BtnMin.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(54, 15)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(49, 19)
        Me.Label12.TabIndex = 260
        Me.Label12.Text = "MAIN"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlBackup
        '
        Me.PnlBackup.Controls.Add(Me.TxtRestoreLoc)
        Me.PnlBackup.Controls.Add(Me.BtnRestoreLoc)
        Me.PnlBackup.Controls.Add(Me.Label15)
        Me.PnlBackup.Controls.Add(Me.BtnCloseBackup)
        Me.PnlBackup.Controls.Add(Me.BtnTakeBackup)
        Me.PnlBackup.Controls.Add(Me.txtBackPath)
        Me.PnlBackup.Controls.Add(Me.btnSelPath)
        Me.PnlBackup.Controls.Add(Me.Label14)
        Me.PnlBackup.Location = New System.Drawing.Point(5, 272)
        Me.PnlBackup.Name = "PnlBackup"
        Me.PnlBackup.Size = New System.Drawing.Size(657, 193)
        Me.PnlBackup.TabIndex = 261
        Me.PnlBackup.Visible = False
        '
        'TxtRestoreLoc
        '
        Me.TxtRestoreLoc.ActiveBackColor = System.Drawing.Color.Yellow
        Me.TxtRestoreLoc.ActiveFont = New System.Drawing.Font("Verdana", 9.0!)
        Me.TxtRestoreLoc.ActiveForeColor = System.Drawing.Color.Red
        Me.TxtRestoreLoc.AllowHelp = False
        Me.TxtRestoreLoc.AllowsNegative = False
        Me.TxtRestoreLoc.AllowsSpaces = True
        Me.TxtRestoreLoc.AllowType = False
        Me.TxtRestoreLoc.BackColor = System.Drawing.Color.White
        Me.TxtRestoreLoc.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtRestoreLoc.CharCase = False
        Me.TxtRestoreLoc.conStr = Nothing
        Me.TxtRestoreLoc.DecimalsPlaces = CType(0, Short)
        Me.TxtRestoreLoc.EnableHelpButton = False
        Me.TxtRestoreLoc.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRestoreLoc.ForeColor = System.Drawing.Color.Black
        Me.TxtRestoreLoc.HasParentCntrl = True
        Me.TxtRestoreLoc.HelpFieldName = ""
        Me.TxtRestoreLoc.HelpImage = Nothing
        Me.TxtRestoreLoc.HelpKeyField = ""
        Me.TxtRestoreLoc.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRestoreLoc.InActiveFont = New System.Drawing.Font("Verdana", 9.0!)
        Me.TxtRestoreLoc.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRestoreLoc.Location = New System.Drawing.Point(73, 90)
        Me.TxtRestoreLoc.MaxValue = 999999999999999.0R
        Me.TxtRestoreLoc.MinValue = 0.0R
        Me.TxtRestoreLoc.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.[Default]
        Me.TxtRestoreLoc.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Phone
        Me.TxtRestoreLoc.Name = "TxtRestoreLoc"
        Me.TxtRestoreLoc.OpenHelpUp = False
        Me.TxtRestoreLoc.PinCode = False
        Me.TxtRestoreLoc.Size = New System.Drawing.Size(450, 21)
        Me.TxtRestoreLoc.TabIndex = 2
        Me.TxtRestoreLoc.TableName = ""
        Me.TxtRestoreLoc.Visible = False
        '
        'BtnRestoreLoc
        '
        Me.BtnRestoreLoc.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRestoreLoc.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnRestoreLoc.Location = New System.Drawing.Point(529, 89)
        Me.BtnRestoreLoc.Name = "BtnRestoreLoc"
        Me.BtnRestoreLoc.Size = New System.Drawing.Size(61, 22)
        Me.BtnRestoreLoc.TabIndex = 3
        Me.BtnRestoreLoc.Text = "Browse"
        Me.BtnRestoreLoc.UseVisualStyleBackColor = True
        Me.BtnRestoreLoc.Visible = False
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.Location = New System.Drawing.Point(71, 72)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(127, 15)
        Me.Label15.TabIndex = 20
        Me.Label15.Text = "RESTORE LOCATION"
        Me.Label15.Visible = False
        '
        'BtnCloseBackup
        '
        Me.BtnCloseBackup.Location = New System.Drawing.Point(17, 139)
        Me.BtnCloseBackup.Name = "BtnCloseBackup"
        Me.BtnCloseBackup.Size = New System.Drawing.Size(58, 38)
        Me.BtnCloseBackup.TabIndex = 5
        Me.BtnCloseBackup.Text = "Esc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Back"
        Me.BtnCloseBackup.UseVisualStyleBackColor = True
        '
        'BtnTakeBackup
        '
        Me.BtnTakeBackup.Location = New System.Drawing.Point(583, 139)
        Me.BtnTakeBackup.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnTakeBackup.Name = "BtnTakeBackup"
        Me.BtnTakeBackup.Size = New System.Drawing.Size(58, 38)
        Me.BtnTakeBackup.TabIndex = 4
        Me.BtnTakeBackup.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Backup"
        Me.BtnTakeBackup.UseVisualStyleBackColor = True
        '
        'txtBackPath
        '
        Me.txtBackPath.ActiveBackColor = System.Drawing.Color.Yellow
        Me.txtBackPath.ActiveFont = New System.Drawing.Font("Verdana", 9.0!)
        Me.txtBackPath.ActiveForeColor = System.Drawing.Color.Red
        Me.txtBackPath.AllowHelp = False
        Me.txtBackPath.AllowsNegative = False
        Me.txtBackPath.AllowsSpaces = True
        Me.txtBackPath.AllowType = False
        Me.txtBackPath.BackColor = System.Drawing.Color.White
        Me.txtBackPath.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtBackPath.CharCase = False
        Me.txtBackPath.conStr = Nothing
        Me.txtBackPath.DecimalsPlaces = CType(0, Short)
        Me.txtBackPath.EnableHelpButton = False
        Me.txtBackPath.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBackPath.ForeColor = System.Drawing.Color.Black
        Me.txtBackPath.HasParentCntrl = True
        Me.txtBackPath.HelpFieldName = ""
        Me.txtBackPath.HelpImage = Nothing
        Me.txtBackPath.HelpKeyField = ""
        Me.txtBackPath.InActiveBackColor = System.Drawing.Color.White
        Me.txtBackPath.InActiveFont = New System.Drawing.Font("Verdana", 9.0!)
        Me.txtBackPath.InActiveForeColor = System.Drawing.Color.Black
        Me.txtBackPath.Location = New System.Drawing.Point(74, 42)
        Me.txtBackPath.MaxValue = 999999999999999.0R
        Me.txtBackPath.MinValue = 0.0R
        Me.txtBackPath.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.[Default]
        Me.txtBackPath.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Phone
        Me.txtBackPath.Name = "txtBackPath"
        Me.txtBackPath.OpenHelpUp = False
        Me.txtBackPath.PinCode = False
        Me.txtBackPath.Size = New System.Drawing.Size(450, 21)
        Me.txtBackPath.TabIndex = 0
        Me.txtBackPath.TableName = ""
        '
        'btnSelPath
        '
        Me.btnSelPath.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSelPath.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSelPath.Location = New System.Drawing.Point(530, 41)
        Me.btnSelPath.Name = "btnSelPath"
        Me.btnSelPath.Size = New System.Drawing.Size(61, 22)
        Me.btnSelPath.TabIndex = 1
        Me.btnSelPath.Text = "Browse"
        Me.btnSelPath.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(72, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(118, 15)
        Me.Label14.TabIndex = 8
        Me.Label14.Text = "BACKUP LOCATION"
        '
        'BtnSetDate
        '
        Me.BtnSetDate.Location = New System.Drawing.Point(190, 84)
        Me.BtnSetDate.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnSetDate.Name = "BtnSetDate"
        Me.BtnSetDate.Size = New System.Drawing.Size(82, 60)
        Me.BtnSetDate.TabIndex = 10
        Me.BtnSetDate.Text = "Alt + F6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Set DATE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Format"
        Me.BtnSetDate.UseVisualStyleBackColor = True
        '
        'BtnRemRdOnly
        '
        Me.BtnRemRdOnly.Location = New System.Drawing.Point(101, 4)
        Me.BtnRemRdOnly.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnRemRdOnly.Name = "BtnRemRdOnly"
        Me.BtnRemRdOnly.Size = New System.Drawing.Size(80, 77)
        Me.BtnRemRdOnly.TabIndex = 2
        Me.BtnRemRdOnly.Text = "F5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remove READONLY Status"
        Me.BtnRemRdOnly.UseVisualStyleBackColor = True
        '
        'BtnCompcDB
        '
        Me.BtnCompcDB.Location = New System.Drawing.Point(190, 4)
        Me.BtnCompcDB.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCompcDB.Name = "BtnCompcDB"
        Me.BtnCompcDB.Size = New System.Drawing.Size(80, 77)
        Me.BtnCompcDB.TabIndex = 3
        Me.BtnCompcDB.Text = "F6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "COMPACT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MELVIZA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Database"
        Me.BtnCompcDB.UseVisualStyleBackColor = True
        '
        'BtnRem
        '
        Me.BtnRem.Location = New System.Drawing.Point(3, 4)
        Me.BtnRem.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnRem.Name = "BtnRem"
        Me.BtnRem.Size = New System.Drawing.Size(90, 77)
        Me.BtnRem.TabIndex = 1
        Me.BtnRem.Text = "F4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Remove " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Update" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "TEXT FILES"
        Me.BtnRem.UseVisualStyleBackColor = True
        '
        'BtnCompDet
        '
        Me.BtnCompDet.Location = New System.Drawing.Point(569, 84)
        Me.BtnCompDet.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCompDet.Name = "BtnCompDet"
        Me.BtnCompDet.Size = New System.Drawing.Size(81, 60)
        Me.BtnCompDet.TabIndex = 14
        Me.BtnCompDet.Text = "Alt+F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Computer Information"
        Me.BtnCompDet.UseVisualStyleBackColor = True
        '
        'BtnRectify
        '
        Me.BtnRectify.Location = New System.Drawing.Point(466, 4)
        Me.BtnRectify.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnRectify.Name = "BtnRectify"
        Me.BtnRectify.Size = New System.Drawing.Size(94, 77)
        Me.BtnRectify.TabIndex = 6
        Me.BtnRectify.Text = "F9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RECTIFY MELVIZA Database"
        Me.BtnRectify.UseVisualStyleBackColor = True
        '
        'BtnNetFram
        '
        Me.BtnNetFram.Location = New System.Drawing.Point(569, 4)
        Me.BtnNetFram.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnNetFram.Name = "BtnNetFram"
        Me.BtnNetFram.Size = New System.Drawing.Size(82, 77)
        Me.BtnNetFram.TabIndex = 7
        Me.BtnNetFram.Text = "F11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "INSTALL .NET Framework"
        Me.BtnNetFram.UseVisualStyleBackColor = True
        '
        'btnDownload
        '
        Me.btnDownload.Location = New System.Drawing.Point(374, 4)
        Me.btnDownload.Margin = New System.Windows.Forms.Padding(0)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(84, 77)
        Me.btnDownload.TabIndex = 5
        Me.btnDownload.Text = "F8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Download" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MELVIZA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UPDATE"
        Me.btnDownload.UseVisualStyleBackColor = True
        '
        'btnContact
        '
        Me.btnContact.Location = New System.Drawing.Point(466, 148)
        Me.btnContact.Margin = New System.Windows.Forms.Padding(0)
        Me.btnContact.Name = "btnContact"
        Me.btnContact.Size = New System.Drawing.Size(94, 69)
        Me.btnContact.TabIndex = 16
        Me.btnContact.Text = "F2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CONTACT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Mellavel"
        Me.btnContact.UseVisualStyleBackColor = True
        '
        'btnHelp
        '
        Me.btnHelp.Enabled = False
        Me.btnHelp.Location = New System.Drawing.Point(466, 84)
        Me.btnHelp.Margin = New System.Windows.Forms.Padding(0)
        Me.btnHelp.Name = "btnHelp"
        Me.btnHelp.Size = New System.Drawing.Size(94, 60)
        Me.btnHelp.TabIndex = 13
        Me.btnHelp.Text = "Alt+F9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "HELP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MELVIZA"
        Me.btnHelp.UseVisualStyleBackColor = True
        '
        'BtnShowReg
        '
        Me.BtnShowReg.Location = New System.Drawing.Point(374, 84)
        Me.BtnShowReg.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnShowReg.Name = "BtnShowReg"
        Me.BtnShowReg.Size = New System.Drawing.Size(84, 60)
        Me.BtnShowReg.TabIndex = 12
        Me.BtnShowReg.Text = "Alt+F8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Show" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Reg.Form" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BtnShowReg.UseVisualStyleBackColor = True
        '
        'BtnOffCampact
        '
        Me.BtnOffCampact.Location = New System.Drawing.Point(4, 84)
        Me.BtnOffCampact.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnOffCampact.Name = "BtnOffCampact"
        Me.BtnOffCampact.Size = New System.Drawing.Size(89, 60)
        Me.BtnOffCampact.TabIndex = 8
        Me.BtnOffCampact.Text = "Alt+F3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Off Compact" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Feature"
        Me.BtnOffCampact.UseVisualStyleBackColor = True
        '
        'BtnRefExe
        '
        Me.BtnRefExe.Location = New System.Drawing.Point(101, 84)
        Me.BtnRefExe.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnRefExe.Name = "BtnRefExe"
        Me.BtnRefExe.Size = New System.Drawing.Size(82, 60)
        Me.BtnRefExe.TabIndex = 9
        Me.BtnRefExe.Text = "Alt+F5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Refresh" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "EXE Files"
        Me.BtnRefExe.UseVisualStyleBackColor = True
        '
        'BtnUnRegSw
        '
        Me.BtnUnRegSw.Location = New System.Drawing.Point(279, 4)
        Me.BtnUnRegSw.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnUnRegSw.Name = "BtnUnRegSw"
        Me.BtnUnRegSw.Size = New System.Drawing.Size(84, 77)
        Me.BtnUnRegSw.TabIndex = 4
        Me.BtnUnRegSw.Text = "F7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UnRegister" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MELVIZA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Software"
        Me.BtnUnRegSw.UseVisualStyleBackColor = True
        '
        'BtnBackup
        '
        Me.BtnBackup.Location = New System.Drawing.Point(4, 148)
        Me.BtnBackup.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnBackup.Name = "BtnBackup"
        Me.BtnBackup.Size = New System.Drawing.Size(89, 69)
        Me.BtnBackup.TabIndex = 15
        Me.BtnBackup.Text = "Alt+F1" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "BACKUP" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MELVIZA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data"
        Me.BtnBackup.UseVisualStyleBackColor = True
        '
        'BtnRestore
        '
        Me.BtnRestore.Location = New System.Drawing.Point(570, 148)
        Me.BtnRestore.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnRestore.Name = "BtnRestore"
        Me.BtnRestore.Size = New System.Drawing.Size(80, 69)
        Me.BtnRestore.TabIndex = 17
        Me.BtnRestore.Text = "Alt+F11" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "RESTORE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "MELVIZA" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Data"
        Me.BtnRestore.UseVisualStyleBackColor = True
        '
        'BtnShowUnReg
        '
        Me.BtnShowUnReg.Location = New System.Drawing.Point(279, 84)
        Me.BtnShowUnReg.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnShowUnReg.Name = "BtnShowUnReg"
        Me.BtnShowUnReg.Size = New System.Drawing.Size(84, 60)
        Me.BtnShowUnReg.TabIndex = 11
        Me.BtnShowUnReg.Text = "Alt+F7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Show" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "UnRegForm" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.BtnShowUnReg.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.Controls.Add(Me.btnLiveCare)
        Me.Panel1.Controls.Add(Me.BtnShowUnReg)
        Me.Panel1.Controls.Add(Me.BtnRestore)
        Me.Panel1.Controls.Add(Me.BtnBackup)
        Me.Panel1.Controls.Add(Me.BtnUnRegSw)
        Me.Panel1.Controls.Add(Me.BtnRefExe)
        Me.Panel1.Controls.Add(Me.BtnOffCampact)
        Me.Panel1.Controls.Add(Me.BtnShowReg)
        Me.Panel1.Controls.Add(Me.btnHelp)
        Me.Panel1.Controls.Add(Me.btnContact)
        Me.Panel1.Controls.Add(Me.btnDownload)
        Me.Panel1.Controls.Add(Me.BtnNetFram)
        Me.Panel1.Controls.Add(Me.BtnRectify)
        Me.Panel1.Controls.Add(Me.BtnCompDet)
        Me.Panel1.Controls.Add(Me.BtnRem)
        Me.Panel1.Controls.Add(Me.BtnCompcDB)
        Me.Panel1.Controls.Add(Me.BtnRemRdOnly)
        Me.Panel1.Controls.Add(Me.BtnSetDate)
        Me.Panel1.Location = New System.Drawing.Point(5, 51)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(657, 219)
        Me.Panel1.TabIndex = 0
        '
        'btnLiveCare
        '
        Me.btnLiveCare.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.btnLiveCare.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnLiveCare.ForeColor = System.Drawing.Color.Yellow
        Me.btnLiveCare.Location = New System.Drawing.Point(279, 148)
        Me.btnLiveCare.Margin = New System.Windows.Forms.Padding(0)
        Me.btnLiveCare.Name = "btnLiveCare"
        Me.btnLiveCare.Size = New System.Drawing.Size(84, 69)
        Me.btnLiveCare.TabIndex = 19
        Me.btnLiveCare.Text = "Alt+L" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "LIVE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "CARE"
        Me.btnLiveCare.UseVisualStyleBackColor = False
        '
        'Utility
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoSize = True
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(667, 468)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.BtnMin)
        Me.Controls.Add(Me.lblLanFilePath)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.BtnOk)
        Me.Controls.Add(Me.BtnBack)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.pnlDwnld)
        Me.Controls.Add(Me.pnlDefault)
        Me.Controls.Add(Me.PnlBackup)
        Me.Controls.Add(Me.pnlContact)
        Me.Controls.Add(Me.PnlPath)
        Me.Controls.Add(Me.pnlProgBar)
        Me.Controls.Add(Me.PnlCompInfo)
        Me.Controls.Add(Me.PnlDateFrmt)
        Me.Controls.Add(Me.PnlSpcPrnt)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "Utility"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.PnlPath.ResumeLayout(False)
        Me.PnlPath.PerformLayout()
        Me.PnlDateFrmt.ResumeLayout(False)
        Me.PnlDateFrmt.PerformLayout()
        Me.PnlCompInfo.ResumeLayout(False)
        Me.PnlCompInfo.PerformLayout()
        Me.pnlProgBar.ResumeLayout(False)
        Me.pnlProgBar.PerformLayout()
        Me.pnlContact.ResumeLayout(False)
        Me.pnlContact.PerformLayout()
        Me.pnlDefault.ResumeLayout(False)
        Me.pnlDefault.PerformLayout()
        Me.pnlDwnld.ResumeLayout(False)
        Me.pnlDwnld.PerformLayout()
        Me.PnlSpcPrnt.ResumeLayout(False)
        Me.PnlBackup.ResumeLayout(False)
        Me.PnlBackup.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
