Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Public Class CST3B
    Dim Cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim command2 As String
    Dim fdate As String
    Dim cl As New Class1
    ''' <summary>
    ''' Deletes the temporary 'CST AMOUNT' row that the load handler inserted, then closes the
    ''' shared connection; On Error Resume Next lets the form close even if the delete or close
    ''' fails.
    ''' </summary>
    Private Sub CST3B_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        cmd = New OleDbCommand("Delete from tinno where status = 'CST AMOUNT'", Cn)
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        Cn.Close()
    End Sub

    Private Sub CST3B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' fdate is worked out once from the period code and is the parameter for both ret3B fills,
        ' so later changes to Class1.FrDate do not alter it.
        fdate = monthly(Class1.FrDate)
        command2 = SelDeal.path
        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        Cn.Open()
        cmd = New OleDbCommand
        cmd.Connection = Cn
        ' Tries to create the tinno table on every load; if the table already exists, the error is
        ' swallowed and loading continues.
        Try
            cmd.CommandText = "Create table tinno([auth] text,[status] Text,[tinno] Text)"
            cmd.ExecuteNonQuery()
            cmd.Dispose()
        Catch ex As Exception
        End Try

        Me.Assesses_masterTableAdapter.Connection = Cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)

        ret3BTableAdapter.Connection = Cn
        ret3BTableAdapter.Fill(Ret3B._ret3B, fdate)

        printTableAdapter.Connection = Cn
        printTableAdapter.Fill(printDs.print)

        ' Stores the first ret3B row's challan amount, turned into text by ConvAmtTxt, as a 'CST
        ' AMOUNT' row for the report; Val turns non-numeric text into 0.
        cmd = New OleDbCommand("insert into tinno (auth,status) values (?,'CST AMOUNT')", Cn)
        cmd.Parameters.AddWithValue("@auth", CStr(cl.ConvAmtTxt(Val(Ret3B.Tables(0).Rows(0)("chalamt").ToString))))
        cmd.ExecuteNonQuery()

        tinnoTableAdapter.Connection = Cn
        tinnoTableAdapter.FillBy(Me.TinNoDs.tinno)

        ' If the period has no ret3B row, one is inserted and the data reloaded; quarter codes 21
        ' to 24 are first replaced by that quarter's starting month, so 22 becomes 7.
        If ret3BBindingSource.Count = 0 Then
            cl.monthly(Class1.FrDate)
            Select Case Class1.FrDate - 21
                Case 0
                    Class1.FrDate = 4      '01/04
                Case 1
                    Class1.FrDate = 7      '01/07
                Case 2
                    Class1.FrDate = 10     '01/10
                Case 3
                    Class1.FrDate = 1      '01/01
                ' Code 31 is the year-end code, and it is stored as 13.
                Case 10
                    Class1.FrDate = 13
            End Select
            ret3BTableAdapter.InsertQuery(cl.Fdt, cl.TDt, Class1.FrDate)
            ret3BTableAdapter.Fill(Ret3B._ret3B, fdate)
        End If

        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
    ''' <summary>
    ''' Months 4 to 12 use SelDeal.Yr and months 1 to 3 use SelDeal.Yr + 1, so the year runs from
    ''' April; + binds tighter than &amp;, so the year is added first and then appended.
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
            monthly = "01/01/" & SelDeal.Yr + 1
        ElseIf rdate = 2 Then
            monthly = "01/02/" & SelDeal.Yr + 1
        ElseIf rdate = 3 Then
            monthly = "01/03/" & SelDeal.Yr + 1
        ElseIf rdate = 21 Then
            monthly = "01/04/" & SelDeal.Yr 'BELOW YEAR MANY CHANGES FOR QUARTERL STATEMENT HERE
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
End Class
