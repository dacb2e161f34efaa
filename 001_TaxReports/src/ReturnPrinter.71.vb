' Prints the CST challan section of a return. It sums the challan amounts for the period and
' prints a blank fill-in template when the sum is zero. Otherwise it prints a header, then one
' formatted row for each challan with a positive amount, then an optional total and an optional
' amount-in-words line. Rows come from FillCSTChlArr as per-month ArrayLists, and each field is
' read by position: 0 number, 1 date, 2 amount, 3 bank, 4 submission date.
Imports System.Data.OleDb
Partial Public Class ReturnPrinter
	
	Public Sub CSTChalPrnt(ByVal Fdate As String, ByVal PrnSubDt As Boolean, ByVal PrnTotAmt As Boolean, ByVal PrnAmtWords As Boolean, ByVal HeadStr As String, Optional ByVal BlankPrnt As Boolean = True)
		
		Dim ChlArr() As System.Collections.ArrayList
		Dim mon, temp, EMon As Integer
		Dim TotTDS As Double
		Dim FullYr As Boolean = False
		Dim WhStr As String
		' A date of 31/03 in the year after FinancialYear marks a full-year report, so no date
		' filter is applied and every month slot is printed.
		If Fdate = "31/03/" & FinancialYear + 1 Then
			FullYr = True
		End If
		WhStr = ""
		If FullYr = False Then
			' Single quotes are doubled so the date can sit inside the SQL string literal.
			WhStr = " WHERE FROMDATE = '" & Replace(Fdate, "'", "''") & "'" 
		End If
		' Val turns an empty or null sum into 0, which selects the blank template branch.
		If (Val(GetValue(_connection, "Select Sum(CHLAMT) from CSTChallan" & WhStr))) = 0 Then
			If BlankPrnt = True Then
                addline((padright(HeadStr, 4) & "Challan No. :   ____________  Challan Date  __/__/____  Amount __________ "))
                addline((Space(4) & ("Submission Date __/__/____    Bank Name     ______________________________")))
			End If
		Else
			If HeadStr.Trim <> "" Then
                addline(HeadStr)
			End If
			If PrnSubDt = True Then
                addline(New String("-"c, 78))
                addline((BoldOn & "Challan No.          Challan Date    Amount Subm.Date  Bank Name              " & BoldOff))
                addline(New String("-"c, 78))
			Else
                addline(New String("-"c, 78))
                addline((BoldOn & "Challan No.          Challan Date    Amount Bank Name                         " & BoldOff))
                addline(New String("-"c, 78))
			End If
			TotTDS = 0
            ReDim ChlArr(12)
			' The month comes from characters 4–5 of a dd/mm/yyyy string, so month 07 gives slot
			' 6, and only that slot is printed.
			mon = Mid(Fdate, 4, 2) - 1
			EMon = mon
			' A full year walks slots 0 to 12, the 13 slots created by ReDim ChlArr(12).
			If FullYr = True Then
				Call FillCSTChlArr(ChlArr, "")
				mon = 0
				EMon = 12
			Else
				Call FillCSTChlArr(ChlArr, Fdate)
			End If
			For temp = mon To EMon
				Try
					' A slot left empty or Nothing by the fill raises an error here, which the
					' surrounding Try swallows, and the month is skipped.
					If ChlArr(temp).Count > 0 Then
						For _rowIndex = 0 To ChlArr(temp).Count - 1
							Try
                                If Val(ChlArr(temp).Item(_rowIndex)(2).ToString) > 0 Then
                                    bname = padright(ChlArr(temp).Item(_rowIndex)(0), 20) & Space(1)
                                    bname = bname & padright(ChlArr(temp).Item(_rowIndex)(1), 10) & Space(1)
                                    bname = bname & padleft(ChlArr(temp).Item(_rowIndex)(2), 11) & Space(1)
                                    If PrnSubDt = True Then
                                        bname = bname & padright(ChlArr(temp).Item(_rowIndex)(4), 10) & Space(1)
                                        bname = bname & padright(ChlArr(temp).Item(_rowIndex)(3), 23)
                                    Else
                                        bname = bname & padright(ChlArr(temp).Item(_rowIndex)(3), 34)
                                    End If
                                    ' In a single-period report with several challans, the last
                                    ' row is underlined to set it off from the total line.
                                    If FullYr = False And _rowIndex = ChlArr(temp).Count - 1 And ChlArr(temp).Count > 1 Then
                                        addline((UnderlineOn & bname & UnderlineOff))
                                    Else
                                        addline(bname)
                                    End If
                                    TotTDS = TotTDS + Val(ChlArr(temp).Item(_rowIndex)(2))
                                    ' In a single-period report, the total is kept only when the
                                    ' current month has more than one challan, since a lone row
                                    ' already shows that amount.
                                    If PrnTotAmt = True And Not FullYr Then
                                        If (ChlArr(temp).Count > 1) Then
                                            PrnTotAmt = True
                                        Else
                                            PrnTotAmt = False
                                        End If
                                    End If
                                End If
							Catch
							End Try
						Next 
					Else
						' In a single-period report, a month with no challans prints a blank line
						' instead of rows.
						If FullYr = False Then
							addline(" ")
						End If
					End If
				Catch
				End Try
			Next 
			If PrnTotAmt = True And TotTDS > 0 Then
				If FullYr = True Then
					addline(New String("-"c, 78))
				End If
				bname = Space(21) & padright("TOTAL", 11) & UnderlineOn & padleft(TotTDS, 11) & UnderlineOff
				addline((BoldOn & bname & BoldOff))
			End If
			If PrnAmtWords = True Then
				' The words are padded to 67 and trimmed, wrapped in "(In Words …)", then padded
				' to the 78-character rule width.
				addline((UnderlineOn & padright("(In Words " & (padright(ConvAmtTxt(TotTDS, True), 67)).Trim & ")", 78) & UnderlineOff))
			End If
		End If
	End Sub
End Class
