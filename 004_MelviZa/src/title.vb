' Lets the user pick a return period (a month, quarter, half-year or annual) for the selected
' assessee and then opens the entry or report form for that period. Form1_Load titles the form
' from Assesses.FlagForm, reads assesses_master through settabs to choose the monthly or quarterly
' button panel, and loads the Assesses table through open_connection. Each period button sets the
' shared fields a, b, m and mon, calls month() to copy them into the text boxes, then calls
' setfocus to highlight the button and open the form that FlagForm or flagshow selects. TextBox26
' holds the period start date. The part buttons require it, and checkparts uses it as the row key.
' backclick clears the chosen period, and closing runs closec and closefrm before handing focus
' back to the Assesses menu.
Imports System
Imports System.Data.OleDb
Imports System.Math
Imports System.Data
Public Class title
    ''' <summary>
    ''' Set outside this form. setfocus reads it to pick which child form to focus or show once a
    ''' period is chosen.
    ''' </summary>
    Public flagshow As Integer
    ''' <summary>
    ''' Period code set by the period buttons: 1–12 for months, 13 for annual on the monthly panel,
    ''' 21–25 for quarters and their annual, and 51–53 for half-years and their annual. sho reads it
    ''' to pick the period label.
    ''' </summary>
    Public mon As Integer
    Public monflag As Integer
    Public flag As Integer
    Public tin As String
    Public status As Integer
    Public id1 As String
    Dim allow As Integer
    ''' <summary>
    ''' Class-level connection that closec closes. checkparts declares its own local cn and does not
    ''' touch this one.
    ''' </summary>
    Dim cn As New OleDbConnection
    ''' <summary>
    ''' Holds the assessee's Assesses_master.mdb connection opened by settabs. It stays open until
    ''' closec.
    ''' </summary>
    Dim cn5 As New OleDbConnection
    Dim cmd5 As New OleDbCommand
    Dim cmd As New OleDbCommand
    Dim cn2 As New OleDbConnection
    Dim cmd2 As New OleDbCommand
    Dim cn3 As New OleDbConnection
    Dim cmd3 As New OleDbCommand
    Dim cn4 As New OleDbConnection
    Dim cmd4 As New OleDbCommand
    ''' <summary>
    ''' Connection to the year-wide assesses.mdb, opened by open_connection.
    ''' </summary>
    Dim cn1 As New OleDbConnection
    Dim d As Integer
    Dim cmd1 As OleDbCommand
    Dim da As OleDbDataAdapter
    Dim ds As DataSet
    Dim bi As BindingSource
    ''' <summary>
    ''' open_connection replaces da1, ds1 and bi1 with fresh objects holding the Assesses table.
    ''' </summary>
    Dim da1 As New OleDbDataAdapter
    Dim ds1 As New DataSet
    Dim bi1 As New BindingSource
    ''' <summary>
    ''' settabs fills da2, ds2 and bi2 with assesses_master. Form1_Load reads the first row of ds2
    ''' to decide monthly versus quarterly.
    ''' </summary>
    Dim da2 As New OleDbDataAdapter
    Dim ds2 As New DataSet
    Dim bi2 As New BindingSource
    Dim no As Integer
    Dim x As Integer
    Dim y As Integer
    ''' <summary>
    ''' Period start and end as dd/MM/yyyy strings. The period buttons build them, and ComboSel
    ''' matches a to pick a print combo index.
    ''' </summary>
    Dim a As String
    Dim b As String
    Dim ans As String
    Dim times As Integer
    ''' <summary>
    ''' Copy of Assesses.FlagForm taken at load.
    ''' </summary>
    Dim cc As Integer
    Dim cl As New Class1
    ''' <summary>
    ''' True while the summary panel on Assesses is shown. setfocus sets it, and Button10 flips it.
    ''' </summary>
    Dim summflag As Boolean
    ''' <summary>
    ''' Fills the summary text boxes on Assesses for the chosen period. It opens the assessee's
    ''' Assesses_master.mdb and loads part1 through part6 into separate DataSets. Then, for each
    ''' table with rows, it finds the row whose fromdat equals TextBox26.Text and writes converted
    ''' values. Every object here is local and shadows the class fields of the same names, so the
    ''' form's own connections and adapters are left alone.
    ''' </summary>
    Public Sub checkparts()
        Dim cn As New OleDbConnection
        Dim bi1 As New BindingSource
        Dim bi2 As New BindingSource
        Dim bi3 As New BindingSource
        Dim bi4 As New BindingSource
        Dim bi5 As New BindingSource
        Dim bi6 As New BindingSource
        Dim cmd1 As New OleDbCommand
        Dim cmd2 As New OleDbCommand
        Dim cmd3 As New OleDbCommand
        Dim cmd4 As New OleDbCommand
        Dim cmd5 As New OleDbCommand
        Dim cmd6 As New OleDbCommand
        Dim da1 As New OleDbDataAdapter
        Dim da2 As New OleDbDataAdapter
        Dim da3 As New OleDbDataAdapter
        Dim da4 As New OleDbDataAdapter
        Dim da5 As New OleDbDataAdapter
        Dim da6 As New OleDbDataAdapter
        Dim ds1 As New DataSet
        Dim ds2 As New DataSet
        Dim ds3 As New DataSet
        Dim ds4 As New DataSet
        Dim ds5 As New DataSet
        Dim ds6 As New DataSet
        Dim x As Integer
        ' Path example: StrDataDir "D:\App", yr 2010 and id "A1" give
        ' "D:\App\Data\2010\A1\Assesses_master.mdb".
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
        cn.Open()
        cmd1 = New OleDbCommand
        cmd1.Connection = cn
        ' A single Try covers all six loads. If one table fails, the tables after it are never
        ' bound, their BindingSource Count stays 0, and their blocks below are skipped.
        Try
            cmd1.Connection = cn
            cmd1.CommandText = "select * from part1"
            cmd1.ExecuteNonQuery()
            da1.SelectCommand = cmd1
            da1.Fill(ds1, "part1")
            bi1.DataSource = ds1
            bi1.DataMember = "part1"
            cmd2.Connection = cn
            cmd2.CommandText = "select * from part2"
            cmd2.ExecuteNonQuery()
            da2.SelectCommand = cmd2
            da2.Fill(ds2, "part2")
            bi2.DataSource = ds2
            bi2.DataMember = "part2"
            cmd3.Connection = cn
            cmd3.CommandText = "select * from part3"
            cmd3.ExecuteNonQuery()
            da3.SelectCommand = cmd3
            da3.Fill(ds3, "part3")
            bi3.DataSource = ds3
            bi3.DataMember = "part3"
            cmd4.Connection = cn
            cmd4.CommandText = "select * from part4"
            cmd4.ExecuteNonQuery()
            da4.SelectCommand = cmd4
            da4.Fill(ds4, "part4")
            bi4.DataSource = ds4
            bi4.DataMember = "part4"
            cmd5.Connection = cn
            cmd5.CommandText = "select * from part5"
            cmd5.ExecuteNonQuery()
            da5.SelectCommand = cmd5
            da5.Fill(ds5, "part5")
            bi5.DataSource = ds5
            bi5.DataMember = "part5"
            cmd6.Connection = cn
            cmd6.CommandText = "select * from part6"
            cmd6.ExecuteNonQuery()
            da6.SelectCommand = cmd6
            da6.Fill(ds6, "part6")
            bi6.DataSource = ds6
            bi6.DataMember = "part6"
        Catch ex As Exception
        End Try
        If bi1.Count > 0 Then
            bi1.MoveFirst()
            ' Find searches the unsorted, unfiltered list, so the index it returns is also the row
            ' index in ds1.Tables(0). It returns -1 when no row has this start date; the boxes
            ' then keep the empty text that blank() set.
            x = bi1.Find("fromdat", TextBox26.Text)
            If x <> -1 Then
                Assesses.TextBox27.Text = cl.valconv(ds1.Tables(0).Rows(x).Item("s12"))
                Assesses.TextBox28.Text = cl.valconv(ds1.Tables(0).Rows(x).Item("p12"))
            End If
            bi1.Dispose()
            da1.Dispose()
            ds1.Dispose()
            cmd1.Dispose()
        End If
        If bi2.Count > 0 Then
            bi2.MoveFirst()
            x = bi2.Find("fromdat", TextBox26.Text)
            If x <> -1 Then
                Assesses.TextBox29.Text = cl.valconv(ds2.Tables(0).Rows(x).Item(17))
                ' The two column values are added as objects before conversion, so TextBox31 shows
                ' their combined amount.
                Assesses.TextBox31.Text = cl.valconv(ds2.Tables(0).Rows(x).Item(20) + ds2.Tables(0).Rows(x).Item(23))
                ' The total is re-read from the two boxes just written through Val, so it adds
                ' whatever leading number Val finds in each box's text.
                Assesses.TextBox33.Text = cl.valconv(Val(Assesses.TextBox29.Text) + Val(Assesses.TextBox31.Text))
            End If
            bi2.Dispose()
            da2.Dispose()
            ds2.Dispose()
            cmd2.Dispose()
        End If
        If bi3.Count > 0 Then
            bi3.MoveFirst()
            x = bi3.Find("fromdat", TextBox26.Text)
            If x <> -1 Then
                Assesses.TextBox30.Text = cl.valconv(ds3.Tables(0).Rows(x).Item(28))
                ' TextBox32 is the sum of columns 22 to 25, each read through Val. TextBox34 then
                ' adds it to TextBox30 the same way as the part2 total.
                Assesses.TextBox32.Text = cl.valconv(Val(ds3.Tables(0).Rows(x).Item(22)) + Val(ds3.Tables(0).Rows(x).Item(23)) + Val(ds3.Tables(0).Rows(x).Item(24)) + Val(ds3.Tables(0).Rows(x).Item(25)))
                Assesses.TextBox34.Text = cl.valconv(Val(Assesses.TextBox30.Text) + Val(Assesses.TextBox32.Text))
            End If
            bi3.Dispose()
            da3.Dispose()
            ds3.Dispose()
            cmd3.Dispose()
            bi4.Dispose()
            da4.Dispose()
            ds4.Dispose()
            cmd4.Dispose()
        End If
        If bi5.Count > 0 Then
            bi5.MoveFirst()
            x = bi5.Find("fromdat", TextBox26.Text)
            If x <> -1 Then
                Assesses.TextBox35.Text = cl.valconv(ds5.Tables(0).Rows(x).Item(7))
                Assesses.TextBox36.Text = cl.valconv(ds5.Tables(0).Rows(x).Item(10))
            End If
            bi5.Dispose()
            da5.Dispose()
            ds5.Dispose()
            cmd5.Dispose()
        End If
        If bi6.Count > 0 Then
            bi6.MoveFirst()
            x = bi6.Find("fromdat", TextBox26.Text)
            If x <> -1 Then
                Assesses.TextBox37.Text = cl.valconv(ds6.Tables(0).Rows(x).Item(11))
                ' TextBox38 shows column 12 when it is nonzero, otherwise column 13 when that is
                ' nonzero. For example, 0 and 450 show 450 converted, and if both are 0 the box
                ' stays blank.
                If ds6.Tables(0).Rows(x).Item(12) <> 0 Then
                    Assesses.TextBox38.Text = cl.valconv(ds6.Tables(0).Rows(x).Item(12))
                ElseIf ds6.Tables(0).Rows(x).Item(13) <> 0 Then
                    Assesses.TextBox38.Text = cl.valconv(ds6.Tables(0).Rows(x).Item(13))
                End If
            End If
            bi6.Dispose()
            da6.Dispose()
            ds6.Dispose()
            cmd6.Dispose()
        End If
        ' Closes only the local connection opened above.
        cn.Close()
    End Sub
    ''' <summary>
    ''' On close, releases this form's data objects and child forms, re-enables Assesses and hides
    ''' its summary panel. It then returns keyboard focus to the menu item that matches FlagForm.
    ''' Any other FlagForm value selects the second top-level menu item, Items(1).
    ''' </summary>
    Private Sub title_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        closec()
        closefrm()
        Assesses.Enabled = True
        Assesses.pnlsumm.Visible = False
        Select Case (Assesses.FlagForm)
            Case 1
                Assesses.MenuStrip1.Focus()
                Assesses.TRToolStripMenuItem.ShowDropDown()
                Assesses.FORM201ToolStripMenuItem.Select()
            Case 4
                Assesses.MenuStrip1.Focus()
                Assesses.TRToolStripMenuItem.ShowDropDown()
                Assesses.CLOSINGSTOCKToolStripMenuItem.Select()
            Case 5
                Assesses.MenuStrip1.Focus()
                Assesses.TRToolStripMenuItem.ShowDropDown()
                Assesses.CHALLANDETAILSToolStripMenuItem.Select()
            Case 50
                Assesses.MenuStrip1.Focus()
                Assesses.ToolStripMenuItem4.ShowDropDown()
                Assesses.CSTINFORMATIONToolStripMenuItem.Select()
            Case 51
                Assesses.MenuStrip1.Focus()
                Assesses.VATRETURNSToolStripMenuItem.ShowDropDown()
                Assesses.FORM212ToolStripMenuItem.Select()
            Case 52
                Assesses.MenuStrip1.Focus()
                Assesses.VATRETURNSToolStripMenuItem.ShowDropDown()
                Assesses.FORM213ToolStripMenuItem.Select()
            Case 53
                Assesses.MenuStrip1.Focus()
                Assesses.TRToolStripMenuItem.ShowDropDown()
                Assesses.TURNOVERANDTAXESLUMPSUMTAXToolStripMenuItem.Select()
            Case 54
                Assesses.MenuStrip1.Focus()
                Assesses.TRToolStripMenuItem.ShowDropDown()
                Assesses.AVAILMENTOFEXEMPTIONToolStripMenuItem.Select()
            Case 55
                Assesses.MenuStrip1.Focus()
                Assesses.TRToolStripMenuItem.ShowDropDown()
                Assesses.AVAILMENTOFDIFFERMENTToolStripMenuItem.Select()
            Case Else
                Assesses.MenuStrip1.Focus()
                Assesses.MenuStrip1.Items(1).Select()
        End Select
    End Sub
    ''' <summary>
    ''' On Error Resume Next lets every dispose and close run in turn. Fields that were never
    ''' assigned (bi, da, ds, and cmd1 before open_connection) raise an error that is skipped, and
    ''' the next line still runs.
    ''' </summary>
    Public Sub closec()
        On Error Resume Next
        bi1.Dispose()
        da1.Dispose()
        ds1.Dispose()
        bi2.Dispose()
        da2.Dispose()
        ds2.Dispose()
        bi.Dispose()
        da.Dispose()
        ds.Dispose()
        cmd3.Dispose()
        cmd4.Dispose()
        cmd2.Dispose()
        cmd1.Dispose()
        cmd.Dispose()
        cmd5.Dispose()
        cn5.Close()
        cn4.Close()
        cn3.Close()
        cn2.Close()
        cn1.Close()
        cn.Close()
    End Sub
    ''' <summary>
    ''' Hides the period detail controls and the Back and summary buttons until a period is picked.
    ''' sho reverses this.
    ''' </summary>
    Public Sub hid()
        TextBox3.Visible = False
        TextBox26.Visible = False
        TextBox27.Visible = False
        Label13.Visible = False
        Label12.Visible = False
        Label19.Visible = False
        Button7.Visible = False
        Button10.Visible = False
    End Sub
    ''' <summary>
    ''' Shows the period detail controls and relabels them. An annual period shows year-end labels
    ''' and hides the start date; otherwise it uses the month or quarter wording.
    ''' </summary>
    Public Sub sho()
        Label13.Visible = True
        TextBox3.Visible = True
        Label12.Visible = True
        TextBox26.Visible = True
        TextBox27.Visible = True
        ' + binds tighter than &, so yr 2010 gives "31/03/2011". This is the value the annual
        ' buttons put in a, so only those periods take this branch.
        If TextBox26.Text = "31/03/" & StartFrm.yr + 1 Then
            Label13.Text = "Return :"
            Label12.Text = "FOR YEAR ENDED ON"
            Label19.Visible = False
            TextBox26.Visible = False
        Else
            ' Chooses the Month or Quarter label from the mon code.
            If mon < 12 Then
                Label13.Text = "Month:"
            Else
                Label13.Text = "Quarter:"
            End If
            Label12.Text = "PERIOD FROM:"
            Label19.Visible = True
            TextBox26.Visible = True
        End If
        Button7.Visible = True
        Button10.Visible = True
    End Sub
    ''' <summary>
    ''' Loads assesses_master into ds2 and bi2 over cn5. Form1_Load calls it before reading ds2.
    ''' Failures show a message made of "555" and the error description, and leave bi2 empty.
    ''' </summary>
    Public Sub settabs()
        Try
            cn5.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
            cn5.Open()
            cmd5.Connection = cn5
            cmd5.CommandText = "select * from assesses_master"
            cmd5.ExecuteNonQuery()
            da2.SelectCommand = cmd5
            da2.Fill(ds2, "assesses_master")
            bi2.DataSource = ds2
            bi2.DataMember = "assesses_master"
        Catch ex As Exception
            MsgBox("555" & Err.Description)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the border of every period button to white. On Error Resume Next skips any button
    ''' that fails.
    ''' </summary>
    Public Sub setmoncolor()
        On Error Resume Next
        Button20.FlatAppearance.BorderColor = Color.White
        Button21.FlatAppearance.BorderColor = Color.White
        Button22.FlatAppearance.BorderColor = Color.White
        Button23.FlatAppearance.BorderColor = Color.White
        Button24.FlatAppearance.BorderColor = Color.White
        Button25.FlatAppearance.BorderColor = Color.White
        Button26.FlatAppearance.BorderColor = Color.White
        Button27.FlatAppearance.BorderColor = Color.White
        Button28.FlatAppearance.BorderColor = Color.White
        Button29.FlatAppearance.BorderColor = Color.White
        Button30.FlatAppearance.BorderColor = Color.White
        Button31.FlatAppearance.BorderColor = Color.White
        Button12.FlatAppearance.BorderColor = Color.White
        Button15.FlatAppearance.BorderColor = Color.White
        Button18.FlatAppearance.BorderColor = Color.White
        Button33.FlatAppearance.BorderColor = Color.White
        Button11.FlatAppearance.BorderColor = Color.White
        Button13.FlatAppearance.BorderColor = Color.White
        Button17.FlatAppearance.BorderColor = Color.White
    End Sub
    ''' <summary>
    ''' Under On Error Resume Next, a failing step is skipped and loading continues. For example,
    ''' when assesses_master has no row, the ds2 row reads below raise errors and those lines are
    ''' passed over.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        cc = Assesses.FlagForm
        If Assesses.FlagForm = 1 Then Label1.Text = "TURNOVER AND TAX - REGULAR"
        If Assesses.FlagForm = 50 Then Label1.Text = "TURNOVER AND TAX - CST"
        If Assesses.FlagForm = 51 Then Label1.Text = "TURNOVER AND TAX - DEALING IN COMMODITIES IN SCHEDULE III"
        If Assesses.FlagForm = 52 Then Label1.Text = "TURNOVER AND TAX - DAILY ACCOUNT OF COMMODITIES IN SCHEDULE III"
        If Assesses.FlagForm = 53 Then Label1.Text = "TURNOVER AND TAX - LUMP-SUM"
        If Assesses.FlagForm = 54 Then
            Label1.Text = "AVAILMENT OF EXEMPTION"
            Button11.Enabled = False
        End If
        If Assesses.FlagForm = 55 Then
            Label1.Text = "AVAILMENT OF DEFERMENT"
            Button11.Enabled = False
        End If
        If Assesses.FlagForm = 5 Then
            Label1.Text = "CHALLAN"
            Button13.Enabled = False
            Button11.Enabled = False
        End If
        ' Centres the title inside Panel1 after its text has been set.
        Label1.Left = (Panel1.Width - Label1.Width) / 2
        hid()
        Panel4.Visible = False
        settabs()
        ' Column 25 of the first assesses_master row picks the button panel. "Quarterly" or
        ' "Quaterly" shows the quarter panel (Panel5). Any other value, including empty, shows the
        ' month panel (Panel2).
        If bi2.Count > 0 Then
            If ds2.Tables(0).Rows(0).Item(25) <> "" Then
                If ds2.Tables(0).Rows(0).Item(25) = "Quarterly" Or ds2.Tables(0).Rows(0).Item(25) = "Quaterly" Then
                    Panel2.Visible = False
                    Panel5.Visible = True
                    Label13.Text = "Quarter:"
                Else
                    Panel2.Visible = True
                    Panel5.Visible = False
                    Label13.Text = "Month:"
                End If
            Else
                Panel2.Visible = True
                Panel5.Visible = False
                Label13.Text = "Month:"
            End If
        End If
        ' For FlagForm 54 and 55, an assessee whose "type" column is "Quarterly" gets a message
        ' and the form closes once the message box returns 1 (OK).
        If Assesses.FlagForm = 54 Or Assesses.FlagForm = 55 Then
            If ds2.Tables(0).Rows(0).Item("type") = "Quarterly" Then
                ans = MsgBox("You can't Enter In the Return " & Chr(13) & "     Because It is Monthly/Annual Return")
                If ans = 1 Then
                    Me.Close()
                End If
            End If
        End If
        Dim d As String
        d = StartFrm.CurrDate
        Dim h As String
        h = TimeOfDay
        Dim y As Integer
        y = StartFrm.yr
        Dim y1 As Integer
        y1 = y + 1
        open_connection()
        times = 1
        ' FlagForm 4 overrides the panel choice made above. Assessessel.rettype 1 shows the
        ' quarter panel; any other value shows Panel6 only.
        If Assesses.FlagForm = 4 Then
            If Assessessel.rettype = 1 Then
                Panel2.Visible = False
                Panel5.Visible = True
                Panel6.Visible = False
            Else
                Panel2.Visible = False
                Panel5.Visible = False
                Panel6.Visible = True
            End If
            Label1.Text = "CLOSING STOCK"
        End If
        ' Runs last, after every panel's visibility has been set.
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub
    ''' <summary>
    ''' Builds fresh bi1, cmd1, da1 and ds1 objects, opens the year's assesses.mdb (shared by all
    ''' assessees, unlike Assesses_master.mdb), and loads the Assesses table. Both failures are
    ''' swallowed, and bi1 then stays empty.
    ''' </summary>
    Private Sub open_connection()
        bi1 = New BindingSource
        cmd1 = New OleDbCommand
        da1 = New OleDbDataAdapter
        ds1 = New DataSet
        Try
            cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\assesses.mdb"
            cn1.Open()
        Catch ex As OleDbException
        End Try
        Try
            cmd1.Connection = cn1
            cmd1.CommandText = "select * from Assesses"
            cmd1.ExecuteNonQuery()
            da1.SelectCommand = cmd1
            da1.Fill(ds1, "assesses")
            bi1.DataSource = ds1
            bi1.DataMember = "assesses"
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The part buttons share one pattern. They close any open child form, require a chosen period
    ''' in TextBox26, and disable this form while the part form is shown.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        closefrm()
        If TextBox26.Text <> "" Then
            Me.Enabled = False
            part1.Show()
        Else
            MsgBox("Please Select the Month")
        End If
    End Sub
    Public Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        closefrm()
        If TextBox26.Text <> "" Then
            Me.Enabled = False
            part2.Show()
        Else
            MsgBox("Please Select the Month")
        End If
    End Sub
    Public Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        closefrm()
        If TextBox26.Text <> "" Then
            Me.Enabled = False
            part3.Show()
        Else
            MsgBox("Please Select the Month")
        End If
    End Sub
    Public Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        closefrm()
        If TextBox26.Text <> "" Then
            Me.Enabled = False
            part4.Show()
        Else
            MsgBox("Please Select the Month")
        End If
    End Sub
    Public Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        closefrm()
        If TextBox26.Text <> "" Then
            Me.Enabled = False
            part5.Show()
        Else
            MsgBox("Please Select the Month")
        End If
    End Sub
    Public Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        closefrm()
        If TextBox26.Text <> "" Then
            Me.Enabled = False
            part6.Show()
        Else
            MsgBox("Please Select the Month")
        End If
    End Sub
    ''' <summary>
    ''' Closes each child form. part1 to part3 are closed without a check, and the others only when
    ''' visible. Each close has its own Try, so one failure does not stop the rest.
    ''' </summary>
    Public Sub closefrm()
        Try
            part1.Close()
        Catch ex As Exception
        End Try
        Try
            part2.Close()
        Catch ex As Exception
        End Try
        Try
            part3.Close()
        Catch ex As Exception
        End Try
        Try
            If part4.Visible = True Then part4.Close()
        Catch ex As Exception
        End Try
        Try
            If part5.Visible = True Then part5.Close()
        Catch ex As Exception
        End Try
        Try
            If part6.Visible = True Then part6.Close()
        Catch ex As Exception
        End Try
        Try
            If annexure.Visible = True Then annexure.Close()
        Catch ex As Exception
        End Try
        Try
            If annexure3.Visible = True Then annexure3.Close()
        Catch ex As Exception
        End Try
        Try
            If Challan.Visible = True Then Challan.Close()
        Catch ex As Exception
        End Try
        Try
            If ChallanGrid.Visible = True Then ChallanGrid.Close()
        Catch ex As Exception
        End Try
        Try
            If balstok.Visible = True Then balstok.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' The last highlighted period button and its original back colour. backclick uses them to
    ''' restore the button.
    ''' </summary>
    Dim butt1 As New Button
    Dim btnclr As Drawing.Color
    ''' <summary>
    ''' Marks the chosen period button light green, remembering its colour, then opens the follow-on
    ''' form. For FlagForm 1 it shows and fills the summary panel first. flagshow then picks a part
    ''' form to focus or a form to show, and FlagForm 4, 5 and 50–55 each show their own form with
    ''' this form disabled. A flagshow and a FlagForm match can both apply in one call.
    ''' </summary>
    Public Sub setfocus(ByVal butt As Button)
        On Error Resume Next
        butt1 = butt
        btnclr = butt1.BackColor
        butt1.BackColor = Drawing.Color.LightGreen()
        ' The summary toggle is visible only for FlagForm 1.
        Button10.Visible = False
        If Assesses.FlagForm = 1 Then
            Button10.Visible = True
            Assesses.pnlsumm.Top = 0
            Assesses.pnlsumm.Left = 0
            Assesses.pnlsumm.Visible = True
            ' blank runs before checkparts so that boxes with no matching row end up empty instead
            ' of keeping the previous period's values.
            blank()
            checkparts()
            Assesses.pnlsumm.BringToFront()
            summflag = True
        End If
        If flagshow = 1 Then part1.Focus()
        If flagshow = 2 Then
            Me.Enabled = False
            Challan.Show()
            Challan.Focus()
        End If
        If flagshow = 3 Then sales.Focus()
        If flagshow = 4 Then purchase.Focus()
        If flagshow = 5 Then
            Me.Enabled = False
            balstok.Show()
            balstok.Focus()
        End If
        If flagshow = 6 Then part2.Focus()
        If flagshow = 7 Then part3.Focus()
        If flagshow = 8 Then part4.Focus()
        If flagshow = 9 Then part5.Focus()
        If flagshow = 10 Then part6.Focus()
        If flagshow = 11 Then general.Focus()
        If flagshow = 12 Then
            Me.Enabled = False
            ChallanGrid.Show()
            ChallanGrid.Focus()
        End If
        If flagshow = 13 Then annexure.Focus()
        If flagshow = 14 Then annexure3.Focus()

        If Assesses.FlagForm = 4 Then
            Me.Enabled = False
            balstok.Show()
            balstok.Focus()
        End If
        If Assesses.FlagForm = 5 Then
            Me.Enabled = False
            ChallanGrid.Show()
            ChallanGrid.Focus()
        End If

        If Assesses.FlagForm = 50 Then
            Me.Enabled = False
            cst1.Show()
            cst1.Focus()
        End If
        If Assesses.FlagForm = 51 Then
            Me.Enabled = False
            ret212.Show()
            ret212.Focus()
        End If
        If Assesses.FlagForm = 52 Then
            Me.Enabled = False
            ret213.Show()
            ret213.Focus()
        End If
        If Assesses.FlagForm = 53 Then
            Me.Enabled = False
            Frm202.Show()
            Frm202.Focus()
        End If
        If Assesses.FlagForm = 54 Then
            Me.Enabled = False
            NewFrm203.Show()
            NewFrm203.Focus()
        End If
        If Assesses.FlagForm = 55 Then
            Me.Enabled = False
            NewFrm204.Show()
            NewFrm204.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Period caption shown in TextBox3. Button19 compares it case-insensitively with "ANNUAL".
    ''' </summary>
    Public m As String
    ''' <summary>
    ''' Copies the period set by a button into the visible boxes. TextBox26 receives the start date,
    ''' which the part buttons and checkparts key on. GroupBox6 is disabled so no other period can
    ''' be picked until backclick re-enables it.
    ''' </summary>
    Private Sub month()
        TextBox1.Text = a
        TextBox2.Text = b
        TextBox26.Text = a
        TextBox27.Text = b
        TextBox3.Text = m
        If Assesses.FlagForm = 1 Then
            Panel4.Visible = True
            GroupBox4.Visible = True
            Button19.Visible = True
        End If
        GroupBox6.Enabled = False
        sho()
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Assesses.Enabled = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' The month buttons share one pattern. For example, yr 2010 gives a "01/04/2010", b
    ''' "30/04/2010" and mon 4. January to March use yr + 1.
    ''' </summary>
    Private Sub Button31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button31.Click
        a = "01/04/" & StartFrm.yr
        b = "30/04/" & StartFrm.yr
        m = "April"
        mon = 4
        month()
        GroupBox4.Enabled = True
        setfocus(Button31)
    End Sub
    Private Sub Button30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button30.Click
        a = "01/05/" & StartFrm.yr
        b = "31/05/" & StartFrm.yr
        m = "May"
        mon = 5
        month()
        GroupBox4.Enabled = True
        setfocus(Button30)
    End Sub
    Private Sub Button29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button29.Click
        a = "01/06/" & StartFrm.yr
        b = "30/06/" & StartFrm.yr
        m = "June"
        mon = 6
        month()
        GroupBox4.Enabled = True
        setfocus(Button29)
    End Sub
    Private Sub Button28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button28.Click
        a = "01/07/" & StartFrm.yr
        b = "31/07/" & StartFrm.yr
        m = "July"
        mon = 7
        month()
        GroupBox4.Enabled = True
        setfocus(Button28)
    End Sub
    Private Sub Button27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button27.Click
        a = "01/08/" & StartFrm.yr
        b = "31/08/" & StartFrm.yr
        m = "August"
        mon = 8
        month()
        GroupBox4.Enabled = True
        setfocus(Button27)
    End Sub
    Private Sub Button26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button26.Click
        a = "01/09/" & StartFrm.yr
        b = "30/09/" & StartFrm.yr
        m = "September"
        mon = 9
        month()
        GroupBox4.Enabled = True
        setfocus(Button26)
    End Sub
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        a = "01/10/" & StartFrm.yr
        b = "31/10/" & StartFrm.yr
        m = "October"
        mon = 10
        month()
        GroupBox4.Enabled = True
        setfocus(Button25)
    End Sub
    Private Sub Button24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button24.Click
        a = "01/11/" & StartFrm.yr
        b = "30/11/" & StartFrm.yr
        m = "November"
        mon = 11
        month()
        GroupBox4.Enabled = True
        setfocus(Button24)
    End Sub
    Private Sub Button23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button23.Click
        a = "01/12/" & StartFrm.yr
        b = "31/12/" & StartFrm.yr
        m = "December"
        mon = 12
        month()
        GroupBox4.Enabled = True
        setfocus(Button23)
    End Sub
    Private Sub Button22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button22.Click
        a = "01/01/" & StartFrm.yr + 1
        b = "31/01/" & StartFrm.yr + 1
        m = "January"
        mon = 1
        month()
        GroupBox4.Enabled = True
        setfocus(Button22)
    End Sub
    Private Sub Button21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button21.Click
        a = "01/02/" & StartFrm.yr + 1
        ' February ends on the 29th when the following year divides by 4. For example, yr 2011
        ' makes 2012 Mod 4 = 0 and gives "29/02/2012", while yr 2010 gives "28/02/2011".
        If (StartFrm.yr + 1) Mod 4 = 0 Then
            b = "29/02/" & StartFrm.yr + 1
        Else
            b = "28/02/" & StartFrm.yr + 1
        End If
        m = "February"
        mon = 2
        month()
        GroupBox4.Enabled = True
        setfocus(Button21)
    End Sub
    Private Sub Button20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button20.Click
        a = "01/03/" & StartFrm.yr + 1
        b = "31/03/" & StartFrm.yr + 1
        m = "March"
        mon = 3
        month()
        GroupBox4.Enabled = True
        setfocus(Button20)
    End Sub
    ''' <summary>
    ''' Annual period on the month panel. a and b are both 31 March of yr + 1, so sho shows the
    ''' year-end labels, and mon is 13.
    ''' </summary>
    Private Sub Button11_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        a = "31/03/" & StartFrm.yr + 1
        b = "31/03/" & StartFrm.yr + 1
        m = "ANNUAL"
        mon = 13
        month()
        GroupBox4.Enabled = True
        setfocus(Button11)
    End Sub
    ''' <summary>
    ''' Opens the general form for the chosen period; like the part buttons, it needs TextBox26
    ''' filled.
    ''' </summary>
    Public Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        If Me.TextBox26.Text <> "" Then
            Me.Enabled = False
            general.Show()
        Else
            MsgBox("Please Select the Month")
        End If
    End Sub
    Private Sub Button7_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        backclick()
    End Sub
    ''' <summary>
    ''' Undoes a period choice. It clears the period boxes, hides the detail and print controls,
    ''' re-enables both period groups and restores the highlighted button's colour and focus. butt1
    ''' starts as a new, unattached Button, so before any period is picked the restore acts on that
    ''' button. For FlagForm 1 it also closes the child forms.
    ''' </summary>
    Public Sub backclick()
        TextBox26.Text = ""
        TextBox27.Text = ""
        TextBox3.Text = ""
        Panel4.Visible = False
        Button19.Visible = False
        GroupBox6.Enabled = True
        GroupBox1.Enabled = True
        Assesses.Enabled = False
        Assesses.pnlsumm.Visible = False
        If Assesses.FlagForm = 1 Then closefrm()
        hid()
        butt1.BackColor = btnclr
        butt1.Focus()

    End Sub
    ''' <summary>
    ''' Trims the report database to the chosen period. Every part, general and annexure table loses
    ''' the rows whose fromdat differs from TextBox26, and then Rep201 is shown. The one parameter
    ''' added first stays on cmd3 and serves each statement. Each delete has its own Try, so a
    ''' missing table is skipped.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cl.setdata()
        Try
            cn3.Close()
            cn3.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\report\reportmain.mdb"
            cn3.Open()
        Catch ex As OleDbException
        End Try
        Try
            cmd3.Connection = cn3
            cmd3.Parameters.Clear()
            cmd3.Parameters.AddWithValue("@fromdat", TextBox26.Text)
            cmd3.CommandText = "delete * from part1 where [fromdat] <> ?"
            cmd3.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd3.CommandText = "delete * from part2 where [fromdat] <> ?"
            cmd3.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd3.CommandText = "delete * from part3 where [fromdat] <> ?"
            cmd3.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd3.CommandText = "delete * from part4 where [fromdat] <> ?"
            cmd3.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd3.CommandText = "delete * from part5 where [fromdat] <> ?"
            cmd3.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd3.CommandText = "delete * from part6 where [fromdat] <> ?"
            cmd3.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd3.CommandText = "delete * from general1 where [fromdat] <> ?"
            cmd3.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd3.CommandText = "delete * from anx where [fromdat] <> ?"
            cmd3.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd3.CommandText = "delete * from anx3 where [fromdat] <> ?"
            cmd3.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        cmd3.Dispose()
        cn3.Close()
        Rep201.Show()
    End Sub
    ''' <summary>
    ''' Writes the chosen period's start and end dates into a one-row prndate table in the report
    ''' database, then shows Rep201C. Creating the table raises an error when it already exists;
    ''' that error is swallowed and the table is emptied before the insert. If the database cannot
    ''' be opened, nothing is written and the report is not shown.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        cl.setdata()
        Try
            cn4.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=c:\report\reportmain.mdb"
            cn4.Open()
        Catch ex As Exception
            Exit Sub
        End Try
        cmd4 = New OleDbCommand
        cmd4.Connection = cn4
        Try
            cmd4.CommandText = "create table prndate([fromdat] text,[todat] text)"
            cmd4.ExecuteNonQuery()
        Catch ex As OleDbException
        End Try
        Try
            cmd4.CommandText = "Delete * from prndate"
            cmd4.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        Try
            cmd4.CommandText = "insert into prndate values(?, ?)"
            cmd4.Parameters.AddWithValue("@fromdat", TextBox26.Text)
            cmd4.Parameters.AddWithValue("@todat", TextBox27.Text)
            cmd4.ExecuteNonQuery()
        Catch ex As Exception
        End Try
        cmd4.Dispose()
        cn4.Close()
        Rep201C.Show()

    End Sub
    ''' <summary>
    ''' Leaves the form, re-enabling Assesses and releasing resources before the FormClosing handler
    ''' runs.
    ''' </summary>
    Private Sub Button9_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Assesses.Enabled = True
        Assesses.pnlsumm.Visible = False
        closec()
        Me.Close()
    End Sub
    ''' <summary>
    ''' The quarter buttons work like the month buttons but use mon 21–24. They also disable
    ''' GroupBox1, so both period groups stay locked until backclick.
    ''' </summary>
    Private Sub Button33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button33.Click
        a = "01/04/" & StartFrm.yr
        b = "30/06/" & StartFrm.yr
        m = "April - June"
        mon = 21
        month()
        GroupBox1.Enabled = False
        GroupBox4.Enabled = True
        setfocus(Button33)
    End Sub
    Private Sub Button18_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button18.Click
        a = "01/07/" & StartFrm.yr
        b = "30/09/" & StartFrm.yr
        m = "July - September"
        mon = 22
        month()
        GroupBox1.Enabled = False
        GroupBox4.Enabled = True
        setfocus(Button18)
    End Sub
    Private Sub Button15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button15.Click
        a = "01/10/" & StartFrm.yr
        b = "31/12/" & StartFrm.yr
        m = "October - December"
        mon = 23
        month()
        GroupBox1.Enabled = False
        GroupBox4.Enabled = True
        setfocus(Button15)
    End Sub
    Private Sub Button12_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        a = "01/01/" & StartFrm.yr + 1
        b = "31/03/" & StartFrm.yr + 1
        m = "Januarty - March"
        mon = 24
        month()
        GroupBox1.Enabled = False
        GroupBox4.Enabled = True
        setfocus(Button12)
    End Sub
    ''' <summary>
    ''' Annual period on the quarter panel: both dates are 31 March of yr + 1, and mon is 25.
    ''' </summary>
    Private Sub Button13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button13.Click
        a = "31/03/" & StartFrm.yr + 1
        b = "31/03/" & StartFrm.yr + 1
        m = "ANNUAL"
        mon = 25
        month()
        GroupBox1.Enabled = False
        GroupBox4.Enabled = True
        setfocus(Button13)
    End Sub
    ''' <summary>
    ''' Empties the twelve summary boxes on Assesses that checkparts fills.
    ''' </summary>
    Public Sub blank()
        Assesses.TextBox27.Text = ""
        Assesses.TextBox28.Text = ""
        Assesses.TextBox29.Text = ""
        Assesses.TextBox30.Text = ""
        Assesses.TextBox31.Text = ""
        Assesses.TextBox32.Text = ""
        Assesses.TextBox33.Text = ""
        Assesses.TextBox34.Text = ""
        Assesses.TextBox35.Text = ""
        Assesses.TextBox36.Text = ""
        Assesses.TextBox37.Text = ""
        Assesses.TextBox38.Text = ""
    End Sub
    ''' <summary>
    ''' Toggles the summary panel. Showing it refills it from the current period; hiding it also
    ''' disables Assesses.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        If summflag = False Then
            Assesses.pnlsumm.Top = 0
            Assesses.pnlsumm.Left = 0
            Assesses.pnlsumm.Visible = True

            blank()
            checkparts()

            Assesses.pnlsumm.BringToFront()

            summflag = True
            Button10.Text = "Hide Summary"
        Else
            Button10.Text = "Show Summary"
            summflag = False
            Assesses.Enabled = False
            Assesses.pnlsumm.Visible = False
        End If
    End Sub
    ''' <summary>
    ''' Half-year periods use mon 51 and 52, and Button17 is their annual period with mon 53. Each
    ''' of them locks both period groups.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        a = "01/04/" & StartFrm.yr
        b = "30/09/" & StartFrm.yr
        m = "April - September"
        mon = 51
        month()
        GroupBox1.Enabled = False
        GroupBox4.Enabled = True
        setfocus(Button16)

    End Sub
    Private Sub Button14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button14.Click
        a = "01/10/" & StartFrm.yr
        b = "31/03/" & StartFrm.yr + 1
        m = "October - March"
        mon = 52
        month()
        GroupBox1.Enabled = False
        GroupBox4.Enabled = True
        setfocus(Button14)

    End Sub
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        a = "31/03/" & StartFrm.yr + 1
        b = "31/03/" & StartFrm.yr + 1
        m = "Annual"
        mon = 53
        month()
        GroupBox1.Enabled = False
        GroupBox4.Enabled = True
        setfocus(Button17)
    End Sub

    ''' <summary>
    ''' Keeps the form docked under the Assesses menu strip at the left edge, reapplied on every
    ''' paint.
    ''' </summary>
    Private Sub title_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Me.Top = Assesses.MenuStrip1.Top + Assesses.MenuStrip1.Height
        Me.Left = 0
    End Sub
    ''' <summary>
    ''' Print, used only for FlagForm 1. An annual period selects the Form205 report. Otherwise
    ''' Form201 is selected and ComboSel preselects the period in the Printf monthly or quarterly
    ''' combo box, chosen by Assessessel.rettype. This form stays disabled while Printf is open.
    ''' </summary>
    Private Sub Button19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button19.Click
        If Assesses.FlagForm = 1 Then
            If UCase(m) = "ANNUAL" Then
                Printf.FlagRep = "Form205"
            Else
                If Assessessel.rettype = 1 Then
                    Printf.ComboBox1.SelectedIndex = ComboSel(0)
                ElseIf Assessessel.rettype = 2 Then
                    Printf.ComboBox2.SelectedIndex = ComboSel(1)
                End If
                Printf.FlagRep = "Form201"
            End If
            cl.setdata()
            Me.Enabled = False
            Printf.Show()
        End If
    End Sub
    ''' <summary>
    ''' Maps the start date in a to a combo index. RetTy 0 counts months from April = 0 to March =
    ''' 11. RetTy 1 counts quarters April = 0, July = 1, October = 2 and January = 3. For example,
    ''' yr 2010 with a "01/01/2011" gives 9 for monthly and 3 for quarterly. A start date with no
    ''' match, or any other RetTy, returns the Integer default 0.
    ''' </summary>
    Function ComboSel(ByVal RetTy As Integer) As Integer
        Select Case (RetTy)
            Case 0
                Select Case (a)
                    Case "01/04/" & StartFrm.yr
                        ComboSel = 0
                    Case "01/05/" & StartFrm.yr
                        ComboSel = 1
                    Case "01/06/" & StartFrm.yr
                        ComboSel = 2
                    Case "01/07/" & StartFrm.yr
                        ComboSel = 3
                    Case "01/08/" & StartFrm.yr
                        ComboSel = 4
                    Case "01/09/" & StartFrm.yr
                        ComboSel = 5
                    Case "01/10/" & StartFrm.yr
                        ComboSel = 6
                    Case "01/11/" & StartFrm.yr
                        ComboSel = 7
                    Case "01/12/" & StartFrm.yr
                        ComboSel = 8
                    Case "01/01/" & Val(StartFrm.yr + 1)
                        ComboSel = 9
                    Case "01/02/" & Val(StartFrm.yr + 1)
                        ComboSel = 10
                    Case "01/03/" & Val(StartFrm.yr + 1)
                        ComboSel = 11
                    Case Else

                End Select
            Case 1
                Select Case (a)
                    Case "01/04/" & StartFrm.yr
                        ComboSel = 0
                    Case "01/07/" & StartFrm.yr
                        ComboSel = 1
                    Case "01/10/" & StartFrm.yr
                        ComboSel = 2
                    Case "01/01/" & Val(StartFrm.yr + 1)
                        ComboSel = 3
                    Case Else

                End Select
            Case Else

        End Select
    End Function
End Class
