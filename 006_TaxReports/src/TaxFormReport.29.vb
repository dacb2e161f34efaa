' Builds printable text for three Gujarat VAT forms (601, 603 and 604), line by line through
' addline, and fills some blanks from Access databases. Each routine resets the shared counters,
' calls InitializeReport and loads its data. It then emits the top lines with addtoplines and a
' heading with MainRepHead before the fixed form body. Form 601 reads one App601 record from the
' common Application database through the class's shared _assesses fields. Forms 603 and 604 open
' the dealer's per-year Assesses_master database with local objects and read its assesses_master
' and Owner tables. Every data field comes from the first row of its table, and all three routines
' run under On Error Resume Next.
Partial Public Class TaxFormReport


    ''' <summary>
    ''' Prints the enrolment application for a tax practitioner from the App601 record chosen by
    ''' Form601Id and DealerID, ending with a two-row government-service table and the place, date
    ''' and signature lines.
    ''' </summary>
    Public Sub report601()
        ' Any statement that raises is skipped and the next one runs. If the query finds no row,
        ' each Rows(0) read fails, its variable keeps whatever it held before, and the form is
        ' still printed.
        On Error Resume Next
        ' The counters are reset before InitializeReport and before any line is added, so each
        ' call starts its output from the same state.
        PSLines = 0 : count = 1 : countline = 0
        InitializeReport()
        closeconnection()
        ' The shared fields get new instances on every call, so no rows or parameters from an
        ' earlier report carry over into this one's DataSet or command.
        _assessesConnection = New System.Data.OleDb.OleDbConnection
        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessesConnection.Close()
        ' Jet 4.0 provider on the single Application.mdb under StrDataDir\Data, not the per-year,
        ' per-dealer file used by forms 603 and 604.
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\Application.mdb"
        _assessesConnection.Open()

        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        ' recid is matched against Form601Id as written into the SQL text, while dealid is bound
        ' through the one "?" placeholder. OleDb binds parameters by position, so the name
        ' "@dealid" plays no part in matching.
        _assessesCommand.CommandText = "select * from App601 where [recid] = " & Form601Id & " and dealid = ?"
        ' If(DealerID, "") sends an empty string when DealerID is Nothing, so the placeholder
        ' always has a value. With an empty ID, only rows whose dealid is an empty string match.
        _assessesCommand.Parameters.AddWithValue("@dealid", If(DealerID, ""))
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        ' The DataSet is new, so the "App601" table filled here is Tables(0) in the reads below.
        ' Only Rows(0) is used; if several rows match, the others are ignored.
        _assessesAdapter.Fill(_assessesDataSet, "App601")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "App601"


        ' Top lines go out before the heading and body, so they open the output.
        Me.addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 601", True)
        ' Centred titles use a 78-column width, the same width as the dash rules that close forms
        ' 603 and 604.
        Me.addline(padcentre("[See sub-rule (2) of rule 59]", 78))
        Me.addline(" ")
        Me.addline(BoldOn & padcentre("APPLICATION FOR ENROLMENT AS A TAX PRACTITIONER UNDER", 78) & BoldOff)
        Me.addline(BoldOn & padcentre("THE GUJARAT VALUE ADDED TAX ACT, 2003.", 78) & BoldOff)
        Me.addline(" ")
        Me.addline("To,")
        Me.addline(BoldOn & "The Commissioner of Commercial Tax," & BoldOff)
        Me.addline(BoldOn & "Gujarat State," & BoldOff)
        Me.addline(BoldOn & "Ahmedabad." & BoldOff)
        Me.addline(" ")


        ' PadRight only lengthens. A 12-character name gains 38 spaces to fill 50 columns, while a
        ' 60-character name stays 60 and pushes the rest of the line right. The bold and underline
        ' markers enclose the padding, so the trailing spaces sit between them.
        bname = _assessesDataSet.Tables(0).Rows(0)("dealname")
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        Me.addline("I, " & bname & " (a partner of  the  firm")

        bname = _assessesDataSet.Tables(0).Rows(0)("firm")
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        Me.addline("known as " & bname & " ) of ")

        ' The address goes through CStr and WrdwrpTxt rather than addline, and the fixed
        ' "(address)" text follows it on the next line.
        WrdwrpTxt(CStr(_assessesDataSet.Tables(0).Rows(0)("add")), 9, 50)
        Me.addline("(address) hereby apply for enrolment of my  name  in the  list  of  Sales  Tax")
        Me.addline("Practitioners under rule 59 of the Gujarat Value Added Tax Rules, 2005.")
        Me.addline(" ")
        Me.addline("I declare that I am qualified to attend before any tax authority under section")
        Me.addline("81 of the Gujarat Value Added Tax Act, 2003 in accordance with rule 59 of  the")

        Me.addline("said rules, in that, -")
        Me.addline(" ")

        ' Each blank has its own width (19, 20, 13 and 4 here) so it fits the fixed wording around
        ' it. The four columns for year1 are filled exactly by a four-character value.
        bname = _assessesDataSet.Tables(0).Rows(0)("exname1")
        bname = BoldOn & UnderlineOn & bname.PadRight(19) & UnderlineOff & BoldOff
        Me.addline("a) I have passed the necessary accountancy examination viz " & bname)

        bname = _assessesDataSet.Tables(0).Rows(0)("place1")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff


        bname1 = _assessesDataSet.Tables(0).Rows(0)("month1")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(13) & UnderlineOff & BoldOff

        bname2 = _assessesDataSet.Tables(0).Rows(0)("year1")
        bname2 = BoldOn & UnderlineOn & bname2.PadRight(4) & UnderlineOff & BoldOff
        Me.addline("   held at " & bname & " in the month of " & bname1 & " of the year " & bname2)

        Me.addline("   which examination os recognized by the Central Board of Revenue constituted")
        Me.addline("   under the Central Board of Revenue Act, 1924 for the purpose of clause  (v)")
        Me.addline("   of sub-section (2) of section 288 of the Income Tax Act, 1961 under Rule 50")
        Me.addline("   of the Income Tax Rule, 1962 for  which  I  attach herewith a true copy  of")

        bname = _assessesDataSet.Tables(0).Rows(0)("copy1")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        Me.addline("   " & bname & "for your record along with original thereof for perusal")
        Me.addline("   and return.")
        Me.addline(" ")

        bname = _assessesDataSet.Tables(0).Rows(0)("exam2")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        Me.addline("b) I have acquired the necessary educational qualification viz " & bname)

        bname = _assessesDataSet.Tables(0).Rows(0)("place2")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        bname1 = _assessesDataSet.Tables(0).Rows(0)("month2")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(15) & UnderlineOff & BoldOff
        Me.addline("   in examination held at " & bname & " in the month of " & bname1)

        bname = _assessesDataSet.Tables(0).Rows(0)("year2")
        bname = BoldOn & UnderlineOn & bname.PadRight(5) & UnderlineOff & BoldOff
        Me.addline("   of the year " & bname & " which  is  one of the qualifications  prescribed  by  the")
        Me.addline("   Central  Board of  Revenue, constituted under the Central Board of  Revenue")
        Me.addline("   Act, 1924 for the purpose of clause(vi) of sub-section(2) of section 288 of")
        Me.addline("   the Income Tax Act, 1961 under Rule 51 of  the Income  Tax  Rule, 1962  for")

        bname = _assessesDataSet.Tables(0).Rows(0)("copy2")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        Me.addline("   which I attach herewith a true copy of " & bname & " for your record")
        Me.addline("   along with original thereof for persual and return.")
        Me.addline(" ")
        Me.addline("2) In respect of Government Service in any Department.")

        ' "-".PadLeft(130, "-"c) yields 130 dashes. The row widths below add up to the same figure
        ' (5 + 31 + 31 + 12 + 21 + 30 = 130), so the data lines up under the rules. With Space(3),
        ' each line is 133 characters between CondenceOn and CondenceOff.
        Me.addline(CondenceOn & Space(3) & "-".PadLeft(130, "-"c) & CondenceOff)
        Me.addline(CondenceOn & Space(3) & "Sr.  Name of All Deptartment        Address                        Period      Post Held            Reason for leaving the service" & CondenceOff)
        Me.addline(CondenceOn & Space(3) & "No.  Served in                                                                                                                    " & CondenceOff)
        Me.addline(CondenceOn & Space(3) & " 1               2                                  3                  4                                                          " & CondenceOff)
        Me.addline(CondenceOn & Space(3) & "-".PadLeft(130, "-"c) & CondenceOff)
        ' Table cells are padded but not wrapped in bold or underline markers, so each cell is
        ' exactly its padded width. A value longer than its width is not cut, so a 35-character
        ' Nm1 shifts Add1 and every later column four places right.
        bname = _assessesDataSet.Tables(0).Rows(0)("Sr1")
        bname = bname.PadRight(5)
        bname1 = _assessesDataSet.Tables(0).Rows(0)("Nm1")
        bname1 = bname1.PadRight(31)
        bname2 = _assessesDataSet.Tables(0).Rows(0)("Add1")
        bname2 = bname2.PadRight(31)
        bname3 = _assessesDataSet.Tables(0).Rows(0)("Period1")
        bname3 = bname3.PadRight(12)
        bname4 = _assessesDataSet.Tables(0).Rows(0)("Post1")
        bname4 = bname4.PadRight(21)
        bname5 = _assessesDataSet.Tables(0).Rows(0)("Reas1")
        bname5 = bname5.PadRight(30)
        Me.addline(CondenceOn & Space(3) & bname & bname1 & bname2 & bname3 & bname4 & bname5 & CondenceOff)
        ' The second row repeats the first row's widths with the suffix-2 fields. Exactly two
        ' service rows are printed whatever the record holds.
        bname = _assessesDataSet.Tables(0).Rows(0)("Sr2")
        bname = bname.PadRight(5)
        bname1 = _assessesDataSet.Tables(0).Rows(0)("Nm2")
        bname1 = bname1.PadRight(31)
        bname2 = _assessesDataSet.Tables(0).Rows(0)("Add2")
        bname2 = bname2.PadRight(31)
        bname3 = _assessesDataSet.Tables(0).Rows(0)("Period2")
        bname3 = bname3.PadRight(12)
        bname4 = _assessesDataSet.Tables(0).Rows(0)("Post2")
        bname4 = bname4.PadRight(21)
        bname5 = _assessesDataSet.Tables(0).Rows(0)("Reas2")
        bname5 = bname5.PadRight(30)
        Me.addline(CondenceOn & Space(3) & bname & bname1 & bname2 & bname3 & bname4 & bname5 & CondenceOff)

        Me.addline(CondenceOn & Space(3) & "-".PadLeft(130, "-"c) & CondenceOff)
        Me.addline(" ")
        Me.addline("   State whether the applicant resigned  from  service or that  applicant  was")
        Me.addline("removed from services of he was dismissed, and reasons therefore. A true  copy")
        Me.addline("of the order accepting resignation/of removal of dismissal is  sent here  with")
        Me.addline("for your record along with original thereof for perusal and return.")
        Me.addline("   The above statements are true and complete.")


        Me.addline(" ")
        ' Place and date take their text from Printft2t and Printft1t through the padright helper
        ' with width 15, not from the database.
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        Me.addline("Place : " & bname)
        Me.addline(" ")
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        Me.addline("Date  : " & bname & Space(10) & "Signature ________________________" & bname1)
    End Sub

    ''' <summary>
    ''' Prints the authorization to a chartered accountant or practitioner. It takes the owner's
    ''' name and status from Owner and the business name and TIN from assesses_master, and leaves
    ''' the agent's details as blanks to fill by hand.
    ''' </summary>
    Public Sub report603()
        On Error Resume Next
        PSLines = 0 : count = 1 : countline = 0
        InitializeReport()
        ' Local objects are used here instead of the shared _assesses fields, so this routine
        ' leaves those fields as they were.
        Dim cn1 As New System.Data.OleDb.OleDbConnection()
        Dim cmd1 As New System.Data.OleDb.OleDbCommand()
        Dim da1 As New System.Data.OleDb.OleDbDataAdapter()
        Dim ds1 As New System.Data.DataSet()
        Dim bi1 As New System.Windows.Forms.BindingSource()
        Dim cmd2 As New System.Data.OleDb.OleDbCommand()
        Dim da2 As New System.Data.OleDb.OleDbDataAdapter()
        Dim ds2 As New System.Data.DataSet()
        Dim bi2 As New System.Windows.Forms.BindingSource()
        cn1.Close()
        ' The path is per year and per dealer. For example, FinancialYear "FY1" and DealerID "D7"
        ' give StrDataDir\Data\FY1\D7\Assesses_master.mdb. If either value is unset, the path
        ' points elsewhere, Open fails, and under Resume Next every later read fails too.
        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & _
                                DealerID & "\Assesses_master.mdb"
        cn1.Open()

        cmd1 = New System.Data.OleDb.OleDbCommand()
        cmd1.Connection = cn1
        ' The whole table is read, but only Rows(0) is used below, so the first row returned
        ' supplies bname and tinno.
        cmd1.CommandText = "select * from assesses_master"
        cmd1.ExecuteNonQuery()
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "assesses_master")
        bi1.DataSource = ds1
        bi1.DataMember = "assesses_master"

        ' A second command runs on the same open connection and fills its own DataSet, so
        ' ds2.Tables(0) is the Owner table while ds1 keeps assesses_master.
        cmd2 = New System.Data.OleDb.OleDbCommand()
        cmd2.Connection = cn1
        cmd2.CommandText = "select * from Owner"
        cmd2.ExecuteNonQuery()
        da2.SelectCommand = cmd2
        da2.Fill(ds2, "Owner")
        bi2.DataSource = ds2
        bi2.DataMember = "Owner"
        Me.addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 603", True)
        Me.addline(padcentre("[See sub-rule (2) of rule 60]", 78))
        Me.addline(" ")
        Me.addline(BoldOn & padcentre("Authorization under section 81 of the Gujarat Value Added Tax Act, 2003 to the", 78) & BoldOff)
        Me.addline(BoldOn & padcentre("Charted Accountant or Sales Tax Practitioner.", 78) & BoldOff)
        Me.addline(" ")

        ' The name and status come from Owner, padded to 42 and 21 columns. The business name and
        ' TIN on the next lines come from assesses_master.
        bname = ds2.Tables(0).Rows(0)("oname")
        bname = BoldOn & UnderlineOn & bname.PadRight(42) & UnderlineOff & BoldOff
        bname1 = ds2.Tables(0).Rows(0)("status")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(21) & UnderlineOff & BoldOff
        Me.addline("I , " & bname & " who am/is " & bname1)
        bname = ds1.Tables(0).Rows(0)("bname")
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        Me.addline("of " & bname & " who is registered dealer")
        bname = ds1.Tables(0).Rows(0)("tinno")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        Me.addline("holding a cerificate of Registration Number " & bname & "  do hereby appoint")
        ' From here the agent, authority and proceedings are underscores only; no data fills them.
        Me.addline("Shri ____________a Charted Accountant/Sales Tax Practitioner to act and behalf")
        Me.addline("the said ______________to act and appear on my behalf/ on  behalf of the  said")
        Me.addline("_________________before, (state the Commercial Tax authority) ________________")
        Me.addline("in the proceedings of (describe the proceedings) ______________ and to produce")
        Me.addline("accounts, documents etc. and to receive on my behalf/ on behalf  of  the  said")
        Me.addline("________________any notice documents or order issued  in  connection with  the")
        Me.addline("said proceedings and to take all necessary  steps in the said  proceedings.  I")
        Me.addline("agree/the said _________________agrees to rectify  all acts  done by the  said")
        Me.addline("Shri __________________________________in pursuance of this authorit.")
        Me.addline(" ")
        Me.addline(" ")
        Me.addline(" ")
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & BoldOff & UnderlineOff
        Me.addline("Place : " & bname & Space(18) & "Signature : ____________________")
        Me.addline(" ")
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & BoldOff & UnderlineOff
        ' Printft4t supplies the signer's status, padded to 20 columns, beside the date.
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & BoldOff & UnderlineOff
        Me.addline("Date  : " & bname & Space(18) & "Status    : " & bname1)
        ' A 78-dash rule separates the dealer's authorization from the agent's acceptance. The
        ' acceptance section is fixed text with blanks, and an identical rule closes the form.
        Me.addline("-".PadRight(78, "-"c))
        Me.addline(" ")
        Me.addline(BoldOn & padcentre("ACCEPTANCE", 78) & BoldOff)
        Me.addline(" ")
        Me.addline("I, ___________________________do hereby declare that I am a Charted Accountant/")
        Me.addline("Sales Tax Practitioner duly qualified under section 81 of the Gujarat Value Tax")
        Me.addline("Act, 2003 and that I accept the aforesaid appointment.")
        Me.addline(" ")
        Me.addline(" ")
        Me.addline(" ")
        Me.addline("Place __________________                         Signature ___________________")
        Me.addline("Date  __________________                         Status    ___________________")
        Me.addline("-".PadRight(78, "-"c))
    End Sub

    ''' <summary>
    ''' Prints the authorization to a relative or regular employee. It loads the same two tables the
    ''' same way as report603, but reads fields through ToString and the padright helper and leaves
    ''' the registration date blank.
    ''' </summary>
    Public Sub report604()
        On Error Resume Next
        PSLines = 0 : count = 1 : countline = 0
        InitializeReport()
        Dim cn1 As New System.Data.OleDb.OleDbConnection()
        Dim cmd1 As New System.Data.OleDb.OleDbCommand()
        Dim da1 As New System.Data.OleDb.OleDbDataAdapter()
        Dim ds1 As New System.Data.DataSet()
        Dim bi1 As New System.Windows.Forms.BindingSource()
        Dim cmd2 As New System.Data.OleDb.OleDbCommand()
        Dim da2 As New System.Data.OleDb.OleDbDataAdapter()
        Dim ds2 As New System.Data.DataSet()
        Dim bi2 As New System.Windows.Forms.BindingSource()
        cn1.Close()
        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & _
                                DealerID & "\Assesses_master.mdb"
        cn1.Open()

        cmd1 = New System.Data.OleDb.OleDbCommand()
        cmd1.Connection = cn1
        cmd1.CommandText = "select * from assesses_master"
        cmd1.ExecuteNonQuery()
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "assesses_master")
        bi1.DataSource = ds1
        bi1.DataMember = "assesses_master"

        cmd2 = New System.Data.OleDb.OleDbCommand()
        cmd2.Connection = cn1
        cmd2.CommandText = "select * from Owner"
        cmd2.ExecuteNonQuery()
        da2.SelectCommand = cmd2
        da2.Fill(ds2, "Owner")
        bi2.DataSource = ds2
        bi2.DataMember = "Owner"
        Me.addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 604", True)
        Me.addline(padcentre("[See sub-rule (1) of rule 60]", 78))
        Me.addline(" ")
        Me.addline(BoldOn & padcentre("Authorization under section 81 of the Gujarat Value Added Tax Act, 2003", 78) & BoldOff)
        Me.addline(BoldOn & padcentre("to relative of or a person regularly employed by a dealer.", 78) & BoldOff)
        Me.addline(" ")

        ' ToString turns a DBNull field into an empty string, so a null oname or status prints as
        ' 44 or 20 blank padded columns and the assignment does not fail.
        bname = ds2.Tables(0).Rows(0)("oname").ToString
        bname = BoldOn & UnderlineOn & padright(bname, 44) & UnderlineOff & BoldOff
        bname1 = ds2.Tables(0).Rows(0)("status").ToString
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff
        Me.addline("I, " & bname & " who am/is " & bname1)
        ' The TIN here is padded to 14 columns, against 15 in form 603, to fit this sentence's
        ' wording.
        bname = ds1.Tables(0).Rows(0)("tinno").ToString
        bname = BoldOn & UnderlineOn & padright(bname, 14) & UnderlineOff & BoldOff
        Me.addline("who is a registered dealer holding a certificate of R.C. Number " & bname)
        ' The date, agent name and authority are left as underscores for hand entry.
        Me.addline("dated __________ hereby appoint Shri ________________________Who is a relative")
        Me.addline("of, or a person regularly employed by me/the said __________________to act and")
        Me.addline("appear on my behalf of the said _______________________to act and appear on my")
        Me.addline("behalf/on behalf of the said _____________________before, (state the Sales Tax")
        Me.addline("Authority) in the proceedings (describe the proceedings) before the said(state")
        Me.addline("the Commercial Tax Authority) and to produce accounts  and  documents  and  to")
        Me.addline("receive on my behalf/on behalf of the said _____________________any notice  or")
        Me.addline("document issued in connection with  the  said  proceedings  and  to  take  all")
        Me.addline("neccessary steps in the said proceedings. I agree/the said ___________________")
        Me.addline("agrees to rectify all acts done by the said Shri _____________________________")
        Me.addline("in pursuance of this authority.")
        Me.addline(" ")
        Me.addline(" ")
        Me.addline(" ")
        ' The place, date and status come from Printft2t, Printft1t and Printft4t, padded to 15,
        ' 15 and 20, in the same layout as form 603.
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & BoldOff & UnderlineOff
        Me.addline("Place : " & bname & Space(18) & "Signature : ____________________")
        Me.addline(" ")
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & BoldOff & UnderlineOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & BoldOff & UnderlineOff
        Me.addline("Date  : " & bname & Space(18) & "Status    : " & bname1)
        Me.addline("-".PadRight(78, "-"c))
        Me.addline(" ")
        ' The acceptance text here declares a relative or employee relationship instead of a
        ' professional qualification. Otherwise the block matches form 603's.
        Me.addline(BoldOn & padcentre("ACCEPTANCE", 78) & BoldOff)
        Me.addline(" ")
        Me.addline("I, ___________________________do hereby declare that I am a relative of or I am")
        Me.addline("regularly employed by ( state the name of the dealer empowering the authority )")
        Me.addline("and I accept the aforesaid appointment.")
        Me.addline(" ")
        Me.addline(" ")
        Me.addline(" ")
        Me.addline("Place __________________                         Signature ___________________")
        Me.addline("Date  __________________                         Status    ___________________")
        Me.addline("-".PadRight(78, "-"c))

    End Sub

End Class
