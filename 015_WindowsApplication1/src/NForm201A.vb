' Builds a sales register report for a chosen period from a Jet database under SelDeal.path. On
' load it opens the shared connection, creates the scratch table Tmp201A, fills it through InsData
' from the sales and sales_comm tables, and loads it into the report dataset. It then shows one of
' three report viewers, chosen by Class1.Flg, and passes it to GetPDFFile. The table must exist
' before InsData runs and before Tmp201A is filled. Closing the form drops the table and closes
' the connection.
Imports System.Data.OleDb

Public Class NForm201A
    ''' <summary>
    ''' One connection is shared by the table adapters, InsData and the drop on close, so it stays
    ''' open for the life of the form.
    ''' </summary>
    Dim cn As New System.Data.OleDb.OleDbConnection
    Dim cmd As New System.Data.OleDb.OleDbCommand
    Dim command2 As String
    Dim fdate As String
    Dim cl As New Class1

    Private Sub NForm201A_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' The drop is wrapped in Try so that closing still goes ahead when the table was never
            ' created.
            cmd.CommandText = "drop table Tmp201A"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        cmd.Dispose()
        cn.Close()
    End Sub

    Private Sub NForm201A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Each failing statement is skipped. If Tmp201A already exists, the create fails and
        ' loading carries on with the existing table.
        On Error Resume Next
        command2 = SelDeal.path

        ' The connection is closed first because ADO.NET does not allow ConnectionString to change
        ' while the connection is open.
        cn.Close()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()

        Me.printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)

        Me.Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)

        cmd = New System.Data.OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)"
        cmd.ExecuteNonQuery()

        ' The adapter needs the connection before InsData calls its InsertQuery.
        Me.Tmp201ATableAdapter.Connection = cn
        Call InsData()
        Me.Tmp201ATableAdapter.Fill(Me.Tmp201ADs.Tmp201A)

        ' Only the values 12, 40 and 71 show a viewer and produce a PDF; any other value leaves
        ' the viewers as designed. The value 71 also retitles the form.
        If Class1.Flg = 12 Then
            ReportViewer3.Visible = False
            ReportViewer2.Visible = False
            ReportViewer1.Visible = True
            ReportViewer1.BringToFront()
            ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            Call GetPDFFile(ReportViewer1, command2, "P201A_" & Class1.Flg)
        ElseIf Class1.Flg = 40 Then
            ReportViewer3.Visible = False
            ReportViewer1.Visible = False
            ReportViewer2.Visible = True
            ReportViewer2.BringToFront()
            ReportViewer2.RefreshReport()
            ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer2.RefreshReport()
            Call GetPDFFile(ReportViewer2, command2, "P4201A_" & Class1.Flg)
        ElseIf Class1.Flg = 71 Then
            Me.Text = "FORM 202B"
            ReportViewer1.Visible = False
            ReportViewer2.Visible = False
            ReportViewer3.Visible = True
            ReportViewer3.BringToFront()
            ReportViewer3.RefreshReport()
            ReportViewer3.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer3.RefreshReport()
            Call GetPDFFile(ReportViewer3, command2, "P202B_" & Class1.Flg)
        End If

        cl.SetReportViewerPrntFlg(Me, Nothing)
        ' Passes the part of the path before "\DATA", matched without regard to case. For example,
        ' "C:\App\Data\Co1" gives "C:\App". If "\DATA" is absent, Substring fails and the error is
        ' skipped.
        SelDeal.rsize.ChangeScreen(Me, SelDeal.path.Substring(0, SelDeal.path.ToUpper.IndexOf("\DATA")))
    End Sub

    ''' <summary>
    ''' Deletes any old file, renders the viewer's local report as PDF, and writes the bytes to
    ''' ReportFile.
    ''' </summary>
    Public Sub CreatePDFFile(ByRef ReportViewPdf As Microsoft.Reporting.WinForms.ReportViewer, ByVal ReportFile As String)
        Dim warnings() As Microsoft.Reporting.WinForms.Warning = Nothing
        Dim streamIds() As String = Nothing
        Dim extension As String = Nothing
        Dim encoding As String = Nothing
        Dim mimeType As String = Nothing
        Dim bytes As Byte()

        Try
            ' A failed delete, such as when the file does not exist, is ignored; FileMode.Create
            ' overwrites in any case.
            My.Computer.FileSystem.DeleteFile(ReportFile)
        Catch
        End Try
        bytes = ReportViewPdf.LocalReport.Render("PDF", Nothing, extension, encoding, mimeType, streamIds, warnings)
        Dim fs As New System.IO.FileStream(ReportFile, IO.FileMode.Create)
        fs.Write(bytes, 0, bytes.Length)
        fs.Close()
    End Sub

    ''' <summary>
    ''' Copies each sale in the selected period into Tmp201A, writing one row for each matching
    ''' sales_comm line. Only the first line of a sale carries its serial, invoice, date, customer
    ''' and RC number.
    ''' </summary>
    Sub InsData()
        Dim cmd = New OleDbCommand
        Dim cm = New OleDbCommand
        Dim dad = New OleDbDataAdapter
        Dim cmd1 = New OleDbCommand
        Dim dad1 = New OleDbDataAdapter
        Dim ds = New DataSet
        Dim bs = New BindingSource
        Dim cmd2 = New OleDbCommand
        Dim dad2 = New OleDbDataAdapter
        Dim ds2 = New DataSet
        Dim bs2 = New BindingSource
        Dim f1 As String
        Dim t1 As String
        Dim cnt1 As Integer
        Dim invoice, sr As String, date1, rcno, custnm As String
        Dim goods, rate, qty, tax, value, total, made As String
        Dim bx As Integer
        Dim cnt2, i As Integer
        Dim msg As Object

        cmd = New OleDbCommand
        dad = New OleDbDataAdapter
        ds = New DataSet
        bs = New BindingSource

        cmd2 = New OleDbCommand
        dad2 = New OleDbDataAdapter
        ds2 = New DataSet
        bs2 = New BindingSource

        cmd2.Connection = cn

        ' The codes 21 to 24 select three-month ranges by comparing characters 4 and 5 of the date
        ' text. For example, 22 selects 7 to 9 and 24 selects 1 to 3.
        If Class1.FrDate >= 21 And Class1.FrDate <= 24 Then
            Select Case Class1.FrDate
                Case 21
                    f1 = 4
                    t1 = 6
                Case 22
                    f1 = 7
                    t1 = 9
                Case 23
                    f1 = 10
                    t1 = 12
                Case 24
                    f1 = 1
                    t1 = 3
            End Select
            cmd2.CommandText = "select * from sales where mid(date,4,2) >= " + f1 + " and mid(date,4,2) <= " + t1 + " order by ddate, invno"
        Else
            ' Any other code is treated as a single month number compared with the same two
            ' characters.
            cmd2.CommandText = "select * from sales where mid(date,4,2) = " & Class1.FrDate & " order by ddate, invno"
        End If
        ' This check runs after the branch above, so the codes 25 and 13 override it and select
        ' every sale.
        If Class1.FrDate = 25 Or Class1.FrDate = 13 Then
            cmd2.CommandText = "select * from sales order by ddate, invno"
        End If

        cmd2.ExecuteNonQuery()
        dad2.SelectCommand = cmd2
        dad2.Fill(ds2, "sales")
        bs2.DataSource = ds2
        bs2.DataMember = "sales"


        cm = New OleDbCommand
        dad1 = New OleDbDataAdapter
        ds = New DataSet
        bs = New BindingSource

        cm.Connection = cn
        cm.CommandText = "select * from sales_comm"
        cm.ExecuteNonQuery()
        dad1.SelectCommand = cm
        dad1.Fill(ds, "sales_comm")
        bs.DataSource = ds
        bs.DataMember = "sales_comm"

        cnt1 = 0 : bx = 0 : cnt2 = 0

        ' Runs before the loop because every insert reads cl.Fdt and cl.TDt.
        cl.monthly(Class1.FrDate)

        ' Each sale is checked against every sales_comm row. A line belongs to the sale when its
        ' invno equals the sale's saleid.
        For i = 0 To bs2.Count - 1
            ' cnt1 counts sales, not lines, so a sale with no matching lines still uses up a
            ' serial number.
            bx = 0 : cnt1 = cnt1 + 1
            sr = CStr(cnt1) : invoice = ds2.Tables(0).Rows(i).Item("invno")
            date1 = ds2.Tables(0).Rows(i).Item("date")
            custnm = ds2.Tables(0).Rows(i).Item("name")
            rcno = ds2.Tables(0).Rows(i).Item("rcno")
            For cnt2 = 0 To bs.Count - 1
                If ds.Tables(0).Rows(cnt2).Item("invno") = ds2.Tables(0).Rows(i).Item("saleid") Then
                    ' bx becomes 1 after the first successful insert. Later lines of the same sale
                    ' then blank the header fields so the invoice appears only once.
                    If bx > 0 Then sr = "" : invoice = "" : date1 = "" : custnm = "" : rcno = ""
                    ' A line whose conversion or insert fails is skipped, and bx stays unchanged.
                    Try
                        goods = ds.Tables(0).Rows(cnt2).Item("goods").ToString
                        ' Val returns 0 for text that is not numeric, so empty amounts are stored
                        ' as zero.
                        value = Val(ds.Tables(0).Rows(cnt2).Item("valgoods").ToString)
                        tax = Val(ds.Tables(0).Rows(cnt2).Item("tax").ToString)
                        made = Val(ds.Tables(0).Rows(cnt2).Item("Addtx").ToString)
                        total = Val(ds.Tables(0).Rows(cnt2).Item("total").ToString)

                        Tmp201ATableAdapter.InsertQuery(sr, invoice, custnm, rcno, goods, value, tax, total, date1, Class1.FrDate, cl.Fdt, cl.TDt, made)

                        bx = 1
                    Catch ex As Exception

                    End Try

                End If
            Next cnt2
        Next i
        ' cnt1 is zero only when the sales query returned no rows. In that case a single
        ' placeholder row holds the text the user typed, so the report still prints.
        If cnt1 = 0 Then
            msg = InputBox("NO DATA FOR THIS PARTICULAR PERIOD !" + Chr(13) + Chr(10) + "Enter the Text you want to Print in form ..." + Chr(13) + Chr(10) + "(maximum 76 character)", "MELVIZA", "AS PER ATTACHED SHEET", -1, -1)
            Tmp201ATableAdapter.InsertQuery(0, "", msg, "", "", 0, 0, 0, "", Class1.FrDate, cl.Fdt, cl.TDt, 0)
            Exit Sub
        End If
    End Sub


End Class
