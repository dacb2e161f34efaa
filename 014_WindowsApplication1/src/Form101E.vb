' On load, opens a Jet OLE DB connection to assesses_master.mdb in the SelDeal.path folder and
' fills the production master, assessee and production capacity tables through it. It then
' refreshes ReportViewer1 in print layout and passes it to GetPDFFile.
Imports System.Data.OleDb
Public Class Form101E
    Dim cn As New OleDbConnection
    Dim command2 As String
    Dim cl As New Class1
    Private Sub Form101E_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        command2 = (SelDeal.path)
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\" & "assesses_master.mdb"
        cn.Open()
        production_masterTableAdapter.Connection = cn
        production_masterTableAdapter.Fill(ProdMastDs.production_master)
        Assesses_masterTableAdapter.Connection = cn
        Assesses_masterTableAdapter.Fill(Assesses_masterDataSet.Assesses_master)

        production_capacityTableAdapter.Connection = cn
        production_capacityTableAdapter.Fill(ProdCapDS.production_capacity)

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()

        ReportViewer1.BringToFront()
        ' The file name carries the flag, so a Class1.Flg of 3 yields F101E_3.
        GetPDFFile(ReportViewer1, command2, "F101E_" & Class1.Flg)
    End Sub
End Class
