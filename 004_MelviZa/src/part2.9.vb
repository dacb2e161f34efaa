' Saves and clears this period's part II row. Save repoints the connection through checkfordb and
' deletes the row whose fromdat is title's period start. It then zero-fills empty boxes and
' inserts 43 positional values. Finally it updates paiddet through insertinret and refills the
' dealer screen's paiddet table. Both save and clear look the row up by title.TextBox26, so it
' must hold the period start.
Imports System.Data.OleDb

Partial Public Class part2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Stores this period's part II row (delete, then insert in the table's column order, as
    ''' rstotext reads it back), writes the period's figures into paiddet and refreshes the
    ''' workspace's copy of it.
    ''' </summary>
    Private Sub save()
        ' Any failing statement is skipped and the next one runs, so insertinret is still reached
        ' if the insert fails.
        On Error Resume Next
        ' The connection string of an OleDbConnection cannot be changed while it is open, so it is
        ' closed before checkfordb.
        cn.Close()
        checkfordb()
        cn.Open()
        ' OleDb binds "?" by position; the parameter names are ignored.
        cmd.CommandText = "delete * from part2 where [fromdat] = ?"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@fromdat", title.TextBox26.Text)
        cmd.ExecuteNonQuery()
        ' Empty boxes are filled with 0 before the boxes are read.
        blank()
        Dim boxes() As TextBox = {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, _
            TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, TextBox27}
        ' 4 key values + 27 boxes + 3 flags + 9 zeros = 43. The insert has no column list, so this
        ' count and order must match the table's columns.
        cmd.CommandText = "insert into part2 values(" & String.Join(",", Enumerable.Repeat("?", 43)) & ")"
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@id", Assessessel.id)
        cmd.Parameters.AddWithValue("@p1id", TextBox28.Text)
        cmd.Parameters.AddWithValue("@fromdat", title.TextBox26.Text)
        cmd.Parameters.AddWithValue("@todat", title.TextBox27.Text)
        For Each box As TextBox In boxes
            ' Val reads the leading number: "12abc" gives 12 and "" gives 0.
            cmd.Parameters.AddWithValue("?", Val(box.Text))
        Next
        ' optn is "1" when RadioButton2 is checked, otherwise "0".
        cmd.Parameters.AddWithValue("@optn", IIf(RadioButton2.Checked, "1", "0"))
        cmd.Parameters.AddWithValue("@yn", "")
        cmd.Parameters.AddWithValue("@EditMode", IIf(CheckBox1.Checked, "1", "0"))
        ' The table's last nine columns are stored as zero.
        For i As Integer = 1 To 9
            cmd.Parameters.AddWithValue("?", 0)
        Next
        cmd.ExecuteNonQuery()
        cmd.Parameters.Clear()
        cn.Close()
        ' Runs after the connection is closed, then the dealer screen's paiddet copy is refilled
        ' from the database.
        insertinret()
        Assesses.PaiddetTableAdapter.FillById(Assesses.Paymentds.paiddet, Assessessel.id)
    End Sub

    ''' <summary>
    ''' F6: clears this period's part II figures after two confirmations.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If MsgBox("Do you really wish to clear Turnover details ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If MsgBox("Are you Sure ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Only an OleDbException is caught. It skips the clearing of the boxes, so they
                ' are emptied only after the delete succeeds.
                Try
                    cn.Open()
                    cmd.CommandText = "delete * from part2 where [fromdat] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@fromdat", title.TextBox26.Text)
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()
                    cn.Close()
                    For Each box As TextBox In New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, _
                        TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24}
                        box.Text = ""
                    Next
                Catch ex As OleDbException
                End Try
            End If
        End If
    End Sub

    ''' <summary>
    ''' F4: leaves the screen without saving.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' closec runs before title is re-enabled, and nothing is saved.
        closec()
        title.Enabled = True
        Me.Close()
    End Sub
End Class
