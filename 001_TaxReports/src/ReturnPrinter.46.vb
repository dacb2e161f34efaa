' Builds address labels for a batch of assessees and queues them as printer lines, several labels
' side by side. AddPrint first walks the RecPr folder names in ArrDel. For each one it opens that
' folder's Assesses_master.mdb for the current FinancialYear under StrDataDir and copies the first
' row of Assesses_Master into eight text cells of the shared ArrPrnt array. It then writes a top
' block through addtoplines. Next it lays the array across the page in two, three, four or five
' columns chosen by ComprTyp, sending each text line through addline and breaking pages with
' putpagebreak. Each call resets PSLines, count and countline first.
Imports System.Data.OleDb

Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Reads and formats in two passes because each printed row needs the same field from two to
    ''' five records at once, so all records are loaded before any line is written. On Error Resume
    ''' Next covers the whole method: a statement that throws, such as reading Rows(0) from an empty
    ''' table or comparing a DBNull field with "", is passed over and the method carries on with the
    ''' next statement.
    ''' </summary>
    Public Sub AddPrint()
        On Error Resume Next
        ' Counters shared with the line-building helpers; countline is compared with 61 below to
        ' place page breaks, so it is zeroed here before any line is added.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        Dim ff_d As String
        Dim k As Integer
        Dim m As Integer = 0
        ' ReDim sizes rows 0 to RecPr, one more than the records loaded, with eight cells per row
        ' for the eight label lines. The spare last row stays Nothing and Mid turns Nothing into
        ' an empty string, so when the record count is not a multiple of the column count the slot
        ' just past the data prints as a blank label.
        ReDim ArrPrnt(RecPr, 7)
        ' Each pass builds fresh ADO.NET objects for one folder name from ArrDel and disposes the
        ' command, adapter, dataset and binding source at the end; m advances in step with k, so
        ' record k lands in row k.
        For k = 0 To RecPr - 1
            _connection = New OleDb.OleDbConnection
            cmd = New OleDb.OleDbCommand
            _adapter = New OleDb.OleDbDataAdapter
            _dataSet = New DataSet
            _bindingSource = New BindingSource
            ff_d = ArrDel(k)
            _connection.Close()
            ' The path is StrDataDir\Data\<FinancialYear>\<folder>\Assesses_master.mdb, opened
            ' through the Jet OLE DB provider; only the first row of the filled table is read
            ' below.
            _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir & "\Data\" & FinancialYear & "\" & ff_d & "\Assesses_master.mdb"
            _connection.Open()
            cmd = New OleDb.OleDbCommand
            cmd.Connection = _connection
            cmd.CommandText = "select * from Assesses_Master"
            cmd.ExecuteNonQuery()
            _adapter.SelectCommand = cmd
            _adapter.Fill(_dataSet, "Assesses_Master")
            _bindingSource.DataSource = _dataSet
            _bindingSource.DataMember = "Assesses_Master"
            ArrPrnt(m, 0) = _dataSet.Tables(0).Rows(0).Item("fileno")
            ArrPrnt(m, 1) = _dataSet.Tables(0).Rows(0).Item("bname")
            ArrPrnt(m, 2) = _dataSet.Tables(0).Rows(0).Item("rbfno")
            ArrPrnt(m, 3) = _dataSet.Tables(0).Rows(0).Item("building")
            ' Cell 4 joins rsl and alw with a comma only when rsl has text: rsl "X" and alw "Y"
            ' give "X,Y", while an empty rsl gives just "Y".
            ArrPrnt(m, 4) = _dataSet.Tables(0).Rows(0).Item("rsl")
            If ArrPrnt(m, 4) <> "" Then
                ArrPrnt(m, 4) = ArrPrnt(m, 4) + ","
            End If
            ArrPrnt(m, 4) = ArrPrnt(m, 4) + _dataSet.Tables(0).Rows(0).Item("alw")
            ' Cell 5 starts empty and combines city and pincode: city "C" with pincode "P" gives
            ' "C Pin-P", no city gives "Pin-P" without the leading space, and neither gives an
            ' empty cell.
            ArrPrnt(m, 5) = ""
            If (_dataSet.Tables(0).Rows(0).Item("city")) <> "" Then
                ArrPrnt(m, 5) = ArrPrnt(m, 5) + (_dataSet.Tables(0).Rows(0).Item("city"))
                If (_dataSet.Tables(0).Rows(0).Item("pincode")) <> "" Then
                    ArrPrnt(m, 5) = ArrPrnt(m, 5) + (" Pin-" + _dataSet.Tables(0).Rows(0).Item("pincode"))
                End If
            Else
                If (_dataSet.Tables(0).Rows(0).Item("pincode")) <> "" Then
                    ArrPrnt(m, 5) = ArrPrnt(m, 5) + ("Pin-" + _dataSet.Tables(0).Rows(0).Item("pincode"))
                End If
            End If
            ArrPrnt(m, 6) = _dataSet.Tables(0).Rows(0).Item("district")
            ' Cell 7 follows the same pattern for phones: tpno "T" and mobile "M" give
            ' "Ph:T,(M)M", mobile alone gives "(M)M" with no comma.
            ArrPrnt(m, 7) = ""
            If (_dataSet.Tables(0).Rows(0).Item("tpno")) <> "" Then
                ArrPrnt(m, 7) = ArrPrnt(m, 7) + ("Ph:" + _dataSet.Tables(0).Rows(0).Item("tpno"))
                If (_dataSet.Tables(0).Rows(0).Item("mobile")) <> "" Then
                    ArrPrnt(m, 7) = ArrPrnt(m, 7) + (",(M)" + _dataSet.Tables(0).Rows(0).Item("mobile"))
                End If
            Else
                If (_dataSet.Tables(0).Rows(0).Item("mobile")) <> "" Then
                    ArrPrnt(m, 7) = ArrPrnt(m, 7) + ("(M)" + _dataSet.Tables(0).Rows(0).Item("mobile"))
                End If
            End If
            m = m + 1
            cmd.Dispose()
            _adapter.Dispose()
            _dataSet.Dispose()
            _bindingSource.Dispose()
        Next
        ' Emits the top block before any label rows, using the PSLines counter zeroed at the
        ' start.
        addtoplines(PSTop, str, PSLines, pstopm)
        ' Each ComprTyp block prints several records across one row and then adds to k so that,
        ' with Next's own increment, k jumps past every record just printed: ComprTyp 0 advances
        ' by 2, 1 by 3, 2 by 4 and 3 by 5. ComprTyp does not change inside the loop, so one block
        ' runs per pass; a value outside 0 to 3 matches no block and prints no labels.
        For k = 0 To RecPr - 1
            ' Two labels per row: each cell is cut to 38 characters and padded to 38 with two
            ' spaces between, 78 characters of text per line. Cell 1, the second label line, is
            ' wrapped in BoldOn and BoldOff.
            If ComprTyp = 0 Then
                bname = Mid(ArrPrnt(k, 0), 1, 38)
                bname1 = Mid(ArrPrnt(k + 1, 0), 1, 38)
                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))
                bname = Mid(ArrPrnt(k, 1), 1, 38)
                bname1 = Mid(ArrPrnt(k + 1, 1), 1, 38)
                addline(BoldOn & bname.PadRight(38) & "  " & bname1.PadRight(38) & BoldOff)
                bname = Mid(ArrPrnt(k, 2), 1, 38)
                bname1 = Mid(ArrPrnt(k + 1, 2), 1, 38)
                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))
                bname = Mid(ArrPrnt(k, 3), 1, 38)
                bname1 = Mid(ArrPrnt(k + 1, 3), 1, 38)
                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))
                bname = Mid(ArrPrnt(k, 4), 1, 38)
                bname1 = Mid(ArrPrnt(k + 1, 4), 1, 38)
                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))
                bname = Mid(ArrPrnt(k, 5), 1, 38)
                bname1 = Mid(ArrPrnt(k + 1, 5), 1, 38)
                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))
                bname = Mid(ArrPrnt(k, 6), 1, 38)
                bname1 = Mid(ArrPrnt(k + 1, 6), 1, 38)
                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))
                bname = Mid(ArrPrnt(k, 7), 1, 38)
                bname1 = Mid(ArrPrnt(k + 1, 7), 1, 38)
                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))
                ' Each label row takes eight text lines plus two blank spacer lines, ten in all.
                addline(" ")
                addline(" ")
                ' The test is for exactly 61 and runs only after a whole label row, so breaks
                ' issued here fall between label rows; a count that passes 61 without equalling it
                ' issues no break. The blank line after putpagebreak starts the next page with a
                ' spacer.
                If countline = 61 Then
                    putpagebreak("")
                    addline(" ")
                End If
                ' Adds 1, plus Next's 1, so k moves to the first record of the next pair.
                k = k + 1
            End If
            ' Three labels per row in condensed mode: cells are cut and padded to 40 characters
            ' with two-space gaps, 124 characters per line, each line wrapped in CondenceOn and
            ' CondenceOff; this layout sets no line in bold.
            If ComprTyp = 1 Then
                bname = Mid(ArrPrnt(k, 0), 1, 40)
                bname1 = Mid(ArrPrnt(k + 1, 0), 1, 40)
                bname2 = Mid(ArrPrnt(k + 2, 0), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)
                bname = Mid(ArrPrnt(k, 1), 1, 40)
                bname1 = Mid(ArrPrnt(k + 1, 1), 1, 40)
                bname2 = Mid(ArrPrnt(k + 2, 1), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)
                bname = Mid(ArrPrnt(k, 2), 1, 40)
                bname1 = Mid(ArrPrnt(k + 1, 2), 1, 40)
                bname2 = Mid(ArrPrnt(k + 2, 2), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)
                bname = Mid(ArrPrnt(k, 3), 1, 40)
                bname1 = Mid(ArrPrnt(k + 1, 3), 1, 40)
                bname2 = Mid(ArrPrnt(k + 2, 3), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)
                bname = Mid(ArrPrnt(k, 4), 1, 40)
                bname1 = Mid(ArrPrnt(k + 1, 4), 1, 40)
                bname2 = Mid(ArrPrnt(k + 2, 4), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)
                bname = Mid(ArrPrnt(k, 5), 1, 40)
                bname1 = Mid(ArrPrnt(k + 1, 5), 1, 40)
                bname2 = Mid(ArrPrnt(k + 2, 5), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)
                bname = Mid(ArrPrnt(k, 6), 1, 40)
                bname1 = Mid(ArrPrnt(k + 1, 6), 1, 40)
                bname2 = Mid(ArrPrnt(k + 2, 6), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)
                bname = Mid(ArrPrnt(k, 7), 1, 40)
                bname1 = Mid(ArrPrnt(k + 1, 7), 1, 40)
                bname2 = Mid(ArrPrnt(k + 2, 7), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)
                addline(" ")
                addline(" ")
                If countline = 61 Then
                    putpagebreak("")
                    addline(" ")
                End If
                k = k + 2
            End If
            ' Four labels per row between Moreon and Moreoff: text is cut to 39 characters but the
            ' first three columns are padded to 40, so at least one space separates neighbours,
            ' and the last is padded to 39, giving 159 characters per line.
            If ComprTyp = 2 Then
                bname = Mid(ArrPrnt(k, 0), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 0), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 0), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 0), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 1), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 1), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 1), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 1), 1, 39)
                addline(Moreon & BoldOn & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & BoldOff & Moreoff)
                bname = Mid(ArrPrnt(k, 2), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 2), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 2), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 2), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 3), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 3), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 3), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 3), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 4), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 4), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 4), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 4), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 5), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 5), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 5), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 5), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 6), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 6), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 6), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 6), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 7), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 7), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 7), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 7), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)
                addline(" ")
                addline(" ")
                If countline = 61 Then
                    putpagebreak("")
                    addline(" ")
                End If
                k = k + 3
            End If
            ' Five labels per row with the same 39-character cut: four columns padded to 40 and
            ' the last to 39, 199 characters per line; k then advances by 4 here plus Next's 1.
            If ComprTyp = 3 Then
                bname = Mid(ArrPrnt(k, 0), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 0), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 0), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 0), 1, 39)
                bname4 = Mid(ArrPrnt(k + 4, 0), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 1), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 1), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 1), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 1), 1, 39)
                bname4 = Mid(ArrPrnt(k + 4, 1), 1, 39)
                addline(Moreon & BoldOn & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & BoldOff & Moreoff)
                bname = Mid(ArrPrnt(k, 2), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 2), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 2), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 2), 1, 39)
                bname4 = Mid(ArrPrnt(k + 4, 2), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 3), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 3), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 3), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 3), 1, 39)
                bname4 = Mid(ArrPrnt(k + 4, 3), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 4), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 4), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 4), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 4), 1, 39)
                bname4 = Mid(ArrPrnt(k + 4, 4), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 5), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 5), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 5), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 5), 1, 39)
                bname4 = Mid(ArrPrnt(k + 4, 5), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 6), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 6), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 6), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 6), 1, 39)
                bname4 = Mid(ArrPrnt(k + 4, 6), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)
                bname = Mid(ArrPrnt(k, 7), 1, 39)
                bname1 = Mid(ArrPrnt(k + 1, 7), 1, 39)
                bname2 = Mid(ArrPrnt(k + 2, 7), 1, 39)
                bname3 = Mid(ArrPrnt(k + 3, 7), 1, 39)
                bname4 = Mid(ArrPrnt(k + 4, 7), 1, 39)
                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)
                addline(" ")
                addline(" ")
                If countline = 61 Then
                    putpagebreak("")
                    addline(" ")
                End If
                k = k + 4
            End If
        Next k
    End Sub
End Class
