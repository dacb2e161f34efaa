' Prints Form V(B), the Central Sales Tax declaration, as fixed-width text lines, and also splits
' long multi-line values into a table column. FormVB opens the dealer's Access database for the
' chosen financial year, reads the first CSTAppl row, and prints the declaration through addline
' with the row's fields padded into bold, underlined blanks. WrtAddress breaks a value at carriage
' returns or at a set width and prints each piece as a table row; only the first row starts with a
' prefix the caller passes in. Both methods use the class field bname as scratch text, so its
' value carries over from one step to the next.
Imports System.Data.OleDb

Partial Public Class ReturnPrinter


    ''' <summary>
    ''' Prints Vl into a column PdRght characters wide. The first non-blank piece follows Line1Str;
    ''' later pieces get blank cells of fixed widths, so their text lines up under the first. Every
    ''' row ends with two empty 10-character cells and is wrapped in condensed-print codes.
    ''' </summary>
    Public Sub WrtAddress(ByVal Line1Str As String, ByVal Vl As String, ByVal PdRght As Integer)
        Dim i As Integer
        Dim Line2Str As String
        Dim j As Integer

        Line2Str = ""
        j = 0


        ' An empty value still prints one row, with Line1Str and a blank column, so the table
        ' keeps its shape.
        If Vl.Length = 0 Then
            bname = padright("", PdRght)
            bname = Line1Str & "|" & bname & "|          |          |"
            bname = CondenceOn & bname & CondenceOff
            addline((bname))
            Exit Sub
        End If
        ' Example with "A", CR, LF, "B": i=0 adds "A". At i=1 the CR prints "A" after Line1Str,
        ' then i moves to 2 so the LF is skipped. At i=3 "B" is the last character, so it is
        ' printed as a continuation row.
        For i = 0 To Vl.Length - 1
            ' A piece is printed at a carriage return, or once it has reached the column width.
            If Vl.Chars(i) = ControlChars.Cr Or Line2Str.Length = PdRght Then
                bname = padright(Line2Str, PdRght)
                ' A piece that is only spaces prints nothing and leaves j unchanged, so the next
                ' real piece still gets the Line1Str prefix.
                If Not bname.Trim() = "" Then
                    ' j counts the rows printed so far; only row 0 carries Line1Str.
                    If j = 0 Then
                        Me.bname = Line1Str & "|" & bname & "|          |          |" & CondenceOff

                        bname = CondenceOn & bname & CondenceOff
                        addline((bname))
                        j = j + 1
                    Else
                        Me.bname = "|" & Space(5) & "|" & Space(25) & "|" & Space(25) & "|" & Space(5) & "|          |" & bname & "|          |          |"
                        bname = CondenceOn & bname & CondenceOff
                        addline((bname))
                    End If

                End If
                ' Moves past the character after the break; for a CR this is the expected LF.
                ' Together with the loop's own step, two characters are used up.
                i += 1
                Line2Str = ""
            Else
                Line2Str = Line2Str & Vl.Chars(i)
                ' The last character prints whatever is left, because no later CR will come to do
                ' it.
                If i = Vl.Length - 1 Then
                    bname = padright(Line2Str, PdRght)
                    If Not bname.Trim() = "" Then
                        If j = 0 Then
                            Me.bname = CondenceOn & Line1Str & "|" & bname & "|          |          |" & CondenceOff
                            addline((bname))
                            j = j + 1
                        Else
                            Me.bname = "|" & Space(5) & "|" & Space(25) & "|" & Space(25) & "|" & Space(5) & "|          |" & bname & "|          |          |"
                            bname = CondenceOn & bname & CondenceOff
                            addline((bname))
                        End If

                    End If
                End If
            End If
        Next
    End Sub

    Public Sub FormVB()
        ' With Resume Next, any failing statement is skipped silently. For example, if a table has
        ' no rows, the Rows(0) read fails and bname keeps its earlier value.
        On Error Resume Next
        ' Resets the line and page counters before Initialize, so the form starts on a fresh page
        ' count.
        PSLines = 0

        count = 1
        countline = 0
        Initialize()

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
        ' The database path is built from the data folder, the financial year and the dealer ID.
        ' Each dealer and year therefore has its own Assesses_master.mdb.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Me.StrDataDir & "\Data\" & Me.FinancialYear & "\" & Me.DealerID & "\Assesses_master.mdb"
        _connection.Open()

        cmd = New OleDbCommand
        cmd.Connection = _connection

        '---For CSTAppl---

        cmd.CommandText = "select * from CSTAppl"
        cmd.ExecuteNonQuery()

        ' The adapter runs the same CSTAppl select again to fill _dataSet; the form reads only the
        ' first row of that table.
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "CSTAppl")

        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "CSTAppl"

        Dim assessName As String
        Dim district As String
        '-----For Assesses_master----
        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from Assesses_Master"
        _assessCommand.ExecuteNonQuery()

        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "Assesses_Master")

        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "Assesses_Master"

        ' Only the first Assesses_Master row is read. The command, adapter, data set and binding
        ' are disposed straight after, while the shared connection stays open.
        assessName = _assessDataSet.Tables(0).Rows(0)("bname")

        district = _assessDataSet.Tables(0).Rows(0)("district")

        _assessCommand.Dispose()
        _assessAdapter.Dispose()
        _assessDataSet.Dispose()
        _assessBinding.Dispose()

        'Put Subject

        addtoplines(Me.PSTop, Me.str, Me.PSLines, Me.pstopm)
        MainRepHead("FORM V(B)", True)


        addline(" ")
        addline(BoldOn & UnderlineOn & "DECLARATION UNDER RULE OF 4[THE CENTRAL SALES TAX (GUJARAT RULES, 1970]." & UnderlineOff & BoldOff)
        addline(" ")
        addline(" ")

        ' Each field is padded to a fixed width and wrapped in bold and underline codes, so the
        ' printed blank keeps the same length for short and long values.
        bname = _dataSet.Tables(0).Rows(0)("ApplNm")
        Me.bname = BoldOn & UnderlineOn & padright(bname, 25) & UnderlineOff & BoldOff

        bname1 = _dataSet.Tables(0).Rows(0)("Bname")
        Me.bname1 = BoldOn & UnderlineOn & padright(bname1, 46) & UnderlineOff & BoldOff
        addline("I, " & bname & " of " & bname1)

        bname1 = _dataSet.Tables(0).Rows(0)("Bname")
        Me.bname1 = BoldOn & UnderlineOn & padright(bname1, 40) & UnderlineOff & BoldOff
        addline("carrying on the business(es) known as " & bname1)

        bname = _dataSet.Tables(0).Rows(0)("Place")
        Me.bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        addline("at " & bname & " and places in the (State of Gujarat )as and liable  to  pay")
        addline("the tax under the Central Sales Tax Act, 1956, do hereby declare  that I, Shri")

        bname = _dataSet.Tables(0).Rows(0)("ApplNm")
        Me.bname = BoldOn & UnderlineOn & padright(bname, 25) & UnderlineOff & BoldOff

        addline(bname & " (here  given address) who/am(mention here the status")

        bname = _dataSet.Tables(0).Rows(0)("AppDes")
        Me.bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        addline("or designation) " & bname & " of the said concern  shall be  deemed  to  the")

        bname = _dataSet.Tables(0).Rows(0)("Place")
        Me.bname = BoldOn & UnderlineOn & padright(bname, 41) & UnderlineOff & BoldOff

        addline("Manager of the said business(es) at *" & bname)
        addline("and all places within the (State  of Gujarat) for the purpose of the said Act,")
        addline("and shall at all times comply with the  provisions of the  said  Act, and  the")
        addline("rules made thereunder :-")
        addline(" ")
        addline("Place              Date               Signature**               Status        ")
        addline("_______________    _______________    X_______________________  ______________")
        addline(" ")
        addline("_______________    _______________    X_______________________  ______________")
        addline(" ")
        addline("Counter-Signature of person nominated ________________________________________")
        addline(" ")
        addline("Status of person nominated            ________________________________________")
        addline(" ")
        addline("Place ______________  Date ____________")
        addline(" ")
        ' Pads one dash out to 78 dashes, a rule across the full line width.
        addline(("-" & "").PadRight(78, "-"c))
        addline(" ")

        Dim StrFirm As String

        ' Firm selects which of items (b) to (f) has the business name filled in.
        StrFirm = _dataSet.Tables(0).Rows(0)("Firm")
        addline("(a)    The Guardian/Trustee of " & bname & " on behalf of")

        ' Each match sets bname to the bold business name padded to 50 characters. bname is not
        ' reset between items, so the items after a match print the same text, and the items
        ' before it print the earlier bname.
        If StrFirm = "HUF" Then
            bname = _dataSet.Tables(0).Rows(0)("Bname")
            bname = CStr(BoldOn) & bname.PadRight(50) & BoldOff
        End If

        addline("(b)    A Hindu undivided family known as " & bname)

        If StrFirm = "Association" Or StrFirm = "Local Authority" Or StrFirm = "Corporation" Then
            bname = _dataSet.Tables(0).Rows(0)("Bname")
            bname = CStr(BoldOn) & bname.PadRight(50) & BoldOff
        End If
        addline("(c)    An association/club/society known as" & bname)

        ' The firm type "Sole Proprietorship" fills item (d), "A Firm".
        If StrFirm = "Sole Proprietorship" Then
            bname = _dataSet.Tables(0).Rows(0)("Bname")
            bname = CStr(BoldOn) & bname.PadRight(50) & BoldOff
        End If
        addline("(d)    A Firm known as " & bname)

        If StrFirm = "Private Ltd Co." Then
            bname = _dataSet.Tables(0).Rows(0)("Bname")
            bname = CStr(BoldOn) & bname.PadRight(50) & BoldOff
        End If
        addline("(e)    A Private Limited Company known as " & bname)

        If StrFirm = "Public Ltd Co." Then
            bname = _dataSet.Tables(0).Rows(0)("Bname")
            bname = CStr(BoldOn) & bname.PadRight(50) & BoldOff
        End If
        addline("(f)    A Public Limited Company/Co-Operative society known as " & bname)

        ' The rest is fixed text listing who signs for each kind of concern; no data fields are
        ' used.
        addline(" ")
        addline("   (i)   A Hindu Undivided Family           By its Manager")
        addline("   (ii)  An Association, Club or Society    By its President of Chairman and")
        addline("                                              the Secretary")
        addline("   (iii) A Firm                             By the partners having  a  total")
        addline("                                              share not less than 50 percent.")
        addline("   (iv)  A Private Limited Company          By all its  directors  or  where")
        addline("                                              there are no  Directors, by  the")
        addline("                                              authorised representive  of  the")
        addline("                                              company nominated by the Chairman.")
        addline("   (v)   A Public Limited Company or        By the Managing Agents or  where")
        addline("                                              there are no Managing Agents, by")
        addline("                                              the Managing  Directors  or  the")
        addline("                                              Chairman of the Board of Directors")
        addline("                                              and Sectretary.")

    End Sub

End Class
