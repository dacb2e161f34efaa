' A settings form that gathers printer, port, numeric limits, sixteen dates and a folder path from
' its controls and saves them through table adapters. Button9_Click turns radio selections into
' the codes held in the public fields, then writes either only the dates or the full record,
' depending on StartFrm.yr and StartFrm.flag. It then stores the folder path in the CirSetup row
' whose Text is "XLS" and refills both datasets. It hands the refreshed Setpath data to StartFrm,
' calls its setpath, re-enables it and closes. The other handlers cap numeric boxes, show or hide
' option buttons and move focus on Enter and arrow keys.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop.Excel
Imports System.Management
Imports System.Drawing.Printing
Imports Microsoft.Win32

Partial Public Class Setup
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Holds "YES" or "NO" and is set in Button9_Click.
    ''' </summary>
    Public pchar As String
    ''' <summary>
    ''' Holds "LPT1" unless RadioButton6 is checked, in which case it holds the text typed in
    ''' TextBox10.
    ''' </summary>
    Public port As String
    ''' <summary>
    ''' Holds 0 to 3 and is set from RadioButton9, RadioButton10 and RadioButton4.
    ''' </summary>
    Public opt As Double
    ''' <summary>
    ''' Holds 1 to 3: RadioButton2 gives 2, RadioButton3 gives 3, and anything else gives 1.
    ''' </summary>
    Public defprnt As Double
    ''' <summary>
    ''' Holds 1, or 0 when RadioButton12 is checked.
    ''' </summary>
    Public mode As Double

    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents yes As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Folder As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents CirSetupDs As MelviZa.CirSetupDs
    Friend WithEvents CirSetupBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CirSetupTableAdapter As MelviZa.CirSetupDsTableAdapters.CirSetupTableAdapter

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Any step that throws is skipped and the next one runs. For example, if no "XLS" row
        ' exists, the CirSetup update fails, but the form still refreshes StartFrm and closes.
        On Error Resume Next
        pchar = "NO"
        If yes.Checked = True Then
            pchar = "YES"
        End If
        port = "LPT1"
        If RadioButton6.Checked = True Then
            port = TextBox10.Text
        End If
        ' The checks run in order, so the last checked of RadioButton9, RadioButton10 and
        ' RadioButton4 decides the value. If none of them is checked, opt stays 0.
        opt = 0
        If RadioButton9.Checked = True Then
            opt = 1
        End If
        If RadioButton10.Checked = True Then
            opt = 2
        End If
        If RadioButton4.Checked = True Then
            opt = 3
        End If

        defprnt = 1
        If RadioButton2.Checked = True Then
            defprnt = 2
        ElseIf RadioButton3.Checked = True Then
            defprnt = 3
        End If

        mode = 1
        If Me.RadioButton12.Checked = True Then
            mode = 0
        End If

        ' Both conditions are always evaluated. With yr 2008 and flag 2, only the sixteen dates
        ' are saved for that year. With yr 2006, or with any flag other than 2, the full record is
        ' saved.
        If StartFrm.yr >= 2007 And StartFrm.flag = 2 Then
            Me.SetpathTableAdapter.UpdateQuery2(DateTimePicker1.Value, DateTimePicker2.Value, DateTimePicker3.Value, DateTimePicker4.Value, DateTimePicker5.Value, DateTimePicker6.Value, DateTimePicker7.Value, DateTimePicker8.Value, DateTimePicker9.Value, DateTimePicker10.Value, DateTimePicker11.Value, DateTimePicker12.Value, DateTimePicker13.Value, DateTimePicker14.Value, DateTimePicker15.Value, DateTimePicker16.Value, StartFrm.yr)
        Else
            ' Numeric boxes go through Val, so text such as "abc" is saved as 0 and "7x" is saved
            ' as 7. TextBox20's folder path fills the last two parameters.
            Me.SetpathTableAdapter.UpdateQuery(TextBox2.Text, TextBox3.Text, TextBox1.Text, TextBox4.Text, TextBox5.Text, TextBox6.Text, defprnt, Val(TextBox7.Text), Val(TextBox8.Text), Val(TextBox9.Text), pchar, port, TextBox11.Text, Val(TextBox12.Text), Val(TextBox13.Text), Val(TextBox14.Text), opt, DateTimePicker1.Value, DateTimePicker2.Value, DateTimePicker3.Value, DateTimePicker4.Value, DateTimePicker5.Value, DateTimePicker6.Value, DateTimePicker7.Value, DateTimePicker8.Value, DateTimePicker9.Value, DateTimePicker10.Value, DateTimePicker11.Value, DateTimePicker12.Value, DateTimePicker13.Value, DateTimePicker14.Value, DateTimePicker15.Value, DateTimePicker16.Value, TextBox16.Text, TextBox17.Text, mode, TextBox19.Text, TextBox20.Text, TextBox20.Text)
        End If

        Dim locd As Integer

        ' Find returns the index of the first row whose Text column is "XLS", or -1 if there is
        ' none. That index is then used to read the row's ID for the update.
        locd = CirSetupBindingSource.Find("Text", "XLS")
        Me.CirSetupTableAdapter.UpdateQuery("XLS", TextBox20.Text, Me.CirSetupDs.Tables(0).Rows(locd).Item("ID"), "XLS")
        ' Refilling reloads the table so the dataset shows the value just written rather than the
        ' old one.
        Me.CirSetupTableAdapter.Fill(Me.CirSetupDs.CirSetup)

        ' This order matters. The local table is refilled, StartFrm is given the same dataset and
        ' refills it from the database, and only then does setpath run, so it reads the saved
        ' values.
        Me.SetpathTableAdapter.Fill(Me.SetPathDs.Setpath)
        StartFrm.SetPathDs = Me.SetPathDs
        StartFrm.SetpathTableAdapter.Fill(StartFrm.SetPathDs.Setpath)
        StartFrm.setpath()
        StartFrm.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Fires whenever RadioButton7's checked state changes, and shows Label49 with the RadioButton8
    ''' to RadioButton10 sub-options.
    ''' </summary>
    Private Sub RadioButton7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton7.CheckedChanged
        Label49.Visible = True
        RadioButton8.Visible = True
        RadioButton9.Visible = True
        RadioButton10.Visible = True
    End Sub
    ''' <summary>
    ''' Fires whenever RadioButton4's checked state changes, and hides the same sub-options.
    ''' </summary>
    Private Sub RadioButton4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton4.CheckedChanged
        Label49.Visible = False
        RadioButton8.Visible = False
        RadioButton9.Visible = False
        RadioButton10.Visible = False
    End Sub

    ''' <summary>
    ''' Typing "12" replaces the text with 8. Setting Text raises this event again, but Val("8") is
    ''' not above 8, so the cycle stops. TextBox9, TextBox8 and TextBox13 cap the same way at 2, 9
    ''' and 9.
    ''' </summary>
    Private Sub TextBox14_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox14.TextChanged
        If Val(TextBox14.Text) > 8 Then
            TextBox14.Text = 8
        End If
    End Sub
    Private Sub TextBox9_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox9.TextChanged
        If Val(TextBox9.Text) > 2 Then
            TextBox9.Text = 2
        End If
    End Sub
    Private Sub TextBox8_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox8.TextChanged
        If Val(TextBox8.Text) > 9 Then
            TextBox8.Text = 9
        End If
    End Sub
    Private Sub TextBox13_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox13.TextChanged
        If Val(TextBox13.Text) > 9 Then
            TextBox13.Text = 9
        End If
    End Sub

    ''' <summary>
    ''' Down and Enter send Tab and Up sends Shift+Tab, so in these boxes the arrow keys move focus
    ''' along the tab order.
    ''' </summary>
    Private Sub TextBox7_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox7.KeyDown, TextBox9.KeyDown, TextBox8.KeyDown, TextBox11.KeyDown, TextBox14.KeyDown, TextBox12.KeyDown, TextBox13.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
    End Sub
    ''' <summary>
    ''' Does the same Down, Up and Enter focus movement for the text fields of the first group.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyDown, TextBox4.KeyDown, TextBox3.KeyDown, TextBox1.KeyDown, TextBox2.KeyDown, TextBox6.KeyDown, TextBox16.KeyDown, TextBox17.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
    End Sub
    ''' <summary>
    ''' Only Enter is redirected here, so the arrow keys still change the value inside a date
    ''' picker.
    ''' </summary>
    Private Sub DateTimePicker4_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DateTimePicker13.KeyDown, DateTimePicker14.KeyDown, DateTimePicker16.KeyDown, DateTimePicker15.KeyDown, DateTimePicker1.KeyDown, DateTimePicker2.KeyDown, DateTimePicker3.KeyDown, DateTimePicker4.KeyDown, DateTimePicker7.KeyDown, DateTimePicker5.KeyDown, DateTimePicker8.KeyDown, DateTimePicker6.KeyDown, DateTimePicker9.KeyDown, DateTimePicker12.KeyDown, DateTimePicker10.KeyDown, DateTimePicker11.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
    End Sub

    Private Sub RadioButton5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RadioButton5.KeyPress
        ' The Enter character has code 13, the same number as Keys.Enter, so this compares equal
        ' when Enter is pressed. Enter then moves focus from RadioButton5 to the "yes" button.
        If Asc(e.KeyChar) = Keys.Enter Then
            yes.Focus()
        End If
    End Sub

    Private Sub yes_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles yes.KeyPress
        ' Enter continues the chain from "yes" to TextBox11.
        If Asc(e.KeyChar) = Keys.Enter Then
            TextBox11.Focus()
        End If
    End Sub

    Private Sub RadioButton1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RadioButton1.KeyPress
        ' Enter on any of RadioButton1 to RadioButton3 moves focus to the save button.
        If Asc(e.KeyChar) = Keys.Enter Then
            Button9.Focus()
        End If
    End Sub

    Private Sub RadioButton2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RadioButton2.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Button9.Focus()
        End If
    End Sub

    Private Sub RadioButton3_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles RadioButton3.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            Button9.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Copies the chosen folder into TextBox20, which Button9_Click saves as the folder path. If
    ''' the dialog is cancelled, SelectedPath keeps its earlier value and that value is copied
    ''' instead.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Folder.ShowDialog()
        TextBox20.Text = Folder.SelectedPath
    End Sub
End Class
