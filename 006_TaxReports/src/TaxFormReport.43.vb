' Builds two printed returns for the Gujarat tax on professions and employments: Form 5 for a
' month and Form 5-A for a year. Each is a fixed-width text layout added line by line through
' addline. Both methods follow the same order. They reset the page and line counters, call
' InitializeReport, load the Employer table from an Access file chosen by StrDataDir,
' FinancialYear and DealerID, then call addtoplines and MainRepHead before writing the body. Only
' the employer name and address come from data; the tax tables print ruled headers, band labels
' and fixed rates with empty cells for hand entry. The class-level fields bname and bname1 act as
' shared scratch text, and the connection, commands, adapters and datasets are rebuilt on each
' call.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Partial Public Class TaxFormReport
	Public Sub FormV()

		' With On Error Resume Next, a failing statement is skipped and the method keeps adding
		' lines. Examples are an unreachable database file or an Employer table with no rows. In
		' that case bname keeps whatever it held before, so the employer lines can show earlier
		' text instead of stopping the report.
		On Error Resume Next

		' The counters are zeroed before InitializeReport and addtoplines run, so each call starts
		' the form from a fresh page state; count starts at 1 while countline starts at 0.
		PSLines = 0

		count = 1
		countline = 0
		InitializeReport()


		' Every data object is replaced with a new instance on each call, so rows read by an
		' earlier report, including one built by FormVA, are not carried into this one.
		_connection = New OleDb.OleDbConnection
		cmd = New OleDb.OleDbCommand
		_dataAdapter = New OleDb.OleDbDataAdapter
		_dataSet = New DataSet
		_bindingSource = New BindingSource
		_assessesCommand = New OleDb.OleDbCommand
		_assessesAdapter = New OleDb.OleDbDataAdapter
		_assessesDataSet = New DataSet
		_assessesBindingSource = New BindingSource

		_connection.Close()
		' open connection
		_connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
		' The database path is built as
		' StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_master.mdb and opened through the
		' Jet 4.0 OLE DB provider, so a separate file is read for each year and dealer pair.
		_connection.Open()
		cmd = New OleDb.OleDbCommand
		cmd.Connection = _connection


		cmd.CommandText = "select * from Employer"
		cmd.ExecuteNonQuery()
		' Fill runs the select through the adapter and stores all Employer rows in a table named
		' Employer. Only the first row is read below, so with several employers the first one
		' returned is the one printed.
		_dataAdapter.SelectCommand = cmd
		_dataAdapter.Fill(_dataSet, "Employer")

		_bindingSource.DataSource = _dataSet
		_bindingSource.DataMember = "Employer"

		' addtoplines is called after PSLines has been reset, receiving the counter together with
		' PSTop, str and pstopm, and before any heading line is written.
		addtoplines(PSTop, str, PSLines, pstopm)

		Dim a1 As String = "", a2 As String = "", a3 As String = ""

		' The title lines are centred with padcentre in 78 columns, the same width as the dashed
		' rules used further down.
		MainRepHead("FORM 5", True)
		addline(BoldOn & padcentre("Return of tax payable by an emplooyer under sub-section(1) of section 6 of the", 78) & BoldOff)
		addline(BoldOn & padcentre("Gujarat Tax on Profession, trades, Callings and Employments Act, 1976.", 78) & BoldOff)
		addline(" ")
		addline(BoldOn & padcentre("[See rule 11]", 78) & BoldOff)
		bname = BoldOn & bname.PadRight(12) & BoldOff
		addline("Return of tax payable for the month ending on " & bname)
		addline(" ")
		addline(" ")
		' The name is padded to 47 characters so that, after the 31-character label, the visible
		' text fills 78 columns. A longer name is printed whole, since PadRight never truncates. A
		' null field fails the string conversion, and the error handler then leaves bname
		' unchanged.
		bname = _dataSet.Tables(0).Rows(0).Item("ApplNm")
		bname = BoldOn & bname.PadRight(47) & BoldOff
		addline("Name of the Employer         : " & bname)
		addline(" ")
		bname = _dataSet.Tables(0).Rows(0).Item("BAdd")

		' The address is cut into up to three 40-character pieces. The a1 condition is true for
		' every length, while a2 is set only from 41 characters and a3 only from 81; otherwise
		' they keep their empty defaults. For a 95-character address, a1 holds characters 1 to 40,
		' a2 holds 41 to 80 and a3 holds 81 to 95. Characters beyond 120 are not printed.
		If bname.Length <= 40 Or bname.Length > 40 Then a1 = Mid(bname, 1, 40)
		If bname.Length >= 41 Then a2 = Mid(bname, 41, 40)
		If bname.Length >= 81 Then a3 = Mid(bname, 81, 40)


		' Each piece is padded to 47 so the underline runs the same length on all three lines.
		' Empty pieces therefore still give three underlined slots for a short address.
		bname = BoldOn & UnderlineOn & a1.PadRight(47) & UnderlineOff & BoldOff
		addline("Address                      : " & bname)
		bname = BoldOn & UnderlineOn & a2.PadRight(47) & UnderlineOff & BoldOff
		addline("                               " & bname)
		bname = BoldOn & UnderlineOn & a3.PadRight(47) & UnderlineOff & BoldOff
		addline("                               " & bname)
		addline(" ")
		bname = BoldOn & bname.PadRight(18) & BoldOff
		addline("Registration Certificate No. :" & bname)
		addline(" ")
		addline(" ")
		addline("Details of employees during the month, in respect of whom tax is  payable  are")
		addline("as under :")
		addline(" ")
		addline("I. Details for tax calculation for tax  payable  in  respect of  salaries  for")
		bname = BoldOn & bname.PadRight(12) & BoldOff
		addline("   Month ending on " & bname)
		addline(" ")
		addline(" ")
		addline("+-------------+-----------+------------+------------+------------+------------+")
		addline("|Employees    |     No. of|      No. of|      No. of| Rate of Tax|   Amount of|")
		addline("|whose monthly|  Employees|   Employees|   Employees|   per month|tax Deducted|")
		addline("|salaries or  |           | for whom no|  in respect|per employee|            |")
		addline("|wages are    |           |      tax is| of whom tax|            |            |")
		addline("|             |           |     payable|  is payable|            |            |")
		addline("|             |           |under second|            |            |            |")
		addline("|             |           |  proviso to|            |            |            |")
		addline("|             |           |       Sec.4|    (2-3)   |            |            |")
		addline("|             |           |            |            |            |            |")
		addline("|    1        |    2      |     3      |      4     |      5     |      6     |")
		addline("+-------------+-----------+------------+------------+------------+------------+")
		addline("|             |           |            |            |            |            |")
		addline("|i) Rs.1000 or|           |            |            |            |            |")
		addline("|more but less|           |            |            |            |            |")
		addline("|than Rs.1500 |           |            |            |            |            |")
		addline("|             |           |            |            |            |            |")
		addline("|ii) Rs.1500  |           |            |            |            |            |")
		addline("|or more but  |           |            |            |            |            |")
		addline("|less than    |           |            |            |            |            |")
		addline("|Rs. 2000     |           |            |            |            |            |")
		addline("|             |           |            |            |            |            |")
		addline("|iii) Rs.2000 |           |            |            |            |            |")
		addline("|or more      |           |            |            |            |            |")
		addline("|             |           |            |            |            |            |")
		addline("+-------------+-----------+------------+------------+------------+------------+")
		' The Total A row spans the whole table width with no value after Rs., matching the empty
		' column 6 above it.
		addline("|                                        A. Total of Column 6 Rs.             |")
		addline("+-----------------------------------------------------------------------------+")
		putpagebreak()
		addline("II. Details employees in respect of whom tax is payable at the  enhanced  rate")
		addline("    for the previous  period on  account of arrears  salaries  or  wages  paid")
		addline("    during the month")
		addline(" ")
		addline("+-------------+-----------+------------+------------+------------+------------+")
		addline("|       No. of| Payable on| Rate of Tax|  Difference|No.of months|  Additional|")
		addline("|    Employees| account of|at Which tax|     of rate|   for which|tax  payable|")
		addline("|liable to tax| payment of|    was paid|            |  arrears is|(Col.1,Col.4|")
		addline("|  at enhanced|    arrears|  previously|            |        paid|      Col.5)|")
		addline("|   rate to be| salaries &|            |            |            |            |")
		addline("|        shown|      wages|            |            |            |            |")
		addline("|   separately|           |            |            |            |            |")
		addline("| according to|           |            |    (2-3)   |            |            |")
		addline("|    1        |    2      |     3      |      4     |      5     |      6     |")
		addline("+-------------+-----------+------------+------------+------------+------------+")
		addline("|             |           |            |            |            |            |")
		addline("|             |           |            |            |            |            |")
		addline("|             |           |            |            |            |            |")
		addline("|             |           |            |            |            |            |")
		addline("|             |           |            |            |            |            |")
		addline("+-------------+-----------+------------+------------+------------+------------+")
		addline("|                                        B. Total of Column 6 Rs.             |")
		addline("+-----------------------------------------------------------------------------+")
		addline(" ")
		' The payable, interest and chalan lines print only labels and padded bname and bname1
		' text; no total of A and B or any interest is computed in this method.
		addline("Total for payable i.e. Total A and B Rs.")
		addline("Add. :- Simple interest payable (if any)")
		addline("on the above amount at two per cent  per")
		addline("month or part thereof (vide section 9(2)")
		addline("of the Act)")
		bname = BoldOn & bname.PadLeft(12) & BoldOff
		addline("Total tax and interest payable " & bname & " Rs.")
		addline(" ")
		bname = BoldOn & bname.PadLeft(15) & BoldOff
		bname1 = BoldOn & bname1.PadLeft(12) & BoldOff
		addline("Amount paid under Chalan No. " & bname & " Date " & bname1)
		addline(" ")
		' The certification and declaration wording is fixed text. Only the declarant slot, place,
		' date, status and employer name are filled in after it.
		addline("         I, certify that all the employees who are liable to pay the tax in my")
		addline("employ during the period of return have been covered by the  foregoing  parti-")
		addline("culars. I  also  certify that the  necessary  revision in the  amount  of  tax")
		addline("deductable from the salary or wages of the employees on  account of  variation")
		addline("in the salary or wages earned by them had been made where necessary.")
		addline(" ")
		bname = BoldOn & bname.PadRight(25) & BoldOff
		addline("         I, Shri " & bname & "  solemny  declare  that  the  above")
		addline("statements are true to the best of my knowledge and belief.")
		addline(" ")
		addline(" ")
		' The closing block takes Printft2t for Place, Printft1t for Date, Printft4t for Status
		' and Printft3t for Name of the Employer. Each value is padded to a fixed width, so
		' Signature and Status start in the same column for any value that fits that width.
		bname = BoldOn & Printft2t.PadRight(15) & BoldOff
		addline("Place  : " & bname & "                    Signature: ______________________")
		addline(" ")
		bname = BoldOn & Printft1t.PadRight(15) & BoldOff
		bname1 = BoldOn & Printft4t.PadRight(22) & BoldOff
		addline("Date   : " & bname & "                       Status: " & bname1)
		addline(" ")
		bname1 = BoldOn & Printft3t.PadRight(22) & BoldOff
		addline("                                 Name of the Employer: " & bname1)

	End Sub
	Public Sub FormVA()

		' Error handling, the counter reset and the data loading follow the same order as in
		' FormV, so a failing step is again skipped and the remaining lines are still written.
		On Error Resume Next

		PSLines = 0
		count = 1
		countline = 0
		InitializeReport()


		_connection = New OleDb.OleDbConnection
		cmd = New OleDb.OleDbCommand
		_dataAdapter = New OleDb.OleDbDataAdapter
		_dataSet = New DataSet
		_bindingSource = New BindingSource
		_assessesCommand = New OleDb.OleDbCommand
		_assessesAdapter = New OleDb.OleDbDataAdapter
		_assessesDataSet = New DataSet
		_assessesBindingSource = New BindingSource

		_connection.Close()
		' open connection
		_connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
		_connection.Open()
		cmd = New OleDb.OleDbCommand
		cmd.Connection = _connection


		cmd.CommandText = "select * from Employer"
		cmd.ExecuteNonQuery()
		_dataAdapter.SelectCommand = cmd
		_dataAdapter.Fill(_dataSet, "Employer")

		_bindingSource.DataSource = _dataSet
		_bindingSource.DataMember = "Employer"

		addtoplines(PSTop, str, PSLines, pstopm)

		Dim a1 As String = "", a2 As String = "", a3 As String = ""

		MainRepHead("FORM 5-A", True)
		addline(BoldOn & padcentre("Return of tax payable by an emplooyer under sub-section(1) of section 6 of the", 78) & BoldOff)
		addline(BoldOn & padcentre("Gujarat Tax on Profession, trades, Callings and Employments Act, 1976.", 78) & BoldOff)
		addline(" ")
		addline(BoldOn & padcentre("[See rule 11(2)]", 78) & BoldOff)
		' FinancialYear is printed as the year in "ending on 31st March". PadRight(4) gives a slot
		' of at least four characters and leaves a longer value whole.
		bname = FinancialYear
		bname = BoldOn & bname.PadRight(4) & BoldOff
		addline("Return of tax payable for the Year ending on 31st March " & bname)
		addline(" ")
		' The name and address are read from the first Employer row and split into 40-character
		' pieces exactly as in FormV.
		bname = _dataSet.Tables(0).Rows(0).Item("ApplNm")
		bname = BoldOn & bname.PadRight(47) & BoldOff
		addline("Name of the Employer         : " & bname)
		addline(" ")
		bname = _dataSet.Tables(0).Rows(0).Item("BAdd")

		If bname.Length <= 40 Or bname.Length > 40 Then a1 = Mid(bname, 1, 40)
		If bname.Length >= 41 Then a2 = Mid(bname, 41, 40)
		If bname.Length >= 81 Then a3 = Mid(bname, 81, 40)


		bname = BoldOn & UnderlineOn & a1.PadRight(47) & UnderlineOff & BoldOff
		addline("Address                      : " & bname)
		bname = BoldOn & UnderlineOn & a2.PadRight(47) & UnderlineOff & BoldOff
		addline("                               " & bname)
		bname = BoldOn & UnderlineOn & a3.PadRight(47) & UnderlineOff & BoldOff
		addline("                               " & bname)
		addline(" ")
		bname = BoldOn & bname.PadRight(18) & BoldOff
		addline("Registration Certificate No. :" & bname)
		addline(" ")
		addline(" ")
		addline("Details of employees during the Year, in respect of whom tax is  payable  are")
		addline("as under :")
		addline(" ")
		addline("I. Details for tax calculation for tax  payable  in  respect of  salaries  for")
		bname = FinancialYear
		bname = BoldOn & bname.PadRight(4) & BoldOff
		addline("   Year ending on 31st March " & bname)
		addline(" ")
		' The annual table adds a column for the number of months, and column 7 is labelled as the
		' product of columns 4, 5 and 6. For example, 10 employees at Rs.20 for 12 months gives 10
		' x 20 x 12 = 2400. Only the labels and rates are printed here, and the count cells stay
		' empty.
		addline("+-------------+---------+----------+----------+--------+----------+-----------+")
		addline("|Employees    |   No. of|    No. of|    No. of| Rate of|    No. or|      Total|")
		addline("|whose monthly|Employees| Employees| Employees| tax per| months to|  amount of|")
		addline("|salaries or  |         |  for whom|in respect|   month| which the|        tax|")
		addline("|wages are    |         | no tax is|   of whom|     per|   rate of|   deducted|")
		addline("|             |         |   payable|    tax is|employee|    tax is| during the|")
		addline("|             |         |     under|   payable|        |applicable| year under|")
		addline("|             |         |    second|          |        |          | return i.e|")
		addline("|             |         |proviso to|   (2-3)  |        |          |           |")
		addline("|             |         |   Sec 0.4|          |        |          |(4 X 5 X 6)|")
		addline("|             |         |          |          |        |          |           |")
		addline("|    1        |    2    |     3    |     4    |    5   |     6    |     7     |")
		addline("+-------------+---------+----------+----------+--------+----------+-----------+")
		addline("|             |         |          |          |        |          |           |")
		' The monthly rates Rs.20, Rs.40, Rs.60 and Rs.80 are printed as fixed text beside the
		' four salary bands, rising by 20 per band.
		addline("|i) Rs.3000 or|         |          |          |Rs.20   |          |           |")
		addline("|more but less|         |          |          |per     |          |           |")
		addline("|than Rs.6000 |         |          |          |month   |          |           |")
		addline("|             |         |          |          |        |          |           |")
		addline("|ii) Rs.6000  |         |          |          |Rs.40   |          |           |")
		addline("|or more but  |         |          |          |per     |          |           |")
		addline("|less than    |         |          |          |month   |          |           |")
		addline("|Rs. 9000     |         |          |          |        |          |           |")
		addline("|             |         |          |          |        |          |           |")
		addline("|iii) Rs.9000 |         |          |          |Rs.60   |          |           |")
		addline("|or more but  |         |          |          |per     |          |           |")
		addline("|less than    |         |          |          |month   |          |           |")
		addline("|Rs. 12000    |         |          |          |        |          |           |")
		addline("|             |         |          |          |        |          |           |")
		addline("|iv) Rs.12000 |         |          |          |Rs.80   |          |           |")
		addline("|             |         |          |          |        |          |           |")
		addline("+-------------+---------+----------+----------+--------+----------+-----------+")
		addline("|                                        A. Total of Column 7 Rs.             |")
		addline("+-----------------------------------------------------------------------------+")
		' The page break moves the Part II arrears table to a new page.
		putpagebreak()
		addline("II. Details employees in respect of whom tax is payable at the  enhanced  rate")
		addline("    for the previous  year on  account of arrears paid during  the year  under")
		addline("    return.")
		addline(" ")
		addline("+-------------+-----------+------------+------------+------------+------------+")
		addline("|       No. of| Payable on| Rate of Tax|  Difference|No.of months|  Additional|")
		addline("|    Employees| account of|at Which tax|     of rate|   for which|tax  payable|")
		addline("| (to be shown| payment of|    was paid|            |  arrears is|(Col.1,Col.4|")
		addline("|   separately|    arrears|  previously|            |        paid|      Col.5)|")
		addline("|for different|           |            |            |            |            |")
		addline("|     rates of|           |            |            |            |            |")
		addline("|difference in|           |            |            |            |            |")
		addline("|      Col. 4)|           |            |    (2-3)   |            |            |")
		addline("|             |           |            |            |            |            |")
		addline("|     1       |    2      |     3      |      4     |      5     |      6     |")
		addline("+-------------+-----------+------------+------------+------------+------------+")
		' Column 5 of the arrears table carries fixed amounts from Rs. 5 to Rs. 20 in steps of 5,
		' one per row. The other cells are left blank.
		addline("|             |           |            |            |            |            |")
		addline("|             |           |            |            |     Rs.  5 |            |")
		addline("|             |           |            |            |     Rs. 10 |            |")
		addline("|             |           |            |            |     Rs. 15 |            |")
		addline("|             |           |            |            |     Rs. 20 |            |")
		addline("+-------------+-----------+------------+------------+------------+------------+")
		addline("|                                        B. Total of Column 6 Rs.             |")
		addline("+-----------------------------------------------------------------------------+")
		addline("                           Total for payable i.e. Total A & B Rs.")
		addline(" ")
		addline(" ")
		addline("Add. :- Simple interest payable (if any)")
		addline("on the above amount at two per cent  per")
		addline("month or part thereof (vide section 9(2)")
		addline("of the Act)")
		addline("                                                              Rs.")
		addline("                               Total tax and interest payable Rs.")
		addline(" ")
		addline(" ")
		addline("Details of amount paid")
		addline(" ")
		' The payment table is framed by rules from "-".PadRight(78, "-"c), which extends a single
		' dash to 78 characters.
		addline("-".PadRight(78, "-"c))
		addline("Sr.  Month             Chalan No.           Date of Payment        Amount Paid")
		addline("-".PadRight(78, "-"c))
		' The twelve rows run from April to March, the order of a year ending on 31st March as
		' named in the heading. The chalan, date and amount columns are left blank.
		addline(" 1   April")
		addline(" 2   May")
		addline(" 3   June")
		addline(" 4   July")
		addline(" 5   August")
		addline(" 6   September")
		addline(" 7   October")
		addline(" 8   November")
		addline(" 9   December")
		addline("10   January")
		addline("11   February")
		addline("12   March")
		addline("-".PadRight(78, "-"c))
		addline("                                                        Total Rs.                ")
		addline(" ")
		addline(" ")
		' The asterisk in this paragraph refers to the strike-out note written as the last line of
		' the form.
		addline("         Chalan in respect of 11 months i.e. April 20___ to February 20___ are")
		addline("*already furnished/not furnished to the Profession Tax Officer _______________")
		addline("within the prescribed time and the chalan for the month  of  March  20_____ is")
		addline("enclosed with this return.")
		addline(" ")
		' A second page break puts the certification and signature block on its own page.
		putpagebreak()
		addline("         I, certify that all the employees who are liable to pay the tax in my")
		addline("employ during the period of return have been covered by the  foregoing  parti-")
		addline("culars. I  also  certify that the  necessary  revision in the  amount  of  tax")
		addline("deductable from the salary or wages of the employees on  account of  variation")
		addline("in the salary or wages earned by them had been made where necessary.")
		addline(" ")
		bname = BoldOn & bname.PadRight(25) & BoldOff
		addline("         I, Shri " & bname & "  solemny  declare  that  the  above")
		addline("statements are true to the best of my knowledge and belief.")
		addline(" ")
		addline(" ")
		bname = BoldOn & Printft2t.PadRight(15) & BoldOff
		addline("Place  : " & bname & "                    Signature: ______________________")
		addline(" ")
		bname = BoldOn & Printft1t.PadRight(15) & BoldOff
		bname1 = BoldOn & Printft4t.PadRight(22) & BoldOff
		addline("Date   : " & bname & "                       Status: " & bname1)
		addline(" ")
		bname1 = BoldOn & Printft3t.PadRight(22) & BoldOff
		addline("                                 Name of the Employer: " & bname1)
		' The closing rule separates the signature block from the footnote that explains the
		' asterisk used in the chalan paragraph.
		addline("-".PadRight(78, "-"c))
		addline("* Strike out which is not applicable.")

	End Sub

End Class
