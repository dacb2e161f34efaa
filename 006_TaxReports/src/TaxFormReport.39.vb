' Builds the text of a tax-period list form and its declaration, for the 201 or 202 form family
' chosen by PFlagRep. report201ABC opens the dealer's Assesses_master.mdb for the chosen financial
' year and reads the first dealer row for the registration number and business name. It works out
' the period from PeriodOneIndex, then writes the title, column heads, an optional stock table and
' the signatory block through addline. It relies on class state set elsewhere, such as the data
' directory, the Printft fields and the printer control strings, and it shares bname, marr and the
' data objects with the rest of the class.
Partial Public Class TaxFormReport

    Public Sub report201ABC()
        ' With Resume Next, a failing step is skipped and the report keeps going. For example, if
        ' the table has no rows, the Rows(0) reads in the header are skipped and bname keeps
        ' whatever it held before.
        On Error Resume Next
        ' The page and line counters are zeroed before InitializeReport, so a new run does not
        ' carry over counts from an earlier one.
        PSLines = 0
        count = 1
        countline = 0

        InitializeReport()
        closeconnection()

        _connection = New OleDb.OleDbConnection
        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource


        _connection.Close()
        ' The path is data dir, \Data\, year, dealer, then Assesses_master.mdb, so each dealer and
        ' financial year has its own file. The same open connection also serves the owner query
        ' below.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        ''then commandtext to the SELECT command
        _assessCommand = New OleDb.OleDbCommand()
        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from assesses_master"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        ''fill bindingsource
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBindingSource.DataSource = _assessDataSet
        _assessBindingSource.DataMember = "assesses_master"
        ''intialize variables

        _ownerCommand = New OleDb.OleDbCommand
        _ownerAdapter = New OleDb.OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource

        ''then commandtext to the SELECT command
        _ownerCommand = New OleDb.OleDbCommand()
        _ownerCommand.Connection = _connection
        _ownerCommand.CommandText = "select * from owner"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand
        ''fill bindingsource
        _ownerAdapter.Fill(_ownerDataSet, "owner")
        _ownerBinding.DataSource = _ownerDataSet
        _ownerBinding.DataMember = "owner"


        ''intialize variables

        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource


        ' Turns the period index into a month number: index 0 gives 4, 8 gives 12, 9 gives 1 and
        ' 11 gives 3. When PrintfC1t is empty, _periodMonth keeps its earlier value.
        If PrintfC1t <> "" Then
            If PeriodOneIndex <= 8 Then
                _periodMonth = PeriodOneIndex + 4

            Else
                _periodMonth = PeriodOneIndex - 8

            End If

        End If
        Dim x As Integer
        x = 0
        ' marr(0) and marr(1) are the start and end of the period as text. They are printed as
        ' they are, and they are also converted into bdate1 and bdate2.
        marr = retperiod(_periodMonth)
        bdate1 = retmdy(marr(0))
        bdate2 = retmdy(marr(1))
        Dim st As String, st1 As String, st2 As String
        st = ""
        st1 = ""
        st2 = ""
        ' x decides whether the stock table is printed. If PFlagRep matches neither form, the
        ' title lines stay empty and x stays 0.
        If PFlagRep = "Form201ABC" Then
            ' DefaultButton2 makes No the default answer, so pressing Enter leaves out the stock
            ' form.
            If MsgBox("Want to Print FORM 201C for Stock ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                x = 1
                st = "FORM 201A/201B/201C"
            Else
                x = 0
                st = "FORM 201A/201B"
            End If
            st1 = "[See sub-rule (2)of rule 19]"
            st2 = "A.  List showing sales/Purchase of goods to registered dealers."

        ElseIf PFlagRep = "Form202ABC" Then
            If MsgBox("Want to Print FORM 202C AS PURCHASE LIST ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                x = 1
                st = "FORM 202B/202C"
            Else
                st = "FORM 202A/202B"
            End If
            ' x is set to 0 after the prompt, so for this form only the title changes with the
            ' answer, and the stock table is not printed.
            x = 0
            st1 = "[See sub-rule (3)of rule 19]"
            st2 = "A.  List showing purchase/sales of goods to registered dealers."

        End If

        addtoplines(PSTop, str, PSLines, pstopm)
        ' The longer three-form title gets a 21-space indent instead of 26, which offsets its
        ' extra length in double width.
        If x = 1 Then

            Me.addline(Space(21) & Me.DoubleWidthOn & Me.BoldOn & Me.UnderlineOn & st & Me.UnderlineOff & Me.BoldOff & Me.DoubleWidthOff)
            addline(padcentre("[List of Sale/Purchase/Inventory]", 78))
        Else
            Me.addline(Space(26) & Me.DoubleWidthOn & Me.BoldOn & Me.UnderlineOn & st & Me.UnderlineOff & Me.BoldOff & Me.DoubleWidthOff)
            addline(padcentre("[List of Sale/Purchase]", 78))
        End If
        addline(padcentre(st1, 78))
        addline(" ")


        ' Column 23 of the first dealer row is printed as the registration number and column 14 as
        ' the business name. Each value is padded before the bold and underline codes are added,
        ' so the visible field width stays fixed.
        bname = _assessDataSet.Tables(0).Rows(0).Item(23)
        Me.bname = Me.BoldOn & Me.UnderlineOn & padright(bname, 15) & Me.UnderlineOff & Me.BoldOff
        Me.addline("Registration No.          : " & bname)
        bname = _assessDataSet.Tables(0).Rows(0).Item(14)
        Me.bname = Me.BoldOn & Me.UnderlineOn & padright(bname, 50) & Me.UnderlineOff & Me.BoldOff
        Me.addline("Name & style of business  : " & bname)
        Me.addline("Tax Period                : From " & Me.BoldOn & marr(0) & Me.BoldOff & " To " & Me.BoldOn & marr(1) & Me.BoldOff)


        addline(" ")
        ostr = "List of sale/purchase of good against tax invoice in the State"
        addline(Me.BoldOn & ostr & Me.BoldOff)
        addline(" ")
        ' Table rules are 133 dashes in condensed mode, wider than the 78-column lines used for
        ' normal text.
        addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
        addline(CondenceOn & "Sr.    Tax         Date        Name with RC No. of the registered                 Turnover of sale/purchase of taxable goods         " & CondenceOff)
        addline(CondenceOn & "No.    invoice No.             Dealer to whom goods sold/purchased                                                                   " & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
        addline(CondenceOn & "                                           (a)                                                (b)                                    " & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
        addline(CondenceOn & "                               (I)                        (II)                                          Value of                     " & CondenceOff)
        addline(CondenceOn & "                               Name                      R.C.No.       Goods with HSN                      Goods       Tax      Total" & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
        ' AddUserMsg is called where the table body goes, between the column heads and the closing
        ' rule.
        Me.AddUserMsg(True)
        addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
        addline(" ")
        addline(" ")
        addline(" ")
        addline(" ")
        ' The stock table, with godown, HSN and quantity columns, is printed only when x is 1.
        If x = 1 Then
            ostr = "Balance of stock at the end of the tax period ending on " & Me.BoldOn & marr(1) & Me.BoldOff
            addline(Me.BoldOn & ostr & Me.BoldOff)
            addline(" ")
            addline(Me.BoldOn & "Godown No." & Me.BoldOff)
            addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
            addline(CondenceOn & "Sr.    Name of Commodity                                    HSN Code                         Quantity                     approximate" & CondenceOff)
            addline(CondenceOn & "No.                                                                           Opening    Incoming    Outgoing     Closing    Value of" & CondenceOff)
            addline(CondenceOn & "                                                                              balance  during the  during the     balance     closing" & CondenceOff)
            addline(CondenceOn & "                                                                                       tax period  tax period                 balance" & CondenceOff)
            addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
            Me.AddUserMsg(True)
            addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
            addline(" ")
            addline(" ")
        End If


        addline(Me.BoldOn & padcentre(Me.UnderlineOn & "DECLARATION" & UnderlineOff, 78) & Me.BoldOff)

        addline(" ")
        addline(" ")
        ' bname is reused for each declaration field. The raw value is assigned first, then
        ' replaced by its padded, bold and underlined form before it is printed.
        bname = Printft3t

        Me.bname = Me.BoldOn & Me.UnderlineOn & padright(bname, 42) & Me.UnderlineOff & Me.BoldOff
        addline("     I " & bname & " ( name of CAPITALS ), hereby")
        addline("declare that the contents of the above lists and tables are true  and  correct")
        addline("and nothing has been concealed therein.")
        addline(" ")
        addline(" ")
        bname = Printft2t

        Me.bname = Me.BoldOn & Me.UnderlineOn & padright(bname, 15) & Me.UnderlineOff & Me.BoldOff
        addline("Place : " & bname & Space(10) & "Full signature of the authorised signatory")
        bname = Printft1t

        Me.bname = Me.BoldOn & Me.UnderlineOn & padright(bname, 15) & Me.UnderlineOff & Me.BoldOff
        ' Printft3t fills both the name in the declaration text and the Name line.
        bname1 = Printft3t

        Me.bname1 = Me.BoldOn & Me.UnderlineOn & padright(bname1, 36) & Me.UnderlineOff & Me.BoldOff
        addline("Date  : " & bname & Space(10) & "Name   : " & bname1)
        bname = Printft4t

        Me.bname = Me.BoldOn & Me.UnderlineOn & padright(bname, 15) & Me.UnderlineOff & Me.BoldOff

        ' The 23 spaces match "Date  : " (8 characters) plus the 15-wide date, and the extra 10
        ' match the gap before "Name", so Status lines up under Name once the control codes are
        ' left out of the count.
        addline(Space(23) & Space(10) & "Status : " & bname)
        addline(" ")

    End Sub
End Class
