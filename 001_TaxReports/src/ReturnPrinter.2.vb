' Turns one- or two-digit numeric strings into English words, rewrites printer control markers
' found in report text, and builds bordered grid rows for printing. makewindowfile and
' releasecontrols move the shared class field point across the text, and the marker-replacing
' helpers read point, so they only work while point holds the current scan position.
' settextforgrid collects cells in the shared GridText and sends each finished row to addline1
' when a call opens a new row.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class ReturnPrinter

    '---- Controls Strings
    '----

    '-------------------
    Public Function NumberToWords(ByVal PStr As String, Optional ByVal IsZeroBlank As Boolean = True) As String
        Dim tens, ones As String
        Dim Temp As String = ""
        tens = ""
        ones = ""
        Try
            If PStr = "00" Or PStr = "0" Then
                If Not IsZeroBlank Then Temp = Temp & "Zero"
            ElseIf PStr = "01" Or PStr = "1" Then
                Temp = Temp & "One"
            ElseIf PStr = "02" Or PStr = "2" Then
                Temp = Temp & "Two"
            ElseIf PStr = "03" Or PStr = "3" Then
                Temp = Temp & "Three"
            ElseIf PStr = "04" Or PStr = "4" Then
                Temp = Temp & "Four"
            ElseIf PStr = "05" Or PStr = "5" Then
                Temp = Temp & "Five"
            ElseIf PStr = "06" Or PStr = "6" Then
                Temp = Temp & "Six"
            ElseIf PStr = "07" Or PStr = "7" Then
                Temp = Temp & "Seven"
            ElseIf PStr = "08" Or PStr = "8" Then
                Temp = Temp & "Eight"
            ElseIf PStr = "09" Or PStr = "9" Then
                Temp = Temp & "Nine"
            ElseIf PStr = "10" Then
                Temp = Temp & "Ten"
            ElseIf PStr = "11" Then
                Temp = Temp & "Eleven"
            ElseIf PStr = "12" Then
                Temp = Temp & "Twelve"
            ElseIf PStr = "13" Then
                Temp = Temp & "Thirteen"
            ElseIf PStr = "14" Then
                Temp = Temp & "Fourteen"
            ElseIf PStr = "15" Then
                Temp = Temp & "Fifteen"
            ElseIf PStr = "16" Then
                Temp = Temp & "Sixteen"
            ElseIf PStr = "17" Then
                Temp = Temp & "Seventeen"
            ElseIf PStr = "18" Then
                Temp = Temp & "Eighteen"
            ElseIf PStr = "19" Then
                Temp = Temp & "Ninteen"
            ElseIf PStr = "20" Then
                Temp = Temp & "Twenty"
            ElseIf PStr = "30" Then
                Temp = Temp & "Thirty"
            ElseIf PStr = "40" Then
                Temp = Temp & "Fourty"
            ElseIf PStr = "50" Then
                Temp = Temp & "Fifty"
            ElseIf PStr = "60" Then
                Temp = Temp & "Sixty"
            ElseIf PStr = "70" Then
                Temp = Temp & "Seventy"
            ElseIf PStr = "80" Then
                Temp = Temp & "Eighty"
            ElseIf PStr = "90" Then
                Temp = Temp & "Ninty"
            Else
                tens = VB.Mid(PStr, 1, 1)
                ones = VB.Mid(PStr, 2, 1)
                tens = tens & "0"
                Temp = Temp & NumberToWords(tens, IsZeroBlank) & " "
                Temp = Temp & NumberToWords(ones, IsZeroBlank)
            End If
        Catch
            MsgBox("ERR/TOOL/004" & vbCrLf & VB.Err.Description, MsgBoxStyle.Critical, VB.Err.Source)
        End Try
        NumberToWords = Temp
    End Function
    '-------------------
    Public Function checkcontr1(ByVal chstr1 As String, ByVal chstr2 As String) As String

        Dim chngstring As String

        ' The marker must begin exactly at the shared position point.
        If VB.Mid(chstr1, point, Len(chstr2)) = chstr2 Then
            If chstr2 = BoldOn Then
                chngstring = Chr(15)
            ElseIf chstr2 = BoldOff Then
                chngstring = Chr(16)
            ElseIf chstr2 = CondenceOn Then
                chngstring = Chr(17)
            ElseIf chstr2 = CondenceOff Then
                chngstring = Chr(18)
            ElseIf chstr2 = DoubleWidthOn Then
                chngstring = Chr(21)
            ElseIf chstr2 = DoubleWidthOff Then
                chngstring = Chr(22)
            ElseIf chstr2 = Moreon Then
                chngstring = Chr(23)
            ElseIf chstr2 = Moreoff Then
                chngstring = Chr(24)
            End If
            ' Keeps the text before point, the one-character code, then the rest. For a
            ' 10-character string with point 4 and a 3-character marker, this keeps characters
            ' 1-3, the code, and characters 7-10 (10-4-3+1 = 4 characters).
            checkcontr1 = VB.Mid(chstr1, 1, point - 1) & chngstring & VB.Mid(chstr1, point + Len(chstr2), Len(chstr1) - point - Len(chstr2) + 1)
        Else
            checkcontr1 = chstr1
        End If
    End Function
    '-------------------
    Public Function makewindowfile(ByVal input As String) As String
        create_connection()
        initlize()

        ' The loop bound is fixed when the loop starts, so shrinking the text only makes later
        ' positions fail to match. Each marker is tried in turn at the same position, and later
        ' checks see the earlier replacements.
        For point = 1 To Len(input)

            input = checkcontr1(input, Init1)
            input = checkcontr1(input, BoldOn)
            input = checkcontr1(input, BoldOff)
            input = checkcontr1(input, CondenceOn)
            input = checkcontr1(input, CondenceOff)
            input = checkcontr1(input, UnderlineOn)
            input = checkcontr1(input, UnderlineOff)
            input = checkcontr1(input, DoubleWidthOn)
            input = checkcontr1(input, DoubleWidthOff)
            input = checkcontr1(input, Moreon)
            input = checkcontr1(input, Moreoff)

        Next

        makewindowfile = input
    End Function
    '-------------------
    Public Function releasecontrols(ByVal input As String) As String
        create_connection()
        initlize()

        ' This uses the same position scan and marker order as makewindowfile, with checkcontr in
        ' place of checkcontr1.
        For point = 1 To Len(input)

            input = checkcontr(input, Init1)
            input = checkcontr(input, BoldOn)
            input = checkcontr(input, BoldOff)
            input = checkcontr(input, CondenceOn)
            input = checkcontr(input, CondenceOff)
            input = checkcontr(input, UnderlineOn)
            input = checkcontr(input, UnderlineOff)
            input = checkcontr(input, DoubleWidthOn)
            input = checkcontr(input, DoubleWidthOff)
            input = checkcontr(input, Moreon)
            input = checkcontr(input, Moreoff)

        Next

        releasecontrols = input
    End Function
    '--------------------
    Public Sub settextforgrid(ByVal grdtxt As String, ByVal wdth As Integer, ByVal chngln As String, ByVal ptch As String, ByVal rightleft As Integer, ByVal tchr As Integer)
        Dim ctr As Integer
        Dim startcontrol, endcontrol As String

        ' ptch picks the marker pair that wraps the row: "N", "C" or "M". Any other value uses no
        ' markers.
        If ptch = "N" Then
            startcontrol = "" & BoldOn
            endcontrol = "" & BoldOff
        ElseIf ptch = "C" Then
            startcontrol = CondenceOn
            endcontrol = CondenceOff
        ElseIf ptch = "M" Then
            startcontrol = Moreon
            endcontrol = Moreoff
        Else
            startcontrol = ""
            endcontrol = ""
        End If

        grdtxt = grdtxt
        ' 0 pads on the left, 1 centres, and 2 uses padright. Any other value leaves the cell
        ' unpadded.
        If rightleft = 0 Then
            grdtxt = grdtxt.PadLeft(wdth)
        ElseIf rightleft = 1 Then
            grdtxt = padcentre(grdtxt, wdth)
        ElseIf rightleft = 2 Then
            grdtxt = padright(grdtxt, wdth)
        End If

        ' "T" closes the row in progress and starts a new one with this cell.
        If chngln = "T" Then
            ' Drops the trailing "|" that closes the last cell, so the row can be padded before
            ' its closing border.
            If GridText.Length > 1 Then GridText = VB.Mid(GridText, 1, GridText.Length - 1)
            If Not (VB.Trim(GridText) = "") Then
                If tchr > 133 Then
                    tchr = tchr + 8
                End If
                ' Adds tchr - length + 1 spaces. A 10-character row with tchr 20 grows to 21
                ' characters, then gets "|". A row already that long gets no spaces.
                For ctr = GridText.Length To tchr
                    GridText = GridText & " "
                Next
                GridText = GridText & "|"
            End If
            ' A row that holds only a start marker, or nothing, becomes a blank and is not
            ' printed. Otherwise it gets the end marker chosen from this call's ptch.
            If GridText = BoldOn & "" Or GridText = "" Or GridText = CondenceOn & "" Or GridText = Moreon & "" Then
                GridText = " "
            Else
                GridText = GridText & endcontrol
            End If
            If Not (VB.Trim(GridText) = "") And Not (VB.Trim(GridText) = "|") And Not (VB.Trim(GridText) = "||") Then
                addline1(GridText)
            End If
            ' The new row opens with this call's start marker and a left border.
            GridText = startcontrol + "|" + grdtxt + "|"
        Else
            ' Without "T", the cell is added to the current row after a space.
            grdtxt = grdtxt & "|"
            GridText = GridText & " " & grdtxt
        End If

    End Sub
End Class
