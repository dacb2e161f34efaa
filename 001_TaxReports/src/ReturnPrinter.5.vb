' Builds the FORM 213 monthly daily account of Schedule III commodities (quantities in litres) as
' a sequence of addline calls. report213 opens the dealer's Assesses_master.mdb for the current
' financial year and loads assesses_master, purch213 and sale213 through one connection into
' separate DataSets. It then prints a header with the dealer name and registration number,
' followed by a purchase-side table and a sales-side table, each limited to rows whose fdate
' equals TitleT26t. The connection, adapters, binding sources, the bname scratch strings and the
' lines and count counters are all fields of the partial class rather than locals.
Imports System.Data.OleDb

Partial Public Class ReturnPrinter



    Public Sub report213()
        ' With Resume Next, any statement that raises an error is skipped and execution continues,
        ' so a missing file or column does not stop the report; only the affected lines are not
        ' printed.
        On Error Resume Next

        ' Counters are reset here, before any output, so a previous report's totals do not carry
        ' into this one.
        lines = 0
        count = 1
        Call Initialize()
        Call closeconnection()

        ' Each run replaces the connection, commands, adapters, DataSets and binding sources with
        ' fresh objects, so rows from an earlier run are not mixed in.
        _connection = New OleDbConnection
        cmd = New OleDbCommand

        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        _connection.Close()
        ' The path is built as StrDataDir\Data\FinancialYear\DealerID\Assesses_master.mdb, so one
        ' Access file exists per dealer per year, opened through the Jet 4.0 OLE DB provider.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        ' Fill loads every row of the table; filtering by month happens later in the loops, not in
        ' SQL.
        _adapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        ' The purchase and sale queries reuse the same open connection, one after another.
        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from purch213"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "purch213")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "purch213"


        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from sale213"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "sale213")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "sale213"

        addtoplines(PSTop, str, lines, pstopm)
        ' Each formatting code is closed in reverse order after the text, so later lines print
        ' without bold, underline or double width.
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 213" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(padcentre("[See sub-rule(5) of rule 19]", 78))
        addline(BoldOn & "DAILY ACCOUNT OF COMMODITIES MENTIONED IN SCHEDULE III FOR THE MONTH OF" & BoldOff)
        addline(BoldOn & UCase(getmon(TitleT26t)) & BoldOff)
        addline(" ")
        ' Only the first row of assesses_master supplies the dealer name and tinno. If the table
        ' is empty, the assignment is skipped and bname keeps its previous value.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Name of Dealer   : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Registration No. : " & bname)
        ' A 78-hyphen rule; 78 is the printable width every data row below is padded to.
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
        Dim k As String
        ' Rows are read through the binding source's Position, not _rowIndex. MoveFirst followed
        ' by one MoveNext per pass keeps the two equal, and with no sort or filter set, Position
        ' follows table row order.
        If (_assessBinding.Count > 0) Then
            _assessBinding.MoveFirst()
            For _rowIndex = 0 To _assessBinding.Count - 1
                k = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("fdate")
                ' TitleT26t also produced the month heading above, so only rows for the reported
                ' month are printed.
                If k = TitleT26t Then
                    bname = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("date")
                    ' Column widths 10+13+16+14+11+14 add up to 78 visible characters. Numbers are
                    ' right-aligned with PadLeft under their headings.
                    bname = BoldOn & padright(bname, 10) & BoldOff
                    bname1 = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("stkbeg")
                    bname1 = BoldOn & bname1.PadLeft(13) & BoldOff
                    bname2 = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("prchsofday")
                    bname2 = BoldOn & bname2.PadLeft(16) & BoldOff
                    bname3 = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("manfact")
                    bname3 = BoldOn & bname3.PadLeft(14) & BoldOff
                    bname4 = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("gained")
                    bname4 = BoldOn & bname4.PadLeft(11) & BoldOff
                    bname5 = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item("total")
                    bname5 = BoldOn & bname5.PadLeft(14) & BoldOff
                    addline(bname & bname1 & bname2 & bname3 & bname4 & bname5)
                End If
                _assessBinding.MoveNext()
            Next
        End If

        addline("-".PadRight(78, "-"))
        addline(" ")
        ' Sales rows carry no date column, so the widths below fill the full line without one.
        addline("Date")
        addline("-".PadRight(78, "-"))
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

        ' Same walk and fdate filter as the purchase loop, over the sale213 rows.
        If (_natureBindingSource.Count > 0) Then
            _natureBindingSource.MoveFirst()
            For _rowIndex = 0 To _natureBindingSource.Count - 1
                k = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("fdate")
                If k = TitleT26t Then
                    bname = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("soldofday")
                    ' Widths 12+15+15+18+18 also add up to 78, matching columns 6 to 10 of the
                    ' heading.
                    bname = BoldOn & bname.PadLeft(12) & BoldOff
                    bname1 = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("lost1")
                    bname1 = BoldOn & bname1.PadLeft(15) & BoldOff
                    bname2 = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("lost2")
                    bname2 = BoldOn & bname2.PadLeft(15) & BoldOff
                    bname3 = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("remainstk")
                    bname3 = BoldOn & bname3.PadLeft(18) & BoldOff
                    bname4 = _assessesDataSet.Tables(0).Rows(_natureBindingSource.Position).Item("total")
                    bname4 = BoldOn & bname4.PadLeft(18) & BoldOff
                    addline(bname & bname1 & bname2 & bname3 & bname4)
                End If
                _natureBindingSource.MoveNext()
            Next
        End If
        addline("-".PadRight(78, "-"))
        addline(" ")
        addline(" ")
        addline(" ")
        ' The 31-space indent matches the FORM 213 title line, placing the signature caption
        ' toward the right of the page.
        addline(Space(31) & "Signature of the Trader of his Manager or Agent")

    End Sub
End Class
