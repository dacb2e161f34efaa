''' <summary>
''' Loads the form 202 record for one period from an Access database under SelDeal.path and shows it
''' as a report. Load turns Class1.FrDate into a period date and fills the master, F202, print,
''' percentage and challan tables on one shared open connection. If no F202 row exists for that
''' date, it inserts one and reloads. Class1.Flg then picks which viewer is shown (3 or 31), and
''' that viewer is passed to GetPDFFile.
''' </summary>
Public Class Form202

    Private cn As New OleDb.OleDbConnection
    Dim command2, fdate As String
    Dim cl As New Class1

    ''' <summary>
    ''' Codes 4–12 give the first of that month in SelDeal.Yr, and 1–3 give that month in the next
    ''' year, so 2 with Yr "2020" gives "01/02/2021". Codes 21–24 give quarter starts, 31 gives
    ''' "31/03" of the next year, and any other code returns Nothing.
    ''' </summary>
    Function monthly(ByVal rdate As Integer) As String

        If rdate = 4 Then
            monthly = "01/04/" + SelDeal.Yr
        ElseIf rdate = 5 Then
            monthly = "01/05/" + SelDeal.Yr
        ElseIf rdate = 6 Then
            monthly = "01/06/" + SelDeal.Yr
        ElseIf rdate = 7 Then
            monthly = "01/07/" + SelDeal.Yr
        ElseIf rdate = 8 Then
            monthly = "01/08/" + SelDeal.Yr
        ElseIf rdate = 9 Then
            monthly = "01/09/" + SelDeal.Yr
        ElseIf rdate = 10 Then
            monthly = "01/10/" + SelDeal.Yr
        ElseIf rdate = 11 Then
            monthly = "01/11/" + SelDeal.Yr
        ElseIf rdate = 12 Then
            monthly = "01/12/" + SelDeal.Yr
        ElseIf rdate = 1 Then
            monthly = "01/01/" + CStr(CDbl(SelDeal.Yr) + 1)
        ElseIf rdate = 2 Then
            monthly = "01/02/" + CStr(CDbl(SelDeal.Yr) + 1)
        ElseIf rdate = 3 Then
            monthly = "01/03/" + CStr(CDbl(SelDeal.Yr) + 1)

        ElseIf rdate = 21 Then
            monthly = "01/04/" + SelDeal.Yr
        ElseIf rdate = 22 Then
            monthly = "01/07/" + SelDeal.Yr
        ElseIf rdate = 23 Then
            monthly = "01/10/" + SelDeal.Yr
        ElseIf rdate = 24 Then
            monthly = "01/01/" + CStr(CDbl(SelDeal.Yr) + 1)
        ElseIf rdate = 31 Then
            monthly = "31/03/" + CStr(CDbl(SelDeal.Yr) + 1)
        End If
    End Function

    Private Sub Form202_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        fdate = monthly(Class1.FrDate)

        command2 = SelDeal.path
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + command2 + "\assesses_master.mdb"


        cn.Open()

        Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)

      
        F202_1TableAdapter.Connection = cn
        Me.F202_1TableAdapter.FillBy(Me.F202Ds.F202_1, fdate)

        printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)

        Dim ret202Id As String = ""
        Try
            ' Rows(0) throws when no F202 row matched, so the empty catch leaves ret202Id as ""
            ' and the percentage fill still runs.
            ret202Id = Me.F202Ds.F202_1.Rows(0)("ret202id").ToString.Trim
        Catch
        End Try
        perc202TableAdapter.Connection = cn
        perc202TableAdapter.FillBy(Perc202Ds.perc202, ret202Id)


        challanTableAdapter.Connection = cn
        ' Code 31 loads every challan; other codes load only those for the period date.
        If Class1.FrDate = 31 Then
            challanTableAdapter.Fill(Me.ChalDs.challan)
        Else
            challanTableAdapter.FillBy(Me.ChalDs.challan, fdate)
        End If

        If F202_1BindingSource.Count = 0 Then

            cl.monthly(Class1.FrDate)

            ' The row is keyed from cl.Fdt and cl.TDt after cl.monthly runs with the same code,
            ' then the table is refilled so the report has a row.
            F202_1TableAdapter.InsertQuery(cl.Fdt, cl.TDt, Class1.FrDate)

            Me.F202_1TableAdapter.FillBy(Me.F202Ds.F202_1, fdate)

        End If

        If Class1.Flg = 3.0 Then

            ' Takes the text before "\DATA", matched without regard to case; if it is absent,
            ' IndexOf gives -1 and Substring throws.
            Dim prjPath As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))

            ' When R202.rdlc is missing, ReportViewer1 keeps its existing report definition.
            If My.Computer.FileSystem.FileExists(prjPath & "\eSupport\RetFiles\R202.rdlc") Then

                ReportViewer1.LocalReport.ReportPath = prjPath & "\eSupport\RetFiles\R202.rdlc"

            End If

            ReportViewer2.Visible = False
            ReportViewer1.Visible = True
            Me.ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            ReportViewer1.BringToFront()


            ' The name is built from the flag, e.g. "P202_3".
            GetPDFFile(ReportViewer1, command2, "P202_" & CStr(Class1.Flg))

        ElseIf Class1.Flg = 31.0 Then
            ReportViewer1.Visible = False
            ReportViewer2.Visible = True
            Me.ReportViewer2.RefreshReport()
            ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer2.RefreshReport()
            ReportViewer2.BringToFront()


            GetPDFFile(ReportViewer2, command2, "PS202_" & CStr(Class1.Flg))

        End If

        cl.SetReportViewerPrntFlg(Me, Nothing)

    End Sub
End Class
