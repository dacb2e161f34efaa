''' <summary>
''' Builds a report for a chosen month or quarter. On load it opens the Access database in the
''' folder given by SelDeal.path and creates a scratch table Tmp201B. InsData then fills that table
''' from purchase and purchase_comm, and the table is bound to the report viewer. InsData must run
''' after the table is created and the adapter gets the connection, and before the adapter fill.
''' Closing the form drops the table and closes the shared connection.
''' </summary>
Public Class Form201B
    Dim cn As New OleDb.OleDbConnection
    Dim cmd As New OleDb.OleDbCommand

    Dim comcmd As New OleDb.OleDbCommand
    Dim purcmd As New OleDb.OleDbCommand

    Dim purds As New DataSet
    Dim comds As New DataSet
    Dim purda As New OleDb.OleDbDataAdapter
    Dim comda As New OleDb.OleDbDataAdapter
    Dim purbi As New BindingSource
    Dim combi As New BindingSource

    Dim command2 As String
    Dim fdate As String
    Dim cl As New Class1
    Private Sub Form201B_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Try
            ' Errors are swallowed so that closing still finishes when the table was never
            ' created.
            cmd.CommandText = "drop table Tmp201b"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        cmd.Dispose()
        cn.Close()
    End Sub
    Private Sub Form201B_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' With On Error Resume Next, a failed step is skipped and loading continues; if Tmp201B
        ' already exists, its create fails and new rows are appended to the old ones.
        On Error Resume Next

        command2 = SelDeal.path
        cn.Close()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()

        Me.printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        Me.Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        cmd = New OleDb.OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "create table Tmp201B([SrNo] Text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GTot] double,[Fdate] text,[Tdate] text)"
        cmd.ExecuteNonQuery()
        Me.Tmp201BTableAdapter.Connection = cn
        InsData()
        Me.Tmp201BTableAdapter.Fill(Me.Tmp201BDs.Tmp201B)
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
    End Sub
    Sub InsData()
        Dim sdate, edate As String


        Dim invno, invdate, name, rcno, goods, valgoods, tax, total As String
        Dim sno, cnt As Integer
        Dim sno1 As String

        Dim rw1, rw2 As Integer
        purcmd = New OleDb.OleDbCommand
        purda = New OleDb.OleDbDataAdapter
        purds = New DataSet
        purbi = New BindingSource


        purcmd = New OleDb.OleDbCommand
        purcmd.Connection = cn
        ' FrDate values 21 to 24 select quarters: 21 gives months 4 to 6, 22 gives 7 to 9, 23
        ' gives 10 to 12 and 24 gives 1 to 3. Any other value is matched as a single month.
        If Class1.FrDate >= 21 And Class1.FrDate <= 24 Then
            Select Case Class1.FrDate - 21
                Case 0
                    sdate = 4
                    edate = 6
                Case 1
                    sdate = 7
                    edate = 9
                Case 2
                    sdate = 10
                    edate = 12
                Case 3
                    sdate = 1
                    edate = 3
            End Select
            ' Rows come ordered by DDATE then INVNO, and that order sets the serial numbers
            ' assigned in the loop below.
            purcmd.CommandText = "select * from purchase where [month]>= '" & sdate & "' and [month]<= '" & edate & "' ORDER BY DDATE,INVNO"

        Else
            purcmd.CommandText = "select * from purchase where [month]= '" & Class1.FrDate & "' ORDER BY DDATE,INVNO"

        End If
        purcmd.ExecuteNonQuery()
        purda.SelectCommand = purcmd
        purda.Fill(purds, "purchase")
        purbi.DataSource = purds
        purbi.DataMember = "purchase"


        comcmd = New OleDb.OleDbCommand
        comda = New OleDb.OleDbDataAdapter
        comds = New DataSet
        combi = New BindingSource
        comcmd = New OleDb.OleDbCommand
        comcmd.Connection = cn

        comcmd.CommandText = "select * from purchase_comm"
        comcmd.ExecuteNonQuery()
        comda.SelectCommand = comcmd
        comda.Fill(comds, "purchase_comm")
        combi.DataSource = comds
        combi.DataMember = "purchase_comm"


        sno = 0
        cnt = 0

        ' cl.Fdt and cl.TDt are read after this call and stored in every inserted row.
        cl.monthly(Class1.FrDate)
        For rw1 = 0 To purbi.Count - 1
            ' cnt marks whether the current purchase has already written a line, while sno counts
            ' purchases rather than lines.
            cnt = 0
            sno = sno + 1
            sno1 = sno
            invno = purds.Tables(0).Rows(rw1).Item("invno")
            invdate = purds.Tables(0).Rows(rw1).Item("date")
            name = purds.Tables(0).Rows(rw1).Item("name")
            rcno = purds.Tables(0).Rows(rw1).Item("rcno")

            For rw2 = 0 To combi.Count - 1
                ' Detail lines match when the purchase_comm invno equals the purchase saleid. A
                ' purchase with no match still uses up a serial number but writes no row.
                If comds.Tables(0).Rows(rw2).Item("invno") = purds.Tables(0).Rows(rw1).Item("saleid") Then
                    ' Only the first detail line of a purchase carries the serial number, invoice
                    ' number, date, name and rcno; later lines blank them. For example, a purchase
                    ' with three goods yields one full line and two goods-only lines.
                    If cnt > 0 Then
                        sno1 = ""
                        invno = ""
                        invdate = ""
                        name = ""
                        rcno = ""
                    End If
                    goods = comds.Tables(0).Rows(rw2).Item("goods")
                    valgoods = comds.Tables(0).Rows(rw2).Item("valgoods")
                    tax = comds.Tables(0).Rows(rw2).Item("tax")
                    total = comds.Tables(0).Rows(rw2).Item("total")

                    ' Arguments follow the adapter's InsertQuery order, not the table's column
                    ' order, so invdate comes after total.
                    Me.Tmp201BTableAdapter.InsertQuery(sno1, invno, name, rcno, goods, valgoods, tax, total, invdate, Class1.FrDate, cl.Fdt, cl.TDt)

                    cnt = 1

                End If
            Next
        Next

        ' sno is zero only when the purchase query returned no rows. A single placeholder row then
        ' carries the user's text in the name position, with zero amounts.
        If sno = 0 Then
            Dim txt As String = InputBox("NO DATA FOR THIS PARTICULAR PERIOD !" & vbCrLf & "Enter the Text you want to Print in form ..." & vbCrLf & "(maximum 76 character)", "MELVIZA", "AS PER ATTACHED SHEET")
            Me.Tmp201BTableAdapter.InsertQuery(0, "", txt, "", "", 0.0, 0.0, 0.0, "", Class1.FrDate, cl.Fdt, cl.TDt)
        End If

    End Sub
End Class
