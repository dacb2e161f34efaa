' Button handlers for a maintenance form that runs on shared path fields: ExeBackPath and ExePath
' for program files, LanFilePath and BackUpFlName for data backup, and RegForm and UnRegForm for
' printable forms. Refreshing closes the running programs and copies fresh binaries over them. The
' two form viewers swap Panel1 for a browser panel that BtnViewBack swaps back. Backup and restore
' share one button whose caption selects the mode, and on success they call BtnCloseBackup_Click
' to hide PnlBackup and re-enable Panel1.
Imports System.Data.SqlClient
Imports myTOOL
Imports myTOOL.Tool
Imports System.IO

Partial Public Class Utility
    Inherits System.Windows.Forms.Form

    Private Sub BtnRefExe_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRefExe.Click
        ' DefaultButton2 makes No the default, and only an explicit Yes proceeds, so No, Cancel
        ' and Enter all leave the files untouched.
        If MsgBox("Would you like to refresh Executable files ?", MsgBoxStyle.YesNoCancel + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
            Try
                If My.Computer.FileSystem.DirectoryExists(ExeBackPath) Then
                    ' Each process is closed before copying so that its exe or dll is not held
                    ' open when it is overwritten.
                    Tool.CloseProcess("eVAT2008")
                    Tool.CloseProcess("Sprint89")
                    Tool.CloseProcess("UnRegKey")
                    Tool.CloseProcess("eInvoice")
                    Tool.CloseProcess("MyTool")
                    Tool.CloseProcess("Class89")
                    Tool.CloseProcess("data89")
                    ' The same seven names closed above are copied from ExeBackPath into ExePath,
                    ' file name unchanged, with the same three flags on every call.
                    Tool.CopyFileTo(ExeBackPath + "\eVAT2008.exe", ExePath + "\eVAT2008.exe", True, True, True)
                    Tool.CopyFileTo(ExeBackPath + "\Sprint89.exe", ExePath + "\Sprint89.exe", True, True, True)
                    Tool.CopyFileTo(ExeBackPath + "\eInvoice.exe", ExePath + "\eInvoice.exe", True, True, True)
                    Tool.CopyFileTo(ExeBackPath + "\UnRegKey.exe", ExePath + "\UnRegKey.exe", True, True, True)
                    Tool.CopyFileTo(ExeBackPath + "\MyTool.dll", ExePath + "\MyTool.dll", True, True, True)
                    Tool.CopyFileTo(ExeBackPath + "\Class89.dll", ExePath + "\Class89.dll", True, True, True)
                    Tool.CopyFileTo(ExeBackPath + "\data89.dll", ExePath + "\data89.dll", True, True, True)
                    MsgBox("Refresh Software Files Operation Completed Successfully ... !", MsgBoxStyle.Information)
                Else
                    ' Nothing is closed or copied when the source folder is missing.
                    MsgBox(ExeBackPath + vbCrLf + "Folder not available !", MsgBoxStyle.Critical)
                End If
            Catch ex As Exception
                ' Err reflects the exception caught here, so its description is the caught error's
                ' message.
                MsgBox(Err.Description, MsgBoxStyle.Critical)
            End Try
        End If
    End Sub

    Private Sub BtnShowReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShowReg.Click
        Try
            ' The existence check comes first, so the panels change only when a form can be
            ' loaded.
            If My.Computer.FileSystem.FileExists(RegForm) Then
                ' PnlSpcPrnt is raised over Panel1 and Panel1 is hidden so the browser fills the
                ' view until BtnViewBack reverses the swap.
                PnlSpcPrnt.BringToFront()
                PnlSpcPrnt.Visible = True
                Panel1.Visible = False
                WebBrowser1.Navigate(RegForm)
                ' Focus moves to the preview button so the user can print the loaded form
                ' directly.
                btnPrintPrev.Focus()
            Else
                MsgBox("Check Path -> " + RegForm + vbCrLf + "Registration form not available !", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BtnShowUNReg_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShowUnReg.Click
        Try
            ' Same sequence as the registration viewer, but loading UnRegForm.
            If My.Computer.FileSystem.FileExists(UnRegForm) Then
                PnlSpcPrnt.BringToFront()
                PnlSpcPrnt.Visible = True
                Panel1.Visible = False
                WebBrowser1.Navigate(UnRegForm)
                btnPrintPrev.Focus()
            Else
                MsgBox("Check Path -> " + UnRegForm + vbCrLf + "UnRegistration form not available !", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnPrintPrev_Click(sender As System.Object, e As System.EventArgs) Handles btnPrintPrev.Click
        ' Previews whatever page WebBrowser1 currently holds, the registration or unregistration
        ' form.
        WebBrowser1.ShowPrintPreviewDialog()
    End Sub

    Private Sub BtnViewBack_Click(sender As System.Object, e As System.EventArgs) Handles BtnViewBack.Click
        Panel1.BringToFront()
        Panel1.Visible = True
        PnlSpcPrnt.Visible = False
    End Sub

    Private Sub BtnUnRegSw_Click(sender As System.Object, e As System.EventArgs) Handles BtnUnRegSw.Click
        Try
            If My.Computer.FileSystem.FileExists(ExePath + "\UnRegKey.exe") Then
                ' Shell starts the program and returns at once, without waiting for it to exit.
                Shell(ExePath + "\UnRegKey.exe", AppWinStyle.NormalFocus)
            Else
                MsgBox("MelviZa Unregistration Exe not available !", MsgBoxStyle.Critical)
            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BtnMin_Click(sender As System.Object, e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub BtnTakeBackup_Click(sender As System.Object, e As System.EventArgs) Handles BtnTakeBackup.Click
        Try
            ' The three Boolean locals are reused for different checks in each branch, so their
            ' names do not describe every use.
            Dim BackUp, DataFlPth, PathBolean As Boolean
            ' The caption, upper-cased, selects the mode: exactly "F10", a line break and "BACKUP"
            ' means backup, and any other caption means restore.
            If UCase(BtnTakeBackup.Text) = "F10" & vbCrLf & "BACKUP" Then
                BackUp = MsgBox("Are you sure for BackUp Operation ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes
                If BackUp Then
                    DataFlPth = My.Computer.FileSystem.DirectoryExists(LanFilePath + "\Data")
                    If DataFlPth Then
                        ' The target folder is created when missing so the archive has somewhere
                        ' to go.
                        PathBolean = Not My.Computer.FileSystem.DirectoryExists(txtBackPath.Text)
                        If PathBolean Then
                            My.Computer.FileSystem.CreateDirectory(txtBackPath.Text)
                        End If
                        ' The LanFilePath Data folder goes to Tool.MyZipFile with the output path
                        ' txtBackPath plus BackUpFlName, so each backup into the same folder uses
                        ' the same file name.
                        Tool.MyZipFile(LanFilePath + "\Data", txtBackPath.Text + "\" + BackUpFlName)
                        ' Called directly to hide PnlBackup and re-enable Panel1 after a completed
                        ' backup.
                        BtnCloseBackup_Click(sender, e)
                    Else
                        MsgBox("Data folder not available !", MsgBoxStyle.Critical)
                    End If
                End If
            Else
                Try
                    PathBolean = MsgBox("Are you sure for Restore Operation ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes
                    If PathBolean Then
                        ' When the backup folder does not exist, this branch ends without a
                        ' message.
                        DataFlPth = My.Computer.FileSystem.DirectoryExists(txtBackPath.Text)
                        If DataFlPth Then
                            BackUp = My.Computer.FileSystem.FileExists(txtBackPath.Text & "\" + BackUpFlName)
                            If BackUp Then
                                ' The archive named BackUpFlName in txtBackPath is passed to
                                ' Tool.MyUnZipFile with TxtRestoreLoc as the destination.
                                Tool.MyUnZipFile(txtBackPath.Text & "\" + BackUpFlName, TxtRestoreLoc.Text)
                                BtnCloseBackup_Click(sender, e)
                            Else
                                MsgBox("Backup file not availble for Restore Operaion !", MsgBoxStyle.Critical)
                            End If
                        End If
                    End If
                Catch ex As Exception
                    MsgBox(Err.Description, MsgBoxStyle.Critical)
                End Try
            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btnSelPath_Click(sender As System.Object, e As System.EventArgs) Handles btnSelPath.Click
        Dim BroDir As New FolderBrowserDialog
        Try
            ' Presetting SelectedPath opens the dialog at the folder currently typed in the box.
            BroDir.SelectedPath = txtBackPath.Text
            ' Only Cancel is excluded, so any other dialog result replaces the text box value.
            If BroDir.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                txtBackPath.Text = BroDir.SelectedPath
                ' A visible restore-location box means restore mode, so focus goes to that box
                ' next. Otherwise it goes to the backup button.
                If TxtRestoreLoc.Visible = True Then
                    TxtRestoreLoc.Focus()
                Else
                    BtnTakeBackup.Focus()
                End If
            End If
        Catch
        End Try
    End Sub

    Private Sub BtnCloseBackup_Click(sender As System.Object, e As System.EventArgs) Handles BtnCloseBackup.Click
        PnlBackup.Visible = False
        Panel1.Enabled = True
    End Sub

    Private Sub BtnRestoreLoc_Click(sender As System.Object, e As System.EventArgs) Handles BtnRestoreLoc.Click
        Dim BroDir As New FolderBrowserDialog
        Try
            ' Opens at the current restore location, and focus returns to the shared button once a
            ' folder is chosen.
            BroDir.SelectedPath = TxtRestoreLoc.Text
            If BroDir.ShowDialog <> Windows.Forms.DialogResult.Cancel Then
                TxtRestoreLoc.Text = BroDir.SelectedPath
                BtnTakeBackup.Focus()
            End If
        Catch
        End Try
    End Sub

    Private Sub btnLiveCare_Click(sender As System.Object, e As System.EventArgs) Handles btnLiveCare.Click
        ' A missing LiveCare.exe is skipped without any message.
        If My.Computer.FileSystem.FileExists(ExePath + "\LiveCare.exe") Then
            Shell(ExePath + "\LiveCare.exe", AppWinStyle.MinimizedFocus)
        End If
    End Sub
End Class
