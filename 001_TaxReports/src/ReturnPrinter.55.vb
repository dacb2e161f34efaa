' Builds a fixed-width lumpsum tax statement for one dealer and one tax period from an Access
' database, wrapping many fields in printer control strings such as BoldOn and UnderlineOn.
' LumpSumStat opens the dealer's database and loads the dealer master, the period rows and a third
' table (perc202) into separate datasets. It then picks one period row by its from-date and writes
' header, sales, purchase, payment and notes blocks through addline and ChkAddline. CSTLnArr and
' CSTGtFrm instead store rows in LineArr and FormArray, and both advance the same LineCount, so
' each call moves the one index shared by the two arrays. All routines reuse the class-level
' scratch strings bname, bname1, bname2 and bname6, so no value in them survives from one call to
' the next.
Imports System.IO.File
Imports System
Imports System.Data
Imports System.Data.OleDb
Imports System.Convert
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.FileIO.FileSystem
Partial Public Class ReturnPrinter


#Region " Data variables "


    'this variable holds the connection string and these values will be used  for every sql query
    'this variable holds sql query and this value will be used to send the different queries to the server.
    'this variable holds the results of the query and those results are stored in the DataSet in table.
    'dataset for the purpose to retrieve data from the database

    '****************************NEW LUMPSUM VARAIBLES 2014*************************************
    'command 'variables

    'command 'variables
    '****************************************************************************************************



#End Region

#Region " General variables "

#End Region

#Region " Lumpsum Sub System "

    ''' <summary>
    ''' Stores one numbered row of three right-aligned amounts in LineArr, but only when at least
    ''' one amount is nonzero. A skipped row advances neither LineCount nor the serial Cnt, so the
    ''' numbering has no gaps. Example with Cnt = 3 and amounts 100, 2500 and 0: "3." is padded to
    ''' 5, then 100 in 10, 2500 in 15 and 0 in 15, giving a 45-character row. The scratch strings
    ''' are cleared even when the row is skipped.
    ''' </summary>
    Sub CSTLnArr(ByVal Amt1 As Double, ByVal Amt2 As Double, ByVal Amt3 As Double)
        bname = "" : bname1 = "" : bname2 = "" : bname6 = ""
        If Amt1 <> 0 Or Amt2 <> 0 Or Amt3 <> 0 Then
            bname = Amt1.ToString.PadLeft(10)
            bname1 = Amt2.ToString.PadLeft(15)
            bname2 = Amt3.ToString.PadLeft(15)
            bname6 = Cnt & "."
            bname6 = bname6.PadRight(5)
            LineArr(LineCount) = bname6 & bname & bname1 & bname2
            LineCount = LineCount + 1
            Cnt = Cnt + 1
        End If
    End Sub

    ''' <summary>
    ''' Stores a form row in FormArray: 9 spaces, the form name padded right to 6, then the two
    ''' amounts right-aligned in 7 and 11 characters, or 33 characters when nothing overflows. Rows
    ''' with both amounts zero are dropped. It advances the same LineCount as CSTLnArr but leaves
    ''' Cnt alone. Longer names or amounts are not cut, so they push the later columns right.
    ''' </summary>
    Sub CSTGtFrm(ByVal Amt1 As Double, ByVal Amt2 As Double, ByVal FrmNm As String)
        bname = "" : bname1 = ""
        If Amt1 <> 0 Or Amt2 <> 0 Then
            bname = Amt1.ToString.PadLeft(7)
            bname1 = Amt2.ToString.PadLeft(11)
            FormArray(LineCount) = Space(9) & FrmNm.PadRight(6) & bname & bname1
            LineCount = LineCount + 1
        End If
    End Sub

    ''' <summary>
    ''' Emits a caption and an amount through addline and skips zero amounts. The caption is padded
    ''' right to padv and the amount right-aligned in 11 characters, both after Spc leading spaces.
    ''' Padding is done before BoldOn and BoldOff are added, so the control strings do not shift the
    ''' visible column. The absolute value is printed, so -250 and 250 give the same line.
    ''' </summary>
    Function ChkCSTLine(ByVal AmtVal As Double, ByVal HdStr As String, ByVal padv As Integer, ByVal Spc As Integer, Optional ByVal BOn As Boolean = True)
        If AmtVal <> 0 Then
            bname = HdStr.PadRight(padv)
            bname1 = CType(Math.Abs(AmtVal), String)
            If BOn = True Then
                bname1 = BoldOn & bname1.PadLeft(11) & BoldOff
            Else
                bname1 = bname1.PadLeft(11)
            End If
            addline(Space(Spc) & bname & bname1)
        End If
    End Function


    ''' <summary>
    ''' The caller must first set StrDataDir, FinancialYear and DealerID, which form the database
    ''' path. It must also set at least one of PrintfRd1c, PrintfRd2c or PrintfRd3c, with PrintfC1t
    ''' or PrintfC2t as its selector, to choose the period. When more than one flag is set, the
    ''' later test wins.
    ''' </summary>
    Sub LumpSumStat()

        'This sub is used to print the report 

        On Error Resume Next

        ' On Error Resume Next is active, so any failing statement below is skipped and the next
        ' one runs. A missing column or an unmatched period therefore leaves the affected variable
        ' holding whatever it last held.
        lines = 0
        count = 1
        Initialize()
        closeconnection()
        ' New connection, command, adapter, dataset and binding-source objects replace those from
        ' any earlier run. Each Fill below therefore lands in an empty DataSet, and Tables(0) is
        ' the table just loaded.
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        '***********************************************************************************
        'initialize the command object
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        'initialize the command object
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource
        '************************************************************************************
        'opens the connection
        _connection.Close()
        With _connection
            ' Example: StrDataDir "C:\App", FinancialYear "2014" and DealerID "D01" open
            ' C:\App\Data\2014\D01\Assesses_master.mdb through the Jet 4.0 OLE DB provider.
            .ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        End With
        _connection.Open()

        'initialize the command object
        cmd = New OleDbCommand
        With cmd
            .Connection = _connection
            .CommandText = "select * from assesses_master"
        End With

        ' ExecuteNonQuery runs the select and discards its result; the rows are loaded by the
        ' adapter's Fill, which runs the command again. The same pattern repeats for the other two
        ' tables.
        cmd.ExecuteNonQuery()

        'get the data into the data adapter object
        _adapter.SelectCommand = cmd
        'put the data from the data adapter object to the dataset object
        _adapter.Fill(_dataSet, "assesses_master")
        'initialize the binding source object

        _bindingSource.DataSource = _dataSet
        ' DataMember points the binding source at the loaded table, so Find can search its columns
        ' by name.
        _bindingSource.DataMember = "assesses_master"
        'initialize the command object
        '******************************new lumpsum change 2014************************************************
        _assessCommand = New OleDbCommand
        With _assessCommand
            .Connection = _connection
            .CommandText = "select * from F202_1"
        End With
        _assessCommand.ExecuteNonQuery()

        'get the data into the data adapter object
        _assessAdapter.SelectCommand = _assessCommand
        'put the data from the data adapter object to the dataset object
        _assessAdapter.Fill(_assessDataSet, "F202_1")
        'initialize the binding source object
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "F202_1"

        'initialize the command object

        _assessesCommand = New OleDbCommand
        With _assessesCommand
            .Connection = _connection
            .CommandText = "select * from perc202"
        End With
        _assessesCommand.ExecuteNonQuery()

        'get the data into the data adapter object
        _assessesAdapter.SelectCommand = _assessesCommand
        'put the data from the data adapter object to the dataset object
        _assessesAdapter.Fill(_assessesDataSet, "perc202")
        'initialize the binding source object
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "perc202"
        '********************************************************************************************
        If PrintfRd1c = True Then
            ' Find returns the position of the first row whose fdate matches, or -1 when none
            ' does. No Sort or Filter is set on _assessBinding, so that position follows the order
            ' of _assessDataSet.Tables(0).Rows, which is why findrec indexes Rows directly below.
            findrec = _assessBinding.Find("fdate", monthly(PrintfC1t))
        End If
        If PrintfRd2c = True Then
            findrec = _assessBinding.Find("fdate", quater(PrintfC2t))
        End If
        If PrintfRd3c = True Then
            ' Annual returns are keyed by the last day of the financial year: FinancialYear "2014"
            ' searches for "31/03/2015".
            findrec = _assessBinding.Find("fdate", "31/03/" & CStr(CDbl(FinancialYear) + 1))
        End If

        addtoplines(PSTop, str, lines, pstopm)

        ' Only the first row of assesses_master is read for the dealer name and TIN.
        bname = CType(_dataSet.Tables(0).Rows(0).Item("bname"), String)
        bname = BoldOn & bname & BoldOff
        addline("DEALER NAME : " & bname)
        bname = CType(_dataSet.Tables(0).Rows(0).Item("tinno"), String)
        bname = BoldOn & bname & BoldOff
        addline("VAT TIN NO. : " & bname)
        ' Rules are 78 dashes, the same width the section titles are centred in through padcentre.
        addline("-".PadRight(78, "-"))
        addline(" ")
        ' fdate and tdate are padded to 10 before the bold and underline codes are added, so the
        ' underline covers a fixed width.
        bname = CType(_assessDataSet.Tables(0).Rows(findrec).Item("fdate"), String)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = CType(_assessDataSet.Tables(0).Rows(findrec).Item("tdate"), String)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        If PrintfRd3c = True Then
            ' The annual period line is built from FinancialYear alone: "2014" prints 01/04/2014
            ' TO 31/03/2015. The fdate and tdate read above are not used in that case.
            addline("ANNUAL PERIOD FROM : " & "01/04/" & FinancialYear & " TO 31/03/" & Val(FinancialYear) + 1)
        Else
            addline("TAX PERIOD FROM    : " & bname & " TO " & bname1)
        End If

        bname = CType(_assessDataSet.Tables(0).Rows(findrec).Item("permissionno"), String)
        ' The number is padded to 12 plus one space inside the underline, so the underline spans
        ' 13 characters even for shorter numbers.
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & Space(1) & UnderlineOff & BoldOff
        addline("PERMISSION NO.     : " & bname & " GRANTED UNDER RULE 28")

        bname = CType(_assessDataSet.Tables(0).Rows(findrec).Item("retfrmno"), String)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        bname1 = CType(_assessDataSet.Tables(0).Rows(findrec).Item("rettono"), String)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline("RETAIL INVOICE ISSUED IN THE PERIOD FROM : " & bname & " TO : " & bname1)
        addline("-".PadRight(78, "-"))

        addline(Space(24) & DoubleWidthOn & BoldOn & UnderlineOn & "LUMPSUM STATEMENT" & UnderlineOff & BoldOff & DoubleWidthOff)

        ' The arrays are created fresh on each run, so any element whose assignment is skipped
        ' after an error stays 0.
        Dim stax(10) As Double
        Dim ptax(34) As Double
        Dim lumtax(10) As Double

        'sales
        stax(0) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("stottoprevyr"), Double)
        ' CType to Double fails on a DBNull cell; under On Error Resume Next the element then
        ' keeps 0.
        stax(1) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("stottoperiod"), Double)
        stax(2) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("tot"), Double)
        'added 2014 
        If PrintfRd3c = True Then
            ' For an annual return this is the period total alone; otherwise it is tot plus
            ' stottoperiod, e.g. 40000 + 310000 = 350000.
            stax(3) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("stottoperiod"))
        Else
            stax(3) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("tot")) + Val(_assessDataSet.Tables(0).Rows(findrec).Item("stottoperiod"))
        End If
        '****************
        stax(4) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("tot"), Double)
        ' stax(4) and stax(5) drive the first sales lines: turnover and the value not liable to
        ' lumpsum tax.
        stax(5) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("exemptsale"), Double)

        stax(6) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("resoldval"), Double)
        stax(7) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("resoldtax"), Double)
        stax(8) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("manuval"), Double)
        stax(9) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("manutax"), Double)
        stax(10) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("tottax"), Double)

        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        'Purchase
        ptax(0) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("ptottoprevyr"), Double)
        ptax(1) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("ptottoperiod"), Double)
        ptax(2) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("pturn"), Double)


        If PrintfRd3c = True Then
            ' Same rule for purchases: ptax(3) is ptottoperiod alone for an annual return,
            ' otherwise pturn plus ptottoperiod.
            ptax(3) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("ptottoperiod"))
        Else
            'added 2014
            ptax(3) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("pturn")) + Val(_assessDataSet.Tables(0).Rows(findrec).Item("ptottoperiod"))
            '**************
        End If
        ptax(4) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("pturn"))
        ptax(5) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("pexempt"))

        ptax(6) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("pfromreg"))
        ptax(7) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("pfromunreg"))
        ptax(8) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("totpurch"))
        ptax(9) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("amt1"))
        ptax(10) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("purch1"))
        ptax(11) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("amt40"))
        ptax(12) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("purch40"))
        ' Indexes are not in column order. 9 to 16 hold amount/purchase pairs for 1%, 4%, 12.5%
        ' and other; 18 to 21 hold the (4+1)% and (12.5+2.5)% pairs. In each pair the amount fills
        ' TAX or TOTAL TAX and the purchase fills PURCHASE TURNOVER.
        ptax(18) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("amt41"))
        ptax(19) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("purch41"))
        ptax(13) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("amt120"))
        ptax(14) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("purch120"))
        ptax(20) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("amt125"))
        ptax(21) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("purch125"))
        ptax(15) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("amtoth"))
        ptax(16) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("purchoth"))
        ptax(17) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("totpurch"))

        ' These split the compound-rate and OTHER rows into separate TAX and ADD.TAX columns.
        ptax(22) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("REGTAX4"))
        ptax(23) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("ADDTAX4"))
        ptax(24) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("REGTAX125"))
        ptax(25) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("ADDTAX125"))
        ptax(26) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("REGTAXOTH"))
        ptax(27) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("ADDTAXOTH"))
        ptax(28) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("OTHADRATE"))

        ' Indexes 29 to 34 feed only the payment block.
        ptax(29) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("REVRSCRDT"))
        ptax(30) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("TDSCRDT"))
        ptax(31) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("DEPUS22"))
        ptax(32) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("NETTAXPAY"))
        ptax(33) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("chalamt")) 'amount paid
        ptax(34) = Val(_assessDataSet.Tables(0).Rows(findrec).Item("OUTREFUND")) 'amount outstanding

        'others
        lumtax(0) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("lumpsumt"), Double) 'lumpsum tax payable
        ' The lumtax values print in this order as items (1), (2), (4), (5) and the total of the
        ' payment block.
        lumtax(1) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("taxonpurch"), Double) 'tax on purchase
        lumtax(2) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("interest"), Double) 'interest
        lumtax(3) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("penalty"), Double) 'penalty
        lumtax(4) = CType(_assessDataSet.Tables(0).Rows(findrec).Item("total"), Double) 'tax payable total

        ''''''print the sales 

        addline(" ")
        addline(BoldOn & padcentre("S A L E S", 78) & BoldOff)
        ChkAddline(stax(4), "TOTAL TURNOVER", 66)
        ChkAddline(stax(5), "LESS : VALUE GOODS ON WHICH LUMPSUM TAX IS NOT PAYABLE", 66)
        addline("-".PadRight(78, "-"))
        ' This figure is computed, not read: tot 500000 less exemptsale 120000 prints 380000.
        ChkAddline(Val(stax(4)) - Val(stax(5)), "TURNOVER OF GOODS ON WHICH LUMPSUM TAX IS PAYABLE", 66)
        ChkAddline(stax(10), "TOTAL LUMPSUM TAX PAYABLE", 66)
        ' Resold and manufactured goods each print value and tax side by side, right-aligned in
        ' 11, only when either is nonzero.
        If stax(6) <> 0 Or stax(7) <> 0 Then
            addline("   RESOLD GOODS           VALUE : " & BoldOn & stax(6).ToString.PadLeft(11) & BoldOff & "   TAX : " & BoldOn & stax(7).ToString.PadLeft(11) & BoldOff)
        End If
        If stax(8) <> 0 Or stax(9) <> 0 Then
            addline("   MFG. AND SOLD GOODS    VALUE : " & BoldOn & stax(8).ToString.PadLeft(11) & BoldOff & "   TAX : " & BoldOn & stax(9).ToString.PadLeft(11) & BoldOff)
        End If
        ''''''print the Purchase
        addline(" ")
        addline(BoldOn & padcentre("P U R C H A S E", 78) & BoldOff)
        ChkAddline(ptax(4), "TOTAL TURNOVER", 66)
        addline("LESS :")
        ChkAddline(ptax(5), "   PURCHASES EXEMPT FROM TAX UNDER GVAT ACT", 53)
        ChkAddline(ptax(6), "   TAXABLE PURCHASE FROM REGISTERED DEALER", 53)
        addline("-".PadRight(78, "-"))
        ChkAddline(ptax(7), "TAXABLE PURCHASE FROM UNREGISTERED DEALER", 66)
        ChkAddline(ptax(8), "TAX PAYABLE UNDER SECTION 9", 66)
        ' The rate table appears only when some value in ptax(9) to ptax(16) is positive; negative
        ' values do not open it. The (4+1)% and (12.5+2.5)% rows sit inside this block, so they
        ' print only when this test passes.
        If ptax(9) > 0 Or ptax(10) > 0 Or ptax(11) > 0 Or ptax(12) > 0 Or ptax(13) > 0 Or ptax(14) > 0 Or ptax(15) > 0 Or ptax(16) > 0 Then
            addline("------------------------------------------------------------------")
            ' Header and rules are 66 characters wide: columns of 17, 12, 12, 12 and 13, which the
            ' padleft widths in each row below follow.
            addline("PURCHASE TURNOVER       %RATE         TAX     ADD.TAX    TOTAL TAX")
            addline("------------------------------------------------------------------")

            ' Flat-rate rows show the amount field in both TAX and TOTAL TAX, with a literal 0 as
            ' ADD.TAX. For example, purch1 50000 and amt1 500 print 50000, 1%, 500, 0 and 500.
            If ptax(9) > 0 Or ptax(10) > 0 Then
                bname1 = ptax(10).ToString : bname1 = BoldOn & padleft(bname1, 17) & BoldOff
                bname2 = ptax(9).ToString : bname2 = BoldOn & padleft(bname2, 12) & BoldOff
                bname3 = "0" : bname3 = padleft(bname3, 12)
                bname = ptax(9).ToString : bname = BoldOn & padleft(bname, 13) & BoldOff
                addline(bname1 & "          1%" & bname2 & bname3 & bname)
            End If

            If ptax(11) > 0 Or ptax(12) > 0 Then
                bname1 = ptax(12).ToString : bname1 = BoldOn & padleft(bname1, 17) & BoldOff
                bname2 = ptax(11).ToString : bname2 = BoldOn & padleft(bname2, 12) & BoldOff
                bname3 = "0" : bname3 = padleft(bname3, 12)
                bname = ptax(11).ToString : bname = BoldOn & padleft(bname, 13) & BoldOff
                addline(bname1 & "          4%" & bname2 & bname3 & bname)
            End If

            If ptax(18) > 0 Or ptax(19) > 0 Then
                bname1 = ptax(19).ToString : bname1 = BoldOn & padleft(bname1, 17) & BoldOff
                ' Compound rows take TAX and ADD.TAX from the REGTAX and ADDTAX fields and TOTAL
                ' from the amount field, trimming each value before padding.
                bname2 = ptax(22).ToString.Trim : bname2 = BoldOn & padleft(bname2, 12) & BoldOff
                bname3 = ptax(23).ToString.Trim : bname3 = BoldOn & padleft(bname3, 12) & BoldOff

                bname = ptax(18).ToString.Trim : bname = BoldOn & padleft(bname, 13) & BoldOff

                addline(bname1 & "      (4+1)%" & bname2 & bname3 & bname)
            End If

            If ptax(13) > 0 Or ptax(14) > 0 Then
                bname1 = ptax(14).ToString : bname1 = BoldOn & padleft(bname1, 17) & BoldOff
                bname2 = ptax(13).ToString : bname2 = BoldOn & padleft(bname2, 12) & BoldOff
                bname3 = "0" : bname3 = padleft(bname3, 12)
                bname = ptax(13).ToString : bname = BoldOn & padleft(bname, 13) & BoldOff
                addline(bname1 & "       12.5%" & bname2 & bname3 & bname)
            End If
            ''''''
            ''
            If ptax(20) > 0 Or ptax(21) > 0 Then
                bname1 = ptax(21).ToString.Trim : bname1 = BoldOn & padleft(bname1, 17) & BoldOff
                bname2 = ptax(24).ToString.Trim : bname2 = BoldOn & padleft(bname2, 12) & BoldOff
                bname3 = ptax(25).ToString.Trim : bname3 = BoldOn & padleft(bname3, 12) & BoldOff
                bname = ptax(20).ToString.Trim : bname = BoldOn & padleft(bname, 13) & BoldOff
                addline(bname1 & " (12.5+2.5)%" & bname2 & bname3 & bname)
            End If

            ''' 
            'added last column
            If ptax(15) > 0 Or ptax(16) > 0 Then
                bname1 = ptax(16).ToString.Trim : bname1 = BoldOn & padleft(bname1, 17) & BoldOff
                bname2 = ptax(26).ToString.Trim : bname2 = BoldOn & padleft(bname2, 12) & BoldOff
                bname3 = ptax(27).ToString.Trim : bname3 = BoldOn & padleft(bname3, 12) & BoldOff
                bname = ptax(15).ToString.Trim : bname = BoldOn & padleft(bname, 13) & BoldOff
                addline(bname1 & "       OTHER" & bname2 & bname3 & bname)
            End If

            addline("------------------------------------------------------------------")
            ' This line and the one after the block both print ptax(17), read from totpurch; only
            ' their captions and widths differ.
            ChkAddline(ptax(17), "TOTAL TAX ON URD PURCHASE", 54)
        End If
        ChkAddline(ptax(17), "TOTAL TAX PAYABLE", 41)
        addline(" ")
        addline(BoldOn & UnderlineOn & padcentre("P A Y M E N T  OF  T A X", 78) & UnderlineOff & BoldOff)
        ' The payment captions carry 33 leading spaces and number the items (1) to (5). The total
        ' line prints the stored total field rather than a sum made here.
        ChkAddline(lumtax(0), "                                 LUMP SUM TAX PAYABLE        (1): ", 66)
        ChkAddline(lumtax(1), "                                 TAX PAYABLE ON URD PURCHASE (2): ", 66)

        ChkAddline(ptax(29), "                                 REVERSAL OF TAX CREDIT      (3): ", 66)
        ChkAddline(lumtax(2), "                                 INTEREST                    (4): ", 66)
        ChkAddline(lumtax(3), "                                 PENALTY                     (5): ", 66)
        ChkAddline(lumtax(4), "                                 TOTAL TAX PAYABLE   (1+2+3+4+5): ", 66)
        ' TDS, deposit adjustment and net payable appear only when TDS or the deposit adjustment
        ' is positive.
        If ptax(30) > 0 Or ptax(31) > 0 Then
            ChkAddline(ptax(30), "                                 Less : TDS AMOUNT              : ", 66)
            ChkAddline(ptax(31), "                                 Less : ADJ. OF DEPOSITE U/S 22 : ", 66)
            ChkAddline(ptax(32), "                                 NET AMOUNT PAYABLE             : ", 66)
        End If
        ChkAddline(ptax(33), "                                                   AMOUNT PAID  : ", 66)
        ' The sign of OUTREFUND picks the caption. 1500 prints as outstanding 1500, while -1500 is
        ' negated and prints as refundable 1500; zero takes the refundable branch.
        If ptax(34) > 0 Then
            ChkAddline(ptax(34), "                                             AMOUNT OUTSTANDING : ", 66)
        Else
            ChkAddline(-1 * ptax(34), "                                             AMOUNT REFUNDABLE  : ", 66)
        End If
        'added
        bname = _assessDataSet.Tables(0).Rows(findrec).Item("dateofpay").ToString.Trim
        ' A blank date or the "__/__/____" placeholder gets no PAYMENT DATE prefix. bname then
        ' keeps the trimmed field text, and the challan and bank parts are appended to it.
        If bname <> "" And bname <> "__/__/____" Then
            bname = "PAYMENT DATE : " & BoldOn & padright(bname, 10) & BoldOff & " "
        End If
        bname1 = _assessDataSet.Tables(0).Rows(findrec).Item("chalno").ToString.Trim
        If bname1 <> "" Then
            bname = bname & "CHALLAN NO. : " & BoldOn & bname1 & BoldOff & " "
        End If
        bname2 = _assessDataSet.Tables(0).Rows(findrec).Item("bank").ToString.Trim
        If bname2 <> "" Then
            bname = bname & "BANK : " & BoldOn & padright(bname2, 30) & BoldOff
        End If
        ' Nothing prints when bname is empty or exactly the placeholder, which happens only when
        ' challan and bank are also blank.
        If bname <> "" And bname <> "__/__/____" Then
            addline(bname)
        End If
        addline(" ")

        ' The notes block appears only if some previous-year, current-period or end-of-return
        ' turnover is nonzero. Each of its three rows separately needs a nonzero sales or purchase
        ' value.
        If stax(0) <> 0 Or ptax(0) <> 0 Or stax(1) <> 0 Or ptax(1) <> 0 Or stax(2) <> 0 Or ptax(2) <> 0 Then
            addline("NOTES : -")
            addline("-".PadRight(78, "-"))
            addline("TOTAL TURNOVER                                               SALES    PURCHASE")
            addline("-".PadRight(78, "-"))
            If stax(0) <> 0 Or ptax(0) <> 0 Then
                bname = stax(0).ToString.PadLeft(12) : bname1 = ptax(0).ToString.PadLeft(12)
                ' Each notes row is a fixed caption followed by the sales and purchase figures,
                ' each right-aligned in 12 characters under the SALES and PURCHASE headings.
                addline("DURING THE PREVIOUS YEAR ENDED                        " & bname & bname1)
            End If
            If stax(1) <> 0 Or ptax(1) <> 0 Then
                bname = stax(1).ToString.PadLeft(12) : bname1 = ptax(1).ToString.PadLeft(12)
                addline("DURING THE TAX PERIOD OF THIS RETURN                  " & bname & bname1)
            End If
            If stax(2) <> 0 Or ptax(2) <> 0 Then
                bname = stax(2).ToString.PadLeft(12) : bname1 = ptax(2).ToString.PadLeft(12)
                addline("AT THE END OF THE CURRENT RETURN                      " & bname & bname1)
            End If
            addline("-".PadRight(78, "-"))
        End If
    End Sub
#End Region

End Class
