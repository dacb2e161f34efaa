Public Class Form205A
    ''' <summary>
    ''' One connection is opened on load and shared by all three table adapters.
    ''' </summary>
    Dim cn As New OleDb.OleDbConnection
    Dim command2 As String
    Dim cl As New Class1
    Private Sub Form205A_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        command2 = SelDeal.path
        ' The Jet provider opens assesses_master.mdb in the folder taken from SelDeal.path, so
        ' that folder must hold the file.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()
        ' Each adapter gets the open connection before its Fill, so all three tables load from one
        ' database file.
        production_masterTableAdapter.Connection = cn
        Me.production_masterTableAdapter.Fill(Me.ProdMastDs.production_master)
        Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        production_capacityTableAdapter.Connection = cn
        Me.production_capacityTableAdapter.Fill(Me.ProdCapDS.production_capacity)

        ' A flag of 35 selects the second viewer; any other value uses the first.
        If Class1.Flg = 35 Then
            ReportViewer2.Visible = True
            ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer2.RefreshReport()
            ' The name passed is "P205A_" plus the flag, giving "P205A_35" here.
            GetPDFFile(ReportViewer2, command2, "P205A_" & Class1.Flg)
        Else
            ReportViewer1.Visible = True
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            ' A flag of 12, for example, gives "P205A_12".
            GetPDFFile(ReportViewer1, command2, "P205A_" & Class1.Flg)
        End If
    End Sub
End Class
