' Partial form logic that copies DataGridView2 into the AuditCommTableAdapter table, swaps Button7
' and Button8 between a display state and an editable state, and drives a two-page settings editor
' through Button19_Click. On the first page (Panel4 visible), pressing Next writes the GEN rows
' and reloads AuditDs.Audit for RecFlg. It then reads the GENVAL rows into MaskedTextBox3–27 and
' shows the second page. On the second page, Save writes those boxes back and calls
' Button18_Click, while Button22_Click returns to the first page. Keyboard handlers route Enter,
' arrows and function keys into these same button handlers, and LostFocus handlers keep each
' derived box equal to the difference of its two neighbours.
Partial Public Class AuditForm
    Inherits System.Windows.Forms.Form

    Sub UpdtGrd()
        ' With this setting, any statement that raises an error is skipped and execution carries
        ' on, so the loop always runs through to its last row.
        On Error Resume Next
        FntFlg = 0
        ' Rows stored under StFlg are deleted before the inserts below, so calling this again
        ' replaces the grid's rows rather than adding a second copy.
        AuditCommTableAdapter.DeleteQuery(StFlg)
        Dim RwCnt As Double
        Dim dDate As Date
        Dim amt5, amt6, VAMT, AMT, TAMT As Double
        Dim PURIND, PURNME, PBKDTL As String
        ' Row i-1 is read for i = 1 to RowCount-1, so the grid's last row is never read; with
        ' RowCount = 5, rows 0 to 3 are copied. In a grid that allows adding rows, that last row
        ' is the empty new-row entry.
        For i = 1 To DataGridView2.RowCount - 1
            ' RwCnt is a Double filled from the cell's text by implicit conversion.
            RwCnt = DataGridView2.Item(0, i - 1).Value.ToString
            PURIND = DataGridView2.Item(1, i - 1).Value.ToString
            ' An empty or DBNull date cell gives New Date, the zero Date value. Any other text
            ' goes through cls2.retmdy to get a Date.
            If IsDBNull(DataGridView2.Item(2, i - 1).Value) = True Or DataGridView2.Item(2, i - 1).Value.ToString = "" Then
                dDate = New Date
            Else
                dDate = cls2.retmdy(DataGridView2.Item(2, i - 1).Value.ToString)
            End If
            ' Val reads the leading number and ignores the rest, so "12.5abc" gives 12.5, and ""
            ' or "abc" give 0.
            amt5 = Val(DataGridView2.Item(3, i - 1).Value.ToString)
            AMT = Val(DataGridView2.Item(4, i - 1).Value.ToString)
            amt6 = Val(DataGridView2.Item(5, i - 1).Value.ToString)
            VAMT = Val(DataGridView2.Item(6, i - 1).Value.ToString)
            TAMT = Val(DataGridView2.Item(7, i - 1).Value.ToString)
            PURNME = DataGridView2.Item(8, i - 1).Value.ToString
            PBKDTL = DataGridView2.Item(9, i - 1).Value.ToString
            ' dDate.Date drops any time part. StFlg goes in the last column, which ties each
            ' inserted row to the same flag that the delete above cleared.
            AuditCommTableAdapter.Insert(RwCnt, PURIND, dDate.Date, Val(amt5), Val(AMT), Val(amt6), Val(VAMT), Val(TAMT), PURNME, PBKDTL, "", StFlg)
        Next
    End Sub
    ''' <summary>
    ''' Although the handler is named after Button1, it serves Button7 and Button8; Escape on either
    ''' one moves focus to Button18.
    ''' </summary>
    Private Sub Button1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button7.KeyDown, Button8.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Button18.Focus()
        End Select
    End Sub
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        RwFlg = 1
        ' Editing is allowed when the current row's Enb is not "Yes", or when ComboBox1 is
        ' showing. For example, Enb = "No" enables the controls, while Enb = "Yes" with ComboBox1
        ' hidden only focuses the grid and leaves the buttons as they are.
        If AuditDs.Tables(0).Rows(AuditBindingSource.Position)("Enb") <> "Yes" Or ComboBox1.Visible = True Then
            DataGridView1.Enabled = False
            ' RwFlg is 1 while CntEnb runs and is set back to 0 afterwards.
            Call CntEnb()
        Else
            DataGridView1.Focus()
            Exit Sub
        End If
        RwFlg = 0
        ' Button7 takes Button8's place until Escape in TextBox2 swaps them back.
        Button7.Visible = True
        Button7.Enabled = True
        Button8.Visible = False
    End Sub
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown
        ' F9 runs Button7_Click and then returns to the grid's first column. Escape undoes
        ' Button8_Click by calling CntDsb and showing Button8 again.
        If e.KeyCode = Keys.F9 Then
            Button7_Click(sender, e)
            DataGridView1.Focus()
            DataGridView1.Columns(0).Selected = True
        ElseIf e.KeyCode = Keys.Enter Then
            DateTimePicker1.Focus()
        ElseIf e.KeyCode = Keys.Escape Then
            Call CntDsb()
            Button8.Visible = True
            Button8.Enabled = True
            Button7.Visible = False
            DataGridView1.Focus()
            DataGridView1.Columns(0).Selected = True
        End If
    End Sub
    Private Sub DataGridView2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView2.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Marking Enter as handled stops the grid from moving down a row. The sent Right
                ' key then moves across to the next column instead.
                e.Handled = True
                My.Computer.Keyboard.SendKeys("{Right}")
            Case Keys.F6
                Button18_Click(sender, e)
            Case Keys.Escape
                Button18_Click(sender, e)
        End Select
    End Sub
    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus, TextBox4.LostFocus, TextBox5.LostFocus
        ' TextBox5 becomes TextBox3 minus TextBox4 only when AUDITFLG and RecFlg match one of
        ' three pairs (1 with "P32%", 2 with "P33%", 3 with "P53%"). For example, 500 and 120 give
        ' "380". Any other combination leaves TextBox5 unchanged.
        Select Case AUDITFLG
            Case Is = 1
                If RecFlg = "P32%" Then
                    TextBox5.Text = Val(TextBox3.Text) - Val(TextBox4.Text)
                End If
            Case Is = 2
                If RecFlg = "P33%" Then
                    TextBox5.Text = Val(TextBox3.Text) - Val(TextBox4.Text)
                End If
            Case Is = 3
                If RecFlg = "P53%" Then
                    TextBox5.Text = Val(TextBox3.Text) - Val(TextBox4.Text)
                End If
            Case Else
        End Select
    End Sub
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        Dim i As Integer
        ' RecD is never assigned, so it passes Nothing as the date argument to every UpdateQuery
        ' call that does not set a date.
        Dim RecD As Date?
        ' Panel4 being visible marks the first page. Button22_Click shows it again, and the end of
        ' this branch hides it, so consecutive presses alternate between the two branches.
        If Panel4.Visible = True Then
            ' Each call pairs a numeric ID with its flag string. Only the GEN2 and GEN3 rows
            ' receive dates, parsed from the masked text by cls2.retmdy, and the remaining rows
            ' receive text from TextBox7 to TextBox15.
            ID = 2 : AuditTableAdapter.UpdateQuery(0, 0, 0, "", cls2.retmdy(MaskedTextBox1.Text), 0, ID, "GEN2")
            ID = 3 : AuditTableAdapter.UpdateQuery(0, 0, 0, "", cls2.retmdy(MaskedTextBox2.Text), 0, ID, "GEN3")
            ID = 4 : AuditTableAdapter.UpdateQuery(0, 0, 0, TextBox7.Text, RecD, 0, ID, "GEN4")
            ID = 5 : AuditTableAdapter.UpdateQuery(0, 0, 0, TextBox8.Text, RecD, 0, ID, "GEN5")
            ID = 6 : AuditTableAdapter.UpdateQuery(0, 0, 0, TextBox9.Text, RecD, 0, ID, "GEN6")
            ID = 8 : AuditTableAdapter.UpdateQuery(0, 0, 0, TextBox10.Text, RecD, 0, ID, "GEN8")
            ID = 9 : AuditTableAdapter.UpdateQuery(0, 0, 0, TextBox11.Text, RecD, 0, ID, "GEN9")
            ID = 10 : AuditTableAdapter.UpdateQuery(0, 0, 0, TextBox12.Text, RecD, 0, ID, "GEN10")
            ID = 11 : AuditTableAdapter.UpdateQuery(0, 0, 0, TextBox13.Text, RecD, 0, ID, "GEN11")
            AuditTableAdapter.Fill(AuditDs.Audit, RecFlg)
            ID = 286 : AuditTableAdapter.UpdateQuery(0, 0, 0, TextBox14.Text, RecD, 0, ID, "GEN25")
            AuditTableAdapter.Fill(AuditDs.Audit, RecFlg)
            ID = 287 : AuditTableAdapter.UpdateQuery(0, 0, 0, TextBox15.Text, RecD, 0, ID, "GEN26")
            ' The reload after the last update means the Find calls below read the values now held
            ' in the database for RecFlg.
            AuditTableAdapter.Fill(AuditDs.Audit, RecFlg)

            i = -1
            ' Find returns a position in the binding source, or -1 when no row has that flg, in
            ' which case the three boxes keep their old text. That position indexes
            ' AuditDs.Tables(0).Rows directly, which assumes the binding source lists the table's
            ' rows in their own order.
            i = AuditBindingSource.Find("flg", "GENVAL1")
            If i <> -1 Then
                MaskedTextBox3.Text = AuditDs.Tables(0).Rows(i)("AMT1")
                MaskedTextBox4.Text = AuditDs.Tables(0).Rows(i)("AMT2")
                MaskedTextBox5.Text = AuditDs.Tables(0).Rows(i)("AMT3")
            End If
            i = -1
            i = AuditBindingSource.Find("flg", "GENVAL2")
            If i <> -1 Then
                MaskedTextBox6.Text = AuditDs.Tables(0).Rows(i)("AMT1")
                MaskedTextBox7.Text = AuditDs.Tables(0).Rows(i)("AMT2")
                MaskedTextBox8.Text = AuditDs.Tables(0).Rows(i)("AMT3")
            End If
            i = -1
            i = AuditBindingSource.Find("flg", "GENVAL3")
            If i <> -1 Then
                MaskedTextBox9.Text = AuditDs.Tables(0).Rows(i)("AMT1")
                MaskedTextBox10.Text = AuditDs.Tables(0).Rows(i)("AMT2")
                MaskedTextBox11.Text = AuditDs.Tables(0).Rows(i)("AMT3")
            End If
            i = -1
            i = AuditBindingSource.Find("flg", "GENVAL4")
            If i <> -1 Then
                MaskedTextBox12.Text = AuditDs.Tables(0).Rows(i)("AMT1")
                MaskedTextBox13.Text = AuditDs.Tables(0).Rows(i)("AMT2")
                MaskedTextBox14.Text = AuditDs.Tables(0).Rows(i)("AMT3")
            End If
            i = -1
            i = AuditBindingSource.Find("flg", "GENVAL5")
            If i <> -1 Then
                MaskedTextBox15.Text = AuditDs.Tables(0).Rows(i)("AMT1")
                MaskedTextBox16.Text = AuditDs.Tables(0).Rows(i)("AMT2")
                MaskedTextBox17.Text = AuditDs.Tables(0).Rows(i)("AMT3")
            End If
            i = -1
            i = AuditBindingSource.Find("flg", "GENVAL6")
            If i <> -1 Then
                MaskedTextBox18.Text = AuditDs.Tables(0).Rows(i)("AMT1")
                MaskedTextBox19.Text = AuditDs.Tables(0).Rows(i)("AMT2")
                MaskedTextBox20.Text = AuditDs.Tables(0).Rows(i)("AMT3")
            End If
            i = -1
            i = AuditBindingSource.Find("flg", "GENVAL7")
            If i <> -1 Then
                MaskedTextBox21.Text = AuditDs.Tables(0).Rows(i)("AMT1")
                MaskedTextBox22.Text = AuditDs.Tables(0).Rows(i)("AMT2")
                MaskedTextBox23.Text = AuditDs.Tables(0).Rows(i)("AMT3")
            End If
            i = -1
            ' The GENVAL9, GENVAL12, GENVAL10 and GENVAL11 rows fill only AMT1, into boxes 24 to
            ' 27 in that order. The save branch writes them back in the same order.
            i = AuditBindingSource.Find("flg", "GENVAL9")
            If i <> -1 Then
                MaskedTextBox24.Text = AuditDs.Tables(0).Rows(i)("AMT1")
            End If
            i = -1
            i = AuditBindingSource.Find("flg", "GENVAL12")
            If i <> -1 Then
                MaskedTextBox25.Text = AuditDs.Tables(0).Rows(i)("AMT1")
            End If
            i = -1
            i = AuditBindingSource.Find("flg", "GENVAL10")
            If i <> -1 Then
                MaskedTextBox26.Text = AuditDs.Tables(0).Rows(i)("AMT1")
            End If
            i = -1
            i = AuditBindingSource.Find("flg", "GENVAL11")
            If i <> -1 Then
                MaskedTextBox27.Text = AuditDs.Tables(0).Rows(i)("AMT1")
            End If
            ' Once Panel4 is hidden, the next press of Button19 or F10 takes the save branch.
            ' Button22 is shown so the user can go back without saving.
            Button19.Text = "F10. SAVE"
            Button22.Visible = True : Button22.Enabled = True
            Panel4.Visible = False
            Panel5.Visible = False
            Panel6.Visible = True
            Panel7.Visible = True
        Else
            ' Each box triple is written to the same ID and flag it was loaded from, with Val
            ' turning blank or non-numeric text into 0. IDs 13 to 19 carry three amounts each, and
            ' IDs 21 to 24 carry only the first.
            ID = 13 : AuditTableAdapter.UpdateQuery(Val(MaskedTextBox3.Text), Val(MaskedTextBox4.Text), Val(MaskedTextBox5.Text), "", RecD, 0, ID, "GENVAL1")
            ID = 14 : AuditTableAdapter.UpdateQuery(Val(MaskedTextBox6.Text), Val(MaskedTextBox7.Text), Val(MaskedTextBox8.Text), "", RecD, 0, ID, "GENVAL2")
            ID = 15 : AuditTableAdapter.UpdateQuery(Val(MaskedTextBox9.Text), Val(MaskedTextBox10.Text), Val(MaskedTextBox11.Text), "", RecD, 0, ID, "GENVAL3")
            ID = 16 : AuditTableAdapter.UpdateQuery(Val(MaskedTextBox12.Text), Val(MaskedTextBox13.Text), Val(MaskedTextBox14.Text), "", RecD, 0, ID, "GENVAL4")
            ID = 17 : AuditTableAdapter.UpdateQuery(Val(MaskedTextBox15.Text), Val(MaskedTextBox16.Text), Val(MaskedTextBox17.Text), "", RecD, 0, ID, "GENVAL5")
            ID = 18 : AuditTableAdapter.UpdateQuery(Val(MaskedTextBox18.Text), Val(MaskedTextBox19.Text), Val(MaskedTextBox20.Text), "", RecD, 0, ID, "GENVAL6")
            ID = 19 : AuditTableAdapter.UpdateQuery(Val(MaskedTextBox21.Text), Val(MaskedTextBox22.Text), Val(MaskedTextBox23.Text), "", RecD, 0, ID, "GENVAL7")
            ID = 21 : AuditTableAdapter.UpdateQuery(Val(MaskedTextBox24.Text), 0, 0, "", RecD, 0, ID, "GENVAL9")
            ID = 22 : AuditTableAdapter.UpdateQuery(Val(MaskedTextBox25.Text), 0, 0, "", RecD, 0, ID, "GENVAL12")
            ID = 23 : AuditTableAdapter.UpdateQuery(Val(MaskedTextBox26.Text), 0, 0, "", RecD, 0, ID, "GENVAL10")
            ID = 24 : AuditTableAdapter.UpdateQuery(Val(MaskedTextBox27.Text), 0, 0, "", RecD, 0, ID, "GENVAL11")
            AuditTableAdapter.Fill(AuditDs.Audit, RecFlg)
            ' After saving and reloading, control passes to Button18_Click.
            Call Button18_Click(sender, e)
        End If
        MaskedTextBox3.Focus()
    End Sub
    Private Sub MaskedTextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MaskedTextBox2.KeyDown, MaskedTextBox3.KeyDown, MaskedTextBox4.KeyDown, MaskedTextBox5.KeyDown, MaskedTextBox6.KeyDown, _
MaskedTextBox7.KeyDown, MaskedTextBox8.KeyDown, MaskedTextBox9.KeyDown, MaskedTextBox10.KeyDown, MaskedTextBox11.KeyDown, MaskedTextBox12.KeyDown, MaskedTextBox13.KeyDown, MaskedTextBox14.KeyDown, MaskedTextBox15.KeyDown, MaskedTextBox16.KeyDown, _
MaskedTextBox17.KeyDown, MaskedTextBox18.KeyDown, MaskedTextBox19.KeyDown, MaskedTextBox20.KeyDown, MaskedTextBox21.KeyDown, MaskedTextBox22.KeyDown, MaskedTextBox23.KeyDown, MaskedTextBox24.KeyDown, MaskedTextBox26.KeyDown, MaskedTextBox25.KeyDown, MaskedTextBox27.KeyDown, MaskedTextBox1.KeyDown
        ' Enter and Down send Tab, and Up sends "+{Tab}", which is Shift+Tab, so the arrow keys
        ' step through the boxes in tab order. F9 and F10 both press Button19, and F7 goes back a
        ' page.
        Select Case e.KeyCode
            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.F10
                Button19_Click(sender, e)
            Case Keys.F9
                Button19_Click(sender, e)
            Case Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.F7
                Button22_Click(sender, e)
            ' F6 runs Button19_Click and then Button18_Click. On the first page this moves to the
            ' second page before Button18 runs. On the second page it saves, which already calls
            ' Button18_Click, so Button18_Click runs twice.
            Case Keys.F6
                Button19_Click(sender, e)
                Button18_Click(sender, e)
            Case Keys.Escape
                ' Escape focuses the first visible menu strip, checking A, then B, then
                ' CMenuStrip111. It selects that strip's first item, and the Enter keystroke sent
                ' afterwards opens it.
                If AMenuStrip.Visible = True Then
                    AMenuStrip.Focus()
                    AMenuStrip.Items(0).Select()
                ElseIf BMenuStrip.Visible = True Then
                    BMenuStrip.Focus()
                    BMenuStrip.Items(0).Select()
                Else
                    CMenuStrip111.Focus()
                    CMenuStrip111.Items(0).Select()
                End If
                My.Computer.Keyboard.SendKeys("{Enter}")
        End Select
    End Sub
    Private Sub MaskedTextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox3.LostFocus, MaskedTextBox4.LostFocus
        ' Leaving either input box recomputes the third box of the triple as their difference; for
        ' example, 1000 and 250 give "750". The six handlers below follow the same pattern for the
        ' other triples, and the result is what gets saved as AMT3.
        MaskedTextBox5.Text = Val(MaskedTextBox3.Text) - Val(MaskedTextBox4.Text)
    End Sub
    Private Sub MaskedTextBox6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox6.LostFocus, MaskedTextBox7.LostFocus
        MaskedTextBox8.Text = Val(MaskedTextBox6.Text) - Val(MaskedTextBox7.Text)
    End Sub
    Private Sub MaskedTextBox9_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox10.LostFocus, MaskedTextBox9.LostFocus
        MaskedTextBox11.Text = Val(MaskedTextBox9.Text) - Val(MaskedTextBox10.Text)
    End Sub
    Private Sub MaskedTextBox12_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox13.LostFocus, MaskedTextBox12.LostFocus
        MaskedTextBox14.Text = Val(MaskedTextBox12.Text) - Val(MaskedTextBox13.Text)
    End Sub
    Private Sub MaskedTextBox15_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox16.LostFocus, MaskedTextBox15.LostFocus
        MaskedTextBox17.Text = Val(MaskedTextBox15.Text) - Val(MaskedTextBox16.Text)
    End Sub
    Private Sub MaskedTextBox18_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox19.LostFocus, MaskedTextBox18.LostFocus
        MaskedTextBox20.Text = Val(MaskedTextBox18.Text) - Val(MaskedTextBox19.Text)
    End Sub
    Private Sub MaskedTextBox21_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MaskedTextBox22.LostFocus, MaskedTextBox21.LostFocus
        MaskedTextBox23.Text = Val(MaskedTextBox21.Text) - Val(MaskedTextBox22.Text)
    End Sub
    ''' <summary>
    ''' This returns to the first page without saving the second one. The "F9.  NEXT" label,
    ''' together with Panel4 showing again, makes the next press of Button19 take the first branch.
    ''' </summary>
    Private Sub Button22_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button22.Click
        Panel6.Visible = False
        Panel7.Visible = False
        Panel4.Visible = True
        Panel5.Visible = True
        Button22.Visible = False
        Button19.Text = "F9.  NEXT"
        MaskedTextBox1.Focus()
    End Sub
End Class
