' Brings data files' table layouts into line with a definition database. For a given level, the
' definition file lists databases (db), their tables (table1) and their fields (field1). Each
' listed data file is created from blank.mdb if it is absent, missing tables are created, and
' missing columns are added and filled. CheckDatabase is the entry point: it writes a marker file
' so the pass runs once per folder, then calls CreateUpdateDB. CreateUpdateDB opens the definition
' file on Con and, for each listed database, calls SelectDb to open the target file on MyDBcon.
' GetCount reads through Con, so Con must be open first, and mapDbType leaves its result in DTYPE
' for the next statement built.
Imports System.IO
Imports System.Data.OleDb

Module CreateDB

    ''' <summary>
    ''' Connection to the definition file, opened by CreateUpdateDB; GetCount and SelectDb query
    ''' through it, so they work only while it is open.
    ''' </summary>
    Private Con As OleDbConnection
    Private Cmd As OleDbCommand
    Private Dr As OleDbDataReader
    ''' <summary>
    ''' Connection to the data file currently being brought up to date; SelectDb replaces it for
    ''' each listed database and CreateUpdateDB closes it at the end.
    ''' </summary>
    Private MyDBcon As OleDbConnection
    ''' <summary>
    ''' Holds the Jet type name produced by mapDbType; the DDL strings built right after each call
    ''' read it.
    ''' </summary>
    Private DTYPE As String = ""
    Public MultiAllowed As Boolean = True
    Public IsDropBox As Boolean = False
    ''' <summary>
    ''' Marker file name; its presence in the level's folder makes CheckDatabase skip the whole
    ''' update.
    ''' </summary>
    Private UpDtFileNm As String = "updatB03.txt"
    Public GstSrNo As String = ""

    ''' <summary>
    ''' Maps a definition type name, already upper-cased by callers, to a Jet DDL type: INTEGER and
    ''' DOUBLE give NUMBER, and BOOLEAN gives YESNO. A name not listed here leaves DTYPE at the
    ''' value from the previous field.
    ''' </summary>
    Sub mapDbType(ByVal dbtype As String)
        If (dbtype = "INTEGER") Or (dbtype = "DOUBLE") Then
            DTYPE = "NUMBER"
        ElseIf dbtype = "TEXT" Then
            DTYPE = "TEXT"
        ElseIf (dbtype = "DATETIME") Then
            DTYPE = "DATETIME"
        ElseIf (dbtype = "BOOLEAN") Then
            DTYPE = "YESNO"
        End If
    End Sub

    ''' <summary>
    ''' Runs a count query on Con and returns the first column of the first row. On any failure it
    ''' shows a message and the function returns its default of 0, which callers treat as an empty
    ''' list.
    ''' </summary>
    Function GetCount(ByVal Str As String) As Integer

        Dim cm As New OleDbCommand(Str, Con)
        Try
            Dim rdr As OleDbDataReader = cm.ExecuteReader
            rdr.Read()
            GetCount = rdr(0)
        Catch
            MsgBox("ERR/CREATEDB/001" & vbCrLf & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Function


    ''' <summary>
    ''' Looks up the file name of database DbId at level Levelid, makes sure the file exists by
    ''' copying blank.mdb, and opens MyDBcon on it. Level 1 files live under EXEPATH with an empty
    ''' password; level 2 files live under DATAPATH.
    ''' </summary>
    Private Sub SelectDb(ByVal Levelid As Integer, ByVal DbId As Integer)
        Try
            Cmd = New OleDbCommand(" SELECT d.dbname FROM level1 l1,db d WHERE l1.lid = d.lid and l1.lid=" & Levelid & " and d.dbid=" & DbId, Con)
            Dr = Cmd.ExecuteReader
            Dr.Read()

            ' blank.mdb is reset to Normal attributes before any copy, because File.Copy gives the
            ' new file the source's attributes and the data files must be writable.
            If My.Computer.FileSystem.FileExists(eSUPPORTPATH & "\blank.mdb") Then My.Computer.FileSystem.GetFileInfo(eSUPPORTPATH & "\blank.mdb").Attributes = FileAttributes.Normal

            If Not IsDBNull(Dr(0)) Then
                If Levelid = 1 Then
                    If Not File.Exists(EXEPATH & "\" & Dr(0).ToString) Then
                        File.Copy(eSUPPORTPATH & "\blank.mdb", EXEPATH & "\" & Dr(0).ToString)
                    End If
                    ' A level 1 file is always opened with an empty password, whatever its name.
                    MyDBcon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & EXEPATH & "\" & Dr(0).ToString & ";Jet OLEDB:Database Password='';")
                ElseIf Levelid = 2 Then

                    ' A folder that has only just been created cannot hold the data file, so the
                    ' copy here needs no existence check.
                    If Not Directory.Exists(DATAPATH) Then
                        Directory.CreateDirectory(DATAPATH)
                        File.Copy(eSUPPORTPATH & "\blank.mdb", DATAPATH & "\" & Dr(0).ToString)
                    Else
                        If Not File.Exists(DATAPATH & "\" & Dr(0).ToString) Then
                            File.Copy(eSUPPORTPATH & "\blank.mdb", DATAPATH & "\" & Dr(0).ToString)
                        End If
                    End If
                    ' When SoftFlg equals EASYGST, the connection always targets GSMASTERS.MDB in
                    ' DATAPATH with MstrPswd, whatever name the lookup returned. Otherwise only a
                    ' file named MASTERS.MDB, in any letter case, gets MstrPswd.
                    If SoftFlg = EASYGST Then
                        MstrPswd = "<MASTER_DB_PASSWORD>"
                        MyDBcon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DATAPATH & "\GSMASTERS.MDB;Jet OLEDB:Database Password=" & MstrPswd & ";")
                    Else
                    MyDBcon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DATAPATH & "\" & Dr(0).ToString & IIf(Dr(0).ToString.ToUpper = "MASTERS.MDB", ";Jet OLEDB:Database Password=" & MstrPswd & ";", ";Jet OLEDB:Database Password='';"))
                    End If
                End If
            End If
            ' The connection is opened here for CreateUpdateDB to use; a failure anywhere in this
            ' method is shown as a message and control returns to the caller.
            MyDBcon.Open()
        Catch
            MsgBox("ERR/CREATEDB/002" & vbCrLf & Err.Description, MsgBoxStyle.Information, Err.Source)
        End Try
    End Sub

    ''' <summary>
    ''' Entry point for one level: level 1 works in EXEPATH, and level 2 works in DATAPATH, which is
    ''' created if absent. If the marker file already exists, it returns without touching any
    ''' database. Otherwise it creates an empty marker and runs the update from BDATADEF.mdb.
    ''' </summary>
    Public Sub CheckDatabase(ByVal Levelid As Integer)
        Try
            Dim F1 As System.IO.StreamWriter = Nothing

            If Levelid = 1 Then
                If My.Computer.FileSystem.FileExists(EXEPATH & "\" & UpDtFileNm) Then Exit Sub
                F1 = File.CreateText(EXEPATH & "\" & UpDtFileNm)
            ElseIf Levelid = 2 Then
                If Not My.Computer.FileSystem.DirectoryExists(DATAPATH) Then My.Computer.FileSystem.CreateDirectory(DATAPATH)
                If My.Computer.FileSystem.FileExists(DATAPATH & "\" & UpDtFileNm) Then Exit Sub
                F1 = File.CreateText(DATAPATH & "\" & UpDtFileNm)
            End If
            ' Closing straight away leaves an empty marker file; only whether the file exists
            ' matters.
            F1.Close()
        Catch
            MsgBox("ERR/CREATEDB/003" & vbCrLf & Err.Description, MsgBoxStyle.Critical)
        End Try
        ' Also reached after an error in the block above, since that Catch only reports the error.
        CreateUpdateDB("BDATADEF.mdb", Levelid)
    End Sub


    ''' <summary>
    ''' Walks the definition file for one level: each listed database, then each of its tables, then
    ''' each table's fields, creating or extending the matching objects in the target file. An error
    ''' in a single CREATE TABLE is reported and the loop goes on. Any other error ends the whole
    ''' pass with one message naming the last database, table and field touched.
    ''' </summary>
    Public Sub CreateUpdateDB(ByVal FileNm As String, ByVal Levelid As Integer)
        Dim DbNm As String = ""
        Dim FldNm As String = ""
        Dim TblNm As String = ""
        Try
            Con = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & eSUPPORTPATH & "\" & FileNm & ";")
            Con.Open()
            '  ****   DECL/ VARIABLES
            Dim Dtr As OleDbDataReader
            Dim sqlstring As String = ""
            Dim cm As OleDbCommand
            Dim n As Integer = 0
            Dim da As New OleDbDataAdapter
            Dim CrtCmd As New OleDbCommand
            Dim Dta As New DataTable
            Dim cnt As Integer
            Dim fldcnt As Integer = 0
            Dim i As Integer = 0
            Dim j As Short
            Dim flag As Integer = 0
            Dim Txt1, Txt2 As String
            Txt1 = ""
            Txt2 = ""
            '   ****  CHECK IF ANY DB TO BE UPDATED FOR THIS LEVEL
            Dim DBcnt As Integer = GetCount("select count(d.dbid) from db d where d.lid=" & Levelid)
            If DBcnt = 0 Then
                Con.Close() : Con.Dispose() : Con = Nothing
                Exit Sub
            End If
            '   ***  PUT ALL DBS FOR THIS LEVEL (E.G. 1-1)  COMPANY ID  IN LIST ARRAY
            Dim cnt1 As Integer = 0
            cnt = 0
            ' The arrays are sized from the count, and the reader loop below fills one slot per
            ' row, so the query must return as many rows as were counted.
            Dim Dblist(DBcnt - 1) As Integer
            Dim DBnmlist(DBcnt - 1) As String
            i = 0
            Cmd = New OleDbCommand("select dbid,dbname from db where lid=" & Levelid, Con)
            Dtr = Cmd.ExecuteReader
            Do While Dtr.Read
                Dblist(i) = Dtr(0)
                DBnmlist(i) = Dtr(1)
                i += 1
            Loop
            '   ***  START BIG LOOP OF COMPANIES
            For j = 0 To (DBcnt - 1)
                DbNm = DBnmlist(j).ToString
                ' Opens MyDBcon on this database's file before any of its tables are checked.
                SelectDb(Levelid, Dblist(j))
                '   ***   PUT ALL TABLES IN A LIST FOR SELECTED DB (COMPANY)

                '  **  cnt1 ==> NO OF TABLES IN DB -TABLESETUP
                cnt1 = GetCount("select count(t.tid) from table1 t where t.dbid=" & Dblist(j))
                ' When cnt1 is 0, these are declared with upper bound -1, which gives empty arrays
                ' and skips the table loop.
                Dim tidlist(cnt1 - 1) As Integer
                Dim tnmlist(cnt1 - 1) As String
                i = 0
                Cmd = New OleDbCommand("select tid,tname from table1 where dbid=" & Dblist(j), Con)
                Dtr = Cmd.ExecuteReader
                Do While Dtr.Read()
                    tidlist(i) = Dtr(0)
                    tnmlist(i) = Dtr(1)
                    i += 1
                Loop
                '  **** START OF SMALL LOOP TO CHANGE DB(COMP) -- LIST   table make  as in BDATADEFS
                For i = 0 To (cnt1 - 1)
                    '   **** GET THE TABLE NAME TO BE CREATED
                    TblNm = tnmlist(i).ToString
                    fldcnt = 0

                    '  ***   GET NO OF FIELDS IN THE TABLE
                    cnt = GetCount("select count(f.fid) from field1 f where f.tid =" & tidlist(i))
                    Dim fldlist(cnt - 1) As String
                    ' Fields are read in srno then keyfield order, the same order used when CREATE
                    ' TABLE is built below.
                    Cmd = New OleDbCommand("select fname from field1 where tid=" & tidlist(i) & " order by srno,keyfield ", Con)
                    Dtr = Cmd.ExecuteReader
                    For fldcnt = 0 To (cnt - 1)                                                 '  ###  LOOP OF ALL FIELDS WITHIN A TABLE
                        Dtr.Read()
                        fldlist(fldcnt) = Dtr(0)
                    Next
                    '//////////////////////////////// START OF TRY TO CREATE TABLE AND CONTINUE FOR OTHER DBD
                    Try
                        Dta = New DataTable
                        ' Reading every row works as an existence test and also fills Dta with the
                        ' table's current columns for the column check that follows.
                        da = New OleDbDataAdapter("SELECT * FROM " & Trim(tnmlist(i)), MyDBcon)      '  ***  PUT VAL FROM MSTRD
                        da.Fill(Dta)
                    Catch ex As Exception                        '  *** BD IS NOT PRESENT SO CREATE  IT
                        ' Only Err.Number 5 is taken to mean the table is missing; the table is
                        ' then built from its field rows, and the column check is skipped by
                        ' jumping to nextt.
                        If Err.Number = 5 Then

                            sqlstring = "CREATE TABLE " & Trim(tnmlist(i)) & " ("
                            '  ***   GET NO OF FIELDS
                            cnt = GetCount("select count(f.fid) from field1 f where f.tid =" & tidlist(i))
                            Cmd = New OleDbCommand("select fname,dtype,dsize,defaultval,keyfield from field1 where tid=" & tidlist(i) & " order by srno,keyfield ", Con)
                            Dtr = Cmd.ExecuteReader                                             '  ---  NOW GET ONE BY ONE FIELD 
                            fldcnt = 0
                            ' Builds the column list. The first field (fldcnt 0) has no leading
                            ' comma and every later field starts with one. Example: CODE as TEXT
                            ' 10 with keyfield true, QTY as DOUBLE with default 0, and ACTIVE as
                            ' BOOLEAN give CREATE TABLE T (CODE TEXT (10) PRIMARY KEY,QTY NUMBER
                            ' DEFAULT 0,ACTIVE YESNO);
                            Do While Dtr.Read()                                                 '  ===  LOOP WITHIN FIELDS OF A TABLE
                                FldNm = Dtr(0).ToString
                                mapDbType(UCase(Dtr(1).ToString))

                                ' TEXT fields get their size in brackets, and PRIMARY KEY takes
                                ' precedence over any default.
                                If (UCase(Dtr(1).ToString) = "TEXT") Then
                                    If (fldcnt = 0) Then
                                        ' The keyfield text is converted to Boolean here, so it
                                        ' must read True or False.
                                        If Dtr(4).ToString Then
                                            sqlstring = (sqlstring & Dtr(0).ToString & " " & DTYPE & " (" & Dtr(2).ToString & ") PRIMARY KEY")
                                        ElseIf Dtr(3).ToString = " " Or Dtr(3).ToString = "" Then
                                            sqlstring = (sqlstring & Dtr(0).ToString & " " & DTYPE & " (" & Dtr(2).ToString & ") ")
                                        Else
                                            sqlstring = (sqlstring & Dtr(0).ToString & " " & DTYPE & " (" & Dtr(2).ToString & ")  DEFAULT " & Dtr(3).ToString)
                                        End If
                                    ElseIf (fldcnt = (cnt - 1)) Then
                                        If Dtr(4).ToString Then
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & " (" & Dtr(2).ToString & ") PRIMARY KEY")
                                        ElseIf Dtr(3).ToString = " " Or Dtr(3).ToString = "" Then
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & " (" & Dtr(2).ToString & ")")
                                        Else
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & " (" & Dtr(2).ToString & ")  DEFAULT " & Dtr(3).ToString)
                                        End If
                                    Else
                                        If Dtr(4).ToString Then
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & " (" & Dtr(2).ToString & ") PRIMARY KEY")
                                        ElseIf Dtr(3).ToString.ToString = " " Or Dtr(3).ToString = "" Then
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & " (" & Dtr(2).ToString & ") ")
                                        Else
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & " (" & Dtr(2).ToString & ")  DEFAULT " & Dtr(3).ToString)
                                        End If
                                    End If
                                ElseIf UCase(Dtr(1).ToString) = "BOOLEAN" Then
                                    ' BOOLEAN fields get neither a key nor a default in CREATE
                                    ' TABLE.
                                    If (fldcnt = 0) Then
                                        sqlstring = sqlstring & Dtr(0).ToString & " " & DTYPE
                                    ElseIf fldcnt = cnt - 1 Then
                                        sqlstring = sqlstring & "," & Dtr(0).ToString & " " & DTYPE
                                    Else
                                        sqlstring = sqlstring & "," & Dtr(0).ToString & " " & DTYPE
                                    End If
                                Else
                                    ' Other types are written without a size, and follow the same
                                    ' key-then-default rule as TEXT.
                                    If (fldcnt = 0) Then
                                        If Dtr(4).ToString Then
                                            sqlstring = (sqlstring & Dtr(0).ToString & " " & DTYPE & "  PRIMARY KEY")
                                        ElseIf Dtr(3).ToString = " " Or Dtr(3).ToString = "" Then
                                            sqlstring = (sqlstring & Dtr(0).ToString & " " & DTYPE & " ")
                                        Else
                                            sqlstring = (sqlstring & Dtr(0).ToString & " " & DTYPE & "  DEFAULT " & Dtr(3).ToString)
                                        End If
                                    ElseIf (fldcnt = cnt - 1) Then
                                        If Dtr(4).ToString Then
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & "  PRIMARY KEY")
                                        ElseIf Dtr(3).ToString = " " Or Dtr(3).ToString = "" Then
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & " ")
                                        Else
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & "  DEFAULT " & Dtr(3).ToString)
                                        End If
                                    Else
                                        If Dtr(4).ToString Then
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & "  PRIMARY KEY")
                                        ElseIf Dtr(3).ToString = " " Or Dtr(3).ToString = "" Then
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & " ")
                                        Else
                                            sqlstring = (sqlstring & "," & Dtr(0).ToString & " " & DTYPE & "  DEFAULT " & Dtr(3).ToString)
                                        End If
                                    End If
                                End If
                                ' fldcnt counts fields already written, which decides whether the
                                ' next one needs a leading comma.
                                fldcnt = fldcnt + 1
                            Loop
                            ' Closes the column list to finish the statement.
                            sqlstring = sqlstring & ");"
                            Try
                                CrtCmd = New OleDbCommand(sqlstring, MyDBcon)
                                CrtCmd.ExecuteNonQuery()
                            Catch
                                ' FldNm names the last field read while the statement was built,
                                ' not necessarily the one that caused the error.
                                MsgBox("ERR/CREATEDB/004" & vbCrLf & Err.Description & vbCrLf & "LEVEL NO : " & Levelid & vbCrLf & "Database : " & DbNm & vbCrLf & "Table: " & TblNm & vbCrLf & "Field : " & FldNm,
                                       MsgBoxStyle.Critical, Err.Source)
                            End Try
                            ' After CREATE TABLE, whether it succeeded or failed, control skips
                            ' the column check and moves to the next table.
                            GoTo nextt
                        End If
                    End Try

                    '  ****    SECTION  TO CHECK THE FIELDS IN BD WITH MSTRD  AND IF A FIELD IS MISSING IN BD THEN ADD IT
                    Cmd = New OleDbCommand("select fname,dtype,dsize,defaultval,keyfield from field1 where tid=" & tidlist(i) & " order by srno,keyfield ", Con)
                    Dtr = Cmd.ExecuteReader                 '  ####   ---  NOW GET ONE BY ONE FIELD 
                    fldcnt = 0
                    Do While Dtr.Read()
                        mapDbType(UCase(Dtr(1).ToString))
                        FldNm = Dtr(0).ToString
                        flag = 0

                        ' flag counts name matches, compared case-insensitively against column
                        ' captions; the first match ends both loops, so flag finishes as 0 or 1.
                        For fldcnt = 0 To (cnt - 1)
                            For n = 0 To (Dta.Columns.Count - 1)
                                If (LCase(Dtr(0)) = LCase(Dta.Columns(n).Caption)) Then
                                    flag = flag + 1
                                    Exit For
                                End If
                            Next
                            If (flag >= 1) Then
                                Exit For
                            End If
                        Next
                        If flag = 0 Then            '  ***  FLD IS NOT PRESENT  ADD A NEW FIELD IN BD
                            ' defval is the value written into the existing rows once the column
                            ' has been added; text is wrapped in quotes and dates in # signs to
                            ' form SQL literals.
                            Dim defval As Object = Nothing
                            If Dtr(1).ToString.ToUpper = "TEXT" Then
                                If IsDBNull(Dtr(3)) Then
                                    ' With no stored default, the column is added without DEFAULT
                                    ' and existing rows get a single space.
                                    defval = "' '"
                                    Cmd = New OleDbCommand("ALTER TABLE " & Trim(tnmlist(i)) & " ADD " & Dtr(0) & " " & DTYPE & " (" & Dtr(2) & ") ; ", MyDBcon)
                                Else
                                    defval = "'" & Dtr(3) & "'"
                                    Cmd = New OleDbCommand("ALTER TABLE " & Trim(tnmlist(i)) & " ADD " & Dtr(0) & " " & DTYPE & " (" & Dtr(2) & ") DEFAULT " & Dtr(3) & "; ", MyDBcon)
                                End If

                            ElseIf Dtr(1).ToString.ToUpper = "BOOLEAN" Then
                                If IsDBNull(Dtr(3)) Then
                                    defval = False
                                    Cmd = New OleDbCommand("ALTER TABLE " & Trim(tnmlist(i)) & " ADD " & Dtr(0) & " " & DTYPE, MyDBcon)
                                Else
                                    ' The stored default goes into the DDL through CBool, while
                                    ' existing rows receive it as stored.
                                    Cmd = New OleDbCommand("ALTER TABLE " & Trim(tnmlist(i)) & " ADD " & Dtr(0) & " " & DTYPE & " DEFAULT " & CBool(Dtr(3)) & " " & " ;", MyDBcon)
                                    defval = Dtr(3)
                                End If
                            ElseIf Dtr(1).ToString.ToUpper = "DATETIME" Then
                                If IsDBNull(Dtr(3)) Then
                                    ' An absent or blank date default adds the column without
                                    ' DEFAULT and fills existing rows with a fixed date string
                                    ' formatted by GetDateStrInSysFormat.
                                    defval = "#" & GetDateStrInSysFormat("30/12/1899") & "#"
                                    Cmd = New OleDbCommand("ALTER TABLE " & Trim(tnmlist(i)) & " ADD " & Dtr(0) & " " & DTYPE & " ;", MyDBcon)
                                Else
                                    If Dtr(3).ToString.Trim = "" Then
                                        defval = "#" & GetDateStrInSysFormat("30/12/1899") & "#"
                                        Cmd = New OleDbCommand("ALTER TABLE " & Trim(tnmlist(i)) & " ADD " & Dtr(0) & " " & DTYPE & " ;", MyDBcon)
                                    Else
                                        defval = "#" & GetDateStrInSysFormat(Dtr(3)) & "#"
                                        Cmd = New OleDbCommand("ALTER TABLE " & Trim(tnmlist(i)) & " ADD " & Dtr(0) & " " & DTYPE & " DEFAULT " & Dtr(3) & " " & " ;", MyDBcon)
                                    End If
                                End If
                            Else
                                ' Numeric types fall back to 0 for existing rows when the default
                                ' is absent or blank.
                                If IsDBNull(Dtr(3)) Then
                                    defval = 0
                                    Cmd = New OleDbCommand("ALTER TABLE " & Trim(tnmlist(i)) & " ADD " & Dtr(0) & " " & DTYPE & " ;", MyDBcon)
                                Else
                                    If Dtr(3).ToString.Trim = "" Then
                                        defval = 0
                                        Cmd = New OleDbCommand("ALTER TABLE " & Trim(tnmlist(i)) & " ADD " & Dtr(0) & " " & DTYPE & " ;", MyDBcon)
                                    Else
                                        defval = Dtr(3)
                                        Cmd = New OleDbCommand("ALTER TABLE " & Trim(tnmlist(i)) & " ADD " & Dtr(0) & " " & DTYPE & " DEFAULT " & Dtr(3) & " " & " ;", MyDBcon)
                                    End If
                                End If
                            End If
                            Cmd.ExecuteNonQuery()
                            Cmd.Dispose()
                            ' Writes defval into every existing row, so older rows hold a value in
                            ' the new column.
                            DBQuery(MyDBcon, "update " & Trim(tnmlist(i)) & " set " & Dtr(0) & "=" & defval, True)
                        End If
                    Loop
                    ' Releases the field reader and command before moving to the next table.
                    DisposeCmd(Cmd, Dtr, Nothing)
                    ' Empties the rows in Dta; the next table's fill starts from a new DataTable
                    ' anyway.
                    Dta.Clear()
' Jump target for tables that were handled by CREATE TABLE.
nextt:
                Next            ' NEXT TABLE IN A DB
            Next                ' NEXT DB
            ' Both connections are closed and set to Nothing only after all databases are
            ' processed; an exception skips these lines.
            MyDBcon.Close()
            MyDBcon.Dispose()
            MyDBcon = Nothing
            Con.Close()
            Con.Dispose()
            Con = Nothing
        Catch exc As Exception
            ' Uses the last database, table and field names that were set, so it shows how far the
            ' pass got before the error.
            MsgBox("ERR/CREATEDB/005" & vbCrLf & Err.Description & vbCrLf & "LEVEL NO : " & Levelid & vbCrLf & "Database : " & DbNm & vbCrLf & "Table: " & TblNm & vbCrLf & "Field : " & FldNm,
                   MsgBoxStyle.Critical, Err.Source)
        End Try
    End Sub

End Module
