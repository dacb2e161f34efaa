' Builds a yearly CST global summary for one assessee and shows it in a report viewer. On load it
' opens the assessee's Access database and rebuilds a scratch GlobalRep table. It then fills an
' in-memory grid, CSTArr, with 16 period slots of 38 report-line cells, reading from the ret3B and
' part2 tables. Slots are filled in a fixed order chosen by the return type and conversion month.
' Slot 14 sums slots 1–12, and slot 15 subtracts the Annual slot 13 from that total. SaveProcess
' turns the grid into one GlobalRep row per report line with columns Mon1–Mon15, and closing the
' form drops or empties the table.
Imports System.Data.OleDb
Public Class CSTGlobalRep
    Dim AssCn As New OleDbConnection
    Dim AssCmd As New OleDbCommand
    Dim AssDr As OleDbDataReader
    Dim ChkTick(3) As Boolean
    Dim GlbTotArr(120)
    ''' <summary>
    ''' Date key of the period being read. NewSubGlb sets it from CST3B.monthly, and it is used as
    ''' the lookup value in ret3B and part2.
    ''' </summary>
    Dim Fdate As String = ""
    ''' <summary>
    ''' Starting year of the assessment period. It comes from characters 7–10 of Fdate when slot 4
    ''' is processed, and SaveProcess writes it into AssYr.
    ''' </summary>
    Dim Styr As Integer
    ''' <summary>
    ''' First letter of the master record's type. "M" selects ReportViewer1 in the Load handler.
    ''' </summary>
    Dim RType As String = "M"
    Dim RetConv As Integer = 0
    ''' <summary>
    ''' Grid indexed first by period slot (0–15) and then by report-line column. Slot 0 is
    ''' allocated, but SaveProcess reads only slots 1 to 15.
    ''' </summary>
    Dim CSTArr As New ArrayList
    ''' <summary>
    ''' Column cursor shared through NewAddArr. It is reset to 0 before each slot is filled.
    ''' </summary>
    Dim CSTInd As Integer = 0
    ''' <summary>
    ''' Report-line labels. Each index is also the CSTArr column for that line, and index 0 is the
    ''' column for the period label.
    ''' </summary>
    Dim CSTHeadArr() As String = {"Month", "SALES TURNOVER", "DEDUCTION", "    SALES WITHIN STATE", "    GOODS OUTSIDE STATE", "    GOODS EXPORT", "    INTER-STATES SALES", "    NON TAXABLE INTER-STATE", "    SALES TO SEZ", "BALANCE : TAXABLE INTER-STATE SALES", "   COST OF FREIGHT,DELIVERY", "   GOODS RETURNED", "   TAX PAYABLE", "   INTER-STATE SALES U/s 6(2)", "   SALES MADE U/s 6(3)", "   SALES OF SEZ", "TOTAL TAXABLE INTER-STATE SALES", "DEDUCT : DEDUCTION U/s 8A(1)(A)", "NET TAXABLE INTER-STATE SALES", "GOODS TRANSFERRED", "C.S.T.", "EXCLUDING/INCLUDING", "    U/s 8(1) - TURNOVER", "    U/s 8(1) - TAX", "    U/s 8(2)/8(2A) - TURNOVER", "    U/s 8(2)/8(2A) - TAX", "INTEREST", "PENALTY", "TOTAL AMOUNT PAYABLE", "LESS", "   SALE ADJUSTED", "   REMISSION U/s 9(2)", "   VAT CREDIT ADJ.", "   TOTAL", "AMOUNT PAYABLE", "TAX PAYABLE", "TAX PAID", "NET OUTSTANDING/REFUND"}
    ''' <summary>
    ''' One flag per heading, in the same order as CSTHeadArr. SaveProcess stores it in BoldFlg.
    ''' </summary>
    Dim CSTBoldArr() As String = {"3", "1", "1", "0", "0", "0", "0", "0", "0", "3", "0", "0", "0", "0", "0", "0", "3", "1", "3", "0", "1", "0", "0", "0", "0", "0", "0", "0", "1", "1", "0", "0", "0", "1", "0", "1", "1", "3"}
    ''' <summary>
    ''' Removes the scratch table. It tries to drop the table first, and only if that throws does it
    ''' delete the rows; a failure of the delete is ignored. The connection is closed last because
    ''' both commands need it open.
    ''' </summary>
    Private Sub CSTGlobalRep_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            AssCmd = New OleDbCommand("Drop Table GlobalRep", AssCn)
            AssCmd.ExecuteNonQuery()
        Catch
            Try
                AssCmd = New OleDbCommand("DELETE FROM GlobalRep", AssCn)
                AssCmd.ExecuteNonQuery()
            Catch
            End Try
        End Try
        AssCn.Close()
    End Sub
    ''' <summary>
    ''' Order matters here: GlbSumm201 must fill GlobalRep before GlobalRepTableAdapter reads it.
    ''' Both adapters are pointed at AssCn so they read the same database file.
    ''' </summary>
    Private Sub CSTGlobalRep_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AssCn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.path & "\Assesses_master.mdb")
        AssCn.Open()
        ' Only the first character is kept, so any type that begins with M counts as monthly.
        RType = Mid(GetValue(AssCn, "SELECT type FROM ASSESSES_MASTER").ToString, 1, 1)
        RetConv = Val(GetValue(AssCn, "SELECT RetTyConv FROM ASSESSES_MASTER").ToString)
        GlbSumm201()
        Me.Assesses_masterTableAdapter.Connection = AssCn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        Me.GlobalRepTableAdapter.Connection = AssCn
        Me.GlobalRepTableAdapter.Fill(Me.GlobRepDs.GlobalRep)
        Me.Text = "GLOBAL SUMMARY - " & Me.Assesses_masterDataSet.Tables(0).Rows(0).Item("bname")
        ' Monthly returns, and any return with a nonzero conversion flag, use ReportViewer1. All
        ' other returns use ReportViewer2, and the unused viewer is hidden.
        If RType = "M" Or RetConv <> 0 Then
            ReportViewer2.Visible = False
            ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            ReportViewer1.BringToFront()
            ReportViewer1.RefreshReport()
        Else
            ReportViewer1.Visible = False
            ReportViewer2.RefreshReport()
            ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer2.RefreshReport()
            ReportViewer2.BringToFront()
            ReportViewer2.RefreshReport()
        End If
        Dim DirClass As New Class1
        DirClass.SetReportViewerPrntFlg(Me, Nothing)
    End Sub
    ''' <summary>
    ''' Clears GlobalRep with the same drop-then-delete fallback used on closing. The CREATE
    ''' succeeds only if the drop worked; otherwise its error is ignored and the emptied table is
    ''' reused.
    ''' </summary>
    Sub GlbSumm201()
        Try
            AssCmd = New OleDbCommand("Drop Table GlobalRep", AssCn)
            AssCmd.ExecuteNonQuery()
        Catch
            Try
                AssCmd = New OleDbCommand("DELETE FROM GlobalRep", AssCn)
                AssCmd.ExecuteNonQuery()
            Catch
            End Try
        End Try
        Try
            AssCmd = New OleDbCommand("Create Table GlobalRep (" & "[Tabid] integer," & "[ColDesc] text," & "[Mon4] text," & "[Mon5] text," & "[Mon6] text," & "[Mon7] text," & "[Mon8] text," & "[Mon9] text," & "[Mon10] text," & "[Mon11] text," & "[Mon12] text," & "[Mon1] text," & "[Mon2] text," & "[Mon3] text," & "[Mon13] text," & "[Mon14] text," & "[Mon15] text," & "[EntFlg] text," & "[ASSYR] text," & "[BoldFlg] text)", AssCn)
            AssCmd.ExecuteNonQuery()
        Catch
        End Try
        ' This master-row reader is left in AssDr so that NoConvGlb and ConvGlb can read type and
        ' ConvMon from it.
        AssCmd = New OleDbCommand("Select * from assesses_master", AssCn)
        AssDr = AssCmd.ExecuteReader
        AssDr.Read()
        ' Creates 16 rows, numbered 0 to 15, each with one empty-string cell per heading. Cells
        ' the fill never reaches are therefore saved as blanks.
        For i As Integer = 0 To 15 Step 1
            Dim GlbArr(CSTHeadArr.Length - 1)
            CSTArr.Add(GlbArr)
            For a As Integer = 0 To GlbArr.Length - 1 Step 1
                CSTArr(i)(a) = ""
            Next a
        Next i
        ' A zero RetTyConv takes the plain fill order. Otherwise the first heading is relabelled,
        ' and ConvMon decides the mix of quarters and months.
        If Val(AssDr("RetTyConv").ToString) = 0 Then
            NoConvGlb()
        Else
            CSTHeadArr(0) = "Particular/Month/Quarter"
            ConvGlb(AssDr("ConvMon"))
        End If
        SaveProcess(CSTHeadArr, CSTArr, "CST", 1, CSTBoldArr)
    End Sub
    ''' <summary>
    ''' Monthly types fill April–December, then January–March, then Total (14), Annual (13) and
    ''' Difference (15). Other types fill the four quarter codes 21–24 first. Total must follow
    ''' every period, and Difference must follow both Total and Annual, because each reads slots
    ''' that are already filled.
    ''' </summary>
    Sub NoConvGlb()
        If Mid(AssDr("type"), 1, 1) = "M" Then
            NewSubGlb(4, 12)
            NewSubGlb(1, 3)
            NewSubGlb(14, 14)
            NewSubGlb(13, 13)
            NewSubGlb(15, 15)
        Else
            NewSubGlb(21, 24)
            NewSubGlb(14, 14)
            NewSubGlb(13, 13)
            NewSubGlb(15, 15)
        End If
    End Sub
    ''' <summary>
    ''' The conversion month decides which periods are read as quarters and which as months. For
    ''' example, a monthly type with "october" reads quarters 21 and 22 (slots 4 and 7) and then
    ''' October to March. An empty name is handled like April or "april - june". On Error Resume
    ''' Next lets the remaining steps run if one step fails.
    ''' </summary>
    Sub ConvGlb(ByVal MnName As String)
        On Error Resume Next
        If Mid(AssDr("type"), 1, 1) = "M" Then
            Select Case LCase(MnName)
                Case "april", ""
                    NewSubGlb(4, 12)
                    NewSubGlb(1, 3)
                    NewSubGlb(14, 14)
                    NewSubGlb(13, 13)
                    NewSubGlb(15, 15)
                Case "july"
                    NewSubGlb(21, 21)
                    NewSubGlb(7, 12)
                    NewSubGlb(1, 3)
                    NewSubGlb(14, 14)
                    NewSubGlb(13, 13)
                    NewSubGlb(15, 15)
                Case "october"
                    NewSubGlb(21, 22)
                    NewSubGlb(10, 12)
                    NewSubGlb(1, 3)
                    NewSubGlb(14, 14)
                    NewSubGlb(13, 13)
                    NewSubGlb(15, 15)
                Case "january"
                    NewSubGlb(21, 23)
                    NewSubGlb(1, 3)
                    NewSubGlb(14, 14)
                    NewSubGlb(13, 13)
                    NewSubGlb(15, 15)
            End Select
        End If
        ' Type Q is the reverse: months before the conversion quarter come first, then the
        ' remaining quarters. For example, "july - september" reads April–June and then quarters
        ' 22–24.
        If Mid(AssDr("type"), 1, 1) = "Q" Then
            Select Case LCase(MnName)
                Case "april - june", ""
                    NewSubGlb(21, 24)
                    NewSubGlb(14, 14)
                    NewSubGlb(13, 13)
                    NewSubGlb(15, 15)
                Case "july - september"
                    NewSubGlb(4, 6)
                    NewSubGlb(22, 24)
                    NewSubGlb(14, 14)
                    NewSubGlb(13, 13)
                    NewSubGlb(15, 15)
                Case "october - december"
                    NewSubGlb(4, 9)
                    NewSubGlb(23, 24)
                    NewSubGlb(14, 14)
                    NewSubGlb(13, 13)
                    NewSubGlb(15, 15)
                Case "january - march"
                    NewSubGlb(4, 12)
                    NewSubGlb(24, 24)
                    NewSubGlb(14, 14)
                    NewSubGlb(13, 13)
                    NewSubGlb(15, 15)
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Walks the period codes from StMonthId to EnMonthId. Quarter codes 21–24 are stored in the
    ''' slot of their first month (4, 7, 10, 1), while a is kept as the display code. For example,
    ''' code 22 fills slot 7 and is labelled "Jul - Sep" by GetMonth.
    ''' </summary>
    Sub NewSubGlb(ByVal StMonthId As Integer, ByVal EnMonthId As Integer)
        'Procedure for NEW 3B
        For a As Integer = StMonthId To EnMonthId Step 1
            Dim MntId As Integer
            Select Case a
                Case 21
                    MntId = 4
                Case 22
                    MntId = 7
                Case 23
                    MntId = 10
                Case 24
                    MntId = 1
                Case Else
                    MntId = a
            End Select
            ' Fdate is looked up by the period code a, except for the Annual slot 13, which uses
            ' entry 31.
            If MntId <> 13 Then
                Fdate = CST3B.monthly(a)
            Else
                Fdate = CST3B.monthly(31)
            End If
            ' Only slot 4 sets Styr. That slot is April or the first quarter, so the year comes
            ' from the start of the period, and Mid assumes the year sits at characters 7–10.
            If MntId = 4 Then
                Styr = Mid(Fdate, 7, 4)
            End If
            NewGlbFllArr(MntId, a)
        Next

    End Sub
    ''' <summary>
    ''' Writes ArrVal into column ArInd of slot MonId and then advances the shared cursor by one.
    ''' The order of calls in NewGlbFllArr therefore decides which heading each value lands under. A
    ''' value equal to "0" is stored as an empty string so zero cells stay blank.
    ''' </summary>
    Sub NewAddArr(ByRef RetArr As ArrayList, ByRef ArInd As Integer, ByVal ArrVal As Object, ByVal MonId As Integer)
        If ArrVal = "0" Then
            ArrVal = ""
        End If
        RetArr(MonId)(ArInd) = ArrVal
        ArInd = ArInd + 1
    End Sub
    ''' <summary>
    ''' Fills one slot of CSTArr. Slots 1–13 come from the ret3B row for the current Fdate, while
    ''' slots 14 and 15 are derived from slots already filled.
    ''' </summary>
    Sub NewGlbFllArr(ByVal MonId As Integer, ByVal MonDisp As Integer)
        Dim StMon, BalVal, EnMon As Integer
        Dim StPos As Double = 0.0
        Dim WvatVal As Double = 0.0
        CSTInd = 0
        ' Total: each column is the Val sum of slots 1 to 12, so blank cells count as 0. For
        ' example, 100 in slot 4 plus 50 in slot 5 gives 150. A zero sum is stored as a space so
        ' it stays blank.
        If MonId = 14 Then
            CSTInd = 0
            NewAddArr(CSTArr, CSTInd, GetMonth(MonDisp), MonId)
            For StMon = 1 To CSTHeadArr.Length - 1 Step 1
                StPos = Val(CSTArr(1)(StMon)) + Val(CSTArr(2)(StMon)) + Val(CSTArr(3)(StMon)) + Val(CSTArr(4)(StMon)) + Val(CSTArr(5)(StMon)) + Val(CSTArr(6)(StMon)) + Val(CSTArr(7)(StMon)) + Val(CSTArr(8)(StMon)) + Val(CSTArr(9)(StMon)) + Val(CSTArr(10)(StMon)) + Val(CSTArr(11)(StMon)) + Val(CSTArr(12)(StMon))
                If StPos <> 0 Then
                    NewAddArr(CSTArr, CSTInd, StPos, MonId)
                Else
                    NewAddArr(CSTArr, CSTInd, " ", MonId)
                End If
            Next
        ElseIf MonId = 15 Then
            ' Difference: each column is Total (slot 14) minus Annual (slot 13). For example, 150
            ' − 120 gives 30, and a result of 0 becomes an empty string. The label is written to
            ' column 0 first because the loop starts at column 1.
            CSTInd = 0
            NewAddArr(CSTArr, CSTInd, GetMonth(MonDisp), MonId)
            For StMon = 1 To CSTHeadArr.Length - 1 Step 1
                CSTArr(MonId)(StMon) = Val(CSTArr(MonId - 1)(StMon)) - Val(CSTArr(MonId - 2)(StMon))
                If Val(CSTArr(MonId)(StMon)) = 0 Then
                    CSTArr(MonId)(StMon) = ""
                End If
            Next
        ElseIf MonId > 0 And MonId < 14 Then
            CSTInd = 0
            NewAddArr(CSTArr, CSTInd, GetMonth(MonDisp), MonId)
            ' Quotes in Fdate are doubled so the SQL literal stays valid.
            AssCmd = New OleDbCommand("Select * from ret3B where fdate = '" & Replace(Fdate, "'", "''") & "'", AssCn)
            AssDr = AssCmd.ExecuteReader
            AssDr.Read()
            ' If there is no ret3B row for the period, only the label is set and the rest of the
            ' slot keeps its empty strings.
            If AssDr.HasRows = True Then
                ' These calls must stay in this order. Each one fills the next column, matching
                ' CSTHeadArr from index 1 (SALES TURNOVER) through 20 (C.S.T.).
                NewAddArr(CSTArr, CSTInd, AssDr("grstosales").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("lesstotal").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("lessa").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("lessb").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("lessc").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("lessd").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("lesse").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("lessf").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("balance12").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("deda").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("dedb").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("dedc").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("dedd").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("dede").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("dedf").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("balance34").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("ded8A").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("nettxinstate").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("valgood6A").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("cstamt").ToString, MonId)
                'CST1 from Part2-11
                Dim Cst1(5) As Double
                ' The turnover and tax for each section are the sums of five fields. Cst1(1) and
                ' Cst1(2) feed the 8(1) lines, and Cst1(4) and Cst1(5) feed the 8(2)/8(2A) lines.
                Cst1(1) = Val(AssDr("saleto11").ToString) + Val(AssDr("saleto12").ToString) + Val(AssDr("saleto13").ToString) + Val(AssDr("saleto14").ToString) + Val(AssDr("saleto15").ToString)
                Cst1(2) = Val(AssDr("tx11").ToString) + Val(AssDr("tx12").ToString) + Val(AssDr("tx13").ToString) + Val(AssDr("tx14").ToString) + Val(AssDr("tx15").ToString)
                Cst1(4) = Val(AssDr("saleto21").ToString) + Val(AssDr("saleto22").ToString) + Val(AssDr("saleto23").ToString) + Val(AssDr("saleto24").ToString) + Val(AssDr("saleto25").ToString)
                Cst1(5) = Val(AssDr("tx21").ToString) + Val(AssDr("tx22").ToString) + Val(AssDr("tx23").ToString) + Val(AssDr("tx24").ToString) + Val(AssDr("tx25").ToString)
                ' When optn in part2 for the same date is 1, the tax is added into both turnovers
                ' and column 21 reads "(Incl. Tax)". For example, a turnover of 1000 with tax of
                ' 20 is shown as 1020. If there is no part2 row, GetValue returns "0" or an empty
                ' string, so the Excl. Tax branch is taken.
                If Val(GetValue(AssCn, "Select optn from part2 where fromdat = '" & Replace(Fdate, "'", "''") & "'")) = 1 Then
                    NewAddArr(CSTArr, CSTInd, "(Incl. Tax)", MonId)
                    Cst1(1) += Cst1(2)
                    Cst1(4) += Cst1(5)
                Else
                    NewAddArr(CSTArr, CSTInd, "(Excl. Tax)", MonId)
                End If
                NewAddArr(CSTArr, CSTInd, Cst1(1).ToString, MonId)
                NewAddArr(CSTArr, CSTInd, Cst1(2).ToString, MonId)
                NewAddArr(CSTArr, CSTInd, Cst1(4).ToString, MonId)
                NewAddArr(CSTArr, CSTInd, Cst1(5).ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("interest").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("penalty").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("total").ToString, MonId)
                ' A space fills the LESS heading column so that the values after it stay aligned
                ' with their headings.
                NewAddArr(CSTArr, CSTInd, " ", MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("LsSaleAdj").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("LsRems").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("lessamt").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("TotLess").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("tottxpay").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("nettxpay").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("nettxpaid").ToString, MonId)
                NewAddArr(CSTArr, CSTInd, AssDr("netoutstd").ToString, MonId)
            End If
        End If
    End Sub
    ''' <summary>
    ''' Turns the grid into table rows. For each non-blank heading it makes sure a GlobalRep row
    ''' exists, then writes Mon1–Mon15 from slots 1–15 of that column in a single UPDATE. RecId
    ''' rises by one for each heading saved.
    ''' </summary>
    Sub SaveProcess(ByVal HeadArr As Object, ByVal SaveArr As Object, ByVal EntFlg As String, ByVal RecId As Integer, ByVal BoldArr As Object)
        For a As Integer = 0 To HeadArr.Length - 1 Step 1
            If HeadArr(a).ToString.Trim <> "" Then
                Dim UpdStr As String = ""
                Dim UpdVals As New List(Of String)
                Dim StMonId As Integer = 1
                For StMonId = 1 To 15 Step 1
                    If StMonId = 1 Then
                        ' If no row has the current RecId, a new id of Max(TabId)+1 is used and a
                        ' row is inserted. On an empty table, Max yields an empty value, Val turns
                        ' it into 0, and the first id becomes 1.
                        If Val(GetValue(AssCn, "Select Count(*) from GlobalRep where tabid = " & RecId)) = 0 Then
                            RecId = Val(GetValue(AssCn, "Select Max(TabId) from GlobalRep")) + 1
                            Try
                                AssCmd.Dispose()
                            Catch
                            End Try
                            Try
                                AssCmd = New OleDbCommand("Insert Into GlobalRep (Tabid,ColDesc,EntFlg,AssYr,BoldFlg) Values (" & RecId & ",?,?,?,?)", AssCn)
                                AssCmd.Parameters.AddWithValue("?", CStr(HeadArr(a)))
                                AssCmd.Parameters.AddWithValue("?", EntFlg)
                                ' Styr + 1 is evaluated before the string concatenation because +
                                ' binds tighter than &, so the range ends in the following year.
                                AssCmd.Parameters.AddWithValue("?", "01/04/" & Styr & " - " & "31/03/" & Styr + 1)
                                AssCmd.Parameters.AddWithValue("?", CStr(BoldArr(a)))
                                AssCmd.ExecuteNonQuery()
                            Catch
                            End Try
                            AssCmd.Dispose()
                        End If
                    End If
                    ' Column names follow slot numbers, so slot 4 goes to Mon4 and slot 1 goes to
                    ' Mon1, whatever order the columns have in the table.
                    Dim MnSt As String = "Mon" & StMonId
                    If UpdStr <> "" Then
                        UpdStr = UpdStr + ",[" & MnSt & "] = ?"
                    Else
                        UpdStr = " [" & MnSt & "] = ?"
                    End If
                    ' OleDb parameters are positional, so values are added in the same order as
                    ' the ? markers in UpdStr.
                    UpdVals.Add(CStr(SaveArr(StMonId)(a)))
                Next
                If UpdStr <> "" Then
                    Try
                        AssCmd = New OleDbCommand("Update GlobalRep Set " & UpdStr & " where TabId = " & RecId, AssCn)
                        For Each UpdVal As String In UpdVals
                            AssCmd.Parameters.AddWithValue("?", UpdVal)
                        Next
                        AssCmd.ExecuteNonQuery()
                    Catch
                    End Try
                    AssCmd.Dispose()
                    Try
                        AssCmd.Dispose()
                    Catch
                    End Try
                End If
                RecId = RecId + 1
            End If
        Next
    End Sub
    ''' <summary>
    ''' Maps period codes to labels: 1–12 are months, 21–24 are quarters, and 13–15 are Annual,
    ''' Total and Difference. Any other code gives an empty string.
    ''' </summary>
    Public Function GetMonth(ByVal mon As Integer) As String
        Select Case mon
            Case 1
                Return "January"
            Case 2
                Return "February"
            Case 3
                Return "March"
            Case 4
                Return "April"
            Case 5
                Return "May"
            Case 6
                Return "June"
            Case 7
                Return "July"
            Case 8
                Return "August"
            Case 9
                Return "September"
            Case 10
                Return "October"
            Case 11
                Return "November"
            Case 12
                Return "December"
            Case 21
                Return "Apr - Jun"
            Case 22
                Return "Jul - Sep"
            Case 23
                Return "Oct - Dec"
            Case 24
                Return "Jan - Mar"
            Case 13
                Return "Annual"
            Case 14
                Return "Total"
            Case 15
                Return "Difference"
            Case Else
                Return ""
        End Select
    End Function
    ''' <summary>
    ''' Returns the first column of the first row as text. The default is "0", or an empty string
    ''' when that column is a string type, and the default is kept when there are no rows. On any
    ''' error a message box is shown and the default is returned.
    ''' </summary>
    Function GetValue(ByRef con As OleDbConnection, ByVal cmdstr As String) As String
        Dim RetVal As String = "0"
        Try
            Dim cmd As New OleDbCommand
            cmd = New OleDbCommand(cmdstr, con)
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            dr.Read()
            If dr.GetFieldType(0).ToString = "System.String" Then
                RetVal = ""
            End If
            If dr.HasRows = True Then
                RetVal = dr(0).ToString
            End If
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
        Return RetVal
    End Function
End Class
