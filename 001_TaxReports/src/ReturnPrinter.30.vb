' Prints two tax-deduction forms as plain text lines: FORM 704, a declaration listing deduction
' certificates and their payment challans, and FORM 705, a two-part register of certificates and
' challans. Each report resets the shared page counters, opens the dealer's Assesses_master.mdb
' for the current financial year into the shared _connection, and builds its output through
' addline. Both pick the reporting period in the same way, from Challan1Index or Challan2Index,
' and use it to filter TDSCONTDET by CERTDATE. With On Error Resume Next in force, a statement
' that fails is skipped and the next one runs, so a report can finish with rows or sections left
' empty.
Imports System.Data.OleDb
Partial Public Class ReturnPrinter
    Public Sub report704()
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        ' The database path is made from StrDataDir, FinancialYear and DealerID, so each dealer
        ' and year has its own file.
        _connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\" & "Assesses_master.mdb")
        _connection.Open()
        cmd = New OleDbCommand("Select * from Assesses_master", _connection)
        Dim dr3 As OleDbDataReader
        dr3 = cmd.ExecuteReader()
        ' Only the first Assesses_master row is read, and it supplies the header details that are
        ' printed on the form.
        dr3.Read()
        ' Each slot starts as a single space, so when no master row exists the later Trim checks
        ' skip the extra address lines and the padded fields print blank.
        Dim harr(10) As String
        For _rowIndex = 0 To harr.Length - 1
            harr(_rowIndex) = " "
        Next
        If dr3.HasRows Then
            harr(0) = dr3("bname").ToString.Trim
            harr(1) = dr3("rbfno").ToString.Trim
            ' The comma is added only when both parts are non-empty, so rbfno "12" with building
            ' "Tower" gives "12,Tower", while an empty rbfno gives just "Tower".
            harr(1) += IIf(harr(1).Trim <> "" And dr3("building").ToString.Trim <> "", ",", "") & dr3("building").ToString.Trim
            harr(2) = dr3("rsl").ToString.Trim
            harr(2) += IIf(harr(2).Trim <> "" And dr3("alw").ToString.Trim <> "", ",", "") & dr3("alw").ToString.Trim
            harr(3) = dr3("city").ToString.Trim
            ' City and pincode are joined with a hyphen instead of a comma; the same
            ' both-non-empty rule applies.
            harr(3) += IIf(harr(3).Trim <> "" And dr3("pincode").ToString.Trim <> "", "-", "") & dr3("pincode").ToString.Trim
            harr(4) = dr3("TAN").ToString.Trim
        End If
        cmd.Dispose()
        dr3.Close()
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 704", True)
        addline(padcentre("[See sub-rule (4) of rule 65]", 78))
        addline(" ")
        addline(BoldOn & padcentre("Declaration under section 57A and 57B by any person responsible for paying", 78) & BoldOff)
        addline(BoldOn & padcentre("specified sale price to a contractor for carrying out any works in pursuance", 78) & BoldOff)
        addline(BoldOn & padcentre("of a specified works contract, and deducting tax on specified sales.", 78) & BoldOff)
        addline(" ")
        ' A result of 0 means no period was chosen, and the certificate query below then returns
        ' every row with no date filter.
        _periodMonth = 0
        If PrintfC1t <> "" Then
            ' Challan1Index values up to 8 are shifted up by 4 (0 gives 4, 8 gives 12), and higher
            ' values wrap down by 8 (9 gives 1, 11 gives 3).
            If Challan1Index <= 8 Then
                _periodMonth = Challan1Index + 4
            Else
                _periodMonth = Challan1Index - 8
            End If
        End If
        ' This is checked after the Challan1 branch, so when both texts are set, Challan2Index +
        ' 21 wins (for example 0 gives 21).
        If PrintfC2t <> "" Then
            _periodMonth = Challan2Index + 21
        End If
        marr = CType(retperiod(_periodMonth), String())
        ' Mid takes characters 4–5, then 1–2, then 7–10, which swaps the first two fields:
        ' "AB/CD/EFGH" becomes "CD/AB/EFGH". These reordered strings feed the date parameters
        ' below, while marr itself is what gets printed.
        bdate1 = Mid(marr(0), 4, 2) & "/" & Mid(marr(0), 1, 2) & "/" & Mid(marr(0), 7, 4)
        bdate2 = Mid(marr(1), 4, 2) & "/" & Mid(marr(1), 1, 2) & "/" & Mid(marr(1), 7, 4)
        addline("Tax Deduction Account No. : " & UnderlineOn & padright(harr(4), 15) & UnderlineOff)
        addline(" ")
        addline("Period of declaration from: " & UnderlineOn & padright(marr(0), 10) & UnderlineOff & " To " & UnderlineOn & padright(marr(1), 10) & UnderlineOff)
        addline("1. Name    : " & BoldOn & UnderlineOn & padright(harr(0), 50) & UnderlineOff & BoldOff)
        addline("2. Address : " & UnderlineOn & padright(harr(1), 50) & UnderlineOff)
        If harr(2).Trim <> "" Then
            addline("           : " & UnderlineOn & padright(harr(2), 50) & UnderlineOff)
        End If
        If harr(3).Trim <> "" Then
            addline("           : " & UnderlineOn & padright(harr(3), 50) & UnderlineOff)
        End If
        addline("3. ")
        addline(CondenceOn & "-".PadRight(130, "-") & CondenceOff)
        addline(CondenceOn & "Sr.  TDS Certificate  Date       Details of Contract      Name of the               Registration No.  Specified Sales       Amount" & CondenceOff)
        addline(CondenceOn & "No.  (Form-703)No.                                        Contractor                (TIN)                  Price paid       of TDS" & CondenceOff)
        addline(CondenceOn & "-".PadRight(130, "-") & CondenceOff)
        If _periodMonth = 0 Then
            cmd = New OleDbCommand("Select * from TDSCONTDET", _connection)
        Else
            ' OleDb binds "?" placeholders by position, not by name, so the From parameter must be
            ' added before the To parameter.
            cmd = New OleDbCommand("Select * from TDSCONTDET where CERTDATE >= ? and CERTDATE <= ?", _connection)
            cmd.Parameters.Add("@FromDate", OleDbType.Date).Value = bdate1
            cmd.Parameters.Add("@ToDate", OleDbType.Date).Value = bdate2
        End If
        dr3 = cmd.ExecuteReader()
        Dim cntr As Integer = 0
        Dim challanLines() As String
        Dim cmd1 As OleDbCommand, dr4 As OleDbDataReader
        While dr3.Read()
            cntr += 1
            ' The printed row is 130 characters wide (5+16+1+10+1+24+1+25+1+17+1+15+13), which
            ' matches the dashed rule above it.
            bname = padright(cntr.ToString & ".", 5)
            bname += padright(dr3("TDSCERTNO").ToString, 16) & Space(1)
            bname1 = " "
            If dr3("CERTDATE").ToString.Trim <> "" Then
                ' A certificate date in or before 1900 is printed blank instead of being
                ' formatted.
                If Year(dr3("CERTDATE")) > 1900 Then
                    bname1 = Format(dr3("CERTDATE"), "dd/MM/yyyy")
                End If
            End If
            bname += padright(bname1, 10) & Space(1)
            bname += padright(dr3("CONTDET").ToString, 24) & Space(1)
            bname += padright(dr3("CONTRNAME").ToString, 25) & Space(1)
            bname += padright(dr3("CONTRTIN").ToString, 17) & Space(1)
            bname += padleft(dr3("SALEAMT").ToString, 15)
            bname += padleft(dr3("TDSAMT").ToString, 13)
            addline(CondenceOn & bname & CondenceOff)
            ' Challans are linked to their certificate when MASTID equals the certificate's TABID.
            ' They are not printed here; they are collected for section 4.
            cmd1 = New OleDbCommand("Select * from TDSCONTCHLN where MASTID = ?", _connection)
            cmd1.Parameters.AddWithValue("@MastId", dr3("TABID"))
            dr4 = cmd1.ExecuteReader()
            While dr4.Read()
                bname = ""
                bname = padright(dr4("CHLNO").ToString, 15) & Space(1)
                bname1 = " "
                If dr4("CHLDATE").ToString.Trim <> "" Then
                    If Year(dr4("CHLDATE")) > 1900 Then
                        bname1 = Format(dr4("CHLDATE"), "dd/MM/yyyy")
                    End If
                End If
                ' Challan line width is 15+1+10+2+38+12 = 78, matching the 78-dash rule of section
                ' 4.
                bname += padright(bname1, 10) & Space(2)
                bname += padright(dr4("BANKNAME").ToString, 38)
                bname += padleft(dr4("CHLAMT").ToString, 12)
                ' The array grows by one slot for each challan. The first challan allocates slot
                ' 0, and later ones ReDim to the current Length and fill the new last slot, so
                ' challans of all certificates stay in reading order.
                If Not IsNothing(challanLines) Then
                    ReDim Preserve challanLines(challanLines.Length)
                    challanLines(challanLines.Length - 1) = bname
                Else
                    ReDim Preserve challanLines(0)
                    challanLines(0) = bname
                End If
            End While
            cmd1.Dispose()
            dr4.Close()
        End While
        cmd.Dispose()
        dr3.Close()
        addline(CondenceOn & "-".PadRight(130, "-") & CondenceOff)
        addline(" ")
        addline("4. Amount Paid :")
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Challan No.     Date of     Bank/Treasury in which                      Amount" & BoldOff)
        addline(BoldOn & "                Payemnt     amount paid                                 in Rs." & BoldOff)
        addline("-".PadRight(78, "-"))
        Dim i As Integer = 0
        ' The lines collected in the certificate loop are printed here, all under one table, not
        ' grouped per certificate.
        For i = 0 To challanLines.Length - 1
            addline(challanLines(i))
        Next
        addline("-".PadRight(78, "-"))
        addline(" ")
        ' Printft3t is the declarant name printed after "I", and harr(0) from the master row is
        ' the firm name.
        bname = Printft3t
        bname = BoldOn & UnderlineOn & padright(bname, 28) & UnderlineOff & BoldOff
        bname1 = UnderlineOn & padright(harr(0), 40) & UnderlineOff
        addline("I " & bname & " of M/s." & bname1)
        addline("do solemnly declare that,the above statement,")
        WrdwrpTxt(bname, 0, 78, False)
        addline("(i)  is  based  on  the  books  of account correctly, completely and regularly")
        addline("     maintained by me/the said firm;")
        addline("(ii) is true and corrected to the best of my knowledge and belief.")
        addline("(iii)is supported by evidences attached herewith.")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        ' Printft2t goes beside the Place label and Printft1t beside the Date label. Both are
        ' padded to 20 characters inside bold and underline codes.
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        addline("Place " & bname & "  " & padcentre("Signature", 50))
        addline("      " & Space(22) & BoldOn & padcentre(harr(0), 50) & BoldOff)
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 20) & UnderlineOff & BoldOff
        addline("Date  " & bname & "  " & padcentre("(Authorized Signatory)", 50))
        addline(" ")
        ' The connection opened at the start is closed only here, after both readers and all
        ' commands are finished.
        _connection.Close()
    End Sub
    ''' <summary>
    ''' Builds FORM 705 in two parts: Part A lists certificates filtered by the same period rule as
    ''' FORM 704, and Part B lists every challan in TDSCONTCHLN with no date or certificate filter.
    ''' </summary>
    Public Sub report705()
        On Error Resume Next
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        _connection = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\" & "Assesses_master.mdb")
        _connection.Open()
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM 705", True)
        addline(padcentre("[See sub-rule (4) of Rule 65]", 78))
        addline(" ")
        addline(BoldOn & padcentre("Register to be maintained by the person responsible for deduction of", 78) & BoldOff)
        addline(BoldOn & padcentre("tax at source", 78) & BoldOff)
        addline(" ")
        addline(BoldOn & padcentre("PART A", 78) & BoldOff)
        addline(CondenceOn & "-".PadRight(127, "-") & CondenceOff)
        addline(CondenceOn & "Sr.No.             Date of       Name of the Person        Registration No.  Bill No.     Date of     Amount Paid    Amount of" & CondenceOff)
        addline(CondenceOn & "of Certificate     issued of     to whom certificate       of such person                 Payment                 Tax deducted" & CondenceOff)
        addline(CondenceOn & "(Form-703)issued   certificate   is issued                                                                                 " & CondenceOff)
        addline(CondenceOn & "-".PadRight(127, "-") & CondenceOff)
        _periodMonth = 0
        ' This is the same period mapping as in report704; 0 leaves the certificate query
        ' unfiltered.
        If PrintfC1t <> "" Then
            If Challan1Index <= 8 Then
                _periodMonth = Challan1Index + 4
            Else
                _periodMonth = Challan1Index - 8
            End If
        End If
        If PrintfC2t <> "" Then
            _periodMonth = Challan2Index + 21
        End If
        marr = CType(retperiod(_periodMonth), String())
        bdate1 = Mid(marr(0), 4, 2) & "/" & Mid(marr(0), 1, 2) & "/" & Mid(marr(0), 7, 4)
        bdate2 = Mid(marr(1), 4, 2) & "/" & Mid(marr(1), 1, 2) & "/" & Mid(marr(1), 7, 4)
        If _periodMonth = 0 Then
            cmd = New OleDbCommand("Select * from TDSCONTDET", _connection)
        Else
            cmd = New OleDbCommand("Select * from TDSCONTDET where CERTDATE >= ? and CERTDATE <= ?", _connection)
            cmd.Parameters.Add("@FromDate", OleDbType.Date).Value = bdate1
            cmd.Parameters.Add("@ToDate", OleDbType.Date).Value = bdate2
        End If
        Dim dr3 As OleDbDataReader
        dr3 = cmd.ExecuteReader()
        Dim cntr As Integer = 0
        While dr3.Read()
            ' Part A rows carry no running serial. The certificate number takes the first 19
            ' columns under the "Sr.No. of Certificate" heading.
            bname = padright(dr3("TDSCERTNO").ToString, 19)
            bname1 = " "
            If dr3("CERTDATE").ToString.Trim <> "" Then
                If Year(dr3("CERTDATE")) > 1900 Then
                    bname1 = Format(dr3("CERTDATE"), "dd/MM/yyyy")
                End If
            End If
            bname += padright(bname1, 13) & Space(1)
            bname += padright(dr3("CONTRNAME").ToString, 25) & Space(1)
            bname += padright(dr3("CONTRTIN").ToString, 17) & Space(1)
            bname += padright(dr3("BILLNO").ToString, 12) & Space(1)
            bname1 = " "
            ' The payment date follows the same rule as the certificate date, so years in or
            ' before 1900 print blank.
            If dr3("PAYDATE").ToString.Trim <> "" Then
                If Year(dr3("PAYDATE")) > 1900 Then
                    bname1 = Format(dr3("PAYDATE"), "dd/MM/yyyy")
                End If
            End If
            bname += padright(bname1, 10) & Space(1)
            ' Amounts are right-aligned with padleft, while text columns are left-aligned with
            ' padright.
            bname += padleft(dr3("SALEAMT").ToString, 12)
            bname += padleft(dr3("TDSAMT").ToString, 13)
            addline(CondenceOn & bname & CondenceOff)
        End While
        cmd.Dispose()
        dr3.Close()
        addline(CondenceOn & "-".PadRight(127, "-") & CondenceOff)
        addline(" ")
        addline(BoldOn & padcentre("PART B", 78) & BoldOff)
        addline(BoldOn & "Details of remittance of tax dedcuted" & BoldOff)
        addline("-".PadRight(78, "-"))
        addline(BoldOn & "Sr. Challan No.     Date of     Name & address of Bank/Govt.            Amount" & BoldOff)
        addline(BoldOn & "No.                 challan     Tresury                                 in Rs." & BoldOff)
        addline("-".PadRight(78, "-"))
        ' The counter is reset so that Part B serials start again at 1.
        cntr = 0
        ' This query has no WHERE clause, so challans outside the selected period are still
        ' listed.
        cmd = New OleDbCommand("Select * from TDSCONTCHLN", _connection)
        dr3 = cmd.ExecuteReader()
        While dr3.Read()
            cntr += 1
            ' Part B line width is 4+15+1+10+2+34+12 = 78, matching its dashed rules.
            bname = padright(cntr.ToString & ".", 4)
            bname += padright(dr3("CHLNO").ToString, 15) & Space(1)
            bname1 = " "
            If dr3("CHLDATE").ToString.Trim <> "" Then
                If Year(dr3("CHLDATE")) > 1900 Then
                    bname1 = Format(dr3("CHLDATE"), "dd/MM/yyyy")
                End If
            End If
            bname += padright(bname1, 10) & Space(2)
            bname += padright(dr3("BANKNAME").ToString, 34)
            bname += padleft(dr3("CHLAMT").ToString, 12)
            addline(bname)
        End While
        cmd.Dispose()
        dr3.Close()
        addline("-".PadRight(78, "-"))
        addline(" ")
        ' The shared connection is closed here, after both reader loops have finished.
        _connection.Close()
    End Sub
End Class
