' Builds one column of a tax return grid: a 121-slot string array stored in _monthColumns at
' position ColId, with slot 0 holding the heading and slots 1 to 120 holding figures or labels.
' For a month (MonId 1 to 13), it looks up the row dated todt1 in each of eight binding sources
' and passes that row's fields to NewAddArr in a fixed order. ArrInd is reset to 0 first and is
' advanced by hand past a block whose row is missing. MonId 0 sums the earlier month columns slot
' by slot and then derives net tax and credit slots from those sums. MonId 14 subtracts one
' earlier column from another, so both summary modes depend on columns an earlier call already
' stored.
Partial Public Class ReturnPrinter

    Public Sub NewGlbFllArr(ByVal MonId As Integer, ByVal Yr As String, ByVal MonDisp As Integer)
        ' Any runtime error, such as a column name missing from a row or text that cannot be
        ' converted, skips only that statement and execution goes on. The affected slot keeps
        ' whatever it held before, which is often the empty string set by the clearing loop.
        On Error Resume Next
        Dim id1, id2, id3, id4, id5, id6, id8, id9 As Integer
        Dim todt1 As String
        ' Builds the lookup key in day/month/year form for the first day of the month, with the
        ' month zero-padded to two digits, so MonId 4 gives "01/04/" followed by Yr.
        todt1 = "01/" & MonId.ToString.PadLeft(2, "0") & "/" & Yr
        ' Month 13 is keyed to the last day of March in the next year. Because + binds tighter
        ' than &, Yr + 1 is converted to a number and added before it is joined. IIf evaluates
        ' both branches, but only the chosen value is kept.
        todt1 = IIf(MonId = 13, "31/03/" & Yr + 1, todt1)
        ' A fresh 121-element array (indexes 0 to 120) is created, so each call owns its own
        ' column and never reuses another column's storage.
        Dim ArrMon1(120) As String
        ' Resizes the outer array to end at ColId, keeping the columns built by earlier calls. The
        ' caller must set ColId to the slot this call should fill.
        ReDim Preserve _monthColumns(ColId)
        _monthColumns(ColId) = ArrMon1
        ' Sets every slot of the new column to an empty string, so unfilled slots read as "" and
        ' convert to 0 under Val.
        _rowIndex = 0
        Do While _rowIndex <= 120
            _monthColumns(ColId)(_rowIndex) = ""
            _rowIndex = _rowIndex + 1
        Loop
        If MonId = 0 Then
            ' Annual total column. Its heading goes into slot 0 before the sums are written into
            ' slots 1 to 120.
            ArrInd = 0 : NewAddArr(GetMonth(MonId))
            ' ColumnIndex here walks the slots of a column, while _rowIndex walks the columns. The
            ' roles are the reverse of what the names suggest.
            For ColumnIndex = 1 To 120
                ' Each slot's running total is reset on every call, so totals from a previous
                ' annual column never carry over.
                GlbTotArr(ColumnIndex) = 0
                ' These nine slots are not summed. They are recomputed below from other totals,
                ' because a net or balancing figure does not add up across months.
                If Not (ColumnIndex = 72 Or ColumnIndex = 74 Or ColumnIndex = 76 Or ColumnIndex = 83 Or ColumnIndex = 92 Or ColumnIndex = 87 Or ColumnIndex = 93 Or ColumnIndex = 94 Or ColumnIndex = 97) Then
                    For _rowIndex = 0 To ColId
                        ' Cells holding the "Excl. Tax" or "Incl. Tax" label text are skipped. The
                        ' comparison is uppercase, so it ignores case.
                        If Not (UCase(_monthColumns(_rowIndex)(ColumnIndex).ToString()) = "EXCL. TAX") And Not (UCase(_monthColumns(_rowIndex)(ColumnIndex).ToString()) = "INCL. TAX") Then
                            ' Skips columns whose heading is "Total" or "Annual", so summary
                            ' columns already in the grid are not counted a second time. The new
                            ' column itself is included, but its slots are still "" and add 0.
                            If _monthColumns(_rowIndex)(0).ToString() <> "Total" And _monthColumns(_rowIndex)(0).ToString() <> "Annual" Then
                                GlbTotArr(ColumnIndex) += Val(_monthColumns(_rowIndex)(ColumnIndex).ToString())
                            End If
                        End If
                    Next
                    ' Writes the sum back as text into the new column, because the column array
                    ' holds strings.
                    _monthColumns(ColId)(ColumnIndex) = GlbTotArr(ColumnIndex).ToString()
                End If
            Next
            id4 = -1
            ' The annual opening figure for slot 72 comes from the bank row dated the first of
            ' April of FinancialYear, not from a sum. If no row matches, slot 72 stays "".
            If BankBindingSource.Count > 0 Then id4 = BankBindingSource.Find("fromdat", "01/04/" & FinancialYear)
            If id4 <> -1 Then
                ' Opening figure = c1 + stkcrdt, the same pair added as the first bank slot of a
                ' month column.
                _monthColumns(ColId)(72) = Val(BankDataSet.Tables(0).Rows(id4).Item("c1").ToString()) + Val(BankDataSet.Tables(0).Rows(id4).Item("stkcrdt").ToString())
            End If
            ' Builds a running chain: slot 74 = 72 + 73, then slot 76 = 74 + 75. Each step reads
            ' the value just written, so the order of these lines matters.
            _monthColumns(ColId)(74) = Val(_monthColumns(ColId)(72).ToString()) + Val(_monthColumns(ColId)(73).ToString())
            _monthColumns(ColId)(76) = Val(_monthColumns(ColId)(74).ToString()) + Val(_monthColumns(ColId)(75).ToString())
            ' Slot 83 = 76 − 77, done by implicit string-to-number conversion rather than Val.
            ' Slot 92 then copies it, so the net figure also feeds the sum for slot 87.
            _monthColumns(ColId)(83) = _monthColumns(ColId)(76) - _monthColumns(ColId)(77)
            _monthColumns(ColId)(92) = _monthColumns(ColId)(83)
            ' Slot 87 adds slots 88 to 92. This must follow the copy into 92, or it would use the
            ' stale empty value.
            _monthColumns(ColId)(87) = Val(_monthColumns(ColId)(88).ToString()) + Val(_monthColumns(ColId)(89).ToString()) + Val(_monthColumns(ColId)(90).ToString()) + Val(_monthColumns(ColId)(91).ToString()) + Val(_monthColumns(ColId)(92).ToString())
            ' Slot 93 = 86 − 87. For example, 86 = 500 and 87 = 650 give −150, which the next step
            ' turns into slot 94 = 150 and slot 93 = 0.
            _monthColumns(ColId)(93) = Val(_monthColumns(ColId)(86).ToString()) - Val(_monthColumns(ColId)(87).ToString())
            ''************** special **********
            If Val(_monthColumns(ColId)(93).ToString()) < 0 Then
                ' A shortfall is moved to slot 94 as a positive amount and slot 93 is zeroed, so
                ' each of the two slots only ever holds a value of zero or more.
                _monthColumns(ColId)(94) = -Val(_monthColumns(ColId)(93).ToString())
                _monthColumns(ColId)(93) = 0
            Else
                _monthColumns(ColId)(94) = 0
            End If
            Dim col97 As Double = 0
            Dim col98 As Double = 0
            ' col97 is the amount available to set against slot 94, taken from slots 95 and 96.
            col97 = Val(_monthColumns(ColId)(95).ToString()) + Val(_monthColumns(ColId)(96).ToString())
            ' If slot 94 is larger, the excess goes to slot 97. For example, 94 = 150 against
            ' col97 = 100 gives 97 = 50 and col98 = 0.
            If Val(_monthColumns(ColId)(94).ToString()) > col97 Then
                _monthColumns(ColId)(97) = Val(_monthColumns(ColId)(94).ToString()) - col97
            Else
                ' Otherwise slot 97 is 0, and any surplus of col97 over slot 94 is kept in col98.
                ' For example, 94 = 150 against col97 = 200 gives col98 = 50.
                _monthColumns(ColId)(97) = 0 : If col97 > Val(_monthColumns(ColId)(94).ToString()) Then col98 = col97 - Val(_monthColumns(ColId)(94).ToString())
            End If
            'tax provision
            _monthColumns(ColId)(98) = _monthColumns(ColId)(93) + col98
            ' Slot 101 totals slots 98, 99 and 100, where slot 98 was just set to slot 93 plus
            ' col98.
            _monthColumns(ColId)(101) = Val(_monthColumns(ColId)(98).ToString()) + Val(_monthColumns(ColId)(99).ToString()) + Val(_monthColumns(ColId)(100).ToString())
            ' Slot 106 is first set to 102 − 101 and then split by sign. A positive result moves
            ' to slot 107: 300 − 200 gives 107 = 100 and 106 = 0. A negative result stays in slot
            ' 106 as a positive amount: 200 − 300 gives 106 = 100 and 107 = 0.
            _monthColumns(ColId)(106) = Val(_monthColumns(ColId)(102).ToString()) - Val(_monthColumns(ColId)(101).ToString())
            If _monthColumns(ColId)(106) > 0 Then
                _monthColumns(ColId)(107) = _monthColumns(ColId)(106) : _monthColumns(ColId)(106) = 0
            Else
                _monthColumns(ColId)(107) = 0 : _monthColumns(ColId)(106) = -_monthColumns(ColId)(106)
            End If
            ' Slot 108 adds the two excess figures, slots 107 and 97.
            _monthColumns(ColId)(108) = Val(_monthColumns(ColId)(107).ToString()) + Val(_monthColumns(ColId)(97).ToString())
        ElseIf MonId = 14 Then
            ' Difference column. Each figure slot becomes the column two places back minus the
            ' column just before it, so ColId must be at least 2 and both of those columns must
            ' already be built.
            ArrInd = 0 : NewAddArr(GetMonth(MonId))
            For _rowIndex = 1 To 120
                If Not (UCase(_monthColumns(ColId)(_rowIndex).ToString()) = "EXCL. TAX") And Not (UCase(_monthColumns(ColId)(_rowIndex).ToString()) = "INCL. TAX") Then
                    ' The subtraction converts the two text cells implicitly. A label cell in
                    ' either source column cannot convert, so the error is skipped and that slot
                    ' keeps its earlier value.
                    _monthColumns(ColId)(_rowIndex) = _monthColumns(ColId - 2)(_rowIndex) - _monthColumns(ColId - 1)(_rowIndex)
                End If
            Next
        ElseIf MonId > 0 And MonId < 14 Then
            ' −1 means no row was found. It also stands for an empty source, because Find is only
            ' called when Count is above zero.
            id1 = -1 : id2 = -1 : id3 = -1 : id4 = -1 : id5 = -1 : id6 = -1 : id8 = -1 : id9 = -1
            ' BindingSource.Find returns the index of the first row whose "fromdat" equals the
            ' key, or −1. The same key, todt1, is used for all eight sources.
            If _assessBinding.Count > 0 Then id1 = _assessBinding.Find("fromdat", todt1)
            If _natureBindingSource.Count > 0 Then id2 = _natureBindingSource.Find("fromdat", todt1)
            If _ownerSource.Count > 0 Then id3 = _ownerSource.Find("fromdat", todt1)
            If BankBindingSource.Count > 0 Then id4 = BankBindingSource.Find("fromdat", todt1)
            If AccountsBindingSource.Count > 0 Then id5 = AccountsBindingSource.Find("fromdat", todt1)
            If ReportBinding6.Count > 0 Then id6 = ReportBinding6.Find("fromdat", todt1)
            If ReportBinding8.Count > 0 Then id8 = ReportBinding8.Find("fromdat", todt1)
            If ReportBinding9.Count > 0 Then id9 = ReportBinding9.Find("fromdat", todt1)

            ' The heading uses MonDisp rather than MonId, so the label shown can differ from the
            ' month used for the lookup.
            ArrInd = 0 : NewAddArr(GetMonth(MonDisp))
            If id1 <> -1 Then
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("s1").ToString()) 'Sale Of Product*
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("s9").ToString()) 'Others
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("s2").ToString()) 'Heat
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("s3").ToString()) 'Job Work
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("s4").ToString()) 'Export Of Product
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("s5").ToString()) 'Stand By Letter Of Credit
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("s7").ToString()) 'Total
                ' These six slots from source 9 are nested inside the block for source 1, so they
                ' are written only when the source 1 row also exists.
                If id9 <> -1 Then
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("s1").ToString())) 'Interstate Sale
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("s2").ToString())) 'Job Work Sale
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("s3").ToString())) 'Sale At Concessional Rate
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("intstate").ToString())) 'inter state purchase
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("outstate").ToString())) 'out of state purchase
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("RRsales").ToString())) 'out of state purchase
                Else
                    ' When the source 9 row is missing, ArrInd moves past the six slots that the
                    ' six calls above would have filled.
                    ArrInd = ArrInd + 6
                End If
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("s8").ToString()) 'Total Sale
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("s10").ToString()) 'Total+Tax
            Else
                ArrInd = ArrInd + 14
            End If
            ' _totalText1 collects the tax on sales from sources 2 and 3 for slot use at the end
            ' of this block. It is cleared on every call so no earlier month leaks in.
            _totalText1 = 0
            If id2 <> -1 Then
                ' optn "1" selects the tax-inclusive figures (tot1 to tot4), and any other value
                ' selects the exclusive ones (to1 to to4). The label written first is the text the
                ' total and difference code recognise and skip.
                If _assessesDataSet.Tables(0).Rows(id2).Item("optn") = "1" Then
                    NewAddArr("Incl. Tax") : NewAddArr(_assessesDataSet.Tables(0).Rows(id2).Item("tot1").ToString()) 'Rest Incl. Tex
                    NewAddArr(_assessesDataSet.Tables(0).Rows(id2).Item("tot2").ToString()) 'WC Self Service Incl. Tex
                    NewAddArr(_assessesDataSet.Tables(0).Rows(id2).Item("tot3").ToString()) 'Have Incl. Tex
                    NewAddArr(_assessesDataSet.Tables(0).Rows(id2).Item("tot4").ToString()) 'Bar Incl. Tex
                Else
                    NewAddArr("Excl. Tax")
                    NewAddArr(_assessesDataSet.Tables(0).Rows(id2).Item("to1").ToString()) 'Rest Excl. Tex
                    NewAddArr(_assessesDataSet.Tables(0).Rows(id2).Item("to2").ToString()) 'WC Self Service Excl. Tex
                    NewAddArr(_assessesDataSet.Tables(0).Rows(id2).Item("to3").ToString()) 'Have Excl. Tex
                    NewAddArr(_assessesDataSet.Tables(0).Rows(id2).Item("to4").ToString()) 'Bar Excl. Tex
                End If
                ' Total tax is tx5 plus SAddTxTot. The same sum is written to a slot and also
                ' added into _totalText1 on the next line.
                NewAddArr(Val(_assessesDataSet.Tables(0).Rows(id2).Item("tx5").ToString()) + Val(_assessesDataSet.Tables(0).Rows(id2).Item("SAddTxTot").ToString())) 'Total Tax
                _totalText1 = Val(_assessesDataSet.Tables(0).Rows(id2).Item("tx5").ToString()) + Val(_assessesDataSet.Tables(0).Rows(id2).Item("SAddTxTot").ToString())
            Else
                ' Skips the label, the four figures and the tax slot, six slots in all.
                ArrInd = ArrInd + 6
            End If

            If id3 <> -1 Then
                ' The choice between inclusive and exclusive sale columns in the source 3 row
                ' depends on optn in the source 2 row. Without a source 2 row, the five breakdown
                ' slots are skipped but the tax slot is still written.
                If id2 <> -1 Then
                    If _assessesDataSet.Tables(0).Rows(id2).Item("optn") = "1" Then
                        NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("UGrdTot").ToString())) 'Grand Total
                        NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("Utot1").ToString())) 'Iron
                        NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("Utot4").ToString())) 'Under Ground
                        NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("Utot12").ToString())) 'Excise Reserve Files
                        NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("UtotOth").ToString())) 'Other Balances
                    Else
                        NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("UTotTover").ToString())) 'Grand Total
                        NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("to91").ToString())) 'Iron
                        NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("to94").ToString())) 'Under Ground
                        NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("to912").ToString())) 'Excise Reserve Files
                        NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("toother9").ToString())) 'Other Balances
                    End If
                Else
                    ArrInd = ArrInd + 5
                End If
                NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("UTotTx").ToString()) + Val(_ownerData.Tables(0).Rows(id3).Item("UTotAddTx").ToString())) 'Tax On Sale
                ' Adds the tax on sale from source 3 to the running total.
                _totalText1 = _totalText1 + (Val(_ownerData.Tables(0).Rows(id3).Item("UTotTx").ToString()) + Val(_ownerData.Tables(0).Rows(id3).Item("UTotAddTx").ToString()))
            Else
                ArrInd = ArrInd + 6
            End If
            ' Written even when both rows are missing, in which case it is 0. For example, a
            ' source 2 tax of 40 and a source 3 tax of 60 give 100.
            NewAddArr(_totalText1) 'Total Tax & Value of Sale
            If id8 <> -1 Then
                ' Fields named d are negated and fields named i are written as they are, so
                ' amounts stored as positive deductions enter the column as negatives.
                NewAddArr(-Val(ReportDataSet8.Tables(0).Rows(id8).Item("d2").ToString())) 'Filling Up Security Deposit V.A.T.
                NewAddArr(Val(ReportDataSet8.Tables(0).Rows(id8).Item("i3").ToString())) 'Local
                NewAddArr(-Val(ReportDataSet8.Tables(0).Rows(id8).Item("d3").ToString())) 'Under Protest
                NewAddArr(-Val(ReportDataSet8.Tables(0).Rows(id8).Item("d4").ToString())) 'Under Protest S.A.T.
                NewAddArr(Val(ReportDataSet8.Tables(0).Rows(id8).Item("i5").ToString())) 'Additional V.A.T.:
                NewAddArr(-Val(ReportDataSet8.Tables(0).Rows(id8).Item("d5").ToString())) 'Exmt. V.A.T.:
                NewAddArr(Val(ReportDataSet8.Tables(0).Rows(id8).Item("STx").ToString())) 'Total Tax Payable
            Else
                ArrInd = ArrInd + 7
            End If
            If id1 <> -1 Then
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("p1").ToString())  'Purchase
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("p9").ToString())  'Others
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("p2").ToString())  'Rich
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("p3").ToString())  'Hire
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("p5").ToString())  'Import
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("p6").ToString())  'Stand By Letter Of Credit
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("p7").ToString())  'Total:
                If id9 <> -1 Then
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("p1").ToString())) 'inter state purchase
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("p2").ToString())) 'Import in territory
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("p3").ToString())) 'Purchase at concessional rate
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("pintstate").ToString())) 'inter state purchase
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("poutstate").ToString())) 'out of state purchase
                    NewAddArr(Val(ReportDataSet9.Tables(0).Rows(id9).Item("RRpurch").ToString())) 'out of state purchase
                Else
                    ArrInd = ArrInd + 6
                End If
                NewAddArr(_assessDataSet.Tables(0).Rows(id1).Item("p10").ToString()) 'Total Purchase
            Else
                ArrInd = ArrInd + 15
            End If
            If id3 <> -1 Then
                ' Unlike the sales block, the purchase breakdown is chosen by the source 3 row's
                ' own optn, compared here with the number 1.
                If _ownerData.Tables(0).Rows(id3).Item("optn") = 1 Then
                    NewAddArr("Incl. Tax")
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("RGrdTot").ToString())) 'Total On Purchase (ESS)
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("Rtot1").ToString())) 'Material
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("Rtot4").ToString())) 'Capital Good
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("Rtot12").ToString())) 'Excise
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("RtotOth").ToString())) 'Other
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("CGrdTot").ToString())) 'Total On Purchase (for resale)
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("Ctot1").ToString())) 'Iron
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("Ctot4").ToString())) 'Capital
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("Ctot12").ToString())) 'Excise
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("CtotOth").ToString())) 'Other
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("UGrdTot").ToString())) 'Total (Under Taxation)
                Else
                    NewAddArr("Excl. Tax")
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("RTotTover").ToString())) 'Total On Purchase (ESS)
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("to71").ToString())) 'Iron
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("to74").ToString())) 'Capital Good
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("to712").ToString())) 'Electric.
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("toother7").ToString())) 'Other
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("CTotTover").ToString())) 'Total On Purchase (for resale)
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("to81").ToString())) 'Iron
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("to84").ToString())) 'Capital
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("to812").ToString())) 'Electric
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("toother8").ToString())) 'Other
                    NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("UTotTover").ToString())) 'Total On Sale
                End If
                ' Writes four tax figures in the order C, R, U, purtx, each a base tax plus its
                ' additional tax where one exists.
                NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("CTotTx").ToString()) + Val(_ownerData.Tables(0).Rows(id3).Item("CTotAddTx").ToString())) 'Total Tax
                NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("RTotTx").ToString()) + Val(_ownerData.Tables(0).Rows(id3).Item("RTotAddTx").ToString())) 'Total Tax
                NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("UTotTx").ToString()) + Val(_ownerData.Tables(0).Rows(id3).Item("UTotAddTx").ToString())) 'Total Tax
                NewAddArr(Val(_ownerData.Tables(0).Rows(id3).Item("purtx").ToString())) 'Total Tax
                _totalText2 = 0
                ' _totalText2 is the sum of all seven tax fields written above. For example, R 10
                ' + C 20 + U 30 + purtx 5 gives 65.
                _totalText2 = Val(_ownerData.Tables(0).Rows(id3).Item("RTotTx").ToString()) + Val(_ownerData.Tables(0).Rows(id3).Item("RTotAddTx").ToString()) + Val(_ownerData.Tables(0).Rows(id3).Item("CTotTx").ToString()) + Val(_ownerData.Tables(0).Rows(id3).Item("CTotAddTx").ToString()) + Val(_ownerData.Tables(0).Rows(id3).Item("UTotTx").ToString()) + Val(_ownerData.Tables(0).Rows(id3).Item("UTotAddTx").ToString()) + Val(_ownerData.Tables(0).Rows(id3).Item("purtx").ToString())
                NewAddArr(_totalText2) 'Total Tax 
            Else
                ' Skips the label, eleven figures, four tax slots and the total, seventeen slots
                ' in all.
                ArrInd = ArrInd + 17
            End If
            If id8 <> -1 Then
                ' Same sign rule as the sales block: d fields are negated and i fields are written
                ' as they are.
                NewAddArr(Val(ReportDataSet8.Tables(0).Rows(id8).Item("i8").ToString())) 'Filling Up Security Deposit V.A.T.
                NewAddArr(-Val(ReportDataSet8.Tables(0).Rows(id8).Item("d8").ToString())) 'Under Protest V.A.T
                NewAddArr(Val(ReportDataSet8.Tables(0).Rows(id8).Item("i9").ToString())) 'Additional V.A.T:
                NewAddArr(-Val(ReportDataSet8.Tables(0).Rows(id8).Item("d9").ToString())) 'Exmt. V.A.T::
                NewAddArr(Val(ReportDataSet8.Tables(0).Rows(id8).Item("PTx").ToString())) 'Total Tax Payable
            Else
                ArrInd = ArrInd + 5
            End If

            If id4 <> -1 Then
                ' First bank slot = c1 + stkcrdt, the same sum the annual column uses for its
                ' opening value in slot 72.
                NewAddArr(Val(BankDataSet.Tables(0).Rows(id4).Item("c1").ToString()) + Val(BankDataSet.Tables(0).Rows(id4).Item("stkcrdt").ToString())) 'Stock Adjustment
                NewAddArr(Val(BankDataSet.Tables(0).Rows(id4).Item("c2").ToString())) 'Scrap (Metal) Sale
                NewAddArr(BankDataSet.Tables(0).Rows(id4).Item("c3").ToString()) 'Others 
                NewAddArr(BankDataSet.Tables(0).Rows(id4).Item("AdjAmt").ToString()) 'Total
                NewAddArr(BankDataSet.Tables(0).Rows(id4).Item("GrsAmt").ToString()) 'Eligible Tax Credit
                NewAddArr(BankDataSet.Tables(0).Rows(id4).Item("TotRed").ToString()) 'Adjustment Of Earlier Periods   
                NewAddArr(BankDataSet.Tables(0).Rows(id4).Item("c4").ToString())
                NewAddArr(BankDataSet.Tables(0).Rows(id4).Item("c5").ToString())
                NewAddArr(BankDataSet.Tables(0).Rows(id4).Item("c6").ToString())
                NewAddArr(BankDataSet.Tables(0).Rows(id4).Item("c7").ToString())
                NewAddArr(BankDataSet.Tables(0).Rows(id4).Item("c8").ToString())
                NewAddArr(BankDataSet.Tables(0).Rows(id4).Item("NetCrdt").ToString())
            Else
                ArrInd = ArrInd + 12
            End If
            ' _totalText2 is reused for a different total here. It is cleared, so the purchase tax
            ' total above does not carry into the tax-paid figure.
            _totalText2 = 0
            If id5 <> -1 Then
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("Val1").ToString()) 'Of Under Grand Total
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("URDTx").ToString()) 'Reserve Transfer Under Procees
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("TotTx").ToString()) 'Total
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("tot18").ToString()) 'Adjustment  Of Annual Return
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("AdjAnnx").ToString()) 'Remission Of Annual Returns
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("Remis41").ToString()) 'Disallowed  In Another Count
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("val182").ToString())
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("val2").ToString()) 'Transferred To  Consumer Welfare Fund
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("val3").ToString()) 'Transferred To  Sugar Freight Subsidy Fund
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("val4").ToString()) 'Transferred To  Tobacco Board
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("val5").ToString()) 'Transferred To  Other
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("val6").ToString()) 'Transferred To Baliances
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("ExcsClmRef").ToString()) 'Excess Claime Refunded
                NewAddArr(AccountsDataSet.Tables(0).Rows(id5).Item("val7").ToString()) 'Under Protest V.A.T.
                ' Tax-paid total starts from val7 and has the source 6 amount val26 added below.
                ' For example, val7 80 and val26 20 give 100.
                _totalText2 = Val(AccountsDataSet.Tables(0).Rows(id5).Item("val7").ToString())
            Else
                ArrInd = ArrInd + 14
            End If
            If id6 <> -1 Then
                NewAddArr(ReportDataSet6.Tables(0).Rows(id6).Item("val1").ToString()) 'Refund Of Earlier Periods
                NewAddArr(Val(ReportDataSet6.Tables(0).Rows(id6).Item("val2").ToString())) 'Suspense Credit
                NewAddArr(Val(ReportDataSet6.Tables(0).Rows(id6).Item("val3").ToString())) 'Payable
                NewAddArr(Val(ReportDataSet6.Tables(0).Rows(id6).Item("total").ToString())) 'Total Of Net VAT Payable (6+7)
                NewAddArr(Val(ReportDataSet6.Tables(0).Rows(id6).Item("val24").ToString())) 'interest
                NewAddArr(ReportDataSet6.Tables(0).Rows(id6).Item("challan").ToString()) 'challan no
                NewAddArr(ReportDataSet6.Tables(0).Rows(id6).Item("dateofpay").ToString()) 'dateofpayment
                NewAddArr(ReportDataSet6.Tables(0).Rows(id6).Item("bnkamt").ToString()) 'bank amount
                ' A positive val25 fills the penalty slot and puts 0 in the others slot. A
                ' positive val26 does the opposite. When both are positive, four slots are
                ' written; when neither is, none are.
                If Val(ReportDataSet6.Tables(0).Rows(id6).Item("val25").ToString()) > 0 Then
                    NewAddArr(Val(ReportDataSet6.Tables(0).Rows(id6).Item("val25").ToString())) 'CashPayment(Penalty)
                    NewAddArr(0) 'CashPayment(Others)
                End If
                If Val(ReportDataSet6.Tables(0).Rows(id6).Item("val26").ToString()) > 0 Then
                    NewAddArr(0) 'CashPayment(Penalty)
                    NewAddArr(Val(ReportDataSet6.Tables(0).Rows(id6).Item("val26").ToString())) 'CashPayment(others)
                End If
                ' Only val26 is added to the tax-paid total; val25 is not.
                _totalText2 = _totalText2 + Val(ReportDataSet6.Tables(0).Rows(id6).Item("val26").ToString())
                NewAddArr(_totalText2) 'Total Tax Paid
            Else
                ArrInd = ArrInd + 9
            End If
        End If

    End Sub
End Class
