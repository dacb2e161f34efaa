' Prints two professional tax returns for an employer as fixed-width text lines: a monthly form
' and a yearly form. Each line goes through addline, and emphasised values are wrapped in the
' BoldOn/BoldOff and UnderlineOn/UnderlineOff codes. Both methods take the same path. They reset
' the shared line counters and call Initialize, open Assesses_master.mdb in the folder built from
' StrDataDir, FinancialYear and DealerID, and load the Employer table into _dataSet. They then
' read the employer name and address from its first row. The rest is fixed form text with blank
' table cells for hand entry, plus signature fields taken from Printft1t to Printft4t, which these
' methods only read.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Emits the monthly return headed "FORM 5". The counters are reset and Initialize runs before
    ''' any line is added, and addtoplines runs before MainRepHead, so the heading follows whatever
    ''' top lines addtoplines places. Because of On Error Resume Next, a failed open or an empty
    ''' Employer table does not stop the method. The failing statement is skipped, and the form is
    ''' still printed with whatever values bname already held.
    ''' </summary>
    Public Sub FormV()
        On Error Resume Next
        Dim badd3 As String = "", badd2 As String = "", badd1 As String = ""
        ' PSLines, count and countline are class-level counters shared with the other printing
        ' helpers. Setting them here restarts the line and page tally for this report; otherwise
        ' it would carry on from the previous one.
        PSLines = 0 : count = 1 : countline = 0
        Initialize()
        ' New objects are built on every call, so _dataSet starts empty. A second Fill into a
        ' reused dataset would add rows to the existing Employer table instead of replacing them.
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        ' Closing a connection that was never opened has no effect. ConnectionString can only be
        ' assigned while the connection is closed.
        _connection.Close()

        ' The path is StrDataDir, then "\Data\", the financial year folder, the dealer folder and
        ' finally Assesses_master.mdb. A different FinancialYear or DealerID therefore reads a
        ' different employer database.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from Employer"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        ' The fresh dataset holds only the "Employer" table after this Fill, which is why later
        ' code can address it as Tables(0).
        _adapter.Fill(_dataSet, "Employer")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Employer"

        addtoplines(PSTop, str, PSLines, pstopm)


        ' The second argument is passed as True for both forms in this class. The form title given
        ' here is the only difference between the two headings.
        MainRepHead("FORM 5", True)

        ' padcentre centres the text in a 78-character field, matching the width of the fixed text
        ' lines below.
        addline(BoldOn & (padcentre("Return of tax payable by an emplooyer under sub-section(1) of section 6 of the", 78)) & BoldOff)
        addline(BoldOn & (padcentre("Gujarat Tax on Profession, trades, Callings and Employments Act, 1976.", 78)) & BoldOff)
        addline(" ")

        addline(BoldOn & (padcentre("[See rule 11]", 78)) & BoldOff)

        ' bname is not declared in this method, so this line prints whatever value the class
        ' member held when FormV was called. PadRight(12) adds spaces up to 12 characters and
        ' leaves a longer value unchanged.
        bname = BoldOn & bname.PadRight(12) & BoldOff
        addline("Return of tax payable for the month ending on " & bname)
        addline(" ")
        addline(" ")
        ' Only the first Employer row is used. If the table has several rows, the others are
        ' ignored. If it has none, the Rows(0) lookup fails and this assignment is skipped.
        bname = _dataSet.Tables(0).Rows(0)("ApplNm")
        bname = BoldOn & (bname.PadRight(47)) & BoldOff
        addline("Name of the Employer         : " & bname)
        addline(" ")


        bname = _dataSet.Tables(0).Rows(0)("BAdd")
        ' The address is cut into three 40-character pieces. The first test holds for any length,
        ' so badd1 always gets characters 1 to 40. For a 95-character address, badd1 holds 1 to
        ' 40, badd2 holds 41 to 80 and badd3 holds 81 to 95. Anything beyond character 120 is not
        ' printed.
        If (bname.Length <= 40) Or (bname.Length > 40) Then badd1 = Mid(bname, 1, 40)
        If (bname.Length > 40) Then badd2 = Mid(bname, 41, 40)
        If (bname.Length > 80) Then badd3 = Mid(bname, 81, 40)

        ' Each piece is padded to 47 characters before underlining. An empty badd2 or badd3 still
        ' prints as a full-width underlined blank, which leaves room to write on the printed form.
        bname = BoldOn & UnderlineOn & badd1.PadRight(47) & UnderlineOff & BoldOff
        addline("Address                      : " & bname)
        bname = BoldOn & UnderlineOn & badd2.PadRight(47) & UnderlineOff & BoldOff
        addline("                               " & bname)
        bname = BoldOn & UnderlineOn & badd3.PadRight(47) & UnderlineOff & BoldOff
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
        ' Each rule line and row in the table is 79 characters wide, with columns of 13, 11, 12,
        ' 12, 12 and 12 characters between the plus signs. Every row added below must keep the
        ' vertical bars at the same positions.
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
        ' The three salary slabs only label the rows. The count, rate and amount cells are left
        ' blank to be filled in by hand.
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
        ' The "A" total line is referred to again below, where A and B are added together.
        addline("|                                        A. Total of Column 6 Rs.             |")
        addline("+-----------------------------------------------------------------------------+")
        ' putpagebreak starts section II on a new page, so the arrears table is not split from its
        ' heading.
        putpagebreak("")

        addline("II. Details employees in respect of whom tax is payable at the  enhanced  rate")
        addline("    for the previous  period on  account of arrears  salaries  or  wages  paid")
        addline("    during the month")
        addline(" ")
        ' This table uses the same 79-character column layout as section I. Its data rows are
        ' blank.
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
        ' The total, interest and final amount lines give only labels. No figures are computed
        ' here.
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

        ' bname and bname1 are padded to 15 and 12 characters, which keeps the "Date" label at a
        ' fixed column whatever the values hold.
        addline("Amount paid under Chalan No. " & bname & " Date " & bname1)

        addline(" ")

        ' This certificate paragraph is printed word for word in both forms. A change to one
        ' should be copied to the other.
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


        ' Printft2t fills the Place field. Padding it to 15 characters keeps the "Signature" label
        ' in the same column for any shorter value.
        bname = BoldOn & Printft2t.PadRight(15) & BoldOff
        addline("Place  : " & bname & "                    Signature: ______________________")
        addline(" ")

        ' Printft1t fills the Date field and Printft4t fills the Status field on the same line.
        ' The different pad widths keep "Status:" aligned with the labels above.
        bname = BoldOn & Printft1t.PadRight(15) & BoldOff
        bname1 = BoldOn & Printft4t.PadRight(22) & BoldOff

        addline("Date   : " & bname & "                       Status: " & bname1)
        addline(" ")

        ' Printft3t is printed as the employer name in the signature block, separately from the
        ' ApplNm value shown at the top of the form.
        bname1 = BoldOn & Printft3t.PadRight(22) & BoldOff
        addline("                                 Name of the Employer: " & bname1)
    End Sub

    ''' <summary>
    ''' Emits the yearly return headed "FORM 5-A". It uses the same database load, address splitting
    ''' and signature block as FormV, but prints the year ending in March and adds a month-by-month
    ''' payment table. The steps are in the same order, and the same error handling lets the method
    ''' keep going past any statement that fails.
    ''' </summary>
    Public Sub FormVA()
        On Error Resume Next
        Dim badd3 As String = "", badd2 As String = "", badd1 As String = ""
        ' The shared counters are reset here as well, so this form's line count starts from zero
        ' even if FormV ran just before.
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

        ' FinancialYear selects the data folder here and is also printed below as the year of the
        ' return, so both always refer to the same year.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from Employer"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "Employer")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Employer"

        addtoplines(PSTop, str, PSLines, pstopm)


        ' Only the title and the rule reference in the heading differ from the monthly form.
        MainRepHead("FORM 5-A", True)

        addline(BoldOn & (padcentre("Return of tax payable by an emplooyer under sub-section(1) of section 6 of the", 78)) & BoldOff)
        addline(BoldOn & (padcentre("Gujarat Tax on Profession, trades, Callings and Employments Act, 1976.", 78)) & BoldOff)
        addline(" ")

        addline(BoldOn & (padcentre("[See rule 11(2)]", 78)) & BoldOff)

        bname = FinancialYear
        ' PadRight(4) prints a value of four or more characters as it is. A shorter FinancialYear
        ' is followed by spaces up to four characters.
        bname = BoldOn & bname.PadRight(4) & BoldOff
        addline("Return of tax payable for the Year ending on 31st March " & bname)
        addline(" ")

        bname = _dataSet.Tables(0).Rows(0)("ApplNm")
        bname = BoldOn & (bname.PadRight(47)) & BoldOff
        addline("Name of the Employer         : " & bname)
        addline(" ")

        bname = _dataSet.Tables(0).Rows(0)("BAdd")
        ' The address is split the same way as in FormV: badd1 always gets characters 1 to 40, and
        ' later pieces are set only when the address is long enough.
        If (bname.Length <= 40) Or (bname.Length > 40) Then badd1 = Mid(bname, 1, 40)
        If (bname.Length > 40) Then badd2 = Mid(bname, 41, 40)
        If (bname.Length > 80) Then badd3 = Mid(bname, 81, 40)

        bname = BoldOn & UnderlineOn & badd1.PadRight(47) & UnderlineOff & BoldOff
        addline("Address                      : " & bname)
        bname = BoldOn & UnderlineOn & badd2.PadRight(47) & UnderlineOff & BoldOff
        addline("                               " & bname)
        bname = BoldOn & UnderlineOn & badd3.PadRight(47) & UnderlineOff & BoldOff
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
        ' This table has seven columns (13, 9, 10, 10, 8, 10 and 11 characters wide), still within
        ' the same 79-character line.
        addline("+-------------+---------+----------+----------+--------+----------+-----------+")
        addline("|Employees    |   No. of|    No. of|    No. of| Rate of|    No. or|      Total|")
        addline("|whose monthly|Employees| Employees| Employees| tax per| months to|  amount of|")
        addline("|salaries or  |         |  for whom|in respect|   month| which the|        tax|")
        addline("|wages are    |         | no tax is|   of whom|     per|   rate of|   deducted|")
        addline("|             |         |   payable|    tax is|employee|    tax is| during the|")
        addline("|             |         |     under|   payable|        |applicable| year under|")
        addline("|             |         |    second|          |        |          | return i.e|")
        addline("|             |         |proviso to|   (2-3)  |        |          |           |")
        ' Column 7 is defined by the printed text as column 4 times column 5 times column 6. For
        ' example, 10 taxable employees at Rs.40 per month for 12 months give 10 × 40 × 12 = 4800
        ' in column 7.
        addline("|             |         |   Sec 0.4|          |        |          |(4 X 5 X 6)|")
        addline("|             |         |          |          |        |          |           |")
        addline("|    1        |    2    |     3    |     4    |    5   |     6    |     7     |")
        addline("+-------------+---------+----------+----------+--------+----------+-----------+")
        addline("|             |         |          |          |        |          |           |")
        ' Unlike the monthly form, the rate column is pre-printed for each slab: Rs.20, 40, 60 and
        ' 80 per month. Only the counts, months and totals are left for hand entry.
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
        ' Section II is moved to a new page, as in the monthly form.
        putpagebreak("")

        addline("II. Details employees in respect of whom tax is payable at the  enhanced  rate")
        addline("    for the previous  year on  account of arrears paid during  the year  under")
        addline("    return.")
        addline(" ")
        ' This arrears table keeps the six-column layout of the monthly form. The header text
        ' explains the grouping for Form 5-A, and four rows carry pre-printed amounts of Rs.5 to
        ' Rs.20.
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
        ' "-".PadRight(78, "-"c) produces a rule of exactly 78 dashes, matching the 78-character
        ' text width.
        addline("-".PadRight(78, "-"c))
        addline("Sr.  Month             Chalan No.           Date of Payment        Amount Paid")
        addline("-".PadRight(78, "-"c))
        ' One row is printed for each month from April to March, in the order of a year ending in
        ' March. The challan, date and amount columns are left blank.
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
        ' The year digits in this paragraph are left as underscores to be written in by hand, not
        ' filled from FinancialYear.
        addline("         Chalan in respect of 11 months i.e. April 20___ to February 20___ are")
        ' The leading asterisk marks the choice between the two wordings. The footnote printed at
        ' the end of the form explains it.
        addline("*already furnished/not furnished to the Profession Tax Officer _______________")
        addline("within the prescribed time and the chalan for the month  of  March  20_____ is")
        addline("enclosed with this return.")
        addline(" ")
        ' The declaration and signature block start on a new page, so they are never split across
        ' the payment table.
        putpagebreak("")
        addline("         I, certify that all the employees who are liable to pay the tax in my")
        addline("employ during the period of return have been covered by the  foregoing  parti-")
        addline("culars. I  also  certify that the  necessary  revision in the  amount  of  tax")
        addline("deductable from the salary or wages of the employees on  account of  variation")
        addline("in the salary or wages earned by them had been made where necessary.")
        addline(" ")

        ' The declarant's name slot is padded to 25 characters, which keeps the rest of the
        ' sentence on the same line.
        bname = BoldOn & bname.PadRight(25) & BoldOff
        addline("         I, Shri " & bname & "  solemny  declare  that  the  above")
        addline("statements are true to the best of my knowledge and belief.")
        addline(" ")
        addline(" ")


        ' The signature block uses the same Printft fields and padding as FormV, so both forms
        ' print these details in identical positions.
        bname = BoldOn & Printft2t.PadRight(15) & BoldOff
        addline("Place  : " & bname & "                    Signature: ______________________")
        addline(" ")

        bname = BoldOn & Printft1t.PadRight(15) & BoldOff
        bname1 = BoldOn & Printft4t.PadRight(22) & BoldOff

        addline("Date   : " & bname & "                       Status: " & bname1)
        addline(" ")

        bname1 = BoldOn & Printft3t.PadRight(22) & BoldOff
        addline("                                 Name of the Employer: " & bname1)
        ' The closing rule separates the signature block from the footnote for the asterisk used
        ' in the challan paragraph.
        addline("-".PadRight(78, "-"c))
        addline("* Strike out which is not applicable.")
    End Sub

End Class
