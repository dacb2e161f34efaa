' Builds the Access data files with Database.DataDef.UpdateTable in a fresh temporary folder, then
' opens them over Jet OLE DB to check their tables, column order, column types and the values
' given to rows in columns that an update adds. NewDataFolder lays out the folders, Update
' configures and runs one update kind with a time limit, and Table, Columns and Run read or change
' a file directly. The later tests reshape tables into older forms with Run and then update again,
' so each test depends on its steps running in order.
Imports System.Data.OleDb
Imports System.IO
Imports System.Threading.Tasks
Imports Xunit

' Database.DataDef.UpdateTable as MelviZa runs it (StartFrm: MASTDATA in data, YEARDATA in data\<yr>;
' Assesses: DEALDATA in data\<yr>\<dealer id>), on a data folder that holds only the empty db1.mdb.
Public Class DatabaseTests

    ''' <summary>
    ''' Each call makes a new GUID-named folder, so tests share no files; data\2024\7 matches the
    ''' year "2024" and the dealer folder "7" that the tests pass, and db1.mdb is written as a
    ''' zero-byte file.
    ''' </summary>
    Private Shared Function NewDataFolder() As String
        Dim root = Path.Combine(Path.GetTempPath(), "db" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "data", "2024", "7"))
        File.WriteAllBytes(Path.Combine(root, "db1.mdb"), New Byte() {})
        Return root
    End Function

    ''' <summary>
    ''' StrPath is root and folder joined as text, so folder must begin with a backslash; for
    ''' example, "\data\2024" gives the year folder under root.
    ''' </summary>
    Private Shared Sub Update(root As String, kind As String, folder As String)
        Dim dbcl As New Database.DataDef
        dbcl.StrDataDir = root
        dbcl.StrPath = root & folder
        dbcl.yr = "2024"
        dbcl.Lent = 0
        ' A failing statement ends in a message box, which would wait for a click.
        Dim run = Task.Run(Sub() dbcl.UpdateTable(kind))
        ' Wait returns False after 60 seconds if UpdateTable is still running, so the test fails
        ' instead of hanging; the worker task itself is not stopped.
        Assert.True(run.Wait(60000), kind & ": UpdateTable did not finish (an error message is showing)")
    End Sub

    Private Shared Function Connect(file As String) As OleDbConnection
        ' The Jet 4.0 OLE DB provider is only available to 32-bit processes on Windows, so these
        ' tests need such a process.
        Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & file)
        con.Open()
        Return con
    End Function

    Private Shared Function Table(file As String, name As String) As DataTable
        Using con = Connect(file)
            Dim t As New DataTable
            ' "select *" returns the columns in the table's stored order, which Columns relies on
            ' when the tests compare whole column lists or pick one by index.
            Call New OleDbDataAdapter("select * from " & name, con).Fill(t)
            Return t
        End Using
    End Function

    Private Shared Function Columns(file As String, name As String) As String()
        Return Table(file, name).Columns.Cast(Of DataColumn)().Select(Function(c) c.ColumnName).ToArray()
    End Function

    Private Shared Sub Run(file As String, sql As String, ParamArray values() As Object)
        Using con = Connect(file)
            Dim cmd As New OleDbCommand(sql, con)
            For Each v In values
                ' OLE DB binds "?" placeholders by position, so the names p0, p1, … carry no
                ' meaning; values must be passed in the same order as the placeholders.
                cmd.Parameters.AddWithValue("p" & cmd.Parameters.Count, v)
            Next
            cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Runs the three update kinds into their own folders, then checks exact column lists where the
    ''' order matters and only the presence of a column elsewhere.
    ''' </summary>
    <Fact>
    Public Sub UpdateTableBuildsEveryDataFileFromTheTypedDataSets()
        Dim root = NewDataFolder()
        Update(root, "MASTDATA", "\data")
        Update(root, "YEARDATA", "\data\2024")
        Update(root, "DEALDATA", "\data\2024\7")

        Dim data = root & "\data\"
        Assert.Equal({"TabId", "Name", "RAdd1", "RAdd2", "RAdd3", "Rarea", "Rcity", "Rpin", "Rstate", "Rphone", "Remail", "Mobile", "Oemail", "BookType"}, Columns(data & "Masters.mdb", "MYBOOK"))
        Assert.Contains("FileType", Columns(data & "Notification.mdb", "CirEntry"))
        ' Frmweblib inserts two values into favourite; ImpFile reads ImpOpt.
        Assert.Equal({"Site", "folder"}, Columns(data & "Setup.mdb", "Favourite"))
        Assert.Equal({"Id", "DataTy", "Nm", "FromPos", "LenFld", "ColNo", "ColName", "StrPnt", "EndPnt"}, Columns(data & "Setup.mdb", "ImpOpt"))
        Assert.Equal(40, Columns(data & "Setup.mdb", "setpath").Length)
        Assert.Contains("user", Columns(data & "Setup.mdb", "workdone"))
        Assert.Equal({"BSRCode", "Bank_name", "Branch_name", "add", "bankid"}, Columns(data & "Bank_Master.mdb", "bank_master"))
        Assert.Contains("cityid", Columns(data & "City_Master.mdb", "city_master"))
        Assert.Contains("Reas2", Columns(data & "Application.mdb", "App601"))

        Dim year = data & "2024\"
        Assert.Contains("Alias", Columns(year & "Assesses.mdb", "macros"))
        Assert.Equal(230, Columns(year & "Assesses.mdb", "paiddet").Length)
        Assert.Contains("comdesc", Columns(year & "commodity_master.mdb", "commodity_master"))

        Dim deal = year & "7\Assesses_master.mdb"
        ' The return printers read commodities by position: 1 description, 3 HSN code, 4 percentage.
        Assert.Equal({"comid", "ComPrn", "Assessesid", "hsncode", "perc", "id", "spoptn", "AddPerc"}, Columns(deal, "commodities"))
        Assert.Equal({"challanid", "assessesid", "fromdate", "todate", "taxsec13", "purchtax", "lumptax", "taxdeduc", "penalty", "interest", "deposits", "cost", "composition", "total", "payment", "date", "challanno", "bankname", "branchname", "monthid", "surcharge", "fees", "retdate", "chalduedt"}, Columns(deal, "challan"))
        ' The index pins the position: "et3" must be the 21st column of detsp, just as "19" must
        ' be the 19th column of stock.
        Assert.Equal("et3", Columns(deal, "detsp")(20))
        Assert.Equal("ApplNm", Columns(deal, "Employer")(0))
        Assert.Equal("state", Columns(deal, "customer")(9))
        Assert.Contains("3Bid", Columns(deal, "ret3B"))
        Assert.Equal("19", Columns(deal, "stock")(18))
        ' The DataType check makes sure retdate is created as a date column and not as text.
        Assert.Equal(GetType(DateTime), Table(deal, "challan").Columns("retdate").DataType)

        ' MelviZa runs each update only while its marker file (Module1.UpDtFileName) is missing.
        For Each folder In {data, year, year & "7\"}
            ' The paths end in backslashes; swapping them for forward slashes, which Windows also
            ' accepts as separators, gives each folder in a form GetFiles can list.
            Assert.Contains("update21.txt", Directory.GetFiles(folder.Replace("\", "/")).Select(Function(f) Path.GetFileName(f)))
        Next
    End Sub

    ''' <summary>
    ''' Runs UpdateTable again with the first run's marker files still in place, after setpath and
    ''' challan have been cut down to one or two columns holding one row.
    ''' </summary>
    <Fact>
    Public Sub ASecondUpdateAddsTheColumnsAFileLacksAndFillsTheOldRows()
        Dim root = NewDataFolder()
        Update(root, "MASTDATA", "\data")
        Update(root, "DEALDATA", "\data\2024\7")
        Dim setup = root & "\data\Setup.mdb"
        Dim deal = root & "\data\2024\7\Assesses_master.mdb"
        ' Dropping and recreating a table is how the test imitates a file written by an earlier
        ' version that lacks most columns.
        Run(setup, "drop table setpath")
        Run(setup, "create table setpath ([Email] Text)")
        Run(setup, "insert into setpath ([Email]) values (?)", "a@b.c")
        Run(deal, "drop table challan")
        Run(deal, "create table challan ([challanid] Text, [assessesid] Text)")
        Run(deal, "insert into challan ([challanid], [assessesid]) values (?, ?)", "1", "7")

        Update(root, "MASTDATA", "\data")
        Update(root, "DEALDATA", "\data\2024\7")

        Dim setpath = Table(setup, "setpath")
        ' Afterwards setpath must have all 40 columns and Email must keep its value. In the added
        ' columns the old row gets 0 in number columns and "" in text columns, but Jandate stays
        ' null.
        Assert.Equal(40, setpath.Columns.Count)
        Assert.Equal("a@b.c", setpath.Rows(0)("Email"))
        Assert.Equal(0.0, setpath.Rows(0)("dlength"))
        Assert.Equal("", setpath.Rows(0)("dpchar"))
        Assert.True(IsDBNull(setpath.Rows(0)("Jandate")))

        Dim challan = Table(deal, "challan")
        ' In challan the old row keeps assessesid "7" and gets 0 for total and monthid, "" for
        ' bankname and a fixed date for chalduedt.
        Assert.Equal(24, challan.Columns.Count)
        Assert.Equal("7", challan.Rows(0)("assessesid"))
        Assert.Equal(0.0, challan.Rows(0)("total"))
        Assert.Equal(0, challan.Rows(0)("monthid"))
        Assert.Equal("", challan.Rows(0)("bankname"))
        Assert.Equal(#1/1/2006#, challan.Rows(0)("chalduedt"))
    End Sub

    ' A folder made before OGSTAXCRDT, purchase's btype and commodity_master's ATax gets them when MelviZa
    ' updates it again (its marker, update09.txt then, is not the one it looks for now); a second run keeps them.
    <Fact>
    Public Sub AnOlderFolderGetsTheTablesAndColumnsTheCodeReadsBesideTheDataSets()
        ' Builds the year and dealer files, then removes ATax from commodity_master, btype from
        ' purchase and the whole OGSTAXCRDT table, each reshaped table holding one row.
        Dim root = NewDataFolder()
        Update(root, "YEARDATA", "\data\2024")
        Update(root, "DEALDATA", "\data\2024\7")
        Dim comm = root & "\data\2024\commodity_master.mdb"
        Dim deal = root & "\data\2024\7\Assesses_master.mdb"
        Run(comm, "drop table commodity_master")
        Run(comm, "create table commodity_master ([comid] Double,[Hsncode] Text,[comdesc] Text,[percent] Double,[depid] Text,[schno] Integer)")
        Run(comm, "insert into commodity_master values (?,?,?,?,?,?)", 1, "", "RICE", 4, "", 0)
        Run(deal, "drop table OGSTAXCRDT")
        Run(deal, "drop table purchase")
        Run(deal, "create table purchase ([assessesid] Text,[saleid] Text,[invno] Text)")
        Run(deal, "insert into purchase values (?,?,?)", "7", "1", "B-1")

        Update(root, "YEARDATA", "\data\2024")
        Update(root, "DEALDATA", "\data\2024\7")
        ' The old rows must now read 0 in the added ATax and btype columns, and OGSTAXCRDT must
        ' exist again with its columns.
        Assert.Equal(0.0, Table(comm, "commodity_master").Rows(0)("ATax"))
        Assert.Equal(0, Table(deal, "purchase").Rows(0)("btype"))
        Assert.Contains("NETCRDTRED", Columns(deal, "OGSTAXCRDT"))
        ' B-2 is inserted without btype and B-1 is then set to 1, so the third update must keep 1
        ' and give 0 to B-2. CInt would throw on a null, and the expected {1, 0} also assumes rows
        ' come back in insert order.
        Run(deal, "insert into purchase ([invno]) values (?)", "B-2")
        Run(deal, "update purchase set [btype] = 1 where [invno] = ?", "B-1")
        Update(root, "DEALDATA", "\data\2024\7")
        Assert.Equal({1, 0}, Table(deal, "purchase").Rows.Cast(Of DataRow)().Select(Function(r) CInt(r("btype"))).ToArray())
    End Sub
End Class
