Partial Class SetTrfPath
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.BtnPrcd = New System.Windows.Forms.Button
        Me.Pb = New System.Windows.Forms.ProgressBar
        Me.TxtSatVatPath = New System.Windows.Forms.TextBox
        Me.TxtEVatPath = New System.Windows.Forms.TextBox
        Me.BtnSatVatBrw = New System.Windows.Forms.Button
        Me.BtnEVatBrw = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.ChkBackup = New System.Windows.Forms.CheckBox
        Me.ChkCnfrm = New System.Windows.Forms.CheckBox
        Me.ChkRemData = New System.Windows.Forms.CheckBox
        Me.Button2 = New System.Windows.Forms.Button
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.Label12 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label10 = New System.Windows.Forms.Label
        Me.LblSrNo = New System.Windows.Forms.Label
        Me.LblFileNo = New System.Windows.Forms.Label
        Me.LblStatus = New System.Windows.Forms.Label
        Me.LblPan = New System.Windows.Forms.Label
        Me.LblName = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.BtnExt = New System.Windows.Forms.Button
        Me.BtnMin = New System.Windows.Forms.Button
        Me.LblBackup = New System.Windows.Forms.Label
        Me.PnlPrcd = New System.Windows.Forms.Panel
        Me.chk2011 = New System.Windows.Forms.CheckBox
        Me.Chk2010 = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Chk2009 = New System.Windows.Forms.CheckBox
        Me.Chk2008 = New System.Windows.Forms.CheckBox
        Me.Panel1.SuspendLayout()
        Me.PnlPrcd.SuspendLayout()
        Me.SuspendLayout()
        '
        'BtnPrcd
        '
        Me.BtnPrcd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPrcd.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrcd.Location = New System.Drawing.Point(504, 87)
        Me.BtnPrcd.Name = "BtnPrcd"
        Me.BtnPrcd.Size = New System.Drawing.Size(132, 83)
        Me.BtnPrcd.TabIndex = 9
        Me.BtnPrcd.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PROCEED" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & ">>"
        Me.BtnPrcd.UseVisualStyleBackColor = False
        '
        'Pb
        '
        Me.Pb.BackColor = System.Drawing.Color.Blue
        Me.Pb.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.Pb.ForeColor = System.Drawing.Color.Red
        Me.Pb.Location = New System.Drawing.Point(0, 451)
        Me.Pb.Name = "Pb"
        Me.Pb.Size = New System.Drawing.Size(661, 22)
        Me.Pb.Step = 1
        Me.Pb.TabIndex = 2
        '
        'TxtSatVatPath
        '
        Me.TxtSatVatPath.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSatVatPath.Location = New System.Drawing.Point(15, 73)
        Me.TxtSatVatPath.Name = "TxtSatVatPath"
        Me.TxtSatVatPath.Size = New System.Drawing.Size(576, 26)
        Me.TxtSatVatPath.TabIndex = 0
        '
        'TxtEVatPath
        '
        Me.TxtEVatPath.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtEVatPath.Location = New System.Drawing.Point(15, 127)
        Me.TxtEVatPath.Name = "TxtEVatPath"
        Me.TxtEVatPath.Size = New System.Drawing.Size(576, 26)
        Me.TxtEVatPath.TabIndex = 1
        '
        'BtnSatVatBrw
        '
        Me.BtnSatVatBrw.BackColor = System.Drawing.Color.Pink
        Me.BtnSatVatBrw.Location = New System.Drawing.Point(597, 73)
        Me.BtnSatVatBrw.Name = "BtnSatVatBrw"
        Me.BtnSatVatBrw.Size = New System.Drawing.Size(52, 27)
        Me.BtnSatVatBrw.TabIndex = 21
        Me.BtnSatVatBrw.TabStop = False
        Me.BtnSatVatBrw.Text = "Browse"
        Me.BtnSatVatBrw.UseVisualStyleBackColor = False
        '
        'BtnEVatBrw
        '
        Me.BtnEVatBrw.BackColor = System.Drawing.Color.Pink
        Me.BtnEVatBrw.Location = New System.Drawing.Point(597, 126)
        Me.BtnEVatBrw.Name = "BtnEVatBrw"
        Me.BtnEVatBrw.Size = New System.Drawing.Size(52, 27)
        Me.BtnEVatBrw.TabIndex = 22
        Me.BtnEVatBrw.TabStop = False
        Me.BtnEVatBrw.Text = "Browse"
        Me.BtnEVatBrw.UseVisualStyleBackColor = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(12, 55)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(165, 15)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "SOURCE PATH FOR 'SATVAT'"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(12, 109)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(228, 15)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "TARGET PATH OF 'MELVIZA' SOFTWARE"
        '
        'ChkBackup
        '
        Me.ChkBackup.AutoSize = True
        Me.ChkBackup.BackColor = System.Drawing.Color.Transparent
        Me.ChkBackup.Checked = True
        Me.ChkBackup.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkBackup.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkBackup.Location = New System.Drawing.Point(43, 165)
        Me.ChkBackup.Name = "ChkBackup"
        Me.ChkBackup.Size = New System.Drawing.Size(258, 20)
        Me.ChkBackup.TabIndex = 2
        Me.ChkBackup.Text = "Take Backup Before Transferring Data"
        Me.ChkBackup.UseVisualStyleBackColor = False
        '
        'ChkCnfrm
        '
        Me.ChkCnfrm.AutoSize = True
        Me.ChkCnfrm.BackColor = System.Drawing.Color.Transparent
        Me.ChkCnfrm.Checked = True
        Me.ChkCnfrm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkCnfrm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkCnfrm.Location = New System.Drawing.Point(43, 224)
        Me.ChkCnfrm.Name = "ChkCnfrm"
        Me.ChkCnfrm.Size = New System.Drawing.Size(285, 20)
        Me.ChkCnfrm.TabIndex = 6
        Me.ChkCnfrm.Text = "Confirmation before adding each Assessee"
        Me.ChkCnfrm.UseVisualStyleBackColor = False
        '
        'ChkRemData
        '
        Me.ChkRemData.AutoSize = True
        Me.ChkRemData.BackColor = System.Drawing.Color.Transparent
        Me.ChkRemData.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChkRemData.Location = New System.Drawing.Point(43, 195)
        Me.ChkRemData.Name = "ChkRemData"
        Me.ChkRemData.Size = New System.Drawing.Size(263, 20)
        Me.ChkRemData.TabIndex = 3
        Me.ChkRemData.Text = "Remove Previous Data Before Transfer"
        Me.ChkRemData.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(571, 206)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(78, 41)
        Me.Button2.TabIndex = 63
        Me.Button2.Text = "Button2"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.White
        Me.Panel1.Controls.Add(Me.Label12)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.Label8)
        Me.Panel1.Controls.Add(Me.Label9)
        Me.Panel1.Controls.Add(Me.Label10)
        Me.Panel1.Controls.Add(Me.LblSrNo)
        Me.Panel1.Controls.Add(Me.LblFileNo)
        Me.Panel1.Controls.Add(Me.LblStatus)
        Me.Panel1.Controls.Add(Me.LblPan)
        Me.Panel1.Controls.Add(Me.LblName)
        Me.Panel1.Location = New System.Drawing.Point(12, 262)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(639, 173)
        Me.Panel1.TabIndex = 64
        Me.Panel1.Visible = False
        '
        'Label12
        '
        Me.Label12.BackColor = System.Drawing.Color.Yellow
        Me.Label12.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label12.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.Green
        Me.Label12.Location = New System.Drawing.Point(219, 6)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(179, 36)
        Me.Label12.TabIndex = 46
        Me.Label12.Text = "MELVIZA"
        Me.Label12.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Maroon
        Me.Label6.Location = New System.Drawing.Point(66, 151)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(77, 13)
        Me.Label6.TabIndex = 22
        Me.Label6.Text = "ASSESSEE ID"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Maroon
        Me.Label7.Location = New System.Drawing.Point(66, 127)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(54, 13)
        Me.Label7.TabIndex = 21
        Me.Label7.Text = "FILE NO  "
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Maroon
        Me.Label8.Location = New System.Drawing.Point(66, 79)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(56, 13)
        Me.Label8.TabIndex = 20
        Me.Label8.Text = "STATUS  "
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Maroon
        Me.Label9.Location = New System.Drawing.Point(66, 103)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 13)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "T I N"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Maroon
        Me.Label10.Location = New System.Drawing.Point(66, 55)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(50, 13)
        Me.Label10.TabIndex = 18
        Me.Label10.Text = "DEALER"
        '
        'LblSrNo
        '
        Me.LblSrNo.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LblSrNo.ForeColor = System.Drawing.Color.Black
        Me.LblSrNo.Location = New System.Drawing.Point(166, 148)
        Me.LblSrNo.Name = "LblSrNo"
        Me.LblSrNo.Size = New System.Drawing.Size(105, 18)
        Me.LblSrNo.TabIndex = 17
        Me.LblSrNo.Text = "SR.NO."
        Me.LblSrNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblFileNo
        '
        Me.LblFileNo.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LblFileNo.ForeColor = System.Drawing.Color.Black
        Me.LblFileNo.Location = New System.Drawing.Point(166, 124)
        Me.LblFileNo.Name = "LblFileNo"
        Me.LblFileNo.Size = New System.Drawing.Size(169, 18)
        Me.LblFileNo.TabIndex = 16
        Me.LblFileNo.Text = "FILE NO  "
        Me.LblFileNo.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblStatus
        '
        Me.LblStatus.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LblStatus.ForeColor = System.Drawing.Color.Black
        Me.LblStatus.Location = New System.Drawing.Point(166, 76)
        Me.LblStatus.Name = "LblStatus"
        Me.LblStatus.Size = New System.Drawing.Size(169, 18)
        Me.LblStatus.TabIndex = 15
        Me.LblStatus.Text = "STATUS  "
        Me.LblStatus.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblPan
        '
        Me.LblPan.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LblPan.ForeColor = System.Drawing.Color.Black
        Me.LblPan.Location = New System.Drawing.Point(166, 100)
        Me.LblPan.Name = "LblPan"
        Me.LblPan.Size = New System.Drawing.Size(169, 18)
        Me.LblPan.TabIndex = 14
        Me.LblPan.Text = "PAN  "
        Me.LblPan.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblName
        '
        Me.LblName.BackColor = System.Drawing.Color.PaleGoldenrod
        Me.LblName.ForeColor = System.Drawing.Color.Black
        Me.LblName.Location = New System.Drawing.Point(166, 52)
        Me.LblName.Name = "LblName"
        Me.LblName.Size = New System.Drawing.Size(370, 18)
        Me.LblName.TabIndex = 13
        Me.LblName.Text = "ASSESSEE NAME"
        Me.LblName.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(661, 43)
        Me.Label3.TabIndex = 65
        Me.Label3.Text = "DATA TRANSFER UTILITY 11.2"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExt
        '
        Me.BtnExt.BackColor = System.Drawing.Color.Red
        Me.BtnExt.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExt.ForeColor = System.Drawing.Color.White
        Me.BtnExt.Location = New System.Drawing.Point(627, 9)
        Me.BtnExt.Name = "BtnExt"
        Me.BtnExt.Size = New System.Drawing.Size(24, 24)
        Me.BtnExt.TabIndex = 66
        Me.BtnExt.TabStop = False
        Me.BtnExt.Text = "X"
        Me.BtnExt.UseVisualStyleBackColor = False
        '
        'BtnMin
        '
        Me.BtnMin.BackColor = System.Drawing.Color.WhiteSmoke
        Me.BtnMin.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnMin.ForeColor = System.Drawing.Color.Maroon
        Me.BtnMin.Location = New System.Drawing.Point(11, 9)
        Me.BtnMin.Name = "BtnMin"
        Me.BtnMin.Size = New System.Drawing.Size(24, 24)
        Me.BtnMin.TabIndex = 67
        Me.BtnMin.TabStop = False
        Me.BtnMin.Text = "-"
        Me.BtnMin.UseVisualStyleBackColor = False
        '
        'LblBackup
        '
        Me.LblBackup.BackColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblBackup.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblBackup.Font = New System.Drawing.Font("Arial", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBackup.ForeColor = System.Drawing.Color.White
        Me.LblBackup.Location = New System.Drawing.Point(15, 299)
        Me.LblBackup.Name = "LblBackup"
        Me.LblBackup.Size = New System.Drawing.Size(462, 128)
        Me.LblBackup.TabIndex = 68
        Me.LblBackup.Text = "BACKUP CONTINUE" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "....... PLEASE WAIT ......."
        Me.LblBackup.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.LblBackup.Visible = False
        '
        'PnlPrcd
        '
        Me.PnlPrcd.BackColor = System.Drawing.Color.MistyRose
        Me.PnlPrcd.Controls.Add(Me.chk2011)
        Me.PnlPrcd.Controls.Add(Me.Chk2010)
        Me.PnlPrcd.Controls.Add(Me.Label4)
        Me.PnlPrcd.Controls.Add(Me.Chk2009)
        Me.PnlPrcd.Controls.Add(Me.Chk2008)
        Me.PnlPrcd.Controls.Add(Me.BtnPrcd)
        Me.PnlPrcd.Location = New System.Drawing.Point(12, 262)
        Me.PnlPrcd.Name = "PnlPrcd"
        Me.PnlPrcd.Size = New System.Drawing.Size(639, 173)
        Me.PnlPrcd.TabIndex = 6
        '
        'chk2011
        '
        Me.chk2011.AutoSize = True
        Me.chk2011.BackColor = System.Drawing.Color.Transparent
        Me.chk2011.Checked = True
        Me.chk2011.CheckState = System.Windows.Forms.CheckState.Checked
        Me.chk2011.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.chk2011.Location = New System.Drawing.Point(280, 29)
        Me.chk2011.Name = "chk2011"
        Me.chk2011.Size = New System.Drawing.Size(55, 20)
        Me.chk2011.TabIndex = 66
        Me.chk2011.Text = "2011"
        Me.chk2011.UseVisualStyleBackColor = False
        '
        'Chk2010
        '
        Me.Chk2010.AutoSize = True
        Me.Chk2010.BackColor = System.Drawing.Color.Transparent
        Me.Chk2010.Checked = True
        Me.Chk2010.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk2010.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk2010.Location = New System.Drawing.Point(207, 29)
        Me.Chk2010.Name = "Chk2010"
        Me.Chk2010.Size = New System.Drawing.Size(55, 20)
        Me.Chk2010.TabIndex = 65
        Me.Chk2010.Text = "2010"
        Me.Chk2010.UseVisualStyleBackColor = False
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(28, 6)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(254, 15)
        Me.Label4.TabIndex = 64
        Me.Label4.Text = "Data Transfer for Financial Year  starting from"
        '
        'Chk2009
        '
        Me.Chk2009.AutoSize = True
        Me.Chk2009.BackColor = System.Drawing.Color.Transparent
        Me.Chk2009.Checked = True
        Me.Chk2009.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk2009.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk2009.Location = New System.Drawing.Point(119, 29)
        Me.Chk2009.Name = "Chk2009"
        Me.Chk2009.Size = New System.Drawing.Size(55, 20)
        Me.Chk2009.TabIndex = 8
        Me.Chk2009.Text = "2009"
        Me.Chk2009.UseVisualStyleBackColor = False
        '
        'Chk2008
        '
        Me.Chk2008.AutoSize = True
        Me.Chk2008.BackColor = System.Drawing.Color.Transparent
        Me.Chk2008.Checked = True
        Me.Chk2008.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Chk2008.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Chk2008.Location = New System.Drawing.Point(31, 29)
        Me.Chk2008.Name = "Chk2008"
        Me.Chk2008.Size = New System.Drawing.Size(55, 20)
        Me.Chk2008.TabIndex = 7
        Me.Chk2008.Text = "2008"
        Me.Chk2008.UseVisualStyleBackColor = False
        '
        'SetTrfPath
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(661, 473)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnMin)
        Me.Controls.Add(Me.BtnExt)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.ChkBackup)
        Me.Controls.Add(Me.ChkCnfrm)
        Me.Controls.Add(Me.ChkRemData)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.BtnEVatBrw)
        Me.Controls.Add(Me.BtnSatVatBrw)
        Me.Controls.Add(Me.TxtEVatPath)
        Me.Controls.Add(Me.TxtSatVatPath)
        Me.Controls.Add(Me.Pb)
        Me.Controls.Add(Me.PnlPrcd)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.LblBackup)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "SetTrfPath"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PnlPrcd.ResumeLayout(False)
        Me.PnlPrcd.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnPrcd As System.Windows.Forms.Button
    Friend WithEvents Pb As System.Windows.Forms.ProgressBar
    Friend WithEvents TxtSatVatPath As System.Windows.Forms.TextBox
    Friend WithEvents TxtEVatPath As System.Windows.Forms.TextBox
    Friend WithEvents BtnSatVatBrw As System.Windows.Forms.Button
End Class
