' Builds a plain-text print job of address labels from a list of selected files. The first loop
' opens each file's own Jet database, which sits in a folder named after the file under the data
' directory for the current financial year. It reads the first Assesses_Master record and flattens
' it into eight label lines in the shared ArrPrnt array. The second loop lays those records side
' by side, with ComprTyp choosing how many go in a row, and passes each finished line to addline.
' RecPr, ArrDel, StrDataDir and FinancialYear must be set before the call.
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.IO.File
Imports Microsoft.VisualBasic

Partial Public Class TaxFormReport

    ' For printing
    ''' <summary>
    ''' Builds the label print job: loads one address record per selected file into ArrPrnt, then
    ''' writes the labels in rows of 2, 3, 4 or 5 across, depending on ComprTyp. Each label is 8
    ''' lines followed by 2 blank lines.
    ''' </summary>
    Sub AddPrint()
        ' Any failing statement is skipped and execution continues with the next line. A missing
        ' database or an empty table therefore does not stop the job, and the affected label
        ' fields keep whatever they already held.
        On Error Resume Next
        ' Resets the shared line counters so that each print job starts its page and line counting
        ' from zero rather than from the previous run.
        PSLines = 0
        count = 1
        countline = 0

        ' Called before any lines are added, so the new job's output starts from an initialised
        ' report.
        InitializeReport()
        Dim fid As String
        Dim i As Integer
        Dim j As Integer
        Dim a As Integer

        j = 0
        ' ReDim discards any previous contents. The upper bound RecPr gives RecPr+1 rows, one per
        ' selected file plus one spare, and eight columns, one for each printed label line.
        ReDim ArrPrnt(RecPr, 7)
        ' j advances once per pass alongside i, so record i is always stored in ArrPrnt row i, in
        ' the same order as ArrDel.
        For i = 0 To RecPr - 1
            ' A fresh connection, command, adapter, data set and binding source is created for
            ' each file, because each file's data lives in a separate database.
            _connection = New OleDbConnection
            cmd = New OleDbCommand
            _dataAdapter = New OleDbDataAdapter
            _dataSet = New DataSet
            _bindingSource = New BindingSource
            fid = ArrDel(i)
            _connection.Close()
            ' The path is built from the data directory, the financial year and the file id taken
            ' from ArrDel.
            _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & fid & "\Assesses_master.mdb"
            _connection.Open()

            cmd = New OleDbCommand
            cmd.Connection = _connection
            cmd.CommandText = "select * from Assesses_Master"
            cmd.ExecuteNonQuery()

            _dataAdapter.SelectCommand = cmd

            _dataAdapter.Fill(_dataSet, "Assesses_Master")
            _bindingSource.DataSource = _dataSet

            _bindingSource.DataMember = "Assesses_Master"
            ' Only the first row of Assesses_Master is used. Each selected database is read as
            ' holding a single master record for its file.
            ArrPrnt(j, 0) = _dataSet.Tables(0).Rows(0)("fileno")
            ArrPrnt(j, 1) = _dataSet.Tables(0).Rows(0)("bname")
            ArrPrnt(j, 2) = _dataSet.Tables(0).Rows(0)("rbfno")
            ArrPrnt(j, 3) = _dataSet.Tables(0).Rows(0)("building")

            ArrPrnt(j, 4) = _dataSet.Tables(0).Rows(0)("rsl")
            ' A comma is added only when rsl is non-empty, so the line never starts with a stray
            ' comma. For example, rsl "12 Main Rd" and alw "Ward 3" give "12 Main Rd,Ward 3",
            ' while an empty rsl gives just "Ward 3".
            If ArrPrnt(j, 4) <> "" Then ArrPrnt(j, 4) = ArrPrnt(j, 4) & ","
            ArrPrnt(j, 4) = ArrPrnt(j, 4) + _dataSet.Tables(0).Rows(0)("alw")

            ArrPrnt(j, 5) = ""
            ' Combines city and pincode on one line. City "X" with pincode "123456" gives "X
            ' Pin-123456", a blank city gives "Pin-123456" with no leading space, and both blank
            ' leave the line empty.
            If _dataSet.Tables(0).Rows(0)("city") <> "" Then
                ArrPrnt(j, 5) = ArrPrnt(j, 5) + _dataSet.Tables(0).Rows(0)("city")

                If _dataSet.Tables(0).Rows(0)("pincode") <> "" Then
                    ArrPrnt(j, 5) = ArrPrnt(j, 5) + (" Pin-" + _dataSet.Tables(0).Rows(0)("pincode"))
                End If
            Else
                If _dataSet.Tables(0).Rows(0)("pincode") <> "" Then
                    ArrPrnt(j, 5) = ArrPrnt(j, 5) + ("Pin-" + _dataSet.Tables(0).Rows(0)("pincode"))
                End If
            End If

            ArrPrnt(j, 6) = _dataSet.Tables(0).Rows(0)("district")

            ArrPrnt(j, 7) = ""
            ' Phone line: tpno "111" with mobile "222" gives "Ph:111,(M)222". Mobile alone gives
            ' "(M)222", and neither leaves the line empty.
            If _dataSet.Tables(0).Rows(0)("tpno") <> "" Then
                ArrPrnt(j, 7) = ArrPrnt(j, 7) + ("Ph:" + _dataSet.Tables(0).Rows(0)("tpno"))

                If _dataSet.Tables(0).Rows(0)("mobile") <> "" Then
                    ArrPrnt(j, 7) = ArrPrnt(j, 7) + (",(M)" + _dataSet.Tables(0).Rows(0)("mobile"))
                End If

            Else
                If _dataSet.Tables(0).Rows(0)("mobile") <> "" Then
                    ArrPrnt(j, 7) = ArrPrnt(j, 7) + ("(M)" + _dataSet.Tables(0).Rows(0)("mobile"))
                End If
            End If

            j = j + 1

            ' The per-file objects are disposed at the end of each pass; the next pass replaces
            ' them with new instances.
            cmd.Dispose()
            _dataAdapter.Dispose()
            _dataSet.Dispose()
            _bindingSource.Dispose()
        Next

        ' Called once, after every record has been loaded and before the first label row, so its
        ' lines come ahead of all the labels.
        Call addtoplines(PSTop, str, PSLines, pstopm)

        ' Each pass prints one row of labels. Each ComprTyp branch adds its own extra step to a,
        ' so the loop skips over the records already printed in that row. The branches are
        ' separate Ifs, but ComprTyp does not change inside the loop, so only one of them runs on
        ' a given pass.
        For a = 0 To RecPr - 1
            If ComprTyp = 0 Then
                bname = Mid(ArrPrnt(a, 0), 1, 38)
                ' When RecPr is odd, the last pass reads the spare row at index RecPr for the
                ' second column, so the right-hand label prints as blank padding.
                bname1 = Mid(ArrPrnt(a + 1, 0), 1, 38)

                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))

                bname = Mid(ArrPrnt(a, 1), 1, 38)
                bname1 = Mid(ArrPrnt(a + 1, 1), 1, 38)

                ' The name line is wrapped in BoldOn/BoldOff so that it stands out on the label.
                addline(BoldOn & bname.PadRight(38) & "  " & bname1.PadRight(38) & BoldOff)

                bname = Mid(ArrPrnt(a, 2), 1, 38)
                bname1 = Mid(ArrPrnt(a + 1, 2), 1, 38)

                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))

                bname = Mid(ArrPrnt(a, 3), 1, 38)
                bname1 = Mid(ArrPrnt(a + 1, 3), 1, 38)

                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))

                bname = Mid(ArrPrnt(a, 4), 1, 38)
                bname1 = Mid(ArrPrnt(a + 1, 4), 1, 38)

                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))

                bname = Mid(ArrPrnt(a, 5), 1, 38)
                bname1 = Mid(ArrPrnt(a + 1, 5), 1, 38)

                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))

                bname = Mid(ArrPrnt(a, 6), 1, 38)
                bname1 = Mid(ArrPrnt(a + 1, 6), 1, 38)

                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))

                bname = Mid(ArrPrnt(a, 7), 1, 38)
                bname1 = Mid(ArrPrnt(a + 1, 7), 1, 38)

                addline(bname.PadRight(38) & "  " & bname1.PadRight(38))

                addline(" ")
                addline(" ")

                ' Only an exact match with 61 triggers a page break. This method resets countline
                ' but never changes it directly, so the break depends on countline reaching
                ' exactly 61 right after a label block's ten lines.
                If countline = 61 Then
                    putpagebreak()
                    addline(" ")
                End If
                ' Together with the loop's own step of 1, this moves a forward by 2, past both
                ' records just printed.
                a = a + 1
            End If
            ' Three across in condensed print: each column is cut and padded to 40 characters,
            ' with two spaces between columns. That gives 124 characters per line, with
            ' CondenceOn/CondenceOff around every line.
            If ComprTyp = 1 Then
                bname = Mid(ArrPrnt(a, 0), 1, 40)
                bname1 = Mid(ArrPrnt(a + 1, 0), 1, 40)
                bname2 = Mid(ArrPrnt(a + 2, 0), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)

                bname = Mid(ArrPrnt(a, 1), 1, 40)
                bname1 = Mid(ArrPrnt(a + 1, 1), 1, 40)
                bname2 = Mid(ArrPrnt(a + 2, 1), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)

                bname = Mid(ArrPrnt(a, 2), 1, 40)
                bname1 = Mid(ArrPrnt(a + 1, 2), 1, 40)
                bname2 = Mid(ArrPrnt(a + 2, 2), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)

                bname = Mid(ArrPrnt(a, 3), 1, 40)
                bname1 = Mid(ArrPrnt(a + 1, 3), 1, 40)
                bname2 = Mid(ArrPrnt(a + 2, 3), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)

                bname = Mid(ArrPrnt(a, 4), 1, 40)
                bname1 = Mid(ArrPrnt(a + 1, 4), 1, 40)
                bname2 = Mid(ArrPrnt(a + 2, 4), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)

                bname = Mid(ArrPrnt(a, 5), 1, 40)
                bname1 = Mid(ArrPrnt(a + 1, 5), 1, 40)
                bname2 = Mid(ArrPrnt(a + 2, 5), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)

                bname = Mid(ArrPrnt(a, 6), 1, 40)
                bname1 = Mid(ArrPrnt(a + 1, 6), 1, 40)
                bname2 = Mid(ArrPrnt(a + 2, 6), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)

                bname = Mid(ArrPrnt(a, 7), 1, 40)
                bname1 = Mid(ArrPrnt(a + 1, 7), 1, 40)
                bname2 = Mid(ArrPrnt(a + 2, 7), 1, 40)
                addline(CondenceOn & bname.PadRight(40) & "  " & bname1.PadRight(40) & "  " & bname2.PadRight(40) & CondenceOff)

                addline(" ")
                addline(" ")
                If countline = 61 Then
                    putpagebreak()
                    addline(" ")
                End If

                ' Adding 2 plus the loop step moves a forward by 3, one full row of labels.
                a = a + 2
            End If

            ' Four across under Moreon: text is cut to 39 characters but padded to 40, so adjacent
            ' columns are always separated by at least one space. The last column is padded to 39,
            ' giving 159 characters per line.
            If ComprTyp = 2 Then
                bname = Mid(ArrPrnt(a, 0), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 0), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 0), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 0), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 1), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 1), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 1), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 1), 1, 39)

                ' BoldOn/BoldOff sit inside Moreon/Moreoff here, so the name line is both bold and
                ' in the Moreon print mode.
                addline(Moreon & BoldOn & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & BoldOff & Moreoff)

                bname = Mid(ArrPrnt(a, 2), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 2), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 2), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 2), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 3), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 3), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 3), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 3), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 4), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 4), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 4), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 4), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 5), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 5), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 5), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 5), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 6), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 6), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 6), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 6), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 7), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 7), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 7), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 7), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(39) & Moreoff)

                addline(" ")
                addline(" ")
                If countline = 61 Then
                    putpagebreak()
                    addline(" ")
                End If

                ' Adding 3 plus the loop step moves a forward by 4, one full row of labels.
                a = a + 3
            End If

            ' Five across, using the same 39-character cut and 40-character padding as the
            ' four-across layout. Four columns of 40 plus a final 39 give 199 characters per line.
            If ComprTyp = 3 Then
                bname = Mid(ArrPrnt(a, 0), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 0), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 0), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 0), 1, 39)
                bname4 = Mid(ArrPrnt(a + 4, 0), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 1), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 1), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 1), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 1), 1, 39)
                bname4 = Mid(ArrPrnt(a + 4, 1), 1, 39)

                addline(Moreon & BoldOn & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & BoldOff & Moreoff)

                bname = Mid(ArrPrnt(a, 2), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 2), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 2), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 2), 1, 39)
                bname4 = Mid(ArrPrnt(a + 4, 2), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 3), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 3), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 3), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 3), 1, 39)
                bname4 = Mid(ArrPrnt(a + 4, 3), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 4), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 4), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 4), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 4), 1, 39)
                bname4 = Mid(ArrPrnt(a + 4, 4), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 5), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 5), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 5), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 5), 1, 39)
                bname4 = Mid(ArrPrnt(a + 4, 5), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 6), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 6), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 6), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 6), 1, 39)
                bname4 = Mid(ArrPrnt(a + 4, 6), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)

                bname = Mid(ArrPrnt(a, 7), 1, 39)
                bname1 = Mid(ArrPrnt(a + 1, 7), 1, 39)
                bname2 = Mid(ArrPrnt(a + 2, 7), 1, 39)
                bname3 = Mid(ArrPrnt(a + 3, 7), 1, 39)
                bname4 = Mid(ArrPrnt(a + 4, 7), 1, 39)

                addline(Moreon & bname.PadRight(40) & bname1.PadRight(40) & bname2.PadRight(40) & bname3.PadRight(40) & bname4.PadRight(39) & Moreoff)

                addline(" ")
                addline(" ")
                ' The same exact-61 page check follows every label row in all four layouts, so
                ' each row's ten lines are written before any page break.
                If countline = 61 Then
                    putpagebreak()
                    addline(" ")
                End If
                ' Adding 4 plus the loop step moves a forward by 5, one full row of labels.
                a = a + 4
            End If

        Next

    End Sub

End Class
