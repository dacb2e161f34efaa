' Builds the text of printed tax-return reports from database rows, wrapping values in printer
' control codes and sending each finished line to addline. headglbsum prints the global summary
' heading from the first row of the already-filled _dataSet. varblank clears _rowIndex and a large
' set of shared string fields before new values are gathered. reportnatr reads the year's dealer
' list, opens each dealer's own database, and prints a nature-of-business table; natval applies
' the NatureFlag filters to the dealer row loaded in _assessDataSet, and retnat turns a column
' number into its label. natval depends on reportnatr having filled _assessDataSet first.
Partial Public Class ReturnPrinter



    Sub headglbsum(ByVal head As String)
        ' With On Error Resume Next, a missing column or an empty table makes that assignment fail
        ' silently, so bname keeps its earlier value and the heading still prints.
        On Error Resume Next

        ' Each code that is switched on is switched off again in reverse order, so the next line
        ' starts in normal print.
        addline(Space(25) & DoubleWidthOn & BoldOn & UnderlineOn & "GLOBAL SUMMARY" & UnderlineOff & BoldOff & DoubleWidthOff)


        ' Only row 0 is read, so the caller must have loaded _dataSet with the business record
        ' before calling this.
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = bname.Trim
        bname = BoldOn & UnderlineOn & bname & UnderlineOff & BoldOff
        ' The 78 columns match the width of the dashed rules that reportnatr prints.
        addline(padcentre(bname, 78))
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        ' The TIN is padded to 13 columns before the control codes are added, so the codes do not
        ' count toward that width.
        bname = BoldOn & UnderlineOn & padright(bname, 13) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("cstno")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 13) & UnderlineOff & BoldOff
        bname2 = _dataSet.Tables(0).Rows(0).Item("lumpsum")

        ' The column is compared as text: only "1" gives Lumpsum, and any other value, including
        ' an empty one, prints as Regular.
        If bname2 = "1" Then
            bname2 = "Lumpsum"
        Else
            bname2 = "Regular"
        End If
        bname2 = BoldOn & UnderlineOn & bname2 & UnderlineOff & BoldOff
        bname3 = _dataSet.Tables(0).Rows(0).Item("type")
        bname3 = BoldOn & UnderlineOn & bname3 & UnderlineOff & BoldOff


        ' Because + binds tighter than &, the following year is worked out before the text is
        ' joined, so a FinancialYear of 2010 gives "2010-2011".
        bname4 = FinancialYear & "-" & FinancialYear + 1
        ' PadRight(10) pads the plain year range before the codes are added; "2010-2011" is nine
        ' characters and gets one trailing space.
        bname4 = BoldOn & UnderlineOn & bname4.PadRight(10) & UnderlineOff & BoldOff
        addline("TIN : " + bname + "  CST No: " + bname1 + "  FY: " + bname4 + "  Mode: " & UCase(bname2) & "(" & Mid(bname3, 1, 1) & ")")

    End Sub

    ''' <summary>
    ''' Resets the row cursor and every accumulator listed below to empty text, so values gathered
    ''' for one report or dealer do not carry into the next; errors on any single field are skipped.
    ''' </summary>
    Sub varblank()
        On Error Resume Next
        ' _rowIndex is a shared field that reportnatr also uses as its loop counter.
        _rowIndex = 0

        TurnoverExtra = ""
        TurnoverRate = ""
        TurnoverQuantity = ""
        TurnoverPrice = ""
        TurnoverOther1 = ""
        TurnoverRate1 = ""
        TurnoverQuantity1 = ""
        TurnoverPrice1 = ""
        TurnoverOther2 = ""
        TurnoverPrice2 = ""
        TurnoverQuantity2 = ""
        TurnoverRate2 = ""
        TurnoverOther3 = ""
        TurnoverPrice3 = ""
        TurnoverQuantity3 = ""
        TurnoverRate3 = ""
        TurnoverPrice4 = ""
        TurnoverOther4 = ""
        TurnoverQuantity4 = ""
        TurnoverRate4 = ""
        TurnoverPrice5 = ""
        TurnoverOther5 = ""
        TurnoverQuantity5 = ""
        TurnoverRate5 = ""
        TurnoverPrice6 = ""
        TurnoverQuantity6 = ""
        TurnoverRate6 = ""
        TurnoverOther6 = ""
        CstAmount1 = ""
        CstAmount2 = ""
        CstAmount3 = ""
        CstAmount4 = ""
        CstAmount5 = ""
        CstAmount = ""
        PaymentSlot = ""
        PaymentSlot1 = ""
        PaymentSlot2 = ""
        PaymentSlot3 = ""
        PaymentSlot4 = ""
        PaymentSlot5 = ""
        PaymentOther = ""
        PaymentRate = ""
        PaymentQuantity = ""
        PaymentPrice = ""
        PaymentOther1 = ""
        PaymentRate1 = ""
        PaymentQuantity1 = ""
        PaymentPrice1 = ""
        PaymentOther2 = ""
        PaymentPrice2 = ""
        PaymentQuantity2 = ""
        PaymentRate2 = ""
        PaymentOther3 = ""
        PaymentPrice3 = ""
        PaymentQuantity3 = ""
        PaymentRate3 = ""
        PaymentPrice4 = ""
        PaymentOther4 = ""
        PaymentQuantity4 = ""
        PaymentRate4 = ""
        PaymentPrice5 = ""
        PaymentOther5 = ""
        PaymentQuantity5 = ""
        PaymentRate5 = ""
        PaymentPrice6 = ""
        PaymentQuantity6 = ""
        PaymentRate6 = ""
        PaymentOther6 = ""
        cap = ""
        CapitalAmount1 = ""
        CapitalAmount2 = ""
        CapitalAmount3 = ""
        CapitalAmount4 = ""
        CapitalAmount5 = ""
        TaxRebate = ""
        TaxRebate1 = ""
        TaxRebate2 = ""
        TaxRebate3 = ""
        TaxRebate4 = ""
        TaxRebate5 = ""
        TaxUnrebated = ""
        TaxUnrebated1 = ""
        TaxUnrebated2 = ""
        TaxUnrebated3 = ""
        TaxUnrebated4 = ""
        TaxUnrebated5 = ""
        CreditBroughtForward = ""
        CreditBroughtForward1 = ""
        CreditBroughtForward2 = ""
        CreditBroughtForward3 = ""
        CreditBroughtForward4 = ""
        CreditBroughtForward5 = ""
        CreditTotal = ""
        CreditTotal1 = ""
        CreditTotal2 = ""
        CreditTotal3 = ""
        CreditTotal4 = ""
        CreditTotal5 = ""
        TotalCredit = ""
        TotalCredit1 = ""
        TotalCredit2 = ""
        TotalCredit3 = ""
        TotalCredit4 = ""
        TotalCredit5 = ""
        TaxPaid1 = ""
        TaxPaid2 = ""
        TaxPaid3 = ""
        TaxPaid4 = ""
        TaxPaid5 = ""
        TaxPaid = ""
        NetTaxText = ""
        NetTax1 = ""
        NetTax2 = ""
        NetTax3 = ""
        NetTax4 = ""
        NetTax5 = ""
        ExemptSale = ""
        ExemptSale1 = ""
        ExemptSale2 = ""
        ExemptSale3 = ""
        ExemptSale4 = ""
        ExemptSale5 = ""
        CreditCst = ""
        CreditCst1 = ""
        CreditCst2 = ""
        CreditCst3 = ""
        CreditCst4 = ""
        CreditCst5 = ""
        CreditForm = ""
        CreditForm1 = ""
        CreditForm2 = ""
        CreditForm3 = ""
        CreditForm4 = ""
        CreditForm5 = ""
        Amount6 = ""
        Amount1 = ""
        Amount2 = ""
        Amount3 = ""
        Amount4 = ""
        Amount5 = ""
        DateOfPayment = ""
        DateOfPayment1 = ""
        DateOfPayment2 = ""
        DateOfPayment3 = ""
        DateOfPayment4 = ""
        DateOfPayment5 = ""
        ' From here to the end of the method, each group has five slots: a base name plus suffixes
        ' 1 to 4.
        arperc1 = ""
        arperc11 = ""
        arperc12 = ""
        arperc13 = ""
        arperc14 = ""
        arperc4 = ""
        arperc41 = ""
        arperc42 = ""
        arperc43 = ""
        arperc44 = ""
        arperc125 = ""
        arperc121 = ""
        arperc122 = ""
        arperc123 = ""
        arperc124 = ""
        arpercoth = ""
        arpercoth1 = ""
        arpercoth2 = ""
        arpercoth3 = ""
        arpercoth4 = ""
        pperc1 = ""
        pperc11 = ""
        pperc12 = ""
        pperc13 = ""
        pperc14 = ""
        pperc4 = ""
        pperc41 = ""
        pperc42 = ""
        pperc43 = ""
        pperc44 = ""
        pperc125 = ""
        pperc121 = ""
        pperc122 = ""
        pperc123 = ""
        pperc124 = ""
        ppercoth = ""
        ppercoth1 = ""
        ppercoth2 = ""
        ppercoth3 = ""
        ppercoth4 = ""
        CstSales = ""
        CstTax = ""
        CstSales1 = ""
        CstTax1 = ""
        CstSales2 = ""
        CstTax2 = ""
        CstSales3 = ""
        CstTax3 = ""
        CstSales4 = ""
        CstTax4 = ""
        entx = ""
        entx1 = ""
        entx2 = ""
        entx3 = ""
        entx4 = ""
        RebateCredit = ""
        RebateCredit1 = ""
        RebateCredit2 = ""
        RebateCredit3 = ""
        RebateCredit4 = ""
        TaxDeducted = ""
        TaxDeducted1 = ""
        TaxDeducted2 = ""
        TaxDeducted3 = ""
        TaxDeducted4 = ""
        Intr = ""
        Intr1 = ""
        Intr2 = ""
        Intr3 = ""
        Intr4 = ""
        AmountExempt = ""
        AmountExempt1 = ""
        AmountExempt2 = ""
        AmountExempt3 = ""
        AmountExempt4 = ""
        SalesInExempt = ""
        SalesInExempt1 = ""
        SalesInExempt2 = ""
        SalesInExempt3 = ""
        SalesInExempt4 = ""
        PurchaseInExempt = ""
        PurchaseInExempt1 = ""
        PurchaseInExempt2 = ""
        PurchaseInExempt3 = ""
        PurchaseInExempt4 = ""


    End Sub


    ''' <summary>
    ''' Returns the dealer's noN value from row 0 of _assessDataSet, but only when the matching
    ''' NatureFlagN is set; otherwise it returns 0. Any nt outside 1 to 14 matches no case and
    ''' returns the Integer default of 0. For example, with NatureFlag3 True and no3 holding 1,
    ''' natval(3) gives 1. There is no error handler here, so an empty table raises an error to the
    ''' caller.
    ''' </summary>
    Function natval(ByVal nt As Integer) As Integer
        Select Case nt

            Case 1
                If NatureFlag1 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no1") Else natval = 0
            Case 2
                If NatureFlag2 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no2") Else natval = 0
            Case 3
                If NatureFlag3 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no3") Else natval = 0
            Case 4
                If NatureFlag4 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no4") Else natval = 0
            Case 5
                If NatureFlag5 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no5") Else natval = 0
            Case 6
                If NatureFlag6 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no6") Else natval = 0
            Case 7
                If NatureFlag7 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no7") Else natval = 0
            Case 8
                If NatureFlag8 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no8") Else natval = 0
            Case 9
                If NatureFlag9 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no9") Else natval = 0
            Case 10
                If NatureFlag10 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no10") Else natval = 0
            Case 11
                If NatureFlag11 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no11") Else natval = 0
            Case 12
                If NatureFlag12 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no12") Else natval = 0
            Case 13
                If NatureFlag13 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no13") Else natval = 0
            Case 14
                If NatureFlag14 = True Then natval = _assessDataSet.Tables(0).Rows(0).Item("no14") Else natval = 0

        End Select
    End Function

    ''' <summary>
    ''' Prints the nature-of-business table. It reads every dealer from the year's list, loads that
    ''' dealer's nature row, and decides whether the dealer passes the filter. It then prints one
    ''' table line for each business nature the dealer has marked.
    ''' </summary>
    Sub reportnatr()
        On Error Resume Next
        ' Only slots 0 to 13 are used; each slot first holds the dealer's raw column value and is
        ' later replaced by its padded label.
        Dim nat(20) As String
        Dim flag, flag1 As Integer
        PSLines = 0
        count = 1
        countline = 0


        Initialize()
        closeconnection()
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _connection.Close()
        ' The year's dealer list is read from StrDataDir\Data\<FinancialYear>\Assesses.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\Assesses.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses"
        cmd.ExecuteNonQuery()
        ' The rows come from the adapter's Fill; the binding source is used only for its Count,
        ' which sets the bound of the dealer loop.
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses"

        addtoplines(PSTop, str, PSLines, pstopm)
    
        addline(" ")
        addline(" ")
        addline(Space(36) & BoldOn & UnderlineOn & "DEALER" & UnderlineOff & BoldOff)
        addline(DoubleWidthOn & Space(9) & BoldOn & UnderlineOn & "NATURE OF BUSINESS" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")
        addline(" ")
        addline("-".PadRight(78, "-"))
        addline("|" & BoldOn & "Dealer                                    |Tin No.      |Nature             " & BoldOff & "|")
        addline("|" & BoldOn & "                                          |             |of Business        " & BoldOff & "|")
        addline("-".PadRight(78, "-"))

        ' Goes through the dealers one at a time, opening and closing a separate connection for
        ' each.
        For _rowIndex = 0 To _bindingSource.Count - 1
            ' flag is cleared on every pass, so the name and TIN are always read fresh for the
            ' current dealer.
            flag = 0
            DealerID = _dataSet.Tables(0).Rows(_rowIndex).Item("id")
            ApplicationConnection = New OleDb.OleDbConnection
            _assessCommand = New OleDb.OleDbCommand
            _assessAdapter = New OleDb.OleDbDataAdapter
            _assessDataSet = New DataSet
            _assessBinding = New BindingSource
            ApplicationConnection.Close()
            ' Each dealer's data lives in a folder named after its id, under the same year folder.
            ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
            ApplicationConnection.Open()
            _assessCommand = New OleDb.OleDbCommand
            _assessCommand.Connection = ApplicationConnection
            _assessCommand.CommandText = "select * from nature"
            _assessCommand.ExecuteNonQuery()
            _assessAdapter.SelectCommand = _assessCommand
            _assessAdapter.Fill(_assessDataSet, "nature")
            _assessBinding.DataSource = _assessDataSet
            _assessBinding.DataMember = "nature"

            ' A dealer with no nature row is skipped, but the jump lands on the cleanup so its
            ' connection is still closed.
            If _assessBinding.Count = 0 Then GoTo lnex
            If flag <> 1 Then
                bname = _dataSet.Tables(0).Rows(_rowIndex).Item("Aname")
                bname1 = _dataSet.Tables(0).Rows(_rowIndex).Item("tinno")
                flag = 1
            End If
            bname = bname
            bname1 = bname1


            ' Only the first nature row is used; any later rows are ignored.
            nat(0) = _assessDataSet.Tables(0).Rows(0).Item("no1")
            nat(1) = _assessDataSet.Tables(0).Rows(0).Item("no2")
            nat(2) = _assessDataSet.Tables(0).Rows(0).Item("no3")
            nat(3) = _assessDataSet.Tables(0).Rows(0).Item("no4")
            nat(4) = _assessDataSet.Tables(0).Rows(0).Item("no5")
            nat(5) = _assessDataSet.Tables(0).Rows(0).Item("no6")
            nat(6) = _assessDataSet.Tables(0).Rows(0).Item("no7")
            nat(7) = _assessDataSet.Tables(0).Rows(0).Item("no8")
            nat(8) = _assessDataSet.Tables(0).Rows(0).Item("no9")
            nat(9) = _assessDataSet.Tables(0).Rows(0).Item("no10")
            nat(10) = _assessDataSet.Tables(0).Rows(0).Item("no11")
            nat(11) = _assessDataSet.Tables(0).Rows(0).Item("no12")
            nat(12) = _assessDataSet.Tables(0).Rows(0).Item("no13")
            nat(13) = _assessDataSet.Tables(0).Rows(0).Item("no14")

            ' flag1 = -1 means the dealer is printed. If NatureFlag15 is off, the dealer qualifies
            ' only when some enabled filter matches a column that holds 1. For example, if
            ' NatureFlag2 is set and no2 is 1, then natval(2) is 1. If NatureFlag15 is on, every
            ' dealer qualifies.
            flag1 = 0
            If NatureFlag15 = False Then
                For CharIndex = 1 To 14
                    If natval(CharIndex) = 1 Then flag1 = -1
                Next
            Else
                flag1 = -1

            End If
            ' CharIndex served as the filter loop counter above and now restarts at 0 to count the
            ' printed rows.
            CharIndex = 0
            If flag1 = -1 Then
                ' Once a dealer qualifies, every column holding 1 is printed, not only the columns
                ' selected by the filter flags.
                For ColumnIndex = 0 To 13
                    If nat(ColumnIndex) = 1 Then
                        CharIndex = CharIndex + 1
                        ' The dealer name and TIN are repeated on every row printed for that
                        ' dealer.
                        bname = BoldOn & padright(bname, 42) & BoldOff
                        bname1 = BoldOn & padright(bname1, 13) & BoldOff
                        ' Labels are numbered 1 to 14, while the array is zero-based, hence the
                        ' +1.
                        nat(ColumnIndex) = retnat(ColumnIndex + 1)
                        nat(ColumnIndex) = padright(nat(ColumnIndex), 16)

                        ' The serial number is right-aligned in two columns, so the third nature
                        ' prints as " 3.".
                        bname2 = CharIndex
                        bname2 = bname2.PadLeft(2)
                        addline("|" + bname + "|" + bname1 + "|" + bname2 + "." + nat(ColumnIndex) + "|")

                    End If
                Next
                ' The closing rule is printed only when the dealer produced at least one row.
                If CharIndex > 0 Then addline("-".PadRight(78, "-"))
            End If
' Both the normal path and the skip for a dealer with no rows arrive here, so each dealer's
' resources are released before the next dealer is read.
lnex:
            ApplicationConnection.Close()
            _assessCommand.Dispose()
            _assessAdapter.Dispose()
            _assessDataSet.Dispose()
            _assessBinding.Dispose()
        Next
        ' The year's dealer list is released only after every dealer has been processed.
        _connection.Close()
        cmd.Dispose()
        _adapter.Dispose()
        _dataSet.Dispose()
        _bindingSource.Dispose()
    End Sub


    ''' <summary>
    ''' Maps a column number from 1 to 14 to its business-nature label. Any other number matches no
    ''' branch and leaves the result as Nothing, which prints as empty text when joined into a line.
    ''' </summary>
    Function retnat(ByVal j As Integer) As String
        If j = 1 Then
            retnat = "Manufacturer"
        ElseIf j = 2 Then
            retnat = "Reseller"
        ElseIf j = 3 Then
            retnat = "Importer"
        ElseIf j = 4 Then
            retnat = "Exporter"
        ElseIf j = 5 Then
            retnat = "Wholesaler"
        ElseIf j = 6 Then
            retnat = "Retailer"
        ElseIf j = 7 Then
            retnat = "Commission Agent"
        ElseIf j = 8 Then
            retnat = "C & F Agent"
        ElseIf j = 9 Then
            retnat = "Stockies"
        ElseIf j = 10 Then
            retnat = "Distributor"
        ElseIf j = 11 Then
            retnat = "Work Contractor"
        ElseIf j = 12 Then
            retnat = "Higher Purchaser"
        ElseIf j = 13 Then
            retnat = "Leasing"
        ElseIf j = 14 Then
            retnat = "Hotelier"
        Else
        End If

    End Function


End Class
