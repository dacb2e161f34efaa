' Reads a comma-separated job string from the command line (or builds one from a typed report
' number) and splits it into a data folder path, year, id, dates, name, status, place and a
' numeric flag. It stores the path, the flag and one date value in shared fields on Class1. It
' loads the Assesses table, resizes the form and rewrites a one-row print table in the master
' database. It then uses the flag to choose which report form to open before closing itself.
' Closing the form empties the ChartLoad table in chart.mdb beside the executable.
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports Resizefrm
Public Class SelDeal
    Dim cn As New OleDbConnection
    Dim cn1 As New OleDbConnection
    ''' <summary>
    ''' Shared across all instances so the same resizer is used wherever this form is loaded; Load
    ''' passes it the two-levels-up folder in mpath.
    ''' </summary>
    Public Shared rsize As New Resizefrm.Form
    Dim cl As New Class1
    Public AuthP As String
    Public Status As String
    Public Place As String
    Public Dat As String
    Dim cmd1 As New OleDbCommand
    Dim cmd As String
    ''' <summary>
    ''' path is the data folder taken from the first command-line field; mpath is that folder with
    ''' its last two segments removed.
    ''' </summary>
    Public path As String, mpath As String
    Dim fnd As String
    Public did As String, Yr As String

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        On Error Resume Next
        path = ""
        ' Replaces the parsed path with the whole raw command string, then appends the id, so
        ' commas and later fields stay inside the result.
        path = Microsoft.VisualBasic.Command
        path = path + "\" + did
    End Sub

    ''' <summary>
    ''' Runs on every close, including the Me.Close at the end of Load, so ChartLoad is emptied each
    ''' time this launcher finishes; errors are ignored.
    ''' </summary>
    Private Sub SelDeal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        Dim clcn As New OleDbConnection
        Dim clcmd As New OleDbCommand
        clcn.Dispose()
        clcmd.Dispose()
        clcn = New OleDbConnection
        clcmd = New OleDbCommand
        clcn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + _
                My.Application.Info.DirectoryPath + "\chart.mdb"
        clcn.Open()
        clcmd.Connection = clcn
        clcmd.CommandText = "delete * from ChartLoad"
        clcmd.ExecuteNonQuery()
    End Sub

    Private Sub SelDeal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Expected layout is path,id,fromdate,name,status,place,date,flag with fields in that
        ' fixed order; any missing trailing field just stays empty.
        cmd = Microsoft.VisualBasic.Command()
        If cmd = "" Then
            Dim Rpno As Integer
            Rpno = Val(InputBox("Enter Report No."))
            ' Val returns 0 for blank, cancelled or non-numeric input, so any of these ends the
            ' application.
            If Rpno = 0 Then
                End
            End If
            ' The fallback string leaves every field between the id and the flag empty, so the
            ' typed report number becomes Class1.Flg.
            cmd = "E:\MelviZa\MELVIZA\MelviZa\bin\Debug\DATA\2013\1,1,,,,,," & Rpno
        End If
        path = ""
        Dim b As Integer, a As String, c As Integer
        ' Copies characters up to the first comma; on the comma, b is advanced past it before Exit
        ' For, because Exit For skips the loop's own increment, so the next loop starts on the
        ' next field.
        For b = 1 To cmd.Length
            If Mid(cmd, b, 1) <> "," Then
                path = path + Mid(cmd, b, 1)
            Else
                b = b + 1
                Exit For
            End If
        Next
        ' LastIndexOf is zero-based and Mid is one-based, so c+6 is the first character after
        ' "DATA\"; for C:\DATA\2013\1, c=3 and Mid starts at 9, giving Yr "2013".
        c = path.ToUpper().LastIndexOf("DATA\")
        Yr = Mid(UCase(path), c + 6, 4)
        did = ""
        For b = b To cmd.Length
            If Mid(cmd, b, 1) <> "," Then
                did = did + Mid(cmd, b, 1)
            Else
                b = b + 1
                Exit For
            End If
        Next
        a = ""
        For b = b To cmd.Length
            If Mid(cmd, b, 1) <> "," Then
                a = a + Mid(cmd, b, 1)
            Else
                b = b + 1
                Exit For
            End If
        Next
        ' Val of an empty field gives 0, so a blank from-date becomes 0.
        Class1.FrDate = Val(a)
        AuthP = ""
        For b = b To cmd.Length
            If Mid(cmd, b, 1) <> "," Then
                AuthP = AuthP + Mid(cmd, b, 1)
            Else
                b = b + 1
                Exit For
            End If
        Next
        Status = ""
        For b = b To cmd.Length
            If Mid(cmd, b, 1) <> "," Then
                Status = Status + Mid(cmd, b, 1)
            Else
                b = b + 1
                Exit For
            End If
        Next
        Place = ""
        For b = b To cmd.Length
            If Mid(cmd, b, 1) <> "," Then
                Place = Place + Mid(cmd, b, 1)
            Else
                b = b + 1
                Exit For
            End If
        Next
        Dat = ""
        For b = b To cmd.Length
            If Mid(cmd, b, 1) <> "," Then
                Dat = Dat + Mid(cmd, b, 1)
            Else
                b = b + 1
                Exit For
            End If
        Next
        a = ""
        For b = b To cmd.Length
            If Mid(cmd, b, 1) <> "," Then
                a = a + Mid(cmd, b, 1)
            Else
                b = b + 1
                Exit For
            End If
        Next
        Class1.Flg = Val(a)
        Try
            mpath = ""

            ' Walks back to the last backslash and then the one before it; for C:\DATA\2013\1 the
            ' first loop stops at 13 (b=12), the second at 8 (b=7), so mpath becomes C:\DATA.
            For b = path.Length To 1 Step -1
                If Mid(path, b, 1) = "\" Then
                    b = b - 1
                    Exit For
                End If
            Next


            For b = b To 1 Step -1
                If Mid(path, b, 1) = "\" Then
                    b = b - 1
                    Exit For
                End If
            Next


            mpath = Mid(path, 1, b)
        Catch E1 As Exception

        End Try
        ' Only an empty first field reaches here empty, because every other path keeps the command
        ' text.
        If path = "" Then
            MsgBox("Not Access")
            End
        End If
        Try
            ' A failed open or fill is swallowed, so the form carries on with an empty Assesses
            ' table.
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + path + "\Assesses.mdb"
            AssessesTableAdapter.Connection = cn
            AssessesTableAdapter.Fill(Me.AssessesDs.Assesses)
        Catch E1 As Exception
        End Try
        Try
            rsize.ChangeScreen(Me, mpath)
            Me.CenterToScreen()
        Catch ex As Exception
        End Try
        cn1.Close()
        ' The print table is only maintained when the master database exists in the data folder.
        If My.Computer.FileSystem.FileExists(path + "\assesses_master.mdb") Then
            cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + path + "\assesses_master.mdb"
            cn1.Open()
            Try
                cmd1 = New OleDbCommand
                cmd1.Connection = cn1
                ' Tried on each load; when the table already exists, the error is caught and the
                ' existing table is reused.
                cmd1.CommandText = "create table print([name] text,[status] text,[place] text,[date] date)"
                cmd1.ExecuteNonQuery()
            Catch ex As Exception
            End Try
            Try
                ' Clearing first keeps exactly one row, the current name, status, place and date.
                cmd1.CommandText = "delete * from print"
                cmd1.ExecuteNonQuery()
                Dim d1 As String = ""
                d1 = cl.retmdy(Dat)
                ' The three text values go in as positional ? parameters in AddWithValue order;
                ' the date is built into the SQL as a Jet #...# literal from cl.retmdy.
                cmd1.CommandText = "insert into print values(?,?,?,#" + d1 + "#)"
                cmd1.Parameters.Clear()
                cmd1.Parameters.AddWithValue("?", AuthP)
                cmd1.Parameters.AddWithValue("?", Status)
                cmd1.Parameters.AddWithValue("?", Place)
                cmd1.ExecuteNonQuery()
                cmd1.Dispose()
                cn1.Close()
            Catch ex As Exception
            End Try
        End If
        ' Set before any report form is shown so the chosen form can read the data folder and its
        ' parent from Class1.
        Class1.Path = path
        Class1.MPath = mpath
        ' Branches are tested in order and the first match wins; several flags share a form, and a
        ' flag with no branch opens nothing.
        If Class1.Flg = 0 Then
            ' Form101 builds its bank list and PDF for Flg 1 only.
            Class1.Flg = 1
            Form101.Show()
        ElseIf Class1.Flg = 1 Then
            NForm201.Show()
        ElseIf Class1.Flg = 2 Then
            CST3B.Show()
        ElseIf Class1.Flg = 3 Then
            Form202.Show()
        ElseIf Class1.Flg = 4 Then
            NForm201.Show()
        ElseIf Class1.Flg = 12 Or Class1.Flg = 40 Then
            NForm201A.Show()
        ElseIf Class1.Flg = 13 Or Class1.Flg = 41 Then
            NForm201B.Show()
        ElseIf Class1.Flg = 18 Then
            NForm201.Show()
        ElseIf Class1.Flg = 21 Then
            New201ABC.Show()
        ElseIf Class1.Flg = 22 Then
            New201ABC.Show()
        ElseIf Class1.Flg = 23 Then
            New201ABC.Show()
        ElseIf Class1.Flg = 24 Then
            New201ABC.Show()
        ElseIf Class1.Flg = 25 Then
            New201ABC.Show()
        ElseIf Class1.Flg = 28 Then
            AllDecl.Show()
        ElseIf Class1.Flg = 14 Or Class1.Flg = 15 Or Class1.Flg = 16 Or Class1.Flg = 26 Or Class1.Flg = 27 Or Class1.Flg = 17 Then

            AdtFrntPg217.Show()
        ElseIf Class1.Flg = 29 Then
            Form101PR.Show()
        ElseIf Class1.Flg = 30 Then
            CST3B.Show()
        ElseIf Class1.Flg = 31 Then
            Form202.Show()
        ElseIf Class1.Flg = 32 Then
            NForm201.Show()
        ElseIf Class1.Flg = 33 Then
            NForm201.Show()
        ElseIf Class1.Flg = 34 Then
            NForm201.Show()
        ElseIf Class1.Flg = 35 Then
            Form205A.Show()
        ElseIf Class1.Flg >= 36 And Class1.Flg <= 39 Then
            GlobalRep.Show()
        ElseIf Class1.Flg = 42 Then
            CstFormA.Show()
        ElseIf Class1.Flg = 43 Then
            ' The appendix is first shown modally under flag 43; after it closes, the flag changes
            ' to 44 and the same form is shown again without blocking.
            CstAppx12.ShowDialog()
            CstAppx12.Close()
            Class1.Flg = 44
            CstAppx12.Show()
        ElseIf Class1.Flg = 45 Or Class1.Flg = 46 Or Class1.Flg = 47 Or Class1.Flg = 91 Then

            RepeFileAdt.Show()

        ElseIf Class1.Flg = 48 Then

            NForm201C.Show()

        ElseIf Class1.Flg = 49 Then
            CstAppx12.ShowDialog()
            CstAppx12.Close()
            Class1.Flg = 50
            CstAppx12.Show()
        ElseIf Class1.Flg = 51 Then
            Frm603.Show()
        ElseIf Class1.Flg = 52 Then
            Frm703.Show()
        ElseIf Class1.Flg = 53 Then
            NForm1.Show()
        ElseIf Class1.Flg = 54 Then
            NForm216A.Show()
        ElseIf Class1.Flg = 55 Then
            CSTGlobalRep.Show()
        ElseIf Class1.Flg = 56 Then
            LumpGlobalRep.Show()
        ElseIf Class1.Flg = 57 Or Class1.Flg = 58 Or Class1.Flg = 59 Then
            CSTVATChal.Show()
        ElseIf Class1.Flg = 60 Then
            NForm111.Show()
        ElseIf Class1.Flg = 61 Then
            NForm201.Show()
        ElseIf Class1.Flg = 62 Then
            NForm201.Show()
        ElseIf Class1.Flg = 63 Then
            NForm201.Show()
        ElseIf Class1.Flg = 64 Then
            ' Flags 64, 65 and 73 are replaced with large values before RepMerge opens, and these
            ' fall in the same range as the >= 601 branch below.
            Class1.Flg = 60000000080
            RepMerge.Show()
        ElseIf Class1.Flg = 65 Then
            Class1.Flg = 60000000090

            RepMerge.Show()
        ElseIf Class1.Flg = 66 Then
            Frm706.Show()
        ElseIf Class1.Flg = 67 Or Class1.Flg = 70 Then
            FrmUndrTkng.Show()
        ElseIf Class1.Flg = 68 Or Class1.Flg = 69 Then
            New201ABC.Show()
        ElseIf Class1.Flg = 71 Then
            NForm201A.Show()
        ElseIf Class1.Flg = 72 Then
            NForm201B.Show()
        ElseIf Class1.Flg = 73 Then
            Class1.Flg = 600000000001
            RepMerge.Show()
        ElseIf Class1.Flg >= 601 Then
            RepMerge.Show()
        ElseIf Class1.Flg = 81 Then
            NForm201B.Show()
        ElseIf Class1.Flg = 82 Then
            Form101F.Show()
        ElseIf Class1.Flg = 83 Then
            FrmUndrTkng.Show()
        ElseIf Class1.Flg = 101 Or Class1.Flg = 102 Or Class1.Flg = 103 Or Class1.Flg = 104 Or Class1.Flg = 105 Or Class1.Flg = 106 Or Class1.Flg = 107 Or Class1.Flg = 108 Then
            AdtFrntPg217.Show()
        ElseIf Class1.Flg = 121 Then
            AdtFrntPg217.Show()
        End If
        ' The launcher closes right after opening its target, which also fires FormClosing and
        ' clears ChartLoad.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Does the same as Button1_Click: path becomes the raw command string plus a backslash and
        ' the id.
        On Error Resume Next
        path = ""
        path = Microsoft.VisualBasic.Command
        path = path + "\" + did
    End Sub

End Class
