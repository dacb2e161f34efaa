' Builds Part VII, the tax-payment table of Form 205, as fixed-width text lines passed to addline.
' P6FORM205 collects one list of 24-character amount/date strings per calendar month, from either
' return 201 rows or the challan table, depending on the user's Yes/No answer. It then appends the
' ret3B amounts beside the first entry of each month. It also keeps separate VAT and CST totals.
' PrintMonthRows prints each month in April-to-March order. The two methods share the class fields
' bname, bname1, bname2 and _rowIndex, and P6FORM205 reads _bindingSource6 and _dataSet6 without
' loading them.
Imports System.Data.OleDb
Partial Public Class TaxFormReport

    Public Function P6FORM205()

        ' Index 0 to 11 of mcarr and mtotal is the calendar month minus one, so index 3 is April.
        Dim mcarr(11) As ArrayList
        Dim mtotal(11) As Double
        Dim mmnth As Integer
        Try
            ' _rowIndex is a shared class field, reused as the loop counter here and in every
            ' later loop.
            _rowIndex = 0
            Do While _rowIndex <= 11
                 mtotal(_rowIndex) = 0
                Dim myarr As ArrayList = New ArrayList()
                mcarr(_rowIndex) = myarr
                _rowIndex += 1
            Loop
        Catch ex As Exception
            MsgBox("ERR/R205/0 : " & Err.Description)
        End Try

        ' The previous challan objects are disposed before new ones replace them; the same objects
        ' are disposed again when the report is finished.
        _challanCommand.Dispose()
        _challanAdapter.Dispose()
        _challanSource.Dispose()
        _challanData.Dispose()

        Try
            _challanCommand = New OleDbCommand()
            _challanAdapter = New OleDbDataAdapter()
            _challanData = New DataSet()
            _challanSource = New BindingSource()
            _challanCommand.Connection = _connection
            _challanCommand.CommandText = "select * from challan"
            _challanCommand.ExecuteNonQuery()
            _challanAdapter.SelectCommand = _challanCommand
            _challanAdapter.Fill(_challanData, "challan")
            _challanSource.DataSource = _challanData
            _challanSource.DataMember = "challan"
        Catch ex As Exception
            MsgBox("ERR/R205/3 : " & Err.Description)
        End Try

        Try
            _command13.Dispose()
            _dataAdapter13.Dispose()
            _bindingSource13.Dispose()
            _dataSet13.Dispose()

            _command13 = New OleDbCommand()
            _dataAdapter13 = New OleDbDataAdapter()
            _dataSet13 = New DataSet()
            _bindingSource13 = New BindingSource()
            _command13.Connection = _connection
            _command13.CommandText = "select * from ret3B"
            _command13.ExecuteNonQuery()
            _dataAdapter13.SelectCommand = _command13
            _dataAdapter13.Fill(_dataSet13, "ret3B")
            _bindingSource13.DataSource = _dataSet13
            _bindingSource13.DataMember = "ret3B"
        Catch ex As Exception
            MsgBox("ERR/R205/2 : " & Err.Description)
        End Try

        ' mtotwct sums the amounts from return 201 or the challans, and mtotccr sums the ret3B
        ' amounts; each amount is also added to its month's mtotal.
        Dim mtotwct As Double = 0
        Dim mtotccr As Double = 0
        If MsgBox("PAYMENT OF TAX TABLE (PART-VII)" & vbCrLf & "GET VALUES FROM RETURN 201 ?" _
        & vbCrLf & vbCrLf & "(YES - FROM RETURN 201,  NO - FROM CHALLAN DETAILS)", _
        MsgBoxStyle.YesNo, "FORM 205 - PART VII") = MsgBoxResult.Yes Then
            If _bindingSource6.Count > 0 Then
                _bindingSource6.MoveFirst()
                For _rowIndex = 0 To _bindingSource6.Count - 1
                    ' Because + binds tighter than &, the year is added before concatenation: with
                    ' FinancialYear 2023 the rows dated "31/03/2024" are skipped.
                    If _dataSet6.Tables(0).Rows(_bindingSource6.Position)("fromdat") <> "31/03/" & FinancialYear + 1 Then

                        ' Dates are read as dd/mm/yyyy strings, so characters 4 and 5 hold the
                        ' month: "15/04/2023" gives 4. Text that Val cannot read gives 0 and fails
                        ' the range check.
                        mmnth = Val(Mid(_dataSet6.Tables(0).Rows(_bindingSource6.Position)("fromdat"), 4, 2))
                        If mmnth > 0 And mmnth <= 12 Then
                            bname = ""
                            bname1 = ""
                            bname2 = ""
                            bname1 = _dataSet6.Tables(0).Rows(_bindingSource6.Position)("val24")
                            bname2 = _dataSet6.Tables(0).Rows(_bindingSource6.Position)("dateofpay")

                            ' Each entry is 24 characters: the amount right-aligned in 12, two
                            ' spaces, and the date left-aligned in 10.
                            bname = padleft(Trim(bname1), 12) & Space(2) & padright(bname2, 10)
                            Try
                                mcarr(mmnth - 1).Add(bname)
                                mtotwct += Val(bname1)
                                mtotal(mmnth - 1) += Val(bname1)
                            Catch ex As Exception
                                MsgBox("ERR/R205/3 : " & Err.Description)
                            End Try

                        End If
                    End If
                    _bindingSource6.MoveNext()
                Next
            End If
        Else
            ' The challan branch has no year-end date filter and reads the fromdate, total and
            ' date columns instead.
            If _challanSource.Count > 0 Then
                _challanSource.MoveFirst()
                For _rowIndex = 0 To _challanSource.Count - 1
                    mmnth = Val(Mid(_challanData.Tables(0).Rows(_challanSource.Position)("fromdate"), 4, 2))
                    If mmnth > 0 And mmnth <= 12 Then
                        bname = ""
                        bname1 = ""
                        bname2 = ""
                        bname1 = _challanData.Tables(0).Rows(_challanSource.Position)("total")
                        bname2 = _challanData.Tables(0).Rows(_challanSource.Position)("date")


                        bname = padleft(Trim(bname1), 12) & Space(2) & padright(bname2, 10)
                        Try
                            mcarr(mmnth - 1).Add(bname)
                            mtotwct += Val(bname1)
                            mtotal(mmnth - 1) += Val(bname1)
                        Catch ex As Exception
                            MsgBox("ERR/R205/3 : " & Err.Description)
                        End Try

                    End If
                    _challanSource.MoveNext()
                Next
            End If
        End If

        Try
            For _rowIndex = 0 To 11
                ' A blank 24-character entry keeps an empty month's first line wide enough for the
                ' ret3B column appended below to line up under its heading.
                If mcarr(_rowIndex).count = 0 Then
                    mcarr(_rowIndex).Add(Space(24))
                End If
            Next _rowIndex
        Catch ex As Exception
            MsgBox("ERR/R205/4 : " & Err.Description)
        End Try

        If _bindingSource13.Count > 0 Then
            _bindingSource13.MoveFirst()
            For _rowIndex = 0 To _bindingSource13.Count - 1
                If _dataSet13.Tables(0).Rows(_bindingSource13.Position)("fdate") <> "31/03/" & FinancialYear + 1 Then
                    mmnth = Val(Mid(_dataSet13.Tables(0).Rows(_bindingSource13.Position)("fdate"), 4, 2))
                    If mmnth > 0 And mmnth <= 12 Then
                        bname = ""
                        bname1 = ""
                        bname1 = _dataSet13.Tables(0).Rows(_bindingSource13.Position)("nettxpaid")
                        ' An empty or blank ChlDt leaves the date part of the entry as padding
                        ' only.
                        If _dataSet13.Tables(0).Rows(_bindingSource13.Position)("ChlDt").ToString.Trim <> "" Then
                            bname2 = _dataSet13.Tables(0).Rows(_bindingSource13.Position)("ChlDt")
                        Else
                            bname2 = ""
                        End If

                        bname = padleft(Trim(bname1), 12) & Space(2) & padright(bname2, 10)
                        Try
                            ' The ret3B amount is appended to the month's first entry after two
                            ' spaces. If one month has several ret3B rows, each one is appended
                            ' again to that same first line.
                            mcarr(mmnth - 1)(0) = mcarr(mmnth - 1)(0) + Space(2) + bname
                            mtotccr += Val(bname1)
                            mtotal(mmnth - 1) += Val(bname1)
                        Catch ex As Exception
                            MsgBox("ERR/R205/5 : " & Err.Description)
                        End Try

                    End If
                End If
                _bindingSource13.MoveNext()
            Next
        End If

        Me.addline(" ")
        Me.addline(Space(35) & BoldOn & UnderlineOn & "PART VII" & UnderlineOff & BoldOff)
        Me.addline(BoldOn & padcentre("PAYMENT OF TAX" & BoldOff, 78))
        Me.addline("-".PadRight(78, "-"))
        Me.addline("Month           Amount Paid  Date of      Amount Paid  Date of           Total")
        Me.addline("              under Gujarat  payment    under Central  Payment         Payment")
        Me.addline("                Value Added                 Sales Tax                         ")
        Me.addline("              Tax Act, 2003                 Act, 1956                         ")
        Me.addline("-".PadRight(78, "-"))

        ' Months are printed in financial-year order, April (index 3) through March (index 2).
        PrintMonthRows(mcarr(3), "APRIL", mtotal(3))
        PrintMonthRows(mcarr(4), "MAY", mtotal(4))
        PrintMonthRows(mcarr(5), "JUNE", mtotal(5))
        PrintMonthRows(mcarr(6), "JULY", mtotal(6))
        PrintMonthRows(mcarr(7), "AUGUST", mtotal(7))
        PrintMonthRows(mcarr(8), "SEPTEMBER", mtotal(8))
        PrintMonthRows(mcarr(9), "OCTOBER", mtotal(9))
        PrintMonthRows(mcarr(10), "NOVEMBER", mtotal(10))
        PrintMonthRows(mcarr(11), "DECEMBER", mtotal(11))
        PrintMonthRows(mcarr(0), "JANUARY", mtotal(0))
        PrintMonthRows(mcarr(1), "FEBRUARY", mtotal(1))
        PrintMonthRows(mcarr(2), "MARCH", mtotal(2))
        Me.addline("-".PadRight(78, "-"))
        ' Column widths are 15 + 12 + 14 + 12 + 13 + 12, giving a 78-character line that matches
        ' the dashed rules and the header columns.
        bname = "Total          "
        Try
            bname = bname & padleft(Trim(mtotwct.ToString), 12)
            bname = bname & Space(14)
            bname = bname & padleft(Trim(mtotccr.ToString), 12)
            bname = bname & Space(13)
            ' The CST total is folded into mtotwct here, so the last column holds the grand total
            ' of both sources.
            mtotwct += mtotccr
            bname = bname & padleft(Trim(mtotwct.ToString), 12)
        Catch ex As Exception
            MsgBox("ERR/R205/99 : " & Err.Description)
        End Try
        Me.addline(bname)
        Me.addline("-".PadRight(78, "-"))
        _challanCommand.Dispose()
        _challanAdapter.Dispose()
        _challanSource.Dispose()
        _challanData.Dispose()
        _command13.Dispose()
        _dataAdapter13.Dispose()
        _bindingSource13.Dispose()
        _dataSet13.Dispose()

    End Function
    ''' <summary>
    ''' Prints one line per entry in the list. The first line carries the month name padded to 15
    ''' characters and, after padding to 65 plus one space, the month total right-aligned in 12,
    ''' giving 78 characters in all. Later lines start with 15 spaces and carry no total. The list
    ''' is only read, never changed. It always has at least one entry after the placeholder step in
    ''' P6FORM205.
    ''' </summary>
    Public Function PrintMonthRows(ByRef mcarr As ArrayList, ByVal cmval As String, ByVal mtotval As Double)
        For i As Integer = 0 To mcarr.Count - 1
            If i = 0 Then
                bname = padright(cmval, 15)
            Else
                bname = Space(15)
            End If

            Try
                ' The entry already holds the amount/date text and any appended ret3B columns, so
                ' it is added to the prefix unchanged.
                bname = bname + mcarr(i)
            Catch ex As Exception
                MsgBox("ERR/R205/7 : " & Err.Description)
            End Try
            If i = 0 Then
                bname = padright(bname, 65) & Space(1) & padleft(Trim(mtotval.ToString), 12)
            End If
            Me.addline(bname)
        Next
    End Function

End Class
