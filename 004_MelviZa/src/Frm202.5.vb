' Handles a data-entry form that works out percentage amounts in a grid, keeps date and figure
' boxes in step, and pulls earlier totals from the period records and from the previous year's
' database. Editing or entering a grid row recomputes its third cell from the first two. Leaving a
' figure box calls calculation(), and some boxes hand focus on to Button1, Button2 or Button3.
' GetPrevRetVal sums earlier months through the bi binding source over ds. GetPrevTurnover opens
' the previous year's files by tin number. Clearing deletes the period's rows, closes the
' connection, returns control to title and closes this form.
Imports System.Data.Odbc
Imports System.Data.OleDb

Partial Public Class Frm202
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Focus targets for the LostFocus handlers of TextBox37, TextBox12 and TextBox34.
    ''' </summary>
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button

    ''' <summary>
    ''' Scratch operands shared by the two grid handlers; each handler reloads them from the current
    ''' row before use.
    ''' </summary>
    Dim a As Double
    Dim b As Double

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        GroupBox4.Visible = True
        init_grid(sperc1, 0)

    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        GroupBox4.Visible = True
        init_grid(pperc1, 2)

    End Sub
    ''' <summary>
    ''' Only while CheckBox1 is ticked, column 2 becomes valconv(column 0 * column 1 / 100); for
    ''' example, 5000 and 4 give 200 before conversion. Any exception, such as having no current
    ''' row, is swallowed.
    ''' </summary>
    Private Sub DataGridView1_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEndEdit

        If CheckBox1.Checked = True Then
            Try

                a = Val(DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value)
                b = Val(DataGridView1.Item(1, DataGridView1.CurrentRow.Index).Value)

                DataGridView1.Item(2, DataGridView1.CurrentRow.Index).Value = cl.valconv(Val(a * b / 100))

                ' Advances to the next column, or wraps to column 0 on the last column. The Up key
                ' is sent to cancel the grid's own move to the next row.
                If DataGridView1.CurrentCell.ColumnIndex < DataGridView1.ColumnCount - 1 Then
                    DataGridView1.CurrentCell = DataGridView1(DataGridView1.CurrentCell.ColumnIndex + 1, DataGridView1.CurrentCell.RowIndex)
                    My.Computer.Keyboard.SendKeys("{UP}") 'rmv zero first time
                Else
                    DataGridView1.CurrentCell = DataGridView1(0, DataGridView1.CurrentCell.RowIndex)

                End If

            Catch ex As Exception

            End Try
        End If
    End Sub
    ''' <summary>
    ''' Repeats the column 2 computation on cell entry so the product is current as soon as the user
    ''' arrives. On Error Resume Next skips failing steps.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter

        On Error Resume Next
        If CheckBox1.Checked = True Then

            a = Val(DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value)
            b = Val(DataGridView1.Item(1, DataGridView1.CurrentRow.Index).Value)

            DataGridView1.Item(2, DataGridView1.CurrentRow.Index).Value = cl.valconv(Val(a * b / 100))
        End If

    End Sub

    ''' <summary>
    ''' Asks for confirmation first, with No as the default button. The two deletes sit in separate
    ''' Try blocks, so a failure in the F202_1 delete still lets the perc202 delete and the grid
    ''' reset run.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim response As MsgBoxResult
        response = MsgBox("By CLEAR, you will loose all the Data Entered or Saved for particular Period !" & vbCrLf & "Would you like to Clear all Data ?", MsgBoxStyle.DefaultButton2 Or MsgBoxStyle.YesNo)
        If response = MsgBoxResult.Yes Then ' User chose Yes.

            Try

                ' Removes only the rows whose fdate equals the period text in title.TextBox26.
                cmd.CommandText = "delete * from F202_1 where [fdate] = ?"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@fdate", title.TextBox26.Text)
                cmd.ExecuteNonQuery()
                cmd.Parameters.Clear()
                blank()

            Catch ex As Exception

            End Try

            Try
                cmd2.CommandText = "delete * from perc202 where [ret202id] = ?"
                cmd2.Parameters.Clear()
                cmd2.Parameters.AddWithValue("@ret202id", TextBox40.Text)
                cmd2.ExecuteNonQuery()
                cmd2.Parameters.Clear()
                ' Leaves one empty row in the grid after its percentage rows are deleted.
                DataGridView1.RowCount = 1
                DataGridView1.Refresh()
            Catch ex As Exception

            End Try

            ' The connection is closed and title is re-enabled before this form closes, so control
            ' returns to the calling screen.
            closec()
            title.Enabled = True
            title.backclick()
            Me.Close()

        End If
    End Sub
    ''' <summary>
    ''' Fills TextBox36 with tot and TextBox38 with pturn from the previous year's year-end row. For
    ''' yr = Y it reads Data\(Y-1)\assesses.mdb and then Data\(Y-1)\&lt;id&gt;\Assesses_master.mdb,
    ''' and looks for fdate "31/03/Y". It does nothing if the first file is absent, and it exits
    ''' silently if the open or the query fails.
    ''' </summary>
    Public Sub GetPrevTurnover()

        Dim id As String = Assessessel.id
        Dim sknow As New OleDbConnection
        Dim sk As New OleDbCommand
        Dim skds As New DataSet
        Dim skda As New OleDbDataAdapter
        Dim skbs As New BindingSource
        Dim cnow As New OleDbConnection
        Dim cminus1 As New OleDbCommand
        Dim minus1ds As New DataSet
        Dim minus1da As New OleDbDataAdapter
        Dim minus1bs As New BindingSource
        Dim [cdate] As String
        Dim skfind As Integer

        If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\Data\" & CStr(StartFrm.yr - 1) & "\assesses.mdb") = True Then
            sknow.Close()
            sknow.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & CStr(StartFrm.yr - 1) & "\assesses.mdb"
            sknow.Open()
            sk = New OleDbCommand
            sk.Connection = sknow
            sk.CommandText = "select * from assesses"
            sk.ExecuteNonQuery()
            skda.SelectCommand = sk
            skda.Fill(skds, "assesses")
            skbs.DataSource = skds
            skbs.DataMember = "assesses"
            ' Matches on the tin number so the previous year's id is used. If no row matches, id
            ' keeps the value from Assessessel.id.
            skfind = skbs.Find("tinno", Assesses.tinno1.Text)
            If skfind <> -1 Then
                id = skds.Tables(0).Rows(skfind).Item("id")
            End If
            sk.Dispose()
            skda.Dispose()
            skds.Dispose()
            skbs.Dispose()
            sknow.Close()

            Try

                cnow.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & CStr(StartFrm.yr - 1) & "\" & id & "\Assesses_master.mdb"
                cnow.Open()

            Catch ex As OleDbException
                Exit Sub
            End Try

            cminus1 = New OleDbCommand
            cminus1.Connection = cnow

            Try
                cminus1.CommandText = "select * from F202_1"
                cminus1.ExecuteNonQuery()
                minus1da.SelectCommand = cminus1
                minus1da.Fill(minus1ds, "F202_1")
                minus1bs.DataSource = minus1ds
                minus1bs.DataMember = "F202_1"

            Catch ex As Exception
                Exit Sub
            End Try

            minus1bs.MoveFirst()
            [cdate] = "31/03/" & CStr(StartFrm.yr)
            find = minus1bs.Find("fdate", [cdate])
            If find <> -1 Then
                TextBox36.Text = Val(minus1ds.Tables(0).Rows(find).Item("tot"))
                TextBox38.Text = Val(minus1ds.Tables(0).Rows(find).Item("pturn"))
            End If
        End If

    End Sub
    ''' <summary>
    ''' Sums pturn into TextBox12 and tot into TextBox37 for every earlier month of the financial
    ''' year that starts in April, reading the period date from title.TextBox26 as dd/mm/yyyy. April
    ''' yields 0 and 0. Months with no matching row add nothing.
    ''' </summary>
    Public Sub GetPrevRetVal()
        Try
            Dim month As Integer
            Dim find As Integer
            Dim [cdate] As String
            Dim mperc As Double = 0
            Dim yperc As Double = 0
            Dim m As String
            Dim year As Integer
            m = title.TextBox26.Text
            month = Val(Mid(m, 4, 2))
            year = Val(Mid(m, 7, 4))

            ' Trace for "31/02/Y": month becomes 1, the first loop reads 31/01/Y, then year
            ' becomes Y-1 and months 12 down to 4 are read. For July, only months 6 to 4 of the
            ' same year are read. For January, month becomes 0, so the first loop is skipped.
            If month <> 4 Then
                month = month - 1
                If month < 4 Then
                    For c As Integer = month To 1 Step -1
                        ' Keeps the period's own day and slash (the first three characters) for
                        ' every month searched.
                        [cdate] = Mid$(m, 1, 3) & Format(c, "00") & "/" & CStr(year)
                        bi.MoveFirst()
                        find = bi.Find("fdate", [cdate])
                        If find <> -1 Then
                            mperc = mperc + ds.Tables(0).Rows(find).Item("pturn")
                            yperc = yperc + ds.Tables(0).Rows(find).Item("tot")
                        End If
                    Next
                    year = year - 1
                    month = 12
                End If
                For c As Integer = month To 4 Step -1
                    [cdate] = Mid$(m, 1, 3) & Format(c, "00") & "/" & CStr(year)
                    bi.MoveFirst()
                    find = bi.Find("fdate", [cdate])
                    If find <> -1 Then
                        mperc = mperc + ds.Tables(0).Rows(find).Item("pturn")
                        yperc = yperc + ds.Tables(0).Rows(find).Item("tot")
                    End If
                Next
            End If
            TextBox12.Text = mperc
            TextBox37.Text = yperc
        Catch ex As Exception
            ' Any failure, such as a missing column or non-numeric data, is reported in a message
            ' box and leaves both boxes unchanged.
            MsgBox(Err.Description)
        End Try

    End Sub
    Private Sub TextBox24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox24.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox29.Focus()

        End If

    End Sub
    ''' <summary>
    ''' Both events copy the picker's text into the masked box so the two stay in step.
    ''' </summary>
    Private Sub DateTimePicker1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.TextChanged
        TextBox24.Text = DateTimePicker1.Text
    End Sub
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        TextBox24.Text = DateTimePicker1.Text

    End Sub
    ''' <summary>
    ''' On Enter, moves one column right on the row above the current one, since the grid has
    ''' already moved down. On the last column it moves to column 0 of the current row.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress

        If Asc(e.KeyChar) = 13 Then

            If DataGridView1.CurrentCell.ColumnIndex < DataGridView1.ColumnCount - 1 Then
                DataGridView1.CurrentCell = DataGridView1(DataGridView1.CurrentCell.ColumnIndex + 1, DataGridView1.CurrentCell.RowIndex - 1)

            Else
                DataGridView1.CurrentCell = DataGridView1(0, DataGridView1.CurrentCell.RowIndex)

            End If

        End If
    End Sub

    Private Sub TextBox42_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox42.LostFocus

        ' Rejects an exempted value above the total turnover in TextBox1 and returns focus;
        ' otherwise recalculates.
        If Val(TextBox42.Text) > Val(TextBox1.Text) Then
            MsgBox("Exempted Value greater than Total Sales Turnover is not allowed !")
            TextBox42.Focus()

        Else

            calculation()

        End If

    End Sub

    Private Sub TextBox37_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox37.LostFocus
        Button1.Focus()
    End Sub

    Private Sub TextBox12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox12.LostFocus
        Button2.Focus()
    End Sub

    Private Sub TextBox34_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox34.LostFocus
        Button3.Focus()
    End Sub
    ''' <summary>
    ''' Any of these figure boxes losing focus triggers a full recalculation.
    ''' </summary>
    Private Sub TextBox2_LostFocus(ByVal sender As Object, ByVal e As EventArgs) Handles TextBox17.LostFocus, TextBox16.LostFocus, TextBox15.LostFocus, TextBox14.LostFocus, TextBox13.LostFocus, TextBox10.LostFocus, TextBox9.LostFocus, TextBox6.LostFocus, TextBox4.LostFocus, TextBox2.LostFocus, TextBox35.LostFocus

        calculation()
    End Sub

    Private Sub TextBox24_TypeValidationCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.TypeValidationEventArgs) Handles TextBox24.TypeValidationCompleted

        Dim st As New ToolTip

        ' An untouched mask trims to "  /  /" and is allowed as blank. Otherwise an incomplete or
        ' unparsable date shows a 4-second tooltip, and setting e.Cancel to True rejects the
        ' value.
        If RTrim(TextBox24.Text) <> "  /  /" Then

            If TextBox24.MaskCompleted = False Or e.IsValidInput = False Then

                st.UseAnimation = True

                st.ToolTipTitle = "Invalid Date Value"
                st.Show("We're sorry, but the value you entered is not a valid date. Please change the value.", TextBox24, 4000)
                e.Cancel = True
            End If
        End If

    End Sub


    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        ' This form stays disabled while ChallanGrid is open.
        Me.Enabled = False
        ChallanGrid.Show()
    End Sub
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        ' Sets PrntFlag and then runs the same handler as Button3.
        PrntFlag = True
        Button3_Click(sender, e)
    End Sub
End Class
