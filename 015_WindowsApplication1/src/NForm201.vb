' Shows the assessee's Form 201 or Form 205 return as a local report, chosen by Class1.Flg. Load
' opens two Jet databases, fills the form's datasets for the period given by Class1.FrDate, and
' rebuilds the percprint scratch table. For Form 205 it can also build the Tmp205 payment table
' through P6FORM205 and PrntM205. It then points one of six ReportViewers at an .rdlc file, some
' of them generated on the fly, and exports it with GetPDFFile. The fields cn, command2 and fdate
' are set in Load and read by every other method. FormClosing drops Tmp205 and deletes the
' generated report file.
Imports Microsoft.Reporting.WinForms

Public Class NForm201
    ''' <summary>
    ''' Connection to assesses_master.mdb. Every table adapter and ad hoc command in this form runs
    ''' on it.
    ''' </summary>
    Dim cn As New OleDb.OleDbConnection
    ''' <summary>
    ''' Connection to setup.mdb. Only the setpath adapter's connection string is taken from it.
    ''' </summary>
    Dim cn1 As New OleDb.OleDbConnection
    ''' <summary>
    ''' Data folder taken from SelDeal.path. The report folder is found by cutting this path at its
    ''' "\DATA" segment.
    ''' </summary>
    Dim command2 As String
    ''' <summary>
    ''' Period key in dd/mm/yyyy form, produced by monthly. It filters most FillBy calls and feeds
    ''' OGSTaxCreditDet.
    ''' </summary>
    Dim fdate As String
    ''' <summary>
    ''' Shared command object that is replaced or reused in several methods, so it always needs its
    ''' connection set before use.
    ''' </summary>
    Dim cmd As New OleDb.OleDbCommand
    Dim cl As New Class1
    ''' <summary>
    ''' Scratch values for one Tmp205 row: bname is the month label, bname1 an amount held as text,
    ''' bname2 a date text.
    ''' </summary>
    Dim bname As String
    Dim bname1 As String
    Dim bname2 As String


    ''' <summary>
    ''' Maps a period code to its start date inside the April–March year that begins in SelDeal.Yr.
    ''' Codes 4–12 fall in Yr and codes 1–3 fall in Yr+1. Quarter codes 21–24 return the first day
    ''' of April, July, October and January. Code 31 returns the year-end date. Any other code
    ''' leaves the result Nothing. For example, with Yr 2011, code 2 gives "01/02/2012".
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
            ' The + binds tighter than &, so the year is incremented before it is appended.
            monthly = "01/01/" & SelDeal.Yr + 1
        ElseIf rdate = 2 Then
            monthly = "01/02/" & SelDeal.Yr + 1
        ElseIf rdate = 3 Then
            monthly = "01/03/" & SelDeal.Yr + 1
        ElseIf rdate = 21 Then
            monthly = "01/04/" & SelDeal.Yr
        ElseIf rdate = 22 Then
            monthly = "01/07/" & SelDeal.Yr
        ElseIf rdate = 23 Then
            monthly = "01/10/" & SelDeal.Yr
        ElseIf rdate = 24 Then
            monthly = "01/01/" & SelDeal.Yr + 1
        ElseIf rdate = 31 Then
            monthly = "31/03/" & SelDeal.Yr + 1
        End If

    End Function
    Private Sub NForm201_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' With On Error Resume Next, each failing statement is skipped. That covers dropping
        ' Tmp205 when P6FORM205 never ran, and the Substring calls when the path has no "\DATA".
        On Error Resume Next
        cmd = New OleDb.OleDbCommand
        cmd.Connection = cn
        ' Tmp205 is created only by P6FORM205. It is dropped on close so the next Form 205 run
        ' starts from a fresh table.
        cmd.CommandText = "Drop table Tmp205"
        cmd.ExecuteNonQuery()
        cmd.Dispose()
        cn.Close()
        cn1.Close()

        ' Deletes the report file that Load generated or used for this Flg. Each Flg value maps to
        ' one file name.
        If Class1.Flg = 62 Then

            ' Example: "C:\App\Data\Co1" has "\DATA" at index 6 when upper-cased, so NewPth
            ' becomes "C:\App". The report files live under NewPth\eSupport\RetFiles.
            Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))

            If My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\Comm201.rdlc") Then
                ' Here and below, the fourth argument is the default; Mono's three-argument form looks for a folder.
                My.Computer.FileSystem.DeleteFile(NewPth + "\eSupport\RetFiles\Comm201.rdlc", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
            End If
        ElseIf Class1.Flg = 63 Then

            Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))

            If My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\Comm205.rdlc") Then
                My.Computer.FileSystem.DeleteFile(NewPth + "\eSupport\RetFiles\Comm205.rdlc", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
            End If
        ElseIf Class1.Flg = 1 Then
            Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))

            If My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\Tmp201.rdlc") Then
                My.Computer.FileSystem.DeleteFile(NewPth + "\eSupport\RetFiles\Tmp201.rdlc", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
            End If
        End If
    End Sub


    Private Sub NForm201_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The period must be resolved before any FillBy call, because all the period-filtered
        ' adapters take fdate.
        fdate = monthly(Class1.FrDate)
        command2 = SelDeal.path
        ' Both connections stay open for the form's lifetime and are closed only in FormClosing.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()
        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.mpath & "\setup.mdb"
        cn1.Open()
        Me.Assesses_masterTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)

        ' Flg values 4, 34 and 63 are the Form 205 variants. The title reads the business name
        ' from the first assessee row, so an empty Assesses_master table fails here.
        If Class1.Flg = 4 Or Class1.Flg = 34 Or Class1.Flg = 63 Then
            Me.Text = "Form 205 - " & Assesses_masterDataSet.Tables(0).Rows(0)("bname")
        Else
            Me.Text = "Form 201 - " & Assesses_masterDataSet.Tables(0).Rows(0)("bname")
        End If

        Me.commoditiesTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.commoditiesTableAdapter.Fill(Me.CommDs.commodities)
        Me.OwnerTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.OwnerTableAdapter.Fill(Me.OwnerDs.Owner)

        setpathTableAdapter.Connection.ConnectionString = cn1.ConnectionString
        setpathTableAdapter.Fill(Me.setupDs.setpath)

        general1TableAdapter.Connection = cn
        ' If no general1 row exists for the period, a blank one is inserted with the from and to
        ' dates that cl.monthly computes. The table is then re-filled so the report always has a
        ' header row.
        general1TableAdapter.FillBy(Me.Ret201Ds.general1, fdate)
        If general1BindingSource.Count = 0 Then
            cl.monthly(Class1.FrDate)
            general1TableAdapter.Insert("", "", cl.Fdt, cl.TDt, Class1.FrDate, "", "", "", "", "", "", "", "", "", "", "", 0)
            Me.general1TableAdapter.FillBy(Me.Ret201Ds.general1, fdate)
        End If
        part1TableAdapter.Connection = cn
        part1TableAdapter.FillBy(Me.Ret201Ds.part1, fdate)
        part2TableAdapter.Connection = cn
        part2TableAdapter.FillBy(Me.Ret201Ds.part2, fdate)
        part3TableAdapter.Connection = cn
        part3TableAdapter.FillBy(Me.Ret201Ds.part3, fdate)
        part4TableAdapter.Connection = cn
        part4TableAdapter.FillBy(Me.Ret201Ds.part4, fdate)
        part5TableAdapter.Connection = cn
        part5TableAdapter.FillBy(Me.Ret201Ds.part5, fdate)
        part6TableAdapter.Connection = cn
        part6TableAdapter.FillBy(Me.Ret201Ds.part6, fdate)
        anxTableAdapter.Connection = cn
        anxTableAdapter.FillBy(Me.Ret201Ds.anx, fdate)
        anx3TableAdapter.Connection = cn
        anx3TableAdapter.FillBy(Me.Ret201Ds.anx3, fdate)
        printTableAdapter.Connection = cn
        printTableAdapter.Fill(Me.printDs.print)
        perc201TableAdapter.Connection = cn
        perc201TableAdapter.FillBy(Me.Perc201Ds.perc201, fdate)

        Try

            challanTableAdapter.Connection = cn
            ' The Form 205 variants 4 and 34 load every challan instead of one period's. Load
            ' errors here are ignored, which leaves the challan table empty.
            If Class1.Flg <> 4 And Class1.Flg <> 34 Then
                challanTableAdapter.FillBy(Me.ChalDs.challan, fdate)
            Else
                challanTableAdapter.Fill(Me.ChalDs.challan)
            End If
        Catch ex As Exception

        End Try

        ' For Flg 34, the payment table is rebuilt only when Tmp205.rdlc exists and its text
        ' contains "rectangle1". Flg 4 always rebuilds it.
        If Class1.Flg = 34 Then
            Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))
            If My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\Tmp205.rdlc") Then
                Dim strfilerdlc As String = My.Computer.FileSystem.ReadAllText(NewPth + "\eSupport\RetFiles\Tmp205.rdlc")
                If strfilerdlc.IndexOf("rectangle1", 0) <> -1 Then
                    Call P6FORM205()
                End If
            End If
        ElseIf Class1.Flg = 4 Then
            Call P6FORM205()
        End If

        ' Drops and recreates percprint so its columns match the CREATE statement below. If the
        ' create fails, for example because the drop did not run, the existing rows are deleted
        ' instead.
        Try
            cmd.Connection = cn
            cmd.CommandText = "drop table percprint"
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try

            cmd.Connection = cn
            cmd.CommandText = "create table percprint([comname] text,[hsn] text,[percid] double,[enttype] double,[tover] double,[rate] double,[tover1] double,[taxamt] double,[fdate] text,[AddTx] double,[tot] double,[AddRt] double)"
            cmd.ExecuteNonQuery()


        Catch ex As Exception

            cmd.CommandText = "DELETE FROM percprint"
            cmd.ExecuteNonQuery()
        End Try

        ' The first fill gives the adapter a populated table, then DeleteQuery runs for keys 1 to
        ' 4 before the table is re-read.
        percprintTableAdapter.Connection.ConnectionString = cn.ConnectionString
        percprintTableAdapter.FillBy(PercprintDs.percprint)
        percprintTableAdapter.DeleteQuery(1)
        percprintTableAdapter.DeleteQuery(2)
        percprintTableAdapter.DeleteQuery(3)
        percprintTableAdapter.DeleteQuery(4)
        percprintTableAdapter.FillBy(PercprintDs.percprint)
        Dim comname As String
        Dim hsn As String

        If perc201BindingSource.Count > 0 Then
            Dim commindx As Integer
            Dim etype, percid As Integer
            Dim tot, rate, tax, addtx, tover, adtx As Double
            Dim ltc As Double
            ' Copies each perc201 row into percprint, adding the commodity's printed name and HSN
            ' code from commodities.
            For i As Integer = 0 To perc201BindingSource.Count - 1
                ' Find returns -1 for an unknown goodid. In that case comname and hsn keep the
                ' previous row's values, or Nothing on the first row.
                commindx = commoditiesBindingSource.Find("comid", Perc201Ds.Tables(0).Rows(i)("goodid"))
                If commindx <> -1 Then
                    comname = Me.CommDs.Tables(0).Rows(commindx)("comprn")
                    hsn = Me.CommDs.Tables(0).Rows(commindx)("hsncode")
                End If
                etype = Me.Perc201Ds.Tables(0).Rows(i)("enttype")
                percid = Me.Perc201Ds.Tables(0).Rows(i)("percid")
                tover = Me.Perc201Ds.Tables(0).Rows(i)("val")
                rate = Me.Perc201Ds.Tables(0).Rows(i)("rate")
                tax = Me.Perc201Ds.Tables(0).Rows(i)("taxamt")
                addtx = Val(Me.Perc201Ds.Tables(0).Rows(i)("AddTx").ToString)
                tot = Me.Perc201Ds.Tables(0).Rows(i)("tot")
                adtx = Val(Me.Perc201Ds.Tables(0).Rows(i)("atax").ToString)

                ' ltc is never assigned, so the tover1 column is always stored as 0.
                percprintTableAdapter.InsertQuery1(comname, hsn, percid, etype, tover, rate, ltc, tax, fdate, addtx, tot, adtx)


            Next
        End If

        ' Re-read so the report's percprint data includes the rows just inserted.
        percprintTableAdapter.FillBy(PercprintDs.percprint)

        ' All viewers start hidden. The branch below makes the one chosen by Flg visible, and any
        ' other Flg value leaves none shown.
        ReportViewer1.Visible = False
        ReportViewer2.Visible = False
        ReportViewer3.Visible = False
        ReportViewer4.Visible = False
        ReportViewer5.Visible = False
        ReportViewer6.Visible = False

        If Class1.Flg = 1 Or Class1.Flg = 61 Then

            If Class1.Flg = 1 Then
                Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))
                ' R201.rdlc is the template. A trimmed copy is written to Tmp201.rdlc, so the
                ' template itself is never changed.
                Dim strfilerdlc As String = My.Computer.FileSystem.ReadAllText(NewPth & "\eSupport\RetFiles\R201.rdlc")

                ' With no percprint rows, the two rectangles named rectangle5 and rectangle2 are
                ' cut out of the report text before the copy is saved.
                If percprintBindingSource.Count = 0 Then
                    cl.RemContStrFromRdlc(strfilerdlc, "<Rectangle Name=""rectangle5"">", "</Rectangle>")
                    cl.RemContStrFromRdlc(strfilerdlc, "<Rectangle Name=""rectangle2"">", "</Rectangle>")
                End If

                My.Computer.FileSystem.WriteAllText(NewPth & "\eSupport\RetFiles\Tmp201.rdlc", strfilerdlc, False)

                ' If the user accepted the OGS credit page, TCrdt201.rdlc was just written and is
                ' preferred, with Tmp201.rdlc as the fallback.
                If OGSTaxCreditDet("Crdt201.rdlc") Then
                    Try
                        If My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\TCrdt201.rdlc") Then
                            ReportViewer1.LocalReport.ReportPath = NewPth + "\eSupport\RetFiles\TCrdt201.rdlc"
                        ElseIf My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\Tmp201.rdlc") Then
                            ReportViewer1.LocalReport.ReportPath = NewPth + "\eSupport\RetFiles\Tmp201.rdlc"
                        End If

                    Catch ex As Exception

                    End Try

                ElseIf My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\Tmp201.rdlc") Then
                    ReportViewer1.LocalReport.ReportPath = NewPth + "\eSupport\RetFiles\Tmp201.rdlc"
                End If


            ElseIf Class1.Flg = 61 Then
                ' Flg 61 prints only the credit page. If the user declines, the form closes. If
                ' the generated file is missing, an empty viewer is shown and the method exits
                ' before the PDF export and screen sizing.
                If OGSTaxCreditDet("CrdtOnly.rdlc") Then
                    Try
                        Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))
                        If My.Computer.FileSystem.FileExists(NewPth & "\eSupport\RetFiles\TCrdt201.rdlc") Then
                            ReportViewer1.LocalReport.ReportPath = NewPth & "\eSupport\RetFiles\TCrdt201.rdlc"
                        Else
                            ReportViewer1.Visible = True

                            ReportViewer1.LocalReport.ReportEmbeddedResource = ""
                            ReportViewer1.Refresh()
                            Exit Sub

                        End If
                    Catch ex As Exception

                    End Try
                Else
                    Me.Close()
                    Exit Sub
                End If

            End If

            ' This render, print-layout and PDF sequence is shared by Flg 1 and Flg 61.
            ReportViewer1.Visible = True
            ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            ReportViewer1.BringToFront()

            If Class1.Flg = 1 Then
                ' The third argument is a name tag that combines a report prefix with the Flg
                ' value.
                Call GetPDFFile(Me.ReportViewer1, command2, "P201_" & Class1.Flg)
            Else
                Call GetPDFFile(Me.ReportViewer1, command2, "POGSCrdt_" & Class1.Flg)
            End If



        ElseIf Class1.Flg = 4 Then

            Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))

            ' Flg 4 uses the R205.rdlc template directly. If the file is missing, the viewer keeps
            ' whatever report it already has.
            If My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\R205.rdlc") Then
                ReportViewer4.LocalReport.ReportPath = NewPth + "\eSupport\RetFiles\R205.rdlc"
            End If
            ReportViewer4.Visible = True
            ReportViewer4.RefreshReport()
            ReportViewer4.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer4.RefreshReport()
            ReportViewer4.BringToFront()


            Call GetPDFFile(Me.ReportViewer4, command2, "P205_" & Class1.Flg)
        ElseIf Class1.Flg = 18 Then

            ' Flg 18 and Flg 32 set no ReportPath, so their viewers render the report they were
            ' configured with.
            ReportViewer2.Visible = True
            ReportViewer2.RefreshReport()
            ReportViewer2.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer2.RefreshReport()
            ReportViewer2.BringToFront()


            Call GetPDFFile(Me.ReportViewer2, command2, "PS201_" & Class1.Flg)

        ElseIf Class1.Flg = 32 Then

            ReportViewer3.Visible = True
            ReportViewer3.RefreshReport()
            ReportViewer3.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer3.RefreshReport()
            ReportViewer3.BringToFront()


            Call GetPDFFile(Me.ReportViewer3, command2, "P4S201_" & Class1.Flg)


        ElseIf Class1.Flg = 33 Then

            Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))

            ' Flg 33 shows TmpSR201.rdlc, a file that this form reads but never writes.
            If My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\TmpSR201.rdlc") Then
                ReportViewer5.LocalReport.ReportPath = NewPth + "\eSupport\RetFiles\TmpSR201.rdlc"
            End If
            ReportViewer5.Visible = True

            ReportViewer5.RefreshReport()
            ReportViewer5.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer5.RefreshReport()
            ReportViewer5.BringToFront()


            Call GetPDFFile(Me.ReportViewer5, command2, "P42S201_" & Class1.Flg)
        ElseIf Class1.Flg = 34 Then
            ReportViewer6.Visible = True
            Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))
            ' Flg 34 shows Tmp205.rdlc, the same file whose "rectangle1" check decided whether
            ' Tmp205 was rebuilt.
            If My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\Tmp205.rdlc") Then
                ReportViewer6.LocalReport.ReportPath = NewPth + "\eSupport\RetFiles\Tmp205.rdlc"
            End If

            ReportViewer6.RefreshReport()
            ReportViewer6.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer6.RefreshReport()
            ReportViewer6.BringToFront()

            Call GetPDFFile(Me.ReportViewer6, command2, "PP4S205_" & Class1.Flg)

        ElseIf Class1.Flg = 62 Then
            ReportViewer1.Visible = True
            Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))

            ' Flg 62 and Flg 63 show Comm201.rdlc and Comm205.rdlc. FormClosing deletes these
            ' files afterwards.
            If My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\Comm201.rdlc") Then
                ReportViewer1.LocalReport.ReportPath = NewPth + "\eSupport\RetFiles\Comm201.rdlc"
            End If

            ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            ReportViewer1.BringToFront()

            Call GetPDFFile(Me.ReportViewer1, command2, "P201COM_" & Class1.Flg)
        ElseIf Class1.Flg = 63 Then
            ReportViewer4.Visible = True
            Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))

            If My.Computer.FileSystem.FileExists(NewPth + "\eSupport\RetFiles\Comm205.rdlc") Then
                ReportViewer4.LocalReport.ReportPath = NewPth + "\eSupport\RetFiles\Comm205.rdlc"
            End If

            ReportViewer4.RefreshReport()
            ReportViewer4.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer4.RefreshReport()
            ReportViewer4.BringToFront()

            Call GetPDFFile(Me.ReportViewer4, command2, "P205COM_" & Class1.Flg)

        End If

        ' Runs after the viewer choice, and so does the screen sizing below, except when the Flg
        ' 61 branch exits early.
        cl.SetReportViewerPrntFlg(Me, Nothing)
        Try
            ' Screen-size adjustment failures are ignored so the report still opens.
            SelDeal.rsize.ChangeScreen(Me, command2.Substring(0, command2.ToUpper.IndexOf("\DATA")))
        Catch ex As Exception
        End Try


    End Sub
    ''' <summary>
    ''' Builds the Form 205 Part VII payment table in Tmp205. It uses 13 slots: index 0–11 for
    ''' calendar months January–December, and index 12 for year-end ("Others") challans. Per slot it
    ''' keeps VAT amounts, VAT dates, CST amounts, CST dates and a running total. PrntM205 then
    ''' writes one group of rows per slot, in financial-year order.
    ''' </summary>
    Sub P6FORM205()
        ' Bounds of 12 give 13 elements, indices 0 to 12.
        Dim vatomnt2((12)) As ArrayList
        Dim chdt2(12) As ArrayList
        Dim cstchld(12) As ArrayList
        Dim vatchld(12) As ArrayList
        Dim mnth As Integer
        Dim monttot(12) As Double

        cmd = New OleDb.OleDbCommand
        cmd.Connection = cn
        Try

            ' The create fails harmlessly if Tmp205 already exists. The delete below then empties
            ' it.
            cmd.CommandText = "create table Tmp205([Mnth] text,[VatPaid] double,[DtPay] text,[CstPaid] double,[CstDt] text,[total] double)"
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        cmd = New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "Delete from Tmp205"
        cmd.ExecuteNonQuery()


        Try

            Dim ch As Integer = 0

            ' Runs for ch 0 to 12 inclusive, so every slot gets its own empty lists and a zero
            ' total.
            Do
                monttot((ch)) = 0
                Dim vatomnt21 As New ArrayList
                vatomnt2((ch)) = vatomnt21
                Dim chdt21 As New ArrayList
                chdt2((ch)) = chdt21

                ch += 1
            Loop While ch <= 12
        Catch ex As Exception
            MsgBox("ERR/R205/0 : " + Err.Description)
        End Try

        Dim cmd2 As New OleDb.OleDbCommand
        Dim da2 As New OleDb.OleDbDataAdapter
        Dim ds2 As New DataSet
        Dim chdt As New BindingSource
        Dim cmd4 As New OleDb.OleDbCommand
        Dim da4 As New OleDb.OleDbDataAdapter
        Dim ds4 As New DataSet
        Dim part6BndngSrc As New BindingSource
        Dim cmd6 As New OleDb.OleDbCommand
        Dim da6 As New OleDb.OleDbDataAdapter
        Dim ds6 As New DataSet
        Dim p6src As New BindingSource

        Try
            cmd6 = New OleDb.OleDbCommand
            da6 = New OleDb.OleDbDataAdapter
            ds6 = New DataSet
            p6src = New BindingSource

            cmd6.Connection = cn
            cmd6.CommandText = "select * from PART6"
            cmd6.ExecuteNonQuery()
            da6.SelectCommand = cmd6
            da6.Fill(ds6, "PART6")
            p6src.DataSource = ds6
            p6src.DataMember = "PART6"


        Catch ex As Exception
            MsgBox("ERR/R205/4 : " + Err.Description)
        End Try

        Try
            cmd2 = New OleDb.OleDbCommand
            da2 = New OleDb.OleDbDataAdapter
            ds2 = New DataSet
            chdt = New BindingSource

            cmd2.Connection = cn
            cmd2.CommandText = "select * from challan"
            cmd2.ExecuteNonQuery()
            da2.SelectCommand = cmd2
            da2.Fill(ds2, "challan")
            chdt.DataSource = ds2
            chdt.DataMember = "challan"


        Catch ex As Exception
            MsgBox("ERR/R205/3 : " + Err.Description)
        End Try

        Try
            cmd4 = New OleDb.OleDbCommand
            da4 = New OleDb.OleDbDataAdapter
            ds4 = New DataSet
            part6BndngSrc = New BindingSource

            cmd4.Connection = cn
            ' ret3B is loaded into part6BndngSrc, but nothing below reads it.
            cmd4.CommandText = "select * from ret3B"
            cmd4.ExecuteNonQuery()
            da4.SelectCommand = cmd4
            da4.Fill(ds4, "ret3B")
            part6BndngSrc.DataSource = ds4
            part6BndngSrc.DataMember = "ret3B"


        Catch ex As Exception
            MsgBox("ERR/R205/2 : " + Err.Description)
        End Try


        Dim vatmontot As Double = 0
        Dim cstval As Double = 0
        ' The user chooses the VAT source. Yes reads val24 and dateofpay from PART6. No reads
        ' total and date from challan.
        If MsgBox("PAYMENT OF TAX TABLE (PART-VII)" + vbCrLf + "GET VALUES FROM RETURN 201 ?" + vbCrLf + vbCrLf + _
                  "(YES - FROM RETURN 201,  NO - FROM CHALLAN DETAILS)", MsgBoxStyle.YesNo, _
                  "FORM 205 - PART VII") = MsgBoxResult.Yes Then
            If p6src.Count > 0 Then
                p6src.MoveFirst()
                For i As Integer = 0 To p6src.Count - 1
                    Try
                        ' PART6 rows dated at year end are skipped. Characters 4–5 of the
                        ' dd/mm/yyyy date give the month, so "01/05/2011" goes to slot 4. Rows
                        ' whose date comparison or parse throws are silently skipped.
                        If ds6.Tables(0).Rows(i)("fromdat") <> "31/03/" & SelDeal.Yr + 1 Then
                            mnth = Val(Mid(ds6.Tables(0).Rows(i)("fromdat"), 4, 2))
                            If mnth > 0 And mnth <= 12 Then
                                bname = ""
                                bname1 = ""
                                bname2 = ""
                                ' Assigning Val's result to a String stores it as text. Val is
                                ' applied again when the totals are summed.
                                bname1 = Val(ds6.Tables(0).Rows(i)("val24").ToString)
                                bname2 = ds6.Tables(0).Rows(i)("dateofpay").ToString

                                Try
                                    vatomnt2(mnth - 1).Add(bname1)
                                    chdt2(mnth - 1).Add(bname2)
                                    vatmontot += Val(bname1)
                                    monttot(mnth - 1) += Val(bname1)
                                Catch ex As Exception
                                    MsgBox("ERR/R205/3 : " + Err.Description)
                                End Try


                            End If
                        End If


                    Catch ex As Exception

                    End Try

                    ' Rows are read by index i, so this MoveNext on the form's binding source does
                    ' not affect which PART6 row is processed.
                    part6BindingSource.MoveNext()

                Next
            End If
        Else
            If chdt.Count > 0 Then
                chdt.MoveFirst()
                For i As Integer = 0 To chdt.Count - 1
                    Try
                        ' Challans dated at year end become month 13, which maps to the "Others"
                        ' slot 12.
                        If ds2.Tables(0).Rows(chdt.Position)("fromdate") = "31/03/" & SelDeal.Yr + 1 Then
                            mnth = 13
                        Else
                            mnth = Val(Mid(ds2.Tables(0).Rows(chdt.Position)("fromdate"), 4, 2))
                        End If

                        If mnth > 0 And mnth <= 13 Then
                            bname = ""
                            bname1 = ""
                            bname2 = ""
                            ' Rows are read at chdt.Position, which the MoveNext at the end of
                            ' each pass advances in step with i.
                            bname1 = Val(ds2.Tables(0).Rows(chdt.Position)("total").ToString)
                            bname2 = ds2.Tables(0).Rows(chdt.Position)("date").ToString

                            Try
                                vatomnt2(mnth - 1).Add(bname1)
                                chdt2(mnth - 1).Add(bname2)
                                vatmontot += Val(bname1)
                                monttot(mnth - 1) += Val(bname1)
                            Catch ex As Exception
                                MsgBox("ERR/R205/3 : " + Err.Description)
                            End Try


                        End If
                    Catch ex As Exception

                    End Try

                    chdt.MoveNext()

                Next
            End If
        End If

        Try
            Dim ch As Integer = 0

            Do

                Dim cstchld11 As New ArrayList
                cstchld(ch) = cstchld11

                Dim vatchld11 As New ArrayList
                vatchld(ch) = vatchld11


                ch += 1
            Loop While ch <= 12
        Catch ex As Exception
            MsgBox("ERR/R205/4 : " + Err.Description)
        End Try

        ' cl.FillCSTChlArr fills 13 lists of CST entries. Below, item (2) of each entry is summed
        ' as the CST amount and item (1) is kept as the CST date.
        Dim valar() As ArrayList = New ArrayList(12) {}
        Call cl.FillCSTChlArr(valar, cn, "")

        Dim tcvalntarr As Integer = 0
        Dim tcvalar As Integer = 0

        For j As Integer = 0 To 12

            ' Adding a placeholder makes every CST list hold at least one entry. A slot with no
            ' VAT payments is then padded with one zero VAT row by the loop below.
            If valar(j).Count = 0 Then
                valar(j).Add("")
            End If

            tcvalntarr = vatomnt2(j).Count
            tcvalar = valar(j).Count
            ' Pairs the VAT entry at index i with the CST entry at the same index, or with 0 and
            ' "" when the CST list is shorter. Each CST amount is also added to the slot total.
            For i As Integer = 0 To tcvalntarr - 1

                Try

                    If valar(j).Count - 1 >= i Then
                        cstchld(j).Add(Val(valar(j).Item(i)(2)))
                        vatchld(j).Add(valar(j).Item(i)(1))

                        cstval += Val(valar(j).Item(i)(2))

                        monttot(j) += Val(valar(j).Item(i)(2))
                    Else
                        cstchld(j).Add(0)
                        vatchld(j).Add("")

                    End If
                Catch ex As Exception

                End Try

            Next
            ' When CST entries outnumber VAT entries, the VAT amount and date lists are padded
            ' with 0 and "". For example, 1 VAT and 3 CST entries end as 3 rows. For the ""
            ' placeholder, indexing (2) throws, and that pass adds no CST entry.
            If valar(j).Count > vatomnt2(j).Count Then


                For k As Integer = tcvalntarr To tcvalar - 1


                    vatomnt2(j).Add(0)
                    chdt2(j).Add("")
                    Try

                        cstchld(j).Add(Val(valar(j).Item(k)(2)))
                        vatchld(j).Add(valar(j).Item(k)(1))

                        cstval += Val(valar(j).Item(k)(2))

                        monttot(j) += Val(valar(j).Item(k)(2))
                    Catch ex As Exception

                    End Try
                Next
            End If


        Next


        ' Slots run April to December, then January to March, then Others, so Tmp205 rows follow
        ' the financial year.
        Call PrntM205(vatomnt2(3), chdt2(3), cstchld(3), vatchld(3), "APRIL", monttot(3))
        Call PrntM205(vatomnt2(4), chdt2(4), cstchld(4), vatchld(4), "MAY", monttot(4))
        Call PrntM205(vatomnt2(5), chdt2(5), cstchld(5), vatchld(5), "JUNE", monttot(5))
        Call PrntM205(vatomnt2(6), chdt2(6), cstchld(6), vatchld(6), "JULY", monttot(6))
        Call PrntM205(vatomnt2(7), chdt2(7), cstchld(7), vatchld(7), "AUGUST", monttot(7))
        Call PrntM205(vatomnt2(8), chdt2(8), cstchld(8), vatchld(8), "SEPTEMBER", monttot(8))
        Call PrntM205(vatomnt2(9), chdt2(9), cstchld(9), vatchld(9), "OCTOBER", monttot(9))
        Call PrntM205(vatomnt2(10), chdt2(10), cstchld(10), vatchld(10), "NOVEMBER", monttot(10))
        Call PrntM205(vatomnt2(11), chdt2(11), cstchld(11), vatchld(11), "DECEMBER", monttot(11))
        Call PrntM205(vatomnt2(0), chdt2(0), cstchld(0), vatchld(0), "JANUARY", monttot(0))
        Call PrntM205(vatomnt2(1), chdt2(1), cstchld(1), vatchld(1), "FEBRUARY", monttot(1))
        Call PrntM205(vatomnt2(2), chdt2(2), cstchld(2), vatchld(2), "MARCH", monttot(2))
        Call PrntM205(vatomnt2(12), chdt2(12), cstchld(12), vatchld(12), "Others", monttot(12))

        chdt.Dispose()
        da2.Dispose()
        chdt.Dispose()
        ds2.Dispose()
        cmd4.Dispose()
        da4.Dispose()
        part6BndngSrc.Dispose()
        ds4.Dispose()
        ' Re-reads Tmp205 into Temp205Ds after all inserts, so the report binds to the finished
        ' table.
        Me.Tmp205TableAdapter.Connection = cn
        Me.Tmp205TableAdapter.Fill(Me.Temp205Ds.Tmp205)


    End Sub
    ''' <summary>
    ''' Inserts one month's rows into Tmp205. It writes one row per entry in mcarr, and only the
    ''' first row carries the month name and the month total. mcarr is passed ByRef, so padding it
    ''' changes the caller's list.
    ''' </summary>
    Sub PrntM205(ByRef mcarr As ArrayList, ByVal chldt As ArrayList, ByVal m3arr As ArrayList, ByVal B3dt As ArrayList, ByVal cmval As String, ByVal mtotval As Double)
        Dim voval As Double
        Dim chlnldtpy As String
        Dim m3val As Double
        Dim m3dt As String
        Dim mtot As Double

        ' With no VAT and no CST entries, a single zero row with the month name is inserted and
        ' the loop below runs zero times. With only CST entries, one zero VAT entry is added so
        ' the loop writes them.
        If mcarr.Count = 0 Then
            If m3arr.Count = 0 Then
                bname = cmval
                voval = 0
                m3val = 0
                mtot = 0
                chlnldtpy = ""
                m3dt = ""

                cmd = New OleDb.OleDbCommand
                cmd.Connection = cn
                cmd.CommandText = "Insert into Tmp205 values(?,?,?,?,?,?)"
                cmd.Parameters.AddWithValue("@Mnth", If(bname, ""))
                cmd.Parameters.AddWithValue("@VatPaid", voval)
                cmd.Parameters.AddWithValue("@DtPay", If(chlnldtpy, ""))
                cmd.Parameters.AddWithValue("@CstPaid", m3val)
                cmd.Parameters.AddWithValue("@CstDt", If(m3dt, ""))
                cmd.Parameters.AddWithValue("@total", mtot)
                cmd.ExecuteNonQuery()
            Else
                mcarr.Add(0)
            End If
        End If

        For i As Integer = 0 To mcarr.Count - 1
            ' The CST amount and date are reset on every pass. The VAT amount and VAT date are
            ' not, so a missing index reuses the previous row's value.
            m3val = 0
            m3dt = ""
            If i = 0 Then
                bname = cmval
            Else

                bname = ""
            End If
            Try
                ' An index past the end of a list throws and is caught. Only a failed VAT read
                ' shows a message.
                voval = mcarr(i)
            Catch ex As Exception
                MsgBox("ERR/R205/7 : " + Err.Description)
            End Try
            Try
                chlnldtpy = chldt(i)
            Catch ex As Exception

            End Try
            Try
                m3val = m3arr(i)
            Catch ex As Exception

            End Try
            ' The total goes only on the month's first row. ToString is converted back to Double
            ' on assignment.
            mtot = 0
            If i = 0 Then
                mtot = mtotval.ToString
            End If

            Try
                m3dt = B3dt(i)
            Catch ex As Exception

            End Try

            cmd = New OleDb.OleDbCommand
            cmd.Connection = cn

            ' OleDb binds ? placeholders by position, so the parameters must be added in the
            ' table's column order: Mnth, VatPaid, DtPay, CstPaid, CstDt, total.
            cmd.CommandText = "Insert into Tmp205 values(?,?,?,?,?,?)"
            cmd.Parameters.AddWithValue("@Mnth", If(bname, ""))
            cmd.Parameters.AddWithValue("@VatPaid", voval)
            cmd.Parameters.AddWithValue("@DtPay", If(chlnldtpy, ""))
            cmd.Parameters.AddWithValue("@CstPaid", m3val)
            cmd.Parameters.AddWithValue("@CstDt", If(m3dt, ""))
            cmd.Parameters.AddWithValue("@total", mtot)
            cmd.ExecuteNonQuery()
        Next
    End Sub
    ''' <summary>
    ''' Rounds an amount according to the first setpath row's optn value. Option 0 takes the
    ''' ceiling, 1 the floor, and 2 rounds to a whole number using Math.Round's round-half-to-even.
    ''' With no setup row, or any other optn value, the amount is rounded to 2 decimals. For
    ''' example, "12.5" becomes 13, 12, 12 or 12.5 respectively.
    ''' </summary>
    Function valconvert(ByVal dval As String) As String
        Dim rbval As String = CStr(Math.Round(Val(dval), 2))
        If setpathBindingSource.Count > 0 Then

            If setupDs.Tables(0).Rows(0)("optn") = 0 Then
                rbval = CStr(Math.Ceiling(Val(dval)))
            ElseIf setupDs.Tables(0).Rows(0)("optn") = 1 Then
                rbval = CStr(Math.Floor(Val(dval)))
            ElseIf setupDs.Tables(0).Rows(0)("optn") = 2 Then
                rbval = CStr(Math.Round(Val(dval)))
            End If

        End If
        valconvert = rbval
    End Function
    ''' <summary>
    ''' Generates TCrdt201.Rdlc from the FlNm template and returns True only when the user asks for
    ''' the OGS tax credit page and the file is written. It returns False when the assessee has a
    ''' blank cstno, the period is not eligible, the user declines, the template is missing, or any
    ''' step throws. It relies on fdate and command2 from Load.
    ''' </summary>
    Function OGSTaxCreditDet(Optional FlNm As String = "Crdt201.rdlc") As Boolean
        If Assesses_masterDataSet.Tables(0).Rows(0)("cstno").ToString.Trim <> "" Then
            Dim TpPage As Boolean = False

            ' In 2010, only periods from July to March qualify. For example, fdate "01/08/2010"
            ' gives month 8. Any later year always qualifies, and earlier years never do.
            If SelDeal.Yr = 2010 Then

                If Val(Mid(fdate, 4, 2)) >= 7 Or Val(Mid(fdate, 4, 2)) <= 3 Then
                    TpPage = True

                End If
            ElseIf SelDeal.Yr > 2010 Then
                TpPage = True
            End If
            If TpPage Then
                If MsgBox("Would you like to print Tax Credit Reduction Calculation (Due To OGS Sales) ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    Try
                        Dim NewPth As String = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))


                        If My.Computer.FileSystem.FileExists(NewPth & "\eSupport\RetFiles\" & FlNm) Then
                            Dim strfilerdlc As String = My.Computer.FileSystem.ReadAllText(NewPth & "\eSupport\RetFiles\" & FlNm)
                            ' When OGSCrdt.Txt exists, its text passes through
                            ' AdtFrntPg217.RepDosChr. Escape-character "CH" sequences are then
                            ' removed and the result replaces the "?crdtdetstr?" placeholder.
                            ' Otherwise the placeholder stays in the report.
                            If My.Computer.FileSystem.FileExists(NewPth & "\Reports\OGSCrdt.Txt") Then
                                Dim str As String = My.Computer.FileSystem.ReadAllText(NewPth & "\Reports\OGSCrdt.Txt")
                                Call AdtFrntPg217.RepDosChr(str)
                                str = str.Replace(ChrW(&H1B) + "CH", "")
                                strfilerdlc = strfilerdlc.Replace("?crdtdetstr?", str)

                            End If
                            ' Always written to the same TCrdt201 name whatever FlNm is, which is
                            ' why the Flg 1 and Flg 61 paths both look for TCrdt201.rdlc.
                            My.Computer.FileSystem.WriteAllText(NewPth & "\eSupport\RetFiles\TCrdt201.Rdlc", strfilerdlc, False)
                            Return True
                        End If
                    Catch ex As Exception
                    End Try
                End If
            End If

        End If
        Return False
    End Function

End Class
