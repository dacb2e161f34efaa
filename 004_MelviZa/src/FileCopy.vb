''' <summary>
''' Copies FileManager's chosen file (viewfile) to the path typed; closing gives FileManager back.
''' </summary>
Public Class FileCopy

    ''' <summary>
    ''' Proposes a target beside the source by splitting at the last backslash, so C:\A\b.txt gives
    ''' C:\A\Copy of b.txt; a bare name gives i = 0 and "Copy of " before the whole name.
    ''' </summary>
    Private Sub FileCopy_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim f As String = FileManager.viewfile
        Dim i As Integer = InStrRev(f, "\")
        Label2.Text = "FROM : " & f
        TextBox1.Text = Mid(f, 1, i) & "Copy of " & Mid(f, i + 1)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("Enter the File Name")
            Exit Sub
        End If
        Try
            ' CopyFile without the overwrite flag throws if the target exists; the catch shows the
            ' message and leaves the form open so another name can be typed.
            My.Computer.FileSystem.CopyFile(FileManager.viewfile, Trim(TextBox1.Text))
            MsgBox("File Copied")
            Me.Close()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' FileManager is re-enabled on every close: success, Cancel or the window's close box.
    ''' </summary>
    Private Sub FileCopy_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FileManager.Enabled = True
    End Sub
End Class
