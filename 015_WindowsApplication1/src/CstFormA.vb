' Builds the CST registration Form A report on load: opens one OLE DB connection to
' assesses_master.mdb in the SelDeal.path folder, points five table adapters at it, fills their
' datasets, then shows the report viewer in print layout.
Imports System
Imports System.Drawing.Image
Imports System.Drawing.Printing
Imports System.IO
Imports System.Data.OleDb

Public Class CstFormA

    Private Sub CstFormA_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.path & "\assesses_master.mdb")
        con.Open()

        Me.Assesses_masterTableAdapter.Connection = con
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)

        Me.OwnerTableAdapter.Connection = con
        Me.OwnerTableAdapter.Fill(Me.OwnerDs.Owner)

        Me.PartnersTableAdapter.Connection = con
        ' Partners uses FillBy rather than Fill, so its rows come from that adapter's alternate
        ' query.
        Me.PartnersTableAdapter.FillBy(Me.PartnerDs.Partners)

        Me.printTableAdapter.Connection = con
        Me.printTableAdapter.Fill(Me.printDs.print)

        Me.CSTApplTableAdapter.Connection = con
        Me.CSTApplTableAdapter.Fill(Me.CSTApplDs.CSTAppl)

        Me.Text = "FORM A - CST REGISTATION"

        ' All datasets are filled before RefreshReport, so the report renders with loaded data.
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
        Me.ReportViewer1.BringToFront()
    End Sub
End Class
