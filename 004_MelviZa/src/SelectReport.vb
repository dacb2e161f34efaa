Imports System.Data.OleDb
Public Class SelectReport
    ''' <summary>
    ''' Report id passed on to YearSummary: 0 when no report is chosen, otherwise the numeric value
    ''' of TextBox2.
    ''' </summary>
    Public repid As Double
    Dim cmd As New OleDbCommand
    Dim cmd1 As New OleDbCommand
    Private Sub SelectReport_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' Both commands get the shared connection before the grid is filled, so the delete in
        ' Button5 has a connection to run on.
        Call createtable()
        StoreRepTableAdapter.Connection = StartFrm.cn
        ' On Error Resume Next lets the form still open and size itself if this fill fails.
        Me.StoreRepTableAdapter.Fill(Me.StoreRepDs.StoreRep)

        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        Me.CenterToScreen()

    End Sub
    Sub createtable()
        Try
            ' Any failure while assigning the connection is swallowed, leaving the commands
            ' unconnected.
            cmd.Connection = StartFrm.cn
            cmd1.Connection = StartFrm.cn
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' This button always sends id 0, and this form stays disabled while YearSummary is shown.
        repid = 0
        cmd.Dispose()
        cmd1.Dispose()
        Me.Enabled = False
        YearSummary.Show()
    End Sub
    Private Sub Grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid1.DoubleClick
        On Error Resume Next

        ' With a RowCount of 1 or less the id is 0; otherwise it comes from TextBox2, not from the
        ' clicked cell.
        If Grid1.RowCount > 1 Then
            repid = Val(TextBox2.Text)
        Else
            repid = 0
        End If

        cmd.Dispose()
        cmd1.Dispose()
        Me.Enabled = False
        YearSummary.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        If TextBox2.Text <> "" Then
            repid = Val(TextBox2.Text)
        Else
            repid = 0
        End If

        cmd.Dispose()
        cmd1.Dispose()
        Me.Enabled = False
        YearSummary.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Hands control back to Assesses if it was disabled, otherwise to StartFrm.
        If Assesses.Enabled = False Then
            Assesses.Enabled = True
        Else
            StartFrm.Enabled = True
        End If
        Me.Close()
    End Sub

    Private Sub Grid1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid1.CellContentClick

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        On Error Resume Next
        If TextBox2.Text <> "" Then
            ' Val converts the text first, so "12abc" deletes repid 12, and non-numeric text
            ' deletes repid 0.
            cmd.CommandText = "delete * from StoreRep where [repid] = " & Val(TextBox2.Text)
            cmd.ExecuteNonQuery()
            ' Errors are ignored, so the grid is refilled even if the delete failed.
            Me.StoreRepTableAdapter.Fill(Me.StoreRepDs.StoreRep)
        End If
    End Sub
End Class
