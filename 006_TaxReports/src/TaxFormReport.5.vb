' Builds the printed text of Form 213, a daily stock account of Schedule III commodities for one
' month, for a single dealer. It opens that dealer's Access database, chosen by data directory,
' financial year and dealer ID, and loads the dealer master, purch213 and sale213 tables into
' three separate data sets and binding sources. It then writes a heading with the dealer's name
' and registration number, followed by two fixed-width tables: columns 1 to 5 come from purch213
' and columns 6 to 10 from sale213. In both tables only rows whose fdate equals TitleT26t are
' printed, so that value selects the month. All output goes through addtoplines and addline, which
' share the lines and count state reset at the start.
Partial Public Class TaxFormReport




    Public Sub report213()
        ' Any failing statement is skipped and execution continues with the next one. For example,
        ' a missing database file or table leaves the data sets empty, and the header is still
        ' emitted without error.
        On Error Resume Next
        ' Resets the shared line counters before addtoplines and addline start writing this
        ' report.
        lines = 0
        count = 1

        Dim s As String
        InitializeReport()
        closeconnection()


        ' Every command, adapter, data set and binding source is recreated on each call, so rows
        ' from a previous run cannot leak into this one.
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource


        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource


        _connection.Close()
        ' The database path is built per financial year and per dealer. The three tables below are
        ' read over this one connection.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        '************************assesse
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        ' The assesses_master table supplies only the first row's bname and tinno for the heading.
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"


        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from purch213"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "purch213")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "purch213"

        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from sale213"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "sale213")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "sale213"

        ' Writes the page-top lines before the form title, so the title follows them.
        addtoplines(PSTop, str, lines, pstopm)

        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 213" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(padcentre("[See sub-rule(5) of rule 19]", 78))
        addline(BoldOn & "DAILY ACCOUNT OF COMMODITIES MENTIONED IN SCHEDULE III FOR THE MONTH OF" & BoldOff)
        addline(BoldOn & UCase(getmon(TitleT26t)) & BoldOff)

        addline(" ")

        ' If the master table has no rows, this statement fails and is skipped, and bname keeps
        ' whatever value it already held.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Name of Dealer   : " & bname)
        ' bname is reused to hold the registration number, padded to 15 characters.
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        addline("Registration No. : " & bname)


        ' Each ruler is 78 characters, which matches the width of the fixed column layout below.
        addline("-".PadRight(78, "-"))
        addline("Date       Stock at the Purchase during  Manufactured  Gained by total Columns")
        addline("            begining of         the day                  measure      2 to 4  ")
        addline("                the day                                   due to              ")
        addline("                                                      difference              ")
        addline("                                                              in              ")
        addline("                                                     temperature              ")
        addline("                                                        and such              ")
        addline("                                                    other causes              ")
        addline("-".PadRight(78, "-"))
        addline("               Quantity        Quantity      Quantity   Quantity      Quantity")
        addline("               (Litres)        (Litres)      (Litres)   (Litres)      (Litres)")
        addline("-".PadRight(78, "-"))
        addline("1.                   2.              3.            4.         5.              ")
        addline("-".PadRight(78, "-"))

        ' Walks the binding source by Position with MoveFirst and MoveNext. _rowIndex serves only
        ' as a loop counter, so each row is visited once, in table order.
        If _assessesBindingSource.Count > 0 Then
            _assessesBindingSource.MoveFirst()
            For _rowIndex = 0 To _assessesBindingSource.Count - 1
                s = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("fdate")

                ' This is exact string equality, so purch213 rows belonging to other months, or
                ' with a differently formatted fdate, are silently left out.
                If s = TitleT26t Then
                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("date")
                    ' The pad widths 10, 13, 16, 14, 11 and 14 add up to 78, which lines each
                    ' value up under columns 1 to 5. The Bold markers are added outside the
                    ' padding, so they do not count toward the width.
                    bname = BoldOn & padright(bname, 10) & BoldOff

                    bname1 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("stkbeg")
                    bname1 = BoldOn & bname1.PadLeft(13) & BoldOff

                    bname2 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("prchsofday")
                    bname2 = BoldOn & bname2.PadLeft(16) & BoldOff

                    bname3 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("manfact")
                    bname3 = BoldOn & bname3.PadLeft(14) & BoldOff

                    bname4 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("gained")
                    bname4 = BoldOn & bname4.PadLeft(11) & BoldOff

                    bname5 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("total")
                    bname5 = BoldOn & bname5.PadLeft(14) & BoldOff

                    ' Writes one printed row per matching purch213 record, combining its date with
                    ' the four quantity columns and their total.
                    addline(bname & bname1 & bname2 & bname3 & bname4 & bname5)
                End If
                _assessesBindingSource.MoveNext()
            Next
        End If

        addline("-".PadRight(78, "-"))
        addline(" ")
        addline("Date")
        addline("-".PadRight(78, "-"))
        ' The second table carries on the numbering with columns 6 to 10, using the same
        ' 78-character layout.
        addline(" Sold during Lost in Storage or transit or  Remaining unsold  Total of columns")
        addline("     the day     by measure due to leakage   in stock at the      6 to 9      ")
        addline("                evaporation, difference in    end of the day                  ")
        addline("                temperature and such other                                    ")
        addline("                                    causes                                    ")

        addline("-".PadRight(78, "-"))
        addline("    Quantity       Quantity       Quantity          Quantity          Quantity")
        addline("    (Litres)       (Litres)       (Litres)          (Litres)          (Litres)")
        addline("-".PadRight(78, "-"))
        addline("          6.             7.             8.                9.               10.")
        addline("-".PadRight(78, "-"))

        ' Same traversal and month filter as the purchase loop, applied to sale213.
        If _assessBindingSource.Count > 0 Then
            _assessBindingSource.MoveFirst()
            For _rowIndex = 0 To _assessBindingSource.Count - 1
                s = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("fdate")
                If s = TitleT26t Then
                    bname = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("soldofday")
                    ' The widths 12, 15, 15, 18 and 18 add up to 78, which lines each value up
                    ' under columns 6 to 10. This table has no date column, so rows are matched to
                    ' dates only by their order in the table.
                    bname = BoldOn & bname.PadLeft(12) & BoldOff
                    bname1 = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("lost1")
                    bname1 = BoldOn & bname1.PadLeft(15) & BoldOff
                    bname2 = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("lost2")
                    bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
                    bname3 = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("remainstk")
                    bname3 = BoldOn & bname3.PadLeft(18) & BoldOff
                    bname4 = _assessDataSet.Tables(0).Rows(_assessBindingSource.Position).Item("total")
                    bname4 = BoldOn & bname4.PadLeft(18) & BoldOff

                    addline(bname & bname1 & bname2 & bname3 & bname4)
                End If
                _assessBindingSource.MoveNext()
            Next
        End If
        addline("-".PadRight(78, "-"))
        addline(" ")
        addline(" ")
        addline(" ")
        ' The signature line is indented 31 spaces, the same indent as the form title.
        addline(Space(31) & "Signature of the Trader of his Manager or Agent")


    End Sub
End Class
