''' <summary>
''' Form 214 (permits to contractors): the permite rows of the dealer's Assesses_master.mdb. New and a
''' double-click open contdet on a new (flag 0, number id) or the chosen permit (flag 1, TextBox1);
''' Print prints Form 214 through Printf.
''' </summary>
Public Class permite
    ''' <summary>0: contdet enters a new permit numbered id; 1: it edits the permit of TextBox1.</summary>
    Public flag As Integer
    Public id As Integer
    Dim tb As New DataTable

    Private Sub permite_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        tb = AppTable.Fill(AppTable.MastDb(), "permite", "assid", Assessessel.id)
        DataGridView1.DataSource = tb
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AppTable.SaveGrid(DataGridView1, AppTable.MastDb(), tb, "assid", Assessessel.id)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AppTable.PrintRow(Me, DataGridView1, TextBox1, "permid", "Form214")
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>A new permit: contdet enters it under the next number.</summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Dim last As Integer = 0
        For Each row As DataRow In tb.Rows
            If Val(row("permid") & "") > last Then last = Val(row("permid") & "")
        Next
        flag = 0
        id = last + 1
        Me.Enabled = False
        contdet.Show()
    End Sub

    ''' <summary>The permit of the double-clicked row opens in contdet.</summary>
    Private Sub DataGridView1_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellDoubleClick
        If e.RowIndex < 0 OrElse DataGridView1.Rows(e.RowIndex).IsNewRow Then Exit Sub
        flag = 1
        TextBox1.Text = DataGridView1.Rows(e.RowIndex).Cells("permid").Value & ""
        Me.Enabled = False
        contdet.Show()
    End Sub

    ''' <summary>Back from contdet: the permits are read again.</summary>
    Private Sub permite_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged
        If Me.Enabled AndAlso Not contdet.Visible Then
            tb = AppTable.Fill(AppTable.MastDb(), "permite", "assid", Assessessel.id)
            DataGridView1.DataSource = tb
        End If
    End Sub

    Private Sub permite_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
