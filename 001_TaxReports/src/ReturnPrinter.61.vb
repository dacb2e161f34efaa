' Builds month columns for a return and writes the column groups ticked in ContractGrid. ConvGlb
' resets the shared ColId counter and calls NewSubGlb with id ranges chosen by return type and
' period. NewSubGlb turns each id into a month and year and advances ColId. NewAddArr stores a
' value at ArrInd within the column that ColId selects.
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' An empty MnName is handled like April or April - June. Each id adds one column, so monthly
    ''' April (4-12, 1-3, 0, 13, 14) leaves ColId at 15.
    ''' </summary>
    Sub ConvGlb(ByVal MnName As String)
        On Error Resume Next : ColId = 0
        If Mid(_dataSet.Tables(0).Rows(0)("type"), 1, 1) = "M" Then
            Select Case LCase(MnName)
                Case "april", ""
                    NewSubGlb(4, 12) : NewSubGlb(1, 3) : NewSubGlb(0, 0) : NewSubGlb(13, 13) : NewSubGlb(14, 14)
                Case "july"
                    NewSubGlb(21, 21) : NewSubGlb(7, 12) : NewSubGlb(1, 3) : NewSubGlb(0, 0) : NewSubGlb(13, 13) : NewSubGlb(14, 14) : NewSubGlb(15, 15) : NewSubGlb(15, 15)
                Case "october"
                    NewSubGlb(21, 22) : NewSubGlb(10, 12) : NewSubGlb(1, 3) : NewSubGlb(15, 15) : NewSubGlb(0, 0) : NewSubGlb(0, 0) : NewSubGlb(13, 13) : NewSubGlb(14, 14) : NewSubGlb(15, 15) : NewSubGlb(15, 15)
                Case "january"
                    NewSubGlb(21, 23) : NewSubGlb(1, 3) : NewSubGlb(0, 0) : NewSubGlb(13, 13) : NewSubGlb(14, 14) : NewSubGlb(15, 15)
            End Select
        End If
        If Mid(_dataSet.Tables(0).Rows(0)("type"), 1, 1) = "Q" Then
            Select Case LCase(MnName)
                Case "april - june", ""
                    NewSubGlb(21, 24) : NewSubGlb(0, 0) : NewSubGlb(0, 0) : NewSubGlb(13, 13) : NewSubGlb(14, 14) : NewSubGlb(15, 15) : NewSubGlb(15, 15)
                Case "july - september"
                    NewSubGlb(4, 6) : NewSubGlb(22, 24) : NewSubGlb(0, 0) : NewSubGlb(13, 13) : NewSubGlb(14, 14) : NewSubGlb(15, 15)
                Case "october - december"
                    NewSubGlb(4, 9) : NewSubGlb(23, 24) : NewSubGlb(0, 0) : NewSubGlb(13, 13) : NewSubGlb(0, 0) : NewSubGlb(13, 13) : NewSubGlb(14, 14) : NewSubGlb(15, 15) : NewSubGlb(15, 15)
                Case "january - march"
                    NewSubGlb(4, 12) : NewSubGlb(24, 24) : NewSubGlb(0, 0) : NewSubGlb(13, 13) : NewSubGlb(14, 14) : NewSubGlb(15, 15) : NewSubGlb(15, 15)
            End Select
        End If
        If ContractGrid(0, 0).Value = True Then
            GlbWrite(0)
        End If
        If ContractGrid(0, 1).Value = True Then
            ' Later groups are written only when enough columns exist: more than 4 for
            ' GlbWrite(5), more than 10 for GlbWrite(10), each with a page break first once
            ' countline passes 40.
            If ColId > 4 Then
                If countline > 40 Then
                    putpagebreak("")
                End If
                GlbWrite(5)
            End If
        End If
        If ContractGrid(0, 2).Value = True Then
            If ColId > 10 Then
                If countline > 40 Then
                    putpagebreak("")
                End If
                GlbWrite(10)
            End If
        End If
    End Sub

    Sub NewSubGlb(ByVal StMonthId As Integer, ByVal EnMonthId As Integer)

        On Error Resume Next : Dim j As Integer, mid As Integer
        For j = StMonthId To EnMonthId
            ' Ids 21 to 24 map to months 4, 7, 10 and 1, and other ids are used as the month; j
            ' itself is still passed on.
            If j = 21 Then
                mid = 4
            ElseIf j = 22 Then
                mid = 7
            ElseIf j = 23 Then
                mid = 10
            ElseIf j = 24 Then
                mid = 1
            Else
                mid = j
            End If
            ' Months 1 to 3 fall in the next calendar year: with FinancialYear 2023, id 24 gives
            ' month 1 of 2024, while id 22 gives month 7 of 2023.
            NewGlbFllArr(mid, IIf(mid < 4 And mid > 0, Val(FinancialYear) + 1, FinancialYear), j)
            ColId = ColId + 1
        Next

    End Sub

    Sub NewAddArr(ByVal ArrVal As String)
        _monthColumns(ColId)(ArrInd) = ArrVal
        ArrInd = ArrInd + 1
    End Sub
End Class
