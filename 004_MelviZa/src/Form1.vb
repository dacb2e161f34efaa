''' <summary>
''' Shows a text file read-only in a fixed-width box. On load it opens ViewFileName if a caller set
''' it, otherwise Pagesetting.viewfile, then rescales the form through StartFrm.rsize. Typed keys
''' are discarded, and each caret move updates a one-based (line , column) readout.
''' </summary>
Public Class Form1
    Dim cl As New Class1
    Public ViewFileName As String = ""

    Private Sub Form1_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
    End Sub

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure, such as a missing file, is skipped, so the form still opens with an empty
        ' box.
        On Error Resume Next
        Dim fontNew As New Font("Courier New", 10)
        RtbPreview.Font = fontNew
        RtbPreview.Top = 5
        RtbPreview.ScrollBars = RichTextBoxScrollBars.Both
        If ViewFileName <> "" Then
            RtbPreview.LoadFile(ViewFileName, RichTextBoxStreamType.PlainText)
        Else
            RtbPreview.LoadFile(Pagesetting.viewfile, RichTextBoxStreamType.PlainText)
        End If
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        Label2.Text = Pagesetting.viewfile
    End Sub

    Private Sub RtbPreview_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RtbPreview.KeyPress
        ' Replacing the typed character with a null character stops text from being typed into the
        ' box.
        e.KeyChar = ChrW(0)
    End Sub

    Private Sub RtbPreview_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RtbPreview.SelectionChanged
        ' Example: caret at index 12 on the second line, which starts at index 8, shows "(2 , 5)".
        Label1.Text = "(" & Me.RtbPreview.GetLineFromCharIndex(Me.RtbPreview.GetFirstCharIndexOfCurrentLine()) + 1 & " , " & Me.RtbPreview.SelectionStart - Me.RtbPreview.GetFirstCharIndexOfCurrentLine() + 1 & ")"
    End Sub
End Class
