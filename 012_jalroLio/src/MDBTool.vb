' Wraps OLE DB access for the application: a structure that holds one connection, plus module
' helpers that run commands, read one or several values, fill combo boxes and grids, and build
' table definitions from comma-separated lists. Each helper takes a connection from the caller.
' The reader-based helpers need that connection already open, and on success they release their
' command and reader through DisposeCmd without passing the connection, so it stays open for the
' next call. Errors are caught inside the helpers and shown in a coded message box, so callers
' usually get a default return value rather than an exception.
Option Explicit On

Public Module MDBTool
    ''' <summary>
    ''' Groups the objects of one database session; OpenConnection fills Con and CloseConnection
    ''' releases whatever fields are set, skipping those still Nothing.
    ''' </summary>
    Structure MyDatabase
        Public Con As System.Data.OleDb.OleDbConnection
        Public Adapter As System.Data.OleDb.OleDbDataAdapter
        Public Cmd As System.Data.OleDb.OleDbCommand
        Public Bs As System.Windows.Forms.BindingSource
        Public Dr As System.Data.OleDb.OleDbDataReader

        Public Sub OpenConnection(ByVal ConStr As String)
            Try
                Con = New System.Data.OleDb.OleDbConnection(ConStr)
                Con.Open()
            Catch ex As Exception
                Dim ErrMsg As String = Err.Description
                Try
                    ' The inner Try keeps a failure while reading SQLDb.MstrPswd from hiding the
                    ' original connection error.
                    If SQLDb.MstrPswd <> "" Then ErrMsg = ErrMsg.Replace(SQLDb.MstrPswd, "")
                Catch ex2 As Exception
                End Try
                MsgBox("ERR/GTOOL/OLE/001 : Error During Open Connection !" + vbCrLf + "Check Path : ", MsgBoxStyle.Critical)
            End Try
        End Sub
        Public Sub CloseConnection(ByRef Struct As MyDatabase)
            Try
                If IsNothing(Con) = False Then
                    Con.Close()
                    Con.Dispose()
                End If
                If IsNothing(Cmd) = False Then
                    Cmd.Dispose()
                End If
                ' The reader is closed only after the connection and command have already been
                ' disposed.
                If IsNothing(Dr) = False Then
                    Dr.Close()
                End If
                Struct.Finalize()
            Catch ex As Exception
                MsgBox("ERR/GTOOL/OLE/002 CONNECTION CLOSE ERROR", MsgBoxStyle.Critical)
            End Try
        End Sub

    End Structure

    ''' <summary>
    ''' Builds "SELECT MAX(field) FROM table" and returns one more than the result, e.g. MAX = 41
    ''' gives 42; an empty table yields NULL, so Id stays 1.
    ''' </summary>
    Public Function GetNextId(ByRef con As System.Data.OleDb.OleDbConnection, ByVal Tablenm As String, Optional ByVal FName As String = "TabId") As Integer
        Dim Id As Integer = 1
        Try
            Dim Cmd As New System.Data.OleDb.OleDbCommand("SELECT MAX(" & FName & ") FROM " & Tablenm, con)
            Dim Dr As System.Data.OleDb.OleDbDataReader = Cmd.ExecuteReader
            Dr.Read()
            If IsDBNull(Dr(0)) = False Then Id = Val(Dr(0)) + 1
            DisposeCmd(Cmd, Dr)
            Return Id
        Catch ex As Exception
            MsgBox("ERR/GTOOL/OLE/009" & vbCrLf & "" & Err.Description, MsgBoxStyle.Critical, "NEXT ID ERROR")
        End Try
    End Function

    ''' <summary>
    ''' Runs a statement that returns no rows and reports success as a Boolean; pass ErrMsgFlag =
    ''' False to fail silently, as the table helpers below do.
    ''' </summary>
    Public Function DBQuery(ByRef con As System.Data.OleDb.OleDbConnection, ByVal cmdstr As String, Optional ByVal ErrMsgFlag As Boolean = True) As Boolean
        Dim Cmd As New System.Data.OleDb.OleDbCommand
        Try
            Cmd = New System.Data.OleDb.OleDbCommand(cmdstr, con)
            Cmd.ExecuteNonQuery()
            Cmd.Dispose()
            Return True
        Catch ex As Exception
            Cmd.Dispose()
            If ErrMsgFlag = True Then MsgBox("ERR/GTOOL/OLE/013" + vbCrLf + Err.Description, MsgBoxStyle.Critical, Err.Source)
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Returns the first column of the first row as a String, or a typed default when there is no
    ''' row: "0" for Double or Int32, Date.MinValue for DateTime, otherwise "".
    ''' </summary>
    Public Function GetValue(ByRef con As System.Data.OleDb.OleDbConnection, ByVal cmdstr As String, Optional ByVal ErrMsgFlag As Boolean = True) As String
        Dim RetStr As String = ""
        Try
            Dim cmd As System.Data.OleDb.OleDbCommand = Nothing
            cmd = New System.Data.OleDb.OleDbCommand(cmdstr, con)
            Dim dr As System.Data.OleDb.OleDbDataReader = cmd.ExecuteReader
            dr.Read()
            ' The defaults are set before the HasRows check because GetFieldType reads the schema,
            ' which is available even when Read found no row.
            If dr.GetFieldType(0).ToString = "System.Double" Or dr.GetFieldType(0).ToString = "System.Int32" Then RetStr = "0"
            If dr.GetFieldType(0).ToString = "System.DateTime" Then RetStr = Date.MinValue
            If dr.HasRows Then
                If dr.GetFieldType(0).ToString = "System.Double" Then
                    ' A NULL Double becomes "0", because Val of an empty string is 0, while a NULL
                    ' of any other type becomes "".
                    RetStr = Val(dr(0).ToString)
                Else
                    RetStr = dr(0).ToString
                End If
            End If
            DisposeCmd(cmd, dr)
        Catch
            If ErrMsgFlag = True Then MsgBox("ERR/GTOOL/OLE/014" + vbCrLf + Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
        Return RetStr
    End Function

    'to Dispose all command objects and close the connection
    Public Sub DisposeCmd(ByRef cmd As System.Data.OleDb.OleDbCommand, ByRef dr As System.Data.OleDb.OleDbDataReader, Optional ByRef con As System.Data.OleDb.OleDbConnection = Nothing)
        Try
            If IsNothing(cmd) = False Then
                cmd.Dispose()
                cmd = Nothing
            End If
            If IsNothing(dr) = False Then
                dr.Close()
                dr = Nothing
            End If
            If IsNothing(con) = False Then
                con.Close()
                con.Dispose()
                con = Nothing
            End If

        Catch ex As Exception
            MsgBox("ERR/GTOOL/OLE/025" & vbCrLf & "" & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Fills the combo box from the first column of the query. When BindFlag is False the items are
    ''' added one by one, trimmed, after an optional first entry; when it is True the first result
    ''' table is bound as DataSource and Add1stBlank is not used.
    ''' </summary>
    Public Sub FillList(ByRef Con As System.Data.OleDb.OleDbConnection, ByVal CmdStr As String, ByRef cbo As ComboBox, Optional ByVal Add1stBlank As Object = Nothing, Optional ByVal BindFlag As Boolean = False)
        Try
            If BindFlag = False Then
                cbo.Items.Clear()
                If IsNothing(Add1stBlank) = False Then cbo.Items.Add(Add1stBlank)
                Dim Cmd As New System.Data.OleDb.OleDbCommand(CmdStr, Con)
                Dim Dr As System.Data.OleDb.OleDbDataReader = Cmd.ExecuteReader
                If Dr.HasRows Then
                    While Dr.Read
                        cbo.Items.Add(Dr(0).ToString.Trim)
                    End While
                End If
                DisposeCmd(Cmd, Dr)
            Else
                Dim MyAdapter As System.Data.OleDb.OleDbDataAdapter = Nothing
                Dim DBSet As New System.Data.DataSet
                MyAdapter = New System.Data.OleDb.OleDbDataAdapter(CmdStr, Con)
                MyAdapter.Fill(DBSet)
                ' The first column's name becomes DisplayMember, so only that column is shown even
                ' if the query returns more.
                cbo.DataSource = DBSet.Tables(0)
                cbo.DisplayMember = DBSet.Tables(0).Columns(0).ColumnName
                DBSet.Dispose()
                MyAdapter.Dispose()
            End If
        Catch
            MsgBox("ERR/GTOOL/OLE/015" & vbCrLf & "" & Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
    End Sub

    ''' <summary>
    ''' Replaces NULLs in every column of a table with a default for that column's type; the reader
    ''' is used only to learn the column names and types.
    ''' </summary>
    Public Sub UpdtDBNullField(ByRef xCon As OleDb.OleDbConnection, ByVal Tbname As String, Optional ByVal xCondStr As String = "")
        'query
        Dim xStr As String
        Dim xCmd As OleDb.OleDbCommand
        Dim xDr As OleDb.OleDbDataReader = Nothing
        xCmd = Nothing
        xStr = "SELECT * FROM " & Tbname
        ' The condition limits only this SELECT; each UPDATE built below applies to the whole
        ' table.
        xStr = xStr + IIf(xCondStr.Trim = "", "", " WHERE " & xCondStr)
        Try
            'query the related record
            Dim RecCount As Integer = 0
            Dim PadValue As Object = Nothing
            Dim XDataTPStr As String
            xCmd = New OleDb.OleDbCommand(xStr, xCon)
            xDr = xCmd.ExecuteReader
            xDr.Read()
            'set a default value for the empty fields of each column
            For RecCount = 0 To xDr.VisibleFieldCount - 1
                XDataTPStr = xDr.GetFieldType(RecCount).ToString
                If XDataTPStr = "System.String" Then
                    ' The value is inserted as SQL text, so strings need the quoted literal '' and
                    ' Booleans and numbers go in bare.
                    PadValue = "''"
                ElseIf XDataTPStr = "System.Boolean" Then
                    PadValue = "False"
                ElseIf XDataTPStr = "System.DateTime" Then
                    PadValue = SQLDb.sDBBlankDt
                Else
                    PadValue = "0"
                End If
                ' Example: a String column Name gives "UPDATE T SET Name = '' WHERE isnull(Name)".
                ' Messages are off, so a failed column is skipped and the loop goes on to the
                ' next.
                DBQuery(xCon, "UPDATE " & Tbname & " SET " & xDr.GetName(RecCount) & " = " & PadValue & " WHERE isnull(" & xDr.GetName(RecCount) & ")", False)
            Next RecCount
        Catch
            MsgBox("ERR/GTOOL/OLE/019" & vbCrLf & "" & Err.Description, MsgBoxStyle.Critical)
        End Try

        'finally close all connection and dispose it
        DisposeCmd(xCmd, xDr)
    End Sub

    ''' <summary>
    ''' Adds one item per row, joining all columns with " | ", e.g. a row (3, "Apple") becomes "3 |
    ''' Apple".
    ''' </summary>
    Public Sub FillMultiList(ByRef con As System.Data.OleDb.OleDbConnection, ByVal cmdstr As String, ByRef cbo As ComboBox, Optional ByVal Add1stBlank As Object = Nothing, Optional ByVal PadArr As Object = Nothing)
        Try
            cbo.Items.Clear()
            Dim Cmd As New System.Data.OleDb.OleDbCommand(cmdstr, con)
            Dim Dr As System.Data.OleDb.OleDbDataReader = Cmd.ExecuteReader
            Dim CCount As Integer = 0
            If Dr.HasRows Then
                ' Unlike FillList, the first blank entry is added only when the query returns
                ' rows.
                If IsNothing(Add1stBlank) = False Then cbo.Items.Add(Add1stBlank)
                While Dr.Read
                    Dim FullStr As String = ""
                    Dim CName As String
                    For CCount = 0 To Dr.FieldCount - 1
                        If IsNothing(Dr(CCount)) = False Then
                            CName = Dr.GetName(CCount)
                            If IsNothing(PadArr) = True Then
                                FullStr += IIf(CCount > 0, " | ", "") & Dr(CName)
                            Else
                                ' PadArr is indexed by column position, so it needs an entry for
                                ' every column the query returns.
                                FullStr += IIf(CCount > 0, " | ", "") & StrTool.Padright(Dr(CName), PadArr(CCount), " "c)
                            End If
                        End If
                    Next
                    cbo.Items.Add(FullStr)
                End While
            End If
            DisposeCmd(Cmd, Dr)
        Catch
            MsgBox("ERR/GTOOL/OLE/021" & vbCrLf & "" & Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
    End Sub


    ''' <summary>
    ''' Splits on commas and strips every single quote. Example "a,'b',c": the comma at index 1
    ''' gives "a", Mid from position 3 leaves "'b',c", then "b", then "c" is added when no comma
    ''' remains.
    ''' </summary>
    Function GetCSVValues(ByVal xStr As String) As ArrayList
        Dim RList As New ArrayList
        Try
            Dim RStr As Integer = 0
            While (1)
                RStr = xStr.IndexOf(",", 0)
                ' An empty or blank input still adds one item, so the list is never empty.
                If RStr = -1 Or xStr.Trim = "" Then RList.Add(xStr.Replace("'", "")) : Exit While
                RList.Add(Mid(xStr, 1, RStr).Replace("'", ""))
                ' RStr is the zero-based index of the comma, so the one-based position RStr + 2
                ' starts just after it; a space after a comma is kept in the next item.
                xStr = Mid(xStr, RStr + 2)
            End While
        Catch
        End Try
        Return RList
    End Function


    'To create a new Table On Microsoft Access
    '====================================
    Public Function CreateTable(ByVal ACon As OleDb.OleDbConnection, ByVal TBName As String, ByVal FNmStr As String, ByVal FTypeStr As String, Optional ByVal KeyFieldName As String = "TABID")
        Try
            'sql statement for create new table
            Dim TRow As Integer = 0
            Dim xStr As String
            Dim CrtList As ArrayList = GetCSVValues(FNmStr)
            Dim CmdList As ArrayList = GetCSVValues(FTypeStr)

            xStr = "CREATE TABLE " & TBName & "(" & KeyFieldName & " INTEGER PRIMARY KEY,"
            For TRow = 0 To CrtList.Count - 1
                ' The type list needs at least as many entries as the name list; a shorter one
                ' throws here and the catch shows message 023.
                xStr += CrtList(TRow) & " " & CmdList(TRow) & IIf(TRow = CrtList.Count - 1, "", ",")
            Next
            xStr = xStr + ")"

            'execute
            DBQuery(ACon, xStr, False)
        Catch
            MsgBox("ERR/GTOOL/OLE/023" & vbCrLf & "" & Err.Description, MsgBoxStyle.Critical)
        End Try
        ' True is returned on every path, including after the catch.
        Return (True)
    End Function

    Public Function AddFlds2Table(ByVal ACon As OleDb.OleDbConnection, ByVal TBName As String, ByVal FNmStr As String, ByVal FTypeStr As String)
        Try
            'sql statement for adding the fields to the table
            Dim TRow As Integer = 0
            Dim xStr As String
            Dim CrtList As ArrayList = GetCSVValues(FNmStr)
            Dim CmdList As ArrayList = GetCSVValues(FTypeStr)

            ' Example: names "a,b" and types "TEXT,INTEGER" produce "ALTER TABLE T ADD a TEXT,b
            ' INTEGER".
            xStr = "ALTER TABLE " & TBName & " ADD "
            For TRow = 0 To CrtList.Count - 1
                xStr += CrtList(TRow) & " " & CmdList(TRow) & IIf(TRow = CrtList.Count - 1, "", ",")
            Next

            'execute
            DBQuery(ACon, xStr, False)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
        Return (True)
    End Function

    'To Alter a Field of table 
    '========================================
    Public Function AlterFldTable(ByVal ACon As OleDb.OleDbConnection, ByVal TBName As String, ByVal FNmStr As String, ByVal FTypeStr As String, _
                                    ByVal FWidth As String)
        Try
            'sql statement for altering the column
            Dim TRow As Integer = 0
            Dim xStr As String
            Dim CrtList As ArrayList = GetCSVValues(FNmStr)
            Dim CmdList As ArrayList = GetCSVValues(FTypeStr)

            xStr = "ALTER TABLE " & TBName & " ALTER COLUMN "
            ' The raw FNmStr and FTypeStr are used whole, e.g. "ALTER TABLE T ALTER COLUMN Name
            ' TEXT (100)", so this alters one column.
            xStr = xStr & FNmStr & " " & FTypeStr & " (" & FWidth & ")"

            'execute
            DBQuery(ACon, xStr, False)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
        Return (True)
    End Function



    ''' <summary>
    ''' Returns a String when the query has one column, otherwise an array with one String per
    ''' column; callers must test which they got. Example: "SELECT Name, Price" gives {"Pen",
    ''' "12.5"}.
    ''' </summary>
    Public Function GetMultValue(ByRef con As System.Data.OleDb.OleDbConnection, ByVal cmdstr As String, Optional ByVal MsgDispFlg As Boolean = True) As Object
        Dim RetStr As Object = ""
        Try
            Dim cmd As System.Data.OleDb.OleDbCommand = Nothing
            cmd = New System.Data.OleDb.OleDbCommand(cmdstr, con)
            Dim dr As System.Data.OleDb.OleDbDataReader = cmd.ExecuteReader
            dr.Read()
            ' The single-column branch matches GetValue, except that only Double gets the "0"
            ' default.
            If dr.FieldCount <= 1 Then
                If dr.GetFieldType(0).ToString = "System.Double" Then RetStr = "0"
                If dr.HasRows Then
                    If dr.GetFieldType(0).ToString = "System.Double" Then
                        RetStr = Val(dr(0).ToString)
                    Else
                        RetStr = dr(0).ToString
                    End If
                End If
            Else
                Dim xy As Integer
                Dim AStr(dr.FieldCount - 1)
                For xy = 0 To dr.FieldCount - 1
                    AStr(xy) = ""
                    ' A failure on one field shows a message and leaves that element as "" or "0",
                    ' then goes on to the next field.
                    Try
                        If dr.GetFieldType(xy).ToString = "System.Double" Then AStr(xy) = "0"
                        If dr.HasRows Then
                            If dr.GetFieldType(xy).ToString = "System.Double" Then
                                AStr(xy) = Val(dr(xy).ToString)
                            Else
                                AStr(xy) = dr(xy).ToString
                            End If
                        End If
                    Catch
                        MsgBox("Please Check value of " & dr(xy).ToString)
                    End Try
                Next
                RetStr = AStr 'return Array Of String
            End If
            DisposeCmd(cmd, dr)
        Catch
            If MsgDispFlg = True Then MsgBox("ERR/GTOOL/OLE/014M" + vbCrLf + Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
        Return RetStr
    End Function


    ''' <summary>
    ''' Binds the first result table to the grid. DataAdapter.Fill opens a closed connection for the
    ''' fill and closes it again, so this helper does not need it already open.
    ''' </summary>
    Public Sub FillGridData(ByVal con As System.Data.OleDb.OleDbConnection, ByVal cmdstr As String, ByRef grid As DataGridView)
        Try
            Dim MyAdapter As System.Data.OleDb.OleDbDataAdapter = Nothing
            Dim DBSet As New System.Data.DataSet
            MyAdapter = New System.Data.OleDb.OleDbDataAdapter(cmdstr, con)
            MyAdapter.Fill(DBSet)
            grid.DataSource = DBSet.Tables(0)
        Catch
            MsgBox("ERR/GTOOL/OLE/091" & vbCrLf & "" & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub
End Module
