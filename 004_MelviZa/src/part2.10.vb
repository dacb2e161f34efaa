Partial Public Class part2
    Inherits System.Windows.Forms.Form

    ''' <summary>The rate table of the first category (1%), as Button5 to Button9 open the others.</summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        GroupBox2.Visible = True
        GroupBox2.BringToFront()
        init_grid(sperc1, 1)
    End Sub
End Class
