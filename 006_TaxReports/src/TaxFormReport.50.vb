' Builds fixed-width report blocks by reading Access tables through OLE DB and appending each
' formatted row with addline. The assessment listing reads DelAnl from Setup.mdb, filtered by year
' unless "ALL" is chosen. The two audit sections read AuditCmlt and AuditAnnx from an
' Assesses_master.mdb whose folder is built from FinancialYear and DealerID. Every column is
' padded to a fixed width, so header text and row padding must be changed together. The shared
' _rowIndex and bname fields are reused by each routine, so none of them may be relied on between
' calls.
Option Strict Off
Option Explicit On
Imports System.Data.OleDb
Imports VB = Microsoft.VisualBasic
Partial Public Class TaxFormReport


    '||| Report All Assesments Starts Here |||'
    Sub Assmentrep()
        Dim bAddRem As Boolean
        ' With Resume Next, a failed open or query does not stop the report. Fill then leaves the
        ' table empty, and only the headings and footer are printed.
        On Error Resume Next
        ' Resets the shared counters before the report starts; lines is handed to addtoplines
        ' further down.
        lines = 0
        count = 1

        InitializeReport()
        ' The shared data objects are all recreated here, so rows from an earlier report cannot
        ' leak into this one.
        closeconnection()
        _connection = New OleDbConnection
        cmd = New OleDbCommand
        _dataAdapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _assessesBindingSource = New BindingSource

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBindingSource = New BindingSource

        _connection.Close()
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\Setup.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection

        ' The year is bound to the positional ? placeholder, and "@AssYr" serves only as a label.
        ' If() turns a Nothing year into an empty string. "ALL" drops the filter and lists every
        ' year, sorted by dealer name.
        If SelectedYear <> "ALL" Then
            cmd.CommandText = "select * from DelAnl where [AssYr] = ? order by [DealNm]"
            cmd.Parameters.AddWithValue("@AssYr", If(SelectedYear, String.Empty))
        Else
            cmd.CommandText = "select * from DelAnl order by [DealNm]"
        End If

        ' ExecuteNonQuery runs the select once on its own; the rows the report uses come only from
        ' the Fill below.
        cmd.ExecuteNonQuery()
        _dataAdapter.SelectCommand = cmd
        _dataAdapter.Fill(_dataSet, "DelAnl")

        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "DelAnl"
        Call addtoplines(PSTop, str, lines, pstopm)

        ' vbDefaultButton2 makes No the default button, so pressing Enter leaves the remarks out.
        If MsgBox("Would you like to Print Remarks ?", vbYesNo + vbDefaultButton2) = MsgBoxResult.Yes Then bAddRem = True

        addline(BoldOn & UnderlineOn & padcentre("DEALER'S ASSESSMENT ANALYSIS", 78) & UnderlineOff & BoldOff)
        addline(" ")

        If SelectedYear <> "ALL" Then
            ' Because + binds tighter than &, the next year is computed before concatenation: a
            ' SelectedYear of "15" prints "15-16".
            addline("Financial Year : " & BoldOn & SelectedYear & "-" & Val(SelectedYear) + 1 & BoldOff)
        End If

        addline("-".PadRight(78, "-"))

        ' Both layouts total 78 columns. A single year gives the name 31 columns: 31+12+12+12+11.
        ' All years trims the name to 26 and adds a 5-column year: 26+12+12+5+12+11. Any change to
        ' the headers must keep these widths.
        If SelectedYear <> "ALL" Then
            addline(BoldOn & "Dealer Name                    T I N       CST NUMBER  Assessment      Date of" & BoldOff)
            addline(BoldOn & "                                                       Number       Assessment" & BoldOff)
        Else
            addline(BoldOn & "Dealer Name               T I N       CST NUMBER  Year Assessment      Date of" & BoldOff)
            addline(BoldOn & "                                                       Number       Assessment" & BoldOff)
        End If
        addline("-".PadRight(78, "-"))
        For _rowIndex = 0 To _bindingSource.Count - 1
            If SelectedYear <> "ALL" Then
                ' Names are cut to 30 or 25 characters before padding, so a long name cannot push
                ' the columns to its right out of place.
                bname = Mid(_dataSet.Tables(0).Rows(_rowIndex)("DealNm"), 1, 30)
                bname = bname.PadRight(31)
                bname3 = ""
            Else
                bname = Mid(_dataSet.Tables(0).Rows(_rowIndex)("DealNm"), 1, 25)
                bname = bname.PadRight(26)
                bname3 = _dataSet.Tables(0).Rows(_rowIndex)("AssYr")
                bname3 = bname3.PadRight(5)
            End If
            bname1 = _dataSet.Tables(0).Rows(_rowIndex)("CstNo")
            bname2 = _dataSet.Tables(0).Rows(_rowIndex)("TinNo")

            bname4 = _dataSet.Tables(0).Rows(_rowIndex)("AssNo")
            bname5 = _dataSet.Tables(0).Rows(_rowIndex)("AssDt")
            ' The date is padded on the left, which right-aligns it in the last 11 columns. bname3
            ' is empty for a single year, so the year column drops out.
            addline(bname & bname1.PadRight(12) & bname2.PadRight(12) & bname3 & bname4.PadRight(12) & bname5.PadLeft(11))

            If bAddRem Then
                ' Each remark is cut to 30 characters. The line for remarks 1 and 2 prints when
                ' either one has text, and remark 3 gets its own line only when it is non-empty.
                bname = Mid(_dataSet.Tables(0).Rows(_rowIndex)("Rem1"), 1, 30)
                bname1 = Mid(_dataSet.Tables(0).Rows(_rowIndex)("Rem2"), 1, 30)
                If bname <> "" Or bname1 <> "" Then
                    addline("     1. " & bname.PadRight(30) & " 2. " & bname1.PadRight(30))
                End If

                bname = Mid(_dataSet.Tables(0).Rows(_rowIndex)("Rem3"), 1, 30)
                If bname <> "" Then
                    addline("     3. " & bname.PadRight(30))
                End If

            End If
        Next

        addline("-".PadRight(78, "-"))
        ' The footer stamps the report with Printft1t, padded to 15 characters inside the bold
        ' markers.
        addline("Report Generated on : " & BoldOn & Printft1t.PadRight(15) & BoldOff)

    End Sub
    '||| Report All Assesments Ends Here |||'

    '||| Jurisdiction info starts Here |||'
    Sub JurisDet(ByVal DSet As DataSet)
        ' Reads only the first row of the first table, so DSet must hold at least one row. An
        ' empty juris prints a blank rule line in place of the jurisdiction and its address.
        If DSet.Tables(0).Rows(0).Item("juris") <> "" Then
            addline(DSet.Tables(0).Rows(0).Item("juris"))
            addline(DSet.Tables(0).Rows(0).Item("addressj"))
        Else
            addline("______________________________")
        End If

    End Sub
    '||| Jurisdiction info Ends Here |||'

    '|||||||||||||||||||||||Audit Cummulation Table|||||||||||||||||||||||||||||||
    Sub AudCumm()
        ' Each resource here is local, so this section does not disturb the shared connection and
        ' dataset used by Assmentrep.
        On Error Resume Next
        Dim cn As New OleDbConnection
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim ds As New DataSet
        Dim bi As New BindingSource

        ' The database path is built per financial year and dealer, so FinancialYear and DealerID
        ' must be set before this runs.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        cn.Open()
        cmd.Connection = cn
        cmd.CommandText = "Select * from AuditCmlt"
        cmd.ExecuteNonQuery()
        da.SelectCommand = cmd
        da.Fill(ds, "AuditCmlt")
        bi.DataSource = ds
        bi.DataMember = "AuditCmlt"

        ' The whole section, headings included, is skipped when AuditCmlt has no rows. The
        ' 114-dash rules match the row width of one 30-column name plus seven 12-column figures.
        If bi.Count > 0 Then
            addline(" ")
            addline(BoldOn & "Quantitative particulars of principle items" & BoldOff)
            addline(CondenceOn & "-".PadRight(114, "-") & CondenceOff)
            addline(CondenceOn & "Goods Description                  Opening    Purchase       Sales        Mfg.       Cumm.     Closing     Sortage" & CondenceOff)
            addline(CondenceOn & "                                     Stock                                                       Stock            " & CondenceOff)
            addline(CondenceOn & "-".PadRight(114, "-") & CondenceOff)
            For _rowIndex = 0 To bi.Count - 1
                ' ToString is applied to every column, so a DBNull value prints as blank padding
                ' and does not fail the concatenation.
                bname = Mid(ds.Tables(0).Rows(_rowIndex)("Goods").ToString, 1, 30)
                bname = bname.PadRight(30)
                bname1 = ds.Tables(0).Rows(_rowIndex)("OpnStk").ToString
                bname1 = bname1.PadLeft(12)
                bname2 = ds.Tables(0).Rows(_rowIndex)("Purchase").ToString
                bname2 = bname2.PadLeft(12)
                bname3 = ds.Tables(0).Rows(_rowIndex)("Sales").ToString
                bname3 = bname3.PadLeft(12)
                bname4 = ds.Tables(0).Rows(_rowIndex)("Mfg").ToString
                bname4 = bname4.PadLeft(12)
                bname5 = ds.Tables(0).Rows(_rowIndex)("Cumm").ToString
                bname5 = bname5.PadLeft(12)
                bname6 = ds.Tables(0).Rows(_rowIndex)("ClsStk").ToString
                bname6 = bname6.PadLeft(12)
                bname7 = ds.Tables(0).Rows(_rowIndex)("Sortage").ToString
                bname7 = bname7.PadLeft(12)
                addline(CondenceOn & bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & bname7 & CondenceOff)
            Next
            addline(CondenceOn & "-".PadRight(114, "-") & CondenceOff)
        End If

        ' Because of Resume Next, this cleanup still runs after an earlier failure.
        cmd.Dispose()
        da.Dispose()
        ds.Dispose()
        bi.Dispose()
        cn.Close()
    End Sub
    '||||||||||||||||Audit Cummulation Table End||||||||||||||||||||||||||||

    '||||||||||||||||| Audit ANNEXTURE |||||||||||||||||||||
    Sub AudAnnex()
        On Error Resume Next
        Dim cn As New OleDbConnection
        Dim cmd As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim ds As New DataSet
        Dim bi As New BindingSource

        Dim n1 As Integer
        Dim n2 As Integer
        Dim n3 As Integer
        Dim i2 As Integer

        ' str1 collects ISSUED rows and str2 collects every other non-OBTAIN row. Each entry is a
        ' six-string row. They are held back so their sections can print after the OBTAIN rows,
        ' which are written straight away.
        Dim str1() As Array
        Dim str2() As Array
        Dim str11() As String
        Dim str22() As String

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        cn.Open()
        cmd.Connection = cn
        cmd.CommandText = "Select * from AuditAnnx"
        cmd.ExecuteNonQuery()
        da.SelectCommand = cmd
        da.Fill(ds, "AuditAnnx")
        bi.DataSource = ds
        bi.DataMember = "AuditAnnx"

        addline(" ")

        ' Find returns -1 when no row has FrmTyp "OBTAIN", and in that case the obtained-forms
        ' heading is left out.
        i2 = bi.Find("FrmTyp", "OBTAIN")
        If i2 <> -1 Then
            addline(BoldOn & "Statutory forms Obtained from the Commercial Tax Office" & BoldOff)
            addline("-".PadRight(43, "-"))
            addline("Date        Form   Serial            No. of")
            addline("            No.    Numbers            Forms")
            addline("-".PadRight(43, "-"))
        End If

        n1 = 0
        n2 = 0
        n3 = 0

        If bi.Count > 0 Then
            For _rowIndex = 0 To bi.Count - 1
                bname = Mid(ds.Tables(0).Rows(_rowIndex)("PName").ToString, 1, 20)
                bname = bname.PadRight(20)
                bname1 = ds.Tables(0).Rows(_rowIndex)("tinno").ToString
                bname1 = bname1.PadRight(15)
                ' The date is formatted as day/month/year and padded to 12 columns, matching the
                ' Date heading in both tables.
                bname2 = Format(CDate(ds.Tables(0).Rows(_rowIndex)("FrmDate")), "dd/MM/yyyy").ToString
                bname2 = bname2.PadRight(12)
                bname3 = ds.Tables(0).Rows(_rowIndex)("FrmNo").ToString
                bname3 = bname3.PadRight(7)
                bname4 = ds.Tables(0).Rows(_rowIndex)("Frmser").ToString
                bname4 = bname4.PadRight(15)
                bname5 = ds.Tables(0).Rows(_rowIndex)("NoFrm").ToString
                bname5 = bname5.PadLeft(9)
                ' OBTAIN rows print only date, form number, serial and count: 12+7+15+9 gives 43
                ' columns, the width of their rule. The party name and TIN are not printed for
                ' these rows.
                If ds.Tables(0).Rows(_rowIndex)("FrmTyp") = "OBTAIN" Then
                    addline(bname2 & bname3 & bname4 & bname5)
                ElseIf ds.Tables(0).Rows(_rowIndex)("FrmTyp") = "ISSUED" Then
                    ' ReDim Preserve grows the array by one slot per row. n1 is both the count so
                    ' far and the next free index, and a new String(5) supplies the six fields.
                    ReDim Preserve str1(n1)
                    ReDim str11(5)
                    str1(n1) = str11
                    str1(n1)(0) = bname
                    str1(n1)(1) = bname1
                    str1(n1)(2) = bname2
                    str1(n1)(3) = bname3
                    str1(n1)(4) = bname4
                    str1(n1)(5) = bname5
                    n1 = n1 + 1
                Else
                    ' Any FrmTyp other than OBTAIN or ISSUED, including an empty one, lands in
                    ' this received-forms list.
                    ReDim Preserve str2(n2)
                    ReDim str22(5)
                    str2(n2) = str22
                    str2(n2)(0) = bname
                    str2(n2)(1) = bname1
                    str2(n2)(2) = bname2
                    str2(n2)(3) = bname3
                    str2(n2)(4) = bname4
                    str2(n2)(5) = bname5
                    n2 = n2 + 1
                End If
            Next
            ' This closes the obtained-forms table only when its heading was printed, which
            ' depends on the same Find test.
            If bi.Find("FrmTyp", "OBTAIN") <> -1 Then
                addline("-".PadRight(43, "-"))
            End If
            ' The issued and received tables are 78 columns wide: 20 name + 15 TIN + 12 date + 7
            ' form + 15 serial + 9 count.
            If n1 > 0 Then
                addline(" ")
                addline(BoldOn & "Statutory forms Issued by the Dealer" & BoldOff)
                addline("-".PadRight(78, "-"))
                addline("Party Name          T I N          Date        Form   Serial            No. of")
                addline("                                               No.    Numbers            Forms")
                addline("-".PadRight(78, "-"))
                ' str1.Length equals n1 here, because the array grew by exactly one slot for each
                ' ISSUED row.
                For _rowIndex = 0 To str1.Length - 1
                    addline(str1(_rowIndex)(0) + str1(_rowIndex)(1) + str1(_rowIndex)(2) + str1(_rowIndex)(3) + str1(_rowIndex)(4) + str1(_rowIndex)(5))
                Next
                addline("-".PadRight(78, "-"))
            End If
            If n2 > 0 Then
                addline(" ")
                addline(BoldOn & "Statutory forms Received on the Sales of Goods" & BoldOff)
                addline("-".PadRight(78, "-"))
                addline("Party Name          T I N          Date        Form   Serial            No. of")
                addline("                                               No.    Numbers            Forms")
                addline("-".PadRight(78, "-"))
                For _rowIndex = 0 To str2.Length - 1
                    addline(str2(_rowIndex)(0) + str2(_rowIndex)(1) + str2(_rowIndex)(2) + str2(_rowIndex)(3) + str2(_rowIndex)(4) + str2(_rowIndex)(5))
                Next
                addline("-".PadRight(78, "-"))
            End If
        End If

        ' The local objects are released and the per-dealer database is closed once both lists
        ' have been printed.
        cmd.Dispose()
        da.Dispose()
        ds.Dispose()
        bi.Dispose()
        cn.Close()
    End Sub
    '||||||||||||||||| AUDIT ANNEXTURE ENDS |||||||||||||||||||||||||||||||||


End Class
