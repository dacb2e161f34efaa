' Builds the turnover breakup section of a printed return. It walks the rows of ReportDataSet10
' whose percid matches PercFlg and sorts each non-zero entry into one of six groups by its
' enttype. It then prints groups one to four and a bold TOTAL line. Each collected entry is a
' string array holding commodity id, commodity name from ReportDataSet11, value, rate, tax, and
' value plus tax. Typ picks the tax column and the date-keyed table that supplies the optn flag,
' which decides whether value is stored net of tax. The group arrays and counters are class state
' rebuilt on every call.
Option Strict Off
Option Explicit On

Imports Microsoft.VisualBasic
Imports System
Partial Public Class ReturnPrinter

	''' <summary>
	''' PercFlg is compared with each row's percid, and rows with any other percid are skipped
	''' entirely. Typ selects the tax source: 1 reads taxamt, 7 ctax, 8 rdtax with val2 as the
	''' value, and 9 txcrdt or taxamt depending on txperc. Any other Typ sets no tax slot.
	''' </summary>
	Sub BuildTurnoverBreakup(ByVal Typ As Integer, ByVal PercFlg As Integer)
		' A failing statement, such as a DBNull value in a comparison or a missing column, is
		' skipped and execution continues with the next one. An entry can therefore be stored with
		' some slots unset rather than stopping the report.
		On Error Resume Next
		Dim entryVal As Object
		
		' Every accumulator and group array is reset, so repeated calls for different percid
		' values build each breakup independently. The Perc arrays start as Nothing and grow by
		' one element per accepted row.
		TotVal = 0
		TotalTax2 = 0
        Perc1 = Nothing
        Perc2 = Nothing
        Perc3 = Nothing
        Perc4 = Nothing
        Perc5 = Nothing
        Perc6 = Nothing
		Cnt1 = 0
		Cnt2 = 0
		Cnt3 = 0
		Cnt4 = 0
		Cnt5 = 0
		Cnt6 = 0
		
		' The real cursor is the binding position, not _rowIndex. Rows are read by indexing
		' Tables(0).Rows with Position, which relies on the binding source listing rows in the
		' same order as the table.
		ReportBinding10.MoveFirst()
		
		For _rowIndex = 0 To ReportBinding10.Count - 1
			If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("percid") = PercFlg Then
				
				' For Typ 8 the zero test uses val2, matching the value that Typ 8 stores in slot
				' 2. Groups 5 and 6 still test val directly.
				entryVal = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
				If Typ = 8 Then entryVal = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val2")
				
				Select Case ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("enttype")
					
					Case 1
						If entryVal <> 0 Then
							' A Dim with a bound runs on every pass, giving each entry its own
							' array with indices 0 to 6. ReDim Preserve then grows the group by
							' one while keeping earlier entries.
							Dim Tmp(6) As String
							ReDim Preserve Perc1(Cnt1)
							Perc1(Cnt1) = Tmp
							
							Perc1(Cnt1)(0) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("goodid")
							' Slot 1 gets the printable commodity name only when goodid matches a
							' comid in ReportDataSet11; otherwise it stays Nothing.
							comfind = ReportBinding11.Find("comid", Perc1(Cnt1)(0))
							If comfind <> -1 Then
								Perc1(Cnt1)(1) = ReportDataSet11.Tables(0).Rows(comfind).Item("comprn")
							End If
							Perc1(Cnt1)(2) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
							Perc1(Cnt1)(3) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate")
							If Typ = 1 Then
								Perc1(Cnt1)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
							ElseIf Typ = 7 Then 
								Perc1(Cnt1)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("ctax")
							ElseIf Typ = 8 Then 
								Perc1(Cnt1)(2) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val2")
								Perc1(Cnt1)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rdtax")
							ElseIf Typ = 9 Then 
								' Typ 9 takes the credit amount only when txperc is below 100; at
								' 100 or above the full taxamt is used.
								If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("txperc") < 100 Then
									Perc1(Cnt1)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("txcrdt")
								Else
									Perc1(Cnt1)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
								End If
							End If
							
							' optn is found by matching the row's fdate against fromdat. Typ 1
							' searches _natureBindingSource and reads _assessesDataSet, and every
							' other Typ searches _ownerSource and reads _ownerData. When no date
							' matches, GroupKey is left untouched and keeps the value from an
							' earlier row or call.
							If Typ <> 1 Then
								FieldCount = _ownerSource.Find("fromdat", ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("fdate"))
								If FieldCount <> -1 Then
									GroupKey = 0
									GroupKey = _ownerData.Tables(0).Rows(FieldCount).Item("optn")
								End If
							Else
								FieldCount = _natureBindingSource.Find("fromdat", ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("fdate"))
								If FieldCount <> -1 Then
									GroupKey = 0
									GroupKey = _assessesDataSet.Tables(0).Rows(FieldCount).Item("optn")
								End If
							End If
							
							' A non-zero optn means the stored value includes tax, so the tax is
							' taken out. Example: value 1125, tax 125 and optn 1 give slot 2 =
							' 1000 and slot 5 = 1000 + 125 = 1125. With optn 0, a value of 1000
							' stays 1000 and slot 5 is still 1125.
							If CDbl(GroupKey) <> 0 Then
								Perc1(Cnt1)(2) = Val(Perc1(Cnt1)(2).ToString) - Val(Perc1(Cnt1)(4).ToString)
							End If
							
							Perc1(Cnt1)(5) = Val(Perc1(Cnt1)(2).ToString) + Val(Perc1(Cnt1)(4).ToString)
							' The counter is both the next free index and the group size. It is
							' raised only after all slots are filled and is tested later to decide
							' which headings print.
							Cnt1 = Cnt1 + 1
						End If
						
					Case 2
						If entryVal <> 0 Then
							Dim Tmp(6) As String
							ReDim Preserve Perc2(Cnt2)
							Perc2(Cnt2) = Tmp
							
							Perc2(Cnt2)(0) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("goodid")
							comfind = ReportBinding11.Find("comid", Perc2(Cnt2)(0))
							If comfind <> -1 Then
								Perc2(Cnt2)(1) = ReportDataSet11.Tables(0).Rows(comfind).Item("comprn")
							End If
							Perc2(Cnt2)(2) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
							Perc2(Cnt2)(3) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate")
							If Typ = 1 Then
								Perc2(Cnt2)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
							ElseIf Typ = 7 Then 
								Perc2(Cnt2)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("ctax")
							ElseIf Typ = 8 Then 
								Perc2(Cnt2)(2) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val2")
								Perc2(Cnt2)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rdtax")
							ElseIf Typ = 9 Then 
								If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("txperc") < 100 Then
									Perc2(Cnt2)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("txcrdt")
								Else
									Perc2(Cnt2)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
								End If
							End If
							
							If Typ <> 1 Then
								FieldCount = _ownerSource.Find("fromdat", ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("fdate"))
								If FieldCount <> -1 Then
									GroupKey = 0
									GroupKey = _ownerData.Tables(0).Rows(FieldCount).Item("optn")
								End If
							Else
								FieldCount = _natureBindingSource.Find("fromdat", ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("fdate"))
								If FieldCount <> -1 Then
									GroupKey = 0
									GroupKey = _assessesDataSet.Tables(0).Rows(FieldCount).Item("optn")
								End If
							End If
							
							If CDbl(GroupKey) <> 0 Then
								Perc2(Cnt2)(2) = Val(Perc2(Cnt2)(2).ToString) - Val(Perc2(Cnt2)(4).ToString)
							End If
							
							Perc2(Cnt2)(5) = Val(Perc2(Cnt2)(2).ToString) + Val(Perc2(Cnt2)(4).ToString)
							Cnt2 = Cnt2 + 1
						End If
						
					Case 3
						If entryVal <> 0 Then
							Dim Tmp(6) As String
							ReDim Preserve Perc3(Cnt3)
							Perc3(Cnt3) = Tmp
							
							Perc3(Cnt3)(0) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("goodid")
							comfind = ReportBinding11.Find("comid", Perc3(Cnt3)(0))
							If comfind <> -1 Then
								Perc3(Cnt3)(1) = ReportDataSet11.Tables(0).Rows(comfind).Item("comprn")
							End If
							Perc3(Cnt3)(2) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
							Perc3(Cnt3)(3) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate")
							If Typ = 1 Then
								Perc3(Cnt3)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
							ElseIf Typ = 7 Then 
								Perc3(Cnt3)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("ctax")
							ElseIf Typ = 8 Then 
								Perc3(Cnt3)(2) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val2")
								Perc3(Cnt3)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rdtax")
							ElseIf Typ = 9 Then 
								If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("txperc") < 100 Then
									Perc3(Cnt3)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("txcrdt")
								Else
									Perc3(Cnt3)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
								End If
							End If
							
							If Typ <> 1 Then
								FieldCount = _ownerSource.Find("fromdat", ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("fdate"))
								If FieldCount <> -1 Then
									GroupKey = 0
									GroupKey = _ownerData.Tables(0).Rows(FieldCount).Item("optn")
								End If
							Else
								FieldCount = _natureBindingSource.Find("fromdat", ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("fdate"))
								If FieldCount <> -1 Then
									GroupKey = 0
									GroupKey = _assessesDataSet.Tables(0).Rows(FieldCount).Item("optn")
								End If
							End If
							
							If CDbl(GroupKey) <> 0 Then
								Perc3(Cnt3)(2) = Val(Perc3(Cnt3)(2).ToString) - Val(Perc3(Cnt3)(4).ToString)
							End If
							
							Perc3(Cnt3)(5) = Val(Perc3(Cnt3)(2).ToString) + Val(Perc3(Cnt3)(4).ToString)
							Cnt3 = Cnt3 + 1
						End If
						
					Case 4
						If entryVal <> 0 Then
							Dim Tmp(6) As String
							ReDim Preserve Perc4(Cnt4)
							Perc4(Cnt4) = Tmp
							
							Perc4(Cnt4)(0) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("goodid")
							comfind = ReportBinding11.Find("comid", Perc4(Cnt4)(0))
							If comfind <> -1 Then
								Perc4(Cnt4)(1) = ReportDataSet11.Tables(0).Rows(comfind).Item("comprn")
							End If
							Perc4(Cnt4)(2) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
							Perc4(Cnt4)(3) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate")
							If Typ = 1 Then
								Perc4(Cnt4)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
							ElseIf Typ = 7 Then 
								Perc4(Cnt4)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("ctax")
							ElseIf Typ = 8 Then 
								Perc4(Cnt4)(2) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val2")
								Perc4(Cnt4)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rdtax")
							ElseIf Typ = 9 Then 
								If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("txperc") < 100 Then
									Perc4(Cnt4)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("txcrdt")
								Else
									Perc4(Cnt4)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
								End If
							End If
							
							If Typ <> 1 Then
								FieldCount = _ownerSource.Find("fromdat", ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("fdate"))
								If FieldCount <> -1 Then
									GroupKey = 0
									GroupKey = _ownerData.Tables(0).Rows(FieldCount).Item("optn")
								End If
							Else
								FieldCount = _natureBindingSource.Find("fromdat", ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("fdate"))
								If FieldCount <> -1 Then
									GroupKey = 0
									GroupKey = _assessesDataSet.Tables(0).Rows(FieldCount).Item("optn")
								End If
							End If
							
							If CDbl(GroupKey) <> 0 Then
								Perc4(Cnt4)(2) = Val(Perc4(Cnt4)(2).ToString) - Val(Perc4(Cnt4)(4).ToString)
							End If
							
							Perc4(Cnt4)(5) = Val(Perc4(Cnt4)(2).ToString) + Val(Perc4(Cnt4)(4).ToString)
							Cnt4 = Cnt4 + 1
						End If
						
					Case 5
						' Groups 5 and 6 always use val and taxamt whatever Typ is, and skip the
						' optn adjustment, so slot 5 is simply val plus taxamt.
						If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val") <> 0 Then
							Dim Tmp(6) As String
							ReDim Preserve Perc5(Cnt5)
							Perc5(Cnt5) = Tmp
							
							Perc5(Cnt5)(0) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("goodid")
							comfind = ReportBinding11.Find("comid", Perc5(Cnt5)(0))
							If comfind <> -1 Then
								Perc5(Cnt5)(1) = ReportDataSet11.Tables(0).Rows(comfind).Item("comprn")
							End If
							Perc5(Cnt5)(2) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
							Perc5(Cnt5)(3) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate")
							Perc5(Cnt5)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
							Perc5(Cnt5)(5) = Val(Perc5(Cnt5)(2).ToString) + Val(Perc5(Cnt5)(4).ToString)
							Cnt5 = Cnt5 + 1
						End If
						
					Case 6
						If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val") <> 0 Then
							Dim Tmp(6) As String
							ReDim Preserve Perc6(Cnt6)
							Perc6(Cnt6) = Tmp
							
							Perc6(Cnt6)(0) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("goodid")
							comfind = ReportBinding11.Find("comid", Perc6(Cnt6)(0))
							If comfind <> -1 Then
								Perc6(Cnt6)(1) = ReportDataSet11.Tables(0).Rows(comfind).Item("comprn")
							End If
							Perc6(Cnt6)(2) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
							Perc6(Cnt6)(3) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate")
							Perc6(Cnt6)(4) = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
							Perc6(Cnt6)(5) = Val(Perc6(Cnt6)(2).ToString) + Val(Perc6(Cnt6)(4).ToString)
							Cnt6 = Cnt6 + 1
						End If
						
				End Select
			End If
			ReportBinding10.MoveNext()
		Next 
		
		' Groups print in fixed order with headings for 1, 4, 12.5 and other percent. A blank line
		' goes before a heading only if an earlier group was printed, so the first printed group
		' never starts with a blank line.
		If Cnt1 > 0 Then
			addline(BoldOn & "Turnover breakup rate of 1 %" & BoldOff)
			
			Rep201Comm(Perc1)
		End If
		
		If Cnt2 > 0 Then
			If Cnt1 > 0 Then
				addline(" ")
			End If
			addline(BoldOn & "Turnover breakup rate of 4 %" & BoldOff)
			
			Rep201Comm(Perc2)
		End If
		
		If Cnt3 > 0 Then
			If Cnt1 > 0 Or Cnt2 > 0 Then
				addline(" ")
			End If
			addline(BoldOn & "Turnover breakup rate of 12.5 %" & BoldOff)
			
			Rep201Comm(Perc3)
		End If
		
		If Cnt4 > 0 Then
			If Cnt1 > 0 Or Cnt2 > 0 Or Cnt3 > 0 Then
				addline(" ")
			End If
			addline(BoldOn & "Turnover breakup rate of Other %" & BoldOff)
			
			Rep201Comm(Perc4)
			
		End If
		
		
		
		' printing total
		
		bname = 0
		bname1 = 0
		bname2 = 0
		count = 0
		
		' TotVal and TotalTax2 were zeroed at the start and nothing in this method adds to them.
		' The figures printed here are whatever the Rep201Comm calls above left in them.
		bname = TotVal
		bname1 = TotalTax2
		' Value is padded to 12 characters and tax to 11 inside the bold markers, with six spaces
		' between them. The grand total is the Val sum of those two strings, padded to 12. The
		' section closes with a 78-character dashed rule.
		bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        bname2 = CStr(Val(bname) + Val(bname1))
        bname2 = bname2.PadLeft(12)
        addline(BoldOn & "TOTAL                                " & BoldOff & bname & Space(6) & bname1 & bname2)
        addline("-".PadRight(78, "-"))
	End Sub
End Class
