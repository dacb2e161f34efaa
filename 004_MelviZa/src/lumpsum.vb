' Maintains lump-sum entries for the selected assessee under one of four form variants chosen by
' Assesses.flag210. Load opens Application.mdb on cn and hands that connection to the generated
' LumpsumTableAdapter. It also loads the year's assesses table into ds1 and the assessee's own
' assesses_master table into ds2, whose first row prefills name, address and registration fields.
' Button7 starts a new entry (flag 0) and Button6 switches to editing (flag 1), and dsave inserts
' or updates by that flag. Closing releases the connections and returns the user to the matching
' item in the Assesses menu.
Imports System.Data.OleDb
Public Class lumpsum
    ''' <summary>
    ''' Save mode read by dsave: 0 inserts and then becomes 1, so later saves of the same entry
    ''' update; 1 updates; any other value makes dsave do nothing.
    ''' </summary>
    Public flag As Integer
    Public grow As Integer
    ''' <summary>
    ''' With "Dim a, b As New T", VB creates a separate new instance for each variable. cn serves
    ''' the lump-sum adapter, cn1 the assesses list and cn2 one assessee's master database.
    ''' </summary>
    Dim cn, cn1, cn2, cn3 As New OleDbConnection
    Dim cmd, cmd2, cmd3, cmd1 As New OleDbCommand
    Dim da, da1, da2, da3 As New OleDbDataAdapter
    Dim ds, ds1, ds2, ds3 As New DataSet
    Dim bi, bi1, bi2, bi3 As New BindingSource
    Dim find As Integer
    Dim id, i As Integer
    Dim cl As New Class1()
    ''' <summary>
    ''' Recreates the command, binding and data objects, then points cn at Data\Application.mdb
    ''' under StartFrm.StrDataDir. An OleDbException is swallowed, so cn may be left closed and
    ''' later adapter calls fail.
    ''' </summary>
    Private Sub checkfordb()
        cmd = New OleDbCommand
        bi = New BindingSource
        ds = New DataSet
        da = New OleDbDataAdapter

        cmd1 = New OleDbCommand
        bi1 = New BindingSource
        ds1 = New DataSet
        da1 = New OleDbDataAdapter
        Try
            ' The connection is closed first because its ConnectionString can only be changed
            ' while it is closed.
            cn.Close()
            cn.ConnectionString = "provider =Microsoft.Jet.OLEDB.4.0;Data Source= " + StartFrm.StrDataDir & "\Data\Application.mdb"
            cn.Open()
        Catch ex As OleDbException
        Finally
        End Try

        cmd = New OleDbCommand
        cmd.Connection = cn
    End Sub
    ''' <summary>
    ''' Fills ds1/bi1 from Data\&lt;Yr&gt;\Assesses.mdb and ds2/bi2 from
    ''' Data\&lt;Yr&gt;\&lt;Assessessel.id&gt;\Assesses_master.mdb. Any exception leaves that table
    ''' empty, so the bi1.Count and bi2.Count checks elsewhere see 0.
    ''' </summary>
    Private Sub open_connection()
        'Connection For Assesses
        bi1 = New BindingSource
        cmd1 = New OleDbCommand
        da1 = New OleDbDataAdapter
        ds1 = New DataSet
        Try
            cn1.Close()
            cn1.ConnectionString = "provider =Microsoft.Jet.OLEDB.4.0;Data Source= " + StartFrm.StrDataDir & "\Data\" & StartFrm.Yr & "\Assesses.mdb"
            cn1.Open()

            cmd1.Connection = cn1
            cmd1.CommandText = "select * from assesses"
            ' ExecuteNonQuery runs the SELECT once without using its rows; Fill below runs it
            ' again to load the table.
            cmd1.ExecuteNonQuery()
            da1.SelectCommand = cmd1
            da1.Fill(ds1, "assesses")
            bi1.DataSource = ds1
            bi1.DataMember = "assesses"
        Catch ex1 As Exception

        End Try

        'Connection for Assesses Master
        bi2 = New BindingSource
        cmd2 = New OleDbCommand
        da2 = New OleDbDataAdapter
        ds2 = New DataSet
        Try
            cn2.Close()
            cn2.ConnectionString = "provider =Microsoft.Jet.OLEDB.4.0;Data Source= " + StartFrm.StrDataDir & "\Data\" & StartFrm.Yr & "\" & Assessessel.id & "\Assesses_master.mdb"
            cn2.Open()
            cmd2.Connection = cn2
            cmd2.CommandText = "select * from assesses_master"
            cmd2.ExecuteNonQuery()
            da2.SelectCommand = cmd2
            da2.Fill(ds2, "assesses_master")
            bi2.DataSource = ds2
            bi2.DataMember = "assesses_master"
        Catch ex2 As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Closes the lookup form and releases this form's data objects. It then re-enables Assesses
    ''' and opens its menus so focus lands back on a form item: flag210 values 1, 2 and 3 select
    ''' 210, 210A and 210B, and any other value selects 210C.
    ''' </summary>
    Private Sub lumpsum_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        dealhelp.Close()
        clscn()
        Assesses.Enabled = True
        Assesses.MenuStrip1.Focus()
        Assesses.GENERALFORMSToolStripMenuItem.ShowDropDown()
        Assesses.APPLICATIONFORMSToolStripMenuItem.ShowDropDown()
        If (Assesses.flag210 = 1) Then
            Assesses.FORM210ToolStripMenuItem.Select()
        ElseIf (Assesses.flag210 = 2) Then
            Assesses.FORM210AToolStripMenuItem.Select()
        ElseIf (Assesses.flag210 = 3) Then
            Assesses.FORM210BToolStripMenuItem.Select()
        Else
            Assesses.FORM210CToolStripMenuItem.Select()
        End If
    End Sub
    Private Sub lumpsum_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failing step below is skipped and loading carries on.
        On Error Resume Next
        Form_Skin(Me)
        date1.CustomFormat = "dd/MM/yyyy"
        date1.Format = DateTimePickerFormat.Custom
        date1.Value = StartFrm.CurrDate
        ' checkfordb must run before LumpsumTableAdapter.Connection = cn so the adapter receives
        ' the freshly opened connection.
        checkfordb()
        open_connection()
        LumpsumTableAdapter.Connection = cn
        If Assesses.Visible Then
            LumpsumTableAdapter.FillBy1(Me.LumpsumDs.lumpsum, Assessessel.id, Assesses.flag210)
        End If
        ' Variants 2 and 3 hide turnover and taxable. dsave still sends whatever text those boxes
        ' hold.
        If Assesses.flag210 = 2 Or Assesses.flag210 = 3 Then
            Label6.Visible = False
            Label7.Visible = False
            turnover.Visible = False
            taxable.Visible = False
        End If
        Panel2.SendToBack()
    End Sub
    ''' <summary>
    ''' 27 is the Escape key code, so Escape pressed on the buttons that call this closes the form.
    ''' </summary>
    Private Sub esc(ByVal no As Integer)
        If no = 27 Then
            Me.Close()
        End If
    End Sub
    Private Sub blank()
        tbname.Text = ""
        tbname1.Text = ""
        taname.Text = ""
        tnatbus.Text = ""
        tadd.Text = ""
        treg.Text = ""
        tcst.Text = ""
        tfdate.Text = ""
        ttdate.Text = ""
        turnover.Text = ""
        taxable.Text = ""
    End Sub
    Private Sub disable()
        tbname.Enabled = False
        tbname1.Enabled = False
        taname.Enabled = False
        tnatbus.Enabled = False
        tadd.Enabled = False
        treg.Enabled = False
        tcst.Enabled = False
        tfdate.Enabled = False
        ttdate.Enabled = False
        turnover.Enabled = False
        taxable.Enabled = False
    End Sub
    Sub enable()
        tbname.Enabled = True
        tbname1.Enabled = True
        taname.Enabled = True
        tnatbus.Enabled = True
        tadd.Enabled = True
        treg.Enabled = True
        tcst.Enabled = True
        tfdate.Enabled = True
        ttdate.Enabled = True
        turnover.Enabled = True
        taxable.Enabled = True
    End Sub
    ''' <summary>
    ''' Disables this form while dealhelp is open; the chosen id is read back in Button2_GotFocus
    ''' once focus returns.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        dealhelp.Show()
        Me.Enabled = False
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call dsave()
    End Sub
    Private Sub clscn()
        ' Errors are ignored so each remaining Dispose and Close still runs when an earlier one
        ' fails.
        On Error Resume Next
        bi.Dispose()
        bi1.Dispose()
        bi2.Dispose()
        cn.Close()
        cn1.Close()
        cn2.Close()
        cmd.Dispose()
        cmd1.Dispose()
        cmd2.Dispose()
        ds.Dispose()
        ds1.Dispose()
        ds2.Dispose()
        da.Dispose()
        da1.Dispose()
        da2.Dispose()
    End Sub
    ''' <summary>
    ''' Insert and update take their arguments in different orders; each list must keep matching its
    ''' query in the table adapter. Both send the fixed literals "xx" and "yy". Errors are
    ''' suppressed, so a failed insert still sets flag to 1.
    ''' </summary>
    Private Sub dsave()
        On Error Resume Next
        If flag = 0 Then
            LumpsumTableAdapter.InsertQuery(tdid.Text, TextBox1.Text, taname.Text, tnatbus.Text, tadd.Text, treg.Text, tcst.Text, tfdate.Text, ttdate.Text, turnover.Text, taxable.Text, "xx", "yy", Assesses.flag210, tbname.Text)
            flag = 1
        Else
            If flag = 1 Then
                LumpsumTableAdapter.UpdateQuery(tdid.Text, taname.Text, tnatbus.Text, tadd.Text, treg.Text, tcst.Text, tfdate.Text, ttdate.Text, turnover.Text, taxable.Text, "xx", "yy", tbname.Text, TextBox1.Text, Assesses.flag210, Assessessel.id)
            End If
        End If
    End Sub

    Private Sub Button1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Button1.KeyPress
        Call esc(Asc(e.KeyChar))
    End Sub

    ''' <summary>
    ''' Runs when focus comes back to Button2 after the lookup. It takes the id from
    ''' dealhelp.display(), reloads cn2/ds2 from that id's folder instead of Assessessel.id, and
    ''' then prefills fields through rstohelp.
    ''' </summary>
    Private Sub Button2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.GotFocus
        tdid.Text = dealhelp.display()
        bi2 = New BindingSource
        cmd2 = New OleDbCommand
        da2 = New OleDbDataAdapter
        ds2 = New DataSet
        Try
            cn2.Close()
            cn2.ConnectionString = "provider =Microsoft.Jet.OLEDB.4.0;Data Source= " + StartFrm.StrDataDir & "\Data\" & StartFrm.Yr & "\" & tdid.Text & "\Assesses_master.mdb"
            cn2.Open()
            cmd2.Connection = cn2
            cmd2.CommandText = "select * from assesses_master"
            cmd2.ExecuteNonQuery()
            da2.SelectCommand = cmd2
            da2.Fill(ds2, "assesses_master")
            bi2.DataSource = ds2
            bi2.DataMember = "assesses_master"
        Catch ex2 As Exception

        End Try
        rstohelp()
    End Sub
    ''' <summary>
    ''' Uses only the first master row, and only when its column 0 equals tdid.Text. Column 14 fills
    ''' both name boxes and column 20 fills treg. The address joins columns 1-4 with commas, then
    ''' 5-6, then 7-8, on three CRLF-separated lines: for values A through H it gives "A, B, C, D",
    ''' "E, F", "G, H".
    ''' </summary>
    Private Sub rstohelp()
        On Error Resume Next

        If bi2.Count > 0 Then
            If ds2.Tables(0).Rows(0).Item(0) = tdid.Text Then


                tbname.Text = ds2.Tables(0).Rows(0).Item(14)
                tbname1.Text = ds2.Tables(0).Rows(0).Item(14)
                tadd.Text = ds2.Tables(0).Rows(0).Item(1) & ", " & ds2.Tables(0).Rows(0).Item(2) & ", " & ds2.Tables(0).Rows(0).Item(3) & ", " & ds2.Tables(0).Rows(0).Item(4) + Chr(13) + Chr(10) + ds2.Tables(0).Rows(0).Item(5) & ", " & ds2.Tables(0).Rows(0).Item(6) + Chr(13) + Chr(10) + ds2.Tables(0).Rows(0).Item(7) & ", " & ds2.Tables(0).Rows(0).Item(8)

                treg.Text = ds2.Tables(0).Rows(0).Item(20)
            End If
        End If
    End Sub

    Private Sub Button2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Button2.KeyPress
        Call esc(Asc(e.KeyChar))
    End Sub

    Private Sub Button5_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Button5.KeyPress
        Call esc(Asc(e.KeyChar))
    End Sub

    Private Sub tbname_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbname.KeyPress
        ' Overwrites every typed character so tbname cannot be edited by typing; it is filled from
        ' the lookup or from Assessessel.dname instead.
        e.KeyChar = ""
    End Sub

    Private Sub tbname1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tbname1.KeyPress
        ' Enter (13) moves focus down the chain tbname1, taname, tnatbus, tadd, treg, tcst,
        ' ttdate, turnover, taxable, Button1.
        If (Asc(e.KeyChar) = 13) Then
            taname.Focus()
        End If
    End Sub

    Private Sub taname_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles taname.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            tnatbus.Focus()
        End If
    End Sub

    Private Sub tnatbus_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tnatbus.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            tadd.Focus()
        End If
    End Sub

    Private Sub tadd_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tadd.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            treg.Focus()
        End If
    End Sub

    Private Sub treg_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles treg.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            tcst.Focus()
        End If
    End Sub

    Private Sub tcst_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tcst.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            ' tfdate is skipped in the Enter chain because date1_ValueChanged writes it.
            ttdate.Focus()
        End If
    End Sub

    Private Sub tfdate_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tfdate.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            ttdate.Focus()
        End If
    End Sub

    Private Sub ttdate_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ttdate.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            turnover.Focus()
        End If
    End Sub

    Private Sub turnover_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles turnover.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            taxable.Focus()
        End If
    End Sub

    Private Sub taxable_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles taxable.KeyPress
        If (Asc(e.KeyChar) = 13) Then
            Button1.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Saves first, so the report sees the current entry, then disables this form and picks the
    ''' report name from flag210. A flag210 outside 1-4 leaves Printf.FlagRep at its previous value.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Call dsave()
        Me.Enabled = False
        If Assesses.flag210 = 1 Then
            Printf.FlagRep = "Form210"
        ElseIf Assesses.flag210 = 2 Then
            Printf.FlagRep = "Form210A"
        ElseIf Assesses.flag210 = 3 Then
            Printf.FlagRep = "Form210B"
        ElseIf Assesses.flag210 = 4 Then
            Printf.FlagRep = "Form210C"
        End If
        Printf.Show()
    End Sub

    Private Sub date1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date1.ValueChanged
        ' date1 uses the custom dd/MM/yyyy format, so tfdate receives the date in that form.
        tfdate.Text = date1.Text
    End Sub

    ''' <summary>
    ''' Reloads the grid for the current assessee and variant, then shows its panel.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        LumpsumTableAdapter.FillBy1(Me.LumpsumDs.lumpsum, Assessessel.id, Assesses.flag210)
        Panel4.BringToFront()
    End Sub

    ''' <summary>
    ''' The next id is the lumpsumid of the last row in binding order plus 1; for example, a last id
    ''' of 7 gives 8. An empty list gives 1, and a non-numeric lumpsumid gives Val 0 and so also 1.
    ''' The last row is not necessarily the largest id.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error Resume Next

        If LumpsumBindingSource.Count > 0 Then
            LumpsumBindingSource.MoveLast()
            id = Val(LumpsumDs.Tables(0).Rows(LumpsumBindingSource.Position).Item("lumpsumid")) + 1
        Else
            id = 1
        End If
        flag = 0
        Call blank()
        If Assesses.Visible Then
            tdid.Text = Assessessel.id
            tbname.Text = Assessessel.dname
            rstohelp()
        End If

        TextBox1.Text = id
        Panel2.BringToFront()
    End Sub

    ''' <summary>
    ''' Switches to update mode and looks up tdid.Text in the assesses "id" column to refill the
    ''' name from aname. find is a field, so it keeps its previous value when bi1 is empty; -1 means
    ''' no match was found.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        On Error Resume Next
        flag = 1
        If bi1.Count > 0 Then
            find = bi1.Find("id", tdid.Text)
        End If

        If Not find = -1 Then
            tbname.Text = ds1.Tables(0).Rows(find).Item("aname")
        End If
        enable()
        Panel2.Visible = True
        Panel2.BringToFront()
    End Sub

    ''' <summary>
    ''' Asks for confirmation twice. The grid row's first cell is only shown in the prompt; the
    ''' delete itself uses TextBox1.Text with the current variant and assessee, and the grid is then
    ''' refilled.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        Dim str11 As String
        Dim str22 As String
        Dim str33 As String
        str11 = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
        str22 = MsgBox("Do U really want to delete the details of the " & str11, MsgBoxStyle.YesNo)
        If str22 = vbYes Then
            str33 = MsgBox("Are U Sure want to delete the details of the " & str11, MsgBoxStyle.YesNo)
            If str33 = vbYes Then
                LumpsumTableAdapter.DeleteQuery(TextBox1.Text, Assesses.flag210, Assessessel.id)
                LumpsumTableAdapter.FillBy1(Me.LumpsumDs.lumpsum, Assessessel.id, Assesses.flag210)
            End If
        End If

    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Close also raises FormClosing, which re-enables Assesses and restores its menu.
        Assesses.Enabled = True
        Me.Close()
    End Sub

    Private Sub lumpsum_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        ' Runs on every repaint and pins the form just below the Assesses menu strip at the left
        ' edge.
        Me.Top = Assesses.MenuStrip1.Top + Assesses.MenuStrip1.Height
        Me.Left = 0
    End Sub
End Class
