' Builds the text of two statutory forms, Form 209 (exemption from filing returns) and Form 306
' (provisional refund), one line at a time through addline, with values drawn from Access
' databases over OleDb. Each report resets the shared counters and calls InitializeReport and
' closeconnection first. It then fills a dealer master set and a dealer-filtered application set
' and finds the chosen application row by its id. Only after that does it write the header via
' addtoplines and the form body. Two helpers turn a month or quarter name into dd/mm/yyyy strings
' within the financial year, returning the start date and also setting the shared FromDate and
' todt fields.
Option Strict Off
Option Explicit On
Imports System.Windows.Forms
Partial Public Class TaxFormReport
    '----------------------------------------------------
    '----------------------------------------------------
    Sub report209()
        ' With On Error Resume Next, any failing statement is skipped and the next one runs, so a
        ' missing file or row leaves the affected variables at their earlier values and the form
        ' is still produced.
        On Error Resume Next
        Dim rno As String
        Dim name As String
        Dim i As Integer
        ' lines and count are class-level fields that the line-writing helpers share. Resetting
        ' them here makes each report start on a fresh page count.
        lines = 0
        Dim datestr As String
        count = 1
        Call InitializeReport()
        Call closeconnection()
        ' Every connection, command, adapter, data set and binding source is recreated so that
        ' nothing loaded by an earlier report stays bound when this one reads from them.
        _connection = New OleDb.OleDbConnection
        _assessesConnection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _ownerCommand = New OleDb.OleDbCommand
        _ownerAdapter = New OleDb.OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource
        _assessCommand = New OleDb.OleDbCommand
        _assessAdapter = New OleDb.OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource
        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _connection.Close()
        ' The dealer's master database sits in a per-year, per-dealer folder under StrDataDir. Its
        ' first row supplies the business name printed in the form.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_Master.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from Assesses_Master"
        ' The adapter's Fill below runs this same select command again to load the rows into
        ' _dataSet.
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "Assesses_Master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Assesses_Master"
        '-----------------------
        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessesConnection.Close()
        ' Application.mdb holds the saved applications for all dealers. Unlike the master file, it
        ' is not split by year or dealer.
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\Application.mdb"
        _assessesConnection.Open()
        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from exemption where dealid = ?"
        ' OleDb binds parameters by position to the ? placeholder, not by name. If(DealerID, "")
        ' sends an empty string when DealerID is Nothing, so no rows match instead of passing a
        ' null.
        _assessesCommand.Parameters.AddWithValue("dealid", If(DealerID, ""))
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "exemption")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "exemption"
        '------------
        Call addtoplines(PSTop, str, lines, pstopm)
        addline(Space(31) + DoubleWidthOn + BoldOn + UnderlineOn + "FORM 209" + UnderlineOff + BoldOff + DoubleWidthOff)
        addline(padcentre("[See sub rule(1) of rule 25]", 78))
        addline(" ")
        ostr = "Application for exemption from filling returns under section 29 (2) of the Act."
        addline(BoldOn + padcentre(ostr, 78) + BoldOff)
        addline(" ")
        addline("To,")
        addline("____________________")
        addline("____________________")
        addline("____________________")

        addline(" ")
        addline(" ")
        ' Find returns the row's position in the binding source's list. No Sort or Filter is set
        ' on that source, so the position is the same index in Tables(0).Rows. If ExemptionId is
        ' not found, Find returns -1 and the row reads below fail and are skipped.
        i = _assessesBindingSource.Find("exempid", ExemptionId)
        rno = (_assessesDataSet.Tables(0).Rows(i).Item("regno"))
        addline("Registration No. : " + BoldOn + UnderlineOn + padright(rno, 15) + UnderlineOff + BoldOff)
        addline(" ")
        addline(" ")
        ' The registered dealer name always comes from row 0 of the master table, whatever
        ' application row was found.
        name = (_dataSet.Tables(0).Rows(0).Item("bname"))
        addline("     I " + BoldOn + UnderlineOn + padright(name, 50) + UnderlineOff + BoldOff + " who am /is registered")
        ' Columns 2 to 9 of the exemption row are read by ordinal, so the printed fields depend on
        ' the column order that select * returns from that table.
        name = (_assessesDataSet.Tables(0).Rows(i).Item(2))
        addline("dealer/I " + BoldOn + UnderlineOn + padright(name, 25) + UnderlineOff + BoldOff + " (Partner / Director/Manager/Trustee/Guardian")
        name = (_assessesDataSet.Tables(0).Rows(i).Item(3))
        addline("the Officer in charge of " + BoldOn + UnderlineOn + padright(name, 15) + UnderlineOff + BoldOff + " which is registered dealer carrying on")
        name = (_assessesDataSet.Tables(0).Rows(i).Item(4))
        addline("the business known as " + BoldOn + UnderlineOn + padright(name, 50) + UnderlineOff + BoldOff + "whereof")
        addline("the chief place of business in the Gujarat is situated at")
        name = (_assessesDataSet.Tables(0).Rows(i).Item(5))
        ' The chief place of business address goes through WrdwrpTxt instead of a single
        ' fixed-width addline like the other fields.
        Call WrdwrpTxt(name, 0, 0)
        addline(" ")
        name = (_assessesDataSet.Tables(0).Rows(i).Item(6))
        addline("(full address) and holding the certificate of Registration No. " + BoldOn + UnderlineOn + padright(name, 15) + UnderlineOff + BoldOff)
        name = (_assessesDataSet.Tables(0).Rows(i).Item(7))
        addline("Dated " + BoldOn + UnderlineOn + padright(name, 10) + UnderlineOff + BoldOff + " for the above place of business under the Gujarat Value Added")
        addline("Tax Act, 2003 hereby apply for  exemption  from  furnishing  returns  for  the")
        name = (_assessesDataSet.Tables(0).Rows(i).Item(8))
        ' The year field is padded to 4 characters, matching a four-digit year such as 2011.
        addline("year " + BoldOn + UnderlineOn + padright(name, 4) + UnderlineOff + BoldOff)
        addline(" ")
        addline(" (2) I certify that I will not make any purchases for sale of taxable goods.")
        addline(" ")
        name = (_assessesDataSet.Tables(0).Rows(i).Item(9))
        addline(" (3) I undertake to file return of the year " + BoldOn + UnderlineOn + padright(name, 4) + UnderlineOff + BoldOff + " on contravention of (2)above.")
        addline(" ")
        addline(" ")
        addline(" ")
        ' Printft2t supplies the place. Printft1t and Printft4t, read below, supply the date and
        ' the signer's status.
        name = Printft2t
        addline("Place : " + BoldOn + UnderlineOn + padright(name, 15) + BoldOff + UnderlineOff + Space(18) + "Signature : ____________________")
        addline(" ")
        name = Printft1t
        ' The date is copied into datestr because name is reused for the status before the line is
        ' written.
        datestr = name
        name = Printft4t
        addline("Date  : " + BoldOn + UnderlineOn + padright(datestr, 15) + BoldOff + UnderlineOff + Space(18) + "Status    : " + BoldOn + UnderlineOn + padright(name, 20) + BoldOff + UnderlineOff)


    End Sub
    Sub report306()
        On Error Resume Next
        Dim txt As String
        Dim i As Integer
        lines = 0
        count = 1
        Call InitializeReport()
        Call closeconnection()
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        _dataAdapter = New OleDb.OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _connection.Close()
        ' The refund form reads the year's Assesses.mdb directly under the FinancialYear folder,
        ' without the per-dealer subfolder used by Form 209.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\Assesses.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses"

        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessesConnection.Close()
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\Application.mdb"
        _assessesConnection.Open()
        _assessesCommand = New OleDb.OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        ' This uses the same dealer-filtered pattern as the exemption query, but against the
        ' refund table, bound by position to the one ? placeholder.
        _assessesCommand.CommandText = "select * from refund where dealid = ?"
        _assessesCommand.Parameters.AddWithValue("dealid", If(DealerID, ""))
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "refund")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "refund"
        Call addtoplines(PSTop, str, lines, pstopm)
        addline(Space(31) + DoubleWidthOn + BoldOn + UnderlineOn + "FORM 306" + UnderlineOff + BoldOff + DoubleWidthOff)
        addline(padcentre("[See sub rule(1) of rule 37]", 78))
        addline(" ")
        ostr = "Application for Provisional Refund under section 37 of the Act,2003"
        addline(BoldOn + padcentre(ostr, 78) + BoldOff)
        addline(" ")
        ' Find on refundid gives the row index, or -1 when RefundId is absent.
        i = _assessesBindingSource.Find("refundid", RefundId)
        ' When no refund row matches, sections (1) and (2) and the period sentence are left out,
        ' but the signature block and office-use section are still printed.
        If i <> -1 Then
            addline("(1) Name of the Registered dealer making application : ")
            ' Item(2) is the dealer name and Item(3) the registration number, read by column
            ' ordinal.
            txt = (_assessesDataSet.Tables(0).Rows(i).Item(2))
            addline(Space(4) + BoldOn + UnderlineOn + padright(txt, 50) + UnderlineOff + BoldOff)
            addline("(2) Registration No. of the dealer                   : ")
            txt = (_assessesDataSet.Tables(0).Rows(i).Item(3))
            addline(Space(4) + BoldOn + UnderlineOn + padright(txt, 15) + UnderlineOff + BoldOff)
            addline(" ")
            addline("This application is submitted for the grant of provisional  refund  under  sub-")
            addline("section(1) of section 37 of the Gujarat Value Added  Tax Act, 2003. Provisional")
            addline("refund is claimed towards the amount shown as refund in  my  return for the tax")
            ' The from-date is formatted first and held in fromText because txt is reassigned to
            ' the to-date before the period line is built.
            txt = (_assessesDataSet.Tables(0).Rows(i).Item("fromdate"))
            Dim fromText As String = BoldOn + UnderlineOn + txt.Trim.PadRight(10) + UnderlineOff + BoldOff
            txt = (_assessesDataSet.Tables(0).Rows(i).Item("todate"))
            addline("period " + fromText + " is furnished on " + BoldOn + UnderlineOn + padright(txt, 10) + UnderlineOff + BoldOff)
        End If
        addline(" ")
        addline("Date : " + Space(10) + Space(10) + "Signature of the applicant dealer/Authorised person")
        addline(" ")
        ' Printft3t supplies the signatory's name, printed under the signature caption.
        txt = Printft3t
        addline(Space(27) + BoldOn + UnderlineOn + padright(txt, 20) + BoldOff + UnderlineOff)
        addline(Space(27) + "Name of the Signatory")
        addline(" ")
        ' The dashed rule is 78 characters wide, the same width passed to padcentre for the
        ' centred headings.
        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline(BoldOn + UnderlineOn + padcentre("For office Use", 78) + UnderlineOff + BoldOff)
        addline("Application received on : ")
        addline("It is verified that registered dealer has filed  the return  mentioned  in  the")
        addline("above application and such a return is kept on the record on the  file  of  the")
        addline("registered dealer maintained in this office.")
        addline(" ")
        addline("Date of which provisional refund is sanctioned.")
        addline(" ")
        addline("Reason for rejection of the application for provisional refund.")
        addline(" ")
        addline(" ")
        ' The office-use date at the foot of the form reuses Printft1t, padded to 10 characters.
        txt = Printft1t
        addline("Date : " + BoldOn + UnderlineOn + padright(txt, 10) + BoldOff + UnderlineOff + Space(35) + "Commercial Tax Officer")
    End Sub

    ''' <summary>
    ''' Maps an English month name to that month's first and last dates as dd/mm/yyyy text. It
    ''' returns the first date and also stores both dates in the shared FromDate and todt fields.
    ''' April to December fall in FinancialYear, and January to March in the following year.
    ''' </summary>
    Function monthly(ByVal rdate As String) As String
        If rdate = "April" Then
            FromDate = "01" + "/04/" + FinancialYear : todt = "30" + "/04/" + FinancialYear
            Return "01" + "/04/" + FinancialYear
        ElseIf rdate = "May" Then
            FromDate = "01" + "/05/" + FinancialYear : todt = "31" + "/05/" + FinancialYear
            Return "01" + "/05/" + FinancialYear
        ElseIf rdate = "June" Then
            FromDate = "01" + "/06/" + FinancialYear : todt = "30" + "/06/" + FinancialYear
            Return "01" + "/06/" + FinancialYear
        ElseIf rdate = "July" Then
            FromDate = "01" + "/07/" + FinancialYear : todt = "31" + "/07/" + FinancialYear
            Return "01" + "/07/" + FinancialYear
        ElseIf rdate = "August" Then
            FromDate = "01" + "/08/" + FinancialYear : todt = "31" + "/08/" + FinancialYear
            Return "01" + "/08/" + FinancialYear
        ElseIf rdate = "September" Then
            FromDate = "01" + "/09/" + FinancialYear : todt = "30" + "/09/" + FinancialYear
            Return "01" + "/09/" + FinancialYear
        ElseIf rdate = "October" Then
            FromDate = "01" + "/10/" + FinancialYear : todt = "31" + "/10/" + FinancialYear
            Return "01" + "/10/" + FinancialYear
        ElseIf rdate = "November" Then
            FromDate = "01" + "/11/" + FinancialYear : todt = "30" + "/11/" + FinancialYear
            Return "01" + "/11/" + FinancialYear
        ElseIf rdate = "December" Then
            FromDate = "01" + "/12/" + FinancialYear : todt = "31" + "/12/" + FinancialYear
            Return "01" + "/12/" + FinancialYear
        ElseIf rdate = "January" Then
            ' With Option Strict Off, FinancialYear + 1 is computed as a number, and & then joins
            ' it to the text. For example, FinancialYear 2011 with "January" gives 01/01/2012 to
            ' 31/01/2012.
            FromDate = "01" + "/01/" & (FinancialYear + 1) : todt = "31" + "/01/" & (FinancialYear + 1)
            Return "01" + "/01/" & (FinancialYear + 1)
        ElseIf rdate = "February" Then
            FromDate = "01" + "/02/" & (FinancialYear + 1)
            ' Any year divisible by 4 gets 29 February. For example, FinancialYear 2011 with
            ' "February" gives 2012, 2012 Mod 4 = 0, so todt is 29/02/2012. With FinancialYear
            ' 2012 it gives 2013 and 28/02/2013.
            If (FinancialYear + 1) Mod 4 = 0 Then
                todt = "29" + "/02/" & (FinancialYear + 1)
            Else
                todt = "28" + "/02/" & (FinancialYear + 1)
            End If
            Return "01" + "/02/" & (FinancialYear + 1)
        ElseIf rdate = "March" Then
            FromDate = "01" + "/03/" & (FinancialYear + 1) : todt = "31" + "/03/" & (FinancialYear + 1)
            Return "01" + "/03/" & (FinancialYear + 1)
        Else
            ' An unrecognised name, including a different spelling or case, yields a blank mask
            ' with the same 10-character dd/mm/yyyy layout for FromDate, todt and the return
            ' value.
            FromDate = "  /  /    " : todt = "  /  /    "
            Return "  /  /    "
        End If
    End Function
    ''' <summary>
    ''' Maps a quarter label, written with or without spaces around the dash, to its first and last
    ''' dates, storing them in FromDate and todt and returning the first date. For example,
    ''' "July-September" with FinancialYear 2011 gives 01/07/2011 to 30/09/2011.
    ''' </summary>
    Function quater(ByVal rdate As String) As String
        If rdate = "April - June" Or rdate = "April-June" Then
            FromDate = "01" + "/04/" + FinancialYear : todt = "30" + "/06/" + FinancialYear
            Return "01" + "/04/" + FinancialYear
        ElseIf rdate = "July - September" Or rdate = "July-September" Then
            FromDate = "01" + "/07/" + FinancialYear : todt = "30" + "/09/" + FinancialYear
            Return "01" + "/07/" + FinancialYear
        ElseIf rdate = "October - December" Or rdate = "October-December" Then
            FromDate = "01" + "/10/" + FinancialYear : todt = "31" + "/12/" + FinancialYear
            Return "01" + "/10/" + FinancialYear
        ElseIf rdate = "January - March" Or rdate = "January-March" Then
            ' The January to March quarter belongs to the next calendar year. FinancialYear 2011
            ' gives 01/01/2012 to 31/03/2012.
            FromDate = "01" + "/01/" & (FinancialYear + 1) : todt = "31" + "/03/" & (FinancialYear + 1)
            Return "01" + "/01/" & (FinancialYear + 1)
        Else
            ' A label that matches none of the four quarters leaves both shared dates and the
            ' result as the blank date mask.
            FromDate = "  /  /    " : todt = "  /  /    "
            Return "  /  /    "
        End If
    End Function

End Class
