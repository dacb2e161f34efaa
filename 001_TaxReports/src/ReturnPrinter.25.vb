' Builds a printed return as a growing array of text lines (str) that carry printer control codes.
' PSLines is the next free slot, countline counts lines on the current page, and count is the next
' page number. putpagebreak ends a page with a numbered rule and a form feed, then either repeats
' the dealer header or pads the page and adds an audit footer. Initialize resets these counters
' and chooses a setup route from the financial year and period flags. registration loads the
' Registration table into the shared dataset and writes a form with addline.
Imports System.Data.OleDb

Partial Public Class ReturnPrinter

    Public Sub putpagebreak(Optional ByVal PageHdr As String = "")
        ' str is grown one slot at a time with ReDim Preserve before each write, so str(PSLines)
        ' always exists when it is assigned.
        ReDim Preserve Me.str(PSLines)
        Dim dels As String = ""
        If PrntHeadOnTop Then
            dels = count
            ' Gives a 78-character rule with the page number in it. For count 7 the line is 37
            ' dashes, "(7)", then 38 dashes; for count 12 it is 37, "(12)", 37.
            Me.str(PSLines) = String.Concat("-".PadRight(37, "-"c), "(", dels, ")", "-".PadRight(39 - dels.Length, "-"c))
            Me.count += 1
            ' countline restarts here and then counts the form feed and the three header lines, so
            ' the new page begins at 4.
            countline = 0
            PSLines += 1
            ReDim Preserve Me.str(PSLines)
            Me.str(PSLines) = Chr(12)
            PSLines += 1
            countline += 1
            ReDim Preserve Me.str(PSLines)
            ' Dealer name, TIN and period come from fixed columns 14 and 23 of the first dataset
            ' row and from marr(0) and marr(1).
            Me.str(PSLines) = "Dealer : " + BoldOn + Trim(_dataSet.Tables(0).Rows(0).Item(14)) + BoldOff
            PSLines += 1
            countline += 1
            ReDim Preserve Me.str(PSLines)
            Me.str(PSLines) = "TIN No.: " + BoldOn +
                  _dataSet.Tables(0).Rows(0).Item(23) +
                    BoldOff + Space(20) + "  Period " + "From " + BoldOn + marr(0) + BoldOff + " To " + BoldOn + marr(1) + BoldOff

            PSLines += 1
            countline += 1
            ReDim Preserve Me.str(PSLines)
            Me.str(PSLines) = "-".PadRight(78, "-"c)
            PSLines += 1
            countline += 1
        Else
            If Me.AuditFooterEnabled Then
                If Not Me.AdtFtrStr = "" Then
                    ' Fills blank lines until countline passes pagespagel, so the footer sits at
                    ' the page foot. With countline 50 and pagespagel 60, eleven blanks are added.
                    While countline <= pagespagel
                        Me.str(PSLines) = " "
                        PSLines += 1
                        countline += 1
                        ReDim Preserve Me.str(PSLines)
                    End While
                    Me.str(PSLines) = UnderlineOn + padright(" ", 78) + UnderlineOff
                    PSLines += 1
                    ReDim Preserve Me.str(PSLines)
                    Me.str(PSLines) = Me.AdtFtrStr
                    PSLines += 1
                    ReDim Preserve Me.str(PSLines)
                End If
            End If
            dels = count
            ' Same 78-wide layout as the header rule, but with spaces, so only the page number
            ' shows.
            Me.str(PSLines) = " ".PadRight(37, " "c) + "(" + dels + ")" + " ".PadRight(39 - dels.Length, " "c)
            Me.count += 1
            ' In this branch the form feed is not counted, so the next page starts at 0.
            countline = 0
            PSLines += 1
            ReDim Preserve Me.str(PSLines)
            Me.str(PSLines) = Chr(12)
            PSLines += 1
            ' Only audit report types A, B and C get a page heading, and only when one is passed.
            Select Case UCase(PFlagRep)
                Case "AUDITA", "AUDITB", "AUDITC"
                    If Not PageHdr = "" Then
                        Me.addline(UnderlineOn + PageHdr + UnderlineOff)
                    End If
            End Select
        End If

    End Sub
    Public Function CenterColumn(ByVal val As Integer) As Integer
        ' Midpoint between the length of ostr and val. For val 78 and a 10-character ostr, (68)/2
        ' + 10 = 44. CInt rounds .5 cases to even, so 44.5 gives 44.
        Return CInt((val - ostr.Length) / 2 + ostr.Length)
    End Function
    Public Function SeparatorLine() As String
        Return "--------------------------------------------------------------------------"
    End Function
    Public Function longline() As String
        Return "----------------------------------------------------------------------------------------------------------------------------------"
    End Function
    Public Sub Initialize()
        PSLines = 0
        countline = 0
        create_connection()
        ' For earlier years, period 5 picks releaseVariables only when PageBreakFlag is exactly
        ' "FALSE". Period 4 copies the margins before setwindowsvariable, and with neither flag no
        ' setup runs.
        If CDbl(FinancialYear) < 2008 Then  'before 2008
            If IsPrd5Active = True Then
                If PageBreakFlag = "FALSE" Then
                    releaseVariables()
                Else
                    initlize()
                End If
            Else
                If IsPrd4Active = True Then
                    PsLeft1 = LeftMargin
                    PSTop = pstopm
                    setwindowsvariable()
                End If
            End If
        Else
            initlize()
        End If

        ' Page numbering restarts at 1 after setup.
        count = 1

        closeconnection()
    End Sub
    Public Function valconv(ByVal dval As String, ByVal type As String) As String
        Dim VLU As String
        ' Val reads the leading number and gives 0 for text. Math.Round uses banker's rounding, so
        ' "3.456" gives 3.46, and with type 0 "2.5" gives 2.
        VLU = CStr(Math.Round(Val(dval), 2))
        If type = 0 Then
            VLU = CStr(Math.Round(Val(dval)))
        End If
        Return VLU
    End Function
    Public Sub registration()
        ' count is also reset inside Initialize.
        lines = 0
        count = 1
        Initialize()
        Try
            _connection.Close()
            ' The shared connection is closed and pointed at a file under StrDataDir before the
            ' Registration table is read.
            _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Me.StrDataDir & "\MelviZa.vat" & _
              ";Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"

            _connection.Open()
            cmd.Connection = _connection
            cmd.CommandText = "select * from Registration"
            cmd.ExecuteNonQuery()
            _adapter.SelectCommand = cmd
            _adapter.Fill(_dataSet, "Registration")
            _bindingSource.DataSource = _dataSet
            _bindingSource.DataMember = "Registration"
        Catch exp As OleDbException
        End Try
        ' Top-margin lines from PSTop are added before the title.
        addtoplines(Me.PSTop, Me.str, Me.lines, Me.pstopm)
        Me.addline(Space(30) & DoubleWidthOn & BoldOn & UnderlineOn & "REGISTRATION FORM" & UnderlineOff & BoldOff & DoubleWidthOff)
        ' Each field is read from the first Registration row into bname and printed after a
        ' fixed-width label.
        bname = _dataSet.Tables(0).Rows(0)("name")
        Me.addline("NAME           : " & bname)
        Me.addline(" ")
        bname = _dataSet.Tables(0).Rows(0)("profession")
        Me.addline("PROFESSION     : " & bname)
        bname = _dataSet.Tables(0).Rows(0)("contactperson")
        Me.addline("CONTACT PERSON : " & bname)
        bname = _dataSet.Tables(0).Rows(0)("designation")
        Me.addline("DESIGNATION    : " & bname)
        Me.addline(" ")
        bname = _dataSet.Tables(0).Rows(0)("address1")
        Me.addline("ADDRESS        : " & bname)
        bname = _dataSet.Tables(0).Rows(0)("area")
        Me.addline("AREA  : " & bname)
        bname = _dataSet.Tables(0).Rows(0)("city")
        bname1 = _dataSet.Tables(0).Rows(0)("pincode")
        Me.addline("CITY  : " & bname & "PINCODE : " & bname1)
        bname = _dataSet.Tables(0).Rows(0)("state")
        Me.addline("STATE : " & bname)
        Me.addline(" ")
        Me.addline(BoldOn & "CONTACT DETAILS : " & BoldOff)
        bname = _dataSet.Tables(0).Rows(0)("phone1")
        bname1 = _dataSet.Tables(0).Rows(0)("phone2")
        Me.addline("PHONE          : " & bname & "," & bname1)
        bname = _dataSet.Tables(0).Rows(0)("mobile")
        Me.addline("MOBILE         : " & bname)
        bname = _dataSet.Tables(0).Rows(0)("email")
        Me.addline("E-MAIL         : " & bname)
        Me.addline(" ")
        Me.addline(BoldOn & "INSTALLATION DETAILS" & BoldOff)
        bname = _dataSet.Tables(0).Rows(0)("srno")
        Me.addline("SR. NO.        : " & bname)
        bname = _dataSet.Tables(0).Rows(0)("datainstall")
        Me.addline("DATE OF INSTALLATION : " & bname)
        bname = _dataSet.Tables(0).Rows(0)("intalledby")
        Me.addline("INSTALL BY     : " & bname)
    End Sub
End Class
