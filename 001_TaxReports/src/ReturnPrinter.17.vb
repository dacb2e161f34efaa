' Prints a registered dealer's revised declaration of bank accounts as text lines sent through
' addline, switching bold, underline and condensed print with control strings placed around each
' field. report107 resets lines and count, then calls Initialize, mainheading107 and opncon107
' before any body text is written. The dealer's registration number and name come from the first
' row of _assessDataSet's first table. Each selected row of AccountsDataSet becomes one numbered
' entry in a ruled table. The report ends with the signatory's name and a declaration.
Partial Public Class ReturnPrinter
    Public Sub report107()
        ' Any failing statement is skipped and printing goes on, so a DBNull field that cannot be
        ' cast to String leaves istr holding the previous value.
        On Error Resume Next
        lines = 0
        count = 1
        Call Initialize()
        Call mainheading107()
        Call opncon107()
        '---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------+---------
        addline(" ")
        ostr = Space(5) + Space(35) + "Registration Number "
        ' Column 23 is read by position and padded to 18 characters, so the underline always spans
        ' the same width.
        ostr = ostr & BoldOn & UnderlineOn & padright(_assessDataSet.Tables(0).Rows(0).Item(23), 18) & UnderlineOff & BoldOff
        addline(ostr)
        addline(" ")
        ostr = "Name of the registered dealer "
        ostr = ostr & BoldOn & UnderlineOn & padright(_assessDataSet.Tables(0).Rows(0).Item(14), 48) & UnderlineOff & BoldOff
        addline(ostr)
        addline(" ")
        addline("   In suppression  of  previous  declaration  regarding  details of  the  bank")
        addline("accounts of the above mentioned dealer, I furnish revised declaration  of  the")
        addline("bank account, as follows,")
        addline(" ")
        ' This 124-dash rule is kept in LineText and reused under the headings and after every
        ' account entry.
        LineText = CondenceOn & "-".PadRight(124, "-"c) & CondenceOff
        addline(LineText)
        ostr = CondenceOn
        ostr = ostr & "Sr. " & Space(1)
        ostr = ostr & padright("Bank Name", 30) & Space(2)
        ostr = ostr & padright("Branch Address and", 30) & Space(2)
        ostr = ostr & padright("Bank Account", 20) & Space(2)
        ostr = ostr & padright("Type of Account", 15) & Space(2)
        ostr = ostr & padleft("Seal & Signature", 21) & CondenceOff
        addline(ostr)
        ostr = CondenceOn
        ostr = ostr & "No. " & Space(1)
        ostr = ostr & Space(30) & Space(2)
        ostr = ostr & padright("its Code", 30) & Space(2)
        ostr = ostr & padright("Number", 20) & Space(2)
        ostr = ostr & Space(15) & Space(2)
        ostr = ostr & padleft("of the Banker", 20) & CondenceOff
        addline(ostr)
        addline(LineText)
        Dim sstr As String, istr As String, kk As Integer, optnn As Boolean
        optnn = True
        kk = 0
        If AccountsBindingSource.Count > 0 Then
            AccountsBindingSource.MoveFirst()
            For _rowIndex = 0 To AccountsBindingSource.Count - 1
                BankBindingSource.MoveFirst()
                optnn = True
                ' A row is printed unless optn holds a non-null value other than "YES", so a null
                ' optn counts as selected.
                If (Not IsDBNull(AccountsDataSet.Tables(0).Rows(_rowIndex).Item("optn"))) Then
                    If AccountsDataSet.Tables(0).Rows(_rowIndex).Item("optn") <> "YES" Then
                        optnn = False
                    End If
                End If
                If optnn = True Then
                    sstr = ""
                    ' kk counts only printed rows, so serials have no gaps: rows marked YES, NO
                    ' and null print as 1 and 2.
                    kk = kk + 1
                    ostr = CondenceOn
                    istr = kk
                    ostr = ostr & padright(istr, 2) & "." & Space(2)

                    istr = AccountsDataSet.Tables(0).Rows(_rowIndex).Item("Bankname")
                    ostr = ostr & padright(istr, 30) & Space(2)

                    istr = AccountsDataSet.Tables(0).Rows(_rowIndex).Item("branch")
                    oarr(0) = "" : oarr(1) = "" : oarr(2) = ""
                    AddressLineIndex = 0
                    ' The branch text is split at each carriage return, and the extra +2 skips the
                    ' CR and the character after it. For "Main Rd" CR LF "Town", oarr(0) is "Main
                    ' Rd" and oarr(1) is "Town". A third line break exits the loop, so at most
                    ' three lines are kept.
                    For CharIndex = 1 To istr.Length
                        If Mid(istr, CharIndex, 1) = vbCr Then
                            CharIndex = CharIndex + 2
                            AddressLineIndex = AddressLineIndex + 1
                            If AddressLineIndex = 3 Then Exit For
                            oarr(AddressLineIndex) = ""
                        End If
                        oarr(AddressLineIndex) = oarr(AddressLineIndex) & Mid(istr, CharIndex, 1)
                    Next
                    ' Only the first address line goes on the main row, and later lines follow as
                    ' indented rows.
                    ostr = ostr & padright(oarr(0), 30) & Space(2)

                    istr = AccountsDataSet.Tables(0).Rows(_rowIndex).Item("Acctid")
                    ostr = ostr & padright(istr, 20) & Space(2)

                    istr = AccountsDataSet.Tables(0).Rows(_rowIndex).Item("AcctType")
                    ostr = ostr & padright(istr, 15) & Space(2) & CondenceOff
                    addline(ostr)
                    ' Continuation rows are written only when they are not blank, so short
                    ' addresses add no empty lines.
                    If oarr(1).Trim <> "" Then addline(Space(5) & CondenceOn & Space(37) & padright(oarr(1), 30) & CondenceOff)
                    If oarr(2).Trim <> "" Then addline(Space(5) & CondenceOn & Space(37) & padright(oarr(2), 30) & CondenceOff)
                    istr = AccountsDataSet.Tables(0).Rows(_rowIndex).Item("BSRcode")
                    ' A BSR code, when present, goes on its own row below the address, which
                    ' matches the "its Code" heading.
                    If istr.Trim <> "" Then addline(Space(5) & CondenceOn & Space(37) & "Code : " & istr & CondenceOff)
                    addline(LineText)
                End If
            Next
        End If
        addline(" ")
        ostr = "I "
        ' The signatory name is padded to 40 characters, so the underlined blank keeps a fixed
        ' length.
        ostr = ostr & BoldOn & UnderlineOn & padright(Printft3t, 40) & UnderlineOff & BoldOff
        ostr = ostr & " ( Name  of  the  authorised  person"
        addline(ostr)
        addline("signing the declaration on behalf of the registered dealer) hereby declare that")
        addline("the above-mentioned particulars are true and complete.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline("Date :                                       Signature of the authorised person")
    End Sub
End Class
