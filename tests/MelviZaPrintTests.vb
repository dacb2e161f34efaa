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

    Private ReadOnly data As TaxReportsData
    Private ReadOnly culture As CultureInfo = Thread.CurrentThread.CurrentCulture

    Private ReadOnly prn As MelviZa.Printf

    ' A control of the print screen, as the screen's user sets it.
    Private Function Ctl(Of T As Control)(name As String) As T
        Return CType(prn.Controls.Find(name, True)(0), T)
    End Function

    Public Sub New(d As TaxReportsData)
        data = d
        ' StartFrm sets the user's short date format to MM/dd/yyyy before anything is printed.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        ' What the login and the dealer list set, and Assesses for the engine, before a print item.
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        start.StrDataDir = data.Root
        start.yr = 2010
        Dim sel = CType(DefaultForm("Assessessel"), MelviZa.Assessessel)
        sel.id = "7"
        sel.rettype = 1
        MelviZa.Class1.cls2.DealerID = "7"
        prn = CType(DefaultForm("Printf"), MelviZa.Printf)
        Ctl(Of RadioButton)("RadioButton1").Checked = True
        Ctl(Of ComboBox)("ComboBox1").SelectedIndex = 0
        Ctl(Of TextBox)("TextBox1").Text = "30/06/2010"
    End Sub

    Private Function Lines(flag As String) As String()
        prn.FlagRep = flag
        Assert.True(prn.MakeReport())
        Return MelviZa.Class1.cls2.str.Where(Function(l) l IsNot Nothing).ToArray()
    End Function

    Private Shared Function LineWith(lines As String(), part As String) As String
        Return lines.First(Function(l) l.Contains(part))
    End Function

    <Fact>
    Public Sub Form201_PrintsTheChosenMonthsReturnWithItsChallans()
        Dim t = Lines("Form201")
        Assert.Equal("Tax Period       : From 01/04/2010 To 30/04/2010", LineWith(t, "Tax Period"))
        Assert.Contains("Navrang Traders", t)
        Assert.Equal("C-101       10/05/2010   State Bank".PadRight(65) & "1250".PadLeft(13), LineWith(t, "C-101"))
        Assert.Equal("(in Words Four Thousand Seven Hundred Fifty Rupees Only)", LineWith(t, "in Words"))
    End Sub

    <Fact>
    Public Sub Form201_TheSecondMonthOfTheListPrintsMay()
        Ctl(Of ComboBox)("ComboBox1").SelectedIndex = 1
        Dim t = Lines("Form201")
        Assert.Equal("Tax Period       : From 01/05/2010 To 31/05/2010", LineWith(t, "Tax Period"))
        Assert.EndsWith(":Revised", LineWith(t, "Original/Revised"))
    End Sub

    <Fact>
    Public Sub Form101_PrintsTheApplicationOfTheDealer()
        Dim t = Lines("Form101")
        Assert.Contains("Shri/Smt/Kum.               : Ramesh Patel", LineWith(t, "Shri/Smt/Kum."))
        Assert.Contains("(a)  Income Tax Permanent Account Number (PAN) : AAAPN1234K", LineWith(t, "Permanent Account Number"))
    End Sub

    <Fact>
    Public Sub Cst_PrintsFormIIIBOfTheMonth()
        Dim t = Lines("CST")
        Assert.Equal("[\/] Monthly Return", LineWith(t, "Monthly Return"))
        Assert.EndsWith("     100000", LineWith(t, "1. Gross Turnover of Sales"))
        Assert.Equal("CST-9                12/05/2010      2345.5 14/05/2010 Bank of Baroda         ", LineWith(t, "CST-9"))
    End Sub

    <Fact>
    Public Sub Form306_PrintsTheRefundApplicationSavedForTheDealer()
        ' The rows as the Refund screen saves them, and the one chosen for print.
        Dim t = MelviZa.AppTable.Fill(MelviZa.AppTable.AppDb(), "refund", "dealid", "7")
        t.Rows.Add("7", "R1", "Navrang Traders", "24071234567", "01/04/2010", "30/04/2010", "Ahmedabad", "")
        t.Rows.Add("7", "R2", "Navrang Traders", "24071234567", "01/05/2010", "31/05/2010", "Ahmedabad", "")
        MelviZa.AppTable.Save(MelviZa.AppTable.AppDb(), t, "dealid", "7")
        Dim refund = CType(DefaultForm("Refund"), Form)
        refund.Controls.Find("TextBox1", True)(0).Text = "R2"
        Dim lines = Me.Lines("Form306")
        Assert.Equal("    Navrang Traders", LineWith(lines, "Navrang Traders").TrimEnd())
        Assert.Contains("period 01/05/2010 is furnished on 31/05/2010", LineWith(lines, "period "))
    End Sub

    <Fact>
    Public Sub File_WritesThePlainReportBesideTheProgramAndShowsIt()
        prn.FlagRep = "Form201"
        prn.Show()
        Ctl(Of RadioButton)("RadioButton1").Checked = True
        Ctl(Of ComboBox)("ComboBox1").SelectedIndex = 0
        Ctl(Of Button)("Button3").PerformClick()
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
        File.Copy(Path.Combine(bin, "..", "004_MelviZa", "data", "VAT_RET_201_Monthly.xls"), Path.Combine(data.Root, "VAT_RET_201_Monthly.xls"), True)
        ' e-RETURN, FORM 201: the month is chosen and the file made.
        Dim ev = CType(DefaultForm("ExcelView"), MelviZa.ExcelView)
        ev.ERetMenu = True
        ev.FlagType = "Form201"
        ev.Show()
        CType(ev.Controls.Find("ComboBox1", True)(0), ComboBox).SelectedIndex = 0
        CType(ev.Controls.Find("Button2", True)(0), Button).PerformClick()
        ev.Close()
        Dim made = Path.Combine(data.Root, "data", "2010", "7", "EFile", "April", "R201.xls")
        ' The file is read back through the Excel stand-in, as Excel would open it.
        Dim app As Object = Activator.CreateInstance(GetType(MelviZa.Printf).Assembly.GetReferencedAssemblies().Where(Function(a) a.Name = "Microsoft.Office.Interop.Excel").Select(Function(a) Assembly.Load(a)).First().GetType("Microsoft.Office.Interop.Excel.Application"))
        Dim sheet As Object = app.Workbooks.Add(made).Worksheets(1)
        Assert.Equal(100000.0, sheet.Cells(19, "B").Value2)
        Assert.Equal(80000.0, sheet.Cells(19, "C").Value2)
        Assert.Equal(5000.0, sheet.Cells(23, "B").Value2)
    End Sub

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
                Using c As New OleDbCommand("delete * from codes", cn)
                    c.ExecuteNonQuery()
                End Using
            End Using
            ' The engine keeps the codes it read until they are released.
            MelviZa.Class1.cls2.releaseVariables()
        End Try
    End Sub

    <Fact>
    Public Sub EasyPrint_PrintsTheFormForEachTickedDealerInTurn()
        ' The year's dealer list with a second dealer, whose own databases are the first one's.
        Dim dbcl As New Database.DataDef
        dbcl.StrDataDir = data.Root
        dbcl.yr = "2010"
        dbcl.StrPath = data.Root & "\Data\2010"
        dbcl.Lent = 0
        dbcl.UpdateTable("YEARDATA")
        Dim dealer8 = Path.Combine(data.Root, "Data", "2010", "8")
        Directory.CreateDirectory(dealer8)
        File.Copy(Path.Combine(data.Root, "Data", "2010", "7", "Assesses_master.mdb"), Path.Combine(dealer8, "Assesses_master.mdb"), True)
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & dealer8 & "\Assesses_master.mdb")
            cn.Open()
            Using c As New OleDbCommand("update assesses_master set bname = 'Sagar Stores', assessesid = '8'", cn)
                c.ExecuteNonQuery()
            End Using
        End Using
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        start.cn.Close()
        start.cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & data.Root & "\Data\2010\Assesses.mdb"
        start.cn.Open()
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
            Assert.True(first >= 0 AndAlso txt.IndexOf("Sagar Stores") > first)
        Finally
            CType(DefaultForm("Form1"), Form).Close()
            prn.Close()
            ep.Close()
            MelviZa.Class1.cls2.DealerID = "7"
            CType(DefaultForm("Assessessel"), MelviZa.Assessessel).id = "7"
        End Try
    End Sub

    <Fact>
    Public Sub Lumpsum_SavesTheApplicationOnceAndASecondSaveUpdatesIt()
        Dim asses = CType(DefaultForm("Assesses"), MelviZa.Assesses)
        asses.flag210 = 2
        Dim ls = CType(DefaultForm("lumpsum"), MelviZa.lumpsum)
        ls.Show()
        Try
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
            Dim row = Assert.Single(t.Rows.Cast(Of DataRow)())
            Assert.Equal("1", row("lumpsumid").ToString())
            Assert.Equal("Ramesh K Patel", row("appname").ToString())
            Assert.Equal("Grocery", row("natureb").ToString())
        Finally
            ls.Close()
        End Try
    End Sub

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
                Using c As New OleDbCommand("delete * from codes", cn)
                    c.ExecuteNonQuery()
                End Using
                MelviZa.Class1.cls2.releaseVariables()
            End Try
        End Using
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = culture
    End Sub
End Class
