''' <summary>
''' DATA CORRECTION: the periods for which the dealer has saved return data (Form 201 sections
''' and challans); MODIFY opens Retmod for the chosen one.
''' </summary>
Public Class RetRect
    ''' <summary>
    ''' The distinct periods found in the dealer's saved return data, one row per start date, bound
    ''' read-only to the grid.
    ''' </summary>
    Public dt As DataTable

    Private Sub RetRect_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        dt = New DataTable
        dt.Columns.Add("From")
        dt.Columns.Add("To")
        For Each t As String In New String() {"part1", "part2", "part3", "part4", "part5", "part6"}
            For Each r As DataRow In ReadRows(t).Rows
                add(r("fromdat").ToString, r("todat").ToString)
            Next
        Next
        ' Challan rows name their period columns fromdate and todate, unlike fromdat and todat in
        ' the part tables.
        For Each r As DataRow In ReadRows("challan").Rows
            add(r("fromdate").ToString, r("todate").ToString)
        Next
        DataGridView1.DataSource = dt
        DataGridView1.ReadOnly = True
    End Sub

    Private Sub add(ByVal f As String, ByVal t As String)
        ' Empty start dates and starts already listed are skipped, so a period saved in part1 and
        ' part3 shows once with the first To seen; quotes are doubled so the filter string stays
        ' valid.
        If f <> "" AndAlso dt.Select("[From] = '" & Replace(f, "'", "''") & "'").Length = 0 Then dt.Rows.Add(f, t)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' CurrentRow is Nothing when no period was found, so the grid is empty.
        If DataGridView1.CurrentRow Is Nothing Then
            MsgBox("Please Select the Period")
            Exit Sub
        End If
        ' Cells 0 and 1 are the From and To columns in the order Load added them.
        Retmod.TextBox1.Text = DataGridView1.CurrentRow.Cells(0).Value
        Retmod.TextBox2.Text = DataGridView1.CurrentRow.Cells(1).Value
        Me.Enabled = False
        Retmod.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub RetRect_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
