' Builds the audit printout for the current dealer and financial year. AuditMain resets its
' counters and creates fresh commands, adapters, data sets and binding sources. It fills them from
' the dealer's Assesses_master.mdb over one shared connection, and opens Masters.mdb on a separate
' connection. Depending on flags, it prints a front page, the Form 217 section and one of three
' report variants, with an auditor footer set only while the report prints. Annexures follow,
' ending with notes read line by line from AdtNotes3.txt.
Imports System.Data.OleDb
Imports System.IO

Partial Public Class ReturnPrinter



    Public Sub AuditMain()
        Dim cn2 As OleDbConnection
        Dim cmd8 As OleDbCommand
        Dim cmd9 As OleDbCommand
        ' Any failing statement below, such as a missing database, table or notes file, is skipped
        ' and execution continues with the next line, so later steps run against whatever data did
        ' load.
        On Error Resume Next
        ' Counters go back to their starting values before any output, so each run starts from the
        ' same state.
        PSLines = 0
        count = 1
        countline = 0
        Initialize()
        closeconnection()
        ' Every data object is replaced with a new instance, so rows filled in an earlier run are
        ' not carried into this run's data sets.
        _connection = New OleDbConnection
        ApplicationConnection = New OleDbConnection
        cmd = New OleDbCommand
        _adapter = New OleDbDataAdapter
        _dataSet = New DataSet
        _bindingSource = New BindingSource

        _assessCommand = New OleDbCommand
        _assessAdapter = New OleDbDataAdapter
        _assessDataSet = New DataSet
        _assessBinding = New BindingSource

        _assessesCommand = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesDataSet = New DataSet
        _natureBindingSource = New BindingSource

        _ownerCommand = New OleDbCommand
        _ownerAdapter = New OleDbDataAdapter
        _ownerData = New DataSet
        _ownerSource = New BindingSource

        BankCommand = New OleDbCommand
        BankAdapter = New OleDbDataAdapter
        BankDataSet = New DataSet
        BankBindingSource = New BindingSource

        AccountsAdapter = New OleDbDataAdapter
        AccountsDataSet = New DataSet
        AccountsBindingSource = New BindingSource

        AccountsCommand = New OleDbCommand
        ReportAdapter6 = New OleDbDataAdapter
        ReportDataSet6 = New DataSet
        ReportBinding6 = New BindingSource

        ReportCommand6 = New OleDbCommand
        ReportAdapter7 = New OleDbDataAdapter
        ReportDataSet7 = New DataSet
        ReportBinding7 = New BindingSource


        ReportCommand7 = New OleDbCommand
        ReportAdapter8 = New OleDbDataAdapter
        ReportDataSet8 = New DataSet
        ReportBinding8 = New BindingSource

        ReportAdapter9 = New OleDbDataAdapter
        ReportDataSet9 = New DataSet
        ReportBinding9 = New BindingSource
        cmd8 = New OleDbCommand
        cmd9 = New OleDbCommand
        _connection.Close()
        Dim s As Integer

        ' The path is built from the data directory, financial year and dealer ID, so each dealer
        ' and year pair reads its own database file.
        _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\Assesses_master.mdb"
        _connection.Open()
        cmd = New OleDbCommand
        cmd.Connection = _connection
        cmd.CommandText = "select * from assesses_master"

        cmd.ExecuteNonQuery()
        _adapter.SelectCommand = cmd
        _adapter.Fill(_dataSet, "assesses_master")
        _bindingSource.DataSource = _dataSet
        _bindingSource.DataMember = "assesses_master"

        _assessCommand = New OleDbCommand
        _assessCommand.Connection = _connection
        ' Branches are split on whether stateact is empty. Rows with a value go to _assessBinding,
        ' and rows with an empty value go to ReportBinding9 below.
        _assessCommand.CommandText = "select * from Branches where stateact <> ''"
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "Branches")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "Branches"

        cmd9 = New OleDbCommand
        cmd9.Connection = _connection
        cmd9.CommandText = "select * from Branches where stateact = ''"
        cmd9.ExecuteNonQuery()
        ReportAdapter9.SelectCommand = cmd9
        ReportAdapter9.Fill(ReportDataSet9, "Branches")
        ReportBinding9.DataSource = ReportDataSet9
        ReportBinding9.DataMember = "Branches"

        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from nature"

        _assessesCommand.ExecuteNonQuery()
        _assessesAdapter.SelectCommand = _assessesCommand
        _assessesAdapter.Fill(_assessesDataSet, "nature")
        _natureBindingSource.DataSource = _assessesDataSet
        _natureBindingSource.DataMember = "nature"


        BankCommand = New OleDbCommand
        BankCommand.Connection = _connection
        BankCommand.CommandText = "select * from BankAccts"

        BankCommand.ExecuteNonQuery()
        BankAdapter.SelectCommand = BankCommand
        BankAdapter.Fill(BankDataSet, "BankAccts")
        BankBindingSource.DataSource = BankDataSet
        BankBindingSource.DataMember = "BankAccts"


        ReportCommand6 = New OleDbCommand
        ReportCommand6.Connection = _connection
        ' Audit rows are read in Id order, and the binding source adds no sort of its own, so an
        ' index returned by Find also indexes Tables(0).Rows.
        ReportCommand6.CommandText = "select * from Audit order by [Id]"

        ReportCommand6.ExecuteNonQuery()
        ReportAdapter6.SelectCommand = ReportCommand6
        ReportAdapter6.Fill(ReportDataSet6, "Audit")
        ReportBinding6.DataSource = ReportDataSet6
        ReportBinding6.DataMember = "Audit"


        ReportCommand7 = New OleDbCommand
        ReportCommand7.Connection = _connection
        ReportCommand7.CommandText = "select * from AuditComm"

        ReportCommand7.ExecuteNonQuery()
        ReportAdapter7.SelectCommand = ReportCommand7
        ReportAdapter7.Fill(ReportDataSet7, "AuditComm")
        ReportBinding7.DataSource = ReportDataSet7
        ReportBinding7.DataMember = "AuditComm"

        cmd8 = New OleDbCommand
        cmd8.Connection = _connection
        cmd8.CommandText = "select * from Partners"

        cmd8.ExecuteNonQuery()
        ReportAdapter8.SelectCommand = cmd8
        ReportAdapter8.Fill(ReportDataSet8, "Partners")
        ReportBinding8.DataSource = ReportDataSet8
        ReportBinding8.DataMember = "Partners"

        cn2 = New OleDbConnection
        ' Masters.mdb sits directly under the Data folder, outside the year and dealer folders. It
        ' is passed to the section printers that take a connection.
        cn2 = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & "Masters.mdb")
        cn2.Open()

        ' Footer state is cleared here and again after the report block, so it can only be enabled
        ' while the audit report itself prints.
        AuditFooterEnabled = False
        AdtFtrStr = ""
        If AdtFrontPg = True Then
            AdtPrnFrontPage(cn2)
        End If
        If AuditForm217 = True Then
            Audit217(cn2, _connection)
        End If
        If AdtReport = True Then
            ' A page break separates the report from the Form 217 section only when both are
            ' printed.
            If AuditForm217 = True Then
                putpagebreak("")
            End If
            Dim AudName As String = ""
            ' Find returns -1 when no Audit row has flg GEN25, and AudName then stays empty.
            s = ReportBinding6.Find("flg", "GEN25")
            If s <> -1 Then
                AudName = ReportDataSet6.Tables(0).Rows(s)("TXT1")
            End If
            ' Apostrophes in the name are doubled so it stays a single SQL string literal. The
            ' footer is enabled only when the auditor's HdFt value is exactly YES.
            If GetValue(cn2, "Select HdFt from AdtrDet where Name =  '" & AudName.Replace("'", "''") & "'") = "YES" Then
                AuditFooterEnabled = True
                Dim AudMNo As String = ""
                s = ReportBinding6.Find("flg", "GEN26")
                If s <> -1 Then
                    AudMNo = ReportDataSet6.Tables(0).Rows(s)("TXT1")
                End If
                ' For name ABC and number 1234, the text is "ABC     (M.No. 1234)" with five
                ' spaces, passed to padcentre with width 78. With no number, only the name is
                ' used.
                AdtFtrStr = padcentre(AudName & IIf(AudMNo <> "", Space(5) & "(M.No. " & AudMNo & ")", ""), 78)
            End If
            ' At most one report variant prints, and any other PFlagRep value prints none.
            If PFlagRep = "AUDITA" Then
                AuditA()
            ElseIf PFlagRep = "AUDITB" Then
                AuditB()
            ElseIf PFlagRep = "AUDITC" Then
                AuditC()
            End If

        End If
        AuditFooterEnabled = False
        AdtFtrStr = ""

        cn2.Close()
        'audit annex

        If AuditAnnexure = True Then
            ' A break is inserted only when a report or Form 217 section already precedes the
            ' annexures.
            If AdtReport = True Or AuditForm217 = True Then
                putpagebreak("")
            End If

            ' The AUDITA variant calls AudChallDet with False, and every other flag value calls it
            ' with True.
            If PFlagRep = "AUDITA" Then
                AudChallDet(False)
            Else
                AudChallDet(True)
            End If
            AudCumm()
            AudAnnex()
            AudCommDet()

            AuditPointAnnx()

            Dim strline As Array
            Dim I As Integer
            ' The notes file is read from the same dealer and year folder as the database.
            strline = System.IO.File.ReadAllLines(StrDataDir & "\Data\" & FinancialYear & "\" & DealerID & "\AdtNotes3.txt")

            For I = 0 To strline.Length - 1
                If strline(I) <> "" Then
                    ' Lines over 78 characters, the same width used for the footer, go through
                    ' MultLnNotes, while shorter lines are added unchanged.
                    If strline(I).ToString.Length > 78 Then
                        MultLnNotes(strline(I))
                    Else
                        addline(strline(I))
                    End If
                Else
                    ' Empty lines are passed to addline as a single space rather than an empty
                    ' string.
                    addline(" ")
                End If
            Next
        End If


    End Sub

End Class
