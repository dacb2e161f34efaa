' Builds text sections of a printed tax report, adding each line through addline and wrapping text
' in printer control codes for bold, underline and double width. headglbsum prints a
' global-summary header from row 0 of the shared _dataSet, so that dataset must already hold the
' dealer's record. reportnatr opens the year's assesses database, then each dealer's own nature
' table, and prints one numbered row for every nature flag set to 1, using natval to decide which
' dealers qualify and retnat for the labels. varblank resets the row index and clears the shared
' per-slot text fields to empty strings. natval reads whichever dealer _assessesDataSet was last
' loaded with, so it only has meaning while reportnatr is inside its dealer loop.
Partial Public Class TaxFormReport


	'variables

    'database variables

    'variable for AssessM_detail

    'variables for AssessM_Cvd

    'variables for AssessM

	Public Sub headglbsum(ByVal head As String)
		' With On Error Resume Next, a missing column or an empty table does not stop the header:
		' the failing statement is skipped and the field keeps whatever it held before.
		On Error Resume Next
		addline(Space(25) & DoubleWidthOn & BoldOn & UnderlineOn & "GLOBAL SUMMARY" & UnderlineOff & BoldOff & DoubleWidthOff)
		' Reads only row 0 of table 0, so the header always describes the first record in
		' _dataSet.
		bname = _dataSet.Tables(0).Rows(0).Item("bname")
		bname = bname.Trim
		bname = BoldOn & UnderlineOn & bname & UnderlineOff & BoldOff
		addline(padcentre(bname, 78))
		bname = _dataSet.Tables(0).Rows(0).Item("tinno")
		' The TIN and CST numbers are each padded to 13 characters before the codes are wrapped
		' around them, so the fields that follow start in fixed columns.
		bname = BoldOn & UnderlineOn & padright(bname, 13) & UnderlineOff & BoldOff
		bname1 = _dataSet.Tables(0).Rows(0).Item("cstno")
		bname1 = BoldOn & UnderlineOn & padright(bname1, 13) & UnderlineOff & BoldOff
		bname2 = _dataSet.Tables(0).Rows(0).Item("lumpsum")
		' A lumpsum value of "1" prints Lumpsum, and any other value, including blank, prints
		' Regular.
		If bname2 = "1" Then
			bname2 = "Lumpsum"
		Else
			bname2 = "Regular"
		End If
		bname2 = BoldOn & UnderlineOn & bname2 & UnderlineOff & BoldOff
		bname3 = _dataSet.Tables(0).Rows(0).Item("type")
		bname3 = BoldOn & UnderlineOn & bname3 & UnderlineOff & BoldOff
		' + binds tighter than &, so FinancialYear + 1 is added first and the result is a span of
		' the year and the next year, joined by a dash.
		bname4 = FinancialYear & "-" & FinancialYear + 1
		' Padding the year span to 10 characters keeps the Mode field in the same column whatever
		' the year's length.
		bname4 = BoldOn & UnderlineOn & bname4.PadRight(10) & UnderlineOff & BoldOff
        addline("TIN : " & bname & "  CST No: " & bname1 & "  FY: " & bname4 & "  Mode: " & UCase(bname2) & "(" & Mid(bname3, 1, 1) & ")")

	End Sub
	
	''' <summary>
	''' Resets _rowIndex to 0 and sets every per-slot text field (tax, payment, credit, cess,
	''' excise, exempt and percentage slots) to an empty string, so values built for an earlier
	''' dealer or page are not printed again.
	''' </summary>
	Public Sub varblank()
		On Error Resume Next
		_rowIndex = 0
		_taxOutputText = ""
		_taxRateText = ""
		_taxQuantityText = ""
		_taxPriceText = ""
		_taxOutputText1 = ""
		_taxRateText1 = ""
		_taxQuantityText1 = ""
		_taxPriceText1 = ""
		_taxOutputText2 = ""
		_taxPriceText2 = ""
		_taxQuantityText2 = ""
		_taxRateText2 = ""
		_taxOutputText3 = ""
		_taxPriceText3 = ""
		_taxQuantityText3 = ""
		_taxRateText3 = ""
		_taxPriceText4 = ""
		_taxOutputText4 = ""
		_taxQuantityText4 = ""
		_taxRateText4 = ""
		_taxPriceText5 = ""
		_taxOutputText5 = ""
		_taxQuantityText5 = ""
		_taxRateText5 = ""
		_taxPriceText6 = ""
		_taxQuantityText6 = ""
		_taxRateText6 = ""
		_taxOutputText6 = ""
		_costText1 = ""
		_costText2 = ""
		_costText3 = ""
		_costText4 = ""
		_costText5 = ""
		CstNumber = ""
		_pageSpace = ""
		_pageSpace1 = ""
		_pageSpace2 = ""
		_pageSpace3 = ""
		_pageSpace4 = ""
		_pageSpace5 = ""
		_paymentOut = ""
		_paymentRate = ""
		_paymentQuantity = ""
		_paymentPrice = ""
		_paymentOut1 = ""
		_paymentRate1 = ""
		_paymentQuantity1 = ""
		_paymentPrice1 = ""
		_paymentOut2 = ""
		_paymentPrice2 = ""
		_paymentQuantity2 = ""
		_paymentRate2 = ""
		_paymentOut3 = ""
		_paymentPrice3 = ""
		_paymentQuantity3 = ""
		_paymentRate3 = ""
		_paymentPrice4 = ""
		_paymentOut4 = ""
		_paymentQuantity4 = ""
		_paymentRate4 = ""
		_paymentPrice5 = ""
		_paymentOut5 = ""
		_paymentQuantity5 = ""
		_paymentRate5 = ""
		_paymentPrice6 = ""
		_paymentQuantity6 = ""
		_paymentRate6 = ""
		_paymentOut6 = ""
		cap = ""
		_capitalAmount1 = ""
		_capitalAmount2 = ""
		_capitalAmount3 = ""
		_capitalAmount4 = ""
		_capitalAmount5 = ""
		_taxReadText = ""
		_taxReadText1 = ""
		_taxReadText2 = ""
		_taxReadText3 = ""
		_taxReadText4 = ""
		_taxReadText5 = ""
		_taxUnreadText = ""
		_taxUnreadText1 = ""
		_taxUnreadText2 = ""
		_taxUnreadText3 = ""
		_taxUnreadText4 = ""
		_taxUnreadText5 = ""
		_creditBillForm = ""
		_creditBillFormSlot1 = ""
		_creditBillFormSlot2 = ""
		_creditBillFormSlot3 = ""
		_creditBillFormSlot4 = ""
		_creditBillFormSlot5 = ""
		_creditDate = ""
		_creditDateSlot1 = ""
		_creditDateSlot2 = ""
		_creditDateSlot3 = ""
		_creditDateSlot4 = ""
		_creditDateSlot5 = ""
		_totalCredit = ""
		_totalCreditSlot1 = ""
		_totalCreditSlot2 = ""
		_totalCreditSlot3 = ""
		_totalCreditSlot4 = ""
		_totalCreditSlot5 = ""
		_taxPaidText1 = ""
		_taxPaidText2 = ""
		_taxPaidText3 = ""
		_taxPaidText4 = ""
		_taxPaidText5 = ""
		_taxPaidText = ""
		_netTaxText = ""
		_netTaxText1 = ""
		_netTaxText2 = ""
		_netTaxText3 = ""
		_netTaxText4 = ""
		_netTaxText5 = ""
		_exciseText = ""
		_exciseText1 = ""
		_exciseText2 = ""
		_exciseText3 = ""
		_exciseText4 = ""
		_exciseText5 = ""
		_creditCostText = ""
		_creditCostText1 = ""
		_creditCostText2 = ""
		_creditCostText3 = ""
		_creditCostText4 = ""
		_creditCostText5 = ""
		_creditCForm = ""
		_creditCFormSlot1 = ""
		_creditCFormSlot2 = ""
		_creditCFormSlot3 = ""
		_creditCFormSlot4 = ""
		_creditCFormSlot5 = ""
		AmountText = ""
		Rate1Amount = ""
		_amountSlot2 = ""
		_amountSlot3 = ""
		Rate4Amount = ""
		_amountSlot5 = ""
		_datePaidText = ""
		_datePaidText1 = ""
		_datePaidText2 = ""
		_datePaidText3 = ""
		_datePaidText4 = ""
		_datePaidText5 = ""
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
		_cessText = ""
		_cessTotalText = ""
		_cessText1 = ""
		_cessTotalText1 = ""
		_cessText2 = ""
		_cessTotalText2 = ""
		_cessText3 = ""
		_cessTotalText3 = ""
		_cessText4 = ""
		_cessTotalText4 = ""
		entx = ""
		entx1 = ""
		entx2 = ""
		entx3 = ""
		entx4 = ""
		_readCredit = ""
		_readCredit1 = ""
		_readCredit2 = ""
		_readCredit3 = ""
		_readCredit4 = ""
		_taxDeducted = ""
		_taxDeductedSlot1 = ""
		_taxDeductedSlot2 = ""
		_taxDeductedSlot3 = ""
		_taxDeductedSlot4 = ""
		Intr = ""
		Intr1 = ""
		Intr2 = ""
		Intr3 = ""
		Intr4 = ""
		_amountExempt = ""
		_amountExempt1 = ""
		_amountExempt2 = ""
		_amountExempt3 = ""
		_amountExempt4 = ""
		_salesInExempt = ""
		_salesInExempt1 = ""
		_salesInExempt2 = ""
		_salesInExempt3 = ""
		_salesInExempt4 = ""
		_purchaseInExempt = ""
		_purchaseInExempt1 = ""
		_purchaseInExempt2 = ""
		_purchaseInExempt3 = ""
		_purchaseInExempt4 = ""
	End Sub

	''' <summary>
	''' Returns the dealer's stored flag from column noN of row 0 of _assessesDataSet, but only when
	''' NatureEnabledN is True, and otherwise 0. For example, nt = 3 with NatureEnabled3 True and
	''' no3 = 1 returns 1. An nt outside 1 to 14 falls to Case Else, so the function returns the
	''' Integer default of 0.
	''' </summary>
	Public Function natval(ByVal nt As Integer) As Integer
		Select Case nt
			Case 1
				If NatureEnabled1 = True Then
					' The column value is an Object that is implicitly converted to Integer on
					' assignment.
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no1")
				Else
					natval = 0
				End If
			Case 2
				If NatureEnabled2 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no2")
				Else
					natval = 0
				End If
			Case 3
				If NatureEnabled3 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no3")
				Else
					natval = 0
				End If
			Case 4
				If NatureEnabled4 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no4")
				Else
					natval = 0
				End If
			Case 5
				If NatureEnabled5 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no5")
				Else
					natval = 0
				End If
			Case 6
				If NatureEnabled6 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no6")
				Else
					natval = 0
				End If
			Case 7
				If NatureEnabled7 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no7")
				Else
					natval = 0
				End If
			Case 8
				If NatureEnabled8 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no8")
				Else
					natval = 0
				End If
			Case 9
				If NatureEnabled9 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no9")
				Else
					natval = 0
				End If
			Case 10
				If NatureEnabled10 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no10")
				Else
					natval = 0
				End If
			Case 11
				If NatureEnabled11 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no11")
				Else
					natval = 0
				End If
			Case 12
				If NatureEnabled12 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no12")
				Else
					natval = 0
				End If
			Case 13
				If NatureEnabled13 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no13")
				Else
					natval = 0
				End If
			Case 14
				If NatureEnabled14 = True Then
					natval = _assessesDataSet.Tables(0).Rows(0).Item("no14")
				Else
					natval = 0
				End If
			Case Else
		End Select
	End Function
	''' <summary>
	''' Prints the nature-of-business listing. It loads every dealer from the year's assesses
	''' database, opens each dealer's Assesses_master database to read its nature row, and prints
	''' name, TIN and a numbered nature label for each flag set to 1, with a ruled line under each
	''' dealer that printed.
	''' </summary>
	Public Sub reportnatr()
		On Error Resume Next
		Dim dl As Integer
		Dim n(20) As String
		Dim ng As Integer
		' Page and line counters are reset before InitializeReport so the report starts a fresh
		' page count.
		PSLines = 0
		count = 1
		countline = 0
		InitializeReport()
		' Any earlier connection is closed before the shared connection, command, adapter and
		' dataset fields are replaced with new objects.
		closeconnection()
		_connection = New System.Data.OleDb.OleDbConnection
		cmd = New System.Data.OleDb.OleDbCommand
		_dataAdapter = New System.Data.OleDb.OleDbDataAdapter
		_dataSet = New System.Data.DataSet
		_bindingSource = New System.Windows.Forms.BindingSource
		_connection.Close()
        ' Each financial year has its own data folder, and the dealer list comes from Assesses.mdb
        ' inside it.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\Assesses.mdb"
		_connection.Open()
		cmd = New System.Data.OleDb.OleDbCommand
		cmd.Connection = _connection
		cmd.CommandText = "select * from assesses"
		' ExecuteNonQuery runs the select without keeping its rows, and the Fill below is what
		' loads the dealer list into _dataSet.
		cmd.ExecuteNonQuery()
		_dataAdapter.SelectCommand = cmd
		_dataAdapter.Fill(_dataSet, "assesses")
		_bindingSource.DataSource = _dataSet
		_bindingSource.DataMember = "assesses"
		addtoplines(PSTop, str, PSLines, pstopm)
		addline(" ")
        addline(" ")

        addline(Space(36) & BoldOn & UnderlineOn & "DEALER" & UnderlineOff & BoldOff)
		addline(DoubleWidthOn & Space(9) & BoldOn & UnderlineOn & "NATURE OF BUSINESS" & UnderlineOff & BoldOff & DoubleWidthOff)
		addline(" ")
		addline(" ")
		' The 78 dashes match the table width: 1 + 42 (name) + 1 + 13 (TIN) + 1 + 19 (number, dot
		' and label) + 1 = 78.
		addline("-".PadRight(78, CType("-", Char)))
        addline("|" & BoldOn & "Dealer                                    |Tin No.      |Nature             " & BoldOff & "|")
        addline("|" & BoldOn & "                                          |             |of Business        " & BoldOff & "|")
        addline("-".PadRight(78, CType("-", Char)))
		' One pass per dealer row, and the same _rowIndex indexes both _bindingSource and _dataSet
		' table 0.
		For _rowIndex = 0 To _bindingSource.Count - 1
			ng = 0
			' The dealer id is used as the folder name that holds that dealer's own database.
			DealerID = _dataSet.Tables(0).Rows(_rowIndex).Item("id")

			_assessesConnection = New System.Data.OleDb.OleDbConnection
			_assessesCommand = New System.Data.OleDb.OleDbCommand
			_assessesAdapter = New System.Data.OleDb.OleDbDataAdapter
			_assessesDataSet = New System.Data.DataSet
			_assessesBindingSource = New System.Windows.Forms.BindingSource
			_assessesConnection.Close()
            _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
			_assessesConnection.Open()
			_assessesCommand = New System.Data.OleDb.OleDbCommand
			_assessesCommand.Connection = _assessesConnection
			_assessesCommand.CommandText = "select * from nature"
			_assessesCommand.ExecuteNonQuery()
			_assessesAdapter.SelectCommand = _assessesCommand
			_assessesAdapter.Fill(_assessesDataSet, "nature")
			_assessesBindingSource.DataSource = _assessesDataSet
			_assessesBindingSource.DataMember = "nature"
			' A dealer with no nature row jumps straight to the cleanup at label 113, so nothing
			' is printed for it.
			If _assessesBindingSource.Count = 0 Then
				GoTo 113
			End If
			' ng is set to 0 at the start of every pass, so the name and TIN are always taken from
			' the current master row here.
			If Not ng = 1 Then
				bname = _dataSet.Tables(0).Rows(_rowIndex).Item("Aname")
				bname1 = _dataSet.Tables(0).Rows(_rowIndex).Item("tinno")
				ng = 1
			End If
			bname = bname
			bname1 = bname1
			' Flags no1 to no14 are stored as strings at indexes 0 to 13, and each one is later
			' replaced by its label when it is printed.
			n(0) = _assessesDataSet.Tables(0).Rows(0).Item("no1")
			n(1) = _assessesDataSet.Tables(0).Rows(0).Item("no2")
			n(2) = _assessesDataSet.Tables(0).Rows(0).Item("no3")
			n(3) = _assessesDataSet.Tables(0).Rows(0).Item("no4")
			n(4) = _assessesDataSet.Tables(0).Rows(0).Item("no5")
			n(5) = _assessesDataSet.Tables(0).Rows(0).Item("no6")
			n(6) = _assessesDataSet.Tables(0).Rows(0).Item("no7")
			n(7) = _assessesDataSet.Tables(0).Rows(0).Item("no8")
			n(8) = _assessesDataSet.Tables(0).Rows(0).Item("no9")
			n(9) = _assessesDataSet.Tables(0).Rows(0).Item("no10")
			n(10) = _assessesDataSet.Tables(0).Rows(0).Item("no11")
			n(11) = _assessesDataSet.Tables(0).Rows(0).Item("no12")
			n(12) = _assessesDataSet.Tables(0).Rows(0).Item("no13")
			n(13) = _assessesDataSet.Tables(0).Rows(0).Item("no14")

			' dl = -1 means the dealer is printed. With NatureSelectAll False, a dealer qualifies
			' only if natval finds at least one enabled nature whose flag is 1. With it True,
			' every dealer that has a nature row qualifies.
			dl = 0
            If NatureSelectAll = False Then
                For _charIndex = 1 To 14
                    If natval(_charIndex) = 1 Then
                        dl = -1
                    End If
                Next _charIndex
            Else
                dl = -1
            End If
            ' _charIndex is reused as the running item number within this dealer's printed list.
            _charIndex = 0
            If dl = -1 Then
                For _assessIndex = 0 To 13
                    ' The string flag is converted for the comparison with 1, so only flags
                    ' holding the value 1 print.
                    If n(_assessIndex) = 1 Then
                        _charIndex = _charIndex + 1
                        'modified for dealer name restricted to 42 characters
                        bname = BoldOn & padright(bname, 42) & BoldOff
                        bname1 = BoldOn & padright(bname1, 13) & BoldOff
                        ' Adding 1 turns the 0-based array index into the 1-based nature number,
                        ' so n(2) set to 1 prints as Importer.
                        n(_assessIndex) = retnat(_assessIndex + 1)
                        n(_assessIndex) = padright(n(_assessIndex), 16)
                        ' The item number is right-aligned in two characters, so the second
                        ' matching flag prints as " 2." before its label.
                        bname2 = _charIndex
                        bname2 = bname2.PadLeft(2)
                        addline("|" & bname & "|" & bname1 & "|" & bname2 & "." & n(_assessIndex) & "|")
                    End If
                Next _assessIndex
                ' The closing rule is drawn only when at least one nature line was printed for
                ' this dealer.
                If _charIndex > 0 Then
                    addline("-".PadRight(78, CType("-", Char)))
                End If
            End If
113:		_assessesConnection.Close()
			' The per-dealer objects are released on every pass, including passes that jumped here
			' because the dealer had no nature row.
			_assessesCommand.Dispose()
			_assessesAdapter.Dispose()
			_assessesDataSet.Dispose()
			_assessesBindingSource.Dispose()
		Next _rowIndex
		' The master connection and its objects are released only after every dealer has been
		' processed.
		_connection.Close()
		cmd.Dispose()
		_dataAdapter.Dispose()
		_dataSet.Dispose()
		_bindingSource.Dispose()
	End Sub
	''' <summary>
	''' Maps a nature number to its label, in the same order as columns no1 to no14. For example, j
	''' = 7 returns Commission Agent. Any j outside 1 to 14 takes the empty Else, so the function
	''' returns Nothing.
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
