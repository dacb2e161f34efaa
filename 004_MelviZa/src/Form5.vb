''' <summary>
''' INTEREST CALCULATOR: simple interest on an amount at a yearly rate for the days between two
''' dates (both counted from the first: 1 April to 30 April is 29 days).
''' </summary>
Public Class Form5

    Public Function Interest(ByVal Amt As Double, ByVal Rate As Double, ByVal FromDt As Date, ByVal ToDt As Date) As Double
        Return Math.Round(Amt * Rate / 100 * DateDiff(DateInterval.Day, FromDt, ToDt) / 365, 2)
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If DateTimePicker2.Value.Date < DateTimePicker1.Value.Date Then
            MsgBox("To Date is before From Date")
            Exit Sub
        End If
        TextBox3.Text = Format(Interest(Val(TextBox1.Text), Val(TextBox2.Text), DateTimePicker1.Value.Date, DateTimePicker2.Value.Date), "0.00")
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Form5_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StartFrm.Enabled = True
    End Sub
End Class
