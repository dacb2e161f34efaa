' Builds the text of a tax return report by appending formatted lines to the class's shared line
' buffer through addline, and gathers the data some report sections need. The declaration printer
' checks whether the buffer already holds text: if it does, it starts a new page, and if it does
' not, it sets the buffer up first. The header, audit-point and challan routines read from a setup
' text file, from the open _connection and from the caller's arrays. The routines share the class
' fields bname, bname1 and bname2 as scratch text, so each routine overwrites whatever another one
' left in them.
Imports System.Data.OleDb
Partial Public Class ReturnPrinter

#Region "MH PrintOnly Declaration"
    ''' <summary>
    ''' PrnFlg picks one of the declaration layouts for values 1 to 8. Any other value adds nothing
    ''' beyond the first-time buffer setup. Printft2t fills the Place slot, Printft3t fills the name
    ''' slot and Printft4t fills the Status or Designation slot.
    ''' </summary>
    Public Sub PrnDeclOnly(ByVal PrnFlg As Integer)
        ' Any failing statement is skipped and the next one runs, so a bad value leaves a gap or
        ' stale text in the output instead of stopping the whole block.
        On Error Resume Next

        ' When str is Nothing, no report text exists yet, so the counters and top lines are reset
        ' and the declaration can print as a standalone document. Cases 2 to 4 and 6 to 8 test the
        ' same condition the other way round and add a page break only when earlier content
        ' exists.
        If IsNothing(str) Then
            PSLines = 0

            count = 1
            countline = 0
            Initialize()
            addtoplines(PSTop, str, PSLines, pstopm)
        End If

        Select Case PrnFlg
            Case 1
                addline(" ")
                addline(Space(32) & BoldOn & UnderlineOn & "DECLARATION" & UnderlineOff & BoldOff)

                bname8 = Printft3t
                ' The field is padded before the bold and underline codes are wrapped around it,
                ' so the width counts only the text and not the codes. An empty name still gives a
                ' 40-wide underlined blank to sign on.
                bname8 = BoldOn & UnderlineOn & padright(bname8, 40) & UnderlineOff & BoldOff

                bname = Printft4t
                bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff

                ' PrintfRd3c chooses the short one-sentence declaration. Otherwise the longer
                ' clause (a) to (d) wording is printed.
                If PrintfRd3c = True Then
                    addline("I, " & bname8 & " (Designation) " & bname)
                    addline("Declare that the information given is true and complete.")

                Else
                    addline("    I, " & bname8 & " declare")
                    addline("(a) that the information given in this Form  and  Appendix  there to are true,")
                    addline("    complete and conform to my books of accounts,")
                    addline("(b) that  list  of tax invoices for the  sales and  purchases made in this tax")
                    addline("    period is enclosed as per the Appendix provided with this form,")
                    addline("(c) that tax  credit  claimed  in  this  return  is  in  conformity  with  the")
                    addline("    provisions contained in section 11 and rules made there under,")
                    addline("(d) that  the  total turnover for which tax invoice or  retail invoice are not")

                    bname = ""
                    ' An empty string padded left to 15 gives 15 underlined spaces, which leaves a
                    ' blank for the turnover amount to be written in by hand.
                    bname = BoldOn & UnderlineOn & bname.PadLeft(15) & UnderlineOff & BoldOff
                    addline("    issued is of Rs/-" & bname & " During this tax period.")
                    addline("    ()")
                End If

                addline(" ")
                addline(" ")
                addline(" ")

                bname = Printft2t
                bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
                addline("Place : " & bname & Space(5) & "Full Signature of authorized signatory")

                ' The date slot is always printed as a 15-wide underlined blank, not filled from
                ' data.
                bname = ""
                bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

                bname8 = Printft3t
                bname8 = BoldOn & UnderlineOn & padright(bname8, 40) & UnderlineOff & BoldOff
                addline("Date  : " & bname & Space(5) & "Name   : " & bname8)

                bname = Printft4t
                bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
                addline("        " & Space(15) & Space(5) & "Status : " & bname)

                addline(" ")

                addline("-".PadRight(78, "-"))


                ' The office-use block is added when either flag is set.
                If PrintfRd1c = True Or PrintfRd2c = True Then
                    addline(" ")
                    addline(Space(30) & BoldOn & UnderlineOn & "For Office Use" & UnderlineOff & BoldOff)
                    addline(" ")
                    addline("Return received by         " & Space(30) & "Date : ")
                    addline("CTO code No. ____________________")
                    addline("Entry No. in office record." & Space(30) & "Date : ")
                    addline("-".PadRight(78, "-"))
                End If

            ' Cases 2 and 3 share one layout, and cases 7 and 8 repeat the same text and widths.
            ' Case 4 differs only in a 44-wide name field, a 15-wide status field and extra blank
            ' lines.
            Case 2, 3
                If Not IsNothing(str) Then
                    Call putpagebreak("")
                End If
                addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)
                addline(" ")
                addline(" ")
                bname = Printft3t
                bname = BoldOn & UnderlineOn & padright(bname, 42) & UnderlineOff & BoldOff

                addline("     I " & bname & " ( name of CAPITALS ), hereby")
                addline("declare that the contents of the above lists and tables are true  and  correct")
                addline("and nothing has been concealed therein.")
                addline(" ")
                addline(" ")
                bname = Printft2t
                bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
                addline("Place : " & bname & Space(10) & "Full signature of the authorised signatory")

                bname = ""
                bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
                bname1 = Printft3t
                bname1 = BoldOn & UnderlineOn & padright(bname1, 36) & UnderlineOff & BoldOff
                addline("Date  : " & bname & Space(10) & "Name   : " & bname1)

                bname = Printft4t
                bname = BoldOn & UnderlineOn & padright(bname, 30) & UnderlineOff & BoldOff
                addline(Space(23) & Space(10) & "Status : " & bname)

            Case 4
                If Not IsNothing(str) Then
                    Call putpagebreak("")
                End If
                addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)
                addline(" ")
                bname = Printft3t
                bname = BoldOn & UnderlineOn & padright(bname, 44) & UnderlineOff & BoldOff

                addline("     I " & bname & " (name of CAPITALS ), hereby")
                addline("declare that the contents of the above lists and  tables are true  and  correct")
                addline("and nothing has been concealed therein.")
                addline(" ")
                addline(" ")


                bname = Printft2t
                bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
                addline("Place : " & bname & Space(10) & "Full signature of the authorised signatory")
                addline(" ")
                bname = ""
                bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
                bname1 = Printft3t
                bname1 = BoldOn & UnderlineOn & padright(bname1, 36) & UnderlineOff & BoldOff
                addline("Date  : " & bname & Space(10) & "Name   : " & bname1)
                addline(" ")
                bname = Printft4t
                bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
                addline(Space(23) & Space(10) & "Status : " & bname)

            ' Unlike the other cases after the first, case 5 never inserts a page break and does
            ' not look at str.
            Case 5

                addline(Space(34) & BoldOn & UnderlineOn & "DECLARATION" & UnderlineOff & BoldOff)
                addline(" ")
                bname = Printft3t
                bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff

                bname1 = Printft4t
                bname1 = BoldOn & UnderlineOn & padright(bname1, 19) & UnderlineOff & BoldOff

                addline("I, " & bname & " (Designation) ," & bname1)
                addline("declare that the information given in this Form and Annexure thereto is  true,")
                addline("complete and conform with my book of accounts, that list of tax  invoices  for")
                addline("the purchases made in this tax period is enclosed as per the Annexure provided")
                addline("with this Form, that conditions specified in section 14 are fully complied  in")
                addline("this case.that the total turnover for which retail invoices are not issued  is")

                ' The retail-invoice turnover figure is taken from the first table of
                ' _assessDataSet at row findrec, then right-aligned in 11 characters. It is bold
                ' but, unlike the other filled fields, not underlined.
                bname = _assessDataSet.Tables(0).Rows(findrec).Item("toretailinvoice")
                bname = BoldOn & bname.PadLeft(11) & BoldOff
                addline("of Rs. " & bname & " During this tax period.")
                addline(" ")
                addline(" ")

                bname = ""
                bname = BoldOn & padright(bname, 15) & BoldOff
                addline("Date : " & bname & Space(27) & "Signature :" & Space(18))
                addline(" ")
                bname = Printft2t
                bname = BoldOn & padright(bname, 15) & BoldOff

                bname1 = Printft4t
                bname1 = BoldOn & padright(bname1, 18) & BoldOff

                addline("Place: " & bname & Space(27) & "Status    :" & bname1)
                addline("-".PadRight(78, "-"))
                addline(" ")
                addline(Space(32) & BoldOn & UnderlineOn & "FOR OFFICE USE" & UnderlineOff & BoldOff)
                addline(" ")
                addline("Return received by         _____________________________ Dated _______________")
                addline(" ")
                addline("C.T.O. Code No.            _____________________________                      ")
                addline(" ")
                addline("Entry no. in office recode _____________________________ Dated _______________")

            ' Case 6 prints a short statement with no heading, and its date and place fields are
            ' 10 wide instead of 15.
            Case 6
                If Not IsNothing(str) Then
                    Call putpagebreak("")
                End If

                addline("The Statement contained in this return in true to the best of my knowledge and ")
                addline("behalf.")
                addline(" ")
                bname = ""
                bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
                bname1 = Printft4t
                bname1 = BoldOn & UnderlineOn & padright(bname1, 20) & UnderlineOff & BoldOff

                addline("Date : " & bname & Space(27) & "Designation : " & bname1)
                addline(" ")
                addline(" ")
                bname = Printft2t
                bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
                addline("Place: " & bname & Space(27) & "Signature   : ")

            Case 7, 8
                If Not IsNothing(str) Then
                    Call putpagebreak("")
                End If
                addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)
                addline(" ")
                bname = Printft3t
                bname = BoldOn & UnderlineOn & padright(bname, 42) & UnderlineOff & BoldOff

                addline("     I " & bname & " ( name of CAPITALS ), hereby")
                addline("declare that the contents of the above lists and tables are true  and  correct")
                addline("and nothing has been concealed therein.")
                addline(" ")
                addline(" ")
                bname = Printft2t
                bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
                addline("Place : " & bname & Space(10) & "Full signature of the authorised signatory")

                bname = ""
                bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
                bname1 = Printft3t
                bname1 = BoldOn & UnderlineOn & padright(bname1, 36) & UnderlineOff & BoldOff
                addline("Date  : " & bname & Space(10) & "Name   : " & bname1)

                bname = Printft4t
                bname = BoldOn & UnderlineOn & padright(bname, 30) & UnderlineOff & BoldOff
                addline(Space(23) & Space(10) & "Status : " & bname)
        End Select

    End Sub
#End Region

#Region "Function For GetHeader Val"

    ''' <summary>
    ''' GetHeaderVal reads StupDet.Mdb in the application's DATA folder as plain text lines and
    ''' treats LnInd as a zero-based line index. It handles indexes 11, 12 and 14. A missing file, a
    ''' file too short for the index, a blank line or any other index returns an empty string. The
    ''' return type is not declared, so callers receive an Object.
    ''' </summary>
    Public Function GetHeaderVal(ByVal LnInd As Integer, ByVal Con As OleDbConnection)

        Dim checked As Boolean = My.Computer.FileSystem.FileExists(My.Application.Info.DirectoryPath & "\DATA\StupDet.Mdb")
        If checked = True Then
            Dim strarr() As String
            strarr = System.IO.File.ReadAllLines(My.Application.Info.DirectoryPath & "\DATA\StupDet.Mdb")

            ' This guard checks that the index exists before the line is read. For example, a
            ' 12-line file has indexes 0 to 11, so index 11 passes and index 12 falls through to
            ' the empty result.
            If strarr.Length - 1 >= LnInd Then
                Select Case LnInd
                    Case 11
                        If Not strarr(LnInd).Trim = "" Then
                            ' Only trailing spaces are removed, so leading indentation in the
                            ' setup line is kept in the header.
                            Return RTrim(strarr(LnInd).ToString)
                        End If

                    Case 12
                        ' The line must read exactly YES; any other text gives the empty result.
                        If strarr(LnInd) = "YES" Then
                            Dim businessName As String
                            Dim TinNo As String

                            businessName = GetValue(Con, "Select BName from assesses_master")
                            TinNo = GetValue(Con, "Select TinNo from assesses_master")

                            Dim Fnl As String
                            ' The business name is padded to 50 columns and the TIN text is
                            ' aligned in 28, which gives a 78-column header line, the same width
                            ' as the dashed rules used in the declarations.
                            Fnl = padright(businessName, 50) & padleft("TIN : " & TinNo, 28)
                            Return Fnl.ToString
                        End If

                    Case 14
                        If Not strarr(LnInd).Trim = "" Then
                            Return RTrim(strarr(LnInd).ToString)
                        End If

                End Select
            End If

        End If
        Return ""

    End Function

#End Region

#Region "Audit Points"

    ''' <summary>
    ''' AuditPointAnnx lists the AdtPntDet rows in groups of equal MastId. Sorting by MastId keeps
    ''' each group's rows together, so a group change can be detected by comparing each row with the
    ''' previous one. Each group gets a heading from AdtDet.Pnt, a pair of column captions and a
    ''' total line. Any failure in setup or reading is caught silently, and the listing stops at
    ''' that point.
    ''' </summary>
    Public Sub AuditPointAnnx()

        Try
            Dim CmdPntDet As OleDbCommand = New OleDbCommand("Select * from AdtPntDet Order By MastId,TabId", _connection)
            Dim AdtPnt As OleDbDataReader = CmdPntDet.ExecuteReader

            Dim allLines() As String

            Dim cnAdtPnt = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\Setup.mdb")
            cnAdtPnt.Open()

            Dim MstID As Integer = 0
            Dim TabID As Integer = 0

            Dim AmtOne As Double = 0.0
            Dim AmtTwo As Double = 0.0

            ' Each line of AdtDet.Pnt holds a group id in its first 7 characters, followed by the
            ' heading text.
            allLines = System.IO.File.ReadAllLines(StrDataDir & "\eSupport\AdtDet.Pnt")

            While AdtPnt.Read
                ' Both variables are still zero only before any row has set them. On the first row
                ' this prints the section title once.
                If MstID = 0 And TabID = 0 Then
                    addline(UnderlineOn & BoldOn & "Other Specify Details" & BoldOff & UnderlineOff)

                End If
                ' A failing row is caught here and skipped, and the loop moves on to the next row.
                Try
                    ' TabID is reused to hold the current row's MastId, not its TabId column.
                    ' Comparing it with MstID is what detects the start of a new group.
                    TabID = Val(AdtPnt.Item("MastId").ToString)

                    If MstID <> TabID Then
                        MstID = Val(AdtPnt.Item("MastId").ToString)

                        ' The previous group's totals are flushed before the new heading. A group
                        ' whose amounts add up to zero or less gets no total lines.
                        If AmtOne > 0.0 Or AmtTwo > 0.0 Then

                            addline(padright(" ", 40) & Space(5) & "-".PadRight(22, "-"))
                            addline(padright(" ", 40) & Space(5) & UnderlineOn & BoldOn & padleft(AmtOne, 11) & padleft(AmtTwo, 11) & BoldOff & UnderlineOff)
                        End If

                        AmtOne = 0.0
                        AmtTwo = 0.0
                        addline(" ")

                        Dim ctr As Integer = -1
                        bname = ""
                        ' This is a linear search for the first line whose id field equals MstID.
                        ' For example, "     58Heading" gives Val 58 and heading "Heading". If no
                        ' line matches, bname stays empty, so the heading is skipped but the
                        ' group's rows are still printed.
                        For ctr = 0 To allLines.Length - 1
                            If Val(Mid(allLines(ctr), 1, 7).Trim) = MstID Then
                                bname = allLines(ctr).Substring(7)
                                Exit For
                            End If
                        Next
                        If Not bname.Trim = "" Then
                            ' The MastId chooses the captions for the two amount columns. Any id
                            ' not listed here gets the captions Value1 and Value2.
                            Select Case MstID
                                Case 58
                                    bname1 = padleft("Opening", 11) & padleft("Closing", 11)
                                Case 74, 84, 138, 148, 156
                                    bname1 = padleft("Value", 11) & padleft("Debit", 11)
                                Case 103, 115, 169, 181
                                    bname1 = padleft("Value", 11) & padleft("Credit", 11)
                                Case 242, 255
                                    bname1 = padleft("Tax", 11) & padleft("Add. Tax", 11)
                                Case 275, 284
                                    bname1 = padleft("Payable", 11) & padleft("Paid", 11)
                                Case Else
                                    bname1 = padleft("Value1", 11) & padleft("Value2", 11)

                            End Select
                            addline(BoldOn & padright(bname, 40) & Space(5) & bname1 & BoldOff)
                            addline(Space(5) & "-".PadRight(62, "-"))
                        End If
                    End If
                    ' Each row is printed as a 40-wide description and two 11-wide amounts. The
                    ' amounts are also added to the running totals with Val, so text that is not a
                    ' number adds zero.
                    bname = padright(AdtPnt.Item("PntDesc").ToString, 40)
                    bname1 = padleft(AdtPnt.Item("PntAmt1").ToString, 11)
                    bname2 = padleft(AdtPnt.Item("PntAmt2").ToString, 11)
                    AmtOne += Val(AdtPnt.Item("PntAmt1").ToString)
                    AmtTwo += Val(AdtPnt.Item("PntAmt2").ToString)
                    addline(Space(5) & bname & bname1 & bname2)
                Catch
                End Try
            End While
            ' The last group's totals are printed after the loop, because inside the loop totals
            ' are flushed only when the next group starts.
            If AmtOne > 0.0 Or AmtTwo > 0.0 Then
                addline(padright(" ", 40) & Space(5) & "-".PadRight(22, "-"))
                addline(padright(" ", 40) & Space(5) & UnderlineOn & BoldOn & padleft(AmtOne, 11) & padleft(AmtTwo, 11) & BoldOff & UnderlineOff)
            End If
            CmdPntDet.Dispose()
            AdtPnt.Close()

            cnAdtPnt.Close()

        Catch
        End Try
    End Sub
#End Region


#Region "CST Challan"

    ''' <summary>
    ''' ChalArr must have at least 13 elements, at indexes 0 to 12, and each one is replaced by a
    ''' new ArrayList. Each challan is added to its period's list as a six-element Object array. The
    ''' fields are, in order: challan number, challan date, amount, bank name, submission date and
    ''' branch name.
    ''' </summary>
    Public Sub FillCSTChlArr(ByRef ChalArr() As ArrayList, Optional ByVal FromDate As String = "")

        'Array Fields To Be Filled
        '"CHLNO""CHLDATE""CHLAMT""BNKNAME""SUBDATE""BRCHNAME"
        'All Data Is Stored In 13 ArrayList Objects
        Dim Arr As ArrayList
        ' _rowIndex is a class field used here as the loop counter, and it is left at 13 when the
        ' loop ends.
        _rowIndex = 0
        Do
            Arr = New ArrayList
            ChalArr(_rowIndex) = Arr
            _rowIndex = _rowIndex + 1
        Loop Until _rowIndex > 12

        Dim CmdChln As OleDbCommand
        Dim chln As OleDbDataReader

        Dim Cnt As Integer
        Dim data() As Object

        Try
            CmdChln = New OleDbCommand("Select * from CSTChallan Order By CHLDATE", _connection)

            If Not FromDate.Trim = "" Then
                ' OleDb binds the ? placeholders by position, so the parameter name given here has
                ' no effect.
                CmdChln = New OleDbCommand("Select * from CSTChallan where FROMDATE = ? Order By CHLDATE", _connection)
                CmdChln.Parameters.AddWithValue("?", FromDate)
            End If

            chln = CmdChln.ExecuteReader
            Do While chln.Read

                Try
                    'Monthwise Filtering
                    If Not chln.Item("FROMDATE").ToString.Trim = "" Then
                        ' FROMDATE is read as dd/MM/yyyy text, and characters 4 and 5 give the
                        ' month. For example, "15/04/..." gives 4, so the row goes into
                        ' ChalArr(3).
                        Cnt = Val(Mid(chln.Item("FROMDATE").ToString, 4, 2))

                        'Last Time Period 31 March, Populate 13th Array Last
                        If chln.Item("FROMDATE").ToString = "31/03/" & FinancialYear + 1 Then
                            Cnt = 13
                        End If

                        ' If the month text is not numeric, Val gives 0, which is outside 1 to 13,
                        ' so the row is dropped.
                        If Cnt > 0 And Cnt <= 13 Then
                            data = New Object(5) {}
                            data(0) = chln.Item("CHLNO").ToString
                            data(1) = " "
                            If Not chln.Item("CHLDATE").ToString = "" Then
                                ' Dates in or before the year 1900 are treated as unset and stay a
                                ' single space.
                                If Year(chln.Item("CHLDATE")) > 1900 Then
                                    data(1) = Format(chln.Item("CHLDATE"), "dd/MM/yyyy")
                                End If
                            End If

                            ' Val turns a blank or non-numeric amount into 0, so the amount field
                            ' always holds a number.
                            data(2) = Val(chln.Item("CHLAMT").ToString)
                            data(3) = chln.Item("BNKNAME").ToString
                            data(4) = " "

                            If Not chln.Item("SUBDATE").ToString = "" Then
                                If Year(chln.Item("SUBDATE")) > 1900 Then
                                    data(4) = Format(chln.Item("SUBDATE"), "dd/MM/yyyy")
                                End If

                            End If

                            data(5) = chln.Item("BRCHNAME").ToString
                            ' Cnt runs from 1 to 13, so subtracting 1 maps it to array indexes 0
                            ' to 12.
                            ChalArr(Cnt - 1).Add(data)
                        End If
                    End If
                Catch
                End Try
            Loop
            CmdChln.Dispose()
            chln.Close()

        Catch
        End Try


    End Sub

#End Region

End Class
