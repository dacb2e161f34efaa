''' <summary>The records ImpFile read for the chosen months (ImpFile.ViewArr), before they are imported.</summary>
Public Class ImpView

    Private Sub ImpView_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim dt As New DataTable
        For Each h As String In New String() {"Date", "Invoice No", "Party", "R.C. No", "Goods", "Value", "Tax", "Total"}
            dt.Columns.Add(h)
        Next
        If ImpFile.ViewArr IsNot Nothing Then
            For Each rec() As String In ImpFile.ViewArr
                If rec IsNot Nothing Then dt.Rows.Add(rec)
            Next
        End If
        DataGridView1.DataSource = dt
        DataGridView1.ReadOnly = True
        Label2.Text = "Records : " & dt.Rows.Count
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ImpView_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' ImpFile hid itself to show this list.
        ImpFile.Show()
    End Sub
End Class
