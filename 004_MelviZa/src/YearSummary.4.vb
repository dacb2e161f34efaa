' Runs the year summary form, where grid1 shows one row per record with twelve monthly date
' columns taken from the Paymentds paiddet table. Users can edit a month's dates in the grid, open
' a month's full details in Panel4, choose and rename columns through Grid2 in Panel5, move
' columns, and print the grid through Printf. Grid2 relies on two parallel arrays: arr holds
' column captions and indarr holds the bound field names at the same index, and retindc and
' retindex convert between them. Each panel disables grid1 and the seven buttons in disbut, and
' its closing handler re-enables them. Most routines use On Error Resume Next, so a failing
' statement is skipped and the rest still run.
Imports Database.DatabaseClass
Imports System.Data.OleDb
Imports excel = Microsoft.Office.Interop.Excel

Partial Public Class YearSummary
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Builds the column picker with one row per caption in arr. A row is ticked and given the
    ''' current grid1 header only when grid1 already has a column bound to that caption's field in
    ''' indarr.
    ''' </summary>
    Sub setgrid2()
        On Error Resume Next
        Grid2.Rows.Clear()
        Grid2.Rows.Add(arr.Length - 1)

        Dim i As Integer

        For i = 0 To arr.Length - 1
            Grid2(1, i).Value = arr(i)
            If Not retindex(indarr(i)) = -1 Then
                Grid2(0, i).Value = True
                Grid2(2, i).Value = grid1.Columns(retindex(indarr(i))).HeaderText
            End If

        Next
    End Sub

    ''' <summary>
    ''' Closes the form and re-enables whichever form opened it. When GenReports is visible, its
    ''' StoreRep data and menu are reloaded first.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        If GenReports.Visible Then
            GenReports.StoreRepTableAdapter.Fill(GenReports.StoreRepDs.StoreRep)
            GenReports.SetGenRepMenu()
            GenReports.Enabled = True
        Else
            Returnfile.Enabled = True
        End If
        Me.Close()
    End Sub

    ''' <summary>
    ''' Copies the current row's twelve month cells (grid1 columns 2 to 13) into grd2(0..11). A cell
    ''' that cannot be read is stored as "1/1/1900", so UpdateQuery always gets twelve values.
    ''' </summary>
    Sub setarr()
        Dim idr, x As Integer
        idr = 0
        x = 0
        For i = 2 To 13
            Try
                grd2(x) = grid1.Item(i, grid1.CurrentRow.Index).Value
            Catch E As Exception
                grd2(x) = "1/1/1900"
            End Try

            x += 1
        Next

        ' The record id is read from the binding source's Position, not from the index that Find
        ' returns. It is only updated when the dealer in column 0 is found, so otherwise id keeps
        ' its previous value.
        Try
            idr = PaiddetBindingSource.Find("dealer", grid1.Item(0, grid1.CurrentRow.Index).Value)
            If Not (idr = -1) Then
                id = Me.Paymentds.Tables(0).Rows(PaiddetBindingSource.Position).Item("id")
            End If
        Catch E As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Writes the edited row's twelve dates back only while flg is 1 and flag is not 1. This stops
    ''' changes made while the grid is being filled or locked from reaching the database.
    ''' </summary>
    Private Sub grid1_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grid1.CellValueChanged
        On Error Resume Next
        If flg = 1 Then
            setarr()
            If flag <> 1 Then
                PaiddetTableAdapter.UpdateQuery(grd2(0), grd2(1), grd2(2), grd2(3), grd2(4), grd2(5), grd2(6), grd2(7), grd2(8), grd2(9), grd2(10), grd2(11), id)
            End If

        End If
    End Sub

    ''' <summary>
    ''' Re-enables the seven toolbar buttons that disbut turns off while a panel is open.
    ''' </summary>
    Sub enbut()
        Button1.Enabled = True
        Button10.Enabled = True
        Button14.Enabled = True
        Button29.Enabled = True
        Button30.Enabled = True
        Button31.Enabled = True
        Button32.Enabled = True
    End Sub

    Sub disbut()
        Button1.Enabled = False
        Button10.Enabled = False
        Button14.Enabled = False
        Button29.Enabled = False
        Button30.Enabled = False
        Button31.Enabled = False
        Button32.Enabled = False
    End Sub
    ''' <summary>
    ''' Opens the print settings panel (Panel2). It starts with defaults of 62 in TextBox16 and
    ''' CheckBox3 unchecked, then loads the saved report settings when repid matches a row in bi.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        cl1.initflggrid(fggrid1, grid1)
        TextBox16.Text = 62
        CheckBox3.Checked = False
        If repid > 0 Then
            Dim idr As Integer
            idr = bi.Find("repid", repid)
            If Not (idr = -1) Then
                TextBox1.Text = ds.Tables(0).Rows(idr).Item(1)
                TextBox16.Text = ds.Tables(0).Rows(idr).Item(6)
                ' Column 7 of the report row is a "1"/other flag for CheckBox3. Column 6 supplies
                ' the TextBox16 value and column 1 the TextBox1 text.
                If ds.Tables(0).Rows(idr).Item(7) = "1" Then
                    CheckBox3.Checked = True
                Else
                    CheckBox3.Checked = False
                End If

            End If
        End If
        grid1.Enabled = False
        Button1.Enabled = False
        Panel2.Parent = Me
        Panel2.BringToFront()
        Panel2.Visible = True
        disbut()
    End Sub

    ''' <summary>
    ''' Prints the grid. Header line breaks are turned into ";" first, so a two-line header "Assess"
    ''' + newline + "No" is passed to gridtorep1 as "Assess;No".
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        Dim i As Integer
        For i = 1 To grid1.Columns.Count - 1
            grid1.Columns(i).HeaderText = Replace(grid1.Columns(i).HeaderText, vbCrLf, ";")
        Next
        fggrid1.Item(0, 0).Value = True
        If TextBox16.Text = "" Then
            TextBox16.Text = 62
        End If
        cl1.gridtorep1(fggrid1, grid1, 1)
        Button1.Enabled = True
        grid1.Enabled = True
        Panel2.Visible = False
        Printf.FlagRep = "GridRep"
        ' This form stays disabled while Printf is shown.
        Me.Enabled = False
        Printf.Show()
        enbut()
    End Sub

    ''' <summary>
    ''' Moves the current column one place right, for both Button5 and Button30. Columns 0 and 1 are
    ''' never moved, and the last display position is the upper limit.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click, Button30.Click
        On Error Resume Next
        If grid1.CurrentCell.ColumnIndex > 1 Then
            If grid1.Columns(grid1.CurrentCell.ColumnIndex).DisplayIndex < grid1.Columns.Count - 1 Then
                grid1.Columns(grid1.CurrentCell.ColumnIndex).DisplayIndex += 1
            End If
        End If

    End Sub

    ''' <summary>
    ''' Moves the current column one place left, but never into display positions 0 to 2. Those
    ''' positions stay fixed.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click, Button31.Click
        On Error Resume Next
        If grid1.Columns(grid1.CurrentCell.ColumnIndex).DisplayIndex > 2 Then
            grid1.Columns(grid1.CurrentCell.ColumnIndex).DisplayIndex -= 1
        End If
    End Sub

    ''' <summary>
    ''' Maps the current column's field name assessdate1..assessdate12 to its month number and puts
    ''' the month caption in Label10. Months 4 to 7 carry two captions each.
    ''' </summary>
    Function setmonthval() As Integer
        On Error Resume Next
        Select Case LCase(grid1.Columns(grid1.CurrentCell.ColumnIndex).DataPropertyName)
            Case "assessdate1"
                Label10.Text = "JANUARY"
                Return 1
            Case "assessdate2"
                Label10.Text = "FEBRUARY"
                Return 2
            Case "assessdate3"
                Label10.Text = "MARCH"
                Return 3
            Case "assessdate4"
                Label10.Text = "APRIL/APRIL - JUNE"
                Return 4
            Case "assessdate5"
                Label10.Text = "MAY/JULY - SEPTEMBER"
                Return 5
            Case "assessdate6"
                Label10.Text = "JUNE/OCTOBER - DECEMBER"
                Return 6
            Case "assessdate7"
                Label10.Text = "JULY/JANUARY - MARCH"
                Return 7
            Case "assessdate8"
                Label10.Text = "AUGUST"
                Return 8
            Case "assessdate9"
                Label10.Text = "SEPTEMBER"
                Return 9
            Case "assessdate10"
                Label10.Text = "OCTOBER"
                Return 10
            Case "assessdate11"
                Label10.Text = "NOVEMBER"
                Return 11
            Case "assessdate12"
                Label10.Text = "DECEMBER"
                Return 12
            ' No Return is reached for any other column, so the function yields the Integer
            ' default 0.
            Case Else


        End Select
    End Function
    ''' <summary>
    ''' A single click on column 0 flips that row's check value.
    ''' </summary>
    Private Sub grid1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid1.Click
        On Error Resume Next
        If grid1.CurrentCell.ColumnIndex = 0 Then
            If grid1.Item(0, grid1.CurrentCell.RowIndex).Value = True Then
                grid1.Item(0, grid1.CurrentCell.RowIndex).Value = False
            Else
                grid1.Item(0, grid1.CurrentCell.RowIndex).Value = True
            End If

        End If

    End Sub

    ''' <summary>
    ''' Opens the Panel4 editor for one month. This happens only when flag is not 1 and the clicked
    ''' column's header begins with "DATE" in any letter case.
    ''' </summary>
    Private Sub grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid1.DoubleClick
        On Error Resume Next
        If flag = 1 Then Exit Sub
        If UCase(Mid(grid1.Columns(grid1.CurrentCell.ColumnIndex).HeaderText, 1, 4)) = "DATE" Then
            nomon = -1
            nomon = setmonthval()
            If Not (nomon = -1) Then
                Panel4.Parent = Me
                Panel4.BringToFront()
                Label10.Left = (Panel4.Width - Label10.Width) / 2
                grid1.Enabled = False
                Button1.Enabled = False
                ' The six month fields are read by appending the month number to each field name.
                ' For example, nomon 3 reads assessdate3, assessno3, submitedby3, juridiction3,
                ' orderno3 and orderdt3 from the Paymentds row at the grid's row index.
                TextBox7.Text = Me.Paymentds.Tables(0).Rows(grid1.CurrentCell.RowIndex).Item("assessdate" & nomon)
                TextBox2.Text = Me.Paymentds.Tables(0).Rows(grid1.CurrentCell.RowIndex).Item("assessno" & nomon)
                TextBox3.Text = Me.Paymentds.Tables(0).Rows(grid1.CurrentCell.RowIndex).Item("submitedby" & nomon)
                TextBox4.Text = Me.Paymentds.Tables(0).Rows(grid1.CurrentCell.RowIndex).Item("juridiction" & nomon)
                TextBox5.Text = Me.Paymentds.Tables(0).Rows(grid1.CurrentCell.RowIndex).Item("orderno" & nomon)
                TextBox6.Text = Me.Paymentds.Tables(0).Rows(grid1.CurrentCell.RowIndex).Item("orderdt" & nomon)

                id1 = Me.Paymentds.Tables(0).Rows(grid1.CurrentCell.RowIndex).Item("id")

                ' An order date stored as "01/01/1900" is shown as an empty box.
                If TextBox6.Text = "01/01/1900" Then TextBox6.Text = ""
                Panel4.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Saves the Panel4 fields for month nomon through the matching Update1..Update12 query, then
    ''' reloads paiddet for Assessessel.id and rebuilds the grid.
    ''' </summary>
    Sub updatetab()
        On Error Resume Next
        Dim ddt1, ddt2 As Object
        ' An empty date box is sent as Nothing. Any other text goes through retmdy and then CDate
        ' before it is passed to the query.
        If TextBox6.Text = "" Then
            ddt1 = Nothing
        Else
            ddt1 = TextBox6.Text
            ddt1 = Class1.cls2.retmdy(ddt1)
            ddt1 = CDate(ddt1)


        End If
        If TextBox7.Text = "" Then
            ddt2 = Nothing
        Else
            ddt2 = TextBox7.Text
            ddt2 = Class1.cls2.retmdy(ddt2)
            ddt2 = CDate(ddt2)

        End If
        ' The argument order is assessment no., submitted by, jurisdiction, order no., order date
        ' (TextBox6), assessment date (TextBox7), then id1. A nomon outside 1 to 12 runs no
        ' update, but the reload below still happens.
        Select Case nomon
            Case 1
                PaiddetTableAdapter.Update1(TextBox2.Text, TextBox3.Text, _
                   TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)
            Case 2
                PaiddetTableAdapter.Update2(TextBox2.Text, TextBox3.Text, _
                                 TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)
            Case 3
                PaiddetTableAdapter.Update3(TextBox2.Text, TextBox3.Text, _
                                 TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)
            Case 4
                PaiddetTableAdapter.Update4(TextBox2.Text, TextBox3.Text, _
                                  TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)
            Case 5
                PaiddetTableAdapter.Update5(TextBox2.Text, TextBox3.Text, _
                                 TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)
            Case 6
                PaiddetTableAdapter.Update6(TextBox2.Text, TextBox3.Text, _
                               TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)
            Case 7
                PaiddetTableAdapter.Update7(TextBox2.Text, TextBox3.Text, _
                               TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)
            Case 8
                PaiddetTableAdapter.Update8(TextBox2.Text, TextBox3.Text, _
                               TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)
            Case 9
                PaiddetTableAdapter.Update9(TextBox2.Text, TextBox3.Text, _
                                TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)
            Case 10
                PaiddetTableAdapter.Update10(TextBox2.Text, TextBox3.Text, _
                                TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)
            Case 11
                PaiddetTableAdapter.Update11(TextBox2.Text, TextBox3.Text, _
                               TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)
            Case 12
                PaiddetTableAdapter.Update12(TextBox2.Text, TextBox3.Text, _
                     TextBox4.Text, TextBox5.Text, ddt1, ddt2, id1)

        End Select
        PaiddetTableAdapter.FillById(Me.Paymentds.paiddet, Assessessel.id)
        setcols()
        uptdgrd()
    End Sub
    ''' <summary>
    ''' A non-zero exmon overrides the month chosen by the double-click before the panel is saved.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error Resume Next
        If Not (exmon = 0) Then nomon = exmon
        updatetab()
        grid1.Enabled = True
        Button1.Enabled = True
        Panel4.Visible = False
    End Sub


    ''' <summary>
    ''' Opens the column picker panel (Panel5) for both Button11 and Button29.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click, Button29.Click
        On Error Resume Next
        grid1.Enabled = False
        Button1.Enabled = False
        Panel5.Parent = Me
        Panel5.BringToFront()
        Panel5.Visible = True
        disbut()
    End Sub

    ''' <summary>
    ''' Removes from grid1 each column whose field's caption is unticked in Grid2. Every Exit For
    ''' here leaves only the loop over i, so the scan continues with the next grid1 column.
    ''' </summary>
    Sub checkmaingrd()
        On Error Resume Next
        Dim j, id, i As Integer
        For j = 1 To grid1.Columns.Count - 1
            For i = 0 To Grid2.RowCount - 1
                If indarr(i) = grid1.Columns(j).DataPropertyName Then
                    ' Finds the Grid2 row showing caption arr(i). Grid2 rows are matched by
                    ' caption text, not by position.
                    For id = 0 To Grid2.RowCount - 1
                        If Grid2(1, id).Value = arr(i) Then Exit For
                    Next

                    If Grid2(0, id).Value = False Then
                        If Grid2(1, id).Value <> "" Then

                            Dim k As Integer = retindex(indarr(i))
                            If k = -1 Then
                                Exit For
                            Else
                                grid1.Columns.RemoveAt(k)
                                Exit For
                            End If

                        End If

                    Else
                        Exit For
                    End If
                End If

            Next
        Next
    End Sub
    ''' <summary>
    ''' Applies the column picker: it drops unticked columns, refreshes the grid, closes Panel5 and
    ''' re-enables the buttons.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        On Error Resume Next
        Button1.Enabled = True
        grid1.Enabled = True
        checkmaingrd()
        uptdgrd()
        Panel5.Visible = False
        enbut()
    End Sub

    ''' <summary>
    ''' Returns the Index of the grid1 column bound to strprp, comparing without regard to letter
    ''' case, or -1 when there is none. Column 0 is never searched.
    ''' </summary>
    Function retindex(ByVal strprp As String) As Integer
        On Error Resume Next
        Dim i As Integer
        For i = 1 To grid1.Columns.Count - 1
            If UCase(grid1.Columns(i).DataPropertyName) = UCase(strprp) Then Return grid1.Columns(i).Index
        Next

        Return -1
    End Function
    ''' <summary>
    ''' Returns the position of caption txt in arr, or -1. That position also indexes indarr.
    ''' </summary>
    Function retindc(ByVal txt As String) As Integer
        On Error Resume Next
        Dim i As Integer
        For i = 0 To arr.Length - 1
            If arr(i) = txt Then Return i
        Next
        Return -1
    End Function

    ''' <summary>
    ''' Changes in Grid2 are ignored until flaggrid is set by a click on Grid2. Column 0 adds or
    ''' removes the grid1 column bound to that row's field, and any other column renames it.
    ''' </summary>
    Private Sub Grid2_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid2.CellValueChanged
        On Error Resume Next
        If flaggrid = 0 Then Exit Sub
        Dim ind As Integer
        If Grid2.CurrentCell.ColumnIndex = 0 Then
            If Grid2(0, Grid2.CurrentCell.RowIndex).Value = False Then
                ind = retindex(indarr(retindc(Grid2(1, Grid2.CurrentCell.RowIndex).Value)))
                If ind = -1 Then Exit Sub
                grid1.Columns.RemoveAt(ind)
            Else
                ' A ticked field is added as a new column named by its caption and bound to indarr
                ' at the same index. Its header is the custom text with ";" turned into a line
                ' break, or the caption when that text is empty. The column is then placed just
                ' right of the current column.
                grid1.Columns.Add(Grid2(1, Grid2.CurrentCell.RowIndex).Value, Grid2(1, Grid2.CurrentCell.RowIndex).Value)
                grid1.Update()
                ind = grid1.Columns.Count - 1
                grid1.Columns(ind).DataPropertyName = indarr(retindc(Grid2(1, Grid2.CurrentCell.RowIndex).Value))
                If Grid2(2, Grid2.CurrentCell.RowIndex).Value = "" Then
                    grid1.Columns(ind).HeaderText = arr(retindc(Grid2(1, Grid2.CurrentCell.RowIndex).Value))
                Else
                    grid1.Columns(ind).HeaderText = Replace(Grid2(2, Grid2.CurrentCell.RowIndex).Value, ";", vbCrLf)
                End If

                grid1.Columns(ind).DisplayIndex = grid1.Columns(grid1.CurrentCell.ColumnIndex).DisplayIndex + 1

            End If
        Else
            ' Editing the name column only renames a grid1 column that already exists. If the
            ' field is not shown, nothing changes.
            ind = retindex(indarr(retindc(Grid2(1, Grid2.CurrentCell.RowIndex).Value)))
            If ind = -1 Then Exit Sub
            If Grid2(2, Grid2.CurrentCell.RowIndex).Value = "" Then
                grid1.Columns(ind).HeaderText = arr(retindc(Grid2(1, Grid2.CurrentCell.RowIndex).Value))
            Else
                grid1.Columns(ind).HeaderText = Replace(Grid2(2, Grid2.CurrentCell.RowIndex).Value, ";", vbCrLf)
            End If

        End If
    End Sub


    ''' <summary>
    ''' Lets Grid2 edits reach grid1 once the user has clicked in the picker.
    ''' </summary>
    Private Sub Grid2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.Click
        flaggrid = 1
    End Sub
End Class
