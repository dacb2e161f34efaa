' Wraps ADO.NET access to SQL Server for a Windows Forms program. Helpers take an already open
' SqlConnection, build SQL text from the strings passed in, run it, and turn the results into
' strings, object arrays, combo box items or grid rows. The reader-based helpers release their
' command and reader through SDisposeCmd without passing a connection, so the caller's connection
' stays open across calls. Errors are caught inside the helpers, usually shown in a MsgBox, and a
' default or False result is returned instead of an exception. The schema helpers split comma
' lists with GetCSVValues and send the built statements through SDBQuery with its messages turned
' off.
Imports System.Data.SqlClient
Imports System.Windows.Forms

Public Module SQLDb
    ''' <summary>
    ''' Groups the connection, command and reader objects so they can be opened and closed together.
    ''' Because this is a structure, OpenConnection and CloseConnection change only the copy they
    ''' are called on.
    ''' </summary>
    Public Structure SMyDatabase
        Public Con As System.Data.SqlClient.SqlConnection
        Public Adapter As SqlDataAdapter
        Public Cmd As System.Data.SqlClient.SqlCommand
        Public Bs As System.Windows.Forms.BindingSource
        Public Dr As System.Data.SqlClient.SqlDataReader
        ''' <summary>
        ''' If opening fails, a message is shown and Con may be left holding a connection that is
        ''' not open, so callers cannot assume Con is usable.
        ''' </summary>
        Public Sub OpenConnection(ByVal ConStr As String)
            Try
                Con = New System.Data.SqlClient.SqlConnection(ConStr)
                Con.Open()
            Catch
                Msgbox("Error During Open Connection !" & vbNewline & "Check Path", MsgBoxStyle.Critical)
            End Try
        End Sub
        ''' <summary>
        ''' Releases the connection first, then the command, then the reader. Each is skipped when
        ''' it is Nothing, so this can be called on a partly set up instance.
        ''' </summary>
        Public Sub CloseConnection(ByRef Struct As SMyDatabase)
            Try
                If Not IsNothing(Con) Then Con.Close() : Con.Dispose()
                If Not IsNothing(Cmd) Then Cmd.Dispose()
                If Not IsNothing(Dr) Then Dr.Close()
                Struct.Finalize()
            Catch
                Msgbox("ERR/TOOL/001" & vbnewline & Err.Description, MsgBoxStyle.Critical)
            End Try
        End Sub
    End Structure
    Public sCon As New SqlConnection
    Public sCmd As New SqlCommand
    Public sDBBlankDt As String = "NULL"
    Public MstrPswd As String = ""
    Public sDr As SqlDataReader
    Public sConOpt As Boolean = True
    ''' <summary>
    ''' Returns one more than the current maximum of FName in Tablenm, or 1 when the table is empty
    ''' because MAX returns NULL. For example, a maximum of 41 gives 42.
    ''' </summary>
    Public Function SGetNextId(ByRef con As SqlConnection, ByVal Tablenm As String, Optional ByVal FName As String = "TabId") As Integer
        Dim gid As Integer = 1
        Try
            Dim cmd As New SqlCommand("SELECT MAX(" & FName & ") FROM " & Tablenm, con)
            Dim dr As SqlDataReader = cmd.ExecuteReader
            dr.Read()
            If Not IsDBNull(dr(0)) Then gid = Val(dr(0)) + 1
            ' The connection argument is Nothing, so only the command and reader are released and
            ' con stays open for the caller.
            SDisposeCmd(cmd, dr, Nothing)
            Return (gid)
        Catch
            Msgbox("ERR/TOOL/009" & vbnewline & Err.Description, MsgBoxStyle.Critical, "NEXT ID ERROR")
        End Try
    End Function
    ''' <summary>
    ''' Runs a statement that returns no rows and reports success as True or False. Passing
    ''' ErrMsgFlag False suppresses the message, which the schema helpers below rely on.
    ''' </summary>
    Public Function SDBQuery(ByRef con As SqlConnection, ByVal cmdstr As String, Optional ByVal ErrMsgFlag As Boolean = True) As Boolean
        Dim cmd As New SqlCommand
        Try
            cmd = New SqlCommand(cmdstr, con)
            cmd.ExecuteNonQuery()
            cmd.Dispose()
            Return True
        Catch
            cmd.Dispose()
            If ErrMsgFlag Then MsgBox("ERR/TOOL/013" & vbNewLine & Err.Description, MsgBoxStyle.Critical, Err.Source)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Returns the first column of the first row as text. When there is no row, the result falls
    ''' back by column type: "0" for Double or Int32, Date.MinValue converted to a string for
    ''' DateTime, and "" for every other type.
    ''' </summary>
    Public Function SGetValue(ByRef con As SqlConnection, ByVal cmdstr As String, Optional ByVal ErrMsgFlag As Boolean = True) As String
        Dim sval As String = ""
        Try
            Dim cmd As SqlCommand = Nothing
            Dim dr As SqlDataReader = Nothing
            cmd = New SqlCommand(cmdstr, con)
            dr = cmd.ExecuteReader
            dr.Read()
            ' Type names are compared as exact strings, so Decimal or Int64 columns do not match
            ' here and fall back to "".
            If dr.GetFieldType(0).ToString = "System.Double" Or dr.GetFieldType(0).ToString = "System.Int32" Then sval = "0"
            If dr.GetFieldType(0).ToString = "System.DateTime" Then sval = Date.MinValue
            ' Double values pass through Val, which normalises their text form. A DBNull value
            ' gives "" from ToString.
            If dr.HasRows Then If dr.GetFieldType(0).ToString = "System.Double" Then sval = Val(dr(0).ToString) Else sval = dr(0).ToString
            SDisposeCmd(cmd, dr, Nothing)
        Catch ex As Exception
            If ErrMsgFlag Then MsgBox("ERR/TOOL/014" & vbNewLine & Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
        Return sval
    End Function
    ''' <summary>
    ''' Parameters are ByRef, so the caller's variables are set to Nothing after release. The
    ''' connection is closed only when one is actually passed.
    ''' </summary>
    Public Sub SDisposeCmd(ByRef cmd As SqlCommand, ByRef dr As SqlDataReader, Optional ByRef con As SqlConnection = Nothing)
        Try
            If Not IsNothing(cmd) Then cmd.Dispose() : cmd = Nothing
            If Not IsNothing(dr) Then dr.Close() : dr = Nothing
            If Not IsNothing(con) Then con.Close() : con.Dispose() : con = Nothing
        Catch
            MsgBox("ERR/TOOL/025" & vbnewline & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces the combo box items with the trimmed first column of each row. The optional leading
    ''' item is added before the query runs, so it appears even when no rows come back.
    ''' </summary>
    Public Sub SFillList(ByRef Con As SqlConnection, ByVal CmdStr As String, ByRef cbo As ComboBox, Optional ByVal Add1stBlank As Object = Nothing, Optional ByVal BindFlag As Boolean = False)
        Try
            cbo.Items.Clear()

            If Not IsNothing(Add1stBlank) Then cbo.Items.Add(Add1stBlank)
            Dim cmd As New SqlCommand(CmdStr, Con)
            Dim dr As SqlDataReader = cmd.ExecuteReader()
            If dr.HasRows Then
                Do While dr.Read
                    cbo.Items.Add(dr.Item(0).ToString().Trim)
                Loop
            End If
            SDisposeCmd(cmd, dr, Nothing)
        Catch
            MsgBox("ERR/TOOL/015" & vbnewline & Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
    End Sub
    ''' <summary>
    ''' Replaces NULLs in every column of Tbname with a default chosen by the column's .NET type.
    ''' For example, an integer column Qty produces UPDATE T SET Qty = 0 WHERE Qty IS NULL.
    ''' </summary>
    Public Sub SUpdtDBNullField(ByRef xCon As SqlConnection, ByVal Tbname As String, Optional ByVal xCondStr As String = "")
        Dim Xstr As String
        Dim xCmd As SqlCommand = Nothing
        Dim xDr As SqlDataReader = Nothing

        Xstr = "SELECT * FROM " & Tbname
        ' Column names and types come from this SELECT. The UPDATE statements built below carry
        ' only their own IS NULL filter.
        Xstr += IIf(xCondStr.Trim() = "", "", " WHERE " + xCondStr)

        Try
            Dim i As Integer = 0
            Dim NulVal As Object = Nothing
            Dim StrNul As String
            xCmd = New SqlCommand(Xstr, xCon)
            xDr = xCmd.ExecuteReader
            xDr.Read()
            For i = 0 To xDr.VisibleFieldCount - 1
                StrNul = xDr.GetFieldType(i).ToString
                If StrNul = "System.String" Then
                    NulVal = "''"
                ElseIf StrNul = "System.Boolean" Then
                    NulVal = "False"
                ElseIf StrNul = "System.DateTime" Then
                    ' DateTime columns use the module value sDBBlankDt instead of a fixed literal.
                    NulVal = sDBBlankDt
                Else
                    NulVal = "0"
                End If
                ' Each UPDATE runs with messages off, so a failing column is skipped silently and
                ' the loop continues.
                SDBQuery(xCon, "UPDATE " & Tbname & " SET " & _
                 xDr.GetName(i) & " = " & NulVal & " WHERE " & xDr.GetName(i) & " IS NULL", False)
            Next i
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
        SDisposeCmd(xCmd, xDr, Nothing)
    End Sub
    ''' <summary>
    ''' Builds one combo box item per row by joining all columns with " | ". When PadArr is given,
    ''' column i is padded or cut to PadArr(i) characters, so the row "Apple","US" with widths 5 and
    ''' 3 gives "Apple | US ".
    ''' </summary>
    Public Sub SFillMultiList(ByRef con As SqlConnection, ByVal cmdstr As String, ByRef cbo As ComboBox, Optional ByVal Add1stBlank As Object = Nothing, Optional ByVal PadArr As Object = Nothing)
        Dim cmd As SqlCommand = Nothing
        Dim dr As SqlDataReader = Nothing
        Try
            cbo.Items.Clear()
            cmd = New SqlCommand(cmdstr, con)
            dr = cmd.ExecuteReader
            Dim i As Integer = 0
            Dim str As String
            Dim StrName As String
            If dr.HasRows Then
                ' Unlike SFillList, the leading item is added only when the query returns rows.
                If Not IsNothing(Add1stBlank) Then cbo.Items.Add(Add1stBlank)
                Do While dr.Read
                    str = ""
                    For i = 0 To dr.FieldCount - 1
                        If Not IsNothing(dr(i)) Then
                            StrName = dr.GetName(i)
                            If Not IsNothing(PadArr) Then
                                str += IIf(i > 0, " | ", "") & Padright(dr(StrName), PadArr(i), " ")
                            Else
                                str += IIf(i > 0, " | ", "") & dr(StrName)
                            End If
                        End If
                    Next i
                    cbo.Items.Add(str)
                Loop
            End If
            SDisposeCmd(cmd, dr, Nothing)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical, Err.Source)
            ' Cleanup runs again here because an exception may have skipped the release above.
            ' Errors during this cleanup are ignored.
            Try : SDisposeCmd(cmd, dr, Nothing) : Catch : End Try
        End Try
    End Sub
    ''' <summary>
    ''' Splits on commas and removes every single quote, but does not trim pieces. Tracing "a,'b',c"
    ''' gives "a", "b", "c". An empty string gives one empty entry, and a trailing comma adds a
    ''' final empty entry.
    ''' </summary>
    Public Function GetCSVValues(ByVal xStr As String) As ArrayList
        Dim TmpArr As New ArrayList
        Try
            Dim SInd As Integer = 0
            Do
                SInd = xStr.IndexOf(",", 0)
                If SInd = -1 Or xStr.Trim() = "" Then
                    TmpArr.Add(xStr.Replace("'", ""))
                    Exit Do
                End If
                TmpArr.Add(Mid(xStr, 1, SInd).Replace("'", ""))
                ' Mid is 1-based, so SInd + 2 starts just after the comma. Mid returns "" when
                ' that start is past the end.
                xStr = Mid(xStr, SInd + 2)
            Loop
        Catch
        End Try
        Return TmpArr
    End Function
    ''' <summary>
    ''' Pairs names and types by position after the key column. For example, "A,B" with
    ''' "INT,DATETIME" builds CREATE TABLE T(TABID INTEGER PRIMARY KEY,A INT,B DATETIME). A type
    ''' whose text contains a comma is split into two entries.
    ''' </summary>
    Public Function SCreateTable(ByVal ACon As SqlConnection, ByVal TBName As String, ByVal FNmStr As String, _
                                 ByVal FTypeStr As String, Optional ByVal KeyFieldName As String = "TABID")
        Try
            Dim xSql As String
            Dim i As Integer = 0
            Dim FNmArr, FTypeArr As ArrayList
            FNmArr = GetCSVValues(FNmStr)
            FTypeArr = GetCSVValues(FTypeStr)
            xSql = "CREATE TABLE " & TBName & "(" & KeyFieldName + " INTEGER PRIMARY KEY,"
            For i = 0 To FNmArr.Count - 1
                xSql += FNmArr(i) & " " & FTypeArr(i) & IIf(i = FNmArr.Count - 1, "", ",")
            Next i
            xSql += ")"
            SDBQuery(ACon, xSql, False)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
        ' Returns True whatever SDBQuery reports, so callers cannot detect a failed statement from
        ' this result.
        Return True
    End Function
    Public Function SAddFlds2Table(ByVal ACon As SqlConnection, ByVal TBName As String, ByVal FNmStr As String, _
                                    ByVal FTypeStr As String)
        Try
            Dim xSql As String
            Dim i As Integer = 0
            Dim FNmArr, FTypeArr As ArrayList
            FNmArr = GetCSVValues(FNmStr)
            FTypeArr = GetCSVValues(FTypeStr)
            ' Builds a single ALTER TABLE ... ADD with name-type pairs separated by commas, using
            ' the same positional pairing as SCreateTable.
            xSql = "ALTER TABLE " & TBName & " ADD "
            For i = 0 To FNmArr.Count - 1
                xSql += FNmArr(i) & " " & FTypeArr(i) & IIf(i = FNmArr.Count - 1, "", ",")
            Next i
            SDBQuery(ACon, xSql, False)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
        Return True
    End Function
    Public Function SAlterFldTable(ByVal ACon As SqlConnection, ByVal TBName As String, ByVal FNmStr As String, _
                                ByVal FTypeStr As String, _
                                ByVal FWidth As String)
        Try
            Dim xSql As String
            Dim i As Integer = 0
            Dim FNmArr, FTypeArr As ArrayList
            FNmArr = GetCSVValues(FNmStr)
            FTypeArr = GetCSVValues(FTypeStr)
            xSql = "ALTER TABLE " & TBName & " ALTER COLUMN "
            ' The full name and type strings are used here, giving for example ALTER TABLE T ALTER
            ' COLUMN Name VARCHAR (50).
            xSql += FNmStr & " " & FTypeStr & " (" & FWidth & ")"
            SDBQuery(ACon, xSql, False)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
        Return True
    End Function
    ''' <summary>
    ''' Returns a single value as in SGetValue when the query has one column, otherwise an Object
    ''' array with one entry per column. Only Double columns get a "0" default.
    ''' </summary>
    Public Function SGetMultValue(ByRef con As SqlConnection, ByVal cmdstr As String, Optional ByVal MsgDispFlg As Boolean = True)
        Dim sval As Object = ""
        Try
            Dim cmd As SqlCommand = Nothing
            Dim dr As SqlDataReader = Nothing
            cmd = New SqlCommand(cmdstr, con)
            dr = cmd.ExecuteReader
            dr.Read()
            If dr.FieldCount <= 1 Then
                If dr.GetFieldType(0).ToString = "System.Double" Then sval = "0"
                If dr.HasRows Then If dr.GetFieldType(0).ToString = "System.Double" Then sval = Val(dr(0).ToString) Else sval = dr(0).ToString
            Else
                Dim sArr(dr.FieldCount - 1) As Object
                Dim i As Integer = 0
                For i = 0 To dr.FieldCount - 1
                    sArr(i) = ""
                    ' Each column has its own Try, so one bad value produces a message but leaves
                    ' the other entries filled.
                    Try
                        If dr.GetFieldType(i).ToString = "System.Double" Then sArr(i) = "0"
                        If dr.HasRows Then If dr.GetFieldType(i).ToString = "System.Double" Then sArr(i) = Val(dr(i).ToString) Else sArr(i) = dr(i).ToString
                    Catch
                        MsgBox("Please Check value of " & dr(i).ToString)
                    End Try
                Next i
                sval = sArr
            End If
            SDisposeCmd(cmd, dr, Nothing)
        Catch ex As Exception
            If MsgDispFlg Then MsgBox(Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
        Return sval
    End Function
    ''' <summary>
    ''' Loads the whole result into a DataSet and binds its first table to the grid. The adapter
    ''' opens and closes the connection itself only if it is not already open.
    ''' </summary>
    Public Sub SFillGridData(ByRef con As SqlConnection, ByVal cmdstr As String, ByRef grid As DataGridView)
        Try
            Dim DbAdp As SqlDataAdapter = Nothing
            Dim DStg As New DataSet
            DbAdp = New SqlDataAdapter(cmdstr, con)
            DbAdp.Fill(DStg)
            grid.DataSource = DStg.Tables(0)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub
End Module
