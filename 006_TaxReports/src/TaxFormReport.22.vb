' Builds the turnover breakup section of a report from the transaction rows whose percid matches
' PercFlg. It walks TransactionSource from the first row to the last and sorts each row by its
' enttype into one of six jagged arrays (Perc1 to Perc6), counted by Cnt1 to Cnt6. Each stored
' entry is a seven-slot string array: goodid, commodity comprn, value, rate, tax, and value plus
' tax. The tax column and the value adjustment depend on Typ and on an optn flag looked up by the
' row's fdate. Groups 1 to 4 are then printed under bold headings through Rep201Comm, followed by
' a bolded TOTAL line built from TotVal and TotalTaxAmount and a dashed rule.
Partial Public Class TaxFormReport
    Public Sub Rep201Sel(ByVal Typ As Integer, ByVal PercFlg As Integer)
        ' Any runtime error skips to the next statement, so a failed lookup or conversion leaves
        ' that one assignment undone and the loop carries on.
        On Error Resume Next
        ' Both totals start from zero on every call; the TOTAL line at the end prints whatever
        ' they hold by then.
        TotVal = 0
        TotalTaxAmount = 0
        ' Setting each group array to Nothing and its count to 0 lets the ReDim Preserve below
        ' grow it from a single slot, so output never mixes in rows from an earlier call.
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
        ' V holds the amount tested for zero in groups 1 to 4; rows with a zero amount are not
        ' listed.
        Dim V As Object
        ' The binding source must start at its first row, because the loop reads rows through
        ' Position and steps with MoveNext, not through the loop counter.
        TransactionSource.MoveFirst()
        ' The counter only fixes the number of iterations. Each row is read at
        ' TransactionSource.Position, which assumes the binding's position matches the row index
        ' of Tables(0).
        For _rowIndex = 0 To TransactionSource.Count - 1
            ' Rows whose percid differs from PercFlg are skipped but still advanced past by the
            ' MoveNext at the loop's end.
            If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("percid") = PercFlg Then
                V = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                ' For Typ 8 the zero test uses val2 instead of val, matching slot 2, which Typ 8
                ' also fills from val2.
                If Typ = 8 Then
                    V = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val2")
                End If
                ' enttype picks the group. Values 1 to 4 get the Typ-dependent tax and optn
                ' adjustment, 5 and 6 take taxamt directly, and any other value is ignored.
                Select Case TransactionData.Tables(0).Rows(TransactionSource.Position).Item("enttype")
                    Case 1
                        If V <> 0 Then
                            ' A fresh seven-element array per entry, indices 0 to 6; slot 6 is not
                            ' filled here.
                            Dim bind(6) As String
                            ' Grows Perc1 by one slot while keeping earlier entries, so Cnt1 is
                            ' both the new index and, after the increment below, the entry count.
                            ReDim Preserve Perc1(Cnt1)
                            Perc1(Cnt1) = bind
                            Perc1(Cnt1)(0) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("goodid")
                            ' The commodity name is looked up by goodid. If no match is found
                            ' (-1), slot 1 stays Nothing.
                            comfind = CommoditySource.Find("comid", Perc1(Cnt1)(0))
                            If Not comfind = -1 Then
                                Perc1(Cnt1)(1) = CommodityData.Tables(0).Rows(comfind).Item("comprn")
                            End If
                            Perc1(Cnt1)(2) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                            Perc1(Cnt1)(3) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rate")
                            ' Slot 4, the tax column, depends on Typ: 1 gives taxamt, 7 gives
                            ' ctax, 8 gives rdtax (with slot 2 replaced by val2), and 9 gives
                            ' txcrdt or taxamt. Any other Typ leaves slot 4 unset.
                            If Typ = 1 Then
                                Perc1(Cnt1)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                            Else
                                If Typ = 7 Then
                                    Perc1(Cnt1)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("ctax")
                                Else
                                    If Typ = 8 Then
                                        Perc1(Cnt1)(2) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val2")
                                        Perc1(Cnt1)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rdtax")
                                    Else
                                        If Typ = 9 Then
                                            ' For Typ 9, a txperc below 100 takes txcrdt and 100
                                            ' or more takes taxamt; for example, txperc 50 selects
                                            ' txcrdt.
                                            If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("txperc") < 100 Then
                                                Perc1(Cnt1)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("txcrdt")
                                            Else
                                                Perc1(Cnt1)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                            ' The optn flag is matched on fromdat = the row's fdate. Typ 1
                            ' searches the _assess binding and data set; every other Typ searches
                            ' the _owner ones.
                            If Typ <> 1 Then
                                OptionRow = _ownerBinding.Find("fromdat", TransactionData.Tables(0).Rows(TransactionSource.Position).Item("fdate"))
                                ' OptionValue is set only when a match is found. On -1 it keeps
                                ' the value left by the previous entry or call, which then drives
                                ' the adjustment below.
                                If Not OptionRow = -1 Then
                                    OptionValue = 0
                                    OptionValue = _ownerDataSet.Tables(0).Rows(OptionRow).Item("optn")
                                End If
                            Else
                                OptionRow = _assessBindingSource.Find("fromdat", TransactionData.Tables(0).Rows(TransactionSource.Position).Item("fdate"))
                                If Not OptionRow = -1 Then
                                    OptionValue = 0
                                    OptionValue = _assessDataSet.Tables(0).Rows(OptionRow).Item("optn")
                                End If
                            End If
                            ' With a non-zero optn, tax is taken back out of the value: val 1000
                            ' and tax 40 make slot 2 equal 960.
                            If Not OptionValue = 0 Then
                                Perc1(Cnt1)(2) = Val(Perc1(Cnt1)(2).ToString) - Val(Perc1(Cnt1)(4).ToString)
                            End If
                            ' Slot 5 is value plus tax. In the example above it is 960 + 40 = 1000
                            ' with optn set, or 1000 + 40 = 1040 without it. If slot 4 was left
                            ' unset, its ToString call raises an error that is skipped, and slot 5
                            ' stays empty.
                            Perc1(Cnt1)(5) = Val(Perc1(Cnt1)(2).ToString) + Val(Perc1(Cnt1)(4).ToString)
                            Cnt1 = Cnt1 + 1
                        End If
                    ' Group 2 repeats group 1's logic step for step, writing to Perc2 and Cnt2.
                    Case 2
                        If V <> 0 Then
                            Dim bind(6) As String
                            ' Perc2 grows one entry at a time, like Perc1.
                            ReDim Preserve Perc2(Cnt2)
                            Perc2(Cnt2) = bind
                            Perc2(Cnt2)(0) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("goodid")
                            comfind = CommoditySource.Find("comid", Perc2(Cnt2)(0))
                            If Not comfind = -1 Then
                                Perc2(Cnt2)(1) = CommodityData.Tables(0).Rows(comfind).Item("comprn")
                            End If
                            Perc2(Cnt2)(2) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                            Perc2(Cnt2)(3) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rate")
                            If Typ = 1 Then
                                Perc2(Cnt2)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                            Else
                                If Typ = 7 Then
                                    Perc2(Cnt2)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("ctax")
                                Else
                                    If Typ = 8 Then
                                        Perc2(Cnt2)(2) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val2")
                                        Perc2(Cnt2)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rdtax")
                                    Else
                                        If Typ = 9 Then
                                            If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("txperc") < 100 Then
                                                Perc2(Cnt2)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("txcrdt")
                                            Else
                                                Perc2(Cnt2)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                                            End If

                                        End If
                                    End If
                                End If
                            End If
                            ' The same optn lookup as group 1; OptionValue is shared across all
                            ' groups and rows.
                            If Typ <> 1 Then
                                OptionRow = _ownerBinding.Find("fromdat", TransactionData.Tables(0).Rows(TransactionSource.Position).Item("fdate"))
                                If Not OptionRow = -1 Then
                                    OptionValue = 0
                                    OptionValue = _ownerDataSet.Tables(0).Rows(OptionRow).Item("optn")
                                End If
                            Else
                                OptionRow = _assessBindingSource.Find("fromdat", TransactionData.Tables(0).Rows(TransactionSource.Position).Item("fdate"))
                                If Not OptionRow = -1 Then
                                    OptionValue = 0
                                    OptionValue = _assessDataSet.Tables(0).Rows(OptionRow).Item("optn")
                                End If
                            End If
                            If Not OptionValue = 0 Then
                                Perc2(Cnt2)(2) = Val(Perc2(Cnt2)(2).ToString) - Val(Perc2(Cnt2)(4).ToString)
                            End If
                            Perc2(Cnt2)(5) = Val(Perc2(Cnt2)(2).ToString) + Val(Perc2(Cnt2)(4).ToString)
                            Cnt2 = Cnt2 + 1
                        End If
                    ' Group 3 repeats group 1's logic into Perc3 and Cnt3.
                    Case 3
                        If V <> 0 Then
                            Dim bind(6) As String
                            ReDim Preserve Perc3(Cnt3)
                            Perc3(Cnt3) = bind
                            Perc3(Cnt3)(0) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("goodid")
                            comfind = CommoditySource.Find("comid", Perc3(Cnt3)(0))
                            If Not comfind = -1 Then
                                Perc3(Cnt3)(1) = CommodityData.Tables(0).Rows(comfind).Item("comprn")
                            End If
                            Perc3(Cnt3)(2) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                            Perc3(Cnt3)(3) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rate")
                            If Typ = 1 Then
                                Perc3(Cnt3)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                            Else
                                If Typ = 7 Then
                                    Perc3(Cnt3)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("ctax")
                                Else
                                    If Typ = 8 Then
                                        Perc3(Cnt3)(2) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val2")
                                        Perc3(Cnt3)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rdtax")
                                    Else
                                        If Typ = 9 Then
                                            If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("txperc") < 100 Then
                                                Perc3(Cnt3)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("txcrdt")
                                            Else
                                                Perc3(Cnt3)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                            ' OptionValue carries over from any earlier row when no fromdat match
                            ' is found here.
                            If Typ <> 1 Then
                                OptionRow = _ownerBinding.Find("fromdat", TransactionData.Tables(0).Rows(TransactionSource.Position).Item("fdate"))
                                If Not OptionRow = -1 Then
                                    OptionValue = 0
                                    OptionValue = _ownerDataSet.Tables(0).Rows(OptionRow).Item("optn")
                                End If
                            Else
                                OptionRow = _assessBindingSource.Find("fromdat", TransactionData.Tables(0).Rows(TransactionSource.Position).Item("fdate"))
                                If Not OptionRow = -1 Then
                                    OptionValue = 0
                                    OptionValue = _assessDataSet.Tables(0).Rows(OptionRow).Item("optn")
                                End If
                            End If
                            If Not OptionValue = 0 Then
                                Perc3(Cnt3)(2) = Val(Perc3(Cnt3)(2).ToString) - Val(Perc3(Cnt3)(4).ToString)
                            End If
                            Perc3(Cnt3)(5) = Val(Perc3(Cnt3)(2).ToString) + Val(Perc3(Cnt3)(4).ToString)
                            Cnt3 = Cnt3 + 1
                        End If
                    ' Group 4 repeats group 1's logic into Perc4 and Cnt4.
                    Case 4
                        If V <> 0 Then
                            Dim bind(6) As String
                            ReDim Preserve Perc4(Cnt4)
                            Perc4(Cnt4) = bind
                            Perc4(Cnt4)(0) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("goodid")
                            comfind = CommoditySource.Find("comid", Perc4(Cnt4)(0))
                            If Not comfind = -1 Then
                                Perc4(Cnt4)(1) = CommodityData.Tables(0).Rows(comfind).Item("comprn")
                            End If
                            Perc4(Cnt4)(2) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                            Perc4(Cnt4)(3) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rate")
                            If Typ = 1 Then
                                Perc4(Cnt4)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                            Else
                                If Typ = 7 Then
                                    Perc4(Cnt4)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("ctax")
                                Else
                                    If Typ = 8 Then
                                        Perc4(Cnt4)(2) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val2")
                                        Perc4(Cnt4)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rdtax")
                                    Else
                                        If Typ = 9 Then
                                            If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("txperc") < 100 Then
                                                Perc4(Cnt4)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("txcrdt")
                                            Else
                                                Perc4(Cnt4)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")

                                            End If
                                        End If
                                    End If
                                End If
                            End If
                            ' The binding choice depends only on Typ, the same as in the groups
                            ' above.
                            If Typ <> 1 Then
                                OptionRow = _ownerBinding.Find("fromdat", TransactionData.Tables(0).Rows(TransactionSource.Position).Item("fdate"))
                                If Not OptionRow = -1 Then
                                    OptionValue = 0
                                    OptionValue = _ownerDataSet.Tables(0).Rows(OptionRow).Item("optn")
                                End If
                            Else
                                OptionRow = _assessBindingSource.Find("fromdat", TransactionData.Tables(0).Rows(TransactionSource.Position).Item("fdate"))
                                If Not OptionRow = -1 Then
                                    OptionValue = 0
                                    OptionValue = _assessDataSet.Tables(0).Rows(OptionRow).Item("optn")
                                End If
                            End If
                            If Not OptionValue = 0 Then
                                Perc4(Cnt4)(2) = Val(Perc4(Cnt4)(2).ToString) - Val(Perc4(Cnt4)(4).ToString)
                            End If
                            Perc4(Cnt4)(5) = Val(Perc4(Cnt4)(2).ToString) + Val(Perc4(Cnt4)(4).ToString)
                            Cnt4 = Cnt4 + 1
                        End If
                    ' Group 5 tests val directly, even for Typ 8, and always takes taxamt as the
                    ' tax, with no optn lookup.
                    Case 5
                        If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val") <> 0 Then
                            Dim bind(6) As String
                            ReDim Preserve Perc5(Cnt5)
                            Perc5(Cnt5) = bind
                            Perc5(Cnt5)(0) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("goodid")
                            comfind = CommoditySource.Find("comid", Perc5(Cnt5)(0))
                            If Not comfind = -1 Then
                                Perc5(Cnt5)(1) = CommodityData.Tables(0).Rows(comfind).Item("comprn")
                            End If
                            Perc5(Cnt5)(2) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                            Perc5(Cnt5)(3) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rate")
                            Perc5(Cnt5)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                            ' Slot 5 here is always the raw val plus taxamt; for example, 500 + 20
                            ' gives 520.
                            Perc5(Cnt5)(5) = Val(Perc5(Cnt5)(2).ToString) + Val(Perc5(Cnt5)(4).ToString)
                            Cnt5 = Cnt5 + 1
                        End If
                    ' Group 6 is filled exactly like group 5, into Perc6 and Cnt6.
                    Case 6
                        If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val") <> 0 Then
                            Dim bind(6) As String
                            ReDim Preserve Perc6(Cnt6)
                            Perc6(Cnt6) = bind
                            Perc6(Cnt6)(0) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("goodid")
                            comfind = CommoditySource.Find("comid", Perc6(Cnt6)(0))
                            If Not comfind = -1 Then
                                Perc6(Cnt6)(1) = CommodityData.Tables(0).Rows(comfind).Item("comprn")
                            End If
                            Perc6(Cnt6)(2) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                            Perc6(Cnt6)(3) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rate")
                            Perc6(Cnt6)(4) = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                            ' Slot 5 is the plain sum of slots 2 and 4, with no optn adjustment.
                            Perc6(Cnt6)(5) = Val(Perc6(Cnt6)(2).ToString) + Val(Perc6(Cnt6)(4).ToString)
                            Cnt6 = Cnt6 + 1
                        End If
                End Select
            End If
            ' Advancing here, outside the percid test, keeps the position in step with the loop
            ' counter for skipped rows too.
            TransactionSource.MoveNext()
        Next
        ' Only non-empty groups get a bold heading and a call to Rep201Comm, which receives that
        ' group's array of entries.
        If Cnt1 > 0 Then
            addline(BoldOn & "Turnover breakup rate of 1 %" & BoldOff)
            Rep201Comm(Perc1)
        End If
        If Cnt2 > 0 Then
            ' A blank line separates this section from an earlier one, and only when an earlier
            ' group was printed.
            If Cnt1 > 0 Then
                addline(" ")
            End If
            addline(BoldOn & "Turnover breakup rate of 4 %" & BoldOff)
            Rep201Comm(Perc2)
        End If
        If Cnt3 > 0 Then

            ' Any printed earlier group (1 or 2) triggers the separating blank line.
            If Cnt1 > 0 Or Cnt2 > 0 Then
                addline(" ")
            End If
            addline(BoldOn & "Turnover breakup rate of 12.5 %" & BoldOff)
            Rep201Comm(Perc3)
        End If
        If Cnt4 > 0 Then

            ' Group 4 checks all three earlier counts before adding its spacer.
            If Cnt1 > 0 Or Cnt2 > 0 Or Cnt3 > 0 Then
                addline(" ")
            End If
            addline(BoldOn & "Turnover breakup rate of Other %" & BoldOff)
            Rep201Comm(Perc4)
        End If
        ' The shared formatting variables are reset before the TOTAL line is composed.
        bname = 0 : bname1 = 0 : bname2 = 0 : count = 0
        ' bname takes the total value and bname1 the total tax, as held after the groups were
        ' printed.
        bname = TotVal : bname1 = TotalTaxAmount
        ' The value is right-aligned in 12 characters and the tax in 11, each wrapped in the bold
        ' markers.
        bname = BoldOn & bname.PadLeft(12) & BoldOff
        bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
        ' bname2 is the sum of what Val reads from the two formatted strings, right-aligned in 12
        ' characters for the last column.
        bname2 = Val(bname) + Val(bname1)
        bname2 = bname2.PadLeft(12)
        ' The label is padded with spaces and Space(6) sits between value and tax, so the totals
        ' line up under the columns printed above.
        addline(BoldOn & "TOTAL                                " & BoldOff & bname & Space(6) & bname1 & bname2)
        ' A 78-character dashed rule closes the section.
        addline("-".PadRight(78, "-"))
    End Sub
End Class
