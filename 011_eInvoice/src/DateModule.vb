' Reads and compares dates held as text with a two-digit day, a two-digit month and a four-digit
' year at fixed positions, and tracks the user's short-date setting as shared state.
' SetSystemDateSeting has to run first, because it fills DefDateFormat, DateSepChar, NullDate1,
' NullDate2 and BlankDate, which IsBlankDate, ConvToDt, GetDateStrInSysFormat and
' GetDateInEntryFormat read. Year, Month and Day cut fixed slices that MonDiff, EndMDay and
' IsLeapYear build on, while GetDateDifference counts days by walking month-length tables. Most
' failures are caught and shown in a message box rather than thrown, so callers get a default or
' partial value back.
Imports Microsoft.Win32

Module DateModule
    ''' <summary>
    ''' Third character of the registry short-date pattern, for example '-' from "dd-MM-yyyy", or
    ''' "/" when the pattern can't be read.
    ''' </summary>
    Public DateSepChar As Char
    ''' <summary>
    ''' Raw short-date pattern from the registry, whose first two letters decide how ConvToDt parses
    ''' text.
    ''' </summary>
    Public DefDateFormat As String = ""
    ''' <summary>
    ''' Day-first or month-first text for placeholder dates, matched against the first ten
    ''' characters of a DateTime's text in IsBlankDate.
    ''' </summary>
    Public NullDate1 As String = ""
    Public NullDate2 As String = ""
    ''' <summary>
    ''' Text of an empty masked date entry, underscores joined by DateSepChar.
    ''' </summary>
    Public BlankDate As String = ""
    ''' <summary>
    ''' Takes characters 6 to 9 and converts them implicitly, so "05/03/2024" gives 2024, while a
    ''' short, null or non-numeric string gives 0 because the exception is swallowed.
    ''' </summary>
    Public Function Year(ByVal Dt As String) As Integer
        Year = 0 'Retuns Year Number 1900 To 9999
        Try
            If Dt.Length >= 10 Then
                Year = Dt.Substring(6, 4)
            End If
        Catch
        End Try
    End Function
    ''' <summary>
    ''' Characters 3 and 4, so "05/03/2024" gives 3, and unreadable input gives 0.
    ''' </summary>
    Public Function Month(ByVal Dt As String) As Integer
        Month = 0 ''Retuns Month Number 01 To 12
        Try
            If Dt.Length >= 10 Then
                Month = Dt.Substring(3, 2)
            End If
        Catch
        End Try
    End Function
    ''' <summary>
    ''' Characters 0 and 1, so "05/03/2024" gives 5, and unreadable input gives 0.
    ''' </summary>
    Public Function Day(ByVal Dt As String) As Integer
        Day = 0 ''Retuns month Day number 1 To 31
        Try
            If Dt.Length >= 10 Then
                Day = Dt.Substring(0, 2)
            End If
        Catch
        End Try
    End Function
    ''' <summary>
    ''' Months from D1 to D2, rounding a part month up unless D1 falls on its month's last day; for
    ''' example, 15/01/2024 to 10/03/2024 gives 2, then 3 because 15 is not 31.
    ''' </summary>
    Public Function MonDiff(ByVal D2 As String, ByVal D1 As String) As Integer
        Dim YearDiff As Integer = Year(D2) - Year(D1)
        Dim DayDiff As Integer = Day(D2) - Day(D1)
        MonDiff = Month(D2) - Month(D1) + (YearDiff * 12)
        ' Same calendar month with a later day counts as one month, so 10/01/2024 to 20/01/2024
        ' gives 1.
        If MonDiff = 0 And DayDiff > 0 Then
            MonDiff += 1
        ElseIf MonDiff > 0 And Day(D1) <> EndMDay(D1) Then
            MonDiff += 1
        End If
    End Function
    ''' <summary>
    ''' Gets the month number through Month and leap status through IsLeapYear, so a month of 0 from
    ''' unreadable text falls to Case Else and yields 31.
    ''' </summary>
    Public Function EndMDay(ByVal DtVal As String) As Integer
        ''Return Month Ending Day Number
        EndMDay = 31
        Dim MonthNo As Integer = 7
        Dim LY As Boolean = False
        MonthNo = Month(DtVal)
        LY = IsLeapYear(DtVal)
        Select Case MonthNo
            Case 1, 3, 5, 7, 8, 10, 12
                EndMDay = 31
            Case 2
                ' February is 29 only when IsLeapYear returns True for the same text.
                EndMDay = IIf(LY, 29, 28)
            Case 4, 6, 9, 11
                EndMDay = 30
            Case Else
                EndMDay = 31
        End Select
    End Function
    ''' <summary>
    ''' Applies only the divisible-by-4 rule, so a year such as 1900 also returns True.
    ''' </summary>
    Public Function IsLeapYear(ByVal DtVal As String) As Boolean
        IsLeapYear = False
        Dim yr As Integer = Year(DtVal)
        If yr Mod 4 = 0 Then IsLeapYear = True
    End Function
    ''' <summary>
    ''' Nothing returns False, a DateTime is compared with placeholder values, and anything else is
    ''' compared as text with the masked blank or a midnight time string.
    ''' </summary>
    Public Function IsBlankDate(ByVal ChkDate As Object) As Boolean
        If Not IsNothing(ChkDate) Then
            Dim ff As Boolean
            If ChkDate.GetType.ToString = "System.DateTime" Then
                ff = (ChkDate = "#1/1/2001#" Or ChkDate = "12:00:00AM")
                If ff Then Return True
                ' Reuses the parameter as the first ten characters of the culture's date text so
                ' it can match NullDate1 or NullDate2.
                ChkDate = Mid(ChkDate.ToString, 1, 10)
                ff = (ChkDate = NullDate1 Or ChkDate = NullDate2)
                If ff Then Return True
            Else
                ' Accepts the masked blank and both spellings of midnight, with and without a
                ' space.
                ff = (ChkDate = BlankDate) Or (ChkDate = "12:00:00AM") Or (ChkDate = "12:00:00 AM")
                If ff Then Return True
            End If
        End If
        Return False
    End Function
    ''' <summary>
    ''' Returns True when CurrDt lies within whichever bounds are given, and an empty bound leaves
    ''' that side open; on failure it shows a message box unless MsgFlagYN is False.
    ''' </summary>
    Public Function IsDateBetween(ByVal CurrDt As String, Optional ByVal sDueDt1 As String = "", Optional ByVal sDueDt2 As String = "", Optional ByVal MsgFlagYN As Boolean = True) As Boolean
        Try
            ' A blank current date passes whenever either bound is blank.
            If (IsBlankDate(CurrDt) And IsBlankDate(sDueDt1)) Or (IsBlankDate(CurrDt) And IsBlankDate(sDueDt2)) Then Return True ''when condition or not set 
            Dim CurDt As Date = ConvToDt(CurrDt), DueDt1 As Date, DueDt2 As Date
            ' Only an upper bound is given, so with sDueDt2 "31/03/2024" a current date of
            ' 01/04/2024 is rejected.
            If sDueDt1 = "" Then
                DueDt2 = ConvToDt(sDueDt2)
                If CurDt > DueDt2 Then
                    If MsgFlagYN Then MsgBox("Enter date before " + sDueDt2 + " date !", MsgBoxStyle.Critical)
                    Return False
                End If
            ElseIf sDueDt2 = "" Then
                DueDt1 = ConvToDt(sDueDt1)
                If CurDt < DueDt1 Then
                    If MsgFlagYN Then MsgBox("Enter date after " + sDueDt1 + " date !", MsgBoxStyle.Critical)
                    Return False
                End If
            Else
                DueDt1 = ConvToDt(sDueDt1)
                DueDt2 = ConvToDt(sDueDt2)
                ' Both bounds are inclusive, so a date equal to either bound passes.
                If CurDt < DueDt1 Or CurDt > DueDt2 Then
                    If MsgFlagYN Then MsgBox("Enter date between " + sDueDt1 + "  to " + sDueDt2 + " !", MsgBoxStyle.Critical)
                    Return False
                End If
            End If
        Catch
            ' After reporting the error, control falls through to the final Return, so a
            ' conversion failure yields True.
            MsgBox("ERR/TOOL/030" & vbCrLf & Err.Description, MsgBoxStyle.Critical)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' A pattern starting "dd" hands the text straight to CDate, and one starting "MM" first
    ''' rewrites day-first text through GetDateStrInSysFormat; any other pattern, or null or empty
    ''' input, leaves the default Date value.
    ''' </summary>
    Public Function ConvToDt(sDueDt1 As String) As Date
        Try
            If Not IsNothing(sDueDt1) Then
                If sDueDt1 <> "" Then
                    Dim bb As Boolean
                    bb = UCase(Mid(DefDateFormat, 1, 2)) = "DD"
                    If bb Then ConvToDt = CDate(sDueDt1)
                    bb = UCase(Mid(DefDateFormat, 1, 2)) = "MM"
                    If bb Then ConvToDt = CDate(GetDateStrInSysFormat(sDueDt1))
                End If
            End If
        Catch
            MsgBox("ERR/TOOL/032" & vbCrLf & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Function
    ''' <summary>
    ''' Counts the days from smdt to bigdt, choosing month lengths by the start year's leap status,
    ''' and returns 0 when either string is shorter than ten characters or has a non-numeric part.
    ''' </summary>
    Public Function GetDateDifference(smdt As String, bigdt As String) As Integer
        ''Returns Negative Days If Smdt Is Bigger Date Than Bigdt
        GetDateDifference = 0
        Try
            Dim StrDay As String, StrMonth As String, StrYear As String, EnDay As String, EnMonth As String, _
                EnYear As String, TmpMonth As Integer, Lp As Integer, FebOK As Boolean
            If smdt.Length >= 10 And bigdt.Length >= 10 Then
                StrDay = smdt.Substring(0, 2).Trim
                StrMonth = smdt.Substring(3, 2).Trim
                StrYear = smdt.Substring(6, 4).Trim
                EnDay = bigdt.Substring(0, 2).Trim
                EnMonth = bigdt.Substring(3, 2).Trim
                EnYear = bigdt.Substring(6, 4).Trim
                If IsNumeric(StrDay) And IsNumeric(StrMonth) And IsNumeric(StrYear) And IsNumeric(EnDay) And IsNumeric(EnMonth) And IsNumeric(EnYear) Then
                    ' Both tables are indexed by month minus one, and the second gives February 29
                    ' days.
                    Dim DaysInMonth As Integer() = {31, 28, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
                    Dim DaysInMonth_NLY As Integer() = {31, 29, 31, 30, 31, 30, 31, 31, 30, 31, 30, 31}
                    Dim DimMonth(11) As Integer
                    TmpMonth = 0
                    FebOK = False
                    If StrYear = EnYear Then FebOK = True
                    If Date.IsLeapYear(StrYear) Then
                        DimMonth = DaysInMonth_NLY ''NLY=Next LEAP YEAR IF STARTING YEAR IS NEXT YEAR TO 29 FEB LYear
                    Else
                        DimMonth = DaysInMonth
                    End If
                    If FebOK Then
                        If Val(StrMonth) = Val(EnMonth) Then ''START AND END YEAR SAME AND START AND END MONTH SAME 
                            ' Same month, so 10/03/2024 to 25/03/2024 gives 15.
                            GetDateDifference = GetDateDifference + (EnDay - StrDay)
                        ElseIf Val(StrMonth) < Val(EnMonth) Then ''START AND END YEAR SAME BUT START MONTH SMALLER THAN END MONTH 
                            ' Earlier start month: 20/01/2023 to 10/03/2023 adds 31-20=11, then 28
                            ' for February, then 10, giving 49.
                            GetDateDifference = GetDateDifference + DimMonth(StrMonth - 1) - StrDay
                            StrMonth += 1
                            ' Adds whole months until the end month, stopping before December.
                            While Val(StrMonth) < 12 And Val(StrMonth) <> Val(EnMonth)
                                GetDateDifference += DimMonth(StrMonth - 1)
                                StrMonth += 1
                            End While
                            GetDateDifference = GetDateDifference + EnDay
                        Else ''START AND END YEAR SAME BUT START MONTH GREATER THAN END MONTH 
                            ' Later start month builds a negative count: 10/03/2023 back to
                            ' 20/01/2023 gives -11, then -28, then -10, which is -49.
                            GetDateDifference = GetDateDifference - (DimMonth(EnMonth - 1) - EnDay)
                            StrMonth -= 1
                            While Val(StrMonth) > 0 And Val(StrMonth) <> Val(EnMonth)
                                GetDateDifference = GetDateDifference - DimMonth(StrMonth - 1)
                                StrMonth -= 1
                            End While
                            GetDateDifference = GetDateDifference - StrDay
                        End If
                        Exit Function
                    Else
                        ' Each year strictly between the two adds a fixed 365, the start year adds
                        ' the rest of its months, and the end year adds months from January using
                        ' its own leap table.
                        If StrYear < EnYear Then ''START YEAR SMALLER THAN END YEAR 
                            Dim SYr As Integer = StrYear, EYr As Integer = EnYear
                            For Lp = SYr To EYr
                                If Lp <> StrYear And Lp <> EnYear Then
                                    GetDateDifference += 365
                                Else
                                    If Lp <> EnYear Then
                                        ' Rest of the start year: 20/12/2023 to 10/01/2024 adds
                                        ' 31-20=11 here, then 10 in the end year, giving 21.
                                        GetDateDifference += (DimMonth(StrMonth - 1) - StrDay)
                                        StrMonth += 1
                                        While Val(StrMonth) < 13
                                            GetDateDifference += DimMonth(StrMonth - 1)
                                            StrMonth += 1
                                        End While
                                    End If
                                    If Lp = EnYear Then
                                        If Date.IsLeapYear(EnYear) Then
                                            DimMonth = DaysInMonth_NLY
                                        Else
                                            DimMonth = DaysInMonth
                                        End If
                                        StrMonth = 1
                                        While Val(StrMonth) < Val(EnMonth)
                                            GetDateDifference += DimMonth(StrMonth - 1)
                                            StrMonth += 1
                                        End While
                                        GetDateDifference += Val(EnDay)
                                    End If
                                End If
                            Next
                        ElseIf StrYear > EnYear Then ''START YEAR GREATER THAN END YEAR 
                            ' Walks from the earlier year up to the later one like the branch
                            ' above, then negates the total.
                            Dim SYr As Integer = EnYear, EYr As Integer = StrYear
                            For Lp = SYr To EYr
                                If Lp <> StrYear And Lp <> EnYear Then
                                    GetDateDifference += 365
                                Else
                                    If Lp <> StrYear Then
                                        GetDateDifference += (DimMonth(StrMonth - 1) - StrDay)
                                        StrMonth += 1
                                        While Val(StrMonth) < 13
                                            GetDateDifference += DimMonth(StrMonth - 1)
                                            StrMonth += 1
                                        End While
                                    End If
                                    If Lp = StrYear Then
                                        If Date.IsLeapYear(EnYear) Then
                                            DimMonth = DaysInMonth_NLY
                                        Else
                                            DimMonth = DaysInMonth
                                        End If
                                        StrMonth = 1
                                        While Val(StrMonth) < Val(EnMonth)
                                            GetDateDifference += DimMonth(StrMonth - 1)
                                            StrMonth += 1
                                        End While
                                        GetDateDifference += Val(EnDay)
                                    End If
                                End If
                            Next
                            GetDateDifference = -(GetDateDifference)
                        End If
                    End If
                End If
            End If
        Catch
            ' Any parsing or indexing failure lands here, and the function returns whatever had
            ' built up so far.
            MsgBox("Date Structure Problem !", MsgBoxStyle.Critical)
        End Try
    End Function
    ''' <summary>
    ''' Returns Nothing for the default DateTime or a blank-looking date, otherwise the DateTime
    ''' itself or, when DtFrmt is True, day-first text with "/" separators.
    ''' </summary>
    Public Function GetDateInEntryFormat(MyDate As DateTime, Optional DtFrmt As Boolean = True) As Object
        Dim MyDateStr As String = Nothing
        Try
            MyDateStr = Mid(MyDate.ToString, 1, 10)
            MyDateStr = MyDateStr.Replace(DateSepChar, "/")
            ' A literal holding only a time carries the date 01/01/0001, so this compares against
            ' the default DateTime value.
            If Not (MyDate = #12:00:00 AM# Or IsBlankDate(MyDate)) Then
                GetDateInEntryFormat = MyDate
                If DtFrmt Then
                    ' In a .NET custom format, "/" becomes the culture's date separator, so the
                    ' next line turns it back into "/".
                    GetDateInEntryFormat = Format(GetDateInEntryFormat, "dd/MM/yyyy")
                    GetDateInEntryFormat = GetDateInEntryFormat.ToString.Replace(DateSepChar, "/")
                End If
            End If
        Catch
            MsgBox("ERR/TOOL/010" & vbCrLf & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Function
    ''' <summary>
    ''' Expects day-first entry text, parses it into a Date and returns that date's culture text
    ''' with DateSepChar swapped for "/".
    ''' </summary>
    Public Function GetDateStrInSysFormat(TxtDate As String) As String
        Dim USysDtFrmt As Boolean = False, DtVal As Date
        Try
            If IsNothing(TxtDate) Then Return DtVal
            If UCase(DefDateFormat) = UCase("dd" & DateSepChar & "MM" & DateSepChar & "yyyy") Then
                USysDtFrmt = True
            End If
            ' A masked blank or whitespace-only text yields the default date's text instead of a
            ' parse.
            If TxtDate = "__" & DateSepChar & "__" & DateSepChar & "____" Or TxtDate.Trim = "" Then
                DtVal = Nothing
                Return DtVal
            End If
            If Not USysDtFrmt Then
                ' For a system pattern that isn't day-first, the text is rebuilt month-first
                ' before CDate, so "25/12/2023" becomes "12/25/2023".
                DtVal = CDate(Mid(TxtDate, 4, 2) & DateSepChar & Mid(TxtDate, 1, 2) & DateSepChar & Mid(TxtDate, 7, 4))
            Else
                ' When the system is day-first and the first part exceeds 12, the text parses as
                ' is; otherwise "05/03/2024" goes to CDate as "03/05/2024".
                If Val(Mid(TxtDate, 1, 2)) > 12 Then
                    DtVal = CDate(TxtDate)
                Else
                    DtVal = CDate(Mid(TxtDate, 4, 2) & DateSepChar & Mid(TxtDate, 1, 2) & DateSepChar & Mid(TxtDate, 7, 4))
                End If
            End If
        Catch
            MsgBox("ERR/TOOL/011" & vbCrLf & Err.Description, MsgBoxStyle.Critical)
        End Try
        ' Runs after errors too, so a failed parse returns the default date's text.
        GetDateStrInSysFormat = DtVal.Date.ToString.Replace(DateSepChar, "/")
    End Function
    Public Function SetSystemDateSeting() As Boolean
        Try
            ' GetValue gives Nothing when the key is missing and "" when the value is missing, and
            ' either one makes Chars(2) throw, so the catch supplies "/".
            DefDateFormat = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "")
            DateSepChar = DefDateFormat.Chars(2)
        Catch
            DateSepChar = "/"
        End Try
        Try
            ' Day-first and month-first patterns set their placeholder dates, and any other
            ' pattern has the registry setting rewritten to MM/dd/yyyy, ignoring write failures,
            ' while DefDateFormat and DateSepChar keep the values already read.
            If UCase(DefDateFormat) = UCase("dd" & DateSepChar & "MM" & DateSepChar & "yyyy") Then
                NullDate1 = "30/12/1899"
                NullDate2 = "01/01/1900"
            ElseIf UCase(DefDateFormat) = UCase("MM" & DateSepChar & "dd" & DateSepChar & "yyyy") Then
                NullDate1 = "12/30/1899"
                NullDate2 = "01/01/1900"
            Else
                Try
                    Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "MM/dd/yyyy")
                Catch ex As Exception

                End Try
                NullDate1 = "12/30/1899"
                NullDate2 = "01/01/1900"
            End If
            NullDate1 = NullDate1.Replace(DateSepChar, "/")
            NullDate2 = NullDate2.Replace(DateSepChar, "/")
            ' Built from the same separator as the masked text that IsBlankDate and
            ' GetDateStrInSysFormat check.
            BlankDate = "__" & DateSepChar & "__" & DateSepChar & "____"
        Catch
            MsgBox("ERR/TOOL/012" & vbCrLf & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Function

End Module
