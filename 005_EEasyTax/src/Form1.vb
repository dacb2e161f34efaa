' Copies party records from a dBASE table PARTY003 in the source folder into the Jet database
' Assesses.mdb under the destination's Data\FinYear folder, and into one Assesses_Master.mdb per
' dealer. BtnPrcd_Click checks both paths and opens an ODBC reader over the dBASE rows and an OLE
' DB connection to Assesses.mdb. When ChkRem is ticked and Assesses already has rows, it first
' clears that table and the year's dealer folders. It then refills the shared AssArr array for
' each source row and hands it to SetDealer. SetDealer finds or creates the dealer's Id, updates
' Assesses, then prepares and updates that Id's own master database; it uses AssVATCn, so that
' connection must already be open. GetValue, GetValueOledb and GetNextId are single-value query
' helpers used along the way.
Option Explicit On
Imports System.Data.OleDb
Imports System.Data.Odbc
Imports System.Windows.Forms
Public Class Form1
    ''' <summary>
    ''' The ODBC connection and reader stay open for the whole transfer loop, and GetValue runs the
    ''' group and nature lookups on this same connection while the reader is open.
    ''' </summary>
    Dim AssDbfCn As New OdbcConnection
    Dim AssDbfCmd As New OdbcCommand
    Dim AssDbfDr As OdbcDataReader
    ''' <summary>
    ''' The click handler and SetDealer both replace this command, so the command disposed at the
    ''' end of the transfer is whichever one was created last.
    ''' </summary>
    Dim AssVATCmd As New OleDbCommand
    Dim MasterCmd As New OleDbCommand
    Dim AssVATDr As OleDbDataReader
    Dim AssVATCn As New OleDbConnection
    ''' <summary>
    ''' SetDealer recreates this connection for every dealer, because each dealer has its own
    ''' database file.
    ''' </summary>
    Dim MasterCn As New OleDbConnection
    ''' <summary>
    ''' There are 51 slots, 0 to 50, and each source row fills 0 to 31. Slot 9 holds the status text
    ''' and 10 its numeric code. Slots 13 and 14 hold the TIN and its date, and 15 and 16 the CST
    ''' number and date. Slot 22 holds the lump-sum flag as 0 or 1, 23 and 24 the group code and
    ''' name, and 25 the nature code as a number. Slot 29 holds Quarterly or Monthly.
    ''' </summary>
    Dim AssArr(50) As String
    ''' <summary>
    ''' Selects the year folder under Data, both for Assesses.mdb and for the per-dealer folders.
    ''' </summary>
    Dim FinYear As String = "2009"
    ''' <summary>
    ''' Down and Enter move focus forward by sending Tab, and Up sends Shift+Tab. F10 runs the
    ''' transfer, while F6 and Escape close the form. F10 is the only one of these keys not marked
    ''' as handled.
    ''' </summary>
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Down, Keys.Enter
                e.Handled = True
                SendKeys.Send("{Tab}")
            Case Keys.Up
                e.Handled = True
                SendKeys.Send("+{Tab}")
            Case Keys.F10
                BtnPrcd_Click(sender, e)
            Case Keys.F6, Keys.Escape
                e.Handled = True
                BtnExt_Click(sender, e)
        End Select
    End Sub
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' BtnPrcd_Click expects PARTY003.dbf directly inside the source path and
        ' Data\FinYear\Assesses.mdb under the destination path.
        Me.TxtSrcPath.Text = "C:\EASYTAX"
        Me.TxtDestPath.Text = "C:\MELVIZA"
        Me.CenterToScreen()
    End Sub
    ''' <summary>
    ''' Doubling each single quote lets a value sit inside a '...' SQL literal, so A'B becomes A''B.
    ''' Nothing becomes an empty string.
    ''' </summary>
    Private Function SqlText(ByVal value As String) As String
        If value Is Nothing Then Return ""
        Return value.Replace("'", "''")
    End Function
    ''' <summary>
    ''' A dealer is matched on both TIN (slot 0 is the name, slot 13 the TIN). The Id is compared
    ''' and written as quoted text throughout.
    ''' </summary>
    Sub SetDealer(ByVal AssArr As String())
        Dim Id As Integer = Val(GetValueOledb(AssVATCn, "Select Id from Assesses where TinNo = '" & SqlText(AssArr(13)) & "' and AName = '" & SqlText(AssArr(0)) & "'", True))
        ' When no row matches or the lookup fails, GetValueOledb returns "" and Val gives 0, so a
        ' new row is made.
        If Id <= 0 Then
            ' An empty Assesses table yields 1 here, and a failing GetNextId yields 0.
            Id = GetNextId(AssVATCn, "Assesses", "Id")
            Try
                ' Only the id is inserted. The update below fills the other columns and runs even
                ' if this insert failed.
                AssVATCmd = New OleDbCommand("Insert into assesses (id) Values('" & Id & "')", AssVATCn)
                AssVATCmd.ExecuteNonQuery()
            Catch
                MsgBox("INSERTION ERROR :" & vbNewLine & AssArr(0))
            End Try
        End If
        Try
            ' Here status takes the text form from slot 9, and Area takes the third address line.
            ' The lumpsum value is left unquoted because the caller has already turned it into 0
            ' or 1.
            AssVATCmd = New OleDbCommand("Update Assesses Set Aname = '" & SqlText(AssArr(0)) & "',Fileno = '" & SqlText(AssArr(1)) & "',Area = '" & SqlText(AssArr(4)) & "',city = '" & SqlText(AssArr(5)) & _
                                                          "',tpno = '" & SqlText(AssArr(7)) & "',panno = '" & SqlText(AssArr(8)) & "',status = '" & SqlText(AssArr(9)) & _
                                                          "',mobile = '" & SqlText(AssArr(11)) & "',emailid = '" & SqlText(AssArr(12)) & "',tinno = '" & SqlText(AssArr(13)) & "',tindate = '" & SqlText(AssArr(14)) & _
                                                          "',cstno = '" & SqlText(AssArr(15)) & "',cstdate = '" & SqlText(AssArr(16)) & "',regno = '" & SqlText(AssArr(18)) & "',lumpsum = " & AssArr(22) & ",GrpNm = '" & SqlText(AssArr(24)) & "',juris = '" & SqlText(AssArr(27)) & "',type = '" & SqlText(AssArr(29)) & "',oname = '" & SqlText(AssArr(30)) & "' where id = '" & Id & "'", AssVATCn)
            AssVATCmd.ExecuteNonQuery()
        Catch
            MsgBox("UPDATE ASSESSEE ERROR :" & vbNewLine & AssArr(0))
        End Try
        ' Each dealer gets Data\FinYear\Id\Assesses_Master.mdb. When that file is missing, it is
        ' copied from the UpdateDB89 template.
        If My.Computer.FileSystem.FileExists(TxtDestPath.Text & "\Data\" & FinYear & "\" & Id & "\Assesses_Master.mdb") = False Then
            My.Computer.FileSystem.CopyFile(Me.TxtDestPath.Text & "\UpdateDB89\Assesses_Master.mdb", TxtDestPath.Text & "\Data\" & FinYear & "\" & Id & "\Assesses_Master.mdb")
        End If
        MasterCn = New OleDbConnection
        MasterCmd = New OleDbCommand
        MasterCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & TxtDestPath.Text & "\Data\" & FinYear & "\" & Id & "\Assesses_Master.mdb"
        MasterCn.Open()
        ' The count is 0 both for an empty table and for a missing one, since a failed query
        ' returns "". In either case the create below is tried, and its error is swallowed if the
        ' table already exists.
        If Val(GetValueOledb(MasterCn, "Select count(*) from Assesses_master", True)) = 0 Then
            Try
                MasterCmd = New OleDbCommand("Create table Assesses_master ([assessesid] text,[rbfno] text,[building] text,[rsl] text,[alw] text,[postoffice] text,[taluka] text,[city] text,[district] text,[pincode] text,[tpno] text,[faxno] text,[emailid] text,[website] text,[bname] text,[panno] text,[iecode] text,[ceregno] text,[eessvsno] text,[enroll] text,[regno] text,[status] text,[detailprop] text,[tinno] text,[fileno] text,[type] text,[cstno] text,[cstdate] text,[exemption] integer,[deferment] integer,[shd3] integer,[juris] text,[addressj] text,[state] text,[tpno2] text,[mobile] text,[tindate] text,[lumpsum] integer,[PermNo] text,[ServTxNo] text,[SSINo] text,[AuditorNm] text,[MembNo] text,[RetTyConv] text,[ConvMon] text,[GRPNM] text,[MunicNo] text,[AdtApl] text,[eFileApl] text)", MasterCn)
                MasterCmd.ExecuteNonQuery()
            Catch
            End Try
            Try
                ' Seeds the single row. The nested update blanks or zeroes the columns the source
                ' does not supply, so they are not left null.
                MasterCmd = New OleDbCommand("Insert into Assesses_Master ([assessesid]) Values('" & Id & "')", MasterCn)
                MasterCmd.ExecuteNonQuery()
                Try
                    ' This update has no WHERE clause and so sets every row; after inserting into
                    ' an empty table, that means just the seeded row.
                    MasterCmd = New OleDbCommand("Update Assesses_Master Set rsl = '',postoffice = '',taluka = '',district = '',faxno = '',website = '',detailprop = '',exemption = 0,deferment = 0,shd3 = 0,state = '',tpno2 = '',PermNo = '',SSINo = '',AuditorNm = '',MembNo = '',RetTyConv = '',ConvMon = '',MunicNo = '',AdtApl = '',eFileApl = ''", MasterCn)
                    MasterCmd.ExecuteNonQuery()
                Catch
                End Try
            Catch
            End Try
        End If
        Try
            ' Unlike the Assesses update, status here takes the numeric code from slot 10. Again
            ' there is no WHERE clause, so every row in the dealer's table is overwritten.
            MasterCmd = New OleDbCommand("Update Assesses_Master Set  bname = '" & SqlText(AssArr(0)) & "',fileno = '" & SqlText(AssArr(1)) & "',rbfno = '" & SqlText(AssArr(2)) & "',building = '" & SqlText(AssArr(3)) & _
                                                                  "',alw = '" & SqlText(AssArr(4)) & "',city = '" & SqlText(AssArr(5)) & "',Pincode = '" & SqlText(AssArr(6)) & "',tpno = '" & SqlText(AssArr(7)) & "',panno = '" & SqlText(AssArr(8)) & _
                                                                  "',status = '" & SqlText(AssArr(10)) & "',mobile = '" & SqlText(AssArr(11)) & _
                                                                  "',emailid = '" & SqlText(AssArr(12)) & "',tinno = '" & SqlText(AssArr(13)) & "',tindate = '" & SqlText(AssArr(14)) & _
                                                                  "',cstno = '" & SqlText(AssArr(15)) & "',cstdate = '" & SqlText(AssArr(16)) & _
                                                                  "',enroll = '" & SqlText(AssArr(17)) & "',regno = '" & SqlText(AssArr(18)) & _
                                                                  "',iecode = '" & SqlText(AssArr(19)) & "',ceregno = '" & SqlText(AssArr(20)) & _
                                                                  "',eessvsno = '" & SqlText(AssArr(21)) & "',lumpsum = " & AssArr(22) & ",GrpNm = '" & SqlText(AssArr(24)) & "',juris = '" & SqlText(AssArr(27)) & "',addressj = '" & SqlText(AssArr(28)) & _
                                                                  "',type = '" & SqlText(AssArr(29)) & "',ServTxNo = '" & SqlText(AssArr(21)) & "',PERMNO = '" & SqlText(AssArr(31)) & "'", MasterCn)
            MasterCmd.ExecuteNonQuery()
        Catch
        End Try
        ' The nature table is expected to come with the template. This step is not wrapped in a
        ' Try, so an error here leaves SetDealer and the click handler.
        If Val(GetValueOledb(MasterCn, "Select count(*) from nature", True)) = 0 Then
            MasterCmd = New OleDbCommand("Insert Into nature (assessesid) values ('" & Id & "')", MasterCn)
            MasterCmd.ExecuteNonQuery()
        End If
        Try
            ' At most one flag is set. For example, a nature code of 3 gives no3 = 1 and the other
            ' thirteen flags 0. A code of 0, or any code above 14, leaves all fourteen at 0.
            MasterCmd = New OleDbCommand("Update nature Set no1 = " & IIf(AssArr(25) = 1, 1, 0) & ",no2 = " & IIf(AssArr(25) = 2, 1, 0) & ",no3 = " & IIf(AssArr(25) = 3, 1, 0) & ",no4 = " & IIf(AssArr(25) = 4, 1, 0) & _
                             ",no5 = " & IIf(AssArr(25) = 5, 1, 0) & ",no6 = " & IIf(AssArr(25) = 6, 1, 0) & ",no7 = " & IIf(AssArr(25) = 7, 1, 0) & ",no8 = " & IIf(AssArr(25) = 8, 1, 0) & _
                             ",no9 = " & IIf(AssArr(25) = 9, 1, 0) & ",no10 = " & IIf(AssArr(25) = 10, 1, 0) & ",no11 = " & IIf(AssArr(25) = 11, 1, 0) & ",no12 = " & IIf(AssArr(25) = 12, 1, 0) & _
                             ",no13 = " & IIf(AssArr(25) = 13, 1, 0) & ",no14 = " & IIf(AssArr(25) = 14, 1, 0), MasterCn)
            MasterCmd.ExecuteNonQuery()
        Catch
        End Try
        ' The dealer's file is closed before the next dealer opens its own file through the same
        ' fields.
        MasterCmd.Dispose()
        MasterCn.Close()
    End Sub

    ''' <summary>
    ''' Takes MAX(Val(field)) so that text ids compare as numbers. For example, ids '1', '2' and
    ''' '10' give 11, not '2' + 1. A NULL maximum from an empty table keeps MaxId at 1. On any error
    ''' a message is shown and the function returns the Integer default of 0.
    ''' </summary>
    Public Function GetNextId(ByRef con As OleDbConnection, ByVal Tablenm As String, ByVal IdFld As String) As Integer
        Dim StrSql As String
        Dim MaxId As Integer = 1


        Try
            StrSql = "SELECT MAX(Val(" + IdFld + ")) FROM " + Tablenm
            Dim Drx As OleDbDataReader
            Dim Cmdx As New OleDbCommand(StrSql, con)
            Drx = Cmdx.ExecuteReader()
            Drx.Read()
            If Not IsDBNull(Drx.Item(0)) Then
                MaxId = Val(Drx.Item(0)) + 1
            End If
            Cmdx.Dispose()
            Drx.Close()
            GetNextId = MaxId
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Critical, "NEXT ID ERROR")
            Exit Function
        End Try
    End Function

    ''' <summary>
    ''' Returns the first column of the first row as a string. It returns "" when there is no row or
    ''' the query fails; the error message is shown only when MsgDispFlg is True.
    ''' </summary>
    Public Function GetValue(ByRef con As OdbcConnection, ByVal cmdstr As String, Optional ByVal MsgDispFlg As Boolean = True) As String
        GetValue = ""
        Try
            Dim cmd As OdbcCommand = Nothing
            Dim rd As OdbcDataReader
            cmd = New OdbcCommand(cmdstr, con)
            rd = cmd.ExecuteReader
            rd.Read()
            ' The field type can be read even when there are no rows, so a Double column with no
            ' row returns "0". Otherwise the value goes through Val, so a null gives 0.
            If rd.GetFieldType(0).ToString = "System.Double" Then GetValue = "0"
            If rd.HasRows Then
                If rd.GetFieldType(0).ToString = "System.Double" Then
                    GetValue = Val(rd(0).ToString)
                Else
                    GetValue = rd(0).ToString
                End If
            End If
            cmd.Dispose()
            rd.Close()
        Catch
            If MsgDispFlg Then
                MsgBox(Err.Description, MsgBoxStyle.Critical, Err.Source)
            End If
        End Try
    End Function

    ''' <summary>
    ''' Works the same way as GetValue over OLE DB. SetDealer relies on its "" and "0" results both
    ''' turning into 0 under Val.
    ''' </summary>
    Public Function GetValueOledb(ByRef con As OleDbConnection, ByVal cmdstr As String, Optional ByVal MsgDispFlg As Boolean = True) As String
        GetValueOledb = ""
        Try
            Dim cmd As OleDbCommand = Nothing
            Dim rd As OleDbDataReader
            cmd = New OleDbCommand(cmdstr, con)
            rd = cmd.ExecuteReader
            rd.Read()
            If rd.GetFieldType(0).ToString = "System.Double" Then GetValueOledb = "0"
            If rd.HasRows Then
                If rd.GetFieldType(0).ToString = "System.Double" Then
                    GetValueOledb = Val(rd(0).ToString)
                Else
                    GetValueOledb = rd(0).ToString
                End If
            End If
            cmd.Dispose()
            rd.Close()
        Catch
            If MsgDispFlg Then
                MsgBox(Err.Description, MsgBoxStyle.Critical, Err.Source)
            End If
        End Try
    End Function
    ''' <summary>
    ''' Runs the whole transfer and then ends the application, so this handler can run only once per
    ''' program start.
    ''' </summary>
    Private Sub BtnPrcd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrcd.Click
        ' The source file is checked before the destination database, so only the first missing
        ' path is reported.
        If My.Computer.FileSystem.FileExists(TxtSrcPath.Text & "\PARTY003.dbf") = False Then
            MsgBox("Please Check Source path !", MsgBoxStyle.Information, "PATH ERROR")
        ElseIf My.Computer.FileSystem.FileExists(TxtDestPath.Text & "\Data\" & FinYear & "\Assesses.mdb") = False Then
            MsgBox("Please Check MelviZa path !", MsgBoxStyle.Information, "PATH ERROR")
        Else
            'Dbase Connection
            AssDbfCn.ConnectionString = "Dsn=dBASE Files;dbq=" & TxtSrcPath.Text & "\;"
            AssDbfCn.Open()
            AssDbfCmd = New OdbcCommand("select * from Party003", AssDbfCn)
            AssDbfCmd.ExecuteNonQuery()
            AssDbfDr = AssDbfCmd.ExecuteReader()
            AssVATCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & TxtDestPath.Text & "\Data\" & FinYear & "\Assesses.mdb"
            AssVATCn.Open()

            'OleDb Connection
            AssVATCmd = New OleDbCommand("select * from Assesses", AssVATCn)
            AssVATCmd.ExecuteNonQuery()
            ' The first Assesses row is read only to see whether the table has data. ChkRem then
            ' decides whether that data is wiped.
            AssVATDr = AssVATCmd.ExecuteReader()
            AssVATDr.Read()
            If AssVATDr.HasRows Then
                If ChkRem.Checked Then
                    AssVATCmd = New OleDbCommand("Delete * from Assesses", AssVATCn)
                    AssVATCmd.ExecuteNonQuery()
                    Try
                        ' This removes every per-dealer folder of the year with its master
                        ' database; Assesses.mdb, open above, stays. Errors from the delete are ignored.
                        For Each DlrDir As String In My.Computer.FileSystem.GetDirectories(TxtDestPath.Text & "\Data\" & FinYear)
                            My.Computer.FileSystem.DeleteDirectory(DlrDir, FileIO.DeleteDirectoryOption.DeleteAllContents)
                        Next
                    Catch
                    End Try
                End If
            End If

            Dim AddDlrFl As Boolean = False
            ' When ChkConfirm is ticked, the user is asked about each dealer before it is added.
            If ChkConfirm.Checked Then AddDlrFl = True
            ' The Count(*) string is converted to the progress bar's Integer maximum.
            Pb.Maximum = GetValue(AssDbfCn, "Select Count(*) from Party003")
            While AssDbfDr.Read()
                ' Resetting every slot to a single space stops values from the previous row
                ' leaking into this one. This matters for slots only written conditionally, such
                ' as 9, 10, 14 and 24.
                For id = 0 To AssArr.Length - 1
                    AssArr(id) = " "
                Next
                AssArr(0) = IIf(Not IsDBNull(AssDbfDr.Item("PartyName")), AssDbfDr.Item("PartyName"), "")  'AssesseeName
                AssArr(1) = IIf(Not IsDBNull(AssDbfDr.Item("FileNo")), AssDbfDr.Item("FileNo"), "")  'FileNo
                AssArr(2) = IIf(Not IsDBNull(AssDbfDr.Item("Add1")), AssDbfDr.Item("Add1"), "")
                AssArr(3) = IIf(Not IsDBNull(AssDbfDr.Item("Add2")), AssDbfDr.Item("Add2"), "")
                AssArr(4) = IIf(Not IsDBNull(AssDbfDr.Item("Add3")), AssDbfDr.Item("Add3"), "")
                AssArr(5) = IIf(Not IsDBNull(AssDbfDr.Item("City")), AssDbfDr.Item("City"), "")
                AssArr(6) = IIf(Not IsDBNull(AssDbfDr.Item("Pin")), AssDbfDr.Item("Pin"), "")
                AssArr(7) = IIf(Not IsDBNull(AssDbfDr.Item("Tele")), AssDbfDr.Item("Tele"), "")
                AssArr(8) = IIf(Not IsDBNull(AssDbfDr.Item("PAN")), AssDbfDr.Item("PAN"), "")
                'tpno
                'panno
                If Not IsDBNull(AssDbfDr.Item("StatusCode")) Then
                    ' Maps the source status to text in slot 9 and a target code in slot 10. For
                    ' example, 3 gives "HUF" and "5", and 4 gives "Private Ltd. Co." and "3".
                    ' Codes 5 to 7 all become Association with code 9, and unknown codes become
                    ' Others with code 10.
                    Select Case Val(AssDbfDr.Item("StatusCode").ToString.Trim)   'Category
                        Case 1 '"Sole Proprietorship"is 1
                            AssArr(9) = "Sole Proprietorship"
                            AssArr(10) = "1"
                        Case 2   '"Partnership is 2"
                            AssArr(9) = "Partnership"
                            AssArr(10) = "2"
                        Case 3  '"HUF is 3"
                            AssArr(9) = "HUF"
                            AssArr(10) = "5"
                        Case 4  '"Private Ltd. Co. is 4"
                            AssArr(9) = "Private Ltd. Co."
                            AssArr(10) = "3"
                        Case 5  '"Association is 5"
                            AssArr(9) = "Association"
                            AssArr(10) = "9"
                        Case 6
                            AssArr(9) = "Association"
                            AssArr(10) = "9"
                        Case 7
                            AssArr(9) = "Association"
                            AssArr(10) = "9"
                        Case 8  '"Local Authority is 8"   
                            AssArr(9) = "Local Authority"
                            AssArr(10) = "6"
                        Case 9 '"others is 9"
                            AssArr(9) = "Others"
                            AssArr(10) = "10"
                        Case 10 '"Co-op Society is 10"
                            AssArr(9) = "Co-op Society"
                            AssArr(10) = "8"
                        Case Else
                            AssArr(9) = "Others"
                            AssArr(10) = "10"
                    End Select
                End If
                AssArr(11) = IIf(Not IsDBNull(AssDbfDr.Item("Mobile")), AssDbfDr.Item("Mobile"), "")
                AssArr(12) = IIf(Not IsDBNull(AssDbfDr.Item("Email")), AssDbfDr.Item("Email"), "")
                ' A GTINNO of "0" counts as no TIN, so the field stays empty and SetDealer then
                ' matches on the name and an empty TIN.
                AssArr(13) = ""
                If Not IsDBNull(AssDbfDr.Item("GTINNO")) Then
                    If AssDbfDr.Item("GTINNO").ToString <> "0" Then AssArr(13) = AssDbfDr.Item("GTINNO").ToString
                End If
                If Not IsDBNull(AssDbfDr.Item("GTINDT")) Then
                    ' A null GTINDT leaves slot 14 as the single space set by the reset.
                    AssArr(14) = Format(AssDbfDr.Item("GTINDT"), "dd/MM/yyyy")
                End If
                AssArr(15) = ""
                If Not IsDBNull(AssDbfDr.Item("CTINNO")) Then
                    If AssDbfDr.Item("CTINNO").ToString <> "0" Then AssArr(15) = AssDbfDr.Item("CTINNO")
                End If
                If Not IsDBNull(AssDbfDr.Item("CTINDT")) Then
                    AssArr(16) = Format(AssDbfDr.Item("CTINDT"), "dd/MM/yyyy")
                Else
                    AssArr(16) = ""
                End If
                AssArr(17) = IIf(Not IsDBNull(AssDbfDr.Item("ECNO")), AssDbfDr.Item("ECNO"), "")
                AssArr(18) = IIf(Not IsDBNull(AssDbfDr.Item("RCNO")), AssDbfDr.Item("RCNO"), "")
                AssArr(19) = IIf(Not IsDBNull(AssDbfDr.Item("IMPEXPCODE")), AssDbfDr.Item("IMPEXPCODE"), "")
                AssArr(20) = IIf(Not IsDBNull(AssDbfDr.Item("EXCREGNO")), AssDbfDr.Item("EXCREGNO"), "")
                AssArr(21) = IIf(Not IsDBNull(AssDbfDr.Item("ELESERVNO")), AssDbfDr.Item("ELESERVNO"), "")
                AssArr(22) = IIf(Not IsDBNull(AssDbfDr.Item("LUMPFLAG")), AssDbfDr.Item("LUMPFLAG"), "0")
                ' Only "Y" counts as lump sum and becomes 1. Anything else, including a null read
                ' as "0", becomes 0.
                If AssArr(22) = "Y" Then AssArr(22) = 1 Else AssArr(22) = 0

                AssArr(23) = IIf(Not IsDBNull(AssDbfDr.Item("GROUPCODE")), AssDbfDr.Item("GROUPCODE"), " ").ToString

                If AssArr(23).Trim <> " " Then
                    ' A group code with no match in Group003 gives an empty group name.
                    AssArr(24) = GetValue(AssDbfCn, "Select GroupName from Group003 where GroupCode = '" & SqlText(AssArr(23)) & "'", True)
                End If

                AssArr(25) = IIf(Not IsDBNull(AssDbfDr.Item("NATURECODE")), AssDbfDr.Item("NATURECODE"), " ").ToString

                If AssArr(25).Trim <> " " Then
                    AssArr(26) = GetValue(AssDbfCn, "Select NATURENAME from NATURE where NATURECODE = '" & SqlText(AssArr(25)) & "'", True)
                End If
                ' Turns the nature code into a plain number for SetDealer's comparisons. For
                ' example, "03" becomes "3", and non-numeric text becomes "0", which sets no
                ' nature flag.
                AssArr(25) = Val(AssArr(25))

                AssArr(27) = IIf(Not IsDBNull(AssDbfDr.Item("WARD")), AssDbfDr.Item("WARD"), " ").ToString   'JurisName
                AssArr(28) = IIf(Not IsDBNull(AssDbfDr.Item("OFFICER")), AssDbfDr.Item("OFFICER"), " ").ToString

                AssArr(29) = IIf(Not IsDBNull(AssDbfDr.Item("VATFLAG")), AssDbfDr.Item("VATFLAG"), "N").ToString
                ' A VATFLAG of "N", or a null read as "N", means Quarterly; any other value means
                ' Monthly.
                If AssArr(29) = "N" Then AssArr(29) = "Quarterly" Else AssArr(29) = "Monthly"
                AssArr(30) = IIf(Not IsDBNull(AssDbfDr.Item("KEYPERSON")), AssDbfDr.Item("KEYPERSON"), " ").ToString
                AssArr(31) = IIf(Not IsDBNull(AssDbfDr.Item("PERNO")), AssDbfDr.Item("PERNO"), " ").ToString
                ' Yes adds the dealer and No skips it. Cancel skips this row but turns the prompt
                ' off, so every later row is added without asking.
                If AddDlrFl Then
                    Dim str As String = "EASYTAX ASSESSEE DETAIL" & vbNewLine & "Name   : " & AssArr(0) & vbNewLine & "TIN     : " & AssArr(13) & vbNewLine & "Status  : " & AssArr(9) & vbNewLine & vbNewLine & vbNewLine & "Would you like to Add this as a Dealer ?" & vbNewLine & "(Press Cancel Button for All Dealer Addition)"
                    Dim ret As Object = MsgBox(str, MsgBoxStyle.YesNoCancel)
                    Select Case ret
                        Case MsgBoxResult.Yes
                            SetDealer(AssArr)
                        Case MsgBoxResult.Cancel
                            AddDlrFl = False
                        Case MsgBoxResult.No
                        Case Else
                            Exit While
                    End Select
                Else
                    SetDealer(AssArr)
                End If
                ' The bar advances once per source row, whether or not the dealer was added.
                Pb.Value = Pb.Value + 1
                Me.Refresh()
            End While
            ' Closing errors are ignored so that a failure here does not stop the ODBC side from
            ' closing or the final message from showing.
            Try
                AssVATCmd.Dispose()
                AssVATDr.Close()
                AssVATCn.Close()
            Catch
            End Try
            Try
                AssDbfCmd.Dispose()
                AssDbfDr.Close()
                AssDbfCn.Close()
            Catch
            End Try
            ' After this message, the End that follows stops the whole application, not just this
            ' form.
            MsgBox("Data Transferred SuccessFully ...")
            End
        End If
    End Sub

    ''' <summary>
    ''' The dialog result is not checked, so Cancel still copies SelectedPath. Both buttons share
    ''' FolderBrowserDialog1, so its last selection carries over to the other button.
    ''' </summary>
    Private Sub BtnSrc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnSrc.Click
        FolderBrowserDialog1.ShowDialog()
        TxtSrcPath.Text = FolderBrowserDialog1.SelectedPath
        TxtSrcPath.Focus()
    End Sub
    Private Sub BtnDest_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnDest.Click
        FolderBrowserDialog1.ShowDialog()
        TxtDestPath.Text = FolderBrowserDialog1.SelectedPath
        TxtDestPath.Focus()
    End Sub
    ''' <summary>
    ''' F6 and Escape also reach this handler through Form1_KeyDown.
    ''' </summary>
    Private Sub BtnExt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExt.Click
        Me.Close()
    End Sub
End Class
