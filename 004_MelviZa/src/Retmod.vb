''' <summary>
''' DATA CORRECTION of one period chosen on RetRect (TextBox1 .. TextBox2): while it is open,
''' ChallanGrid shows and edits that period's challans.
''' </summary>
Public Class Retmod

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Enabled = False
        ChallanGrid.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Retmod_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        RetRect.Enabled = True
    End Sub
End Class
