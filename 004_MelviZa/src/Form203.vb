' Edits the F203 record for one period in a per-assessee Access database, keyed by the period
' start date in title.TextBox26. Load formats five date pickers and calls checkfordb to open the
' shared connection and fill the F203 and challan tables. It then either copies the matching row
' into the text boxes through rstotext, or starts a new record from the last row. Two group boxes
' act as pages switched by Button1 and Button10. Button3 saves by deleting the period's rows and
' inserting one fresh row, reusing cmd on the still-open connection, and only then calls closec.
Imports System.Data.OleDb

Public Class NewFrm203
    ''' <summary>
    ''' Shared by every command in the form; checkfordb opens it and closec closes it, so saving
    ''' must happen between those two calls.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd, cmd1, cmd2 As New OleDbCommand
    Dim da, da1, da2 As New OleDbDataAdapter
    Dim ds, ds1, ds2 As New DataSet
    ''' <summary>
    ''' Scratch value: every KeyPress handler overwrites it with the numbercheck result, so it holds
    ''' the used-exemption total only between its assignment and the insert in Button3_Click.
    ''' </summary>
    Dim no As Double
    Dim cl As New Class1
    Dim bi, bi1, bi2 As New BindingSource
    ''' <summary>
    ''' Row index returned by bi.Find, or -1 when no row matches; rstotext uses it directly as an
    ''' index into ds.Tables(0).Rows, which lines up with the binding source while the view is
    ''' unsorted and unfiltered.
    ''' </summary>
    Dim found As Integer
    Public Sub checkfordb()
        Try
            cn.Close()
            ' The path is built from the data directory, year and assessee id, so each assessee
            ' and year has a separate database; closing first lets the sub run again on an
            ' already-open connection, and an open failure is swallowed, leaving the fills below
            ' to fail inside their own Catch blocks.
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
            cn.Open()
        Catch ex As OleDb.OleDbException
        End Try

        cmd = New OleDbCommand
        cmd.Connection = cn

        Try
            cmd.CommandText = "select * from F203"
            cmd.ExecuteNonQuery()
            ' cmd stays attached to cn after the fill, and Button3_Click later reuses it for the
            ' delete and insert.
            da.SelectCommand = cmd
            da.Fill(ds, "F203")
            bi.DataSource = ds
            bi.DataMember = "F203"


        Catch ex As Exception

        End Try

        ' Loaded in its own Try, so a failure here leaves the F203 binding already in place.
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
    End Sub
    ''' <summary>
    ''' Runs before Me.Close in both buttons and again from FormClosing; On Error Resume Next lets
    ''' every Dispose and the final Close run even when an earlier call raises on the repeated pass.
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
    ''' Writes 0 into empty amount boxes before saving so the form shows a number in each one; Val
    ''' of an empty string is already 0, so the stored values do not change.
    ''' </summary>
    Private Sub blankt()
        If exempamt.Text = "" Then exempamt.Text = 0
        If addamt.Text = "" Then addamt.Text = 0
        If exemptot.Text = "" Then exemptot.Text = 0
        If totgrnt.Text = "" Then totgrnt.Text = 0
        If totavail.Text = "" Then totavail.Text = 0
        If exempbal.Text = "" Then exempbal.Text = 0
        If availment.Text = "" Then availment.Text = 0
        If tx13.Text = "" Then tx13.Text = 0
        If int13.Text = "" Then int13.Text = 0
        If pen13.Text = "" Then pen13.Text = 0
        If tx14.Text = "" Then tx14.Text = 0
        If int14.Text = "" Then int14.Text = 0
        If pen14.Text = "" Then pen14.Text = 0
    End Sub
    ''' <summary>
    ''' exemptot must be updated before totgrnt and exempbal read it, e.g. exempamt 5000 + addamt
    ''' 1000 = 6000 total granted, and with totavail 2500 the balance is 3500; valconv formats each
    ''' result.
    ''' </summary>
    Private Sub cal()
        On Error Resume Next
        exemptot.Text = cl.valconv(Val(exempamt.Text) + Val(addamt.Text))
        totgrnt.Text = cl.valconv(Val(exemptot.Text))
        exempbal.Text = cl.valconv(Val(totgrnt.Text) - Val(totavail.Text))
    End Sub
    ''' <summary>
    ''' The title form is re-enabled and told to go back, since this form is used while title is
    ''' disabled.
    ''' </summary>
    Private Sub Form203_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        closec()
        title.Enabled = True
        title.backclick()
    End Sub
    Private Sub Form203_HelpRequested(ByVal sender As Object, ByVal hlpevent As System.Windows.Forms.HelpEventArgs) Handles Me.HelpRequested

    End Sub
    Private Sub Form203_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next

        ' The dd/MM/yyyy format also fixes the text that the ValueChanged handlers copy into the
        ' date text boxes, so saved dates use this layout; setting Value may fire those handlers
        ' and prefill the boxes before rstotext overwrites them.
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

        checkfordb()

        ' There are three cases: a row for this period is loaded for editing; with no match, the
        ' next id is the last id + 1 and totavail carries forward the last usedexemp (last row 4
        ' with 2500 gives id 5 and totavail 2500); with an empty table the id starts at 1.
        If bi.Count > 0 Then
            bi.MoveFirst()
            ' Matches the fdate column against the period start text as it appears in the title
            ' form.
            found = bi.Find("fdate", title.TextBox26.Text)
            If found <> -1 Then
                rstotext()
                GroupBox1.Visible = True
            Else
                bi.MoveLast()
                TextBox25.Text = Val(ds.Tables(0).Rows(bi.Position).Item("ret203id")) + 1
                totavail.Text = Val(ds.Tables(0).Rows(bi.Position).Item("usedexemp"))
            End If
        Else
            TextBox25.Text = 1
        End If
        elissued.Focus()
        ' The first page is shown in every case; exemptot is disabled because cal computes it.
        GroupBox1.Visible = True
        GroupBox2.Visible = False
        exemptot.Enabled = False
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub
    ''' <summary>
    ''' Copies the row at index found into the boxes; On Error Resume Next skips any column whose
    ''' value cannot be assigned, such as a null, and carries on with the rest.
    ''' </summary>
    Private Sub rstotext()
        On Error Resume Next
        TextBox25.Text = ds.Tables(0).Rows(found)("ret203id")
        elissued.Text = ds.Tables(0).Rows(found)("elegissuedby")
        elcerti.Text = ds.Tables(0).Rows(found)("elegcertno")
        eldate.Text = ds.Tables(0).Rows(found)("elegdate")

        certissued.Text = ds.Tables(0).Rows(found)("certissuedby")
        certi.Text = ds.Tables(0).Rows(found)("certno")
        certdate.Text = ds.Tables(0).Rows(found)("certdate")

        rentno.Text = ds.Tables(0).Rows(found)("relevantno")
        grntfper.Text = ds.Tables(0).Rows(found)("grtdfper")
        grnttper.Text = ds.Tables(0).Rows(found)("grtdtper")

        exempamt.Text = ds.Tables(0).Rows(found)("exempamt")
        addamt.Text = ds.Tables(0).Rows(found)("addexempamt")
        addcert.Text = ds.Tables(0).Rows(found)("exempcertno")
        addcertdate.Text = ds.Tables(0).Rows(found)("exempdate")

        exemptot.Text = ds.Tables(0).Rows(found)("totexempamt")
        totavail.Text = ds.Tables(0).Rows(found)("totavailamt")
        exempbal.Text = ds.Tables(0).Rows(found)("balamt")
        availment.Text = ds.Tables(0).Rows(found)("availment")
        tx13.Text = ds.Tables(0).Rows(found)("tx13")
        int13.Text = ds.Tables(0).Rows(found)("interest13")
        pen13.Text = ds.Tables(0).Rows(found)("penalty13")
        tx14.Text = ds.Tables(0).Rows(found)("tx14")
        int14.Text = ds.Tables(0).Rows(found)("interest14")
        pen14.Text = ds.Tables(0).Rows(found)("penalty14")
    End Sub
    ''' <summary>
    ''' Goes back from the second page to the first.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        GroupBox1.Visible = True
        elissued.Focus()

        GroupBox2.Visible = False
    End Sub

    ''' <summary>
    ''' Moves to the second page, carrying the total exemption into the total granted box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox2.Visible = True

        totgrnt.Text = Val(exemptot.Text)
        totavail.Focus()
        GroupBox1.Visible = False
    End Sub

    ''' <summary>
    ''' Replaces rather than updates: every F203 row for this period is deleted and one new row is
    ''' inserted. With On Error Resume Next each step runs regardless of earlier failures, and the
    ''' form closes afterwards either way.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        cmd.Parameters.Clear()
        cmd.CommandText = "delete * from F203 where [fdate] = ?"
        cmd.Parameters.AddWithValue("@fdate", title.TextBox26.Text)
        cmd.ExecuteNonQuery()
        ' Running total of exemption used so far, saved as usedexemp, which the next new period's
        ' Load reads back into totavail, e.g. totavail 2500 + availment 1000 = 3500.
        no = cl.valconv(Val(availment.Text) + Val(totavail.Text))


        blankt()

        cmd.Parameters.Clear()
        ' Positional insert: OleDb binds the ? markers by the order the parameters are added, not
        ' by their names, so the AddWithValue calls must follow F203's column order, with the
        ' third column fixed to '1'.
        cmd.CommandText = "insert into F203 values(?,?,'1',?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
        cmd.Parameters.AddWithValue("@id", Assessessel.id)
        cmd.Parameters.AddWithValue("@ret203id", TextBox25.Text)
        cmd.Parameters.AddWithValue("@elegissuedby", elissued.Text)
        cmd.Parameters.AddWithValue("@elegcertno", elcerti.Text)
        cmd.Parameters.AddWithValue("@elegdate", eldate.Text)
        cmd.Parameters.AddWithValue("@certissuedby", certissued.Text)
        cmd.Parameters.AddWithValue("@certno", certi.Text)
        cmd.Parameters.AddWithValue("@certdate", certdate.Text)
        cmd.Parameters.AddWithValue("@relevantno", rentno.Text)
        cmd.Parameters.AddWithValue("@grtdfper", grntfper.Text)
        cmd.Parameters.AddWithValue("@grtdtper", grnttper.Text)
        cmd.Parameters.AddWithValue("@exempamt", Val(exempamt.Text))
        cmd.Parameters.AddWithValue("@addexempamt", Val(addamt.Text))
        cmd.Parameters.AddWithValue("@exempcertno", addcert.Text)
        cmd.Parameters.AddWithValue("@exempdate", addcertdate.Text)
        cmd.Parameters.AddWithValue("@totexempamt", Val(exemptot.Text))
        cmd.Parameters.AddWithValue("@totavailamt", Val(totavail.Text))
        cmd.Parameters.AddWithValue("@balamt", Val(exempbal.Text))
        cmd.Parameters.AddWithValue("@availment", Val(availment.Text))
        cmd.Parameters.AddWithValue("@tx13", Val(tx13.Text))
        cmd.Parameters.AddWithValue("@interest13", Val(int13.Text))
        cmd.Parameters.AddWithValue("@penalty13", Val(pen13.Text))
        cmd.Parameters.AddWithValue("@tx14", Val(tx14.Text))
        cmd.Parameters.AddWithValue("@interest14", Val(int14.Text))
        cmd.Parameters.AddWithValue("@penalty14", Val(pen14.Text))
        cmd.Parameters.AddWithValue("@fdate", title.TextBox26.Text)
        cmd.Parameters.AddWithValue("@tdate", title.TextBox27.Text)
        cmd.Parameters.AddWithValue("@usedexemp", no)
        cmd.ExecuteNonQuery()


        closec()
        title.Enabled = True
        title.backclick()
        Me.Close()
    End Sub

    ''' <summary>
    ''' Closes without saving.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        closec()
        title.Enabled = True
        title.backclick()
        Me.Close()
    End Sub


    ''' <summary>
    ''' A zero result from numbercheck replaces the key with Chr(0), which drops the typed
    ''' character; the same filter is repeated for each amount box below.
    ''' </summary>
    Private Sub TextBox10_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles exempamt.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then e.KeyChar = Chr(0)

    End Sub

    Private Sub TextBox11_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles addamt.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then e.KeyChar = Chr(0)

    End Sub

    Private Sub TextBox14_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles exemptot.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then e.KeyChar = Chr(0)
    End Sub

    Private Sub TextBox16_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles totavail.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then e.KeyChar = Chr(0)
    End Sub

    ''' <summary>
    ''' Recomputes the totals whenever focus leaves any amount box, so exemptot and exempbal stay
    ''' current before Button1 or Button3 read them.
    ''' </summary>
    Private Sub TextBox10_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles addamt.LostFocus, exempamt.LostFocus, exemptot.LostFocus, exempbal.LostFocus, totavail.LostFocus
        cal()
    End Sub

    ''' <summary>
    ''' Down and Enter send Tab, and Up sends Shift+Tab, so arrow keys walk the tab order on the
    ''' first page; F10 saves from any of these controls.
    ''' </summary>
    Private Sub elissued_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles elissued.KeyDown, elcerti.KeyDown, rentno.KeyDown, certissued.KeyDown, certi.KeyDown, addcert.KeyDown, addamt.KeyDown, exempamt.KeyDown, Button3.KeyDown, Button1.KeyDown, grntfper.KeyDown, grnttper.KeyDown, eldate.KeyDown, certdate.KeyDown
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

    Private Sub TextBox18_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles availment.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then e.KeyChar = Chr(0)
    End Sub

    Private Sub TextBox19_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx13.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then e.KeyChar = Chr(0)
    End Sub
    Private Sub TextBox20_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles int13.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then e.KeyChar = Chr(0)
    End Sub

    Private Sub TextBox21_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pen13.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then e.KeyChar = Chr(0)
    End Sub

    Private Sub TextBox22_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles tx14.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then e.KeyChar = Chr(0)
    End Sub

    Private Sub TextBox23_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles int14.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then e.KeyChar = Chr(0)
    End Sub

    ''' <summary>
    ''' pen14 is the last amount field, so Down and Enter jump straight to the save button and Up
    ''' goes back to int14 instead of relying on the tab order.
    ''' </summary>
    Private Sub pen14_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles pen14.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                Button3.Focus()
            Case Keys.Up
                int14.Focus()
            Case Keys.Enter
                Button3.Focus()
            Case Keys.F10
                Button3_Click(sender, e)
        End Select
    End Sub

    Private Sub TextBox24_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles pen14.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then e.KeyChar = Chr(0)

    End Sub

    ''' <summary>
    ''' Places the form just below the main menu and the title panels and to the right of Panel6; it
    ''' runs on every repaint, so the form snaps back if it is moved.
    ''' </summary>
    Private Sub Form203_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Me.Top = Assesses.MenuStrip1.Top + Assesses.MenuStrip1.Height + title.Panel1.Height + title.Panel3.Height
        Me.Left = title.Panel6.Width
    End Sub


    ''' <summary>
    ''' Each picker mirrors its chosen date into a text box, because the insert reads the text boxes
    ''' rather than the pickers.
    ''' </summary>
    Private Sub date1_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles date1.ValueChanged
        eldate.Text = date1.Text
    End Sub


    Private Sub date2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date2.ValueChanged
        certdate.Text = date2.Text
    End Sub

    Private Sub date3_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date3.ValueChanged
        addcertdate.Text = date3.Text
    End Sub

    Private Sub date4_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date4.ValueChanged
        grntfper.Text = date4.Text
    End Sub

    Private Sub date5_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles date5.ValueChanged
        grnttper.Text = date5.Text
    End Sub


    ''' <summary>
    ''' Same arrow, Enter and F10 handling for the second page's fields and the two buttons.
    ''' </summary>
    Private Sub totgrnt_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles totgrnt.KeyDown, totavail.KeyDown, exempbal.KeyDown, availment.KeyDown, tx13.KeyDown, int13.KeyDown, pen13.KeyDown, tx14.KeyDown, int14.KeyDown, Button4.KeyDown, Button3.KeyDown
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

    ''' <summary>
    ''' addcertdate ends the first page's fields, so Down and Enter go straight to the save button
    ''' and Up returns to addcert.
    ''' </summary>
    Private Sub addcertdate_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles addcertdate.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                Button3.Focus()
            Case Keys.Up
                addcert.Focus()
            Case Keys.Enter
                Button3.Focus()
            Case Keys.F10
                Button3_Click(sender, e)
        End Select
    End Sub
End Class
