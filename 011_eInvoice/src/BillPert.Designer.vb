<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class BillPert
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
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.PnlGrd = New System.Windows.Forms.Panel()
        Me.TxtSearch = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.BtnQry = New System.Windows.Forms.Button()
        Me.BtnExt = New System.Windows.Forms.Button()
        Me.BtnRem = New System.Windows.Forms.Button()
        Me.BtnMod = New System.Windows.Forms.Button()
        Me.BtnNew = New System.Windows.Forms.Button()
        Me.DGrdLst = New System.Windows.Forms.DataGridView()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtPert1 = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.PnlEntry = New System.Windows.Forms.Panel()
        Me.BtnBack = New System.Windows.Forms.Button()
        Me.BtnSave = New System.Windows.Forms.Button()
        Me.TxtPert2 = New myTOOL.melraRel.myTextbox1.VellenoTextbox()
        Me.PnlGrd.SuspendLayout()
        CType(Me.DGrdLst, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.PnlEntry.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlGrd
        '
        Me.PnlGrd.Controls.Add(Me.TxtSearch)
        Me.PnlGrd.Controls.Add(Me.Label3)
        Me.PnlGrd.Controls.Add(Me.BtnQry)
        Me.PnlGrd.Controls.Add(Me.BtnExt)
        Me.PnlGrd.Controls.Add(Me.BtnRem)
        Me.PnlGrd.Controls.Add(Me.BtnMod)
        Me.PnlGrd.Controls.Add(Me.BtnNew)
        Me.PnlGrd.Controls.Add(Me.DGrdLst)
        Me.PnlGrd.Location = New System.Drawing.Point(161, 51)
        Me.PnlGrd.Name = "PnlGrd"
        Me.PnlGrd.Size = New System.Drawing.Size(457, 296)
        Me.PnlGrd.TabIndex = 0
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
        Me.TxtSearch.Location = New System.Drawing.Point(3, 271)
        Me.TxtSearch.MaxLength = 35
        Me.TxtSearch.MaxValue = 999999999999999
        Me.TxtSearch.MinValue = 0.0R
        Me.TxtSearch.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.All
        Me.TxtSearch.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.All
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.OpenHelpUp = False
        Me.TxtSearch.PinCode = False
        Me.TxtSearch.Size = New System.Drawing.Size(143, 21)
        Me.TxtSearch.TabIndex = 7
        Me.TxtSearch.TableName = ""
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 250)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(46, 15)
        Me.Label3.TabIndex = 6
        Me.Label3.Text = "Search"
        '
        'BtnQry
        '
        Me.BtnQry.BackColor = System.Drawing.Color.White
        Me.BtnQry.Location = New System.Drawing.Point(341, 248)
        Me.BtnQry.Name = "BtnQry"
        Me.BtnQry.Size = New System.Drawing.Size(54, 44)
        Me.BtnQry.TabIndex = 5
        Me.BtnQry.Text = "F9" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Query"
        Me.BtnQry.UseVisualStyleBackColor = False
        '
        'BtnExt
        '
        Me.BtnExt.BackColor = System.Drawing.Color.White
        Me.BtnExt.Location = New System.Drawing.Point(400, 248)
        Me.BtnExt.Name = "BtnExt"
        Me.BtnExt.Size = New System.Drawing.Size(54, 44)
        Me.BtnExt.TabIndex = 4
        Me.BtnExt.Text = "Esc" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "E&xit"
        Me.BtnExt.UseVisualStyleBackColor = False
        '
        'BtnRem
        '
        Me.BtnRem.BackColor = System.Drawing.Color.White
        Me.BtnRem.Location = New System.Drawing.Point(272, 248)
        Me.BtnRem.Name = "BtnRem"
        Me.BtnRem.Size = New System.Drawing.Size(63, 44)
        Me.BtnRem.TabIndex = 3
        Me.BtnRem.Text = "F4" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Remove"
        Me.BtnRem.UseVisualStyleBackColor = False
        '
        'BtnMod
        '
        Me.BtnMod.BackColor = System.Drawing.Color.White
        Me.BtnMod.Location = New System.Drawing.Point(212, 248)
        Me.BtnMod.Name = "BtnMod"
        Me.BtnMod.Size = New System.Drawing.Size(54, 44)
        Me.BtnMod.TabIndex = 2
        Me.BtnMod.Text = "F3" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Modify"
        Me.BtnMod.UseVisualStyleBackColor = False
        '
        'BtnNew
        '
        Me.BtnNew.BackColor = System.Drawing.Color.White
        Me.BtnNew.Location = New System.Drawing.Point(152, 248)
        Me.BtnNew.Name = "BtnNew"
        Me.BtnNew.Size = New System.Drawing.Size(54, 44)
        Me.BtnNew.TabIndex = 1
        Me.BtnNew.Text = "F2" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&New"
        Me.BtnNew.UseVisualStyleBackColor = False
        '
        'DGrdLst
        '
        Me.DGrdLst.AllowUserToAddRows = False
        Me.DGrdLst.AllowUserToDeleteRows = False
        Me.DGrdLst.BackgroundColor = System.Drawing.Color.Ivory
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleLeft
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.MintCream
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.DGrdLst.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle2
        Me.DGrdLst.ColumnHeadersHeight = 30
        Me.DGrdLst.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGrdLst.EnableHeadersVisualStyles = False
        Me.DGrdLst.Location = New System.Drawing.Point(3, 3)
        Me.DGrdLst.MultiSelect = False
        Me.DGrdLst.Name = "DGrdLst"
        Me.DGrdLst.RowHeadersVisible = False
        Me.DGrdLst.Size = New System.Drawing.Size(451, 240)
        Me.DGrdLst.TabIndex = 0
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.RosyBrown
        Me.Label1.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(0, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(794, 34)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "INVOICE PARTICULARS"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(66, 15)
        Me.Label2.TabIndex = 0
        Me.Label2.Text = "Particulars"
        '
        'TxtPert1
        '
        Me.TxtPert1.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPert1.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPert1.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPert1.AllowHelp = False
        Me.TxtPert1.AllowsNegative = False
        Me.TxtPert1.AllowsSpaces = True
        Me.TxtPert1.AllowType = False
        Me.TxtPert1.CharCase = True
        Me.TxtPert1.conStr = Nothing
        Me.TxtPert1.DecimalsPlaces = CType(0, Short)
        Me.TxtPert1.EnableHelpButton = False
        Me.TxtPert1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPert1.ForeColor = System.Drawing.Color.Black
        Me.TxtPert1.HasParentCntrl = True
        Me.TxtPert1.HelpFieldName = ""
        Me.TxtPert1.HelpImage = Nothing
        Me.TxtPert1.HelpKeyField = ""
        Me.TxtPert1.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPert1.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPert1.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPert1.Location = New System.Drawing.Point(100, 18)
        Me.TxtPert1.MaxLength = 35
        Me.TxtPert1.MaxValue = 999999999999999
        Me.TxtPert1.MinValue = 0.0R
        Me.TxtPert1.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.All
        Me.TxtPert1.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.All
        Me.TxtPert1.Name = "TxtPert1"
        Me.TxtPert1.OpenHelpUp = False
        Me.TxtPert1.PinCode = False
        Me.TxtPert1.Size = New System.Drawing.Size(331, 21)
        Me.TxtPert1.TabIndex = 1
        Me.TxtPert1.TableName = ""
        '
        'PnlEntry
        '
        Me.PnlEntry.BackColor = System.Drawing.Color.White
        Me.PnlEntry.Controls.Add(Me.BtnBack)
        Me.PnlEntry.Controls.Add(Me.BtnSave)
        Me.PnlEntry.Controls.Add(Me.TxtPert2)
        Me.PnlEntry.Controls.Add(Me.TxtPert1)
        Me.PnlEntry.Controls.Add(Me.Label2)
        Me.PnlEntry.Enabled = False
        Me.PnlEntry.Location = New System.Drawing.Point(161, 370)
        Me.PnlEntry.Name = "PnlEntry"
        Me.PnlEntry.Size = New System.Drawing.Size(457, 135)
        Me.PnlEntry.TabIndex = 2
        '
        'BtnBack
        '
        Me.BtnBack.BackColor = System.Drawing.Color.MistyRose
        Me.BtnBack.Location = New System.Drawing.Point(15, 80)
        Me.BtnBack.Name = "BtnBack"
        Me.BtnBack.Size = New System.Drawing.Size(54, 44)
        Me.BtnBack.TabIndex = 4
        Me.BtnBack.Text = "F6" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Back"
        Me.BtnBack.UseVisualStyleBackColor = False
        '
        'BtnSave
        '
        Me.BtnSave.BackColor = System.Drawing.Color.Honeydew
        Me.BtnSave.Location = New System.Drawing.Point(377, 80)
        Me.BtnSave.Name = "BtnSave"
        Me.BtnSave.Size = New System.Drawing.Size(54, 44)
        Me.BtnSave.TabIndex = 3
        Me.BtnSave.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "&Save"
        Me.BtnSave.UseVisualStyleBackColor = False
        '
        'TxtPert2
        '
        Me.TxtPert2.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.TxtPert2.ActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtPert2.ActiveForeColor = System.Drawing.Color.Black
        Me.TxtPert2.AllowHelp = False
        Me.TxtPert2.AllowsNegative = False
        Me.TxtPert2.AllowsSpaces = True
        Me.TxtPert2.AllowType = False
        Me.TxtPert2.CharCase = True
        Me.TxtPert2.conStr = Nothing
        Me.TxtPert2.DecimalsPlaces = CType(0, Short)
        Me.TxtPert2.EnableHelpButton = False
        Me.TxtPert2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPert2.ForeColor = System.Drawing.Color.Black
        Me.TxtPert2.HasParentCntrl = True
        Me.TxtPert2.HelpFieldName = ""
        Me.TxtPert2.HelpImage = Nothing
        Me.TxtPert2.HelpKeyField = ""
        Me.TxtPert2.InActiveBackColor = System.Drawing.Color.White
        Me.TxtPert2.InActiveFont = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold)
        Me.TxtPert2.InActiveForeColor = System.Drawing.Color.Black
        Me.TxtPert2.Location = New System.Drawing.Point(100, 45)
        Me.TxtPert2.MaxLength = 35
        Me.TxtPert2.MaxValue = 999999999999999
        Me.TxtPert2.MinValue = 0.0R
        Me.TxtPert2.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.All
        Me.TxtPert2.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.All
        Me.TxtPert2.Name = "TxtPert2"
        Me.TxtPert2.OpenHelpUp = False
        Me.TxtPert2.PinCode = False
        Me.TxtPert2.Size = New System.Drawing.Size(331, 21)
        Me.TxtPert2.TabIndex = 2
        Me.TxtPert2.TableName = ""
        '
        'BillPert
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(7.0!, 15.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(794, 530)
        Me.ControlBox = False
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PnlGrd)
        Me.Controls.Add(Me.PnlEntry)
        Me.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.Name = "BillPert"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.PnlGrd.ResumeLayout(False)
        Me.PnlGrd.PerformLayout()
        CType(Me.DGrdLst, System.ComponentModel.ISupportInitialize).EndInit()
        Me.PnlEntry.ResumeLayout(False)
        Me.PnlEntry.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlGrd As System.Windows.Forms.Panel
    Friend WithEvents BtnExt As System.Windows.Forms.Button
    Friend WithEvents BtnRem As System.Windows.Forms.Button
    Friend WithEvents BtnMod As System.Windows.Forms.Button
    Friend WithEvents BtnNew As System.Windows.Forms.Button
    Friend WithEvents DGrdLst As System.Windows.Forms.DataGridView
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TxtPert1 As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents PnlEntry As System.Windows.Forms.Panel
    Friend WithEvents TxtPert2 As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents BtnBack As System.Windows.Forms.Button
    Friend WithEvents BtnSave As System.Windows.Forms.Button
    Friend WithEvents BtnQry As System.Windows.Forms.Button
    Friend WithEvents TxtSearch As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents Label3 As System.Windows.Forms.Label
End Class
