' Lays out tax-return report rows as fixed-width printed lines. ConvIntoNA rewrites blank or zero
' answer cells with a placeholder chosen by GridFlag. The branch and partner routines read dataset
' rows, pad the name, address and share into columns, and emit each line through addline, with
' bold markers around headings and names. Address text that does not fit its column goes to
' WrdwrpTxt as continuation text. bname, bname1, bname2 and _rowIndex are not declared here, so
' each routine overwrites them.
Imports System.Drawing.Printing
Imports System.Data.OleDb
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' AnsArr holds one array per row, and columns 0 through iNum inclusive are visited, so iNum is
    ''' the last index rather than a count.
    ''' </summary>
    Public Sub ConvIntoNA(ByRef AnsArr As Array, ByVal iNum As Integer)
        Dim i As Integer = 0
        Dim j As Integer = 0
        For j = 0 To AnsArr.Length - 1
            For i = 0 To iNum
                ' Column 3 is treated as text, so only a blank value becomes "NA". Any error while
                ' reading it, such as a row shorter than four cells, is swallowed.
                If i = 3 Then
                    Try
                        If AnsArr(j)(i).ToString.Trim = "" Then
                            AnsArr(j)(i) = "NA"
                        End If
                    Catch ex As Exception

                    End Try


                Else
                    ' Val returns 0 for non-numeric text too, so "abc" is replaced like "0.00".
                    ' For example, GridFlag 4 turns "0.00" into "Nil", and any GridFlag outside
                    ' 1–4 leaves cells unchanged.
                    Select Case GridFlag
                        Case 1

                            If Val(AnsArr(j)(i)) = 0 Then
                                AnsArr(j)(i) = "0"

                            End If
                        Case 2

                            If Val(AnsArr(j)(i)) = 0 Then
                                AnsArr(j)(i) = "NA"

                            End If
                        Case 3

                            If Val(AnsArr(j)(i)) = 0 Then
                                AnsArr(j)(i) = ""

                            End If
                        Case 4

                            If Val(AnsArr(j)(i)) = 0 Then
                                AnsArr(j)(i) = "Nil"

                            End If

                    End Select
                End If


            Next
        Next
    End Sub
    Sub GetBranchState()
        Dim tstr As String

        For _rowIndex = 0 To ReportBinding9.Count - 1

            bname = ReportDataSet9.Tables(0).Rows(_rowIndex).Item("branchname")
            bname1 = ReportDataSet9.Tables(0).Rows(_rowIndex).Item("add")
            tstr = ""

            ' An address of 35 or more characters with no line break is split at character 35, and
            ' the remainder becomes continuation text.
            If bname1.Length > 34 And bname1.IndexOf(vbCr) = -1 Then
                tstr = Mid(bname1, 36, 72)
                bname1 = Mid(bname1, 1, 35)
            End If
            ' IndexOf is 0-based while Mid is 1-based, so +3 skips the CR and the character after
            ' it. For "12 Main St" & vbCrLf & "City", the CR is at index 10, so Mid starts at
            ' position 13, giving "City", and the first line is "12 Main St".
            If bname1.IndexOf(vbCr) > -1 Then
                tstr = Mid(bname1, bname1.IndexOf(vbCr) + 3, bname1.Length - 1)
                bname1 = Mid(bname1, 1, bname1.IndexOf(vbCr))
            End If
            ' PadRight only widens and never truncates, so a branch name longer than 25 characters
            ' pushes the address column right.
            bname = bname.PadRight(25)
            bname1 = bname1.PadRight(35)
            addline("    " & BoldOn & bname & BoldOff & " " & bname1)

            If tstr.Trim <> "" Then WrdwrpTxt(tstr, 30, 35, True)
        Next
    End Sub
    ''' <summary>
    ''' Same layout as GetBranchState, but it reads rows from _assessDataSet.
    ''' </summary>
    Sub GetBranchOState()
        Dim tstr As String

        For _rowIndex = 0 To _assessBinding.Count - 1

            bname = _assessDataSet.Tables(0).Rows(_rowIndex).Item("branchname")
            bname1 = _assessDataSet.Tables(0).Rows(_rowIndex).Item("add")
            tstr = ""

            If bname1.Length > 34 And bname1.IndexOf(vbCr) = -1 Then
                tstr = Mid(bname1, 36, 72)
                bname1 = Mid(bname1, 1, 35)
            End If
            If bname1.IndexOf(vbCr) > -1 Then
                tstr = Mid(bname1, bname1.IndexOf(vbCr) + 3, bname1.Length - 1)
                bname1 = Mid(bname1, 1, bname1.IndexOf(vbCr))
            End If
            bname = bname.PadRight(25)
            bname1 = bname1.PadRight(35)
            addline("    " & BoldOn & bname & BoldOff & " " & bname1)

            If tstr.Trim <> "" Then WrdwrpTxt(tstr, 30, 35, True)
        Next
    End Sub

    Sub PartInfoAdt()
        Dim tstr As String
        ' The table, including its dashed rules, is printed only when partner rows exist.
        If ReportBinding8.Count > 0 Then
            addline("    " & "-".PadRight(74, "-"))
            addline(BoldOn + "    Partner Name                        Address                    % Share" + BoldOff)
            addline("    " & "-".PadRight(74, "-"))
            For _rowIndex = 0 To ReportBinding8.Count - 1
                Try
                    ' Each partner name is prefixed with its 1-based row number, e.g. "1.".
                    bname = _rowIndex + 1 & "." & ReportDataSet8.Tables(0).Rows(_rowIndex).Item("pname")
                    bname = bname.PadRight(35)
                    bname1 = ReportDataSet8.Tables(0).Rows(_rowIndex).Item("cadd").ToString
                    tstr = ""
                    ' flag is the 0-based position of the first CR in the address, or -1 when
                    ' there is none.
                    Dim flag As Integer = bname1.IndexOf(vbCr)


                    Try
                        ' Without a line break, an address longer than 25 characters is cut at 25.
                        If bname1.Length > 25 And flag = -1 Then
                            tstr = bname1.Substring(25)
                            bname1 = Mid(bname1, 1, 25)
                            GoTo con
                        End If
                        If bname.Length <= 25 And flag = -1 Then
                            tstr = ""
                            bname1 = padright(bname1, 25)
                            GoTo con
                        End If

                        ' When a break lies past position 25, the cut still happens at 25 and the
                        ' break stays in the overflow. Otherwise the cut is at the break, skipping
                        ' the CR and the character after it.
                        If Not flag = -1 Then
                            If flag > 25 Then
                                tstr = bname1.Substring(25)
                                bname1 = Mid(bname1, 1, 25)
                            Else
                                tstr = bname1.Substring(flag + 3)
                                bname1 = Mid(bname1, 1, flag)
                            End If
                        End If

                    Catch ex As Exception

                    End Try
con:
                    bname1 = " " & padright(bname1, 26)
                    bname2 = ReportDataSet8.Tables(0).Rows(_rowIndex).Item("Share")
                    bname2 = " " & padright(bname2, 6)
                    addline("    " & bname & bname1 & bname2)

                    ' Overflow is trimmed before wrapping, so leading spaces left over from the
                    ' split are not printed.
                    If tstr.Trim <> "" Then WrdwrpTxt(tstr.Trim, 40, 38, False)
                Catch ex As Exception

                End Try
            Next
            addline("    " & "-".PadRight(74, "-"))


        End If

    End Sub

End Class
