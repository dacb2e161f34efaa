' Imports one assessee's return data for a financial year from dBASE files into the tables reached
' through the master OLE DB connection. MainRetData builds the year folder path, opens an ODBC
' connection on it and empties the target tables. It then calls the import routines in a fixed
' order that depends on RetType. InsRetData works on an N-prefixed copy of a source table, reads
' the rows whose code starts with FileNo and sends each one to an import routine chosen by TblCnt.
' Errors are appended to the shared ErrStr instead of being raised. ChkAndAddComm adds or updates
' commodity rows by name and rate.
Imports System.Data.Odbc
Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form

    Public Sub MainRetData(ByVal AssMastCn As OleDb.OleDbConnection, ByVal Id As Integer, ByVal YearVal As Integer)
        Try
            ' The folder is named after the year pair, so YearVal 2015 gives "2015-16", because
            ' (2016).ToString.Substring(2) is "16".
            Dim SrcYearPath As String = TxtSatVatPath.Text & "\" & YearVal.ToString & "-" & (YearVal + 1).ToString.Substring(2)
            ' When the year folder does not exist, nothing is imported and nothing is logged.
            If My.Computer.FileSystem.DirectoryExists(SrcYearPath) = True Then
                ' With dbq set to the folder, each .dbf file in it can be queried as a table by
                ' name.
                Dim SrcYearCn As New OdbcConnection("Dsn=dBASE Files;dbq=" & SrcYearPath & "\;driverid=533;maxbuffersize=2048;pagetimeout=5")
                SrcYearCn.Open()
                ' NRETURN.dbf is the working copy of RETURN.dbf, and it is deleted at the end of
                ' this method.
                SetDbfForUse(SrcYearPath & "\RETURN.dbf", SrcYearPath & "\NRETURN.dbf", True)
                Try
                    ' The tables are emptied first so the import replaces earlier data. If any
                    ' delete throws, the deletes after it are skipped and one DELDATA/008 entry is
                    ' logged.
                    DBQuery(AssMastCn, "Delete * from Part1", True)
                    DBQuery(AssMastCn, "Delete * from Part2", True)
                    DBQuery(AssMastCn, "Delete * from Perc201", True)
                    DBQuery(AssMastCn, "Delete * from Part3", True)
                    DBQuery(AssMastCn, "Delete * from Part4", True)
                    DBQuery(AssMastCn, "Delete * from Part5", True)
                    DBQuery(AssMastCn, "Delete * from Part6", True)
                    DBQuery(AssMastCn, "Delete * from F202_1", True)
                    DBQuery(AssMastCn, "Delete * from Perc202", True)
                    DBQuery(AssMastCn, "Delete * from Customer", True)
                    DBQuery(AssMastCn, "Delete * from Supplier", True)
                    DBQuery(AssMastCn, "Delete * from Sales", True)
                    DBQuery(AssMastCn, "Delete * from Sales_Comm", True)
                    DBQuery(AssMastCn, "Delete * from Purchase", True)
                    DBQuery(AssMastCn, "Delete * from Purchase_Comm", True)
                    DBQuery(AssMastCn, "Delete * from RET3B", True)
                    DBQuery(AssMastCn, "Delete * from Challan", True)
                    DBQuery(AssMastCn, "Delete * from OGSTAXCRDT", False)
                Catch
                    ' Each ErrStr entry is padded to 100 characters and ends with LF. The tag
                    ' after the name identifies the stage that failed.
                    ErrStr = ErrStr & padright(BName.ToString.Trim & " /DELDATA/008/ " & Err.Description, 100, " "c) & LF
                End Try

                Try
                    ' RetType 1 reads RETURN with TblCnt 10, which routes to ImportLumpsumDet,
                    ' plus the F202A and F202B forms. Any other type reads the turnover, purchase,
                    ' sale, credit and tax tables instead.
                    If RetType = 1 Then
                        InsRetData(SrcYearPath, SrcYearCn, AssMastCn, "RETURN", 10, Id, YearVal)
                        Import201202AB(SrcYearPath, SrcYearCn, AssMastCn, "F202A", "F202ADET", "PURCHASE", "Purchase_COMM", 4, Id)
                        Import201202AB(SrcYearPath, SrcYearCn, AssMastCn, "F202B", "F202BDET", "SALES", "SALES_COMM", 3, Id)
                    Else
                        InsRetData(SrcYearPath, SrcYearCn, AssMastCn, "TURNOVER", 1, Id, YearVal)
                        InsRetData(SrcYearPath, SrcYearCn, AssMastCn, "PURCHASE", 1, Id, YearVal)
                        InsRetData(SrcYearPath, SrcYearCn, AssMastCn, "SALE_S", 2, Id, YearVal)
                        InsRetData(SrcYearPath, SrcYearCn, AssMastCn, "PUR_S", 3, Id, YearVal)
                        InsRetData(SrcYearPath, SrcYearCn, AssMastCn, "RETURN", 7, Id, YearVal)
                        InsRetData(SrcYearPath, SrcYearCn, AssMastCn, "CRMAST", 4, Id, YearVal)
                        InsRetData(SrcYearPath, SrcYearCn, AssMastCn, "TOT_TAX", 5, Id, YearVal)
                        Import201202AB(SrcYearPath, SrcYearCn, AssMastCn, "B201A", "INV_DET", "SALES", "SALES_COMM", 1, Id)
                        Import201202AB(SrcYearPath, SrcYearCn, AssMastCn, "PBILL", "PBIL_DET", "PURCHASE", "Purchase_COMM", 2, Id)
                    End If

                    ' The challan, CST, pending and e-filing imports run for both return types.
                    ImportChallanDet(SrcYearPath, SrcYearCn, AssMastCn, "TOT_S", 1, Id, YearVal)
                    ImportChallanDet(SrcYearPath, SrcYearCn, AssMastCn, "PENALTY", 2, Id, YearVal)
                    InsRetData(SrcYearPath, SrcYearCn, AssMastCn, "CST_S", 8, Id, YearVal)
                    InsRetData(SrcYearPath, SrcYearCn, AssMastCn, "CST", 9, Id, YearVal)
                    InsRetData(SrcYearPath, SrcYearCn, AssMastCn, "CST_INT", 11, Id, YearVal)
                    ImportCSTAppx12(SrcYearPath, SrcYearCn, AssMastCn, "CSTANN1", "CANN1DET", "CstAppdx", "CSTDet", 1, Id)
                    ImportCSTAppx12(SrcYearPath, SrcYearCn, AssMastCn, "CSTANN2", "CANN2DET", "CstAppdx", "CSTDet", 2, Id)
                    ImportRetFileDet(SrcYearPath, SrcYearCn, AssYrCn, "PENDING", Id, YearVal, 1)
                    ' EFILENT is read from the base path through SrcAssCn, not from the year
                    ' folder.
                    ImportRetFileDet(TxtSatVatPath.Text, SrcAssCn, AssYrCn, "EFILENT", Id, YearVal, 2)
                Catch
                    ' An exception that escapes any of these calls skips every import after it.
                    ErrStr = ErrStr & padright(BName.ToString.Trim & " /INSDATA/009/ " & Err.Description, 100, " "c) & LF
                End Try
                ' Failure to delete the working copy is ignored.
                If My.Computer.FileSystem.FileExists(SrcYearPath & "\NRETURN.dbf") = True Then
                    Try
                        My.Computer.FileSystem.DeleteFile(SrcYearPath & "\NRETURN.dbf", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
                    Catch
                    End Try
                End If
            End If

        Catch
            ' The OPNSRC/007 entry covers failures that happen before the inner handlers, such as
            ' opening the ODBC connection.
            ErrStr = ErrStr & padright(BName.ToString.Trim & " /OPNSRC/007/ " & Err.Description, 100, " "c) & LF
        End Try
    End Sub

    ''' <summary>
    ''' The sixth character of a row's CODE holds the period letter, and it is compared with the
    ''' first letter of RetPerd. For example, code "12345Q" against RetPerd "Monthly" compares Q
    ''' with M. When they differ, the table's rows are counted by "12345M" and by "12345Q". If both
    ''' counts are above zero, the larger count wins, ties go to Quarterly, and RetTyConv becomes 1.
    ''' If only one count is above zero, that period is used. The result is written to both assessee
    ''' tables and True is returned. When the letters match, nothing changes and False is returned.
    ''' </summary>
    Public Function SetMonQtrChange(ByVal AssMastCn As OleDb.OleDbConnection, ByVal SrcYearCn As OdbcConnection, ByVal SrcPartDr As OdbcDataReader, ByVal NewTblNm As String, ByVal Id As Integer) As String
        Dim TurnFlg As Boolean = False
        If Mid(SrcPartDr("CODE").ToString, 6, 1) <> Mid(RetPerd, 1, 1) Then
            ' The first five characters of CODE are the file number, so this counts the same
            ' file's rows for each period letter.
            Dim TotMon As Integer = Val(GetDbfValue(SrcYearCn, "Select Count(*) FROM " & NewTblNm & " WHERE MID([CODE],1,6) = '" & Mid(SrcPartDr("CODE").ToString, 1, 5).Replace("'", "''") & "M'", "", ""))
            Dim TotQtr As Integer = Val(GetDbfValue(SrcYearCn, "Select Count(*) FROM " & NewTblNm & " WHERE MID([CODE],1,6) = '" & Mid(SrcPartDr("CODE").ToString, 1, 5).Replace("'", "''") & "Q'", "", ""))
            Dim RetTyConv As Integer = 0
            Dim ConvMon As String = ""
            If TotQtr > 0 And TotMon > 0 Then
                If TotQtr >= TotMon Then
                    RetPerd = "Quarterly"
                    RetTyConv = 1
                    ConvMon = ""
                ElseIf TotMon > TotQtr Then
                    RetPerd = "Monthly"
                    RetTyConv = 1
                    ConvMon = ""
                End If
            ElseIf TotQtr > 0 Then
                RetPerd = "Quarterly"
            ElseIf TotMon > 0 Then
                RetPerd = "Monthly"
            End If
            ' RetPerd is shared state, so later rows are compared against the updated period.
            DBQuery(AssYrCn, "Update Assesses Set [Type] = '" & RetPerd & "' where Id = '" & Id & "'", True)
            DBQuery(AssMastCn, "Update Assesses_master Set [Type] = '" & RetPerd & "',[RetTyConv] = '" & RetTyConv & "',[ConvMon] = '" & ConvMon & "'", True)
            TurnFlg = True
        End If
        Return TurnFlg
    End Function

    ''' <summary>
    ''' The source table's rows for the current FileNo are read and each row is passed to the
    ''' routine selected by TblCnt. A failure in one row is logged and the loop moves on to the next
    ''' row.
    ''' </summary>
    Public Sub InsRetData(ByVal SrcYearPath As String, ByVal SrcYearCn As OdbcConnection, ByVal AssMastCn As OleDb.OleDbConnection, ByVal SrcTblNm As String, ByVal TblCnt As Integer, ByVal Id As Integer, ByVal YearVal As Integer)
        Dim NewTblNm As String = "N" & SrcTblNm
        ' The working name is kept to eight characters, so "TURNOVER" becomes "NTURNOVER" and is
        ' then cut to "NTURNOVE".
        If NewTblNm.Length > 8 Then NewTblNm = Mid(NewTblNm, 1, 8)
        Try
            SetDbfForUse(SrcYearPath & "\" & SrcTblNm & ".dbf", SrcYearPath & "\" & NewTblNm & ".dbf", True)
            Try
                ' A row matches when its first five CODE characters, trimmed, equal FileNo with
                ' trailing spaces removed. Quotes are doubled so that FileNo cannot break the
                ' literal.
                Dim SrcPartCm As New OdbcCommand("select * from " & NewTblNm & " where TRIM(MID([CODE],1,5)) = '" & RTrim(FileNo).Replace("'", "''") & "'", SrcYearCn)
                Dim SrcPartDr As OdbcDataReader = SrcPartCm.ExecuteReader
                Dim TurnFlg As Boolean = False
                Do While SrcPartDr.Read
                    Try
                        ' GetMonDate returns the period's start and end dates as a two-element
                        ' array.
                        Dim Fromdt() As String = GetMonDate(SrcPartDr, YearVal)
                        Dim FromDat As String = Fromdt(0)
                        Dim ToDat As String = Fromdt(1)
                        ' Chk4InsRec decides whether the row is imported, and it receives True
                        ' only when RetType is 1.
                        If Chk4InsRec(SrcYearCn, SrcPartDr, IIf(RetType = 1, True, False), YearVal, FromDat) = True Then
                            ' The period check runs at most once per table, because TurnFlg stays
                            ' True after a change. The check is skipped for rows whose FromDat
                            ' begins with "31".
                            If Mid(FromDat, 1, 2) <> "31" And TurnFlg = False Then
                                TurnFlg = SetMonQtrChange(AssMastCn, SrcYearCn, SrcPartDr, NewTblNm, Id)
                            End If
                            Select Case TblCnt
                                Case 1
                                    If SrcTblNm = "TURNOVER" Then
                                        ImportPart1(SrcPartDr, AssMastCn, FromDat, ToDat, Id, 1)
                                    Else
                                        ImportPart1(SrcPartDr, AssMastCn, FromDat, ToDat, Id, 2)
                                    End If
                                Case 2
                                    ' The serial number returned by the commodity-wise import is
                                    ' the number ImportPart2 starts from.
                                    Dim FromSlNo As Integer = ImportCommWiseDet23(SrcPartDr, AssMastCn, FromDat, ToDat, Id, 2, YearVal)
                                    ImportPart2(AssMastCn, FromDat, ToDat, Id, FromSlNo)
                                Case 3
                                    Dim FromSlNo As Integer = ImportCommWiseDet23(SrcPartDr, AssMastCn, FromDat, ToDat, Id, 3, YearVal)
                                    ImportPart3(AssMastCn, FromDat, ToDat, Id, FromSlNo)
                                    ' The ENTRYTAX of the purchase row with the same code is
                                    ' stored as PURTX on the Part3 row for this period.
                                    Dim lumpsum As Double = Val(GetDbfValue(SrcYearCn, "Select ENTRYTAX FROM NPURCH WHERE [CODE] = '" & SrcPartDr("CODE").ToString.Replace("'", "''") & "'", "PURCHASE.DBF", "NPURCH.DBF"))
                                    DBQuery(AssMastCn, "UPDATE PART3 SET PURTX = " & lumpsum & " WHERE FROMDAT = '" & FromDat & "'", True)
                                Case 4
                                    ImportPart4(SrcPartDr, AssMastCn, FromDat, ToDat, Id, 1, YearVal)
                                Case 5
                                    ImportPart4(SrcPartDr, AssMastCn, FromDat, ToDat, Id, 2, YearVal)
                                    ImportPart5(SrcPartDr, AssMastCn, FromDat, ToDat, Id, YearVal)
                                    ImportPart6(SrcPartDr, AssMastCn, FromDat, ToDat, Id)
                                Case 6
                                    Try
                                        ' The Part6 total is Val1 plus the interest and penalty
                                        ' sums of that period's challans. For example, 1000 + 50 +
                                        ' 20 gives 1070. Any error in this block is silently
                                        ' ignored.
                                        Dim total As Double = Val(GetValue(AssMastCn, "Select Val1 from Part6 where fromdat = '" & FromDat & "'"))
                                        Dim isum As Double = Val(GetValue(AssMastCn, "Select sum(Interest) from Challan where Fromdate = '" & FromDat & "'"))
                                        Dim psum As Double = Val(GetValue(AssMastCn, "Select sum(penalty) from Challan where Fromdate = '" & FromDat & "'"))
                                        Dim sum As Double = Val(GetValue(AssMastCn, "Select sum(total) from Challan where Fromdate = '" & FromDat & "'"))
                                        Dim gsum As Double = total + isum + psum
                                        Dim ChlNo As Double = GetValue(AssMastCn, "Select challanno from Challan where Fromdate = '" & FromDat & "'")
                                        Dim ChlDt As Double = GetValue(AssMastCn, "Select date from Challan where Fromdate = '" & FromDat & "'")
                                        Dim bankname As Double = GetValue(AssMastCn, "Select bankname from Challan where Fromdate = '" & FromDat & "'")
                                        DBQuery(AssMastCn, "Update Part6 set [val2] = " & isum & ",[val3] = " & psum & ",[total] = " & gsum & ",[Challan] = '" & ChlNo & "',[dateofpay] = '" & ChlDt & "',[bnkamt] = '" & bankname & "',[val24] = " & sum & " where fromdat = '" & FromDat & "'", True)
                                    Catch
                                    End Try
                                Case 7
                                    ImportGenDet(SrcPartDr, AssMastCn, FromDat, ToDat, Id)
                                    ' The sales adjustments use flag 1 and the purchase
                                    ' adjustments use flag 2, both for the current row's code and
                                    ' period.
                                    SalesPurchAdjDet(SrcYearPath, SrcYearCn, AssMastCn, "SALANN1", SrcPartDr("CODE").ToString, FromDat, ToDat, 1, YearVal)
                                    SalesPurchAdjDet(SrcYearPath, SrcYearCn, AssMastCn, "PURANN2", SrcPartDr("CODE").ToString, FromDat, ToDat, 2, YearVal)
                                Case 8
                                    ImportCSTCommDet(SrcPartDr, AssMastCn, FromDat, ToDat, Id)
                                Case 9
                                    ImportCSTDet(SrcYearCn, SrcPartDr, AssMastCn, FromDat, ToDat, Id)
                                Case 10
                                    ImportLumpsumDet(SrcYearCn, SrcPartDr, AssMastCn, FromDat, ToDat, Id, YearVal)
                                Case 11
                                    ImportCSTChlDet(SrcYearCn, SrcPartDr, AssMastCn, FromDat, ToDat, Id, YearVal)
                            End Select
                        End If
                    Catch
                        ' The tag includes the table number, so a failure in TblCnt 7 is logged as
                        ' INSPART7/013.
                        ErrStr = ErrStr & padright(BName.ToString.Trim & " /INSPART" & TblCnt.ToString & "/013/ " & Err.Description, 100, " "c) & LF
                    End Try
                Loop
                SrcPartCm.Dispose()
                SrcPartDr.Close()
            Catch
                ' SRCOPN/012 covers failures in building the query or opening the reader.
                ErrStr = ErrStr & padright(BName.ToString.Trim & " /SRCOPN/012/ " & Err.Description, 100, " "c) & LF
            End Try
        Catch
            ' MAINRET/011 covers failures in preparing the working copy.
            ErrStr = ErrStr & padright(BName.ToString.Trim & " /MAINRET/011/ " & Err.Description, 100, " "c) & LF
        End Try
        ' The working copy goes, as the other routines' copies do.
        If My.Computer.FileSystem.FileExists(SrcYearPath & "\" & NewTblNm & ".dbf") = True Then
            ' The copy is deleted whether or not the import succeeded. An error here is not caught
            ' locally, so it reaches the caller.
            My.Computer.FileSystem.DeleteFile(SrcYearPath & "\" & NewTblNm & ".dbf", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
        End If
    End Sub

    ''' <summary>
    ''' Each commodity row for FileNo in TblNm, read through SrcAssCn, is passed to ChkAndAddComm.
    ''' The N-prefixed copy in the base path is then deleted.
    ''' </summary>
    Public Sub InsMastCommDet(ByVal AssMastCn As OleDb.OleDbConnection, ByVal TblNm As String, ByVal ComFlg As Integer, ByVal id As Integer _
    , ByVal YearVal As Integer)
        Dim SrcCommCm As New OdbcCommand("select * from " & TblNm & " where File_No = '" & RTrim(FileNo).Replace("'", "''") & "'", SrcAssCn)
        Dim CommDr As OdbcDataReader = SrcCommCm.ExecuteReader
        Do While CommDr.Read
            Try
                Dim ComName As String = CommDr("COMMODITY").ToString
                Dim ComRate As Double = Val(CommDr("RATE").ToString)
                ChkAndAddComm(AssMastCn, ComFlg, YearVal, ComRate, ComName)
            Catch
                ' A failing commodity row is logged as COMMAST/025 and the loop continues with the
                ' next row.
                ErrStr = ErrStr & padright(BName.ToString.Trim & " /COMMAST/025/ " & Err.Description, 100, " "c) & LF
            End Try
        Loop
        SrcCommCm.Dispose()
        CommDr.Close()
        ' The name here is not cut to eight characters as it is in InsRetData.
        If My.Computer.FileSystem.FileExists(TxtSatVatPath.Text & "\N" & TblNm & ".dbf") = True Then
            My.Computer.FileSystem.DeleteFile(TxtSatVatPath.Text & "\N" & TblNm & ".dbf", FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
        End If
    End Sub

    Public Sub ChkAndAddComm(ByVal AssMastCn As OleDb.OleDbConnection, ByVal ComFlg As Integer, _
    ByVal YearVal As Double, ByVal ComRate As Double, ByVal ComName As String)
        ' Rate 1 maps to 0, rate 4 to 1 and rate 12.5 to 2.5. Any other rate keeps the initial 0.
        ' The value is stored as addperc.
        Dim str As String = 0
        Select Case ComRate
            Case 1.0
                str = 0
            Case 4.0
                str = 1
            Case 12.5
                str = 2.5
        End Select
        ' GetRefCode receives the trimmed name before its quotes are doubled.
        Dim RefCode As String = GetRefCode(TxtEVatPath.Text, YearVal, ComRate, str, ComName.Trim)

        ComName = ComName.Replace("'", "''")
        ' A commodity is matched by both name and rate, so the same name at a different rate
        ' creates a new row.
        Dim Id As Integer = Val(GetValue(AssMastCn, "Select Id from Commodities where ComPrn = '" & ComName & "' and [Perc] = " & ComRate))
        If Id = 0 Then
            ' A new row is inserted with only its Id, and the update below fills in the rest. For
            ' an existing row, ComFlg is forced to 0, so spoptn is reset.
            Id = GetNextId(AssMastCn, "Commodities", "id")
            DBQuery(AssMastCn, "Insert Into Commodities (Id) Values (" & Id & ")", True)
        Else
            ComFlg = 0
        End If
        ' New rows and existing rows are finished by the same update. HsnCode is always set to
        ' empty.
        DBQuery(AssMastCn, "Update Commodities Set [ComId] = '" & RefCode & "',[ComPrn] = '" & ComName & "',[HsnCode] = '',[Perc] = '" & ComRate & "',[spoptn] = " & ComFlg & ",[addperc] = " & str & " where id = " & Id, True)

    End Sub

End Class
