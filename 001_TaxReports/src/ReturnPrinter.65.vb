' Builds the boxed front page of an audit report and the auditor's header and footer blocks as
' fixed-width text lines, each handed to addline. Assessee details come from the first row of the
' first table in _dataSet. The auditor's name comes from the ReportDataSet6 row found under flag
' "GEN25", and that name is then looked up in AdtrDet through the supplied connection.
' AdtPrnFrontPage sends most of its lines through PrnLine, which centres or pads text inside "|"
' borders with bold and double-width codes. AdtHdrFtrPrnt writes unbordered 78-column lines: a
' letterhead when HdrFlg is True, otherwise a signature block.
Partial Public Class ReturnPrinter


	Public Sub AdtPrnFrontPage(ByVal MastCn As OleDb.OleDbConnection)
		addline("  ")
		addline("  ")
		addline("  ")
		addline("  ")
        ' The top border is 76 dashes between "+" corners, matching PrnLine's default 76-column
        ' body between "|" borders.
        addline("+" + "-".PadRight(76, "-") + "+")
        PrnLine(" ")
		PrnLine(" ")
		PrnLine(" ")
		PrnLine(" ")
        PrnLine(" ")
        PrnLine(" ")
        PrnLine(" ")

		bname = _dataSet.Tables(0).Rows(0)("Bname")
		PrnLine(bname, True, True)

        bname = _dataSet.Tables(0).Rows(0)("rbfno")
        Dim addrPart As String
        ' The building part is read from Assesses_master through _connection, not from _dataSet or
        ' MastCn, and is appended after rbfno.
        addrPart = GetValue(_connection, "Select building from Assesses_master")
        ' The comma is added only when both parts are non-blank, so an empty part never leaves a
        ' stray separator.
        bname = bname + IIf(addrPart.Trim <> "" And bname.Trim <> "", ",", "") + addrPart
        PrnLine(bname)


        bname = _dataSet.Tables(0).Rows(0)("rsl")
        addrPart = _dataSet.Tables(0).Rows(0)("alw")
        bname = bname + IIf(addrPart.Trim <> "" And bname.Trim <> "", ",", "") + addrPart
        PrnLine(bname)

        bname = _dataSet.Tables(0).Rows(0)("city")
        addrPart = _dataSet.Tables(0).Rows(0)("district")
        bname = bname + IIf(addrPart.Trim <> "" And bname.Trim <> "", ",", "") + addrPart
        addrPart = _dataSet.Tables(0).Rows(0)("pincode")
        ' The pincode is added only when Val reads it as nonzero, so a blank or all-zero pincode
        ' is dropped. For example, city "X", district "" and pincode "123" give "X - 123".
        If Val(addrPart.Trim) <> 0 Then
            bname = bname + IIf(addrPart.Trim <> "" And bname.Trim <> "", " - ", "") + addrPart
        End If
        PrnLine(bname)

        ' A blank email or website still prints a line, so the page keeps its height.
        bname = _dataSet.Tables(0).Rows(0)("emailid")
        If bname.Trim <> "" Then
            bname = ("eMail : " + bname)
        End If
        PrnLine(bname)
        bname = _dataSet.Tables(0).Rows(0)("website")
        If bname.Trim <> "" Then
            bname = ("Website : " + bname)
        End If
        PrnLine(bname)

        PrnLine(" ")
        PrnLine(" ")
        PrnLine(" ")
		PrnLine(" ")

		PrnLine("T I N")


		bname = _dataSet.Tables(0).Rows(0)("tinno")
		PrnLine(bname, True, True)

		PrnLine(" ")
        PrnLine(" ")
        PrnLine("STATUS")

		bname = status(_dataSet.Tables(0).Rows(0)("STATUS"))
		PrnLine(bname, True, True)

		PrnLine(" ")
		PrnLine(" ")
		PrnLine(" ")
		PrnLine(" ")
		PrnLine(" ")

		PrnLine("AUDIT REPORT", True, True)

		PrnLine(" ")
		PrnLine(" ")
		addline("|" & padcentre(UnderlineOn & "FINANCIAL YEAR" & UnderlineOff, 82) & "|")
		' Because + binds tighter than &, FinancialYear + 1 is computed before joining. A value of
		' N prints as "N-N+1" with the sum evaluated, e.g. 7 gives "7-8".
		PrnLine(FinancialYear & "-" & FinancialYear + 1, True, True)
		PrnLine(" ")
		PrnLine(" ")
		PrnLine(" ")
		PrnLine(" ")
		PrnLine(" ")
		PrnLine(" ")
		PrnLine(" ")
		PrnLine(" ")
		addline("|" & BoldOn & padcentre(UnderlineOn & "AUDITOR" & UnderlineOff, 82) & BoldOff & "|")
        Dim Str1, AuditorName As String
        Dim i As Object
        Str1 = ""
        ' A result of -1 means no "GEN25" row, and Str1 stays empty for the AdtrDet lookup.
        i = ReportBinding6.Find("flg", "GEN25")
        If i <> -1 Then
            Str1 = ReportDataSet6.Tables(0).Rows(i).Item("TXT1")
        End If

        Dim dr As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand

        cmd = New OleDb.OleDbCommand("Select * from AdtrDet where NAME = ?", MastCn)
        cmd.Parameters.AddWithValue("?", Str1)
        dr = cmd.ExecuteReader()
        ' Read is called once, so only the first matching auditor row is used. With no match, all
        ' ten slots keep " ", which trims to blank in the tests below.
        dr.Read()
        Dim AditorsReportAdrr() As String = {" ", " ", " ", " ", " ", " ", " ", " ", " ", " "}
        If dr.HasRows = True Then

            AditorsReportAdrr(0) = dr("ADD1")
            AditorsReportAdrr(1) = dr("ADD2")
            AditorsReportAdrr(2) = dr("AREA")
            AditorsReportAdrr(3) = dr("CITY")
            AditorsReportAdrr(4) = dr("PIN")
            AditorsReportAdrr(5) = dr("OPH")
            AditorsReportAdrr(6) = dr("RPH")
            AditorsReportAdrr(7) = dr("MOBILE")
            AditorsReportAdrr(8) = dr("FAX")
            AditorsReportAdrr(9) = dr("H1")
        End If
        cmd.Dispose()
        dr.Close()

        ' A name of up to 38 characters fits the double-width area. Longer names are printed bold
        ' only, across the full 76 columns.
        If Str1.Length <= 38 Then
            PrnLine(Str1, True, True)
        Else
            PrnLine(Str1, False, True)

        End If
        PrnLine(AditorsReportAdrr(9))
        AuditorName = AditorsReportAdrr(0)
        AuditorName = AuditorName + IIf(AditorsReportAdrr(1).Trim <> "" And AuditorName.Trim <> "", ",", "") + AditorsReportAdrr(1)
        PrnLine(AuditorName)

        AuditorName = AditorsReportAdrr(2)
        AuditorName = AuditorName + IIf(AditorsReportAdrr(3).Trim <> "" And AuditorName.Trim <> "", ",", "") + AditorsReportAdrr(3)
        If Val(AditorsReportAdrr(4).Trim) <> 0 Then
            AuditorName = AuditorName + IIf(AditorsReportAdrr(4).Trim <> "" And AuditorName.Trim <> "", " - ", "") + AditorsReportAdrr(4)
        End If
        PrnLine(AuditorName)

        ' The PHONE line appears only if either number is present, and the comma only when both
        ' are.
        If AditorsReportAdrr(5).Trim <> "" Or AditorsReportAdrr(6).Trim <> "" Then
            AuditorName = "PHONE : " & AditorsReportAdrr(5)
            AuditorName = AuditorName + IIf(AditorsReportAdrr(6).Trim <> "" And AditorsReportAdrr(5).Trim <> "", ",", "") + AditorsReportAdrr(6)
            PrnLine(AuditorName)
        End If
        AuditorName = IIf(AditorsReportAdrr(7).Trim <> "", "MOBILE : ", "") + AditorsReportAdrr(7)
        ' Each label is added only when its own value is non-blank, and ", " is added only when
        ' both MOBILE and FAX parts exist.
        AuditorName = AuditorName + IIf(AuditorName.Trim <> "" And AditorsReportAdrr(8).Trim <> "", ", ", "") + IIf(AditorsReportAdrr(8).Trim <> "", "FAX : ", "") + AditorsReportAdrr(8)
        PrnLine(AuditorName)
        PrnLine(" ")
        PrnLine(" ")
        PrnLine(" ")
        PrnLine(" ")
        PrnLine(" ")
        PrnLine(" ")
        PrnLine(" ")
        addline("+" + "-".PadRight(76, "-") + "+")
        ' And binds tighter than Or, so this reads as AuditForm217 Or (AuditAnnexure And Not
        ' AdtReport) Or AdtReport.
        If AuditForm217 = True Or AuditAnnexure = True And AdtReport = False Or AdtReport = True Then
            ' Resets the line count and appends a form feed (Chr(12)) as its own entry in str,
            ' growing the array with ReDim Preserve. PSLines ends one past that entry.
            countline = 0
            PSLines = PSLines + 1
            ReDim Preserve str(PSLines)
            str(PSLines) = Chr(12)
            PSLines = PSLines + 1
        End If


    End Sub


    ''' <summary>
    ''' Don selects double width and Bon selects bold. TxtLen 0 means default: 38 columns with
    ''' double width, because each character takes two columns, and 76 otherwise.
    ''' </summary>
    Public Sub PrnLine(Optional ByVal PrnVal As String = " ", Optional ByVal Don As Boolean = False, Optional ByVal Bon As Boolean = False, Optional ByVal TxtLen As Integer = 0)
        If Don = True And Bon = False Then
            If TxtLen = 0 Then
                TxtLen = 38
            End If
            ' The test is Length - 1 <= TxtLen, so text one character longer than TxtLen still
            ' goes to padcentre. With TxtLen 38, a 39-character value stays double width.
            If PrnVal.Length - 1 <= TxtLen Then
                addline("|" + DoubleWidthOn + padcentre(PrnVal, TxtLen) + DoubleWidthOff + "|")

            Else
                ' Double-width text that is too long falls back to bold centred in 76 columns
                ' rather than being cut to 38.
                addline("|" & BoldOn & padcentre(PrnVal, 76) & BoldOff & "|")
            End If
        ElseIf Don = False And Bon = True Then
            If TxtLen = 0 Then
                TxtLen = 76
            End If
            If PrnVal.Length - 1 <= TxtLen Then
                addline("|" & BoldOn & padcentre(PrnVal, TxtLen) & BoldOff & "|")
            Else
                ' Bold text that is too long is passed to padright with the same width instead of
                ' being centred.
                addline("|" & BoldOn & padright(PrnVal, TxtLen) & BoldOff & "|")
            End If
        ElseIf Don = True And Bon = True Then
            If TxtLen = 0 Then
                TxtLen = 38
            End If
            If PrnVal.Length - 1 <= TxtLen Then
                addline("|" & BoldOn & DoubleWidthOn & padcentre(PrnVal, TxtLen) & DoubleWidthOff & BoldOff & "|")
            Else
                addline("|" & BoldOn & padcentre(PrnVal, 76) & BoldOff & "|")
            End If
        Else
            ' With neither flag set, the line is plain text centred or right-padded in 76 columns.
            If TxtLen = 0 Then
                TxtLen = 76
            End If

            If PrnVal.Length - 1 <= TxtLen Then
                addline("|" + padcentre(PrnVal, TxtLen) + "|")
            Else
                addline("|" + padright(PrnVal, TxtLen) + "|")
            End If
        End If
    End Sub


    Public Sub AdtHdrFtrPrnt(ByVal MastCn As OleDb.OleDbConnection, ByVal HdrFlg As Boolean)
        Dim Str1, AuditorName As String
        Dim i As Object
        Str1 = ""
        i = ReportBinding6.Find("flg", "GEN25")
        If i <> -1 Then
            Str1 = ReportDataSet6.Tables(0).Rows(i).Item("TXT1")
        End If

        Dim dr As OleDb.OleDbDataReader
        Dim cmd As OleDb.OleDbCommand

        cmd = New OleDb.OleDbCommand("Select * from AdtrDet where NAME = ?", MastCn)
        cmd.Parameters.AddWithValue("?", Str1)
        dr = cmd.ExecuteReader()
        dr.Read()
        ' The bound of 11 gives twelve slots, 0 to 11. They are pre-filled with " " so a missing
        ' AdtrDet row yields blank fields instead of Nothing.
        Dim AditorsReportAdrr(11) As String
        For k As Integer = 0 To 11
            AditorsReportAdrr(k) = " "
        Next
        If dr.HasRows = True Then

            AditorsReportAdrr(0) = dr("ADD1")
            AditorsReportAdrr(1) = dr("ADD2")
            AditorsReportAdrr(2) = dr("AREA")
            AditorsReportAdrr(3) = dr("CITY")
            AditorsReportAdrr(4) = dr("PIN")
            AditorsReportAdrr(5) = dr("OPH")
            AditorsReportAdrr(6) = dr("RPH")
            AditorsReportAdrr(7) = dr("MOBILE")
            AditorsReportAdrr(8) = dr("FAX")
            AditorsReportAdrr(9) = dr("VNAME")
            AditorsReportAdrr(10) = dr("VCAP")
            AditorsReportAdrr(11) = dr("H1")
        End If
        cmd.Dispose()
        dr.Close()

        If HdrFlg = True Then
            ' Up to 40 characters (Length - 1 <= 39) print bold double width in 39 columns; longer
            ' names print bold in 78.
            If Str1.Length - 1 <= 39 Then
                addline(BoldOn & DoubleWidthOn & padcentre(Str1, 39) & DoubleWidthOff & BoldOff)
            Else
                addline(BoldOn & padcentre(Str1, 78) & BoldOff)
            End If

            ' H1 sits directly under the auditor's name. Unlike the address lines, it is printed
            ' even when blank.
            addline(padcentre(AditorsReportAdrr(11), 78))

            If True Then
                AuditorName = AditorsReportAdrr(0)
                AuditorName = AuditorName + IIf(AditorsReportAdrr(1).Trim <> "" And AuditorName.Trim <> "", ",", "") + AditorsReportAdrr(1)
                ' Each address and contact line is written only if non-blank, so the header
                ' shrinks to the data present.
                If AuditorName.Trim <> "" Then
                    addline(padcentre(AuditorName, 78))
                End If
                AuditorName = AditorsReportAdrr(2)
                AuditorName = AuditorName + IIf(AditorsReportAdrr(3).Trim <> "" And AuditorName.Trim <> "", ",", "") + AditorsReportAdrr(3)
                If Val(AditorsReportAdrr(4).Trim) <> 0 Then
                    AuditorName = AuditorName + IIf(AditorsReportAdrr(4).Trim <> "" And AuditorName.Trim <> "", " - ", "") + AditorsReportAdrr(4)
                End If
                If AuditorName.Trim <> "" Then
                    addline(padcentre(AuditorName, 78))
                End If
                If True Then
                    AuditorName = AditorsReportAdrr(5)
                    AuditorName = AuditorName + IIf(AditorsReportAdrr(6).Trim <> "" And AuditorName.Trim <> "", ",", "") + AditorsReportAdrr(6)
                    ' The "PHONE  : " prefix is added only after both numbers are joined, and only
                    ' when the result is non-blank.
                    AuditorName = IIf(AuditorName.Trim <> "", "PHONE  : ", "") + AuditorName
                    If AuditorName.Trim <> "" Then
                        addline(padcentre(AuditorName, 78))
                    End If
                    AuditorName = IIf(AditorsReportAdrr(7).Trim <> "", "MOBILE : ", "") + AditorsReportAdrr(7)
                    AuditorName = AuditorName + IIf(AuditorName.Trim <> "" And AditorsReportAdrr(8).Trim <> "", ", ", "") + IIf(AditorsReportAdrr(8).Trim <> "", "FAX : ", "") + AditorsReportAdrr(8)
                    If AuditorName.Trim <> "" Then
                        addline(padcentre(AuditorName, 78))
                    End If
                End If
            End If
            addline("-".PadRight(78, "-"))
        Else
            addline(" ")
            ' The signature block is indented so that padcentre's 44 columns fill the right side
            ' of the 78-column line. The first line starts four columns earlier to make room for
            ' "For ".
            addline(Space(30) & "For " & padcentre(Str1, 44))
            addline(Space(34) & padcentre("Chartered Accountant", 44))
            addline(Space(34) & padcentre(AditorsReportAdrr(9), 44))
            ' Place is the auditor's CITY, left-padded into 34 columns, with the VCAP value
            ' centred beside it.
            addline(padright("Place  : " & AditorsReportAdrr(3), 34) & padcentre(AditorsReportAdrr(10), 44))
            ' The date is the current system date at print time, not a stored report date.
            addline("Date   : " & Format(Today.Date, "dd/MM/yyyy"))
            addline(" ")
            addline(" ")
            addline("-".PadRight(78, "-"))
        End If


    End Sub


End Class
