''' <summary>
''' Lists rows of the workdone table and lets the user filter them, either by a pcname picked in
''' ComboBox1 and a date range from the two pickers, or by conditions typed into grid10 on Panel7.
''' On load, the adapter is pointed at the shared connection StartFrm.cn4, the whole table is filled
''' into WorkDs.workdone, and the combo is built from its distinct pcname values. Any focus or value
''' change on the combo or either picker refills the same table through the adapter's parameterised
''' queries. The grid query path instead builds a SQL string with Class1 helpers and fills the same
''' table through cl1.filltable. Button2 restores the unfiltered table, and Button3 deletes rows by
''' date range and then refills.
''' </summary>
Public Class Workdone
    Dim i, j, flag As Integer
    Public cl1 As New Class1
    Private Sub Workdone_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Gives control back to the start form whenever this form closes, including through
        ' Button10.
        StartFrm.Enabled = True
    End Sub
    Private Sub Workdone_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure in the steps below is skipped, so the form still opens even if skinning or
        ' filling fails.
        On Error Resume Next

        Form_Skin(Me)
        cl1.SetVarForClsDll()

        ' Both pickers show day/month/year, the same order the grid query hint uses.
        DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker2.CustomFormat = "dd/MM/yyyy"
        DateTimePicker2.Format = DateTimePickerFormat.Custom

        ' The adapter must use the shared connection before the first Fill, or it would query
        ' through its own configured connection.
        WorkdoneTableAdapter.Connection = StartFrm.cn4
        WorkdoneTableAdapter.Fill(WorkDs.workdone)
        Call combo()
        ' Index 0 is the case every filter handler treats as all pcnames, so the first view goes
        ' through Fillall.
        ComboBox1.SelectedIndex = 0
        If WorkdoneBindingSource.Count > 0 Then
            DataGridView1.Focus()
        Else
            DateTimePicker1.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Fills ComboBox1 with one entry per table row, then removes repeats, leaving distinct pcname
    ''' values in first-seen order.
    ''' </summary>
    Sub combo()
        On Error Resume Next

        If WorkdoneBindingSource.Count > 0 Then
            WorkdoneBindingSource.MoveFirst()
            For i = 0 To WorkdoneBindingSource.Count - 1
                ' Reads the row at the binding source's current position, so MoveFirst followed by
                ' MoveNext walks the rows in binding order.
                ComboBox1.Items.Add(WorkDs.Tables(0).Rows(WorkdoneBindingSource.Position).Item("pcname"))
                WorkdoneBindingSource.MoveNext()
            Next i
        End If
        ' Every later item equal to item i is removed. The guard on j is needed because the For
        ' bounds were fixed before the removals shortened the list.
        For i = 0 To ComboBox1.Items.Count - 1
            For j = i + 1 To ComboBox1.Items.Count - 1
                If j <= ComboBox1.Items.Count - 1 Then
                    If ComboBox1.Items(i) = ComboBox1.Items(j) Then
                        ComboBox1.Items.RemoveAt(j)

                        ' After RemoveAt, the next item slides into index j, so stepping j back
                        ' makes the loop check that index again. For example, with A,B,A,A, both
                        ' trailing A's are removed.
                        j = j - 1
                    End If
                End If
            Next j
        Next i
    End Sub
    Private Sub DateTimePicker1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.Enter
        On Error Resume Next
        ' Formatting to a date-only string and converting back drops the time part, so each bound
        ' is passed at midnight. FillBy filters by pcname, and when index 0 is selected, Fillall
        ' runs afterwards over the same range.
        WorkdoneTableAdapter.FillBy(WorkDs.workdone, ComboBox1.Text, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
        If ComboBox1.SelectedIndex = 0 Then
            WorkdoneTableAdapter.Fillall(WorkDs.workdone, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
        End If
    End Sub
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        On Error Resume Next
        WorkdoneTableAdapter.FillBy(WorkDs.workdone, ComboBox1.Text, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
        If ComboBox1.SelectedIndex = 0 Then
            WorkdoneTableAdapter.Fillall(WorkDs.workdone, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Me.Close()
    End Sub
    Private Sub ComboBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.GotFocus
        On Error Resume Next
        WorkdoneTableAdapter.FillBy(WorkDs.workdone, ComboBox1.Text, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
        If ComboBox1.SelectedIndex = 0 Then
            WorkdoneTableAdapter.Fillall(WorkDs.workdone, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
        End If
    End Sub
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged
        On Error Resume Next
        WorkdoneTableAdapter.FillBy(WorkDs.workdone, ComboBox1.Text, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
        If ComboBox1.SelectedIndex = 0 Then
            WorkdoneTableAdapter.Fillall(WorkDs.workdone, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
        End If
    End Sub
    Private Sub DateTimePicker2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.Enter
        On Error Resume Next
        WorkdoneTableAdapter.FillBy(WorkDs.workdone, ComboBox1.Text, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))

        If ComboBox1.SelectedIndex = 0 Then
            WorkdoneTableAdapter.Fillall(WorkDs.workdone, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
        End If
    End Sub
    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        On Error Resume Next

        WorkdoneTableAdapter.FillBy(WorkDs.workdone, ComboBox1.Text, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
        If ComboBox1.SelectedIndex = 0 Then
            WorkdoneTableAdapter.Fillall(WorkDs.workdone, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
        End If
    End Sub

    ''' <summary>
    ''' Maps a grid field label, in any case, to a column name. Any other label leaves the result
    ''' unset, which compares equal to "" in quary, so that row adds no condition.
    ''' </summary>
    Function selfield(ByVal txt As String) As String
        Select Case UCase(txt)
            Case Is = "DEALER NAME"
                selfield = "dealername"
            Case Is = "DEALER ID"
                selfield = "id"

            Case Is = "DATE"
                selfield = "date"

            Case Is = "EVENT"
                selfield = "workevent"

            Case Is = "USER NAME"
                selfield = "user"

            Case Else

        End Select
    End Function
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Call quary()
    End Sub
    ''' <summary>
    ''' Each grid10 row gives a connector in column 0, a field label in column 1 and a value in
    ''' column 2. Only the first accepted row adds " where", and cl1.setquery1 appends each
    ''' condition using the row index.
    ''' </summary>
    Sub quary()
        On Error Resume Next
        Dim val As String

        ' This local flag shadows the class-level flag, so only this procedure sees it.
        Dim flag As Integer = 0
        Dim con As String
        Dim qeury As String
        Dim x As Integer
        qeury = "select * from workdone"

        Dim field As String
        For x = 0 To grid10.RowCount - 1
            field = grid10.Item(1, x).Value

            con = grid10.Item(0, x).Value

            val = grid10.Item(2, x).Value

            field = selfield(field)

            If field = "date" Then
                ' Date values are converted through Class1.cls2.retmdy before they go into the
                ' query text.
                val = Class1.cls2.retmdy(val)
            End If

            If Not field = "" Then
                If flag = 0 Then
                    qeury = qeury + " where"
                    flag = 1
                End If
                qeury = qeury + cl1.setquery1(field, val, con, x)
            End If
        Next x
        ' Button2, the reset button, appears only when at least one condition was added.
        If Not qeury = "select * from workdone" Then
            Button2.Visible = True
        End If
        ' The built query refills WorkDs.workdone on the shared connection, replacing the
        ' combo/date view.
        cl1.filltable(StartFrm.cn4, WorkDs.workdone, qeury)
        Panel7.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Panel7.Visible = True
        flag = 0
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Trims the condition grid to one row before reloading the whole table.
        grid10.RowCount = 1
        cl1.filltable(StartFrm.cn4, WorkDs.workdone, "Select * from workdone")
        Button2.Visible = False
    End Sub
    ''' <summary>
    ''' Puts a DD/MM/YYYY hint in the value cell when the field is DATE, and clears that hint once
    ''' the field is changed to something else.
    ''' </summary>
    Private Sub grid10_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grid10.CellEnter
        On Error Resume Next

        If grid10.Item(1, grid10.CurrentRow.Index).Value = "DATE" Then
            grid10.Item(2, grid10.CurrentRow.Index).Value = "DD/MM/YYYY"
        ElseIf grid10.Item(2, grid10.CurrentRow.Index).Value = "DD/MM/YYYY" And grid10.Item(1, grid10.CurrentRow.Index).Value <> "DATE" Then
            grid10.Item(2, grid10.CurrentRow.Index).Value = ""
        End If
    End Sub
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        Me.Panel7.Visible = False
    End Sub

    ''' <summary>
    ''' Keeps this form at the start form's top-left corner on every repaint.
    ''' </summary>
    Private Sub Workdone_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint

        Me.Top = StartFrm.Top

        Me.Left = StartFrm.Left
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If MsgBox("Would you like to Remove all Shown Records ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
            If MsgBox("Are you Sure ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                ' After two confirmations, the delete is given only the two picker dates, then the
                ' view is refilled the same way the filter handlers choose.
                WorkdoneTableAdapter.DeleteQuery(CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
                If ComboBox1.SelectedIndex = 0 Then
                    WorkdoneTableAdapter.Fillall(WorkDs.workdone, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
                Else
                    WorkdoneTableAdapter.FillBy(WorkDs.workdone, ComboBox1.Text, CDate(Format(DateTimePicker1.Value, "MM/dd/yyyy")), CDate(Format(DateTimePicker2.Value, "MM/dd/yyyy")))
                End If

            End If
        End If

    End Sub

End Class
