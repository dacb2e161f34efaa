' Saves the layout shown on grid1 as a user report in StartFrm.cn. Each save writes one StoreRep
' row, a StoreDet row for each visible bound column and a SaveQry row for each filled condition of
' grid10, all keyed by one report id. Button14 opens Panel9 prefilled from the open report's row,
' found through bi. Button21 (new) or Button20 (overwrite) then sets saveflg and reveals Button15,
' which writes. Button17 and Button25 edit a saved report's description, and the close buttons
' hide their panels and re-enable grid1 through enbut.
Imports System.Data.OleDb
Partial Public Class YearSummary
    Inherits System.Windows.Forms.Form

    ' SAVE REPORT DETAIL: the report's title, author, date, description and page layout, saved as a
    ' new user report (ids below 1000, which GenReports lists under USER DEFINED REPORTS) or over
    ' the report that is open.
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        On Error Resume Next
        TextBox13.Text = ""
        TextBox8.Text = ""
        TextBox12.Text = StartFrm.user
        DateTimePicker4.Value = Today
        TextBox17.Text = 62
        CheckBox4.Checked = False
        ' bi.Find gives -1 when no row has this repid, and then the defaults above stay. Items 1,
        ' 4, 6 and 7 follow the StoreRep insert order in Button15: title, description, the
        ' TextBox17 value and the "1"/"0" tick.
        Dim idr As Integer = bi.Find("repid", repid)
        If repid > 0 And idr <> -1 Then
            TextBox13.Text = ds.Tables(0).Rows(idr).Item(1)
            TextBox8.Text = ds.Tables(0).Rows(idr).Item(4)
            TextBox17.Text = ds.Tables(0).Rows(idr).Item(6)
            CheckBox4.Checked = (ds.Tables(0).Rows(idr).Item(7) = "1")
        End If
        ' Overwrite is offered only for an open user report (ids 1 to 999). A report with id 1000
        ' or more can only be saved as a new one.
        Button20.Enabled = (repid > 0 And repid < 1000)
        ' Button15 stays hidden until Button21 or Button20 has set saveflg.
        Panel14.Visible = False
        Button15.Visible = False
        grid1.Enabled = False
        Panel9.Parent = Me
        Panel9.BringToFront()
        Panel9.Visible = True
        disbut()
    End Sub

    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        saveflg = 0
        Panel14.Visible = True
        Button15.Visible = True
        TextBox13.Focus()
    End Sub

    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        saveflg = 1
        Panel14.Visible = True
        Button15.Visible = True
        TextBox13.Focus()
    End Sub

    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        Dim newid As Double = repid
        Dim i As Integer
        ' A new report gets one above the highest id under 1000. For example, ids 3, 7 and 1005
        ' give 8, and with no user reports the id stays 1.
        If saveflg = 0 Then
            newid = 1
            For i = 0 To ds.Tables(0).Rows.Count - 1
                If ds.Tables(0).Rows(i).Item(0) < 1000 And ds.Tables(0).Rows(i).Item(0) >= newid Then newid = ds.Tables(0).Rows(i).Item(0) + 1
            Next
        End If
        Dim c As New OleDbCommand
        c.Connection = StartFrm.cn
        ' Clearing the id from all three tables first makes an overwrite replace the old layout
        ' instead of adding to it.
        For Each tb As String In New String() {"StoreRep", "StoreDet", "SaveQry"}
            c.CommandText = "delete * from " & tb & " where [Repid] = ?"
            c.Parameters.Clear()
            c.Parameters.AddWithValue("?", newid)
            c.ExecuteNonQuery()
        Next
        ' No column list is given, so the eight values must follow StoreRep's column order.
        c.CommandText = "insert into StoreRep values(?,?,?,?,?,?,?,?)"
        c.Parameters.Clear()
        c.Parameters.AddWithValue("?", newid)
        c.Parameters.AddWithValue("?", TextBox13.Text.Trim)
        c.Parameters.AddWithValue("?", TextBox12.Text)
        c.Parameters.AddWithValue("?", DateTimePicker4.Value.Date)
        c.Parameters.AddWithValue("?", TextBox8.Text)
        c.Parameters.AddWithValue("?", flag)
        c.Parameters.AddWithValue("?", TextBox17.Text)
        c.Parameters.AddWithValue("?", IIf(CheckBox4.Checked, "1", "0"))
        c.ExecuteNonQuery()
        ' The columns in their shown order, as setcols lays them out again.
        Dim cols = grid1.Columns.Cast(Of DataGridViewColumn)().Where(Function(x) x.Index > 0 And x.Visible And x.DataPropertyName <> "").OrderBy(Function(x) x.DisplayIndex)
        For Each col As DataGridViewColumn In cols
            c.CommandText = "insert into StoreDet values(?,?,?,?)"
            c.Parameters.Clear()
            c.Parameters.AddWithValue("?", newid)
            c.Parameters.AddWithValue("?", col.DataPropertyName)
            c.Parameters.AddWithValue("?", col.Width)
            ' A header broken over lines is stored with ";" in place of each line break.
            c.Parameters.AddWithValue("?", Replace(col.HeaderText, vbCrLf, ";"))
            c.ExecuteNonQuery()
        Next
        ' The conditions of the query builder, as setcols puts them back into grid10.
        For i = 0 To grid10.RowCount - 1
            ' Conditions with a blank second cell are not saved, which drops grid10's empty lines.
            ' Blanks in the other cells are written as "".
            If CType(grid10.Item(1, i).Value, String) <> "" Then
                c.CommandText = "insert into SaveQry values(?,?,?,?,?)"
                c.Parameters.Clear()
                c.Parameters.AddWithValue("?", newid)
                c.Parameters.AddWithValue("?", CType(grid10.Item(0, i).Value, String) & "")
                c.Parameters.AddWithValue("?", CType(grid10.Item(1, i).Value, String))
                c.Parameters.AddWithValue("?", CType(grid10.Item(2, i).Value, String) & "")
                c.Parameters.AddWithValue("?", CType(grid10.Item(3, i).Value, String) & "")
                c.ExecuteNonQuery()
            End If
        Next
        c.Dispose()
        ' Both repid and GenReports.repid take the id just written, so a later overwrite or
        ' description edit addresses this report.
        repid = newid
        GenReports.repid = newid
        Call checkstorage()
        MsgBox("Report Saved")
        Call Button19_Click(sender, e)
    End Sub

    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Panel9.Visible = False
        grid1.Enabled = True
        enbut()
    End Sub

    ' DESCRIPTION: the saved report's description, shown and changed.
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        On Error Resume Next
        Dim idr As Integer = bi.Find("repid", repid)
        TextBox15.Text = ""
        If idr <> -1 Then TextBox15.Text = ds.Tables(0).Rows(idr).Item(4)
        Panel10.Parent = Me
        Panel10.BringToFront()
        Panel10.Visible = True
    End Sub

    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        ' With no saved report (repid 0), there is no StoreRep row to update, and the panel just
        ' closes.
        If repid > 0 Then
            Dim c As New OleDbCommand("update StoreRep set [Description] = ? where [Repid] = ?", StartFrm.cn)
            c.Parameters.AddWithValue("?", TextBox15.Text)
            c.Parameters.AddWithValue("?", repid)
            c.ExecuteNonQuery()
            c.Dispose()
            Call checkstorage()
        End If
        Panel10.Visible = False
    End Sub

    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        Panel10.Visible = False
    End Sub

    ' X of the print panel, the column panel and Cancel of the query builder.
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        Button1.Enabled = True
        grid1.Enabled = True
        Panel2.Visible = False
        enbut()
    End Sub

    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        Button1.Enabled = True
        grid1.Enabled = True
        Panel5.Visible = False
        enbut()
    End Sub

    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Panel7.Visible = False
        ' grid1 takes over the height that the hidden Panel7 held.
        grid1.Height = grid1.Height + Panel7.Height
    End Sub

    ' Select All ticks or clears every row.
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        On Error Resume Next
        ' Column 0 holds each row's tick.
        For i As Integer = 0 To grid1.Rows.Count - 1
            grid1.Item(0, i).Value = CheckBox1.Checked
        Next
    End Sub

    Private Sub YearSummary_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        cl1.multicolor(Me, Color.WhiteSmoke, Color.SlateBlue)
    End Sub
End Class
