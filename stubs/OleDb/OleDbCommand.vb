' Stand-in for the Jet OLE DB provider: commands run on SQLite after JetSql turns the Jet SQL into SQLite's.
' A failed statement raises OleDbException with the engine's message, as Jet would.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbCommand
        Inherits DbCommand
        Implements ICloneable

        Private _connection As OleDbConnection
        Private _transaction As OleDbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(cmdText As String)
            CommandText = cmdText
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Sub New(cmdText As String, connection As OleDbConnection, transaction As OleDbTransaction)
            Me.New(cmdText, connection)
            _transaction = transaction
        End Sub

        Public Overrides Property CommandText As String = ""
        Public Overrides Property CommandTimeout As Integer = 30
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean = True
        Public Overrides Property UpdatedRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _connection
            End Get
            Set(value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _connection
            End Get
            Set(value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows Property Transaction As OleDbTransaction
            Get
                Return _transaction
            End Get
            Set(value As OleDbTransaction)
                _transaction = value
            End Set
        End Property

        Protected Overrides Property DbTransaction As DbTransaction
            Get
                Return _transaction
            End Get
            Set(value As DbTransaction)
                _transaction = CType(value, OleDbTransaction)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Public Shadows Function CreateParameter() As OleDbParameter
            Return New OleDbParameter()
        End Function

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return CreateParameter()
        End Function

        ''' <summary>
        ''' Cancel does nothing in this stub, whereas the framework's OleDbCommand asks the provider
        ''' to stop a running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Prepare does nothing here, not even the framework class's check that the connection is
        ''' set and open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Public Function Clone() As Object Implements ICloneable.Clone
            ' Only the text, connection, transaction and parameters are copied here; the
            ' framework's clone also carries CommandType, CommandTimeout, DesignTimeVisible and
            ' UpdatedRowSource.
            Dim c As New OleDbCommand(CommandText, _connection, _transaction)
            For Each p As OleDbParameter In _parameters
                c.Parameters.Add(CType(p.Clone(), OleDbParameter))
            Next
            Return c
        End Function

        ' The SQLite command for this one: the Jet SQL turned into SQLite's, the parameters by position.
        Private Function MakeInner() As SqliteCommand
            ' Every execute method names ExecuteReader in these messages, whereas the framework's
            ' class names the method that was actually called.
            If _connection Is Nothing Then Throw New InvalidOperationException("ExecuteReader: Connection property has not been initialized.")
            If _connection.State <> ConnectionState.Open Then Throw New InvalidOperationException("ExecuteReader requires an open and available Connection. The connection's current state is closed.")
            Dim sql = CommandText
            If CommandType = CommandType.TableDirect Then sql = "SELECT * FROM [" & sql & "]"
            Dim inner As New SqliteCommand(JetSql.Translate(sql), _connection.Inner)
            ' There is no check here that a command on a connection with a pending transaction was
            ' given that transaction; the framework's class throws InvalidOperationException in
            ' that case.
            If _transaction IsNot Nothing Then inner.Transaction = _transaction.Inner
            For Each p As OleDbParameter In _parameters
                If p.Direction = ParameterDirection.Input OrElse p.Direction = ParameterDirection.InputOutput Then
                    Dim sp As New SqliteParameter()
                    sp.Value = p.SqliteValue()
                    inner.Parameters.Add(sp)
                End If
            Next
            Return inner
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using inner = MakeInner()
                Try
                    Return inner.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using inner = MakeInner()
                Try
                    Using r = New OleDbDataReader(inner.ExecuteReader(), inner)
                        If r.Read() AndAlso r.FieldCount > 0 Then Return r.GetValue(0)
                        Return Nothing
                    End Using
                Catch ex As SqliteException
                    Throw New OleDbException(ex.Message, ex)
                End Try
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(behavior As CommandBehavior) As OleDbDataReader
            Dim inner = MakeInner()
            Try
                Dim r = New OleDbDataReader(inner.ExecuteReader(behavior And Not CommandBehavior.CloseConnection), inner)
                If (behavior And CommandBehavior.CloseConnection) <> 0 Then r.CloseWith = _connection
                Return r
            Catch ex As SqliteException
                inner.Dispose()
                Throw New OleDbException(ex.Message, ex)
            End Try
        End Function

        Protected Overrides Function ExecuteDbDataReader(behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function
    End Class

End Namespace
