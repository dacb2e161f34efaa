' Builds two printable statutory forms and derives period dates for monthly or quarterly returns.
' Each report method resets the shared line counters and reopens class-level OleDb connections on
' Jet database files under StrDataDir. It then fills DataSets whose BindingSources locate the
' requested record, and emits the form line by line through addline, with printer control codes
' around the filled-in values. The period helpers map a month or quarter name to dd/MM/yyyy
' strings, write the start and end into the shared FromDate and todt fields, and return the start.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Partial Public Class ReturnPrinter

    ''' <summary>
    ''' Prints Form 209, the application for exemption from filing returns, for the exemption row
    ''' whose exempid equals ExemptionId; the dealer name comes from the first row of the dealer's
    ''' Assesses_Master table.
    ''' </summary>
    Public Sub report209()
        ' Any failing statement below is skipped and the next line runs, for example a missing
        ' database file or a null column value converted to String, so the form still prints with
        ' whatever fields were filled.
        On Error Resume Next
        Dim tstr(2) As String
        Dim txt As String
        ' The shared counters are set at the start of every report, so each report begins from the
        ' same state whatever ran before it.
        lines = 0
        count = 1
        Initialize()
        closeconnection()
        ' Fresh connection, command, adapter, DataSet and BindingSource objects are created for
        ' each run, because Fill appends into an existing DataSet and rows from an earlier report
        ' would otherwise mix in.
        _connection = New OleDbConnection
        ApplicationConnection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource


        _connection.Close()

        ' Dealer master data sits in a per-year, per-dealer file:
        ' StrDataDir\Data\<FinancialYear>\<DealerID>\Assesses_Master.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_Master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from Assesses_Master"
        cmd.ExecuteNonQuery()
        ' Tables(0) of _dataSet is this table because it is the only one filled into it, and the
        ' form reads the dealer name from its first row.
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "Assesses_Master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "Assesses_Master"

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        ApplicationConnection.Close()
        ' Exemption and refund records are kept in the shared Application.mdb and filtered per
        ' dealer by dealid.
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\Application.mdb"
        ApplicationConnection.Open()

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = ApplicationConnection
        ' OleDb placeholders are positional, so the parameter name is only a label; If binds an
        ' empty string when DealerID is Nothing so the placeholder always gets a value.
        _assessCommand.CommandText = "select * from exemption where dealid = ?"
        _assessCommand.Parameters.AddWithValue("dealid", If(DealerID, ""))
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "exemption")
        ' Binding to the named exemption table lets Find search it by column name.
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "exemption"

        addtoplines(PSTop, str, lines, pstopm)
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 209" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(padcentre("[See sub rule(1) of rule 25]", 78))

        addline(" ")
        ostr = "Application for exemption from filling returns under section 29 (2) of the Act."
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)
        addline(" ")
        addline("To,")
        addline("____________________")
        addline("____________________")
        addline("____________________")
        addline(" ")
        addline(" ")
        Dim i As Integer
        ' Find returns the index of the row whose exempid equals ExemptionId, or -1; because no
        ' sort or filter is applied to the freshly filled view, the same index addresses
        ' Tables(0).Rows.
        i = _assessBinding.Find("exempid", ExemptionId)
        txt = _assessDataSet.Tables(0).Rows(i).Item("regno")
        txt = BoldOn & UnderlineOn & padright(txt, 15) & UnderlineOff & BoldOff
        addline("Registration No. : " & txt)
        addline(" ")
        addline(" ")
        txt = _dataSet.Tables(0).Rows(0).Item("bname")
        txt = BoldOn & UnderlineOn & padright(txt, 50) & UnderlineOff & BoldOff
        addline("     I " & txt & " who am /is registered")
        ' Item(2) through Item(9) are read by ordinal, so they follow the column order that select
        ' * returns from the exemption table; reordering its columns shifts every field printed on
        ' the form.
        txt = _assessDataSet.Tables(0).Rows(i).Item(2)
        txt = BoldOn & UnderlineOn & padright(txt, 25) & UnderlineOff & BoldOff
        addline("dealer/I " & txt & " (Partner / Director/Manager/Trustee/Guardian")
        txt = _assessDataSet.Tables(0).Rows(i).Item(3)
        txt = BoldOn & UnderlineOn & padright(txt, 15) & UnderlineOff & BoldOff
        addline("the Officer in charge of " & txt & " which is registered dealer carrying on")
        txt = _assessDataSet.Tables(0).Rows(i).Item(4)
        txt = BoldOn & UnderlineOn & padright(txt, 50) & UnderlineOff & BoldOff
        addline("the business known as " & txt & "whereof")
        addline("the chief place of business in the Gujarat is situated at")
        txt = _assessDataSet.Tables(0).Rows(i).Item(5)
        WrdwrpTxt(txt, 0, 0, True)
        addline(" ")
        txt = _assessDataSet.Tables(0).Rows(i).Item(6)
        txt = BoldOn & UnderlineOn & padright(txt, 15) & UnderlineOff & BoldOff
        addline("(full address) and holding the certificate of Registration No. " & txt)
        txt = _assessDataSet.Tables(0).Rows(i).Item(7)
        txt = BoldOn & UnderlineOn & padright(txt, 10) & UnderlineOff & BoldOff
        addline("Dated " & txt & " for the above place of business under the Gujarat Value Added")
        addline("Tax Act, 2003 hereby apply for  exemption  from  furnishing  returns  for  the")
        txt = _assessDataSet.Tables(0).Rows(i).Item(8)
        txt = BoldOn & UnderlineOn & padright(txt, 4) & UnderlineOff & BoldOff
        addline("year " & txt)
        addline(" ")
        addline(" (2) I certify that I will not make any purchases for sale of taxable goods.")
        addline(" ")
        txt = _assessDataSet.Tables(0).Rows(i).Item(9)
        txt = BoldOn & UnderlineOn & padright(txt, 4) & UnderlineOff & BoldOff
        addline(" (3) I undertake to file return of the year " & txt & " on contravention of (2)above.")
        addline(" ")
        addline(" ")
        addline(" ")

        ' Place, date and status come from the shared Printft2t, Printft1t and Printft4t values
        ' rather than from the database.
        txt = Printft2t
        txt = BoldOn & UnderlineOn & padright(txt, 15) & BoldOff & UnderlineOff
        addline("Place : " & txt & Space(18) & "Signature : ____________________")
        addline(" ")
        txt = Printft1t
        txt = BoldOn & UnderlineOn & padright(txt, 15) & BoldOff & UnderlineOff
        Dim str1 As String
        str1 = Printft4t
        str1 = BoldOn & UnderlineOn & padright(str1, 20) & BoldOff & UnderlineOff
        addline("Date  : " & txt & Space(18) & "Status    : " & str1)



    End Sub

    ''' <summary>
    ''' Prints Form 306, the provisional refund application, for the refund row whose refundid
    ''' equals RefundId, followed by a blank section for office use.
    ''' </summary>
    Public Sub report306()
        On Error Resume Next
        lines = 0
        count = 1
        Initialize()
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _connection.Close()
        ' Unlike Form 209, dealer data here is loaded from the year-level Assesses.mdb, with no
        ' dealer folder in the path.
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
        'load the refund table
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource
        ' Only the refund query objects are recreated; ApplicationConnection is reused as an
        ' existing object and just closed, repointed at Application.mdb and reopened.
        ApplicationConnection.Close()
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\Application.mdb"
        ApplicationConnection.Open()

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from refund where dealid = ?"
        _assessCommand.Parameters.AddWithValue("dealid", If(DealerID, ""))
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "refund")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "refund"

        addtoplines(PSTop, str, lines, pstopm)
        addline(Space(31) & DoubleWidthOn & BoldOn & UnderlineOn & "FORM 306" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(padcentre("[See sub rule(1) of rule 37]", 78))
        addline(" ")
        ostr = "Application for Provisional Refund under section 37 of the Act,2003"
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)
        addline(" ")

        Dim i As Integer
        ' i stays -1 when no refund row matches, and the If below then leaves out items (1), (2)
        ' and the period text, while the signature and office sections still print.
        i = _assessBinding.Find("refundid", RefundId)
        If i <> -1 Then
            addline("(1) Name of the Registered dealer making application : ")
            Dim dname As String
            Dim dgstin As String
            ' Name and registration number are read by ordinal from the refund table's column
            ' order, whereas the two dates below are read by column name.
            dname = _assessDataSet.Tables(0).Rows(i).Item(2)
            dname = BoldOn & UnderlineOn & padright(dname, 50) & UnderlineOff & BoldOff
            addline(Space(4) & dname)
            addline("(2) Registration No. of the dealer                   : ")
            dgstin = _assessDataSet.Tables(0).Rows(i).Item(3)
            dgstin = BoldOn & UnderlineOn & padright(dgstin, 15) & UnderlineOff & BoldOff
            addline(Space(4) & dgstin)
            addline(" ")
            addline("This application is submitted for the grant of provisional  refund  under  sub-")
            addline("section(1) of section 37 of the Gujarat Value Added  Tax Act, 2003. Provisional")
            addline("refund is claimed towards the amount shown as refund in  my  return for the tax")
            Dim fdt As String
            Dim tdt As String
            fdt = _assessDataSet.Tables(0).Rows(i).Item("fromdate")
            ' String.Trim then PadRight(10) pads a shorter value with trailing spaces, so a
            ' 9-character value gains one space; a value longer than 10 is kept at full length,
            ' not cut.
            fdt = BoldOn & UnderlineOn & fdt.Trim.PadRight(10) & UnderlineOff & BoldOff
            tdt = _assessDataSet.Tables(0).Rows(i).Item("todate")
            tdt = BoldOn & UnderlineOn & padright(tdt, 10) & UnderlineOff & BoldOff

            addline("period " & fdt & " is furnished on " & tdt)
        End If
        addline(" ")
        addline("Date : " & Space(10) & Space(10) & "Signature of the applicant dealer/Authorised person")
        addline(" ")
        Dim Appname As String
        Appname = Printft3t
        Appname = BoldOn & UnderlineOn & padright(Appname, 20) & BoldOff & UnderlineOff
        addline(Space(27) & Appname)
        addline(Space(27) & "Name of the Signatory")
        addline(" ")
        ' PadRight on a single dash yields a rule of 78 dashes, matching the 78-column width given
        ' to padcentre.
        addline("-".PadRight(78, "-"c))
        addline(" ")
        addline(BoldOn & UnderlineOn & padcentre("For office Use", 78) & UnderlineOff & BoldOff)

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
        Dim appdt As String
        ' The office date line reuses Printft1t, the same value Form 209 prints as its application
        ' date.
        appdt = Printft1t
        appdt = BoldOn & UnderlineOn & padright(appdt, 10) & BoldOff & UnderlineOff
        addline("Date : " & appdt & Space(35) & "Commercial Tax Officer")


    End Sub
    ''' <summary>
    ''' Maps a full month name to its period in the April-to-March financial year: FromDate and todt
    ''' receive the first and last day as dd/MM/yyyy strings, and the start date is returned. With
    ''' FinancialYear 2023, "September" sets 01/09/2023 and 30/09/2023.
    ''' </summary>
    Public Function monthly(ByVal rdate As String) As String
        If rdate = "April" Then
            FromDate = "01/04/" & FinancialYear
            todt = "30/04/" & FinancialYear
            Return "01/04/" & FinancialYear
        ElseIf rdate = "May" Then
            FromDate = "01/05/" & FinancialYear
            todt = "31/05/" & FinancialYear
            Return "01/05/" & FinancialYear
        ElseIf rdate = "June" Then
            FromDate = "01/06/" & FinancialYear
            todt = "30/06/" & FinancialYear
            Return "01/06/" & FinancialYear
        ElseIf rdate = "July" Then
            FromDate = "01/07/" & FinancialYear
            todt = "31/07/" & FinancialYear
            Return "01/07/" & FinancialYear
        ElseIf rdate = "August" Then
            FromDate = "01/08/" & FinancialYear
            todt = "31/08/" & FinancialYear
            Return "01/08/" & FinancialYear
        ElseIf rdate = "September" Then
            FromDate = "01/09/" & FinancialYear
            todt = "30/09/" & FinancialYear
            Return "01/09/" & FinancialYear
        ElseIf rdate = "October" Then
            FromDate = "01/10/" & FinancialYear
            todt = "31/10/" & FinancialYear

            Return "01/10/" & FinancialYear
        ElseIf rdate = "November" Then
            FromDate = "01/11/" & FinancialYear
            todt = "30/11/" & FinancialYear
            Return "01/11/" & FinancialYear
        ElseIf rdate = "December" Then
            FromDate = "01/12/" & FinancialYear
            todt = "31/12/" & FinancialYear
            Return "01/12/" & FinancialYear
        ElseIf rdate = "January" Then
            ' Because & binds looser than +, FinancialYear + 1 is evaluated before concatenation:
            ' with FinancialYear 2023, "January" gives 01/01/2024 to 31/01/2024.
            FromDate = "01/01/" & FinancialYear + 1
            todt = "31/01/" & FinancialYear + 1

            Return "01/01/" & FinancialYear + 1

        ElseIf rdate = "February" Then
            FromDate = "01/02/" & FinancialYear + 1
            ' February of the following calendar year gets 29 days when that year divides by 4:
            ' for FinancialYear 2023, 2024 Mod 4 = 0, so todt is 29/02/2024, while FinancialYear
            ' 2024 gives 28/02/2025.
            If (FinancialYear + 1) Mod 4 = 0 Then
                todt = "29/02/" & FinancialYear + 1
            Else
                todt = "28/02/" & FinancialYear + 1
            End If
            Return "01/02/" & FinancialYear + 1
        ElseIf rdate = "March" Then
            FromDate = "01/03/" & FinancialYear + 1
            todt = "31/03/" & FinancialYear + 1
            Return "01/03/" & FinancialYear + 1
        Else
            ' Any unlisted name yields the blank "  /  /    " placeholder in FromDate, in todt and
            ' as the return value, so callers still get a fixed-width date field.
            FromDate = "  /  /    "
            todt = "  /  /    "
            Return "  /  /    "
        End If

    End Function
    ''' <summary>
    ''' Maps a quarter label, written with or without spaces around the dash, to its span in the
    ''' financial year, setting FromDate and todt and returning the start; "July-September" with
    ''' FinancialYear 2023 sets 01/07/2023 and 30/09/2023.
    ''' </summary>
    Public Function quater(ByVal rdate As String) As String
        If rdate = "April - June" Or rdate = "April-June" Then
            FromDate = "01/04/" & FinancialYear
            todt = "30/06/" & FinancialYear
            Return "01/04/" & FinancialYear
        ElseIf rdate = "July - September" Or rdate = "July-September" Then
            FromDate = "01/07/" & FinancialYear
            todt = "30/09/" & FinancialYear
            Return "01/07/" & FinancialYear
        ElseIf rdate = "October - December" Or rdate = "October-December" Then
            FromDate = "01/10/" & FinancialYear
            todt = "31/12/" & FinancialYear
            Return "01/10/" & FinancialYear
        ElseIf rdate = "January - March" Or rdate = "January-March" Then
            ' The last quarter falls in the next calendar year, so both dates use FinancialYear +
            ' 1; with 2023 that is 01/01/2024 to 31/03/2024.
            FromDate = "01/01/" & FinancialYear + 1
            todt = "31/03/" & FinancialYear + 1
            Return "01/01/" & FinancialYear + 1
        Else
            FromDate = "  /  /    "
            todt = "  /  /    "
            Return "  /  /    "
        End If
    End Function
End Class
