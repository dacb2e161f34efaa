''' <summary>
''' A form that calls Close on crtcancel1 while it is closing; its Load handler and its handler for
''' the InitReport event of crtcancel1 are both empty.
''' </summary>
Public Class Rep103

    Private Sub Rep103_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        crtcancel1.Close()
    End Sub

    Private Sub Rep103_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

    End Sub

    Private Sub crtcancel1_InitReport(ByVal sender As Object, ByVal e As System.EventArgs) Handles crtcancel1.InitReport

    End Sub
End Class
