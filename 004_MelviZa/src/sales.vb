''' <summary>
''' The dealer's sales register: one row of sales an invoice (number, date dd/mm/yyyy, party,
''' its R.C. No., value, tax, additional tax and total), for the year. purchase is the same
''' register over the purchase table.
''' </summary>
Public Class sales
    Dim cl As New Class1
    ' The table of this register and title's flagshow for it.
    Protected table As String = "sales"
    Protected showflag As Integer = 3
    Public dt As DataTable

    Private Sub sales_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        title.flagshow = showflag
        dt = ReadRows(table, "assessesid", Assessessel.id, "saleid")
        ShowGrid(DataGridView1, dt, "assessesid", "saleid", "custno", "ddate", "month")
        Titles(DataGridView1, "invno", "Invoice No", "date", "Date (dd/mm/yyyy)", "name", "Party", "rcno", "R.C. No", "gbill", "Value", "gtax", "Tax", "AddTx", "Additional tax", "gtotal", "Total")
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>Each invoice's total = value + tax + additional tax; the register's totals below the grid.</summary>
    Public Sub cal()
        Dim n As Integer, bill, tax, tot As Double
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted Then
                r("gtotal") = Val(r("gbill").ToString) + Val(r("gtax").ToString) + Val(r("AddTx").ToString)
                r("month") = Mid(r("date").ToString, 4, 2)
                n += 1
                bill += Val(r("gbill").ToString)
                tax += Val(r("gtax").ToString) + Val(r("AddTx").ToString)
                tot += Val(r("gtotal").ToString)
            End If
        Next
        Label2.Text = "Invoices : " & n & "    Value : " & cl.valconv(bill) & "    Tax : " & cl.valconv(tax) & "    Total : " & cl.valconv(tot)
    End Sub

    Public Sub save()
        EndGrid(DataGridView1)
        DropBlank(dt, "invno", "gbill")
        cal()
        Number(dt, "saleid", NextId(table, "saleid"))
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted Then r("assessesid") = Assessessel.id
        Next
        WriteRows(table, "assessesid", Assessessel.id, TableValues(dt))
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

    Private Sub sales_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub

    Private Sub sales_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F10
                Button1_Click(sender, e)
            Case Keys.F4
                Button2_Click(sender, e)
        End Select
    End Sub
End Class
