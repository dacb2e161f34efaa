' Builds one column of the tax report grid for a given period and stores it as row ColId of the
' jagged array _monthArray1, with 121 string cells per column. For MonId 1 to 13, it finds the row
' dated Fromd in each of eight binding sources and writes their fields in fixed section order
' through NewAddArr, using the shared position ArrInd. When a source has no matching row, ArrInd
' is moved forward instead. MonId 0 builds a totals column by summing the earlier columns and then
' recomputing the balance rows. MonId 14 builds a difference of the two preceding columns. Callers
' must set ColId and fill earlier columns before asking for a totals or difference column.
Partial Public Class TaxFormReport

    Public Sub NewGlbFllArr(ByVal MonId As Integer, ByVal Yr As String, ByVal MonDisp As Integer)
        ' Any statement that throws is skipped and execution continues with the next line. This
        ' covers a missing data column, an index outside an array, or a string that cannot be
        ' turned into a number. A cell whose calculation fails keeps its previous content.
        On Error Resume Next

        ' Months 1 to 12 look up rows dated the first of that month. For example, MonId 5 gives
        ' "01/05/" followed by Yr.
        Dim Fromd As String = "01" & "/" & MonId.ToString.PadLeft(2, "0") & "/" & Yr
        ' For MonId 13 the lookup date is the 31st of March of the next year. The + binds tighter
        ' than &, so Yr is added to 1 as a number before the text is joined.
        Fromd = IIf(MonId = 13, "31/03/" & Yr + 1, Fromd)

        Dim IndNo1, IndNo2, IndNo3, IndNo4, IndNo5, IndNo6, IndNo7, IndNo8 As Integer
        ' A fresh 121-cell column replaces whatever was stored at ColId. ReDim Preserve keeps the
        ' columns below ColId intact, which the totals and difference branches read.
        Dim l1(120) As String
        ReDim Preserve _monthArray1(ColId)
        _monthArray1(ColId) = l1
        ' Every cell starts as an empty string. Val treats these as 0, and rows a section does not
        ' write stay blank.
        For _rowIndex = 0 To 120
            _monthArray1(ColId)(_rowIndex) = ""
        Next
        ' tt1 holds the sum of rows 95 and 96. tt2 holds any part of that sum not used against row
        ' 94.
        Dim tt1, tt2 As Double
        ' Totals column: rows 1 to 120 are summed across all columns built so far. A set of
        ' balance rows is then recalculated instead of summed.
        If MonId = 0 Then
            ' ArrInd goes back to 0 so the header from GetMonth lands at the top of the new
            ' column.
            ArrInd = 0
            NewAddArr(GetMonth(MonId))
            ' GlbTotArr is cleared per row before summing, so totals from an earlier call never
            ' carry over.
            For _assessIndex = 1 To 120
                GlbTotArr(_assessIndex) = 0
                ' These rows are balances or differences, and adding them across months would not
                ' give the year's figure. They are left out of the sum and derived below from the
                ' summed rows.
                If Not (_assessIndex = 72 Or _assessIndex = 74 Or _assessIndex = 76 Or _assessIndex = 83 Or _assessIndex = 92 Or _assessIndex = 87 Or _assessIndex = 93 Or _assessIndex = 94 Or _assessIndex = 97) Then
                    ' _rowIndex walks columns here, not rows. It includes the current column,
                    ' whose cells are still blank and add 0.
                    For _rowIndex = 0 To ColId
                        ' Cells holding the "Excl. Tax" or "Incl. Tax" label are skipped in any
                        ' letter case, because they are text, not amounts.
                        If UCase(_monthArray1(_rowIndex)(_assessIndex).ToString) <> "EXCL. TAX" And UCase(_monthArray1(_rowIndex)(_assessIndex).ToString) <> "INCL. TAX" Then
                            ' Columns headed "Total" or "Annual" are skipped so that earlier
                            ' summary columns are not counted twice.
                            If _monthArray1(_rowIndex)(0).ToString <> "Total" And _monthArray1(_rowIndex)(0).ToString <> "Annual" Then
                                GlbTotArr(_assessIndex) += Val(_monthArray1(_rowIndex)(_assessIndex).ToString)
                            End If
                        End If
                    Next
                    _monthArray1(ColId)(_assessIndex) = GlbTotArr(_assessIndex).ToString
                End If
            Next
            IndNo4 = -1
            ' Row 72 is not summed. It takes c1 plus stkcrdt from the bank row dated the first of
            ' April of FinancialYear, the same sum the monthly branch writes first in its
            ' Annx-Addn section. If no such row exists, row 72 stays blank.
            If _bankBindingSource.Count > 0 Then IndNo4 = _bankBindingSource.Find("fromdat", "01/04/" & FinancialYear)
            If Not IndNo4 = -1 Then
                _monthArray1(ColId)(72) = Val(_bankDataSet.Tables(0).Rows(IndNo4).Item("c1").ToString) + Val(_bankDataSet.Tables(0).Rows(IndNo4).Item("stkcrdt").ToString)
            End If
            ' These rows form a running chain: 74 = 72 + 73, then 76 = 74 + 75. Each step must
            ' come after the one it reads.
            _monthArray1(ColId)(74) = Val(_monthArray1(ColId)(72).ToString) + Val(_monthArray1(ColId)(73).ToString)
            _monthArray1(ColId)(76) = Val(_monthArray1(ColId)(74).ToString) + Val(_monthArray1(ColId)(75).ToString)
            ' Row 83 is row 76 less row 77, and row 92 copies it so it can join the sum in row 87.
            _monthArray1(ColId)(83) = _monthArray1(ColId)(76) - _monthArray1(ColId)(77)
            _monthArray1(ColId)(92) = _monthArray1(ColId)(83)
            ' Row 87 adds rows 88 to 92. It has to come after row 92 is set.
            _monthArray1(ColId)(87) = Val(_monthArray1(ColId)(88).ToString) + Val(_monthArray1(ColId)(89).ToString) + Val(_monthArray1(ColId)(90).ToString) + Val(_monthArray1(ColId)(91).ToString) + Val(_monthArray1(ColId)(92).ToString)
            ' Row 93 is row 86 less row 87. A negative result moves into row 94 as a positive
            ' amount. For example, 500 less 700 gives row 93 = 0 and row 94 = 200.
            _monthArray1(ColId)(93) = Val(_monthArray1(ColId)(86).ToString) - Val(_monthArray1(ColId)(87).ToString)
            If Val(_monthArray1(ColId)(93).ToString) < 0 Then
                _monthArray1(ColId)(94) = -Val(_monthArray1(ColId)(93).ToString)
                _monthArray1(ColId)(93) = 0
            Else
                _monthArray1(ColId)(94) = 0
            End If
            tt2 = 0
            tt1 = 0
            ' Row 94 is set against the sum of rows 95 and 96. The excess goes to row 97, or the
            ' unused part of rows 95 and 96 goes to tt2.
            tt1 = Val(_monthArray1(ColId)(95).ToString) + Val(_monthArray1(ColId)(96).ToString)
            ' Example: row 94 = 200 and tt1 = 50 gives row 97 = 150 and tt2 = 0. Row 94 = 0 and
            ' tt1 = 50 gives row 97 = 0 and tt2 = 50.
            If Val(_monthArray1(ColId)(94).ToString) > tt1 Then
                _monthArray1(ColId)(97) = Val(_monthArray1(ColId)(94).ToString) - tt1
            Else
                _monthArray1(ColId)(97) = 0
                If tt1 > Val(_monthArray1(ColId)(94).ToString) Then
                    tt2 = tt1 - Val(_monthArray1(ColId)(94).ToString)
                End If
            End If
            ' Row 98 adds the leftover tt2 to row 93. Row 101 then adds rows 99 and 100 to that.
            _monthArray1(ColId)(98) = _monthArray1(ColId)(93) + tt2
            _monthArray1(ColId)(101) = Val(_monthArray1(ColId)(98).ToString) + Val(_monthArray1(ColId)(99).ToString) + Val(_monthArray1(ColId)(100).ToString)
            ' Row 102 less row 101 is split by sign. A positive result goes to row 107 and row 106
            ' is zeroed. Otherwise row 106 holds the shortfall as a positive amount. For example,
            ' 300 less 250 gives row 107 = 50 and row 106 = 0.
            _monthArray1(ColId)(106) = Val(_monthArray1(ColId)(102).ToString) - Val(_monthArray1(ColId)(101).ToString)
            If _monthArray1(ColId)(106) > 0 Then
                _monthArray1(ColId)(107) = _monthArray1(ColId)(106)
                _monthArray1(ColId)(106) = 0
            Else
                _monthArray1(ColId)(107) = 0
                _monthArray1(ColId)(106) = -_monthArray1(ColId)(106)
            End If
            ' Row 108 combines the two excess amounts, rows 107 and 97.
            _monthArray1(ColId)(108) = Val(_monthArray1(ColId)(107).ToString) + Val(_monthArray1(ColId)(97).ToString)
        ElseIf MonId = 14 Then
            ' Difference column: each row is the column two places back less the column one place
            ' back. ColId must therefore be at least 2.
            ArrInd = 0
            NewAddArr(GetMonth(MonId))
            For _rowIndex = 1 To 120
                If UCase(_monthArray1(ColId)(_rowIndex).ToString) <> "EXCL. TAX" And UCase(_monthArray1(ColId)(_rowIndex).ToString) <> "INCL. TAX" Then
                    ' The label test reads the new column, which is still blank here. Label text
                    ' in the earlier columns makes the subtraction fail, so On Error Resume Next
                    ' leaves that cell blank.
                    _monthArray1(ColId)(_rowIndex) = _monthArray1(ColId - 2)(_rowIndex) - _monthArray1(ColId - 1)(_rowIndex)
                End If
            Next
        Else
            ' Months 1 to 13 fill the column from stored rows. Any other MonId outside 0 and 14
            ' leaves the freshly blanked column as it is.
            If MonId > 0 And MonId < 14 Then
                IndNo1 = -1
                IndNo2 = -1
                IndNo3 = -1
                IndNo4 = -1
                IndNo5 = -1
                IndNo6 = -1
                IndNo7 = -1
                IndNo8 = -1
                ' Each index is a position in a BindingSource, but it is later used as a row index
                ' into Tables(0) of the matching data set. Each source's list order must match its
                ' table's row order. Find returns -1 when no row carries the date.
                If _assessesBindingSource.Count > 0 Then IndNo1 = _assessesBindingSource.Find("fromdat", Fromd)
                If _assessBindingSource.Count > 0 Then IndNo2 = _assessBindingSource.Find("fromdat", Fromd)
                If _ownerBinding.Count > 0 Then IndNo3 = _ownerBinding.Find("fromdat", Fromd)
                If _bankBindingSource.Count > 0 Then IndNo4 = _bankBindingSource.Find("fromdat", Fromd)
                If _accountBindingSource.Count > 0 Then IndNo5 = _accountBindingSource.Find("fromdat", Fromd)
                If _bindingSource6.Count > 0 Then IndNo6 = _bindingSource6.Find("fromdat", Fromd)
                ' IndNo8 refers to _anxSource and IndNo7 to _anx3Source, and the sections below
                ' depend on that pairing.
                If _anxSource.Count > 0 Then IndNo8 = _anxSource.Find("fromdat", Fromd)
                If _anx3Source.Count > 0 Then IndNo7 = _anx3Source.Find("fromdat", Fromd)

                ArrInd = 0
                ' The header uses MonDisp rather than MonId, so the displayed month can differ
                ' from the month looked up.
                NewAddArr(GetMonth(MonDisp))
                '--------------------- Sales ----------------------

                If Not IndNo1 = -1 Then
                    ' Sales figures come from the assesses row in a fixed column order. The anx3
                    ' sales values sit between s7 and s8.
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("s1").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("s9").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("s2").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("s3").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("s4").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("s5").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("s7").ToString)
                    ' Without an anx3 row, its six positions are passed over so that s8 and s10
                    ' keep their places.
                    If Not IndNo7 = -1 Then
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("s1").ToString))
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("s2").ToString))
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("s3").ToString))
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("intstate").ToString))
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("outstate").ToString))
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("RRsales").ToString))
                    Else
                        ArrInd = ArrInd + 6
                    End If

                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("s8").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("s10").ToString)
                Else
                    ' With no assesses row the whole sales section is passed over by moving ArrInd
                    ' forward.
                    ArrInd = ArrInd + 14
                End If


                '--------------------- EXCL.Tax --------------------
                _totalText1 = 0
                If Not IndNo2 = -1 Then
                    ' optn "1" selects the tax-inclusive totals tot1 to tot4. Any other value
                    ' selects to1 to to4. The label written first lets the totals branch recognise
                    ' and skip it.
                    If _assessDataSet.Tables(0).Rows(IndNo2).Item("optn") = "1" Then
                        NewAddArr("Incl. Tax")
                        NewAddArr(_assessDataSet.Tables(0).Rows(IndNo2).Item("tot1").ToString)
                        NewAddArr(_assessDataSet.Tables(0).Rows(IndNo2).Item("tot2").ToString)
                        NewAddArr(_assessDataSet.Tables(0).Rows(IndNo2).Item("tot3").ToString)
                        NewAddArr(_assessDataSet.Tables(0).Rows(IndNo2).Item("tot4").ToString)
                    Else
                        NewAddArr("Excl. Tax")
                        NewAddArr(_assessDataSet.Tables(0).Rows(IndNo2).Item("to1").ToString)
                        NewAddArr(_assessDataSet.Tables(0).Rows(IndNo2).Item("to2").ToString)
                        NewAddArr(_assessDataSet.Tables(0).Rows(IndNo2).Item("to3").ToString)
                        NewAddArr(_assessDataSet.Tables(0).Rows(IndNo2).Item("to4").ToString)
                    End If

                    ' The tax cell and _totalText1 both hold tx5 plus SAddTxTot. This starts the
                    ' combined sales tax total.
                    NewAddArr(Val(_assessDataSet.Tables(0).Rows(IndNo2).Item("tx5").ToString) + Val(_assessDataSet.Tables(0).Rows(IndNo2).Item("SAddTxTot").ToString))
                    _totalText1 = Val(_assessDataSet.Tables(0).Rows(IndNo2).Item("tx5").ToString) + Val(_assessDataSet.Tables(0).Rows(IndNo2).Item("SAddTxTot").ToString)
                Else
                    ArrInd = ArrInd + 6
                End If
                '--------------- Unreg.Dealer ------------------------
                If Not IndNo3 = -1 Then

                    If Not IndNo2 = -1 Then
                        ' The unregistered-dealer columns are chosen by the assess row's optn, not
                        ' by the owner row's own optn. Without an assess row, only these five
                        ' cells are passed over.
                        If _assessDataSet.Tables(0).Rows(IndNo2).Item("optn") = "1" Then
                            NewAddArr(_ownerDataSet.Tables(0).Rows(IndNo3).Item("taxgood2").ToString)
                            NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("Utot1").ToString))
                            NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("Utot4").ToString))
                            NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("Utot12").ToString))
                            NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("UtotOth").ToString))
                        Else
                            NewAddArr(_ownerDataSet.Tables(0).Rows(IndNo3).Item("taxgood2").ToString)
                            NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("to91").ToString))
                            NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("to94").ToString))
                            NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("to912").ToString))
                            NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("toother9").ToString))
                        End If
                    Else
                        ArrInd = ArrInd + 5
                    End If

                    NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("UTotTx").ToString) + Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("UTotAddTx").ToString))
                    ' The unregistered-dealer tax is added to the total carried from the section
                    ' above. If there is no owner row, _totalText1 holds only the first part.
                    _totalText1 += Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("UTotTx").ToString) + Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("UTotAddTx").ToString)
                Else
                    ArrInd = ArrInd + 6
                End If
                ' Example: tx5 100, SAddTxTot 10, UTotTx 20 and UTotAddTx 5 write 110 and 25 in
                ' their sections and 135 here.
                NewAddArr(_totalText1)

                '---------------- Adj to Sales -----
                If Not IndNo8 = -1 Then
                    ' Decreases (d2 to d5) are written negated and increases (i3, i5) as stored,
                    ' so a column sum nets them.
                    NewAddArr(-Val(_anxData.Tables(0).Rows(IndNo8).Item("d2").ToString))
                    NewAddArr(Val(_anxData.Tables(0).Rows(IndNo8).Item("i3").ToString))
                    NewAddArr(-Val(_anxData.Tables(0).Rows(IndNo8).Item("d3").ToString))
                    NewAddArr(-Val(_anxData.Tables(0).Rows(IndNo8).Item("d4").ToString))
                    NewAddArr(Val(_anxData.Tables(0).Rows(IndNo8).Item("i5").ToString))
                    NewAddArr(-Val(_anxData.Tables(0).Rows(IndNo8).Item("d5").ToString))
                    NewAddArr(Val(_anxData.Tables(0).Rows(IndNo8).Item("STx").ToString))
                Else
                    ArrInd = ArrInd + 7
                End If

                '------------------ Purchase -------------------------
                If Not IndNo1 = -1 Then
                    ' Purchase figures mirror the sales layout. Values from the assesses row come
                    ' before and after the six anx3 purchase values.
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("p1").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("p9").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("p2").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("p3").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("p5").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("p6").ToString)
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("p7").ToString)
                    If Not IndNo7 = -1 Then
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("p1").ToString))
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("p2").ToString))
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("p3").ToString))
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("pintstate").ToString))
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("poutstate").ToString))
                        NewAddArr(Val(_anx3Data.Tables(0).Rows(IndNo7).Item("RRpurch").ToString))
                    Else
                        ArrInd = ArrInd + 6
                    End If
                    NewAddArr(_assessesDataSet.Tables(0).Rows(IndNo1).Item("p10").ToString)
                Else
                    ArrInd = ArrInd + 15
                End If

                '---------------------- Adjustments By Goods -----------------
                If Not IndNo3 = -1 Then
                    ' Here the owner row's own optn decides between the R/C totals and the
                    ' to7x/to8x columns. The comparison is against the number 1.
                    If _ownerDataSet.Tables(0).Rows(IndNo3).Item("optn") = 1 Then
                        NewAddArr("Incl. Tax")
                        NewAddArr(_ownerDataSet.Tables(0).Rows(IndNo3).Item("taxgood1").ToString)
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("Rtot1").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("Rtot4").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("Rtot12").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("RtotOth").ToString))
                        NewAddArr(_ownerDataSet.Tables(0).Rows(IndNo3).Item("capgood").ToString)
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("Ctot1").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("Ctot4").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("Ctot12").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("CtotOth").ToString))
                    Else
                        NewAddArr("Excl. Tax")
                        NewAddArr(_ownerDataSet.Tables(0).Rows(IndNo3).Item("taxgood1").ToString)
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("to71").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("to74").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("to712").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("toother7").ToString))
                        NewAddArr(_ownerDataSet.Tables(0).Rows(IndNo3).Item("capgood").ToString)
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("to81").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("to84").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("to812").ToString))
                        NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("toother8").ToString))
                    End If
                    NewAddArr(_ownerDataSet.Tables(0).Rows(IndNo3).Item("taxgood2").ToString)
                    ' Tax cells are written in the order capital, R, unregistered and purtx. The
                    ' sum below covers the same four amounts.
                    NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("CTotTx").ToString) + Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("CTotAddTx").ToString))
                    NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("RTotTx").ToString) + Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("RTotAddTx").ToString))
                    NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("UTotTx").ToString) + Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("UTotAddTx").ToString))
                    NewAddArr(Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("purtx").ToString))
                    _totalText2 = 0
                    ' Example: R 40, C 30, U 20 and purtx 10 give _totalText2 = 100.
                    _totalText2 = Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("RTotTx").ToString) + Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("RTotAddTx").ToString) + _
                          Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("CTotTx").ToString) + Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("CTotAddTx").ToString) + _
                          Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("UTotTx").ToString) + Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("UTotAddTx").ToString) + _
                          Val(_ownerDataSet.Tables(0).Rows(IndNo3).Item("purtx").ToString)
                    NewAddArr(_totalText2)
                Else
                    ArrInd = ArrInd + 17
                End If


                '------------------------ Adj to Purchase -------
                If Not IndNo8 = -1 Then
                    ' Purchase adjustments follow the sales rule: increases are kept positive and
                    ' decreases are negated.
                    NewAddArr(Val(_anxData.Tables(0).Rows(IndNo8).Item("i8").ToString))
                    NewAddArr(-Val(_anxData.Tables(0).Rows(IndNo8).Item("d8").ToString))
                    NewAddArr(Val(_anxData.Tables(0).Rows(IndNo8).Item("i9").ToString))
                    NewAddArr(-Val(_anxData.Tables(0).Rows(IndNo8).Item("d9").ToString))
                    NewAddArr(Val(_anxData.Tables(0).Rows(IndNo8).Item("PTx").ToString))
                Else
                    ArrInd = ArrInd + 5
                End If

                '---------------------- Annx-Addn --------------------------

                If Not IndNo4 = -1 Then
                    ' The first Annx-Addn cell joins c1 and stkcrdt. In a totals column the
                    ' matching row is taken from the April bank row instead of summed.
                    NewAddArr(Val(_bankDataSet.Tables(0).Rows(IndNo4).Item("c1").ToString) + Val(_bankDataSet.Tables(0).Rows(IndNo4).Item("stkcrdt").ToString))
                    NewAddArr(Val(_bankDataSet.Tables(0).Rows(IndNo4).Item("c2").ToString))
                    NewAddArr(_bankDataSet.Tables(0).Rows(IndNo4).Item("c3").ToString)
                    NewAddArr(_bankDataSet.Tables(0).Rows(IndNo4).Item("AdjAmt").ToString)
                    NewAddArr(_bankDataSet.Tables(0).Rows(IndNo4).Item("GrsAmt").ToString)
                    NewAddArr(_bankDataSet.Tables(0).Rows(IndNo4).Item("TotRed").ToString)
                    NewAddArr(_bankDataSet.Tables(0).Rows(IndNo4).Item("c4").ToString)
                    NewAddArr(_bankDataSet.Tables(0).Rows(IndNo4).Item("c5").ToString)
                    NewAddArr(_bankDataSet.Tables(0).Rows(IndNo4).Item("c6").ToString)
                    NewAddArr(_bankDataSet.Tables(0).Rows(IndNo4).Item("c7").ToString)
                    NewAddArr(_bankDataSet.Tables(0).Rows(IndNo4).Item("c8").ToString)
                    NewAddArr(_bankDataSet.Tables(0).Rows(IndNo4).Item("NetCrdt").ToString)
                Else
                    ArrInd = ArrInd + 12
                End If
                ' _totalText2 is reset here, so the purchase tax total above does not reach the
                ' tax-paid total.
                _totalText2 = 0
                '------------------------- D3-Tax --------------------------
                If Not IndNo5 = -1 Then
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("Val1").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("URDTx").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("TotTx").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("tot18").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("AdjAnnx").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("Remis41").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("val182").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("val2").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("val3").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("val4").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("val5").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("val6").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("ExcsClmRef").ToString)
                    NewAddArr(_accountDataSet.Tables(0).Rows(IndNo5).Item("val7").ToString)
                    ' val7 from the D3 row starts the tax-paid total. If there is no D3 row, it
                    ' stays 0.
                    _totalText2 = Val(_accountDataSet.Tables(0).Rows(IndNo5).Item("val7").ToString)
                Else
                    ArrInd = ArrInd + 14
                End If

                '----------------------------- Tax Paid -----------------------
                If Not IndNo6 = -1 Then
                    NewAddArr(_dataSet6.Tables(0).Rows(IndNo6).Item("val1").ToString)
                    NewAddArr(Val(_dataSet6.Tables(0).Rows(IndNo6).Item("val2").ToString))
                    NewAddArr(Val(_dataSet6.Tables(0).Rows(IndNo6).Item("val3").ToString))
                    NewAddArr(Val(_dataSet6.Tables(0).Rows(IndNo6).Item("total").ToString))
                    NewAddArr(Val(_dataSet6.Tables(0).Rows(IndNo6).Item("val24").ToString))
                    NewAddArr(_dataSet6.Tables(0).Rows(IndNo6).Item("challan").ToString)
                    NewAddArr(_dataSet6.Tables(0).Rows(IndNo6).Item("dateofpay").ToString)
                    NewAddArr(_dataSet6.Tables(0).Rows(IndNo6).Item("bnkamt").ToString)
                    ' val25 and val26 each add a pair of cells, with 0 in the slot of the other
                    ' value. Neither, one or both pairs may be written, depending on which values
                    ' are positive.
                    If Val(_dataSet6.Tables(0).Rows(IndNo6).Item("val25").ToString) > 0 Then
                        NewAddArr(Val(_dataSet6.Tables(0).Rows(IndNo6).Item("val25").ToString))
                        NewAddArr(0)
                    End If
                    If Val(_dataSet6.Tables(0).Rows(IndNo6).Item("val26").ToString) > 0 Then
                        NewAddArr(0)
                        NewAddArr(Val(_dataSet6.Tables(0).Rows(IndNo6).Item("val26").ToString))
                    End If
                    ' The last cell is val7 plus val26, added whether or not val26 is positive.
                    ' For example, val7 = 500 and val26 = 20 writes 520.
                    _totalText2 += Val(_dataSet6.Tables(0).Rows(IndNo6).Item("val26").ToString)
                    NewAddArr(_totalText2)
                Else
                    ' Without a tax-paid row, ArrInd moves forward past this section.
                    ArrInd = ArrInd + 9
                End If
            End If
        End If

    End Sub

End Class
