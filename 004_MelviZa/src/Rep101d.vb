''' <summary>
''' A form that calls Close on crtfrprtnr_d1 while it is closing; its Load handler is empty.
''' </summary>
Public Class Rep101d

    Private Sub Rep101d_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub Rep101d_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        crtfrprtnr_d1.Close()
    End Sub
End Class
