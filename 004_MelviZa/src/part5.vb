' Edits one period's figures for the selected assessee, where the period is keyed by the date in
' title.TextBox26, against part5 in that assessee's per-year Access database, with starting values
' taken from matching part2 and part4 rows. One connection, cn, serves the three
' command/adapter/dataset/binding-source sets that open_connection fills. Load must run checkfordb
' and then open_connection before any lookup, and the shared find field carries row indexes
' between steps. In auto mode, cal derives the computed boxes. Save deletes the period's part5
' row, reinserts it, and writes two amounts into the Assesses paiddet table for the current month.
Imports System.Windows.Forms.Control
Public Class part5
    ''' <summary>
    ''' Button4 sets this to 1 before showing ChallanGrid, and both Load and closing reset it to 0.
    ''' </summary>
    Public chflg As Integer
    Public chid As String
    Dim clflag As Integer
    Dim find As Integer
    ''' <summary>
    ''' One connection shared by cmd, cmd1 and cmd2; open_connection opens it and leaves it open for
    ''' later deletes and inserts.
    ''' </summary>
    Dim cn As New OleDb.OleDbConnection
    Dim cmd As New OleDb.OleDbCommand
    Dim cmd1 As New OleDb.OleDbCommand
    Dim cmd2 As New OleDb.OleDbCommand
    Dim da As New OleDb.OleDbDataAdapter
    Dim da1 As New OleDb.OleDbDataAdapter
    Dim da2 As New OleDb.OleDbDataAdapter
    Dim ds As New DataSet
    Dim ds1 As New DataSet
    Dim ds2 As New DataSet
    Dim bi As New BindingSource
    Dim bi1 As New BindingSource
    Dim bi2 As New BindingSource
    Dim flag As Integer
    Dim cl As New Class1
    Dim no, i As Integer
    Dim j, a As Integer
    ''' <summary>
    ''' Builds the database path from the data directory, year and assessee id, then opens and
    ''' closes it, so a missing or locked file raises here before any loading starts.
    ''' </summary>
    Private Sub checkfordb()
        cn.Close()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
        cn.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = cn
        cn.Close()
    End Sub
    ''' <summary>
    ''' Writes TextBox3 and TextBox4 into the paiddet column chosen by title.mon - 1; for example,
    ''' title.mon = 1 gives case 0 and Updatetaxcredit1. Cases 13 to 19 write nothing, 20 to 23
    ''' reuse the adapter methods of cases 3 to 6, and 24 reuses that of case 12. On Error Resume
    ''' Next lets a failed update pass without notice.
    ''' </summary>
    Public Sub insertinret()
        On Error Resume Next
        Dim mon As Integer
        mon = title.mon - 1
        Select Case mon
            Case 0
                Assesses.PaiddetTableAdapter.Updatetaxcredit1(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)

            Case 1
                Assesses.PaiddetTableAdapter.Updatetaxcredit2(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 2
                Assesses.PaiddetTableAdapter.Updatetaxcredit3(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 3
                Assesses.PaiddetTableAdapter.Updatetaxcredit4(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 4
                Assesses.PaiddetTableAdapter.Updatetaxcredit5(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 5
                Assesses.PaiddetTableAdapter.Updatetaxcredit6(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 6
                Assesses.PaiddetTableAdapter.Updatetaxcredit7(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 7
                Assesses.PaiddetTableAdapter.Updatetaxcredit8(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 8
                Assesses.PaiddetTableAdapter.Updatetaxcredit9(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 9
                Assesses.PaiddetTableAdapter.Updatetaxcredit10(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 10
                Assesses.PaiddetTableAdapter.Updatetaxcredit11(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 11
                Assesses.PaiddetTableAdapter.Updatetaxcredit12(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 12
                Assesses.PaiddetTableAdapter.UpdateTaxCredit13(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 13
            Case 14
            Case 15
            Case 16
            Case 17
            Case 18
            Case 19
            Case 20
                Assesses.PaiddetTableAdapter.Updatetaxcredit4(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 21
                Assesses.PaiddetTableAdapter.Updatetaxcredit5(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 22
                Assesses.PaiddetTableAdapter.Updatetaxcredit6(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 23
                Assesses.PaiddetTableAdapter.Updatetaxcredit7(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
            Case 24
                Assesses.PaiddetTableAdapter.UpdateTaxCredit13(Val(TextBox3.Text), Val(TextBox4.Text), Assessessel.id)
        End Select
    End Sub
    ''' <summary>
    ''' Creates a new part5 binding source, command, adapter and dataset on each call, but reuses
    ''' ds1 and ds2 from earlier calls. The caller must close cn first, because Open on an open
    ''' connection raises.
    ''' </summary>
    Private Sub open_connection()
        bi = New BindingSource
        cmd = New OleDb.OleDbCommand
        da = New OleDb.OleDbDataAdapter
        ds = New DataSet
        Try
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
            cn.Open()
            cmd.Connection = cn
            ' The p1id ordering lets Load use MoveLast to reach the highest p1id when numbering a
            ' new row.
            cmd.CommandText = "select * from part5 order by [p1id]"
            cmd.ExecuteNonQuery()
            da.SelectCommand = cmd
            da.Fill(ds, "part5")
            bi.DataSource = ds
            bi.DataMember = "part5"
            cmd1.Connection = cn
            cmd1.CommandText = "select * from part2"
            cmd1.ExecuteNonQuery()
            da1.SelectCommand = cmd1
            da1.Fill(ds1, "part2")
            bi1.DataSource = ds1
            bi1.DataMember = "part2"
        Catch
        End Try
        ' part4 is loaded in its own Try, so a failure while loading part5 or part2 does not on
        ' its own skip this step; only OleDbException is caught here.
        Try
            cmd2.Connection = cn
            cmd2.CommandText = "select * from part4"
            cmd2.ExecuteNonQuery()
            da2.SelectCommand = cmd2
            da2.Fill(ds2, "part4")
            bi2.DataSource = ds2
            bi2.DataMember = "part4"
        Catch ex As OleDb.OleDbException
        End Try
    End Sub
    ''' <summary>
    ''' Runs only in auto mode (CheckBox1 checked). TextBox10 = TextBox2 + TextBox3 + TextBox9, and
    ''' TextBox4 and TextBox5 hold the positive side of TextBox1 - TextBox10. For example, with
    ''' 1000, 300, 500 and 100, TextBox10 is 900, TextBox4 is 100 and TextBox5 is 0.
    ''' </summary>
    Public Sub cal()
        On Error Resume Next
        If CheckBox1.Checked = True Then
            TextBox10.Text = cl.valconv(CStr(Val(TextBox2.Text) + Val(TextBox3.Text) + Val(TextBox9.Text)))
            TextBox4.Text = cl.valconv(CStr(Val(TextBox1.Text) - Val(TextBox10.Text)))
            If Val(TextBox4.Text) < 0 Then
                TextBox4.Text = 0
            End If
            TextBox5.Text = cl.valconv(CStr(Val(TextBox10.Text) - Val(TextBox1.Text)))
            If Val(TextBox5.Text) < 0 Then
                TextBox5.Text = 0
            End If
            Dim dat As String
            ' The dates are compared as text, so the period must be written in exactly this
            ' dd/MM/yyyy form to count as the year-end period.
            dat = "31/03/" & (StartFrm.yr + 1)
            If title.TextBox26.Text <> dat Then
                ' Outside year end, TextBox6 is capped at TextBox5, or set to 0 when TextBox5 is
                ' 0. With TextBox5 = 200 and TextBox6 = 350, TextBox6 becomes 200 and TextBox7
                ' becomes 0.
                If Val(TextBox5.Text) > 0 Then
                    If Val(TextBox5.Text) < Val(TextBox6.Text) Then
                        TextBox6.Text = TextBox5.Text
                    End If
                Else
                    TextBox6.Text = 0
                End If
                TextBox7.Text = cl.valconv(CStr(Val(TextBox5.Text) - Val(TextBox6.Text)))
            Else
                ' At year end, TextBox6 is left as entered, and TextBox7 is TextBox5 - TextBox6
                ' floored at 0.
                If Val(TextBox5.Text) > Val(TextBox6.Text) Then
                    TextBox7.Text = cl.valconv(CStr(Val(TextBox5.Text) - Val(TextBox6.Text)))
                Else
                    TextBox7.Text = 0
                End If
            End If
        End If
    End Sub

    ''' <summary>
    ''' closec is also called by the buttons just before Close, so it runs twice; its On Error
    ''' Resume Next absorbs the repeat.
    ''' </summary>
    Private Sub part5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        closec()
        title.Enabled = True
        chflg = 0
    End Sub
    ''' <summary>
    ''' Setting CheckBox1 fires CheckedChanged, which runs cal and locks the computed boxes. Values
    ''' from part2 (column 17, and columns 23 + 20 summed) and from part4 (column 11) are only
    ''' defaults; rstotext overwrites them when part5 already has a row for the period.
    ''' </summary>
    Private Sub part5_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        clflag = 0
        chflg = 0
        chid = ""
        flag = 0
        checkfordb()
        open_connection()
        title.flagshow = 9
        CheckBox1.Checked = True
        If bi1.Count > 0 Then
            ' Find's result is used directly as a DataTable row index, which holds because these
            ' binding sources have no sort or filter.
            find = bi1.Find("fromdat", title.TextBox26.Text)
            If find <> -1 Then
                TextBox1.Text = ds1.Tables(0).Rows(find).Item(17)
                TextBox6.Text = Val(ds1.Tables(0).Rows(find).Item(23)) + Val(ds1.Tables(0).Rows(find).Item(20))
            End If
        End If
        If bi2.Count > 0 Then
            find = bi2.Find("fromdat", title.TextBox26.Text)
            If find <> -1 Then
                TextBox3.Text = ds2.Tables(0).Rows(find).Item(11)
            End If
        End If
        If title.TextBox26.Text <> "" Then
            If bi.Count > 0 Then
                bi.MoveFirst()
                find = bi.Find("fromdat", title.TextBox26.Text)
                If find <> -1 Then
                    rstotext()
                Else
                    ' With no part5 row for this period, the new p1id is the last row's p1id + 1;
                    ' for example, a last p1id of 4 gives 5. An empty part5 table gives 1.
                    bi.MoveLast()
                    TextBox8.Text = Val(ds.Tables(0).Rows(bi.Position).Item(1)) + 1
                    If title.TextBox26.Text = "31/03/" & (StartFrm.yr + 1) Then
                        If MsgBox("Would you like to Auto Calculate Values ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            rsto205text()
                        End If
                    End If
                End If
            Else
                TextBox8.Text = 1
            End If
        End If
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub
    ''' <summary>
    ''' Copies columns 1 and 4 to 12 of row find into the boxes. An EditMode of "0" means manual
    ''' mode, and any other value or null means auto. The final cal recomputes the derived boxes in
    ''' auto mode, so stored derived values are replaced.
    ''' </summary>
    Public Sub rstotext()
        On Error Resume Next
        TextBox8.Text = ds.Tables(0).Rows(find).Item(1)
        TextBox1.Text = ds.Tables(0).Rows(find).Item(4)
        TextBox2.Text = ds.Tables(0).Rows(find).Item(5)
        TextBox3.Text = ds.Tables(0).Rows(find).Item(6)
        TextBox4.Text = ds.Tables(0).Rows(find).Item(7)
        TextBox5.Text = ds.Tables(0).Rows(find).Item(8)
        TextBox6.Text = ds.Tables(0).Rows(find).Item(9)
        TextBox7.Text = ds.Tables(0).Rows(find).Item(10)
        TextBox9.Text = ds.Tables(0).Rows(find).Item(11)
        TextBox10.Text = ds.Tables(0).Rows(find).Item(12)
        If Not IsDBNull(ds.Tables(0).Rows(find).Item("EditMode")) Then
            If (ds.Tables(0).Rows(find).Item("EditMode")) = "0" Then
                CheckBox1.Checked = False
            Else
                CheckBox1.Checked = True
            End If
        Else
            CheckBox1.Checked = True
        End If
        cal()
    End Sub
    ''' <summary>
    ''' Year-end auto-fill. It sums columns 4, 5, 11 and 9 over every part5 row whose fromdat is not
    ''' the year-end date. TextBox3 is not summed; it comes from the part4 row for the current
    ''' period.
    ''' </summary>
    Public Sub rsto205text()
        On Error Resume Next
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox9.Text = ""
        TextBox3.Text = ""
        TextBox6.Text = ""
        bi.MoveFirst()
        ' Walks with MoveNext and reads the row at bi.Position, so the index stays matched to
        ' DataTable order.
        For i = 0 To bi.Count - 1
            If ds.Tables(0).Rows(bi.Position).Item("fromdat") <> "31/03/" & (StartFrm.yr + 1) Then
                find = bi.Position
                TextBox1.Text = Val(TextBox1.Text) + ds.Tables(0).Rows(find).Item(4)
                TextBox2.Text = Val(TextBox2.Text) + ds.Tables(0).Rows(find).Item(5)
                TextBox9.Text = Val(TextBox9.Text) + ds.Tables(0).Rows(find).Item(11)
                TextBox6.Text = Val(TextBox6.Text) + ds.Tables(0).Rows(find).Item(9)
            End If
            bi.MoveNext()
        Next
        If bi2.Count > 0 Then
            find = bi2.Find("fromdat", title.TextBox26.Text)
            If find <> -1 Then
                TextBox3.Text = ds2.Tables(0).Rows(find).Item(11)
            End If
        End If
        cal()
    End Sub
    ''' <summary>
    ''' Puts 0 into empty boxes so the saved form shows zeros; TextBox8 (p1id) is not covered.
    ''' </summary>
    Private Sub blank()
        If TextBox1.Text = "" Then
            TextBox1.Text = 0
        End If
        If TextBox2.Text = "" Then
            TextBox2.Text = 0
        End If
        If TextBox3.Text = "" Then
            TextBox3.Text = 0
        End If
        If TextBox4.Text = "" Then
            TextBox4.Text = 0
        End If
        If TextBox5.Text = "" Then
            TextBox5.Text = 0
        End If
        If TextBox6.Text = "" Then
            TextBox6.Text = 0
        End If
        If TextBox7.Text = "" Then
            TextBox7.Text = 0
        End If
        If TextBox9.Text = "" Then
            TextBox9.Text = 0
        End If
        If TextBox10.Text = "" Then
            TextBox10.Text = 0
        End If
    End Sub
    ''' <summary>
    ''' Errors are ignored, so this can follow save or run twice on close.
    ''' </summary>
    Public Sub closec()
        On Error Resume Next
        bi.Dispose()
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        bi1.Dispose()
        da1.Dispose()
        ds1.Dispose()
        cmd1.Dispose()
        bi2.Dispose()
        da2.Dispose()
        ds2.Dispose()
        cmd2.Dispose()
        cn.Close()
    End Sub
    ''' <summary>
    ''' Disposes and reopens so that cmd is a fresh command bound to a newly opened cn before the
    ''' delete and insert below. There is no error handler, so a failed open or insert propagates to
    ''' Button1_Click.
    ''' </summary>
    Private Sub save()
        bi.Dispose()
        ds.Dispose()
        da.Dispose()
        cmd.Dispose()
        cn.Close()
        checkfordb()
        open_connection()
        Dim edit As String
        ' Stored as "1" or "0", the form rstotext compares EditMode against.
        edit = 1
        If CheckBox1.Checked = False Then
            edit = 0
        End If
        Try
            ' Deleting before inserting leaves one part5 row for this fromdat from this screen,
            ' whether the save is new or an edit.
            cmd.CommandText = "delete * from part5 where [fromdat] = ?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@fromdat", title.TextBox26.Text)
            cmd.ExecuteNonQuery()
        Catch ex As OleDb.OleDbException
        End Try
        ' cal and blank run before the values are read, so the stored amounts match what auto mode
        ' would show.
        cal()
        blank()
        ' OleDb parameters are positional, and there is no column list. The 19 values must stay in
        ' the table's column order; the last five (URDTx to ExcsClmRef) this screen stores as 0.
        cmd.CommandText = "insert into part5 values(?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@id", Assessessel.id)
        cmd.Parameters.AddWithValue("@p1id", TextBox8.Text)
        cmd.Parameters.AddWithValue("@fromdat", title.TextBox26.Text)
        cmd.Parameters.AddWithValue("@todat", title.TextBox27.Text)
        cmd.Parameters.AddWithValue("@v1", Val(TextBox1.Text))
        cmd.Parameters.AddWithValue("@v2", Val(TextBox2.Text))
        cmd.Parameters.AddWithValue("@v3", Val(TextBox3.Text))
        cmd.Parameters.AddWithValue("@v4", Val(TextBox4.Text))
        cmd.Parameters.AddWithValue("@v5", Val(TextBox5.Text))
        cmd.Parameters.AddWithValue("@v6", Val(TextBox6.Text))
        cmd.Parameters.AddWithValue("@v7", Val(TextBox7.Text))
        cmd.Parameters.AddWithValue("@v9", Val(TextBox9.Text))
        cmd.Parameters.AddWithValue("@v10", Val(TextBox10.Text))
        cmd.Parameters.AddWithValue("@edit", edit)
        For i = 1 To 5
            cmd.Parameters.AddWithValue("?", 0)
        Next
        cmd.ExecuteNonQuery()
        insertinret()
        ' Reloads Assesses' paiddet so that form reflects what insertinret wrote.
        Assesses.PaiddetTableAdapter.FillById(Assesses.Paymentds.paiddet, Assessessel.id)
    End Sub
    ''' <summary>
    ''' TextBox4 and TextBox7 are copied into Assesses after save, because save recomputes them.
    ''' Then the title form is re-enabled and its Button6 handler runs before this form closes.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        Assesses.TextBox35.Text = Val(TextBox4.Text)
        Assesses.TextBox36.Text = Val(TextBox7.Text)
        closec()
        title.Enabled = True
        title.Button6.Focus()
        title.Button6_Click(sender, e)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Re-anchors the form below the Assesses and title panels on every paint.
    ''' </summary>
    Private Sub part5_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Me.Top = Assesses.pnlsumm.Top + Assesses.pnlsumm.Height + title.Panel1.Height + title.Panel4.Height + title.Panel3.Height
        Me.Left = title.Panel6.Width
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        closec()
        title.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Uses cmd on the connection open_connection left open. blankt clears only TextBox1 to
    ''' TextBox7, and paiddet is left unchanged.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("Do you really wish to clear Turnover details ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If MsgBox("Are you Sure ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    cmd.CommandText = "delete * from part5 where [fromdat] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@fromdat", title.TextBox26.Text)
                    cmd.ExecuteNonQuery()
                    blankt()

                Catch ex As OleDb.OleDbException
                End Try
            End If
        End If
    End Sub
    Public Sub blankt()
        TextBox1.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        TextBox6.Text = ""
        TextBox7.Text = ""
    End Sub
    Private Sub Button1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.LostFocus

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        chflg = 1
        chid = ""
        ChallanGrid.Show()
    End Sub
    ''' <summary>
    ''' Enter and Down recompute and move focus forward, Up recomputes and moves back, F4 clears, F7
    ''' opens challans, F10 recomputes and saves, and F6 closes without saving.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown, TextBox2.KeyDown, TextBox3.KeyDown, TextBox4.KeyDown, TextBox5.KeyDown, TextBox6.KeyDown, TextBox7.KeyDown, TextBox9.KeyDown, TextBox10.KeyDown, Button4.KeyDown, Button2.KeyDown, Button3.KeyDown, Button1.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                cal()
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                cal()
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Down
                cal()
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.F4
                Button2_Click(sender, e)
            Case Keys.F7
                Button4_Click(sender, e)
            Case Keys.F10
                cal()
                Button1_Click(sender, e)
            Case Keys.F6
                Button3_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' In auto mode, the four derived boxes are locked and recomputed; in manual mode they are
    ''' typed in, since cal then does nothing.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked = True Then
            cal()
            TextBox10.Enabled = False
            TextBox4.Enabled = False
            TextBox5.Enabled = False
            TextBox7.Enabled = False
        Else
            TextBox10.Enabled = True
            TextBox4.Enabled = True
            TextBox5.Enabled = True
            TextBox7.Enabled = True
        End If
    End Sub
End Class
