''' <summary>
''' A form that calls Close on crtbrch11 while it is closing; its Load handler is empty.
''' </summary>
Public Class Rep101B

    Private Sub Rep101B_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        crtbrch11.Close()
    End Sub

    Private Sub Rep101B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
