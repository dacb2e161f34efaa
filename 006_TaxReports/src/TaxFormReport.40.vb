' Builds the text of the Central Sales Tax Form A registration application as a sequence of report
' lines, drawing every value from one dealer's Access database for the current financial year.
' FormA opens a single Jet connection and loads the CSTAppl, Assesses_Master, Owner and Partners
' tables into data sets. It reads the first row of each table except Partners, where each row
' becomes its own entry in the persons table. Text goes out line by line through addline, with a
' page break after item 6. Because On Error Resume Next is in force, a failing read or call is
' skipped and output continues with whatever values the variables already hold. The method also
' depends on class-level state shared with the rest of the partial class, such as the bname
' fields, the line counters and the BoldOn, UnderlineOn and CondenceOn codes.
Partial Public Class TaxFormReport

    Public Sub FormA()
        ' Any statement that raises an error is skipped and execution resumes at the next one, so
        ' a missing table, an empty row set or an unconvertible value does not stop the form; the
        ' affected line just uses whatever the variables held before.
        On Error Resume Next

        ' Both count1 and count2 are Integer and both ln1 and ln2 are String; count1 first tracks
        ' which address line the loop below is filling and is later reused as a loop index.
        Dim count1, count2 As Integer
        Dim ln1, ln2 As String
        ' These class-level counters are reset before InitializeReport runs, so a new report does
        ' not inherit counts left by an earlier one.
        PSLines = 0
        count = 1
        countline = 0
        Call InitializeReport()
        _connection = New OleDb.OleDbConnection 'Define connection
        cmd = New OleDb.OleDbCommand 'Define command
        _dataAdapter = New OleDb.OleDbDataAdapter 'Define data adapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _assessesCommand = New OleDb.OleDbCommand 'Define command
        _assessesAdapter = New OleDb.OleDbDataAdapter 'Define data adapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        Dim BusinessName, owner_name, Owner_Fname, JurisName, Address, State As String

        ' An OleDbConnection cannot have its ConnectionString changed while it is open, so it is
        ' closed first; on this freshly created connection the call has no effect.
        _connection.Close()
        ' Each dealer and financial year has its own Assesses_master.mdb under
        ' StrDataDir\Data\FinancialYear\DealerID, opened through the Jet provider; all four tables
        ' below come through this one connection.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
            StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open() 'Open connection
        'CSTAppl Data
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from CSTAppl"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        ' Only the first CSTAppl row is read later; it supplies the answers printed in items 1 to
        ' 10 and 12 to 17 and in the signature block.
        _dataAdapter.Fill(_dataSet, "CSTAppl")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "CSTAppl"

        'Assesses_Master Table 
        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from Assesses_Master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "Assesses_Master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "Assesses_Master"

        ' The heading details must be copied out of the first Assesses_Master row here, because
        ' the objects holding this table are disposed and reassigned to the Owner table straight
        ' afterwards. The district column is what fills the state blank in the declaration.
        BusinessName = CStr(_assessesDataSet.Tables(0).Rows(0).Item("bname"))
        State = CStr(_assessesDataSet.Tables(0).Rows(0).Item("district"))
        JurisName = CStr(_assessesDataSet.Tables(0).Rows(0).Item("juris"))
        Address = CStr(_assessesDataSet.Tables(0).Rows(0).Item("addressj"))

        _assessesCommand.Dispose()
        _assessesAdapter.Dispose()
        _assessesDataSet.Dispose()
        _assessesBindingSource.Dispose()
        'Owner Table
        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from Owner"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "Owner")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "Owner"

        'Patners Data
        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from Partners"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "Partners")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "Partners"

        owner_name = CStr(_assessesDataSet.Tables(0).Rows(0).Item("oname"))
        Owner_Fname = CStr(_assessesDataSet.Tables(0).Rows(0).Item("ofname"))

        Call addtoplines(PSTop, str, PSLines, pstopm)
        Call MainRepHead("THE CENTRAL SALES TAX (REGISTRATION & TURNOVER) RULES, 1957", False)
        Call MainRepHead("FORM A", True)
        ' 78 is the page width used throughout: each bordered table row below is 1 + 31 + 1 + 44 +
        ' 1 = 78 characters.
        Call addline(padcentre("[See Rule 3]", 78))
        Call addline(BoldOn & "Application for registration under section 7(1)/7(2) of the Central Sales" & BoldOff)
        Call addline(BoldOn & "Tax Act 1956." & BoldOff)
        Call addline(" ")
        Call addline(BoldOn & "To," & BoldOff)
        Call addline(BoldOn & UnderlineOn & JurisName.PadRight(30) & UnderlineOff & BoldOff)
        bname = Address
        Dim l1 As Integer
        ' Splits the jurisdiction address on Chr(13) into at most two lines: bname2 gets the first
        ' and ln1 the second, each padded to 30 when a Chr(13) ends it. While a line is being
        ' read, its copy is refreshed after every character, so a last line with no trailing
        ' Chr(13) still arrives, unpadded. On the first Chr(13), l1 skips one extra character (the
        ' line feed of a CR LF pair); on the second, the loop exits and any third line is dropped.
        ' Example: "A", CR, LF, "B" gives bname2 = "A" padded to 30 and ln1 = "B".
        For l1 = 0 To bname.Length - 1
            If bname(l1) <> Chr(13) Then
                bname1 = bname1 & bname(l1)
                If count1 = 0 Then
                    bname2 = ""
                    bname2 = bname1
                End If
                If count1 = 1 Then
                    ln1 = ""
                    ln1 = bname1
                End If
            Else
                bname1 = bname1.PadRight(30)
                If count1 = 0 Then
                    bname2 = bname1
                    bname1 = ""
                    l1 = l1 + 1
                    count1 = 1
                ElseIf count1 = 1 Then
                    ln1 = bname1
                    bname1 = ""
                    Exit For
                End If
            End If
        Next
        Call addline(BoldOn & UnderlineOn & bname2 & UnderlineOff & BoldOff)
        Call addline(BoldOn & UnderlineOn & ln1 & UnderlineOff & BoldOff)
        Call addline(" ")

        count2 = 0
        ln1 = ""
        ln2 = ""

        ' The fixed widths make the declaration line exactly 78 wide: "I, " (3) + 25 + " son of "
        ' (8) + 25 + " on behalf of the" (17) = 78. PadRight never truncates, so a longer name
        ' pushes the line past the page width.
        owner_name = owner_name.PadRight(25)
        Owner_Fname = Owner_Fname.PadRight(25)
        BusinessName = BusinessName.PadRight(37)
        State = State.PadRight(16)
        Call addline("I, " & BoldOn & UnderlineOn & owner_name & UnderlineOff & BoldOff & " son of " & _
               BoldOn & UnderlineOn & Owner_Fname & UnderlineOff & BoldOff & " on behalf of the")
        Call addline("dealer carrying on the business known as " & BoldOn & UnderlineOn & BusinessName & UnderlineOff & BoldOff)
        Call addline("within  the  state  of " & BoldOn & UnderlineOn & State & UnderlineOff & BoldOff & _
                     "  hereby  apply  for a  certificate  of")
        Call addline("registration under section 7(1) / 7(2) of the Central Sales Tax Act, 1956  and")
        Call addline("give the following particulars for the purpose :-")
        Call addline("+-------------------------------+--------------------------------------------+")
        ' Each answer is padded to the 44-character value cell before BoldOn and BoldOff are
        ' wrapped around it, so the control codes do not count toward the column and the closing
        ' bar lines up with the separator rows.
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("DNm"))
        bname = BoldOn & bname.PadRight(44) & BoldOff
        Call addline("| 1 |Name of the person deemed  |" & bname & "|")
        Call addline("|   |to be the Manager in rela- |" & " ".PadRight(44, " ") & "|")
        Call addline("|   |tion to the business of the|" & " ".PadRight(44, " ") & "|")
        Call addline("|   |dealer in the said state.  |" & " ".PadRight(44, " ") & "|")
        Call addline("|-------------------------------+--------------------------------------------|")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Status"))
        bname = BoldOn & bname.PadRight(44) & BoldOff
        Call addline("| 2 |Status or relationship of  |" & bname & "|")
        Call addline("|   |the person who makes this  |" & " ".PadRight(44, " ") & "|")
        Call addline("|   |application (e.g.Manager,  |" & " ".PadRight(44, " ") & "|")
        Call addline("|   |Partner, Proprietor,       |" & " ".PadRight(44, " ") & "|")
        Call addline("|   |Director,Office-in-charge  |" & " ".PadRight(44, " ") & "|")
        Call addline("|   |of the Government Business)|" & " ".PadRight(44, " ") & "|")
        Call addline("|-------------------------------+--------------------------------------------|")
        ln1 = "" : ln2 = "" : count1 = 0
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("PAdd"))
        Dim lns() As String
        ' SetAddress breaks the stored address into lines. Its second argument matches the number
        ' of label rows the item has, and lns(0) to lns(2) are read directly, so the code relies
        ' on getting at least that many entries back. Any further entries are printed as extra
        ' rows with an empty label cell.
        lns = SetAddress(bname, 3, 0)
        Call addline("| 3 |Name of the principal place|" & padright(lns(0), 44) & "|")
        Call addline("|   |of business in the said    |" & padright(lns(1), 44) & "|")
        Call addline("|   |State and address thereof  |" & padright(lns(2), 44) & "|")
        If lns.Length > 2 Then
            For count1 = 3 To lns.Length - 1
                Call addline("|   |                           |" & padright(lns(count1), 44) & "|")
            Next
        End If
        Call addline("|-------------------------------+--------------------------------------------|")
        ln1 = "" : ln2 = "" : count1 = 0
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("OAdd"))
        lns = Nothing
        lns = SetAddress(bname, 4, 0)
        Call addline("| 4 |Name of the other place(s) |" & padright(lns(0), 44) & "|")
        Call addline("|   |in the said State in which |" & padright(lns(1), 44) & "|")
        Call addline("|   |business is carried on and |" & padright(lns(2), 44) & "|")
        Call addline("|   |address of every such place|" & padright(lns(3), 44) & "|")
        If lns.Length > 4 Then
            For count1 = 4 To lns.Length - 1
                Call addline("|   |                           |" & padright(lns(count1), 44) & "|")
            Next
        End If
        Call addline("|-------------------------------+--------------------------------------------|")
        ln1 = "" : ln2 = "" : count1 = 0
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("God1"))
        lns = Nothing
        ' The three warehouse fields are joined into one array: the first two calls pass 0 as the
        ' row count, and the later calls pass the current length and the existing array so their
        ' lines are appended. Only the last call passes 6, the number of label rows for item 5.
        lns = SetAddress(bname, 0, 0)
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("God2"))
        lns = SetAddress(bname, 0, lns.Length, lns)
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("God3"))
        lns = SetAddress(bname, 6, lns.Length, lns)
        Call addline("| 5 |Complete list of the Ware- |" & padright(lns(0), 44) & "|")
        Call addline("|   |houses in the said State in|" & padright(lns(1), 44) & "|")
        Call addline("|   |which the goods realting to|" & padright(lns(2), 44) & "|")
        Call addline("|   |the business are warehoused|" & padright(lns(3), 44) & "|")
        Call addline("|   |and address of every such  |" & padright(lns(4), 44) & "|")
        Call addline("|   |warehouse.                 |" & padright(lns(5), 44) & "|")
        If lns.Length > 6 Then
            For count1 = 6 To lns.Length - 1
                Call addline("|   |                           |" & padright(lns(count1), 44) & "|")
            Next
        End If
        Call addline("|-------------------------------+--------------------------------------------|")

        ln1 = "" : ln2 = "" : count1 = 0
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Brch1"))
        lns = Nothing
        lns = SetAddress(bname, 0, 0)
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Brch2"))
        lns = SetAddress(bname, 0, lns.Length, lns)
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Brch3"))
        ' Same pattern as item 5, using the branch fields; 13 matches the thirteen label rows of
        ' item 6, so lns(0) to lns(12) are read without a length check.
        lns = SetAddress(bname, 13, lns.Length, lns)
        Call addline("| 6 |List of places of business |" & padright(lns(0), 44) & "|")
        Call addline("|   |in each of the other States|" & padright(lns(1), 44) & "|")
        Call addline("|   |together with the address  |" & padright(lns(2), 44) & "|")
        Call addline("|   |of every such place (if    |" & padright(lns(3), 44) & "|")
        Call addline("|   |Separate application for   |" & padright(lns(4), 44) & "|")
        Call addline("|   |registration has been made,|" & padright(lns(5), 44) & "|")
        Call addline("|   |or separeate registration  |" & padright(lns(6), 44) & "|")
        Call addline("|   |obtained under the Central |" & padright(lns(7), 44) & "|")
        Call addline("|   |Sales Tax Act, 1956, in    |" & padright(lns(8), 44) & "|")
        Call addline("|   |respect of any such place  |" & padright(lns(9), 44) & "|")
        Call addline("|   |of business, particulars   |" & padright(lns(10), 44) & "|")
        Call addline("|   |thereof should be given in |" & padright(lns(11), 44) & "|")
        Call addline("|   |detail.                    |" & padright(lns(12), 44) & "|")
        If lns.Length > 13 Then
            For count1 = 13 To lns.Length - 1
                Call addline("|   |                           |" & padright(lns(count1), 44) & "|")
            Next
        End If
        Call addline("+-------------------------------+--------------------------------------------+")
        ' Items 1 to 6 end the first page; item 7 onward starts after the break, which is why the
        ' table border is opened again.
        Call putpagebreak()
        Call addline("+-------------------------------+--------------------------------------------+")
        Call addline("| 7 |The Business is:           |" & " ".PadRight(44, " ") & "|")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Bus1"))
        bname = BoldOn & padright(bname, 44) & BoldOff
        Call addline("|   |Wholly                     |" & bname & "|")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Bus2"))
        bname = BoldOn & padright(bname, 44) & BoldOff
        Call addline("|   |Mainly                     |" & bname & "|")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Bus3"))
        bname = BoldOn & padright(bname, 44) & BoldOff
        Call addline("|   |Partly                     |" & bname & "|")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Bus4"))
        bname = BoldOn & padright(bname, 44) & BoldOff
        Call addline("|   |Partly                     |" & bname & "|")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Bus5"))
        bname = BoldOn & padright(bname, 44) & BoldOff
        Call addline("|   |Partly                     |" & bname & "|")
        Call addline("|-------------------------------+--------------------------------------------|")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Reg1"))
        ' Item 8 values are padded to 41 rather than 44 because each row carries a three-character
        ' prefix (" 1.", " 2." or three spaces), and 3 + 41 = 44 keeps the cell width.
        bname = BoldOn & padright(bname, 41) & BoldOff
        Call addline("| 8 |Particulars relating to the| 1." & bname & "|")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Law1"))
        bname = BoldOn & padright(bname, 41) & BoldOff
        Call addline("|   |registration,license,      |   " & bname & "|")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Reg2"))
        bname = BoldOn & padright(bname, 41) & BoldOff
        Call addline("|   |permission etc.issued under| 2." & bname & "|")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Law2"))
        bname = BoldOn & padright(bname, 41) & BoldOff
        Call addline("|   |any law for the time being |   " & bname & "|")
        Call addline("|   |in force, of the dealer.   |" & " ".PadRight(44, " ") & "|")
        Call addline("+-------------------------------+--------------------------------------------+")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Memberof"))
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        Call addline(" 9. We are member of " & bname)

        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Lang"))
        bname = BoldOn & UnderlineOn & padright(bname, 25) & UnderlineOff & BoldOff
        bname1 = CStr(_dataSet.Tables(0).Rows(0).Item("Script"))
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
        Call addline("10. We keep our accounts in " & bname & "Script" & bname1)
        Call addline("11. Name(s) and address(es) of the proprietor of the business/partners of  the")
        Call addline("    business/all persons having any interest  in the  business  together  with")
        Call addline("    their age, father's name etc.")
        ' The persons table is 133 characters wide, far wider than the 78-column body, so
        ' condensed mode is switched on and off around every row of it.
        Call addline(CondenceOn & "-".PadLeft(133, "-") & CondenceOff)
        Call addline(CondenceOn & "| Sr. |Name in full             |Father's/Husband's name  | Age |Extent of |Present Address                   |Signature |Signature |" & CondenceOff)
        Call addline(CondenceOn & "| No. |                         |                         |     |Interest  |                                  |          |& Address |" & CondenceOff)
        Call addline(CondenceOn & "|     |                         |                         |     |in the    |                                  |          |of witness|" & CondenceOff)
        Call addline(CondenceOn & "|     |                         |                         |     |Business  |                                  |          |attesting |" & CondenceOff)
        Call addline(CondenceOn & "|     |                         |                         |     |          |                                  |          |signature |" & CondenceOff)
        Call addline(CondenceOn & "|     |                         |                         |     |          |                                  |          |in Col. 8 |" & CondenceOff)

        Call addline(CondenceOn & "-".PadLeft(133, "-") & CondenceOff)

        ' Row 1 of the persons table is the Owner record read through _assessesDataSet; its
        ' extent-of-interest and signature cells are printed blank.
        bname = CStr(_assessesDataSet.Tables(0).Rows(0).Item("oname"))
        bname = padright(bname, 25)
        bname1 = CStr(_assessesDataSet.Tables(0).Rows(0).Item("ofname"))
        bname1 = padright(bname1, 25)
        ' Age is FinancialYear plus one minus the birth year, a whole-year figure that ignores
        ' month and day: a birth year 40 below FinancialYear gives 41.
        Dim n As Date = retmdy(CStr(_assessesDataSet.Tables(0).Rows(0).Item("dob")))
        bname2 = CStr(CDbl(FinancialYear) + 1 - n.Year)
        bname2 = padright(bname2, 5)
        ' The present address is built from rbf, building and rsl. A comma goes before a part only
        ' when both the text so far and that part are non-blank, so empty parts leave no stray
        ' commas. For example, rbf "12", building blank and rsl "Road" give the padded "12"
        ' followed by ",Road". The result is then padded to the 34-character address column.
        bname3 = padright(CStr(_assessesDataSet.Tables(0).Rows(0).Item("rbf")), 6)
        bname3 = bname3 + (IIf((bname3.Trim <> "") And (_assessesDataSet.Tables(0).Rows(0).Item("building").ToString.Trim <> ""), ",", "") + _assessesDataSet.Tables(0).Rows(0).Item("building"))
        bname3 = bname3 + (IIf((bname3.Trim <> "") And (_assessesDataSet.Tables(0).Rows(0).Item("rsl").ToString.Trim <> ""), ",", "") + _assessesDataSet.Tables(0).Rows(0).Item("rsl"))
        bname3 = padright(bname3, 34)
        ' The cell widths 5, 25, 25, 5, 10, 34, 10 and 10, plus nine bars, add up to 133, matching
        ' the dashed borders.
        Call addline(CondenceOn & "|  1  |" & bname & "|" & bname1 & "|" & bname2 & "|          |" & bname3 & "|          |          |" & CondenceOff)
        'Fill next row
        bname = CStr(_assessesDataSet.Tables(0).Rows(0).Item("postoffice"))
        bname = bname + (IIf((bname.Trim <> "") And (_assessesDataSet.Tables(0).Rows(0).Item("taluka").ToString.Trim <> ""), ",", "") + _assessesDataSet.Tables(0).Rows(0).Item("taluka"))
        bname = bname + (IIf((bname.Trim <> "") And (_assessesDataSet.Tables(0).Rows(0).Item("city").ToString.Trim <> ""), ",", "") + _assessesDataSet.Tables(0).Rows(0).Item("city"))
        bname = padright(bname, 34)
        If bname.Trim <> "" Then
            Call addline(CondenceOn & "|     |                         |                         |     |          |" & bname & "|          |          |" & CondenceOff)
        End If
        Call addline(CondenceOn & "-".PadLeft(133, "-") & CondenceOff)

        ' Each Partners row becomes a numbered entry starting at 2, because 1 is the owner, so the
        ' first partner (l1 = 0) is numbered 2. The row text is built up to the age cell here and
        ' handed to WrtAddress with the trimmed cadd address and the 34-character column width. No
        ' addline call appears in this loop, so writing each partner row depends on WrtAddress.
        For l1 = 0 To _assessBindingSource.Count - 1
            bname4 = CStr(l1 + 2)
            bname = "|" & padcentre(bname4, 5)
            bname1 = CStr(_assessDataSet.Tables(0).Rows(l1).Item("pname"))
            bname = bname & "|" & padright(bname1, 25)
            bname2 = CStr(_assessDataSet.Tables(0).Rows(l1).Item("pfname"))
            bname = bname & "|" & padright(bname2, 25)
            ' Partner ages use the same FinancialYear plus one minus birth year rule as the
            ' owner's.
            Dim d As Date = retmdy(CStr(_assessDataSet.Tables(0).Rows(l1).Item("dob")))
            bname3 = CStr(CDbl(FinancialYear) + 1 - d.Year)
            bname = bname & "|" & padright(bname3, 5)
            ln1 = _assessDataSet.Tables(0).Rows(l1).Item("cadd").ToString().Trim
            WrtAddress(bname, ln1, 34)
        Next
        Call addline(CondenceOn & "-".PadLeft(133, "-") & CondenceOff)



        Call addline("12. Business in respect of which this application is made, was first started on")
        ' CDate converts the stored value before CheckDbDate formats it, and the result is padded
        ' to 12 to fit the underlined blank.
        bname = CheckDbDate(CDate(_dataSet.Tables(0).Rows(0).Item("BusStart")))
        bname = BoldOn & UnderlineOn & padright(bname, 12) & UnderlineOff & BoldOff
        Call addline("    " & bname)

        bname = CheckDbDate(CDate(_dataSet.Tables(0).Rows(0).Item("FirstSale")))
        bname = BoldOn & padright(bname, 12) & BoldOff
        Call addline("13. The first sales in the course of inter-state trade was effected on " & bname)

        bname = CStr(_dataSet.Tables(0).Rows(0).Item("YrTy"))
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        Call addline("14. We observe the " & bname & " calender and for  purpose of  accounts  our  year")
        bname1 = CheckDbDate(CDate(_dataSet.Tables(0).Rows(0).Item("AcFrom")))
        ' The month is taken from the same AcFrom date and turned into its full name; False asks
        ' MonthName for the unabbreviated form, so month 4 prints as the current culture's full
        ' name for the fourth month.
        bname2 = CStr(Month(CDate(_dataSet.Tables(0).Rows(0).Item("AcFrom"))))
        bname2 = MonthName(CInt(Val(bname2)), False)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 12) & UnderlineOff & BoldOff
        bname2 = BoldOn & UnderlineOn & padright(bname2, 20) & UnderlineOff & BoldOff

        Call addline("    runs from the (English Date) " & bname1 & " day of " & bname2 & "to the")
        bname1 = CheckDbDate(CDate(_dataSet.Tables(0).Rows(0).Item("AcTo")))
        bname2 = CStr(Month(CDate(_dataSet.Tables(0).Rows(0).Item("AcTo"))))
        bname2 = MonthName(CInt(Val(bname2)), False)
        bname1 = BoldOn & UnderlineOn & padright(bname1, 12) & UnderlineOff & BoldOff
        bname2 = BoldOn & UnderlineOn & padright(bname2, 20) & UnderlineOff & BoldOff
        Call addline("   (English Date/India Date) " & bname1 & "day of " & bname2)

        bname = CStr(_dataSet.Tables(0).Rows(0).Item("AcTy"))
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        Call addline("15. We make up our accounts of sales to date at the end of every " & bname)

        Call addline("16. the following goods or classes of goods are purchased by the dealer in the")
        Call addline("    course of inter-State trade of commerce for ")
        ' For each purpose in item 16, the first field always prints, as a 50-character underlined
        ' blank when empty. The second field prints only when it is not an empty string, so a
        ' value of only spaces still prints a line.
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Resale1"))
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        Call addline("    (a) Resale        " & bname)
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Resale2"))
        If bname <> "" Then
            bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
            Call addline("                      " & bname)
        End If
        Call addline("    (b) Use in the manufacture procesing of goods for sales.")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Mfg1"))
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        Call addline("                      " & bname)
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Mfg2"))
        If bname <> "" Then
            bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
            Call addline("                      " & bname)
        End If

        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Mine1"))
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        Call addline("    (c) Use in mining " & bname)
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Mine2"))
        If bname <> "" Then
            bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
            Call addline("                      " & bname)
        End If

        bname = CStr(_dataSet.Tables(0).Rows(0).Item("GenDist1"))
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        Call addline("    (d) Use in the generation or distributed Electricity or any other form of")
        Call addline("        Power         " & bname)
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("GenDist2"))
        If bname <> "" Then
            bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
            Call addline("                      " & bname)
        End If

        Call addline("    (e) Use in the packing of goods for sale/resale.")
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Pckng1"))
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        Call addline("                      " & bname)
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("Pckng2"))
        If bname <> "" Then
            bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
            Call addline("                      " & bname)
        End If

        Call addline("17. We manufacture, process, or extract in mining the following classes of goods")
        Call addline("    or generate or distibute the following form of power, namely :")
        ' Item 17 follows the same rule: InForm1 always prints, while InForm2 and InForm3 print
        ' only when not empty.
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("InForm1"))
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        Call addline("           " & bname)
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("InForm2"))
        If bname <> "" Then
            bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
            Call addline("           " & bname)
        End If
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("InForm3"))
        If bname <> "" Then
            bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
            Call addline("           " & bname)
        End If
        Call addline("18. The above statements are true to the best of my knowledge and behalf.")
        Call addline(" ")

        ' The signature block is right-aligned: values start after 46 spaces and are padded to 32,
        ' and 46 + 32 = 78. Each value therefore sits directly above its 32-character caption,
        ' which PadLeft right-aligns to 78.
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("ApplFullNm"))
        bname = BoldOn & padright(bname, 32) & BoldOff
        Call addline(Space(46) & bname)
        Call addline("(Name of the Applicant in Fully)".PadLeft(78))
        Call addline(" ")
        Call addline(" ")
        Call addline("Signature                       ".PadLeft(78))
        bname = CStr(_dataSet.Tables(0).Rows(0).Item("RelSt"))
        bname = BoldOn & padright(bname, 32) & BoldOff
        Call addline(Space(46) & bname)
        Call addline("Status in relation to the dealer".PadLeft(78))
        bname1 = CheckDbDate(CDate(_dataSet.Tables(0).Rows(0).Item("Appldt")))
        bname = BoldOn & padright(bname1, 12) & BoldOff
        Call addline(Space(46) & "Date  " & bname)



    End Sub
End Class
