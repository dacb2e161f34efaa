<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FileNew
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.Location = New System.Drawing.Point(20, 15)
        Me.RadioButton1.Size = New System.Drawing.Size(120, 20)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Text = "TEXT (.txt)"
        Me.RadioButton1.Checked = True
        '
        'RadioButton2
        '
        Me.RadioButton2.Location = New System.Drawing.Point(150, 15)
        Me.RadioButton2.Size = New System.Drawing.Size(140, 20)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Text = "DOCUMENT (.doc)"
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(110, 70)
        Me.Button1.Size = New System.Drawing.Size(85, 25)
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "&OK"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(205, 70)
        Me.Button2.Size = New System.Drawing.Size(85, 25)
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "&CLOSE"
        '
        'FileNew
        '
        Me.AcceptButton = Me.Button1
        Me.CancelButton = Me.Button2
        Me.ClientSize = New System.Drawing.Size(300, 110)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.RadioButton1, Me.RadioButton2, Me.Button1, Me.Button2})
        Me.Name = "FileNew"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "NEW LETTER"
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
End Class
