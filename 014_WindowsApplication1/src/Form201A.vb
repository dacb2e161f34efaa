Imports System.Data.OleDb
Public Class Form201A
    ''' <summary>
    ''' One connection serves loading, the temporary-table work in InsData, and the cleanup in
    ''' FormClosing.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim command2, fdate As String
    Dim cl As New Class1
    ''' <summary>
    ''' Drops the temporary table built on load, so the next opening can create it again; the empty
    ''' Catch lets the form close even if the table was never created.
    ''' </summary>
    Private Sub Form201A_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            cmd.CommandText = "drop table Tmp201A"
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        cmd.Dispose()
        cn.Close()
    End Sub

    Private Sub Form201A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, any failing step (for example, the create statement when
        ' Tmp201A is left over from an earlier run) is skipped and loading continues.
        On Error Resume Next
        command2 = SelDeal.path
        cn.Close()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + command2 + "\assesses_master.mdb"
        cn.Open()
        printTableAdapter.Connection = cn
        printTableAdapter.Fill(Me.printDs.print)
        Assesses_masterTableAdapter.Connection = cn
        Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        salesTableAdapter.Connection = cn
        Dim month1, month2 As String
        ' FrDate values 21 to 24 each select a quarter, so 22 fills months 7 to 9 and 24 falls to
        ' Case Else for months 1 to 3; any other value goes to Fill as a single period.
        If Class1.FrDate >= 21 And Class1.FrDate <= 24 Then
            Select Case Class1.FrDate
                Case 21
                    month1 = 4
                    month2 = 6
                Case 22
                    month1 = 7
                    month2 = 9
                Case 23
                    month1 = 10
                    month2 = 12
                Case Else
                    month1 = 1
                    month2 = 3

            End Select
            salesTableAdapter.FillBy(Me.SalesDs.sales, month1, month2)
        Else
            salesTableAdapter.Fill(Me.SalesDs.sales, Class1.FrDate)
        End If
        sales_commTableAdapter.Connection = cn
        sales_commTableAdapter.Fill(Me.SaleCommDs.sales_comm)

        Tmp201BTableAdapter.Connection = cn
        Tmp201BTableAdapter.Fill(Me.Tmp201BDs.Tmp201B)
        ' This fresh command is the one FormClosing reuses to drop Tmp201A.
        cmd = New OleDbCommand
        cmd.Connection = cn
        ' The table must exist before InsData inserts into it and before FillBy reads it back for
        ' the report.
        cmd.CommandText = "create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GTot] double,[Fdate] text,[Tdate] text)"
        cmd.ExecuteNonQuery()

        Tmp201ATableAdapter.Connection = cn
        InsData()

        Tmp201ATableAdapter.FillBy(Me.Tmp201ADs.Tmp201A)

        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()


    End Sub
    ''' <summary>
    ''' Writes each sale with its matching sales_comm lines into Tmp201A. Only the first line of a
    ''' sale carries the serial, invoice, date, customer and receipt number, so a sale with three
    ''' goods lines gives three rows with those fields filled only on the first.
    ''' </summary>
    Sub InsData()
        Dim txdate, invno, goods, valgoods, tax, total, custname, rcno, sino As String
        Dim j, k, y As Integer
        y = 0
        j = 0
        ' Sets cl.Fdt and cl.TDt, which are stored on every inserted row.
        cl.monthly(Class1.FrDate)
        For i As Integer = 0 To salesBindingSource.Count - 1
            j = 0
            ' y counts every sale, including one with no matching lines, so serial numbers can
            ' have gaps.
            y = y + 1
            sino = y
            invno = Me.SalesDs.Tables(0).Rows(i).Item("invno")
            txdate = Me.SalesDs.Tables(0).Rows(i).Item("date")
            custname = Me.SalesDs.Tables(0).Rows(i).Item("name")
            rcno = Me.SalesDs.Tables(0).Rows(i).Item("rcno")
            For k = 0 To sales_commBindingSource.Count - 1
                ' Lines are matched by comparing the invno column of sales_comm with the saleid
                ' column of sales.
                If Me.SaleCommDs.Tables(0).Rows(k).Item("invno") = Me.SalesDs.Tables(0).Rows(i).Item("saleid") Then
                    If j > 0 Then
                        sino = ""
                        invno = ""
                        txdate = ""
                        custname = ""
                        rcno = ""
                    End If
                    goods = Me.SaleCommDs.Tables(0).Rows(k).Item("goods")
                    valgoods = Me.SaleCommDs.Tables(0).Rows(k).Item("valgoods")
                    tax = Me.SaleCommDs.Tables(0).Rows(k).Item("tax")
                    total = Me.SaleCommDs.Tables(0).Rows(k).Item("total")
                    Tmp201ATableAdapter.InsertQuery(sino, invno, custname, rcno, goods, valgoods, tax, total, txdate, Class1.FrDate, cl.Fdt, cl.TDt)
                    j = 1
                End If
            Next

        Next
        ' If there are no sales, one placeholder row is inserted, with the entered text in the
        ' customer-name position.
        If y = 0 Then
            Dim pr As Object
            pr = InputBox("NO DATA FOR THIS PARTICULAR PERIOD !" & vbCrLf & "Enter the Text you want to Print in form ..." & vbCrLf & "(maximum 76 character)", "MELVIZA", "AS PER ATTACHED SHEET")
            Tmp201ATableAdapter.InsertQuery(0, "", pr, "", "", 0, 0, 0, "", Class1.FrDate, cl.Fdt, cl.TDt)
        End If
    End Sub
End Class
