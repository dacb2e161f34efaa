' Opens the assessee's Jet database, creates the scratch table Tmp201B and prints Form 111 from
' purchase rows in a chosen date period. Load opens the shared connection cn, fills the print and
' assessee datasets, creates Tmp201B and sets default dates. Print (button or F5) runs InsData to
' copy the period's purchases into Tmp201B, then refills the dataset bound to ReportViewer1. The
' shared connection cn and command cmd must come from Load before printing. Closing drops Tmp201B
' and closes cn.
Imports System.Data.OleDb
Public Class NForm111
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim command2 As String
    Dim fdate As String
    Dim cl As New Class1
    Private Sub NForm111_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Drop errors are swallowed, for example when the table was never created.
            cmd.CommandText = "drop table Tmp201b"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        cmd.Dispose()
        cn.Close()
    End Sub
    Private Sub NForm111_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failing step, such as an existing Tmp201B or an empty assessee table, is skipped and
        ' loading continues.
        On Error Resume Next
        command2 = SelDeal.path
        cn.Close()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()
        Me.printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        Me.Assesses_masterTableAdapter.Connection = cn
        Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        ' Title and tindate both read the first assessee row.
        Me.Text = "Form 111 (" & Me.Assesses_masterDataSet.Tables(0).Rows(0).Item("bname") & ")"
        cmd = New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "create table Tmp201B([SrNo] Text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)"
        cmd.ExecuteNonQuery()
        Tmp201BTableAdapter.Connection = cn
        ' Period starts on 1 April of SelDeal.Yr.
        TxtFDate.Text = "01/04" & SelDeal.Yr
        Dim dd As String
        dd = Me.Assesses_masterDataSet.Tables(0).Rows(0).Item("tindate").ToString.Trim
        ' tindate is used only if it is not the blank mask and its year part (from index 6) is
        ' 2008 or later, e.g. "15/06/2010" gives 2010. Otherwise the end is 31 March of the next
        ' year, e.g. Yr 2023 gives 31/03 with 2024.
        If dd <> "  /  /" And Val(dd.Substring(6)) >= 2008 Then
            TxtTDate.Text = Me.Assesses_masterDataSet.Tables(0).Rows(0).Item("tindate").ToString.Trim
        Else
            TxtTDate.Text = "31/03" & Val(SelDeal.Yr) + 1
        End If
        PnlFrm111.Visible = True
        PnlFrm111.BringToFront()
        TxtFDate.Focus()
        SelDeal.rsize.ChangeScreen(Me, SelDeal.path.Substring(0, SelDeal.path.ToUpper.IndexOf("\DATA")))
    End Sub
    Sub InsData()
        Dim i As Integer
        Dim dd As String
        Try
            ' The default query bounds both dates through cl.retmdy. The branches below replace it
            ' when one or both fields are still the blank mask "  /  /", dropping that bound.
            Dim str() As String = {"select * from purchase where ddate >= #", cl.retmdy(TxtFDate.Text), "# and ddate <= #", cl.retmdy(TxtTDate.Text), "# order by ddate,invno"}
            Dim cmd1 As New OleDbCommand(String.Concat(str), cn)
            If TxtFDate.Text = "  /  /" And TxtTDate.Text = "  /  /" Then
                cmd1 = New OleDbCommand("select * from purchase", cn)
            ElseIf TxtFDate.Text <> "  /  /" And TxtTDate.Text = "  /  /" Then
                cmd1 = New OleDbCommand("select * from purchase where ddate >= #" & cl.retmdy(TxtFDate.Text) & "#", cn)
            ElseIf TxtFDate.Text = "  /  /" And TxtTDate.Text <> "  /  /" Then
                cmd1 = New OleDbCommand("select * from purchase where ddate <= #" & cl.retmdy(TxtTDate.Text) & "#", cn)
            End If
            Dim read As OleDbDataReader = cmd1.ExecuteReader()
            Dim srno As String, invno As String, invdt As String, custnm As String, rtno As String, gbill As String, gtax As String, gtot As String, gaddtx As String
            ' i becomes each row's serial number and stays 0 if the query fails or returns
            ' nothing.
            i = 0
            Dim ss As Integer = 0
            ' cl.monthly runs once before the loop, and Class1.FrDate is passed into every
            ' inserted row.
            cl.monthly(Class1.FrDate)
            While read.Read()
                ' A failing row, e.g. AddTx not convertible by CDec, is skipped after i was
                ' already incremented, so serial numbers can skip that value.
                Try
                    ss = 0
                    i = i + 1
                    srno = CStr(i)
                    invno = read("invno").ToString()
                    invdt = read("date").ToString()
                    custnm = read("name").ToString()
                    rtno = read("rcno").ToString()
                    gbill = read("gbill").ToString()
                    gtax = read("gtax").ToString()
                    gaddtx = read("AddTx").ToString()
                    gtot = read("gtotal").ToString()
                    Tmp201BTableAdapter.InsertQuery1(srno, invno, custnm, rtno, " ", gbill, gtax, gtot, invdt, Class1.FrDate, TxtFDate.Text, TxtTDate.Text, CDec(gaddtx))
                    ss = 1
                Catch
                End Try
            End While
        Catch
        End Try
        ' With no rows, the user's text is stored as a single placeholder row so the report still
        ' has data.
        If i = 0 Then
            dd = InputBox("NO DATA FOR THIS PARTICULAR PERIOD !" & vbCrLf & "Enter the Text you want to Print in form ..." & vbCrLf & "(maximum 76 character)", "MELVIZA", "AS PER ATTACHED SHEET")
            Tmp201BTableAdapter.InsertQuery1(0, "", dd, "", "", 0, 0, 0, "", Class1.FrDate, TxtFDate.Text, TxtTDate.Text, 0)
        End If
    End Sub
    Private Sub BtnPrnt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrnt.Click
        ' InsData only inserts; Tmp201B is not emptied before this refill.
        Call InsData()
        Me.Tmp201BTableAdapter.Fill(Me.Tmp201BDs.Tmp201B)
        ' Hiding, showing and refreshing around SetDisplayMode reloads the report in print layout.
        ReportViewer1.Visible = False
        ReportViewer1.Visible = True
        ReportViewer1.BringToFront()
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
        Me.WindowState = FormWindowState.Maximized
        PnlFrm111.Visible = False
    End Sub
    Private Sub TxtFDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles BtnPrnt.KeyDown, TxtTDate.KeyDown, TxtFDate.KeyDown
        Select Case e.KeyCode
            ' Enter/Down move focus forward, Up backward. Escape/F10 close the form, which runs
            ' the FormClosing cleanup.
            Case Keys.Return, Keys.Down : e.Handled = True : SendKeys.Send("{Tab}")
            Case Keys.Up : e.Handled = True : SendKeys.Send("+{Tab}")
            Case Keys.F5 : BtnPrnt_Click(sender, e)
            Case Keys.Escape, Keys.F10 : e.Handled = True : Me.Close()
        End Select
    End Sub
End Class
