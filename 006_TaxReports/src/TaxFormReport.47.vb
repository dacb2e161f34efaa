' Builds fixed-width printable report lines for dealers' tax returns from a per-financial-year Jet
' database. The four report methods follow the same sequence. Each resets the line counters and
' calls InitializeReport, reopens _connection on Assesses.mdb, and loads the Assesses table into
' _dataSet and the paiddet table into _assessesDataSet. Each then emits the top lines and headings
' and walks a caller-filled array of dealer ids, writing one row per dealer through addline.
' Callers must set ArrDel1 with RecArr (or ArrDel with RecPr), SelectedMonth and, for the turnover
' reports, STover before calling. Shared fields such as bname, findrec and ArrPrnt are scratch
' state that each method overwrites.
Option Strict Off
Option Explicit On
Imports System.Data
Imports System.Windows.Forms
Partial Public Class TaxFormReport

	''' <summary>
	''' Splits Vl at carriage returns and emits each segment as its own bold line, indented by Spc
	''' spaces and right-padded to PdRght characters. PadRight never shortens, so a segment longer
	''' than the width is emitted at full length rather than wrapped. For example, "AB" &amp; vbCrLf
	''' &amp; "CD" with Spc 2 gives two lines, "  AB" and "  CD", each padded to 62 characters.
	''' </summary>
	Sub WrdwrpTxt(ByVal Vl As String, ByVal Spc As Integer, Optional ByVal PdRght As Integer = 0)
		Dim tmp As String = ""
		Dim i As Integer = 0
		' A width of 0, including the omitted optional argument, means the default width of 60.
		If PdRght = 0 Then
			PdRght = 60
		End If
		For i = 0 To Vl.Length - 1
			If Vl.Chars(i) = vbCr Then
				bname = tmp.PadRight(PdRght)
				' Segments that are empty or all spaces produce no line, so consecutive line
				' breaks do not print blank lines.
				If bname.Trim <> "" Then
					bname = Space(Spc) & bname
					bname = BoldOn & bname & BoldOff
					addline(bname)
				End If
				' Advancing the loop variable skips the character after the CR, which is the LF of
				' a CRLF pair; the next segment then starts clean.
				i = i + 1
				tmp = ""
			Else
				tmp = tmp & Vl.Chars(i)
				' The final segment has no trailing CR, so it is flushed when the last character
				' is reached. Text ending in a CR was already flushed in the branch above.
				If i = Vl.Length - 1 Then
					bname = tmp.PadRight(PdRght)
					If bname.Trim <> "" Then
						bname = Space(Spc) & bname
						bname = BoldOn & bname & BoldOff
						addline(bname)
					End If
				End If
			End If
		Next
	End Sub

	''' <summary>
	''' Prints the return-submission list. Each dealer takes two lines: the first holds name, TIN,
	''' sales, tax paid and CST value, and the second holds CST number, purchase, paid date and CST
	''' paid, matching the two heading rows.
	''' </summary>
	Sub RectifyRep()
		' Any runtime error skips only the failing statement, so the report continues with
		' whatever values were already set.
		On Error Resume Next
		Dim name1, name2, name3, name4, name5, name6 As String
		Dim mnthc As Integer
		PSLines = 0
		count = 1
		countline = 0
		InitializeReport()
		cmd = New OleDb.OleDbCommand
		_dataAdapter = New OleDb.OleDbDataAdapter
		_dataSet = New DataSet
		_bindingSource = New BindingSource
		_assessesCommand = New OleDb.OleDbCommand
		_assessesAdapter = New OleDb.OleDbDataAdapter
		_assessesDataSet = New DataSet
		_assessesBindingSource = New BindingSource
		' The shared connection is closed and repointed at the current FinancialYear folder, so
		' every report reads the year currently selected.
		_connection.Close()
		_connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
		_connection.Open()
		cmd = New OleDb.OleDbCommand
		cmd.Connection = _connection
		cmd.CommandText = "select * from Assesses"
		' Fill performs the actual load; the preceding ExecuteNonQuery only runs the select once
		' more.
		cmd.ExecuteNonQuery()
		_dataAdapter.SelectCommand = cmd
		_dataAdapter.Fill(_dataSet, "Assesses")
		_bindingSource.DataSource = _dataSet
		_bindingSource.DataMember = "Assesses"
		addtoplines(PSTop, str, PSLines, pstopm)
		addline(BoldOn & UnderlineOn & padcentre("SUBMISSION OF RETURN", 78) & UnderlineOff & BoldOff)
		addline(BoldOn & padcentre("(LIST OF DEALERS)", 78) & BoldOff)
		' Converts a period index into a calendar month. Index 0 gives 4 and index 8 gives 12;
		' index 9 wraps to 1. The result is kept in _periodMonth for other code and is not read in
		' this method.
		If PrintfRd1c = True Then
			If PeriodOneIndex <= 8 Then
				_periodMonth = PeriodOneIndex + 4
			Else
				_periodMonth = PeriodOneIndex - 8
			End If
		End If
		' When both period flags are set, this assignment runs last and wins.
		If PrintfRd2c = True Then
			_periodMonth = PeriodTwoIndex + 21
		End If
		_assessesCommand = New OleDb.OleDbCommand
		_assessesCommand.Connection = _connection
		_assessesCommand.CommandText = "select * from paiddet"
		_assessesCommand.ExecuteNonQuery()
		_assessesAdapter.SelectCommand = _assessesCommand
		_assessesAdapter.Fill(_assessesDataSet, "paiddet")
		_assessesBindingSource.DataSource = _assessesDataSet
		_assessesBindingSource.DataMember = "paiddet"
		_assessIndex = 0
		' ArrPrnt has rows 0 to RecArr and nine columns, one per printed field, indexed 0 to 8.
		ReDim ArrPrnt(RecArr, 8)
		' Val converts the year text to a number so that adding 1 yields the closing year of the
		' span shown as "FinancialYear-closing year".
		bname = Val(FinancialYear) + 1
		addline("Financial Year : " & BoldOn & FinancialYear & "-" & bname & BoldOff)
        ' Only the first dealer's paiddet "type" decides whether the heading says monthly or
        ' quarterly. If that id is not found, no return line is printed.
        findrec = _assessesBindingSource.Find("id", ArrDel1(_assessIndex))
		If findrec <> -1 Then
			name2 = CStr(_assessesDataSet.Tables(0).Rows(findrec).Item("type"))
			If name2 = "Monthly" Then
				addline("Monthly Return : " & BoldOn & MonthName(SelectedMonth, False).ToUpper & BoldOff)
			Else
				' For quarterly dealers SelectedMonth holds a quarter code from 4 to 7 rather than
				' a month. Any other value prints no period line.
				Select Case SelectedMonth
					Case 4
						addline("Quaterly Return : " & BoldOn & "APRIL-JUNE" & BoldOff)
					Case 5
						addline("Quaterly Return : " & BoldOn & "JULY-SEPTEMBER" & BoldOff)
					Case 6
						addline("Quaterly Return : " & BoldOn & "OCTOBER-DECEMBER" & BoldOff)
					Case 7
						addline("Quaterly Return : " & BoldOn & "JANUARY-MARCH" & BoldOff)
				End Select
			End If
		End If
		findrec = -1
		addline("".PadRight(78, "-"))
		addline(BoldOn & "DEALER NAME                       T I N/         SALES/   TAX PAID/  CST VALUE" & BoldOff)
		addline(BoldOn & "                                  CST NUMBER   PURCHASE   PAID DATE   CST PAID" & BoldOff)
		addline("".PadRight(78, "-"))
		' _rowIndex and _assessIndex both start at 0 and advance together, so ArrDel1 is read
		' positionally from 0 to RecArr - 1.
		For _rowIndex = 0 To RecArr - 1
            findrec = _assessesBindingSource.Find("id", ArrDel1(_assessIndex))
			ArrPrnt(_assessIndex, 0) = _assessesDataSet.Tables(0).Rows(findrec).Item("dealer")
			ArrPrnt(_assessIndex, 1) = _assessesDataSet.Tables(0).Rows(findrec).Item("tinno")
            ' The CST number lives in the Assesses table, so the same id is looked up there. A
            ' missing row or a null value prints blank.
            mnthc = _bindingSource.Find("id", _assessesDataSet.Tables(0).Rows(findrec).Item("id"))
            If mnthc <> -1 AndAlso Not IsDBNull(_dataSet.Tables(0).Rows(mnthc).Item("cstno")) Then
                ArrPrnt(_assessIndex, 2) = _dataSet.Tables(0).Rows(mnthc).Item("cstno")
            Else
                ArrPrnt(_assessIndex, 2) = ""
            End If
            ' Per-period columns are chosen by suffix. For example, SelectedMonth 5 reads Stover5,
            ' Ptover5, taxpaid5, orderdt5, CSTtover5 and CSTPay5.
            name1 = "Stover" & SelectedMonth
			name2 = "Ptover" & SelectedMonth
			name3 = "taxpaid" & SelectedMonth
			name4 = "orderdt" & SelectedMonth
			name5 = "CSTtover" & SelectedMonth
			name6 = "CSTPay" & SelectedMonth
			ArrPrnt(_assessIndex, 3) = _assessesDataSet.Tables(0).Rows(findrec).Item(name1)
			ArrPrnt(_assessIndex, 4) = _assessesDataSet.Tables(0).Rows(findrec).Item(name2)
			ArrPrnt(_assessIndex, 5) = _assessesDataSet.Tables(0).Rows(findrec).Item(name3)
			ArrPrnt(_assessIndex, 6) = _assessesDataSet.Tables(0).Rows(findrec).Item(name4)
			ArrPrnt(_assessIndex, 7) = _assessesDataSet.Tables(0).Rows(findrec).Item(name5)
			ArrPrnt(_assessIndex, 8) = _assessesDataSet.Tables(0).Rows(findrec).Item(name6)
			' Values in columns 3 to 8 that convert to zero are replaced with empty text, so the
			' report shows blank cells rather than 0.
			For _charIndex = 3 To 8
				If CDbl(ArrPrnt(_assessIndex, _charIndex)) = 0 Then
					ArrPrnt(_assessIndex, _charIndex) = ""
				End If
			Next
			bname = Mid(ArrPrnt(_assessIndex, 0), 1, 34)
			bname1 = ArrPrnt(_assessIndex, 1)
			bname2 = ArrPrnt(_assessIndex, 3)
			bname3 = ArrPrnt(_assessIndex, 5)
			bname4 = ArrPrnt(_assessIndex, 7)
			' The name is cut to 34 characters and padded back to 34. With four 11-character
			' fields this gives 78 columns, the width of the dashed rules.
			addline(bname.PadRight(34) & bname1.PadRight(11) & bname2.PadLeft(11) & bname3.PadLeft(11) & bname4.PadLeft(11))
			bname = ArrPrnt(_assessIndex, 2)
			bname = bname.PadRight(11)
			bname1 = ArrPrnt(_assessIndex, 4)
			bname1 = bname1.PadLeft(11)
			bname2 = Format(CDate(ArrPrnt(_assessIndex, 6)), "dd/MM/yyyy")
			bname2 = bname2.PadLeft(11)
			bname3 = ArrPrnt(_assessIndex, 8)
			bname3 = bname3.PadLeft(11)
			' The second line starts under column 35 so its four fields sit beneath the four
			' numeric fields of the first line.
			addline(Space(34) & bname & bname1 & bname2 & bname3)
            _assessIndex = _assessIndex + 1
		Next
		addline("".PadRight(78, "-"))
		addline("Date of Return Submission : __/__/____")
	End Sub

	''' <summary>
	''' Prints a sales-turnover list with one 78-column line per dealer: name, TIN, CST number and
	''' the STover amount. It ends with the generation stamp from Printft1t.
	''' </summary>
	Sub ToverDet()
		On Error Resume Next
		Dim mnthc As Integer
		PSLines = 0
		count = 1
		countline = 0
		InitializeReport()
		cmd = New OleDb.OleDbCommand
		_dataAdapter = New OleDb.OleDbDataAdapter
		_dataSet = New DataSet
		_bindingSource = New BindingSource
		_assessesCommand = New OleDb.OleDbCommand
		_assessesAdapter = New OleDb.OleDbDataAdapter
		_assessesDataSet = New DataSet
		_assessesBindingSource = New BindingSource
		_connection.Close()
		_connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
		_connection.Open()
		cmd = New OleDb.OleDbCommand
		cmd.Connection = _connection
		cmd.CommandText = "select * from Assesses"
		cmd.ExecuteNonQuery()
		_dataAdapter.SelectCommand = cmd
		_dataAdapter.Fill(_dataSet, "Assesses")
		_bindingSource.DataSource = _dataSet
		_bindingSource.DataMember = "Assesses"
		addtoplines(PSTop, str, PSLines, pstopm)
		' The element just past the last dealer id, ArrDel1(RecArr), supplies the report heading
		' text.
		MainRepHead(ArrDel1(RecArr), True)
		If PrintfRd1c = True Then
			If PeriodOneIndex <= 8 Then
				_periodMonth = PeriodOneIndex + 4
			Else
				_periodMonth = PeriodOneIndex - 8
			End If
		End If
		If PrintfRd2c = True Then
			_periodMonth = PeriodTwoIndex + 21
		End If
		_assessesCommand = New OleDb.OleDbCommand
		_assessesCommand.Connection = _connection
		_assessesCommand.CommandText = "select * from paiddet"
		_assessesCommand.ExecuteNonQuery()
		_assessesAdapter.SelectCommand = _assessesCommand
		_assessesAdapter.Fill(_assessesDataSet, "paiddet")
		_assessesBindingSource.DataSource = _assessesDataSet
		_assessesBindingSource.DataMember = "paiddet"
		_assessIndex = 0
		ReDim ArrPrnt(RecArr, 3)
		bname = Val(FinancialYear) + 1
		addline("Financial Year : " & BoldOn & FinancialYear & "-" & bname & BoldOff)
		addline("".PadRight(78, "-"))
		addline(BoldOn & "DEALER NAME                             TIN NO.     CST NO.     SALES TURNOVER" & BoldOff)
		addline("".PadRight(78, "-"))
		For _rowIndex = 0 To RecArr - 1
            findrec = _assessesBindingSource.Find("id", ArrDel1(_assessIndex))
			ArrPrnt(_assessIndex, 0) = _assessesDataSet.Tables(0).Rows(findrec).Item("dealer")
			ArrPrnt(_assessIndex, 1) = _assessesDataSet.Tables(0).Rows(findrec).Item("tinno")
            mnthc = _bindingSource.Find("id", _assessesDataSet.Tables(0).Rows(findrec).Item("id"))
            If mnthc <> -1 AndAlso Not IsDBNull(_dataSet.Tables(0).Rows(mnthc).Item("cstno")) Then
                ArrPrnt(_assessIndex, 2) = _dataSet.Tables(0).Rows(mnthc).Item("cstno")
            Else
                ArrPrnt(_assessIndex, 2) = ""
            End If
            ' STover is read by the same position as ArrDel1, so both arrays must be filled in the
            ' same order.
            ArrPrnt(_assessIndex, 3) = STover(_rowIndex)
			bname = Mid(ArrPrnt(_assessIndex, 0), 1, 34)
			bname1 = ArrPrnt(_assessIndex, 1)
			bname2 = ArrPrnt(_assessIndex, 2)
			bname3 = ArrPrnt(_assessIndex, 3)
			' The name is cut to 34 characters and then padded to 40; 40 + 12 + 12 + 14 gives the
			' 78-column line.
			addline(bname.PadRight(40) & bname1.PadRight(12) & bname2.PadRight(12) & bname3.PadLeft(14))
            _assessIndex = _assessIndex + 1
		Next
		addline("".PadRight(78, "-"))
		addline("Report Generated on : " & BoldOn & Printft1t.PadRight(15) & BoldOff)
	End Sub

	''' <summary>
	''' Same layout as ToverDet, but the last column heading comes from the report heading text
	''' instead of a fixed label.
	''' </summary>
	Sub VATPay()
		On Error Resume Next
		Dim mnthc As Integer
		Dim hdname As String
		PSLines = 0
		count = 1
		countline = 0
		InitializeReport()
		cmd = New OleDb.OleDbCommand
		_dataAdapter = New OleDb.OleDbDataAdapter
		_dataSet = New DataSet
		_bindingSource = New BindingSource
		_assessesCommand = New OleDb.OleDbCommand
		_assessesAdapter = New OleDb.OleDbDataAdapter
		_assessesDataSet = New DataSet
		_assessesBindingSource = New BindingSource
		_connection.Close()
		_connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
		_connection.Open()
		cmd = New OleDb.OleDbCommand
		cmd.Connection = _connection
		cmd.CommandText = "select * from Assesses"
		cmd.ExecuteNonQuery()
		_dataAdapter.SelectCommand = cmd
		_dataAdapter.Fill(_dataSet, "Assesses")
		_bindingSource.DataSource = _dataSet
		_bindingSource.DataMember = "Assesses"
		addtoplines(PSTop, str, PSLines, pstopm)
		' The heading is kept in hdname so it can be reused, shortened, as the amount column
		' title.
		hdname = ArrDel1(RecArr)
		MainRepHead(hdname, True)
		If PrintfRd1c = True Then
			If PeriodOneIndex <= 8 Then
				_periodMonth = PeriodOneIndex + 4
			Else
				_periodMonth = PeriodOneIndex - 8
			End If
		End If
		If PrintfRd2c = True Then
			_periodMonth = PeriodTwoIndex + 21
		End If
		_assessesCommand = New OleDb.OleDbCommand
		_assessesCommand.Connection = _connection
		_assessesCommand.CommandText = "select * from paiddet"
		_assessesCommand.ExecuteNonQuery()
		_assessesAdapter.SelectCommand = _assessesCommand
		_assessesAdapter.Fill(_assessesDataSet, "paiddet")
		_assessesBindingSource.DataSource = _assessesDataSet
		_assessesBindingSource.DataMember = "paiddet"
		_assessIndex = 0
		ReDim ArrPrnt(RecArr, 3)
		bname = Val(FinancialYear) + 1
		addline("Financial Year : " & BoldOn & FinancialYear & "-" & bname & BoldOff)
		' Keeps the text before the last " (". For example, "ABC (XYZ)" has LastIndexOf 3, so Mid
		' returns "ABC". Without " (", the length is -1 and Mid raises; the statement is skipped
		' and the full heading stays.
		hdname = Mid(hdname, 1, CInt(Val(hdname.LastIndexOf(" ("))))
		addline("".PadRight(78, "-"))
		' The heading is padded left to 14 so it right-aligns over the 14-wide amount column. A
		' longer heading pushes the line past 78 columns.
		addline(BoldOn & "DEALER NAME                             T I N       CST NUMBER  " & hdname.PadLeft(14) & BoldOff)
		addline("".PadRight(78, "-"))
		For _rowIndex = 0 To RecArr - 1
            findrec = _assessesBindingSource.Find("id", ArrDel1(_assessIndex))
			ArrPrnt(_assessIndex, 0) = _assessesDataSet.Tables(0).Rows(findrec).Item("dealer")
			ArrPrnt(_assessIndex, 1) = _assessesDataSet.Tables(0).Rows(findrec).Item("tinno")
            mnthc = _bindingSource.Find("id", _assessesDataSet.Tables(0).Rows(findrec).Item("id"))
            If mnthc <> -1 AndAlso Not IsDBNull(_dataSet.Tables(0).Rows(mnthc).Item("cstno")) Then
                ArrPrnt(_assessIndex, 2) = _dataSet.Tables(0).Rows(mnthc).Item("cstno")
            Else
                ArrPrnt(_assessIndex, 2) = ""
            End If
            ArrPrnt(_assessIndex, 3) = STover(_rowIndex)
			bname = Mid(ArrPrnt(_assessIndex, 0), 1, 34)
			bname1 = ArrPrnt(_assessIndex, 1)
			bname2 = ArrPrnt(_assessIndex, 2)
			bname3 = ArrPrnt(_assessIndex, 3)
			addline(bname.PadRight(40) & bname1.PadRight(12) & bname2.PadRight(12) & bname3.PadLeft(14))
            _assessIndex = _assessIndex + 1
		Next
		addline("".PadRight(78, "-"))
		addline("Report Generated on : " & BoldOn & Printft1t.PadRight(15) & BoldOff)
	End Sub

	''' <summary>
	''' Prints a condensed 130-column list of return acknowledgement numbers and dates, plus their
	''' CST counterparts, for the ids in ArrDel. The count comes from RecPr and the heading from
	''' ArrDel(RecPr).
	''' </summary>
	Sub RetFileRep()
		On Error Resume Next
		Dim name2, name3, name4 As String
		Dim mnthc As Integer
		PSLines = 0
		count = 1
		countline = 0
		InitializeReport()
		cmd = New OleDb.OleDbCommand
		_dataAdapter = New OleDb.OleDbDataAdapter
		_dataSet = New DataSet
		_bindingSource = New BindingSource
		_assessesCommand = New OleDb.OleDbCommand
		_assessesAdapter = New OleDb.OleDbDataAdapter
		_assessesDataSet = New DataSet
		_assessesBindingSource = New BindingSource
		_connection.Close()
		_connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
		_connection.Open()
		cmd = New OleDb.OleDbCommand
		cmd.Connection = _connection
		cmd.CommandText = "select * from Assesses"
		cmd.ExecuteNonQuery()
		_dataAdapter.SelectCommand = cmd
		_dataAdapter.Fill(_dataSet, "Assesses")
		_bindingSource.DataSource = _dataSet
		_bindingSource.DataMember = "Assesses"
		addtoplines(PSTop, str, PSLines, pstopm)
		MainRepHead(ArrDel(RecPr), True)
		If PrintfRd1c = True Then
			If PeriodOneIndex <= 8 Then
				_periodMonth = PeriodOneIndex + 4
			Else
				_periodMonth = PeriodOneIndex - 8
			End If
		End If
		If PrintfRd2c = True Then
			_periodMonth = PeriodTwoIndex + 21
		End If
		_assessesCommand = New OleDb.OleDbCommand
		_assessesCommand.Connection = _connection
		_assessesCommand.CommandText = "select * from paiddet"
		_assessesCommand.ExecuteNonQuery()
		_assessesAdapter.SelectCommand = _assessesCommand
		_assessesAdapter.Fill(_assessesDataSet, "paiddet")
		_assessesBindingSource.DataSource = _assessesDataSet
		_assessesBindingSource.DataMember = "paiddet"
		_assessIndex = 0
		ReDim ArrPrnt(RecPr, 4)
        findrec = _assessesBindingSource.Find("id", ArrDel(_assessIndex))
		bname = Val(FinancialYear) + 1
		addline("Financial Year : " & BoldOn & FinancialYear & "-" & bname & BoldOff)
		If findrec <> -1 Then
			name2 = CStr(_assessesDataSet.Tables(0).Rows(findrec).Item("type"))
			If name2 = "Monthly" Then
				addline("Monthly Return : " & BoldOn & MonthName(SelectedMonth, False).ToUpper & BoldOff)
			Else
				' Quarter codes depend on the year. Up to 2007, SelectedMonth uses 4 to 7; later
				' years use the quarter's starting month: 4, 7, 10 or 1.
				If CDbl(FinancialYear) <= 2007 Then
					Select Case SelectedMonth
						Case 4
							addline("Quaterly Return : " & BoldOn & "APRIL-JUNE" & BoldOff)
						Case 5
							addline("Quaterly Return : " & BoldOn & "JULY-SEPTEMBER" & BoldOff)
						Case 6
							addline("Quaterly Return : " & BoldOn & "OCTOBER-DECEMBER" & BoldOff)
						Case 7
							addline("Quaterly Return : " & BoldOn & "JANUARY-MARCH" & BoldOff)
					End Select
				Else
					Select Case SelectedMonth
						Case 4
							addline("Quaterly Return : " & BoldOn & "APRIL-JUNE" & BoldOff)
						Case 7
							addline("Quaterly Return : " & BoldOn & "JULY-SEPTEMBER" & BoldOff)
						Case 10
							addline("Quaterly Return : " & BoldOn & "OCTOBER-DECEMBER" & BoldOff)
						Case 1
							addline("Quaterly Return : " & BoldOn & "JANUARY-MARCH" & BoldOff)
					End Select
				End If
			End If
		End If
		findrec = -1
		' Condensed mode fits the wider 130-character rules and headings onto the page.
		addline(CondenceOn & "".PadRight(130, "-") & CondenceOff)
		addline(CondenceOn & BoldOn & "DEALER NAME                                      T I N       CST         AKNOWLEDGEMENT     RETURN  CST AKNOWLEDGEMENT  CST RETURN" & BoldOff & CondenceOff)
		addline(CondenceOn & BoldOn & "                                                             NUMBER      NUMBER               DATE  NUMBER                    DATE" & BoldOff & CondenceOff)
		addline(CondenceOn & "".PadRight(130, "-") & CondenceOff)
		For _rowIndex = 0 To RecPr - 1
            findrec = _assessesBindingSource.Find("id", ArrDel(_assessIndex))
            bname = _assessesDataSet.Tables(0).Rows(findrec).Item("dealer")
            bname1 = _assessesDataSet.Tables(0).Rows(findrec).Item("tinno")
            mnthc = _bindingSource.Find("id", _assessesDataSet.Tables(0).Rows(findrec).Item("id"))
            If mnthc <> -1 AndAlso Not IsDBNull(_dataSet.Tables(0).Rows(mnthc).Item("cstno")) Then
                bname2 = _dataSet.Tables(0).Rows(mnthc).Item("cstno")
            Else
                bname2 = ""
            End If
            ' Acknowledgement values come from assessno/assessdate with the SelectedMonth suffix,
            ' and the CST pair from orderno/orderdt. For example, month 7 reads assessno7 and
            ' orderdt7.
            name2 = "assessno" & SelectedMonth
            name3 = "assessdate" & SelectedMonth
            bname3 = _assessesDataSet.Tables(0).Rows(findrec).Item(name2)
            bname4 = ""
            ' Dates are printed only when their year is after 1990, so placeholder dates stay
            ' blank. A null date makes Year fail, and the field keeps the empty text set just
            ' above.
            If Year(_assessesDataSet.Tables(0).Rows(findrec).Item(name3)) > 1990 Then bname4 = Format(_assessesDataSet.Tables(0).Rows(findrec).Item(name3), "dd/MM/yyyy")
            name2 = "orderno" & SelectedMonth
            name4 = "orderdt" & SelectedMonth
            bname5 = _assessesDataSet.Tables(0).Rows(findrec).Item(name2)
            bname6 = ""
            If Year(_assessesDataSet.Tables(0).Rows(findrec).Item(name4)) > 1990 Then bname6 = Format(_assessesDataSet.Tables(0).Rows(findrec).Item(name4), "dd/MM/yyyy")
            bname = padright(bname, 48)
            bname1 = padright(bname1, 12)
            bname2 = padright(bname2, 12)
            bname3 = padright(bname3, 15)
            bname4 = padright(bname4, 12)
            bname5 = padright(bname5, 20)
            bname6 = padright(bname6, 10)
            ' The requested widths, 48 + 12 + 12 + 15 + 12 + 20 + 10, plus the one-space gap,
            ' total 130 and match the dashed rules.
            addline(CondenceOn & bname & Space(1) & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & CondenceOff)
            _assessIndex = _assessIndex + 1
		Next
		addline(CondenceOn & "".PadRight(130, "-") & CondenceOff)
    End Sub

End Class
