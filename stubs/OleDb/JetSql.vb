' Stand-in for the Jet OLE DB provider: the Jet SQL that the suite sends, as SQLite's SQL,
' and the Jet functions it calls inside SQL (Val, Mid, one-argument IsNull) as SQLite functions.
Imports System.Globalization
Imports System.Text
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Friend Module JetSql

        Function FormatDate(d As DateTime) As String
            Return d.ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
        End Function

        ' Jet SQL -> SQLite SQL. String literals are left as they are.
        Function Translate(sql As String) As String
            Dim s = sql.Trim().TrimEnd(";"c)
            Dim code As New StringBuilder()
            Dim literals As New List(Of String)
            ' Take out the string literals ('..' and "..") so that only SQL text is changed.
            Dim i = 0
            While i < s.Length
                Dim c = s(i)
                If c = "'"c OrElse c = """"c Then
                    Dim j = i + 1
                    While j < s.Length
                        If s(j) = c Then
                            If j + 1 < s.Length AndAlso s(j + 1) = c Then
                                j += 2
                                Continue While
                            End If
                            Exit While
                        End If
                        j += 1
                    End While
                    Dim lit = s.Substring(i, Math.Min(j + 1, s.Length) - i)
                    ' Jet reads a double-quoted run as text, but SQLite first takes it as a name,
                    ' so it is rewritten as a single-quoted literal, with any single quotes inside
                    ' doubled.
                    If c = """"c Then lit = "'" & lit.Substring(1, lit.Length - 2).Replace("""""", """").Replace("'", "''") & "'"
                    code.Append(ChrW(1) & literals.Count & ChrW(2))
                    literals.Add(lit)
                    i = j + 1
                Else
                    code.Append(c)
                    i += 1
                End If
            End While
            Dim t = code.ToString()
            ' SQLite does not accept a column list after DELETE, which Jet allows as * or table.*.
            t = Regex.Replace(t, "\bDELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            t = Regex.Replace(t, "\bDELETE\s+[\w\[\]]+\.\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
            ' SQLite has no #date# literal, so each one becomes quoted text in the yyyy-MM-dd
            ' HH:mm:ss form built by FormatDate.
            t = Regex.Replace(t, "#([^#\r\n]+)#", Function(m) "'" & FormatDate(ParseJetDate(m.Groups(1).Value)) & "'")
            t = Regex.Replace(t, "@@IDENTITY", "last_insert_rowid()", RegexOptions.IgnoreCase)
            ' ISNULL is an SQLite operator word: Jet's one-argument IsNull(x) goes by another name.
            t = Regex.Replace(t, "\bISNULL\s*\(", "JETISNULL(", RegexOptions.IgnoreCase)
            ' Jet compares text with a number as numbers: Mid(date,4,2) = 4 finds '04'.
            t = Regex.Replace(t, "\b(MID\s*\([^()]*\))(\s*(=|<>|<=|>=|<|>)\s*-?\d+(\.\d+)?\b)", "CAST($1 AS REAL)$2", RegexOptions.IgnoreCase)
            If Regex.IsMatch(t, "^\s*(CREATE|ALTER)\s+TABLE\b", RegexOptions.IgnoreCase) Then t = JetDdl(t)
            ' Put the literals back.
            Return Regex.Replace(t, ChrW(1) & "(\d+)" & ChrW(2), Function(m) literals(CInt(m.Groups(1).Value)))
        End Function

        Private Function ParseJetDate(text As String) As DateTime
            Dim d As DateTime
            ' Month first, as Jet reads a #date#; where the first part can't be a month Jet takes it as the day.
            Dim formats = {"M/d/yyyy", "M/d/yy", "M/d/yyyy H:mm:ss", "M/d/yyyy h:mm:ss tt", "yyyy-M-d", "yyyy-M-d H:mm:ss", "yyyy/M/d", "d-MMM-yyyy", "MMM d, yyyy",
                           "d/M/yyyy", "d/M/yy", "d/M/yyyy H:mm:ss", "d/M/yyyy h:mm:ss tt"}
            If DateTime.TryParseExact(text.Trim(), formats, CultureInfo.InvariantCulture, DateTimeStyles.AllowWhiteSpaces, d) Then Return d
            Return DateTime.Parse(text, CultureInfo.InvariantCulture)
        End Function

        ' Jet DDL types as SQLite types that read back as the same .NET types.
        Private Function JetDdl(t As String) As String
            Dim m = Regex.Match(t, "^\s*ALTER\s+TABLE\s+(\S+)\s+ADD\s+(COLUMN\s+)?(.*)$", RegexOptions.IgnoreCase Or RegexOptions.Singleline)
            If m.Success Then
                ' Jet adds several columns in one statement; SQLite one a statement.
                Dim parts = SplitTopLevel(m.Groups(3).Value)
                Return String.Join("; ", parts.Select(Function(p) "ALTER TABLE " & m.Groups(1).Value & " ADD COLUMN " & JetTypes(p.Trim())))
            End If
            If Regex.IsMatch(t, "^\s*ALTER\s+TABLE\s+\S+\s+ALTER\s+COLUMN\b", RegexOptions.IgnoreCase) Then
                Return "SELECT 1" ' SQLite keeps any value in any column: a change of a column's type has nothing to do
            End If
            Dim open = t.IndexOf("("c)
            If open < 0 Then Return t
            Dim close = t.LastIndexOf(")"c)
            Dim cols = SplitTopLevel(t.Substring(open + 1, close - open - 1))
            Return t.Substring(0, open + 1) & String.Join(", ", cols.Select(Function(p) JetTypes(p.Trim()))) & t.Substring(close)
        End Function

        Private Function JetTypes(columnDef As String) As String
            ' The type follows the column's name; the name stays as it is ([date], [Number], ...).
            Dim name = Regex.Match(columnDef, "^\s*(\[[^\]]*\]|`[^`]*`|\S+)")
            If Not name.Success OrElse Regex.IsMatch(columnDef, "^\s*(CONSTRAINT|PRIMARY)\b", RegexOptions.IgnoreCase) Then Return columnDef
            Dim d = columnDef.Substring(name.Length)
            ' Jet's seed and step, as in COUNTER(1,1), are dropped: on a new table SQLite's
            ' AUTOINCREMENT starts at 1 and steps by 1.
            d = Regex.Replace(d, "\b(COUNTER|AUTOINCREMENT|IDENTITY)(\s*\(\s*\d+\s*,\s*\d+\s*\))?", "INTEGER PRIMARY KEY AUTOINCREMENT", RegexOptions.IgnoreCase)
            d = Regex.Replace(d, "\bNUMBER\b", "DOUBLE", RegexOptions.IgnoreCase)
            d = Regex.Replace(d, "\b(YESNO|BIT|LOGICAL)\b", "BOOLEAN", RegexOptions.IgnoreCase)
            d = Regex.Replace(d, "\b(MEMO|LONGTEXT|LONGCHAR|NOTE)\b", "TEXT", RegexOptions.IgnoreCase)
            ' SQLite has no fixed-point type; DECIMAL gives NUMERIC affinity, so values are kept
            ' as integers or doubles rather than as Jet's exact four-decimal currency.
            d = Regex.Replace(d, "\b(CURRENCY|MONEY)\b", "DECIMAL", RegexOptions.IgnoreCase)
            d = Regex.Replace(d, "\bShort\s+Integer\b", "SMALLINT", RegexOptions.IgnoreCase)
            d = Regex.Replace(d, "\bLong\s+Integer\b", "INTEGER", RegexOptions.IgnoreCase)
            d = Regex.Replace(d, "\bDATE\b", "DATETIME", RegexOptions.IgnoreCase)
            ' Jet compares and sorts text without regard to case.
            If Regex.IsMatch(d, "^\s*(TEXT|VARCHAR|CHAR|NVARCHAR|NCHAR|STRING)\b", RegexOptions.IgnoreCase) AndAlso
               Not Regex.IsMatch(d, "\bCOLLATE\b", RegexOptions.IgnoreCase) Then d &= " COLLATE NOCASE"
            Return name.Value & d
        End Function

        Private Function SplitTopLevel(list As String) As List(Of String)
            Dim parts As New List(Of String)
            Dim depth = 0, start = 0
            For k = 0 To list.Length - 1
                Select Case list(k)
                    Case "("c : depth += 1
                    Case ")"c : depth -= 1
                    Case ","c
                        If depth = 0 Then
                            parts.Add(list.Substring(start, k - start))
                            start = k + 1
                        End If
                End Select
            Next
            parts.Add(list.Substring(start))
            Return parts.Where(Function(p) p.Trim() <> "").ToList()
        End Function
    End Module

    Friend Module JetFunctions
        Private _registered As Boolean

        Sub Register()
            If _registered Then Return
            _registered = True
            For Each t In {GetType(ValFunction), GetType(MidFunction2), GetType(MidFunction3), GetType(IsNullFunction)}
                SqliteFunction.RegisterFunction(t)
            Next
        End Sub

        Function Text(v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return Nothing
            Return Convert.ToString(v, CultureInfo.InvariantCulture)
        End Function
    End Module

    <SqliteFunction(Name:="VAL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class ValFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim s = JetFunctions.Text(args(0))
            If s Is Nothing Then Return DBNull.Value
            Return Microsoft.VisualBasic.Conversion.Val(s)
        End Function
    End Class

    <SqliteFunction(Name:="MID", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend Class MidFunction2
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim s = JetFunctions.Text(args(0))
            If s Is Nothing Then Return DBNull.Value
            Return Microsoft.VisualBasic.Strings.Mid(s, CInt(args(1)))
        End Function
    End Class

    <SqliteFunction(Name:="MID", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend Class MidFunction3
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Dim s = JetFunctions.Text(args(0))
            If s Is Nothing Then Return DBNull.Value
            Return Microsoft.VisualBasic.Strings.Mid(s, CInt(args(1)), CInt(args(2)))
        End Function
    End Class

    <SqliteFunction(Name:="JETISNULL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend Class IsNullFunction
        Inherits SqliteFunction
        Public Overrides Function Invoke(args() As Object) As Object
            Return If(args(0) Is Nothing OrElse TypeOf args(0) Is DBNull, -1, 0)
        End Function
    End Class

End Namespace
