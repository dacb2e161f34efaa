' Builds the print lines for a dealer's FORM 201A/201B(/201C) or FORM 202 return, picking the
' variant from PFlagRep. It opens the dealer's Assesses_master database for the current financial
' year, fills the assesses_master and owner tables, and works out the tax period from
' Challan1Index. Text goes out through addline, wrapped in printer control codes for bold,
' underline, double width and condensed print. The sale/purchase table and the optional stock
' table get headings and rules only, with no data rows. Counters, connection, datasets and period
' dates are class-level fields, so calling this replaces whatever they held.
Partial Public Class ReturnPrinter


    Sub report201ABC()
        ' Any runtime error skips to the next statement, so a failed open or an empty table leaves
        ' fields holding old values instead of stopping the report.
        On Error Resume Next
        Dim na, formTitle, ft As String
        Dim flag As Integer

        ' Resets the page and line counters before Initialize and the first addline, so the new
        ' report's line count starts from zero.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        closeconnection()
        ' Fresh objects are built on every call, so nothing from a previous report's data is
        ' reused.
        _connection = New OleDb.OleDbConnection
        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource
        _connection.Close()
        ' The database path is built from StrDataDir, FinancialYear and DealerID, giving each
        ' dealer a separate file per year.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "assesses_master"


        ' Owner data is read over the same open connection as the assessee data.
        _ownerCommand = New OleDb.OleDbCommand
        _ownerAdapter = New OleDb.OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource
        _ownerCommand = New OleDb.OleDbCommand
        _ownerCommand.Connection = _connection
        _ownerCommand.CommandText = "select * from owner"
        _ownerCommand.ExecuteNonQuery()
        _ownerAdapter.SelectCommand = _ownerCommand
        _ownerAdapter.Fill(_ownerData, "owner")
        _ownerSource.DataSource = _ownerData
        _ownerSource.DataMember = "owner"

        ' These objects are only created here; this routine runs no query through them.
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        ' When PrintfC1t is empty, _periodMonth keeps whatever value it already held. Otherwise
        ' the index is shifted: index 9 gives month 1, and index 2 gives 2 + 4 = 6.
        If PrintfC1t = "" Then
        Else
            If Challan1Index > 8 Then
                _periodMonth = Challan1Index - 8
            Else
                _periodMonth = Challan1Index + 4
            End If

        End If

        flag = 0
        ' marr(0) and marr(1) are the period's start and end text. They are printed as they are on
        ' the Tax Period and stock lines.
        marr = retperiod(_periodMonth)
        bdate1 = retmdy(marr(0))
        bdate2 = retmdy(marr(1))

        formTitle = ""
        ft = ""


        na = ""
        ' Any other PFlagRep value leaves the title, rule line and note empty, but the rest of the
        ' layout still prints.
        If PFlagRep = "Form201ABC" Then


            ' The prompt's default button is No, so pressing Enter leaves out the 201C stock
            ' section.
            If MsgBox("Want to Print FORM 201C for Stock ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                flag = 1
                formTitle = "FORM 201A/201B/201C"
            Else
                flag = 0
                formTitle = "FORM 201A/201B"
            End If

            ft = "[See sub-rule (2)of rule 19]"

            na = "A.  List showing sales/Purchase of goods to registered dealers."
        ElseIf PFlagRep = "Form202ABC" Then
            If MsgBox("Want to Print FORM 202C AS PURCHASE LIST ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                flag = 1
                formTitle = "FORM 202B/202C"
            Else
                formTitle = "FORM 202A/202B"
            End If
            ' flag is forced back to 0 after the prompt. For this form the answer only picks the
            ' title, and the stock section is never printed.
            flag = 0
            ft = "[See sub-rule (3)of rule 19]"
            na = "A.  List showing purchase/sales of goods to registered dealers."

        End If


        addtoplines(PSTop, str, PSLines, pstopm)

        ' The three-part title is indented 21 spaces instead of 26, because it is longer than the
        ' two-part title.
        If flag = 1 Then
            addline(Space(21) & DoubleWidthOn & BoldOn & UnderlineOn & formTitle & UnderlineOff & BoldOff & DoubleWidthOff)
            addline(padcentre("[List of Sale/Purchase/Inventory]", 78))
        Else
            addline(Space(26) & DoubleWidthOn & BoldOn & UnderlineOn & formTitle & UnderlineOff & BoldOff & DoubleWidthOff)
            addline(padcentre("[List of Sale/Purchase]", 78))

        End If

        addline(padcentre(ft, 78))

        addline(" ")

        'Prepare the Assessee Name with RCNO

        bname = _assessesDataSet.Tables(0).Rows(0).Item(23)
        ' The registration number is taken from column 23 of the first assessee row. Column 14 is
        ' used below for the business name, so the data needs at least one row.
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Registration No.          : " & bname)

        bname = _assessesDataSet.Tables(0).Rows(0).Item(14)
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("Name & style of business  : " & bname)

        ' Both period endpoints are printed in bold as text from retperiod. The bdate values are
        ' not used in this output.
        addline("Tax Period                : From " & BoldOn & marr(0) & BoldOff & " To " & BoldOn & marr(1) & BoldOff)

        addline(" ")
        ostr = "List of sale/purchase of good against tax invoice in the State"
        addline(BoldOn & ostr & BoldOff)
        addline(" ")

        ' Each rule line is 133 dashes wrapped in condensed mode, so it fits the wide column
        ' headings that follow.
        addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
        addline(CondenceOn & "Sr.    Tax         Date        Name with RC No. of the registered                 Turnover of sale/purchase of taxable goods         " & CondenceOff)
        addline(CondenceOn & "No.    invoice No.             Dealer to whom goods sold/purchased                                                                   " & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)


        addline(CondenceOn & "                                           (a)                                                (b)                                    " & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)

        addline(CondenceOn & "                               (I)                        (II)                                          Value of                     " & CondenceOff)
        addline(CondenceOn & "                               Name                      R.C.No.       Goods with HSN                      Goods       Tax      Total" & CondenceOff)
        addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
        ' A user message is inserted between the two closing rules where table rows would go.
        AddUserMsg(True, "MELVIZA")
        addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)

        addline(" ")
        addline(" ")

        addline(" ")
        addline(" ")
        ' The stock section appears only when flag is 1, which only the 201 prompt can set.
        If flag = 1 Then
            ostr = "Balance of stock at the end of the tax period ending on " & BoldOn & marr(1) & BoldOff
            addline(BoldOn & ostr & BoldOff)
            addline(" ")

            addline(BoldOn & "Godown No." & BoldOff)

            addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
            addline(CondenceOn & "Sr.    Name of Commodity                                    HSN Code                         Quantity                     approximate" & CondenceOff)
            addline(CondenceOn & "No.                                                                           Opening    Incoming    Outgoing     Closing    Value of" & CondenceOff)
            addline(CondenceOn & "                                                                              balance  during the  during the     balance     closing" & CondenceOff)
            addline(CondenceOn & "                                                                                       tax period  tax period                 balance" & CondenceOff)
            addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
            AddUserMsg(True, "MELVIZA")
            addline(CondenceOn & "-".PadRight(133, "-"c) & CondenceOff)
            addline(" ")
            addline(" ")
        End If

        addline(BoldOn & padcentre(UnderlineOn & "DECLARATION" & UnderlineOff, 78) & BoldOff)
        addline(" ")
        addline(" ")

        ' Printft3t fills both the declarant's name here and the Name field below.
        bname = Printft3t
        bname = BoldOn & UnderlineOn & padright(bname, 42) & UnderlineOff & BoldOff
        addline("     I " & bname & " ( name of CAPITALS ), hereby")
        addline("declare that the contents of the above lists and tables are true  and  correct")
        addline("and nothing has been concealed therein.")
        addline(" ")
        addline(" ")

        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        ' The same 15-character padded, underlined field style is used for place, date and status.
        addline("Place : " & bname & Space(10) & "Full signature of the authorised signatory")

        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        bname1 = Printft3t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 36) & UnderlineOff & BoldOff

        addline("Date  : " & bname & Space(10) & "Name   : " & bname1)

        bname = Printft4t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        ' The 33 spaces line up Status under the Name field on the line above, which starts after
        ' the 8-character Date label, the 15-character date field and a 10-space gap.
        addline(Space(23) & Space(10) & "Status : " & bname)
        addline(" ")

    End Sub
End Class
