''' <summary>
''' Prints the chosen file (FileWriter's filled letter, else FileManager's file) through Class1's
''' text printing, the given number of copies; closing gives the calling screen back.
''' </summary>
Public Class FilePrint
    Dim cl As New Class1

    Private Function PrnFile() As String
        If My.Forms.FileWriter.Visible Then Return My.Forms.FileWriter.filename1
        If My.Forms.FileManager.viewfile <> "" Then Return My.Forms.FileManager.viewfile
        Return My.Forms.FileManager.Label2.Text
    End Function

    Private Sub FilePrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = PrnFile()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        For i = 1 To NumericUpDown1.Value
            cl.startwinfile(PrnFile())
        Next
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub FilePrint_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If My.Forms.FileWriter.Visible Then
            My.Forms.FileWriter.Enabled = True
        Else
            My.Forms.FileManager.Enabled = True
        End If
    End Sub
End Class
