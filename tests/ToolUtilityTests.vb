' Tests the ToolUtility routines for backup, restore, rectify and compact on throwaway folders and
' Jet databases. NewFolder gives each test its own temporary folder, NewDatabase creates and fills
' an .mdb through MDBTool.DBQuery, and FilesOf snapshots a tree so trees can be compared byte for
' byte. The form tests create a Utility, set its controls through Ctl, and call its private
' handlers through Invoke. Answered runs a call while a UI-thread timer closes and counts the
' message boxes it raises. The download test also starts a separate site process and redirects the
' process-wide proxy and jalroLio.ExePath, restoring both afterwards.
Imports System.Data.OleDb
Imports System.IO
Imports jalroLio
Imports ToolUtility
Imports Xunit

' ToolUtility's data jobs through its own routines: backup and restore (Tool.MyZipFile and
' MyUnZipFile, as BtnTakeBackup_Click joins them), rectify (MyDatabase and UpdtDBNullField, as
' BtnRectify_Click calls them) and compact (Utility.CompactDataBase over the Access stand-in); and
' the Utility form's own handlers: COMPACT ALL, the path boxes, computer information, the
' registration form and DOWNLOAD (against the stand-in update site, stubs/UpdateSite).
Public Class ToolUtilityTests

    ''' <summary>
    ''' A GUID-named folder under the temp path, so parallel or repeated tests never share files.
    ''' </summary>
    Private Shared Function NewFolder() As String
        Dim folder = Path.Combine(Path.GetTempPath(), "tu" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    ''' <summary>
    ''' Writes an empty file at FlName, then runs each statement through MDBTool.DBQuery. A failed
    ''' statement fails the test, with its SQL as the message. Returns the path so callers can keep
    ''' it.
    ''' </summary>
    Private Shared Function NewDatabase(ByVal FlName As String, ParamArray Sqls() As String) As String
        File.WriteAllBytes(FlName, New Byte() {})
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & FlName)
            con.Open()
            For Each q In Sqls
                Assert.True(MDBTool.DBQuery(con, q, False), q)
            Next
        End Using
        Return FlName
    End Function

    ' Every file under Folder, by its path below Folder, with its bytes.
    Private Shared Function FilesOf(ByVal Folder As String) As Dictionary(Of String, Byte())
        Dim Files As New Dictionary(Of String, Byte())
        For Each F In Directory.GetFiles(Folder, "*", SearchOption.AllDirectories)
            ' Keys are paths relative to Folder, with their leading separator, so two trees under
            ' different roots can be compared by key.
            Files.Add(F.Substring(Folder.Length), File.ReadAllBytes(F))
        Next
        Return Files
    End Function

    <Fact>
    Public Sub BackupRestoresTheDataFolderIntoAnEmptyFolder()
        ' Back points at an eBACKUP subfolder that does not exist yet; it is created before the
        ' zip is written.
        Dim Lan = NewFolder(), Back = NewFolder() & "\eBACKUP", Target = NewFolder()
        Directory.CreateDirectory(Lan & "/Data/2008/1")
        NewDatabase(Lan & "/Data/Setup.mdb", "CREATE TABLE setpath (Email TEXT(50), Resize INTEGER)", "INSERT INTO setpath VALUES ('a@b.in', 1)")
        NewDatabase(Lan & "/Data/2008/1/Assesses_master.mdb", "CREATE TABLE sales (invno TEXT(20), gtotal DOUBLE)", "INSERT INTO sales VALUES ('INV/1', 1250.5)")
        File.WriteAllText(Lan & "/Data/2008/Compact1.txt", "DATA COMPACTED SUCCESSFULLY ...")
        Directory.CreateDirectory(Back)
        ' The zip keeps the Data folder itself as its top entry: restoring into the empty Target
        ' must recreate Target\Data, which FilesOf then reads.
        Tool.MyZipFile(Lan & "\Data", Back & "\EDataBackup.zip")
        Tool.MyUnZipFile(Back & "\EDataBackup.zip", Target)
        Dim Before = FilesOf(Lan & "/Data"), After = FilesOf(Target & "/Data")
        ' Key lists are sorted before comparing, because directory enumeration order is not fixed.
        Assert.Equal(Before.Keys.OrderBy(Function(k) k), After.Keys.OrderBy(Function(k) k))
        For Each K In Before.Keys
            Assert.Equal(Before(K), After(K))
        Next
    End Sub

    <Fact>
    Public Sub ANewBackupReplacesTheOldAndRestoreOverwritesTheData()
        Dim Lan = NewFolder(), Back = NewFolder()
        Directory.CreateDirectory(Lan & "/Data")
        File.WriteAllText(Lan & "/Data/update21.txt", "first")
        ' Two backups go to the same zip path; the restore then returns "second", not "first", so
        ' the second zip replaced the first instead of adding to it.
        Tool.MyZipFile(Lan & "\Data", Back & "\EDataBackup.zip")
        File.WriteAllText(Lan & "/Data/update21.txt", "second")
        Tool.MyZipFile(Lan & "\Data", Back & "\EDataBackup.zip")
        File.WriteAllText(Lan & "/Data/update21.txt", "changed after the backup")
        ' Restoring over the live Data folder overwrites the file changed after the backup.
        Tool.MyUnZipFile(Back & "\EDataBackup.zip", Lan)
        Assert.Equal("second", File.ReadAllText(Lan & "/Data/update21.txt"))
    End Sub

    <Fact>
    Public Sub RectifyFillsEmptyFieldsByTheirType()
        Dim Yr = NewFolder()
        ' One row with all optional fields null and one fully filled row, so the test can check
        ' that only nulls are changed.
        NewDatabase(Yr & "/assesses.mdb",
                    "CREATE TABLE Assesses (Aname TEXT(50), Tinno TEXT(20), lumpsum INTEGER, purch1 DOUBLE, LastWorkingDate DATETIME)",
                    "INSERT INTO Assesses VALUES ('SAMPLE TRADERS', NULL, NULL, NULL, NULL)",
                    "INSERT INTO Assesses VALUES ('FULL TRADERS', '24000000001', 1, 12.5, #4/1/2008#)")
        Dim VATDB As MyDatabase : VATDB = New MyDatabase
        VATDB.OpenConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Yr & "\assesses.mdb;")
        ' After the call, null text becomes an empty string and null numbers become 0; the filled
        ' row keeps its values, 1 + 12.5 = 13.5.
        Call UpdtDBNullField(VATDB.Con, "Assesses", False)
        Assert.Equal("1", GetValue(VATDB.Con, "select count(*) from Assesses where Tinno = '' and Aname = 'SAMPLE TRADERS'"))
        Assert.Equal("0", GetValue(VATDB.Con, "select count(*) from Assesses where Tinno is null or lumpsum is null or purch1 is null"))
        Assert.Equal("0", GetValue(VATDB.Con, "select lumpsum + purch1 from Assesses where Aname = 'SAMPLE TRADERS'"))
        Assert.Equal("24000000001", GetValue(VATDB.Con, "select Tinno from Assesses where Aname = 'FULL TRADERS'"))
        Assert.Equal("13.5", GetValue(VATDB.Con, "select lumpsum + purch1 from Assesses where Aname = 'FULL TRADERS'"))
        VATDB.CloseConnection(VATDB)
    End Sub

    <Fact>
    Public Sub CompactShrinksADatabaseOnceAndLeavesAMarker()
        Dim DataPath = NewFolder()
        Dim Db = NewDatabase(DataPath & "/Setup.mdb", "CREATE TABLE setpath (Email TEXT(50))", "INSERT INTO setpath VALUES ('a@b.in')")
        ' The database file is written through SQLite directly. 2000 random 300-byte blobs
        ' (600,000 bytes) are inserted and the table dropped, leaving freed pages that grow the
        ' file without adding data.
        Using Con As New Mono.Data.Sqlite.SqliteConnection("Data Source=" & Db)
            Con.Open()
            Using Cmd As New Mono.Data.Sqlite.SqliteCommand("CREATE TABLE junk (x); WITH RECURSIVE c(i) AS (SELECT 1 UNION ALL SELECT i + 1 FROM c WHERE i < 2000) INSERT INTO junk SELECT randomblob(300) FROM c; DROP TABLE junk;", Con)
                Cmd.ExecuteNonQuery()
            End Using
        End Using
        Dim Bloated = New FileInfo(Db).Length
        Dim AcsAcsp As New Microsoft.Office.Interop.Access.Application
        Using Frm As New ToolUtility.Utility
            ' The last argument names the marker: 3 gives Compact3.txt in the data folder. The
            ' temporary Tmp.MDB must be gone afterwards.
            Frm.CompactDataBase(DataPath, "Setup.mdb", AcsAcsp, 3)
            Dim Compacted = New FileInfo(Db).Length
            ' Compaction must drop the freed pages, so the file has to shrink to under a tenth of
            ' its bloated size while the setpath row survives.
            Assert.True(Compacted < Bloated / 10, Bloated & " -> " & Compacted)
            Assert.True(File.Exists(DataPath & "/Compact3.txt"))
            Assert.False(File.Exists(DataPath & "/Tmp.MDB"))
            Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Db)
                con.Open()
                Assert.Equal("a@b.in", GetValue(con, "select Email from setpath"))
            End Using
            ' With its marker in place the database is left alone.
            Dim Stamp = File.GetLastWriteTimeUtc(Db)
            ' Waits more than a second so that a second rewrite would give a different last-write
            ' time even on file systems with one-second timestamps.
            Threading.Thread.Sleep(1100)
            Frm.CompactDataBase(DataPath, "Setup.mdb", AcsAcsp, 3)
            Assert.Equal(Stamp, File.GetLastWriteTimeUtc(Db))
        End Using
    End Sub

    Private Shared Sub Invoke(ByVal Frm As Utility, ByVal Name As String, ParamArray Args() As Object)
        ' Calls a private instance member of the form by name; an exception thrown inside it
        ' reaches the test wrapped in a TargetInvocationException.
        GetType(Utility).GetMethod(Name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Frm, Args)
    End Sub

    Private Shared Function Ctl(Of T As Windows.Forms.Control)(ByVal Frm As Utility, ByVal Name As String) As T
        ' Searches all nested controls. Index 0 throws if no control has that name, which fails
        ' the test early.
        Return CType(Frm.Controls.Find(Name, True)(0), T)
    End Function

    ' Runs Act; the message boxes it raises meanwhile are closed (a Yes/No box answers No) and counted.
    Private Shared Function Answered(ByVal Act As Action) As Integer
        ' Each tick closes every modal form open at that moment and adds one to the count for
        ' each, so N counts the boxes raised during Act.
        Dim N = 0
        Dim T As New Windows.Forms.Timer With {.Interval = 300}
        AddHandler T.Tick, Sub()
                               For Each F In Windows.Forms.Application.OpenForms.Cast(Of Windows.Forms.Form)().Where(Function(x) x.Modal).ToList()
                                   N += 1
                                   F.Close()
                               Next
                           End Sub
        T.Start()
        Act()
        T.Stop()
        Return N
    End Function

    <Fact>
    Public Sub CompactAllKeepsEachDealersDatabaseInItsFolder()
        Dim Root = NewFolder()
        For Each Dealer In {"2009/1", "2009/2", "2010/7"}
            Directory.CreateDirectory(Root & "/Data/" & Dealer)
            NewDatabase(Root & "/Data/" & Dealer & "/Assesses_Master.mdb", "CREATE TABLE sales (invno TEXT(20))", "INSERT INTO sales VALUES ('" & Dealer & "')")
        Next
        Using Frm As New Utility
            Ctl(Of Windows.Forms.TextBox)(Frm, "TxtPath").Text = Root
            ' RdAll makes CompactMelviZa walk every dealer folder under TxtPath\Data instead of a
            ' single database.
            Ctl(Of Windows.Forms.RadioButton)(Frm, "RdAll").Checked = True
            Answered(Sub() Invoke(Frm, "CompactMelviZa"))
        End Using
        For Each Dealer In {"2009/1", "2009/2", "2010/7"}
            Assert.True(File.Exists(Root & "/Data/" & Dealer & "/Compact1.txt"), Dealer)
            Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Root & "/Data/" & Dealer & "/Assesses_Master.mdb")
                con.Open()
                Assert.Equal(Dealer, GetValue(con, "select invno from sales"))
            End Using
        Next
        ' No database may end up in the year folder above the dealer folders.
        Assert.Empty(Directory.GetFiles(Root & "/Data/2009", "Assesses_Master.mdb"))
    End Sub

    <Fact>
    Public Sub APathBoxKeepsWhatIsTyped()
        Using Frm As New Utility
            Dim Box = Ctl(Of Windows.Forms.TextBox)(Frm, "txtBackPath")
            ' OnKeyPress raises the box's KeyPress handlers. The test types letters, digits,
            ' space, both slashes, the drive colon and a hyphen, and requires each KeyChar to come
            ' back unchanged.
            Dim OnKeyPress = GetType(Windows.Forms.Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
            For Each C In "D:\Back Up/Zq-9"
                Dim E As New Windows.Forms.KeyPressEventArgs(C)
                OnKeyPress.Invoke(Box, New Object() {E})
                Assert.Equal(C, E.KeyChar)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub ComputerInformationShowsTheProgramFoldersDrive()
        Using Frm As New Utility
            Invoke(Frm, "BtnCompDet_Click", Frm, EventArgs.Empty)
            Dim Dir = My.Application.Info.DirectoryPath
            Dim Free = New DriveInfo(Path.GetPathRoot(Dir)).AvailableFreeSpace
            ' Free space is read at two different moments, so a margin of 100,000,000 bytes on
            ' either side is allowed.
            Assert.InRange(CLng(Ctl(Of Windows.Forms.TextBox)(Frm, "TxtAvlSpc").Text), Free - 100000000, Free + 100000000)
            ' Only the path below the drive root is compared, so the way the form writes the drive
            ' prefix does not matter.
            Assert.EndsWith(Dir.Substring(Path.GetPathRoot(Dir).Length), Ctl(Of Windows.Forms.TextBox)(Frm, "TxtSoftPath").Text)
            Assert.Equal(Environment.MachineName, Ctl(Of Windows.Forms.TextBox)(Frm, "TxtCompNm").Text, ignoreCase:=True)
        End Using
    End Sub

    <Fact>
    Public Sub TheRegistrationFormShipsBesideTheProgramAndOpens()
        Dim RegForm = Path.Combine(Path.GetDirectoryName(GetType(Utility).Assembly.Location), "REGINFO.txt")
        Assert.Contains("REGISTRATION FORM", File.ReadAllText(RegForm))
        Using Frm As New Utility
            ' Points the private RegForm field at the copy shipped beside the assembly, so the
            ' handler finds the file.
            GetType(Utility).GetField("RegForm", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).SetValue(Frm, RegForm)
            ' "Registration form not available !" would be a message box. The page itself stays blank under Mono (README).
            Assert.Equal(0, Answered(Sub() Invoke(Frm, "BtnShowReg_Click", Frm, EventArgs.Empty)))
        End Using
    End Sub

    <Fact>
    Public Sub DownloadForServerFetchesTheUpdaterFromTheUpdateSite()
        Dim Bin = Path.GetDirectoryName(GetType(Utility).Assembly.Location)
        Dim Target = NewFolder(), Log = Path.Combine(NewFolder(), "site.log")
        ' Starts the update site under mono with a port and a log path. The log file appearing is
        ' the sign that it is ready.
        Dim Site = Process.Start(New ProcessStartInfo("mono", "UpdateSite.exe 18019 """ & Log & """") With {.WorkingDirectory = Bin, .UseShellExecute = False})
        Dim SavedProxy = Net.WebRequest.DefaultWebProxy, SavedExe = jalroLio.ExePath
        Try
            ' Polls up to 50 times at 200 ms, about 10 seconds, and goes on even if the log never
            ' appears.
            For I = 1 To 50
                If File.Exists(Log) Then Exit For
                Threading.Thread.Sleep(200)
            Next
            ' As ToolUtility.exe.config points the program's requests at the stand-in site.
            Net.WebRequest.DefaultWebProxy = New Net.WebProxy("http://127.0.0.1:18019")
            ' Redirects where the download is saved; the Finally block restores the previous
            ' ExePath even if an assertion fails.
            jalroLio.ExePath = Target
            Using Frm As New Utility
                Answered(Sub() Invoke(Frm, "btnDwnldZip_Click", Frm, EventArgs.Empty))
                Assert.StartsWith("File Downloaded Successfully !", Ctl(Of Windows.Forms.Label)(Frm, "Label47").Text)
            End Using
            ' The saved eVATUpdate.exe must match the VATUpdate.exe beside the test binaries byte
            ' for byte.
            Assert.Equal(File.ReadAllBytes(Path.Combine(Bin, "VATUpdate.exe")), File.ReadAllBytes(Path.Combine(Target, "eVATUpdate.exe")))
        Finally
            Net.WebRequest.DefaultWebProxy = SavedProxy : jalroLio.ExePath = SavedExe
            Site.Kill()
        End Try
    End Sub

End Class
