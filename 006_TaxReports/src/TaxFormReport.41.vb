' Prints a Form V(B) declaration under the Central Sales Tax rules, pulling the applicant and
' business details from the dealer's Access database. FormVB opens the dealer's
' Assesses_master.mdb file and reads the first row of the CSTAppl and Assesses_Master tables. It
' then writes the form one line at a time through addline, filling fixed-width bold, underlined
' blanks from the CSTAppl row. WrtAddress is a separate helper that wraps a multi-line value into
' the narrow column of a bordered table row. Both routines use the class-level scratch fields
' bname and bname1 rather than locals, so their contents carry from one step to the next.
Option Strict Off
Option Explicit On

Imports VB = Microsoft.VisualBasic
Imports System.Data.OleDb
Imports System.Data.OleDb.OleDbConnection
Imports System.Data.OleDb.OleDbCommand
Imports System.Data.OleDb.OleDbDataAdapter
Partial Public Class TaxFormReport

    ''' <summary>
    ''' Splits Vl into chunks no wider than PdRght, breaking at each carriage return or when the
    ''' chunk fills. The first non-blank chunk is written after Line1Str, and later chunks after
    ''' empty column cells of widths 5, 25, 25 and 5. For example, with PdRght = 10 and Vl = "ABC",
    ''' the loop builds "ABC" and reaches the last index at q = 2, pads it to 10 characters, and
    ''' writes one row that starts with Line1Str.
    ''' </summary>
    Public Sub WrtAddress(ByVal Line1Str As String, ByVal Vl As String, ByVal PdRght As Integer)
        Dim Line As String
        Dim p As Integer
        Dim q As Integer

        Line = ""
        ' p counts the rows already written, so only the first row gets the Line1Str prefix.
        p = 0

        ' An empty value still writes one row with a blank padded cell, so the table keeps its
        ' line for this entry.
        If Vl.Length = 0 Then
            bname = padright("", PdRght)
            bname = Line1Str & "|          |" & bname & "|          |          |"
            bname = CondenceOn & bname & CondenceOff
            addline(bname)

        Else

            For q = 0 To Vl.Length - 1
                ' A break happens at a CR or when the chunk already holds PdRght characters; the
                ' character at q is not added to the chunk in either case.
                If Vl(q) = Chr(13) Or Line.Length = PdRght Then
                    bname = padright(Line, PdRght)
                    ' Chunks that are only spaces are skipped, so blank lines or a trailing CR do
                    ' not print empty rows.
                    If bname.Trim <> "" Then
                        If p = 0 Then
                            bname = Line1Str & "|          |" & bname & "|          |          |" & CondenceOff
                            bname = CondenceOn & bname & CondenceOff
                            addline(bname)
                            p = p + 1
                        Else
                            bname = ("|" & Space(5)) & "|" & Space(25) & "|" & Space(25) & "|" & Space(5) & "|" & "          |" & bname & "|          |          |"

                            bname = CondenceOn & bname & CondenceOff
                            addline(bname)
                        End If
                    End If
                    ' Changing the loop variable inside the For skips the character after the
                    ' break, which is the LF when lines end in CRLF.
                    q = q + 1
                    Line = ""
                Else
                    Line = Line & Vl(q)
                    ' The last character has no CR after it, so the remaining chunk is flushed
                    ' here, or it would be lost.
                    If q = Vl.Length - 1 Then
                        bname = padright(Line, PdRght)
                        If bname.Trim <> "" Then
                            If p = 0 Then
                                bname = CondenceOn & Line1Str & "|          |" & bname & "|          |          |" & CondenceOff
                                addline(bname)
                                p = p + 1
                            Else
                                bname = ("|" & Space(5)) & "|" & Space(25) & "|" & Space(25) & "|" & Space(5) & "|" & "          |" & bname & "|          |          |"
                                bname = CondenceOn & bname & CondenceOff
                                addline(bname)
                            End If
                        End If

                    End If
                End If
            Next
        End If

    End Sub


    Public Sub FormVB()
        Dim ApNm, Firm, place As String


        ' Any failure below, such as a missing database file, an empty table or a null field, is
        ' skipped silently and the form is built from whatever values were already set.
        On Error Resume Next

        ' Resets the page and line counters before InitializeReport so that output starts on a
        ' fresh report.
        PSLines = 0
        count = 1
        countline = 0
        InitializeReport()

        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource
        ' Close on a connection that was never opened does nothing, so the later Open always
        ' starts from a closed connection.
        _connection.Close()

        ' The database path depends on the data directory, the financial year and the dealer ID,
        ' so each dealer and year has its own file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\" + FinancialYear + "\" + DealerID + "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from CSTAppl"
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        ' Only row 0 of CSTAppl is read below, so a single applicant record per dealer file is
        ' assumed.
        _dataAdapter.Fill(_dataSet, "CSTAppl")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "CSTAppl"


        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from Assesses_Master"
        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "Assesses_Master")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "Assesses_Master"
        ApNm = _assessesDataSet.Tables(0).Rows(0).Item("bname")
        place = _assessesDataSet.Tables(0).Rows(0).Item("district")



        ' The assessee objects are disposed once their values are read, but _dataSet stays in use
        ' for the rest of the form.
        _assessesCommand.Dispose()
        _assessesAdapter.Dispose()
        _assessesDataSet.Dispose()
        _assessesBindingSource.Dispose()

        addtoplines(PSTop, str, PSLines, pstopm)
        MainRepHead("FORM V(B)", True)

        addline(" ")

        addline(BoldOn & UnderlineOn & "DECLARATION UNDER RULE OF 4[THE CENTRAL SALES TAX (GUJARAT RULES, 1970]." & UnderlineOff & BoldOff)
        addline(" ")

        addline(" ")

        bname = _dataSet.Tables(0).Rows(0).Item("ApplNm")
        ' Each field is padded to a fixed width inside the bold and underline codes, so the
        ' printed blank has the same length no matter how long the value is.
        bname = BoldOn & UnderlineOn & padright(bname, 25) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("Bname")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 46) & UnderlineOff & BoldOff

        addline("I, " + bname + " of " + bname1)

        bname1 = _dataSet.Tables(0).Rows(0).Item("Bname")
        bname1 = BoldOn & UnderlineOn & padright(bname1, 40) & UnderlineOff & BoldOff

        addline("carrying on the business(es) known as " + bname1)

        bname = _dataSet.Tables(0).Rows(0).Item("Place")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff
        addline("at " + bname + " and places in the (State of Gujarat)as and  liable  to  pay")

        addline("the tax under the Central Sales Tax Act, 1956, do hereby declare  that I, Shri")

        bname = _dataSet.Tables(0).Rows(0).Item("ApplNm")
        bname = BoldOn & UnderlineOn & padright(bname, 25) & UnderlineOff & BoldOff

        addline(bname + " (here  given address) who/am(mention here the status")

        bname = _dataSet.Tables(0).Rows(0).Item("AppDes")
        bname = BoldOn & UnderlineOn & padright(bname, 15) & UnderlineOff & BoldOff

        addline("or designation) " + bname + " of the said concern  shall be  deemed  to  the")

        bname = _dataSet.Tables(0).Rows(0).Item("Place")
        bname = BoldOn & UnderlineOn & padright(bname, 41) & UnderlineOff & BoldOff

        addline("Manager of the said business(es) as *" + bname)

        addline("and all places within the (State  of Gujarat) for the purpose of the said Act,")

        addline("and shall at all times comply with the  provisions of the  said  Act, and  the")

        addline("rules made thereunder :-")

        addline(" ")

        ' The column headings and the underscore rows beneath them are spaced to line up character
        ' for character.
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

        ' A 78-character rule, the width used by the text lines of this form.
        addline("-".PadRight(78, "-"c))

        addline(" ")

        Firm = _dataSet.Tables(0).Rows(0).Item("Firm")

        ' bname still holds the padded Place text from the Manager line, because it is not reset
        ' before this list.
        addline("(a)    The Guardian/Trustee of " + bname + " on behalf of")

        ' bname is not cleared between items, so each item shows what bname last held. That is the
        ' Place text until a matching Firm value swaps in the business name, which then also shows
        ' on every later item.
        If Firm = "HUF" Then
            bname = _dataSet.Tables(0).Rows(0).Item("Bname")
            bname = BoldOn & bname.PadRight(50) & BoldOff
        End If
        addline("(b)    A Hindu undivided family known as " + bname)

        ' Any one of these three Firm values fills the association/club/society line.
        If Firm = "Association" Or Firm = "Local Authority" Or Firm = "Corporation" Then
            bname = _dataSet.Tables(0).Rows(0).Item("Bname")
            bname = BoldOn & bname.PadRight(50) & BoldOff
        End If
        addline("(c)    An association/club/society known as" + bname)

        If Firm = "Sole Proprietorship" Then
            bname = _dataSet.Tables(0).Rows(0).Item("Bname")
            bname = BoldOn & bname.PadRight(50) & BoldOff
        End If
        addline("(d)    A Firm known as " + bname)

        If Firm = "Private Ltd Co." Then
            bname = _dataSet.Tables(0).Rows(0).Item("Bname")
            bname = BoldOn & bname.PadRight(50) & BoldOff
        End If
        addline("(e)    A Private Limited Company known as " + bname)

        If Firm = "Public Ltd Co." Then
            bname = _dataSet.Tables(0).Rows(0).Item("Bname")
            bname = BoldOn & bname.PadRight(50) & BoldOff
        End If
        addline("(f)    A Public Limited Company/Co-Operative society known as " + bname)

        addline(" ")
        ' A fixed footnote that says who signs for each kind of concern; no data is used here.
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
