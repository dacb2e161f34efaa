''' <summary>
''' Loads assessee, owner, nature, commodity, bank account, info, other-info and print tables from
''' one Access database, and bank branch details from a second one, into the form's typed datasets.
''' When Class1.Flg is 1, it rebuilds the prnbnk table by matching each bank account against the
''' bank master. It then renders the report viewer in print layout and passes it to GetPDFFile.
''' Class1 supplies the shared state: Path, MPath and Flg.
''' </summary>
Public Class Form101
    Dim cn As New OleDb.OleDbConnection, cn1 As New OleDb.OleDbConnection, command3 As String
    Dim da As OleDb.OleDbDataAdapter
    Dim ds As DataSet
    Dim bi As BindingSource
    Dim fnd, i As Integer
    Dim cl As New Class1
    Dim cmd As New OleDb.OleDbCommand, command2 As String


    Private Sub Form101_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' With On Error Resume Next, any failing step, such as the create table when prnbnk
        ' already exists, does not stop the load; execution continues with the next statement.
        On Error Resume Next
        command2 = Class1.Path
        command3 = Class1.MPath
        ' cn points at assesses_master.mdb under Class1.Path, while cn1 points at bank_master.mdb
        ' under Class1.MPath.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()
        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command3 & "\bank_master.mdb"
        cn1.Open()

        Me.Assesses_masterTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.Assesses_masterTableAdapter.Connection.Open()
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)

        Me.OwnerTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.OwnerTableAdapter.Connection.Open()

        Me.OwnerTableAdapter.Fill(Me.OwnerDs.Owner)

        Me.natureTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.natureTableAdapter.Connection.Open()
        Me.natureTableAdapter.Fill(Me.natureDs.nature)


        Me.commoditiesTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.commoditiesTableAdapter.Connection.Open()
        Me.commoditiesTableAdapter.Fill(Me.CommDs.commodities)


        Me.BankAcctsTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.BankAcctsTableAdapter.Connection.Open()

        Me.BankAcctsTableAdapter.Fill(Me.Bankds.BankAccts)

        ' This is the only adapter given cn1's connection string; every other table comes from
        ' assesses_master.mdb.
        Me.bank_masterTableAdapter.Connection.ConnectionString = cn1.ConnectionString
        Me.bank_masterTableAdapter.Connection.Open()

        Me.bank_masterTableAdapter.Fill(Me.bank_masterDs.bank_master)

        Me.infoTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.infoTableAdapter.Connection.Open()
        Me.infoTableAdapter.Fill(Me.infoDs.info)


        Me.otherinfoTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.otherinfoTableAdapter.Connection.Open()
        Me.otherinfoTableAdapter.Fill(Me.othinfoDs.otherinfo)

        Me.printTableAdapter.Connection.ConnectionString = cn.ConnectionString
        Me.printTableAdapter.Connection.Open()
        Me.printTableAdapter.Fill(Me.printDs.print)
        If Class1.Flg = 1 Then
            cmd = New OleDb.OleDbCommand
            cmd.Connection = cn
            cmd.CommandText = "create table prnbnk ([srno] integer,[bnkname] text,[bradd] text,[bsrcd] double,[acctn] text,[typeacct] text,[assessesid] text,[authpers] text)"

            cmd.ExecuteNonQuery()
            Me.prnbnkTableAdapter.Connection.ConnectionString = cn.ConnectionString
            ' DeleteQuery runs before the inserts, and Fill then loads whatever rows prnbnk
            ' currently holds.
            Me.prnbnkTableAdapter.DeleteQuery()
            Me.prnbnkTableAdapter.Fill(Me.prnbankDs.prnbnk)
            ' Each pass reads the current account row through BankAcctsBindingSource.Position,
            ' which MoveNext advances at the end of the pass; i only counts passes and supplies
            ' srno.
            For i = 0 To Me.BankAcctsBindingSource.Count - 1

                ' Column 1 of the account row is matched against BSRCode. When Find returns -1,
                ' that account is skipped but i still advances, so if the third account has no
                ' match the fourth is inserted with srno 4.
                fnd = Me.bank_masterBindingSource.Find("BSRCode", Me.Bankds.Tables(0).Rows(Me.BankAcctsBindingSource.Position)(1))
                If fnd <> -1 Then
                    Dim bnknm$, brch$, acctn$, typeacct$
                    Dim bsrc$
                    bnknm$ = Me.bank_masterDs.Tables(0).Rows(fnd).Item("bank_name")
                    brch$ = Me.bank_masterDs.Tables(0).Rows(fnd).Item("branch_name")
                    bsrc$ = Me.bank_masterDs.Tables(0).Rows(fnd).Item("bsrcode")
                    acctn$ = Me.Bankds.Tables(0).Rows(Me.BankAcctsBindingSource.Position)(3)
                    typeacct$ = Me.Bankds.Tables(0).Rows(Me.BankAcctsBindingSource.Position)(4)

                    ' srno is i + 1, so the first account gets 1; the bank code is converted to
                    ' Decimal, and the last two columns are left as empty strings.
                    Me.prnbnkTableAdapter.InsertQuery(CInt(Val(i + 1)), bnknm$, brch$, CDec(bsrc$), acctn$, typeacct$, "", "")
                    Me.prnbnkTableAdapter.Fill(Me.prnbankDs.prnbnk)
                End If
                Me.BankAcctsBindingSource.MoveNext()
            Next

            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.RefreshReport()
            ' Flg is 1 inside this block, so the file name passed is "F101_1".
            GetPDFFile(Me.ReportViewer1, command2, "F101_" & Class1.Flg)
        End If

    End Sub

    Private Sub Form101_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint

    End Sub
End Class
