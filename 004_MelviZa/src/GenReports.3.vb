' Keeps report definitions in the StoreRep, StoreDet and SaveQry tables on the start form's shared
' connection, and loads the assesses tables the reports read. On load, checkstorage checks the
' StoreRep layout, dropping all three tables when it is too narrow, and then reloads StoreRep into
' Stbi. Each set*rep/set*info builder calls resetstore to reload StoreRep and looks up its Repid.
' Only when that id is absent does it write one title row to storerep, column rows to storedet and
' filter rows to SaveQry. Errors are swallowed by empty Catch blocks or On Error Resume Next, so a
' failing step lets the rest run silently.
Imports System.Data
Imports System.Data.OleDb
Partial Public Class GenReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives the three commands the shared connection. Cmd1 and Cmd2 get it only here, so this must
    ''' run before any report builder inserts rows.
    ''' </summary>
    Public Sub checkstorage()
        Try
            Cmd.Connection = StartFrm.cn
            Cmd1.Connection = StartFrm.cn
        Catch myerror As Exception
        End Try
        ' Executing the select only throws if StoreRep is missing; the rows themselves come from
        ' the adapter Fill below.
        Try
            Cmd.CommandText = "select * from Storerep"
            Cmd.ExecuteNonQuery()
            StDa.SelectCommand = Cmd
            StDa.Fill(StDs, "StoreRep")
            Stbi.DataSource = StDs
            Stbi.DataMember = "StoreRep"
            ' Fewer than 8 columns counts as an out-of-date layout. The adapter, dataset and
            ' binding are swapped for empty ones and all three report tables are dropped. The
            ' drops share one Try, so one failing skips the ones after it.
            If StDs.Tables(0).Columns.Count < 8 Then
                StDa.Dispose()
                StDs.Dispose()
                Stbi.Dispose()
                StDa = New OleDbDataAdapter
                StDs = New DataSet
                Stbi = New BindingSource


                Cmd.CommandText = "drop table Storerep"
                Cmd.ExecuteNonQuery()

                Cmd.CommandText = "drop table StoreDet"
                Cmd.ExecuteNonQuery()
                Cmd.CommandText = "drop table SaveQry"
                Cmd.ExecuteNonQuery()
            End If



        Catch myerror As Exception
        End Try

        Try
            Cmd2.Connection = StartFrm.cn
        Catch myerror As Exception
        End Try
        ' Reloads StoreRep after the check. If the tables were just dropped, this select throws
        ' and the empty Catch leaves StDs with no StoreRep table.
        Try
            Cmd.CommandText = "select * from StoreRep"
            Cmd.ExecuteNonQuery()
            StDa.SelectCommand = Cmd
            StDa.Fill(StDs, "StoreRep")
            Stbi.DataSource = StDs
            Stbi.DataMember = "StoreRep"
        Catch myerror As Exception
        End Try
        setthree()
    End Sub
    ''' <summary>
    ''' Discards and rebuilds Cmd and the StoreRep adapter, dataset and binding so that Stbi.Find
    ''' sees rows inserted since the last load. Only Cmd is replaced; Cmd1 and Cmd2 keep the
    ''' connection set in checkstorage.
    ''' </summary>
    Public Sub resetstore()
        Cmd.Dispose()

        StDa.Dispose()
        StDs.Dispose()
        Stbi.Dispose()


        Cmd = New OleDbCommand
        StDa = New OleDbDataAdapter
        StDs = New DataSet
        Stbi = New BindingSource
        Try

            Cmd.Connection = StartFrm.cn
            Cmd.CommandText = "select * from StoreRep"
            Cmd.ExecuteNonQuery()
            StDa.SelectCommand = Cmd
            StDa.Fill(StDs, "StoreRep")
            Stbi.DataSource = StDs
            Stbi.DataMember = "StoreRep"
        Catch myerror As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Reloads the assesses table into ABi using the same dispose-and-rebuild pattern as
    ''' resetstore. On Error Resume Next means a failed step, such as a missing table, leaves ABi
    ''' empty without raising.
    ''' </summary>
    Public Sub setassesses()
        On Error Resume Next
        ACmd.Dispose()
        ADa.Dispose()
        ADs.Dispose()
        ABi.Dispose()
        ACmd = New OleDbCommand
        ADa = New OleDbDataAdapter
        ADs = New DataSet
        ABi = New BindingSource
        ACmd.Connection = StartFrm.cn
        ACmd.CommandText = "select * from assesses"
        ACmd.ExecuteNonQuery()
        ADa.SelectCommand = ACmd
        ADa.Fill(ADs, "assesses")
        ABi.DataSource = ADs
        ABi.DataMember = "assesses"
    End Sub
    ''' <summary>
    ''' Opens a separate connection to a per-year, per-id database file rather than the shared one.
    ''' The old connection is disposed first, so each call replaces the previous one.
    ''' </summary>
    Public Sub setmaster(ByVal id As String)
        On Error Resume Next
        AMCn.Dispose()
        AMCmd.Dispose()
        AMDa.Dispose()
        AMDs.Dispose()
        AMBi.Dispose()

        AMCn = New OleDbConnection
        AMCmd = New OleDbCommand
        AMDa = New OleDbDataAdapter
        AMDs = New DataSet
        AMBi = New BindingSource
        ' With StrDataDir "C:\App", yr 7 and id "15", the path is
        ' C:\App\Data\7\15\Assesses_master.mdb.
        AMCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StartFrm.StrDataDir + "\Data\" + CStr(StartFrm.yr) + "\" + id + "\Assesses_master.mdb"
        AMCn.Open()
        AMCmd.Connection = AMCn
        AMCmd.CommandText = "select * from assesses_master"
        AMCmd.ExecuteNonQuery()
        AMDa.SelectCommand = AMCmd
        AMDa.Fill(AMDs, "assesses_master")
        AMBi.DataSource = AMDs
        AMBi.DataMember = "assesses_master"
    End Sub

    ''' <summary>
    ''' Registers a tax report for period str under Repid id, only if that id is not already stored.
    ''' Existing definitions are never updated. resetstore runs first so the lookup sees the current
    ''' table.
    ''' </summary>
    Public Sub settaxreg(ByVal str As String, ByVal str1 As String, ByVal id As Double, ByVal l As String, ByVal cond As String)


        On Error Resume Next

        resetstore()
        YearSummary.exmon = CInt(str)

        ' Find returns -1 when no StoreRep row has this Repid, and that is the only case that
        ' writes anything.
        Dim rt As Integer = Stbi.Find("Repid", id)
        If rt = -1 Then

            If cond = "mon" Then
                ' l is compared to 1, so "1" selects "Lumpsum" and any other number selects
                ' "Regular".
                If l = 1 Then
                    lm = "Lumpsum"

                Else
                    lm = "Regular"

                End If


                ' Example: id 5, str "4", cond "qtr", l "0" gives the title "Return File
                ' Information - Quaterly(April - June)-Regular". With cond "mon", str "4" gives
                ' "Monthly(April)".
                Cmd.CommandText = "insert into storerep values(" + CStr(id) + ",'Return File Information - Monthly(" + retname(Val(str), cond) + ")-" + lm + "','SPREP','09/12/2006','',0,'62','0')"
                Cmd.ExecuteNonQuery()
            Else

                If l = 1 Then
                    lm = "Lumpsum"

                Else
                    lm = "Regular"

                End If


                Cmd.CommandText = "insert into storerep values(" + CStr(id) + ",'Return File Information - Quaterly(" + retname(Val(str), cond) + ")-" + lm + "','SPREP','09/12/2006','',0,'62','0')"
                Cmd.ExecuteNonQuery()

            End If


            ' Each storedet row is a column of the report: Repid, field name, width and caption.
            ' Dealer gets width 200 and the rest get 100.
            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()


            'fields

            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'tinno',100,'Tin No')"
            Cmd1.ExecuteNonQuery()


            ' The period is appended to the field name, so str "4" gives taxpay4, taxcredit4,
            ' nettax4 and taxpaid4.
            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'taxpay" + Replace(str, "'", "''") + "',100,'Output Tax')"
            Cmd1.ExecuteNonQuery()


            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'taxcredit" + Replace(str, "'", "''") + "',100,'InPut Tax')"
            Cmd1.ExecuteNonQuery()



            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'nettax" + Replace(str, "'", "''") + "',100,'Net Tax')"
            Cmd1.ExecuteNonQuery()

            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'taxpaid" + Replace(str, "'", "''") + "',100,'Tax Paid')"
            Cmd1.ExecuteNonQuery()
            'where cond
            Cmd2.CommandText = "insert into SaveQry values(" + CStr(id) + ",'AND','type','" + Replace(cond, "'", "''") + "','')"
            Cmd2.ExecuteNonQuery()
            ' The SaveQry rows form the report's filter: AND type equals cond, and AND islumpsum
            ' equals l.
            Cmd2.CommandText = "insert into SaveQry values(" + CStr(id) + ",'AND','islumpsum','" + Replace(l, "'", "''") + "','')"
            Cmd2.ExecuteNonQuery()

        End If

    End Sub

    ''' <summary>
    ''' Same flow as settaxreg, but the report holds only the dealer and return-date columns.
    ''' </summary>
    Public Sub setretfileinfo(ByVal str As String, ByVal str1 As String, ByVal id As Double, ByVal l As String, ByVal cond As String)
        On Error Resume Next
        resetstore()

        YearSummary.exmon = CInt(str)

        Dim rt As Integer = Stbi.Find("Repid", id)
        If rt = -1 Then
            If cond = "mon" Then
                If l = 1 Then
                    lm = "Lumpsum"

                Else

                    lm = "Regular"

                End If

                ' No dash comes before the suffix here, so str "3", cond "mon", l "1" gives
                ' "Return File Information - Monthly(March)Lumpsum".
                Cmd.CommandText = "insert into storerep values(" + CStr(id) + ",'Return File Information - Monthly(" + retname(Val(str), cond) + ")" + lm + "','SPREP','09/12/2006','',0,'62','0')"
                Cmd.ExecuteNonQuery()
            Else
                If l = 1 Then
                    lm = "Lumpsum"

                Else

                    lm = "Regular"

                End If


                Cmd.CommandText = "insert into storerep values(" + CStr(id) + ",'Return File Information - Quaterly(" + retname(Val(str), cond) + ")" + lm + "','SPREP','09/12/2006','',0,'62','0')"
                Cmd.ExecuteNonQuery()

            End If

            'fields
            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()


            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'assessdate" + Replace(str, "'", "''") + "',100,'Date Of Return')"
            Cmd1.ExecuteNonQuery()

            'where cond

            Cmd2.CommandText = "insert into SaveQry values(" + CStr(id) + ",'AND','type','" + Replace(cond, "'", "''") + "','')"
            Cmd2.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(" + CStr(id) + ",'AND','islumpsum','" + Replace(l, "'", "''") + "','')"
            Cmd2.ExecuteNonQuery()

        End If

    End Sub
    ''' <summary>
    ''' Builds the due-return report definition: dealer, return date and net tax payable columns,
    ''' plus an extra filter row.
    ''' </summary>
    Public Sub setduerep(ByVal str As String, ByVal str1 As String, ByVal id As Double, ByVal l As String, ByVal cond As String)
        On Error Resume Next
        resetstore()

        YearSummary.exmon = CInt(str)

        Dim rt As Integer = Stbi.Find("Repid", id)
        If rt = -1 Then
            If cond = "mon" Then
                If l = 1 Then
                    lm = "Lumpsum"

                Else

                    lm = "Regular"

                End If

                Cmd.CommandText = "insert into storerep values(" + CStr(id) + ",'Return Due Detail - Monthly(" + retname(Val(str), cond) + ")-" + lm + "','SPREP','09/12/2006','',0,'62','0')"
                Cmd.ExecuteNonQuery()
            Else
                If l = 1 Then
                    lm = "Lumpsum"

                Else

                    lm = "Regular"

                End If


                Cmd.CommandText = "insert into storerep values(" + CStr(id) + ",'Return Due Detail - Quaterly(" + retname(Val(str), cond) + ")-" + lm + "','SPREP','09/12/2006','',0,'62','0')"
                Cmd.ExecuteNonQuery()

            End If

            'fields
            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()


            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'assessdate" + Replace(str, "'", "''") + "',100,'Date Of Return')"
            Cmd1.ExecuteNonQuery()


            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'nettax" + Replace(str, "'", "''") + "',100,'Net Tax Payable')"
            Cmd1.ExecuteNonQuery()
            'where cond
            Cmd2.CommandText = "insert into SaveQry values(" + CStr(id) + ",'AND','type','" + Replace(cond, "'", "''") + "','')"
            Cmd2.ExecuteNonQuery()
            ' This filter row puts the upper-cased str1 in the field name inside the parentheses
            ' and leaves the value and third column empty. For example, str1 "filed" gives field
            ' "DATE OF RETURN (FILED)".
            Cmd2.CommandText = "insert into SaveQry values(" + CStr(id) + ",'AND','DATE OF RETURN (" + Replace(UCase(str1), "'", "''") + ")','','')"
            Cmd2.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(" + CStr(id) + ",'AND','islumpsum','" + Replace(l, "'", "''") + "','')"
            Cmd2.ExecuteNonQuery()

        End If

    End Sub

    ''' <summary>
    ''' Turns a period number into the label used in report titles. The type comparison is
    ''' case-insensitive.
    ''' </summary>
    Public Function retname(ByVal mon As Integer, ByVal type As String) As String
        If UCase(type) = "MON" Then
            Select Case mon
                Case 1
                    Return "January"
                Case 2
                    Return "February"
                Case 3
                    Return "March"
                Case 4
                    Return "April"
                Case 5
                    Return "May"
                Case 6
                    Return "June"
                Case 7
                    Return "July"
                Case 8
                    Return "August"
                Case 9
                    Return "September"
                Case 10
                    Return "October"
                Case 11
                    Return "November"
                Case 12
                    Return "December"
            End Select
        Else
            ' Any non-monthly type treats 4 to 7 as quarter numbers; 4 gives "April - June" and 7
            ' gives "January - March". Any value outside the handled range returns Nothing, which
            ' concatenates as empty text, so the title shows "()".
            Select Case mon
                Case 4
                    Return "April - June"
                Case 5
                    Return "July - September"
                Case 6
                    Return "October - December"
                Case 7
                    Return "January - March"
            End Select

        End If
    End Function
    ''' <summary>
    ''' Builds the late-return report definition. Unlike the other builders, it also sets
    ''' YearSummary.lk to 1 before the lookup.
    ''' </summary>
    Public Sub setLepRep(ByVal str As String, ByVal str1 As String, ByVal id As Double, ByVal l As String, ByVal cond As String)
        On Error Resume Next
        resetstore()
        YearSummary.exmon = CInt(str)
        YearSummary.lk = 1
        Dim rt As Integer = Stbi.Find("Repid", id)
        If rt = -1 Then
            If cond = "mon" Then
                If l = 1 Then
                    lm = "Lumpsum"

                Else

                    lm = "Regular"

                End If

                Cmd.CommandText = "insert into storerep values(" + CStr(id) + ",'Late Return Detail - Monthly(" + retname(Val(str), cond) + ")-" + lm + "','SPREP','09/12/2006','',0,'62','0')"
                Cmd.ExecuteNonQuery()
            Else
                If l = 1 Then
                    lm = "Lumpsum"

                Else

                    lm = "Regular"

                End If


                Cmd.CommandText = "insert into storerep values(" + CStr(id) + ",'Late Return Detail - Quaterly(" + retname(Val(str), cond) + ")-" + lm + "','SPREP','09/12/2006','',0,'62','0')"
                Cmd.ExecuteNonQuery()

            End If

            'fields
            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'dealer',200,'Dealer Name')"
            Cmd1.ExecuteNonQuery()


            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'assessdate" + Replace(str, "'", "''") + "',100,'Date Of Return')"
            Cmd1.ExecuteNonQuery()


            Cmd1.CommandText = "insert into storedet values(" + CStr(id) + ",'nettax" + Replace(str, "'", "''") + "',100,'Net Tax Payable')"
            Cmd1.ExecuteNonQuery()
            'where cond
            Cmd2.CommandText = "insert into SaveQry values(" + CStr(id) + ",'AND','type','" + Replace(cond, "'", "''") + "','')"
            Cmd2.ExecuteNonQuery()
            ' Unlike the one in setduerep, this filter row fills its last two columns. For str "4"
            ' it writes 'DUEDATE4' and 'TODAY' alongside the DATE OF RETURN field.
            Cmd2.CommandText = "insert into SaveQry values(" + CStr(id) + ",'AND','DATE OF RETURN (" + Replace(UCase(str1), "'", "''") + ")','DUEDATE" + Replace(str, "'", "''") + "','TODAY')"
            Cmd2.ExecuteNonQuery()
            Cmd2.CommandText = "insert into SaveQry values(" + CStr(id) + ",'AND','islumpsum','" + Replace(l, "'", "''") + "','')"
            Cmd2.ExecuteNonQuery()
        End If
    End Sub
    ''' <summary>
    ''' Re-enables the start form whenever this form closes, however it is closed.
    ''' </summary>
    Private Sub GenReports_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StartFrm.Enabled = True
    End Sub

    ''' <summary>
    ''' Order matters: DCmd and the report commands get the shared connection, and checkstorage may
    ''' drop outdated tables before the designer adapter fills StoreRepDs. On Error Resume Next lets
    ''' later steps run if one fails.
    ''' </summary>
    Private Sub GenReports_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Shows the financial year as yr followed by yr + 1, for example 7 gives "7 - 8".
        Fyear.Text = CStr(StartFrm.yr) + " - " + CStr(StartFrm.yr + 1)
        Label33.Text = Today()

        DCmd.Connection = StartFrm.cn
        checkstorage()

        ' Fills the designer-generated StoreRepDs separately from StDs. It therefore reflects the
        ' table as it is after checkstorage.
        StoreRepTableAdapter.Connection = StartFrm.cn
        Me.StoreRepTableAdapter.Fill(Me.StoreRepDs.StoreRep)
        SetGenRepMenu()

        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub
End Class
