''' <summary>
''' Builds a report from the Jet database `assesses_master.mdb` in the folder held by
''' `SelDeal.path`. On load, `Class1.FrDate` is turned into a date string by `monthly`, and that
''' string filters the F204 fill. The assessee and print tables are filled over the same open
''' connection. If no F204 row exists for that date, one is inserted from `Class1`'s own `Fdt` and
''' `TDt`, then the table is refilled and shown in print layout.
''' </summary>
Public Class Form204
    Dim cn As New OleDb.OleDbConnection
    Dim command2 As String
    Dim fdate As String
    Dim cl As New Class1
    ''' <summary>
    ''' Maps a period code to a day/month/year string for a year running April to March. Codes 4 to
    ''' 12 use `SelDeal.Yr`, and codes 1 to 3 use `Yr + 1`. Because `+` binds tighter than `&amp;`,
    ''' the year is added before it is joined to the text, so code 2 gives "01/02/" followed by `Yr
    ''' + 1`. Codes 21 to 24 give quarter starts, and 31 gives 31 March of `Yr + 1`. Any other code
    ''' leaves the result `Nothing`.
    ''' </summary>
    Function monthly(ByVal rdate As Integer) As String
        If rdate = 4 Then
            monthly = "01/04/" & SelDeal.Yr
        ElseIf rdate = 5 Then
            monthly = "01/05/" & SelDeal.Yr
        ElseIf rdate = 6 Then
            monthly = "01/06/" & SelDeal.Yr
        ElseIf rdate = 7 Then
            monthly = "01/07/" & SelDeal.Yr
        ElseIf rdate = 8 Then
            monthly = "01/08/" & SelDeal.Yr
        ElseIf rdate = 9 Then
            monthly = "01/09/" & SelDeal.Yr
        ElseIf rdate = 10 Then
            monthly = "01/10/" & SelDeal.Yr
        ElseIf rdate = 11 Then
            monthly = "01/11/" & SelDeal.Yr
        ElseIf rdate = 12 Then
            monthly = "01/12/" & SelDeal.Yr
        ElseIf rdate = 1 Then
            monthly = "01/01/" & SelDeal.Yr + 1
        ElseIf rdate = 2 Then
            monthly = "01/02/" & SelDeal.Yr + 1
        ElseIf rdate = 3 Then
            monthly = "01/03/" & SelDeal.Yr + 1

        ElseIf rdate = 21 Then
            monthly = "01/04/" & SelDeal.Yr
        ElseIf rdate = 22 Then
            monthly = "01/07/" & SelDeal.Yr
        ElseIf rdate = 23 Then
            monthly = "01/10/" & SelDeal.Yr
        ElseIf rdate = 24 Then
            monthly = "01/01/" & SelDeal.Yr + 1

        ElseIf rdate = 31 Then
            monthly = "31/03/" & SelDeal.Yr + 1
        Else

        End If
    End Function
    Private Sub Form204_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        fdate = monthly(Class1.FrDate)
        command2 = SelDeal.path

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()


        Me.F204TableAdapter.Connection = cn
        Me.F204TableAdapter.Fill(Me.F204Ds.F204, fdate)
        Me.Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        Me.printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        ' With no row for `fdate`, `cl.monthly` must run first so that `Fdt` and `TDt` are set
        ' before the insert. The refill uses the same `fdate`, so the new row appears only if it
        ' matches that date.
        If F204BindingSource.Count = 0 Then
            cl.monthly(Class1.FrDate)
            Me.F204TableAdapter.InsertQuery(cl.Fdt, cl.TDt)
            Me.F204TableAdapter.Fill(Me.F204Ds.F204, fdate)
        End If
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub


End Class
