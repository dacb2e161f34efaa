' Builds a period summary report from an Access database located under SelDeal.path. Load opens
' one shared connection, fills the adapters and creates a scratch table Tmp201A. It then writes a
' single row into that table: a text line describing the VAT and/or CST challan payments for the
' period start date. Finally it shows one of three report viewers, chosen by Class1.Flg.
' FormClosing drops Tmp201A and closes the connection, so the scratch table exists only while the
' form is open.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms
Public Class FrmUndrTkng
    ''' <summary>
    ''' cmd and cn are shared by Load and FormClosing; cn stays open between them so the closing
    ''' handler can drop the scratch table.
    ''' </summary>
    Dim cmd As New OleDbCommand
    Dim cn As New OleDbConnection

    ''' <summary>
    ''' Any failure here, such as cn never having opened, is swallowed by the empty Catch, so the
    ''' form still closes.
    ''' </summary>
    Private Sub FrmUndrTkng_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        Try
            cmd = New OleDbCommand("Drop Table Tmp201A", cn)
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch
        End Try
    End Sub

    Private Sub FrmUndrTkng_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Every failing statement is skipped silently; for example, if Tmp201A survived an earlier
        ' run, CREATE TABLE fails and the DELETE below empties the leftover table instead.
        On Error Resume Next
        cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.path & "\assesses_master.mdb")
        cn.Open()
        Dim FrDate As New Class1
        ' Fdt and TDt are cleared before monthly runs; the challan queries and the period heading
        ' read them afterwards.
        FrDate.Fdt = ""
        FrDate.TDt = ""
        FrDate.monthly(Class1.FrDate)

        Me.Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        Me.printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        cmd = New OleDbCommand("create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", cn)
        cmd.ExecuteNonQuery()
        ' Leaves the table empty, so it ends up holding only the one row inserted below.
        cmd = New OleDbCommand("Delete * from Tmp201A", cn)
        cmd.ExecuteNonQuery()

        Dim rstr As String
        Dim TQvchlno As String
        rstr = ""
        ' A did of 1 selects VAT, 2 selects CST, and 3 selects both.
        If Val(SelDeal.did) = 1 Or Val(SelDeal.did) = 3 Then
            Dim TQc As Double
            TQc = Val(FrDate.GetValue(cn, "Select Count(*) from Challan where fromdate = '" & FrDate.Fdt & "'", True))
            ' With several challans, only a total and a count are shown, e.g. "Total Amount Paid :
            ' 500 (Total 3 Challans)". A count of 0 or 1 falls through to the detail lookup in
            ' Part6.
            If TQc > 1 Then
                rstr = rstr & "Total Amount Paid : " & FrDate.GetValue(cn, "Select val24 from Part6 where fromdat = '" & FrDate.Fdt & "'", True) & " (Total " & TQc & " Challans)"
            Else
                cmd = New OleDbCommand("Select * from Part6 where Fromdat = ?", cn)
                cmd.Parameters.AddWithValue("@Fromdat", FrDate.Fdt)
                Dim dr As OleDbDataReader = cmd.ExecuteReader()
                dr.Read()
                ' Read may find nothing, so HasRows guards the field access; each label is added
                ' only when its field has a value.
                If dr.HasRows = True Then
                    rstr += IIf(dr.Item("challan").ToString() <> "", "Challan Sr.No. : ", "") & dr.Item("challan").ToString()
                    rstr += IIf(Val(dr.Item("val24").ToString()) > 0, ", Amount : " & dr.Item("val24").ToString(), "")
                    rstr += IIf(dr.Item("dateofpay").ToString() <> "", ", Date : ", "") & dr.Item("dateofpay").ToString()
                    rstr += IIf(dr.Item("bnkamt").ToString() <> "", ", Bank : ", "") & dr.Item("bnkamt").ToString()
                End If
                cmd.Dispose()
                dr.Close()
            End If
        End If
        TQvchlno = ""
        If Val(SelDeal.did) = 2 Or Val(SelDeal.did) = 3 Then
            Dim TQc As Double
            TQc = Val(FrDate.GetValue(cn, "Select Count(*) from CSTChallan where fromdate = '" & FrDate.Fdt & "'", True))
            ' Unlike the VAT case, the total here is a SUM over CSTChallan, and details are read
            ' only when exactly one challan matches; a count of zero leaves TQvchlno empty.
            If TQc > 1 Then
                TQvchlno = TQvchlno & "Total Amount Paid : " & FrDate.GetValue(cn, "Select Sum(CHLAMT) from CSTChallan where fromdate = '" & FrDate.Fdt & "'", True) & " (Total " & TQc & " Challans)"
            ElseIf TQc = 1 Then
                cmd = New OleDbCommand("Select * from CSTChallan where Fromdate = ?", cn)
                cmd.Parameters.AddWithValue("@Fromdate", FrDate.Fdt)
                Dim dr As OleDbDataReader = cmd.ExecuteReader()
                dr.Read()
                If dr.HasRows = True Then
                    TQvchlno += IIf(dr.Item("CHLNO").ToString() <> "", "Challan Sr.No. : ", "") & dr.Item("CHLNO").ToString()
                    TQvchlno += IIf(Val(dr.Item("CHLAMT").ToString()) > 0, ", Amount : " & dr.Item("CHLAMT").ToString(), "")
                    ' The date label is added only when the stored date has a nonzero year; the
                    ' date is formatted as dd/MM/yyyy.
                    TQvchlno += IIf(Year(dr.Item("CHLDATE")) <> 0, ", Date : ", "") & Format(dr.Item("CHLDATE"), "dd/MM/yyyy")
                    TQvchlno += IIf(dr.Item("BNKNAME").ToString() <> "", ", Bank : ", "") & dr.Item("BNKNAME").ToString()
                End If
                cmd.Dispose()
                dr.Close()
            End If
        End If

        Dim trow As String
        trow = ""
        If Val(SelDeal.did) = 1 Or Val(SelDeal.did) = 3 Then
            If rstr.Trim <> "" Then
                trow += "VAT Challan > " + rstr
            End If
        End If
        If Val(SelDeal.did) = 2 Or Val(SelDeal.did) = 3 Then
            If TQvchlno.Trim <> "" Then
                ' When both sections are present, a line break puts the CST text on its own line
                ' beneath the VAT text.
                If Val(SelDeal.did) = 3 Then
                    trow += vbCrLf
                End If
                trow += "CST Challan > " + TQvchlno
            End If
        End If

        Me.Tmp201ATableAdapter.Connection = cn
        ' The combined challan text goes in as the third argument; every other column receives an
        ' empty string or zero.
        Me.Tmp201ATableAdapter.InsertQuery("", "", trow, "", "", 0, 0, 0, "", 0, "", "", 0)
        Me.Tmp201ATableAdapter.Fill(Me.Tmp201ADs.Tmp201A)

        Dim tstr As String
        tstr = ""
        ' The heading reads "Fdt to TDt" only when both dates are non-blank; otherwise it stays
        ' empty.
        If FrDate.Fdt.Trim <> "" And FrDate.TDt.Trim <> "" Then
            tstr = FrDate.Fdt & " to " & FrDate.TDt
        End If
        ' The heading overwrites the name column of the first print row, except when Flg is 83.
        If Class1.Flg <> 83 Then
            Me.printDs.Tables(0).Rows(0)("name") = tstr
        End If
        Me.ReportViewer1.Visible = False
        Me.ReportViewer1.Visible = False
        Me.ReportViewer1.Visible = False
        ' Each branch shows its viewer, refreshes it, switches to print layout and refreshes
        ' again; any other Flg leaves ReportViewer1 hidden.
        If Class1.Flg = 67 Then
            Me.ReportViewer1.Visible = True
            Me.ReportViewer1.BringToFront()
            ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
        ElseIf Class1.Flg = 70 Then
            Me.ReportViewer2.Visible = True
            Me.ReportViewer2.BringToFront()
            ReportViewer2.RefreshReport()
            ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer2.RefreshReport()
        ElseIf Class1.Flg = 83 Then
            Me.ReportViewer3.Visible = True
            Me.ReportViewer3.BringToFront()
            ReportViewer3.RefreshReport()
            ReportViewer3.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer3.RefreshReport()
            ' The file name is built from the flag, giving "PAUNDER_83".
            Module1.GetPDFFile(ReportViewer3, SelDeal.path, "PAUNDER_" & Class1.Flg)
        End If
    End Sub
End Class
