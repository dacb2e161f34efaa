' Builds the printable text of two statutory forms by pulling database rows into class-level
' DataSets and passing fixed wording plus field values to addline. report105 resets the shared
' data objects and fills them from reportmain.mdb (table f105) and the dealer's
' Assesses_master.mdb. It then calls mainheading105 and writes the bond and surety text, with
' first-row fields wrapped in bold and underline codes. opncon107 resets the same shared objects
' and loads assessee, bank, bank-account and prnbank data for Form 107, and mainheading107 writes
' that form's heading. The connections, DataSets, bname, CharIndex and AddressLineIndex are class
' fields shared across these methods, so each routine recreates the data objects before filling
' them.
Imports System.Data.OleDb
Partial Public Class ReturnPrinter

#Region "Declaration"

#End Region
    ''' <summary>
    ''' Writes the surety bond form line by line, reading only row 0 of each table. Columns are
    ''' taken by position, so the output depends on the column order of f105 and assesses_master. On
    ''' Error Resume Next means a failing statement, such as Rows(0) on an empty table or a missing
    ''' .mdb file, is skipped and the report keeps going. bname then keeps its previous value and
    ''' gets wrapped again by the next line.
    ''' </summary>
    Sub report105()
        On Error Resume Next
        ' Holds up to three address lines split from a multi-line field, indexes 0 to 2.
        Dim adresstype(2) As String
        PSLines = 0
        count = 1

        Initialize()
        ' The shared data objects are replaced with new instances so rows from an earlier report
        ' are not merged in. Fill adds rows to an existing table of the same name instead of
        ' replacing them.
        closeconnection()
        _connection = New OleDbConnection()
        cmd = New OleDbCommand()
        _adapter = New OleDbDataAdapter()
        _dataSet = New DataSet()
        _bindingSource = New BindingSource()

        _ownerCommand = New OleDbCommand()
        _ownerAdapter = New OleDbDataAdapter()
        _ownerData = New DataSet()
        _ownerSource = New BindingSource()

        _assessesCommand = New OleDbCommand()
        _assessesAdapter = New OleDbDataAdapter()
        _assessesDataSet = New DataSet()
        _natureBindingSource = New BindingSource()

        _assessCommand = New OleDbCommand()
        _assessAdapter = New OleDbDataAdapter()
        _assessDataSet = New DataSet()
        _assessBinding = New BindingSource()

        ' OleDbConnection allows ConnectionString to be changed only while the connection is
        ' closed, so Close comes first. The same order is used before every reassignment below.
        _connection.Close()
        ' The report data comes from a fixed local file, unlike the per-dealer master opened next.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
"Data Source=c:\report\reportmain.mdb"
        _connection.Open()
        cmd = New OleDbCommand()
        cmd.Connection = _connection
        cmd.CommandText = "select * from f105"      'from main table
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        ' _dataSet is new and gets only this table, so Tables(0) below always means f105.
        _adapter.Fill(_dataSet, "f105")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "f105"

        ' The master file path is built from shared settings. For example, StrDataDir "C:\tax",
        ' FinancialYear "FY1" and DealerID "D7" give C:\tax\Data\FY1\D7\Assesses_master.mdb.
        ApplicationConnection.Close()
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
"Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        ApplicationConnection.Open()
        _assessCommand = New OleDbCommand()
        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from assesses_master" 'for assesses master
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "assesses_master"

        ' The heading is written before any body line so that it comes first in the output.
        mainheading105()

        ' Column 14 of the first assessee row fills the name blank after "A.B of an". It is fitted
        ' to width 24, and the bold and underline codes are placed around the padded value.
        bname = _assessDataSet.Tables(0).Rows(0).Item(14)
        bname = BoldOn & UnderlineOn & padright(bname, 24) & UnderlineOff & BoldOff
        addline(" ")
        addline(" ")

        addline("    Know all men by these presents  that I, A.B of an" & bname)
        addline("held / A.B ( here state name of the firm, company etc.) is  held  &  firmly")
        addline("bound upto the Governor of Gujarat exercising the  executive power of  the ")
        addline("Government which expression shall unless excluded by or  repungnant to  the")
        addline("context, include his successors in office and assignee)in the sum of rupees")

        ' Column 0 of f105 is the bond sum. The same formatted string is printed twice on the next
        ' line, once in the sentence and once inside "(Rs. ...)".
        bname = _dataSet.Tables(0).Rows(0).Item(0)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff

        addline(bname & "(Rs." & bname & ")to be  paid to  the  Government  for which  payment,")

        ' Column 21 of the assessee row fills the "the said" blank, fitted to width 15.
        bname = _assessDataSet.Tables(0).Rows(0).Item(21)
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

        ' Column 0 is read and formatted again, so the sum printed here matches the one printed
        ' earlier in the bond.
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
        addline("his  death of  dissolution. Insolvency, partition  or winding up as the case may")
        addline("be of the said A.B. or the  cessation of  liability  of the said A.B. under  the")
        addline("said Act.")

        addline(" ")
        addline("    Provided  always that  without  prejudice to any other right or remedies for")
        addline("recovering the loss  or damage  as  aforesaid it shall be open to the Government")
        addline("to recover the  amount  payable  under this bond as an arrear of land revenue.")

        addline(" ")
        addline("    In  witness  whereof the A.B/ C.D. on behalf of the said A.B. has here  upto")
        ' Column 5 of f105 fills the execution date blank. It is reused later for "Dated this
        ' the".
        bname = _dataSet.Tables(0).Rows(0).Item(5)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        addline("set his/its hand this" & bname)
        addline(" ")
        addline("    Signed and delivered by the above named A.B/C.D. in the presence of :-")
        addline(" ")

        ' Columns 1 and 2 hold the first witness's name and address, and columns 3 and 4 hold the
        ' second's. The same four columns are printed again for the surety's witnesses.
        bname = _dataSet.Tables(0).Rows(0).Item(1)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("1.  (Name of witness)  : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(2)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff

        ' The three address slots are cleared first because the array is reused for each witness.
        adresstype(0) = ""
        adresstype(1) = ""
        adresstype(2) = ""
        AddressLineIndex = 0
        ' Splits the address into lines at each CR. For "AB" CR LF "CD", reaching the CR at
        ' position 3 sets CharIndex to 5, and the loop appends "C" to slot 1 and then "D", giving
        ' "AB" and "CD". The bold, underline and padding codes added to bname travel with the
        ' text, so they open the first piece and close the last.
        For CharIndex = 1 To bname.Length
            If Mid(bname, CharIndex, 1) = vbCr Then
                ' Adding 2 steps over the CR and the LF that follows it. Changing a For variable
                ' inside a VB.NET loop does change the iteration.
                CharIndex = CharIndex + 2
                AddressLineIndex = AddressLineIndex + 1
                ' A third line break would index slot 3, which is past the end of the 0-to-2
                ' array. The loop stops instead, so any text after the third break is dropped.
                If AddressLineIndex = 3 Then
                    Exit For
                End If
                adresstype(AddressLineIndex) = ""
            End If
            adresstype(AddressLineIndex) = adresstype(AddressLineIndex) & Mid(bname, CharIndex, 1)
        Next
        ' The label "    (Address)          : " is 25 characters wide. The first line is padded to
        ' 21, and the next two are indented by Space(25) so they line up under the first.
        addline("    (Address)          : " & UnderlineOn & padright(adresstype(0), 21) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(adresstype(1), 40) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(adresstype(2), 40) & UnderlineOff)
        addline(" ")
        addline(" ")
        addline("     (Signature)        :")

        ' The second witness uses columns 3 and 4 and the same three-line address layout.
        bname = _dataSet.Tables(0).Rows(0).Item(3)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("1.  (Name of witness)  : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(4)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff

        ' The slots are reset again so that a short second address does not inherit lines from the
        ' first.
        adresstype(0) = ""
        adresstype(1) = ""
        adresstype(2) = ""
        AddressLineIndex = 0
        For CharIndex = 1 To bname.Length
            If Mid(bname, CharIndex, 1) = vbCr Then
                CharIndex = CharIndex + 2
                AddressLineIndex = AddressLineIndex + 1
                If AddressLineIndex = 3 Then
                    Exit For
                End If
                adresstype(AddressLineIndex) = ""
            End If
            adresstype(AddressLineIndex) = adresstype(AddressLineIndex) & Mid(bname, CharIndex, 1)
        Next
        addline("    (Address)          : " & UnderlineOn & padright(adresstype(0), 21) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(adresstype(1), 40) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(adresstype(2), 40) & UnderlineOff)
        addline(" ")
        addline(" ")
        addline("     (Signature)        :")

        addline(" ")
        ' Column 6 is the surety's name, printed in the declaration "I ... hereby declare myself".
        bname = _dataSet.Tables(0).Rows(0).Item(6)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline("I " & bname & " hereby declare myself surely for the")
        ' Assessee column 14 is printed again, this time at width 35 to fit this sentence.
        bname = _assessDataSet.Tables(0).Rows(0).Item(14)
        bname = BoldOn & UnderlineOn & padright(bname, 35) & UnderlineOff & BoldOff
        addline("above  said  A.B." & bname & "And Guarantee that he / it")
        addline("shall do and perform all that he  has above undertaken to do and perform in case")
        addline("case of his/its making default therein ; I hereby  bind myself to forfeit to the")
        addline("Governor of Gujarat (hereinafter referred  to as  Government) the sum of  rupees")

        ' The surety is bound for the same column 0 sum as the principal.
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
        ' Column 5 is reused as the date of the surety's signature.
        bname = _dataSet.Tables(0).Rows(0).Item(5)
        bname = BoldOn & UnderlineOn & padright(bname, 10) & UnderlineOff & BoldOff
        addline("Dated this the : " & bname)

        addline(" ")
        addline("Signature of the surety in the presence of.")

        addline(" ")
        ' The surety's witnesses repeat columns 1 to 4, with three extra leading spaces on the
        ' labels.
        bname = _dataSet.Tables(0).Rows(0).Item(1)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline(Space(3) & "1.  (Name of witness)  : " & bname)

        bname = _dataSet.Tables(0).Rows(0).Item(2)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff

        ' The same split runs on column 2. The continuation lines for this witness are printed
        ' after Space(33).
        adresstype(0) = ""
        adresstype(1) = ""
        adresstype(2) = ""
        AddressLineIndex = 0
        For CharIndex = 1 To bname.Length
            If Mid(bname, CharIndex, 1) = vbCr Then
                CharIndex = CharIndex + 2
                AddressLineIndex = AddressLineIndex + 1
                If AddressLineIndex = 3 Then
                    Exit For
                End If
                adresstype(AddressLineIndex) = ""
            End If
            adresstype(AddressLineIndex) = adresstype(AddressLineIndex) & Mid(bname, CharIndex, 1)
        Next
        addline(Space(3) & "    (Address)          : " & UnderlineOn & padright(adresstype(0), 21) & UnderlineOff)
        addline(Space(33) & UnderlineOn & padright(adresstype(1), 40) & UnderlineOff)
        addline(Space(33) & UnderlineOn & padright(adresstype(2), 40) & UnderlineOff)
        addline(" ")
        addline(" ")
        addline(Space(3) & "    (Signature)        : ")

        bname = _dataSet.Tables(0).Rows(0).Item(3)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff
        addline(Space(3) & "1.  (Name of witness)  : " & bname)
        bname = _dataSet.Tables(0).Rows(0).Item(4)
        bname = BoldOn & UnderlineOn & padright(bname, 40) & UnderlineOff & BoldOff

        ' The split runs once more on column 4, and these continuation lines use Space(25).
        adresstype(0) = ""
        adresstype(1) = ""
        adresstype(2) = ""
        AddressLineIndex = 0
        For CharIndex = 1 To bname.Length
            If Mid(bname, CharIndex, 1) = vbCr Then
                CharIndex = CharIndex + 2
                AddressLineIndex = AddressLineIndex + 1
                If AddressLineIndex = 3 Then
                    Exit For
                End If
                adresstype(AddressLineIndex) = ""
            End If
            adresstype(AddressLineIndex) = adresstype(AddressLineIndex) & Mid(bname, CharIndex, 1)
        Next
        addline(Space(3) & "    (Address)          : " & UnderlineOn & padright(adresstype(0), 21) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(adresstype(1), 40) & UnderlineOff)
        addline(Space(25) & UnderlineOn & padright(adresstype(2), 40) & UnderlineOff)
        addline(" ")
        addline(Space(3) & "    (Signature)        : ")
    End Sub
    ''' <summary>
    ''' Prepares the data for Form 107 by resetting the shared objects and filling the assessee
    ''' master, bank master, BankAccts and prnbank. It must run before any code reads those
    ''' DataSets. It has no error handler, so a missing file or table raises an error to the caller
    ''' instead of being skipped.
    ''' </summary>
    Sub opncon107()
        closeconnection()
        _connection = New OleDbConnection()
        cmd = New OleDbCommand()
        _adapter = New OleDbDataAdapter()
        _dataSet = New DataSet()
        _bindingSource = New BindingSource()

        _ownerCommand = New OleDbCommand()
        _ownerAdapter = New OleDbDataAdapter()
        _ownerData = New DataSet()
        _ownerSource = New BindingSource()

        _assessesCommand = New OleDbCommand()
        _assessesAdapter = New OleDbDataAdapter()
        _assessesDataSet = New DataSet()
        _natureBindingSource = New BindingSource()

        _assessCommand = New OleDbCommand()
        _assessAdapter = New OleDbDataAdapter()
        _assessDataSet = New DataSet()
        _assessBinding = New BindingSource()


        ' Reloads the dealer's assessee master through the shared ApplicationConnection, using the
        ' same path rule as report105.
        ApplicationConnection.Close()
        ApplicationConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
"Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        ApplicationConnection.Open()
        _assessCommand = New OleDbCommand()
        _assessCommand.Connection = ApplicationConnection
        _assessCommand.CommandText = "select * from assesses_master" 'for assesses master
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "assesses_master")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "assesses_master"


        ' The bank master is a single file directly under StrDataDir\Data, not under a
        ' financial-year or dealer folder, so every dealer reads the same bank list.
        BankConnection.Close()
        BankConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
"Data Source=" & StrDataDir & "\Data\bank_master.mdb"
        BankConnection.Open()

        ' The previous bank objects are disposed before being replaced. These fields must already
        ' hold objects, because calling Dispose on Nothing throws here and there is no error
        ' handler.
        BankCommand.Dispose()
        BankAdapter.Dispose()
        BankDataSet.Dispose()
        BankBindingSource.Dispose()
        BankCommand = New OleDbCommand()
        BankAdapter = New OleDbDataAdapter()
        BankDataSet = New DataSet()
        BankBindingSource = New BindingSource()

        BankCommand = New OleDbCommand()
        BankCommand.Connection = BankConnection
        BankCommand.CommandText = "select * from bank_master"  'for bank names
        BankCommand.ExecuteNonQuery()
        BankAdapter.SelectCommand = BankCommand
        BankAdapter.Fill(BankDataSet, "bank_master")
        BankBindingSource.DataSource = BankDataSet
        BankBindingSource.DataMember = "bank_master"

        ' _connection now opens the dealer's Assesses_master.mdb, not reportmain.mdb as in
        ' report105. BankAccts and prnbank are therefore both read from that per-dealer file.
        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & _
"Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        ' New account objects are created so that BankAccts is filled into an empty DataSet on
        ' every call.
        AccountsAdapter = New OleDbDataAdapter()
        AccountsDataSet = New DataSet()
        AccountsBindingSource = New BindingSource()
        AccountsCommand = New OleDbCommand()
        AccountsCommand.Connection = _connection
        AccountsCommand.CommandText = "select * from BankAccts"      'for Bank Accounts
        AccountsCommand.ExecuteNonQuery()
        AccountsAdapter.SelectCommand = AccountsCommand
        AccountsAdapter.Fill(AccountsDataSet, "BankAccts")
        AccountsBindingSource.DataSource = AccountsDataSet
        AccountsBindingSource.DataMember = "BankAccts"

        ' _dataSet is replaced again after the reset above, so prnbank is its only table and
        ' Tables(0) refers to it.
        _adapter = New OleDbDataAdapter()
        _dataSet = New DataSet()
        _bindingSource = New BindingSource()
        cmd = New OleDbCommand()
        cmd.Connection = _connection
        cmd.CommandText = "select * from prnbank"  'for main table
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "prnbank")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "prnbank"

    End Sub
    ''' <summary>
    ''' Writes the Form 107 title block. addtoplines runs first so the top lines come before
    ''' MainRepHead and the centred titles.
    ''' </summary>
    Sub mainheading107()
        addtoplines(PSTop, str, lines, pstopm)
        MainRepHead("FORM 107", True)
        ' The rule reference is centred in 78 columns, the same width used for the title lines
        ' below.
        addline(padcentre("[See sub-rule (2) of rule 14]", 78) & BoldOff)
        addline(" ")
        ' ostr is a shared field reused for each title line. Each line is centred in 78 columns
        ' between bold on and bold off codes.
        ostr = "Revised Declaration regarding Bank Accounts"
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)
        ostr = "(Under Section 66 of the Gujarat Value Added Tax Act, 2003)"
        addline(BoldOn & padcentre(ostr, 78) & BoldOff)
    End Sub

End Class
