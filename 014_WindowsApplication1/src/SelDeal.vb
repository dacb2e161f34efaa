' Acts as a launcher. On load it splits the comma-separated command line into a data folder, an
' id, a start value, a name, a status, a place, a date and a mode flag, and stores them in fields
' and in Class1's shared members. It then loads the Assesses table from that folder and rewrites
' the print table of assesses_master.mdb to hold the current name, status, place and date. Finally
' it opens a follow-up form chosen by Class1.Flg and closes itself, and closing clears the
' ChartLoad table of chart.mdb in the application folder.
Imports System
Imports System.Math
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.IO
Imports Resizefrm

Public Class SelDeal
    Dim cn As New OleDb.OleDbConnection
    Dim cn1 As New OleDb.OleDbConnection
    Dim cl As New Class1
    Public AuthP As String
    Public Status As String
    Public Place As String
    Public Dat As String
    Dim cmd1 As New OleDbCommand
    Dim cmd As String
    Public path As String
    Public mpath As String
    Dim did As String
    Dim fnd As String
    Public Yr As String
    ''' <summary>
    ''' Shared by all SelDeal instances and used once in Load to rescale the form against mpath.
    ''' </summary>
    Public Shared rsize As New Resizefrm.Form
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Builds path from the whole command-line text plus the did field parsed in Load, so it
        ' depends on Load having run; errors are skipped.
        On Error Resume Next
        path = ""
        path = VB.Command
        path = path & "\" & did
        info.Show()
    End Sub
    Private Sub SelDeal_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        Dim cn2 As New OleDb.OleDbConnection
        Dim cmd2 As New OleDbCommand
        cn2.Dispose()
        cmd2.Dispose()
        cn2 = New OleDb.OleDbConnection
        cmd2 = New OleDbCommand
        ' Uses chart.mdb beside the executable, not the data folder in path, and deletes every
        ' ChartLoad row; any failure is ignored by On Error Resume Next.
        cn2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\chart.mdb"
        cn2.Open()
        cmd2.Connection = cn2
        cmd2.CommandText = "delete * from ChartLoad"
        cmd2.ExecuteNonQuery()
    End Sub
    Private Sub SelDeal_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cmd = VB.Command()
        path = ""
        Dim k As Integer = cmd.Length
        Dim ind As Integer = 1
        Dim fnd As String
        Dim i As Integer
        Dim fi As Integer
        Dim err1 As Exception, err2 As Exception, err3 As Exception, err4 As Exception, err5 As Exception
        ' Copies characters up to the first comma into path; on a comma i is moved past it so the
        ' next loop starts at the second field. With no comma i ends at Length+1 and every later
        ' field stays empty.
        For i = ind To k
            If Mid(cmd, i, 1) <> "," Then
                path = path + Mid(cmd, i, 1)
            Else
                i = i + 1
                Exit For
            End If
        Next i
        ' LastIndexOf is 0-based and Mid is 1-based, so fi+6 is the first character after "Data\":
        ' for C:\X\Data\2021\A, fi is 5 and Yr is 2021. If "Data\" is absent, fi is -1 and Yr
        ' takes characters 5 to 8.
        fi = path.LastIndexOf("Data\", StringComparison.OrdinalIgnoreCase)
        Yr = Mid(UCase(path), fi + 6, 4)
        did = ""
        ' Each following loop reads one field the same way, stopping at the next comma and
        ' stepping over it, so the field order is fixed: did, start value, name, status, place,
        ' date, flag.
        Do While i <= cmd.Length
            If Mid(cmd, i, 1) <> "," Then
                did += Mid(cmd, i, 1)
            Else
                i = i + 1
                Exit Do
            End If
            i = i + 1
        Loop
        fnd = ""
        Do While i <= cmd.Length
            If Mid(cmd, i, 1) <> "," Then
                fnd += Mid(cmd, i, 1)
            Else
                i = i + 1
                Exit Do
            End If
            i = i + 1
        Loop
        ' Val reads only a leading number, so an empty or non-numeric field gives 0.
        Class1.FrDate = Val(fnd)
        AuthP = ""
        Do While i <= cmd.Length
            If Mid(cmd, i, 1) <> "," Then
                AuthP += Mid(cmd, i, 1)
            Else
                i = i + 1
                Exit Do
            End If
            i = i + 1
        Loop
        Status = ""
        Do While i <= cmd.Length
            If Mid(cmd, i, 1) <> "," Then
                Status += Mid(cmd, i, 1)
            Else
                i = i + 1
                Exit Do
            End If
            i = i + 1
        Loop
        Place = ""
        Do While i <= cmd.Length
            If Mid(cmd, i, 1) <> "," Then
                Place += Mid(cmd, i, 1)
            Else
                i = i + 1
                Exit Do
            End If
            i = i + 1
        Loop
        Dat = ""
        Do While i <= cmd.Length
            If Mid(cmd, i, 1) <> "," Then
                Dat += Mid(cmd, i, 1)
            Else
                i = i + 1
                Exit Do
            End If
            i = i + 1
        Loop
        fnd = ""
        Do While i <= cmd.Length
            If Mid(cmd, i, 1) <> "," Then
                fnd += Mid(cmd, i, 1)
            Else
                i = i + 1
                Exit Do
            End If
            i = i + 1
        Loop
        ' An empty flag field becomes 0, which later opens Form101.
        Class1.Flg = Val(fnd)
        Try
            mpath = ""
            ' Strips the last two path segments: for C:\App\Data\2021\X the first loop stops
            ' before \X, the second before \2021, and mpath is C:\App\Data.
            For i = path.Length To 1 Step -1
                If Mid(path, i, 1) = "\" Then
                    i = i - 1
                    Exit For
                End If
            Next i
            For i = i To 1 Step -1
                If Mid(path, i, 1) = "\" Then
                    i = i - 1
                    Exit For
                End If
            Next i
            mpath = Mid(path, 1, i)
        Catch err1
        End Try
        ' Checked only after mpath is built; with no path the application ends before any database
        ' is opened.
        If path = "" Then
            MsgBox("Not Access")
            End
        End If
        Try
            ' Errors while filling Assesses are swallowed, so the form carries on with an empty
            ' table.
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & "\Assesses.mdb"
            Me.AssessesTableAdapter.Connection = cn
            Me.AssessesTableAdapter.Fill(Me.AssessesDs.Assesses)
        Catch err2
        End Try
        Try
            rsize.ChangeScreen(Me, mpath)
            Me.CenterToScreen()
        Catch err3
        End Try

        ' Unlike the other steps this open is not in a Try, so a missing assesses_master.mdb
        ' raises out of Load.
        cn1.Close()
        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & "\assesses_master.mdb"
        cn1.Open()
        Try
            cmd1 = New OleDbCommand
            cmd1.Connection = cn1
            ' Fails when print already exists; the error is ignored, so the table is created only
            ' on first use.
            cmd1.CommandText = "create table print([name] text,[status] text,[place] text,[date] date)"
            cmd1.ExecuteNonQuery()
        Catch err5
        End Try
        Dim ddd As Date
        Try
            cmd1.CommandText = "delete * from print"
            cmd1.ExecuteNonQuery()
            ' If CDate rejects Dat, the Catch inserts the same row with the date from cl.retmdy;
            ' rows already deleted stay deleted, so on success print holds only this row.
            ddd = CDate(Dat)
            cmd1.CommandText = "insert into print values(?,?,?,?)"
            cmd1.Parameters.Clear()
            cmd1.Parameters.AddWithValue("@name", AuthP)
            cmd1.Parameters.AddWithValue("@status", Status)
            cmd1.Parameters.AddWithValue("@place", Place)
            cmd1.Parameters.AddWithValue("@date", ddd)
            cmd1.ExecuteNonQuery()
            cmd1.Dispose()
            cn1.Close()
        Catch err4
            ddd = cl.retmdy(Dat)
            cmd1.CommandText = "insert into print values(?,?,?,?)"
            cmd1.Parameters.Clear()
            cmd1.Parameters.AddWithValue("@name", AuthP)
            cmd1.Parameters.AddWithValue("@status", Status)
            cmd1.Parameters.AddWithValue("@place", Place)
            cmd1.Parameters.AddWithValue("@date", ddd)
            cmd1.ExecuteNonQuery()
            cmd1.Dispose()
            cn1.Close()
        End Try
        ' Shared so that the form opened next can read the data folder and its base.
        Class1.Path = path
        Class1.MPath = mpath
        ' Flg 0 is changed to 1 before Form101 opens, and 1 and 4 both open Form1. Values with no
        ' branch, such as 21 to 24, open no form.
        If Class1.Flg = 0 Then
            Class1.Flg = 1
            Form101.Show()
        ElseIf Class1.Flg = 1 Then
            Form1.Show()
        ElseIf Class1.Flg = 2 Then
            CST3B.Show()
        ElseIf Class1.Flg = 3 Then
            Form202.Show()
        ElseIf Class1.Flg = 4 Then
            Form1.Show()
        ElseIf Class1.Flg = 5 Or Class1.Flg = 6 Then
            Form101BR.Show()
        ElseIf Class1.Flg = 7 Or Class1.Flg = 8 Then
            Form101PR.Show()
        ElseIf Class1.Flg = 9 Then
            Form205A.Show()
        ElseIf Class1.Flg = 10 Then
            Form203.Show()
        ElseIf Class1.Flg = 11 Then
            Form204.Show()
        ElseIf Class1.Flg = 12 Then
            Form201A.Show()
        ElseIf Class1.Flg = 13 Then
            Form201B.Show()
        ElseIf Class1.Flg >= 14 And Class1.Flg <= 17 Then
            AuditForm.Show()
        ElseIf Class1.Flg = 18 Or Class1.Flg = 19 Or Class1.Flg = 20 Then
            Pg1Form.Show()
        ElseIf Class1.Flg = 25 Then
            Form101E.Show()
        End If
        ' Closing here also runs SelDeal_FormClosing, which clears ChartLoad.
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        On Error Resume Next
        ' Rebuilds path the same way as Button1_Click, then opens Form101 without changing
        ' Class1.Flg.
        path = ""
        path = VB.Command
        path = path & "\" & did
        Form101.Show()
    End Sub
End Class
