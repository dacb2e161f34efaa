<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Statusfrm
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
        Me.components = New System.ComponentModel.Container
        Me.solep = New System.Windows.Forms.RadioButton
        Me.Partnersh = New System.Windows.Forms.RadioButton
        Me.PvtLtd = New System.Windows.Forms.RadioButton
        Me.PubLtd = New System.Windows.Forms.RadioButton
        Me.Huf = New System.Windows.Forms.RadioButton
        Me.LocalAuth = New System.Windows.Forms.RadioButton
        Me.Corp = New System.Windows.Forms.RadioButton
        Me.Coop = New System.Windows.Forms.RadioButton
        Me.Asso = New System.Windows.Forms.RadioButton
        Me.Oth = New System.Windows.Forms.RadioButton
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.Button2 = New System.Windows.Forms.Button
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'solep
        '
        Me.solep.AutoSize = True
        Me.solep.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.solep.Location = New System.Drawing.Point(15, 12)
        Me.solep.Name = "solep"
        Me.solep.Size = New System.Drawing.Size(166, 21)
        Me.solep.TabIndex = 0
        Me.solep.TabStop = True
        Me.solep.Text = "Sole Proprietorship"
        Me.solep.UseVisualStyleBackColor = True
        '
        'Partnersh
        '
        Me.Partnersh.AutoSize = True
        Me.Partnersh.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Partnersh.Location = New System.Drawing.Point(197, 12)
        Me.Partnersh.Name = "Partnersh"
        Me.Partnersh.Size = New System.Drawing.Size(110, 21)
        Me.Partnersh.TabIndex = 1
        Me.Partnersh.TabStop = True
        Me.Partnersh.Text = "Partnership"
        Me.Partnersh.UseVisualStyleBackColor = True
        '
        'PvtLtd
        '
        Me.PvtLtd.AutoSize = True
        Me.PvtLtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PvtLtd.Location = New System.Drawing.Point(15, 39)
        Me.PvtLtd.Name = "PvtLtd"
        Me.PvtLtd.Size = New System.Drawing.Size(134, 21)
        Me.PvtLtd.TabIndex = 2
        Me.PvtLtd.TabStop = True
        Me.PvtLtd.Text = "Private Ltd Co."
        Me.PvtLtd.UseVisualStyleBackColor = True
        '
        'PubLtd
        '
        Me.PubLtd.AutoSize = True
        Me.PubLtd.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PubLtd.Location = New System.Drawing.Point(197, 39)
        Me.PubLtd.Name = "PubLtd"
        Me.PubLtd.Size = New System.Drawing.Size(127, 21)
        Me.PubLtd.TabIndex = 3
        Me.PubLtd.TabStop = True
        Me.PubLtd.Text = "Public Ltd Co."
        Me.PubLtd.UseVisualStyleBackColor = True
        '
        'Huf
        '
        Me.Huf.AutoSize = True
        Me.Huf.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Huf.Location = New System.Drawing.Point(15, 66)
        Me.Huf.Name = "Huf"
        Me.Huf.Size = New System.Drawing.Size(57, 21)
        Me.Huf.TabIndex = 4
        Me.Huf.TabStop = True
        Me.Huf.Text = "HUF"
        Me.Huf.UseVisualStyleBackColor = True
        '
        'LocalAuth
        '
        Me.LocalAuth.AutoSize = True
        Me.LocalAuth.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LocalAuth.Location = New System.Drawing.Point(197, 66)
        Me.LocalAuth.Name = "LocalAuth"
        Me.LocalAuth.Size = New System.Drawing.Size(135, 21)
        Me.LocalAuth.TabIndex = 5
        Me.LocalAuth.TabStop = True
        Me.LocalAuth.Text = "Local Authority"
        Me.LocalAuth.UseVisualStyleBackColor = True
        '
        'Corp
        '
        Me.Corp.AutoSize = True
        Me.Corp.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Corp.Location = New System.Drawing.Point(15, 93)
        Me.Corp.Name = "Corp"
        Me.Corp.Size = New System.Drawing.Size(111, 21)
        Me.Corp.TabIndex = 6
        Me.Corp.TabStop = True
        Me.Corp.Text = "Corporation"
        Me.Corp.UseVisualStyleBackColor = True
        '
        'Coop
        '
        Me.Coop.AutoSize = True
        Me.Coop.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Coop.Location = New System.Drawing.Point(197, 93)
        Me.Coop.Name = "Coop"
        Me.Coop.Size = New System.Drawing.Size(127, 21)
        Me.Coop.TabIndex = 7
        Me.Coop.TabStop = True
        Me.Coop.Text = "Co-op Society"
        Me.Coop.UseVisualStyleBackColor = True
        '
        'Asso
        '
        Me.Asso.AutoSize = True
        Me.Asso.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Asso.Location = New System.Drawing.Point(15, 120)
        Me.Asso.Name = "Asso"
        Me.Asso.Size = New System.Drawing.Size(109, 21)
        Me.Asso.TabIndex = 8
        Me.Asso.TabStop = True
        Me.Asso.Text = "Association"
        Me.Asso.UseVisualStyleBackColor = True
        '
        'Oth
        '
        Me.Oth.AutoSize = True
        Me.Oth.Font = New System.Drawing.Font("Microsoft Sans Serif", 10.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Oth.Location = New System.Drawing.Point(197, 120)
        Me.Oth.Name = "Oth"
        Me.Oth.Size = New System.Drawing.Size(75, 21)
        Me.Oth.TabIndex = 9
        Me.Oth.TabStop = True
        Me.Oth.Text = "Others"
        Me.Oth.UseVisualStyleBackColor = True
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(197, 147)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(125, 20)
        Me.TextBox1.TabIndex = 10
        Me.TextBox1.Visible = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(37, 150)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(154, 13)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Please Enter Your Status Here:"
        Me.Label1.Visible = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.Button2.Location = New System.Drawing.Point(262, 173)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(62, 61)
        Me.Button2.TabIndex = 12
        Me.Button2.Text = "&BACK"
        Me.ToolTip1.SetToolTip(Me.Button2, "This will take you back to the Assesses master form")
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ToolTip1
        '
        Me.ToolTip1.AutoPopDelay = 0
        Me.ToolTip1.InitialDelay = 500
        Me.ToolTip1.ReshowDelay = 100
        '
        'Statusfrm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(334, 241)
        Me.ControlBox = False
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Oth)
        Me.Controls.Add(Me.Asso)
        Me.Controls.Add(Me.Coop)
        Me.Controls.Add(Me.Corp)
        Me.Controls.Add(Me.LocalAuth)
        Me.Controls.Add(Me.Huf)
        Me.Controls.Add(Me.PubLtd)
        Me.Controls.Add(Me.PvtLtd)
        Me.Controls.Add(Me.Partnersh)
        Me.Controls.Add(Me.solep)
        Me.Name = "Statusfrm"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Status of business"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents solep As System.Windows.Forms.RadioButton
    Friend WithEvents Partnersh As System.Windows.Forms.RadioButton
    Friend WithEvents PvtLtd As System.Windows.Forms.RadioButton
    Friend WithEvents PubLtd As System.Windows.Forms.RadioButton
    Friend WithEvents Huf As System.Windows.Forms.RadioButton
    Friend WithEvents LocalAuth As System.Windows.Forms.RadioButton
    Friend WithEvents Corp As System.Windows.Forms.RadioButton
    Friend WithEvents Coop As System.Windows.Forms.RadioButton
    Friend WithEvents Asso As System.Windows.Forms.RadioButton
    Friend WithEvents Oth As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
End Class
