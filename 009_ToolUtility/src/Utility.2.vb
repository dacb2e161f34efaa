' Handles the utility form's keyboard shortcuts, its start-up and several maintenance actions over
' a folder read from a path database. On load that folder is stored in LanFilePath, and the
' delete, read-only and compact actions walk either that folder or one the user types. Long
' actions call WorkPrc(True) first to swap the default panel for the progress panel, then
' WorkPrc(False) when done. The worker loops advance PrgBar and show each file name in Label4.
' Buttons that need input open a panel, disable Panel1, record the chosen action in SelType and
' show BtnOk and BtnBack.
Imports System.Data.OleDb
Imports System.IO
Imports Microsoft.Win32

Partial Public Class Utility
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Escape or Alt+F4 first closes whichever sub-panel is visible, checked in a fixed order, and
    ''' falls through to BtnBack_Click only when none is open. Plain F10 prefers the backup panel
    ''' over the OK button, and Alt+F10 calls BtnCompDet_Click. The remaining shortcuts work only
    ''' while Panel1 is visible and enabled.
    ''' </summary>
    Private Sub Utility_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Or (e.Alt = True And e.KeyCode = Keys.F4) Then
            e.Handled = True
            If PnlSpcPrnt.Visible = True Then
                BtnViewBack_Click(sender, e)
                Exit Sub
            ElseIf pnlDwnld.Visible = True Then
                btndwnldBack_Click(sender, e)
                Exit Sub
            ElseIf pnlContact.Visible = True Then
                btnContactBack_Click(sender, e)
                Exit Sub
            ElseIf PnlBackup.Visible = True Then
                BtnCloseBackup_Click(sender, e)
                Exit Sub
            End If
            BtnBack_Click(sender, e)
        ElseIf e.KeyCode = Keys.F10 Then
            If e.Alt = False Then
                If PnlBackup.Visible = True Then
                    BtnTakeBackup_Click(sender, e)
                    Exit Sub
                ElseIf BtnOk.Visible = True Then
                    BtnOk_Click(sender, e)
                End If
            Else
                BtnCompDet_Click(sender, e)
            End If
        ElseIf Panel1.Enabled = True And Panel1.Visible = True Then
            Select Case e.KeyCode
                Case Keys.F1
                    ' Only Alt+F1 opens the backup panel; plain F1 does nothing.
                    If Not e.Alt Then Exit Sub
                    BtnBackup_Click(sender, e)
                Case Keys.F2
                    btnContact_Click(sender, e)
                Case Keys.F3
                    If e.Alt Then
                        BtnOffCampact_Click(sender, e)
                    Else
                        BtnSetDate_Click(sender, e)
                    End If
                Case Keys.F4
                    BtnRem_Click(sender, e)
                Case Keys.F5
                    If e.Alt Then
                        BtnRefExe_Click(sender, e)
                    Else
                        BtnRemRdOnly_Click(sender, e)
                    End If
                Case Keys.F6
                    If e.Alt Then
                        BtnSetDate_Click(sender, e)
                    Else
                        BtnCompcDB_Click(sender, e)
                    End If
                Case Keys.F7
                    If e.Alt Then
                        BtnShowUNReg_Click(sender, e)
                    Else
                        BtnUnRegSw_Click(sender, e)
                    End If
                Case Keys.F8
                    If e.Alt Then
                        BtnShowReg_Click(sender, e)
                    Else
                        btnDownload_Click(sender, e)
                    End If
                Case Keys.F9
                    If e.Alt Then
                        BtnHelp_Click(sender, e)
                    Else
                        BtnRectify_Click(sender, e)
                    End If
                Case Keys.F11
                    If e.Alt Then
                        BtnRestore_Click(sender, e)
                    ElseIf BtnNetFram.Visible = True Then
                        BtnNetFram_Click(sender, e)
                    End If
                Case Keys.L
                    If e.Alt Then
                        If btnLiveCare.Visible Then
                            btnLiveCare_Click(sender, e)
                        End If
                    End If
            End Select
        ElseIf PnlSpcPrnt.Visible = True Then
            ' While the print panel is shown and Panel1 is not active, F8 opens the print preview
            ' instead of its main-panel meaning.
            If e.KeyCode = Keys.F8 = True Then
                btnPrintPrev_Click(sender, e)
            End If
        End If

    End Sub

    ''' <summary>
    ''' Reads the working folder from Path.mdb beside the executable and ends the program at once if
    ''' that file is missing. It then labels the install as MAIN or LAN from marker files and
    ''' derives the backup, registration and form paths from the folder.
    ''' </summary>
    Private Sub Utility_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        jalroLio.ExePath = Application.StartupPath
        If System.IO.File.Exists(Application.StartupPath & "\Path.mdb") Then
            Dim MdbCon As OleDbConnection
            MdbCon = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\Path.mdb")
            MdbCon.Open()
            ' The query's single value becomes LanFilePath, the default root for every file action
            ' below.
            LanFilePath = jalroLio.GetValue(MdbCon, "Select f1 from path", True)
            MdbCon.Close()
        Else
            ' After the message box, End terminates the application immediately, so no later setup
            ' runs without a path.
            MsgBox("Invalid MelviZa software path !" + ControlChars.NewLine + "ToolUtility-VAT run from MelviZa folder.", MsgBoxStyle.Critical Or MsgBoxStyle.OkOnly, "Invalid Path")
            End
        End If
        Dim IsMainBool, IsLanBool As Boolean
        IsMainBool = False
        IsLanBool = False
        ' MelviZa.vat is tested first, so a folder holding both marker files counts as MAIN. Any
        ' error leaves the label unchanged.
        Try
            If My.Computer.FileSystem.FileExists(jalroLio.ExePath & "\MelviZa.vat") = True Then
                Label12.Text = "MAIN"
                IsMainBool = True
            ElseIf My.Computer.FileSystem.FileExists(jalroLio.ExePath & "\eVAT2008.exe") = True Then
                Label12.Text = "LAN"
                IsLanBool = True
                ' The download button is made visible only for the LAN case.
                btnDnwlldLan.Visible = True
            Else
                Label12.Text = "???"
            End If
        Catch ex As Exception

        End Try
        lblLanFilePath.Text = LanFilePath
        ' For example, LanFilePath "D:\MelviZa" gives "D:\MelviZa\SOFTFILE".
        ExeBackPath = LanFilePath & "\SOFTFILE"
        jalroLio.WordPath = "Explorer"
        BackUpFlName = "EDataBackup.zip"
        RegForm = jalroLio.ExePath & "\REGINFO.txt"
        UnRegForm = jalroLio.ExePath & "\UnRegForm.html"
        ' The caption chosen depends on whether the Access interop DLL sits beside the
        ' executable.
        If My.Computer.FileSystem.FileExists(jalroLio.ExePath & "\Microsoft.Office.Interop.Access.dll") = True Then
            BtnOffCampact.Text = "Alt+F3" & ControlChars.NewLine & "Off Compact" & ControlChars.NewLine & "Feature"
        Else
            BtnOffCampact.Text = "Alt+F3" & ControlChars.NewLine & "On Compact" & ControlChars.NewLine & "Feature"
        End If
        ' The button is hidden when its executable is absent, which also disables its Alt+L
        ' shortcut.
        If My.Computer.FileSystem.FileExists(jalroLio.ExePath & "\LiveCare.exe") = False Then
            btnLiveCare.Visible = False
        End If
        BtnRem.Focus()
    End Sub

    ''' <summary>
    ''' With True, shows the progress panel and hides the default panel; with False, does the
    ''' reverse. Both ways the bar returns to zero and GetMaxPrcVal is cleared.
    ''' </summary>
    Public Sub WorkPrc(ByVal VisVal As Boolean)
        GetMaxPrcVal = False
        pnlDefault.Visible = Not VisVal
        pnlProgBar.Visible = VisVal
        PrgBar.Value = 0
        ' The work runs inside the click handler on the UI thread, so an explicit Refresh is
        ' needed to paint the progress panel before the loop starts.
        If VisVal = True Then pnlProgBar.Refresh()
    End Sub

    Private Sub BtnRem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnRem.Click
        ' Only Yes proceeds; No and Cancel both leave the files untouched.
        If MsgBox("Would you ike to REMOVE All Updates Temporary Files ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            WorkPrc(True)
            If RemTxtFiles(LanFilePath) = True Then
                ' The Clr*.Txt pass runs only if the first pass succeeded, and its own result is
                ' ignored.
                RemTxtFiles(LanFilePath, "Clr*.Txt")
                MsgBox("All update Text files are Remove !", MsgBoxStyle.Information, "Remove Update Files")
            Else
                MsgBox("Problem in Removing Update Files !" & vbCrLf & "Check the Path of MelviZa !" & vbCrLf & "or All files of update is already removed !", MsgBoxStyle.Information, "Remove Update Files")
            End If
            WorkPrc(False)
        End If
    End Sub

    ''' <summary>
    ''' Searches FilePathStr and all its subfolders for SearchFile, by default "*upd*.txt", and
    ''' deletes each match. A file that cannot be deleted is skipped silently, so True means the
    ''' search itself worked. False is returned only when listing the folder throws, for example for
    ''' a missing path.
    ''' </summary>
    Private Function RemTxtFiles(ByVal FilePathStr As String, Optional ByVal SearchFile As String = "*upd*.txt") As Boolean
        Try
            Dim TxtFiles() As FileInfo
            TxtFiles = My.Computer.FileSystem.GetDirectoryInfo(FilePathStr).GetFiles(SearchFile, SearchOption.AllDirectories)
            ' A ProgressBar maximum of zero is avoided: with no matches the maximum is 100, and
            ' the later check fills the bar. For example, 0 files gives maximum 100, value 0, then
            ' value 100.
            PrgBar.Maximum = IIf(TxtFiles.Length = 0, 100, TxtFiles.Length)
            For I As Integer = 0 To TxtFiles.Length - 1
                Try
                    Label4.Text = TxtFiles(I).FullName
                    Label4.Refresh()
                    My.Computer.FileSystem.DeleteFile(TxtFiles(I).FullName)
                    ' The bar advances only after a successful delete. If all of 3 deletions fail,
                    ' the value stays 0 and is then set to the maximum of 3.
                    PrgBar.Value += 1
                Catch
                End Try
            Next
            If PrgBar.Value = 0 Then PrgBar.Value = PrgBar.Maximum
        Catch
            Return False
        End Try
        Return True
    End Function

    Private Sub BtnRemRdOnly_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnRemRdOnly.Click
        If MsgBox("Would you like to change readonly status of file as a Normal ?", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
            WorkPrc(True)
            ReadOnlyFiles(LanFilePath)
            MsgBox("Readonly Status of All files are Changed !", MsgBoxStyle.Information, "Readonly Files Status Change")
            WorkPrc(False)
        End If
    End Sub

    ''' <summary>
    ''' Clears the read-only flag on the files in every subfolder of FilePathStr, found recursively.
    ''' Files lying directly in FilePathStr are not visited, because GetFiles is called only for the
    ''' listed subfolders.
    ''' </summary>
    Public Sub ReadOnlyFiles(ByVal FilePathStr As String)
        Try
            Dim FileCom() As DirectoryInfo, FileTypeCom() As FileInfo
            FileCom = My.Computer.FileSystem.GetDirectoryInfo(FilePathStr).GetDirectories("*", SearchOption.AllDirectories)
            PrgBar.Value = 0
            ' The maximum starts at the folder count and grows by each folder's file count, giving
            ' one step per folder plus one per file. For example, two folders holding 3 and 0
            ' files give a maximum of 2, then 5, and a final value of 5.
            PrgBar.Maximum = IIf(FileCom.Length = 0, 100, FileCom.Length)
            For I As Integer = 0 To FileCom.Length - 1
                FileTypeCom = My.Computer.FileSystem.GetDirectoryInfo(FileCom(I).FullName).GetFiles
                PrgBar.Maximum += FileTypeCom.Length
                For J As Integer = 0 To FileTypeCom.Length - 1
                    Try
                        Label4.Text = FileTypeCom(J).FullName
                        Label4.Refresh()
                        FileTypeCom(J).IsReadOnly = False
                        ' Assigning Archive alone replaces every other attribute, so hidden and
                        ' system flags are cleared along with read-only.
                        FileTypeCom(J).Attributes = FileAttributes.Archive
                        PrgBar.Value += 1
                    Catch
                    End Try
                Next
                PrgBar.Value += 1
            Next
            If PrgBar.Value = 0 Then PrgBar.Value = PrgBar.Maximum
        Catch
            ' A failure while listing folders stops the whole walk and shows the error; per-file
            ' failures are skipped.
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the path panel pre-filled with LanFilePath and records SETCOMPACTMDB in SelType for
    ''' the OK step.
    ''' </summary>
    Private Sub BtnCompcDB_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCompcDB.Click
        SelType = SETCOMPACTMDB
        Panel1.Enabled = False
        PnlPath.Visible = True
        PnlPath.BringToFront()
        BtnOk.Visible = True
        BtnOk.BringToFront()
        BtnBack.Visible = True
        BtnBack.BringToFront()
        TxtPath.Text = LanFilePath
        RdAll.Focus()
    End Sub

    ''' <summary>
    ''' A blank path returns silently, and a path without a Data subfolder only shows a message. A
    ''' single Access Application instance is shared by every CompactDataBase call and quit at the
    ''' end.
    ''' </summary>
    Private Sub CompactMelviZa()
        If TxtPath.Text.Trim <> "" Then
            If My.Computer.FileSystem.DirectoryExists(TxtPath.Text & "\Data") Then
                Dim DirArr() As String
                Dim DirFInfo() As System.IO.DirectoryInfo
                PnlPath.Visible = False
                WorkPrc(True)
                Dim DataPath As String = TxtPath.Text & "\Data"
                ' These fixed master databases are compacted directly from the Data folder, one
                ' progress step each.
                Dim MdbfilenamesArr() As String = {"Masters.Mdb", "Notification.mdb", "Setup.mdb", "bank_master.mdb", "city_master.mdb", "FileMaster.mdb", "lettermaster.mdb", "application.mdb"}
                DirArr = {"assesses.mdb", "commodity_master.mdb"}
                Dim FileFolderArr() As String = {"Assesses_Master.mdb"}
                Label4.Text = "MASTERS"
                PrgBar.Value = 0
                PrgBar.Maximum = MdbfilenamesArr.Length
                Dim AcsAcsp As New Microsoft.Office.Interop.Access.Application
                For I As Integer = 0 To MdbfilenamesArr.Length - 1
                    Try
                        CompactDataBase(DataPath, MdbfilenamesArr(I), AcsAcsp, I + 1)
                        PrgBar.Value += 1
                    Catch
                    End Try
                Next
                ' When RdAll is checked, each YArr name that exists as a Data subfolder gets its
                ' two databases compacted. Then Assesses_Master.mdb is compacted inside each of
                ' that folder's own subfolders.
                If RdAll.Checked = True Then
                    For I As Integer = 0 To YArr.Length - 1
                        Try
                            If My.Computer.FileSystem.DirectoryExists(DataPath & "\" & YArr(I)) = True Then
                                Label4.Text = DataPath & "\" & YArr(I)
                                Label4.Refresh()
                                DirFInfo = My.Computer.FileSystem.GetDirectoryInfo(TxtPath.Text & "\Data\" & YArr(I)).GetDirectories
                                PrgBar.Value = 0
                                ' The bar restarts for each YArr folder. For example, a folder
                                ' with 5 subfolders gives a maximum of 2 + 5 = 7.
                                PrgBar.Maximum = DirArr.Length + DirFInfo.Length
                                For J As Integer = 0 To DirArr.Length - 1
                                    Try
                                        CompactDataBase(DataPath & "\" & YArr(I), DirArr(J), AcsAcsp, J + 1)
                                        PrgBar.Value += 1
                                    Catch
                                    End Try
                                Next
                                For J As Integer = 0 To DirFInfo.Length - 1
                                    Label4.Text = DirFInfo(J).FullName
                                    Label4.Refresh()
                                    For K As Integer = 0 To FileFolderArr.Length - 1
                                        Try
                                            CompactDataBase(DataPath & "\" & YArr(I) & "\" & DirFInfo(J).Name, FileFolderArr(K), AcsAcsp, K + 1)
                                        Catch
                                        End Try
                                    Next
                                    ' The subfolder step is counted even when compacting its
                                    ' database threw.
                                    PrgBar.Value += 1
                                Next
                            End If
                        Catch
                        End Try
                    Next
                End If
                Try
                    ' acQuitSaveNone closes the shared Access instance without saving anything
                    ' open in it.
                    If Not IsNothing(AcsAcsp) Then AcsAcsp.Quit(Microsoft.Office.Interop.Access.AcQuitOption.acQuitSaveNone)
                Catch
                End Try
                MsgBox("Database Compress is done successfully !", MsgBoxStyle.Information, "Compress database")
                WorkPrc(False)
            Else
                MsgBox("Please Check Software Path !", MsgBoxStyle.Information, "Wrong Software path")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Reuses RemTxtFiles with the pattern Compact*.txt, searching under LanFilePath rather than
    ''' the typed path.
    ''' </summary>
    Private Sub RemCompactMelviZa()
        WorkPrc(True)
        If RemTxtFiles(LanFilePath, "Compact*.txt") = True Then
            MsgBox("All Compact Temparary Text files are Remove !", MsgBoxStyle.Information, "Remove Compact Temparary Files")
        Else
            MsgBox("Problem in Removing Compact Temparary Files !" & vbCrLf & "Check the Path of MelviZa !" & vbCrLf & "or All files of update is already removed !", MsgBoxStyle.Information, "Remove Update Files")
        End If
        WorkPrc(False)
    End Sub

    ''' <summary>
    ''' Opens the date-format panel, records SETDATEFORMAT and shows the current user's short date
    ''' format from the registry in the combo. Any error is swallowed, and the combo still gets
    ''' focus.
    ''' </summary>
    Private Sub BtnSetDate_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnSetDate.Click
        Try
            SelType = SETDATEFORMAT
            PnlDateFrmt.Visible = True
            PnlDateFrmt.BringToFront()
            Panel1.Enabled = False
            BtnOk.Visible = True
            BtnOk.BringToFront()
            BtnBack.Visible = True
            BtnBack.BringToFront()
            ' Clearing the selection first lets the Text assignment show the registry value even
            ' when it matches no list item.
            CmbDtFrmt.SelectedIndex = -1
            CmbDtFrmt.Text = Microsoft.Win32.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "")
        Catch
        End Try
        CmbDtFrmt.Focus()
    End Sub

End Class
