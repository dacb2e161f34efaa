Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Reporting.WinForms

Partial Public Class CST3B

    ''' <summary>
    ''' One connection serves the whole form: it is opened in CST3B_Load, used by every table
    ''' adapter and command here, and closed in CST3B_FormClosing.
    ''' </summary>
    Dim Cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim command2 As String
    ''' <summary>
    ''' Date text in dd/mm/yyyy form, made by monthly from Class1.FrDate; it filters ret3B and picks
    ''' the month in SetCSTChlDet.
    ''' </summary>
    Dim fdate As String

    Dim cl As New Class1
    ''' <summary>
    ''' Removes the 'CST AMOUNT' row that SetCSTChlDet adds to tinno, then closes the connection; On
    ''' Error Resume Next lets any failure pass.
    ''' </summary>
    Private Sub CST3B_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyClass.FormClosing
        On Error Resume Next
        cmd = New OleDbCommand("Delete from tinno where status = 'CST AMOUNT'", Cn)
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        Cn.Close()
    End Sub

    Private Sub CST3B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' fdate is taken before Class1.FrDate may be remapped below, so it keeps the date of the
        ' original code.
        fdate = monthly(Class1.FrDate)
        command2 = SelDeal.path
        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        Cn.Open()
        cmd = New OleDbCommand
        cmd.Connection = Cn
        ' On later openings the table already exists; the error is passed over by On Error Resume
        ' Next.
        cmd.CommandText = "Create table tinno([auth] text,[status] Text,[tinno] Text)"
        cmd.ExecuteNonQuery()
        cmd.Dispose()

        Me.Assesses_masterTableAdapter.Connection = Cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        Me.ret3BTableAdapter.Connection = Cn
        Me.ret3BTableAdapter.Fill(Me.Ret3B._ret3B, fdate)
        Me.printTableAdapter.Connection = Cn
        Me.printTableAdapter.Fill(Me.printDs.print)

        Me.tinnoTableAdapter.Connection = Cn
        Me.tinnoTableAdapter.FillBy(Me.TinNoDs.tinno)

        ' When no ret3B row matches fdate, one is inserted. Quarter codes 21 to 24 become their
        ' first month (4, 7, 10, 1) and 31 becomes 13. The shared Class1.FrDate keeps that new
        ' value, and the insert passes cl.Fdt and cl.TDt after cl.monthly.
        If Me.ret3BBindingSource.Count = 0 Then
            cl.monthly(Class1.FrDate)
            Select Case Class1.FrDate
                Case 21
                    Class1.FrDate = 4
                Case 22
                    Class1.FrDate = 7
                Case 23
                    Class1.FrDate = 10
                Case 24
                    Class1.FrDate = 1
                Case 31
                    Class1.FrDate = 13
            End Select
            Me.ret3BTableAdapter.InsertQuery(cl.Fdt, cl.TDt, Class1.FrDate)
            Me.ret3BTableAdapter.Fill(Me.Ret3B._ret3B, fdate)
        End If

        SetCSTChlDet(fdate)

        If Class1.Flg = 2 Then
            ' The report file is sought under the folder before "\DATA" in the data path.
            ' ReportViewer1 keeps its own report when the file is absent.
            Dim cmd As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))
            If My.Computer.FileSystem.FileExists(cmd & "\eSupport\RetFiles\R3B.rdlc") Then
                Me.ReportViewer1.LocalReport.ReportPath = cmd & "\eSupport\RetFiles\R3B.rdlc"
            End If
            Me.ReportViewer2.Visible = False
            Me.ReportViewer1.Visible = True
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.BringToFront()

            ' The output name carries the flag, e.g. Flg 2 gives "P3BCST_2" and Flg 30 gives
            ' "PS3BCST_30".
            GetPDFFile(Me.ReportViewer1, command2, "P3BCST_" & Class1.Flg)

        ElseIf Class1.Flg = 30 Then
            Me.ReportViewer1.Visible = False
            Me.ReportViewer2.Visible = True
            Me.ReportViewer2.RefreshReport()
            Me.ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer2.RefreshReport()
            Me.ReportViewer2.BringToFront()
            GetPDFFile(Me.ReportViewer2, command2, "PS3BCST_" & Class1.Flg)
        End If

        cl.SetReportViewerPrntFlg(Me, Nothing)

    End Sub
    ''' <summary>
    ''' Months 4 to 12 use SelDeal.Yr and months 1 to 3 use the next year. With Yr "2010", 2 gives
    ''' "01/02/2011". Codes 21 to 24 give the first day of a quarter, and 31 gives "31/03/2011". Any
    ''' other code leaves the result as Nothing. Because + binds tighter than &amp;, the year is
    ''' added before joining.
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
            monthly = "01/01/" & CDbl(SelDeal.Yr) + 1
        ElseIf rdate = 2 Then
            monthly = "01/02/" & CDbl(SelDeal.Yr) + 1
        ElseIf rdate = 3 Then
            monthly = "01/03/" & CDbl(SelDeal.Yr) + 1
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
        Else
        End If
    End Function
    ''' <summary>
    ''' Fills Tmp201A with CST entries and stores their total in tinno. The year-end date covers all
    ''' months; any other date covers one month.
    ''' </summary>
    Sub SetCSTChlDet(ByVal FDate As String)
        Dim flg As Boolean = False

        If FDate = "31/03/" & Val(SelDeal.Yr) + 1 Then
            flg = True
        End If

        ' Creating the table fails when it exists, and then its rows are deleted, so Tmp201A
        ' starts empty on each call.
        Try
            cmd = New OleDbCommand("create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", Cn)
            cmd.ExecuteNonQuery()
        Catch
            cmd = New OleDbCommand("Delete * from Tmp201A", Cn)
            cmd.ExecuteNonQuery()
        End Try
        Me.Tmp201ATableAdapter.Connection = Cn

        ' Thirteen slots, 0 to 12. For "01/07/2010", ct_1 is 7 - 1 = 6, and only slot 6 is read.
        ' For year end the loop runs from 0 to 12.
        Dim CstArr(12) As ArrayList
        Dim ct_1 As Integer = CDbl(Mid(FDate, 4, 2)) - 1
        Dim ct As Integer = ct_1

        If flg = True Then
            cl.FillCSTChlArr(CstArr, Cn, "")
            ct_1 = 0
            ct = 12
        Else
            cl.FillCSTChlArr(CstArr, Cn, FDate)
        End If

        Dim ctr, ctr1 As Integer
        Dim flg1 As Boolean = False
        Dim TotCSTRet As Double = 0
        For ctr = ct_1 To ct
            Try
                ' Empty slots or short entries raise errors, and the empty Catch blocks skip them.
                If CstArr(ctr).Count > 0 Then
                    For ctr1 = 0 To CstArr(ctr).Count - 1
                        Try
                            ' Only entries whose field 2 is above zero are written and summed.
                            ' Fields 0, 1, 4, 3 and 2 are passed in that order.
                            If Val(CstArr(ctr)(ctr1)(2).ToString) > 0 Then
                                Me.Tmp201ATableAdapter.InsertQuery("", CstArr(ctr)(ctr1)(0), CstArr(ctr)(ctr1)(1), CstArr(ctr)(ctr1)(4), CstArr(ctr)(ctr1)(3), Val(CstArr(ctr)(ctr1)(2)), 0, 0, "", 0, "", "", 0)
                                TotCSTRet = TotCSTRet + Val(CstArr(ctr)(ctr1)(2).ToString)
                                flg1 = True
                            End If
                        Catch
                        End Try
                    Next
                End If
            Catch
            End Try
        Next
        ' The total goes into tinno as text through cl.ConvAmtTxt, and tinno is refilled so the
        ' report reads it.
        cmd = New OleDbCommand("insert into tinno (auth,status) values (?,'CST AMOUNT')", Cn)
        cmd.Parameters.AddWithValue("?", CStr(cl.ConvAmtTxt(TotCSTRet)))
        cmd.ExecuteNonQuery()
        Me.tinnoTableAdapter.FillBy(Me.TinNoDs.tinno)
        ' A blank row is added when nothing was written, so Tmp201A is never empty when it is
        ' filled.
        If flg1 = False Then
            Me.Tmp201ATableAdapter.InsertQuery("", "", "", "", "", 0, 0, 0, "", 0, "", "", 0)
        End If
        Me.Tmp201ATableAdapter.Fill(Me.Tmp201ADs.Tmp201A)
    End Sub

End Class
