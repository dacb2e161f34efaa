<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmQuery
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
        Me.txt_Query = New System.Windows.Forms.TextBox
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label6 = New System.Windows.Forms.Label
        Me.txt_Toval = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Label5 = New System.Windows.Forms.Label
        Me.txt_fromval = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.cbo_AndOr = New System.Windows.Forms.ComboBox
        Me.cbo_operator = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.Btn_Ok = New System.Windows.Forms.Button
        Me.Btn_ShowAll = New System.Windows.Forms.Button
        Me.chk_showCond = New System.Windows.Forms.CheckBox
        Me.btn_Cancel = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.LblQryHlp = New System.Windows.Forms.Label
        Me.txt_value = New myTOOL.melraRel.myTextbox1.VellenoTextbox
        Me.Panel3.SuspendLayout()
        Me.SuspendLayout()
        '
        'txt_Query
        '
        Me.txt_Query.BackColor = System.Drawing.Color.White
        Me.txt_Query.Enabled = False
        Me.txt_Query.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_Query.ForeColor = System.Drawing.Color.Blue
        Me.txt_Query.Location = New System.Drawing.Point(10, 3)
        Me.txt_Query.Multiline = True
        Me.txt_Query.Name = "txt_Query"
        Me.txt_Query.Size = New System.Drawing.Size(551, 51)
        Me.txt_Query.TabIndex = 28
        Me.txt_Query.Visible = False
        '
        'Panel3
        '
        Me.Panel3.BackColor = System.Drawing.Color.LightYellow
        Me.Panel3.Controls.Add(Me.Label6)
        Me.Panel3.Controls.Add(Me.txt_Toval)
        Me.Panel3.Controls.Add(Me.Label5)
        Me.Panel3.Controls.Add(Me.txt_fromval)
        Me.Panel3.Location = New System.Drawing.Point(234, 22)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(327, 28)
        Me.Panel3.TabIndex = 2
        Me.Panel3.Visible = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(5, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(55, 15)
        Me.Label6.TabIndex = 7
        Me.Label6.Text = "Between" & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'txt_Toval
        '
        Me.txt_Toval.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.txt_Toval.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txt_Toval.ActiveForeColor = System.Drawing.Color.Black
        Me.txt_Toval.AllowHelp = False
        Me.txt_Toval.AllowsNegative = False
        Me.txt_Toval.AllowsSpaces = True
        Me.txt_Toval.AllowType = False
        Me.txt_Toval.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_Toval.CharCase = False
        Me.txt_Toval.conStr = Nothing
        Me.txt_Toval.DecimalsPlaces = CType(0, Short)
        Me.txt_Toval.EnableHelpButton = False
        Me.txt_Toval.ForeColor = System.Drawing.Color.Black
        Me.txt_Toval.HasParentCntrl = True
        Me.txt_Toval.HelpFieldName = ""
        Me.txt_Toval.HelpImage = Nothing
        Me.txt_Toval.HelpKeyField = ""
        Me.txt_Toval.InActiveBackColor = System.Drawing.Color.White
        Me.txt_Toval.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txt_Toval.InActiveForeColor = System.Drawing.Color.Black
        Me.txt_Toval.Location = New System.Drawing.Point(215, 5)
        Me.txt_Toval.MaxValue = 999999999999999.0
        Me.txt_Toval.MinValue = 0
        Me.txt_Toval.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.anyword
        Me.txt_Toval.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.anyNumber
        Me.txt_Toval.Name = "txt_Toval"
        Me.txt_Toval.OpenHelpUp = False
        Me.txt_Toval.PinCode = False
        Me.txt_Toval.Size = New System.Drawing.Size(105, 20)
        Me.txt_Toval.TabIndex = 3
        Me.txt_Toval.TableName = ""
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(175, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(28, 15)
        Me.Label5.TabIndex = 6
        Me.Label5.Text = "And"
        '
        'txt_fromval
        '
        Me.txt_fromval.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.txt_fromval.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txt_fromval.ActiveForeColor = System.Drawing.Color.Black
        Me.txt_fromval.AllowHelp = False
        Me.txt_fromval.AllowsNegative = False
        Me.txt_fromval.AllowsSpaces = True
        Me.txt_fromval.AllowType = False
        Me.txt_fromval.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_fromval.CharCase = False
        Me.txt_fromval.conStr = Nothing
        Me.txt_fromval.DecimalsPlaces = CType(0, Short)
        Me.txt_fromval.EnableHelpButton = False
        Me.txt_fromval.ForeColor = System.Drawing.Color.Black
        Me.txt_fromval.HasParentCntrl = True
        Me.txt_fromval.HelpFieldName = ""
        Me.txt_fromval.HelpImage = Nothing
        Me.txt_fromval.HelpKeyField = ""
        Me.txt_fromval.InActiveBackColor = System.Drawing.Color.White
        Me.txt_fromval.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txt_fromval.InActiveForeColor = System.Drawing.Color.Black
        Me.txt_fromval.Location = New System.Drawing.Point(66, 5)
        Me.txt_fromval.MaxValue = 999999999999999.0
        Me.txt_fromval.MinValue = 0
        Me.txt_fromval.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.anyword
        Me.txt_fromval.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.anyNumber
        Me.txt_fromval.Name = "txt_fromval"
        Me.txt_fromval.OpenHelpUp = False
        Me.txt_fromval.PinCode = False
        Me.txt_fromval.Size = New System.Drawing.Size(100, 20)
        Me.txt_fromval.TabIndex = 2
        Me.txt_fromval.TableName = ""
        '
        'cbo_AndOr
        '
        Me.cbo_AndOr.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_AndOr.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_AndOr.FormattingEnabled = True
        Me.cbo_AndOr.Items.AddRange(New Object() {"AND", "OR"})
        Me.cbo_AndOr.Location = New System.Drawing.Point(10, 25)
        Me.cbo_AndOr.Name = "cbo_AndOr"
        Me.cbo_AndOr.Size = New System.Drawing.Size(60, 23)
        Me.cbo_AndOr.TabIndex = 0
        Me.cbo_AndOr.Visible = False
        '
        'cbo_operator
        '
        Me.cbo_operator.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cbo_operator.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cbo_operator.FormattingEnabled = True
        Me.cbo_operator.Location = New System.Drawing.Point(125, 25)
        Me.cbo_operator.Name = "cbo_operator"
        Me.cbo_operator.Size = New System.Drawing.Size(84, 23)
        Me.cbo_operator.TabIndex = 1
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(122, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(70, 13)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Field Name"
        '
        'Btn_Ok
        '
        Me.Btn_Ok.BackColor = System.Drawing.Color.Honeydew
        Me.Btn_Ok.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.Btn_Ok.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_Ok.ForeColor = System.Drawing.Color.DarkGreen
        Me.Btn_Ok.Location = New System.Drawing.Point(479, 62)
        Me.Btn_Ok.Name = "Btn_Ok"
        Me.Btn_Ok.Size = New System.Drawing.Size(85, 43)
        Me.Btn_Ok.TabIndex = 3
        Me.Btn_Ok.Text = "&OK" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F10"
        Me.Btn_Ok.UseVisualStyleBackColor = False
        '
        'Btn_ShowAll
        '
        Me.Btn_ShowAll.BackColor = System.Drawing.Color.Honeydew
        Me.Btn_ShowAll.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.Btn_ShowAll.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Btn_ShowAll.ForeColor = System.Drawing.Color.DarkGreen
        Me.Btn_ShowAll.Location = New System.Drawing.Point(135, 62)
        Me.Btn_ShowAll.Name = "Btn_ShowAll"
        Me.Btn_ShowAll.Size = New System.Drawing.Size(85, 43)
        Me.Btn_ShowAll.TabIndex = 5
        Me.Btn_ShowAll.Text = "SHOW &ALL" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F2"
        Me.Btn_ShowAll.UseVisualStyleBackColor = False
        '
        'chk_showCond
        '
        Me.chk_showCond.Appearance = System.Windows.Forms.Appearance.Button
        Me.chk_showCond.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.chk_showCond.FlatAppearance.BorderColor = System.Drawing.Color.Black
        Me.chk_showCond.FlatAppearance.CheckedBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.chk_showCond.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.chk_showCond.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk_showCond.ForeColor = System.Drawing.Color.Maroon
        Me.chk_showCond.Location = New System.Drawing.Point(10, 62)
        Me.chk_showCond.Name = "chk_showCond"
        Me.chk_showCond.Size = New System.Drawing.Size(119, 43)
        Me.chk_showCond.TabIndex = 6
        Me.chk_showCond.Text = "&View Conditions" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "F8"
        Me.chk_showCond.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.chk_showCond.UseVisualStyleBackColor = False
        '
        'btn_Cancel
        '
        Me.btn_Cancel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btn_Cancel.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.btn_Cancel.FlatAppearance.BorderColor = System.Drawing.Color.Maroon
        Me.btn_Cancel.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_Cancel.ForeColor = System.Drawing.Color.Maroon
        Me.btn_Cancel.Location = New System.Drawing.Point(226, 62)
        Me.btn_Cancel.Name = "btn_Cancel"
        Me.btn_Cancel.Size = New System.Drawing.Size(68, 43)
        Me.btn_Cancel.TabIndex = 4
        Me.btn_Cancel.Text = "&EXIT" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "ESC"
        Me.btn_Cancel.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(17, 7)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(106, 13)
        Me.Label1.TabIndex = 29
        Me.Label1.Text = "COLUMN NAME :"
        '
        'LblQryHlp
        '
        Me.LblQryHlp.AutoSize = True
        Me.LblQryHlp.Font = New System.Drawing.Font("Courier New", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblQryHlp.Location = New System.Drawing.Point(17, 115)
        Me.LblQryHlp.Name = "LblQryHlp"
        Me.LblQryHlp.Size = New System.Drawing.Size(70, 14)
        Me.LblQryHlp.TabIndex = 30
        Me.LblQryHlp.Text = "Help Text"
        '
        'txt_value
        '
        Me.txt_value.ActiveBackColor = System.Drawing.Color.LightYellow
        Me.txt_value.ActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txt_value.ActiveForeColor = System.Drawing.Color.Black
        Me.txt_value.AllowHelp = False
        Me.txt_value.AllowsNegative = False
        Me.txt_value.AllowsSpaces = True
        Me.txt_value.AllowType = False
        Me.txt_value.CharacterCasing = System.Windows.Forms.CharacterCasing.Upper
        Me.txt_value.CharCase = False
        Me.txt_value.conStr = Nothing
        Me.txt_value.DecimalsPlaces = CType(0, Short)
        Me.txt_value.EnableHelpButton = False
        Me.txt_value.ForeColor = System.Drawing.Color.Black
        Me.txt_value.HasParentCntrl = True
        Me.txt_value.HelpFieldName = ""
        Me.txt_value.HelpImage = Nothing
        Me.txt_value.HelpKeyField = ""
        Me.txt_value.InActiveBackColor = System.Drawing.Color.White
        Me.txt_value.InActiveFont = New System.Drawing.Font("Microsoft Sans Serif", 9.0!)
        Me.txt_value.InActiveForeColor = System.Drawing.Color.Black
        Me.txt_value.Location = New System.Drawing.Point(218, 27)
        Me.txt_value.MaxValue = 999999999999999.0
        Me.txt_value.MinValue = 0
        Me.txt_value.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.anyword
        Me.txt_value.myPhone = myTOOL.melraRel.myTextbox1.VellenoTextbox.myPhone1.anyNumber
        Me.txt_value.Name = "txt_value"
        Me.txt_value.OpenHelpUp = False
        Me.txt_value.PinCode = False
        Me.txt_value.Size = New System.Drawing.Size(100, 20)
        Me.txt_value.TabIndex = 2
        Me.txt_value.TableName = ""
        '
        'FrmQuery
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Ivory
        Me.ClientSize = New System.Drawing.Size(576, 117)
        Me.Controls.Add(Me.txt_value)
        Me.Controls.Add(Me.LblQryHlp)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.cbo_AndOr)
        Me.Controls.Add(Me.cbo_operator)
        Me.Controls.Add(Me.Btn_Ok)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Btn_ShowAll)
        Me.Controls.Add(Me.chk_showCond)
        Me.Controls.Add(Me.btn_Cancel)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.txt_Query)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmQuery"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "QUERY"
        Me.TopMost = True
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txt_Query As System.Windows.Forms.TextBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cbo_AndOr As System.Windows.Forms.ComboBox
    Friend WithEvents cbo_operator As System.Windows.Forms.ComboBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Btn_Ok As System.Windows.Forms.Button
    Friend WithEvents Btn_ShowAll As System.Windows.Forms.Button
    Friend WithEvents chk_showCond As System.Windows.Forms.CheckBox
    Friend WithEvents btn_Cancel As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents LblQryHlp As System.Windows.Forms.Label
    Friend WithEvents txt_Toval As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents txt_fromval As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents txt_value As myTOOL.melraRel.myTextbox1.VellenoTextbox
End Class
