' Loads a per-year, per-record Access database through OLE DB into three adapter, dataset and
' binding-source triples for the tables F202_1, challan and perc202, and uses them to show or
' start a return. On load, checkfordb must run first; the form then either shows the F202_1 row
' whose fdate equals title.TextBox26.Text or picks a free ret202id and prefills values. The
' calculation routine derives tax amounts and totals from the text boxes, and closec releases the
' data objects when the form closes.
Imports System.Data.OleDb

Partial Public Class Frm202
    Inherits System.Windows.Forms.Form

    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents TextBox24 As System.Windows.Forms.MaskedTextBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents tover As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents rate As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents tax As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button13 As System.Windows.Forms.Button

    ''' <summary>
    ''' Filled on load by getpsarr, called with index 0, 1 and 2 in that order.
    ''' </summary>
    Public sperc1(), sperc2(), pperc1() As Array

    Dim cn As New OleDbConnection
    ''' <summary>
    ''' With As New on a multi-variable Dim, each variable gets its own instance; checkfordb
    ''' replaces all three commands anyway.
    ''' </summary>
    Dim cmd, cmd1, cmd2 As New OleDbCommand
    Dim da, da1, da2 As New OleDbDataAdapter
    Dim ds, ds1, ds2 As New DataSet
    Dim cl As New Class1
    Dim bi, bi1, bi2 As New BindingSource
    ''' <summary>
    ''' Holds the F202_1 position of the record matching the selected date, or -1 when Find has no
    ''' match.
    ''' </summary>
    Dim found As Integer
    Dim find As Integer
    Dim colvalchng As Boolean

    ''' <summary>
    ''' On Error Resume Next lets every Dispose run even if an earlier one fails, and the connection
    ''' is closed last.
    ''' </summary>
    Sub closec()
        On Error Resume Next
        bi.Dispose()
        ds.Dispose()
        da.Dispose()
        cmd.Dispose()

        bi1.Dispose()
        ds1.Dispose()
        da1.Dispose()
        cmd1.Dispose()

        bi2.Dispose()
        ds2.Dispose()
        da2.Dispose()
        cmd2.Dispose()

        cn.Close()
    End Sub
    Sub checkfordb()
        Try
            cn.Close()
            ' The connection is closed first because an open OleDbConnection rejects a new
            ' ConnectionString. If Open fails, the error is swallowed, and each ExecuteNonQuery
            ' below then throws inside its own Try, leaving that binding source unbound and
            ' bi.Count at zero.
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & (StartFrm.yr) & "\" & Assessessel.id & "\Assesses_master.mdb"
            cn.Open()
        Catch ex As OleDbException
        End Try

        cmd = New OleDbCommand
        cmd.Connection = cn
        Try
            cmd.CommandText = "select * from F202_1"
            ' If the table is missing, this throws and the fill and binding steps for that table
            ' are skipped.
            cmd.ExecuteNonQuery()
            da.SelectCommand = cmd
            da.Fill(ds, "F202_1")
            bi.DataSource = ds
            bi.DataMember = "F202_1"
        Catch ex As Exception

        End Try
        Try
            cmd1 = New OleDbCommand
            cmd1.Connection = cn
            cmd1.CommandText = "select * from challan"
            cmd1.ExecuteNonQuery()
            da1.SelectCommand = cmd1
            da1.Fill(ds1, "challan")
            bi1.DataSource = ds1
            bi1.DataMember = "challan"
        Catch ex As Exception

        End Try

        cmd2 = New OleDbCommand
        cmd2.Connection = cn
        Try
            cmd2.CommandText = "select * from perc202"
            cmd2.ExecuteNonQuery()
            da2.SelectCommand = cmd2
            da2.Fill(ds2, "perc202")
            bi2.DataSource = ds2
            bi2.DataMember = "perc202"
        Catch ex As Exception

        End Try


    End Sub

    ''' <summary>
    ''' Releases the data objects, re-enables title and calls its backclick.
    ''' </summary>
    Private Sub Frm202_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        closec()
        title.Enabled = True
        title.backclick()
    End Sub

    Private Sub Frm202_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Any failing step continues with the next one, so a missing table cannot stop the form
        ' from opening.
        On Error Resume Next
        Dim dtinfo As New Globalization.DateTimeFormatInfo
        ' Makes the masked box parse its text as day/month/year when validating it as a DateTime.
        dtinfo.ShortDatePattern = "dd/MM/yyyy"
        TextBox24.FormatProvider = dtinfo
        TextBox24.ValidatingType = GetType(System.DateTime)
        DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        CheckBox1.Checked = True

        Call checkfordb()

        ' Existing records: either show the one for the selected date or prepare a new one.
        If bi.Count > 0 Then
            bi.MoveFirst()
            found = bi.Find("fdate", title.TextBox26.Text)
            If found <> -1 Then
                Call rstotext()
                GroupBox1.Visible = True
            Else
                ' Reads the last row through bi.Position, which assumes the binding order matches
                ' the table's row order.
                bi.MoveLast()
                Dim recc As Integer = Val(ds.Tables(0).Rows(bi.Position).Item("ret202id")) + 1
                ' Starts one past the last row's ret202id and steps up until no row uses it.
                ' Example: the last id is 6 and ids 6 and 7 exist, so recc starts at 7, 7 is
                ' found, and 8 is chosen.
                Do
                    bi.MoveFirst()
                    find = bi.Find("ret202id", recc)
                    If find = -1 Then Exit Do
                    recc += 1
                Loop
                TextBox40.Text = recc

                ' + binds tighter than &, so the year is incremented before being appended, giving
                ' 31 March of the following year.
                If title.TextBox26.Text = "31/03/" & StartFrm.yr + 1 Then
                    If MsgBox("Would you like to Auto Calculate Values ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                        Call rsto205text()
                    End If
                Else
                    bi.MoveFirst()
                    ' Copies the previous-year totals from the record dated 1 April of yr, if one
                    ' exists.
                    Dim prevdate As String = "01/04/" & StartFrm.yr
                    find = bi.Find("fdate", prevdate)
                    If find <> -1 Then
                        TextBox36.Text = Val(ds.Tables(0).Rows(find).Item("stottoprevyr"))
                        TextBox38.Text = Val(ds.Tables(0).Rows(find).Item("ptottoprevyr"))
                    End If
                    Call GetPrevRetVal()
                    If title.TextBox26.Text = "01/04/" & StartFrm.yr Then
                        Call GetPrevTurnover()
                    End If
                End If
            End If
        Else
            ' No records yet, so the first return gets number 1.
            TextBox40.Text = 1
            If title.TextBox26.Text = "01/04/" & StartFrm.yr Then
                Call GetPrevTurnover()
            End If
        End If

        ' Disables these two boxes on the 1 April record and enables them otherwise.
        If title.TextBox26.Text = "01/04/" & StartFrm.yr Then
            TextBox12.Enabled = False
            TextBox37.Enabled = False
        Else
            TextBox12.Enabled = True
            TextBox37.Enabled = True
        End If

        ' Cleared after all prefilling so that the loaded values do not count as user changes.
        colvalchng = False

        Call getpsarr(sperc1, 0)
        Call getpsarr(sperc2, 1)
        Call getpsarr(pperc1, 2)

        TextBox1.Focus()

        GroupBox4.Visible = False
        GroupBox2.Visible = False
        GroupBox3.Visible = False

        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)

        FormatGrid(DataGridView1)

    End Sub

    ''' <summary>
    ''' With CheckBox1 checked (set on load), tax amounts are recomputed from the amounts and rates.
    ''' Unchecked, the tax boxes keep whatever was typed and only the totals below are recomputed.
    ''' </summary>
    Sub calculation()
        On Error Resume Next
        If CheckBox1.Checked = True Then
            ' An empty rate box leaves its tax box untouched rather than zeroing it.
            If TextBox35.Text <> "" Then TextBox3.Text = cl.valconv(Val(TextBox2.Text) * Val(TextBox35.Text) / 100)
            If TextBox6.Text <> "" Then TextBox5.Text = cl.valconv(Val(TextBox4.Text) * Val(TextBox6.Text) / 100)
            TextBox8.Text = cl.valconv(Val(TextBox2.Text) + Val(TextBox4.Text))
            TextBox7.Text = cl.valconv(Val(TextBox3.Text) + Val(TextBox5.Text))
            ' Fixed rates of 1, 4 and 12.5 percent apply to TextBox14, 15 and 16. Example: 1000 in
            ' TextBox16 gives 125 before valconv.
            TextBox21.Text = cl.valconv(Val(TextBox14.Text) / 100)
            TextBox20.Text = cl.valconv(Val(TextBox15.Text) * 4 / 100)
            TextBox19.Text = cl.valconv(Val(TextBox16.Text) * 12.5 / 100)
            If TextBox13.Text <> "" Then TextBox18.Text = cl.valconv(Val(TextBox17.Text) * Val(TextBox13.Text) / 100)
        End If
        ' Val returns 0 for empty text and stops at the first non-numeric character, so blank
        ' boxes add nothing to these sums.
        TextBox39.Text = cl.valconv(Val(TextBox14.Text) + Val(TextBox15.Text) + Val(TextBox16.Text) + Val(TextBox17.Text))
        TextBox22.Text = cl.valconv(Val(TextBox21.Text) + Val(TextBox20.Text) + Val(TextBox19.Text) + Val(TextBox18.Text))
        ' TextBox11 adds TextBox9 and TextBox10 to the amount total in TextBox39, so TextBox39
        ' must be set first.
        TextBox11.Text = cl.valconv(Val(TextBox39.Text) + Val(TextBox9.Text) + Val(TextBox10.Text))
        TextBox26.Text = cl.valconv(Val(TextBox7.Text))
        TextBox27.Text = cl.valconv(Val(TextBox22.Text))
        ' TextBox26 and TextBox27 are assigned just above, so this grand total uses the current
        ' values together with TextBox31 and TextBox30.
        TextBox28.Text = cl.valconv(Val(TextBox26.Text) + Val(TextBox27.Text) + Val(TextBox31.Text) + Val(TextBox30.Text))

    End Sub

End Class
