Partial Public Class AssDet
    Inherits System.Windows.Forms.Form

    Dim cl As New Class1

    ''' <summary>
    ''' PRINT: the ticked rows in the columns shown, through the grid report of Class1 (as
    ''' YearSummary prints its grid), then the print screen.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim fg As New DataGridView
        fg.Columns.Add(New DataGridViewCheckBoxColumn)
        fg.Columns.Add("col", "Column")
        fg.AllowUserToAddRows = False
        cl.initflggrid(fg, DataGridView3)
        For j As Integer = 1 To DataGridView3.Columns.Count - 1
            fg.Item(0, j - 1).Value = DataGridView3.Columns(cl.displayindex(j, DataGridView3)).Visible
        Next
        cl.gridtorep1(fg, DataGridView3, 1)
        Me.Enabled = False
        Printf.FlagRep = "GridRep"
        Printf.Show()
    End Sub

    ''' <summary>REMOVE (rectifier view): the ticked rows are deleted from paiddet.</summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If MsgBox("Remove the ticked entries ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Dim cmd As New OleDb.OleDbCommand("delete from paiddet where id = ?", StartFrm.cn)
        cmd.Parameters.Add("@id", OleDb.OleDbType.Integer)
        If StartFrm.cn.State <> ConnectionState.Open Then StartFrm.cn.Open()
        For Each r As DataGridViewRow In DataGridView3.Rows
            If r.Cells(0).Value = True Then
                cmd.Parameters(0).Value = r.Cells("RecId").Value
                cmd.ExecuteNonQuery()
            End If
        Next
        PaiddetTableAdapter.Fill(Paymentds.paiddet)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub Button6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button6.KeyDown
        If e.KeyCode = Keys.Escape Or e.KeyCode = Keys.F4 Then Me.Close()
    End Sub

    ''' <summary>Select All ticks (or clears) every row.</summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        For Each r As DataGridViewRow In DataGridView3.Rows
            r.Cells(0).Value = CheckBox1.Checked
        Next
    End Sub

    ''' <summary>Typing on the list spells a dealer's name in TextBox1 (Backspace takes a letter back).</summary>
    Private Sub DataGridView3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView3.KeyPress
        If e.KeyChar = ChrW(Keys.Back) Then
            If TextBox1.Text <> "" Then TextBox1.Text = Mid(TextBox1.Text, 1, Len(TextBox1.Text) - 1)
        ElseIf Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = " "c Then
            TextBox1.Text = TextBox1.Text & e.KeyChar
        End If
    End Sub

    ''' <summary>The first dealer whose name starts with TextBox1 becomes the current row.</summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.Text = "" Then Exit Sub
        For Each r As DataGridViewRow In DataGridView3.Rows
            If UCase(r.Cells("dealer").Value & "") Like UCase(TextBox1.Text) & "*" Then
                DataGridView3.CurrentCell = r.Cells("dealer")
                Exit For
            End If
        Next
    End Sub
End Class
