' Builds a fixed-width text printout of a FORM 216 lump-sum composition statement for works
' contracts, reading from a per-year, per-dealer Access database through OLE DB. report216 loads
' the dealer master row and the turnover rows, then finds the selected turnover. It then loads
' that turnover's contract invoice rows and writes every report line through addline, using
' printer control strings for bold, underline and double width. The connections, data sets, line
' counters and the bname scratch strings are class fields shared with the helpers. The helpers
' centre text, emit top-margin blank lines, map status codes to text and hook a text file up to a
' PrintDocument for printing.
Imports System.Data.OleDb
Imports System.Data
Imports VB = Microsoft.VisualBasic
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing.Font
Partial Public Class ReturnPrinter
    Public Sub report216()
        ' Under On Error Resume Next, any failing statement is skipped and execution continues
        ' with the next one, so the report keeps emitting lines with whatever data was read before
        ' the failure.
        On Error Resume Next
        Dim chlnno(2) As String
        ' lines and count are class-level counters, reset here before the report is built.
        lines = 0
        count = 1
        Initialize()
        Call closeconnection()

        ' New data sets are created on every run because Fill appends rows to an existing table,
        ' which would otherwise mix in rows from an earlier report.
        _connection = New OleDbConnection
        ApplicationConnection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        _connection.Close()
        ' The database path is StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_master.mdb, so
        ' each dealer and year has its own file; the second connection below opens the same file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        ' ExecuteNonQuery runs the select once, and the adapter's Fill runs it again to actually
        ' load the rows.
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        ApplicationConnection.Close()
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        ApplicationConnection.Open()
        _assessCommand = New OleDbCommand
        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from sturnover"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "sturnover")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "sturnover"

        ' Writes pstopm blank lines as the top margin before the form heading.
        addtoplines(PSTop, str, lines, pstopm)
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 216" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")
        ' BoldOff sits inside the text being centred, so its characters count toward the 78-column
        ' width that padcentre measures.
        addline(BoldOn & padcentre("[See sub-rule(8) of rule 28]" & BoldOff, 78))
        addline(" ")
        addline(padcentre("STATEMENT FOR COMPOSITION BY WAY OF LUMP SUM IN LIEU OF  TAX  PAYABLE  ON  THE", 78))
        addline(padcentre("TURNOVER OF SALES OF GOODS INVOLVED IN EXECUTION OF WORKS CONTRACT.", 78))
        addline(" ")
        addline(" ")
        Dim li As Integer
        ' Find returns the index of the first row whose stid equals SelectedTurnoverId, or -1 when
        ' none matches; if the table is empty, li keeps its default of 0.
        If _assessBinding.Count > 0 Then
            _assessBinding.MoveFirst()
            li = _assessBinding.Find("stid", SelectedTurnoverId)
        End If

        Dim staxid As Integer
        ' The stid read back from the located row becomes the RefID filter, so only invoice rows
        ' belonging to this turnover return are loaded.
        staxid = _assessDataSet.Tables(0).Rows(li).Item("stid")
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = ApplicationConnection
        _assessesCommand.CommandText = "select * from ContStover where [RefID] = " & staxid
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "ContStover")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "ContStover"

        ' All dealer details come from the first row of assesses_master, with the address taken
        ' from columns 1 to 9 by position.
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(li).Item("permno")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 15) & UnderlineOff & BoldOff

        addline("R. C. Number       : " & bname & "          Permission No. : " & bname1)
        addline(" ")
        bname = _assessDataSet.Tables(0).Rows(li).Item("fdate")
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(li).Item("tdate")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("Period From        : " & bname & " To " & bname1)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Name of the Dealer : " & bname)
        addline(" ")
        ' Three columns are joined with ", " per address line and padded to 50, e.g. columns 1 to
        ' 3 end with a comma, and the last line (columns 7 to 9) ends with a full stop.
        bname = _dataSet.Tables(0).Rows(0).Item(1) & ", " & _dataSet.Tables(0).Rows(0).Item(2) & ", " & _dataSet.Tables(0).Rows(0).Item(3) & ","
        bname = UnderlineOn & padright(bname, 50) & UnderlineOff
        addline("Address            : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(4) & ", " & _dataSet.Tables(0).Rows(0).Item(5) & ", " & _dataSet.Tables(0).Rows(0).Item(6) & ","
        bname = UnderlineOn & padright(bname, 50) & UnderlineOff
        addline(Space(21) & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(7) & ", " & _dataSet.Tables(0).Rows(0).Item(8) & ", " & _dataSet.Tables(0).Rows(0).Item(9) & "."
        bname = UnderlineOn & padright(bname, 50) & UnderlineOff
        addline(Space(21) & bname)
        addline(" ")
        addline(" ")
        addline("The details of the turnover of sales of goods involved in the execution of")
        addline("works contracts are given as under : -")
        addline("-".PadRight(78, "-"))
        addline("Sr. Date       Invoice No.    Name of the Contractee                Amount Rs.")
        addline("-".PadRight(78, "-"))
        addline(" ")
        ' Each invoice becomes one line: serial number 4 wide, date 11, invoice number 15,
        ' contractee 37 and amount right-aligned in 11, giving 4+11+15+37+11 = 78 columns to match
        ' the dashed rules.
        For _rowIndex = 0 To _natureBindingSource.Count - 1
            bname = _rowIndex + 1
            bname = bname.PadRight(4)
            bname1 = _assessesDataSet.Tables(0).Rows(_rowIndex).Item("InvDt").ToString
            ' Dates whose year is 1900 or earlier are printed as a blank instead of a formatted
            ' date.
            If Year(bname1) > 1900 Then
                bname1 = Format(CDate(bname1), "dd/MM/yyyy")
            Else
                bname1 = " "
            End If
            bname1 = bname1.PadRight(11)
            bname2 = _assessesDataSet.Tables(0).Rows(_rowIndex).Item("InvNo")
            bname2 = bname2.PadRight(15)
            bname3 = _assessesDataSet.Tables(0).Rows(_rowIndex).Item("ContNm")
            bname3 = bname3.PadRight(37)
            bname4 = _assessesDataSet.Tables(0).Rows(_rowIndex).Item("Amt")
            bname4 = bname4.PadLeft(11)
            addline(bname & bname1 & bname2 & bname3 & bname4)
        Next
        ' Pads the invoice table to at least four lines, e.g. with one invoice the loop runs for 1
        ' to 3 and adds three blank lines; with four or more invoices it adds none.
        For _rowIndex = _natureBindingSource.Count To 3
            addline(" ")
        Next
        addline("-".PadRight(78, "-"))
        bname = _assessDataSet.Tables(0).Rows(li).Item("recamt")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("1. Amount received/Receivable during the period for works        : " & bname)
        addline("   contract undertaken.")
        addline(" ")
        bname = _assessDataSet.Tables(0).Rows(li).Item("amtperc2")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        ' The rate of amtperc2, the amount calculated on the receipts.
        bname1 = "2"
        bname1 = BoldOn & bname1.PadLeft(6) & BoldOff
        addline("2. Amount calculated at the rate of " & bname1 & " % on above            : " & bname)
        bname = _assessDataSet.Tables(0).Rows(li).Item("int")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("3. Interest Payable                                              : " & bname)
        bname = _assessDataSet.Tables(0).Rows(li).Item("total")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("4. Total Amount payable                                          : " & bname)
        bname = _assessDataSet.Tables(0).Rows(li).Item("ded")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("5. Deduction of source under section 59-B                        : " & bname)
        bname = _assessDataSet.Tables(0).Rows(li).Item("amtpaid")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("6. Amount Paid                                                   : " & bname)
        addline(" ")
        ' The challan number and date also come from the turnover row, padded to 15 and 10
        ' columns.
        bname = _assessDataSet.Tables(0).Rows(li).Item("chalno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(li).Item("date")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("7. Challan No. " & bname & "                             Dated : " & bname1)
        addline(" ")
        addline(" ")
        addline("        I solemnly declare that the  above  statements are true to the best of")
        addline("my knowledge and belief.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        ' Printft2t, Printft1t and Printft4t fill the place, date and status fields of the
        ' signature block.
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Place : " & bname & Space(20) & "Signature : _______________________")
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 23) & UnderlineOff & BoldOff
        addline("Date  : " & bname & Space(20) & "Status    : " & bname1)

    End Sub
    ''' <summary>
    ''' Maps status codes 1 to 11 to a description, with 9 and 10 both giving "Association"; any
    ''' other code leaves the result at the default Nothing.
    ''' </summary>
    Public Function status(ByVal st As Integer) As String
        If st = 1 Then
            status = "Sole Proprietorship"
        ElseIf st = 2 Then
            status = "Partnership"
        ElseIf st = 3 Then
            status = "Private Ltd Co."
        ElseIf st = 4 Then
            status = "Public Ltd Co."
        ElseIf st = 5 Then
            status = "HUF"
        ElseIf st = 6 Then
            status = "Local(Authority)"
        ElseIf st = 7 Then
            status = "Corporation"
        ElseIf st = 8 Then
            status = "Co-op Society"
        ElseIf st = 9 Then
            status = "Association"
        ElseIf st = 10 Then
            status = "Association"
        ElseIf st = 11 Then
            status = "Others"
        Else
        End If
    End Function
    ''' <summary>
    ''' Opens the file into streamToPrint, sets a Courier New 10 font and attaches pd_PrintPage to
    ''' PrintDocument's PrintPage event before returning that document for the caller to print; if
    ''' the file cannot be opened, the message is shown and Nothing is returned.
    ''' </summary>
    Public Function startwinfile(ByVal winfileprn As String) As System.Drawing.Printing.PrintDocument
        Try
            streamToPrint = New StreamReader(winfileprn)
            Try
                printFont = New System.Drawing.Font("Courier New", 10)
                AddHandler PrintDocument.PrintPage, AddressOf Me.pd_PrintPage

                Return PrintDocument
            Finally
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Function
    Public Function padcentre(ByVal intstr As String, ByVal wid As Integer) As String
        Dim leftpad As Integer
        Dim str As String = ""
        ' The division yields a Double that is rounded with banker's rounding on assignment to
        ' Integer, e.g. 9 spare columns give 4.5, which rounds to 4.
        leftpad = (wid - intstr.Length) / 2
        ' The same padding goes on both sides, e.g. a 68-character text in width 78 gets 5 spaces
        ' each side for exactly 78 characters.
        str = Space(leftpad) & intstr & Space(leftpad)
        ' padright fills out any column lost to rounding, e.g. 4 + 69 + 4 = 77 becomes 78.
        Return padright(str, wid)
    End Function
    Public Sub addtoplines(ByVal top1 As Integer, ByRef str() As String, ByRef lines As Integer, ByVal topmargin As Integer)
        ' The number of blank lines comes from pstopm: PSTop counts down to zero with one blank
        ' line per step, so pstopm = 3 writes three lines and leaves PSTop at 0.
        PSTop = pstopm
        If PSTop <> 0 Then
            Do While PSTop <> 0
                addline(" ")
                PSTop = PSTop - 1
            Loop
        End If
    End Sub
End Class
