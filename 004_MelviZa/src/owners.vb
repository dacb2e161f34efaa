' Edits the owner details of the assessee selected on Assessessel. Load reads the city list from
' city_master.mdb into two parallel combo lists, reads the Owner table from that assessee's yearly
' Assesses_master.mdb into a DataSet, and then shows the first owner row or a blank screen. The
' integer flag decides what Button3 does: 1 inserts a new Owner row and 0 rewrites each column of
' the row whose ownerid is in TextBox21. Either way, the owner name is also copied into the
' Assesses table of the year's assesses.mdb. After a save the connections are closed and
' open_connection reloads both tables; exitfunc releases everything and recolors Assessessel's
' buttons when the form closes.
Imports System.Data
Imports System.Data.OleDb
Public Class owners
    ''' <summary>
    ''' cn, cmd, da1, ds1 and bi1 carry the Owner table of the assessee's Assesses_master.mdb; cn1,
    ''' cmd1, da, ds and bi carry city_master.
    ''' </summary>
    Private cn As New OleDbConnection
    Private cmd As OleDbCommand
    Private cn1 As New OleDbConnection
    Private cmd1 As OleDbCommand
    Private da As OleDbDataAdapter
    Private ds As DataSet
    Private bi As BindingSource
    Private da1 As OleDbDataAdapter
    Private ds1 As DataSet
    Private bi1 As BindingSource
    ''' <summary>
    ''' cn2 and cmd2 write the owner name into assesses.mdb inside Button3_Click; closec closes and
    ''' disposes them.
    ''' </summary>
    Private cn2 As New OleDbConnection
    Private cmd2 As New OleDbCommand
    ''' <summary>
    ''' 1 makes the next Button3 save an insert and 0 makes it an update; Load sets it from whether
    ''' Owner has rows, and a successful insert sets it to 0.
    ''' </summary>
    Private flag As Integer
    Private cl As New Class1
    Private no As Integer

    ''' <summary>
    ''' Opens and then closes the assessee's Assesses_master.mdb as a check that the file can be
    ''' opened. An exception here passes to Load, whose On Error Resume Next carries on with the
    ''' next statement. The path is built from StartFrm.StrDataDir, the year StartFrm.yr and
    ''' Assessessel.id, the same path open_connection uses.
    ''' </summary>
    Private Sub checkfordb()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & (StartFrm.yr) & "\" & Assessessel.id & "\Assesses_master.mdb"
        cn.Open()
        cmd = New OleDbCommand
        cmd.Connection = cn
        cn.Close()
    End Sub
    ''' <summary>
    ''' Builds fresh command, adapter, DataSet and BindingSource objects, then fills city_master
    ''' into ds and Owner into ds1, each exposed through its own BindingSource. cn and cn1 are
    ''' reused rather than recreated, so callers close them first, as Button3 and closec do; an open
    ''' OleDbConnection refuses a new ConnectionString. Under On Error Resume Next a failing step is
    ''' skipped and the later steps still run.
    ''' </summary>
    Private Sub open_connection()
        On Error Resume Next
        bi = New BindingSource
        cmd1 = New OleDbCommand
        da = New OleDbDataAdapter
        ds = New DataSet
        bi1 = New BindingSource
        cmd = New OleDbCommand
        da1 = New OleDbDataAdapter
        ds1 = New DataSet
        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\city_master.mdb"
        cn1.Open()
        cmd1.Connection = cn1
        cmd1.CommandText = "select * from city_master"
        cmd1.ExecuteNonQuery()
        da.SelectCommand = cmd1
        da.Fill(ds, "city_master")
        bi.DataSource = ds
        bi.DataMember = "city_master"
        ' The Owner file sits in a folder named by Assessessel.id under the year folder, so each
        ' assessee id reads a different file.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & (StartFrm.yr) & "\" & Assessessel.id & "\Assesses_master.mdb"
        cn.Open()
        cmd.Connection = cn
        cmd.CommandText = "select * from Owner"
        cmd.ExecuteNonQuery()
        da1.SelectCommand = cmd
        da1.Fill(ds1, "Owner")
        bi1.DataSource = ds1
        bi1.DataMember = "Owner"
    End Sub
    ''' <summary>
    ''' Walks bi from its first position to its last, adding column 0 of each city_master row to
    ''' ComboBox1 and column 1 to ComboBox2, so item i of both lists comes from the same row. With
    ''' three rows, positions 0, 1 and 2 are read and bi ends at position 2. Only Load calls it, so
    ''' the lists are not rebuilt when open_connection reloads the data after a save.
    ''' </summary>
    Private Sub initcombo()
        'Create Combo for City
        On Error Resume Next
        Dim a As Integer
        If bi.Count > 0 Then
            bi.MoveFirst()
            For a = 0 To (bi.Count - 1)
                ComboBox1.Items.Add(ds.Tables(0).Rows(bi.Position).Item(0))
                ComboBox2.Items.Add(ds.Tables(0).Rows(bi.Position).Item(1))
                bi.MoveNext()
            Next
        End If
    End Sub
    Private Sub blank()
        TextBox1.text = ""
        TextBox2.text = ""
        TextBox3.text = ""
        TextBox4.text = ""
        TextBox5.text = ""
        TextBox6.text = ""
        ComboBox1.text = ""
        ComboBox2.text = ""
        TextBox9.text = ""
        TextBox10.text = ""
        TextBox11.text = ""
        TextBox12.text = ""
        TextBox13.text = ""
        TextBox7.text = ""
        TextBox8.text = ""
        date1.text = ""
        TextBox16.text = ""
        ComboBox3.text = ""
        TextBox21.text = ""
    End Sub
    ''' <summary>
    ''' Copies the Owner row at bi1.Position into the controls by column index, in the column order
    ''' the insert in Button3_Click writes: 0 is the owner id shown in TextBox21, 1 is the assessee
    ''' id and is not shown, and 2 to 19 are the entry fields. A DBNull column can't be assigned as
    ''' text, so On Error Resume Next skips that line and the control keeps its previous text.
    ''' </summary>
    Private Sub rstotext()
        On Error Resume Next
        TextBox7.text = ds1.Tables(0).Rows(bi1.Position).Item(2)
        TextBox8.text = ds1.Tables(0).Rows(bi1.Position).Item(3)
        TextBox15.text = ds1.Tables(0).Rows(bi1.Position).Item(4)
        TextBox16.text = ds1.Tables(0).Rows(bi1.Position).Item(5)
        ComboBox3.Text = ds1.Tables(0).Rows(bi1.Position).Item(6)
        TextBox21.text = ds1.Tables(0).Rows(bi1.Position).Item(0)
        TextBox1.text = ds1.Tables(0).Rows(bi1.Position).Item(7)
        TextBox2.text = ds1.Tables(0).Rows(bi1.Position).Item(8)
        TextBox3.text = ds1.Tables(0).Rows(bi1.Position).Item(9)
        TextBox4.text = ds1.Tables(0).Rows(bi1.Position).Item(10)
        TextBox5.text = ds1.Tables(0).Rows(bi1.Position).Item(11)
        TextBox6.text = ds1.Tables(0).Rows(bi1.Position).Item(12)
        ComboBox1.Text = ds1.Tables(0).Rows(bi1.Position).Item(13)
        ComboBox2.Text = ds1.Tables(0).Rows(bi1.Position).Item(14)
        TextBox9.text = ds1.Tables(0).Rows(bi1.Position).Item(15)
        TextBox10.text = ds1.Tables(0).Rows(bi1.Position).Item(16)
        TextBox11.text = ds1.Tables(0).Rows(bi1.Position).Item(17)
        TextBox12.text = ds1.Tables(0).Rows(bi1.Position).Item(18)
        TextBox13.text = ds1.Tables(0).Rows(bi1.Position).Item(19)
    End Sub

    ''' <summary>
    ''' Picking a city fills ComboBox2 from the same city_master row: bi.Find returns the first row
    ''' whose city_name equals the text, and that row's column 1 becomes ComboBox2's text. If no row
    ''' matches, Find returns -1, Rows(-1) throws, and On Error Resume Next leaves ComboBox2
    ''' unchanged.
    ''' </summary>
    Private Sub ComboBox1_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDownClosed
        On Error Resume Next
        Dim b As Integer
        If (ComboBox1.SelectedIndex) <> -1 Then
            ComboBox1.text = ComboBox1.SelectedItem()
            b = bi.Find("city_name", ComboBox1.Text)
            ComboBox2.text = ds.Tables(0).Rows(b).Item(1)
        End If
    End Sub

    ''' <summary>
    ''' Enter runs the same lookup as DropDownClosed and then moves focus to ComboBox2; Space opens
    ''' the drop-down list.
    ''' </summary>
    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        On Error Resume Next
        If Asc(e.KeyChar) = 13 Then
            Dim b As Integer
            If (ComboBox1.SelectedIndex) <> -1 Then
                ComboBox1.Text = ComboBox1.SelectedItem()
                b = bi.Find("city_name", ComboBox1.text)
                ComboBox2.Text = ds.Tables(0).Rows(b).Item(1)
                ComboBox2.Focus()
            End If
        End If
        If Asc(e.KeyChar) = 32 Then
            ComboBox1.DroppedDown = True
        End If
    End Sub

    ''' <summary>
    ''' Closing by any route releases the data objects and re-enables Assessessel. Button4 also
    ''' reaches this handler through Close(), so exitfunc runs twice on that path.
    ''' </summary>
    Private Sub owners_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Call exitfunc()
        Assessessel.Enabled = True
    End Sub

    ''' <summary>
    ''' The order matters: checkfordb and open_connection load the data before initcombo and
    ''' rstotext read it. date1 is set before rstotext, so the stored date of birth overwrites any
    ''' copy that date1_ValueChanged has put in TextBox15.
    ''' </summary>
    Private Sub Partners_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        TextBox7.Focus()
        Me.Top = 130
        Me.Left = Assessessel.GroupBox4.Left
        Call checkfordb()
        Call open_connection()
        ' dd/MM/yyyy is the text that date1_ValueChanged copies into TextBox15.
        date1.CustomFormat = "dd/MM/yyyy"
        date1.Format = DateTimePickerFormat.Custom
        date1.text = StartFrm.CurrDate
        Call initcombo()
        ' An existing owner opens in edit mode with flag 0, showing the first row; an empty Owner
        ' table opens blank in add mode with flag 1.
        If bi1.Count > 0 Then
            bi1.MoveFirst()
            Call rstotext()
            flag = 0
        Else
            Call blank()
            If bi1.Count > 0 Then
                bi1.MoveLast()
                TextBox21.text = ds1.Tables(0).Rows(bi1.Position).Item(0) + 1
            Else
                ' With no owner rows, the new owner's id starts at 1.
                TextBox21.text = 1
            End If
            flag = 1
            TextBox7.Focus()
        End If
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub
    ''' <summary>
    ''' Saves the screen to Owner, either as one insert or as column-by-column updates chosen by
    ''' flag, then copies the owner name to the year's Assesses table and reloads. Nothing is saved
    ''' when Assessessel.flag is 2, and nothing is saved unless the name or the father's name is
    ''' filled; either one alone is enough.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If Assessessel.flag = 2 Then
            Return
        End If
        If TextBox7.text <> "" Or TextBox8.text <> "" Then
            If flag = 1 Then
                'Add record
                Try
                    ' OleDb binds ? placeholders by position and ignores the parameter names. The
                    ' AddWithValue calls must stay in Owner column order; the table's last column,
                    ' MunicNo, is not on this screen and is saved empty.
                    cmd.CommandText = "insert into Owner values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                    cmd.Parameters.Clear()
                    ' Val takes the leading number of the id text: "12" gives 12 and an empty box
                    ' gives 0.
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.Parameters.AddWithValue("@id", Assessessel.id)
                    cmd.Parameters.AddWithValue("@oname", TextBox7.text)
                    cmd.Parameters.AddWithValue("@ofname", TextBox8.text)
                    cmd.Parameters.AddWithValue("@dob", TextBox15.text)
                    cmd.Parameters.AddWithValue("@place", TextBox16.text)
                    cmd.Parameters.AddWithValue("@status", ComboBox3.text)
                    cmd.Parameters.AddWithValue("@rbf", TextBox1.text)
                    cmd.Parameters.AddWithValue("@building", TextBox2.text)
                    cmd.Parameters.AddWithValue("@rsl", TextBox3.text)
                    cmd.Parameters.AddWithValue("@alw", TextBox4.text)
                    cmd.Parameters.AddWithValue("@postoffice", TextBox5.text)
                    cmd.Parameters.AddWithValue("@taluka", TextBox6.text)
                    cmd.Parameters.AddWithValue("@city", ComboBox1.Text)
                    cmd.Parameters.AddWithValue("@district", ComboBox2.Text)
                    cmd.Parameters.AddWithValue("@pincode", TextBox9.text)
                    cmd.Parameters.AddWithValue("@tpno", TextBox10.text)
                    cmd.Parameters.AddWithValue("@faxno", TextBox11.text)
                    cmd.Parameters.AddWithValue("@emailid", TextBox12.text)
                    cmd.Parameters.AddWithValue("@website", TextBox13.text)
                    cmd.Parameters.AddWithValue("@MunicNo", "")
                    cmd.ExecuteNonQuery()
                Catch o As OleDbException
                    ' A failed insert shows this message and returns with flag still 1, so the
                    ' next click tries the insert again.
                    MsgBox("Please check all the values.")
                    Exit Sub
                End Try
                ' Copies the owner name into the Assesses row of this assessee in the year's
                ' assesses.mdb. cn2 is closed first so its ConnectionString can be set, and any
                ' failure here is dropped without a message.
                Try
                    cn2.Close()
                    cn2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & (StartFrm.yr) & "\assesses.mdb"
                    cn2.Open()
                    cmd2.Connection = cn2
                    cmd2.CommandText = "update Assesses set [oname] = ? where [id] = ?"
                    cmd2.Parameters.Clear()
                    cmd2.Parameters.AddWithValue("@oname", TextBox7.Text)
                    cmd2.Parameters.AddWithValue("@id", Assessessel.id)
                    cmd2.ExecuteNonQuery()
                Catch m As OleDbException
                End Try
                ' cn and cn1 must be closed before open_connection reassigns their connection
                ' strings. The reload brings the new row into ds1 and bi1, and flag 0 makes the
                ' next save an update of that row.
                cn.Close()
                cn1.Close()
                cmd.Dispose()
                da1.Dispose()
                ds1.Dispose()
                bi1.Dispose()
                Call open_connection()
                flag = 0
            Else
                'Edit Record
                Try
                    ' Each column is updated by its own statement inside its own Try, so a
                    ' rejected value loses only that column and the rest are still written;
                    ' failures are dropped silently. Every statement matches the row on the
                    ' ownerid read from TextBox21 through Val.
                    cmd.CommandText = "update Owner set [rbf] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@rbf", TextBox1.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [building] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@building", TextBox2.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch b As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [rsl] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@rsl", TextBox3.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [alw] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@alw", TextBox4.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [postoffice] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@postoffice", TextBox5.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [taluka] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@taluka", TextBox6.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [city] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@city", ComboBox1.Text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()

                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [district] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@district", ComboBox2.Text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()

                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [pincode] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@pincode", TextBox9.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [tpno] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@tpno", TextBox10.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [faxno] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@faxno", TextBox11.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [emailid] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@emailid", TextBox12.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [website] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@website", TextBox13.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [oname] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@oname", TextBox7.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [ofname] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@ofname", TextBox8.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [dob] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@dob", TextBox15.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [place] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@place", TextBox16.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                Try
                    cmd.CommandText = "update Owner set [status] = ? where [ownerid] = ?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@status", ComboBox3.text)
                    cmd.Parameters.AddWithValue("@ownerid", Val(TextBox21.text))
                    cmd.ExecuteNonQuery()
                Catch a As OleDbException
                End Try
                ' Same owner-name copy to assesses.mdb as after an insert.
                Try
                    cn2.Close()
                    cn2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & (StartFrm.yr) & "\assesses.mdb"
                    cn2.Open()
                    cmd2.Connection = cn2
                    cmd2.CommandText = "update Assesses set [oname] = ? where [id] = ?"
                    cmd2.Parameters.Clear()
                    cmd2.Parameters.AddWithValue("@oname", TextBox7.Text)
                    cmd2.Parameters.AddWithValue("@id", Assessessel.id)
                    cmd2.ExecuteNonQuery()
                Catch m As OleDbException
                End Try
            End If
            ' Both paths end by releasing every data object, restoring Assessessel's button colors
            ' and reopening the data; after an insert this is the second reload. rstotext is not
            ' called, so the controls keep the values that were typed.
            Call exitfunc()
            Call open_connection()
        Else
            MsgBox("Please enter atleast Owner's name and his father's name ")
        End If
    End Sub

    ''' <summary>
    ''' Disposes the adapters, DataSets, BindingSources and commands and closes all three
    ''' connections. On Error Resume Next keeps a failing step from stopping the later closes.
    ''' open_connection must run before these objects are used again.
    ''' </summary>
    Public Sub closec()
        On Error Resume Next
        bi1.Dispose()
        da1.Dispose()
        ds1.Dispose()
        bi.Dispose()
        da.Dispose()
        ds.Dispose()
        cmd2.Dispose()
        cmd1.Dispose()
        cmd.Dispose()
        cn2.Close()
        cn1.Close()
        cn.Close()
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Call exitfunc()
        Assessessel.Enabled = True
        Close()
    End Sub
    ''' <summary>
    ''' Releases the data objects through closec, sets Assessessel's Button10 to Beige, and sets
    ''' Button1 to Linen when Assessessel.buttonflg is 1, otherwise Button2.
    ''' </summary>
    Public Sub exitfunc()
        On Error Resume Next
        Call closec()
        If Assessessel.buttonflg = 1 Then
            Assessessel.Button10.BackColor() = Color.Beige
            Assessessel.Button1.BackColor() = Color.Linen
        Else
            Assessessel.Button10.BackColor() = Color.Beige
            Assessessel.Button2.BackColor() = Color.Linen
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus in entry order: TextBox7, TextBox8, TextBox15, TextBox16, ComboBox3,
    ''' TextBox1 to TextBox6, ComboBox1, ComboBox2, TextBox9 to TextBox13, then Button3. Each
    ''' handler below holds one step of that order.
    ''' </summary>
    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox8.Focus()
        End If
    End Sub

    Private Sub TextBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox15.Focus()
        End If
    End Sub

    ''' <summary>
    ''' When numbercheck returns 0 the key is overwritten, unless it is '/' (code 47), the separator
    ''' in the dd/MM/yyyy text. The Enter test reads e.KeyChar after that overwrite, so Enter moves
    ''' focus only if it passed the check.
    ''' </summary>
    Private Sub TextBox15_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            If Asc(e.KeyChar) <> 47 Then
                e.KeyChar = ""
            End If
        End If
        If Asc(e.KeyChar) = 13 Then
            TextBox16.Focus()
        End If
    End Sub

    Private Sub TextBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox16.KeyPress
        If Asc(e.KeyChar) = 13 Then
            ComboBox3.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus to TextBox1, the same target that ComboBox3 and TextBox21 use.
    ''' </summary>
    Private Sub TextBox17_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 13 Then
            TextBox1.Focus()

        End If
    End Sub

    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox2.Focus()

        End If
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox3.Focus()

        End If
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox4.Focus()

        End If
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox5.Focus()

        End If
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox6.Focus()

        End If
    End Sub

    Private Sub TextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        If Asc(e.KeyChar) = 13 Then
            ComboBox1.Focus()

        End If
    End Sub

    ''' <summary>
    ''' Space opens the list, as in ComboBox1 and ComboBox3; Enter moves on to TextBox9.
    ''' </summary>
    Private Sub ComboBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox2.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox9.Focus()
        End If
        If Asc(e.KeyChar) = 32 Then
            ComboBox2.DroppedDown = True
        End If
    End Sub
    Private Sub ComboBox2_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.DropDownClosed
        If (ComboBox1.SelectedIndex) <> -1 Then
            ComboBox2.Text = ComboBox2.SelectedItem()
        End If
    End Sub

    ''' <summary>
    ''' Keys for which numbercheck returns 0 are overwritten, with no '/' exception here. As in
    ''' TextBox15_KeyPress, Enter moves focus only if numbercheck did not return 0 for it.
    ''' </summary>
    Private Sub TextBox9_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox9.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
        If Asc(e.KeyChar) = 13 Then
            TextBox10.Focus()
        End If
    End Sub

    Private Sub TextBox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox10.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox11.Focus()
        End If
    End Sub

    Private Sub TextBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox11.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox12.Focus()
        End If
    End Sub

    Private Sub TextBox12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox12.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox13.Focus()
        End If
    End Sub

    Private Sub TextBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        If Asc(e.KeyChar) = 13 Then
            Button3.Focus()
        End If
    End Sub

    Private Sub ComboBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox3.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox1.Focus()
        End If
        If Asc(e.KeyChar) = 32 Then
            ComboBox3.DroppedDown = True
        End If
    End Sub

    ''' <summary>
    ''' Copies the picker's dd/MM/yyyy text into TextBox15, the box saved as dob, each time the
    ''' value changes.
    ''' </summary>
    Private Sub date1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles date1.ValueChanged
        TextBox15.text = date1.text
    End Sub

    ''' <summary>
    ''' This is the handler bound to TextBox15.KeyPress by its Handles clause; Enter moves on to
    ''' TextBox16.
    ''' </summary>
    Private Sub TextBox15_KeyPress2(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox15.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox16.Focus()
        End If
    End Sub

    ''' <summary>
    ''' Enter in the owner-id box jumps to TextBox1.
    ''' </summary>
    Private Sub TextBox21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox21.KeyPress
        If Asc(e.KeyChar) = 13 Then
            TextBox1.Focus()
        End If
    End Sub
End Class
