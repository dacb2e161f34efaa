' Tests for the print screen Printf and the screens that lead to it, run against the dealer 7
' databases of the shared TaxReportsData fixture. Before each test the constructor sets the
' culture to en-US, puts year 2010 and dealer 7 on StartFrm, the dealer list and the engine, and
' sets Printf's first choices. A test then either calls Lines, which builds a report in memory and
' reads Class1.cls2.str, or PrintedFile, which clicks File and reads the FlagRep-named text file
' written beside the program's assembly. Values typed into a form that DefaultForm returns are the
' ones the report later reads. Because the fixture's databases outlive each test, several tests
' empty the rows or tables they changed in Finally blocks, and Dispose puts the culture back.
Imports System.Data.OleDb
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' MelviZa's print screen (Printf) as a dealer's print items drive it: the dealer and year chosen,
''' FlagRep set, then Printf hands its choices to the engine (Class1.SetVarForClsDll) and builds the
''' lines of the report of FlagRep in Class1.cls2. The dealer's databases are TaxReportsData's.
''' </summary>
Public Class MelviZaPrintTests
    Implements IClassFixture(Of TaxReportsData), IDisposable

    ''' <summary>
    ''' The fixture shared by every test of the class; its Root holds the Data\2010 and setup.mdb
    ''' databases that the reports and the tests' own SQL use.
    ''' </summary>
    Private ReadOnly data As TaxReportsData
    ''' <summary>
    ''' Captured at construction, before the constructor replaces the culture, so Dispose can
    ''' restore the thread's original one.
    ''' </summary>
    Private ReadOnly culture As CultureInfo = Thread.CurrentThread.CurrentCulture

    ''' <summary>
    ''' Set once in the constructor; Ctl, Lines and PrintedFile all work on this print screen.
    ''' </summary>
    Private ReadOnly prn As MelviZa.Printf

    ' A control of the print screen, as the screen's user sets it.
    Private Function Ctl(Of T As Control)(name As String) As T
        ' Find with True also searches nested containers, and the first match is taken; a missing
        ' name throws here, which fails the test.
        Return CType(prn.Controls.Find(name, True)(0), T)
    End Function

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this setup runs again before every test while
    ''' the fixture stays the same.
    ''' </summary>
    Public Sub New(d As TaxReportsData)
        data = d
        ' StartFrm sets the user's short date format to MM/dd/yyyy before anything is printed.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        ' What the login and the dealer list set, and Assesses for the engine, before a print item.
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        ' Year 2010 matches the Data\2010 folders that the tests write into directly.
        start.StrDataDir = data.Root
        start.yr = 2010
        Dim sel = CType(DefaultForm("Assessessel"), MelviZa.Assessessel)
        ' Dealer 7 goes on the dealer list and on the engine alike, the same id as the Data\2010\7
        ' folder and the '7' key of the tests' rows.
        sel.id = "7"
        sel.rettype = 1
        MelviZa.Class1.cls2.DealerID = "7"
        prn = CType(DefaultForm("Printf"), MelviZa.Printf)
        ' The print screen's first radio button and first combo item are chosen, and a date is
        ' typed day first, as the report lines print dates.
        Ctl(Of RadioButton)("RadioButton1").Checked = True
        Ctl(Of ComboBox)("ComboBox1").SelectedIndex = 0
        Ctl(Of TextBox)("TextBox1").Text = "30/06/2010"
    End Sub

    ''' <summary>
    ''' Builds the report of flag without printing it; MakeReport must return True, and Nothing
    ''' entries of str are dropped so that callers search only the lines that were written.
    ''' </summary>
    Private Function Lines(flag As String) As String()
        prn.FlagRep = flag
        Assert.True(prn.MakeReport())
        Return MelviZa.Class1.cls2.str.Where(Function(l) l IsNot Nothing).ToArray()
    End Function

    ''' <summary>
    ''' The first line containing part; First throws when no line has it, so a missing text fails
    ''' the test at this point.
    ''' </summary>
    Private Shared Function LineWith(lines As String(), part As String) As String
        Return lines.First(Function(l) l.Contains(part))
    End Function

    ''' <summary>
    ''' Two refund rows are saved for dealer 7, and R2 is typed on the Refund screen; the expected
    ''' period, 01/05/2010 to 31/05/2010, belongs only to R2, so the assertion also shows that R1
    ''' was not printed.
    ''' </summary>
    <Fact>
    Public Sub Form306_PrintsTheRefundApplicationSavedForTheDealer()
        ' The rows as the Refund screen saves them, and the one chosen for print.
        Dim t = MelviZa.AppTable.Fill(MelviZa.AppTable.AppDb(), "refund", "dealid", "7")
        t.Rows.Add("7", "R1", "Navrang Traders", "24071234567", "01/04/2010", "30/04/2010", "Ahmedabad", "")
        t.Rows.Add("7", "R2", "Navrang Traders", "24071234567", "01/05/2010", "31/05/2010", "Ahmedabad", "")
        ' Save writes back the table Fill read for dealid 7, with the two new rows in it.
        MelviZa.AppTable.Save(MelviZa.AppTable.AppDb(), t, "dealid", "7")
        Dim refund = CType(DefaultForm("Refund"), Form)
        refund.Controls.Find("TextBox1", True)(0).Text = "R2"
        Dim lines = Me.Lines("Form306")
        ' The dealer's name line is indented by four spaces; TrimEnd removes the trailing padding
        ' of the fixed-width line.
        Assert.Equal("    Navrang Traders", LineWith(lines, "Navrang Traders").TrimEnd())
        Assert.Contains("period 01/05/2010 is furnished on 31/05/2010", LineWith(lines, "period "))
    End Sub

    ''' <summary>
    ''' Button3 is the print screen's File choice; it writes Form201.txt beside the program's
    ''' assembly and opens the viewer form Form1.
    ''' </summary>
    <Fact>
    Public Sub File_WritesThePlainReportBesideTheProgramAndShowsIt()
        prn.FlagRep = "Form201"
        prn.Show()
        ' The choices are set again after Show, so they are the ones in force when File is
        ' clicked.
        Ctl(Of RadioButton)("RadioButton1").Checked = True
        Ctl(Of ComboBox)("ComboBox1").SelectedIndex = 0
        Ctl(Of Button)("Button3").PerformClick()
        ' Lets pending window messages run so the file is written and the viewer shown before the
        ' checks.
        Application.DoEvents()
        Dim file = Path.Combine(Path.GetDirectoryName(GetType(MelviZa.Printf).Assembly.Location), "Form201.txt")
        Dim txt = IO.File.ReadAllText(file)
        Assert.Contains("Tax Period       : From 01/04/2010 To 30/04/2010", txt)
        Dim viewer = CType(DefaultForm("Form1"), Form)
        Assert.True(viewer.Visible)
        viewer.Close()
        prn.Close()
    End Sub

    <Fact>
    Public Sub EReturn201_FillsTheTemplateWithTheMonthsFiguresAndSavesItUnderTheDealer()
        ' Part I of April as the entry screen keeps it, and the blank template in the data folder.
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & data.Root & "\Data\2010\7\Assesses_master.mdb")
            cn.Open()
            Using c As New OleDbCommand("insert into part1 (assessesid, p1id, fromdat, todat, s1, p1, s2, p2) values ('7', '1', '01/04/2010', '30/04/2010', 100000, 80000, 5000, 0)", cn)
                c.ExecuteNonQuery()
            End Using
        End Using
        Dim bin = Path.GetDirectoryName(GetType(MelviZa.Printf).Assembly.Location)
        ' The template is copied from the data folder next to the build output into Root,
        ' overwriting any copy an earlier run left there.
        File.Copy(Path.Combine(bin, "..", "004_MelviZa", "data", "VAT_RET_201_Monthly.xls"), Path.Combine(data.Root, "VAT_RET_201_Monthly.xls"), True)
        ' e-RETURN, FORM 201: the month is chosen and the file made.
        Dim ev = CType(DefaultForm("ExcelView"), MelviZa.ExcelView)
        ' Both values are set before Show, so the screen opens in the e-return menu for Form 201.
        ev.ERetMenu = True
        ev.FlagType = "Form201"
        ev.Show()
        CType(ev.Controls.Find("ComboBox1", True)(0), ComboBox).SelectedIndex = 0
        CType(ev.Controls.Find("Button2", True)(0), Button).PerformClick()
        ev.Close()
        ' The e-return is saved under the dealer's folder, in EFile\April, which index 0 of the
        ' month combo selected.
        Dim made = Path.Combine(data.Root, "data", "2010", "7", "EFile", "April", "R201.xls")
        ' The file is read back through the Excel stand-in, as Excel would open it.
        Dim app As Object = Activator.CreateInstance(GetType(MelviZa.Printf).Assembly.GetReferencedAssemblies().Where(Function(a) a.Name = "Microsoft.Office.Interop.Excel").Select(Function(a) Assembly.Load(a)).First().GetType("Microsoft.Office.Interop.Excel.Application"))
        ' Workbooks.Add with a path opens a workbook based on the saved file; Cells takes a row
        ' number and a column letter.
        Dim sheet As Object = app.Workbooks.Add(made).Worksheets(1)
        Assert.Equal(100000.0, sheet.Cells(19, "B").Value2)
        Assert.Equal(80000.0, sheet.Cells(19, "C").Value2)
        Assert.Equal(5000.0, sheet.Cells(23, "B").Value2)
    End Sub

    ''' <summary>
    ''' With the codes table dropped, the report line for the dealer's name carries ESC G;
    ''' WindowsLines turns that into character 15 in front of the name and leaves no ESC character
    ''' in any line.
    ''' </summary>
    <Fact>
    Public Sub PrinterCodes_BecomeTheMarkersOfTheWindowsPrinterAndStayForTheDotMatrix()
        ' Without a codes table the engine makes it with its own codes (ESC G / ESC H for bold).
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & data.Root & "\Data\setup.mdb")
            cn.Open()
            Using c As New OleDbCommand("drop table codes", cn)
                c.ExecuteNonQuery()
            End Using
        End Using
        Try
            Dim t = Lines("Form201")
            Dim name = LineWith(t, "Navrang Traders")
            Assert.Contains(ChrW(27) & "G", name)
            Dim win = prn.WindowsLines()
            Assert.Contains(ChrW(15) & "Navrang Traders", LineWith(win, "Navrang Traders"))
            Assert.DoesNotContain(win, Function(l) l.Contains(ChrW(27)))
        Finally
            Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & data.Root & "\Data\setup.mdb")
                cn.Open()
                ' The table is emptied rather than dropped, so the following tests find it present
                ' with no rows, which is what the printer setup test expects on first open.
                Using c As New OleDbCommand("delete * from codes", cn)
                    c.ExecuteNonQuery()
                End Using
            End Using
            ' The engine keeps the codes it read until they are released.
            MelviZa.Class1.cls2.releaseVariables()
        End Try
    End Sub

    ''' <summary>
    ''' A second dealer, 8, is made from dealer 7's databases; EASYPRINT lists both, both are
    ''' ticked, and the single File output must show Navrang Traders before Sagar Stores.
    ''' </summary>
    <Fact>
    Public Sub EasyPrint_PrintsTheFormForEachTickedDealerInTurn()
        ' The year's dealer list with a second dealer, whose own databases are the first one's.
        Dim dbcl As New Database.DataDef
        dbcl.StrDataDir = data.Root
        dbcl.yr = "2010"
        dbcl.StrPath = data.Root & "\Data\2010"
        dbcl.Lent = 0
        ' YEARDATA makes the year's tables in Data\2010; with Lent 0, and the call runs on the
        ' test thread here.
        dbcl.UpdateTable("YEARDATA")
        Dim dealer8 = Path.Combine(data.Root, "Data", "2010", "8")
        Directory.CreateDirectory(dealer8)
        File.Copy(Path.Combine(data.Root, "Data", "2010", "7", "Assesses_master.mdb"), Path.Combine(dealer8, "Assesses_master.mdb"), True)
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dealer8 & "\Assesses_master.mdb")
            cn.Open()
            ' With no where clause, every assesses_master row of the copy is renamed and moved to
            ' id 8.
            Using c As New OleDbCommand("update assesses_master set bname = 'Sagar Stores', assessesid = '8'", cn)
                c.ExecuteNonQuery()
            End Using
        End Using
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        ' The connection is closed first, because OleDbConnection refuses a new ConnectionString
        ' while it is open.
        start.cn.Close()
        start.cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & data.Root & "\Data\2010\Assesses.mdb"
        start.cn.Open()
        ' Ids 7 and 8 match the dealers' folder names under Data\2010.
        For Each d In {New Object() {7, "Navrang Traders"}, New Object() {8, "Sagar Stores"}}
            Using c As New OleDbCommand("insert into assesses (id, aname, type, lumpsum) values (?, ?, 'Monthly', 0)", start.cn)
                c.Parameters.AddWithValue("?", d(0))
                c.Parameters.AddWithValue("?", d(1))
                c.ExecuteNonQuery()
            End Using
        Next
        ' The screen size setting that every screen reads when it opens (no resizing).
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & data.Root & "\Data\setup.mdb")
            cn.Open()
            ' A setpath row with Resize 0 is added so the screens open at their designed size.
            Using c As New OleDbCommand("insert into setpath ([Resize]) values (0)", cn)
                c.ExecuteNonQuery()
            End Using
        End Using
        ' EASYPRINT, FORM 201: SHOW DEALER, both ticked, PRINT, then File on the print screen.
        Dim ep = CType(DefaultForm("EasyPrint"), MelviZa.EasyPrint)
        ep.DispP = 2
        ep.Show()
        Try
            CType(ep.Controls.Find("Button5", True)(0), Button).PerformClick()
            Dim grid = CType(ep.Controls.Find("Grid1", True)(0), DataGridView)
            ' Two rows, one for each dealer inserted above.
            Assert.Equal(2, grid.Rows.Count)
            CType(ep.Controls.Find("CheckBox1", True)(0), CheckBox).Checked = True
            CType(ep.Controls.Find("Button1", True)(0), Button).PerformClick()
            Application.DoEvents()
            Assert.Equal("Form201", prn.FlagRep)
            Ctl(Of RadioButton)("RadioButton1").Checked = True
            Ctl(Of ComboBox)("ComboBox1").SelectedIndex = 0
            Ctl(Of Button)("Button3").PerformClick()
            Application.DoEvents()
            Dim txt = File.ReadAllText(Path.Combine(Path.GetDirectoryName(GetType(MelviZa.Printf).Assembly.Location), "Form201.txt"))
            Dim first = txt.IndexOf("Navrang Traders")
            ' Both names appear, and dealer 8's comes after dealer 7's, the order in which the
            ' dealers were ticked.
            Assert.True(first >= 0 AndAlso txt.IndexOf("Sagar Stores") > first)
        Finally
            CType(DefaultForm("Form1"), Form).Close()
            prn.Close()
            ep.Close()
            ' Dealer 7 is put back on the engine and the dealer list, where the printing in turn
            ' may have moved it.
            MelviZa.Class1.cls2.DealerID = "7"
            CType(DefaultForm("Assessessel"), MelviZa.Assessessel).id = "7"
        End Try
    End Sub

    ''' <summary>
    ''' NEW, then SAVE twice for dealer 7; a single row with id 1 and the corrected applicant shows
    ''' that the second SAVE updated the first row instead of adding another.
    ''' </summary>
    <Fact>
    Public Sub Lumpsum_SavesTheApplicationOnceAndASecondSaveUpdatesIt()
        Dim asses = CType(DefaultForm("Assesses"), MelviZa.Assesses)
        ' flag210 on Assesses is set before the lumpsum screen opens, as the menu that leads to it
        ' would set it.
        asses.flag210 = 2
        Dim ls = CType(DefaultForm("lumpsum"), MelviZa.lumpsum)
        ls.Show()
        Try
            ' Looks up a control of the lumpsum screen by name, searching nested containers.
            Dim box = Function(n As String) ls.Controls.Find(n, True)(0)
            ' NEW, the dealer picked, the applicant typed, SAVE; then the applicant corrected, SAVE.
            CType(box("Button7"), Button).PerformClick()
            box("tdid").Text = "7"
            box("taname").Text = "Ramesh Patel"
            box("tnatbus").Text = "Grocery"
            CType(box("Button1"), Button).PerformClick()
            box("taname").Text = "Ramesh K Patel"
            CType(box("Button1"), Button).PerformClick()
            Dim t = MelviZa.AppTable.Fill(MelviZa.AppTable.AppDb(), "lumpsum", "dealid", "7")
            ' Assert.Single fails if the second SAVE inserted a new row.
            Dim row = Assert.Single(t.Rows.Cast(Of DataRow)())
            Assert.Equal("1", row("lumpsumid").ToString())
            Assert.Equal("Ramesh K Patel", row("appname").ToString())
            ' The nature of business typed before the first SAVE survives the second one.
            Assert.Equal("Grocery", row("natureb").ToString())
        Finally
            ls.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Form6 opened with an empty codes table makes 13 code rows and shows 27 for the first
    ''' Initialize code; 28 typed and SAVE stores it in on1 of code 1.
    ''' </summary>
    <Fact>
    Public Sub PrinterSetup_MakesTheDefaultCodesOnFirstOpenAndSavesAnEditedOne()
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & data.Root & "\Data\setup.mdb")
            cn.Open()
            Try
                ' TOOLS, PRINTER SETUP with no codes yet: the 13 codes are made and shown.
                Dim f6 = CType(DefaultForm("Form6"), Form)
                f6.Show()
                Dim bold = f6.Controls.Find("TextBox1", True)(0)
                Assert.Equal("27", bold.Text)
                Using c As New OleDbCommand("select count(*) from codes", cn)
                    Assert.Equal(13, CInt(c.ExecuteScalar()))
                End Using
                ' The first Initialize code changed and SAVE.
                bold.Text = "28"
                CType(f6.Controls.Find("Button1", True)(0), Button).PerformClick()
                Using c As New OleDbCommand("select on1 from codes where code = 1", cn)
                    Assert.Equal("28", c.ExecuteScalar().ToString())
                End Using
            Finally
                ' The rows are deleted and the engine's codes released, so later reports and this
                ' screen start again with no codes.
                Using c As New OleDbCommand("delete * from codes", cn)
                    c.ExecuteNonQuery()
                End Using
                MelviZa.Class1.cls2.releaseVariables()
            End Try
        End Using
    End Sub

    ' Closes each message or input box that the action shows (the modal forms).
    Private Shared Sub ClosingMessages(action As Action)
        ' A Windows Forms timer ticks on the UI thread whenever messages are pumped, which a modal
        ' box's own loop does, so each box opened by action is closed within about 200 ms.
        Dim tmr As New System.Windows.Forms.Timer With {.Interval = 200}
        AddHandler tmr.Tick, Sub()
                                 ' The modal forms are copied to a list first, because closing a
                                 ' form changes Application.OpenForms while it is being
                                 ' enumerated.
                                 For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.Modal).ToList()
                                     f.Close()
                                 Next
                             End Sub
        tmr.Start()
        Try
            action()
        Finally
            ' Stopped in Finally so the timer cannot close the modal boxes of later steps.
            tmr.Stop()
        End Try
    End Sub

    ' The print dialog that a screen opened, its File choice clicked: the text of the file written.
    Private Function PrintedFile() As String
        ' The print screen must already be open; the old output file is deleted first so a file
        ' left by another test cannot pass the check, and File.Delete does nothing when there is
        ' no file.
        Application.DoEvents()
        Assert.True(prn.Visible)
        Dim file = Path.Combine(Path.GetDirectoryName(GetType(MelviZa.Printf).Assembly.Location), prn.FlagRep & ".txt")
        IO.File.Delete(file)
        ClosingMessages(Sub() Ctl(Of Button)("Button3").PerformClick())
        Application.DoEvents()
        ' The viewer that File opened and the print screen are closed before the file is read.
        CType(DefaultForm("Form1"), Form).Close()
        prn.Close()
        Return IO.File.ReadAllText(file)
    End Function

    ''' <summary>
    ''' Runs SQL on dealer 7's Assesses_master.mdb, binding values to the ? markers in order.
    ''' </summary>
    Private Sub Exec(sql As String, ParamArray values() As Object)
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & data.Root & "\Data\2010\7\Assesses_master.mdb")
            cn.Open()
            Dim c As New OleDbCommand(sql, cn)
            For Each v In values
                c.Parameters.AddWithValue("?", v)
            Next
            c.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' The global summary prints fifteen columns in three blocks of five; with 980 paid in May, the
    ''' AMOUNT PAID row shows a blank April column and then 980 in May's.
    ''' </summary>
    <Fact>
    Public Sub GlobalSummary_PrintsEveryColumnOfTheDealersMonths()
        prn.FlagRep = "Summ201"
        prn.Show()
        ' All columns ticked (the dialog's default): the year's months in three blocks, May's payment in its column.
        Dim txt = PrintedFile()
        Assert.Contains("|MONTH/QUARTER        |     April|       May|      June|      July|    August|", txt)
        Assert.Contains("|MONTH/QUARTER        | September|   October|  November|  December|   January|", txt)
        Assert.Contains("|MONTH/QUARTER        |  February|     March|     Total|    Annual|Difference|", txt)
        Assert.Contains("|AMOUNT PAID          |          |       980|", txt)
    End Sub

    ''' <summary>
    ''' Two permits are saved, and 2 is typed on the permits screen; only Shah Infra's permit is
    ''' printed, numbered 1 in its list, and Om Builders is absent.
    ''' </summary>
    <Fact>
    Public Sub Form214_PrintsThePermitsTickedInThePrintDialog()
        Exec("insert into permite ([assid],[permid],[contname],[desc],[begdate],[compdate],[amt]) values (?,?,?,?,?,?,?)", "7", "1", "Om Builders", "Road", "01/05/2010", "01/09/2010", "90000")
        Exec("insert into permite ([assid],[permid],[contname],[desc],[begdate],[compdate],[amt]) values (?,?,?,?,?,?,?)", "7", "2", "Shah Infra", "Bridge", "01/06/2010", "01/12/2010", "250000")
        Try
            ' The permits screen's PRINT on its second row.
            Dim pm = DefaultForm("permite")
            pm.Controls.Find("TextBox1", True)(0).Text = "2"
            prn.FlagRep = "Form214"
            prn.Show()
            Dim txt = PrintedFile()
            Assert.Contains("1   Shah Infra           Bridge              01/06/2010  01/12/2010     250000", txt)
            Assert.DoesNotContain("Om Builders", txt)
        Finally
            ' Both permits are deleted, whether the test passed or failed.
            Exec("delete * from permite")
        End Try
    End Sub

    <Fact>
    Public Sub Form214A_MenuItemPrintsForm214A()
        Dim asses = DefaultForm("Assesses")
        ' The menu handler is invoked through reflection with a Nothing sender, as the Form 214A
        ' menu item's click would run it.
        asses.GetType().GetMethod("ToolStripMenuItem14_Click", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(asses, {Nothing, EventArgs.Empty})
        ' Assesses is enabled again after the handler has run, before the printed file is read.
        asses.Enabled = True
        Dim txt = PrintedFile()
        Assert.Contains("FORM 214A", txt)
        Assert.Contains("by me during the year 2010 or for the remaining period of the year.", txt)
    End Sub

    ''' <summary>
    ''' RetPrint's Button2 prints the set in a single file; the return's Tax Period line must come
    ''' first, then FORM 201A, then FORM 201B.
    ''' </summary>
    <Fact>
    Public Sub PrintReturnSet_PrintsTheReturnAndItsAnnexuresOneAfterAnother()
        Dim rp = DefaultForm("RetPrint")
        rp.Show()
        Try
            CType(rp.Controls.Find("Button2", True)(0), Button).PerformClick()
            Dim txt = PrintedFile()
            Dim ret = txt.IndexOf("Tax Period       : From 01/04/2010 To 30/04/2010")
            Dim a = txt.IndexOf("FORM 201A")
            Assert.True(ret >= 0 AndAlso a > ret AndAlso txt.IndexOf("FORM 201B") > a)
            Assert.Contains("C-101", txt)
        Finally
            rp.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Two partners are saved; Meena Shah is chosen as Partner with 01/07/2010, and only her
    ''' authorisation, with that date, is printed.
    ''' </summary>
    <Fact>
    Public Sub Form101C_PrintsTheAuthorisationOfThePersonChosenOnItsScreen()
        ' The auth column is given the strings "true" and "false".
        Exec("insert into partners ([partnerid],[assessesid],[pname],[desig],[auth]) values (?,?,?,?,?)", 1, "7", "Ramesh Patel", "Proprietor", "true")
        Exec("insert into partners ([partnerid],[assessesid],[pname],[desig],[auth]) values (?,?,?,?,?)", 2, "7", "Meena Shah", "Accountant", "false")
        Dim ad = DefaultForm("AuthDet")
        ad.Show()
        Try
            CType(ad.Controls.Find("ComboBox1", True)(0), ComboBox).SelectedItem = "Meena Shah"
            CType(ad.Controls.Find("ComboBox2", True)(0), ComboBox).SelectedItem = "Partner"
            ad.Controls.Find("TextBox1", True)(0).Text = "01/07/2010"
            CType(ad.Controls.Find("Button1", True)(0), Button).PerformClick()
            Dim txt = PrintedFile()
            Assert.Contains("Do hereby authorize Meena Shah", txt)
            Assert.Contains("2.  I ", txt)
            Assert.Contains("Date : 01/07/2010", txt)
            Assert.DoesNotContain("authorize Ramesh Patel", txt)
        Finally
            ad.Close()
            Exec("delete * from partners")
        End Try
    End Sub

    <Fact>
    Public Sub Form206_PrintsTheSeparateReturnSavedOnItsScreen()
        Dim sr = DefaultForm("sepreturn")
        sr.Show()
        Try
            ' A row is added to the table bound to the screen's grid, and the current cell is set
            ' to that row before SAVE and PRINT.
            Dim grid = CType(sr.Controls.Find("DataGridView1", True)(0), DataGridView)
            Dim t = CType(grid.DataSource, DataTable)
            Dim row = t.NewRow()
            row("sepid") = "S1" : row("assname") = "Navrang Traders" : row("regno") = "24071234567"
            row("bname1") = "Navrang Annexe" : row("breg1") = "24079999999" : row("bjur1") = "Ghatak 8"
            t.Rows.Add(row)
            grid.CurrentCell = grid.Rows(0).Cells("sepid")
            ' SAVE's message boxes are closed as they appear.
            ClosingMessages(Sub() CType(sr.Controls.Find("Button1", True)(0), Button).PerformClick())
            CType(sr.Controls.Find("Button2", True)(0), Button).PerformClick()
            Dim txt = PrintedFile()
            Assert.Contains("dealer with registration no", txt)
            Assert.Contains("24071234567", txt)
            Assert.Contains("Navrang Annexe", txt)
        Finally
            sr.Close()
            ' An empty table named sepreturn is saved with no key column and no key value.
            MelviZa.AppTable.Save(MelviZa.AppTable.AppDb(), New DataTable("sepreturn"), "", "")
        End Try
    End Sub

    ''' <summary>
    ''' Button5 opens page setting; a top margin of 5 is saved, the print screen is enabled again,
    ''' and the next print starts with 5 margin lines plus the report's own blank one, 6 in all,
    ''' before FORM 201 indented by 30 spaces.
    ''' </summary>
    <Fact>
    Public Sub PageSetting_FromThePrintDialogKeepsItsValuesForTheReports()
        prn.FlagRep = "Form201"
        prn.Show()
        Try
            Ctl(Of Button)("Button5").PerformClick()
            Dim ps = CType(DefaultForm("Pagesetting"), MelviZa.Pagesetting)
            Assert.True(ps.Visible)
            ps.Controls.Find("TextBox3", True)(0).Text = "5"
            CType(ps.Controls.Find("Button1", True)(0), Button).PerformClick()
            Assert.True(prn.Enabled)
            ' A new start reads them from pagesetup.
            Assert.Equal(5, CType(DefaultForm("Pagesetting"), MelviZa.Pagesetting).topmargin)
            ' The report begins below the top margin of five lines (and the report's own blank one).
            Assert.StartsWith(String.Concat(Enumerable.Repeat(" " & vbCrLf, 6)) & Space(30) & "FORM 201", PrintedFile())
        Finally
            prn.Close()
            Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & data.Root & "\Data\setup.mdb")
                cn.Open()
                Call New OleDbCommand("delete * from pagesetup", cn).ExecuteNonQuery()
            End Using
            ' After pagesetup is emptied, readsetup reloads the settings so later tests print
            ' without the margin.
            CType(DefaultForm("Pagesetting"), MelviZa.Pagesetting).readsetup()
        End Try
    End Sub

    <Fact>
    Public Sub LicenceHolderInfo_PrintsTheParticularsThatRegisterSoftwareTook()
        ' The licence database is made from the SQL script beside the build output and given to
        ' Demo through its Path property.
        Dim vat = Path.Combine(data.Root, "MelviZa.vat")
        Using con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & vat)
            con.Open()
            Call New Mono.Data.Sqlite.SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "004_MelviZa", "data", "MelviZa.vat.sql")), con).ExecuteNonQuery()
        End Using
        Dim demo = CType(DefaultForm("Demo"), MelviZa.Demo)
        demo.Path = data.Root
        Dim reg = DefaultForm("Registration")
        reg.Show()
        reg.Controls.Find("TextBox1", True)(0).Text = "Shah & Co"
        reg.Controls.Find("TextBox3", True)(0).Text = "Tax Practitioner"
        reg.Controls.Find("TextBox9", True)(0).Text = "Ahmedabad"
        reg.Controls.Find("TextBox10", True)(0).Text = "380001"
        ' REGISTER's message boxes are closed as they appear.
        ClosingMessages(Sub() CType(reg.Controls.Find("Button1", True)(0), Button).PerformClick())
        demo.Hide()
        Dim t = Lines("REGFORM")
        Assert.Contains("Tax Practitioner", LineWith(t, "Tax Practitioner"))
        Assert.Contains("Ahmedabad - 380001", LineWith(t, "Ahmedabad - "))
        Assert.Contains(Format(Today, "dd/MM/yyyy"), t(Array.FindIndex(t, Function(l) l.Contains("INSTALLATION DATE")) + 1))
        ' The copy stays unregistered.
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & vat)
            cn.Open()
            ' After registering, the Registration table's registered value is still N.
            Assert.Equal("N", New OleDbCommand("select registered from Registration", cn).ExecuteScalar().ToString())
        End Using
        File.Delete(vat)
    End Sub

    ''' <summary>
    ''' One sales turnover row, with 1000 against 50000 (1000 is 2 % of 50000); 1 typed on its
    ''' screen chooses the row, and the rate line must show 2 %.
    ''' </summary>
    <Fact>
    Public Sub Form216_PrintsTheRateOfTheComposition()
        Exec("insert into sturnover ([Assessesid],[stid],[fdate],[tdate],[permno],[recamt],[amtperc2]) values (?,?,?,?,?,?,?)", "7", "1", "01/04/2010", "30/04/2010", "P-1", 50000, 1000)
        Try
            DefaultForm("sturnover").Controls.Find("TextBox11", True)(0).Text = "1"
            Assert.Contains("rate of      2 %", LineWith(Lines("Form216"), "Amount calculated at the rate"))
        Finally
            Exec("delete * from sturnover")
        End Try
    End Sub

    ''' <summary>
    ''' The manager row with id 1 is chosen on its screen; the nominee's status, Accountant, must be
    ''' on the nominated-person line.
    ''' </summary>
    <Fact>
    Public Sub Form106_PrintsTheNomineesStatus()
        Exec("insert into manager ([mname],[desig],[nomnm],[nomst],[id]) values (?,?,?,?,?)", "Kiran Desai", "Manager", "Anil Desai", "Accountant", 1)
        Try
            DefaultForm("manager").Controls.Find("TextBox1", True)(0).Text = "1"
            Assert.Contains("Accountant", LineWith(Lines("Form106"), "Status of the person nominated"))
        Finally
            Exec("delete * from manager")
        End Try
    End Sub

    ''' <summary>
    ''' Runs after each test and puts back the culture captured before the constructor.
    ''' </summary>
    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = culture
    End Sub
End Class
