' Builds the printable text of two monthly tax returns, Form 203 and Form 204, for the dealer and
' financial year held in shared class state. Each report resets the line counters, opens the
' dealer's Assesses_master.mdb through Jet OLE DB, and loads the dealer master table and that
' form's own table into DataSets. It then locates one period row with BindingSource.Find and emits
' the form line by line through addline. Printer codes for bold, underline and double width are
' wrapped around each value. The opening of a new connection, the datasets and findrec are class
' fields, so the two reports overwrite each other's state and must not run at once.
Partial Public Class ReturnPrinter

#Region "  Reports Calculation and Display  "
    Public Sub Report203()
        ' Any failing statement is skipped and execution continues with the next one, so a failed
        ' open, query or row lookup does not stop the form; a field that fails to read leaves
        ' bname holding its previous text.
        On Error Resume Next
        ' Resets the page line and count fields before addtoplines and addline run, so each report
        ' starts counting afresh.
        lines = 0
        count = 1

        Initialize()
        Call closeconnection()
        ' Every OLE DB object, DataSet and BindingSource is recreated so that no rows or bindings
        ' from an earlier report remain; the Fill calls below add tables to these fresh DataSets.
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        _connection.Close()
        ' Each dealer and financial year has its own database file, found at
        ' StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_master.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & _
                              DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        ' ExecuteNonQuery runs the SELECT but keeps no rows; the Fill on the adapter below runs it
        ' again and is what actually loads assesses_master into _dataSet.
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        ' F203 holds one row per return period, and its columns supply every amount printed below;
        ' the master table supplies only name, address and registration number.
        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from F203"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "F203")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "F203"

        ' PrintfRd1c chooses a monthly return keyed by the fdate that monthly() gives for
        ' PrintfC1t, and PrintfRd3c chooses the year-end row. If both are set, the year-end search
        ' runs last and wins; if neither is set, findrec keeps its earlier value.
        If PrintfRd1c = True Then
            findrec = _assessBinding.Find("fdate", monthly(PrintfC1t))
        End If

        If PrintfRd3c = True Then
            ' The + is evaluated before &, so the year is incremented first: a FinancialYear of 10
            ' gives "31/03/11", which must match the fdate text stored in F203 exactly. Find
            ' returns -1 when no row matches.
            findrec = _assessBinding.Find("fdate", "31/03/" & FinancialYear + 1)
        End If

        addtoplines(PSTop, str, lines, pstopm)
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 203" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(padcentre(("[See sub-rule(4) of rule 19 and sub-rule(9) of rule 20]"), 78))
        addline(" ")

        ' The fdate and tdate of the chosen row are joined with " - " to make the period heading,
        ' which is centred in 78 columns.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("fdate")
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("tdate")
        bname3 = bname & " - " & bname1
        addline(padcentre(bname3, 78))
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("exempamt")
        ' PadLeft(12) right-aligns amounts in a 12-character field, so "1500.00" gets five leading
        ' spaces and the figures line up in a column.
        bname = BoldOn & UnderlineOn & bname.PadLeft(12) & UnderlineOff & BoldOff
        addline("Monthly return of tax exemption for the amount : " & bname)
        addline(" ")
        addline(" ")

        addline(" 1. Name of Dealer                        : ")
        ' Only the first row of assesses_master is used, so the table is expected to hold the one
        ' dealer this file belongs to.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = DoubleWidthOn & BoldOn & padright(bname, 50) & DoubleWidthOff & BoldOff
        addline("    " & bname)
        addline(" ")

        addline(" 2. Address                               : ")
        ' The address is read from columns 1 to 9 by position, three to a printed line, so it
        ' depends on the column order of assesses_master and not on column names.
        bname = _dataSet.Tables(0).Rows(0).Item(1) & "  " & _dataSet.Tables(0).Rows(0).Item(2) & "  " & _dataSet.Tables(0).Rows(0).Item(3)
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(4) & "  " & _dataSet.Tables(0).Rows(0).Item(5) & "  " & _dataSet.Tables(0).Rows(0).Item(6)
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(7) & "  " & _dataSet.Tables(0).Rows(0).Item(8) & "  " & _dataSet.Tables(0).Rows(0).Item(9)
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        addline(" ")

        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & padright(bname, 12) & BoldOff
        addline(" 3. Registration Certificate No                                 : " & bname)
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("elegcertno")
        bname = BoldOn & padright(bname, 12) & BoldOff
        addline(" 4. Certificate of Entitlement No.                              : " & bname)
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("usedexemp")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 5. Amount sanctioned in Certificate of Entitlement             : " & bname)
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("balamt")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 6. Opening balance of tax incentives in the beginning of month : " & bname)
        addline(" ")

        ' The captions and columns are paired as tx13 for refund, interest13 for VAT payable and
        ' penalty13 for CST payable; the output follows this mapping, whatever the column names
        ' suggest.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("tx13")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 7. Amount of refund claimed in the month                       : " & bname)
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("interest13")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 8. Amount of value added tax payable (Without tax credit) for  : " & bname)
        addline("    the month ")
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("penalty13")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 9. Amount of Central Sales Tax payable for the month           : " & bname)
        addline(" ")

        ' Items 10 and 11 print the stored availment and totexempamt values; nothing is summed or
        ' subtracted here, so the 7 + 8 + 9 and 6 - 10 relations in the captions hold only as far
        ' as the stored data keeps them.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("availment")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline("10. Total tax incentives (7 + 8 + 9)                            : " & bname)
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("totexempamt")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline("11. Balance of tax incentives at the end of the month(6 - 10)   : " & bname)
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")

        ' The signatory name, place and date come from the Printft3t, Printft2t and Printft1t
        ' fields, not from the database.
        bname = Printft3t
        bname = BoldOn & UnderlineOn & bname.PadRight(30) & UnderlineOff & BoldOff
        addline("       I " & bname & " declare that the above  information  is")
        addline("true and correct.")
        addline(" ")
        addline(" ")

        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Place : " & bname)
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Date  : " & bname & "             (Authorized Signatory)")

    End Sub

    ''' <summary>
    ''' Follows the same sequence as Report203 against table F204, adding a load of amt204 into the
    ''' third DataSet before the period row is located.
    ''' </summary>
    Public Sub Report204()
        On Error Resume Next
        lines = 0
        count = 1

        Initialize()
        Call closeconnection()
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from F204"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "F204")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "F204"

        ' The amt204 rows are bound to _natureBindingSource; the form lines below read only from
        ' F204 and assesses_master.
        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from amt204"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "amt204")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "amt204"

        ' Period selection works as in Report203: a monthly fdate or the year-end row, with the
        ' later test winning when both flags are set.
        If PrintfRd1c = True Then
            findrec = _assessBinding.Find("fdate", monthly(PrintfC1t))
        End If

        If PrintfRd3c = True Then
            findrec = _assessBinding.Find("fdate", "31/03/" & FinancialYear + 1)
        End If

        addtoplines(PSTop, str, lines, pstopm)
        addline(" ")
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 204" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")
        ' BoldOff is joined to the text before padcentre gets it, so the width of 78 counts the
        ' BoldOn and BoldOff codes as well as the visible text.
        addline(BoldOn & padcentre(("[See sub-rule(4) of rule 19 and sub-rule(4) of rule 20]") & BoldOff, 78))
        addline(" ")
        addline(" ")

        ' The month caption prints PrintfC1t as typed, padded to 20 characters, rather than the
        ' fdate and tdate of the row that was found.
        bname = PrintfC1t
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        addline("Monthly return of tax determent for the month of " & bname)
        addline(" ")

        addline(" 1. Name of Dealer                                              : ")
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = DoubleWidthOn & BoldOn & padright(bname, 50) & BoldOff & DoubleWidthOff
        addline("    " & bname)
        addline(" ")

        addline(" 2. Address                                                     : ")
        ' Address parts here are separated by commas, with a full stop after the last group, where
        ' Form 203 uses double spaces.
        bname = _dataSet.Tables(0).Rows(0).Item(1) & ", " & _dataSet.Tables(0).Rows(0).Item(2) & ", " & _dataSet.Tables(0).Rows(0).Item(3) & ","
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(4) & ", " & _dataSet.Tables(0).Rows(0).Item(5) & ", " & _dataSet.Tables(0).Rows(0).Item(6) & ","
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(7) & ", " & _dataSet.Tables(0).Rows(0).Item(8) & ", " & _dataSet.Tables(0).Rows(0).Item(9) & "."
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("    " & bname)
        addline(" ")

        ' Form 204 prints the regno column where Form 203 prints tinno, in a 34-character field.
        bname = _dataSet.Tables(0).Rows(0).Item("regno")
        bname = BoldOn & padright(bname, 34) & BoldOff
        addline(" 3. Registration Certificate No                                 : " & bname)
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("no")
        bname = BoldOn & padright(bname, 34) & BoldOff
        addline(" 4. Certificate of Entitlement No.                              : " & bname)
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("amtgrtd")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 5. Amount sanctioned in the Certificate of Entitlement         : " & bname)
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("baldef")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 6. Opening balance of tax incentives in the beginning of month : " & bname)
        addline(" ")

        ' The captions and columns are paired as tx11 for VAT payable and interest11 for CST
        ' payable.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("tx11")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 7. Amount of Value Added Tax payable for the month             : " & bname)
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("interest11")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 8. Amount of Central Sales Tax payable for the month           : " & bname)
        addline(" ")

        ' The deferred total and the closing balance print the stored availment and total columns
        ' as they are; the 7 + 8 and 6 - 9 in the captions are not recomputed.
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("availment")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline(" 9. Total tax to be deferred(7 + 8)                             : " & bname)
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(findrec).Item("total")
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        addline("10. Balance of tax incentives at the end of the month (6 - 9)   : " & bname)
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")

        bname = Printft3t
        bname = BoldOn & UnderlineOn & bname.PadRight(30) & UnderlineOff & BoldOff
        addline("       I " & bname & " declare that the above  information  is")
        addline("true and correct.")
        addline(" ")
        addline(" ")
        addline(" ")
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Place : " & bname)
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Date  : " & bname & "             (Authorized Signatory)")

    End Sub


#End Region


End Class
