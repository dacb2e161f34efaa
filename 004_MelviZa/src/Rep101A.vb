''' <summary>
''' A form that calls Close on crtfrbrch_a1 while it is closing; its Load handler is empty.
''' </summary>
Public Class Rep101A

    Private Sub Rep101A_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        crtfrbrch_a1.Close()
    End Sub

    Private Sub Rep101A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
