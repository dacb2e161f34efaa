' Turns the column captions of one of two typed tables into readable column headings. The shared
' flag field picks the table: 1 means Assessesds.Assesses, and any other value means
' Paymentds.paiddet. Each recognised caption prefix appends a heading to arr, with ind counting
' how many have been added. Every caption, recognised or not, is copied to indarr at its own
' column position. In the payment table, many headings also get a suffix, built by passing the
' caption's trailing one- or two-digit number to retmonth, so flag and the table schemas must be
' set before setarra runs.
Imports System.Data.SqlClient
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.ReportSource
Imports CrystalDecisions.Shared
Imports System.IO.File
Partial Public Class YearSummary
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Rebuilds arr and indarr on each call. ReDim Preserve resizes to exactly the current index
    ''' plus one, so the first write shrinks any array left by an earlier call. If no caption
    ''' matches, arr is never touched and keeps its old contents while ind is 0.
    ''' </summary>
    Sub setarra()
        ' Any runtime error is passed over and execution continues with the next statement, so a
        ' failed step leaves the arrays partly built instead of raising.
        On Error Resume Next
        ' ind is the next free slot in arr and, after the loop, the number of headings written.
        ind = 0
        Dim indx As Integer
        ' flag = 1 selects the assessee table; every other value, including 0, falls to the
        ' payment branch.
        If flag = 1 Then
            For indx = 0 To Assessesds.Assesses.Columns.Count - 1
                ' Matches use the first four characters of the caption, upper-cased, so case does
                ' not matter here. Because this is an ElseIf chain, only the first matching prefix
                ' adds a heading, and a caption with no listed prefix adds none to arr.
                If UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "ANAM" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Business Name"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "TINN" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Tin No"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "FILE" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "File No"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "ONAM" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Owner Name"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 2)) = "ID" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Dealer ID"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "STAT" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Status"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "TYPE" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Type"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "TIND" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Tin Date"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "CSTN" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "CST No"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "CSTD" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "CST Date"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "AREA" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Area"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "MOBI" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Mobile"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "PANN" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Pan No"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "ENRO" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Enrollment No"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "REGN" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Registration No"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "LUMP" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "ISLumpsum"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "JURI" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Jurisdiction"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "TPNO" Then
                    ' Both phone columns share the TPNO prefix, so length decides: a caption of
                    ' exactly four characters is the first phone, and any longer one, such as
                    ' TPNO2, is the second.
                    If Assessesds.Assesses.Columns(indx).Caption.Length = 4 Then
                        ReDim Preserve arr(ind)
                        arr(ind) = "First Phone No"
                        ind = ind + 1
                    Else
                        ReDim Preserve arr(ind)
                        arr(ind) = "Second Phone No"
                        ind = ind + 1
                    End If
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "CITY" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "City"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "EMAI" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Email Address"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "WEBS" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Website"
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "ISLU" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Lumpsum"
                    ind = ind + 1
                End If
                ' indarr gets every caption at its column index, matched or not, so indarr(k) is
                ' always column k's raw caption. arr(k) lines up with column k only when every
                ' earlier column matched. For example, captions ANAM, XYZ, TINN give arr =
                ' Business Name, Tin No and indarr = ANAM, XYZ, TINN.
                ReDim Preserve indarr(indx)
                indarr(indx) = Assessesds.Assesses.Columns(indx).Caption
            Next
        Else
            ' The payment branch reads Paymentds.paiddet. From assessno onward, captions are a
            ' field prefix followed by a number, and that number is turned into a heading suffix
            ' through retmonth.
            For indx = 0 To Paymentds.paiddet.Columns.Count - 1
                ' Unlike the UCase tests, the id, tinno, assessno, assessdate, sub and due
                ' prefixes are compared as written, without UCase.
                If Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 2) = "id" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "ID"
                    ind = ind + 1
                ElseIf UCase(Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 6)) = "DEALER" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Dealer"
                    ind = ind + 1
                ElseIf UCase(Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 4)) = "TYPE" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Type"
                    ind = ind + 1
                ElseIf Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 5) = "tinno" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "Tin No."
                    ind = ind + 1
                ElseIf Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 8) = "assessno" Then
                    ReDim Preserve arr(ind)
                    ' The suffix rule depends on the second-to-last character. If it is 1, the
                    ' last two characters are taken; otherwise only the last one is. For
                    ' assessno12 the test sees 1, so Val("12") = 12 goes to retmonth. For
                    ' assessno5 it sees o and passes 5. For assessno1 it also sees o and passes 1.
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Acknowledgement No. " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        ' Val of a non-digit character returns 0, so a caption with no numeric
                        ' suffix passes 0 to retmonth.
                        arr(ind) = "Acknowledgement No. " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 10) = "assessdate" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Date Of Return " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "Date Of Return " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 3) = "sub" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Submited By " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "Sybmited By " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 3) = "due" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Due Date " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "Due Date " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf UCase(Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 4)) = "JURI" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Juridiction " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "Juridiction " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf UCase(Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 5)) = "PURCH" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Purchase Turnover " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "Purchase Turnover " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf UCase(Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 5)) = "SALES" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Sales Turnover " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "Sales Turnover " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf UCase(Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 6)) = "TAXPAY" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Tax Payable " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "Tax Payable " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf UCase(Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 9)) = "TAXCREDIT" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Tax Credit " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "Tax Credit " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf UCase(Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 6)) = "NETTAX" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Net Tax" & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "Net Tax " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf UCase(Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 7)) = "TAXPAID" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Tax Paid " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "Tax Paid " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf UCase(Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 7)) = "ORDERNO" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "ChallanNo " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "ChallanNo " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf UCase(Mid(Paymentds.paiddet.Columns(indx).Caption, 1, 7)) = "ORDERDT" Then
                    ReDim Preserve arr(ind)
                    If Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 1) = "1" Then
                        arr(ind) = "Challan Dt " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption) - 1, 2)))
                    Else
                        arr(ind) = "Challan Dt " & retmonth(Val(Mid(Paymentds.paiddet.Columns(indx).Caption, Len(Paymentds.paiddet.Columns(indx).Caption), 1)))
                    End If
                    ind = ind + 1
                ElseIf UCase(Mid(Assessesds.Assesses.Columns(indx).Caption, 1, 4)) = "ISLU" Then
                    ReDim Preserve arr(ind)
                    arr(ind) = "ISLumpsum"
                    ind = ind + 1
                End If
                ' As in the assessee branch, indarr is sized by column index. When paiddet has
                ' columns, the loop leaves one entry per column starting at 0, whatever arr
                ' received.
                ReDim Preserve indarr(indx)
                indarr(indx) = Paymentds.paiddet.Columns(indx).Caption
            Next
        End If

    End Sub

End Class
