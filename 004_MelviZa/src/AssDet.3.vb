' Fills Paymentds.paiddet through PaiddetTableAdapter with a query chosen by DFlg and by the
' choices left on MonthSel, then calls ShowGrid. With DFlg 5 it loads all rows, hides grid columns
' from index 4 on and shows Button2. Closing re-enables StartFrm when DFlg is 5 and otherwise
' reopens MonthSel.
Partial Public Class AssDet
    Inherits System.Windows.Forms.Form

    Private Sub AssDet_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If DFlg = 5 Then
            StartFrm.Enabled = True
        Else
            MonthSel.Show()
        End If
    End Sub


    Private Sub AssDet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' A failing step below, such as a fill query or a missing column name, is skipped and
        ' loading continues.
        On Error Resume Next
        PaiddetTableAdapter.Connection = StartFrm.cn
        If DFlg = 1 Then
            Dim strType As String
            ' With neither radio button checked, rows are loaded unfiltered.
            If MonthSel.RadioButton1.Checked = True Then
                strType = "Monthly"
                PaiddetTableAdapter.FillByType(Paymentds.paiddet, "Monthly")
            ElseIf MonthSel.RadioButton2.Checked = True Then
                strType = "Quarterly"
                PaiddetTableAdapter.FillByType(Paymentds.paiddet, "Quarterly")
            Else
                PaiddetTableAdapter.Fill(Paymentds.paiddet)
            End If
        End If
        ' Val turns non-numeric text into 0, so an empty MaskedTextBox1 filters on zero instead of
        ' raising an error.
        If DFlg = 21 Then
            PaiddetTableAdapter.FillBySTover(Paymentds.paiddet, CInt(Val(MonthSel.MaskedTextBox1.Text)), MonthSel.ComboBox3.Text)
        ElseIf DFlg = 22 Then
            PaiddetTableAdapter.FillByStover1(Paymentds.paiddet, CDec(Val(MonthSel.MaskedTextBox1.Text)), MonthSel.ComboBox3.Text)
        ElseIf DFlg = 23 Then
            PaiddetTableAdapter.FillBySTover2(Paymentds.paiddet, CDec(Val(MonthSel.MaskedTextBox1.Text)), MonthSel.ComboBox3.Text)
        End If
        If DFlg = 5 Then
            Label2.Text = "AFTER RECTIFIER DETAILS"
            PaiddetTableAdapter.Fill(Paymentds.paiddet)
            ' Widths derive from column 1: at 100 pixels, column 2 becomes 400 and columns 3 and
            ' Lumpsum become 200.
            DataGridView3.Columns(2).Width = DataGridView3.Columns(1).Width + 300
            DataGridView3.Columns(3).Width = DataGridView3.Columns(1).Width + 100
            DataGridView3.Columns("Lumpsum").Width = DataGridView3.Columns(1).Width + 100
            For i = 4 To DataGridView3.ColumnCount - 1
                DataGridView3.Columns(i).Visible = False
            Next
            Button2.Visible = True
            CheckBox1.Checked = False
            Button2.BringToFront()
        Else
            CheckBox1.Checked = True
        End If
        ShowGrid(Mon)
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        CenterToScreen()
        DataGridView3.Focus()

    End Sub

End Class
