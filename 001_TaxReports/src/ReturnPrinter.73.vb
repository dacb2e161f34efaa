' Builds two plain-text print pages into the shared line buffer through addline: a dealer
' undertaking for an e-filed return, and a table of user accounts with their rights.
' eFileUnderTaking opens the dealer's Assesses_master database, picks a period code from the print
' flags and challan indexes, and prints the firm header, registration numbers, undertaking text,
' place and date. It then looks up challans for the period start date and can duplicate the whole
' page. PrnUserDet reads the USER table from a separate database and turns each LEVELID flag
' string into a wrapped rights column. Both routines reset the line counters and call Initialize
' before adding lines.
Imports System.Data.OleDb
Imports System.Windows.Forms

Partial Public Class ReturnPrinter

#Region "eFile Undertaking"
    Public Sub eFileUnderTaking(Optional ByVal PrnCopy As Integer = 1)
        ' With On Error Resume Next, any failing statement is skipped and the routine carries on,
        ' so a missing column or row only drops that part of the page.
        On Error Resume Next
        Dim c1ch As String
        Dim cstch As String
        Dim arrdt() As String
        Dim ch As Boolean

        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        ' The dealer database path is built from StrDataDir, FinancialYear and DealerID. The
        ' connection stays open because the challan lookups near the end reuse it.
        closeconnection()
        _connection = New OleDbConnection
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "assesses_master"
        ' Period code examples: Challan1Index 0 gives 4, 8 gives 12 and 9 gives 1. A non-empty
        ' PrintfC2t overrides this with Challan2Index + 21. marr(0) and marr(1) from retperiod are
        ' then printed as the period and used as the challan date key.
        If PrintfRd3c = True Then
            If Aselrettype = AselMon Then
                _periodMonth = 13
            Else
                _periodMonth = 25
            End If
        Else
            If PrintfC1t <> "" Then
                If Challan1Index <= 8 Then
                    _periodMonth = Challan1Index + 4
                Else
                    _periodMonth = Challan1Index - 8
                End If
            End If
            If PrintfC2t <> "" Then
                _periodMonth = Challan2Index + 21
            End If
        End If
        marr = retperiod(_periodMonth)
        addtoplines(PSTop, str, PSLines, pstopm)
        addline(Space(28) & DoubleWidthOn & BoldOn & UnderlineOn & "UNDERTAKING" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")
        addline(" ")
        ' Only the first row of assesses_master is read. Every header line is centred in 78
        ' columns.
        bname = BoldOn & padcentre(_assessesDataSet.Tables(0).Rows(0)("bname"), 78) & BoldOff
        addline(bname)
        bname = _assessesDataSet.Tables(0).Rows(0)("rbfno")
        ' The separator is added only when both parts are non-blank, so "12" and "Sunrise" give
        ' "12, Sunrise", and a blank first part gives just "Sunrise". Replace then tidies doubled
        ' commas carried in the stored values.
        bname += IIf(bname.Trim <> "" And _assessesDataSet.Tables(0).Rows(0)("building").ToString.Trim <> "", ", ", "") & _assessesDataSet.Tables(0).Rows(0)("building").ToString.Trim
        bname = bname.Replace(",,", ", ")
        If bname.Trim <> "" Then
            addline(padcentre(bname, 78))
        End If
        bname = _assessesDataSet.Tables(0).Rows(0)("rsl")
        bname += IIf(bname.Trim <> "" And _assessesDataSet.Tables(0).Rows(0)("alw").ToString.Trim <> "", ", ", "") & _assessesDataSet.Tables(0).Rows(0)("alw").ToString.Trim
        bname = bname.Replace(",,", ", ")
        If bname.Trim <> "" Then
            addline(padcentre(bname, 78))
        End If
        bname = _assessesDataSet.Tables(0).Rows(0)("city")
        bname += IIf(bname.Trim <> "" And _assessesDataSet.Tables(0).Rows(0)("pincode").ToString.Trim <> "", "-", "") & _assessesDataSet.Tables(0).Rows(0)("pincode").ToString.Trim
        bname += IIf(bname.Trim <> "" And _assessesDataSet.Tables(0).Rows(0)("state").ToString.Trim <> "", ", ", "") & _assessesDataSet.Tables(0).Rows(0)("state").ToString.Trim
        bname = bname.Replace(",,", ", ")
        If bname.Trim <> "" Then
            addline(padcentre(bname, 78))
        End If
        bname = _assessesDataSet.Tables(0).Rows(0)("tpno")
        bname += IIf(bname.Trim <> "" And _assessesDataSet.Tables(0).Rows(0)("tpno2").ToString.Trim <> "", ", ", "") & _assessesDataSet.Tables(0).Rows(0)("tpno2").ToString.Trim
        bname = bname.Replace(",,", ", ")
        If bname.Trim <> "" Then
            addline(padcentre(bname, 78))
        End If
        bname = _assessesDataSet.Tables(0).Rows(0)("emailid")
        If bname.Trim <> "" Then
            addline(padcentre(bname, 78))
        End If
        addline(" ")
        addline(" ")
        addline(" ")
        ' The registration number is taken by position, the 24th column, rather than by name.
        bname = _assessesDataSet.Tables(0).Rows(0)(23)
        ' Both branches add exactly two lines, a blank when there is no CST number, so the lines
        ' below land in the same place on the page.
        If _assessesDataSet.Tables(0).Rows(0)("CSTNO").ToString.Trim = "" Then
            bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
            addline("Registration No.  :  " & bname)
            addline(" ")
        Else
            bname = UnderlineOn & padright(bname, 15) & UnderlineOff
            addline("Registration No.  TIN : " & bname)
            bname = UnderlineOn & padright(_assessesDataSet.Tables(0).Rows(0)("CSTNO").ToString.Trim, 15) & UnderlineOff
            addline("                  CST : " & bname)
        End If
        addline(" ")
        addline(" ")
        addline("I / We  hereby  submit  that I / We have uploaded the details as per books of`")
        bname = " "
        ' If either period bound is blank, a single space is centred instead, which prints an
        ' empty underlined field.
        If marr(0).Trim <> "" And marr(1).Trim <> "" Then
            bname = marr(0) & " to " & marr(1)
        End If
        bname = UnderlineOn & padcentre(bname, 24) & UnderlineOff
        addline("account  in the return for the period " & bname & " on the Website")

        addline("of Commercial Tax Department of Gujarat State.  Responsibility arising out of")

        addline("omissions and error are binding upon me/us subject to provisions of law.")

        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        addline("Place : " & bname & Space(10) & "Signature")

        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        addline("Date  : " & bname & Space(10) & "Stamp")

        addline(" ")
        ch = False
        If PrintfC1c = True Then
            c1ch = ""
            Dim tot As Double
            ' Challans are matched on the period start date only. With more than one, the page
            ' shows the Part6 val24 total and the count. Otherwise the single Part6 row is read,
            ' even when the count is zero.
            tot = Val(GetValue(_connection, "Select Count(*) from Challan where fromdate = '" & marr(0) & "'"))
            If tot > 1 Then
                c1ch = "Total Amount Paid : " & GetValue(_connection, "Select val24 from Part6 where fromdat = '" & marr(0) & "'") & " (Total " & tot & " Challans)"
            Else
                cmd = New OleDbCommand("Select * from Part6 where Fromdat = ?", _connection)
                cmd.Parameters.AddWithValue("?", marr(0))
                Dim dr As OleDbDataReader
                dr = cmd.ExecuteReader
                dr.Read()
                ' Each part is prefixed with its label only when that part is present. The amount
                ' is shown only when its value is above zero.
                If dr.HasRows = True Then
                    c1ch = IIf(dr.Item("challan").ToString <> "", "Challan Sr.No. : ", "") & dr.Item("challan").ToString
                    c1ch += IIf(Val(dr.Item("val24").ToString) > 0, ", Amount : " & dr.Item("val24").ToString, "")
                    c1ch += IIf(dr.Item("dateofpay").ToString <> "", ", Date : ", "") & dr.Item("dateofpay").ToString
                    c1ch += IIf(dr.Item("bnkamt").ToString <> "", ", Bank : ", "") & dr.Item("bnkamt").ToString
                End If
                cmd.Dispose()
                dr.Close()
            End If
            If c1ch.Trim <> "" Then
                addline("Enclosed : " & "VAT Challan > " & CondenceOn & c1ch & CondenceOff)
                ch = True
            End If
        End If
        If PartyReadCheck8 = True Then
            cstch = ""
            Dim tot8 As Double
            ' Unlike the VAT branch, a count of zero skips the reader entirely, so no CST line is
            ' printed.
            tot8 = Val(GetValue(_connection, "Select Count(*) from CSTChallan where fromdate = '" & marr(0) & "'"))
            If tot8 > 1 Then
                ' For several CST challans, the CHLAMT values are summed by the query itself.
                cstch = cstch & "Total Amount Paid : " & GetValue(_connection, "Select Sum(CHLAMT) from CSTChallan where fromdate = '" & marr(0) & "'") & " (Total " & tot8 & " Challans)"
            ElseIf tot8 = 1 Then
                cmd = New OleDbCommand("Select * from CSTChallan where Fromdate = ?", _connection)
                cmd.Parameters.AddWithValue("?", marr(0))
                Dim dr As OleDbDataReader
                dr = cmd.ExecuteReader
                dr.Read()
                If dr.HasRows = True Then
                    cstch += IIf(dr.Item("CHLNO").ToString <> "", "Challan Sr.No. : ", "") & dr.Item("CHLNO").ToString
                    cstch += IIf(Val(dr.Item("CHLAMT").ToString) > 0, ", Amount : " & dr.Item("CHLAMT").ToString, "")
                    cstch += IIf(Year(CDate(dr.Item("CHLDATE"))) <> 0, ", Date : ", "") & Format(dr.Item("CHLDATE"), "dd/MM/yyyy")
                    cstch += IIf(dr.Item("BNKNAME").ToString <> "", ", Bank : ", "") & dr.Item("BNKNAME").ToString
                End If
                cmd.Dispose()
                dr.Close()
            End If
            If cstch.Trim <> "" Then
                ' When a VAT line was printed, 11 spaces replace "Enclosed : " (also 11
                ' characters) so the CST entry lines up under it.
                addline(IIf(ch, Space(11), "Enclosed : ") & "CST Challan > " & CondenceOn & cstch & CondenceOff)
            End If
        End If
        ' A second copy follows a dashed rule and two blank lines, repeating every buffered line
        ' from index 1 onward; index 0 is not copied. ReDim Preserve allocates a new array, so
        ' clearing str afterwards leaves arrdt intact. For example, 5 buffered lines become 5 + 2
        ' + 4 = 11.
        If PrnCopy = 2 Then
            addline("-".PadRight(78, "-"))
            arrdt = str
            ReDim Preserve arrdt(arrdt.Length + 1)
            arrdt(arrdt.Length - 2) = " "
            arrdt(arrdt.Length - 1) = " "
            For _rowIndex = 1 To str.Length - 1
                ReDim Preserve arrdt(arrdt.Length)
                arrdt(arrdt.Length - 1) = str(_rowIndex)
            Next
            Array.Clear(str, 0, str.Length)
            str = arrdt
        End If
    End Sub
#End Region

#Region "User Details"
    Public Sub PrnUserDet()
        On Error Resume Next
        Dim ds() As Object
        Dim levelId As String
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        ' User accounts come from a separate database file directly under StrDataDir, not the
        ' per-dealer folder. This connection is opened and closed within this routine.
        Dim userConnection As OleDbConnection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\MELVIZA.vat;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        userConnection.Open()
        addtoplines(PSTop, str, PSLines, pstopm)
        addline(Space(28) & BoldOn & UnderlineOn & "USER DETAILS" & UnderlineOff & BoldOff)
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "User Name            Password   Rights" & BoldOff)
        addline("-".PadRight(78, "-"))

        cmd = New OleDbCommand("SELECT * FROM [USER]", userConnection)
        Dim dr As OleDbDataReader
        dr = cmd.ExecuteReader
        While dr.Read()
            ds = New Object() {dr.Item("USERNAME").ToString, dr.Item("PASSWORD").ToString, dr.Item("LEVELID").ToString, ""}
            levelId = ds(2).ToString
            ' When the padright value of LEVELID compares equal to 1, the user is shown simply as
            ' Admin. Otherwise, characters 2 to 11 are each a flag where "1" grants one right.
            If padright(levelId, 1) = 1 Then
                ds(2) = "Admin"
            Else
                ' Dealer rights gather in ds(2) and report rights in ds(3). Each name is joined
                ' with ", " only when text already precedes it.
                ds(2) = IIf(Mid(levelId, 2, 1) = "1", "New Dealer", "")
                ds(2) += IIf(ds(2).ToString.Trim <> "" And Mid(levelId, 3, 1) = "1", ", ", "") & IIf(Mid(levelId, 3, 1) = 1, "Modify Dealer", "")
                ds(2) += IIf(ds(2).ToString.Trim <> "" And Mid(levelId, 4, 1) = "1", ", ", "") & IIf(Mid(levelId, 4, 1) = 1, "Remove Dealer", "")
                ds(2) += IIf(ds(2).ToString.Trim <> "" And Mid(levelId, 5, 1) = "1", ", ", "") & IIf(Mid(levelId, 5, 1) = 1, "Copy Dealer", "")
                ds(3) = IIf(Mid(levelId, 6, 1) = "1", "Print Report", "")
                ds(3) += IIf(ds(3).ToString.Trim <> "" And Mid(levelId, 7, 1) = "1", ", ", "") & IIf(Mid(levelId, 7, 1) = 1, "eFile Return", "")
                ds(3) += IIf(ds(3).ToString.Trim <> "" And Mid(levelId, 8, 1) = "1", ", ", "") & IIf(Mid(levelId, 8, 1) = 1, "Audit Report", "")
                ds(3) += IIf(ds(3).ToString.Trim <> "" And Mid(levelId, 9, 1) = "1", ", ", "") & IIf(Mid(levelId, 9, 1) = 1, "Data Import", "")
                ds(3) += IIf(ds(3).ToString.Trim <> "" And Mid(levelId, 10, 1) = "1", ", ", "") & IIf(Mid(levelId, 10, 1) = 1, "Invoice", "")
                ds(3) += IIf(ds(3).ToString.Trim <> "" And Mid(levelId, 11, 1) = "1", ", ", "") & IIf(Mid(levelId, 11, 1) = 1, "Set Commodity Master", "")
            End If
            ' Name (20 + 1) and password (10 + 1) fill 32 columns, matching the header, so rights
            ' start at column 33.
            ds(0) = padright(ds(0), 20) & Space(1)
            ds(1) = padright(ds(1), 10) & Space(1)
            ds(2) = ds(2).ToString.Trim
            ' The two groups are merged into ds(2) with a bare comma. For example, "New Dealer"
            ' and "Print Report" become "New Dealer,Print Report", and ds(3) is emptied.
            If ds(2).ToString.Trim <> "" And ds(3).ToString.Trim <> "" Then
                ds(2) += ","
            End If
            If ds(3).ToString.Trim <> "" Then
                ds(2) += ds(3).ToString.Trim
                ds(3) = ""
            End If
            ' Text past 46 characters becomes the continuation. If the merged text is shorter than
            ' 46, Substring raises an error that is skipped, leaving ds(3) empty so no extra line
            ' is printed.
            ds(3) = padright(ds(2).ToString.Substring(46), 46)
            ds(2) = padright(ds(2), 46)
            addline(ds(0) & ds(1) & ds(2))
            If ds(3).ToString.Trim <> "" Then
                ' The overflow goes to WrdwrpTxt with 32, the combined name and password width,
                ' and 46, the rights column width.
                WrdwrpTxt(ds(3), 32, 46, False)
            End If
        End While
        ' The reader is fully consumed before the closing rule; the command, reader and connection
        ' are released afterwards.
        addline("-".PadRight(78, "-"))
        cmd.Dispose()
        dr.Close()
        userConnection.Close()
    End Sub
#End Region
End Class
