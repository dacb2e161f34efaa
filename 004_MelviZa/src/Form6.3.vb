' Edits a 13-row grid of on/off values in the codes table and writes it back through the shared
' command object cmd. The 104 text boxes map to the rows whose code is 1 through 13, with eight
' boxes per row: the first four go to on1–on4 and the next four go to off1–off4. Saving runs one
' single-column UPDATE per box, and before each one it resets cmd's text and rebinds its single
' positional parameter through SetValueParameter, then closes the form. Four KeyDown handlers
' share one body, so Return and the Up and Down arrows step focus through the tab order and the
' grid can be filled from the keyboard.
Partial Public Class Form6
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes value the only parameter on cmd, so it must run before each ExecuteNonQuery. Every
    ''' update in Button1_Click reuses this same command object, so the binding from one statement
    ''' would otherwise carry over into the next.
    ''' </summary>
    Private Sub SetValueParameter(ByVal value As String)
        ' Clearing first keeps exactly one parameter in the collection, matching the single ? in
        ' each UPDATE. Because ? placeholders bind by position, a parameter left over from an
        ' earlier update would otherwise sit first and fill the placeholder in place of the new
        ' value.
        cmd.Parameters.Clear()
        ' The ? in CommandText is positional, so this one parameter fills it whatever name it is
        ' given. AddWithValue infers a string type from value, so the box text is sent exactly as
        ' typed, with no trimming, validation or numeric conversion here.
        cmd.Parameters.AddWithValue("?", value)
    End Sub

    ''' <summary>
    ''' Saves all 104 boxes one UPDATE at a time. It goes through codes 1 to 13 in turn and writes
    ''' each row's four on columns before its four off columns. The cell for a box is found by
    ''' TextBox((code − 1) × 8 + k), where k is 1–4 for on1–on4 and 5–8 for off1–off4. For example,
    ''' code 5 with off2 gives 4 × 8 + 6 = 38, which is TextBox38.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' With Resume Next, any statement that throws is skipped and execution continues with the
        ' next one. A failed update is therefore not reported, the remaining updates still run,
        ' and the form still closes. A WHERE clause that matches no row raises nothing either, and
        ' the affected-row count from ExecuteNonQuery is discarded throughout.
        On Error Resume Next
        ' Each statement sets one column of one row. The code literal in the WHERE clause and the
        ' bracketed column name must stay in step with the box bound on the next line, because
        ' only that pairing decides which cell receives which text.
        cmd.CommandText = "update codes set [on1] = ? where [code]= 1"
        SetValueParameter(TextBox1.Text)
        ' Each call executes as soon as it is reached, so cells are written one at a time in the
        ' order shown. If a later statement fails, the earlier ones have already changed the
        ' table.
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 1"
        SetValueParameter(TextBox2.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 1"
        SetValueParameter(TextBox3.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 1"
        SetValueParameter(TextBox4.Text)
        cmd.ExecuteNonQuery()

        ' The off columns for code 1 take boxes 5–8, so the numbering continues straight after on4
        ' with no gap between the on and off groups.
        cmd.CommandText = "update codes set [off1] = ? where [code]= 1"
        SetValueParameter(TextBox5.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 1"
        SetValueParameter(TextBox6.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 1"
        SetValueParameter(TextBox7.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 1"
        SetValueParameter(TextBox8.Text)
        cmd.ExecuteNonQuery()

        ' Code 2 starts at TextBox9, which is (2 − 1) × 8 + 1. Each later row block moves the box
        ' numbers up by eight.
        cmd.CommandText = "update codes set [on1] = ? where [code]= 2"
        SetValueParameter(TextBox9.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 2"
        SetValueParameter(TextBox10.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 2"
        SetValueParameter(TextBox11.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 2"
        SetValueParameter(TextBox12.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 2"
        SetValueParameter(TextBox13.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 2"
        SetValueParameter(TextBox14.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 2"
        SetValueParameter(TextBox15.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 2"
        SetValueParameter(TextBox16.Text)
        cmd.ExecuteNonQuery()


        ' Code 3 on1 is (3 − 1) × 8 + 1 = 17, so this block uses TextBox17 to TextBox24.
        cmd.CommandText = "update codes set [on1] = ? where [code]= 3"
        SetValueParameter(TextBox17.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 3"
        SetValueParameter(TextBox18.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 3"
        SetValueParameter(TextBox19.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 3"
        SetValueParameter(TextBox20.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 3"
        SetValueParameter(TextBox21.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 3"
        SetValueParameter(TextBox22.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 3"
        SetValueParameter(TextBox23.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 3"
        SetValueParameter(TextBox24.Text)
        cmd.ExecuteNonQuery()


        cmd.CommandText = "update codes set [on1] = ? where [code]= 4"
        SetValueParameter(TextBox25.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 4"
        SetValueParameter(TextBox26.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 4"
        SetValueParameter(TextBox27.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 4"
        SetValueParameter(TextBox28.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 4"
        SetValueParameter(TextBox29.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 4"
        SetValueParameter(TextBox30.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 4"
        SetValueParameter(TextBox31.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 4"
        SetValueParameter(TextBox32.Text)
        cmd.ExecuteNonQuery()


        cmd.CommandText = "update codes set [on1] = ? where [code]= 5"
        SetValueParameter(TextBox33.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 5"
        SetValueParameter(TextBox34.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 5"
        SetValueParameter(TextBox35.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 5"
        SetValueParameter(TextBox36.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 5"
        SetValueParameter(TextBox37.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 5"
        SetValueParameter(TextBox38.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 5"
        SetValueParameter(TextBox39.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 5"
        SetValueParameter(TextBox40.Text)
        cmd.ExecuteNonQuery()


        ' Code 6 on1 is 5 × 8 + 1 = 41, and its off4 is 5 × 8 + 8 = 48.
        cmd.CommandText = "update codes set [on1] = ? where [code]= 6"
        SetValueParameter(TextBox41.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 6"
        SetValueParameter(TextBox42.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 6"
        SetValueParameter(TextBox43.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 6"
        SetValueParameter(TextBox44.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 6"
        SetValueParameter(TextBox45.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 6"
        SetValueParameter(TextBox46.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 6"
        SetValueParameter(TextBox47.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 6"
        SetValueParameter(TextBox48.Text)
        cmd.ExecuteNonQuery()


        cmd.CommandText = "update codes set [on1] = ? where [code]= 7"
        SetValueParameter(TextBox49.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 7"
        SetValueParameter(TextBox50.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 7"
        SetValueParameter(TextBox51.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 7"
        SetValueParameter(TextBox52.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 7"
        SetValueParameter(TextBox53.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 7"
        SetValueParameter(TextBox54.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 7"
        SetValueParameter(TextBox55.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 7"
        SetValueParameter(TextBox56.Text)
        cmd.ExecuteNonQuery()


        cmd.CommandText = "update codes set [on1] = ? where [code]= 8"
        SetValueParameter(TextBox57.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 8"
        SetValueParameter(TextBox58.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 8"
        SetValueParameter(TextBox59.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 8"
        SetValueParameter(TextBox60.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 8"
        SetValueParameter(TextBox61.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 8"
        SetValueParameter(TextBox62.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 8"
        SetValueParameter(TextBox63.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 8"
        SetValueParameter(TextBox64.Text)
        cmd.ExecuteNonQuery()


        cmd.CommandText = "update codes set [on1] = ? where [code]= 9"
        SetValueParameter(TextBox65.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 9"
        SetValueParameter(TextBox66.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 9"
        SetValueParameter(TextBox67.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 9"
        SetValueParameter(TextBox68.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 9"
        SetValueParameter(TextBox69.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 9"
        SetValueParameter(TextBox70.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 9"
        SetValueParameter(TextBox71.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 9"
        SetValueParameter(TextBox72.Text)
        cmd.ExecuteNonQuery()


        ' Code 10 starts at 9 × 8 + 1 = 73, so TextBox73 to TextBox76 hold its on values and
        ' TextBox77 to TextBox80 hold its off values.
        cmd.CommandText = "update codes set [on1] = ? where [code]= 10"
        SetValueParameter(TextBox73.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 10"
        SetValueParameter(TextBox74.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 10"
        SetValueParameter(TextBox75.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 10"
        SetValueParameter(TextBox76.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 10"
        SetValueParameter(TextBox77.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 10"
        SetValueParameter(TextBox78.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 10"
        SetValueParameter(TextBox79.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 10"
        SetValueParameter(TextBox80.Text)
        cmd.ExecuteNonQuery()


        cmd.CommandText = "update codes set [on1] = ? where [code]= 11"
        SetValueParameter(TextBox81.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 11"
        SetValueParameter(TextBox82.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 11"
        SetValueParameter(TextBox83.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 11"
        SetValueParameter(TextBox84.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 11"
        SetValueParameter(TextBox85.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 11"
        SetValueParameter(TextBox86.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 11"
        SetValueParameter(TextBox87.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 11"
        SetValueParameter(TextBox88.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [on1] = ? where [code]= 12"
        SetValueParameter(TextBox89.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 12"
        SetValueParameter(TextBox90.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 12"
        SetValueParameter(TextBox91.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 12"
        SetValueParameter(TextBox92.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 12"
        SetValueParameter(TextBox93.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 12"
        SetValueParameter(TextBox94.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 12"
        SetValueParameter(TextBox95.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 12"
        SetValueParameter(TextBox96.Text)
        cmd.ExecuteNonQuery()

        ' Code 13 is the last block. Its boxes are 12 × 8 + 1 = 97 through 12 × 8 + 8 = 104, so
        ' TextBox104 (off4) is the highest box written.
        cmd.CommandText = "update codes set [on1] = ? where [code]= 13"
        SetValueParameter(TextBox97.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on2] = ? where [code]= 13"
        SetValueParameter(TextBox98.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on3] = ? where [code]= 13"
        SetValueParameter(TextBox99.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [on4] = ? where [code]= 13"
        SetValueParameter(TextBox100.Text)
        cmd.ExecuteNonQuery()

        cmd.CommandText = "update codes set [off1] = ? where [code]= 13"
        SetValueParameter(TextBox101.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off2] = ? where [code]= 13"
        SetValueParameter(TextBox102.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off3] = ? where [code]= 13"
        SetValueParameter(TextBox103.Text)
        cmd.ExecuteNonQuery()
        cmd.CommandText = "update codes set [off4] = ? where [code]= 13"
        SetValueParameter(TextBox104.Text)
        cmd.ExecuteNonQuery()

        ' This line is reached after the last update whether or not any of the updates failed,
        ' because Resume Next lets execution fall through every error above.
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes the form without running any update, so nothing typed into the boxes is written to
    ''' the codes table.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Covers TextBox1 to TextBox30, which is codes 1 to 3 and the first six cells of code 4. The
    ''' four KeyDown handlers have identical bodies, so a change to the keyboard behaviour must be
    ''' made in all four. Focus moves in the controls' tab order, not in TextBox number order.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown, TextBox1.KeyDown, TextBox25.KeyDown, TextBox26.KeyDown, TextBox27.KeyDown, TextBox28.KeyDown, TextBox29.KeyDown, TextBox30.KeyDown, TextBox17.KeyDown, TextBox18.KeyDown, TextBox19.KeyDown, TextBox20.KeyDown, TextBox21.KeyDown, TextBox22.KeyDown, TextBox23.KeyDown, TextBox24.KeyDown, TextBox9.KeyDown, TextBox10.KeyDown, TextBox11.KeyDown, TextBox12.KeyDown, TextBox13.KeyDown, TextBox14.KeyDown, TextBox15.KeyDown, TextBox16.KeyDown, TextBox8.KeyDown, TextBox7.KeyDown, TextBox6.KeyDown, TextBox5.KeyDown, TextBox4.KeyDown, TextBox3.KeyDown
        ' Keys not listed here pass through unchanged. e.Handled is not set, so the control still
        ' processes the original key as well as the keystroke sent below.
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Return
                ' Keyboard.SendKeys sends a Tab as if the user had typed it, moving focus to the
                ' next control in the tab order. In effect, Return confirms a cell and moves on.
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case System.Windows.Forms.Keys.Up
                ' In SendKeys notation, + stands for Shift, so Up sends Shift+Tab and moves focus
                ' back one control in the tab order.
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case System.Windows.Forms.Keys.Down
                ' Down behaves exactly like Return and moves one step forward in the tab order. Up
                ' and Down therefore move by one control at a time.
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
    End Sub

    ''' <summary>
    ''' Covers TextBox31 to TextBox60: off3 and off4 of code 4, all of codes 5 to 7, and the on1 to
    ''' on4 cells of code 8. The body is the same as the other three handlers, so Return, Up and
    ''' Down act the same on every box.
    ''' </summary>
    Private Sub TextBox31_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox57.KeyDown, TextBox58.KeyDown, TextBox59.KeyDown, TextBox60.KeyDown, TextBox49.KeyDown, TextBox50.KeyDown, TextBox51.KeyDown, TextBox52.KeyDown, TextBox53.KeyDown, TextBox54.KeyDown, TextBox55.KeyDown, TextBox56.KeyDown, TextBox41.KeyDown, TextBox42.KeyDown, TextBox43.KeyDown, TextBox44.KeyDown, TextBox45.KeyDown, TextBox46.KeyDown, TextBox47.KeyDown, TextBox48.KeyDown, TextBox33.KeyDown, TextBox34.KeyDown, TextBox35.KeyDown, TextBox36.KeyDown, TextBox37.KeyDown, TextBox38.KeyDown, TextBox39.KeyDown, TextBox40.KeyDown, TextBox31.KeyDown, TextBox32.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Return
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case System.Windows.Forms.Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case System.Windows.Forms.Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
    End Sub

    ''' <summary>
    ''' Covers TextBox61 to TextBox90: the off cells of code 8, all of codes 9 to 11, and on1 and
    ''' on2 of code 12. As with the other handlers, only Return, Up and Down are acted on, and each
    ''' one moves focus by exactly one control.
    ''' </summary>
    Private Sub TextBox61_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox89.KeyDown, TextBox90.KeyDown, TextBox81.KeyDown, TextBox82.KeyDown, TextBox83.KeyDown, TextBox84.KeyDown, TextBox85.KeyDown, TextBox86.KeyDown, TextBox87.KeyDown, TextBox88.KeyDown, TextBox73.KeyDown, TextBox74.KeyDown, TextBox75.KeyDown, TextBox76.KeyDown, TextBox77.KeyDown, TextBox78.KeyDown, TextBox79.KeyDown, TextBox80.KeyDown, TextBox65.KeyDown, TextBox66.KeyDown, TextBox67.KeyDown, TextBox68.KeyDown, TextBox69.KeyDown, TextBox70.KeyDown, TextBox71.KeyDown, TextBox72.KeyDown, TextBox61.KeyDown, TextBox62.KeyDown, TextBox63.KeyDown, TextBox64.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Return
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case System.Windows.Forms.Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case System.Windows.Forms.Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
    End Sub

    ''' <summary>
    ''' Covers TextBox91 to TextBox104, which is the rest of code 12 and all of code 13, plus
    ''' Button1 and Button2. Including the buttons lets the Up and Down keys move focus off them as
    ''' well. Across the four handlers, every box from 1 to 104 is wired to exactly one.
    ''' </summary>
    Private Sub TextBox91_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox91.KeyDown, TextBox92.KeyDown, TextBox93.KeyDown, TextBox94.KeyDown, TextBox95.KeyDown, TextBox96.KeyDown, Button1.KeyDown, Button2.KeyDown, TextBox97.KeyDown, TextBox98.KeyDown, TextBox99.KeyDown, TextBox100.KeyDown, TextBox101.KeyDown, TextBox102.KeyDown, TextBox103.KeyDown, TextBox104.KeyDown
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.Return
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case System.Windows.Forms.Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case System.Windows.Forms.Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
    End Sub

End Class
