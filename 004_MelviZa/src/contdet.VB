Imports System.Data.OleDb
Public Class contdet
    Public id As Integer
    Public flag As Integer
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New System.Data.OleDb.OleDbDataAdapter
    Dim ds As New DataSet
    Dim bi As New BindingSource
    Dim no, i As Integer
    Private cl As New Class1()

    Private Sub contdet_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        clscn()
        permite.Enabled = True
    End Sub

    Private Sub contdet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        'To set an effect to date1 and date2
        date1.CustomFormat = "dd/MM/yyyy"
        date1.Format = DateTimePickerFormat.Custom
        date1.Value = StartFrm.CurrDate
        date2.CustomFormat = "dd/MM/yyyy"
        date2.Format = DateTimePickerFormat.Custom
        date2.Value = StartFrm.CurrDate
        checkfordb()
        If permite.flag = 0 Then
            tpermid.Text = permite.id
            enable()
        ElseIf permite.flag = 1 Then
            tpermid.Text = permite.TextBox1.Text
            rstotext()
        End If
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    Private Sub checkfordb()
        Try
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
            cn.Open()
        Catch ex As OleDbException
        End Try
        bi = New BindingSource
        cmd = New OleDbCommand
        da = New System.Data.OleDb.OleDbDataAdapter
        ds = New DataSet
        Try
            cmd.Connection = cn
            cmd.CommandText = "select * from permite"
            cmd.ExecuteNonQuery()
            da.SelectCommand = cmd
            da.Fill(ds, "permite")
            bi.DataSource = ds
            bi.DataMember = "permite"
        Catch ex As OleDbException
        End Try

    End Sub

    Private Sub rstotext()
        If bi.Count > 0 Then
            bi.MoveFirst()
            For i = 0 To bi.Count - 1
                If tpermid.Text = ds.Tables(0).Rows(bi.Position).Item(1) Then
                    tcname.Text = ds.Tables(0).Rows(bi.Position).Item(2)
                    tdesc.Text = ds.Tables(0).Rows(bi.Position).Item(3)
                    tbegdate.Text = ds.Tables(0).Rows(bi.Position).Item(4)
                    tcompdate.Text = ds.Tables(0).Rows(bi.Position).Item(5)
                    tamt.Text = ds.Tables(0).Rows(bi.Position).Item(6)
                End If
                bi.MoveNext()
            Next
        End If
    End Sub
    Private Sub enable()
        tcname.Enabled = True
        tdesc.Enabled = True
        tamt.Enabled = True
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If permite.flag = 0 Then
            cmd.CommandText = "insert into permite values(?,?,?,?,?,?,?,'','')"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@assid", Assessessel.id)
            cmd.Parameters.AddWithValue("@permid", tpermid.Text)
            cmd.Parameters.AddWithValue("@contname", tcname.Text)
            cmd.Parameters.AddWithValue("@desc", tdesc.Text)
            cmd.Parameters.AddWithValue("@begdate", tbegdate.Text)
            cmd.Parameters.AddWithValue("@compdate", tcompdate.Text)
            cmd.Parameters.AddWithValue("@amt", tamt.Text)
            cmd.ExecuteNonQuery()
        ElseIf permite.flag = 1 Then
            cmd.CommandText = "update permite set [contname]=? where [permid] =?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@contname", tcname.Text)
            cmd.Parameters.AddWithValue("@permid", tpermid.Text)
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update permite set [desc]=? where [permid] =?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@desc", tdesc.Text)
            cmd.Parameters.AddWithValue("@permid", tpermid.Text)
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update permite set [begdate]=? where [permid] =?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@begdate", tbegdate.Text)
            cmd.Parameters.AddWithValue("@permid", tpermid.Text)
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update permite set [compdate]=? where [permid] =?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@compdate", tcompdate.Text)
            cmd.Parameters.AddWithValue("@permid", tpermid.Text)
            cmd.ExecuteNonQuery()
            cmd.CommandText = "update permite set [amt]=? where [permid] =?"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@amt", tamt.Text)
            cmd.Parameters.AddWithValue("@permid", tpermid.Text)
            cmd.ExecuteNonQuery()

        End If
        clscn()
        permite.Enabled = True
        Me.Close()
    End Sub

    Private Sub clscn()
        bi.Dispose()
        cmd.Dispose()
        ds.Dispose()
        da.Dispose()
        cn.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        clscn()
        permite.Enabled = True
        Me.Close()
    End Sub

    Private Sub tcname_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tcname.KeyPress
        'To create an enter key press to focus another textbox
        If Asc(e.KeyChar) = 13 Then
            tdesc.Focus()
        End If
    End Sub

    Private Sub tdesc_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tdesc.KeyPress
        'To create an enter key press to focus another textbox
        If Asc(e.KeyChar) = 13 Then
            tamt.Focus()
        End If

    End Sub

    Private Sub tbegdate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbegdate.KeyPress
        'To disable key press because user only can able to use calendar
        e.KeyChar = ChrW(0)
        'To create an enter key press to focus another textbox
        If Asc(e.KeyChar) = 13 Then
            tcompdate.Focus()
        End If

    End Sub

    Private Sub tcompdate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tcompdate.KeyPress
        'To disable key press because user only can able to use calendar
        e.KeyChar = ChrW(0)
        'To create an enter key press to focus another textbox
        If Asc(e.KeyChar) = 13 Then
            tamt.Focus()
        End If
    End Sub

    Private Sub tamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tamt.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ChrW(0)
        End If
        'To create an enter key press to focus another textbox
        If Asc(e.KeyChar) = 13 Then
            tcname.Focus()
        End If
    End Sub


    Private Sub date1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date1.ValueChanged
        tbegdate.Text = date1.Text
    End Sub

    Private Sub date2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date2.ValueChanged
        tcompdate.Text = date2.Text
    End Sub
End Class
