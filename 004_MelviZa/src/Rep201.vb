''' <summary>
''' The FORM 201 viewer that title opens after it has cut c:\report\reportmain.mdb down to the chosen period.
''' </summary>
Public Class Rep201

    ''' <summary>
    ''' Closes the viewer's report source so it does not outlive this window.
    ''' </summary>
    Private Sub Rep201_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        crt2011.Close()
        title.Enabled = True
    End Sub
End Class
