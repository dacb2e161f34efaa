' Builds the printed text of an application to pay composition under section 14A of the Gujarat
' Value Added Tax Act, laid out as Form 214 or Form 214A depending on PFlagRep. It rebuilds the
' class's shared connection, command, adapter, dataset and binding objects. It then loads dealer
' details from assesses_master and contracts from permite, both in the dealer's
' Assesses_master.mdb, and emits the form line by line through addline. Dealer fields are always
' read from the first assesses_master row. For Form 214 the contract table lists only the rows
' ticked in ContractGrid, matched to permite by permid.
Imports VB = Microsoft.VisualBasic
Partial Public Class ReturnPrinter


    ''' <summary>
    ''' Uses class-level fields (bname to bname4, _rowIndex, lines, count and the data objects)
    ''' rather than locals, so their values are shared with other members of the class.
    ''' </summary>
    Public Sub report214()
        ' A failing statement, such as a missing field or grid column, does not abort the report;
        ' execution continues with the next statement.
        On Error Resume Next
        Dim pfrep As String
        Dim a(2) As String
        Dim serial As String
        Dim z, mrow As Integer

        ' The shared line and count state is reset so this report starts from the beginning
        ' instead of continuing a previous report's output.
        lines = 0
        count = 1
        Initialize()
        ' Any connections still held by the class are closed before the shared objects are
        ' replaced with fresh instances below.
        closeconnection()
        _connection = New OleDb.OleDbConnection
        ApplicationConnection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _adapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        _connection.Close()
        ' The database path is built from the data root, the financial year and the dealer, e.g.
        ' StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_master.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses_master")
        ' The binding source is pointed at the filled table so that the dealer row can be read
        ' through _dataSet.Tables(0) below.
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        ApplicationConnection.Close()
        ' A second connection opens the same file; it serves only the permite contract table used
        ' for the Form 214 list.
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        ApplicationConnection.Open()
        _assessCommand = New OleDb.OleDbCommand
        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from permite"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "permite")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "permite"
        addtoplines(PSTop, str, lines, pstopm)
        ' PFlagRep equal to "Form214" selects Form 214; any other value prints Form 214A, which
        ' has its own heading, no contract table and different wording in paras 3, 4 and 6.
        If PFlagRep = "Form214" Then
            addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 214" & UnderlineOff & BoldOff & DoubleWidthOff)
            addline(BoldOn & padcentre("[See sub-rule(8) of rule 28]" & BoldOff, 78))
            addline("Application for permission to pay composition in lieu of the tax payable on the")
            addline("turnover of the sales of goods involved in  the  execution of  works  contract,")
        Else
            addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 214A" & UnderlineOff & BoldOff & DoubleWidthOff)
            addline(BoldOn & padcentre("[See clause(bb) of sub-rule(8) of rule 28]" & BoldOff, 78))
            addline("Application for permission to pay composition in lieu of the tax payable on the")
            addline("turnover of the sales of goods involved in  the  execution of  works  contract,")
            addline("to be executed during the year or for the remaining period of the year.")
        End If

        addline(" ")
        ' Only the first row of assesses_master is used, so every dealer field on the form comes
        ' from that single record.
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Registration Certificate No. : " & bname)
        addline(" ")
        addline("To, ")
        addline("The Commercial Tax Officer,")
        addline("___________________________")
        addline(" ")

        ' Printft3t fills the "I ... of" blank, the applicant's name in para 1.
        bname = Printft3t
        bname = BoldOn & UnderlineOn & padright(bname, 50) & UnderlineOff & BoldOff
        addline("1.                    I " & bname & " of ")
        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 52) & UnderlineOff & BoldOff
        addline(Space(3) & bname & "  holding  registration")
        bname = _dataSet.Tables(0).Rows(0).Item("tinno")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("tindate")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 10) & UnderlineOff & BoldOff
        addline(Space(3) & "Certificate  No. " & bname & "  Dated  " & bname1 & "  and  carrying  on  the")

        bname = _dataSet.Tables(0).Rows(0).Item("bname")
        bname = BoldOn & UnderlineOn & padright(bname, 49) & UnderlineOff & BoldOff
        addline("   business known as " & bname & " whereof")
        addline("   the only/chief place of  business is within  the jurisdiction of Commercial")
        bname = _dataSet.Tables(0).Rows(0).Item("juris")
        bname = BoldOn & UnderlineOn & padright(bname, 25) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("district")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 19) & UnderlineOff & BoldOff
        addline("   Tax Officer " & bname & " in the district of " & bname1)
        addline("   is situated at")
        ' When the address is not blank, WrdwrpTxt wraps it with arguments 3 and 50; when it is
        ' blank, two blank lines are written in its place.
        bname = _dataSet.Tables(0).Rows(0).Item("addressj")
        If bname.Trim <> "" Then
            WrdwrpTxt(bname, 3, 50, True)
            addline(" ")
        Else
            addline(" ")
            addline(" ")
        End If
        addline("   Do hereby  apply for  permission to pay composition as per the provision of")
        addline("   section 14A of the Gujarat Value Added Tax Act, 2003.")
        addline("2. The nature of my business is executing works contract.")
        addline("3. I opt to pay  composition in  lieu of tax payable by me on the  turnover of")
        If PFlagRep = "Form214" Then
            addline("   sales of goods involved in the execution of works contract mentioned below:")
            ' The 78-character rule matches the column widths used for each contract row: 4 + 21 +
            ' 20 + 12 + 11 + 10 = 78.
            addline("-".PadRight(78, "-"))
            addline("Sr. Name of the          Description         Date of the Probable       Amount")
            addline("No. Contractee                               beginning   date for   receivable")
            addline("                                             of contract completion       from")
            addline("                                                         contract     contract")
            addline("1   2                    3                   4           5                  6 ")
            addline("-".PadRight(78, "-"))
            addline(" ")
            ' With no permite rows loaded, the table header and rules still print, but no contract
            ' lines appear.
            If _assessBinding.Count > 0 Then

                _assessBinding.MoveFirst()
                ' serial holds text; it starts as "0" so that the first matched contract is
                ' numbered 1.
                serial = 0
                z = 0
                mrow = -1
                ' Walks every grid row, but only rows whose SELCOL checkbox is True produce
                ' output, so the printed list follows the user's selection in grid order.
                For _rowIndex = 0 To ContractGrid.Rows.Count - 1
                    'determine the number/amount of checked checkboxes
                    If ContractGrid.Rows(_rowIndex).Cells("SELCOL").Value = True Then
                        'grid row
                        z = CInt(Val(ContractGrid.Rows(_rowIndex).Cells("PermidDataGridViewTextBoxColumn").Value))
                        ' Looks up the ticked permid in the permite binding; a non-numeric cell
                        ' gives Val = 0. Find returns -1 when there is no match, and the row index
                        ' is then reused directly against _assessDataSet.Tables(0).Rows.
                        mrow = _assessBinding.Find("permid", z)
                        ' Unmatched selections are skipped without using up a serial number.
                        If mrow <> -1 Then
                            ' Val reads back the padded text, e.g. "1   " gives 1, so the next
                            ' matched contract is numbered 2.
                            serial = Val(serial) + 1
                            serial = padright(serial, 4)
                            bname = _assessDataSet.Tables(0).Rows(mrow).Item("contname").ToString
                            bname = padright(bname, 21)
                            bname1 = _assessDataSet.Tables(0).Rows(mrow).Item("desc").ToString
                            bname1 = padright(bname1, 20)
                            bname2 = _assessDataSet.Tables(0).Rows(mrow).Item("begdate").ToString
                            bname2 = padright(bname2, 12)
                            bname3 = _assessDataSet.Tables(0).Rows(mrow).Item("compdate").ToString
                            bname3 = padright(bname3, 11)
                            bname4 = _assessDataSet.Tables(0).Rows(mrow).Item("amt").ToString
                            ' The amount is passed to padleft rather than padright, unlike the
                            ' other columns.
                            bname4 = padleft(bname4, 10)
                            addline(serial & bname & bname1 & bname2 & bname3 & bname4)
                            _assessBinding.MoveNext()
                        End If
                    End If
                Next
            End If
            addline("-".PadRight(78, "-"))
            addline(" ")
        Else
            ' Form 214A has no contract list; para 3 instead names the financial year, printed in
            ' bold.
            addline("   sales of goods involved in the execution of works contract to be execucated")
            addline("   by me during the year " & BoldOn & FinancialYear & BoldOff & " or for the remaining period of the year.")
        End If
        addline("4. I hereby  undertake that  I  shall  regularly  furnish  statements  in  the")
        addline("   Form 216 (Over and above the returns to be filed under  section 29  of  the")
        addline("   Gujarat  Value Added Tax  Act, 2003)  and  shall  pay  the  amount  of  the")
        If PFlagRep = "Form214" Then
            addline("   composition due according to the provision of the said rules.")
        Else
            addline("   composition due according to the provision of the rules in this behalf under")
            addline("   the Act.")
        End If
        addline("5. I shall not collect any amount by way of tax in  respect of  any  sales  of")
        addline("   goods involved in execution of works contract  mentioned in para 3 above.")
        addline("6. I have paid the amount of difference between the composition  money and the")

        If PFlagRep = "Form214" Then
            ' The challan number and date are printed as underlined blank spaces, to be filled in
            ' on paper.
            addline("   amount already paid by me together with the interest, by Challan No." & UnderlineOn & Space(7) & UnderlineOff)
            addline("   Dated " & UnderlineOn & Space(10) & UnderlineOff & " a copy of which enclosed herewith.")
        Else
            addline("   amount  already  paid  towards  tax  by  me  together with the interest, by")
            addline("   Challan No. " & UnderlineOn & Space(10) & UnderlineOff & " Dated " & UnderlineOn & Space(10) & UnderlineOff & " a copy of which enclosed herewith.")
        End If
        addline("7. I also enclose herewith a challan in respect of  the payment of the  amount")
        addline("   claimed by me by way of tax credit in respect of the contract mentioned  in")
        addline("   para 3 above.")
        addline(" ")
        addline(BoldOn & "       I solemnly declare that the above statements are true to the best of my" & BoldOff)
        addline(BoldOn & "knowledge and belief." & BoldOff)
        addline(" ")
        addline(" ")
        ' Printft2t fills the Place field. Printft1t and Printft4t below fill Date and Status,
        ' each passed to padright with width 15.
        bname = Printft2t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("Place : " & bname & Space(28) & "Signature : _______________")
        bname = Printft1t
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        bname1 = Printft4t
        bname1 = BoldOn & UnderlineOn & padright(bname1, 15) & UnderlineOff & BoldOff
        addline("Date  : " & bname & Space(28) & "Status    : " & bname1)
        ' The connections opened above are released once the whole form has been emitted.
        closeconnection()
    End Sub

End Class
