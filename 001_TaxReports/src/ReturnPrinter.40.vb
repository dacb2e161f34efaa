' Prints the statutory Form A application for registration to the report output as fixed-width
' text lines, using the application, dealer, owner and partner records of the current dealer and
' financial year. It opens one Jet database, fills a separate DataSet for each of four tables, and
' reads the application fields from the first row of the application table. It then writes the
' form in order through addline: the addressee block, the declaration, items 1 to 6 as a bordered
' table, a page break, and items 7 to 18. Item 11 has one condensed row per partner, and the
' signature block comes last. The counters reset at the start and the class-level name buffers are
' shared with the other printing routines of the class.
Partial Public Class ReturnPrinter
    Sub FormA()
        ' With On Error Resume Next, a failing statement is skipped and printing goes on at the
        ' next line. A missing column, an empty table or a DBNull cast to String drops that line
        ' or value rather than ending the form.
        On Error Resume Next
        Dim Add, Cmt, dcomp, Dist As String
        Dim i, j, k, rowOffset As Integer
        Dim dt11, dt22 As Date
        Dim lName, fName, zone As String
        Dim country As String

        ' These counters are class fields, not locals, so they are reset before Initialize and
        ' before anything is written for this form.
        PSLines = 0 : count = 1 : countline = 0

        Initialize()

        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _connection.Close()
        ' Each financial year and dealer has its own database under StrDataDir\Data, and every
        ' query below runs on this one open connection.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        ' Only Rows(0) of CSTAppl is read later, so the first row of this table is the application
        ' that gets printed.
        cmd.CommandText = "select * from CSTAppl"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "CSTAppl")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "CSTAppl"

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessCommand.Connection = _connection
        ' The first row of Assesses_Master supplies the business name, state, jurisdiction and the
        ' multi-line address of the addressee.
        _assessCommand.CommandText = "select * from Assesses_Master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "Assesses_Master")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "Assesses_Master"

        ' Item returns Object, and assigning it to a String converts it. A DBNull here raises an
        ' error that On Error Resume Next skips, leaving the variable unassigned.
        dcomp = _assessDataSet.Tables(0).Rows(0).Item("bname")
        country = _assessDataSet.Tables(0).Rows(0).Item("state")
        zone = _assessDataSet.Tables(0).Rows(0).Item("juris")
        Dist = _assessDataSet.Tables(0).Rows(0).Item("addressj")

        ' The four _assess fields are reused for the Owner query, so the objects holding
        ' Assesses_Master are disposed before new ones replace them.
        _assessCommand.Dispose() : _assessAdapter.Dispose() : _assessDataSet.Dispose() : _assessBinding.Dispose()

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessCommand.Connection = _connection
        ' Owner row 0 gives the applicant's name and father's name used in the declaration
        ' sentence.
        _assessCommand.CommandText = "select * from Owner"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "Owner")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "Owner"

        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        _assessesCommand.Connection = _connection
        ' Each row of Partners becomes one line of the item 11 table. The loop there runs to
        ' _natureBindingSource.Count, which is bound to this table.
        _assessesCommand.CommandText = "select * from Partners"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "Partners")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "Partners"

        ' 1 Name of the person deemed to be the Manager in relation to the business of the dealer in the said State
        ' 2 Status or relationship of the person who makes this application (e.g. Manager, Partner, Proprietor, Director, Office-in-charge of the Government Business)
        ' 3 Name of the principal place of business in the said State and address thereof
        ' 4 Name of the other place(s) in the said State in which business is carried on and the address of every such place
        ' 5 Complete list of the warehouses in the said State in which the goods related to the business are warehoused and the address of every such warehouse
        ' 6 List of places of business in each of the other States together with the address of every such place (if Separate application for registration has been made, or separeate registration obtained under the Central sales Tax Act,1956, in respect of any such place of business, particulars thereof should be given in detail.
        'Format A

        lName = _assessDataSet.Tables(0).Rows(0).Item("oname")
        fName = _assessDataSet.Tables(0).Rows(0).Item("ofname")

        addtoplines(pstop, str, pslines, pstopm)

        ' The two heading calls differ only in their flag; the second one carries the form title.
        MainRepHead("THE CENTRAL SALES TAX (REGISTRATION & TURNOVER) RULES, 1957", False)
        MainRepHead("FORM A", True)
        addline(padcentre("[See Rule 3]", 78))
        addline(BoldOn & "Application for registration under section 7(1)/7(2) of the Central Sales" & BoldOff)
        addline(BoldOn & "Tax Act 1956." & BoldOff)
        addline(" ")
        addline(BoldOn & "To," & BoldOff)
        addline(BoldOn & UnderlineOn & zone.PadRight(30) & UnderlineOff & BoldOff)
        ' The addressee's address is split at carriage returns. The first line goes into bname2
        ' and the second into Add, and each is padded to 30 when its terminating CR is reached.
        ' For example, "Office A", CR LF, "City B" gives bname2 = "Office A" padded to 30 and Add
        ' = "City B" unpadded, because no CR follows it. With no CR at all, bname2 holds the whole
        ' text.
        bName = Dist
        With bName
            For i = 0 To bName.Length - 1
                If Not .Chars(i) = Chr(13) Then
                    bName1 = bName1 & .Chars(i)
                    ' bname2 and Add are refreshed on every character, so a line that ends without
                    ' a CR still reaches its variable.
                    If j = 0 Then bname2 = "" : bname2 = bName1
                    If j = 1 Then Add = "" : Add = bName1
                Else
                    bName1 = bName1.PadRight(30)
                    If j = 0 Then
                        ' i = i + 1 skips the line feed that follows the CR. j = 1 switches the
                        ' accumulation to the second line.
                        bname2 = bName1 : bName1 = "" : i = i + 1 : j = 1
                    ElseIf j = 1 Then
                        ' Lines after the second are ignored; the loop ends once the second line
                        ' is complete.
                        Add = bName1 : bName1 = "" : Exit For
                    End If
                End If
            Next
        End With
        addline(BoldOn & UnderlineOn & bname2 & UnderlineOff & BoldOff)
        addline(BoldOn & UnderlineOn & Add & UnderlineOff & BoldOff)
        addline(" ")
        ' k, Add and Cmt are cleared here; Add is refilled from later fields and used again for
        ' each partner address.
        k = 0                                                                   'Initialising variable k
        Add = "" : Cmt = "" 'Initialising string variables
        ' PadRight fixes the minimum width of each underlined blank so the sentence stays near 78
        ' columns. Longer values are not truncated and push the line wider.
        lName = lName.PadRight(25)
        fName = fName.PadRight(25)
        dcomp = dcomp.PadRight(37)
        country = country.PadRight(16)

        addline("I, " & BoldOn & UnderlineOn & lName & UnderlineOff & BoldOff & " son of " & _
        BoldOn & UnderlineOn & fName & UnderlineOff & BoldOff & " on behalf of the")
        addline("dealer carrying on the business known as " & BoldOn & UnderlineOn & dcomp & _
UnderlineOff & BoldOff)
        addline("within  the  state  of " & BoldOn & UnderlineOn & country & UnderlineOff & BoldOff & _
"  hereby  apply  for a  certificate  of")
        addline("registration under section 7(1) / 7(2) of the Central Sales Tax Act, 1956  and")
        addline("give the following particulars for the purpose :-")
        ' The table is 78 columns wide: a 31-column label part (a 3-column item number, a bar and
        ' 27 columns of text) and a 44-column value part, plus three border bars.
        addline("+-------------------------------+--------------------------------------------+")
        bName = _dataSet.Tables(0).Rows(0).Item("DNm")
        ' Bold codes wrap the padded value, so the 44-column width counts only the printed text.
        bName = BoldOn & bName.PadRight(44) & BoldOff
        addline("| 1 |Name of the person deemed  |" & bName & "|")
        addline("|   |to be the Manager in rela- |" & " ".PadRight(44, " ") & "|")
        addline("|   |tion to the business of the|" & " ".PadRight(44, " ") & "|")
        addline("|   |dealer in the said state.  |" & " ".PadRight(44, " ") & "|")
        addline("|-------------------------------+--------------------------------------------|")
        bName = _dataSet.Tables(0).Rows(0).Item("Status")
        bName = BoldOn & bName.PadRight(44) & BoldOff
        addline("| 2 |Status or relationship of  |" & bName & "|")
        addline("|   |the person who makes this  |" & " ".PadRight(44, " ") & "|")
        addline("|   |application (e.g.Manager,  |" & " ".PadRight(44, " ") & "|")
        addline("|   |Partner, Proprietor,       |" & " ".PadRight(44, " ") & "|")
        addline("|   |Director,Office-in-charge  |" & " ".PadRight(44, " ") & "|")
        addline("|   |of the Government Business)|" & " ".PadRight(44, " ") & "|")
        addline("|-------------------------------+--------------------------------------------|")
        Add = "" : Cmt = "" : j = 0
        bName = _dataSet.Tables(0).Rows(0).Item("PAdd")
        ' The second argument to SetAddress matches the number of fixed label rows that follow: 3
        ' here, 4 for item 4, 6 for item 5 and 13 for item 6. Those rows read pAdd(0) to pAdd(n-1)
        ' directly.
        Dim pAdd() As String = SetAddress(bName, 3, 0, Nothing)
        addline("| 3 |Name of the principal place|" & padright(pAdd(0), 44) & "|")
        addline("|   |of business in the said    |" & padright(pAdd(1), 44) & "|")
        addline("|   |State and address thereof  |" & padright(pAdd(2), 44) & "|")
        ' Entries beyond the three fixed rows get continuation rows with a blank label. When
        ' Length is exactly 3, the loop does not run.
        If pAdd.Length > 2 Then
            For j = 3 To pAdd.Length - 1
                addline("|   |                           |" & padright(pAdd(j), 44) & "|")
            Next
        End If
        addline("|-------------------------------+--------------------------------------------|")
        ' j is reset because it served as the continuation index of the previous item.
        Add = "" : Cmt = "" : j = 0
        bName = _dataSet.Tables(0).Rows(0).Item("OAdd")
        pAdd = Nothing
        pAdd = SetAddress(bName, 4, 0, Nothing)
        addline("| 4 |Name of the other place(s) |" & padright(pAdd(0), 44) & "|")
        addline("|   |in the said State in which |" & padright(pAdd(1), 44) & "|")
        addline("|   |business is carried on and |" & padright(pAdd(2), 44) & "|")
        addline("|   |address of every such place|" & padright(pAdd(3), 44) & "|")
        ' As with item 3, only entries past the four fixed label rows are printed in the loop.
        If pAdd.Length > 4 Then
            For j = 4 To pAdd.Length - 1
                addline("|   |                           |" & padright(pAdd(j), 44) & "|")
            Next
        End If
        addline("|-------------------------------+--------------------------------------------|")
        Add = "" : Cmt = "" : j = 0
        bName = _dataSet.Tables(0).Rows(0).Item("God1")
        pAdd = Nothing
        ' Three warehouse fields are merged into one array. Each later call passes the current
        ' length and the array so far, so God2 and God3 entries follow the God1 entries. For
        ' example, if God1 yields 2 entries, the God2 call starts at offset 2. Only the last call
        ' passes the label count of 6.
        pAdd = SetAddress(bName, 0, 0, Nothing)
        bName = _dataSet.Tables(0).Rows(0).Item("God2")
        pAdd = SetAddress(bName, Nothing, pAdd.Length, pAdd)
        bName = _dataSet.Tables(0).Rows(0).Item("God3")
        pAdd = SetAddress(bName, 6, pAdd.Length, pAdd)
        addline("| 5 |Complete list of the Ware- |" & padright(pAdd(0), 44) & "|")
        addline("|   |houses in the said State in|" & padright(pAdd(1), 44) & "|")
        addline("|   |which the goods realting to|" & padright(pAdd(2), 44) & "|")
        addline("|   |the business are warehoused|" & padright(pAdd(3), 44) & "|")
        addline("|   |and address of every such  |" & padright(pAdd(4), 44) & "|")
        addline("|   |warehouse.                 |" & padright(pAdd(5), 44) & "|")
        ' Warehouse entries past the six labelled rows print under blank labels.
        If pAdd.Length > 6 Then
            For j = 6 To pAdd.Length - 1
                addline("|   |                           |" & padright(pAdd(j), 44) & "|")
            Next
        End If
        addline("|-------------------------------+--------------------------------------------|")
        Add = "" : Cmt = "" : j = 0
        bName = _dataSet.Tables(0).Rows(0).Item("Brch1")
        pAdd = Nothing
        ' Branches in other States are merged from Brch1 to Brch3 the same way as the warehouses,
        ' and the final call passes the 13 label rows of item 6.
        pAdd = SetAddress(bName, 0, 0, Nothing)
        bName = _dataSet.Tables(0).Rows(0).Item("Brch2")
        pAdd = SetAddress(bName, Nothing, pAdd.Length, pAdd)
        bName = _dataSet.Tables(0).Rows(0).Item("Brch3")
        pAdd = SetAddress(bName, 13, pAdd.Length, pAdd)

        addline("| 6 |List of places of business |" & padright(pAdd(0), 44) & "|")
        addline("|   |in each of the other States|" & padright(pAdd(1), 44) & "|")
        addline("|   |together with the address  |" & padright(pAdd(2), 44) & "|")
        addline("|   |of every such place (if    |" & padright(pAdd(3), 44) & "|")
        addline("|   |Separate application for   |" & padright(pAdd(4), 44) & "|")
        addline("|   |registration has been made,|" & padright(pAdd(5), 44) & "|")
        addline("|   |or separeate registration  |" & padright(pAdd(6), 44) & "|")
        addline("|   |obtained under the Central |" & padright(pAdd(7), 44) & "|")
        addline("|   |Sales Tax Act, 1956, in    |" & padright(pAdd(8), 44) & "|")
        addline("|   |respect of any such place  |" & padright(pAdd(9), 44) & "|")
        addline("|   |of business, particulars   |" & padright(pAdd(10), 44) & "|")
        addline("|   |thereof should be given in |" & padright(pAdd(11), 44) & "|")
        addline("|   |detail.                    |" & padright(pAdd(12), 44) & "|")
        ' Branch entries beyond the 13 labelled rows continue with blank labels until the array
        ' ends.
        If pAdd.Length > 13 Then
            For j = 13 To pAdd.Length - 1
                addline("|   |                           |" & padright(pAdd(j), 44) & "|")
            Next
        End If
        addline("+-------------------------------+--------------------------------------------+")

        ' Items 1 to 6 fill the first page. Items 7 onward start on a new page under their own
        ' table border.
        putpagebreak("")

        addline("+-------------------------------+--------------------------------------------+")
        addline("| 7 |The Business is:           |" & " ".PadRight(44, " ") & "|")
        ' Bus1 to Bus5 fill one row each against the labels Wholly, Mainly and three Partly rows.
        ' Empty values print as blank 44-column cells.
        bName = _dataSet.Tables(0).Rows(0).Item("Bus1")
        bName = BoldOn & padright(bName, 44) & BoldOff
        addline("|   |Wholly                     |" & bName & "|")
        bName = _dataSet.Tables(0).Rows(0).Item("Bus2")
        bName = BoldOn & padright(bName, 44) & BoldOff
        addline("|   |Mainly                     |" & bName & "|")
        bName = _dataSet.Tables(0).Rows(0).Item("Bus3")
        bName = BoldOn & padright(bName, 44) & BoldOff
        addline("|   |Partly                     |" & bName & "|")
        bName = _dataSet.Tables(0).Rows(0).Item("Bus4")
        bName = BoldOn & padright(bName, 44) & BoldOff
        addline("|   |Partly                     |" & bName & "|")
        bName = _dataSet.Tables(0).Rows(0).Item("Bus5")
        bName = BoldOn & padright(bName, 44) & BoldOff
        addline("|   |Partly                     |" & bName & "|")
        addline("|-------------------------------+--------------------------------------------|")
        bName = _dataSet.Tables(0).Rows(0).Item("Reg1")
        ' The value is padded to 41 because the " 1." or three-space prefix takes the other 3 of
        ' the 44 columns.
        bName = BoldOn & padright(bName, 41) & BoldOff
        addline("| 8 |Particulars relating to the| 1." & bName & "|")
        bName = _dataSet.Tables(0).Rows(0).Item("Law1")
        bName = BoldOn & padright(bName, 41) & BoldOff
        addline("|   |registration,license,      |   " & bName & "|")
        bName = _dataSet.Tables(0).Rows(0).Item("Reg2")
        bName = BoldOn & padright(bName, 41) & BoldOff
        addline("|   |permission etc.issued under| 2." & bName & "|")
        bName = _dataSet.Tables(0).Rows(0).Item("Law2")
        bName = BoldOn & padright(bName, 41) & BoldOff
        addline("|   |any law for the time being |   " & bName & "|")
        addline("|   |in force, of the dealer.   |" & " ".PadRight(44, " ") & "|")
        addline("+-------------------------------+--------------------------------------------+")
        bName = _dataSet.Tables(0).Rows(0).Item("Memberof")
        bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
        ' The 21-character prefix plus the 50-column underlined value keeps the line within 78
        ' columns.
        addline(" 9. We are member of " & bName)
        bName = _dataSet.Tables(0).Rows(0).Item("Lang")
        bName = BoldOn & UnderlineOn & padright(bName, 25) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("Script")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
        ' Language and script share one line: 28 + 25 + 6 + 20 columns of text.
        addline("10. We keep our accounts in " & bName & "Script" & bname1)
        addline("11. Name(s) and address(es) of the proprietor of the business/partners of  the")
        addline("    business/all persons having any interest  in the  business  together  with")
        addline("    their age, father's name etc.")
        ' The partner table is printed condensed and is 133 columns wide. The column widths 5, 25,
        ' 25, 5, 10, 34, 10 and 10 sum to 124, and the nine bars bring the total to 133.
        addline(CondenceOn & "-".PadLeft(133, "-") & CondenceOff)
        addline(CondenceOn & "| Sr. |Name in full             |Father's/Husband's name  | Age |Extent of |Present Address                   |Signature |Signature |" & CondenceOff)
        addline(CondenceOn & "| No. |                         |                         |     |Interest  |                                  |          |& Address |" & CondenceOff)
        addline(CondenceOn & "|     |                         |                         |     |in the    |                                  |          |of witness|" & CondenceOff)
        addline(CondenceOn & "|     |                         |                         |     |Business  |                                  |          |attesting |" & CondenceOff)
        addline(CondenceOn & "|     |                         |                         |     |          |                                  |          |signature |" & CondenceOff)
        addline(CondenceOn & "|     |                         |                         |     |          |                                  |          |in Col. 8 |" & CondenceOff)
        addline(CondenceOn & "-".PadLeft(133, "-") & CondenceOff)
        ' rowOffset stays 0 in this method, so serial numbers run 1, 2, 3 … in partner order.
        rowOffset = 0
        For i = 0 To _natureBindingSource.Count - 1
            bname4 = i + rowOffset + 1
            bName = "|" & padcentre(bname4, 5)
            bname1 = _assessesDataSet.Tables(0).Rows(i).Item("pname")
            bName = bName & "|" & padright(bname1, 25)
            bname2 = _assessesDataSet.Tables(0).Rows(i).Item("pfname")
            bName = bName & "|" & padright(bname2, 25)
            ' Age is the application year minus the birth year, with month and day not compared.
            ' For a birth year 40 years before the application year, the age prints as 40.
            dt11 = retmdy(_assessesDataSet.Tables(0).Rows(i).Item("dob"))
            dt22 = _dataSet.Tables(0).Rows(0).Item("Appldt")
            ' A year of 1900 or less is treated as no date. Without a birth date the age is blank;
            ' without an application date the current year is used instead.
            If dt11.Year > 1900 Then
                If dt22.Year > 1900 Then
                    bname3 = dt22.Year - dt11.Year
                Else : bname3 = Now.Date.Year - dt11.Year
                End If
            Else : bname3 = ""
            End If

            bName = bName & "|" & padright(bname3, 5)
            bname4 = _assessesDataSet.Tables(0).Rows(i).Item("ExtBus")
            bName = bName & "|" & padright(bname4, 10)
            ' The row is not printed with addline here. The partly built row and the trimmed
            ' address go to WrtAddress, whose width of 34 matches the Present Address column.
            Add = _assessesDataSet.Tables(0).Rows(i).Item("cadd").ToString.Trim
            WrtAddress(bName, Add, 34)
        Next
        addline(CondenceOn & "-".PadLeft(133, "-") & CondenceOff)
        addline("12. Business in respect of which this application is made, was first started on")
        ' CheckDbDate turns the stored date into the text printed in the 12-column underlined
        ' blank.
        bName = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("BusStart"))
        bName = BoldOn & UnderlineOn & padright(bName, 12) & UnderlineOff & BoldOff
        addline("    " & bName)
        bName = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("FirstSale"))
        bName = BoldOn & padright(bName, 12) & BoldOff
        addline("13. The first sales in the course of inter-state trade was effected on " & bName)

        bName = _dataSet.Tables(0).Rows(0).Item("YrTy")
        bName = BoldOn & UnderlineOn & padright(bName, 10) & UnderlineOff & BoldOff
        addline("14. We observe the " & bName & " calender and for  purpose of  accounts  our  year")
        ' The start of the accounting year is printed twice: as the date from CheckDbDate, and as
        ' the month name from Month of the same field passed through Val into MonthName.
        bname1 = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("AcFrom"))
        bname2 = Month(_dataSet.Tables(0).Rows(0).Item("AcFrom"))
        bname2 = MonthName(Val(bname2))
        bname1 = BoldOn & UnderlineOn & padright(bname1, 12) & UnderlineOff & BoldOff
        bname2 = BoldOn & UnderlineOn & padright(bname2, 20) & UnderlineOff & BoldOff
        addline("    runs from the (English Date) " & bname1 & " day of " & bname2 & "to the")
        ' The end of the accounting year uses the same date and month-name treatment as the start.
        bname1 = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("AcTo"))
        bname2 = Month(_dataSet.Tables(0).Rows(0).Item("AcTo"))
        bname2 = MonthName(Val(bname2))
        bname1 = BoldOn & UnderlineOn & padright(bname1, 12) & UnderlineOff & BoldOff
        bname2 = BoldOn & UnderlineOn & padright(bname2, 20) & UnderlineOff & BoldOff
        addline("   (English Date/India Date) " & bname1 & "day of " & bname2)
        bName = _dataSet.Tables(0).Rows(0).Item("AcTy")
        bName = BoldOn & UnderlineOn & padright(bName, 10) & UnderlineOff & BoldOff
        addline("15. We make up our accounts of sales to date at the end of every " & bName)

        addline("16. the following goods or classes of goods are purchased by the dealer in the")
        addline("    course of inter-State trade of commerce for ")
        bName = _dataSet.Tables(0).Rows(0).Item("Resale1")
        bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
        addline("    (a) Resale        " & bName)
        bName = _dataSet.Tables(0).Rows(0).Item("Resale2")
        ' The second line of each goods class prints only when it is non-empty, while the first
        ' line always prints, even when blank. Items (b) to (e) and item 17 follow the same
        ' pattern.
        If Not bName = "" Then
            bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
            addline("                      " & bName)
        End If
        addline("    (b) Use in the manufacture procesing of goods for sales.")
        bName = _dataSet.Tables(0).Rows(0).Item("Mfg1")
        bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
        addline("                      " & bName)
        bName = _dataSet.Tables(0).Rows(0).Item("Mfg2")
        If Not bName = "" Then
            bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
            addline("                      " & bName)
        End If
        bName = _dataSet.Tables(0).Rows(0).Item("Mine1")
        bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
        addline("    (c) Use in mining " & bName)
        bName = _dataSet.Tables(0).Rows(0).Item("Mine2")
        If Not bName = "" Then
            bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
            addline("                      " & bName)
        End If
        bName = _dataSet.Tables(0).Rows(0).Item("GenDist1")
        bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
        addline("    (d) Use in the generation or distributed Electricity or any other form of")
        addline("        Power         " & bName)
        bName = _dataSet.Tables(0).Rows(0).Item("GenDist2")
        If Not bName = "" Then
            bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
            addline("                      " & bName)
        End If
        addline("    (e) Use in the packing of goods for sale/resale.")
        bName = _dataSet.Tables(0).Rows(0).Item("Pckng1")
        bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
        addline("                      " & bName)
        bName = _dataSet.Tables(0).Rows(0).Item("Pckng2")
        If Not bName = "" Then
            bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
            addline("                      " & bName)
        End If
        addline("17. We manufacture, process, or extract in mining the following classes of goods")
        addline("    or generate or distibute the following form of power, namely :")
        bName = _dataSet.Tables(0).Rows(0).Item("InForm1")
        bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
        addline("           " & bName)
        bName = _dataSet.Tables(0).Rows(0).Item("InForm2")
        If Not bName = "" Then
            bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
            addline("           " & bName)
        End If
        ' InForm3 is the third optional line of item 17 and follows the same rule as InForm2.
        bName = _dataSet.Tables(0).Rows(0).Item("InForm3")
        If Not bName = "" Then
            bName = BoldOn & UnderlineOn & padright(bName, 50) & UnderlineOff & BoldOff
            addline("           " & bName)
        End If
        addline("18. The above statements are true to the best of my knowledge and behalf.")
        addline(" ")
        bName = _dataSet.Tables(0).Rows(0).Item("ApplFullNm")
        bName = BoldOn & padright(bName, 32) & BoldOff
        ' Space(46) plus a 32-column value ends at column 78, and the captions below are
        ' PadLeft(78) so they line up under it.
        addline(Space(46) & bName)

        addline("(Name of the Applicant in Fully)".PadLeft(78))
        addline(" ")
        addline(" ")
        addline("Signature                       ".PadLeft(78))
        bName = _dataSet.Tables(0).Rows(0).Item("RelSt")
        bName = BoldOn & padright(bName, 32) & BoldOff
        addline(Space(46) & bName)
        addline("Status in relation to the dealer".PadLeft(78))
        ' The application date printed here is the same Appldt used above to work out each
        ' partner's age.
        bname1 = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("Appldt"))
        bName = BoldOn & padright(bname1, 12) & BoldOff
        addline(Space(46) & "Date  " & bName)
    End Sub
End Class
