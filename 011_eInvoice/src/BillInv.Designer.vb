Partial Class BillInv
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle11 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle13 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle9 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtSearch = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label3 = New System.Windows.Forms.Label
        Me.BtnQry = New System.Windows.Forms.Button
        Me.BtnRem = New System.Windows.Forms.Button
        Me.BtnMod = New System.Windows.Forms.Button
        Me.BtnNew = New System.Windows.Forms.Button
        Me.DGrdLst = New System.Windows.Forms.DataGridView
        Me.PnlMain = New System.Windows.Forms.Panel
        Me.btnCmbExit = New System.Windows.Forms.Button
        Me.BtnOk = New System.Windows.Forms.Button
        Me.Label17 = New System.Windows.Forms.Label
        Me.ChkAll = New System.Windows.Forms.CheckBox
        Me.CmbSelYr = New System.Windows.Forms.ComboBox
        Me.PnlGrd = New System.Windows.Forms.Panel
        Me.btnExit = New System.Windows.Forms.Button
        Me.BtnShowTot = New System.Windows.Forms.Button
        Me.BtnPrnt = New System.Windows.Forms.Button
        Me.BtnPayment = New System.Windows.Forms.Button
        Me.BtnTblPrnt = New System.Windows.Forms.Button
        Me.PnlPayDesc = New System.Windows.Forms.Panel
        Me.lblInvNumber = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TxtRemAmt = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label29 = New System.Windows.Forms.Label
        Me.TxtClrSTax = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TxtClrAmt = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TxtTotServTx = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TxtInvTotAmt = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label31 = New System.Windows.Forms.Label
        Me.PnlEntry = New System.Windows.Forms.Panel
        Me.PnlComEnt = New System.Windows.Forms.Panel
        Me.TxtSTxAppl = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.BtnPertHlp = New myTOOL.melraRel.MyButton.StylishButton
        Me.TxtPertAmt = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.RdOth = New System.Windows.Forms.RadioButton
        Me.CmbPertYr = New System.Windows.Forms.ComboBox
        Me.RdAy = New System.Windows.Forms.RadioButton
        Me.RdFy = New System.Windows.Forms.RadioButton
        Me.TxtPert = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.BtnCmBack = New System.Windows.Forms.Button
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.BtnCmSave = New System.Windows.Forms.Button
        Me.PnlMainEnt = New System.Windows.Forms.Panel
        Me.lblEntYear = New System.Windows.Forms.Label
        Me.TxtBNo = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.TxtRndOff = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TxtSRt = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TxtRem1 = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.TxtRem2 = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label19 = New System.Windows.Forms.Label
        Me.BtnPrtyHlp = New myTOOL.melraRel.MyButton.StylishButton
        Me.BtnBack = New System.Windows.Forms.Button
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.TxtGrsTot = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TxtNetAmt = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.TxtBDate = New myTOOL.melraRel.Mydate1.MyDate
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.TxtTotTx = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.BtnSave = New System.Windows.Forms.Button
        Me.TxtLess = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.TxtAdd = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.BtnPertDet = New System.Windows.Forms.Button
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.TxtCustNm = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.PnlComGrd = New System.Windows.Forms.Panel
        Me.BtnCmExt = New System.Windows.Forms.Button
        Me.BtnCmRem = New System.Windows.Forms.Button
        Me.BtnCmAdd = New System.Windows.Forms.Button
        Me.BtnCmMod = New System.Windows.Forms.Button
        Me.DGrdCommDet = New System.Windows.Forms.DataGridView
        Me.PnlPayment = New System.Windows.Forms.Panel
        Me.TxtClrB = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label23 = New System.Windows.Forms.Label
        Me.PnlPayGrd = New System.Windows.Forms.Panel
        Me.BtnPayExt = New System.Windows.Forms.Button
        Me.BtnPayRem = New System.Windows.Forms.Button
        Me.BtnPayNew = New System.Windows.Forms.Button
        Me.BtnPayMod = New System.Windows.Forms.Button
        Me.DGrdPay = New System.Windows.Forms.DataGridView
        Me.PnlPayDet = New System.Windows.Forms.Panel
        Me.ChkSTxAuto = New System.Windows.Forms.CheckBox
        Me.BtnPaySave = New System.Windows.Forms.Button
        Me.TxtPaySTax = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.TxtPayAmt = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.TxtPayDt = New myTOOL.melraRel.Mydate1.MyDate
        Me.Label20 = New System.Windows.Forms.Label
        Me.BtnPayBack = New System.Windows.Forms.Button
        Me.Label21 = New System.Windows.Forms.Label
        Me.Label22 = New System.Windows.Forms.Label
        Me.PnlRecpt = New System.Windows.Forms.Panel
        Me.Label39 = New System.Windows.Forms.Label
        Me.TxtChqNo = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.BtnRecBack = New System.Windows.Forms.Button
        Me.Label36 = New System.Windows.Forms.Label
        Me.TxtRecBrch = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TxtRecBnkNm = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TxtRecNo = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TxtRecDetails = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label32 = New System.Windows.Forms.Label
        Me.ChkRecChq = New System.Windows.Forms.CheckBox
        Me.BtnRecSave = New System.Windows.Forms.Button
        Me.TxtRecAmt = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.TxtRecDt = New myTOOL.melraRel.Mydate1.MyDate
        Me.Label37 = New System.Windows.Forms.Label
        Me.Label38 = New System.Windows.Forms.Label
        CType(Me.DGrdLst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlMain.SuspendLayout()
        Me.PnlGrd.SuspendLayout()
        Me.PnlPayDesc.SuspendLayout()
        Me.PnlEntry.SuspendLayout()
        Me.PnlComEnt.SuspendLayout()
        Me.PnlMainEnt.SuspendLayout()
        Me.PnlComGrd.SuspendLayout()
        CType(Me.DGrdCommDet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlPayment.SuspendLayout()
        Me.PnlPayGrd.SuspendLayout()
        CType(Me.DGrdPay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlPayDet.SuspendLayout()
        Me.PnlRecpt.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.RosyBrown
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(794, 27)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "I N V O I C E"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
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
        Me.TxtSearch.Location = New System.Drawing.Point(11, 424)
        Me.TxtSearch.MaxLength = 35
        Me.TxtSearch.MaxValue = 999999999999999.0R
        Me.TxtSearch.MinValue = 0
        Me.TxtSearch.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtSearch.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.OpenHelpUp = False
        Me.TxtSearch.PinCode = False
        Me.TxtSearch.Size = New System.Drawing.Size(108, 21)
        Me.TxtSearch.TabIndex = 7
        Me.TxtSearch.TableName = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(11, 406)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Search"
        '
        'BtnQry
        '
        Me.BtnQry.BackColor = System.Drawing.Color.White
        Me.BtnQry.Location = New System.Drawing.Point(664, 404)
        Me.BtnQry.Name = "BtnQry"
        Me.BtnQry.Size = New System.Drawing.Size(54, 44)
        Me.BtnQry.TabIndex = 5
        Me.BtnQry.Text = "F9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Query"
        Me.BtnQry.UseVisualStyleBackColor = False
        '
        'BtnRem
        '
        Me.BtnRem.BackColor = System.Drawing.Color.White
        Me.BtnRem.Location = New System.Drawing.Point(418, 404)
        Me.BtnRem.Name = "BtnRem"
        Me.BtnRem.Size = New System.Drawing.Size(63, 44)
        Me.BtnRem.TabIndex = 3
        Me.BtnRem.Text = "F4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Remove"
        Me.BtnRem.UseVisualStyleBackColor = False
        '
        'BtnMod
        '
        Me.BtnMod.BackColor = System.Drawing.Color.White
        Me.BtnMod.Location = New System.Drawing.Point(358, 404)
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Size = New System.Drawing.Size(54, 44)
        Me.BtnMod.TabIndex = 2
        Me.BtnMod.Text = "F3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Modify"
        Me.BtnMod.UseVisualStyleBackColor = False
        '
        'BtnNew
        '
        Me.BtnNew.BackColor = System.Drawing.Color.White
        Me.BtnNew.Location = New System.Drawing.Point(298, 404)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(54, 44)
        Me.BtnNew.TabIndex = 1
        Me.BtnNew.Text = "F2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&New"
        Me.BtnNew.UseVisualStyleBackColor = False
        '
        'DGrdLst
        '
        Me.DGrdLst.AllowUserToAddRows = False
        Me.DGrdLst.BackgroundColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle11.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle11.BackColor = System.Drawing.Color.Lavender
        DataGridViewCellStyle11.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle11.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle11.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle11.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle11.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGrdLst.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle11
        Me.DGrdLst.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGrdLst.EnableHeadersVisualStyles = False
        Me.DGrdLst.Location = New System.Drawing.Point(9, 6)
        Me.DGrdLst.MultiSelect = False
        Me.DGrdLst.Name = "DGrdLst"
        Me.DGrdLst.RowHeadersVisible = False
        Me.DGrdLst.Size = New System.Drawing.Size(765, 329)
        Me.DGrdLst.TabIndex = 0
        '
        'PnlMain
        '
        Me.PnlMain.Controls.Add(Me.btnCmbExit)
        Me.PnlMain.Controls.Add(Me.BtnOk)
        Me.PnlMain.Controls.Add(Me.Label17)
        Me.PnlMain.Controls.Add(Me.ChkAll)
        Me.PnlMain.Controls.Add(Me.CmbSelYr)
        Me.PnlMain.Controls.Add(Me.PnlGrd)
        Me.PnlMain.Location = New System.Drawing.Point(3, 30)
        Me.PnlMain.Name = "PnlMain"
        Me.PnlMain.Size = New System.Drawing.Size(789, 499)
        Me.PnlMain.TabIndex = 9
        '
        'btnCmbExit
        '
        Me.btnCmbExit.BackColor = System.Drawing.Color.MistyRose
        Me.btnCmbExit.Location = New System.Drawing.Point(695, 9)
        Me.btnCmbExit.Name = "btnCmbExit"
        Me.btnCmbExit.Size = New System.Drawing.Size(82, 27)
        Me.btnCmbExit.TabIndex = 32
        Me.btnCmbExit.Text = "Esc.E&xit"
        Me.btnCmbExit.UseVisualStyleBackColor = False
        '
        'BtnOk
        '
        Me.BtnOk.BackColor = System.Drawing.Color.Honeydew
        Me.BtnOk.Location = New System.Drawing.Point(437, 9)
        Me.BtnOk.Name = "BtnOk"
        Me.BtnOk.Size = New System.Drawing.Size(101, 27)
        Me.BtnOk.TabIndex = 29
        Me.BtnOk.Text = "F5. Proceed"
        Me.BtnOk.UseVisualStyleBackColor = False
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(168, 13)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(99, 17)
        Me.Label17.TabIndex = 8
        Me.Label17.Text = "Financial Year"
        '
        'ChkAll
        '
        Me.ChkAll.AutoSize = True
        Me.ChkAll.Location = New System.Drawing.Point(12, 15)
        Me.ChkAll.Name = "ChkAll"
        Me.ChkAll.Size = New System.Drawing.Size(75, 19)
        Me.ChkAll.TabIndex = 31
        Me.ChkAll.Text = "Select All"
        Me.ChkAll.UseVisualStyleBackColor = True
        Me.ChkAll.Visible = False
        '
        'CmbSelYr
        '
        Me.CmbSelYr.BackColor = System.Drawing.Color.White
        Me.CmbSelYr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSelYr.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.CmbSelYr.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbSelYr.FormattingEnabled = True
        Me.CmbSelYr.Items.AddRange(New Object() {"2024-2025", "2023-2024", "2022-2023", "2021-2022", "2020-2021", "2019-2020", "2018-2019", "2017-2018", "2016-2017", "2015-2016", "2014-2015", "2013-2014", "2012-2013", "2011-2012", "2010-2011", "2009-2010", "2008-2009", "2007-2008"})
        Me.CmbSelYr.Location = New System.Drawing.Point(278, 9)
        Me.CmbSelYr.Name = "CmbSelYr"
        Me.CmbSelYr.Size = New System.Drawing.Size(143, 27)
        Me.CmbSelYr.TabIndex = 9
        '
        'PnlGrd
        '
        Me.PnlGrd.Controls.Add(Me.btnExit)
        Me.PnlGrd.Controls.Add(Me.BtnShowTot)
        Me.PnlGrd.Controls.Add(Me.BtnPrnt)
        Me.PnlGrd.Controls.Add(Me.BtnPayment)
        Me.PnlGrd.Controls.Add(Me.TxtSearch)
        Me.PnlGrd.Controls.Add(Me.Label3)
        Me.PnlGrd.Controls.Add(Me.BtnQry)
        Me.PnlGrd.Controls.Add(Me.DGrdLst)
        Me.PnlGrd.Controls.Add(Me.BtnNew)
        Me.PnlGrd.Controls.Add(Me.BtnRem)
        Me.PnlGrd.Controls.Add(Me.BtnMod)
        Me.PnlGrd.Controls.Add(Me.BtnTblPrnt)
        Me.PnlGrd.Controls.Add(Me.PnlPayDesc)
        Me.PnlGrd.Location = New System.Drawing.Point(3, 42)
        Me.PnlGrd.Name = "PnlGrd"
        Me.PnlGrd.Size = New System.Drawing.Size(782, 453)
        Me.PnlGrd.TabIndex = 30
        Me.PnlGrd.Visible = False
        '
        'btnExit
        '
        Me.btnExit.BackColor = System.Drawing.Color.White
        Me.btnExit.Location = New System.Drawing.Point(723, 404)
        Me.btnExit.Name = "btnExit"
        Me.btnExit.Size = New System.Drawing.Size(54, 44)
        Me.btnExit.TabIndex = 21
        Me.btnExit.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E&xit"
        Me.btnExit.UseVisualStyleBackColor = False
        '
        'BtnShowTot
        '
        Me.BtnShowTot.BackColor = System.Drawing.Color.White
        Me.BtnShowTot.Location = New System.Drawing.Point(145, 404)
        Me.BtnShowTot.Name = "BtnShowTot"
        Me.BtnShowTot.Size = New System.Drawing.Size(63, 44)
        Me.BtnShowTot.TabIndex = 20
        Me.BtnShowTot.Text = "Alt+F7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Total"
        Me.BtnShowTot.UseVisualStyleBackColor = False
        Me.BtnShowTot.Visible = False
        '
        'BtnPrnt
        '
        Me.BtnPrnt.BackColor = System.Drawing.Color.LemonChiffon
        Me.BtnPrnt.Location = New System.Drawing.Point(486, 404)
        Me.BtnPrnt.Name = "BtnPrnt"
        Me.BtnPrnt.Size = New System.Drawing.Size(88, 44)
        Me.BtnPrnt.TabIndex = 18
        Me.BtnPrnt.Text = "F7" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Invoice &Print"
        Me.BtnPrnt.UseVisualStyleBackColor = False
        '
        'BtnPayment
        '
        Me.BtnPayment.BackColor = System.Drawing.Color.Honeydew
        Me.BtnPayment.Location = New System.Drawing.Point(215, 404)
        Me.BtnPayment.Name = "BtnPayment"
        Me.BtnPayment.Size = New System.Drawing.Size(77, 44)
        Me.BtnPayment.TabIndex = 8
        Me.BtnPayment.Text = "F5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Payment"
        Me.BtnPayment.UseVisualStyleBackColor = False
        '
        'BtnTblPrnt
        '
        Me.BtnTblPrnt.BackColor = System.Drawing.Color.White
        Me.BtnTblPrnt.Location = New System.Drawing.Point(579, 404)
        Me.BtnTblPrnt.Name = "BtnTblPrnt"
        Me.BtnTblPrnt.Size = New System.Drawing.Size(80, 44)
        Me.BtnTblPrnt.TabIndex = 19
        Me.BtnTblPrnt.Text = "F8" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Invoice List"
        Me.BtnTblPrnt.UseVisualStyleBackColor = False
        '
        'PnlPayDesc
        '
        Me.PnlPayDesc.Controls.Add(Me.lblInvNumber)
        Me.PnlPayDesc.Controls.Add(Me.Label30)
        Me.PnlPayDesc.Controls.Add(Me.TxtRemAmt)
        Me.PnlPayDesc.Controls.Add(Me.Label29)
        Me.PnlPayDesc.Controls.Add(Me.TxtClrSTax)
        Me.PnlPayDesc.Controls.Add(Me.Label28)
        Me.PnlPayDesc.Controls.Add(Me.TxtClrAmt)
        Me.PnlPayDesc.Controls.Add(Me.Label27)
        Me.PnlPayDesc.Controls.Add(Me.TxtTotServTx)
        Me.PnlPayDesc.Controls.Add(Me.Label26)
        Me.PnlPayDesc.Controls.Add(Me.TxtInvTotAmt)
        Me.PnlPayDesc.Controls.Add(Me.Label24)
        Me.PnlPayDesc.Controls.Add(Me.Label31)
        Me.PnlPayDesc.Location = New System.Drawing.Point(0, 340)
        Me.PnlPayDesc.Name = "PnlPayDesc"
        Me.PnlPayDesc.Size = New System.Drawing.Size(784, 58)
        Me.PnlPayDesc.TabIndex = 17
        '
        'lblInvNumber
        '
        Me.lblInvNumber.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.lblInvNumber.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblInvNumber.ActiveForeColor = System.Drawing.Color.Black
        Me.lblInvNumber.AllowHelp = False
        Me.lblInvNumber.AllowsNegative = True
        Me.lblInvNumber.AllowsSpaces = True
        Me.lblInvNumber.AllowType = False
        Me.lblInvNumber.BackColor = System.Drawing.Color.LightCyan
        Me.lblInvNumber.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.lblInvNumber.CharCase = False
        Me.lblInvNumber.conStr = Nothing
        Me.lblInvNumber.DecimalsPlaces = CType(0, Short)
        Me.lblInvNumber.EnableHelpButton = False
        Me.lblInvNumber.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvNumber.ForeColor = System.Drawing.Color.Black
        Me.lblInvNumber.HasParentCntrl = True
        Me.lblInvNumber.HelpFieldName = ""
        Me.lblInvNumber.HelpImage = Nothing
        Me.lblInvNumber.HelpKeyField = ""
        Me.lblInvNumber.InActiveBackColor = System.Drawing.Color.White
        Me.lblInvNumber.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.lblInvNumber.InActiveForeColor = System.Drawing.Color.Black
        Me.lblInvNumber.Location = New System.Drawing.Point(24, 25)
        Me.lblInvNumber.MaxLength = 12
        Me.lblInvNumber.MaxValue = 999999999999999.0R
        Me.lblInvNumber.MinValue = 0
        Me.lblInvNumber.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.lblInvNumber.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.lblInvNumber.Name = "lblInvNumber"
        Me.lblInvNumber.OpenHelpUp = False
        Me.lblInvNumber.PinCode = False
        Me.lblInvNumber.ReadOnly = True
        Me.lblInvNumber.Size = New System.Drawing.Size(79, 21)
        Me.lblInvNumber.TabIndex = 224
        Me.lblInvNumber.TableName = ""
        Me.lblInvNumber.TabStop = False
        Me.lblInvNumber.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label30.Location = New System.Drawing.Point(8, 5)
        Me.Label30.Name = "Label30"
        Me.Label30.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label30.Size = New System.Drawing.Size(124, 50)
        Me.Label30.TabIndex = 223
        Me.Label30.Text = "Invoice No."
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TxtRemAmt
        '
        Me.TxtRemAmt.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRemAmt.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRemAmt.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRemAmt.AllowHelp = False
        Me.TxtRemAmt.AllowsNegative = True
        Me.TxtRemAmt.AllowsSpaces = True
        Me.TxtRemAmt.AllowType = False
        Me.TxtRemAmt.BackColor = System.Drawing.Color.MistyRose
        Me.TxtRemAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtRemAmt.CharCase = False
        Me.TxtRemAmt.conStr = Nothing
        Me.TxtRemAmt.DecimalsPlaces = CType(0, Short)
        Me.TxtRemAmt.EnableHelpButton = False
        Me.TxtRemAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRemAmt.ForeColor = System.Drawing.Color.Black
        Me.TxtRemAmt.HasParentCntrl = True
        Me.TxtRemAmt.HelpFieldName = ""
        Me.TxtRemAmt.HelpImage = Nothing
        Me.TxtRemAmt.HelpKeyField = ""
        Me.TxtRemAmt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRemAmt.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRemAmt.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRemAmt.Location = New System.Drawing.Point(680, 27)
        Me.TxtRemAmt.MaxLength = 12
        Me.TxtRemAmt.MaxValue = 999999999999999.0R
        Me.TxtRemAmt.MinValue = 0
        Me.TxtRemAmt.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtRemAmt.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtRemAmt.Name = "TxtRemAmt"
        Me.TxtRemAmt.OpenHelpUp = False
        Me.TxtRemAmt.PinCode = False
        Me.TxtRemAmt.ReadOnly = True
        Me.TxtRemAmt.Size = New System.Drawing.Size(73, 21)
        Me.TxtRemAmt.TabIndex = 222
        Me.TxtRemAmt.TableName = ""
        Me.TxtRemAmt.TabStop = False
        Me.TxtRemAmt.Text = "0"
        Me.TxtRemAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label29.Location = New System.Drawing.Point(664, 6)
        Me.Label29.Name = "Label29"
        Me.Label29.Padding = New System.Windows.Forms.Padding(0, 3, 0, 0)
        Me.Label29.Size = New System.Drawing.Size(107, 50)
        Me.Label29.TabIndex = 221
        Me.Label29.Text = "Amount Due"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TxtClrSTax
        '
        Me.TxtClrSTax.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtClrSTax.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClrSTax.ActiveForeColor = System.Drawing.Color.DarkGreen
        Me.TxtClrSTax.AllowHelp = False
        Me.TxtClrSTax.AllowsNegative = True
        Me.TxtClrSTax.AllowsSpaces = True
        Me.TxtClrSTax.AllowType = False
        Me.TxtClrSTax.BackColor = System.Drawing.Color.SeaShell
        Me.TxtClrSTax.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtClrSTax.CharCase = False
        Me.TxtClrSTax.conStr = Nothing
        Me.TxtClrSTax.DecimalsPlaces = CType(0, Short)
        Me.TxtClrSTax.EnableHelpButton = False
        Me.TxtClrSTax.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtClrSTax.ForeColor = System.Drawing.Color.DarkGreen
        Me.TxtClrSTax.HasParentCntrl = True
        Me.TxtClrSTax.HelpFieldName = ""
        Me.TxtClrSTax.HelpImage = Nothing
        Me.TxtClrSTax.HelpKeyField = ""
        Me.TxtClrSTax.InActiveBackColor = System.Drawing.Color.White
        Me.TxtClrSTax.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtClrSTax.InActiveForeColor = System.Drawing.Color.DarkGreen
        Me.TxtClrSTax.Location = New System.Drawing.Point(518, 32)
        Me.TxtClrSTax.MaxLength = 12
        Me.TxtClrSTax.MaxValue = 999999999999999.0R
        Me.TxtClrSTax.MinValue = 0
        Me.TxtClrSTax.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtClrSTax.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtClrSTax.Name = "TxtClrSTax"
        Me.TxtClrSTax.OpenHelpUp = False
        Me.TxtClrSTax.PinCode = False
        Me.TxtClrSTax.ReadOnly = True
        Me.TxtClrSTax.Size = New System.Drawing.Size(100, 21)
        Me.TxtClrSTax.TabIndex = 220
        Me.TxtClrSTax.TableName = ""
        Me.TxtClrSTax.TabStop = False
        Me.TxtClrSTax.Text = "0"
        Me.TxtClrSTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.BackColor = System.Drawing.Color.Transparent
        Me.Label28.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label28.Location = New System.Drawing.Point(439, 35)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(72, 15)
        Me.Label28.TabIndex = 219
        Me.Label28.Text = "Cleared Tax"
        '
        'TxtClrAmt
        '
        Me.TxtClrAmt.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtClrAmt.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClrAmt.ActiveForeColor = System.Drawing.Color.DarkGreen
        Me.TxtClrAmt.AllowHelp = False
        Me.TxtClrAmt.AllowsNegative = True
        Me.TxtClrAmt.AllowsSpaces = True
        Me.TxtClrAmt.AllowType = False
        Me.TxtClrAmt.BackColor = System.Drawing.Color.SeaShell
        Me.TxtClrAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtClrAmt.CharCase = False
        Me.TxtClrAmt.conStr = Nothing
        Me.TxtClrAmt.DecimalsPlaces = CType(0, Short)
        Me.TxtClrAmt.EnableHelpButton = False
        Me.TxtClrAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtClrAmt.ForeColor = System.Drawing.Color.DarkGreen
        Me.TxtClrAmt.HasParentCntrl = True
        Me.TxtClrAmt.HelpFieldName = ""
        Me.TxtClrAmt.HelpImage = Nothing
        Me.TxtClrAmt.HelpKeyField = ""
        Me.TxtClrAmt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtClrAmt.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtClrAmt.InActiveForeColor = System.Drawing.Color.DarkGreen
        Me.TxtClrAmt.Location = New System.Drawing.Point(322, 32)
        Me.TxtClrAmt.MaxLength = 12
        Me.TxtClrAmt.MaxValue = 999999999999999.0R
        Me.TxtClrAmt.MinValue = 0
        Me.TxtClrAmt.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtClrAmt.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtClrAmt.Name = "TxtClrAmt"
        Me.TxtClrAmt.OpenHelpUp = False
        Me.TxtClrAmt.PinCode = False
        Me.TxtClrAmt.ReadOnly = True
        Me.TxtClrAmt.Size = New System.Drawing.Size(97, 21)
        Me.TxtClrAmt.TabIndex = 218
        Me.TxtClrAmt.TableName = ""
        Me.TxtClrAmt.TabStop = False
        Me.TxtClrAmt.Text = "0"
        Me.TxtClrAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.BackColor = System.Drawing.Color.Transparent
        Me.Label27.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label27.Location = New System.Drawing.Point(176, 36)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(136, 15)
        Me.Label27.TabIndex = 217
        Me.Label27.Text = "Cleared Invoice Amount"
        '
        'TxtTotServTx
        '
        Me.TxtTotServTx.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtTotServTx.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotServTx.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtTotServTx.AllowHelp = False
        Me.TxtTotServTx.AllowsNegative = True
        Me.TxtTotServTx.AllowsSpaces = True
        Me.TxtTotServTx.AllowType = False
        Me.TxtTotServTx.BackColor = System.Drawing.Color.SeaShell
        Me.TxtTotServTx.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtTotServTx.CharCase = False
        Me.TxtTotServTx.conStr = Nothing
        Me.TxtTotServTx.DecimalsPlaces = CType(0, Short)
        Me.TxtTotServTx.EnableHelpButton = False
        Me.TxtTotServTx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTotServTx.ForeColor = System.Drawing.Color.Black
        Me.TxtTotServTx.HasParentCntrl = True
        Me.TxtTotServTx.HelpFieldName = ""
        Me.TxtTotServTx.HelpImage = Nothing
        Me.TxtTotServTx.HelpKeyField = ""
        Me.TxtTotServTx.InActiveBackColor = System.Drawing.Color.White
        Me.TxtTotServTx.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTotServTx.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtTotServTx.Location = New System.Drawing.Point(518, 6)
        Me.TxtTotServTx.MaxLength = 12
        Me.TxtTotServTx.MaxValue = 999999999999999.0R
        Me.TxtTotServTx.MinValue = 0
        Me.TxtTotServTx.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtTotServTx.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtTotServTx.Name = "TxtTotServTx"
        Me.TxtTotServTx.OpenHelpUp = False
        Me.TxtTotServTx.PinCode = False
        Me.TxtTotServTx.ReadOnly = True
        Me.TxtTotServTx.Size = New System.Drawing.Size(100, 21)
        Me.TxtTotServTx.TabIndex = 216
        Me.TxtTotServTx.TableName = ""
        Me.TxtTotServTx.TabStop = False
        Me.TxtTotServTx.Text = "0"
        Me.TxtTotServTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.BackColor = System.Drawing.Color.Transparent
        Me.Label26.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label26.Location = New System.Drawing.Point(439, 9)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(54, 15)
        Me.Label26.TabIndex = 215
        Me.Label26.Text = "Total Tax"
        '
        'TxtInvTotAmt
        '
        Me.TxtInvTotAmt.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtInvTotAmt.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtInvTotAmt.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtInvTotAmt.AllowHelp = False
        Me.TxtInvTotAmt.AllowsNegative = True
        Me.TxtInvTotAmt.AllowsSpaces = True
        Me.TxtInvTotAmt.AllowType = False
        Me.TxtInvTotAmt.BackColor = System.Drawing.Color.SeaShell
        Me.TxtInvTotAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtInvTotAmt.CharCase = False
        Me.TxtInvTotAmt.conStr = Nothing
        Me.TxtInvTotAmt.DecimalsPlaces = CType(0, Short)
        Me.TxtInvTotAmt.EnableHelpButton = False
        Me.TxtInvTotAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtInvTotAmt.ForeColor = System.Drawing.Color.Black
        Me.TxtInvTotAmt.HasParentCntrl = True
        Me.TxtInvTotAmt.HelpFieldName = ""
        Me.TxtInvTotAmt.HelpImage = Nothing
        Me.TxtInvTotAmt.HelpKeyField = ""
        Me.TxtInvTotAmt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtInvTotAmt.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtInvTotAmt.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtInvTotAmt.Location = New System.Drawing.Point(322, 6)
        Me.TxtInvTotAmt.MaxLength = 12
        Me.TxtInvTotAmt.MaxValue = 999999999999999.0R
        Me.TxtInvTotAmt.MinValue = 0
        Me.TxtInvTotAmt.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtInvTotAmt.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtInvTotAmt.Name = "TxtInvTotAmt"
        Me.TxtInvTotAmt.OpenHelpUp = False
        Me.TxtInvTotAmt.PinCode = False
        Me.TxtInvTotAmt.ReadOnly = True
        Me.TxtInvTotAmt.Size = New System.Drawing.Size(97, 21)
        Me.TxtInvTotAmt.TabIndex = 213
        Me.TxtInvTotAmt.TableName = ""
        Me.TxtInvTotAmt.TabStop = False
        Me.TxtInvTotAmt.Text = "0"
        Me.TxtInvTotAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label24.Location = New System.Drawing.Point(176, 10)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(118, 15)
        Me.Label24.TabIndex = 212
        Me.Label24.Text = "Total Invoice Amount"
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.BackColor = System.Drawing.Color.Transparent
        Me.Label31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label31.Location = New System.Drawing.Point(133, 20)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(26, 18)
        Me.Label31.TabIndex = 225
        Me.Label31.Text = ">>"
        '
        'PnlEntry
        '
        Me.PnlEntry.Controls.Add(Me.PnlComEnt)
        Me.PnlEntry.Controls.Add(Me.PnlMainEnt)
        Me.PnlEntry.Location = New System.Drawing.Point(3, 30)
        Me.PnlEntry.Name = "PnlEntry"
        Me.PnlEntry.Size = New System.Drawing.Size(789, 499)
        Me.PnlEntry.TabIndex = 8
        Me.PnlEntry.Visible = False
        '
        'PnlComEnt
        '
        Me.PnlComEnt.BackColor = System.Drawing.Color.White
        Me.PnlComEnt.Controls.Add(Me.TxtSTxAppl)
        Me.PnlComEnt.Controls.Add(Me.Label13)
        Me.PnlComEnt.Controls.Add(Me.Label18)
        Me.PnlComEnt.Controls.Add(Me.BtnPertHlp)
        Me.PnlComEnt.Controls.Add(Me.TxtPertAmt)
        Me.PnlComEnt.Controls.Add(Me.RdOth)
        Me.PnlComEnt.Controls.Add(Me.CmbPertYr)
        Me.PnlComEnt.Controls.Add(Me.RdAy)
        Me.PnlComEnt.Controls.Add(Me.RdFy)
        Me.PnlComEnt.Controls.Add(Me.TxtPert)
        Me.PnlComEnt.Controls.Add(Me.BtnCmBack)
        Me.PnlComEnt.Controls.Add(Me.Label12)
        Me.PnlComEnt.Controls.Add(Me.Label14)
        Me.PnlComEnt.Controls.Add(Me.Label15)
        Me.PnlComEnt.Controls.Add(Me.BtnCmSave)
        Me.PnlComEnt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.PnlComEnt.Location = New System.Drawing.Point(3, 333)
        Me.PnlComEnt.Name = "PnlComEnt"
        Me.PnlComEnt.Size = New System.Drawing.Size(779, 163)
        Me.PnlComEnt.TabIndex = 25
        '
        'TxtSTxAppl
        '
        Me.TxtSTxAppl.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtSTxAppl.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtSTxAppl.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtSTxAppl.AllowHelp = False
        Me.TxtSTxAppl.AllowsNegative = False
        Me.TxtSTxAppl.AllowsSpaces = True
        Me.TxtSTxAppl.AllowType = False
        Me.TxtSTxAppl.BackColor = System.Drawing.Color.White
        Me.TxtSTxAppl.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtSTxAppl.CharCase = False
        Me.TxtSTxAppl.conStr = Nothing
        Me.TxtSTxAppl.DecimalsPlaces = CType(0, Short)
        Me.TxtSTxAppl.EnableHelpButton = False
        Me.TxtSTxAppl.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtSTxAppl.ForeColor = System.Drawing.Color.Black
        Me.TxtSTxAppl.HasParentCntrl = True
        Me.TxtSTxAppl.HelpFieldName = ""
        Me.TxtSTxAppl.HelpImage = Nothing
        Me.TxtSTxAppl.HelpKeyField = ""
        Me.TxtSTxAppl.InActiveBackColor = System.Drawing.Color.White
        Me.TxtSTxAppl.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtSTxAppl.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtSTxAppl.Location = New System.Drawing.Point(308, 39)
        Me.TxtSTxAppl.MaxLength = 36
        Me.TxtSTxAppl.MaxValue = 999999999999999.0R
        Me.TxtSTxAppl.MinValue = 0
        Me.TxtSTxAppl.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtSTxAppl.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtSTxAppl.Name = "TxtSTxAppl"
        Me.TxtSTxAppl.OpenHelpUp = False
        Me.TxtSTxAppl.PinCode = False
        Me.TxtSTxAppl.Size = New System.Drawing.Size(43, 21)
        Me.TxtSTxAppl.TabIndex = 2
        Me.TxtSTxAppl.TableName = ""
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label13.Location = New System.Drawing.Point(123, 43)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(166, 15)
        Me.Label13.TabIndex = 209
        Me.Label13.Text = "SERVICE TAX APPLICABLE ?"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.BackColor = System.Drawing.Color.Transparent
        Me.Label18.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label18.Location = New System.Drawing.Point(123, 69)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 15)
        Me.Label18.TabIndex = 208
        Me.Label18.Text = "FOR PERIOD (if any)"
        '
        'BtnPertHlp
        '
        Me.BtnPertHlp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPertHlp.FlatAppearance.BorderSize = 0
        Me.BtnPertHlp.ForeColor = System.Drawing.Color.Black
        Me.BtnPertHlp.Location = New System.Drawing.Point(645, 10)
        Me.BtnPertHlp.Name = "BtnPertHlp"
        Me.BtnPertHlp.Size = New System.Drawing.Size(37, 22)
        Me.BtnPertHlp.Style = myTOOL.melraRel.MyButton.StylishButton.myStyle.Help
        Me.BtnPertHlp.TabIndex = 207
        Me.BtnPertHlp.TabStop = False
        Me.BtnPertHlp.Text = "F1"
        Me.BtnPertHlp.UseVisualStyleBackColor = False
        Me.BtnPertHlp.Visible = False
        '
        'TxtPertAmt
        '
        Me.TxtPertAmt.ActiveBackColor = System.Drawing.Color.MistyRose
        Me.TxtPertAmt.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPertAmt.ActiveForeColor = System.Drawing.Color.Navy
        Me.TxtPertAmt.AllowHelp = False
        Me.TxtPertAmt.AllowsNegative = False
        Me.TxtPertAmt.AllowsSpaces = True
        Me.TxtPertAmt.AllowType = False
        Me.TxtPertAmt.BackColor = System.Drawing.Color.MistyRose
        Me.TxtPertAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtPertAmt.CharCase = False
        Me.TxtPertAmt.conStr = Nothing
        Me.TxtPertAmt.DecimalsPlaces = CType(0, Short)
        Me.TxtPertAmt.EnableHelpButton = False
        Me.TxtPertAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPertAmt.ForeColor = System.Drawing.Color.Navy
        Me.TxtPertAmt.HasParentCntrl = True
        Me.TxtPertAmt.HelpFieldName = ""
        Me.TxtPertAmt.HelpImage = Nothing
        Me.TxtPertAmt.HelpKeyField = ""
        Me.TxtPertAmt.InActiveBackColor = System.Drawing.Color.MistyRose
        Me.TxtPertAmt.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPertAmt.InActiveForeColor = System.Drawing.Color.Navy
        Me.TxtPertAmt.Location = New System.Drawing.Point(308, 124)
        Me.TxtPertAmt.MaxLength = 11
        Me.TxtPertAmt.MaxValue = 999999999999999.0R
        Me.TxtPertAmt.MinValue = 0
        Me.TxtPertAmt.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtPertAmt.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtPertAmt.Name = "TxtPertAmt"
        Me.TxtPertAmt.OpenHelpUp = False
        Me.TxtPertAmt.PinCode = False
        Me.TxtPertAmt.Size = New System.Drawing.Size(108, 21)
        Me.TxtPertAmt.TabIndex = 7
        Me.TxtPertAmt.TableName = ""
        Me.TxtPertAmt.Text = "0"
        Me.TxtPertAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'RdOth
        '
        Me.RdOth.AutoSize = True
        Me.RdOth.ForeColor = System.Drawing.Color.Black
        Me.RdOth.Location = New System.Drawing.Point(435, 68)
        Me.RdOth.Name = "RdOth"
        Me.RdOth.Size = New System.Drawing.Size(77, 19)
        Me.RdOth.TabIndex = 5
        Me.RdOth.Text = "Any Other"
        Me.RdOth.UseVisualStyleBackColor = True
        '
        'CmbPertYr
        '
        Me.CmbPertYr.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmbPertYr.FormattingEnabled = True
        Me.CmbPertYr.Items.AddRange(New Object() {"", "2024-2025", "2023-2024", "2022-2023", "2021-2022", "2020-2021", "2019-2020", "2018-2019", "2017-2018", "2016-2017", "2015-2016", "2014-2015", "2013-2014", "2012-2013", "2011-2012", "2010-2011", "2009-2010", "2008-2009", "2007-2008", "2006-2007", "2005-2006", "2004-2005", "2003-2004", "2002-2003", "2001-2002", "2000-2001"})
        Me.CmbPertYr.Location = New System.Drawing.Point(308, 94)
        Me.CmbPertYr.Name = "CmbPertYr"
        Me.CmbPertYr.Size = New System.Drawing.Size(159, 23)
        Me.CmbPertYr.TabIndex = 6
        '
        'RdAy
        '
        Me.RdAy.AutoSize = True
        Me.RdAy.ForeColor = System.Drawing.Color.Black
        Me.RdAy.Location = New System.Drawing.Point(371, 68)
        Me.RdAy.Name = "RdAy"
        Me.RdAy.Size = New System.Drawing.Size(43, 19)
        Me.RdAy.TabIndex = 4
        Me.RdAy.Text = "A.Y."
        Me.RdAy.UseVisualStyleBackColor = True
        '
        'RdFy
        '
        Me.RdFy.AutoSize = True
        Me.RdFy.Checked = True
        Me.RdFy.ForeColor = System.Drawing.Color.Black
        Me.RdFy.Location = New System.Drawing.Point(308, 68)
        Me.RdFy.Name = "RdFy"
        Me.RdFy.Size = New System.Drawing.Size(42, 19)
        Me.RdFy.TabIndex = 3
        Me.RdFy.TabStop = True
        Me.RdFy.Text = "F.Y."
        Me.RdFy.UseVisualStyleBackColor = True
        '
        'TxtPert
        '
        Me.TxtPert.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPert.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPert.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPert.AllowHelp = False
        Me.TxtPert.AllowsNegative = False
        Me.TxtPert.AllowsSpaces = True
        Me.TxtPert.AllowType = False
        Me.TxtPert.BackColor = System.Drawing.Color.White
        Me.TxtPert.CharCase = True
        Me.TxtPert.conStr = Nothing
        Me.TxtPert.DecimalsPlaces = CType(0, Short)
        Me.TxtPert.EnableHelpButton = False
        Me.TxtPert.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPert.ForeColor = System.Drawing.Color.Black
        Me.TxtPert.HasParentCntrl = True
        Me.TxtPert.HelpFieldName = ""
        Me.TxtPert.HelpImage = Nothing
        Me.TxtPert.HelpKeyField = ""
        Me.TxtPert.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPert.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPert.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPert.Location = New System.Drawing.Point(308, 10)
        Me.TxtPert.MaxLength = 35
        Me.TxtPert.MaxValue = 999999999999999.0R
        Me.TxtPert.MinValue = 0
        Me.TxtPert.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtPert.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtPert.Name = "TxtPert"
        Me.TxtPert.OpenHelpUp = False
        Me.TxtPert.PinCode = False
        Me.TxtPert.ReadOnly = True
        Me.TxtPert.Size = New System.Drawing.Size(331, 21)
        Me.TxtPert.TabIndex = 1
        Me.TxtPert.TableName = ""
        '
        'BtnCmBack
        '
        Me.BtnCmBack.BackColor = System.Drawing.Color.MistyRose
        Me.BtnCmBack.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnCmBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCmBack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnCmBack.Location = New System.Drawing.Point(15, 101)
        Me.BtnCmBack.Name = "BtnCmBack"
        Me.BtnCmBack.Size = New System.Drawing.Size(59, 44)
        Me.BtnCmBack.TabIndex = 9
        Me.BtnCmBack.Text = "F6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnCmBack.UseVisualStyleBackColor = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label12.Location = New System.Drawing.Point(123, 127)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(57, 15)
        Me.Label12.TabIndex = 8
        Me.Label12.Text = "AMOUNT"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label14.Location = New System.Drawing.Point(123, 97)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(112, 15)
        Me.Label14.TabIndex = 7
        Me.Label14.Text = "YEAR / Other Detail"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label15.Location = New System.Drawing.Point(123, 13)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(89, 15)
        Me.Label15.TabIndex = 5
        Me.Label15.Text = "PARTICULARS"
        '
        'BtnCmSave
        '
        Me.BtnCmSave.BackColor = System.Drawing.Color.Honeydew
        Me.BtnCmSave.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnCmSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCmSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnCmSave.Location = New System.Drawing.Point(692, 100)
        Me.BtnCmSave.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnCmSave.Name = "BtnCmSave"
        Me.BtnCmSave.Size = New System.Drawing.Size(59, 44)
        Me.BtnCmSave.TabIndex = 8
        Me.BtnCmSave.Text = "F10." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Save"
        Me.BtnCmSave.UseVisualStyleBackColor = False
        '
        'PnlMainEnt
        '
        Me.PnlMainEnt.BackColor = System.Drawing.Color.White
        Me.PnlMainEnt.Controls.Add(Me.lblEntYear)
        Me.PnlMainEnt.Controls.Add(Me.TxtBNo)
        Me.PnlMainEnt.Controls.Add(Me.TxtRndOff)
        Me.PnlMainEnt.Controls.Add(Me.Label25)
        Me.PnlMainEnt.Controls.Add(Me.TxtSRt)
        Me.PnlMainEnt.Controls.Add(Me.Label11)
        Me.PnlMainEnt.Controls.Add(Me.TxtRem1)
        Me.PnlMainEnt.Controls.Add(Me.TxtRem2)
        Me.PnlMainEnt.Controls.Add(Me.Label19)
        Me.PnlMainEnt.Controls.Add(Me.BtnPrtyHlp)
        Me.PnlMainEnt.Controls.Add(Me.BtnBack)
        Me.PnlMainEnt.Controls.Add(Me.Label16)
        Me.PnlMainEnt.Controls.Add(Me.Label2)
        Me.PnlMainEnt.Controls.Add(Me.Label6)
        Me.PnlMainEnt.Controls.Add(Me.TxtGrsTot)
        Me.PnlMainEnt.Controls.Add(Me.Label5)
        Me.PnlMainEnt.Controls.Add(Me.TxtNetAmt)
        Me.PnlMainEnt.Controls.Add(Me.TxtBDate)
        Me.PnlMainEnt.Controls.Add(Me.Label7)
        Me.PnlMainEnt.Controls.Add(Me.Label8)
        Me.PnlMainEnt.Controls.Add(Me.Label10)
        Me.PnlMainEnt.Controls.Add(Me.TxtTotTx)
        Me.PnlMainEnt.Controls.Add(Me.BtnSave)
        Me.PnlMainEnt.Controls.Add(Me.TxtLess)
        Me.PnlMainEnt.Controls.Add(Me.TxtAdd)
        Me.PnlMainEnt.Controls.Add(Me.BtnPertDet)
        Me.PnlMainEnt.Controls.Add(Me.Label9)
        Me.PnlMainEnt.Controls.Add(Me.Label4)
        Me.PnlMainEnt.Controls.Add(Me.TxtCustNm)
        Me.PnlMainEnt.Controls.Add(Me.PnlComGrd)
        Me.PnlMainEnt.Location = New System.Drawing.Point(3, 9)
        Me.PnlMainEnt.Name = "PnlMainEnt"
        Me.PnlMainEnt.Size = New System.Drawing.Size(780, 482)
        Me.PnlMainEnt.TabIndex = 209
        '
        'lblEntYear
        '
        Me.lblEntYear.BackColor = System.Drawing.Color.WhiteSmoke
        Me.lblEntYear.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.lblEntYear.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEntYear.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.lblEntYear.Location = New System.Drawing.Point(613, 8)
        Me.lblEntYear.Name = "lblEntYear"
        Me.lblEntYear.Size = New System.Drawing.Size(155, 28)
        Me.lblEntYear.TabIndex = 212
        Me.lblEntYear.Text = "FY 2008-2009"
        Me.lblEntYear.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtBNo
        '
        Me.TxtBNo.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtBNo.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBNo.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtBNo.AllowHelp = False
        Me.TxtBNo.AllowsNegative = True
        Me.TxtBNo.AllowsSpaces = True
        Me.TxtBNo.AllowType = False
        Me.TxtBNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtBNo.CharCase = False
        Me.TxtBNo.conStr = Nothing
        Me.TxtBNo.DecimalsPlaces = CType(0, Short)
        Me.TxtBNo.EnableHelpButton = False
        Me.TxtBNo.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtBNo.ForeColor = System.Drawing.Color.Black
        Me.TxtBNo.HasParentCntrl = True
        Me.TxtBNo.HelpFieldName = ""
        Me.TxtBNo.HelpImage = Nothing
        Me.TxtBNo.HelpKeyField = ""
        Me.TxtBNo.InActiveBackColor = System.Drawing.Color.White
        Me.TxtBNo.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtBNo.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtBNo.Location = New System.Drawing.Point(237, 11)
        Me.TxtBNo.MaxLength = 15
        Me.TxtBNo.MaxValue = 999999999999999.0R
        Me.TxtBNo.MinValue = 0
        Me.TxtBNo.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtBNo.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtBNo.Name = "TxtBNo"
        Me.TxtBNo.OpenHelpUp = False
        Me.TxtBNo.PinCode = False
        Me.TxtBNo.Size = New System.Drawing.Size(100, 21)
        Me.TxtBNo.TabIndex = 0
        Me.TxtBNo.TableName = ""
        Me.TxtBNo.Text = "0"
        Me.TxtBNo.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtRndOff
        '
        Me.TxtRndOff.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRndOff.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRndOff.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRndOff.AllowHelp = False
        Me.TxtRndOff.AllowsNegative = False
        Me.TxtRndOff.AllowsSpaces = True
        Me.TxtRndOff.AllowType = False
        Me.TxtRndOff.BackColor = System.Drawing.Color.White
        Me.TxtRndOff.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtRndOff.CharCase = False
        Me.TxtRndOff.conStr = Nothing
        Me.TxtRndOff.DecimalsPlaces = CType(2, Short)
        Me.TxtRndOff.EnableHelpButton = False
        Me.TxtRndOff.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRndOff.ForeColor = System.Drawing.Color.Black
        Me.TxtRndOff.HasParentCntrl = True
        Me.TxtRndOff.HelpFieldName = ""
        Me.TxtRndOff.HelpImage = Nothing
        Me.TxtRndOff.HelpKeyField = ""
        Me.TxtRndOff.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRndOff.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRndOff.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRndOff.Location = New System.Drawing.Point(550, 432)
        Me.TxtRndOff.MaxLength = 12
        Me.TxtRndOff.MaxValue = 999999999999999.0R
        Me.TxtRndOff.MinValue = 0
        Me.TxtRndOff.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtRndOff.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtRndOff.Name = "TxtRndOff"
        Me.TxtRndOff.OpenHelpUp = False
        Me.TxtRndOff.PinCode = False
        Me.TxtRndOff.ReadOnly = True
        Me.TxtRndOff.Size = New System.Drawing.Size(129, 21)
        Me.TxtRndOff.TabIndex = 11
        Me.TxtRndOff.TableName = ""
        Me.TxtRndOff.TabStop = False
        Me.TxtRndOff.Text = "0"
        Me.TxtRndOff.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(380, 435)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(95, 15)
        Me.Label25.TabIndex = 211
        Me.Label25.Text = "ROUNDED OFF"
        '
        'TxtSRt
        '
        Me.TxtSRt.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtSRt.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSRt.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtSRt.AllowHelp = False
        Me.TxtSRt.AllowsNegative = False
        Me.TxtSRt.AllowsSpaces = True
        Me.TxtSRt.AllowType = False
        Me.TxtSRt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtSRt.CharCase = False
        Me.TxtSRt.conStr = Nothing
        Me.TxtSRt.DecimalsPlaces = CType(3, Short)
        Me.TxtSRt.EnableHelpButton = False
        Me.TxtSRt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtSRt.ForeColor = System.Drawing.Color.Black
        Me.TxtSRt.HasParentCntrl = True
        Me.TxtSRt.HelpFieldName = ""
        Me.TxtSRt.HelpImage = Nothing
        Me.TxtSRt.HelpKeyField = ""
        Me.TxtSRt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtSRt.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtSRt.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtSRt.Location = New System.Drawing.Point(460, 352)
        Me.TxtSRt.MaxLength = 7
        Me.TxtSRt.MaxValue = 999999999999999.0R
        Me.TxtSRt.MinValue = 0
        Me.TxtSRt.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtSRt.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtSRt.Name = "TxtSRt"
        Me.TxtSRt.OpenHelpUp = False
        Me.TxtSRt.PinCode = False
        Me.TxtSRt.Size = New System.Drawing.Size(60, 21)
        Me.TxtSRt.TabIndex = 7
        Me.TxtSRt.TableName = ""
        Me.TxtSRt.Text = "0"
        Me.TxtSRt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label11
        '
        Me.Label11.BackColor = System.Drawing.Color.WhiteSmoke
        Me.Label11.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label11.Location = New System.Drawing.Point(2, 102)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(777, 28)
        Me.Label11.TabIndex = 63
        Me.Label11.Text = "INVOICE PARTICULAR DETAILS"
        Me.Label11.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtRem1
        '
        Me.TxtRem1.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRem1.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRem1.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRem1.AllowHelp = False
        Me.TxtRem1.AllowsNegative = True
        Me.TxtRem1.AllowsSpaces = True
        Me.TxtRem1.AllowType = False
        Me.TxtRem1.CharCase = True
        Me.TxtRem1.conStr = Nothing
        Me.TxtRem1.DecimalsPlaces = CType(0, Short)
        Me.TxtRem1.EnableHelpButton = False
        Me.TxtRem1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRem1.ForeColor = System.Drawing.Color.Black
        Me.TxtRem1.HasParentCntrl = True
        Me.TxtRem1.HelpFieldName = ""
        Me.TxtRem1.HelpImage = Nothing
        Me.TxtRem1.HelpKeyField = ""
        Me.TxtRem1.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRem1.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRem1.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRem1.Location = New System.Drawing.Point(21, 358)
        Me.TxtRem1.MaxLength = 50
        Me.TxtRem1.MaxValue = 999999999999999.0R
        Me.TxtRem1.MinValue = 0
        Me.TxtRem1.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtRem1.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtRem1.Name = "TxtRem1"
        Me.TxtRem1.OpenHelpUp = False
        Me.TxtRem1.PinCode = False
        Me.TxtRem1.Size = New System.Drawing.Size(333, 21)
        Me.TxtRem1.TabIndex = 4
        Me.TxtRem1.TableName = ""
        '
        'TxtRem2
        '
        Me.TxtRem2.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRem2.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRem2.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRem2.AllowHelp = False
        Me.TxtRem2.AllowsNegative = True
        Me.TxtRem2.AllowsSpaces = True
        Me.TxtRem2.AllowType = False
        Me.TxtRem2.CharCase = True
        Me.TxtRem2.conStr = Nothing
        Me.TxtRem2.DecimalsPlaces = CType(0, Short)
        Me.TxtRem2.EnableHelpButton = False
        Me.TxtRem2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRem2.ForeColor = System.Drawing.Color.Black
        Me.TxtRem2.HasParentCntrl = True
        Me.TxtRem2.HelpFieldName = ""
        Me.TxtRem2.HelpImage = Nothing
        Me.TxtRem2.HelpKeyField = ""
        Me.TxtRem2.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRem2.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtRem2.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRem2.Location = New System.Drawing.Point(21, 384)
        Me.TxtRem2.MaxLength = 50
        Me.TxtRem2.MaxValue = 999999999999999.0R
        Me.TxtRem2.MinValue = 0
        Me.TxtRem2.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtRem2.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtRem2.Name = "TxtRem2"
        Me.TxtRem2.OpenHelpUp = False
        Me.TxtRem2.PinCode = False
        Me.TxtRem2.Size = New System.Drawing.Size(333, 21)
        Me.TxtRem2.TabIndex = 5
        Me.TxtRem2.TableName = ""
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(21, 337)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(96, 15)
        Me.Label19.TabIndex = 209
        Me.Label19.Text = "REMARK (if any)"
        '
        'BtnPrtyHlp
        '
        Me.BtnPrtyHlp.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.BtnPrtyHlp.FlatAppearance.BorderSize = 0
        Me.BtnPrtyHlp.ForeColor = System.Drawing.Color.Black
        Me.BtnPrtyHlp.Location = New System.Drawing.Point(649, 66)
        Me.BtnPrtyHlp.Name = "BtnPrtyHlp"
        Me.BtnPrtyHlp.Size = New System.Drawing.Size(37, 22)
        Me.BtnPrtyHlp.Style = myTOOL.melraRel.MyButton.StylishButton.myStyle.Help
        Me.BtnPrtyHlp.TabIndex = 208
        Me.BtnPrtyHlp.TabStop = False
        Me.BtnPrtyHlp.Text = "F1"
        Me.BtnPrtyHlp.UseVisualStyleBackColor = False
        Me.BtnPrtyHlp.Visible = False
        '
        'BtnBack
        '
        Me.BtnBack.BackColor = System.Drawing.Color.MistyRose
        Me.BtnBack.Location = New System.Drawing.Point(23, 425)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(54, 51)
        Me.BtnBack.TabIndex = 14
        Me.BtnBack.Text = "F6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnBack.UseVisualStyleBackColor = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(523, 355)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(21, 15)
        Me.Label16.TabIndex = 28
        Me.Label16.Text = "% "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(87, 69)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(111, 15)
        Me.Label2.TabIndex = 14
        Me.Label2.Text = "CUSTOMER NAME"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(380, 328)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(159, 15)
        Me.Label6.TabIndex = 16
        Me.Label6.Text = "GROSS TOTAL (Particulars)"
        '
        'TxtGrsTot
        '
        Me.TxtGrsTot.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtGrsTot.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtGrsTot.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtGrsTot.AllowHelp = False
        Me.TxtGrsTot.AllowsNegative = False
        Me.TxtGrsTot.AllowsSpaces = True
        Me.TxtGrsTot.AllowType = False
        Me.TxtGrsTot.BackColor = System.Drawing.Color.White
        Me.TxtGrsTot.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtGrsTot.CharCase = False
        Me.TxtGrsTot.conStr = Nothing
        Me.TxtGrsTot.DecimalsPlaces = CType(2, Short)
        Me.TxtGrsTot.EnableHelpButton = False
        Me.TxtGrsTot.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtGrsTot.ForeColor = System.Drawing.Color.Black
        Me.TxtGrsTot.HasParentCntrl = True
        Me.TxtGrsTot.HelpFieldName = ""
        Me.TxtGrsTot.HelpImage = Nothing
        Me.TxtGrsTot.HelpKeyField = ""
        Me.TxtGrsTot.InActiveBackColor = System.Drawing.Color.White
        Me.TxtGrsTot.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtGrsTot.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtGrsTot.Location = New System.Drawing.Point(550, 325)
        Me.TxtGrsTot.MaxLength = 12
        Me.TxtGrsTot.MaxValue = 999999999999999.0R
        Me.TxtGrsTot.MinValue = 0
        Me.TxtGrsTot.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtGrsTot.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtGrsTot.Name = "TxtGrsTot"
        Me.TxtGrsTot.OpenHelpUp = False
        Me.TxtGrsTot.PinCode = False
        Me.TxtGrsTot.ReadOnly = True
        Me.TxtGrsTot.Size = New System.Drawing.Size(129, 21)
        Me.TxtGrsTot.TabIndex = 6
        Me.TxtGrsTot.TableName = ""
        Me.TxtGrsTot.Text = "0"
        Me.TxtGrsTot.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(87, 14)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(76, 15)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "INVOICE NO"
        '
        'TxtNetAmt
        '
        Me.TxtNetAmt.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtNetAmt.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtNetAmt.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtNetAmt.AllowHelp = False
        Me.TxtNetAmt.AllowsNegative = False
        Me.TxtNetAmt.AllowsSpaces = True
        Me.TxtNetAmt.AllowType = False
        Me.TxtNetAmt.BackColor = System.Drawing.Color.Linen
        Me.TxtNetAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtNetAmt.CharCase = False
        Me.TxtNetAmt.conStr = Nothing
        Me.TxtNetAmt.DecimalsPlaces = CType(2, Short)
        Me.TxtNetAmt.EnableHelpButton = False
        Me.TxtNetAmt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtNetAmt.ForeColor = System.Drawing.Color.Black
        Me.TxtNetAmt.HasParentCntrl = True
        Me.TxtNetAmt.HelpFieldName = ""
        Me.TxtNetAmt.HelpImage = Nothing
        Me.TxtNetAmt.HelpKeyField = ""
        Me.TxtNetAmt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtNetAmt.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtNetAmt.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtNetAmt.Location = New System.Drawing.Point(550, 457)
        Me.TxtNetAmt.MaxLength = 12
        Me.TxtNetAmt.MaxValue = 999999999999999.0R
        Me.TxtNetAmt.MinValue = 0
        Me.TxtNetAmt.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtNetAmt.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtNetAmt.Name = "TxtNetAmt"
        Me.TxtNetAmt.OpenHelpUp = False
        Me.TxtNetAmt.PinCode = False
        Me.TxtNetAmt.ReadOnly = True
        Me.TxtNetAmt.Size = New System.Drawing.Size(129, 21)
        Me.TxtNetAmt.TabIndex = 12
        Me.TxtNetAmt.TableName = ""
        Me.TxtNetAmt.TabStop = False
        Me.TxtNetAmt.Text = "0"
        Me.TxtNetAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtBDate
        '
        Me.TxtBDate.ActiveBackColor = System.Drawing.Color.Yellow
        Me.TxtBDate.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBDate.ActiveForeColor = System.Drawing.Color.Red
        Me.TxtBDate.AllowBlank = True
        Me.TxtBDate.CalOnUp = False
        Me.TxtBDate.calVisible = False
        Me.TxtBDate.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtBDate.ForeColor = System.Drawing.Color.Black
        Me.TxtBDate.InActiveBackColor = System.Drawing.Color.White
        Me.TxtBDate.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtBDate.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtBDate.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.TxtBDate.Location = New System.Drawing.Point(237, 39)
        Me.TxtBDate.Mask = "00/00/0000"
        Me.TxtBDate.MaxDate = New Date(0)
        Me.TxtBDate.MinDate = New Date(0)
        Me.TxtBDate.Name = "TxtBDate"
        Me.TxtBDate.ShowCalButton = True
        Me.TxtBDate.Size = New System.Drawing.Size(100, 21)
        Me.TxtBDate.TabIndex = 1
        Me.TxtBDate.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.TxtBDate.ToolTipText = "Invalid Date !!"
        Me.TxtBDate.ValidatingType = GetType(Date)
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(380, 355)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(64, 15)
        Me.Label7.TabIndex = 18
        Me.Label7.Text = "SERV. TAX"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(380, 382)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(77, 15)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "ADD ( if any )"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(380, 460)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(134, 15)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "NET INVOICE AMOUNT"
        '
        'TxtTotTx
        '
        Me.TxtTotTx.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtTotTx.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTotTx.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtTotTx.AllowHelp = False
        Me.TxtTotTx.AllowsNegative = False
        Me.TxtTotTx.AllowsSpaces = True
        Me.TxtTotTx.AllowType = False
        Me.TxtTotTx.BackColor = System.Drawing.Color.White
        Me.TxtTotTx.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtTotTx.CharCase = False
        Me.TxtTotTx.conStr = Nothing
        Me.TxtTotTx.DecimalsPlaces = CType(2, Short)
        Me.TxtTotTx.EnableHelpButton = False
        Me.TxtTotTx.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTotTx.ForeColor = System.Drawing.Color.Black
        Me.TxtTotTx.HasParentCntrl = True
        Me.TxtTotTx.HelpFieldName = ""
        Me.TxtTotTx.HelpImage = Nothing
        Me.TxtTotTx.HelpKeyField = ""
        Me.TxtTotTx.InActiveBackColor = System.Drawing.Color.White
        Me.TxtTotTx.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtTotTx.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtTotTx.Location = New System.Drawing.Point(550, 352)
        Me.TxtTotTx.MaxLength = 12
        Me.TxtTotTx.MaxValue = 999999999999999.0R
        Me.TxtTotTx.MinValue = 0
        Me.TxtTotTx.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtTotTx.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtTotTx.Name = "TxtTotTx"
        Me.TxtTotTx.OpenHelpUp = False
        Me.TxtTotTx.PinCode = False
        Me.TxtTotTx.ReadOnly = True
        Me.TxtTotTx.Size = New System.Drawing.Size(129, 21)
        Me.TxtTotTx.TabIndex = 8
        Me.TxtTotTx.TableName = ""
        Me.TxtTotTx.Text = "0"
        Me.TxtTotTx.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnSave
        '
        Me.BtnSave.BackColor = System.Drawing.Color.Honeydew
        Me.BtnSave.Location = New System.Drawing.Point(692, 409)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(76, 67)
        Me.BtnSave.TabIndex = 13
        Me.BtnSave.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Save"
        Me.BtnSave.UseVisualStyleBackColor = False
        '
        'TxtLess
        '
        Me.TxtLess.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtLess.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLess.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtLess.AllowHelp = False
        Me.TxtLess.AllowsNegative = False
        Me.TxtLess.AllowsSpaces = True
        Me.TxtLess.AllowType = False
        Me.TxtLess.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtLess.CharCase = False
        Me.TxtLess.conStr = Nothing
        Me.TxtLess.DecimalsPlaces = CType(2, Short)
        Me.TxtLess.EnableHelpButton = False
        Me.TxtLess.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtLess.ForeColor = System.Drawing.Color.Black
        Me.TxtLess.HasParentCntrl = True
        Me.TxtLess.HelpFieldName = ""
        Me.TxtLess.HelpImage = Nothing
        Me.TxtLess.HelpKeyField = ""
        Me.TxtLess.InActiveBackColor = System.Drawing.Color.White
        Me.TxtLess.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtLess.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtLess.Location = New System.Drawing.Point(550, 406)
        Me.TxtLess.MaxLength = 12
        Me.TxtLess.MaxValue = 999999999999999.0R
        Me.TxtLess.MinValue = 0
        Me.TxtLess.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtLess.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtLess.Name = "TxtLess"
        Me.TxtLess.OpenHelpUp = False
        Me.TxtLess.PinCode = False
        Me.TxtLess.Size = New System.Drawing.Size(129, 21)
        Me.TxtLess.TabIndex = 10
        Me.TxtLess.TableName = ""
        Me.TxtLess.Text = "0"
        Me.TxtLess.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtAdd
        '
        Me.TxtAdd.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtAdd.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdd.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtAdd.AllowHelp = False
        Me.TxtAdd.AllowsNegative = False
        Me.TxtAdd.AllowsSpaces = True
        Me.TxtAdd.AllowType = False
        Me.TxtAdd.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtAdd.CharCase = False
        Me.TxtAdd.conStr = Nothing
        Me.TxtAdd.DecimalsPlaces = CType(2, Short)
        Me.TxtAdd.EnableHelpButton = False
        Me.TxtAdd.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtAdd.ForeColor = System.Drawing.Color.Black
        Me.TxtAdd.HasParentCntrl = True
        Me.TxtAdd.HelpFieldName = ""
        Me.TxtAdd.HelpImage = Nothing
        Me.TxtAdd.HelpKeyField = ""
        Me.TxtAdd.InActiveBackColor = System.Drawing.Color.White
        Me.TxtAdd.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtAdd.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtAdd.Location = New System.Drawing.Point(550, 379)
        Me.TxtAdd.MaxLength = 12
        Me.TxtAdd.MaxValue = 999999999999999.0R
        Me.TxtAdd.MinValue = 0
        Me.TxtAdd.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtAdd.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtAdd.Name = "TxtAdd"
        Me.TxtAdd.OpenHelpUp = False
        Me.TxtAdd.PinCode = False
        Me.TxtAdd.Size = New System.Drawing.Size(129, 21)
        Me.TxtAdd.TabIndex = 9
        Me.TxtAdd.TableName = ""
        Me.TxtAdd.Text = "0"
        Me.TxtAdd.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'BtnPertDet
        '
        Me.BtnPertDet.BackColor = System.Drawing.Color.LemonChiffon
        Me.BtnPertDet.Location = New System.Drawing.Point(158, 425)
        Me.BtnPertDet.Name = "BtnPertDet"
        Me.BtnPertDet.Size = New System.Drawing.Size(177, 51)
        Me.BtnPertDet.TabIndex = 3
        Me.BtnPertDet.Text = "F5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&PARTICULAR DETAILS"
        Me.BtnPertDet.UseVisualStyleBackColor = False
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(380, 409)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(83, 15)
        Me.Label9.TabIndex = 23
        Me.Label9.Text = "LESS ( if any )"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(87, 42)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 15)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "INVOICE DATE"
        '
        'TxtCustNm
        '
        Me.TxtCustNm.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtCustNm.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCustNm.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtCustNm.AllowHelp = False
        Me.TxtCustNm.AllowsNegative = False
        Me.TxtCustNm.AllowsSpaces = True
        Me.TxtCustNm.AllowType = False
        Me.TxtCustNm.BackColor = System.Drawing.Color.White
        Me.TxtCustNm.CharCase = True
        Me.TxtCustNm.conStr = Nothing
        Me.TxtCustNm.DecimalsPlaces = CType(0, Short)
        Me.TxtCustNm.EnableHelpButton = False
        Me.TxtCustNm.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCustNm.ForeColor = System.Drawing.Color.Black
        Me.TxtCustNm.HasParentCntrl = True
        Me.TxtCustNm.HelpFieldName = ""
        Me.TxtCustNm.HelpImage = Nothing
        Me.TxtCustNm.HelpKeyField = ""
        Me.TxtCustNm.InActiveBackColor = System.Drawing.Color.White
        Me.TxtCustNm.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtCustNm.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtCustNm.Location = New System.Drawing.Point(237, 66)
        Me.TxtCustNm.MaxLength = 35
        Me.TxtCustNm.MaxValue = 999999999999999.0R
        Me.TxtCustNm.MinValue = 0
        Me.TxtCustNm.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtCustNm.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtCustNm.Name = "TxtCustNm"
        Me.TxtCustNm.OpenHelpUp = False
        Me.TxtCustNm.PinCode = False
        Me.TxtCustNm.ReadOnly = True
        Me.TxtCustNm.Size = New System.Drawing.Size(406, 21)
        Me.TxtCustNm.TabIndex = 2
        Me.TxtCustNm.TableName = ""
        '
        'PnlComGrd
        '
        Me.PnlComGrd.Controls.Add(Me.BtnCmExt)
        Me.PnlComGrd.Controls.Add(Me.BtnCmRem)
        Me.PnlComGrd.Controls.Add(Me.BtnCmAdd)
        Me.PnlComGrd.Controls.Add(Me.BtnCmMod)
        Me.PnlComGrd.Controls.Add(Me.DGrdCommDet)
        Me.PnlComGrd.Location = New System.Drawing.Point(0, 133)
        Me.PnlComGrd.Name = "PnlComGrd"
        Me.PnlComGrd.Size = New System.Drawing.Size(780, 187)
        Me.PnlComGrd.TabIndex = 15
        '
        'BtnCmExt
        '
        Me.BtnCmExt.BackColor = System.Drawing.Color.White
        Me.BtnCmExt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmExt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmExt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnCmExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCmExt.Location = New System.Drawing.Point(692, 155)
        Me.BtnCmExt.Name = "BtnCmExt"
        Me.BtnCmExt.Size = New System.Drawing.Size(76, 29)
        Me.BtnCmExt.TabIndex = 4
        Me.BtnCmExt.Text = "Esc. &Back"
        Me.BtnCmExt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCmExt.UseVisualStyleBackColor = False
        '
        'BtnCmRem
        '
        Me.BtnCmRem.BackColor = System.Drawing.Color.White
        Me.BtnCmRem.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmRem.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmRem.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnCmRem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCmRem.Location = New System.Drawing.Point(692, 120)
        Me.BtnCmRem.Name = "BtnCmRem"
        Me.BtnCmRem.Size = New System.Drawing.Size(76, 29)
        Me.BtnCmRem.TabIndex = 3
        Me.BtnCmRem.Text = "F4. &Remove"
        Me.BtnCmRem.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCmRem.UseVisualStyleBackColor = False
        '
        'BtnCmAdd
        '
        Me.BtnCmAdd.BackColor = System.Drawing.Color.White
        Me.BtnCmAdd.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmAdd.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmAdd.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnCmAdd.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCmAdd.Location = New System.Drawing.Point(692, 50)
        Me.BtnCmAdd.Name = "BtnCmAdd"
        Me.BtnCmAdd.Size = New System.Drawing.Size(76, 29)
        Me.BtnCmAdd.TabIndex = 1
        Me.BtnCmAdd.Text = "F2. &New"
        Me.BtnCmAdd.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCmAdd.UseVisualStyleBackColor = False
        '
        'BtnCmMod
        '
        Me.BtnCmMod.BackColor = System.Drawing.Color.White
        Me.BtnCmMod.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmMod.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnCmMod.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnCmMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCmMod.Location = New System.Drawing.Point(692, 85)
        Me.BtnCmMod.Name = "BtnCmMod"
        Me.BtnCmMod.Size = New System.Drawing.Size(76, 29)
        Me.BtnCmMod.TabIndex = 2
        Me.BtnCmMod.Text = "F3. &Modify"
        Me.BtnCmMod.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCmMod.UseVisualStyleBackColor = False
        '
        'DGrdCommDet
        '
        Me.DGrdCommDet.AllowUserToAddRows = False
        Me.DGrdCommDet.AllowUserToDeleteRows = False
        Me.DGrdCommDet.AllowUserToOrderColumns = True
        Me.DGrdCommDet.AllowUserToResizeRows = False
        DataGridViewCellStyle13.BackColor = System.Drawing.Color.Linen
        DataGridViewCellStyle13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGrdCommDet.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle13
        Me.DGrdCommDet.BackgroundColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGrdCommDet.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.DGrdCommDet.ColumnHeadersHeight = 30
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGrdCommDet.DefaultCellStyle = DataGridViewCellStyle2
        Me.DGrdCommDet.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGrdCommDet.Location = New System.Drawing.Point(21, 3)
        Me.DGrdCommDet.Name = "DGrdCommDet"
        Me.DGrdCommDet.RowHeadersVisible = False
        Me.DGrdCommDet.RowHeadersWidth = 20
        Me.DGrdCommDet.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGrdCommDet.Size = New System.Drawing.Size(666, 181)
        Me.DGrdCommDet.TabIndex = 0
        '
        'PnlPayment
        '
        Me.PnlPayment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlPayment.Controls.Add(Me.TxtClrB)
        Me.PnlPayment.Controls.Add(Me.Label23)
        Me.PnlPayment.Controls.Add(Me.PnlPayGrd)
        Me.PnlPayment.Controls.Add(Me.PnlPayDet)
        Me.PnlPayment.Location = New System.Drawing.Point(164, 73)
        Me.PnlPayment.Name = "PnlPayment"
        Me.PnlPayment.Size = New System.Drawing.Size(485, 334)
        Me.PnlPayment.TabIndex = 31
        Me.PnlPayment.Visible = False
        '
        'TxtClrB
        '
        Me.TxtClrB.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtClrB.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtClrB.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtClrB.AllowHelp = False
        Me.TxtClrB.AllowsNegative = False
        Me.TxtClrB.AllowsSpaces = True
        Me.TxtClrB.AllowType = False
        Me.TxtClrB.BackColor = System.Drawing.Color.White
        Me.TxtClrB.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtClrB.CharCase = False
        Me.TxtClrB.conStr = Nothing
        Me.TxtClrB.DecimalsPlaces = CType(0, Short)
        Me.TxtClrB.EnableHelpButton = False
        Me.TxtClrB.ForeColor = System.Drawing.Color.Black
        Me.TxtClrB.HasParentCntrl = True
        Me.TxtClrB.HelpFieldName = ""
        Me.TxtClrB.HelpImage = Nothing
        Me.TxtClrB.HelpKeyField = ""
        Me.TxtClrB.InActiveBackColor = System.Drawing.Color.White
        Me.TxtClrB.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtClrB.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtClrB.Location = New System.Drawing.Point(407, 292)
        Me.TxtClrB.MaxLength = 36
        Me.TxtClrB.MaxValue = 999999999999999.0R
        Me.TxtClrB.MinValue = 0
        Me.TxtClrB.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtClrB.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtClrB.Name = "TxtClrB"
        Me.TxtClrB.OpenHelpUp = False
        Me.TxtClrB.PinCode = False
        Me.TxtClrB.Size = New System.Drawing.Size(31, 21)
        Me.TxtClrB.TabIndex = 10
        Me.TxtClrB.TableName = ""
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.BackColor = System.Drawing.Color.Transparent
        Me.Label23.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label23.Location = New System.Drawing.Point(153, 295)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(236, 15)
        Me.Label23.TabIndex = 5
        Me.Label23.Text = "IS THIS INVOICE CONSIDER AS CLEAR ?"
        '
        'PnlPayGrd
        '
        Me.PnlPayGrd.Controls.Add(Me.BtnPayExt)
        Me.PnlPayGrd.Controls.Add(Me.BtnPayRem)
        Me.PnlPayGrd.Controls.Add(Me.BtnPayNew)
        Me.PnlPayGrd.Controls.Add(Me.BtnPayMod)
        Me.PnlPayGrd.Controls.Add(Me.DGrdPay)
        Me.PnlPayGrd.Location = New System.Drawing.Point(12, 11)
        Me.PnlPayGrd.Name = "PnlPayGrd"
        Me.PnlPayGrd.Size = New System.Drawing.Size(462, 263)
        Me.PnlPayGrd.TabIndex = 16
        '
        'BtnPayExt
        '
        Me.BtnPayExt.BackColor = System.Drawing.Color.White
        Me.BtnPayExt.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPayExt.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPayExt.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPayExt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPayExt.Location = New System.Drawing.Point(379, 213)
        Me.BtnPayExt.Name = "BtnPayExt"
        Me.BtnPayExt.Size = New System.Drawing.Size(59, 44)
        Me.BtnPayExt.TabIndex = 9
        Me.BtnPayExt.Text = "Esc." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnPayExt.UseVisualStyleBackColor = False
        '
        'BtnPayRem
        '
        Me.BtnPayRem.BackColor = System.Drawing.Color.White
        Me.BtnPayRem.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPayRem.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPayRem.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPayRem.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPayRem.Location = New System.Drawing.Point(314, 213)
        Me.BtnPayRem.Name = "BtnPayRem"
        Me.BtnPayRem.Size = New System.Drawing.Size(59, 44)
        Me.BtnPayRem.TabIndex = 8
        Me.BtnPayRem.Text = "F4." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Remove"
        Me.BtnPayRem.UseVisualStyleBackColor = False
        '
        'BtnPayNew
        '
        Me.BtnPayNew.BackColor = System.Drawing.Color.White
        Me.BtnPayNew.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPayNew.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPayNew.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPayNew.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPayNew.Location = New System.Drawing.Point(184, 213)
        Me.BtnPayNew.Name = "BtnPayNew"
        Me.BtnPayNew.Size = New System.Drawing.Size(59, 44)
        Me.BtnPayNew.TabIndex = 6
        Me.BtnPayNew.Text = "F2." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&New"
        Me.BtnPayNew.UseVisualStyleBackColor = False
        '
        'BtnPayMod
        '
        Me.BtnPayMod.BackColor = System.Drawing.Color.White
        Me.BtnPayMod.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPayMod.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPayMod.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPayMod.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPayMod.Location = New System.Drawing.Point(249, 213)
        Me.BtnPayMod.Name = "BtnPayMod"
        Me.BtnPayMod.Size = New System.Drawing.Size(59, 44)
        Me.BtnPayMod.TabIndex = 7
        Me.BtnPayMod.Text = "F3." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Modify"
        Me.BtnPayMod.UseVisualStyleBackColor = False
        '
        'DGrdPay
        '
        Me.DGrdPay.AllowUserToAddRows = False
        Me.DGrdPay.AllowUserToDeleteRows = False
        Me.DGrdPay.AllowUserToOrderColumns = True
        Me.DGrdPay.AllowUserToResizeRows = False
        DataGridViewCellStyle9.BackColor = System.Drawing.Color.Linen
        DataGridViewCellStyle9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DGrdPay.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle9
        Me.DGrdPay.BackgroundColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle7.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle7.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle7.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle7.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle7.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGrdPay.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle7
        Me.DGrdPay.ColumnHeadersHeight = 30
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle8.BackColor = System.Drawing.Color.SeaShell
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DGrdPay.DefaultCellStyle = DataGridViewCellStyle8
        Me.DGrdPay.EditMode = System.Windows.Forms.DataGridViewEditMode.EditProgrammatically
        Me.DGrdPay.Location = New System.Drawing.Point(24, 8)
        Me.DGrdPay.Name = "DGrdPay"
        Me.DGrdPay.RowHeadersVisible = False
        Me.DGrdPay.RowHeadersWidth = 20
        Me.DGrdPay.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGrdPay.Size = New System.Drawing.Size(414, 199)
        Me.DGrdPay.TabIndex = 5
        '
        'PnlPayDet
        '
        Me.PnlPayDet.BackColor = System.Drawing.Color.Snow
        Me.PnlPayDet.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlPayDet.Controls.Add(Me.ChkSTxAuto)
        Me.PnlPayDet.Controls.Add(Me.BtnPaySave)
        Me.PnlPayDet.Controls.Add(Me.TxtPaySTax)
        Me.PnlPayDet.Controls.Add(Me.TxtPayAmt)
        Me.PnlPayDet.Controls.Add(Me.TxtPayDt)
        Me.PnlPayDet.Controls.Add(Me.Label20)
        Me.PnlPayDet.Controls.Add(Me.BtnPayBack)
        Me.PnlPayDet.Controls.Add(Me.Label21)
        Me.PnlPayDet.Controls.Add(Me.Label22)
        Me.PnlPayDet.ForeColor = System.Drawing.Color.Black
        Me.PnlPayDet.Location = New System.Drawing.Point(12, 138)
        Me.PnlPayDet.Name = "PnlPayDet"
        Me.PnlPayDet.Size = New System.Drawing.Size(462, 136)
        Me.PnlPayDet.TabIndex = 15
        Me.PnlPayDet.Visible = False
        '
        'ChkSTxAuto
        '
        Me.ChkSTxAuto.AutoSize = True
        Me.ChkSTxAuto.Location = New System.Drawing.Point(375, 50)
        Me.ChkSTxAuto.Name = "ChkSTxAuto"
        Me.ChkSTxAuto.Size = New System.Drawing.Size(50, 19)
        Me.ChkSTxAuto.TabIndex = 214
        Me.ChkSTxAuto.Text = "Auto"
        Me.ChkSTxAuto.UseVisualStyleBackColor = True
        '
        'BtnPaySave
        '
        Me.BtnPaySave.BackColor = System.Drawing.Color.White
        Me.BtnPaySave.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPaySave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPaySave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPaySave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPaySave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnPaySave.Location = New System.Drawing.Point(392, 79)
        Me.BtnPaySave.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnPaySave.Name = "BtnPaySave"
        Me.BtnPaySave.Size = New System.Drawing.Size(59, 44)
        Me.BtnPaySave.TabIndex = 213
        Me.BtnPaySave.Text = "F10." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Save"
        Me.BtnPaySave.UseVisualStyleBackColor = False
        '
        'TxtPaySTax
        '
        Me.TxtPaySTax.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPaySTax.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPaySTax.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPaySTax.AllowHelp = False
        Me.TxtPaySTax.AllowsNegative = True
        Me.TxtPaySTax.AllowsSpaces = True
        Me.TxtPaySTax.AllowType = False
        Me.TxtPaySTax.BackColor = System.Drawing.Color.White
        Me.TxtPaySTax.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtPaySTax.CharCase = False
        Me.TxtPaySTax.conStr = Nothing
        Me.TxtPaySTax.DecimalsPlaces = CType(0, Short)
        Me.TxtPaySTax.EnableHelpButton = False
        Me.TxtPaySTax.ForeColor = System.Drawing.Color.Black
        Me.TxtPaySTax.HasParentCntrl = True
        Me.TxtPaySTax.HelpFieldName = ""
        Me.TxtPaySTax.HelpImage = Nothing
        Me.TxtPaySTax.HelpKeyField = ""
        Me.TxtPaySTax.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPaySTax.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtPaySTax.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPaySTax.Location = New System.Drawing.Point(266, 79)
        Me.TxtPaySTax.MaxLength = 12
        Me.TxtPaySTax.MaxValue = 999999999999999.0R
        Me.TxtPaySTax.MinValue = 0
        Me.TxtPaySTax.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtPaySTax.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtPaySTax.Name = "TxtPaySTax"
        Me.TxtPaySTax.OpenHelpUp = False
        Me.TxtPaySTax.PinCode = False
        Me.TxtPaySTax.Size = New System.Drawing.Size(103, 21)
        Me.TxtPaySTax.TabIndex = 212
        Me.TxtPaySTax.TableName = ""
        Me.TxtPaySTax.Text = "0"
        Me.TxtPaySTax.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPayAmt
        '
        Me.TxtPayAmt.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPayAmt.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPayAmt.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPayAmt.AllowHelp = False
        Me.TxtPayAmt.AllowsNegative = True
        Me.TxtPayAmt.AllowsSpaces = True
        Me.TxtPayAmt.AllowType = False
        Me.TxtPayAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtPayAmt.CharCase = False
        Me.TxtPayAmt.conStr = Nothing
        Me.TxtPayAmt.DecimalsPlaces = CType(0, Short)
        Me.TxtPayAmt.EnableHelpButton = False
        Me.TxtPayAmt.ForeColor = System.Drawing.Color.Black
        Me.TxtPayAmt.HasParentCntrl = True
        Me.TxtPayAmt.HelpFieldName = ""
        Me.TxtPayAmt.HelpImage = Nothing
        Me.TxtPayAmt.HelpKeyField = ""
        Me.TxtPayAmt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPayAmt.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtPayAmt.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPayAmt.Location = New System.Drawing.Point(266, 48)
        Me.TxtPayAmt.MaxLength = 12
        Me.TxtPayAmt.MaxValue = 999999999999999.0R
        Me.TxtPayAmt.MinValue = 0
        Me.TxtPayAmt.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtPayAmt.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtPayAmt.Name = "TxtPayAmt"
        Me.TxtPayAmt.OpenHelpUp = False
        Me.TxtPayAmt.PinCode = False
        Me.TxtPayAmt.Size = New System.Drawing.Size(103, 21)
        Me.TxtPayAmt.TabIndex = 211
        Me.TxtPayAmt.TableName = ""
        Me.TxtPayAmt.Text = "0"
        Me.TxtPayAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtPayDt
        '
        Me.TxtPayDt.ActiveBackColor = System.Drawing.Color.Yellow
        Me.TxtPayDt.ActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtPayDt.ActiveForeColor = System.Drawing.Color.Red
        Me.TxtPayDt.AllowBlank = True
        Me.TxtPayDt.CalOnUp = False
        Me.TxtPayDt.calVisible = False
        Me.TxtPayDt.ForeColor = System.Drawing.Color.Black
        Me.TxtPayDt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPayDt.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtPayDt.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPayDt.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.TxtPayDt.Location = New System.Drawing.Point(266, 17)
        Me.TxtPayDt.Mask = "00/00/0000"
        Me.TxtPayDt.MaxDate = New Date(0)
        Me.TxtPayDt.MinDate = New Date(0)
        Me.TxtPayDt.Name = "TxtPayDt"
        Me.TxtPayDt.ShowCalButton = True
        Me.TxtPayDt.Size = New System.Drawing.Size(100, 21)
        Me.TxtPayDt.TabIndex = 210
        Me.TxtPayDt.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.TxtPayDt.ToolTipText = "Invalid Date !!"
        Me.TxtPayDt.ValidatingType = GetType(Date)
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label20.Location = New System.Drawing.Point(83, 20)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(37, 15)
        Me.Label20.TabIndex = 208
        Me.Label20.Text = "DATE"
        '
        'BtnPayBack
        '
        Me.BtnPayBack.BackColor = System.Drawing.Color.White
        Me.BtnPayBack.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPayBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPayBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnPayBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPayBack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnPayBack.Location = New System.Drawing.Point(7, 79)
        Me.BtnPayBack.Name = "BtnPayBack"
        Me.BtnPayBack.Size = New System.Drawing.Size(59, 44)
        Me.BtnPayBack.TabIndex = 62
        Me.BtnPayBack.Text = "F6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnPayBack.UseVisualStyleBackColor = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.BackColor = System.Drawing.Color.Transparent
        Me.Label21.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label21.Location = New System.Drawing.Point(83, 82)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(106, 30)
        Me.Label21.TabIndex = 8
        Me.Label21.Text = "TAX RECEIVED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(in above amount)"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.BackColor = System.Drawing.Color.Transparent
        Me.Label22.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label22.Location = New System.Drawing.Point(83, 51)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(159, 15)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "TOTAL AMOUNT RECEIVED"
        '
        'PnlRecpt
        '
        Me.PnlRecpt.BackColor = System.Drawing.Color.White
        Me.PnlRecpt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlRecpt.Controls.Add(Me.Label39)
        Me.PnlRecpt.Controls.Add(Me.TxtChqNo)
        Me.PnlRecpt.Controls.Add(Me.BtnRecBack)
        Me.PnlRecpt.Controls.Add(Me.Label36)
        Me.PnlRecpt.Controls.Add(Me.TxtRecBrch)
        Me.PnlRecpt.Controls.Add(Me.Label35)
        Me.PnlRecpt.Controls.Add(Me.TxtRecBnkNm)
        Me.PnlRecpt.Controls.Add(Me.Label34)
        Me.PnlRecpt.Controls.Add(Me.TxtRecNo)
        Me.PnlRecpt.Controls.Add(Me.Label33)
        Me.PnlRecpt.Controls.Add(Me.TxtRecDetails)
        Me.PnlRecpt.Controls.Add(Me.Label32)
        Me.PnlRecpt.Controls.Add(Me.ChkRecChq)
        Me.PnlRecpt.Controls.Add(Me.BtnRecSave)
        Me.PnlRecpt.Controls.Add(Me.TxtRecAmt)
        Me.PnlRecpt.Controls.Add(Me.TxtRecDt)
        Me.PnlRecpt.Controls.Add(Me.Label37)
        Me.PnlRecpt.Controls.Add(Me.Label38)
        Me.PnlRecpt.ForeColor = System.Drawing.Color.Black
        Me.PnlRecpt.Location = New System.Drawing.Point(148, 85)
        Me.PnlRecpt.Name = "PnlRecpt"
        Me.PnlRecpt.Size = New System.Drawing.Size(563, 319)
        Me.PnlRecpt.TabIndex = 33
        Me.PnlRecpt.Visible = False
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.BackColor = System.Drawing.Color.Transparent
        Me.Label39.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label39.Location = New System.Drawing.Point(46, 112)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(93, 15)
        Me.Label39.TabIndex = 225
        Me.Label39.Text = "PAYMENT TYPE"
        '
        'TxtChqNo
        '
        Me.TxtChqNo.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtChqNo.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtChqNo.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtChqNo.AllowHelp = False
        Me.TxtChqNo.AllowsNegative = True
        Me.TxtChqNo.AllowsSpaces = True
        Me.TxtChqNo.AllowType = False
        Me.TxtChqNo.BackColor = System.Drawing.Color.White
        Me.TxtChqNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtChqNo.CharCase = False
        Me.TxtChqNo.conStr = Nothing
        Me.TxtChqNo.DecimalsPlaces = CType(0, Short)
        Me.TxtChqNo.Enabled = False
        Me.TxtChqNo.EnableHelpButton = False
        Me.TxtChqNo.ForeColor = System.Drawing.Color.Black
        Me.TxtChqNo.HasParentCntrl = True
        Me.TxtChqNo.HelpFieldName = ""
        Me.TxtChqNo.HelpImage = Nothing
        Me.TxtChqNo.HelpKeyField = ""
        Me.TxtChqNo.InActiveBackColor = System.Drawing.Color.White
        Me.TxtChqNo.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtChqNo.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtChqNo.Location = New System.Drawing.Point(190, 190)
        Me.TxtChqNo.MaxLength = 25
        Me.TxtChqNo.MaxValue = 999999999999999.0R
        Me.TxtChqNo.MinValue = 0
        Me.TxtChqNo.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtChqNo.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtChqNo.Name = "TxtChqNo"
        Me.TxtChqNo.OpenHelpUp = False
        Me.TxtChqNo.PinCode = False
        Me.TxtChqNo.Size = New System.Drawing.Size(131, 21)
        Me.TxtChqNo.TabIndex = 6
        Me.TxtChqNo.TableName = ""
        '
        'BtnRecBack
        '
        Me.BtnRecBack.BackColor = System.Drawing.Color.Gainsboro
        Me.BtnRecBack.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnRecBack.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnRecBack.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnRecBack.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRecBack.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.BtnRecBack.Location = New System.Drawing.Point(19, 261)
        Me.BtnRecBack.Name = "BtnRecBack"
        Me.BtnRecBack.Size = New System.Drawing.Size(59, 44)
        Me.BtnRecBack.TabIndex = 224
        Me.BtnRecBack.Text = "F6." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnRecBack.UseVisualStyleBackColor = False
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.BackColor = System.Drawing.Color.Transparent
        Me.Label36.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label36.Location = New System.Drawing.Point(46, 193)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(116, 15)
        Me.Label36.TabIndex = 223
        Me.Label36.Text = "CHEQUE / D.D. NO."
        '
        'TxtRecBrch
        '
        Me.TxtRecBrch.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRecBrch.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRecBrch.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRecBrch.AllowHelp = False
        Me.TxtRecBrch.AllowsNegative = True
        Me.TxtRecBrch.AllowsSpaces = True
        Me.TxtRecBrch.AllowType = False
        Me.TxtRecBrch.BackColor = System.Drawing.Color.White
        Me.TxtRecBrch.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtRecBrch.CharCase = False
        Me.TxtRecBrch.conStr = Nothing
        Me.TxtRecBrch.DecimalsPlaces = CType(0, Short)
        Me.TxtRecBrch.Enabled = False
        Me.TxtRecBrch.EnableHelpButton = False
        Me.TxtRecBrch.ForeColor = System.Drawing.Color.Black
        Me.TxtRecBrch.HasParentCntrl = True
        Me.TxtRecBrch.HelpFieldName = ""
        Me.TxtRecBrch.HelpImage = Nothing
        Me.TxtRecBrch.HelpKeyField = ""
        Me.TxtRecBrch.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRecBrch.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtRecBrch.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRecBrch.Location = New System.Drawing.Point(190, 163)
        Me.TxtRecBrch.MaxLength = 50
        Me.TxtRecBrch.MaxValue = 999999999999999.0R
        Me.TxtRecBrch.MinValue = 0
        Me.TxtRecBrch.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtRecBrch.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtRecBrch.Name = "TxtRecBrch"
        Me.TxtRecBrch.OpenHelpUp = False
        Me.TxtRecBrch.PinCode = False
        Me.TxtRecBrch.Size = New System.Drawing.Size(321, 21)
        Me.TxtRecBrch.TabIndex = 5
        Me.TxtRecBrch.TableName = ""
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.BackColor = System.Drawing.Color.Transparent
        Me.Label35.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label35.Location = New System.Drawing.Point(46, 166)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(94, 15)
        Me.Label35.TabIndex = 221
        Me.Label35.Text = "BRANCH NAME"
        '
        'TxtRecBnkNm
        '
        Me.TxtRecBnkNm.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRecBnkNm.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRecBnkNm.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRecBnkNm.AllowHelp = False
        Me.TxtRecBnkNm.AllowsNegative = True
        Me.TxtRecBnkNm.AllowsSpaces = True
        Me.TxtRecBnkNm.AllowType = False
        Me.TxtRecBnkNm.BackColor = System.Drawing.Color.White
        Me.TxtRecBnkNm.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtRecBnkNm.CharCase = False
        Me.TxtRecBnkNm.conStr = Nothing
        Me.TxtRecBnkNm.DecimalsPlaces = CType(0, Short)
        Me.TxtRecBnkNm.Enabled = False
        Me.TxtRecBnkNm.EnableHelpButton = False
        Me.TxtRecBnkNm.ForeColor = System.Drawing.Color.Black
        Me.TxtRecBnkNm.HasParentCntrl = True
        Me.TxtRecBnkNm.HelpFieldName = ""
        Me.TxtRecBnkNm.HelpImage = Nothing
        Me.TxtRecBnkNm.HelpKeyField = ""
        Me.TxtRecBnkNm.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRecBnkNm.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtRecBnkNm.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRecBnkNm.Location = New System.Drawing.Point(190, 136)
        Me.TxtRecBnkNm.MaxLength = 50
        Me.TxtRecBnkNm.MaxValue = 999999999999999.0R
        Me.TxtRecBnkNm.MinValue = 0
        Me.TxtRecBnkNm.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtRecBnkNm.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtRecBnkNm.Name = "TxtRecBnkNm"
        Me.TxtRecBnkNm.OpenHelpUp = False
        Me.TxtRecBnkNm.PinCode = False
        Me.TxtRecBnkNm.Size = New System.Drawing.Size(321, 21)
        Me.TxtRecBnkNm.TabIndex = 4
        Me.TxtRecBnkNm.TableName = ""
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.BackColor = System.Drawing.Color.Transparent
        Me.Label34.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label34.Location = New System.Drawing.Point(46, 139)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(75, 15)
        Me.Label34.TabIndex = 219
        Me.Label34.Text = "BANK NAME"
        '
        'TxtRecNo
        '
        Me.TxtRecNo.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRecNo.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRecNo.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRecNo.AllowHelp = False
        Me.TxtRecNo.AllowsNegative = True
        Me.TxtRecNo.AllowsSpaces = True
        Me.TxtRecNo.AllowType = False
        Me.TxtRecNo.BackColor = System.Drawing.Color.White
        Me.TxtRecNo.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtRecNo.CharCase = False
        Me.TxtRecNo.conStr = Nothing
        Me.TxtRecNo.DecimalsPlaces = CType(0, Short)
        Me.TxtRecNo.EnableHelpButton = False
        Me.TxtRecNo.ForeColor = System.Drawing.Color.Black
        Me.TxtRecNo.HasParentCntrl = True
        Me.TxtRecNo.HelpFieldName = ""
        Me.TxtRecNo.HelpImage = Nothing
        Me.TxtRecNo.HelpKeyField = ""
        Me.TxtRecNo.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRecNo.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtRecNo.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRecNo.Location = New System.Drawing.Point(190, 18)
        Me.TxtRecNo.MaxLength = 15
        Me.TxtRecNo.MaxValue = 999999999999999.0R
        Me.TxtRecNo.MinValue = 0
        Me.TxtRecNo.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtRecNo.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtRecNo.Name = "TxtRecNo"
        Me.TxtRecNo.OpenHelpUp = False
        Me.TxtRecNo.PinCode = False
        Me.TxtRecNo.Size = New System.Drawing.Size(118, 21)
        Me.TxtRecNo.TabIndex = 1
        Me.TxtRecNo.TableName = ""
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.BackColor = System.Drawing.Color.Transparent
        Me.Label33.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label33.Location = New System.Drawing.Point(46, 21)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(83, 15)
        Me.Label33.TabIndex = 217
        Me.Label33.Text = "RECEIPT NO."
        '
        'TxtRecDetails
        '
        Me.TxtRecDetails.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRecDetails.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRecDetails.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRecDetails.AllowHelp = False
        Me.TxtRecDetails.AllowsNegative = True
        Me.TxtRecDetails.AllowsSpaces = True
        Me.TxtRecDetails.AllowType = False
        Me.TxtRecDetails.BackColor = System.Drawing.Color.White
        Me.TxtRecDetails.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtRecDetails.CharCase = False
        Me.TxtRecDetails.conStr = Nothing
        Me.TxtRecDetails.DecimalsPlaces = CType(0, Short)
        Me.TxtRecDetails.EnableHelpButton = False
        Me.TxtRecDetails.ForeColor = System.Drawing.Color.Black
        Me.TxtRecDetails.HasParentCntrl = True
        Me.TxtRecDetails.HelpFieldName = ""
        Me.TxtRecDetails.HelpImage = Nothing
        Me.TxtRecDetails.HelpKeyField = ""
        Me.TxtRecDetails.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRecDetails.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtRecDetails.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRecDetails.Location = New System.Drawing.Point(190, 225)
        Me.TxtRecDetails.MaxLength = 50
        Me.TxtRecDetails.MaxValue = 999999999999999.0R
        Me.TxtRecDetails.MinValue = 0
        Me.TxtRecDetails.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.SmallSpecialChar
        Me.TxtRecDetails.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtRecDetails.Name = "TxtRecDetails"
        Me.TxtRecDetails.OpenHelpUp = False
        Me.TxtRecDetails.PinCode = False
        Me.TxtRecDetails.Size = New System.Drawing.Size(321, 21)
        Me.TxtRecDetails.TabIndex = 7
        Me.TxtRecDetails.TableName = ""
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.BackColor = System.Drawing.Color.Transparent
        Me.Label32.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label32.Location = New System.Drawing.Point(46, 229)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(55, 15)
        Me.Label32.TabIndex = 215
        Me.Label32.Text = "DETAILS"
        '
        'ChkRecChq
        '
        Me.ChkRecChq.AutoSize = True
        Me.ChkRecChq.Location = New System.Drawing.Point(190, 110)
        Me.ChkRecChq.Name = "ChkRecChq"
        Me.ChkRecChq.Size = New System.Drawing.Size(86, 19)
        Me.ChkRecChq.TabIndex = 214
        Me.ChkRecChq.Text = "By Cheque"
        Me.ChkRecChq.UseVisualStyleBackColor = True
        '
        'BtnRecSave
        '
        Me.BtnRecSave.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BtnRecSave.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnRecSave.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnRecSave.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.BtnRecSave.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnRecSave.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.BtnRecSave.Location = New System.Drawing.Point(487, 261)
        Me.BtnRecSave.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnRecSave.Name = "BtnRecSave"
        Me.BtnRecSave.Size = New System.Drawing.Size(59, 44)
        Me.BtnRecSave.TabIndex = 8
        Me.BtnRecSave.Text = "F10." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Save"
        Me.BtnRecSave.UseVisualStyleBackColor = False
        '
        'TxtRecAmt
        '
        Me.TxtRecAmt.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRecAmt.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRecAmt.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRecAmt.AllowHelp = False
        Me.TxtRecAmt.AllowsNegative = True
        Me.TxtRecAmt.AllowsSpaces = True
        Me.TxtRecAmt.AllowType = False
        Me.TxtRecAmt.BackColor = System.Drawing.Color.White
        Me.TxtRecAmt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtRecAmt.CharCase = False
        Me.TxtRecAmt.conStr = Nothing
        Me.TxtRecAmt.DecimalsPlaces = CType(0, Short)
        Me.TxtRecAmt.EnableHelpButton = False
        Me.TxtRecAmt.ForeColor = System.Drawing.Color.Black
        Me.TxtRecAmt.HasParentCntrl = True
        Me.TxtRecAmt.HelpFieldName = ""
        Me.TxtRecAmt.HelpImage = Nothing
        Me.TxtRecAmt.HelpKeyField = ""
        Me.TxtRecAmt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRecAmt.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtRecAmt.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRecAmt.Location = New System.Drawing.Point(190, 76)
        Me.TxtRecAmt.MaxLength = 12
        Me.TxtRecAmt.MaxValue = 999999999999999.0R
        Me.TxtRecAmt.MinValue = 0
        Me.TxtRecAmt.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.Number
        Me.TxtRecAmt.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Indian
        Me.TxtRecAmt.Name = "TxtRecAmt"
        Me.TxtRecAmt.OpenHelpUp = False
        Me.TxtRecAmt.PinCode = False
        Me.TxtRecAmt.Size = New System.Drawing.Size(103, 21)
        Me.TxtRecAmt.TabIndex = 3
        Me.TxtRecAmt.TableName = ""
        Me.TxtRecAmt.Text = "0"
        Me.TxtRecAmt.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'TxtRecDt
        '
        Me.TxtRecDt.ActiveBackColor = System.Drawing.Color.Yellow
        Me.TxtRecDt.ActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtRecDt.ActiveForeColor = System.Drawing.Color.Red
        Me.TxtRecDt.AllowBlank = True
        Me.TxtRecDt.BackColor = System.Drawing.Color.White
        Me.TxtRecDt.CalOnUp = False
        Me.TxtRecDt.calVisible = False
        Me.TxtRecDt.ForeColor = System.Drawing.Color.Black
        Me.TxtRecDt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRecDt.InActiveFont = New System.Drawing.Font("Arial", 9.0!)
        Me.TxtRecDt.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRecDt.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.TxtRecDt.Location = New System.Drawing.Point(190, 47)
        Me.TxtRecDt.Mask = "00/00/0000"
        Me.TxtRecDt.MaxDate = New Date(0)
        Me.TxtRecDt.MinDate = New Date(0)
        Me.TxtRecDt.Name = "TxtRecDt"
        Me.TxtRecDt.ShowCalButton = True
        Me.TxtRecDt.Size = New System.Drawing.Size(103, 21)
        Me.TxtRecDt.TabIndex = 2
        Me.TxtRecDt.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        Me.TxtRecDt.ToolTipText = "Invalid Date !!"
        Me.TxtRecDt.ValidatingType = GetType(Date)
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.BackColor = System.Drawing.Color.Transparent
        Me.Label37.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label37.Location = New System.Drawing.Point(46, 50)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(37, 15)
        Me.Label37.TabIndex = 208
        Me.Label37.Text = "DATE"
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.BackColor = System.Drawing.Color.Transparent
        Me.Label38.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(64, Byte), Integer))
        Me.Label38.Location = New System.Drawing.Point(46, 79)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(121, 15)
        Me.Label38.TabIndex = 7
        Me.Label38.Text = "AMOUNT RECEIVED"
        '
        'BillInv
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(794, 530)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PnlMain)
        Me.Controls.Add(Me.PnlRecpt)
        Me.Controls.Add(Me.PnlPayment)
        Me.Controls.Add(Me.PnlEntry)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "BillInv"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.DGrdLst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlMain.ResumeLayout(False)
        Me.PnlMain.PerformLayout()
        Me.PnlGrd.ResumeLayout(False)
        Me.PnlGrd.PerformLayout()
        Me.PnlPayDesc.ResumeLayout(False)
        Me.PnlPayDesc.PerformLayout()
        Me.PnlEntry.ResumeLayout(False)
        Me.PnlComEnt.ResumeLayout(False)
        Me.PnlComEnt.PerformLayout()
        Me.PnlMainEnt.ResumeLayout(False)
        Me.PnlMainEnt.PerformLayout()
        Me.PnlComGrd.ResumeLayout(False)
        CType(Me.DGrdCommDet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlPayment.ResumeLayout(False)
        Me.PnlPayment.PerformLayout()
        Me.PnlPayGrd.ResumeLayout(False)
        CType(Me.DGrdPay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlPayDet.ResumeLayout(False)
        Me.PnlPayDet.PerformLayout()
        Me.PnlRecpt.ResumeLayout(False)
        Me.PnlRecpt.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
