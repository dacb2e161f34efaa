' Copies one taxpayer's owner, bank-account, branch and partner details from dBase tables in the
' folder named by TxtSatVatPath into tables reached through an OleDb connection. Each method
' follows the same cycle: it calls SetDbfForUse on a source table and an N-prefixed name, queries
' that N-prefixed table over the form-level ODBC connection SrcAssCn, writes rows with DBQuery,
' and then deletes the N-prefixed .dbf. The methods share form-level state: FileNo selects the
' owner record, DestAssId tags the new owner, bank and partner rows, and ErrStr collects padded
' error lines. GetOwnerDet returns the source REGNO, which is the kind of value GetBranchDet and
' GetPartnerDet take as RegNo.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Imports System.Data.Odbc
Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Returns the REGNO of the first NREGNEW row whose FILE_NO matches FILE_NO, or an empty string
    ''' if no row matches or an error occurs before that column is read.
    ''' </summary>
    Function GetOwnerDet(ByVal AssMastCn As OleDbConnection) As String

        Dim SrcCmd As OdbcCommand
        Dim SrcDr As OdbcDataReader
        ' Starts empty so that a missing row or an early failure yields "" as the result.
        Dim OwnerRegNo As String = ""
        Dim strOwner As String = "REGNEW"
        Dim BankDet1() As Object
        Dim BankDet2() As Object
        Dim BankDet3() As Object
        Dim DestOwnRecIndx As Integer
        Dim OwnerValue As Object
        Dim BankValue() As Object
        Dim TblName As String
        ' "N" & "REGNEW" gives "NREGNEW", 7 characters, so the cut below leaves it as it is. The
        ' cut keeps any longer result to its first 8 characters.
        TblName = "N" & strOwner
        If TblName.Length > 8 Then
            TblName = Mid(TblName, 1, 8)
        End If
        Try
            ' Prepares the N-prefixed table under the folder in TxtSatVatPath. It is the name the
            ' query below reads and the file deleted at the end of the method.
            SetDbfForUse(TxtSatVatPath.Text & "\" & strOwner & ".dbf", TxtSatVatPath.Text & "\" & TblName & ".dbf", -1)
            Try
                ' FileNo is bound as a parameter after RTrim, so trailing blanks in it do not
                ' block the match.
                SrcCmd = New OdbcCommand("select * from " & TblName & " where FILE_NO = ?", SrcAssCn)
                SrcCmd.Parameters.AddWithValue("FILE_NO", RTrim(FileNo))
                SrcDr = SrcCmd.ExecuteReader()
                ' Only the first matching row is used. HasRows then decides whether any copying
                ' happens at all.
                SrcDr.Read()
                If SrcDr.HasRows Then
                    OwnerRegNo = SrcDr.Item("REGNO").ToString
                    ' The owner row is inserted first with a fixed ownerid of 1 and this
                    ' assessee's id. The update below then fills in its columns.
                    DBQuery(AssMastCn, "Insert Into Owner (ownerid,assessesid) Values (1,'" & DestAssId & "')", True)
                    OwnerValue = SrcDr.Item("DOB")
                    ' DOB goes through SetDateInString before it is written. Appending "" below
                    ' turns the resulting object into a string for SetQuateStr.
                    SetDateInString(OwnerValue)
                    ' Each source column is passed through SetQuateStr before it is placed between
                    ' single quotes. MunicNo is always cleared.
                    DBQuery(AssMastCn, "Update Owner Set [oname] = '" & SetQuateStr(SrcDr.Item("OWNER").ToString) & "'," & _
                        "[ofname] = '" & SetQuateStr(SrcDr.Item("OWN_FATHER").ToString) & "'," & _
                        "[dob] = '" & SetQuateStr(OwnerValue & "") & "'," & _
                        "[place] = '" & SetQuateStr(SrcDr.Item("OWN_PLACE").ToString) & "'," & _
                        "[status] = '" & SetQuateStr(SrcDr.Item("STATUS").ToString) & "'," & _
                        "[rbf] = '" & SetQuateStr(SrcDr.Item("OWN_ROOM").ToString) & "'," & _
                        "[building] = '" & SetQuateStr(SrcDr.Item("OWN_BLDG").ToString) & "'," & _
                        "[rsl] = '" & SetQuateStr(SrcDr.Item("OWN_ROAD").ToString) & "'," & _
                        "[alw] = '" & SetQuateStr(SrcDr.Item("OWN_AREA").ToString) & "'," & _
                        "[postoffice] = '" & SetQuateStr(SrcDr.Item("OWN_PO").ToString) & "'," & _
                        "[taluka] = '" & SetQuateStr(SrcDr.Item("OWN_TAL").ToString) & "'," & _
                        "[CITY] = '" & SetQuateStr(SrcDr.Item("OWN_CITY").ToString) & "'," & _
                        "[district] = '" & SetQuateStr(SrcDr.Item("OWN_DIST").ToString) & "'," & _
                        "[pincode] = '" & SetQuateStr(SrcDr.Item("OWN_PIN").ToString) & "'," & _
                        "[tpno] = '" & SetQuateStr(SrcDr.Item("OWN_PH").ToString) & "'," & _
                        "[faxno] = '" & SetQuateStr(SrcDr.Item("OWN_FAX").ToString) & "'," & _
                        "[emailid] = '" & SetQuateStr(SrcDr.Item("OWN_EMAIL").ToString) & "'," & _
                        "[website] = '" & SetQuateStr(SrcDr.Item("OWN_WEB").ToString) & "'," & _
                        "[MunicNo] = ''", True)

                    ' ReDim makes a new four-element array each time: bank name, branch, account
                    ' number and account type. BankDet1, 2 and 3 therefore point to separate
                    ' arrays. Without the ReDim, all three would share one array holding the third
                    ' bank's values.
                    ReDim BankValue(3)
                    BankValue(0) = SetQuateStr(SrcDr.Item("BANK_1").ToString)
                    BankValue(1) = SetQuateStr(SrcDr.Item("BR_1").ToString)
                    BankValue(2) = SetQuateStr(SrcDr.Item("ACC_1").ToString)
                    BankValue(3) = SetQuateStr(SrcDr.Item("TYPE_ACC1").ToString)
                    BankDet1 = BankValue

                    ReDim BankValue(3)
                    BankValue(0) = SetQuateStr(SrcDr.Item("BANK_2").ToString)
                    BankValue(1) = SetQuateStr(SrcDr.Item("BR_2").ToString)
                    BankValue(2) = SetQuateStr(SrcDr.Item("ACC_2").ToString)
                    BankValue(3) = SetQuateStr(SrcDr.Item("TYPE_ACC2").ToString)
                    BankDet2 = BankValue

                    ReDim BankValue(3)
                    BankValue(0) = SetQuateStr(SrcDr.Item("BANK_3").ToString)
                    BankValue(1) = SetQuateStr(SrcDr.Item("BR_3").ToString)
                    BankValue(2) = SetQuateStr(SrcDr.Item("ACC_3").ToString)
                    BankValue(3) = SetQuateStr(SrcDr.Item("TYPE_ACC3").ToString)
                    BankDet3 = BankValue

                    ' Each bank set below gets its own id from GetNextId, taken just before its
                    ' insert. A set whose bank name is blank after trimming adds no row.
                    DestOwnRecIndx = 0

                    ' For example, if BANK_1 is "  " it is skipped, while BANK_2 "SBI" with BANK_3
                    ' "" adds exactly one BankAccts row.
                    If BankDet1(0).ToString.Trim <> "" Then
                        DestOwnRecIndx = GetNextId(AssMastCn, "BankAccts", "BankId")
                        DBQuery(AssMastCn, "Insert Into BankAccts (bankid,assessesid) Values (" & _
                        DestOwnRecIndx & ",'" & DestAssId & "')", True)
                        ' The bank values already went through SetQuateStr when the arrays were
                        ' filled, so they are joined here directly. BSRcode and micr are blanked
                        ' and optn is fixed to 'YES'.
                        DBQuery(AssMastCn, "UPDATE BankAccts SET Bankname = '" & BankDet1(0) & "', BSRcode = '', micr = '', Acctid = '" & BankDet1(2) & "', AcctType = '" & BankDet1(3) & "', Branch = '" & BankDet1(1) & "', optn = 'YES' WHERE bankid = " & DestOwnRecIndx, True)
                    End If
                    If BankDet2(0).ToString.Trim <> "" Then
                        DestOwnRecIndx = GetNextId(AssMastCn, "BankAccts", "BankId")
                        DBQuery(AssMastCn, "Insert Into BankAccts (bankid,assessesid) Values (" & _
                            DestOwnRecIndx & ",'" & DestAssId & "')", True)
                        DBQuery(AssMastCn, "UPDATE BankAccts SET Bankname = '" & BankDet2(0) & "', BSRcode = '', micr = '', Acctid = '" & BankDet2(2) & "', AcctType = '" & BankDet2(3) & "', Branch = '" & BankDet2(1) & "', optn = 'YES' WHERE bankid = " & DestOwnRecIndx, True)

                    End If

                    If BankDet3(0).ToString.Trim <> "" Then
                        DestOwnRecIndx = GetNextId(AssMastCn, "BankAccts", "BankId")
                        DBQuery(AssMastCn, "Insert Into BankAccts (bankid,assessesid) Values (" & _
                            DestOwnRecIndx & ",'" & DestAssId & "')", True)
                        DBQuery(AssMastCn, "UPDATE BankAccts SET Bankname = '" & BankDet3(0) & "', BSRcode = '', micr = '', Acctid = '" & BankDet3(2) & "', AcctType = '" & BankDet3(3) & "', Branch = '" & BankDet3(1) & "', optn = 'YES' WHERE bankid = " & DestOwnRecIndx, True)

                    End If

                End If
                ' Reached only when every statement above succeeded. After an exception, control
                ' jumps to the Catch instead.
                SrcCmd.Dispose()
                SrcDr.Close()
            Catch
                ' Code 043 marks a failure in the query or the writes. Each entry is the BName
                ' text plus the code and message, padded to 100 characters and ended with LF.
                ErrStr = ErrStr & padright(BName.ToString.Trim & " /OWNMAST/043/ " & Err.Description, 100, " ") & LF
            End Try
        Catch
            ' Code 044 marks a failure outside the inner block, such as in SetDbfForUse.
            ErrStr = ErrStr & padright(BName.ToString.Trim & " /OWNMAST/044/ " & Err.Description, 100, " ") & LF
        End Try
        ' Runs whether or not either Try block failed, so the N-prefixed .dbf is removed after
        ' every call. It is deleted permanently, not sent to the recycle bin.
        If My.Computer.FileSystem.FileExists(TxtSatVatPath.Text & "\" & TblName & ".dbf") Then
            My.Computer.FileSystem.DeleteFile(TxtSatVatPath.Text & "\" & TblName & ".dbf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
        End If
        ' Returns "" when no owner row was found, which makes the RegNo guard in the two methods
        ' below do nothing.
        Return OwnerRegNo

    End Function
    ''' <summary>
    ''' Adds a branches row for every NREGBUSS row with the given REGNO whose NAME is not empty. It
    ''' does nothing when RegNo is blank.
    ''' </summary>
    Sub GetBranchDet(ByVal AssMastCn As OleDbConnection, ByVal RegNo As String)
        If RegNo.Trim <> "" Then
            Dim TblName As String
            Dim SrcCmd As OdbcCommand
            Dim SrcDr As OdbcDataReader
            Dim DestBrRecIndx As Integer
            Dim strBranch As String = ""
            Dim StrTable As String = "REGBUSS"
            TblName = "N" & StrTable
            ' "N" & "REGBUSS" is exactly 8 characters, so no cut happens here.
            If TblName.Length > 8 Then
                TblName = Mid(TblName, 1, 8)
            End If
            Try
                SetDbfForUse(TxtSatVatPath.Text & "\" & StrTable & ".dbf", TxtSatVatPath.Text & "\" & TblName & ".dbf", -1)
                Try
                    ' RegNo is compared as a number, not a quoted string. For example, " 00123 "
                    ' becomes 123, and non-numeric text becomes 0.
                    SrcCmd = New OdbcCommand("select * from " & TblName & " where REGNO = " & Val(RTrim(RegNo)), SrcAssCn)
                    SrcDr = SrcCmd.ExecuteReader()
                    Do While SrcDr.Read()
                        ' Rows with an empty NAME are skipped and use no id.
                        If SrcDr.Item("NAME").ToString <> "" Then
                            ' Each kept row gets the next branchid, and that id is both inserted
                            ' and used in the WHERE of the update.
                            DestBrRecIndx = GetNextId(AssMastCn, "branches", "branchid")
                            DBQuery(AssMastCn, "Insert Into branches (branchid) values (" & DestBrRecIndx & ")", True)
                            ' Address lines ADD_1 to ADD_3 map to room, road and area. BCity is
                            ' set to a single space, while the other unmapped fields are set to
                            ' empty strings. The STATE column is written to assessesid and UpdtFlg
                            ' is set to 1.
                            DBQuery(AssMastCn, "Update branches Set " & _
                                "BranchName = '" & SetQuateStr(SrcDr.Item("NAME").ToString) & "'," & _
                                "godyn = 'No'," & _
                                "Extr1 = 'Branch'," & _
                                "BRoom = '" & SetQuateStr(SrcDr.Item("ADD_1").ToString) & "'," & _
                                "BRoad = '" & SetQuateStr(SrcDr.Item("ADD_2").ToString) & "'," & _
                                "BArea = '" & SetQuateStr(SrcDr.Item("ADD_3").ToString) & "'," & _
                                "BTaluka = ''," & _
                                "BCity = ' '," & _
                                "BDist = ''," & _
                                "pincode = '" & SetQuateStr(SrcDr.Item("PIN").ToString) & "'," & _
                                "tpno = '" & SetQuateStr(SrcDr.Item("PHONE").ToString) & "'," & _
                                "Fax = ''," & _
                                "emailid = ''," & _
                                "website = ''," & _
                                "[date] = ''," & _
                                "stateact = '" & SetQuateStr(SrcDr.Item("RC_STATE").ToString) & "'," & _
                                "cstact = '" & SetQuateStr(SrcDr.Item("RC_CST").ToString) & "'," & _
                                "assessesid = '" & SetQuateStr(SrcDr.Item("STATE").ToString) & "'," & _
                                "UpdtFlg = 1 where branchid = " & DestBrRecIndx, True)
                        End If
                    Loop
                    SrcCmd.Dispose()
                    SrcDr.Close()
                Catch
                    ' Codes 045 and 046 play the same roles for branches as 043 and 044 do for the
                    ' owner.
                    ErrStr = ErrStr & padright(BName.ToString.Trim & " /BRCHMAST/045/ " & Err.Description, 100, " ") & LF
                End Try

            Catch
                ErrStr = ErrStr & padright(BName.ToString.Trim & " /BRCHMAST/046/ " & Err.Description, 100, " ") & LF
            End Try
            ' The NREGBUSS file is deleted only inside the RegNo guard, because no file was
            ' prepared for a blank RegNo.
            If My.Computer.FileSystem.FileExists(TxtSatVatPath.Text & "\" & TblName & ".dbf") Then
                My.Computer.FileSystem.DeleteFile(TxtSatVatPath.Text & "\" & TblName & ".dbf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Adds a Partners row, tagged with DestAssId, for every NREGPERS row with the given REGNO
    ''' whose NAME is not empty. It does nothing when RegNo is blank.
    ''' </summary>
    Sub GetPartnerDet(ByVal AssMastCn As OleDbConnection, ByVal RegNo As String)
        If RegNo.Trim <> "" Then
            Dim TblName As String
            Dim SrcCmd As OdbcCommand
            Dim SrcDr As OdbcDataReader
            Dim DtToSet As Object
            Dim DtToSet1 As Object
            Dim DestPrtnRecIndx As Integer
            Dim strPartner As String = ""
            Dim StrTable As String = "REGPERS"
            TblName = "N" & StrTable
            If TblName.Length > 8 Then
                TblName = Mid(TblName, 1, 8)
            End If
            Try
                SetDbfForUse(TxtSatVatPath.Text & "\" & StrTable & ".dbf", TxtSatVatPath.Text & "\" & TblName & ".dbf", -1)
                Try
                    ' REGNO is matched numerically through Val, as in GetBranchDet.
                    SrcCmd = New OdbcCommand("select * from " & TblName & " where REGNO = " & Val(RTrim(RegNo)), SrcAssCn)
                    SrcDr = SrcCmd.ExecuteReader()
                    Do While SrcDr.Read()
                        If SrcDr.Item("NAME").ToString <> "" Then
                            ' Insert and update are paired through the same partnerid, taken from
                            ' GetNextId for each kept row.
                            DestPrtnRecIndx = GetNextId(AssMastCn, "Partners", "partnerid")
                            DBQuery(AssMastCn, "Insert Into Partners (partnerid,assessesid) values (" & DestPrtnRecIndx & ",'" & DestAssId & "')", True)
                            ' DOB and DOJ are turned into strings before SetDateInString, so a
                            ' null source value arrives there as "".
                            DtToSet = SrcDr.Item("DOB").ToString
                            SetDateInString(DtToSet)
                            DtToSet1 = SrcDr.Item("DOJ").ToString
                            SetDateInString(DtToSet1)
                            ' auth is "true" only when AUTH_SIGN has the numeric value 1. For
                            ' example, "1" gives true, while "", "0" and "2" give false. Status,
                            ' Share, WitId and both State fields are fixed values, UpdtFlg is set
                            ' to 1, and pin1, pin2, Fax2 and Email2 are blanked.
                            DBQuery(AssMastCn, "Update Partners Set " & _
                                "pname = '" & SetQuateStr(SrcDr.Item("NAME").ToString) & "'," & _
                                "pfname = '" & SetQuateStr(SrcDr.Item("FATHER").ToString) & "'," & _
                                "dob = '" & SetQuateStr(DtToSet & "") & "'," & _
                                "panno = '" & SetQuateStr(SrcDr.Item("PAN").ToString) & "'," & _
                                "BusStatus = '" & SetQuateStr(SrcDr.Item("SPECI_TYPE").ToString) & "'," & _
                                "ExtBus = '" & SetQuateStr(SrcDr.Item("EXT_BUSS").ToString) & "'," & _
                                "desig = '" & SetQuateStr(SrcDr.Item("SPECI_OTH").ToString) & "'," & _
                                "doj = '" & SetQuateStr(DtToSet1 & "") & "'," & _
                                "status = 'Partner'," & _
                                "Funcn = ''," & _
                                "othersin = '" & SetQuateStr(SrcDr.Item("BUS_STATE").ToString) & "'," & _
                                "othersout = '" & SetQuateStr(SrcDr.Item("BUS_OTH").ToString) & "'," & _
                                "WebSite = ''," & _
                                "Share = 0," & _
                                "auth = '" & IIf(Val(SrcDr.Item("AUTH_SIGN").ToString) = 1, "true", "false") & "'," & _
                                "bywhom = '" & SetQuateStr(SrcDr.Item("AUTH_BY").ToString) & "'," & _
                                "deswhom = '" & SetQuateStr(SrcDr.Item("AUTH_STAT").ToString) & "'," & _
                                "tinno = '" & SetQuateStr(SrcDr.Item("SPECI_TIN").ToString) & "'," & _
                                "Room1 = '" & SetQuateStr(SrcDr.Item("FLAT").ToString) & "'," & _
                                "Road1 = '" & SetQuateStr(SrcDr.Item("BLDG").ToString) & "'," & _
                                "Area1 = '" & SetQuateStr(SrcDr.Item("AREA").ToString) & "'," & _
                                "State1 = 'GUJARAT'," & _
                                "City1 = '" & SetQuateStr(SrcDr.Item("CITY").ToString) & "'," & _
                                "Dist1 = '" & SetQuateStr(SrcDr.Item("TALUKA").ToString) & "'," & _
                                "pin1 = ''," & _
                                "tpno = '" & SetQuateStr(SrcDr.Item("PHONE").ToString) & "'," & _
                                "Fax1 = '" & SetQuateStr(SrcDr.Item("FAX").ToString) & "'," & _
                                "emailid = '" & SetQuateStr(SrcDr.Item("EMAIL").ToString) & "'," & _
                                "Room2 = '" & SetQuateStr(SrcDr.Item("P_FLAT").ToString) & "'," & _
                                "Road2 = '" & SetQuateStr(SrcDr.Item("P_BLDG").ToString) & "'," & _
                                "Area2 = '" & SetQuateStr(SrcDr.Item("P_AREA").ToString) & "'," & _
                                "State2 = 'GUJARAT'," & _
                                "City2 = '" & SetQuateStr(SrcDr.Item("P_CITY").ToString) & "'," & _
                                "Dist2 = '" & SetQuateStr(SrcDr.Item("P_TALUKA").ToString) & "'," & _
                                "pin2 = ''," & _
                                "tpno1 = '" & SetQuateStr(SrcDr.Item("P_PHONE").ToString) & "'," & _
                                "Fax2 = ''," & _
                                "Email2 = ''," & _
                                "UpdtFlg = 1,WitId = 0 where partnerid = " & DestPrtnRecIndx, True)
                        End If
                    Loop
                    ' As in the other methods, the command and reader are released here only when
                    ' no exception occurred.
                    SrcCmd.Dispose()
                    SrcDr.Close()
                Catch
                    ' Codes 047 and 048 record partner failures the same way as the other methods.
                    ErrStr = ErrStr & padright(BName.ToString.Trim & " /PRTNMAST/047/ " & Err.Description, 100, " ") & LF
                End Try

            Catch
                ErrStr = ErrStr & padright(BName.ToString.Trim & " /PRTNMAST/048/ " & Err.Description, 100, " ") & LF
            End Try
            ' Removes the N-prefixed partner file on both the success and error paths once RegNo
            ' is not blank.
            If My.Computer.FileSystem.FileExists(TxtSatVatPath.Text & "\" & TblName & ".dbf") Then
                My.Computer.FileSystem.DeleteFile(TxtSatVatPath.Text & "\" & TblName & ".dbf", Microsoft.VisualBasic.FileIO.UIOption.OnlyErrorDialogs, Microsoft.VisualBasic.FileIO.RecycleOption.DeletePermanently, Microsoft.VisualBasic.FileIO.UICancelOption.ThrowException)
            End If
        End If
    End Sub


End Class
