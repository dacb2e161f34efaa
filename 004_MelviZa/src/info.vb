''' <summary>
''' Form 101 (application for registration): the info row of the dealer's Assesses_master.mdb (turnover,
''' taxable turnover, registration act, dates); Print prints Form 101 through Printf ("Form101").
''' </summary>
Public Class info
    Dim tb As New DataTable

    Private Sub info_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        tb = AppTable.Fill(AppTable.MastDb(), "info", "", "")
        DataGridView1.DataSource = tb
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AppTable.SaveGrid(DataGridView1, AppTable.MastDb(), tb, "", "")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Enabled = False
        Printf.FlagRep = "Form101"
        Printf.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub info_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
