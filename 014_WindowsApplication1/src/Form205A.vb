''' <summary>
''' Fills the production master, assessee and production capacity tables from `assesses_master.mdb`
''' in the `SelDeal.path` folder, then shows them in the report viewer in print layout.
''' </summary>
Public Class Form205A
    Dim cn As New OleDb.OleDbConnection
    Dim command2 As String
    Dim cl As New Class1
    Private Sub Form205A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        command2 = SelDeal.path

        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        ' One connection is opened here and given to every adapter before its `Fill`, so all three
        ' tables load through it.
        cn.Open()

        Me.production_masterTableAdapter.Connection = cn
        Me.production_masterTableAdapter.Fill(Me.ProdMastDs.production_master)
        Me.Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        Me.production_capacityTableAdapter.Connection = cn
        Me.production_capacityTableAdapter.Fill(Me.ProdCapDS.production_capacity)
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()

    End Sub
End Class
