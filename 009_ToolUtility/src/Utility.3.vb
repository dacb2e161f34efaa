Imports System.IO
Imports System.Data.OleDb
Imports ToolUtility.Tool
Imports myTOOL.melraRel.VellenoDialogBoxes
Imports myTOOL.melraRel.VellenoMessageBox
Imports ToolUtility.SetupInfo

Partial Public Class Utility
    Inherits System.Windows.Forms.Form

    Private Sub SetDtFrmt()
        Me.PnlDateFrmt.Visible = False
        Try
            Microsoft.Win32.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", CmbDtFrmt.Text)
            MsgBox("Date Format is set as system date format !", MsgBoxStyle.Information, "Set System Date Format")
        Catch
        End Try
    End Sub

    '8. Database Compact Functionality

    ''' <summary>
    ''' Compact and Repaire the MDB file.
    ''' </summary>
    ''' <param name="MDBPath">Selected MDB file Path</param>
    ''' <param name="MDBFlName">Selected MDB file Name.</param>
    ''' <param name="CompactObj">Access Application Object</param>
    ''' <param name="CmpcFlNo">Compact Based MDB file Suffix No.</param>
    ''' <returns>Boolean value of Function</returns>
    ''' <remarks>File Compact based on .txt file</remarks>
    Public Function CompactDataBase(ByVal MDBPath As String, ByVal MDBFlName As String, ByRef CompactObj As Microsoft.Office.Interop.Access.Application, Optional ByVal CmpcFlNo As Integer = -1) As Boolean
        Dim MDBFile As String
        MDBFile = "\Compact" & IIf(CmpcFlNo = -1, "", CmpcFlNo) & ".txt"
        If My.Computer.FileSystem.FileExists(MDBPath & MDBFile) = False Then
            Dim DbFlNm As String = MDBPath & "\Tmp.MDB"
            Dim DbFlNmPath As String = MDBPath & "\" & MDBFlName
            Try
                If My.Computer.FileSystem.FileExists(DbFlNm) = True Then
                    My.Computer.FileSystem.DeleteFile(DbFlNm)
                End If
            Catch
            End Try
            Try
                My.Computer.FileSystem.GetFileInfo(DbFlNmPath).IsReadOnly = False
                CompactObj.CompactRepair(DbFlNmPath, DbFlNm, False)
            Catch
            End Try
            Try
                If My.Computer.FileSystem.FileExists(DbFlNm) = True Then
                    ' The fourth argument is the default; Mono's three-argument form looks for a folder.
                    My.Computer.FileSystem.DeleteFile(DbFlNmPath, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.SendToRecycleBin, FileIO.UICancelOption.ThrowException)
                    My.Computer.FileSystem.RenameFile(DbFlNm, MDBFlName)
                    My.Computer.FileSystem.WriteAllText(MDBPath & MDBFile, "DATA COMPACTED SUCCESSFULLY ...", False)
                End If
            Catch
            End Try
        End If
    End Function

    Private Sub BtnOk_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOk.Click
        Select Case SelType
            Case SETCOMPACTMDB
                If RdCompact.Checked = True Then
                    RemCompactMelviZa()
                Else
                    CompactMelviZa()
                End If
            Case SETDATEFORMAT
                SetDtFrmt()
        End Select
        BtnBack_Click(sender, e)
    End Sub

    Private Sub BtnBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBack.Click
        BtnOk.Visible = False
        BtnBack.Visible = False
        Me.Panel1.Enabled = True
        Select Case SelType
            Case SETCOMPACTMDB
                PnlPath.Visible = False
                BtnCompcDB.Focus()
            Case SETDATEFORMAT
                PnlDateFrmt.Visible = False
                BtnSetDate.Focus()
            Case COMPUTERINFO
                PnlCompInfo.Visible = False
                BtnCompDet.Focus()
            Case Else
                Call BtnClose_Click(sender, e)
        End Select
        SelType = 0
    End Sub

    Function GetServNm(ByVal PathStr As String) As String
        Dim RetPath As String = ""
        Dim ServNm As String = ""
        If PathStr.Substring(0, 2) = "\\" Then
            Dim ColonIdx As Integer = PathStr.IndexOf("\", 3) + 2
            Dim SlagIdx As Integer = PathStr.IndexOf("\", ColonIdx) + 1 - ColonIdx
            ServNm = Mid(PathStr, ColonIdx, SlagIdx)
        ElseIf PathStr.Substring(1, 2) = ":\" Then
            Dim ColonIdx As Integer = PathStr.IndexOf(":\", 0)
            ServNm = Mid(PathStr, 1, ColonIdx)
        Else
            ' A path with no drive letter (this system's): the drive that holds it.
            ServNm = My.Computer.FileSystem.GetDriveInfo(PathStr).Name
        End If

        RetPath = My.Computer.FileSystem.GetDriveInfo(ServNm).Name
        Dim DrCnt As String = My.Computer.FileSystem.GetDriveInfo(RetPath).VolumeLabel

        If DrCnt <> "" Then
            If ServNm.IndexOf(":\") = -1 Then
                ServNm = ServNm.Replace(Mid(RetPath, 1, 1), DrCnt & " (" & Mid(RetPath, 1, 1) & ")")
            Else
                ServNm = ServNm.Replace(RetPath, DrCnt & " (" & Mid(RetPath, 1, 1) & ")")
            End If
        End If

        GetServNm = ServNm

    End Function

    Private Sub BtnCompDet_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCompDet.Click
        SelType = COMPUTERINFO
        Try
            If My.Computer.Network.IsAvailable Then TxtSoftPath.Text = "\\" & My.Computer.Name & "\" & GetServNm(My.Application.Info.DirectoryPath) & "\" & Mid(My.Application.Info.DirectoryPath, Len(Path.GetPathRoot(My.Application.Info.DirectoryPath)) + 1, Len(My.Application.Info.DirectoryPath)) Else TxtSoftPath.Text = My.Application.Info.DirectoryPath
            TxtCompNm.Text = My.Computer.Name : TxtUsrNm.Text = My.User.Name.Substring(My.User.Name.LastIndexOf("\") + 1)
            TxtOsNm.Text = My.Computer.Info.OSFullName

            Dim DirServStr As String = My.Computer.FileSystem.GetDriveInfo(My.Application.Info.DirectoryPath).Name
            TxtAvlSpc.Text = My.Computer.FileSystem.GetDriveInfo(DirServStr).AvailableFreeSpace
            PnlCompInfo.Visible = True : PnlCompInfo.BringToFront() : Me.Panel1.Enabled = False : BtnBack.Visible = True
        Catch

        End Try
    End Sub

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        If My.Application.CommandLineArgs.Count = 0 Then
            If MsgBox("WOULD YOU LIKE TO START MELVIZA SOFTWARE ?", MsgBoxStyle.Question + MsgBoxStyle.OkCancel + MsgBoxStyle.AbortRetryIgnore, Nothing) = MsgBoxResult.Yes Then Shell(ExePath & "\eVAT2008.exe", 1)
        End If
        Me.Close()
    End Sub

    Private Sub BtnRectify_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRectify.Click
        Dim VATDB As MyDatabase : VATDB = New MyDatabase
        Dim ErrMessg As String = ""
        Dim NoErrMessg As String = ""

        Me.PnlPath.Visible = False : WorkPrc(True)
        Dim idx As Integer = 0
        Try
            Dim TblArr() As String = New String() {"Assesses", "DISPATCH", "FileDet", "macros", "paiddet", "TDSCERT", "WRKCONT"}
            Dim VarArr As Object = New String() {"amt204", "AnnxComm", "anx", "anx3", "Assesses_master", "Audit", _
                                "AuditAnnx", "AuditCmlt", "AuditComm", "AuditGoods", _
                                "BankAccts", "Branches", "challan", "commodities", _
                                "ContStover", "CstAppdx", "CSTAppl", "CSTChallan", "CSTDet", "customer", "detsp", "Employer", _
                                "F202_1", "F203", "F204", "general1", "godown", "info", "manager", "nature", _
                                "otherinfo", "Owner", "part1", "part2", "part3", "part4", "part5", "part6", "Partners", "perc201", "perc202", "permite", _
                                "production_capacity", "production_master", "purch213", "purchase", "purchase_comm", "ret212", "ret3B", "sale213", "sales", "sales_comm", "stock", "sturnover", "supplier"}
            Dim strFlPth As String = ""

            For stridx As Integer = 0 To YArr.Length - 1
                PrgBar.Value = 0 : PrgBar.Maximum = TblArr.Length
                strFlPth = LanFilePath & "\DATA\" & YArr(stridx)
                If My.Computer.FileSystem.DirectoryExists(strFlPth) Then
                    Try
                        If My.Computer.FileSystem.FileExists(strFlPth & "\assesses.mdb") = True Then
                            Label4.Text = "VAT - " & strFlPth & "\assesses.mdb" : Label4.Refresh()
                            VATDB.OpenConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & strFlPth & "\assesses.mdb;")
                            Try
                                For idx = 0 To TblArr.Length - 1
                                    Call UpdtDBNullField(VATDB.Con, TblArr(idx), False)
                                Next idx
                            Catch
                                NoErrMessg = NoErrMessg & Label4.Text.PadRight(20) & Err.Description & vbCrLf
                            End Try
                            VATDB.CloseConnection(VATDB)

                            Try
                                Dim Drs As Object = My.Computer.FileSystem.GetDirectories(strFlPth)
                                PrgBar.Value = 0 : PrgBar.Maximum = Drs.count
                                Dim pqr As Integer = 0
                                For pqr = 0 To Drs.Count - 1
                                    If My.Computer.FileSystem.FileExists(Drs(pqr) & "\Assesses_master.mdb") = True Then
                                        Label4.Text = "VAT Party - " & Drs(pqr) & "\Assesses_master.mdb" : Label4.Refresh()
                                        VATDB.OpenConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Drs(pqr) & "\Assesses_master.mdb;")
                                        For idx = 0 To VarArr.Length - 1
                                            Try
                                                Call UpdtDBNullField(VATDB.Con, VarArr(idx), False)
                                            Catch
                                            End Try
                                        Next
                                        VATDB.CloseConnection(VATDB)
                                    End If
                                    PrgBar.Value += 1 : Me.PrgBar.Refresh()
                                Next pqr
                            Catch
                                NoErrMessg = NoErrMessg & Label4.Text.PadRight(20) & Err.Description & vbCrLf
                            End Try
                            PrgBar.Value += 1 : Me.PrgBar.Refresh()
                        Else
                            PrgBar.Value += TblArr.Length : Me.PrgBar.Refresh()
                        End If
                    Catch
                        NoErrMessg = NoErrMessg & Label4.Text.PadRight(20) & Err.Description & vbCrLf
                    End Try
                Else
                    PrgBar.Value = PrgBar.Maximum
                End If
            Next stridx
        Catch
            NoErrMessg = NoErrMessg & Label4.Text.PadRight(20) & Err.Description & vbCrLf
        End Try
        Try
            If My.Computer.FileSystem.FileExists(LanFilePath & "\ERR099.TXT") Then My.Computer.FileSystem.DeleteFile(LanFilePath & "\ERR099.TXT")
            If NoErrMessg.Trim <> "" Then
                File.WriteAllText(LanFilePath & "\ERR099.TXT", NoErrMessg)
            End If
        Catch
        End Try
        MsgBox("Data Rectified successfully ...", MsgBoxStyle.Information, Nothing)
        WorkPrc(False)
    End Sub

    Private Sub BtnNetFram_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnNetFram.Click
        Try
            If My.Computer.FileSystem.FileExists(LanFilePath & "\Dotnetfx.exe") Then
                Shell(LanFilePath & "\Dotnetfx.exe", 1)
            Else
                If MsgBox(".Net Framework file not available" & vbCrLf & _
                          "Please check : '" & LanFilePath & "\Dotnetfx.exe'" & " File" & vbCrLf & vbCrLf & _
                          "Would you like to Download ?" & vbCrLf & _
                          "(Start Internet Connection and Press 'Yes')", MsgBoxStyle.YesNoCancel) = MsgBoxResult.Yes Then
                    DownLoadFileFunc("Dotnetfx.exe")
                    If My.Computer.FileSystem.FileExists(LanFilePath & "\Dotnetfx.exe") Then
                        Shell(LanFilePath & "\dotnetfx.exe", 1)
                    Else
                        MsgBox("Download failed ! Try Again")
                    End If
                End If
            End If
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub

    Private Sub DownLoadFileFunc(ByVal DnLoadFile As String, Optional ByVal IsLabel As Boolean = True)
        Dim WebUpdate As Boolean = False
        Try
            If IsLabel Then Label47.Text = "Download Process Continue ..." & vbCrLf & "Please wait till completion !" : Label47.Visible = True
            If My.Computer.FileSystem.FileExists(ExePath & "\" & DnLoadFile) Then My.Computer.FileSystem.DeleteFile(ExePath & "\" & DnLoadFile)
            My.Computer.Network.DownloadFile("http://www.updates.example/WUPDATE/" & DnLoadFile, ExePath & "\" & DnLoadFile, "", "", True, 1000000, True)
            If My.Computer.FileSystem.FileExists(ExePath & "\" & DnLoadFile) Then
                If My.Computer.FileSystem.GetFileInfo(ExePath & "\" & DnLoadFile).Length > 0 Then
                    WebUpdate = True
                    If IsLabel Then Label47.Text = "File Downloaded Successfully !" & vbCrLf & "Downloaded Update file is available at " & ExePath & "\" & DnLoadFile
                End If
            End If
        Catch

        End Try
        If Not WebUpdate Then Label47.Text = "Download failed ! Check your Internet Connection ! " & vbCrLf & Err.Description
    End Sub

    Private Sub btnDownload_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDownload.Click
        Me.Label11.Refresh()
        Me.pnlDwnld.BringToFront() : Me.pnlDwnld.Visible = True : Me.pnlDefault.Visible = False
        Me.btnDwnldZip.Focus()
    End Sub

    Private Sub btnDwnldZip_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDwnldZip.Click
        DownLoadFileFunc("eVATUpdate.exe")
        If My.Computer.FileSystem.FileExists(ExePath & "\eVATUpdate.exe") = True Then
            If MsgBox("Would you like to MelviZa update ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Shell(ExePath & "\eVATUpdate.exe", 1)
                Catch
                End Try
            End If
        End If
    End Sub

    Private Sub btnDnwlldLan_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnDnwlldLan.Click
        DownLoadFileFunc("eVatLANUpdate.exe")
        If My.Computer.FileSystem.FileExists(ExePath & "\eVatLANUpdate.exe") = True Then
            If MsgBox("Would you like to MelviZa LAN update ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Try
                    Shell(ExePath & "\eVatLANUpdate.exe", 1)
                Catch
                End Try
            End If
        End If
    End Sub

    Private Sub btndwnldBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btndwnldBack.Click
        Me.pnlDwnld.SendToBack() : Me.pnlDwnld.Visible = False : Me.Label47.Visible = False
        Me.pnlDefault.Visible = True
    End Sub

    Private Sub btnContactBack_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContactBack.Click
        Me.pnlContact.SendToBack() : Me.pnlContact.Visible = False
        Me.pnlDefault.Visible = True
    End Sub

    Private Sub btnContact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnContact.Click
        Me.pnlContact.BringToFront() : Me.pnlContact.Visible = True : Me.pnlDefault.Visible = False
        Me.btnContactBack.Focus()
    End Sub

    Private Sub BtnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
    End Sub

    Private Sub BtnBackup_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnBackup.Click
        Label14.Text = "BACKUP LOCATION" : txtBackPath.Text = LanFilePath & "\eBACKUP"
        BtnTakeBackup.Text = "F10" & vbCrLf & "Backup" : Label15.Visible = False : TxtRestoreLoc.Visible = False : BtnRestoreLoc.Visible = False
        PnlBackup.BringToFront() : PnlBackup.Visible = True : Panel1.Enabled = False : txtBackPath.Focus()
    End Sub

    Private Sub BtnRestore_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnRestore.Click
        Label14.Text = "BACKUP LOCATION FOR RESTORE" : txtBackPath.Text = LanFilePath & "\eBACKUP"
        BtnTakeBackup.Text = "F10" & vbCrLf & "Restore" : TxtRestoreLoc.Text = LanFilePath : Label15.Visible = True : TxtRestoreLoc.Visible = True : BtnRestoreLoc.Visible = True
        PnlBackup.BringToFront() : PnlBackup.Visible = True : Panel1.Enabled = False : txtBackPath.Focus()
    End Sub

    Private Sub BtnOffCampact_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOffCampact.Click
        Try
            If My.Computer.FileSystem.FileExists(ExePath & "\Microsoft.Office.Interop.Access.dll") = True Then
                My.Computer.FileSystem.RenameFile(ExePath & "\Microsoft.Office.Interop.Access.dll", "Microsoft.Office.Interop.Access1.dll")
                MsgBox("Compact feature is Now Disabled ... !", MsgBoxStyle.Information, Nothing)
                BtnOffCampact.Text = "Alt+F3" & vbCrLf & "On Compact" & vbCrLf & "Feature"
            ElseIf My.Computer.FileSystem.FileExists(ExePath & "\Microsoft.Office.Interop.Access1.dll") = True Then
                If MsgBox("Compact feature is already disabled ... !" & vbCrLf & vbCrLf & "Would you like Enable Compact feature ? ", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2, Nothing) = MsgBoxResult.Yes Then
                    My.Computer.FileSystem.RenameFile(ExePath & "\Microsoft.Office.Interop.Access1.dll", "Microsoft.Office.Interop.Access.dll")
                    MsgBox("Compact feature is Now Enabled ... !", MsgBoxStyle.Information, Nothing)
                    BtnOffCampact.Text = "Alt+F3" & vbCrLf & "Off Compact" & vbCrLf & "Feature"
                End If
            Else
                CopyFileTo(ExeBackPath & "\Microsoft.Office.Interop.Access.dll", ExePath & "\Microsoft.Office.Interop.Access.dll", True, True, True)
                BtnOffCampact.Text = "Alt+F3" & vbCrLf & "Off Compact" & vbCrLf & "Feature"
            End If
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical, Nothing)
        End Try
    End Sub

End Class
