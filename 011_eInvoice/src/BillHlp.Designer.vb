<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BillHlp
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
        Dim DataGridViewCellStyle12 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DGrdLst = New System.Windows.Forms.DataGridView()
        Me.HlpTxt = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.HlpTy = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.dgGSTIN = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabId = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BtnNmRem = New System.Windows.Forms.Button()
        Me.BtnLstBack = New System.Windows.Forms.Button()
        Me.BtnLstSave = New System.Windows.Forms.Button()
        Me.TxtHlpTxt = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.BtnNew = New System.Windows.Forms.Button()
        Me.BtnMod = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.BtnSelect = New System.Windows.Forms.Button()
        Me.txtSearch = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.PnlGrid = New System.Windows.Forms.Panel()
        Me.PnlEntry = New System.Windows.Forms.Panel()
        CType(Me.DGrdLst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlGrid.SuspendLayout()
        Me.PnlEntry.SuspendLayout()
        Me.SuspendLayout()
        '
        'DGrdLst
        '
        Me.DGrdLst.AllowUserToAddRows = False
        Me.DGrdLst.AutoSizeRowsMode = System.Windows.Forms.DataGridViewAutoSizeRowsMode.AllCells
        Me.DGrdLst.BackgroundColor = System.Drawing.Color.Ivory
        Me.DGrdLst.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle12.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle12.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle12.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle12.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle12.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle12.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle12.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGrdLst.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle12
        Me.DGrdLst.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGrdLst.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.HlpTxt, Me.HlpTy, Me.dgGSTIN, Me.TabId})
        Me.DGrdLst.Location = New System.Drawing.Point(0, 3)
        Me.DGrdLst.MultiSelect = False
        Me.DGrdLst.Name = "DGrdLst"
        Me.DGrdLst.ReadOnly = True
        Me.DGrdLst.RowHeadersVisible = False
        Me.DGrdLst.RowHeadersWidth = 10
        Me.DGrdLst.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.DGrdLst.Size = New System.Drawing.Size(542, 208)
        Me.DGrdLst.TabIndex = 0
        '
        'HlpTxt
        '
        Me.HlpTxt.HeaderText = "ACCOUNT LIST"
        Me.HlpTxt.Name = "HlpTxt"
        Me.HlpTxt.ReadOnly = True
        Me.HlpTxt.Width = 545
        '
        'HlpTy
        '
        Me.HlpTy.HeaderText = "Help Type"
        Me.HlpTy.Name = "HlpTy"
        Me.HlpTy.ReadOnly = True
        Me.HlpTy.Visible = False
        '
        'dgGSTIN
        '
        Me.dgGSTIN.HeaderText = "PAN/GSTIN"
        Me.dgGSTIN.Name = "dgGSTIN"
        Me.dgGSTIN.ReadOnly = True
        Me.dgGSTIN.Visible = False
        Me.dgGSTIN.Width = 125
        '
        'TabId
        '
        Me.TabId.HeaderText = "ID"
        Me.TabId.Name = "TabId"
        Me.TabId.ReadOnly = True
        Me.TabId.Visible = False
        '
        'BtnNmRem
        '
        Me.BtnNmRem.BackColor = System.Drawing.Color.White
        Me.BtnNmRem.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNmRem.ForeColor = System.Drawing.Color.Black
        Me.BtnNmRem.Location = New System.Drawing.Point(140, 220)
        Me.BtnNmRem.Name = "BtnNmRem"
        Me.BtnNmRem.Size = New System.Drawing.Size(61, 38)
        Me.BtnNmRem.TabIndex = 3
        Me.BtnNmRem.Text = "F4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Remove"
        Me.BtnNmRem.UseVisualStyleBackColor = False
        '
        'BtnLstBack
        '
        Me.BtnLstBack.BackColor = System.Drawing.Color.White
        Me.BtnLstBack.FlatAppearance.BorderSize = 0
        Me.BtnLstBack.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLstBack.Font = New System.Drawing.Font("Arial", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLstBack.ForeColor = System.Drawing.Color.Red
        Me.BtnLstBack.Location = New System.Drawing.Point(545, 3)
        Me.BtnLstBack.Margin = New System.Windows.Forms.Padding(0)
        Me.BtnLstBack.Name = "BtnLstBack"
        Me.BtnLstBack.Size = New System.Drawing.Size(25, 23)
        Me.BtnLstBack.TabIndex = 8
        Me.BtnLstBack.TabStop = False
        Me.BtnLstBack.Text = "X"
        Me.BtnLstBack.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.BtnLstBack.UseVisualStyleBackColor = False
        '
        'BtnLstSave
        '
        Me.BtnLstSave.BackColor = System.Drawing.Color.Honeydew
        Me.BtnLstSave.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnLstSave.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnLstSave.ForeColor = System.Drawing.Color.Black
        Me.BtnLstSave.Location = New System.Drawing.Point(501, 2)
        Me.BtnLstSave.Name = "BtnLstSave"
        Me.BtnLstSave.Size = New System.Drawing.Size(61, 38)
        Me.BtnLstSave.TabIndex = 1
        Me.BtnLstSave.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Save"
        Me.BtnLstSave.UseCompatibleTextRendering = True
        Me.BtnLstSave.UseVisualStyleBackColor = False
        '
        'TxtHlpTxt
        '
        Me.TxtHlpTxt.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtHlpTxt.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHlpTxt.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtHlpTxt.AllowHelp = False
        Me.TxtHlpTxt.AllowsNegative = False
        Me.TxtHlpTxt.AllowsSpaces = True
        Me.TxtHlpTxt.AllowType = False
        Me.TxtHlpTxt.BackColor = System.Drawing.Color.White
        Me.TxtHlpTxt.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.TxtHlpTxt.CharCase = False
        Me.TxtHlpTxt.conStr = Nothing
        Me.TxtHlpTxt.DecimalsPlaces = CType(0, Short)
        Me.TxtHlpTxt.EnableHelpButton = False
        Me.TxtHlpTxt.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHlpTxt.ForeColor = System.Drawing.Color.Black
        Me.TxtHlpTxt.HasParentCntrl = True
        Me.TxtHlpTxt.HelpFieldName = ""
        Me.TxtHlpTxt.HelpImage = Nothing
        Me.TxtHlpTxt.HelpKeyField = ""
        Me.TxtHlpTxt.InActiveBackColor = System.Drawing.Color.White
        Me.TxtHlpTxt.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtHlpTxt.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtHlpTxt.Location = New System.Drawing.Point(70, 12)
        Me.TxtHlpTxt.MaxLength = 50
        Me.TxtHlpTxt.MaxValue = 999999999999999.0R
        Me.TxtHlpTxt.MinValue = 0R
        Me.TxtHlpTxt.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.cAny
        Me.TxtHlpTxt.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Other
        Me.TxtHlpTxt.Name = "TxtHlpTxt"
        Me.TxtHlpTxt.OpenHelpUp = False
        Me.TxtHlpTxt.PinCode = False
        Me.TxtHlpTxt.Size = New System.Drawing.Size(426, 21)
        Me.TxtHlpTxt.TabIndex = 0
        Me.TxtHlpTxt.TableName = ""
        '
        'BtnNew
        '
        Me.BtnNew.BackColor = System.Drawing.Color.White
        Me.BtnNew.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnNew.ForeColor = System.Drawing.Color.Black
        Me.BtnNew.Location = New System.Drawing.Point(6, 220)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(61, 38)
        Me.BtnNew.TabIndex = 1
        Me.BtnNew.Text = "F2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&New"
        Me.BtnNew.UseVisualStyleBackColor = False
        '
        'BtnMod
        '
        Me.BtnMod.BackColor = System.Drawing.Color.White
        Me.BtnMod.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMod.ForeColor = System.Drawing.Color.Black
        Me.BtnMod.Location = New System.Drawing.Point(73, 220)
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Size = New System.Drawing.Size(61, 38)
        Me.BtnMod.TabIndex = 2
        Me.BtnMod.Text = "F3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Modify"
        Me.BtnMod.UseVisualStyleBackColor = False
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.DimGray
        Me.Label20.Location = New System.Drawing.Point(6, 14)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(59, 15)
        Me.Label20.TabIndex = 184
        Me.Label20.Text = "Help Text"
        '
        'BtnSelect
        '
        Me.BtnSelect.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnSelect.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnSelect.ForeColor = System.Drawing.Color.DimGray
        Me.BtnSelect.Location = New System.Drawing.Point(481, 219)
        Me.BtnSelect.Name = "BtnSelect"
        Me.BtnSelect.Size = New System.Drawing.Size(61, 38)
        Me.BtnSelect.TabIndex = 4
        Me.BtnSelect.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Select"
        Me.BtnSelect.UseVisualStyleBackColor = False
        '
        'txtSearch
        '
        Me.txtSearch.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.txtSearch.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.ActiveForeColor = System.Drawing.Color.Black
        Me.txtSearch.AllowHelp = False
        Me.txtSearch.AllowsNegative = False
        Me.txtSearch.AllowsSpaces = True
        Me.txtSearch.AllowType = False
        Me.txtSearch.BackColor = System.Drawing.Color.White
        Me.txtSearch.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txtSearch.CharCase = False
        Me.txtSearch.conStr = Nothing
        Me.txtSearch.DecimalsPlaces = CType(0, Short)
        Me.txtSearch.EnableHelpButton = False
        Me.txtSearch.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.ForeColor = System.Drawing.Color.Black
        Me.txtSearch.HasParentCntrl = True
        Me.txtSearch.HelpFieldName = ""
        Me.txtSearch.HelpImage = Nothing
        Me.txtSearch.HelpKeyField = ""
        Me.txtSearch.InActiveBackColor = System.Drawing.Color.White
        Me.txtSearch.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSearch.InActiveForeColor = System.Drawing.Color.Black
        Me.txtSearch.Location = New System.Drawing.Point(231, 236)
        Me.txtSearch.MaxLength = 50
        Me.txtSearch.MaxValue = 999999999999999.0R
        Me.txtSearch.MinValue = 0R
        Me.txtSearch.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.cAny
        Me.txtSearch.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.Other
        Me.txtSearch.Name = "txtSearch"
        Me.txtSearch.OpenHelpUp = False
        Me.txtSearch.PinCode = False
        Me.txtSearch.Size = New System.Drawing.Size(231, 21)
        Me.txtSearch.TabIndex = 5
        Me.txtSearch.TableName = ""
        Me.txtSearch.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.DimGray
        Me.Label1.Location = New System.Drawing.Point(228, 218)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 15)
        Me.Label1.TabIndex = 185
        Me.Label1.Text = "Search"
        '
        'PnlGrid
        '
        Me.PnlGrid.BackColor = System.Drawing.Color.White
        Me.PnlGrid.Controls.Add(Me.BtnLstBack)
        Me.PnlGrid.Controls.Add(Me.Label1)
        Me.PnlGrid.Controls.Add(Me.txtSearch)
        Me.PnlGrid.Controls.Add(Me.BtnSelect)
        Me.PnlGrid.Controls.Add(Me.BtnNmRem)
        Me.PnlGrid.Controls.Add(Me.BtnMod)
        Me.PnlGrid.Controls.Add(Me.BtnNew)
        Me.PnlGrid.Controls.Add(Me.DGrdLst)
        Me.PnlGrid.Location = New System.Drawing.Point(-1, -1)
        Me.PnlGrid.Name = "PnlGrid"
        Me.PnlGrid.Size = New System.Drawing.Size(573, 264)
        Me.PnlGrid.TabIndex = 0
        '
        'PnlEntry
        '
        Me.PnlEntry.BackColor = System.Drawing.Color.Beige
        Me.PnlEntry.Controls.Add(Me.TxtHlpTxt)
        Me.PnlEntry.Controls.Add(Me.BtnLstSave)
        Me.PnlEntry.Controls.Add(Me.Label20)
        Me.PnlEntry.Location = New System.Drawing.Point(2, 167)
        Me.PnlEntry.Name = "PnlEntry"
        Me.PnlEntry.Size = New System.Drawing.Size(567, 46)
        Me.PnlEntry.TabIndex = 1
        Me.PnlEntry.Visible = False
        '
        'BillHlp
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(571, 263)
        Me.ControlBox = False
        Me.Controls.Add(Me.PnlGrid)
        Me.Controls.Add(Me.PnlEntry)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "BillHlp"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        CType(Me.DGrdLst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlGrid.ResumeLayout(False)
        Me.PnlGrid.PerformLayout()
        Me.PnlEntry.ResumeLayout(False)
        Me.PnlEntry.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents BtnNmRem As System.Windows.Forms.Button
    Friend WithEvents BtnLstBack As System.Windows.Forms.Button
    Friend WithEvents BtnLstSave As System.Windows.Forms.Button
    Friend WithEvents DGrdLst As System.Windows.Forms.DataGridView
    Friend WithEvents TxtHlpTxt As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents BtnNew As System.Windows.Forms.Button
    Friend WithEvents BtnMod As System.Windows.Forms.Button
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents BtnSelect As System.Windows.Forms.Button
    Friend WithEvents txtSearch As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PnlGrid As System.Windows.Forms.Panel
    Friend WithEvents PnlEntry As System.Windows.Forms.Panel
    Friend WithEvents HlpTxt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HlpTy As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents dgGSTIN As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TabId As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
