' Opens a Jet database in the selected deal's folder, stores user-entered remark text in two
' scratch tables, and shows and exports one of seven reports chosen by the shared Flg value. The
' Load handler opens the connection that every table adapter and the shared command use. It
' creates and empties Tmp201A and Tmp201B, inserts one row into each with the period dates held by
' cl, and fills their datasets before a viewer is refreshed. FormClosing drops both tables and
' closes the same connection, so the tables exist only while the form is open.
Imports System
Imports WindowsApplication1.Class1
Imports System.Data.OleDb
Public Class New201ABC
    ''' <summary>
    ''' cn and cmd are shared by both handlers. Load opens cn and replaces cmd with a command bound
    ''' to it, and FormClosing reuses both to drop the scratch tables.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    ''' <summary>
    ''' command2 holds the deal folder path from SelDeal.path. fdate holds the value cl.monthly
    ''' returns, which is used only for the general1 fill.
    ''' </summary>
    Dim command2, fdate As String
    Dim cl As New Class1


    Private Sub New201ABC_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Both drops share one Try, so if the first drop fails the second is skipped. The
        ' exception is discarded, so cmd is still disposed and cn closed.
        Try
            cmd.CommandText = "drop table Tmp201A"
            cmd.ExecuteNonQuery()

            cmd.CommandText = "drop table Tmp201B"
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        cmd.Dispose()
        cn.Close()
    End Sub

    Private Sub New201ABC_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, a failing statement is skipped. This lets the create table
        ' steps pass when the tables already exist, and the Delete statements then empty them.
        On Error Resume Next
        command2 = SelDeal.path
        cn.Close()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()
        Me.printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        Me.Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        ' Only Flg 23 fills general1, filtered by the value cl.monthly gives for FrDate.
        If Flg = 23 Then
            fdate = cl.monthly(FrDate)
            Me.general1TableAdapter.Connection = cn
            Me.general1TableAdapter.FillBy(Me.Ret201Ds.general1, fdate)
        End If
        cmd = New OleDbCommand
        cmd.Connection = cn
        cmd.CommandText = "create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "create table Tmp201B([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "Delete * from Tmp201A"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "Delete * from Tmp201B"
        cmd.ExecuteNonQuery()
        ' Called again before the inserts, which read cl.Fdt and cl.TDt afterwards.
        cl.monthly(FrDate)
        Dim txt As String = ""
        ' Flg 23 gets no prompt and leaves txt empty. Flg 25 and 69 get appendix texts. Every
        ' other value, including 21, 22, 24 and 68, gets one prompt.
        If Flg <> 23 And Flg <> 25 And Flg <> 69 Then
            txt = InputBox("NO DATA FOR THIS PARTICULAR PERIOD !" & vbCrLf & "Enter the Text you want to Print in Form ..." & vbCrLf & "(maximum 76 character)", "MELVIZA", "AS PER ATTACHED SHEET")
            Me.Tmp201ATableAdapter.Connection = cn
            Me.Tmp201ATableAdapter.InsertQuery(0, "", txt, "", "", 0, 0, 0, "", FrDate, cl.Fdt, cl.TDt, 0)
        ElseIf Flg = 25 Or Flg = 69 Then
            Dim txt1, txt2 As String
            txt1 = ""
            txt2 = ""
            ' Answering No puts one text in all three slots. Yes asks for each form in turn, and
            ' txt, txt1 and txt2 go into the same row.
            If MsgBox("Would you like to Write separate Text for each Forms in Appendix ?" & vbCrLf & "Press No for common text for all", MsgBoxStyle.YesNo) = MsgBoxResult.No Then
                txt = InputBox("Enter the Text you want to Print in Appendix" & vbCrLf & "(maximum 76 character)", "MELVIZA", "NIL")
                txt1 = txt
                txt2 = txt
            Else
                txt = InputBox("Enter the Text you want to Print for Form C Appendix" & vbCrLf & "(maximum 76 character)", "MELVIZA", "AS PER ATTACHED SHEET")
                txt1 = InputBox("Enter the Text you want to Print for Form H Appendix" & vbCrLf & "(maximum 76 character)", "MELVIZA", "AS PER ATTACHED SHEET")
                txt2 = InputBox("Enter the Text you want to Print for Form F Appendix" & vbCrLf & "(maximum 76 character)", "MELVIZA", "AS PER ATTACHED SHEET")
            End If
            Me.Tmp201ATableAdapter.Connection = cn
            Me.Tmp201ATableAdapter.InsertQuery(0, "", txt, txt1, txt2, 0, 0, 0, "", FrDate, cl.Fdt, cl.TDt, 0)
        End If
        ' For Flg 22, the quarter of FrDate picks a new argument for cl.monthly before the Tmp201B
        ' insert, so Tmp201B can carry different dates from Tmp201A. For example, FrDate 5 falls
        ' in 4 To 6 and calls cl.monthly(21). A FrDate outside 1 to 12 makes no call.
        If Flg = 22 Then
            Select Case FrDate
                Case 1 To 3
                    cl.monthly(24)
                Case 4 To 6
                    cl.monthly(21)
                Case 7 To 9
                    cl.monthly(22)
                Case 10 To 12
                    cl.monthly(23)
            End Select
        End If
        Me.Tmp201BTableAdapter.Connection = cn
        ' Tmp201B always gets one row carrying txt from whichever prompt branch ran.
        Me.Tmp201BTableAdapter.InsertQuery1(0, "", txt, "", "", 0, 0, 0, "", FrDate, cl.Fdt, cl.TDt, 0)
        ' The fills come after the inserts, so the datasets the reports read contain the new rows.
        Me.Tmp201ATableAdapter.Fill(Me.Tmp201ADs.Tmp201A)
        Me.Tmp201BTableAdapter.Fill(Me.Tmp201BDs.Tmp201B)
        ' Each Flg shows one viewer. It is refreshed, switched to print layout, refreshed again,
        ' brought to the front and passed to GetPDFFile with command2 and a name made of a prefix
        ' plus Flg; for example, Flg 21 gives FS201AB_21. Any other Flg shows no report.
        If Flg = 21 Then
            Me.ReportViewer1.Visible = True
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer1.RefreshReport()
            Me.ReportViewer1.BringToFront()
            GetPDFFile(Me.ReportViewer1, command2, "FS201AB_" & Flg)
        ElseIf Flg = 22 Then
            Me.ReportViewer2.Visible = True
            Me.ReportViewer2.RefreshReport()
            Me.ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer2.RefreshReport()
            Me.ReportViewer2.BringToFront()
            GetPDFFile(Me.ReportViewer2, command2, "FS201ABC_" & Flg)
        ElseIf Flg = 23 Then
            Me.ReportViewer3.Visible = True
            Me.ReportViewer3.RefreshReport()
            Me.ReportViewer3.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer3.RefreshReport()
            Me.ReportViewer3.BringToFront()
            GetPDFFile(Me.ReportViewer3, command2, "FDELC201_" & Flg)
        ElseIf Flg = 24 Then
            Me.ReportViewer4.Visible = True
            Me.ReportViewer4.RefreshReport()
            Me.ReportViewer4.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer4.RefreshReport()
            Me.ReportViewer4.BringToFront()
            GetPDFFile(Me.ReportViewer4, command2, "FS202AB_" & Flg)
        ElseIf Flg = 25 Then
            Me.ReportViewer5.Visible = True
            Me.ReportViewer5.RefreshReport()
            Me.ReportViewer5.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer5.RefreshReport()
            Me.ReportViewer5.BringToFront()
            GetPDFFile(Me.ReportViewer5, command2, "SCSTAPPENDIX_" & Flg)
        ElseIf Flg = 68 Then
            Me.ReportViewer6.Visible = True
            Me.ReportViewer6.RefreshReport()
            Me.ReportViewer6.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer6.RefreshReport()
            Me.ReportViewer6.BringToFront()
            GetPDFFile(Me.ReportViewer6, command2, "SA4201ABC_" & Flg)
        ElseIf Flg = 69 Then
            Me.ReportViewer7.Visible = True
            Me.ReportViewer7.RefreshReport()
            Me.ReportViewer7.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            Me.ReportViewer7.RefreshReport()
            Me.ReportViewer7.BringToFront()
            GetPDFFile(Me.ReportViewer7, command2, "SA4CSTAPX_" & Flg)
        End If
        ' Passes the part of the deal path before \DATA, found with a case-insensitive search
        ' through ToUpper.
        SelDeal.rsize.ChangeScreen(Me, SelDeal.path.Substring(0, SelDeal.path.ToUpper.IndexOf("\DATA")))
    End Sub
End Class
