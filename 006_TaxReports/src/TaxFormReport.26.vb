' Builds fixed-width text reports as arrays of printer lines that carry bold, underline and
' double-width control strings. main207 draws a tax challan from the current binding-source row
' and from row 0 of the assessee data. registration draws a registration form from the first
' Registration row. Page breaks append a page-number footer and a form-feed entry to str when
' countline reaches pagespagel. The shared counters PSLines, countline and count carry state
' between these methods, and InitializeReport resets them before a report is built.
Imports System.Data
Imports System.Data.OleDb

Partial Public Class TaxFormReport
    ''' <summary>
    ''' Lays out the challan in 78 columns. Amounts and dates come by column name from the _dataSet
    ''' row at _bindingSource.Position, and the dealer's name, address and registration number come
    ''' by column index from row 0 of _assessesDataSet.
    ''' </summary>
    Sub main207()
        ' A failing read or conversion skips only that statement. bname or bname1 then keeps its
        ' earlier text, and the line is still emitted with it.
        On Error Resume Next
        ' Width 78 matches the dashed rules, so the title centres over the form body.
        addline(BoldOn & padcentre("CHALLAN", 78) & BoldOff)
        addline(BoldOn & padcentre("UNDER THE GUJARAT VALUE ADDED TAX ACT, 2003", 78) & BoldOff)
        addline(" ")
        addline("040 -Sales Tax- Receipts under the Act.")
        addline("Challan of tax, penalty, interest and cost awarded by Tribunal paid to the")
        ' The bank name is padded to 35 columns so that "Treasury/Sub Treasury" always starts at
        ' the same column.
        bname2 = _dataSet.Tables(0).Rows(_bindingSource.Position)("bankname")
        bname2 = BoldOn & UnderlineOn & padright(bname2, 35) & UnderlineOff & BoldOff
        addline(bname2 & "Treasury/Sub Treasury")
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("fromdate")
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position)("todate")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("For the period From :" & bname & " To " & bname1)
        addline("-".PadRight(78, "-"))
        addline("By Whom Tendered            Payment on account of                       Amount")
        addline("-".PadRight(78, "-"))
        addline("                            (01) The Collection under the Act,")
        addline("                                 (Treasury code 0040 00 110 01 1 )")
        addline(" ")

        ' Column 14 holds the name printed beside item (a). The 28-column pad keeps the item
        ' labels aligned in the right half.
        bname = _assessesDataSet.Tables(0).Rows(0).Item(14)
        bname = BoldOn & UnderlineOn & padright(bname, 28) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position)("taxsec13")
        ' Amounts are right-aligned in 11 columns with PadLeft so they line up under the "Amount"
        ' heading.
        bname1 = BoldOn & UnderlineOn & bname1.PadLeft(11) & UnderlineOff & BoldOff
        addline(bname & "    (a) Tax under section 13 of the Act" & bname1)


        bname = _assessesDataSet.Tables(0).Rows(0).Item(14)
        ' Carries the part of a name longer than 28 characters onto its own line. For a
        ' 40-character name, Mid from position 29 yields its last 12 characters, padded to 22. A
        ' shorter name gives 22 spaces, so the line count stays the same.
        If Len(bname) > 28 Then
            bname = BoldOn & UnderlineOn & padright(Mid(bname, 29, Len(bname)), 22) & UnderlineOff & BoldOff
        Else
            bname = Space(22)
        End If
        addline(bname)

        bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("purchtax")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("Name & Address of the           (b) Purchase Tax U/s. 9            " & bname)
        addline("Person on whose behalf      ")

        bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("lumptax")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("money is paid                   (c) Lump sum Tax U/s. 14/14A       " & bname)


        addline(" ")

        bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("taxdeduc")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        ' Joins address columns 1 to 3 with commas. If any item cannot be combined into a string,
        ' the statement is skipped and the earlier text is printed.
        bname1 = _assessesDataSet.Tables(0).Rows(0).Item(1) + "," + _assessesDataSet.Tables(0).Rows(0).Item(2) + "," + _assessesDataSet.Tables(0).Rows(0).Item(3)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 28) & UnderlineOff & BoldOff
        addline(bname1 & "    (d) Tax Deducted at source U/s. 57B" & bname)

        bname1 = _assessesDataSet.Tables(0).Rows(0).Item(4) + "," + _assessesDataSet.Tables(0).Rows(0).Item(5)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 28) & UnderlineOff & BoldOff
        addline(bname1)
        ' The deposits amount is read here but printed only after the next address line is built,
        ' beside item (e).
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("deposits")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(0).Item(6) + "," + _assessesDataSet.Tables(0).Rows(0).Item(7)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 28) & UnderlineOff & BoldOff

        addline(bname1 & "    (e) Deposits U/s. 22               " & bname)


        bname = _assessesDataSet.Tables(0).Rows(0).Item(8) + "," + _assessesDataSet.Tables(0).Rows(0).Item(9)
        bname = BoldOn & UnderlineOn & padright(bname, 28) & UnderlineOff & BoldOff
        addline(bname)
        addline(" ")

        bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("surcharge")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("Registration No.            (02) Surcharge under the Act.          " & bname)

        ' Column 23 is printed under the "Registration No." label, padded to 15 columns.
        bname = _assessesDataSet.Tables(0).Rows(0).Item(23)
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline(bname & "                  (Treasury code 0040 00 110 02 8)")
        addline(" ")

        bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("fees")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("                            (03) Licence and Registration Fees     " & bname)
        addline("                                 under the Act.")
        addline("                                (Treasury code 0040 00 110 03 5)")
        addline(" ")

        ' The total is shown here in figures after "Rupees". It is shown again in words below and
        ' on the Total row.
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("total")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff

        addline("Rupees" & bname & "/-         (04) Other Reciept under the Act.  ")
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("total")

        ' convamttxt gives the total in words. The first part goes on the "In Words" line, and the
        ' rest is spread into the left column beside penalty, interest and cost. Each later piece
        ' is set only when the text reaches that piece's start position; otherwise it is blank.
        ' For example, a 30-character text fills WordsLine2 from character 21 and leaves
        ' WordsLine3 and WordsLine4 blank.
        bname = convamttxt(bname)
        If bname.Length > 20 Then
            WordsLine2 = Mid(bname, 21, 48)
        Else
            WordsLine2 = ""
        End If
        ' Padding every piece to 28, even when blank, keeps the item labels on the following rows
        ' in their columns.
        WordsLine2 = padright(WordsLine2, 28)
        If bname.Length > 48 Then
            WordsLine3 = Mid(bname, 49, 77)
        Else
            WordsLine3 = ""
        End If
        WordsLine3 = padright(WordsLine3, 28)
        If bname.Length > 77 Then
            WordsLine4 = Mid(bname, 77, 95)
        Else
            WordsLine4 = ""
        End If
        WordsLine4 = padright(WordsLine4, 28)
        ' The words text is padded to 20 columns so the treasury code after it stays at a fixed
        ' position.
        addline("In Words " & BoldOn & padright(bname, 20) & BoldOff & "    (Treasury code 0040 00 110 04 2)")
        addline(" ")

        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position)("penalty")
        bname1 = BoldOn & UnderlineOn & bname1.PadLeft(11) & UnderlineOff & BoldOff
        addline(BoldOn & WordsLine2 & BoldOff & "    (a) Penalty                        " & bname1)
        addline(" ")
        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position)("interest")
        bname1 = BoldOn & UnderlineOn & bname1.PadLeft(11) & UnderlineOff & BoldOff
        addline(BoldOn & WordsLine3 & BoldOff & "    (b) Interest                       " & bname1)
        addline(" ")
        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position)("cost")
        bname1 = BoldOn & UnderlineOn & bname1.PadLeft(11) & UnderlineOff & BoldOff
        addline(BoldOn & WordsLine4 & BoldOff & "    (c) Cost awarded by the Tribunal   " & bname1)
        addline(" ")

        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position)("date")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 14) & UnderlineOff & BoldOff
        bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("composition")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("Date " & bname1 & "             (d) Composition Money              " & bname)

        bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("total")
        bname = BoldOn & UnderlineOn & bname.PadLeft(11) & UnderlineOff & BoldOff
        addline("                            Total                                  " & bname)
        addline(" ")
        addline(" ")
        addline("Signature of Dealer or his")
        addline("authorised Person")

        ' The treasury section is fixed text with blank rules, filled in by hand on the printed
        ' copy.
        addline("-".PadRight(78, "-"))
        addline(BoldOn & UnderlineOn & "For Use in the Treasury/Bank" & UnderlineOff & BoldOff)
        addline("     1. RECEIVED PAYMENT OF Rs.________________ (In Figure)")
        addline("        (Rupees)      _____________________________________")
        addline("     2. Date of Entry _____________________________________")
        addline("     3. Challan No.   _____________________________________")
        addline("     Treasurer                             Treasury Officer/Banker")
        addline(" ")
        addline("     _______________________                      _____________________________")
    End Sub
    ''' <summary>
    ''' Adds a page break when countline equals pagespagel. It advances PSLines before each write,
    ''' so the footer and the form feed go into two new slots after the current PSLines. It then
    ''' resets countline and moves count to the next page number.
    ''' </summary>
    Sub checkpagebreak()
        If countline = pagespagel Then
            PSLines = PSLines + 1
            ReDim Preserve str(PSLines)
            Dim scnt As String
            ' scnt holds count as text so its Length can size the trailing pad. For count 3, the
            ' line is 37 spaces, "(3)" and 38 spaces, 78 columns in all.
            scnt = count
            str(PSLines) = " ".PadRight(37, " ") & "(" & scnt & ")" & " ".PadRight(39 - scnt.Length, " ")
            countline = 0
            count = count + 1
            PSLines = PSLines + 1
            ReDim Preserve str(PSLines)
            str(PSLines) = Chr(12)
        End If
    End Sub
    ''' <summary>
    ''' Delegates to the overridable putpagebreak, so a derived report can change what a page break
    ''' writes.
    ''' </summary>
    Public Sub chkpagebreak()
        If countline = pagespagel Then
            putpagebreak()
        End If
    End Sub
    ''' <summary>
    ''' Unlike checkpagebreak, this writes the footer into the current PSLines slot and then
    ''' advances past each entry it writes. With PrntHeadOnTop, the footer is a dashed rule. After
    ''' the form feed it writes a header: the dealer name (column 14), the TIN (column 23) with the
    ''' period marr(0) to marr(1), and a rule. countline is reset before the header, so the header
    ''' lines are not counted toward the next page, but count is incremented for each of them.
    ''' </summary>
    Overridable Sub putpagebreak()
        Dim scnt As String
        ReDim Preserve str(PSLines)
        If PrntHeadOnTop = True Then
            scnt = count
            str(PSLines) = "-".PadRight(37, "-") & "(" & scnt & ")" & "-".PadRight(39 - scnt.Length, "-")
            countline = 0
            PSLines = PSLines + 1
            ReDim Preserve str(PSLines)
            str(PSLines) = Chr(12)
            PSLines = PSLines + 1
            count = count + 1
            ReDim Preserve str(PSLines)
            str(PSLines) = "Dealer : " & BoldOn & Trim(_dataSet.Tables(0).Rows(0).Item(14)) & BoldOff
            PSLines = PSLines + 1
            count = count + 1
            ReDim Preserve str(PSLines)
            str(PSLines) = "TIN No.: " + BoldOn + _dataSet.Tables(0).Rows(0).Item(23) + BoldOff + Space(20) + "  Period " + "From " + BoldOn + marr(0) + BoldOff + " To " + BoldOn + marr(1) + BoldOff
            PSLines = PSLines + 1
            count = count + 1
            ReDim Preserve str(PSLines)
            str(PSLines) = "-".PadRight(78, "-")
            PSLines = PSLines + 1
            count = count + 1
        Else
            scnt = count
            str(PSLines) = " ".PadRight(37, " ") & "(" & scnt & ")" & " ".PadRight(39 - scnt.Length, " ")
            countline = 0
            PSLines = PSLines + 1
            ReDim Preserve str(PSLines)
            str(PSLines) = Chr(12)
            PSLines = PSLines + 1
            count = count + 1
        End If
    End Sub

    ''' <summary>
    ''' Returns the end column of ostr when it is centred in val columns, i.e. the left margin plus
    ''' the text length. For val 78 and a 10-character ostr, this gives 34 + 10 = 44. The division
    ''' yields a Double that is rounded when stored as an Integer.
    ''' </summary>
    Function CenteredOffset(ByVal val As Integer) As Integer
        CenteredOffset = ((val - ostr.Length) / 2) + ostr.Length
    End Function
    Function SingleRuleLine() As String
        Return "--------------------------------------------------------------------------"
    End Function
    Function longline() As String
        longline = "----------------------------------------------------------------------------------------------------------------------------------"
    End Function

    ''' <summary>
    ''' Before financial year 2008, the setup depends on PeriodCheck5 and then PageBreakSetting,
    ''' which must be exactly "FALSE" to take the releaseVariables path. Otherwise PeriodCheck4
    ''' selects window settings. When neither flag is set, no setup runs. From 2008 on, initlize
    ''' always runs. count is set to 1 after setup, so a report always starts numbering at page 1.
    ''' </summary>
    Public Sub InitializeReport()
        PSLines = 0
        countline = 0

        create_connection()
        If FinancialYear < 2008 Then
            If PeriodCheck5 = True Then
                If PageBreakSetting = "FALSE" Then
                    releaseVariables()
                Else
                    initlize()
                End If

            Else
                If PeriodCheck4 = True Then
                    PsLeft1 = LeftMarginDefault
                    PSTop = pstopm
                    setwindowsvariable()
                End If
            End If
        Else
            initlize()
        End If
        count = 1
        closeconnection()
    End Sub
    ''' <summary>
    ''' Val takes the leading numeric part of dval, so non-numeric text gives 0. The value is
    ''' rounded to 2 decimals, or to a whole number when type is 0. Math.Round rounds halves to even
    ''' by default, so "2.5" gives 2 and "3.5" gives 4 in whole-number mode.
    ''' </summary>
    Function valconv(ByVal dval As String, ByVal [type] As String) As String
        ' 1 for decimal
        ' 0 for interger
        valconv = Math.Round(Val(dval), 2)
        If [type] = 0 Then
            valconv = Math.Round(Val(dval))
        End If
    End Function
    ''' <summary>
    ''' Resets the counters, runs the page setup, then reopens the connection on the data file under
    ''' StrDataDir and loads the Registration table. An OleDbException is swallowed, so the form is
    ''' then built from whatever _dataSet already holds. Only row 0 is printed.
    ''' </summary>
    Public Sub registration()
        lines = 0
        count = 1
        InitializeReport()


        Try
            _connection.Close()


            _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\MelviZa.vat;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            _connection.Open()
            cmd.Connection = _connection
            cmd.CommandText = "select * from Registration"
            ' The select is executed here once, and the adapter executes the same command again in
            ' Fill to load the rows.
            cmd.ExecuteNonQuery()
            _dataAdapter.SelectCommand = cmd
            _dataAdapter.Fill(_dataSet, "Registration")
            ' Binding to the Registration member keeps _bindingSource pointing at the loaded table
            ' for later reports.
            _bindingSource.DataSource = _dataSet
            _bindingSource.DataMember = "Registration"
        Catch ex As OleDbException
        End Try

        addtoplines(PSTop, str, lines, pstopm)

        ' Space(30) indents the title, and the control strings are switched off again in reverse
        ' order after it.
        addline(Space(30) & DoubleWidthOn & BoldOn & UnderlineOn & "REGISTRATION FORM" & UnderlineOff & BoldOff & DoubleWidthOff)

        bname = _dataSet.Tables(0).Rows(0).Item("name")
        addline("NAME           : " & bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("profession")
        addline("PROFESSION     : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("contactperson")
        addline("CONTACT PERSON : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("designation")
        addline("DESIGNATION    : " & bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("address1")
        addline("ADDRESS        : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("area")
        addline("AREA  : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("city")
        bname1 = _dataSet.Tables(0).Rows(0).Item("pincode")
        ' The city and the pincode share one line with no separator between the city value and the
        ' "PINCODE" label.
        addline("CITY  : " & bname & "PINCODE : " & bname1)
        bname = _dataSet.Tables(0).Rows(0).Item("state")
        addline("STATE : " & bname)
        addline(" ")
        addline(BoldOn & "CONTACT DETAILS : " & BoldOff)
        bname = _dataSet.Tables(0).Rows(0).Item("phone1")
        bname1 = _dataSet.Tables(0).Rows(0).Item("phone2")
        addline("PHONE          : " & bname & "," & bname1)
        bname = _dataSet.Tables(0).Rows(0).Item("mobile")
        addline("MOBILE         : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("email")
        addline("E-MAIL         : " & bname)
        addline(" ")
        addline(BoldOn & "INSTALLATION DETAILS" & BoldOff)
        bname = _dataSet.Tables(0).Rows(0).Item("srno")
        addline("SR. NO.        : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("datainstall")
        addline("DATE OF INSTALLATION : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("intalledby")
        addline("INSTALL BY     : " & bname)

    End Sub


End Class
