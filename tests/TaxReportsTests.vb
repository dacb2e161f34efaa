' Tests for the text-mode return printer, run against one dealer's Access databases.
' TaxReportsData is an xUnit class fixture, so all tests in the class share one temporary folder,
' one set of databases and one ReturnPrinter. TaxReportsTests builds a new instance for each test.
' Its constructor resets the printer fields the tests change and switches the thread culture, and
' Dispose restores that culture. Each test calls one report routine, filters the printer's str
' buffer with Text, finds lines by content with LineWith, and compares exact padded text, so
' column widths and offsets between lines matter.
Imports System.Data.OleDb
Imports System.Globalization
Imports System.IO
Imports System.Threading
Imports Xunit

''' <summary>
''' A dealer's databases made as MelviZa makes them (Database.DataDef.UpdateTable, MASTDATA and
''' DEALDATA from the empty db1.mdb template), with one return period of data: April 2010.
''' </summary>
Public Class TaxReportsData
    Implements IDisposable

    ''' <summary>
    ''' Unique temporary folder holding the template file and the Data tree; every connection string
    ''' and the printer's StrDataDir are built from it.
    ''' </summary>
    Public ReadOnly Root As String
    ''' <summary>MelviZa keeps one engine for the whole run: Class1's Shared cls2.</summary>
    Public ReadOnly Cls2 As New TaxReports.ReturnPrinter

    ''' <summary>
    ''' Runs once for the test class: builds the master and dealer databases, then fills them with
    ''' one dealer's rows for two return periods.
    ''' </summary>
    Public Sub New()
        Root = Path.Combine(Path.GetTempPath(), "taxreports-" & Guid.NewGuid().ToString("N"))
        ' The leaf folder matches the year 2010 and the assessesid and DealerID "7" used below;
        ' the dealer database is opened from this folder.
        Directory.CreateDirectory(Path.Combine(Root, "Data", "2010", "7"))
        File.WriteAllBytes(Path.Combine(Root, "db1.mdb"), New Byte() {})
        ' Two DataDef instances are used: the first builds the master tables under Data, the
        ' second the dealer tables in the year\dealer folder. The masters are built first.
        Dim dbcl As New Database.DataDef
        dbcl.StrDataDir = Root
        dbcl.yr = "2010"
        dbcl.StrPath = Root & "\Data"
        dbcl.Lent = 0
        dbcl.UpdateTable("MASTDATA")
        dbcl = New Database.DataDef
        dbcl.StrDataDir = Root
        dbcl.yr = "2010"
        dbcl.StrPath = Root & "\Data\2010\7"
        dbcl.Lent = 0
        dbcl.UpdateTable("DEALDATA")

        ' Opens the Assesses_master.mdb that the DEALDATA update created in the dealer folder;
        ' every dealer row below goes into it.
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Root & "\Data\2010\7\Assesses_master.mdb")
            cn.Open()
            Exec(cn, "insert into assesses_master ([assessesid],[rbfno],[building],[rsl],[alw],[postoffice],[taluka],[city],[district],[pincode],[bname],[panno],[tinno],[cstno],[juris],[status],[MunicNo],[ceregno],[regno],[enroll],[type]) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)",
                 "7", "12", "Shanti Bhavan", "Relief Road", "Kalupur", "Kalupur PO", "Ahmedabad City", "Ahmedabad", "Ahmedabad", "380001", "Navrang Traders", "AAAPN1234K", "24071234567", "24571234567", "Ghatak 7", "1", "", "", "", "", "Monthly")
            Exec(cn, "insert into owner ([ownerid],[assessesid],[oname],[ofname],[dob],[place],[status],[MunicNo]) values (?,?,?,?,?,?,?,?)",
                 1, "7", "Ramesh Patel", "Kanti Patel", "05/11/1960", "Surat", "Proprietor", "")
            ' Period gid 1 has no return date or acknowledgement and prints as the Original
            ' return; gid 2 has both and prints as Revised. Challan1Index 0 or 1 selects which
            ' period is printed.
            Exec(cn, "insert into general1 ([assessesid],[gid],[fromdat],[todat],[datereturn],[acknledgeno],[place]) values (?,?,?,?,?,?,?)",
                 "7", "1", "01/04/2010", "30/04/2010", "", "", "Ahmedabad")
            Exec(cn, "insert into general1 ([assessesid],[gid],[fromdat],[todat],[datereturn],[acknledgeno],[place]) values (?,?,?,?,?,?,?)",
                 "7", "2", "01/05/2010", "31/05/2010", "20/06/2010", "ACK-55", "Ahmedabad")
            ' Part6 payment rows, one per period. The first period's challan is "0", so its
            ' printed challans come from the challan table. The second period has no challan rows,
            ' so Report201 prints this row (C-201, 980) in their place.
            Exec(cn, "insert into part6 ([assessesid],[p1id],[fromdat],[todat],[val1],[val2],[val3],[total],[challan],[dateofpay],[bnkamt],[val24]) values (?,?,?,?,?,?,?,?,?,?,?,?)",
                 "7", "1", "01/04/2010", "30/04/2010", 0, 0, 0, 0, "0", "", "0", 0)
            Exec(cn, "insert into part6 ([assessesid],[p1id],[fromdat],[todat],[val1],[val2],[val3],[total],[challan],[dateofpay],[bnkamt],[val24]) values (?,?,?,?,?,?,?,?,?,?,?,?)",
                 "7", "2", "01/05/2010", "31/05/2010", 0, 0, 0, 0, "C-201", "12/06/2010", "Union Bank", 980)
            ' Two challans for the first period: 1250 + 3500 = 4750, the total Report201 prints in
            ' figures and in words.
            Exec(cn, "insert into challan ([challanid],[assessesid],[fromdate],[todate],[total],[challanno],[bankname],[date]) values (?,?,?,?,?,?,?,?)",
                 "1", "7", "01/04/2010", "30/04/2010", 1250.0, "C-101", "State Bank", "10/05/2010")
            Exec(cn, "insert into challan ([challanid],[assessesid],[fromdate],[todate],[total],[challanno],[bankname],[date]) values (?,?,?,?,?,?,?,?)",
                 "2", "7", "01/04/2010", "30/04/2010", 3500.0, "C-102", "Dena Bank", "15/05/2010")
            Exec(cn, "insert into ret3B ([Assessesid],[3Bid],[fdate],[tdate],[grstosales],[nettxpay],[monthid]) values (?,?,?,?,?,?,?)",
                 "7", "1", "01/04/2010", "30/04/2010", 100000.0, 2345.5, 4)
            ' Unlike the text dates above, the CST challan dates are Date values. New Date(2010,
            ' 5, 12) is 12 May, which the report prints as 12/05/2010.
            Exec(cn, "insert into CSTChallan ([TABID],[FROMDATE],[TODATE],[CHLNO],[CHLDATE],[SUBDATE],[CHLAMT],[BNKNAME],[BRCHNAME],[CHLPRD]) values (?,?,?,?,?,?,?,?,?,?)",
                 1, "01/04/2010", "30/04/2010", "CST-9", New Date(2010, 5, 12), New Date(2010, 5, 14), 2345.5, "Bank of Baroda", "Kalupur", 4)
            ' Audit rows as MelviZa's AuditForm keeps them: Flg names the row, GEN25 and GEN26 carry
            ' the auditor's name and membership number.
            Dim id As Integer = 0
            ' Each row is Flg, Amt1, Txt1 and is inserted with sequential Ids 1 to 5. P16C's text
            ' is printed as the service tax number, and the empty P16D is printed as "NA".
            For Each row In {New Object() {"GEN1", 0, ""}, New Object() {"GEN25", 0, "A Kumar"}, New Object() {"GEN26", 0, "1234"},
                             New Object() {"P16C", 0, "ST-778"}, New Object() {"P16D", 0, ""}}
                id += 1
                Exec(cn, "insert into Audit ([Id],[Flg],[Amt1],[Amt2],[Amt3],[Txt1]) values (?,?,?,?,?,?)", id, row(0), row(1), 0, 0, row(2))
            Next
        End Using
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Root & "\Data\Masters.mdb")
            cn.Open()
            ' HDFT "YES" turns on the auditor's footer checked in the AUDITC test; the name
            ' matches the GEN25 audit row.
            Exec(cn, "insert into ADTRDET ([TabId],[NAME],[HDFT],[LPADMRGN]) values (?,?,?,?)", 1, "A Kumar", "YES", 0)
        End Using
    End Sub

    ''' <summary>
    ''' OleDb binds "?" markers by position, not by name, so the values must follow the column
    ''' list's order exactly. Each value is added with its runtime type, so a Double, Integer or
    ''' Date keeps that type.
    ''' </summary>
    Private Shared Sub Exec(cn As OleDbConnection, sql As String, ParamArray vals() As Object)
        Using c As New OleDbCommand(sql, cn)
            For Each v In vals
                c.Parameters.AddWithValue("?", v)
            Next
            c.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Removes the whole temporary tree. Errors, such as a database file still held open, are
    ''' swallowed so teardown never fails a test.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Try
            Directory.Delete(Root, True)
        Catch
        End Try
    End Sub
End Class

''' <summary>
''' The print engine as MelviZa drives Class1.cls2: the fields SetVarForClsDll sets, the dealer id
''' (Assesses), then a report routine; the report is the lines in str.
''' </summary>
Public Class TaxReportsTests
    Implements IClassFixture(Of TaxReportsData), IDisposable

    ''' <summary>
    ''' Shared fixture: rows inserted by one test stay visible to the tests that run after it.
    ''' </summary>
    Private ReadOnly data As TaxReportsData
    Private ReadOnly cls2 As TaxReports.ReturnPrinter
    ''' <summary>
    ''' Captured before the constructor changes the culture, so Dispose can put back the runner's
    ''' own culture.
    ''' </summary>
    Private ReadOnly culture As CultureInfo = Thread.CurrentThread.CurrentCulture

    ''' <summary>
    ''' xUnit creates this class once per test. Resetting every field here undoes changes made by an
    ''' earlier test (month, challan index, report flag, audit mode) on the printer the tests share.
    ''' </summary>
    Public Sub New(d As TaxReportsData)
        data = d
        cls2 = d.Cls2
        ' StartFrm sets the user's short date format to MM/dd/yyyy before anything is printed.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        ' A page length of 72 lines with zero top margins; the page-break and form-feed positions
        ' the tests expect depend on these values.
        cls2.pagespagel = 72
        cls2.retgrdVis = False
        cls2.PSLines = 0
        cls2.StrDataDir = data.Root
        cls2.FinancialYear = "2010"
        cls2.PSTop = 0
        cls2.pstopm = 0
        cls2.PrintfRd1c = True
        cls2.PrintfRd2c = False
        cls2.PrintfRd3c = False
        cls2.PrintfC1t = "April"
        cls2.Challan1Index = 0
        cls2.Printft1t = "30/06/2010"
        cls2.Printft2t = "Ahmedabad"
        cls2.Printft3t = "Ramesh Patel"
        cls2.Printft4t = "Proprietor"
        cls2.IsPrd5Active = True
        cls2.PageBreakFlag = "TRUE"
        cls2.PFlagRep = "Form201"
        cls2.AdtReport = False
        cls2.AdtOptFlag = 0
        cls2.DealerID = "7"
    End Sub

    ''' <summary>The lines of str. DataDef makes setup.mdb's codes table empty, so they carry no printer codes.</summary>
    Private Function Text() As String()
        ' Slots of str that were never filled are Nothing, so they are dropped before the text is
        ' searched.
        Return cls2.str.Where(Function(l) l IsNot Nothing).ToArray()
    End Function

    ''' <summary>
    ''' Returns the index of the first line containing part, or -1 if there is none. Tests then read
    ''' neighbouring lines by offset from it, and a -1 result makes those reads fail.
    ''' </summary>
    Private Shared Function LineWith(lines As String(), part As String) As Integer
        Return Array.FindIndex(lines, Function(l) l.Contains(part))
    End Function

    <Fact>
    Public Sub Report101_PrintsTheApplicationFromTheDealerAndOwnerRows()
        cls2.report101()
        Dim t = Text()
        Dim i = LineWith(t, "01.  NAME OF BUSINESS FOR WHICH APPLICATION IS MADE:")
        ' The business name sits two lines below its caption, indented five spaces and padded to
        ' 50 characters.
        Assert.Equal("     " & "Navrang Traders".PadRight(50), t(i + 2))
        Assert.Contains("(a)  Income Tax Permanent Account Number (PAN) : AAAPN1234K", t(i + 4))
        Assert.Contains("Shri/Smt/Kum.               : Ramesh Patel", t(LineWith(t, "Shri/Smt/Kum.")))
        Assert.Contains("Date of Birth               : 05/11/1960   Place  : Surat", t(LineWith(t, "Date of Birth")))
        Assert.Equal("Ghatak 7".PadRight(56) & "|                   |", t(LineWith(t, "The Commercial Tax Officer,") + 1))
        ' Status code 1 ticks the first box only.
        Assert.Equal("     [ X ]    Sole Proprietorship        [   ]    Partnership", t(LineWith(t, "Sole Proprietorship")))
        ' The page ends with its number and a form feed.
        Dim pg = LineWith(t, "(1)")
        ' The line after the page number holds only a form feed (character 12), which ends the
        ' page.
        Assert.Equal(ChrW(12), t(pg + 1))
    End Sub

    <Fact>
    Public Sub Report201_ListsThePeriodsChallansWithTheTotalInWords()
        cls2.Report201()
        Dim t = Text()
        Assert.Contains("Registration No. : 24071234567         PAN NO. : AAAPN1234K", t(LineWith(t, "Registration No.")))
        Assert.Equal("Tax Period       : From 01/04/2010 To 30/04/2010", t(LineWith(t, "Tax Period")))
        Assert.EndsWith(":Original", t(LineWith(t, "Original/Revised")))
        Dim i = LineWith(t, "C-101")
        ' Challan number, date and bank are padded to 65 characters and the amount is
        ' right-aligned in 13, a 78-character line. Whole amounts print without decimals.
        Assert.Equal("C-101       10/05/2010   State Bank".PadRight(65) & "1250".PadLeft(13), t(i))
        Assert.Equal("C-102       15/05/2010   Dena Bank".PadRight(65) & "3500".PadLeft(13), t(i + 1))
        ' The total sits three lines below the first challan: 62 spaces plus 4750 right-aligned in
        ' 15 characters.
        Assert.Equal(Space(62) & "4750".PadLeft(15), t(i + 3))
        Assert.Equal("(in Words Four Thousand Seven Hundred Fifty Rupees Only)", t(i + 4))
    End Sub

    <Fact>
    Public Sub Report201_RevisedReturnWithOneChallanPrintsTheAcknowledgementAndThePaymentRow()
        ' Month May with index 1 selects period gid 2, the revised return with no challan rows.
        cls2.PrintfC1t = "May"
        cls2.Challan1Index = 1
        cls2.Report201()
        Dim t = Text()
        Assert.Equal("Tax Period       : From 01/05/2010 To 31/05/2010", t(LineWith(t, "Tax Period")))
        Assert.EndsWith(":Revised", t(LineWith(t, "Original/Revised")))
        Assert.EndsWith("Date of original return :20/06/2010", t(LineWith(t, "Date of original return")))
        Assert.EndsWith("Acknowledgement No.     :ACK-55    ", t(LineWith(t, "Acknowledgement No.")))
        ' No challan rows for May: the payment row of part6 stands for the challan, and no total in words.
        Assert.Equal("C-201       12/06/2010   Union Bank".PadRight(65) & "980".PadLeft(13), t(LineWith(t, "C-201")))
        ' -1 from LineWith shows no amount-in-words line was printed for this period.
        Assert.Equal(-1, LineWith(t, "in Words"))
    End Sub

    <Fact>
    Public Sub Report3B_PrintsTheCstReturnAndItsChallanWithPaiseInWords()
        cls2.report3B()
        Dim t = Text()
        Assert.Equal("[\/] Monthly Return", t(LineWith(t, "Monthly Return")))
        Assert.Equal("24071234567     24571234567       AAAPN1234K   From 01/04/2010   To 30/04/2010", t(LineWith(t, "From 01/04/2010")))
        Assert.EndsWith("     100000", t(LineWith(t, "1. Gross Turnover of Sales")))
        ' 2345.5 keeps its single decimal digit; only the last characters are compared, so the
        ' padding before them is not checked.
        Assert.EndsWith("     2345.5", t(LineWith(t, "9.  Net Tax Payable")))
        Dim i = LineWith(t, "CST-9")
        Assert.Equal("CST-9                12/05/2010      2345.5 14/05/2010 Bank of Baroda         ", t(i))
        ' The 50 paise of 2345.5 are spelled as "Fifty Paisa" after the rupees. Trim drops the
        ' line's surrounding padding.
        Assert.Equal("(In Words Two Thousand Three Hundred Fourty Five Rupees and Fifty Paisa)", t(i + 1).Trim())
    End Sub

    <Fact>
    Public Sub AuditMain_AuditC_PrintsStatementCSignedByTheAuditorWithHisFooter()
        ' PFlagRep selects statement C inside AuditMain, and AdtReport switches the printer to
        ' audit output.
        cls2.PFlagRep = "AUDITC"
        cls2.AdtReport = True
        cls2.AuditMain()
        Dim t = Text()
        Assert.Equal(Space(25) & "STATEMENT OF PARTICULARS - C", t(LineWith(t, "STATEMENT OF PARTICULARS")))
        Assert.Equal(Space(36) & "PART I               TIN : " & "24071234567".PadRight(15), t(LineWith(t, "PART I ")))
        Assert.Contains("(c)Service Tax Registration No(if any)                    : ST-778", t(LineWith(t, "(c)Service Tax")))
        ' P16D's empty text is printed as NA.
        Assert.Contains("(d)SSI No(if any)                                         : NA", t(LineWith(t, "(d)SSI No")))
        Assert.Contains("Name : A Kumar", t(LineWith(t, "Name : ")))
        ' AdtrDet's HdFt "YES" puts the auditor's footer at the foot of each page of the statement.
        Assert.Contains(padded("A Kumar     (M.No. 1234)"), t)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = culture
    End Sub

    Private Function padded(s As String) As String
        ' Centres s in 78 columns, the same width as the report's challan lines, so the expected
        ' footer matches the printed one character for character.
        Return cls2.padcentre(s, 78)
    End Function

    <Fact>
    Public Sub ConvAmtTxt_GroupsCroreLacThousandAndHundredAndSpellsASign()
        ' 12345678.05 splits into 1 crore, 23 lac, 45 thousand, 6 hundred and 78, with .05 as five
        ' paisa.
        Assert.Equal("One Crore Twenty Three Lac Fourty Five Thousand Six Hundred Seventy Eight Rupees and Five Paisa", cls2.ConvAmtTxt(12345678.05, True))
        Assert.Equal("minus Two Hundred Fifty Rupees and Seventy Five Paisa", cls2.ConvAmtTxt(-250.75, True))
        ' An exact amount with no paise ends with "Rupees Only" instead of a paisa part.
        Assert.Equal("One Lac Rupees Only", cls2.ConvAmtTxt(100000, True))
    End Sub

    <Fact>
    Public Sub Retmdy_TurnsTheDayFirstDateIntoTheMonthFirstFormatInForce()
        ' MelviZa's audit and year-summary screens hand dd/MM/yyyy text to retmdy and read the
        ' result as a date.
        Assert.Equal(New Date(2010, 12, 25), CDate(cls2.retmdy("25/12/2010")))
        ' A day of 05 is the case that proves the swap: if the text stayed day-first, the en-US
        ' culture set in the constructor would read it as May 11.
        Assert.Equal(New Date(2008, 11, 5), CDate(cls2.retmdy("05/11/2008")))
    End Sub
    <Fact>
    Public Sub Assmentrep_PrintsTheTinUnderTinAndTheCstNumberUnderCstNumber()
        ' The DelAnl row goes into the shared Setup.mdb and stays there for any later test.
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & data.Root & "\Data\Setup.mdb")
            cn.Open()
            Using c As New OleDbCommand("insert into DelAnl ([RecId],[DealNm],[TinNo],[CstNo],[AssYr],[AssNo],[AssDt]) values (1,'Navrang Traders','24071234567','24571234567','2010','AS-9','30/06/2011')", cn)
                c.ExecuteNonQuery()
            End Using
        End Using
        cls2.SelectedYear = "2010"
        ' The question whether to print remarks is closed unanswered (no remarks).
        Dim t As New Windows.Forms.Timer With {.Interval = 300}
        AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList().ForEach(Sub(f) f.Close())
        t.Start()
        cls2.Assmentrep()
        t.Stop()
        Dim lines = Text()
        Dim head = lines(LineWith(lines, "T I N"))
        Dim row = lines(LineWith(lines, "Navrang Traders"))
        ' Checks column alignment, not content: each number must start at the same character
        ' position as its heading.
        Assert.Equal(head.IndexOf("T I N"), row.IndexOf("24071234567"))
        Assert.Equal(head.IndexOf("CST NUMBER"), row.IndexOf("24571234567"))
    End Sub
End Class
