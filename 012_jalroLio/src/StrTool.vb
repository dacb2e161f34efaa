''' <summary>
''' Fixed-width text helpers for laying out values in columns, such as the padded combo box rows
''' built by SFillMultiList. Padright, Padleft and Padcentre pad or truncate to an exact width using
''' Replicate, while GetChrFndPos and Empty inspect strings. Most of them catch their own exceptions
''' and return whatever value they hold at that moment.
''' </summary>
Public Module StrTool
    ''' <summary>
    ''' Pads or cuts on the right to exactly wid characters. For example, "ab" with width 4 gives
    ''' "ab  ", and "abcdef" gives "abcd". A negative wid makes Substring throw, so the input is
    ''' returned unchanged.
    ''' </summary>
    Public Function Padright(ByVal StrVal As String, ByVal wid As Integer, Optional ByVal PadChar As Char = " ") As String
        Try
            If StrVal.Length > wid Then
                StrVal = StrVal.Substring(0, wid)
            ElseIf StrVal.Length < wid Then
                StrVal &= Replicate(PadChar, (wid - StrVal.Length))
            End If
        Catch
        End Try
        Return StrVal
    End Function
    Public Function Padcentre(ByVal StrVal As String, ByVal wid As Integer) As String
        Try
            If StrVal.Trim() = "" Then
                StrVal = Padright(StrVal, wid)
                Return StrVal
            End If
            ' The half-gap is a Double rounded to even on assignment, so "abc" at width 10 gives
            ' 3.5, which becomes 4. The resulting 11 characters are then cut to 10 by Padright.
            Dim SpaceVal As Integer = (wid - StrVal.Length) / 2
            StrVal = Space(SpaceVal) & StrVal & Space(SpaceVal)
            StrVal = Padright(StrVal, wid)
        Catch
        End Try
        Return StrVal
    End Function
    ''' <summary>
    ''' Pads on the left, or when the text is too long keeps its rightmost wid characters. For
    ''' example, "abcdef" at width 4 gives "cdef".
    ''' </summary>
    Public Function Padleft(ByVal StrVal As String, ByVal wid As Integer, Optional ByVal PadChar As Char = " ") As String
        Try
            Dim padLen As Integer = wid - Len(StrVal)
            If padLen >= 0 Then
                StrVal = Replicate(PadChar, padLen) & StrVal
            Else
                padLen = 0 - padLen
                StrVal = StrVal.Substring(padLen)
            End If
        Catch
        End Try
        Return StrVal
    End Function
    ''' <summary>
    ''' A negative PrnLen makes PadRight throw, and the result stays "".
    ''' </summary>
    Public Function Replicate(ByVal PrChr As Char, ByVal PrnLen As Integer) As String
        Dim Res As String = ""
        Try
            Res = Res.PadRight(PrnLen, PrChr)
        Catch
        End Try
        Return Res
    End Function
    ''' <summary>
    ''' Lists the start index of each non-overlapping match, stepping past the whole match each
    ''' time. For example, "," in "a,b,,c" gives 1, 3, 4.
    ''' </summary>
    Public Function GetChrFndPos(ByVal StrVal As String, ByVal FndChr As String, Optional ByVal FndStartInd As Integer = 0) _
     As ArrayList
        Dim AryLst As New ArrayList
        Try
            FndStartInd = StrVal.IndexOf(FndChr, FndStartInd)
            Do Until FndStartInd = -1
                Try
                    AryLst.Add(FndStartInd)
                    FndStartInd = StrVal.IndexOf(FndChr, FndStartInd + FndChr.Length)
                Catch
                End Try
            Loop
        Catch
        End Try
        Return AryLst
    End Function
    ''' <summary>
    ''' There is no Try here, so Nothing raises a NullReferenceException to the caller.
    ''' </summary>
    Public Function Empty(ByVal Cval As String) As Boolean
        Dim rtn As Boolean = False
        If Cval.Trim.Length = 0 Then rtn = True
        Return rtn
    End Function

End Module
