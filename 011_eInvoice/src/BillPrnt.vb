''' <summary>
''' Produces bills, receipts, a particulars-wise bill listing and generic grid reports, either as
''' boxed fixed-width text with embedded escape strings or as HTML made from template files. Text is
''' added a line at a time by PLine to the shared FileStr buffer, which counts lines in Crow and
''' pages in Page and feeds pages through GetPageBreak; HTML builders replace ?name? placeholders
''' and tag-delimited blocks in a template and append the result to FileStr. BillPrntFrmt and
''' ReceiptPrntFrmt walk the checked rows of a grid, call a text or HTML builder for each record id,
''' trim a trailing page break and set PrntFileName. Company and party data arrive from
''' GetCompAndAssDet as fixed-index string arrays, amounts are aligned by Transform and spelled by
''' ConvAmtText. The HTML builders only append, so FileStr must be cleared before a run, while a
''' text run starts afresh when PLine is called with Crow 0 and Page 1.
''' </summary>
Module BillPrnt
    ''' <summary>
    ''' Compared with BILLFORMAT by PLine and GetPageBreak: when it equals BILLFORMAT, PLine stops
    ''' breaking pages on its own once Crow passes PageLength, and GetPageBreak writes no page
    ''' number line.
    ''' </summary>
    Public SourceReport As Integer
    ''' <summary>
    ''' Upper-case names searched by GetStateIndex after the input is upper-cased, and listed in
    ''' combo boxes by FillStateList; slot 0 is empty, so an unselected combo maps to an empty name.
    ''' Each index is shared with StateCode, e.g. GUJARAT at 11 pairs with StateCode(11), "24".
    ''' </summary>
    Public StateArr() As String = {"", "ANDAMAN AND NICOBAR ISLANDS", "ANDHRA PRADESH", "ARUNACHAL PRADESH", "ASSAM", "BIHAR", _
    "CHANDIGARH", "DADRA & NAGAR HAVELI", "DAMAN & DIU", "DELHI", "GOA", "GUJARAT", "HARYANA", "HIMACHAL PRADESH", "JAMMU & KASHMIR", _
    "KARNATAKA", "KERALA", "LAKHSWADEEP", "MADHYA PRADESH", "MAHARASHTRA", "MANIPUR", "MEGHALAYA", "MIZORAM", "NAGALAND", "ORISSA", _
    "PONDICHERRY", "PUNJAB", "RAJASTHAN", "SIKKIM", "TAMILNADU", "TRIPURA", "UTTAR PRADESH", "WEST BENGAL", _
    "CHHATISHGARH", "UTTARANCHAL", "JHARKHAND", "TELANGANA", "OTHERS"}
    ''' <summary>
    ''' Code strings kept in step with StateArr by index. This array has 37 entries against 38
    ''' names, so OTHERS at index 37 has no partner; GetStateCode's catch turns that lookup into an
    ''' empty string and no bracketed code is added.
    ''' </summary>
    Public StateCode() As String = {"", "35", "37", "12", "18", "10", "04", "26", "25", "07", "30", "24", "06", "02", "01", "29", "32", "31", _
    "23", "27", "14", "17", "15", "13", "21", "34", "03", "08", "11", "33", "16", "09", "19", "22", "05", "20", "36"}

    ''' <summary>
    ''' Text rows of the grid report, built by PrnGridReg with PrntFlg False and printed when it is
    ''' called again with PrntFlg True. Rows begin at index 1 because RecCnt is raised before the
    ''' first ReDim; index 0 is left unset.
    ''' </summary>
    Private SetPrntArr As Object
    ''' <summary>
    ''' Module-level loop counter used by AScan and by the row and heading loops of PrnGridReg;
    ''' methods that declare a local i do not touch it.
    ''' </summary>
    Private i As Integer
    ''' <summary>
    ''' HTML version of the grid report, written by the PrntFlg False pass of PrnGridReg and copied
    ''' into FileStr by the PrntFlg True pass. SpclBillPrnt, SpclReceiptPrnt and SpclPertDet declare
    ''' a local OutStr that hides this field.
    ''' </summary>
    Private OutStr As String = ""
    ''' <summary>
    ''' Concatenated around every heading and data line of the text grid report; nothing in this
    ''' module assigns them.
    ''' </summary>
    Public OnMode, OffMode As String
    ''' <summary>
    ''' Name of the output file for the current run, set at the end of each output routine (.Txt for
    ''' text, .htm or .Html for HTML) and cleared at the start of the PrnGridReg print pass.
    ''' </summary>
    Public PrntFileName As String = ""
    Public SkpPrntFrmt As Boolean = False
    ''' <summary>
    ''' Heading lines of the text grid report: centred titles, a blank line, a dash rule, the
    ''' non-blank column heading rows and a closing rule. The print pass relies on the last entry
    ''' being that rule and reprints it after the data rows.
    ''' </summary>
    Public HeadArr As ArrayList
    ''' <summary>
    ''' Report kinds for SourceReport; only BILLFORMAT is tested in this module. Declared without a
    ''' type, so they are Object-valued.
    ''' </summary>
    Public ReadOnly BILLFORMAT = 1, TABLEPRINT = 2, RECEIPTFORMAT = 3, _
                    PARTICULARDETAILS = 4
    ''' <summary>
    ''' PLine makes this the whole of FileStr when it is called with Crow 0 and Page 1, so it leads
    ''' every fresh text run.
    ''' </summary>
    Public InitPrn As String = Chr(27) & "t" & Chr(1)
    ''' <summary>
    ''' These on/off strings are concatenated around text after it has been padded, so the widths
    ''' passed to padright, padcentre and padleft count only the visible characters; the escape
    ''' characters lengthen the string but take no pad positions.
    ''' </summary>
    Public Boldon As String = Chr(27) & "G"
    Public BoldOff As String = Chr(27) & "H"
    Public CompOn As String = Chr(27) & Chr(15)
    Public CompOff As String = Chr(18)
    Public UnderOn As String = Chr(27) & "-" & Chr(49)
    Public UnderOff As String = Chr(27) & "-" & Chr(48)
    ''' <summary>
    ''' StndBillPrnt tests this pair for being non-blank and, if so, centres the company name in 38
    ''' columns instead of 76, enclosing it between the two strings.
    ''' </summary>
    Public DwidthOn As String = Chr(27) & "W" & Chr(49)
    Public DwidthOff As String = Chr(27) & "W" & Chr(48)
    Public C12On As String = Chr(27) & "M"
    Public C12Off As String = Chr(27) & "P"

    ''' <summary>
    ''' Writes ArVal into every element from StartPos to the end. Arrays are reference types, so
    ''' although PArr is passed ByVal the caller's array is changed; a StartPos at or past the
    ''' length leaves it untouched. Any error is shown in a message box and not rethrown.
    ''' </summary>
    Public Sub afill(ByVal PArr As Object, ByVal ArVal As Object, Optional ByVal StartPos As Integer = 0)
        Try
            Dim i As Integer
            For i = StartPos To PArr.Length - 1
                PArr(i) = ArVal
            Next
        Catch
            MsgBox("ERR/ETXFILE/030" + vbCrLf + Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Linear search over an array of row arrays: returns the index of the first non-Nothing row
    ''' whose element ColInd equals FindVal, or -1 when none does. It loops with the module-level i,
    ''' so it moves that shared counter.
    ''' </summary>
    Public Function AScan(ByRef PArr As Object, ByVal ColInd As Integer, ByVal FindVal As Object) As Integer
        AScan = -1

        For i = 0 To PArr.Length - 1
            ' Skips empty slots, such as slot 0 of arrays grown with StrAdd, before indexing into
            ' the row.
            If IsNothing(PArr(i)) = False Then
                If PArr(i)(ColInd) = FindVal Then
                    Return i
                End If
            End If
        Next
    End Function


    ''' <summary>
    ''' Fits a child form to the area marked by MDIBill.Label1: same top, two pixels narrower and
    ''' shorter, pinned to the left edge, then attached as an MDI child of MDIBill.
    ''' </summary>
    Public Sub SetBillMdi(ByRef FrmNm As System.Windows.Forms.Form)
        FrmNm.Top = MDIBill.Label1.Top
        FrmNm.Height = MDIBill.Label1.Height - 2
        FrmNm.Width = MDIBill.Label1.Width - 2
        FrmNm.Left = 0
        FrmNm.MdiParent = MDIBill
    End Sub
    ''' <summary>
    ''' Appends StrVal to an Object-typed array by growing it one slot with ReDim Preserve. Because
    ''' a Nothing array is sized to two slots and the value goes into the last, slot 0 of a list
    ''' started this way stays Nothing; StndBillPrnt therefore prints its AutoAdd list from index 1.
    ''' </summary>
    Public Sub StrAdd(ByRef StrArr As Object, ByVal StrVal As String)
        Dim Strarri As Integer
        Dim msg As String
        Try
            ' Example: Nothing gives Strarri 1, a ReDim to indices 0..1 and the value stored at 1;
            ' a later call on length 2 gives a ReDim to 0..2 and the value at 2.
            If IsNothing(StrArr) = True Then
                Strarri = 1
            Else
                Strarri = StrArr.Length
            End If
            ReDim Preserve StrArr(Strarri)
            StrArr(StrArr.Length - 1) = StrVal
        Catch
            MsgBox("ERR/ETXFILE/048" + vbCrLf + Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Spells the whole-rupee part of Aval into seven word slots filled from the right: WA(5) and
    ''' WA(6) hold the tens and units digits spelled one digit each, WA(4) the hundreds, WA(3) the
    ''' thousands pair, WA(2) and WA(1) the next two pairs; WA(0) is never filled. Example 1234567:
    ''' pass 0 takes "67" giving Six and Seven, pass 1 "5" giving Five, pass 2 "34" giving Thirty
    ''' Four, pass 3 "12" giving Twelve.
    ''' </summary>
    Public Function ConvAmtToWord(ByVal Aval As Double) As String()
        Dim WA(6) As String
        Dim Dig As String
        Dim wS As Integer
        Dim lngPass As Integer
        Dim Wstr, Kstr As String
        Dim t As Boolean
        WA(0) = ""
        WA(1) = ""
        WA(2) = ""
        WA(3) = ""
        WA(4) = ""
        WA(5) = ""
        WA(6) = ""
        ' The array reference is assigned first, so after an error the caller still gets WA with
        ' whatever slots were filled before it.
        ConvAmtToWord = WA
        Try
            Dig = ""
            Wstr = ""
            Kstr = ""
            t = False
            ' The mask has no decimal places, so the value is rounded to a whole number with no
            ' separators; zero formats to an empty string, the loop never runs and every slot
            ' stays empty.
            Dig = Format(Aval, "#############")
            wS = Dig.Length
            lngPass = 0
            Do While wS > 0
                If wS > 2 Then
                    ' Pass 1 takes a single digit (hundreds); every other pass takes two digits,
                    ' or the whole remainder once two or fewer are left.
                    If lngPass <> 1 Then
                        Kstr = Mid(Dig, wS - 1, 2)
                        Wstr = RetWAmt(Kstr)
                        Dig = Mid(Dig, 1, wS - 2)
                        wS = Dig.Length
                    Else
                        Kstr = Mid(Dig, wS, 1)
                        Wstr = RetWAmt(Kstr)
                        Dig = Mid(Dig, 1, wS - 1)
                        wS = Dig.Length
                    End If
                Else
                    If lngPass <> 1 Then
                        Kstr = Dig
                        Wstr = RetWAmt(Dig)
                        Dig = ""
                        wS = 0
                    Else
                        Kstr = Mid(Dig, wS, 1)
                        Wstr = RetWAmt(Kstr)
                        Dig = Mid(Dig, 1, wS - 1)
                        wS = Dig.Length
                    End If
                End If

                ' A zero group gets an empty word from RetWAmt, so its slot keeps its empty
                ' string.
                If Wstr <> "" Then
                    If lngPass = 0 Then
                        ' The units pair is spelled digit by digit rather than as one number: "45"
                        ' gives Four in WA(5) and Five in WA(6), and "05" leaves WA(5) empty.
                        If Kstr.Length = 1 Then
                            WA(6) = RetWAmt(Kstr)
                        ElseIf Kstr.Length > 1 Then
                            WA(5) = RetWAmt(Mid(Kstr, 1, 1))
                            WA(6) = RetWAmt(Mid(Kstr, 2, 1))
                        End If
                    Else
                        If lngPass = 1 Then
                            WA(4) = Wstr
                        ElseIf lngPass = 2 Then
                            WA(3) = Wstr
                        ElseIf lngPass = 3 Then
                            WA(2) = Wstr
                        ElseIf lngPass = 4 Then
                            WA(1) = Wstr
                        End If
                    End If
                    If lngPass > 0 And lngPass < 5 Then
                        Wstr = ""
                    End If
                End If
                lngPass = lngPass + 1
            Loop
            ConvAmtToWord = WA
        Catch
            MsgBox("ERR/TOOL/003" + vbCrLf + Err.Description, MsgBoxStyle.Critical)
        End Try
    End Function

    ''' <summary>
    ''' Returns the English word for a one- or two-character digit string. "0" and "00" give an
    ''' empty string; 1 to 20 and exact tens, with or without a leading zero, have their own words;
    ''' any other pair is split into its tens digit with "0" appended and its units digit, each
    ''' looked up again and joined by a space. Example "47": "40" gives Forty, "7" gives Seven,
    ''' result "Forty Seven".
    ''' </summary>
    Public Function RetWAmt(ByVal PStr As String) As String
        Dim WV, ActWV, WordVl As String
        RetWAmt = ""
        ActWV = ""
        WordVl = ""
        Try
            If PStr = "00" Or PStr = "0" Then

            ElseIf PStr = "01" Or PStr = "1" Then
                RetWAmt = RetWAmt & "One"
            ElseIf PStr = "02" Or PStr = "2" Then
                RetWAmt = RetWAmt & "Two"
            ElseIf PStr = "03" Or PStr = "3" Then
                RetWAmt = RetWAmt & "Three"
            ElseIf PStr = "04" Or PStr = "4" Then
                RetWAmt = RetWAmt & "Four"
            ElseIf PStr = "05" Or PStr = "5" Then
                RetWAmt = RetWAmt & "Five"
            ElseIf PStr = "06" Or PStr = "6" Then
                RetWAmt = RetWAmt & "Six"
            ElseIf PStr = "07" Or PStr = "7" Then
                RetWAmt = RetWAmt & "Seven"
            ElseIf PStr = "08" Or PStr = "8" Then
                RetWAmt = RetWAmt & "Eight"
            ElseIf PStr = "09" Or PStr = "9" Then
                RetWAmt = RetWAmt & "Nine"
            ElseIf PStr = "10" Then
                RetWAmt = RetWAmt & "Ten"
            ElseIf PStr = "11" Then
                RetWAmt = RetWAmt & "Eleven"
            ElseIf PStr = "12" Then
                RetWAmt = RetWAmt & "Twelve"
            ElseIf PStr = "13" Then
                RetWAmt = RetWAmt & "Thirteen"
            ElseIf PStr = "14" Then
                RetWAmt = RetWAmt & "Fourteen"
            ElseIf PStr = "15" Then
                RetWAmt = RetWAmt & "Fifteen"
            ElseIf PStr = "16" Then
                RetWAmt = RetWAmt & "Sixteen"
            ElseIf PStr = "17" Then
                RetWAmt = RetWAmt & "Seventeen"
            ElseIf PStr = "18" Then
                RetWAmt = RetWAmt & "Eighteen"
            ElseIf PStr = "19" Then
                RetWAmt = RetWAmt & "Nineteen"
            ElseIf PStr = "20" Then
                RetWAmt = RetWAmt & "Twenty"
            ElseIf PStr = "30" Then
                RetWAmt = RetWAmt & "Thirty"
            ElseIf PStr = "40" Then
                RetWAmt = RetWAmt & "Forty"
            ElseIf PStr = "50" Then
                RetWAmt = RetWAmt & "Fifty"
            ElseIf PStr = "60" Then
                RetWAmt = RetWAmt & "Sixty"
            ElseIf PStr = "70" Then
                RetWAmt = RetWAmt & "Seventy"
            ElseIf PStr = "80" Then
                RetWAmt = RetWAmt & "Eighty"
            ElseIf PStr = "90" Then
                RetWAmt = RetWAmt & "Ninety"
            Else
                ' Only the first two characters are read here, so callers pass at most two digits.
                WV = Mid(PStr, 1, 1)
                ActWV = Mid(PStr, 2, 1)
                WV = WV & "0"
                RetWAmt = RetWAmt & RetWAmt(WV) & " "
                RetWAmt = RetWAmt & RetWAmt(ActWV)
            End If

        Catch
            MsgBox("ERR/TOOL/004" + vbCrLf + Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
    End Function

    ''' <summary>
    ''' Spells AmtVal as rupees and paisa, using Hundred, Thousand, Lac and Crore as group words and
    ''' "minus " in front of negative amounts. Example 1500.50: the paisa "50" give "Fifty Paisa";
    ''' the integer part gives "One Thousand Five Hundred ", then "Rupees Only" is added because the
    ''' units pair was zero, and the paisa words follow it.
    ''' </summary>
    Public Function ConvAmtText(ByVal AmtVal As Double) As String
        Dim WA As Object = ""
        Dim i As Integer
        Dim strDig As String
        Dim Aln As Integer
        Dim wMsg As Object = ""
        Dim wstr As Object = ""
        Dim dig As Object = ""
        Dim Kstr As Object = ""
        Dim t As Boolean
        Dim minus As String
        Dim p As Integer
        Dim Wstr1 As String = ""
        t = False
        minus = ""
        Try
            If AmtVal < 0 Then
                minus = "minus "
            End If

            ' For amounts below ten thousand million the mask always gives ten integer digits with
            ' leading zeros and two decimals, so p is 10. IndexOf counts from 0 while Mid counts
            ' from 1, which is why Mid(WA, p + 2, 2) is the two decimal digits and Mid(WA, 1, p)
            ' the integer digits.
            WA = Format(Math.Abs(AmtVal), "0000000000.00")
            p = WA.IndexOf(".")
            If p > 0 Then
                dig = Mid(WA, p + 2, 2)
                wstr = RetWAmt((dig))
                If wstr <> "" Then
                    wstr = wstr + " Paisa"
                End If
                wMsg = wstr
                WA = Mid(WA, 1, p)
            End If
            Aln = WA.Length
            i = 0
            Wstr1 = ""
            ' Consumes the integer digits from the right: pass 0 two digits (units), pass 1 one
            ' digit (hundreds), passes 2, 3 and 4 two digits each (thousand, lac, crore). Each
            ' group's words go in front of the text built so far, and zero groups add nothing.
            While (Aln > 0)
                If Aln > 2 Then
                    If i <> 1 Then
                        Kstr = Mid(WA, Aln - 1, 2)
                        wstr = RetWAmt((Kstr))
                        WA = Mid(WA, 1, Aln - 2)
                        Aln = WA.Length
                    Else
                        Kstr = Mid(WA, Aln, 1)
                        wstr = RetWAmt((Kstr))
                        WA = Mid(WA, 1, Aln - 1)
                        Aln = WA.Length
                    End If
                Else
                    If i <> 1 Then
                        wstr = RetWAmt((WA))
                        WA = ""
                        Aln = 0
                    Else
                        Kstr = Mid(WA, Aln, 1)
                        wstr = RetWAmt((Kstr))
                        WA = Mid(WA, 1, Aln - 1)
                        Aln = WA.Length
                    End If
                End If

                ' Only the units pair sets t, which records that "Rupees Only" has already been
                ' attached.
                If wstr <> "" Then
                    If i = 0 Then
                        wstr = wstr + " Rupees Only"
                        t = True
                    ElseIf i = 1 Then
                        wstr = wstr + " Hundred "
                    ElseIf i = 2 Then
                        wstr = wstr + " Thousand "
                    ElseIf i = 3 Then
                        wstr = wstr + " Lac "
                    ElseIf i = 4 Then
                        wstr = wstr + " Crore "
                    End If
                End If
                Wstr1 = wstr + Wstr1
                i = i + 1
            End While
            ConvAmtText = Wstr1
            ' When the units pair was zero the suffix is added after the higher groups, unless no
            ' words were produced at all, as for 0.40, where only "Forty Paisa" remains.
            If t = False Then
                ConvAmtText = ConvAmtText + IIf(ConvAmtText.ToString.Trim <> "", "Rupees Only", "")
            End If
            If wMsg <> "" Then
                ConvAmtText = ConvAmtText + wMsg
            End If
        Catch
            MsgBox("ERR/TOOL/005" + vbCrLf + Err.Description, MsgBoxStyle.Critical, Err.Source)

        End Try
        ' The sign prefix is added outside the Try, so it is present even if building the words
        ' failed.
        Return minus + ConvAmtText
    End Function

    ''' <summary>
    ''' Reads one master record into a fixed-index string array. DetFlg 1 reads the COMPDET row for
    ''' CompId into 22 slots: 0 name, 1 prof, 2-3 address lines, 4 area, 5 city, 6 pin, 7-9 phone,
    ''' fax, mobile, 10 SERVRT, 11-15 TC1-TC5, 16 SERVNO, 17 SIGNBY, 18 GSTIN, 19 state with code,
    ''' 20 BTITLE. DetFlg 2 reads the Assessee row for PId into 10 slots: 0 name, 1-3 address, 4
    ''' city, 5 pin, 6 fileno, 7 gstin, 8 state with code, 9 pan. Any other DetFlg returns False.
    ''' </summary>
    Public Function GetCompAndAssDet(ByVal DetFlg As Integer, Optional ByVal PId As Integer = 0)
        Dim CmpCmd As New OleDb.OleDbCommand
        Dim myreader As OleDb.OleDbDataReader
        Dim CompDet(21) As String
        Dim i As Integer
        Dim SSRCnt As Integer
        Dim AssDet(9) As String

        ' Every slot starts as an empty string, so callers can Trim any slot without a Nothing
        ' check, also when no row matches; the guard keeps the shorter AssDet in range.
        For i = 0 To CompDet.Length - 1
            CompDet(i) = ""
            If AssDet.Length - 1 >= i Then AssDet(i) = ""
        Next
        If DetFlg = 1 Then
            CmpCmd = New OleDb.OleDbCommand("Select * from COMPDET where TabId = " & CompId, MDIBill.MastCn)
            myreader = CmpCmd.ExecuteReader()
            myreader.Read()
            ' Read is called before HasRows; with a matching row the reader is then positioned on
            ' it, and with none every slot stays empty.
            If myreader.HasRows = True Then
                CompDet(0) = myreader("name")
                CompDet(1) = myreader("prof")
                CompDet(2) = myreader("add1")
                CompDet(3) = myreader("add2")
                CompDet(4) = myreader("area")
                CompDet(5) = myreader("city")
                CompDet(6) = myreader("pin")
                CompDet(7) = myreader("oph")
                CompDet(8) = myreader("fax")
                CompDet(9) = myreader("mobile")
                CompDet(10) = myreader("SERVRT")
                CompDet(11) = myreader("TC1")
                CompDet(12) = myreader("TC2")
                CompDet(13) = myreader("TC3")
                CompDet(14) = myreader("TC4")
                CompDet(15) = myreader("TC5")
                CompDet(16) = myreader("SERVNO")
                CompDet(17) = myreader("SIGNBY")
                ' GSTIN and STATE share one Try, so if reading GSTIN fails STATE is not read and
                ' both slots stay empty.
                Try
                    CompDet(18) = myreader("GSTIN")
                    CompDet(19) = myreader("STATE")
                Catch
                End Try
                Try
                    ' Appends the state's code in brackets, e.g. "GUJARAT" becomes "GUJARAT(24)";
                    ' an unknown or empty state gets no suffix. SpclBillPrnt compares this whole
                    ' string with the party's slot 8, which is built the same way.
                    Dim Code = GetStateCode(CompDet(19).Trim)
                    CompDet(19) = CompDet(19) & IIf(Code <> "", "(" & Code & ")", "")
                Catch ex As Exception

                End Try
                Try
                    ' Optional bill title; SpclBillPrnt puts it into the ?btitle? placeholder.
                    CompDet(20) = myreader("BTITLE").ToString.Trim
                Catch
                End Try
            End If
            Return CompDet
        ElseIf DetFlg = 2 Then
            CmpCmd = New OleDb.OleDbCommand("Select * from Assessee where TabId = " & PId, MDIBill.MastCn)
            myreader = CmpCmd.ExecuteReader()
            myreader.Read()
            If myreader.HasRows = True Then
                AssDet(0) = myreader("name").ToString
                AssDet(6) = myreader("fileno").ToString

                ' The address fields depend on SoftFlg: one value chooses residence or office
                ' fields by commuat, a second reads floor, building, area, city and pin fields,
                ' and any other value reads the r-prefixed residence fields.
                If SoftFlg = EASYOFFICE Then
                    Try
                        ' commuat "R" selects the residence fields and any other value the office
                        ' fields; if reading fails, for example on a missing column, the catch
                        ' falls back to the residence fields.
                        If myreader("commuat") = "R" Then
                            AssDet(1) = myreader("radd1").ToString
                            AssDet(2) = myreader("radd2").ToString
                            AssDet(3) = myreader("rarea").ToString
                            AssDet(4) = myreader("rcity").ToString
                            AssDet(5) = myreader("rpin").ToString
                        Else
                            AssDet(1) = myreader("oadd1").ToString
                            AssDet(2) = myreader("oadd2").ToString
                            AssDet(3) = myreader("oarea").ToString
                            AssDet(4) = myreader("ocity").ToString
                            AssDet(5) = myreader("opin").ToString
                        End If
                    Catch ex As Exception
                        AssDet(1) = myreader("radd1").ToString
                        AssDet(2) = myreader("radd2").ToString
                        AssDet(3) = myreader("rarea").ToString
                        AssDet(4) = myreader("rcity").ToString
                        AssDet(5) = myreader("rpin").ToString
                    End Try
                    ' When the company's PRNBUSSNM setting is 1 and the party's STATUS is 1, 2 or
                    ' 3, a non-blank DES replaces the name in slot 0 for printing.
                    SSRCnt = Val(GetValue(MDIBill.MastCn, "Select PRNBUSSNM from COMPDET where TabId = " & CompId, True))
                    If SSRCnt = 1 And (Val(myreader("STATUS").ToString) = 1 Or Val(myreader("STATUS").ToString) = 2 Or Val(myreader("STATUS").ToString) = 3) Then
                        If myreader("DES").ToString.Trim <> "" Then
                            AssDet(0) = myreader("DES").ToString
                        End If
                    End If
                    Try
                        AssDet(9) = myreader("pan").ToString
                    Catch
                        AssDet(9) = ""
                    End Try
                    ' State and GSTIN are optional columns; a failure on RState leaves both slots
                    ' empty.
                    Try
                        AssDet(8) = myreader("RState").ToString
                        AssDet(7) = myreader("gstin").ToString
                    Catch
                    End Try
                Else
                    ' All fields of this branch sit in one Try, so a missing column stops filling
                    ' at that field and the later slots stay empty.
                    If SoftFlg = EASYGST Then
                        Try
                            ' Floor and building number are joined by a space and trimmed, so a
                            ' blank in either one leaves no stray space.
                            AssDet(1) = myreader("FLOORNO").ToString.Trim & " " & myreader("BFNO").ToString.Trim
                            AssDet(1) = AssDet(1).Trim
                            AssDet(2) = myreader("BNAME").ToString.Trim
                            AssDet(3) = myreader("RAREA").ToString.Trim
                            AssDet(4) = myreader("CITY").ToString.Trim
                            AssDet(5) = myreader("pin").ToString.Trim
                            AssDet(7) = myreader("GSTIN").ToString.Trim
                            AssDet(8) = myreader("STATE").ToString.Trim
                            AssDet(9) = myreader("PAN").ToString.Trim
                        Catch ex As Exception

                        End Try
                    Else
                        AssDet(1) = myreader("radd1").ToString
                        AssDet(2) = myreader("radd2").ToString
                        AssDet(3) = myreader("rarea").ToString
                        AssDet(4) = myreader("rcity").ToString
                        AssDet(5) = myreader("rpin").ToString

                        Try
                            AssDet(9) = myreader("pan").ToString
                        Catch
                        End Try
                        Try
                            AssDet(8) = myreader("RState").ToString
                            AssDet(7) = myreader("gstin").ToString
                        Catch
                        End Try
                    End If
                End If
                ' Same bracketed code suffix as the company state, so the two strings compare
                ' equal only when both name the same state.
                Dim AsseState = GetStateCode(AssDet(8).Trim.Trim)
                AssDet(8) = AssDet(8) & IIf(AsseState <> "", "(" & AsseState & ")", "")
            End If
            Return AssDet
        End If
        ' Reached only for a DetFlg other than 1 or 2; the function has no declared return type,
        ' so it returns an Object.
        Return False
    End Function

    ''' <summary>
    ''' Generic report from a DataGridView, used in two calls. With PrntFlg False it lays out the
    ''' text heading lines in HeadArr, one padded text line per selected row in SetPrntArr, and an
    ''' HTML table in OutStr. With PrntFlg True it writes either that text through PLine or the HTML
    ''' into FileStr and sets PrntFileName, so the False call must come first. Each ColSelArr entry
    ''' holds a column name, a selected flag, heading text and a width at indexes 0 to 3.
    ''' </summary>
    Public Sub PrnGridReg(ByVal PrntFlg As Boolean, Optional ByVal GrdNm As System.Windows.Forms.DataGridView = Nothing, Optional ByVal ColSelArr As Object = Nothing, Optional ByVal RepLen As Integer = 0, Optional ByVal RepHead1 As String = "", Optional ByVal RepHead2 As String = "", Optional ByVal RepHead3 As String = "", Optional ByVal GridChk As Boolean = True, Optional ByVal RowHd As Boolean = False)
        Dim AllCols, j, RecCnt, Arrpos, PrntWLen As Integer
        Dim FBoldStr As String = ""
        ' The print pass uses this option to choose HTML over text.
        Dim SpecFrmt As Boolean = PrintOpt.RdSpec.Checked
        Dim FontNm As String = "Verdana"
        Dim CurCol As String
        ' FontSize carries the one-letter "R" or "L" passed to TdStart, chosen from the column's
        ' alignment.
        Dim FontSize, PadWdth, PadChr As Char
        Dim Totr As Integer = 0
        Dim mstr As String
        Dim ChkFldNm As Integer
        Dim AddRow As Boolean
        Dim ht As String = ""
        Dim wtrow As Integer

        If PrntFlg = False Then
            'For Col Width calculate
            Try
                SetPrntArr = Nothing
                FBoldStr = ""
                AllCols = 0
                mstr = ""
                ' Up to four heading rows in slots 1 to 4; slot 0 is unused. SetGrdHead spreads
                ' each column heading across them, a word or two per row.
                Dim HdArr(4) As String
                afill(HdArr, "")
                For j = 0 To ColSelArr.Length - 1
                    If ColSelArr(j)(1) = True Then
                        AllCols = AllCols + 1
                        ChkFldNm = -1
                        ' With RowHd the first entry describes the row header: its heading goes
                        ' into row 1 and blanks into rows 2-4, then j moves on so entry 1 is laid
                        ' out in the same iteration without its own selected flag being checked,
                        ' and Next then steps past it.
                        If RowHd = True And j = 0 Then
                            HdArr(1) = HdArr(1) & padright(ColSelArr(j)(2), ColSelArr(j)(3), " ")
                            HdArr(2) = HdArr(2) & padright("", ColSelArr(j)(3), " ")
                            HdArr(3) = HdArr(3) & padright("", ColSelArr(j)(3), " ")
                            HdArr(4) = HdArr(4) & padright("", ColSelArr(j)(3), " ")
                            j = j + 1
                        End If


                        CurCol = ColSelArr(j)(0)
                        ' A hidden grid column adds no heading text, but the separator below is
                        ' still added.
                        If GrdNm.Columns(CurCol).Visible = True Then
                            ' Left-aligned grid columns call SetGrdHead with LeftAlg False, which
                            ' pads the heading on the right; other alignments pass True, which
                            ' pads it on the left so it sits over right-aligned values.
                            If GrdNm.Columns(ColSelArr(j)(0)).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft Then
                                SetGrdHead(HdArr, ColSelArr(j)(2).ToString, ColSelArr(j)(3), False)
                            Else
                                SetGrdHead(HdArr, ColSelArr(j)(2).ToString, ColSelArr(j)(3), True)
                            End If
                        End If
                        ' One space separates columns; none follows the last ColSelArr entry.
                        HdArr(1) = HdArr(1) + IIf(j <> ColSelArr.Length - 1, " ", "")
                        HdArr(2) = HdArr(2) + IIf(j <> ColSelArr.Length - 1, " ", "")
                        HdArr(3) = HdArr(3) + IIf(j <> ColSelArr.Length - 1, " ", "")
                        HdArr(4) = HdArr(4) + IIf(j <> ColSelArr.Length - 1, " ", "")

                    End If
                Next
                HeadArr = New ArrayList
                ' Titles are centred in 78 columns regardless of RepLen.
                HeadArr.Add(Boldon & padcentre(RepHead1, 78) & BoldOff)
                If RepHead2.Trim <> "" Then
                    HeadArr.Add(Boldon & padcentre(RepHead2, 78) & BoldOff)
                End If
                If RepHead3.Trim <> "" Then
                    HeadArr.Add(Boldon & padcentre(RepHead3, 78) & BoldOff)
                End If
                HeadArr.Add(" ")
                ' RepLen plus one position per selected column, covering the separating spaces.
                HeadArr.Add(OnMode & Replicate("-", RepLen + AllCols) & OffMode)

                ' Only heading rows that hold text are kept, so single-word headings give one
                ' heading line.
                If HdArr(1).Trim <> "" Then
                    HeadArr.Add(OnMode & HdArr(1) & OffMode)
                End If
                If HdArr(2).Trim <> "" Then
                    HeadArr.Add(OnMode & HdArr(2) & OffMode)
                End If
                If HdArr(3).Trim <> "" Then
                    HeadArr.Add(OnMode & HdArr(3) & OffMode)
                End If
                If HdArr(4).Trim <> "" Then
                    HeadArr.Add(OnMode & HdArr(4) & OffMode)
                End If
                HeadArr.Add(OnMode & Replicate("-", RepLen + AllCols) & OffMode)

                ' Builds the text line of each row to print; with GridChk a row is printed only
                ' when its first cell, the check box column, is not False.
                For i = 0 To GrdNm.Rows.Count - 1
                    AddRow = True
                    If GridChk = True Then
                        If GrdNm.Item(0, i).Value = False Then AddRow = False
                    End If
                    If AddRow = True Then
                        RecCnt = RecCnt + 1
                        ' RecCnt starts at 0 and is raised first, so the first row lands at index
                        ' 1.
                        ReDim Preserve SetPrntArr(RecCnt)

                        SetPrntArr(RecCnt) = ""
                        For j = 0 To ColSelArr.Length - 1
                            If ColSelArr(j)(1) = True Then
                                If RowHd = True And j = 0 Then
                                    SetPrntArr(RecCnt) = SetPrntArr(RecCnt) + padright(IIf(IsNothing(GrdNm.Rows(i).HeaderCell.Value) = False, GrdNm.Rows(i).HeaderCell.Value, " "), ColSelArr(j)(3), " ")
                                    j = j + 1
                                End If
                                CurCol = ColSelArr(j)(0)
                                If GrdNm.Columns(CurCol).Visible = True Then
                                    If GrdNm.Columns(CurCol).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft Then
                                        ' Left-aligned columns are padded on the right and all
                                        ' others on the left, so numbers line up at the column's
                                        ' right edge; Nothing and DBNull cells become a single
                                        ' space before padding.
                                        SetPrntArr(RecCnt) = SetPrntArr(RecCnt) + padright(IIf(IsNothing(GrdNm.Item(CurCol, i).Value) = False And IsDBNull(GrdNm.Item(CurCol, i).Value) = False, GrdNm.Item(CurCol, i).Value, " "), ColSelArr(j)(3), " ")
                                    Else
                                        SetPrntArr(RecCnt) = SetPrntArr(RecCnt) + padleft(IIf(IsNothing(GrdNm.Item(CurCol, i).Value) = False And IsDBNull(GrdNm.Item(CurCol, i).Value) = False, GrdNm.Item(CurCol, i).Value, " "), ColSelArr(j)(3), " ")
                                    End If

                                End If
                            End If
                            If ColSelArr(j)(1) = True Then
                                SetPrntArr(RecCnt) = SetPrntArr(RecCnt) + IIf(j <> ColSelArr.Length - 1, " ", "")
                            End If
                        Next
                    End If
                Next

            Catch
                MsgBox("ERR/GENREPORT/002" & Err.Description, MsgBoxStyle.Critical)
            End Try
            FontSize = "R"
            FontNm = "Verdana"
            ht = ""
            ' Table width in percent for the HTML table below.
            Arrpos = 100

            Try
                OutStr = "<HTML>"
                OutStr = OutStr & "<HEAD>"
                OutStr = OutStr & "<SCRIPT>"
                OutStr = OutStr & "function chgSpan() {"
                OutStr = OutStr & "currentState = oSpan.isContentEditable;"
                OutStr = OutStr & "oSpan.contentEditable = currentState; }"
                OutStr = OutStr & "</SCRIPT>"
                OutStr = OutStr & "<TITLE>CHALLAN WISE BREAKUP DETAIL</TITLE>"
                OutStr = OutStr & "<style>"
                OutStr = OutStr & "<!--"
                OutStr = OutStr & "p.MsoNormal"
                OutStr = OutStr & "{margin:0in;"
                OutStr = OutStr & "margin-bottom:.0001pt;"
                OutStr = OutStr & "font-size:9.0pt;"
                OutStr = OutStr & "font-family:Verdana;}"
                OutStr = OutStr & "-->"
                OutStr = OutStr & "</head>"
                OutStr = OutStr & "</STYLE>"
                OutStr = OutStr & "<BODY onload=chgSpan()>"
                OutStr = OutStr & "<div class=Section1 align=center >"
                OutStr = OutStr & "<SPAN ID=oSpan ContentEditable=?editflag?>"
                FontNm = "Times New Romans"
                OutStr = OutStr & "<FONT face=" & FontNm & " size=2>"
                OutStr = OutStr & "<B>" & RepHead1 & "</B> <Br>"
                OutStr = OutStr + IIf((RepHead2.Trim <> ""), "<BR><BR><B>" & RepHead2 & "</B>", "")
                OutStr = OutStr + IIf((RepHead3.Trim <> ""), "<BR><B>" & RepHead3 & "</B>", "")
                OutStr = OutStr & "</FONT><br>"
                FontNm = "Verdana"

                OutStr = OutStr & "<table class=MsoNormalTable border=1 cellspacing=0 cellpadding=1 "
                OutStr = OutStr & "style='margin-left:0.0pt;border-collapse:collapse;border-left-color:inherit; "
                OutStr = OutStr & "border-right-color:inherit; border-top-color:inherit; border-bottom-color:inherit; "
                OutStr = OutStr & "border-top-width:0px; border-left-width:0px; border-right-width:0px' width=" & Arrpos & "% bordercolor=#000000>"

                'Column Heading Printed in Report
                OutStr = OutStr & "<tr>"
                ' The heading row has a cell for every entry with heading text, selected or not,
                ' and reads alignment from GrdNm.Columns(i) by position, so ColSelArr must follow
                ' the grid's column order for the alignment to match; headings are cut to the
                ' entry's width.
                For i = 0 To ColSelArr.Length - 1
                    If IsNothing(ColSelArr(i)(2)) = False Then
                        FontSize = "R"
                        If GrdNm.Columns(i).DefaultCellStyle.Alignment <> DataGridViewContentAlignment.MiddleRight Then FontSize = "L"
                        OutStr = OutStr + TdStart(0, 0, 0, FontSize, 1, FontNm, "#EDEDE7", 0)
                        OutStr = OutStr & "<B>" & Mid(ColSelArr(i)(2), 1, ColSelArr(i)(3)) & "</B>"
                        OutStr = OutStr & TdEnd(True, True)
                    End If
                Next
                OutStr = OutStr & "</tr>"

                'Details Printed in Report
                For i = 0 To GrdNm.Rows.Count - 1
                    ' Same row filter as the text pass, so both outputs hold the same rows.
                    AddRow = True
                    If GridChk = True Then
                        If GrdNm.Item(0, i).Value = False Then AddRow = False
                    End If
                    If AddRow = True Then


                        ht = ht & "<tr>"
                        For j = 0 To ColSelArr.Length - 1
                            If ColSelArr(j)(1) = True Then
                                FontSize = "R"
                                If RowHd = True And j = 0 Then
                                    ht = ht + TdStart(0, 0, 0, FontSize, 1, FontNm, "#EDEDE7", 0)
                                    ht = ht & "<B>" & padright(IIf(IsNothing(GrdNm.Rows(i).HeaderCell.Value) = False, GrdNm.Rows(i).HeaderCell.Value, " "), ColSelArr(j)(3), " ") & "</B>"
                                    ht = ht & TdEnd(True, True)
                                    j = j + 1
                                End If
                                CurCol = ColSelArr(j)(0)

                                ' Alignment is again taken by position j, while the cell value is
                                ' read by the column name CurCol.
                                If GrdNm.Columns(j).DefaultCellStyle.Alignment <> DataGridViewContentAlignment.MiddleRight Then FontSize = "L"
                                If GrdNm.Columns(CurCol).Visible = True Then
                                    ht = ht + TdStart(0, 0, 0, FontSize, 1, FontNm, "", 0)
                                    If IsNothing(GrdNm.Item(CurCol, i).Value) = True Or IsDBNull(GrdNm.Item(CurCol, i).Value) = True Then

                                        ht = ht & " "
                                    Else
                                        ' Cell text is cut to the entry's width, matching the text
                                        ' layout; empty cells become a space.
                                        ht = ht & Mid(GrdNm.Item(CurCol, i).Value.ToString, 1, ColSelArr(j)(3))

                                    End If
                                    ht = ht & TdEnd(True, True)
                                End If

                            End If
                        Next
                        ht = ht & "</tr>"
                    End If
                Next
                OutStr = OutStr & ht & "</TABLE></SPAN></DIV>"
                OutStr = OutStr & "</BODY></HTML>"
            Catch
                MsgBox("ERR/GENREPORT/003" & Err.Description, MsgBoxStyle.Critical)
            End Try

        ElseIf PrntFlg = True Then

            Try
                'Print String Creation 
                PrntFileName = ""
                ' Text output restarts the page counters, so the first PLine call replaces FileStr
                ' with InitPrn.
                If SpecFrmt = False Then
                    Crow = 0
                    Page = 1
                    FileStr = ""
                    If IsNothing(HeadArr) = False Then
                        If HeadArr.Count > 0 Then
                            For Totr = 0 To HeadArr.Count - 1
                                PLine(HeadArr(Totr))
                            Next
                        End If
                    End If
                    For i = 0 To SetPrntArr.length - 1
                        PLine(OnMode + SetPrntArr(i) + OffMode)
                    Next
                    ' HeadArr's last entry is the dash rule, reprinted to close the table.
                    PLine(OnMode + HeadArr(HeadArr.Count - 1) + OffMode)
                    PrntFileName = "GenTblRep.Txt"
                Else
                    ' HTML mode copies the page built in the first pass unchanged.
                    FileStr = OutStr
                    PrntFileName = "GenTblRep.Html"
                End If
            Catch
                MsgBox("ERR/GENREPORT/004" & Err.Description, MsgBoxStyle.Critical)
            End Try

        End If

    End Sub

    ''' <summary>
    ''' Splits SetStr at spaces into up to five words in BillArr slots 1-5, dropping any after the
    ''' fifth, and appends them to heading rows 1 onward of SetHeadArr, one word per row, or two
    ''' when they fit together within PadVal. Each row gets exactly one padded cell. Example "Total
    ''' Bill Amount" with PadVal 10: row 1 gets "Total Bill" (10 characters fit), row 2 "Amount",
    ''' rows 3 and 4 blanks.
    ''' </summary>
    Public Sub SetGrdHead(ByRef SetHeadArr As String(), ByVal SetStr As String, ByVal PadVal As Integer, Optional ByVal LeftAlg As Boolean = False)
        Dim FAln As Integer
        Dim StrLen As Integer
        Dim BillArr(5) As String
        Dim AddedStr As String
        Dim fstr, SStr As String
        Dim pos1, pos2, pos3, pos4 As Integer

        ' Unfilled word slots hold a single space, which trims to empty and pads to a blank cell.
        afill(BillArr, " ")

        FAln = SetStr.IndexOf(" ", 0)
        If FAln <> -1 Then
            ' FAln is a zero-based index and Mid is one-based, so taking FAln characters gives
            ' exactly the first word.
            BillArr(1) = Mid(SetStr, 1, FAln)
            pos1 = SetStr.IndexOf(" ", FAln + 1)

            If pos1 <> -1 Then
                StrLen = pos1 - FAln
                ' StrLen is the distance between spaces, one more than the word, so the slot also
                ' holds the following space; Trim below removes it.
                BillArr(2) = Mid(SetStr, FAln + 2, StrLen)
                pos2 = SetStr.IndexOf(" ", pos1 + 1)

                If pos2 <> -1 Then
                    StrLen = pos2 - pos1
                    BillArr(3) = Mid(SetStr, pos1 + 2, StrLen)
                    pos3 = SetStr.IndexOf(" ", pos2 + 1)

                    If pos3 <> -1 Then
                        StrLen = pos3 - pos2
                        BillArr(4) = Mid(SetStr, pos2 + 2, StrLen)
                        pos4 = SetStr.IndexOf(" ", pos3 + 1)

                        If pos4 <> -1 Then
                            StrLen = pos4 - pos3
                            BillArr(5) = Mid(SetStr, pos3 + 2, StrLen)
                        Else
                            ' For the last word the remaining length is SetStr.Length - 1 - pos3,
                            ' exactly the characters after that space.
                            BillArr(5) = Mid(SetStr, pos3 + 2, SetStr.Length - 1 - pos3)
                        End If
                    Else
                        BillArr(4) = Mid(SetStr, pos2 + 2, SetStr.Length - 1 - pos2)
                    End If
                Else
                    BillArr(3) = Mid(SetStr, pos1 + 2, SetStr.Length - 1 - pos1)
                End If
            Else
                BillArr(2) = Mid(SetStr, FAln + 2, SetStr.Length - 1 - FAln)
            End If
        Else
            BillArr(1) = SetStr
        End If
        Try
            Dim i, l As Integer
            i = 1
            ' i walks the words and l the heading rows; i advances twice when two words share a
            ' row.
            For l = 1 To SetHeadArr.Length - 1
                If i <= BillArr.Length - 1 Then
                    fstr = BillArr(i).Trim
                    ' Length - 1 < PadVal means the word has at most PadVal characters.
                    If fstr.Trim <> "" And fstr.Length - 1 < PadVal Then
                        If i + 1 <= BillArr.Length - 1 Then
                            SStr = BillArr(i + 1).Trim
                            If SStr.Trim <> "" And (fstr & " " & SStr).Length <= PadVal Then
                                fstr = fstr & " " & SStr
                                i = i + 1
                            End If
                        End If
                    End If
                    If LeftAlg = True Then
                        ' With LeftAlg, text of up to PadVal + 1 characters is right-justified
                        ' through padleft and longer text goes through padright.
                        SetHeadArr(l) = SetHeadArr(l) + IIf(fstr.Length - 1 > PadVal, padright(fstr.Trim, PadVal, " "), padleft(fstr.Trim, PadVal, " "))
                    Else
                        SetHeadArr(l) = SetHeadArr(l) + padright(fstr.Trim, PadVal, " ")
                    End If
                    i = i + 1
                Else
                    ' Rows beyond the last word still get a blank cell, so every row keeps the
                    ' same width.
                    SetHeadArr(l) = SetHeadArr(l) + padright("", PadVal, " ")
                End If
            Next
        Catch ex As Exception
            MsgBox("SetHead\" & Err.Description)
        End Try

    End Sub
    ''' <summary>
    ''' Builds the printed bill number. When InvAutoNumber is "YES" the result is InvPre, then the
    ''' number passed through padleft with "0" to InvTotDig characters if it is shorter than that,
    ''' then InvPost; any other setting returns InvNo unchanged.
    ''' </summary>
    Public Function GetInvNo(ByVal InvNo As String)
        Dim BillNo As String = ""
        If InvAutoNumber = "YES" Then
            Dim padnum As String
            If InvPre <> "" Then
                BillNo = InvPre
            End If
            padnum = ""
            If InvTotDig > InvNo.Length Then
                padnum = padleft(InvNo, InvTotDig, "0")
            Else
                padnum = InvNo
            End If
            BillNo = BillNo + padnum
            If InvPost <> "" Then
                BillNo = BillNo & InvPost
            End If
        Else
            BillNo = InvNo
        End If
        Return BillNo
    End Function

    ''' <summary>
    ''' Prints every grid row whose Sel cell is True as a bill for its TabId: HTML through
    ''' SpclBillPrnt when the special format is chosen, otherwise text through StndBillPrnt. The
    ''' running count bcnt + 1 goes in as iBill, which the builders use to break the page after
    ''' every second half-page bill.
    ''' </summary>
    Public Sub BillPrntFrmt(ByRef DGrd As System.Windows.Forms.DataGridView)
        Dim bcnt, RepCopy As Integer
        Dim Param As String
        Dim i As Integer

        bcnt = 0
        RepCopy = 1
        ' RepCopy is passed as the iPage argument: 2 selects the full-page layout (20 particulars
        ' in HTML, 33 table rows in text), 1 the half-page one.
        If PrintOpt.RdFull.Checked Then RepCopy = 2

        For i = 0 To DGrd.Rows.Count - 1
            If DGrd.Item("Sel", i).Value = True Then
                If PrintOpt.RdSpec.Checked = True Then
                    SpclBillPrnt(bcnt + 1, RepCopy, DGrd.Item("TabId", i).Value)
                Else
                    ' The two-copies option makes StndBillPrnt print each bill twice.
                    StndBillPrnt(bcnt + 1, RepCopy, DGrd.Item("TabId", i).Value, IIf(PrintOpt.RdBillTwo.Checked = True, 2, 1))
                End If
                bcnt = bcnt + 1
            End If
        Next
        If PrintOpt.RdSpec.Checked = False Then
            ' A text page break ends with a form feed line, three characters with its line break,
            ' after the two-character line break of the previous line; removing the last five
            ' characters drops it so no empty page is fed at the end.
            If FileStr.IndexOf(Chr(12), FileStr.Length - 5) > 0 Then
                FileStr = FileStr.Remove(FileStr.Length - 5)
            End If
        Else
            If PrintOpt.RdSpec.Checked = True Then
                ' Bills can end with a page break followed by "<br>", so the "<br>" is removed
                ' first; then the page-break heading, if it is now at the end of the text, is
                ' removed too.
                If FileStr.IndexOf("<br>", FileStr.Length - 4) <> -1 Then
                    FileStr = FileStr.Remove(FileStr.Length - 4)
                End If
                Param = "<h1 class=PAGEBREAK></h1>"
                If FileStr.IndexOf(Param, FileStr.Length - Param.Length) <> -1 Then
                    FileStr = FileStr.Remove(FileStr.Length - Param.Length)
                End If
            End If
        End If
        PrntFileName = "Bill." & IIf(PrintOpt.RdSpec.Checked = True, "htm", "Txt")

    End Sub
    ''' <summary>
    ''' Fills an HTML bill template for bill BId and appends it to FileStr. iPage 2 uses the
    ''' full-page template with room for 20 particulars, any other value the half-page one with 6.
    ''' Company and party details come from GetCompAndAssDet, bill header and totals from
    ''' single-field GetValue queries on BillMast, and the particulars from BillDet; each ?name?
    ''' placeholder is replaced by text, and tag-delimited blocks are kept or dropped by SetBillVar.
    ''' </summary>
    Public Sub SpclBillPrnt(ByVal iBill As Integer, ByVal iPage As Integer, ByVal BId As Integer)
        Dim OutStr As String = ""
        Dim TermsStr, AddStr, PerStr, TermTmp, AddVal, PerVal, Param, InvNo, BDate, PertPre, Pert1, Pert2, PageTitle, PertSelYr As String
        Dim AddFlg, ServiceTaxFlg As Boolean
        Dim AdddOthAmt, ServiceTax, ServiceTaxRt, GrsAmt, LessOthAmt, RndOffAmt, NetAmt, PertAmt As Double
        Dim BillTmplt As String = System.IO.File.ReadAllText(eSUPPORTPATH & "\BILLFORM" & IIf(iPage = 2, "\FINVOICE.htm", "\HINVOICE.htm"))
        Dim mstr As OleDb.OleDbCommand
        Dim rdr As OleDb.OleDbDataReader
        Dim i, pertcnt, PartyId As Integer
        Dim ZeroCnt As Integer
        Dim AddPartyDet() As String
        Dim PerData1() As Object
        Dim DetFlag As Boolean = True
        Dim CompInfo() As String


        CompInfo = GetCompAndAssDet(1)
        OutStr = BillTmplt
        ' The logo placeholder gets a file name chosen by InvLogoType 1, 2 or 3; any other value
        ' leaves it empty.
        If InvLogoType = 1 Then
            OutStr = OutStr.Replace("?logo?", "CA_logo.JPG")
        ElseIf InvLogoType = 2 Then
            OutStr = OutStr.Replace("?logo?", "Advocate.JPG")
        ElseIf InvLogoType = 3 Then
            OutStr = OutStr.Replace("?logo?", "CS_LOGO.jpg")
        Else
            OutStr = OutStr.Replace("?logo?", "")
        End If
        ' An empty BTITLE gives an empty title; the fallback text is used only if the replace
        ' itself fails.
        Try
            OutStr = OutStr.Replace("?btitle?", CompInfo(20))
        Catch
            OutStr = OutStr.Replace("?btitle?", "PROFESSIONAL BILL")
        End Try
        OutStr = OutStr.Replace("?compnm?", CompInfo(0))
        OutStr = OutStr.Replace("?prof?", CompInfo(1))
        PerStr = CompInfo(2).TrimEnd()
        If CompInfo(3).Trim <> "" Then
            PerStr = PerStr & ", " & Trim(CompInfo(3))
        End If
        OutStr = OutStr.Replace("?add12?", PerStr)
        PerStr = Trim(CompInfo(4))
        If CompInfo(5).Trim <> "" Then
            PerStr = PerStr & ", " & Trim(CompInfo(5))
        End If
        ' The pin is left out when blank or "0"; city follows area after a comma.
        If CompInfo(6).Trim <> "" And CompInfo(6).Trim <> "0" Then
            PerStr = PerStr & "-" & Trim(CompInfo(6))
        End If
        OutStr = OutStr.Replace("?citypin?", PerStr)
        PerStr = ""
        If CompInfo(7).Trim <> "" Or CompInfo(8).Trim <> "" Or CompInfo(9).Trim <> "" Then
            If CompInfo(7).Trim <> "" Then
                PerStr = "Phone : " & Trim(CompInfo(7))
            End If
            If CompInfo(8).Trim <> "" Then
                PerStr = PerStr & " Fax : " & Trim(CompInfo(8))
            End If
            If CompInfo(9).Trim <> "" Then
                PerStr = PerStr & " Mobile : " & Trim(CompInfo(9))
            End If
        End If
        OutStr = OutStr.Replace("?phonefax?", PerStr)
        ' The bill's party id selects the Assessee row printed as the customer.
        PartyId = GetValue(MDIBill.MastCn, "select PartyId from BillMast where TabId = " & BId, True)
        AddPartyDet = GetCompAndAssDet(2, PartyId)
        OutStr = OutStr.Replace("?custnm?", AddPartyDet(0))
        OutStr = OutStr.Replace("?add1?", AddPartyDet(1))
        OutStr = OutStr.Replace("?add2?", AddPartyDet(2))
        OutStr = OutStr.Replace("?area?", AddPartyDet(3))
        OutStr = OutStr.Replace("?citycustpin?", AddPartyDet(4) & IIf(AddPartyDet(5).ToString.Trim = "" Or AddPartyDet(5).ToString.Trim = "0", "", "-" & AddPartyDet(5).ToString.Trim))
        OutStr = OutStr.Replace("?fileno?", AddPartyDet(6))
        Try
            ' GSTIN is shown when present, PAN only when GSTIN is blank, otherwise nothing.
            OutStr = OutStr.Replace("?pgstin?", IIf(AddPartyDet(7) <> "", "GSTIN : " & AddPartyDet(7), IIf(AddPartyDet(9) <> "", "PAN : " & AddPartyDet(9), "")))
        Catch
            OutStr = OutStr.Replace("?pgstin?", "")
        End Try
        Try
            OutStr = OutStr.Replace("?pplace?", IIf(AddPartyDet(8) <> "", "POS : " & AddPartyDet(8), ""))
        Catch
            OutStr = OutStr.Replace("?pplace?", "")
        End Try

        InvNo = GetValue(MDIBill.MastCn, "select BNo from BillMast where TabId = " & BId, True)
        InvNo = GetInvNo(InvNo)
        OutStr = OutStr.Replace("?billno?", InvNo)
        BDate = GetValue(MDIBill.MastCn, "select BDate from BillMast where TabId = " & BId, True)
        OutStr = OutStr.Replace("?billdate?", GetDateInEntryFormat(BDate, True))

        'Show or hide the CGST,SGST AND IGST Values depend on TAxDetails
        Try
            ' DetFlag selects the CGST/SGST/IGST layout when the bill date falls inside the fixed
            ' range given to IsDateBetween, and the service tax layout otherwise; it starts True,
            ' so an error here keeps the GST layout.
            If IsDateBetween(GetDateInEntryFormat(BDate, True), "01/07/2017", "01/07/2025", True) = True Then
                DetFlag = True
            Else
                DetFlag = False
            End If
        Catch
        End Try
        PerData1 = GetHtmTableInfo(OutStr, "<PertStart>", "</PertStart>")
        mstr = New OleDb.OleDbCommand("Select * from BillDet where BId = " & BId, MDIBill.MastCn)
        pertcnt = 1
        rdr = mstr.ExecuteReader()
        Do While rdr.Read
            ' And binds tighter than Or, so the test reads (up to 6 rows on a half page) or (up to
            ' 20 rows on a full page); later particulars end the loop and are not printed.
            If pertcnt <= 6 And iPage = 1 Or pertcnt <= 20 And iPage = 2 Then
                ' Placeholders are numbered per row, such as ?srn1? and ?pertval1?; pertcnt fills
                ' slot 1 first.
                OutStr = OutStr.Replace("?srn" & pertcnt & "?", pertcnt)
                Pert1 = GetValue(MDIBill.MastCn, "Select Pert1 from BillPert where TabId = " & rdr("PertId"), True)
                Pert2 = GetValue(MDIBill.MastCn, "Select Pert2 from BillPert where TabId = " & rdr("PertId"), True)
                If Pert2.Trim <> "" Then
                    Pert1 = Pert1 & "<br>" & Pert2
                End If
                OutStr = OutStr.Replace("?pertval" & pertcnt & "?", Pert1)
                ' An asterisk marks particulars whose STxAppl is "YES".
                OutStr = OutStr.Replace("?sap" & pertcnt & "?", IIf(rdr("STxAppl") = "YES", "*", HtmlSpace(1)))
                ' SelYr 1 prefixes FY, 2 prefixes AY and 3 indents with spaces; any other value
                ' leaves this row's ?selyrN? placeholder in the page.
                Select Case rdr("SelYr")
                    Case 1 : OutStr = OutStr.Replace("?selyr" & pertcnt & "?", "FY" & HtmlSpace(1) & rdr("YrDesc"))
                    Case 2 : OutStr = OutStr.Replace("?selyr" & pertcnt & "?", "AY" & HtmlSpace(1) & rdr("YrDesc"))
                    Case 3 : OutStr = OutStr.Replace("?selyr" & pertcnt & "?", HtmlSpace(3) & rdr("YrDesc"))
                End Select
                OutStr = OutStr.Replace("?pertamt" & pertcnt & "?", Transform(rdr("PertAmt"), "999999999.99"))
            Else
                Exit Do
            End If
            pertcnt = pertcnt + 1
        Loop
        ' Empties the numbered placeholders of unused rows so they do not appear in the output.
        Do While pertcnt <= 6 And iPage = 1 Or pertcnt <= 20 And iPage = 2
            OutStr = OutStr.Replace("?srn" & pertcnt & "?", "")
            OutStr = OutStr.Replace("?pertval" & pertcnt & "?", "")
            OutStr = OutStr.Replace("?sap" & pertcnt & "?", "")
            OutStr = OutStr.Replace("?selyr" & pertcnt & "?", "")
            OutStr = OutStr.Replace("?pertamt" & pertcnt & "?", "")
            pertcnt = pertcnt + 1
        Loop

        ' ServiceTaxRt receives the BTotTax value and ServiceTax the BSTxRate value: below,
        ' ServiceTaxRt is printed as the tax amount and ServiceTax inside the percentage label.
        GrsAmt = Val(GetValue(MDIBill.MastCn, "select BTotal from BillMast where TabId = " & BId, True))
        ServiceTaxRt = Val(GetValue(MDIBill.MastCn, "select BTotTax from BillMast where TabId = " & BId, True))
        ServiceTax = Val(GetValue(MDIBill.MastCn, "select BSTxRate from BillMast where TabId = " & BId, True))
        AdddOthAmt = Val(GetValue(MDIBill.MastCn, "select BAddAmt from BillMast where TabId = " & BId, True))
        LessOthAmt = Val(GetValue(MDIBill.MastCn, "select BLessAmt from BillMast where TabId = " & BId, True))
        RndOffAmt = Val(GetValue(MDIBill.MastCn, "select BRndoff from BillMast where TabId = " & BId, True))
        NetAmt = Val(GetValue(MDIBill.MastCn, "select BNetAmt from BillMast where TabId = " & BId, True))
        ZeroCnt = 0
        Dim Rem1 As String = GetValue(MDIBill.MastCn, "select Rem1 from BillMast where TabId = " & BId, True).Trim
        Dim Rem2 As String = GetValue(MDIBill.MastCn, "select Rem2 from BillMast where TabId = " & BId, True).Trim
        ' The gross line is kept only when it is positive and some tax or adjustment follows.
        ' Otherwise a half page without remarks drops the block, a half page with remarks keeps it
        ' and blanks ?addition? and ?addamt? so the later replacements find nothing, and a full
        ' page drops it and counts one missing line.
        If GrsAmt > 0 And (ServiceTaxRt <> 0 Or AdddOthAmt <> 0 Or LessOthAmt <> 0 Or RndOffAmt <> 0) Then
            SetBillVar(OutStr, "<GrsStart>", "</GrsStart>", "?grsamt?", GrsAmt, False)
        Else
            If iPage = 1 Then
                If Rem1 = "" And Rem2 = "" Then
                    SetBillVar(OutStr, "<GrsStart>", "</GrsStart>", "?grsamt?", 0, False)
                Else
                    OutStr = OutStr.Replace("?grsamt?", Transform(GrsAmt, "999999999.99"))
                    OutStr = OutStr.Replace("?addition?", "")
                    OutStr = OutStr.Replace("?addamt?", "")
                End If

            Else

                SetBillVar(OutStr, "<GrsStart>", "</GrsStart>", "?grsamt?", 0, False)
                ZeroCnt = ZeroCnt + 1
            End If
        End If
        'TAX DETIALS

        If DetFlag = True Then
            Dim servTaxVal As String = ""
            Dim serttaxNm As String = ""
            ' The same state string for party and company, both carrying the code suffix, splits
            ' the tax into CGST and SGST at half the rate and half the amount each; otherwise the
            ' full rate and amount show as IGST. Example rate 18 and tax 180: CGST and SGST each
            ' show 9.00% and 90.00.
            If AddPartyDet(8).Trim.ToUpper = CompInfo(19).Trim.ToUpper Then
                servTaxVal &= "*CGST (" & Transform(ServiceTax / 2, "99.99") & "%)<br>"
                servTaxVal &= "*SGST (" & Transform(ServiceTax / 2, "99.99") & "%)<br>"
                serttaxNm &= Transform(ServiceTaxRt / 2, "999999999.99").ToString & "<br>"
                serttaxNm &= Transform(ServiceTaxRt / 2, "999999999.99").ToString & "<br>"
            Else
                servTaxVal &= "*IGST (" & Transform(ServiceTax, "99.999") & "%)<br>"
                serttaxNm &= Transform(ServiceTaxRt, "999999999.99").ToString & "<br>"
            End If

            ' A string value makes SetBillVar's numeric comparison throw and its catch keeps the
            ' block, so in GST mode the ServTx block is filled whatever the amounts.
            SetBillVar(OutStr, "<ServTx>", "</ServTx>", "?servtxamt?", serttaxNm, False)
            SetBillVar(OutStr, "<ServTx>", "</ServTx>", "?servtxrt?", servTaxVal, False)
        Else
            ' Numeric values here: the block is dropped when the tax amount is not positive.
            SetBillVar(OutStr, "<ServTx>", "</ServTx>", "?servtxamt?", ServiceTaxRt, False)
            SetBillVar(OutStr, "<ServTx>", "</ServTx>", "?servtxrt?", ServiceTax, False)
        End If


        ' Add and less blocks appear only for positive amounts; round off and net amount pass
        ' ChkNotZero, so negative values are shown too.
        SetBillVar(OutStr, "<AddOth>", "</AddOth>", "?addamt?", AdddOthAmt, False)
        SetBillVar(OutStr, "<LessOth>", "</LessOth>", "?lessamt?", LessOthAmt, False)
        SetBillVar(OutStr, "<RndOff>", "</RndOff>", "?rndoffamt?", RndOffAmt, True)
        SetBillVar(OutStr, "<NetAmt>", "</NetAmt>", "?netamt?", NetAmt, True)
        OutStr = OutStr.Replace("?amtwords?", ConvAmtText((NetAmt)))
        OutStr = OutStr.Replace("?rem1?", Rem1)
        OutStr = OutStr.Replace("?rem2?", Rem2)

        ' Terms TC1 and TC2 are always used and TC3 to TC5 only on the full page; "<br>" goes only
        ' between two non-blank parts.
        TermsStr = CompInfo(11)
        TermsStr += IIf(TermsStr.Trim <> "" And CompInfo(12).Trim <> "", "<br>", "") & CompInfo(12)
        If iPage = 2 Then
            TermsStr += IIf(TermsStr.Trim <> "" And CompInfo(13).Trim <> "", "<br>", "") & CompInfo(13)
            TermsStr += IIf(TermsStr.Trim <> "" And CompInfo(14).Trim <> "", "<br>", "") & CompInfo(14)
            TermsStr += IIf(TermsStr.Trim <> "" And CompInfo(15).Trim <> "", "<br>", "") & CompInfo(15)
        End If

        'BILLDETAILS
        AddStr = ""
        ' AddStr collects the labels and PerStr the amounts for the ?addition? and ?addamt?
        ' placeholders, one "<br>"-ended line each, and ZeroCnt counts every line left out.
        PerStr = ""
        If ServiceTaxRt > 0 Then
            If DetFlag = True Then
                If AddPartyDet(8).Trim.ToUpper = CompInfo(19).Trim.ToUpper Then
                    AddStr = AddStr + "*CGST (" & Transform(ServiceTax / 2, "99.99") & "%)<br>"
                    AddStr = AddStr & "*SGST (" & Transform(ServiceTax / 2, "99.99") & "%)<br>"
                    PerStr = PerStr & Transform(ServiceTaxRt / 2, "999999999.99").ToString & "<br>"
                    PerStr = PerStr & Transform(ServiceTaxRt / 2, "999999999.99").ToString & "<br>"
                Else
                    AddStr = AddStr + "*IGST (" & Transform(ServiceTax, "99.999") & "%)<br>"
                    PerStr = PerStr & Transform(ServiceTaxRt, "999999999.99").ToString & "<br>"
                End If
            Else
                AddStr = AddStr + "*Service Tax(" & Transform(ServiceTax, "99.999") & "%)<br>"
                PerStr = Transform(ServiceTaxRt, "999999999.99").ToString & "<br>"
            End If
        Else
            ZeroCnt = ZeroCnt + 1
        End If
        If AdddOthAmt > 0 Then
            AddStr = AddStr & "Add (if any)<br>"
            PerStr = PerStr & Transform(AdddOthAmt, "999999999.99").ToString & "<br>"
        Else
            ZeroCnt = ZeroCnt + 1
        End If

        If LessOthAmt > 0 Then
            AddStr = AddStr & "Less (if any)<br>"
            PerStr = PerStr & Transform(LessOthAmt, "999999999.99").ToString & "<br>"
        Else
            ZeroCnt = ZeroCnt + 1
        End If

        If RndOffAmt <> 0 Then
            AddStr = AddStr & "Round off<br>"
            PerStr = PerStr & Transform(RndOffAmt, "999999999.99").ToString & "<br>"
        Else
            ZeroCnt = ZeroCnt + 1
        End If
        OutStr = OutStr.Replace("?addition?", AddStr)
        OutStr = OutStr.Replace("?addamt?", PerStr)

        AddStr = ""
        ' Blank lines placed before the registration numbers: one when nothing was left out, else
        ' one per missing line, at most three. Example: no add, less or round off gives three
        ' "<br>".
        If ZeroCnt = 0 Then
            AddStr = AddStr & "<br>"
        Else
            For i = 1 To IIf(ZeroCnt > 3, 3, ZeroCnt)
                AddStr = AddStr & "<br>"
            Next
        End If
        If DetFlag = True Then
            ' A value of exactly 10 characters in the GSTIN slot is labelled PAN, any other
            ' non-blank value GSTIN.
            If CompInfo(18).Trim.Trim.Length = 10 Then
                AddStr += IIf(CompInfo(18).ToString.TrimEnd() = "", "", "PAN : " & CompInfo(18))
            Else
                AddStr += IIf(CompInfo(18).ToString.TrimEnd() = "", "", "GSTIN : " & CompInfo(18))
            End If
            AddStr = AddStr + IIf(CompInfo(19).ToString.TrimEnd() = "", "", "<br>STATE : " & CompInfo(19))
            OutStr = OutStr.Replace("?stxno?", AddStr)
        Else
            ' Outside the GST range only the SERVNO number is printed.
            AddStr += IIf(CompInfo(16).ToString.TrimEnd() = "", "", "Service Tax No. " & CompInfo(16))
            OutStr = OutStr.Replace("?stxno?", AddStr)
        End If

        OutStr = OutStr.Replace("?termc?", TermsStr)
        OutStr = OutStr.Replace("?signauth?", CompInfo(17).ToString.Trim())

        ' Page layout: a half-page bill gets a page break after every even-numbered bill unless
        ' two copies are printed, a full-page bill always gets one, and otherwise four "<br>"
        ' separate it from the next bill on the same page.
        FileStr = FileStr & OutStr
        If iPage = 1 And iBill Mod 2 = 0 And PrintOpt.RdBillTwo.Checked = False Then
            FileStr += PAGEBREAK()
            FileStr += "<br>"
        ElseIf iPage = 2 Then
            FileStr += PAGEBREAK()
            FileStr += "<br>"
        Else
            FileStr += "<br>"
            FileStr += "<br>"
            FileStr += "<br>"
            FileStr += "<br>"
        End If
        ' The two-copies option appends the same bill a second time and then a page break, giving
        ' one page per bill.
        If PrintOpt.RdBillTwo.Checked = True Then
            FileStr = FileStr & OutStr
            FileStr += PAGEBREAK()
            FileStr += "<br>"
        End If
        iBill = iBill + 1
    End Sub

    ''' <summary>
    ''' Rewrites one optional block of WrtTxt. GetHtmTableInfo's element 1 is used as the block
    ''' between StTag and EndTag, and elements 2 and 3 as the text around it. If ReplVal qualifies,
    ''' ReplTag inside the block is replaced, numbers through Transform to 12 characters; if not,
    ''' the block becomes empty. Returns True only when the block was found and kept.
    ''' </summary>
    Public Function SetBillVar(ByRef WrtTxt As String, ByVal StTag As String, ByVal EndTag As String, ByVal ReplTag As String, ByVal ReplVal As Object, Optional ByVal ChkNotZero As Boolean = False) As Boolean
        Dim InfArr() = GetHtmTableInfo(WrtTxt, StTag, EndTag)
        Dim WStr As String = ""
        Dim ChkFlg = False
        Try
            ' With ChkNotZero any non-zero value qualifies, e.g. a round off of -0.40; without it
            ' only values above zero do. A value that cannot be compared with 0, such as text,
            ' throws and the catch lets it qualify.
            If ChkNotZero And ReplVal <> 0 Then
                ChkFlg = True
            ElseIf ReplVal > 0 Then
                ChkFlg = True
            End If
        Catch
            ChkFlg = True
        End Try

        If ChkFlg = True Then
            If Not IsNothing(InfArr(1)) Then
                WStr = InfArr(1)
                If IsNumeric(ReplVal) Then
                    WStr = WStr.Replace(ReplTag, Transform(ReplVal, "999999999.99"))
                Else
                    WStr = WStr.Replace(ReplTag, ReplVal)
                End If
            End If
        End If

        ' When the tags are not found, WrtTxt is left as it was and False is returned.
        If Not IsNothing(InfArr(1)) Then
            WrtTxt = InfArr(2) & WStr & InfArr(3)
            If WStr <> "" Then
                Return True
            End If
        End If
        Return False
    End Function
    ''' <summary>
    ''' Builds a boxed 78-character text bill for BId in the AutoAdd list and then sends it through
    ''' PLine: company header, party and bill details, a particulars table padded to a fixed height,
    ''' totals, amount in words, terms and signature line. iPage 1 gives 5 table rows and any other
    ''' value 33; TC3 to TC5 appear only when iPage is 2. RCopy 2 prints the bill a second time by
    ''' calling itself with RCopy 1.
    ''' </summary>
    Public Sub StndBillPrnt(ByVal iBill As Integer, ByVal iPage As Integer, ByVal BId As Integer, ByVal RCopy As Integer)
        Dim CInfo() As String
        Dim WrkStr As String
        Dim mstr As OleDb.OleDbCommand
        Dim rdr As OleDb.OleDbDataReader
        Dim i, pertcnt As Integer
        Dim AssesInfo() As String
        Dim ZeroCnt As Object
        Dim GrsAmt, LessOthAmt, NetAmt, RndOffAmt, ServiceTaxRt, ServiceTax, AdddOthAmt As Double
        Dim Pert1, Pert2 As String
        Dim FstLine As String
        Dim InvNo, BDate As String
        Dim PartyId As Int32
        Dim AutoAdd() As Object
        Dim RowNum As Integer
        Dim CheckFlag As Boolean

        ' Starting the list from Nothing leaves slot 0 empty; printing later starts at index 1.
        StrAdd(AutoAdd, "+----------------------------------------------------------------------------+")

        CInfo = GetCompAndAssDet(1)
        WrkStr = Trim(CInfo(0))

        If DwidthOn.Trim <> "" And DwidthOff.Trim <> "" Then
            StrAdd(AutoAdd, "|" & DwidthOn & Boldon & padcentre(WrkStr, 38) & BoldOff & DwidthOff & "|")

        Else
            StrAdd(AutoAdd, "|" & Boldon & padcentre(WrkStr, 76) & BoldOff & "|")
        End If

        If CInfo(1).Trim <> "" Then
            StrAdd(AutoAdd, "|" & Boldon & padcentre((Trim(CInfo(1))), 76) & BoldOff & "|")

        End If
        WrkStr = CInfo(2)
        If CInfo(3).Trim <> "" Then WrkStr = WrkStr & ", " & Trim(CInfo(3))
        StrAdd(AutoAdd, "|" & padcentre(WrkStr, 76) & "|")

        WrkStr = Trim(CInfo(4))
        If CInfo(5).Trim <> "" Then WrkStr = WrkStr & ", " & Trim(CInfo(5))
        If CInfo(6).Trim <> "" And CInfo(6).Trim <> "0" Then WrkStr = WrkStr & "-" & Trim(CInfo(6))
        StrAdd(AutoAdd, "|" & padcentre(WrkStr, 76) & "|")

        WrkStr = ""
        If CInfo(7).Trim <> "" Or CInfo(8).Trim <> "" Or CInfo(9).Trim <> "" Then

            If CInfo(7).Trim <> "" Then WrkStr = "Phone: " & Trim(CInfo(7))
            If CInfo(8).Trim <> "" Then WrkStr = WrkStr & " Fax: " & Trim(CInfo(8))
            If CInfo(9).Trim <> "" Then WrkStr = WrkStr & " Mobile: " & Trim(CInfo(9))
        End If
        StrAdd(AutoAdd, "|" & padcentre(WrkStr, 76) & "|")

        StrAdd(AutoAdd, "+------------------------------------------------+---------------------------+")
        WrkStr = "| To : "
        PartyId = GetValue(MDIBill.MastCn, "select PartyId from BillMast where TabId = " & BId, True)
        AssesInfo = GetCompAndAssDet(2, PartyId)

        ' Party lines use a 35-character field plus spaces so the right-hand bill box always
        ' starts at the same column.
        WrkStr = WrkStr & Boldon & padright(AssesInfo(0), 35, " ") & BoldOff
        WrkStr = WrkStr & "       |"
        WrkStr = WrkStr & "     " & Boldon & "PROFESSIONAL BILL" & BoldOff & "     |"
        StrAdd(AutoAdd, WrkStr)


        WrkStr = "|      "
        WrkStr = WrkStr & padright(Trim(AssesInfo(1)), 35, " ")
        WrkStr = WrkStr & "       |"
        WrkStr = WrkStr & "---------------------------|"

        StrAdd(AutoAdd, WrkStr)

        WrkStr = "|      "
        WrkStr = WrkStr & padright(Trim(AssesInfo(2)), 35, " ")
        WrkStr = WrkStr & "       | "
        InvNo = GetValue(MDIBill.MastCn, "select BNo from BillMast where TabId = " & BId, True)
        InvNo = GetInvNo(InvNo)
        WrkStr = WrkStr & "Bill No.   : " & padright((InvNo), 12, " ") & " |"

        StrAdd(AutoAdd, WrkStr)

        WrkStr = "|      "
        WrkStr = WrkStr & padright(Trim(AssesInfo(3)), 35, " ")

        WrkStr = WrkStr & "       | "
        BDate = GetValue(MDIBill.MastCn, "select BDate from BillMast where TabId = " & BId, True)
        WrkStr += "Date       : " + GetDateInEntryFormat(BDate, True) + "   |"
        StrAdd(AutoAdd, WrkStr)

        WrkStr = "|      "
        ' City and pin are joined with "-" unless the pin is blank or "0".
        WrkStr = WrkStr & padright(Trim(AssesInfo(4) & IIf(AssesInfo(5).ToString.Trim = "" Or AssesInfo(5).ToString.Trim = "0", "", "-" & AssesInfo(5).ToString.Trim)), 35, " ")
        WrkStr = WrkStr & "       | "
        ' File No. is shown only when the party has one; otherwise 26 spaces keep the right border
        ' in place.
        If AssesInfo(6).Trim <> "" Then
            WrkStr = WrkStr & "File No.   : " & padright(AssesInfo(6), 13, " ") & "|"
        Else
            WrkStr = WrkStr & Space(26) & "|"
        End If
        StrAdd(AutoAdd, WrkStr)

        StrAdd(AutoAdd, "+----+-------------------------------------------+------------+--------------+")
        StrAdd(AutoAdd, "| Sr.| Being the Charges for services rendered   |    Year    |  Amount(Rs.) |")
        StrAdd(AutoAdd, "+----+-------------------------------------------+------------+--------------+")

        pertcnt = 1
        ' ZeroCnt counts table lines used, starting at 1; it drives the filler rows below.
        ZeroCnt = 1
        mstr = New OleDb.OleDbCommand("Select * from BillDet where BId = " & BId, MDIBill.MastCn)
        rdr = mstr.ExecuteReader()
        i = 1
        Do While rdr.Read
            ' The mask "99." has no decimals, so the serial number is formatted whole and
            ' right-aligned in 3 characters, e.g. 1 becomes "  1".
            WrkStr = "|" & Transform(i, "99.")
            WrkStr = WrkStr & " | "
            Pert1 = GetValue(MDIBill.MastCn, "Select Pert1 from BillPert where TabId = " & rdr("PertId"), True)
            Pert2 = GetValue(MDIBill.MastCn, "Select Pert2 from BillPert where TabId = " & rdr("PertId"), True)


            ' The particular's first line gets 40 characters, followed by "*" when STxAppl is
            ' "YES".
            WrkStr = WrkStr & padright(Pert1, 40, " ")
            WrkStr = WrkStr & IIf(rdr("STxAppl") = "YES", "*", " ") & " |"
            Select Case rdr("SelYr")
                Case 1 : WrkStr = WrkStr & "FY " & rdr("YrDesc")
                Case 2 : WrkStr = WrkStr & "AY " & rdr("YrDesc")
                Case 3 : WrkStr = WrkStr & "   " & rdr("YrDesc")
            End Select
            WrkStr = WrkStr & "| "
            WrkStr = WrkStr & Transform(rdr("PertAmt"), "999999999.99")
            WrkStr = WrkStr & " |"
            ZeroCnt = ZeroCnt + 1
            StrAdd(AutoAdd, WrkStr)

            ' A non-blank Pert2 takes its own table line and counts toward the row total.
            If Pert2.Trim <> "" Then
                WrkStr = "|" & Space(3)
                WrkStr = WrkStr & " | "
                WrkStr = WrkStr & padright(Pert2, 40, " ")
                WrkStr = WrkStr & "  | "
                WrkStr = WrkStr & Space(10)
                WrkStr = WrkStr & " | "
                WrkStr = WrkStr & Space(12)
                WrkStr = WrkStr & " |"
                ZeroCnt = ZeroCnt + 1
                StrAdd(AutoAdd, WrkStr)
            End If
            pertcnt = pertcnt + 1
            i = i + 1
        Loop
        ' Blank rows are added until ZeroCnt passes RowNum, so the table has at least RowNum rows.
        ' Example on a half page: two particulars, one with a second line, leave ZeroCnt at 4, so
        ' two blank rows bring the table to five lines.
        RowNum = IIf(iPage = 1, 5, 33)
        Do While ZeroCnt <= RowNum
            WrkStr = "|" & Space(3)
            WrkStr = WrkStr & " | "
            WrkStr = WrkStr & Space(40)
            WrkStr = WrkStr & "  | "
            WrkStr = WrkStr & Space(10)
            WrkStr = WrkStr & " | "
            WrkStr = WrkStr & Space(12)
            WrkStr = WrkStr & " |"
            StrAdd(AutoAdd, WrkStr)
            ZeroCnt = ZeroCnt + 1
        Loop
        StrAdd(AutoAdd, "+----+-------------------------------------------+------------+--------------+")

        ' ChkCnt counts total lines left out; the same number of blank lines is added before the
        ' footer so the box keeps its height.
        Dim ChkCnt As Integer = 0
        GrsAmt = Val(GetValue(MDIBill.MastCn, "select BTotal from BillMast where TabId = " & BId, True))
        If GrsAmt > 0 Then
            WrkStr = "|" & Space(49)
            WrkStr = WrkStr & "Gross Total :"
            WrkStr = WrkStr & Space(2)
            WrkStr = WrkStr & Transform(GrsAmt, "99999999.99")
            WrkStr = WrkStr & " |"
            StrAdd(AutoAdd, WrkStr)
        Else
            ChkCnt = ChkCnt + 1
        End If

        ServiceTaxRt = Val(GetValue(MDIBill.MastCn, "select BTotTax from BillMast where TabId = " & BId, True))

        ' The BTotTax value is the amount printed here and the BSTxRate value the rate in the
        ' label.
        If ServiceTaxRt > 0 Then
            WrkStr = "|" & Space(39)
            WrkStr = WrkStr & "*Service Tax"
            ServiceTax = Val(GetValue(MDIBill.MastCn, "select BSTxRate from BillMast where TabId = " & BId, True))
            WrkStr = WrkStr & "(" & Transform((ServiceTax), "999.99") & "%) :"
            WrkStr = WrkStr & Space(2)
            WrkStr = WrkStr & Transform(ServiceTaxRt, "99999999.99")
            WrkStr = WrkStr & " |"
            StrAdd(AutoAdd, WrkStr)
        Else
            ChkCnt = ChkCnt + 1
        End If

        AdddOthAmt = Val(GetValue(MDIBill.MastCn, "select BAddAmt from BillMast where TabId = " & BId, True))
        If AdddOthAmt <> 0 Then
            WrkStr = "|" & Space(50)
            WrkStr = WrkStr & "   Add Any :"
            WrkStr = WrkStr & Space(2)
            WrkStr = WrkStr & Transform(AdddOthAmt, "99999999.99")
            WrkStr = WrkStr & " |"
            StrAdd(AutoAdd, WrkStr)


        Else
            ChkCnt = ChkCnt + 1
        End If
        LessOthAmt = Val(GetValue(MDIBill.MastCn, "select BLessAmt from BillMast where TabId = " & BId, True))
        If LessOthAmt <> 0 Then
            WrkStr = "|" & Space(50)
            WrkStr = WrkStr & "  Less Any :"
            WrkStr = WrkStr & Space(2)
            WrkStr = WrkStr & Transform(LessOthAmt, "99999999.99")
            WrkStr = WrkStr & " |"
            StrAdd(AutoAdd, WrkStr)
        Else
            ChkCnt = ChkCnt + 1
        End If
        RndOffAmt = Val(GetValue(MDIBill.MastCn, "select BRndoff from BillMast where TabId = " & BId, True))
        If RndOffAmt <> 0 Then
            WrkStr = "|" & Space(50)
            WrkStr = WrkStr & "   Rnd off :"
            WrkStr = WrkStr & Space(2)
            WrkStr = WrkStr & Transform(RndOffAmt, "99999999.99")
            WrkStr = WrkStr & " |"
            StrAdd(AutoAdd, WrkStr)

        Else
            ChkCnt = ChkCnt + 1
        End If
        NetAmt = Val(GetValue(MDIBill.MastCn, "Select BNetAmt from BillMast where TabId = " & BId, True))

        ' Amount words longer than 51 characters are split: the first 50 with a hyphen on a line
        ' of their own, and the rest, after a hyphen, beside the total. The extra line is offset
        ' by lowering ChkCnt by one.
        WrkStr = ConvAmtText(NetAmt)
        If Len(WrkStr) > 51 Then
            StrAdd(AutoAdd, "| " & WrkStr.Substring(0, 50) & "-" & Space(23) & " |")
            WrkStr = "| " & padright("-" & WrkStr.Substring(50), 50, " ")
            WrkStr = WrkStr & "    Total : " & Transform(NetAmt, "999999999.99") & " |"
            ChkCnt = ChkCnt - 1

        Else
            WrkStr = "| " & padright(WrkStr, 51, " ")
            WrkStr = WrkStr & "   Total : " & Transform(NetAmt, "999999999.99") & " |"
        End If
        StrAdd(AutoAdd, WrkStr)

        StrAdd(AutoAdd, "+-------------------------------------------------------------+--------------+")
        ' TC1 and TC2 are printed on every bill, TC3 to TC5 only on the full page and only when
        ' non-blank.
        StrAdd(AutoAdd, "|" & padright(Trim(CInfo(11)), 66, " ") & " E.& O.E. |")
        StrAdd(AutoAdd, "|" & padright(Trim(CInfo(12)), 66, " ") & "          |")

        If iPage = 2 Then
            If CInfo(13).Trim <> "" Then

                StrAdd(AutoAdd, "|" & padright(Trim(CInfo(13)), 76, " ") & "|")
            End If
            If CInfo(14).Trim <> "" Then

                StrAdd(AutoAdd, "|" & padright(Trim(CInfo(14)), 76, " ") & "|")
            End If
            If CInfo(15).Trim <> "" Then
                StrAdd(AutoAdd, "|" & padright(Trim(CInfo(15)), 76, " ") & "|")
            End If
        End If

        ' The service tax number is printed only when SERVNO is non-blank; the signature text is
        ' right-aligned in 49 characters either way.
        If CInfo(16).Trim <> "" Then
            WrkStr = "|Serv. Tax No : " & padright(Trim(CInfo(16)), 12, " ") & padleft("For, " & Trim(CInfo(0)), 49, " ") & "|"
        Else
            WrkStr = "|               " & Space(12) & padleft("For, " & Trim(CInfo(0)), 49, " ") & "|"
        End If
        StrAdd(AutoAdd, WrkStr)


        For i = 0 To ChkCnt - 1
            StrAdd(AutoAdd, "| " & padleft(" ", 74, " ") & " |")
        Next
        If ServiceTaxRt > 0 Then
            StrAdd(AutoAdd, "|" & padright("* - Service Taxable Amount ", 76, " ") & "|")
        Else
            StrAdd(AutoAdd, "|" & padright(" ", 76, " ") & "|")
        End If

        StrAdd(AutoAdd, "+----------------------------------------------------------------------------+")


        ' Starts at 1 because slot 0 of the list was never filled.
        For RowNum = 1 To AutoAdd.Length - 1
            PLine(AutoAdd(RowNum))
        Next

        ' Text page breaks follow the same pattern as the HTML bill: after every second half-page
        ' bill unless two copies are printed, after every full-page bill, else one blank line
        ' between bills.
        If iPage = 1 And iBill Mod 2 = 0 And PrintOpt.RdBillTwo.Checked = False Then
            GetPageBreak(True)
        ElseIf iPage = 2 Then
            GetPageBreak(True)
        Else
            PLine(" ")
        End If

        ' The second copy re-reads everything from the database; on a half page a page break then
        ' follows the pair.
        If RCopy = 2 Then
            StndBillPrnt(iBill, iPage, BId, 1)
            If iPage = 1 Then
                GetPageBreak(True)
            End If
        End If
        iBill = iBill + 1
    End Sub
    ''' <summary>
    ''' Writes a boxed text cash or bank receipt for BId straight into FileStr through PLine. RCopy
    ''' 2 prints a second copy by calling itself with RCopy 1.
    ''' </summary>
    Public Sub StndRecieptlPrnt(ByVal RCopy As Integer, ByVal BId As Integer)

        PLine("+----------------------------------------------------------------------------+")
        Dim InvNo, BDate, RecDt, PRNStr, RecDet, Str1 As String
        Dim CInfo() As String
        Dim PartyId, RecTy As Integer
        Dim TotAmt As Double
        Dim RecBnk, RecBrch, RecChq As String
        Dim WrkStr As String

        CInfo = GetCompAndAssDet(1)
        PRNStr = Trim(CInfo(0))

        If DwidthOn.Trim <> "" And DwidthOff.Trim <> "" Then

            PLine("|" & DwidthOn & Boldon & padright(PRNStr, 38, " ") & BoldOff & DwidthOff & "|")
        Else

            PLine("|" & Boldon & padright(PRNStr, 76, " ") & BoldOff & "|")
        End If

        If CInfo(1).Trim <> "" Then

            PLine("|" & Boldon & padright((Trim(CInfo(1))), 76, " ") & BoldOff & "|")
        End If
        PRNStr = CInfo(2)
        If CInfo(3).Trim <> "" Then PRNStr = PRNStr & ", " & Trim(CInfo(3))
        If PRNStr.Trim <> "" Then
            PLine("|" & padright(PRNStr, 76, " ") & "|")

        End If

        PRNStr = Trim(CInfo(4))
        If CInfo(5).Trim <> "" Then PRNStr = PRNStr & ", " & Trim(CInfo(5))
        ' The pin is added only when its numeric value is non-zero, with a hyphen only if city or
        ' area text precedes it.
        If Val(CInfo(6).Trim) <> 0 Then PRNStr = PRNStr & IIf(PRNStr.Trim <> "", "-", "") & Trim(CInfo(6))
        RecDt = GetDateInEntryFormat(GetValue(MDIBill.MastCn, "select RecDt from BillMast where TabId = " & BId, True), True)
        If IsNothing(RecDt) Then RecDt = ""
        ' The left part is padded to 49 characters so the receipt date and number line up on the
        ' right.
        PRNStr = padright(PRNStr, 49, " ") & " |Receipt Date : " & padright(RecDt.ToString, 10, " ")
        PLine("|" & padright(PRNStr, 76, " ") & "|")

        Dim PhnStr = ""
        If CInfo(7).Trim <> "" Or CInfo(8).Trim <> "" Or CInfo(9).Trim <> "" Then
            If CInfo(7).Trim <> "" Then PhnStr = "Phone: " & Trim(CInfo(7))
            If CInfo(8).Trim <> "" Then PhnStr = PhnStr & " Fax: " & Trim(CInfo(8))
            If CInfo(9).Trim <> "" Then PhnStr = PhnStr & " Mobile: " & Trim(CInfo(9))
        End If
        Str1 = GetValue(MDIBill.MastCn, "select RecNo from BillMast where TabId = " & BId, True)
        PhnStr = padright(PhnStr, 49, " ") & " |Receipt No.  : " & padright(Str1.ToString, 10, " ")
        PLine("|" & padright(PhnStr, 76, " ") & "|")
        PLine("+----------------------------------------------------------------------------+")

        ' Unlike the bill header, the title always uses DwidthOn and centres in 38 characters.
        PLine("|" & DwidthOn & Boldon & padcentre("C A S H   R E C E I P T", 38) & BoldOff & DwidthOff & "|")
        PLine("+----------------------------------------------------------------------------+")
        PartyId = GetValue(MDIBill.MastCn, "select PartyId from BillMast where TabId = " & BId, True)
        Dim party() As String = GetCompAndAssDet(2, PartyId)

        PRNStr = "|Received with Thanks from : "

        PRNStr = PRNStr & Boldon & padright(party(0), 48, " ") & BoldOff & "|"
        PLine(PRNStr)
        PRNStr = "|" & Space(28) & padright(Trim(party(1)), 48, " ") & "|"
        If PRNStr.Trim <> "" Then PLine(PRNStr)
        PRNStr = "|" & Space(28) & padright(Trim(party(2)), 48, " ") & "|"
        If PRNStr.Trim <> "" Then PLine(PRNStr)
        PRNStr = "|" & Space(28) & padright(Trim(party(3)), 48, " ") & "|"
        If PRNStr.Trim <> "" Then PLine(PRNStr)
        PRNStr = "|" & Space(28) & padright(Trim(party(4) & IIf(Val(party(5).ToString.Trim) = 0, "", "-" & party(5).ToString.Trim)), 48, " ") & "|"
        If PRNStr.Trim <> "" Then PLine(PRNStr)
        PLine("+----------------------------------------------------------------------------+")
        RecTy = GetValue(MDIBill.MastCn, "select PayTy from BillMast where TabId = " & BId, True)
        TotAmt = GetValue(MDIBill.MastCn, "select RecAmt from BillMast where TabId = " & BId, True)
        ' PayTy 2 is printed as a cash receipt without bank lines; any other value prints bank,
        ' branch and cheque number.
        If RecTy = 2 Then
            PLine("|Received Cash Amount : " & padright(TotAmt.ToString, 11, " ") & Space(42) & "|")
        Else
            PLine("|Received Amount      : " & padright(TotAmt.ToString, 11, " ") & Space(42) & "|")
        End If
        WrkStr = ConvAmtText(TotAmt)
        If WrkStr.Trim <> "" Then PLine("|(In Word)            : " & padright(WrkStr, 53, " ") & "|")
        ' Words beyond 53 characters continue on a second line from character 54, up to 43 more.
        If WrkStr.Length > 53 Then PLine("|                     : " & Mid(WrkStr, 54, 43) & "|")
        If RecTy <> 2 Then
            RecBnk = GetValue(MDIBill.MastCn, "select RecBnkNm from BillMast where TabId = " & BId, True)
            RecBrch = GetValue(MDIBill.MastCn, "select RecBrch from BillMast where TabId = " & BId, True)
            RecChq = GetValue(MDIBill.MastCn, "select RecChqNo from BillMast where TabId = " & BId, True)
            PLine("|Bank Name            : " & padright(RecBnk, 53, " ") & "|")
            PLine("|Branch               : " & padright(RecBrch, 53, " ") & "|")
            PLine("|Cheque/D.D. Number   : " & padright(RecChq, 53, " ") & "|")
        End If

        InvNo = GetValue(MDIBill.MastCn, "select BNo from BillMast where TabId = " & BId, True)
        InvNo = GetInvNo(InvNo)
        BDate = GetDateInEntryFormat(GetValue(MDIBill.MastCn, "select BDate from BillMast where TabId = " & BId, True), True)
        PLine("|Against Bill Number  : " & padright(InvNo, 15, " ") & "  Date :  " & padright(BDate, 28, " ") & "|")
        RecDet = GetValue(MDIBill.MastCn, "select RecDet from BillMast where TabId = " & BId, True)
        PLine("|Note                 : " & padright(RecDet, 53, " ") & "|")
        PLine("+----------------------------------------------------------------------------+")
        PLine("|for the professional services rendered.                                     |")
        PLine("+----------------------------------------------------------------------------+")
        PLine("|" & padleft("For, " & Trim(CInfo(0)), 76, " ") & "|")
        PLine("|" & padleft(" ", 76, " ") & "|")
        PLine("|" & padleft(" ", 76, " ") & "|")
        PLine("|" & padleft(" ", 76, " ") & "|")
        PLine("|" & padleft(" ", 76, " ") & "|")
        PLine("+----------------------------------------------------------------------------+")
        ' Cash receipts, which have no bank lines, get two extra blank lines.
        If RecTy = 2 Then
            PLine(" ")
            PLine(" ")
        End If

        If RCopy = 2 Then StndRecieptlPrnt(1, BId)

    End Sub

    ''' <summary>
    ''' Prints each selected grid row as a receipt, HTML through SpclReceiptPrnt or text through
    ''' StndRecieptlPrnt, then trims a trailing page break and sets PrntFileName. RepCopy 2, two
    ''' copies per receipt, is chosen by the RdHalf option.
    ''' </summary>
    Public Sub ReceiptPrntFrmt(ByRef DGrd As System.Windows.Forms.DataGridView)
        Dim bcnt, bcntr, RepCopy As Integer
        Dim Param As String
        Dim i As Integer
        bcnt = 0
        RepCopy = 1
        If PrintOpt.RdHalf.Checked Then RepCopy = 2
        bcntr = 1
        For i = 0 To DGrd.Rows.Count - 1
            If DGrd.Item("Sel", i).Value = True Then
                If PrintOpt.RdSpec.Checked = True Then
                    SpclReceiptPrnt(RepCopy, DGrd.Item("TabId", i).Value)
                    ' Single copies get a page break after every second receipt; with two copies
                    ' each receipt is followed by a break.
                    If RepCopy = 1 Then
                        If bcntr Mod 2 = 0 Then FileStr += PAGEBREAK()
                    Else
                        FileStr += PAGEBREAK()
                    End If
                    bcntr = bcntr + 1
                Else
                    StndRecieptlPrnt(RepCopy, DGrd.Item("TabId", i).Value)
                    ' Text receipts start a new page once more than 50 lines are used on the
                    ' current one.
                    If Crow > 50 Then
                        GetPageBreak(True)
                    End If
                End If
                bcnt = bcnt + 1
            End If
        Next
        If PrintOpt.RdSpec.Checked = False Then
            ' Same trailing form-feed trim as in BillPrntFrmt.
            If FileStr.IndexOf(Chr(12), FileStr.Length - 5) > 0 Then
                FileStr = FileStr.Remove(FileStr.Length - 5)
            End If
        Else
            If PrintOpt.RdSpec.Checked = True Then
                Param = ("<h1 class=PAGEBREAK></h1>")
                If FileStr.IndexOf(Param, FileStr.Length - Param.Length) <> -1 Then
                    FileStr = FileStr.Remove(FileStr.Length - Param.Length)

                End If
            End If
        End If

        PrntFileName = "Receipt." & IIf(PrintOpt.RdSpec.Checked = True, "htm", "Txt")

    End Sub

    ''' <summary>
    ''' Fills the receipt template for BId and appends it to FileStr, twice when RCopy is 2. PayTy 1
    ''' gets the plain receipt title with bank, branch and cheque filled in; any other value gets
    ''' the cash title and the three bank blocks are removed. The text receipt, by contrast, treats
    ''' only PayTy 2 as cash.
    ''' </summary>
    Public Sub SpclReceiptPrnt(ByVal RCopy As Integer, ByVal BId As Integer)
        Dim OutStr As String = ""
        Dim BillTmplt As String = System.IO.File.ReadAllText(eSUPPORTPATH & "\BILLFORM" & "\BRECIEPT.htm")
        Dim AddStr As String
        Dim CInfo() As String
        Dim BDate, InvNo, RecDt As String
        Dim TotAmt As Double
        Dim PartyId, RecTy As Integer
        Dim AddPartyDet() As String

        CInfo = GetCompAndAssDet(1)
        OutStr = BillTmplt

        OutStr = OutStr.Replace("?compnm?", CInfo(0))
        OutStr = OutStr.Replace("?prof?", CInfo(1))
        AddStr = CInfo(2).TrimEnd()
        If CInfo(3).Trim <> "" Then
            AddStr = AddStr & ", " & Trim(CInfo(3))
        End If
        OutStr = OutStr.Replace("?add12?", AddStr)

        AddStr = Trim(CInfo(4))
        If CInfo(5).Trim <> "" Then AddStr = AddStr & ", " & Trim(CInfo(5))
        If Val(CInfo(6).Trim) <> 0 Then AddStr = AddStr & IIf(AddStr.Trim <> "", "-", "") & Trim(CInfo(6))
        OutStr = OutStr.Replace("?citypin?", AddStr)
        AddStr = ""
        If CInfo(7).Trim <> "" Or CInfo(8).Trim <> "" Or CInfo(9).Trim <> "" Then
            If CInfo(7).Trim <> "" Then
                AddStr = "Phone : " & Trim(CInfo(7))
            End If
            If CInfo(8).Trim <> "" Then
                AddStr = AddStr & " Fax : " & Trim(CInfo(8))
            End If
            If CInfo(9).Trim <> "" Then
                AddStr = AddStr & " Mobile : " & Trim(CInfo(9))
            End If
        End If
        OutStr = OutStr.Replace("?phonefax?", AddStr)

        PartyId = GetValue(MDIBill.MastCn, "select PartyId from BillMast where TabId = " & BId, True)
        AddPartyDet = GetCompAndAssDet(2, PartyId)
        OutStr = OutStr.Replace("?custnm?", AddPartyDet(0))
        OutStr = OutStr.Replace("?add1?", AddPartyDet(1))
        OutStr = OutStr.Replace("?add2?", AddPartyDet(2))
        OutStr = OutStr.Replace("?area?", AddPartyDet(3))
        OutStr = OutStr.Replace("?citycustpin?", AddPartyDet(4) & IIf(Val(AddPartyDet(5).ToString.Trim) = 0, "", "-" & AddPartyDet(5).ToString.Trim))

        InvNo = GetValue(MDIBill.MastCn, "select BNo from BillMast where TabId = " & BId, True)
        InvNo = GetInvNo(InvNo)
        OutStr = OutStr.Replace("?billno?", InvNo)
        BDate = GetValue(MDIBill.MastCn, "select BDate from BillMast where TabId = " & BId, True)
        OutStr = OutStr.Replace("?billdate?", GetDateInEntryFormat(BDate, True))

        Dim Recno As String = GetValue(MDIBill.MastCn, "select RecNo from BillMast where TabId = " & BId, True)
        OutStr = OutStr.Replace("?recno?", Recno)
        Dim RecDate As String = ""
        ' A missing or unreadable receipt date leaves the placeholder empty.
        Try
            RecDate = GetDateInEntryFormat(GetValue(MDIBill.MastCn, "select RecDt from BillMast where TabId = " & BId, True), True)
        Catch
        End Try
        OutStr = OutStr.Replace("?recdate?", RecDate)

        RecTy = GetValue(MDIBill.MastCn, "select PayTy from BillMast where TabId = " & BId, True)
        TotAmt = GetValue(MDIBill.MastCn, "select RecAmt from BillMast where TabId = " & BId, True)
        ' The amount is printed with CStr, without the fixed two decimals used elsewhere.
        OutStr = OutStr.Replace("?recamt?", CStr(TotAmt))
        OutStr = OutStr.Replace("?amtword?", ConvAmtText(TotAmt))
        If RecTy <> 1 Then
            OutStr = OutStr.Replace("?rcpttitle?", "C A S H" & HtmlSpace(3) & "R E C E I P T")
            OutStr = OutStr.Replace("?recamtstr?", "Received Cash Amount")
            ' Discards each bank block by joining only the text before and after it.
            Dim NxtStr As Object = GetHtmTableInfo(OutStr, "<bnkname>", "</bnkname>")
            NxtStr(1) = ""
            OutStr = NxtStr(2) & NxtStr(3)

            NxtStr = GetHtmTableInfo(OutStr, "<bnkbrch>", "</bnkbrch>")
            NxtStr(1) = ""
            OutStr = NxtStr(2) & NxtStr(3)

            NxtStr = GetHtmTableInfo(OutStr, "<chqno>", "</chqno>")
            NxtStr(1) = ""
            OutStr = NxtStr(2) & NxtStr(3)
        Else
            OutStr = OutStr.Replace("?rcpttitle?", "R E C E I P T")
            OutStr = OutStr.Replace("?recamtstr?", "Received Amount")
            Dim RecBnk = GetValue(MDIBill.MastCn, "select RecBnkNm from BillMast where TabId = " & BId, True)
            OutStr = OutStr.Replace("?bnkname?", RecBnk)
            Dim RecBrch = GetValue(MDIBill.MastCn, "select RecBrch from BillMast where TabId = " & BId, True)
            OutStr = OutStr.Replace("?bnkbrch?", RecBrch)
            Dim RecChq = GetValue(MDIBill.MastCn, "select RecChqNo from BillMast where TabId = " & BId, True)
            OutStr = OutStr.Replace("?chqno?", RecChq)

        End If


        Dim RecDet As String = GetValue(MDIBill.MastCn, "select RecDet from BillMast where TabId = " & BId, True)
        OutStr = OutStr.Replace("?details?", RecDet)

        OutStr = OutStr.Replace("?rcpttitle?", "R E C E I P T")
        FileStr = FileStr + OutStr
        ' The second copy is the same filled template appended again.
        If RCopy = 2 Then
            FileStr = FileStr + OutStr
        End If

    End Sub
    ''' <summary>
    ''' Builds a particulars-wise listing in FileStr from the PERTDET template: every particular in
    ''' BILLPERT ordered by Pert1, each followed by its bill lines for the selected bill year and a
    ''' sub-total row. The row layout between the PertStart tags is reused for detail rows and,
    ''' restyled, for sub-totals; FileStr is replaced, not appended to.
    ''' </summary>
    Public Sub SpclPertDet()
        Dim FMtPert() As Object
        Dim TpStr As String = System.IO.File.ReadAllText(eSUPPORTPATH & "\BILLFORM" & "\PERTDET.htm")
        Dim OutStr As String
        FMtPert = GetHtmTableInfo(TpStr, "<PertStart>", "</PertStart>")
        Dim AddStr, WrkStr, Title As String
        ' Sub-total row: the detail row made bold with double top and bottom borders, its text
        ' placeholders emptied and ?bno? set to "Sub-Total", leaving only ?amtval? to fill.
        Title = FMtPert(1).Replace("style=""font-size: 8.5pt"">", "style=""font-size: 8.5pt; font-weight:700"">")
        Title = Title.Replace("border-top-style:solid; border-top-width:1px", "border-top-style:double; border-top-width:3px")
        Title = Title.Replace("border-bottom-style:solid; border-bottom-width:1px", "border-bottom-style:double; border-bottom-width:3px")
        Title = Title.Replace("?partdesc?", HtmlSpace(0))
        Title = Title.Replace("?partdet?", HtmlSpace(0))
        Title = Title.Replace("?partynm?", HtmlSpace(0))
        Title = Title.Replace("?bdate?", HtmlSpace(0))
        Title = Title.Replace("?bno?", "Sub-Total")
        AddStr = ""
        Dim pertamt As Double
        Dim BTId, TBTId As Integer
        TBTId = 0
        BTId = 0
        pertamt = 0
        Dim mstr, mstr2 As OleDb.OleDbCommand
        Dim rdr, rdr2 As OleDb.OleDbDataReader
        Dim Pert1, Pert2, SqlStr, selyraddstr As String
        Dim PertSelYr As Double
        Try
            mstr = New OleDb.OleDbCommand("SELECT * FROM BILLPERT ORDER BY Pert1", MDIBill.MastCn)
            rdr = mstr.ExecuteReader
            Do While rdr.Read
                Try
                    mstr2 = New OleDb.OleDbCommand
                    ' The bill year is the first four characters of the year combo, passed as the
                    ' single positional parameter.
                    selyraddstr = Mid(PrintOpt.CmbBSelYr.Text, 1, 4)
                    SqlStr = "Select A.NAME,B.*,BDET.* from BILLMAST as B,ASSESSEE AS A,BILLDET AS BDET WHERE A.TABID = B.PARTYID AND B.TABID = BDET.BID AND BDET.PERTID = " & Val(rdr("TABID").ToString) & " AND B.BYEAR = ? "
                    ' Detail rows are ordered by party name, bill number or bill date as chosen.
                    If PrintOpt.RdBPartyNm.Checked = True Then
                        mstr2 = New OleDb.OleDbCommand(SqlStr & "ORDER BY A.NAME", MDIBill.MastCn)
                    ElseIf PrintOpt.RdBNo.Checked Then
                        mstr2 = New OleDb.OleDbCommand(SqlStr & "ORDER BY B.BNO", MDIBill.MastCn)
                    ElseIf PrintOpt.RdBDate.Checked Then
                        mstr2 = New OleDb.OleDbCommand(SqlStr & "ORDER BY B.BDATE", MDIBill.MastCn)
                    End If
                    mstr2.Parameters.AddWithValue("@BYEAR", selyraddstr)

                    rdr2 = mstr2.ExecuteReader
                    Do While rdr2.Read
                        Try
                            ' Pert1 is cleared for every row, so only the first line of each
                            ' particular carries its description.
                            Pert1 = "" : Pert2 = ""
                            ' BTId is the current particular and TBTId the one whose rows were
                            ' last written; on the very first row TBTId is 0, so the description
                            ' is fetched and the amount is added to the zero total in the Else
                            ' branch.
                            BTId = rdr("TABID").ToString
                            If TBTId = 0 Then
                                TBTId = BTId
                                Pert1 = GetValue(MDIBill.MastCn, "SELECT Pert1 FROM BILLPERT WHERE TABID = " & BTId, True)
                                Pert2 = GetValue(MDIBill.MastCn, "SELECT Pert2 FROM BILLPERT WHERE TABID = " & BTId, True)
                                If Pert1.Trim <> "" And Pert2.Trim <> "" Then
                                    Pert1 = Pert1 & "<br>" & Pert2
                                End If
                            End If
                            ' A new particular closes the previous group: its sub-total row is
                            ' appended and filled, then the total restarts from this row's amount.
                            If TBTId <> BTId Then
                                AddStr = AddStr & Title
                                AddStr = AddStr.Replace("?amtval?", Transform(pertamt, "999999999.99"))
                                TBTId = BTId
                                pertamt = Val(rdr2("PertAmt").ToString)
                                Pert1 = GetValue(MDIBill.MastCn, "SELECT Pert1 FROM BILLPERT WHERE TABID = " & BTId, True)
                                Pert2 = GetValue(MDIBill.MastCn, "SELECT Pert2 FROM BILLPERT WHERE TABID = " & BTId, True)
                                If Pert1.Trim <> "" And Pert2.Trim <> "" Then
                                    Pert1 = Pert1 & "<br>" & Pert2
                                End If
                            Else
                                pertamt = pertamt + Val(rdr2("PertAmt").ToString)
                            End If

                            ' Each Replace runs over the whole accumulated text, so every
                            ' placeholder of the new row must be filled before the next row or
                            ' sub-total is appended; rows already filled no longer contain
                            ' placeholders.
                            AddStr = AddStr + FMtPert(1)
                            AddStr = AddStr.Replace("?partynm?", rdr2("NAME").ToString)
                            AddStr = AddStr.Replace("?bdate?", GetDateInEntryFormat(rdr2("BDATE"), True))
                            AddStr = AddStr.Replace("?bno?", GetInvNo(rdr2("BNO").ToString))
                            AddStr = AddStr.Replace("?partdesc?", Pert1)
                            ' Years print as FY or AY joined straight to YrDesc without a space,
                            ' or YrDesc alone for 3.
                            PertSelYr = Val(rdr2("SelYr").ToString)
                            If PertSelYr = 1 Then
                                AddStr = AddStr.Replace("?partdet?", "FY" & rdr2("YrDesc").ToString)
                            ElseIf PertSelYr = 2 Then
                                AddStr = AddStr.Replace("?partdet?", "AY" & rdr2("YrDesc").ToString)
                            ElseIf PertSelYr = 3 Then
                                AddStr = AddStr.Replace("?partdet?", (rdr2("YrDesc").ToString))
                            End If

                            AddStr = AddStr.Replace("?amtval?", Transform(Val(rdr2("PertAmt").ToString), "999999999.99"))
                        Catch
                        End Try
                    Loop
                    mstr2.Dispose()
                    rdr2.Close()
                Catch
                End Try
            Loop
            mstr.Dispose()
            rdr.Close()
            ' The last group's sub-total is appended after the loops; with no detail rows at all
            ' this is a single 0.00 sub-total.
            AddStr = AddStr + Title
            AddStr = AddStr.Replace("?amtval?", Transform(pertamt, "999999999.99"))
        Catch
        End Try
        ' The template text before and after the row block is kept around the generated rows.
        FileStr = FMtPert(2) & AddStr & FMtPert(3)
        PrntFileName = "PertDet.htm"
    End Sub

    ''' <summary>
    ''' Right-aligns VlStr in a field as wide as the mask PdVl. If the mask has a ".", the number is
    ''' formatted with as many decimals as follow it, without grouping, leading digit or
    ''' parentheses, and a missing leading 0 is restored. Example (1234.5, "999999999.99"): two
    ''' decimals give "1234.50", padded to 12 characters. A mask without "." pads VlStr's text as it
    ''' is. On error a message is shown and "" returned.
    ''' </summary>
    Public Function Transform(ByVal VlStr As Object, ByVal PdVl As String) As String
        Dim Str As String
        Transform = ""
        Dim pos As Integer
        Try
            pos = PdVl.IndexOf(".")
            If pos > -1 Then
                pos = pos + 1
                ' IncludeLeadingDigit False makes 0.5 format as ".50", which the next two checks
                ' turn into "0.50" or, for a negative value, "-0.50".
                VlStr = FormatNumber(VlStr, PdVl.Length - pos, TriState.False, TriState.False, TriState.False)
                If VlStr.ToString.Length >= 1 Then
                    If VlStr.ToString.Substring(0, 1) = "." Then
                        VlStr = "0" + VlStr
                    End If
                End If
                If VlStr.ToString.Length >= 2 Then
                    If VlStr.ToString.Substring(0, 2) = "-." Then
                        VlStr = "-0" & VlStr.ToString.Substring(1)
                    End If
                End If
            End If

            Str = padleft(VlStr.ToString, PdVl.Length, " ")
            Return Str
        Catch
            MsgBox("ERR/RETITR/013" + vbCrLf + Err.Description, MsgBoxStyle.Critical)
        End Try


    End Function

    ''' <summary>
    ''' Returns TxtStr from StartPos to index LenStr inclusive, both zero-based; LenStr 0 means to
    ''' the end and values past the end are clamped. Example ("ABCDEF", 1, 3) gives "BCD". When
    ''' LenStr equals StartPos it is taken as a length instead, so ("ABCDEF", 2, 2) gives "CD". A
    ''' StartPos past the end returns "".
    ''' </summary>
    Public Function SubStr(ByVal TxtStr As String, ByVal StartPos As Integer, Optional ByVal LenStr As Integer = 0) As String
        Dim WrStr As String = ""
        If LenStr = 0 Then LenStr = TxtStr.Length - 1
        If TxtStr.Length > StartPos Then
            If LenStr >= TxtStr.Length Then LenStr = TxtStr.Length - 1
            WrStr = TxtStr.Substring(StartPos, IIf(LenStr <> StartPos, LenStr - StartPos + 1, LenStr))
        End If
        Return WrStr
    End Function

    ''' <summary>
    ''' Appends one text line with CRLF to FileStr and counts it in Crow; an empty line becomes a
    ''' space. The first call of a run, with Crow 0 and Page 1, replaces FileStr by InitPrn before
    ''' appending, so a fresh text run needs only those two counters reset. Past PageLength lines a
    ''' page break is inserted, except for SourceReport BILLFORMAT, whose callers break pages
    ''' themselves.
    ''' </summary>
    Public Sub PLine(ByVal WrtStr As String)
        If WrtStr = "" Then WrtStr = " "
        Try
            If Crow = 0 And Page = 1 Then
                FileStr = InitPrn
            End If
            FileStr &= WrtStr
            FileStr = FileStr & vbCrLf
            ' The line has already been written when the limit is passed; GetPageBreak then skips
            ' its padding because Crow is beyond PageLength - 1, and resets Crow before its own
            ' PLine calls, so they do not re-enter this branch.
            If Crow > PageLength And SourceReport <> BILLFORMAT Then
                GetPageBreak(True)
            Else
                Crow = Crow + 1
            End If
        Catch
            MsgBox("ERR/DOSRET/070" + vbCrLf + Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Finishes the current text page: pads with blank lines while Crow is at most PageLength - 1,
    ''' writes the page number in brackets after 36 spaces (not for BILLFORMAT), writes a form feed
    ''' line, restarts Crow at 1 and raises Page. With HFlag False nothing happens.
    ''' </summary>
    Public Sub GetPageBreak(ByVal HFlag As Boolean, Optional ByVal HStr As String = "")
        Try
            Dim AddStr As String = ""
            If Valtype(HFlag) = "L" And HFlag = True Then
                If HFlag Then
                    Do While Crow <= PageLength - 1
                        PLine(" ")
                    Loop
                    ' Crow is reset before the number and form feed lines so those PLine calls
                    ' cannot trigger another break.
                    Crow = 1
                    If SourceReport <> BILLFORMAT Then
                        PLine(Space(36) & "(" & Str(Page).Trim & ")")
                    End If
                    PLine(Chr(12))
                    Crow = 1
                Else
                    If SourceReport <> BILLFORMAT Then
                        PLine(Space(36) & "(" & Str(Page).Trim & ")")
                    End If
                    Crow = 1
                End If
                Page = Page + 1
            End If
        Catch
            MsgBox("ERR/DOSRET/071" + vbCrLf + Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Returns a one-letter code for the runtime type: N for Integer or Double, C for String, L for
    ''' Boolean, U for Nothing and for every other type. Concrete arrays report names such as
    ''' System.String[], so they also give U.
    ''' </summary>
    Public Function Valtype(ByVal Cty) As String
        If IsNothing(Cty) Then Return "U"

        Dim cnvt As String
        cnvt = Cty.GetType().ToString

        Select Case cnvt
            Case "System.Int32", "System.Double"
                Return "N"

            Case "System.String"
                Return "C"

            Case "System.Boolean"
                Return "L"

            Case "System.Array"
                Return "A"

            Case Else
                Return "U"
        End Select
    End Function

    ''' <summary>
    ''' Returns PrnLen copies of PrChr by right-padding an empty string, e.g. ("-", 5) gives
    ''' "-----"; zero gives "", and a negative length shows an error and returns "".
    ''' </summary>
    Public Function Replicate(ByVal PrChr As Char, ByVal PrnLen As Integer) As String
        Dim RStr As String = ""
        Try
            RStr = RStr.PadRight(PrnLen, PrChr)
        Catch
            MsgBox("ERR/DOSRET/057" + vbCrLf + Err.Description, MsgBoxStyle.Critical)
        End Try
        Return RStr
    End Function

    ''' <summary>
    ''' Looks up the code for a state given by name or by StateArr index. A numeric string is used
    ''' as the index itself, not as a code: "11" gives StateCode(11). A name goes through
    ''' GetStateIndex; not found gives -1 and an empty result, and any index without a StateCode
    ''' entry is caught and also gives "".
    ''' </summary>
    Public Function GetStateCode(ByVal xVal As String) As String
        Dim RStr As String = ""
        Try
            Dim CVal As Integer = 0
            If IsNumeric(xVal) = True Then
                CVal = xVal
            Else
                CVal = GetStateIndex(xVal)
            End If
            If CVal > -1 Then RStr = StateCode(CVal)
        Catch
        End Try
        Return RStr
    End Function

    ''' <summary>
    ''' Case-insensitive on the input only, because StateArr is upper-case; there is no trimming, so
    ''' callers trim first. Empty or unmatched names give -1.
    ''' </summary>
    Public Function GetStateIndex(ByVal State As String) As Integer
        If State = "" Then Return -1
        GetStateIndex = Array.IndexOf(StateArr, UCase(State))
    End Function

    ''' <summary>
    ''' Index to name; -1 or less gives "". Index 0 is the empty first entry.
    ''' </summary>
    Public Function GetState(ByVal Index As Integer) As String
        GetState = ""
        If Index > -1 Then
            Return StateArr(Index)
        End If
    End Function

    ''' <summary>
    ''' Fills the combo in StateArr order, so its SelectedIndex equals the StateArr index and can go
    ''' to GetState or GetStateCode directly.
    ''' </summary>
    Public Sub FillStateList(ByRef Cboname As ComboBox)
        Dim i As Integer
        Try
            Cboname.Items.Clear()
            For i = 0 To StateArr.Length - 1
                Cboname.Items.Add(StateArr(i))
            Next
        Catch
            MsgBox("ERR/TOOL/002" + vbCrLf + Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
    End Sub

End Module
