' Handles keyboard navigation, locking of entry boxes, and passing totals from this form to the
' Assesses form. Enter and Down move focus forward and Up moves it back. F10, F6 and F4 run the
' Button2, Button1 and Button3 handlers. Leaving any listed box recalculates through total(), and
' ticking CheckBox1 also does so before locking the boxes. Button2 saves, copies values into
' Assesses, sets fls and calls closec, then re-enables title, runs its Button3 handler and closes
' this form.
Partial Public Class part2
    Inherits System.Windows.Forms.Form

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown, TextBox4.KeyDown, TextBox5.KeyDown, TextBox6.KeyDown, TextBox3.KeyDown, TextBox2.KeyDown, TextBox10.KeyDown, TextBox11.KeyDown, TextBox12.KeyDown, TextBox7.KeyDown, TextBox8.KeyDown, TextBox9.KeyDown, TextBox19.KeyDown, TextBox20.KeyDown, TextBox16.KeyDown, TextBox21.KeyDown, TextBox17.KeyDown, TextBox18.KeyDown, TextBox27.KeyDown, TextBox26.KeyDown, TextBox25.KeyDown
        If e.KeyCode = Keys.Enter Then
            ' Focus moves by sending Tab keystrokes, so it follows the form's TabIndex order.
            My.Computer.Keyboard.SendKeys("{Tab}")
        ElseIf e.KeyCode = Keys.Down Then
            My.Computer.Keyboard.SendKeys("{Tab}")
        ElseIf e.KeyCode = Keys.Up Then
            My.Computer.Keyboard.SendKeys("+{Tab}")
        ElseIf e.KeyCode = Keys.F10 Then
            ' The KeyEventArgs is passed on as the button handler's EventArgs.
            Button2_Click(sender, e)
        ElseIf e.KeyCode = Keys.F6 Then
            Button1_Click(sender, e)
        ElseIf e.KeyCode = Keys.F4 Then
            Button3_Click(sender, e)
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Backgrounds reset to white in both states, but TextBox14 is locked and unlocked below
        ' without a colour reset.
        TextBox2.BackColor = Color.White
        TextBox5.BackColor = Color.White
        TextBox8.BackColor = Color.White
        TextBox11.BackColor = Color.White
        TextBox17.BackColor = Color.White
        TextBox20.BackColor = Color.White

        If CheckBox1.Checked = True Then
            ' Totals are recalculated before the boxes become read-only.
            total()
            TextBox2.ReadOnly = True
            TextBox5.ReadOnly = True
            TextBox8.ReadOnly = True
            TextBox11.ReadOnly = True
            TextBox14.ReadOnly = True
            TextBox17.ReadOnly = True
            TextBox20.ReadOnly = True
        Else
            TextBox2.ReadOnly = False
            TextBox5.ReadOnly = False
            TextBox8.ReadOnly = False
            TextBox11.ReadOnly = False
            TextBox14.ReadOnly = False
            TextBox17.ReadOnly = False
            TextBox20.ReadOnly = False
        End If
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus, TextBox4.LostFocus, TextBox5.LostFocus, TextBox6.LostFocus, TextBox3.LostFocus, TextBox2.LostFocus, TextBox10.LostFocus, TextBox11.LostFocus, TextBox12.LostFocus, TextBox7.LostFocus, TextBox8.LostFocus, TextBox9.LostFocus, TextBox19.LostFocus, TextBox20.LostFocus, TextBox16.LostFocus, TextBox21.LostFocus, TextBox17.LostFocus, TextBox18.LostFocus, TextBox27.LostFocus, TextBox26.LostFocus, TextBox25.LostFocus
        total()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        save()
        Assesses.TextBox29.Text = Val(TextBox14.Text)
        Assesses.TextBox31.Text = Val(TextBox17.Text) + Val(TextBox20.Text)
        ' This reads TextBox29 and TextBox31 just written above. Val gives 0 for empty or
        ' non-numeric text, so TextBox14 "10", TextBox17 "12" and TextBox20 "3.5" give 10, 15.5
        ' and 25.5.
        Assesses.TextBox33.Text = Val(Assesses.TextBox29.Text) + Val(Assesses.TextBox31.Text)
        fls = 1
        closec()
        title.Enabled = True
        title.Button3.Focus()
        title.Button3_Click(sender, e)
        Me.Close()
    End Sub
End Class
