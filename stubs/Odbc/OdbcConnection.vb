' Stand-in for ODBC with the dBASE driver ("Dsn=dBASE Files;dbq=<folder>"), which can't be had here.
' The folder is the database and each <name>.dbf in it is the table <name>. A statement runs on an
' in-memory SQLite database (Mono.Data.Sqlite) into which the .dbf tables it names are read afresh.
' The callers only read, so nothing is written back to the .dbf files.
Imports System.Data.Common
Imports System.IO
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.Odbc

    Public NotInheritable Class OdbcConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Private _state As ConnectionState = ConnectionState.Closed

        Public Sub New()
        End Sub

        Public Sub New(connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _connectionString
            End Get
            Set(value As String)
                _connectionString = If(value, "")
            End Set
        End Property

        ' The dBASE driver names the folder of dbq as the database, as it was given.
        Public Overrides ReadOnly Property Database As String
            Get
                Return KeyValue("dbq")
            End Get
        End Property

        ''' <summary>
        ''' A fixed text here; the real connection asks the driver for the data source name.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource As String
            Get
                Return "dBASE Files"
            End Get
        End Property

        ''' <summary>
        ''' A fixed text here, readable even while closed; the real connection asks the driver and
        ''' throws InvalidOperationException while closed.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                Return _state
            End Get
        End Property

        Private Function KeyValue(key As String) As String
            For Each part In _connectionString.Split(";"c)
                Dim i = part.IndexOf("="c)
                If i > 0 AndAlso String.Equals(part.Substring(0, i).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return part.Substring(i + 1).Trim()
                End If
            Next
            Return ""
        End Function

        Public Overrides Sub Open()
            If _state = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already Open (state=Open).")
            If Not Directory.Exists(DbfFile.LocalPath(Database)) Then
                Throw New OdbcException("ERROR [HY024] [Microsoft][ODBC dBase Driver] '" & Database & "' is not a valid path.")
            End If
            _state = ConnectionState.Open
        End Sub

        Public Overrides Sub Close()
            _state = ConnectionState.Closed
        End Sub

        ''' <summary>
        ''' Always throws in this stub; the real connection asks the driver to switch the current
        ''' catalog.
        ''' </summary>
        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        ''' <summary>
        ''' Always throws here, while the real connection starts a driver transaction, so
        ''' BeginTransaction fails in this stub.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OdbcCommand("", Me)
        End Function

        ' An in-memory SQLite database holding the .dbf tables that the statement names.
        Friend Function OpenWorkspace(sql As String) As SqliteConnection
            If _state <> ConnectionState.Open Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is closed.")
            Dim work As New SqliteConnection("Data Source=:memory:;Version=3")
            work.Open()
            Try
                For Each m As Match In Regex.Matches(sql, "\b(?:FROM|JOIN)\s+\[?([\w$]+)\]?", RegexOptions.IgnoreCase)
                    Dim table = m.Groups(1).Value
                    Dim file = DbfFile.Find(Database, table)
                    If file Is Nothing Then
                        Throw New OdbcException("ERROR [42S02] [Microsoft][ODBC dBase Driver] The Microsoft Jet database engine could not find the object '" & table & "'.")
                    End If
                    DbfFile.Load(file, table, work)
                Next
            Catch
                work.Dispose()
                Throw
            End Try
            Return work
        End Function
    End Class

    Public NotInheritable Class OdbcException
        Inherits DbException

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    ' Reads a dBASE III/IV table file: a header of field descriptors, then fixed-length records.
    Friend Module DbfFile
        Private ReadOnly Latin1 As Encoding = Encoding.GetEncoding(28591)

        ' A Windows folder path of the code (backslashes, drive letter, any letter case) on this machine.
        Function LocalPath(folder As String) As String
            Dim p = folder.Replace("\"c, "/"c)
            If p.Length >= 2 AndAlso p(1) = ":"c Then p = p.Substring(2)
            If Path.DirectorySeparatorChar = "\"c Then Return folder
            Dim current = If(p.StartsWith("/"), "/", Directory.GetCurrentDirectory())
            For Each segment In p.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim exact = Path.Combine(current, segment)
                If Not Directory.Exists(exact) AndAlso Directory.Exists(current) Then
                    exact = If(Directory.GetDirectories(current).FirstOrDefault(
                        Function(e) String.Equals(Path.GetFileName(e), segment, StringComparison.OrdinalIgnoreCase)), exact)
                End If
                current = exact
            Next
            Return current
        End Function

        Function Find(folder As String, table As String) As String
            Dim dir = LocalPath(folder)
            If Not Directory.Exists(dir) Then Return Nothing
            Return Directory.GetFiles(dir).FirstOrDefault(
                Function(f) String.Equals(Path.GetFileName(f), table & ".dbf", StringComparison.OrdinalIgnoreCase))
        End Function

        Sub Load(file As String, table As String, work As SqliteConnection)
            Dim b = IO.File.ReadAllBytes(file)
            If b.Length < 32 Then Throw New OdbcException("ERROR [HY000] [Microsoft][ODBC dBase Driver] External table is not in the expected format.")
            Dim count = BitConverter.ToInt32(b, 4)
            Dim headerLen As Integer = BitConverter.ToUInt16(b, 8)
            Dim recordLen As Integer = BitConverter.ToUInt16(b, 10)
            Dim names As New List(Of String), types As New List(Of Char), offsets As New List(Of Integer), lengths As New List(Of Integer)
            Dim offset = 1
            Dim pos = 32
            While pos + 32 <= headerLen AndAlso b(pos) <> &HD
                names.Add(Latin1.GetString(b, pos, 11).Split(ChrW(0))(0).Trim())
                types.Add(Char.ToUpperInvariant(ChrW(b(pos + 11))))
                offsets.Add(offset)
                lengths.Add(b(pos + 16))
                offset += b(pos + 16)
                pos += 32
            End While
            Dim cols = names.Select(Function(n, i) "[" & n & "] " & SqlType(types(i))).ToArray()
            Using cmd = work.CreateCommand()
                cmd.CommandText = "DROP TABLE IF EXISTS [" & table & "]; CREATE TABLE [" & table & "] (" & String.Join(", ", cols) & ")"
                cmd.ExecuteNonQuery()
            End Using
            Using tx = work.BeginTransaction(), cmd = work.CreateCommand()
                cmd.CommandText = "INSERT INTO [" & table & "] VALUES (" & String.Join(",", names.Select(Function(n) "?")) & ")"
                For r = 0 To count - 1
                    Dim start = headerLen + r * recordLen
                    If start + recordLen > b.Length Then Exit For
                    If b(start) = AscW("*"c) Then Continue For
                    cmd.Parameters.Clear()
                    For i = 0 To names.Count - 1
                        cmd.Parameters.Add(New SqliteParameter() With {.Value = FieldValue(types(i), Latin1.GetString(b, start + offsets(i), lengths(i)))})
                    Next
                    cmd.ExecuteNonQuery()
                Next
                tx.Commit()
            End Using
        End Sub

        ' Character fields compare without regard to case, as the driver's do.
        Private Function SqlType(t As Char) As String
            Select Case t
                Case "N"c, "F"c, "B"c, "Y"c, "I"c : Return "DOUBLE"
                Case "D"c : Return "DATETIME"
                Case "L"c : Return "BOOLEAN"
                Case Else : Return "TEXT COLLATE NOCASE"
            End Select
        End Function

        ' A blank number or date is Null; text loses its trailing blanks.
        Private Function FieldValue(t As Char, raw As String) As Object
            Dim s = raw.Trim()
            Select Case t
                Case "N"c, "F"c
                    Dim d As Double
                    If Double.TryParse(s, Globalization.NumberStyles.Float, Globalization.CultureInfo.InvariantCulture, d) Then Return d
                    Return DBNull.Value
                Case "D"c
                    Dim d As Date
                    If Date.TryParseExact(s, "yyyyMMdd", Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.None, d) Then Return d
                    Return DBNull.Value
                Case "L"c
                    If s = "" OrElse s = "?" Then Return DBNull.Value
                    Return "TtYy".Contains(s(0))
                Case "M"c
                    ' Memo fields always come out as Null, because the memo file kept beside the
                    ' table is never read; the real dBASE driver returns the memo text.
                    Return DBNull.Value
                Case Else
                    Return raw.TrimEnd(" "c, ChrW(0))
            End Select
        End Function
    End Module

End Namespace
