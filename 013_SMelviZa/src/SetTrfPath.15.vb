' Prepares year data under the path in TxtEVatPath. It picks a year from the check boxes to get
' the next assessee id, empties a year's assessee table and its subfolders, seeds the year's
' commodity master with fixed rate rows, and copies the Data folder into rotating backup folders.
' Form-level objects are shared between methods: AssYrCn is reused by re-setting its connection
' string, and the mcom objects that ComDefault builds are what AddComtoMaster runs its inserts on.
' Chk4InsRec caches answers in three index-aligned lists that SetChkDateArr fills.
Imports System.Data.OleDb
Imports System.Math
Imports System.Data.Odbc

Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Opens the selected year's Assesses.mdb on its own connection and returns GetNextId for the
    ''' id column of Assesses. If no year box is checked, the year stays 2010.
    ''' </summary>
    Function GetNewIdFromSel() As Integer
        Dim AssTyCn As OleDbConnection
        GetNewIdFromSel = 1
        Dim YearNo As Integer = 2010

        ' Checking all four boxes gives 2008, the same as the next branch. Otherwise the earliest
        ' checked year wins; for example, 2009 and 2011 checked gives 2009.
        If Chk2008.Checked And Chk2009.Checked And Chk2010.Checked And chk2011.Checked Then
            YearNo = 2008
        ElseIf Chk2008.Checked Then
            YearNo = 2008
        ElseIf Chk2009.Checked Then
            YearNo = 2009
        ElseIf Chk2010.Checked Then
            YearNo = 2010
        ElseIf chk2011.Checked Then
            YearNo = 2011
        End If


        ' The shared year connection is closed first, whichever file it last held.
        If AssYrCn.State = ConnectionState.Open Then AssYrCn.Close()

        AssTyCn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + TxtEVatPath.Text + "\Data\" & YearNo & "\Assesses.mdb")
        AssTyCn.Open()
        GetNewIdFromSel = GetNextId(AssTyCn, "Assesses", "id")
        AssTyCn.Close()
    End Function
    ''' <summary>
    ''' Acts only when the year's Assesses.mdb exists and ChkRemData is checked. It deletes every
    ''' row in Assesses and then every subfolder of the year folder. Files lying directly in that
    ''' folder stay. AssYrCn must be closed on entry, because OleDbConnection rejects a new
    ''' ConnectionString while it is open.
    ''' </summary>
    Sub DeleteYearList(ByVal YearVal)
        If My.Computer.FileSystem.FileExists(TxtEVatPath.Text + "\Data\" & YearVal & "\Assesses.mdb") Then
            Dim mypath
            Dim myi As Integer
            If ChkRemData.Checked = True Then
                AssYrCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + TxtEVatPath.Text + "\Data\" & YearVal & "\Assesses.mdb"
                AssYrCn.Open()
                DBQuery(AssYrCn, "Delete * from Assesses", True)
                If My.Computer.FileSystem.DirectoryExists(TxtEVatPath.Text + "\DATA\" & YearVal) Then
                    Try
                        mypath = My.Computer.FileSystem.GetDirectories(TxtEVatPath.Text + "\DATA\" & YearVal)
                        ' The Try wraps the whole loop, so the first folder that fails to delete
                        ' silently ends the loop and leaves later folders in place.
                        For myi = 0 To mypath.Count - 1
                            IO.Directory.Delete(mypath(myi), True)
                        Next
                    Catch ex As Exception
                    End Try
                End If
                AssYrCn.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' The dialog result isn't checked, so the text box takes whatever SelectedPath holds after the
    ''' dialog closes, even on cancel.
    ''' </summary>
    Private Sub BtnSatVatBrw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSatVatBrw.Click
        FolderBrowserDialog1.ShowDialog()
        TxtSatVatPath.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub BtnEVatBrw_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEVatBrw.Click
        FolderBrowserDialog1.ShowDialog()
        TxtEVatPath.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    ''' <summary>
    ''' Copies the eSupport template into the year folder when commodity_master.mdb is missing
    ''' there. It then loads the table through a BindingSource and inserts any of the ids 4987 to
    ''' 5000 that are absent. A connection failure is only reported by message boxes, and the rest
    ''' of the method still runs.
    ''' </summary>
    Sub ComDefault(ByVal YearVal As Integer)
        Dim myi, myp As Integer
        If My.Computer.FileSystem.FileExists(TxtEVatPath.Text + "\Data\" & YearVal & "\commodity_master.mdb") = False Then
            My.Computer.FileSystem.CopyFile(TxtEVatPath.Text + "\eSupport\comm2008.mdb", TxtEVatPath.Text + "\Data\" & YearVal & "\commodity_master.mdb")
        End If

        Try
            mcomcn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
            TxtEVatPath.Text & "\Data\" & YearVal & "\commodity_master.mdb"
            mcomcn.Open()
            mcomcmd = New OleDbCommand()
            mcomda = New OleDbDataAdapter()
            mcomds = New DataSet()
            mcombi = New BindingSource()
            mcomcmd.Connection = mcomcn
            mcomcmd.CommandText = "select * from commodity_master"
            mcomcmd.ExecuteNonQuery()
            mcomda.SelectCommand = mcomcmd
            mcomda.Fill(mcomds, "commodity_master")
            mcombi.DataSource = mcomds
            mcombi.DataMember = "commodity_master"
        Catch
            MsgBox(Err.Description)
            MsgBox("Commodity Master Connection Error !")
        End Try

        Try
            ' These are fourteen ids. Find returns -1 when no row has that comid, and only then is
            ' the row added. Rows added during the loop aren't in the loaded DataSet, which was
            ' filled once before the loop.
            For myi = 4987 To 5000
                mcombi.MoveFirst()
                myp = mcombi.Find("comid", myi)
                If myp = -1 Then
                    ' Relies on mcomcmd still being attached to the open mcomcn set up above.
                    AddComtoMaster(myi)
                End If
            Next
        Catch ex As Exception
        End Try

        mcomcmd.Dispose()
        mcomda.Dispose()
        mcomds.Dispose()
        mcombi.Dispose()
        mcomcn.Dispose()
        mcomcn.Close()
    End Sub

    ''' <summary>
    ''' Each id maps to one fixed row. 4987 is tax free, with rate 0, type 'TF' and last value 1.
    ''' The others carry their rate, type 'TAX' and last value 2; for example, 4990 inserts rate
    ''' 12.5. Only 4987 to 5000 have a case, so for any other id the command's existing text runs
    ''' again. Errors such as a duplicate key are swallowed.
    ''' </summary>
    Sub AddComtoMaster(ByVal comnewid As Integer)
        Try
            Select Case comnewid
                Case 4987
                    ' The VALUES list is positional, so it has to match the table's column order.
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','TAX FREE COMMODITY',0,'TF', 1)"
                Case 4988       ' 1%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','1% COMMODITY',1,'TAX', 2)"
                Case 4989       ' 4%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','4% COMMODITY',4,'TAX', 2)"
                Case 4990       ' 12.5%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','12.5% COMMODITY',12.5,'TAX', 2)"
                Case 4991       ' 13%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','13% COMMODITY',13,'TAX', 2)"
                Case 4992       ' 15%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','15% COMMODITY',15,'TAX', 2)"
                Case 4993       ' 16%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','16% COMMODITY',16,'TAX', 2)"
                Case 4994       ' 20%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','20% COMMODITY',20,'TAX', 2)"
                Case 4995       ' 24%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','24% COMMODITY',24,'TAX', 2)"
                Case 4996       ' 25%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','25% COMMODITY',25,'TAX', 2)"
                Case 4997       ' 26%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','26% COMMODITY',26,'TAX', 2)"
                Case 4998       ' 30%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','30% COMMODITY',30,'TAX', 2)"
                Case 4999       ' 38%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','38% COMMODITY',38,'TAX', 2)"
                Case 5000       ' 60%Div
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','60% COMMODITY',60,'TAX', 2)"
            End Select
            mcomcmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Copies TxtEVatPath\Data into the first missing TrfBackUp1 to TrfBackUp5 folder beside the
    ''' executable. For example, if 1 and 2 exist, the copy goes to TrfBackUp3. If all five exist,
    ''' slot 1 is emptied and reused. Failures are appended to ErrStr as a line padded to 100
    ''' characters.
    ''' </summary>
    Sub TakeBackup()
        Dim i As Integer
        Dim BackDID As String
        Dim BackCreate As Boolean
        If ChkBackup.Checked = True Then
            LblBackup.Visible = True
            ' Refresh paints the label now, because the copy below blocks the UI thread.
            LblBackup.Refresh()
            BackCreate = False
            BackDID = ""
            Try
                For i = 1 To 5
                    BackDID = My.Application.Info.DirectoryPath + "\TrfBackUp" & i
                    If My.Computer.FileSystem.DirectoryExists(BackDID) = False Then
                        BackCreate = True
                        Exit For
                    End If
                Next
                ' A For loop that runs to the end without Exit For leaves i at 6, so it is reset
                ' to slot 1.
                If BackCreate = False Then
                    i = 1
                End If
                BackDID = My.Application.Info.DirectoryPath + "\TrfBackUp" & i
                If My.Computer.FileSystem.DirectoryExists(BackDID) = True Then
                    My.Computer.FileSystem.DeleteDirectory(BackDID, FileIO.DeleteDirectoryOption.DeleteAllContents)
                End If
                My.Computer.FileSystem.CopyDirectory(TxtEVatPath.Text + "\Data", BackDID + "\Data", True)
            Catch ex As Exception
                ' Err.Description here still holds the caught exception's message.
                ErrStr = ErrStr + padright(BName.ToString.Trim + " /ASSBACKUP/034/ " + Err.Description, 100, " "c) + LF
            End Try
            LblBackup.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub BtnExt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExt.Click
        Me.Close()
        End
    End Sub

    Private Sub BtnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    ''' <summary>
    ''' Runs SetDbfForUse on each top-level .DBF file in the 2010-11 subfolder of the source path,
    ''' naming a same-named target in its NEWFILES subfolder. The extension test ignores case
    ''' because of ToUpper.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        Dim sPath = TxtSatVatPath.Text + "\2010-11"
        Dim Sarr = My.Computer.FileSystem.GetFiles(sPath, FileIO.SearchOption.SearchTopLevelOnly)
        Dim i As Integer
        Dim fPath As String
        For i = 0 To Sarr.Count - 1
            fPath = Sarr(i).ToString
            If My.Computer.FileSystem.GetFileInfo(fPath).Extension.ToUpper() = ".DBF" Then
                fPath = My.Computer.FileSystem.GetFileInfo(fPath).Name
                SetDbfForUse(sPath & "\" & fPath, sPath & "\NEWFILES\" & fPath, -1)
            End If
        Next

    End Sub

    Private Sub Panel1_VisibleChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Panel1.VisibleChanged
        ' The proceed button is hidden whenever Panel1 is shown, and the reverse.
        BtnPrcd.Visible = Not Panel1.Visible
    End Sub

    ''' <summary>
    ''' Enter and Down move focus forward and Up moves it back, by sending Tab or Shift+Tab. Handled
    ''' stops the key's default action. chk2011 isn't in the Handles list.
    ''' </summary>
    Private Sub TxtEVatPath_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ChkCnfrm.KeyDown, TxtSatVatPath.KeyDown, TxtEVatPath.KeyDown, ChkBackup.KeyDown, ChkRemData.KeyDown, Chk2009.KeyDown, Chk2008.KeyDown, Chk2010.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter, Keys.Down
                e.Handled = True
                SendKeys.Send("{Tab}")
            Case Keys.Up
                e.Handled = True
                SendKeys.Send("+{Tab}")
        End Select
    End Sub

    ''' <summary>
    ''' Appends 13 dd/MM/yyyy strings, with a False in ChkArr and ChkResArr for each, so all three
    ''' lists share indexes. The lists are appended to, not cleared. The unused locals play no part.
    ''' </summary>
    Sub SetChkDateArr(ByVal YearVal As Integer)
        Dim TExcep As String
        TExcep = ""
        Dim LpExecpFlg As Boolean = False


        For i As Integer = 1 To 13
            If i = 13 Then
                ' & binds looser than +, so the year is added first; 2010 gives "31/03/2011".
                ChkDateArr.Add("31/03/" & YearVal + 1)
            Else
                ' Months 1 to 3 fall in the following year. For example, with YearVal 2010, index
                ' 0 is "01/01/2011", index 3 is "01/04/2010" and index 11 is "01/12/2010".
                ChkDateArr.Add("01/" & i.ToString.PadLeft(2, "0"c) & "/" & IIf(i <= 3, YearVal + 1, YearVal))
            End If
            ChkArr.Add(False)
            ChkResArr.Add(False)
        Next
    End Sub


    ''' <summary>
    ''' Decides from the 13th character of CODE whether the record qualifies. Each query looks at
    ''' the 'R' row that shares the first 12 characters. Any code that is neither 'O' nor 'R'
    ''' returns True.
    ''' </summary>
    Function Chk4InsRec(ByVal SrcYearCn As Odbc.OdbcConnection, ByVal SrcPartDr As Odbc.OdbcDataReader, ByVal LumpSumFlg As Boolean, ByVal YearVal As Integer, ByVal ChkFDate As String) As Boolean
        Dim Tqur, SQur, Pqur, PQur2 As String
        Dim ChkIdx As Integer
        Chk4InsRec = True

        ' The lists are filled once, from the first call's YearVal, and later years reuse those
        ' dates.
        If ChkDateArr.Count = 0 Then
            SetChkDateArr(YearVal)
        End If
        ' For 'O' codes the cache is keyed only by ChkFDate, not by CODE. So the first 'O' record
        ' checked for a date fixes the answer for every later one. ChkFDate must match the
        ' zero-padded form exactly, or nothing is cached.
        If Mid(SrcPartDr.Item("CODE").ToString, 13, 1) = "O" Then
            ChkIdx = ChkDateArr.IndexOf(ChkFDate)
            If ChkIdx <> -1 Then
                If ChkArr(ChkIdx) Then
                    Return ChkResArr(ChkIdx)
                End If
            End If
        End If
        Tqur = "Select (TURN_OVER - (EXEMP_51 + EXEMP_52 + BT_MFG + BT_RAW + LABOUR)) from NTURNOV1 where MID(CODE,1,12) = '" & Mid(SrcPartDr.Item("CODE").ToString, 1, 12) & "' AND Mid([CODE],13,1)='R'"
        SQur = "Select Count(*) from NSALE_S1 where MID(CODE,1,12) = '" & Mid(SrcPartDr.Item("CODE").ToString, 1, 12) & "' AND Mid([CODE],13,1)='R'"
        Pqur = "Select (TURNOVER - (EXEMP51 + EXEMP52 + US_115 + BT_RAW + CST_52 + IMPORT + OGS_53 + INT_ST_87 + OS_ST_87 + CST_62)) from NPURCHA1 where MID(CODE,1,12) = '" & Mid(SrcPartDr.Item("CODE").ToString, 1, 12) & "' AND Mid([CODE],13,1)='R'"
        PQur2 = "Select Count(*) from NPur_S1 where MID(CODE,1,12) = '" & Mid(SrcPartDr.Item("CODE").ToString, 1, 12) & "' AND Mid([CODE],13,1)='R'"

        ' The lump-sum variant subtracts only EXEMP_52 from sales turnover and uses gross purchase
        ' turnover.
        If LumpSumFlg = True Then
            Tqur = "Select (TURN_OVER - EXEMP_52) from NTURNOV1 where MID(CODE,1,12) = '" & Mid(SrcPartDr.Item("CODE").ToString, 1, 12) & "' AND Mid([CODE],13,1)='R'"
            SQur = "Select Count(*) from NSALE_S1 where MID(CODE,1,12) = '" & Mid(SrcPartDr.Item("CODE").ToString, 1, 12) & "' AND Mid([CODE],13,1)='R'"
            Pqur = "Select TURNOVER from NPURCHA1 where MID(CODE,1,12) = '" & Mid(SrcPartDr.Item("CODE").ToString, 1, 12) & "' AND Mid([CODE],13,1)='R'"
            PQur2 = "Select Count(*) from NPur_S1 where MID(CODE,1,12) = '" & Mid(SrcPartDr.Item("CODE").ToString, 1, 12) & "' AND Mid([CODE],13,1)='R'"
        End If
        ' An 'O' record starts True and turns False when the 'R' counterpart has a nonzero net
        ' turnover with at least one sale row, or a nonzero net purchase with at least one
        ' purchase row. Val yields 0 for non-numeric results.
        If Mid(SrcPartDr.Item("CODE").ToString, 13, 1) = "O" Then
            If Val(GetDbfValue(SrcYearCn, Tqur, "TURNOVER.Dbf", "NTURNOV1.Dbf")) <> 0 Then
                If Val(GetDbfValue(SrcYearCn, SQur, "SALE_S.Dbf", "NSALE_S1.Dbf")) > 0 Then
                    Chk4InsRec = False
                End If
            End If

            If Val(GetDbfValue(SrcYearCn, Pqur, "PURCHASE.Dbf", "NPURCHA1.Dbf")) <> 0 Then
                If Val(GetDbfValue(SrcYearCn, PQur2, "Pur_S.Dbf", "NPur_S1.Dbf")) > 0 Then
                    Chk4InsRec = False
                End If
            End If
        ElseIf Mid(SrcPartDr.Item("CODE").ToString, 13, 1) = "R" Then
            Chk4InsRec = False
            If Val(GetDbfValue(SrcYearCn, Tqur, "TURNOVER.Dbf", "NTURNOV1.Dbf")) <> 0 Then
                If Val(GetDbfValue(SrcYearCn, SQur, "SALE_S.Dbf", "NSALE_S1.Dbf")) > 0 Then
                    Chk4InsRec = True
                End If
            End If

            If Val(GetDbfValue(SrcYearCn, Pqur, "PURCHASE.Dbf", "NPURCHA1.Dbf")) <> 0 Then
                If Val(GetDbfValue(SrcYearCn, PQur2, "Pur_S.Dbf", "NPur_S1.Dbf")) > 0 Then
                    Chk4InsRec = True
                End If
            End If
        End If
        If Mid(SrcPartDr.Item("CODE").ToString, 13, 1) = "O" Then
            ChkIdx = ChkDateArr.IndexOf(ChkFDate)
            If ChkIdx <> -1 Then
                ChkArr(ChkIdx) = True
                ChkResArr(ChkIdx) = Chk4InsRec
            End If
        End If
    End Function

End Class
