' Loads the tables a tax form report reads, each into its own DataSet and BindingSource, from one
' dealer's Assesses_master.mdb file, and supplies two fixed-width helpers for lining up printed
' text. opncon201 first calls closeconnection, then creates a new command, adapter, data set and
' binding source for each table, so no rows from an earlier load remain. It then opens the shared
' _connection and fills the tables one after another over it. A period date taken from the
' monthly, quarterly or annual print flags filters the perc201 rows and, for most reports, the
' challan rows. The connection is still open when the method returns.
Imports System.Data.OleDb
Imports System.Windows.Forms
Partial Public Class TaxFormReport

    Public Sub opncon201()

        ' Runs before any field is reassigned, so it still sees the objects from the previous
        ' load.
        Call closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        ' New DataSets matter because Fill on a table that already holds rows can add the same
        ' rows again on a second call.
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource
        _bankCommand = New OleDbCommand
        _bankAdapter = New OleDbDataAdapter
        _bankDataSet = New DataSet
        _bankBindingSource = New BindingSource
        _accountsCommand = New OleDbCommand
        _accountsAdapter = New OleDbDataAdapter
        _accountDataSet = New DataSet
        _accountBindingSource = New BindingSource
        _command6 = New OleDbCommand
        _adapterSix = New OleDbDataAdapter
        _dataSet6 = New DataSet
        _bindingSource6 = New BindingSource
        _command7 = New OleDbCommand
        _adapterSeven = New OleDbDataAdapter
        _dataSet7 = New DataSet
        _bindingSource7 = New BindingSource
        _annexCommand1 = New OleDbCommand
        _adapterEight = New OleDbDataAdapter
        _anxData = New DataSet
        _anxSource = New BindingSource
        _command10 = New OleDbCommand
        _adapterTen = New OleDbDataAdapter
        TransactionData = New DataSet
        TransactionSource = New BindingSource
        _command11 = New OleDbCommand
        _adapterEleven = New OleDbDataAdapter
        CommodityData = New DataSet
        CommoditySource = New BindingSource
        _challanCommand = New OleDbCommand
        _challanAdapter = New OleDbDataAdapter
        _challanData = New DataSet
        _challanSource = New BindingSource


        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        ' Closing a connection that was never opened does nothing, and ConnectionString can only
        ' be changed while the connection is closed.
        _connection.Close()
        ' The database sits under Data, then a folder for the financial year, then one for the
        ' dealer, so changing FinancialYear or DealerID points every table below at a different
        ' file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection

        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        ' This load is not inside a Try, so a missing table or file ends the method here and
        ' leaves every later source unfilled.
        _dataAdapter.Fill(_dataSet, "assesses_master")

        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"



        'ASSESSES_MASTER

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        ' part1 to part6 and general1 each load inside their own Try with an empty Catch: if one
        ' fails, its binding source is left without a DataSource and loading moves on to the next
        ' table.
        Try

            _assessesCommand = New OleDbCommand
            _assessesCommand.Connection = _connection
            _assessesCommand.CommandText = "select * from part1"
            _assessesCommand.ExecuteNonQuery()
            _assessesAdapter.SelectCommand = _assessesCommand
            _assessesAdapter.Fill(_assessesDataSet, "part1")

            _assessesBindingSource.DataSource = _assessesDataSet
            _assessesBindingSource.DataMember = "part1"
        Catch ex As Exception

        End Try
        Try

            _assessCommand = New OleDbCommand
            _assessAdapter = New OleDbDataAdapter
            _assessDataSet = New DataSet
            _assessBindingSource = New BindingSource

            _assessCommand = New OleDbCommand
            _assessCommand.Connection = _connection
            _assessCommand.CommandText = "select * from part2"
            _assessCommand.ExecuteNonQuery()
            _assessAdapter.SelectCommand = _assessCommand
            _assessAdapter.Fill(_assessDataSet, "part2")

            _assessBindingSource.DataSource = _assessDataSet
            _assessBindingSource.DataMember = "part2"
        Catch ex As Exception

        End Try

        Try

            _ownerCommand = New OleDbCommand
            _ownerAdapter = New OleDbDataAdapter
            _ownerDataSet = New DataSet
            _ownerBinding = New BindingSource
            _ownerCommand = New OleDbCommand
            _ownerCommand.Connection = _connection
            _ownerCommand.CommandText = "select * from part3"
            _ownerCommand.ExecuteNonQuery()
            _ownerAdapter.SelectCommand = _ownerCommand
            _ownerAdapter.Fill(_ownerDataSet, "part3")

            _ownerBinding.DataSource = _ownerDataSet
            _ownerBinding.DataMember = "part3"
        Catch ex As Exception

        End Try
        Try

            _bankCommand = New OleDbCommand
            _bankAdapter = New OleDbDataAdapter
            _bankDataSet = New DataSet
            _bankBindingSource = New BindingSource
            _bankCommand = New OleDbCommand
            _bankCommand.Connection = _connection
            _bankCommand.CommandText = "select * from part4"
            _bankCommand.ExecuteNonQuery()
            _bankAdapter.SelectCommand = _bankCommand
            _bankAdapter.Fill(_bankDataSet, "part4")

            _bankBindingSource.DataSource = _bankDataSet
            _bankBindingSource.DataMember = "part4"
        Catch ex As Exception
        End Try


        Try

            _accountsCommand = New OleDbCommand
            _accountsAdapter = New OleDbDataAdapter
            _accountDataSet = New DataSet
            _accountBindingSource = New BindingSource
            _accountsCommand = New OleDbCommand
            _accountsCommand.Connection = _connection
            _accountsCommand.CommandText = "select * from part5"
            _accountsCommand.ExecuteNonQuery()
            _accountsAdapter.SelectCommand = _accountsCommand
            _accountsAdapter.Fill(_accountDataSet, "part5")

            _accountBindingSource.DataSource = _accountDataSet
            _accountBindingSource.DataMember = "part5"
        Catch ex As Exception
        End Try
        Try

            _command6 = New OleDbCommand
            _adapterSix = New OleDbDataAdapter
            _dataSet6 = New DataSet
            _bindingSource6 = New BindingSource
            _command6 = New OleDbCommand
            _command6.Connection = _connection
            _command6.CommandText = "select * from part6"
            _command6.ExecuteNonQuery()
            _adapterSix.SelectCommand = _command6
            _adapterSix.Fill(_dataSet6, "part6")

            _bindingSource6.DataSource = _dataSet6
            _bindingSource6.DataMember = "part6"
        Catch ex As Exception
        End Try
        Try
            _command7 = New OleDbCommand
            _adapterSeven = New OleDbDataAdapter
            _dataSet7 = New DataSet
            _bindingSource7 = New BindingSource
            _command7 = New OleDbCommand
            _command7.Connection = _connection
            _command7.CommandText = "select * from general1"
            _command7.ExecuteNonQuery()
            _adapterSeven.SelectCommand = _command7
            _adapterSeven.Fill(_dataSet7, "general1")
            _bindingSource7.DataSource = _dataSet7
            _bindingSource7.DataMember = "general1"
        Catch ex As Exception
        End Try


        ' From here on nothing is caught, so an error stops the method and the anx3, perc201,
        ' commodities and challan sources stay unfilled.
        _annexCommand1 = New OleDbCommand
        _adapterEight = New OleDbDataAdapter
        _anxData = New DataSet
        _anxSource = New BindingSource
        _annexCommand1 = New OleDbCommand
        _annexCommand1.Connection = _connection
        _annexCommand1.CommandText = "select * from anx"
        _annexCommand1.ExecuteNonQuery()
        _adapterEight.SelectCommand = _annexCommand1
        _adapterEight.Fill(_anxData, "anx")

        _anxSource.DataSource = _anxData
        _anxSource.DataMember = "anx"


        ' The anx3 objects are not created in the block at the top, so they are only set once a
        ' call gets this far.
        _annexCommand3 = New OleDbCommand
        _adapterNine = New OleDbDataAdapter
        _anx3Data = New DataSet
        _anx3Source = New BindingSource
        _annexCommand3 = New OleDbCommand
        _annexCommand3.Connection = _connection
        _annexCommand3.CommandText = "select * from anx3"
        _annexCommand3.ExecuteNonQuery()
        _adapterNine.SelectCommand = _annexCommand3
        _adapterNine.Fill(_anx3Data, "anx3")

        _anx3Source.DataSource = _anx3Data
        _anx3Source.DataMember = "anx3"


        _command10 = New OleDbCommand
        _command10.Connection = _connection
        Dim cqrt1 As String
        ' The flags are tested in order, so if more than one is True the last one wins; if none is
        ' True, cqrt1 stays Nothing.
        If PrintfRd1c = True Then cqrt1 = monthly(PrintfC1t)
        If PrintfRd2c = True Then cqrt1 = quater(PrintfC2t)
        ' Because + binds tighter than &, the year is incremented before it is joined to the text:
        ' FinancialYear "2012" gives 2012 + 1 = 2013 and so "31/03/2013".
        If PrintfRd3c = True Then cqrt1 = "31/03/" & CDbl(FinancialYear) + 1
        _command10.CommandText = "select * from perc201 where [fdate]=?"
        ' OleDb matches placeholders by position, not by name, so this must be the only parameter
        ' added. A Nothing period is sent as an empty string instead.
        _command10.Parameters.AddWithValue("?", If(cqrt1, ""))
        _command10.ExecuteNonQuery()
        _adapterTen.SelectCommand = _command10
        _adapterTen.Fill(TransactionData, "perc201")
        TransactionSource.DataSource = TransactionData
        TransactionSource.DataMember = "perc201"

        _command11 = New OleDbCommand
        _command11.Connection = _connection
        _command11.CommandText = "select * from commodities"
        _command11.ExecuteNonQuery()
        _adapterEleven.SelectCommand = _command11
        _adapterEleven.Fill(CommodityData, "commodities")
        CommoditySource.DataSource = CommodityData
        CommoditySource.DataMember = "commodities"


        _challanCommand = New OleDbCommand
        _challanCommand.Connection = _connection
        ' Form205, and VATSTATEMENT when the annual flag is set, take every challan row; any other
        ' report takes only rows whose fromdate equals the same period as perc201.
        If PFlagRep = "Form205" Then
            _challanCommand.CommandText = "select * from challan"
            _challanCommand.ExecuteNonQuery()

        ElseIf PFlagRep = "VATSTATEMENT" And PrintfRd3c = True Then
            _challanCommand.CommandText = "select * from challan"
            _challanCommand.ExecuteNonQuery()
        Else
            _challanCommand.CommandText = "select * from challan where [fromdate]=?"
            _challanCommand.Parameters.AddWithValue("?", If(cqrt1, ""))
            _challanCommand.ExecuteNonQuery()

        End If
        ' All three branches share this adapter and data set, so the challan table is filled once
        ' whichever query was chosen.
        _challanAdapter.SelectCommand = _challanCommand
        _challanAdapter.Fill(_challanData, "challan")
        _challanSource.DataSource = _challanData
        _challanSource.DataMember = "challan"


    End Sub

    ''' <summary>
    ''' Returns exactly wid characters: PadRight adds trailing spaces to short text, and Substring
    ''' cuts longer text. "ABC" with 5 gives "ABC  ", and "ABCDEFG" with 5 gives "ABCDE". A Nothing
    ''' name or a negative width throws to the caller.
    ''' </summary>
    Function padright(ByVal oname As String, ByVal wid As Integer) As String

        Dim PRIGHT As String
        PRIGHT = oname.PadRight(wid).Substring(0, wid)

        padright = PRIGHT
        Exit Function


    End Function

    ''' <summary>
    ''' Right-aligns text in wid characters, padding on the left. Longer text keeps its rightmost
    ''' wid characters, the reverse of padright, which keeps the leftmost.
    ''' </summary>
    Function padleft(ByVal oname As String, ByVal wid As Integer) As String
        Dim pleft As String = " "
        Try
            Dim slen As Integer = wid - Len(oname)

            ' "42" with wid 5 gives slen 3 and so "   42".
            If slen > 0 Then
                pleft = Space(slen) & oname
            Else
                ' "123456" with wid 4 gives slen -2, flipped to 2, so Mid starts at character 3
                ' and returns "3456". Text exactly wid long gives slen 0 and is returned whole.
                slen = -slen
                pleft = Mid(oname, slen + 1)
            End If
        Catch ex As Exception
            ' After the message the function returns the initial single space, so the caller still
            ' gets a string.
            MsgBox("PLEFT/01 : " & Err.Description)
        End Try

        padleft = pleft
        Exit Function

    End Function


End Class
