' Opens the assessee's Access database and the setup database, loads one period's return data into
' typed datasets, and shows it in one of two report viewers for Form 201 or Form 205.
' Class1.FrDate picks the period through monthly, and the result becomes the fdate filter for each
' FillBy call. Class1.Flg chooses the title and the viewer, whether challans cover the whole year,
' and whether Tmp205 is built. Form1_Load also rebuilds the percprint table from perc201 rows. For
' Flg 4, P6FORM205 collects payments per month and writes them through PrntM205 into Tmp205, which
' FormClosing drops before it closes both connections.
Imports WindowsApplication1.ChalDs
Imports WindowsApplication1.Temp205Ds
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.IO
Imports Resizefrm

Public Class Form1
    ''' <summary>
    ''' Connection to assesses_master.mdb, opened in Form1_Load and used by every table adapter and
    ''' ad hoc command except the setup adapter. It stays open until FormClosing.
    ''' </summary>
    Dim cn As New OleDbConnection
    ''' <summary>
    ''' Connection to setup.mdb. Only its connection string is used, by setpathTableAdapter.
    ''' </summary>
    Dim cn1 As New OleDbConnection
    Dim command2 As String
    ''' <summary>
    ''' Period key that monthly returns for Class1.FrDate, for example "01/07/" followed by
    ''' SelDeal.Yr. The FillBy calls filter on it and the percprint rows are tagged with it.
    ''' </summary>
    Dim fdate As String
    ''' <summary>
    ''' Shared command object. Form1_Load uses the initial instance; P6FORM205, PrntM205 and
    ''' FormClosing each replace it with a new command before use.
    ''' </summary>
    Dim cmd As New OleDbCommand
    Dim cl As New Class1
    ''' <summary>
    ''' Scratch strings shared by P6FORM205 and PrntM205. PrntM205 overwrites bname with each row's
    ''' month label, so none of these values survive from one call to the next.
    ''' </summary>
    Dim bname As String
    Dim bname1 As String
    Dim bname2 As String

    ''' <summary>
    ''' Maps a period code to the first day of that period as a dd/MM/yyyy string, within the
    ''' financial year that starts in April of SelDeal.Yr. Months 4 to 12 use SelDeal.Yr and months
    ''' 1 to 3 use SelDeal.Yr + 1, so code 2 gives "01/02/" followed by Yr+1. Codes 21 to 24 give
    ''' the starts of quarters one to four (April, July, October, January), and 31 gives the
    ''' year-end "31/03/" of Yr+1. Any other code assigns nothing, so the function returns Nothing.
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
        End If
    End Function
    ''' <summary>
    ''' On Error Resume Next lets the close calls run even when the drop fails, for example when no
    ''' Tmp205 table exists because Flg was not 4.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        cmd = New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "Drop table Tmp205"
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        cn.Close()
        cn1.Close()

    End Sub

    ''' <summary>
    ''' On Error Resume Next means any failing step, such as a missing database file or an empty
    ''' Assesses_master table, is skipped and the rest of the load still runs, so the report may
    ''' show partial data.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' fdate must be set before the FillBy calls below, because each of them filters its table
        ' to this period.
        fdate = monthly(Class1.FrDate)

        command2 = SelDeal.path
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()

        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.mpath & "\setup.mdb"
        cn1.Open()

        Assesses_masterTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)

        ' Flg 1 gives the Form 201 title; every other value is titled Form 205. The name comes
        ' from the first Assesses_master row.
        If Class1.Flg = 1 Then
            Me.Text = "Form 201 - " & Assesses_masterDataSet.Tables(0).Rows(0).Item("bname")
        Else
            Me.Text = "Form 205 - " & Assesses_masterDataSet.Tables(0).Rows(0).Item("bname")
        End If

        commoditiesTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.commoditiesTableAdapter.Fill(Me.CommDs.commodities)

        OwnerTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.OwnerTableAdapter.Fill(Me.OwnerDs.Owner)

        setpathTableAdapter.Connection.ConnectionString = cn1.ConnectionString
        Me.setpathTableAdapter.Fill(Me.setupDs.setpath)

        Me.general1TableAdapter.Connection = cn
        general1TableAdapter.FillBy(Me.Ret201Ds.general1, fdate)

        ' When the period has no general1 row yet, a blank one is inserted and the table refilled
        ' so the report has a header row to bind. cl.monthly is called with the same period code
        ' before cl.Fdt and cl.TDt are read for the insert.
        If Me.general1BindingSource.Count = 0 Then
            cl.monthly(Class1.FrDate)
            Me.general1TableAdapter.Insert("", "", cl.Fdt, cl.TDt, Class1.FrDate, "", "", "", "", "", "", "", "", "", "", "", 0)
            general1TableAdapter.FillBy(Me.Ret201Ds.general1, fdate)
        End If


        Me.part1TableAdapter.Connection = cn
        part1TableAdapter.FillBy(Me.Ret201Ds.part1, fdate)
        Me.part2TableAdapter.Connection = cn
        part2TableAdapter.FillBy(Me.Ret201Ds.part2, fdate)
        Me.part3TableAdapter.Connection = cn
        part3TableAdapter.FillBy(Me.Ret201Ds.part3, fdate)
        Me.part4TableAdapter.Connection = cn
        part4TableAdapter.FillBy(Me.Ret201Ds.part4, fdate)
        Me.part5TableAdapter.Connection = cn
        part5TableAdapter.FillBy(Me.Ret201Ds.part5, fdate)
        Me.part6TableAdapter.Connection = cn
        part6TableAdapter.FillBy(Me.Ret201Ds.part6, fdate)

        Me.anxTableAdapter.Connection = cn
        anxTableAdapter.FillBy(Me.Ret201Ds.anx, fdate)
        Me.anx3TableAdapter.Connection = cn
        anx3TableAdapter.FillBy(Me.Ret201Ds.anx3, fdate)

        printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)

        perc201TableAdapter.Connection = cn
        perc201TableAdapter.FillBy(Me.Perc201Ds.perc201, fdate)

        ' Flg 4 loads challans for all periods; any other value loads only those for fdate.
        challanTableAdapter.Connection = cn
        If Class1.Flg = 4 Then
            Me.challanTableAdapter.Fill(Me.ChalDs.challan)
        Else
            Me.challanTableAdapter.FillBy(Me.ChalDs.challan, fdate)
        End If

        ' Only Flg 4 builds the Tmp205 payment table.
        If Class1.Flg = 4 Then
            Call P6FORM205()
        End If


        cmd.Connection = cn
        ' This create fails when percprint already exists. On Error Resume Next skips the error,
        ' so the table persists across loads and is cleared below instead.
        cmd.CommandText = "create table percprint([comname] text,[hsn] text,[percid] double,[enttype] double,[tover] double,[rate] double,[tover1] double,[taxamt] double,[fdate] text)"
        cmd.ExecuteNonQuery()

        percprintTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.percprintTableAdapter.Fill(Me.PercprintDs.percprint)
        ' DeleteQuery runs with the arguments 1 to 4, and the table is refilled before the rows
        ' for this period are regenerated from perc201.
        percprintTableAdapter.DeleteQuery(1)
        percprintTableAdapter.DeleteQuery(2)
        percprintTableAdapter.DeleteQuery(3)
        percprintTableAdapter.DeleteQuery(4)
        Me.percprintTableAdapter.Fill(Me.PercprintDs.percprint)

        Dim cnam As String
        Dim cno As Integer
        Dim hsn As String
        Dim id, typ As Integer
        Dim rt As Double
        If Me.perc201BindingSource.Count > 0 Then
            Dim tover, tover1, taxamt As Double
            For k = 0 To Me.perc201BindingSource.Count - 1
                ' Find returns a position in commoditiesBindingSource, which is then used as a row
                ' index into CommDs.Tables(0), so the two must stay in the same order. When no
                ' commodity matches (-1), cnam and hsn keep the previous perc201 row's values,
                ' because they are declared outside the loop.
                cno = Me.commoditiesBindingSource.Find("comid", Me.Perc201Ds.Tables(0).Rows(k).Item("goodid"))
                If cno <> -1 Then
                    cnam = Me.CommDs.Tables(0).Rows(cno).Item("comprn")
                    hsn = Me.CommDs.Tables(0).Rows(cno).Item("hsncode")
                End If
                id = Me.Perc201Ds.Tables(0).Rows(k).Item("percid")
                typ = CInt(Me.Perc201Ds.Tables(0).Rows(k).Item("enttype"))
                rt = Me.Perc201Ds.Tables(0).Rows(k).Item("rate")
                tover = Me.Perc201Ds.Tables(0).Rows(k).Item("val")
                tover1 = Me.Perc201Ds.Tables(0).Rows(k).Item("val2")
                ' taxamt is also declared outside the loop, so a percid other than 1, 2 or 3
                ' reuses the previous row's tax amount.
                If id = 1 Then
                    taxamt = Me.Perc201Ds.Tables(0).Rows(k).Item("taxamt")
                ElseIf id = 2 Then
                    taxamt = Me.Perc201Ds.Tables(0).Rows(k).Item("ctax")
                    Dim rdtax As Double = Me.Perc201Ds.Tables(0).Rows(k).Item("rdtax")
                    If Me.Ret201Ds.Tables("part3").Rows(0).Item("optn") = 1 Then
                        tover = tover - taxamt
                        tover1 = tover1 - rdtax
                    End If
                    taxamt = taxamt + rdtax
                ElseIf id = 3 Then
                    If Me.Perc201Ds.Tables(0).Rows(k).Item("txperc") < 100 Then
                        taxamt = Me.Perc201Ds.Tables(0).Rows(k).Item("txcrdt")
                    Else
                        taxamt = Me.Perc201Ds.Tables(0).Rows(k).Item("taxamt")
                    End If
                    If Me.Ret201Ds.Tables("part3").Rows(0).Item("optn") = 1 Then
                        tover = tover - taxamt
                    End If
                End If
                ' Rows whose turnovers are both zero are left out of percprint.
                If tover <> 0 Or tover1 <> 0 Then
                    percprintTableAdapter.InsertQuery(cnam, hsn, id, typ, tover, rt, taxamt, tover1, fdate)
                End If
            Next
        End If
        ' Refilled so the report reads the rows just inserted.
        Me.percprintTableAdapter.Fill(Me.PercprintDs.percprint)


        ' RefreshReport runs both before and after the switch to print layout. Flg 1 uses
        ' ReportViewer1 and any other value uses ReportViewer2, and the chosen viewer is brought
        ' in front of the other.
        If Class1.Flg = 1 Then
            ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            Me.ReportViewer1.BringToFront()
        Else
            ReportViewer2.RefreshReport()
            ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer2.RefreshReport()
            Me.ReportViewer2.BringToFront()
        End If

    End Sub


    ''' <summary>
    ''' Builds the Tmp205 payment table for Form 205 Part VII. Amounts and dates are gathered into
    ''' twelve pairs of lists indexed by month minus one: paid amounts from either PART6 or challan,
    ''' chosen by the user, and ret3B net tax paid in a second pair. mtot sums both sources for each
    ''' month. PrntM205 then writes every month in April-to-March order, and the form's Tmp205
    ''' adapter is refilled.
    ''' </summary>
    Function P6FORM205()
        Dim part6, challan, ret3B As BindingSource
        Dim cm1, cm2, cm3 As OleDbCommand
        Dim dt1, dt2, dt3 As OleDbDataAdapter
        Dim ds1, ds2, ds3 As DataSet
        Dim mnam, chlda As ArrayList
        Dim R205Tol(11) As ArrayList
        Dim R205dt(11) As ArrayList
        Dim R205Tol1(11) As ArrayList
        Dim R205dt1(11) As ArrayList
        Dim cmon As Integer
        Dim mtot(11) As Double

        cmd = New OleDbCommand
        cmd.Connection = cn
        Try
            ' The create fails when Tmp205 is left over from an earlier run. The error is ignored,
            ' and the delete below empties the table.
            cmd.CommandText = "create table Tmp205([Mnth] text,[VatPaid] double,[DtPay] text,[CstPaid] double,[CstDt] text,[total] double)"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try

        cmd = New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "Delete from Tmp205"
        cmd.ExecuteNonQuery()


        Try
            ' Each month needs its own list before any values are added, because the Add calls
            ' below index these arrays by cmon - 1.
            For k = 0 To 11
                mtot(k) = 0
                mnam = New ArrayList
                R205Tol(k) = mnam
                chlda = New ArrayList
                R205dt(k) = chlda
            Next
        Catch ex As Exception
            MsgBox("ERR/R205/0 : " & Err.Description)
        End Try


        cm2 = New OleDbCommand
        dt2 = New OleDbDataAdapter
        ds2 = New DataSet
        challan = New BindingSource
        cm3 = New OleDbCommand
        dt3 = New OleDbDataAdapter
        ds3 = New DataSet
        ret3B = New BindingSource
        cm1 = New OleDbCommand
        dt1 = New OleDbDataAdapter
        ds1 = New DataSet
        part6 = New BindingSource


        ' Each source table is read into its own DataSet. If a fill fails, a message is shown and
        ' the binding source gets no data source, so its Count is 0 and that source contributes
        ' nothing.
        Try
            cm1 = New OleDbCommand
            dt1 = New OleDbDataAdapter
            ds1 = New DataSet
            part6 = New BindingSource

            cm1.Connection = cn
            cm1.CommandText = "select * from PART6"
            cm1.ExecuteNonQuery()
            dt1.SelectCommand = cm1
            dt1.Fill(ds1, "PART6")
            part6.DataSource = ds1
            part6.DataMember = "PART6"
        Catch ex As Exception
            MsgBox("ERR/R205/4 : " & Err.Description)
        End Try

        Try
            cm2 = New OleDbCommand
            dt2 = New OleDbDataAdapter
            ds2 = New DataSet
            challan = New BindingSource

            cm2.Connection = cn
            cm2.CommandText = "select * from challan"
            cm2.ExecuteNonQuery()
            dt2.SelectCommand = cm2
            dt2.Fill(ds2, "challan")
            challan.DataSource = ds2
            challan.DataMember = "challan"
        Catch ex As Exception
            MsgBox("ERR/R205/3 : " & Err.Description)
        End Try

        Try
            cm3 = New OleDbCommand
            dt3 = New OleDbDataAdapter
            ds3 = New DataSet
            ret3B = New BindingSource

            cm3.Connection = cn
            cm3.CommandText = "select * from ret3B"
            cm3.ExecuteNonQuery()
            dt3.SelectCommand = cm3
            dt3.Fill(ds3, "ret3B")
            ret3B.DataSource = ds3
            ret3B.DataMember = "ret3B"
        Catch ex As Exception
            MsgBox("ERR/R205/2 : " & Err.Description)
        End Try

        Dim valtot As Double = 0
        Dim valtot0 As Double = 0
        ' Yes takes the Part VII payments from the PART6 rows of return 201 (val24 and dateofpay).
        ' No takes them from the challan rows (total and date).
        If MsgBox("PAYMENT OF TAX TABLE (PART-VII)" & vbCrLf & "GET VALUES FROM RETURN 201 ?" & vbCrLf & vbCrLf & "(YES - FROM RETURN 201,  NO - FROM CHALLAN DETAILS)", MsgBoxStyle.YesNo, "FORM 205 - PART VII") = MsgBoxResult.Yes Then
            If part6.Count > 0 Then
                part6.MoveFirst()
                For j As Integer = 0 To part6.Count - 1
                    ' "31/03/" & SelDeal.Yr + 1 joins "31/03/" to Yr+1, because + binds tighter
                    ' than &, so year-end rows such as monthly(31) produces are skipped. The month
                    ' is taken from characters 4 and 5 of a dd/MM/yyyy date, so "01/07/..." gives
                    ' 7 and lands in index 6.
                    If ds1.Tables(0).Rows(j).Item("fromdat") <> "31/03/" & SelDeal.Yr + 1 Then
                        cmon = Val(Mid(ds1.Tables(0).Rows(j).Item("fromdat"), 4, 2))
                        ' A date that does not yield a month from 1 to 12 is dropped.
                        If cmon > 0 And cmon <= 12 Then
                            bname = ""
                            bname1 = ""
                            bname2 = ""
                            bname1 = ds1.Tables(0).Rows(j).Item("val24")
                            bname2 = ds1.Tables(0).Rows(j).Item("dateofpay")
                            Try
                                R205Tol(cmon - 1).Add(bname1)
                                R205dt(cmon - 1).Add(bname2)
                                ' valtot and mtot add Val of the stored string, so a non-numeric
                                ' amount is still listed but counts as 0 in the totals.
                                valtot = valtot + Val(bname1)
                                mtot(cmon - 1) = mtot(cmon - 1) + Val(bname1)
                            Catch ex As Exception
                                MsgBox("ERR/R205/3 : " & Err.Description)
                            End Try
                        End If
                    End If
                    Me.part6BindingSource.MoveNext()
                Next
            End If
        Else
            If challan.Count > 0 Then
                challan.MoveFirst()
                For j As Integer = 0 To challan.Count - 1
                    ' Rows are read at challan.Position, which MoveNext advances on each pass, so
                    ' the rows are walked in binding-source order.
                    cmon = Val(Mid(ds2.Tables(0).Rows(challan.Position).Item("fromdate"), 4, 2))
                    If cmon > 0 And cmon <= 12 Then
                        bname = ""
                        bname1 = ""
                        bname2 = ""
                        bname1 = ds2.Tables(0).Rows(challan.Position).Item("total")
                        bname2 = ds2.Tables(0).Rows(challan.Position).Item("date")
                        Try
                            R205Tol(cmon - 1).Add(bname1)
                            R205dt(cmon - 1).Add(bname2)
                            valtot = valtot + Val(bname1)
                            mtot(cmon - 1) = mtot(cmon - 1) + Val(bname1)
                        Catch ex As Exception
                            MsgBox("ERR/R205/3 : " & Err.Description)
                        End Try
                    End If
                    challan.MoveNext()
                Next
            End If
        End If

        Dim mnam1, chlda1 As ArrayList

        Try
            For k = 0 To 11
                mnam1 = New ArrayList
                R205Tol1(k) = mnam1
                chlda1 = New ArrayList
                R205dt1(k) = chlda1
            Next
        Catch ex As Exception
            MsgBox("ERR/R205/4 : " & Err.Description)
        End Try

        ' ret3B net tax paid goes into the second list pair and into the same mtot, so each
        ' month's total covers both sources. Year-end rows are skipped as above.
        If ret3B.Count > 0 Then
            ret3B.MoveFirst()
            For j As Integer = 0 To ret3B.Count - 1
                If ds3.Tables(0).Rows(ret3B.Position).Item("fdate") <> "31/03/" & SelDeal.Yr + 1 Then
                    cmon = Val(Mid(ds3.Tables(0).Rows(ret3B.Position).Item("fdate"), 4, 2))
                    If cmon > 0 And cmon <= 12 Then
                        bname = ""
                        bname1 = ""
                        bname2 = ""
                        bname1 = ds3.Tables(0).Rows(ret3B.Position).Item("nettxpaid")
                        ' A null ChlDt leaves bname2 as the empty string it was just reset to.
                        If Not IsDBNull(ds3.Tables(0).Rows(ret3B.Position).Item("ChlDt")) Then
                            bname2 = ds3.Tables(0).Rows(ret3B.Position).Item("ChlDt")
                        Else
                            bname = ""
                        End If
                        Try
                            R205Tol1(cmon - 1).Add(bname1)
                            R205dt1(cmon - 1).Add(bname2)
                            valtot0 = valtot0 + Val(bname1)
                            mtot(cmon - 1) = mtot(cmon - 1) + Val(bname1)
                        Catch ex As Exception
                            MsgBox("ERR/R205/5 : " & Err.Description)
                        End Try
                    End If
                End If
                ret3B.MoveNext()
            Next
        End If

        ' Rows are inserted in financial-year order: indexes 3 to 11 for April to December, then 0
        ' to 2 for January to March.
        PrntM205(R205Tol(3), R205dt(3), R205Tol1(3), R205dt1(3), "APRIL", mtot(3))
        PrntM205(R205Tol(4), R205dt(4), R205Tol1(4), R205dt1(4), "MAY", mtot(4))
        PrntM205(R205Tol(5), R205dt(5), R205Tol1(5), R205dt1(5), "JUNE", mtot(5))
        PrntM205(R205Tol(6), R205dt(6), R205Tol1(6), R205dt1(6), "JULY", mtot(6))
        PrntM205(R205Tol(7), R205dt(7), R205Tol1(7), R205dt1(7), "AUGUST", mtot(7))
        PrntM205(R205Tol(8), R205dt(8), R205Tol1(8), R205dt1(8), "SEPTEMBER", mtot(8))
        PrntM205(R205Tol(9), R205dt(9), R205Tol1(9), R205dt1(9), "OCTOBER", mtot(9))
        PrntM205(R205Tol(10), R205dt(10), R205Tol1(10), R205dt1(10), "NOVEMBER", mtot(10))
        PrntM205(R205Tol(11), R205dt(11), R205Tol1(11), R205dt1(11), "DECEMBER", mtot(11))
        PrntM205(R205Tol(0), R205dt(0), R205Tol1(0), R205dt1(0), "JANUARY", mtot(0))
        PrntM205(R205Tol(1), R205dt(1), R205Tol1(1), R205dt1(1), "FEBRUARY", mtot(1))
        PrntM205(R205Tol(2), R205dt(2), R205Tol1(2), R205dt1(2), "MARCH", mtot(2))

        challan.Dispose()
        dt2.Dispose()
        challan.Dispose()
        ds2.Dispose()

        cm3.Dispose()
        dt3.Dispose()
        ret3B.Dispose()
        ds3.Dispose()

        ' The fill runs after all inserts, so the Form 205 report's dataset holds the finished
        ' table.
        Me.Tmp205TableAdapter.Connection = cn
        Me.Tmp205TableAdapter.Fill(Me.Temp205Ds.Tmp205)

    End Function

    ''' <summary>
    ''' Writes one month's rows into Tmp205, pairing the j-th payment amount and date with the j-th
    ''' ret3B amount and date. Only the first row carries the month name and the month total; later
    ''' rows have a blank name and a zero total. The number of rows equals mcarr's count, so ret3B
    ''' entries beyond that count produce no row.
    ''' </summary>
    Function PrntM205(ByRef mcarr As ArrayList, ByVal chldt As ArrayList, ByVal m3arr As ArrayList, ByVal B3dt As ArrayList, ByVal cmval As String, ByVal mtotval As Double)
        Dim mon As Double
        Dim chlday As String

        ' With no payments but some ret3B entries, a 0 is added to mcarr so the loop writes at
        ' least one row. Because mcarr is passed ByRef, the caller's list changes too. With
        ' neither, a single row holding only the month name and zeros is inserted, and the loop
        ' below runs zero times.
        If mcarr.Count = 0 Then
            If m3arr.Count <> 0 Then
                mcarr.Add(0)
            Else
                bname = cmval
                Dim mbnam As Double = 0
                Dim murnam As Double = 0
                Dim mtot As Double = 0
                Dim misDt As String = ""
                Dim chkme As String = ""
                cmd = New OleDbCommand
                cmd.Connection = cn
                ' OLE DB parameters are positional here, so the six values must be added in the
                ' column order of the create statement: Mnth, VatPaid, DtPay, CstPaid, CstDt,
                ' total.
                cmd.CommandText = "Insert into Tmp205 values(?,?,?,?,?,?)"
                cmd.Parameters.AddWithValue("?", bname)
                cmd.Parameters.AddWithValue("?", mbnam)
                cmd.Parameters.AddWithValue("?", misDt)
                cmd.Parameters.AddWithValue("?", murnam)
                cmd.Parameters.AddWithValue("?", chkme)
                cmd.Parameters.AddWithValue("?", mtot)
                cmd.ExecuteNonQuery()
            End If
        End If

        For j As Integer = 0 To mcarr.Count - 1
            Dim murnam As Double = 0
            Dim chkme As String = ""
            If j = 0 Then
                bname = cmval
            Else
                bname = ""
            End If
            Try
                ' mcarr holds amount strings or the 0 placeholder, and each is converted to Double
                ' here.
                mon = mcarr.Item(j)
            Catch ex As Exception
                MsgBox("ERR/R205/7 : " & Err.Description)
            End Try

            ' chlday is declared outside the loop, so when chldt has no j-th entry it keeps the
            ' previous row's date. On the first row it is Nothing and is written as an empty
            ' string.
            Try
                chlday = chldt.Item(j)
            Catch ex As Exception
                'in this case the collection is empty so throws error but ignored
            End Try

            ' A missing ret3B amount or date for this row leaves murnam and chkme at their per-row
            ' defaults of 0 and "".
            Try
                murnam = m3arr.Item(j)
            Catch ex As Exception
            End Try

            Dim mtot As Double = 0
            If j = 0 Then
                mtot = mtotval.ToString
            End If

            Try
                chkme = B3dt.Item(j)
            Catch ex As Exception
            End Try

            cmd = New OleDbCommand
            cmd.Connection = cn
            cmd.CommandText = "Insert into Tmp205 values(?,?,?,?,?,?)"
            cmd.Parameters.AddWithValue("?", bname)
            cmd.Parameters.AddWithValue("?", mon)
            cmd.Parameters.AddWithValue("?", If(chlday, ""))
            cmd.Parameters.AddWithValue("?", murnam)
            cmd.Parameters.AddWithValue("?", chkme)
            cmd.Parameters.AddWithValue("?", mtot)
            cmd.ExecuteNonQuery()
        Next

    End Function

    ''' <summary>
    ''' Converts a numeric string using the rounding style set by optn in the first setup row. 0
    ''' rounds up, 1 rounds down, and 2 rounds to the nearest whole number with Math.Round, which
    ''' sends a .5 to the even neighbour. With no setup row or any other optn, two decimals are
    ''' kept. For "12.456" these give 13, 12, 12 or 12.46. Val treats non-numeric text as 0.
    ''' </summary>
    Function valconvert(ByVal dval As String) As String
        valconvert = Math.Round(Val(dval), 2)
        If Me.setpathBindingSource.Count > 0 Then
            If Me.setupDs.Tables(0).Rows(0).Item("optn") = 0 Then
                valconvert = Math.Ceiling(Val(dval))
            ElseIf Me.setupDs.Tables(0).Rows(0).Item("optn") = 1 Then
                valconvert = Math.Floor(Val(dval))
            ElseIf Me.setupDs.Tables(0).Rows(0).Item("optn") = 2 Then
                valconvert = Math.Round(Val(dval))
            End If
        End If
    End Function

    Private Sub ReportViewer1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub
End Class
