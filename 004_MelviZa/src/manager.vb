''' <summary>
''' Form 106 (declaration of the manager): the manager rows of the dealer's Assesses_master.mdb; Print
''' prints the current manager's declaration through Printf ("Form106", report106 of TextBox1's id).
''' </summary>
Public Class manager
    Dim tb As New DataTable

    Private Sub manager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        tb = AppTable.Fill(AppTable.MastDb(), "manager", "", "")
        DataGridView1.DataSource = tb
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AppTable.SaveGrid(DataGridView1, AppTable.MastDb(), tb, "", "")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AppTable.PrintRow(Me, DataGridView1, TextBox1, "id", "Form106")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub manager_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
