' Shared database and conversion helpers for OLE DB and ODBC connections. They run commands, read
' one scalar value, compute the next numeric id, and copy a DBF file before reading it over ODBC.
' Each data helper catches its own exceptions and appends a fixed-width header plus the failing
' command text to ErrStr instead of raising. Callers must therefore check ErrStr or the returned
' default. GetRefCode chains GetValue, GetNextId and DBQuery to find or insert a commodity row;
' the other routines convert period codes, nature text and date strings.
Imports System.Data.OleDb
Imports System.Data.Odbc

Module FuncModule
    ''' <summary>
    ''' Error log that grows across calls; each entry is a 100-character header line followed by the
    ''' command or table name, indented two spaces.
    ''' </summary>
    Public ErrStr As String = ""
    ''' <summary>
    ''' Prefixed to every ErrStr header, so set it before calling the helpers to tag which caller
    ''' logged the error.
    ''' </summary>
    Public BName As String = ""
    Public DestAssId As Integer

    ''' <summary>
    ''' Returns True when the command ran and False on any exception; passing ErrMsg as False keeps
    ''' failures out of ErrStr.
    ''' </summary>
    Function DBQuery(ByRef con As OleDbConnection, ByVal cmdstr As String, Optional ByVal ErrMsg As Boolean = True) As Boolean
        Dim da As New OleDbCommand
        Try
            da = New OleDbCommand(cmdstr, con)
            da.ExecuteNonQuery()
            da.Dispose()

            Return True
        Catch
            If ErrMsg = True Then
                ErrStr += padright(BName.ToString.Trim + " /DBQUERY/030/ " + Err.Description, 100) + vbCrLf
                ErrStr += "  " + cmdstr + vbCrLf
            End If

            Return False
        End Try
    End Function

    ''' <summary>
    ''' Reads only the first column of the first row; returns "" when there are no rows, or whatever
    ''' was set before an exception.
    ''' </summary>
    Public Function GetValue(ByRef con As OleDbConnection, ByVal cmdstr As String) As String
        Dim FrmCell As String = ""
        Try
            Dim cmd As OleDbCommand = Nothing
            cmd = New OleDbCommand(cmdstr, con)

            Dim dr As OleDbDataReader = cmd.ExecuteReader()
            ' Read is called before HasRows is checked, so the column type is known even for an
            ' empty result.
            dr.Read()
            ' A Double column defaults to "0" so an empty numeric result still parses as zero,
            ' while other types stay "".
            If dr.GetFieldType(0).ToString = "System.Double" Then
                FrmCell = "0"
            End If
            If dr.HasRows Then
                If dr.GetFieldType(0).ToString = "System.Double" Then
                    ' Val normalises the text, for example "12.50" becomes "12.5" once assigned
                    ' back to the string.
                    FrmCell = Val(dr(0).ToString)
                Else
                    FrmCell = dr(0).ToString
                End If
            End If
            cmd.Dispose()
            dr.Close()
        Catch
            ErrStr += padright(BName.ToString.Trim + " /GETVALUE/031/ " + Err.Description, 100) + vbCrLf
            ErrStr += "  " + cmdstr + vbCrLf
        End Try
        Return FrmCell
    End Function

    ''' <summary>
    ''' Copies DbfPath to UseFlPath with its first byte overwritten by 3; nothing happens when the
    ''' source is missing, and write failures are silently ignored.
    ''' </summary>
    Sub SetDbfForUse(ByVal DbfPath As String, ByVal UseFlPath As String, Optional ByVal OthVal As Integer = -1)
        If My.Computer.FileSystem.FileExists(DbfPath) Then
            Dim DbPath = System.IO.File.ReadAllBytes(DbfPath)
            DbPath(0) = 3
            Try
                System.IO.File.WriteAllBytes(UseFlPath, DbPath)
            Catch
            End Try
        End If
    End Sub

    ''' <summary>
    ''' Same first-row, first-column read as GetValue, but over ODBC, returning DateTime values as
    ''' the raw object and optionally working on a copy of DbfNm.
    ''' </summary>
    Public Function GetDbfValue(ByRef con As Odbc.OdbcConnection, ByVal cmdstr As String, Optional ByVal DbfNm As String = "", Optional ByVal UseFlNm As String = "") As Object
        Dim FrmCell As Object = ""
        Try
            If Not DbfNm.Trim = "" Then
                ' The copy is named UseFlNm inside the folder given by con.Database, so the query
                ' text should target that file.
                SetDbfForUse(con.Database + DbfNm, con.Database + UseFlNm)
            End If

            Dim cmd As Odbc.OdbcCommand = Nothing
            cmd = New Odbc.OdbcCommand(cmdstr, con)

            Dim dr As Odbc.OdbcDataReader = cmd.ExecuteReader()
            dr.Read()
            If dr.GetFieldType(0).ToString = "System.Double" Then
                FrmCell = "0"
            End If
            If dr.HasRows Then
                If dr.GetFieldType(0).ToString = "System.Double" Then
                    FrmCell = Val(dr(0).ToString)
                ElseIf dr.GetFieldType(0).ToString = "System.DateTime" Then
                    FrmCell = dr(0)
                Else
                    FrmCell = dr(0).ToString
                End If
            End If
            cmd.Dispose()
            dr.Close()
        Catch
            ErrStr += padright(BName.ToString.Trim + " /GETDBFVALUE/032/ " + Err.Description, 100) + vbCrLf
            ErrStr += "  " + cmdstr + vbCrLf
        End Try

        ' Removal runs whether or not the query succeeded, and failures to delete are ignored.
        If Not DbfNm.Trim = "" Then
            If My.Computer.FileSystem.FileExists(con.Database + "\" + UseFlNm) Then
                Try
                    ' Here and in SetTrfPath, the fourth argument is the default; Mono's three-argument form looks for a folder.
                    My.Computer.FileSystem.DeleteFile(con.Database + "\" + UseFlNm, FileIO.UIOption.OnlyErrorDialogs, FileIO.RecycleOption.DeletePermanently, FileIO.UICancelOption.ThrowException)
                Catch
                End Try
            End If
        End If

        Return FrmCell
    End Function

    ''' <summary>
    ''' Takes the numeric maximum via val() so text ids order by value: rows "9" and "10" give 11,
    ''' and an empty table yields DBNull and therefore 1.
    ''' </summary>
    Public Function GetNextId(ByRef con As OleDbConnection, ByVal Tablenm As String, Optional ByVal FldNm As String = "") As Integer
        Dim Id As Integer = 1
        Try
            If FldNm.Trim = "" Then FldNm = "TabId"
            Dim cmd As OleDbCommand = New OleDbCommand("SELECT MAX(val([" + FldNm + "])) FROM " + Tablenm, con)
            Dim dr As OleDbDataReader = cmd.ExecuteReader()
            dr.Read()
            If Not IsDBNull(dr(0)) Then Id = Val(dr(0)) + 1
            cmd.Dispose()
            dr.Close()

            ' This is the only assignment of the result, so after an exception the caller receives
            ' the Integer default of 0.
            GetNextId = Id
        Catch
            ErrStr += padright(BName.ToString.Trim + " /GetNextId/033/ " + Err.Description, 100) + vbCrLf
            ErrStr += "  " + Tablenm + vbCrLf
        End Try
    End Function

    ''' <summary>
    ''' Pads and then cuts to exactly wid characters: ("abc", 5) gives "abc  ", and ("abcdef", 4)
    ''' gives "abcd".
    ''' </summary>
    Public Function padright(ByVal oname As String, ByVal wid As Integer, Optional ByVal PadChar As Char = " "c) As String
        Dim OutStr As String = oname.PadRight(wid, PadChar).Substring(0, wid)
        Return OutStr
    End Function

    ''' <summary>
    ''' Returns {start, end} as dd/MM/yyyy strings, using the period letter at position 6 of CODE
    ''' and the two digits at 7–8.
    ''' </summary>
    Public Function GetMonDate(ByVal SrcRetDr As Odbc.OdbcDataReader, ByVal YearVal As Integer) As String()
        Dim sdt As String = ""
        Dim edt As String = ""
        Dim TrpStq As String = "00"
        Dim StqStr As String = Mid(SrcRetDr("CODE").ToString, 7, 2)
        Dim IntStq As Integer = StqStr
        If Mid(SrcRetDr("CODE").ToString, 6, 1) = "M" Then
            ' Monthly periods 1–9 map to April–December and 10–12 to January–March; for example,
            ' M01 with year 2020 gives 01/04/2020 to 30/04/2020.
            If IntStq <= 9 Then
                TrpStq = IntStq + 3
            Else
                TrpStq = IntStq - 9
            End If
            TrpStq = TrpStq.ToString.PadLeft(2, "0"c)
            sdt = "01/" & TrpStq & "/" & YearVal
            Select Case Val(TrpStq)
                Case 4, 6, 8, 9, 11
                    edt = "30/" & TrpStq & "/" & YearVal
                Case 5, 7, 10, 12
                    edt = "31/" & TrpStq & "/" & YearVal
                Case 1, 3
                    ' January to March belong to the following calendar year, so both dates take
                    ' YearVal + 1.
                    sdt = "01/" & TrpStq & "/" & YearVal + 1
                    edt = "31/" & TrpStq & "/" & YearVal + 1
                Case 2
                    sdt = "01/" & TrpStq & "/" & YearVal + 1
                    edt = "28/" & TrpStq & "/" & YearVal + 1
            End Select
        ElseIf Mid(SrcRetDr("CODE").ToString, 6, 1) = "Q" Then
            If IntStq <= 3 Then
                ' Quarter 1 starts in month 4, 2 in month 7 and 3 in month 10; any value above 3
                ' maps to month 1 of YearVal + 1. The end date is the last day of that first month
                ' only.
                TrpStq = IntStq * 3 + 1
            Else
                TrpStq = 1
            End If
            TrpStq = TrpStq.ToString.PadLeft(2, "0"c)
            sdt = "01/" & TrpStq & "/" & YearVal
            Select Case Val(TrpStq)
                Case 4, 6, 8, 9, 11
                    edt = "30/" & TrpStq & "/" & YearVal
                Case 5, 7, 10, 12
                    edt = "31/" & TrpStq & "/" & YearVal
                Case 1, 3
                    sdt = "01/" & TrpStq & "/" & YearVal + 1
                    edt = "31/" & TrpStq & "/" & YearVal + 1
                Case 2
                    sdt = "01/" & TrpStq & "/" & YearVal + 1
                    edt = "28/" & TrpStq & "/" & YearVal + 1
            End Select
        ElseIf Mid(SrcRetDr("CODE").ToString, 6, 1) = "Y" Then
            ' A yearly code returns 31/03 of the following year for both start and end.
            sdt = "31/03/" & YearVal + 1
            edt = "31/03/" & YearVal + 1
        End If

        Return New String() {sdt, edt}
    End Function

    ''' <summary>
    ''' Ensures the year's commodity database exists by copying the per-year template, then returns
    ''' the ComId matching name, rate and ATax, inserting a new row if none matches.
    ''' </summary>
    Public Function GetRefCode(ByVal EVatPath As String, ByVal YearVal As Integer, ByVal ComRate As Double, ByVal ARt As Double, ByVal ComNm As String) As Integer
        If Not My.Computer.FileSystem.FileExists(EVatPath & "\Data\" & YearVal & "\commodity_master.mdb") Then
            My.Computer.FileSystem.CopyFile(EVatPath & "\eSupport\" & "Comm" & YearVal & ".mdb", EVatPath & "\Data\" & YearVal & "\commodity_master.mdb", True)
        End If
        Dim CommCon As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & EVatPath & "\Data\" & YearVal & "\commodity_master.mdb")
        CommCon.Open()

        Dim RefCod As Integer
        RefCod = Val(GetValue(CommCon, "Select ComId from Commodity_Master where ComDesc = '" & ComNm.Replace("'", "''") & "' and [percent] = " & ComRate & " and ATax = " & ARt))
        ' GetValue returns "" when no row matches, and Val("") is 0, so zero means "not found".
        If RefCod = 0 Then
            RefCod = GetNextId(CommCon, "Commodity_Master", "ComId")
            ComNm = ComNm.Replace("'", "''")
            Call DBQuery(CommCon, "Insert Into Commodity_Master (ComId,HsnCode,ComDesc,[Percent],DepId,SchNo,ATax) Values (" & RefCod & ",'','" & ComNm & "'," & ComRate & ",'',0," & ARt & ")")
        End If
        CommCon.Close()

        Return RefCod
    End Function

    ''' <summary>
    ''' Sets row 1–14 of column 1 in the caller's two-dimensional array to 1 for the matched nature;
    ''' the match ignores case but not surrounding spaces, and unknown text leaves the array
    ''' unchanged.
    ''' </summary>
    Public Sub GetSrNature(ByVal NatText As String, ByRef NAr As Object)
        Dim NSt As String = LCase(NatText)
        If NSt = "manufacturer" Then
            NAr(1, 1) = 1
        ElseIf NSt = "reseller" Then
            NAr(2, 1) = 1
        ElseIf NSt = "importer" Then
            NAr(3, 1) = 1
        ElseIf NSt = "exporter" Then
            NAr(4, 1) = 1
        ElseIf NSt = "wholesaler" Then
            NAr(5, 1) = 1
        ElseIf NSt = "retailer" Then
            NAr(6, 1) = 1
        ElseIf NSt = "commission agent" Then
            NAr(7, 1) = 1
        ElseIf NSt = "c & f agent" Then
            NAr(8, 1) = 1
        ElseIf NSt = "stockiest" Then
            NAr(9, 1) = 1
        ElseIf NSt = "distributors" Then
            NAr(10, 1) = 1
        ElseIf NSt = "works contractors" Then
            NAr(11, 1) = 1
        ElseIf NSt = "hire purchaser" Then
            NAr(12, 1) = 1
        ElseIf NSt = "leasing" Then
            NAr(13, 1) = 1
        ElseIf NSt = "hotelier" Then
            NAr(14, 1) = 1
        End If
    End Sub

    ''' <summary>
    ''' Replaces every apostrophe with a space; commas are left as they are.
    ''' </summary>
    Public Function ReplaceComma(ByVal StrVal As String)
        Dim OutStr As String = ""
        OutStr = StrVal.Replace("'", " ")
        Return OutStr
    End Function

    ''' <summary>
    ''' Rewrites the argument in place as a dd/MM/yyyy string; Nothing or blank input becomes "".
    ''' CDate parses using the current culture and throws on text it cannot read.
    ''' </summary>
    Public Sub SetDateInString(ByRef DateStr)
        If Not IsNothing(DateStr) Then
            If Not DateStr.ToString.Trim = "" Then
                DateStr = CDate(DateStr)
                DateStr = Format(CDate(DateStr), "dd/MM/yyyy")
            Else
                DateStr = ""
            End If
        Else
            DateStr = ""
        End If
    End Sub

End Module
