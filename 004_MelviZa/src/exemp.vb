''' <summary>
''' Form 209 (certificate of exemption): the dealer's exemption rows in Data\Application.mdb; Print prints
''' the current row's certificate through Printf ("Form209", the engine reads ExemptionId = TextBox1).
''' </summary>
Public Class exemp
    Dim tb As New DataTable

    Private Sub exemp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        tb = AppTable.Fill(AppTable.AppDb(), "exemption", "dealid", Assessessel.id)
        DataGridView1.DataSource = tb
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Enabled = False
        dealhelp.Show()
    End Sub

    ''' <summary>
    ''' Called by the dealer (or branch) list when one is picked: it becomes the addressee of the
    ''' current row.
    ''' </summary>
    Sub enable()
        On Error Resume Next
        tdid.Text = IIf(branchhelp.Visible, branchhelp.display(), dealhelp.display())
        If DataGridView1.CurrentRow IsNot Nothing AndAlso Not DataGridView1.CurrentRow.IsNewRow Then DataGridView1.CurrentRow.Cells("toadd").Value = tdid.Text
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AppTable.SaveGrid(DataGridView1, AppTable.AppDb(), tb, "dealid", Assessessel.id)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AppTable.PrintRow(Me, DataGridView1, TextBox1, "exempid", "Form209")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub exemp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
