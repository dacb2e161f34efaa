<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPassword
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(15, 18)
        Me.Label1.Size = New System.Drawing.Size(120, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "OLD PASSWORD"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(140, 15)
        Me.TextBox1.Size = New System.Drawing.Size(200, 20)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(15, 48)
        Me.Label2.Size = New System.Drawing.Size(120, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = "NEW PASSWORD"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(140, 45)
        Me.TextBox2.Size = New System.Drawing.Size(200, 20)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(15, 78)
        Me.Label3.Size = New System.Drawing.Size(120, 20)
        Me.Label3.Name = "Label3"
        Me.Label3.Text = "CONFIRM"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(140, 75)
        Me.TextBox3.Size = New System.Drawing.Size(200, 20)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(160, 125)
        Me.Button1.Size = New System.Drawing.Size(85, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "&SAVE"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(255, 125)
        Me.Button2.Size = New System.Drawing.Size(85, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "&CLOSE"
        '
        'FrmPassword
        '
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(360, 170)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.TextBox1, Me.Label2, Me.TextBox2, Me.Label3, Me.TextBox3, Me.Button1, Me.Button2})
        Me.Name = "FrmPassword"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "CHANGE PASSWORD"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
