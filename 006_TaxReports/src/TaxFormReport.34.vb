' Builds a fixed-width printed statistics table from the financial year's Assesses database,
' counting dealer records by business status and filing mode. repstatus opens a fresh Jet
' connection and fills a DataSet with the whole assesses table. It then walks each row once,
' adding one to the total for the row's status and to one of four status-specific buckets chosen
' by the type and lumpsum columns. After the loop it writes one bordered row per status and then a
' bold grand-total row summed from the same counters. The report shares PSLines, count, countline
' and the bname strings with the rest of the partial class, so those are reset or overwritten
' before they are used.
Partial Public Class TaxFormReport

    '''''''''STATISTICS *******************************************


    Sub repstatus()
        ' With this handler, a statement that raises an error is skipped and execution resumes at
        ' the next one. A failed open, fill or conversion therefore does not stop the report, and
        ' the table is still printed with whatever counts were reached.
        On Error Resume Next

        ' There are eight totals, one per recognised status. The grid of counters below splits
        ' each total four ways by filing mode and lumpsum flag, so a counted row raises exactly
        ' one bucket alongside its total.
        Dim soleCount, partnerCount, privateCount, publicCount, hufCount, coopCount, assocCount, otherCount As Integer
        Dim soleRegMonthly, partnerRegMonthly, privateRegMonthly, publicRegMonthly, hufRegMonthly, coopRegMonthly, assocRegMonthly, otherRegMonthly As Integer
        Dim soleRegQuarterly, partnerRegQuarterly, privateRegQuarterly, publicRegQuarterly, hufRegQuarterly, coopRegQuarterly, assocRegQuarterly, otherRegQuarterly As Integer
        ' The lumpsum counters are not zeroed below, but as local Integers they start at zero on
        ' each call, just like the regular ones.
        Dim soleLumpMonthly, partnerLumpMonthly, privateLumpMonthly, publicLumpMonthly, hufLumpMonthly, coopLumpMonthly, assocLumpMonthly, otherLumpMonthly As Integer
        Dim soleLumpQuarterly, partnerLumpQuarterly, privateLumpQuarterly, publicLumpQuarterly, hufLumpQuarterly, coopLumpQuarterly, assocLumpQuarterly, otherLumpQuarterly As Integer
        Dim status, filingType As String
        Dim lumpsum As Integer

        ' Output state kept at class level is reset here, so this report starts its own line count
        ' instead of continuing a previous report's.
        PSLines = 0
        count = 1
        countline = 0
        Call InitializeReport()

        ' Zeroing the totals and the regular buckets matches the default value a new local Integer
        ' already has.
        soleCount = 0
        partnerCount = 0
        privateCount = 0
        publicCount = 0
        hufCount = 0
        coopCount = 0
        assocCount = 0
        otherCount = 0
        soleRegMonthly = 0
        partnerRegMonthly = 0
        privateRegMonthly = 0
        publicRegMonthly = 0
        hufRegMonthly = 0
        coopRegMonthly = 0
        assocRegMonthly = 0
        otherRegMonthly = 0
        soleRegQuarterly = 0
        partnerRegQuarterly = 0
        privateRegQuarterly = 0
        publicRegQuarterly = 0
        hufRegQuarterly = 0
        coopRegQuarterly = 0
        assocRegQuarterly = 0
        otherRegQuarterly = 0


        ' Any earlier connection is released before new connection, command, adapter, DataSet and
        ' BindingSource objects are created, so rows from a previous report cannot remain in this
        ' DataSet.
        Call closeconnection()
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _connection.Close()
        ' The database file is chosen per financial year: for data directory D and year Y the path
        ' is D\Data\Y\Assesses.mdb, opened through the Jet 4.0 OLE DB provider.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0" & _
        ";Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        ' Every column and every row is selected with no filter. Classification happens in code,
        ' so each row's status, type and lumpsum alone decide where it is counted.
        cmd.CommandText = "select * from assesses"
        cmd.ExecuteNonQuery()
        ' The same command becomes the adapter's select command, so Fill runs the query again to
        ' load the rows.
        _dataAdapter.SelectCommand = cmd

        ' Fill loads the whole table into a DataSet table named assesses. Because the DataSet is
        ' new and filled once, Tables(0) in the loop is this same table, and the BindingSource
        ' count equals its row count.
        _dataAdapter.Fill(_dataSet, "assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses"
        ' Header lines from addtoplines are written before the title and column heads, so the
        ' statistics table follows them.
        Call addtoplines(PSTop, str, PSLines, pstopm)
        addline(" ")
        addline(" ")

        addline(Space(34) & BoldOn & UnderlineOn & _
        "DEALER" & UnderlineOff & BoldOff)

        addline(DoubleWidthOn & Space(13) & BoldOn & UnderlineOn & _
        "STATICSTICS" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")
        addline("-".PadRight(78, "-"c))

        ' These header widths fix the padding used in every data row: 23 characters for the status
        ' label, 12 for the count, 21 for the regular pair and 18 for the lumpsum pair, each
        ' between vertical bars.
        addline(BoldOn & "|                       |            |      REGULAR        |     LUMPSUM      |")
        addline(BoldOn & "|                       |    No.     |     ____|_____      |    ____|____     |")
        addline(BoldOn & "|Dealer                 |    of      |    |          |     |   |         |    |")
        addline(BoldOn & "|Status                 |   Dealer   |  Monthly  Quarterly | Monthly Quarterly|" & BoldOff)
        addline("|-----------------------+------------+---------------------+------------------|")

        ' One pass covers all rows. With an empty table the body never runs, and every figure in
        ' the printed table is 0.
        For _rowIndex = 0 To _bindingSource.Count - 1


            ' Each field is read by name from the current row and converted with CStr or CInt
            ' before the comparisons below.
            status = CStr(_dataSet.Tables(0).Rows(_rowIndex).Item("status"))
            filingType = CStr(_dataSet.Tables(0).Rows(_rowIndex).Item("type"))
            ' Only zero counts as regular. Any non-zero lumpsum value, positive or negative, puts
            ' the row in a lumpsum bucket.
            lumpsum = CInt(_dataSet.Tables(0).Rows(_rowIndex).Item("lumpsum"))

            ' Status must equal one of eight literal strings. A row whose status matches none of
            ' them falls through every branch and is counted nowhere, not even in the grand total.
            If status = "Sole Proprietorship" Then
                soleCount = soleCount + 1
                ' Any type other than Monthly, including a blank or a different spelling, is
                ' counted as quarterly. Example: status Sole Proprietorship, type Quarterly and
                ' lumpsum 1 raise soleCount and soleLumpQuarterly by one each.
                If filingType = "Monthly" Then

                    If lumpsum = 0 Then
                        soleRegMonthly = soleRegMonthly + 1
                    Else
                        soleLumpMonthly = soleLumpMonthly + 1
                    End If

                Else
                    If lumpsum = 0 Then
                        soleRegQuarterly = soleRegQuarterly + 1
                    Else
                        soleLumpQuarterly = soleLumpQuarterly + 1
                    End If

                End If

            ElseIf status = "Partnership" Then
                ' The same two-level split repeats for every status below: Monthly against
                ' everything else, then lumpsum zero against non-zero.
                partnerCount = partnerCount + 1
                If filingType = "Monthly" Then
                    If lumpsum = 0 Then
                        partnerRegMonthly = partnerRegMonthly + 1
                    Else
                        partnerLumpMonthly = partnerLumpMonthly + 1
                    End If
                Else
                    If lumpsum = 0 Then
                        partnerRegQuarterly = partnerRegQuarterly + 1
                    Else
                        partnerLumpQuarterly = partnerLumpQuarterly + 1
                    End If

                End If


            ElseIf status = "Private Ltd Co." Then

                privateCount = privateCount + 1
                If filingType = "Monthly" Then

                    If lumpsum = 0 Then
                        privateRegMonthly = privateRegMonthly + 1
                    Else
                        privateLumpMonthly = privateLumpMonthly + 1
                    End If


                Else
                    If lumpsum = 0 Then
                        privateRegQuarterly = privateRegQuarterly + 1
                    Else
                        privateLumpQuarterly = privateLumpQuarterly + 1
                    End If

                End If


            ElseIf status = "Public Ltd Co." Then
                publicCount = publicCount + 1
                If filingType = "Monthly" Then

                    If lumpsum = 0 Then
                        publicRegMonthly = publicRegMonthly + 1
                    Else
                        publicLumpMonthly = publicLumpMonthly + 1
                    End If


                Else
                    If lumpsum = 0 Then
                        publicRegQuarterly = publicRegQuarterly + 1
                    Else
                        publicLumpQuarterly = publicLumpQuarterly + 1
                    End If

                End If

            ElseIf status = "HUF" Then
                hufCount = hufCount + 1
                If filingType = "Monthly" Then

                    If lumpsum = 0 Then
                        hufRegMonthly = hufRegMonthly + 1
                    Else
                        hufLumpMonthly = hufLumpMonthly + 1
                    End If


                Else
                    If lumpsum = 0 Then
                        hufRegQuarterly = hufRegQuarterly + 1
                    Else
                        hufLumpQuarterly = hufLumpQuarterly + 1
                    End If

                End If

            ElseIf status = "Co-op Society" Then
                coopCount = coopCount + 1
                If filingType = "Monthly" Then

                    If lumpsum = 0 Then
                        coopRegMonthly = coopRegMonthly + 1
                    Else
                        coopLumpMonthly = coopLumpMonthly + 1
                    End If


                Else
                    If lumpsum = 0 Then
                        coopRegQuarterly = coopRegQuarterly + 1
                    Else
                        coopLumpQuarterly = coopLumpQuarterly + 1
                    End If

                End If

            ElseIf status = "Association" Then
                assocCount = assocCount + 1
                If filingType = "Monthly" Then

                    If lumpsum = 0 Then
                        assocRegMonthly = assocRegMonthly + 1
                    Else
                        assocLumpMonthly = assocLumpMonthly + 1
                    End If


                Else
                    If lumpsum = 0 Then
                        assocRegQuarterly = assocRegQuarterly + 1
                    Else
                        assocLumpQuarterly = assocLumpQuarterly + 1
                    End If

                End If
            ElseIf status = "Other" Then

                ' Other is matched only as that exact text; it does not catch statuses that are
                ' unrecognised.
                otherCount = otherCount + 1
                If filingType = "Monthly" Then

                    If lumpsum = 0 Then
                        otherRegMonthly = otherRegMonthly + 1
                    Else
                        otherLumpMonthly = otherLumpMonthly + 1
                    End If


                Else
                    If lumpsum = 0 Then
                        otherRegQuarterly = otherRegQuarterly + 1
                    Else
                        otherLumpQuarterly = otherLumpQuarterly + 1
                    End If

                End If
            End If
        Next _rowIndex

        ' Each status block prints a spacer row, the data row and another spacer, with a divider
        ' line between blocks; only the data row carries counts.
        addline("|                       |            |                     |                  |")
        bname = CStr(soleCount)
        ' PadLeft right-aligns each number in its field without truncating, so a value with more
        ' digits than the field widens the row and shifts the bars to its right. Example: 1234 in
        ' the three-wide count field takes four characters.
        bname = bname.PadLeft(3)
        bname1 = CStr(soleRegMonthly)
        ' The field widths plus the fixed text around them rebuild each header column: 6 + 9 + 6
        ' trailing spaces = 21 for the regular pair, and 5 + 9 + 4 = 18 for the lumpsum pair.
        bname1 = bname1.PadLeft(6)
        bname2 = CStr(soleRegQuarterly)
        bname2 = bname2.PadLeft(9)
        bname3 = CStr(soleLumpMonthly)
        bname3 = bname3.PadLeft(5)
        bname4 = CStr(soleLumpQuarterly)
        bname4 = bname4.PadLeft(9)
        ' The count column is three spaces, the three-wide number and six spaces, 12 in all.
        ' Example: 7 dealers, 4 regular monthly and 3 lumpsum quarterly give "|     4        0
        ' |    0        3    |" in the right-hand columns.
        addline("|SOLE PROPRIETORSHIP    |   " & bname & "      |" & bname1 & bname2 & "      |" & _
        bname3 & bname4 & "    |")

        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = CStr(partnerCount)
        bname = bname.PadLeft(3)
        bname1 = CStr(partnerRegMonthly)
        bname1 = bname1.PadLeft(6)
        bname2 = CStr(partnerRegQuarterly)
        bname2 = bname2.PadLeft(9)
        bname3 = CStr(partnerLumpMonthly)
        bname3 = bname3.PadLeft(5)
        bname4 = CStr(partnerLumpQuarterly)
        bname4 = bname4.PadLeft(9)


        ' bname through bname4 are not declared in this method, so they are shared strings reused
        ' for every status row. Each is overwritten before its row is built and still holds the
        ' last row's text afterwards.
        addline("|PARTNERSHIP            |   " & bname & "      |" & bname1 & bname2 & "      |" & _
        bname3 & bname4 & "    |")

        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = CStr(privateCount)
        bname = bname.PadLeft(3)
        bname1 = CStr(privateRegMonthly)
        bname1 = bname1.PadLeft(6)
        bname2 = CStr(privateRegQuarterly)
        bname2 = bname2.PadLeft(9)
        bname3 = CStr(privateLumpMonthly)
        bname3 = bname3.PadLeft(5)
        bname4 = CStr(privateLumpQuarterly)
        bname4 = bname4.PadLeft(9)
        addline("|PRIVATE LTD. CO.       |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & _
        bname4 & "    |")

        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = CStr(publicCount)
        bname = bname.PadLeft(3)
        bname1 = CStr(publicRegMonthly)
        bname1 = bname1.PadLeft(6)
        bname2 = CStr(publicRegQuarterly)
        bname2 = bname2.PadLeft(9)
        bname3 = CStr(publicLumpMonthly)
        bname3 = bname3.PadLeft(5)
        bname4 = CStr(publicLumpQuarterly)
        bname4 = bname4.PadLeft(9)
        addline("|PUBLIC LTD. CO.        |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & _
        bname4 & "    |")

        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = CStr(hufCount)
        bname = bname.PadLeft(3)
        bname1 = CStr(hufRegMonthly)
        bname1 = bname1.PadLeft(6)
        bname2 = CStr(hufRegQuarterly)
        bname2 = bname2.PadLeft(9)
        bname3 = CStr(hufLumpMonthly)
        bname3 = bname3.PadLeft(5)
        bname4 = CStr(hufLumpQuarterly)
        bname4 = bname4.PadLeft(9)
        addline("|HUF                    |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & _
        bname4 & "    |")

        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = CStr(coopCount)
        bname = bname.PadLeft(3)
        bname1 = CStr(coopRegMonthly)
        bname1 = bname1.PadLeft(6)
        bname2 = CStr(coopRegQuarterly)
        bname2 = bname2.PadLeft(9)
        bname3 = CStr(coopLumpMonthly)
        bname3 = bname3.PadLeft(5)
        bname4 = CStr(coopLumpQuarterly)
        bname4 = bname4.PadLeft(9)
        addline("|CO-OP SOCIETY          |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & _
        bname4 & "    |")

        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = CStr(assocCount)
        bname = bname.PadLeft(3)
        bname1 = CStr(assocRegMonthly)
        bname1 = bname1.PadLeft(6)
        bname2 = CStr(assocRegQuarterly)
        bname2 = bname2.PadLeft(9)
        bname3 = CStr(assocLumpMonthly)
        bname3 = bname3.PadLeft(5)
        bname4 = CStr(assocLumpQuarterly)
        bname4 = bname4.PadLeft(9)
        addline("|ASSOCIATION            |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & _
        bname4 & "    |")

        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = CStr(otherCount)
        bname = bname.PadLeft(3)
        bname1 = CStr(otherRegMonthly)
        bname1 = bname1.PadLeft(6)
        bname2 = CStr(otherRegQuarterly)
        bname2 = bname2.PadLeft(9)
        bname3 = CStr(otherLumpMonthly)
        bname3 = bname3.PadLeft(5)
        bname4 = CStr(otherLumpQuarterly)
        bname4 = bname4.PadLeft(9)
        addline("|OTHER                  |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & _
        bname4 & "    |")

        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        ' The grand totals are recomputed by adding the eight per-status counters, so they cover
        ' only rows whose status matched a branch. The count total equals the sum of the four
        ' bucket totals.
        bname = CStr(soleCount + partnerCount + privateCount + publicCount + hufCount + coopCount + assocCount + otherCount)
        ' Padding is applied to the digits before the bold codes are wrapped around them, so each
        ' number keeps the same field width as in the rows above.
        bname = BoldOn & bname.PadLeft(3) & BoldOff
        bname1 = CStr(soleRegMonthly + partnerRegMonthly + privateRegMonthly + publicRegMonthly + hufRegMonthly + coopRegMonthly + assocRegMonthly + otherRegMonthly)
        bname1 = BoldOn & bname1.PadLeft(6) & BoldOff
        bname2 = CStr(soleRegQuarterly + partnerRegQuarterly + privateRegQuarterly + publicRegQuarterly + hufRegQuarterly + coopRegQuarterly + assocRegQuarterly + otherRegQuarterly)
        bname2 = BoldOn & bname2.PadLeft(9) & BoldOff
        bname3 = CStr(soleLumpMonthly + partnerLumpMonthly + privateLumpMonthly + publicLumpMonthly + hufLumpMonthly + coopLumpMonthly + assocLumpMonthly + otherLumpMonthly)
        bname3 = BoldOn & bname3.PadLeft(5) & BoldOff
        bname4 = CStr(soleLumpQuarterly + partnerLumpQuarterly + privateLumpQuarterly + publicLumpQuarterly + hufLumpQuarterly + coopLumpQuarterly + assocLumpQuarterly + otherLumpQuarterly)
        bname4 = BoldOn & bname4.PadLeft(9) & BoldOff
        ' The total row leaves the status label column blank; its figures line up under the
        ' columns of the status rows.
        addline("|                       |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & _
        bname4 & "    |")

        addline("|                       |            |                     |                  |")
        ' A closing rule as wide as the 78-character table ends the report.
        addline("-".PadRight(78, "-"c))
    End Sub

End Class
