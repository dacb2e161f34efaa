' These tests drive the MelviZa screens by filling their controls and invoking their private click
' handlers through reflection. They check the results in the SQLite .vat files and the Jet .mdb
' files. Each test first calls DataFolder, which builds a fresh temporary folder and points the
' shared default StartFrm at it. Tests therefore share that default instance and must leave it
' usable. A test that expects message boxes runs its step through Answered. Rows reads tables back
' through OLE DB.
Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports System.Threading.Tasks
Imports Mono.Data.Sqlite
Imports Xunit

' MelviZa's start (FrmLogin against the shipped MelviZa.vat, Demo's counter.vat) and its dealer list
' (Assessessel: add, find, edit) through the forms' own code, on a data folder of its own.
Public Class MelviZaStartTests

    ' A data folder with the shipped MelviZa.vat and counter.vat, the empty db1.mdb, and the year's
    ' Assesses.mdb as DataDef builds it.
    Private Shared Function DataFolder(Optional yr As Integer = 0) As String
        ' The GUID in "N" form gives each call its own folder, so tests never see each other's
        ' files.
        Dim root = Path.Combine(Path.GetTempPath(), "mzs" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(root)
        For Each f In {"MelviZa.vat", "counter.vat"}
            Using con As New SqliteConnection("Data Source=" & Path.Combine(root, f))
                con.Open()
                ' The seed scripts are found relative to the test output folder and each one runs
                ' as a single command. Opening the SQLite connection creates the empty file first.
                Dim sql = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "004_MelviZa", "data", f & ".sql"))
                Call New SqliteCommand(sql, con).ExecuteNonQuery()
            End Using
        Next
        ' A zero-length file is written, so db1.mdb exists but holds no database.
        File.WriteAllBytes(Path.Combine(root, "db1.mdb"), New Byte() {})
        ' A year of 0 skips the year folder; the login and demo tests need only the files above.
        If yr > 0 Then
            Directory.CreateDirectory(Path.Combine(root, "data", CStr(yr)))
            Dim d As New Database.DataDef
            d.StrDataDir = root
            ' The year path is joined with backslashes, matching the paths the tests later read
            ' back, such as root\data\2024\Assesses.mdb.
            d.StrPath = root & "\data\" & yr
            d.yr = CStr(yr)
            ' The table build runs on a worker thread with a 60-second limit, so a hang fails the
            ' assert instead of blocking the run.
            Assert.True(Task.Run(Sub() d.UpdateTable("YEARDATA")).Wait(60000))
        End If
        ' Folder and year go onto the default StartFrm instance, the one the screens reach through
        ' My.Forms. Setting a year of 0 here also overwrites any year left by an earlier test.
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        start.StrDataDir = root
        start.yr = yr
        Return root
    End Function

    Private Shared Function Ctl(frm As Form, name As String) As Control
        ' The search covers nested containers. Indexing (0) throws when no control has that name,
        ' which fails the test.
        Return frm.Controls.Find(name, True)(0)
    End Function

    Private Shared Sub Click(frm As Form, handler As String)
        ' The handler is called with the form as sender. A wrong handler name makes GetMethod
        ' return Nothing, so Invoke throws. An exception inside the handler arrives wrapped in a
        ' TargetInvocationException.
        frm.GetType().GetMethod(handler, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, New Object() {frm, EventArgs.Empty})
    End Sub

    Private Shared Function Rows(file As String, sql As String) As DataTable
        ' Fill opens and closes the connection itself, and the Using block disposes it afterwards.
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file)
            Dim t As New DataTable
            Call New OleDbDataAdapter(sql, con).Fill(t)
            Return t
        End Using
    End Function

    ' Runs act; message boxes it raises meanwhile are answered (Yes where asked for, else closed) and counted.
    Private Shared Function Answered(act As Action, Optional yes As Boolean = False) As Integer
        Dim n = 0
        ' The Windows Forms timer ticks on the UI thread every 300 ms. A modal dialog runs its own
        ' message loop, so ticks keep firing while act is blocked inside it.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub()
                               ' The open forms are copied to a list first, because closing a form
                               ' while looping would change Application.OpenForms.
                               For Each f In Application.OpenForms.Cast(Of Form)().ToList()
                                   ' Only modal forms are counted and answered. Any modal dialog,
                                   ' not just a message box, adds to the count.
                                   If f.Modal Then
                                       n += 1
                                       Dim b = f.Controls.OfType(Of Button)().FirstOrDefault(Function(c) c.Text = "Yes")
                                       ' Without a Yes button, or when yes is False, the dialog is
                                       ' closed instead of answered.
                                       If yes AndAlso b IsNot Nothing Then b.PerformClick() Else f.Close()
                                   End If
                               Next
                           End Sub
        t.Start()
        act()
        ' One DoEvents pass handles messages still queued after act returns, before the timer
        ' stops.
        Application.DoEvents()
        t.Stop()
        Return n
    End Function

    <Fact>
    Public Sub TheShippedUserLogsInAndStartFrmGetsTheFolderYearUserAndLevel()
        Dim root = DataFolder()
        Dim login As New MelviZa.FrmLogin
        ' CheckUser takes folder, name, password and year; on success it fills the default
        ' StartFrm checked below.
        Assert.True(login.CheckUser(root, "ADMIN", "ADMIN", 2024))
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        Assert.Equal(root, start.StrDataDir)
        Assert.Equal(2024, start.yr)
        ' The label shows the given year and the next one.
        Assert.Equal("2024 - 2025", start.Controls.Find("Label9", True)(0).Text)
        Assert.Equal("ADMIN", start.user)
        Assert.Equal(0, start.uid)
        ' The module field is read by name through reflection.
        Dim level = GetType(MelviZa.StartFrm).Assembly.GetType("MelviZa.Module1").GetField("level")
        Assert.Equal(1, CInt(level.GetValue(Nothing)))
    End Sub

    <Fact>
    Public Sub AWrongPasswordOrUnknownUserIsRefused()
        Dim root = DataFolder()
        Dim login As New MelviZa.FrmLogin
        Assert.False(login.CheckUser(root, "ADMIN", "WRONG", 2024))
        ' The password is compared as typed, though the name is not.
        Assert.False(login.CheckUser(root, "ADMIN", "admin", 2024))
        Assert.False(login.CheckUser(root, "NOBODY", "ADMIN", 2024))
        ' Same credentials as the first call but with the name in lower case, which is accepted.
        Assert.True(login.CheckUser(root, "admin", "ADMIN", 2024))
    End Sub

    <Fact>
    Public Sub AnUnregisteredCopyRunsAsDemoAndActivationRefusesATypedKey()
        Dim root = DataFolder()
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        ' The registration seeded from the script makes regconn show Demo and disable the start
        ' form.
        start.regconn()
        Dim demo = DefaultForm("Demo")
        Assert.True(demo.Visible)
        Assert.False(start.Enabled)
        demo.Hide()
        ' Once the vendor has registered the copy, the start asks for the activation key of its
        ' registration key; a typed key is refused (Yes: try again) and the copy stays locked.
        Using con As New SqliteConnection("Data Source=" & Path.Combine(root, "MelviZa.vat"))
            con.Open()
            Call New SqliteCommand("update Registration set name = 'SHAH & CO', registered = 'Y', RegKey = 'ABCDEFGHJKLMNPQRSTUVWXYZ', prefix = 'MZ', SRNO = '000123'", con).ExecuteNonQuery()
        End Using
        ' A new StartFrm reads the updated registration, while the default instance stays disabled
        ' from the first call.
        Dim registered As New MelviZa.StartFrm With {.StrDataDir = root}
        registered.regconn()
        Dim act = DefaultForm("Activation")
        Assert.True(act.Visible)
        ' The 24-character key is shown as six groups of four joined by dashes.
        Assert.Equal("ABCD-EFGH-JKLM-NPQR-STUV-WXYZ", Ctl(act, "RegKey").Text)
        Ctl(act, "ActiveKey").Text = "1234-5678-9012-3456-7890-1234"
        ' Exactly one box appears, and answering Yes leaves the activation form open.
        Assert.Equal(1, Answered(Sub() Click(act, "Button1_Click"), yes:=True))
        Assert.True(act.Visible)
        Assert.False(registered.Enabled)
        ' A refused key writes nothing, so ActiveKey stays empty.
        Assert.Equal("", CStr(Rows(root & "\MelviZa.vat", "select ActiveKey from Registration").Rows(0)(0)))
        act.Hide()
        ' The default StartFrm is restored, because later tests reuse it.
        start.Enabled = True
        start.WindowState = FormWindowState.Normal
    End Sub

    <Fact>
    Public Sub TheDemoCountsDaysAndLaunchesAndRefusesAfterThirtyDays()
        Dim root = DataFolder()
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        ' Setting CurrDate to today makes both launches below fall on the same day.
        start.CurrDate = Today
        Dim demo = CType(DefaultForm("Demo"), MelviZa.Demo)
        Click(demo, "Button2_Click")
        Click(demo, "Button2_Click")
        Dim c = Rows(root & "\counter.vat", "select * from counter1")
        Assert.Equal(1, c.Rows.Count)
        ' Two launches on one day count one day.
        Assert.Equal(1, CInt(c.Rows(0)("counter")))
        Assert.Equal(2, CInt(c.Rows(0)("maincount")))
        Assert.Equal(1, start.demolevel)
        ' A new day on day 12 of use gives demo level 2; one past day 30 is refused.
        Using con As New SqliteConnection("Data Source=" & Path.Combine(root, "counter.vat"))
            con.Open()
            ' The start date is moved far into the past so the next launch counts as a new day: 11
            ' + 1 = 12.
            Call New SqliteCommand("update counter1 set counter = 11, startdate = '2000-01-01 00:00:00'", con).ExecuteNonQuery()
        End Using
        Click(demo, "Button2_Click")
        Assert.Equal(12, start.democnt)
        Assert.Equal(2, start.demolevel)
        Using con As New SqliteConnection("Data Source=" & Path.Combine(root, "counter.vat"))
            con.Open()
            ' With 30 days used, the next new day would be day 31, so that launch is refused.
            Call New SqliteCommand("update counter1 set counter = 30, startdate = '2000-01-01 00:00:00'", con).ExecuteNonQuery()
        End Using
        Dim button2 = Ctl(demo, "Button2")
        Assert.Equal(1, Answered(Sub() Click(demo, "Button2_Click")))
        Assert.False(button2.Enabled)
        ' Maincount is 2 after the first two launches and 3 after the day-12 launch, so the
        ' refused launch adds none.
        Assert.Equal(3, CInt(Rows(root & "\counter.vat", "select * from counter1").Rows(0)("maincount")))
    End Sub

    <Fact>
    Public Sub DealersAreAddedFoundAndEditedOnTheDealerList()
        Dim root = DataFolder(2024)
        Dim sel As New MelviZa.Assessessel
        sel.Show()
        Application.DoEvents()
        For Each nm In {"SHAH TRADERS", "PATEL BROTHERS"}
            ' Button1 starts a new dealer, TextBox7 holds the name, TextBox20 the file number, and
            ' Button10 saves.
            Click(sel, "Button1_Click")
            Ctl(sel, "TextBox7").Text = nm
            ' File numbers come from name length: "SHAH TRADERS" gives F-12 and "PATEL BROTHERS"
            ' gives F-14.
            Ctl(sel, "TextBox20").Text = "F-" & nm.Length
            Assert.Equal(0, Answered(Sub() Click(sel, "Button10_Click")))
        Next
        Dim list = Rows(root & "\data\2024\Assesses.mdb", "select id, aname, fileno from assesses order by id")
        ' Ids are given in insert order starting at 1.
        Assert.Equal({"1", "2"}, list.Rows.Cast(Of DataRow).Select(Function(r) CStr(r("id"))).ToArray())
        ' Each new dealer gets his folder of databases and his master row there.
        Assert.Equal("PATEL BROTHERS", CStr(Rows(root & "\data\2024\2\Assesses_master.mdb", "select bname from assesses_master").Rows(0)(0)))

        ' Typing a lower-case part of the name into TextBox29 is enough to select dealer 2 and
        ' load its fields.
        Ctl(sel, "TextBox29").Text = "pat"
        Assert.Equal("2", sel.id)
        Assert.Equal("PATEL BROTHERS", Ctl(sel, "TextBox7").Text)

        Click(sel, "Button2_Click")
        Ctl(sel, "TextBox20").Text = "F-202"
        Click(sel, "Button10_Click")
        list = Rows(root & "\data\2024\Assesses.mdb", "select id, aname, fileno from assesses order by id")
        ' Editing dealer 2 leaves dealer 1's file number untouched.
        Assert.Equal("F-12", CStr(list.Rows(0)("fileno")))
        Assert.Equal("F-202", CStr(list.Rows(1)("fileno")))
        Assert.Equal("2", sel.id)

        ' A dealer without a name is refused and nothing is written.
        Click(sel, "Button1_Click")
        ' A single space counts as no name.
        Ctl(sel, "TextBox7").Text = " "
        Assert.Equal(1, Answered(Sub() Click(sel, "Button10_Click")))
        Assert.Equal(2, Rows(root & "\data\2024\Assesses.mdb", "select id from assesses").Rows.Count)
        Click(sel, "Button11_Click")
        sel.Hide()
    End Sub
    ' After a FILTER the list works on the dealer shown: its return type and its status (as the dBASE
    ' transfers write it) in the boxes, MODIFY and SAVE on its rows, its status code in its master row.
    <Fact>
    Public Sub AfterAFilterTheDealerListWorksOnTheDealerShown()
        Dim root = DataFolder(2024)
        Dim sel As New MelviZa.Assessessel
        sel.Show()
        Application.DoEvents()
        For Each nm In {"ACME TRADERS", "BHARAT STEEL"}
            Click(sel, "Button1_Click")
            Ctl(sel, "TextBox7").Text = nm
            ' ComboBox4 gets a different constitution for each dealer, so the filter result can be
            ' told apart.
            Ctl(sel, "ComboBox4").Text = If(nm = "ACME TRADERS", "Partnership", "Private Ltd. Co.")
            Click(sel, "Button10_Click")
        Next
        ' TextBox31 filters on part of the name, and the match loads the second dealer.
        Ctl(sel, "TextBox31").Text = "STEEL"
        Assert.Equal("2", sel.id)
        Assert.Equal("Regular", Ctl(sel, "ComboBox6").Text)
        Assert.Equal("Monthly", Ctl(sel, "ComboBox3").Text)
        Assert.Equal("Private Ltd. Co.", Ctl(sel, "ComboBox4").Text)
        Click(sel, "Button2_Click")
        Ctl(sel, "TextBox20").Text = "F-7"
        Click(sel, "Button10_Click")
        Dim list = Rows(root & "\data\2024\Assesses.mdb", "select fileno, type from assesses order by id")
        ' The first dealer never got a file number, so its row reads as empty before the
        ' separator.
        Assert.Equal({"|Monthly", "F-7|Monthly"}, list.Rows.Cast(Of DataRow).Select(Function(r) r("fileno") & "|" & r("type")).ToArray())
        Assert.Equal("3", CStr(Rows(root & "\data\2024\2\Assesses_master.mdb", "select status from assesses_master").Rows(0)(0)))
        sel.Hide()
    End Sub

    <Fact>
    Public Sub CommoditiesAddedOnTheMasterAreSavedWithTheNextNumbers()
        Dim root = DataFolder(2024)
        Dim frm As New MelviZa.commodity_master
        frm.Show()
        Application.DoEvents()
        Dim grid = CType(Ctl(frm, "DataGridView1"), DataGridView)
        For Each nm In {"SUGAR", "TEA"}
            ' Button4 appends a grid row and makes it current, so the cell writes land on the new
            ' row.
            CType(Ctl(frm, "Button4"), Button).PerformClick()
            grid.CurrentRow.Cells("comdesc").Value = nm
            grid.CurrentRow.Cells("percent").Value = 5
        Next
        ' Saving raises one message box.
        Assert.Equal(1, Answered(Sub() CType(Ctl(frm, "Button1"), Button).PerformClick()))
        Dim t = Rows(root & "\data\2024\commodity_master.mdb", "select comid, comdesc, [percent] from commodity_master order by comid")
        Dim n = t.Rows.Count
        ' Only the last two rows are checked, because the built master may already hold rows.
        Assert.Equal({"SUGAR", "TEA"}, {CStr(t.Rows(n - 2)("comdesc")), CStr(t.Rows(n - 1)("comdesc"))})
        ' The two new items get consecutive comid values in the order they were added.
        Assert.Equal(CDbl(t.Rows(n - 2)("comid")) + 1, CDbl(t.Rows(n - 1)("comid")))
        Assert.Equal(5.0, CDbl(t.Rows(n - 1)("percent")))
        frm.Hide()
    End Sub
End Class

' The program's default form instance (My.Forms), which its screens reach each other through; shared by the MelviZa tests.
Friend Module MelviZaForms
    Function DefaultForm(name As String) As Form
        ' My.MyProject and its Forms property are not public, so they are reached through
        ' reflection with NonPublic and Static flags.
        Dim myProject = GetType(MelviZa.StartFrm).Assembly.GetType("MelviZa.My.MyProject")
        Dim forms = myProject.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        ' The property named after the form returns that form's default instance; repeated calls
        ' return the same form.
        Return CType(forms.GetType().GetProperty(name).GetValue(forms), Form)
    End Function
End Module
