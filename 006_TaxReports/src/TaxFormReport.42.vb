' Builds the printable Form IX(B) appeal under the Central Sales Tax Act as report lines, filled
' from the current dealer's Access database for the selected financial year. FormIXB opens one Jet
' OLE DB connection. Over it, FormIXB fills one dataset from CSTAppl and another from
' Assesses_Master, copies the jurisdiction, business name and address from the Assesses_Master
' row, and disposes that set. It then prints the heading, a two-line address, and every CSTAppl
' field in form order, each wrapped in bold and underline markers. The scratch fields bname,
' bname1 and bname2 and the line counters are class-level state shared with the other report
' routines.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Partial Public Class TaxFormReport
    ' Form9B
    ''' <summary>
    ''' Builds Form IX(B) as text lines through addline, from the first row of CSTAppl and the first
    ''' row of Assesses_Master. Both tables must hold at least one row, or Rows(0) throws before
    ''' anything is printed.
    ''' </summary>
    Sub FormIXB()
        'printing form IX(B)
        ' On Error Resume Next
        PSLines = 0
        ' PSLines, count and countline are shared report state; they are set here, before
        ' InitializeReport and before the first addtoplines or addline call below.
        count = 1
        countline = 0
        InitializeReport()
        Dim add As String
        Dim J, s, M As Integer
        Dim SecAT As String
        ' The CSTAppl objects (_connection, cmd, _dataAdapter, _dataSet, _bindingSource) are class
        ' fields, and _dataSet is still filled when this method returns. The Assesses_Master
        ' objects are disposed as soon as their three values are copied.
        _connection = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand 'New Command object to perform updates
        _dataAdapter = New OleDb.OleDbDataAdapter 'New Data Adapter object
        _dataSet = New DataSet 'New Dataset object to store the records
        _bindingSource = New BindingSource 'New BindingSource object
        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _connection.Close()
        ' The file path is built per financial year and per dealer. For example, StrDataDir
        ' "C:\App", FinancialYear "FY1" and DealerID "D7" give
        ' C:\App\Data\FY1\D7\Assesses_master.mdb. The Jet 4.0 provider is available only to 32-bit
        ' processes.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & Me.DealerID & "\" & "Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDb.OleDbCommand()
        cmd.Connection = _connection
        cmd.CommandText = "select * from CSTAppl"
        ' ExecuteNonQuery runs the SELECT once and returns no rows to use; the rows this form
        ' prints come from Fill through SelectCommand just below.
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        ' The connection is already open, so Fill leaves it open, and the second table is read
        ' over the same connection.
        _dataAdapter.Fill(_dataSet, "CSTAppl")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "CSTAppl"
        _assessesCommand = New OleDb.OleDbCommand
        _assessesAdapter = New OleDb.OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from Assesses_Master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "Assesses_Master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "Assesses_Master"
        Dim juris As String
        Dim j1 As Integer
        Dim businessName As String
        ' Column values go straight into String variables. With Option Strict Off this is an
        ' implicit conversion, so a DBNull in bname, juris or addressj raises
        ' InvalidCastException.
        businessName = _assessesDataSet.Tables(0).Rows(0).Item("bname")
        juris = _assessesDataSet.Tables(0).Rows(0).Item("juris")
        add = _assessesDataSet.Tables(0).Rows(0).Item("addressj")
        ' Only the three strings above are needed from Assesses_Master, so its command, adapter,
        ' dataset and binding source are released before printing starts.
        _assessesCommand.Dispose()
        _assessesAdapter.Dispose()
        _assessesDataSet.Dispose()
        _assessesBindingSource.Dispose()
        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM IX(B)", True)
        addline(padcentre("(See rule 9A of the Central Sales Tax (Gujarat) Rules, 1970)", 78))
        addline(" ")
        addline(" ")
        addline((BoldOn) & "(Space for court fee stamps.)" & (BoldOff))
        MainRepHead("APPEAL AGAINST AN ORDER OR ASSESSMENT OR PENALTY UNDER", False)
        MainRepHead("THE CENTRAL SALES TAX ACT, 1956", False)
        addline(" ")
        addline("To,")
        ' The jurisdiction is padded to 30 columns. PadRight never truncates, so a longer name
        ' just makes the underlined text longer.
        addline(BoldOn & UnderlineOn & juris.PadRight(30) & UnderlineOff & BoldOff)
        ' Splits the stored address at carriage returns into at most two printed lines: bname2
        ' holds the first and SecAT the second. bname1 is a class field that is appended to and is
        ' not cleared first, so anything it holds on entry becomes the start of the first line.
        ' Trace: "12 Main Rd"+CR+LF+"Surat"+CR+LF+"Gujarat" gives bname2 "12 Main Rd" and SecAT
        ' "Surat", each padded to 30; "Gujarat" is never printed.
        bname = add
        For M = 0 To bname.Length - 1
            ' While no line break has been seen, the partial text is copied into bname2 (or into
            ' SecAT after the first break). This way an address with no trailing CR still ends up
            ' in the right variable, but without padding.
            If Not bname(M) = Chr(13) Then
                bname1 = bname1 & bname(M)
                If j1 = 0 Then
                    bname2 = ""
                    bname2 = bname1
                End If
                If j1 = 1 Then
                    SecAT = ""
                    SecAT = bname1
                End If
            Else
                ' A line is padded to 30 columns only when a CR closes it.
                bname1 = bname1.PadRight(30)
                If j1 = 0 Then
                    bname2 = bname1
                    bname1 = ""
                    ' Stepping the loop counter skips the character after the first CR, on the
                    ' assumption that it is the LF of a CR+LF pair.
                    M = M + 1
                    j1 = 1
                ElseIf j1 = 1 Then
                    SecAT = bname1
                    bname1 = ""
                    ' The second CR ends the scan, so any lines after the second are dropped.
                    Exit For
                End If
            End If
        Next M
        ' If the address has no CR, SecAT is never assigned. Concatenating Nothing yields an empty
        ' string, so an empty underlined line is printed.
        addline(BoldOn & UnderlineOn & bname2 & UnderlineOff & BoldOff)
        addline(BoldOn & UnderlineOn & SecAT & UnderlineOff & BoldOff)
        addline(" ")
        J = 0
        SecAT = ""
        ' Date columns pass through CheckDbDate, and the result is padded to 12 columns so the
        ' text after it stays at a fixed position.
        bname = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("DtOrd"))
        ' Every filled-in value follows the same pattern: the BoldOn and UnderlineOn markers, the
        ' padded value, then the markers closed in reverse order.
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & UnderlineOff & BoldOff
        addline("Date of order against which the appeal is made " & bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("OfficerNm")
        bname = BoldOn & UnderlineOn & bname.PadRight(25) & UnderlineOff & BoldOff
        addline("Name and Designation of the Officer who Passed " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("OfficerDes")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline("the order.                                     " & bname)
        addline(" ")
        bname = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("PrdFrom"))
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & UnderlineOff & BoldOff
        bname1 = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("PrdTo"))
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(12) & UnderlineOff & BoldOff
        addline("Period of assesment from " & bname & " to " & bname1)
        addline(" ")
        ' Amount columns are converted to text by the default implicit conversion, with no fixed
        ' decimal places. PadLeft(10) right-aligns them under "Rs.", so 1500 becomes six spaces
        ' followed by "1500". Values longer than 10 characters are not cut.
        bname = _dataSet.Tables(0).Rows(0).Item("CstAmt")
        bname = BoldOn & UnderlineOn & bname.PadLeft(10) & UnderlineOff & BoldOff
        addline("Amount of Central Sales Tax Assessed                             Rs." & bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("PnlAmt1")
        bname = BoldOn & UnderlineOn & bname.PadLeft(10) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("PnlSec1")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(6) & UnderlineOff & BoldOff
        ' The penalty section is printed before the amount on the same line, and the act name
        ' starts the following line. The second penalty block below repeats this layout with the
        ' PnlSec2, PnlAmt2 and PnlAct2 columns.
        addline("Amount of Penalty imposed uder section " & bname1 & " of the             Rs." & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("PnlAct1")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline(bname & " Act read with  section  9(2) of the")
        addline("Central Sales Tax Act, 1956.")
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("PnlAmt2")
        bname = BoldOn & UnderlineOn & bname.PadLeft(10) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("PnlSec2")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(6) & UnderlineOff & BoldOff
        addline("Amount of Penalty Assessed uder section " & bname1 & " of the            Rs." & bname)
        bname = _dataSet.Tables(0).Rows(0).Item("PnlAct2")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline(bname & " Act read with  section  9(2) of the")
        addline("Central Sales Tax Act, 1956.")
        ' The total prints the stored Tot column as it is; it is not summed from CstAmt and the
        ' two penalty amounts printed above.
        bname = _dataSet.Tables(0).Rows(0).Item("Tot")
        bname = BoldOn & UnderlineOn & bname.PadLeft(10) & UnderlineOff & BoldOff
        addline("                                                       Total     Rs." & bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("ApNm")
        bname = BoldOn & UnderlineOn & bname.PadRight(25) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("ApDes")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(15) & UnderlineOff & BoldOff
        addline("The  Appeal / Petition  of " & bname & " who is " & bname1 & " of")
        ' The business name copied from Assesses_Master is printed twice, padded to 50 and then to
        ' 40, because it appears in two different sentences of the form.
        bname = businessName
        bname = BoldOn & UnderlineOn & bname.PadRight(50) & UnderlineOff & BoldOff
        addline(bname & " carrying  on  the  business")
        bname = businessName
        bname = BoldOn & UnderlineOn & bname.PadRight(40) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("OwnNm")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(25) & UnderlineOff & BoldOff
        addline("known as " & bname & " of " & bname1)
        bname = _dataSet.Tables(0).Rows(0).Item("OwnCertNo")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline("Certificate Number " & bname & " under the Central Sales Tax Act, 1956, whose")
        bname = _dataSet.Tables(0).Rows(0).Item("OwnDist")
        bname = BoldOn & UnderlineOn & bname.PadRight(15) & UnderlineOff & BoldOff
        addline("only / chief place of  business  in the district of " & bname & " is situated")
        bname = _dataSet.Tables(0).Rows(0).Item("OwnPO")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("OwnCity")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(15) & UnderlineOff & BoldOff
        addline("at " & bname & " Post office " & bname1 & "/residing at as follows :-")
        addline(" ")
        addline("1. Under the Central Sales Tax Act, 1956, the appellant has been  assessed  to")
        addline("   tax and penalty as shown above.")
        addline(" ")
        addline("2. The notice of demand is attached hereto.")
        addline(" ")
        addline("3. A certificate copy of the order appealed against is attached.")
        addline(" ")
        addline("4. The appellant has paid all tax and penalty assessed and imposed  under  the")
        bname = _dataSet.Tables(0).Rows(0).Item("Treasury")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        addline("   order appealed against in the " & bname & " Treasury/Sub-Treasury by")
        bname = _dataSet.Tables(0).Rows(0).Item("ChlNo")
        bname = BoldOn & UnderlineOn & bname.PadRight(20) & UnderlineOff & BoldOff
        bname1 = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("ChlDt"))
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(12) & UnderlineOff & BoldOff
        addline("   Challan Number " & bname & " Date " & bname1)
        addline(" ")
        addline("5. The appellant's turnover of sales in the course of inter - state  trade  or")
        bname = _dataSet.Tables(0).Rows(0).Item("BusiDist")
        bname = BoldOn & UnderlineOn & bname.PadRight(11) & UnderlineOff & BoldOff
        addline("   commerce for the places of business situated in the District of " & bname)
        bname = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("BusiFrom"))
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & UnderlineOff & BoldOff
        bname1 = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("BusiTo"))
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(12) & UnderlineOff & BoldOff
        ' bname2, which held the first address line, is reused here for the turnover amount,
        ' right-aligned in 11 columns.
        bname2 = _dataSet.Tables(0).Rows(0).Item("Turnover")
        bname2 = BoldOn & UnderlineOn & bname2.PadLeft(11) & UnderlineOff & BoldOff
        addline("   for the period from " & bname & " to " & bname1 & " was  Rs. " & bname2 & "  such")
        addline("   turnover of Inter-State sales was the whole turnover of inter-state sales by")
        addline("   appelant during the period.The appellant had no other turnover  of  Inter -")
        addline("   State sale subject to Central Sales Tax or otherwise during the said period.")
        addline(" ")
        addline("6. The appellant's turnover of inter-state sales subject to Central Sales  Tax")
        bname = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("CstFrom"))
        bname = BoldOn & UnderlineOn & bname.PadRight(12) & UnderlineOff & BoldOff
        bname1 = CheckDbDate(_dataSet.Tables(0).Rows(0).Item("CstTo"))
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(12) & UnderlineOff & BoldOff
        addline("   during the period from " & bname & " to " & bname1 & " and the  Central  Sales")
        addline("   Tax and the penalty payable under the Act was as under :-")
        addline(" ")
        ' The page break is placed so that the turnover and tax table starts on a new page,
        ' together with its column headings.
        putpagebreak()
        addline("Turnover of inter - state sales                      Central Sales Tax Payable")
        addline("       Rs.                                           Rs.")
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("TotTx")
        ' TotTx and PnlPay are right-aligned in 25 columns, so their last digits line up under the
        ' "Central Sales Tax Payable" heading.
        bname = BoldOn & UnderlineOn & bname.PadLeft(25) & UnderlineOff & BoldOff
        addline("       Total Tax Payable                             " & bname)
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("PnlPay")
        bname = BoldOn & UnderlineOn & bname.PadLeft(25) & UnderlineOff & BoldOff
        addline("       Penalty Payable                               " & bname)
        addline(" ")
        addline("7. The appellant  has made  returns  of tax  payable by him  to the  office  of")
        ' Paragraphs 7 and 9 print fixed underscore blanks instead of database values; these
        ' fields are filled in by hand on the printed form.
        bname = "____________________"
        addline("   " & bname & "under the said Act, and has compalied with all the terms")
        bname = "____________________"
        addline("   of the notices served on him by the " & bname & " under the said Act.")
        addline(" ")
        addline("8. Ground of Appeal (enter here the grounds on which you rely for the purpose")
        addline("   this appeal)")
        addline(" ")
        addline("9. The appellant, therefore, prays -")
        addline(" ")
        addline("   That he may be assessed according or that he  may be  declared  not  to  be")
        addline("   chargeable under the said Act or that assessment may be  cancelled and / or")
        bname = "__________"
        addline("   remanded  to " & bname & " for  re-assessment or  that  the  order(s)  of  the")
        bname = "_______________"
        bname1 = "__________"
        bname2 = "__________"
        addline("   " & bname & " imposing penalty of  Rs. " & bname1 & " and  Rs." & bname2 & " upon")
        addline("   your petitioner may be set asside.")
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item("ApNm")
        ' This second use of ApNm is bold only, without underline, and is padded to 20 rather than
        ' the 25 used in the appeal sentence above.
        bname = BoldOn & bname.PadRight(20) & BoldOff
        addline("   The appellant " & bname & " does hereby declare that what  is  state")
        addline("   herein is true to the best of his knowledge and belief.")
        addline(" ")
        addline(" ")
        ' The closing place and signature block is fixed text, and it is the last output added for
        ' this form.
        addline("Place _____________________                   ________________________________")
        addline("                                                        (Signature)")
        addline("                                             (to be signed by the appellant or")
        addline("                                              by an agent duly  authorised  in")
        addline("                                              writing in this  behalf  by  the")
        addline("                                              appellant.)")
    End Sub

End Class
