' Builds the printable text lines for tax report sections: detail rows for sales and purchases,
' the section headings above them, and a two-copy registration form read from a local database
' file. WrtSaleDet and WrtPurcDet walk TransactionSource from its first row and keep the rows
' whose percid and enttype match the arguments. For each row they look up the commodity print name
' and call PrnHead just before addline, so a heading appears only above the first printed row. All
' three share class-level state: the bname scratch fields, the HFlag and SHFlag heading flags,
' count, the TotVal and _totalTax running totals, and OptionValue, which carries over from row to
' row. HFlag and SHFlag are only ever set here, never cleared, so another heading prints only
' after something else resets them.
Imports System.Data.OleDb
Partial Public Class TaxFormReport


    ''' <summary>
    ''' Adds a line with HdStr padded by padright to padv characters, followed by the amount
    ''' right-aligned in 12 characters in bold. A zero amount adds nothing. The function returns
    ''' True either way.
    ''' </summary>
    Public Function ChkAddline(ByVal AmtVal As Double, ByVal HdStr As String, ByVal padv As Integer)
        If AmtVal <> 0 Then
            bname = padright(HdStr, padv)
            ' The Double goes through default string conversion, so decimals are not fixed: 150.5
            ' prints as "150.5" and 150 prints as "150".
            bname1 = AmtVal
            bname1 = BoldOn + bname1.PadLeft(12) + BoldOff
            addline(bname + bname1)
        End If
        Return True
    End Function

    ''' <summary>
    ''' Writes one line for each transaction row whose percid equals pid, whose enttype equals etype
    ''' and whose val is nonzero. For each such row it adds val to TotVal and taxamt to _totalTax
    ''' and increments count. iPrn only chooses the heading passed to PrnHead. Returns True.
    ''' </summary>
    Public Function WrtSaleDet(ByVal pid As Integer, ByVal etype As Integer, ByVal iPrn As Integer)
        Dim rowno As String
        Dim salesdet As String
        Dim goodid As String
        Dim rta As String
        Dim val, ctax, lineTotal As Double

        found = -1
        ' The loop only counts rows and reads through TransactionSource.Position, so MoveFirst is
        ' needed to start at row 0 and MoveNext at the end of each pass to advance.
        TransactionSource.MoveFirst()
        For _rowIndex = 0 To TransactionSource.Count - 1
            ' The scratch fields are cleared on every pass so no text leaks in from the previous
            ' row. bname5 is never filled here, so it always prints as 8 blanks.
            bname = ""
            bname1 = ""
            bname2 = ""
            bname3 = ""
            bname4 = ""
            bname5 = ""
            bname6 = ""
            If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("percid") = pid And TransactionData.Tables(0).Rows(TransactionSource.Position).Item("enttype") = etype Then
                If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val") <> 0 Then
                    ' Enttypes 1 to 3 get fixed six-character rate labels. Any other type reads
                    ' the rate column, trims it and adds "%": a rate of "5" becomes "5%    ".
                    Select Case etype
                        Case 1
                            rta = "1%    "
                        Case 2
                            rta = "4%    "
                        Case 3
                            rta = "12.5% "
                        Case Else
                            rta = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rate")
                            rta = Trim(rta) & "%"
                            rta = padright(rta, 6)
                    End Select
                    goodid = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("goodid")
                    bname = ""
                    ' Find returns the index of the first row whose comid matches goodid, or -1.
                    ' With no match, or an empty commodity list, the name stays blank.
                    If CommoditySource.Count > 0 Then
                        CommoditySource.MoveFirst()
                        rowno = CommoditySource.Find("comid", goodid)
                        If rowno <> -1 Then
                            bname = CommodityData.Tables(0).Rows(rowno).Item("comprn")
                        End If
                    End If
                    ' Only enttypes 5 and 6 fall back to a text when no commodity name was found.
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
                    val = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                    bname1 = val
                    bname1 = bname1.PadLeft(11)

                    ctax = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                    bname4 = ctax
                    bname4 = bname4.PadLeft(11)

                    ' The option comes from the assessment row whose fromdat equals the
                    ' transaction's fdate. If no row matches, OptionValue keeps whatever an
                    ' earlier row or call left in it.
                    OptionRow = _assessBindingSource.Find("fromdat", TransactionData.Tables(0).Rows(TransactionSource.Position).Item("fdate"))
                    If OptionRow <> -1 Then
                        OptionValue = _assessDataSet.Tables(0).Rows(OptionRow).Item("optn")
                    End If
                    ' With option 0, val is a net amount and the columns are turnover, tax, val
                    ' plus tax. Otherwise val already includes tax, so the net figure val minus
                    ' tax comes first and val last. Example with val 1125 and tax 125: option 0
                    ' prints 1125, 125, 1250; any other option prints 1000, 125, 1125.
                    If OptionValue = 0 Then
                        lineTotal = val + ctax
                        bname6 = lineTotal
                        bname6 = bname6.PadLeft(11)
                        salesdet = rta & bname & " " & bname5 & BoldOn & bname1 & bname4 & bname6 & BoldOff
                    Else
                        lineTotal = val - ctax
                        bname6 = lineTotal
                        bname6 = bname6.PadLeft(11)
                        salesdet = rta & bname & " " & bname5 & BoldOn & bname6 & bname4 & bname1 & BoldOff
                    End If
                    ' PrnHead runs before every detail line, but it only prints while its flags
                    ' are still false. If no row qualifies, no heading is written at all.
                    PrnHead(iPrn)
                    addline(salesdet)
                    ' The totals add the stored val, not lineTotal, whatever the option is.
                    TotVal = TotVal + val
                    _totalTax = _totalTax + ctax
                    count += 1
                End If
            End If
            TransactionSource.MoveNext()
        Next
        Return True
    End Function

    ''' <summary>
    ''' Prints, once until HFlag is reset, the centred title, the column caption and a 78-dash rule
    ''' for the section chosen by iFlag. Then it prints, once until SHFlag is reset, a bold
    ''' subheading for purchase groups 3 to 5. For flags 3 to 6 the title prints only while count is
    ''' 0. So when several purchase groups follow each other without count being reset, later groups
    ''' get just their subheading. Flags 1 and 2 ignore count.
    ''' </summary>
    Public Function PrnHead(ByVal iFlag As Integer)

        Dim hStr0, hStr1, hStr2 As String

        If HFlag = False Then
            hStr0 = "------------------------------------------------------------------------------"
            hStr1 = "Rate  Goods with HSN Code                       Turnover        Tax      Total"
            hStr2 = "-".PadRight(78, "-"c)
            Select Case iFlag
                Case 1
                    addline(BoldOn & UnderlineOn & padcentre("OUTPUT TAX : COMMODITY DETAILS", 78) & UnderlineOff & BoldOff)
                    addline("Rate  Goods with HSN Code                       Turnover Output Tax      Total")
                    addline(hStr2)
                Case 2
                    addline(BoldOn & UnderlineOn & padcentre("CST DETAILS", 78) & UnderlineOff & BoldOff)
                    addline("Rate  Goods with HSN Code                       Turnover      C S T      Total")
                    addline(hStr2)
                Case 3
                    If count = 0 Then
                        addline(BoldOn & UnderlineOn & padcentre("INPUT TAX : COMMODITY DETAILS", 78) & UnderlineOff & BoldOff)
                        addline("Rate  Goods with HSN Code                       Turnover  Input Tax      Total")
                        addline(hStr2)
                    End If
                Case 4
                    If count = 0 Then
                        addline(BoldOn & UnderlineOn & padcentre("INPUT TAX : COMMODITY DETAILS", 78) & UnderlineOff & BoldOff)
                        addline("Rate  Goods with HSN Code                       Turnover  Input Tax      Total")
                        addline(hStr2)
                    End If
                Case 5
                    If count = 0 Then
                        addline(BoldOn & UnderlineOn & padcentre("INPUT TAX : COMMODITY DETAILS", 78) & UnderlineOff & BoldOff)
                        addline("Rate  Goods with HSN Code                       Turnover  Input Tax      Total")
                        addline(hStr2)
                    End If
                Case 6
                    If count = 0 Then
                        addline(BoldOn & UnderlineOn & padcentre("REDUCTION IN TAX CREDIT", 78) & UnderlineOff & BoldOff)
                        addline("Rate  Category                                  Turnover Tax Credit  Reduction")
                        addline(hStr2)
                    End If
            End Select
            ' HFlag is set even when no title was printed, because count was nonzero or iFlag was
            ' outside 1 to 6. No title will follow until it is cleared.
            HFlag = True
        End If
        ' SHFlag is separate from HFlag so that each purchase group can get its own subheading
        ' under a shared title. It is also set for flags 1, 2 and 6, which have no subheading.
        If SHFlag = False Then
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
    ''' Does the same scan as WrtSaleDet for purchase rows, but pcat picks the columns used for
    ''' turnover and tax. The zero test comes after that choice, and the option is read from
    ''' _ownerBinding instead of the assessment source. Returns True.
    ''' </summary>
    Public Function WrtPurcDet(ByVal pid As Integer, ByVal etype As Integer, ByVal iPrn As Integer, ByVal pcat As Integer)
        Dim rowno As String
        Dim salesdet As String
        Dim goodid As String
        Dim rta As String
        Dim val, ctax, lineTotal, creditAmt As Double

        found = -1

        TransactionSource.MoveFirst()
        For _rowIndex = 0 To TransactionSource.Count - 1
            If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("percid") = pid And TransactionData.Tables(0).Rows(TransactionSource.Position).Item("enttype") = etype Then
                bname = ""
                bname1 = ""
                bname2 = ""
                bname3 = ""
                bname4 = ""
                bname5 = ""
                bname6 = ""
                goodid = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("goodid")
                bname = ""
                If CommoditySource.Count > 0 Then
                    CommoditySource.MoveFirst()
                    rowno = CommoditySource.Find("comid", goodid)
                    If rowno <> -1 Then
                        bname = CommodityData.Tables(0).Rows(rowno).Item("comprn")
                    End If
                End If
                ' The fallback names apply only to pid 0: enttype 1 gets the manufacturer text and
                ' every other enttype the "others" text.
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
                rta = ""
                Select Case etype
                    Case 1
                        rta = "1%    "
                    Case 2
                        rta = "4%    "
                    Case 3
                        rta = "12.5% "
                    ' Unlike the sales rows, this rate text is neither trimmed nor given a "%"
                    ' sign.
                    Case Else
                        rta = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rate")
                        rta = padright(rta, 6)
                End Select
                OptionRow = _ownerBinding.Find("fromdat", TransactionData.Tables(0).Rows(TransactionSource.Position).Item("fdate"))
                If OptionRow <> -1 Then
                    OptionValue = _ownerDataSet.Tables(0).Rows(OptionRow).Item("optn")
                End If
                bname3 = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rate")
                ctax = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                ' The pcat values map to columns as follows. 7 uses val and ctax, and 8 uses val2
                ' and rdtax. 9 uses val, with txcrdt as tax when txperc is below 100 and taxamt
                ' otherwise. 0 uses val and taxamt, and keeps ctax aside as creditAmt. For 7, 8
                ' and 9 a nonzero option turns val into val minus tax. For any other pcat, val is
                ' never assigned and stays 0, so no row is printed.
                Select Case pcat
                    Case 7
                        val = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                        ctax = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("ctax")
                        If OptionValue <> 0 Then
                            val = val - ctax
                        End If
                    Case 8
                        val = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val2")
                        ctax = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("rdtax")
                        If OptionValue <> 0 Then
                            val = val - ctax
                        End If
                    Case 9
                        ' Example: with txperc 50 the tax column shows txcrdt; with txperc 100 it
                        ' shows the full taxamt.
                        If TransactionData.Tables(0).Rows(TransactionSource.Position).Item("txperc") < 100 Then
                            ctax = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("txcrdt")
                        Else
                            ctax = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                        End If
                        val = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                        If OptionValue <> 0 Then
                            val = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                            val = val - ctax
                        End If
                    Case 0
                        val = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("val")
                        ctax = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("taxamt")
                        creditAmt = TransactionData.Tables(0).Rows(TransactionSource.Position).Item("ctax")
                End Select

                If val <> 0 Then
                    bname1 = val
                    bname1 = bname1.PadLeft(11)

                    bname4 = ctax
                    bname4 = bname4.PadLeft(11)
                    ' For pid 0 with pcat 0, the last column shows the credit amount taken from
                    ' ctax instead of turnover plus tax.
                    If pid = 0 And pcat = 0 Then
                        bname6 = creditAmt
                        bname6 = bname6.PadLeft(11)
                    Else
                        ' The total is always val plus tax here, even after the option has made
                        ' val net. Example: val 1125, tax 125 and a nonzero option give a net val
                        ' of 1000 and a total of 1125.
                        lineTotal = val + ctax
                        bname6 = lineTotal
                        bname6 = bname6.PadLeft(11)
                    End If

                    salesdet = rta & bname & " " & bname5 & BoldOn & bname1 & bname4 & bname6 & BoldOff
                    PrnHead(iPrn)
                    addline(salesdet)
                    TotVal = TotVal + val
                    _totalTax = _totalTax + ctax
                    count += 1
                End If
            End If
            TransactionSource.MoveNext()
        Next
        Return True
    End Function

    ''' <summary>
    ''' Resets the print counters, starts a new report with its top lines and reloads the
    ''' Registration table. It then prints two copies of a form built from the table's first row,
    ''' with a page break between them. It has no Return, so it returns Nothing.
    ''' </summary>
    Public Function RegForm()
        ' Any failing statement is skipped and execution goes on at the next line. So a disposal
        ' of an object that is Nothing, or a field that cannot be converted, drops that step
        ' instead of stopping the form.
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()

        addtoplines(PSTop, str, PSLines, pstopm)

        ' The old data objects are disposed before the fields are replaced with new ones, and the
        ' new ones are disposed again after printing.
        _connection.Dispose()
        cmd.Dispose()
        _dataAdapter.Dispose()
        _bindingSource.Dispose()
        _dataSet.Dispose()

        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\MelviZa.vat;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
        _connection.Open()
        cmd.Connection = _connection
        cmd.CommandText = "select * from Registration"
        cmd.ExecuteNonQuery()
        ' The adapter reuses the same command to fill a table named Registration, and the binding
        ' source is bound to that member.
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "Registration")

        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Registration"

        Dim i As Integer
        ' The first pass prints the customer copy and ends with a page break. The second prints
        ' the company copy and leaves through Exit For, so no trailing page break is added.
        For i = 1 To 2
            addline(Space(4) + DoubleWidthOn + "MELLAVEL TECHNOLOGY INDIA LIMITED" + DoubleWidthOff)
            addline(" ")
            addline(Space(32) + BoldOn + DoubleWidthOn + "MELVIZA" + DoubleWidthOff + BoldOff)
            addline(BoldOn & padcentre("REGISTRATION FORM", 78) & BoldOff)
            addline(padcentre("-----------------", 78))
            If i = 1 Then
                addline(padleft("(Customer Copy)", 78))
            Else
                addline(padleft("(Company Copy)", 78))
            End If
            addline(" ")
            addline(padcentre("NAME", 78))
            ' Every field is read from row 0 only. Other registration rows are ignored.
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
            addline(BoldOn & padcentre("(" + _dataSet.Tables(0).Rows(0).Item("std") + ") " + _dataSet.Tables(0).Rows(0).Item("phone1") + "," + _dataSet.Tables(0).Rows(0).Item("phone2"), 78) & BoldOff)
            addline(padcentre("MOBILE", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("mobile"), 78) & BoldOff)
            addline(padcentre("E-MAIL", 78))
            addline(BoldOn & padcentre(_dataSet.Tables(0).Rows(0).Item("email"), 78) & BoldOff)
            addline(" ")
            addline(padcentre("INSTALLATION DATE", 78))
            Dim dt As DateTime
            ' The install date is converted to DateTime and printed in day/month/year order, for
            ' example 05/03/2020.
            dt = _dataSet.Tables(0).Rows(0).Item("dateinstall")
            addline(BoldOn & padcentre(Format$(dt, "dd/MM/yyyy"), 78) & BoldOff)
            addline(" ")
            addline(padcentre("REGISTRATION KEY", 78))
            ' The stored key is shown in four-character groups so it can be compared against the
            ' blank activation template below it.
            addline(BoldOn & padcentre(ConvWithSep(_dataSet.Tables(0).Rows(0).Item("RegKey")), 78) & BoldOff)
            addline(" ")
            addline(padcentre("ACTIVATION KEY", 78))
            addline(" ")
            ' The blank template has six groups, the same layout ConvWithSep gives the
            ' registration key, so the activation key can be written in by hand.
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
            If i = 1 Then
                putpagebreak()
            Else
                Exit For
            End If
        Next

        ' The connection is closed before disposal here. At the start of the method the objects
        ' were only disposed.
        _connection.Close()
        _connection.Dispose()
        cmd.Dispose()
        _dataAdapter.Dispose()
        _bindingSource.Dispose()
        _dataSet.Dispose()

    End Function

    ''' <summary>
    ''' Splits the first 24 characters into six groups of four, joined by dashes. Characters after
    ''' the 24th are dropped. Mid returns short or empty pieces past the end, so the 10-character
    ''' key "ABCDEFGHIJ" gives "ABCD-EFGH-IJ---".
    ''' </summary>
    Private Function ConvWithSep(ByVal RKey As String) As String
        ConvWithSep = Mid(RKey, 1, 4) & "-" & Mid(RKey, 5, 4) & "-" & Mid(RKey, 9, 4) & "-" & Mid(RKey, 13, 4) & "-" & Mid(RKey, 17, 4) & "-" & Mid(RKey, 21, 4)
    End Function

End Class
