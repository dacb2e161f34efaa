' Builds printer-ready text sections of tax reports from Jet/Access databases and appends each
' formatted line through addline. Assmentrep reads dealer assessment rows from Setup.mdb, filtered
' by SelectedYear unless it is "ALL", and prints a 78-column table with optional remarks. AudCumm
' and AudAnnex read the per-year, per-dealer Assesses_master.mdb and print the quantity and
' statutory-form sections. JurisDet prints jurisdiction lines from a DataSet the caller supplies.
' The methods share class fields: the _rowIndex loop counter, the bname text buffers, the lines
' and count counters, and printer control strings such as BoldOn and CondenceOn.
Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class ReturnPrinter
	
	Public Sub Assmentrep()
        ' On Error Resume Next skips any failing statement and continues, so a failed open or fill
        ' yields an empty or partial report rather than an exception.
        On Error Resume Next
        ' The counters are reset before the report's first line is added.
        lines = 0
        count = 1
		Initialize()
		closeconnection()
		
		_connection = New System.Data.OleDb.OleDbConnection
		cmd = New System.Data.OleDb.OleDbCommand
		_adapter = New System.Data.OleDb.OleDbDataAdapter
		_dataSet = New DataSet
		_bindingSource = New BindingSource
		_assessCommand = New System.Data.OleDb.OleDbCommand
		_assessAdapter = New System.Data.OleDb.OleDbDataAdapter
		_assessDataSet = New DataSet
		_assessBinding = New BindingSource
		_assessesCommand = New System.Data.OleDb.OleDbCommand
		_assessesAdapter = New System.Data.OleDb.OleDbDataAdapter
		_assessesDataSet = New DataSet
		_natureBindingSource = New BindingSource
		
		_connection.Close()
		' The assessment data lives in a single Setup.mdb under the Data folder of StrDataDir.
		_connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\Setup.mdb"
		_connection.Open()
		
		cmd = New System.Data.OleDb.OleDbCommand
		cmd.Connection = _connection
		' OleDb binds "?" placeholders by position, so the single AddWithValue fills the AssYr
		' placeholder. If(SelectedYear, "") passes an empty string when SelectedYear is Nothing.
		If SelectedYear <> "ALL" Then
			cmd.CommandText = "select * from DelAnl where [AssYr] = ? order by [DealNm]"
			cmd.Parameters.AddWithValue("AssYr", If(SelectedYear, ""))
		Else
			cmd.CommandText = "select * from DelAnl order by [DealNm]"
		End If
		cmd.ExecuteNonQuery()
		_adapter.SelectCommand = cmd
		_adapter.Fill(_dataSet, "DelAnl")
		' The binding source is used only for its Count. It has no sort or filter, so its rows
		' match Tables(0).Rows index for index.
		_bindingSource.DataSource = _dataSet
		_bindingSource.DataMember = "DelAnl"
		
		addtoplines(PSTop, str, lines, pstopm)
		Dim Remarks As Boolean = False
        ' DefaultButton2 makes No the default, so remarks print only when the user explicitly
        ' chooses Yes.
        If MsgBox("Would you like to Print Remarks ?", MsgBoxStyle.YesNo + MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
            Remarks = True
        End If
        addline(BoldOn & UnderlineOn & padcentre("DEALER'S ASSESSMENT ANALYSIS", 78) & UnderlineOff & BoldOff)
        addline(" ")
        ' Val(SelectedYear) + 1 is evaluated before the & joins, so "2023" prints as "2023-2024".
        If SelectedYear <> "ALL" Then addline("Financial Year : " & BoldOn & SelectedYear & "-" & Val(SelectedYear) + 1 & BoldOff)
        addline("-".PadRight(78, CChar("-")))
        ' The two headers keep the same width. With one year the name column is 31 wide. With ALL
        ' it is 26 wide plus a 5-wide year column, which also totals 31.
        If SelectedYear <> "ALL" Then
            addline(BoldOn + "Dealer Name                    T I N       CST NUMBER  Assessment      Date of" & BoldOff)
            addline(BoldOn + "                                                       Number       Assessment" & BoldOff)
        Else
            addline(BoldOn + "Dealer Name               T I N       CST NUMBER  Year Assessment      Date of" & BoldOff)
            addline(BoldOn + "                                                       Number       Assessment" & BoldOff)
        End If
        addline("-".PadRight(78, CChar("-")))
        For _rowIndex = 0 To _bindingSource.Count - 1
            If SelectedYear <> "ALL" Then
                ' Mid keeps at most the first 30 characters, and PadRight(31) leaves at least one
                ' blank before the TIN column. A 40-character name prints as its first 30
                ' characters plus a space.
                bname = Mid((_dataSet.Tables(0).Rows(_rowIndex)("DealNm")), 1, 30)
                bname = bname.PadRight(31)
                bname3 = ""
            Else
                bname = Mid(_dataSet.Tables(0).Rows(_rowIndex)("DealNm"), 1, 25)
                bname = bname.PadRight(26)
                bname3 = _dataSet.Tables(0).Rows(_rowIndex)("AssYr")
                bname3 = bname3.PadRight(5)
            End If
            bname1 = (_dataSet.Tables(0).Rows(_rowIndex)("TinNo"))
            bname2 = (_dataSet.Tables(0).Rows(_rowIndex)("CstNo"))
            bname4 = (_dataSet.Tables(0).Rows(_rowIndex)("AssNo"))
            bname5 = (_dataSet.Tables(0).Rows(_rowIndex)("AssDt"))

            ' Each row is 31+12+12+0+12+11 = 78 columns with one year, and 26+12+12+5+12+11 = 78
            ' with ALL. Both match the dash rules. The assessment date is right-aligned in the
            ' last 11 columns.
            addline(bname & bname1.PadRight(12) & bname2.PadRight(12) & bname3 & bname4.PadRight(12) & bname5.PadLeft(11))
            If Remarks Then
                bname = Mid(_dataSet.Tables(0).Rows(_rowIndex)("Rem1"), 1, 30)
                bname1 = Mid(_dataSet.Tables(0).Rows(_rowIndex)("Rem2"), 1, 30)
                ' Remarks 1 and 2 share a line, each cut to 30 characters. The line is printed
                ' when either remark is non-empty, and a blank one pads to spaces.
                If bname <> "" Or bname1 <> "" Then
                    addline("     1. " & bname.PadRight(30) & " 2. " & bname1.PadRight(30))
                End If
                bname = Mid(_dataSet.Tables(0).Rows(_rowIndex)("Rem3"), 1, 30)
                If bname <> "" Then
                    addline("     3. " & bname.PadRight(30))
                End If
            End If
        Next
        addline("-".PadRight(78, CChar("-")))
        addline("Report Generated on : " & BoldOn & Printft1t.PadRight(15) & BoldOff)
    End Sub

    ''' <summary>
    ''' Reads only the first row of the first table. There is no error handler here, so an empty
    ''' table raises an exception to the caller. An empty juris prints a blank signature underline
    ''' instead of name and address.
    ''' </summary>
    Public Sub JurisDet(ByVal DSet As System.Data.DataSet)
        If DSet.Tables(0).Rows(0).Item("juris") <> "" Then
            addline(DSet.Tables(0).Rows(0).Item("juris"))
            addline(DSet.Tables(0).Rows(0).Item("addressj"))
        Else
            addline("______________________________")
        End If
    End Sub

    Public Sub AudCumm()
        On Error Resume Next
        Dim myConnection As New System.Data.OleDb.OleDbConnection
        Dim Mycmd As New System.Data.OleDb.OleDbCommand
        Dim MyDataAdapter As New System.Data.OleDb.OleDbDataAdapter
        Dim DSet As New DataSet
        Dim MyBindingSource As New BindingSource

        ' Each financial year and dealer has its own database folder, so FinancialYear and
        ' DealerID must be set before this call.
        myConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        myConnection.Open()
        Mycmd.Connection = myConnection
        Mycmd.CommandText = "Select * from AuditCmlt"
        Mycmd.ExecuteNonQuery()
        MyDataAdapter.SelectCommand = Mycmd
        MyDataAdapter.Fill(DSet, "AuditCmlt")
        MyBindingSource.DataSource = DSet
        MyBindingSource.DataMember = "AuditCmlt"

        ' The whole section, headings included, is skipped when AuditCmlt has no rows.
        If MyBindingSource.Count > 0 Then
            addline(" ")
            addline(BoldOn & "Quantitative particulars of principle items" & BoldOff)
            ' Condensed print mode lets the 114-column table fit. The table is a 30-wide
            ' description plus seven 12-wide right-aligned numeric columns: 30 + 7×12 = 114.
            addline(CondenceOn & "-".PadRight(114, CChar("-")) & CondenceOff)
            addline(CondenceOn & "Goods Description                  Opening    Purchase       Sales    Manufac-   Consumpt-     Closing     Sortage" & CondenceOff)
            addline(CondenceOn & "                                     Stock                                red        sion        Stock            " & CondenceOff)
            addline(CondenceOn & "-".PadRight(114, CChar("-")) & CondenceOff)
            For _rowIndex = 0 To MyBindingSource.Count - 1
                ' ToString turns a DBNull field into an empty string, so missing quantities print
                ' as blank padded columns.
                bname = Mid(DSet.Tables(0).Rows(_rowIndex).Item("Goods").ToString, 1, 30)
                bname = bname.PadRight(30)
                bname1 = DSet.Tables(0).Rows(_rowIndex).Item("OpnStk").ToString
                bname1 = bname1.PadLeft(12)
                bname2 = DSet.Tables(0).Rows(_rowIndex).Item("Purchase").ToString
                bname2 = bname2.PadLeft(12)
                bname3 = DSet.Tables(0).Rows(_rowIndex).Item("Sales").ToString
                bname3 = bname3.PadLeft(12)
                bname4 = DSet.Tables(0).Rows(_rowIndex).Item("Mfg").ToString
                bname4 = bname4.PadLeft(12)
                bname5 = DSet.Tables(0).Rows(_rowIndex).Item("Cumm").ToString
                bname5 = bname5.PadLeft(12)
                bname6 = DSet.Tables(0).Rows(_rowIndex).Item("ClsStk").ToString
                bname6 = bname6.PadLeft(12)
                bname7 = DSet.Tables(0).Rows(_rowIndex).Item("Sortage").ToString
                bname7 = bname7.PadLeft(12)
                addline(CondenceOn & bname & bname1 & bname2 & bname3 & bname4 & bname5 & bname6 & bname7 & CondenceOff)
            Next
            addline(CondenceOn & "-".PadRight(114, CChar("-")) & CondenceOff)
        End If

        ' The command, adapter, data set and binding source are released before the connection
        ' they used is closed.
        Mycmd.Dispose()
        MyDataAdapter.Dispose()
        DSet.Dispose()
        MyBindingSource.Dispose()
        myConnection.Close()
    End Sub

    Public Sub AudAnnex()
        On Error Resume Next
        Dim myConnection As New System.Data.OleDb.OleDbConnection
        Dim Mycmd As New System.Data.OleDb.OleDbCommand
        Dim MyDataAdapter As New System.Data.OleDb.OleDbDataAdapter
        Dim DSet As New DataSet
        Dim MyBindingSource As New BindingSource
        Dim obt As Integer
        Dim Issl As Integer
        Dim Rec As Integer
        Dim aryObt() As Array
        Dim aryIss() As Array
        Dim arrOb() As String
        Dim arrIs() As String

        ' Reads from the same per-year, per-dealer database as AudCumm.
        myConnection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        myConnection.Open()
        Mycmd.Connection = myConnection
        Mycmd.CommandText = "Select * from AuditAnnx"
        Mycmd.ExecuteNonQuery()
        MyDataAdapter.SelectCommand = Mycmd
        MyDataAdapter.Fill(DSet, "AuditAnnx")
        MyBindingSource.DataSource = DSet
        MyBindingSource.DataMember = "AuditAnnx"

        addline(" ")
        ' Find returns -1 when no row has FrmTyp "OBTAIN", so this heading appears only when at
        ' least one obtained-form row exists.
        Dim row As Integer = MyBindingSource.Find("FrmTyp", "OBTAIN")
        If row <> -1 Then
            addline(BoldOn & "Statutory forms Obtained from the Commercial Tax Office" & BoldOff)
            addline("-".PadRight(43, CChar("-")))
            addline("Date        Form   Serial            No. of")
            addline("            No.    Numbers            Forms")
            addline("-".PadRight(43, CChar("-")))
        End If
        obt = 0
        Issl = 0
        Rec = 0
        If MyBindingSource.Count > 0 Then
            ' A single pass prints OBTAIN rows straight under the heading above. ISSUED rows are
            ' buffered in aryObt, counted by obt. Any other FrmTyp is buffered in aryIss, counted
            ' by Issl. The buffered groups print after the loop as separate tables.
            For _rowIndex = 0 To MyBindingSource.Count - 1
                bname = Mid(DSet.Tables(0).Rows(_rowIndex).Item("PName").ToString, 1, 20)
                bname = bname.PadRight(20)
                bname1 = DSet.Tables(0).Rows(_rowIndex).Item("tinno").ToString
                bname1 = bname1.PadRight(15)
                ' FrmDate is formatted day first. A date of 5 March 2024 becomes "05/03/2024",
                ' padded to 12 columns.
                bname2 = Format(CType(DSet.Tables(0).Rows(_rowIndex).Item("FrmDate"), Date), "dd/MM/yyyy").ToString
                bname2 = bname2.PadRight(12)
                bname3 = DSet.Tables(0).Rows(_rowIndex).Item("FrmNo").ToString
                bname3 = bname3.PadRight(7)
                bname4 = DSet.Tables(0).Rows(_rowIndex).Item("Frmser").ToString
                bname4 = bname4.PadRight(15)
                bname5 = DSet.Tables(0).Rows(_rowIndex).Item("NoFrm").ToString
                bname5 = bname5.PadLeft(9)
                If DSet.Tables(0).Rows(_rowIndex).Item("FrmTyp") = "OBTAIN" Then
                    ' Obtained rows omit party name and TIN. The row is 12+7+15+9 = 43 columns,
                    ' matching this table's rule.
                    addline(bname2 & bname3 & bname4 & bname5)
                Else
                    If DSet.Tables(0).Rows(_rowIndex).Item("FrmTyp") = "ISSUED" Then
                        ' ReDim Preserve grows the outer array by one slot per row and keeps
                        ' earlier entries. ReDim arrOb(5) creates a fresh six-element array each
                        ' time, so every slot holds its own row instead of sharing one.
                        ReDim Preserve aryObt(obt)
                        ReDim arrOb(5)
                        aryObt(obt) = arrOb
                        aryObt(obt)(0) = bname    'Party Name
                        aryObt(obt)(1) = bname1   'TIN
                        aryObt(obt)(2) = bname2   'Date
                        aryObt(obt)(3) = bname3   'Form Number
                        aryObt(obt)(4) = bname4   'Serial Numbers
                        aryObt(obt)(5) = bname5   'Number of Forms
                        obt = obt + 1
                    Else
                        ReDim Preserve aryIss(Issl)
                        ReDim arrIs(5)
                        aryIss(Issl) = arrIs
                        aryIss(Issl)(0) = bname    'Party Name
                        aryIss(Issl)(1) = bname1   'TIN
                        aryIss(Issl)(2) = bname2   'Date
                        aryIss(Issl)(3) = bname3   'Form Number
                        aryIss(Issl)(4) = bname4   'Serial Numbers
                        aryIss(Issl)(5) = bname5   'Number of Forms
                        Issl = Issl + 1
                    End If
                End If
            Next
            ' The closing rule for the obtained-forms table is drawn only when its heading was
            ' printed.
            If MyBindingSource.Find("FrmTyp", "OBTAIN") <> -1 Then
                addline("-".PadRight(43, CChar("-")))
            End If
            If obt > 0 Then
                addline(" ")
                addline(BoldOn & "Statutory forms Issued by the Dealer" & BoldOff)
                addline("-".PadRight(78, CChar("-")))
                addline("Party Name          T I N          Date        Form   Serial            No. of")
                addline("                                               No.    Numbers            Forms")
                addline("-".PadRight(78, CChar("-")))
                ' aryObt was grown one slot per ISSUED row, so its Length equals obt. The fields
                ' are joined with + and give 20+15+12+7+15+9 = 78 columns.
                For _rowIndex = 0 To aryObt.Length - 1
                    addline(aryObt(_rowIndex)(0) + aryObt(_rowIndex)(1) + aryObt(_rowIndex)(2) + aryObt(_rowIndex)(3) + aryObt(_rowIndex)(4) + aryObt(_rowIndex)(5))
                Next
                addline("-".PadRight(78, CChar("-")))
            End If
            If Issl > 0 Then
                addline(" ")
                addline(BoldOn & "Statutory forms Received on the Sales of Goods" & BoldOff)
                addline("-".PadRight(78, CChar("-")))
                addline("Party Name          T I N          Date        Form   Serial            No. of")
                addline("                                               No.    Numbers            Forms")
                addline("-".PadRight(78, CChar("-")))
                ' aryIss has exactly Issl entries, laid out in the same 78-column format as the
                ' issued-forms table.
                For _rowIndex = 0 To aryIss.Length - 1
                    addline(aryIss(_rowIndex)(0) + aryIss(_rowIndex)(1) + aryIss(_rowIndex)(2) + aryIss(_rowIndex)(3) + aryIss(_rowIndex)(4) + aryIss(_rowIndex)(5))
                Next
                addline("-".PadRight(78, CChar("-")))
            End If
        End If

        ' Cleanup runs even after earlier errors, because On Error Resume Next carries execution
        ' through to these statements.
        Mycmd.Dispose()
        MyDataAdapter.Dispose()
        DSet.Dispose()
        MyBindingSource.Dispose()
        myConnection.Close()
    End Sub
End Class
