' Builds text lines for printed tax forms in this partial class. line1_201 and line2_201 read one
' numbered set of columns, chosen by _rowIndex, from the first row of _dataSet. The first turns
' amounts into right-aligned texts in bname through bname5 and adds them to running totals in
' TotArr. The second adds filing and challan lines. report501 and report502 print fixed blank
' forms, while report601 loads one App601 record and fills form 601 from it. Each report resets
' PSLines, count and countline, calls Initialize, then addtoplines and MainRepHead before its body
' lines, and every method runs under On Error Resume Next, so a failing step is skipped rather
' than stopping the output.
Imports System.Data.OleDb
Partial Public Class ReturnPrinter


    ''' <summary>
    ''' line1_201 adds no printed line itself; its results stay in bname through bname5 and in the
    ''' six running totals in TotArr.
    ''' </summary>
    Public Sub line1_201()
        ' With On Error Resume Next, a missing column or a value that cannot convert skips only
        ' that statement, so a bname field can keep the text it held from an earlier call.
        On Error Resume Next
        ' Column names end with _rowIndex, so a _rowIndex of 3 reads "purch3" and "sales3".
        ' GridFlag 4 selects the purch/sales pair and 5 the Ptover/Stover pair; any other value
        ' loads neither of the first two fields.
        If GridFlag = 4 Then
            bname = _dataSet.Tables(0).Rows(0)("purch" & _rowIndex)
            bname1 = _dataSet.Tables(0).Rows(0)("sales" & _rowIndex)
        ElseIf GridFlag = 5 Then
            bname = _dataSet.Tables(0).Rows(0)("Ptover" & _rowIndex)
            bname1 = _dataSet.Tables(0).Rows(0)("Stover" & _rowIndex)
        End If

        bname2 = _dataSet.Tables(0).Rows(0)("taxpay" & _rowIndex)
        bname3 = _dataSet.Tables(0).Rows(0)("taxcredit" & _rowIndex)
        bname4 = _dataSet.Tables(0).Rows(0)("nettax" & _rowIndex)
        bname5 = _dataSet.Tables(0).Rows(0)("taxpaid" & _rowIndex)
        ' Totals are summed from Val of each raw value before any blanking, so "1500" in taxpay
        ' adds 1500 to TotArr(2), and Val of an empty text adds 0.
        TotArr(0) = TotArr(0) + Val(bname)
        TotArr(1) = TotArr(1) + Val(bname1)
        TotArr(2) = TotArr(2) + Val(bname2)
        TotArr(3) = TotArr(3) + Val(bname3)
        TotArr(4) = TotArr(4) + Val(bname4)
        TotArr(5) = TotArr(5) + Val(bname5)
        ' A zero amount is blanked so its column prints empty instead of 0; since summing already
        ' happened above, the totals are not affected.
        If bname = 0 Then bname = ""
        If bname1 = 0 Then bname1 = ""
        If bname2 = 0 Then bname2 = ""
        If bname3 = 0 Then bname3 = ""
        If bname4 = 0 Then bname4 = ""
        If bname5 = 0 Then bname5 = ""
        ' PadLeft(11) right-aligns each value in an 11-character column: "1500" becomes seven
        ' spaces followed by "1500", and a blanked value becomes 11 spaces. A text longer than 11
        ' characters is not cut.
        bname = bname.PadLeft(11)
        bname1 = bname1.PadLeft(11)
        bname2 = bname2.PadLeft(11)
        bname3 = bname3.PadLeft(11)
        bname4 = bname4.PadLeft(11)
        bname5 = bname5.PadLeft(11)
    End Sub

    Public Sub line2_201()
        On Error Resume Next

        ' The filing line is printed only when assessdate holds a value; the due date is read only
        ' inside this branch.
        If _dataSet.Tables(0).Rows(0)("assessdate" & _rowIndex) <> Nothing Then
            bname = _dataSet.Tables(0).Rows(0)("assessdate" & _rowIndex)
            ' The dd/MM/yyyy pattern always yields ten characters, matching the width of 10 given
            ' to padright, so the line keeps a fixed length inside its "|...|" frame.
            bname = Format(CDate(bname), "dd/MM/yyyy")
            bname = padright(bname, 10)
            bname1 = _dataSet.Tables(0).Rows(0)("duedate" & _rowIndex)
            bname1 = Format(CDate(bname1), "dd/MM/yyyy")
            bname1 = padright(bname1, 10)
            If bname.Trim <> "" Then
                addline("|         |" & Space(21) & " Return File on " & bname & "(Due on " & bname1 & ")" & "|")
            End If
        End If
        ' The challan line does not depend on the assessment branch above and is checked on its
        ' own.
        bname2 = _dataSet.Tables(0).Rows(0)("orderno" & _rowIndex)
        bname3 = _dataSet.Tables(0).Rows(0)("orderdt" & _rowIndex)
        ' If CDate fails, for example on an empty orderdt, the error is skipped and bname3 keeps
        ' the raw text read on the line above.
        bname3 = Format(CDate(bname3), "dd/MM/yyyy")

        ' Only a non-empty order number prints the challan line.
        If bname2 <> "" Then
            bname2 = padright(bname2, 10)
            bname3 = padright(bname3, 10)
            addline("|         |" & Space(21) & " Challan Number " & bname2 & " Date   " & bname3 & " |")
        End If
    End Sub
    ''' <summary>
    ''' report501 reads no data; it prints the appeal form with dotted spaces to be filled in by
    ''' hand.
    ''' </summary>
    Public Sub report501()
        On Error Resume Next

        ' Counters are set to their starting values before the top lines and heading are added;
        ' the same opening sequence begins each report in this class.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        addtoplines(PSTop, str, PSLines, pstopm)

        MainRepHead("FORM 501", True)

        ' padcentre centres the subtitle on 78 columns, the width the free text lines of the form
        ' are laid out for.
        addline(padcentre("[See sub-rule (3) of rule 54]", 78))
        addline(" ")
        addline("(Space for court-fee stamps)            Appeal or Second appeal under section ")
        addline("                                        73 of the Gujarat Value Added Tax,2003")
        addline("(State here the amount of")
        addline(" court-fee stamps affixed)")
        addline(" ")
        addline("To,")
        addline("The............................")
        addline("...............................")
        addline("...............................")
        addline(" ")
        addline("Date of order against which the appeal is made")
        addline("Date of receipt of the order")
        addline("Reasons if appeal/second appeal is not made within time allowed : ")
        addline("Name and designation of the officer who passed the order")
        addline(" ")
        addline("    1. The notice of demand if any, is attached hereto.")
        addline(" ")
        addline("    2. A Certified copy of the order appealed against is attached hereto.")
        addline(" ")
        addline("    3. The amount of tax and/or penalty in dispute.")
        addline(" ")
        addline("    4. Statement of facts of the cases :")
        addline("       (if neccessary attach a seprate sheet of paper)")
        addline(" ")
        addline("    5. The applicant's has paid the tax assessed and/or penalty imposed  Under")
        addline("       the order appealed against as detailed below :")
        addline(" ")
        addline("    6. The appellant's first appeal against the order passed by ..............")
        addline("       has been rejected/dismissed/partly allowed.")
        addline(" ")
        addline("    7. The applicant has not preferred any appeal against the aforesaid Order,")
        addline("       before any authority, at any time.")
        addline(" ")
        addline("    8. Enter here the ground relied on for the purpose of this appeal.")
        addline("       (if neccessary attach a seprate sheet of paper)")
        addline(" ")
        addline("    9. The appellant thereof prays :")
        addline(" ")
        addline("   10. The applicant ...................... named above,  does  hereby  declare")
        addline("       that what is stated herein is true.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline("                                               Signature......................")
        addline(" ")
        addline("Dated : ................")
        addline(" ")
        addline("                    (To be signed by the appellant or by agent duly authorized")
        addline("                     in writing in this behalf by the appellant)")
        addline(" ")
        addline("Full Address of the Appellant : ")
        addline("................................")
        addline("................................")
        addline("................................")

    End Sub

    ''' <summary>
    ''' report502 also reads no data; like report501 it prints a fixed revision application, with
    ''' bold title lines.
    ''' </summary>
    Public Sub report502()
        On Error Resume Next

        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        addtoplines(PSTop, str, PSLines, pstopm)

        MainRepHead("FORM 502", True)

        addline(padcentre("[See sub-rule (4) of rule 54]", 78))
        addline(" ")
        addline("(Space for court-fee stamps)")
        ' Each BoldOn is closed by BoldOff on the same line, so the styling does not carry into
        ' the next addline.
        addline(BoldOn & "Application for Revision under section 75 of the Gujarat Value Added Tax" & BoldOff)
        addline(BoldOn & "Act, 2003. (State here amount of court-fee stamps affixed):" & BoldOff)
        addline(" ")
        addline(BoldOn & "To," & BoldOff)
        addline("The............................")
        addline("...............................")
        addline("...............................")
        addline(" ")
        addline("Date of order against which the appeal is made")
        addline("Date of receipt of the order")
        addline("Reasons if revision application is not made within time allowed : ")
        addline(" ")
        addline("Name and designation of the officer who passed the order")
        addline(" ")
        addline("    1. The notice of demand if any, is attached hereto.")
        addline(" ")
        addline("    2. A Certified copy of the order against which the application for revision")
        addline("       is made is attached hereto.")
        addline(" ")
        addline("    3. The amount of tax and/or penalty in dispute.")
        addline(" ")
        addline("    4. The applicant has paid the tax assessed/reassessed and/or  any  penalty")
        addline("       imposed under the applied against detailed as below :")
        addline(" ")
        ' CondenceOn and CondenceOff surround only the parenthetical note, so just that part is
        ' condensed inside an otherwise normal line.
        addline("    5. Statement of facts of the case" & CondenceOn & " (if neccessary, attach a separate sheet of paper)" & CondenceOff & ".")
        addline(" ")
        addline("    6. The appellant's  appeal  against  the  order  passed by  the  Assistant")
        addline("       Commissioner has been rejected/dismissed modified/partly allowed by the")
        addline("       commissioner or the said order been modified.")
        addline(" ")
        addline("    7. The applicant has not made any application  for  revision  against  the")
        addline("        aforesaid Order, before any authority, at any time.")
        addline(" ")
        addline("    8. Enter here the ground relied on for the  purpose  of  this  application")
        addline("       for revision." & CondenceOn & "(if neccessary attach a seprate sheet of paper)" & CondenceOff)
        addline(" ")
        addline("    9. The applicant ...................... named above,  does  hereby declare")
        addline("       that what is stated herein is true.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline("                                               Signature......................")
        addline(" ")
        addline("Dated : ................")
        addline(" ")
        addline("                    (To be signed by the appellant or by agent duly authorized")
        addline("                     in writing in this behalf by the appellant)")
        addline(" ")
        addline("Full Address of the Appellant : ")
        addline("................................")
        addline("................................")
        addline("................................")

    End Sub

    ''' <summary>
    ''' report601 is the only report here that reads the database; it fills form 601 from one App601
    ''' record matched by Form601Id and DealerID.
    ''' </summary>
    Public Sub report601()
        On Error Resume Next

        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        ' closeconnection runs first and every data object is created anew, so no rows from an
        ' earlier query remain in _assessDataSet.
        closeconnection()
        ApplicationConnection = New OleDbConnection
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        ApplicationConnection.Close()
        ' The Jet OLEDB provider opens Application.mdb in the Data folder under StrDataDir.
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\Application.mdb"
        ApplicationConnection.Open()
        _assessCommand = New OleDbCommand
        _assessCommand.Connection = ApplicationConnection
        ' OleDb binds "?" placeholders by position, not by name, so the parameters must be added
        ' in the same order as in the text: recid first, then dealid.
        _assessCommand.CommandText = "select * from App601 where [recid] = ? and dealid = ?"
        _assessCommand.Parameters.AddWithValue("recid", Form601Id)
        ' A DealerID of Nothing is sent as an empty string.
        _assessCommand.Parameters.AddWithValue("dealid", If(DealerID, ""))
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand

        ' Fill loads the matching rows into a table named "App601". Only Rows(0) is read below, so
        ' with several matches only the first is printed; with none, each read fails, is skipped,
        ' and leaves the bname fields unchanged.
        _assessAdapter.Fill(_assessDataSet, "App601")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "App601"
        addtoplines(PSTop, str, PSLines, pstopm)

        MainRepHead("FORM 601", True)

        addline(padcentre("[See sub-rule (2) of rule 59]", 78))
        addline(" ")
        addline(BoldOn & padcentre("APPLICATION FOR ENROLMENT AS A TAX PRACTITIONER UNDER", 78) & BoldOff)
        addline(BoldOn & padcentre("THE GUJARAT VALUE ADDED TAX ACT, 2003.", 78) & BoldOff)
        addline(" ")
        addline("To,")
        addline(BoldOn & "The Commissioner of Commercial Tax," & BoldOff)
        addline(BoldOn & "Gujarat State," & BoldOff)
        addline(BoldOn & "Ahmedabad." & BoldOff)
        addline(" ")
        ' Each answer is padded to a fixed width inside the bold and underline markers, so the
        ' underline covers the same length even for a short or empty value. For example, a
        ' 12-character name gets 38 trailing spaces to fill 50.
        bname = _assessDataSet.Tables(0).Rows(0)("dealname")
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        addline("I, " & bname & " (a partner of  the  firm")
        bname = _assessDataSet.Tables(0).Rows(0)("firm")
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        addline("known as " & bname & " ) of ")
        WrdwrpTxt(_assessDataSet.Tables(0).Rows(0)("add"), 9, 50, True)
        addline("(address) hereby apply for enrolment of my  name  in the  list  of  Sales  Tax")
        addline("Practitioners under rule 59 of the Gujarat Value Added Tax Rules, 2005.")
        addline(" ")
        addline("I declare that I am qualified to attend before any tax authority under section")
        addline("81 of the Gujarat Value Added Tax Act, 2003 in accordance with rule 59 of  the")
        addline("said rules, in that, -")
        addline(" ")
        bname = _assessDataSet.Tables(0).Rows(0)("exname1")
        bname = BoldOn & UnderlineOn & bname.PadRight(19) & UnderlineOff & BoldOff
        addline("a) I have passed the necessary accountancy examination viz " & bname)
        bname = _assessDataSet.Tables(0).Rows(0)("place1")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(0)("month1")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(13) & UnderlineOff & BoldOff
        bname2 = _assessDataSet.Tables(0).Rows(0)("year1")
        bname2 = BoldOn & UnderlineOn & bname2.PadRight(4) & UnderlineOff & BoldOff
        addline("   held at " & bname & " in the month of " & bname1 & " of the year " & bname2)
        addline("   which examination os recognized by the Central Board of Revenue constituted")
        addline("   under the Central Board of Revenue Act, 1924 for the purpose of clause  (v)")
        addline("   of sub-section (2) of section 288 of the Income Tax Act, 1961 under Rule 50")
        addline("   of the Income Tax Rule, 1962 for  which  I  attach herewith a true copy  of")
        bname = _assessDataSet.Tables(0).Rows(0)("copy1")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        addline("   " & bname + "for your record along with original thereof for perusal")
        addline("   and return.")
        addline(" ")

        bname = _assessDataSet.Tables(0).Rows(0)("exam2")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline("b) I have acquired the necessary educational qualification viz " + bname)
        bname = _assessDataSet.Tables(0).Rows(0)("place2")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        bname1 = _assessDataSet.Tables(0).Rows(0)("month2")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(15) & UnderlineOff & BoldOff
        addline("   in examination held at " & bname & " in the month of " + bname1)
        bname = _assessDataSet.Tables(0).Rows(0)("year2")
        bname = BoldOn & UnderlineOn & bname.PadRight(5) & UnderlineOff & BoldOff
        addline("   of the year " & bname + " which  is  one of the qualifications  prescribed  by  the")
        addline("   Central  Board of  Revenue, constituted under the Central Board of  Revenue")
        addline("   Act, 1924 for the purpose of clause(vi) of sub-section(2) of section 288 of")
        addline("   the Income Tax Act, 1961 under Rule 51 of  the Income  Tax  Rule, 1962  for")
        bname = _assessDataSet.Tables(0).Rows(0)("copy2")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        addline("   which I attach herewith a true copy of " & bname & " for your record")
        addline("   along with original thereof for persual and return.")
        addline(" ")

        addline("2) In respect of Government Service in any Department.")
        ' "-".PadLeft(130, "-") yields 130 dashes, the same as the data row width after the
        ' three-space indent: 5+31+31+12+21+30 = 130.
        addline(CondenceOn + Space(3) + "-".PadLeft(130, "-") + CondenceOff)
        addline(CondenceOn + Space(3) + "Sr.  Name of All Deptartment        Address                        Period      Post Held            Reason for leaving the service" + CondenceOff)
        addline(CondenceOn + Space(3) + "No.  Served in                                                                                                                    " + CondenceOff)
        addline(CondenceOn + Space(3) + " 1               2                                  3                  4                                                          " + CondenceOff)
        addline(CondenceOn + Space(3) + "-".PadLeft(130, "-") + CondenceOff)
        ' Exactly two service rows are printed, from the columns ending in 1 and 2. PadRight pads
        ' but never truncates, so a longer value pushes the later columns to the right.
        bname = _assessDataSet.Tables(0).Rows(0)("Sr1")
        bname = bname.PadRight(5)
        bname1 = _assessDataSet.Tables(0).Rows(0)("Nm1")
        bname1 = bname1.PadRight(31)
        bname2 = _assessDataSet.Tables(0).Rows(0)("Add1")
        bname2 = bname2.PadRight(31)
        bname3 = _assessDataSet.Tables(0).Rows(0)("Period1")
        bname3 = bname3.PadRight(12)
        bname4 = _assessDataSet.Tables(0).Rows(0)("Post1")
        bname4 = bname4.PadRight(21)
        bname5 = _assessDataSet.Tables(0).Rows(0)("Reas1")
        bname5 = bname5.PadRight(30)
        addline(CondenceOn + Space(3) + bname + bname1 + bname2 + bname3 + bname4 + bname5 + CondenceOff)
        bname = _assessDataSet.Tables(0).Rows(0)("Sr2")
        bname = bname.PadRight(5)
        bname1 = _assessDataSet.Tables(0).Rows(0)("Nm2")
        bname1 = bname1.PadRight(31)
        bname2 = _assessDataSet.Tables(0).Rows(0)("Add2")
        bname2 = bname2.PadRight(31)
        bname3 = _assessDataSet.Tables(0).Rows(0)("Period2")
        bname3 = bname3.PadRight(12)
        bname4 = _assessDataSet.Tables(0).Rows(0)("Post2")
        bname4 = bname4.PadRight(21)
        bname5 = _assessDataSet.Tables(0).Rows(0)("Reas2")
        bname5 = bname5.PadRight(30)
        addline(CondenceOn + Space(3) + bname + bname1 + bname2 + bname3 + bname4 + bname5 + CondenceOff)
        addline(CondenceOn + Space(3) + "-".PadLeft(130, "-") + CondenceOff)
        addline(" ")
        addline("   State whether the applicant resigned  from  service or that  applicant  was")
        addline("removed from services of he was dismissed, and reasons therefore. A true  copy")
        addline("of the order accepting resignation/of removal of dismissal is  sent here  with")
        addline("for your record along with original thereof for perusal and return.")


        addline("   The above statements are true and complete.")
        addline(" ")
        ' Place comes from Printft2t and the date from Printft1t. Each is padded to 15 through
        ' padright inside bold and underline markers.
        bname = Printft2t
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff

        addline("Place : " & bname)
        addline(" ")
        bname = Printft1t
        bname = BoldOn + UnderlineOn + padright(bname, 15) + UnderlineOff + BoldOff
        addline("Date  : " & bname & Space(10) & "Signature ________________________" & bname1)

    End Sub

End Class
