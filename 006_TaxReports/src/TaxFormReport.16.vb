' Prints a bank-account declaration for one registered dealer by appending fixed-width text lines
' through addline, wrapped in bold, underline and condensed control strings. report107 takes the
' registration number and name from the first assessee row, then walks the account rows and, for
' each one kept, searches the bank rows for the matching code to print one table entry. The
' closing declaration names the signatory held in Printft3t.
Option Strict Off
Option Explicit On
Partial Public Class TaxFormReport


    Public Sub report107()

        ' With On Error Resume Next, any failing statement is skipped and execution continues with
        ' the next one, so the report still finishes with whatever lines were built.
        On Error Resume Next
        ' lines and count are class fields, not locals, so they are reset here before anything is
        ' added.
        lines = 0 : count = 1 : Call InitializeReport()

        'PROCESS START

        Call mainheading107()

        Call opncon107()

        Call addline(" ")
        ostr = Space(5) + Space(35) + "Registration Number "
        ' Column 23 of the first assessee row is printed here and column 14 below, padded to 18
        ' and 48 characters so the underline has a fixed width.
        ostr = ostr & BoldOn & UnderlineOn & padright(_assessesDataSet.Tables(0).Rows(0).Item(23), 18) & UnderlineOff & BoldOff
        Call addline(ostr)
        Call addline(" ")
        ostr = "Name of the registered dealer "
        ostr = ostr & BoldOn & UnderlineOn & padright(_assessesDataSet.Tables(0).Rows(0).Item(14), 48) & UnderlineOff & BoldOff
        Call addline(ostr)
        Call addline(" ")
        Call addline("   In suppression  of  previous  declaration  regarding  details of  the  bank")
        Call addline("accounts of the above mentioned dealer, I furnish revised declaration  of  the")
        Call addline("bank account, as follows,")
        Call addline(" ")
        ' The header columns add up to 5+32+32+17+17+21 = 124, the length of this rule, so headers
        ' and data rows line up in condensed print.
        _lineString = CondenceOn & "-".PadRight(124, "-"c) & CondenceOff
        Call addline(_lineString)
        ostr = CondenceOn
        ostr = ostr & "Sr. " & Space(1)
        ostr = ostr & "Bank Name".PadRight(30) & Space(2)
        ostr = ostr & "Branch Address and".PadRight(30) & Space(2)
        ostr = ostr & "Bank Account".PadRight(15) & Space(2)
        ostr = ostr & "Type of Account".PadRight(15) & Space(2)
        ostr = ostr & "Seal & Signature".PadLeft(21) & CondenceOff
        Call addline(ostr)
        ostr = CondenceOn
        ostr = ostr & "No. " & Space(1)
        ostr = ostr & Space(30) & Space(2)
        ostr = ostr & "its Code".PadRight(30) & Space(2)
        ostr = ostr & "Number".PadRight(15) & Space(2)
        ostr = ostr & Space(15) & Space(2)
        ostr = ostr & "of the Banker".PadLeft(21) & CondenceOff
        Call addline(ostr)
        Call addline(_lineString)

        Dim _count As Integer = 0
        Dim temp As String
        Dim strtemp As String
        If _accountBindingSource.Count > 0 Then
            _accountBindingSource.MoveFirst()
            ' Rows are looked up by each binding source's Position, so MoveFirst and MoveNext
            ' decide which account and bank row the indexed reads see.
            For _rowIndex = 0 To _accountBindingSource.Count - 1
                _bankBindingSource.MoveFirst()
                ' Only accounts whose optn is "YES" or null are printed; others are skipped
                ' without using up a serial number.
                If _accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item("optn") = "YES" Or IsDBNull(_accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item("optn")) Then
                    temp = ""
                    temp = _accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item(1)
                    ' Bank column 0 is compared with account column 1, and the first match prints
                    ' and leaves via Exit For, so each account yields at most one entry.
                    For _assessIndex = 0 To _bankBindingSource.Count - 1
                        strtemp = "" : strtemp = _bankDataSet.Tables(0).Rows(_bankBindingSource.Position).Item(0)
                        If temp <> "" And strtemp <> "" Then
                            If temp = strtemp Then
                                _count = _count + 1
                                ostr = CondenceOn
                                ' _count numbers only printed entries: with three accounts where
                                ' the second is skipped, the serials are 1 and 2.
                                strtemp = _count
                                ostr = ostr & padright(strtemp, 2) & "." & Space(2)
                                strtemp = _bankDataSet.Tables(0).Rows(_bankBindingSource.Position).Item(1)
                                ostr = ostr & padright(strtemp, 30) & Space(2)
                                strtemp = _bankDataSet.Tables(0).Rows(_bankBindingSource.Position).Item(3)
                                oarr(0) = ""
                                oarr(1) = ""
                                oarr(2) = ""
                                _lineIndex = 0
                                ' Splits the branch address into at most three lines at carriage
                                ' returns. Adding 2 to _charIndex skips the CR and its LF and
                                ' lands on the next line's first character, appended below; a
                                ' third break ends the split, dropping any fourth line.
                                For _charIndex = 1 To strtemp.Length
                                    If Mid(strtemp, _charIndex, 1) = vbCr Then
                                        _charIndex = _charIndex + 2
                                        _lineIndex = _lineIndex + 1
                                        If _lineIndex = 3 Then
                                            Exit For
                                        End If
                                        oarr(_lineIndex) = ""
                                    End If
                                    oarr(_lineIndex) = oarr(_lineIndex) & Mid(strtemp, _charIndex, 1)
                                Next
                                ostr = ostr & padright(oarr(0), 30) & Space(2)
                                strtemp = _accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item(3)
                                ostr = ostr & padright(strtemp, 15) & Space(2)
                                strtemp = _accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item(4)
                                ostr = ostr & padright(strtemp, 15) & Space(2) & CondenceOff
                                Call addline(ostr)
                                ' Address lines two and three start at column 37, which is 5 for
                                ' the serial plus 32 for the bank name, placing them under the
                                ' address column.
                                Call addline(CondenceOn & Space(37) & padright(oarr(1), 30) & CondenceOff)
                                Call addline(CondenceOn & Space(37) & padright(oarr(2), 30) & CondenceOff)
                                ' The account code that matched the bank is printed as the entry's
                                ' last line.
                                strtemp = _accountDataSet.Tables(0).Rows(_accountBindingSource.Position).Item(1)
                                Call addline(CondenceOn & Space(37) & "Code : " & strtemp & CondenceOff)
                                Call addline(_lineString)
                                Exit For
                            End If
                        End If
                        _bankBindingSource.MoveNext()
                    Next
                End If
                _accountBindingSource.MoveNext()
            Next
        End If
        Call addline(" ")
        ostr = "I "
        ostr = ostr & BoldOn & UnderlineOn & padright(Printft3t, 40) & UnderlineOff & BoldOff
        ostr = ostr & " ( Name  of  the  authorised  person"
        Call addline(ostr)
        Call addline("signing the declaration on behalf of the registered dealer) hereby declare that")
        Call addline("the above-mentioned particulars are true and complete.")
        Call addline(" ")
        Call addline(" ")
        Call addline(" ")
        Call addline("Date :                                 Signature of the authorised person.")

    End Sub

    ''' <summary>
    ''' Name of the authorised person, padded to 40 characters in report107's closing declaration.
    ''' </summary>
    Public Printft3t As String

End Class
