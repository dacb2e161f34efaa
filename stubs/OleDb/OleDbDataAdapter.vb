' Stand-in for the Jet OLE DB provider: the data adapter, on the framework's DbDataAdapter.
Imports System.Data.Common

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter
        Implements IDbDataAdapter, ICloneable

        Private _select, _insert, _update, _delete As OleDbCommand

        Public Sub New()
        End Sub

        Public Sub New(selectCommand As OleDbCommand)
            _select = selectCommand
        End Sub

        Public Sub New(selectCommandText As String, selectConnection As OleDbConnection)
            _select = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Sub New(selectCommandText As String, selectConnectionString As String)
            _select = New OleDbCommand(selectCommandText, New OleDbConnection(selectConnectionString))
        End Sub

        Public Shadows Property SelectCommand As OleDbCommand
            Get
                Return _select
            End Get
            Set(value As OleDbCommand)
                _select = value
            End Set
        End Property

        Public Shadows Property InsertCommand As OleDbCommand
            Get
                Return _insert
            End Get
            Set(value As OleDbCommand)
                _insert = value
            End Set
        End Property

        Public Shadows Property UpdateCommand As OleDbCommand
            Get
                Return _update
            End Get
            Set(value As OleDbCommand)
                _update = value
            End Set
        End Property

        Public Shadows Property DeleteCommand As OleDbCommand
            Get
                Return _delete
            End Get
            Set(value As OleDbCommand)
                _delete = value
            End Set
        End Property

        Private Property SelectCommandOfInterface As IDbCommand Implements IDbDataAdapter.SelectCommand
            Get
                Return _select
            End Get
            Set(value As IDbCommand)
                _select = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property InsertCommandOfInterface As IDbCommand Implements IDbDataAdapter.InsertCommand
            Get
                Return _insert
            End Get
            Set(value As IDbCommand)
                _insert = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property UpdateCommandOfInterface As IDbCommand Implements IDbDataAdapter.UpdateCommand
            Get
                Return _update
            End Get
            Set(value As IDbCommand)
                _update = CType(value, OleDbCommand)
            End Set
        End Property

        Private Property DeleteCommandOfInterface As IDbCommand Implements IDbDataAdapter.DeleteCommand
            Get
                Return _delete
            End Get
            Set(value As IDbCommand)
                _delete = CType(value, OleDbCommand)
            End Set
        End Property

        Private Function CloneAdapter() As Object Implements ICloneable.Clone
            ' The clone shares the same command objects and copies no table mappings or other
            ' adapter settings, whereas the framework's clone makes copies of the commands.
            Dim a As New OleDbDataAdapter()
            a._select = _select
            a._insert = _insert
            a._update = _update
            a._delete = _delete
            Return a
        End Function
    End Class

End Namespace
