' Opens a Jet OLE DB connection to the dealer's Access database for the current financial year and
' loads its report tables into separate DataSets. Each DataSet is exposed through its own
' BindingSource for the report printing code. The command, adapter, DataSet and BindingSource
' fields come in sets of four, all sharing the one connection opened here. The perc201 and challan
' loads are filtered by a date string picked from the print flags. Two fixed-width text helpers
' follow for laying out printed columns.
Imports System.Data.OleDb
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Builds every set of command, adapter, DataSet and BindingSource fields, opens the connection
    ''' and fills the sets in order. The connection stays open afterwards. The date-filtered loads
    ''' at the end depend on PrintfRd1c/2c/3c, PrintfC1t/C2t and PFlagRep being set before the call.
    ''' </summary>
    Sub opncon201()
        closeconnection()
        ' Every field is given a fresh, empty object before any query runs. A set whose guarded
        ' load fails later therefore still holds usable empty objects and not the previous call's
        ' data.
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource


        _ownerCommand = New OleDbCommand()
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource

        BankCommand = New OleDbCommand()
        BankAdapter = New OleDbDataAdapter
        BankDataSet = New DataSet
        BankBindingSource = New BindingSource

        AccountsCommand = New OleDbCommand()
        AccountsAdapter = New OleDbDataAdapter
        AccountsDataSet = New DataSet
        AccountsBindingSource = New BindingSource

        ReportCommand6 = New OleDbCommand()
        ReportAdapter6 = New OleDbDataAdapter
        ReportDataSet6 = New DataSet
        ReportBinding6 = New BindingSource

        ReportCommand7 = New OleDbCommand()
        ReportAdapter7 = New OleDbDataAdapter
        ReportDataSet7 = New DataSet
        ReportBinding7 = New BindingSource

        AnnexCommand1 = New OleDbCommand()
        ReportAdapter8 = New OleDbDataAdapter
        ReportDataSet8 = New DataSet
        ReportBinding8 = New BindingSource

        ReportCommand10 = New OleDbCommand()
        ReportAdapter10 = New OleDbDataAdapter
        ReportDataSet10 = New DataSet
        ReportBinding10 = New BindingSource

        ReportCommand11 = New OleDbCommand()
        ReportAdapter11 = New OleDbDataAdapter
        ReportDataSet11 = New DataSet
        ReportBinding11 = New BindingSource


        ChallanCommand = New OleDbCommand()
        ChallanAdapter = New OleDbDataAdapter
        ChallanData = New DataSet
        ChallanSource = New BindingSource

        ' part 2
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        ' part 1
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource


        ' The connection string can only be changed while the connection is closed. The new
        ' connection is closed at this point, so it can be pointed at this dealer's file.
        _connection.Close()

        ' The path is StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_master.mdb, so each
        ' dealer and year has its own database file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir & "\Data\" & FinancialYear & "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()

        _adapter.SelectCommand = cmd
        ' The connection is already open, so Fill runs the select on it and leaves it open for the
        ' following loads.
        _adapter.Fill(_dataSet, "assesses_master")

        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        ' The loads for part1 to part6 and general1 each sit in their own Try. A missing table or
        ' failed query skips just that load. Its DataSet then has no table and its BindingSource
        ' gets no DataSource, while the remaining loads still run.
        Try
            _assessCommand = New OleDbCommand
            _assessCommand.Connection = _connection
            _assessCommand.CommandText = "select * from part1"
            _assessCommand.ExecuteNonQuery()
            _assessAdapter.SelectCommand = _assessCommand
            _assessAdapter.Fill(_assessDataSet, "part1")
            _assessBinding.DataSource = _assessDataSet
            _assessBinding.DataMember = "part1"

        Catch ex As Exception

        End Try

        Try

            _assessesCommand = New OleDbCommand
            _assessesAdapter = New OleDbDataAdapter
            _assessesDataSet = New DataSet
            _natureBindingSource = New BindingSource


            _assessesCommand = New OleDbCommand
            _assessesCommand.Connection = _connection
            _assessesCommand.CommandText = "select * from part2"
            _assessesCommand.ExecuteNonQuery()

            _assessesAdapter.SelectCommand = _assessesCommand

            _assessesAdapter.Fill(_assessesDataSet, "part2")

            _natureBindingSource.DataSource = _assessesDataSet
            _natureBindingSource.DataMember = "part2"
        Catch ex As Exception
        End Try

        Try

            _ownerCommand = New OleDbCommand
            _ownerAdapter = New OleDbDataAdapter
            _ownerData = New DataSet
            _ownerSource = New BindingSource

            _ownerCommand = New OleDbCommand
            _ownerCommand.Connection = _connection
            _ownerCommand.CommandText = "select * from part3"
            _ownerCommand.ExecuteNonQuery()

            _ownerAdapter.SelectCommand = _ownerCommand

            _ownerAdapter.Fill(_ownerData, "part3")

            _ownerSource.DataSource = _ownerData
            _ownerSource.DataMember = "part3"

        Catch ex As Exception
        End Try

        Try

            BankCommand = New OleDbCommand
            BankAdapter = New OleDbDataAdapter
            BankDataSet = New DataSet
            BankBindingSource = New BindingSource

            BankCommand = New OleDbCommand
            BankCommand.Connection = _connection
            BankCommand.CommandText = "select * from part4"
            BankCommand.ExecuteNonQuery()

            BankAdapter.SelectCommand = BankCommand

            BankAdapter.Fill(BankDataSet, "part4")

            BankBindingSource.DataSource = BankDataSet
            BankBindingSource.DataMember = "part4"

        Catch ex As Exception
        End Try

        Try

            AccountsCommand = New OleDbCommand
            AccountsAdapter = New OleDbDataAdapter
            AccountsDataSet = New DataSet
            AccountsBindingSource = New BindingSource

            AccountsCommand = New OleDbCommand
            AccountsCommand.Connection = _connection
            AccountsCommand.CommandText = "select * from part5"
            AccountsCommand.ExecuteNonQuery()

            AccountsAdapter.SelectCommand = AccountsCommand

            AccountsAdapter.Fill(AccountsDataSet, "part5")

            AccountsBindingSource.DataSource = AccountsDataSet
            AccountsBindingSource.DataMember = "part5"

        Catch ex As Exception
        End Try

        Try

            ReportCommand6 = New OleDbCommand
            ReportAdapter6 = New OleDbDataAdapter
            ReportDataSet6 = New DataSet
            ReportBinding6 = New BindingSource

            ReportCommand6 = New OleDbCommand
            ReportCommand6.Connection = _connection
            ReportCommand6.CommandText = "select * from part6"
            ReportCommand6.ExecuteNonQuery()

            ReportAdapter6.SelectCommand = ReportCommand6

            ReportAdapter6.Fill(ReportDataSet6, "part6")

            ReportBinding6.DataSource = ReportDataSet6
            ReportBinding6.DataMember = "part6"

        Catch ex As Exception
        End Try

        Try

            ReportCommand7 = New OleDbCommand
            ReportAdapter7 = New OleDbDataAdapter
            ReportDataSet7 = New DataSet
            ReportBinding7 = New BindingSource

            ReportCommand7 = New OleDbCommand
            ReportCommand7.Connection = _connection
            ReportCommand7.CommandText = "select * from general1"
            ReportCommand7.ExecuteNonQuery()

            ReportAdapter7.SelectCommand = ReportCommand7

            ReportAdapter7.Fill(ReportDataSet7, "general1")

            ReportBinding7.DataSource = ReportDataSet7
            ReportBinding7.DataMember = "general1"

        Catch ex As Exception



        End Try

        ' The anx, anx3, perc201, commodities and challan loads are not wrapped in Try. An error
        ' in any of them leaves the sub, and the sets after it are not filled.
        AnnexCommand1 = New OleDbCommand
        ReportAdapter8 = New OleDbDataAdapter
        ReportDataSet8 = New DataSet
        ReportBinding8 = New BindingSource

        AnnexCommand1 = New OleDbCommand
        AnnexCommand1.Connection = _connection
        AnnexCommand1.CommandText = "select * from anx"
        AnnexCommand1.ExecuteNonQuery()

        ReportAdapter8.SelectCommand = AnnexCommand1

        ReportAdapter8.Fill(ReportDataSet8, "anx")

        ReportBinding8.DataSource = ReportDataSet8
        ReportBinding8.DataMember = "anx"
        AnnexCommand3 = New OleDbCommand()
        ReportAdapter9 = New OleDbDataAdapter
        ReportDataSet9 = New DataSet
        ReportBinding9 = New BindingSource
        AnnexCommand3 = New OleDbCommand
        AnnexCommand3.Connection = _connection
        AnnexCommand3.CommandText = "select * from anx3"
        AnnexCommand3.ExecuteNonQuery()

        ReportAdapter9.SelectCommand = AnnexCommand3

        ReportAdapter9.Fill(ReportDataSet9, "anx3")

        ReportBinding9.DataSource = ReportDataSet9
        ReportBinding9.DataMember = "anx3"

        ' Holds the period date used to filter perc201 and challan. If more than one flag is True,
        ' the last check wins, so PrintfRd3c overrides the others. If no flag is set, the value
        ' stays Nothing and is sent as an empty string.
        Dim fdqt As String

        ReportCommand10 = New OleDbCommand
        ReportCommand10.Connection = _connection
        If PrintfRd1c = True Then
            fdqt = monthly(PrintfC1t)
        End If
        If PrintfRd2c = True Then
            fdqt = quater(PrintfC2t)
        End If
        If PrintfRd3c = True Then
            ' Here + binds tighter than &, so the year is incremented before joining. A financial
            ' year of 2023 gives "31/03/2024", the year-end date.
            fdqt = "31/03/" & FinancialYear + 1
        End If

        ReportCommand10.CommandText = "select * from perc201 where [fdate]=?"
        ' OLE DB matches ? placeholders by position, not by name. This single parameter is bound
        ' to [fdate] whatever name is given.
        ReportCommand10.Parameters.AddWithValue("@fdate", If(fdqt, ""))
        ReportCommand10.ExecuteNonQuery()

        ReportAdapter10.SelectCommand = ReportCommand10

        ReportAdapter10.Fill(ReportDataSet10, "perc201")

        ReportBinding10.DataSource = ReportDataSet10
        ReportBinding10.DataMember = "perc201"

        ReportCommand11 = New OleDbCommand
        ReportCommand11.Connection = _connection
        ReportCommand11.CommandText = "select * from commodities"

        ReportCommand11.ExecuteNonQuery()

        ReportAdapter11.SelectCommand = ReportCommand11

        ReportAdapter11.Fill(ReportDataSet11, "commodities")

        ReportBinding11.DataSource = ReportDataSet11
        ReportBinding11.DataMember = "commodities"

        ChallanCommand = New OleDbCommand
        ChallanCommand.Connection = _connection
        ' Form205 loads every challan row. VATSTATEMENT with the year-end flag set does the same.
        ' Any other report loads only the rows whose [fromdate] equals the same period date used
        ' for perc201.
        If PFlagRep = "Form205" Then
            ChallanCommand.CommandText = "select * from challan"
            ChallanCommand.ExecuteNonQuery()
        ElseIf PFlagRep = "VATSTATEMENT" And PrintfRd3c = True Then
            ChallanCommand.CommandText = "select * from challan"
            ChallanCommand.ExecuteNonQuery()
        Else
            ChallanCommand.CommandText = "select * from challan where [fromdate]=?"
            ' With no period flag set this compares [fromdate] to an empty string.
            ChallanCommand.Parameters.AddWithValue("@fromdate", If(fdqt, ""))
            ChallanCommand.ExecuteNonQuery()
        End If


        ChallanAdapter.SelectCommand = ChallanCommand

        ChallanAdapter.Fill(ChallanData, "challan")

        ChallanSource.DataSource = ChallanData
        ChallanSource.DataMember = "challan"


    End Sub
    ''' <summary>
    ''' Returns exactly wid characters: pads with trailing spaces or cuts off the end. "ABC" with
    ''' width 5 gives "ABC  ", and "ABCDEFG" with width 5 gives "ABCDE".
    ''' </summary>
    Function padright(ByVal oname As String, ByVal wid As Integer) As String
        padright = oname.PadRight(wid).Substring(0, wid)
    End Function

    ''' <summary>
    ''' Right-aligns oname in a field of wid characters. A shorter text gets leading spaces, so
    ''' "123" with width 6 gives "   123". A longer text keeps only its rightmost wid characters.
    ''' </summary>
    Function padleft(ByVal oname As String, ByVal wid As Integer) As String
        padleft = " "
        Dim lft As Integer
        Try
            ' Len of Nothing is 0, so a Nothing name comes back as wid spaces.
            lft = wid - Len(oname)
            If lft > 0 Then
                padleft = Space(lft) & oname
            Else
                ' A text longer than the field flips the negative gap to the count of leading
                ' characters to drop. "1234567" with width 5 gives lft = 2, and Mid from position
                ' 3 gives "34567". When the length equals wid, lft is 0 and Mid returns the whole
                ' text.
                lft = 0 - lft
                padleft = Mid(oname, lft + 1)
            End If
        Catch ex As Exception
            ' After the message, the function returns the single space set at its start.
            MsgBox("PLEFT/01 : " & Err.Description)
        End Try
    End Function

End Class
