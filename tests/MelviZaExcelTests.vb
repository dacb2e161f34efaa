Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports System.Threading.Tasks
Imports Xunit

' MelviZa's imports (ImpFile with its own layout setup, ImpView) and e-returns (ExcelView.MakeFile
' over the templates of 004_MelviZa/data) through the forms' own code, on a dealer folder that
' Database.DataDef builds (data\2024\7, monthly returns).
Public Class MelviZaExcelTests

    Private Shared Function Dealer() As String
        Dim root = Path.Combine(Path.GetTempPath(), "mzx" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "data", "2024", "7"))
        File.WriteAllBytes(Path.Combine(root, "db1.mdb"), New Byte() {})
        ' MASTDATA is built as well here because the import screens need it; the entry tests build
        ' only the year and dealer sets.
        For Each kind In {"MASTDATA|\data", "YEARDATA|\data\2024", "DEALDATA|\data\2024\7"}
            Dim d As New Database.DataDef
            d.StrDataDir = root
            d.StrPath = root & kind.Split("|"c)(1)
            d.yr = "2024"
            Assert.True(Task.Run(Sub() d.UpdateTable(kind.Split("|"c)(0))).Wait(60000))
        Next
        ' The templates, as the build lays them beside the program.
        For Each f In Directory.GetFiles(Path.GetDirectoryName(GetType(MelviZa.StartFrm).Assembly.Location), "*.xls")
            ' Overwrite is true, though the folder is new for each test.
            File.Copy(f, Path.Combine(root, Path.GetFileName(f)), True)
        Next
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        start.StrDataDir = root
        start.yr = 2024
        Dim sel = CType(DefaultForm("Assessessel"), MelviZa.Assessessel)
        sel.id = "7"
        sel.rettype = 1
        Return root
    End Function

    ''' <summary>
    ''' Find searches child controls too; taking index 0 throws if no control has that name.
    ''' </summary>
    Private Shared Function Ctl(Of T As Control)(frm As Form, name As String) As T
        Return CType(frm.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Click(frm As Form, button As String)
        Ctl(Of Button)(frm, button).PerformClick()
        ' Lets work posted by the click run before the test reads the screen.
        Application.DoEvents()
    End Sub

    Private Shared Function Table(root As String, sql As String) As DataTable
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "\data\2024\7\Assesses_master.mdb")
            Dim t As New DataTable
            Call New OleDbDataAdapter(sql, con).Fill(t)
            Return t
        End Using
    End Function

    ' Runs act; message boxes it raises meanwhile are answered (Yes where asked for, else closed) and their
    ' texts kept.
    Private Shared Function Answered(act As Action, Optional yes As Boolean = False) As List(Of String)
        Dim texts As New List(Of String)
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Modal Then
                                       ' A box's text is kept as all of its child controls' texts
                                       ' joined with spaces.
                                       texts.Add(String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                                       Dim b = f.Controls.OfType(Of Button)().FirstOrDefault(Function(c) c.Text = "Yes")
                                       ' A box without a Yes button is closed even when yes is
                                       ' True.
                                       If yes AndAlso b IsNot Nothing Then b.PerformClick() Else f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        act()
        Application.DoEvents()
        t.Stop()
        Return texts
    End Function

    ' The comma text import of a sales file for April: the layout set up and saved on the screen's
    ' setup panel, the file viewed, then imported.
    Private Shared Function ImportSales(root As String) As MelviZa.ImpFile
        Dim file = Path.Combine(root, "sales.txt")
        ' Four data lines follow the header. S-1 spans two lines, one for each good, and S-3 is
        ' dated in May, so an April import should leave it out.
        IO.File.WriteAllLines(file, {
            "BILL,DATE,PARTY,RC,GOODS,VALUE,TAX,TOTAL",
            """S-1"",05/04/2024,Patel & Co,RC9,""Rice"",1000,50,1050",
            """S-1"",05/04/2024,Patel & Co,RC9,""Soap"",200,25,225",
            """S-2"",09/04/2024,Mehta,RC4,""Rice"",400,20,420",
            """S-3"",02/05/2024,Shah,RC1,""Rice"",999,1,1000"})
        Dim imp = CType(DefaultForm("ImpFile"), MelviZa.ImpFile)
        ' This comma file uses FileFlg 2; the dBASE purchase import below uses 3.
        imp.FileFlg = 2
        Answered(Sub() imp.Show())
        Click(imp, "Button4")
        For i = 1 To 8
            Ctl(Of CheckBox)(imp, "CheckBox" & i).Checked = True
        Next
        ' Columns: invoice 1, date 2, party 3, R.C. 4, goods 5, value 6, tax 7, total 8.
        For Each p In {"2|1", "4|2", "6|3", "8|4", "10|5", "12|6", "14|7", "16|8", "34|2", "35|0"}
            Ctl(Of TextBox)(imp, "TextBox" & p.Split("|"c)(0)).Text = p.Split("|"c)(1)
        Next
        Click(imp, "Button7")
        Ctl(Of TextBox)(imp, "TextBox1").Text = file
        Ctl(Of ComboBox)(imp, "ComboBox1").SelectedIndex = 0
        Ctl(Of ComboBox)(imp, "ComboBox2").SelectedIndex = 1
        Return imp
    End Function

    <Fact>
    Public Sub ACommaTextFileIsViewedAndImportedIntoTheSalesOfTheMonth()
        Dim root = Dealer()
        Dim imp = ImportSales(root)
        Click(imp, "Button5")
        Dim view = CType(DefaultForm("ImpView"), Form)
        Dim grid = Ctl(Of DataGridView)(view, "DataGridView1")
        ' Three rows appear: the May line is not shown.
        Assert.Equal(3, grid.Rows.Cast(Of DataGridViewRow)().Count(Function(r) Not r.IsNewRow))
        ' The view puts the date before the bill number; row 1 is the second good of S-1.
        Assert.Equal({"05/04/2024", "S-1", "Patel & Co", "RC9", "Soap", "200", "25", "225"},
                     Enumerable.Range(0, 8).Select(Function(c) CStr(grid.Rows(1).Cells(c).Value)).ToArray())
        view.Close()
        Answered(Sub() Click(imp, "Button2"))
        Dim sales = Table(root, "select * from sales order by saleid")
        ' The two lines of S-1 become one invoice, whose gtotal 1275 is 1050 + 225.
        Assert.Equal({"S-1", "S-2"}, sales.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("invno"))).ToArray())
        Assert.Equal(1275.0, sales.Rows(0)("gtotal"))
        Assert.Equal("Patel & Co", sales.Rows(0)("name"))
        ' sales_comm's invno holds the parent's saleid, so the lookup passes it as text.
        Dim goods = Table(root, "select * from sales_comm where invno = '" & sales.Rows(0)("saleid").ToString() & "' order by goodid")
        Assert.Equal({"Rice", "Soap"}, goods.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r("goods"))).ToArray())
        ' The party of S-2 is added to customer exactly once.
        Assert.Equal(1, Table(root, "select * from customer where name = 'Mehta'").Rows.Count)
        imp.Close()
    End Sub

    <Fact>
    Public Sub ADBaseFileIsImportedIntoThePurchasesUpToItsLastInvoice()
        Dim root = Dealer()
        ' Each field spec is name:type:length. P-0 comes first in the file but is dated in May,
        ' and is left out.
        DbaseTransferTests.WriteDbf(Path.Combine(root, "purch.dbf"), "BILLNO:C:6,BDATE:D:8,PARTY:C:12,RCNO:C:5,GOODS:C:10,AMOUNT:N:10,TAX:N:8,TOTAL:N:10",
                                    New Object() {"P-0", #5/2/2024#, "Shah", "RC2", "Oil", 300, 15, 315},
                                    New Object() {"P-1", #4/6/2024#, "Mehta", "RC1", "Wheat", 400, 16, 416},
                                    New Object() {"P-2", #4/8/2024#, "Shah", "RC2", "Oil", 100, 5, 105})
        Dim imp = CType(DefaultForm("ImpFile"), MelviZa.ImpFile)
        imp.FileFlg = 3
        Answered(Sub() imp.Show())
        Click(imp, "Button4")
        For i = 1 To 8
            Ctl(Of CheckBox)(imp, "CheckBox" & i).Checked = True
        Next
        For Each p In {"2|BILLNO", "4|BDATE", "6|PARTY", "8|RCNO", "10|GOODS", "12|AMOUNT", "14|TAX", "16|TOTAL"}
            Ctl(Of TextBox)(imp, "TextBox" & p.Split("|"c)(0)).Text = p.Split("|"c)(1)
        Next
        Click(imp, "Button7")
        ' The dBASE file as the code takes its name apart: at its backslashes.
        Ctl(Of TextBox)(imp, "TextBox1").Text = root.Replace("/", "\") & "\purch.dbf"
        Ctl(Of ComboBox)(imp, "ComboBox1").SelectedIndex = 0
        Ctl(Of ComboBox)(imp, "ComboBox2").SelectedIndex = 0
        Answered(Sub() Click(imp, "Button2"))
        imp.Close()
        Dim bought = Table(root, "select * from purchase order by saleid")
        Assert.Equal({"P-1|06/04/2024|416", "P-2|08/04/2024|105"},
                     bought.Rows.Cast(Of DataRow)().Select(Function(r) r("invno") & "|" & r("date") & "|" & r("gtotal")).ToArray())
        Assert.Equal("Oil", Table(root, "select * from purchase_comm where invno = '" & bought.Rows(1)("saleid").ToString() & "'").Rows(0)("goods"))
        ' The three purchases name two different parties, so supplier ends up with two rows.
        Assert.Equal(2, Table(root, "select * from supplier").Rows.Count)
    End Sub

    ' IMPORT > EXCEL SHEET (MELVIZA): the shipped SALES.xls filled in (dates as text, as its header asks) and
    ' its dealer confirmed; April's invoice is stored with its date, amounts and goods, May's is left.
    <Fact>
    Public Sub TheMelvizaSalesSheetsInvoicesOfTheMonthAreStoredWithTheirDates()
        Dim root = Dealer()
        Dim book = New Microsoft.Office.Interop.Excel.Application().Workbooks.Add(Path.Combine(root, "SALES.xls"))
        ' Each entry is sheet|row|column|value, with every value written as text.
        For Each c In {"2|3|A|Patel & Co", "3|3|A|Rice", "3|3|B|4",
                       "4|3|A|4", "4|3|B|S-1", "4|3|C|05/04/2024", "4|3|D|Patel & Co", "4|3|E|RC9", "4|3|F|1040", "4|3|G|1000", "4|3|H|40",
                       "4|4|A|4", "4|4|B|S-2", "4|4|C|02/05/2024", "4|4|D|Patel & Co", "4|4|E|RC9", "4|4|F|416", "4|4|G|400", "4|4|H|16",
                       "5|3|A|S-1", "5|3|C|Rice", "5|3|D|1000", "5|3|E|40", "5|3|F|1040", "5|3|G|4"}
            Dim v = c.Split("|"c)
            book.Worksheets(CInt(v(0))).Cells(CInt(v(1)), v(2)).Value2 = v(3)
        Next
        book.SaveAs(Path.Combine(root, "april.xls"))
        ' The screen size setting that the screen reads when it opens (the start adds it; no resizing).
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "\data\Setup.mdb")
            cn.Open()
            Call New OleDbCommand("insert into setpath ([Resize]) values (0)", cn).ExecuteNonQuery()
        End Using
        Dim imp = CType(DefaultForm("ExcelImp"), MelviZa.ExcelImp)
        Answered(Sub() imp.Show())
        Ctl(Of ComboBox)(imp, "ComboBox2").SelectedIndex = 1
        Ctl(Of ComboBox)(imp, "ComboBox1").SelectedIndex = 0
        Ctl(Of TextBox)(imp, "TextBox1").Text = Path.Combine(root, "april.xls")
        ' yes:=True answers the dealer confirmation that the import asks for.
        Answered(Sub() Click(imp, "Button2"), yes:=True)
        imp.Close()
        Dim sales = Table(root, "select * from sales")
        ' Only the April invoice S-1 is stored; S-2 is dated in May.
        Assert.Equal({"S-1|05/04/2024|1040|1000|40"},
                     sales.Rows.Cast(Of DataRow)().Select(Function(r) r("invno") & "|" & r("date") & "|" & r("gtotal") & "|" & r("gbill") & "|" & r("gtax")).ToArray())
        Assert.Equal("Rice", Table(root, "select * from sales_comm where invno = '" & sales.Rows(0)("saleid").ToString() & "'").Rows(0)("goods"))
    End Sub

    ' IMPORT > EXCEL SHEET (GOVT.): a sales list in the e-return's layout (from row 5: bill, date, party, R.C.,
    ' goods, value, tax, total); its lines are grouped into invoices with their total, value and tax, and
    ' each line takes the rate of its commodity, also of one that the import adds.
    <Fact>
    Public Sub AGovtSalesListIsImportedAsInvoicesWithTheirTotalValueAndTax()
        Dim root = Dealer()
        Dim book = New Microsoft.Office.Interop.Excel.Application().Workbooks.Add()
        Dim rows = {"S-1|05/04/2024|Patel & Co|RC9|Rice|1000|50|1050", "S-1|05/04/2024|Patel & Co|RC9|Soap|200|25|225",
                    "S-2|09/04/2024|Mehta|RC4|Rice|400|20|420"}
        For r = 0 To rows.Length - 1
            For c = 0 To 7
                ' The rows start at row 5 and column B, matching the layout the header comment
                ' describes.
                book.Worksheets(1).Cells(5 + r, 2 + c).Value2 = rows(r).Split("|"c)(c)
            Next
        Next
        book.SaveAs(Path.Combine(root, "R201A.xls"))
        Dim exl = CType(DefaultForm("EXLIMPORT"), MelviZa.EXLIMPORT)
        Answered(Sub() exl.Show())
        Ctl(Of ComboBox)(exl, "ComboBox2").SelectedIndex = 1
        Ctl(Of ComboBox)(exl, "ComboBox1").SelectedIndex = 0
        Ctl(Of TextBox)(exl, "TextBox1").Text = Path.Combine(root, "R201A.xls")
        Answered(Sub() Click(exl, "Button2"))
        exl.Close()
        ' S-1's two lines are grouped: total 1050 + 225 = 1275, value 1000 + 200 = 1200 and tax 50
        ' + 25 = 75.
        Assert.Equal({"S-1|05/04/2024|1275|1200|75", "S-2|09/04/2024|420|400|20"},
                     Table(root, "select * from sales order by saleid").Rows.Cast(Of DataRow)().Select(
                         Function(r) r("invno") & "|" & r("date") & "|" & r("gtotal") & "|" & r("gbill") & "|" & r("gtax")).ToArray())
        ' Both Rice lines take a rate of 5, which matches 50 on 1000 and 20 on 400.
        Assert.Equal({5.0, 5.0}, Table(root, "select perc from sales_comm where goods = 'Rice'").Rows.Cast(Of DataRow)().Select(Function(r) CDbl(r("perc"))).ToArray())
    End Sub

    <Fact>
    Public Sub TheSalesListEReturnIsWrittenAsXlsAndCsvWithTheMonthsInvoices()
        Dim root = Dealer()
        Dim imp = ImportSales(root)
        ' The sales are imported first so that the e-return has April's invoices to write.
        Answered(Sub() Click(imp, "Button2"))
        imp.Close()
        Dim ev = CType(DefaultForm("ExcelView"), MelviZa.ExcelView)
        ev.ERetMenu = True
        ev.FlagType = "Form201A"
        Answered(Sub() ev.Show())
        Ctl(Of ComboBox)(ev, "ComboBox1").SelectedIndex = 0
        Click(ev, "Button2")
        Dim made = Path.Combine(root, "data", "2024", "7", "EFile", "April", "R201A")
        Assert.Equal("File Created SuccessFully", Ctl(Of Label)(ev, "Label6").Text)
        ' Lines made only of commas are dropped before comparing.
        Dim csv = File.ReadAllLines(made & ".csv").Where(Function(l) l.Trim(","c) <> "").ToArray()
        Assert.Equal({",S-1,05/04/2024,Patel & Co,RC9,Rice,1000,50,1050",
                      ",S-1,05/04/2024,Patel & Co,RC9,Soap,200,25,225",
                      ",S-2,09/04/2024,Mehta,RC4,Rice,400,20,420"}, csv)
        Dim book = New Microsoft.Office.Interop.Excel.Application().Workbooks.Add(made & ".xls")
        Dim sheet = book.Worksheets(1)
        ' The data rows start at row 5, so the third invoice line lands in row 7; its party is in
        ' column D.
        Assert.Equal("Mehta", sheet.Cells(7, "D").Value2)
        ev.Close()
    End Sub

    <Fact>
    Public Sub AMissingTemplateLeavesTheFileUnmadeWithTheScreensMessage()
        Dim root = Dealer()
        ' Removing the template that Form203 needs makes the file creation fail.
        File.Delete(Path.Combine(root, "VAT_RET_203_Monthly.xls"))
        Dim ev = CType(DefaultForm("ExcelView"), MelviZa.ExcelView)
        ev.ERetMenu = True
        ev.FlagType = "Form203"
        Answered(Sub() ev.Show())
        Ctl(Of ComboBox)(ev, "ComboBox1").SelectedIndex = 0
        Answered(Sub() Click(ev, "Button2"))
        Assert.Equal("File Creation Error !", Ctl(Of Label)(ev, "Label6").Text)
        ' No partial output file is left behind when the file cannot be made.
        Assert.False(File.Exists(Path.Combine(root, "data", "2024", "7", "EFile", "April", "R203.xls")))
        ev.Close()
    End Sub
End Class
