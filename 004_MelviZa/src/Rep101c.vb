''' <summary>
''' A form that calls Close on crtprtnr_c1 while it is closing; its Load handler is empty.
''' </summary>
Public Class Rep101c

    Private Sub Rep101c_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        crtprtnr_c1.Close()
    End Sub

    Private Sub Rep101c_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
