''' <summary>
''' Builds a challan-details report. On load it opens the assesses_master Jet database in the folder
''' given by SelDeal.path, makes sure the scratch table Tmp201A exists and is empty, fills it from
''' VAT and/or CST challan data, and shows it in ReportViewer1 through Tmp201ATableAdapter.
''' Class1.Flg picks the sources: 57 runs only AnnlChallDet, 58 runs only AnnlCSTChallDet, and any
''' other value runs both, VAT first. Both builders group payments into 13 month buckets and write
''' them in April-to-March order, with the period label on each group's first row. Cn stays open for
''' the form's lifetime and every query shares it.
''' </summary>
Public Class CSTVATChal
    Dim command2 As String
    Dim Cn As New OleDb.OleDbConnection

    Dim cl As New Class1
    Dim Cmd As New OleDb.OleDbCommand

    Private Sub CSTVATChal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ' Empties the scratch table so the next opening of the form starts clean. Cn is closed
        ' only after this delete, because the delete needs the open connection.
        Cmd = New OleDb.OleDbCommand("Delete * from Tmp201A", Cn)
        Cmd.ExecuteNonQuery()
        Cmd.Dispose()
        Cn.Close()
    End Sub
    Private Sub CSTVATChal_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        command2 = SelDeal.path
        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        Cn.Open()
        Assesses_masterTableAdapter.Connection = Cn
        Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        ' Once Tmp201A already exists, this create fails, and Resume Next moves on to the delete
        ' below. The table is therefore reused rather than rebuilt.
        Cmd = New OleDb.OleDbCommand("Create Table Tmp201A([SrNo] text,[InvNo] Memo,[InvDate] Text,[Mnth] Numeric,[CustNm] Memo,[RcNo] Text,[Goods] Memo,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", Cn)
        Cmd.ExecuteNonQuery()

        ' Clears rows left over from an earlier run, so the report shows only what the builders
        ' insert below.
        Cmd = New OleDb.OleDbCommand("Delete * From Tmp201A", Cn)
        Cmd.ExecuteNonQuery()
        Cmd.Dispose()
        Tmp201ATableAdapter.Connection = Cn
        If Class1.Flg = 57 Then
            AnnlChallDet()
        ElseIf Class1.Flg = 58 Then
            AnnlCSTChallDet()
        Else
            AnnlChallDet()
            AnnlCSTChallDet()
        End If
        ' Runs after all inserts, so the dataset loads the finished table in a single pass.
        Tmp201ATableAdapter.Fill(Tmp201ADs.Tmp201A)
        cl.SetReportViewerPrntFlg(Me, Nothing)
        Me.Text = "CHALLAN DETAILS"
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.BringToFront()
    End Sub
    Public Sub AnnlChallDet()
        Dim CmdPurc As OleDb.OleDbCommand
        Dim i As Integer
        ' There are 13 buckets. Indices 0–11 hold calendar months January–December, and index 12
        ' holds periods whose from-date starts with "31/03".
        Dim ArrChal(12) As ArrayList
        Dim mChelem As ArrayList
        Dim Rdk As OleDb.OleDbDataReader = Nothing
        Dim lmnth As String
        Dim mxmnth As Integer

        Try
            For i = 0 To 12
                mChelem = New ArrayList
                ArrChal(i) = mChelem
            Next
        Catch ex As Exception
            MsgBox("ERR/ANLCHL/01 : " + Err.Description)
        End Try
        CmdPurc = New OleDb.OleDbCommand
        ' Yes reads the part6 table and No reads the challan table. Both branches map their
        ' columns into the same six-slot row: challan number, date, amount, bank, and two further
        ' amounts.
        If MsgBox("PAYMENT OF TAX TABLE (PART-VII)" + vbNewLine + "GET VALUES FROM RETURN 201 ?" + vbNewLine + vbNewLine + _
        "(YES - FROM RETURN 201,  NO - FROM CHALLAN DETAILS)", MsgBoxStyle.YesNo, "FORM 205 - PART VII") = MsgBoxResult.Yes Then
            Try
                CmdPurc = New OleDb.OleDbCommand("select * from part6", Cn)
                Rdk = CmdPurc.ExecuteReader
                Do While Rdk.Read
                    Try
                        ' The month comes from characters 4–5 of a dd/mm date. For example,
                        ' "15/06/2023" gives 6 and goes into ArrChal(5). A value starting "31/03"
                        ' is sent to bucket 12 ("Other") instead.
                        If Mid(Rdk("fromdat"), 1, 5) = "31/03" Then
                            mxmnth = 13
                        Else
                            mxmnth = Val(Mid(Rdk("fromdat"), 4, 2))
                        End If
                        ' Val returns 0 for a non-numeric month, and this check drops such rows
                        ' instead of indexing ArrChal(-1).
                        If mxmnth > 0 And mxmnth <= 13 Then
                            Dim objval(5)
                            objval(0) = Rdk("Challan").ToString
                            objval(1) = Rdk("dateofpay").ToString
                            objval(2) = Val(Rdk("val24").ToString)
                            objval(3) = Rdk("bnkamt").ToString
                            objval(4) = Val(Rdk("val2").ToString)
                            objval(5) = Val(Rdk("val3").ToString)
                            Try
                                ArrChal(mxmnth - 1).Add(objval)
                            Catch ex As Exception
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
                Loop
            Catch ex As Exception
            End Try
        Else
            Try
                CmdPurc = New OleDb.OleDbCommand("select * from challan", Cn)
                Rdk = CmdPurc.ExecuteReader
                Do While Rdk.Read
                    Try
                        If Mid(Rdk("fromdate"), 1, 5) = "31/03" Then
                            mxmnth = 13
                        Else
                            mxmnth = Val(Mid(Rdk("fromdate"), 4, 2))
                        End If
                        If mxmnth > 0 And mxmnth <= 13 Then
                            Dim objval(5)
                            objval(0) = Rdk("challanno").ToString
                            objval(1) = Rdk("date").ToString
                            objval(2) = Val(Rdk("total").ToString)
                            objval(3) = Rdk("bankname").ToString
                            objval(4) = Val(Rdk("interest").ToString)
                            objval(5) = Val(Rdk("penalty").ToString)
                            Try
                                ArrChal(mxmnth - 1).Add(objval)
                            Catch ex As Exception
                            End Try
                        End If
                    Catch ex As Exception
                    End Try
                Loop
            Catch ex As Exception
            End Try
        End If
        ' An empty month gets a 24-space string as a placeholder. PrntAnnlChl finds no tax amount
        ' in it, so no row is written for that month.
        Try
            For i = 0 To 12
                If ArrChal(i).Count = 0 Then
                    ArrChal(i).Add(Space(24))
                End If
            Next
        Catch ex As Exception
        End Try
        ' Only the first character of the first assessee row's "type" is tested. A value starting
        ' with Q selects the quarterly layout.
        lmnth = UCase(Assesses_masterDataSet.Tables(0).Rows(0).Item("type"))
        If Mid(lmnth, 1, 1) = "Q" Then
            ' In quarterly mode, only the buckets for months 4, 7, 10 and 1 are printed, under the
            ' quarter labels. Rows that fell into the other months' buckets are not written here.
            PrntAnnlChl(ArrChal(3), "APR - JUN")
            PrntAnnlChl(ArrChal(6), "JUL - SEP")
            PrntAnnlChl(ArrChal(9), "OCT - DEC")
            PrntAnnlChl(ArrChal(0), "JAN - MAR")
        Else
            PrntAnnlChl(ArrChal(3), "APRIL")
            PrntAnnlChl(ArrChal(4), "MAY")
            PrntAnnlChl(ArrChal(5), "JUNE")
            PrntAnnlChl(ArrChal(6), "JULY")
            PrntAnnlChl(ArrChal(7), "AUGUST")
            PrntAnnlChl(ArrChal(8), "SEPTEMBER")
            PrntAnnlChl(ArrChal(9), "OCTOBER")
            PrntAnnlChl(ArrChal(10), "NOVEMBER")
            PrntAnnlChl(ArrChal(11), "DECEMBER")
            PrntAnnlChl(ArrChal(0), "JANUARY")
            PrntAnnlChl(ArrChal(1), "FEBRUARY")
            PrntAnnlChl(ArrChal(2), "MARCH")
        End If
        ' Bucket 12 is printed last in both layouts, after March.
        PrntAnnlChl(ArrChal(12), "Other")
        CmdPurc.Dispose()
        Rdk.Close()
    End Sub
    ''' <summary>
    ''' Turns one bucket of six-slot rows into VAT report rows. cmval becomes the label on the
    ''' bucket's first entry only, and later rows get a blank label so the report reads as one
    ''' group.
    ''' </summary>
    Public Sub PrntAnnlChl(ByRef mcarr As Object, ByVal cmval As String)
        Dim state As String = ""
        Dim bankshort As String = ""
        Dim bankname As String = ""
        Dim NTPartyFortyOne As Double = 0
        Dim NTPartyFortyOneNet As Double = 0
        Dim surchg As Double = 0
        Dim mnth As String
        Dim monthptr As Integer
        For monthptr = 0 To mcarr.Count - 1
            mnth = ""
            If monthptr = 0 Then
                mnth = cmval.Trim
            Else
                mnth = ""
            End If
            Try
                state = mcarr(monthptr)(0).ToString.Trim()
                bankshort = mcarr(monthptr)(1).ToString.Trim()
                NTPartyFortyOne = mcarr(monthptr)(2).ToString.Trim()
                bankname = mcarr(monthptr)(3).ToString.Trim()
                NTPartyFortyOneNet = mcarr(monthptr)(4).ToString.Trim()
                surchg = mcarr(monthptr)(5).ToString.Trim()
                ' Entries whose amount is zero or blank are skipped. If the first entry is
                ' skipped, the group is written without its label.
                If Val(NTPartyFortyOne) = 0 Then

                Else
                    Tmp201ATableAdapter.InsertQuery(mnth, state, bankshort, "VAT", bankname, NTPartyFortyOne, NTPartyFortyOneNet, 0, "", 0, "", "", surchg)
                End If
            Catch ex As Exception

            End Try
        Next
    End Sub
    Public Sub AnnlCSTChallDet()
        On Error Resume Next

        Dim ArrChal(12) As ArrayList
        Dim i As Integer
        ' ArrChal is handed to cl.FillCSTChlArr together with the shared connection, and the loop
        ' below reads it with the same 0–12 bucket indexing as the VAT path.
        cl.FillCSTChlArr(ArrChal, Cn, "")
        i = 0
        ' Walks the buckets from April to March, then Others. For example, i = 3..11 gives moptr
        ' 3..11, i = 12..14 gives 0..2, and i = 15 is forced to bucket 12.
        For i = 3 To 15
            Dim moptr As Integer
            moptr = IIf(i < 12, i, i - 12)
            Dim mnthname As String = ""
            If i = 15 Then
                moptr = 12
                mnthname = "Others"
            Else
                mnthname = MonthName(moptr + 1, False).ToString
            End If

            If mnthname.Trim = "" Then

            Else
                Dim lmnth As String
                lmnth = UCase(Assesses_masterDataSet.Tables(0).Rows(0).Item("type"))
                ' In quarterly mode, only months 1, 4, 7 and 10 are renamed to quarter labels. The
                ' other months keep their own names, and all 13 buckets are still printed.
                If Mid(lmnth, 1, 1) = "Q" Then
                    Select Case moptr + 1
                        Case 1
                            mnthname = "JAN - MAR"
                        Case 2

                        Case 3

                        Case 4
                            mnthname = "APR - JUN"
                        Case 5

                        Case 6

                        Case 7
                            mnthname = "JUL - SEP"
                        Case 8

                        Case 9

                        Case 10
                            mnthname = "OCT - DEC"
                        Case 11

                        Case 12

                    End Select

                End If
            End If
            Dim mchalno As String = ""
            Dim mchaldat As String = ""
            Dim mform As String = ""
            Dim mformdat As String = ""
            Dim mformamt As Double = 0
            For j As Integer = 0 To ArrChal(moptr).Count - 1
                mchalno = ArrChal(moptr)(j)(0).ToString
                mchaldat = ArrChal(moptr)(j)(1).ToString
                mformamt = Val(ArrChal(moptr)(j)(2).ToString)
                mform = ArrChal(moptr)(j)(3).ToString
                mformdat = ArrChal(moptr)(j)(4).ToString
                ' Only positive amounts are written. After the first insert the label is cleared,
                ' so each period name appears once, on its first written row.
                If Val(mformamt) > 0 Then
                    Tmp201ATableAdapter.InsertQuery(UCase(mnthname), mchalno, mchaldat, "CST", mform, mformamt, 0, 0, "", 0, mformdat, "", 0)
                    mnthname = ""
                End If
            Next
        Next
    End Sub
End Class
