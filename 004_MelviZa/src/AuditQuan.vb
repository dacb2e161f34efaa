''' <summary>
''' The audit report's quantitative details: for each commodity (a row of AuditCmlt) the
''' opening stock, purchases, manufacture, sales, their cumulative and the closing stock.
''' </summary>
Public Class AuditQuan
    Public dt As DataTable

    Private Sub AuditQuan_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        dt = ReadRows("AuditCmlt", "", Nothing, "Id")
        ' Blank lines to type in (save drops those left blank): what is typed into the grid's own
        ' new-row line is lost under Mono, which moves the edit to a fresh new-row line.
        For i As Integer = 1 To 20
            dt.Rows.Add()
        Next
        DataGridView1.AllowUserToAddRows = False
        ShowGrid(DataGridView1, dt, "Id")
        Titles(DataGridView1, "OpnStk", "Opening stock", "Mfg", "Manufactured", "Cumm", "Cumulative", "ClsStk", "Closing stock", "Sortage", "Shortage")
        cal()
    End Sub

    ''' <summary>Cumulative = opening stock + purchases + manufactured; closing stock = cumulative - sales.</summary>
    Public Sub cal()
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted Then
                r("Cumm") = Val(r("OpnStk").ToString) + Val(r("Purchase").ToString) + Val(r("Mfg").ToString)
                r("ClsStk") = Val(r("Cumm").ToString) - Val(r("Sales").ToString)
            End If
        Next
    End Sub

    Public Sub save()
        EndGrid(DataGridView1)
        DropBlank(dt, "Goods")
        cal()
        Number(dt, "Id", NextId("AuditCmlt", "Id"))
        WriteRows("AuditCmlt", "", Nothing, TableValues(dt))
        dt.AcceptChanges()
    End Sub

    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        cal()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub AuditQuan_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        AuditForm.Enabled = True
    End Sub
End Class
