' Tests the report forms of WindowsApplication1 on a fresh dealer folder for each test. NewDealer
' builds the master, year and dealer databases with Database.DataDef, copies the RetFiles layouts
' next to them, and adds a dealer row and a signatory row. Choose then writes the selection both
' into the program's default SelDeal form and into Class1's shared fields, and Open shows a report
' form while a timer closes its message boxes. Each test then reads the temporary table the form
' filled, the rdlc layout it rewrote, or the PDF it wrote. The PDF file name ends in the Flg
' value, for example P201_1, P205_4 or P202_3.
Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports Xunit

' WindowsApplication1 (014 + 015): the report forms as SelDeal opens them, on a dealer folder that
' Database.DataDef.UpdateTable builds (data\2013\1), with the program folder's eSupport beside it.
Public Class WindowsApplication1Tests

    Private Shared Function NewDealer() As String
        Dim root = Path.Combine(Path.GetTempPath(), "wa1" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "data", "2013", "1"))
        File.WriteAllBytes(Path.Combine(root, "db1.mdb"), New Byte() {})
        ' Each entry is a table kind and a path below root joined by "|": masters in data, the
        ' year's tables in data\2013, and the dealer's tables in data\2013\1.
        For Each kind In {"MASTDATA|\data", "YEARDATA|\data\2013", "DEALDATA|\data\2013\1"}
            Dim d As New Database.DataDef
            d.StrDataDir = root
            d.StrPath = root & kind.Split("|"c)(1)
            d.yr = "2013"
            d.UpdateTable(kind.Split("|"c)(0))
        Next
        ' Each dealer root gets its own copy of the layouts, so a form that rewrites a layout,
        ' such as Tmp201.rdlc, changes only this test's copy.
        Dim rets = Path.Combine(root, "eSupport", "RetFiles")
        Directory.CreateDirectory(rets)
        For Each f In Directory.GetFiles(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "eSupport", "RetFiles"))
            File.Copy(f, Path.Combine(rets, Path.GetFileName(f)))
        Next
        ' Dealer id "1" matches SelDeal's did and the assessesid used by every later insert.
        Run(root, "insert into Assesses_master (assessesid, bname, tinno, type, RetTyConv, lumpsum) values (?,?,?,?,?,?)", "1", "Shree Traders", "24123456789", "M", "0", 0)
        ' SelDeal's signatory row.
        Run(root, "create table print([name] text,[status] text,[place] text,[date] date)")
        Run(root, "insert into print values(?,?,?,?)", "R. Shah", "Proprietor", "Ahmedabad", #4/30/2013#)
        Return root
    End Function

    ''' <summary>
    ''' Every Run statement targets the dealer's Assesses_master.mdb under data\2013\1.
    ''' </summary>
    Private Shared Sub Run(root As String, sql As String, ParamArray values() As Object)
        RunIn(root & "\data\2013\1\Assesses_master.mdb", sql, values)
    End Sub

    ''' <summary>
    ''' Parameters are positional "?" markers bound in the order given; Date and numeric values keep
    ''' their types through AddWithValue.
    ''' </summary>
    Private Shared Sub RunIn(mdb As String, sql As String, ParamArray values() As Object)
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & mdb)
            con.Open()
            Dim cmd As New OleDbCommand(sql, con)
            For Each v In values
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Table(root As String, sql As String) As DataTable
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "\data\2013\1\Assesses_master.mdb")
            Dim t As New DataTable
            ' Fill opens and closes the connection itself, so the Using block needs no explicit
            ' Open.
            Call New OleDbDataAdapter(sql, con).Fill(t)
            Return t
        End Using
    End Function

    ' The program's default form instance (My.Forms), which the report forms read SelDeal from.
    Private Shared Function DefaultForm(name As String) As Form
        ' My.MyProject and its Forms property are not public, so they are reached by reflection.
        ' Reading a form's property returns, or first creates, the single default instance that
        ' the report forms read.
        Dim myProject = GetType(WindowsApplication1.SelDeal).Assembly.GetType("WindowsApplication1.My.MyProject")
        Dim forms = myProject.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(name).GetValue(forms), Form)
    End Function

    ' What SelDeal sets from "<root>\data\2013\1,1,<FrDate>,...,<Flg>" before it opens a report form.
    Private Shared Sub Choose(root As String, flg As Double, frDate As Integer)
        Dim sel = CType(DefaultForm("SelDeal"), WindowsApplication1.SelDeal)
        sel.path = root & "\data\2013\1"
        sel.mpath = root & "\data"
        sel.Yr = "2013"
        sel.did = "1"
        ' The same path, master path, Flg and FrDate also go into Class1's shared fields; they
        ' hold for the whole test process until the next Choose.
        WindowsApplication1.Class1.Path = sel.path
        WindowsApplication1.Class1.MPath = sel.mpath
        WindowsApplication1.Class1.Flg = flg
        WindowsApplication1.Class1.FrDate = frDate
    End Sub

    ' Shows the form as SelDeal does; message boxes it raises meanwhile are answered and counted.
    Private Shared Function Open(frm As Form) As Integer
        Dim answered = 0
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               ' The form under test is skipped even if it is modal, so only boxes
                               ' raised while it loads are closed and counted.
                               For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Modal AndAlso f IsNot frm Then
                                       answered += 1
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        ' Show runs the form's load work, and DoEvents drains the pending messages once. Modal
        ' boxes raised in that time run their own message loops, where the timer can close them.
        frm.Show()
        Application.DoEvents()
        t.Stop()
        Return answered
    End Function

    Private Shared Function PdfText(file As String) As String
        ' The PDF bytes are read as ASCII so that "field: value" text can be searched. Backslashes
        ' become forward slashes so paths built with "\" resolve under mono.
        Return System.Text.Encoding.ASCII.GetString(IO.File.ReadAllBytes(file.Replace("\", "/")))
    End Function

    <Fact>
    Public Sub Form201BuildsPercprintFromTheCommoditiesAndWritesItsPdf()
        Dim root = NewDealer()
        Run(root, "insert into general1 (assessesid, gid, fromdat, todat, monthn, totturnover) values (?,?,?,?,?,?)", "1", "1", "01/04/2013", "30/04/2013", "4", 125000)
        Run(root, "insert into commodities (comid, ComPrn, hsncode) values (?,?,?)", "7", "Cotton yarn", "5205")
        ' One commodity line: value 1000 at rate 4 gives tax 40 and total 1040, with additional
        ' tax 10 at rate 1. Percprint gets the commodity name from commodities through goodid 7.
        Run(root, "insert into perc201 (assessesid, percid, enttype, goodid, val, rate, taxamt, fdate, tot, AddTx, atax) values (?,?,?,?,?,?,?,?,?,?,?)", "1", "1", 1, "7", 1000, 4, 40, "01/04/2013", 1040, 10, 1)
        Choose(root, 1, 4)
        Dim frm As New WindowsApplication1.NForm201
        ' Form 201 raises exactly one message box on this data.
        Assert.Equal(1, Open(frm))
        frm.Close()

        Dim pp = Table(root, "select * from percprint")
        Assert.Equal(1, pp.Rows.Count)
        Assert.Equal("Cotton yarn", pp.Rows(0)("comname"))
        Assert.Equal(1000.0, pp.Rows(0)("tover"))
        Assert.Equal(1.0, pp.Rows(0)("AddRt"))
        Dim pdf = PdfText(root & "\data\2013\1\P201_1.PDF")
        Assert.StartsWith("%PDF-", pdf)
        Assert.Contains("comname: Cotton yarn", pdf)
        Assert.Contains("totturnover: 125000", pdf)

        ' A second run replaces the old PDF with the new figures.
        Run(root, "update general1 set totturnover = ?", 98000)
        Dim again As New WindowsApplication1.NForm201
        Open(again)
        again.Close()
        pdf = PdfText(root & "\data\2013\1\P201_1.PDF")
        Assert.Contains("totturnover: 98000", pdf)
        Assert.DoesNotContain("totturnover: 125000", pdf)
    End Sub

    ' The program's start: SelDeal reads its one command line "path,did,FrDate,AuthP,Status,Place,Dat,Flg",
    ' keeps the signatory in the dealer's print table and opens the report of Flg (1: Form 201 of the
    ' month FrDate, written as P201_1.PDF in the dealer folder).
    <Fact>
    Public Sub TheCommandLineOpensTheReportOfItsFlgWithItsSignatory()
        Dim root = NewDealer()
        Run(root, "insert into general1 (assessesid, gid, fromdat, todat, monthn, totturnover) values (?,?,?,?,?,?)", "1", "1", "01/04/2013", "30/04/2013", "4", 125000)
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "WindowsApplication1.exe")
        Dim pdf = root & "/data/2013/1/P201_1.PDF"
        ' VB strings have no escape sequences, so "\\" passes two literal backslashes in the
        ' comma-separated argument, whose fields are path, did, FrDate, AuthP, Status, Place, Dat
        ' and Flg.
        Using p = Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & root & "\\data\\2013\\1,1,4,M. Mehta,Partner,Surat,15/05/2013,1") With {.UseShellExecute = False})
            Dim until = Now.AddSeconds(60)
            ' Waits until the PDF exists and ends with its %%EOF marker, so a half-written file is
            ' not read, giving up after 60 seconds.
            While Not (File.Exists(pdf) AndAlso PdfText(pdf).Contains("%%EOF")) AndAlso Now < until
                Threading.Thread.Sleep(300)
            End While
            ' The program may keep its form open after writing the PDF, so a process still running
            ' is killed.
            If Not p.HasExited Then p.Kill()
        End Using
        Assert.Contains("totturnover: 125000", PdfText(pdf))
        Dim signatory = Table(root, "select * from print").Rows
        ' The command-line signatory replaces the row NewDealer inserted, so the print table holds
        ' one row.
        Assert.Equal(1, signatory.Count)
        Assert.Equal({"M. Mehta", "Partner", "Surat"}, {signatory(0)(0), signatory(0)(1), signatory(0)(2)})
        Assert.Equal(#5/15/2013#, CDate(signatory(0)(3)))
    End Sub

    <Fact>
    Public Sub Form201WithoutCommoditiesCutsTheCommodityRectanglesFromItsLayout()
        Dim root = NewDealer()
        Run(root, "insert into general1 (assessesid, gid, fromdat, todat, monthn, totturnover) values (?,?,?,?,?,?)", "1", "1", "01/04/2013", "30/04/2013", "4", 125000)
        Choose(root, 1, 4)
        Dim frm As New WindowsApplication1.NForm201
        Open(frm)
        ' The layout is read from this dealer's RetFiles copy while the form is still open.
        Dim layout = File.ReadAllText(Path.Combine(root, "eSupport", "RetFiles", "Tmp201.rdlc"))
        frm.Close()
        Assert.DoesNotContain("rectangle5", layout)
        Assert.DoesNotContain("rectangle2", layout)
        Assert.DoesNotContain("COMMODITY", PdfText(root & "\data\2013\1\P201_1.PDF"))
    End Sub

    <Fact>
    Public Sub Form205ListsTheYearsChallansMonthByMonthInTmp205()
        Dim root = NewDealer()
        Run(root, "insert into challan (challanid, assessesid, fromdate, total, [date]) values (?,?,?,?,?)", "1", "1", "01/04/2013", 3925, "20/05/2013")
        Run(root, "insert into challan (challanid, assessesid, fromdate, total, [date]) values (?,?,?,?,?)", "2", "1", "01/06/2013", 500, "18/07/2013")
        ' Flg 4 is Form 205 for the year, with FrDate 13.
        Choose(root, 4, 13)
        Dim frm As New WindowsApplication1.NForm201
        ' "Get values from return 201?" is answered No, so the challans are read.
        Open(frm)
        Dim rows = Table(root, "select * from Tmp205")
        frm.Close()
        ' Twelve month rows starting with April, plus an "Others" row, 13 in all. A month with no
        ' challan, such as May, shows 0.
        Assert.Equal(13, rows.Rows.Count)
        Assert.Equal({"APRIL", "3925", "20/05/2013", "3925"}, {rows.Rows(0)("Mnth"), rows.Rows(0)("VatPaid").ToString, rows.Rows(0)("DtPay"), rows.Rows(0)("total").ToString})
        Assert.Equal({"MAY", "0"}, {rows.Rows(1)("Mnth"), rows.Rows(1)("VatPaid").ToString})
        Assert.Equal({"JUNE", "500"}, {rows.Rows(2)("Mnth"), rows.Rows(2)("VatPaid").ToString})
        Assert.Equal("Others", rows.Rows(12)("Mnth"))
        Assert.Contains("Mnth: APRIL; VatPaid: 3925", PdfText(root & "\data\2013\1\P205_4.PDF"))
    End Sub

    <Fact>
    Public Sub Form201AListsEachSaleWithItsGoodsLinesInTmp201A()
        Dim root = NewDealer()
        Run(root, "insert into sales (assessesid, saleid, invno, [date], [name], rcno, [month]) values (?,?,?,?,?,?,?)", "1", "S1", "INV-9", "12/04/2013", "Patel Stores", "24000000001", "4")
        Run(root, "insert into sales (assessesid, saleid, invno, [date], [name], rcno, [month]) values (?,?,?,?,?,?,?)", "1", "S2", "INV-10", "12/05/2013", "May Buyer", "24000000002", "5")
        Run(root, "insert into sales_comm (assessesid, invno, goods, valgoods, tax, total, AddTx) values (?,?,?,?,?,?,?)", "1", "S1", "Yarn", 1000, 40, 1050, 10)
        Run(root, "insert into sales_comm (assessesid, invno, goods, valgoods, tax, total, AddTx) values (?,?,?,?,?,?,?)", "1", "S1", "Cloth", 500, 25, 525, 0)
        ' Flg 12 with month 4: only the April sale is listed, and the May sale is left out.
        Choose(root, 12, 4)
        Dim frm As New WindowsApplication1.NForm201A
        Open(frm)
        Dim rows = Table(root, "select * from Tmp201A")
        frm.Close()
        ' April's one sale: its first line carries the invoice, the second only the goods.
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal("INV-9", rows.Rows(0)("InvNo"))
        Assert.Equal("Patel Stores", rows.Rows(0)("CustNm"))
        ' ATax carries the line's AddTx of 10; Fdate is the start of the selected month, not the
        ' invoice date.
        Assert.Equal(10.0, rows.Rows(0)("ATax"))
        Assert.Equal("01/04/2013", rows.Rows(0)("Fdate"))
        Assert.Equal("", rows.Rows(1)("InvNo"))
        Assert.Equal("Cloth", rows.Rows(1)("Goods"))
        Assert.Contains("CustNm: Patel Stores", PdfText(root & "\data\2013\1\P201A_12.PDF"))
    End Sub

    <Fact>
    Public Sub Form201BListsThePeriodsPurchasesWithTheirAdditionalTaxInTmp201B()
        Dim root = NewDealer()
        Run(root, "insert into purchase (assessesid, saleid, invno, [date], [name], rcno, [month]) values (?,?,?,?,?,?,?)", "1", "P1", "B-77", "03/04/2013", "Mill Ltd", "24000000003", "4")
        Run(root, "insert into purchase_comm (assessesid, invno, goods, valgoods, tax, total, AddTx) values (?,?,?,?,?,?,?)", "1", "P1", "Cotton", 2000, 80, 2100, 20)
        ' Flg 13 with month 4 picks the April purchase; GVal comes from valgoods 2000 and ATax
        ' from AddTx 20.
        Choose(root, 13, 4)
        Dim frm As New WindowsApplication1.NForm201B
        Open(frm)
        Dim rows = Table(root, "select * from Tmp201B")
        frm.Close()
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal("B-77", rows.Rows(0)("InvNo"))
        Assert.Equal(2000.0, rows.Rows(0)("GVal"))
        Assert.Equal(20.0, rows.Rows(0)("ATax"))
    End Sub

    <Fact>
    Public Sub Form202PrintsThePeriodsReturnWithItsAdditionalTaxColumns()
        Dim root = NewDealer()
        ' The row's month is 4 but it spans a three-month period; the PDF must show the additional
        ' tax column ADDTAX125.
        Run(root, "insert into F202_1 (assessesid, ret202id, [month], totval, fdate, tdate, purch40, ADDTAX125) values (?,?,?,?,?,?,?,?)", "1", "1", 4, 90000, "01/04/2013", "30/06/2013", 1500, 75)
        Choose(root, 3, 4)
        Dim frm As New WindowsApplication1.Form202
        Open(frm)
        frm.Close()
        Dim pdf = PdfText(root & "\data\2013\1\P202_3.PDF")
        Assert.Contains("totval: 90000", pdf)
        Assert.Contains("purch40: 1500", pdf)
        Assert.Contains("ADDTAX125: 75", pdf)
    End Sub

    <Fact>
    Public Sub RepMergeSplicesTheVatStatementIntoOneLayoutAndDropsItOnClose()
        Dim root = NewDealer()
        Directory.CreateDirectory(Path.Combine(root, "Reports"))
        File.WriteAllText(Path.Combine(root, "Reports", "FormVAT.Txt"), "Output tax 4000 & input tax 3200")
        ' SelDeal turns Flg 64 into 60000000080: the eighth section, the VAT statement, alone.
        Choose(root, 60000000080, 4)
        Dim frm As New WindowsApplication1.RepMerge
        Open(frm)
        Dim rets = Path.Combine(root, "eSupport", "RetFiles")
        Dim layout = File.ReadAllText(Path.Combine(rets, "RepMerge.Rdlc"))
        Assert.Contains("VAT STATEMENT", layout)
        ' In the XML layout the text's & is stored as &amp;, while the PDF shows the plain &.
        Assert.Contains("Output tax 4000 &amp; input tax 3200", layout)
        ' The per-section layout SpecVAT.Rdlc is not left behind once it has been merged into
        ' RepMerge.
        Assert.False(File.Exists(Path.Combine(rets, "SpecVAT.Rdlc")))
        Assert.Contains("Output tax 4000 & input tax 3200", PdfText(root & "\data\2013\1\PM_60000000080.PDF"))
        frm.Close()
        Assert.False(File.Exists(Path.Combine(rets, "RepMerge.rdlc")))
    End Sub

    <Fact>
    Public Sub TheAuditAnnexureListsTheAuditPointsUnderTheirGroupHeading()
        Dim root = NewDealer()
        ' The audit points and the groups known to Setup.mdb, as the audit entry screens keep them.
        Run(root, "create table AdtPntDet ([MastId] integer, [TabId] integer, [PntDesc] text, [PntAmt1] double, [PntAmt2] double)")
        ' Two audit points under master id 58, which MastAdt89 in Setup.mdb lists as a known
        ' group.
        Run(root, "insert into AdtPntDet values (?,?,?,?,?)", 58, 1, "Stock of yarn", 40000, 50000)
        Run(root, "insert into AdtPntDet values (?,?,?,?,?)", 58, 2, "Stock of cloth", 1000, 500)
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "\data\Setup.mdb")
            con.Open()
            Call New OleDbCommand("create table MastAdt89 ([Id] integer)", con).ExecuteNonQuery()
            Call New OleDbCommand("insert into MastAdt89 values (58)", con).ExecuteNonQuery()
        End Using
        ' The line gives group 58 its caption "Closing stock", which the first row shows in RcNo.
        File.WriteAllText(Path.Combine(root, "eSupport", "AdtDet.Pnt"), "     58Closing stock" & vbCrLf)
        Choose(root, 17, 0)
        Dim frm As New WindowsApplication1.AdtFrntPg217
        Open(frm)
        ' The annexure is written to Tmp201B, with the group id in GTot.
        Dim rows = Table(root, "select * from Tmp201B where GTot = 58")
        frm.Close()
        ' Only the group's first point carries its heading and the captions of group 58.
        Assert.Equal(2, rows.Rows.Count)
        Assert.Equal({"Opening", "Closing", "Closing stock", "Stock of yarn", "40000"}, {rows.Rows(0)("InvNo"), rows.Rows(0)("CustNm"), rows.Rows(0)("RcNo"), rows.Rows(0)("Goods"), rows.Rows(0)("GVal").ToString})
        ' The second point's GTx is its PntAmt2, 500.
        Assert.Equal({"", "", "Stock of cloth", "500"}, {rows.Rows(1)("InvNo"), rows.Rows(1)("RcNo"), rows.Rows(1)("Goods"), rows.Rows(1)("GTx").ToString})
    End Sub

    <Fact>
    Public Sub TheCstGlobalSummaryPutsEachMonthsForm3BInItsColumnAndTotalsTheYear()
        Dim root = NewDealer()
        Run(root, "insert into ret3B (Assessesid, fdate, grstosales, nettxpay) values (?,?,?,?)", "1", "01/04/2013", 5000, 80)
        Run(root, "insert into ret3B (Assessesid, fdate, grstosales, nettxpay) values (?,?,?,?)", "1", "01/06/2013", 2500, 40)
        ' Flg 55 selects the CST global summary. Month columns are named by month number, and the
        ' yearly total goes in Mon14.
        Choose(root, 55, 0)
        Dim frm As New WindowsApplication1.CSTGlobalRep
        Open(frm)
        Dim rows = Table(root, "select * from GlobalRep where ColDesc = 'SALES TURNOVER'")
        frm.Close()
        Assert.Equal("5000", rows.Rows(0)("Mon4"))
        ' A month with no Form 3B row is left as an empty string, not 0.
        Assert.Equal("", rows.Rows(0)("Mon5"))
        Assert.Equal("2500", rows.Rows(0)("Mon6"))
        Assert.Equal("7500", rows.Rows(0)("Mon14"))
        ' The assessment year runs from the April start of 2013 to the end of the following March.
        Assert.Equal("01/04/2013 - 31/03/2014", rows.Rows(0)("ASSYR"))
    End Sub

    <Fact>
    Public Sub TheVatGlobalSummaryTotalsTheForm201FiguresOfEachMonth()
        Dim root = NewDealer()
        ' Sales turnover adds to1 and to2 (100000 + 25000 = 125000). The January 2014 row goes
        ' into Mon1.
        Run(root, "insert into part2 (assessesid, p1id, fromdat, to1, tx1, to2, tx2) values (?,?,?,?,?,?,?)", "1", "1", "01/04/2013", 100000, 4000, 25000, 3125)
        Run(root, "insert into part2 (assessesid, p1id, fromdat, to1, tx1) values (?,?,?,?,?)", "1", "2", "01/01/2014", 1000, 40)
        Choose(root, 36, 0)
        Dim frm As New WindowsApplication1.GlobalRep
        Open(frm)
        Dim rows = Table(root, "select * from GlobalRep order by Tabid")
        frm.Close()
        Assert.Equal("SALES TURNOVER (PART 2)", rows.Rows(0)("ColDesc"))
        Assert.Equal("125000", rows.Rows(0)("Mon4"))
        Assert.Equal("1000", rows.Rows(0)("Mon1"))
        ' Mon13 holds the year total: 125000 + 1000 = 126000. The next row totals the taxes: 4000
        ' + 3125 + 40 = 7165.
        Assert.Equal("126000", rows.Rows(0)("Mon13"))
        Assert.Equal("7165", rows.Rows(1)("Mon13"))
    End Sub

    ''' <summary>
    ''' Joins the rendered lines of the form's ReportViewer with LF, so a test can search the shown
    ''' report as one string.
    ''' </summary>
    Private Shared Function Shown(frm As Form) As String
        Dim viewer = CType(frm.Controls.Find("ReportViewer1", True)(0), Microsoft.Reporting.WinForms.ReportViewer)
        Return String.Join(vbLf, viewer.LocalReport.GetLines())
    End Function

    <Fact>
    Public Sub Form703ShowsEachSelectedTdsCertificateOfTheDealer()
        Dim root = NewDealer()
        Const Cols = "(TabId, AssId, IsSelect, TAN, DNAME, DREGNO, CNAME, CREGNO, AGRNO, AGRDATE, AGRAMT, PAIDAMT, PAIDDATE, DEDAMT, TRSAMT, CHLNO, CHLDATE) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
        RunIn(root & "\data\2013\Assesses.mdb", "insert into TDSCERT " & Cols, 1, 1, 1, "AHMT01234A", "Shree Traders", "24123456789", "Patel Infra", "24555000111", "WC/17", #4/10/2013#, 500000, 250000, #6/15/2013#, 5000, 4800, "CH-8812", #7/5/2013#)
        ' This second certificate has IsSelect 0, so it must appear in neither the table nor the
        ' report.
        RunIn(root & "\data\2013\Assesses.mdb", "insert into TDSCERT " & Cols, 2, 1, 0, "AHMT01234A", "Shree Traders", "24123456789", "Not Chosen", "24000000999", "WC/18", #5/1/2013#, 90000, 10000, #6/20/2013#, 200, 200, "CH-9000", #7/6/2013#)
        ' AuthP is set on the default SelDeal instance, the one the form reads.
        CType(DefaultForm("SelDeal"), WindowsApplication1.SelDeal).AuthP = "R. Shah"
        Choose(root, 52, 0)
        Dim frm As New WindowsApplication1.Frm703
        Open(frm)
        Dim rows = Table(root, "select * from Tmp201A")
        Dim report = Shown(frm)
        frm.Close()
        ' Only the certificate marked for printing, its amounts and dates in their columns.
        Assert.Equal(1, rows.Rows.Count)
        Assert.Equal({"Patel Infra", "500000", "250000", "5000", "4800"}, {rows.Rows(0)("RcNo"), rows.Rows(0)("GVal").ToString, rows.Rows(0)("GTx").ToString, rows.Rows(0)("GTot").ToString, rows.Rows(0)("ATax").ToString})
        ' Fdate joins the contractor's registration number, padded to 20, with the paid date.
        ' Tdate and InvDate join a number padded to 30 with its date.
        Assert.Equal("24555000111".PadRight(20) & "15/06/2013", rows.Rows(0)("Fdate"))
        Assert.Equal("WC/17".PadRight(30) & "10/04/2013", rows.Rows(0)("Tdate"))
        Assert.Equal("CH-8812".PadRight(30) & "05/07/2013", rows.Rows(0)("InvDate"))
        Assert.Contains("RcNo: Patel Infra; GVal: 500000; GTx: 250000; GTot: 5000;", report)
        Assert.DoesNotContain("Not Chosen", report)
    End Sub

    <Fact>
    Public Sub Form706ShowsTheTdnApplicationWithItsBankAccounts()
        Dim root = NewDealer()
        RunIn(root & "\data\2013\Assesses.mdb", "insert into TDNAPPL (TabId, AssId, APPLTYPE, AUTHNAME, DESG, PAN, ADD1, ADD3, CITY, PIN, JURIS) values (?,?,?,?,?,?,?,?,?,?,?)", 5, 1, 1, "Ramesh Shah", "Proprietor", "ABCPS1234K", "12 Ashram Road", "", "Ahmedabad", "380009", "Unit 4")
        RunIn(root & "\data\2013\Assesses.mdb", "insert into TDNBNKDET (MastId, BNKNAME, BNKADD1, BNKADD2, ACNO, ACTYPE) values (?,?,?,?,?,?)", 5, "State Bank", "Ashram Road", "Code 0432", "30211122233", "Current")
        ' A bank row of another application (MastId 6); only the bank rows whose MastId matches
        ' the application's TabId 5 are listed.
        RunIn(root & "\data\2013\Assesses.mdb", "insert into TDNBNKDET (MastId, BNKNAME, ACNO) values (?,?,?)", 6, "Other Applicant's Bank", "1")
        ' SelDeal's third field carries the applicant's dealer id.
        Choose(root, 66, 1)
        Dim frm As New WindowsApplication1.Frm706
        Open(frm)
        Dim rows = Table(root, "select * from Tmp201A order by ATax")
        frm.Close()
        Assert.Equal(2, rows.Rows.Count)
        ' The address joins the non-empty parts with commas, so the empty ADD3 leaves no double
        ' comma. The application row's ATax is 1, so "order by ATax" puts it first.
        Assert.Equal({"Unit 4", "12 Ashram Road,Ahmedabad,380009", "Proprietor", "Ramesh Shah", "ABCPS1234K", "1"}, {rows.Rows(0)("SrNo"), rows.Rows(0)("CustNm"), rows.Rows(0)("RcNo"), rows.Rows(0)("Goods"), rows.Rows(0)("InvDate"), rows.Rows(0)("ATax").ToString})
        ' The bank row is numbered "1." and has ATax 1001, which sorts it after the application
        ' row. Its address joins BNKADD1 and BNKADD2 with a comma.
        Assert.Equal({"1.", "State Bank", "Ashram Road,Code 0432", "30211122233", "Current", "1001"}, {rows.Rows(1)("SrNo"), rows.Rows(1)("InvNo"), rows.Rows(1)("CustNm"), rows.Rows(1)("RcNo"), rows.Rows(1)("Goods"), rows.Rows(1)("ATax").ToString})
    End Sub
End Class
