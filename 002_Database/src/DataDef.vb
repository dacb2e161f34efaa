' Creates and upgrades a fixed set of Access .mdb files under StrPath. Each new file is a copy of
' the db1.mdb template in StrDataDir and gets its tables from DDL sent through one shared command
' and one shared connection. UpdateTable drives the upgrade: it opens each file, probes every
' table of the matching typed DataSet, has CreateDatabase build a missing table from that
' DataSet's columns, and adds any column the file lacks. rettype turns a .NET type name into the
' Jet type word those statements use. Progress lines gather in StrF and are written to Update.log,
' while reclose and resetbin swap in fresh objects between steps.
Option Strict Off
Option Explicit On
Imports System
Imports System.IO
Imports System.Data.OleDb
Imports System.Threading
''' <summary>
''' All state lives in instance fields, and this class never clears StrF. CreateDatabase and
''' UpdateTable append to the same list, so a second UpdateTable on the same instance writes the
''' first run's lines again ahead of its own, unless the caller resets Lent in between.
''' </summary>
Public Class DataDef
    ''' <summary>
    ''' Folder that holds db1.mdb. Every file this class creates starts as a copy of that template.
    ''' If the template is missing, CopyFile throws, and no copy is wrapped in a Try, so the
    ''' exception leaves the calling method.
    ''' </summary>
    Public StrDataDir As String
    'Path For Data_Masters
    Public StrPath As String
    ''' <summary>
    ''' Log lines in the order they were appended. Every append takes the same three steps: ReDim
    ''' Preserve StrF(Lent), store at StrF(Lent), then Lent + 1. After each append the array
    ''' therefore holds exactly Lent entries. It stays Nothing until the first append, and the
    ''' Nothing checks before each log write depend on that.
    ''' </summary>
    Dim StrF() As String
    ''' <summary>
    ''' Count of entries in StrF, which is also the index of the next one. It is public. Setting it
    ''' lower makes the next ReDim Preserve shrink the array and drop the later lines. Setting it
    ''' higher leaves Nothing entries in the gap.
    ''' </summary>
    Public Lent As Integer
    ''' <summary>
    ''' The one connection that every statement runs on. It is moved to another .mdb by closing it,
    ''' replacing ConnectionString and reopening it, and reclose swaps it for a new object.
    ''' </summary>
    Dim cn As New OleDbConnection
    ''' <summary>
    ''' Shared command. Each DDL, insert or update is sent by overwriting CommandText and calling
    ''' ExecuteNonQuery, so it needs Connection set to an opened cn first. resetbin also makes it
    ''' the adapter's SelectCommand, so whatever text it holds at that moment decides what gets
    ''' filled.
    ''' </summary>
    Dim cmd As New OleDbCommand
    ''' <summary>
    ''' Expected layout of assesses_master.mdb, the DEALDATA file. This and the other typed DataSets
    ''' below are read only for table names, column names and column types; no rows pass through
    ''' them here. Adding a table or a column to one of them is what makes the next UpdateTable
    ''' create it in the file.
    ''' </summary>
    Public dealds As New Database.Assesses_masterDs
    ''' <summary>
    ''' Expected layout of commodity_master.mdb. CreateDatabase's YEARDATA single-table mode falls
    ''' back to it for any DBName other than ASSESSES.
    ''' </summary>
    Public CommMastDs As New Database.commodity_masterDs
    ''' <summary>
    ''' Expected layout of assesses.mdb, the other YEARDATA file, selected when DBName is ASSESSES
    ''' in any case.
    ''' </summary>
    Public Ads As New Database.AssessesDs
    ''' <summary>
    ''' Layout of Notification.mdb; UpdateTable's MASTDATA branch checks it second, after
    ''' MASTERS.MDB.
    ''' </summary>
    Public NDs As New Database.NotificationDs
    ''' <summary>
    ''' Layout of MASTERS.MDB, the first file the MASTDATA branch of UpdateTable opens and checks.
    ''' </summary>
    Public MastDs As New Database.MastersDs
    ''' <summary>
    ''' SDs, BDs, CDs, AppDs, FDs and LDs describe Setup.mdb, bank_master.mdb, city_master.mdb,
    ''' application.mdb, FileMaster.mdb and lettermaster.mdb. UpdateTable's MASTDATA branch checks
    ''' them in that order, after MASTERS.MDB and Notification.mdb.
    ''' </summary>
    Public SDs As New Database.SetupDs
    Public BDs As New Database.Bank_MasterDs
    Public CDs As New Database.City_MasterDs
    Public AppDs As New Database.ApplicationDs
    Public FDs As New Database.FileMasterDs
    Public LDs As New Database.LetterMasterDs
    ''' <summary>
    ''' Year text, read only when building the setpath row of Setup.mdb. Option Strict is Off, so yr
    ''' + 1 converts yr to a number. If yr does not hold digits, that conversion throws inside the
    ''' Setup Try, and Setup.mdb is logged as not generated.
    ''' </summary>
    Public yr As String
    ''' <summary>
    ''' Adapter, DataSet and BindingSource that resetbin throws away and rebuilds for every table.
    ''' After resetbin, ds holds only the table just filled, which is why UpdateTable can read it as
    ''' ds.Tables(0).
    ''' </summary>
    Dim da As New OleDbDataAdapter
    Dim ds As New DataSet
    Dim bi As New BindingSource
    Public Const LF As String = vbCrLf
    ''' <summary>
    ''' Fills a new DataSet, under the table name tb, with whatever cmd currently selects. Callers
    ''' first set cmd to "select * from tb" on the open cn, and the columns that come back are then
    ''' compared with the DataSet's. Disposing and recreating all three objects each time keeps ds
    ''' down to that one table, so earlier tables cannot be mistaken for the current one.
    ''' </summary>
    Sub resetbin(ByVal tb As String)
        da.Dispose()
        ds.Dispose()
        bi.Dispose()
        da = New OleDbDataAdapter
        ds = New DataSet
        bi = New BindingSource
        ' The adapter borrows the shared cmd, so the select runs on cmd's connection. Fill leaves
        ' an already open connection open, so cn stays usable for the alter and update statements
        ' that follow on the same command.
        da.SelectCommand = cmd
        da.Fill(ds, tb)
        bi.DataSource = ds
        bi.DataMember = tb
    End Sub
    ''' <summary>
    ''' Replaces cn and cmd with new, unconfigured objects. Disposing the old connection closes it
    ''' and releases its .mdb. The new cmd has no Connection, so cmd must be attached to a freshly
    ''' opened cn again before its next ExecuteNonQuery.
    ''' </summary>
    Sub reclose()
        cn.Dispose()
        cmd.Dispose()
        cn = New OleDbConnection
        cmd = New OleDbCommand
    End Sub
    ''' <summary>
    ''' Has two modes, chosen by TableSelection. With "ALL" it builds each missing file of the
    ''' DataType group from the template and hand-written DDL, then writes StrF to Update.log. With
    ''' any other value it creates the single table TableName from the DataSet picked by DataType
    ''' (and by DBName for YEARDATA and MASTDATA). That single table goes on whatever connection cmd
    ''' already has, and the mode adds a log line but writes no file. Every comparison goes through
    ''' UCase, so the case of the arguments does not matter.
    ''' </summary>
    Sub CreateDatabase(ByVal DataType As String, ByVal TableSelection As String, ByVal TableName As String, ByVal DBName As String)
        'CREATE ALL THE DATABASES
        If UCase(TableSelection) = "ALL" Then
            'Master Datas
            If UCase(DataType) = "MASTDATA" Then
                'Master Database Created
                If FileSystem.Dir(StrPath & "\" & "Masters.mdb", vbNormal) = "" Then
                    ' The file existing is the only gate. A file that is already there is skipped
                    ' whole, even if it lacks tables, and its missing tables are left for
                    ' UpdateTable's per-table checks. The copy sits outside the Try, so a missing
                    ' template throws out of this method instead of being logged.
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "Masters.mdb")
                    ' Resets cn and cmd before this file's statements. The Try then picks the log
                    ' line: if every statement returns, the file gets the "is Generated" line. The
                    ' first exception skips the file's remaining statements and gives the "could
                    ' not be Generated" line instead.
                    Call reclose()
                    Try

                        ' The eight tables of this file are created in a fixed order under one
                        ' Try. A failure partway leaves the earlier tables in the file and the
                        ' later ones absent, yet the log reports the whole file as failed. Since
                        ' the file now exists, a later ALL run will not retry it.
                        cmd.CommandText = "Create Table ADTNOTES ([TabId] Integer,[EntTy] Integer,[AssId] Integer,[FlName] Text(50),[PolicyNo] Text(20),[Desc1] Text(100))"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create Table ADTRDET ([TabId] Integer,[NAME] TEXT(50),[ADD1] TEXT(100),[ADD2] Text(100),[AREA] Text(30),[CITY] Text(30),[PIN] INTEGER,[OPH] TEXT(50),[RPH] TEXT(50),[FAX] TEXT(50),[MOBILE] TEXT(50),[MEMBNO] TEXT(15),[VNAME] TEXT(50),[VCAP] TEXT(30) ,[H1] TEXT,[F1] TEXT,[HDFT] TEXT(10),[LPADMRGN] INTEGER)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create Table ASSESSEE ([TabId] Integer,[AssId] Integer,[NAME] TEXT(50),[PAN] TEXT(20),[TIN] TEXT(20),[STATUS] TEXT(30),[FILENO] TEXT(15),[RADD1] TEXT(50),[RADD2] TEXT(50),[RAREA] TEXT(50),[RCITY] TEXT(50),[RPIN] TEXT(20),[RSTATE] TEXT(30))"
                        cmd.ExecuteNonQuery()
                        ' This DISPATCH has sized text fields and a FINYR column. Assesses.mdb
                        ' gets a separate Dispatch table further down, with no FINYR and unsized
                        ' types, so the two are different tables in different files.
                        cmd.CommandText = "Create Table DISPATCH ([ASSID] INTEGER,[TabId] Integer,[DISDATE] DATETIME,[DISDOC] TEXT(50),[DISTHROUGH] TEXT(50),[DISTO] TEXT(50),[DESTINATION] TEXT(50),[PHOTHROUGH] TEXT(50),[PhoTo] TEXT(50),[DISPURPOS] TEXT(50),[DISSTATUE] INTEGER,[STATUSRESON] TEXT(50),[DEPTNAME] TEXT(50),[FINYR] TEXT(15))"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create Table LETTERS ([TabId] Integer,[FNAME] TEXT(50),[DESC1] TEXT(50),[DESC2] TEXT(50),[LETTERTY] INTEGER,[GENDATE] DATETIME)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create Table MYBOOK ([TabId] Integer,[FNAME] TEXT(50),[RADD1] TEXT(50),[RADD2] TEXT(50),[RADD3] TEXT(50),[RAREA] TEXT(30),[RCITY] TEXT(30),[RPIN] TEXT(15),[RSTATE] TEXT(30),[RPHONE] TEXT(40),[REMAIL] TEXT(50),[MOBILE] TEXT(40),[OEMAIL] TEXT(50),[BOOKTYPE] INTEGER)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create Table RMNDER ([TabId] Integer,[RDT] DATETIME,[RTM] DATETIME,[NMDESC] TEXT(50),[AppPlc] TEXT(50),[REASON] TEXT(50),[REMARK] TEXT(50),[RMDTYPE] INTEGER)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create Table HelpList ([TabId]  Number,[HlpTxt] Text,[HlpTy] Number)"
                        cmd.ExecuteNonQuery()

                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For MASTERS.MDB is Generated"
                        Lent = Lent + 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For MASTERS.MDB could not be Generated"
                        Lent = Lent + 1
                    End Try
                    ' Releases the connection and command before the next file is checked, so cn
                    ' never holds two .mdb files at once.
                    Call reclose()
                End If
                'Notification Database Created
                If FileSystem.Dir(StrPath & "\" & "Notification.mdb", vbNormal) = "" Then
                    ' Notification.mdb gets only CirEntry and CirSetup here. Any further tables
                    ' listed in NDs are created later, one at a time, by UpdateTable's probe.
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "Notification.mdb")
                    Call reclose()
                    Try
                        cmd.CommandText = "Create Table CirEntry([id] integer,[Notification] text (50),[CircularNo] text (40),[PDate] date,[TaxType] text (50),[Category] text (50),[Subject] text (100),[FileName] text (100),[FileType] text (10))"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create Table CirSetup([id] integer,[Text] text (50),[Path] text)"
                        cmd.ExecuteNonQuery()
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Notification.Mdb is Generated"
                        Lent = Lent + 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Notification.Mdb could not be Generated"
                        Lent = Lent + 1
                    End Try
                    Call reclose()
                End If
                'Setup Database Created
                If FileSystem.Dir(StrPath & "\" & "Setup.mdb", vbNormal) = "" Then
                    ' Setup.mdb's statements share one Try, in the order shown. If the setpath
                    ' insert throws, the empty setpath table stays in the file, the tables after
                    ' it are never created, and the file is logged as not generated.
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "Setup.mdb")
                    Call reclose()
                    Try
                        ' setpath is created to hold the single row that the next statement
                        ' inserts. This ALL build is the only place that row is added, so a
                        ' setpath that UpdateTable creates later through the single-table mode
                        ' starts empty.
                        cmd.CommandText = "create table setpath ([Email] text,[Explorer] text,[Software] text,[Letter] text,[Filemanager] text,[Backup] text,[defprinter] double,[dlength] double,[dtop] double,[dleft] double,[dpchar] text,[dport] text,[wprinter] text,[wlength] double,[wtop] double,[wleft] double,[optn] double,[Jandate] date,[Febdate] date,[Mardate] date,[Aprdate] date,[Maydate] date,[Jundate] date,[Juldate] date,[Augdate] date,[Sepdate] date,[Octdate] date,[Novdate] date,[Decdate] date,[AprJundate] date,[JulSepdate] date,[OctDecdate] date,[JanMardate] date,[emailadd] text,[servname] text,[Backuppath] text,[Resize] integer,[NSite] text, ExlPath text, ExcelPath text)"
                        cmd.ExecuteNonQuery()
                        ' The values go in by position, so their order must follow setpath's
                        ' column order exactly. In the date parts, + binds tighter than &, so yr +
                        ' 1 is worked out before any joining: yr is turned into a number, 1 is
                        ' added, and the sum is then joined as text. Some date columns therefore
                        ' receive the year after yr, and the rest receive yr unchanged.
                        cmd.CommandText = "insert into setpath values('','','','','','','1','62','0','2','YES','LPT1','','62','0','7','0', '02/03/" & yr + 1 & "','30/03/" & yr + 1 & "','30/04/" & yr + 1 & "','30/05/" & yr & "','30/06/" & yr & "','30/07/" & yr & "','30/08/" & yr & "','30/09/" & yr & "','30/10/" & yr & "','30/11/" & yr & "','30/12/" & yr & "','30/01/" & yr + 1 & "','30/07/" & yr & "','30/10/" & yr & "','30/01/" & yr + 1 & "','30/04/" & yr + 1 & "','','','','','1','','','')"
                        cmd.ExecuteNonQuery()

                        ' workdone, mailinfo, Favourite, DelAnl and ImpOpt come after setpath in
                        ' the same Try. A failing setpath create or insert therefore keeps all
                        ' five of them out of the file.
                        cmd.CommandText = "create table workdone([pcname] text,[dealerid] text,[dealername] text,[date] date,[time] date,[workevent] text,[user] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table mailinfo([id] text,[title] text,[sub] text,[txt] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table Favourite ([Site] text,[folder] text,[EntType] number,[Prmt] text,[TabId] number)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create table DelAnl ([RecId] number,[DealNm] Text,[TinNo] Text,[CstNo] Text,[AssYr] Text,[AssNo] Text,[AssDt] Text,[Rem1] Text,[Rem2] Text,[Rem3] Text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create table ImpOpt([Id] number,[DataTy] text,[Nm] text,[FromPos] text,[LenFld] text,[ColNo] text,[ColName] text,[StrPnt] number,[EndPnt] number)"
                        cmd.ExecuteNonQuery()

                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Setup.Mdb is Generated"
                        Lent = Lent + 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Setup.Mdb could not be Generated"
                        Lent = Lent + 1
                    End Try
                    Call reclose()
                End If
                'Bank_Master Database Created
                If FileSystem.Dir(StrPath & "\" & "Bank_Master.mdb", vbNormal) = "" Then
                    ' Bank_Master.mdb is named in this case here but as bank_master.mdb in
                    ' UpdateTable. Dir and CopyFile reach the same file under either spelling, so
                    ' whichever runs first creates it and the other finds it.
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "Bank_Master.mdb")
                    Call reclose()
                    Try
                        ' bank_master starts empty; this class inserts no rows into it or into
                        ' city_master, unlike setpath and macros.
                        cmd.CommandText = "create table bank_master([BSRCode] text,[Bank_name] text,[Branch_name] text,[add] text,[bankid] double)"
                        cmd.ExecuteNonQuery()

                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Bank_Master.Mdb is Generated"
                        Lent = Lent + 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Bank_Master.Mdb could not be Generated"
                        Lent = Lent + 1
                    End Try
                    Call reclose()
                End If
                'City_Master Database Created
                If FileSystem.Dir(StrPath & "\" & "City_Master.mdb", vbNormal) = "" Then
                    ' The single create statement alone decides City_Master.mdb's log line.
                    ' UpdateTable checks it by the lower-case name city_master.mdb.
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "City_Master.mdb")
                    Call reclose()
                    Try
                        cmd.CommandText = "create table city_master([city_name] text,[district_name] text,[state] text,[cityid] double)"
                        cmd.ExecuteNonQuery()

                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For city_master.Mdb is Generated"
                        Lent = Lent + 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For city_master.Mdb could not be Generated"
                        Lent = Lent + 1
                    End Try
                    Call reclose()
                End If
                'Application Database Created
                If FileSystem.Dir(StrPath & "\" & "Application.mdb", vbNormal) = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "Application.mdb")
                    Call reclose()
                    Try
                        ' Application.mdb's five tables go in one Try, in the order exemption,
                        ' lumpsum, refund, sepreturn, App601. No key or constraint is declared,
                        ' and most values, even dates and years other than exempyear and retyear,
                        ' are stored as text.
                        cmd.CommandText = "create table exemption( [dealid] text,[exempid] text,[respname] text,[status] text, [bname] text,[address] text,[regno] text, [regdate] text,[exempyear] number,[retyear] number,[date] text,[place] text,[toadd] text)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table lumpsum([dealid] text,[lumpsumid] text,[appname] text,[natureb] text, [address] text,[regno] text, [cst] text,[fromdate] text,[todate] text,[turnover] text,[taxableto] text,[date] text,[place] text,[toadd] text,[bname] text)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table refund( [dealid] text,[refundid] text,[bname] text,[regno] text,[fromdate] text,[todate] text,[place] text,[toadd] text)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table sepreturn ([assid] text,[assname] text,[sepid] text,[regno] text,[address] text,[bname1] text,[breg1] text,[bjur1] text,[bname2] text,[breg2] text,[bjur2] text,[bname3] text,[breg3] text,[bjur3] text,[bname4] text,[breg4] text,[bjur4] text)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "Create table App601([dealid] text,[recid] number,[dealname] text,[firm] text,[add] text,[city] text,[passed] text,[exname1] text,[place1] text,[month1] text,[year1] text,[copy1] text,[acquired] text,[exname2] text,[place2] text,[month2] text,[year2] text,[copy2] text,[Sr1] number,[Nm1] text,[Add1] text,[Period1] text,[Post1] text,[Reas1] text,[Sr2] number,[Nm2] text,[Add2] text,[Period2] text,[Post2] text,[Reas2] text)"
                        cmd.ExecuteNonQuery()

                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Application.Mdb is Generated"
                        Lent = Lent + 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Application.Mdb could not be Generated"
                        Lent = Lent + 1
                    End Try
                    Call reclose()
                End If
                'FileMaster Database Created
                If FileSystem.Dir(StrPath & "\" & "FileMaster.mdb", vbNormal) = "" Then
                    ' FileMaster.mdb and LetterMaster.mdb are each built from one statement.
                    ' UpdateTable later reaches them as FileMaster.mdb and lettermaster.mdb.
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "FileMaster.mdb")
                    Call reclose()
                    Try
                        ' Names such as Desc, Date, Time and Year are SQL keywords, so they only
                        ' work as column names inside square brackets. Any statement that names
                        ' these columns has to bracket them the same way.
                        cmd.CommandText = "create table FileMaster ([Dealerid] text,[Year] text,[Filename] text,[Desc] text,[ByWhom] text,[Date] date,[Time] text)"
                        cmd.ExecuteNonQuery()

                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For FileMaster.Mdb is Generated"
                        Lent = Lent + 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For FileMaster.Mdb could not be Generated"
                        Lent = Lent + 1
                    End Try
                    Call reclose()
                End If
                'LetterMaster Database Created
                If FileSystem.Dir(StrPath & "\" & "LetterMaster.mdb", vbNormal) = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "LetterMaster.mdb")
                    Call reclose()
                    Try
                        ' LetterMaster has FileMaster's columns plus Category and main. In both
                        ' tables Date is a date field while Time is stored as text.
                        cmd.CommandText = "create table LetterMaster ([Dealerid] text,[Filename] text,[Category] text,[Desc] text,[ByWhom] text,[Date] date,[Time] text,[Year] text,[main] text)"
                        cmd.ExecuteNonQuery()

                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For LetterMaster.Mdb is Generated"
                        Lent = Lent + 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For LetterMaster.Mdb could not be Generated"
                        Lent = Lent + 1
                    End Try
                    Call reclose()
                End If
                'YearDATA 
            ElseIf UCase(DataType) = "YEARDATA" Then

                'Assesses Database Created
                If FileSystem.Dir(StrPath & "\" & "Assesses.mdb", vbNormal) = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "Assesses.mdb")
                    Call reclose()
                    ' The Jet 4.0 OLE DB provider used for every .mdb here exists only for 32-bit
                    ' processes. Each Open call in this class needs a process that can load it.
                    cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\Assesses.mdb"
                    ' Open sits outside the Try, so an Assesses.mdb that cannot be opened throws
                    ' out of CreateDatabase rather than being logged as not generated.
                    cn.Open()
                    cmd.Connection = cn
                    Try


                        ' Assesses.mdb's statements share one Try: the tables, the fourteen macro
                        ' rows and the report tables after them. The success line is reached only
                        ' when all of them have returned.
                        cmd.CommandText = "create table Assesses ([Aname] text,[Tinno] text,[Fileno] text,[oname] text,[id] text,[status] text,[type] text,[tindate] text,[cstno] text,[cstdate] text,[area] text,[mobile] text,[panno] text,[enroll] text,[regno] text,[lumpsum] integer,[juris] text,[tpno] text,[tpno2] text,[city] text,[emailid] text,[website] text,[LastWorkingDate] Date,[GRPNM] text,[AdtApl] Text,[eFileApl] Text)"
                        cmd.ExecuteNonQuery()

                        ' paiddet's columns come in numbered groups. One full set, assessno
                        ' through taxpaid, exists for each suffix 1 to 12, followed by Stover,
                        ' Ptover, CSTtover and CSTPay for 1 to 12. Group 13 comes last, with its
                        ' own Stover13 to CSTPay13, after LumpSum.
                        cmd.CommandText = "create table paiddet([id] text,[dealer] text,[type] text,[tinno] text,[assessno1] text,[assessdate1] date,[submitedby1] text,[duedate1] date,[juridiction1] text,[orderno1] text,[orderdt1] date,[purch1] double,[sales1] double,[taxpay1] double,[taxcredit1] double,[nettax1] double,[taxpaid1] double,[assessno2] text,[assessdate2] date,[submitedby2] text,[duedate2] date,[juridiction2] text,[orderno2] text,[orderdt2] date,[purch2] double,[sales2] double,[taxpay2] double,[taxcredit2] double,[nettax2] double,[taxpaid2] double,[assessno3] text,[assessdate3] date,[submitedby3] text,[duedate3] date,[juridiction3] text,[orderno3] text,[orderdt3] date,[purch3] double,[sales3] double,[taxpay3] double,[taxcredit3] double,[nettax3] double,[taxpaid3] double,[assessno4] text,[assessdate4] date,[submitedby4] text,[duedate4] date,[juridiction4] text,[orderno4] text,[orderdt4] date,[purch4] double,[sales4] double,[taxpay4] double,[taxcredit4] double,[nettax4] double,[taxpaid4] double,[assessno5] text,[assessdate5] date,[submitedby5] text,[duedate5] date,[juridiction5] text,[orderno5] text,[orderdt5] date,[purch5] double,[sales5] double,[taxpay5] double,[taxcredit5] double,[nettax5] double,[taxpaid5] double,[assessno6] text,[assessdate6] date,[submitedby6] text,[duedate6] date,[juridiction6] text,[orderno6] text,[orderdt6] date,[purch6] double,[sales6] double,[taxpay6] double,[taxcredit6] double,[nettax6] double,[taxpaid6] double,[assessno7] text,[assessdate7] date,[submitedby7] text,[duedate7] date,[juridiction7] text,[orderno7] text,[orderdt7] date,[purch7] double,[sales7] double,[taxpay7] double,[taxcredit7] double,[nettax7] double,[taxpaid7] double,[assessno8] text,[assessdate8] date,[submitedby8] text,[duedate8] date,[juridiction8] text,[orderno8] text,[orderdt8] date,[purch8] double,[sales8] double,[taxpay8] double,[taxcredit8] double,[nettax8] double,[taxpaid8] double,[assessno9] text,[assessdate9] date,[submitedby9] text,[duedate9] date,[juridiction9] text,[orderno9] text,[orderdt9] date,[purch9] double,[sales9] double,[taxpay9] double,[taxcredit9] double,[nettax9] double,[taxpaid9] double,[assessno10] text,[assessdate10] date,[submitedby10] text,[duedate10] date,[juridiction10] text,[orderno10] text,[orderdt10] date,[purch10] double,[sales10] double,[taxpay10] double,[taxcredit10] double,[nettax10] double,[taxpaid10] double,[assessno11] text,[assessdate11] date,[submitedby11] text,[duedate11] date,[juridiction11] text,[orderno11] text,[orderdt11] date,[purch11] double,[sales11] double,[taxpay11] double,[taxcredit11] double,[nettax11] double,[taxpaid11] double,[assessno12] text,[assessdate12] date,[submitedby12] text,[duedate12] date,[juridiction12] text,[orderno12] text,[orderdt12] date,[purch12] double,[sales12] double,[taxpay12] double,[taxcredit12] double,[nettax12] double,[taxpaid12] double,[IsLumpsum] integer, [Stover1] number,[Stover2] number,[Stover3] number,[Stover4] number,[Stover5] number,[Stover6] number,[Stover7] number,[Stover8] number,[Stover9] number,[Stover10] number,[Stover11] number,[Stover12] number,[Ptover1] number,[Ptover2] number,[Ptover3] number,[Ptover4] number,[Ptover5] number,[Ptover6] number,[Ptover7] number,[Ptover8] number,[Ptover9] number,[Ptover10] number,[Ptover11] number,[Ptover12] number,[CSTtover1] number,[CSTtover2] number,[CSTtover3] number,[CSTtover4] number,[CSTtover5] number,[CSTtover6] number,[CSTtover7] number,[CSTtover8] number,[CSTtover9] number,[CSTtover10] number,[CSTtover11] number,[CSTtover12] number,[CSTPay1] number,[CSTPay2] number,[CSTPay3] number,[CSTPay4] number,[CSTPay5] number,[CSTPay6] number,[CSTPay7] number,[CSTPay8] number,[CSTPay9] number,[CSTPay10] number,[CSTPay11] number,[CSTPay12] number, [LumpSum] text,[assessno13] text,[assessdate13] date,[submitedby13] text,[duedate13] date,[juridiction13] text,[orderno13] text,[orderdt13] date,[purch13] Double,[sales13] Double,[taxpay13] Double,[taxcredit13] Double ,[nettax13] Double,[taxpaid13] Double ,[Stover13] Double ,[Ptover13] Double ,[CSTtover13] Double,[CSTPay13] Double, [RetTyConv] text, [ConvMon] text,[GRPNM] text)"
                        cmd.ExecuteNonQuery()

                        ' setquary and macros have only text columns. macros must exist before the
                        ' inserts below, which depend on this order within the Try.
                        cmd.CommandText = "create table setquary([cond] text,[colname] text,[val] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table macros([Alias] text,[macroname] text,[dbname] text,[tablename] text,[fieldname] text,[id] text)"
                        cmd.ExecuteNonQuery()
                        ' Each of the fourteen rows ties an angle-bracketed token to a file, table
                        ' and field, all given as text, with ids '1' to '14' also stored as text.
                        ' Every row names Assesses_master.mdb. Two rows name the manager table
                        ' (mname, desig) and the rest name the Assesses_master table, and all of
                        ' these fields are created by the DEALDATA block.
                        cmd.CommandText = "insert into macros values('Dealer Name','<DNAME>','Assesses_master.mdb','Assesses_master','bname','1')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('Manager Name','<MNAME>','Assesses_master.mdb','manager','mname','2')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('Manager Status','<STATUS>','Assesses_master.mdb','manager','desig','3')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('TIN NO','<TIN NO>','Assesses_master.mdb','Assesses_master','tinno','4')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('CST NO','<CST NO>','Assesses_master.mdb','Assesses_master','cstno','5')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('Room No','<ROOM>','Assesses_master.mdb','Assesses_master','rbfno','6')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('AREA','<AREA>','Assesses_master.mdb','Assesses_master','alw','7')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('Building Name','<BUILDING>','Assesses_master.mdb','Assesses_master','building','8')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('Road Name','<ROAD>','Assesses_master.mdb','Assesses_master','rsl','9')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('Postoffice','<POSTOFFICE>','Assesses_master.mdb','Assesses_master','postoffice','10')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('Taluka','<TALUKA>','Assesses_master.mdb','Assesses_master','taluka','11')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('City','<CITY>','Assesses_master.mdb','Assesses_master','city','12')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('District','<DISTRICT>','Assesses_master.mdb','Assesses_master','district','13')"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "insert into macros values('PinCode','<PINCODE>','Assesses_master.mdb','Assesses_master','pincode','14')"
                        cmd.ExecuteNonQuery()

                        ' StoreRep, StoreDet and SaveQry each carry a Repid double column. Nothing
                        ' in the file enforces a link between them, so rows are matched only by
                        ' equal Repid values.
                        cmd.CommandText = "create table StoreRep ([Repid] Double,[RepName] text,[genby] text,[gendate] date,[Description] text,[flag] integer,[pagel] text,[land] text)"

                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table StoreDet ([Repid] Double,[fldname] text,[colsize] Double,[header] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table SaveQry ([Repid] Double,[Cond] text,[ColName] text,[Value] text,[ToVal] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table qrybuild([fld] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create Table Dispatch ([AssId]  Number,[TabId] Number,[DisDate] Date,[DisDoc] Text,[DisThrough] Text,[DisTo] Text,[Destination] Text,[Phothrough] Text,[photo] Text,[DisPurpos] Text,[DisStatue] Number,[Statusreson] Text,[DeptName] Text)"
                        cmd.ExecuteNonQuery()
                        ' Like paiddet, FileDet numbers its per-slot columns 1 to 13: eFileDt,
                        ' eFileNo, eCstDt and eCstNo each have thirteen of them, alongside the
                        ' single AdtDt, AdtApl and eFileApl.
                        cmd.CommandText = "Create Table FileDet ([TabId]  Number,[AssId] Number,[eFileDt1] Date,[eFileDt2] Date,[eFileDt3] Date,[eFileDt4] Date,[eFileDt5] Date,[eFileDt6] Date,[eFileDt7] Date,[eFileDt8] Date,[eFileDt9] Date,[eFileDt10] Date,[eFileDt11] Date,[eFileDt12] Date,[eFileDt13] Date,[AdtDt] Date,[AdtApl] Text,[eFileApl] Text,[eFileNo1] Text,[eFileNo2] Text,[eFileNo3] Text,[eFileNo4] Text,[eFileNo5] Text,[eFileNo6] Text,[eFileNo7] Text,[eFileNo8] Text,[eFileNo9] Text,[eFileNo10] Text,[eFileNo11] Text,[eFileNo12] Text,[eFileNo13] Text,[eCstDt1] Date,[eCstDt2] Date,[eCstDt3] Date,[eCstDt4] Date,[eCstDt5] Date,[eCstDt6] Date,[eCstDt7] Date,[eCstDt8] Date,[eCstDt9] Date,[eCstDt10] Date,[eCstDt11] Date,[eCstDt12] Date,[eCstDt13] Date,[eCstNo1] Text,[eCstNo2] Text,[eCstNo3] Text,[eCstNo4] Text,[eCstNo5] Text,[eCstNo6] Text,[eCstNo7] Text,[eCstNo8] Text,[eCstNo9] Text,[eCstNo10] Text,[eCstNo11] Text,[eCstNo12] Text,[eCstNo13] Text)"
                        cmd.ExecuteNonQuery()

                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Assesses.Mdb is Generated"
                        Lent = Lent + 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Assesses.Mdb could not be Generated"
                        Lent = Lent + 1
                    End Try
                    Call reclose()
                End If
                'commodity_master Database Created
                If FileSystem.Dir(StrPath & "\" & "commodity_master.mdb", vbNormal) = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "commodity_master.mdb")
                    ' This block, the Assesses block and the Assesses_master block point cn at the new file themselves
                    ' and attach it to cmd before the DDL runs. Calling Close on a connection that
                    ' is not open does nothing.
                    cn.Close()
                    cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\commodity_master.mdb"
                    cn.Open()
                    cmd.Connection = cn
                    Try
                        ' New commodity_master files get ATax here. Files built before that lack
                        ' it, which is why UpdateTable's YEARDATA pass tries to add it afterwards.
                        cmd.CommandText = "create table commodity_master ([comid] double,[Hsncode] text,[comdesc] text,[percent] double,[depid] text,[schno] integer,[ATax] double)"
                        cmd.ExecuteNonQuery()
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For commodity_master.Mdb is Generated"
                        Lent = Lent + 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For commodity_master.Mdb could not be Generated"
                        Lent = Lent + 1
                    End Try
                    Call reclose()
                End If
                'DEALDATA 
            ElseIf UCase(DataType) = "DEALDATA" Then
                'Assesses_master Database Created
                If FileSystem.Dir(StrPath & "\" & "Assesses_master.mdb", vbNormal) = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "Assesses_master.mdb")
                    cn.Close()
                    cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\Assesses_master.mdb"
                    cn.Open()
                    cmd.Connection = cn
                    Try
                        ' The dealer file's more than fifty tables all share this one Try. If any
                        ' create throws, the tables after it are missing, and the file still
                        ' counts as existing from then on. Only UpdateTable's per-table probe
                        ' against dealds fills such gaps.
                        cmd.CommandText = "create table anx([p2id] text,[fromdat] text,[i1] double,[d1] double,[i2] double,[d2] double,[i3] double,[d3] double,[i4] double,[d4] double,[i5] double,[d5] double,[i6] double,[d6] double,[i7] double,[d7] double,[i8] double,[d8] double,[i9] double,[d9] double,[i10] double,[d10] double,[i11] double,[d11] double,[STx] double,[PTx] double, [SDet] integer,[PDet] integer)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table anx3 ([p1id] text,[fromdat] text,[s1] double,[p1] double,[s2] double,[p2] double,[s3] double,[p3] double,[s4] double,[p4] double,[s5] double,[p5] double,[intstate] double,[outstate] double,[RRsales] double,[pintstate] double,[poutstate] double,[RRpurch] double)"

                        cmd.ExecuteNonQuery()

                        ' Most dealer tables refer to a dealer through a text column spelled
                        ' assessesid or Assessesid. Jet column names ignore case, so both
                        ' spellings name the same column, but no relation between the tables is
                        ' declared.
                        cmd.CommandText = "create table Assesses_master ([assessesid] text,[rbfno] text,[building] text,[rsl] text,[alw] text,[postoffice] text,[taluka] text,[city] text,[district] text,[pincode] text,[tpno] text,[faxno] text,[emailid] text,[website] text,[bname] text,[panno] text,[iecode] text,[ceregno] text,[eessvsno] text,[enroll] text,[regno] text,[status] text,[detailprop] text,[tinno] text,[fileno] text,[type] text,[cstno] text,[cstdate] text,[exemption] integer,[deferment] integer,[shd3] integer,[juris] text,[addressj] text,[state] text,[tpno2] text,[mobile] text,[tindate] text,[lumpsum] integer,[PermNo] Text,[ServTxNo] Text,[SSINo] Text,[AuditorNm] Text,[MembNo] Text,[RetTyConv] Text,[ConvMon] Text,[GRPNM] text,[MunicNo] text,[AdtApl] Text,[eFileApl] Text)"
                        cmd.ExecuteNonQuery()


                        cmd.CommandText = "create table amt204 ([assessesid] text,[ret204id] text,[amtid] integer,[duedate] text,[instamt] double,[amtpaid] double,[notinstamt] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table BankAccts ([Assessesid] text,[BSRcode] text,[micr] text,[Acctid] text,[AcctType] text,[bankid] double,[Bankname] text,[branch] text,[optn] text,[BnkId] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table Branches ([branchid] double ,[assessesid] text,[add] text,[tpno] text,[emailid] text,[website] text,[date] text,[stateact] text,[cstact] text,[pincode] text,[branchname] text,[godyn] text,[BRoom] text,[BRoad] text,[BArea] text,[BTaluka] text,[BCity] text,[BDist] text,[Fax] text,[UpdtFlg] Number,[Extr1] text,[Extr2] text(50),[Extr3] text(50))"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table commodities ([comid] text,[ComPrn] text,[Assessesid] text,[hsncode] text,[perc] double,[id] double,[spoptn] double,[AddPerc] double)"

                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table challan ([challanid] text,[assessesid] text,[fromdate] text,[todate] text,[taxsec13] double,[purchtax] double,[lumptax] double,[taxdeduc] double,[penalty] double,[interest] double,[deposits] double,[cost] double,[composition] double,[total] double,[payment] double,[date] text,[challanno] text,[bankname] text,[branchname] text,[monthid] integer,[surcharge] double,[fees] double,[retdate] date,[chalduedt] date)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table customer ([Assessesid] text,[custid] text,[name] text,[rcno] text,[add] text,[phone] text,[mobile] text,[fax] text, [cst] text, [state] text)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table detsp([fdate] text,[sflag] integer,[pflag] integer,[st1] double,[st2] double,[st3] double,[cst1] double,[cst2] double,[cst3] double,[csto1] double,[csto2] double,[csto3] double,[prd1] double,[prd2] double,[prd3] double,[purd1] double,[purd2] double,[purd3] double,[et1] double,[et2] double,[et3] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table F203 ([assessesid] text,[ret203id] text,[month] integer,[elegissuedby] text,[elegcertno] text,[elegdate] text,[certissuedby] text,[certno] text,[certdate] text,[relevantno] text,[grtdfper] text,[grtdtper] text,[exempamt] double,[addexempamt] double,[exempcertno] text,[exempdate] text,[totexempamt] double,[totavailamt] double,[balamt] double,[availment] double,[tx13] double,[interest13] double,[penalty13] double,[tx14] double,[interest14] double,[penalty14] double,[fdate] text,[tdate] text,[usedexemp] double)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table F204 ([assessesid] text,[ret204id] text,[month] integer,[issuedby] text,[no] text,[date] text,[perfdef] text,[pertdef] text,[amtgrtd] double,[addamt] double,[dateaddamt] text,[total] double,[totavail] double,[baldef] double,[availment] double,[tx11] double,[interest11] double,[penalty11] double,[tx12] double,[interest12] double,[penalty12] double,[fdate] text,[tdate] text,[usedef] double,[resno] text,[resdate] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table F202_1 ([assessesid] text,[ret202id] text,[month] integer,[tot] double,[resoldval] double,[resoldtax] double,[manuperc] double,[manuval] double,[manutax] double,[totval] double,[tottax] double,[pturn] double,[pexempt] double,[pfromreg] double,[pfromunreg] double,[purch1] double,[amt1] double,[purch4] double,[amt4] double,[purch12] double,[amt12] double,[percentoth] double,[purchoth] double,[amtoth] double,[totpurch] double,[lumpsumt] double,[taxonpurch] double,[interest] double,[penalty] double,[total] double,[dateofpay] text,[chalno] text,[bank] text,[stottoprevyr] double,[stottoperiod] double,[ptottoprevyr] double,[ptottoperiod] double,[toretailinvoice] double,[permissionno] text,[retfrmno] text,[rettono] text,[fdate] text,[tdate] text,[chalamt] double,[resoldperc] double,[exemptsale] double,[EditMode] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table godown([assessesid] text,[godownid] text,[branchid] double,[name] text,[hsncode] text,[opnbal] double,[intax] double,[outtax] double,[clsbal] double,[apprxval] double,[fromdate] text,[todate] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table general1 ([assessesid] text,[gid] text,[fromdat] text,[todat] text,[monthn] text,[taxfno] text,[taxtno] text,[retfno] text,[rettno] text,[no1] text,[no2] text,[no3] text,[datereturn] text,[acknledgeno] text,[place] text,[date] text,[totturnover] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table info([tover] text,[taxable] text,[regactno] text,[datereg] text,[esttover] text,[authper] text,[status] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table manager ([mname] text,[desig] text,[date] text,[add1] text,[add2] text,[brch] text,[nomnm] text,[nomst] text,[cstfld] number,[id] number)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table nature ([assessesid] text,[no1] integer,[no2] integer,[no3] integer,[no4] integer,[no5] integer,[no6] integer,[no7] integer,[no8] integer,[no9] integer,[no10] integer,[no11] integer,[no12] integer,[no13] integer,[no14] integer)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table otherinfo([assessesid] text,[occat] text,[pername] text,[regno] text,[date] text,[verify] text,[status] text,[details] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table Owner ([ownerid] double,[assessesid] text,[oname] text,[ofname] text,[dob] text,[place] text,[status] text,[rbf] text,[building] text,[rsl] text,[alw] text,[postoffice] text,[taluka] text,[city] text,[district] text,[pincode] text,[tpno] text,[faxno] text,[emailid] text,[website] text,[MunicNo] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table production_master ([assessesid] text,[lmt] double,[lqty] double,[lval] double,[imt] double,[iqty] double,[ival] double,[tom] text,[nom] double,[vom] double,[actprod] double,[nosemp] double,[totsal] double,[electno] text,[eunit] double,[eamt] double,[funit] double,[famt] double,[ssize] text,[rent] double,[appval] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table production_capacity ([assessesid] text,[comdesc] text,[cmt] double,[cval] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table Partners ([partnerid] double,[assessesid] text,[pname] text,[pfname] text,[dob] text,[desig] text,[doj] text,[status] text,[othersin] text,[othersout] text,[panno] text,[cadd] text,[tpno] text,[emailid] text,[padd] text,[tpno1] text,[auth] text,[bywhom] text,[deswhom] text,[tinno] text,[Share] double,[Room1] text,[Road1] text,[Area1] text,[State1] text,[City1] text,[Dist1] text,[Fax1] text,[Room2] text,[Road2] text,[Area2] text,[State2] text,[City2] text,[Dist2] text,[Fax2] text,[Email2] text,[Website] text,[BusStatus] text,[ExtBus] text,[Funcn] text,[Pin1] text,[Pin2] text,[UpdtFlg] Number,[Extr1] text,[Extr2] text(50),[Extr3] text(50),[WitId] number)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table perc201 ([assessesid] text,[percid] text,[enttype] integer,[goodid] text,[val] double,[rate] double,[taxamt] double,[fdate] text,[val2] double,[ctax] double,[rdtax] double,[tot] double,[ptax] text,[txperc] double,[txcrdt] double,[type] text,[AddTx] double,[RecId] integer,[atax] double)"

                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table perc202 ([assessesid] text,[ret202id] text,[enttype] integer,[val] double,[rate] double,[taxamt] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table part1 ([assessesid] text,[p1id] text,[fromdat] text,[todat] text,[s1] double,[p1] double,[s2] double,[p2] double,[s3] double,[p3] double,[s4] double,[p4] double,[s5] double,[p5] double,[s6] double,[p6] double,[s7] double,[p7] double,[s8] double,[p8] double,[s9] double,[p9] double,[s10] double,[p10] double,[s11] double,[p11] double,[s12] double,[p12] double,[s42] double,[p42] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table part2 ([assessesid] text,[p1id] text,[fromdat] text,[todat] text,[to1] double,[tx1] double,[tot1] double,[to2] double,[tx2] double,[tot2] double,[to3] double,[tx3] double,[tot3] double,[to4] double,[tx4] double,[tot4] double,[to5] double,[tx5] double,[tot5] double,[to6] double,[tx6] double,[tot6] double,[to7] double,[tx7] double,[tot7] double,[to8] double,[tx8] double,[tot8] double,[rateother] double,[ratecst1] double,[ratecst2] double,[optn] text,[yn] text,[EditMode] text,[SAddTx1] double,[SAddTx4] double,[SAddTx12] double,[SAddTxOth] double,[SAddTxTot] double,[SAddRt1] double,[SAddRt4] double,[SAddRt12] double,[SAddRtOth] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table part3 ([assessesid] text,[p1id] text,[capgood] double,[taxgood1] double,[taxgood2] double,[totgood] double,[to71] double,[to74] double,[to712] double,[toother7] double,[to81] double,[to84] double,[to812] double,[toother8] double,[tx781] double,[tx784] double,[tx7812] double,[txother78] double,[to91] double,[to94] double,[to912] double,[toother9] double,[tx91] double,[tx94] double,[tx912] double,[txother9] double,[purval] double,[purtx] double,[sub1] double,[sub2] double,[gtotal] double,[fromdat] text,[todat] text,[othrate] double,[optn] text,[yn] text,[EditMode] text,[cValGoods] integer,[CAddTx1] double,[CTot1] double,[CAddTx4] double,[CTot4] double,[CAddTx12] double,[CTot12] double,[CAddTxOth] double,[CTotOth] double,[RAddTx1] double,[RTot1] double,[RAddTx4] double,[RTot4] double,[RAddTx12] double,[RTot12] double,[RAddTxOth] double,[RTotOth] double,[UAddTx1] double,[UTot1] double,[UAddTx4] double,[UTot4] double,[UAddTx12] double,[UTot12] double,[UAddTxOth] double,[UTotOth] double,[COthRt] double,[ROthRt] double,[UOthRt] double,[CTotTover] double,[CTotTx] double,[CTotAddTx] double,[CGrdTot] double,[RTotTover] double,[RTotTx] double,[RTotAddTx] double,[RGrdTot] double,[UTotTover] double,[UTotTx] double,[UTotAddTx] double,[UGrdTot] double,[Tx81] double,[Tx84] double,[Tx812] double,[Tx8Oth] double,[Tx8Tot] double,[CAddRt1] double,[CAddRt4] double,[CAddRt12] double,[CAddRtOth] double,[RAddRt1] double,[RAddRt4] double,[RAddRt12] double,[RAddRtOth] double,[UAddRt1] double,[UAddRt4] double,[UAddRt12] double,[UAddRtOth] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table part4([assessesid] text,[p1id] text,[fromdat] text,[todat] text,[c1] double,[c2] double,[c3] double,[c4] double,[c5] double,[c6] double,[c7] double,[c8] double,[stkcrdt] double,[AdjAmt] double,[GrsAmt] double,[TotRed] double,[NetCrdt] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table part5 ([assessesid] text,[p1id] text,[fromdat] text,[todat] text,[val1] double,[val2] double,[val3] double,[val4] double,[val5] double,[val6] double,[val7] double,[val182] double,[tot18] double,[EditMode] text,[URDTx] double,[TotTx] double,[AdjAnnx] double,[Remis41] double,[ExcsClmRef] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table part6 ([assessesid] text,[p1id] text,[fromdat] text,[todat] text,[val1] double,[val2] double,[val3] double,[total] double,[challan] text,[dateofpay] text,[bnkamt] text,[val24] double,[val25] double,[val26] double,[EditMode] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table permite( [assid] text,[permid] text,[contname] text,[desc] text,[begdate] text,[compdate] text,[amt] text,[challanno] text,[date] text)"
                        cmd.ExecuteNonQuery()
                        ' purchase and sales share one column list, as do purchase_comm and
                        ' sales_comm. A column added to one is not added to its twin; for example,
                        ' UpdateTable's DEALDATA pass adds btype to purchase only.
                        cmd.CommandText = "create table purchase([assessesid] text,[saleid] text,[invno] text,[date] text,[name] text,[rcno] text,[gtotal] double,[month] text,[custno] integer,[gbill] double,[gtax] double,[ddate] date,[AddTx] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table purchase_comm([assessesid] text,[goodid] text,[goods] text,[valgoods] double,[tax] double,[total] double,[invno] text,[perc] double,[comid] text,[AddRt] double,[AddTx] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table purch213([Assessesid] text,[date] text,[stkbeg] double,[prchsofday] double,[manfact] double,[gained] double,[total] double,[totalofmonth] double,[fdate] text,[purchid] text)"
                        cmd.ExecuteNonQuery()
                        ' [3Bid] starts with a digit and is usable only in brackets. Any query
                        ' naming it has to bracket it too.
                        cmd.CommandText = "create table ret3B([Assessesid] text,[grstosales] number,[lessa] number,[lessb] number,[lessc] number,[lessd] number,[lesse] number,[lessf] number,[lesstotal] number,[balance12] number,[deda] number,[dedb] number,[dedc] number,[dedd] number,[dede] number,[dedf] number,[dedtotal] number,[balance34] number,[ded8A] number,[nettxinstate] number,[txrate11] number,[saleto11] number,[tx11] number,[txrate12] number,[saleto12] number,[tx12] number,[txrate13] number,[saleto13] number,[tx13] number,[txrate14] number,[saleto14] number,[tx14] number,[txrate15] number,[saleto15] number,[tx15] number,[txrate21] number,[saleto21] number,[tx21] number,[txrate22] number,[saleto22] number,[tx22] number,[txrate23] number,[saleto23] number,[tx23] number,[txrate24] number,[saleto24] number,[tx24] number,[txrate25] number,[saleto25] number,[tx25] number,[valgood6A] number,[formC] number,[valC] number,[formEI] number,[valEI] number,[formEII] number,[valEII] number,[formF] number,[valF] number,[formH] number,[valH] number,[formI] number,[valI] number,[cstamt] number,[interest] number,[penalty] number,[total] number,[lessamt] number,[tottxpay] number,[nettxpay] number,[nettxpaid] number,[netoutstd] number,[chalno] text,[chalamt] number,[elgcertno] text,[issuedate1] text,[exempcertno] text,[issuedate2] text,[vdate1] text,[vdate2] text,[totalceiling] number,[opnblnc] number,[tottxdef] number,[clsblnc] number,[3Bid] text,[monthid] number,[fdate] text,[tdate] text, [chldt] text, [SubDt] Text, [BnkNm] Text, [SaleCncl] Number, [AltInc] Number, [AltDecr] Number, [GdsReturn] Number, [TotInc] Number, [TotDec] Number, [NetSale] Number, [SaleAdj] Number, [LsSaleAdj] Number, [LsRems] Number, [TotLess] Number, [CstDet] Number)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table ret212([Assessesid] text,[avimot1a] number,[hispd1a] number,[othermot1a] number,[avimot1b] number,[hispd1b] number,[othermot1b] number,[avimot1c] number,[hispd1c] number,[othermot1c] number,[avimot1d] number,[hispd1d] number,[othermot1d] number,[avimot1e] number,[hispd1e] number,[othermot1e] number,[avimottot1] number,[hispdtot1] number,[othermottot1] number,[avimot2a] number,[hispd2a] number,[othermot2a] number,[avimot2b] number,[hispd2b] number,[othermot2b] number,[avimot2c] number,[hispd2c] number,[othermot2c] number,[avimot2d] number,[hispd2d] number,[othermot2d] number,[avimot2e] number,[hispd2e] number,[othermot2e] number,[avimottot2] number,[hispdtot2] number,[othermottot2] number,[hispdqnty] number,[hispdval] number,[vaporqnty] number,[vaporval] number,[avimotqnty] number,[avimotval] number,[othermotqnty] number,[othermotval] number,[totsale] number,[dedqnty] number,[total] number,[blnc] number,[tottx] number,[tottxpay] number,[hspdqty] number,[hspdrate] number,[hspdtx] number,[vapqty] number,[vaprate] number,[vaptx] number,[avmotqty] number,[avmotrate] number,[avmottx] number,[othmotqty] number,[othmotrate] number,[othmottx] number,[amttax] number,[totaltax] number,[amttaxpaid] number,[chalno] text,[chaldate] text,[fdate] text,[tdate] text,[ret212id] text,[val1] number, [val2] number,[val3] number,[val4] number)"
                        cmd.ExecuteNonQuery()
                        ' stock's nineteen columns are named 1 to 19. Bare numbers would be read
                        ' as values, so every statement that names these columns must keep them
                        ' bracketed.
                        cmd.CommandText = "create table stock([1] number,[2] number,[3] number,[4] number,[5] number,[6] number,[7] number,[8] number,[9] number,[10] number,[11] number,[12] number,[13] number,[14] number,[15] number,[16] number,[17] number,[18] number,[19] number)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table stock1([vlchrg] number,[vlnchrg] number,[vltot] number,[txchrg] number,[txnchrg] number,[txtot] number,[amtchrg] number,[amtnchrg] number,[amttot] number,[vltx] number,[txtx] number,[amttx] number,[stktot] number,[taxtot] number,[amnttot] number,[pvlchrg] number,[pvlnchrg] number,[ptxchrg] number,[ptxnchrg] number,[cvlchrg] number,[cvlnchrg] number,[ctxchrg] number,[ctxnchrg] number,[date] text,[place] text,[pyear] number,[cyear] number,[taxchrg] number,[taxnchrg] number,[taxtotal] number)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table sale213([Assessesid] text,[date] text,[soldofday] double,[lost1] double,[lost2] double,[remainstk] double,[total] double,[fdate] text,[saleid] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table sales([assessesid] text,[saleid] text,[invno] text,[date] text,[name] text,[rcno] text,[gtotal] double,[month] text,[custno] integer,[gbill] double,[gtax] double,[ddate] date,[AddTx] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table sales_comm([assessesid] text,[goodid] text,[goods] text,[valgoods] double,[tax] double,[total] double,[invno] text,[perc] double,[comid] text,[AddRt] double,[AddTx] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table sturnover([Assessesid] text,[stid] text,[fdate] text,[tdate] text,[permno] text,[recamt] double,[amtperc2] double,[int] double,[total] double,[ded] double,[txpayable] double,[amtpaid] double,[chalno] text,[date] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table supplier ([Assessesid] text,[suplid] text,[name] text,[rcno] text,[add] text,[phone] text,[mobile] text,[fax] text, [cst] text, [state] text)"
                        cmd.ExecuteNonQuery()
                        ' CSTAppl and Employer use Varchar(n) with a size for each field. Most
                        ' other dealer tables use unsized text, so the length limits differ from
                        ' table to table.
                        cmd.CommandText = "Create Table CSTAppl([DNm] Varchar(50),[Status] Varchar(25),[PAdd] Varchar(150),[OAdd] Varchar(150),[God1] Varchar(100),[God2] Varchar(100),[God3] Varchar(100),[Brch1] Varchar(100),[Brch2] Varchar(100),[Brch3] Varchar(100),[Bus1] Varchar(14),[Bus2] Varchar(14),[Bus3] Varchar(14),[Bus4] Varchar(14),[Bus5] Varchar(14),[Reg1] Varchar(20),[Law1] Varchar(40),[Reg2] Varchar(20),[Law2] Varchar(40),[Memberof] Varchar(50),[Lang] Varchar(25),[Script] Varchar(25),[BusStart] Date,[FirstSale] Date,[YrTy] Varchar(20),[AcTy] Varchar(20),[AcFrom] Date,[AcTo] Date,[Resale1] Varchar(50),[Resale2] Varchar(50),[Mfg1] Varchar(50),[Mfg2] Varchar(50),[Mine1] Varchar(50),[Mine2] Varchar(50),[GenDist1] Varchar(50),[GenDist2] Varchar(50),[Pckng1] Varchar(50),[Pckng2] Varchar(50),[InForm1] Varchar(50),[InForm2] Varchar(50),[InForm3] Varchar(50),[ApplFullNm] Varchar(50),[RelSt] Varchar(30),[ApplDt] Date,[ApplNm] Varchar(50),[Bname] Varchar(25),[Add] Varchar(50),[AppDes] Varchar(25),[Place] Varchar(25),[Firm] Varchar(25),[DtOrd] Date,[OfficerNm] Varchar(25),[OfficerDes] Varchar(25),[PrdFrom] Date,[PrdTo] Date,[CstAmt] number,[PnlSec1] Varchar(25),[PnlAct1] Varchar(25),[PnlAmt1] number,[PnlSec2] Varchar(25),[PnlAct2] Varchar(25),[PnlAmt2] number,[Tot] number,[ApNm] Varchar(25),[ApDes] Varchar(25),[OwnNm] Varchar(25),[OwnCertNo] Varchar(15),[OwnDist] Varchar(25),[OwnPO] Varchar(25),[OwnCity] Varchar(25),[Treasury] Varchar(25),[ChlNo] Varchar(25),[ChlDt] Date,[BusiDist] Varchar(25),[BusiFrom] Date,[BusiTo] Date,[Turnover] number,[CstFrom] Date,[CstTo] Date,[TotTx] number,[PnlPay] number,[Ext1] Text,[Ext2] Text,[Ext3] number,[Ext4] number)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create table Employer([ApplNm] Varchar(50),[EstNm] Varchar(50),[BAdd] Varchar(150),[ApplAdd] Varchar(150),[OPh] Varchar(25),[RPh] Varchar(25),[Fax] Varchar(15),[Email] Varchar(30),[ApplStatus] Varchar(25),[BStatus] Varchar(25),[CommDt] Date,[RcNoDt] Date,[UGST] Varchar(1),[UCST] Varchar(1),[UGP] Varchar(1),[USE] Varchar(1),[UC] Varchar(1),[UIT] Varchar(1),[USEP] Varchar(1),[BDt] Date,[MF] Varchar(1),[EntNo] Varchar(20),[SubEntNo] Varchar(20),[EnrlNo] Varchar(20),[RevSght] Varchar(20),[Prof] Varchar(25))"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create table Audit([Id] number,[RefNo] Varchar(20),[SrNo] number,[Desc] Varchar(250),[Amt1] double,[Amt2] double,[Amt3] double,[Amt4] double,[Txt1] text,[Txt2] text,[Txt3] text,[Dt1] Date,[Bon] Varchar(20),[Con] Varchar(20),[Enb] Varchar(10),[Flg] Varchar(25),[TxtNum] Varchar(20),[HeadFlg] Varchar(20),[RefA] text,[RefB] text,[Flg1] text,[Flg2] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create table AuditComm([SINo] Varchar(10),[GoodsDesc] Varchar(50),[PurchDt] Date,[Amt1] double,[Amt2] double,[Amt3] double,[TxRt] double,[Tx] double,[Remark] Varchar(20),[SchNo] Varchar(20),[ImpFrm] Varchar(20),[TblFlg] number)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create table ContStover ([RefId] number,[ContId] number,[InvDt] Date,[InvNo] text,[ContNm] text,[Amt] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create table AuditAnnx([Id] Number,[FrmTyp] Text,[FrmNo] Text,[FrmSer] Text,[NoFrm] Number,[FrmDate] Date,[PName] Text, [TinNo] Text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create table AuditGoods([Id] Number,[Goods] Text,[GType] text,[Turnover] Double,[Rate] double,[Tax] Double,[Total] Double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create table AuditCmlt([Id] Number,[Goods] Text,[OpnStk] Number,[Purchase] Number,[Sales] Number,[Mfg] Number,[Cumm] Number,[ClsStk] Number,[Sortage] Text)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table CstAppdx([ID] Number,[InvDt] DateTime,[Invno] text,[PName] text,[CST] text,[State] text,[GOODSVAL] double,[TAXVAL] double,[TOTINVAMT] double,[ENTTYPE] Number)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table CstDet([Id] text,[GNAME] double,[GVAL] double,[GCST] double,[GTOT] double,[GPERC] double,[MASTID] Number)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table AnnxComm([Id] integer,[GdsNm] text,[GdsType] integer,[GdsAmt] double,[GdsRt] double,[GdsTx] double,[EntTy] integer,[fromdat] text,[todat] text,[ATx] double)"
                        cmd.ExecuteNonQuery()
                        ' Reached only if every dealer create returned. The single log line covers
                        ' the whole file either way.
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Assesses_master.Mdb is Generated"
                        Lent = Lent + 1

                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Assesses_master.Mdb could not be Generated"
                        Lent = Lent + 1
                    End Try

                    Call reclose()

                End If
            End If
            ' Written only on the ALL path, replacing any earlier Update.log. A later UpdateTable
            ' deletes and rewrites the file with the full StrF, which still contains these lines.
            If Not StrF Is Nothing Then
                File.WriteAllLines(StrPath & "\" & "Update.log", StrF)
            End If

        ElseIf UCase(DataType) = "DEALDATA" Then
            ' Looks up TableName in dealds, ignoring case, and never reads DBName. A name with no
            ' match creates nothing and logs nothing. The DDL has no Try, so a failure goes
            ' straight to the caller; in UpdateTable that is the outer Catch of the table's pass,
            ' which shows the message box.
            For k As Integer = 0 To dealds.Tables.Count - 1
                If UCase(dealds.Tables(k).TableName) = UCase(TableName) Then
                    Dim csql As String
                    ' Starts "create table T (" and adds "[col] Type," for each column; Mid then
                    ' keeps everything but the last character, dropping the final comma. Example:
                    ' columns id (System.Int32) and name (System.String) give create table T ([id]
                    ' Integer,[name] Text).
                    csql = "create table " & dealds.Tables(k).TableName & " ("
                    For g As Integer = 0 To dealds.Tables(k).Columns.Count - 1
                        ' Only the column name and its .NET type carry over into the DDL. Size,
                        ' key, default and allow-null settings in the DataSet do not reach the
                        ' file.
                        csql = csql & "[" & dealds.Tables(k).Columns(g).ColumnName & "] " & rettype(dealds.Tables(k).Columns(g).DataType.ToString) & ","
                    Next
                    csql = Mid(csql, 1, csql.Length - 1) & ")"
                    cmd.CommandText = csql
                    ' Runs on cmd's existing connection, since this mode opens none. The caller
                    ' must already have cmd attached to the open target file, as UpdateTable does
                    ' before it calls here.
                    cmd.ExecuteNonQuery()

                    ReDim Preserve StrF(Lent)
                    ' Reached only if the create returned. The logged name comes from the DataSet,
                    ' so its case follows the DataSet rather than the TableName argument.
                    StrF(Lent) = dealds.Tables(k).TableName & " Generated Successfully"
                    Lent = Lent + 1
                End If
            Next
        ElseIf UCase(DataType) = "YEARDATA" Then
            ' DBName picks the DataSet: "ASSESSES" in any case selects Ads, and every other value
            ' selects CommMastDs. The table build and log line are the same as in the DEALDATA
            ' branch.
            If UCase(DBName) = "ASSESSES" Then
                For k As Integer = 0 To Ads.Tables.Count - 1
                    If UCase(Ads.Tables(k).TableName) = UCase(TableName) Then
                        Dim csql As String
                        csql = "create table " & Ads.Tables(k).TableName & " ("
                        For g As Integer = 0 To Ads.Tables(k).Columns.Count - 1
                            csql = csql & "[" & Ads.Tables(k).Columns(g).ColumnName & "] " & rettype(Ads.Tables(k).Columns(g).DataType.ToString) & ","
                        Next
                        csql = Mid(csql, 1, csql.Length - 1) & ")"
                        cmd.CommandText = csql
                        cmd.ExecuteNonQuery()


                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = Ads.Tables(k).TableName & " Generated Successfully"
                        Lent = Lent + 1
                    End If
                Next
            Else
                For k As Integer = 0 To CommMastDs.Tables.Count - 1
                    If UCase(CommMastDs.Tables(k).TableName) = UCase(TableName) Then
                        Dim csql As String
                        csql = "create table " & CommMastDs.Tables(k).TableName & " ("
                        For g As Integer = 0 To CommMastDs.Tables(k).Columns.Count - 1
                            csql = csql & "[" & CommMastDs.Tables(k).Columns(g).ColumnName & "] " & rettype(CommMastDs.Tables(k).Columns(g).DataType.ToString) & ","
                        Next
                        csql = Mid(csql, 1, csql.Length - 1) & ")"
                        cmd.CommandText = csql
                        cmd.ExecuteNonQuery()


                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = CommMastDs.Tables(k).TableName & " Generated Successfully"
                        Lent = Lent + 1
                    End If
                Next
            End If
        ElseIf UCase(DataType) = "MASTDATA" Then
            ' Eight DBName values are recognised, from MASTERS to LETTERMASTER. A DBName that
            ' matches none of them falls through every ElseIf, and nothing is created or logged.
            ' UpdateTable passes bank_master, city_master, application, FileMaster and
            ' lettermaster in mixed case, and UCase on both sides is what routes them here.
            If UCase(DBName) = "MASTERS" Then
                For k As Integer = 0 To MastDs.Tables.Count - 1
                    If UCase(MastDs.Tables(k).TableName) = UCase(TableName) Then
                        Dim csql As String
                        csql = "create table " & MastDs.Tables(k).TableName & " ("
                        For g As Integer = 0 To MastDs.Tables(k).Columns.Count - 1
                            csql = csql & "[" & MastDs.Tables(k).Columns(g).ColumnName & "] " & rettype(MastDs.Tables(k).Columns(g).DataType.ToString) & ","
                        Next
                        csql = Mid(csql, 1, csql.Length - 1) & ")"
                        cmd.CommandText = csql
                        cmd.ExecuteNonQuery()

                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = MastDs.Tables(k).TableName & " Generated Successfully"
                        Lent = Lent + 1
                    End If
                Next
            ElseIf UCase(DBName) = "NOTIFICATION" Then
                ' Notification tables come from NDs. UpdateTable reaches this branch only after
                ' its select probe on Notification.mdb has failed.
                For k As Integer = 0 To NDs.Tables.Count - 1
                    If UCase(NDs.Tables(k).TableName) = UCase(TableName) Then
                        Dim csql As String
                        csql = "create table " & NDs.Tables(k).TableName & " ("
                        For g As Integer = 0 To NDs.Tables(k).Columns.Count - 1
                            csql = csql & "[" & NDs.Tables(k).Columns(g).ColumnName & "] " & rettype(NDs.Tables(k).Columns(g).DataType.ToString) & ","
                        Next
                        csql = Mid(csql, 1, csql.Length - 1) & ")"
                        cmd.CommandText = csql
                        cmd.ExecuteNonQuery()

                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = NDs.Tables(k).TableName & " Generated Successfully"
                        Lent = Lent + 1
                    End If
                Next
            ElseIf UCase(DBName) = "SETUP" Then
                ' A setpath created through this branch gets only its columns. The default row is
                ' added only by the ALL build.
                For k As Integer = 0 To SDs.Tables.Count - 1
                    If UCase(SDs.Tables(k).TableName) = UCase(TableName) Then
                        Dim csql As String
                        csql = "create table " & SDs.Tables(k).TableName & " ("
                        For g As Integer = 0 To SDs.Tables(k).Columns.Count - 1
                            csql = csql & "[" & SDs.Tables(k).Columns(g).ColumnName & "] " & rettype(SDs.Tables(k).Columns(g).DataType.ToString) & ","
                        Next
                        csql = Mid(csql, 1, csql.Length - 1) & ")"
                        cmd.CommandText = csql
                        cmd.ExecuteNonQuery()


                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = SDs.Tables(k).TableName & " Generated Successfully"
                        Lent = Lent + 1
                    End If
                Next
            ElseIf UCase(DBName) = "BANK_MASTER" Then
                For k As Integer = 0 To BDs.Tables.Count - 1
                    If UCase(BDs.Tables(k).TableName) = UCase(TableName) Then
                        Dim csql As String
                        csql = "create table " & BDs.Tables(k).TableName & " ("
                        For g As Integer = 0 To BDs.Tables(k).Columns.Count - 1
                            csql = csql & "[" & BDs.Tables(k).Columns(g).ColumnName & "] " & rettype(BDs.Tables(k).Columns(g).DataType.ToString) & ","
                        Next
                        csql = Mid(csql, 1, csql.Length - 1) & ")"
                        cmd.CommandText = csql
                        cmd.ExecuteNonQuery()


                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = BDs.Tables(k).TableName & " Generated Successfully"
                        Lent = Lent + 1
                    End If
                Next
            ElseIf UCase(DBName) = "CITY_MASTER" Then
                For k As Integer = 0 To CDs.Tables.Count - 1
                    If UCase(CDs.Tables(k).TableName) = UCase(TableName) Then
                        Dim csql As String
                        csql = "create table " & CDs.Tables(k).TableName & " ("
                        For g As Integer = 0 To CDs.Tables(k).Columns.Count - 1
                            csql = csql & "[" & CDs.Tables(k).Columns(g).ColumnName & "] " & rettype(CDs.Tables(k).Columns(g).DataType.ToString) & ","
                        Next
                        csql = Mid(csql, 1, csql.Length - 1) & ")"
                        cmd.CommandText = csql
                        cmd.ExecuteNonQuery()


                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = CDs.Tables(k).TableName & " Generated Successfully"
                        Lent = Lent + 1
                    End If
                Next
            ElseIf UCase(DBName) = "APPLICATION" Then
                For k As Integer = 0 To AppDs.Tables.Count - 1
                    If UCase(AppDs.Tables(k).TableName) = UCase(TableName) Then
                        Dim csql As String
                        csql = "create table " & AppDs.Tables(k).TableName & " ("
                        For g As Integer = 0 To AppDs.Tables(k).Columns.Count - 1
                            csql = csql & "[" & AppDs.Tables(k).Columns(g).ColumnName & "] " & rettype(AppDs.Tables(k).Columns(g).DataType.ToString) & ","
                        Next
                        csql = Mid(csql, 1, csql.Length - 1) & ")"
                        cmd.CommandText = csql
                        cmd.ExecuteNonQuery()


                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = AppDs.Tables(k).TableName & " Generated Successfully"
                        Lent = Lent + 1
                    End If
                Next
            ElseIf UCase(DBName) = "FILEMASTER" Then
                For k As Integer = 0 To FDs.Tables.Count - 1
                    If UCase(FDs.Tables(k).TableName) = UCase(TableName) Then
                        Dim csql As String
                        csql = "create table " & FDs.Tables(k).TableName & " ("
                        For g As Integer = 0 To FDs.Tables(k).Columns.Count - 1
                            csql = csql & "[" & FDs.Tables(k).Columns(g).ColumnName & "] " & rettype(FDs.Tables(k).Columns(g).DataType.ToString) & ","
                        Next
                        csql = Mid(csql, 1, csql.Length - 1) & ")"
                        cmd.CommandText = csql
                        cmd.ExecuteNonQuery()


                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = FDs.Tables(k).TableName & " Generated Successfully"
                        Lent = Lent + 1
                    End If
                Next
            ElseIf UCase(DBName) = "LETTERMASTER" Then
                For k As Integer = 0 To LDs.Tables.Count - 1
                    If UCase(LDs.Tables(k).TableName) = UCase(TableName) Then
                        Dim csql As String
                        csql = "create table " & LDs.Tables(k).TableName & " ("
                        For g As Integer = 0 To LDs.Tables(k).Columns.Count - 1
                            csql = csql & "[" & LDs.Tables(k).Columns(g).ColumnName & "] " & rettype(LDs.Tables(k).Columns(g).DataType.ToString) & ","
                        Next
                        csql = Mid(csql, 1, csql.Length - 1) & ")"
                        cmd.CommandText = csql
                        cmd.ExecuteNonQuery()


                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = LDs.Tables(k).TableName & " Generated Successfully"
                        Lent = Lent + 1
                    End If
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Maps a .NET type's full name, as DataColumn.DataType.ToString gives it, to the Jet type word
    ''' used in create and alter statements, ignoring case. Example: System.Int16 upper-cases to
    ''' SYSTEM.INT16, matches the fifth test and gives "Short Integer". Types that are not listed,
    ''' such as System.Boolean, System.Single or System.Byte, fall through to Text, so such a column
    ''' is created as text.
    ''' </summary>
    Function rettype(ByVal str1 As String) As String
        If UCase(str1) = UCase("system.String") Then
            Return "Text"
        ElseIf UCase(str1) = UCase("system.Double") Then
            Return "Double"
        ElseIf UCase(str1) = UCase("system.DateTime") Then
            Return "Date"
        ElseIf UCase(str1) = UCase("system.Int32") Then
            Return "Integer"
        ElseIf UCase(str1) = UCase("system.Int16") Then
            Return "Short Integer"
        ElseIf UCase(str1) = UCase("system.Int64") Then
            Return "Long Integer"
        ElseIf UCase(str1) = UCase("system.Decimal") Then
            Return "Decimal"
        Else
            Return "Text"
        End If
    End Function

    ''' <summary>
    ''' Brings every file of one DataType group in line with its DataSets. Each missing table is
    ''' created through CreateDatabase's single-table mode, and each missing column is added with
    ''' alter table. A failure in one table shows a message box whose numeric prefix is unique to
    ''' that file's pass, and the loop then moves on to the next table. YEARDATA first runs
    ''' CreateDatabase's ALL mode, so missing year files are built whole before the checks. The
    ''' method ends by writing StrF to Update.log and appending to update21.txt.
    ''' </summary>
    Sub UpdateTable(ByVal DataType As String)
        ' Blocks the calling thread for one second before any file work; if called on a UI thread,
        ' the window stops responding for that second.
        System.Threading.Thread.Sleep(1000)
        ' The DataType is logged first, so StrF is not Nothing by the end of this method and the
        ' final log block always runs.
        ReDim Preserve StrF(Lent)
        StrF(Lent) = DataType
        Lent = Lent + 1
        ' A DataType other than MASTDATA, YEARDATA or DEALDATA matches no branch, so only its log
        ' line and the two file writes at the end take place.
        If UCase(DataType) = "MASTDATA" Then
            ' Each file's pass takes the same steps: reclose, copy the template if the file is
            ' missing, point cn at the file and open it. The copy and the Open are outside every
            ' Try, so a failure there ends UpdateTable with an exception, and the remaining files
            ' and the log write are skipped.
            Call reclose()
            If FileSystem.Dir(StrPath & "\" & "MASTERS.MDB", vbNormal) = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "MASTERS.MDB")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\" & "MASTERS.MDB"
            cn.Open()
            ' One pass per MastDs table. The Try around the whole body means an error in one table
            ' only shows message 201 before the loop goes on to the next table.
            For k As Integer = 0 To MastDs.Tables.Count - 1
                Try
                    ' A new command for each table, tied to the open cn, so the alter and update
                    ' statements below run on the file being checked.
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        ' ExecuteNonQuery on a select works here only as an existence test and
                        ' reads no rows. It throws when the table is missing, and any other
                        ' failure of the select takes the same route to the create.
                        cmd.CommandText = "select * from " & MastDs.Tables(k).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        ' Builds the table straight from MastDs on this connection, then GoTo ext
                        ' skips the column check, since a table just created already has every
                        ' DataSet column. If the create throws, the exception leaves this Catch
                        ' for the outer one, message 201 is shown, and the loop still ends up at
                        ' the next table.
                        Call CreateDatabase("MASTDATA", "SUB", MastDs.Tables(k).TableName, "MASTERS")
                        GoTo ext
                    End Try
                    ' Refills ds from the same select so that the file's current column names can
                    ' be compared with the DataSet's.
                    Call resetbin(MastDs.Tables(k).TableName)
                    ' Columns are compared only when the counts differ. Example: a MastDs table
                    ' with A, B and C against a file table holding only A gives 3 <> 1, so B and C
                    ' are checked and added. A file table with the same number of columns under
                    ' other names is left as it is, and columns the file has beyond the DataSet
                    ' are never dropped.
                    If ds.Tables(0).Columns.Count <> MastDs.Tables(k).Columns.Count Then
                        For g As Integer = 0 To MastDs.Tables(k).Columns.Count - 1
                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                ' Names are matched ignoring case. GoTo 112 jumps to the label
                                ' just before Next g, which acts as a continue for any column the
                                ' file already has.
                                If UCase(MastDs.Tables(k).Columns(g).ColumnName) = UCase(ds.Tables(0).Columns(j).ColumnName) Then
                                    GoTo 112
                                End If
                            Next
                            ' Adds the missing column with rettype's type and no size. Existing
                            ' rows hold Null in it until the update below runs.
                            cmd.CommandText = "alter table " & MastDs.Tables(k).TableName & " add [" & MastDs.Tables(k).Columns(g).ColumnName & "] " & rettype(MastDs.Tables(k).Columns(g).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()

                            ReDim Preserve StrF(Lent)
                            ' One log line per added column, in the form "B Field Added in T
                            ' Table".
                            StrF(Lent) = MastDs.Tables(k).Columns(g).ColumnName & " Field Added in " & MastDs.Tables(k).TableName & " Table"
                            Lent = Lent + 1
                            ' Fills the new column in every existing row: 0 for Int32 and Double,
                            ' '' for String and Null for DateTime. Example: a String column added
                            ' to a table of 40 rows leaves all 40 holding ''.
                            If UCase(MastDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Int32") Or _
                            UCase(MastDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Double") Then
                                cmd.CommandText = "update " & MastDs.Tables(k).TableName & " set [" & MastDs.Tables(k).Columns(g).ColumnName & "] = 0 "
                            ElseIf UCase(MastDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.String") Then
                                cmd.CommandText = "update " & MastDs.Tables(k).TableName & " set [" & MastDs.Tables(k).Columns(g).ColumnName & "] = '' "
                            ElseIf UCase(MastDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & MastDs.Tables(k).TableName & " set [" & MastDs.Tables(k).Columns(g).ColumnName & "] = Null"
                            End If
                            cmd.ExecuteNonQuery()
112:
                        Next
                    End If
                Catch ex As Exception
                    ' The number before the error text names the pass: 201 here, then 101 to 107
                    ' for the other MASTDATA files, 108 and 109 for YEARDATA, and 110 for
                    ' DEALDATA. Err.Description carries the message of the exception that was
                    ' caught.
                    MsgBox("201" & Environment.NewLine & Err.Description)
                End Try
' ext is where the created-table case jumps to. It sits just before Next, so the loop resumes with
' the next MastDs table.
ext:
            Next
            ' Same steps for Notification.mdb with NDs. reclose first releases MASTERS.MDB.
            Call reclose()
            If FileSystem.Dir(StrPath & "\" & "Notification.mdb", vbNormal) = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "Notification.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\" & "Notification.mdb"
            cn.Open()
            For k As Integer = 0 To NDs.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & NDs.Tables(k).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        ' Passing "NOTIFICATION" routes CreateDatabase's MASTDATA single-table
                        ' mode to NDs.
                        Call CreateDatabase("MASTDATA", "SUB", NDs.Tables(k).TableName, "NOTIFICATION")
                        GoTo ext1
                    End Try
                    Call resetbin(NDs.Tables(k).TableName)
                    If ds.Tables(0).Columns.Count <> NDs.Tables(k).Columns.Count Then
                        For g As Integer = 0 To NDs.Tables(k).Columns.Count - 1
                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If UCase(NDs.Tables(k).Columns(g).ColumnName) = UCase(ds.Tables(0).Columns(j).ColumnName) Then
                                    GoTo 113
                                End If
                            Next
                            cmd.CommandText = "alter table " & NDs.Tables(k).TableName & " add [" & NDs.Tables(k).Columns(g).ColumnName & "] " & rettype(NDs.Tables(k).Columns(g).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = NDs.Tables(k).Columns(g).ColumnName & " Field Added in " & NDs.Tables(k).TableName & " Table"
                            Lent = Lent + 1
                            If UCase(NDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Int32") Or _
                            UCase(NDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Double") Then
                                cmd.CommandText = "update " & NDs.Tables(k).TableName & " set [" & NDs.Tables(k).Columns(g).ColumnName & "] = 0 "
                            ElseIf UCase(NDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.String") Then
                                cmd.CommandText = "update " & NDs.Tables(k).TableName & " set [" & NDs.Tables(k).Columns(g).ColumnName & "] = '' "
                            ElseIf UCase(NDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & NDs.Tables(k).TableName & " set [" & NDs.Tables(k).Columns(g).ColumnName & "] = Null"
                            End If
                            cmd.ExecuteNonQuery()
113:
                        Next
                    End If
                Catch ex As Exception
                    MsgBox("101" & Environment.NewLine & Err.Description)
                End Try
ext1:
            Next
            ' Setup.mdb pass against SDs. A setpath created here by the single-table mode gets no
            ' default row, unlike the ALL build.
            Call reclose()
            If FileSystem.Dir(StrPath & "\" & "Setup.mdb", vbNormal) = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "Setup.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\" & "Setup.mdb"
            cn.Open()
            For k As Integer = 0 To SDs.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & SDs.Tables(k).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        Call CreateDatabase("MASTDATA", "SUB", SDs.Tables(k).TableName, "SETUP")
                        GoTo ext2
                    End Try
                    Call resetbin(SDs.Tables(k).TableName)
                    If ds.Tables(0).Columns.Count <> SDs.Tables(k).Columns.Count Then
                        For g As Integer = 0 To SDs.Tables(k).Columns.Count - 1
                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If UCase(SDs.Tables(k).Columns(g).ColumnName) = UCase(ds.Tables(0).Columns(j).ColumnName) Then
                                    GoTo 118
                                End If
                            Next
                            cmd.CommandText = "alter table " & SDs.Tables(k).TableName & " add [" & SDs.Tables(k).Columns(g).ColumnName & "] " & rettype(SDs.Tables(k).Columns(g).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = SDs.Tables(k).Columns(g).ColumnName & " Field Added in " & SDs.Tables(k).TableName & " Table"
                            Lent = Lent + 1
                            If UCase(SDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Int32") Or _
                            UCase(SDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Double") Then
                                cmd.CommandText = "update " & SDs.Tables(k).TableName & " set [" & SDs.Tables(k).Columns(g).ColumnName & "] = 0 "
                            ElseIf UCase(SDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.String") Then
                                cmd.CommandText = "update " & SDs.Tables(k).TableName & " set [" & SDs.Tables(k).Columns(g).ColumnName & "] = '' "
                            ElseIf UCase(SDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & SDs.Tables(k).TableName & " set [" & SDs.Tables(k).Columns(g).ColumnName & "] = Null"
                            End If
                            cmd.ExecuteNonQuery()
118:
                        Next
                    End If
                Catch ex As Exception
                    MsgBox("102" & Environment.NewLine & Err.Description)
                End Try
ext2:
            Next
            ' bank_master.mdb pass against BDs. A missing table is created through the
            ' "bank_master" branch, which matches BANK_MASTER after UCase.
            Call reclose()
            If FileSystem.Dir(StrPath & "\" & "bank_master.mdb", vbNormal) = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "bank_master.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\" & "bank_master.mdb"
            cn.Open()
            For k As Integer = 0 To BDs.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & BDs.Tables(k).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        Call CreateDatabase("MASTDATA", "SUB", BDs.Tables(k).TableName, "bank_master")
                        GoTo ext3
                    End Try
                    Call resetbin(BDs.Tables(k).TableName)
                    If ds.Tables(0).Columns.Count <> BDs.Tables(k).Columns.Count Then
                        For g As Integer = 0 To BDs.Tables(k).Columns.Count - 1
                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If UCase(BDs.Tables(k).Columns(g).ColumnName) = UCase(ds.Tables(0).Columns(j).ColumnName) Then
                                    GoTo 119
                                End If
                            Next
                            cmd.CommandText = "alter table " & BDs.Tables(k).TableName & " add [" & BDs.Tables(k).Columns(g).ColumnName & "] " & rettype(BDs.Tables(k).Columns(g).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = BDs.Tables(k).Columns(g).ColumnName & " Field Added in " & BDs.Tables(k).TableName & " Table"
                            Lent = Lent + 1
                            If UCase(BDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Int32") Or _
                            UCase(BDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Double") Then
                                cmd.CommandText = "update " & BDs.Tables(k).TableName & " set [" & BDs.Tables(k).Columns(g).ColumnName & "] = 0 "
                            ElseIf UCase(BDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.String") Then
                                cmd.CommandText = "update " & BDs.Tables(k).TableName & " set [" & BDs.Tables(k).Columns(g).ColumnName & "] = '' "
                            ElseIf UCase(BDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & BDs.Tables(k).TableName & " set [" & BDs.Tables(k).Columns(g).ColumnName & "] = Null"
                            End If
                            cmd.ExecuteNonQuery()
119:
                        Next
                    End If
                Catch ex As Exception
                    MsgBox("103" & Environment.NewLine & Err.Description)
                End Try
ext3:
            Next
            ' city_master.mdb pass against CDs, with message prefix 104.
            Call reclose()
            If FileSystem.Dir(StrPath & "\" & "city_master.mdb", vbNormal) = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "city_master.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\" & "city_master.mdb"
            cn.Open()
            For k As Integer = 0 To CDs.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & CDs.Tables(k).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        Call CreateDatabase("MASTDATA", "SUB", CDs.Tables(k).TableName, "city_master")
                        GoTo ext4
                    End Try
                    Call resetbin(CDs.Tables(k).TableName)
                    If ds.Tables(0).Columns.Count <> CDs.Tables(k).Columns.Count Then
                        For g As Integer = 0 To CDs.Tables(k).Columns.Count - 1
                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If UCase(CDs.Tables(k).Columns(g).ColumnName) = UCase(ds.Tables(0).Columns(j).ColumnName) Then
                                    GoTo 120
                                End If
                            Next
                            cmd.CommandText = "alter table " & CDs.Tables(k).TableName & " add [" & CDs.Tables(k).Columns(g).ColumnName & "] " & rettype(CDs.Tables(k).Columns(g).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = CDs.Tables(k).Columns(g).ColumnName & " Field Added in " & CDs.Tables(k).TableName & " Table"
                            Lent = Lent + 1
                            If UCase(CDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Int32") Or _
                            UCase(CDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Double") Then
                                cmd.CommandText = "update " & CDs.Tables(k).TableName & " set [" & CDs.Tables(k).Columns(g).ColumnName & "] = 0 "
                            ElseIf UCase(CDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.String") Then
                                cmd.CommandText = "update " & CDs.Tables(k).TableName & " set [" & CDs.Tables(k).Columns(g).ColumnName & "] = '' "
                            ElseIf UCase(CDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & CDs.Tables(k).TableName & " set [" & CDs.Tables(k).Columns(g).ColumnName & "] = Null"
                            End If
                            cmd.ExecuteNonQuery()
120:
                        Next
                    End If
                Catch ex As Exception
                    MsgBox("104" & Environment.NewLine & Err.Description)
                End Try
ext4:
            Next
            ' application.mdb pass against AppDs, with message prefix 105.
            Call reclose()
            If FileSystem.Dir(StrPath & "\" & "application.mdb", vbNormal) = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "application.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\" & "application.mdb"
            cn.Open()
            For k As Integer = 0 To AppDs.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & AppDs.Tables(k).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        Call CreateDatabase("MASTDATA", "SUB", AppDs.Tables(k).TableName, "application")
                        GoTo ext5
                    End Try
                    Call resetbin(AppDs.Tables(k).TableName)
                    If ds.Tables(0).Columns.Count <> AppDs.Tables(k).Columns.Count Then
                        For g As Integer = 0 To AppDs.Tables(k).Columns.Count - 1
                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If UCase(AppDs.Tables(k).Columns(g).ColumnName) = UCase(ds.Tables(0).Columns(j).ColumnName) Then
                                    GoTo 121
                                End If
                            Next
                            cmd.CommandText = "alter table " & AppDs.Tables(k).TableName & " add [" & AppDs.Tables(k).Columns(g).ColumnName & "] " & rettype(AppDs.Tables(k).Columns(g).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = AppDs.Tables(k).Columns(g).ColumnName & " Field Added in " & AppDs.Tables(k).TableName & " Table"
                            Lent = Lent + 1
                            If UCase(AppDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Int32") Or _
                            UCase(AppDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Double") Then
                                cmd.CommandText = "update " & AppDs.Tables(k).TableName & " set [" & AppDs.Tables(k).Columns(g).ColumnName & "] = 0 "
                            ElseIf UCase(AppDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.String") Then
                                cmd.CommandText = "update " & AppDs.Tables(k).TableName & " set [" & AppDs.Tables(k).Columns(g).ColumnName & "] = '' "
                            ElseIf UCase(AppDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & AppDs.Tables(k).TableName & " set [" & AppDs.Tables(k).Columns(g).ColumnName & "] = Null"
                            End If
                            ' In this pass and the assesses pass, the default-filling update has
                            ' its own empty Catch. A failing update is ignored, the added column
                            ' stays, and the loop goes on to the next missing column. In the other
                            ' passes, the same failure leaves through the outer Catch, and that
                            ' table's remaining columns wait for the next run.
                            Try
                                cmd.ExecuteNonQuery()
                            Catch ex As Exception

                            End Try
121:
                        Next
                    End If
                Catch ex As Exception
                    MsgBox("105" & Environment.NewLine & Err.Description)
                End Try
ext5:
            Next
            ' FileMaster.mdb pass against FDs, with message prefix 106.
            Call reclose()
            If FileSystem.Dir(StrPath & "\" & "FileMaster.mdb", vbNormal) = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "FileMaster.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\" & "FileMaster.mdb"
            cn.Open()
            For k As Integer = 0 To FDs.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & FDs.Tables(k).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        Call CreateDatabase("MASTDATA", "SUB", FDs.Tables(k).TableName, "FileMaster")
                        GoTo ext6
                    End Try
                    Call resetbin(FDs.Tables(k).TableName)
                    If ds.Tables(0).Columns.Count <> FDs.Tables(k).Columns.Count Then
                        For g As Integer = 0 To FDs.Tables(k).Columns.Count - 1
                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If UCase(FDs.Tables(k).Columns(g).ColumnName) = UCase(ds.Tables(0).Columns(j).ColumnName) Then
                                    GoTo 122
                                End If
                            Next
                            cmd.CommandText = "alter table " & FDs.Tables(k).TableName & " add [" & FDs.Tables(k).Columns(g).ColumnName & "] " & rettype(FDs.Tables(k).Columns(g).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = FDs.Tables(k).Columns(g).ColumnName & " Field Added in " & FDs.Tables(k).TableName & " Table"
                            Lent = Lent + 1
                            If UCase(FDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Int32") Or _
                            UCase(FDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Double") Then
                                cmd.CommandText = "update " & FDs.Tables(k).TableName & " set [" & FDs.Tables(k).Columns(g).ColumnName & "] = 0 "
                            ElseIf UCase(FDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.String") Then
                                cmd.CommandText = "update " & FDs.Tables(k).TableName & " set [" & FDs.Tables(k).Columns(g).ColumnName & "] = '' "
                            ElseIf UCase(FDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & FDs.Tables(k).TableName & " set [" & FDs.Tables(k).Columns(g).ColumnName & "] = Null"
                            End If
                            cmd.ExecuteNonQuery()
122:
                        Next
                    End If
                Catch ex As Exception
                    MsgBox("106" & Environment.NewLine & Err.Description)
                End Try
ext6:
            Next
            ' lettermaster.mdb pass against LDs, with message prefix 107. Afterwards the MASTDATA
            ' branch goes straight to the log write, and cn stays open until the final reclose.
            Call reclose()
            If FileSystem.Dir(StrPath & "\" & "lettermaster.mdb", vbNormal) = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "lettermaster.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\" & "lettermaster.mdb"
            cn.Open()
            For k As Integer = 0 To LDs.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & LDs.Tables(k).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        Call CreateDatabase("MASTDATA", "SUB", LDs.Tables(k).TableName, "lettermaster")
                        GoTo ext7
                    End Try
                    Call resetbin(LDs.Tables(k).TableName)
                    If ds.Tables(0).Columns.Count <> LDs.Tables(k).Columns.Count Then
                        For g As Integer = 0 To LDs.Tables(k).Columns.Count - 1
                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If UCase(LDs.Tables(k).Columns(g).ColumnName) = UCase(ds.Tables(0).Columns(j).ColumnName) Then
                                    GoTo 123
                                End If
                            Next
                            cmd.CommandText = "alter table " & LDs.Tables(k).TableName & " add [" & LDs.Tables(k).Columns(g).ColumnName & "] " & rettype(LDs.Tables(k).Columns(g).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = LDs.Tables(k).Columns(g).ColumnName & " Field Added in " & LDs.Tables(k).TableName & " Table"
                            Lent = Lent + 1
                            If UCase(LDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Int32") Or _
                            UCase(LDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Double") Then
                                cmd.CommandText = "update " & LDs.Tables(k).TableName & " set [" & LDs.Tables(k).Columns(g).ColumnName & "] = 0 "
                            ElseIf UCase(LDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.String") Then
                                cmd.CommandText = "update " & LDs.Tables(k).TableName & " set [" & LDs.Tables(k).Columns(g).ColumnName & "] = '' "
                            ElseIf UCase(LDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & LDs.Tables(k).TableName & " set [" & LDs.Tables(k).Columns(g).ColumnName & "] = Null"
                            End If
                            cmd.ExecuteNonQuery()
123:
                        Next
                    End If
                Catch ex As Exception
                    MsgBox("107" & Environment.NewLine & Err.Description)
                End Try
ext7:
            Next
        ElseIf UCase(DataType) = "YEARDATA" Then
            ' Releases any earlier connection before the ALL build, which opens assesses.mdb and
            ' commodity_master.mdb itself and runs reclose after each one it creates.
            Call reclose()
            ' A year's file that is missing is first built whole, Assesses.mdb with its default macros.
            Call CreateDatabase(DataType, "ALL", "", "")
            ' The ALL build above normally leaves assesses.mdb in place. The Dir test keeps
            ' CopyFile from being called over an existing file, which it would refuse without an
            ' overwrite flag.
            If FileSystem.Dir(StrPath & "\" & "assesses.mdb", vbNormal) = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "assesses.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\" & "assesses.mdb"
            cn.Open()
            For k As Integer = 0 To Ads.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & Ads.Tables(k).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        ' Passing "assesses" makes the YEARDATA single-table mode use Ads. This
                        ' covers tables that Ads lists but the hand-written DDL never created.
                        Call CreateDatabase("YEARDATA", "SUB", Ads.Tables(k).TableName, "assesses")
                        GoTo ext8
                    End Try
                    Call resetbin(Ads.Tables(k).TableName)
                    If ds.Tables(0).Columns.Count <> Ads.Tables(k).Columns.Count Then
                        For g As Integer = 0 To Ads.Tables(k).Columns.Count - 1
                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If UCase(Ads.Tables(k).Columns(g).ColumnName) = UCase(ds.Tables(0).Columns(j).ColumnName) Then
                                    GoTo 124
                                End If
                            Next
                            cmd.CommandText = "alter table " & Ads.Tables(k).TableName & " add [" & Ads.Tables(k).Columns(g).ColumnName & "] " & rettype(Ads.Tables(k).Columns(g).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = Ads.Tables(k).Columns(g).ColumnName & " Field Added in " & Ads.Tables(k).TableName & " Table"
                            Lent = Lent + 1
                            If UCase(Ads.Tables(k).Columns(g).DataType.ToString) = UCase("system.Int32") Or _
                            UCase(Ads.Tables(k).Columns(g).DataType.ToString) = UCase("system.Double") Then
                                cmd.CommandText = "update " & Ads.Tables(k).TableName & " set [" & Ads.Tables(k).Columns(g).ColumnName & "] = 0 "
                            ElseIf UCase(Ads.Tables(k).Columns(g).DataType.ToString) = UCase("system.String") Then
                                cmd.CommandText = "update " & Ads.Tables(k).TableName & " set [" & Ads.Tables(k).Columns(g).ColumnName & "] = '' "
                            ElseIf UCase(Ads.Tables(k).Columns(g).DataType.ToString) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & Ads.Tables(k).TableName & " set [" & Ads.Tables(k).Columns(g).ColumnName & "] = Null"
                            End If
                            Try
                                cmd.ExecuteNonQuery()
                            Catch ex As Exception

                            End Try
124:
                        Next
                    End If
                Catch ex As Exception
                    ' Message prefix 108 belongs to the assesses.mdb pass.
                    MsgBox("108" & Environment.NewLine & Err.Description)
                End Try
ext8:
            Next
            ' The TDS tables that Form 703 (certificates) and Form 706 (application for a TDN, with
            ' its bank accounts) read from assesses.mdb; no DataSet holds them. An existing table
            ' makes its create fail, and it is kept.
            For Each csql As String In New String() { _
                "create table TDSCERT ([TabId] Number,[AssId] Number,[IsSelect] Number,[TAN] Text,[DNAME] Text,[DADD1] Text,[DADD2] Text,[DADD3] Text,[DCITY] Text,[DREGNO] Text,[CNAME] Text,[CADD1] Text,[CADD2] Text,[CADD3] Text,[CCITY] Text,[CREGNO] Text,[AGRNO] Text,[AGRDATE] Date,[AGRAMT] Double,[PAIDAMT] Double,[PAIDDATE] Date,[DEDAMT] Double,[TRSAMT] Double,[CHLNO] Text,[CHLDATE] Date)", _
                "create table TDNAPPL ([TabId] Number,[AssId] Number,[APPLTYPE] Number,[AUTHNAME] Text,[DESG] Text,[PAN] Text,[MOBILE] Text,[EMAIL] Text,[ADD1] Text,[ADD2] Text,[ADD3] Text,[CITY] Text,[PIN] Text,[DEPTNM] Text,[JURIS] Text)", _
                "create table TDNBNKDET ([MastId] Number,[BNKNAME] Text,[BNKADD1] Text,[BNKADD2] Text,[BNKADD3] Text,[ACNO] Text,[ACTYPE] Text)"}
                ' Each statement has its own Try, so one table that already exists does not stop
                ' the other two. They run on the command the Ads loop created last, which is bound
                ' to the still-open assesses.mdb connection.
                Try
                    cmd.CommandText = csql
                    cmd.ExecuteNonQuery()
                Catch ex As Exception
                End Try
            Next
            ' Releases assesses.mdb before commodity_master.mdb is opened on a new connection.
            Call reclose()
            If FileSystem.Dir(StrPath & "\" & "commodity_master.mdb", vbNormal) = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "commodity_master.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\" & "commodity_master.mdb"
            cn.Open()
            For k As Integer = 0 To CommMastDs.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & CommMastDs.Tables(k).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        ' For this DBName, CreateDatabase's YEARDATA mode picks CommMastDs.
                        Call CreateDatabase("YEARDATA", "SUB", CommMastDs.Tables(k).TableName, "commodity_master")
                        GoTo ext9
                    End Try
                    Call resetbin(CommMastDs.Tables(k).TableName)
                    If ds.Tables(0).Columns.Count <> CommMastDs.Tables(k).Columns.Count Then
                        For g As Integer = 0 To CommMastDs.Tables(k).Columns.Count - 1
                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If UCase(CommMastDs.Tables(k).Columns(g).ColumnName) = UCase(ds.Tables(0).Columns(j).ColumnName) Then
                                    GoTo 125
                                End If
                            Next
                            cmd.CommandText = "alter table " & CommMastDs.Tables(k).TableName & " add [" & CommMastDs.Tables(k).Columns(g).ColumnName & "] " & rettype(CommMastDs.Tables(k).Columns(g).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = CommMastDs.Tables(k).Columns(g).ColumnName & " Field Added in " & CommMastDs.Tables(k).TableName & " Table"
                            Lent = Lent + 1
                            If UCase(CommMastDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Int32") Or _
                            UCase(CommMastDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.Double") Then
                                cmd.CommandText = "update " & CommMastDs.Tables(k).TableName & " set [" & CommMastDs.Tables(k).Columns(g).ColumnName & "] = 0 "
                            ElseIf UCase(CommMastDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.String") Then
                                cmd.CommandText = "update " & CommMastDs.Tables(k).TableName & " set [" & CommMastDs.Tables(k).Columns(g).ColumnName & "] = '' "
                            ElseIf UCase(CommMastDs.Tables(k).Columns(g).DataType.ToString) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & CommMastDs.Tables(k).TableName & " set [" & CommMastDs.Tables(k).Columns(g).ColumnName & "] = Null"
                            End If
                            cmd.ExecuteNonQuery()
125:
                        Next
                    End If
                Catch ex As Exception
                    ' Message prefix 109 belongs to the commodity_master.mdb pass.
                    MsgBox("109" & Environment.NewLine & Err.Description)
                End Try
ext9:
            Next
            ' ATax, the additional tax rate by which SMelviZa's transfer finds and stores a commodity; the DataSet
            ' lacks it. An existing column makes the add fail, and it is kept as it is; old rows get 0.
            Try
                ' Runs on the command that the CommMastDs loop last bound to commodity_master.mdb.
                ' The update sits after the alter in the same Try, so it runs only when the alter
                ' has just added the column.
                cmd.CommandText = "alter table commodity_master add [ATax] Double DEFAULT 0"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update commodity_master set [ATax] = 0"
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            End Try
        ElseIf UCase(DataType) = "DEALDATA" Then
            Call reclose()
            If FileSystem.Dir(StrPath & "\" & "assesses_master.mdb", vbNormal) = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\" & "db1.mdb", StrPath & "\" & "assesses_master.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\" & "assesses_master.mdb"
            cn.Open()
            For k As Integer = 0 To dealds.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & dealds.Tables(k).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        ' DBName is not read in DEALDATA mode; the table is looked up in dealds
                        ' alone.
                        Call CreateDatabase("DEALDATA", "SUB", dealds.Tables(k).TableName, "assesses_master")
                        GoTo ext10
                    End Try
                    Call resetbin(dealds.Tables(k).TableName)
                    If ds.Tables(0).Columns.Count <> dealds.Tables(k).Columns.Count Then
                        For g As Integer = 0 To dealds.Tables(k).Columns.Count - 1
                            For j As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If UCase(dealds.Tables(k).Columns(g).ColumnName) = UCase(ds.Tables(0).Columns(j).ColumnName) Then
                                    GoTo 126
                                End If
                            Next
                            cmd.CommandText = "alter table " & dealds.Tables(k).TableName & " add [" & dealds.Tables(k).Columns(g).ColumnName & "] " & rettype(dealds.Tables(k).Columns(g).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()



                            ReDim Preserve StrF(Lent)
                            ' This pass also logs the column's .NET type. For a String column
                            ' Remarks added to customer, the line reads "Remarks Field - Type
                            ' System.String Added in customer Table".
                            StrF(Lent) = dealds.Tables(k).Columns(g).ColumnName & " Field - Type " & dealds.Tables(k).Columns(g).DataType.ToString & " Added in " & dealds.Tables(k).TableName & " Table"
                            Lent = Lent + 1
                            ' Int32 and Double both get 0, in separate branches. String gets ''.
                            ' DateTime gets a fixed date literal rather than the Null the other
                            ' passes use.
                            If UCase(dealds.Tables(k).Columns(g).DataType.ToString) = UCase("System.Int32") Then
                                cmd.CommandText = "update " & dealds.Tables(k).TableName & " set [" & dealds.Tables(k).Columns(g).ColumnName & "] = 0"
                            ElseIf UCase(dealds.Tables(k).Columns(g).DataType.ToString) = UCase("System.Double") Then
                                cmd.CommandText = "update " & dealds.Tables(k).TableName & " set [" & dealds.Tables(k).Columns(g).ColumnName & "] = 0"
                            ElseIf UCase(dealds.Tables(k).Columns(g).DataType.ToString) = UCase("System.String") Then
                                cmd.CommandText = "update " & dealds.Tables(k).TableName & " set [" & dealds.Tables(k).Columns(g).ColumnName & "] = '' "
                            ElseIf UCase(dealds.Tables(k).Columns(g).DataType.ToString) = UCase("System.DateTime") Then
                                cmd.CommandText = "update " & dealds.Tables(k).TableName & " set [" & dealds.Tables(k).Columns(g).ColumnName & "] = #1/1/2006#"
                            End If
                            cmd.ExecuteNonQuery()
126:
                        Next
                    End If
                Catch ex As Exception
                    ' Message prefix 110 belongs to the assesses_master.mdb pass.
                    MsgBox("110" & Environment.NewLine & Err.Description)
                End Try
ext10:
            Next
            ' The CST challans that the audit annexure and the CST prints read; no DataSet holds the table
            ' (SMelviZa's transfer makes the same one). An existing table makes the create fail, and it is kept.
            Try
                ' Runs on the command that the dealds loop last bound to assesses_master.mdb,
                ' which is still open.
                cmd.CommandText = "Create Table CSTChallan ([TABID] DOUBLE,[FROMDATE] TEXT,[TODATE] TEXT,[CHLNO] TEXT(50),[CHLDATE] DATETIME,[SUBDATE] DATETIME,[CHLAMT] DOUBLE,[BNKNAME] TEXT(100),[BRCHNAME] TEXT(100),[CHLPRD] DOUBLE)"
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            End Try
            ' The reduction of tax credit for OGS sales, by period, that Forms 201, 205 and 205A print and SMelviZa's
            ' transfer writes; and purchase's btype, which Forms 202A (0) and 202C (not 0) pick purchases by. An
            ' existing table or column makes its statement fail, and it is kept as it is; old rows get btype 0.
            Try
                cmd.CommandText = "create table OGSTAXCRDT ([TABID] Double,[FROMDATE] Text,[TODATE] Text,[CALTYPE] Double,[EDITMODE] Double,[NETCRDTRED] Double,[NOTES] Text,[M1TOTSALE] Double,[M1ADJSALE] Double,[M1SADJDESC] Text,[M1NETSALE] Double,[M1OGSAMT] Double,[M1ADJOGS] Double,[M1OADJDESC] Text,[M1NETOGS] Double,[M1RATIO] Double,[M1TAXPURCH] Double,[M1ADJPURCH] Double,[M1PADJDESC] Text,[M1NETPURCH] Double,[M1PURCHCONS] Double,[M1TAXCRDT] Double,[M1TOTSALE_1] Double,[M1ADJSALE_1] Double,[M1SADJDESC_1] Text,[M1NETSALE_1] Double,[M1OGSAMT_1] Double,[M1ADJOGS_1] Double,[M1OADJDESC_1] Text,[M1NETOGS_1] Double,[M1RATIO_1] Double,[M1TAXPURCH_1] Double,[M1ADJPURCH_1] Double,[M1PADJDESC_1] Text,[M1NETPURCH_1] Double,[M1PURCHCONS_1] Double,[M1TAXCRDT_1] Double,[M2TOTPURCH] Double,[M2TAXPURCH] Double,[M2PURCHCONS] Double,[M2MATRCOST] Double,[M2OGSAMT] Double,[M2OGSTAX] Double,[M2NETOGS] Double,[M2RATIO] Double,[M2TAXCRDT] Double,[M2LESS1] Text,[M2LESS2] Text,[M2LESS3] Text,[M2LESS4] Text,[M2LESS5] Text,[M2LESS6] Text,[M2LRATE1] Double,[M2LRATE2] Double,[M2LRATE3] Double,[M2LRATE4] Double,[M2LRATE5] Double,[M2LRATE6] Double,[M2LAMT1] Double,[M2LAMT2] Double,[M2LAMT3] Double,[M2LAMT4] Double,[M2LAMT5] Double,[M2LAMT6] Double,[M2LESSTOT] Double,[M2ADD1] Text,[M2ADD2] Text,[M2ADD3] Text,[M2ARATE1] Double,[M2ARATE2] Double,[M2ARATE3] Double,[M2AAMT1] Double,[M2AAMT2] Double,[M2AAMT3] Double,[M2ADDTOT] Double,[OGSGDRET] Double,[REVTAXCRDT] Double)"
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            End Try
            ' This Try is separate from the OGSTAXCRDT create, so an OGSTAXCRDT that already
            ' exists does not skip the btype change.
            Try
                cmd.CommandText = "alter table purchase add [btype] Integer DEFAULT 0"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "update purchase set [btype] = 0"
                cmd.ExecuteNonQuery()
            Catch ex As Exception
            End Try
        End If

        ' The old log is deleted before the full StrF is written. Both calls share one Try whose
        ' exceptions are swallowed, so nothing that happens here can stop the method.
        If Not StrF Is Nothing Then
            Try
                My.Computer.FileSystem.DeleteFile(StrPath & "\" & "Update.log")
                File.WriteAllLines(StrPath & "\" & "Update.log", StrF)
            Catch ex As Exception
            End Try
        End If
        Try
            ' The third argument, True, appends the same text on every call, whatever message
            ' boxes were shown, and WriteAllText adds no line break between runs. The file
            ' therefore records that the method got this far, not that every table succeeded.
            My.Computer.FileSystem.WriteAllText(StrPath & "\" & "update21.txt", "Database Updated Successfully", True)
        Catch ex As Exception
        End Try
        ' Releases the last open .mdb, so this instance holds no file once the update returns.
        Call reclose()
    End Sub

End Class
