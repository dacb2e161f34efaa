<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Splash
    Inherits System.Windows.Forms.Form

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(20, 30)
        Me.Label1.Size = New System.Drawing.Size(320, 20)
        Me.Label1.Name = "Label1"
        Me.Label1.Text = "PLEASE WAIT ..."
        Me.Label1.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.0!)
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(20, 70)
        Me.Label2.Size = New System.Drawing.Size(320, 20)
        Me.Label2.Name = "Label2"
        Me.Label2.Text = ""
        '
        'Timer1
        '
        Me.Timer1.Interval = 3000
        '
        'Splash
        '
        Me.ClientSize = New System.Drawing.Size(360, 120)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.Label2})
        Me.Name = "Splash"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "MELVIZA"
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedToolWindow
        Me.ResumeLayout(False)
        Me.PerformLayout()
    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
End Class
