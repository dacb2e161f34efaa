' Builds a temporary Jet table, Tmp201A, from CST appendix entries and shows it in one of two
' report viewers: sales or purchase. On load the form opens assesses_master.mdb under SelDeal.path
' and creates the table. Depending on Class1.Flg it then calls InsData for three entry types or
' inserts three blank rows, and refreshes the matching viewer. InsData keeps the CSTAPPDX invoices
' whose date falls inside the period from retperiod(FrDate) and writes one row per CSTDet line. On
' close the table is dropped and the shared connection closed.
Imports System.IO
Imports System.IO.File
Imports System.IO.StreamWriter
Imports Microsoft.Reporting.WinForms
Imports WindowsApplication1.Class1

Public Class CstAppx12
    Dim Cn As New OleDb.OleDbConnection
    Dim Cmd As New OleDb.OleDbCommand
    Dim cl As New WindowsApplication1.Class1
    ''' <summary>
    ''' Entry type codes matched against CSTAPPDX.EntType; Load calls InsData with 1–3 for sales and
    ''' 4–6 for purchases.
    ''' </summary>
    Private ReadOnly CSALES As Object = 1
    Private ReadOnly HSALES As Object = 2
    Private ReadOnly BTSALES As Object = 3
    Private ReadOnly CPURCHASE As Object = 4
    Private ReadOnly HPURCHASE As Object = 5
    Private ReadOnly BTPURCHASE As Object = 6

    ''' <summary>
    ''' The drop sits in its own Try so a missing table does not stop Cn.Close from running.
    ''' </summary>
    Private Sub CstAppx12_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            Cmd = New OleDb.OleDbCommand("drop table Tmp201A", Cn)
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Cn.Close()
    End Sub

    Private Sub CstAppx12_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.path & "\assesses_master.mdb")
        Cn.Open()
        Try
            ' Any failure here is swallowed, so a Tmp201A table that already exists is reused with
            ' whatever rows it holds.
            Cmd = New OleDb.OleDbCommand("Create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", Cn)
            Cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        ' Every adapter is pointed at the same open Cn, so the reports read the Tmp201A rows
        ' written through this connection.
        Me.Assesses_masterTableAdapter.Connection = Cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        Me.printTableAdapter.Connection = Cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        Dim br As String = " "
        Tmp201ATableAdapter.Connection = Cn
        ' Flg 43 and 44 load real entries, while 49 and 50 print blank forms; any other value
        ' inserts nothing and switches neither viewer.
        If Class1.Flg = 43 Or Class1.Flg = 49 Then
            If Class1.Flg = 43 Then
                InsData(CSALES)
                InsData(HSALES)
                InsData(BTSALES)
            Else
                ' Blank rows for types 1–3, with 21–23 as the last argument; these are the same
                ' values InsData writes as PrnType + 20 when a type has no data.
                Tmp201ATableAdapter.InsertQuery(0, "", br, "", "", 0D, 0D, 0D, "", 1D, "", "", 21D)
                Tmp201ATableAdapter.InsertQuery(0, "", br, "", "", 0D, 0D, 0D, "", 2D, "", "", 22D)
                Tmp201ATableAdapter.InsertQuery(0, "", br, "", "", 0D, 0D, 0D, "", 3D, "", "", 23D)
            End If
            ' Fill runs after all inserts so the dataset holds every row written above.
            Tmp201ATableAdapter.Fill(Tmp201ADs.Tmp201A)
            ReportViewer2.Visible = False
            ReportViewer1.Visible = True
            ReportViewer1.BringToFront()
            Me.Text = "CST APPENDIX I (SALES)"
            Me.ReportViewer1.RefreshReport()
            ' The viewer is refreshed, switched to print layout, and refreshed again so the layout
            ' view is rendered with the data.
            Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer1.RefreshReport()
        Else
            If Class1.Flg = 44 Or Class1.Flg = 50 Then
                If Class1.Flg = 44 Then
                    InsData(CPURCHASE)
                    InsData(HPURCHASE)
                    InsData(BTPURCHASE)
                Else
                    Tmp201ATableAdapter.InsertQuery(0, "", br, "", "", 0D, 0D, 0D, "", 4D, "", "", 24D)
                    Tmp201ATableAdapter.InsertQuery(0, "", br, "", "", 0D, 0D, 0D, "", 5D, "", "", 25D)
                    Tmp201ATableAdapter.InsertQuery(0, "", br, "", "", 0D, 0D, 0D, "", 6D, "", "", 26D)
                End If
                Tmp201ATableAdapter.Fill(Tmp201ADs.Tmp201A)
                ReportViewer1.Visible = False
                ReportViewer2.Visible = True
                ReportViewer2.BringToFront()
                Me.Text = "CST APPENDIX II (PURCHASE)"
                Me.ReportViewer2.RefreshReport()
                Me.ReportViewer2.SetDisplayMode(DisplayMode.PrintLayout)
                Me.ReportViewer2.RefreshReport()
            End If
        End If
        cl.SetReportViewerPrntFlg(Me, Nothing)
    End Sub

    Sub InsData(ByVal PrnType As Integer)
        Dim ck As Integer
        Dim POK As String
        Dim RES As String
        Dim pnm As String
        Dim vch As String
        Dim pitem As String
        Dim gqty As String
        Dim igval As String
        Dim gsctx As String
        Dim PF As String
        Dim CST, FST As String
        Dim XX As Array
        Dim DR As OleDb.OleDbDataReader
        Dim dc As OleDb.OleDbDataReader


        ' retperiod gives the period as two dd/MM/yyyy strings, start and end.
        XX = retperiod(FrDate)

        cl.monthly(FrDate)
        Try
            ' Rows are ordered by invoice date and then number, so the serial numbers from LCNT
            ' follow that order.
            Cmd = New OleDb.OleDbCommand("Select * from CSTAPPDX WHERE EntType = " & PrnType & " Order By InvDt,InvNo", Cn)
            DR = Cmd.ExecuteReader
            Dim LCNT As Integer
            LCNT = 0
            ck = 0
            Dim DT1 As Date = cl.retmdy(XX(0))
            Dim DT2 As Date = cl.retmdy(XX(1))
            While DR.Read
                Try
                    ' InvDt is formatted as dd/MM/yyyy, the same form as the period bounds, before
                    ' it goes through retmdy. A row whose date fails here falls to the outer Catch
                    ' and is skipped.
                    Dim TDT As Date = cl.retmdy(Format(DR.Item("InvDt"), "dd/MM/yyyy"))
                    Dim DR1 As Integer = DateDiff(DateInterval.DayOfYear, DT1, TDT, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
                    Dim DR2 As Integer = DateDiff(DateInterval.DayOfYear, TDT, DT2, Microsoft.VisualBasic.FirstDayOfWeek.Sunday, Microsoft.VisualBasic.FirstWeekOfYear.Jan1)
                    ' Both differences are non-negative only when TDT lies inside the period,
                    ' bounds included. For a period from day 1 to day 30 of a month, an invoice on
                    ' day 30 gives DR1 = 29 and DR2 = 0, so it is kept.
                    If DR1 >= 0 And DR2 >= 0 Then
                        ' ck is reset for each invoice, so only the first detail line carries the
                        ' serial, invoice number, date, party, CST and state. Later lines of the
                        ' same invoice get those fields blanked.
                        ck = 0
                        LCNT += 1
                        vch = LCNT
                        RES = DR.Item("InvNo").ToString
                        ' Invoice dates with a year of 1900 or earlier are printed as blank.
                        If Year(DR.Item("InvDt")) > 1900 Then
                            POK = Format(DR.Item("InvDt"), "dd/MM/yyyy")
                        Else
                            POK = ""
                        End If
                        pnm = DR.Item("PName").ToString
                        CST = DR.Item("CST").ToString
                        FST = DR.Item("State").ToString
                        Dim K As Integer = 0
                        ' Val turns a non-numeric ID into 0.
                        Dim CmdDet As OleDb.OleDbCommand = New OleDb.OleDbCommand("select * from CSTDet where MastId = " & Val(DR.Item("ID").ToString), Cn)
                        dc = CmdDet.ExecuteReader
                        ' The first Read runs before the HasRows test, so the Do loop starts on a
                        ' row that is already loaded and reads the next one only at its end.
                        dc.Read()
                        If dc.HasRows Then
                            Do
                                Try
                                    If ck > 0 Then
                                        vch = ""
                                        RES = ""
                                        POK = ""
                                        pnm = ""
                                        CST = ""
                                        FST = ""
                                    End If
                                    Try
                                        pitem = dc.Item("GName").ToString
                                        igval = Val(dc.Item("GVal").ToString)
                                        gsctx = Val(dc.Item("GCST").ToString)
                                        ' The last insert argument is 0 for real detail rows; the
                                        ' blank and no-data rows use 21–26 instead.
                                        gqty = 0
                                        PF = Val(dc.Item("GTot").ToString)
                                        ' The period text is cl.Fdt and cl.TDt joined by a comma.
                                        Tmp201ATableAdapter.InsertQuery(vch, RES, pnm, CST, pitem, igval, gsctx, PF, POK, PrnType, (cl.Fdt & "," & cl.TDt), FST, gqty)
                                        ck = 1
                                        K += 1
                                    Catch
                                    End Try
                                Catch
                                End Try
                            Loop While dc.Read()
                        Else
                            ' An invoice with no CSTDet lines gets one row with the master's goods
                            ' value, tax and invoice total, and an empty goods name.
                            Tmp201ATableAdapter.InsertQuery(vch, RES, pnm, CST, "", DR.Item("GOODSVAL").ToString, DR.Item("TAXVAL").ToString, DR.Item("TOTINVAMT").ToString, POK, PrnType, cl.Fdt & "," & cl.TDt, FST, 0D)
                        End If
                    End If
                Catch
                End Try
            End While
            ' LCNT counts only the invoices inside the period. When it is zero, the user is asked
            ' for text to print instead, with "AS PER ATTACHED SHEET" as the default.
            If LCNT = 0 Then
                Dim strItem As String = ""
                Select Case PrnType
                    Case CSALES
                        strItem = "Sales Against Form C"
                    Case HSALES
                        strItem = "Sales Against Form H"
                    Case BTSALES
                        strItem = "Dispatched to OutSide B.T."
                    Case CPURCHASE
                        strItem = "Purchase Against Form C"
                    Case HPURCHASE
                        strItem = "Purchase Against Form H"
                    Case BTPURCHASE
                        strItem = "Recieved from OutSide B.T."
                End Select
                Dim Itms As Object = InputBox("NO DATA FOR THIS PARTICULAR PERIOD !" & vbNewLine & "Enter the Text you want to Print in form ..." & vbNewLine & "(maximum 76 character)", strItem, "AS PER ATTACHED SHEET")
                ' PrnType + 20 gives 21–26, the same values Load uses for its blank rows of that
                ' type. For example, type 3 gives 23.
                Tmp201ATableAdapter.InsertQuery(0, "", Itms, "", "", 0D, 0D, 0D, "", PrnType, (cl.Fdt & "," & cl.TDt), "", (PrnType + 20))
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Maps a period code to start and end dates within the financial year that begins in April of
    ''' SelDeal.Yr. Codes 1–3 and 24 fall in YR + 1, 4–12 and the first three quarters in YR, and 13
    ''' and 25 span the whole year. An unlisted code returns two empty strings.
    ''' </summary>
    Function retperiod(ByVal mon As Integer) As Array
        Dim strFrom As String = ""
        Dim strTo As String = ""
        Dim XX(1) As String
        Dim YR As Integer = CInt(SelDeal.Yr)
        Select Case mon
            Case 1   'January
                strFrom = "01/01/" & YR + 1
                strTo = "31/01/" & YR + 1
            Case 2   'February
                strFrom = "01/02/" & YR + 1
                strTo = "28/02/" & YR + 1
                ' February ends on the 29th only when YR + 1 is a leap year.
                If Date.IsLeapYear(YR + 1) Then
                    strTo = "29/02/" & YR + 1
                End If
            Case 3   'March
                strFrom = "01/03/" & YR + 1
                strTo = "31/03/" & YR + 1
            Case 4   'April
                strFrom = "01/04/" & YR
                strTo = "30/04/" & YR
            Case 5  'May
                strFrom = "01/05/" & YR
                strTo = "31/05/" & YR
            Case 6   'June
                strFrom = "01/06/" & YR
                strTo = "30/06/" & YR
            Case 7   'July
                strFrom = "01/07/" & YR
                strTo = "31/07/" & YR
            Case 8   'August
                strFrom = "01/08/" & YR
                strTo = "31/08/" & YR
            Case 9   'September
                strFrom = "01/09/" & YR
                strTo = "30/09/" & YR
            Case 10   'October
                strFrom = "01/10/" & YR
                strTo = "31/10/" & YR
            Case 11   'November
                strFrom = "01/11/" & YR
                strTo = "30/11/" & YR
            Case 12   'December
                strFrom = "01/12/" & YR
                strTo = "31/12/" & YR
            Case 21  'First Quarter
                strFrom = "01/04/" & YR
                strTo = "30/06/" & YR
            Case 22  'Second Quarter
                strFrom = "01/07/" & YR
                strTo = "30/09/" & YR
            Case 23  'Third Quarter
                strFrom = "01/10/" & YR
                strTo = "31/12/" & YR
            Case 24  'Fourth Quarter
                strFrom = "01/01/" & YR + 1
                strTo = "31/03/" & YR + 1
            Case 51 'First Half Year
                strFrom = "01/04/" & YR
                strTo = "30/09/" & YR
            Case 52 'Second Half Year
                strFrom = "01/10/" & YR
                ' The second half crosses the year boundary, so it starts in YR and ends in YR +
                ' 1.
                strTo = "31/03/" & YR + 1
            Case 13  'Year Total
                strFrom = "01/04/" & YR
                strTo = "31/03/" & YR + 1
            Case 25  '4th Quarter Detail
                strFrom = "01/04/" & YR
                strTo = "31/03/" & YR + 1
        End Select
        ' Index 0 holds the start and index 1 the end; InsData relies on this order when it builds
        ' DT1 and DT2.
        XX(0) = strFrom
        XX(1) = strTo
        Return XX
    End Function
End Class
