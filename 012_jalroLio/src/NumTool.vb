''' <summary>
''' Rounds amounts, pads them to a fixed number of decimals or a fixed layout, groups their integer
''' digits in lakh/crore style, and spells amounts out in words as rupees and paisa. Most routines
''' split their input at the decimal point with GetAmtDecVal and then work on the integer and
''' fraction strings separately. ConvTextToDecimal chains GetRoundedVal, GetAmtDecVal and
''' GetAmtWithSepr, while ConvAmtInWord groups the digits with GetAmtWithSepr and names each group
''' with RetWAmt. The module holds no state, so its routines can be called in any order. Apart from
''' Empty, each public routine catches its own exceptions and returns what it had built so far or a
''' preset default, and RetWAmt reports errors in a message box.
''' </summary>
Public Module NumTool

    ''' <summary>
    ''' GetRoundedVal checks only for Flooring and Ceiling, so Nearest and any other value take the
    ''' nearest-rounding path.
    ''' </summary>
    Public Enum RoundType
        Nearest = 1
        Flooring = 2
        Ceiling = 3
    End Enum
    ''' <summary>
    ''' Rounds to the nearest value at DecimalDigit places, pads the fraction to DecimalDigit
    ''' digits, then optionally adds separators. Example: 1234.5 with 2 digits stays 1234.5, becomes
    ''' 1234.50 and then 1,234.50. After an exception, whatever NewVal held at that point is
    ''' returned.
    ''' </summary>
    Public Function ConvTextToDecimal(ByVal NumVal As Object, ByVal DecimalDigit As Integer, Optional ByVal WithSepr As Boolean = True, Optional ByVal WithNegSign As Boolean = False) As String
        Dim NewVal = ""
        Try
            Dim ArrDecVal() As String
            NumVal = NumVal.ToString
            NewVal = GetRoundedVal(NumVal, DecimalDigit, RoundType.Nearest)
            If DecimalDigit > 0 Then
                ArrDecVal = GetAmtDecVal(NewVal, False)
                ' An integer result has no dot, so GetAmtDecVal supplies "0" as the fraction and
                ' the padding turns 12 into 12.00.
                NewVal = ArrDecVal(0) & "." & StrTool.Padright(ArrDecVal(1), DecimalDigit, "0")
            End If
            If WithSepr Then NewVal = GetAmtWithSepr(NewVal)
            ' Val stops at the first comma, so only the leading digit group decides this test, and
            ' "-" is prefixed only when that value is positive.
            If WithNegSign Then NewVal = IIf(Val(NewVal) > 0, "-", "") & NewVal
        Catch
        End Try
        Return NewVal
    End Function


    ''' <summary>
    ''' Lays AmtStr out in the shape of FrmtStr: the integer part is space-padded on the left to the
    ''' width of the format's integer part, and when the format has a dot the fraction is
    ''' zero-padded to the format's fraction width. Example: "12.5" with "9999.99" gives "  12.50".
    ''' AmtStr is assigned first, so on error it comes back unchanged.
    ''' </summary>
    Public Function ConvTextTo9Form(ByVal AmtStr As String, ByVal FrmtStr As String, Optional ByVal NagtToBrkt As Boolean = False) As String
        ConvTextTo9Form = AmtStr
        Try
            Dim DotIndx As Integer = FrmtStr.IndexOf("."), ArrDotVal(), ArrCntVal() As String
            ArrDotVal = GetAmtDecVal(FrmtStr, False)
            ArrCntVal = GetAmtDecVal(AmtStr, False)
            ConvTextTo9Form = StrTool.Padleft(ArrCntVal(0), ArrDotVal(0).Length, " ")
            If Not DotIndx = -1 Then ConvTextTo9Form &= "." & StrTool.Padright(ArrCntVal(1), ArrDotVal(1).Length, "0")
            ' Val skips leading spaces when testing the sign; a negative result then loses its
            ' first character and is wrapped in parentheses.
            If Val(ConvTextTo9Form) < 0 And NagtToBrkt Then ConvTextTo9Form = "(" & ConvTextTo9Form.Substring(1) & ")"
        Catch
        End Try
    End Function

    ''' <summary>
    ''' Splits an amount at its first dot into integer part and fraction. Both slots start as "0",
    ''' so input without a dot gets fraction "0" (".0" with WithDot), and a failing call, such as
    ''' one on Nothing, returns "0" and "0". Example: "123.45" gives "123" and "45", or "123" and
    ''' ".45" with WithDot.
    ''' </summary>
    Public Function GetAmtDecVal(ByVal AmtStr As String, Optional ByVal WithDot As Boolean = False) As String()
        Dim ArrDecVal(1) As String, DotIndx As Integer
        ArrDecVal(0) = 0
        ArrDecVal(1) = 0
        Try
            DotIndx = AmtStr.IndexOf(".")
            If Not DotIndx = -1 Then
                ArrDecVal(0) = StrTool.Padright(AmtStr, DotIndx, " ")
                If WithDot Then
                    ArrDecVal(1) = AmtStr.Substring(DotIndx)
                Else
                    ArrDecVal(1) = AmtStr.Substring(DotIndx + 1)
                End If
            Else
                ArrDecVal(0) = AmtStr
                If WithDot Then ArrDecVal(1) = "." & ArrDecVal(1)
            End If
        Catch
        End Try
        Return ArrDecVal
    End Function

    ''' <summary>
    ''' Inserts commas into the integer part, putting the last three digits in one group and the
    ''' rest in pairs, then reattaches the fraction with its dot when the input had one. Example:
    ''' "1234567.5" gives "12,34,567.5".
    ''' </summary>
    Public Function GetAmtWithSepr(ByVal AmtStr As String) As String
        Dim ArrAmtVal() As String, WithDot As Boolean
        GetAmtWithSepr = ""
        Try
            WithDot = False
            If Not AmtStr.IndexOf(".") = -1 Then WithDot = True
            ArrAmtVal = GetAmtDecVal(AmtStr, True)
            If Not ArrAmtVal(0).Trim = "" Then
                ' The sign is emitted once and the work continues on the absolute value, so
                ' recursive calls see digits only.
                If Val(ArrAmtVal(0)) < 0 Then
                    GetAmtWithSepr &= "-"
                    ArrAmtVal(0) = Math.Abs(Val(ArrAmtVal(0)))
                End If

                ' Odd lengths peel off two leading digits and even lengths one, which leaves an
                ' odd remainder so the recursion ends on a three-digit tail. Example: "1234" gives
                ' "1," plus "234", and "12345" gives "12," plus "345".
                If ArrAmtVal(0).Length >= 4 Then
                    If ArrAmtVal(0).Length Mod 2 = 0 Then
                        GetAmtWithSepr &= Mid(ArrAmtVal(0), 1, 1) & "," & GetAmtWithSepr(ArrAmtVal(0).Substring(1))
                    Else
                        GetAmtWithSepr &= Mid(ArrAmtVal(0), 1, 2) & "," & GetAmtWithSepr(ArrAmtVal(0).Substring(2))
                    End If
                Else
                    GetAmtWithSepr &= ArrAmtVal(0)
                End If
            End If
            ' Recursive calls pass no dot and so add nothing here; only the outermost call appends
            ' the fraction.
            GetAmtWithSepr &= IIf(WithDot, ArrAmtVal(1), "")
        Catch
        End Try
    End Function

    ''' <summary>
    ''' Returns the rounded amount as a string produced by Val arithmetic. Flooring and Ceiling
    ''' round to a whole number and ignore DecimalDigit. Nearest with 0 digits moves away from zero
    ''' only when the fraction exceeds .5, so 2.5 gives 2 and -2.7 gives -3.
    ''' </summary>
    Public Function GetRoundedVal(ByVal AmtVal As Object, Optional ByVal DecimalDigit As Integer = 0, Optional ByVal RndTy As RoundType = RoundType.Nearest)
        Dim MainVal As String = AmtVal
        Dim ArrAmtVal() As String, WasNegtv As Boolean, RoundRes As String, FracVal As Double
        Try
            WasNegtv = False
            ' The sign is read from the whole value because the integer part of -0.4 is "-0",
            ' which Val reads as zero.
            If Val(MainVal) < 0 Then WasNegtv = True
            AmtVal = AmtVal.ToString
            ArrAmtVal = GetAmtDecVal(AmtVal, True)
            ' Starts from the integer part truncated toward zero, which the branches below then
            ' adjust.
            MainVal = Val(ArrAmtVal(0))

            Select Case RndTy
                Case RoundType.Flooring
                    ' Truncation already floors positives, so only a negative with a fraction
                    ' steps down.
                    If WasNegtv And Val(ArrAmtVal(1)) > 0 Then MainVal = Val(ArrAmtVal(0)) - 1
                Case RoundType.Ceiling
                    ' Truncation already ceils negatives, so only a positive with a fraction steps
                    ' up.
                    If Not WasNegtv And Val(ArrAmtVal(1)) > 0 Then MainVal = Val(ArrAmtVal(0)) + 1
                Case Else
                    If DecimalDigit = 0 Then
                        If Val(ArrAmtVal(1)) > 0.5 Then
                            If WasNegtv Then
                                MainVal = Val(ArrAmtVal(0)) - 1
                            Else
                                MainVal = Val(ArrAmtVal(0)) + 1
                            End If
                        End If
                    ElseIf DecimalDigit > 0 Then
                        Try
                            ' ArrAmtVal(1) still holds the dot, so DecimalDigit + 1 characters
                            ' keep the dot plus the wanted digits, and position DecimalDigit + 2
                            ' is the first dropped digit.
                            RoundRes = StrTool.Padright(ArrAmtVal(1), DecimalDigit + 1, "0")
                            ' Example: 12.345 with 2 digits keeps ".34", finds 5 in the dropped
                            ' place and adds 0.01, making 0.35. A shorter fraction has no dropped
                            ' digit, so Mid returns empty and nothing is added.
                            If Val(Mid(ArrAmtVal(1), DecimalDigit + 2, 1)) >= 5 Or Val(Mid(ArrAmtVal(1), DecimalDigit + 2, 2)) >= 50 Then
                                ' Builds one unit in the last kept place: DecimalDigit - 1 zeros
                                ' after "0." and then a 1, giving 0.01 for 2 digits.
                                FracVal = Val("0." + StrTool.Padright("0", DecimalDigit - 1, "0") + "1")
                                RoundRes = Val(RoundRes) + FracVal
                            End If
                            ArrAmtVal(1) = RoundRes
                        Catch
                        End Try
                        ' The fraction carries no sign of its own, so -12.345 becomes -12 + -0.35
                        ' = -12.35.
                        If WasNegtv Then ArrAmtVal(1) = "-" & ArrAmtVal(1)
                        MainVal = Val(ArrAmtVal(0)) + Val(ArrAmtVal(1))
                    End If
            End Select
        Catch
        End Try
        Return MainVal
    End Function

    '#''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''#'
    '# Name        : Function ConvAmtInWord                                 #'
    '# Description : Converts amount into words                             #'
    '# Return      : Converted amount into words                            #'
    '# Parameter   : double ( AmtVal )                                      #'
    '#'''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''#'
    Public Function ConvAmtInWord(ByVal AmtVal As Double) As String
        ' ArrMG holds the digit groups with the last two digits at index 0, the hundreds digit at
        ' 1, then thousands, lakhs and crores at 2 to 4, and larger groups at 5 and 6. Words are
        ' emitted from the highest index down. Example: 12345678 gives One Crore Twenty Three Lac
        ' Fourty Five Thousand Six Hundred Seventy Eight Rupees Only.
        ConvAmtInWord = ""
        Try
            Dim ArrDecVal() As String = GetAmtDecVal(AmtVal.ToString, False)
            Dim IntNumwSepr As String = GetAmtWithSepr(ArrDecVal(0))
            Dim PaisaVal As String = ""
            Dim RivalingVal As String
            Dim Cntr As Integer = 0
            Dim ComaIndx As Integer = IntNumwSepr.IndexOf(",", Cntr)
            Dim ArrMG As New ArrayList()
            Dim MGVal As Integer
            ' Each group between commas is inserted at the front, so higher groups end up at
            ' higher indexes, and Math.Abs drops the sign carried by the first group. After the
            ' last comma, IndexOf gives -1, Substring throws, and the catch leaves Cntr at the
            ' start of the final group, which ends the loop.
            While Not ComaIndx = -1
                Try
                    ComaIndx = IntNumwSepr.IndexOf(",", Cntr)
                    MGVal = IntNumwSepr.Substring(Cntr, ComaIndx - Cntr)
                    ArrMG.Insert(0, Math.Abs(MGVal))
                    Cntr = ComaIndx + 1
                Catch
                End Try
            End While
            RivalingVal = IntNumwSepr.Substring(Cntr)
            ' The last three-digit group splits into its hundreds digit and its final two digits,
            ' which go in at indexes 1 and 0.
            If RivalingVal.Length > 2 Then
                ArrMG.Insert(0, Mid(RivalingVal, 1, 1))
                ArrMG.Insert(0, RivalingVal.Substring(1))
            Else
                ArrMG.Insert(0, RivalingVal)
            End If
            ' Paisa come from the first two fraction digits padded with zeros, so 12.5 yields
            ' Fifty Paisa.
            If AmtVal.ToString.IndexOf(".") > 0 Then
                ArrDecVal(1) = StrTool.Padright(ArrDecVal(1), 2, "0")
                PaisaVal = RetWAmt(ArrDecVal(1))
                If Not PaisaVal = "" Then PaisaVal &= " Paisa"
            End If
            IntNumwSepr = ""
            If AmtVal < 0 Then IntNumwSepr = "minus "
            Dim i As Integer = ArrMG.Count - 1
            While i >= 0
                Try
                    ' Zero groups are skipped, but index 0 is written even when zero so the ending
                    ' appears. For 0.5 the integer words are empty, so "Rupees" is left out and
                    ' the result is "Fifty Paisa Only".
                    If Val(ArrMG(i)) > 0 Or i = 0 Then
                        IntNumwSepr &= RetWAmt(ArrMG(i))
                        Select Case i
                            Case 0
                                If Not PaisaVal.Trim = "" Then
                                    IntNumwSepr += IIf(Not IntNumwSepr.Trim = "", " Rupees ", "") & PaisaVal & " Only"
                                Else
                                    IntNumwSepr &= " Rupees Only"
                                End If
                            Case 1
                                IntNumwSepr &= " Hundred "
                            Case 2
                                IntNumwSepr &= " Thousand "
                            Case 3
                                IntNumwSepr &= " Lac "
                            Case 4
                                IntNumwSepr &= " Crore "
                            ' Groups above the crores are spoken as hundred or thousand crore, and
                            ' "Crore" is added here only when the crore groups below are zero,
                            ' since otherwise a lower group adds it.
                            Case 5
                                IntNumwSepr &= " hundred "
                                If Val(ArrMG(4)) = 0 Then IntNumwSepr &= "Crore "
                            Case 6
                                IntNumwSepr &= " Thousand "
                                If Val(ArrMG(4)) = 0 And Val(ArrMG(5)) = 0 Then IntNumwSepr &= "Crore "
                            Case Else
                                IntNumwSepr &= " "
                        End Select
                    End If
                    i -= 1
                Catch
                End Try
            End While
            ConvAmtInWord = IntNumwSepr
        Catch
        End Try
    End Function

    ''' <summary>
    ''' Names a one- or two-digit value in words, with 0 giving an empty string. Values not listed
    ''' are split into the first digit plus "0" and the second digit, and each part is named by a
    ''' recursive call, so "45" gives "Fourty Five".
    ''' </summary>
    Private Function RetWAmt(ByVal PStr As String) As String
        RetWAmt = ""
        Try
            Select Case Val(PStr)
                Case 0
                Case 1
                    RetWAmt &= "One"
                Case 2
                    RetWAmt &= "Two"
                Case 3
                    RetWAmt &= "Three"
                Case 4
                    RetWAmt &= "Four"
                Case 5
                    RetWAmt &= "Five"
                Case 6
                    RetWAmt &= "Six"
                Case 7
                    RetWAmt &= "Seven"
                Case 8
                    RetWAmt &= "Eight"
                Case 9
                    RetWAmt &= "Nine"
                Case 10
                    RetWAmt &= "Ten"
                Case 11
                    RetWAmt &= "Eleven"
                Case 12
                    RetWAmt &= "Twelve"
                Case 13
                    RetWAmt &= "Thirteen"
                Case 14
                    RetWAmt &= "Fourteen"
                Case 15
                    RetWAmt &= "Fifteen"
                Case 16
                    RetWAmt &= "Sixteen"
                Case 17
                    RetWAmt &= "Seventeen"
                Case 18
                    RetWAmt &= "Eighteen"
                Case 19
                    RetWAmt &= "Ninteen"
                Case 20
                    RetWAmt &= "Twenty"
                Case 30
                    RetWAmt &= "Thirty"
                Case 40
                    RetWAmt &= "Fourty"
                Case 50
                    RetWAmt &= "Fifty"
                Case 60
                    RetWAmt &= "Sixty"
                Case 70
                    RetWAmt &= "Seventy"
                Case 80
                    RetWAmt &= "Eighty"
                Case 90
                    RetWAmt &= "Ninty"
                Case Else
                    Dim Ted As String = Mid(PStr, 1, 1) & "0"
                    Dim Unts As String = Mid(PStr, 2, 1)
                    RetWAmt &= RetWAmt(Ted) & " "
                    RetWAmt &= RetWAmt(Unts)
            End Select
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
    End Function
    ''' <summary>
    ''' Return true is the function parms are zero don't care the sign
    ''' </summary>
    Public Function Empty(ByVal Cval As Double) As Boolean
        Dim re As Boolean = False
        ' The test is exact equality, so a tiny remainder such as 1E-12 left by arithmetic returns
        ' False.
        If Cval = 0 Then re = True
        Return re
    End Function


End Module
