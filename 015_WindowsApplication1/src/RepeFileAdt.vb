' Opens the Assesses.mdb database in a folder built from SelDeal.mpath and SelDeal.Yr, and fills
' the eFileTable dataset through the table adapter. Class1.Flg then picks which of four report
' viewers to show, refresh in print layout and bring to the front.
Imports System.Data.OleDb
Imports Microsoft.Reporting.WinForms

Public Class RepeFileAdt
    Dim Cn As New OleDbConnection

    Private Sub RepeFileAdt_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.mpath & "\" & SelDeal.Yr & "\Assesses.mdb")
        Cn.Open()
        ' Pointing the adapter at Cn makes Fill read from the year-specific file built above, not
        ' from the connection the adapter was set up with.
        eFileTableTableAdapter.Connection = Cn
        Me.eFileTableTableAdapter.Fill(Me.eFileTableDs.eFileTable)
        ' Any Flg other than 45, 46, 47 or 91 changes no viewer's visibility and refreshes no
        ' report.
        If Class1.Flg = 45 Then
            ReportViewer2.Visible = False
            ReportViewer3.Visible = False
            ReportViewer1.Visible = True
            ReportViewer1.RefreshReport()
            ReportViewer1.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            ReportViewer1.BringToFront()
        ElseIf Class1.Flg = 46 Then
            ReportViewer1.Visible = False
            ReportViewer3.Visible = False
            ReportViewer2.Visible = True
            ReportViewer2.RefreshReport()
            ReportViewer2.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer2.RefreshReport()
            ReportViewer2.BringToFront()
        ElseIf Class1.Flg = 47 Then
            ReportViewer1.Visible = False
            ReportViewer2.Visible = False
            ReportViewer3.Visible = True
            ReportViewer3.RefreshReport()
            ReportViewer3.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer3.RefreshReport()
            ReportViewer3.BringToFront()
        ElseIf Class1.Flg = 91 Then
            ReportViewer1.Visible = False
            ReportViewer2.Visible = False
            ReportViewer3.Visible = False
            ReportViewer4.Visible = True
            ReportViewer4.RefreshReport()
            ReportViewer4.SetDisplayMode(DisplayMode.PrintLayout)
            ReportViewer4.RefreshReport()
            ReportViewer4.BringToFront()
        Else
        End If
    End Sub
End Class
