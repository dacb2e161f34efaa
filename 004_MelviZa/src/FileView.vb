' Shows a plain-text file in a rich text box, either as a read-only viewer that steps through the
' file list held by FileManager or, when FileManager.Mode is 2, as an editor that saves back to
' FileManager.viewfile. Each file loaded, whether at start or while stepping, is followed by a
' call to Class1.cls2.initlize for names ending in "txt" or setwindowsvariable otherwise. The
' index cpos tracks the current list entry. While editing, function keys F1 to F9 insert strings
' at the caret, and F10 inserts the contents of another file.
Imports System.IO
Public Class FileView

    Dim cl As New Class1
    Dim cpos As Integer
    Dim c As String


    ''' <summary>
    ''' Re-enables whichever calling form is still visible, FileWriter first, so it accepts input
    ''' again after this form closes.
    ''' </summary>
    Private Sub FileView_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If My.Forms.FileWriter.Visible Then
            My.Forms.FileWriter.Enabled = True
        Else
            My.Forms.FileManager.Enabled = True
        End If
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Character code 12 (form feed), inserted by F9.
        c = Chr(12)
        Dim fnt As New Font("Courier New", 10)
        RtbPreview.Font = fnt
        Label2.Text = My.Forms.FileManager.Label2.Text
        Label2.Update()
        ' Centres the label in the gap between the two buttons, e.g. Button5 at 10 with width 80
        ' ends at 90, Button6 at 290 leaves a 200 gap, so a 100-wide label goes at 90 + 50 = 140.
        Label2.Left = Button5.Left + Button5.Width + ((Button6.Left - (Button5.Left + Button5.Width)) - Label2.Width) / 2
        RtbPreview.ScrollBars = RichTextBoxScrollBars.Both
        If My.Forms.FileManager.Mode = 2 Then
            RtbPreview.ReadOnly = False
            Button5.Text = "SAVE"
            Button6.Text = "EXIT"
            Me.Text = "Smart Text Editor"
            RtbPreview.BackColor = Color.SeaShell
        End If
        ' When opened from FileWriter instead of FileManager, the stepping buttons are hidden and
        ' FileWriter's file is shown.
        If My.Forms.FileManager.Visible = True Then
            RtbPreview.LoadFile(My.Forms.FileManager.viewfile, RichTextBoxStreamType.PlainText)
        Else
            Button5.Visible = False
            Button6.Visible = False
            RtbPreview.LoadFile(My.Forms.FileWriter.filename1, RichTextBoxStreamType.PlainText)
        End If
        cpos = 0
        Class1.cls2.create_connection()
        If Not My.Forms.FileWriter.Visible Then
            ' Mid from Len - 2 for 3 characters takes the last three characters, so "NOTE.TXT"
            ' gives "txt" after LCase.
            If LCase(Mid(My.Forms.FileManager.viewfile, Len(My.Forms.FileManager.viewfile) - 2, 3)) = "txt" Then
                Class1.cls2.initlize()
            Else
                Class1.cls2.setwindowsvariable()
            End If
        End If
        My.Forms.StartFrm.rsize.ChangeScreen(Me, My.Forms.StartFrm.StrDataDir)
    End Sub

    ''' <summary>
    ''' In edit mode this saves and closes; in view mode it steps back one entry, stopping at index
    ''' 0.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        On Error Resume Next
        If Button5.Text = "SAVE" Then
            Dim str() As String
            str = RtbPreview.Lines
            ' Writes each line of the box as a separate line, replacing the file's previous
            ' contents.
            File.WriteAllLines(My.Forms.FileManager.viewfile, str)
            My.Forms.FileManager.Enabled = True
            Me.Close()
        Else
            ' cpos stays within 0 to FileManager.cnt, so a press at the first entry does nothing.
            If cpos > 0 Then
                cpos = cpos - 1
                ' List entries hold bare names, so the data directory and the RFiles folder are
                ' prepended for both the label and the load.
                Label2.Text = My.Forms.StartFrm.StrDataDir & "\RFiles\" & My.Forms.FileManager.str(cpos)
                Label2.Left = (Me.Width - Label2.Width) / 2
                If LCase(Mid(My.Forms.FileManager.str(cpos), Len(My.Forms.FileManager.str(cpos)) - 2, 3)) = "txt" Then
                    Class1.cls2.initlize()
                Else
                    Class1.cls2.setwindowsvariable()
                End If
                RtbPreview.LoadFile(My.Forms.StartFrm.StrDataDir & "\RFiles\" & My.Forms.FileManager.str(cpos), RichTextBoxStreamType.PlainText)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Mirrors Button5: closes in edit mode, otherwise steps forward until cpos reaches
    ''' FileManager.cnt.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        On Error Resume Next
        If Button6.Text = "EXIT" Then
            My.Forms.FileManager.Enabled = True
            Me.Close()
        Else
            If cpos < My.Forms.FileManager.cnt Then
                cpos = cpos + 1
                Label2.Text = My.Forms.StartFrm.StrDataDir & "\RFiles\" & My.Forms.FileManager.str(cpos)
                Label2.Left = (Me.Width - Label2.Width) / 2
                If LCase(Mid(My.Forms.FileManager.str(cpos), Len(My.Forms.FileManager.str(cpos)) - 2, 3)) = "txt" Then
                    Class1.cls2.initlize()
                Else
                    Class1.cls2.setwindowsvariable()
                End If
                RtbPreview.LoadFile(My.Forms.StartFrm.StrDataDir & "\RFiles\" & My.Forms.FileManager.str(cpos), RichTextBoxStreamType.PlainText)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Each insertion rebuilds Text as the part before the caret, the inserted string, then the
    ''' rest, e.g. "abcd" with the caret at 2 becomes "ab" + string + "cd".
    ''' </summary>
    Private Sub RtbPreview_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RtbPreview.KeyDown
        Dim pos As Integer
        ' Saved first because replacing Text moves the caret, and it is restored at the end.
        pos = RtbPreview.SelectionStart
        If e.KeyCode = Keys.F1 Then
            RtbPreview.Text = Mid(RtbPreview.Text, 1, RtbPreview.SelectionStart) & _
            Class1.cls2.BoldOn & _
            Mid(RtbPreview.Text, RtbPreview.SelectionStart + 1, Len(RtbPreview.Text))
        End If
        If e.KeyCode = Keys.F2 Then
            RtbPreview.Text = Mid(RtbPreview.Text, 1, RtbPreview.SelectionStart) & _
            Class1.cls2.BoldOff & _
            Mid(RtbPreview.Text, RtbPreview.SelectionStart + 1, Len(RtbPreview.Text))
        End If
        If e.KeyCode = Keys.F3 Then
            RtbPreview.Text = Mid(RtbPreview.Text, 1, RtbPreview.SelectionStart) & _
            Class1.cls2.UnderlineOn & _
            Mid(RtbPreview.Text, RtbPreview.SelectionStart + 1, Len(RtbPreview.Text))
        End If
        If e.KeyCode = Keys.F4 Then
            RtbPreview.Text = Mid(RtbPreview.Text, 1, RtbPreview.SelectionStart) & _
            Class1.cls2.UnderlineOff & _
            Mid(RtbPreview.Text, RtbPreview.SelectionStart + 1, Len(RtbPreview.Text))
        End If
        If e.KeyCode = Keys.F5 Then
            RtbPreview.Text = Mid(RtbPreview.Text, 1, RtbPreview.SelectionStart) & _
            Class1.cls2.CondenceOn & _
            Mid(RtbPreview.Text, RtbPreview.SelectionStart + 1, Len(RtbPreview.Text))
        End If
        If e.KeyCode = Keys.F6 Then
            RtbPreview.Text = Mid(RtbPreview.Text, 1, RtbPreview.SelectionStart) & _
            Class1.cls2.CondenceOff & _
            Mid(RtbPreview.Text, RtbPreview.SelectionStart + 1, Len(RtbPreview.Text))
        End If
        If e.KeyCode = Keys.F7 Then
            RtbPreview.Text = Mid(RtbPreview.Text, 1, RtbPreview.SelectionStart) & _
            Class1.cls2.DoubleWidthOn & _
            Mid(RtbPreview.Text, RtbPreview.SelectionStart + 1, Len(RtbPreview.Text))
        End If
        If e.KeyCode = Keys.F8 Then
            RtbPreview.Text = Mid(RtbPreview.Text, 1, RtbPreview.SelectionStart) & _
            Class1.cls2.DoubleWidthOff & _
            Mid(RtbPreview.Text, RtbPreview.SelectionStart + 1, Len(RtbPreview.Text))
        End If
        If e.KeyCode = Keys.F9 Then
            RtbPreview.Text = Mid(RtbPreview.Text, 1, RtbPreview.SelectionStart) & _
            c & _
            Mid(RtbPreview.Text, RtbPreview.SelectionStart + 1, Len(RtbPreview.Text))
        End If
        If e.KeyCode = Keys.F10 Then
            Dim fn As String
            fn = InputBox("Enter the File Name with Full Path, which file you want to copy in this file.")
            If Not fn = "" Then
                Dim ans As String
                ans = ""
                Try
                    ' A file that cannot be read leaves ans empty, so the text is rewritten with
                    ' nothing added.
                    ans = System.IO.File.ReadAllText(fn)
                Catch ex As Exception
                End Try
                RtbPreview.Text = Mid(RtbPreview.Text, 1, RtbPreview.SelectionStart) & _
                ans & _
                Mid(RtbPreview.Text, RtbPreview.SelectionStart + 1, Len(RtbPreview.Text))
            End If
        End If
        ' Puts the caret back where it was, which is before any inserted string.
        RtbPreview.SelectionStart = pos
    End Sub

    Private Sub RtbPreview_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RtbPreview.SelectionChanged
        ' Shows the 1-based line and column, e.g. caret at index 7 on line index 1 starting at
        ' index 5 gives "(2 , 3)".
        line1.Text = "(" & RtbPreview.GetLineFromCharIndex(RtbPreview.GetFirstCharIndexOfCurrentLine) + 1 & " , " & RtbPreview.SelectionStart - RtbPreview.GetFirstCharIndexOfCurrentLine + 1 & ")"
    End Sub
End Class
