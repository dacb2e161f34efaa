' Builds the printed text of several Gujarat VAT statutory forms (603, 604, 402 or 403, 404 and
' 701), each as fixed-width 78-column lines passed one at a time to addline. Every routine first
' resets the shared counters PSLines, count and countline, then calls Initialize, then emits the
' top lines through addtoplines and the form heading through MainRepHead, before adding its body
' lines. Forms 603 and 604 open the dealer's Assesses_master.mdb for the current FinancialYear and
' DealerID, and fill in the owner name, owner status, business name and TIN from the first rows of
' the Owner and assesses_master tables. Form 603 also takes the practitioner's details from a
' fixed-column text file, and both forms print Place, Date and Status from Printft2t, Printft1t
' and Printft4t. The other forms are blank templates with underscores for hand entry.
Partial Public Class ReturnPrinter



    Sub report603()
        ' With On Error Resume Next, any failing statement is skipped and the next one runs. A
        ' missing database, an empty table or an absent column still lets the rest of the form
        ' print, with the affected variables keeping whatever value they last held.
        On Error Resume Next

        ' These counters are reset before Initialize and addtoplines so the form starts paginating
        ' with no line count carried over from an earlier report. Every report in this class opens
        ' with the same steps in the same order.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()

        Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand
        Dim da As New OleDb.OleDbDataAdapter
        Dim ds, ds1 As New DataSet
        Dim bs, bs1 As New BindingSource
        Dim cmd1 As New OleDb.OleDbCommand
        Dim da1 As New OleDb.OleDbDataAdapter
        cn.Close()
        ' The folder path is StrDataDir\Data\<FinancialYear>\<DealerID>, so the year and dealer
        ' selected before this call decide which database is read.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        cn.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "select * from assesses_master"
        ' The rows are loaded by the adapter's Fill below, which reuses this same command as its
        ' SelectCommand.
        cmd.ExecuteNonQuery()
        da.SelectCommand = cmd
        ' Fill loads every row into the table named assesses_master. Only Rows(0) is read later,
        ' so the first row supplies the business name and TIN.
        da.Fill(ds, "assesses_master")
        bs.DataSource = ds
        bs.DataMember = "assesses_master"
        cmd1 = New OleDb.OleDbCommand
        cmd1.Connection = cn
        cmd1.CommandText = "select * from Owner"
        cmd1.ExecuteNonQuery()
        da1.SelectCommand = cmd1
        ' The Owner rows go into a separate DataSet, ds1, and its first row supplies the signer's
        ' oname and status.
        da1.Fill(ds1, "Owner")
        bs1.DataSource = ds1
        bs1.DataMember = "Owner"
        ' The top lines must come before the heading so the page begins at the configured top
        ' position.
        addtoplines(PSTop, str, PSLines, pstopm)
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        MainRepHead("FORM 603", True)
        addline(padcentre("[See sub-rule (2) of rule 60]", 78))
        addline(" ")
        addline(BoldOn & padcentre("Authorization under section 81 of the Gujarat Value Added Tax Act, 2003", 78) & BoldOff)
        addline(BoldOn & padcentre("to the Charted Accountant or Sales Tax Practitioner.", 78) & BoldOff)
        addline(" ")
        addline(" ")
        addline(" ")
        ' String.PadRight(42) fixes the width of the underlined blank, but it never shortens a
        ' value. A name longer than 42 characters pushes " who am/is" and the status further right
        ' on the line.
        bname = ds1.Tables(0).Rows(0).Item("oname")
        bname = BoldOn & UnderlineOn & bname.PadRight(42) & UnderlineOff & BoldOff
        bname1 = ds1.Tables(0).Rows(0).Item("status")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(21) & UnderlineOff & BoldOff
        ' The full line is "I , " plus the padded name (42), plus " who am/is ", plus the padded
        ' status (21), with the bold and underline markers around each field.
        addline("I , " & bname & " who am/is " & bname1)
        bname = ds.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        addline("of " & bname & " who is registered dealer")
        bname = ds.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline("holding a cerificate of Registration Number " & bname & "  do hereby appoint")

        Dim PractName As String = ""
        Dim PractName1 As String = ""
        Dim BSName As String = ""
        Dim BDist As String = ""
        Dim BCName As String = ""
        Dim FILEPATH5 As String = ""
        Dim Lines5() As String, a5 As Integer
        Dim vtinno4 As String
        Dim taxonvat9 As Boolean

        ' The file is read with ReadAllLines as plain text, one practitioner record per line, in
        ' fixed 1-based Mid columns: 1–5 dealer ID, 6–55 name, 56–105 second name, 106–135,
        ' 136–185 the tax authority, 186–215 the proceedings, and 216–235 TIN.
        FILEPATH5 = StrDataDir & "\Data\Frm603.Mdb"

        If My.Computer.FileSystem.FileExists(FILEPATH5) Then
            Lines5 = System.IO.File.ReadAllLines(FILEPATH5)
            For a5 = 0 To Lines5.Length - 1
                ' The flag is cleared for each record so a TIN match on an earlier line cannot
                ' carry over to the next one.
                taxonvat9 = False
                vtinno4 = ds.Tables(0).Rows(0).Item("tinno").ToString
                ' When the dealer has a TIN, the record's columns 216–235 must equal it once
                ' trimmed. When the TIN is blank, every record passes this test and only the
                ' dealer ID decides the match.
                If vtinno4.Trim <> "" Then
                    If Mid(Lines5(a5), 216, 20).Trim = vtinno4 Then
                        taxonvat9 = True
                    End If
                Else
                    taxonvat9 = True
                End If
                If taxonvat9 = True Then
                    ' Val reads the leading numeric part, so a record beginning "   12" matches
                    ' DealerID 12. Text after the digits is ignored, and a blank field gives 0.
                    If Val(padright(Lines5(a5), 5).Trim) = DealerID Then
                        PractName = Mid(Lines5(a5), 6, 50).Trim
                        PractName1 = Mid(Lines5(a5), 56, 50).Trim
                        BSName = Mid(Lines5(a5), 106, 30).Trim
                        BDist = Mid(Lines5(a5), 136, 50).Trim
                        BCName = Mid(Lines5(a5), 186, 30).Trim
                        ' The first record that matches both tests wins, and any later records for
                        ' the same dealer are never read.
                        Exit For
                    End If
                End If
            Next
        End If
        ' If the file is absent or no record matched, PractName is still "" here, and the form
        ' prints a 50-space underlined blank to be filled in by hand.
        bname = UnderlineOn & BoldOn & padright(PractName, 50) & BoldOff & UnderlineOff
        addline("Shri " & bname & " a Charted Accountant /")
        addline("Sales Tax  Practitioner to act and appear on my behalf / on behalf of the said")
        ' The business name is read again from Rows(0) with ToString and padded to 49 so that "
        ' before,(state the Commercial" fits within the 78-column line.
        bname = UnderlineOn & BoldOn & padright(ds.Tables(0).Rows(0).Item("bname").ToString, 49) & BoldOff & UnderlineOff
        addline(bname & " before,(state the Commercial")

        ' BDist comes from columns 136–185 and fills the tax-authority blank; widths 40 and 36
        ' leave room for the fixed text around each field.
        bname = UnderlineOn & BoldOn & padright(BDist, 40) & BoldOff & UnderlineOff
        addline("Tax authority) " & bname & " in  the proceedings of")
        bname = UnderlineOn & BoldOn & padright(BCName, 36) & BoldOff & UnderlineOff
        addline("(describe the proceedings) " & bname & " and to produce")
        addline("accounts, documents  or order issued  in  connection with the said proceedings")
        addline("and to take all necessary  steps  in the  said  proceedings.  I agree/the said")
        bname = UnderlineOn & BoldOn & padright(ds.Tables(0).Rows(0).Item("bname").ToString, 50) & BoldOff & UnderlineOff
        addline(bname & " agrees to rectify  all acts")
        ' The practitioner's name is padded to 40 here, unlike the earlier 50, so that " in
        ' pursuance of" still fits on the line.
        bname = UnderlineOn & BoldOn & padright(PractName, 40) & BoldOff & UnderlineOff
        addline("done by the said Shri " & bname & " in pursuance of")
        addline("this authority.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")

        ' Printft2t is printed as the Place, padded to 15 columns.
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & BoldOff & UnderlineOff
        addline("Place : " & bname & Space(18) & "Signature : ____________________")
        addline(" ")
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & BoldOff & UnderlineOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & BoldOff & UnderlineOff

        ' The 18 spaces after each 15-wide field line up "Status" under "Signature" on the line
        ' above.
        addline("Date  : " & bname & Space(18) & "Status    : " & bname1)
        ' A rule of 78 dashes closes the authorization part before the practitioner's acceptance.
        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline(" ")
        addline(" ")
        addline(BoldOn & padcentre("ACCEPTANCE", 78) & BoldOff)
        addline(" ")
        addline(" ")
        ' The acceptance repeats the same PractName found in the file. It shows blank when no
        ' record matched.
        bname = UnderlineOn & BoldOn & padright(PractName, 45) & BoldOff & UnderlineOff
        addline("I, " & bname & " do hereby declare that I am a")
        addline("Charted Accountant / Sales Tax Practitioner duly qualified under section 81 of")
        addline("the Gujarat Value Tax Act, 2003 and that I accept the aforesaid appointment.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")

        ' The acceptance's place, date and status are left as underscores, so the practitioner
        ' signs them by hand.
        addline("Place __________________                         Signature ___________________")
        addline("Date  __________________                         Status    ___________________")
        addline("-".PadRight(78, "-"c))


    End Sub
    ''' <summary>
    ''' Form 604 reads the same two tables, but only the owner name, the owner status and the TIN
    ''' are filled in. The appointee, dealer and authority blanks stay as underscores.
    ''' </summary>
    Sub report604()
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Initialize()

        Dim cn As OleDb.OleDbConnection = New OleDb.OleDbConnection
        Dim cmd As OleDb.OleDbCommand = New OleDb.OleDbCommand
        Dim da As New OleDb.OleDbDataAdapter
        Dim ds, ds1 As New DataSet
        Dim bs, bs1 As New BindingSource
        Dim cmd1 As New OleDb.OleDbCommand
        Dim da1 As New OleDb.OleDbDataAdapter
        cn.Close()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        cn.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        da.SelectCommand = cmd
        da.Fill(ds, "assesses_master")
        bs.DataSource = ds
        bs.DataMember = "assesses_master"
        cmd1 = New OleDb.OleDbCommand
        cmd1.Connection = cn
        cmd1.CommandText = "select * from Owner"
        cmd1.ExecuteNonQuery()
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "Owner")
        bs1.DataSource = ds1
        bs1.DataMember = "Owner"
        ' Form 604 follows the top lines directly with the heading, without the five blank lines
        ' that Form 603 inserts.
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 604", True)
        addline(padcentre("[See sub-rule (1) of rule 60]", 78))
        addline(" ")
        addline(BoldOn & padcentre("Authorization under section 81 of the Gujarat Value Added Tax Act, 2003", 78) & BoldOff)
        addline(BoldOn & padcentre("to relative of or a person regularly employed by a dealer.", 78) & BoldOff)
        addline(" ")
        ' ToString turns a database null into an empty string before padright, so a missing owner
        ' name prints as a 44-wide blank.
        bname = ds1.Tables(0).Rows(0).Item("oname").ToString
        bname = BoldOn & UnderlineOn & padright(bname, 44) & UnderlineOff & BoldOff
        bname1 = ds1.Tables(0).Rows(0).Item("status").ToString
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
        addline("I, " & bname & " who am/is " & bname1)
        ' The TIN is padded to 14 so it fits after the 64-character fixed text on the same line.
        bname = ds.Tables(0).Rows(0).Item("tinno").ToString
        bname = BoldOn & UnderlineOn & padright(bname, 14) & UnderlineOff & BoldOff
        addline("who is a registered dealer holding a certificate of R.C. Number " & bname)
        ' From here on, the authorization text is fixed and has hand-entry blanks; no database
        ' value is inserted.
        addline("dated __________ hereby appoint Shri ________________________Who is a relative")
        addline("of, or a person regularly employed by me/the said __________________to act and")
        addline("appear on my behalf of the said _______________________to act and appear on my")
        addline("behalf/on behalf of the said _____________________before, (state the Sales Tax")
        addline("Authority) in the proceedings (describe the proceedings) before the said(state")
        addline("the Commercial Tax Authority) and to produce accounts  and  documents  and  to")
        addline("receive on my behalf/on behalf of the said _____________________any notice  or")
        addline("document issued in connection with  the  said  proceedings  and  to  take  all")
        addline("neccessary steps in the said proceedings. I agree/the said ___________________")
        addline("agrees to rectify all acts done by the said Shri _____________________________")
        addline("in pursuance of this authority.")
        addline(" ")
        addline(" ")
        addline(" ")
        ' The Place, Date and Status fields come from the same Printft values and use the same
        ' widths as Form 603, so both forms share one signature layout.
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & BoldOff & UnderlineOff
        addline("Place : " & bname & Space(18) & "Signature : ____________________")
        addline(" ")
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & BoldOff & UnderlineOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & BoldOff & UnderlineOff

        addline("Date  : " & bname & Space(18) & "Status    : " & bname1)
        addline("-".PadRight(78, "-"c))
        addline(" ")
        ' The acceptance is fully blank, because the appointee's name is not taken from any data
        ' source.
        addline(BoldOn & padcentre("ACCEPTANCE", 78) & BoldOff)
        addline(" ")
        addline("I, ___________________________do hereby declare that I am a relative of or I am")
        addline("regularly employed by ( state the name of the dealer empowering the authority )")
        addline("and I accept the aforesaid appointment.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline("Place __________________                         Signature ___________________")
        addline("Date  __________________                         Status    ___________________")
        addline("-".PadRight(78, "-"c))


    End Sub
    ''' <summary>
    ''' One routine prints two forms. CompanyFlag selects which form number, rule reference and
    ''' purpose line go into the shared layout.
    ''' </summary>
    Sub report402()
        On Error Resume Next

        PSLines = 0
        count = 1
        countline = 0
        Initialize()

        addtoplines(PSTop, str, PSLines, pstopm)
        Dim Frmno, Frmno1, Frmno2 As String
        ' Only a value of exactly 402 gives Form 402. Any other value, including zero, prints Form
        ' 403.
        If CompanyFlag = 402 Then
            Frmno = "FORM 402"
            Frmno1 = "[See sub-rule (1) of rule 51]"
            Frmno2 = "(For movement of goods within the State or goods moving outside the State)"
        Else
            Frmno = "FORM 403"
            Frmno1 = "[See sub-rule (2) of rule 51]"
            Frmno2 = "(For goods entering into the State from outside the State)"
        End If


        MainRepHead(Frmno, True)
        addline(padcentre(Frmno1, 78))
        addline(" ")
        addline(padcentre("Declaration under Section 68 of the Gujarat Value Added Tax Act,2003", 78))
        addline(padcentre(Frmno2, 78))
        addline(" ")
        addline(" ")
        addline("To,")
        addline("The officer in charge")
        addline("Check post___________")
        addline(" ")
        addline("(1) Place from which goods are dispatched _______________ District ___________")
        addline(" ")
        addline("(2) Place to which goods are dispatched   _______________ District ___________")
        addline(" ")
        addline("(3) Details of goods invoice No.          _______________ Date     ___________")
        addline(" ")
        addline("(4) Consignor's Details   : ")
        ' The box border is 4 spaces plus 74 dashes, 78 columns in total. Each field row adds up
        ' the same way: 4 + 12 + 24 + 2 + 16 + 20 = 78.
        addline(Space(4) & "-".PadLeft(74, "-"c))
        addline(Space(4) & "Name      : " & Space(24) & Space(2) & "State         : " & Space(20))
        addline(Space(4) & "Address   : " & Space(24) & Space(2) & "State VAT No. : " & Space(20))
        addline(Space(4) & "            " & Space(24) & Space(2) & "Date          : " & Space(20))
        addline(Space(4) & "Telephone : " & Space(24) & Space(2) & "CST No.       : " & Space(20))
        addline(Space(4) & "Fax No.   : " & Space(24) & Space(2) & "Date          : " & Space(20))
        addline(Space(4) & "-".PadLeft(74, "-"c))
        addline(" ")
        addline("(5) Nature of Transaction : ")
        ' Each transaction type has an empty "[  ]" box to tick by hand. The boxes sit at the same
        ' column in both halves of each row.
        addline("  :1: Inter State sale            [  ]    :2: R.R.Endorsment              [  ]")
        addline("  :3: Depot Transfer              [  ]    :4: Consignment to Branch/Agent [  ]")
        addline("  :5: For Job works/Works contract[  ]    :6: Any Other                   [  ]")
        addline(" ")
        addline("(6) Consignee's Details   : ")
        addline(Space(4) & "-".PadLeft(74, "-"c))
        addline(Space(4) & "Name      : " & Space(24) & Space(2) & "State VAT No. : " & Space(20))
        addline(Space(4) & "Address   : " & Space(24) & Space(2) & "                " & Space(20))
        addline(Space(4) & "            " & Space(24) & Space(2) & "Date          : " & Space(20))
        addline(Space(4) & "Telephone : " & Space(24) & Space(2) & "CST No.       : " & Space(20))
        addline(Space(4) & "Fax No.   : " & Space(24) & Space(2) & "Date          : " & Space(20))
        addline(Space(4) & "-".PadLeft(74, "-"c))
        addline("    Consigned Value Rs.   : ")
        addline(" ")
        addline("-".PadRight(78, "-"c))
        ' The goods table has two header lines whose column positions match the 78-character
        ' rules. Four numbered rows follow, left empty for hand entry.
        addline("Sr.  Description of Goods            Commodity       Unit   Rate of      Value")
        addline("No.                                  Code        Quantity       Tax           ")
        addline("-".PadRight(78, "-"c))
        addline("1. ")
        addline("2. ")
        addline("3. ")
        addline("4. ")
        addline("-".PadRight(78, "-"c))
        ' The page break puts the transporter, driver and check-post sections on a fresh page,
        ' whatever line count the first half reached.
        putpagebreak("")
        addline("(7) Transporter's Details :     (a) Name    :_________________________________")
        addline("                                (b) Adreess :_________________________________")
        addline("                                             _________________________________")
        addline("                                (c) Owner/Partner Name :______________________")
        addline(" ")
        addline(" ")
        addline("                                (d) Signature          :______________________")
        addline(" ")
        addline("(8) Vehice No. _____________________  L.R.No.________________  Date __________")
        addline(" ")
        addline("(9) Driver's Details      :     (a) Name    :_________________________________")
        addline("                                (b) Adreess :_________________________________")
        addline("                                             _________________________________")
        addline("                                (c) Driving Licence No    :___________________")
        addline("                                (d) Licence issuing State :___________________")
        addline(" ")
        addline(" ")
        addline("                                (d) Signature             :___________________")
        addline(" ")
        addline("(10) Name of the Address of person in charge of goods : ______________________")
        addline(" ")
        addline(" ")
        addline(BoldOn & "Seal" & BoldOff)
        addline(" ")
        addline("Place __________________                         Signature   _________________")
        addline("Date  __________________                         Designation _________________")
        addline(" ")
        addline(" ")
        ' The last block is for check-post staff. It has arrival and departure rows under a
        ' five-column heading.
        addline(BoldOn & "For Sales Tax Department/Check post" & BoldOff)
        addline("-".PadRight(78, "-"c))
        addline("Entry No.    Date      Time      Reason of abnormal stoppage     Result if any")
        addline("-".PadRight(78, "-"c))
        addline("Vehicle ")
        addline("Arrival ")
        addline("Depart ")
        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline(" ")
        addline(" ")
        addline("Date __________  Signature _________________   Desingation ___________________")

    End Sub
    ''' <summary>
    ''' Form 404 is a fixed template. It reads no data, and every detail is left as underscores.
    ''' </summary>
    Sub report404()

        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        ' The same reset, Initialize, addtoplines and MainRepHead steps as the other forms give it
        ' the same page start and heading.
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 404", True)
        addline(padcentre("[See sub-rule (1) of rule 52]", 78))
        addline(" ")
        addline(BoldOn & padcentre("Application for issue of Transit Pass under sub-section (1) of section 69 of", 78) & BoldOff)
        addline(BoldOn & padcentre("the Gujarat Value Added Tax Act,2003.", 78) & BoldOff)
        addline(" ")
        addline("To, ")
        addline("The Officer in charge")
        addline("____________Check post or barrier")
        addline(" ")
        addline(" ")
        addline("Sir,")
        addline(" ")
        addline("1. I ______________________________son of Shri ______________________ resident")
        addline("   of _________________________________________________________ (Full address)")
        addline("   hereby declare that I am the owner or driver of vehicle/truck No.__________")
        addline("   belonging to ______________________________________________________________")
        addline("   (name and address of the owner or transporting agency)")
        addline(" ")
        addline("2. I hereby declare that the consignment mentioned  in  the  Annexure  annexed")
        addline("   hereto being carried by the above-mentioned vehicle is meant for destination")
        addline("   to the other State. It will not be unloaded or delivered any where  in  the")
        addline("   State of Gujarat.")
        addline(" ")
        addline("3. I may be issued a transit pass for the said purpose.")
        addline(" ")
        ' The border state, check post, date and time stay blank for the driver to fill in when
        ' the pass is requested.
        addline("4. My vehicle/truck will cross the Gujarat State and enter into ______________")
        addline("   State boarder at Check Post/barrier on or before ___________Date __________")
        addline("   by _____________hours (time).")
        addline(" ")
        addline(" ")
        addline(" ")
        addline("Place __________________                         Signature   _________________")
        addline("Date  __________________")
        addline("Time  __________________(A.M./P.M.)")


    End Sub

    ''' <summary>
    ''' Form 701 is also printed blank. The certificate number, the dealer's details and the
    ''' agreement details are all written in by hand.
    ''' </summary>
    Sub report701()
        On Error Resume Next

        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 701", True)
        addline(padcentre("[See sub-rule (1) of rule 65]", 78))
        addline(" ")
        addline(BoldOn & padcentre("Certificate for the purpose of clause (b) of sub-section (5) of section 57B", 78) & BoldOff)
        addline(BoldOn & padcentre("of the Gujarat Value Added Tax Act,2003.", 78) & BoldOff)
        addline(" ")
        addline(" ")
        ' The certificate number and its date are placed on one line, with the date pushed to the
        ' right margin.
        addline("Certificate No _______________                                Dated __________")
        addline(" ")
        addline("1. This certificate is hereby granted under clause (b) of section 57B  of  the")
        addline("   Gujarat Value Added Tax, 2003 in respect of specified sale involved in  any")
        addline("   specified works contract to the effect that the person referred to in  sub-")
        addline("   section (3) of section 57B shall not deduct any amount as  tax  under  sub-")
        addline("   section (3) from the specified sale price payable to Ms____________________")
        addline("   (Name of the Registered Dealer)  who  carries  on  the  business  of  works")
        addline("   contract,  and  who  is  a  Registered  Dealer  holding  a  certificate  of")
        addline("   registration No _______________ Dated ___________ having his chief place of")
        addline("   business and additional places of business at the address specified below :")
        ' The business addresses are labels with nothing after them, so the text can be written on
        ' the printed sheet.
        addline("   Chief Place of Business      : ")
        addline("   Additional Place of Business : ")
        addline("2. This Certificate is issued for the works contract executed under  agreement")
        addline("   No ______________________________________________ Dated ___________ between")
        addline("   M/s. _______________________________________and holder of this certificate.")
        addline(" ")
        addline(" ")
        addline("Seal")
        addline(" ")
        addline(" ")
        addline("Place __________________                         Signature ___________________")
        addline("Date  __________________                         Status    ___________________")

    End Sub

End Class
