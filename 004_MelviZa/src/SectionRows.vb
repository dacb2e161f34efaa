Imports System.Data.OleDb

''' <summary>
''' The rows that the entry screens keep in the chosen dealer's Assesses_master.mdb
''' (Data\&lt;yr&gt;\&lt;id&gt;): one row a period for the Form 201 sections, a list of rows for the
''' registers. Columns and their types are those of Database's Assesses_masterDs, from which
''' DataDef builds the file.
''' </summary>
Public Module SectionRows

    Public Function DealerCn() As OleDbConnection
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb")
        cn.Open()
        Return cn
    End Function

    ''' <summary>The rows of table, or only those whose keycol equals key when keycol is given.</summary>
    Public Function ReadRows(ByVal table As String, Optional ByVal keycol As String = "", Optional ByVal key As Object = Nothing, Optional ByVal order As String = "") As DataTable
        Dim dt As New DataTable(table)
        Using cn As OleDbConnection = DealerCn()
            Dim cmd As New OleDbCommand("select * from [" & table & "]", cn)
            If keycol <> "" Then
                cmd.CommandText &= " where [" & keycol & "] = ?"
                cmd.Parameters.AddWithValue("@key", key)
            End If
            If order <> "" Then cmd.CommandText &= " order by [" & order & "]"
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(dt)
        End Using
        Return dt
    End Function

    ''' <summary>The first row of table whose keycol equals key, or Nothing.</summary>
    Public Function ReadRow(ByVal table As String, ByVal keycol As String, ByVal key As Object) As DataRow
        Dim dt As DataTable = ReadRows(table, keycol, key)
        If dt.Rows.Count = 0 Then Return Nothing
        Return dt.Rows(0)
    End Function

    ''' <summary>One more than the highest number in idcol (1 for an empty table).</summary>
    Public Function NextId(ByVal table As String, ByVal idcol As String) As Integer
        Dim top As Double = 0
        For Each r As DataRow In ReadRows(table).Rows
            If Val(r(idcol).ToString) > top Then top = Val(r(idcol).ToString)
        Next
        Return top + 1
    End Function

    ''' <summary>
    ''' Replaces the rows of table whose keycol equals key (all rows when keycol is "") by rows.
    ''' Every column of the table is written: a value the rows do not hold is 0 for a number, ""
    ''' for text and empty for a date, so the readers of the table find no gaps.
    ''' </summary>
    Public Sub WriteRows(ByVal table As String, ByVal keycol As String, ByVal key As Object, ByVal rows As IEnumerable(Of IDictionary))
        Dim schema As DataTable = New Database.Assesses_masterDs().Tables(table)
        Using cn As OleDbConnection = DealerCn()
            Dim cmd As New OleDbCommand("delete * from [" & table & "]", cn)
            If keycol <> "" Then
                cmd.CommandText &= " where [" & keycol & "] = ?"
                cmd.Parameters.AddWithValue("@key", key)
            End If
            cmd.ExecuteNonQuery()
            Dim names As New List(Of String)
            For Each c As DataColumn In schema.Columns
                names.Add("[" & c.ColumnName & "]")
            Next
            For Each values As IDictionary In rows
                cmd = New OleDbCommand("insert into [" & table & "] (" & String.Join(",", names.ToArray) & ") values (" & String.Join(",", Enumerable.Repeat("?", names.Count).ToArray) & ")", cn)
                For Each c As DataColumn In schema.Columns
                    Dim v As Object = Nothing
                    If values.Contains(c.ColumnName) Then v = values(c.ColumnName)
                    If IsDBNull(v) Then v = Nothing
                    If c.DataType Is GetType(String) Then
                        cmd.Parameters.AddWithValue("@" & c.ColumnName, If(v Is Nothing, "", CStr(v)))
                    ElseIf c.DataType Is GetType(DateTime) Then
                        If v IsNot Nothing AndAlso IsDate(v) Then
                            cmd.Parameters.AddWithValue("@" & c.ColumnName, CDate(v))
                        Else
                            cmd.Parameters.AddWithValue("@" & c.ColumnName, DBNull.Value)
                        End If
                    Else
                        cmd.Parameters.AddWithValue("@" & c.ColumnName, Val(If(v Is Nothing, "", v.ToString)))
                    End If
                Next
                cmd.ExecuteNonQuery()
            Next
        End Using
    End Sub

    ''' <summary>The period's one row of a Form 201 section, as WriteRows takes it.</summary>
    Public Sub WriteRow(ByVal table As String, ByVal keycol As String, ByVal key As Object, ByVal values As IDictionary)
        WriteRows(table, keycol, key, New IDictionary() {values})
    End Sub

    ''' <summary>
    ''' The dealer's paiddet slot (1-13) of a period code (title.mon), as part2 and part5 write
    ''' it: the months and the year are their own slot, the quarters 21-24 slots 4-7, 25 slot 13;
    ''' the other periods have none (0).
    ''' </summary>
    Public Function PaidSlot(ByVal mon As Integer) As Integer
        If mon >= 1 And mon <= 13 Then Return mon
        If mon >= 21 And mon <= 24 Then Return mon - 17
        If mon = 25 Then Return 13
        Return 0
    End Function

    ''' <summary>Column name -> box text for the boxes that stand for cols, in the same order (a "" column is left out).</summary>
    Public Function BoxValues(ByVal cols() As String, ByVal boxes() As TextBox) As Hashtable
        Dim h As New Hashtable(StringComparer.OrdinalIgnoreCase)
        For i As Integer = 0 To cols.Length - 1
            If cols(i) <> "" Then h(cols(i)) = boxes(i).Text
        Next
        Return h
    End Function

    ''' <summary>Shows the row's values in the boxes that stand for cols (a missing value is blank).</summary>
    Public Sub ShowValues(ByVal row As DataRow, ByVal cols() As String, ByVal boxes() As TextBox)
        For i As Integer = 0 To cols.Length - 1
            If cols(i) = "" Then Continue For
            If row Is Nothing OrElse IsDBNull(row(cols(i))) Then
                boxes(i).Text = ""
            Else
                boxes(i).Text = row(cols(i)).ToString
            End If
        Next
    End Sub

    ''' <summary>The rows of a grid's DataTable as WriteRows takes them, deleted rows left out.</summary>
    Public Function TableValues(ByVal dt As DataTable) As List(Of IDictionary)
        Dim rows As New List(Of IDictionary)
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted Then
                Dim h As New Hashtable(StringComparer.OrdinalIgnoreCase)
                For Each c As DataColumn In dt.Columns
                    h(c.ColumnName) = r(c)
                Next
                rows.Add(h)
            End If
        Next
        Return rows
    End Function
    ''' <summary>Shows a register's rows in its grid, the columns named in hidden left out.</summary>
    Public Sub ShowGrid(ByVal grid As DataGridView, ByVal dt As DataTable, ByVal ParamArray hidden() As String)
        grid.DataSource = dt
        For Each h As String In hidden
            If grid.Columns.Contains(h) Then grid.Columns(h).Visible = False
        Next
    End Sub

    ''' <summary>Gives each row of a register without a number in idcol the next one, from first on.</summary>
    Public Sub Number(ByVal dt As DataTable, ByVal idcol As String, ByVal first As Integer)
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted AndAlso Val(r(idcol).ToString) = 0 Then
                r(idcol) = first
                first += 1
            End If
        Next
    End Sub
    ''' <summary>Ends the grid's edit and commits the row being added, so that its DataTable holds it.</summary>
    Public Sub EndGrid(ByVal grid As DataGridView)
        grid.EndEdit()
        grid.BindingContext(grid.DataSource, grid.DataMember).EndCurrentEdit()
    End Sub
    ''' <summary>Removes the register's lines that hold nothing in any of cols (a blank line is not kept).</summary>
    Public Sub DropBlank(ByVal dt As DataTable, ByVal ParamArray cols() As String)
        For Each r As DataRow In dt.Select()
            Dim blank As Boolean = True
            For Each c As String In cols
                If Trim(r(c).ToString) <> "" AndAlso r(c).ToString <> "0" Then blank = False
            Next
            If blank Then r.Delete()
        Next
    End Sub
    ''' <summary>Column headings of a register's grid: pairs of column name and heading.</summary>
    Public Sub Titles(ByVal grid As DataGridView, ByVal ParamArray pairs() As String)
        For i As Integer = 0 To pairs.Length - 2 Step 2
            If grid.Columns.Contains(pairs(i)) Then grid.Columns(pairs(i)).HeaderText = pairs(i + 1)
        Next
    End Sub
    ''' <summary>The keys of the entry screens: Enter recomputes and moves on, F10 saves, F4 closes.</summary>
    Public Sub EntryKeys(ByVal frm As Form, ByVal e As KeyEventArgs, ByVal recal As Action, ByVal save As Action, ByVal close As Action)
        Select Case e.KeyCode
            Case Keys.Enter
                If recal IsNot Nothing Then recal()
                frm.SelectNextControl(frm.ActiveControl, True, True, True, True)
            Case Keys.F10
                save()
            Case Keys.F4
                close()
        End Select
    End Sub

    ''' <summary>
    ''' CLEAR of an entry screen: after the question (asked once more when twice) removes the
    ''' period's row of table and blanks the boxes.
    ''' </summary>
    Public Sub ClearRow(ByVal table As String, ByVal keycol As String, ByVal key As String, ByVal boxes() As TextBox, ByVal question As String, ByVal twice As Boolean)
        If MsgBox(question, MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        If twice AndAlso MsgBox("Are you Sure ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        WriteRows(table, keycol, key, New IDictionary() {})
        For Each box As TextBox In boxes
            box.Text = ""
        Next
    End Sub
    ''' <summary>
    ''' Shows the period's row of table in the boxes and its number in idbox (the next free number
    ''' for a new period). Returns the row, or Nothing for a new period.
    ''' </summary>
    Public Function ShowRow(ByVal table As String, ByVal keycol As String, ByVal key As String, ByVal cols() As String, ByVal boxes() As TextBox, ByVal idbox As TextBox, ByVal idcol As String) As DataRow
        Dim row As DataRow = ReadRow(table, keycol, key)
        ShowValues(row, cols, boxes)
        If row Is Nothing Then
            idbox.Text = NextId(table, idcol)
        Else
            idbox.Text = row(idcol).ToString
        End If
        Return row
    End Function
End Module
