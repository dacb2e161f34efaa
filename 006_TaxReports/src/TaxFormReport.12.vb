' Builds the printed text of forms 101C and 101D as lines in the shared str buffer, with PSLines
' as the write index and PSTop/pstopm controlling blank top-margin lines. opncon101CD has to run
' first. It loads the partners table from the dealer's master database and the assesses table from
' the year's database into datasets with binding sources. report101C then walks both tables by
' moving the binding source positions and pairs partners with assessees where partner column 1
' equals assessee column 4. It writes one form page per partner flagged in column 16, with page
' breaks between them, or a single blank form when none is flagged.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Windows.Forms


Partial Public Class TaxFormReport

    ''' <summary>
    ''' Builds a new set of commands, adapters, datasets and binding sources, so no rows from a
    ''' previous run remain. It then fills two datasets: partners from Assesses_master.mdb under the
    ''' year and dealer folder, and assesses from Assesses.mdb under the year folder alone.
    ''' report101C calls it before any row is read.
    ''' </summary>
    Public Sub opncon101CD()
        ' Runs before the fields are reassigned, so it still sees the objects from the previous
        ' run.
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        ' ConnectionString can only be changed while the connection is closed; on a newly
        ' constructed connection this Close has no effect.
        _connection.Close()
        ' The path is built from StrDataDir, FinancialYear and DealerID, so each dealer and year
        ' has its own partners database, opened through the Jet 4.0 provider for .mdb files.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                                StrDataDir & "\Data\" & FinancialYear & "\" & _
                                DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from partners"
        ' ExecuteNonQuery on a select runs the query and discards its rows; Fill below runs the
        ' same command again to load them, and since the connection is already open, Fill leaves
        ' it open.
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "partners")
        ' DataMember names the table just filled, so the binding source's Count and Position
        ' address the rows of _dataSet.Tables(0), which later code indexes directly by Position.
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "partners"


        ' Unlike _connection, this connection object is not created in this method but reused, so
        ' it must already exist. Its database sits under the year folder only, not under a dealer
        ' folder.
        _assessesConnection.Close()
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
                      StrDataDir & "\Data\" & _
                      FinancialYear & "\Assesses.mdb"
        _assessesConnection.Open()
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from assesses"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "assesses"


    End Sub

    ''' <summary>
    ''' Writes the top margin, the FORM 101C main heading, a name line for each assessee matching
    ''' the partner at _bindingSource's current position, the form instructions, and a centred
    ''' double-width title. The caller chooses the partner by positioning that binding source before
    ''' the call.
    ''' </summary>
    Public Sub mainheading101C()

        Dim ostr1 As String

        ' Each pass blanks the current slot, advances PSLines and grows str by one. Example: PSTop
        ' 2 and PSLines 0 give blank str(0) and str(1) and leave PSLines at 2. PSTop is then
        ' restored to pstopm for the next page.
        If PSTop <> 0 Then
            While PSTop <> 0
                str(PSLines) = " "
                PSLines = PSLines + 1
                ReDim Preserve str(PSLines)

                PSTop = PSTop - 1
            End While
            PSTop = pstopm
        End If
        MainRepHead("FORM 101C", True)

        PSLines += 1
        addline(Space(6) & BoldOn & "NAME OF THE BUSINESS : " & BoldOff)
        addline(" ")

        ' The For counter only bounds the pass; the row actually read is the one MoveNext has
        ' reached, compared against the partner at the unchanged _bindingSource position.
        If _assessesBindingSource.Count > 0 Then
            _assessesBindingSource.MoveFirst()
            For _rowIndex = 0 To _assessesBindingSource.Count - 1
                If _dataSet.Tables(0).Rows(_bindingSource.Position)(1) = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position)(4) Then
                    ' The column 1 value is formatted and then replaced by column 3 padded to 15
                    ' characters; only the column 3 value reaches ostr.
                    ostr1 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position)(1)
                    ostr1 = BoldOn & UnderlineOn & padright(ostr1, 15) & UnderlineOff & BoldOff

                    ostr1 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position)(3)
                    ostr1 = BoldOn & UnderlineOn & padright(ostr1, 15) & UnderlineOff & BoldOff


                    ' ostr is not reset inside the loop, so each match is appended to the text
                    ' already there and the whole growing line is emitted again.
                    ostr &= ostr1

                    addline(ostr)


                End If
                _assessesBindingSource.MoveNext()
            Next
        End If

        ostr = Space(6) & "1.  I "
        ostr &= ostr1 & " Properietors of "


        addline(Space(6) & "1.  Fill in the details of each Partner / Director / Responsible")
        addline(Space(6) & "    Person  separatelyl  in  the  boxes provided for. Please use")
        addline(Space(6) & "    BLOCK LETTERS and write and write clearly.")
        addline(Space(6) & "2.  Strike off Partners/Directors/Responsible Persons  Whichever")
        addline(Space(6) & "    is not applicable.")

        addline(" ")

        ' The title bypasses addline: PSLines is advanced and str grown by hand, then the slot is
        ' written directly with print codes, PsLeft1 spaces of margin and the title left-padded to
        ' CenteredOffset(78) characters.
        PSLines += 1
        ReDim Preserve str(PSLines)
        ostr = "PARTNERS/DIRECTORS/PERSONS RESPONSIBLE DETAILS."
        str(PSLines) = BoldOn & DoubleWidthOn & Space(PsLeft1) & ostr.PadLeft(CenteredOffset(78)) & CondenceOff & BoldOff

    End Sub

    ''' <summary>
    ''' Runs the full FORM 101C report. It resets the buffer and reloads data through opncon101CD. A
    ''' first pass over partners leaves the matching assessee name in ostr1. A second pass writes
    ''' one complete form page per flagged partner, using ostr1 as the business name. anyPrinted
    ''' records whether any page was written, so a blank form can be produced otherwise.
    ''' </summary>
    Public Sub report101C()



        ' Any runtime error in this method skips to the next statement instead of ending the
        ' report, so a failing step leaves its variables as they were and printing goes on.
        On Error Resume Next
        Dim ab(2) As String
        Dim lineNo As Integer
        Dim ostr1 As String
        Dim anyPrinted As Boolean = False
        Dim assessRow As Integer

        PSLines = 0
        count = 1

        Call InitializeReport()

        Call opncon101CD()


        ' PSLines is zeroed again after InitializeReport and opncon101CD, so the buffer starts at
        ' slot 0 whatever those calls leave behind.
        PSLines = 0


        ' With PSLines at 0 this sizes str to a single slot, keeping its first element.
        ReDim Preserve str(PSLines)


        ' First pass: apart from top-margin blank lines it writes nothing to str; its result is
        ' ostr1.
        If _bindingSource.Count > 0 Then
            _bindingSource.MoveFirst()
            For _rowIndex = 0 To _bindingSource.Count - 1
                ' The margin loop sits inside the per-partner loop. The first partner adds PSTop
                ' blank lines, and because PSTop then becomes pstopm, each later partner adds
                ' pstopm more whenever pstopm is nonzero.
                If PSTop <> 0 Then
                    While PSTop <> 0
                        str(PSLines) = ""
                        PSLines = PSLines + 1
                        ReDim Preserve str(PSLines)

                        PSTop = PSTop - 1
                    End While
                    PSTop = pstopm
                End If
                ' Only partners whose column 16 compares equal to "true" are considered; the same
                ' test selects the printed pages in the second pass.
                If _dataSet.Tables(0).Rows(_bindingSource.Position)(16) = "true" Then
                    If _assessesBindingSource.Count > 0 Then
                        _assessesBindingSource.MoveFirst()
                        If _bindingSource.Count > 0 Then
                            ' Within this block _bindingSource advances after each full sweep of
                            ' the assessees, and the assessee position is not restarted between
                            ' sweeps. The outer loop therefore reads whichever partner row these
                            ' loops have reached.
                            For _assessIndex = 0 To _bindingSource.Count - 1
                                For assessRow = 0 To _assessesBindingSource.Count - 1
                                    If _dataSet.Tables(0).Rows(_bindingSource.Position)(1) = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position)(4) Then
                                        ' ostr1 ends up holding column 0 of the last matching
                                        ' assessee, bold, underlined and padded to 38, the same
                                        ' width as the 38-space blank used when no name is filled.
                                        ostr1 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position)(0)
                                        ostr1 = BoldOn & UnderlineOn & padright(ostr1, 38) & UnderlineOff & BoldOff

                                    End If
                                    _assessesBindingSource.MoveNext()
                                Next

                                _bindingSource.MoveNext()
                            Next
                        End If
                    End If
                End If
            Next
        End If


        'Main Contents => 



        If _bindingSource.Count > 0 Then
            ' Second pass: restarts at the first partner. MoveNext at the bottom runs for every
            ' row, flagged or not.
            _bindingSource.MoveFirst()
            For _rowIndex = 0 To _bindingSource.Count - 1
                If _dataSet.Tables(0).Rows(_bindingSource.Position)(16) = "true" Then

                    anyPrinted = True

                    Call MainRepHead("FORM 101C", True)
                    ostr = BoldOn & padcentre("(See sub-rule (1) of rule 14)", 78) & BoldOff
                    addline(ostr)
                    ostr = "SPECIMEN SIGNATURE OF AUTHORISED PERSON AS PER SECTION 66A"
                    addline(BoldOn & padcentre(ostr, 78) & BoldOff)
                    addline(" ")

                    ' Exactly one of the three declaration pairs is filled, chosen by an exact
                    ' match of AdcText2 against the literal in its test. The other two get blanks
                    ' of 20, 38 and 15 characters so each line keeps its printed shape.
                    If AdcText2 = "Propietors" Then

                        bname1 = AdcText1
                        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
                        addline("1.  I " & bname1 & " Proprietors of")

                        ' If no assessee matched in the first pass, ostr1 is still Nothing and
                        ' concatenates as an empty name.
                        bname = ostr1
                        bname2 = AdtText1
                        bname2 = BoldOn & UnderlineOn & padright(bname2, 15) & UnderlineOff & BoldOff
                        addline("      " & bname & " Bearing TIN " & bname2)

                    Else

                        bname1 = Space(20)
                        addline("1.  I " & bname1 & " Proprietors of")

                        bname2 = Space(15)
                        bname = Space(38)
                        addline("      " & bname & " Bearing TIN " & bname2)

                    End If

                    If AdcText2 = "Partners" Then

                        bname1 = AdcText1
                        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
                        addline("2.  I " & bname1 & " Partners  of")

                        bname2 = AdtText1
                        bname2 = BoldOn & UnderlineOn & padright(bname2, 15) & UnderlineOff & BoldOff
                        bname = ostr1
                        addline("      " & bname & " Bearing TIN " & bname2)

                    Else

                        bname1 = Space(20)
                        addline("2.  I " & bname1 & " Partners  of")

                        bname2 = Space(15)
                        bname = Space(38)
                        addline("      " & bname & " Bearing TIN " & bname2)

                    End If

                    If AdcText2 = "Directors/Managing Direcors" Then

                        bname1 = AdcText1
                        bname1 = BoldOn & UnderlineOn & padright(bname1, 35) & UnderlineOff & BoldOff
                        addline("3.  I " & bname1 & " Directors/Managing Directors ")

                        bname2 = AdtText1
                        bname2 = BoldOn & UnderlineOn & padright(bname2, 15) & UnderlineOff & BoldOff
                        bname = ostr1
                        addline("      " & bname & " Bearing TIN " & bname2)

                    Else

                        bname1 = Space(20)
                        addline("3.  I " & bname1 & " Directors/Managing Directors ")

                        bname2 = Space(15)
                        bname = Space(38)
                        addline("      " & bname & " Bearing TIN " & bname2)


                    End If

                    addline("(Strike out form (1) to (3) whichever is not Applicable) ")
                    ' Partner columns 2 and 7 fill the authorization sentence; column 7 appears
                    ' again on the third line of item 4.
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(2)
                    bname = BoldOn & UnderlineOn & padright(bname, 30) & UnderlineOff & BoldOff
                    addline("    Do hereby authorize " & bname & " under  section  66A")
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(7)
                    bname = BoldOn & padright(bname, 20) & BoldOff
                    addline("    who is/are working as " & bname & " in our Firm.")

                    ostr = "Details of persons so authorized under Section 66 A"
                    addline(BoldOn & padcentre(ostr, 78) & BoldOff)
                    addline("-".PadRight(78, "-"))
                    addline(" ")

                    ' Each label here is 46 characters, plus 2 spaces and ": ", so values start at
                    ' column 50 and, padded to 28, end at 78.
                    ostr = "1.  Full Name                                 " & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(2)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr &= ": " & bname
                    addline(ostr)
                    addline("-".PadRight(78, "-"))
                    addline(" ")

                    ostr = "2.  Father's/Husband's Name                   " & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(3)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr &= ": " & bname
                    addline(ostr)
                    addline("-".PadRight(78, "-"))
                    addline(" ")

                    ostr = "3.  date of birth                             " & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(4)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr &= ": " & bname
                    addline(ostr)
                    addline("-".PadRight(78, "-"))
                    addline(" ")

                    ' Item 4 has six label lines. The first three are paired with columns 5, 6 and
                    ' 7, and the last three carry no value.
                    ostr = "4.  Extent of interest in business(partnership" & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(5)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr &= ": " & bname
                    addline(ostr)


                    ostr = "    firm) / Official  Designation  and date of" & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(6)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr &= ": " & bname
                    addline(ostr)

                    ostr = "    joining in the present capacity(in case of" & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(7)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr &= ": " & bname
                    addline(ostr)

                    addline("    Directors in  Limited  Companies) / Status")
                    addline("    & function of Person Responsible(Authorised")
                    addline("    for the business.")

                    addline("-".PadRight(78, "-"))
                    addline(" ")

                    ostr = "5.  Present Residential Address : "
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(11)
                    ' Splits the residential address in column 11 at carriage returns into up to
                    ' three lines. On a CR the index jumps two places to skip the CR and the
                    ' following character, taken as LF. Example: "A" CR LF "B" gives ab(0) "A" and
                    ' ab(1) "B". A third break ends the scan, and the text after it is dropped.
                    ab(0) = "" : ab(1) = "" : ab(2) = "" : lineNo = 0 : _charIndex = 1
                    While _charIndex <= bname.Length
                        If Mid(bname, _charIndex, 1) = vbCr Then
                            _charIndex = _charIndex + 2
                            lineNo = lineNo + 1
                            If lineNo = 3 Then Exit While
                            ab(lineNo) = ""
                        End If
                        ab(lineNo) = ab(lineNo) & Mid(bname, _charIndex, 1)
                        _charIndex = _charIndex + 1
                    End While
                    ' The label is 34 characters, so the continuation lines start with 34 spaces
                    ' to sit under the first; each part is padded to 44, giving 78 in all.
                    ostr &= padright(ab(0), 44)
                    addline(ostr)
                    addline(Space(34) & padright(ab(1), 44))
                    addline(Space(34) & padright(ab(2), 44))

                    ostr = "    Telephone No                : "
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(12)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr &= bname
                    addline(ostr)

                    ostr = "    E-mail                      : "
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(13)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr &= bname
                    addline(ostr)

                    addline("-".PadRight(78, "-"))
                    addline(" ")

                    ostr = "6.  Permanent Address           : "
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(14)
                    ' Same three-line split for the permanent address in column 14.
                    ab(0) = "" : ab(1) = "" : ab(2) = "" : lineNo = 0 : _charIndex = 1
                    While _charIndex <= bname.Length
                        If Mid(bname, _charIndex, 1) = vbCr Then
                            _charIndex = _charIndex + 2
                            lineNo = lineNo + 1
                            If lineNo = 3 Then Exit While
                            ab(lineNo) = ""
                        End If
                        ab(lineNo) = ab(lineNo) & Mid(bname, _charIndex, 1)
                        _charIndex = _charIndex + 1
                    End While
                    ostr &= padright(ab(0), 44)
                    addline(ostr)
                    addline(Space(34) & padright(ab(1), 44))
                    addline(Space(34) & padright(ab(2), 44))

                    ostr = "    Telephone No                : "
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)(15)
                    bname = BoldOn & UnderlineOn & padright(bname, 28) & UnderlineOff & BoldOff
                    ostr &= bname
                    addline(ostr)

                    addline("-".PadRight(78, "-"))
                    addline(" ")
                    addline(" ")

                    addline("-".PadRight(78, "-"))
                    addline("Name of Person Authorized     Status              Specimen Signature     ")
                    addline("-".PadRight(78, "-"))

                    ' AdcText1 padded to 29 plus one space fills the 30-character "Name of Person
                    ' Authorized" column. AdcText2 padded to 20 fills "Status", and the signature
                    ' column stays empty for a hand signature.
                    bname1 = AdcText1
                    bname1 = BoldOn & padright(bname1, 29) & BoldOff
                    bname2 = AdcText2
                    bname2 = BoldOn & padright(bname2, 20) & BoldOff


                    addline(bname1 & Space(1) & bname2)

                    addline("-".PadRight(78, "-"))
                    addline(" ")


                    addline("I/We hereby state that the person above named has signed in our  presence  and")
                    addline("I/We hereby attest the signature as true and valid signature for  the  purpose")
                    addline("of Gujarat Value Added Tax Act, 2003 and Gujarat Value Added Tax Rules, 2006.")
                    addline(" ")
                    addline(" ")

                    ' Printft1t is printed as the date, padded to 10 characters.
                    bname = Printft1t
                    bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
                    addline("Date : " & bname & Space(40) & "Signature & status")

                    ' A break follows each printed page unless it came from the last partner row,
                    ' so the report does not end on an empty page when the last row is flagged.
                    If _rowIndex < _bindingSource.Count - 1 Then
                        putpagebreak()

                    End If
                End If


                _bindingSource.MoveNext()
            Next

        End If

        ' When no row was flagged, or there were no partner rows, the form is written once with
        ' every value blank, following the filled layout line for line.
        If Not anyPrinted Then
            MainRepHead("FORM 101C", True)
            ostr = BoldOn & padcentre("(See sub-rule (1) of rule 14)", 78) & BoldOff
            addline(ostr)
            ostr = "SPECIMEN SIGNATURE OF AUTHORISED PERSON AS PER SECTION 66A"
            addline(BoldOn & padcentre(ostr, 78) & BoldOff)
            addline(" ")

            ' The blanks are wrapped in bold and underline codes so they still print as fill-in
            ' rules of 20, 38 and 15 characters.
            addline("1.  I " & BoldOn & UnderlineOn & Space(20) & UnderlineOff & BoldOff & " Proprietors of")
            addline("      " & BoldOn & UnderlineOn & Space(38) & UnderlineOff & BoldOff & " Bearing TIN " & BoldOn & UnderlineOn & Space(15) & UnderlineOff & BoldOff)
            addline("2.  I " & BoldOn & UnderlineOn & Space(20) & UnderlineOff & BoldOff & " Partners  of")
            addline("      " & BoldOn & UnderlineOn & Space(38) & UnderlineOff & BoldOff & " Bearing TIN " & BoldOn & UnderlineOn & Space(15) & UnderlineOff & BoldOff)
            addline("3.  I " & BoldOn & UnderlineOn & Space(20) & UnderlineOff & BoldOff & " Directors/Managing Directors ")
            addline("      " & BoldOn & UnderlineOn & Space(38) & UnderlineOff & BoldOff & " Bearing TIN " & BoldOn & UnderlineOn & Space(15) & UnderlineOff & BoldOff)

            addline("(Strike out form (1) to (3) whichever is not Applicable) ")
            bname = BoldOn & UnderlineOn & padright(" ", 30) & UnderlineOff & BoldOff
            addline("    Do hereby authorize " & bname & " under  section  66A")
            bname = BoldOn & padright(" ", 20) & BoldOff
            addline("    who is/are working as " & bname & " in our Firm.")

            addline(BoldOn & padcentre("Details of persons so authorized under Section 66 A", 78) & BoldOff)
            addline("-".PadRight(78, "-"))
            addline(" ")

            addline("1.  Full Name                                 " & Space(2) & ": ")
            addline("-".PadRight(78, "-"))
            addline(" ")

            addline("2.  Father's/Husband's Name                   " & Space(2) & ": ")
            addline("-".PadRight(78, "-"))
            addline(" ")

            addline("3.  date of birth                             " & Space(2) & ": ")
            addline("-".PadRight(78, "-"))
            addline(" ")

            addline("4.  Extent of interest in business(partnership" & Space(2) & ": ")
            addline("    firm) / Official  Designation  and date of" & Space(2) & ": ")
            addline("    joining in the present capacity(in case of" & Space(2) & ":")
            addline("    Directors in  Limited  Companies) / Status")
            addline("    & function of Person Responsible(Authorised")
            addline("    for the business.")

            addline("-".PadRight(78, "-"))
            addline(" ")

            addline("5.  Present Residential Address : ")
            addline(" ")
            addline(" ")
            addline("    Telephone No                : ")
            addline("    E-mail                      : ")

            addline("-".PadRight(78, "-"))
            addline(" ")

            addline("6.  Permanent Address           : ")
            addline(" ")
            addline(" ")
            addline("    Telephone No                : ")

            addline("-".PadRight(78, "-"))
            addline(" ")
            addline(" ")

            addline("-".PadRight(78, "-"))
            addline("Name of Person Authorized     Status              Specimen Signature     ")
            addline("-".PadRight(78, "-"))

            bname1 = BoldOn & padright(" ", 29) & BoldOff
            bname2 = BoldOn & padright(" ", 20) & BoldOff
            addline(bname1 & Space(1) & bname2)

            addline("-".PadRight(78, "-"))
            addline(" ")

            addline("I/We hereby state that the person above named has signed in our  presence  and")
            addline("I/We hereby attest the signature as true and valid signature for  the  purpose")
            addline("of Gujarat Value Added Tax Act, 2003 and Gujarat Value Added Tax Rules, 2006.")
            addline(" ")
            addline(" ")

            bname = Printft1t
            bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
            addline("Date : " & bname & Space(40) & "Signature & status")
        End If

    End Sub

    ''' <summary>
    ''' Writes the FORM 101D heading. addtoplines receives PSTop, str, PSLines and pstopm for the
    ''' top margin, then MainRepHead, a box for a photo and a centred title follow.
    ''' </summary>
    Public Sub mainheading101D()
        Call addtoplines(PSTop, str, PSLines, pstopm)

        Call MainRepHead("FORM 101D", True)


        ' Box rows are 58 spaces, a bar, 19 characters and a bar. The rules start after 59 spaces
        ' and are 19 dashes long, so they lie exactly over the 19 inner characters between the
        ' bars.
        addline(Space(59) & "-".PadRight(19, "-"))
        addline(Space(58) & "|   Affix Passport  |")
        addline(Space(58) & "|    Size Photo of  |")
        addline(Space(58) & "|   Partner/Director|")
        addline(Space(58) & "|     Person        |")
        addline(Space(58) & "|   Responsible     |")
        addline(Space(58) & "|" & Space(19) & "|")
        addline(Space(58) & "|" & Space(19) & "|")
        addline(Space(58) & "|" & Space(19) & "|")
        addline(Space(59) & "-".PadRight(19, "-"))

        ' Centred like the 101C title but written through addline and without double width.
        ostr = "PARTNERS/DIRECTORS/PERSONS RESPONSIBLE DETAILS"
        bname = BoldOn & Space(PsLeft1) & ostr.PadLeft(CenteredOffset(78)) & BoldOff
        addline(bname)

    End Sub

End Class
