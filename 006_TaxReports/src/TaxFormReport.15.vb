' Builds printable tax-form text. report105 fills a bond-and-surety declaration from the first row
' of table f105 in a fixed report database and the first row of assesses_master in a per-year,
' per-dealer folder. It passes each line to addline, with bold and underline codes around the
' inserted field values. opncon107 loads assesses_master, bank_master, BankAccts and prnbank into
' class-level datasets, and mainheading107 writes the Form 107 heading. All three routines share
' the partial class's connection, command, adapter, dataset and binding-source fields, so each
' load replaces whatever an earlier report left in them.
Option Strict Off
Option Explicit On

Imports System.Data
Imports System.data.OleDb
Partial Public Class TaxFormReport
    Public Sub report105()
        ' With On Error Resume Next, any failure is skipped and execution continues at the next
        ' statement. Such failures include an unopenable database, an empty table where Rows(0)
        ' has no row, or a value padright cannot take. A field whose read fails leaves bname
        ' holding the previous value, which then prints in its place.
        On Error Resume Next
        ' Holds up to three address lines split out of one multi-line field, at indexes 0 to 2.
        Dim a(2) As String
        PSLines = 0
        count = 1
        InitializeReport()
        ' closeconnection runs before the fields are replaced, so the previous connection is
        ' released first. The new DataSets matter because Fill appends rows to an existing table
        ' and does not clear it.
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource


        _connection.Close()
        ' The form's own data comes from a fixed file path, while assesses_master below is located
        ' through StrDataDir, FinancialYear and DealerID.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & "c:\report\reportmain.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from f105"
        ' ExecuteNonQuery runs the SELECT once and discards the result. The adapter's Fill below
        ' runs the query again and is what loads the rows.
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "f105")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "f105"

        ' _assessesConnection is not re-created in this method, so it must already exist. It is
        ' closed first because ConnectionString cannot be changed while the connection is open.
        _assessesConnection.Close()
        ' The path has the form StrDataDir\Data\FinancialYear\DealerID\Assesses_master.mdb. With
        ' StrDataDir "D:\App", FinancialYear "FY1" and DealerID "D7", it opens
        ' D:\App\Data\FY1\D7\Assesses_master.mdb.
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _assessesConnection.Open()
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "assesses_master"


        ' The heading is added before any body line so it comes first in the report.
        mainheading105()

        ' Column 14 of the first assesses_master row is printed after "of an". padright is given
        ' width 24, and the result is wrapped in bold and underline codes. Those codes make the
        ' stored line longer than its printed width.
        bname = _assessesDataSet.Tables(0).Rows(0).Item(14)
        bname = BoldOn & UnderlineOn & padright(bname, 24) & UnderlineOff & BoldOff

        addline(" ")
        addline(" ")
        addline("    Know all men by these presents  that I, A.B of an" & bname)
        addline("held / A.B ( here state name of the firm, company etc.) is  held  &  firmly")
        addline("bound upto the Governor of Gujarat exercising the  executive power of  the ")
        addline("Government which expression shall unless excluded by or  repungnant to  the")
        addline("context, include his successors in office and assignee)in the sum of rupees")

        ' Column 0 of f105 appears twice on the next line, before "(Rs." and inside the brackets,
        ' carrying the same formatting codes both times.
        bname = _dataSet.Tables(0).Rows(0).Item(0)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff

        addline(bname & "(Rs." & bname & ")to be  paid to  the  Government  for which  payment,")
        ' Column 21 of assesses_master fills the "heirs/the said" blank.
        bname = _assessesDataSet.Tables(0).Rows(0).Item(21)
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("well and truly to be made, I bind myself, my heirs/the said" & bname)
        addline("( state  here name of  the firm,company etc.)binds itself, its heirs executors,")
        addline("administrators  and legal  representives  by these presents.")
        addline(" ")
        addline("    Whereas the above  bounden, A.B. has  made  an application in Form 1 of the")
        addline("Gujarat Value Added Tax Rules, 2005 hereinafter, referred to as The said rules)")
        addline("for  grant  of a certificate  of registration  under section  21 or 22  of  the")
        addline("Gujarat Value Added Tax Act,(hereinafter referred to as the said Act ) and  has")
        addline("agreed to abide by the conditions under which  the certificate of  registration")
        addline("is given  to him.")
        addline(" ")
        addline("    Where the above  bounden A.B.  has  been granted certificate of registration")
        addline("under the said Act  and for the  proper  realization of Tax,interest and penalty")
        addline("under the Act and  has  agreed to  abide  by  the  conditions  specified  in the")
        addline("order, by the registering authority for this purpose.")
        addline(" ")
        addline("    And  whereas  the  said A.B. has in pursuance of rule 12 of the said  rules,")
        ' Column 0 is read again because bname was overwritten with column 21 above.
        bname = _dataSet.Tables(0).Rows(0).Item(0)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        addline("been  called  upon to  execute a  bond  with  a surety in favour of the " & bname)
        addline("(Rs." & bname & ") For  the  due  discharge  by  the said A.B.  of the liability")
        addline("under  the  said  Act and  for the  purpose of  securing  and  indemnifying  the")
        addline("Government  against  all  loss,costs or expenses which the Government may in any")
        addline("way, suffer, sustain   or  pay  by  reason  of the  default  or failure, in  due")
        addline("discharge of the liabilities under the said  Act, of  the  said  A.B. or of  any")
        addline("person acting under him or for whom he/it may be responsile.")

        addline("    Now  the conditions  of the  above written bond are such  that if  the  said")
        addline("A.B. has. Whilst  he held  the  certificate  or registration  issued  under  the")
        addline("said act, always duly  discharged  the liabilities  under the  said  Act, and if")
        addline("the  said  A.B. his  heirs, executors or  administrators shall  pay or cause  to")
        addline("be  paid, up  to  the  Gover nment  the  amounts  due  from  him / it  under  the")
        addline("provisions of the said  Act within  the  prescribed  time  after  such  amounts")
        addline("shall have been demanded  from  the said  A.B. by the Commissioner of Commercial")
        addline("Tax, Ahmedabad or by  any  officer to  whom the  powers of the  Commissioner of")
        addline("Commercial  Tax  in  this  respect  have  been  delegated such  demand to be  in")
        addline("writing and  served upon the  said A.B. in  the manner prescribed under the said")
        addline("Act or rules  made  there  under, and  shall  at all times  indemnify  and  save")
        addline("harmless the Government  from  all  and every loss, costs or expenses which have")
        addline("been or  shall or may  at any  time or times hereafter the period which the said")
        addline("A.B. is held  liable  to pay tax, interest  and penalty  under the said  Act, by")
        addline("reason of  any Act of insolvency of the  said A.B.  or any persons acting  under")
        addline("him/it or for whom he  may be  responsible, then  this obligation shall be  void")
        addline("and of no  effect otherwise  the same shall  be and remain in full force.")
        addline(" ")
        addline("    And it is hereby  further  agreed  that in the event of death or dissolution")
        addline("insolvency  or partition  or winding  up as the case may be of the  said A/B. or")
        addline("or on the  final cessation  of the liability of the said A.B.under the said Act")
        addline("or otherwise this bond shall remain  with the  Commissioner of Commercial  Tax")
        addline("or an  officer  authorized  by him/it  in this  behalf for  recovering and loss,")
        addline("costs or  expenses  that  may  have  been  sustained  incurred  or  paid by  the")
        addline("Government owing  to the  Act  or default of the said A.B.  or  any  such  other")
        addline("person or persons  as aforesaid  and which  may not have discovered until  after")
        addline("his  death of  dissolution. Insolvency, partition  or winding  up as the case may")
        addline("be of the said A.B. or the  cessation of  liability  of the said A.B. under  the")
        addline("said Act.")
        addline(" ")
        addline("    Provided  always that  without  prejudice to any other right or remedies for")
        addline("recovering the loss  or damage  as  aforesaid it shall be open to the Government")
        addline("to recover the  amount  payable  under this bond as an arrear of land revenue.")
        addline(" ")
        addline("    In  witness  whereof the A.B/ C.D. on behalf of the said A.B. has here  upto")

        ' Column 5 follows "set his/its hand this" and is printed again later after "Dated this
        ' the".
        bname = _dataSet.Tables(0).Rows(0).Item(5)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        addline("set his/its hand this" & bname)
        addline(" ")
        addline("    Signed and delivered by the above named A.B/C.D. in the presence of :-")
        addline(" ")
        ' In f105, columns 1 and 3 fill the two "(Name of witness)" lines, and columns 2 and 4
        ' fill the matching "(Address)" blocks.
        bname = _dataSet.Tables(0).Rows(0).Item(1)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("1.  (Name of witness)  : " & bname)
        ' The address value is wrapped in bold and underline codes before it is split. The opening
        ' codes therefore stay at the start of a(0), and the closing codes end up at the end of
        ' the last line reached.
        bname = _dataSet.Tables(0).Rows(0).Item(2)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        a(0) = ""
        a(1) = ""
        a(2) = ""
        ' _lineIndex and _charIndex are class fields, not locals, so this loop changes shared
        ' state.
        _lineIndex = 0
        ' The loop splits at each vbCr and skips two characters, treating CR LF as the separator.
        ' For "AB" & vbCrLf & "CD", the CR at position 3 moves the index to 5, so "C" starts a(1)
        ' and "D" follows it, while a(0) keeps "AB". A third CR sets _lineIndex to 3 and leaves
        ' the loop, dropping the rest of the text. A field with no CR puts everything in a(0) and
        ' leaves a(1) and a(2) empty.
        For _charIndex = 1 To Len(bname)
            If Mid(bname, _charIndex, 1) = vbCr Then

                _charIndex = _charIndex + 2
                _lineIndex = _lineIndex + 1
                If _lineIndex = 3 Then Exit For
                a(_lineIndex) = ""
            End If
            a(_lineIndex) = a(_lineIndex) & Mid(bname, _charIndex, 1)
        Next

        ' The label "    (Address)          : " is 25 characters long. Space(25) on the next two
        ' lines lines them up under the first. The first address line is padded to 21 and the
        ' continuation lines to 40.
        addline("    (Address)          : " & UnderlineOn & padright(a(0), 21) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(a(1), 40) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(a(2), 40) & UnderlineOff)

        addline(" ")

        addline(" ")
        addline("     (Signature)        :")
        bname = _dataSet.Tables(0).Rows(0).Item(3)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("1.  (Name of witness)  : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(4)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        ' The second witness's address, column 4, is split the same way, with a() and _lineIndex
        ' reset so no text from the first witness carries over.
        a(0) = ""
        a(1) = ""
        a(2) = ""
        _lineIndex = 0
        For _charIndex = 1 To Len(bname)
            If Mid(bname, _charIndex, 1) = vbCr Then

                _charIndex = _charIndex + 2
                _lineIndex = _lineIndex + 1
                If _lineIndex = 3 Then Exit For
                a(_lineIndex) = ""
            End If
            a(_lineIndex) = a(_lineIndex) & Mid(bname, _charIndex, 1)
        Next

        addline("    (Address)          : " & UnderlineOn & padright(a(0), 21) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(a(1), 40) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(a(2), 40) & UnderlineOff)


        addline(" ")
        addline(" ")
        addline("     (Signature)        :")
        addline(" ")
        ' Column 6 of f105 is the name in the surety's declaration "I ... hereby declare".
        bname = _dataSet.Tables(0).Rows(0).Item(6)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("I " & bname & " hereby declare myself surely for the")

        ' Column 14 of assesses_master is printed again here, at width 35 instead of 24.
        bname = _assessesDataSet.Tables(0).Rows(0).Item(14)
        bname = BoldOn & UnderlineOn & padright(bname, 35) & UnderlineOff & BoldOff

        addline("above  said  A.B." & bname & "And Guarantee that he / it")

        addline("shall do and perform all that he  has above undertaken to do and perform in case")
        addline("case of his/its making default therein ; I hereby  bind myself to forfeit to the")
        addline("Governor of Gujarat (hereinafter referred  to as  Government) the sum of  rupees")
        ' Column 0 is reloaded for the surety's rupee amount, matching the sum in the principal's
        ' bond.
        bname = _dataSet.Tables(0).Rows(0).Item(0)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff

        addline("(Rs. " & bname & ")in which the above said A.B. has  bound  himself / itself  or")
        addline("such other lesser sum as shall be deemed to be sufficiently by the  Commissioner")
        addline("of Commercial Tax, Ahmedabad and officer duly  authorized  by him / it  in  this")
        addline("behalf to cover and loss or damage in which the Governor  may sustain by  reason")
        addline("of such default.")
        addline(" ")
        addline("   And agree that the Government may without prejudice to any  other  rights  or")
        addline("remedies of the Government,recorver the said sum as an arrear of land revenue.")
        addline(" ")
        addline("   And I also agree that I shall not be a liberty to  terminate his / its surety")
        addline("ship. Except upon giving to the said commissioner  of commercial  Tax, Ahmedabad")
        addline("six calender month's notice in writing of his / its  intention so to  do, and my")
        addline("liability under this Bond shall continue in respect of  all  acts, defaults  and")
        addline("insolvencies on the part of said A.B. untill the expiration of  the said  period")
        addline("of six months.")
        addline(" ")

        ' The surety section reuses columns 5, 1, 2, 3 and 4 from the same f105 row. Its date and
        ' witnesses are therefore the same values printed for the principal above.
        bname = _dataSet.Tables(0).Rows(0).Item(5)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        addline("Dated this the : " & bname)
        addline(" ")
        addline("Signature of the surety in the presence of.")
        addline(" ")
        bname = _dataSet.Tables(0).Rows(0).Item(1)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        ' Lines in the surety-witness block are prefixed with three spaces.
        addline(Space(3) & "1.  (Name of witness)  : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(2)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        a(0) = ""
        a(1) = ""
        a(2) = ""
        _lineIndex = 0
        ' This repeats the CR LF split above for column 2, so the same three-line limit applies.
        For _charIndex = 1 To Len(bname)
            If Mid(bname, _charIndex, 1) = vbCr Then

                _charIndex = _charIndex + 2
                _lineIndex = _lineIndex + 1
                If _lineIndex = 3 Then Exit For
                a(_lineIndex) = ""
            End If
            a(_lineIndex) = a(_lineIndex) & Mid(bname, _charIndex, 1)
        Next

        addline(Space(3) & "    (Address)          : " & UnderlineOn & padright(a(0), 21) & UnderlineOff)
        addline(Space(33) & UnderlineOn & padright(a(1), 40) & UnderlineOff)
        addline(Space(33) & UnderlineOn & padright(a(2), 40) & UnderlineOff)


        addline(" ")
        addline(" ")
        addline(Space(3) & "    (Signature)        : ")
        bname = _dataSet.Tables(0).Rows(0).Item(3)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline(Space(3) & "1.  (Name of witness)  : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(4)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        a(0) = ""
        a(1) = ""
        a(2) = ""
        _lineIndex = 0
        ' This repeats the split for column 4, the second witness's address in the surety section.
        For _charIndex = 1 To Len(bname)
            If Mid(bname, _charIndex, 1) = vbCr Then

                _charIndex = _charIndex + 2
                _lineIndex = _lineIndex + 1
                If _lineIndex = 3 Then Exit For
                a(_lineIndex) = ""
            End If
            a(_lineIndex) = a(_lineIndex) & Mid(bname, _charIndex, 1)
        Next

        addline(Space(3) & "    (Address)          : " & UnderlineOn & padright(a(0), 21) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(a(1), 40) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(a(2), 40) & UnderlineOff)

        addline(" ")
        addline(Space(3) & "    (Signature)        : ")
    End Sub
    ''' <summary>
    ''' Loads the tables Form 107 prints from into class fields: dealer details, the bank list, bank
    ''' accounts and the prnbank rows. It has no On Error Resume Next, so a failed open or query
    ''' raises to the caller.
    ''' </summary>
    Public Sub opncon107()
        ' Releases the previous connection before the shared fields are replaced with new objects.
        closeconnection()

        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerDataSet = New DataSet
        _ownerBinding = New BindingSource
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource
        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource


        ' As in report105, _assessesConnection must already exist and is closed before its
        ' ConnectionString is changed.
        _assessesConnection.Close()
        _assessesConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _assessesConnection.Open()
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _assessesConnection
        _assessesCommand.CommandText = "select * from assesses_master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "assesses_master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "assesses_master"

        ' bank_master is read from StrDataDir\Data directly, not from a financial-year or dealer
        ' subfolder.
        _bankConnection.Close()
        _bankConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & "bank_master.mdb"
        _bankConnection.Open()

        ' The previous bank objects are disposed before being replaced. This requires that they
        ' already exist, because calling Dispose on Nothing throws NullReferenceException.
        _bankCommand.Dispose()
        _bankAdapter.Dispose()
        _bankDataSet.Dispose()
        _bankBindingSource.Dispose()
        _bankCommand = New OleDbCommand
        _bankAdapter = New OleDbDataAdapter
        _bankDataSet = New DataSet
        _bankBindingSource = New BindingSource
        _bankCommand = New OleDbCommand
        _bankCommand.Connection = _bankConnection

        _bankCommand.CommandText = "select * from bank_master"
        _bankCommand.ExecuteNonQuery()
        _bankAdapter.SelectCommand = _bankCommand
        _bankAdapter.Fill(_bankDataSet, "bank_master")
        _bankBindingSource.DataSource = _bankDataSet
        _bankBindingSource.DataMember = "bank_master"

        ' _connection is pointed at the same per-dealer Assesses_master.mdb file, so BankAccts and
        ' prnbank are read from that file.
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()

        ' A fresh DataSet lets Fill start from an empty BankAccts table instead of appending to
        ' earlier rows.
        _accountsAdapter = New OleDbDataAdapter
        _accountDataSet = New DataSet
        _accountBindingSource = New BindingSource
        _accountsCommand = New OleDbCommand
        _accountsCommand.Connection = _connection
        _accountsCommand.CommandText = "select * from BankAccts"
        _accountsCommand.ExecuteNonQuery()
        _accountsAdapter.SelectCommand = _accountsCommand
        _accountsAdapter.Fill(_accountDataSet, "BankAccts")
        _accountBindingSource.DataSource = _accountDataSet
        _accountBindingSource.DataMember = "BankAccts"

        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource
        cmd = New OleDbCommand
        cmd.Connection = _connection
        ' prnbank goes into _dataSet and _bindingSource, the same fields report105 fills with
        ' f105. Loading one form therefore replaces the other's data.
        cmd.CommandText = "select * from prnbank"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "prnbank")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "prnbank"
    End Sub
    ''' <summary>
    ''' Writes the Form 107 heading: the top lines from addtoplines, the form title from
    ''' MainRepHead, then three centred lines.
    ''' </summary>
    Public Sub mainheading107()
        addtoplines(PSTop, str, lines, pstopm)

        MainRepHead("FORM 107", True)
        ' Every heading line here is centred with padcentre at width 78, with a blank line after
        ' the sub-rule reference.
        addline(padcentre("[See sub-rule (2) of rule 14]", 78) & BoldOff)

        addline(" ")

        ' ostr is a shared field reused for each heading line, so its last value remains after
        ' this method returns.
        ostr = "Revised Declaration regarding Bank Accounts"

        addline(BoldOn & padcentre(ostr, 78) & BoldOff)

        ostr = "(Under Section 66 of the Gujarat Value Added Tax Act, 2003)"

        addline(BoldOn & padcentre(ostr, 78) & BoldOff)

    End Sub
End Class
