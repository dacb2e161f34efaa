' Prints an audit report form (FORM 217) as fixed-width text lines for the dealer loaded in the
' class's data sets. The auditor's name comes from the GEN25 row of ReportDataSet6 and decides,
' through the AdtrDet table in the master database, whether the standard header is printed or a
' blank top margin is used instead. Audit rows whose selected flag column starts with GEN are read
' in query order into a positional array, and later sections pick texts, dates and amounts by row
' index. AdtOptFlag picks which parts are printed: the report body, the signature block, and the
' notes read from a per-dealer text file.
Imports System.Data.OleDb
Imports System.IO
Partial Public Class ReturnPrinter
    Sub Audit217(ByVal MastCn As OleDbConnection, ByVal AdtCn As OleDbConnection)
        ' Any failing statement is skipped and execution goes on with the next one, so lookups
        ' that miss or rows that are absent do not stop the report.
        On Error Resume Next
        Dim cmd As OleDbCommand
        Dim rs As OleDbDataReader
        Dim strn, str1, StrFlg As String
        ' Each element holds one String(4) per audit row: slots 0 to 2 are Amt1 to Amt3, slot 3 is
        ' Txt1 and slot 4 is Dt1.
        Dim ArrVal() As Array
        Dim Rcnt As Integer
        Dim HdrFtrFl As Boolean = False
        ' Default blank top margin in lines; it is used only when AdtrDet says the auditor's
        ' header and footer are not printed.
        Dim LPadMrgn As Integer = 11
        strn = ""
        Dim I1 As Object
        ' The GEN25 row carries the auditor's name in TXT1; strn stays empty when Find returns -1.
        I1 = ReportBinding6.Find("flg", "GEN25")
        If I1 <> -1 Then
            strn = ReportDataSet6.Tables(0).Rows(I1)("TXT1")
        End If
        ' Apostrophes in the name are doubled so that the name stays a valid SQL string literal.
        str1 = GetValue(MastCn, "Select HdFt from AdtrDet where Name =  '" & Replace(strn, "'", "''") & "'")
        ' HdFt = "NO" turns off the printed header and replaces it with LPadMrgn blank lines. Val
        ' returns 0 for non-numeric text, which leaves no margin.
        If str1 = "NO" Then
            HdrFtrFl = True
            LPadMrgn = Val(GetValue(MastCn, "Select LPadMrgn from AdtrDet where Name =  '" & Replace(strn, "'", "''") & "'"))
        End If
        StrFlg = ""
        ' The report variant chooses which flag column marks the rows: AUDITA uses Flg1, AUDITB
        ' uses Flg2 and AUDITC uses Flg.
        If PFlagRep = "AUDITA" Then
            StrFlg = "Flg1"
        ElseIf PFlagRep = "AUDITB" Then
            StrFlg = "Flg2"
        ElseIf PFlagRep = "AUDITC" Then
            StrFlg = "Flg"
        End If
        ArrVal = Nothing
        ' MID(col,1,3) = 'GEN' keeps the rows whose flag starts with GEN, such as GEN25.
        cmd = New OleDbCommand("Select * from Audit where MID(" & StrFlg & ",1,3) = 'GEN'", AdtCn)
        rs = cmd.ExecuteReader
        Rcnt = 0
        Do While rs.Read
            ' The array grows by one element per row, so row n from the reader ends up at
            ' ArrVal(n). Later code depends on this read order: index 1 gives the books date, 12
            ' to 18 give the summary table and 20 to 23 give the advised amounts.
            ReDim Preserve ArrVal(Rcnt)
            Dim RowVal(4) As String
            ArrVal(Rcnt) = RowVal
            ArrVal(Rcnt)(0) = rs("Amt1").ToString
            ArrVal(Rcnt)(1) = rs("Amt2").ToString
            ArrVal(Rcnt)(2) = rs("Amt3").ToString
            ArrVal(Rcnt)(3) = rs("Txt1").ToString
            ArrVal(Rcnt)(4) = rs("Dt1").ToString
            Rcnt = Rcnt + 1
        Loop
        ' The collected rows and the column count 4 are passed on before any printing begins.
        ConvIntoNA(ArrVal, 4)

        ' Option 0 prints everything; option 1 prints the report body and the notes but not the
        ' signature block.
        If AdtOptFlag = 0 Or AdtOptFlag = 1 Then
            If HdrFtrFl Then
                If LPadMrgn > 0 Then
                    ' With the default margin of 11, this loop prints 11 blank lines, from index 0
                    ' to 10.
                    For _rowIndex = 0 To LPadMrgn - 1
                        addline(" ")
                    Next
                End If
            Else
                ' The printed header is used when HdFt is anything other than "NO", followed by
                ' two blank spacer lines.
                AdtHdrFtrPrnt(MastCn, True)
                addline(" ")
                addline(" ")
            End If
            ' Printer control codes wrap the title. Only the 30 leading spaces count toward the
            ' visible indent.
            addline(Space(30) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 217" & UnderlineOff & BoldOff & DoubleWidthOff)
            addline(BoldOn & padcentre("See sub-rule (1) of rule 44", 78) & BoldOff)
            addline(BoldOn & padcentre("Audit Report under section-63 of Gujarat Value Added Tax Act, 2003.", 78) & BoldOff)
            addline(" ")
            addline("To,")
            ' The dealer's fields are always read from row 0 of the main data set.
            bname = CStr(_dataSet.Tables(0).Rows(0).Item("bname"))
            bname = UnderlineOn & bname.PadRight(25) & UnderlineOff
            addline("M/s.  " & BoldOn & bname & BoldOff)
            ostr = ""
            bname = ""
            ' The address parts are joined with ", " only when both the text built so far and the
            ' new part are non-empty. For example, rbfno "A", building "" and alw "C" give "A, C".
            bname = _dataSet.Tables(0).Rows(0).Item("rbfno").ToString.Trim
            ostr = ostr & bname.Trim
            bname = ""
            bname = _dataSet.Tables(0).Rows(0).Item("building").ToString.Trim
            If bname.Trim <> "" And ostr <> "" Then
                ostr = ostr & ", " & bname
            Else
                ostr = ostr & bname
            End If
            bname = ""
            bname = _dataSet.Tables(0).Rows(0).Item("alw").ToString.Trim
            If bname.Trim <> "" And ostr <> "" Then
                ostr = ostr & ", " & bname
            Else
                ostr = ostr & bname
            End If
            ' An address line is printed only when at least one of its parts has text.
            If ostr <> "" Then
                addline(ostr)
            End If
            bname = ""
            ostr = ""
            ' The second address line is built from postoffice, taluka and city with the same
            ' joining rule as the first line.
            bname = _dataSet.Tables(0).Rows(0).Item("postoffice").ToString.Trim
            If bname.Trim <> "" Then
                ostr = ostr & bname.ToString
            End If
            bname = ""
            bname = _dataSet.Tables(0).Rows(0).Item("taluka").ToString.Trim
            If bname.Trim <> "" And ostr <> "" Then
                ostr = ostr & ", " & bname
            Else
                ostr = ostr & bname
            End If
            bname = ""
            bname = _dataSet.Tables(0).Rows(0).Item("city").ToString.Trim
            If bname.Trim <> "" And ostr <> "" Then
                ostr = ostr & ", " & bname
            Else
                ostr = ostr & bname
            End If
            If ostr <> "" Then
                addline(ostr)
            End If
            ' CStr is used here, unlike the ToString calls above, so this field goes through VB
            ' conversion rules.
            bname = CStr(_dataSet.Tables(0).Rows(0).Item("tinno"))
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
            ' Paragraph 1 fills the first page. The margin is repeated below so that page two
            ' starts at the same height when no header is printed.
            putpagebreak("")
            If HdrFtrFl Then
                If LPadMrgn > 0 Then
                    For _rowIndex = 0 To LPadMrgn - 1
                        addline(" ")
                    Next
                End If
            End If
            addline("2. For  the  purpose  of  verification  of correctness and completeness of the")
            addline("   returns,  as  well  as  for the preparation of statement of particulars, we")
            addline("   have relied on - ")
            ' A Dt1 year after 1900 counts as a real date and is printed as dd/MM/yyyy. Otherwise
            ' the text shows 31/03 of the year after the numeric FinancialYear.
            If Year(CDate(ArrVal(1)(4))) > 1900 Then
                bname = Format(CDate(ArrVal(1)(4)), "dd/MM/yyyy")
            Else
                bname = "31/03/" & Val(FinancialYear) + 1
            End If
            addline("   1. Book of Accounts for the year ended " & BoldOn & UnderlineOn & bname & UnderlineOff & BoldOff)
            If Year(CDate(ArrVal(2)(4))) > 1900 Then
                bname = Format(CDate(ArrVal(2)(4)), "dd/MM/yyyy")
            Else
                bname = "31/03/" & Val(FinancialYear) + 1
            End If
            addline("   2. Profit & loss Account and the Balance Sheet for the year ended " & BoldOn & UnderlineOn & bname & UnderlineOff & BoldOff)
            addline("   3. Records/Registers relating to sales, purchases, stock, branch transfers,")
            addline("      deductions,Concessions(List the records/registers verified)")
            ' Row 3's text is wrapped under item 3 with an indent of 6. Rows 4 and 5 are printed
            ' as extra numbered items only when their text is non-empty.
            WrdwrpTxt(ArrVal(3)(3), 6, 0, True)
            If ArrVal(4)(3) <> "" Then
                WrdwrpTxt("4. " & ArrVal(4)(3), 3, 0, True)
            End If
            If ArrVal(5)(3) <> "" Then
                WrdwrpTxt("5. " & ArrVal(5)(3), 3, 0, True)
            End If
            addline(" ")
            addline("3. The following are the major  changes  made  during  the  period  of  review")
            addline("   (specify if any of the below or others) - ")
            addline("   1) Changes in the business status.")
            ' Rows 7 to 9 give the explanations under the three fixed change headings. Row 10
            ' becomes an optional fourth item.
            WrdwrpTxt(ArrVal(7)(3), 6, 0, True)
            addline("   2) Changes in the method of valuation of stock.")
            WrdwrpTxt(ArrVal(8)(3), 6, 0, True)
            addline("   3) Changes in the accounting system.")
            WrdwrpTxt(ArrVal(9)(3), 6, 0, True)
            If ArrVal(10)(3) <> "" Then
                WrdwrpTxt("4) " & ArrVal(10)(3), 3, 0, True)
            End If
            addline(" ")
            addline("4. Summary of the additional tax liability and/or additional refund due to the")
            addline("   dealer, arising  on  verification  of  the  value  added tax annual returns")
            addline("   together  with  the  books of accounts and other related accounts mentioned")
            addline("   herein above, for the period under review is as follows. -")
            ' The rule is 78 dashes, which matches the page width used by padcentre and the notes.
            addline("-".PadRight(78, "-"c))
            addline(BoldOn & "Sr.              Particulars                Amount as   Amount as  Difference" & BoldOff)
            addline(BoldOn & "No.                                        per return  determined            " & BoldOff)
            addline(BoldOn & "                                                (Rs.)       (Rs.)       (Rs.)" & BoldOff)
            addline("-".PadRight(78, "-"c))
            ' Each row of the table joins a 40-character label with three amounts, each
            ' right-aligned in 12 characters. These are the return amount, the determined amount
            ' and the difference, for a total of 76 columns.
            bname = ArrVal(12)(0).PadLeft(12)
            bname1 = ArrVal(12)(1).PadLeft(12)
            bname2 = ArrVal(12)(2).PadLeft(12)
            addline("1  Value Added Tax payable under Gujarat " & bname & bname1 & bname2)
            addline("   V.A.T. Act, 2003")
            bname = ArrVal(13)(0).PadLeft(12)
            bname1 = ArrVal(13)(1).PadLeft(12)
            bname2 = ArrVal(13)(2).PadLeft(12)
            addline("2  Input Tax Credit claimed u/s 11       " & bname & bname1 & bname2)
            bname = ArrVal(14)(0).PadLeft(12)
            bname1 = ArrVal(14)(1).PadLeft(12)
            bname2 = ArrVal(14)(2).PadLeft(12)
            addline("3  Input Tax Credit claimed u/s 12       " & bname & bname1 & bname2)
            bname = ArrVal(15)(0).PadLeft(12)
            bname1 = ArrVal(15)(1).PadLeft(12)
            bname2 = ArrVal(15)(2).PadLeft(12)
            addline("4  Refund/Carried forward of Input Tax   " & bname & bname1 & bname2)
            addline("   Credit as claimed in the annaul return")
            bname = ArrVal(16)(0).PadLeft(12)
            bname1 = ArrVal(16)(1).PadLeft(12)
            bname2 = ArrVal(16)(2).PadLeft(12)
            addline("5  Computation of incentive benefits     " & bname & bname1 & bname2)
            addline("   claimed.")
            bname = ArrVal(17)(0).PadLeft(12)
            bname1 = ArrVal(17)(1).PadLeft(12)
            bname2 = ArrVal(17)(2).PadLeft(12)
            addline("6  Tax payable under C.S.T. Act, 1956    " & bname & bname1 & bname2)
            bname = ArrVal(18)(0).PadLeft(12)
            bname1 = ArrVal(18)(1).PadLeft(12)
            bname2 = ArrVal(18)(2).PadLeft(12)
            addline("7  Any Other (Please Specify)            " & bname & bname1 & bname2)
            addline("-".PadRight(78, "-"c))
            addline("5. The dealer has been advised to-")
            ' Only slot 0 (Amt1) of rows 20, 22 and 23 is printed in the advice lines,
            ' left-aligned in 12 underlined characters.
            bname = UnderlineOn & ArrVal(20)(0).ToString.PadRight(12) & UnderlineOff
            addline("   (i)  Pay differential tax liability of Rs. " & bname)
            bname = " "
            addline("   (ii) Pay interest liability upto the time of payment." & bname)
            bname = UnderlineOn & ArrVal(22)(0).ToString.PadRight(12) & UnderlineOff
            addline("   (iii)Claim additional refund of Rs. " & bname)
            addline("   (iv) Correct opening/closing balance of inventive benefits of")
            bname = UnderlineOn & ArrVal(23)(0).ToString.PadRight(12) & UnderlineOff
            addline("        Rs. " & bname)
        End If

        ' Option 0 or 2 prints the place, date, signature and enclosure block. Option 2 prints it
        ' alone and adds three more blank lines above it.
        If AdtOptFlag = 0 Or AdtOptFlag = 2 Then
            addline(" ")
            addline(" ")
            addline(" ")
            If AdtOptFlag = 2 Then
                addline(" ")
                addline(" ")
                addline(" ")
            End If
            ' Printft2t fills the place field and Printft1t fills the date field, each bolded and
            ' padded to 15 characters.
            bname = Printft2t
            bname = BoldOn & bname.PadRight(15) & BoldOff
            addline("Place : " & bname & "  Signature _________________________________________")
            bname = Printft1t
            bname = BoldOn & bname.PadRight(15) & BoldOff
            Dim I2 As Integer
            ' The same GEN25 row that gave the name for the AdtrDet lookup supplies the printed
            ' name. GEN26 supplies the enrolment or membership number.
            I2 = ReportBinding6.Find("Flg", "GEN25")
            bname1 = ReportDataSet6.Tables(0).Rows(I2)("txt1")
            bname1 = BoldOn & padright(bname1, 40) & BoldOff
            addline("Date  : " & bname & "     Name : " & bname1)
            I2 = ReportBinding6.Find("Flg", "GEN26")
            bname1 = ReportDataSet6.Tables(0).Rows(I2)("txt1")
            bname1 = BoldOn & bname1.PadRight(15) & BoldOff
            addline("        " & Space(5) & "     Enrolment/     : " & bname1)
            addline("        " & Space(5) & "     Membership No.   ")
            addline(" ")
            addline("Encl: 1) Statutory Audit Report with Profit & Loss Account and Balance Sheet.")
            addline("      2) Statement of other observation, comments and notes thereon.")
            addline("      3) Statement of other particulars as decided by the Commissioner through")
            addline("         public circular.")
            addline("-".PadRight(78, "-"c))
        End If

        If AdtOptFlag = 0 Or AdtOptFlag = 1 Then
            'notes
            If My.Computer.FileSystem.FileExists(StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\AdtNotes1.txt") Then
                Dim notesArray As Array
                notesArray = Nothing
                notesArray = File.ReadAllLines(StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\AdtNotes1.txt")
                If Not IsNothing(notesArray) Then
                    ' A page break is added only when the file has at least one line, so an empty
                    ' file adds no blank page.
                    If notesArray.Length > 0 Then
                        putpagebreak("")
                    End If
                End If
                ' Lines longer than 78 characters go to MultLnNotes. Shorter lines are padded to
                ' 78 characters, and empty lines are printed as a single space so that the blank
                ' line is kept.
                For _rowIndex = 0 To notesArray.Length - 1
                    If notesArray(_rowIndex) <> "" Then
                        If notesArray(_rowIndex).ToString.Length > 78 Then
                            MultLnNotes(notesArray(_rowIndex))
                        Else
                            addline(padright(notesArray(_rowIndex), 78))
                        End If
                    Else
                        addline(" ")
                    End If
                Next
            End If
        End If

    End Sub
End Class
