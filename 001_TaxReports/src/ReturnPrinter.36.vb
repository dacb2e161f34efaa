' Builds plain-text printed registers from per-year Jet databases: a register of all dealers, a
' customer or supplier register for one dealer, and a boxed table of dealers and their
' commodities. Each report resets the shared print counters, calls Initialize and closeconnection,
' prints its heading, then appends lines through addline. The year-level Assesses.mdb lists
' dealers, and each dealer's id names a subfolder holding Assesses_master.mdb with that dealer's
' master record, Nature flags, Commodities and party tables. Fields such as _rowIndex, DealerID,
' _assessDataSet and the bname buffers are shared between methods, so comcon only works after
' Repcomm has set _rowIndex and filled _dataSet. dealreg, reportcust, Repcomm and comcon run under
' On Error Resume Next, so a failing statement is skipped and printing carries on with whatever
' values remain.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Partial Public Class ReturnPrinter
    ''' <summary>
    ''' Prints one block per dealer row of Assesses.mdb. For each dealer it opens that dealer's own
    ''' Assesses_master.mdb and loads the master, Nature and Commodities tables, then prints
    ''' identity, address, contact, scheme, nature of business and commodity shares. Only row 0 of
    ''' assesses_master and of Nature is read.
    ''' </summary>
    Public Sub dealreg()
        ' If a dealer's database can't be opened, every later read from its tables fails and is
        ' skipped, so the locals keep the previous dealer's values and that block repeats them.
        On Error Resume Next
        Dim add As String
        Dim st1 As String
        Dim nat(15) As String
        Dim j1 As Integer
        Dim m As Integer
        Dim h As Integer
        Dim m2 As Integer
        Dim dist1 As String
        Dim dname As String
        Dim email As String
        Dim mn As String
        Dim extf As Integer
        Dim mob As String
        Dim deaddlist(20) As String
        Dim scheme As String
        Dim mob1 As String
        Dim phone As String
        Dim enroll As String
        Dim regno As String
        Dim status As String
        Dim natLine1 As String
        Dim natLine2 As String
        Dim natLine3 As String
        Dim la As String
        Dim rtype As String
        ' Resets the shared print counters before the page heading is built, so each report starts
        ' from the top.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _connection.Close()
        ' The dealer list lives at StrDataDir\Data\<FinancialYear>\Assesses.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses"
        ' ExecuteNonQuery runs the SELECT once without keeping its rows; the rows actually used
        ' come from Fill below.
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses"
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("DEALER REGISTER", True)
        addline(" ")
        For _rowIndex = 0 To _bindingSource.Count - 1
            ' ColumnIndex holds the 1-based serial number printed in each dealer's separator line.
            ColumnIndex = _rowIndex + 1
            DealerID = _dataSet.Tables(0).Rows(_rowIndex).Item("id")
            ApplicationConnection = New OleDbConnection
            _assessCommand = New OleDbCommand
            _assessAdapter = New OleDbDataAdapter
            _assessDataSet = New DataSet
            _assessBinding = New BindingSource
            ApplicationConnection.Close()
            ' Each dealer's data sits in a folder named by its id, e.g. id 12 gives
            ' ...\Data\<FinancialYear>\12\Assesses_master.mdb.
            ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
            ApplicationConnection.Open()

            _assessCommand = New OleDbCommand
            _assessCommand.Connection = ApplicationConnection
            _assessCommand.CommandText = "select * from assesses_master"
            _assessCommand.ExecuteNonQuery()
            _assessAdapter.SelectCommand = _assessCommand
            _assessAdapter.Fill(_assessDataSet, "assesses_master")
            _assessBinding.DataSource = _assessDataSet
            _assessBinding.DataMember = "assesses_master"
            ' this block is for nature of business
            _assessesAdapter = New OleDbDataAdapter
            _assessesDataSet = New DataSet
            _natureBindingSource = New BindingSource
            _assessesCommand = New OleDbCommand
            _assessesCommand.Connection = ApplicationConnection
            _assessesCommand.CommandText = "select * from Nature"
            _assessesCommand.ExecuteNonQuery()
            _assessesAdapter.SelectCommand = _assessesCommand
            _assessesAdapter.Fill(_assessesDataSet, "Nature")
            _natureBindingSource.DataSource = _assessesDataSet
            _natureBindingSource.DataMember = "nature"
            'this block is for commodities
            _ownerAdapter = New OleDbDataAdapter
            _ownerData = New DataSet
            _ownerSource = New BindingSource
            _ownerCommand = New OleDbCommand
            _ownerCommand.Connection = ApplicationConnection
            _ownerCommand.CommandText = "select * from Commodities"
            _ownerCommand.ExecuteNonQuery()

            _ownerAdapter.SelectCommand = _ownerCommand
            _ownerAdapter.Fill(_ownerData, "Commodities")
            _ownerSource.DataSource = _ownerData
            _ownerSource.DataMember = "Commodities"

            ' The master table is read as a single record per dealer; only its first row is used.
            dname = _assessDataSet.Tables(0).Rows(0).Item("bname")
            la = _assessDataSet.Tables(0).Rows(0).Item("tinno")
            rtype = _assessDataSet.Tables(0).Rows(0).Item("type")
            ' Shortened so the return type fits the 8-character column printed after the TIN.
            If rtype = "Quarterly" Then rtype = "Q-terly"
            ' retcomma adds a comma only after a non-empty part, so rbfno "12", building "" and
            ' alw "Main Rd" give "12,Main Rd".
            add = _assessDataSet.Tables(0).Rows(0).Item("rbfno") & retcomma(_assessDataSet.Tables(0).Rows(0).Item("rbfno")) & _assessDataSet.Tables(0).Rows(0).Item("building") & retcomma(_assessDataSet.Tables(0).Rows(0).Item("building")) & _assessDataSet.Tables(0).Rows(0).Item("alw")
            dist1 = _assessDataSet.Tables(0).Rows(0).Item("cstno")
            ' The 0 preset keeps the scheme "Regular" if reading lumpsum fails; 1 means Lumpsum
            ' and any other value also falls back to Regular.
            extf = 0
            extf = _dataSet.Tables(0).Rows(_rowIndex).Item("lumpsum")
            If extf = 0 Then
                scheme = "Regular"
            Else
                If extf = 1 Then
                    scheme = "Lumpsum"
                Else
                    scheme = "Regular"
                End If
            End If
            ' Gives "PostOffice,City,District-Pincode"; the dash is always added, even when the
            ' pincode is empty.
            st1 = _assessDataSet.Tables(0).Rows(0).Item("postoffice") & retcomma(_assessDataSet.Tables(0).Rows(0).Item("postoffice")) & _assessDataSet.Tables(0).Rows(0).Item("city") & retcomma(_assessDataSet.Tables(0).Rows(0).Item("city")) & _assessDataSet.Tables(0).Rows(0).Item("district") & "-" & _assessDataSet.Tables(0).Rows(0).Item("pincode")
            mob1 = _assessDataSet.Tables(0).Rows(0).Item("panno")
            status = _dataSet.Tables(0).Rows(_rowIndex).Item("status")
            mn = _assessDataSet.Tables(0).Rows(0).Item("fileno")

            phone = _assessDataSet.Tables(0).Rows(0).Item("tpno")
            mob = _assessDataSet.Tables(0).Rows(0).Item("mobile")
            enroll = _assessDataSet.Tables(0).Rows(0).Item("enroll")
            email = _assessDataSet.Tables(0).Rows(0).Item("emailid")
            regno = _assessDataSet.Tables(0).Rows(0).Item("regno")
            Dim regwebsite As String = _assessDataSet.Tables(0).Rows(0).Item("website")
            ' "-".PadLeft(n, "-"c) yields n dashes, so serial 7 gives "7" plus 77 dashes, keeping
            ' every separator 78 characters wide.
            addline(ColumnIndex & "-".PadLeft(78 - CStr(ColumnIndex).Length, "-"c))
            bname = BoldOn & padright(dname, 50) & BoldOff
            bname1 = BoldOn & padright(la, 14) & BoldOff
            bname2 = BoldOn & padright(rtype, 8) & BoldOff
            ' Each line has a 50-character first column, a space, a 5-character label, a
            ' 14-character value and an 8-character tail.
            addline(bname & " " & "TIN: " & bname1 & bname2)
            bname = padright(add, 50)
            bname1 = padright(dist1, 14)
            bname2 = BoldOn & padright(scheme, 8) & BoldOff
            addline(bname & " " & "CST: " & bname1 & bname2)
            bname = padright(st1, 50)
            bname1 = padright(mob1, 14)
            bname2 = padright(bname2, 8)
            addline(bname & " " & "PAN: " & bname1 & bname2)

            ' "Status: " is 8 characters, so a 42-character value keeps the first column at 50
            ' like the lines above.
            bname = padright(status, 42)
            bname1 = padright(enroll, 14)
            bname2 = padright(bname2, 8)
            addline("Status: " & bname & " " & "PTE: " & bname1 & bname2)
            ' "Phone : " (8) + 19 + "Mobile:" (7) + 16 also totals 50 before the PTR label.
            bname = padright(phone, 19)
            bname1 = padright(regno, 14)
            bname2 = padright(bname2, 8)
            bname3 = padright(mob, 16)
            addline("Phone : " & bname & "Mobile:" & bname3 & " " & "PTR: " & bname1 & bname2)
            bname = padright(email, 42)
            bname1 = padright(bname1, 14)
            bname2 = padright(bname2, 8)
            ' The six spaces stand in for a 6-character label such as " TIN: ", keeping the value
            ' column aligned.
            addline("E-mail: " & bname & "      " & bname1 & bname2)
            bname = padright(regwebsite, 42)
            bname1 = BoldOn & padright(mn, 14) & BoldOff
            addline("Web   : " & bname & " " & "FNo: " & bname1)

            'showing nature of business
            m2 = 1
            ReDim nat(20)

            ' Columns 1 to 14 of the first Nature row are flags; a value of 1 stores retnat's
            ' label at index CharIndex-1, so labels keep column order and unflagged slots stay
            ' empty. A dealer with no Nature rows prints an empty list.
            If _natureBindingSource.Count > 0 Then
                For CharIndex = 1 To 14
                    If _assessesDataSet.Tables(0).Rows(0).Item(CharIndex) = 1 Then
                        nat(CharIndex - 1) = retnat(CharIndex)
                        m2 = m2 + 1
                    End If
                Next
            End If
            natLine1 = ""
            natLine2 = ""
            natLine3 = ""
            j1 = 0
            h = 0
            m = 0
            Dim ij As Integer
            ' Numbers the non-empty labels in order, three per line: items 1-3 go to natLine1, 4-6
            ' to natLine2, 7-9 to natLine3, and any past nine are dropped. With four flags set,
            ' the first line holds 1 to 3 and the second holds 4.
            For ij = 1 To nat.Length
                If j1 < 3 Then
                    If nat(ij - 1) <> "" Then
                        j1 = j1 + 1
                        ' Each entry is its number, a dot, the label padded to 16 and two spaces.
                        natLine1 = natLine1 & j1 & "." & padright(nat(ij - 1), 16) & "  "
                    End If
                Else
                    If j1 < 6 Then
                        If nat(ij - 1) <> "" Then
                            j1 = j1 + 1
                            natLine2 = natLine2 & j1 & "." & padright(nat(ij - 1), 16) & "  "
                        End If
                    Else
                        If j1 < 9 Then
                            If nat(ij - 1) <> "" Then
                                j1 = j1 + 1
                                natLine3 = natLine3 & j1 & "." & padright(nat(ij - 1), 16) & "  "
                            End If
                        End If
                    End If
                End If
            Next
            ' "Nature of Business :" is 20 characters, so continuation lines indent 20 spaces to
            ' line up under the first entry.
            addline("Nature of Business :" & natLine1)
            If j1 > 3 Then
                addline("                    " & natLine2)
            End If
            If j1 > 6 Then
                addline("                    " & natLine3)
            End If
            ' One line per commodity row: serial, 30-character name, then perc right-aligned in 3
            ' characters with "%", so perc "5" prints "  5%". Only the first row carries the
            ' label.
            For CharIndex = 0 To _ownerSource.Count - 1
                natLine1 = _ownerData.Tables(0).Rows(CharIndex).Item("comprn")
                bname = Val(CharIndex + 1) & "." & padright(natLine1, 30)
                natLine2 = _ownerData.Tables(0).Rows(CharIndex).Item("perc")
                bname1 = natLine2.PadLeft(3) & "%"
                If CharIndex = 0 Then
                    addline("Commodities        :" & bname & bname1)
                Else
                    addline("                    " & bname & bname1)
                End If

            Next
        Next
    End Sub
    ''' <summary>
    ''' Returns "," when the text is non-empty and "" otherwise, so callers can join address parts
    ''' without stray commas.
    ''' </summary>
    Public Function retcomma(ByVal add As String) As String
        If add.Length > 0 Then
            retcomma = ","
        Else
            retcomma = ""
        End If
    End Function

    ''' <summary>
    ''' Lists the customer table when PFlagRep is "CUSTOMER" and the supplier table for any other
    ''' value, for the dealer named by the shared DealerID, which this method reads but never sets.
    ''' </summary>
    Public Sub reportcust()
        On Error Resume Next
        Dim cadd As String, cname As String
        Dim mb As String
        Dim dadlist(20) As String
        Dim cphone As String
        Dim crcno As String
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        _connection.Close()

        ' Master and party tables are in the same dealer database, so one connection serves both
        ' queries.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "assesses_master"
        If PFlagRep = "CUSTOMER" Then

            cmd = New OleDbCommand
            cmd.Connection = _connection
            cmd.CommandText = "select * from customer"
            cmd.ExecuteNonQuery()
            _adapter.SelectCommand = cmd
            _adapter.Fill(_dataSet, "customer")
            _bindingSource.DataSource = _dataSet
            _bindingSource.DataMember = "customer"
            cname = "Customer"

        Else
            cmd = New OleDbCommand
            cmd.Connection = _connection
            cmd.CommandText = "select * from supplier"
            cmd.ExecuteNonQuery()
            _adapter.SelectCommand = cmd
            _adapter.Fill(_dataSet, "supplier")
            _bindingSource.DataSource = _dataSet
            _bindingSource.DataMember = "supplier"
            cname = "Supplier"

        End If
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead(cname & " Register", True)
        addline(" ")
        addline(" ")
        ' The dealer name comes from the first master row and is printed bold and underlined once,
        ' above all the party entries.
        bname = _assessDataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Dealer Name : " & bname)
        addline("-".PadRight(78, "-"c))
        addline(" ")
        For _rowIndex = 0 To _bindingSource.Count - 1
            cname = _dataSet.Tables(0).Rows(_rowIndex).Item("name")
            crcno = _dataSet.Tables(0).Rows(_rowIndex).Item("rcno")
            cadd = _dataSet.Tables(0).Rows(_rowIndex).Item("add")
            cphone = _dataSet.Tables(0).Rows(_rowIndex).Item("phone")
            mb = _dataSet.Tables(0).Rows(_rowIndex).Item("mobile")
            bname = BoldOn & padright(cname, 50) & BoldOff
            bname1 = BoldOn & padright(crcno, 17) & BoldOff
            ' "R.C.No. : " is 10 characters; with the 50-character name and a space the line
            ' reaches 78.
            addline(bname & " " & "R.C.No. : " & bname1)
            bname = padright(cadd, 50)
            addline(bname)
            ' Mid takes characters 51 to 100 for a second address line, so an address longer than
            ' 100 characters is cut at 100 there.
            If cadd.Length > 50 Then
                bname = padright(Mid(cadd, 51, 50), 50)
                addline(bname)
            End If
            bname = padright(cphone, 17)
            bname1 = padright(mb, 16)
            addline("Phone : " & bname & "Mobile : " & bname1)
            addline("-".PadRight(78, "-"c))

        Next
    End Sub
    ''' <summary>
    ''' Prints a boxed table of dealer name, TIN and commodities. For each dealer row, comcon
    ''' replaces _assessDataSet with that dealer's commodities, and the dealer is printed only when
    ''' df is set to -1.
    ''' </summary>
    Public Sub Repcomm()
        On Error Resume Next

        Dim commodityIds(15) As String
        Dim car(20) As String
        Dim df As Integer
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _connection.Close()

        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"

        _connection.Open()

        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses"
        addtoplines(PSTop, str, PSLines, pstopm)

        addline(Space(36) & BoldOn & UnderlineOn & "DEALER" & UnderlineOff & BoldOff)
        addline(DoubleWidthOn & Space(15) & BoldOn & UnderlineOn & "COMMODITIES" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")
        addline("+--------------------------------+------------+------------------------------+")
        addline("|Dealer                          |Tin No.     |Commodities                   |")
        addline("+--------------------------------+------------+------------------------------+")
        For _rowIndex = 0 To _bindingSource.Count - 1
            Call comcon()
            bname = _dataSet.Tables(0).Rows(_rowIndex).Item("Aname")
            bname1 = _dataSet.Tables(0).Rows(_rowIndex).Item("tinno")

            bname = padright(bname, 32)
            bname1 = padright(bname1, 12)

            ' Only the first five of the sixteen slots are filled; the rest stay Nothing.
            commodityIds(0) = CashSaleColumn1
            commodityIds(1) = CashSaleColumn2
            commodityIds(2) = CashSaleColumn3
            commodityIds(3) = CashSaleColumn4
            commodityIds(4) = CashSaleColumn5
            df = 0
            ' When CashSaleCheck1 is True every dealer is printed; otherwise a dealer qualifies
            ' when any of its commodity comid values matches one of the chosen ids. Exit For
            ' leaves only the inner loop, but df stays -1 once set.
            If CashSaleCheck1 = True Then
                df = -1
            Else
                For ColumnIndex = 1 To commodityIds.Length
                    For CharIndex = 0 To _assessBinding.Count - 1
                        If commodityIds(ColumnIndex - 1) = _assessDataSet.Tables(0).Rows(CharIndex).Item("comid") Then
                            df = -1
                            Exit For
                        End If
                    Next
                Next
            End If
            If df = -1 Then
                ColumnIndex = 0
                ' The first commodity shares its line with the dealer name and TIN; later rows
                ' blank those columns with 32 and 12 spaces so the box borders stay aligned.
                For ColumnIndex = 0 To _assessBinding.Count - 1
                    If ColumnIndex > 0 Then
                        bname = Space(32)
                        bname1 = Space(12)
                    End If
                    ' car has 21 slots (0 to 20); from a 22nd commodity on, the indexing fails
                    ' and, with errors resumed, those rows print nothing.
                    car(ColumnIndex) = Val(ColumnIndex + 1) & "." & _assessDataSet.Tables(0).Rows(ColumnIndex).Item("comprn")
                    car(ColumnIndex) = padright(car(ColumnIndex), 30)
                    addline("|" & bname & "|" & bname1 & "|" & car(ColumnIndex) & "|")
                Next
                ' After the loop ColumnIndex equals the commodity count, so it is 0 only for a
                ' dealer with no commodities, which then gets one row with an empty commodity
                ' column.
                If ColumnIndex = 0 Then
                    addline("|" & bname & "|" & bname1 & "|" & Space(30) & "|")

                End If
                addline("+--------------------------------+------------+------------------------------+")
            End If
        Next
    End Sub
    ''' <summary>
    ''' Loads the commodities of the dealer at the current _rowIndex of _dataSet into _assessDataSet
    ''' and _assessBinding, replacing whatever those shared fields held before.
    ''' </summary>
    Public Sub comcon()
        On Error Resume Next
        DealerID = _dataSet.Tables(0).Rows(_rowIndex).Item("id")
        ApplicationConnection = New OleDbConnection
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        ApplicationConnection.Close()

        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"

        ApplicationConnection.Open()

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from commodities"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "commodities")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "commodities"
    End Sub
    ''' <summary>
    ''' Asks for the text only while recallflag is False, then sets it, so later calls reuse the
    ''' same itxt until recallflag is reset. Cancelling InputBox returns an empty string, which
    ''' prints as a blank centered line.
    ''' </summary>
    Public Sub AddUserMsg(Optional ByVal AllowBlankLn As Boolean = True, Optional ByVal MsgHead As String = "MELVIZA")
        If recallflag = False Then
            itxt = ""
            itxt = InputBox("NO DATA FOR PARTICULAR PERIOD !" + vbCrLf + "Enter the Text you want to Print in form ..." + vbCrLf + "(maximum 76 character)", MsgHead, "As per Attached Sheet")
            recallflag = True
        End If

        If AllowBlankLn = True Then addline(" ")
        ' The text is centered in the same 78-character width the reports use.
        addline(padcentre(itxt, 78))
        If AllowBlankLn = True Then addline(" ")
    End Sub
End Class
