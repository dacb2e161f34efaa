Partial Public Class cst1
    Inherits System.Windows.Forms.Form

    ''' <summary>PRINT: saves the return with the print flag on, so Button1 hands it to Printf ("CST").</summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        PrntFlag = True
        Button1_Click(sender, e)
    End Sub

    ' The pickers fill the date boxes beside them, dd/MM/yyyy as the boxes are stored: the issue
    ' dates of the eligibility and exemption certificates, their validity dates, the challan date.
    Private Sub date1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date1.ValueChanged
        TextBox59.Text = date1.Text
    End Sub

    Private Sub date2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date2.ValueChanged
        TextBox61.Text = date2.Text
    End Sub

    Private Sub date3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date3.ValueChanged
        TextBox62.Text = date3.Text
    End Sub

    Private Sub date4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date4.ValueChanged
        TextBox63.Text = date4.Text
    End Sub

    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        TextBox69.Text = DateTimePicker1.Text
    End Sub
End Class
