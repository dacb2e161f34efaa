' Saves the import options typed into the row checkboxes and textboxes to the ImpOpt table, and
' gives the form keyboard navigation. Button7 deletes the stored rows for the current FileFlg,
' writes them back from the controls, then hides Panel2 and shows Panel1. F6 and Escape in the row
' textboxes reach that same save path. A second KeyDown handler, on TextBox1, the combo boxes,
' CheckBox12 and Buttons 2, 4 and 5, maps its own function keys to other buttons. Button8 hides
' Panel4 and returns input to Panel2.
Partial Public Class ImpFile
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Deleting by FileFlg first turns each save into a replace; without it, every press would
        ' add another set of rows. FileFlg is passed here as text but to InsertQ as a number.
        ' Nothing catches errors, so if an insert throws, the deleted rows stay gone and the
        ' panels do not switch.
        ImpOptTableAdapter.DeleteQuery(FileFlg.ToString)
        ' A FileFlg other than 1, 2 or 3 matches no case, so its rows are deleted and none are
        ' written back.
        Select Case FileFlg
            Case 1
                ' Each call writes one row: a position number, then 1 or 0 from that row's
                ' checkbox, then the row's text. The case decides which argument slot receives the
                ' text. Here both textboxes of a pair go to the third and fourth arguments, so row
                ' 1 takes TextBox2 and TextBox3.
                ImpOptTableAdapter.InsertQ(1, IIf(CheckBox1.Checked, 1, 0), TextBox2.Text, TextBox3.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(2, IIf(CheckBox2.Checked, 1, 0), TextBox4.Text, TextBox5.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(3, IIf(CheckBox3.Checked, 1, 0), TextBox6.Text, TextBox7.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(4, IIf(CheckBox4.Checked, 1, 0), TextBox8.Text, TextBox9.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(5, IIf(CheckBox5.Checked, 1, 0), TextBox10.Text, TextBox11.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(6, IIf(CheckBox6.Checked, 1, 0), TextBox12.Text, TextBox13.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(7, IIf(CheckBox7.Checked, 1, 0), TextBox14.Text, TextBox15.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(8, IIf(CheckBox8.Checked, 1, 0), TextBox16.Text, TextBox17.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(9, IIf(CheckBox9.Checked, 1, 0), TextBox18.Text, TextBox19.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(10, IIf(CheckBox10.Checked, 1, 0), TextBox20.Text, TextBox21.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(11, IIf(CheckBox11.Checked, 1, 0), TextBox22.Text, TextBox23.Text, 0, "", 0, 0, FileFlg)
                ' Rows 12, 14 and 15 always store 0 as the flag. Row 12 reads TextBox34 and
                ' TextBox35, and row 13 reads TextBox24 and TextBox25, so textbox numbers do not
                ' follow row order past row 11.
                ImpOptTableAdapter.InsertQ(12, 0, TextBox34.Text, TextBox35.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(13, IIf(CheckBox13.Checked, 1, 0), TextBox24.Text, TextBox25.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(14, 0, TextBox26.Text, TextBox27.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(15, 0, TextBox28.Text, TextBox29.Text, 0, "", 0, 0, FileFlg)
            Case 2
                ' For FileFlg 2, only the first textbox of each pair is stored, in the fifth
                ' argument, with the third and fourth set to 0. Rows 12 to 15 are written exactly
                ' as in case 1.
                ImpOptTableAdapter.InsertQ(1, IIf(CheckBox1.Checked, 1, 0), 0, 0, TextBox2.Text, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(2, IIf(CheckBox2.Checked, 1, 0), 0, 0, TextBox4.Text, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(3, IIf(CheckBox3.Checked, 1, 0), 0, 0, TextBox6.Text, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(4, IIf(CheckBox4.Checked, 1, 0), 0, 0, TextBox8.Text, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(5, IIf(CheckBox5.Checked, 1, 0), 0, 0, TextBox10.Text, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(6, IIf(CheckBox6.Checked, 1, 0), 0, 0, TextBox12.Text, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(7, IIf(CheckBox7.Checked, 1, 0), 0, 0, TextBox14.Text, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(8, IIf(CheckBox8.Checked, 1, 0), 0, 0, TextBox16.Text, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(9, IIf(CheckBox9.Checked, 1, 0), 0, 0, TextBox18.Text, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(10, IIf(CheckBox10.Checked, 1, 0), 0, 0, TextBox20.Text, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(11, IIf(CheckBox11.Checked, 1, 0), 0, 0, TextBox22.Text, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(12, 0, TextBox34.Text, TextBox35.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(13, IIf(CheckBox13.Checked, 1, 0), TextBox24.Text, TextBox25.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(14, 0, TextBox26.Text, TextBox27.Text, 0, "", 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(15, 0, TextBox28.Text, TextBox29.Text, 0, "", 0, 0, FileFlg)
            Case 3
                ' For FileFlg 3, the first textbox goes to the sixth argument, the slot that cases
                ' 1 and 2 fill with an empty string. Only rows 1 to 12 are written, so rows 13 to
                ' 15 are absent for this FileFlg.
                ImpOptTableAdapter.InsertQ(1, IIf(CheckBox1.Checked, 1, 0), 0, 0, 0, TextBox2.Text, 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(2, IIf(CheckBox2.Checked, 1, 0), 0, 0, 0, TextBox4.Text, 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(3, IIf(CheckBox3.Checked, 1, 0), 0, 0, 0, TextBox6.Text, 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(4, IIf(CheckBox4.Checked, 1, 0), 0, 0, 0, TextBox8.Text, 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(5, IIf(CheckBox5.Checked, 1, 0), 0, 0, 0, TextBox10.Text, 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(6, IIf(CheckBox6.Checked, 1, 0), 0, 0, 0, TextBox12.Text, 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(7, IIf(CheckBox7.Checked, 1, 0), 0, 0, 0, TextBox14.Text, 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(8, IIf(CheckBox8.Checked, 1, 0), 0, 0, 0, TextBox16.Text, 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(9, IIf(CheckBox9.Checked, 1, 0), 0, 0, 0, TextBox18.Text, 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(10, IIf(CheckBox10.Checked, 1, 0), 0, 0, 0, TextBox20.Text, 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(11, IIf(CheckBox11.Checked, 1, 0), 0, 0, 0, TextBox22.Text, 0, 0, FileFlg)
                ImpOptTableAdapter.InsertQ(12, 0, TextBox34.Text, TextBox35.Text, 0, "", 0, 0, FileFlg)
            End Select
        ' After the switch, TextBox1 takes focus, so keystrokes go to the controls served by
        ' ComboBox1_KeyDown.
        Panel2.Visible = False
        Panel1.Visible = True
        TextBox1.Focus()
    End Sub
    ''' <summary>
    ''' Enter and Down both move focus forward through the tab order, and Up moves it back; the plus
    ''' sign means Shift in SendKeys syntax. F6 and Escape both run Button7_Click, so leaving with
    ''' Escape saves the edits. TextBox24 to TextBox29 are not in this list, so these keys get no
    ''' special handling there.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox17.KeyDown, TextBox15.KeyDown, TextBox13.KeyDown, TextBox11.KeyDown, TextBox9.KeyDown, TextBox7.KeyDown, TextBox5.KeyDown, TextBox3.KeyDown, TextBox35.KeyDown, TextBox34.KeyDown, Button7.KeyDown, TextBox16.KeyDown, TextBox14.KeyDown, TextBox12.KeyDown, TextBox10.KeyDown, TextBox8.KeyDown, TextBox6.KeyDown, TextBox4.KeyDown, TextBox2.KeyDown, TextBox18.KeyDown, TextBox19.KeyDown, TextBox22.KeyDown, TextBox23.KeyDown, TextBox20.KeyDown, TextBox21.KeyDown, Button8.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.F5
                ' The KeyEventArgs is passed on as the EventArgs that the click handlers accept.
                Button6_Click(sender, e)
            Case Keys.F6
                Button7_Click(sender, e)
            Case Keys.Escape
                Button7_Click(sender, e)
        End Select
    End Sub
    ''' <summary>
    ''' Enter tabs forward, and F2, F8 and F10 run Buttons 4, 5 and 2. Escape runs Button3 here, not
    ''' the save. Unlike the other handler, this one leaves the arrow keys to the control.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox2.KeyDown, TextBox1.KeyDown, ComboBox1.KeyDown, Button2.KeyDown, Button4.KeyDown, Button5.KeyDown, CheckBox12.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.F2
                Button4_Click(sender, e)
            Case Keys.F8
                Button5_Click(sender, e)
            Case Keys.F10
                Button2_Click(sender, e)
            Case Keys.Escape
                Button3_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' Re-enables Panel2 and hides Panel4, then places the cursor in TextBox4, which Button7 stores
    ''' as row 2's first value.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Panel2.Enabled = True
        Panel4.Visible = False
        TextBox4.Focus()
    End Sub
End Class
