' Builds a Form 216A report. On load it opens the Jet database under SelDeal.path and fills the
' print and assessee data sets. It then recreates the scratch table Tmp201A, copies the
' CLMCRDT216A certificate rows that match the selected start date into it through InsData, and
' shows the result in the report viewer. The connection cn and command cmd are shared by loading,
' InsData and closing, so InsData must run after cn is open and the Tmp201A adapter has its
' connection. Closing drops Tmp201A and closes cn.
Imports System.Data.OleDb
Public Class NForm216A
    Dim cn As New OleDbConnection
    Dim cn1 As New OleDbConnection
    Dim command2 As String
    Dim fdate As String
    Dim cmd As New OleDbCommand
    Dim cl As New Class1
    Dim bname As String
    Dim bname1 As String
    Dim bname2 As String
    ''' <summary>
    ''' Maps a period code to a dd/MM/yyyy string. Codes 4–12 give the first of that month in
    ''' SelDeal.Yr, and codes 1–3 give the first of that month in the next year. Codes 21–24 give
    ''' quarter starts, and 31 gives 31/03 of the next year. For example, with Yr "2015", code 2
    ''' gives "01/02/2016", because + binds tighter than &amp;. Any other code returns Nothing.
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
            monthly = "01/01/" & CDbl(SelDeal.Yr) + 1
        ElseIf rdate = 2 Then
            monthly = "01/02/" & CDbl(SelDeal.Yr) + 1
        ElseIf rdate = 3 Then
            monthly = "01/03/" & CDbl(SelDeal.Yr) + 1
        'For Quarter
        ElseIf rdate = 21 Then
            monthly = "01/04/" & SelDeal.Yr
        ElseIf rdate = 22 Then
            monthly = "01/07/" & SelDeal.Yr
        ElseIf rdate = 23 Then
            monthly = "01/10/" & SelDeal.Yr
        ElseIf rdate = 24 Then
            monthly = "01/01/" & CDbl(SelDeal.Yr) + 1
        ElseIf rdate = 31 Then
            monthly = "31/03/" & CDbl(SelDeal.Yr) + 1
        End If
    End Function

    Private Sub NForm216A_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A failed drop is ignored, for example when the table was never created.
        Try
            cmd.CommandText = "drop table Tmp201A"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        cmd.Dispose()
        cn.Close()
    End Sub
    Private Sub NForm216A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Every failing step below is skipped silently. If Tmp201A already exists, the create
        ' fails and the following delete empties the old table instead.
        On Error Resume Next
        command2 = SelDeal.path
        cn.Close()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()
        Me.printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        Me.Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        ' The caption uses BNAME from the first assessee row.
        Me.Text = "FORM 216A - " & Assesses_masterDataSet.Tables(0).Rows(0).Item("BNAME").ToString
        cmd = New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "delete * from Tmp201A"
        cmd.ExecuteNonQuery()
        Me.Tmp201ATableAdapter.Connection = cn
        Call InsData()
        Me.Tmp201ATableAdapter.Fill(Me.Tmp201ADs.Tmp201A)
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
        ' The path given here is SelDeal.path cut just before "\DATA", matched without regard to
        ' case.
        SelDeal.rsize.ChangeScreen(Me, SelDeal.path.Substring(0, SelDeal.path.ToUpper.IndexOf("\DATA")))
    End Sub

    Sub InsData()
        ' The return value is discarded, and the rows below are stamped with cl.Fdt and cl.TDt,
        ' read after this call.
        cl.monthly(Class1.FrDate)
        ' OleDb binds ? by position, so the parameter name is only a label. Rows come in
        ' certificate-date order, and that order sets their serial numbers.
        cmd = New OleDbCommand("SELECT * FROM CLMCRDT216A WHERE FROMDATE = ? ORDER BY CERTDATE", cn)
        cmd.Parameters.AddWithValue("@FROMDATE", cl.Fdt)
        Dim cr As OleDbDataReader
        cr = cmd.ExecuteReader

        Dim dt As String
        Dim fm As String
        Dim br As String

        Dim tx As Double
        Dim val As Double

        Dim f1 As String

        Dim scst As String
        Dim j As Integer
        While cr.Read = True
            j = j + 1
            br = cr("TDSCERTNO").ToString
            dt = ""
            ' A certificate date in 1900 or earlier leaves the date column blank.
            If Year(CDate(cr("CERTDATE"))) > 1900 Then dt = Format(cr("CERTDATE"), "dd/MM/yyyy")
            fm = cr("CONTNAME").ToString
            f1 = cr("TDN").ToString
            scst = cr("CONTDESC").ToString
            val = CDbl(cr("SALEVAL").ToString)
            tx = CDbl(cr("TDSVAL").ToString)
            ' Each certificate row gets the 1-based serial j and a tax value of zero in the last
            ' column.
            Me.Tmp201ATableAdapter.InsertQuery(j.ToString, br, fm, f1, scst, CDec(val), CDec(tx), CDec(0), dt, CDec(Class1.FrDate), cl.Fdt, cl.TDt, 0)
        End While
        ' Blank rows pad the table to 15 so the report shows at least that many lines; for
        ' example, 4 certificates add rows 5 to 15. No padding happens past 15.
        While j < 15
            j = j + 1
            Me.Tmp201ATableAdapter.InsertQuery(j.ToString, "", "", "", "", 0, 0, 0, "", CDec(Class1.FrDate), cl.Fdt, cl.TDt, 0)
        End While
    End Sub
End Class
