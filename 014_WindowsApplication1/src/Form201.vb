' Loads a report for one period. On load, a period code from Class1.FrDate is turned into a
' first-of-month date string. A Jet OLE DB connection string to assesses_master.mdb, in the folder
' given by SelDeal.path, is then given to every table adapter. The master table is filled in full,
' the general, part and annex tables are filled filtered by that date, and then the report viewer
' is refreshed.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices.Marshal
Public Class Form201
    Dim cn As New OleDb.OleDbConnection
    Dim cmd1 As New OleDbCommand
    Dim cmd4 As New OleDbCommand
    Dim cmd12 As New OleDbCommand
    Dim cmdx As New OleDbCommand

    Dim cmdcst1 As New OleDbCommand
    Dim cmdcst2 As New OleDbCommand
    Dim cl As New Class1
 
    Dim command2 As String
    Dim fdate As String

    ''' <summary>
    ''' Codes 4–12 give the first of that month in 2006 and 1–3 the first in 2007, while 21–24 give
    ''' quarter starts from April. For example, monthly(22) returns "01/07/2006". Any other code
    ''' matches no case, so the result is Nothing.
    ''' </summary>
    Public Function monthly(ByVal rdate As Integer) As String
        Select Case rdate
            Case 4 : monthly = "01/04/2006"
            Case 5 : monthly = "01/05/2006"
            Case 6 : monthly = "01/06/2006"
            Case 7 : monthly = "01/07/2006"
            Case 8 : monthly = "01/08/2006"
            Case 9 : monthly = "01/09/2006"
            Case 10 : monthly = "01/10/2006"
            Case 11 : monthly = "01/11/2006"
            Case 12 : monthly = "01/12/2006"
            Case 1 : monthly = "01/01/2007"
            Case 2 : monthly = "01/02/2007"
            Case 3 : monthly = "01/03/2007"

            Case 21 : monthly = "01/04/2006"
            Case 22 : monthly = "01/07/2006"
            Case 23 : monthly = "01/10/2006"
            Case 24 : monthly = "01/01/2007"
        End Select

    End Function
    Private Sub Form201_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' If any step fails, such as a bad path or a failed Fill, it is skipped silently and later
        ' steps still run, so the report may show partial or empty data.
        On Error Resume Next
        fdate = monthly(Class1.FrDate)
        command2 = SelDeal.path
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"

        ' Each adapter's connection string is replaced before its Fill so that it reads the
        ' database chosen at runtime.
        Me.Assesses_masterTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)

        Me.general1TableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.general1TableAdapter.FillBy(Me.Ret201Ds.general1, fdate)
        Me.part1TableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.part1TableAdapter.FillBy(Me.Ret201Ds.part1, fdate)
        Me.part2TableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.part2TableAdapter.FillBy(Me.Ret201Ds.part2, fdate)
        Me.part3TableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.part3TableAdapter.FillBy(Me.Ret201Ds.part3, fdate)

        Me.part4TableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.part4TableAdapter.FillBy(Me.Ret201Ds.part4, fdate)
        Me.part5TableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.part5TableAdapter.FillBy(Me.Ret201Ds.part5, fdate)
        Me.part6TableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.part6TableAdapter.FillBy(Me.Ret201Ds.part6, fdate)
        Me.anxTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.anxTableAdapter.FillBy(Me.Ret201Ds.anx, fdate)

        Me.anx3TableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.anx3TableAdapter.FillBy(Me.Ret201Ds.anx3, fdate)
        ' The refresh comes after every fill so that the report renders the loaded rows.
        ReportViewer1.RefreshReport()
    End Sub

End Class
