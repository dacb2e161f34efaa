Imports System.Data.OleDb

''' <summary>
''' The dealer list of the year's Assesses.mdb: FIND (TextBox29, by the field chosen in ComboBox8)
''' moves to the first dealer whose field starts with the text, FILTER (TextBox31, ComboBox9) keeps
''' the dealers whose field holds it; the fields below the grid show the selected dealer. ADD and
''' MODIFY open the fields for typing, SAVE writes them (Assesses and the dealer's Assesses_master),
''' CANCEL drops them, DELETE removes the dealer, PROCEED (F10, Enter or a double click) opens the
''' dealer's workspace Assesses, EXIT goes back to StartFrm.
''' </summary>
Partial Public Class Assessessel
    Inherits System.Windows.Forms.Form

    ' The detail fields, in the Assesses columns they show.
    Private Function DealFields() As Control()
        Return New Control() {TextBox7, TextBox20, TextBox21, Datetb1, ComboBox4, TextBox33, Datetb2, ComboBox3, TextBox12, TextBox32, ComboBox6, TextBox26, TextBox10, TextBox22, TextBox25, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18}
    End Function

    Private Sub Assessessel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim f As String() = {"Dealer Name", "File Number", "TIN", "Status", "Return Period", "Area", "CST No.", "Mobile", "ID"}
        ComboBox8.Items.AddRange(f) : ComboBox8.Text = "Dealer Name"
        ComboBox9.Items.AddRange(f) : ComboBox9.Text = "Dealer Name"
        colname.Items.AddRange(New Object() {"File Number", "Dealer Name", "Status", "TIN", "Return Type", "Return Period", "Area", "Tin Date", "CST No.", "CST Date", "Mobile", "ID", ""})
        con.Items.AddRange(New Object() {"=", "LIKE", ">", "<", ""})
        ComboBox3.Items.AddRange(New Object() {"Monthly", "Quarterly"})
        ComboBox6.Items.AddRange(New Object() {"Regular", "Lumpsum"})
        ' The statuses as the dBASE transfers write them, in the order of the codes (1-10) of Assesses_master.
        ComboBox4.Items.AddRange(New Object() {"Sole Proprietorship", "Partnership", "Private Ltd. Co.", "Public Ltd. Co.", "HUF", "Local Authority", "Corporation", "Co-op Society", "Association", "Others"})
        Button17.Visible = False
        Fyear.Text = "YEAR : " & StartFrm.yr & "-" & StartFrm.yr + 1
        LoadList()
        SetEdit(False)
        ShowDealer()
        grid1.Focus()
    End Sub

    ''' <summary>The year's dealers, from Assesses.mdb of the year's folder, into the list.</summary>
    Public Sub LoadList()
        Try
            cn.Close()
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\Assesses.mdb"
            cn.Open()
            AssessesTableAdapter.Connection = cn
            AssessesTableAdapter.Fill(Assessesds.Assesses)
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        If AssessesBindingSource.Count > 0 And AssessesBindingSource.Position < 0 Then AssessesBindingSource.Position = 0
    End Sub

    ''' <summary>Puts the selected dealer into the fields and makes it the selected one (dispid).</summary>
    Public Sub ShowDealer()
        Dim c As Control
        If stflg = 1 Then Exit Sub
        For Each c In DealFields()
            c.Text = ""
        Next
        dealer.Text = ""
        If AssessesBindingSource.Position < 0 Or AssessesBindingSource.Position >= AssessesBindingSource.Count Then Exit Sub
        Dim r As DataRowView = AssessesBindingSource.Current
        TextBox7.Text = "" & r("Aname") : TextBox20.Text = "" & r("Fileno") : TextBox21.Text = "" & r("Tinno")
        Datetb1.Text = "" & r("tindate") : ComboBox4.Text = "" & r("status") : TextBox33.Text = "" & r("cstno")
        Datetb2.Text = "" & r("cstdate") : ComboBox3.Text = "" & r("type") : TextBox12.Text = "" & r("area")
        TextBox32.Text = "" & r("city") : ComboBox6.Text = ComboBox6.Items(IIf(Conversion.Val("" & r("lumpsum")) <> 0, 1, 0))
        TextBox26.Text = "" & r("mobile") : TextBox10.Text = "" & r("tpno") : TextBox22.Text = "" & r("tpno2")
        TextBox25.Text = "" & r("panno") : TextBox14.Text = "" & r("juris") : TextBox15.Text = "" & r("emailid")
        TextBox16.Text = "" & r("website") : TextBox17.Text = "" & r("enroll") : TextBox18.Text = "" & r("regno")
        dispid()
    End Sub

    ''' <summary>stflg 1 while a dealer is typed in: the fields open, the list and its buttons close.</summary>
    Private Sub SetEdit(ByVal Editing As Boolean)
        Dim c As Control
        stflg = IIf(Editing, 1, 0)
        For Each c In DealFields()
            c.Enabled = Editing
        Next
        Button10.Enabled = Editing : Button11.Enabled = Editing
        grid1.Enabled = Not Editing
        For Each c In New Control() {Button1, Button2, Button4, Button3, Button7, TextBox29, TextBox31, ComboBox8, ComboBox9}
            c.Enabled = Not Editing
        Next
    End Sub

    Private Sub AssessesBindingSource_PositionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles AssessesBindingSource.PositionChanged, AssessesBindingSource.ListChanged
        ShowDealer()
    End Sub

    ' ADD: empty fields for a new dealer.
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim c As Control
        buttonflg = ADDFLAG
        flag = ADDFLAG
        SetEdit(True)
        For Each c In DealFields()
            c.Text = ""
        Next
        ComboBox3.Text = ComboBox3.Items(0)
        ComboBox6.Text = ComboBox6.Items(0)
        TextBox7.Focus()
    End Sub

    ' MODIFY: the selected dealer's fields open for typing.
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If AssessesBindingSource.Count = 0 Then
            MsgBox("No Dealer Selected")
            Exit Sub
        End If
        buttonflg = 2
        flag = MODIFLAG
        SetEdit(True)
        TextBox7.Focus()
    End Sub

    ' CANCEL: back to the list, the fields show the selected dealer again.
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        SetEdit(False)
        ShowDealer()
        grid1.Focus()
    End Sub

    ''' <summary>
    ''' SAVE: a new dealer gets the next id (one more than the highest), its folder of databases
    ''' (DEALDATA) and its Assesses_master row; a modified one is rewritten in both. An empty name
    ''' is refused.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim r As DataRow
        Dim newid As Integer = 0
        If Trim(TextBox7.Text) = "" Then
            MsgBox("Please enter the Dealer's Name")
            TextBox7.Focus()
            Exit Sub
        End If
        Try
            If flag = ADDFLAG Then
                For Each r In Assessesds.Assesses.Rows
                    If Conversion.Val("" & r("id")) > newid Then newid = Conversion.Val("" & r("id"))
                Next
                id = CStr(newid + 1)
                AssessesTableAdapter.InsertQuery(Trim(TextBox7.Text), TextBox21.Text, TextBox20.Text, "", id, ComboBox4.Text, ComboBox3.Text, Datetb1.Text, TextBox33.Text, Datetb2.Text, TextBox12.Text, TextBox26.Text, TextBox25.Text, TextBox17.Text, TextBox18.Text, ComboBox6.SelectedIndex, TextBox14.Text, TextBox10.Text, TextBox22.Text, TextBox32.Text, TextBox15.Text, TextBox16.Text)
                dbcl.StrDataDir = StartFrm.StrDataDir
                dbcl.yr = StartFrm.yr
                dbcl.StrPath = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id
                dbcl.Lent = 0
                dbcl.UpdateTable("DEALDATA")
            Else
                r = CType(AssessesBindingSource.Current, DataRowView).Row
                id = "" & r("id")
                AssessesTableAdapter.UpdateQuery(Trim(TextBox7.Text), TextBox21.Text, TextBox20.Text, "" & r("oname"), ComboBox4.Text, ComboBox3.Text, Datetb1.Text, TextBox33.Text, Datetb2.Text, TextBox12.Text, TextBox26.Text, TextBox25.Text, TextBox17.Text, TextBox18.Text, ComboBox6.SelectedIndex, TextBox14.Text, TextBox10.Text, TextBox22.Text, TextBox32.Text, TextBox15.Text, TextBox16.Text, id)
            End If
            SaveMaster(id)
        Catch ex As Exception
            MsgBox(Err.Description)
            Exit Sub
        End Try
        ' Refilling makes the first row current (dispid), so the saved dealer's id is kept aside.
        Dim SavedId As String = id
        SetEdit(False)
        LoadList()
        grid1.Focus()
        Dim pos As Integer = AssessesBindingSource.Find("id", SavedId)
        If pos >= 0 Then
            grid1.CurrentCell = grid1.Rows(pos).Cells(1)
            AssessesBindingSource.Position = pos
        End If
    End Sub

    ''' <summary>
    ''' The dealer's row of his own Assesses_master.mdb, which the returns and forms print: the fields
    ''' of the list, the other text columns empty.
    ''' </summary>
    Private Sub SaveMaster(ByVal DealId As String)
        Dim mcn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & DealId & "\Assesses_master.mdb")
        Dim mcmd As New OleDbCommand("delete from Assesses_master where [assessesid] = ?", mcn)
        Dim given As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase) From {
            {"assessesid", DealId}, {"bname", Trim(TextBox7.Text)}, {"tinno", TextBox21.Text}, {"fileno", TextBox20.Text},
            {"type", ComboBox3.Text}, {"cstno", TextBox33.Text}, {"cstdate", Datetb2.Text}, {"status", ComboBox4.SelectedIndex + 1},
            {"panno", TextBox25.Text}, {"city", TextBox32.Text}, {"tpno", TextBox10.Text}, {"tpno2", TextBox22.Text},
            {"mobile", TextBox26.Text}, {"emailid", TextBox15.Text}, {"website", TextBox16.Text}, {"enroll", TextBox17.Text},
            {"regno", TextBox18.Text}, {"juris", TextBox14.Text}, {"lumpsum", ComboBox6.SelectedIndex}, {"tindate", Datetb1.Text},
            {"alw", TextBox12.Text}}
        Dim cols As New DataTable
        Dim names As New List(Of String)
        mcn.Open()
        mcmd.Parameters.AddWithValue("@assessesid", DealId)
        mcmd.ExecuteNonQuery()
        Call New OleDbDataAdapter("select * from Assesses_master where 1 = 0", mcn).Fill(cols)
        mcmd = New OleDbCommand()
        mcmd.Connection = mcn
        For Each c As DataColumn In cols.Columns
            names.Add("[" & c.ColumnName & "]")
            If given.ContainsKey(c.ColumnName) Then
                mcmd.Parameters.AddWithValue("@" & c.ColumnName, given(c.ColumnName))
            ElseIf c.DataType Is GetType(String) Then
                mcmd.Parameters.AddWithValue("@" & c.ColumnName, "")
            Else
                mcmd.Parameters.AddWithValue("@" & c.ColumnName, DBNull.Value)
            End If
        Next
        mcmd.CommandText = "insert into Assesses_master (" & String.Join(", ", names.ToArray) & ") values (" & String.Join(",", Enumerable.Repeat("?", names.Count).ToArray) & ")"
        mcmd.ExecuteNonQuery()
        mcn.Close()
    End Sub

    ' DELETE: the dealer, his paid details and his folder, after two Yes answers.
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If AssessesBindingSource.Count = 0 Then Exit Sub
        dispid()
        If MsgBox("Do you really wish to delete the dealer " & dname & " ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        If MsgBox("Are You Sure ?", MsgBoxStyle.YesNo) <> MsgBoxResult.Yes Then Exit Sub
        Try
            AssessesTableAdapter.DeleteQuery(id)
            cmdrem = New OleDbCommand("delete from paiddet where [id] = ?", cn)
            cmdrem.Parameters.AddWithValue("@id", id)
            cmdrem.ExecuteNonQuery()
            If My.Computer.FileSystem.DirectoryExists(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & id) Then
                My.Computer.FileSystem.DeleteDirectory(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & id, FileIO.DeleteDirectoryOption.DeleteAllContents)
            End If
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
        LoadList()
    End Sub

    ''' <summary>PROCEED: the selected dealer's workspace; the list hides until it closes.</summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        If AssessesBindingSource.Count = 0 Then
            MsgBox("No Dealer Selected")
            Exit Sub
        End If
        ShowDealer()
        workdone()
        Try
            WorkdoneTableAdapter.InsertQuery(pcname, did, dname, dt, tm, "ENTRY", StartFrm.user)
        Catch ex As Exception
        End Try
        Me.Hide()
        ' flag 2: the workspace heads itself with the selected dealer's name and contact number.
        Assesses.flag = 2
        Assesses.Show()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    ''' <summary>Copies dealers from an earlier year into this one (DealCopy enables the list again).</summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Enabled = False
        DealCopy.Show()
    End Sub

    Private Sub Assessessel_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        closec()
        StartFrm.Show()
    End Sub

    ' SHOW ALL: the whole list again after a filter or a query.
    Private Sub Button17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button17.Click
        TextBox31.Text = ""
        AssessesBindingSource.RemoveFilter()
        LoadList()
        Button17.Visible = False
    End Sub

    ''' <summary>FIND: the first dealer (in the grid's order) whose field starts with the text.</summary>
    Private Sub TextBox29_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox29.TextChanged
        Dim i As Integer
        Dim fld As String = selfield(ComboBox8.Text)
        If TextBox29.Text = "" Or fld = "" Then Exit Sub
        For i = 0 To grid1.Rows.Count - 1
            If UCase("" & CType(grid1.Rows(i).DataBoundItem, DataRowView)(fld)).StartsWith(UCase(TextBox29.Text)) Then
                AssessesBindingSource.Position = i
                Exit For
            End If
        Next
    End Sub

    ''' <summary>FILTER: only the dealers whose field holds the text.</summary>
    Private Sub TextBox31_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox31.TextChanged
        Dim fld As String = selfield(ComboBox9.Text)
        If TextBox31.Text = "" Or fld = "" Then
            AssessesBindingSource.RemoveFilter()
        Else
            AssessesBindingSource.Filter = "Convert([" & fld & "], 'System.String') LIKE '%" & Replace(Replace(Replace(TextBox31.Text, "'", "''"), "[", "[[]"), "%", "[%]") & "%'"
            Button17.Visible = True
        End If
    End Sub

    Private Sub TextBox29_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox29.GotFocus, TextBox31.GotFocus
        CType(sender, TextBox).SelectAll()
    End Sub

    Private Sub grid1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid1.DoubleClick
        Button3_Click(sender, e)
    End Sub

    ' Typing on the list finds by the FIND field.
    Private Sub grid1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles grid1.KeyPress
        If Char.IsLetterOrDigit(e.KeyChar) Or e.KeyChar = " "c Then
            TextBox29.Focus()
            TextBox29.Text = e.KeyChar
            TextBox29.SelectionStart = 1
            e.Handled = True
        End If
    End Sub

    Private Sub grid1_Sorted(ByVal sender As Object, ByVal e As System.EventArgs) Handles grid1.Sorted
        ShowDealer()
    End Sub

    ''' <summary>
    ''' The keys of the list and its fields: Enter goes to the next field (on the list it proceeds),
    ''' Up to the one before, F10 proceeds, Escape cancels the typing or leaves the list.
    ''' </summary>
    Private Sub Keys_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles grid1.KeyDown, Button3.KeyDown, Button4.KeyDown, Button6.KeyDown, TextBox1.KeyDown, TextBox2.KeyDown, TextBox3.KeyDown, TextBox4.KeyDown, TextBox5.KeyDown, TextBox6.KeyDown, TextBox8.KeyDown, TextBox9.KeyDown, TextBox11.KeyDown, TextBox13.KeyDown, TextBox19.KeyDown, TextBox23.KeyDown, TextBox24.KeyDown, TextBox34.KeyDown, TextBox35.KeyDown, TextBox36.KeyDown, TextBox37.KeyDown, TextBox38.KeyDown, TextBox39.KeyDown, TextBox40.KeyDown, TextBox41.KeyDown, TextBox42.KeyDown, TextBox43.KeyDown, TextBox44.KeyDown, TextBox45.KeyDown, TextBox46.KeyDown, TextBox48.KeyDown, TextBox49.KeyDown, TextBox50.KeyDown, TextBox53.KeyDown, TextBox54.KeyDown, TextBox55.KeyDown, TextBox7.KeyDown, TextBox20.KeyDown, TextBox21.KeyDown, TextBox33.KeyDown, TextBox12.KeyDown, TextBox32.KeyDown, TextBox26.KeyDown, TextBox10.KeyDown, TextBox22.KeyDown, TextBox25.KeyDown, TextBox14.KeyDown, TextBox15.KeyDown, TextBox16.KeyDown, TextBox17.KeyDown, TextBox18.KeyDown, Datetb1.KeyDown, Datetb2.KeyDown
        Select Case e.KeyCode
            Case Keys.F10
                If stflg = 1 Then Button10_Click(sender, e) Else Button3_Click(sender, e)
                e.Handled = True
            Case Keys.Escape
                If stflg = 1 Then Button11_Click(sender, e) Else Button6_Click(sender, e)
            Case Keys.Return
                If sender Is grid1 Then
                    Button3_Click(sender, e)
                    e.Handled = True
                ElseIf TypeOf sender Is TextBoxBase Then
                    Me.SelectNextControl(sender, True, True, True, True)
                End If
            Case Keys.Up
                If TypeOf sender Is TextBoxBase Then Me.SelectNextControl(sender, False, True, True, True)
        End Select
    End Sub

    ' Enter in a combo box goes to the next field.
    Private Sub Combo_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress, ComboBox2.KeyPress, ComboBox8.KeyPress, ComboBox9.KeyPress, ComboBox10.KeyPress, ComboBox11.KeyPress, ComboBox12.KeyPress, ComboBox13.KeyPress, ComboBox3.KeyPress, ComboBox4.KeyPress, ComboBox6.KeyPress
        If e.KeyChar = ChrW(13) Then
            Me.SelectNextControl(sender, True, True, True, True)
            e.Handled = True
        End If
    End Sub

    ' A date typed into a masked box must be a date.
    Private Sub Date_TypeValidationCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.TypeValidationEventArgs) Handles TextBox45.TypeValidationCompleted, TextBox55.TypeValidationCompleted
        If CType(sender, MaskedTextBox).MaskCompleted And Not e.IsValidInput Then
            MsgBox("Invalid Date")
            e.Cancel = True
        End If
    End Sub
End Class
