' Opens the assesses_master Jet database in the folder named by SelDeal.path, fills the form's
' datasets over one shared connection, and shows the Form 101C or Form 101D report by Class1.Flg,
' passing the chosen viewer to GetPDFFile.
Imports System.Data.OleDb

Public Class Form101PR
    Dim cn As New OleDbConnection
    Dim command2 As String
    Dim Cl As New Class1
    Private Sub Form101PR_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' End stops the whole program, not only this form.
        cn.Close()
        End
    End Sub

    Private Sub Form101PR_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        command2 = SelDeal.path
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"

        cn.Open()
        Dim cms As OleDbCommand
        Try


            ' CREATE TABLE succeeds only while tinno does not exist yet, and only then is this
            ' form hidden and AuthDet shown modally; if the table exists, the exception is
            ' swallowed and the dialog is skipped.
            cms = New OleDbCommand("create table tinno([auth] text,[status] text,[tinno] text)", cn)
            cms.ExecuteNonQuery()
            Me.Hide()
            AuthDet.ShowDialog()
        Catch S As Exception

        End Try

        ' Every adapter reuses the already-open cn.
        Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        OwnerTableAdapter.Connection = cn
        Me.OwnerTableAdapter.Fill(Me.OwnerDs.Owner)
        tinnoTableAdapter.Connection = cn
        Me.tinnoTableAdapter.Fill(Me.TinNoDs.tinno)

        printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        PartnersTableAdapter.Connection = cn

        ' Flg 7 uses Fill, ReportViewer1 and the name "F101C_7"; any other value, e.g. 3, uses
        ' FillBy, ReportViewer2 and "F101D_3".
        If Class1.Flg = 7 Then
            Me.Text = "FORM 101C"
            Me.PartnersTableAdapter.Fill(Me.PartnerDs.Partners)
            Me.ReportViewer1.BringToFront()
            ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
            ReportViewer1.RefreshReport()
            Me.ReportViewer1.BringToFront()
            Call GetPDFFile(ReportViewer1, command2, "F101C_" & Class1.Flg)
        Else
            Me.Text = "FORM 101D"
                Me.PartnersTableAdapter.FillBy(Me.PartnerDs.Partners)
                Me.ReportViewer2.BringToFront()
                ReportViewer2.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
                ReportViewer2.RefreshReport()
                Me.ReportViewer2.BringToFront()
                Call GetPDFFile(ReportViewer2, command2, "F101D_" & Class1.Flg)
        End If
    End Sub
End Class
