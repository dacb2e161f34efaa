''' <summary>
''' Form that checks one radio button from Assesses.status when loaded with Assesses.flag at 0,
''' shows TextBox1 and Label1 when Oth is chosen, and re-enables Assesses when Button2 closes it.
''' </summary>
Public Class Statusfrm

    Private Sub RadioButton10_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Oth.CheckedChanged
        ' Only showing is handled here; unchecking Oth leaves TextBox1 and Label1 visible.
        If Oth.Checked = True Then
            TextBox1.Visible = True
            Label1.Visible = True

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Assesses.Enabled = True
        Me.Close()
    End Sub

    Private Sub Statusfrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any error in the load code skips to the next statement instead of stopping the form.
        On Error Resume Next
        If Assesses.flag = 0 Then
            If Assesses.status = 1 Then
                solep.Checked = True
            ElseIf Assesses.status = 2 Then
                Partnersh.Checked = True
            ElseIf Assesses.status = 3 Then
                PvtLtd.Checked = True
            ElseIf Assesses.status = 4 Then
                PubLtd.Checked = True
            ElseIf Assesses.status = 5 Then
                Huf.Checked = True
            ElseIf Assesses.status = 6 Then
                LocalAuth.Checked = True
            ElseIf Assesses.status = 7 Then
                Corp.Checked = True
            ElseIf Assesses.status = 8 Then
                Coop.Checked = True
            ElseIf Assesses.status = 9 Then
                Asso.Checked = True
            Else
                ' Any status outside 1 to 9, such as 0 or 12, selects Oth, which also raises
                ' Oth.CheckedChanged and shows TextBox1.
                Oth.Checked = True
            End If
        End If
    End Sub
End Class
