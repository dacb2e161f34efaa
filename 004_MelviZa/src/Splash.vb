''' <summary>
''' Shown while the chart program (chart.exe) starts after GRAPHS; closes itself after a few
''' seconds or on a click.
''' </summary>
Public Class Splash

    Private Sub Splash_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Label2.Text = "Starting the graphs of " & StartFrm.yr & " ..."
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Timer1.Enabled = False
        Me.Close()
    End Sub

    Private Sub Splash_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Click, Label1.Click, Label2.Click
        Me.Close()
    End Sub
End Class
