' Prints fixed-width, 78-column text registers for a tax-return program from Access (.mdb)
' databases under StrDataDir\Data\<FinancialYear>. A central Assesses.mdb lists the dealers, and
' each dealer has its own Assesses_master.mdb in a folder named by its id. Each report method
' resets the shared counters, calls InitializeReport, writes headings through addtoplines and
' MainRepHead, and then appends lines with addline, using printer control strings such as BoldOn.
' The methods pass state through class fields: dealreg and comcon set DealerID from the central
' row, comcon reads the _dataSet and _rowIndex that Repcomm sets, reportcust needs DealerID
' already chosen, and Prnt202ChalDet needs an open _connection and a filled _assessesDataSet.
' AddUserMsg prints a line the user types when a period has no data, and it asks for that text
' only once.
Imports System.Data.OleDb
Imports System.Drawing.Printing


Partial Public Class TaxFormReport

    ''' <summary>
    ''' Builds the dealer register: one block per row of the central assesses table, filled from
    ''' that dealer's own master, nature and commodities tables.
    ''' </summary>
    Public Sub dealreg()
        ' With On Error Resume Next, a failing statement such as opening a missing dealer database
        ' or converting a null column is skipped, and the report goes on with the next statement.
        On Error Resume Next

        Dim add, nm As String
        Dim nat() As String
        Dim natIndex, k1, k2, k3, natCount As Integer
        Dim cstno, dlrname, email, fileno As String
        Dim lumpsum As Integer
        Dim msg As String
        Dim nat1(20) As String
        ReDim nat(15)
        Dim ltype, panno, phno, ptr, mob, str1, cont, cont1, cont2, tinno, rtype As String
        ' Resets the class-level counters used by the line-output routines before
        ' InitializeReport, so the register starts from zero.
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()

        ' Called before the shared connection, adapter, data set and binding source fields are
        ' replaced with new objects below.
        closeconnection()

        _connection = New System.Data.OleDb.OleDbConnection
        cmd = New System.Data.OleDb.OleDbCommand
        _dataAdapter = New System.Data.OleDb.OleDbDataAdapter
        _dataSet = New System.Data.DataSet
        _bindingSource = New System.Windows.Forms.BindingSource

        _connection.Close()
        ' The central database for the selected financial year holds one row per dealer, with id,
        ' lumpsum and status.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        _connection.Open()
        cmd = New System.Data.OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        ' Fill does the actual reading; rows are then reached by index through _dataSet.Tables(0),
        ' and _bindingSource.Count gives the loop bound.
        _dataAdapter.Fill(_dataSet, "assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses"

        addtoplines(PSTop, str, PSLines, pstopm)

        MainRepHead("DEALER REGISTER", True)
        addline(" ")
        ' _rowIndex is zero-based and walks the central rows; _assessIndex is the one-based serial
        ' number printed on each block's separator line.
        For _rowIndex = 0 To _bindingSource.Count - 1
            _assessIndex = _rowIndex + 1
            ' The dealer id names the sub-folder whose Assesses_master.mdb holds this dealer's
            ' details.
            DealerID = CStr(_dataSet.Tables(0).Rows(_rowIndex).Item("id"))

            _assessesConnection = New System.Data.OleDb.OleDbConnection
            _assessesCommand = New System.Data.OleDb.OleDbCommand
            _assessesAdapter = New System.Data.OleDb.OleDbDataAdapter
            _assessesDataSet = New System.Data.DataSet
            _assessesBindingSource = New System.Windows.Forms.BindingSource


            _assessesConnection.Close()
            ' Each iteration builds a fresh connection and data set, so no rows from the previous
            ' dealer stay in _assessesDataSet.
            _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
            _assessesConnection.Open()
            _assessesCommand = New System.Data.OleDb.OleDbCommand
            _assessesCommand.Connection = _assessesConnection
            _assessesCommand.CommandText = "select * from assesses_master"
            _assessesCommand.ExecuteNonQuery()
            _assessesAdapter.SelectCommand = _assessesCommand
            _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
            _assessesBindingSource.DataSource = _assessesDataSet
            _assessesBindingSource.DataMember = "assesses_master"


            _assessAdapter = New System.Data.OleDb.OleDbDataAdapter
            _assessDataSet = New System.Data.DataSet
            _assessBindingSource = New System.Windows.Forms.BindingSource

            _assessCommand = New System.Data.OleDb.OleDbCommand
            ' The nature and commodities queries reuse the dealer's connection that was opened
            ' just above.
            _assessCommand.Connection = _assessesConnection
            _assessCommand.CommandText = "select * from nature"
            _assessCommand.ExecuteNonQuery()
            _assessAdapter.SelectCommand = _assessCommand
            _assessAdapter.Fill(_assessDataSet, "nature")
            _assessBindingSource.DataSource = _assessDataSet
            _assessBindingSource.DataMember = "nature"


            _ownerAdapter = New System.Data.OleDb.OleDbDataAdapter
            _ownerDataSet = New System.Data.DataSet
            _ownerBinding = New System.Windows.Forms.BindingSource

            _ownerCommand = New System.Data.OleDb.OleDbCommand
            _ownerCommand.Connection = _assessesConnection
            _ownerCommand.CommandText = "select * from commodities"
            _ownerCommand.ExecuteNonQuery()
            _ownerAdapter.SelectCommand = _ownerCommand
            _ownerAdapter.Fill(_ownerDataSet, "commodities")
            _ownerBinding.DataSource = _ownerDataSet
            _ownerBinding.DataMember = "commodities"

            ' Every detail field is read from the first row of assesses_master, so a dealer master
            ' database is expected to hold that row.
            dlrname = _assessesDataSet.Tables(0).Rows(0).Item("bname")
            tinno = _assessesDataSet.Tables(0).Rows(0).Item("tinno")
            rtype = _assessesDataSet.Tables(0).Rows(0).Item("type")
            ' The return type is printed in an 8-column bold field; "Quarterly" is 9 characters
            ' and is shortened to the 7-character "Q-terly".
            If rtype = "Quarterly" Then rtype = "Q-terly"

            ' retcomma adds a comma only after a non-empty part. For example, rbfno "12", an empty
            ' building and alw "Main Rd" give "12,Main Rd".
            add = _assessesDataSet.Tables(0).Rows(0).Item("rbfno") & retcomma(_assessesDataSet.Tables(0).Rows(0).Item("rbfno")) & _assessesDataSet.Tables(0).Rows(0).Item("building") & retcomma(_assessesDataSet.Tables(0).Rows(0).Item("building")) & _assessesDataSet.Tables(0).Rows(0).Item("alw")

            cstno = _assessesDataSet.Tables(0).Rows(0).Item("cstno")
            lumpsum = 0
            ' Lumpsum and status come from the central assesses row, not from the dealer master.
            lumpsum = _dataSet.Tables(0).Rows(_rowIndex).Item("lumpsum")

            ' Only the value 1 prints as Lumpsum; 0 and any other value print as Regular.
            If lumpsum = 0 Then
                ltype = "Regular"
            Else
                If lumpsum = 1 Then
                    ltype = "Lumpsum"
                Else
                    ltype = "Regular"
                End If

            End If
            ' The second address line is built as post office, city, district, then a hyphen and
            ' the pincode, with the same comma rule as the first line.
            nm = _assessesDataSet.Tables(0).Rows(0).Item("postoffice") & retcomma(_assessesDataSet.Tables(0).Rows(0).Item("postoffice")) & _assessesDataSet.Tables(0).Rows(0).Item("city") & retcomma(_assessesDataSet.Tables(0).Rows(0).Item("city")) & _assessesDataSet.Tables(0).Rows(0).Item("district") & "-" & _assessesDataSet.Tables(0).Rows(0).Item("pincode")
            panno = CStr(_assessesDataSet.Tables(0).Rows(0).Item("panno"))
            str1 = CStr(_dataSet.Tables(0).Rows(_rowIndex).Item("status"))
            fileno = CStr(_assessesDataSet.Tables(0).Rows(0).Item("fileno"))
            phno = CStr(_assessesDataSet.Tables(0).Rows(0).Item("tpno"))
            msg = CStr(_assessesDataSet.Tables(0).Rows(0).Item("mobile"))
            ' The enroll column is printed after the "PTE:" label, and the regno column (held in
            ' mob) after the "PTR:" label.
            ptr = CStr(_assessesDataSet.Tables(0).Rows(0).Item("enroll"))
            email = CStr(_assessesDataSet.Tables(0).Rows(0).Item("emailid"))
            mob = CStr(_assessesDataSet.Tables(0).Rows(0).Item("regno"))
            Dim str4 As String = _assessesDataSet.Tables(0).Rows(0).Item("website")
            ' The separator is always 78 characters wide. For dealer 12, the text is "12" followed
            ' by 76 dashes.
            addline(_assessIndex & "-".PadLeft(78 - CStr(_assessIndex).Length, "-"c))
            bname = BoldOn & padright(dlrname, 50) & BoldOff
            bname1 = BoldOn & padright(tinno, 14) & BoldOff
            bname2 = BoldOn & padright(rtype, 8) & BoldOff
            ' Line layout: 50-column bold name, " TIN: ", 14-column bold TIN, then the 8-column
            ' return type.
            addline(bname & " TIN: " & bname1 & bname2)
            bname = padright(add, 50)
            bname1 = padright(cstno, 14)
            bname2 = BoldOn & padright(ltype, 8) & BoldOff

            addline(bname & " CST: " & bname1 & bname2)

            bname = padright(nm, 50)
            bname1 = padright(panno, 14)
            bname2 = padright(bname2, 8)
            addline(bname & " PAN: " & bname1 & bname2)

            bname = padright(str1, 42)
            bname1 = padright(ptr, 14)
            bname2 = padright(bname2, 8)
            addline("Status: " & bname & " PTE: " & bname1 & bname2)

            bname = padright(phno, 19)
            bname1 = padright(mob, 14)
            bname2 = padright(bname2, 8)
            bname3 = padright(msg, 16)
            addline("Phone : " & bname & "Mobile:" & bname3 & " PTR: " & bname1 & bname2)

            bname = padright(email, 42)
            bname1 = padright(bname1, 14)
            bname2 = padright(bname2, 8)
            addline("E-mail: " & bname & "      " & bname1 & bname2)


            bname = padright(str4, 42)
            bname1 = BoldOn & padright(fileno, 14) & BoldOff

            addline("Web   : " & bname & " FNo: " & bname1)
            natCount = 1
            ' ReDim without Preserve empties the array, so business natures flagged for the
            ' previous dealer do not carry over.
            ReDim nat(20)
            If _assessBindingSource.Count > 0 Then


                ' Columns 1 to 14 of the first nature row are flags; column 0 is not read, and a
                ' value of 1 marks the nature named by retnat for that column.
                For _charIndex = 1 To 14

                    If _assessDataSet.Tables(0).Rows(0).Item(_charIndex) = 1 Then

                        ' The slot index follows the column position, so unflagged slots stay
                        ' empty and the grouping loop below skips them.
                        nat(_charIndex - 1) = retnat(_charIndex)
                        natCount = natCount + 1
                    End If

                Next
            End If

            cont = ""
            cont1 = ""
            cont2 = ""

            k1 = 0
            k2 = 0
            k3 = 0

            ' Non-empty natures are numbered in order and grouped three per line. With 5 flagged
            ' natures, cont holds 1 to 3 and cont1 holds 4 and 5. Natures after the ninth are not
            ' printed.
            For natIndex = 1 To nat.Length

                If k1 < 3 Then
                    If nat(natIndex - 1) <> "" Then
                        k1 += 1

                        cont = cont & k1 & "." & padright(nat(natIndex - 1), 16) & "  "
                    End If
                Else
                    If k1 < 6 Then
                        If nat(natIndex - 1) <> "" Then
                            k1 += 1

                            cont1 = cont1 & k1 & "." & padright(nat(natIndex - 1), 16) & "  "

                        End If
                    Else
                        If k1 < 9 Then
                            If nat(natIndex - 1) <> "" Then
                                k1 += 1

                                cont2 = cont2 & k1 & "." & padright(nat(natIndex - 1), 16) & "  "

                            End If
                        End If
                    End If

                End If
            Next natIndex
            ' The 20-character label "Nature of Business :" matches the 20 spaces used to indent
            ' the continuation lines, so the columns line up.
            addline("Nature of Business :" & cont)

            ' A continuation line is printed only when its group received entries: more than 3
            ' natures for cont1, more than 6 for cont2.
            If k1 > 3 Then
                addline("                    " & cont1)
            End If
            If k1 > 6 Then
                addline("                    " & cont2)
            End If

            ' Each commodity is printed with its serial number, a 30-column name and its
            ' percentage; only the first row carries the "Commodities" label.
            For _charIndex = 0 To _ownerBinding.Count - 1
                cont = _ownerDataSet.Tables(0).Rows(_charIndex).Item("comprn")
                bname = Val(_charIndex + 1) & "." & padright(cont, 30)
                cont1 = _ownerDataSet.Tables(0).Rows(_charIndex).Item("perc")

                ' The percentage is right-aligned in 3 characters before the sign, so "5" prints
                ' as "  5%".
                bname1 = cont1.PadLeft(3) & "%"
                If _charIndex = 0 Then
                    addline("Commodities        :" & bname & bname1)
                Else
                    addline("                    " & bname & bname1)
                End If

            Next

        Next

    End Sub

    ''' <summary>
    ''' Returns "," when the text is non-empty and "" otherwise, so empty address parts do not leave
    ''' doubled commas.
    ''' </summary>
    Function retcomma(ByVal add As String) As String


        If add.Length > 0 Then
            retcomma = ","
        Else
            retcomma = ""
        End If

    End Function


    ''' <summary>
    ''' Prints the customer or supplier register of the dealer whose DealerID is already set;
    ''' PFlagRep chooses which table is read.
    ''' </summary>
    Public Sub reportcust()
        On Error Resume Next

        Dim cont As String
        Dim narr(20) As String
        Dim add, tinno As String
        Dim addr, phno As String

        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()

        closeconnection()

        _connection = New System.Data.OleDb.OleDbConnection
        cmd = New System.Data.OleDb.OleDbCommand
        _dataAdapter = New System.Data.OleDb.OleDbDataAdapter
        _dataSet = New System.Data.DataSet
        _bindingSource = New System.Windows.Forms.BindingSource
        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessesDataSet = New System.Data.DataSet
        _assessesBindingSource = New System.Windows.Forms.BindingSource
        _connection.Close()


        ' Only this dealer's database is opened here; DealerID must already hold a valid folder
        ' name.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "assesses_master"

        ' Any PFlagRep value other than "CUSTOMER" gives the supplier register.
        If PFlagRep = "CUSTOMER" Then
            cmd = New System.Data.OleDb.OleDbCommand
            cmd.Connection = _connection

            cmd.CommandText = "select * from customer"
            cmd.ExecuteNonQuery()
            _dataAdapter.SelectCommand = cmd
            _dataAdapter.Fill(_dataSet, "customer")
            _bindingSource.DataSource = _dataSet
            _bindingSource.DataMember = "customer"
            cont = "Customer"
        Else

            cmd = New System.Data.OleDb.OleDbCommand
            cmd.Connection = _connection

            cmd.CommandText = "select * from supplier"
            cmd.ExecuteNonQuery()
            _dataAdapter.SelectCommand = cmd
            _dataAdapter.Fill(_dataSet, "supplier")
            _bindingSource.DataSource = _dataSet
            _bindingSource.DataMember = "supplier"
            cont = "Supplier"
        End If

        addtoplines(PSTop, str, PSLines, pstopm)

        MainRepHead(cont & " Register", True)
        addline(" ")
        addline(" ")
        ' The dealer name heading comes from the first assesses_master row, in bold and underlined
        ' within 50 columns.
        bname = _assessesDataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Dealer Name : " & bname)
        addline("-".PadRight(78, "-"c))
        addline(" ")
        ' Each customer or supplier block has a bold name and R.C. number line, the address, a
        ' phone line and a 78-dash rule.
        For _rowIndex = 0 To _bindingSource.Count - 1

            cont = _dataSet.Tables(0).Rows(_rowIndex).Item("name")
            tinno = _dataSet.Tables(0).Rows(_rowIndex).Item("rcno")
            add = _dataSet.Tables(0).Rows(_rowIndex).Item("add")
            addr = _dataSet.Tables(0).Rows(_rowIndex).Item("phone")
            phno = _dataSet.Tables(0).Rows(_rowIndex).Item("mobile")
            bname = BoldOn & padright(cont, 50) & BoldOff
            bname1 = BoldOn & padright(tinno, 17) & BoldOff

            addline(bname & " R.C.No. : " & bname1)

            bname = padright(add, 50)
            addline(bname)
            ' Addresses longer than 50 characters get a second line with characters 51 to 100. A
            ' 70-character address prints its last 20 characters there, padded to 50.
            If add.Length > 50 Then
                bname = padright(Mid(add, 51, 50), 50)
                addline(bname)

            End If
            bname = padright(addr, 17)
            bname1 = padright(phno, 16)

            addline("Phone : " & bname & "Mobile : " & bname1)
            addline("-".PadRight(78, "-"c))
        Next


    End Sub

    ''' <summary>
    ''' Prints a boxed table of dealers with their TIN and commodity list. When CashSaleFlag1 is
    ''' False, it prints only dealers whose commodities match one of the CashSaleText ids.
    ''' </summary>
    Public Sub Repcomm()
        On Error Resume Next

        Dim narr(20) As String
        Dim cont2(15) As String

        Dim contv As Integer
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()

        closeconnection()

        _connection = New System.Data.OleDb.OleDbConnection
        cmd = New System.Data.OleDb.OleDbCommand
        _dataAdapter = New System.Data.OleDb.OleDbDataAdapter
        _dataSet = New System.Data.DataSet
        _bindingSource = New System.Windows.Forms.BindingSource

        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        _connection.Open()
        cmd = New System.Data.OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses"

        addtoplines(PSTop, str, PSLines, pstopm)

        ' 36 spaces centre the 6-letter "DEALER" in 78 columns: (78 - 6) / 2 = 36.
        addline(Space(36) & BoldOn & UnderlineOn & "DEALER" & UnderlineOff & BoldOff)
        addline(DoubleWidthOn & Space(15) & BoldOn & UnderlineOn & "COMMODITIES" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")

        ' Column widths are 32, 12 and 30; with the four border characters the rule is 78 wide.
        addline("+--------------------------------+------------+------------------------------+")
        addline("|Dealer                          |Tin No.     |Commodities                   |")
        addline("+--------------------------------+------------+------------------------------+")
        For _rowIndex = 0 To _bindingSource.Count - 1


            ' Loads the commodities of the dealer at _rowIndex into _assessesDataSet and
            ' _assessesBindingSource, which the loops below read.
            comcon()
            bname = (_dataSet.Tables(0).Rows(_rowIndex).Item("Aname"))
            bname1 = _dataSet.Tables(0).Rows(_rowIndex).Item("tinno")
            bname = padright(bname, 32)
            bname1 = padright(bname1, 12)

            ' The first five slots receive the selected commodity ids to match against each
            ' dealer's comid values.
            cont2(0) = CashSaleText1
            cont2(1) = CashSaleText2
            cont2(2) = CashSaleText3
            cont2(3) = CashSaleText4
            cont2(4) = CashSaleText5

            contv = 0

            ' contv becomes -1 as soon as any comid equals any selected id. When CashSaleFlag1 is
            ' True, no check is made and every dealer is printed.
            If CashSaleFlag1 = False Then

                For _assessIndex = 1 To cont2.Length

                    For _charIndex = 0 To _assessesBindingSource.Count - 1

                        If cont2(_assessIndex - 1) = _assessesDataSet.Tables(0).Rows(_charIndex).Item("comid") Then
                            ' Exit For leaves only the inner row loop; the outer loop keeps
                            ' running, but contv stays -1.
                            contv = -1
                            Exit For


                        End If
                    Next
                Next
            Else

                contv = -1

            End If
            If contv = -1 Then
                _assessIndex = 0

                For _assessIndex = 0 To _assessesBindingSource.Count - 1
                    ' Only the first commodity row shows the dealer name and TIN; later rows blank
                    ' those columns to their widths of 32 and 12.
                    If _assessIndex > 0 Then
                        bname = Space(32)
                        bname1 = Space(12)
                    End If
                    narr(_assessIndex) = Val(_assessIndex + 1) & "." & _assessesDataSet.Tables(0).Rows(_assessIndex).Item("comprn")
                    narr(_assessIndex) = padright(narr(_assessIndex), 30)

                    addline("|" & bname & "|" & bname1 & "|" & narr(_assessIndex) & "|")
                Next
                ' After a For loop the counter is one past the last value, so it is still 0 only
                ' when the dealer had no commodity rows. That dealer then gets a single row with
                ' an empty commodity column.
                If _assessIndex = 0 Then
                    addline("|" & bname & "|" & bname1 & "|" & Space(30) & "|")
                End If

                addline("+--------------------------------+------------+------------------------------+")
            End If
        Next

    End Sub

    ''' <summary>
    ''' Opens the database of the dealer at _rowIndex in _dataSet and fills _assessesDataSet and
    ''' _assessesBindingSource with its commodities table.
    ''' </summary>
    Public Sub comcon()
        On Error Resume Next
        ' Needs _dataSet filled with central assesses rows and _rowIndex set by the caller;
        ' Repcomm does both before each call.
        DealerID = CStr(_dataSet.Tables(0).Rows(_rowIndex).Item("id"))

        _assessesConnection = New System.Data.OleDb.OleDbConnection
        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessesDataSet = New System.Data.DataSet
        _assessesBindingSource = New System.Windows.Forms.BindingSource


        _assessesConnection.Close()
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _assessesConnection.Open()
        _assessesCommand = New System.Data.OleDb.OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from commodities"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "commodities")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "commodities"

    End Sub

    ''' <summary>
    ''' Prints a centred note for a period with no data. The first call asks for the text, and later
    ''' calls reuse it while recallflag stays True.
    ''' </summary>
    Public Sub AddUserMsg(Optional ByVal AllowBlankLn As Boolean = True)
        ' The InputBox default text is offered. Cancelling returns an empty string, which then
        ' prints as a blank centred line.
        If recallflag = False Then
            itxt = ""
            itxt = InputBox("NO DATA FOR PARTICULAR PERIOD !" & vbCrLf _
                            & "Enter the Text you want to Print in form ..." & vbCrLf _
                            & "(maximum 76 character)" _
                            , "MELVIZA" _
                            , "As per Attached Sheet")
            recallflag = True
        End If

        If AllowBlankLn = True Then addline(" ")
        ' The note is centred in the 78-column page width; AllowBlankLn adds a blank line above
        ' and below it.
        addline(padcentre(itxt, 78))
        If AllowBlankLn = True Then addline(" ")
    End Sub


    ''' <summary>
    ''' Prints the tax-paid challan table and its total, taking rows either from the already loaded
    ''' return-202 data or from the challan table, as the user chooses.
    ''' </summary>
    Public Function Prnt202ChalDet()
        ' print challan details.. from form 202
        Dim v1 As Double
        v1 = 0
        ' These fields must already hold objects when this runs, because Dispose is called on them
        ' before new ones are created.
        _challanCommand.Dispose()
        _challanAdapter.Dispose()
        _challanSource.Dispose()
        _challanData.Dispose()

        Try
            _challanCommand = New System.Data.OleDb.OleDbCommand
            _challanAdapter = New System.Data.OleDb.OleDbDataAdapter
            _challanData = New System.Data.DataSet
            _challanSource = New System.Windows.Forms.BindingSource

            ' Uses the _connection the caller left open; the query reads the challan table of that
            ' database.
            _challanCommand.Connection = _connection
            _challanCommand.CommandText = "select * from challan"
            _challanCommand.ExecuteNonQuery()
            _challanAdapter.SelectCommand = _challanCommand
            _challanAdapter.Fill(_challanData, "challan")
            _challanSource.DataSource = _challanData
            _challanSource.DataMember = "challan"
        Catch ex As Exception
            ' On failure the message shows Err.Description, and the method goes on; _challanSource
            ' then has no rows, so the challan choice prints nothing.
            MsgBox("ERR/R205/3 : " & Err.Description)
        End Try

        If MsgBox("PAYMENT OF TAX" _
                    & vbCrLf & "GET VALUES FROM RETURN 202 ?" _
                    & vbCrLf & vbCrLf + "(YES - FROM RETURN 202,  NO - FROM CHALLAN DETAILS)", MsgBoxStyle.YesNo, "FORM 202 - TAX PAID DETAILS") = MsgBoxResult.Yes Then
            'return 202..................
            If _assessesBindingSource.Count > 0 Then
                addline("------------------------------------------------------------------------------")
                addline("Challan Date  Challan No.           Amount Paid   Bank                        ")
                addline("------------------------------------------------------------------------------")

                ' Rows are read by the binding source Position, which MoveFirst sets to 0 and each
                ' MoveNext moves one step, keeping it equal to _rowIndex.
                _assessesBindingSource.MoveFirst()
                v1 = 0

                For _rowIndex = 0 To _assessesBindingSource.Count - 1
                    ' Rows whose fdate equals "31/03/" followed by FinancialYear plus one are left
                    ' out of both the listing and the total.
                    If _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("fdate") <> "31/03/" & (CDbl(FinancialYear) + 1) Then

                        bname = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("dateofpay")
                        bname1 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("chalno")
                        bname2 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("chalamt")
                        bname3 = _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("bank")
                        addline(padright(bname, 14) & padright(bname1, 20) & bname2.PadLeft(13) & Space(3) & padright(bname3, 29))
                        ' v1 adds each chalamt converted to a number, so the total covers only the
                        ' printed rows.
                        v1 = v1 + _assessesDataSet.Tables(0).Rows(_assessesBindingSource.Position).Item("chalamt")
                    End If
                    _assessesBindingSource.MoveNext()
                Next
                addline("------------------------------------------------------------------------------")
                bname2 = v1
                ' Date (14) plus challan number (20) is 34 columns, so the 13-wide right-aligned
                ' total sits under the amount column.
                addline(Space(34) & bname2.PadLeft(13))

            End If
        Else
            'from challan table.............
            If _challanSource.Count > 0 Then
                addline("------------------------------------------------------------------------------")
                addline("Challan Date  Challan No.           Amount Paid   Bank                        ")
                addline("------------------------------------------------------------------------------")

                _challanSource.MoveFirst()

                ' This path prints every challan row with no date filter, summing the total column
                ' into v1.
                For _rowIndex = 0 To _challanSource.Count - 1

                    bname = _challanData.Tables(0).Rows(_challanSource.Position).Item("date")
                    bname1 = _challanData.Tables(0).Rows(_challanSource.Position).Item("challanno")
                    bname2 = _challanData.Tables(0).Rows(_challanSource.Position).Item("total")
                    bname3 = _challanData.Tables(0).Rows(_challanSource.Position).Item("bankname")
                    addline(padright(bname, 14) & padright(bname1, 20) & bname2.PadLeft(13) & Space(3) & padright(bname3, 29))
                    v1 = v1 + _challanData.Tables(0).Rows(_challanSource.Position).Item("total")
                    _challanSource.MoveNext()
                Next
                addline("------------------------------------------------------------------------------")
                bname2 = v1
                addline(Space(34) & bname2.PadLeft(13))

            End If

        End If

        ' The challan objects created in this call are released once printing is done.
        _challanCommand.Dispose()
        _challanAdapter.Dispose()
        _challanSource.Dispose()
        _challanData.Dispose()

        ' The numbered-13 command, adapter, binding source and data set are disposed here too;
        ' they must hold objects from an earlier caller.
        _command13.Dispose()
        _dataAdapter13.Dispose()
        _bindingSource13.Dispose()
        _dataSet13.Dispose()
    End Function


End Class
