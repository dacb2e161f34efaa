''' <summary>
''' Form 206 (separate returns of branches): the dealer's sepreturn rows in Data\Application.mdb, kept
''' under the key the engine seeks (the dealer's id and a space); Print prints the current row through
''' Printf ("Form206", the engine reads Sprett1t = TextBox1).
''' </summary>
Public Class sepreturn
    Dim tb As New DataTable

    Private Sub sepreturn_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        tb = AppTable.Fill(AppTable.AppDb(), "sepreturn", "assid", Assessessel.id & " ")
        DataGridView1.DataSource = tb
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Enabled = False
        dealhelp.Show()
    End Sub

    ''' <summary>Called by the dealer list when one is picked: its name goes into the current row.</summary>
    Sub enable()
        On Error Resume Next
        If DataGridView1.CurrentRow IsNot Nothing AndAlso Not DataGridView1.CurrentRow.IsNewRow Then DataGridView1.CurrentRow.Cells("assname").Value = dealhelp.DataGridView1.CurrentRow.Cells(1).Value
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AppTable.SaveGrid(DataGridView1, AppTable.AppDb(), tb, "assid", Assessessel.id & " ")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AppTable.PrintRow(Me, DataGridView1, TextBox1, "sepid", "Form206")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub sepreturn_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
