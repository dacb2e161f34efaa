' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which Mono lacks and which can't be had here.
' A connection opens the SQLite file named by the connection string's Data Source (Mono.Data.Sqlite);
' a zero-byte file is an empty database; the password part is ignored.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection
        Implements ICloneable

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection

        Shared Sub New()
            JetFunctions.Register()
        End Sub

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

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return KeyValue("Data Source")
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion As String
            Get
                ' This version is fixed and is returned even while closed; the framework's
                ' OleDbConnection throws InvalidOperationException for ServerVersion on a closed
                ' connection.
                Return "04.00.0000"
            End Get
        End Property

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        ''' <summary>
        ''' This splits on every semicolon and strips quotes only at the ends, so a quoted value
        ''' that holds a semicolon is cut short, whereas the framework's connection string parser
        ''' keeps quoted values whole.
        ''' </summary>
        Private Function KeyValue(key As String) As String
            For Each part In _connectionString.Split(";"c)
                Dim i = part.IndexOf("="c)
                If i > 0 AndAlso String.Equals(part.Substring(0, i).Trim(), key, StringComparison.OrdinalIgnoreCase) Then
                    Return part.Substring(i + 1).Trim().Trim(""""c, "'"c)
                End If
            Next
            Return ""
        End Function

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("The connection is already open.")
            Dim file = DataSource
            If file = "" Then Throw New OleDbException("No data source was given in the connection string.")
            Dim local = JetPath.Resolve(file)
            If Not IO.File.Exists(local) Then Throw New OleDbException("Could not find file '" & file & "'.")
            Inner = New SqliteConnection("Data Source=" & local & ";Version=3;Pooling=False")
            Try
                Inner.Open()
            Catch ex As SqliteException
                Inner = Nothing
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then
                Inner.Close()
                Inner.Dispose()
                Inner = Nothing
            End If
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Sub ChangeDatabase(databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Public Shadows Function BeginTransaction() As OleDbTransaction
            ' On a closed connection Inner is Nothing, so this fails with NullReferenceException,
            ' whereas the framework's class throws InvalidOperationException.
            Return New OleDbTransaction(Me, Inner.BeginTransaction())
        End Function

        Public Shadows Function BeginTransaction(isolationLevel As IsolationLevel) As OleDbTransaction
            ' The isolation level is ignored here; the framework's class passes it to the
            ' provider.
            Return BeginTransaction()
        End Function

        Protected Overrides Function BeginDbTransaction(isolationLevel As IsolationLevel) As DbTransaction
            Return BeginTransaction()
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

        Public Function Clone() As Object Implements ICloneable.Clone
            Return New OleDbConnection(_connectionString)
        End Function
    End Class

    Public NotInheritable Class OleDbTransaction
        Inherits DbTransaction

        Private ReadOnly _connection As OleDbConnection
        Friend ReadOnly Inner As SqliteTransaction

        Friend Sub New(connection As OleDbConnection, inner As SqliteTransaction)
            _connection = connection
            Me.Inner = inner
        End Sub

        Public Shadows ReadOnly Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
        End Property

        Protected Overrides ReadOnly Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
        End Property

        Public Overrides ReadOnly Property IsolationLevel As IsolationLevel
            Get
                Return Inner.IsolationLevel
            End Get
        End Property

        Public Overrides Sub Commit()
            Inner.Commit()
        End Sub

        Public Overrides Sub Rollback()
            Inner.Rollback()
        End Sub
    End Class

    Public Class OleDbException
        Inherits DbException

        Public Sub New(message As String)
            MyBase.New(message)
        End Sub

        Public Sub New(message As String, inner As Exception)
            MyBase.New(message, inner)
        End Sub
    End Class

    ' Windows paths of the code (backslashes, drive letters, any letter case) as paths of this machine.
    Friend Module JetPath
        Function Resolve(file As String) As String
            Dim p = file.Replace("\"c, "/"c)
            If p.Length >= 2 AndAlso p(1) = ":"c Then p = p.Substring(2)
            If Path.DirectorySeparatorChar = "\"c Then Return file
            If IO.File.Exists(p) OrElse Not p.StartsWith("/") Then Return p
            Dim current = "/"
            For Each segment In p.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
                Dim exact = Path.Combine(current, segment)
                If Directory.Exists(exact) OrElse IO.File.Exists(exact) OrElse Not Directory.Exists(current) Then
                    current = exact
                Else
                    Dim found = Directory.EnumerateFileSystemEntries(current).FirstOrDefault(
                        Function(e) String.Equals(Path.GetFileName(e), segment, StringComparison.OrdinalIgnoreCase))
                    current = If(found, exact)
                End If
            Next
            Return current
        End Function
    End Module

End Namespace
