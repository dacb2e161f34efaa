''' <summary>
''' Form 601 (application for a certificate): the dealer's App601 rows in Data\Application.mdb; Print
''' prints the current row through Printf ("Form601", the engine reads Form601Id).
''' </summary>
Public Class App601
    Dim tb As New DataTable

    Private Sub App601_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        tb = AppTable.Fill(AppTable.AppDb(), "App601", "dealid", Assessessel.id)
        DataGridView1.DataSource = tb
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AppTable.SaveGrid(DataGridView1, AppTable.AppDb(), tb, "dealid", Assessessel.id)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If AppTable.PrintRow(Me, DataGridView1, TextBox1, "recid", "Form601") Then
            cls2.Form601Id = Val(TextBox1.Text)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub App601_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
