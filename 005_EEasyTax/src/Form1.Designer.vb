<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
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
        Me.Pb = New System.Windows.Forms.ProgressBar
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.FolderBrowserDialog1 = New System.Windows.Forms.FolderBrowserDialog
        Me.Label3 = New System.Windows.Forms.Label
        Me.BtnDest = New System.Windows.Forms.Button
        Me.BtnSrc = New System.Windows.Forms.Button
        Me.TxtDestPath = New System.Windows.Forms.TextBox
        Me.TxtSrcPath = New System.Windows.Forms.TextBox
        Me.BtnPrcd = New System.Windows.Forms.Button
        Me.ChkRem = New System.Windows.Forms.CheckBox
        Me.ChkConfirm = New System.Windows.Forms.CheckBox
        Me.BtnExt = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Pb
        '
        Me.Pb.BackColor = System.Drawing.Color.Blue
        Me.Pb.ForeColor = System.Drawing.Color.Red
        Me.Pb.Location = New System.Drawing.Point(12, 273)
        Me.Pb.Name = "Pb"
        Me.Pb.Size = New System.Drawing.Size(444, 32)
        Me.Pb.Step = 1
        Me.Pb.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 39)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(222, 13)
        Me.Label1.TabIndex = 7
        Me.Label1.Text = "SOURCE PATH FOR OLD VAT SOFTWARE"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(9, 103)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(216, 13)
        Me.Label2.TabIndex = 8
        Me.Label2.Text = "TARGET PATH OF MELVIZA SOFTWARE"
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.Gainsboro
        Me.Label3.Dock = System.Windows.Forms.DockStyle.Top
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Maroon
        Me.Label3.Location = New System.Drawing.Point(0, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(468, 26)
        Me.Label3.TabIndex = 9
        Me.Label3.Text = "DATA TRANSFER UTILITY"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnDest
        '
        Me.BtnDest.BackColor = System.Drawing.Color.Pink
        Me.BtnDest.Location = New System.Drawing.Point(404, 118)
        Me.BtnDest.Name = "BtnDest"
        Me.BtnDest.Size = New System.Drawing.Size(52, 27)
        Me.BtnDest.TabIndex = 7
        Me.BtnDest.TabStop = False
        Me.BtnDest.Text = "Browse"
        Me.BtnDest.UseVisualStyleBackColor = False
        '
        'BtnSrc
        '
        Me.BtnSrc.BackColor = System.Drawing.Color.Pink
        Me.BtnSrc.Location = New System.Drawing.Point(404, 55)
        Me.BtnSrc.Name = "BtnSrc"
        Me.BtnSrc.Size = New System.Drawing.Size(52, 27)
        Me.BtnSrc.TabIndex = 6
        Me.BtnSrc.TabStop = False
        Me.BtnSrc.Text = "Browse"
        Me.BtnSrc.UseVisualStyleBackColor = False
        '
        'TxtDestPath
        '
        Me.TxtDestPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDestPath.Location = New System.Drawing.Point(12, 119)
        Me.TxtDestPath.Name = "TxtDestPath"
        Me.TxtDestPath.Size = New System.Drawing.Size(386, 26)
        Me.TxtDestPath.TabIndex = 2
        '
        'TxtSrcPath
        '
        Me.TxtSrcPath.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtSrcPath.Location = New System.Drawing.Point(12, 55)
        Me.TxtSrcPath.Name = "TxtSrcPath"
        Me.TxtSrcPath.Size = New System.Drawing.Size(386, 26)
        Me.TxtSrcPath.TabIndex = 1
        '
        'BtnPrcd
        '
        Me.BtnPrcd.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPrcd.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrcd.Location = New System.Drawing.Point(155, 210)
        Me.BtnPrcd.Name = "BtnPrcd"
        Me.BtnPrcd.Size = New System.Drawing.Size(144, 57)
        Me.BtnPrcd.TabIndex = 5
        Me.BtnPrcd.Text = "F10" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PROCEED >>"
        Me.BtnPrcd.UseVisualStyleBackColor = False
        '
        'ChkRem
        '
        Me.ChkRem.AutoSize = True
        Me.ChkRem.Location = New System.Drawing.Point(12, 159)
        Me.ChkRem.Name = "ChkRem"
        Me.ChkRem.Size = New System.Drawing.Size(167, 17)
        Me.ChkRem.TabIndex = 3
        Me.ChkRem.Text = "Remove Data before Transfer"
        Me.ChkRem.UseVisualStyleBackColor = True
        '
        'ChkConfirm
        '
        Me.ChkConfirm.AutoSize = True
        Me.ChkConfirm.Checked = True
        Me.ChkConfirm.CheckState = System.Windows.Forms.CheckState.Checked
        Me.ChkConfirm.Location = New System.Drawing.Point(12, 182)
        Me.ChkConfirm.Name = "ChkConfirm"
        Me.ChkConfirm.Size = New System.Drawing.Size(199, 17)
        Me.ChkConfirm.TabIndex = 4
        Me.ChkConfirm.Text = "Confirmation before add each Dealer"
        Me.ChkConfirm.UseVisualStyleBackColor = True
        '
        'BtnExt
        '
        Me.BtnExt.BackColor = System.Drawing.Color.Red
        Me.BtnExt.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExt.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExt.ForeColor = System.Drawing.Color.White
        Me.BtnExt.Location = New System.Drawing.Point(430, 0)
        Me.BtnExt.Name = "BtnExt"
        Me.BtnExt.Size = New System.Drawing.Size(26, 25)
        Me.BtnExt.TabIndex = 17
        Me.BtnExt.Text = "X"
        Me.BtnExt.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.WhiteSmoke
        Me.ClientSize = New System.Drawing.Size(468, 312)
        Me.ControlBox = False
        Me.Controls.Add(Me.BtnExt)
        Me.Controls.Add(Me.ChkConfirm)
        Me.Controls.Add(Me.ChkRem)
        Me.Controls.Add(Me.BtnPrcd)
        Me.Controls.Add(Me.BtnDest)
        Me.Controls.Add(Me.BtnSrc)
        Me.Controls.Add(Me.TxtDestPath)
        Me.Controls.Add(Me.TxtSrcPath)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Pb)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.Name = "Form1"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Pb As System.Windows.Forms.ProgressBar
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnDest As System.Windows.Forms.Button
    Friend WithEvents BtnSrc As System.Windows.Forms.Button
    Friend WithEvents TxtDestPath As System.Windows.Forms.TextBox
    Friend WithEvents TxtSrcPath As System.Windows.Forms.TextBox
    Friend WithEvents BtnPrcd As System.Windows.Forms.Button
    Friend WithEvents ChkRem As System.Windows.Forms.CheckBox
    Friend WithEvents ChkConfirm As System.Windows.Forms.CheckBox
    Friend WithEvents BtnExt As System.Windows.Forms.Button

End Class
