Imports System.Data.OleDb

''' <summary>
''' REGISTER of the demo screen: records the licence holder's name, this PC's disk number and the
''' particulars that the registration form prints (LICENCE HOLDER INFO: profession, contact, address,
''' phones, installer; the installation date, folder and system) in the Registration table of
''' MelviZa.vat, for the vendor who registers the copy. It registers nothing
''' itself: the copy stays in demo mode until the vendor's registration, and then Activation asks for
''' the vendor's key. Closing goes back to the demo screen.
''' </summary>
Public Class Registration
    ReadOnly cols() As String = {"profession", "contactperson", "designation", "address1", "address2", "area", "city", "pincode", "std", "phone1", "phone2", "mobile", "email", "installedby"}

    Private Function Boxes() As TextBox()
        Return New TextBox() {TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, TextBox14, TextBox15, TextBox16}
    End Function

    Private Function Connection() As OleDbConnection
        Return New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\MelviZa.vat;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
    End Function

    Private Sub Registration_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Sr As String = ""
        GetDiskSerialNumber(Sr)
        TextBox2.Text = Sr
        Label3.Text = "Send the licence holder's name and the disk number"
        Label4.Text = "to your dealer to register this copy."
        ' The particulars saved before.
        Try
            Using cn As OleDbConnection = Connection()
                cn.Open()
                Dim rd As OleDbDataReader = New OleDbCommand("select * from Registration", cn).ExecuteReader()
                If rd.Read() Then
                    TextBox1.Text = rd("name") & ""
                    For i As Integer = 0 To cols.Length - 1
                        Boxes()(i).Text = rd(cols(i)) & ""
                    Next
                End If
                rd.Close()
            End Using
        Catch ex As Exception
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If Trim(TextBox1.Text) = "" Then
            MsgBox("Enter the Licence Holder's Name")
            Exit Sub
        End If
        Dim cn As OleDbConnection = Connection()
        Dim cmd As New OleDbCommand("update Registration set [name] = ?, [HDNumber] = ?, [InstPath] = ?, [OpSystem] = ?", cn)
        cmd.Parameters.AddWithValue("@name", Trim(TextBox1.Text))
        cmd.Parameters.AddWithValue("@HDNumber", TextBox2.Text)
        cmd.Parameters.AddWithValue("@InstPath", My.Application.Info.DirectoryPath)
        cmd.Parameters.AddWithValue("@OpSystem", Environment.OSVersion.ToString())
        For i As Integer = 0 To cols.Length - 1
            cmd.CommandText = cmd.CommandText & ", [" & cols(i) & "] = ?"
            cmd.Parameters.AddWithValue("@" & cols(i), Trim(Boxes()(i).Text))
        Next
        ' The installation date is the day of the first registration.
        Dim cmd2 As New OleDbCommand("update Registration set [dateinstall] = ? where [dateinstall] is null", cn)
        cmd2.Parameters.AddWithValue("@dateinstall", Today)
        Try
            cn.Open()
            cmd.ExecuteNonQuery()
            cmd2.ExecuteNonQuery()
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
