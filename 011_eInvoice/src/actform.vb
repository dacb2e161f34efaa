Imports System.Data.OleDb

Public Class actform
    Dim MStr As String
    Dim MCon As New OleDbConnection
    Dim MCmd As New OleDbCommand
    Dim ActKey As String = ""
    Dim RegKey As String = ""

    Private Sub btnActivate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnActivate.Click
        If ChkActKey() = False Then
            MsgBox("Invalid Activation Key ! Try Again ")
            Me.txtAct.Focus()
            Exit Sub
        End If

        Dim Msg As Boolean
        Msg = False

        If SoftFlg = EASYOFFICE Then
            Msg = DBQuery(MCon, "UPDATE REG SET T1 = '" & txtAct.Text().Replace("'", "''") & "'", True)
        ElseIf SoftFlg = EASYGST Then
            MStr = IIf(IsDropBox = True, DATAPATH, EXEPATH) & "\" & "invdata.reg"
            Dim newStr As String = Space(60) & padright(txtAct.Text, 40, " "c)
            My.Computer.FileSystem.WriteAllText(MStr, newStr, False)
            If My.Computer.FileSystem.ReadAllText(MStr).Length > 90 Then Msg = True

        Else
            Msg = DBQuery(MCon, "UPDATE Registration SET A1 = '" & txtAct.Text().Replace("'", "''") & "'", True)
        End If

        If Msg = True Then
            MultiAllowed = True
            btnExit_Click(sender, e)
        End If
    End Sub
    Public Function ChkActKey() As Boolean
        If RegKey.ToString.Trim <> "" Then
            ActKey = GetActkey(RegKey.ToString.Trim)
            If txtAct.Text = ActKey Then
                Return True
            End If
        End If
        Return False
    End Function

    Private Sub actform_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MDIBill.ToolStrip1.Enabled = True
        MDIBill.Label1.Visible = True
    End Sub

    Private Sub actform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        FormSkin.Form_Skin(Me)
        Me.MdiParent = MDIBill
        Me.CenterToScreen()
        If SoftFlg = EASYOFFICE Then
            If ChkActivationKey(True) Then
                MultiAllowed = True
                btnExit_Click(sender, e)
            End If
        ElseIf SoftFlg = EASYGST Then
            If ChkGActivationKey(True) Then
                MultiAllowed = True
                btnExit_Click(sender, e)
            End If
        Else
            If ChkVActivationKey(True) Then
                MultiAllowed = True
                btnExit_Click(sender, e)
            End If
        End If
    End Sub
    Public Function ChkActivationKey(ByVal SrcFORM As Boolean) As Boolean
        Try
            MStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & IIf(IsDropBox = True, DATAPATH, EXEPATH) & "\" & "winoff" & ".sys" & ";Jet OLEDB:Database " & "Password=" & "YOUR_DB_PASSWORD" & ";"
            MCon = New OleDb.OleDbConnection(MStr)
            MCon.Open()
        Catch
            MsgBox("SYSTEM ERROR !")
            Me.Close()
        End Try

        ActKey = GeneralFun.GetValue(MCon, "SELECT T1 FROM REG", True)
        RegKey = GeneralFun.GetValue(MCon, "SELECT Regkey FROM REG", True)

        If ActKey.ToString.Trim <> "" AndAlso StoredKeyMatches(ActKey.ToString) Then

            If SrcFORM = False Then
                MCon.Close()
            End If

            Return True
        Else
            Return False
        End If
    End Function
    Public Function ChkGActivationKey(ByVal SrcFORM As Boolean) As Boolean
        Dim MKey As String = ""
        Dim ChkAct As Boolean = False
        MStr = IIf(IsDropBox = True, DATAPATH, EXEPATH) & "\" & "invdata.reg"
        If My.Computer.FileSystem.FileExists(MStr) Then
            MKey = My.Computer.FileSystem.ReadAllText(MStr)
            If MKey.Length > 90 Then
                ActKey = Mid(MKey, 61, 12)
                RegKey = GstSrNo
            End If
        End If

        If ActKey.ToString.Trim <> "" AndAlso StoredKeyMatches(Mid(MKey, 61)) Then
            ChkAct = True
        End If
        Return ChkAct
    End Function
    Private Function StoredKeyMatches(ByVal StoredKey As String) As Boolean
        If RegKey Is Nothing OrElse RegKey.ToString.Trim = "" Then Return False
        Return StoredKey.Trim = GetActkey(RegKey.ToString.Trim)
    End Function
    Public Function ChkVActivationKey(ByVal SrcFORM As Boolean) As Boolean
        Try
            MStr = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + EXEPATH + "\" + "melviza.vat" + ";Jet OLEDB:Database Password=YOUR_DB_PASSWORD;"
            MCon = New OleDb.OleDbConnection(MStr)
            MCon.Open()
        Catch
            MsgBox("SYSTEM ERROR !")
            Me.Close()
        End Try

        ActKey = GeneralFun.GetValue(MCon, "SELECT A1 FROM Registration", True)
        RegKey = GeneralFun.GetValue(MCon, "SELECT Regkey FROM Registration", True)

        If ActKey.ToString.Trim <> "" AndAlso StoredKeyMatches(ActKey.ToString) Then


            If SrcFORM = False Then
                MCon.Close()
            End If

            Return True
        Else
            Return False
        End If
    End Function
    Public Function GetActkey(ByVal SoftRegKey As String) As String
        Dim MStr As String = ""
        Dim SRegKey As String
        Dim fno As Integer
        For fno = 1 To SoftRegKey.Length
            Try
                SRegKey = Mid(SoftRegKey, fno, 1)
                MStr = MStr + GetPropTAXNumber(SRegKey)
            Catch
            End Try
        Next
        MStr = MStr.ToString.Replace(" ", "")
        MStr = MStr.ToString.Replace("_", "")
        MStr = MStr.ToString.Replace(".", "")
        MStr = padright(MStr, 12, "9"c)
        Return MStr
    End Function
    Public Function GetPropTAXNumber(ByVal cRegChar As String) As String
        Select Case cRegChar
            Case "0"
                Return "9"
            Case "1"
                Return "8"
            Case "2"
                Return "7"
            Case "3"
                Return "6"
            Case "4"
                Return "5"
            Case "5"
                Return "4"
            Case "6"
                Return "3"
            Case "7"
                Return "2"
            Case "8"
                Return "1"
            Case "9"
                Return "0"

            Case "A"
                Return "1"
            Case "B"
                Return "2"
            Case "C"
                Return "4"
            Case "D"
                Return "6"
            Case "E"
                Return "8"
            Case "F"
                Return "3"
            Case "G"
                Return "5"
            Case "H"
                Return "7"
            Case "I"
                Return "9"
            Case "J"
                Return "1"
            Case "K"
                Return "0"
            Case "L"
                Return "9"
            Case "M"
                Return "8"
            Case "N"
                Return "7"
            Case "0"
                Return "6"
            Case "P"
                Return "5"
            Case "Q"
                Return "4"
            Case "R"
                Return "3"
            Case "S"
                Return "2"
            Case "T"
                Return "1"
            Case "U"
                Return "0"
            Case "V"
                Return "5"
            Case "W"
                Return "4"
            Case "X"
                Return "6"
            Case "Y"
                Return "3"
            Case "Z"
                Return "7"
            Case Else
                Return "1"
        End Select
    End Function
    Private Sub actform_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.F9 And e.Alt = True Then
            Dim ans As MsgBoxResult
            ans = MsgBoxResult.No
            ans = MsgBox("Would you like to exit ?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.DefaultButton2)
            Select Case ans
                Case MsgBoxResult.Yes
                    btnExit_Click(sender, e)
                Case MsgBoxResult.No
                Case MsgBoxResult.Cancel
                    Me.txtAct.Text = GetActkey(RegKey.ToString.Trim)
            End Select
        ElseIf e.KeyCode = Keys.Escape Then
            e.Handled = True
            btnExit_Click(sender, e)
        End If
    End Sub

    Private Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click

        MStr = ""
        MCmd.Dispose()
        MCon.Close()
        Me.Close()
    End Sub
End Class
