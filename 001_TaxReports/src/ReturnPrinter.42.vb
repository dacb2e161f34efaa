' Builds the printable text of Form IX(B), an appeal under the Central Sales Tax Act, one line at
' a time. It opens the dealer's Access database for the financial year through the Jet OLE DB
' provider. From it, it loads the CSTAppl table for the appeal details and the Assesses_Master
' table for the addressee and business name, and reads only the first row of each. Each value is
' padded to a fixed width and wrapped in bold and underline markers. It is then passed to addline
' between the form's fixed wording, so the output follows the printed form top to bottom. Working
' state sits in class-level fields such as the line counters, the connection and the bname
' buffers, which are reset and then set up by Initialize before anything is written.
Partial Public Class ReturnPrinter
    Public Sub FormIXB()
        ' With On Error Resume Next, any statement that raises an error is skipped and execution
        ' goes on with the next one. For example, a DBNull field assigned to a String leaves the
        ' variable holding its previous text, so that line of the form repeats earlier content or
        ' is not written at all.
        On Error Resume Next
        Dim JurLn As String
        Dim bnametmp As String
        Dim nametmp As String
        Dim btmtmp As String
        Dim loop1, charloc As Integer
        ' The counters are reset before Initialize runs, so each call starts its line counting
        ' anew.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        _connection = New System.Data.OleDb.OleDbConnection

        cmd = New System.Data.OleDb.OleDbCommand
        _adapter = New System.Data.OleDb.OleDbDataAdapter
        _dataSet = New System.Data.DataSet
        _bindingSource = New System.Windows.Forms.BindingSource

        _assessCommand = New System.Data.OleDb.OleDbCommand
        _assessAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessDataSet = New System.Data.DataSet
        _assessBinding = New System.Windows.Forms.BindingSource

        ' ConnectionString can only be changed while the connection is closed; Close on a new,
        ' never-opened connection does nothing, so this simply guarantees that state.
        _connection.Close()
        ' The file path is StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_master.mdb, so
        ' those three values must be set before this method is called.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" _
                + DealerID + "\Assesses_master.mdb"
        _connection.Open()
        cmd = New System.Data.OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from CSTAppl"

        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd

        ' Fill loads every CSTAppl row into the table named "CSTAppl", but the rest of the method
        ' reads only Tables(0).Rows(0), so further rows have no effect on the output.
        _adapter.Fill(_dataSet, "CSTAppl")
        _bindingSource.DataSource = _dataSet

        _bindingSource.DataMember = "CSTAppl"

        _assessCommand = New System.Data.OleDb.OleDbCommand
        _assessAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessDataSet = New System.Data.DataSet
        _assessBinding = New System.Windows.Forms.BindingSource
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from Assesses_Master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand

        _assessAdapter.Fill(_assessDataSet, "Assesses_Master")
        _assessBinding.DataSource = _assessDataSet

        _assessBinding.DataMember = "Assesses_Master"
        ' The bname, juris and addressj values are copied into locals here because the assessee
        ' command, adapter, dataset and binding are disposed immediately afterwards; _dataSet
        ' stays in use until the end.
        bnametmp = _assessDataSet.Tables(0).Rows(0)("bname")
        nametmp = _assessDataSet.Tables(0).Rows(0)("juris")
        btmtmp = _assessDataSet.Tables(0).Rows(0)("addressj")


        _assessCommand.Dispose()
        _assessAdapter.Dispose()
        _assessDataSet.Dispose()
        _assessBinding.Dispose()

        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM IX(B)", True)
        addline(padcentre("(See rule 9A of the Central Sales Tax (Gujarat) Rules, 1970)", 78))
        addline(" ")

        addline(" ")
        addline(BoldOn + "(Space for court fee stamps.)" + BoldOff)
        MainRepHead("APPEAL AGAINST AN ORDER OR ASSESSMENT OR PENALTY UNDER", False)
        MainRepHead("THE CENTRAL SALES TAX ACT, 1956", False)
        addline(" ")
        addline("To,")

        ' The addressee line is the juris value padded to 30 columns, with the underline running
        ' across the padding.
        addline(BoldOn + UnderlineOn + nametmp.PadRight(30) + UnderlineOff + BoldOff)
        ' The addressj text is split at carriage returns into at most two printed lines: bname2
        ' gets the first, JurLn the second, and anything after a second carriage return is
        ' dropped. Example: "Main Road" CR LF "City" CR LF "PIN" gives bname2 = "Main Road" plus
        ' 21 spaces and JurLn = "City" plus 26 spaces. charloc starts at 0 as a fresh local
        ' Integer.
        bname = btmtmp
        bname1 = ""
        For loop1 = 0 To bname.Length - 1
            ' Until a carriage return ends the current line, bname2 (or JurLn once charloc is 1)
            ' is refreshed after every character. This way text with no closing carriage return
            ' still lands in the right variable, only unpadded.
            If bname(loop1) <> ControlChars.Cr Then
                bname1 = bname1 + bname(loop1)
                If charloc = 0 Then
                    bname2 = ""
                    bname2 = bname1
                End If
                If charloc = 1 Then
                    JurLn = ""
                    JurLn = bname1
                End If
            Else
                bname1 = bname1.PadRight(30)
                If charloc = 0 Then
                    bname2 = bname1
                    bname1 = ""
                    ' Advancing loop1 skips the character right after the carriage return, which
                    ' is the LF of a CR LF pair, so it is not copied to the start of the second
                    ' line.
                    loop1 = loop1 + 1
                    charloc = 1
                ElseIf charloc = 1 Then
                    JurLn = bname1
                    bname1 = ""
                    ' Leaving at the second carriage return is what limits the address to two
                    ' lines.
                    Exit For
                End If
            End If
        Next
        addline(BoldOn & UnderlineOn & bname2 & UnderlineOff & BoldOff)
        addline(BoldOn & UnderlineOn & JurLn & UnderlineOff & BoldOff)

        addline(" ")

        loop1 = 0

        JurLn = ""
        ' The CheckDbDate result is padded to 12 columns; every date on the form uses this width.
        bname = CheckDbDate(_dataSet.Tables(0).Rows(0)("DtOrd"))
        ' Every filled-in value follows the same pattern. PadRight keeps text left-aligned,
        ' PadLeft right-aligns amounts, and the bold and underline markers enclose the padding so
        ' the whole blank is underlined. Padding never truncates, so a longer value pushes the
        ' rest of its line to the right.
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & UnderlineOff & BoldOff
        addline("Date of order against which the appeal is made " + bname)
        addline(" ")

        bname = _dataSet.Tables(0).Rows(0)("OfficerNm")
        bname = BoldOn & UnderlineOn & bname.PadRight(25) & UnderlineOff & BoldOff
        addline("Name and Designation of the Officer who Passed " + bname)
        bname = _dataSet.Tables(0).Rows(0)("OfficerDes")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline("the order.                                     " + bname)
        addline(" ")


        bname = CheckDbDate(_dataSet.Tables(0).Rows(0)("PrdFrom"))
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & UnderlineOff & BoldOff
        bname1 = CheckDbDate(_dataSet.Tables(0).Rows(0)("PrdTo"))
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(12) & UnderlineOff & BoldOff
        addline("Period of assesment from " + bname + " to " + bname1)
        addline(" ")


        ' The amount field is converted to String by the assignment and right-aligned in 10
        ' columns after the "Rs." label.
        bname = _dataSet.Tables(0).Rows(0)("CstAmt")
        bname = BoldOn & UnderlineOn & bname.PadLeft(10) & UnderlineOff & BoldOff
        addline("Amount of Central Sales Tax Assessed                             Rs." + bname)
        addline(" ")

        ' The two penalty blocks read their own numbered fields (PnlAmt1, PnlSec1 and PnlAct1,
        ' then the matching 2 fields) and share one layout. Tot is printed as stored and is not
        ' summed here.
        bname = _dataSet.Tables(0).Rows(0)("PnlAmt1")
        bname = BoldOn & UnderlineOn & bname.PadLeft(10) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0)("PnlSec1")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(6) & UnderlineOff & BoldOff
        addline("Amount of Penalty imposed uder section " + bname1 + " of the             Rs." + bname)
        bname = _dataSet.Tables(0).Rows(0)("PnlAct1")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline(bname + " Act read with  section  9(2) of the")
        addline("Central Sales Tax Act, 1956.")
        addline(" ")


        bname = _dataSet.Tables(0).Rows(0)("PnlAmt2")
        bname = BoldOn & UnderlineOn & bname.PadLeft(10) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0)("PnlSec2")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(6) & UnderlineOff & BoldOff
        addline("Amount of Penalty Assessed uder section " + bname1 + " of the            Rs." + bname)
        bname = _dataSet.Tables(0).Rows(0)("PnlAct2")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline(bname + " Act read with  section  9(2) of the")
        addline("Central Sales Tax Act, 1956.")
        bname = _dataSet.Tables(0).Rows(0)("Tot")
        bname = BoldOn & UnderlineOn & bname.PadLeft(10) & UnderlineOff & BoldOff
        addline("                                                       Total     Rs." + bname)
        addline(" ")

        bname = _dataSet.Tables(0).Rows(0)("ApNm")
        bname = BoldOn & UnderlineOn & bname.PadRight(25) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0)("ApDes")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(15) & UnderlineOff & BoldOff
        addline("The  Appeal / Petition  of " + bname + " who is " + bname1 + " of")
        ' bnametmp, the first Assesses_Master row's bname, fills two separate blanks, padded to 50
        ' columns here and to 40 on the "known as" line.
        bname = bnametmp
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        addline(bname + " carrying  on  the  business")
        bname = bnametmp
        bname = BoldOn & UnderlineOn & bname.PadRight(40) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0)("OwnNm")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(25) & UnderlineOff & BoldOff
        addline("known as " + bname + " of " + bname1)
        bname = _dataSet.Tables(0).Rows(0)("OwnCertNo")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline("Certificate Number " + bname + " under the Central Sales Tax Act, 1956, whose")
        bname = _dataSet.Tables(0).Rows(0)("OwnDist")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff

        addline("only / chief place of  business  in the district of " + bname + " is situated")
        bname = _dataSet.Tables(0).Rows(0)("OwnPO")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff

        bname1 = _dataSet.Tables(0).Rows(0)("OwnCity")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(15) & UnderlineOff & BoldOff
        addline("at " + bname + " Post office " + bname1 + "/residing at as follows :-")

        addline(" ")
        addline("1. Under the Central Sales Tax Act, 1956, the appellant has been  assessed  to")
        addline("   tax and penalty as shown above.")
        addline(" ")
        addline("2. The notice of demand is attached hereto.")
        addline(" ")

        addline("3. A certificate copy of the order appealed against is attached.")
        addline(" ")

        addline("4. The appellant has paid all tax and penalty assessed and imposed  under  the")
        ' Item 4's treasury, challan number and challan date come from the Treasury, ChlNo and
        ' ChlDt fields; the date again goes through CheckDbDate.
        bname = _dataSet.Tables(0).Rows(0)("Treasury")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        addline("   order appealed against in the " + bname + " Treasury/Sub-Treasury by")
        bname = _dataSet.Tables(0).Rows(0)("ChlNo")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        bname1 = CheckDbDate(_dataSet.Tables(0).Rows(0)("ChlDt"))
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(12) & UnderlineOff & BoldOff
        addline("   Challan Number " + bname + " Date " + bname1)
        addline(" ")

        addline("5. The appellant's turnover of sales in the course of inter - state  trade  or")
        bname = _dataSet.Tables(0).Rows(0)("BusiDist")
        bname = BoldOn & UnderlineOn & bname.PadRight(11) & UnderlineOff & BoldOff
        addline("   commerce for the places of business situated in the District of " + bname)
        bname = CheckDbDate(_dataSet.Tables(0).Rows(0)("BusiFrom"))
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & UnderlineOff & BoldOff
        bname1 = CheckDbDate(_dataSet.Tables(0).Rows(0)("BusiTo"))
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(12) & UnderlineOff & BoldOff
        ' bname2 is reused here for the turnover amount now that the address lines have been
        ' printed, right-aligned in 11 columns.
        bname2 = _dataSet.Tables(0).Rows(0)("Turnover")
        bname2 = BoldOn & UnderlineOn & bname2.PadLeft(11) & UnderlineOff & BoldOff
        addline("   for the period from " + bname + " to " + bname1 + " was  Rs. " + bname2 + "  such")
        addline("   turnover of Inter-State sales was the whole turnover of inter-state sales by")
        addline("   appelant during the period.The appellant had no other turnover  of  Inter -")
        addline("   State sale subject to Central Sales Tax or otherwise during the said period.")
        addline(" ")


        addline("6. The appellant's turnover of inter-state sales subject to Central Sales  Tax")
        ' Item 6 takes its own period from CstFrom and CstTo, separate from the BusiFrom and
        ' BusiTo period in item 5.
        bname = CheckDbDate(_dataSet.Tables(0).Rows(0)("CstFrom"))
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & UnderlineOff & BoldOff
        bname1 = CheckDbDate(_dataSet.Tables(0).Rows(0)("CstTo"))
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(12) & UnderlineOff & BoldOff
        addline("   during the period from " + bname + " to " + bname1 + " and the  Central  Sales")
        addline("   Tax and the penalty payable under the Act was as under :-")
        addline(" ")
        putpagebreak("")
        addline("Turnover of inter - state sales                      Central Sales Tax Payable")
        addline("       Rs.                                           Rs.")
        addline(" ")
        ' TotTx and PnlPay are right-aligned in 25 columns beneath the two-column heading above.
        bname = _dataSet.Tables(0).Rows(0)("TotTx")
        bname = BoldOn & UnderlineOn & bname.PadLeft(25) & UnderlineOff & BoldOff
        addline("       Total Tax Payable                             " + bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0)("PnlPay")
        bname = BoldOn & UnderlineOn & bname.PadLeft(25) & UnderlineOff & BoldOff
        addline("       Penalty Payable                               " + bname)
        addline(" ")
        addline("7. The appellant  has made  returns  of tax  payable by him  to the  office  of")
        ' The underscore runs are printed as blanks for filling in by hand; items 7 and 9 use no
        ' database fields.
        bname = "____________________"
        addline("   " + bname + "under the said Act, and has compalied with all the terms")
        bname = "____________________"
        addline("   of the notices served on him by the " + bname + " under the said Act.")
        addline(" ")
        addline("8. Ground of Appeal (enter here the grounds on which you rely for the purpose")
        addline("   this appeal)")
        addline(" ")
        addline("9. The appellant, therefore, prays -")
        addline(" ")
        addline("   That he may be assessed according or that he  may be  declared  not  to  be")
        addline("   chargeable under the said Act or that assessment may be  cancelled and / or")
        bname = "__________"
        addline("   remanded  to " + bname + " for  re-assessment or  that  the  order(s)  of  the")
        bname = "_______________"
        bname1 = "__________"
        bname2 = "__________"
        addline("   " + bname + " imposing penalty of  Rs. " + bname1 + " and  Rs." + bname2 + " upon")
        addline("   your petitioner may be set asside.")
        addline(" ")
        ' ApNm is read again for the declaration and printed bold only, without underline, in 20
        ' columns.
        bname = _dataSet.Tables(0).Rows(0)("ApNm")
        bname = BoldOn & bname.PadRight(20) & BoldOff
        addline("   The appellant " + bname + " does hereby declare that what  is  state")
        addline("   herein is true to the best of his knowledge and belief.")
        addline(" ")
        addline(" ")
        ' The signature block is fixed text and is the last output the method writes.
        addline("Place _____________________                   ________________________________")
        addline("                                                        (Signature)")
        addline("                                             (to be signed by the appellant or")
        addline("                                              by an agent duly  authorised  in")
        addline("                                              writing in this  behalf  by  the")
        addline("                                              appellant.)")
    End Sub
End Class
