' Builds the printable text of two works-contract tax forms (Form 214 or 214A, and Form 216) from
' one dealer's Access database, line by line through addline. Each report method first resets the
' shared counters and recreates the shared connections, adapters, data sets and binding sources.
' It then fills them from tables in Assesses_master.mdb under StrDataDir, FinancialYear and
' DealerID. Finally it writes the form text, putting bold, underline and double-width codes around
' the fields taken from the first dealer row and from the other tables.
Imports System.Windows.Forms

Partial Public Class TaxFormReport

    ''' <summary>
    ''' Writes Form 214 when PFlagRep is "Form214" and Form 214A otherwise. The dealer fields come
    ''' from the first assesses_master row. The contract table, which only Form 214 prints, comes
    ''' from the permite table.
    ''' </summary>
    Sub report214()

        ' Any statement that raises an error is skipped and the next one runs, so a missing column
        ' or empty table leaves the affected field with its previous value instead of stopping the
        ' report.
        On Error Resume Next

        Dim words(2) As String


        ' Resets the shared line and page counters so each run starts a fresh report before
        ' InitializeReport and closeconnection act on the shared state.
        lines = 0
        count = 1
        InitializeReport()
        closeconnection()

        ' Recreates every data object because DataAdapter.Fill appends rows to an existing table;
        ' reusing the old data sets would mix in rows from an earlier run and shift Rows(0).
        _connection = New OleDb.OleDbConnection
        _assessesConnection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource


        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource


        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource


        _connection.Close()

        ' The path is built from StrDataDir, FinancialYear and DealerID, so those must be set for
        ' the chosen dealer and year before this runs.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"

        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()

        ' The adapter runs the same select again to load every dealer row into table
        ' "assesses_master". Only Rows(0) is read below.
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessesConnection.Close()

        ' The second connection opens the same database file and feeds the permite table into its
        ' own data set and binding source.
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"

        _assessesConnection.Open()
        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from permite"
        _assessesCommand.ExecuteNonQuery()

        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "permite")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "permite"


        ' The top lines are added before the form title, so they head the output.
        addtoplines(PSTop, str, lines, pstopm)

        Dim Str1 As String
        Dim Str2 As String

        ' Str2 is a blank line for Form 214 and the extra sentence about the rest of the year for
        ' Form 214A, so both variants print the same number of lines here.
        If PFlagRep = "Form214" Then
            Str1 = "FORM 214"
            Str2 = " "
        Else
            Str1 = "FORM 214A"
            Str2 = "to be executed during the year or the remaining period of the year."
        End If


        ' Thirty-one spaces followed by double-width text place the title roughly in the middle of
        ' the 78-column layout.
        addline(Microsoft.VisualBasic.Space(31) + DoubleWidthOn + BoldOn + UnderlineOn + Str1 + UnderlineOff + BoldOff + DoubleWidthOff)
        addline(" ")
        addline(BoldOn + padcentre("[See sub-rule(8) of rule 28]" + BoldOff, 78))
        addline(" ")


        addline("Application for permission to pay composition in lieu of the tax payable on the")
        addline("turnover of the sales of goods involved in  the  execution of  works  contract,")

        addline(Str2)
        addline(" ")

        ' The registration number is read from the first dealer row and padded to 15 columns
        ' before the bold and underline codes are added.
        bname = _dataSet.Tables(0).Rows(0)("tinno")

        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff

        addline("Registration Certificate No. : " + bname)

        addline(" ")
        addline("To, ")
        addline("The Commercial Tax Officer,")
        addline("___________________________")
        addline("___________________________")
        addline("___________________________")
        addline(" ")
        addline(" ")

        ' The value in Printft3t is printed as the applicant's name after "I", padded to 40
        ' columns.
        bname = Printft3t

        bname = BoldOn + UnderlineOn + padright(bname, 40) + UnderlineOff + BoldOff

        addline("1.                               I " + bname + " of ")

        bname = _dataSet.Tables(0).Rows(0)("bname")

        bname = BoldOn + UnderlineOn + padright(bname, 52) + UnderlineOff + BoldOff

        addline(Microsoft.VisualBasic.Space(3) + bname + "  holding  registration")

        bname = _dataSet.Tables(0).Rows(0)("tinno")

        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff

        bname1 = _dataSet.Tables(0).Rows(0)("tindate")

        bname1 = BoldOn + UnderlineOn + padright(bname1, 10) + UnderlineOff + BoldOff

        addline(Microsoft.VisualBasic.Space(3) + "Certificate  No. " + bname + "  Dated  " + bname1 + "  and  carrying  on  the")

        bname = _dataSet.Tables(0).Rows(0)("bname")

        bname = BoldOn + UnderlineOn + padright(bname, 49) + UnderlineOff + BoldOff

        addline("   business known as " + bname + " whereof")
        addline("   the only/chief place of  business is within  the jurisdiction of Commercial")

        bname = _dataSet.Tables(0).Rows(0)("juris")

        bname = BoldOn + UnderlineOn + padright(bname, 25) + UnderlineOff + BoldOff

        bname1 = _dataSet.Tables(0).Rows(0)("district")

        bname1 = BoldOn + UnderlineOn + padright(bname1, 19) + UnderlineOff + BoldOff

        addline("   Tax Officer " + bname + " in the district of " + bname1)
        addline("   is situated at")
        addline(" ")

        ' Splits the multi-line addressj field into at most three lines for the three address rows
        ' printed below.
        bname = _dataSet.Tables(0).Rows(0)("addressj")

        words(0) = ""
        words(1) = ""
        words(2) = ""

        _lineIndex = 0

        ' When a CR is found, the index jumps two places past the CR and its LF, and the character
        ' after them starts the next line. For "A" CR LF "B", words(0) gets "A" and words(1) gets
        ' "B". A fourth line stops the loop, so later text is dropped.
        For _charIndex = 1 To bname.Length
            If Mid(bname, _charIndex, 1) = vbCr Then
                _charIndex = _charIndex + 2
                _lineIndex = _lineIndex + 1
                If _lineIndex = 3 Then
                    Exit For
                End If
                words(_lineIndex) = ""
            End If
            words(_lineIndex) = words(_lineIndex) + Mid(bname, _charIndex, 1)
        Next

        ' Each address line is indented three spaces and padded to 40 columns. Lines the address
        ' lacks print as blank padding.
        ostr = padright(words(0), 40)
        addline(Microsoft.VisualBasic.Space(3) + ostr)

        addline(Microsoft.VisualBasic.Space(3) + padright(words(1), 40))
        addline(Microsoft.VisualBasic.Space(3) + padright(words(2), 40))

        addline(" ")
        addline("   Do hereby  apply for  permission to pay composition as per the provision of")

        addline("   section 14A of the Gujarat Value Added Tax Act, 2003.")
        addline(" ")

        addline("2. The nature of my business is executing works contract.")
        addline(" ")
        addline("3. I opt to pay  composition in  lieu of tax payable by me on the  turnover of")

        ' Only Form 214 lists the individual contracts, one row per permite record. A row is
        ' 4+21+20+12+11+10 = 78 characters wide, matching the dashed rules.
        If PFlagRep = "Form214" Then
            addline("   sales of goods involved in the execution of works contract mentioned below:")
            addline(" ")
            addline("-".PadRight(78, "-"))
            addline("Sr. Name of the          Description         Date of the Probable       Amount")
            addline("No. Contractee                               beginning   date for   receivable")
            addline("                                             of contract completion       from")
            addline("                                                         contract     contract")
            addline("1.  2.                   3.                  4.          5.                 6.")
            addline("-".PadRight(78, "-"))
            addline(" ")

            ' i1 holds the serial number as text. Val reads back the padded value, so "1   "
            ' becomes 1, then 2, then "2   ".
            Dim i1 As String
            If _assessesBindingSource.Count > 0 Then
                _assessesBindingSource.MoveFirst()
                i1 = 0
                For _rowIndex = 0 To _assessesBindingSource.Count - 1

                    i1 = Val(i1) + 1
                    i1 = padright(i1, 4)

                    ' Rows are read at the binding source's Position, which MoveFirst and MoveNext
                    ' step through in the same order as the loop.
                    bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position)("contname")
                    bname = padright(bname, 21)
                    bname1 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position)("desc")
                    bname1 = padright(bname1, 20)
                    bname2 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position)("begdate")
                    bname2 = padright(bname2, 12)
                    bname3 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position)("compdate")
                    bname3 = padright(bname3, 11)
                    ' The amount is right-aligned to 10 columns so that it ends at column 78.
                    bname4 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position)("amt")
                    bname4 = bname4.PadLeft(10)

                    addline(i1 + bname + bname1 + bname2 + bname3 + bname4)
                    _assessesBindingSource.MoveNext()
                Next
            End If
            addline("-".PadRight(78, "-"))
            addline(" ")
            ' The page break follows the contract table, so the undertakings start on a new page
            ' in Form 214.
            putpagebreak()
        Else
            ' Form 214A names the financial year instead of listing contracts, and it has no page
            ' break at this point.
            addline("   sales of goods involved in the execution of works contract to be execucated")
            addline("   by me during the year " + BoldOn + FinancialYear + BoldOff + " or for the remaining period of the year.")
        End If

        addline("4. I hereby  undertake that  I  shall  regularly  furnish  statements  in  the")
        addline("   Form 216 (Over and above the returns to be filed under  section 29  of  the")
        addline("   Gujarat  Value Added Tax  Act, 2003)  and  shall  pay  the  amount  of  the")
        addline("   composition due according to the provision of the said rules.")
        addline(" ")

        addline("5. I shall not collect any amount by way of tax in  respect of  any  sales  of")
        addline("   goods involved in execution of works contract  mentioned in para 3 above.")
        addline(" ")

        addline("6. I have paid the amount of difference between the composition  money and the")
        addline("   amount already paid by me together with the interest, by Challan No.")
        addline("   Dated " + Microsoft.VisualBasic.Space(10) + " a copy of which enclosed herewith.")
        addline(" ")

        addline("7. I also enclose herewith a challan in respec of  the payment of  the  amount")
        addline("   claimed by me by way of tax credit in respect of the contract mentioned  in")
        addline("   para 3 above.")
        addline(" ")
        addline(" ")
        addline(" ")

        addline(BoldOn + "       I solemnly declare that the above statements are true to the best of my")

        addline("knowledge and belief." + BoldOff)
        addline(" ")
        addline(" ")

        ' Printft2t supplies the place, Printft1t the date and Printft4t the status. Each is
        ' padded to 15 columns so the signature and status labels line up.
        bname = Printft2t


        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff


        addline("Place : " + bname + Microsoft.VisualBasic.Space(28) + "Signature : _______________")

        addline(" ")
        addline(" ")

        bname = Printft1t
        bname1 = Printft4t

        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        bname1 = BoldOn + UnderlineOn + padright(bname1, 15) + UnderlineOff + BoldOff


        addline("Date  : " + bname + Microsoft.VisualBasic.Space(28) + "Status    : " + bname1)

        ' The shared connections are closed once all fields have been read into the data sets.
        closeconnection()

    End Sub

    ''' <summary>
    ''' Writes Form 216 for the sturnover record whose stid equals SelectedTurnoverId. It lists the
    ''' matching ContStover invoices, then prints that record's totals, rate, interest, deduction,
    ''' payment and challan.
    ''' </summary>
    Sub report216()

        On Error Resume Next

        Dim words(2) As String


        lines = 0
        count = 1
        InitializeReport()
        closeconnection()

        _connection = New OleDb.OleDbConnection
        _assessesConnection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource


        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource


        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource


        _connection.Close()

        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"

        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()

        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessesConnection.Close()

        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"


        _assessesConnection.Open()
        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        ' Loads every sturnover record. The one to print is picked below by stid.
        _assessesCommand.CommandText = "select * from sturnover"
        _assessesCommand.ExecuteNonQuery()

        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "sturnover")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "sturnover"

        ' The top lines come before the Form 216 title, the same way as in report214.
        addtoplines(PSTop, str, lines, pstopm)


        addline(Microsoft.VisualBasic.Space(31) + DoubleWidthOn + BoldOn + UnderlineOn + "FORM 216" + UnderlineOff + BoldOff + DoubleWidthOff)
        addline(" ")
        addline(BoldOn + padcentre("[See sub-rule(8) of rule 28]" + BoldOff, 78))
        addline(" ")

        addline(padcentre("STATEMENT FOR COMPOSITION BY WAY OF LUMP SUM IN LIEU OF  TAX  PAYABLE  ON  THE", 78))
        addline(padcentre("TURNOVER OF SALES OF GOODS INVOLVED IN EXECUTION OF WORKS CONTRACT.", 78))
        addline(" ")
        addline(" ")


        ' Find returns a position in the binding source's list, and that position is used as a row
        ' index into the table. The two agree while the list is neither sorted nor filtered. If
        ' the table is empty, j stays 0.
        Dim j As Integer
        If _assessesBindingSource.Count > 0 Then
            _assessesBindingSource.MoveFirst()
            j = _assessesBindingSource.Find("stid", SelectedTurnoverId)
        End If
        ' If no record matches, Find returns -1. Indexing with -1 raises an error that On Error
        ' Resume Next passes over, so RefID keeps 0.
        Dim RefID As Integer = _assessesDataSet.Tables(0).Rows(j)("stid")


        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = _assessesConnection
        ' The ContStover query reuses the still-open second connection and keeps the invoice rows
        ' whose RefID equals the chosen stid.
        _assessCommand.CommandText = "select * from ContStover where [RefID] = " & RefID
        _assessCommand.ExecuteNonQuery()

        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "ContStover")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "ContStover"


        bname = _dataSet.Tables(0).Rows(0)("tinno")

        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff

        ' The permission number and the period dates come from the chosen sturnover row j, not
        ' from the dealer row.
        bname1 = _assessesDataSet.Tables(0).Rows(j)("permno")

        bname1 = BoldOn + UnderlineOn + padright(bname1, 15) + UnderlineOff + BoldOff

        addline("R. C. Number       : " + bname + "          Permission No. : " + bname1)

        addline(" ")

        bname = _assessesDataSet.Tables(0).Rows(j)("fdate")
        bname = BoldOn + UnderlineOn + padright(bname, 10) + UnderlineOff + BoldOff

        bname1 = _assessesDataSet.Tables(0).Rows(j)("tdate")
        bname1 = BoldOn + UnderlineOn + padright(bname1, 10) + UnderlineOff + BoldOff
        addline("Period From        : " + bname + " To " + bname1)

        addline(" ")


        bname = _dataSet.Tables(0).Rows(0)("bname")

        bname = BoldOn + UnderlineOn + padright(bname, 50) + UnderlineOff + BoldOff

        addline("Name of the Dealer : " + bname)

        addline(" ")

        ' The address is built from columns 1 to 9 of the first dealer row by position, three per
        ' line, joined with ", ". The last line ends with "." instead of ",". Any change to the
        ' column order in assesses_master changes what prints here.
        bname = _dataSet.Tables(0).Rows(0)(1) & ", " & _dataSet.Tables(0).Rows(0)(2) & ", " & _dataSet.Tables(0).Rows(0)(3) & ","

        bname = UnderlineOn + padright(bname, 50) + UnderlineOff

        addline("Address            : " + bname)

        bname = _dataSet.Tables(0).Rows(0)(4) & ", " & _dataSet.Tables(0).Rows(0)(5) & ", " & _dataSet.Tables(0).Rows(0)(6) & ","
        bname = UnderlineOn + padright(bname, 50) + UnderlineOff

        addline(Microsoft.VisualBasic.Space(21) + bname)

        bname = _dataSet.Tables(0).Rows(0)(7) & ", " & _dataSet.Tables(0).Rows(0)(8) & ", " & _dataSet.Tables(0).Rows(0)(9) & "."

        bname = UnderlineOn + padright(bname, 50) + UnderlineOff

        addline(Microsoft.VisualBasic.Space(21) + bname)

        addline(" ")
        addline(" ")

        addline("The details of the turnover of sales of goods involved in the execution of")
        addline("works contracts are given as under : -")
        addline("-".PadRight(78, "-"))
        addline("Sr. Date       Invoice No.    Name of the Contractee                Amount Rs.")
        addline("-".PadRight(78, "-"))
        addline(" ")


        ' Rows are indexed directly by loop position rather than by the binding source's Position.
        ' The widths 4+11+15+37+11 add up to 78 columns.
        For _rowIndex = 0 To _assessBindingSource.Count - 1
            bname = _rowIndex + 1
            bname = bname.PadRight(4)
            bname1 = _assessDataSet.Tables(0).Rows(_rowIndex)("InvDt").ToString
            ' Invoice dates in years up to 1900 print as blank. Later dates print as dd/MM/yyyy.
            If Year(CDate(bname1)) > 1900 Then
                bname1 = Format(CDate(bname1), "dd/MM/yyyy")
            Else
                bname1 = " "
            End If
            bname1 = bname1.PadRight(11)

            bname2 = _assessDataSet.Tables(0).Rows(_rowIndex)("InvNo")
            bname2 = bname2.PadRight(15)

            bname3 = _assessDataSet.Tables(0).Rows(_rowIndex)("ContNm")
            bname3 = bname3.PadRight(37)

            bname4 = _assessDataSet.Tables(0).Rows(_rowIndex)("Amt")
            bname4 = bname4.PadLeft(11)

            addline(bname + bname1 + bname2 + bname3 + bname4)
        Next
        ' Pads the invoice area to at least four rows. With one invoice, three blank lines follow,
        ' and with four or more none are added.
        _rowIndex = _assessBindingSource.Count
        While _rowIndex < 4
            addline(" ")
            _rowIndex = _rowIndex + 1
        End While

        addline("-".PadRight(78, "-"))

        ' The summary amounts are right-aligned to 11 columns so that items 1 to 6 end in the same
        ' column.
        bname = _assessesDataSet.Tables(0).Rows(j)("recamt")

        bname = BoldOn + UnderlineOn + bname.PadLeft(11) + UnderlineOff + BoldOff

        addline("1. Amount received/Receivable during the period for works        : " + bname)
        addline("   contract undertaken.")
        addline(" ")

        bname = _assessesDataSet.Tables(0).Rows(j)("amtperc2")
        bname = BoldOn + UnderlineOn + bname.PadLeft(11) + UnderlineOff + BoldOff

        ' The rate shown in item 2 is taken from the assessesid column of the chosen row and
        ' padded to 6 columns.
        bname1 = _assessesDataSet.Tables(0).Rows(j)("assessesid")
        bname1 = BoldOn + bname1.PadLeft(6) + BoldOff


        addline("2. Amount calculated at the rate of " + bname1 + " % on above            : " + bname)

        bname = _assessesDataSet.Tables(0).Rows(j)("int")
        bname = BoldOn + UnderlineOn + bname.PadLeft(11) + UnderlineOff + BoldOff

        addline("3. Interest Payable                                              : " + bname)

        bname = _assessesDataSet.Tables(0).Rows(j)("total")

        bname = BoldOn + UnderlineOn + bname.PadLeft(11) + UnderlineOff + BoldOff

        addline("4. Total Amount payable                                          : " + bname)

        bname = _assessesDataSet.Tables(0).Rows(j)("ded")

        bname = BoldOn + UnderlineOn + bname.PadLeft(11) + UnderlineOff + BoldOff

        addline("5. Deduction of source under section 59-B                        : " + bname)

        bname = _assessesDataSet.Tables(0).Rows(j)("amtpaid")

        bname = BoldOn + UnderlineOn + bname.PadLeft(11) + UnderlineOff + BoldOff

        addline("6. Amount Paid                                                   : " + bname)
        addline(" ")

        bname = _assessesDataSet.Tables(0).Rows(j)("chalno")
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff


        bname1 = _assessesDataSet.Tables(0).Rows(j)("date")
        bname1 = BoldOn + UnderlineOn + padright(bname1, 10) + UnderlineOff + BoldOff


        addline("7. Challan No. " + bname + "                             Dated : " + bname1)
        addline(" ")
        addline(" ")

        addline("        I solemnly declare that the  above  statements are true to the best of")
        addline("my knowledge and belief.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")


        ' The place line uses 20 spaces before the signature label. The status field is padded to
        ' 23 columns, so the footer is wider than the Form 214 footer.
        bname = Printft2t

        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff


        addline("Place : " + bname + Microsoft.VisualBasic.Space(20) + "Signature : _______________________")

        bname = Printft1t
        bname1 = Printft4t

        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        bname1 = BoldOn + UnderlineOn + padright(bname1, 23) + UnderlineOff + BoldOff

        addline("Date  : " + bname + Microsoft.VisualBasic.Space(20) + "Status    : " + bname1)

    End Sub

End Class
