' Manages an options panel whose six text boxes are switched on and off by CheckBox13, with
' keyboard navigation between those boxes. It also opens that panel over the main one and launches
' an external editor on the file path in TextBox1. Panel4 is brought forward by Button9, after
' which CheckBox13 controls which inputs are usable.
Partial Public Class ImpFile
    Inherits System.Windows.Forms.Form

    Dim cl As Class1

    Private Sub CheckBox13_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox13.CheckedChanged
        ' Checking focuses the first box for entry; unchecking moves focus to Button8 because the
        ' boxes become disabled.
        If CheckBox13.Checked = True Then
            TextBox24.Enabled = True
            TextBox25.Enabled = True
            TextBox26.Enabled = True
            TextBox27.Enabled = True
            TextBox28.Enabled = True
            TextBox29.Enabled = True
            TextBox24.Focus()
        Else
            TextBox24.Enabled = False
            TextBox25.Enabled = False
            TextBox26.Enabled = False
            TextBox27.Enabled = False
            TextBox28.Enabled = False
            TextBox29.Enabled = False
            Button8.Focus()
        End If
    End Sub

    Private Sub TextBox24_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox24.KeyDown, TextBox25.KeyDown, TextBox26.KeyDown, TextBox27.KeyDown, TextBox28.KeyDown, TextBox29.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter and Down both advance to the next control in tab order, while Up sends
                ' Shift+Tab to step back.
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.F6
                ' F6 in any box acts like clicking Button7, passing the key arguments as plain
                ' event arguments.
                Button7_Click(sender, e)
        End Select
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Panel2 is disabled while Panel4 is shown, so only the overlay accepts input.
        Panel2.Enabled = False
        Panel4.Visible = True
        Panel4.BringToFront()
        CheckBox13.Focus()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The editor opens only when FileFlg is 1 or 2; any other value does nothing.
        If FileFlg = 1 Or FileFlg = 2 Then
            Try
                Shell("Edit.com " + cl.RetDosName(TextBox1.Text), AppWinStyle.MaximizedFocus)
            Catch ex As Exception
                ' If the Edit.com launch or the name conversion throws, Notepad opens the original
                ' path, quoted so spaces survive.
                Shell("Notepad.exe """ + TextBox1.Text + """", AppWinStyle.MaximizedFocus)
            End Try
        End If
    End Sub
End Class
