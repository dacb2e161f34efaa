' Builds a report form for one period. On load it turns the period code in Class1.FrDate into a
' start-date string and opens the Access file assesses_master.mdb in the folder given by
' SelDeal.path. It fills three table adapters over that one connection. If no F202_1 row matches
' the date, it inserts one and refills, then shows the report in print layout.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Public Class Form202

    Dim cn As New OleDbConnection
    Dim command2 As String
    Dim fdate As String
    Dim cl As New Class1
    ''' <summary>
    ''' Codes 4–12 give the first of that month in SelDeal.Yr, and codes 1–3 give the first of that
    ''' month in the next year, so the period runs April to March. Codes 21–24 give quarter starts
    ''' and 31 gives 31 March of the next year. Any other code falls through and returns Nothing.
    ''' For example, code 2 with Yr 2020 gives "01/02/2021".
    ''' </summary>
    Function monthly(ByVal rdate As Integer) As String
        If rdate = 4 Then
            Return "01/04/" + SelDeal.Yr
        ElseIf rdate = 5 Then
            Return "01/05/" + SelDeal.Yr
        ElseIf rdate = 6 Then
            Return "01/06/" + SelDeal.Yr
        ElseIf rdate = 7 Then
            Return "01/07/" + SelDeal.Yr
        ElseIf rdate = 8 Then
            Return "01/08/" + SelDeal.Yr
        ElseIf rdate = 9 Then
            Return "01/09/" + SelDeal.Yr
        ElseIf rdate = 10 Then
            Return "01/10/" + SelDeal.Yr
        ElseIf rdate = 11 Then
            Return "01/11/" + SelDeal.Yr
        ElseIf rdate = 12 Then
            Return "01/12/" + SelDeal.Yr
        ElseIf rdate = 1 Then
            Return "01/01/" & (SelDeal.Yr + 1)
        ElseIf rdate = 2 Then
            Return "01/02/" & (SelDeal.Yr + 1)
        ElseIf rdate = 3 Then
            Return "01/03/" & (SelDeal.Yr + 1)
        ElseIf rdate = 21 Then
            Return "01/04/" + SelDeal.Yr
        ElseIf rdate = 22 Then
            Return "01/07/" + SelDeal.Yr
        ElseIf rdate = 23 Then
            Return "01/10/" + SelDeal.Yr
        ElseIf rdate = 24 Then
            Return "01/01/" & (SelDeal.Yr + 1)
        ElseIf rdate = 31 Then
            Return "31/03/" & (SelDeal.Yr + 1)
        Else

        End If
    End Function

    Private Sub Form202_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The date must be ready before the F202_1 fills below, which filter on it.
        fdate = monthly(Class1.FrDate)
        command2 = SelDeal.path
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"

        cn.Open()
        ' Each adapter reuses the single connection opened above.
        Assesses_masterTableAdapter.Connection = cn
        Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)

        F202_1TableAdapter.Connection = cn

        F202_1TableAdapter.Fill(Me.F202Ds.F202_1, fdate)

        printTableAdapter.Connection = cn
        printTableAdapter.Fill(Me.printDs.print)

        If (F202_1BindingSource.Count = 0) Then
            ' cl.monthly runs first so that cl.Fdt and cl.TDt are set before the insert reads
            ' them.
            cl.monthly(Class1.FrDate)
            F202_1TableAdapter.InsertQuery(cl.Fdt, cl.TDt, Class1.FrDate)
            F202_1TableAdapter.Fill(Me.F202Ds.F202_1, fdate)
        End If

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
    End Sub


End Class
