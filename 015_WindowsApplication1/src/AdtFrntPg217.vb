' Builds audit report pages in WinForms ReportViewer controls from a Jet (Access) database in the
' selected company folder. On load the form opens one shared connection, fills every dataset,
' rebuilds the scratch tables Tmp201A, Tmp201B and CurrYr, and loads three optional note text
' files into them. It then chooses the report and viewer from the value of Flg. For Flg 17 it also
' fills Tmp201B from audit points through AuditPointAnnx, and fills CurrYr with VAT challans
' through AudChallDet, which ends by adding CST challans through AudCSTChallDet. The scratch
' tables must be written before their adapters are filled; on closing, CurrYr and Tmp201B are
' dropped and Tmp201A is emptied before the connection closes.
Imports System.IO
Imports Microsoft.Reporting.WinForms
Imports System.Data.OleDb
Imports WindowsApplication1.Class1
Public Class AdtFrntPg217
    ''' <summary>
    ''' Company data folder taken from SelDeal.path in Load; it is also the base from which the
    ''' Masters.mdb, Setup.mdb and eSupport file paths are cut.
    ''' </summary>
    Dim command2 As String
    ''' <summary>
    ''' Connection to assesses_master.mdb, opened in Load and kept open for every adapter and
    ''' command here until FormClosing closes it.
    ''' </summary>
    Dim Cn As New OleDbConnection
    Dim cl As New Class1
    ''' <summary>
    ''' Shared command object reassigned by Load, FormClosing and AuditPointAnnx; each assignment
    ''' replaces the previous command.
    ''' </summary>
    Dim Cmd As New OleDbCommand

    Private Sub AdtFrntPg217_FormClosing(ByVal sender As Object, _
                                ByVal e As System.Windows.Forms.FormClosingEventArgs) _
                                Handles MyBase.FormClosing
        ' Errors are ignored so that a table which is already missing does not stop the rest of
        ' the cleanup or the closing of Cn.
        On Error Resume Next
        Cmd = New OleDbCommand("Drop Table CurrYr", Cn)
        Cmd.ExecuteNonQuery()
        ' Tmp201A is only emptied, not dropped, so its CREATE TABLE in the next Load fails, the
        ' error is skipped, and the emptied table is reused.
        Cmd = New OleDbCommand("Delete * from Tmp201A", Cn)
        Cmd.ExecuteNonQuery()
        Cmd = New OleDbCommand("Drop Table Tmp201B", Cn)
        Cmd.ExecuteNonQuery()
        Cmd.Dispose()
        Cn.Close()
    End Sub
    Private Sub AdtFrntPg217_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' On Error Resume Next means any failed step, such as a table that already exists or a
        ' missing database, is skipped and loading continues.
        On Error Resume Next
        Dim FrmVl, BlankValues, DPath As String
        command2 = SelDeal.path
        BlankValues = ""
        ' FrDate picks the text printed in empty cells: 0 gives "0", 1 gives "NA", 2 gives a
        ' space, and any other value leaves it empty. BlankValues is later written to
        ' Tmp201A.InvDate and CurrYr.FillVal.
        Select Case FrDate
            Case 0
                BlankValues = "0"
            Case 1
                BlankValues = "NA"
            Case 2
                BlankValues = " "
        End Select
        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
        command2 & "\assesses_master.mdb"
        Cn.Open()
        ' Every adapter shares the one open connection Cn, so all fills read the same database
        ' file.
        Me.Assesses_masterTableAdapter.Connection = Cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        Me.AuditTableAdapter.Connection = Cn
        Me.AuditTableAdapter.Fill(Me.AuditDs.Audit)
        Me.AuditCommTableAdapter.Connection = Cn
        Me.AuditCommTableAdapter.Fill(Me.AuditCommDs.AuditComm)
        Me.challanTableAdapter.Connection = Cn
        Me.challanTableAdapter.Fill(Me.ChalDs.challan)
        Me.AuditCmltTableAdapter.Connection = Cn
        Me.AuditCmltTableAdapter.Fill(Me.AdtCmltDs.AuditCmlt)
        Me.AuditAnnxTableAdapter.Connection = Cn
        Me.AuditAnnxTableAdapter.Fill(Me.AudtAnnxDs.AuditAnnx)
        Me.AuditGoodsTableAdapter.Connection = Cn
        Me.AuditGoodsTableAdapter.Fill(Me.AuditGoodsDs.AuditGoods)
        Me.BankAcctsTableAdapter.Connection = Cn
        Me.BankAcctsTableAdapter.Fill(Me.Bankds.BankAccts)
        Me.BranchesTableAdapter.Connection = Cn
        Me.BranchesTableAdapter.Fill(Me.BranchDs.Branches)
        Me.natureTableAdapter.Connection = Cn
        Me.natureTableAdapter.Fill(Me.natureDs.nature)
        Me.PartnersTableAdapter.Connection = Cn
        Me.PartnersTableAdapter.FillBy1(Me.PartnerDs.Partners)
        Me.printTableAdapter.Connection = Cn
        Me.printTableAdapter.Fill(Me.printDs.print)

        Me.CurrYrTableAdapter.Connection = Cn
        ' Cuts the path at the first "\DATA", matched case-insensitively; for example
        ' "C:\Acc\Data\Firm1" gives "C:\Acc", so Masters.mdb is read from "C:\Acc\Data". If the
        ' path has no "\DATA", Substring raises and the error is skipped.
        DPath = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))
        Dim Cn1 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DPath & "\Data\" & "Masters.mdb")
        Cn1.Open()
        Me.ADTRDETTableAdapter.Connection = Cn1

        FrmVl = ""
        ' The binding-source position of the GEN25 row is used directly as a row index into
        ' AuditDs table 0; TXT1 there is the auditor name passed to the ADTRDET fill.
        Dim indx1 = Me.AuditBindingSource.Find("flg", "GEN25")
        If indx1 <> -1 Then FrmVl = Me.AuditDs.Tables(0).Rows(indx1)("TXT1")

        ' For Flg 26 and 27 an auditor name is required; End stops the whole application, not just
        ' this form.
        If FrmVl.Trim = "" And (Flg = 26 Or Flg = 27) Then
            MsgBox("Select Auditor Name from List !", MsgBoxStyle.Information, IIf(Flg = 26, "Audit FrontPage", "Audit Form 217"))
            End
        End If
        Me.ADTRDETTableAdapter.Fill(Me.AdtrDetDs.ADTRDET, FrmVl)
        ' Scratch tables for report rows; Tmp201B has the same columns as Tmp201A except GATx.
        Cmd = New OleDbCommand("create table Tmp201A" & _
        "([SrNo] text,[InvNo] Memo,[InvDate] Text,[Mnth] Numeric,[CustNm] Memo,[RcNo] Text,[Goods] Memo,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", Cn)
        Cmd.ExecuteNonQuery()
        Cmd = New OleDbCommand("create table Tmp201B" & _
        "([SrNo] text,[InvNo] Memo,[InvDate] Text,[Mnth] Numeric,[CustNm] Memo,[RcNo] Text,[Goods] Memo,[GVal] double,[GTx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", Cn)
        Cmd.ExecuteNonQuery()
        ' CurrYr is dropped and recreated so that each load starts with an empty table, whatever a
        ' previous run left behind.
        Cmd = New OleDbCommand("Drop Table CurrYr", Cn)
        Cmd.ExecuteNonQuery()
        Cmd = New OleDbCommand("Create table CurrYr " & _
        "([CYear] text,[FromDt] Text,[ToDt] Text,[Note1] Text,[Note2] Text,[Note3] Text,[FillVal] Text,[BLANKVAL] TEXT)", Cn)
        Cmd.ExecuteNonQuery()
        Cmd.Dispose()

        Dim Note1Fl, Note2Fl, Note3Fl As String
        Note1Fl = "" : Note2Fl = "" : Note3Fl = ""
        ' Each note file is optional, and a missing file leaves its note empty. Control codes are
        ' stripped, and single and double quotes become spaces.
        If My.Computer.FileSystem.FileExists(command2 & "\AdtNotes1.Txt") Then
            Note1Fl = My.Computer.FileSystem.ReadAllText(command2 & "\AdtNotes1.Txt")
            RepDosChr(Note1Fl)
            Note1Fl = Note1Fl.Replace("'", " ")
            Note1Fl = Note1Fl.Replace(Chr(34), " ")
        End If
        If My.Computer.FileSystem.FileExists(command2 & "\AdtNotes2.Txt") Then
            Note2Fl = My.Computer.FileSystem.ReadAllText(command2 & "\AdtNotes2.Txt")
            RepDosChr(Note2Fl)
            Note2Fl = Note2Fl.Replace("'", " ")
            Note2Fl = Note2Fl.Replace(Chr(34), " ")
        End If
        If My.Computer.FileSystem.FileExists(command2 & "\AdtNotes3.Txt") Then
            Note3Fl = My.Computer.FileSystem.ReadAllText(command2 & "\AdtNotes3.Txt")
            RepDosChr(Note3Fl)
            Note3Fl = Note3Fl.Replace("'", " ")
            Note3Fl = Note3Fl.Replace(Chr(34), " ")
        End If
        ' Flg 101 to 108 and 121 choose a different embedded report for viewer 3, 4, 5 or 2; other
        ' Flg values keep the report each viewer already has.
        If Flg = 101 Then
            ReportViewer3.LocalReport.ReportEmbeddedResource() = "WindowsApplication1.NewAuditAf.rdlc"

        ElseIf Flg = 102 Then
            ReportViewer3.LocalReport.ReportEmbeddedResource() = "WindowsApplication1.NewAuditAb.rdlc"

        ElseIf Flg = 103 Then
            ReportViewer4.LocalReport.ReportEmbeddedResource() = "WindowsApplication1.NewAuditBf.rdlc"

        ElseIf Flg = 104 Then
            ReportViewer4.LocalReport.ReportEmbeddedResource() = "WindowsApplication1.NewAuditBb.rdlc"

        ElseIf Flg = 105 Then
            ReportViewer5.LocalReport.ReportEmbeddedResource() = "WindowsApplication1.NewAuditCf.rdlc"

        ElseIf Flg = 106 Then
            ReportViewer5.LocalReport.ReportEmbeddedResource() = "WindowsApplication1.NewAuditCb.rdlc"

        ElseIf Flg = 107 Then
            ReportViewer2.LocalReport.ReportEmbeddedResource() = "WindowsApplication1.RepAudit217f.rdlc"

        ElseIf Flg = 108 Then
            ReportViewer2.LocalReport.ReportEmbeddedResource() = "WindowsApplication1.RepAudit217b.rdlc"

        ElseIf Flg = 121 Then
            ReportViewer2.LocalReport.ReportEmbeddedResource() = "WindowsApplication1.RepAudit217A.rdlc"

        End If
        Tmp201ATableAdapter.Connection = Cn
        ' Puts one row in Tmp201A so that the following UPDATE, which has no WHERE, has a row to
        ' write the notes into.
        Tmp201ATableAdapter.InsertQuery("", Note1Fl, Note2Fl, "", Note3Fl, 0, 0, 0, "", 0, "", "", 0)

        ' OLE DB parameters are positional, so they must be added in the order of the question
        ' marks. LongVarWChar lets note text longer than a Text field go into the Memo columns.
        Cmd = New OleDbCommand("Update Tmp201A Set [InvNo] = ?,[CustNm] = ?,[Goods] = ?,[InvDate] = ?", Cn)
        Cmd.Parameters.Add("@InvNo", OleDbType.LongVarWChar).Value = Note1Fl
        Cmd.Parameters.Add("@CustNm", OleDbType.LongVarWChar).Value = Note2Fl
        Cmd.Parameters.Add("@Goods", OleDbType.LongVarWChar).Value = Note3Fl
        Cmd.Parameters.AddWithValue("@InvDate", BlankValues)
        Cmd.ExecuteNonQuery()
        Me.Tmp201ATableAdapter.Fill(Me.Tmp201ADs.Tmp201A)
        Me.Tmp201BTableAdapter.Connection = Cn
        ' Only for Flg 17 is Tmp201B filled with audit points before its adapter reads it.
        If Flg = 17 Then
            AuditPointAnnx()
        End If
        Me.Tmp201BTableAdapter.Fill(Me.Tmp201BDs.Tmp201B)
        If Flg <> 17 Then
            ' Stores the financial year; for example Yr "2010" gives CYear "2010-2011", FromDt
            ' "01/04/2010" and ToDt "31/03/2011". The + is evaluated before the & joins.
            Cmd = New OleDbCommand("Insert Into CurrYr (CYear,FromDt,ToDt,Note1,Note2,Note3) Values (?,?,?,?,?,?)", Cn)
            Cmd.Parameters.AddWithValue("@CYear", SelDeal.Yr & "-" & Val(SelDeal.Yr) + 1)
            Cmd.Parameters.AddWithValue("@FromDt", "01/04/" & SelDeal.Yr)
            Cmd.Parameters.AddWithValue("@ToDt", "31/03/" & Val(SelDeal.Yr) + 1)
            Cmd.Parameters.Add("@Note1", OleDbType.LongVarWChar).Value = Note1Fl
            Cmd.Parameters.Add("@Note2", OleDbType.LongVarWChar).Value = Note2Fl
            Cmd.Parameters.Add("@Note3", OleDbType.LongVarWChar).Value = Note3Fl
            Cmd.ExecuteNonQuery()
            Cmd.Dispose()
            Dim BlnkVal As String = ""
            ' Builds LPadMrgn + 1 line breaks, because the loop starts at 0 inclusive: LPadMrgn 3
            ' gives four CRLFs, and a missing or non-numeric margin gives Val 0 and one CRLF.
            For W As Integer = 0 To Val(Me.AdtrDetDs.Tables(0).Rows(0)("LPadMrgn").ToString) Step 1
                BlnkVal = BlnkVal & vbCrLf
            Next
            ' The UPDATE has no WHERE, so it sets these columns on the single row just inserted
            ' into the freshly created CurrYr.
            Cmd = New OleDbCommand("Update CurrYr Set CYear = ?,FillVal = ?,[BLANKVAL] = ?", Cn)
            Cmd.Parameters.AddWithValue("@CYear", SelDeal.Yr & "-" & Val(SelDeal.Yr) + 1)
            Cmd.Parameters.AddWithValue("@FillVal", BlankValues)
            Cmd.Parameters.AddWithValue("@BLANKVAL", BlnkVal)
            Cmd.ExecuteNonQuery()
        Else
            ' For Flg 17, CurrYr holds challan rows instead of a year row; AudChallDet and
            ' AudCSTChallDet write them.
            Cmd = New OleDbCommand("Delete * from CurrYr", Cn)
            Cmd.ExecuteNonQuery()
            AudChallDet()
        End If
        Cmd.Dispose()
        ' CurrYr is filled only after all the writes above, so the report sees its final rows; Cn1
        ' is closed only after ADTRDET was filled from it.
        Me.CurrYrTableAdapter.Fill(Me.CurrYrDS.CurrYr)
        Cn1.Close()
        Call cl.SetReportViewerPrntFlg(Me, Nothing)

        ' Each branch sets the title, shows the matching viewer in print layout and passes it to
        ' GetPDFFile with a name made of a prefix and Flg; for example Flg 107 gives "A217_107".
        If Flg = 26 Then
            Me.Text = "AUDIT REPORT - FRONT PAGE"
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.BringToFront()
            Call GetPDFFile(Me.ReportViewer1, SelDeal.path, "AFRONT_" & Flg)
        ElseIf Flg = 27 Or Flg = 107 Or Flg = 108 Then
            Me.Text = "AUDIT REPORT - FORM 217"
            ReportViewer2.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer2.RefreshReport()
            Me.ReportViewer2.BringToFront()
            Call GetPDFFile(Me.ReportViewer2, SelDeal.path, "A217_" & Flg)
        ElseIf Flg = 14 Or Flg = 101 Or Flg = 102 Then
            Me.Text = "AUDIT REPORT - PARTICULAR - A"
            ReportViewer3.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer3.RefreshReport()
            Me.ReportViewer3.BringToFront()
            Call GetPDFFile(Me.ReportViewer3, SelDeal.path, "APARTA_" & Flg)
        ElseIf Flg = 15 Or Flg = 103 Or Flg = 104 Then
            Me.Text = "AUDIT REPORT - PARTICULAR - B"
            ReportViewer4.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer4.RefreshReport()
            Me.ReportViewer4.BringToFront()
            Call GetPDFFile(Me.ReportViewer4, SelDeal.path, "APARTB_" & Flg)
        ElseIf Flg = 16 Or Flg = 105 Or Flg = 106 Then
            Me.Text = "AUDIT REPORT - PARTICULAR - C"
            ReportViewer5.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer5.RefreshReport()
            Me.ReportViewer5.BringToFront()
            Call GetPDFFile(Me.ReportViewer5, SelDeal.path, "APARTC_" & Flg)
        ElseIf Flg = 17 Then
            Me.Text = "AUDIT REPORT - ANNEXURES"
            ReportViewer6.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer6.BringToFront()
            Me.ReportViewer6.RefreshReport()
            Call GetPDFFile(Me.ReportViewer6, SelDeal.path, "AANNX_" & Flg)
        ElseIf Flg = 121 Then
            Me.Text = "AUDIT REPORT - FORM 217A"
            ReportViewer2.SetDisplayMode(DisplayMode.PrintLayout)
            Me.ReportViewer2.RefreshReport()
            Me.ReportViewer2.BringToFront()
            Call GetPDFFile(Me.ReportViewer2, SelDeal.path, "A217A_" & Flg)
        End If
    End Sub
    ''' <summary>
    ''' Collects VAT challans into thirteen period lists and writes them to CurrYr through
    ''' PrntAuditChl, then adds CST challans. The user picks the source: Part6 for YES, the challan
    ''' table for NO.
    ''' </summary>
    Public Sub AudChallDet()

        ' Bounds 0 to 12 give 13 lists: indexes 0 to 11 hold January to December, and 12 holds the
        ' "Other" bucket.
        Dim PrntMnth(12) As ArrayList
        Try
            For CurrMon As Integer = 0 To 12 Step 1
                Dim ChallArr As New ArrayList
                PrntMnth(CurrMon) = ChallArr
            Next
        Catch ex As Exception
            MsgBox("ERR/R205/0 : " & Err.Description)
        End Try
        'get challan details from CHALLAN TABLE
        Dim challancmd1 As New OleDbCommand
        Dim adpt1 As New OleDbDataAdapter
        Dim ds1 As New DataSet
        Dim challanviewbn1 As New BindingSource
        Try
            challancmd1 = New OleDbCommand("select * from challan", Cn)
            challancmd1.ExecuteNonQuery()
            adpt1.SelectCommand = challancmd1
            adpt1.Fill(ds1, "challan")
            challanviewbn1.DataSource = ds1
            challanviewbn1.DataMember = "challan"
        Catch ex As Exception
            MsgBox("ERR/R205/3 : " & Err.Description)
        End Try
        Dim RC1 As New OleDbCommand
        Dim Ad1 As New OleDbDataAdapter
        Dim ds5 As New DataSet
        Dim Bnd1 As New BindingSource
        Try
            RC1 = New OleDbCommand("Select * from Part6", Cn)
            RC1.ExecuteNonQuery()
            Ad1.SelectCommand = RC1
            Ad1.Fill(ds5, "Part6")
            Bnd1.DataSource = ds5
            Bnd1.DataMember = "Part6"
        Catch : End Try
        Dim cstax, Lst As Double
        Dim VatNotAvail As Integer
        cstax = 0 : Lst = 0
        If MsgBox("PAYMENT OF TAX TABLE (PART-VII)" & vbCrLf & _
                  "GET VALUES FROM RETURN 201 ?" & vbCrLf & vbCrLf & _
                  "(YES - FROM RETURN 201,  NO - FROM CHALLAN DETAILS)", _
                MsgBoxStyle.YesNo, "FORM 205 - PART VII") = MsgBoxResult.Yes Then
            If Bnd1.Count > 0 Then

                For I As Integer = 0 To Bnd1.Count - 1 Step 1
                    Try
                        ' The month comes from the from-date text: "01/05/2010" gives Mid(…, 4, 2)
                        ' = "05", so month 5 goes to list 4, printed as MAY. A date starting with
                        ' "31/03" maps to 13, which is list 12, "Other". Values outside 1 to 13,
                        ' such as 0 from unparsable text, are dropped.
                        If Mid(ds5.Tables(0).Rows(I)("fromdat"), 1, 5) = "31/03" Then
                            VatNotAvail = 13
                        Else
                            VatNotAvail = Val(Mid(ds5.Tables(0).Rows(I)("fromdat"), 4, 2))
                        End If
                        If VatNotAvail > 0 And VatNotAvail <= 13 Then
                            Dim val1(4) As Object
                            ' Each entry is an array of challan number, payment date, amount and
                            ' bank, the order in which PrntAuditChl reads it.
                            val1(0) = ds5.Tables(0).Rows(I).Item("Challan").ToString
                            val1(1) = ds5.Tables(0).Rows(I).Item("dateofpay").ToString
                            val1(2) = ds5.Tables(0).Rows(I).Item("val24")
                            val1(3) = ds5.Tables(0).Rows(I).Item("bnkamt").ToString
                            Try
                                PrntMnth(VatNotAvail - 1).Add(val1)
                                cstax = cstax + Val(val1(2).ToString)
                            Catch EX As Exception
                                MsgBox("ERR/R205/3 : " & Err.Description)
                            End Try
                        End If
                    Catch
                    End Try
                Next

            End If
        Else
            If challanviewbn1.Count > 0 Then
                challanviewbn1.MoveFirst()
                For I As Integer = 0 To challanviewbn1.Count - 1 Step 1
                    Try
                        ' Uses the same month mapping as the Part6 branch, reading the challan
                        ' table's fromdate, challanno, date, total and bankname columns.
                        If Mid(ds1.Tables(0).Rows(I).Item("fromdate"), 1, 5) = "31/03" Then
                            VatNotAvail = 13
                        Else
                            VatNotAvail = Val(Mid(ds1.Tables(0).Rows(I).Item("fromdate"), 4, 2))
                        End If
                        If VatNotAvail > 0 And VatNotAvail <= 13 Then
                            Dim val2(3) As Object
                            val2(0) = ds1.Tables(0).Rows(I).Item("challanno").ToString
                            val2(1) = ds1.Tables(0).Rows(I).Item("date").ToString
                            val2(2) = ds1.Tables(0).Rows(I).Item("total")
                            val2(3) = ds1.Tables(0).Rows(I).Item("bankname").ToString
                            Try
                                PrntMnth(VatNotAvail - 1).Add(val2)
                                cstax = cstax + Val(val2(2).ToString)
                            Catch EX As Exception
                                MsgBox("ERR/R205/3 : " & Err.Description)
                            End Try
                        End If
                    Catch
                    End Try
                Next

            End If

        End If
        Try
            For P As Integer = 0 To 12 Step 1
                ' Gives every list at least one entry. PrntAuditChl writes no CurrYr row for this
                ' placeholder, since it only inserts entries with a readable non-zero payable.
                If PrntMnth(P).Count = 0 Then PrntMnth(P).Add(Space(24))
            Next
        Catch exp As Exception
            MsgBox("ERR/R205/4 : " & Err.Description)
        End Try


        ' For an assessee type starting with "Q", only four quarter lists are printed, those of
        ' April, July, October and January; challans falling in other months are not written.
        ' Otherwise all twelve months are printed, starting with April.
        If Mid(UCase(Me.Assesses_masterDataSet.Tables(0).Rows(0)("type")), 1, 1) = "Q" Then
            Me.PrntAuditChl(PrntMnth(3), "APR - JUN")
            Me.PrntAuditChl(PrntMnth(6), "JUL - SEP")
            Me.PrntAuditChl(PrntMnth(9), "OCT - DEC")
            Me.PrntAuditChl(PrntMnth(0), "JAN - MAR")
        Else
            Me.PrntAuditChl(PrntMnth(3), "APRIL")
            Me.PrntAuditChl(PrntMnth(4), "MAY")
            Me.PrntAuditChl(PrntMnth(5), "JUNE")
            Me.PrntAuditChl(PrntMnth(6), "JULY")
            Me.PrntAuditChl(PrntMnth(7), "AUGUST")
            Me.PrntAuditChl(PrntMnth(8), "SEPTEMBER")
            Me.PrntAuditChl(PrntMnth(9), "OCTOBER")
            Me.PrntAuditChl(PrntMnth(10), "NOVEMBER")
            Me.PrntAuditChl(PrntMnth(11), "DECEMBER")
            Me.PrntAuditChl(PrntMnth(0), "JANUARY")
            Me.PrntAuditChl(PrntMnth(1), "FEBRUARY")
            Me.PrntAuditChl(PrntMnth(2), "MARCH")
        End If
        ' The "Other" list is written in both modes, after the months.
        Me.PrntAuditChl(PrntMnth(12), "Other")
        challancmd1.Dispose()
        adpt1.Dispose()
        challanviewbn1.Dispose()
        ds1.Dispose()
        RC1.Dispose()
        ds5.Dispose()
        Ad1.Dispose()
        Bnd1.Dispose()
        ' CST rows follow the VAT rows in CurrYr.
        Call AudCSTChallDet()
    End Sub
    ''' <summary>
    ''' Writes CST challans to CurrYr in financial-year month order, using the lists filled by
    ''' cl.FillCSTChlArr.
    ''' </summary>
    Public Sub AudCSTChallDet()
        On Error Resume Next
        Dim TotalCST As Double = 0
        Dim CurrMon As Integer
        Dim BNmae, ChNo, ChDt, ChVat, BankNm As String
        Dim Mstr(12) As ArrayList
        cl.FillCSTChlArr(Mstr, Cn, "")
        CurrMon = 0
        ' M from 3 to 15 walks April through March and then Others: M 3 to 11 map to lists 3 to
        ' 11, M 12, 13 and 14 map to lists 0, 1 and 2, and M 15 maps to list 12, labelled
        ' "Others". MonthName(CurrMon + 1) gives the label, so M 3 gives April.
        For M As Integer = 3 To 15 Step 1
            CurrMon = IIf(M < 12, M, M - 12)
            If M = 15 Then
                CurrMon = 12 : BNmae = "Others"
            Else
                BNmae = MonthName(CurrMon + 1)
            End If
            If BNmae.Trim <> "" Then
                ' For quarterly assessees the first month of each quarter is relabelled, so April
                ' becomes "Apr - Jun"; other months keep their own names and are still written.
                If Mid(UCase(Me.Assesses_masterDataSet.Tables(0).Rows(0)("type")), 1, 1) = "Q" Then
                    Select Case CurrMon + 1
                        Case 4
                            BNmae = "Apr - Jun"
                        Case 7
                            BNmae = "Jul - Sep"
                        Case 10
                            BNmae = "Oct - Dec"
                        Case 1
                            BNmae = "Jan - Mar"
                    End Select
                End If
            End If
            ' Ar carries the label only until the first positive amount is inserted; later rows
            ' for that month get 19 spaces, so the label appears once.
            Dim Ar As String = BNmae
            For R As Integer = 0 To Mstr(CurrMon).Count - 1 Step 1
                ChNo = Mstr(CurrMon).Item(R)(0).ToString
                ChDt = Mstr(CurrMon).Item(R)(1).ToString
                ChVat = Mstr(CurrMon).Item(R)(2).ToString
                TotalCST = TotalCST + Val(Mstr(CurrMon).Item(R)(2))
                BankNm = Mstr(CurrMon).Item(R)(3).ToString
                If Val(Mstr(CurrMon).Item(R)(2)) > 0 Then CurrYrTableAdapter.InsertQuery(Ar, ChNo, ChDt, ChVat, BankNm, "CST") : Ar = Space(19)
            Next
        Next
    End Sub
    ''' <summary>
    ''' Removes control sequences from note text in place through ByRef: pairs and triples starting
    ''' with Chr(27), and the single characters Chr(18) and Chr(12). Only the remaining text reaches
    ''' the report.
    ''' </summary>
    Public Sub RepDosChr(ByRef ReadFl As String)
        ReadFl = ReadFl.Replace(Chr(27) & "G", "")
        ReadFl = ReadFl.Replace(Chr(27) & "H", "")
        ReadFl = ReadFl.Replace(Chr(27) & Chr(15), "")
        ReadFl = ReadFl.Replace(Chr(18), "")
        ReadFl = ReadFl.Replace(Chr(27) & "-" & "1", "")
        ReadFl = ReadFl.Replace(Chr(27) & "-" & "0", "")
        ReadFl = ReadFl.Replace(Chr(27) & "W" & "1", "")
        ReadFl = ReadFl.Replace(Chr(27) & "W" & "0", "")
        ReadFl = ReadFl.Replace(Chr(27) & "M", "")
        ReadFl = ReadFl.Replace(Chr(27) & "P", "")
        ReadFl = ReadFl.Replace(Chr(12), "")
        ReadFl = ReadFl.Replace(Chr(27) & "t" & Chr(1), "")
    End Sub
    ''' <summary>
    ''' Writes one period's challans to CurrYr tagged "VAT". The period name goes only with the
    ''' list's first entry (Q = 0), and later entries get 19 spaces. mcarr is late-bound, so each
    ''' entry must be indexable from (0) to (3).
    ''' </summary>
    Public Sub PrntAuditChl(ByRef mcarr As Object, ByVal cmval As String)
        Dim MonthVal, ChNO, ChDate, Payeble, BankNm As String
        For Q As Integer = 0 To mcarr.Count - 1 Step 1
            If Q = 0 Then
                MonthVal = cmval.Trim
            Else
                MonthVal = Space(19)
            End If

            Try
                ChNO = mcarr(Q)(0).ToString.Trim
                ChDate = mcarr(Q)(1).ToString.Trim
                Payeble = mcarr(Q)(2).ToString.Trim
                BankNm = mcarr(Q)(3).ToString.Trim
                If Val(Payeble) <> 0 Then
                    CurrYrTableAdapter.InsertQuery(MonthVal, ChNO, ChDate, Payeble, BankNm, "VAT")
                End If
            Catch
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Copies audit points from AdtPntDet into Tmp201B. For master ids found in Setup.mdb's
    ''' MastAdt89, the first row of each MastId group also gets column captions and a heading from
    ''' the eSupport AdtDet.Pnt file. Any exception silently ends the whole method.
    ''' </summary>
    Public Sub AuditPointAnnx()
        Try
            Dim idchanged As Integer

            Dim dBSt As OleDbDataReader
            ' Ordering by MastId lets idchanged detect the first row of each group; TabId orders
            ' the rows within a group.
            Dim dCmd As New OleDbCommand("Select * from AdtPntDet Order By MastId,TabId", Cn)
            Dim DBdr1 As OleDbDataReader = dCmd.ExecuteReader
            Dim DbPth As String
            DbPth = command2.Substring(0, command2.ToUpper.IndexOf("\DATA"))
            Dim Cn2 As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DbPth & "\Data\" & "Setup.mdb")
            Cn2.Open()
            idchanged = 0
            Dim Id, RCnt As Integer
            ' In each heading line, the first seven characters hold the id and the rest of the
            ' line is the heading text.
            Dim arline() As String = IO.File.ReadAllLines(DbPth & "\eSupport\AdtDet.Pnt")
            While DBdr1.Read
                ' ArVal is recreated for every row, so only a group's first row carries captions
                ' and heading; later rows have empty strings.
                Dim ArVal(5) As Object
                ArVal(0) = "" : ArVal(1) = "" : ArVal(2) = "" : ArVal(3) = "" : ArVal(4) = 0 : ArVal(5) = 0
                Try
                    Id = Val(DBdr1("MastId").ToString)
                    If idchanged <> Id Then
                        idchanged = Val(DBdr1("MastId").ToString)
                        ' Id comes from Val and is an Integer, so concatenating it into the SQL
                        ' yields a plain number.
                        Cmd = New OleDbCommand("Select * from MastAdt89 where Id = " & Id, Cn2)
                        dBSt = Cmd.ExecuteReader()
                        dBSt.Read()
                        If dBSt.HasRows Then
                            ' Caption pairs are chosen by master id; unlisted ids get "Value1" and
                            ' "Value2", and id 50 gets none.
                            Select Case idchanged
                                Case 58
                                    ArVal(1) = "Opening" : ArVal(2) = "Closing"
                                Case 74, 84, 138, 148, 156
                                    ArVal(1) = "Value" : ArVal(2) = "Debit"
                                Case 103, 115, 169, 181
                                    ArVal(1) = "Value" : ArVal(2) = "Credit"
                                Case 242, 255
                                    ArVal(1) = "Tax" : ArVal(2) = "Add. Tax"
                                Case 275, 284
                                    ArVal(1) = "Payable" : ArVal(2) = "Paid"
                                Case 50
                                    ArVal(1) = "" : ArVal(2) = ""
                                Case Else
                                    ArVal(1) = "Value1" : ArVal(2) = "Value2"
                            End Select
                            RCnt = -1
                            ArVal(0) = ""
                            For J As Integer = 0 To arline.Length - 1 Step 1
                                ' For example, a line "     58xyz" gives Val("58") = 58 and the
                                ' heading "xyz"; the first matching line wins.
                                If Val(Mid(arline(J), 1, 7).Trim) = Id Then
                                    ArVal(0) = arline(J).Substring(7)
                                    Exit For
                                End If
                            Next
                        End If
                    End If
                    ' For master id 50 the description is prefixed with T2, or with T1 when T2 is
                    ' "Others"; if those fields cannot be read, the plain description is used.
                    If Id = 50 Then
                        Try
                            If DBdr1("T2").ToString.Trim = "Others" Then
                                ArVal(3) = DBdr1("T1").ToString.Trim & "-" & DBdr1("PntDesc").ToString.Trim
                            Else
                                ArVal(3) = DBdr1("T2").ToString.Trim & "-" & DBdr1("PntDesc").ToString.Trim
                            End If
                        Catch
                            ArVal(3) = DBdr1("PntDesc").ToString
                        End Try
                    Else
                        ArVal(3) = DBdr1("PntDesc").ToString
                    End If
                    ArVal(4) = DBdr1("PntAmt1").ToString
                    ArVal(5) = DBdr1("PntAmt2").ToString
                    ' Amounts go through Val, so empty or non-numeric text becomes 0; a failed
                    ' insert skips only that row.
                    Tmp201BTableAdapter.InsertQuery1("1", ArVal(1), ArVal(2), ArVal(0), ArVal(3), Val(ArVal(4)), Val(ArVal(5)), Id, "", 0, "", "", 0)
                Catch
                End Try
            End While
            dCmd.Dispose()
            DBdr1.Close()
            Cn2.Close()
        Catch
        End Try
    End Sub
End Class
