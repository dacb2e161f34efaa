' Prints two tax-return forms as fixed-width, 78-column text, with each value wrapped in printer
' control strings such as BoldOn and UnderlineOn. report101D prints one personal-details page for
' each row that opncon101CD loads into _dataSet and _bindingSource, with page breaks between
' records, or a blank form when there are none. report101E opens the dealer's Assesses_master
' database itself and loads production_master, production_capacity and assesses_master into
' separate DataSets. It then prints Form 101E, or Form 205A when PFlagRep is "Form205A". Both
' methods build each line in the shared fields ostr and bname and pass it to addline. Both reset
' PSLines and count, call Initialize before any output, and reuse the class-level _rowIndex as a
' loop counter.
Imports System.Data.OleDb
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Fields are read from table 0 by position, columns 2 through 15, so the printed form depends
    ''' on the column order that opncon101CD's query returns.
    ''' </summary>
    Public Sub report101D()
        ' Any runtime error from here to End Sub skips only the failing statement and carries on,
        ' so a bad field changes or drops that one line instead of stopping the report.
        On Error Resume Next
        ' Holds up to three lines of a multi-line address, indexes 0 to 2.
        Dim lside(2) As String
        PSLines = 0
        count = 1
        Initialize()
        opncon101CD()
        ' PSLines is reset again after opncon101CD, and the str buffer is cut to a single element
        ' (Preserve keeps element 0), so output starts from the first slot.
        PSLines = 0
        ReDim Preserve str(PSLines)
        ' Stays False only when the binding source has no rows, and that selects the blank-form
        ' branch after the loop.
        Dim Flagni As Boolean = False
        Dim ii As Integer
        If _bindingSource.Count > 0 Then
            ' Each row is read through _bindingSource.Position, not _rowIndex, so MoveFirst here
            ' and MoveNext at the end of each pass keep the loop and the current row in step.
            _bindingSource.MoveFirst()
            For _rowIndex = 0 To _bindingSource.Count - 1
                Flagni = True
                mainheading101D()
                addline("-".PadRight(78, "-"c))
                'Full Name
                ostr = "1.  Full Name                                 " & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(2)
                bname = BoldOn & padright(bname, 28) & BoldOff
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                'Father / Husband Name
                ostr = "2.  Father's/Husband's Name                   " & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(3)
                bname = BoldOn & padright(bname, 28) & BoldOff
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                'date of birth
                ostr = "3.  date of birth                             " & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(4)
                bname = BoldOn & padright(bname, 28) & BoldOff
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                'Extent of interest in business(partnership  firm)
                ostr = "4.  Extent of interest in business(partnership" & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(5)
                bname = BoldOn & padright(bname, 28) & BoldOff
                ostr = ostr & ": " & bname
                addline(ostr)
                'Official  Designation  and date of
                ostr = "    firm) / Official  Designation  and date of" & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(6)
                bname = BoldOn & padright(bname, 28) & BoldOff
                ostr = ostr & ": " & bname
                addline(ostr)
                'joining in the present capacity(in case of
                ostr = "    joining in the present capacity(in case of" & Space(2)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(7)
                bname = BoldOn & padright(bname, 28) & BoldOff
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("    Directors in  Limited  Companies) / Status")
                addline("    & function of Person Responsible(Authorised")
                addline("    for the business.")
                addline("-".PadRight(78, "-"c))
                addline(" ")
                'Other  business  interests  in  the  State
                ostr = "5.  Other  business  interests  in  the  State " & Space(1)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(8)
                bname = BoldOn & padright(bname, 28) & BoldOff
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("    (please specify)")
                addline("-".PadRight(78, "-"c))
                addline(" ")
                'Other business interests outside the  State 
                ostr = "6.  Other business interests outside the  State" & Space(1)
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(9)
                bname = BoldOn & padright(bname, 28) & BoldOff
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("    Pl. specify)")
                addline("-".PadRight(78, "-"c))
                addline(" ")
                'Present Residential Address 
                ostr = "7.  Present Residential Address : "
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(11)
                lside(0) = ""
                lside(1) = ""
                lside(2) = ""
                ii = 0
                ' Splits the address on CR LF into lside(0..2). On a CR the index jumps 2 ahead to
                ' the character after the LF, which starts the new line. For example, "AB" CR LF
                ' "CD" gives lside(0)="AB" and lside(1)="CD". A third line break ends the split,
                ' so any text after it is not printed.
                For CharIndex = 1 To bname.Length
                    If Mid(bname, CharIndex, 1) = Chr(13) Then
                        CharIndex = CharIndex + 2
                        ii = ii + 1
                        If ii = 3 Then Exit For
                        lside(ii) = ""
                    End If
                    lside(ii) = lside(ii) & Mid(bname, CharIndex, 1)
                Next
                ostr = ostr & padright(lside(0), 44)
                addline(ostr)
                addline(Space(34) & padright(lside(1), 44))
                addline(Space(34) & padright(lside(2), 44))
                addline(" ")
                'Telephone No
                ostr = "    Telephone No                : "
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(12)
                bname = BoldOn & padright(bname, 28) & BoldOff
                ostr = ostr & bname
                addline(ostr)
                'E-mail
                ostr = "    E-mail                      : "
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(13)
                bname = BoldOn & padright(bname, 28) & BoldOff
                ostr = ostr & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                'Permanent Address
                ostr = "8.  Permanent Address           : "

                ' Same three-line split as the present address, applied to column 14.
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(14)
                lside(0) = ""
                lside(1) = ""
                lside(2) = ""
                ii = 0
                For CharIndex = 1 To bname.Length
                    If Mid(bname, CharIndex, 1) = Chr(13) Then
                        CharIndex = CharIndex + 2
                        ii = ii + 1
                        If ii = 3 Then Exit For
                        lside(ii) = ""
                    End If
                    lside(ii) = lside(ii) & Mid(bname, CharIndex, 1)
                Next
                ostr = ostr & padright(lside(0), 44)
                addline(ostr)
                addline(Space(34) & padright(lside(1), 44))
                addline(Space(34) & padright(lside(2), 44))
                addline(" ")
                'Telephone No
                ostr = "    Telephone No                : "
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(15)
                bname = BoldOn & UnderlineOn & padright(bname, 28) & UnderlineOff & BoldOff
                ostr = ostr & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                'Pan No
                ostr = "9.  Income Tax Permanent Account Number (PAN) " & Space(2)
                ' The PAN comes from column 10, which sits between columns 9 and 11 in the row but
                ' is printed last on the form.
                bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(10)
                bname = BoldOn & padright(bname, 28) & BoldOff
                ostr = ostr & ": " & bname
                addline(ostr)
                addline("-".PadRight(78, "-"c))
                addline(" ")
                addline(" ")
                addline(" ")

                ' Printft1t supplies the date text printed beside the signature caption, padded to
                ' 10 characters.
                bname = Printft1t
                bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff

                addline("Date : " & bname & Space(30) & "Signature & status")
                _bindingSource.MoveNext()
                ' A page break goes only between records: after the last row, where _rowIndex
                ' equals Count - 1, none is emitted.
                If _rowIndex < _bindingSource.Count - 1 Then
                    putpagebreak("")
                End If
            Next
        End If
        '********************************************************
        If Flagni = False Then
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
            bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff

            addline("Date : " & bname & Space(30) & "Signature & status")
        End If

    End Sub
    ''' <summary>
    ''' Uses only row 0 of production_master and assesses_master, while each row of
    ''' production_capacity can add one line to the production table.
    ''' </summary>
    Public Sub report101E()
        On Error Resume Next
        Dim lside(2) As String
        PSLines = 0
        count = 1
        ' Besides PSLines and count, this report also resets countline, which report101D leaves
        ' alone.
        countline = 0
        Initialize()
        '******************************************************************
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _connection.Close()
        ' The database file is chosen by data directory, financial year and dealer, as
        ' StrDataDir\Data\FinancialYear\DealerID\Assesses_master.mdb, and read through the Jet 4.0
        ' OLE DB provider.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        'Table Selection
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from production_master"
        cmd.ExecuteNonQuery()
        ' Each table gets its own command, adapter, DataSet and BindingSource, and all of them
        ' share the _connection opened above, so it must be open before these fills run.
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "production_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "production_master"
        '****************************************************************
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from production_capacity"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "production_capacity")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "production_capacity"
        'commodity
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        ' assesses_master is bound to _natureBindingSource, but the code below reads it only
        ' through _assessesDataSet, row 0.
        _natureBindingSource = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "assesses_master"
        '******************************************************************
        ' *** Added 14-Jan-2010 PLE1501
        addtoplines(PSTop, str, PSLines, pstopm)
        '*** End of added routine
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

        'registration  
        bname = _assessesDataSet.Tables(0).Rows(0).Item(23)
        ' Registration number from column 23 of the first assesses_master row, padded to 15.
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        ostr = "Registration Certificate No. : " & bname
        addline(ostr)
        'Enrolment Certificate No
        If PFlagRep = "Form205A" Then
            addline(" ")
            ' The Form 205A fields are read by column name, unlike the positional reads around
            ' them.
            bname = _assessesDataSet.Tables(0).Rows(0).Item("enroll")
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

            ' The long captions are wrapped in CondenceOn/CondenceOff, so the value after each one
            ' prints at normal width.
            ostr = CondenceOn & "Enrolment Certificate No. under the Gujarat State Tax on Professions," & _
                        "Trades,Callings and Employments Act,1976    : " & CondenceOff
            ostr = ostr & bname
            addline(ostr)
            bname = _assessesDataSet.Tables(0).Rows(0).Item("regno")
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

            ostr = CondenceOn & "Registration Certificate No. under the Gujarat State Tax on Professions," & _
                           "Trades,Callings and Employments Act,1976 : " & CondenceOff
            ostr = ostr & bname
            addline(ostr)
        End If
        'Name of Registered Dealer
        addline(" ")
        bname = _assessesDataSet.Tables(0).Rows(0).Item(14)
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff

        ostr = "Name of Registered Dealer : " & bname
        addline(ostr)
        'Address of Dealer
        addline(" ")
        ' The dealer's address uses columns 1 to 9 of row 0: three per printed line joined by ",
        ' ", each line padded to 50, with lines two and three indented 28 spaces to sit under the
        ' first value.
        bname = _assessesDataSet.Tables(0).Rows(0).Item(1) + ", " + _assessesDataSet.Tables(0).Rows(0).Item(2) + ", " + _assessesDataSet.Tables(0).Rows(0).Item(3)
        bname = UnderlineOn & padright(bname, 50) & UnderlineOff

        ostr = "Address of Dealer         : " & bname
        addline(ostr)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(4) + ", " + _assessesDataSet.Tables(0).Rows(0).Item(5) + ", " + _assessesDataSet.Tables(0).Rows(0).Item(6)
        bname = UnderlineOn & padright(bname, 50) & UnderlineOff

        addline(Space(28) & bname)
        bname = _assessesDataSet.Tables(0).Rows(0).Item(7) + ", " + _assessesDataSet.Tables(0).Rows(0).Item(8) + ", " + _assessesDataSet.Tables(0).Rows(0).Item(9)
        bname = UnderlineOn & padright(bname, 50) & UnderlineOff

        addline(Space(28) & bname)
        If PFlagRep = "Form205A" Then
            addline(" ")
            bname = _assessesDataSet.Tables(0).Rows(0).Item("iecode")
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

            ostr = "Import/Export Code(if Any)          : " & bname
            addline(ostr)
            bname = _assessesDataSet.Tables(0).Rows(0).Item("ceregno")
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

            ostr = "Central Excise Registration No      : " & bname
            addline(ostr)
            bname = _assessesDataSet.Tables(0).Rows(0).Item("panno")
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

            ostr = "Pemanent Account Number             : " & bname
            addline(ostr)
            bname = _assessesDataSet.Tables(0).Rows(0).Item("eessvsno")
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

            ostr = "Electrical Energy Supply Service No : " & bname
            addline(ostr)
        End If
        addline(" ")
        ostr = "Capacity & Production : "
        addline(ostr)
        addline(" ")
        addline(BoldOn & "(a) Capacity" & BoldOff)
        addline("-".PadRight(78, "-"c))
        ' In this header "Unit(M.T.)" ends at column 55, "Quantity" at 67 and "Value Rs." at 78.
        ' After the 43-character labels below, values padded left to 12, 12 and 11 end under those
        ' headings.
        ostr = "                                             Unit(M.T.)    Quantity  Value Rs."
        addline(ostr)
        'Licenced Capacity
        addline("-".PadRight(78, "-"c))
        bname = _dataSet.Tables(0).Rows(0).Item("lmt")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("lqty")
        bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0).Item("lval")
        bname2 = BoldOn & bname2.PadLeft(11) & BoldOff
        ostr = "Licenced Capacity                       :  " & bname & bname1 & bname2
        addline(ostr)
        'Installed Capacity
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

        'Production 
        addline(BoldOn & "(b) Production" & BoldOff)
        addline("-".PadRight(78, "-"c))
        addline("Commodity                       HSN Code                 M.T.            Value")
        addline("------------------------------------------------------------------------------")
        ' A commodity line is printed only when cmt or cval differs from "0"; a row where both are
        ' "0" is skipped. The line's widths of 32 + 12 + 17 + 17 add up to 78.
        If _assessBinding.Count > 0 Then
            _assessBinding.MoveFirst()
            ' _rowIndex only counts passes. The row read is the one at _assessBinding.Position,
            ' which MoveNext advances at the end of every pass, whether or not that row was
            ' printed.
            For _rowIndex = 0 To _assessBinding.Count - 1
                If _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("cmt") <> "0" Or _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("cval") <> "0" Then

                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("comdesc")

                    bname = BoldOn & padright(bname, 32) & BoldOff
                    bname1 = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("cmt")
                    bname1 = BoldOn & bname1.PadLeft(17) & BoldOff
                    bname2 = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("cval")
                    bname2 = BoldOn & bname2.PadLeft(17) & BoldOff

                    addline(bname & Space(12) & bname1 & bname2)
                End If
                _assessBinding.MoveNext()
            Next
        End If
        addline("-".PadRight(78, "-"c))
        addline(" ")
        ' Plant value, production, staff count and consumer number are read by column name from
        ' row 0 of production_master.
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
        'Consumption (Annual) 
        addline(" ")
        addline(BoldOn & "Consumption (Annual)           " & BoldOff)
        addline("------------------------------------------------------------------------------")
        addline("                                                     Unit               Amount")
        addline("-".PadRight(78, "-"c))
        ' After the 35-character label, unit and amount are padded left to 22 and 21, so they end
        ' at columns 57 and 78, under "Unit" and "Amount" in the header.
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
        If PFlagRep = "Form205A" Then
            addline(" ")
            addline(BoldOn & "Reason for increase/decrease in Tax compare to previous year" & BoldOff)
            ' Form 205A only: columns tom and ssize are printed as two free-text lines under the
            ' reason heading, each padded to 78.
            bname = _dataSet.Tables(0).Rows(0).Item("tom")
            addline(padright(bname, 78))
            bname = _dataSet.Tables(0).Rows(0).Item("ssize")
            addline(padright(bname, 78))
            addline("-".PadRight(78, "-"c))
        End If
        addline(" ")
        addline(" ")
        ' Same date and signature footer as report101D, but with 43 spaces between the two
        ' captions instead of 30.
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        addline("Date : " & bname & Space(43) & "Signature & Status")

    End Sub
End Class
