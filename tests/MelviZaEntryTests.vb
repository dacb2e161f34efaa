' Builds a new dealer folder under the temp directory for each test, with DataDef creating the
' year's tables and the dealer's tables. It points the workspace's paid-details adapter at that
' year and sets StartFrm and Assessessel, so the screens open this folder. Period imitates the
' title form's month choice, which the Form 201 screens read. Opened and Answered show forms while
' a timer closes any modal message box and counts it, so a test never blocks. Tests type into
' numbered TextBoxes, call save methods (private ones through reflection), read tables back with
' Table, and often reopen a screen to check that the saved values are loaded again.
Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports System.Threading.Tasks
Imports Xunit

' MelviZa's entry screens (title's Form 201 sections, ChallanGrid's Challan, the registers and the
' audit lists) through their own code, on a dealer folder that Database.DataDef builds
' (data\2024\7), with the period chosen on title as its month buttons set it.
Public Class MelviZaEntryTests

    Private Shared Function Dealer() As String
        ' The GUID in the folder name keeps each test's files apart from every other test's.
        Dim root = Path.Combine(Path.GetTempPath(), "mz" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "data", "2024", "7"))
        File.WriteAllBytes(Path.Combine(root, "db1.mdb"), New Byte() {})
        ' Each entry pairs a DataDef table set with its folder below root, split at '|'.
        For Each kind In {"YEARDATA|\data\2024", "DEALDATA|\data\2024\7"}
            Dim d As New Database.DataDef
            d.StrDataDir = root
            d.StrPath = root & kind.Split("|"c)(1)
            d.yr = "2024"
            ' UpdateTable runs on a worker task with a 60-second limit, so a hang fails the
            ' assertion instead of stopping the test run.
            Assert.True(Task.Run(Sub() d.UpdateTable(kind.Split("|"c)(0))).Wait(60000))
        Next
        ' The workspace's paiddet (the year's Assesses.mdb), as Assesses.loadfunc points it.
        Dim all = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance
        ' The adapter property may be non-public, hence the wide binding flags. Its connection is
        ' replaced with one to this test's year database, because the default form keeps whatever
        ' an earlier test left.
        Dim ws = DefaultForm("Assesses")
        Dim paid = ws.GetType().GetProperty("PaiddetTableAdapter", all).GetValue(ws)
        paid.GetType().GetProperty("Connection", all).SetValue(paid, New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "\data\2024\Assesses.mdb"))
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        start.StrDataDir = root
        start.yr = 2024
        CType(DefaultForm("Assessessel"), MelviZa.Assessessel).id = "7"
        Return root
    End Function

    ' The period as title's month buttons leave it: start, end and the period code.
    Private Shared Sub Period(from As String, till As String, mon As Integer)
        ' Screens read the period from title's TextBox26, TextBox27 and mon. Tests pass mon as
        ' they need it; some use 4 with an April range.
        Dim t = CType(DefaultForm("title"), MelviZa.title)
        Box(t, "TextBox26").Text = from
        Box(t, "TextBox27").Text = till
        t.mon = mon
    End Sub

    Private Shared Function Box(frm As Form, name As String) As TextBox
        Return CType(frm.Controls.Find(name, True)(0), TextBox)
    End Function

    ''' <summary>
    ''' pairs alternates a TextBox number and its value: Type(anx, 4, 500, 5, 1500) sets TextBox4 to
    ''' "500" and TextBox5 to "1500". An odd count throws when it reads pairs(i + 1).
    ''' </summary>
    Private Shared Sub Type(frm As Form, ParamArray pairs() As Object)
        For i = 0 To pairs.Length - 1 Step 2
            Box(frm, "TextBox" & pairs(i)).Text = CStr(pairs(i + 1))
        Next
    End Sub

    ''' <summary>
    ''' The filled DataTable stays usable after the Using block closes the connection.
    ''' </summary>
    Private Shared Function Table(root As String, sql As String) As DataTable
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "\data\2024\7\Assesses_master.mdb")
            Dim t As New DataTable
            Call New OleDbDataAdapter(sql, con).Fill(t)
            Return t
        End Using
    End Function

    ' Runs act; message boxes it raises meanwhile are answered and counted.
    Private Shared Function Answered(act As Action) As Integer
        Dim n = 0
        ' The timer ticks on the UI thread. While a message box runs its own modal loop, the ticks
        ' still arrive, close the box and let act go on.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               ' OpenForms is copied with ToList, because closing a form changes
                               ' the collection during the loop.
                               For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Modal Then
                                       n += 1
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        act()
        ' Handles messages still pending when act returns; any box still open after this is not
        ' counted.
        Application.DoEvents()
        t.Stop()
        Return n
    End Function

    Private Shared Function Opened(Of T As {Form, New})() As T
        Dim frm As New T
        ' Show runs inside Answered, so boxes raised while the form loads are closed rather than
        ' left waiting.
        Answered(Sub() frm.Show())
        Return frm
    End Function

    <Fact>
    Public Sub Part1TakesTheAnnexuresAndSavesTheNetTaxableTurnoverOfThePeriod()
        Dim root = Dealer()
        Period("01/04/2024", "30/04/2024", 1)
        Dim anx = Opened(Of MelviZa.annexure)()
        ' Sales cancelled 500, alteration in sales +1500: a net increase of 1000.
        Type(anx, 4, 500, 5, 1500)
        anx.save()
        anx.Close()
        Dim anx3 = Opened(Of MelviZa.annexure3)()
        ' Sales under 5(2) 2000 and inter-state 3000: a reduction of 5000.
        Type(anx3, 1, 2000, 7, 3000)
        anx3.save()
        anx3.Close()

        Dim p1 = Opened(Of MelviZa.part1)()
        Assert.Equal("1000", Box(p1, "TextBox3").Text)
        Assert.Equal("5000", Box(p1, "TextBox19").Text)
        ' Turnover 100000; exempt 5000; branch transfer 2000 + 1000; labour 500.
        Type(p1, 1, 100000, 2, 80000, 7, 5000, 13, 2000, 15, 1000, 21, 500)
        p1.save()
        ' Saving a second time must not add a second row; the row count below checks this.
        p1.save()
        p1.Close()

        Dim rows = Table(root, "select * from part1")
        Assert.Equal(1, rows.Rows.Count)
        Dim r = rows.Rows(0)
        Assert.Equal("01/04/2024", r("fromdat"))
        ' Line 05 is the net taxable turnover that the print engine reads from s10 and part II from s12.
        Assert.Equal(87500.0, r("s10"))
        Assert.Equal(5000.0, r("s2"))
        Assert.Equal(0.0, r("s3"))
        ' The expected figures add up as follows: 5000 + 2000 + 1000 + 500 plus the 5000 reduction
        ' gives 13500 for s9, and 100000 - 13500 + the 1000 increase gives 87500 for s10 and s12.
        ' p12 is TextBox2's 80000.
        Assert.Equal(13500.0, r("s9"))
        Assert.Equal(87500.0, r("s12"))
        Assert.Equal(80000.0, r("p12"))
        Dim again = Opened(Of MelviZa.part1)()
        Assert.Equal("87500", Box(again, "TextBox25").Text)
        Assert.Equal("100000", Box(again, "TextBox1").Text)
        again.Close()
        ' Another month starts blank.
        Period("01/05/2024", "31/05/2024", 2)
        Dim may = Opened(Of MelviZa.part1)()
        ' The May period finds no saved row, so TextBox1 comes up empty.
        Assert.Equal("", Box(may, "TextBox1").Text)
        may.Close()
    End Sub

    ' PART II after Part I: the output tax at 4% and 12.5% worked out and saved for the period, and
    ' shown again when the screen is opened once more.
    <Fact>
    Public Sub Part2SavesTheOutputTaxOfThePeriodAndShowsItAgain()
        Dim root = Dealer()
        Period("01/06/2024", "30/06/2024", 3)
        Dim p1 = Opened(Of MelviZa.part1)()
        Type(p1, 1, 3000)
        p1.save()
        p1.Close()
        Dim all = BindingFlags.NonPublic Or BindingFlags.Instance
        Dim p2 = Opened(Of MelviZa.part2)()
        Assert.Equal("3000", Box(p2, "TextBox29").Text)
        Type(p2, 4, 1000, 7, 2000)
        ' total fills the tax boxes before the private save stores them; both are private and are
        ' called through reflection.
        GetType(MelviZa.part2).GetMethod("total", all).Invoke(p2, Nothing)
        GetType(MelviZa.part2).GetMethod("save", all).Invoke(p2, Nothing)
        p2.Close()
        Dim r = Table(root, "select * from part2").Rows(0)
        Assert.Equal("01/06/2024", r("fromdat"))
        Assert.Equal({40.0, 250.0, 3000.0, 290.0}, {CDbl(r("tx2")), CDbl(r("tx3")), CDbl(r("to5")), CDbl(r("tx5"))})
        Dim again = Opened(Of MelviZa.part2)()
        Assert.Equal("40", Box(again, "TextBox5").Text)
        Assert.Equal("290", Box(again, "TextBox14").Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub Part3InputTaxIsTheTaxCreditOfPart4AndPart5()
        Dim root = Dealer()
        Period("01/04/2024", "30/04/2024", 1)
        Dim p3 = Opened(Of MelviZa.part3)()
        ' 1%: items 7 and 8 1000 each, item 9 2000; 12.5%: item 7 4000; entry tax 30.
        Type(p3, 1, 500, 2, 2500, 5, 1000, 6, 1000, 7, 2000, 15, 4000, 27, 30)
        p3.save()
        p3.Close()
        Dim r = Table(root, "select * from part3").Rows(0)
        ' tx781 is 1% of the two 1000 items, 20, and tx91 is 1% of 2000, also 20. tx7812 is 12.5%
        ' of 4000, 500. totgood is TextBox1 plus TextBox2, 500 + 2500.
        Assert.Equal(20.0, r("tx781"))
        Assert.Equal(20.0, r("tx91"))
        Assert.Equal(500.0, r("tx7812"))
        Assert.Equal(3000.0, r("totgood"))
        Assert.Equal(550.0, r("sub1"))
        Assert.Equal(570.0, r("gtotal"))
        Assert.Equal("0", r("optn"))

        Dim p4 = Opened(Of MelviZa.part4)()
        ' Part IV opens showing Part III's saved gtotal of 570.
        Assert.Equal("570", Box(p4, "TextBox3").Text)
        ' Brought forward 100; reduction u/s 11(3)(b)(i) 50.
        Type(p4, 1, 100, 5, 50)
        p4.save()
        p4.Close()
        Dim c = Table(root, "select * from part4").Rows(0)
        ' c3 is 100 brought forward + 570 = 670, and c8 = NetCrdt = 670 - 50 = 620.
        Assert.Equal(670.0, c("c3"))
        Assert.Equal(50.0, c("c7"))
        Assert.Equal(620.0, c("c8"))
        Assert.Equal(620.0, c("NetCrdt"))

        ' Part V takes the credit as 18.3: tax payable 1000 leaves 380 to pay.
        Dim p5 = Opened(Of MelviZa.part5)()
        Assert.Equal("620", Box(p5, "TextBox3").Text)
        Type(p5, 1, 1000)
        p5.cal()
        p5.GetType().GetMethod("save", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(p5, Nothing)
        p5.Close()
        Dim v = Table(root, "select * from part5").Rows(0)
        ' The payable 1000 less the 620 credit leaves val4 at 380.
        Assert.Equal(380.0, v("val4"))
        Assert.Equal(0.0, v("val5"))
    End Sub

    <Fact>
    Public Sub AChallanNeedsItsNumberAndDateAndPart6CountsItAsPaid()
        Dim root = Dealer()
        Period("01/04/2024", "30/04/2024", 1)
        Dim grid = CType(DefaultForm("ChallanGrid"), MelviZa.ChallanGrid)
        grid.flg = 1
        grid.dt = "01/04/2024"
        grid.dt1 = "30/04/2024"
        Dim ch = Opened(Of MelviZa.Challan)()
        ' No challan number yet, so the first save raises one box and returns False.
        Type(ch, 1, 600, 5, 20, 15, "10/05/2024")
        Dim stored = True
        Assert.Equal(1, Answered(Sub() stored = ch.save()))
        Assert.False(stored)
        ' The number is given, but the day does not exist in that month, so the save is refused
        ' again with one box and nothing is stored.
        Type(ch, 16, "CH-1", 15, "31/04/2024")
        Assert.Equal(1, Answered(Sub() stored = ch.save()))
        Assert.False(stored)
        Assert.Equal(0, Table(root, "select * from challan").Rows.Count)
        Type(ch, 15, "10/05/2024", 17, "State Bank")
        Assert.True(ch.save())
        ch.Close()
        Dim c = Table(root, "select * from challan").Rows(0)
        ' total is the two typed amounts, 600 + 20 = 620, and the challan is kept under the
        ' period's start date.
        Assert.Equal(620.0, c("total"))
        Assert.Equal("01/04/2024", c("fromdate"))
        Assert.Equal("CH-1", c("challanno"))

        Dim p6 = Opened(Of MelviZa.part6)()
        Assert.Equal("620", Box(p6, "TextBox5").Text)
        ' Tax payable 700: 80 outstanding.
        Type(p6, 1, 700)
        p6.save()
        p6.Close()
        Dim r = Table(root, "select * from part6").Rows(0)
        Assert.Equal(700.0, r("total"))
        ' Part VI's paid figure is the 620 from the challan; the payable 700 leaves 80 in val25.
        Assert.Equal(80.0, r("val25"))
        Assert.Equal(0.0, r("val26"))
        Assert.Equal("CH-1", r("challan"))
    End Sub

    <Fact>
    Public Sub GeneralInformationIsShownAgainForItsPeriod()
        Dim root = Dealer()
        Period("01/04/2024", "30/04/2024", 1)
        Dim g = Opened(Of MelviZa.general)()
        Type(g, 1, "T-101", 2, "T-180", 5, "Cotton yarn", 10, "Ahmedabad")
        g.save()
        g.Close()
        Dim again = Opened(Of MelviZa.general)()
        Assert.Equal("T-180", Box(again, "TextBox2").Text)
        Assert.Equal("Cotton yarn", Box(again, "TextBox5").Text)
        again.Close()
        ' acknledgeno was never typed and is stored as an empty string.
        Assert.Equal("", Table(root, "select * from general1").Rows(0)("acknledgeno"))
    End Sub

    <Fact>
    Public Sub Form212TotalsTheMotorSpiritAndTheBalanceLiableToTax()
        Dim root = Dealer()
        Period("01/04/2024", "30/04/2024", 4)
        Dim f = Opened(Of MelviZa.ret212)()
        ' Diesel: 1000 in stock, 4000 purchased; sold 4500, 100 lost.
        Type(f, 2, 1000, 8, 4000, 19, 4500, 20, 100)
        f.save()
        f.Close()
        Dim r = Table(root, "select * from ret212").Rows(0)
        ' hispdtot1 is 1000 in stock + 4000 purchased = 5000. blnc is 4400, which equals 4500 sold
        ' less 100 lost.
        Assert.Equal(5000.0, r("hispdtot1"))
        Assert.Equal(4400.0, r("blnc"))
        Assert.Equal("01/04/2024", r("fdate"))
        ' Closing went back to the period choice; the same month is chosen again.
        Period("01/04/2024", "30/04/2024", 4)
        Dim again = Opened(Of MelviZa.ret212)()
        Assert.Equal("4400", Box(again, "TextBox23").Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub FormIIIBSavesTheMonthsReturnAndShowsItAgain()
        Dim root = Dealer()
        Period("01/04/2024", "30/04/2024", 4)
        Dim f = Opened(Of MelviZa.cst1)()
        CType(f.Controls.Find("T1", True)(0), TextBox).Text = "100000"
        CType(f.Controls.Find("TLA", True)(0), TextBox).Text = "5000"
        ' Leaving the boxes recomputes the totals.
        f.GetType().GetMethod("tltotal", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, Nothing)
        ' Button1_Click is private and is invoked with a sender and empty args; Answered closes
        ' any box it raises.
        Answered(Sub() f.GetType().GetMethod("Button1_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty}))
        Dim r = Table(root, "select * from ret3B").Rows(0)
        Assert.Equal(100000.0, r("grstosales"))
        ' balance12 is 100000 - 5000 = 95000, and monthid stores the mon set by Period.
        Assert.Equal(95000.0, r("balance12"))
        Assert.Equal(4.0, r("monthid"))
        Period("01/04/2024", "30/04/2024", 4)
        Dim again = Opened(Of MelviZa.cst1)()
        Assert.Equal("95000", CType(again.Controls.Find("TBAL1", True)(0), TextBox).Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub Form202WorksOutTheLumpSumTaxAndSavesIt()
        Dim root = Dealer()
        Period("01/04/2024", "30/04/2024", 4)
        Dim f = Opened(Of MelviZa.Frm202)()
        ' Turnover 1000: 600 resold at 4%, 400 manufactured at 1%.
        Type(f, 1, 1000, 2, 600, 35, 4, 4, 400, 6, 1)
        f.calculation()
        ' Zero boxes means the save raised no message.
        Assert.Equal(0, Answered(Sub() f.GetType().GetMethod("Button3_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(f, {f, EventArgs.Empty})))
        Dim r = Table(root, "select * from F202_1").Rows(0)
        Assert.Equal(1000.0, r("totval"))
        ' resoldtax is 4% of 600 = 24; tottax adds 1% of 400 = 4, giving 28.
        Assert.Equal(24.0, r("resoldtax"))
        Assert.Equal(28.0, r("tottax"))
        Assert.Equal("01/04/2024", r("fdate"))
        Period("01/04/2024", "30/04/2024", 4)
        Dim again = Opened(Of MelviZa.Frm202)()
        Assert.Equal("28", Box(again, "TextBox7").Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub TheSalesAndPurchaseRegistersKeepTheirOwnInvoices()
        Dim root = Dealer()
        Dim s = Opened(Of MelviZa.sales)()
        ' Rows are added by column position; the amount, tax and extra (1000, 50, 10) give a
        ' gtotal of 1060.
        s.dt.Rows.Add(Nothing, Nothing, "S-1", "05/04/2024", "Patel & Co", "RC9", Nothing, Nothing, Nothing, 1000, 50, Nothing, 10)
        s.save()
        s.Close()
        Dim p = Opened(Of MelviZa.purchase)()
        ' The purchase register opens empty even though a sale was just saved, which shows the two
        ' registers are kept apart.
        Assert.Equal(0, p.dt.Rows.Count)
        p.dt.Rows.Add(Nothing, Nothing, "P-1", "06/04/2024", "Mehta", "RC1", Nothing, Nothing, Nothing, 400, 16, Nothing, 0)
        p.save()
        p.Close()
        Dim r = Table(root, "select * from sales").Rows(0)
        Assert.Equal(1060.0, r("gtotal"))
        ' month is stored as two digits taken from the invoice date.
        Assert.Equal("04", r("month"))
        Assert.Equal("7", r("assessesid"))
        Assert.Equal(416.0, Table(root, "select * from purchase").Rows(0)("gtotal"))
        Dim again = Opened(Of MelviZa.sales)()
        Assert.Equal(1, again.dt.Rows.Count)
        Assert.Contains("Total : 1060", again.Controls.Find("Label2", True)(0).Text)
        again.Close()
    End Sub

    <Fact>
    Public Sub TheAuditListsOfCommoditiesKeepSalesAndPurchasesApart()
        Dim root = Dealer()
        Dim sold = New MelviZa.AuditGoods With {.Enttype = 1}
        Answered(Sub() sold.Show())
        sold.dt.Rows.Add(Nothing, "Cotton yarn", Nothing, 20000, 4)
        sold.save()
        sold.Close()
        Dim bought = New MelviZa.AuditGoods With {.Enttype = 2}
        Answered(Sub() bought.Show())
        Assert.Equal(0, bought.dt.Rows.Count)
        bought.Close()
        Dim r = Table(root, "select * from AuditGoods").Rows(0)
        Assert.Equal("1", r("GType"))
        ' Tax is 4% of 20000 = 800, and Total is 20800.
        Assert.Equal(800.0, r("Tax"))
        Assert.Equal(20800.0, r("Total"))

        ' Quantities: opening 100 + purchased 400 + made 50 - sold 420 leaves 130.
        Dim q = Opened(Of MelviZa.AuditQuan)()
        Dim g = CType(q.Controls.Find("DataGridView1", True)(0), DataGridView)
        For Each v In {"Goods|Cotton yarn", "OpnStk|100", "Purchase|400", "Sales|420", "Mfg|50"}
            g.Rows(0).Cells(v.Split("|"c)(0)).Value = v.Split("|"c)(1)
        Next
        q.save()
        q.Close()
        Dim c = Table(root, "select * from AuditCmlt").Rows(0)
        ' Cumm is 100 opening + 400 purchased + 50 made = 550, and ClsStk is 550 - 420 sold = 130.
        Assert.Equal(550.0, c("Cumm"))
        Assert.Equal(130.0, c("ClsStk"))
    End Sub
End Class
