' Builds the Form 101 registration application as fixed-width text lines. Each finished line goes
' to addline, with printer control strings for bold, underline and condensed type placed around
' values. report101 runs straight through the form in section order. It resets counters and calls
' opncon101, then reads the first row of _dataSet (business fields), _assessDataSet (owner
' fields), _assessesDataSet, ReportDataSet6 and ReportDataSet7, and walks the rows behind
' _ownerSource and AccountsBindingSource. Class-level fields such as bname, bname1, bname2, ostr,
' _rowIndex, oarr and LineText are shared scratch state, overwritten as soon as each line is
' emitted.
Imports System.Data.OleDb
Imports System.Math
Partial Public Class ReturnPrinter

    Sub report101()
        ' Any statement that throws is skipped and the routine carries on with the next one. This
        ' covers reading row 0 of an empty table or converting a DBNull column. A skipped
        ' assignment leaves the scratch variable holding its earlier content, and the form is
        ' still produced.
        On Error Resume Next
        ' The counters are reset and opncon101 is called before the first table read. Every later
        ' read takes row 0 of the tables, so these calls must stay ahead of the first section.
        lines = 0
        count = 1
        Initialize()
        Call opncon101()
        Call addtoplines(PSTop, str, PSLines, pstopm)

        Call MainRepHead("FORM 101", True)
        Call addline(padcentre("(See rule-5)", 78))
        Call addline(BoldOn + padcentre("APPLICATION FOR CERTIFICATE OF REGISTRATION UNDER SECTION 21 AND 22 OF THE ACT", 78) + BoldOff)
        Call addline(BoldOn + padcentre("(See section 21 and 22 of GVAT act, 2003)", 78) + BoldOff)
        ' The jurisdiction text shares its lines with the photograph box, which leaves 55 columns
        ' for it. Characters from position 56 onward are moved to tjuris1 for the next line. A
        ' 70-character value gives tjuris1 its last 15 characters. Both pieces are padded to 55 so
        ' the " |" appended to them stays aligned with the box border.
        Dim tjuris As String = _dataSet.Tables(0).Rows(0).Item("Juris").ToString
        Dim tjuris1 As String = ""
        If tjuris.Length > 55 Then
            tjuris1 = tjuris.Substring(55)
        End If
        tjuris = padright(tjuris, 55)
        tjuris1 = padright(tjuris1, 55)

        ' The box frame starts at column 57 on every line: 56 leading characters, then "+" or "|".
        ' Any line printed beside it must keep that width, or the frame bends.
        Call addline("                                                        + - - - - - - - - - +")
        Call addline("To,                                                     |                   |")
        Call addline("The Commercial Tax Officer,                             |                   |")
        Call addline(tjuris + " |                   |")
        Call addline(tjuris1 + " |   Affix Passport  |")
        Call addline("...........................                             |       size        |")
        Call addline("                                                        |    photograph.    |")
        Call addline("                                                        |                   |")
        Call addline("                                                        |                   |")
        Call addline("                                                        |                   |")
        Call addline("                                                        + - - - - - - - - - +")
        Call addline("01." + BoldOn + "  NAME OF BUSINESS FOR WHICH APPLICATION IS MADE:" + BoldOff)
        Call addline(" ")
        ' Every field below follows the same steps. A column is read from row 0 and padded to a
        ' fixed width. It is wrapped in bold and underline codes and appended after a fixed-width
        ' label, so the values on the page start in one column.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn + UnderlineOn & padright(bname, 50) + UnderlineOff + BoldOff
        Call addline(Space(5) + bname)
        Call addline(" ")
        ' From here the business fields are read by ordinal position, columns 15 to 20 of the
        ' first table. Adding or reordering a column in that table shifts which value lands on
        ' which printed line.
        bname = _dataSet.Tables(0).Rows(0).Item(15)
        bname = BoldOn + UnderlineOn & padright(bname, 23) + UnderlineOff + BoldOff
        Call addline("02.  (a)  Income Tax Permanent Account Number (PAN) : " + bname)

        ' This condensed line only continues the wording of item 2(a); it carries no data.
        Call addline(Space(10) + CondenceOn + "of the Business for which application for registration is made" + CondenceOff)
        bname = _dataSet.Tables(0).Rows(0).Item(16)
        bname = BoldOn + UnderlineOn & padright(bname, 23) + UnderlineOff + BoldOff
        Call addline("     (b)  Import/Export Code No.                    : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(17)
        bname = BoldOn + UnderlineOn & padright(bname, 23) + UnderlineOff + BoldOff
        Call addline("     (c)  Central Excise Registration No.           : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(18)
        bname = BoldOn + UnderlineOn & padright(bname, 23) + UnderlineOff + BoldOff
        Call addline("     (d)  Electrical Energy Supply Service No.      : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(19)
        bname = BoldOn + UnderlineOn & padright(bname, 23) + UnderlineOff + BoldOff
        Call addline("     (e)  Enrolment Certificate No. under Gujarat   : " + bname)
        Call addline(Space(10) + "Professional Tax Act.")
        bname = _dataSet.Tables(0).Rows(0).Item(20)
        bname = BoldOn + UnderlineOn & padright(bname, 23) + UnderlineOff + BoldOff
        Call addline("     (f)  Registration Certificate No. under Gujarat: " + bname)
        Call addline(Space(10) + "Professional Tax Act.")
        bname = _dataSet.Tables(0).Rows(0).Item("cstno")
        bname = BoldOn + UnderlineOn & padright(bname, 23) + UnderlineOff + BoldOff
        Call addline("     (g)  Registration number under Central Sales   : " + bname)
        Call addline(Space(10) + "Tax Act,1956, if any")
        Call addline(" ")

        Call addline("03." + BoldOn + "  NAME OF OWNER OF THE BUSINESS" + BoldOff)
        Call addline(" ")
        ' The owner block reads columns 2 to 19 of _assessDataSet by position. Date of birth is
        ' padded to 10 and place of birth to 20, so both fit on one 78-column line.
        bname = _assessDataSet.Tables(0).Rows(0).Item(2)
        bname = BoldOn + UnderlineOn & padright(bname, 42) + UnderlineOff + BoldOff
        Call addline("     Shri/Smt/Kum.               : " + bname)
        bname = _assessDataSet.Tables(0).Rows(0).Item(4)
        bname = BoldOn + UnderlineOn & padright(bname, 10) + UnderlineOff + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(0).Item(5)
        bname1 = BoldOn + UnderlineOn & padright(bname1, 20) + UnderlineOff + BoldOff
        Call addline("     Date of Birth               : " + bname + "   Place  : " + bname1)
        bname = _assessDataSet.Tables(0).Rows(0).Item(3)
        bname = BoldOn + UnderlineOn & padright(bname, 42) + UnderlineOff + BoldOff
        Call addline("     Name of Father/Husband      : " + bname)
        bname = _assessDataSet.Tables(0).Rows(0).Item(6)
        bname = BoldOn + UnderlineOn & padright(bname, 42) + UnderlineOff + BoldOff
        Call addline("     Status of owner of Business : " + bname)
        Call addline(BoldOn + "     Residential address of the person Responsible for business : " + BoldOff)
        bname = _assessDataSet.Tables(0).Rows(0).Item(7)
        bname = BoldOn + UnderlineOn & padright(bname, 38) + UnderlineOff + BoldOff
        Call addline("     Room/Block/Flat No.             : " + bname)
        bname = _assessDataSet.Tables(0).Rows(0).Item(8)
        bname = BoldOn + UnderlineOn & padright(bname, 38) + UnderlineOff + BoldOff
        Call addline("     Municipal No & Name of building : " + bname)
        ' The second municipal line is printed only when MunicNo is not blank. ToString turns a
        ' DBNull into an empty string, so a missing value drops the line instead of printing an
        ' empty underline.
        bname = _assessDataSet.Tables(0).Rows(0).Item("MunicNo").ToString
        If Not bname.Trim = "" Then
            bname = BoldOn + UnderlineOn & padright(bname, 38) + UnderlineOff + BoldOff
            Call addline("                                     : " + bname)
        End If
        ' The remaining address parts print in pairs, each value padded to 20. This keeps the
        ' second label, such as "Area" or "Taluka", at the same column on every line.
        bname = _assessDataSet.Tables(0).Rows(0).Item(9)
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(0).Item(10)
        bname1 = BoldOn + UnderlineOn & padright(bname1, 20) + UnderlineOff + BoldOff
        Call addline("     Road/Street/Land  : " + bname + "  Area    : " + bname1)
        bname = _assessDataSet.Tables(0).Rows(0).Item(11)
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(0).Item(12)
        bname1 = BoldOn + UnderlineOn & padright(bname1, 20) + UnderlineOff + BoldOff
        Call addline("     Post Office       : " + bname + "  Taluka  : " + bname1)
        bname = _assessDataSet.Tables(0).Rows(0).Item(13)
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(0).Item(14)
        bname1 = BoldOn + UnderlineOn & padright(bname1, 20) + UnderlineOff + BoldOff
        Call addline("     Village/Town/City : " + bname + "  District: " + bname1)
        bname = _assessDataSet.Tables(0).Rows(0).Item(15)
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff + BoldOff
        Call addline("     Pin Code No.      : " + bname)
        bname = _assessDataSet.Tables(0).Rows(0).Item(16)
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(0).Item(17)
        bname1 = BoldOn + UnderlineOn & padright(bname1, 20) + UnderlineOff + BoldOff
        Call addline("     Telephone No.     : " + bname + "  Fax No. : " + bname1)
        bname = _assessDataSet.Tables(0).Rows(0).Item(18)
        bname = BoldOn + UnderlineOn & padright(bname, 30) + UnderlineOff + BoldOff
        Call addline("     E-mail ID         : " + bname)
        bname = _assessDataSet.Tables(0).Rows(0).Item(19)
        bname = BoldOn + UnderlineOn & padright(bname, 30) + UnderlineOff + BoldOff
        Call addline("     Web-site          : " + bname)

        Call addline(" ")
        Call addline("04." + BoldOn + " ADDRESS OF PRINCIPAL PLACE OF BUSINESS" + BoldOff)
        Call addline(" ")
        ' The principal place of business reads columns 1 to 13 of _dataSet, in the same order and
        ' layout as the owner's residential address. Only the pin code is padded to 15 here
        ' instead of 20.
        bname = _dataSet.Tables(0).Rows(0).Item(1)
        bname = BoldOn + UnderlineOn & padright(bname, 38) + UnderlineOff + BoldOff
        Call addline("     Room/Block/Flat No.             : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(2)
        bname = BoldOn + UnderlineOn & padright(bname, 38) + UnderlineOff + BoldOff
        Call addline("     Municipal No & Name of building : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item("MunicNo")
        If Not bname.Trim = "" Then
            bname = BoldOn + UnderlineOn & padright(bname, 38) + UnderlineOff + BoldOff
            Call addline("                                     : " + bname)
        End If
        bname = _dataSet.Tables(0).Rows(0).Item(3)
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item(4)
        bname1 = BoldOn + UnderlineOn & padright(bname1, 20) + UnderlineOff + BoldOff
        Call addline("     Road/Street/Land  : " + bname + "  Area    : " + bname1)
        bname = _dataSet.Tables(0).Rows(0).Item(5)
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item(6)
        bname1 = BoldOn + UnderlineOn & padright(bname1, 20) + UnderlineOff + BoldOff
        Call addline("     Post Office       : " + bname + "  Taluka  : " + bname1)
        bname = _dataSet.Tables(0).Rows(0).Item(7)
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item(8)
        bname1 = BoldOn + UnderlineOn & padright(bname1, 20) + UnderlineOff + BoldOff
        Call addline("     Village/Town/City : " + bname + "  District: " + bname1)
        bname = _dataSet.Tables(0).Rows(0).Item(9)
        bname = BoldOn + UnderlineOn & padright(bname, 15) + UnderlineOff + BoldOff
        Call addline("     Pin Code No.      : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(10)
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff + BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item(11)
        bname1 = BoldOn + UnderlineOn & padright(bname1, 20) + UnderlineOff + BoldOff
        Call addline("     Telephone No.     : " + bname + "  Fax No. : " + bname1)
        bname = _dataSet.Tables(0).Rows(0).Item(12)
        bname = BoldOn + UnderlineOn & padright(bname, 30) + UnderlineOff + BoldOff
        Call addline("     E-mail ID         : " + bname)
        bname = _dataSet.Tables(0).Rows(0).Item(13)
        bname = BoldOn + UnderlineOn & padright(bname, 30) + UnderlineOff + BoldOff
        Call addline("     Web-site          : " + bname)
        ' Page breaks are emitted at fixed points in the form: after section 4, after section 13
        ' and after section 16.
        Call putpagebreak("Part page 101 of 101 ")


        Call addline(" ")
        Call addline("05." + BoldOn + "  STATUS OF BUSINESS" + BoldOff)
        Call addline("     (put X mark in the box applicable)")
        Call addline(" ")
        ' Column 21 holds a numeric status code. Val turns the stored value into a number, and
        ' codes 1 to 10 map in reading order to the ten boxes, two per printed line. For example,
        ' a value of 4 marks "Public Ltd. Co." on the second line. Any other value, including 0 or
        ' text that Val reads as 0, leaves all ten boxes blank.
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 1 Then
            bname = BoldOn & " X " & BoldOff
        Else
            bname = Space(3)
        End If
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 2 Then
            bname1 = BoldOn & " X " & BoldOff
        Else
            bname1 = Space(3)
        End If
        Call addline("     [" + bname + "]    Sole Proprietorship        [" + bname1 + "]    Partnership")
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 3 Then
            bname = BoldOn & " X " & BoldOff
        Else
            bname = Space(3)
        End If
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 4 Then
            bname1 = BoldOn & " X " & BoldOff
        Else
            bname1 = Space(3)
        End If
        Call addline("     [" + bname + "]    Private Ltd. Co.           [" + bname1 + "]    Public Ltd. Co.")
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 5 Then
            bname = BoldOn & " X " & BoldOff
        Else
            bname = Space(3)
        End If
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 6 Then
            bname1 = BoldOn & " X " & BoldOff
        Else
            bname1 = Space(3)
        End If
        Call addline("     [" + bname + "]    HUF                        [" + bname1 + "]    Local Authority")

        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 7 Then
            bname = BoldOn & " X " & BoldOff
        Else
            bname = Space(3)
        End If
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 8 Then
            bname1 = BoldOn & " X " & BoldOff
        Else
            bname1 = Space(3)
        End If
        Call addline("     [" + bname + "]    Corporation                [" + bname1 + "]    Co-op Society  ")

        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 9 Then
            bname = BoldOn & " X " & BoldOff
        Else
            bname = Space(3)
        End If
        If Val(_dataSet.Tables(0).Rows(0).Item(21)) = 10 Then
            bname1 = BoldOn & " X " & BoldOff
        Else
            bname1 = Space(3)
        End If
        Call addline("     [" + bname + "]    Association                [" + bname1 + "]    Others         ")
        Call addline(" ")
        Call addline("06." + BoldOn + "  NATURE OF BUSINESS ACTIVITIES" + BoldOff)
        Call addline(Space(5) + "(Put \/ mark in box or boxes applicable)")
        Call addline(" ")
        ' oa has slots 0 to 14; slot 0 is never used, so the slot numbers match the column numbers
        ' read below. Each slot starts as two spaces so that an unticked box keeps the same width
        ' as "\/".
        Dim oa(14) As String
        For _rowIndex = 1 To 14
            oa(_rowIndex) = Space(2)
        Next
        ' Ticks are read only when _natureBindingSource has at least one item. Otherwise all
        ' fourteen boxes print empty.
        If _natureBindingSource.Count > 0 Then
            For _rowIndex = 1 To 14
                ' Columns 1 to 14 of the first _assessesDataSet row map in order to the fourteen
                ' boxes, left box before right box on each line. Only a value of exactly 1 ticks a
                ' box. For example, a 1 in column 6 ticks Retailer and a 1 in column 13 ticks
                ' Leasing.
                If Val(_assessesDataSet.Tables(0).Rows(0).Item(_rowIndex).ToString) = 1 Then
                    oa(_rowIndex) = "\/"
                End If
            Next
        End If
        Call addline("     [" + oa(1) + "]    Manufacturer                 [" + oa(2) + "]    Reseller       ")
        Call addline("     [" + oa(3) + "]    Importer                     [" + oa(4) + "]    Exporter       ")
        Call addline("     [" + oa(5) + "]    Wholesaler                   [" + oa(6) + "]    Retailer       ")
        Call addline("     [" + oa(7) + "]    Commission Agent             [" + oa(8) + "]    C & F Agent    ")
        Call addline("     [" + oa(9) + "]    Stockiest                    [" + oa(10) + "]    Distributors   ")
        Call details(Space(1), 33, 2, 2)
        Call addline("     [" + oa(11) + "]    Works Contractors            [" + oa(12) + "]    Hire Purchaser ")
        Call addline("     [" + oa(13) + "]    Leasing                      [" + oa(14) + "]    Hotelier       ")


        Call addline(" ")
        Call addline("07." + BoldOn + "  NAME OF COMMODITIES RELATING TO BUSINESS" + BoldOff)
        Call addline(" ")
        ' The commodity table is 78 columns wide: a 5-space indent, 50 for the description, 11 for
        ' the code, 11 right-aligned for the percentage and 1 for the % sign.
        Call addline(Space(5) + "-".PadRight(73, "-"))
        Call addline("     Commodity Description                             HSN Code     Percentage")
        Call addline(Space(5) + "-".PadRight(73, "-"))
        Dim icomid As Integer = 0
        If _ownerSource.Count > 0 Then
            _ownerSource.MoveFirst()
            For _rowIndex = 0 To _ownerSource.Count - 1
                ' Rows whose COMID falls in 4987 to 5000, or equals 6001 or 6002, are left out of
                ' the printed table. For example, 4990 and 6002 are skipped, while 5001 is
                ' printed.
                icomid = CInt(Val(_ownerData.Tables(0).Rows(_rowIndex).Item("COMID").ToString))
                If Not ((icomid >= 4987 And icomid <= 5000) Or (icomid = 6001 Or icomid = 6002)) Then
                    ' Columns 1, 3 and 4 of each commodity row give the description, the code and
                    ' the percentage. The percentage is left-padded so its digits line up against
                    ' the % sign.
                    bname = _ownerData.Tables(0).Rows(_rowIndex).Item(1)
                    bname = padright(bname, 50)
                    bname1 = _ownerData.Tables(0).Rows(_rowIndex).Item(3)
                    bname1 = padright(bname1, 11)
                    bname2 = _ownerData.Tables(0).Rows(_rowIndex).Item(4)
                    bname2 = bname2.PadLeft(11)
                    Call addline(Space(5) + bname + bname1 + bname2 + "%")
                End If
                ' Rows are read by _rowIndex, not by binding position. MoveNext only keeps the
                ' binding source's position in step with the loop.
                _ownerSource.MoveNext()
            Next

        End If
        ' This pads the table so at least three body lines appear when there are fewer source
        ' rows. Two rows add one blank line and none adds three. The test uses the total row
        ' count, including skipped commodities, so fewer than three visible lines can result.
        _rowIndex = 3
        Do While _rowIndex > _ownerSource.Count
            Call addline(" ")
            _rowIndex = _rowIndex - 1
        Loop
        Call addline(Space(5) + "-".PadRight(73, "-"))
        Call addline(" ")

        Call addline("08." + BoldOn + "  DETAILS OF PROPERTIES" + BoldOff)
        Call addline(" ")
        ' The property details are printed as a single bold line padded to 72 columns after a
        ' 5-space indent.
        bname = ReportDataSet7.Tables(0).Rows(0).Item("details")
        bname = BoldOn + padright(bname, 72) + BoldOff
        Call addline(Space(5) + bname)
        Call addline(" ")

        Call addline("09." + BoldOn + "  BANK ACCOUNT DETAILS" + BoldOff)
        Call addline(" ")
        ' LineText is kept after this line and reused as the top, middle and bottom borders of the
        ' bank table. The 124 dashes are printed in condensed type so they fit the page.
        LineText = Space(5) + CondenceOn + "-".PadRight(124, "-") + CondenceOff
        Call addline(LineText)
        ' The bank table header is built column by column: serial 5, bank name 30, branch 30,
        ' account number 15 and account type 15, each followed by 2 spaces. The row-building code
        ' below uses the same widths so the columns line up.
        ostr = Space(5) + CondenceOn
        ostr = ostr + "Sr. " + Space(1)
        ostr = ostr + "Bank Name".PadRight(30) + Space(2)
        ostr = ostr + "Branch Address and".PadRight(30) + Space(2)
        ostr = ostr + "Bank Account".PadRight(15) + Space(2)
        ostr = ostr + "Type of Account".PadRight(15) + Space(2)
        ostr = ostr + "Seal & Signature".PadLeft(21) + CondenceOff
        Call addline(ostr)
        ostr = Space(5) + CondenceOn
        ostr = ostr + "No. " + Space(1)
        ostr = ostr + Space(30) + Space(2)
        ostr = ostr + "its Code".PadRight(30) + Space(2)
        ostr = ostr + "Number".PadRight(15) + Space(2)
        ostr = ostr + Space(15) + Space(2)
        ostr = ostr + "of the Banker".PadLeft(21) + CondenceOff
        Call addline(ostr)
        Call addline(LineText)
        ' An account is listed unless its optn column holds a value other than "YES". A DBNull
        ' optn leaves ifound True, so that account is printed.
        Dim ifound As Boolean = True
        If AccountsBindingSource.Count > 0 Then
            AccountsBindingSource.MoveFirst()
            Dim j As Integer = 0
            For _rowIndex = 0 To AccountsBindingSource.Count - 1
                ifound = True
                ' Every read in this loop indexes the table by the binding source's Position, not
                ' by _rowIndex.
                If Not IsDBNull(AccountsDataSet.Tables(0).Rows(AccountsBindingSource.Position).Item("optn")) Then
                    If AccountsDataSet.Tables(0).Rows(AccountsBindingSource.Position).Item("optn") <> "YES" Then
                        ifound = False
                    End If
                End If
                If ifound Then
                    ' j counts only the accounts actually printed, so serial numbers stay
                    ' consecutive when some accounts are filtered out.
                    j = j + 1
                    ostr = Space(5) + CondenceOn
                    bname = j
                    ostr = ostr + padright(bname, 2) + "." + Space(2)
                    bname = AccountsDataSet.Tables(0).Rows(AccountsBindingSource.Position).Item("Bankname")
                    ostr = ostr + padright(bname, 30) + Space(2)
                    bname = AccountsDataSet.Tables(0).Rows(AccountsBindingSource.Position).Item("branch")
                    ' oarr slots 0 to 2 are cleared for each account so that a short branch
                    ' address does not inherit lines from the previous account.
                    oarr(0) = ""
                    oarr(1) = ""
                    oarr(2) = ""
                    AddressLineIndex = 0
                    ' This splits the branch address into at most three lines at carriage returns.
                    ' Mid is 1-based, so CharIndex runs from 1 to the length.
                    For CharIndex = 1 To bname.Length
                        If Mid(bname, CharIndex, 1) = vbCr Then
                            CharIndex = CharIndex + 2
                            AddressLineIndex = AddressLineIndex + 1
                            ' A third carriage return ends the split, so any text after it is not
                            ' printed.
                            If AddressLineIndex = 3 Then Exit For
                            oarr(AddressLineIndex) = ""
                        End If
                        oarr(AddressLineIndex) = oarr(AddressLineIndex) + Mid(bname, CharIndex, 1)
                    Next
                    ostr = ostr + padright(oarr(0), 30) + Space(2)
                    bname = AccountsDataSet.Tables(0).Rows(AccountsBindingSource.Position).Item("Acctid")
                    ostr = ostr + padright(bname, 15) + Space(2)
                    bname = AccountsDataSet.Tables(0).Rows(AccountsBindingSource.Position).Item("AcctType")
                    ostr = ostr + padright(bname, 15) + Space(2) + CondenceOff
                    Call addline(ostr)
                    ' Continuation lines are indented 37 positions inside the condensed text. That
                    ' is 5 for the serial column, 30 for the bank name and 2 spaces, which places
                    ' them under the branch column.
                    If oarr(1).ToString.Trim <> "" Then
                        Call addline(Space(5) + CondenceOn + Space(37) + padright(oarr(1), 30) + CondenceOff)
                    End If
                    If oarr(2).ToString.Trim <> "" Then
                        Call addline(Space(5) + CondenceOn + Space(37) + padright(oarr(2), 30) + CondenceOff)
                    End If
                    ' The BSRcode line is printed for every listed account, even when it holds
                    ' nothing.
                    bname = AccountsDataSet.Tables(0).Rows(AccountsBindingSource.Position).Item("BSRcode")
                    Call addline(Space(5) + CondenceOn + Space(37) + "Code : " + bname + CondenceOff)
                End If
                ' MoveNext is what advances Position. Without it, every pass would read the first
                ' account again.
                AccountsBindingSource.MoveNext()
            Next
        End If
        ' The bank table gets at least three body lines by the same padding rule as the commodity
        ' table. The test counts filtered-out accounts as well.
        _rowIndex = 3
        Do While _rowIndex > AccountsBindingSource.Count
            Call addline(" ")
            _rowIndex = _rowIndex - 1
        Loop
        Call addline(LineText)

        Call addline(" ")
        ostr = "10.  "
        ostr = ostr + BoldOn + "Address of additional place of business" + BoldOff
        Call addline(ostr)
        ostr = Space(5) + CondenceOn + "(Use Form 101A & 101B to give detais) (including those outside Gujarat)" + CondenceOff
        Call addline(ostr)
        Call addline(" ")
        Call addline("11.  " + BoldOn + "Details of persons Authorized under section 66A   :" + BoldOff)
        Call addline(Space(5) + "(Use Form 101C to give details)")
        Call addline(" ")
        Call addline("12.  " + BoldOn + "Declaration by Partners: " + BoldOff)
        Call addline(Space(5) + "(Use Form 101D to give details)")
        Call addline(" ")
        ostr = "13.  " + CondenceOn + "(a)  Total turnover of the applicant's business has first exceeded Rs. 5,00,000 on  : " + CondenceOff
        ' Sections 13 and 16 and the predecessor's act name take their values from the first row
        ' of ReportDataSet6: column 0 for 13(a) and column 1 for 13(b).
        ostr = ostr + (BoldOn + UnderlineOn + ReportDataSet6.Tables(0).Rows(0).Item(0) + UnderlineOff + BoldOff)
        Call addline(ostr)
        ostr = Space(5) + CondenceOn + "(b)  Taxable turnover of the applicant's business has first exceeded Rs. 10,000 on  : " + CondenceOff
        ostr = ostr + (BoldOn + UnderlineOn + ReportDataSet6.Tables(0).Rows(0).Item(1) + UnderlineOff + BoldOff)
        Call addline(ostr)
        Call addline(Space(5) + CondenceOn + Space(8) + "(Not applicable to a dealer applying under section 22 of tha Act." + CondenceOff)
        Call putpagebreak("Part page 101 of 101 ")
        Call addline(" ")
        ostr = "14.  I  "
        ' Column 1 of ReportDataSet7 holds the succession reason as text. When it is not empty,
        ' the successor's name from ReportDataSet6 column 5 and the business name fill the opening
        ' of section 14. Otherwise both underlines print blank.
        If ReportDataSet7.Tables(0).Rows(0).Item(1) <> "" Then
            bname = ReportDataSet6.Tables(0).Rows(0).Item(5)
        Else
            bname = ""
        End If
        bname = BoldOn + UnderlineOn & padright(bname, 40) + UnderlineOff + BoldOff
        ostr = ostr & bname
        ' bname1 is emptied before use, so "have succeeded on" is printed with nothing after it.
        bname1 = ""
        ostr = ostr & "  have succeeded on " & bname1
        Call addline(ostr)
        ostr = Space(5) + "in the business  of shri/Messers "
        If ReportDataSet7.Tables(0).Rows(0).Item(1) <> "" Then
            bname = _dataSet.Tables(0).Rows(0).Item("bname")
        Else
            bname = ""
        End If
        bname = BoldOn + UnderlineOn & padright(bname, 40) + UnderlineOff + BoldOff
        ostr = ostr & bname
        Call addline(ostr)
        Call addline(Space(5) + "consequent upon:")
        ostr = Space(5) + "(i)   Death of "
        ' Each of the five reasons is matched against column 1 by exact string equality. Only the
        ' matching line gets the predecessor name from column 2. For example, "Dissolution of
        ' Firm" fills line (iii). A value that differs in spelling, spacing or case fills none of
        ' them.
        If ReportDataSet7.Tables(0).Rows(0).Item(1) = "Death of" Then
            bname = ReportDataSet7.Tables(0).Rows(0).Item(2)
            bname = BoldOn + UnderlineOn & padright(bname, 40) + UnderlineOff + BoldOff
            ostr = ostr & bname
        End If
        Call addline(ostr)
        ostr = Space(5) + "(ii)  Partition of Hindu Undivided Family "
        If ReportDataSet7.Tables(0).Rows(0).Item(1) = "Partition of Hindu Undivided Family" Then
            bname = ReportDataSet7.Tables(0).Rows(0).Item(2)
            bname = BoldOn + UnderlineOn & padright(bname, 30) + UnderlineOff + BoldOff
            ostr = ostr & bname
        End If
        Call addline(ostr)
        ostr = Space(5) + "(iii) Dissolution of Firm "
        If ReportDataSet7.Tables(0).Rows(0).Item(1) = "Dissolution of Firm" Then
            bname = ReportDataSet7.Tables(0).Rows(0).Item(2)
            bname = BoldOn + UnderlineOn & padright(bname, 40) + UnderlineOff + BoldOff
            ostr = ostr & bname
        End If
        Call addline(ostr)
        ostr = Space(5) + "(iv)  Transfer of business in whole or part "
        If ReportDataSet7.Tables(0).Rows(0).Item(1) = "Transfer of business in whole or part" Then
            bname = ReportDataSet7.Tables(0).Rows(0).Item(2)
            bname = BoldOn + UnderlineOn & padright(bname, 30) + UnderlineOff + BoldOff
            ostr = ostr & bname
        End If
        Call addline(ostr)
        ostr = Space(5) + "(v)   Change of ownership : "
        If ReportDataSet7.Tables(0).Rows(0).Item(1) = "Change of ownership" Then
            bname = ReportDataSet7.Tables(0).Rows(0).Item(2)
            bname = BoldOn + UnderlineOn & padright(bname, 40) + UnderlineOff + BoldOff
            ostr = ostr & bname
        End If
        Call addline(ostr)
        Call addline(Space(5) + "And am / is consequently liable to pay tax and to apply for registration.")
        ostr = Space(5) + "The  said  shri / Messers  "
        ' The predecessor name, registration number (column 3) and date (column 4) of
        ' ReportDataSet7 are printed whether or not any succession reason matched.
        bname = ReportDataSet7.Tables(0).Rows(0).Item(2)
        bname = BoldOn + UnderlineOn & padright(bname, 40) + UnderlineOff + BoldOff
        ostr = ostr + bname + " was/"
        Call addline(ostr)
        ostr = Space(5) + "were under the "
        ' The predecessor's act name comes from column 2 of ReportDataSet6 and is padded to 11.
        bname = ReportDataSet6.Tables(0).Rows(0).Item(2)
        bname = BoldOn + UnderlineOn & padright(bname, 11) + UnderlineOff + BoldOff
        ostr = ostr + bname + " Act under registration no "
        bname = ReportDataSet7.Tables(0).Rows(0).Item(3)
        bname = BoldOn + UnderlineOn & padright(bname, 20) + UnderlineOff + BoldOff
        ostr = ostr + bname
        Call addline(ostr)
        ostr = Space(5) + "dated "
        bname = ReportDataSet7.Tables(0).Rows(0).Item(4)
        bname = BoldOn + UnderlineOn & padright(bname, 10) + UnderlineOff + BoldOff
        ostr = ostr + bname
        Call addline(ostr)
        Call addline(" ")
        Call addline("15.  I attach herewith the following documents duly  authenticated by a sales")
        Call addline(Space(5) + "tax practitioner whose name has been entered into the list as per rule59")
        Call addline(Space(5) + "(i)  Document regarding proof of place of business;")
        Call addline(Space(5) + "(ii) Proof of domicile;")
        Call addline(Space(5) + "(iii)Passport size photograph of applicant")
        Call addline(Space(5) + "(iv) The  name, designation  and  specimen  signature of  the  person /s")
        Call addline(Space(5) + "     authorised to sign cash memo, tax invoice, retail invoice, delivery")
        Call addline(Space(5) + "     challan, credit/debit note or any forms  prescribed or  appended to")
        Call addline(Space(5) + "     any notification.")
        Call addline(" ")
        Call addline("16.  Estimated turnover during the period commencing from date of application")
        ostr = Space(5) + "for the year  "
        ' The estimated-turnover year is column 4 of ReportDataSet6, appended without padding or
        ' formatting.
        ostr = ostr + ReportDataSet6.Tables(0).Rows(0).Item(4)
        Call addline(ostr)

        Call addline(" ")
        Call putpagebreak("Part page 101 of 101 ")

        Call addline(" ")
        Call addline(Space(28) + BoldOn + UnderlineOn + "DECLARATION" + UnderlineOff + BoldOff)
        Call addline(" ")
        Call addline(" ")
        ostr = "I "
        ' The declaration fields come from class fields, not from the data sets. Printft3t fills
        ' the declarant and applicant name, Printft2t the place, Printft1t the date and Printft4t
        ' the status. Place and date are padded to 10 so "Signature" and "Name of the applicant"
        ' start in the same column.
        bname = Printft3t
        bname = BoldOn + UnderlineOn & padright(bname, 37) + UnderlineOff + BoldOff
        ostr = ostr + bname
        ostr = ostr + "of the above enterprise hereby declare"
        Call addline(ostr)
        Call addline("that the above particular given  are true andcomplete. I here  by submit  the")
        Call addline("application  form for the issuance  Certificate of Registration under section")
        Call addline("21/22 of the Gujarat Value Added Tax Act 2003.")
        Call addline(" ")
        Call addline(" ")
        bname = Printft2t
        bname = BoldOn + UnderlineOn & padright(bname, 10) + UnderlineOff + BoldOff
        ostr = "Place : " + bname
        ostr = ostr & Space(3) & "Signature             : " & "_________________________________"
        Call addline(ostr)
        bname = Printft1t
        bname = BoldOn + UnderlineOn & padright(bname, 10) + UnderlineOff + BoldOff
        ostr = "Date  : " + bname
        ostr = ostr & Space(3) & "Name of the applicant : "
        bname = Printft3t
        bname = BoldOn + UnderlineOn & padright(bname, 33) + UnderlineOff + BoldOff
        ostr = ostr & bname
        Call addline(ostr)
        ostr = Space(21) & "Status                : "
        bname = Printft4t
        bname = BoldOn + UnderlineOn & padright(bname, 33) + UnderlineOff + BoldOff
        ostr = ostr & bname
        Call addline(ostr)
        ' The acknowledgement and office-use blocks are fixed 78-column text with blank
        ' underlines. Nothing in them depends on the loaded data.
        Call addline("-".PadRight(78, "-"))
        Call addline(" ")
        Call addline(BoldOn + padcentre("ACKNOWLEDGEMENT", 78) + BoldOff)
        Call addline(" ")
        Call addline("Received the application for registration under section 21/22 of GVAT Act,2005")
        Call addline("From Shri/Smt/Kum ____________________________________________________________")
        Call addline("Inward/Receipt No ____________________    Inward/Receipt Date ________________")
        Call addline(" ")
        Call addline("Receiving Office  ____________________    ____________________________________")
        Call addline("                                             Signature of Receiving official  ")
        Call addline("-".PadRight(78, "-"))
        Call addline(" ")

        Call addline(BoldOn + padcentre("FOR OFFICE USE ONLY", 78) + BoldOff)
        Call addline(" ")
        Call addline("Inward/Receipt No              _______________________________________________")
        Call addline("Date of Inward/Receipt         _______________________________________________")
        Call addline("Application Accepted/Rejected  _______________________________________________")
        Call addline("Hearing Date                   ____________ Hearing Place ____________________")
        Call addline("Date of Spot Visit             ____________")
        Call addline("Name and Designation of the officer who made spot visit                       ")
        Call addline("______________________________________________________________________________")
        Call addline("The Registration number alloted                           ____________________")
        Call addline(" ")
        Call addline("                                         Registering Authority's Code No.     ")
        Call addline(" ")
        Call addline(" ")
        Call addline("Processing Authority                     Registering Authority")
        Call addline(" ")
        Call addline(" ")
        Call addline("Signature   ___________________________  Signature   _________________________")
        Call addline("Name        ___________________________  Name        _________________________")
        Call addline("Designation ___________________________  Designation _________________________")
        Call addline("Date        ___________________________  Date        _________________________")

    End Sub

End Class
