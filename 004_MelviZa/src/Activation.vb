' Form that checks an activation key typed by the user against one computed from the displayed
' registration key, and on a match writes it to the Registration table of a password-protected Jet
' database. On load it regroups the registration key with dashes and opens the connection. The
' update in Button1_Click reuses that same open command and connection, so regconn must have run
' first. Wrong keys count down iTry, and declining a retry or running out of tries ends the
' application.
Imports System.Data.OleDb
Public Class Activation
    Dim regcn As New OleDbConnection
    Dim cn3 As New OleDbConnection
    Dim regcmd As New OleDbCommand
    Dim cmd3 As New OleDbCommand
    Private regda As New OleDbDataAdapter
    Private da2 As New OleDbDataAdapter
    Dim regds As New DataSet
    Dim ds2 As New DataSet
    Dim regbi As New BindingSource
    Dim bi2 As New BindingSource
    ''' <summary>
    ''' Retries left after a wrong key; reset to 4 on load, which allows five wrong entries before
    ''' exit.
    ''' </summary>
    Dim iTry As Integer = 4
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        CloseConn()
        End
    End Sub
    Private Sub CloseConn()
        regda.Dispose()
        regds.Dispose()
        regbi.Dispose()
        regcmd.Dispose()
        regcn.Dispose()
        Threading.Thread.Sleep(500)

    End Sub
    Private Sub Activation_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        CloseConn()
    End Sub
    Public Sub regconn()
        Threading.Thread.Sleep(500)
        Try
            regcn.Close()
            regcn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StartFrm.StrDataDir + "\MelviZa.vat;Persist Security Info=True;Jet OLEDB:Database Password=<database-password>"
            regcn.Open()
            regcmd.Connection = regcn
            regcmd.CommandText = "select * from Registration"
            regcmd.ExecuteNonQuery()
            regda.SelectCommand = regcmd
            ' regcn stays open after the fill so that Button1_Click can run its update through
            ' regcmd.
            regda.Fill(regds, "Registration")
            regbi.DataSource = regds
            regbi.DataMember = "Registration"
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub
    Private Function ConvActiveKey(ByVal ActKey As String) As String
        Dim RightKey As String
        ' Drops the separators by taking four characters at positions 1, 6, 11, 16, 21 and 26;
        ' "ABCD-EFGH-IJKL-MNOP-QRST-UVWX" becomes "ABCDEFGHIJKLMNOPQRSTUVWX".
        RightKey = Mid(ActKey, 1, 4) & Mid(ActKey, 6, 4) & Mid(ActKey, 11, 4) & Mid(ActKey, 16, 4) & Mid(ActKey, 21, 4) & Mid(ActKey, 26, 4)
        Return RightKey
    End Function
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim strActKey As String
        Dim StrRegKey As String
        Dim DealSlNo As String
        strActKey = ConvActiveKey(ActiveKey.Text)
        StrRegKey = ConvActiveKey(RegKey.Text)
        Dim ActKeyNew As String = GetActivationKey(StrRegKey)
        ' Exact, case-sensitive comparison of the separator-free keys.
        If ActKeyNew = strActKey Then
            Try
                ' Takes the last four characters: for "DL001234" (length 8), the start is 5,
                ' giving "1234". Text shorter than four characters gives a start of zero or less,
                ' which Mid rejects, and the Catch reports it.
                DealSlNo = Mid(DealSrNo.Text, DealSrNo.Text.Length - 3, DealSrNo.Text.Length)
                ' OleDb binds "?" placeholders by position, so the parameters must be added in
                ' this order; their names are ignored.
                regcmd.CommandText = "update registration set [Activekey] = ? where [srno] = ?"
                regcmd.Parameters.Clear()
                regcmd.Parameters.AddWithValue("@Activekey", strActKey)
                regcmd.Parameters.AddWithValue("@srno", DealSlNo)
                regcmd.ExecuteNonQuery()
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try
            ' Reached even when the update failed, so StartFrm is re-enabled either way.
            Threading.Thread.Sleep(500)
            StartFrm.Enabled = True
            StartFrm.WindowState = FormWindowState.Normal
            Me.Close()
        Else
            If iTry > 0 Then
                If MsgBox("Invalid Activation Key !" + vbCrLf + "Would you like to Try Again ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    iTry -= 1
                Else
                    ' Declining a retry zeroes the count and exits.
                    iTry = 0
                    Button4_Click(sender, e)
                End If
            Else
                Button4_Click(sender, e)
            End If
        End If
    End Sub
    Private Sub Activation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form_Skin(Me)
        Me.CenterToScreen()
        iTry = 4
        RegKey.Text = ConvWithSep(RegKey.Text)
        regconn()
        ActiveKey.Focus()
    End Sub
    Private Function ConvWithSep(ByVal RKey As String) As String
        ' Inverse of ConvActiveKey: splits a 24-character key into six groups of four, joined by
        ' dashes.
        Return Mid(RKey, 1, 4) + "-" + Mid(RKey, 5, 4) + "-" + Mid(RKey, 9, 4) + "-" + Mid(RKey, 13, 4) + "-" + Mid(RKey, 17, 4) + "-" + Mid(RKey, 21, 4)
    End Function
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PrintRegForm()
    End Sub
    Public Sub PrintRegForm()
        Dim Regobj As New Class1
        Regobj.setdata()
        ' Printf reads FlagRep to choose the report, so the flag must be set before Show.
        Printf.FlagRep = "REGFORM"
        Printf.Show()

    End Sub
    ''' <summary>
    ''' Shared by all input controls: Enter and Down move focus forward, Up moves it back, and the
    ''' function keys act as button shortcuts.
    ''' </summary>
    Private Sub ActiveKey_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ActiveKey.KeyDown, Button1.KeyDown, RegKey.KeyDown, Button2.KeyDown, Button4.KeyDown
        Select Case e.KeyCode
            Case Keys.Return
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.F10
                Button1_Click(sender, e)
            Case Keys.F8
                Button2_Click(sender, e)
            Case Keys.Escape
                Button4_Click(sender, e)
        End Select

    End Sub

End Class
