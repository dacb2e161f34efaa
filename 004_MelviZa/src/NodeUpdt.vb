Imports System.Data.OleDb

''' <summary>
''' LAN UPDATE: points this PC at the MelviZa folder of the server (the folder that holds its
''' MelviZa.vat and Data), by writing it into Path.mdb of the program folder, which the login reads
''' at the next start.
''' </summary>
Public Class NodeUpdt

    Private Sub NodeUpdt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = StartFrm.StrDataDir
        Label2.Text = "The data folder now in use: " & StartFrm.StrDataDir
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Fldr As String = Trim(TextBox1.Text)
        If Not My.Computer.FileSystem.FileExists(Fldr & "\MelviZa.vat") Then
            MsgBox("MelviZa.vat could not found in " & Fldr)
            Exit Sub
        End If
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\Path.mdb")
        Dim cmd As New OleDbCommand("update path set [f1] = ?", cn)
        cmd.Parameters.AddWithValue("@f1", Fldr)
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            MsgBox("Updated. The new folder is used from the next login.")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        cn.Close()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub NodeUpdt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StartFrm.Enabled = True
    End Sub
End Class
