' Edits per-period return-filing details (assessment number, submitter, jurisdiction, order number
' and two dates) for the assessees in a year's Access database. On load, checkfordb reads the
' Assesses table into ds and bi and adds a paiddet row with the year's due dates for each assessee
' that lacks one; init_combo then lists the assessees. Choosing an assessee in ComboBox1 fills
' ComboBox3 with periods that fit its type. Choosing a period sets selmon through mon and loads
' that period's columns into the edit boxes, and Button7 writes them back through the numbered
' update query matching selmon. The fields find, selmon and flag carry state between these
' handlers.
Imports System.Data.OleDb
Public Class Returnfile
    ''' <summary>
    ''' One connection serves both the Assesses query and PaiddetTableAdapter, since checkfordb
    ''' points the adapter at it; checkfordb opens it and leaves it open.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim cmd1 As New OleDbCommand
    Dim da As New OleDbDataAdapter
    ''' <summary>
    ''' ds holds Assesses as Tables(0), and bi is bound to it with no sort or filter, so a bi
    ''' position or Find result is also a row index into ds.Tables(0).Rows, which the loops rely on.
    ''' </summary>
    Dim ds As New DataSet
    Dim bi As New BindingSource
    Dim i As Integer
    ''' <summary>
    ''' Last row index returned by a Find call, shared between handlers; when a lookup is skipped
    ''' because its source is empty, it keeps its previous value.
    ''' </summary>
    Dim find As Integer
    ''' <summary>
    ''' Period chosen in ComboBox3 through mon: 1 to 12 for a month, 4 to 7 for a quarter, 13 for
    ''' annual. It is the suffix of the paiddet column names and selects the UpdateN query in
    ''' Button7_Click.
    ''' </summary>
    Dim selmon As Integer
    ''' <summary>
    ''' Button1_Click sets this to 1 so the next tblank also clears the assessee selection; tblank
    ''' resets it to 0.
    ''' </summary>
    Dim flag As Integer
    Dim id As String
    Dim tinno As String
    Dim aname As String
    Dim type As String
    Dim cl As New Class1

    ''' <summary>
    ''' Loads Assesses, then inserts a paiddet row for any assessee id not yet present, with blank
    ''' period fields, the year's due dates and the lumpsum.
    ''' </summary>
    Sub checkfordb()

        Try
            ' Closing first lets the method run again against a new year path; Close on a
            ' connection that is already closed does nothing.
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\Assesses.mdb"
            cn.Open()
            cmd = New OleDbCommand
            cmd.Connection = cn
            cmd.CommandText = "select * from Assesses"
            cmd.ExecuteNonQuery()
            da.SelectCommand = cmd
            da.Fill(ds, "Assesses")
            bi.DataSource = ds
            bi.DataMember = "Assesses"

        Catch
        End Try
        cmd1.Dispose()
        cmd1 = New OleDbCommand
        cmd1.Connection = cn
        ' The adapter must use this same open connection, so the paiddet table has to be in the
        ' same Assesses.mdb file.
        Me.PaiddetTableAdapter.Connection = cn
        ' paiddet is loaded before the loop so each id can be checked for an existing row.
        Me.PaiddetTableAdapter.Fill(Me.Paymentds.paiddet)
        Dim num As Integer
        Try
            If bi.Count > 0 Then
                bi.MoveFirst()
                ' Each pass reads the row at bi.Position and then advances bi, so i only counts
                ' the passes.
                For i = 0 To bi.Count - 1

                    id = ds.Tables(0).Rows(bi.Position).Item("id")
                    ' Find returns -1 when paiddet has no row for this id, which is the only case
                    ' that inserts one.
                    num = PaiddetBindingSource.Find("id", id)
                    If num = -1 Then

                        tinno = ds.Tables(0).Rows(bi.Position).Item("tinno")
                        aname = ds.Tables(0).Rows(bi.Position).Item("aname")
                        type = ds.Tables(0).Rows(bi.Position).Item("type")
                        ' Val reads the leading number of Lumpsum, and assigning it to an Integer
                        ' rounds it; for example, 1250.6 becomes 1251.
                        Dim pan As Integer = Val(ds.Tables(0).Rows(bi.Position).Item("Lumpsum"))
                        ' The return due dates of the year's setpath row, as DealCopy gives them: all twelve
                        ' months for a MONTHLY dealer, else the four quarters in duedate4 to duedate7.
                        Dim due(12) As Date?
                        ' Picks the setpath row whose Email column holds the current year;
                        ' appending an empty string turns a DBNull into text so the comparison
                        ' does not fail. If no row matches, First throws and the outer Catch ends
                        ' the loop, leaving the remaining assessees without a row.
                        Dim sp As DataRow = StartFrm.SetPathDs.Setpath.Rows.Cast(Of DataRow)().First(Function(r) r("Email") & "" = CStr(StartFrm.yr))
                        If UCase(type) = "MONTHLY" Then
                            For m As Integer = 1 To 12
                                ' Month m reads the column named by its abbreviation plus date;
                                ' for example, m = 3 reads Mardate into due(3).
                                due(m) = sp(Split("Jan Feb Mar Apr May Jun Jul Aug Sep Oct Nov Dec")(m - 1) & "date")
                            Next
                        Else
                            ' Slots 4 to 7 are the same period numbers mon returns for the quarter
                            ' entries, so each quarter's due date lands in the columns the form
                            ' edits for that quarter.
                            due(4) = sp("AprJundate") : due(5) = sp("JulSepdate") : due(6) = sp("OctDecdate") : due(7) = sp("JanMardate")
                        End If
                        ' Arguments run in one group per period 1 to 12, each carrying that
                        ' period's due date, then name and type, then repeated groups of an empty
                        ' string, Nothing and six zeros, with the lumpsum last; the order must
                        ' match the InsertQuery parameter list.
                        PaiddetTableAdapter.InsertQuery(id, tinno, "", Nothing, "", due(1), "", "", Nothing, "", due(2), "", "", Nothing, "", due(3), "", "", Nothing, "", due(4), "", "", Nothing, "", due(5), "", "", Nothing, "", due(6), "", "", Nothing, "", due(7), "", "", Nothing, "", due(8), "", "", Nothing, "", due(9), "", "", Nothing, "", due(10), "", "", Nothing, "", due(11), "", "", Nothing, "", due(12), "", aname, type, "", Nothing, 0, 0, 0, 0, 0, 0, "", Nothing, 0, 0, 0, 0, 0, 0, "", Nothing, 0, 0, 0, 0, 0, 0, "", Nothing, 0, 0, 0, 0, 0, 0, "", Nothing, 0, 0, 0, 0, 0, 0, "", Nothing, 0, 0, 0, 0, 0, 0, "", Nothing, 0, 0, 0, 0, 0, 0, "", Nothing, 0, 0, 0, 0, 0, 0, "", Nothing, 0, 0, 0, 0, 0, 0, "", Nothing, 0, 0, 0, 0, 0, 0, "", Nothing, 0, 0, 0, 0, 0, 0, "", Nothing, 0, 0, 0, 0, 0, 0, Val(pan))

                    End If
                    ' MoveNext runs whether or not a row was inserted, so each assessee is visited
                    ' once.
                    bi.MoveNext()
                Next
            End If
            ' The refill lets PaiddetBindingSource see the rows just inserted.
            Me.PaiddetTableAdapter.Fill(Me.Paymentds.paiddet)
        Catch ex As Exception
        End Try


    End Sub


    ''' <summary>
    ''' Lists each assessee as its name, two spaces, then its id in square brackets; the handlers
    ''' below recover the id from the text after the last bracket. Under On Error Resume Next, a row
    ''' whose name or id cannot be joined into text is skipped and the loop continues.
    ''' </summary>
    Sub init_combo()
        On Error Resume Next
        If bi.Count > 0 Then
            bi.MoveFirst()
            For i = 0 To bi.Count - 1
                ComboBox1.Items.Add(ds.Tables(0).Rows(bi.Position).Item("Aname") + "  [" + ds.Tables(0).Rows(bi.Position).Item("id") + "]")
                bi.MoveNext()
            Next
        End If
    End Sub
    ''' <summary>
    ''' Re-enables the main form that Returnfile_Load disabled.
    ''' </summary>
    Private Sub Returnfile_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StartFrm.Enabled = True
    End Sub


    Private Sub Returnfile_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        On Error Resume Next
        ' checkfordb must run before init_combo, because init_combo reads the rows it loads into
        ' bi.
        checkfordb()
        Me.PaiddetTableAdapter.Fill(Me.Paymentds.paiddet)

        ' Both pickers show the day first, the same dd/MM/yyyy layout used when period dates are
        ' loaded into TextBox6 and TextBox7.
        DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker2.CustomFormat = "dd/MM/yyyy"
        DateTimePicker2.Format = DateTimePickerFormat.Custom
        init_combo()
        StartFrm.Enabled = False
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>
    ''' In either combo box, Enter moves to the next control in tab order.
    ''' </summary>
    Private Sub ComboBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles ComboBox1.KeyDown, ComboBox3.KeyDown
        Select Case e.KeyCode

            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")


        End Select

    End Sub

    ''' <summary>
    ''' Resolves the chosen assessee, shows its type and id, and fills ComboBox3 with periods that
    ''' fit the type.
    ''' </summary>
    Private Sub ComboBox1_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedValueChanged
        On Error Resume Next
        If bi.Count > 0 Then
            bi.MoveFirst()
            ' For the text "Shop  [A12]", LastIndexOf("[") is 6, so Mid starts at character 8 and
            ' takes 11 - 6 - 2 = 3 characters, giving A12 without the closing bracket.
            Dim str As String = Mid(ComboBox1.Text, ComboBox1.Text.LastIndexOf("[") + 2, ComboBox1.Text.Length - ComboBox1.Text.LastIndexOf("[") - 2)
            ' Find returns a row index into ds.Tables(0), or -1 if there is no match; when bi is
            ' empty the lookup is skipped and find keeps its earlier value.
            find = bi.Find("id", str)

        End If
        If find <> -1 Then
            TextBox1.Text = Me.ds.Tables(0).Rows(find).Item("type")
            TextBox8.Text = ds.Tables(0).Rows(find).Item("id")
        End If
        ' This test is case-sensitive, unlike the UCase check in checkfordb, so only the exact
        ' text Quarterly gets the quarter list; every other type gets the month list.
        If TextBox1.Text = "Quarterly" Then
            ' The order of these entries must match the index cases in mon.
            ComboBox3.Items.Clear()
            ComboBox3.Items.Add("APR-JUN")
            ComboBox3.Items.Add("JULY-SEP")
            ComboBox3.Items.Add("OCT-DEC")
            ComboBox3.Items.Add("JAN-FEB")
            ComboBox3.Items.Add("ANNUAL")
        Else
            ComboBox3.Items.Clear()
            ComboBox3.Items.Add("APRIL")
            ComboBox3.Items.Add("MAY")
            ComboBox3.Items.Add("JUNE")
            ComboBox3.Items.Add("JULY")
            ComboBox3.Items.Add("AUGUST")
            ComboBox3.Items.Add("SEPTEMBER")
            ComboBox3.Items.Add("OCTOBER")
            ComboBox3.Items.Add("NOVEMBER")
            ComboBox3.Items.Add("DECEMBER")
            ComboBox3.Items.Add("JANUARY")
            ComboBox3.Items.Add("FEBRUARY")
            ComboBox3.Items.Add("MARCH")
            ComboBox3.Items.Add("ANNUAL")
        End If
        ComboBox3.Enabled = True
    End Sub
    ''' <summary>
    ''' Maps a ComboBox3 index to a period number. Quarter entries 0 to 4 give 4, 5, 6, 7 and 13.
    ''' Month entries run April to March, giving 4 to 12 and then 1 to 3, with 13 for annual; for
    ''' example, index 9 (JANUARY) gives 1. The caller converts the String result back to Integer.
    ''' Any other index, such as -1 when nothing is selected, returns Nothing.
    ''' </summary>
    Function mon(ByVal ind As Integer) As String
        If TextBox1.Text = "Quarterly" Then
            If ind = 0 Then
                mon = 4
            ElseIf ind = 1 Then
                mon = 5
            ElseIf ind = 2 Then
                mon = 6
            ElseIf ind = 3 Then
                mon = 7
            ElseIf ind = 4 Then
                mon = 13
            Else
            End If
        Else
            If ind = 0 Then
                mon = 4
            ElseIf ind = 1 Then
                mon = 5
            ElseIf ind = 2 Then
                mon = 6
            ElseIf ind = 3 Then
                mon = 7
            ElseIf ind = 4 Then
                mon = 8
            ElseIf ind = 5 Then
                mon = 9
            ElseIf ind = 6 Then
                mon = 10
            ElseIf ind = 7 Then
                mon = 11
            ElseIf ind = 8 Then
                mon = 12
            ElseIf ind = 9 Then
                mon = 1
            ElseIf ind = 10 Then
                mon = 2
            ElseIf ind = 11 Then
                mon = 3
            ElseIf ind = 12 Then
                mon = 13
            Else
            End If

        End If
    End Function

    ''' <summary>
    ''' Locks the assessee choice once a period is being chosen; Button1_Click unlocks it.
    ''' </summary>
    Private Sub ComboBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.GotFocus
        ComboBox1.Enabled = False

    End Sub

    ''' <summary>
    ''' Loads the chosen period's columns for the current id into the edit boxes, then enables them.
    ''' </summary>
    Private Sub ComboBox3_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.SelectedValueChanged
        On Error Resume Next
        selmon = mon(ComboBox3.SelectedIndex)
        If PaiddetBindingSource.Count > 0 Then
            PaiddetBindingSource.MoveFirst()
            ' The row is looked up by the id already in TextBox8, and the index is then used on
            ' Paymentds.Tables(0), which is read here as the paiddet table.
            find = PaiddetBindingSource.Find("id", TextBox8.Text)

        End If
        If find <> -1 Then
            ' Column names carry the period number; for example, selmon 13 reads assessdate13.
            ' Under On Error Resume Next, a line that fails is skipped and that box keeps its old
            ' text.
            TextBox7.Text = Format(Paymentds.Tables(0).Rows(find).Item("assessdate" + CStr(selmon)), "dd/MM/yyyy")
            TextBox2.Text = Paymentds.Tables(0).Rows(find).Item("assessno" + CStr(selmon))
            TextBox3.Text = Paymentds.Tables(0).Rows(find).Item("submitedby" + CStr(selmon))
            TextBox4.Text = Paymentds.Tables(0).Rows(find).Item("juridiction" + CStr(selmon))
            TextBox5.Text = Paymentds.Tables(0).Rows(find).Item("orderno" + CStr(selmon))
            TextBox6.Text = Format(Paymentds.Tables(0).Rows(find).Item("orderdt" + CStr(selmon)), "dd/MM/yyyy")

        End If
        enblcntrl()
        ' The id is read again from ComboBox1 so that TextBox8 matches the visible assessee before
        ' a save.
        If bi.Count > 0 Then
            bi.MoveFirst()
            Dim str As String = Mid(ComboBox1.Text, ComboBox1.Text.LastIndexOf("[") + 2, ComboBox1.Text.Length - ComboBox1.Text.LastIndexOf("[") - 2)
            find = bi.Find("id", str)
        End If
        If find <> -1 Then
            TextBox8.Text = ds.Tables(0).Rows(find).Item("id")
        End If
    End Sub
    Sub enblcntrl()
        TextBox7.Enabled = True
        TextBox2.Enabled = True
        TextBox3.Enabled = True
        TextBox4.Enabled = True
        TextBox5.Enabled = True
        TextBox6.Enabled = True
    End Sub
    Sub dsblcntrl()
        TextBox7.Enabled = False
        TextBox2.Enabled = False
        TextBox3.Enabled = False
        TextBox4.Enabled = False
        TextBox5.Enabled = False
        TextBox6.Enabled = False

    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()

    End Sub

    ''' <summary>
    ''' Saves the edit boxes into the chosen period's columns of the assessee's paiddet row, then
    ''' resets the form for a new entry.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error Resume Next
        Dim date2, date1 As Object
        ' A blank box or the bare mask "  /  /" means no date and is passed as Nothing; any other
        ' text goes through Class1.cls2.retmdy and then CDate.
        If TextBox6.Text = "" Then
            date1 = Nothing
        ElseIf TextBox6.Text = "  /  /" Then
            date1 = Nothing
        Else
            date1 = TextBox6.Text
            date1 = Class1.cls2.retmdy(date1)
            date1 = CDate(date1)
        End If

        If TextBox7.Text = "" Then
            date2 = Nothing
        ElseIf TextBox7.Text = "  /  /" Then
            date2 = Nothing
        Else
            date2 = TextBox7.Text
            date2 = Class1.cls2.retmdy(date2)
            date2 = CDate(date2)
        End If
        ' Each period number has its own numbered update query, and all of them take the same
        ' arguments with the id last; a selmon with no case, such as 0 before any period is
        ' chosen, runs no update.
        Select Case selmon
            Case 4
                PaiddetTableAdapter.Update4(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)
            Case 5
                PaiddetTableAdapter.Update5(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)

            Case 6
                PaiddetTableAdapter.Update6(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)
            Case 7
                PaiddetTableAdapter.Update7(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)
            Case 8
                PaiddetTableAdapter.Update8(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)

            Case 9
                PaiddetTableAdapter.Update9(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)

            Case 10
                PaiddetTableAdapter.Update10(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)
            Case 11
                PaiddetTableAdapter.Update11(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)

            Case 12
                PaiddetTableAdapter.Update12(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)


            Case 1
                PaiddetTableAdapter.Update1(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)

            Case 2
                PaiddetTableAdapter.Update2(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)

            Case 3
                PaiddetTableAdapter.Update3(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)

            Case 13
                PaiddetTableAdapter.Update13(TextBox2.Text, TextBox3.Text, TextBox4.Text, TextBox5.Text, date1, date2, TextBox8.Text)

        End Select


        ' The refill makes later lookups see the saved values.
        Me.PaiddetTableAdapter.Fill(Me.Paymentds.paiddet)
        tblank()
        dsblcntrl()
        ' Button1_Click sets flag and runs tblank again, so the assessee and period choices are
        ' cleared as well.
        Call Button1_Click(sender, Nothing)
    End Sub
    ''' <summary>
    ''' Clears the edit boxes; only when flag is 1 does it also clear the assessee, type and period
    ''' and move focus to ComboBox1.
    ''' </summary>
    Sub tblank()
        ComboBox3.Focus()
        TextBox7.Text = ""
        TextBox2.Text = ""
        TextBox3.Text = ""
        TextBox4.Text = ""
        TextBox5.Text = ""
        If flag = 1 Then
            ComboBox1.Text = ""
            ComboBox1.Focus()
            TextBox1.Text = ""
            ComboBox3.Text = ""
            flag = 0
        End If

    End Sub
    Private Sub DateTimePicker1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DateTimePicker1.GotFocus

    End Sub

    ''' <summary>
    ''' A picked date is copied into TextBox6 in the picker's dd/MM/yyyy text.
    ''' </summary>
    Private Sub DateTimePicker1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker1.ValueChanged
        TextBox6.Text = DateTimePicker1.Text

    End Sub

    Private Sub DateTimePicker2_GotFocus(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.GotFocus

    End Sub

    Private Sub DateTimePicker2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateTimePicker2.ValueChanged
        TextBox7.Text = DateTimePicker2.Text
    End Sub

    ''' <summary>
    ''' Starts a new entry: clears everything, disables the edit boxes and the period list, and
    ''' re-enables the assessee list.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        flag = 1
        tblank()
        dsblcntrl()
        ComboBox1.Enabled = True
        ComboBox3.Enabled = False
        ComboBox1.Focus()
    End Sub

    ''' <summary>
    ''' Each repaint moves the form back to one Label3 height below the bottom of StartFrm's Label3,
    ''' aligned with StartFrm's left edge.
    ''' </summary>
    Private Sub Returnfile_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Me.Top = StartFrm.Label3.Bottom + StartFrm.Label3.Height
        Me.Left = StartFrm.Left
    End Sub

    ''' <summary>
    ''' Down and Enter send Tab, Up sends Shift+Tab, and F10 saves from any of these boxes or from
    ''' the save button.
    ''' </summary>
    Private Sub TextBox2_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox2.KeyDown, TextBox3.KeyDown, TextBox4.KeyDown, Button7.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.F10
                Button7_Click(sender, Nothing)

        End Select
    End Sub

    ''' <summary>
    ''' TextBox6 moves by direct Focus calls: forward to the save button and back to TextBox5.
    ''' </summary>
    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox6.KeyDown
        Select Case e.KeyCode
            Case Keys.Down

                Button7.Focus()
            Case Keys.Up
                TextBox5.Focus()
            Case Keys.Enter
                Button7.Focus()
            Case Keys.F10
                Button7_Click(sender, Nothing)
        End Select
    End Sub

    Private Sub TextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        ' Character 32 is a space, which opens calendar mon1 for choosing the TextBox6 date.
        If Asc(e.KeyChar) = 32 Then
            mon1.Visible = True
            mon1.Focus()


        End If
    End Sub

    ''' <summary>
    ''' From TextBox7, Up returns to the period list, and Down or Enter go to TextBox2.
    ''' </summary>
    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox7.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                TextBox2.Focus()

            Case Keys.Up
                ComboBox3.Focus()
            Case Keys.Enter
                TextBox2.Focus()
            Case Keys.F10
                Button7_Click(sender, Nothing)
        End Select
    End Sub


    Private Sub MonthCalendar1_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles mon1.DateChanged
        ' Each change of selection writes the chosen date into TextBox6, so the box follows the
        ' calendar until Enter closes it.
        TextBox6.Text = mon1.SelectionEnd.Date

    End Sub

    Private Sub MonthCalendar1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles mon1.KeyPress
        ' Character 13 is Enter, which hides the calendar and returns focus to TextBox6.
        If Asc(e.KeyChar) = 13 Then
            mon1.Visible = False
            TextBox6.Focus()

        End If
    End Sub

    ''' <summary>
    ''' In the arrow-key order, TextBox5 sits between TextBox4 and TextBox6.
    ''' </summary>
    Private Sub TextBox5_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox5.KeyDown
        Select Case e.KeyCode
            Case Keys.Down
                TextBox6.Focus()

            Case Keys.Up
                TextBox4.Focus()
            Case Keys.Enter
                TextBox6.Focus()
            Case Keys.F10
                Button7_Click(sender, Nothing)
        End Select
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        ' A space opens calendar mon2 for the TextBox7 date, in the same way as TextBox6 and mon1.
        If Asc(e.KeyChar) = 32 Then
            mon2.Visible = True
            mon2.Focus()


        End If
    End Sub

    Private Sub mon2_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles mon2.DateChanged
        ' Writes mon2's selected date into TextBox7 each time the selection changes.
        TextBox7.Text = mon2.SelectionEnd.Date
    End Sub

    Private Sub mon2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles mon2.KeyPress
        ' Enter hides mon2 and returns focus to TextBox7.
        If Asc(e.KeyChar) = 13 Then
            mon2.Visible = False
            TextBox7.Focus()

        End If
    End Sub

End Class
