Imports System.Data.OleDb

''' <summary>
''' The first form: the data folder comes from Path.mdb (table path, f1) in the program folder, the
''' user is checked against the USER table of MelviZa.vat in that folder, and StartFrm gets what it
''' reads (StrDataDir, yr, user, uid, PCName, level) before it is shown. Log-off shows this form again.
''' </summary>
Public Class FrmLogin

    Private Sub FrmLogin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim y As Integer
        ' The financial year runs April to March, so January to March belong to last year's.
        Dim CurYr As Integer = IIf(Month(Today) < 4, Year(Today) - 1, Year(Today))
        ComboBox1.Items.Clear()
        For y = 2006 To CurYr
            ComboBox1.Items.Add(y)
        Next
        ComboBox1.SelectedIndex = ComboBox1.Items.Count - 1
    End Sub

    Private Sub FrmLogin_VisibleChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.VisibleChanged
        ' Shown again after a log-off: the next user types a password of his own.
        If Me.Visible Then
            TextBox2.Text = ""
            TextBox1.Focus()
        End If
    End Sub

    ''' <summary>The folder named in Path.mdb; the program folder when none is named there.</summary>
    Public Function DataDir() As String
        Dim PathCn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\Path.mdb")
        Dim PathCmd As New OleDbCommand("select f1 from path", PathCn)
        Dim f1 As Object = Nothing
        Try
            PathCn.Open()
            f1 = PathCmd.ExecuteScalar()
        Catch ex As Exception
        End Try
        PathCn.Close()
        If f1 Is Nothing OrElse IsDBNull(f1) OrElse Trim(f1) = "" Then Return My.Application.Info.DirectoryPath
        Return f1
    End Function

    ''' <summary>
    ''' Checks the name and password against the USER table of MelviZa.vat and, when they match,
    ''' hands the user, his id and level and the data folder and year on to StartFrm.
    ''' </summary>
    Public Function CheckUser(ByVal StrDataDir As String, ByVal UName As String, ByVal Pwd As String, ByVal Yr As Integer) As Boolean
        Dim UserCn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\MelviZa.vat;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        Dim UserCmd As New OleDbCommand("select * from [USER] where [UserName] = ? and [Password] = ?", UserCn)
        Dim UserDr As OleDbDataReader
        UserCmd.Parameters.AddWithValue("@UserName", UName)
        UserCmd.Parameters.AddWithValue("@Password", Pwd)
        Try
            UserCn.Open()
            UserDr = UserCmd.ExecuteReader()
            ' Jet compares text without regard to case, so the password is compared again here.
            If UserDr.Read() AndAlso UserDr("Password").ToString = Pwd Then
                StartFrm.StrDataDir = StrDataDir
                StartFrm.yr = Yr
                StartFrm.Label9.Text = Yr & " - " & Yr + 1
                StartFrm.user = UserDr("UserName").ToString
                StartFrm.uid = Val(UserDr("Id").ToString)
                StartFrm.PCName = My.Computer.Name
                level = Val(UserDr("Levels").ToString)
                UserDr.Close()
                UserCn.Close()
                Return True
            End If
            UserDr.Close()
        Catch ex As Exception
            MsgBox("ERROR : VAT/999 : File Missing/Corruption Problem !")
        End Try
        UserCn.Close()
        Return False
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If CheckUser(DataDir(), Trim(TextBox1.Text), TextBox2.Text, Val(ComboBox1.Text)) Then
            Me.Hide()
            StartFrm.Show()
        Else
            MsgBox("Invalid User Name or Password !")
            TextBox2.Text = ""
            TextBox2.Focus()
        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        End
    End Sub
End Class
