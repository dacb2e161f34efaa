Imports System.Data.OleDb
Public Class NForm201B
    ''' <summary>
    ''' One connection, cn, is opened in Load and closed in FormClosing. The table adapters, the
    ''' temporary-table commands and the queries in InsData all use it.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim comcmd As New OleDbCommand
    Dim purcmd As New OleDbCommand
    Dim purds As New DataSet
    Dim comds As New DataSet
    Dim purda As New OleDbDataAdapter
    Dim comda As New OleDbDataAdapter
    Dim purbi As New BindingSource
    Dim combi As New BindingSource
    ''' <summary>
    ''' command2 holds the data folder taken from SelDeal.path. It is used to build the connection
    ''' string and is passed to GetPDFFile as the output folder.
    ''' </summary>
    Dim command2, fdate As String
    Dim cl As New Class1
    Private Sub NForm201B_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Dropping Tmp201b on close lets the next Load create the table again. Errors are
            ' ignored, so the form still closes if the table does not exist.
            cmd.CommandText = "drop table Tmp201b"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        cmd.Dispose()
        cn.Close()
    End Sub

    Private Sub NForm201B_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Every later step in Load continues after an error. For example, if create table fails
        ' because Tmp201B already exists, InsData still inserts into the existing table.
        On Error Resume Next
        command2 = SelDeal.path
        cn.Close()
        ' The database is assesses_master.mdb in the SelDeal.path folder, opened through the Jet
        ' OLE DB provider.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()
        Me.printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        Me.Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        cmd = New OleDbCommand
        cmd.Connection = cn
        ' InsData fills this table one row at a time through Tmp201BTableAdapter.InsertQuery1. The
        ' Fill call after it then loads those rows for the reports.
        cmd.CommandText = ("create table Tmp201B([SrNo] Text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)")
        cmd.ExecuteNonQuery()
        ' The adapter must be bound to cn before InsData, because InsData inserts through it.
        Me.Tmp201BTableAdapter.Connection = cn
        If Class1.Flg = 72 Or Class1.Flg = 81 Then
            InsData(CInt(Class1.Flg))
        Else
            InsData(CInt(Class1.Flg))
        End If
        ' Fill has to come after InsData so that the dataset the reports read contains the
        ' inserted rows.
        Me.Tmp201BTableAdapter.Fill(Me.Tmp201BDs.Tmp201B)
        ' Class1.Flg chooses which of the four viewers is shown and the PDF name prefix. For
        ' example, flag 72 shows ReportViewer3, sets the title to FORM 202A and exports as
        ' "P202A_72". Any other flag value leaves the viewers unchanged and exports nothing.
        If Class1.Flg = 13 Then
            ReportViewer2.Visible = False
            ReportViewer3.Visible = False
            ReportViewer4.Visible = False
            ReportViewer1.Visible = True
            ReportViewer1.BringToFront()
            ReportViewer1.RefreshReport()
            ' RefreshReport is called both before and after switching to print layout.
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            GetPDFFile(ReportViewer1, command2, "P201B_" & Class1.Flg)
        ElseIf Class1.Flg = 41 Then
            ReportViewer1.Visible = False
            ReportViewer3.Visible = False
            ReportViewer4.Visible = False
            ReportViewer2.Visible = True
            ReportViewer2.BringToFront()
            ReportViewer2.RefreshReport()
            ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer2.RefreshReport()
            GetPDFFile(ReportViewer2, command2, "P4201B_" & Class1.Flg)
        ElseIf Class1.Flg = 72 Then
            Me.Text = "FORM 202A"
            ReportViewer1.Visible = False
            ReportViewer2.Visible = False
            ReportViewer4.Visible = False
            ReportViewer3.Visible = True
            ReportViewer3.BringToFront()
            ReportViewer3.RefreshReport()
            ReportViewer3.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer3.RefreshReport()
            GetPDFFile(ReportViewer3, command2, "P202A_" & Class1.Flg)
        ElseIf Class1.Flg = 81 Then
            Me.Text = "FORM 202A"
            ReportViewer1.Visible = False
            ReportViewer2.Visible = False
            ReportViewer3.Visible = False
            ReportViewer4.Visible = True
            ReportViewer4.BringToFront()
            ReportViewer4.RefreshReport()
            ReportViewer4.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer4.RefreshReport()
            GetPDFFile(ReportViewer4, command2, "P202C_" & Class1.Flg)
        End If
        cl.SetReportViewerPrntFlg(Me, Nothing)
        ' The path is cut at the first "\DATA", matched without regard to case. For example,
        ' "C:\App\Data\X" gives "C:\App".
        SelDeal.rsize.ChangeScreen(Me, SelDeal.path.Substring(0, SelDeal.path.ToUpper.IndexOf("\DATA")))
    End Sub
    ''' <summary>
    ''' Reads the purchase rows for the chosen period, matches each to its purchase_comm lines by
    ''' invoice id, and writes one Tmp201B row per goods line. ClFlag 72 keeps btype = 0 and 81
    ''' keeps nonzero btype; other values add no bill-type condition.
    ''' </summary>
    Sub InsData(Optional ByVal ClFlag As Integer = -1)
        purcmd = New OleDbCommand
        purda = New OleDbDataAdapter
        purds = New DataSet
        purbi = New BindingSource
        Dim bill As Integer
        purcmd = New OleDbCommand
        purcmd.Connection = cn
        Dim bilflg As String
        bilflg = ""
        If ClFlag = 72 Then
            bilflg = " and btype = 0 "
        ElseIf ClFlag = 81 Then
            bilflg = " and btype <> 0 "
        End If
        Dim fdt, tdt As String
        tdt = ""
        fdt = ""
        ' FrDate 21 to 24 selects a three-month span: 21 gives months 4 to 6, 22 gives 7 to 9, 23
        ' gives 10 to 12 and 24 gives 1 to 3. Other values are compared to a single month.
        If Class1.FrDate >= 21 And Class1.FrDate <= 24 Then
            Select Case Class1.FrDate
                Case 21
                    fdt = "4"
                    tdt = "6"
                Case 22
                    fdt = "7"
                    tdt = "9"
                Case 23
                    fdt = "10"
                    tdt = "12"
                Case 24
                    fdt = "1"
                    tdt = "3"
            End Select
            ' From year 2011 on, the month comes from the [month] column through Val. For earlier
            ' years it is taken from characters 4 and 5 of the date text, so "15/07/2010" gives
            ' "07".
            If SelDeal.Yr >= 2011 Then
                purcmd.CommandText = "select * from purchase where Val([month]) >= " & fdt & _
                                        " and Val([month]) <= " & tdt & bilflg & " order by ddate, invno"
            Else
                purcmd.CommandText = "select * from purchase where mid(date,4,2) >= " & fdt & " and mid(date,4,2) <= " & tdt & bilflg & " order by ddate, invno"
            End If
        Else
            If SelDeal.Yr >= 2011 Then
                purcmd.CommandText = "select * from purchase where Val([month]) = " & Class1.FrDate & bilflg & " order by ddate, invno"
            Else
                purcmd.CommandText = "select * from purchase where mid(date,4,2) = " & Class1.FrDate & bilflg & " order by ddate, invno"
            End If
        End If
        ' When FrDate is 25 or 13, the period filter is dropped and only the bill-type filter
        ' remains. If ClFlag is not 72, 81, 13 or 41, the period query built above is kept.
        If Class1.FrDate = 25 Or Class1.FrDate = 13 Then
            If ClFlag = 72 Then
                purcmd.CommandText = "select * from purchase where btype = 0 order by ddate, invno"
            ElseIf ClFlag = 81 Then
                purcmd.CommandText = "select * from purchase where btype <> 0 order by ddate, invno"
            ElseIf ClFlag = 13 Or ClFlag = 41 Then
                purcmd.CommandText = "select * from purchase order by ddate, invno"
            End If
        End If
        Try
            purcmd.ExecuteNonQuery()
        Catch
        End Try
        ' The adapter's Fill runs the query itself and loads the purchase rows into purds.
        purda.SelectCommand = purcmd
        purda.Fill(purds, "purchase")
        purbi.DataSource = purds
        purbi.DataMember = "purchase"
        comcmd = New OleDbCommand
        comda = New OleDbDataAdapter
        comds = New DataSet
        combi = New BindingSource
        comcmd = New OleDbCommand
        comcmd.Connection = cn
        comcmd.CommandText = "select * from purchase_comm"
        comcmd.ExecuteNonQuery()
        comda.SelectCommand = comcmd
        comda.Fill(comds, "purchase_comm")
        combi.DataSource = comds
        combi.DataMember = "purchase_comm"
        Dim ct As Integer
        Dim itm, gval, gtx, gtot, cookie, atx, DispInvNo, fdate, Nm, rcasnno As String
        ct = 0
        bill = 0
        ' monthly is called with FrDate before the loop. It sets cl.Fdt and cl.TDt, which are
        ' written into every inserted row.
        cl.monthly(Class1.FrDate)
        Dim i, j As Integer
        For i = 0 To purbi.Count - 1
            bill = 0
            ct = ct + 1
            ' cookie is the running serial number of the purchase invoice, taken from ct.
            cookie = ct
            DispInvNo = purds.Tables(0).Rows(i)("invno")
            fdate = purds.Tables(0).Rows(i)("date")
            Nm = purds.Tables(0).Rows(i)("name")
            rcasnno = purds.Tables(0).Rows(i)("rcno")
            ' Each purchase row scans every purchase_comm row, so the work grows with the product
            ' of the two row counts.
            For j = 0 To combi.Count - 1
                If comds.Tables(0).Rows(j)("invno") = purds.Tables(0).Rows(i)("saleid") Then
                    ' After the first inserted goods line of an invoice, the serial, invoice
                    ' number, date, name and rcno are blanked. For example, an invoice with three
                    ' goods lines gives one full row and two rows that carry only the goods
                    ' columns.
                    If bill > 0 Then
                        cookie = ""
                        DispInvNo = ""
                        fdate = ""
                        Nm = ""
                        rcasnno = ""
                    End If
                    ' If reading a column or the insert fails, that line is skipped and bill is
                    ' left unchanged.
                    Try
                        itm = comds.Tables(0).Rows(j)("goods").ToString
                        gval = comds.Tables(0).Rows(j)("valgoods")
                        gtx = comds.Tables(0).Rows(j)("tax")
                        atx = comds.Tables(0).Rows(j)("Addtx")
                        gtot = comds.Tables(0).Rows(j)("total")
                        Tmp201BTableAdapter.InsertQuery1(cookie, DispInvNo, Nm, rcasnno, itm, gval, gtx, gtot, fdate, Class1.FrDate, cl.Fdt, cl.TDt, atx)
                        bill = 1
                    Catch
                    End Try
                End If
            Next
        Next
        ' ct counts purchase rows, not inserted lines, so the prompt appears only when the
        ' purchase query returned no rows. The text the user enters goes into the name argument of
        ' a single row with zero amounts.
        If ct = 0 Then
            Dim rep As Object
            rep = InputBox("NO DATA FOR THIS PARTICULAR PERIOD !" & vbNewLine & "Enter the Text you want to Print in form ..." & vbNewLine & "(maximum 76 character)", "MELVIZA", "AS PER ATTACHED SHEET")
            Tmp201BTableAdapter.InsertQuery1(0, "", rep, "", "", 0, 0, 0, "", Class1.FrDate, cl.Fdt, cl.TDt, 0)
        End If
    End Sub
End Class
