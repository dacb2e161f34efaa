' Two builders for text tax-form reports. Each appends fixed-width lines of about 78 columns
' through addline and wraps data values in printer attribute codes such as BoldOn and UnderlineOn.
' report101D takes its rows from the data set that opncon101CD prepares and prints one filled-in
' form per row, with page breaks between forms, or one blank form when there are no rows.
' report101E opens its own OleDb connection, loads three tables into separate data sets, and
' prints one business-information form from the first rows of two tables plus the production
' table. Both reset shared class state (PSLines, count, the line buffer str, bname, ostr and the
' binding sources) at the start, and both run under On Error Resume Next.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Windows.Forms
Partial Public Class TaxFormReport
    ''' <summary>
    ''' Reads columns 2 through 15 of the first table by position, so the query behind opncon101CD
    ''' must keep that column order for each label to get its value.
    ''' </summary>
    Public Sub report101D()
        ' Under On Error Resume Next a statement that fails, such as turning an unreadable field
        ' into text, is skipped and the next one runs. In that case bname still holds the text
        ' built for the previous field.
        On Error Resume Next
        Dim ad(2) As String
        PSLines = 0
        count = 1
        InitializeReport()
        opncon101CD()
        ' PSLines is zeroed again after opncon101CD, and str is then cut to one element with index
        ' 0 kept, so the form's lines start from the beginning of the buffer.
        PSLines = 0

        ReDim Preserve str(PSLines)

        Dim l As Integer
        ' flag turns True on the first pass of the loop, so it stays False only for an empty
        ' binding source, and that case selects the blank form at the end.
        Dim flag As Boolean = False
        If _bindingSource.Count > 0 Then
            _bindingSource.MoveFirst()
            ' _rowIndex only counts passes. The row actually read is _bindingSource.Position,
            ' which MoveFirst sets to 0 and MoveNext advances once per pass, so the two stay in
            ' step.
            For _rowIndex = 0 To _bindingSource.Count - 1
                flag = True

                mainheading101D()

                addline("-".PadRight(78, "-"c))
                ' Each item is a fixed label padded out to the colon column, then the field value
                ' in bold, padded to 28 characters so the lines line up.
                ostr = "1.  Full Name                                 " & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(2)
                bname = BoldOn & padright(bname, 28) & BoldOff & ""
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                ostr = "2.  Father's/Husband's Name                   " & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(3)
                bname = BoldOn & padright(bname, 28) & BoldOff & ""
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                ostr = "3.  date of birth                             " & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(4)
                bname = BoldOn & padright(bname, 28) & BoldOff & ""
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                ' Item 4 has six label lines: its first three carry columns 5, 6 and 7, and the
                ' last three are printed as label text only.
                ostr = "4.  Extent of interest in business(partnership" & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(5)
                bname = BoldOn & padright(bname, 28) & BoldOff & ""
                ostr = ostr & ": " & bname
                addline(ostr)
                ostr = "    firm) / Official  Designation  and date of" & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(6)
                bname = BoldOn & padright(bname, 28) & BoldOff & ""
                ostr = ostr & ": " & bname
                addline(ostr)
                ostr = "    joining in the present capacity(in case of" & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(7)
                bname = BoldOn & padright(bname, 28) & BoldOff & ""
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("    Directors in  Limited  Companies) / Status")
                addline("    & function of Person Responsible(Authorised")
                addline("    for the business.")
                addline("-".PadRight(78, "-"c))
                addline(" ")
                ostr = "5.  Other  business  interests  in  the  State " & Space(1)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(8)
                bname = BoldOn & padright(bname, 28) & BoldOff & ""
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("    (please specify)")
                addline("-".PadRight(78, "-"c))
                addline(" ")
                ostr = "6.  Other business interests outside the  State" & Space(1)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(9)
                bname = BoldOn & padright(bname, 28) & BoldOff & ""
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("    Pl. specify)")
                addline("-".PadRight(78, "-"c))
                addline(" ")
                ' The label is 34 characters wide, and the second and third address lines below
                ' are indented by 34 spaces so all three lines start in the same column.
                ostr = "7.  Present Residential Address : "

                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(11)
                ad(0) = ""
                ad(1) = ""
                ad(2) = ""
                l = 0
                ' Splits the multi-line address into at most three lines at carriage returns. For
                ' example, "12 Main Rd" CR LF "Ward 4" gives ad(0) = "12 Main Rd" and ad(1) =
                ' "Ward 4", and ad(2) stays empty.
                For _charIndex = 1 To bname.Length
                    If Mid(bname, _charIndex, 1) = Chr(13) Then
                        ' Moving the loop counter forward by 2 steps over the CR and the LF after
                        ' it. The loop then lands on the first character of the next line, which
                        ' the append below adds to the new ad(l).
                        _charIndex = _charIndex + 2
                        l = l + 1
                        ' A third line break ends the scan, so only ad(0) to ad(2) are filled and
                        ' any further address lines are dropped.
                        If l = 3 Then
                            Exit For
                        Else
                            ad(l) = ""
                        End If
                    End If
                    ad(l) = ad(l) & Mid(bname, _charIndex, 1)
                Next
                ' Each address line is padded to 44 characters, so with the 34-column label a line
                ' fills the 78-column width.
                ostr = ostr & padright(ad(0), 44)
                addline(ostr)
                addline(Space(34) & padright(ad(1), 44))
                addline(Space(34) & padright(ad(2), 44))

                addline(" ")

                ostr = "    Telephone No                : "
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(12)
                bname = BoldOn & padright(bname, 28) & BoldOff & ""
                ostr = ostr & bname
                addline(ostr)

                ostr = "    E-mail                      : "
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(13)
                bname = BoldOn & padright(bname, 28) & BoldOff & ""
                ostr = ostr & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                ostr = "8.  Permanent Address           : "
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(14)

                ' The three line slots and the index are cleared again so no text from the
                ' residential address carries over into the permanent address.
                ad(0) = ""
                ad(1) = ""
                ad(2) = ""
                l = 0
                ' Splits the permanent address (column 14) with the same carriage-return rule and
                ' the same three-line limit as the residential address.
                For _charIndex = 1 To bname.Length
                    If Mid(bname, _charIndex, 1) = Chr(13) Then
                        _charIndex = _charIndex + 2
                        l = l + 1
                        If l = 3 Then
                            Exit For
                        Else
                            ad(l) = ""
                        End If
                    End If
                    ad(l) = ad(l) & Mid(bname, _charIndex, 1)
                Next
                ostr = ostr & padright(ad(0), 44)
                addline(ostr)
                addline(Space(34) & padright(ad(1), 44))
                addline(Space(34) & padright(ad(2), 44))
                addline(" ")

                ostr = "    Telephone No                : "
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(15)
                ' The permanent telephone is the only data field in this form that is both
                ' underlined and bold.
                bname = BoldOn & UnderlineOn & padright(bname, 28) & UnderlineOff & BoldOff & ""
                ostr = ostr & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                ostr = "9.  Income Tax Permanent Account Number (PAN) " & Space(2)
                ' The PAN comes from column 10, although it is printed last, after the address and
                ' telephone columns 11 to 15.
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(10)
                bname = BoldOn & padright(bname, 28) & BoldOff & ""
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                addline(" ")
                addline(" ")
                ' The date text in Printft1t is padded to 10 columns and underlined, and the
                ' signature caption follows 30 spaces later.
                bname = Printft1t
                bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff & ""
                addline("Date : " & bname & Space(30) & "Signature & status")


                ' The binding source advances before the check, and a page break is written only
                ' when more rows follow. With 3 rows, breaks come after rows 0 and 1 and none
                ' after the last form.
                _bindingSource.MoveNext()
                If _rowIndex < _bindingSource.Count - 1 Then
                    putpagebreak()
                End If

            Next


        End If
        ' With no rows, prints the same labels, colons and rules with no values. Each address
        ' keeps three blank lines, so the blank form matches the filled one line for line.
        If flag = False Then
            mainheading101D()

            addline("-".PadRight(78, "-"c))
            addline("1.  Full Name                                 :")
            addline("-".PadRight(78, "-"c))
            addline(" ")
            addline("2.  Father's/Husband's Name                   :")
            addline("-".PadRight(78, "-"c))
            addline(" ")
            addline("3.  date of birth                             :")
            addline("-".PadRight(78, "-"c))
            addline(" ")
            addline("4.  Extent of interest in business(partnership:")
            addline("    firm) / Official  Designation  and date of:")
            addline("    joining in the present capacity(in case of:")
            addline("    Directors in  Limited  Companies) / Status")
            addline("    & function of Person Responsible(Authorised")
            addline("    for the business.")
            addline("-".PadRight(78, "-"c))
            addline(" ")
            addline("5.  Other  business  interests  in  the  State " & Space(1) & ":")
            addline("    (please specify)")
            addline("-".PadRight(78, "-"c))
            addline(" ")
            addline("6.  Other business interests outside the  State" & Space(1) & ":")
            addline("    Pl. specify)")
            addline("-".PadRight(78, "-"c))
            addline(" ")
            addline("7.  Present Residential Address : ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline("    Telephone No                : ")
            addline("    E-mail                      : ")
            addline("-".PadRight(78, "-"c))
            addline(" ")
            addline("8.  Permanent Address           : ")
            addline(" ")
            addline(" ")
            addline(" ")
            addline("    Telephone No                : ")
            addline("-".PadRight(78, "-"c))
            addline(" ")
            addline("9.  Income Tax Permanent Account Number (PAN) " & Space(2) & ":")
            addline("-".PadRight(78, "-"c))
            addline(" ")
            addline(" ")
            addline(" ")
            bname = Printft1t
            bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff & ""
            addline("Date : " & bname & Space(30) & "Signature & status")

        End If
    End Sub
    ''' <summary>
    ''' Uses only the first row of production_master and assesses_master, so any further rows in
    ''' those tables are never printed.
    ''' </summary>
    Public Sub report101E()
        On Error Resume Next
        Dim ad(2) As String
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()
        ' New connection, command, adapter, data set and binding source objects replace whatever
        ' the shared fields held, so data loaded by an earlier report is not reused.
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _connection.Close()
        ' The database file path is built as
        ' StrDataDir\Data\FinancialYear\DealerID\Assesses_master.mdb and opened with the Jet 4.0
        ' OLE DB provider.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" & FinancialYear & "\" & DealerID & "\" + "Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from production_master"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        ' Each data set is filled with a single table, so Tables(0) in the code below always means
        ' the table named here.
        _dataAdapter.Fill(_dataSet, "production_master")

        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "production_master"


        ' production_capacity and assesses_master each get their own command, adapter, data set
        ' and binding source, and all three queries share the one open connection.
        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from production_capacity"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "production_capacity")

        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "production_capacity"

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource

        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()

        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "assesses_master"


        ' The top lines are added through addtoplines before the form title, using PSTop, the
        ' buffer str, PSLines and pstopm.
        addtoplines(PSTop, str, PSLines, pstopm)
        ' When PFlagRep is "Form205A", the title reads FORM 205A with its appendix captions, and
        ' the reason section is printed further down. Any other value prints FORM 101E with the
        ' rule 14 caption.
        If PFlagRep = "Form205A" Then
            addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 205A" & UnderlineOff & BoldOff & DoubleWidthOff)
            addline(BoldOn & padcentre("APPENDIX TO FORM 205", 78) & BoldOff)
            addline(padcentre("[See sub-rule (2) of rule 20]", 78))
        Else
            addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 101E" & UnderlineOff & BoldOff & DoubleWidthOff)
            addline(padcentre("[See rule 14]", 78))
        End If
        addline(" ")
        addline(BoldOn & UnderlineOn & "Additional Information of Business" & UnderlineOff & BoldOff)
        addline(" ")
        ' The assesses_master columns used here are 23 for the registration number, 14 for the
        ' dealer name, and 1 through 9 for the address.
        bname = _assessDataSet.Tables(0).Rows(0).Item(23)
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff & ""
        ostr = "Registration No.      : " & bname
        addline(ostr)
        addline(" ")
        bname = _assessDataSet.Tables(0).Rows(0).Item(14)
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff & ""
        ostr = "Name of Dealer        : " & bname
        addline(ostr)
        addline(" ")
        ' With Option Strict Off, + on these late-bound fields joins them as text. The nine
        ' address columns print as three lines of three fields each, joined with ", ".
        bname = _assessDataSet.Tables(0).Rows(0).Item(1) + ", " + _assessDataSet.Tables(0).Rows(0).Item(2) + ", " + _assessDataSet.Tables(0).Rows(0).Item(3)
        bname = UnderlineOn & padright(bname, 30) & UnderlineOff & ""
        ostr = "Address of Dealer     : " & bname
        addline(ostr)
        bname = _assessDataSet.Tables(0).Rows(0).Item(4) + ", " + _assessDataSet.Tables(0).Rows(0).Item(5) + ", " + _assessDataSet.Tables(0).Rows(0).Item(6)
        bname = UnderlineOn & padright(bname, 30) & UnderlineOff & ""
        addline(Space(24) & bname)
        bname = _assessDataSet.Tables(0).Rows(0).Item(7) + ", " + _assessDataSet.Tables(0).Rows(0).Item(8) + ", " + _assessDataSet.Tables(0).Rows(0).Item(9)
        bname = UnderlineOn & padright(bname, 30) & UnderlineOff & ""
        addline(Space(24) & bname)
        addline(" ")
        ostr = "Capacity & Production : "
        addline(ostr)
        addline(" ")

        addline(BoldOn & "(a) Capacity" & BoldOff)
        addline("-".PadRight(78, "-"c))
        ostr = "                                             Unit(M.T.)    Quantity  Value Rs."
        addline(ostr)
        addline("-".PadRight(78, "-"c))
        ' The capacity values are right-aligned in columns of 12, 12 and 11 characters under the
        ' Unit, Quantity and Value headings.
        bname = _dataSet.Tables(0).Rows(0).Item("lmt")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("lqty")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0).Item("lval")
        bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
        ostr = "Licenced Capacity                       :  " & bname & bname1 & bname2
        addline(ostr)
        bname = _dataSet.Tables(0).Rows(0).Item("imt")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("iqty")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0).Item("ival")
        bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
        ostr = "Installed Capacity                      :  " & bname & bname1 & bname2
        addline(ostr)

        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline(BoldOn & "(b) Production" & BoldOff)
        addline("-".PadRight(78, "-"c))

        addline("Commodity                       HSN Code                 M.T.            Value")
        addline("------------------------------------------------------------------------------")

        ' Walks every production_capacity row by moving the binding source and reading the row at
        ' its Position, as report101D does.
        If _assessesBindingSource.Count > 0 Then
            _assessesBindingSource.MoveFirst()
            For _rowIndex = 0 To _assessesBindingSource.Count - 1
                ' A commodity row is printed unless both cmt and cval compare equal to "0". For
                ' example, cmt "0" with cval "1500" is printed, but a row with both "0" is left
                ' out.
                If _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("cmt") <> "0" Or _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("cval") <> "0" Then
                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("comdesc")
                    bname = BoldOn & padright(bname, 32) & BoldOff
                    bname1 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("cmt")
                    bname1 = BoldOn & bname1.PadLeft(17) & BoldOff
                    bname2 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("cval")
                    bname2 = BoldOn & bname2.PadLeft(17) & BoldOff
                    ' The description takes 32 columns and is followed by 12 spaces, then cmt and
                    ' cval take 17 columns each, right-aligned: 32 + 12 + 17 + 17 = 78.
                    addline(bname & Space(12) & bname1 & bname2)
                End If
                _assessesBindingSource.MoveNext()
            Next
        End If

        addline("-".PadRight(78, "-"c))
        addline(" ")
        ' Four single-value lines follow, all read from row 0 of production_master by column name.
        bname = _dataSet.Tables(0).Rows(0).Item("vom")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        addline("Total Value of Plant & Machinery        : " & Trim(bname))
        bname = _dataSet.Tables(0).Rows(0).Item("actprod")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        addline("Actual Production                       : " & Trim(bname))
        bname = _dataSet.Tables(0).Rows(0).Item("nosemp")
        bname = BoldOn & bname.PadLeft(13) & BoldOff
        addline("No. of persons employed                 : " & Trim(bname))
        bname = _dataSet.Tables(0).Rows(0).Item("electno")
        bname = BoldOn & bname & BoldOff
        addline("Electricity Consumer No.                : " & Trim(bname))
        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline(BoldOn & "Consumption (Annual)           " & BoldOff)
        addline("------------------------------------------------------------------------------")
        addline("                                                     Unit               Amount")
        addline("-".PadRight(78, "-"c))
        ' Electricity and captive-fuel consumption put their unit value in 22 columns and their
        ' amount in 21, both right-aligned under the Unit and Amount headings.
        bname = _dataSet.Tables(0).Rows(0).Item("eunit")
        bname = BoldOn & bname.PadLeft(22) & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("eamt")
        bname1 = BoldOn & bname1.PadLeft(21) & BoldOff
        addline("Electricity                      : " & bname & bname1)
        bname = _dataSet.Tables(0).Rows(0).Item("funit")
        bname = BoldOn & bname.PadLeft(22) & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("famt")
        bname1 = BoldOn & bname1.PadLeft(21) & BoldOff
        addline("Fuel for Captive Power Plant     : " & bname & bname1)
        addline("-".PadRight(78, "-"c))
        ' Only Form 205A gets the reason section. Its two text lines come from the tom and ssize
        ' columns, each padded to the full 78 columns.
        If PFlagRep = "Form205A" Then
            addline(" ")
            addline(BoldOn & "Reason for increase/decrease in Tax compare to previous year" & BoldOff)
            bname = _dataSet.Tables(0).Rows(0).Item("tom")
            addline(padright(bname, 78))
            bname = _dataSet.Tables(0).Rows(0).Item("ssize")
            addline(padright(bname, 78))

            addline(" ")
            addline(" ")
            addline("-".PadRight(78, "-"c))

        End If
        addline(" ")
        addline(" ")
        ' The footer matches report101D's, but here the signature caption comes 43 spaces after
        ' the date instead of 30.
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff & ""
        addline("Date : " & bname & Space(43) & "Signature & Status")
    End Sub
End Class
