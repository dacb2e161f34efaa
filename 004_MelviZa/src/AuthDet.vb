Imports System.Data.OleDb
''' <summary>
''' Form 101C (authorisation): the person who signs (from the dealer's partners), his status and the
''' date, handed to the engine (AdcTitle1/2, AdtTitle1) and printed through Printf ("Form101c").
''' </summary>
Public Class AuthDet

    Private Sub AuthDet_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        ComboBox2.Items.AddRange(New Object() {"Proprietor", "Partner", "Director", "Manager"})
        TextBox1.Text = Format(Today, "dd/MM/yyyy")
        For Each row As DataRow In AppTable.Fill(AppTable.MastDb(), "partners", "", "").Rows
            ComboBox1.Items.Add(row("pname") & "")
        Next
        If ComboBox1.Items.Count > 0 Then ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Enabled = False
        Printf.FlagRep = "Form101c"
        Printf.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub AuthDet_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
