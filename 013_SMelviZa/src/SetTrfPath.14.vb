' Copies dealer records from a dBASE source folder into Access databases, starting from the
' proceed button. BtnPrcd_Click checks the paths, takes a backup and rebuilds the chosen years. It
' then walks the party table and fills shared form-level fields such as BName, FileNo, TinNo,
' RetPerd and RetType, which the other methods read. ImportRetFileDet needs those fields set
' first: it reads the return rows for the current FileNo, creates a PaidDet row if none exists for
' TinNo, using due dates from SetDueDateArr, and writes each row into columns numbered by period.
' The first letter of RetPerd, M or Q, chooses monthly or quarterly handling throughout.
Imports System.IO

Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Drawing.Color

Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the due dates for one year from Setup.mdb under the path in TxtEVatPath. The result
    ''' is a 16-slot Date array, returned as Object because no return type is declared. If no row
    ''' matches, every slot stays at its default Date.
    ''' </summary>
    Public Function SetDueDateArr(ByVal YearVal As Integer)

        Dim dd(15) As Date
        Dim dR(15) As Date
        dd(15) = Nothing
        dR(15) = Nothing

        Dim MnthNm As String
        Dim Cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & TxtEVatPath.Text & "\Data\Setup.mdb")
        Dim Cmd As OleDbCommand
        Cn.Open()
        ' The year is matched against the EMail column of the Setpath table. Only the first
        ' matching row is read.
        Cmd = New OleDbCommand("Select * from Setpath where EMail = '" & YearVal & "'", Cn)
        Dim Rd As OleDbDataReader
        Rd = Cmd.ExecuteReader()
        Rd.Read()

        If Rd.HasRows Then
            Dim cnt As Integer
            For cnt = 0 To 11
                ' MonthName(1) gives "January", so cnt 0 reads column JanDate and cnt 11 reads
                ' DecDate. The column names therefore depend on the month names of the current
                ' culture.
                MnthNm = Mid(MonthName(cnt + 1), 1, 3) & "Date"
                dd(cnt) = Rd(MnthNm)
            Next
            ' Each quarter date goes at the index of its first month minus one: April to June goes
            ' to 3 and January to March goes to 0. ImportRetFileDet depends on these slots when it
            ' writes duedate4, duedate7, duedate10 and duedate1.
            dR(3) = Rd("AprJunDate")
            dR(6) = Rd("JulSepDate")
            dR(9) = Rd("OctDecDate")
            dR(0) = Rd("JanMarDate")
        End If

        Cmd.Dispose()
        Rd.Close()
        Cn.Close()

        ' RetPerd is "Quarterly" or "Monthly", set per party by BtnPrcd_Click. Only the first
        ' letter is tested.
        If Mid(RetPerd, 1, 1) = "Q" Then
            Return dR
        Else
            Return dd
        End If

    End Function

    ''' <summary>
    ''' Runs a non-query whose OleDb "?" placeholders are bound by position, so Vals must follow the
    ''' placeholder order in Qry. Date values are typed as OleDbType.Date. Strings, including dates
    ''' already turned into text with CStr, keep the type inferred from their value.
    ''' </summary>
    Private Sub ExecAssYrQry(ByVal Cn As OleDbConnection, ByVal Qry As String, ByVal ParamArray Vals() As Object)
        Using Cmd As New OleDbCommand(Qry, Cn)
            For Each V As Object In Vals
                Dim P As OleDbParameter = Cmd.Parameters.AddWithValue("?", V)
                If TypeOf V Is Date Then P.OleDbType = OleDbType.Date
            Next
            Cmd.ExecuteNonQuery()
        End Using
    End Sub

    ''' <summary>
    ''' Imports the return rows of one source table for the current party. TblCnt 1 fills assessment
    ''' columns in paiddet, and TblCnt 2 fills e-filing columns in filedet. Id is used only when
    ''' TinNo has no PaidDet row yet. Every failure inside is caught, so the caller never sees an
    ''' exception.
    ''' </summary>
    Public Sub ImportRetFileDet(ByVal SrcYearPath As String, ByVal SrcYearCn As OdbcConnection, ByVal AssYrCn As OleDbConnection, ByVal SrcTblNm As String, ByVal Id As Integer, ByVal YearVal As Integer, ByVal TblCnt As Integer)

        Dim DestTblName As String, SrcQry As String, SrcCmd As OdbcCommand, SrcRd As OdbcDataReader
        Dim DesId As Integer, AssCnt As Integer
        Dim TmpStr As String, TmpStr1 As String, TmpVal As Object, TmpVal1 As Object
        Dim TmpStr2 As String, TmpStr3 As String, TmpVal2 As Object, TmpVal3 As Object

        DestTblName = "N" & SrcTblNm
        ' The prepared copy is named "N" plus the source name, cut to eight characters. For
        ' example, "ASSESSMENT" becomes "NASSESSM".
        If DestTblName.Length > 8 Then DestTblName = Mid(DestTblName, 1, 8)

        Try
            SetDbfForUse(SrcYearPath & "\" & SrcTblNm & ".dbf", SrcYearPath & "\" & DestTblName & ".dbf", -1)
            Dim DueDate() As Date
            DueDate = SetDueDateArr(YearVal)
            Try

                SrcQry = "select * from " & DestTblName & " where FILE_NO = ?"
                ' Table 2 holds several years, so its rows are also limited to the matching FY_YR
                ' text, for example "2008-2009" when YearVal is 2008.
                If TblCnt = 2 Then
                    SrcQry = SrcQry & " and FY_YR = '" & YearVal.ToString & "-" & (YearVal + 1).ToString & "'"
                End If
                SrcCmd = New OdbcCommand(SrcQry, SrcYearCn)
                SrcCmd.Parameters.AddWithValue("?", RTrim(FileNo))
                SrcRd = SrcCmd.ExecuteReader()
                While SrcRd.Read()
                    Try
                        Using IdCmd As New OleDbCommand("Select Id from PaidDet where tinno = ?", AssYrCn)
                            IdCmd.Parameters.AddWithValue("?", TinNo)
                            ' When no row matches, ExecuteScalar returns Nothing, Convert.ToString
                            ' gives an empty string, and Val gives 0. That 0 sends control into
                            ' the insert below.
                            DesId = Val(Convert.ToString(IdCmd.ExecuteScalar()))
                        End Using
                        If DesId = 0 Then
                            DesId = Id
                            If Mid(RetPerd, 1, 1) = "M" Then
                                ExecAssYrQry(AssYrCn, "Insert into Paiddet (Id,Dealer,Type,Tinno,IsLumpsum,duedate1,duedate2,duedate3,duedate4,duedate5,duedate6,duedate7,duedate8,duedate9,duedate10,duedate11,duedate12,lumpsum) values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", CStr(DesId), CStr(BName), CStr(RetPerd), CStr(TinNo), CStr(RetType), CStr(DueDate(0)), CStr(DueDate(1)), CStr(DueDate(2)), CStr(DueDate(3)), CStr(DueDate(4)), CStr(DueDate(5)), CStr(DueDate(6)), CStr(DueDate(7)), CStr(DueDate(8)), CStr(DueDate(9)), CStr(DueDate(10)), CStr(DueDate(11)), CStr(IIf(RetType = 0, "Regular", "Lumpsum")))
                            Else
                                ' The four quarterly dates go into the same numbered columns as
                                ' their slots in the array from SetDueDateArr, plus one.
                                ExecAssYrQry(AssYrCn, "Insert into Paiddet (Id,Dealer,Type,Tinno,IsLumpsum,duedate4,duedate7,duedate10,duedate1,lumpsum) values (?,?,?,?,?,?,?,?,?,?)", CStr(DesId), CStr(BName), CStr(RetPerd), CStr(TinNo), CStr(RetType), CStr(DueDate(3)), CStr(DueDate(6)), CStr(DueDate(9)), CStr(DueDate(0)), CStr(IIf(RetType = 0, "Regular", "Lumpsum")))
                            End If
                        End If
                        ' -1 is kept for any TblCnt other than 1 or 2, and neither update branch
                        ' below handles those values.
                        AssCnt = -1
                        If TblCnt = 1 Then
                            AssCnt = Val(SrcRd("RET_PERIOD").ToString)
                        Else
                            If TblCnt = 2 Then
                                AssCnt = Val(SrcRd("DURNO").ToString)
                            End If
                        End If
                        ' Monthly periods are rotated into column numbers: 1 becomes 4, 9 becomes
                        ' 12, 10 becomes 1 and 12 becomes 3.
                        If Mid(RetPerd, 1, 1) = "M" Then
                            If AssCnt <= 9 Then
                                AssCnt = AssCnt + 3
                            Else
                                AssCnt = AssCnt - 9
                            End If
                        Else
                            ' DURNO in table 2 runs 12 higher for quarters, so 13 to 16 first
                            ' become 1 to 4. Quarters 1, 2 and 3 then map to columns 4, 7 and 10,
                            ' and any larger value maps to 1. This matches the quarterly due-date
                            ' columns.
                            If Mid(RetPerd, 1, 1) = "Q" Then
                                If TblCnt = 2 Then
                                    AssCnt = AssCnt - 12
                                End If
                                If AssCnt <= 3 Then
                                    AssCnt = (AssCnt * 3) + 1
                                Else
                                    AssCnt = 1
                                End If
                            End If

                        End If

                        ' A result of zero or less writes nothing for this row. For example, a
                        ' quarterly value of -1 becomes -2.
                        If AssCnt > 0 Then
                            If TblCnt = 1 Then
                                TmpStr = "assessdate" & AssCnt
                                TmpStr1 = "assessno" & AssCnt
                                TmpStr2 = "orderdt" & AssCnt
                                TmpStr3 = "orderno" & AssCnt
                                ' Blank source dates are stored as Date.FromOADate(0) rather than
                                ' left empty.
                                TmpVal = Date.FromOADate(0)
                                If Not SrcRd("DATE").ToString.Trim = "" Then TmpVal = CDate(SrcRd("DATE"))
                                TmpVal1 = Date.FromOADate(0)
                                If Not SrcRd("CDATE").ToString.Trim = "" Then TmpVal1 = CDate(SrcRd("CDATE"))

                                ' Values follow the placeholder order: slip number, date,
                                ' counter-slip number, counter date, then the id as text.
                                ExecAssYrQry(AssYrCn, "UPDATE paiddet SET " & TmpStr1 & " = ?," & TmpStr & " = ?, submitedby1 = '', juridiction1 = ''," & "" & TmpStr3 & " = ?," & TmpStr2 & " = ? WHERE id = ?", SrcRd("SLIP_NO").ToString, TmpVal, SrcRd("CSLIP_NO").ToString, TmpVal1, CStr(DesId))

                            Else
                                If TblCnt = 2 Then
                                    TmpStr = "efiledt" & AssCnt
                                    TmpStr1 = "efileNo" & AssCnt

                                    TmpStr2 = "eCstdt" & AssCnt
                                    TmpStr3 = "eCstNo" & AssCnt
                                    TmpVal2 = Date.FromOADate(0)
                                    If Not SrcRd("VAT_DT").ToString.Trim = "" Then TmpVal2 = CDate(SrcRd("VAT_DT"))
                                    TmpVal3 = Date.FromOADate(0)
                                    If Not SrcRd("CST_DT").ToString.Trim = "" Then TmpVal3 = CDate(SrcRd("CST_DT"))

                                    ' filedet is keyed by AssId, and DesId is passed as an Integer
                                    ' here, not as text.
                                    ExecAssYrQry(AssYrCn, "Update filedet Set " & TmpStr & " = ?," & TmpStr1 & " = ?," & TmpStr2 & " = ?," & TmpStr3 & " = ? where AssId = ?", TmpVal2, SrcRd("VAT_NO").ToString, TmpVal3, SrcRd("CST_NO").ToString, DesId)

                                End If
                            End If

                        End If
                    Catch ex As Exception
                    End Try

                End While
            Catch ex As Exception
            End Try
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Runs the whole transfer. All three path checks must pass before anything is changed, because
    ''' the backup and the year rebuilds come after them.
    ''' </summary>
    Private Sub BtnPrcd_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrcd.Click
        If My.Computer.FileSystem.FileExists(TxtSatVatPath.Text & "\Party.dbf") = False Then
            MsgBox("Please check SATVAT Path !", MsgBoxStyle.Information, "Path Invalid")
            Exit Sub

        End If
        If My.Computer.FileSystem.FileExists(TxtEVatPath.Text & "\eVAT2008.exe") = False Then
            MsgBox("Please check MelviZa Path !", MsgBoxStyle.Information, "Path Invalid")
            Exit Sub
        End If
        If My.Computer.FileSystem.FileExists(TxtEVatPath.Text & "\Data\2006\commodity_master.mdb") = False Then
            MsgBox("Please check MelviZa Path !", MsgBoxStyle.Information, "Path Invalid")
            Exit Sub
        End If

        ' ShowFlg is reset before the loop because the confirmation dialog clears it to signal
        ' that the user stopped.
        TakeBackup()
        MsgCnfrm.ShowFlg = True
        ErrStr = ""
        Dim SrcTrfCmd As OdbcCommand, SrcTrfRd As OdbcDataReader, RecCnt As Double

        SrcTrfCmd = New OdbcCommand
        If SrcAssCn.State = ConnectionState.Open Then SrcAssCn.Close()

        SrcAssCn = New OdbcConnection("Dsn=dBASE Files;dbq=" & TxtSatVatPath.Text & "\;driverid=533;maxbuffersize=2048;pagetimeout=5")
        SrcAssCn.Open()

        SetDbfForUse(TxtSatVatPath.Text & "\Party.dbf", TxtSatVatPath.Text & "\mParty.dbf", -1)
        SrcTrfCmd = New OdbcCommand("select * from mParty", SrcAssCn)
        SrcTrfRd = SrcTrfCmd.ExecuteReader()
        ' Each ticked year is deleted and created again before any party is imported.
        If Chk2008.Checked = True Then
            DeleteYearList(2008)
            SelYearCreate(2008)
        End If

        If Chk2009.Checked = True Then
            DeleteYearList(2009)
            SelYearCreate(2009)
        End If

        If Chk2010.Checked = True Then
            DeleteYearList(2010)
            SelYearCreate(2010)
        End If

        If chk2011.Checked = True Then
            DeleteYearList(2011)
            SelYearCreate(2011)
        End If

        ' When confirmation is ticked, each party is shown in MsgCnfrm instead of being passed
        ' straight to SetDealer.
        ConfFlag = False
        If ChkCnfrm.Checked = True Then
            ConfFlag = True
            Refresh()
        End If

        If Chk2008.Checked = True Then ComDefault(2008)
        If Chk2009.Checked = True Then ComDefault(2009)
        If Chk2010.Checked = True Then ComDefault(2010)
        If chk2011.Checked = True Then ComDefault(2011)

        ' The count uses the same FILE_NO filter as the loop, so the progress bar ends at its
        ' maximum when every party is processed.
        RecCnt = Val(GetDbfValue(SrcAssCn, "Select Count(FILE_NO) from mParty where FILE_NO <> ''", "", ""))
        Pb.Maximum = RecCnt
        If RecCnt > 0 Then
            SrcTrfCmd = New OdbcCommand("select * from mParty where FILE_NO <> '' order by Party_Name Asc", SrcAssCn)
            SrcTrfRd = SrcTrfCmd.ExecuteReader()
            While SrcTrfRd.Read()
                Try
                    ' Every shared field is reset first, so values from the previous party cannot
                    ' carry into this one if the record lacks them or a read fails partway.
                    BName = "" : FileNo = "" : Add1 = "" : Add2 = "" : Area = "" : City = "" : Pin = "" : Phone = "" : PanNo = "" : EMail = ""
                    TinNo = "" : TinDt = "" : CstNo = "" : CstDt = "" : PEnrol = "" : PRegno = "" : Juris = "" : IECode = "" : CeRegNo = "" : EESSvsNo = ""
                    Mobile = "" : Phone2 = "" : State = "GUJARAT" : RetType = 0 : RetPerd = "Monthly" : CatVal = "" : CatVal1 = "0" : Nat1 = "" : Nat2 = "" : Nat3 = "" : VName = "" : VDesg = ""
                    DestAssId = GetNewIdFromSel() : BName = ReplaceComma(SrcTrfRd("Party_Name").ToString) : FileNo = ReplaceComma(SrcTrfRd("File_No").ToString) : Add1 = ReplaceComma(SrcTrfRd("Add_1").ToString) : Add2 = ReplaceComma(SrcTrfRd("Add_2").ToString) : Area = ReplaceComma(SrcTrfRd("Add_3").ToString) : City = ReplaceComma(SrcTrfRd("City").ToString) : Pin = SrcTrfRd("PinCode").ToString : Phone = SrcTrfRd("Phone_1").ToString : PanNo = SrcTrfRd("Pan").ToString.Replace(" ", "") : EMail = ReplaceComma(SrcTrfRd("EMAIL1").ToString)
                    TinNo = ReplaceComma(SrcTrfRd("S_Tax_No").ToString)
                    ' Dates are stored as dd/MM/yyyy text. A blank source date leaves the field
                    ' empty.
                    If SrcTrfRd("Eff_St_Dt").ToString <> "" Then TinDt = Format(SrcTrfRd("Eff_St_Dt"), "dd/MM/yyyy")
                    CstNo = ReplaceComma(SrcTrfRd("C_S_T_No").ToString)
                    ' The CST number is limited to its first 11 characters.
                    CstNo = IIf(CstNo.Length > 11, Mid(CstNo, 1, 11), CstNo)
                    If SrcTrfRd("Eff_Cst_Dt").ToString <> "" Then CstDt = Format(SrcTrfRd("Eff_Cst_Dt"), "dd/MM/yyyy")
                    PEnrol = ReplaceComma(SrcTrfRd("Prof_TaxNo").ToString) : PRegno = ReplaceComma(SrcTrfRd("Prof_TaxR").ToString) : Juris = ReplaceComma(SrcTrfRd("Ward").ToString) : IECode = ReplaceComma(SrcTrfRd("IecNo").ToString) : CeRegNo = ReplaceComma(SrcTrfRd("EccNo").ToString) : EESSvsNo = ReplaceComma(SrcTrfRd("ElectNo").ToString) : Mobile = SrcTrfRd("Mobile").ToString : Phone2 = SrcTrfRd("Phone_2").ToString : State = "GUJARAT" : RetType = 0
                    ' Tax_Type 2 gives RetType 1, which ImportRetFileDet records as "Lumpsum". Any
                    ' other value gives 0, recorded as "Regular".
                    If Not IsDBNull(SrcTrfRd("Tax_Type")) Then RetType = IIf(SrcTrfRd("Tax_Type") = 2, 1, 0)

                    RetPerd = "Monthly"
                    ' The comparison ignores case, and anything other than "quarterly" counts as
                    ' Monthly. Later code relies on this, because it tests only the first letter.
                    If Not IsDBNull(SrcTrfRd("Ret_Type")) Then RetPerd = IIf(UCase(SrcTrfRd("Ret_Type")) = UCase("Quarterly"), "Quarterly", "Monthly")

                    If Not IsDBNull(SrcTrfRd("category")) Then
                        ' Source categories map to a display name and a numeric code. Trust and
                        ' AOI share code 9, and unknown values get "Others" with code 10.
                        Select Case SrcTrfRd("category")
                            Case "Prop." : CatVal = "Sole Proprietorship" : CatVal1 = "1"
                            Case "Partnership" : CatVal = "Partnership" : CatVal1 = "2"
                            Case "PVT LTD" : CatVal = "Private Ltd. Co." : CatVal1 = "3"
                            Case "LTD" : CatVal = "Public Ltd. Co." : CatVal1 = "4"
                            Case "H.U.F." : CatVal = "HUF" : CatVal1 = "5"
                            Case "Local Authority" : CatVal = "Local Authority" : CatVal1 = "6"
                            Case "Corporation" : CatVal = "Others" : CatVal1 = "7"
                            Case "Co-Op Soc." : CatVal = "Co-op Society" : CatVal1 = "8"
                            Case "Trust" : CatVal = "Association" : CatVal1 = "9"
                            Case "AOI" : CatVal = "Association" : CatVal1 = "9"
                            Case Else : CatVal = "Others" : CatVal1 = "10"
                        End Select
                    End If

                    Nat1 = SrcTrfRd("NAT_BUSS1").ToString : Nat2 = SrcTrfRd("NAT_BUSS2").ToString : Nat3 = SrcTrfRd("NAT_BUSS3").ToString : VName = SrcTrfRd("CONT_PER1").ToString : VDesg = SrcTrfRd("DESIG1").ToString

                    LblSrNo.Text = DestAssId : LblName.Text = BName : LblStatus.Text = CatVal : LblPan.Text = TinNo : LblFileNo.Text = FileNo
                    If Not Panel1.Visible = True Then
                        Panel1.Visible = True
                        Panel1.BringToFront()
                    End If
                    Panel1.Refresh()
                    Refresh()
                    ' If the user cancels in the dialog, the method returns at once, with no error
                    ' list and no completion message.
                    If ConfFlag = True Then
                        MsgCnfrm.ShowDialog()
                        If MsgCnfrm.ShowFlg = False Then
                            TxtEVatPath.Focus()
                            Pb.Value = 0
                            Exit Sub
                        End If
                    Else
                        SetDealer()
                    End If
                    Pb.Value = Pb.Value + 1
                Catch ex As Exception
                    ' A failing party is logged and the loop moves on. Each entry is the trimmed
                    ' name, a marker and the error text, padded to 100 characters and ended with
                    ' LF.
                    ErrStr = ErrStr & padright(BName.ToString.Trim & " /SRCMAST/029/ " & Err.Description, 100, " ") & LF
                End Try
            End While
        End If

        ' ERRLST.TXT in the startup folder holds the errors of the latest run only. A clean run
        ' deletes the file left by an earlier run.
        If Not ErrStr.Trim = "" Then
            System.IO.File.WriteAllText(Application.StartupPath & "\ERRLST.TXT", ErrStr)
        Else
            If My.Computer.FileSystem.FileExists(Application.StartupPath & "\ERRLST.TXT") = True Then
                My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\ERRLST.TXT")
            End If
        End If
        ' This message is shown even when errors were logged.
        MsgBox("SatVat Data Transferred SuccessFully ...")
        SrcAssCn.Close()
        Pb.Value = 0
        Panel1.Visible = False
        TxtSatVatPath.Focus()

    End Sub

End Class
