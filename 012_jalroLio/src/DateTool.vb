' Converts, checks and compares dates held as strings, either in entry form "dd/MM/yyyy" or in
' save form "yyyyMMdd", with the SaveFrmtFlg parameters choosing the form. Most routines first
' pass input through IsBlankDate, which rejects placeholder or blank values and, through its ByRef
' argument, rewrites partly typed dates via SetDateInValidFormat. GetDayMonYear then slices the
' string at fixed positions into day, month and year integers, and the difference routines work on
' those. Ordering checks go through one module-level MyDate whose Text is set before each
' comparison, so that object's state is shared by every call. Errors are mostly swallowed or shown
' with MsgBox, so results fall back to defaults such as 0 or 1/1/1900.
Imports jalroLio.Tools
Public Module DateTool
    ''' <summary>
    ''' Shared by SetMaxMinDate and IsDateBetween. Each comparison first assigns one date to Text
    ''' and then asks IsMaxDate or IsMinDate about the other, so that set-then-ask order has to be
    ''' kept.
    ''' </summary>
    Private DtObj As New MyDate
    ''' <summary>
    ''' Only read by GetDateStrInSysFormat, which compares it case-insensitively with "dd/MM/yyyy"
    ''' to choose its parsing path.
    ''' </summary>
    Private DefDateFormat As String = "dd/MM/yyyy"

    ''' <summary>
    ''' Used to build and strip separators. While it is "/", the Replace calls that swap it for "/"
    ''' leave their strings unchanged.
    ''' </summary>
    Private DateSepChar As String = "/"

    ''' <summary>
    ''' Swaps the two ByRef strings only when IsMaxDate(SmDt) returns False with Text set to BigDt,
    ''' and IsMaxDate(BigDt) then returns True with Text set to SmDt. Any exception leaves both
    ''' arguments as they were.
    ''' </summary>
    Public Sub SetMaxMinDate(ByRef SmDt As String, ByRef BigDt As String)
        Dim T1 As String = SmDt
        Dim T2 As String = BigDt
        DtObj.Text = BigDt
        Try
            If DtObj.IsMaxDate(SmDt) = False Then
                DtObj.Text = SmDt
                If DtObj.IsMaxDate(BigDt) = True Then
                    ' The copies T1 and T2 are needed because SmDt is overwritten before BigDt is
                    ' assigned. Without them the second assignment would copy the new value back.
                    SmDt = T2
                    BigDt = T1
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Counts completed years: the plain year gap, minus one when the later date has not yet
    ''' reached the earlier date's month and day. For example, 15/06/2010 to 14/06/2013 gives a gap
    ''' of 3, equal months and day 14 &lt; 15, so the result is 2. It returns 0 for a blank input, a
    ''' parse failure, or a BigDt year that is not strictly greater.
    ''' </summary>
    Public Function GetYearDiff(ByVal SmDt As String, ByVal BigDt As String, Optional ByVal SaveFrmtFlg As Boolean = False) As Integer
        GetYearDiff = 0
        ' Or evaluates both sides, so both local copies are normalised by IsBlankDate's ByRef
        ' rewrite before GetDayMonYear slices them.
        If IsBlankDate(SmDt, True) = True Or IsBlankDate(BigDt, True) = True Then
            Exit Function
        End If
        Dim RsltDt() As Integer
        Dim SmDtArr() As Integer
        Try
            SmDtArr = GetDayMonYear(SmDt, SaveFrmtFlg)
            RsltDt = GetDayMonYear(BigDt, SaveFrmtFlg)
            If RsltDt(2) > SmDtArr(2) Then
                GetYearDiff = RsltDt(2) - SmDtArr(2)
                If RsltDt(1) < SmDtArr(1) Then
                    GetYearDiff -= 1
                ElseIf RsltDt(1) = SmDtArr(1) Then
                    If RsltDt(0) < SmDtArr(0) Then
                        GetYearDiff -= 1
                    End If
                End If
            End If
        Catch ex As Exception
        End Try
    End Function

    ''' <summary>
    ''' Counts whole months as the month gap plus 12 per completed year, then corrects for a year
    ''' the later date has not completed and for a day not yet reached. For example, 20/11/2020 to
    ''' 10/02/2022 gives YrDiff 1, then 2-11+12 = 3, then +12 for the unfinished year = 15, then -1
    ''' because day 20 &gt; 10, so the result is 14.
    ''' </summary>
    Function GetMonDiff(ByVal SmDt As String, ByVal BigDt As String, Optional ByVal OnlyMonCons As Boolean = False, Optional ByVal SaveFrmtFlg As Boolean = False) As Integer
        GetMonDiff = Nothing
        Dim DateArr(), SmDtArr() As Integer
        Dim YrDiff, DayDiff As Integer
        If IsBlankDate(SmDt, True) = True Or IsBlankDate(BigDt, True) = True Then
            Exit Function
        End If

        Try
            SmDtArr = GetDayMonYear(SmDt, SaveFrmtFlg)
            DateArr = GetDayMonYear(BigDt, SaveFrmtFlg)
            YrDiff = GetYearDiff(SmDt, BigDt)
            DayDiff = DateArr(0) - SmDtArr(0)
            GetMonDiff = DateArr(1) - SmDtArr(1) + YrDiff * 12
            ' GetYearDiff has already subtracted a year when the later month or day comes first.
            ' Adding 12 here restores that year, because the negative month gap on the line before
            ' already accounts for it.
            If GetYear(BigDt, SaveFrmtFlg) > GetYear(SmDt, SaveFrmtFlg) Then
                If DateArr(1) < SmDtArr(1) Or (DateArr(1) = SmDtArr(1) And DateArr(0) < SmDtArr(0)) Then
                    GetMonDiff = 12 + GetMonDiff
                End If
            End If
            If SmDtArr(0) > DateArr(0) Then
                GetMonDiff -= 1
            End If
            ' Rounds a partial month up. A zero count with a positive day gap becomes 1, for
            ' example 10/03 to 25/03. A positive count gains one unless the earlier date is the
            ' last day of its month.
            If OnlyMonCons = True Then 'Only For Lease & Rent
                If GetMonDiff = 0 And DayDiff > 0 Then
                    GetMonDiff += 1
                ElseIf GetMonDiff > 0 Then
                    If SmDtArr(0) <> GetLastDayOfMon(SmDt, SaveFrmtFlg) Then
                        GetMonDiff += 1
                    End If
                End If
            End If

        Catch ex As Exception

        End Try

    End Function


    ''' <summary>
    ''' Counts days by walking month lengths rather than using DateTime arithmetic. Entry-format
    ''' strings must be at least 10 characters and save-format strings at least 8; otherwise the
    ''' result is 0. The t-variables are strings, and the arithmetic on them relies on VB's implicit
    ''' numeric conversion.
    ''' </summary>
    Function GetDayDiff(ByVal SmDt As String, ByVal BigDt As String, Optional ByVal SaveFrmtFlg As Boolean = False) As Integer
        GetDayDiff = 0
        Try
            If ((SaveFrmtFlg = False And SmDt.Length >= 10 And BigDt.Length >= 10) Or (SaveFrmtFlg = True And SmDt.Length >= 8 And BigDt.Length >= 8)) Then
                If IsBlankDate(SmDt, True) = True Or IsBlankDate(BigDt, True) = True Then
                    Return 0
                End If
                Dim DateArr(), SmDtArr() As Integer
                SmDtArr = GetDayMonYear(SmDt, SaveFrmtFlg)
                DateArr = GetDayMonYear(BigDt, SaveFrmtFlg)

                Dim t1 As String = SmDtArr(0)
                Dim t2 As String = SmDtArr(1)
                Dim t3 As String = SmDtArr(2)

                Dim t1a As String = DateArr(0)
                Dim t2a As String = DateArr(1)
                Dim t3a As String = DateArr(2)

                If IsNumeric(t1) = True And IsNumeric(t2) = True And IsNumeric(t3) = True And IsNumeric(t1a) = True And IsNumeric(t2a) = True And IsNumeric(t3a) = True Then
                    Dim DaysMon() As Integer = {31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
                    Dim DaysMonLeap() As Integer = {31, 29, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
                    Dim MDays(11) As Integer
                    Dim yr As Integer
                    Dim SameYrFlg As Boolean = False
                    If t3 = t3a Then SameYrFlg = True
                    ' The month table is chosen from the earlier date's year. It is swapped only
                    ' when the walk reaches the final year.
                    If DateTime.IsLeapYear(t3) = True Then MDays = DaysMonLeap Else MDays = DaysMon
                    If SameYrFlg = True Then 'Same Year
                        'Same Month
                        If Val(t2) = Val(t2a) Then
                            ' Same month: just the day gap, which is negative when BigDt's day
                            ' comes first.
                            GetDayDiff += t1a - t1
                            Exit Function
                        ElseIf Val(t2) < Val(t2a) Then 'Increasing Order
                            ' Later month in the same year: the rest of the start month, then each
                            ' full month between, then the days into the end month. For example,
                            ' 20/01/2021 to 05/03/2021 gives 31-20 = 11, plus 28 for February =
                            ' 39, plus 5 = 44.
                            GetDayDiff += MDays(t2 - 1) - t1
                            t2 += 1
                            Do While Val(t2) < 12 And Val(t2) <> Val(t2a)
                                GetDayDiff += MDays(t2 - 1)
                                t2 += 1
                            Loop
                            GetDayDiff += t1a
                        Else
                            GetDayDiff -= MDays(t2a - 1) - t1a
                            t2 -= 1
                            Do While Val(t2) > 0 And Val(t2) <> Val(t2a)
                                GetDayDiff -= MDays(t2 - 1)
                                t2 -= 1
                            Loop
                            GetDayDiff -= t1
                        End If
                        Exit Function
                    ElseIf t3 < t3a Then 'Different Year
                        ' Across years: the remainder of the first year, then 366 or 365 for each
                        ' year strictly between, then the days into the final year. For example,
                        ' 30/12/2020 to 02/01/2022 gives 1 + 365 + 2 = 368.
                        For yr = t3 To t3a
                            If yr <> t3 And yr <> t3a Then
                                GetDayDiff += IIf((yr Mod 4) = 0, 366, 365)
                            ElseIf yr <> t3a Then
                                GetDayDiff += MDays(t2 - 1) - t1
                                t2 += 1
                                Do While Val(t2) < 13
                                    GetDayDiff += MDays(t2 - 1)
                                    t2 += 1
                                Loop
                            End If
                            If yr = t3a Then
                                If DateTime.IsLeapYear(t3a) = True Then
                                    MDays = DaysMonLeap
                                Else
                                    MDays = DaysMon
                                End If
                                t2 = 1
                                Do While Val(t2) < Val(t2a)
                                    GetDayDiff += MDays(t2 - 1)
                                    t2 += 1
                                Loop
                                GetDayDiff += Val(t1a)
                            End If
                        Next

                    ElseIf t3 > t3a Then
                        For yr = t3a To t3
                            If yr <> t3 And yr <> t3a Then
                                GetDayDiff += IIf((yr Mod 4) = 0, 366, 365)
                            ElseIf yr <> t3 Then
                                GetDayDiff += MDays(t2 - 1) - t1
                                t2 += 1
                                Do While Val(t2) < 13
                                    GetDayDiff += MDays(t2 - 1)
                                    t2 += 1
                                Loop
                            End If
                            If yr = t3 Then
                                If DateTime.IsLeapYear(t3a) = True Then
                                    MDays = DaysMonLeap
                                Else
                                    MDays = DaysMon
                                End If
                                t2 = 1
                                Do While Val(t2) < Val(t2a)
                                    GetDayDiff += MDays(t2 - 1)
                                    t2 += 1
                                Loop
                                GetDayDiff += Val(t1a)
                            End If
                        Next
                        ' When BigDt's year is earlier, the total gathered by the reverse walk is
                        ' negated.
                        GetDayDiff = -GetDayDiff
                    End If
                End If
            End If

        Catch ex As Exception
            ' The message is shown, and the method then returns whatever had been added up before
            ' the failure.
            MsgBox("Date Structure Problem !", MsgBoxStyle.Critical)
        End Try
        Return GetDayDiff
    End Function
    ''' <summary>
    ''' Follows the same month walk as GetDayDiff, but it does not check for blank dates first, and
    ''' in the reverse-year branch it adds a flat 365 for each year in between. Blank or placeholder
    ''' text reaches GetDayMonYear, which maps it to 1/1/1900.
    ''' </summary>
    Function GetDateDifference(ByVal smdt As String, ByVal bigdt As String, Optional ByVal SaveFrmtFlg As Boolean = False) As Integer
        GetDateDifference = 0
        Try
            If ((SaveFrmtFlg = False And smdt.Length >= 10 And bigdt.Length >= 10) Or (SaveFrmtFlg = True And smdt.Length >= 8 And bigdt.Length >= 8)) Then
                Dim DateArr(), SmDtArr() As Integer
                SmDtArr = GetDayMonYear(smdt, SaveFrmtFlg)
                DateArr = GetDayMonYear(bigdt, SaveFrmtFlg)

                Dim t1 As String = SmDtArr(0)
                Dim t2 As String = SmDtArr(1)
                Dim t3 As String = SmDtArr(2)

                Dim t1a As String = DateArr(0)
                Dim t2a As String = DateArr(1)
                Dim t3a As String = DateArr(2)

                If IsNumeric(t1) = True And IsNumeric(t2) = True And IsNumeric(t3) = True And IsNumeric(t1a) = True And IsNumeric(t2a) = True And IsNumeric(t3a) = True Then
                    Dim DaysMon() As Integer = {31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
                    Dim DaysMonLeap() As Integer = {31, 29, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
                    Dim MDays(11) As Integer
                    Dim yr As Integer
                    Dim SameYrFlg As Boolean = False
                    If t3 = t3a Then SameYrFlg = True
                    If DateTime.IsLeapYear(t3) = True Then MDays = DaysMonLeap Else MDays = DaysMon
                    If SameYrFlg = True Then 'Same Year
                        'Same Month
                        If Val(t2) = Val(t2a) Then
                            GetDateDifference += t1a - t1
                            Exit Function
                        ElseIf Val(t2) < Val(t2a) Then 'Increasing Order
                            GetDateDifference += MDays(t2 - 1) - t1
                            t2 += 1
                            Do While Val(t2) < 12 And Val(t2) <> Val(t2a)
                                GetDateDifference += MDays(t2 - 1)
                                t2 += 1
                            Loop
                            GetDateDifference += t1a
                        Else
                            GetDateDifference -= MDays(t2a - 1) - t1a
                            t2 -= 1
                            Do While Val(t2) > 0 And Val(t2) <> Val(t2a)
                                GetDateDifference -= MDays(t2 - 1)
                                t2 -= 1
                            Loop
                            GetDateDifference -= t1
                        End If
                        Exit Function
                    ElseIf t3 < t3a Then 'Different Year
                        For yr = t3 To t3a
                            If yr <> t3 And yr <> t3a Then
                                GetDateDifference += IIf((yr Mod 4) = 0, 366, 365)
                            ElseIf yr <> t3a Then
                                GetDateDifference += MDays(t2 - 1) - t1
                                t2 += 1
                                Do While Val(t2) < 13
                                    GetDateDifference += MDays(t2 - 1)
                                    t2 += 1
                                Loop
                            End If
                            If yr = t3a Then
                                If DateTime.IsLeapYear(t3a) = True Then
                                    MDays = DaysMonLeap
                                Else
                                    MDays = DaysMon
                                End If
                                t2 = 1
                                Do While Val(t2) < Val(t2a)
                                    GetDateDifference += MDays(t2 - 1)
                                    t2 += 1
                                Loop
                                GetDateDifference += Val(t1a)
                            End If
                        Next

                    ElseIf t3 > t3a Then
                        For yr = t3a To t3
                            If yr <> t3 And yr <> t3a Then
                                GetDateDifference += 365
                            ElseIf yr <> t3 Then
                                GetDateDifference += MDays(t2 - 1) - t1
                                t2 += 1
                                Do While Val(t2) < 13
                                    GetDateDifference += MDays(t2 - 1)
                                    t2 += 1
                                Loop
                            End If
                            If yr = t3 Then
                                If DateTime.IsLeapYear(t3a) = True Then
                                    MDays = DaysMonLeap
                                Else
                                    MDays = DaysMon
                                End If
                                t2 = 1
                                Do While Val(t2) < Val(t2a)
                                    GetDateDifference += MDays(t2 - 1)
                                    t2 += 1
                                Loop
                                GetDateDifference += Val(t1a)
                            End If
                        Next
                        GetDateDifference = -GetDateDifference
                    End If
                End If
            End If
        Catch ex As Exception
            MsgBox("Date Structure Problem !", MsgBoxStyle.Critical)
        End Try
        Return GetDateDifference
    End Function

    ''' <summary>
    ''' Returns True at once when CurrDt is blank together with either bound, unless FinYrChk is
    ''' set. With only an upper bound, it returns False when DtObj reports CurrDt past sDueDt2. With
    ''' only a lower bound, it returns False when DtObj reports CurrDt before sDueDt1. MsgFlagYN
    ''' controls whether the message is shown in those two cases.
    ''' </summary>
    Function IsDateBetween(ByVal CurrDt As String, Optional ByVal sDueDt1 As String = "", Optional ByVal sDueDt2 As String = "", Optional ByVal MsgFlagYN As Boolean = True, Optional ByVal FinYrChk As Boolean = False) As Boolean
        Try
            If FinYrChk = False And ((IsBlankDate(CurrDt, True) = True And IsBlankDate(sDueDt1, True) = True) Or (IsBlankDate(CurrDt, True) = True And IsBlankDate(sDueDt2, True) = True)) Then
                Return True
            End If
            If FinYrChk = True And IsBlankDate(CurrDt, True) = False Then
            End If

            If IsBlankDate(sDueDt1, True) = True Then
                DtObj.Text = CurrDt
                If DtObj.IsMaxDate(sDueDt2) = True Then
                    If MsgFlagYN = True Then
                        MsgBox("Enter date before " & sDueDt2 & " date !", MsgBoxStyle.Critical)
                    End If
                    Return False
                End If
            ElseIf IsBlankDate(sDueDt2, True) = True Then
                DtObj.Text = CurrDt
                If DtObj.IsMinDate(sDueDt1) = True Then
                    If MsgFlagYN = True Then
                        MsgBox("Enter date after " & sDueDt1 & " date !", MsgBoxStyle.Critical)
                    End If
                    Return False
                End If
            Else
                DtObj.Text = CurrDt
                If DtObj.IsMaxDate(sDueDt1) = False Or DtObj.IsMinDate(sDueDt2) = False Then
                    MsgBox("Enter date between " & sDueDt1 & "  to " & sDueDt2 & " !", MsgBoxStyle.Critical)
                End If
            End If
        Catch ex As Exception
            ' Any exception shows this coded message and then falls through to the final Return
            ' True.
            MsgBox("ERR/DATEMOD/005" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Returns three strings for the years, months and days between the dates. A part that is zero
    ''' stays empty. The month and day parts carry a leading space so the three can be joined
    ''' directly. WithTextFlg adds unit words, with a plural "s" above one.
    ''' </summary>
    Function GetYrMonDayStr(ByVal SmDt As String, ByVal BigDt As String, Optional ByVal WithTextFlg As Boolean = True, Optional ByVal SaveFrmtFlg As Boolean = False) As String()
        Dim ArrStr(2) As String
        ArrStr(0) = "" : ArrStr(1) = "" : ArrStr(2) = ""
        If IsBlankDate(SmDt, True) = False And IsBlankDate(BigDt, True) = False Then
            Try
                Dim DaysDiff, MonDiff, YrDiff As Integer
                DaysDiff = GetDayDiff(SmDt, BigDt)
                MonDiff = GetMonDiff(SmDt, BigDt)
                YrDiff = 0
                YrDiff = GetYearDiff(SmDt, BigDt)
                ' Reduces the total month count to the months beyond the whole years. When the
                ' total is below YrDiff*12, one year is borrowed into the months.
                If MonDiff >= 12 Then
                    If (YrDiff * 12) > MonDiff Then
                        MonDiff = 12 - ((YrDiff * 12) - MonDiff)
                        YrDiff -= 1
                    ElseIf (YrDiff * 12) <= MonDiff Then
                        MonDiff -= (YrDiff * 12)
                    End If
                    If MonDiff = 12 Then
                        MonDiff = 0
                    End If
                End If
                ' Derives the leftover days by taking 365 per year and the length of each month
                ' stepped back from BigDt. For example, 10/01/2021 to 15/03/2022 gives 429 - 365 =
                ' 64, then -28 for Feb 2022 = 36, then -31 for Jan 2022 = 5, so the result is 1
                ' Year 2 Months 5 Days.
                If YrDiff > 0 Or MonDiff > 0 Then
                    If YrDiff > 0 Then DaysDiff -= (YrDiff * 365)
                    If MonDiff > 0 Then
                        Dim MonVal, YrVal As Integer
                        MonVal = GetMon(BigDt, SaveFrmtFlg)
                        YrVal = GetYear(BigDt, SaveFrmtFlg)
                        Dim BigDtStr As String = ""
                        For mn As Integer = 1 To MonDiff
                            If (MonVal - 1) >= 1 Then
                                MonVal -= 1
                            Else
                                MonVal = 12
                                YrVal -= 1
                            End If
                            If MonVal > 0 Then
                                ' The built string such as "15/2/2022" has an unpadded month.
                                ' GetLastDayOfMon's call to IsBlankDate normalises it to
                                ' "15/02/2022" before the positions are sliced.
                                BigDtStr = GetDay(BigDt, SaveFrmtFlg) & "/" & MonVal.ToString & "/" & YrVal
                                DaysDiff -= GetLastDayOfMon(BigDtStr, SaveFrmtFlg)
                            End If
                        Next
                    End If
                End If
                If YrDiff > 0 Then ArrStr(0) = YrDiff.ToString & IIf(WithTextFlg = True, " Year" & IIf(YrDiff > 1, "s", ""), "")
                If MonDiff > 0 Then ArrStr(1) = " " & MonDiff.ToString & IIf(WithTextFlg = True, " Month" & IIf(MonDiff > 1, "s", ""), "")
                If DaysDiff > 0 Then ArrStr(2) = " " & DaysDiff.ToString & IIf(WithTextFlg = True, " Day" & IIf(DaysDiff > 1, "s", ""), "")
            Catch ex As Exception

            End Try
        End If
        Return ArrStr
    End Function

    ''' <summary>
    ''' Treats masked-empty patterns, whitespace, midnight-only time text, the 1899/1900 default
    ''' dates and anything under 8 characters as blank. Otherwise it returns False and, as a side
    ''' effect, rewrites the caller's variable into normalised form through SetDateInValidFormat.
    ''' </summary>
    Function IsBlankDate(Optional ByRef DateStr As String = "", Optional ByVal OthrTxtFlg As Boolean = False) As Boolean
        If DateStr = "__/__/____" Or DateStr = "  /  /" Or DateStr = "/  /" Or DateStr.Trim = "" Or DateStr.Trim = "12:00:00 AM" Or DateStr.Trim = "12:00:00AM" Or DateStr.Trim = "30/12/1899" Or DateStr.Trim = "01/01/1900" Or DateStr.Trim = "12/30/1899" Or DateStr.Length < 8 Then
            Return True
        End If
        DateStr = SetDateInValidFormat(DateStr)
        Return False
    End Function
    ''' <summary>
    ''' Rewrites a string only when it is shorter than 10 characters or has an underscore among its
    ''' last four characters without being "____" there. Each part is then zero-padded, and the year
    ''' is rebuilt from its last two digits. For example, "5/3/21" becomes "05/03/2021" and "5/3/85"
    ''' becomes "05/03/1985". Other strings come back unchanged.
    ''' </summary>
    Function SetDateInValidFormat(ByVal DateStr As String, Optional ByVal SeprChr As String = "/") As String
        Dim F1 As Boolean = False
        Dim T1 As String = DateStr
        F1 = False
        If T1.Length < 10 Then
            F1 = True
        ElseIf T1.Substring(T1.Length - 4) <> "____" Then
            If T1.Substring(T1.Length - 1, 1) = "_" Or T1.Substring(T1.Length - 2, 1) = "_" Or T1.Substring(T1.Length - 3, 1) = "_" Or T1.Substring(T1.Length - 4, 1) = "_" Then
                F1 = True
            End If
        End If
        If F1 = True Then
            T1 = T1.Replace("_", " ")
            Dim StrPos1 As Integer = T1.IndexOf(SeprChr, 0)
            Dim Dt1, Dt2, Dt3 As String
            ' When the separators are not found, the partly built DateStr is dropped. T1 is
            ' returned with its underscores turned into spaces.
            If StrPos1 <> -1 Then
                Dt1 = Val(Mid(T1, 1, StrPos1))
                Dt1 = Dt1.ToString.PadLeft(2, "0"c)
                DateStr = Dt1 & SeprChr
                Dim StrPos2 As Integer = T1.IndexOf(SeprChr, StrPos1 + 1)
                If StrPos2 <> -1 Then
                    Dt2 = Val(Mid(T1, StrPos1 + 2, StrPos2 - StrPos1 - 1))
                    Dt2 = Dt2.ToString.PadLeft(2, "0"c)
                    DateStr &= Dt2 & SeprChr
                    StrPos1 = T1.LastIndexOf(SeprChr)
                    If StrPos1 <> -1 Then
                        Dt3 = Val(T1.Substring(StrPos1 + 1))
                        Dt3 = Dt3.ToString.PadLeft(4, "0"c)
                        Dt3 = Mid(Dt3, 3, 2)
                        ' Pivot for the century: two-digit years above 30 map to the 1900s, and 30
                        ' or below map to the 2000s.
                        If Val(Dt3) > 30 Then
                            DateStr &= "19" & Dt3.ToString.PadLeft(2, "0"c)
                        Else
                            DateStr &= "20" & Dt3.ToString.PadLeft(2, "0"c)
                        End If
                        T1 = DateStr
                    End If
                End If
            End If
        End If
        Return T1
    End Function

    ''' <summary>
    ''' Turns "yyyyMMdd" into "dd/MM/yyyy" by fixed positions, for example "20210315" becomes
    ''' "15/03/2021". Blank input gives "". The 8-character input passes IsBlankDate unchanged
    ''' because it contains no separator.
    ''' </summary>
    Public Function SetDateInShowFormat(ByVal SaveDateFormat As String) As String
        Dim ConvDtStr As String = ""
        If IsBlankDate(SaveDateFormat, True) = False And SaveDateFormat.ToString.Length >= 8 Then
            ConvDtStr = Mid(SaveDateFormat, 7, 2) & "/" & Mid(SaveDateFormat, 5, 2) & "/" & Mid(SaveDateFormat, 1, 4)
        End If
        Return ConvDtStr
    End Function
    ''' <summary>
    ''' Turns "dd/MM/yyyy" into "yyyyMMdd", for example "05/03/2021" becomes "20210305", and returns
    ''' "0" for blank input. Because DateStr is ByRef, IsBlankDate also normalises the caller's
    ''' variable, so "5/3/2021" is left as "05/03/2021".
    ''' </summary>
    Function SetDateInSaveFormat(ByRef DateStr As String) As String
        Dim DtStr As String = "0"
        If IsBlankDate(DateStr, True) = False And DateStr.ToString.Length >= 8 Then
            Try
                DtStr = Mid(DateStr, 7, 4) & Mid(DateStr, 4, 2) & Mid(DateStr, 1, 2)
            Catch ex As Exception
                DtStr = "0"
            End Try
        End If
        Return DtStr
    End Function
    ''' <summary>
    ''' Returns {day, month, year}, or {1, 1, 1900} for blank input. CInt throws on non-numeric
    ''' slices, and the callers' Try blocks rely on that to stop their calculations.
    ''' </summary>
    Public Function GetDayMonYear(Optional ByVal DateStr As String = "", Optional ByVal SaveFrmtFlg As Boolean = False) As Integer()
        Dim DateArr(2) As Integer
        DateArr(0) = 1 : DateArr(1) = 1 : DateArr(2) = 1900
        Dim tmpStr As String = ""
        If IsBlankDate(DateStr, True) = False Then
            tmpStr = DateStr
        End If

        If tmpStr.Trim <> "" Then
            If SaveFrmtFlg = True Then
                DateArr(0) = CInt(Mid(tmpStr, 7, 2)) : DateArr(1) = CInt(Mid(tmpStr, 5, 2)) : DateArr(2) = CInt(Mid(tmpStr, 1, 4))
            Else
                DateArr(0) = CInt(Mid(tmpStr, 1, 2)) : DateArr(1) = CInt(Mid(tmpStr, 4, 2)) : DateArr(2) = CInt(Mid(tmpStr, 7, 4))
            End If

        End If
        Return DateArr
    End Function
    ''' <summary>
    ''' Slices the year by position, with 1900 as the blank default. The String local is implicitly
    ''' converted to Integer on return, so non-numeric text throws there.
    ''' </summary>
    Public Function GetYear(Optional ByVal DateStr As String = "", Optional ByVal SaveFrmtFlg As Boolean = False) As Integer
        Dim Yr As String = 1900
        If IsBlankDate(DateStr, True) = False Then
            If SaveFrmtFlg = True Then Yr = Mid(DateStr, 1, 4) Else Yr = Mid(DateStr, 7, 4)
        End If
        Return Yr
    End Function
    ''' <summary>
    ''' Same approach for the month, with 1 as the blank default.
    ''' </summary>
    Public Function GetMon(Optional ByVal DateStr As String = "", Optional ByVal SaveFrmtFlg As Boolean = False) As Integer
        Dim mon As String = 1
        If IsBlankDate(DateStr, True) = False Then
            If SaveFrmtFlg = True Then mon = Mid(DateStr, 5, 2) Else mon = Mid(DateStr, 4, 2)
        End If
        Return mon
    End Function
    ''' <summary>
    ''' Same approach for the day, with 1 as the blank default.
    ''' </summary>
    Public Function GetDay(Optional ByVal DateStr As String = "", Optional ByVal SaveFrmtFlg As Boolean = False) As Integer
        Dim Dy As String = 1
        If IsBlankDate(DateStr, True) = False Then
            If SaveFrmtFlg = True Then Dy = Mid(DateStr, 7, 2) Else Dy = Mid(DateStr, 1, 2)
        End If
        Return Dy
    End Function

    ''' <summary>
    ''' Returns the month length for the date's own month and year, or 30 when the input is blank.
    ''' </summary>
    Public Function GetLastDayOfMon(Optional ByVal DateStr As String = "", Optional ByVal SaveFrmtFlg As Boolean = False) As Integer
        Dim LastDy As String = 30
        Dim tmpStr As String = ""
        If IsBlankDate(DateStr, True) = False Then tmpStr = DateStr
        If tmpStr.Trim <> "" Then
            Dim DateArr() As Integer
            DateArr = GetDayMonYear(DateStr, SaveFrmtFlg)
            LastDy = GetLastDayOfMon(DateArr(1), DateArr(2))
        End If
        Return LastDy
    End Function

    ''' <summary>
    ''' A month outside 1 to 12 indexes past DaysMon and raises IndexOutOfRangeException. February
    ''' gives 29 whenever IsLeapYr is true.
    ''' </summary>
    Public Function GetLastDayOfMon(ByVal MonVal As Integer, ByVal YearVal As Double) As Integer
        Dim LastDy As Integer = 30
        Dim DaysMon() As Integer = {31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
        If MonVal = 2 And IsLeapYr(CInt(YearVal)) = True Then
            LastDy = 29
        Else
            LastDy = DaysMon(MonVal - 1)
        End If
        Return LastDy
    End Function

    ''' <summary>
    ''' Divisibility by 4 alone decides the result. Century years such as 1900 can therefore differ
    ''' from DateTime.IsLeapYear, which GetDayDiff uses.
    ''' </summary>
    Public Function IsLeapYr(ByVal YrVal As Integer) As Boolean
        Dim [rem] As Double = YrVal Mod 4
        If [rem] = 0 Then
            Return True
        Else
            Return False
        End If
    End Function

    ''' <summary>
    ''' Has no declared return type, so it returns an Object: a three-letter English abbreviation
    ''' for 1 to 12, or "" otherwise.
    ''' </summary>
    Public Function GetC3Month(ByVal mno As Integer)
        Try
            Select Case mno
                Case 1
                    Return "Jan"
                Case 2
                    Return "Feb"
                Case 3
                    Return "Mar"
                Case 4
                    Return "Apr"
                Case 5
                    Return "May"
                Case 6
                    Return "Jun"
                Case 7
                    Return "Jul"
                Case 8
                    Return "Aug"
                Case 9
                    Return "Sep"
                Case 10
                    Return "Oct"
                Case 11
                    Return "Nov"
                Case 12
                    Return "Dec"
                Case Else
                    Return ""
            End Select
        Catch ex As Exception
            Return ""
        End Try
    End Function
    ''' <summary>
    ''' Returns Nothing for the default Date value or for a date whose culture-formatted text
    ''' IsBlankDate treats as blank. Otherwise it returns "dd/MM/yyyy" text when DtFrmt is set, or
    ''' the Date itself as an Object when it is not.
    ''' </summary>
    Function GetDateInEntryFormat(ByVal MyDate As Date, Optional ByVal DtFrmt As Boolean = True)       '29/03/2007
        Dim DateVbl As Object = Nothing
        Try
            Dim TmpStr As String = Mid(MyDate.ToString, 1, 10)
            TmpStr = TmpStr.Replace(DateSepChar, "/")
            Dim F1 As Boolean = MyDate = #12:00:00 AM#
            Dim F2 As Boolean = IsBlankDate(MyDate, False)
            If F1 = False And F2 = False Then
                DateVbl = MyDate
                If DtFrmt = True Then
                    DateVbl = Format(DateVbl, "dd/MM/yyyy")
                    DateVbl = DateVbl.ToString.Replace(DateSepChar, "/")
                End If
            End If
        Catch ex As Exception
            MsgBox("ERR/TOOL/010" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        End Try
        Return DateVbl
    End Function
    ''' <summary>
    ''' Parses entry-format text into a DateTime and returns that date's ToString under the current
    ''' culture. Nothing or masked-empty input yields the text of the default DateTime.
    ''' </summary>
    Function GetDateStrInSysFormat(ByVal TxtDate As String) As String
        Dim UsFmt As Boolean = False
        Dim DateVal As DateTime
        Try
            If IsNothing(TxtDate) = True Then
                Return DateVal
            End If
            If UCase(DefDateFormat) = UCase("dd" & DateSepChar & "MM" & DateSepChar & "yyyy") Then
                UsFmt = True
            End If
            If TxtDate = "__" & DateSepChar & "__" & DateSepChar & "____" Or TxtDate.Trim = "" Then
                DateVal = Nothing
                Return DateVal
            End If
            If UsFmt = False Then
                DateVal = CDate(Mid(TxtDate, 4, 2) & DateSepChar & Mid(TxtDate, 1, 2) & DateSepChar & Mid(TxtDate, 7, 4))
            Else
                ' A day above 12 cannot be a month, so the text is parsed as it stands. Otherwise
                ' day and month are swapped before CDate, which reads the string under the current
                ' culture.
                If Val(Mid(TxtDate, 1, 2)) > 12 Then
                    DateVal = CDate(TxtDate)
                Else
                    DateVal = CDate(Mid(TxtDate, 4, 2) & DateSepChar & Mid(TxtDate, 1, 2) & DateSepChar & Mid(TxtDate, 7, 4))
                End If
            End If
        Catch ex As Exception
            ' When the reordered parse fails, the raw text is tried once more, and only a second
            ' failure shows the message.
            Try
                DateVal = CDate(TxtDate)
            Catch ex1 As Exception
                MsgBox("ERR/TOOL/011" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
            End Try
        End Try
        Dim DtVl As Date = DateVal.Date
        Return DtVl.ToString.Replace(DateSepChar, "/")
    End Function


End Module
