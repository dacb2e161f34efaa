' Builds the printable lines of two Gujarat VAT forms into the shared str buffer through addline:
' Form 101C, the specimen-signature authorisation, and the heading block of Form 101D. opncon101CD
' loads the partners table from the per-dealer database and the assesses table from the
' financial-year database. report101C calls it before it reads either table. report101C then walks
' the partners rows through _bindingSource, reading cells by index and by name. It prints one
' filled form per authorised row, or one blank form when no row is authorised. Option Strict Off
' lets cell values be compared with strings and assigned to String variables late-bound, and the
' layout assumes a 78-column page with BoldOn/UnderlineOn markers around padded fields.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Partial Public Class ReturnPrinter

#Region "Public Declarations"


#End Region

#Region " Private Variables and Constants "

#End Region

#Region "CreatingOleConnections"

    ''' <summary>
    ''' Recreates every connection, command, adapter, dataset and binding source after
    ''' closeconnection, so each report starts from empty datasets. The partners rows come from
    ''' Assesses_master.mdb under StrDataDir\Data\FinancialYear\DealerID. The assesses rows come
    ''' from Assesses.mdb one folder up, under the financial-year folder alone.
    ''' </summary>
    Public Sub opncon101CD()
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        ' Closing the freshly created connection has no effect. Open below needs StrDataDir,
        ' FinancialYear and DealerID already set, because Jet fails to open a path that names no
        ' database.
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from partners"
        ' Executing the select here returns no rows to the code; the rows reach _dataSet only
        ' through the adapter's Fill below.
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        ' Fill creates the partners table as the first table of _dataSet. report101C reads it as
        ' Tables(0) and uses the binding source's Position as the row index into it.
        _adapter.Fill(_dataSet, "partners")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "partners"
        ' ApplicationConnection is not created here, so it is closed first: an open
        ' OleDbConnection refuses a new ConnectionString.
        ApplicationConnection.Close()
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        ApplicationConnection.Open()
        _assessCommand = New OleDbCommand
        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from assesses"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        ' Assesses rows become Tables(0) of _assessDataSet. report101C matches their column 4
        ' against partners column 1 to find the firm name.
        _assessAdapter.Fill(_assessDataSet, "assesses")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "assesses"
    End Sub

#End Region

#Region "101C Report"

    ''' <summary>
    ''' Produces Form 101C: one page per partners row whose auth cell reads "true", or a single
    ''' blank form if none does. On Error Resume Next makes any failing statement, such as a DBNull
    ''' cell assigned to a String, skip silently, leaving that variable as it was and letting the
    ''' report carry on.
    ''' </summary>
    Public Sub report101C()
        On Error Resume Next
        Dim MyBname22 As String = ""
        Dim tmpByWhom(2) As String
        Dim lll As Integer
        Dim Myj As Integer
        PSLines = 0
        count = 1
        Initialize()
        opncon101CD()
        PSLines = 0
        ' str is cut back to one element. Every later growth uses ReDim Preserve so that index
        ' PSLines is always writable.
        ReDim Preserve str(0 To PSLines)
        ' Stays False unless at least one authorised row is printed. The blank form at the end is
        ' printed only while it is False.
        Dim forcount101c As Boolean
        forcount101c = False
        If _bindingSource.Count > 0 Then
            _bindingSource.MoveFirst()
            For _rowIndex = 0 To _bindingSource.Count - 1
                ' Pads the buffer with PSTop blank lines, growing str by one per line, and then
                ' restores PSTop from pstopm. With PSTop at 3 this writes three blanks and leaves
                ' PSLines three higher.
                If Not PSTop = 0 Then
                    While Not PSTop = 0
                        str(PSLines) = " "
                        PSLines = PSLines + 1
                        ReDim Preserve str(0 To PSLines)
                        PSTop = PSTop - 1
                    End While
                    PSTop = pstopm
                End If

                ' Column 16 is compared with the text "true", which Option Strict Off allows as a
                ' late-bound comparison of the cell's value.
                If _dataSet.Tables(0).Rows(_bindingSource.Position).Item(16) = "true" Then
                    If _assessBinding.Count > 0 Then
                        _assessBinding.MoveFirst()
                        If _bindingSource.Count > 0 Then
                            ' Compares partners rows with assesses rows while stepping both
                            ' binding sources by hand. Whenever partners column 1 equals assesses
                            ' column 4, MyBname22 takes assesses column 0, bold and underlined
                            ' through padright to width 38. It keeps the last match found and is
                            ' printed later as the firm name in whichever declaration line
                            ' applies.
                            For ColumnIndex = 0 To _bindingSource.Count - 1
                                For Myj = 0 To _assessBinding.Count - 1
                                    If _dataSet.Tables(0).Rows(_bindingSource.Position).Item(1) = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(4) Then
                                        MyBname22 = _assessDataSet.Tables(0).Rows(_assessBinding.Position).Item(0)
                                        MyBname22 = BoldOn & UnderlineOn & padright(MyBname22, 38) & UnderlineOff & BoldOff
                                    End If
                                    _assessBinding.MoveNext()
                                Next
                                ' This moves the same _bindingSource that the report loop below
                                ' reads, which is why that loop starts with MoveFirst.
                                _bindingSource.MoveNext()
                            Next
                        End If
                    End If
                End If
            Next
        End If

        If _bindingSource.Count > 0 Then
            _bindingSource.MoveFirst()
            For _rowIndex = 0 To _bindingSource.Count - 1
                ' Only rows whose auth cell is "true" produce a form. Other rows are passed over,
                ' but the cursor still advances at the bottom of the loop.
                If _dataSet.Tables(0).Rows(_bindingSource.Position).Item("auth") = "true" Then
                    forcount101c = True
                    MainRepHead("FORM 101C", True)
                    ostr = BoldOn & padcentre("(See sub-rule (1) of rule 14)", 78) & BoldOff
                    addline(ostr)
                    ostr = "SPECIMEN SIGNATURE OF AUTHORISED PERSON AS PER SECTION 66A"
                    addline(BoldOn & padcentre(ostr, 78) & BoldOff)
                    addline(" ")

                    AdcTitle2 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("deswhom")
                    If UCase(AdcTitle2) = UCase("Proprietor") Then
                        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("bywhom")
                        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
                        addline("1.  I " & bname1 & " Proprietors of")
                        bname2 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("tinno")
                        bname2 = BoldOn & UnderlineOn & padright(bname2, 15) & UnderlineOff & BoldOff
                        bname = MyBname22
                        addline("      " & bname & " Bearing TIN " & bname2)
                    Else
                        bname1 = Space(20)
                        addline("1.  I " & bname1 & " Proprietors of")
                        bname2 = Space(15)
                        bname = Space(38)
                        addline("      " & bname & " Bearing TIN " & bname2)
                    End If
                    If UCase(AdcTitle2) = UCase("Partner") Then
                        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("bywhom")
                        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
                        addline("2.  I " & bname1 & " Partners  of")
                        bname2 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("tinno")
                        bname2 = BoldOn & UnderlineOn & padright(bname2, 15) & UnderlineOff & BoldOff
                        bname = MyBname22
                        addline("      " & bname & " Bearing TIN " & bname2)
                    Else
                        bname1 = Space(20)
                        addline("2.  I " & bname1 & " Partners  of")
                        bname2 = Space(15)
                        bname = Space(38)
                        addline("      " & bname & " Bearing TIN " & bname2)
                    End If
                    If UCase(AdcTitle2) <> UCase("Proprietor") And UCase(AdcTitle2) <> UCase("Partner") Then
                        bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("bywhom")
                        bname1 = BoldOn & UnderlineOn & padright(bname1, 35) & UnderlineOff & BoldOff
                        addline("3.  I " & bname1 & " Directors/Managing Directors ")
                        bname2 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("tinno")
                        bname2 = BoldOn & UnderlineOn & padright(bname2, 15) & UnderlineOff & BoldOff
                        bname = MyBname22
                        addline("      " & bname & " Bearing TIN " & bname2)
                    Else
                        bname1 = Space(20)
                        addline("3.  I " & bname1 & " Directors/Managing Directors ")
                        bname2 = Space(15)
                        bname = Space(38)
                        addline("      " & bname & " Bearing TIN " & bname2)
                    End If
                    addline("(Strike out form (1) to (3) whichever is not Applicable) ")
                    ' Column 2 names the person being authorised; the same cell is printed again
                    ' as the Full Name answer below.
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(2)
                    bname = BoldOn & UnderlineOn & padright(bname, 30) & UnderlineOff & BoldOff
                    addline("    Do hereby authorize " & bname & " under  section  66A")
                    ' DataTable column lookups by name ignore case, so Desig here and desig
                    ' further down read the same cell.
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position)("Desig")
                    bname = BoldOn & padright(bname, 20) & BoldOff
                    addline("    who is/are working as " & bname & " in our Firm.")
                    ostr = "Details of persons so authorized under Section 66 A"
                    addline(BoldOn & padcentre(ostr, 78) & BoldOff)
                    addline("-".PadRight(78, "-"))
                    addline(" ")

                    ' Each label is padded so the colon falls at the same column for items 1 to 4.
                    ostr = "1.  Full Name                                 " & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(2)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr = ostr & ": " & bname
                    addline(ostr)
                    addline("-".PadRight(78, "-"))
                    addline(" ")
                    ostr = "2.  Father's/Husband's Name                   " & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(3)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr = ostr & ": " & bname
                    addline(ostr)
                    addline("-".PadRight(78, "-"))
                    addline(" ")
                    ostr = "3.  date of birth                             " & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(4)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr = ostr & ": " & bname
                    addline(ostr)
                    addline("-".PadRight(78, "-"))
                    addline(" ")
                    ' Item 4's label runs over six lines. The ExtBus, doj and desig values sit
                    ' beside its first three lines, and the last three carry text only.
                    ostr = "4.  Extent of interest in business(partnership" & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("ExtBus")
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr = ostr & ": " & bname
                    addline(ostr)
                    ostr = "    firm) / Official  Designation  and date of" & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("doj")
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr = ostr & ": " & bname
                    addline(ostr)
                    ostr = "    joining in the present capacity(in case of" & Space(2)
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("desig")
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr = ostr & ": " & bname
                    addline(ostr)
                    addline("    Directors in  Limited  Companies) / Status")
                    addline("    & function of Person Responsible(Authorised")
                    addline("    for the business.")
                    addline("-".PadRight(78, "-"))
                    addline(" ")

                    ostr = "5.  Present Residential Address : "
                    ' Splits the address in column 11 into at most three lines at carriage
                    ' returns. On a CR the index jumps two places, passing the CR and the
                    ' character after it (an LF in a CRLF pair), so the character then appended
                    ' starts the next line. Example: "12 Road", CRLF, "Town", CRLF, "City", CRLF,
                    ' "State" gives "12 Road", "Town" and "City"; the third CR exits the loop
                    ' before tmpByWhom(3) would be indexed, so "State" is dropped. An empty
                    ' address gives three blank lines.
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(11)
                    tmpByWhom(0) = ""
                    tmpByWhom(1) = ""
                    tmpByWhom(2) = ""
                    lll = 0
                    For CharIndex = 1 To bname.Length
                        If Mid(bname, CharIndex, 1) = vbCr Then
                            CharIndex = CharIndex + 2
                            lll = lll + 1
                            If lll = 3 Then Exit For
                            tmpByWhom(lll) = ""
                        End If
                        tmpByWhom(lll) = tmpByWhom(lll) & Mid(bname, CharIndex, 1)
                    Next CharIndex
                    ' The first address part follows the label. The other two are indented 34
                    ' spaces, the label's width, so all three line up.
                    ostr = ostr & padright(tmpByWhom(0), 44)
                    addline(ostr)
                    addline(Space(34) & padright(tmpByWhom(1), 44))
                    addline(Space(34) & padright(tmpByWhom(2), 44))
                    ostr = "    Telephone No                : "
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(12)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr = ostr & bname
                    addline(ostr)
                    ostr = "    E-mail                      : "
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(13)
                    bname = BoldOn & padright(bname, 28) & BoldOff
                    ostr = ostr & bname
                    addline(ostr)
                    addline("-".PadRight(78, "-"))
                    addline(" ")

                    ostr = "6.  Permanent Address           : "
                    ' Same three-line split for the permanent address in column 14, with the same
                    ' three-part limit.
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(14)
                    tmpByWhom(0) = ""
                    tmpByWhom(1) = ""
                    tmpByWhom(2) = ""
                    lll = 0
                    For CharIndex = 1 To bname.Length
                        If Mid(bname, CharIndex, 1) = vbCr Then
                            CharIndex = CharIndex + 2
                            lll = lll + 1
                            If lll = 3 Then Exit For
                            tmpByWhom(lll) = ""
                        End If
                        tmpByWhom(lll) = tmpByWhom(lll) & Mid(bname, CharIndex, 1)
                    Next CharIndex
                    ostr = ostr & padright(tmpByWhom(0), 44)
                    addline(ostr)
                    addline(Space(34) & padright(tmpByWhom(1), 44))
                    addline(Space(34) & padright(tmpByWhom(2), 44))
                    ostr = "    Telephone No                : "
                    bname = _dataSet.Tables(0).Rows(_bindingSource.Position).Item(15)
                    ' Unlike the residential telephone, this number is underlined as well as bold.
                    bname = BoldOn & UnderlineOn & padright(bname, 28) & UnderlineOff & BoldOff
                    ostr = ostr & bname
                    addline(ostr)
                    addline("-".PadRight(78, "-"))
                    addline(" ")
                    addline(" ")
                    addline("-".PadRight(78, "-"))
                    addline("Name of Person Authorized     Status              Specimen Signature     ")
                    addline("-".PadRight(78, "-"))
                    ' Fills the signature table row with pname and desig under the Name and Status
                    ' headings. The 29- and 20-character widths line up with those headings, and
                    ' the signature column is left empty.
                    bname1 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("pname")
                    bname1 = BoldOn & padright(bname1, 29) & BoldOff
                    bname2 = _dataSet.Tables(0).Rows(_bindingSource.Position).Item("desig")
                    bname2 = BoldOn & padright(bname2, 20) & BoldOff
                    addline(bname1 & Space(1) & bname2)
                    addline("-".PadRight(78, "-"))
                    addline(" ")
                    addline("I/We hereby state that the person above named has signed in our  presence  and")
                    addline("I/We hereby attest the signature as true and valid signature for  the  purpose")
                    addline("of Gujarat Value Added Tax Act, 2003 and Gujarat Value Added Tax Rules, 2006.")
                    addline(" ")
                    addline(" ")
                    ' Printft1t supplies the date printed beside the signature, padded to 10
                    ' characters.
                    bname = Printft1t
                    bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
                    addline("Date : " & bname & Space(40) & "Signature & status")
                    ' A break follows each printed form unless its row is the last partners row.
                    ' If the last row is not authorised, the form before it still ends with a
                    ' break.
                    If _rowIndex < _bindingSource.Count - 1 Then
                        putpagebreak("")
                    End If

                End If
                ' The cursor advances for every row, printed or not, so Position stays equal to
                ' _rowIndex throughout the loop.
                _bindingSource.MoveNext()
            Next
        End If
        ' When no row was authorised, prints the same layout with every answer left blank.
        If forcount101c = False Then
            MainRepHead("FORM 101C", True)
            ostr = BoldOn & padcentre("(See sub-rule (1) of rule 14)", 78) & BoldOff
            addline(ostr)
            ostr = "SPECIMEN SIGNATURE OF AUTHORISED PERSON AS PER SECTION 66A"
            addline(BoldOn & padcentre(ostr, 78) & BoldOff)
            addline(" ")

            ' Blank fields keep the bold and underline markers around spaces, in the 20, 38 and 15
            ' widths the filled form uses, so the blanks line up with it.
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
            ' The date is still filled from Printft1t on the blank form.
            bname = Printft1t
            bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
            addline("Date : " & bname & Space(40) & "Signature & status")

        End If
    End Sub
#End Region

#Region "101D Report"

    ''' <summary>
    ''' Starts Form 101D: addtoplines receives PSTop, str, PSLines and pstopm before MainRepHead
    ''' prints the title. A passport-photo box is then drawn at the right margin, followed by the
    ''' bold details heading.
    ''' </summary>
    Public Sub mainheading101D()
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 101D", True)
        ' The box's side bars stand at column 59 and column 79, so the 19 dashes drawn from column
        ' 60 span exactly the 19-character interior between them.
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
        ostr = "PARTNERS/DIRECTORS/PERSONS RESPONSIBLE DETAILS"
        ' After PsLeft1 spaces of margin, the 46-character heading is left-padded to the width
        ' CenterColumn(78) returns. A width of 62, for instance, gives it 16 leading spaces, while
        ' any width under 46 leaves it unpadded.
        bname = BoldOn & Space(PsLeft1) & ostr.PadLeft(CenterColumn(78)) & BoldOff
        addline(bname)
    End Sub

#End Region
End Class
