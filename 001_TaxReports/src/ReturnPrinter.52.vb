' Prints sections of a return as fixed-width text lines, sending each line through addline and
' using shared class fields (bname to bname5, ostr, the BoldOn/BoldOff and
' UnderlineOn/UnderlineOff codes, and the loaded datasets) as scratch and format state. One
' routine opens a per-year, per-dealer Access database and reads its AuditGoods table. In a single
' pass it prints the sales rows and buffers the purchase rows, then prints the purchase rows after
' the sales totals. The other routines wrap a notes string into 78-character lines, build the
' address and contact block from the first row of _dataSet, and list the nature-of-business flags
' from _assessesDataSet. Each routine appends its lines in the order it is called, so the caller
' decides where each block falls in the output.
Partial Public Class ReturnPrinter

    Public Sub AudCommDet()
        ' With On Error Resume Next, any failing statement (missing database file, missing column,
        ' bad conversion) is skipped and execution continues, so a failure can leave a partial
        ' table and still reach the cleanup at the end.
        On Error Resume Next

        Dim Dbc As New OleDb.OleDbConnection
        Dim Dcm As New OleDb.OleDbCommand
        Dim Dap As New OleDb.OleDbDataAdapter
        Dim Ds1 As New DataSet
        Dim Bs1 As New BindingSource
        With Dbc

            ' The path is built from StrDataDir, FinancialYear and DealerID, so each year and
            ' dealer has its own database file.
            .ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
            .Open()
            Dcm.Connection = Dbc
            Dcm.CommandText = "SELECT * FROM AuditGoods"
            Dcm.ExecuteNonQuery()
            Dap.SelectCommand = Dcm
            ' The rows are loaded as table "AuditGoods", which is Tables(0) below; the loop reads
            ' Tables(0) by the same position it uses to count Bs1, which lines up because Bs1 has
            ' no sort or filter.
            Dap.Fill(Ds1, "AuditGoods")
            Bs1.DataSource = Ds1
            Bs1.DataMember = "AuditGoods"
            addline(" ")
            Dim k, Arcnt, rtot As Integer
            Dim dr1 As DataRow
            ' Each array holds four running sums, dso for sales and dst for purchases: index 0
            ' turnover, 1 tax, 2 addtax, 3 total.
            Dim dso(3) As Double
            Dim dst(3) As Double
            ' This jagged buffer stays Nothing until the first purchase row, then grows by one
            ' string array per purchase row.
            Dim ss() As Array
            If Bs1.Count > 0 Then
                ' Find returns -1 when no row has gtype "Sales", and then the sales heading is
                ' skipped; the sales totals block after the loop still prints whenever the table
                ' has rows, showing zeros.
                k = Bs1.Find("gtype", "Sales")
                If k <> -1 Then

                    addline(BoldOn & "Commodity wise Sales Turnover, Tax Rate and Tax" & BoldOff)
                    addline("-".PadRight(78, "-"))
                    addline(BoldOn & "Goods Description            Turnover  Rate  Tax Amount   Addl.Tax       Total" & BoldOff)
                    addline("-".PadRight(78, "-"))
                End If
                Arcnt = 0
                For _rowIndex = 0 To Bs1.Count - 1
                    rtot = -1
                    dr1 = Ds1.Tables(0).Rows(_rowIndex)
                    ' This lookup only gates the check; the row's own Gtype value decides whether
                    ' the row is printed as a sale.
                    k = Bs1.Find("gtype", "Sales")
                    If k <> -1 Then

                        If dr1("Gtype") = "Sales" Then
                            bname = padright(dr1("goods").ToString, 25)

                            bname1 = padleft(dr1("turnover").ToString, 12)

                            bname2 = padleft(dr1("rate").ToString, 6)

                            bname3 = padleft(dr1("tax").ToString, 12)

                            bname4 = padleft(dr1("addtax").ToString, 11)

                            bname5 = padleft(dr1("total").ToString, 12)
                            ' Val reads the leading numeric part of the text, and blank or
                            ' non-numeric text counts as 0; for example, sales turnovers "1000"
                            ' and "2500.5" make dso(0) = 3500.5.
                            dso(0) = dso(0) + Val(dr1("turnover").ToString)
                            dso(1) = dso(1) + Val(dr1("tax").ToString)
                            dso(2) = dso(2) + Val(dr1("addtax").ToString)
                            dso(3) = dso(3) + Val(dr1("total").ToString)
                            addline(bname & bname1 & bname2 & bname3 & bname4 & bname5)
                        End If
                    End If
                    k = Bs1.Find("gtype", "Purchase")
                    If k <> -1 Then
                        If dr1("Gtype") = "Purchase" Then
                            ' A new s1 is declared for each purchase row, so every ss entry points
                            ' to its own array; reusing one array would make all entries show the
                            ' last row.
                            Dim s1(5) As String

                            ReDim Preserve ss(Arcnt)

                            ss(Arcnt) = s1

                            ' Only the description is padded at capture; the other columns are
                            ' padded when the purchase table is printed.
                            ss(Arcnt)(0) = padright(dr1("goods").ToString, 25)
                            ss(Arcnt)(1) = dr1("turnover").ToString
                            ss(Arcnt)(2) = dr1("rate").ToString
                            ss(Arcnt)(3) = dr1("tax").ToString
                            ss(Arcnt)(4) = dr1("addtax").ToString
                            ss(Arcnt)(5) = dr1("total").ToString
                            dst(0) = dst(0) + Val(dr1("turnover").ToString)
                            dst(1) = dst(1) + Val(dr1("tax").ToString)
                            dst(2) = dst(2) + Val(dr1("addtax").ToString)
                            dst(3) = dst(3) + Val(dr1("total").ToString)
                            Arcnt = Arcnt + 1
                        End If
                    End If

                Next
                ' In the totals line the description and rate columns are blank, and the sums fill
                ' the turnover, tax, addl. tax and total columns, whose widths 25+12+6+12+11+12
                ' match the 78-dash rules.
                addline("-".PadRight(78, "-"))
                bname = padright("", 25)
                bname1 = padleft(dso(0).ToString, 12)
                bname2 = padleft("", 6)
                bname3 = padleft(dso(1).ToString, 12)
                bname4 = padleft(dso(2).ToString, 11)
                bname5 = padleft(dso(3).ToString, 12)
                addline(bname & bname1 & bname2 & bname3 & bname4 & bname5)
                addline("-".PadRight(78, "-"))
                ' The purchase table prints only when at least one purchase row was buffered.
                If ss IsNot Nothing AndAlso ss.Length > 0 Then
                    addline(" ")
                    addline(BoldOn & "Commodity wise Purchase Turnover, Tax Rate and Tax" & BoldOff)
                    addline("-".PadRight(78, "-"))
                    addline(BoldOn & "Goods Description            Turnover  Rate  Tax Amount   Addl.Tax       Total" & BoldOff)

                    addline("-".PadRight(78, "-"))
                    For _rowIndex = 0 To ss.Length - 1
                        bname = padright((ss(_rowIndex)(0)).ToString, 25)
                        bname1 = padleft((ss(_rowIndex)(1)).ToString, 12)
                        bname2 = padleft((ss(_rowIndex)(2)).ToString, 6)
                        bname3 = padleft((ss(_rowIndex)(3)).ToString, 12)
                        bname4 = padleft((ss(_rowIndex)(4)).ToString, 11)
                        bname5 = padleft((ss(_rowIndex)(5)).ToString, 12)
                        addline(bname & bname1 & bname2 & bname3 & bname4 & bname5)
                    Next
                    addline("-".PadRight(78, "-"))
                    bname = padright("", 25)
                    bname1 = padleft(dst(0).ToString, 12)
                    bname2 = padleft("", 6)
                    bname3 = padleft(dst(1).ToString, 12)
                    bname4 = padleft(dst(2).ToString, 11)
                    bname5 = padleft(dst(3).ToString, 12)
                    addline(bname & bname1 & bname2 & bname3 & bname4 & bname5)
                    addline("-".PadRight(78, "-"))
                End If
            End If
            ' Because errors resume, this cleanup is reached even after an earlier failure in the
            ' block.
            Dcm.Dispose()
            Dap.Dispose()
            Ds1.Dispose()
            Dbc.Close()
        End With

    End Sub

    ''' <summary>
    ''' Prints NtsStr in 78-character slices: first characters 1 to 78, then for n = 1 to 10 the
    ''' slice starting at 78n+1, stopping once the length no longer exceeds that start. For a
    ''' 200-character note this gives 1-78, 79-156 and 157-200, then exits at n = 3 (start 235). At
    ''' most 11 lines (858 characters) are printed.
    ''' </summary>
    Public Sub MultLnNotes(ByVal NtsStr As String)
        On Error Resume Next

        addline(Mid(NtsStr, 1, 78))
        Dim cn As Int32
        Dim n As Int32
        For n = 1 To 10
            cn = (78 * n) + 1
            If NtsStr.Length > cn Then
                addline(Mid(NtsStr, cn, 78))
            Else
                If NtsStr.Length > cn Then
                Else
                    Exit Sub
                End If
            End If
        Next

    End Sub

    ''' <summary>
    ''' Builds up to four address and contact lines from row 0 of _dataSet. Each part is trimmed and
    ''' appended to ostr, and a separator is added only when both the new part and the existing text
    ''' are non-empty, so blank fields leave no stray commas: rbfno "12", building "" and alw "Main
    ''' Road" give "12, Main Road".
    ''' </summary>
    Public Sub PrnAdtAddr()
        ostr = ""
        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("rbfno").ToString.Trim
        ostr = ostr & bname
        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("building").ToString.Trim
        If bname.Trim <> "" And ostr <> "" Then
            ostr = ostr & ", " & bname
        Else
            ostr = ostr & bname
        End If
        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("alw").ToString.Trim
        If bname.Trim <> "" And ostr <> "" Then
            ostr = ostr & ", " & bname
        Else
            ostr = ostr & bname
        End If
        If ostr <> "" Then
            addline(Space(4) & BoldOn & ostr & BoldOff)
        End If
        ' The second line joins postoffice, taluka and city with the same comma rule.
        ostr = ""
        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("postoffice").ToString.Trim
        If bname.Trim <> "" Then
            ostr = ostr & bname
        End If
        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("taluka").ToString.Trim
        If bname.Trim <> "" And ostr <> "" Then
            ostr = ostr & ", " & bname
        Else
            ostr = ostr & bname
        End If
        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("city").ToString.Trim
        If bname.Trim <> "" And ostr <> "" Then
            ostr = ostr & ", " & bname
        Else
            ostr = ostr & bname
        End If
        If ostr <> "" Then
            addline(Space(4) & BoldOn & ostr & BoldOff)
        End If
        bname = ""
        ostr = ""
        ' State and pincode are joined with a hyphen, for example "X" and "400001" give
        ' "X-400001"; if one is blank, the other prints alone.
        bname = _dataSet.Tables(0).Rows(0).Item("State")
        ostr = ostr & bname
        bname = ""

        bname = _dataSet.Tables(0).Rows(0).Item("pincode")
        If bname.Trim <> "" And ostr <> "" Then
            ostr = ostr & "-" & bname
        Else
            ostr = ostr & bname
        End If
        If ostr <> "" Then
            addline(Space(4) & BoldOn & ostr & BoldOff)
        End If
        ' The phone line always prints, with each value underlined in a 25-character field; the
        ' fax part is added only when faxno is non-blank.
        bname = _dataSet.Tables(0).Rows(0).Item("tpno")

        bname = BoldOn & UnderlineOn & bname.PadRight(25) & UnderlineOff & BoldOff

        bname1 = _dataSet.Tables(0).Rows(0).Item("faxno")

        bname1 = BoldOn & UnderlineOn & bname1.PadRight(25) & UnderlineOff & BoldOff

        addline("    Phone No  : " + bname + IIf(_dataSet.Tables(0).Rows(0).Item("faxno").ToString.Trim <> "", "    Fax   : " + bname1, " "))
        ' Mobile and email are each formatted only when non-empty, and the line prints if either
        ' is present; with only an email, bname stays "" and the email starts the line.
        bname = _dataSet.Tables(0).Rows(0).Item("mobile")
        If bname <> "" Then
            bname = "    Mobile No : " & BoldOn & UnderlineOn & bname.PadRight(25) & UnderlineOff & BoldOff
        End If
        bname1 = _dataSet.Tables(0).Rows(0).Item("emailid")
        If bname1 <> "" Then
            bname1 = "    Email : " & BoldOn & UnderlineOn & bname1.PadRight(25) & UnderlineOff & BoldOff
        End If
        If bname <> "" Or bname1 <> "" Then
            addline(bname & bname1)
        End If

    End Sub

    ''' <summary>
    ''' Each non-zero flag column no1 to no14 in row 0 of _assessesDataSet sets one label variable
    ''' (no1 to sw, no2 to mn, and so on). The first set label in that order is shown on the heading
    ''' line, and every other set label gets its own line indented 64 spaces. For example, with no2
    ''' and no5 set, "Resaller" goes on the heading and "Wholesaler" on the next line.
    ''' </summary>
    Public Sub NatureBuss(ByVal Pnt As String)
        Dim sw As String = ""
        Dim mn, rs, imp, exp, ws, rt, ca, cf, sts, dis, wc, Hp, Le As String
        ' The flags are read only when _natureBindingSource has rows; otherwise every label stays
        ' unset, and the heading prints with a blank value.
        If _natureBindingSource.Count > 0 Then
            If _assessesDataSet.Tables(0).Rows(0).Item("no1") <> 0 Then
                sw = "Manufacturer"
            End If

            If _assessesDataSet.Tables(0).Rows(0).Item("no2") <> 0 Then
                mn = "Resaller"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no3") <> 0 Then
                rs = "Importer"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no4") <> 0 Then
                imp = "Exporter"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no5") <> 0 Then
                exp = "Wholesaler"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no6") <> 0 Then
                ws = "Retailer"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no7") <> 0 Then
                rt = "Comm. Agent"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no8") <> 0 Then
                ca = "C & F Agent"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no9") <> 0 Then
                cf = "Stockiest"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no10") <> 0 Then
                sts = "Distributors"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no11") <> 0 Then
                dis = "Works Contractors"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no12") <> 0 Then
                wc = "Hire Purchaser"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no13") <> 0 Then
                Hp = "Leasing"
            End If
            If _assessesDataSet.Tables(0).Rows(0).Item("no14") <> 0 Then
                Le = "Hotelier"
            End If
        End If
        ' Unassigned labels are Nothing, which VB string comparison treats as equal to "", so they
        ' are passed over here and in the checks below.
        If sw <> "" Then
            sw = sw
        ElseIf mn <> "" Then
            sw = mn
        ElseIf rs <> "" Then
            sw = rs
        ElseIf imp <> "" Then
            sw = imp
        ElseIf exp <> "" Then
            sw = exp
        ElseIf ws <> "" Then
            sw = ws
        ElseIf rt <> "" Then
            sw = rt
        ElseIf ca <> "" Then
            sw = ca
        ElseIf cf <> "" Then
            sw = cf
        ElseIf sts <> "" Then
            sw = sts
        ElseIf dis <> "" Then
            sw = dis
        ElseIf wc <> "" Then
            sw = wc
        ElseIf Hp <> "" Then
            sw = Hp
        ElseIf Le <> "" Then
            sw = Le
        End If
        addline(Pnt & "Nature of business (Please Specify)                       : " & BoldOn & sw.PadRight(14) & BoldOff)

        ' The sw <> test skips the label already printed on the heading; all labels are distinct,
        ' so only that one is left out.
        If sw <> mn And mn <> "" Then
            addline(Space(64) & BoldOn & mn.PadRight(14) & BoldOff)
        End If
        If sw <> rs And rs <> "" Then
            addline(Space(64) & BoldOn & rs.PadRight(14) & BoldOff)
        End If
        If sw <> imp And imp <> "" Then
            addline(Space(64) & BoldOn & imp.PadRight(14) & BoldOff)
        End If
        If sw <> exp And exp <> "" Then
            addline(Space(64) & BoldOn & exp.PadRight(14) & BoldOff)
        End If
        If sw <> ws And ws <> "" Then
            addline(Space(64) & BoldOn & ws.PadRight(14) & BoldOff)
        End If
        If sw <> rt And rt <> "" Then
            addline(Space(64) & BoldOn & rt.PadRight(14) & BoldOff)
        End If
        If sw <> ca And ca <> "" Then
            addline(Space(64) & BoldOn & ca.PadRight(14) & BoldOff)
        End If
        If sw <> cf And cf <> "" Then
            addline(Space(64) & BoldOn & cf.PadRight(14) & BoldOff)
        End If
        If sw <> sts And sts <> "" Then
            addline(Space(64) & BoldOn & sts.PadRight(14) & BoldOff)
        End If
        If sw <> dis And dis <> "" Then
            addline(Space(64) & BoldOn & dis.PadRight(14) & BoldOff)
        End If
        If sw <> wc And wc <> "" Then
            addline(Space(64) & BoldOn & wc.PadRight(14) & BoldOff)
        End If
        If sw <> Hp And Hp <> "" Then
            addline(Space(64) & BoldOn & Hp.PadRight(14) & BoldOff)
        End If
        If sw <> Le And Le <> "" Then
            addline(Space(64) & BoldOn & Le.PadRight(14) & BoldOff)
        End If

    End Sub

End Class
