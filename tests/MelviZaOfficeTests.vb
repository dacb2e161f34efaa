Imports System.Data.OleDb
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports System.Threading.Tasks
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' MelviZa's office tools through the forms' own code: the analysis screens (GenReports and its
''' query designer YearSummary) and the backup and restore screens, on a data folder of their own.
''' </summary>
Public Class MelviZaOfficeTests
    Implements IDisposable

    Private ReadOnly culture As CultureInfo = Thread.CurrentThread.CurrentCulture
    Private ReadOnly root As String = Path.Combine(Path.GetTempPath(), "mzo" & Guid.NewGuid().ToString("N"))
    Private ReadOnly start As MelviZa.StartFrm

    ' What the login sets (data folder, year, the year's Assesses.mdb as StartFrm.cn), on a data
    ' folder that DataDef builds, with two dealers in the year's list.
    Public Sub New()
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Directory.CreateDirectory(Path.Combine(root, "Data", "2010"))
        File.WriteAllBytes(Path.Combine(root, "db1.mdb"), New Byte() {})
        For Each part In {"MASTDATA", "YEARDATA"}
            Dim d As New Database.DataDef
            d.StrDataDir = root
            d.yr = "2010"
            d.StrPath = root & "\Data" & If(part = "YEARDATA", "\2010", "")
            Assert.True(Task.Run(Sub() d.UpdateTable(part)).Wait(60000))
        Next
        Exec(root & "\Data\2010\Assesses.mdb", "insert into assesses ([Aname],[Tinno],[id],[type],[lumpsum]) values (?,?,?,?,?)", "RAM TRADERS", "24123456789", "1", "Monthly", 0)
        Exec(root & "\Data\2010\Assesses.mdb", "insert into assesses ([Aname],[Tinno],[id],[type],[lumpsum]) values (?,?,?,?,?)", "SHYAM STORES", "24987654321", "2", "Monthly", 0)
        start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        start.StrDataDir = root
        start.yr = 2010
        start.user = "ADMIN"
        start.cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "\Data\2010\Assesses.mdb")
        start.cn.Open()
        ' checkfordb opens Setup.mdb as cn4 and seeds its setpath rows, which the screens' rescaling reads.
        start.GetType().GetMethod("checkfordb", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(start, Nothing)
    End Sub

    Private Shared Function Ctl(Of T As Control)(frm As Form, name As String) As T
        Return CType(frm.Controls.Find(name, True)(0), T)
    End Function

    Private Shared Sub Click(frm As Form, handler As String, Optional e As EventArgs = Nothing)
        frm.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance Or BindingFlags.Public).Invoke(frm, New Object() {frm, If(e, EventArgs.Empty)})
    End Sub

    Private Shared Sub Exec(file As String, sql As String, ParamArray values As Object())
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file)
            con.Open()
            Dim c As New OleDbCommand(sql, con)
            For Each v In values
                c.Parameters.AddWithValue("?", v)
            Next
            c.ExecuteNonQuery()
        End Using
    End Sub

    Private Shared Function Rows(file As String, sql As String) As DataTable
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file)
            Dim t As New DataTable
            Call New OleDbDataAdapter(sql, con).Fill(t)
            Return t
        End Using
    End Function

    ' Runs act; the message boxes it raises meanwhile are answered and their texts returned.
    Private Shared Function Answered(act As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim t As New System.Windows.Forms.Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                   If f.Modal Then
                                       texts.Add(String.Join(" ", f.Controls.Cast(Of Control)().Select(Function(c) c.Text)))
                                       f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        act()
        Application.DoEvents()
        t.Stop()
        Return texts
    End Function

    Private Shared Function GridNames(ys As MelviZa.YearSummary) As String()
        Return Ctl(Of DataGridView)(ys, "grid1").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(1).Value)).ToArray()
    End Function

    <Fact>
    Public Sub SavedQuery_IsListedUnderUserReportsAndRunsAgainWhenChosen()
        Dim gr = CType(DefaultForm("GenReports"), MelviZa.GenReports)
        gr.Show()
        ' DEALERS > TIN REGISTER: the built-in register 1001 of every dealer.
        gr.showassesses(1001)
        Dim ys = CType(DefaultForm("YearSummary"), MelviZa.YearSummary)
        Assert.Equal({"RAM TRADERS", "SHYAM STORES"}, GridNames(ys).OrderBy(Function(n) n).ToArray())
        ' SET QUERY: Business Name like RAM, OK.
        Click(ys, "Button10_Click")
        Dim conds = Ctl(Of DataGridView)(ys, "grid10")
        conds.Rows.Add()
        conds.Item(1, 0).Value = "Business Name"
        conds.Item(2, 0).Value = "RAM"
        Click(ys, "Button12_Click")
        Assert.Equal({"RAM TRADERS"}, GridNames(ys))
        ' SAVE REPORT DETAIL > SAVE AS A NEW REPORT.
        Click(ys, "Button14_Click")
        Click(ys, "Button21_Click")
        Dim title = Ctl(Of TextBox)(ys, "TextBox13")
        title.Text = "RAM DEALERS"
        Answered(Sub() Click(ys, "Button15_Click"))
        Dim rep = Rows(root & "\Data\2010\Assesses.mdb", "select * from StoreRep where Repid < 1000")
        Assert.Equal("RAM DEALERS", rep.Rows(0)("RepName"))
        ' X: back to the analysis screen, whose menu now lists the report.
        Click(ys, "Button4_Click")
        Application.DoEvents()
        Dim menu = CType(gr.GetType().GetProperty("Tool1", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(gr), ToolStripMenuItem)
        Dim item = menu.DropDownItems.Cast(Of ToolStripItem)().Single(Function(i) i.Text = "RAM DEALERS")
        Click(gr, "Tool1_DropDownItemClicked1", New ToolStripItemClickedEventArgs(item))
        ys = CType(DefaultForm("YearSummary"), MelviZa.YearSummary)
        Assert.Equal("RAM DEALERS", Ctl(Of Label)(ys, "Label5").Text)
        Assert.Equal({"RAM TRADERS"}, GridNames(ys))
        ys.Close()
        gr.Close()
    End Sub

    <Fact>
    Public Sub YearBackup_RestoresIntoTheEmptiedYearFolder()
        ' DATA BACKUP of the year 2010, as FrmBackup and its progress screen take it.
        Dim bk = CType(DefaultForm("FrmBackup"), MelviZa.FrmBackup)
        bk.Show()
        Ctl(Of RadioButton)(bk, "RadioButton2").Checked = True
        Ctl(Of ComboBox)(bk, "ComboBox1").Text = "2010"
        Ctl(Of TextBox)(bk, "TextBox2").Text = root & "\Backup\01012011"
        Click(bk, "Button1_Click")
        Dim sm = CType(DefaultForm("FrmSummary"), MelviZa.FrmSummary)
        Answered(Sub() Click(sm, "Button1_Click"))
        Click(sm, "Button4_Click")
        Assert.True(File.Exists(Path.Combine(root, "Backup", "01012011", "Y2010", "Assesses.mdb")))
        ' The year's folder is emptied, then DATA RESTORE puts the backup back (OVERWRITE).
        For Each f In Directory.GetFiles(Path.Combine(root, "Data", "2010"))
            File.Delete(f)
        Next
        ' BROWSE's folder dialog (closed here) starts at setpath's backup folder, a path with "/".
        Exec(root & "\Data\Setup.mdb", "update setpath set [Backup] = ?", root & "/Backup/01012011/Y2010")
        Dim rs = CType(DefaultForm("Restore"), MelviZa.Restore)
        rs.Show()
        ' A restore with no folder chosen is refused, and nothing is touched.
        Assert.Single(Answered(Sub() Click(rs, "Button2_Click")))
        Assert.Empty(Directory.GetFiles(Path.Combine(root, "Data", "2010")))
        Answered(Sub() Click(rs, "Button1_Click"))
        Assert.Equal(root & "/Backup/01012011/Y2010", Ctl(Of TextBox)(rs, "TextBox2").Text)
        Dim years = Ctl(Of ComboBox)(rs, "ComboBox1")
        years.SelectedItem = "2010"
        Assert.Equal("2010", years.Text)
        Ctl(Of RadioButton)(rs, "RadioButton9").Checked = True
        Answered(Sub() Click(rs, "Button2_Click"))
        rs.Close()
        Dim names = Rows(root & "\Data\2010\Assesses.mdb", "select Aname from assesses order by Aname")
        Assert.Equal({"RAM TRADERS", "SHYAM STORES"}, names.Rows.Cast(Of DataRow)().Select(Function(r) CStr(r(0))).ToArray())
    End Sub

    <Fact>
    Public Sub Letter_FillsItsMacrosWithTheChosenDealersData()
        ' The dealer's own database, and a letter that uses the macro the year's database defines for its name.
        Directory.CreateDirectory(Path.Combine(root, "Data", "2010", "1"))
        Dim d As New Database.DataDef
        d.StrDataDir = root
        d.yr = "2010"
        d.StrPath = root & "\Data\2010\1"
        Assert.True(Task.Run(Sub() d.UpdateTable("DEALDATA")).Wait(60000))
        Exec(root & "\Data\2010\1\Assesses_master.mdb", "insert into assesses_master ([assessesid],[bname],[rbfno],[building],[rsl],[postoffice]) values (?,?,?,?,?,?)", "1", "RAM TRADERS", "12", "Shanti Bhavan", "Relief Road", "Kalupur")
        Directory.CreateDirectory(Path.Combine(root, "Letters"))
        File.WriteAllText(Path.Combine(root, "Letters", "reminder.txt"), "To <DNAME>" & vbCrLf & "<DADD1>" & vbCrLf & "Please file your return.")
        Exec(root & "\Data\LetterMaster.mdb", "insert into LetterMaster ([Dealerid],[Filename],[Category],[Desc]) values (?,?,?,?)", "1", "reminder.txt", "SIMPLE LETTER", "Reminder")
        ' LETTER > LETTER WRITER from the main window: the dealer picked, the letter chosen, its text made.
        CType(DefaultForm("Assesses"), MelviZa.Assesses).flagletter = 1
        Dim fw = CType(DefaultForm("FileWriter"), MelviZa.FileWriter)
        fw.Show()
        Ctl(Of ComboBox)(fw, "ComboBox3").Text = "RAM TRADERS"
        Dim letters = Ctl(Of DataGridView)(fw, "DataGridView1")
        letters.CurrentCell = letters.Item(2, 0)
        Click(fw, "Button6_Click")
        Ctl(Of RadioButton)(fw, "RadioButton1").Checked = True
        Dim made = File.ReadAllLines(fw.filename1)
        Assert.Equal("To RAM TRADERS", made(0).TrimEnd())
        Assert.Equal("12,Shanti Bhavan", made(1))
        ' The macro list (F3) is the year's macros table, and the prepared letter is kept for FILE MANAGER.
        Assert.Contains("<DNAME>", Ctl(Of DataGridView)(fw, "Grid2").Rows.Cast(Of DataGridViewRow)().Select(Function(r) CStr(r.Cells(0).Value)))
        Dim kept = Rows(root & "\Data\FileMaster.mdb", "select Dealerid, Filename, Desc from FileMaster").Rows(0)
        Assert.Equal({"1", "1_reminder.txt", "Reminder"}, kept.ItemArray.Select(Function(v) CStr(v)).ToArray())
        Assert.Equal(File.ReadAllText(fw.filename1), File.ReadAllText(Path.Combine(root, "RFiles", "1_reminder.txt")))
        fw.Close()
    End Sub

    <Fact>
    Public Sub Email_ReachesTheDealerThroughTheServerNamedInSetup()
        ' A local SMTP server (Debian's python3-aiosmtpd) that delivers into a mailbox folder, on a
        ' loopback address of its own; the mail server and sender are Setup.mdb's setpath values.
        Dim box = Path.Combine(root, "mail")
        For Each f In {"tmp", "new", "cur"}
            Directory.CreateDirectory(Path.Combine(box, f))
        Next
        Dim smtp = Process.Start(New ProcessStartInfo("/usr/bin/python3", "-m aiosmtpd -n -l 127.0.0.66:25 -c aiosmtpd.handlers.Mailbox " & box) With {.UseShellExecute = False})
        Try
            Exec(root & "\Data\Setup.mdb", "update setpath set [servname] = ?, [emailadd] = ?", "127.0.0.66", "office@melviza.example")
            Exec(root & "\Data\2010\Assesses.mdb", "update assesses set [emailid] = ? where [id] = ?", "ram@traders.example", "1")
            Thread.Sleep(1500)
            Dim em = CType(DefaultForm("Email"), MelviZa.Email)
            ' No Windows SMTP service to find: the screen says so and opens.
            Assert.Single(Answered(Sub() em.Show()))
            ' SEND E-MAIL with no dealer ticked is refused; then Select All and send.
            Assert.Single(Answered(Sub() Click(em, "Button2_Click")))
            Ctl(Of CheckBox)(em, "CheckBox1").Checked = True
            Click(em, "Button2_Click")
            Dim status = Ctl(Of DataGridView)(em, "Grid2")
            Assert.Equal("Email Sent Successfully", status.Item(2, 0).Value)
            Dim mail = File.ReadAllText(Directory.GetFiles(Path.Combine(box, "new")).Single())
            Assert.Contains("To: ram@traders.example", mail)
            Assert.Contains("From: office@melviza.example", mail)
            em.Close()
        Finally
            smtp.Kill()
        End Try
    End Sub

    <Fact>
    Public Sub PrinterSetup_IsSavedToSetpathAndShownAgain()
        ' PRINTER SETUP opens Setup on flag 1 with setpath's values; another default printer and
        ' port, each in its own group, are saved by SAVE and come back when the screen opens again.
        start.flag = 1
        Dim su = CType(DefaultForm("Setup"), MelviZa.Setup)
        su.Show()
        Assert.Equal("62", Ctl(Of TextBox)(su, "TextBox7").Text)
        Ctl(Of RadioButton)(su, "RadioButton2").Checked = True
        Ctl(Of RadioButton)(su, "RadioButton6").Checked = True
        Ctl(Of TextBox)(su, "TextBox10").Text = "LPT2"
        ' SAVE hands Setup's setpath rows to StartFrm; the next test's start needs StartFrm's own.
        Dim own = start.GetType().GetProperty("SetPathDs", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim ds = own.GetValue(start)
        Click(su, "Button9_Click")
        own.SetValue(start, ds)
        Dim row = Rows(root & "\Data\Setup.mdb", "select defprinter, dport from setpath").Rows(0)
        Assert.Equal(2.0, CDbl(row("defprinter")))
        Assert.Equal("LPT2", row("dport"))
        su = CType(DefaultForm("Setup"), MelviZa.Setup)
        su.Show()
        Assert.True(Ctl(Of RadioButton)(su, "RadioButton2").Checked)
        Assert.Equal("LPT2", Ctl(Of TextBox)(su, "TextBox10").Text)
        su.Close()
    End Sub

    <Fact>
    Public Sub ReturnDueDates_OfALaterYearAreSavedAndGivenToTheDealersOfTheList()
        ' SOFTWARE SETUP > RETURN DUE DATES of 2010 (a year checkfordb gave its setpath row): April's
        ' return falls due on 25/05/2010.
        start.flag = 2
        Dim su = CType(DefaultForm("Setup"), MelviZa.Setup)
        su.Show()
        Ctl(Of DateTimePicker)(su, "DateTimePicker4").Value = New Date(2010, 5, 25)
        Dim own = start.GetType().GetProperty("SetPathDs", BindingFlags.NonPublic Or BindingFlags.Instance)
        Dim ds = own.GetValue(start)
        Click(su, "Button9_Click")
        ' ACKNOWLEDGEMENT DETAIL gives each dealer of the list its paiddet row with the year's due dates.
        Dim rf = CType(DefaultForm("Returnfile"), MelviZa.Returnfile)
        rf.Show()
        rf.Close()
        own.SetValue(start, ds)
        Dim due = Rows(root & "\Data\2010\Assesses.mdb", "select duedate4, duedate5 from paiddet where id = '1'").Rows(0)
        Assert.Equal(New Date(2010, 5, 25), CDate(due(0)))
        Assert.Equal(New Date(2010, 6, 30), CDate(due(1)))
    End Sub

    <Fact>
    Public Sub Print_EnablesAgainTheScreenThatDisabledItselfAfterShowingIt()
        ' FillingDet's and AddPrnt's PRINT show the print screen first and disable themselves after.
        Dim caller As New Form
        caller.Show()
        Dim prn = CType(DefaultForm("Printf"), MelviZa.Printf)
        prn.FlagRep = "RetFile"
        prn.Show()
        caller.Enabled = False
        prn.Close()
        Assert.True(caller.Enabled)
        caller.Close()
    End Sub

    <Fact>
    Public Sub SalesTurnoverRegister_TotalsEachDealerWithTheYearsTurnover()
        Exec(root & "\Data\2010\Assesses.mdb", "insert into paiddet ([id],[dealer],[type],[Stover4],[Stover5],[Stover13]) values (?,?,?,?,?,?)", "1", "RAM TRADERS", "Monthly", 100000, 150000, 250000)
        ' RETURN FILING DETAIL > SALES TURNOVER REGISTER, TOTAL SALES of monthly dealers >= 0.
        GetType(MelviZa.StartFrm).Assembly.GetType("MelviZa.Module1").GetField("DFlg").SetValue(Nothing, 2)
        Dim ms = CType(DefaultForm("MonthSel"), MelviZa.MonthSel)
        ms.Show()
        Ctl(Of RadioButton)(ms, "RadioButton5").Checked = True
        Click(ms, "Button1_Click")
        Dim ad = CType(DefaultForm("AssDet"), MelviZa.AssDet)
        Assert.Equal(250000.0, CDbl(Ctl(Of DataGridView)(ad, "DataGridView3").Item("totval", 0).Value))
        ad.Close()
        ms.Close()
    End Sub

    <Fact>
    Public Sub CopyDealers_BringsADealerOfAnEarlierYearWithTheYearsDueDates()
        ' 2009's list and the dealer's own folder, as DataDef makes them.
        Directory.CreateDirectory(Path.Combine(root, "Data", "2009", "1"))
        For Each part In {"YEARDATA", "DEALDATA"}
            Dim d As New Database.DataDef
            d.StrDataDir = root
            d.yr = "2009"
            d.StrPath = root & "\Data\2009" & If(part = "DEALDATA", "\1", "")
            Assert.True(Task.Run(Sub() d.UpdateTable(part)).Wait(60000))
        Next
        Exec(root & "\Data\2009\Assesses.mdb", "insert into assesses ([Aname],[Tinno],[id],[type],[lumpsum]) values (?,?,?,?,?)", "GITA AGENCIES", "24555555555", "1", "Monthly", 0)
        ' The dealer list's COPY DEALERS, 2009 (the earliest year) chosen, the dealer ticked, COPY.
        Dim list = CType(DefaultForm("Assessessel"), MelviZa.Assessessel)
        Click(list, "Button5_Click")
        Dim dc = CType(DefaultForm("DealCopy"), MelviZa.DealCopy)
        Assert.True(dc.Visible)
        Dim grid = Ctl(Of DataGridView)(dc, "DataGridView1")
        grid.Item(0, 0).Value = True
        Answered(Sub() Click(dc, "Button1_Click"))
        dc.Close()
        Dim copied = Rows(root & "\Data\2010\Assesses.mdb", "select id from assesses where Aname = 'GITA AGENCIES'")
        Assert.Equal("3", copied.Rows(0)(0))
        Dim due = Rows(root & "\Data\2010\Assesses.mdb", "select duedate4 from paiddet where id = '3'").Rows(0)
        Assert.Equal(New Date(2010, 5, 30), CDate(due(0)))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        start.cn.Close()
        start.cn4.Close()
        Thread.CurrentThread.CurrentCulture = culture
    End Sub
End Class
