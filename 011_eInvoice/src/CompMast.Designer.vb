Partial Class CompMast
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TxtSTax = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtServNo = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.TxtMobile = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.TxtFax = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.TxtRPh = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtAdtNm = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtStatus = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtOPh = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtArea = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtAdd2 = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtAdd1 = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.BtnBack = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.TxtPin = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.TxtTerm1 = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtTerm2 = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtTerm3 = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtTerm4 = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtTerm5 = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtPre = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.TxtPost = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtDig = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.TxtServAppl = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.TxtInvAutoFrmt = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.CmbCity = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.SignAuth = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.pnlEntr = New System.Windows.Forms.Panel()
        Me.txtGSTIN = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.CboState = New System.Windows.Forms.ComboBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.txtGSTRate = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.CMBLOGO = New System.Windows.Forms.ComboBox()
        Me.ChkBussNM = New System.Windows.Forms.CheckBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.PnlGrd = New System.Windows.Forms.Panel()
        Me.TxtSearch = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.BtnPrcd = New System.Windows.Forms.Button()
        Me.DGrdLst = New System.Windows.Forms.DataGridView()
        Me.PnlBtnLst = New System.Windows.Forms.Panel()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnRem = New System.Windows.Forms.Button()
        Me.BtnNew = New System.Windows.Forms.Button()
        Me.BtnMod = New System.Windows.Forms.Button()
        Me.BtnQry = New System.Windows.Forms.Button()
        Me.BtnExt = New System.Windows.Forms.Button()
        Me.lblInvTitle = New System.Windows.Forms.Label()
        Me.txtBTitle = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.pnlEntr.SuspendLayout()
        Me.PnlGrd.SuspendLayout()
        CType(Me.DGrdLst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlBtnLst.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.RosyBrown
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(793, 29)
        Me.Label1.TabIndex = 31
        Me.Label1.Text = "C O M P A N Y    M A S T E R"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(491, 267)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(139, 15)
        Me.Label11.TabIndex = 75
        Me.Label11.Text = "Default Service Tax Rate"
        '
        'TxtSTax
        '
        Me.TxtSTax.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtSTax.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtSTax.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtSTax.AllowHelp = False
        Me.TxtSTax.AllowsNegative = False
        Me.TxtSTax.AllowsSpaces = True
        Me.TxtSTax.AllowType = False
        Me.TxtSTax.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtSTax.CharCase = False
        Me.TxtSTax.conStr = Nothing
        Me.TxtSTax.DecimalsPlaces = CType(3, Short)
        Me.TxtSTax.EnableHelpButton = False
        Me.TxtSTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtSTax.ForeColor = System.Drawing.Color.Black
        Me.TxtSTax.HasParentCntrl = True
        Me.TxtSTax.HelpFieldName = ""
        Me.TxtSTax.HelpImage = Nothing
        Me.TxtSTax.HelpKeyField = ""
        Me.TxtSTax.InActiveBackColor = System.Drawing.Color.White
        Me.TxtSTax.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSTax.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtSTax.Location = New System.Drawing.Point(661, 264)
        Me.TxtSTax.MaxLength = 7
        Me.TxtSTax.MaxValue = 999999999999999.0R
        Me.TxtSTax.MinValue = 0.0R
        Me.TxtSTax.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.num
        Me.TxtSTax.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.dbl_pnt
        Me.TxtSTax.Name = "TxtSTax"
        Me.TxtSTax.OpenHelpUp = False
        Me.TxtSTax.PinCode = False
        Me.TxtSTax.Size = New System.Drawing.Size(47, 21)
        Me.TxtSTax.TabIndex = 21
        Me.TxtSTax.TableName = ""
        Me.TxtSTax.Text = "0"
        Me.TxtSTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtServNo
        '
        Me.TxtServNo.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtServNo.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtServNo.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtServNo.AllowHelp = False
        Me.TxtServNo.AllowsNegative = False
        Me.TxtServNo.AllowsSpaces = True
        Me.TxtServNo.AllowType = False
        Me.TxtServNo.CharCase = True
        Me.TxtServNo.conStr = Nothing
        Me.TxtServNo.DecimalsPlaces = CType(0, Short)
        Me.TxtServNo.EnableHelpButton = False
        Me.TxtServNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtServNo.ForeColor = System.Drawing.Color.Black
        Me.TxtServNo.HasParentCntrl = True
        Me.TxtServNo.HelpFieldName = ""
        Me.TxtServNo.HelpImage = Nothing
        Me.TxtServNo.HelpKeyField = ""
        Me.TxtServNo.InActiveBackColor = System.Drawing.Color.White
        Me.TxtServNo.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtServNo.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtServNo.Location = New System.Drawing.Point(158, 58)
        Me.TxtServNo.MaxLength = 15
        Me.TxtServNo.MaxValue = 999999999999999.0R
        Me.TxtServNo.MinValue = 0.0R
        Me.TxtServNo.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtServNo.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtServNo.Name = "TxtServNo"
        Me.TxtServNo.OpenHelpUp = False
        Me.TxtServNo.PinCode = False
        Me.TxtServNo.Size = New System.Drawing.Size(185, 21)
        Me.TxtServNo.TabIndex = 3
        Me.TxtServNo.TableName = ""
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(21, 37)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(85, 15)
        Me.Label14.TabIndex = 70
        Me.Label14.Text = "PROFESSION"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(93, 157)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 15)
        Me.Label12.TabIndex = 69
        Me.Label12.Text = "MOBILE"
        '
        'TxtMobile
        '
        Me.TxtMobile.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtMobile.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtMobile.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtMobile.AllowHelp = False
        Me.TxtMobile.AllowsNegative = False
        Me.TxtMobile.AllowsSpaces = True
        Me.TxtMobile.AllowType = False
        Me.TxtMobile.CharCase = True
        Me.TxtMobile.conStr = Nothing
        Me.TxtMobile.DecimalsPlaces = CType(0, Short)
        Me.TxtMobile.EnableHelpButton = False
        Me.TxtMobile.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtMobile.ForeColor = System.Drawing.Color.Black
        Me.TxtMobile.HasParentCntrl = True
        Me.TxtMobile.HelpFieldName = ""
        Me.TxtMobile.HelpImage = Nothing
        Me.TxtMobile.HelpKeyField = ""
        Me.TxtMobile.InActiveBackColor = System.Drawing.Color.White
        Me.TxtMobile.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMobile.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtMobile.Location = New System.Drawing.Point(158, 154)
        Me.TxtMobile.MaxLength = 25
        Me.TxtMobile.MaxValue = 999999999999999.0R
        Me.TxtMobile.MinValue = 0.0R
        Me.TxtMobile.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtMobile.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.dbl_pnt
        Me.TxtMobile.Name = "TxtMobile"
        Me.TxtMobile.OpenHelpUp = False
        Me.TxtMobile.PinCode = False
        Me.TxtMobile.Size = New System.Drawing.Size(185, 21)
        Me.TxtMobile.TabIndex = 11
        Me.TxtMobile.TableName = ""
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(361, 158)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(27, 15)
        Me.Label10.TabIndex = 67
        Me.Label10.Text = "FAX"
        '
        'TxtFax
        '
        Me.TxtFax.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtFax.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtFax.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtFax.AllowHelp = False
        Me.TxtFax.AllowsNegative = False
        Me.TxtFax.AllowsSpaces = True
        Me.TxtFax.AllowType = False
        Me.TxtFax.CharCase = True
        Me.TxtFax.conStr = Nothing
        Me.TxtFax.DecimalsPlaces = CType(0, Short)
        Me.TxtFax.EnableHelpButton = False
        Me.TxtFax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtFax.ForeColor = System.Drawing.Color.Black
        Me.TxtFax.HasParentCntrl = True
        Me.TxtFax.HelpFieldName = ""
        Me.TxtFax.HelpImage = Nothing
        Me.TxtFax.HelpKeyField = ""
        Me.TxtFax.InActiveBackColor = System.Drawing.Color.White
        Me.TxtFax.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtFax.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtFax.Location = New System.Drawing.Point(411, 155)
        Me.TxtFax.MaxLength = 15
        Me.TxtFax.MaxValue = 999999999999999.0R
        Me.TxtFax.MinValue = 0.0R
        Me.TxtFax.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtFax.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtFax.Name = "TxtFax"
        Me.TxtFax.OpenHelpUp = False
        Me.TxtFax.PinCode = False
        Me.TxtFax.Size = New System.Drawing.Size(185, 21)
        Me.TxtFax.TabIndex = 12
        Me.TxtFax.TableName = ""
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(361, 133)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(38, 15)
        Me.Label9.TabIndex = 65
        Me.Label9.Text = "RESI."
        '
        'TxtRPh
        '
        Me.TxtRPh.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRPh.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRPh.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRPh.AllowHelp = False
        Me.TxtRPh.AllowsNegative = False
        Me.TxtRPh.AllowsSpaces = True
        Me.TxtRPh.AllowType = False
        Me.TxtRPh.CharCase = True
        Me.TxtRPh.conStr = Nothing
        Me.TxtRPh.DecimalsPlaces = CType(0, Short)
        Me.TxtRPh.EnableHelpButton = False
        Me.TxtRPh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRPh.ForeColor = System.Drawing.Color.Black
        Me.TxtRPh.HasParentCntrl = True
        Me.TxtRPh.HelpFieldName = ""
        Me.TxtRPh.HelpImage = Nothing
        Me.TxtRPh.HelpKeyField = ""
        Me.TxtRPh.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRPh.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRPh.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRPh.Location = New System.Drawing.Point(411, 130)
        Me.TxtRPh.MaxLength = 15
        Me.TxtRPh.MaxValue = 999999999999999.0R
        Me.TxtRPh.MinValue = 0.0R
        Me.TxtRPh.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtRPh.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.ph_no
        Me.TxtRPh.Name = "TxtRPh"
        Me.TxtRPh.OpenHelpUp = False
        Me.TxtRPh.PinCode = False
        Me.TxtRPh.Size = New System.Drawing.Size(185, 21)
        Me.TxtRPh.TabIndex = 10
        Me.TxtRPh.TableName = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(93, 132)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(50, 15)
        Me.Label3.TabIndex = 63
        Me.Label3.Text = "OFFICE"
        '
        'TxtAdtNm
        '
        Me.TxtAdtNm.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtAdtNm.ActiveFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdtNm.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtAdtNm.AllowHelp = False
        Me.TxtAdtNm.AllowsNegative = False
        Me.TxtAdtNm.AllowsSpaces = True
        Me.TxtAdtNm.AllowType = False
        Me.TxtAdtNm.CharCase = True
        Me.TxtAdtNm.conStr = Nothing
        Me.TxtAdtNm.DecimalsPlaces = CType(0, Short)
        Me.TxtAdtNm.EnableHelpButton = False
        Me.TxtAdtNm.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdtNm.ForeColor = System.Drawing.Color.Black
        Me.TxtAdtNm.HasParentCntrl = True
        Me.TxtAdtNm.HelpFieldName = ""
        Me.TxtAdtNm.HelpImage = Nothing
        Me.TxtAdtNm.HelpKeyField = ""
        Me.TxtAdtNm.InActiveBackColor = System.Drawing.Color.White
        Me.TxtAdtNm.InActiveFont = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdtNm.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtAdtNm.Location = New System.Drawing.Point(158, 9)
        Me.TxtAdtNm.MaxLength = 50
        Me.TxtAdtNm.MaxValue = 999999999999999.0R
        Me.TxtAdtNm.MinValue = 0.0R
        Me.TxtAdtNm.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtAdtNm.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtAdtNm.Name = "TxtAdtNm"
        Me.TxtAdtNm.OpenHelpUp = False
        Me.TxtAdtNm.PinCode = False
        Me.TxtAdtNm.Size = New System.Drawing.Size(486, 22)
        Me.TxtAdtNm.TabIndex = 0
        Me.TxtAdtNm.TableName = ""
        '
        'TxtStatus
        '
        Me.TxtStatus.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtStatus.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtStatus.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtStatus.AllowHelp = False
        Me.TxtStatus.AllowsNegative = False
        Me.TxtStatus.AllowsSpaces = True
        Me.TxtStatus.AllowType = False
        Me.TxtStatus.CharCase = True
        Me.TxtStatus.conStr = Nothing
        Me.TxtStatus.DecimalsPlaces = CType(0, Short)
        Me.TxtStatus.EnableHelpButton = False
        Me.TxtStatus.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtStatus.ForeColor = System.Drawing.Color.Black
        Me.TxtStatus.HasParentCntrl = True
        Me.TxtStatus.HelpFieldName = ""
        Me.TxtStatus.HelpImage = Nothing
        Me.TxtStatus.HelpKeyField = ""
        Me.TxtStatus.InActiveBackColor = System.Drawing.Color.White
        Me.TxtStatus.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtStatus.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtStatus.Location = New System.Drawing.Point(158, 34)
        Me.TxtStatus.MaxLength = 30
        Me.TxtStatus.MaxValue = 999999999999999.0R
        Me.TxtStatus.MinValue = 0.0R
        Me.TxtStatus.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtStatus.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtStatus.Name = "TxtStatus"
        Me.TxtStatus.OpenHelpUp = False
        Me.TxtStatus.PinCode = False
        Me.TxtStatus.Size = New System.Drawing.Size(303, 21)
        Me.TxtStatus.TabIndex = 1
        Me.TxtStatus.TableName = ""
        '
        'TxtOPh
        '
        Me.TxtOPh.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtOPh.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtOPh.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtOPh.AllowHelp = False
        Me.TxtOPh.AllowsNegative = False
        Me.TxtOPh.AllowsSpaces = True
        Me.TxtOPh.AllowType = False
        Me.TxtOPh.CharCase = True
        Me.TxtOPh.conStr = Nothing
        Me.TxtOPh.DecimalsPlaces = CType(0, Short)
        Me.TxtOPh.EnableHelpButton = False
        Me.TxtOPh.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtOPh.ForeColor = System.Drawing.Color.Black
        Me.TxtOPh.HasParentCntrl = True
        Me.TxtOPh.HelpFieldName = ""
        Me.TxtOPh.HelpImage = Nothing
        Me.TxtOPh.HelpKeyField = ""
        Me.TxtOPh.InActiveBackColor = System.Drawing.Color.White
        Me.TxtOPh.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtOPh.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtOPh.Location = New System.Drawing.Point(158, 129)
        Me.TxtOPh.MaxLength = 25
        Me.TxtOPh.MaxValue = 999999999999999.0R
        Me.TxtOPh.MinValue = 0.0R
        Me.TxtOPh.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtOPh.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.ph_no
        Me.TxtOPh.Name = "TxtOPh"
        Me.TxtOPh.OpenHelpUp = False
        Me.TxtOPh.PinCode = False
        Me.TxtOPh.Size = New System.Drawing.Size(185, 21)
        Me.TxtOPh.TabIndex = 9
        Me.TxtOPh.TableName = ""
        '
        'TxtArea
        '
        Me.TxtArea.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtArea.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtArea.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtArea.AllowHelp = False
        Me.TxtArea.AllowsNegative = False
        Me.TxtArea.AllowsSpaces = True
        Me.TxtArea.AllowType = False
        Me.TxtArea.CharCase = True
        Me.TxtArea.conStr = Nothing
        Me.TxtArea.DecimalsPlaces = CType(0, Short)
        Me.TxtArea.EnableHelpButton = False
        Me.TxtArea.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtArea.ForeColor = System.Drawing.Color.Black
        Me.TxtArea.HasParentCntrl = True
        Me.TxtArea.HelpFieldName = ""
        Me.TxtArea.HelpImage = Nothing
        Me.TxtArea.HelpKeyField = ""
        Me.TxtArea.InActiveBackColor = System.Drawing.Color.White
        Me.TxtArea.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtArea.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtArea.Location = New System.Drawing.Point(523, 82)
        Me.TxtArea.MaxLength = 30
        Me.TxtArea.MaxValue = 999999999999999.0R
        Me.TxtArea.MinValue = 0.0R
        Me.TxtArea.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtArea.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtArea.Name = "TxtArea"
        Me.TxtArea.OpenHelpUp = False
        Me.TxtArea.PinCode = False
        Me.TxtArea.Size = New System.Drawing.Size(245, 21)
        Me.TxtArea.TabIndex = 6
        Me.TxtArea.TableName = ""
        '
        'TxtAdd2
        '
        Me.TxtAdd2.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtAdd2.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtAdd2.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtAdd2.AllowHelp = False
        Me.TxtAdd2.AllowsNegative = False
        Me.TxtAdd2.AllowsSpaces = True
        Me.TxtAdd2.AllowType = False
        Me.TxtAdd2.CharCase = True
        Me.TxtAdd2.conStr = Nothing
        Me.TxtAdd2.DecimalsPlaces = CType(0, Short)
        Me.TxtAdd2.EnableHelpButton = False
        Me.TxtAdd2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtAdd2.ForeColor = System.Drawing.Color.Black
        Me.TxtAdd2.HasParentCntrl = True
        Me.TxtAdd2.HelpFieldName = ""
        Me.TxtAdd2.HelpImage = Nothing
        Me.TxtAdd2.HelpKeyField = ""
        Me.TxtAdd2.InActiveBackColor = System.Drawing.Color.White
        Me.TxtAdd2.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdd2.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtAdd2.Location = New System.Drawing.Point(158, 106)
        Me.TxtAdd2.MaxLength = 50
        Me.TxtAdd2.MaxValue = 999999999999999.0R
        Me.TxtAdd2.MinValue = 0.0R
        Me.TxtAdd2.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtAdd2.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtAdd2.Name = "TxtAdd2"
        Me.TxtAdd2.OpenHelpUp = False
        Me.TxtAdd2.PinCode = False
        Me.TxtAdd2.Size = New System.Drawing.Size(312, 21)
        Me.TxtAdd2.TabIndex = 5
        Me.TxtAdd2.TableName = ""
        '
        'TxtAdd1
        '
        Me.TxtAdd1.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtAdd1.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtAdd1.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtAdd1.AllowHelp = False
        Me.TxtAdd1.AllowsNegative = False
        Me.TxtAdd1.AllowsSpaces = True
        Me.TxtAdd1.AllowType = False
        Me.TxtAdd1.CharCase = True
        Me.TxtAdd1.conStr = Nothing
        Me.TxtAdd1.DecimalsPlaces = CType(0, Short)
        Me.TxtAdd1.EnableHelpButton = False
        Me.TxtAdd1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtAdd1.ForeColor = System.Drawing.Color.Black
        Me.TxtAdd1.HasParentCntrl = True
        Me.TxtAdd1.HelpFieldName = ""
        Me.TxtAdd1.HelpImage = Nothing
        Me.TxtAdd1.HelpKeyField = ""
        Me.TxtAdd1.InActiveBackColor = System.Drawing.Color.White
        Me.TxtAdd1.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdd1.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtAdd1.Location = New System.Drawing.Point(158, 82)
        Me.TxtAdd1.MaxLength = 50
        Me.TxtAdd1.MaxValue = 999999999999999.0R
        Me.TxtAdd1.MinValue = 0.0R
        Me.TxtAdd1.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtAdd1.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtAdd1.Name = "TxtAdd1"
        Me.TxtAdd1.OpenHelpUp = False
        Me.TxtAdd1.PinCode = False
        Me.TxtAdd1.Size = New System.Drawing.Size(312, 21)
        Me.TxtAdd1.TabIndex = 4
        Me.TxtAdd1.TableName = ""
        '
        'BtnBack
        '
        Me.BtnBack.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnBack.Location = New System.Drawing.Point(7, 439)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(55, 39)
        Me.BtnBack.TabIndex = 31
        Me.BtnBack.Text = "F6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnBack.UseVisualStyleBackColor = True
        '
        'BtnSave
        '
        Me.BtnSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSave.Location = New System.Drawing.Point(721, 439)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(55, 39)
        Me.BtnSave.TabIndex = 31
        Me.BtnSave.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Save"
        Me.BtnSave.UseVisualStyleBackColor = True
        '
        'TxtPin
        '
        Me.TxtPin.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPin.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPin.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPin.AllowHelp = False
        Me.TxtPin.AllowsNegative = False
        Me.TxtPin.AllowsSpaces = True
        Me.TxtPin.AllowType = False
        Me.TxtPin.CharCase = True
        Me.TxtPin.conStr = Nothing
        Me.TxtPin.DecimalsPlaces = CType(0, Short)
        Me.TxtPin.EnableHelpButton = False
        Me.TxtPin.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPin.ForeColor = System.Drawing.Color.Black
        Me.TxtPin.HasParentCntrl = True
        Me.TxtPin.HelpFieldName = ""
        Me.TxtPin.HelpImage = Nothing
        Me.TxtPin.HelpKeyField = ""
        Me.TxtPin.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPin.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPin.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPin.Location = New System.Drawing.Point(711, 106)
        Me.TxtPin.MaxLength = 6
        Me.TxtPin.MaxValue = 999999999999999.0R
        Me.TxtPin.MinValue = 0.0R
        Me.TxtPin.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.num
        Me.TxtPin.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtPin.Name = "TxtPin"
        Me.TxtPin.OpenHelpUp = False
        Me.TxtPin.PinCode = True
        Me.TxtPin.Size = New System.Drawing.Size(57, 21)
        Me.TxtPin.TabIndex = 8
        Me.TxtPin.TableName = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(21, 61)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(103, 15)
        Me.Label13.TabIndex = 50
        Me.Label13.Text = "SERVICE TAX NO"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(21, 132)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(62, 15)
        Me.Label8.TabIndex = 40
        Me.Label8.Text = "PHONE   :"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(678, 109)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(27, 15)
        Me.Label7.TabIndex = 38
        Me.Label7.Text = "PIN"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(476, 85)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(38, 15)
        Me.Label6.TabIndex = 37
        Me.Label6.Text = "AREA"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(476, 109)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(33, 15)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "CITY"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(21, 85)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 15)
        Me.Label4.TabIndex = 33
        Me.Label4.Text = "ADDRESS"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(21, 12)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 15)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "NAME"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(85, 245)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(188, 15)
        Me.Label15.TabIndex = 77
        Me.Label15.Text = "INVOICE TERMS & CONDITIONS"
        Me.Label15.UseMnemonic = False
        '
        'TxtTerm1
        '
        Me.TxtTerm1.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtTerm1.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTerm1.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtTerm1.AllowHelp = False
        Me.TxtTerm1.AllowsNegative = False
        Me.TxtTerm1.AllowsSpaces = True
        Me.TxtTerm1.AllowType = False
        Me.TxtTerm1.CharCase = True
        Me.TxtTerm1.conStr = Nothing
        Me.TxtTerm1.DecimalsPlaces = CType(0, Short)
        Me.TxtTerm1.EnableHelpButton = False
        Me.TxtTerm1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTerm1.ForeColor = System.Drawing.Color.Black
        Me.TxtTerm1.HasParentCntrl = True
        Me.TxtTerm1.HelpFieldName = ""
        Me.TxtTerm1.HelpImage = Nothing
        Me.TxtTerm1.HelpKeyField = ""
        Me.TxtTerm1.InActiveBackColor = System.Drawing.Color.White
        Me.TxtTerm1.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTerm1.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtTerm1.Location = New System.Drawing.Point(88, 282)
        Me.TxtTerm1.MaxLength = 66
        Me.TxtTerm1.MaxValue = 999999999999999.0R
        Me.TxtTerm1.MinValue = 0.0R
        Me.TxtTerm1.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtTerm1.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtTerm1.Name = "TxtTerm1"
        Me.TxtTerm1.OpenHelpUp = False
        Me.TxtTerm1.PinCode = False
        Me.TxtTerm1.Size = New System.Drawing.Size(381, 21)
        Me.TxtTerm1.TabIndex = 15
        Me.TxtTerm1.TableName = ""
        '
        'TxtTerm2
        '
        Me.TxtTerm2.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtTerm2.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTerm2.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtTerm2.AllowHelp = False
        Me.TxtTerm2.AllowsNegative = False
        Me.TxtTerm2.AllowsSpaces = True
        Me.TxtTerm2.AllowType = False
        Me.TxtTerm2.CharCase = True
        Me.TxtTerm2.conStr = Nothing
        Me.TxtTerm2.DecimalsPlaces = CType(0, Short)
        Me.TxtTerm2.EnableHelpButton = False
        Me.TxtTerm2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTerm2.ForeColor = System.Drawing.Color.Black
        Me.TxtTerm2.HasParentCntrl = True
        Me.TxtTerm2.HelpFieldName = ""
        Me.TxtTerm2.HelpImage = Nothing
        Me.TxtTerm2.HelpKeyField = ""
        Me.TxtTerm2.InActiveBackColor = System.Drawing.Color.White
        Me.TxtTerm2.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTerm2.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtTerm2.Location = New System.Drawing.Point(88, 309)
        Me.TxtTerm2.MaxLength = 66
        Me.TxtTerm2.MaxValue = 999999999999999.0R
        Me.TxtTerm2.MinValue = 0.0R
        Me.TxtTerm2.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtTerm2.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtTerm2.Name = "TxtTerm2"
        Me.TxtTerm2.OpenHelpUp = False
        Me.TxtTerm2.PinCode = False
        Me.TxtTerm2.Size = New System.Drawing.Size(381, 21)
        Me.TxtTerm2.TabIndex = 16
        Me.TxtTerm2.TableName = ""
        '
        'TxtTerm3
        '
        Me.TxtTerm3.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtTerm3.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTerm3.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtTerm3.AllowHelp = False
        Me.TxtTerm3.AllowsNegative = False
        Me.TxtTerm3.AllowsSpaces = True
        Me.TxtTerm3.AllowType = False
        Me.TxtTerm3.CharCase = True
        Me.TxtTerm3.conStr = Nothing
        Me.TxtTerm3.DecimalsPlaces = CType(0, Short)
        Me.TxtTerm3.EnableHelpButton = False
        Me.TxtTerm3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTerm3.ForeColor = System.Drawing.Color.Black
        Me.TxtTerm3.HasParentCntrl = True
        Me.TxtTerm3.HelpFieldName = ""
        Me.TxtTerm3.HelpImage = Nothing
        Me.TxtTerm3.HelpKeyField = ""
        Me.TxtTerm3.InActiveBackColor = System.Drawing.Color.White
        Me.TxtTerm3.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTerm3.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtTerm3.Location = New System.Drawing.Point(88, 336)
        Me.TxtTerm3.MaxLength = 66
        Me.TxtTerm3.MaxValue = 999999999999999.0R
        Me.TxtTerm3.MinValue = 0.0R
        Me.TxtTerm3.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtTerm3.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtTerm3.Name = "TxtTerm3"
        Me.TxtTerm3.OpenHelpUp = False
        Me.TxtTerm3.PinCode = False
        Me.TxtTerm3.Size = New System.Drawing.Size(381, 21)
        Me.TxtTerm3.TabIndex = 17
        Me.TxtTerm3.TableName = ""
        '
        'TxtTerm4
        '
        Me.TxtTerm4.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtTerm4.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTerm4.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtTerm4.AllowHelp = False
        Me.TxtTerm4.AllowsNegative = False
        Me.TxtTerm4.AllowsSpaces = True
        Me.TxtTerm4.AllowType = False
        Me.TxtTerm4.CharCase = True
        Me.TxtTerm4.conStr = Nothing
        Me.TxtTerm4.DecimalsPlaces = CType(0, Short)
        Me.TxtTerm4.EnableHelpButton = False
        Me.TxtTerm4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTerm4.ForeColor = System.Drawing.Color.Black
        Me.TxtTerm4.HasParentCntrl = True
        Me.TxtTerm4.HelpFieldName = ""
        Me.TxtTerm4.HelpImage = Nothing
        Me.TxtTerm4.HelpKeyField = ""
        Me.TxtTerm4.InActiveBackColor = System.Drawing.Color.White
        Me.TxtTerm4.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTerm4.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtTerm4.Location = New System.Drawing.Point(88, 363)
        Me.TxtTerm4.MaxLength = 66
        Me.TxtTerm4.MaxValue = 999999999999999.0R
        Me.TxtTerm4.MinValue = 0.0R
        Me.TxtTerm4.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtTerm4.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtTerm4.Name = "TxtTerm4"
        Me.TxtTerm4.OpenHelpUp = False
        Me.TxtTerm4.PinCode = False
        Me.TxtTerm4.Size = New System.Drawing.Size(381, 21)
        Me.TxtTerm4.TabIndex = 18
        Me.TxtTerm4.TableName = ""
        '
        'TxtTerm5
        '
        Me.TxtTerm5.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtTerm5.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTerm5.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtTerm5.AllowHelp = False
        Me.TxtTerm5.AllowsNegative = False
        Me.TxtTerm5.AllowsSpaces = True
        Me.TxtTerm5.AllowType = False
        Me.TxtTerm5.CharCase = True
        Me.TxtTerm5.conStr = Nothing
        Me.TxtTerm5.DecimalsPlaces = CType(0, Short)
        Me.TxtTerm5.EnableHelpButton = False
        Me.TxtTerm5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTerm5.ForeColor = System.Drawing.Color.Black
        Me.TxtTerm5.HasParentCntrl = True
        Me.TxtTerm5.HelpFieldName = ""
        Me.TxtTerm5.HelpImage = Nothing
        Me.TxtTerm5.HelpKeyField = ""
        Me.TxtTerm5.InActiveBackColor = System.Drawing.Color.White
        Me.TxtTerm5.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTerm5.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtTerm5.Location = New System.Drawing.Point(88, 390)
        Me.TxtTerm5.MaxLength = 66
        Me.TxtTerm5.MaxValue = 999999999999999.0R
        Me.TxtTerm5.MinValue = 0.0R
        Me.TxtTerm5.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtTerm5.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtTerm5.Name = "TxtTerm5"
        Me.TxtTerm5.OpenHelpUp = False
        Me.TxtTerm5.PinCode = False
        Me.TxtTerm5.Size = New System.Drawing.Size(381, 21)
        Me.TxtTerm5.TabIndex = 19
        Me.TxtTerm5.TableName = ""
        '
        'TxtPre
        '
        Me.TxtPre.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPre.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPre.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPre.AllowHelp = False
        Me.TxtPre.AllowsNegative = False
        Me.TxtPre.AllowsSpaces = True
        Me.TxtPre.AllowType = False
        Me.TxtPre.CharCase = True
        Me.TxtPre.conStr = Nothing
        Me.TxtPre.DecimalsPlaces = CType(0, Short)
        Me.TxtPre.EnableHelpButton = False
        Me.TxtPre.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPre.ForeColor = System.Drawing.Color.Black
        Me.TxtPre.HasParentCntrl = True
        Me.TxtPre.HelpFieldName = ""
        Me.TxtPre.HelpImage = Nothing
        Me.TxtPre.HelpKeyField = ""
        Me.TxtPre.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPre.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPre.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPre.Location = New System.Drawing.Point(502, 392)
        Me.TxtPre.MaxLength = 10
        Me.TxtPre.MaxValue = 999999999999999.0R
        Me.TxtPre.MinValue = 0.0R
        Me.TxtPre.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtPre.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtPre.Name = "TxtPre"
        Me.TxtPre.OpenHelpUp = False
        Me.TxtPre.PinCode = False
        Me.TxtPre.Size = New System.Drawing.Size(61, 21)
        Me.TxtPre.TabIndex = 24
        Me.TxtPre.TableName = ""
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.Gainsboro
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label16.Font = New System.Drawing.Font("Arial", 9.0!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.Location = New System.Drawing.Point(494, 324)
        Me.Label16.Name = "Label16"
        Me.Label16.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label16.Size = New System.Drawing.Size(214, 98)
        Me.Label16.TabIndex = 79
        Me.Label16.Text = "INVOICE NO. ( Format )"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.BackColor = System.Drawing.Color.Gainsboro
        Me.Label17.Location = New System.Drawing.Point(510, 374)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(37, 15)
        Me.Label17.TabIndex = 80
        Me.Label17.Text = "Prefix"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Gainsboro
        Me.Label18.Location = New System.Drawing.Point(647, 374)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(43, 15)
        Me.Label18.TabIndex = 82
        Me.Label18.Text = "Postfix"
        '
        'TxtPost
        '
        Me.TxtPost.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPost.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPost.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPost.AllowHelp = False
        Me.TxtPost.AllowsNegative = False
        Me.TxtPost.AllowsSpaces = True
        Me.TxtPost.AllowType = False
        Me.TxtPost.CharCase = True
        Me.TxtPost.conStr = Nothing
        Me.TxtPost.DecimalsPlaces = CType(0, Short)
        Me.TxtPost.EnableHelpButton = False
        Me.TxtPost.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPost.ForeColor = System.Drawing.Color.Black
        Me.TxtPost.HasParentCntrl = True
        Me.TxtPost.HelpFieldName = ""
        Me.TxtPost.HelpImage = Nothing
        Me.TxtPost.HelpKeyField = ""
        Me.TxtPost.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPost.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPost.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPost.Location = New System.Drawing.Point(639, 392)
        Me.TxtPost.MaxLength = 10
        Me.TxtPost.MaxValue = 999999999999999.0R
        Me.TxtPost.MinValue = 0.0R
        Me.TxtPost.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtPost.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtPost.Name = "TxtPost"
        Me.TxtPost.OpenHelpUp = False
        Me.TxtPost.PinCode = False
        Me.TxtPost.Size = New System.Drawing.Size(61, 21)
        Me.TxtPost.TabIndex = 26
        Me.TxtPost.TableName = ""
        '
        'TxtDig
        '
        Me.TxtDig.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtDig.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDig.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtDig.AllowHelp = False
        Me.TxtDig.AllowsNegative = False
        Me.TxtDig.AllowsSpaces = True
        Me.TxtDig.AllowType = False
        Me.TxtDig.CharCase = True
        Me.TxtDig.conStr = Nothing
        Me.TxtDig.DecimalsPlaces = CType(0, Short)
        Me.TxtDig.EnableHelpButton = False
        Me.TxtDig.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtDig.ForeColor = System.Drawing.Color.Black
        Me.TxtDig.HasParentCntrl = True
        Me.TxtDig.HelpFieldName = ""
        Me.TxtDig.HelpImage = Nothing
        Me.TxtDig.HelpKeyField = ""
        Me.TxtDig.InActiveBackColor = System.Drawing.Color.White
        Me.TxtDig.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDig.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtDig.Location = New System.Drawing.Point(577, 392)
        Me.TxtDig.MaxLength = 1
        Me.TxtDig.MaxValue = 999999999999999.0R
        Me.TxtDig.MinValue = 0.0R
        Me.TxtDig.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.num
        Me.TxtDig.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtDig.Name = "TxtDig"
        Me.TxtDig.OpenHelpUp = False
        Me.TxtDig.PinCode = False
        Me.TxtDig.Size = New System.Drawing.Size(46, 21)
        Me.TxtDig.TabIndex = 25
        Me.TxtDig.TableName = ""
        Me.TxtDig.Text = "4"
        Me.TxtDig.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.BackColor = System.Drawing.Color.Gainsboro
        Me.Label19.Location = New System.Drawing.Point(568, 374)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(64, 15)
        Me.Label19.TabIndex = 84
        Me.Label19.Text = "No of Digit"
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.Gainsboro
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.Location = New System.Drawing.Point(-3, 208)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(792, 26)
        Me.Label21.TabIndex = 87
        Me.Label21.Text = "INVOICE SETUP"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(491, 240)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(164, 15)
        Me.Label20.TabIndex = 86
        Me.Label20.Text = "GST/Service Tax Applicable ?"
        '
        'TxtServAppl
        '
        Me.TxtServAppl.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtServAppl.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtServAppl.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtServAppl.AllowHelp = False
        Me.TxtServAppl.AllowsNegative = False
        Me.TxtServAppl.AllowsSpaces = True
        Me.TxtServAppl.AllowType = False
        Me.TxtServAppl.CharCase = True
        Me.TxtServAppl.conStr = Nothing
        Me.TxtServAppl.DecimalsPlaces = CType(0, Short)
        Me.TxtServAppl.EnableHelpButton = False
        Me.TxtServAppl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtServAppl.ForeColor = System.Drawing.Color.Black
        Me.TxtServAppl.HasParentCntrl = True
        Me.TxtServAppl.HelpFieldName = ""
        Me.TxtServAppl.HelpImage = Nothing
        Me.TxtServAppl.HelpKeyField = ""
        Me.TxtServAppl.InActiveBackColor = System.Drawing.Color.White
        Me.TxtServAppl.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtServAppl.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtServAppl.Location = New System.Drawing.Point(661, 237)
        Me.TxtServAppl.MaxLength = 3
        Me.TxtServAppl.MaxValue = 999999999999999.0R
        Me.TxtServAppl.MinValue = 0.0R
        Me.TxtServAppl.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtServAppl.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtServAppl.Name = "TxtServAppl"
        Me.TxtServAppl.OpenHelpUp = False
        Me.TxtServAppl.PinCode = False
        Me.TxtServAppl.Size = New System.Drawing.Size(47, 21)
        Me.TxtServAppl.TabIndex = 20
        Me.TxtServAppl.TableName = ""
        Me.TxtServAppl.Text = "NO"
        Me.TxtServAppl.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'TxtInvAutoFrmt
        '
        Me.TxtInvAutoFrmt.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtInvAutoFrmt.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtInvAutoFrmt.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtInvAutoFrmt.AllowHelp = False
        Me.TxtInvAutoFrmt.AllowsNegative = False
        Me.TxtInvAutoFrmt.AllowsSpaces = True
        Me.TxtInvAutoFrmt.AllowType = False
        Me.TxtInvAutoFrmt.CharCase = True
        Me.TxtInvAutoFrmt.conStr = Nothing
        Me.TxtInvAutoFrmt.DecimalsPlaces = CType(0, Short)
        Me.TxtInvAutoFrmt.EnableHelpButton = False
        Me.TxtInvAutoFrmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtInvAutoFrmt.ForeColor = System.Drawing.Color.Black
        Me.TxtInvAutoFrmt.HasParentCntrl = True
        Me.TxtInvAutoFrmt.HelpFieldName = ""
        Me.TxtInvAutoFrmt.HelpImage = Nothing
        Me.TxtInvAutoFrmt.HelpKeyField = ""
        Me.TxtInvAutoFrmt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtInvAutoFrmt.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInvAutoFrmt.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtInvAutoFrmt.Location = New System.Drawing.Point(637, 346)
        Me.TxtInvAutoFrmt.MaxLength = 3
        Me.TxtInvAutoFrmt.MaxValue = 999999999999999.0R
        Me.TxtInvAutoFrmt.MinValue = 0.0R
        Me.TxtInvAutoFrmt.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtInvAutoFrmt.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtInvAutoFrmt.Name = "TxtInvAutoFrmt"
        Me.TxtInvAutoFrmt.OpenHelpUp = False
        Me.TxtInvAutoFrmt.PinCode = False
        Me.TxtInvAutoFrmt.Size = New System.Drawing.Size(58, 21)
        Me.TxtInvAutoFrmt.TabIndex = 23
        Me.TxtInvAutoFrmt.TableName = ""
        Me.TxtInvAutoFrmt.Text = "YES"
        Me.TxtInvAutoFrmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Gainsboro
        Me.Label22.Location = New System.Drawing.Point(520, 349)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(106, 15)
        Me.Label22.TabIndex = 89
        Me.Label22.Text = "Auto Numbering ?"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Location = New System.Drawing.Point(712, 267)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(18, 15)
        Me.Label23.TabIndex = 90
        Me.Label23.Text = "%"
        '
        'CmbCity
        '
        Me.CmbCity.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.CmbCity.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CmbCity.ActiveForeColor = System.Drawing.Color.Black
        Me.CmbCity.AllowHelp = False
        Me.CmbCity.AllowsNegative = False
        Me.CmbCity.AllowsSpaces = True
        Me.CmbCity.AllowType = False
        Me.CmbCity.CharCase = True
        Me.CmbCity.conStr = Nothing
        Me.CmbCity.DecimalsPlaces = CType(0, Short)
        Me.CmbCity.EnableHelpButton = False
        Me.CmbCity.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.CmbCity.ForeColor = System.Drawing.Color.Black
        Me.CmbCity.HasParentCntrl = True
        Me.CmbCity.HelpFieldName = ""
        Me.CmbCity.HelpImage = Nothing
        Me.CmbCity.HelpKeyField = ""
        Me.CmbCity.InActiveBackColor = System.Drawing.Color.White
        Me.CmbCity.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbCity.InActiveForeColor = System.Drawing.Color.Black
        Me.CmbCity.Location = New System.Drawing.Point(523, 106)
        Me.CmbCity.MaxLength = 30
        Me.CmbCity.MaxValue = 999999999999999.0R
        Me.CmbCity.MinValue = 0.0R
        Me.CmbCity.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.CmbCity.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.CmbCity.Name = "CmbCity"
        Me.CmbCity.OpenHelpUp = False
        Me.CmbCity.PinCode = False
        Me.CmbCity.Size = New System.Drawing.Size(152, 21)
        Me.CmbCity.TabIndex = 7
        Me.CmbCity.TableName = ""
        '
        'SignAuth
        '
        Me.SignAuth.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.SignAuth.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SignAuth.ActiveForeColor = System.Drawing.Color.Black
        Me.SignAuth.AllowHelp = False
        Me.SignAuth.AllowsNegative = False
        Me.SignAuth.AllowsSpaces = True
        Me.SignAuth.AllowType = False
        Me.SignAuth.CharCase = True
        Me.SignAuth.conStr = Nothing
        Me.SignAuth.DecimalsPlaces = CType(0, Short)
        Me.SignAuth.EnableHelpButton = False
        Me.SignAuth.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.SignAuth.ForeColor = System.Drawing.Color.Black
        Me.SignAuth.HasParentCntrl = True
        Me.SignAuth.HelpFieldName = ""
        Me.SignAuth.HelpImage = Nothing
        Me.SignAuth.HelpKeyField = ""
        Me.SignAuth.InActiveBackColor = System.Drawing.Color.White
        Me.SignAuth.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SignAuth.InActiveForeColor = System.Drawing.Color.Black
        Me.SignAuth.Location = New System.Drawing.Point(494, 433)
        Me.SignAuth.MaxLength = 66
        Me.SignAuth.MaxValue = 999999999999999.0R
        Me.SignAuth.MinValue = 0.0R
        Me.SignAuth.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.SignAuth.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.SignAuth.Name = "SignAuth"
        Me.SignAuth.OpenHelpUp = False
        Me.SignAuth.PinCode = False
        Me.SignAuth.Size = New System.Drawing.Size(214, 21)
        Me.SignAuth.TabIndex = 28
        Me.SignAuth.TableName = ""
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(390, 436)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(97, 15)
        Me.Label24.TabIndex = 92
        Me.Label24.Text = "Signing Authority"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Maroon
        Me.Label25.Location = New System.Drawing.Point(85, 264)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(232, 15)
        Me.Label25.TabIndex = 93
        Me.Label25.Text = "(Half Page Invoice Print first 2 Lines Only)"
        Me.Label25.UseMnemonic = False
        '
        'pnlEntr
        '
        Me.pnlEntr.Controls.Add(Me.lblInvTitle)
        Me.pnlEntr.Controls.Add(Me.txtBTitle)
        Me.pnlEntr.Controls.Add(Me.Label24)
        Me.pnlEntr.Controls.Add(Me.SignAuth)
        Me.pnlEntr.Controls.Add(Me.txtGSTIN)
        Me.pnlEntr.Controls.Add(Me.CboState)
        Me.pnlEntr.Controls.Add(Me.Label29)
        Me.pnlEntr.Controls.Add(Me.Label28)
        Me.pnlEntr.Controls.Add(Me.Label30)
        Me.pnlEntr.Controls.Add(Me.txtGSTRate)
        Me.pnlEntr.Controls.Add(Me.Label27)
        Me.pnlEntr.Controls.Add(Me.CMBLOGO)
        Me.pnlEntr.Controls.Add(Me.ChkBussNM)
        Me.pnlEntr.Controls.Add(Me.Label21)
        Me.pnlEntr.Controls.Add(Me.Label15)
        Me.pnlEntr.Controls.Add(Me.Label25)
        Me.pnlEntr.Controls.Add(Me.CmbCity)
        Me.pnlEntr.Controls.Add(Me.Label23)
        Me.pnlEntr.Controls.Add(Me.Label22)
        Me.pnlEntr.Controls.Add(Me.TxtInvAutoFrmt)
        Me.pnlEntr.Controls.Add(Me.TxtServAppl)
        Me.pnlEntr.Controls.Add(Me.Label20)
        Me.pnlEntr.Controls.Add(Me.Label19)
        Me.pnlEntr.Controls.Add(Me.TxtDig)
        Me.pnlEntr.Controls.Add(Me.BtnSave)
        Me.pnlEntr.Controls.Add(Me.Label18)
        Me.pnlEntr.Controls.Add(Me.BtnBack)
        Me.pnlEntr.Controls.Add(Me.TxtPost)
        Me.pnlEntr.Controls.Add(Me.Label11)
        Me.pnlEntr.Controls.Add(Me.Label17)
        Me.pnlEntr.Controls.Add(Me.Label2)
        Me.pnlEntr.Controls.Add(Me.TxtPre)
        Me.pnlEntr.Controls.Add(Me.TxtSTax)
        Me.pnlEntr.Controls.Add(Me.Label16)
        Me.pnlEntr.Controls.Add(Me.TxtArea)
        Me.pnlEntr.Controls.Add(Me.TxtServNo)
        Me.pnlEntr.Controls.Add(Me.TxtAdd2)
        Me.pnlEntr.Controls.Add(Me.Label14)
        Me.pnlEntr.Controls.Add(Me.TxtOPh)
        Me.pnlEntr.Controls.Add(Me.Label4)
        Me.pnlEntr.Controls.Add(Me.TxtAdd1)
        Me.pnlEntr.Controls.Add(Me.TxtTerm5)
        Me.pnlEntr.Controls.Add(Me.TxtStatus)
        Me.pnlEntr.Controls.Add(Me.Label12)
        Me.pnlEntr.Controls.Add(Me.TxtAdtNm)
        Me.pnlEntr.Controls.Add(Me.TxtTerm4)
        Me.pnlEntr.Controls.Add(Me.Label3)
        Me.pnlEntr.Controls.Add(Me.Label5)
        Me.pnlEntr.Controls.Add(Me.TxtPin)
        Me.pnlEntr.Controls.Add(Me.TxtTerm3)
        Me.pnlEntr.Controls.Add(Me.TxtRPh)
        Me.pnlEntr.Controls.Add(Me.TxtMobile)
        Me.pnlEntr.Controls.Add(Me.Label13)
        Me.pnlEntr.Controls.Add(Me.TxtTerm2)
        Me.pnlEntr.Controls.Add(Me.Label9)
        Me.pnlEntr.Controls.Add(Me.Label6)
        Me.pnlEntr.Controls.Add(Me.Label8)
        Me.pnlEntr.Controls.Add(Me.TxtFax)
        Me.pnlEntr.Controls.Add(Me.TxtTerm1)
        Me.pnlEntr.Controls.Add(Me.Label7)
        Me.pnlEntr.Controls.Add(Me.Label10)
        Me.pnlEntr.Controls.Add(Me.Label31)
        Me.pnlEntr.Location = New System.Drawing.Point(5, 33)
        Me.pnlEntr.Name = "pnlEntr"
        Me.pnlEntr.Size = New System.Drawing.Size(781, 486)
        Me.pnlEntr.TabIndex = 94
        '
        'txtGSTIN
        '
        Me.txtGSTIN.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.txtGSTIN.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtGSTIN.ActiveForeColor = System.Drawing.Color.Black
        Me.txtGSTIN.AllowHelp = False
        Me.txtGSTIN.AllowsNegative = False
        Me.txtGSTIN.AllowsSpaces = True
        Me.txtGSTIN.AllowType = False
        Me.txtGSTIN.CharCase = True
        Me.txtGSTIN.conStr = Nothing
        Me.txtGSTIN.DecimalsPlaces = CType(0, Short)
        Me.txtGSTIN.EnableHelpButton = False
        Me.txtGSTIN.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtGSTIN.ForeColor = System.Drawing.Color.Black
        Me.txtGSTIN.HasParentCntrl = True
        Me.txtGSTIN.HelpFieldName = ""
        Me.txtGSTIN.HelpImage = Nothing
        Me.txtGSTIN.HelpKeyField = ""
        Me.txtGSTIN.InActiveBackColor = System.Drawing.Color.White
        Me.txtGSTIN.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGSTIN.InActiveForeColor = System.Drawing.Color.Black
        Me.txtGSTIN.Location = New System.Drawing.Point(158, 181)
        Me.txtGSTIN.MaxLength = 15
        Me.txtGSTIN.MaxValue = 999999999999999.0R
        Me.txtGSTIN.MinValue = 0.0R
        Me.txtGSTIN.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.txtGSTIN.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.txtGSTIN.Name = "txtGSTIN"
        Me.txtGSTIN.OpenHelpUp = False
        Me.txtGSTIN.PinCode = False
        Me.txtGSTIN.Size = New System.Drawing.Size(185, 21)
        Me.txtGSTIN.TabIndex = 13
        Me.txtGSTIN.TableName = ""
        '
        'CboState
        '
        Me.CboState.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.SuggestAppend
        Me.CboState.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.CboState.BackColor = System.Drawing.Color.White
        Me.CboState.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CboState.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CboState.FormattingEnabled = True
        Me.CboState.Location = New System.Drawing.Point(411, 180)
        Me.CboState.MaxLength = 20
        Me.CboState.Name = "CboState"
        Me.CboState.Size = New System.Drawing.Size(247, 23)
        Me.CboState.TabIndex = 14
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.Location = New System.Drawing.Point(361, 184)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(42, 15)
        Me.Label29.TabIndex = 290
        Me.Label29.Text = "STATE"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Location = New System.Drawing.Point(712, 294)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(18, 15)
        Me.Label28.TabIndex = 100
        Me.Label28.Text = "%"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(491, 294)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(102, 15)
        Me.Label30.TabIndex = 98
        Me.Label30.Text = "Default GST Rate"
        '
        'txtGSTRate
        '
        Me.txtGSTRate.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.txtGSTRate.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtGSTRate.ActiveForeColor = System.Drawing.Color.Black
        Me.txtGSTRate.AllowHelp = False
        Me.txtGSTRate.AllowsNegative = False
        Me.txtGSTRate.AllowsSpaces = True
        Me.txtGSTRate.AllowType = False
        Me.txtGSTRate.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtGSTRate.CharCase = False
        Me.txtGSTRate.conStr = Nothing
        Me.txtGSTRate.DecimalsPlaces = CType(3, Short)
        Me.txtGSTRate.EnableHelpButton = False
        Me.txtGSTRate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtGSTRate.ForeColor = System.Drawing.Color.Black
        Me.txtGSTRate.HasParentCntrl = True
        Me.txtGSTRate.HelpFieldName = ""
        Me.txtGSTRate.HelpImage = Nothing
        Me.txtGSTRate.HelpKeyField = ""
        Me.txtGSTRate.InActiveBackColor = System.Drawing.Color.White
        Me.txtGSTRate.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtGSTRate.InActiveForeColor = System.Drawing.Color.Black
        Me.txtGSTRate.Location = New System.Drawing.Point(661, 291)
        Me.txtGSTRate.MaxLength = 7
        Me.txtGSTRate.MaxValue = 999999999999999.0R
        Me.txtGSTRate.MinValue = 0.0R
        Me.txtGSTRate.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.num
        Me.txtGSTRate.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.dbl_pnt
        Me.txtGSTRate.Name = "txtGSTRate"
        Me.txtGSTRate.OpenHelpUp = False
        Me.txtGSTRate.PinCode = False
        Me.txtGSTRate.Size = New System.Drawing.Size(47, 21)
        Me.txtGSTRate.TabIndex = 22
        Me.txtGSTRate.TableName = ""
        Me.txtGSTRate.Text = "0"
        Me.txtGSTRate.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Gainsboro
        Me.Label27.Location = New System.Drawing.Point(85, 457)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(35, 15)
        Me.Label27.TabIndex = 95
        Me.Label27.Text = "Logo"
        '
        'CMBLOGO
        '
        Me.CMBLOGO.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CMBLOGO.FormattingEnabled = True
        Me.CMBLOGO.Items.AddRange(New Object() {"None", "CA", "Advocate", "CS"})
        Me.CMBLOGO.Location = New System.Drawing.Point(140, 454)
        Me.CMBLOGO.Name = "CMBLOGO"
        Me.CMBLOGO.Size = New System.Drawing.Size(121, 23)
        Me.CMBLOGO.TabIndex = 94
        '
        'ChkBussNM
        '
        Me.ChkBussNM.AutoSize = True
        Me.ChkBussNM.Location = New System.Drawing.Point(88, 422)
        Me.ChkBussNM.Name = "ChkBussNM"
        Me.ChkBussNM.Size = New System.Drawing.Size(318, 19)
        Me.ChkBussNM.TabIndex = 27
        Me.ChkBussNM.Text = "Print Business Name for INDIVIDUAL && HUF (if any) ?"
        Me.ChkBussNM.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(21, 184)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(86, 15)
        Me.Label31.TabIndex = 292
        Me.Label31.Text = "GST NUMBER"
        '
        'PnlGrd
        '
        Me.PnlGrd.Controls.Add(Me.TxtSearch)
        Me.PnlGrd.Controls.Add(Me.Label26)
        Me.PnlGrd.Controls.Add(Me.BtnPrcd)
        Me.PnlGrd.Controls.Add(Me.DGrdLst)
        Me.PnlGrd.Controls.Add(Me.PnlBtnLst)
        Me.PnlGrd.Location = New System.Drawing.Point(5, 33)
        Me.PnlGrd.Name = "PnlGrd"
        Me.PnlGrd.Size = New System.Drawing.Size(781, 483)
        Me.PnlGrd.TabIndex = 95
        '
        'TxtSearch
        '
        Me.TxtSearch.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtSearch.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSearch.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtSearch.AllowHelp = False
        Me.TxtSearch.AllowsNegative = False
        Me.TxtSearch.AllowsSpaces = True
        Me.TxtSearch.AllowType = False
        Me.TxtSearch.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtSearch.CharCase = False
        Me.TxtSearch.conStr = Nothing
        Me.TxtSearch.DecimalsPlaces = CType(0, Short)
        Me.TxtSearch.EnableHelpButton = False
        Me.TxtSearch.ForeColor = System.Drawing.Color.Black
        Me.TxtSearch.HasParentCntrl = True
        Me.TxtSearch.HelpFieldName = ""
        Me.TxtSearch.HelpImage = Nothing
        Me.TxtSearch.HelpKeyField = ""
        Me.TxtSearch.InActiveBackColor = System.Drawing.Color.White
        Me.TxtSearch.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtSearch.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtSearch.Location = New System.Drawing.Point(67, 446)
        Me.TxtSearch.MaxLength = 35
        Me.TxtSearch.MaxValue = 999999999999999.0R
        Me.TxtSearch.MinValue = 0.0R
        Me.TxtSearch.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.TxtSearch.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.OpenHelpUp = False
        Me.TxtSearch.PinCode = False
        Me.TxtSearch.Size = New System.Drawing.Size(254, 21)
        Me.TxtSearch.TabIndex = 16
        Me.TxtSearch.TableName = ""
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(8, 449)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(46, 15)
        Me.Label26.TabIndex = 15
        Me.Label26.Text = "Search"
        '
        'BtnPrcd
        '
        Me.BtnPrcd.BackColor = System.Drawing.Color.Thistle
        Me.BtnPrcd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrcd.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPrcd.Location = New System.Drawing.Point(386, 432)
        Me.BtnPrcd.Name = "BtnPrcd"
        Me.BtnPrcd.Size = New System.Drawing.Size(84, 44)
        Me.BtnPrcd.TabIndex = 5
        Me.BtnPrcd.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Proceed"
        Me.BtnPrcd.UseVisualStyleBackColor = False
        '
        'DGrdLst
        '
        Me.DGrdLst.AllowUserToAddRows = False
        Me.DGrdLst.AllowUserToResizeRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FloralWhite
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        Me.DGrdLst.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.DGrdLst.BackgroundColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.Thistle
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.Maroon
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGrdLst.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGrdLst.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DataGridViewCellStyle3.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.Linen
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle3.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle3.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle3.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGrdLst.DefaultCellStyle = DataGridViewCellStyle3
        Me.DGrdLst.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGrdLst.EnableHeadersVisualStyles = False
        Me.DGrdLst.Location = New System.Drawing.Point(7, 235)
        Me.DGrdLst.MultiSelect = False
        Me.DGrdLst.Name = "DGrdLst"
        Me.DGrdLst.RowHeadersVisible = False
        Me.DGrdLst.Size = New System.Drawing.Size(766, 193)
        Me.DGrdLst.TabIndex = 0
        '
        'PnlBtnLst
        '
        Me.PnlBtnLst.Controls.Add(Me.BtnExit)
        Me.PnlBtnLst.Controls.Add(Me.BtnRem)
        Me.PnlBtnLst.Controls.Add(Me.BtnNew)
        Me.PnlBtnLst.Controls.Add(Me.BtnMod)
        Me.PnlBtnLst.Controls.Add(Me.BtnQry)
        Me.PnlBtnLst.Location = New System.Drawing.Point(470, 429)
        Me.PnlBtnLst.Name = "PnlBtnLst"
        Me.PnlBtnLst.Size = New System.Drawing.Size(303, 52)
        Me.PnlBtnLst.TabIndex = 17
        '
        'BtnExit
        '
        Me.BtnExit.Location = New System.Drawing.Point(244, 3)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(54, 44)
        Me.BtnExit.TabIndex = 5
        Me.BtnExit.Text = "Esc" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E&xit"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnRem
        '
        Me.BtnRem.Location = New System.Drawing.Point(121, 3)
        Me.BtnRem.Name = "BtnRem"
        Me.BtnRem.Size = New System.Drawing.Size(63, 44)
        Me.BtnRem.TabIndex = 3
        Me.BtnRem.Text = "F4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Remove"
        Me.BtnRem.UseVisualStyleBackColor = True
        '
        'BtnNew
        '
        Me.BtnNew.Location = New System.Drawing.Point(7, 3)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(54, 44)
        Me.BtnNew.TabIndex = 1
        Me.BtnNew.Text = "F2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&New"
        Me.BtnNew.UseVisualStyleBackColor = True
        '
        'BtnMod
        '
        Me.BtnMod.Location = New System.Drawing.Point(64, 3)
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Size = New System.Drawing.Size(54, 44)
        Me.BtnMod.TabIndex = 2
        Me.BtnMod.Text = "F3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Modify"
        Me.BtnMod.UseVisualStyleBackColor = True
        '
        'BtnQry
        '
        Me.BtnQry.Location = New System.Drawing.Point(187, 3)
        Me.BtnQry.Name = "BtnQry"
        Me.BtnQry.Size = New System.Drawing.Size(54, 44)
        Me.BtnQry.TabIndex = 4
        Me.BtnQry.Text = "F9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Query"
        Me.BtnQry.UseVisualStyleBackColor = True
        '
        'BtnExt
        '
        Me.BtnExt.BackColor = System.Drawing.Color.White
        Me.BtnExt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnExt.Location = New System.Drawing.Point(768, 2)
        Me.BtnExt.Name = "BtnExt"
        Me.BtnExt.Size = New System.Drawing.Size(24, 24)
        Me.BtnExt.TabIndex = 18
        Me.BtnExt.Text = "X"
        Me.BtnExt.UseVisualStyleBackColor = False
        '
        'lblInvTitle
        '
        Me.lblInvTitle.AutoSize = True
        Me.lblInvTitle.Location = New System.Drawing.Point(390, 461)
        Me.lblInvTitle.Name = "lblInvTitle"
        Me.lblInvTitle.Size = New System.Drawing.Size(71, 15)
        Me.lblInvTitle.TabIndex = 294
        Me.lblInvTitle.Text = "Invoice Title"
        '
        'txtBTitle
        '
        Me.txtBTitle.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.txtBTitle.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtBTitle.ActiveForeColor = System.Drawing.Color.Black
        Me.txtBTitle.AllowHelp = False
        Me.txtBTitle.AllowsNegative = False
        Me.txtBTitle.AllowsSpaces = True
        Me.txtBTitle.AllowType = False
        Me.txtBTitle.CharCase = True
        Me.txtBTitle.conStr = Nothing
        Me.txtBTitle.DecimalsPlaces = CType(0, Short)
        Me.txtBTitle.EnableHelpButton = False
        Me.txtBTitle.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.txtBTitle.ForeColor = System.Drawing.Color.Black
        Me.txtBTitle.HasParentCntrl = True
        Me.txtBTitle.HelpFieldName = ""
        Me.txtBTitle.HelpImage = Nothing
        Me.txtBTitle.HelpKeyField = ""
        Me.txtBTitle.InActiveBackColor = System.Drawing.Color.White
        Me.txtBTitle.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtBTitle.InActiveForeColor = System.Drawing.Color.Black
        Me.txtBTitle.Location = New System.Drawing.Point(494, 458)
        Me.txtBTitle.MaxLength = 66
        Me.txtBTitle.MaxValue = 999999999999999.0R
        Me.txtBTitle.MinValue = 0.0R
        Me.txtBTitle.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.alphnum
        Me.txtBTitle.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.phon
        Me.txtBTitle.Name = "txtBTitle"
        Me.txtBTitle.OpenHelpUp = False
        Me.txtBTitle.PinCode = False
        Me.txtBTitle.Size = New System.Drawing.Size(214, 21)
        Me.txtBTitle.TabIndex = 30
        Me.txtBTitle.TableName = ""
        '
        'CompMast
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(793, 523)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnExt)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.pnlEntr)
        Me.Controls.Add(Me.PnlGrd)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "CompMast"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.TransparencyKey = System.Drawing.Color.WhiteSmoke
        Me.pnlEntr.ResumeLayout(False)
        Me.pnlEntr.PerformLayout()
        Me.PnlGrd.ResumeLayout(False)
        Me.PnlGrd.PerformLayout()
        CType(Me.DGrdLst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlBtnLst.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
