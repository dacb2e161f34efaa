' Stand-in for the Jet OLE DB provider: a reader over SQLite's, as Jet's reader is read by the code.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        ' The rows are read at once and the SQLite statement ended, so an open reader holds no lock on the
        ' file (a Jet reader lets other connections write while it is open).
        Private ReadOnly _names As New List(Of String)
        Private ReadOnly _typeNames As New List(Of String)
        Private ReadOnly _types As New List(Of Type)
        Private ReadOnly _rows As New List(Of Object())
        Private ReadOnly _rowTypes As New List(Of Type())
        Private ReadOnly _schema As DataTable
        Private ReadOnly _recordsAffected As Integer
        Private _position As Integer = -1
        Private _closed As Boolean
        Friend CloseWith As OleDbConnection

        Friend Sub New(inner As SqliteDataReader, command As SqliteCommand)
            Try
                For i = 0 To inner.FieldCount - 1
                    _names.Add(inner.GetName(i))
                    _typeNames.Add(inner.GetDataTypeName(i))
                    _types.Add(inner.GetFieldType(i))
                Next
                If inner.FieldCount > 0 Then _schema = inner.GetSchemaTable()
                While inner.Read()
                    Dim values(inner.FieldCount - 1) As Object
                    Dim types(inner.FieldCount - 1) As Type
                    For i = 0 To inner.FieldCount - 1
                        values(i) = ReadValue(inner, i)
                        types(i) = inner.GetFieldType(i)
                    Next
                    _rows.Add(values)
                    _rowTypes.Add(types)
                End While
                _recordsAffected = inner.RecordsAffected
            Finally
                inner.Close()
                command.Dispose()
            End Try
        End Sub

        Private Shared Function ReadValue(inner As SqliteDataReader, ordinal As Integer) As Object
            Try
                Return inner.GetValue(ordinal)
            Catch ex As FormatException
                ' A date written as text in the local form (Jet takes it so); read it back the same way:
                ' day first, as the suite writes such dates, else in this system's form.
                Dim d As DateTime
                Dim text = inner.GetString(ordinal)
                If DateTime.TryParseExact(text.Trim(), {"d/M/yyyy", "d/M/yyyy H:mm:ss", "d-M-yyyy"}, Globalization.CultureInfo.InvariantCulture,
                                          Globalization.DateTimeStyles.None, d) Then Return d
                If DateTime.TryParse(text, d) Then Return d
                Return DBNull.Value
            End Try
        End Function

        Public Overrides Sub Close()
            ' Values stay readable after Close here, because neither GetValue nor Read checks
            ' _closed; the framework's reader throws InvalidOperationException once it is closed.
            If _closed Then Return
            _closed = True
            If CloseWith IsNot Nothing Then CloseWith.Close()
        End Sub

        Protected Overrides Sub Dispose(disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub

        Public Overrides Function GetValue(ordinal As Integer) As Object
            If _position < 0 OrElse _position >= _rows.Count Then Throw New InvalidOperationException("No data exists for the row/column.")
            Return _rows(_position)(ordinal)
        End Function

        Public Overrides Function GetValues(values() As Object) As Integer
            Dim n = Math.Min(values.Length, FieldCount)
            For i = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        Default Public Overrides ReadOnly Property Item(ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _names.Count
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _rows.Count > 0
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _closed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _recordsAffected
            End Get
        End Property

        ''' <summary>
        ''' This and the other typed getters go through Convert, so an Int64 column read by
        ''' GetInt32, or a number read by GetString, works here; the framework's reader does no
        ''' conversion and throws InvalidCastException.
        ''' </summary>
        Public Overrides Function GetBoolean(ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ordinal As Integer, dataOffset As Long, buffer() As Byte, bufferOffset As Integer, length As Integer) As Long
            Dim data = CType(GetValue(ordinal), Byte())
            If buffer Is Nothing Then Return data.Length
            Dim n = CInt(Math.Max(0, Math.Min(length, data.Length - dataOffset)))
            Array.Copy(data, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetChar(ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ordinal As Integer, dataOffset As Long, buffer() As Char, bufferOffset As Integer, length As Integer) As Long
            Dim data = GetString(ordinal).ToCharArray()
            If buffer Is Nothing Then Return data.Length
            Dim n = CInt(Math.Max(0, Math.Min(length, data.Length - dataOffset)))
            Array.Copy(data, dataOffset, buffer, bufferOffset, n)
            Return n
        End Function

        Public Overrides Function GetDataTypeName(ordinal As Integer) As String
            Return _typeNames(ordinal)
        End Function

        Public Overrides Function GetDateTime(ordinal As Integer) As DateTime
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetFieldType(ordinal As Integer) As Type
            ' After Read, this gives the type SQLite reports for the current row's value, which
            ' can differ from row to row; the framework's reader gives one type per column.
            If _position >= 0 AndAlso _position < _rows.Count AndAlso _rowTypes(_position)(ordinal) IsNot Nothing Then Return _rowTypes(_position)(ordinal)
            Return _types(ordinal)
        End Function

        Public Overrides Function GetFloat(ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ordinal As Integer) As Guid
            Return CType(GetValue(ordinal), Guid)
        End Function

        Public Overrides Function GetInt16(ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        Public Overrides Function GetName(ordinal As Integer) As String
            Return _names(ordinal)
        End Function

        Public Overrides Function GetOrdinal(name As String) As Integer
            Dim i = _names.FindIndex(Function(n) String.Equals(n, name, StringComparison.OrdinalIgnoreCase))
            If i < 0 Then Throw New IndexOutOfRangeException(name)
            Return i
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _schema
        End Function

        Public Overrides Function GetString(ordinal As Integer) As String
            Dim v = GetValue(ordinal)
            If TypeOf v Is DBNull Then Throw New InvalidCastException("The value is DBNull.")
            Return Convert.ToString(v)
        End Function

        Public Overrides Function IsDBNull(ordinal As Integer) As Boolean
            Return TypeOf GetValue(ordinal) Is DBNull
        End Function

        Public Overrides Function NextResult() As Boolean
            _position = _rows.Count
            Return False
        End Function

        Public Overrides Function Read() As Boolean
            If _position < _rows.Count Then _position += 1
            Return _position < _rows.Count
        End Function
    End Class

End Namespace
