''' <summary>
''' The FORM 201C viewer that title opens after it has cut c:\report\reportmain.mdb down to the chosen period.
''' </summary>
Public Class Rep201C

    ''' <summary>
    ''' Closes the viewer's report source so it does not outlive this window.
    ''' </summary>
    Private Sub Rep201C_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        crt201c1.Close()
        title.Enabled = True
    End Sub
End Class
