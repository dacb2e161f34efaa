' Shows a report for one period. Class1.FrDate is turned into a date, then three adapters fill
' their datasets over one connection to assesses_master.mdb in SelDeal.path. An F203 row for that
' date is inserted first if none exists.
Option Strict Off
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class Form203
    Dim cn As New System.Data.OleDb.OleDbConnection
    Dim command2 As String
    Dim fdate As String
    Dim cl As New Class1
    ''' <summary>
    ''' Codes 4–12 give the first of that month in SelDeal.Yr and codes 1–3 use the next year, so
    ''' code 2 with Yr 2020 gives "01/02/2021".
    ''' </summary>
    Public Function monthly(ByVal rdate As Integer) As String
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
            monthly = "01/01/" & (SelDeal.Yr + 1)
        ElseIf rdate = 2 Then
            monthly = "01/02/" & (SelDeal.Yr + 1)
        ElseIf rdate = 3 Then
            monthly = "01/03/" & (SelDeal.Yr + 1)
            'quater
        ElseIf rdate = 21 Then
            monthly = "01/04/" & SelDeal.Yr
        ElseIf rdate = 22 Then
            monthly = "01/07/" & SelDeal.Yr
        ElseIf rdate = 23 Then
            monthly = "01/10/" & SelDeal.Yr
        ElseIf rdate = 24 Then
            monthly = "01/01/" & (SelDeal.Yr + 1)
        ElseIf rdate = 31 Then
            monthly = "31/03/" & (SelDeal.Yr + 1)

        End If
    End Function
    Private Sub Form203_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        fdate = monthly(Class1.FrDate)
        command2 = SelDeal.path
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()
        ' All three adapters share this opened connection.
        F203TableAdapter.Connection = cn
        F203TableAdapter.Fill(Me.F203Ds.F203, fdate)

        Assesses_masterTableAdapter.Connection = cn
        Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        printTableAdapter.Connection = cn
        printTableAdapter.Fill(Me.printDs.print)

        ' With no row for fdate, one is inserted and F203 refilled so the report has data.
        If F203BindingSource.Count = 0 Then
            cl.monthly(Class1.FrDate)
            F203TableAdapter.InsertQuery(cl.Fdt, cl.TDt)
            F203TableAdapter.Fill(Me.F203Ds.F203, fdate)
        End If
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()

    End Sub

End Class
