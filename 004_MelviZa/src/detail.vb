''' <summary>The chosen dealer's particulars (its Assesses_master row), one line a field.</summary>
Public Class detail

    Private Sub detail_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Dim dt As New DataTable
        dt.Columns.Add("Field")
        dt.Columns.Add("Value")
        ' Only the first row is shown; with no rows the grid has just the Field and Value headers.
        Dim rows As DataTable = ReadRows("Assesses_master")
        If rows.Rows.Count > 0 Then
            For Each c As DataColumn In rows.Columns
                ' ToString turns a DBNull column into an empty string.
                dt.Rows.Add(c.ColumnName, rows.Rows(0)(c).ToString)
            Next
        End If
        DataGridView1.DataSource = dt
        DataGridView1.ReadOnly = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub detail_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Gives control back to the dealer screen.
        Assesses.Enabled = True
    End Sub
End Class
