''' <summary>
''' Turns dates and rupee amounts into display strings. retmdy reorders a day-first date string and
''' reparses it. monthly stores a start and end date in the instance fields Fdt and TDt for a month
''' or quarter code, based on SelDeal.Yr. ConvAmtTxt spells an amount in words by splitting its
''' digits into Indian groups and passing each group to retwamt. Fdt and TDt belong to each
''' instance, so a caller must read them from the same instance on which monthly ran.
''' </summary>
Public Class Class1
    Public Shared FrDate, Flg As Integer
    Public Shared Path As String
    Public Shared MPath As String
    Public Fdt As String
    Public TDt As String
    ''' <summary>
    ''' The result is assigned only when val1 is 1; any other value leaves it unset, so Nothing is
    ''' returned.
    ''' </summary>
    Function retval(ByVal val1 As Integer) As String
        If val1 = 1 Then
            retval = "1"
        End If
    End Function
    ''' <summary>
    ''' Reads fixed positions of a dd/mm/yyyy string and swaps them to month first, so "25/12/2023"
    ''' becomes "12/25/2023" before CDate parses it.
    ''' </summary>
    Function retmdy(ByVal datestr As String) As String
        ' If CDate fails, the assignment is skipped and dateval keeps its default Date value,
        ' which is then returned as text.
        On Error Resume Next
        Dim chr As Char
        Dim dateval As Date
        chr = "d"
        retmdy = Mid$(datestr, 4, 2)
        retmdy = retmdy & "/"
        retmdy = retmdy & Mid$(datestr, 1, 2)
        retmdy = retmdy & "/"
        retmdy = retmdy & Mid$(datestr, 7, 4)
        dateval = CDate(retmdy)
        ' Converting the Date back to String uses the current culture, so the output format
        ' follows regional settings rather than the rebuilt text.
        retmdy = dateval
        Exit Function
    End Function
    ''' <summary>
    ''' Codes 4 to 12 are months of SelDeal.Yr, and codes 1 to 3 are months of the following year,
    ''' giving an April-to-March year. Codes 21 to 24 are its quarters, and code 31 is the single
    ''' day at the end of March. Any other code leaves Fdt and TDt as they were.
    ''' </summary>
    Function monthly(ByVal rdate As Integer) As String
        If rdate = 4 Then
            Fdt = "01" & "/04/" & SelDeal.Yr
            TDt = "30" & "/04/" & SelDeal.Yr
        ElseIf rdate = 5 Then
            Fdt = "01" & "/05/" & SelDeal.Yr
            TDt = "31" & "/05/" & SelDeal.Yr
        ElseIf rdate = 6 Then
            Fdt = "01" & "/06/" & SelDeal.Yr
            TDt = "30" & "/06/" & SelDeal.Yr
        ElseIf rdate = 7 Then
            Fdt = "01" & "/07/" & SelDeal.Yr
            TDt = "31" & "/07/" & SelDeal.Yr
        ElseIf rdate = 8 Then
            Fdt = "01" & "/08/" & SelDeal.Yr
            TDt = "31" & "/08/" & SelDeal.Yr
        ElseIf rdate = 9 Then
            Fdt = "01" & "/09/" & SelDeal.Yr
            TDt = "30" & "/09/" & SelDeal.Yr
        ElseIf rdate = 10 Then
            Fdt = "01" & "/10/" & SelDeal.Yr
            TDt = "31" & "/10/" & SelDeal.Yr
        ElseIf rdate = 11 Then
            Fdt = "01" & "/11/" & SelDeal.Yr
            TDt = "30" & "/11/" & SelDeal.Yr
        ElseIf rdate = 12 Then
            Fdt = "01" & "/12/" & SelDeal.Yr
            TDt = "31" & "/12/" & SelDeal.Yr
        ElseIf rdate = 1 Then
            Fdt = "01" & "/01/" & CStr(Val(SelDeal.Yr) + 1)
            TDt = "31" & "/01/" & CStr(Val(SelDeal.Yr) + 1)
        ElseIf rdate = 2 Then
            Fdt = "01" & "/02/" & CStr(SelDeal.Yr + 1)
            Dim fullyear As Integer
            fullyear = SelDeal.Yr + 1
            TDt = "28" & "/02/" & CStr(SelDeal.Yr + 1)
            ' The leap test uses the following year, so with Yr 2023 it checks 2024 and gives
            ' 29/02/2024.
            If System.DateTime.IsLeapYear(fullyear) Then TDt = "29" & "/02/" & CStr(SelDeal.Yr + 1)
        ElseIf rdate = 3 Then
            Fdt = "01" & "/03/" & CStr(SelDeal.Yr + 1)
            TDt = "31" & "/03/" & CStr(SelDeal.Yr + 1)
        ElseIf rdate = 21 Then
            Fdt = "01" & "/04/" & SelDeal.Yr
            TDt = "30" & "/06/" & SelDeal.Yr
        ElseIf rdate = 22 Then
            Fdt = "01" & "/07/" & SelDeal.Yr
            TDt = "30" & "/09/" & SelDeal.Yr
        ElseIf rdate = 23 Then
            Fdt = "01" & "/10/" & SelDeal.Yr
            TDt = "31" & "/12/" & SelDeal.Yr
        ElseIf rdate = 24 Then
            Fdt = "01" & "/01/" & CStr(SelDeal.Yr + 1)
            TDt = "31" & "/03/" & CStr(SelDeal.Yr + 1)
        ElseIf rdate = 31 Then
            Fdt = "31/03/" & CStr(SelDeal.Yr + 1)
            TDt = "31/03/" & CStr(SelDeal.Yr + 1)

        End If
        ' The function name itself is never assigned, so Nothing is returned. The real output is
        ' in Fdt and TDt.
        Return monthly
    End Function
    ''' <summary>
    ''' A negative amount is prefixed with "minus". The sign is taken off before the digits are
    ''' spelled.
    ''' </summary>
    Public Function ConvAmtTxt(ByVal amtval As Double)

        Dim Str1, amttxt, amttemp As String
        Dim ln, tno As Integer
        Dim Str2, ans, paisachkflg As String
        Dim Flgch1 As Boolean
        Flgch1 = False
        ans = ""
        If amtval < 0 Then
            ans = "minus"
        End If
        amttxt = Trim(CStr(Math.Abs(amtval)))

        Dim g As Integer
        ' Only the first two digits after the point are used. A single digit is padded, so 12.5
        ' gives "50" and then " Fifty Paisa".
        g = InStr(amttxt, ".")

        If g > 0 Then
            Str1 = Mid(amttxt, g + 1, 2)
            If Len(Str1) = 1 Then Str1 = Str1 & "0"
            Str2 = retwamt(Str1)
            If Str2 <> "" Then
                Str2 = Str2 & " Paisa"
            End If
            amttxt = Mid(amttxt, 1, g - 1)
            paisachkflg = Str2
        End If
        ln = amttxt.Length
        tno = 0
        amttemp = ""
        ' Consumes digits from the right, one group per pass. tno 0 takes two digits (Rupees), tno
        ' 1 takes one (Hundred), and tno 2, 3 and 4 take two each (Thousand, Lac, Crore). For
        ' 123456 the groups are "56", "4", "23" and "1". They give " One Lac Twenty Three Thousand
        ' Four Hundred Fifty Six Rupees".
        While ln > 0
            Select Case ln
                Case Is > 2
                    If tno <> 1 Then
                        Str1 = Mid(amttxt, ln - 1, 2)
                        Str2 = retwamt(Str1)
                        amttxt = Mid(amttxt, 1, ln - 2)
                        ln = amttxt.Length
                    Else
                        Str1 = Mid(amttxt, ln, 1)
                        Str2 = retwamt(Str1)
                        amttxt = Mid(amttxt, 1, ln - 1)
                        ln = amttxt.Length
                    End If

                ' Two or fewer digits left: outside the hundreds slot, the whole rest is spelled
                ' at once, which ends the loop.
                Case Else
                    If tno <> 1 Then
                        Str2 = retwamt(amttxt)
                        amttxt = ""
                        ln = 0
                    Else
                        Str1 = Mid(amttxt, ln, 1)
                        Str2 = retwamt(Str1)
                        amttxt = Mid(amttxt, 1, ln - 1)
                        ln = amttxt.Length
                    End If

            End Select
            ' A zero group spells as empty, so it gets no scale word. For 100, the "00" group adds
            ' nothing.
            If Str2 <> "" Then
                Select Case tno
                    Case 0
                        Str2 = Str2 & " Rupees"
                        Flgch1 = True
                    Case 1
                        Str2 = Str2 & " Hundred"
                    Case 2
                        Str2 = Str2 & " Thousand"
                    Case 3
                        Str2 = Str2 & " Lac"
                    Case 4
                        Str2 = Str2 & " Crore"
                End Select
            End If
            amttemp = Str2 & amttemp
            ' Groups past tno 4 are still spelled, but the Select adds no scale word for them.
            tno = tno + 1
        End While
        ' Covers a zero rupee group. For 100, "Rupees" is appended after " One Hundred", and for 0
        ' the result is just " Rupees".
        If Flgch1 = False Then amttemp = amttemp & " Rupees"
        If paisachkflg <> "" Then
            amttemp = amttemp & paisachkflg
        End If

        ' Each word starts with a space, so "minus" joins to give "minus One ...".
        Return ans & amttemp

    End Function

    ''' <summary>
    ''' Maps a one or two character digit string to words, each with a leading space so the pieces
    ''' can be concatenated. "0" and "00" give an empty string.
    ''' </summary>
    Public Function retwamt(ByVal pstr As String)
        Dim astr, bstr As String
        retwamt = ""
        Select Case pstr
            Case "0"
                retwamt = retwamt & ""
            Case "1"
                retwamt = retwamt & " One"
            Case "2"
                retwamt = retwamt & " Two"
            Case "3"
                retwamt = retwamt & " Three"
            Case "4"
                retwamt = retwamt & " Four"
            Case "5"
                retwamt = retwamt & " Five"
            Case "6"
                retwamt = retwamt & " Six"
            Case "7"
                retwamt = retwamt & " Seven"
            Case "8"
                retwamt = retwamt & " Eight"
            Case "9"
                retwamt = retwamt & " Nine"
            Case "00"
                retwamt = retwamt & ""
            Case "01"
                retwamt = retwamt & " One"
            Case "02"
                retwamt = retwamt & " Two"
            Case "03"
                retwamt = retwamt & " Three"
            Case "04"
                retwamt = retwamt & " Four"
            Case "05"
                retwamt = retwamt & " Five"
            Case "06"
                retwamt = retwamt & " Six"
            Case "07"
                retwamt = retwamt & " Seven"
            Case "08"
                retwamt = retwamt & " Eight"
            Case "09"
                retwamt = retwamt & " Nine"
            Case "10"
                retwamt = retwamt & " Ten"
            Case "11"
                retwamt = retwamt & " Eleven"
            Case "12"
                retwamt = retwamt & " Twelve"
            Case "13"
                retwamt = retwamt & " Thirteen"
            Case "14"
                retwamt = retwamt & " Fourteen"
            Case "15"
                retwamt = retwamt & " Fifteen"
            Case "16"
                retwamt = retwamt & " Sixteen"
            Case "17"
                retwamt = retwamt & " Seventeen"
            Case "18"
                retwamt = retwamt & " Eighteen"
            Case "19"
                retwamt = retwamt & " Ninteen"
            Case "20"
                retwamt = retwamt & " Twenty"
            Case "30"
                retwamt = retwamt & " Thirty"
            Case "40"
                retwamt = retwamt & " Fourty"
            Case "50"
                retwamt = retwamt & " Fifty"
            Case "60"
                retwamt = retwamt & " Sixty"
            Case "70"
                retwamt = retwamt & " Seventy"
            Case "80"
                retwamt = retwamt & " Eighty"
            Case "90"
                retwamt = retwamt & " Ninty"
            ' A two-digit value with no direct entry is split into tens and units. "45" becomes
            ' retwamt("40") plus retwamt("5"), giving " Fourty Five". Only the first two
            ' characters are read.
            Case Else
                astr = Mid(pstr, 1, 1)
                bstr = Mid(pstr, 2, 1)
                astr = astr & "0"
                retwamt = retwamt + (retwamt(astr) + "")
                retwamt = retwamt + retwamt(bstr)
        End Select

    End Function
End Class
