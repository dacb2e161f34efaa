' Turns one- or two-digit strings into English words and converts printer control codes in report
' text and grid rows. makewindowfile walks a string using the shared point counter, and at each
' position checkcontr1 replaces any control code found there with one control character;
' releasecontrols walks the same way using checkcontr. settextforgrid collects cells in _gridLine
' and, when a new row begins, closes the buffered row at a fixed column and passes it to addline1.
Option Strict Off
Option Explicit On

Imports System.Drawing.Printing
Partial Public Class TaxFormReport

    ''' <summary>
    ''' Each word comes back with a leading space. Exact cases cover 0–20 and round tens, and zero
    ''' ("0" or "00") gives an empty string.
    ''' </summary>
    Public Function retwamt(ByVal pstr As String)
        Dim str1, str2 As String
        Dim retstr As String = ""

        Select Case pstr
            Case "0"
                retstr = retstr + ""
            Case "1"
                retstr = retstr + " One"
            Case "2"
                retstr = retstr + " Two"
            Case "3"
                retstr = retstr + " Three"
            Case "4"
                retstr = retstr + " Four"
            Case "5"
                retstr = retstr + " Five"
            Case "6"
                retstr = retstr + " Six"
            Case "7"
                retstr = retstr + " Seven"
            Case "8"
                retstr = retstr + " Eight"
            Case "9"
                retstr = retstr + " Nine"
            Case "00"
                retstr = retstr + ""
            Case "01"
                retstr = retstr + " One"
            Case "02"
                retstr = retstr + " Two"
            Case "03"
                retstr = retstr + " Three"
            Case "04"
                retstr = retstr + " Four"
            Case "05"
                retstr = retstr + " Five"
            Case "06"
                retstr = retstr + " Six"
            Case "07"
                retstr = retstr + " Seven"
            Case "08"
                retstr = retstr + " Eight"
            Case "09"
                retstr = retstr + " Nine"
            Case "10"
                retstr = retstr + " Ten"
            Case "11"
                retstr = retstr + " Eleven"
            Case "12"
                retstr = retstr + " Twelve"
            Case "13"
                retstr = retstr + " Thirteen"
            Case "14"
                retstr = retstr + " Fourteen"
            Case "15"
                retstr = retstr + " Fifteen"
            Case "16"
                retstr = retstr + " Sixteen"
            Case "17"
                retstr = retstr + " Seventeen"
            Case "18"
                retstr = retstr + " Eighteen"
            Case "19"
                retstr = retstr + " Ninteen"
            Case "20"
                retstr = retstr + " Twenty"
            Case "30"
                retstr = retstr + " Thirty"
            Case "40"
                retstr = retstr + " Fourty"
            Case "50"
                retstr = retstr + " Fifty"
            Case "60"
                retstr = retstr + " Sixty"
            Case "70"
                retstr = retstr + " Seventy"
            Case "80"
                retstr = retstr + " Eighty"
            Case "90"
                retstr = retstr + " Ninty"
            ' Splits into tens and units, so "47" becomes "40" and "7", each found on recursion,
            ' giving " Fourty Seven".
            Case Else
                str1 = Mid(pstr, 1, 1)
                str2 = Mid(pstr, 2, 1)
                str1 = str1 + "0"
                retstr = retstr + (retwamt(str1) + "")
                retstr = retstr + retwamt(str2)
        End Select
        retwamt = retstr
    End Function

    ''' <summary>
    ''' Tests only the text at the shared point position against one code; if it does not match,
    ''' chstr1 comes back unchanged. A code missing from the Select leaves replcolstr as Nothing,
    ''' which concatenates as empty text, so that code is simply removed.
    ''' </summary>
    Public Function checkcontr1(ByVal chstr1 As String, ByVal chstr2 As String) As String
        Dim replcolstr As String
        If Mid(chstr1, point, Len(chstr2)) = chstr2 Then
            Select Case chstr2
                Case BoldOn
                    replcolstr = Chr(15)
                Case BoldOff
                    replcolstr = Chr(16)
                Case CondenceOn
                    replcolstr = Chr(17)
                Case CondenceOff
                    replcolstr = Chr(18)
                Case DoubleWidthOn
                    replcolstr = Chr(21)
                Case DoubleWidthOff
                    replcolstr = Chr(22)
                Case Moreon
                    replcolstr = Chr(23)
                Case Moreoff
                    replcolstr = Chr(24)
            End Select

            ' With a 10-character chstr1, point 4 and a 2-character code, this keeps characters
            ' 1–3, inserts the replacement, then takes 10-4-2+1 = 5 characters from position 6.
            checkcontr1 = Mid(chstr1, 1, point - 1) + replcolstr + Mid(chstr1, point + Len(chstr2), Len(chstr1) - point - Len(chstr2) + 1)

        Else
            checkcontr1 = chstr1
        End If
    End Function

    ''' <summary>
    ''' The loop bound is fixed at the starting length, so once replacements shorten input, later
    ''' positions read past the end, where Mid gives empty text and nothing matches.
    ''' </summary>
    Public Function makewindowfile(ByVal input As String) As String
        create_connection()
        initlize()
        ' All codes are tried at each position in this order, so each check sees text already
        ' rewritten by earlier ones at the same point.
        For point = 1 To Len(input)
            input = checkcontr1(input, Me.Init1)
            input = checkcontr1(input, Me.BoldOn)
            input = checkcontr1(input, Me.BoldOff)
            input = checkcontr1(input, Me.CondenceOn)
            input = checkcontr1(input, Me.CondenceOff)
            input = checkcontr1(input, Me.UnderlineOn)
            input = checkcontr1(input, Me.UnderlineOff)
            input = checkcontr1(input, Me.DoubleWidthOn)
            input = checkcontr1(input, Me.DoubleWidthOff)
            input = checkcontr1(input, Me.Moreon)
            input = checkcontr1(input, Me.Moreoff)
        Next
        makewindowfile = input
    End Function
    Public Function releasecontrols(ByVal input As String) As String
        create_connection()
        initlize()
        For point = 1 To Len(input)
            input = checkcontr(input, Me.Init1)
            input = checkcontr(input, Me.BoldOn)
            input = checkcontr(input, Me.BoldOff)
            input = checkcontr(input, Me.CondenceOn)
            input = checkcontr(input, Me.CondenceOff)
            input = checkcontr(input, Me.UnderlineOn)
            input = checkcontr(input, Me.UnderlineOff)
            input = checkcontr(input, Me.DoubleWidthOn)
            input = checkcontr(input, Me.DoubleWidthOff)
            input = checkcontr(input, Me.Moreon)
            input = checkcontr(input, Me.Moreoff)
        Next
        releasecontrols = input
    End Function
    ''' <summary>
    ''' ptch chooses the start and end codes, rightleft chooses the padding, and chngln "T" makes
    ''' this cell start a new row.
    ''' </summary>
    Public Sub settextforgrid(ByVal grdtxt As String, ByVal wdth As Integer, ByVal chngln As String, _
    ByVal ptch As String, ByVal rightleft As Integer, ByVal tchr As Integer)
        Dim ban As String
        Dim ender As String
        Select Case ptch
            Case "N"
                ban = "" + BoldOn
                ender = "" + BoldOff
            Case "C"
                ban = CondenceOn
                ender = CondenceOff
            Case "M"
                ban = Moreon
                ender = Moreoff
            Case Else
                ban = ""
                ender = ""
        End Select
        grdtxt = grdtxt
        Select Case rightleft
            Case 0
                ' PadLeft puts the spaces before the text, so the cell is right-aligned.
                grdtxt = grdtxt.PadLeft(wdth)

            Case 1
                grdtxt = padcentre(grdtxt, wdth)
            Case 2
                grdtxt = padright(grdtxt, wdth)
        End Select
        If chngln = "T" Then

            ' Removes the trailing "|" from the last cell so the closing border can go at a fixed
            ' column.
            If _gridLine.Length > 1 Then
                _gridLine = Mid(_gridLine, 1, _gridLine.Length - 1)
            End If

            If Trim(_gridLine) <> "" Then
                If tchr > 133 Then
                    tchr = tchr + 8
                End If
                ' Pads to length tchr + 1, so the border becomes character tchr + 2: a 5-character
                ' row with tchr 10 gets 6 spaces, then "|" as character 12. A longer row gets no
                ' padding.
                For count As Integer = _gridLine.Length To tchr
                    _gridLine = _gridLine + " "
                Next
                _gridLine = _gridLine + "|"
            End If
            ' A row that is empty or holds only a start code becomes one space, which the next
            ' test treats as blank.
            If (_gridLine = (Me.BoldOn + "") Or _gridLine = "" Or _gridLine = (Me.CondenceOn + "") Or _gridLine = (Me.Moreon + "")) Then
                _gridLine = " "
            Else

                ' The end code comes from this call's ptch, not from the call that opened the row.
                _gridLine = _gridLine + ender
            End If
            If Trim(_gridLine) <> "" And Trim(_gridLine) <> "|" And Trim(_gridLine) <> "||" Then
                addline1(_gridLine)
            End If
            _gridLine = ban + "|" + grdtxt + "|"
        Else
            ' Any other chngln value adds the cell to the current row, after a space and closed
            ' with "|".
            grdtxt = grdtxt + "|"
            _gridLine = _gridLine + " " + grdtxt
        End If
    End Sub


End Class
