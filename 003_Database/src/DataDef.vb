' Creates and upgrades a group of Jet (.mdb) database files in the folder named by StrPath, using
' db1.mdb in StrDataDir as the empty template for each new file. CreateDatabase works in two
' modes: "ALL" copies the template for each missing file of a group and runs fixed DDL for it,
' while any other selection builds one table whose column list comes from the matching typed
' DataSet. UpdateTable opens each file of a group in turn and checks every table of that group's
' typed DataSet against it. It probes each table, hands missing ones to CreateDatabase, and adds
' columns the DataSet has that the file lacks. All of this shares one connection/command pair that
' reclose resets, one adapter and DataSet that resetbin refills, and the StrF/Lent message list
' that is written to Update.log. StrPath and StrDataDir must be set before either routine runs,
' and yr must be set before Setup.mdb is first created.
Imports System.IO
Imports System.data.oledb
Imports System.Math
''' <summary>
''' Every piece of state below belongs to one instance and lives across calls. Messages gathered by
''' one CreateDatabase or UpdateTable call stay in StrF for the next call, and whichever connection
''' and command are current when one method returns are what the next method starts from.
''' </summary>
Public Class DataDef

    ''' <summary>
    ''' StrDataDir is the folder that must hold the template db1.mdb. StrPath is the target folder
    ''' for every generated .mdb file, for Update.log and for the Update09.txt file. Paths are built
    ''' by appending a backslash and a file name, so neither value should end with a backslash.
    ''' </summary>
    Public StrDataDir, StrPath As String
    ''' <summary>
    ''' Message lines for Update.log. The array starts as Nothing and grows by one slot per message
    ''' through ReDim Preserve, so it always has exactly Lent elements after each append.
    ''' </summary>
    Private StrF() As String
    ''' <summary>
    ''' Count of messages stored in StrF, which is also the index the next message is written to.
    ''' Because the field is public, code outside this class can change it. Setting it lower makes
    ''' the next ReDim Preserve shrink StrF and drop the later lines.
    ''' </summary>
    Public Lent As Integer
    ''' <summary>
    ''' The single connection and command used by every statement in this class. reclose swaps both
    ''' for new, unconfigured objects, so whoever runs SQL afterwards must set a connection string,
    ''' open the connection and attach it to cmd first.
    ''' </summary>
    Private cn As New OleDbConnection
    Private cmd As New OleDbCommand

    ''' <summary>
    ''' Typed DataSets used here only for their schema: table names, column names and column data
    ''' types. UpdateTable pairs them with files as follows: dealds with assesses_master, Ads with
    ''' assesses, CommMastDs with commodity_master, NDs with Notification, SDs with Setup, BDs with
    ''' bank_master, CDs with city_master, AppDs with application, FDs with FileMaster, and LDs with
    ''' lettermaster.
    ''' </summary>
    Public dealds As New Assesses_masterDs
    Public CommMastDs As New commodity_masterDs
    Public Ads As New AssessesDs
    Public NDs As New NotificationDs
    Public SDs As New SetupDs
    Public BDs As New Bank_MasterDs
    Public CDs As New City_MasterDs
    Public AppDs As New ApplicationDs
    Public FDs As New FileMasterDs
    Public LDs As New LetterMasterDs

    ''' <summary>
    ''' Year text inserted into the Setup.mdb seed row. It is also used in yr + 1, where VB adds
    ''' numerically because one operand is a number, so it must hold digits only.
    ''' </summary>
    Public yr As String

    ''' <summary>
    ''' Adapter, result set and binding source that resetbin rebuilds on each call. UpdateTable
    ''' reads ds.Tables(0) right after resetbin to learn which columns a table in the file currently
    ''' has.
    ''' </summary>
    Private da As New OleDbDataAdapter
    Private ds As New DataSet
    Private bi As New BindingSource

    Public Const LF As String = vbCrLf

    ''' <summary>
    ''' Loads the table named tb into a new DataSet by running whatever command text cmd currently
    ''' holds. The old adapter, DataSet and binding source are disposed first, so references to them
    ''' from earlier calls must not be used afterwards. The caller must already have put a SELECT in
    ''' cmd and given cmd an open connection. UpdateTable does this through its probe query, and all
    ''' rows of the table are loaded as well as its columns.
    ''' </summary>
    Public Sub resetbin(ByVal tb As String)
        da.Dispose()
        ds.Dispose()
        bi.Dispose()
        da = New OleDbDataAdapter
        ds = New DataSet
        bi = New BindingSource
        ' The adapter reuses the shared command rather than building its own, which makes the fill
        ' read the same table the probe just checked.
        da.SelectCommand = cmd
        da.Fill(ds, tb)
        ' The binding source is pointed at the named table, so anything bound to it shows the rows
        ' just loaded.
        bi.DataSource = ds
        bi.DataMember = tb
    End Sub

    ''' <summary>
    ''' Discards the shared connection and command and replaces them with blank ones. The
    ''' replacement connection has no connection string and is not open, and the new command has no
    ''' Connection. Every caller therefore sets these up again before running SQL.
    ''' </summary>
    Public Sub reclose()
        cn.Dispose()
        cmd.Dispose()
        cn = New OleDbConnection
        cmd = New OleDbCommand
    End Sub

    ''' <summary>
    ''' Makes database files or single tables. When TableSelection is "ALL" (compared
    ''' case-insensitively), DataType picks a group of files: MASTDATA, YEARDATA or DEALDATA. Each
    ''' file is created only if it is absent from StrPath, with hard-coded tables. Otherwise
    ''' TableName picks one table from the typed DataSet that DataType and DBName select, and its
    ''' CREATE TABLE runs on the connection cmd already holds. An unrecognised DataType does
    ''' nothing.
    ''' </summary>
    Public Sub CreateDatabase(ByVal DataType As String, ByVal TableSelection As String, ByVal TableName As String, ByVal DBName As String)
        ' The ALL branch never touches a file that already exists, so tables missing from an
        ' existing file are left for UpdateTable to add.
        If UCase(TableSelection) = "ALL" Then
            If UCase(DataType) = "MASTDATA" Then
                ' Dir returns an empty string when no file matches the path, so this block runs
                ' only for a missing file. Windows matches file names without regard to case, so
                ' other spellings of this name elsewhere refer to the same file.
                If Dir(StrPath & "\Notification.mdb") = "" Then
                    ' The template is copied before the Try. A failed copy, such as a missing
                    ' db1.mdb, raises out of CreateDatabase instead of being logged, and the files
                    ' after it in this group are then not attempted.
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\Notification.mdb")
                    reclose()
                    ' The statements run one after another inside one Try. The first exception
                    ' abandons the rest, keeps any tables already created in the new file, and
                    ' turns the whole file's result into a single "could not be Generated" line.
                    Try
                        cmd.CommandText = "Create Table CirEntry([id] integer,[Notification] text (50),[CircularNo] text (40),[PDate] date,[TaxType] text (50),[Category] text (50),[Subject] text (100),[FileName] text (100),[FileType] text (10))"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create Table CirSetup([id] integer,[Text] text (50),[Path] text)"
                        cmd.ExecuteNonQuery()
                        ' Log append pattern used throughout: grow StrF so index Lent exists,
                        ' store the message there, then advance Lent. With Lent = 2, StrF is
                        ' resized to three slots, the message goes into StrF(2), and Lent becomes
                        ' 3.
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Notification.Mdb is Generated"
                        Lent += 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Notification.Mdb could not be Generated"
                        Lent += 1
                    End Try
                    ' Resetting after the block means the next file's section does not inherit
                    ' this file's connection or command text.
                    reclose()
                End If
                ' Setup.mdb gets the path and printer settings table, which receives one seed row,
                ' and six more tables that start empty.
                If Dir(StrPath & "\Setup.mdb") = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\Setup.mdb")
                    reclose()
                    Try
                        cmd.CommandText = "create table setpath ([Email] text,[Explorer] text,[Software] text,[Letter] text,[Filemanager] text,[Backup] text,[defprinter] double,[dlength] double,[dtop] double,[dleft] double,[dpchar] text,[dport] text,[wprinter] text,[wlength] double,[wtop] double,[wleft] double,[optn] double,[Jandate] date,[Febdate] date,[Mardate] date,[Aprdate] date,[Maydate] date,[Jundate] date,[Juldate] date,[Augdate] date,[Sepdate] date,[Octdate] date,[Novdate] date,[Decdate] date,[AprJundate] date,[JulSepdate] date,[OctDecdate] date,[JanMardate] date,[emailadd] text,[servname] text,[Backuppath] text,[Resize] integer,[NSite] text, ExlPath text, ExcelPath text)"
                        cmd.ExecuteNonQuery()
                        ' Values are given by position, so their order must follow the 40 columns
                        ' of setpath exactly. Numeric settings are given as quoted text and left
                        ' to Jet to convert. The date columns get day/month/year strings whose
                        ' year part is either yr or yr + 1. With yr = "2010", a value written with
                        ' yr + 1 gets year 2011, because the numeric addition happens before the &
                        ' joins the text.
                        cmd.CommandText = "insert into setpath values('','','','','','','1','62','0','2','YES','LPT1','','62','0','7','0', '02/03/" & yr + 1 & "','30/03/" & yr + 1 & "','30/04/" & yr + 1 & "','30/05/" & yr & "','30/06/" & yr & "','30/07/" & yr & "','30/08/" & yr & "','30/09/" & yr & "','30/10/" & yr & "','30/11/" & yr & "','30/12/" & yr & "','30/01/" & yr + 1 & "','30/07/" & yr & "','30/10/" & yr & "','30/01/" & yr + 1 & "','30/04/" & yr + 1 & "','','','','1','','','')"
                        cmd.ExecuteNonQuery()
                        ' The remaining Setup tables are created empty, and none of them gets seed
                        ' rows here.
                        cmd.CommandText = "create table workdone([pcname] text,[dealerid] text,[dealername] text,[date] date,[time] date,[workevent] text,[user] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table mailinfo([id] text,[title] text,[sub] text,[txt] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table Favourite ([Site] text,[folder] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create table DelAnl ([RecId] number,[DealNm] Text,[TinNo] Text,[CstNo] Text,[AssYr] Text,[AssNo] Text,[AssDt] Text,[Rem1] Text,[Rem2] Text,[Rem3] Text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "Create table ImpOpt([Id] number,[DataTy] text,[Nm] text,[FromPos] text,[LenFld] text,[ColNo] text,[ColName] text,[StrPnt] number,[EndPnt] number)"
                        cmd.ExecuteNonQuery()

                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Setup.Mdb is Generated"
                        Lent += 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Setup.Mdb could not be Generated"
                        Lent += 1
                    End Try
                    reclose()
                End If
                ' Bank_Master.mdb holds one table, bank_master, and bankid is stored as a double.
                If Dir(StrPath & "\Bank_Master.mdb") = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\Bank_Master.mdb")
                    reclose()
                    Try
                        cmd.CommandText = "create table bank_master([BSRCode] text,[Bank_name] text,[Branch_name] text,[add] text,[bankid] double)"
                        cmd.ExecuteNonQuery()
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Bank_Master.Mdb is Generated"
                        Lent += 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Bank_Master.Mdb could not be Generated"
                        Lent += 1
                    End Try
                    reclose()
                End If
                ' City_Master.mdb holds one table, city_master. Its log message spells the file
                ' name in lower case.
                If Dir(StrPath & "\City_Master.mdb") = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\City_Master.mdb")
                    reclose()
                    Try
                        cmd.CommandText = "create table city_master([city_name] text,[district_name] text,[state] text,[cityid] double)"
                        cmd.ExecuteNonQuery()
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For city_master.Mdb is Generated"
                        Lent += 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For city_master.Mdb could not be Generated"
                        Lent += 1
                    End Try
                    reclose()
                End If
                ' Application.mdb gets five tables in one batch. If App601 fails, the four tables
                ' before it still exist, but the log reports failure for the whole file.
                If Dir(StrPath & "\Application.mdb") = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\Application.mdb")
                    reclose()
                    Try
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
                        Lent += 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Application.Mdb could not be Generated"
                        Lent += 1
                    End Try
                    reclose()
                End If
                ' FileMaster.mdb holds one table of file records that pair a Date column with a
                ' Time kept as text.
                If Dir(StrPath & "\FileMaster.mdb") = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\FileMaster.mdb")
                    reclose()
                    Try
                        cmd.CommandText = "create table FileMaster ([Dealerid] text,[Year] text,[Filename] text,[Desc] text,[ByWhom] text,[Date] date,[Time] text)"
                        cmd.ExecuteNonQuery()
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For FileMaster.Mdb is Generated"
                        Lent += 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For FileMaster.Mdb could not be Generated"
                        Lent += 1
                    End Try
                    reclose()
                End If
                ' LetterMaster.mdb holds one table with the same shape as FileMaster plus Category
                ' and main columns.
                If Dir(StrPath & "\LetterMaster.mdb") = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\LetterMaster.mdb")
                    reclose()
                    Try
                        cmd.CommandText = "create table LetterMaster ([Dealerid] text,[Filename] text,[Category] text,[Desc] text,[ByWhom] text,[Date] date,[Time] text,[Year] text,[main] text)"
                        cmd.ExecuteNonQuery()
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For LetterMaster.Mdb is Generated"
                        Lent += 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For LetterMaster.Mdb could not be Generated"
                        Lent += 1
                    End Try
                    reclose()
                End If
            ElseIf UCase(DataType) = "YEARDATA" Then
                ' YEARDATA covers Assesses.mdb and commodity_master.mdb, each created only if
                ' absent, in that order.
                If Dir(StrPath & "\Assesses.mdb") = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\Assesses.mdb")

                    reclose()
                    Try
                        ' Assesses and paiddet are created first. paiddet repeats the same block
                        ' of columns with suffixes 1 to 13, where the thirteenth set sits at the
                        ' end of the column list, after IsLumpsum and the Stover, Ptover, CSTtover
                        ' and CSTPay groups.
                        cmd.CommandText = "create table Assesses ([Aname] text,[Tinno] text,[Fileno] text,[oname] text,[id] text,[status] text,[type] text,[tindate] text,[cstno] text,[cstdate] text,[area] text,[mobile] text,[panno] text,[enroll] text,[regno] text,[lumpsum] integer,[juris] text,[tpno] text,[tpno2] text,[city] text,[emailid] text,[website] text,[LastWorkingDate] Date)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table paiddet([id] text,[dealer] text,[type] text,[tinno] text,[assessno1] text,[assessdate1] date,[submitedby1] text,[duedate1] date,[juridiction1] text,[orderno1] text,[orderdt1] date,[purch1] double,[sales1] double,[taxpay1] double,[taxcredit1] double,[nettax1] double,[taxpaid1] double,[assessno2] text,[assessdate2] date,[submitedby2] text,[duedate2] date,[juridiction2] text,[orderno2] text,[orderdt2] date,[purch2] double,[sales2] double,[taxpay2] double,[taxcredit2] double,[nettax2] double,[taxpaid2] double,[assessno3] text,[assessdate3] date,[submitedby3] text,[duedate3] date,[juridiction3] text,[orderno3] text,[orderdt3] date,[purch3] double,[sales3] double,[taxpay3] double,[taxcredit3] double,[nettax3] double,[taxpaid3] double,[assessno4] text,[assessdate4] date,[submitedby4] text,[duedate4] date,[juridiction4] text,[orderno4] text,[orderdt4] date,[purch4] double,[sales4] double,[taxpay4] double,[taxcredit4] double,[nettax4] double,[taxpaid4] double,[assessno5] text,[assessdate5] date,[submitedby5] text,[duedate5] date,[juridiction5] text,[orderno5] text,[orderdt5] date,[purch5] double,[sales5] double,[taxpay5] double,[taxcredit5] double,[nettax5] double,[taxpaid5] double,[assessno6] text,[assessdate6] date,[submitedby6] text,[duedate6] date,[juridiction6] text,[orderno6] text,[orderdt6] date,[purch6] double,[sales6] double,[taxpay6] double,[taxcredit6] double,[nettax6] double,[taxpaid6] double,[assessno7] text,[assessdate7] date,[submitedby7] text,[duedate7] date,[juridiction7] text,[orderno7] text,[orderdt7] date,[purch7] double,[sales7] double,[taxpay7] double,[taxcredit7] double,[nettax7] double,[taxpaid7] double,[assessno8] text,[assessdate8] date,[submitedby8] text,[duedate8] date,[juridiction8] text,[orderno8] text,[orderdt8] date,[purch8] double,[sales8] double,[taxpay8] double,[taxcredit8] double,[nettax8] double,[taxpaid8] double,[assessno9] text,[assessdate9] date,[submitedby9] text,[duedate9] date,[juridiction9] text,[orderno9] text,[orderdt9] date,[purch9] double,[sales9] double,[taxpay9] double,[taxcredit9] double,[nettax9] double,[taxpaid9] double,[assessno10] text,[assessdate10] date,[submitedby10] text,[duedate10] date,[juridiction10] text,[orderno10] text,[orderdt10] date,[purch10] double,[sales10] double,[taxpay10] double,[taxcredit10] double,[nettax10] double,[taxpaid10] double,[assessno11] text,[assessdate11] date,[submitedby11] text,[duedate11] date,[juridiction11] text,[orderno11] text,[orderdt11] date,[purch11] double,[sales11] double,[taxpay11] double,[taxcredit11] double,[nettax11] double,[taxpaid11] double,[assessno12] text,[assessdate12] date,[submitedby12] text,[duedate12] date,[juridiction12] text,[orderno12] text,[orderdt12] date,[purch12] double,[sales12] double,[taxpay12] double,[taxcredit12] double,[nettax12] double,[taxpaid12] double,[IsLumpsum] integer, [Stover1] number,[Stover2] number,[Stover3] number,[Stover4] number,[Stover5] number,[Stover6] number,[Stover7] number,[Stover8] number,[Stover9] number,[Stover10] number,[Stover11] number,[Stover12] number,[Ptover1] number,[Ptover2] number,[Ptover3] number,[Ptover4] number,[Ptover5] number,[Ptover6] number,[Ptover7] number,[Ptover8] number,[Ptover9] number,[Ptover10] number,[Ptover11] number,[Ptover12] number,[CSTtover1] number,[CSTtover2] number,[CSTtover3] number,[CSTtover4] number,[CSTtover5] number,[CSTtover6] number,[CSTtover7] number,[CSTtover8] number,[CSTtover9] number,[CSTtover10] number,[CSTtover11] number,[CSTtover12] number,[CSTPay1] number,[CSTPay2] number,[CSTPay3] number,[CSTPay4] number,[CSTPay5] number,[CSTPay6] number,[CSTPay7] number,[CSTPay8] number,[CSTPay9] number,[CSTPay10] number,[CSTPay11] number,[CSTPay12] number, [LumpSum] text,[assessno13] text,[assessdate13] date,[submitedby13] text,[duedate13] date,[juridiction13] text,[orderno13] text,[orderdt13] date,[purch13] Double,[sales13] Double,[taxpay13] Double,[taxcredit13] Double ,[nettax13] Double,[taxpaid13] Double ,[Stover13] Double ,[Ptover13] Double ,[CSTtover13] Double,[CSTPay13] Double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table setquary([cond] text,[colname] text,[val] text)"
                        cmd.ExecuteNonQuery()
                        ' macros maps a placeholder tag to the database, table and field its value
                        ' is read from. The fourteen rows inserted next all point at
                        ' Assesses_master.mdb, at either the Assesses_master table or the manager
                        ' table, and their id text runs from 1 to 14.
                        cmd.CommandText = "create table macros([Alias] text,[macroname] text,[dbname] text,[tablename] text,[fieldname] text,[id] text)"
                        cmd.ExecuteNonQuery()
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
                        ' StoreRep, StoreDet and SaveQry share a Repid double, which is the only
                        ' column that relates their rows. qrybuild holds a single text column.
                        cmd.CommandText = "create table StoreRep ([Repid] Double,[RepName] text,[genby] text,[gendate] date,[Description] text,[flag] integer,[pagel] text,[land] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table StoreDet ([Repid] Double,[fldname] text,[colsize] Double,[header] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table SaveQry ([Repid] Double,[Cond] text,[ColName] text,[Value] text,[ToVal] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table qrybuild([fld] text)"
                        cmd.ExecuteNonQuery()
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Assesses.Mdb is Generated"
                        Lent += 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Assesses.Mdb could not be Generated"
                        Lent += 1
                    End Try
                    reclose()
                End If
                If Dir(StrPath & "\commodity_master.mdb") = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\commodity_master.mdb")
                    ' Unlike the sections above, this one sets the connection string and opens it
                    ' before the Try. Its DDL runs against the newly copied commodity_master.mdb.
                    ' A failure to open raises out of CreateDatabase rather than being logged.
                    cn.Close()
                    cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\commodity_master.mdb"

                    cn.Open()
                    ' Attaching the open connection to the shared command is what lets the
                    ' statements below reach this file.
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "create table commodity_master ([comid] double,[Hsncode] text,[comdesc] text,[percent] double,[depid] text,[schno] integer)"
                        cmd.ExecuteNonQuery()
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For commodity_master.Mdb is Generated"
                        Lent += 1

                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For commodity_master.Mdb could not be Generated"
                        Lent += 1
                    End Try
                    ' The reset closes commodity_master.mdb, so the connection is released once
                    ' the table exists.
                    reclose()
                End If
            ElseIf UCase(DataType) = "DEALDATA" Then
                ' DEALDATA builds the full Assesses_master.mdb in one batch of about fifty tables.
                ' An exception on any statement stops the batch at that point and logs a single
                ' failure line for the file.
                If Dir(StrPath & "\Assesses_master.mdb") = "" Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\Assesses_master.mdb")

                    cn.Close()
                    ' Same open-before-Try pattern as commodity_master. The connection string
                    ' names the newly copied Assesses_master.mdb through the Jet 4.0 provider.
                    cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\Assesses_master.mdb"
                    cn.Open()
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "create table anx([p2id] text,[fromdat] text,[i1] double,[d1] double,[i2] double,[d2] double,[i3] double,[d3] double,[i4] double,[d4] double,[i5] double,[d5] double,[i6] double,[d6] double,[i7] double,[d7] double,[i8] double,[d8] double,[i9] double,[d9] double,[i10] double,[d10] double,[i11] double,[d11] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table anx3 ([p1id] text,[fromdat] text,[s1] double,[p1] double,[s2] double,[p2] double,[s3] double,[p3] double,[s4] double,[p4] double,[s5] double,[p5] double,[intstate] double,[outstate] double,[RRsales] double,[pintstate] double,[poutstate] double,[RRpurch] double)"
                        cmd.ExecuteNonQuery()
                        ' Assesses_master is the table the Setup macros rows read from, through
                        ' bname, tinno, cstno, rbfno, alw, building, rsl, postoffice, taluka,
                        ' city, district and pincode. The manager table created further down
                        ' supplies mname and desig.
                        cmd.CommandText = "create table Assesses_master ([assessesid] text,[rbfno] text,[building] text,[rsl] text,[alw] text,[postoffice] text,[taluka] text,[city] text,[district] text,[pincode] text,[tpno] text,[faxno] text,[emailid] text,[website] text,[bname] text,[panno] text,[iecode] text,[ceregno] text,[eessvsno] text,[enroll] text,[regno] text,[status] text,[detailprop] text,[tinno] text,[fileno] text,[type] text,[cstno] text,[cstdate] text,[exemption] integer,[deferment] integer,[shd3] integer,[juris] text,[addressj] text,[state] text,[tpno2] text,[mobile] text,[tindate] text,[lumpsum] integer)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table amt204 ([assessesid] text,[ret204id] text,[amtid] integer,[duedate] text,[instamt] double,[amtpaid] double,[notinstamt] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table BankAccts ([Assessesid] text,[BSRcode] text,[micr] text,[Acctid] text,[AcctType] text,[bankid] double,[Bankname] text,[branch] text,[optn] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table Branches ([branchid] double ,[assessesid] text,[add] text,[tpno] text,[emailid] text,[website] text,[date] text,[stateact] text,[cstact] text,[pincode] text,[branchname] text,[godyn] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table commodities ([comid] text,[ComPrn] text,[Assessesid] text,[hsncode] text,[perc] double,[id] double,[spoptn] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table challan ([challanid] text,[assessesid] text,[fromdate] text,[todate] text,[taxsec13] double,[purchtax] double,[lumptax] double,[taxdeduc] double,[penalty] double,[interest] double,[deposits] double,[cost] double,[composition] double,[total] double,[payment] double,[date] text,[challanno] text,[bankname] text,[branchname] text,[monthid] integer,[surcharge] double,[fees] double,[retdate] date,[chalduedt] date)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table customer ([Assessesid] text,[custid] text,[name] text,[rcno] text,[add] text,[phone] text,[mobile] text,[fax] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table detsp([fdate] text,[sflag] integer,[pflag] integer,[st1] double,[st2] double,[st3] double,[cst1] double,[cst2] double,[cst3] double,[csto1] double,[csto2] double,[csto3] double,[prd1] double,[prd2] double,[prd3] double,[purd1] double,[purd2] double,[purd3] double,[et1] double,[et2] double,[et3] double)"
                        cmd.ExecuteNonQuery()
                        ' F203 and F204 both carry assessesid, a return id and an integer month
                        ' plus fdate/tdate text. Several other tables in this batch use the same
                        ' layout, which ties rows to a dealer and a period.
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
                        cmd.CommandText = "create table manager ([mname] text,[desig] text,[date] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table nature ([assessesid] text,[no1] integer,[no2] integer,[no3] integer,[no4] integer,[no5] integer,[no6] integer,[no7] integer,[no8] integer,[no9] integer,[no10] integer,[no11] integer,[no12] integer,[no13] integer,[no14] integer)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table otherinfo([assessesid] text,[occat] text,[pername] text,[regno] text,[date] text,[verify] text,[status] text,[details] text)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table Owner ([ownerid] double,[assessesid] text,[oname] text,[ofname] text,[dob] text,[place] text,[status] text,[rbf] text,[building] text,[rsl] text,[alw] text,[postoffice] text,[taluka] text,[city] text,[district] text,[pincode] text,[tpno] text,[faxno] text,[emailid] text,[website] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table production_master ([assessesid] text,[lmt] double,[lqty] double,[lval] double,[imt] double,[iqty] double,[ival] double,[tom] text,[nom] double,[vom] double,[actprod] double,[nosemp] double,[totsal] double,[electno] text,[eunit] double,[eamt] double,[funit] double,[famt] double,[ssize] text,[rent] double,[appval] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table production_capacity ([assessesid] text,[comdesc] text,[cmt] double,[cval] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table Partners ([partnerid] double,[assessesid] text,[pname] text,[pfname] text,[dob] text,[desig] text,[doj] text,[status] text,[othersin] text,[othersout] text,[panno] text,[cadd] text,[tpno] text,[emailid] text,[padd] text,[tpno1] text,[auth] text,[bywhom] text,[deswhom] text,[tinno] text,[Share] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table perc201 ([assessesid] text,[percid] text,[enttype] integer,[goodid] text,[val] double,[rate] double,[taxamt] double,[fdate] text,[val2] double,[ctax] double,[rdtax] double,[tot] double,[ptax] text,[txperc] double,[txcrdt] double,[type] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table perc202 ([assessesid] text,[ret202id] text,[enttype] integer,[val] double,[rate] double,[taxamt] double)"
                        cmd.ExecuteNonQuery()

                        ' part1 through part6 share assessesid, p1id, fromdat and todat, and p1id
                        ' is the text that connects the parts of one return. anx3 also carries
                        ' p1id, and anx carries p2id instead.
                        cmd.CommandText = "create table part1 ([assessesid] text,[p1id] text,[fromdat] text,[todat] text,[s1] double,[p1] double,[s2] double,[p2] double,[s3] double,[p3] double,[s4] double,[p4] double,[s5] double,[p5] double,[s6] double,[p6] double,[s7] double,[p7] double,[s8] double,[p8] double,[s9] double,[p9] double,[s10] double,[p10] double,[s11] double,[p11] double,[s12] double,[p12] double,[s42] double,[p42] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table part2 ([assessesid] text,[p1id] text,[fromdat] text,[todat] text,[to1] double,[tx1] double,[tot1] double,[to2] double,[tx2] double,[tot2] double,[to3] double,[tx3] double,[tot3] double,[to4] double,[tx4] double,[tot4] double,[to5] double,[tx5] double,[tot5] double,[to6] double,[tx6] double,[tot6] double,[to7] double,[tx7] double,[tot7] double,[to8] double,[tx8] double,[tot8] double,[rateother] double,[ratecst1] double,[ratecst2] double,[optn] text,[yn] text,[EditMode] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table part3 ([assessesid] text,[p1id] text,[capgood] double,[taxgood1] double,[taxgood2] double,[totgood] double,[to71] double,[to74] double,[to712] double,[toother7] double,[to81] double,[to84] double,[to812] double,[toother8] double,[tx781] double,[tx784] double,[tx7812] double,[txother78] double,[to91] double,[to94] double,[to912] double,[toother9] double,[tx91] double,[tx94] double,[tx912] double,[txother9] double,[purval] double,[purtx] double,[sub1] double,[sub2] double,[gtotal] double,[fromdat] text,[todat] text,[othrate] double,[optn] text,[yn] text,[EditMode] text,[cValGoods] integer)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table part4([assessesid] text,[p1id] text,[fromdat] text,[todat] text,[c1] double,[c2] double,[c3] double,[c4] double,[c5] double,[c6] double,[c7] double,[c8] double,[stkcrdt] double)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table part5 ([assessesid] text,[p1id] text,[fromdat] text,[todat] text,[val1] double,[val2] double,[val3] double,[val4] double,[val5] double,[val6] double,[val7] double,[val182] double,[tot18] double,[EditMode] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table part6 ([assessesid] text,[p1id] text,[fromdat] text,[todat] text,[val1] double,[val2] double,[val3] double,[total] double,[challan] text,[dateofpay] text,[bnkamt] text,[val24] double,[val25] double,[val26] double,[EditMode] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table permite( [assid] text,[permid] text,[contname] text,[desc] text,[begdate] text,[compdate] text,[amt] text,[challanno] text,[date] text)"
                        cmd.ExecuteNonQuery()
                        ' purchase and sales have the same columns, and so do purchase_comm and
                        ' sales_comm. The line tables link to their header rows only through
                        ' assessesid and invno.
                        cmd.CommandText = "create table purchase([assessesid] text,[saleid] text,[invno] text,[date] text,[name] text,[rcno] text,[gtotal] double,[month] text,[custno] integer,[gbill] double,[gtax] double,[ddate] date)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table purchase_comm([assessesid] text,[goodid] text,[goods] text,[valgoods] double,[tax] double,[total] double,[invno] text,[perc] double,[comid] text)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table purch213([Assessesid] text,[date] text,[stkbeg] double,[prchsofday] double,[manfact] double,[gained] double,[total] double,[totalofmonth] double,[fdate] text,[purchid] text)"
                        cmd.ExecuteNonQuery()
                        ' Every column name is bracketed. That is required for [3Bid], which
                        ' starts with a digit, and harmless for the others.
                        cmd.CommandText = "create table ret3B([Assessesid] text,[grstosales] number,[lessa] number,[lessb] number,[lessc] number,[lessd] number,[lesse] number,[lessf] number,[lesstotal] number,[balance12] number,[deda] number,[dedb] number,[dedc] number,[dedd] number,[dede] number,[dedf] number,[dedtotal] number,[balance34] number,[ded8A] number,[nettxinstate] number,[txrate11] number,[saleto11] number,[tx11] number,[txrate12] number,[saleto12] number,[tx12] number,[txrate13] number,[saleto13] number,[tx13] number,[txrate14] number,[saleto14] number,[tx14] number,[txrate15] number,[saleto15] number,[tx15] number,[txrate21] number,[saleto21] number,[tx21] number,[txrate22] number,[saleto22] number,[tx22] number,[txrate23] number,[saleto23] number,[tx23] number,[txrate24] number,[saleto24] number,[tx24] number,[txrate25] number,[saleto25] number,[tx25] number,[valgood6A] number,[formC] number,[valC] number,[formEI] number,[valEI] number,[formEII] number,[valEII] number,[formF] number,[valF] number,[formH] number,[valH] number,[formI] number,[valI] number,[cstamt] number,[interest] number,[penalty] number,[total] number,[lessamt] number,[tottxpay] number,[nettxpay] number,[nettxpaid] number,[netoutstd] number,[chalno] text,[chalamt] number,[elgcertno] text,[issuedate1] text,[exempcertno] text,[issuedate2] text,[vdate1] text,[vdate2] text,[totalceiling] number,[opnblnc] number,[tottxdef] number,[clsblnc] number,[3Bid] text,[monthid] number,[fdate] text,[tdate] text, [chldt] text, [SubDt] Text, [BnkNm] Text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table ret212([Assessesid] text,[avimot1a] number,[hispd1a] number,[othermot1a] number,[avimot1b] number,[hispd1b] number,[othermot1b] number,[avimot1c] number,[hispd1c] number,[othermot1c] number,[avimot1d] number,[hispd1d] number,[othermot1d] number,[avimot1e] number,[hispd1e] number,[othermot1e] number,[avimottot1] number,[hispdtot1] number,[othermottot1] number,[avimot2a] number,[hispd2a] number,[othermot2a] number,[avimot2b] number,[hispd2b] number,[othermot2b] number,[avimot2c] number,[hispd2c] number,[othermot2c] number,[avimot2d] number,[hispd2d] number,[othermot2d] number,[avimot2e] number,[hispd2e] number,[othermot2e] number,[avimottot2] number,[hispdtot2] number,[othermottot2] number,[hispdqnty] number,[hispdval] number,[vaporqnty] number,[vaporval] number,[avimotqnty] number,[avimotval] number,[othermotqnty] number,[othermotval] number,[totsale] number,[dedqnty] number,[total] number,[blnc] number,[tottx] number,[tottxpay] number,[hspdqty] number,[hspdrate] number,[hspdtx] number,[vapqty] number,[vaprate] number,[vaptx] number,[avmotqty] number,[avmotrate] number,[avmottx] number,[othmotqty] number,[othmotrate] number,[othmottx] number,[amttax] number,[totaltax] number,[amttaxpaid] number,[chalno] text,[chaldate] text,[fdate] text,[tdate] text,[ret212id] text,[val1] number, [val2] number,[val3] number,[val4] number)"
                        cmd.ExecuteNonQuery()

                        ' stock's columns are named with the numbers 1 to 19. The brackets make
                        ' Jet read them as names, and any later query must bracket them the same
                        ' way.
                        cmd.CommandText = "create table stock([1] number,[2] number,[3] number,[4] number,[5] number,[6] number,[7] number,[8] number,[9] number,[10] number,[11] number,[12] number,[13] number,[14] number,[15] number,[16] number,[17] number,[18] number,[19] number)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table stock1([vlchrg] number,[vlnchrg] number,[vltot] number,[txchrg] number,[txnchrg] number,[txtot] number,[amtchrg] number,[amtnchrg] number,[amttot] number,[vltx] number,[txtx] number,[amttx] number,[stktot] number,[taxtot] number,[amnttot] number,[pvlchrg] number,[pvlnchrg] number,[ptxchrg] number,[ptxnchrg] number,[cvlchrg] number,[cvlnchrg] number,[ctxchrg] number,[ctxnchrg] number,[date] text,[place] text,[pyear] number,[cyear] number,[taxchrg] number,[taxnchrg] number,[taxtotal] number)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table sale213([Assessesid] text,[date] text,[soldofday] double,[lost1] double,[lost2] double,[remainstk] double,[total] double,[fdate] text,[saleid] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table sales([assessesid] text,[saleid] text,[invno] text,[date] text,[name] text,[rcno] text,[gtotal] double,[month] text,[custno] integer,[gbill] double,[gtax] double,[ddate] date)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table sales_comm([assessesid] text,[goodid] text,[goods] text,[valgoods] double,[tax] double,[total] double,[invno] text,[perc] double,[comid] text)"
                        cmd.ExecuteNonQuery()

                        cmd.CommandText = "create table sturnover([Assessesid] text,[stid] text,[fdate] text,[tdate] text,[permno] text,[recamt] double,[amtperc2] double,[int] double,[total] double,[ded] double,[txpayable] double,[amtpaid] double,[chalno] text,[date] text)"
                        cmd.ExecuteNonQuery()
                        cmd.CommandText = "create table supplier ([Assessesid] text,[suplid] text,[name] text,[rcno] text,[add] text,[phone] text,[mobile] text,[fax] text)"
                        cmd.ExecuteNonQuery()

                        ' CSTAppl and Employer use Varchar(n), which limits each text column to n
                        ' characters. Longer values cannot be stored in these columns.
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

                        ' This success line is appended only after every statement in the batch,
                        ' through AuditCmlt, has run without an exception.
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Assesses_master.Mdb is Generated"
                        Lent += 1
                    Catch ex As Exception
                        ReDim Preserve StrF(Lent)
                        StrF(Lent) = "The Full Data For Assesses_master.Mdb could not be Generated"
                        Lent += 1
                    End Try
                    reclose()
                End If
            End If
            ' File.WriteAllLines replaces Update.log with the whole of StrF. The file therefore
            ' also contains any messages left over from earlier calls on this instance, not just
            ' the ones from this call. Nothing is written while StrF is still Nothing.
            If Not StrF Is Nothing Then File.WriteAllLines(StrPath & "\Update.log", StrF)
        Else
            ' Single-table mode. The loop below goes through every table in the chosen DataSet and
            ' compares names after UCase. Each match gets a CREATE TABLE run through the current
            ' cmd, which must already have an open connection to the right file; UpdateTable sets
            ' this up. There is no Try, so a failing statement raises to the caller.
            If UCase(DataType) = "DEALDATA" Then
                For a As Integer = 0 To dealds.Tables.Count - 1
                    If UCase(dealds.Tables(a).TableName) = UCase(TableName) Then
                        ' The statement is built from the DataSet schema. For a table T with a
                        ' String column A and a Double column B, the string grows to "create table
                        ' T ([A] Text,[B] Double,".
                        Dim str As String = "create table " & dealds.Tables(a).TableName & " ("
                        For b As Integer = 0 To dealds.Tables(a).Columns.Count - 1
                            ' rettype turns the column's .NET type name, such as System.Int32,
                            ' into the Jet type word used in the DDL.
                            str = str & "[" & dealds.Tables(a).Columns(b).ColumnName & "] " & rettype(dealds.Tables(a).Columns(b).DataType.ToString) & ","
                        Next
                        ' Mid keeps everything except the last character, which drops the trailing
                        ' comma before the closing parenthesis is added. With a table that has no
                        ' columns, the last character is the opening parenthesis, so that is what
                        ' gets removed.
                        str = Mid(str, 1, str.Length - 1)
                        str = str & ")"
                        cmd.CommandText = str
                        ' No Try here. If the table already exists or the statement is rejected,
                        ' the exception leaves CreateDatabase and no success line is logged.
                        cmd.ExecuteNonQuery()
                        ReDim Preserve StrF(Lent)
                        ' The success message uses the DataSet's spelling of the table name, not
                        ' the TableName argument.
                        StrF(Lent) = dealds.Tables(a).TableName & " Generated Successfully"
                        Lent += 1
                    End If
                Next
            ElseIf UCase(DataType) = "YEARDATA" Then
                ' DBName "ASSESSES" selects Ads, and any other DBName in the YEARDATA group
                ' selects CommMastDs. A misspelled name therefore searches the commodity schema.
                If UCase(DBName) = "ASSESSES" Then
                    For a As Integer = 0 To Ads.Tables.Count - 1
                        If UCase(Ads.Tables(a).TableName) = UCase(TableName) Then
                            Dim str As String = "create table " & Ads.Tables(a).TableName & " ("
                            For b As Integer = 0 To Ads.Tables(a).Columns.Count - 1
                                str = str & "[" & Ads.Tables(a).Columns(b).ColumnName & "] " & rettype(Ads.Tables(a).Columns(b).DataType.ToString) & ","
                            Next
                            str = Mid(str, 1, str.Length - 1)
                            str = str & ")"
                            cmd.CommandText = str
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = Ads.Tables(a).TableName & " Generated Successfully"
                            Lent += 1
                        End If
                    Next
                Else
                    ' With TableName compared case-insensitively against CommMastDs, a name that
                    ' matches no table in it creates nothing and logs nothing.
                    For a As Integer = 0 To CommMastDs.Tables.Count - 1
                        If UCase(CommMastDs.Tables(a).TableName) = UCase(TableName) Then
                            Dim str As String = "create table " & CommMastDs.Tables(a).TableName & " ("
                            For b As Integer = 0 To CommMastDs.Tables(a).Columns.Count - 1
                                str = str & "[" & CommMastDs.Tables(a).Columns(b).ColumnName & "] " & rettype(CommMastDs.Tables(a).Columns(b).DataType.ToString) & ","
                            Next
                            str = Mid(str, 1, str.Length - 1)
                            str = str & ")"
                            cmd.CommandText = str
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = CommMastDs.Tables(a).TableName & " Generated Successfully"
                            Lent += 1
                        End If
                    Next
                End If
            ElseIf UCase(DataType) = "MASTDATA" Then
                ' DBName is compared after UCase, so UpdateTable's lower-case names such as
                ' "bank_master" still reach the right branch. A DBName matching none of these
                ' branches does nothing.
                If UCase(DBName) = "NOTIFICATION" Then
                    For a As Integer = 0 To NDs.Tables.Count - 1
                        If UCase(NDs.Tables(a).TableName) = UCase(TableName) Then
                            Dim str As String = "create table " & NDs.Tables(a).TableName & " ("
                            For b As Integer = 0 To NDs.Tables(a).Columns.Count - 1
                                str = str & "[" & NDs.Tables(a).Columns(b).ColumnName & "] " & rettype(NDs.Tables(a).Columns(b).DataType.ToString) & ","
                            Next
                            str = Mid(str, 1, str.Length - 1)
                            str = str & ")"
                            cmd.CommandText = str
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = NDs.Tables(a).TableName & " Generated Successfully"
                            Lent += 1
                        End If
                    Next
                ElseIf UCase(DBName) = "SETUP" Then
                    For a As Integer = 0 To SDs.Tables.Count - 1
                        If UCase(SDs.Tables(a).TableName) = UCase(TableName) Then
                            Dim str As String = "create table " & SDs.Tables(a).TableName & " ("
                            For b As Integer = 0 To SDs.Tables(a).Columns.Count - 1
                                str = str & "[" & SDs.Tables(a).Columns(b).ColumnName & "] " & rettype(SDs.Tables(a).Columns(b).DataType.ToString) & ","
                            Next
                            str = Mid(str, 1, str.Length - 1)
                            str = str & ")"
                            cmd.CommandText = str
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = SDs.Tables(a).TableName & " Generated Successfully"
                            Lent += 1
                        End If
                    Next
                ElseIf UCase(DBName) = "BANK_MASTER" Then
                    For a As Integer = 0 To BDs.Tables.Count - 1
                        If UCase(BDs.Tables(a).TableName) = UCase(TableName) Then
                            Dim str As String = "create table " & BDs.Tables(a).TableName & " ("
                            For b As Integer = 0 To BDs.Tables(a).Columns.Count - 1
                                str = str & "[" & BDs.Tables(a).Columns(b).ColumnName & "] " & rettype(BDs.Tables(a).Columns(b).DataType.ToString) & ","
                            Next
                            str = Mid(str, 1, str.Length - 1)
                            str = str & ")"
                            cmd.CommandText = str
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = BDs.Tables(a).TableName & " Generated Successfully"
                            Lent += 1
                        End If
                    Next
                ElseIf UCase(DBName) = "CITY_MASTER" Then
                    For a As Integer = 0 To CDs.Tables.Count - 1
                        If UCase(CDs.Tables(a).TableName) = UCase(TableName) Then
                            Dim str As String = "create table " & CDs.Tables(a).TableName & " ("
                            For b As Integer = 0 To CDs.Tables(a).Columns.Count - 1
                                str = str & "[" & CDs.Tables(a).Columns(b).ColumnName & "] " & rettype(CDs.Tables(a).Columns(b).DataType.ToString) & ","
                            Next
                            str = Mid(str, 1, str.Length - 1)
                            str = str & ")"
                            cmd.CommandText = str
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = CDs.Tables(a).TableName & " Generated Successfully"
                            Lent += 1
                        End If
                    Next
                ElseIf UCase(DBName) = "APPLICATION" Then
                    For a As Integer = 0 To AppDs.Tables.Count - 1
                        If UCase(AppDs.Tables(a).TableName) = UCase(TableName) Then
                            Dim str As String = "create table " & AppDs.Tables(a).TableName & " ("
                            For b As Integer = 0 To AppDs.Tables(a).Columns.Count - 1
                                str = str & "[" & AppDs.Tables(a).Columns(b).ColumnName & "] " & rettype(AppDs.Tables(a).Columns(b).DataType.ToString) & ","
                            Next
                            str = Mid(str, 1, str.Length - 1)
                            str = str & ")"
                            cmd.CommandText = str
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = AppDs.Tables(a).TableName & " Generated Successfully"
                            Lent += 1
                        End If
                    Next
                ElseIf UCase(DBName) = "FILEMASTER" Then
                    For a As Integer = 0 To FDs.Tables.Count - 1
                        If UCase(FDs.Tables(a).TableName) = UCase(TableName) Then
                            Dim str As String = "create table " & FDs.Tables(a).TableName & " ("
                            For b As Integer = 0 To FDs.Tables(a).Columns.Count - 1
                                str = str & "[" & FDs.Tables(a).Columns(b).ColumnName & "] " & rettype(FDs.Tables(a).Columns(b).DataType.ToString) & ","
                            Next
                            str = Mid(str, 1, str.Length - 1)
                            str = str & ")"
                            cmd.CommandText = str
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = FDs.Tables(a).TableName & " Generated Successfully"
                            Lent += 1
                        End If
                    Next
                ElseIf UCase(DBName) = "LETTERMASTER" Then
                    For a As Integer = 0 To LDs.Tables.Count - 1
                        If UCase(LDs.Tables(a).TableName) = UCase(TableName) Then
                            Dim str As String = "create table " & LDs.Tables(a).TableName & " ("
                            For b As Integer = 0 To LDs.Tables(a).Columns.Count - 1
                                str = str & "[" & LDs.Tables(a).Columns(b).ColumnName & "] " & rettype(LDs.Tables(a).Columns(b).DataType.ToString) & ","
                            Next
                            str = Mid(str, 1, str.Length - 1)
                            str = str & ")"
                            cmd.CommandText = str
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = LDs.Tables(a).TableName & " Generated Successfully"
                            Lent += 1
                        End If
                    Next
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' Maps a .NET type name, as given by Type.ToString, to a Jet DDL type word. The comparison
    ''' uses UCase on both sides, so case does not matter. For example, "System.Int16" gives "Short
    ''' Integer" and "SYSTEM.DECIMAL" gives "Decimal".
    ''' </summary>
    Public Function rettype(ByVal str1 As String) As String
        Select Case UCase(str1)
            Case UCase("system.String")
                ' Assigning to the function name sets its return value, and Exit Function returns
                ' it right away without reaching the fallback at the bottom.
                rettype = "Text"
                Exit Function
            Case UCase("system.Double")
                rettype = "Double"
                Exit Function
            Case UCase("system.DateTime")
                rettype = "Date"
                Exit Function
            Case UCase("system.Int32")
                rettype = "Integer"
                Exit Function
            Case UCase("system.Int16")
                rettype = "Short Integer"
                Exit Function
            Case UCase("system.Int64")
                rettype = "Long Integer"
                Exit Function
            Case UCase("system.Decimal")
                rettype = "Decimal"
                Exit Function
        End Select
        ' Any type not listed above, such as Boolean or Byte, gets Text. An empty string also gets
        ' Text.
        rettype = "Text"
    End Function
    ''' <summary>
    ''' Brings every file of one group up to its DataSet schema: MASTDATA covers seven files,
    ''' YEARDATA two and DEALDATA one. For each file it copies the template if the file is missing,
    ''' then opens it. For each DataSet table it creates the table if it is missing, or adds any
    ''' columns it lacks. It writes the log, creates Update09.txt and resets the connection at the
    ''' end.
    ''' </summary>
    Public Sub UpdateTable(ByVal DataType As String)
        ' Blocks the calling thread for one second before any other work, so the caller waits at
        ' least that long.
        Threading.Thread.Sleep(1000)
        ' The group name is logged first, which makes it the heading for the messages about
        ' creating tables and adding fields that follow.
        ReDim Preserve StrF(Lent)
        StrF(Lent) = DataType
        Lent += 1
        If UCase(DataType) = "MASTDATA" Then
            ' Starting from a blank connection means a connection left open by an earlier call is
            ' released before Notification.mdb is opened.
            reclose()
            ' A missing file is created as a copy of the empty template, so the loop below finds
            ' no tables and creates each one through CreateDatabase.
            If Dir(StrPath & "\Notification.mdb") = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\Notification.mdb")
            End If
            ' Closing a connection that was never opened does nothing in ADO.NET. The call is
            ' there so the connection string can be changed on any state.
            cn.Close()
            ' Unlike the other files in this method, Notification.mdb is opened with extra Jet
            ' security options in its connection string.
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\Notification.mdb;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            cn.Open()
            ' One pass per table in NDs. Labels 1 and 2 act as "next table" and "next column"
            ' jumps, so one problem table does not stop the others.
            For a As Integer = 0 To NDs.Tables.Count - 1

                Try

                    ' A fresh command for each table clears the text and state left by the
                    ' previous table. Its connection is the one opened for this file.
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        ' The probe only checks whether the query runs. ExecuteNonQuery on a
                        ' SELECT returns no rows here. Any failure, not only a missing table,
                        ' leads to the create branch below.
                        cmd.CommandText = "select * from " & NDs.Tables(a).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        ' This CreateDatabase call is in single-table mode and runs its CREATE
                        ' TABLE on the cmd just attached to this file. If that statement raises,
                        ' the exception escapes this inner Catch and reaches the outer Catch,
                        ' which shows message 101 and moves on to the next table.
                        CreateDatabase("MASTDATA", "SUB", NDs.Tables(a).TableName, "NOTIFICATION")
                        ' A table created just now already has every DataSet column, so the column
                        ' comparison is skipped.
                        GoTo 1
                    End Try
                    ' Reads the table back through cmd, which still holds the probe's SELECT, so
                    ' ds.Tables(0) shows the columns the file has now.
                    resetbin(NDs.Tables(a).TableName)

                    ' Columns are compared only when the counts differ. With DataSet columns A, B,
                    ' C and file columns A, B, column C is added. With file columns A, B, X, the
                    ' counts are equal and nothing changes. Columns that exist only in the file
                    ' are never removed.
                    If Not ds.Tables(0).Columns.Count = NDs.Tables(a).Columns.Count Then
                        For b As Integer = 0 To NDs.Tables(a).Columns.Count - 1
                            For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                ' A name found in the file jumps to label 2, which continues with
                                ' the next DataSet column without altering anything.
                                If NDs.Tables(a).Columns(b).ColumnName = ds.Tables(0).Columns(c).ColumnName Then GoTo 2
                            Next
                            ' Adds the missing column using the type rettype derives. If the ALTER
                            ' fails, the exception skips the rest of this table, and the outer
                            ' Catch shows message 101.
                            cmd.CommandText = "alter table " & NDs.Tables(a).TableName & " add [" & NDs.Tables(a).Columns(b).ColumnName & "] " & rettype(NDs.Tables(a).Columns(b).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = NDs.Tables(a).Columns(b).ColumnName & " Field Added in " & NDs.Tables(a).TableName & " Table"
                            Lent += 1
                            ' Existing rows get a starting value in the new column: 0 for Int32
                            ' and Double, an empty string for String, and the text shown for
                            ' DateTime. The statement runs right after the ALTER, so the new
                            ' column is never left without one of these values for long.
                            If UCase(NDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Int32") Or UCase(NDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Double") Then
                                cmd.CommandText = "update " & NDs.Tables(a).TableName & " set [" & NDs.Tables(a).Columns(b).ColumnName & "] = 0 "
                            ElseIf UCase(NDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.String") Then
                                cmd.CommandText = "update " & NDs.Tables(a).TableName & " set [" & NDs.Tables(a).Columns(b).ColumnName & "] = '' "
                            ElseIf UCase(NDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & NDs.Tables(a).TableName & " set [" & NDs.Tables(a).Columns(b).ColumnName & "] = Nothing"
                            End If
                            cmd.ExecuteNonQuery()
2:                      Next

                    End If
                Catch ex As Exception
                    ' The number identifies the file section that failed: 101 to 107 are the
                    ' MASTDATA files in order, 108 and 109 the YEARDATA files, and 110 the
                    ' DEALDATA file. Err.Description carries the exception message.
                    MsgBox("101" & vbNewLine & Err.Description)
                End Try
1:
            Next
            ' Releases Notification.mdb before Setup.mdb is opened. Every file section in this
            ' method starts the same way.
            reclose()
            If Dir(StrPath & "\Setup.mdb") = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\Setup.mdb")
            End If
            cn.Close()
            ' Setup.mdb opens without the extra options used for Notification.mdb.
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\Setup.mdb"
            cn.Open()
            ' The same create-or-extend pass as for Notification, run against SDs. Errors show
            ' message 102, and labels 3 and 4 skip to the next table and next column.
            For a As Integer = 0 To SDs.Tables.Count - 1

                Try

                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & SDs.Tables(a).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception

                        ' DBName "SETUP" selects the SDs branch in CreateDatabase.
                        CreateDatabase("MASTDATA", "SUB", SDs.Tables(a).TableName, "SETUP")
                        GoTo 3
                    End Try
                    resetbin(SDs.Tables(a).TableName)

                    If Not ds.Tables(0).Columns.Count = SDs.Tables(a).Columns.Count Then
                        For b As Integer = 0 To SDs.Tables(a).Columns.Count - 1
                            For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If SDs.Tables(a).Columns(b).ColumnName = ds.Tables(0).Columns(c).ColumnName Then GoTo 4
                            Next
                            cmd.CommandText = "alter table " & SDs.Tables(a).TableName & " add [" & SDs.Tables(a).Columns(b).ColumnName & "] " & rettype(SDs.Tables(a).Columns(b).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = SDs.Tables(a).Columns(b).ColumnName & " Field Added in " & SDs.Tables(a).TableName & " Table"
                            Lent += 1
                            If UCase(SDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Int32") Or UCase(SDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Double") Then
                                cmd.CommandText = "update " & SDs.Tables(a).TableName & " set [" & SDs.Tables(a).Columns(b).ColumnName & "] = 0 "
                            ElseIf UCase(SDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.String") Then
                                cmd.CommandText = "update " & SDs.Tables(a).TableName & " set [" & SDs.Tables(a).Columns(b).ColumnName & "] = '' "
                            ElseIf UCase(SDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & SDs.Tables(a).TableName & " set [" & SDs.Tables(a).Columns(b).ColumnName & "] = Nothing"
                            End If
                            cmd.ExecuteNonQuery()
4:                      Next

                    End If
                Catch ex As Exception
                    MsgBox("102" & vbNewLine & Err.Description)
                End Try
3:
            Next
            reclose()
            If Dir(StrPath & "\bank_master.mdb") = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\bank_master.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\bank_master.mdb"
            cn.Open()
            ' Bank master pass against BDs. DBName is lower case here and matched after UCase, and
            ' errors show message 103.
            For a As Integer = 0 To BDs.Tables.Count - 1

                Try

                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & BDs.Tables(a).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception

                        CreateDatabase("MASTDATA", "SUB", BDs.Tables(a).TableName, "bank_master")
                        GoTo 5
                    End Try
                    resetbin(BDs.Tables(a).TableName)

                    If Not ds.Tables(0).Columns.Count = BDs.Tables(a).Columns.Count Then
                        For b As Integer = 0 To BDs.Tables(a).Columns.Count - 1
                            For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If BDs.Tables(a).Columns(b).ColumnName = ds.Tables(0).Columns(c).ColumnName Then GoTo 6
                            Next
                            cmd.CommandText = "alter table " & BDs.Tables(a).TableName & " add [" & BDs.Tables(a).Columns(b).ColumnName & "] " & rettype(BDs.Tables(a).Columns(b).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = BDs.Tables(a).Columns(b).ColumnName & " Field Added in " & BDs.Tables(a).TableName & " Table"
                            Lent += 1
                            If UCase(BDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Int32") Or UCase(BDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Double") Then
                                cmd.CommandText = "update " & BDs.Tables(a).TableName & " set [" & BDs.Tables(a).Columns(b).ColumnName & "] = 0 "
                            ElseIf UCase(BDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.String") Then
                                cmd.CommandText = "update " & BDs.Tables(a).TableName & " set [" & BDs.Tables(a).Columns(b).ColumnName & "] = '' "
                            ElseIf UCase(BDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & BDs.Tables(a).TableName & " set [" & BDs.Tables(a).Columns(b).ColumnName & "] = Nothing"
                            End If
                            cmd.ExecuteNonQuery()
6:                      Next

                    End If
                Catch ex As Exception
                    MsgBox("103" & vbNewLine & Err.Description)
                End Try
5:
            Next
            reclose()
            If Dir(StrPath & "\city_master.mdb") = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\city_master.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\city_master.mdb"
            cn.Open()
            ' City master pass against CDs, with errors shown as message 104 and labels 7 and 8
            ' for skipping.
            For a As Integer = 0 To CDs.Tables.Count - 1

                Try

                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & CDs.Tables(a).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception

                        CreateDatabase("MASTDATA", "SUB", CDs.Tables(a).TableName, "city_master")
                        GoTo 7
                    End Try
                    resetbin(CDs.Tables(a).TableName)

                    If Not ds.Tables(0).Columns.Count = CDs.Tables(a).Columns.Count Then
                        For b As Integer = 0 To CDs.Tables(a).Columns.Count - 1
                            For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If CDs.Tables(a).Columns(b).ColumnName = ds.Tables(0).Columns(c).ColumnName Then GoTo 8
                            Next
                            cmd.CommandText = "alter table " & CDs.Tables(a).TableName & " add [" & CDs.Tables(a).Columns(b).ColumnName & "] " & rettype(CDs.Tables(a).Columns(b).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = CDs.Tables(a).Columns(b).ColumnName & " Field Added in " & CDs.Tables(a).TableName & " Table"
                            Lent += 1
                            If UCase(CDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Int32") Or UCase(CDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Double") Then
                                cmd.CommandText = "update " & CDs.Tables(a).TableName & " set [" & CDs.Tables(a).Columns(b).ColumnName & "] = 0 "
                            ElseIf UCase(CDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.String") Then
                                cmd.CommandText = "update " & CDs.Tables(a).TableName & " set [" & CDs.Tables(a).Columns(b).ColumnName & "] = '' "
                            ElseIf UCase(CDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & CDs.Tables(a).TableName & " set [" & CDs.Tables(a).Columns(b).ColumnName & "] = Nothing"
                            End If
                            cmd.ExecuteNonQuery()
8:                      Next

                    End If
                Catch ex As Exception
                    MsgBox("104" & vbNewLine & Err.Description)
                End Try
7:
            Next
            reclose()
            If Dir(StrPath & "\application.mdb") = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\application.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\application.mdb"
            cn.Open()
            ' Application pass against AppDs, with errors shown as message 105.
            For a As Integer = 0 To AppDs.Tables.Count - 1

                Try

                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & AppDs.Tables(a).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception

                        CreateDatabase("MASTDATA", "SUB", AppDs.Tables(a).TableName, "application")
                        GoTo 9
                    End Try
                    resetbin(AppDs.Tables(a).TableName)

                    If Not ds.Tables(0).Columns.Count = AppDs.Tables(a).Columns.Count Then
                        For b As Integer = 0 To AppDs.Tables(a).Columns.Count - 1
                            For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If AppDs.Tables(a).Columns(b).ColumnName = ds.Tables(0).Columns(c).ColumnName Then GoTo 10
                            Next
                            cmd.CommandText = "alter table " & AppDs.Tables(a).TableName & " add [" & AppDs.Tables(a).Columns(b).ColumnName & "] " & rettype(AppDs.Tables(a).Columns(b).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = AppDs.Tables(a).Columns(b).ColumnName & " Field Added in " & AppDs.Tables(a).TableName & " Table"
                            Lent += 1
                            If UCase(AppDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Int32") Or UCase(AppDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Double") Then
                                cmd.CommandText = "update " & AppDs.Tables(a).TableName & " set [" & AppDs.Tables(a).Columns(b).ColumnName & "] = 0 "
                            ElseIf UCase(AppDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.String") Then
                                cmd.CommandText = "update " & AppDs.Tables(a).TableName & " set [" & AppDs.Tables(a).Columns(b).ColumnName & "] = '' "
                            ElseIf UCase(AppDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & AppDs.Tables(a).TableName & " set [" & AppDs.Tables(a).Columns(b).ColumnName & "] = Nothing"
                            End If
                            ' In this section a failing default-fill update is ignored, so the
                            ' loop continues with the next missing column. A failing ALTER still
                            ' goes to message 105.
                            Try
                                cmd.ExecuteNonQuery()
                            Catch ex As Exception
                            End Try
10:                     Next

                    End If
                Catch ex As Exception
                    MsgBox("105" & vbNewLine & Err.Description)
                End Try
9:
            Next
            reclose()
            If Dir(StrPath & "\FileMaster.mdb") = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\FileMaster.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\FileMaster.mdb"
            cn.Open()
            ' FileMaster pass against FDs, with errors shown as message 106. The file name here
            ' has the same spelling as in CreateDatabase.
            For a As Integer = 0 To FDs.Tables.Count - 1

                Try

                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & FDs.Tables(a).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception

                        CreateDatabase("MASTDATA", "SUB", FDs.Tables(a).TableName, "FileMaster")
                        GoTo 11
                    End Try
                    resetbin(FDs.Tables(a).TableName)

                    If Not ds.Tables(0).Columns.Count = FDs.Tables(a).Columns.Count Then
                        For b As Integer = 0 To FDs.Tables(a).Columns.Count - 1
                            For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If FDs.Tables(a).Columns(b).ColumnName = ds.Tables(0).Columns(c).ColumnName Then GoTo 12
                            Next
                            cmd.CommandText = "alter table " & FDs.Tables(a).TableName & " add [" & FDs.Tables(a).Columns(b).ColumnName & "] " & rettype(FDs.Tables(a).Columns(b).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = FDs.Tables(a).Columns(b).ColumnName & " Field Added in " & FDs.Tables(a).TableName & " Table"
                            Lent += 1
                            If UCase(FDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Int32") Or UCase(FDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Double") Then
                                cmd.CommandText = "update " & FDs.Tables(a).TableName & " set [" & FDs.Tables(a).Columns(b).ColumnName & "] = 0 "
                            ElseIf UCase(FDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.String") Then
                                cmd.CommandText = "update " & FDs.Tables(a).TableName & " set [" & FDs.Tables(a).Columns(b).ColumnName & "] = '' "
                            ElseIf UCase(FDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & FDs.Tables(a).TableName & " set [" & FDs.Tables(a).Columns(b).ColumnName & "] = Nothing"
                            End If
                            cmd.ExecuteNonQuery()
12:                     Next

                    End If
                Catch ex As Exception
                    MsgBox("106" & vbNewLine & Err.Description)
                End Try
11:
            Next
            reclose()
            If Dir(StrPath & "\lettermaster.mdb") = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\lettermaster.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\lettermaster.mdb"
            cn.Open()
            ' Letter master pass against LDs, with errors shown as message 107. It is the last
            ' MASTDATA file, and the log is written after the If block ends.
            For a As Integer = 0 To LDs.Tables.Count - 1

                Try

                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & LDs.Tables(a).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception

                        CreateDatabase("MASTDATA", "SUB", LDs.Tables(a).TableName, "lettermaster")
                        GoTo 13
                    End Try
                    resetbin(LDs.Tables(a).TableName)

                    If Not ds.Tables(0).Columns.Count = LDs.Tables(a).Columns.Count Then
                        For b As Integer = 0 To LDs.Tables(a).Columns.Count - 1
                            For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If LDs.Tables(a).Columns(b).ColumnName = ds.Tables(0).Columns(c).ColumnName Then GoTo 14
                            Next
                            cmd.CommandText = "alter table " & LDs.Tables(a).TableName & " add [" & LDs.Tables(a).Columns(b).ColumnName & "] " & rettype(LDs.Tables(a).Columns(b).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = LDs.Tables(a).Columns(b).ColumnName & " Field Added in " & LDs.Tables(a).TableName & " Table"
                            Lent += 1
                            If UCase(LDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Int32") Or UCase(LDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Double") Then
                                cmd.CommandText = "update " & LDs.Tables(a).TableName & " set [" & LDs.Tables(a).Columns(b).ColumnName & "] = 0 "
                            ElseIf UCase(LDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.String") Then
                                cmd.CommandText = "update " & LDs.Tables(a).TableName & " set [" & LDs.Tables(a).Columns(b).ColumnName & "] = '' "
                            ElseIf UCase(LDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & LDs.Tables(a).TableName & " set [" & LDs.Tables(a).Columns(b).ColumnName & "] = Nothing"
                            End If
                            cmd.ExecuteNonQuery()
14:                     Next

                    End If
                Catch ex As Exception
                    MsgBox("107" & vbNewLine & Err.Description)
                End Try
13:
            Next
        ElseIf UCase(DataType) = "YEARDATA" Then
            ' YEARDATA checks assesses.mdb and then commodity_master.mdb with the same
            ' create-or-extend pass. Both use the YEARDATA branch of CreateDatabase, and DBName
            ' decides which DataSet supplies the schema there.
            reclose()
            If Dir(StrPath & "\assesses.mdb") = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\assesses.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\assesses.mdb"
            cn.Open()
            For a As Integer = 0 To Ads.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & Ads.Tables(a).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        ' DBName "assesses" upper-cases to ASSESSES, which selects Ads in
                        ' CreateDatabase.
                        CreateDatabase("YEARDATA", "SUB", Ads.Tables(a).TableName, "assesses")
                        GoTo 15
                    End Try
                    resetbin(Ads.Tables(a).TableName)

                    If Not ds.Tables(0).Columns.Count = Ads.Tables(a).Columns.Count Then
                        For b As Integer = 0 To Ads.Tables(a).Columns.Count - 1
                            For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If Ads.Tables(a).Columns(b).ColumnName = ds.Tables(0).Columns(c).ColumnName Then GoTo 16
                            Next
                            cmd.CommandText = "alter table " & Ads.Tables(a).TableName & " add [" & Ads.Tables(a).Columns(b).ColumnName & "] " & rettype(Ads.Tables(a).Columns(b).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = Ads.Tables(a).Columns(b).ColumnName & " Field Added in " & Ads.Tables(a).TableName & " Table"
                            Lent += 1
                            If UCase(Ads.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Int32") Or UCase(Ads.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Double") Then
                                cmd.CommandText = "update " & Ads.Tables(a).TableName & " set [" & Ads.Tables(a).Columns(b).ColumnName & "] = 0 "
                            ElseIf UCase(Ads.Tables(a).Columns(b).DataType.ToString()) = UCase("system.String") Then
                                cmd.CommandText = "update " & Ads.Tables(a).TableName & " set [" & Ads.Tables(a).Columns(b).ColumnName & "] = '' "
                            ElseIf UCase(Ads.Tables(a).Columns(b).DataType.ToString()) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & Ads.Tables(a).TableName & " set [" & Ads.Tables(a).Columns(b).ColumnName & "] = Nothing"
                            End If
                            ' As in the Application section, a failed default-fill update for an
                            ' added column is ignored here. The ALTER itself still goes to message
                            ' 108 if it fails.
                            Try
                                cmd.ExecuteNonQuery()
                            Catch ex As Exception
                            End Try
16:                     Next

                    End If
                Catch ex As Exception
                    MsgBox("108" & vbNewLine & Err.Description)
                End Try
15:
            Next
            reclose()
            If Dir(StrPath & "\commodity_master.mdb") = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\commodity_master.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\commodity_master.mdb"
            cn.Open()
            ' Commodity pass against CommMastDs. Its DBName does not match ASSESSES, so
            ' CreateDatabase uses CommMastDs. Errors show message 109.
            For a As Integer = 0 To CommMastDs.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & CommMastDs.Tables(a).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        CreateDatabase("YEARDATA", "SUB", CommMastDs.Tables(a).TableName, "commodity_master")
                        GoTo 17
                    End Try
                    resetbin(CommMastDs.Tables(a).TableName)

                    If Not ds.Tables(0).Columns.Count = CommMastDs.Tables(a).Columns.Count Then
                        For b As Integer = 0 To CommMastDs.Tables(a).Columns.Count - 1
                            For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If CommMastDs.Tables(a).Columns(b).ColumnName = ds.Tables(0).Columns(c).ColumnName Then GoTo 18
                            Next
                            cmd.CommandText = "alter table " & CommMastDs.Tables(a).TableName & " add [" & CommMastDs.Tables(a).Columns(b).ColumnName & "] " & rettype(CommMastDs.Tables(a).Columns(b).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            StrF(Lent) = CommMastDs.Tables(a).Columns(b).ColumnName & " Field Added in " & CommMastDs.Tables(a).TableName & " Table"
                            Lent += 1
                            If UCase(CommMastDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Int32") Or UCase(CommMastDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.Double") Then
                                cmd.CommandText = "update " & CommMastDs.Tables(a).TableName & " set [" & CommMastDs.Tables(a).Columns(b).ColumnName & "] = 0 "
                            ElseIf UCase(CommMastDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.String") Then
                                cmd.CommandText = "update " & CommMastDs.Tables(a).TableName & " set [" & CommMastDs.Tables(a).Columns(b).ColumnName & "] = '' "
                            ElseIf UCase(CommMastDs.Tables(a).Columns(b).DataType.ToString()) = UCase("system.DateTime") Then
                                cmd.CommandText = "update " & CommMastDs.Tables(a).TableName & " set [" & CommMastDs.Tables(a).Columns(b).ColumnName & "] = Nothing"
                            End If
                            cmd.ExecuteNonQuery()
18:                     Next

                    End If
                Catch ex As Exception
                    MsgBox("109" & vbNewLine & Err.Description)
                End Try
17:
            Next

        ElseIf UCase(DataType) = "DEALDATA" Then
            ' DEALDATA runs the pass once, for assesses_master.mdb against dealds.
            ' CreateDatabase's DEALDATA branch ignores DBName.
            reclose()
            If Dir(StrPath & "\assesses_master.mdb") = "" Then
                My.Computer.FileSystem.CopyFile(StrDataDir & "\db1.mdb", StrPath & "\assesses_master.mdb")
            End If
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrPath & "\assesses_master.mdb"
            cn.Open()
            For a As Integer = 0 To dealds.Tables.Count - 1
                Try
                    cmd.Dispose()
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    Try
                        cmd.CommandText = "select * from " & dealds.Tables(a).TableName
                        cmd.ExecuteNonQuery()
                    Catch ex As Exception
                        CreateDatabase("DEALDATA", "SUB", dealds.Tables(a).TableName, "assesses_master")
                        GoTo 19
                    End Try
                    resetbin(dealds.Tables(a).TableName)

                    If Not ds.Tables(0).Columns.Count = dealds.Tables(a).Columns.Count Then
                        For b As Integer = 0 To dealds.Tables(a).Columns.Count - 1
                            For c As Integer = 0 To ds.Tables(0).Columns.Count - 1
                                If dealds.Tables(a).Columns(b).ColumnName = ds.Tables(0).Columns(c).ColumnName Then GoTo 20
                            Next
                            cmd.CommandText = "alter table " & dealds.Tables(a).TableName & " add [" & dealds.Tables(a).Columns(b).ColumnName & "] " & rettype(dealds.Tables(a).Columns(b).DataType.ToString) & ""
                            cmd.ExecuteNonQuery()
                            ReDim Preserve StrF(Lent)
                            ' This log line also records the column's .NET type name, such as
                            ' System.Double, which the other sections leave out.
                            StrF(Lent) = dealds.Tables(a).Columns(b).ColumnName & " Field - Type " & dealds.Tables(a).Columns(b).DataType.ToString & " Added in " & dealds.Tables(a).TableName & " Table"
                            Lent += 1
                            ' Int32 and Double are handled in separate branches here, and both
                            ' fill existing rows with 0.
                            If UCase(dealds.Tables(a).Columns(b).DataType.ToString()) = UCase("System.Int32") Then
                                cmd.CommandText = "update " & dealds.Tables(a).TableName & " set [" & dealds.Tables(a).Columns(b).ColumnName & "] = 0"
                            ElseIf UCase(dealds.Tables(a).Columns(b).DataType.ToString()) = UCase("System.Double") Then
                                cmd.CommandText = "update " & dealds.Tables(a).TableName & " set [" & dealds.Tables(a).Columns(b).ColumnName & "] = 0"
                            ElseIf UCase(dealds.Tables(a).Columns(b).DataType.ToString()) = UCase("System.String") Then
                                cmd.CommandText = "update " & dealds.Tables(a).TableName & " set [" & dealds.Tables(a).Columns(b).ColumnName & "] = '' "
                            ElseIf UCase(dealds.Tables(a).Columns(b).DataType.ToString()) = UCase("System.DateTime") Then
                                ' DateTime columns get a fixed date literal. The & operator turns
                                ' it into text in the current culture's date format, and that text
                                ' is placed in the SQL without quotes.
                                cmd.CommandText = "update " & dealds.Tables(a).TableName & " set [" & dealds.Tables(a).Columns(b).ColumnName & "] = " & #1/1/2006#
                            End If
                            cmd.ExecuteNonQuery()
20:                     Next
                    End If
                Catch ex As Exception
                    MsgBox("110" & vbNewLine & Err.Description)
                End Try
19:
            Next
        End If
        ' Runs after any group, including an unrecognised one, and rewrites Update.log with
        ' everything in StrF. At minimum that is the DataType line added at the start of this
        ' call.
        If Not StrF Is Nothing Then File.WriteAllLines(StrPath & "\Update.log", StrF)
        ' File.Create makes an empty Update09.txt, or empties an existing one. It returns an open
        ' stream, and disposing it at once keeps the file from staying locked.
        File.Create(StrPath & "\Update09.txt").Dispose()
        ' Leaves the instance with a blank connection and command, so the last database file is no
        ' longer held open.
        reclose()
    End Sub

End Class
