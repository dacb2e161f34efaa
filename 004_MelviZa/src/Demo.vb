' Decides at startup between the trial path and the registration path, and keeps the trial
' counters in a small database. Load reads the registration table from the folder given in Path.
' Button1 opens either the Registration or the Activation form, depending on that table's first
' row. Button2 reads or creates the single counter1 row, updates it, and writes the day count, run
' count and level into StartFrm's shared fields before returning control to StartFrm. Path must be
' assigned before the form loads.
Imports System.Data.OleDb

Public Class Demo
    Dim cl As New Class1
    Dim RegCmd As New OleDbCommand
    Dim RegCn As New OleDbConnection
    Dim RegDs As New DataSet
    Dim RegDa As New OleDbDataAdapter
    Dim RegBi As New BindingSource
    Public Path As String
    Dim CntCn As New OleDbConnection
    Dim CntCmd, lstcmd As New OleDbCommand
    Dim CntDa As New OleDbDataAdapter
    Dim CntDs As New DataSet
    Dim CntBi As New BindingSource
    ''' <summary>
    ''' End stops the whole application, not just this form.
    ''' </summary>
    Private Sub Demo_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        End
    End Sub

    ''' <summary>
    ''' The full registration table is loaded into RegDs, but only its first row is ever read, in
    ''' Button1.
    ''' </summary>
    Private Sub Demo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        RegCn.Close()
        RegCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & Path & "\MelviZa.vat;" & _
                "Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        RegCn.Open()
        RegCmd.Connection = RegCn
        RegCmd.CommandText = "select * from registration"
        RegCmd.ExecuteNonQuery()
        RegDa.SelectCommand = RegCmd
        RegDa.Fill(RegDs, "registration")
        RegBi.DataSource = RegDs
        RegBi.DataMember = "registration"
        Button2.Focus()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        End
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The registration table must contain at least one row, because Rows(0) is read without a
        ' count check.
        If RegDs.Tables(0).Rows(0).Item("Registered") <> "Y" Then
            RegCmd.Dispose()
            RegCn.Dispose()
            Threading.Thread.Sleep(500)
            Registration.Show()
        Else
            RegCmd.Dispose()
            RegCn.Dispose()
            RegDa.Dispose()
            RegDs.Dispose()
            RegBi.Dispose()
            Threading.Thread.Sleep(500)
            Activation.Show()
        End If
        Me.Hide()
    End Sub

    ''' <summary>
    ''' The counter objects are disposed and rebuilt, so each click opens a new connection and fills
    ''' an empty DataSet.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        RegCmd.Dispose()
        RegCn.Dispose()
        CntBi.Dispose()
        CntDs.Dispose()
        CntDa.Dispose()
        CntCmd.Dispose()
        CntCn.Dispose()
        CntBi = New BindingSource
        CntDs = New DataSet
        CntDa = New OleDbDataAdapter
        CntCmd = New OleDbCommand
        CntCn = New OleDbConnection
        CntCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\counter.vat;" & _
            "Persist Security Info=True;Jet OLEDB:Database Password=DB_PASSWORD"
        CntCn.Open()
        CntCmd.Connection = CntCn
        CntCmd.CommandText = "select * from counter1"
        CntCmd.ExecuteNonQuery()
        CntDa.SelectCommand = CntCmd
        CntDa.Fill(CntDs, "counter1")
        CntBi.DataSource = CntDs
        CntBi.DataMember = "counter1"
        Dim DemoDt As Date
        ' Column positions are 0 for counter, 1 for startdate, 2 for Level and 3 for maincount,
        ' matching the column order the insert below uses.
        If CntBi.Count > 0 Then
            StartFrm.democnt = CntDs.Tables(0).Rows(0)(0)
            StartFrm.demolevel = CntDs.Tables(0).Rows(0)(2)
            ' A null startdate becomes Nothing, which is Date.MinValue, so the date check that
            ' follows treats it as a new day.
            If IsDBNull(CntDs.Tables(0).Rows(0)(1)) Then
                DemoDt = Nothing
            Else
                DemoDt = CntDs.Tables(0).Rows(0)(1)
            End If
            ' The day count grows only once per distinct date. For example, a stored counter of 4
            ' with yesterday's date becomes democnt 5 and saves today's date, while a second run
            ' on the same day leaves it at 4.
            If DemoDt <> StartFrm.CurrDate Then
                StartFrm.democnt = CntDs.Tables(0).Rows(0)(0) + 1
                StartFrm.demolevel = CntDs.Tables(0).Rows(0)(2)
                CntCmd.CommandText = "update counter1 set [startdate] = ?"
                CntCmd.Parameters.Clear()
                CntCmd.Parameters.AddWithValue("@startdate", StartFrm.CurrDate)
                CntCmd.ExecuteNonQuery()
                CntCmd.Parameters.Clear()
                CntCmd.CommandText = "update counter1 set [counter] = " & StartFrm.democnt
                CntCmd.ExecuteNonQuery()
            End If
            ' maincnt grows on every run, whatever the date.
            StartFrm.maincnt = CntDs.Tables(0).Rows(0)(3) + 1
            ' A democnt of 31 or a maincnt of 101 blocks the trial. In that case the updated
            ' maincount and level are not saved.
            If StartFrm.democnt > 30 Or StartFrm.maincnt > 100 Then
                MsgBox("Demo Cannot Continue Please !" & vbCrLf & "Register the Software Today")
                Button2.Enabled = False
                Button1.Focus()
                Exit Sub
            End If
            CntCmd.CommandText = "update counter1 set [maincount] = " & StartFrm.maincnt
            CntCmd.ExecuteNonQuery()
            ' The level is 1 for days 1–5, 2 for days 6–15 and 3 for days 16–30. For example,
            ' democnt 16 gives level 3.
            If StartFrm.democnt > 5 And StartFrm.democnt <= 15 Then
                StartFrm.demolevel = 2
            ElseIf StartFrm.democnt > 15 And StartFrm.democnt <= 30 Then
                StartFrm.demolevel = 3
            Else
                StartFrm.demolevel = 1
            End If
            CntCmd.CommandText = "update counter1 set [Level] = " & StartFrm.demolevel
            CntCmd.ExecuteNonQuery()
        Else
            ' With an empty counter table, the first run inserts one row with counter 1, today's
            ' date, level 1 and maincount 1.
            StartFrm.democnt = 1
            StartFrm.demolevel = 1
            StartFrm.maincnt = 1
            CntCmd.CommandText = "insert into counter1 values(" & StartFrm.democnt & ",?," & _
            StartFrm.demolevel & "," & StartFrm.maincnt & ")"
            CntCmd.Parameters.Clear()
            CntCmd.Parameters.AddWithValue("@startdate", StartFrm.CurrDate)
            CntCmd.ExecuteNonQuery()
            CntCmd.Parameters.Clear()
        End If
        CntCn.Dispose()
        CntCmd.Dispose()
        CntDa.Dispose()
        CntDs.Dispose()
        CntBi.Dispose()
        Threading.Thread.Sleep(500)
        ' StartFrm is restored and re-enabled only once the counter has been handled without being
        ' blocked.
        StartFrm.WindowState = FormWindowState.Normal
        StartFrm.Enabled = True
        Me.Hide()
    End Sub
End Class
