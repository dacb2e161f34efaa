' Builds the columns of a cumulative period report and then writes the selected sections. ConvGlb
' picks a sequence of column ranges from the first letter of the dataset's "type" value and the
' period name. NewSubGlb turns each range into columns through NewGlbFllArr and counts them in the
' shared ColId. Checked GradeGrid rows then call GlbWrite at offsets 0, 5 and 10, with a page
' break once countline exceeds 40. NewAddArr fills the column that ColId selects.
Imports System.Windows.Forms
Partial Public Class TaxFormReport
#Region "Global"
    Public Sub ConvGlb(ByVal MnName As String)
        On Error Resume Next
        ' ColId is the running column count, and each NewSubGlb call below adds one per code in
        ' its range, so it must start from zero here.
        ColId = 0

        ' Only the first character of "type" in the first row decides the layout. Names are
        ' compared in lower case, and a name that matches no Case adds no columns.
        If Mid(_dataSet.Tables(0).Rows(0).Item("type"), 1, 1) = "M" Then
            Select Case LCase(MnName)
                Case "april" :
                    NewSubGlb(4, 12)
                    NewSubGlb(1, 3)
                    NewSubGlb(0, 0)
                    NewSubGlb(13, 13)
                    NewSubGlb(14, 14)

                Case "july" :
                    NewSubGlb(21, 21) 'April to June
                    NewSubGlb(7, 12)
                    NewSubGlb(1, 3)
                    NewSubGlb(0, 0)
                    NewSubGlb(13, 13)
                    NewSubGlb(14, 14)
                    NewSubGlb(15, 15)
                    NewSubGlb(15, 15)

                Case "october" :
                    NewSubGlb(21, 22) 'April to September
                    NewSubGlb(10, 12)
                    NewSubGlb(1, 3)
                    NewSubGlb(15, 15)
                    NewSubGlb(0, 0)
                    NewSubGlb(0, 0)
                    NewSubGlb(13, 13)
                    NewSubGlb(14, 14)
                    NewSubGlb(15, 15)
                    NewSubGlb(15, 15)

                Case "january" :
                    NewSubGlb(21, 23) 'April to december
                    NewSubGlb(1, 3)
                    NewSubGlb(0, 0)
                    NewSubGlb(13, 13)
                    NewSubGlb(14, 14)
                    NewSubGlb(15, 15)
            End Select
        End If
        If Mid(_dataSet.Tables(0).Rows(0).Item("type"), 1, 1) = "Q" Then
            Select Case LCase(MnName)
                Case "april - june" :
                    NewSubGlb(21, 24) 'April to march
                    NewSubGlb(0, 0)
                    NewSubGlb(0, 0)
                    NewSubGlb(13, 13)
                    NewSubGlb(14, 14)
                    NewSubGlb(15, 15)
                    NewSubGlb(15, 15)


                Case "july - september" :
                    NewSubGlb(4, 6)
                    NewSubGlb(22, 24) 'July to march
                    NewSubGlb(0, 0)
                    NewSubGlb(13, 13)
                    NewSubGlb(14, 14)
                    NewSubGlb(15, 15)

                Case "october - december" :
                    NewSubGlb(4, 9)
                    NewSubGlb(23, 24) 'October to march
                    NewSubGlb(0, 0)
                    NewSubGlb(13, 13)
                    NewSubGlb(0, 0)
                    NewSubGlb(13, 13)
                    NewSubGlb(14, 14)
                    NewSubGlb(15, 15)
                    NewSubGlb(15, 15)

                Case "january - march" :
                    NewSubGlb(4, 12)
                    NewSubGlb(24, 24) 'january to march 
                    NewSubGlb(0, 0)
                    NewSubGlb(13, 13)
                    NewSubGlb(14, 14)
                    NewSubGlb(15, 15)
                    NewSubGlb(15, 15)

            End Select
        End If
        If GradeGrid.Item(0, 0).Value = True Then
            GlbWrite(0)
        End If
        If GradeGrid.Item(0, 1).Value = True Then
            ' For example, the "april" case adds 9 + 3 + 1 + 1 + 1 = 15 columns, so ColId ends at
            ' 15 and both later sections are written.
            If ColId > 4 Then
                If countline > 40 Then
                    putpagebreak()
                End If
                GlbWrite(5)

            End If
        End If
        If GradeGrid.Item(0, 2).Value = True Then
            If ColId > 10 Then
                If countline > 40 Then
                    putpagebreak()
                End If
                GlbWrite(10)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Codes 21 to 24 map to starting months 4, 7, 10 and 1, and any other code is used as its own
    ''' month. For example, NewSubGlb(21, 23) produces months 4, 7 and 10 and raises ColId by 3.
    ''' </summary>
    Public Sub NewSubGlb(ByVal StMonthId As Integer, ByVal EnMonthId As Integer)
        On Error Resume Next
        Dim StMonthId2 As Integer
        Dim Mcount2 As Integer
        For Mcount2 = StMonthId To EnMonthId
            If Mcount2 = 21 Then
                StMonthId2 = 4
            ElseIf Mcount2 = 22 Then
                StMonthId2 = 7
            ElseIf Mcount2 = 23 Then
                StMonthId2 = 10
            ElseIf Mcount2 = 24 Then
                StMonthId2 = 1
            Else
                StMonthId2 = Mcount2
            End If
            ' Months 1 to 3 get Val(FinancialYear) + 1 as their year, and all others get
            ' FinancialYear. The unmapped code Mcount2 is passed alongside the mapped month.
            NewGlbFllArr(StMonthId2, IIf(StMonthId2 < 4 And StMonthId2 > 0, Val(FinancialYear) + 1, FinancialYear), Mcount2)
            ColId = ColId + 1
        Next
    End Sub
    ''' <summary>
    ''' Each call writes at row ArrInd of column ColId and then advances ArrInd, so successive calls
    ''' fill one column downward. ArrInd is not reset here.
    ''' </summary>
    Public Sub NewAddArr(ByVal ArrVal As String)
        _monthArray1(ColId)(ArrInd) = ArrVal
        ArrInd = ArrInd + 1
    End Sub
#End Region
End Class
