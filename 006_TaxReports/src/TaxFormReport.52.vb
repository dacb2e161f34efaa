' Builds the printed text of the Form 217 audit report for one dealer by appending lines through
' addline, with a page break between the certification page and the particulars page. Dealer
' identity comes from the first row of _dataSet table 0. The auditor's name and enrolment number
' come from _dataSet6 rows located by flag through _bindingSource6. The auditor's answers come
' from the jagged ansrep array, indexed by question row and then by column. The shared fields
' bname, bname1, bname2 and ostr serve as scratch strings, so each is assigned just before the
' line that prints it.
Imports System.IO

Partial Public Class TaxFormReport
    ''' <summary>
    ''' Expects ansrep to reach at least row 23, with dates in column 4, free text in column 3, and
    ''' amounts in columns 0 to 2 of each row.
    ''' </summary>
    Public Overridable Sub HeadAudit(ByVal ansrep As Array)

        ' Any failing statement is skipped and execution continues, so a missing column or a bad
        ' conversion leaves the variable it targets with its earlier value and yields no error.
        On Error Resume Next

        Dim flgtopmar As Boolean = False
        ' Default top margin of 11 lines. It is used only when the letter-pad answer is Yes.
        Dim topmar As Integer = 11
        Dim retval As MsgBoxResult
        retval = MsgBox("Would you like to print Form 217 on Company's Letter Pad ?", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo)
        If retval = MsgBoxResult.Yes Then
            flgtopmar = True
            ' Cancelling or typing a non-numeric value makes the assignment fail, so under Resume
            ' Next topmar stays at 11. A value of zero or below adds no margin lines.
            topmar = InputBox("Enter Top Margin (No. of lines)", "TOP MARGIN", topmar)
        End If

        If flgtopmar Then
            If topmar > 0 Then
                For _rowIndex = 0 To topmar - 1
                    addline(" ")
                Next
            End If
        Else
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
        End If

        ' Printer control strings wrap the title. The 30 leading spaces roughly centre it, because
        ' double-width text takes twice the columns.
        addline(Space(30) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 217" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(BoldOn & padcentre("See sub-rule (1) of rule 44", 78) & BoldOff)
        addline(BoldOn & padcentre("Audit Report under section-63 of Gujarat Value Added Tax Act, 2003.", 78) & BoldOff)

        addline(" ")
        addline("To,")

        Dim rowno As Int32

        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        ' Padding to 25 characters before the underline codes keeps the underlined field at a
        ' constant width even for short names.
        bname = UnderlineOn & bname.PadRight(25) & UnderlineOff
        addline("M/s.  " & BoldOn & bname & BoldOff)
        ostr = ""
        bname = "" : bname = _dataSet.Tables(0).Rows(0).Item("rbfno").ToString.Trim : ostr += bname.Trim
        bname = "" : bname = _dataSet.Tables(0).Rows(0).Item("building").ToString.Trim
        ' Joins the parts with ", " only when both sides are non-empty. For example, rbfno "12",
        ' building "" and alw "Ring Road" give "12" and then "12, Ring Road". An empty first part
        ' lets the next part be added without a leading comma.
        If bname.Trim <> "" And ostr <> "" Then ostr = ostr & ", " & bname Else ostr += bname
        bname = "" : bname = _dataSet.Tables(0).Rows(0).Item("alw").ToString.Trim
        If bname.Trim <> "" And ostr <> "" Then ostr = ostr & ", " & bname Else ostr += bname
        ' Prints the address line only if at least one part was present, so no blank line appears
        ' for a missing address.
        If ostr <> "" Then addline(ostr)

        bname = "" : ostr = ""
        ' Second address line, built the same way from post office, taluka and city.
        bname = _dataSet.Tables(0).Rows(0).Item("postoffice").ToString.Trim : If bname.Trim <> "" Then ostr += bname.ToString
        bname = "" : bname = _dataSet.Tables(0).Rows(0).Item("taluka").ToString.Trim
        If bname.Trim <> "" And ostr <> "" Then ostr = ostr & ", " & bname Else ostr += bname
        bname = "" : bname = _dataSet.Tables(0).Rows(0).Item("city").ToString.Trim
        If bname.Trim <> "" And ostr <> "" Then ostr = ostr & ", " & bname Else ostr += bname
        If ostr <> "" Then addline(ostr)

        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = UnderlineOn & bname.PadRight(25) & UnderlineOff
        addline("TIN : " & BoldOn & bname & BoldOff)

        addline(" ")
        addline("1. I/We have  verified correctness and completeness of the annual return  with")
        addline("   reference to the books of accounts  audited by me/us, and subject to my/our")
        addline("   observations   and  comments  mentioned  hereunder and  in the statement of")
        addline("   particulars; state that,")
        addline(" ")
        addline("  (1)  In my/our view the books of accounts and other value added tax  related")
        addline("       records and registers  maintained by  the  dealer  are  sufficient  for")
        addline("       verification of correctness and completeness of the annual returns. The")
        addline("       dealer has maintained and preserved the accounts and records as per the")
        addline("       requirement of Rule - 45 of Gujarat Value  Added Tax Rules, 2006.")
        addline(" ")
        addline("  (2)  The gross turnover of sales declared  in the annual return includes all")
        addline("       the transactions of the sales during the period of review.")
        addline(" ")
        addline("  (3)  The gross turnover of purchases declared in the annual return  includes")
        addline("       all the transactions of purchases made during the period of review.")
        addline(" ")
        addline("  (4)  The adjustment to turnover  of sales and / or  purchases  is  based  on")
        addline("       entries made in the books of accounts during the period of review.")
        addline(" ")
        addline("  (5)  The deductions from the gross turnover of sales,including deductions on")
        addline("       account of goods return, claimed in the returns are in conformity  with")
        addline("       the provisions of the relevant Act.")
        addline(" ")
        addline("  (6)  Computation of tax payable as shown in the annual return is correct.")
        addline(" ")
        addline("  (7)  Computation of input tax credit admissible in respect of purchases made")
        addline("       during the period of review and  adjustment to input tax credit Claimed")
        addline("       in the previous period is correct. The  dealer  has  applied  fair  and")
        addline("       reasonable method to determine input tax credit to the extent to  which")
        addline("       goods are sold, used, consumed or supplied or intended to be sold,used,")
        addline("       consumed or supplied.")
        addline(" ")
        addline("  (8)  Computation  of  incentive  benefits  (if any)  is in conformity of the")
        addline("       provisions of the Act in this regard.")
        addline(" ")
        addline("  (9)  Other information required to be furnished  in  the  annual  return  is")
        addline("       correct and complete.")

        ' Ends the certification page. Everything below goes on the following page.
        putpagebreak()



        ' Repeats the letter-pad top margin so the second sheet also clears the printed
        ' letterhead.
        If flgtopmar Then
            If topmar > 0 Then
                For _rowIndex = 0 To topmar - 1
                    addline(" ")
                Next
            End If
        End If


        addline("2. For the purpose of verification of correctness and completeness of the returns,")
        addline("   as well as for the preparation of statement of particulars, we have relied on-")
        ' A year of 1900 or earlier, such as an unset date, falls back to the end of the financial
        ' year. For example, FinancialYear "2008" gives Val + 1 = 2009, shown as "31/03/2009". The
        ' addition happens before the & concatenation.
        If Year(ansrep(1)(4)) <= 1900 Then bname = "31/03/" & Val(FinancialYear) + 1 Else bname = Format(CDate(ansrep(1)(4)), "dd/MM/yyyy")
        addline("   1. Book of Accounts for the year ended " & BoldOn & UnderlineOn & bname & UnderlineOff & BoldOff)
        If Year(ansrep(2)(4)) <= 1900 Then bname = "31/03/" & Val(FinancialYear) + 1 Else bname = Format(CDate(ansrep(2)(4)), "dd/MM/yyyy")
        addline("   2. Profit and loss Account and the Balance Sheet for the year ended " & BoldOn & UnderlineOn & bname & UnderlineOff & BoldOff)
        addline("   3. Records/Registers relating to sales, purchases, stock, branch transfers,")
        addline("      deductions,Concessions(List the records/registers verified)")
        ' Row 3 text is always printed. Rows 4 and 5 are printed as numbered items only when
        ' non-empty.
        WrdwrpTxt(ansrep(3)(3), 6, 0)
        If ansrep(4)(3) <> "" Then WrdwrpTxt("4. " & ansrep(4)(3), 3, 0)
        If ansrep(5)(3) <> "" Then WrdwrpTxt("5. " & ansrep(5)(3), 3, 0)
        addline(" ")


        addline("3. The following are the major  changes  made  during  the  period  of  review")
        addline("   (specify if any of the below or others) - ")
        addline("   1) Changes in the business status.")
        ' Each change heading is always printed, followed by its answer from rows 7 to 9. Row 10
        ' adds a fourth item only if filled in.
        WrdwrpTxt(ansrep(7)(3), 6, 0)
        addline("   2) Changes in the method of valuation of stock.")
        WrdwrpTxt(ansrep(8)(3), 6, 0)
        addline("   3) Changes in the accounting system.")
        WrdwrpTxt(ansrep(9)(3), 6, 0)
        If ansrep(10)(3) <> "" Then WrdwrpTxt("4) " & ansrep(10)(3), 3, 0)

        addline(" ")
        addline("4. Summary of the additional tax liability and/or additional refund due to the")
        addline("   dealer, arising  on  verification  of  the  value  added tax annual returns")
        addline("   together  with  the  books of accounts and other related accounts mentioned")
        addline("   herein above, for the period under review is as follows. -")
        ' The rule is 78 characters wide, matching the width used for centring and for the notes
        ' below.
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Sr.              Particulars                Amount as   Amount as  Difference" & BoldOff)
        addline(BoldOn & "No.                                        per return  determined            " & BoldOff)
        addline(BoldOn & "                                                (Rs.)       (Rs.)       (Rs.)" & BoldOff)
        addline("-".PadRight(78, "-"))
        ' For each of rows 12 to 18, columns 0, 1 and 2 hold the return amount, the determined
        ' amount and the difference. Each is right-aligned in 12 characters so the figures line up
        ' under the headings. A value longer than 12 characters is not cut and pushes the later
        ' columns to the right.
        bname = ansrep(12)(0).PadLeft(12) : bname1 = ansrep(12)(1).PadLeft(12) : bname2 = ansrep(12)(2).PadLeft(12)
        ' The label text is padded by hand to the same width on every row so the three amount
        ' columns start at the same position.
        addline("1  Value Added Tax payable under Gujarat " & bname & bname1 & bname2)
        addline("   V.A.T. Act, 2003")

        bname = ansrep(13)(0).PadLeft(12) : bname1 = ansrep(13)(1).PadLeft(12) : bname2 = ansrep(13)(2).PadLeft(12)
        addline("2  Input Tax Credit claimed u/s 11       " & bname & bname1 & bname2)
        bname = ansrep(14)(0).PadLeft(12) : bname1 = ansrep(14)(1).PadLeft(12) : bname2 = ansrep(14)(2).PadLeft(12)
        addline("3  Input Tax Credit claimed u/s 12       " & bname & bname1 & bname2)
        bname = ansrep(15)(0).PadLeft(12) : bname1 = ansrep(15)(1).PadLeft(12) : bname2 = ansrep(15)(2).PadLeft(12)
        addline("4  Refund/Carried forward of Input Tax   " & bname & bname1 & bname2)
        addline("   Credit as claimed in the annaul return")
        bname = ansrep(16)(0).PadLeft(12) : bname1 = ansrep(16)(1).PadLeft(12) : bname2 = ansrep(16)(2).PadLeft(12)
        addline("5  Computation of incentive benefits     " & bname & bname1 & bname2)
        addline("   claimed.")
        bname = ansrep(17)(0).PadLeft(12) : bname1 = ansrep(17)(1).PadLeft(12) : bname2 = ansrep(17)(2).PadLeft(12)
        addline("6  Tax payable under C.S.T. Act, 1956    " & bname & bname1 & bname2)
        bname = ansrep(18)(0).PadLeft(12) : bname1 = ansrep(18)(1).PadLeft(12) : bname2 = ansrep(18)(2).PadLeft(12)
        addline("7  Any Other (Please Specify)            " & bname & bname1 & bname2)
        addline("-".PadRight(78, "-"))

        addline("5. The dealer has been advised to-")
        ' Amounts in rows 20, 22 and 23 are underlined blanks padded to 12 characters, so an empty
        ' answer still prints a fill-in line.
        bname = UnderlineOn & ansrep(20)(0).ToString.PadRight(12) & UnderlineOff
        addline("   (i)  Pay differential tax liability of Rs. " & bname)
        bname = " " : addline("   (ii) Pay interest liability upto the time of payment." & bname)
        bname = UnderlineOn & ansrep(22)(0).ToString.PadRight(12) & UnderlineOff
        addline("   (iii)Claim additional refund of Rs. " & bname)
        addline("   (iv) Correct opening/closing balance of inventive benefits of")
        bname = UnderlineOn & ansrep(23)(0).ToString.PadRight(12) & UnderlineOff
        addline("        Rs. " & bname)

        addline(" ")
        addline(" ")
        addline(" ")

        ' Place and date come from Printft2t and Printft1t and are padded to 15 characters so the
        ' signature and name columns stay aligned.
        bname = Printft2t
        bname = BoldOn & bname.PadRight(15) & BoldOff
        addline("Place : " & bname & "            Signature _________________________")


        bname = Printft1t
        bname = BoldOn & bname.PadRight(15) & BoldOff
        ' The auditor's name is the txt1 of the _dataSet6 row whose Flg is GEN25. The index
        ' returned by Find is applied to table 0 of _dataSet6, so the binding source and that
        ' table must share row order.
        rowno = _bindingSource6.Find("Flg", "GEN25")
        bname1 = _dataSet6.Tables(0).Rows(rowno).Item("txt1")
        bname1 = BoldOn & bname1.PadRight(15) & BoldOff
        addline("Date  : " & bname & "               Name : " & bname1)

        ' The enrolment or membership number is read the same way from the GEN26 row.
        rowno = _bindingSource6.Find("Flg", "GEN26")
        bname = Space(15)
        bname1 = _dataSet6.Tables(0).Rows(rowno).Item("txt1")
        bname1 = BoldOn & bname1.PadRight(15) & BoldOff
        addline("        " & bname & "     Enrolment/     : " & bname1)
        addline("        " & Space(15) & "     Membership No.   ")
        addline(" ")
        addline("Encl: 1) Statutory Audit Report with Profit & Loss Account and Balance Sheet.")
        addline("      2) Statement of other observation, comments and notes thereon.")
        addline("      3) Statement of other particulars as decided by the Commissioner through")
        addline("         public circular.")
        addline("-".PadRight(78, "-"))
        ' Optional notes are stored per financial year and per dealer under StrDataDir. If the
        ' file is absent, the report ends at the closing rule.
        If My.Computer.FileSystem.FileExists(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes1.txt") Then
            Dim str As Array
            str = File.ReadAllLines(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes1.txt")
            For _rowIndex = 0 To str.Length - 1
                If str(_rowIndex) <> "" Then
                    ' Lines longer than 78 characters go to MultLnNotes. Shorter lines are padded
                    ' to 78. Empty lines become a single space so blank spacing in the notes is
                    ' kept.
                    If str(_rowIndex).ToString.Length > 78 Then
                        MultLnNotes(str(_rowIndex))
                    Else
                        addline(padright(str(_rowIndex), 78))
                    End If
                Else
                    addline(" ")
                End If
            Next
        End If

    End Sub
End Class
