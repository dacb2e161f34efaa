' Fills four tables from assesses_master.mdb under SelDeal.path through one shared connection,
' shows the report in print layout, and passes the viewer, that folder and "F101C_" plus
' Class1.Flg to GetPDFFile; closing the form closes the connection and ends the application.
Imports Microsoft.Reporting.WinForms

Public Class Form101PR
    Dim cn As New OleDb.OleDbConnection
    Dim command2 As String
    Dim Cl As New Class1
    Private Sub Form101PR_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        cn.Close()
        End
    End Sub

    Private Sub Form101PR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        command2 = SelDeal.path
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        ' Opened once before any fill; each adapter below is given this same open connection, so
        ' all four read the same database.
        cn.Open()

        Me.Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)


        Me.OwnerTableAdapter.Connection = cn
        Me.OwnerTableAdapter.Fill(Me.OwnerDs.Owner)


        Me.printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)


        Me.PartnersTableAdapter.Connection = cn
        Me.Text = "FORM 101C"
        Me.PartnersTableAdapter.Fill(Me.PartnerDs.Partners)
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
        GetPDFFile(Me.ReportViewer1, command2, "F101C_" & Class1.Flg)

    End Sub
End Class
