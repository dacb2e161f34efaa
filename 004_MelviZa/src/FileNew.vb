''' <summary>
''' NEW letter of FileWriter: picks the letter's kind (text or document) and opens FileWriter's
''' editor empty; SAVE there asks the name in FileName.
''' </summary>
Public Class FileNew
    Public Ext As String = "txt"

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Ext = IIf(RadioButton2.Checked, "doc", "txt")
        FileWriter.RtbSave.Visible = True
        FileWriter.Panel7.Visible = True
        FileWriter.Panel1.Visible = False
        Me.Close()
        FileWriter.RtbSave.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        FileWriter.enadd()
        Me.Close()
    End Sub

    Private Sub FileNew_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FileWriter.Enabled = True
    End Sub
End Class
