' Loads one period's return data from an Access database into typed datasets and shows it in one
' of three report viewers, chosen by Class1.Flg: 18 (Form 201), 19 (Form 202) or 20 (Form 3B).
' Load opens two Jet connections, turns Class1.FrDate into a period key with monthly, and passes
' that key to most FillBy calls. For flag 18 it rebuilds the percprint table from perc201 rows
' before showing the report. For flag 20 it adds a temporary 'CST AMOUNT' row to tinno, which
' FormClosing deletes before closing both connections.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Imports System.Math
Public Class Pg1Form
    ''' <summary>
    ''' Cn points at assesses_master.mdb under SelDeal.path and backs nearly every adapter here; Cn1
    ''' points at setup.mdb under SelDeal.mpath, and only its connection string is used, for the
    ''' setpath adapter.
    ''' </summary>
    Dim Cn, Cn1 As New OleDbConnection
    Dim Command2 As String
    ''' <summary>
    ''' Period key built by monthly; it filters every FillBy and is stored in each inserted
    ''' percprint row.
    ''' </summary>
    Dim fdate As String
    Dim cmd As New OleDbCommand
    Dim cl As New Class1
    Private bname, bname1, bname2 As String

    ''' <summary>
    ''' Maps a period code to a dd/MM/yyyy string for a year that starts in April. Codes 4 to 12 use
    ''' SelDeal.Yr and codes 1 to 3 use Yr + 1, so code 2 gives "01/02/" &amp; (Yr + 1). Any code
    ''' not listed leaves the result unset, so Nothing is returned.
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
            monthly = "01/01/" & (SelDeal.Yr + 1)
        ElseIf rdate = 2 Then
            monthly = "01/02/" & (SelDeal.Yr + 1)
        ElseIf rdate = 3 Then
            monthly = "01/03/" & (SelDeal.Yr + 1)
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
        Else

        End If
    End Function
    Private Sub Pg1From_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Every step runs even if an earlier one fails, for example when Tmp205 does not exist.
        On Error Resume Next
        cmd = New OleDbCommand
        cmd.Connection = Cn
        cmd.CommandText = "Drop table Tmp205"
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        ' Removes the rows that the Form 3B branch of Load inserts, so they do not pile up on the
        ' next open.
        cmd = New OleDbCommand("Delete from tinno where status = 'CST AMOUNT'", Cn)
        cmd.ExecuteNonQuery()
        cmd.Dispose()

        Cn.Close()
        Cn1.Close()
    End Sub

    Private Sub Pg1From_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Errors are skipped silently. This lets the CREATE TABLE statements below fail harmlessly
        ' once the tables exist, but it also hides any other failing step.
        On Error Resume Next
        Dim cname, hsn As String
        Dim Fl, ni, rx, rval As Integer
        Dim ff, vals, val2, Amt, rdamt As Double
        ' fdate must be set before any FillBy below, because they all filter on it.
        fdate = monthly(Class1.FrDate)
        Command2 = SelDeal.path
        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Command2 & "\assesses_master.mdb"
        Cn.Open()

        Cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.mpath & "\setup.mdb"
        Cn1.Open()

        cmd = New OleDbCommand
        cmd.Connection = Cn
        cmd.CommandText = "Create table tinno([auth] text,[status] Text,[tinno] Text)"
        cmd.ExecuteNonQuery()
        cmd.Dispose()

        CommoditiesTableAdapter.Connection = Cn
        Me.CommoditiesTableAdapter.Fill(Me.CommDs.commodities)

        Me.Assesses_masterTableAdapter.Connection = Cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)

        If Class1.Flg = 18 Then
            Me.Text = "Form 201 - " & Assesses_masterDataSet.Tables(0).Rows(0).Item("bname")
            setpathTableAdapter.Connection.ConnectionString = Cn1.ConnectionString
            Me.setpathTableAdapter.Fill(Me.setupDs.setpath)

            Me.general1TableAdapter.Connection = Cn
            Me.general1TableAdapter.FillBy(Me.Ret201Ds.general1, fdate)
            ' If the period has no general1 row, a blank one is inserted using the from and to
            ' dates that cl.monthly sets. The table is then refilled so the bindings have a row to
            ' show.
            If general1BindingSource.Count = 0 Then
                cl.monthly(Class1.FrDate)
                general1TableAdapter.Insert("", "", cl.Fdt, cl.TDt, Class1.FrDate, "", "", "", "", "", "", "", "", "", "", "", 0)
                general1TableAdapter.FillBy(Me.Ret201Ds.general1, fdate)
            End If
            Me.part1TableAdapter.Connection = Cn
            Me.part1TableAdapter.FillBy(Me.Ret201Ds.part1, fdate)
            Me.part2TableAdapter.Connection = Cn
            Me.part2TableAdapter.FillBy(Me.Ret201Ds.part2, fdate)
            Me.part3TableAdapter.Connection = Cn
            Me.part3TableAdapter.FillBy(Me.Ret201Ds.part3, fdate)
            Me.part4TableAdapter.Connection = Cn
            Me.part4TableAdapter.FillBy(Me.Ret201Ds.part4, fdate)
            Me.part5TableAdapter.Connection = Cn
            Me.part5TableAdapter.FillBy(Me.Ret201Ds.part5, fdate)
            Me.part6TableAdapter.Connection = Cn
            Me.part6TableAdapter.FillBy(Me.Ret201Ds.part6, fdate)

            Me.anxTableAdapter.Connection = Cn
            Me.anxTableAdapter.FillBy(Me.Ret201Ds.anx, fdate)
            Me.anx3TableAdapter.Connection = Cn
            Me.anx3TableAdapter.FillBy(Me.Ret201Ds.anx3, fdate)
            Me.printTableAdapter.Connection = Cn
            Me.printTableAdapter.Fill(Me.printDs.print)
            Me.perc201TableAdapter.Connection = Cn
            Me.perc201TableAdapter.FillBy(Me.Perc201Ds.perc201, fdate)
            Me.challanTableAdapter.Connection = Cn
            If Not Class1.Flg = 4 Then
                Me.challanTableAdapter.FillBy(Me.ChalDs.challan, fdate)
            Else
                Me.challanTableAdapter.Fill(Me.ChalDs.challan)
            End If

            cmd.Connection = Cn
            ' The table is created only on the first run; later runs fail here, and the error is
            ' ignored.
            cmd.CommandText = "create table percprint([comname] text,[hsn] text,[percid] double,[enttype] double,[tover] double,[rate] double,[tover1] double,[taxamt] double,[fdate] text)"
            cmd.ExecuteNonQuery()

            Me.percprintTableAdapter.Connection.ConnectionString = Cn.ConnectionString
            Me.percprintTableAdapter.Fill(Me.PercprintDs.percprint)
            percprintTableAdapter.DeleteQuery(1)
            percprintTableAdapter.DeleteQuery(2)
            percprintTableAdapter.DeleteQuery(3)
            percprintTableAdapter.DeleteQuery(4)
            percprintTableAdapter.Fill(Me.PercprintDs.percprint)
            ' Each perc201 row becomes at most one percprint row, carrying the commodity's print
            ' name and HSN code.
            If perc201BindingSource.Count > 0 Then
                For rx = 0 To perc201BindingSource.Count - 1
                    ' Find returns -1 when goodid has no commodity. In that case cname and hsn
                    ' keep the previous row's values, or stay Nothing on the first row.
                    Fl = CommoditiesBindingSource.Find("comid", Perc201Ds.Tables(0).Rows(rx).Item("goodid"))
                    If Not Fl = -1 Then
                        cname = CommDs.Tables(0).Rows(Fl).Item("comprn")
                        hsn = CommDs.Tables(0).Rows(Fl).Item("hsncode")
                    End If
                    ni = Perc201Ds.Tables(0).Rows(rx).Item("percid")
                    rval = Perc201Ds.Tables(0).Rows(rx).Item("enttype")
                    ff = Perc201Ds.Tables(0).Rows(rx).Item("rate")
                    vals = Perc201Ds.Tables(0).Rows(rx).Item("val")
                    val2 = Perc201Ds.Tables(0).Rows(rx).Item("val2")
                    ' percid picks the tax amount. For 1 it is taxamt. For 2 it is ctax + rdtax.
                    ' For 3 it is txcrdt when txperc is below 100, else taxamt. For any other
                    ' percid, Amt keeps the previous row's value.
                    If ni = 1 Then  ' Vat Other then cst
                        Amt = Perc201Ds.Tables(0).Rows(rx).Item("taxamt")
                    ElseIf ni = 2 Then
                        Amt = Perc201Ds.Tables(0).Rows(rx).Item("ctax")
                        rdamt = Perc201Ds.Tables(0).Rows(rx).Item("rdtax")
                        ' With part3 optn = 1 the values are shown net of tax. Example: val 1100,
                        ' ctax 100, val2 550, rdtax 50 gives vals 1000, val2 500 and Amt 150.
                        If Ret201Ds.Tables("part3").Rows(0).Item("optn") = 1 Then ''Sales Without Tax is Not Displayed 
                            vals = vals - Amt
                            val2 = val2 - rdamt
                        End If
                        Amt = Amt + rdamt
                    ElseIf ni = 3 Then ' Less Credit Available

                        If Perc201Ds.Tables(0).Rows(rx).Item("txperc") < 100 Then
                            Amt = Perc201Ds.Tables(0).Rows(rx).Item("txcrdt")
                        Else
                            Amt = Perc201Ds.Tables(0).Rows(rx).Item("taxamt")
                        End If
                        If Ret201Ds.Tables("part3").Rows(0).Item("optn") = 1 Then ''Sales Without Tax is Not Displayed 
                            vals = vals - Amt
                        End If

                    End If
                    ' Rows where both values are zero are left out of the report.
                    If Not vals = 0 Or Not val2 = 0 Then
                        percprintTableAdapter.InsertQuery(cname, hsn, ni, rval, vals, ff, Amt, val2, fdate)
                    End If
                Next
            End If
            ' Refilled so the report reads the rows just inserted.
            percprintTableAdapter.Fill(Me.PercprintDs.percprint)
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.BringToFront()

        ElseIf Class1.Flg = 19 Then
            Me.Text = "Form 202 - " & Assesses_masterDataSet.Tables(0).Rows(0).Item("bname")
            Me.F202_1TableAdapter.Connection = Cn
            Me.F202_1TableAdapter.FillBy(Me.F202Ds.F202_1, fdate)

            Me.printTableAdapter.Connection = Cn
            Me.printTableAdapter.Fill(Me.printDs.print)

            Me.ReportViewer2.RefreshReport()
            Me.ReportViewer2.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer2.RefreshReport()
            Me.ReportViewer2.BringToFront()
        ElseIf Class1.Flg = 20 Then
            Me.Text = "Form 3B - " & Assesses_masterDataSet.Tables(0).Rows(0).Item("bname")

            Me.ret3BTableAdapter.Connection = Cn
            Me.ret3BTableAdapter.Fill(Me.Ret3B._ret3B, fdate)

            ' Form 3B only: the first ret3B row's chalamt is converted to text by cl.ConvAmtTxt
            ' and stored as auth, so the report can read it through tinno. Val turns an empty
            ' value into 0.
            cmd = New OleDbCommand("insert into tinno (auth,status) values (?,'CST AMOUNT')", Cn)
            cmd.Parameters.AddWithValue("@auth", "" & cl.ConvAmtTxt(Val(Ret3B.Tables(0).Rows(0).Item("chalamt").ToString())))
            cmd.ExecuteNonQuery()

            Me.tinnoTableAdapter.Connection = Cn
            Me.tinnoTableAdapter.FillBy(Me.TinNoDs.tinno)

            ' This adapter reads a separate Assesses.mdb in the same folder as Cn's database, not
            ' through Cn.
            AssessesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + SelDeal.path + "\Assesses.mdb"
            AssessesTableAdapter.Fill(AssessesDs.Assesses)
            Me.printTableAdapter.Connection = Cn
            Me.printTableAdapter.Fill(Me.printDs.print)

            Me.ReportViewer3.RefreshReport()
            Me.ReportViewer3.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer3.RefreshReport()
            Me.ReportViewer3.BringToFront()
        End If
        ' Runs after whichever branch was taken, including when Flg matches none of them.
        SelDeal.rsize.ChangeScreen(Me, SelDeal.mpath)
    End Sub
    ''' <summary>
    ''' Rounds a numeric string using setup optn. The default is two decimals; if a setpath row
    ''' exists, optn 0 rounds up, 1 rounds down and 2 rounds to the nearest whole number, and any
    ''' other optn keeps the two-decimal value. Example "12.6": optn 0 gives 13, 1 gives 12, 2 gives
    ''' 13, and other values give 12.6. Math.Round rounds halves to even, so 2.5 becomes 2.
    ''' </summary>
    Public Function valconvert(ByVal dval As String) As String
        valconvert = Math.Round(Val(dval), 2)
        If setpathBindingSource.Count > 0 Then
            If Me.setupDs.Tables(0).Rows(0).Item("optn") = 0 Then
                valconvert = Ceiling(Val(dval))
            ElseIf Me.setupDs.Tables(0).Rows(0).Item("optn") = 1 Then
                valconvert = Math.Floor(Val(dval))
            ElseIf Me.setupDs.Tables(0).Rows(0).Item("optn") = 2 Then
                valconvert = Math.Round(Val(dval))
            Else

            End If
        End If
    End Function
End Class
