''' <summary>
''' Shows the backup settings chosen on FrmBackup and copies the FrmBackup.cp folder tree into the
''' folder named in Path. Button1 deletes the destination, sets the progress bar maximum to the
''' number of files under cp, then calls copyfile. copyfile copies each file and recurses into each
''' subfolder. It builds every target path by swapping the cp prefix for Path.Text. Button2 returns
''' to FrmBackup with a date-stamped default path, and Button4 closes both forms and re-enables
''' StartFrm.
''' </summary>
Public Class FrmSummary
    Private Sub FrmSummary_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Op.Text = FrmBackup.op
        Ty.Text = FrmBackup.ty
        Content.Text = FrmBackup.co
        Method.Text = FrmBackup.met
        YearL.Text = FrmBackup.yr
        Dealer.Text = FrmBackup.de
        Path.Text = FrmBackup.pa

        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        Me.CenterToScreen()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        StartFrm.Enabled = True
        FrmBackup.Close()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' The default target is the first row's Backup column plus today's date as day, month and
        ' year digits.
        FrmBackup.TextBox2.Text = FrmBackup.SetPathDs.Tables(0).Rows(0).Item("Backup") & "\" & Format(Today, "ddMMyyyy")
        FrmBackup.Show()
        Me.Close()
    End Sub

    Public Sub copyfile(ByVal dir1 As String)
        Dim drs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        Dim file As System.Collections.ObjectModel.ReadOnlyCollection(Of String)
        Dim i As Integer

        drs = My.Computer.FileSystem.GetDirectories(dir1)
        file = My.Computer.FileSystem.GetFiles(dir1)
        ' An empty folder is copied whole so it still appears in the backup.
        If drs.Count = 0 And file.Count = 0 Then
            If dir1.Length = FrmBackup.cp.Length Then
                My.Computer.FileSystem.CopyDirectory(dir1, Path.Text)
            Else
                My.Computer.FileSystem.CopyDirectory(dir1, Path.Text & Mid(dir1, FrmBackup.cp.Length + 1, dir1.Length - FrmBackup.cp.Length))
            End If
            Exit Sub
        End If
        If file.Count > 0 Then
            For i = 0 To file.Count - 1
                ' With cp "C:\Data", Mid from character 8 turns "C:\Data\a\b.txt" into "\a\b.txt",
                ' which is then appended to Path.Text.
                My.Computer.FileSystem.CopyFile(file.Item(i), Path.Text & Mid(file.Item(i), FrmBackup.cp.Length + 1, file.Item(i).Length - FrmBackup.cp.Length))
                ' One step per file, matching the recursive file count set as Maximum.
                Pg1.Value += 1
            Next i
        End If

        If drs.Count > 0 Then
            For i = 0 To drs.Count - 1
                copyfile(drs.Item(i))
            Next
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        Dim st As String
        Dim s1 As ObjectModel.ReadOnlyCollection(Of String)
        Try
            i = Path.Text.Length
            Do While i >= 1
                If Mid(Path.Text, i, 1) = "\" Then Exit Do
                i -= 1
            Loop
            st = Mid(Path.Text, 1, i - 1)
            ' Clears any earlier backup at the destination; errors such as a missing folder are
            ' ignored.
            My.Computer.FileSystem.DeleteDirectory(Path.Text, FileIO.DeleteDirectoryOption.DeleteAllContents)
        Catch ex As Exception
        End Try
        Try
            Pg1.Maximum = My.Computer.FileSystem.GetFiles(FrmBackup.cp, FileIO.SearchOption.SearchAllSubDirectories).Count
            copyfile(FrmBackup.cp)
            MsgBox("Backup Taken SuccessFully!")
        Catch ex As Exception
            MsgBox("Error Taking Backup")
        End Try
    End Sub
End Class
