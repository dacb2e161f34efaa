' Builds the printed text of Form 108, a statement of goods held in stock, for the current dealer
' and financial year. report108 opens that dealer's Jet database and loads three tables:
' assesses_master for the dealer's particulars, stock for the Part-1 figures, and stock1 for the
' Part-2 and opening-stock figures. It then emits the form one line at a time through addline,
' using only the first row of each table. Figures are right-aligned into fixed-width columns, and
' the printer codes such as BoldOn are wrapped around each figure. Because On Error Resume Next is
' active, a failing step does not stop the report.
Option Strict Off
Option Explicit On
Imports Microsoft.VisualBasic
Imports System
Imports System.Data
Imports System.Data.OleDb
Partial Public Class TaxFormReport

    ''' <summary>
    ''' Produces the whole form in one pass, from the page heading down to the office-use footer,
    ''' and relies on shared fields of the partial class: the data path settings, the adapters and
    ''' datasets, and the printer code strings.
    ''' </summary>
    Public Sub report108()
        ' Any error, such as a missing database, an empty table or a DBNull cell converted to
        ' String, skips only the failing statement. A skipped assignment leaves the variable
        ' holding its earlier text, so output continues with whatever values are at hand.
        On Error Resume Next
        ' Resets the line and page counters before InitializeReport, so that each run of this
        ' report starts counting from a fresh state.
        lines = 0
        count = 1
        countline = 0
        InitializeReport()
        ' Closes the earlier connection before the command, adapter, dataset and binding objects
        ' are replaced. This way a second run of the report does not reuse tables that were filled
        ' by a previous one.
        closeconnection()
        _connection = New System.Data.OleDb.OleDbConnection()
        cmd = New System.Data.OleDb.OleDbCommand()
        _dataAdapter = New System.Data.OleDb.OleDbDataAdapter()
        _dataSet = New System.Data.DataSet()
        _bindingSource = New System.Windows.Forms.BindingSource()
        _ownerCommand = New System.Data.OleDb.OleDbCommand()
        _ownerAdapter = New System.Data.OleDb.OleDbDataAdapter()
        _ownerDataSet = New System.Data.DataSet()
        _ownerBinding = New System.Windows.Forms.BindingSource()
        _assessCommand = New System.Data.OleDb.OleDbCommand()
        _assessAdapter = New System.Data.OleDb.OleDbDataAdapter()
        _assessDataSet = New System.Data.DataSet()
        _assessBindingSource = New System.Windows.Forms.BindingSource()
        _assessesCommand = New System.Data.OleDb.OleDbCommand()
        _assessesAdapter = New System.Data.OleDb.OleDbDataAdapter()
        _assessesDataSet = New System.Data.DataSet()
        _assessesBindingSource = New System.Windows.Forms.BindingSource()

        _connection.Close()
        ' The database lives in a folder per year and per dealer. For example, StrDataDir
        ' "D:\Tax", FinancialYear "FY1" and DealerID "D01" give the path
        ' D:\Tax\Data\FY1\D01\Assesses_master.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()
        _assessesCommand = New System.Data.OleDb.OleDbCommand()
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        ' The adapter fills the table named "assesses_master" in _dataSet with every row. Only
        ' Rows(0) is read later, so it holds the dealer's registration number, name and address.
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"
        _assessesCommand.Dispose()
        _assessesAdapter.Dispose()
        _assessesDataSet.Dispose()
        _assessesBindingSource.Dispose()
        _assessesCommand = New System.Data.OleDb.OleDbCommand()
        _assessesAdapter = New System.Data.OleDb.OleDbDataAdapter()
        _assessesDataSet = New System.Data.DataSet()
        _assessesBindingSource = New System.Windows.Forms.BindingSource()
        ' The stock table supplies the Part-1 figures. Its row 0 holds column 17 for the total
        ' (A), columns 0 to 16 for the deductions (1) to (17), and column 18 for the net value
        ' (B).
        _assessesCommand = New System.Data.OleDb.OleDbCommand()
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from stock"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "stock")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "stock"

        ' Despite the "bank" names, these objects hold the stock1 table, which supplies every
        ' Part-2 figure and the opening-stock table. All of them share the same open connection.
        _bankAdapter = New System.Data.OleDb.OleDbDataAdapter()
        _bankDataSet = New System.Data.DataSet()
        _bankBindingSource = New System.Windows.Forms.BindingSource()
        _bankCommand = New System.Data.OleDb.OleDbCommand()
        _bankCommand.Connection = _connection
        _bankCommand.CommandText = "select * from stock1"
        _bankCommand.ExecuteNonQuery()
        'RELOAD DS, BI4 AND DA4 DATASET
        _bankAdapter.SelectCommand = _bankCommand
        _bankAdapter.Fill(_bankDataSet, "stock1")
        _bankBindingSource.DataSource = _bankDataSet
        _bankBindingSource.DataMember = "stock1"
        addtoplines(PSTop, str, lines, pstopm)
        addline(Space(31) _
        + DoubleWidthOn _
                + BoldOn + UnderlineOn + "FORM 108" + UnderlineOff + BoldOff + _
        DoubleWidthOff)

        addline(padcentre("[See rule-16]", 78))
        ostr = "STATEMENT OF GOODS HELD IN STOCK ON 31st March, 2006"
        addline(BoldOn + padcentre(ostr, 78) + BoldOff)
        addline(" ")
        ostr = Space(40) + "Registration Number : "
        ' Column 23 of the dealer row is the registration number. It is padded to 15 characters
        ' before the underline and bold codes are added, so the codes do not count toward the
        ' field width.
        Dim rn As String = _dataSet.Tables(0).Rows(0).Item(23)
        rn = BoldOn + UnderlineOn + padright(rn, 15) + UnderlineOff + BoldOff
        ostr = ostr + rn
        addline(ostr)
        addline(" ")
        ostr = "Name of the registered dealer: "
        Dim rname As String = _dataSet.Tables(0).Rows(0).Item(14)
        rname = BoldOn + UnderlineOn + padright(rname, 48) + UnderlineOff + BoldOff
        ostr = ostr + rname
        addline(ostr)
        ' The address is split over three printed lines from columns 1 to 3, 4 to 6 and 7 to 9.
        ' The last line joins its final two parts with "-" instead of ",". Each line is padded to
        ' 48 characters, and the following lines are indented by 31 spaces to sit under the text
        ' after "Address      : ".
        Dim addr As String = _dataSet.Tables(0).Rows(0).Item(1) + ", " + _dataSet.Tables(0).Rows(0).Item(2) + "," + _dataSet.Tables(0).Rows(0).Item(3)
        addr = BoldOn + UnderlineOn + padright(addr, 48) + UnderlineOff + BoldOff
        addline("Address                      : " + addr)
        addr = _dataSet.Tables(0).Rows(0).Item(4) + ", " + _dataSet.Tables(0).Rows(0).Item(5) + "," + _dataSet.Tables(0).Rows(0).Item(6)
        addr = BoldOn + UnderlineOn + padright(addr, 48) + UnderlineOff + BoldOff
        addline(Space(31) + addr)
        addr = _dataSet.Tables(0).Rows(0).Item(7) + ", " + _dataSet.Tables(0).Rows(0).Item(8) + "-" + _dataSet.Tables(0).Rows(0).Item(9)
        addr = BoldOn + UnderlineOn + padright(addr, 48) + UnderlineOff + BoldOff
        addline(Space(31) + addr)
        addline(" ")
        addline(BoldOn + UnderlineOn + padcentre("PART-1", 78) + UnderlineOff + BoldOff)
        addline(BoldOn + "Details of closing stock of goods as on 31st March 2005" + BoldOff + CondenceOn + " under the Gujarat Sales Tax Act." + CondenceOff)
        addline("-".PadRight(78, "-"c))
        ' "DETAILS" padded to 63 characters plus the 15-character " Value of Stock" gives the
        ' 78-character width used by every rule line on the form.
        addline(BoldOn + "DETAILS".PadRight(63) + " Value of Stock" + BoldOff)
        addline(BoldOn + Space(63) + "          (Rs.)")
        addline("-".PadRight(78, "-"c))
        Dim st As String, st1 As String
        ' Each Part-1 label is 65 characters long, ending in ":", and the figure is left-padded to
        ' 13, so 65 + 13 = 78. Padding is done before BoldOn and BoldOff are added, so the figures
        ' still line up at the right edge.
        st = _assessesDataSet.Tables(0).Rows(0).Item(17)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(A)  Total value of goods held in stock as on 31st March, 2006. :" + st)
        addline("-".PadRight(78, "-"c))
        addline("Less:")

        ' Deductions (1) to (17) read columns 0 to 16 of the stock row, in order. The wording of
        ' each item is fixed text, and only the figure comes from the table.
        st = _assessesDataSet.Tables(0).Rows(0).Item(0)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(1)  Value of stock of goods, which are not liable to tax, tax- :" + st)
        addline("     " + CondenceOn + "free or exempt from whole of tax under the Gujarat sales Tax Act, 1969." + CondenceOff)

        st = _assessesDataSet.Tables(0).Rows(0).Item(1)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(2)  Value of stock of goods manufactured  by an  eligible unit :" + st)
        addline("     " + CondenceOn + "and sold on exemption basis to the dealer who furnishes this statement." + CondenceOff)

        st = _assessesDataSet.Tables(0).Rows(0).Item(2)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(3)  Value of stock of capital goods as defined in section 2(5) :" + st)

        st = _assessesDataSet.Tables(0).Rows(0).Item(3)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(4)  Value of stock of taxable goods purchased from any person  :" + st)
        addline("     " + CondenceOn + "than a  registered dealer under the Gujarat Sales Tax Act, 1969." + CondenceOff)

        st = _assessesDataSet.Tables(0).Rows(0).Item(4)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(5)  Value of stock of taxable goods purchased from a dealer who:" + st)
        addline("     was not liable to pay tax under the Gujarat Sales Tax Act, 1969")

        st = _assessesDataSet.Tables(0).Rows(0).Item(5)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(6)  Value of stock of goods purchased against Form-17B,Form-18B:" + st)
        addline("     Prescribed under the Gujarat Sales Tax Rules, 1970")

        st = _assessesDataSet.Tables(0).Rows(0).Item(6)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(7)  Value of stock of taxable goods purchased or brought from  :" + st)
        addline("     outside the state")

        st = _assessesDataSet.Tables(0).Rows(0).Item(7)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(8)  Value of stock of taxable goods purchased in the course of :" + st)
        addline("     inter-state trade and commerce.")

        st = _assessesDataSet.Tables(0).Rows(0).Item(8)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(9)  Value of stock of taxable goods purchased in  the course of:" + st)
        addline("     import from outside the territories of India or purchased in")
        addline("     the course of export against Form H or Form 17BB or Form 18BB")

        st = _assessesDataSet.Tables(0).Rows(0).Item(9)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(10) Value of stock of goods exempt from under Gujarat Value    :" + st)
        addline("     Added Tax Act,2003")

        st = _assessesDataSet.Tables(0).Rows(0).Item(10)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(11) Value of stock of goods, which are meant for, use in the   :" + st)
        addline("     manufacture of Goods specified in Schedule 1 of the Gujarat ")
        addline("     Value Added Tax Act,2003.")

        st = _assessesDataSet.Tables(0).Rows(0).Item(11)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(12) Value of stock of taxable goods,Which are in the nature of :" + st)
        addline("     vehicles of any type and its equipment,accessories or spares.")

        st = _assessesDataSet.Tables(0).Rows(0).Item(12)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(13) Property or goods not connected with the business of  the  :" + st)
        addline("     dealer.")

        st = _assessesDataSet.Tables(0).Rows(0).Item(13)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(14) Value of stock of taxable goods which are used as fuel in  :" + st)
        addline("     generation of electrical energy meant for captive use.")

        st = _assessesDataSet.Tables(0).Rows(0).Item(14)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(15) Value of stock of taxable goods, which are used as fuel    :" + st)
        addline("     in motor vehicles.")

        st = _assessesDataSet.Tables(0).Rows(0).Item(15)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(16) Value of stock of taxable goods in respect of which bill or:" + st)
        addline("     invoice with regards to purchase is not available.")

        st = _assessesDataSet.Tables(0).Rows(0).Item(16)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(17) Value of stock of goods, which are not intended for the    :" + st)
        addline("     purposes specified in clause(a) of sub-section(3) of        ")
        addline("     section 11 of the Gujarat Value Added Tax Act, 2003")

        addline(Space(5) + "-".PadRight(73, "-"c))

        ' Column 18 is printed as the net value (B). The code prints the stored figure and does no
        ' subtraction of its own.
        st = _assessesDataSet.Tables(0).Rows(0).Item(18)
        st = BoldOn + st.PadLeft(13) + BoldOff
        addline("(B)  Net value of stock of taxable goods for which tax credit is:" + st)
        addline("     claimed")

        addline("-".PadRight(78, "-"c))
        ostr = _assessesDataSet.Tables(0).Rows(0).Item(0) - _assessesDataSet.Tables(0).Rows(0).Item(18)
        ' st still holds the formatted column 18 value from above, so the figure beside the "(A) -
        ' (1) to (17)" label is the same (B) figure.
        addline("                                            " + BoldOn + "[ (A) - (1) to (17) ]" + BoldOff + st)
        addline("-".PadRight(78, "-"c))
        ' Part-2 starts on a new page.
        putpagebreak()
        addline(" ")
        addline(BoldOn + UnderlineOn + padcentre("PART-2", 78) + UnderlineOff + BoldOff)
        addline("-".PadRight(78, "-"c))
        ' These headings start after 45 characters to sit above the three figure columns that
        ' follow: value of stock, amount of tax, and tax credit claimed.
        addline(Space(45) + "   Value of     Amount  Amount of")
        addline(Space(45) + "   stock        of tax Tax credit")
        addline(Space(45) + "                          claimed")
        addline("-".PadRight(78, "-"c))
        addline("Net value of stock taxable goods as per (B) in Part-I")

        ostr = "(1) Goods for which the amount of tax was  :"
        ' Row (1) uses stock1 columns 0, 3 and 6. The 44-character label plus three 11-character
        ' right-aligned figures gives a visible width of 77.
        st = _bankDataSet.Tables(0).Rows(0).Item(0)
        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st

        st1 = _bankDataSet.Tables(0).Rows(0).Item(3)
        st1 = BoldOn + st1.PadLeft(11) + BoldOff
        ostr = ostr + st1

        st = _bankDataSet.Tables(0).Rows(0).Item(6)
        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st

        addline(ostr)
        addline("    " + CondenceOn + "charged Separately in the bills or invoices of the selling dealer." + CondenceOff)
        addline(Space(5) + "-".PadRight(73, "-"c))

        ostr = "(2) Goods for which the amount of tax was  :"
        ' Row (2) uses columns 1, 4 and 7, following the same pattern as row (1), offset by one.
        st = _bankDataSet.Tables(0).Rows(0).Item(1)
        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st

        st1 = _bankDataSet.Tables(0).Rows(0).Item(4)
        st1 = BoldOn + st1.PadLeft(11) + BoldOff
        ostr = ostr + st1

        st = _bankDataSet.Tables(0).Rows(0).Item(7)
        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st
        addline(ostr)

        addline("    " + CondenceOn + "not charged separately in bills or invoice of the selling dealer. " + CondenceOff)
        addline("-".PadRight(78, "-"c))

        ostr = "(3) Purchase of goods on which purchase    :"
        ' Row (3) reads columns 9, 10 and 11 for value, tax and credit.
        st = _bankDataSet.Tables(0).Rows(0).Item(9)
        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st

        st1 = _bankDataSet.Tables(0).Rows(0).Item(10)
        st1 = BoldOn + st1.PadLeft(11) + BoldOff
        ostr = ostr + st1

        st = _bankDataSet.Tables(0).Rows(0).Item(11)
        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st
        addline(ostr)
        addline("    tax was paid under section 15A of the")
        addline("    Gujarat Sales Tax Act, 1969")
        addline("-".PadRight(78, "-"c))

        ' Items (4), (6) and (7) print only their labels. No figures are read for them from
        ' stock1.
        ostr = "(4) Tax Paid under the Gujarat Tax on Entry :"
        addline(ostr)
        addline("    of Specified Goods into Local Areas Act,")
        addline("    2001")

        ostr = "(5) Total amount of tax credit(1)+(2)+(3)+(4):"
        ' The total row (5) prints columns 12, 13 and 14 as stored. The sum named in its label is
        ' not computed here.
        st = _bankDataSet.Tables(0).Rows(0).Item(12)
        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st

        st1 = _bankDataSet.Tables(0).Rows(0).Item(13)
        st1 = BoldOn + st1.PadLeft(11) + BoldOff
        ostr = ostr + st1

        st = _bankDataSet.Tables(0).Rows(0).Item(14)
        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st
        addline(ostr)

        ostr = "(6) Less-4% for the goods specified under sub- "
        addline(ostr)
        addline("    clause(iii) of clause (b) of sub-section 3")
        addline("    of section 11.")

        ostr = "(7) Net Tax Credit =(5) - (6)               :"
        addline(ostr)

        addline("-".PadRight(78, "-"c))
        ostr = "Details of opening stock of Taxable Goods for the following years."
        addline(BoldOn + padcentre(ostr, ostr.Length) + BoldOff)

        addline("-".PadRight(78, "-"c))
        addline("Particulars" + Space(23) + " Details of Taxable goods in stock as on")
        addline("-".PadRight(78, "-"c))
        ' The opening-stock table uses a 34-character label column followed by four 11-character
        ' figures, so 34 + 44 = 78. Each year heading is centred over 22 characters, which spans
        ' one value-and-tax pair.
        addline(Space(34) + padcentre("  31-03-2005", 22) + padcentre("  31-03-2006", 22))
        addline(Space(34) + "   Value of        Tax  Value of        Tax")
        addline(Space(34) + "      stock                stock")
        addline("-".PadRight(78, "-"c))

        ostr = "(1)  Goods for which the amount  :"
        ' Row (1) interleaves the columns: 15 and 17 are value and tax for the first year, and 19
        ' and 21 are value and tax for the second year.
        st = _bankDataSet.Tables(0).Rows(0).Item(15)

        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st

        st1 = _bankDataSet.Tables(0).Rows(0).Item(17)


        st1 = BoldOn + st1.PadLeft(11) + BoldOff
        ostr = ostr + st1


        st = _bankDataSet.Tables(0).Rows(0).Item(19)


        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st

        ' st3 is declared here because this row needs a fourth figure column.
        Dim st3 As String = _bankDataSet.Tables(0).Rows(0).Item(21)


        st3 = BoldOn + st3.PadLeft(11) + BoldOff
        ostr = ostr + st3
        addline(ostr)

        addline("     " + CondenceOn + "of tax was charged separately in the bills or invoice of the selling dealer." + CondenceOff)

        addline("-".PadRight(78, "-"c))

        ostr = "(2)  Goods for which the amount  :"
        ' Row (2) uses the even-numbered partners 16, 18, 20 and 22, in the same order as row (1).
        st = _bankDataSet.Tables(0).Rows(0).Item(16)

        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st

        st1 = _bankDataSet.Tables(0).Rows(0).Item(18)

        st1 = BoldOn + st1.PadLeft(11) + BoldOff
        ostr = ostr + st1


        st = _bankDataSet.Tables(0).Rows(0).Item(20)


        st = BoldOn + st.PadLeft(11) + BoldOff
        ostr = ostr + st


        st3 = _bankDataSet.Tables(0).Rows(0).Item(22)

        st3 = BoldOn + st3.PadLeft(11) + BoldOff
        ostr = ostr + st3
        addline(ostr)
        addline("     " + CondenceOn + "of tax was not charged separately in the bills or invoice of the selling dealer." + CondenceOff)
        addline("-".PadRight(78, "-"c))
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
        addline(BoldOn + padcentre(ostr, ostr.Length) + BoldOff)
        Dim desg As String
        ' The declaration line reuses column 14 of the dealer row, the same column printed earlier
        ' as the dealer's name, padded to 41 characters.
        desg = _dataSet.Tables(0).Rows(0).Item(14)

        desg = BoldOn + UnderlineOn + padright(desg, 41) + UnderlineOff + BoldOff
        addline("I " + desg + " (Designation) " + Space(10) + " Declare")
        addline("that the information given above is true and complete.")
        addline(" ")
        addline(" ")
        ' Printft1t, Printft2t and Printft4t are printed as the date, place and status. They are
        ' padded to 10, 10 and 20 characters, so short values still get a full underline.
        desg = Printft1t
        desg = BoldOn + UnderlineOn + padright(desg, 10) + UnderlineOff + BoldOff
        addline("Date  : " + desg + Space(20) + "Signature : ____________________")
        desg = Printft2t
        desg = BoldOn + UnderlineOn + padright(desg, 10) + UnderlineOff + BoldOff
        Dim desg1 As String
        desg1 = Printft4t
        desg1 = BoldOn + UnderlineOn + padright(desg1, 20) + UnderlineOff + BoldOff
        addline("Place : " + desg + Space(20) + "Status    : " + desg1)

        ' The office-use block is fixed text with blank underscores, to be filled in by hand.
        ostr = "FOR OFFICE USE"
        addline(BoldOn + padcentre(ostr, ostr.Length) + BoldOff)

        addline("Statement received by ____________________ Dated __________")
        addline("C.T.O. Code no.       ____________________")
        addline(" ")
        addline("                                           Signature of the Commercial Tax Officer")

    End Sub
End Class
