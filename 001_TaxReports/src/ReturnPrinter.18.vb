' Builds the printed text of a stock statement form, Form 108, for one dealer and financial year
' from three tables in that dealer's Access database, and passes each formatted line to addline.
' report108 opens one Jet OLE DB connection and fills three datasets: assesses_master supplies the
' dealer's registration number, name and address; stock supplies Part 1's values; stock1 supplies
' Part 2 and the opening-stock table. Only row 0 of each table is read, and every figure goes into
' fixed-width columns wrapped in printer control strings. The output has a top block, Part 1, a
' page break, Part 2, the opening-stock table, a declaration and an office-use block, always in
' that order.
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Reads every printed figure by column position from the first row of a table. Changing a
    ''' table's column order therefore changes what lands on the form, with no error raised.
    ''' </summary>
    Public Sub report108()
        ' With Resume Next, a failing statement is skipped and the next one runs. Such failures
        ' include a missing database file, an empty table or a field that cannot become a String.
        ' The report is still emitted, and a variable that failed to update keeps whatever text it
        ' last held.
        On Error Resume Next
        ' The three counters are shared fields. They are reset here, before any line is added, so
        ' this report starts its line and page counting from a fresh state.
        lines = 0
        count = 1
        countline = 0
        Initialize()
        ' Any connection left by an earlier report is closed before the field is replaced with a
        ' new connection object below.
        closeconnection()
        ' Fresh connection, command, adapter, dataset and binding objects are created on every
        ' run, so no table filled by an earlier report stays attached to these fields.
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _ownerCommand = New OleDb.OleDbCommand
        _ownerAdapter = New OleDb.OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource


        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource


        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        ' The connection is closed before ConnectionString is set, because ADO.NET does not allow
        ' that property to change on an open connection. Closing one that is already closed has no
        ' effect.
        _connection.Close()
        ' The path is built from three shared values. With StrDataDir "C:\App", FinancialYear
        ' "FY1" and DealerID "D01", it resolves to C:\App\Data\FY1\D01\Assesses_master.mdb. All
        ' three tables below come from this one file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        _assessCommand = New OleDb.OleDbCommand
        cmd.Connection = _connection
        ' The dealer master table is loaded into _dataSet under the name assesses_master. Later
        ' code reads only row 0, using columns 1 to 9, 14 and 23.
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"
        ' The _assess objects are disposed and then replaced with new instances before the stock
        ' query uses them. _assessCommand is assigned again right before it is wired to the
        ' connection.
        _assessCommand.Dispose()
        _assessAdapter.Dispose()
        _assessDataSet.Dispose()
        _assessBinding.Dispose()

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource


        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _connection
        ' The stock table fills _assessDataSet. Its row 0 supplies every figure in Part 1, columns
        ' 0 to 18.
        _assessCommand.CommandText = "select * from stock"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "stock")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "stock"

        BankAdapter = New OleDb.OleDbDataAdapter
        BankDataSet = New DataSet
        BankBindingSource = New BindingSource


        BankCommand = New OleDb.OleDbCommand
        BankCommand.Connection = _connection
        ' The stock1 table fills BankDataSet on the same open connection. Its row 0 supplies Part
        ' 2 and the opening-stock table.
        BankCommand.CommandText = "select * from stock1"
        BankCommand.ExecuteNonQuery()
        BankAdapter.SelectCommand = BankCommand
        BankAdapter.Fill(BankDataSet, "stock1")
        BankBindingSource.DataSource = BankDataSet
        BankBindingSource.DataMember = "stock1"


        ' Called before any form text, so its output comes ahead of the title.
        addtoplines(PSTop, str, lines, pstopm)
        ' Each print mode is switched off in the reverse order it was switched on, so the lines
        ' after the title return to normal print.
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 108" & UnderlineOff & BoldOff & DoubleWidthOff)
        ' 78 columns is the page width used throughout this method for centring and for the
        ' full-width dashed rules.
        addline(padcentre("[See rule-16]", 78))
        ostr = "STATEMENT OF GOODS HELD IN STOCK ON 31st March, 2006"
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)
        addline(" ")
        ostr = Space(40) & "Registration Number : "
        Dim rno As String
        ' Column 23 of the dealer row is printed as the registration number. padright is given
        ' width 15, so the underlined field keeps the same length whatever the number's length.
        rno = _dataSet.Tables(0).Rows(0).Item(23)
        rno = BoldOn & UnderlineOn & padright(rno, 15) & UnderlineOff & BoldOff

        ostr = ostr & rno
        addline(ostr)
        addline(" ")
        ' This label is 31 characters wide, the same as the Address label. The Space(31)
        ' continuation lines therefore line up under the first address line.
        ostr = "Name of the registered dealer: "
        Dim name As String
        name = _dataSet.Tables(0).Rows(0).Item(14)
        name = BoldOn & UnderlineOn & padright(name, 48) & UnderlineOff & BoldOff

        ostr = ostr & name

        addline(ostr)
        Dim address1 As String

        ' The address is spread over three printed lines built from columns 1 to 3, 4 to 6 and 7
        ' to 9. Each line is padded to 48 so the underlines have equal length.
        address1 = _dataSet.Tables(0).Rows(0).Item(1) + ", " + _dataSet.Tables(0).Rows(0).Item(2) + "," + _dataSet.Tables(0).Rows(0).Item(3)
        address1 = BoldOn & UnderlineOn & padright(address1, 48) & UnderlineOff & BoldOff

        addline("Address                      : " & address1)

        address1 = _dataSet.Tables(0).Rows(0).Item(4) + ", " + _dataSet.Tables(0).Rows(0).Item(5) + "," + _dataSet.Tables(0).Rows(0).Item(6)
        address1 = BoldOn & UnderlineOn & padright(address1, 48) & UnderlineOff & BoldOff

        addline(Space(31) & address1)

        ' The third address line joins columns 8 and 9 with a hyphen instead of the comma used
        ' elsewhere.
        address1 = _dataSet.Tables(0).Rows(0).Item(7) + ", " + _dataSet.Tables(0).Rows(0).Item(8) + "-" + _dataSet.Tables(0).Rows(0).Item(9)
        address1 = BoldOn & UnderlineOn & padright(address1, 48) & UnderlineOff & BoldOff

        addline(Space(31) & address1)
        addline(" ")
        addline(BoldOn & UnderlineOn & padcentre("PART-1", 78) & UnderlineOff & BoldOff)
        addline(BoldOn + "Details of closing stock of goods as on 31st March 2005" + BoldOff + CondenceOn + " under the Gujarat Sales Tax Act." + CondenceOff)
        addline("-".PadRight(78, "-"))
        addline(BoldOn + "DETAILS".PadRight(63) + " Value of Stock" + BoldOff)
        addline(BoldOn + Space(63) + "          (Rs.)")
        addline("-".PadRight(78, "-"))
        Dim value As String
        ' Item(17) of the stock row is the total (A). Deduction (n) reads Item(n-1), so (1) reads
        ' Item(0) and (17) reads Item(16). Item(18) is printed as the net value (B).
        value = _assessDataSet.Tables(0).Rows(0).Item(17)
        ' PadLeft(13) right-aligns the figure in a 13-character column after the label's colon; an
        ' 8-character value such as "12345.00" gets five leading spaces. A value longer than 13
        ' characters is not cut and widens the line.
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(A)  Total value of goods held in stock as on 31st March, 2006. :" & value)
        addline("-".PadRight(78, "-"))
        addline("Less:")


        value = _assessDataSet.Tables(0).Rows(0).Item(0)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(1)  Value of stock of goods, which are not liable to tax, tax- :" & value)
        addline("     " & CondenceOn & "free or exempt from whole of tax under the Gujarat sales Tax Act, 1969." + CondenceOff)
        value = _assessDataSet.Tables(0).Rows(0).Item(1)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(2)  Value of stock of goods manufactured  by an  eligible unit :" & value)
        addline("     " & CondenceOn & "and sold on exemption basis to the dealer who furnishes this statement." + CondenceOff)
        value = _assessDataSet.Tables(0).Rows(0).Item(2)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(3)  Value of stock of capital goods as defined in section 2(5) :" & value)
        value = _assessDataSet.Tables(0).Rows(0).Item(3)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(4)  Value of stock of taxable goods purchased from any person  :" & value)
        addline("     " & CondenceOn & "than a  registered dealer under the Gujarat Sales Tax Act, 1969." + CondenceOff)
        value = _assessDataSet.Tables(0).Rows(0).Item(4)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(5)  Value of stock of taxable goods purchased from a dealer who:" & value)
        addline("     was not liable to pay tax under the Gujarat Sales Tax Act, 1969")
        value = _assessDataSet.Tables(0).Rows(0).Item(5)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(6)  Value of stock of goods purchased against Form-17B,Form-18B:" & value)
        addline("     Prescribed under the Gujarat Sales Tax Rules, 1970")
        value = _assessDataSet.Tables(0).Rows(0).Item(6)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(7)  Value of stock of taxable goods purchased or brought from  :" & value)
        addline("     outside the state")
        value = _assessDataSet.Tables(0).Rows(0).Item(7)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(8)  Value of stock of taxable goods purchased in the course of :" & value)
        addline("     inter-state trade and commerce.")
        value = _assessDataSet.Tables(0).Rows(0).Item(8)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(9)  Value of stock of taxable goods purchased in  the course of:" & value)
        addline("     import from outside the territories of India or purchased in")
        addline("     the course of export against Form H or Form 17BB or Form 18BB")
        value = _assessDataSet.Tables(0).Rows(0).Item(9)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(10) Value of stock of goods exempt from under Gujarat Value    :" & value)
        addline("     Added Tax Act,2003")
        value = _assessDataSet.Tables(0).Rows(0).Item(10)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(11) Value of stock of goods, which are meant for, use in the   :" & value)
        addline("     manufacture of Goods specified in Schedule 1 of the Gujarat ")
        addline("     Value Added Tax Act,2003.")
        value = _assessDataSet.Tables(0).Rows(0).Item(11)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(12) Value of stock of taxable goods,Which are in the nature of :" & value)
        addline("     vehicles of any type and its equipment,accessories or spares.")
        value = _assessDataSet.Tables(0).Rows(0).Item(12)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(13) Property or goods not connected with the business of  the  :" & value)
        addline("     dealer.")
        value = _assessDataSet.Tables(0).Rows(0).Item(13)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(14) Value of stock of taxable goods which are used as fuel in  :" & value)
        addline("     generation of electrical energy meant for captive use.")
        value = _assessDataSet.Tables(0).Rows(0).Item(14)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(15) Value of stock of taxable goods, which are used as fuel    :" & value)
        addline("     in motor vehicles.")
        value = _assessDataSet.Tables(0).Rows(0).Item(15)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(16) Value of stock of taxable goods in respect of which bill or:" & value)
        addline("     invoice with regards to purchase is not available.")
        value = _assessDataSet.Tables(0).Rows(0).Item(16)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(17) Value of stock of goods, which are not intended for the    :" & value)
        addline("     purposes specified in clause(a) of sub-section(3) of        ")
        addline("     section 11 of the Gujarat Value Added Tax Act, 2003")

        ' This partial rule is indented five columns so it sits under the deduction text rather
        ' than the item numbers.
        addline(Space(5) & "-".PadRight(73, "-"))
        value = _assessDataSet.Tables(0).Rows(0).Item(18)
        value = BoldOn & value.PadLeft(13) & BoldOff
        addline("(B)  Net value of stock of taxable goods for which tax credit is:" & value)
        addline("     claimed")
        addline("-".PadRight(78, "-"))
        ostr = _assessDataSet.Tables(0).Rows(0).Item(0) - _assessDataSet.Tables(0).Rows(0).Item(18)
        ' value still holds the bold, padded Item(18) text formatted for (B), so that figure is
        ' repeated after the formula label.
        addline("                                            " & BoldOn & "[ (A) - (1) to (17) ]" & BoldOff + value)
        addline("-".PadRight(78, "-"))
        ' The page break puts Part 2 on its own page.
        putpagebreak("")
        addline(" ")
        addline(BoldOn & UnderlineOn & padcentre("PART-2", 78) & UnderlineOff & BoldOff)
        addline("-".PadRight(78, "-"))
        ' The three headings start at column 45. This matches the 44-character row labels that
        ' each figure row below begins with.
        addline(Space(45) & "   Value of     Amount  Amount of")
        addline(Space(45) & "   stock        of tax Tax credit")
        addline(Space(45) & "                          claimed")
        addline("-".PadRight(78, "-"))
        addline("Net value of stock taxable goods as per (B) in Part-I")
        Dim value2 As String
        Dim value3 As String

        ' Each Part 2 row appends three 11-wide columns: value of stock, amount of tax and tax
        ' credit claimed. Row (1) reads stock1 columns 0, 3 and 6, and row (2) reads columns 1, 4
        ' and 7, so each row's three figures are three columns apart.
        ostr = "(1) Goods for which the amount of tax was  :"
        value = BankDataSet.Tables(0).Rows(0).Item(0)
        value = BoldOn & value.PadLeft(11) & BoldOff
        ostr = ostr & value

        value2 = BankDataSet.Tables(0).Rows(0).Item(3)
        value2 = BoldOn & value2.PadLeft(11) & BoldOff
        ostr = ostr & value2

        value3 = BankDataSet.Tables(0).Rows(0).Item(6)
        value3 = BoldOn & value3.PadLeft(11) & BoldOff
        ostr = ostr & value3

        addline(ostr)
        addline("    " & CondenceOn & "charged Separately in the bills or invoices of the selling dealer." + CondenceOff)

        addline(Space(5) & "-".PadRight(73, "-"))

        ostr = "(2) Goods for which the amount of tax was  :"
        value = BankDataSet.Tables(0).Rows(0).Item(1)
        value = BoldOn & value.PadLeft(11) & BoldOff
        ostr = ostr & value
        value2 = BankDataSet.Tables(0).Rows(0).Item(4)
        value2 = BoldOn & value2.PadLeft(11) & BoldOff
        ostr = ostr & value2
        value3 = BankDataSet.Tables(0).Rows(0).Item(7)
        value3 = BoldOn & value3.PadLeft(11) & BoldOff
        ostr = ostr & value3
        addline(ostr)
        addline("    " & CondenceOn & "not charged separately in bills or invoice of the selling dealer. " + CondenceOff)

        addline("-".PadRight(78, "-"))
        ' Row (3) reads three adjacent columns, 9 to 11, unlike rows (1) and (2).
        ostr = "(3) Purchase of goods on which purchase    :"
        value = BankDataSet.Tables(0).Rows(0).Item(9)
        value = BoldOn & value.PadLeft(11) & BoldOff
        ostr = ostr & value
        value2 = BankDataSet.Tables(0).Rows(0).Item(10)
        value2 = BoldOn & value2.PadLeft(11) & BoldOff
        ostr = ostr & value2
        value3 = BankDataSet.Tables(0).Rows(0).Item(11)
        value3 = BoldOn & value3.PadLeft(11) & BoldOff
        ostr = ostr & value3
        addline(ostr)
        addline("    tax was paid under section 15A of the")
        addline("    Gujarat Sales Tax Act, 1969")
        addline("-".PadRight(78, "-"))
        ' Rows (4), (6) and (7) print only their labels, with no figures from stock1.
        ostr = "(4) Tax Paid under the Gujarat Tax on Entry :"
        addline(ostr)
        addline("    of Specified Goods into Local Areas Act,")
        addline("    2001")
        ostr = "(5) Total amount of tax credit(1)+(2)+(3)+(4):"
        ' Row (5) is printed from stored columns 12 to 14; its figures are not added up from rows
        ' (1) to (4) here.
        value = BankDataSet.Tables(0).Rows(0).Item(12)
        value = BoldOn & value.PadLeft(11) & BoldOff
        ostr = ostr & value
        value2 = BankDataSet.Tables(0).Rows(0).Item(13)
        value2 = BoldOn & value2.PadLeft(11) & BoldOff
        ostr = ostr & value2
        value3 = BankDataSet.Tables(0).Rows(0).Item(14)
        value3 = BoldOn & value3.PadLeft(11) & BoldOff
        ostr = ostr & value3
        addline(ostr)
        ostr = "(6) Less-4% for the goods specified under sub- "
        addline(ostr)
        addline("    clause(iii) of clause (b) of sub-section 3")
        addline("    of section 11.")
        ostr = "(7) Net Tax Credit =(5) - (6)               :"
        addline(ostr)
        addline("-".PadRight(78, "-"))

        ostr = "Details of opening stock of Taxable Goods for the following years."
        addline(BoldOn & padcentre(ostr, ostr.Length) & BoldOff)
        addline("-".PadRight(78, "-"))
        addline("Particulars" & Space(23) + " Details of Taxable goods in stock as on")
        addline("-".PadRight(78, "-"))
        ' After a 34-column indent, two 22-wide headings each cover one year's pair of stock value
        ' and tax columns.
        addline(Space(34) & padcentre("  31-03-2005", 22) & padcentre("  31-03-2006", 22))
        addline(Space(34) & "   Value of        Tax  Value of        Tax")
        addline(Space(34) & "      stock                stock")

        addline("-".PadRight(78, "-"))
        ' Each opening-stock row has a 34-character label followed by four 11-wide figures. Row
        ' (1) reads the odd stock1 columns 15, 17, 19 and 21; row (2) reads the even columns 16,
        ' 18, 20 and 22.
        ostr = "(1)  Goods for which the amount  :"
        value = BankDataSet.Tables(0).Rows(0).Item(15)
        value = BoldOn & value.PadLeft(11) & BoldOff
        ostr = ostr & value
        value2 = BankDataSet.Tables(0).Rows(0).Item(17)
        value2 = BoldOn & value2.PadLeft(11) & BoldOff
        ostr = ostr & value2
        value3 = BankDataSet.Tables(0).Rows(0).Item(19)
        value3 = BoldOn & value3.PadLeft(11) & BoldOff
        ostr = ostr & value3
        Dim value4 As String
        value4 = BankDataSet.Tables(0).Rows(0).Item(21)
        value4 = BoldOn & value4.PadLeft(11) & BoldOff
        ostr = ostr & value4
        addline(ostr)
        addline("     " & CondenceOn & "of tax was charged separately in the bills or invoice of the selling dealer." + CondenceOff)
        addline("-".PadRight(78, "-"))

        ostr = "(2)  Goods for which the amount  :"
        value = BankDataSet.Tables(0).Rows(0).Item(16)
        value = BoldOn & value.PadLeft(11) & BoldOff
        ostr = ostr & value
        value2 = BankDataSet.Tables(0).Rows(0).Item(18)
        value2 = BoldOn & value2.PadLeft(11) & BoldOff
        ostr = ostr & value2
        value3 = BankDataSet.Tables(0).Rows(0).Item(20)
        value3 = BoldOn & value3.PadLeft(11) & BoldOff
        ostr = ostr & value3
        value4 = BankDataSet.Tables(0).Rows(0).Item(22)
        value4 = BoldOn & value4.PadLeft(11) & BoldOff
        ostr = ostr & value4
        addline(ostr)
        addline("     " & CondenceOn & "of tax was not charged separately in the bills or invoice of the selling dealer." + CondenceOff)
        addline("-".PadRight(78, "-"))
        addline(" ")
        addline("   If necessary, please enclose additional sheet which should be  duly  signed")
        addline("by the registered dealer/authorised person making declaration in the form.")
        addline("Explanation :")
        addline("(1)  Value of stock means value  of  stock of  goods as shown  in the  book of")
        addline("     accounts or the aggregate of purchase price whichever is less.")
        addline("(2)  Stock of plant & machinery should not be included in the value of  stock.")
        addline("     (This will not apply to a dealer who is in the business of sales of plant")
        addline("     and machinery.)")
        addline(" ")
        ostr = "DECLARATION BY THE DEALER"
        addline(BoldOn & padcentre(ostr, ostr.Length) & BoldOff)
        Dim name1 As String
        ' The declaration uses the same dealer name column, 14, as the header, but padded to 41 so
        ' the "(Designation)" text fits on the line.
        name1 = _dataSet.Tables(0).Rows(0).Item(14)
        name1 = BoldOn & UnderlineOn & padright(name1, 41) & UnderlineOff & BoldOff

        addline("I " & name1 & " (Designation) " + Space(10) + " Declare")
        addline("that the information given above is true and complete.")

        addline(" ")
        addline(" ")

        Dim date1 As String
        ' Printft1t, Printft2t and Printft4t supply the date, place and status text for the
        ' signature block. They are padded to 10, 10 and 20 so each underlined blank has a fixed
        ' length.
        date1 = Printft1t
        date1 = BoldOn & UnderlineOn & padright(date1, 10) & UnderlineOff & BoldOff

        addline("Date  : " & date1 + Space(20) & "Signature : ____________________")

        Dim place As String
        place = Printft2t
        place = BoldOn & UnderlineOn & padright(place, 10) & UnderlineOff & BoldOff
        Dim st As String
        st = Printft4t
        st = BoldOn & UnderlineOn & padright(st, 20) & UnderlineOff & BoldOff

        addline("Place : " & place + Space(20) & "Status    : " & st)
        ' The office-use block prints underscores and blank lines only, leaving space to be filled
        ' in by hand.
        ostr = "FOR OFFICE USE"
        addline(BoldOn & padcentre(ostr, ostr.Length) & BoldOff)
        addline("Statement received by ____________________ Dated __________")
        addline("C.T.O. Code no.       ____________________")
        addline(" ")

        addline("                                           Signature of the Commercial Tax Officer")

    End Sub
End Class
