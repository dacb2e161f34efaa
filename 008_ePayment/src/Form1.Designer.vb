<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.btn_refresh_captcha = New System.Windows.Forms.Button()
        Me.txt_code = New System.Windows.Forms.TextBox()
        Me.lbl_captcha = New System.Windows.Forms.Label()
        Me.pic_box_captcha = New System.Windows.Forms.PictureBox()
        Me.btnSubmit = New System.Windows.Forms.Button()
        CType(Me.pic_box_captcha, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'btn_refresh_captcha
        '
        Me.btn_refresh_captcha.BackgroundImage = CType(resources.GetObject("btn_refresh_captcha.BackgroundImage"), System.Drawing.Image)
        Me.btn_refresh_captcha.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.btn_refresh_captcha.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btn_refresh_captcha.Location = New System.Drawing.Point(9, 114)
        Me.btn_refresh_captcha.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.btn_refresh_captcha.Name = "btn_refresh_captcha"
        Me.btn_refresh_captcha.Size = New System.Drawing.Size(42, 40)
        Me.btn_refresh_captcha.TabIndex = 21
        Me.btn_refresh_captcha.UseVisualStyleBackColor = True
        '
        'txt_code
        '
        Me.txt_code.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txt_code.Location = New System.Drawing.Point(62, 124)
        Me.txt_code.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.txt_code.MaxLength = 5
        Me.txt_code.Name = "txt_code"
        Me.txt_code.Size = New System.Drawing.Size(110, 29)
        Me.txt_code.TabIndex = 20
        '
        'lbl_captcha
        '
        Me.lbl_captcha.AutoSize = True
        Me.lbl_captcha.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lbl_captcha.Location = New System.Drawing.Point(51, 99)
        Me.lbl_captcha.Name = "lbl_captcha"
        Me.lbl_captcha.Size = New System.Drawing.Size(131, 14)
        Me.lbl_captcha.TabIndex = 23
        Me.lbl_captcha.Text = "Enter Answer of Equation"
        '
        'pic_box_captcha
        '
        Me.pic_box_captcha.BackColor = System.Drawing.Color.Transparent
        Me.pic_box_captcha.Dock = System.Windows.Forms.DockStyle.Top
        Me.pic_box_captcha.Location = New System.Drawing.Point(0, 0)
        Me.pic_box_captcha.Margin = New System.Windows.Forms.Padding(3, 4, 3, 4)
        Me.pic_box_captcha.Name = "pic_box_captcha"
        Me.pic_box_captcha.Size = New System.Drawing.Size(250, 88)
        Me.pic_box_captcha.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.pic_box_captcha.TabIndex = 22
        Me.pic_box_captcha.TabStop = False
        '
        'btnSubmit
        '
        Me.btnSubmit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.btnSubmit.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnSubmit.Location = New System.Drawing.Point(179, 114)
        Me.btnSubmit.Name = "btnSubmit"
        Me.btnSubmit.Size = New System.Drawing.Size(62, 41)
        Me.btnSubmit.TabIndex = 24
        Me.btnSubmit.Text = "Submit"
        Me.btnSubmit.UseVisualStyleBackColor = False
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Honeydew
        Me.ClientSize = New System.Drawing.Size(250, 170)
        Me.Controls.Add(Me.btnSubmit)
        Me.Controls.Add(Me.btn_refresh_captcha)
        Me.Controls.Add(Me.txt_code)
        Me.Controls.Add(Me.lbl_captcha)
        Me.Controls.Add(Me.pic_box_captcha)
        Me.Name = "Form1"
        Me.Text = "MELVIZA e-PAYMENT"
        CType(Me.pic_box_captcha, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents btn_refresh_captcha As System.Windows.Forms.Button
    Friend WithEvents txt_code As System.Windows.Forms.TextBox
    Friend WithEvents lbl_captcha As System.Windows.Forms.Label
    Friend WithEvents pic_box_captcha As System.Windows.Forms.PictureBox
    Friend WithEvents btnSubmit As System.Windows.Forms.Button

End Class
