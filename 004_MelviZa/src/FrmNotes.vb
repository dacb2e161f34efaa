''' <summary>
''' Lets the user view, edit or delete one of three plain-text audit notes files for the current
''' assessee and year. The file is AdtNotes1, 2 or 3 under
''' StartFrm.StrDataDir\Data\&lt;yr&gt;\&lt;id&gt;, chosen by AuditForm.NtsFlg, where any value
''' other than 1 or 2 selects the third. Load shows the matching heading and reads the file if it
''' exists. Button23 or F10 saves to the same path and closes, and Button24 or F6 closes without
''' saving. Load, save and delete each rebuild the path from the same flag, so a change to the
''' naming must be made in all three places.
''' </summary>
Public Class FrmNotes
    Private Sub FrmNotes_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' This runs on every way of leaving, whether save, cancel or the window's close box, so
        ' AuditForm is always enabled again afterwards.
        AuditForm.Enabled = True
    End Sub
    Private Sub FrmNotes_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any NtsFlg other than 1 or 2, including 0, falls through to the annexures file
        ' AdtNotes3.Txt.
        If AuditForm.NtsFlg = 1 Then
            Label9.Text = "NOTES TO FORM 217"
            ' A missing file leaves the box empty. PlainText reads the raw text, so no RTF
            ' formatting is expected or kept.
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes1.Txt") = True Then
                RichTextBox1.LoadFile(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes1.Txt", RichTextBoxStreamType.PlainText)
            End If
        ElseIf AuditForm.NtsFlg = 2 Then
            Label9.Text = "NOTES TO STATEMENTS"
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes2.Txt") = True Then
                RichTextBox1.LoadFile(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes2.Txt", RichTextBoxStreamType.PlainText)
            End If
        Else
            Label9.Text = "ANNEXURES NOTES"
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes3.Txt") = True Then
                RichTextBox1.LoadFile(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes3.Txt", RichTextBoxStreamType.PlainText)
            End If
        End If
        Panel3.Visible = True
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        RichTextBox1.Focus()
    End Sub
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        Dim strout As String
        If AuditForm.NtsFlg = 1 Then
            strout = StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes1.Txt"
        ElseIf AuditForm.NtsFlg = 2 Then
            strout = StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes2.Txt"
        Else
            strout = StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes3.Txt"
        End If
        ' This overwrites whatever is at the path. An empty box still writes an empty file rather
        ' than removing it.
        RichTextBox1.SaveFile(strout, RichTextBoxStreamType.PlainText)
        Me.Close()
    End Sub
    Private Sub RichTextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RichTextBox1.KeyDown
        ' Only F10 and F6 are intercepted. All other keys reach the text box as normal typing.
        Select Case e.KeyCode
            Case Keys.F10
                Me.Button23_Click(sender, e)
            Case Keys.F6
                Me.Button24_Click(sender, e)
        End Select
    End Sub
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        Me.Close()
    End Sub
    Private Sub FrmNotes_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Paint fires on every redraw, so the form is pushed back to this position whenever it
        ' repaints, even if the user moves it.
        Me.Left = 0
        Me.Top = Assesses.MenuStrip1.Top + AuditForm.Label1.Height
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If AuditForm.NtsFlg = 1 Then
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes1.Txt") = True Then
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes1.Txt")
            End If
        ElseIf AuditForm.NtsFlg = 2 Then
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes2.Txt") = True Then
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes2.Txt")
            End If
        Else
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes3.Txt") = True Then
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\AdtNotes3.Txt")
            End If
        End If
        ' The form stays open after a delete. Saving now would write an empty file back to the
        ' same path.
        RichTextBox1.Text = ""
    End Sub
End Class
