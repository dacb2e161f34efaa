Imports System.Data.OleDb
Public Class Form101BR
    Dim cn As New OleDbConnection
    Dim command2 As String
    Dim cl As New Class1
    Private Sub Form101A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        command2 = (SelDeal.path)
        ' For a path of C:\Data this resolves to C:\Data\assesses_master.mdb.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\" & "assesses_master.mdb"
        cn.Open()
        Assesses_masterTableAdapter.Connection = cn
        Assesses_masterTableAdapter.Fill(Assesses_masterDataSet.Assesses_master)
        BranchesTableAdapter.Connection = cn
        If Class1.Flg = 5 Then
            Me.Text = "FORM 101A"
            BranchesTableAdapter.Fill(BranchDs.Branches)
            ReportViewer1.BringToFront()
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            ReportViewer1.BringToFront()
            GetPDFFile(ReportViewer1, command2, "F101A_" & Class1.Flg)
        Else
            Me.Text = "FORM 101B"
            BranchesTableAdapter.FillBy(BranchDs.Branches)
            ReportViewer2.BringToFront()
            ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer2.RefreshReport()
            ReportViewer2.BringToFront()
            GetPDFFile(ReportViewer2, command2, "F101B_" & Class1.Flg)

        End If
    End Sub
End Class
