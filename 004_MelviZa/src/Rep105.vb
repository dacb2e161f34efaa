''' <summary>
''' A form that calls Close on crtsecure1 while it is closing; its Load handler is empty.
''' </summary>
Public Class rep105

    Private Sub rep105_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        crtsecure1.Close()
    End Sub

    Private Sub rep105_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub
End Class
