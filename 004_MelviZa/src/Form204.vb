' Edits one period's F204 record for the selected assessee, stored in an Access file chosen by
' StartFrm.StrDataDir, StartFrm.yr and Assessessel.id, along with a grid of installment rows kept
' in amt204 through Amt204TableAdapter. On load, checkfordb opens the connection and fills ds;
' rstotext then copies the row whose fdate matches title.TextBox26 into the text boxes, or a new
' ret204id is proposed instead. The header record is written by save, which deletes and then
' re-inserts the row for that fdate. The installment rows follow a button cycle: Button2 starts a
' new row with flag 0, Button4 starts an edit with flag 1, Button3 commits by checking flag, and
' Button5 cancels. The fields no, found and flag are shared between these handlers.
Imports System.Data.OleDb
Public Class NewFrm204
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim cmd1 As New OleDbCommand
    Dim cmd2 As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim da1 As New OleDbDataAdapter
    Dim da2 As New OleDbDataAdapter
    Dim ds As New DataSet
    Dim ds1 As New DataSet
    Dim ds2 As New DataSet
    Dim no As Double
    Dim cl As New Class1
    Dim bi As New BindingSource
    Dim bi1 As New BindingSource
    Dim bi2 As New BindingSource
    Dim found As Integer
    Dim flag As Integer
    Dim i As Integer
    ''' <summary>
    ''' Rebuilds the commands, adapters, datasets and binding sources so every call starts from a
    ''' fresh snapshot of F204. Closing first lets the connection string be reassigned on each call.
    ''' An open failure is caught and left silent, and a failed fill leaves ds empty, so bi.Count is
    ''' 0.
    ''' </summary>
    Public Sub checkfordb()
        cmd = New OleDbCommand
        bi = New BindingSource
        ds = New DataSet
        da = New OleDbDataAdapter
        cmd1 = New OleDbCommand
        bi1 = New BindingSource
        ds1 = New DataSet
        da1 = New OleDbDataAdapter
        Try
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
            cn.Open()
        Catch ex As OleDbException
        End Try
        cmd = New OleDbCommand
        cmd.Connection = cn
        Try
            ' Loads every F204 row for this assessee's file. bi is the list that Load searches by
            ' fdate, and rstotext reads from the same ds.
            cmd.CommandText = "select * from F204"
            cmd.ExecuteNonQuery()
            da.SelectCommand = cmd
            da.Fill(ds, "F204")
            bi.DataSource = ds
            bi.DataMember = "F204"
        Catch ex As Exception
        End Try
        cmd1 = New OleDbCommand
        cmd1.Connection = cn
    End Sub

    Private Sub Form204_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        closec()
        title.Enabled = True
        title.backclick()
    End Sub

    ''' <summary>
    ''' Each date picker is set to dd/MM/yyyy. Assigning Value can raise the ValueChanged handlers
    ''' below, which copy the date into the paired text box. rstotext runs later, so a record found
    ''' in F204 overwrites those defaults with its stored dates.
    ''' </summary>
    Private Sub Form204_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        date1.CustomFormat = "dd/MM/yyyy"
        date1.Format = DateTimePickerFormat.Custom
        date1.Value = StartFrm.CurrDate

        date2.CustomFormat = "dd/MM/yyyy"
        date2.Format = DateTimePickerFormat.Custom
        date2.Value = StartFrm.CurrDate

        date3.CustomFormat = "dd/MM/yyyy"
        date3.Format = DateTimePickerFormat.Custom
        date3.Value = StartFrm.CurrDate

        date4.CustomFormat = "dd/MM/yyyy"
        date4.Format = DateTimePickerFormat.Custom
        date4.Value = StartFrm.CurrDate

        date5.CustomFormat = "dd/MM/yyyy"
        date5.Format = DateTimePickerFormat.Custom
        date5.Value = StartFrm.CurrDate


        date6.CustomFormat = "dd/MM/yyyy"
        date6.Format = DateTimePickerFormat.Custom
        date6.Value = StartFrm.CurrDate
        checkfordb()

        Amt204TableAdapter.Connection = cn
        ' bi.Find returns a list index or -1. bi has no sort or filter, so that index is also the
        ' row index that rstotext uses in ds.Tables(0).
        If bi.Count > 0 Then
            bi.MoveFirst()
            found = bi.Find("fdate", title.TextBox26.Text)
            If found <> -1 Then
                GroupBox1.Visible = True
                rstotext()
                ' Shows only the installment rows that belong to this record's ret204id.
                Amt204TableAdapter.FillBy(Form204rDs.amt204, TextBox24.Text)
            Else
                ' No row exists yet for this period, so the next id comes from the last row. For
                ' example, a last ret204id of 7 gives 8. That row's usedef is carried into
                ' availtot as the amount already available.
                bi.MoveLast()
                TextBox24.Text = Val(ds.Tables(0).Rows(bi.Position).Item("ret204id")) + 1
                availtot.Text = Val(ds.Tables(0).Rows(bi.Position).Item("usedef"))
            End If
        Else
            ' With an empty table the first record gets id 1.
            TextBox24.Text = 1
        End If
        GroupBox2.Visible = False
        Call disable()
        Button3.Enabled = False
        tissue.Focus()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub
    ''' <summary>
    ''' Recomputes the derived totals whenever one of the amount boxes loses focus. For example,
    ''' defamt 5000 plus addamt 1000 gives total 6000; with availtot 2500, baldef is 3500; instamt
    ''' 800 minus paidamt 300 gives remamt 500. Each result is passed through cl.valconv before it
    ''' is shown.
    ''' </summary>
    Private Sub cal()
        On Error Resume Next
        total.Text = cl.valconv(Val(defamt.Text) + Val(addamt.Text))

        baldef.Text = cl.valconv(Val(total.Text) - Val(availtot.Text))


        remamt.Text = cl.valconv(Val(instamt.Text) - Val(paidamt.Text))

    End Sub
    Private Sub enable()
        instdate.Enabled = True
        instamt.Enabled = True
        paidamt.Enabled = True
        remamt.Enabled = True
    End Sub
    Private Sub disable()
        instdate.Enabled = False
        instamt.Enabled = False
        paidamt.Enabled = False
        remamt.Enabled = False
    End Sub

    ''' <summary>
    ''' Copies row found of ds into the header and the tax, interest and penalty boxes. Under On
    ''' Error Resume Next, a column that fails to convert, such as a DBNull, leaves its box
    ''' unchanged and the remaining fields still load.
    ''' </summary>
    Private Sub rstotext()
        On Error Resume Next
        TextBox24.Text = ds.Tables(0).Rows(found).Item("ret204id")
        tissue.Text = ds.Tables(0).Rows(found).Item("issuedby")
        tissueno.Text = ds.Tables(0).Rows(found).Item("no")
        tissuedate.Text = ds.Tables(0).Rows(found).Item("date")
        tperfrom.Text = ds.Tables(0).Rows(found).Item("perfdef")
        tperto.Text = ds.Tables(0).Rows(found).Item("pertdef")
        defamt.Text = ds.Tables(0).Rows(found).Item("amtgrtd")
        addamt.Text = ds.Tables(0).Rows(found).Item("addamt")
        addamtdate.Text = ds.Tables(0).Rows(found).Item("dateaddamt")
        total.Text = ds.Tables(0).Rows(found).Item("total")
        availtot.Text = ds.Tables(0).Rows(found).Item("totavail")
        baldef.Text = ds.Tables(0).Rows(found).Item("baldef")
        availment.Text = ds.Tables(0).Rows(found).Item("availment")

        tx11.Text = ds.Tables(0).Rows(found).Item("tx11")
        int11.Text = ds.Tables(0).Rows(found).Item("interest11")
        penlt11.Text = ds.Tables(0).Rows(found).Item("penalty11")
        tx12.Text = ds.Tables(0).Rows(found).Item("tx12")
        int12.Text = ds.Tables(0).Rows(found).Item("interest12")
        penlt12.Text = ds.Tables(0).Rows(found).Item("penalty12")
        TextBox1.Text = ds.Tables(0).Rows(found).Item("resno")
        TextBox2.Text = ds.Tables(0).Rows(found).Item("resdate")

    End Sub

    ''' <summary>
    ''' Commits the installment being edited. Empty amount boxes become 0 before they reach the
    ''' adapter. flag 0, set by Button2, inserts a row under the current ret204id; flag 1, set by
    ''' Button4, updates the row keyed by amtid in TextBox23 and ret204id in TextBox24.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        If instamt.Text = "" Then instamt.Text = 0
        If paidamt.Text = "" Then paidamt.Text = 0
        If remamt.Text = "" Then remamt.Text = 0
        If flag = 0 Then
            Amt204TableAdapter.InsertQuery(Assessessel.id, TextBox24.Text, TextBox23.Text, instdate.Text, instamt.Text, paidamt.Text, remamt.Text)
        Else
            Amt204TableAdapter.UpdateQuery(instdate.Text, instamt.Text, paidamt.Text, remamt.Text, TextBox23.Text, TextBox24.Text)
            disamtcntr()
        End If
        ' Reloads the grid so it shows the committed row, then returns the buttons to browse mode.
        Amt204TableAdapter.FillBy(Form204rDs.amt204, TextBox24.Text)
        Button3.Enabled = False
        Button2.Enabled = True
        Button4.Enabled = True
        Button8.Enabled = True
        DataGridView1.Enabled = True
        disable()
        DataGridView1.Focus()

    End Sub
    Private Sub disamtcntr()
        instdate.Enabled = False
        instamt.Enabled = False
        paidamt.Enabled = False
        remamt.Enabled = False
    End Sub
    ''' <summary>
    ''' save() runs first, so the F204 header row for this period is written before any installment
    ''' row is added under its ret204id.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next

        save()
        flag = 0
        Dim nextid As Integer
        ' The new amtid is one more than the amtid of the last loaded row, so a last amtid of 3
        ' gives 4. When the grid is empty the new row gets 1.
        If Amt204BindingSource.Count > 0 Then
            Amt204BindingSource.MoveLast()
            nextid = Val(Form204rDs.Tables(0).Rows(Amt204BindingSource.Position).Item("amtid")) + 1
        Else
            nextid = 1
        End If
        TextBox23.Text = ""
        TextBox23.Text = nextid

        instdate.Text = ""
        instamt.Text = ""
        paidamt.Text = ""
        remamt.Text = ""
        enable()
        ' Disabling the grid and Button2, Button4 and Button8 leaves Button3 (commit) and Button5
        ' (cancel) as the ways out of add mode.
        DataGridView1.Enabled = False

        Button3.Enabled = True
        Button2.Enabled = False
        Button4.Enabled = False
        Button8.Enabled = False
        instdate.Focus()
    End Sub
    ''' <summary>
    ''' Disposes the objects that checkfordb created and closes the shared connection. save calls
    ''' this at its end, so a later save reopens the connection through checkfordb. FormClosing also
    ''' calls it, which can run it twice in a row; On Error Resume Next absorbs any errors from
    ''' that.
    ''' </summary>
    Public Sub closec()
        On Error Resume Next
        bi.Dispose()
        ds.Dispose()
        da.Dispose()
        cmd.Dispose()

        bi1.Dispose()
        ds1.Dispose()
        da1.Dispose()
        cmd1.Dispose()

        cn.Close()
    End Sub

    ''' <summary>
    ''' Puts 0 into each empty amount box. The boxes are passed through Val in save, so a 0 is what
    ''' gets stored for each of them.
    ''' </summary>
    Private Sub blankt()
        If (defamt.Text = "") Then
            defamt.Text = 0
        End If
        If (addamt.Text = "") Then
            addamt.Text = 0
        End If
        If (total.Text = "") Then
            total.Text = 0
        End If
        If (availtot.Text = "") Then
            availtot.Text = 0
        End If
        If (baldef.Text = "") Then
            baldef.Text = 0
        End If
        If (availment.Text = "") Then
            availment.Text = 0
        End If
        If (tx11.Text = "") Then
            tx11.Text = 0
        End If
        If (int11.Text = "") Then
            int11.Text = 0
        End If
        If (penlt11.Text = "") Then
            penlt11.Text = 0
        End If
        If (tx12.Text = "") Then
            tx12.Text = 0
        End If
        If (int12.Text = "") Then
            int12.Text = 0
        End If
        If (penlt12.Text = "") Then
            penlt12.Text = 0
        End If
    End Sub

    ''' <summary>
    ''' Saves the header, re-enables the title form and closes. Me.Close raises FormClosing, which
    ''' runs closec and backclick again.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        save()
        title.Enabled = True
        title.backclick()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Replaces the F204 row for the current period: the row matching fdate is deleted and a full
    ''' row is inserted in its place. A period therefore holds at most one row written by this form.
    ''' </summary>
    Private Sub save()
        On Error Resume Next
        checkfordb()
        cmd.CommandText = "delete * from F204 where [fdate] = ?"
        cmd.Parameters.AddWithValue("@fdate", title.TextBox26.Text)
        cmd.ExecuteNonQuery()
        ' Clearing the parameters is required because the insert reuses cmd. OLE DB binds
        ' parameters by position, not by name, so a leftover fdate value would shift every insert
        ' value by one place.
        cmd.Parameters.Clear()

        ' usedef is worked out before blankt runs. Val treats an empty box as 0, so availment 400
        ' and availtot 2500 give 2900. no is recalculated here because the KeyPress handlers
        ' overwrite it.
        no = cl.valconv(Val(availment.Text) + Val(availtot.Text))

        blankt()

        ' The statement has no column list, so the order of the AddWithValue calls below must
        ' match the placeholders and the column order of F204. The third column is always written
        ' as the literal '1'.
        cmd.CommandText = "insert into F204 values(?,?,'1',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
        cmd.Parameters.AddWithValue("@id", Assessessel.id)
        cmd.Parameters.AddWithValue("@ret204id", TextBox24.Text)
        cmd.Parameters.AddWithValue("@issuedby", tissue.Text)
        cmd.Parameters.AddWithValue("@no", tissueno.Text)
        cmd.Parameters.AddWithValue("@date", tissuedate.Text)
        cmd.Parameters.AddWithValue("@perfdef", tperfrom.Text)
        cmd.Parameters.AddWithValue("@pertdef", tperto.Text)
        cmd.Parameters.AddWithValue("@amtgrtd", Val(defamt.Text))
        cmd.Parameters.AddWithValue("@addamt", Val(addamt.Text))
        cmd.Parameters.AddWithValue("@dateaddamt", addamtdate.Text)
        cmd.Parameters.AddWithValue("@total", Val(total.Text))
        cmd.Parameters.AddWithValue("@totavail", Val(availtot.Text))
        cmd.Parameters.AddWithValue("@baldef", Val(baldef.Text))
        cmd.Parameters.AddWithValue("@availment", Val(availment.Text))
        cmd.Parameters.AddWithValue("@tx11", Val(tx11.Text))
        cmd.Parameters.AddWithValue("@interest11", Val(int11.Text))
        cmd.Parameters.AddWithValue("@penalty11", Val(penlt11.Text))
        cmd.Parameters.AddWithValue("@tx12", Val(tx12.Text))
        cmd.Parameters.AddWithValue("@interest12", Val(int12.Text))
        cmd.Parameters.AddWithValue("@penalty12", Val(penlt12.Text))
        cmd.Parameters.AddWithValue("@fdate", title.TextBox26.Text)
        cmd.Parameters.AddWithValue("@tdate", title.TextBox27.Text)
        cmd.Parameters.AddWithValue("@usedef", no)
        cmd.Parameters.AddWithValue("@resno", TextBox1.Text)
        cmd.Parameters.AddWithValue("@resdate", TextBox2.Text)
        cmd.ExecuteNonQuery()
        ' Closes the connection after each save; checkfordb reopens it on the next call.
        closec()
    End Sub
    ''' <summary>
    ''' flag is set to 1 even if no row is selected. When instdate is empty, the only thing that
    ''' happens is the message; edit mode is not entered.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        flag = 1

        If instdate.Text = "" Then
            MsgBox("Please Select the Details")
        Else
            enable()
            DataGridView1.Enabled = False
            Button3.Enabled = True
            Button2.Enabled = False
            Button4.Enabled = False
            Button8.Enabled = False

        End If
        instdate.Focus()
    End Sub
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click

        GroupBox1.Visible = True
        GroupBox2.Visible = False
        tissue.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox2.Visible = True
        GroupBox1.Visible = False
        tx11.Focus()
    End Sub

    ''' <summary>
    ''' Places the form just under Assesses' menu strip and title's Panel1 and Panel3, and to the
    ''' right of title's Panel6. This runs on every repaint, so the form goes back to that position
    ''' whenever it is painted.
    ''' </summary>
    Private Sub Form204_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        Me.Top = Assesses.MenuStrip1.Top + Assesses.MenuStrip1.Height + title.Panel1.Height + title.Panel3.Height
        Me.Left = title.Panel6.Width

    End Sub

    ''' <summary>
    ''' Closes without calling save, so any unsaved header edits are discarded.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        closec()
        title.Enabled = True
        title.backclick()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Cancels add or edit mode without writing anything. The grid's Enabled state is not changed
    ''' here.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Button2.Enabled = True
        Button4.Enabled = True
        Button8.Enabled = True
        Button3.Enabled = False
        disamtcntr()
    End Sub

    ''' <summary>
    ''' The same filter is used on every numeric box. When cl.numbercheck returns 0 for the key's
    ''' character code, the key is replaced with an empty character and is blocked. The result is
    ''' stored in the shared field no, which is why save recalculates no before it uses it.
    ''' </summary>
    Private Sub defamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles defamt.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub
    Private Sub addamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles addamt.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub total_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles total.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub availtot_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles availtot.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub baldef_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles baldef.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub availment_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles availment.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub instdate_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)
        If Asc(e.KeyChar) = 13 Then
            instamt.Focus()
        End If
    End Sub

    Private Sub instamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles instamt.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub
    Private Sub paidamt_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles paidamt.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If

    End Sub
    ''' <summary>
    ''' A single handler serves every amount box, so leaving any one of them refreshes total, baldef
    ''' and remamt together.
    ''' </summary>
    Private Sub TextBox7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles defamt.LostFocus, addamt.LostFocus, total.LostFocus, availment.LostFocus, baldef.LostFocus, remamt.LostFocus, instamt.LostFocus, paidamt.LostFocus, availtot.LostFocus
        cal()
    End Sub

    ''' <summary>
    ''' Arrow keys and Enter move focus by sending Tab or Shift+Tab. F10 triggers the save-and-close
    ''' path of Button7.
    ''' </summary>
    Private Sub tx11_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tx11.KeyDown, tx12.KeyDown, int11.KeyDown, penlt11.KeyDown, int12.KeyDown, penlt12.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.F10
                Button7_Click(sender, e)
        End Select
    End Sub
    Private Sub tx11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx11.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub
    Private Sub int11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles int11.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub
    Private Sub penlt11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles penlt11.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub

    Private Sub tx12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx12.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub
    Private Sub int12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles int12.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub
    Private Sub penlt12_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles penlt12.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = ""
        End If
    End Sub
    ''' <summary>
    ''' Deletes the installment row keyed by amtid in TextBox23 and ret204id in TextBox24, then
    ''' reloads the grid for the same ret204id.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        On Error Resume Next
        Amt204TableAdapter.DeleteQuery(TextBox23.Text, TextBox24.Text)
        Amt204TableAdapter.FillBy(Form204rDs.amt204, TextBox24.Text)
        disamtcntr()
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' Each date picker copies its formatted text into the text box paired with it. Those boxes,
    ''' not the pickers, are what save and Button3 store.
    ''' </summary>
    Private Sub date1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date1.ValueChanged
        addamtdate.Text = date1.Text
    End Sub

    Private Sub date2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date2.ValueChanged
        TextBox2.Text = date2.Text
    End Sub

    Private Sub date3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date3.ValueChanged
        tperfrom.Text = date3.Text
    End Sub

    Private Sub date4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date4.ValueChanged
        tperto.Text = date4.Text
    End Sub

    Private Sub date5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date5.ValueChanged
        tissuedate.Text = date5.Text
    End Sub

    Private Sub date6_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date6.ValueChanged
        instdate.Text = date6.Text
    End Sub

    ''' <summary>
    ''' Keyboard navigation for the header fields. Down and Enter move forward, Up moves back, and
    ''' F10 saves and closes through Button7.
    ''' </summary>
    Private Sub tissue_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles tissue.KeyDown, tissueno.KeyDown, tissuedate.KeyDown, tperfrom.KeyDown, tperto.KeyDown, addamtdate.KeyDown, TextBox2.KeyDown, TextBox1.KeyDown, Button7.KeyDown, availment.KeyDown, baldef.KeyDown, availtot.KeyDown, total.KeyDown, addamt.KeyDown, defamt.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.F10
                Button7_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' Grid shortcuts: F2 adds a row, F3 edits, F4 deletes and F10 cancels, calling the matching
    ''' button handlers.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                Button2_Click(sender, e)
            Case Keys.F3
                Button4_Click(sender, e)
            Case Keys.F4
                Button8_Click(sender, e)
            Case Keys.F10
                Button5_Click(sender, e)
        End Select
    End Sub

    ''' <summary>
    ''' In the installment fields, F10 commits through Button3 instead of saving the whole form.
    ''' </summary>
    Private Sub instdate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles instdate.KeyDown, remamt.KeyDown, paidamt.KeyDown, instamt.KeyDown, Button3.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.F10
                Button3_Click(sender, e)
        End Select
    End Sub
End Class
