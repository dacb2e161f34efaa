''' <summary>
''' Lets the user pick dealers from the assesses table and send them to a report form or an Excel
''' view, with the layout set by the numeric mode in DispP. Load reads DispP to show or hide panels,
''' preselect the report check box and disable the action buttons, with only Panel2's period and
''' scheme choices active at first. Button5 optionally refilters the table by lumpsum and return
''' type, then reveals the dealer grid and enables Button1, Button2, Button6 and Button7. Button1
''' maps the checked boxes to a report id, finds the first ticked grid row, stores that dealer's id
''' and type in public fields, and opens Printf. Button7 sets ExcelView's month range and period
''' type instead, and StartFrm stays disabled while this form is open until the form closes.
''' </summary>
Public Class EasyPrint
    ''' <summary>
    ''' Shared helper object used for table filling, query fragments, report data setup and Excel
    ''' setup.
    ''' </summary>
    Dim cl As New Class1
    ''' <summary>
    ''' DealId and type are set by Button1 from the matched dealer row before cl.setdata and Printf
    ''' run; RepID holds the chosen report id.
    ''' </summary>
    Public DealId As String
    Public RepID As String
    Public type As String
    ''' <summary>
    ''' At load this holds the grid's row count; Button1 then reuses it for the index just past the
    ''' row being checked.
    ''' </summary>
    Public tempi1 As Integer
    Public flg1 As Integer
    Public starti As Integer
    ''' <summary>
    ''' Display mode that Load reads to choose the layout, so it must be set before the form loads;
    ''' values other than 1 to 11 keep the designer layout.
    ''' </summary>
    Public DispP As Integer
    ''' <summary>
    ''' Re-enables the start form whenever this form closes, including through Button4.
    ''' </summary>
    Private Sub EasyPrint_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StartFrm.Enabled = True

    End Sub

    Private Sub EasyPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The adapter must use the start form's shared connection before Fill runs.
        AssessesTableAdapter.Connection = StartFrm.cn
        AssessesTableAdapter.Fill(Assessesds.Assesses)
        tempi1 = Grid1.Rows.Count
        flg1 = 1
        ' The grid and the select-all box stay hidden until Button5 confirms the period and scheme
        ' choices.
        Grid1.Visible = False
        CheckBox1.Visible = False
        CheckBox3.Checked = False
        Panel2.Visible = True


        ' Modes 10 and 11 show only the regular scheme option and append the form number to its
        ' caption; Button1 later forces the matching report id for these modes whatever boxes are
        ' ticked.
        If DispP = 11 Then
            Panel7.Visible = True
            Panel8.Visible = True
            Panel9.Visible = True
            Panel3.Visible = False
            Panel6.Visible = False
            Panel10.Visible = False

            RadioButton1.Checked = True
            RadioButton1.Text = RadioButton1.Text & " - FORM 204"
            RadioButton2.Visible = False

            Panel4.Visible = False
            Button1.Enabled = False
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
        ElseIf DispP = 10 Then
            Panel7.Visible = True
            Panel8.Visible = True
            Panel9.Visible = True
            Panel3.Visible = False
            Panel6.Visible = False
            Panel10.Visible = False

            RadioButton1.Checked = True
            RadioButton1.Text = RadioButton1.Text & " - FORM 203"
            RadioButton2.Visible = False

            Panel4.Visible = False
            Button1.Enabled = False
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
        ElseIf DispP = 9 Then
            Panel3.Visible = False
            Panel6.Visible = False
            Panel7.Visible = False
            Panel8.Visible = False
            Panel9.Visible = False
            Panel10.Visible = True

            Panel4.Visible = False
            Button1.Enabled = False
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
            CheckBox9.Checked = True
        ElseIf DispP = 8 Then
            Panel3.Visible = False
            Panel6.Visible = False
            Panel7.Visible = False
            Panel8.Visible = False
            Panel9.Visible = False
            Panel10.Visible = True

            Panel4.Visible = False
            Button1.Enabled = False
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
            CheckBox8.Checked = True
        ElseIf DispP = 7 Then
            Panel3.Visible = False
            Panel6.Visible = False
            Panel7.Visible = False
            Panel8.Visible = False
            Panel9.Visible = False
            Panel10.Visible = True

            Panel4.Visible = False
            Button1.Enabled = False
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
            CheckBox15.Checked = True
        ElseIf DispP = 6 Then
            Panel3.Visible = False
            Panel6.Visible = False
            Panel7.Visible = False
            Panel8.Visible = False
            Panel9.Visible = False
            Panel10.Visible = True

            Panel4.Visible = False
            Button1.Enabled = False
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
            CheckBox16.Checked = True
        ElseIf DispP = 5 Then

            Panel3.Visible = True
            Panel3.BringToFront()

            Panel6.Visible = False
            Panel8.Visible = True
            Panel9.Visible = True
            Panel10.Visible = False

            Panel4.Visible = False
            RadioButton1.Checked = True
            Button1.Enabled = False
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False

            RadioButton4.Checked = True
            RadioButton5.Visible = True
            RadioButton5.Checked = True
            RadioButton3.Visible = False
            RadioButton4.Visible = False

            CheckBox18.Visible = True
            CheckBox17.Visible = True
            CheckBox18.Checked = True

            CheckBox2.Visible = False
            CheckBox3.Visible = False
            CheckBox4.Visible = False
            CheckBox5.Visible = False

        ElseIf DispP = 4 Then

            Panel3.Visible = True
            Panel6.Visible = True
            Panel7.Visible = True
            Panel8.Visible = True
            Panel9.Visible = True
            Panel10.Visible = False

            Panel4.Visible = False
            RadioButton2.Checked = True
            Button1.Enabled = False
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False

            RadioButton4.Checked = True

            Panel6.Enabled = True
            Panel6.BringToFront()
            CheckBox12.Checked = True

            RadioButton5.Visible = True
            CheckBox17.Visible = False
            CheckBox18.Visible = False

        ElseIf DispP = 3 Then

            Panel3.Visible = True
            Panel6.Visible = True
            Panel7.Visible = True
            Panel8.Visible = True
            Panel9.Visible = True
            Panel10.Visible = False

            Panel4.Visible = False
            RadioButton1.Checked = True
            Button1.Enabled = False
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False

            RadioButton4.Checked = True

            CheckBox7.Checked = True

            CheckBox2.Visible = False
            CheckBox3.Visible = False
            CheckBox4.Visible = False
            CheckBox5.Visible = False
            CheckBox6.Visible = False
            CheckBox17.Visible = False
            CheckBox18.Visible = False
            RadioButton5.Visible = True
        ElseIf DispP = 2 Then

            Panel3.Visible = True
            Panel6.Visible = True
            Panel7.Visible = True
            Panel8.Visible = True
            Panel9.Visible = True
            Panel10.Visible = False

            Panel4.Visible = False
            RadioButton1.Checked = True
            Button1.Enabled = False
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False

            RadioButton4.Checked = True
            RadioButton5.Visible = False
            CheckBox3.Checked = True
            CheckBox17.Visible = False
            CheckBox18.Visible = False
        ElseIf DispP = 1 Then
            Panel3.Visible = False
            Panel6.Visible = False
            Panel7.Visible = False
            Panel8.Visible = False
            Panel9.Visible = False
            Panel10.Visible = True

            Panel4.Visible = False

            CheckBox13.Checked = True

            Button1.Enabled = False
            Button2.Enabled = False
            Button6.Enabled = False
            Button7.Enabled = False
        End If
        ' The screen resizer runs after the panel layout is set, and only then is the form
        ' centred.
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        CenterToScreen()
    End Sub
    ''' <summary>
    ''' Form-level loop index and find result for Button1; Find returns -1 when no row matches.
    ''' </summary>
    Private i As Integer
    Private f As Integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Any runtime error jumps to L0 and shows the same prompt as when no dealer is selected.
        On Error GoTo L0

        ' Each tick that is set overwrites RepID, so the last checked box in this order wins; with
        ' CheckBox3 and CheckBox4 both ticked the id becomes Form201A.
        If CheckBox13.Checked Then
            RepID = "Form101"
        End If
        If CheckBox3.Checked Then
            RepID = "Form201"
        End If

        If CheckBox18.Checked Then
            RepID = "Form205"
        End If

        If CheckBox7.Checked Then
            RepID = "CST"
        End If
        If CheckBox12.Checked Then
            RepID = "Form202"
        End If
        If CheckBox16.Checked Then
            RepID = "Form101a"
        End If
        If CheckBox15.Checked Then
            RepID = "Form101b"
        End If
        If CheckBox8.Checked Then
            RepID = "Form101c"
        End If
        If CheckBox9.Checked Then
            RepID = "Form101d"
        End If

        If CheckBox17.Checked Then
            RepID = "Form205A"
        End If
        If CheckBox4.Checked Then
            RepID = "Form201A"
        End If

        If CheckBox5.Checked Then
            RepID = "Form201B"
        End If
        ' Modes 10 and 11 override any check box choice.
        If DispP = 10 Then
            RepID = "Form203"
        End If
        If DispP = 11 Then
            RepID = "Form204"
        End If
        tempi1 = 0
        ' Scans from the top and acts only on the first ticked row whose name is found in the
        ' binding source; later ticked rows are ignored.
        For i = tempi1 To Grid1.Rows.Count - 1
            tempi1 = i + 1
            If Grid1.Item(0, i).Value = True Then
                ' Column 1 holds the dealer name, which is looked up in the Aname column to get
                ' the data row index.
                f = AssessesBindingSource.Find("Aname", Grid1.Item(1, i).Value)
                If f <> -1 Then
                    starti = i
                    type = Assessesds.Tables.Item(0).Rows(f)("type")
                    DealId = Assessesds.Tables.Item(0).Rows(f)("id")
                    cl.setdata()
                    ' Disables this form while the report form is open, and Exit Sub skips the
                    ' prompt below.
                    Enabled = False
                    Printf.FlagRep = RepID

                    Printf.Show()
                    Exit Sub
                End If
            End If
        Next

' Reached when no ticked row has a name found in the table, when the grid is empty, or after an
' error.
L0:
        MsgBox("Select Dealer !")

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        StartFrm.Enabled = True
        Me.Close()

    End Sub

    ''' <summary>
    ''' Opens the filter panel and locks the grid until Button8 applies the filter.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Panel4.Visible = True
        Panel4.BringToFront()
        Grid1.Enabled = False
    End Sub


    ''' <summary>
    ''' Maps a filter field caption to its column name; any other caption returns Nothing, which
    ''' VB's string comparison treats as empty, so Button8 skips that row.
    ''' </summary>
    Function selfield(ByVal txt As String) As String
        On Error Resume Next

        Select Case txt
            Case "DEALER NAME"
                selfield = "Aname"
            Case "TIN NO."
                selfield = "Tinno"
            Case "TYPE"
                selfield = "type"
            Case "MOBILE NO."
                selfield = "mobile"
            Case Else

        End Select
    End Function
    ''' <summary>
    ''' Clears the filter rows to one, reloads every dealer and hides itself until Button8 applies a
    ''' filter again.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next

        DataGridView1.RowCount = 1
        cl.filltable(StartFrm.cn, Assessesds.Assesses, "select * from assesses")
        Button3.Visible = False
    End Sub

    ''' <summary>
    ''' Sets or clears the tick in column 0 of every grid row to match this box.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        On Error Resume Next

        If CheckBox1.Checked = True Then
            For i As Integer = 0 To Grid1.Rows.Count - 1
                Grid1.Item(0, i).Value = True
            Next
        Else
            For i As Integer = 0 To Grid1.Rows.Count - 1
                Grid1.Item(0, i).Value = False
            Next
        End If
    End Sub

    ''' <summary>
    ''' Clicking a column 0 cell flips its tick; clicks in other columns do nothing.
    ''' </summary>
    Private Sub Grid1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.Click
        On Error Resume Next

        If Grid1.CurrentCell.ColumnIndex = 0 Then
            If Grid1.Item(0, Grid1.CurrentCell.RowIndex).Value = True Then
                Grid1.Item(0, Grid1.CurrentCell.RowIndex).Value = False
            Else
                Grid1.Item(0, Grid1.CurrentCell.RowIndex).Value = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Enables the regular-scheme report panel and disables the lumpsum panel.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        If RadioButton1.Checked = True Then
            Panel3.Enabled = True
            Panel3.BringToFront()
            Panel6.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Switching to lumpsum enables Panel6 and ticks CheckBox12, so Button1 picks Form202 unless a
    ''' later box in its order is also ticked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        If RadioButton2.Checked = True Then
            Panel3.Enabled = False
            Panel6.Enabled = True

            Panel6.BringToFront()
            CheckBox12.Checked = True
        End If
    End Sub

    ''' <summary>
    ''' Shows the monthly period list and hides the quarterly one; Button7 uses whichever list is
    ''' visible to set the period type.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        If RadioButton4.Checked = True Then
            ComboBox2.Visible = False
            Label2.Visible = False
            ComboBox1.Visible = True
            Label1.Visible = True
        End If
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged
        If RadioButton3.Checked = True Then
            ComboBox1.Visible = False
            Label1.Visible = False
            ComboBox2.Visible = True
            Label2.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Turns the chosen scheme and period into a filter for the dealer list and sets ExcelView's
    ''' month range, then moves to the dealer-selection stage.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim retp As String
        Dim lum As Integer
        If RadioButton1.Checked = True Then
            lum = 0          'regular = 0, lumpsum = 1
        Else
            lum = 1
        End If

        If RadioButton4.Checked = True Then
            retp = "Monthly"
            ' Monthly indexes 0 to 8 map to months 4 to 12 and indexes 9 and above wrap to 1
            ' upward, so index 8 gives 12 and index 9 gives 1; mon2 stays 0.
            If ComboBox1.SelectedIndex <= 8 Then
                ExcelView.mon1 = ComboBox1.SelectedIndex + 4
                ExcelView.mon2 = 0
            Else
                ExcelView.mon1 = ComboBox1.SelectedIndex - 8
                ExcelView.mon2 = 0
            End If
        Else
            retp = "Quarterly"
            ' Quarterly index 0 gives months 4 to 6, 1 gives 7 to 9 and 2 gives 10 to 12; any
            ' other index, including -1 when nothing is selected, gives 1 to 3.
            If ComboBox2.SelectedIndex <= 2 Then
                ExcelView.mon1 = ComboBox2.SelectedIndex * 3 + 4
                ExcelView.mon2 = ComboBox2.SelectedIndex * 3 + 6
            Else
                ExcelView.mon1 = 1
                ExcelView.mon2 = 3
            End If
        End If

        ' Only modes 2 to 4 reload the table here; other modes keep the rows loaded at form load.
        If (DispP = 2) Or (DispP = 3) Or (DispP = 4) Then
            ' With RadioButton5 checked the filter drops the return type and uses lumpsum alone.
            If RadioButton5.Checked = False Then

                cl.filltable(StartFrm.cn, Assessesds.Assesses, "select * from assesses where lumpsum = " & lum & " and type = '" & retp & "'")
            Else
                cl.filltable(StartFrm.cn, Assessesds.Assesses, "select * from assesses where lumpsum = " & lum)
            End If
        End If
        Panel2.SendToBack()
        Grid1.Visible = True
        Button1.Enabled = True
        Button2.Enabled = True
        Button6.Enabled = True
        Button7.Enabled = True
        CheckBox1.Visible = True
        CheckBox1.BringToFront()
    End Sub

    ''' <summary>
    ''' Returns to the selection stage by hiding the grid and disabling the action buttons; mode 2
    ''' also resets the scheme and period choices.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Panel2.Visible = True
        Grid1.Visible = False
        CheckBox1.Visible = False
        If DispP = 2 Then
            RadioButton1.Checked = True
            RadioButton4.Checked = True
        End If
        Button1.Enabled = False
        Button2.Enabled = False
        Button6.Enabled = False
        Button7.Enabled = False
    End Sub

    ''' <summary>
    ''' Prepares the Excel view with the same month range as Button5, plus the period type and start
    ''' date from the visible period list.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        cl.SetVarForClsDll()
        If RadioButton4.Checked = True Then
            If ComboBox1.SelectedIndex <= 8 Then
                ExcelView.mon1 = ComboBox1.SelectedIndex + 4
                ExcelView.mon2 = 0
            Else
                ExcelView.mon1 = ComboBox1.SelectedIndex - 8
                ExcelView.mon2 = 0
            End If
        Else
            If ComboBox2.SelectedIndex <= 2 Then
                ExcelView.mon1 = ComboBox2.SelectedIndex * 3 + 4
                ExcelView.mon2 = ComboBox2.SelectedIndex * 3 + 6
            Else
                ExcelView.mon1 = 1
                ExcelView.mon2 = 3
            End If
        End If
        ' If RadioButton5 has hidden both lists, RetType and fdate keep whatever values ExcelView
        ' already had; if both are visible, the quarterly settings are applied last.
        If ComboBox1.Visible = True Then
            ExcelView.RetType = 1
            ExcelView.fdate = Class1.cls2.monthly(ComboBox1.Text)
        End If
        If ComboBox2.Visible = True Then
            ExcelView.RetType = 0
            ExcelView.fdate = Class1.cls2.quater(ComboBox2.Text)
        End If
        ' The form stays disabled while ExcelView is open.
        Me.Enabled = False
        ExcelView.Show()
    End Sub

    ''' <summary>
    ''' Typing in the name column builds a search string in TextBox1; Enter (13) is ignored and
    ''' Backspace (8) drops the last character.
    ''' </summary>
    Private Sub Grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid1.KeyPress
        On Error Resume Next

        If Grid1.CurrentCell.ColumnIndex = 1 Then
            If Not Asc(e.KeyChar) = 8 Then
                If Not Asc(e.KeyChar) = 13 Then
                    TextBox1.Text &= e.KeyChar
                End If
            Else
                ' On an empty search string the Mid call raises, and Resume Next leaves the text
                ' unchanged.
                TextBox1.Text = Mid(TextBox1.Text, 1, TextBox1.Text.Length - 1)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Moves the binding source to the first ComboBox3 item that starts with the typed text, so the
    ''' grid follows the search.
    ''' </summary>
    Private Sub TextBox1_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        On Error Resume Next

        Dim y As Integer
        y = ComboBox3.FindString(TextBox1.Text)
        AssessesBindingSource.Position = y
    End Sub

    ''' <summary>
    ''' Builds a WHERE clause from the filter grid, where column 1 is the field caption, column 0
    ''' the connector and column 2 the value.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        On Error Resume Next

        Dim i As Integer
        Dim cnt As Integer = 0
        Dim query As String = "select * from assesses"
        For i = 0 To DataGridView1.RowCount - 1
            Dim fld As String = DataGridView1.Item(1, i).Value
            Dim con As String = DataGridView1.Item(0, i).Value
            Dim value As String = DataGridView1.Item(2, i).Value
            fld = selfield(fld)
            ' The first row with a known field adds the where keyword once; each known row then
            ' adds its clause through setquery1, which also gets the row index.
            If fld <> "" Then
                If cnt = 0 Then
                    query &= " where"
                    cnt = 1
                End If
                query &= cl.setquery1(fld, value, con, i)
            End If

        Next
        ' Button3 appears only when at least one clause was added, so the filter can be cleared.
        If query <> "select * from assesses" Then
            Me.Button3.Visible = True
        End If
        Grid1.Enabled = True
        cl.filltable(StartFrm.cn, Assessesds.Assesses, query)
        Panel4.Visible = False
    End Sub

    ''' <summary>
    ''' Hides both period lists, which also makes Button7 skip setting the period type and date;
    ''' CheckBox17 is hidden whichever way the button changes.
    ''' </summary>
    Private Sub RadioButton5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton5.CheckedChanged
        CheckBox17.Visible = False
        If RadioButton5.Checked = True Then
            Label1.Visible = False
            ComboBox1.Visible = False
            Label2.Visible = False
            ComboBox2.Visible = False
        Else
            CheckBox17.Visible = False
        End If
    End Sub

End Class
