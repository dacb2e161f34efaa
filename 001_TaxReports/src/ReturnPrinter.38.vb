' Prints the commodity detail section of a tax return and a two-copy registration form into the
' shared line buffer through addline. WrtSaleDet and WrtPurcDet walk every row of ReportBinding10,
' keep the rows that match a party id and entry type, take the commodity print name from
' ReportBinding11, and build fixed-width lines: a 6-char rate, a 30-char name, a blank, an 8-char
' filler and three 11-char amounts, 78 characters of text in all. Before each detail line they
' call PrnHead, which prints its heading and subheading only while the class-level HFlag and
' SHFlag are False and then sets them. Each printed line also adds to the class-level TotVal,
' TotalTax and count. RegForm reads the Registration table over OleDb and prints its first row
' twice, with a page break between the copies.
Imports System.Data.odbc
Imports System.Data.OleDb
imports System.Math

Partial Public Class ReturnPrinter
    ''' <summary>
    ''' Always returns True. Output and totals come back only through addline and the class-level
    ''' fields. The binding is moved to the first row, and each pass reads Rows(Position) and then
    ''' calls MoveNext, so the binding's order must match the table's row order.
    ''' </summary>
    Public Function WrtSaleDet(ByVal pid As Integer, ByVal etype As Integer, ByVal iPrn As Integer)
        found = -1
        Dim str As String, str2 As String, str3 As String, val As Double, taxamt As Double
        ReportBinding10.MoveFirst()
        For _rowIndex = 0 To ReportBinding10.Count - 1
            ' Clears the column buffers on every pass. bname5 is never filled, so it always prints
            ' as 8 spaces.
            bname = "" : bname1 = "" : bname2 = "" : bname3 = "" : bname4 = "" : bname5 = "" : bname6 = ""
            If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("percid") = pid And ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("enttype") = etype Then
                ' Rows with a zero value are skipped, so they print nothing, add nothing to the
                ' totals and leave count unchanged.
                If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val") <> 0 Then
                    ' Entry types 1–3 use fixed rate labels already 6 wide. Any other type uses
                    ' the row's rate, trimmed and suffixed, e.g. " 5" becomes "5%" and is padded
                    ' to "5%    ".
                    Select Case etype
                        Case 1
                            str2 = "1%    "
                        Case 2
                            str2 = "4%    "
                        Case 3
                            str2 = "12.5% "
                        Case Else
                            str2 = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate")
                            str2 = Trim(str2) & "%"
                            str2 = padright(str2, 6)
                    End Select
                    str3 = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("goodid")
                    bname = ""
                    If ReportBinding11.Count > 0 Then
                        ReportBinding11.MoveFirst()
                        ' Find returns the row index of the first matching commodity, or -1. It is
                        ' kept in a String, compared with -1 and turned back with CInt before use.
                        str = ReportBinding11.Find("comid", str3)
                        If str <> -1 Then bname = ReportDataSet11.Tables(0).Rows(CInt(str)).Item("comprn")
                    End If
                    ' Only types 5 and 6 get a fallback label when no commodity name is found.
                    ' Other types print a blank name column.
                    If etype = 5 Or etype = 6 Then
                        If bname = "" Then
                            If etype = 5 Then
                                bname = "With Form"
                            Else
                                bname = "Without Form"
                            End If
                        End If
                    End If
                    bname = padright(bname, 30)
                    bname5 = padright(bname5, 8)
                    val = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
                    bname1 = CStr(val)
                    bname1 = bname1.PadLeft(11)
                    taxamt = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
                    bname4 = CStr(taxamt)
                    bname4 = bname4.PadLeft(11)
                    ' The period is matched on the row's fdate. When no period matches, GroupKey
                    ' keeps whatever value it had before, from an earlier row or call.
                    FieldCount = _natureBindingSource.Find("fromdat", ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("fdate"))
                    If FieldCount <> -1 Then
                        GroupKey = _assessesDataSet.Tables(0).Rows(FieldCount).Item("optn")
                    End If
                    ' With option 0 the value is tax-exclusive and the columns read turnover, tax,
                    ' total: 1000 and 125 print as 1000, 125, 1125. Otherwise val - taxamt goes in
                    ' the first column and val in the last: 1125 and 125 print as 1000, 125, 1125.
                    If GroupKey = 0 Then
                        bname6 = CStr(val + taxamt)
                        bname6 = bname6.PadLeft(11)
                        str = str2 & bname & " " & bname5 & BoldOn & bname1 & bname4 & bname6 & BoldOff
                    Else
                        bname6 = CStr(val - taxamt)
                        bname6 = bname6.PadLeft(11)
                        str = str2 & bname & " " & bname5 & BoldOn & bname6 & bname4 & bname1 & BoldOff
                    End If
                    ' PrnHead is called before every line, but its flags let the heading out only
                    ' ahead of the first detail line.
                    PrnHead(iPrn)
                    addline(str)
                    ' The totals add the raw stored val whichever column layout was used.
                    TotVal = TotVal + val
                    TotalTax = TotalTax + taxamt
                    count = count + 1
                End If
            End If
            ReportBinding10.MoveNext()
        Next _rowIndex
        Return True
    End Function
    ''' <summary>
    ''' iFlag picks the section title. Values 1 and 2 print whenever HFlag is False. Values 3–6 also
    ''' need count to be 0, so a heading is printed only if no detail line has been counted since
    ''' count was last cleared.
    ''' </summary>
    Public Function PrnHead(ByVal iFlag As Integer)
        Dim HStr As String, HStr2 As String, HStr3 As String
        If Not HFlag Then
            HStr = "------------------------------------------------------------------------------"
            HStr2 = "Rate  Goods with HSN Code                       Turnover        Tax      Total"
            ' Builds a rule of 78 dashes, the same width as the detail lines and the centred
            ' titles.
            HStr3 = "-".PadRight(78, "-")
            Select Case iFlag
                Case 1
                    addline(BoldOn & UnderlineOn & padcentre("OUTPUT TAX : COMMODITY DETAILS", 78) & UnderlineOff & BoldOff)
                    addline("Rate  Goods with HSN Code                       Turnover Output Tax      Total")
                    addline(HStr3)
                Case 2
                    addline(BoldOn & UnderlineOn & padcentre("CST DETAILS", 78) & UnderlineOff & BoldOff)
                    addline("Rate  Goods with HSN Code                       Turnover      C S T      Total")
                    addline(HStr3)
                Case 3
                    ' Types 3, 4 and 5 share one heading. They differ only in the subheading
                    ' printed further down.
                    If count = 0 Then
                        addline(BoldOn & UnderlineOn & padcentre("INPUT TAX : COMMODITY DETAILS", 78) & UnderlineOff & BoldOff)
                        addline("Rate  Goods with HSN Code                       Turnover  Input Tax      Total")
                        addline(HStr3)
                    End If
                Case 4
                    If count = 0 Then
                        addline(BoldOn & UnderlineOn & padcentre("INPUT TAX : COMMODITY DETAILS", 78) & UnderlineOff & BoldOff)
                        addline("Rate  Goods with HSN Code                       Turnover  Input Tax      Total")
                        addline(HStr3)
                    End If
                Case 5
                    If count = 0 Then
                        addline(BoldOn & UnderlineOn & padcentre("INPUT TAX : COMMODITY DETAILS", 78) & UnderlineOff & BoldOff)
                        addline("Rate  Goods with HSN Code                       Turnover  Input Tax      Total")
                        addline(HStr3)
                    End If
                Case 6
                    If count = 0 Then
                        addline(BoldOn & UnderlineOn & padcentre("REDUCTION IN TAX CREDIT", 78) & UnderlineOff & BoldOff)
                        addline("Rate  Category                                  Turnover Tax Credit  Reduction")
                        addline(HStr3)
                    End If
            End Select
            ' HFlag is set for any iFlag, even when the count check or an unlisted value printed
            ' no heading. Later calls then skip the heading until HFlag is cleared.
            HFlag = True
        End If
        ' The subheading has its own flag. Clearing SHFlag alone starts a new purchase group under
        ' the same main heading.
        If Not SHFlag Then
            Select Case iFlag
                Case 3
                    addline(BoldOn & "RD CAPITAL GOODS" & BoldOff)
                Case 4
                    addline(BoldOn & "RD OTHER THAN CAPITAL GOODS" & BoldOff)
                Case 5
                    addline(BoldOn & "URD PURCHASE" & BoldOff)
            End Select
            SHFlag = True
        End If
    End Function
    ''' <summary>
    ''' Scans the rows the same way as WrtSaleDet. Here pcat chooses which stored columns supply the
    ''' turnover and tax, and a nonzero period option is applied by lowering the value itself rather
    ''' than by swapping columns.
    ''' </summary>
    Public Function WrtPurcDet(ByVal pid As Integer, ByVal etype As Integer, ByVal iPrn As Integer, ByVal pcat As Integer)
        found = -1
        Dim str As String, str2 As String, str3 As String
        Dim taxamt As Double, val As Double, ctax As Double, RDtax As Double
        ReportBinding10.MoveFirst()
        For _rowIndex = 0 To ReportBinding10.Count - 1
            If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("percid") = pid And ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("enttype") = etype Then
                bname = "" : bname1 = "" : bname2 = "" : bname3 = "" : bname4 = "" : bname5 = "" : bname6 = ""
                str3 = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("goodid")
                bname = ""
                If ReportBinding11.Count > 0 Then
                    ReportBinding11.MoveFirst()
                    str = ReportBinding11.Find("comid", str3)
                    If str <> -1 Then bname = ReportDataSet11.Tables(0).Rows(CInt(str)).Item("comprn")
                End If
                ' Party 0 rows with no commodity name are labelled by entry type: type 1 gets the
                ' manufacturer label and every other type gets the other one.
                If bname = "" Then
                    If pid = 0 Then
                        If etype = 1 Then
                            bname = "B.T. OF MFG."
                        Else
                            bname = "B.T. OF OTHERS"
                        End If
                    End If
                End If
                bname = padright(bname, 30)
                bname5 = padright(bname5, 8)
                str2 = ""
                Select Case etype
                    Case 1
                        str2 = "1%    "
                    Case 2
                        str2 = "4%    "
                    Case 3
                        str2 = "12.5% "
                    ' Unlike the sales listing, the stored rate is neither trimmed nor given a
                    ' percent sign here. It is only padded or cut to 6 characters.
                    Case Else
                        str2 = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate")
                        str2 = padright(str2, 6)
                End Select
                ' The period option is looked up in _ownerSource and _ownerData here, not in the
                ' sources the sales listing uses. On no match GroupKey again keeps its previous
                ' value.
                FieldCount = _ownerSource.Find("fromdat", ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("fdate"))
                If FieldCount <> -1 Then
                    GroupKey = _ownerData.Tables(0).Rows(FieldCount).Item("optn")
                End If
                bname3 = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rate")
                taxamt = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
                ' pcat 7 reads val with ctax, 8 reads val2 with rdtax, and 9 reads txcrdt when
                ' txperc is below 100 and taxamt otherwise. For these three, a nonzero option
                ' treats the value as tax-inclusive, so val 1040 with tax 40 prints 1000. pcat 0
                ' reads val, taxamt and ctax unchanged.
                Select Case pcat
                    Case 7
                        val = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
                        taxamt = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("ctax")
                        If GroupKey <> 0 Then val = val - taxamt
                    Case 8
                        val = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val2")
                        taxamt = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("rdtax")
                        If GroupKey <> 0 Then val = val - taxamt
                    Case 9
                        If ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("txperc") < 100 Then
                            taxamt = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("txcrdt")
                        Else
                            taxamt = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
                        End If
                        val = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
                        If GroupKey <> 0 Then
                            val = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
                            val = val - taxamt
                        End If
                    Case 0
                        val = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("val")
                        taxamt = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("taxamt")
                        ctax = ReportDataSet10.Tables(0).Rows(ReportBinding10.Position).Item("ctax")
                End Select
                ' The zero test runs after pcat has chosen the column, so a row can print for one
                ' category and be skipped for another.
                If val <> 0 Then
                    bname1 = CStr(val)
                    bname1 = bname1.PadLeft(11)
                    bname4 = CStr(taxamt)
                    bname4 = bname4.PadLeft(11)
                    ' For party 0 in category 0 the third column shows the stored ctax. Every
                    ' other case shows val + taxamt, e.g. 1000 + 40 = 1040.
                    If pid = 0 And pcat = 0 Then
                        bname6 = CStr(ctax)
                        bname6 = bname6.PadLeft(11)
                    Else
                        bname6 = CStr(val + taxamt)
                        bname6 = bname6.PadLeft(11)
                    End If
                    str = str2 & bname & " " & bname5 & BoldOn & bname1 & bname4 & bname6 & BoldOff
                    PrnHead(iPrn)
                    addline(str)
                    TotVal = TotVal + val
                    TotalTax = TotalTax + taxamt
                    count = count + 1
                End If
            End If
            ReportBinding10.MoveNext()
        Next _rowIndex
        Return True
    End Function
    ''' <summary>
    ''' Resets the page and line counters, runs Initialize and the top-of-page lines, then rebuilds
    ''' the class-level connection, command, adapter, dataset and binding before reading
    ''' Registration.
    ''' </summary>
    Public Function RegForm()
        ' With Resume Next, a statement that raises an error is skipped and the form goes on. An
        ' empty table or an unreadable field gives missing lines, not an exception.
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        addtoplines(PSTop, str, PSLines, pstopm)
        ' The previous shared objects are disposed before new ones are assigned, so the same
        ' fields can be reused for each form.
        _connection.Dispose() : cmd.Dispose() : _adapter.Dispose() : _bindingSource.Dispose() : _dataSet.Dispose()
        _connection = New OleDbConnection : cmd = New OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter : _dataSet = New DataSet : _bindingSource = New BindingSource
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\MelviZa.vat" & ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        _connection.Open()
        cmd.Connection = _connection
        cmd.CommandText = "select * from Registration"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "Registration")
        _bindingSource.DataSource = _dataSet : _bindingSource.DataMember = "Registration"
        Dim dd As System.DateTime
        ' The first pass prints the customer copy and ends with a page break. The second prints
        ' the company copy and leaves with Exit For, so no trailing break follows it.
        For _rowIndex = 1 To 2
            addline(Space(4) & DoubleWidthOn & "NORTHWIND SOFTWARE CORPORATION" & DoubleWidthOff)
            addline(" ")
            addline(Space(32) & BoldOn & DoubleWidthOn & "MELVIZA" & DoubleWidthOff & BoldOff)
            addline(BoldOn & padcentre("REGISTRATION FORM", 78) & BoldOff)
            addline(padcentre("-----------------", 78))
            If _rowIndex = 1 Then
                addline(padleft("(Customer Copy)", 78))
            Else
                addline(padleft("(Company Copy)", 78))
            End If
            addline(" ")
            addline(padcentre("NAME", 78))
            ' Every field comes from row 0 only, so further registration rows are never printed.
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("Name"), 78) & BoldOff)
            addline(" ")
            addline(padcentre("PROFESSION", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("profession"), 78) & BoldOff)
            addline(" ")
            addline(padcentre("CONTACT PERSON", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("contactperson"), 78) & BoldOff)
            addline(padcentre("DESIGNATION", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("designation"), 78) & BoldOff)
            addline(" ")
            addline(padcentre("ADDRESS", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("address1"), 78) & BoldOff)
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("address2"), 78) & BoldOff)
            addline(padcentre("AREA", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("area"), 78) & BoldOff)
            addline(padcentre("CITY", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("city") & " - " & _dataSet.Tables(0).Rows(0).Item("pincode"), 78) & BoldOff)
            addline(" ")
            addline(padcentre("PHONE NUMBER", 78))
            ' The phone line joins STD code, phone1 and phone2 as "(std) phone1,phone2" before
            ' centring.
            addline(BoldOn & padcentre("(" + _dataSet.Tables(0).Rows(0).Item("std") + ") " + _dataSet.Tables(0).Rows(0).Item("phone1") + "," + _dataSet.Tables(0).Rows(0).Item("phone2"), 78) & BoldOff)
            addline(padcentre("MOBILE", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("mobile"), 78) & BoldOff)
            addline(padcentre("E-MAIL", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("email"), 78) & BoldOff)
            addline(" ")
            addline(padcentre("INSTALLATION DATE", 78))
            dd = _dataSet.Tables(0).Rows(0).Item("dateinstall")
            ' The install date is printed as day/month/year with two-digit day and month.
            addline(BoldOn & padcentre(Format(dd, "dd/MM/yyyy"), 78) & BoldOff)
            addline(" ")
            addline(padcentre("REGISTRATION KEY", 78))
            addline(BoldOn & padcentre(ConvWithSep(_dataSet.Tables(0).Rows(0).Item("RegKey")), 78) & BoldOff)
            addline(" ")
            addline(padcentre("ACTIVATION KEY", 78))
            addline(" ")
            ' Prints six blank groups of four for the activation key to be written in by hand.
            addline(padcentre("_ _ _ _ -  _ _ _ _ -  _ _ _ _ -  _ _ _ _ -  _ _ _ _ -  _ _ _ _", 78))
            addline(" ")
            addline(padcentre("INSTALLED BY (Sign)", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("installedby"), 78) & BoldOff)
            addline(" ")
            addline(padcentre("SOFTWARE SERIAL NUMBER", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("Prefix") & _dataSet.Tables(0).Rows(0).Item("SrNo"), 78) & BoldOff)
            addline(" ")
            addline(padcentre("INSTALLED AT", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("InstPath"), 78) & BoldOff)
            addline(padcentre("Operating System", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("OpSystem"), 78) & BoldOff)
            addline(" ")
            addline(padcentre("VISITING CARD, STAMP & SIGN", 78))
            addline(" ")
            addline(" ")
            addline(" ")
            If _rowIndex = 1 Then
                putpagebreak("")
            Else
                Exit For
            End If
        Next _rowIndex
        ' The connection is closed and every object created above is disposed once both copies are
        ' written.
        _connection.Close()
        _connection.Dispose() : cmd.Dispose() : _adapter.Dispose() : _bindingSource.Dispose() : _dataSet.Dispose()
    End Function
    ''' <summary>
    ''' Cuts the key into six 4-character groups joined by dashes: "ABCDEFGHIJKLMNOPQRSTUVWX"
    ''' becomes "ABCD-EFGH-IJKL-MNOP-QRST-UVWX". Mid returns short or empty pieces past the end, so
    ''' a 10-character key gives "ABCD-EFGH-IJ---", and characters after the 24th are dropped.
    ''' </summary>
    Private Function ConvWithSep(ByVal RKey As String) As String
        ConvWithSep = Mid(RKey, 1, 4) + "-" + Mid(RKey, 5, 4) + "-" + Mid(RKey, 9, 4) + "-" + Mid(RKey, 13, 4) + "-" + Mid(RKey, 17, 4) + "-" + Mid(RKey, 21, 4)
    End Function
End Class
