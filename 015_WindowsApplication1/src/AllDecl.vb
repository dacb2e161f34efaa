' Shows the print table from assesses_master.mdb in a print-layout report defined by Trial1.rdlc,
' which the form deletes when it closes.
Imports System.Data.OleDb
Public Class AllDecl

    Private Sub AllDecl_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The existence check stops DeleteFile failing when no report file was written.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\eSupport\RetFiles" & "\Trial1.rdlc") = True Then
            My.Computer.FileSystem.DeleteFile(Application.StartupPath & "\eSupport\RetFiles" & "\Trial1.Rdlc")
        End If
    End Sub

    Private Sub AllDecl_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' SelDeal.path must hold the database folder before this form loads.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.path & "\assesses_master.mdb")
        cn.Open()
        printTableAdapter.Connection = cn  'path of connection
        printTableAdapter.Fill(printDs.print)   'table name

        ' Without the file, the viewer keeps its existing report path.
        If My.Computer.FileSystem.FileExists(Application.StartupPath & "\eSupport\RetFiles" & "\Trial1.rdlc") = True Then

            ReportViewer1.LocalReport.ReportPath = Application.StartupPath & "\eSupport\RetFiles" & "\Trial1.rdlc"

        End If

        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
