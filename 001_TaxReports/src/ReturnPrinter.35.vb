' Builds a printed dealer statistics table from the assesses table in the current financial year's
' Access database. repstatus opens its own OleDb connection and fills a DataSet. It walks every
' row, counting dealers by status, by whether type is "Monthly", and by whether the lumpsum field
' is zero. It then writes one padded, pipe-bordered row per status through addline, followed by a
' grand total row. Bold, underline and double-width codes are embedded in the strings and toggled
' on and off around the text they mark.
Imports System.Data.OleDb

Partial Public Class ReturnPrinter


#Region "Report Status"
    ''' <summary>
    ''' Counts are kept in local Integers and laid out into the shared bname..bname4 strings. Output
    ''' goes only through addtoplines and addline, so the report text builds up wherever those
    ''' helpers store it.
    ''' </summary>
    Public Sub repstatus()
        ' With Resume Next, any failing statement is skipped and execution goes on. A field that
        ' cannot be converted leaves its variable holding the value from the previous row. A
        ' failed open or fill leaves the table empty and prints only the frame.
        On Error Resume Next
        Dim type As String
        Dim status As String
        Dim clsws(20) As String
        ' The shared line and page counters are cleared and Initialize runs before any line is
        ' added, so the report's lines are counted from zero.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        ' Each status has a total plus four counters. Counters ending in "sl" (and noasl/nootsl's
        ' partners) hold Monthly regular rows, and those ending in "es" hold non-Monthly regular
        ' rows. The remaining two hold Monthly and non-Monthly rows with a nonzero lumpsum. The
        ' spelling of the names varies between statuses, so match each one by its use below.
        Dim totalsole As Integer
        Dim totalpartner As Integer
        Dim totalpvt As Integer
        Dim totalpub As Integer
        Dim totalhuf As Integer
        Dim totalcoop As Integer
        Dim totalassoc As Integer
        Dim totalother As Integer
        Dim nos As Integer
        Dim nosssp As Integer
        Dim nosssl As Integer
        Dim nosse As Integer
        Dim nosses As Integer
        Dim nospse As Integer
        Dim nospses As Integer
        Dim nospsl As Integer
        Dim nospsls As Integer
        Dim nospvte As Integer
        Dim nospvtes As Integer
        Dim nospvtl As Integer
        Dim nospvtls As Integer
        Dim nospube As Integer
        Dim nospubes As Integer
        Dim nospubl As Integer
        Dim nospubls As Integer
        Dim nosufe As Integer
        Dim nosufes As Integer
        Dim nosufl As Integer
        Dim nosufls As Integer
        Dim nopcse As Integer
        Dim nopcses As Integer
        Dim nopcsl As Integer
        Dim nopcsls As Integer
        Dim noase As Integer
        Dim noases As Integer
        Dim noasl As Integer
        Dim noasls As Integer
        Dim noothe As Integer
        Dim noothes As Integer
        Dim nootsls As Integer
        Dim nootsl As Integer
        ' Integer locals already start at zero in Visual Basic, so the counters not listed here
        ' also begin at zero.
        totalsole = 0
        totalpartner = 0
        totalpvt = 0
        totalpub = 0
        totalhuf = 0
        totalcoop = 0
        totalassoc = 0
        totalother = 0
        nosssl = 0
        nospsls = 0
        nospvtls = 0
        nospubls = 0
        nosufls = 0
        nopcsls = 0
        noasls = 0
        nootsls = 0
        nosses = 0
        nospses = 0
        nospvtes = 0
        nospubes = 0
        nosufes = 0
        nopcses = 0
        noases = 0
        noothes = 0
        ' Any earlier connection is closed before fresh connection, command, adapter, DataSet and
        ' BindingSource objects are created and assigned to the shared fields.
        closeconnection()

        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _connection.Close()
        ' The database file is chosen per financial year:
        ' StrDataDir\Data\<FinancialYear>\Assesses.mdb, opened through the Jet 4.0 OLE DB
        ' provider.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\Assesses.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses"
        ' The select statement is executed here and then run again by the adapter's Fill; only the
        ' filled table is read afterwards.
        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        ' Fill creates the DataTable named "assesses". It is the only table in the new DataSet, so
        ' Tables(0) in the loop refers to it.
        _adapter.Fill(_dataSet, "assesses")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses"

        ' The page-top lines are added before the title so the heading block prints first.
        addtoplines(PSTop, str, PSLines, pstopm)
        addline(" ")
        addline(" ")
        addline(Space(34) & BoldOn & UnderlineOn & "DEALER" & UnderlineOff & BoldOff)
        addline(DoubleWidthOn & Space(13) & BoldOn & UnderlineOn & "STATICSTICS" & UnderlineOff & BoldOff & DoubleWidthOff)
        addline(" ")
        ' The ruled line is 78 dashes wide, matching the width of each bordered row below:
        ' 1+23+1+12+1+21+1+18 with the pipes.
        addline("-".PadRight(78, "-"c))
        ' The header groups columns as Regular (lumpsum zero) and Lumpsum (lumpsum nonzero), each
        ' split into Monthly and Quarterly.
        addline(BoldOn & "|                       |            |      REGULAR        |     LUMPSUM      |")
        addline(BoldOn & "|                       |    No.     |     ____|_____      |    ____|____     |")
        addline(BoldOn & "|Dealer                 |    of      |    |          |     |   |         |    |")
        addline(BoldOn & "|Status                 |   Dealer   |  Monthly  Quarterly | Monthly Quarterly|" & BoldOff)
        addline("|-----------------------+------------+---------------------+------------------|")

        ' The BindingSource count equals the number of rows in the single filled table, so this
        ' visits each dealer once, in table order.
        For _rowIndex = 0 To _bindingSource.Count - 1

            status = _dataSet.Tables(0).Rows(_rowIndex)("status")
            type = _dataSet.Tables(0).Rows(_rowIndex)("type")
            ' lumpsum is converted to Integer. Zero puts the dealer in a Regular column, and any
            ' other value, including a negative one, puts it in a Lumpsum column.
            nos = _dataSet.Tables(0).Rows(_rowIndex)("lumpsum")
            ' Status matching is an exact string comparison. A row whose status matches none of
            ' the eight literals adds to no counter and is left out of the grand total as well.
            If status = "Sole Proprietorship" Then
                totalsole = totalsole + 1
                ' Only the exact value "Monthly" selects the Monthly column. Every other type
                ' value, whatever it is, is counted under Quarterly.
                If type = "Monthly" Then
                    If nos = 0 Then
                        nosssl = nosssl + 1
                    Else
                        nosssp = nosssp + 1
                    End If
                Else
                    If nos = 0 Then
                        nosses = nosses + 1
                    Else
                        nosse = nosse + 1
                    End If
                End If
            ElseIf status = "Partnership" Then
                ' Example: a Partnership row with type "Quarterly" and lumpsum 1 adds one to
                ' totalpartner and one to nospse, which prints in the Lumpsum Quarterly column.
                totalpartner = totalpartner + 1
                If type = "Monthly" Then
                    If nos = 0 Then
                        nospsls = nospsls + 1
                    Else
                        nospsl = nospsl + 1
                    End If
                Else
                    If nos = 0 Then
                        nospses = nospses + 1
                    Else
                        nospse = nospse + 1
                    End If
                End If
            ElseIf status = "Private Ltd Co." Then
                totalpvt = totalpvt + 1
                If type = "Monthly" Then
                    If nos = 0 Then
                        nospvtls = nospvtls + 1
                    Else
                        nospvtl = nospvtl + 1
                    End If
                Else
                    If nos = 0 Then
                        nospvtes = nospvtes + 1
                    Else
                        nospvte = nospvte + 1
                    End If
                End If
            ElseIf status = "Public Ltd Co." Then
                totalpub = totalpub + 1
                If type = "Monthly" Then
                    If nos = 0 Then
                        nospubls = nospubls + 1
                    Else
                        nospubl = nospubl + 1
                    End If
                Else
                    If nos = 0 Then
                        nospubes = nospubes + 1
                    Else
                        nospube = nospube + 1
                    End If
                End If

            ElseIf status = "HUF" Then
                totalhuf = totalhuf + 1
                If type = "Monthly" Then
                    If nos = 0 Then
                        nosufls = nosufls + 1
                    Else
                        nosufl = nosufl + 1
                    End If
                Else
                    If nos = 0 Then
                        nosufes = nosufes + 1
                    Else
                        nosufe = nosufe + 1
                    End If
                End If

            ElseIf status = "Co-op Society" Then
                totalcoop = totalcoop + 1
                If type = "Monthly" Then
                    If nos = 0 Then
                        nopcsls = nopcsls + 1
                    Else
                        nopcsl = nopcsl + 1
                    End If
                Else
                    If nos = 0 Then
                        nopcses = nopcses + 1
                    Else
                        nopcse = nopcse + 1
                    End If
                End If
            ElseIf status = "Association" Then
                totalassoc = totalassoc + 1
                If type = "Monthly" Then
                    If nos = 0 Then
                        noasls = noasls + 1
                    Else
                        noasl = noasl + 1
                    End If
                Else
                    If nos = 0 Then
                        noases = noases + 1
                    Else
                        noase = noase + 1
                    End If
                End If
            ElseIf status = "Other" Then
                ' The "Other" branch matches the literal status "Other" only; it is not a
                ' catch-all for unmatched statuses.
                totalother = totalother + 1
                If type = "Monthly" Then
                    If nos = 0 Then
                        nootsls = nootsls + 1
                    Else
                        nootsl = nootsl + 1
                    End If
                Else
                    If nos = 0 Then
                        noothes = noothes + 1
                    Else
                        noothe = noothe + 1
                    End If
                End If
            End If
        Next
        ' Each status block prints a spacer row, the data row, another spacer row and a separator,
        ' in that order.
        addline("|                       |            |                     |                  |")
        ' Assigning the Integer to the shared string converts it to text. PadLeft then
        ' right-aligns it, for example 12 becomes " 12" in width 3. A number wider than its pad
        ' width is not cut, so it pushes the following borders right.
        bname = totalsole
        bname = bname.PadLeft(3)
        bname1 = nosssl
        bname1 = bname1.PadLeft(6)
        bname2 = nosses
        bname2 = bname2.PadLeft(9)
        bname3 = nosssp
        bname3 = bname3.PadLeft(5)
        bname4 = nosse
        bname4 = bname4.PadLeft(9)

        ' The widths make each row fit the header frame. "|   " plus 3 digits plus six spaces
        ' fills the 12-character No. column. 6+9 digits plus six spaces fill the 21-character
        ' Regular column. 5+9 digits plus four spaces fill the 18-character Lumpsum column.
        addline("|SOLE PROPRIETORSHIP    |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & bname4 & "    |")
        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")

        addline("|                       |            |                     |                  |")
        bname = totalpartner
        bname = bname.PadLeft(3)
        bname1 = nospsls
        bname1 = bname1.PadLeft(6)
        bname2 = nospses
        bname2 = bname2.PadLeft(9)
        bname3 = nospsl
        bname3 = bname3.PadLeft(5)
        bname4 = nospse
        bname4 = bname4.PadLeft(9)
        ' The Partnership row takes the same column order as the row above: Monthly regular,
        ' Quarterly regular, Monthly lumpsum, Quarterly lumpsum.
        addline("|PARTNERSHIP            |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & bname4 & "    |")
        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = totalpvt
        bname = bname.PadLeft(3)
        bname1 = nospvtls
        bname1 = bname1.PadLeft(6)
        bname2 = nospvtes
        bname2 = bname2.PadLeft(9)
        bname3 = nospvtl
        bname3 = bname3.PadLeft(5)
        bname4 = nospvte
        bname4 = bname4.PadLeft(9)
        addline("|PRIVATE LTD. CO.       |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & bname4 & "    |")
        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")

        addline("|                       |            |                     |                  |")
        bname = totalpub
        bname = bname.PadLeft(3)
        bname1 = nospubls
        bname1 = bname1.PadLeft(6)
        bname2 = nospubes
        bname2 = bname2.PadLeft(9)
        bname3 = nospubl
        bname3 = bname3.PadLeft(5)
        bname4 = nospube
        bname4 = bname4.PadLeft(9)
        addline("|PUBLIC LTD. CO.        |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & bname4 & "    |")
        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = totalhuf
        bname = bname.PadLeft(3)
        bname1 = nosufls
        bname1 = bname1.PadLeft(6)
        bname2 = nosufes
        bname2 = bname2.PadLeft(9)
        bname3 = nosufl
        bname3 = bname3.PadLeft(5)
        bname4 = nosufe
        bname4 = bname4.PadLeft(9)
        addline("|HUF                    |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & bname4 & "    |")
        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = totalcoop
        bname = bname.PadLeft(3)
        bname1 = nopcsls
        bname1 = bname1.PadLeft(6)
        bname2 = nopcses
        bname2 = bname2.PadLeft(9)
        bname3 = nopcsl
        bname3 = bname3.PadLeft(5)
        bname4 = nopcse
        bname4 = bname4.PadLeft(9)
        addline("|CO-OP SOCIETY          |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & bname4 & "    |")
        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = totalassoc
        bname = bname.PadLeft(3)
        bname1 = noasls
        bname1 = bname1.PadLeft(6)
        bname2 = noases
        bname2 = bname2.PadLeft(9)
        bname3 = noasl
        bname3 = bname3.PadLeft(5)
        bname4 = noase
        bname4 = bname4.PadLeft(9)
        addline("|ASSOCIATION            |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & bname4 & "    |")
        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        bname = totalother
        bname = bname.PadLeft(3)
        bname1 = nootsls
        bname1 = bname1.PadLeft(6)
        bname2 = noothes
        bname2 = bname2.PadLeft(9)
        bname3 = nootsl
        bname3 = bname3.PadLeft(5)
        bname4 = noothe
        bname4 = bname4.PadLeft(9)
        addline("|OTHER                  |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & bname4 & "    |")
        addline("|                       |            |                     |                  |")
        addline("|-----------------------+------------+---------------------+------------------|")
        addline("|                       |            |                     |                  |")
        ' The grand total adds only the eight status totals. Each column sum below adds the same
        ' column's counter from every status, so a column total equals the sum of the figures
        ' printed above it.
        bname = totalsole + totalpartner + totalpvt + totalpub + totalhuf + totalcoop + totalassoc + totalother
        ' The bold codes are added outside the padded number, so the digits keep the same
        ' alignment as the rows above.
        bname = BoldOn & bname.PadLeft(3) & BoldOff
        bname1 = nosssl + nospsls + nospvtls + nospubls + nosufls + nopcsls + noasls + nootsls
        bname1 = BoldOn & bname1.PadLeft(6) & BoldOff
        bname2 = nosses + nospses + nospvtes + nospubes + nosufes + nopcses + noases + noothes
        bname2 = BoldOn & bname2.PadLeft(9) & BoldOff
        bname3 = nosssp + nospsl + nospvtl + nospubl + nosufl + nopcsl + noasl + nootsl
        bname3 = BoldOn & bname3.PadLeft(5) & BoldOff
        bname4 = nosse + nospse + nospvte + nospube + nosufe + nopcse + noase + noothe
        bname4 = BoldOn & bname4.PadLeft(9) & BoldOff
        ' The total row has no label, unlike the status rows, and reuses the same border layout.
        addline("|                       |   " & bname & "      |" & bname1 & bname2 & "      |" & bname3 & bname4 & "    |")
        addline("|                       |            |                     |                  |")
        ' A closing 78-dash rule ends the table.
        addline("-".PadRight(78, "-"c))

    End Sub
#End Region

End Class
