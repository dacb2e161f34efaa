Imports System.Data.OleDb

''' <summary>
''' REGISTER of the demo screen: records the licence holder's name and this PC's disk number in the
''' Registration table of MelviZa.vat, for the vendor who registers the copy. It registers nothing
''' itself: the copy stays in demo mode until the vendor's registration, and then Activation asks for
''' the vendor's key. Closing goes back to the demo screen.
''' </summary>
Public Class Registration

    Private Sub Registration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Sr As String = ""
        GetDiskSerialNumber(Sr)
        TextBox2.Text = Sr
        Label3.Text = "Send the licence holder's name and the disk number"
        Label4.Text = "to your dealer to register this copy."
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("Enter the Licence Holder's Name")
            Exit Sub
        End If
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\MelviZa.vat;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        Dim cmd As New OleDbCommand("update Registration set [name] = ?, [HDNumber] = ?", cn)
        cmd.Parameters.AddWithValue("@name", Trim(TextBox1.Text))
        cmd.Parameters.AddWithValue("@HDNumber", TextBox2.Text)
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            MsgBox("Registration details saved")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        cn.Close()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub Registration_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Demo.Show()
    End Sub
End Class
