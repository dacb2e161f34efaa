Imports System.Data.OleDb
''' <summary>
''' Form 101C (authorisation): the person who signs (from the dealer's partners), his status and the
''' date, kept where the engine reads them (the person's partners row marked auth "true", the others
''' "false", the status in deswhom; the date as the print dialog's date) and printed through Printf
''' ("Form101c").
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
        Try
            Using cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & AppTable.MastDb())
                cn.Open()
                Dim cmd As New OleDbCommand("update partners set [auth] = 'false'", cn)
                cmd.ExecuteNonQuery()
                cmd = New OleDbCommand("update partners set [auth] = 'true', [deswhom] = ? where [pname] = ?", cn)
                cmd.Parameters.AddWithValue("?", ComboBox2.Text)
                cmd.Parameters.AddWithValue("?", ComboBox1.Text)
                cmd.ExecuteNonQuery()
            End Using
        Catch ex As Exception
            MsgBox("ERR/SAVE : " & ex.Message)
        End Try
        Printf.TextBox1.Text = TextBox1.Text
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
