Imports System.Data.OleDb
''' <summary>
''' The rows that the application-form screens (Forms 101, 106, 206, 209, 214, 306, 601) keep for the
''' selected dealer: read from their table into a grid and written back whole when saved.
''' </summary>
Public Module AppTable

    ''' <summary>Data\Application.mdb of the data folder.</summary>
    Public Function AppDb() As String
        Return StartFrm.StrDataDir & "\Data\Application.mdb"
    End Function

    ''' <summary>The selected dealer's Assesses_master.mdb of the year.</summary>
    Public Function MastDb() As String
        Return StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
    End Function

    ''' <summary>The rows of table whose keycol is id (all rows when keycol is ""); new rows get id.</summary>
    Public Function Fill(ByVal db As String, ByVal table As String, ByVal keycol As String, ByVal id As String) As DataTable
        Dim t As New DataTable(table)
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db)
            Dim cmd As New OleDbCommand("select * from [" & table & "]", cn)
            If keycol <> "" Then
                cmd.CommandText = cmd.CommandText & " where [" & keycol & "] = ?"
                cmd.Parameters.AddWithValue("?", id)
            End If
            Dim da As New OleDbDataAdapter(cmd)
            da.Fill(t)
        End Using
        If keycol <> "" Then t.Columns(keycol).DefaultValue = id
        Return t
    End Function

    ''' <summary>Replaces the rows of table whose keycol is id (all rows when keycol is "") by the rows of t.</summary>
    Public Sub Save(ByVal db As String, ByVal t As DataTable, ByVal keycol As String, ByVal id As String)
        Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & db)
            cn.Open()
            Dim cmd As New OleDbCommand("delete * from [" & t.TableName & "]", cn)
            If keycol <> "" Then
                cmd.CommandText = cmd.CommandText & " where [" & keycol & "] = ?"
                cmd.Parameters.AddWithValue("?", id)
            End If
            cmd.ExecuteNonQuery()
            Dim cols As New List(Of String)
            For Each c As DataColumn In t.Columns
                cols.Add("[" & c.ColumnName & "]")
            Next
            For Each row As DataRow In t.Rows
                If row.RowState = DataRowState.Deleted Then Continue For
                ' A row left empty in the grid is not kept.
                If row.ItemArray.All(Function(v) IsDBNull(v) OrElse v.ToString() = "" OrElse keycol <> "" AndAlso v.ToString() = id) Then Continue For
                Dim ins As New OleDbCommand("insert into [" & t.TableName & "] (" & String.Join(",", cols) & ") values (" & String.Join(",", Enumerable.Repeat("?", cols.Count)) & ")", cn)
                For Each c As DataColumn In t.Columns
                    ins.Parameters.AddWithValue("?", row(c))
                Next
                ins.ExecuteNonQuery()
            Next
        End Using
        t.AcceptChanges()
    End Sub

    ''' <summary>Saves the rows of a screen's grid (the edit in progress included).</summary>
    Public Sub SaveGrid(ByVal grid As DataGridView, ByVal db As String, ByVal t As DataTable, ByVal keycol As String, ByVal id As String)
        Try
            grid.EndEdit()
            grid.BindingContext(t).EndCurrentEdit()
            Save(db, t, keycol, id)
            MsgBox("Saved")
        Catch ex As Exception
            MsgBox("ERR/SAVE : " & ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Prints the form of the grid's current row: its idcol goes to box, where the print engine's
    ''' field is read from, and the screen waits disabled while Printf prints FlagRep flag.
    ''' </summary>
    Public Function PrintRow(ByVal frm As Form, ByVal grid As DataGridView, ByVal box As TextBox, ByVal idcol As String, ByVal flag As String) As Boolean
        If grid.CurrentRow Is Nothing OrElse grid.CurrentRow.IsNewRow Then
            MsgBox("Select the row to print !")
            Return False
        End If
        box.Text = grid.CurrentRow.Cells(idcol).Value & ""
        frm.Enabled = False
        Printf.FlagRep = flag
        Printf.Show()
        Return True
    End Function
End Module
