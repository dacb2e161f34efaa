' Builds printable text for two Gujarat VAT works-contract forms by appending formatted lines
' through addline, with bold, underline and condensed codes wrapped around the text. report702
' reads the WrkCont row for one TabId from the financial-year Assesses.mdb and prints a single
' statement. report703 reads every TDSCERT row marked IsSelect=1 for the current DealerID and
' prints one certificate per row, with page breaks between them. Both first reset PSLines, count
' and countline, call Initialize, and then send the header lines in str and PSTop through
' addtoplines before any form text. Both use On Error Resume Next, so a failing statement is
' skipped and the form still prints with whatever fields were already filled.
Imports System.Data.OleDb
Imports System.Windows.Forms
Imports VB = Microsoft.VisualBasic

Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Prints FORM 702 for the works contract whose TabId matches, using at most the first matching
    ''' row.
    ''' </summary>
    Public Sub report702(ByVal TabId As Integer)
        ' Errors are ignored line by line. A missing database, column or unparsable date leaves
        ' the affected field blank instead of stopping the printout.
        On Error Resume Next
        ' Resets the shared counters and calls Initialize, so each call starts a fresh printout.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()

        Dim cone As New OleDbConnection
        Dim cmd As New OleDbCommand
        Dim oRsMid As New OleDbDataAdapter
        Dim dmid As New DataSet
        Dim bsmid As BindingSource
        bsmid = New BindingSource

        ' Opens a dealer-specific master database. The form data itself is read only through cn
        ' below.
        cone = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb")
        cone.Open()

        Dim cn As OleDbConnection
        cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\Assesses.mdb")
        cn.Open()

        cmd = New OleDbCommand
        cmd.Connection = cn
        ' Builds the filter from the integer TabId. An unmatched TabId yields an empty table, and
        ' the form prints with blank fields.
        cmd.CommandText = "select * from WrkCont where TabId = " & TabId
        cmd.ExecuteNonQuery()

        oRsMid.SelectCommand = cmd
        oRsMid.Fill(dmid, "WrkCont")

        bsmid.DataSource = dmid
        bsmid.DataMember = "WrkCont"

        ' Header lines from str and PSTop go in before the form title.
        addtoplines(PSTop, str, PSLines, pstopm)

        MainRepHead("FORM 702", True)
        addline(padcentre("[See sub-rule (2) of rule 65]", 78))
        addline(" ")
        addline(BoldOn & padcentre("Statement under clause (c) of sub-section (3) of section 57B of", 78) & BoldOff)
        addline(BoldOn & padcentre("the Gujarat Value Added Tax Act,2003.", 78) & BoldOff)
        addline(" ")

        ' Fifteen slots hold fields 1 to 10 as text. They start as "" so the blank form still
        ' prints when no row is found.
        Dim ar(14) As String
        ar(0) = ""
        ar(1) = ""
        ar(2) = ""
        ar(3) = ""
        ar(4) = ""
        ar(5) = ""
        ar(6) = ""
        ar(7) = ""
        ar(8) = ""
        ar(9) = ""
        ar(10) = ""
        ar(11) = ""
        ar(12) = ""
        ar(13) = ""
        ar(14) = ""


        ' Reads only row 0, even if several rows share the TabId.
        If bsmid.Count > 0 Then
            ar(0) = dmid.Tables(0).Rows(0).Item("NAME").ToString
            ar(1) = dmid.Tables(0).Rows(0).Item("ADD1").ToString
            ar(2) = dmid.Tables(0).Rows(0).Item("ADD2").ToString
            ar(3) = dmid.Tables(0).Rows(0).Item("ADD3").ToString
            ar(4) = dmid.Tables(0).Rows(0).Item("CITY").ToString
            ar(5) = dmid.Tables(0).Rows(0).Item("REGNO").ToString
            ' A date is shown only when it is non-empty and its year is after 1900. A zero or
            ' default date such as 30/12/1899 gives year 1899 and stays blank rather than printing
            ' a meaningless date.
            If dmid.Tables(0).Rows(0).Item("CONTDATE").ToString <> "" Then
                If VB.Year(CDate(dmid.Tables(0).Rows(0).Item("CONTDATE"))) > 1900 Then
                    ar(6) = VB.Format(dmid.Tables(0).Rows(0).Item("CONTDATE"), "dd/MM/yyyy")
                End If
            End If
            ar(7) = dmid.Tables(0).Rows(0).Item("CONTAMT").ToString
            ar(8) = dmid.Tables(0).Rows(0).Item("BILLNO").ToString
            If dmid.Tables(0).Rows(0).Item("BILLDATE").ToString <> "" Then
                If VB.Year(CDate(dmid.Tables(0).Rows(0).Item("BILLDATE"))) > 1900 Then
                    ar(9) = VB.Format(dmid.Tables(0).Rows(0).Item("BILLDATE"), "dd/MM/yyyy")
                End If
            End If
            ar(10) = dmid.Tables(0).Rows(0).Item("BILLAMT").ToString
            ar(11) = dmid.Tables(0).Rows(0).Item("SALEVAL").ToString
            ar(12) = dmid.Tables(0).Rows(0).Item("LABRVAL").ToString
            ar(13) = dmid.Tables(0).Rows(0).Item("PAIDVAL").ToString
            ar(14) = dmid.Tables(0).Rows(0).Item("NETSALES").ToString

        End If


        ' Field widths passed to padright and padleft keep the values inside the 78-column layout
        ' used by padcentre and the separator lines.
        addline("1. Name of the Contractor : " & UnderlineOn & BoldOn & padright(ar(0), 50) & BoldOff & UnderlineOff)
        addline("   /Sub-contractor")
        addline("2. Address of the         : " & UnderlineOn & padright(ar(1), 50) & UnderlineOff)
        addline("   Contractor/              " & UnderlineOn & padright(ar(2), 50) & UnderlineOff)
        addline("   Sub-contractor           " & UnderlineOn & padright(ar(3), 50) & UnderlineOff)
        addline("                            " & UnderlineOn & padright(ar(4), 30) & UnderlineOff)
        addline(" ")
        addline("3. R.C.No. of the         : " & UnderlineOn & padright(ar(5), 20) & UnderlineOff)
        addline("   contractor/Sub-contractor")
        addline(" ")
        addline("4. Date of works contract : " & padright(ar(6), 10))
        addline(" ")
        addline("5. Total value of works contract (in Rs.)                       : " & padleft(ar(7), 12))
        addline(" ")
        addline("6. Details of amount payable by the person/Contractor")
        addline("   Bill No. : " & UnderlineOn & padright(ar(8), 20) & UnderlineOff & " Dated " & UnderlineOn & padright(ar(9), 10) & UnderlineOff)
        addline("   Amount in Rupees                                             : " & padleft(ar(10), 12))
        addline(" ")
        addline("7. Less : Price of goods sold in the course of inter-state      : " & padleft(ar(11), 12))
        addline("   trade or commerce for the execution of the works contract.")
        addline(" ")
        ' Item 8 is worked out here, not read from the table. Val turns the text into numbers and
        ' treats empty as 0. For example, BILLAMT "50000" and SALEVAL "12000" print 38000. With
        ' both blank it prints 0.
        addline("8. Net amount for the purpose of calculation of                 : " & padleft(Val(ar(10)) - Val(ar(11)), 12))
        addline("   specified sale price (6 - 7)")
        addline(" ")
        addline("9. Deduction from the amount shown in item 8 -")
        addline("   a.Labour charges involved in the amount referred to in item 8: " & padleft(ar(12), 12))
        addline("      referred to in item 8")
        addline("   b.Price paid or payable of the goods purchased in the cource : " & padleft(ar(13), 12))
        addline("     " & CondenceOn & "of inter-state trade or commerce or in the course of import for the use in the execution of works contract" & CondenceOff)
        addline(" ")
        ' Unlike item 8, item 10 is printed straight from NETSALES and is not worked out from
        ' items 8 and 9.
        addline("10.Specified sale price on which,tax under sub-section(3) of    : " & BoldOn & padleft(ar(14), 12) & BoldOff)
        addline("   section 57B is to be calculated (8 - 9)")

        addline(" ")

        addline(" ")
        addline(" ")
        addline("-".PadRight(78, "-"c))

        addline(BoldOn & padcentre("DECLARATION", 78) & BoldOff)
        addline(" ")
        ' The declaration uses the Printft fields and bname rather than the contractor row. The
        ' same Place, Date and Status layout is reused in report703.
        addline("I, " & UnderlineOn & padright(Printft3t, 72) & UnderlineOff & " of")
        addline("M/s. " & UnderlineOn & padright(bname, 53) & UnderlineOff & " hereby declare that")
        addline("particulars given above are based on the books of accounts maintained  in  the")
        addline("course of my business.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline("Place " & UnderlineOn & padright(Printft2t, 18) & UnderlineOff & "         Signature ___________________________________")
        addline("Date  " & UnderlineOn & padright(Printft1t, 18) & UnderlineOff & "         Status    " & UnderlineOn & padright(Printft4t, 35) & UnderlineOff)

        ' Releases the command, adapter, data set and binding source, then closes both
        ' connections.
        cmd.Dispose()

        oRsMid.Dispose()

        dmid.Dispose()


        bsmid.Dispose()


        cone.Close()
        cn.Close()


    End Sub
    ''' <summary>
    ''' Prints FORM 703 certificates, one per selected TDSCERT row of the current dealer. CopyFlg
    ''' picks the label: 1 prints "(Original)" and 2 prints "(Duplicate)". Any other value keeps the
    ''' "?copyflg?" placeholder, and 3 also triggers the copy pass at the end of each certificate.
    ''' </summary>
    Public Sub report703(ByVal TabId As Integer, ByVal CopyFlg As Integer)
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        Dim strs As String
        ' The placeholder must match the text searched for in the CopyFlg = 3 pass below, or no
        ' label would be replaced.
        strs = "?copyflg?"
        If CopyFlg = 1 Then
            strs = "(Original)"
        Else
            If CopyFlg = 2 Then
                strs = "(Duplicate)"
            End If
        End If


        Dim ar(25) As String
        Dim dr As OleDbDataReader
        Dim fp1 As Boolean

        Dim cno As New OleDbConnection
        cno = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\Assesses.mdb")
        cno.Open()
        ' The OleDb provider binds "?" by position, so the "@AssId" name is ignored. The single
        ' parameter fills the only "?".
        cmd = New OleDbCommand("Select * from TDSCERT where IsSelect=1 AND AssId = ?", cno)
        cmd.Parameters.AddWithValue("@AssId", DealerID)
        dr = cmd.ExecuteReader


        ' fp1 is false only before the first row, so a page break comes before every certificate
        ' except the first.
        fp1 = False
        While dr.Read
            If fp1 = True Then
                putpagebreak("")
            End If
            Dim j As Integer
            ' Clears all 26 slots for each row so that values from the previous certificate do not
            ' carry over. This matters for dates, which are assigned only when valid.
            For j = 0 To 25
                ar(j) = ""
            Next
            ar(0) = dr("DNAME").ToString
            ar(1) = dr("DADD1").ToString
            ar(2) = dr("DADD2").ToString
            ar(3) = dr("DADD3").ToString
            ar(4) = dr("DCITY").ToString
            ar(5) = dr("DREGNO").ToString
            ar(6) = dr("CNAME").ToString
            ar(7) = dr("CADD1").ToString
            ar(8) = dr("CADD2").ToString
            ar(9) = dr("CADD3").ToString
            ar(10) = dr("CCITY").ToString
            ar(11) = dr("CREGNO").ToString
            ' Pads and then cuts to exactly 30 characters, so a long agreement number cannot push
            ' the "Dated" column out of place.
            ar(12) = Mid(dr("AGRNO").ToString.PadRight(30), 1, 30)
            If dr("AGRDATE").ToString <> "" Then
                If VB.Year(CDate(dr("AGRDATE"))) > 1900 Then
                    ar(13) = VB.Format(dr("AGRDATE"), "dd/MM/yyyy")
                End If
            End If
            ' Val turns the stored amount into a number, so a blank or non-numeric value prints as
            ' 0.
            ar(14) = Val(dr("AGRAMT").ToString)
            ar(15) = Val(dr("PAIDAMT").ToString)
            ar(16) = Val(dr("DEDAMT").ToString)
            ar(17) = Val(dr("TRSAMT").ToString)
            ar(18) = Mid(dr("CHLNO").ToString.PadRight(30), 1, 30)
            If dr("CHLDATE").ToString <> "" Then
                If VB.Year(CDate(dr("CHLDATE"))) > 1900 Then
                    ar(19) = VB.Format(dr("CHLDATE"), "dd/MM/yyyy")
                End If
            End If
            ar(20) = dr("TAN").ToString
            If dr("PAIDDATE").ToString <> "" Then
                If VB.Year(CDate(dr("PAIDDATE"))) > 1900 Then
                    ar(21) = VB.Format(dr("PAIDDATE"), "dd/MM/yyyy")
                End If
            End If

            ' Header lines are added for each certificate, not once per report.
            addtoplines(PSTop, str, PSLines, pstopm)
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")
            ' Column 31 roughly centres the double-width title, and the copy label in strs is
            ' appended to its right.
            addline(Space(31) & BoldOn & DoubleWidthOn & UnderlineOn & "FORM 703" & UnderlineOff & DoubleWidthOff & BoldOff & Space(18) & strs)
            addline(padcentre("[See sub-rule (3) of rule 65]", 78))
            addline(" ")
            addline(BoldOn & padcentre("Certificate under sub-section (8) in respect of deduction of source under", 78) & BoldOff)
            addline(BoldOn & padcentre("sub-section (3) of section 57B of the Gujarat Value Added Tax Act,2003.", 78) & BoldOff)
            addline(" ")
            addline("Tax Deduction Account No. : " & BoldOn & ar(20) & BoldOff & "         Certi. # : " & BoldOn & UnderlineOn & padright(ar(5), 20) & UnderlineOff & BoldOff)
            addline(" ")

            addline("1. Name of the person     : " & UnderlineOn & BoldOn & padright(ar(0), 50) & BoldOff & UnderlineOff)
            addline("   deducting the amount")
            addline("2. Address                : " & UnderlineOn & padright(ar(1), 50) & UnderlineOff)
            addline("                          : " & UnderlineOn & padright(ar(2), 50) & UnderlineOff)
            addline("                          : " & UnderlineOn & padright(ar(3), 50) & UnderlineOff)
            ' The fourth address line is printed only when the city is non-blank, so that
            ' certificate is one line shorter.
            If ar(4).Trim <> "" Then
                addline("                          : " & UnderlineOn & padright(ar(4), 50) & UnderlineOff)
            End If
            addline(" ")
            addline("3. Name of the contractor/: " & UnderlineOn & BoldOn & padright(ar(6), 50) & BoldOff & UnderlineOff)
            addline("   sub-contractor")
            addline("4. Address                : " & UnderlineOn & padright(ar(7), 50) & UnderlineOff)
            addline("                          : " & UnderlineOn & padright(ar(8), 50) & UnderlineOff)
            addline("                          : " & UnderlineOn & padright(ar(9), 50) & UnderlineOff)
            If ar(10).Trim <> "" Then
                addline("                          : " & UnderlineOn & padright(ar(10), 50) & UnderlineOff)
            End If
            addline(" ")
            addline("5. Registration No.       : " & ar(11))
            addline(" ")
            addline("6. Name and Date of       : " & UnderlineOn & padright(ar(12), 30) & UnderlineOff & " Dated " & UnderlineOn & padright(ar(13), 10) & UnderlineOff)
            addline("   agreement of works contract")
            addline("7. Total value of the works contract           Rs.   : " & padleft(ar(14), 11))
            addline(" ")
            addline("8. Amount paid to the contractor/subcontractor Rs.   : " & padleft(ar(15), 11))
            addline("                                           on Date   : " & ar(21))
            addline(" ")
            addline("9. Amount deducted                             Rs.   : " & padleft(ar(16), 11))
            addline(" ")
            addline("10.Amount Paid into the treasury               Rs.   : " & padleft(ar(17), 11))
            addline(" ")
            addline("11.Challan No. : " & UnderlineOn & padright(ar(18), 30) & UnderlineOff & " Date " & UnderlineOn & padright(ar(19), 10) & UnderlineOff)

            addline(" ")
            addline("-".PadRight(78, "-"c))

            addline(" ")
            addline(" ")
            addline("I, solemnly declare that above statement are true to the best of my  knowledge")
            addline("and belief.")
            addline(" ")
            addline(" ")
            addline(" ")
            addline(" ")

            addline("Place " & UnderlineOn & padright(Printft2t, 18) & UnderlineOff & "         Signature ___________________________________")
            addline("Date  " & UnderlineOn & padright(Printft1t, 18) & UnderlineOff & "         Status    " & UnderlineOn & padright(Printft4t, 35) & UnderlineOff)
            ' The signatory's name is added in brackets under the signature only when Printft3t is
            ' set and differs from the deducting person's name.
            If Printft3t.Trim <> ar(0).Trim And Printft3t.Trim <> "" Then
                addline("      " & Space(18) & "                  " & "(" & padright(Printft3t, 35).Trim & ")")
            End If

            addline(" ")
            addline(" ")
            addline("-".PadRight(78, "-"c))


            fp1 = True
            ' For CopyFlg 3, a page break is inserted and then the lines now in str are added
            ' again as a second copy. Lines containing a form feed (Chr(12)) are skipped. In the
            ' appended copy the placeholder becomes "(Duplicate)", while the matching line in str
            ' is rewritten to "(Original)". This gives an original and a duplicate from one pass.
            If CopyFlg = 3 Then
                ' Checks that str exists before the loop reads its Length.
                If Not IsNothing(str) Then
                    putpagebreak("")
                    For _rowIndex = 0 To str.Length - 1
                        If str(_rowIndex).ToString.IndexOf(Chr(12)) = -1 Then
                            If Not str(_rowIndex).ToString.IndexOf("?copyflg?") = -1 Then
                                addline(str(_rowIndex).ToString.Replace("?copyflg?", "(Duplicate)"))
                                str(_rowIndex) = str(_rowIndex).ToString.Replace("?copyflg?", "(Original)")
                            Else
                                addline(str(_rowIndex).ToString)
                            End If

                        End If
                    Next
                End If
            End If


        End While


        ' Disposes the command, then closes the reader and finally the connection, after the last
        ' row has been printed.
        cmd.Dispose()

        dr.Close()


        cno.Close()

    End Sub

End Class
