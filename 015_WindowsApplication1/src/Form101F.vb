''' <summary>
''' Fills the print table from assesses_master.mdb under Class1.Path, shows it in print layout, and
''' passes the viewer, that folder and "F101F_" plus Class1.Flg to GetPDFFile.
''' </summary>
Public Class Form101F
    Dim cn As New OleDb.OleDbConnection
    Dim command2 As String
    Dim cl As New Class1
    Private Sub Form101F_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Errors are skipped, so a failed open still lets the later steps run.
        On Error Resume Next
        command2 = Class1.Path
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"
        cn.Open()
        Me.Text = "FORM 101F"
        printTableAdapter.Connection.ConnectionString = cn.ConnectionString
        printTableAdapter.Connection.Open()
        Me.printTableAdapter.Fill(Me.PrintName.print)
        Me.ReportViewer1.BringToFront()
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
        GetPDFFile(Me.ReportViewer1, command2, "F101F_" & Class1.Flg)
    End Sub
End Class
