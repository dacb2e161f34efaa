<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class PrintColSet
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Me.BtnEntry = New System.Windows.Forms.Button
        Me.PnlEntry = New System.Windows.Forms.Panel
        Me.TxtRepHead = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.TxtRepHead2 = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.TxtRepHead3 = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label1 = New System.Windows.Forms.Label
        Me.TxtFlName = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.CmbFlLst = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.ChlColAll = New System.Windows.Forms.CheckBox
        Me.LblStrTy = New System.Windows.Forms.Label
        Me.LblStrLen = New System.Windows.Forms.Label
        Me.BtnPrntBack = New System.Windows.Forms.Button
        Me.BtnPrntOk = New System.Windows.Forms.Button
        Me.DGrdColLst = New System.Windows.Forms.DataGridView
        Me.ColSel = New System.Windows.Forms.DataGridViewCheckBoxColumn
        Me.ColNm = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColWdth = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColPrnInd = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.ColHead = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Label3 = New System.Windows.Forms.Label
        Me.pnlSave = New System.Windows.Forms.Panel
        Me.btnSaveFormat = New System.Windows.Forms.Button
        Me.Label2 = New System.Windows.Forms.Label
        Me.btnGrid = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.PnlEntry.SuspendLayout()
        CType(Me.DGrdColLst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.pnlSave.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnEntry
        '
        Me.BtnEntry.Location = New System.Drawing.Point(345, 2)
        Me.BtnEntry.Name = "BtnEntry"
        Me.BtnEntry.Size = New System.Drawing.Size(35, 25)
        Me.BtnEntry.TabIndex = 3
        Me.BtnEntry.Text = "F2"
        Me.BtnEntry.UseMnemonic = False
        Me.BtnEntry.UseVisualStyleBackColor = True
        '
        'PnlEntry
        '
        Me.PnlEntry.BackColor = System.Drawing.Color.Linen
        Me.PnlEntry.Controls.Add(Me.BtnEntry)
        Me.PnlEntry.Controls.Add(Me.TxtRepHead)
        Me.PnlEntry.Controls.Add(Me.TxtRepHead2)
        Me.PnlEntry.Controls.Add(Me.TxtRepHead3)
        Me.PnlEntry.Controls.Add(Me.Label1)
        Me.PnlEntry.Location = New System.Drawing.Point(115, 366)
        Me.PnlEntry.Name = "PnlEntry"
        Me.PnlEntry.Size = New System.Drawing.Size(383, 137)
        Me.PnlEntry.TabIndex = 4
        '
        'TxtRepHead
        '
        Me.TxtRepHead.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRepHead.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtRepHead.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRepHead.AllowHelp = False
        Me.TxtRepHead.AllowsNegative = False
        Me.TxtRepHead.AllowsSpaces = True
        Me.TxtRepHead.AllowType = False
        Me.TxtRepHead.BackColor = System.Drawing.Color.White
        Me.TxtRepHead.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtRepHead.CharCase = False
        Me.TxtRepHead.conStr = Nothing
        Me.TxtRepHead.DecimalsPlaces = CType(0, Short)
        Me.TxtRepHead.EnableHelpButton = False
        Me.TxtRepHead.ForeColor = System.Drawing.Color.Black
        Me.TxtRepHead.HasParentCntrl = True
        Me.TxtRepHead.HelpFieldName = ""
        Me.TxtRepHead.HelpImage = Nothing
        Me.TxtRepHead.HelpKeyField = ""
        Me.TxtRepHead.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRepHead.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtRepHead.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRepHead.Location = New System.Drawing.Point(25, 48)
        Me.TxtRepHead.MaxLength = 78
        Me.TxtRepHead.MaxValue = 999999999999999.0R
        Me.TxtRepHead.MinValue = 0
        Me.TxtRepHead.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.ON1
        Me.TxtRepHead.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.ON1
        Me.TxtRepHead.Name = "TxtRepHead"
        Me.TxtRepHead.OpenHelpUp = False
        Me.TxtRepHead.PinCode = False
        Me.TxtRepHead.Size = New System.Drawing.Size(344, 20)
        Me.TxtRepHead.TabIndex = 5
        Me.TxtRepHead.TableName = ""
        '
        'TxtRepHead2
        '
        Me.TxtRepHead2.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRepHead2.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtRepHead2.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRepHead2.AllowHelp = False
        Me.TxtRepHead2.AllowsNegative = False
        Me.TxtRepHead2.AllowsSpaces = True
        Me.TxtRepHead2.AllowType = False
        Me.TxtRepHead2.BackColor = System.Drawing.Color.White
        Me.TxtRepHead2.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtRepHead2.CharCase = False
        Me.TxtRepHead2.conStr = Nothing
        Me.TxtRepHead2.DecimalsPlaces = CType(0, Short)
        Me.TxtRepHead2.EnableHelpButton = False
        Me.TxtRepHead2.ForeColor = System.Drawing.Color.Black
        Me.TxtRepHead2.HasParentCntrl = True
        Me.TxtRepHead2.HelpFieldName = ""
        Me.TxtRepHead2.HelpImage = Nothing
        Me.TxtRepHead2.HelpKeyField = ""
        Me.TxtRepHead2.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRepHead2.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtRepHead2.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRepHead2.Location = New System.Drawing.Point(25, 74)
        Me.TxtRepHead2.MaxLength = 78
        Me.TxtRepHead2.MaxValue = 999999999999999.0R
        Me.TxtRepHead2.MinValue = 0
        Me.TxtRepHead2.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.ON1
        Me.TxtRepHead2.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.ON1
        Me.TxtRepHead2.Name = "TxtRepHead2"
        Me.TxtRepHead2.OpenHelpUp = False
        Me.TxtRepHead2.PinCode = False
        Me.TxtRepHead2.Size = New System.Drawing.Size(344, 20)
        Me.TxtRepHead2.TabIndex = 6
        Me.TxtRepHead2.TableName = ""
        '
        'TxtRepHead3
        '
        Me.TxtRepHead3.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtRepHead3.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtRepHead3.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtRepHead3.AllowHelp = False
        Me.TxtRepHead3.AllowsNegative = False
        Me.TxtRepHead3.AllowsSpaces = True
        Me.TxtRepHead3.AllowType = False
        Me.TxtRepHead3.BackColor = System.Drawing.Color.White
        Me.TxtRepHead3.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtRepHead3.CharCase = False
        Me.TxtRepHead3.conStr = Nothing
        Me.TxtRepHead3.DecimalsPlaces = CType(0, Short)
        Me.TxtRepHead3.EnableHelpButton = False
        Me.TxtRepHead3.ForeColor = System.Drawing.Color.Black
        Me.TxtRepHead3.HasParentCntrl = True
        Me.TxtRepHead3.HelpFieldName = ""
        Me.TxtRepHead3.HelpImage = Nothing
        Me.TxtRepHead3.HelpKeyField = ""
        Me.TxtRepHead3.InActiveBackColor = System.Drawing.Color.White
        Me.TxtRepHead3.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtRepHead3.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtRepHead3.Location = New System.Drawing.Point(25, 100)
        Me.TxtRepHead3.MaxLength = 78
        Me.TxtRepHead3.MaxValue = 999999999999999.0R
        Me.TxtRepHead3.MinValue = 0
        Me.TxtRepHead3.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.ON1
        Me.TxtRepHead3.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.ON1
        Me.TxtRepHead3.Name = "TxtRepHead3"
        Me.TxtRepHead3.OpenHelpUp = False
        Me.TxtRepHead3.PinCode = False
        Me.TxtRepHead3.Size = New System.Drawing.Size(344, 20)
        Me.TxtRepHead3.TabIndex = 7
        Me.TxtRepHead3.TableName = ""
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Tan
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(383, 30)
        Me.Label1.TabIndex = 403
        Me.Label1.Text = "REPORT TITLE"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtFlName
        '
        Me.TxtFlName.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtFlName.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtFlName.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtFlName.AllowHelp = False
        Me.TxtFlName.AllowsNegative = False
        Me.TxtFlName.AllowsSpaces = True
        Me.TxtFlName.AllowType = False
        Me.TxtFlName.BackColor = System.Drawing.Color.White
        Me.TxtFlName.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtFlName.CharCase = False
        Me.TxtFlName.conStr = Nothing
        Me.TxtFlName.DecimalsPlaces = CType(0, Short)
        Me.TxtFlName.EnableHelpButton = False
        Me.TxtFlName.ForeColor = System.Drawing.Color.Black
        Me.TxtFlName.HasParentCntrl = True
        Me.TxtFlName.HelpFieldName = ""
        Me.TxtFlName.HelpImage = Nothing
        Me.TxtFlName.HelpKeyField = ""
        Me.TxtFlName.InActiveBackColor = System.Drawing.Color.White
        Me.TxtFlName.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.TxtFlName.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtFlName.Location = New System.Drawing.Point(16, 74)
        Me.TxtFlName.MaxLength = 15
        Me.TxtFlName.MaxValue = 999999999999999.0R
        Me.TxtFlName.MinValue = 0
        Me.TxtFlName.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.ON1
        Me.TxtFlName.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.ON1
        Me.TxtFlName.Name = "TxtFlName"
        Me.TxtFlName.OpenHelpUp = False
        Me.TxtFlName.PinCode = False
        Me.TxtFlName.Size = New System.Drawing.Size(124, 20)
        Me.TxtFlName.TabIndex = 8
        Me.TxtFlName.TableName = ""
        '
        'CmbFlLst
        '
        Me.CmbFlLst.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbFlLst.FormattingEnabled = True
        Me.CmbFlLst.Location = New System.Drawing.Point(310, 44)
        Me.CmbFlLst.Name = "CmbFlLst"
        Me.CmbFlLst.Size = New System.Drawing.Size(249, 21)
        Me.CmbFlLst.TabIndex = 1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(199, 47)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(94, 15)
        Me.Label6.TabIndex = 400
        Me.Label6.Text = "PRINT FORMAT"
        '
        'ChlColAll
        '
        Me.ChlColAll.BackColor = System.Drawing.Color.AntiqueWhite
        Me.ChlColAll.CheckAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ChlColAll.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChlColAll.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ChlColAll.Location = New System.Drawing.Point(679, 219)
        Me.ChlColAll.Name = "ChlColAll"
        Me.ChlColAll.Size = New System.Drawing.Size(87, 65)
        Me.ChlColAll.TabIndex = 11
        Me.ChlColAll.Text = "Select" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "All Columns"
        Me.ChlColAll.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ChlColAll.UseVisualStyleBackColor = False
        '
        'LblStrTy
        '
        Me.LblStrTy.AutoSize = True
        Me.LblStrTy.BackColor = System.Drawing.Color.AntiqueWhite
        Me.LblStrTy.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStrTy.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.LblStrTy.Location = New System.Drawing.Point(689, 297)
        Me.LblStrTy.Name = "LblStrTy"
        Me.LblStrTy.Size = New System.Drawing.Size(71, 15)
        Me.LblStrTy.TabIndex = 6
        Me.LblStrTy.Text = "String Type"
        '
        'LblStrLen
        '
        Me.LblStrLen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblStrLen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblStrLen.Location = New System.Drawing.Point(700, 316)
        Me.LblStrLen.Name = "LblStrLen"
        Me.LblStrLen.Size = New System.Drawing.Size(44, 16)
        Me.LblStrLen.TabIndex = 5
        Me.LblStrLen.Text = "0"
        Me.LblStrLen.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnPrntBack
        '
        Me.BtnPrntBack.Location = New System.Drawing.Point(21, 447)
        Me.BtnPrntBack.Name = "BtnPrntBack"
        Me.BtnPrntBack.Size = New System.Drawing.Size(64, 56)
        Me.BtnPrntBack.TabIndex = 10
        Me.BtnPrntBack.Text = "F6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnPrntBack.UseVisualStyleBackColor = True
        '
        'BtnPrntOk
        '
        Me.BtnPrntOk.BackColor = System.Drawing.Color.Beige
        Me.BtnPrntOk.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrntOk.Location = New System.Drawing.Point(702, 447)
        Me.BtnPrntOk.Name = "BtnPrntOk"
        Me.BtnPrntOk.Size = New System.Drawing.Size(64, 56)
        Me.BtnPrntOk.TabIndex = 9
        Me.BtnPrntOk.Text = "F5" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&PRINT"
        Me.BtnPrntOk.UseVisualStyleBackColor = False
        '
        'DGrdColLst
        '
        Me.DGrdColLst.AllowUserToAddRows = False
        Me.DGrdColLst.AllowUserToDeleteRows = False
        Me.DGrdColLst.AllowUserToResizeColumns = False
        Me.DGrdColLst.BackgroundColor = System.Drawing.Color.MintCream
        Me.DGrdColLst.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGrdColLst.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ColSel, Me.ColNm, Me.ColWdth, Me.ColPrnInd, Me.ColHead})
        Me.DGrdColLst.Location = New System.Drawing.Point(115, 77)
        Me.DGrdColLst.Name = "DGrdColLst"
        Me.DGrdColLst.RowHeadersWidth = 10
        Me.DGrdColLst.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGrdColLst.Size = New System.Drawing.Size(552, 268)
        Me.DGrdColLst.TabIndex = 2
        '
        'ColSel
        '
        Me.ColSel.HeaderText = ""
        Me.ColSel.Name = "ColSel"
        Me.ColSel.Width = 30
        '
        'ColNm
        '
        Me.ColNm.HeaderText = "Column Name"
        Me.ColNm.Name = "ColNm"
        Me.ColNm.ReadOnly = True
        Me.ColNm.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Me.ColNm.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColNm.Width = 170
        '
        'ColWdth
        '
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.Beige
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ColWdth.DefaultCellStyle = DataGridViewCellStyle1
        Me.ColWdth.HeaderText = "Column Width"
        Me.ColWdth.Name = "ColWdth"
        Me.ColWdth.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColWdth.Width = 80
        '
        'ColPrnInd
        '
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.GhostWhite
        DataGridViewCellStyle2.ForeColor = System.Drawing.Color.SlateBlue
        Me.ColPrnInd.DefaultCellStyle = DataGridViewCellStyle2
        Me.ColPrnInd.HeaderText = "Print Sequence"
        Me.ColPrnInd.Name = "ColPrnInd"
        Me.ColPrnInd.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Programmatic
        Me.ColPrnInd.Width = 70
        '
        'ColHead
        '
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.LavenderBlush
        DataGridViewCellStyle3.ForeColor = System.Drawing.Color.Purple
        Me.ColHead.DefaultCellStyle = DataGridViewCellStyle3
        Me.ColHead.HeaderText = "Column Heading"
        Me.ColHead.Name = "ColHead"
        Me.ColHead.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.ColHead.Width = 180
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.White
        Me.Label3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(794, 30)
        Me.Label3.TabIndex = 404
        Me.Label3.Text = "CUSTOMISE TABLE PRINT MODULE"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'pnlSave
        '
        Me.pnlSave.BackColor = System.Drawing.Color.FromArgb(CType(CType(236, Byte), Integer), CType(CType(254, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.pnlSave.Controls.Add(Me.btnSaveFormat)
        Me.pnlSave.Controls.Add(Me.Label2)
        Me.pnlSave.Controls.Add(Me.TxtFlName)
        Me.pnlSave.Location = New System.Drawing.Point(504, 366)
        Me.pnlSave.Name = "pnlSave"
        Me.pnlSave.Size = New System.Drawing.Size(163, 137)
        Me.pnlSave.TabIndex = 404
        '
        'btnSaveFormat
        '
        Me.btnSaveFormat.Location = New System.Drawing.Point(45, 98)
        Me.btnSaveFormat.Name = "btnSaveFormat"
        Me.btnSaveFormat.Size = New System.Drawing.Size(75, 25)
        Me.btnSaveFormat.TabIndex = 404
        Me.btnSaveFormat.Text = "F3.Save"
        Me.btnSaveFormat.UseMnemonic = False
        Me.btnSaveFormat.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.FromArgb(CType(CType(190, Byte), Integer), CType(CType(208, Byte), Integer), CType(CType(147, Byte), Integer))
        Me.Label2.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(0, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(163, 56)
        Me.Label2.TabIndex = 403
        Me.Label2.Text = "SAVE " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PRINT FORMAT"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'btnGrid
        '
        Me.btnGrid.Location = New System.Drawing.Point(673, 77)
        Me.btnGrid.Name = "btnGrid"
        Me.btnGrid.Size = New System.Drawing.Size(35, 25)
        Me.btnGrid.TabIndex = 405
        Me.btnGrid.Text = "F4"
        Me.btnGrid.UseMnemonic = False
        Me.btnGrid.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.AntiqueWhite
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.FromArgb(CType(CType(64, Byte), Integer), CType(CType(0, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.Label4.Location = New System.Drawing.Point(676, 211)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(90, 132)
        Me.Label4.TabIndex = 406
        '
        'PrintColSet
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(794, 524)
        Me.ControlBox = False
        Me.Controls.Add(Me.btnGrid)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.pnlSave)
        Me.Controls.Add(Me.PnlEntry)
        Me.Controls.Add(Me.CmbFlLst)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.DGrdColLst)
        Me.Controls.Add(Me.ChlColAll)
        Me.Controls.Add(Me.BtnPrntOk)
        Me.Controls.Add(Me.LblStrTy)
        Me.Controls.Add(Me.BtnPrntBack)
        Me.Controls.Add(Me.LblStrLen)
        Me.Controls.Add(Me.Label4)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.KeyPreview = True
        Me.Name = "PrintColSet"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.PnlEntry.ResumeLayout(False)
        Me.PnlEntry.PerformLayout()
        CType(Me.DGrdColLst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.pnlSave.ResumeLayout(False)
        Me.pnlSave.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmbFlLst As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TxtRepHead3 As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents TxtFlName As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents TxtRepHead2 As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents ChlColAll As System.Windows.Forms.CheckBox
    Friend WithEvents TxtRepHead As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents LblStrTy As System.Windows.Forms.Label
    Friend WithEvents LblStrLen As System.Windows.Forms.Label
    Friend WithEvents BtnPrntBack As System.Windows.Forms.Button
    Friend WithEvents BtnPrntOk As System.Windows.Forms.Button
    Friend WithEvents DGrdColLst As System.Windows.Forms.DataGridView
    Friend WithEvents BtnEntry As System.Windows.Forms.Button
    Friend WithEvents PnlEntry As System.Windows.Forms.Panel
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents pnlSave As System.Windows.Forms.Panel
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents btnSaveFormat As System.Windows.Forms.Button
    Friend WithEvents btnGrid As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ColSel As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents ColNm As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColWdth As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColPrnInd As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ColHead As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
