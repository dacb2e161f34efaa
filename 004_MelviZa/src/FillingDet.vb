''' <summary>
''' Lists dealers' return filing status for one selected period and hands a chosen subset to
''' printing. On load it fills the paiddet table according to the period type picked on MonthSel,
''' then ShowGrid builds the period-specific column names that every list builder reads, so ShowGrid
''' must run before any of them. Four button handlers each rebuild the grid from the same table:
''' returns filed by the due date, returns filed after it, returns with no assessment date, and all
''' rows with the date cell shaded. Button1 collects the ids of ticked rows and the current list
''' title into public fields, then opens the print form.
''' </summary>
Public Class FillingDet
    Dim Cls As New Class1
    ''' <summary>
    ''' ArSel and RecPrnt are filled by Button1_Click just before the print form is shown.
    ''' </summary>
    Public ArSel() As String, ArNo() As String, ArFlBy() As String, ArRtDt() As Date
    ''' <summary>
    ''' i is a form-level counter shared by the column-matching loops and the tick-all loop, so none
    ''' of these may call another while looping.
    ''' </summary>
    Public RecPrnt As Integer, i As Integer
    Dim Sto As String, Pto As String, MnCnt As Integer
    ''' <summary>
    ''' The column-name fields below are set by ShowGrid and name the table columns for the selected
    ''' period.
    ''' </summary>
    Dim type As String, comvar As String, AssNoCol As String, AssDtCol As String, SubByCol As String, DueDtCol As String, ExtCol5 As String, ExtCol6 As String
    Dim ExtCol7 As String, ExtCol8 As String, ExtCol9 As String, ExtCol10 As String, ExtCol11 As String, ExtCol12 As String

    Private Sub FillingDet_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this form brings the period selection form back.
        MonthSel.Show()
    End Sub

    Private Sub FillingDet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form_Skin(Me)
        PaiddetTableAdapter.Connection = StartFrm.cn
        ' The three radio checks are independent Ifs, so if more than one were checked the later
        ' fill would replace the earlier one. With no matching radio, the table is not refilled
        ' here.
        If MonthSel.RadioButton1.Checked Then
            type = "Monthly"
            Label1.Text = "DELEAR'S RETURN STATUS (MONTHLY)"
            Me.PaiddetTableAdapter.FillByType(Me.Paymentds.paiddet, type)
        End If
        If MonthSel.RadioButton2.Checked Then
            type = "Quarterly"
            Label1.Text = "DELEAR'S RETURN STATUS (QUATERLY)"
            Me.PaiddetTableAdapter.FillByType(Me.Paymentds.paiddet, type)
        End If
        If MonthSel.RadioButton7.Checked Then
            Label1.Text = "DELEAR'S RETURN STATUS (ANNUAL)"
            Me.PaiddetTableAdapter.Fill(Me.Paymentds.paiddet)
        End If
        ' ShowGrid must precede the dispatch below, because every list builder looks up columns by
        ' the names it sets.
        ShowGrid(Mon)
        DataGridView1.TabIndex = 0
        DataGridView1.Focus()
        CenterToScreen()
        ' FlStFlg picks the list shown on opening: 1 filed in time, 2 pending, 3 late, 4 full
        ' register. Any other value leaves the grid empty.
        If FlStFlg = 1 Then
            Call Button2_Click(sender, e)
        ElseIf FlStFlg = 2 Then
            Call Button4_Click(sender, e)
        ElseIf FlStFlg = 3 Then
            Call Button3_Click(sender, e)
        ElseIf FlStFlg = 4 Then
            Call Button5_Click(sender, e)
        End If
        ' This raises CheckedChanged only if the box was unchecked, so every row is ticked when no
        ' list builder ran. The builders already end by checking it.
        CheckBox1.Checked = True
    End Sub

    ''' <summary>
    ''' Builds the column names by appending the period number. For example, Mon = 3 gives
    ''' assessno3, assessdate3, submitedby3 and duedate3. The header then shows the chosen period
    ''' and the year pair StartFrm.yr to yr+1. The return value is always Nothing and callers ignore
    ''' it.
    ''' </summary>
    Public Function ShowGrid(ByVal Mon As Integer)

        AssNoCol = "assessno" & Mon : AssDtCol = "assessdate" & Mon : SubByCol = "submitedby" & Mon : DueDtCol = "duedate" & Mon

        With Label2
            .Text = MonthSel.ComboBox1.Text & " (" & StartFrm.yr & "-" & Val(StartFrm.yr + 1) & ")"
            ' For quarterly returns the period caption comes from the quarter combo instead of the
            ' month combo.
            If MonthSel.RadioButton2.Checked Then .Text = MonthSel.ComboBox2.Text & " (" & StartFrm.yr & "-" & Val(StartFrm.yr + 1) & ")"
        End With
        Return Nothing
    End Function
  
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' With Resume Next, a failing statement is skipped and the loop carries on. A missing
        ' column therefore leaves grid cells blank rather than stopping the list.
        On Error Resume Next

        Dim ctrl1 As Integer, ctr3 As Integer
        ' Unchecking first makes the final Checked = True an actual change. That fires
        ' CheckedChanged and ticks the newly added rows.
        CheckBox1.Checked = False
        Label3.Text = "RETURN FILED INFORMATION"
        Button2.BackColor = Color.DarkGreen
        Button3.BackColor = Color.DarkGoldenrod
        Button4.BackColor = Color.DarkGoldenrod
        Button5.BackColor = Color.DarkGoldenrod
        DataGridView1.Rows.Clear()
        ctr3 = 0
        ' Source rows are read by position from the first table, using the binding source's count
        ' as the bound. ctr3 separately tracks the next grid row, so skipped source rows leave no
        ' gaps.
        For ctrl1 = 0 To PaiddetBindingSource.Count - 1
            ' A row with no assessment date has not filed, so it is skipped here and appears only
            ' in the pending list.
            If IsDBNull(Paymentds.Tables(0).Rows(ctrl1).Item(AssDtCol)) Then GoTo Nxt
            ' On-time means the assessment date is on or before the due date. A filing on the due
            ' date itself counts as on time.
            If Paymentds.Tables(0).Rows(ctrl1).Item(AssDtCol) <= Paymentds.Tables(0).Rows(ctrl1).Item(DueDtCol) Then
                DataGridView1.Rows.Add()
                DataGridView1.Item(1, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("id")
                DataGridView1.Item(2, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("dealer")
                DataGridView1.Item(3, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("tinno")
                DataGridView1.Item(4, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("type")


                ' Columns are matched case-insensitively by name. Grid columns 5, 6 and 7 receive
                ' the assessment number, assessment date and submitter for the selected period.
                ' Column 0 holds the selection tick.
                For i = 0 To Paymentds.Tables(0).Columns.Count - 1
                    If UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(AssNoCol) Then
                        DataGridView1.Item(5, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                    ElseIf UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(AssDtCol) Then
                        DataGridView1.Item(6, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                    ElseIf UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(SubByCol) Then
                        DataGridView1.Item(7, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                    End If
                Next i
                ctr3 += 1
            End If
Nxt:
        Next ctrl1
        CheckBox1.Checked = True
        DataGridView1.Focus()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        On Error Resume Next

        Dim ctrl1 As Integer, ctr3 As Integer
        CheckBox1.Checked = False
        Label3.Text = "LATE FILED RETURN INFORMATION"
        Button3.BackColor = Color.DarkGreen
        Button2.BackColor = Color.DarkGoldenrod
        Button4.BackColor = Color.DarkGoldenrod
        Button5.BackColor = Color.DarkGoldenrod
        DataGridView1.Rows.Clear()
        ctr3 = 0
        For ctrl1 = 0 To PaiddetBindingSource.Count - 1
            If IsDBNull(Paymentds.Tables(0).Rows(ctrl1).Item(AssDtCol)) Then GoTo Nxt
            ' Strictly later than the due date counts as late, so this list and the on-time list
            ' never share a row.
            If Paymentds.Tables(0).Rows(ctrl1).Item(AssDtCol) > Paymentds.Tables(0).Rows(ctrl1).Item(DueDtCol) Then
                DataGridView1.Rows.Add()
                DataGridView1.Item(1, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("id")
                DataGridView1.Item(2, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("dealer")
                DataGridView1.Item(3, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("tinno")
                DataGridView1.Item(4, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("type")


                For i = 0 To Paymentds.Tables(0).Columns.Count - 1
                    If UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(AssNoCol) Then
                        DataGridView1.Item(5, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                    ElseIf UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(AssDtCol) Then
                        DataGridView1.Item(6, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                    ElseIf UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(SubByCol) Then
                        DataGridView1.Item(7, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                    End If
                Next i
                ctr3 += 1
            End If
Nxt:
        Next ctrl1

        CheckBox1.Checked = True
        DataGridView1.Focus()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        On Error Resume Next

        Dim ctrl1 As Integer, ctr3 As Integer
        CheckBox1.Checked = False
        Label3.Text = "LIST OF PENDING RETURNS"
        Button4.BackColor = Color.DarkGreen
        Button2.BackColor = Color.DarkGoldenrod
        Button3.BackColor = Color.DarkGoldenrod
        Button5.BackColor = Color.DarkGoldenrod
        DataGridView1.Rows.Clear()
        ctr3 = 0
        For ctrl1 = 0 To PaiddetBindingSource.Count - 1
            ' Pending means the period's assessment date is null. Its date and due-date comparison
            ' is never made.
            If Not IsDBNull(Paymentds.Tables(0).Rows(ctrl1).Item(AssDtCol)) Then GoTo Nxt
            DataGridView1.Rows.Add()
            DataGridView1.Item(1, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("id")
            DataGridView1.Item(2, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("dealer")
            DataGridView1.Item(3, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("tinno")
            DataGridView1.Item(4, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("type")

            For i = 0 To Paymentds.Tables(0).Columns.Count - 1
                If UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(AssNoCol) Then
                    DataGridView1.Item(5, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                ElseIf UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(AssDtCol) Then
                    DataGridView1.Item(6, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                ElseIf UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(SubByCol) Then
                    DataGridView1.Item(7, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                End If
            Next i
            ctr3 += 1
Nxt:
        Next ctrl1
        CheckBox1.Checked = True
        DataGridView1.Focus()

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        On Error Resume Next

        Dim ctr1 As Integer, ctr2 As Integer
        ctr2 = 0
        ' Erase followed by ReDim gives Rows.Count + 1 empty slots. That leaves one spare slot
        ' after the ids, even when every row is ticked.
        Erase ArSel
        ReDim Preserve ArSel(DataGridView1.Rows.Count)
        For ctr1 = 0 To DataGridView1.Rows.Count - 1
            ' Only rows whose tick cell is True are collected. Their ids fill ArSel from index 0
            ' upward.
            If DataGridView1.Item(0, ctr1).Value = True Then
                ArSel(ctr2) = DataGridView1.Item(1, ctr1).Value
                ctr2 = ctr2 + 1
            End If
        Next ctr1
        ' The list title goes in the slot right after the last id. With 3 of 5 rows ticked,
        ' ArSel(0) to ArSel(2) hold ids, ArSel(3) holds the title, and RecPrnt is 3.
        ArSel(ctr2) = Label3.Text
        RecPrnt = ctr2

        ' With nothing ticked the user is warned and printing is not started. ArSel then holds
        ' only the title in slot 0.
        If ctr2 = 0 Then MsgBox("PLEASE SELECT A DEALER !") : Exit Sub
        Cls.setdata()
        Printf.FlagRep = "RetFile"
        Printf.Show()
        ' This form stays disabled while the print form is open.
        Enabled = False

    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        On Error Resume Next

        ' Sets every row's tick cell to match the box. List builders rely on this when they toggle
        ' the box around a rebuild.
        If CheckBox1.Checked = True Then

            For i = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Item(0, i).Value = True
            Next i
        ElseIf CheckBox1.Checked = False Then
            For i = 0 To DataGridView1.Rows.Count - 1
                DataGridView1.Item(0, i).Value = False
            Next i
        End If


    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress

        On Error Resume Next
        ' Character 27 is Escape. Pressing it in the grid moves focus to the first list button,
        ' starting the Escape chain toward closing.
        If Asc(e.KeyChar) = 27 Then Button2.Focus()

    End Sub

    Private Sub Button2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown, Button3.KeyDown, Button4.KeyDown
        ' Escape on the first three list buttons jumps to Button6. Button5 is not wired here.
        If e.KeyCode = Keys.Escape Then Button6.Focus()
    End Sub

    Private Sub Button6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button6.KeyDown
        ' A second Escape, once focus is on Button6, closes the form. That close in turn shows
        ' MonthSel again.
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        On Error Resume Next

        Dim ctrl1 As Integer, ctr3 As Integer
        CheckBox1.Checked = False
        Label3.Text = "RETURN STATUS REGISTER"
        Button5.BackColor = Color.DarkGreen
        Button2.BackColor = Color.DarkGoldenrod
        Button4.BackColor = Color.DarkGoldenrod
        Button3.BackColor = Color.DarkGoldenrod
        DataGridView1.Rows.Clear()
        ctr3 = 0
        ' The register lists every row of the table, whether or not a return has been filed.
        For ctrl1 = 0 To PaiddetBindingSource.Count - 1
            DataGridView1.Rows.Add()
            DataGridView1.Item(1, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("id")
            DataGridView1.Item(2, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("dealer")
            DataGridView1.Item(3, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("tinno")
            DataGridView1.Item(4, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item("type")

            For i = 0 To Paymentds.Tables(0).Columns.Count - 1
                If UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(AssNoCol) Then
                    DataGridView1.Item(5, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                ElseIf UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(AssDtCol) Then
                    DataGridView1.Item(6, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                ElseIf UCase(Paymentds.Tables(0).Columns(i).ColumnName) = UCase(SubByCol) Then
                    DataGridView1.Item(7, ctr3).Value = Paymentds.Tables(0).Rows(ctrl1).Item(i)
                End If
            Next i
            ' The shading is applied only when an assessment date exists, so pending rows keep the
            ' default colour. The date cell turns MistyRose when filed after the due date and
            ' Honeydew when filed on or before it.
            If Not IsDBNull(Paymentds.Tables(0).Rows(ctrl1).Item(AssDtCol)) Then
                If Paymentds.Tables(0).Rows(ctrl1).Item(AssDtCol) > Paymentds.Tables(0).Rows(ctrl1).Item(DueDtCol) Then
                    DataGridView1.Item(6, ctr3).Style.BackColor = Color.MistyRose
                ElseIf Paymentds.Tables(0).Rows(ctrl1).Item(AssDtCol) <= Paymentds.Tables(0).Rows(ctrl1).Item(DueDtCol) Then
                    DataGridView1.Item(6, ctr3).Style.BackColor = Color.Honeydew
                End If
            End If
            ctr3 += 1

        Next ctrl1
        CheckBox1.Checked = True
        DataGridView1.Focus()
    End Sub
End Class
