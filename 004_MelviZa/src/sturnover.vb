''' <summary>
''' FORM 216: the dealer's statements of tax on the amounts received under a works contract
''' permission, one row of sturnover each; TextBox11 holds the current row's stid, by which the
''' engine prints it.
''' </summary>
Public Class sturnover
    Dim cl As New Class1
    Public dt As DataTable

    Private Sub sturnover_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        dt = ReadRows("sturnover", "Assessesid", Assessessel.id, "stid")
        ShowGrid(DataGridView1, dt, "Assessesid", "stid")
        Titles(DataGridView1, "fdate", "From", "tdate", "To", "permno", "Permission No", "recamt", "Amount received", "amtperc2", "Tax at 2%", "int", "Interest", "total", "Total", "ded", "Deduction", "txpayable", "Tax payable", "amtpaid", "Amount paid", "chalno", "Challan No", "date", "Date")
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>Tax at 2% of the amount received; total = tax + interest; payable = total - deduction.</summary>
    Public Sub cal()
        Dim pay As Double
        For Each r As DataRow In dt.Rows
            ' Deleted rows are skipped because reading a field of a deleted DataRow throws.
            If r.RowState <> DataRowState.Deleted Then
                ' The tax passes through valconv and back through Val, so the stored figure is the
                ' formatted amount, not the raw product.
                r("amtperc2") = Val(cl.valconv(Val(r("recamt").ToString) * 2 / 100))
                r("total") = Val(r("amtperc2").ToString) + Val(r("int").ToString)
                ' Each step reads the field set just before it. Example: received 50000 gives tax
                ' 1000; with interest 50 the total is 1050, and a deduction of 200 leaves 850
                ' payable.
                r("txpayable") = Val(r("total").ToString) - Val(r("ded").ToString)
                pay += Val(r("txpayable").ToString)
            End If
        Next
        Label2.Text = "Tax payable : " & cl.valconv(pay)
    End Sub

    Public Sub save()
        EndGrid(DataGridView1)
        DropBlank(dt, "permno", "recamt")
        cal()
        ' Rows get their stid before WriteRows, which is what Button3 relies on to find the row.
        Number(dt, "stid", NextId("sturnover", "stid"))
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted Then r("Assessesid") = Assessessel.id
        Next
        WriteRows("sturnover", "Assessesid", Assessessel.id, TableValues(dt))
        ' Accepting the changes after writing clears the row states, so a later save does not
        ' treat rows as added again, and deleted rows leave dt.
        dt.AcceptChanges()
    End Sub

    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        cal()
    End Sub

    Private Sub DataGridView1_CurrentCellChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.CurrentCellChanged
        On Error Resume Next
        ' When there is no current row the error is skipped and TextBox11 keeps its previous stid.
        TextBox11.Text = CType(DataGridView1.CurrentRow.DataBoundItem, DataRowView).Row("stid").ToString
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The statement is saved first, so the engine finds it by its stid.
        save()
        ' Called again after save so that TextBox11 picks up a stid the current row may only just
        ' have been given.
        DataGridView1_CurrentCellChanged(sender, e)
        cl.setdata()
        Printf.FlagRep = "Form216"
        Printf.Show()
    End Sub

    Private Sub sturnover_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
