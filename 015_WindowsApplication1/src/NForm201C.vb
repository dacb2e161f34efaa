Imports System.Data.OleDb
Public Class NForm201C
    ''' <summary>
    ''' One connection serves every table adapter and command on the form. It is reopened in Load,
    ''' and FormClosing drops the scratch table and closes it.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim command2 As String
    Dim fdate As String
    Dim cl As New Class1()
    Private Sub NewReport201C_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            ' Any error from the drop is ignored, so the connection is still closed even when
            ' Tmp201A does not exist.
            cmd.CommandText = "drop table Tmp201A"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        cmd.Dispose()
        cn.Close()
    End Sub

    Private Sub NewReport201C_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cn.Close()
        ' The Jet database file is found under the folder held in SelDeal.path.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.path & "\assesses_master.mdb"
        cn.Open()
        Me.printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        Me.Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        Dim FrDt As String
        Dim TDt As String
        If Class1.FrDate >= 21 And Class1.FrDate <= 24 Then
            Select Case Class1.FrDate
                Case 21
                    FrDt = 4
                    TDt = 6
                Case 22
                    FrDt = 7
                    TDt = 9
                Case 23
                    FrDt = 10
                    TDt = 12
                Case 24
                    FrDt = 1
                    TDt = 3
            End Select
        End If
        cmd = New OleDbCommand

        cmd.Connection = cn
        Try
            ' Tmp201A is a scratch table for the report. When the create fails, as it does when
            ' the table remains from an earlier run, its rows are deleted instead, so each load
            ' starts from an empty table.
            cmd = New OleDbCommand("Create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", cn)
            cmd.ExecuteNonQuery()
        Catch ex As Exception
            cmd = New OleDbCommand("Delete * from Tmp201A", cn)
            cmd.ExecuteNonQuery()
        End Try

        ' Branches must be filled before InsData runs, because InsData looks up branch names and
        ' addresses through BranchesBindingSource.
        Me.BranchesTableAdapter.Connection = cn
        Me.BranchesTableAdapter.FillBy(Me.BranchDs.Branches)
        Me.Tmp201ATableAdapter.Connection = cn
        InsData()
        ' The scratch table is read only after InsData has written into it, so the report sees the
        ' new rows.
        Me.Tmp201ATableAdapter.Fill(Me.Tmp201ADs.Tmp201A)



        cl.SetReportViewerPrntFlg(Me, Nothing)
        ReportViewer1.BringToFront()
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub

    Public Sub InsData()
        Dim da As OleDbDataReader
        Dim sn As Integer = 0
        Dim sno As Integer = 0
        ' This call comes before the query because the query filters on cl.Fdt.
        cl.monthly(Class1.FrDate)
        ' Ordering by Branchid keeps each branch's rows together, and the numbering below depends
        ' on that order.
        Dim cmd As New OleDbCommand("Select * from Godown where fromdate = ? order by Branchid", cn)
        cmd.Parameters.AddWithValue("?", cl.Fdt)
        da = cmd.ExecuteReader
        ' Because old starts at -1, the first row always opens a group. For branch ids 5, 5, 8 the
        ' values of (sn, firm) are (1,1), (2,1), then (1,2).
        Dim old As Integer = -1
        Dim inv As Integer = -1
        Dim firm As Integer = 0

        While da.Read
            Try

                inv = Val(da("branchid").ToString)
                If Not old = inv Then
                    old = inv
                    sn = 0
                    firm += 1
                End If
                sn += 1

                ' Find returns -1 for an unknown branch, and sr then stays empty.
                Dim cou As Integer = BranchesBindingSource.Find("branchid", Val(da("branchid").ToString))
                Dim sr As String = ""
                If Not cou = -1 Then
                    sr = BranchDs.Tables(0).Rows(cou).Item("BranchName").ToString
                    ' The address goes on a new line, and only when it is not blank.
                    If Not BranchDs.Tables(0).Rows(cou).Item("Add").ToString.Trim = "" Then
                        sr = sr & vbNewLine & BranchDs.Tables(0).Rows(cou).Item("Add").ToString
                    End If

                End If

                ' sn has already been incremented, so a row whose insert throws is silently
                ' skipped but still uses up a serial number.
                Me.Tmp201ATableAdapter.InsertQuery(sn.ToString, da("branchid").ToString, sr, Val(da("apprxval").ToString), da("name").ToString, Val(da("opnbal").ToString), Val(da("intax").ToString), Val(da("outtax").ToString), firm, Class1.FrDate, da("fromdate").ToString, da("todate").ToString, CType(da("clsbal").ToString, Decimal))
            Catch ex As Exception

            End Try
        End While

        ' sn is incremented for every row read, so it is zero only when the query returned no
        ' rows.
        If sn = 0 Then
            Dim printText = InputBox("NO DATA FOR THIS PARTICULAR PERIOD !" & vbNewLine & "Enter the Text you want to Print in form ..." & vbNewLine & "(maximum 76 character)", "MELVIZA", "AS PER ATTACHED SHEET")

            ' A single placeholder row holds the user's text and the period from cl.Fdt and
            ' cl.TDt, so the report still prints.
            Me.Tmp201ATableAdapter.InsertQuery(0, "", "", "", printText, 0, 0, 0, "", Class1.FrDate, cl.Fdt, cl.TDt, 0)
        End If
    End Sub
End Class
