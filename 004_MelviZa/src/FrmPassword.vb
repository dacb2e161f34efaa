Imports System.Data.OleDb

''' <summary>
''' CHANGE PASSWORD of the logged-in user (StartFrm.user) in the USER table of MelviZa.vat: the old
''' password must match and the new one be typed twice.
''' </summary>
Public Class FrmPassword

    Public Function ChangePassword(ByVal OldPwd As String, ByVal NewPwd As String, ByVal Confirm As String) As String
        If NewPwd = "" Then Return "Enter the New Password"
        If NewPwd <> Confirm Then Return "New Password and Confirm Password do not match"
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\MelviZa.vat;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        Dim cmd As New OleDbCommand("select [Password] from [USER] where [UserName] = ?", cn)
        Dim Pwd As Object
        Try
            cn.Open()
            cmd.Parameters.AddWithValue("@UserName", StartFrm.user)
            Pwd = cmd.ExecuteScalar()
            If Pwd Is Nothing OrElse Pwd.ToString <> OldPwd Then
                cn.Close()
                Return "Invalid Old Password !"
            End If
            cmd = New OleDbCommand("update [USER] set [Password] = ? where [UserName] = ?", cn)
            cmd.Parameters.AddWithValue("@Password", NewPwd)
            cmd.Parameters.AddWithValue("@UserName", StartFrm.user)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            cn.Close()
            Return Err.Description
        End Try
        Return ""
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim Msg As String = ChangePassword(TextBox1.Text, TextBox2.Text, TextBox3.Text)
        If Msg <> "" Then
            MsgBox(Msg)
        Else
            MsgBox("Password Changed")
            Me.Close()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub FrmPassword_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StartFrm.Enabled = True
    End Sub
End Class
