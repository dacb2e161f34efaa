''' <summary>
''' FORM 213: the daily account of commodities in Schedule III for the period chosen on title
''' (FlagForm 52): stock and purchases of each day (purch213) and sales and losses of each day
''' (sale213), their fdate the period start.
''' </summary>
Public Class ret213
    Dim cl As New Class1
    Public purch As DataTable
    Public sale As DataTable

    Private Sub ret213_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        purch = ReadRows("purch213", "fdate", title.TextBox26.Text, "purchid")
        sale = ReadRows("sale213", "fdate", title.TextBox26.Text, "saleid")
        ShowGrid(DataGridView1, purch, "Assessesid", "fdate", "purchid")
        ShowGrid(DataGridView2, sale, "Assessesid", "fdate", "saleid")
        Titles(DataGridView1, "date", "Date", "stkbeg", "Stock at beginning", "prchsofday", "Purchases", "manfact", "Manufactured", "gained", "Gained", "total", "Total", "totalofmonth", "Purchases of the month")
        Titles(DataGridView2, "date", "Date", "soldofday", "Sold", "lost1", "Lost in storage", "lost2", "Lost otherwise", "remainstk", "Stock left", "total", "Total")
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>
    ''' A day's total = stock at its beginning + purchases + manufactured + gained, the month's
    ''' purchases run on day by day; its sales total = sold + the two losses, and the stock left
    ''' is that day's total less its sales.
    ''' </summary>
    Public Sub cal()
        Dim month As Double
        For Each r As DataRow In purch.Rows
            If r.RowState <> DataRowState.Deleted Then
                r("total") = Val(r("stkbeg").ToString) + Val(r("prchsofday").ToString) + Val(r("manfact").ToString) + Val(r("gained").ToString)
                month += Val(r("prchsofday").ToString)
                r("totalofmonth") = month
            End If
        Next
        For Each r As DataRow In sale.Rows
            If r.RowState <> DataRowState.Deleted Then
                r("total") = Val(r("soldofday").ToString) + Val(r("lost1").ToString) + Val(r("lost2").ToString)
                Dim day() As DataRow = purch.Select("[date] = '" & Replace(r("date").ToString, "'", "''") & "'")
                If day.Length > 0 Then r("remainstk") = Val(day(0)("total").ToString) - Val(r("total").ToString)
            End If
        Next
        Label3.Text = "Purchases of the period : " & cl.valconv(month)
    End Sub

    Public Sub save()
        EndGrid(DataGridView1)
        EndGrid(DataGridView2)
        DropBlank(purch, "date")
        DropBlank(sale, "date")
        cal()
        Number(purch, "purchid", NextId("purch213", "purchid"))
        Number(sale, "saleid", NextId("sale213", "saleid"))
        For Each t As DataTable In New DataTable() {purch, sale}
            For Each r As DataRow In t.Rows
                If r.RowState <> DataRowState.Deleted Then
                    r("Assessesid") = Assessessel.id
                    r("fdate") = title.TextBox26.Text
                End If
            Next
        Next
        WriteRows("purch213", "fdate", title.TextBox26.Text, TableValues(purch))
        WriteRows("sale213", "fdate", title.TextBox26.Text, TableValues(sale))
    End Sub

    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated, DataGridView2.RowValidated
        cal()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub ret213_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        title.Enabled = True
        title.backclick()
    End Sub
End Class
