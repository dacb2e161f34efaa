' A Windows Forms screen for managing letter templates stored as files under the data directory,
' each listed by a LetterMaster row. Browsing a grid row sets Label1 to that letter's path, and
' the buttons act on that path to create, edit, save, rename, delete or prepare the letter.
' Preparing expands each <...> macro through Class1.checkMacro, writes the result to a fixed file,
' and archives a copy in RFiles with a FileMaster row. Assesses.flagletter picks simple (1) or
' standard letters throughout, and while this form is open it disables Assesses or StartFrm, which
' FormClosing re-enables.
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Printing.PrinterSettings
Public Class FileWriter
    Dim cn As New OleDbConnection
    Public view As Integer
    Private dto As Date
    Private dfrom As Date
    Private sorton As String
    Private FilterOn As String
    Private FilterFrom As String
    Dim state As String
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim ds As New DataSet
    Private bi As New BindingSource
    Public FileNamestr As String
    ''' <summary>
    ''' FlagNew is 1 only after Button7 starts a new letter; Button1 reads it to decide between
    ''' asking for a file name and overwriting the file in Label1.
    ''' </summary>
    Dim cpos As Integer
    Dim FlagNew As Integer
    Private c As String
    Private cl As New Class1
    Public filename1 As String
    Public find As Integer
    Public id As Integer

    Private ln As Integer
    Public dn As String

    ''' <summary>
    ''' Disposes the current data objects and builds fresh ones, so each call starts from a new
    ''' connection. A failed Open is swallowed, and the fill that follows then fails silently too,
    ''' leaving the grid empty.
    ''' </summary>
    Sub initgrid()
        bi.Dispose()
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        cn.Dispose()
        cn = New OleDbConnection
        cmd = New OleDbCommand
        da = New OleDbDataAdapter
        ds = New DataSet
        bi = New BindingSource
        Try
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\LetterMaster.mdb"
            cn.Open()
        Catch ex As Exception
        End Try
        ' flagletter 1 lists simple letters; every other value falls to the standard-letter query.
        If Assesses.flagletter = 1 Then
            Try
                LetterMasterTableAdapter.Connection = cn
                LetterMasterTableAdapter.FillSimple(LetterMasterDs.LetterMaster)
            Catch ex As Exception
            End Try
        Else
            Try
                LetterMasterTableAdapter.Connection = cn
                LetterMasterTableAdapter.FillStd(LetterMasterDs.LetterMaster)
            Catch ex As Exception
            End Try
        End If
        ' Grid3 is the formatting-tag picker opened with F2: column 0 holds the tag inserted into
        ' the text and column 1 its description.
        Grid3.Rows.Add(8)
        Grid3.Item(0, 0).Value = "<BON>"
        Grid3.Item(1, 0).Value = "Bold On"
        Grid3.Item(0, 1).Value = "<BOFF>"
        Grid3.Item(1, 1).Value = "Bold OFF"
        Grid3.Item(0, 2).Value = "<UON>"
        Grid3.Item(1, 2).Value = "Underline On"
        Grid3.Item(0, 3).Value = "<UOFF>"
        Grid3.Item(1, 3).Value = "Underline Off"
        Grid3.Item(0, 4).Value = "<CON>"
        Grid3.Item(1, 4).Value = "Condence On"
        Grid3.Item(0, 5).Value = "<COFF>"
        Grid3.Item(1, 5).Value = "Condence Off"
        Grid3.Item(0, 6).Value = "<DON>"
        Grid3.Item(1, 6).Value = "Double Width On"
        Grid3.Item(0, 7).Value = "<DOFF>"
        Grid3.Item(1, 7).Value = "Double Width Off"
        Grid3.Item(0, 8).Value = "<PAGEBREAK>"
        Grid3.Item(1, 8).Value = "Page Break"
    End Sub

    ''' <summary>
    ''' Gives control back to whichever form launched this one. Under Assesses it also reopens the
    ''' Tools menu path to the matching letter item.
    ''' </summary>
    Private Sub FileWriter_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        If Assesses.Visible Then
            Assesses.Enabled = True
            Assesses.MenuStrip1.Focus()
            Assesses.ToolsToolStripMenuItem.ShowDropDown()
            Assesses.ToolStripMenuItem5.ShowDropDown()
            If Assesses.flagletter = 1 Then
                Assesses.LETTERWRITERToolStripMenuItem.Select()
            Else
                Assesses.STANDARDLETTERSToolStripMenuItem.Select()
            End If
        Else
            StartFrm.Enabled = True
        End If

    End Sub


    Sub basicinitgrid()

    End Sub
    ''' <summary>
    ''' Button2 and Button9 stay disabled until preparefile has produced an output file.
    ''' </summary>
    Private Sub FileWriter_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Form_Skin(Me)
        RtbSave.Parent = Me
        If Assesses.flagletter = 1 Then
            Label5.Text = "LETTERS"
        Else
            Label5.Text = "PREDEFINED STANDARD LETTERS"
        End If
        ' Centres the title in Panel2 after its text, and so its width, has been set.
        Label5.Left = (Panel2.Width - Label5.Width) / 2
        FlagNew = 0
        RtbSave.ReadOnly = True
        Panel1.Visible = True
        RtbSave.Visible = False
        enadd()
        initgrid()
        Label1.Text = ""
        Panel5.Visible = False
        Try
            AssessesTableAdapter.Connection = StartFrm.cn
            AssessesTableAdapter.Fill(Assessesds.Assesses)
        Catch ex As Exception

        End Try
        cl.setcon()
        If Not Assesses.Visible Then
            Button11.Visible = True
            Label2.Visible = True
            ComboBox3.Visible = True
        End If
        Try
            MacrosTableAdapter.Connection = StartFrm.cn
            MacrosTableAdapter.Fill(MacrosDs.macros)
        Catch ex As Exception
        End Try
        Button2.Enabled = False
        Button9.Enabled = False

        Date1.Format = DateTimePickerFormat.Custom
        Date1.CustomFormat = "dd/MM/yyyy"
        Date2.Format = DateTimePickerFormat.Custom
        Date2.CustomFormat = "dd/MM/yyyy"
        RtbSave.WordWrap = True
        ln = 0
    End Sub

    ''' <summary>
    ''' Browse mode: the file actions are on and Button1 (save) is off. Button6 (prepare) is enabled
    ''' only for simple letters.
    ''' </summary>
    Sub enadd()
        Button7.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button5.Enabled = True
        If Assesses.flagletter = 1 Then Button6.Enabled = True
        Button1.Enabled = False
        Button8.Enabled = True
    End Sub

    ''' <summary>
    ''' Edit mode, the inverse of enadd: only Button1 (save) and Button8 stay usable.
    ''' </summary>
    Sub disadd()
        Button7.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button5.Enabled = False
        Button6.Enabled = False
        Button1.Enabled = True
        Button8.Enabled = True
    End Sub


    ''' <summary>
    ''' Starts a new letter: clears the editor, marks FlagNew so the later save asks for a name, and
    ''' disables this form while FileNew is shown.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        On Error Resume Next


        FlagNew = 1
        RtbSave.ReadOnly = False
        RtbSave.Text = ""
        disadd()
        Me.Enabled = False
        FileNew.Show()
    End Sub

    ''' <summary>
    ''' Button8 has two roles: when the editor is hidden it releases the data objects and closes the
    ''' form, otherwise it leaves the editor and returns to the list without saving.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        On Error Resume Next
        If Not RtbSave.Visible Then
            bi.Dispose()
            da.Dispose()
            ds.Dispose()
            cmd.Dispose()
            cn.Dispose()
            cl.closeconn()
            Assesses.Enabled = True
            Me.Close()
        Else
            RtbSave.Visible = False
            Panel7.Visible = False
            Panel1.Visible = True
            enadd()
        End If
    End Sub


    ''' <summary>
    ''' When FlagNew is 1 the FileName form takes over the save. Otherwise the editor lines
    ''' overwrite the file named in Label1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim i As Integer
        On Error Resume Next


        If FlagNew = 1 Then
            Me.Enabled = False
            FileName.Show()
        Else


            If Not Label1.Text = "" Then
                Dim ln() As String
                ln = RtbSave.Lines
                For i = 0 To ln.Length - 1
                    ' Each empty line is written as a single space, so no written line is
                    ' zero-length.
                    If ln(i) = "" Then ln(i) = " "
                Next
                File.WriteAllLines(Label1.Text, ln)

                RtbSave.Visible = False
                Panel1.Visible = True
                enadd()
            End If


        End If

    End Sub

    ''' <summary>
    ''' Opens the selected letter for editing as plain text, so any rich formatting is dropped on
    ''' load.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next

        If Not Label1.Text = "" Then
            FlagNew = 0
            RtbSave.ReadOnly = False
            disadd()
            RtbSave.LoadFile(Label1.Text, RichTextBoxStreamType.PlainText)
            RtbSave.Visible = True
            Panel7.Visible = True
            Panel1.Visible = False
        End If

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        Dim ret As String
        Dim f As String
        If Not Me.Label1.Text = "" Then
            FlagNew = 0
            RtbSave.ReadOnly = True

            ' Two Yes answers are needed. A No to the first skips the second prompt and leaves ret
            ' not equal to vbYes.
            ret = MsgBox("Do you really wish to delete the " & Label1.Text, MsgBoxStyle.YesNo)
            If ret = vbYes Then
                ret = MsgBox("Are You Sure ?", MsgBoxStyle.YesNo)
            End If
            If ret = vbYes Then
                ' The file is deleted before the database row. Column 2 of the current row is the
                ' same file name that setFileLabel appends to the path.
                My.Computer.FileSystem.DeleteFile(Label1.Text)
                f = DataGridView1.Item(2, DataGridView1.CurrentRow.Index).Value
                Me.LetterMasterTableAdapter.DeleteQuery(f)

                ' Refills with the same query initgrid used, so the grid keeps showing only the
                ' current letter kind.
                If Assesses.flagletter = 1 Then
                    Me.LetterMasterTableAdapter.FillSimple(Me.LetterMasterDs.LetterMaster)
                Else
                    Me.LetterMasterTableAdapter.FillStd(Me.LetterMasterDs.LetterMaster)
                End If
            End If

        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click

        On Error Resume Next
        If Not Label1.Text = "" Then
            FlagNew = 0
            RtbSave.ReadOnly = True
            Me.Enabled = False
            FileName.Show()
        End If

    End Sub

    ''' <summary>
    ''' Opens the prepare panel. Both radio buttons are cleared so that checking either one raises
    ''' CheckedChanged again and prepares a fresh file.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        On Error Resume Next

        If Not Label1.Text = "" Then
            FlagNew = 0
            RtbSave.ReadOnly = True
            Panel5.Visible = True
            RadioButton1.Checked = False
            RadioButton2.Checked = False
            pb1.Value = 0
        End If
    End Sub
    ''' <summary>
    ''' Called on every CellEnter, so Label1 always holds the full path of the selected row's
    ''' letter. The other buttons treat an empty Label1 as having no selection.
    ''' </summary>
    Sub setFileLabel()
        On Error Resume Next
        If Assesses.flagletter = 1 Then
            Label1.Text = StartFrm.StrDataDir & "\Letters\" & DataGridView1.Item(2, DataGridView1.CurrentRow.Index).Value
        Else
            Label1.Text = StartFrm.StrDataDir & "\SLetters\" & DataGridView1.Item(2, DataGridView1.CurrentRow.Index).Value
        End If
        Label1.Left = (Panel4.Width - Label1.Width) / 2
    End Sub
    ''' <summary>
    ''' Scans the text with 1-based Mid, replacing each span from "&lt;" through "&gt;" with
    ''' cl.checkMacro's result. For "Dear &lt;NAME&gt;," with a 3-character result, s is 6 and pos
    ''' is 5+3=8. The string becomes "Dear xxx," and i ends at 9, the comma, so scanning resumes
    ''' just past the inserted text and never rescans it. An unclosed "&lt;" takes everything to the
    ''' end as the macro.
    ''' </summary>
    Sub preparefile(ByVal cond As Integer, ByVal filename As String)
        On Error Resume Next
        Dim str As String
        str = File.ReadAllText(filename)
        Dim i As Integer
        Dim smac As String
        Dim repstr As String
        Dim pos As Integer
        Dim s As Integer
        i = 1
        Do While 1
            If i > str.Length Then Exit Do
            If Mid(str, i, 1) = "<" Then
                s = i
                smac = ""
                Do While Not Mid(str, i, 1) = ">" AndAlso i <= str.Length
                    smac = smac & Mid(str, i, 1)
                    i = i + 1
                Loop
                smac = smac & Mid(str, i, 1)
                repstr = cl.checkMacro(smac, state, cond)
                pos = Mid(str, 1, s - 1).Length + repstr.Length
                str = Mid(str, 1, s - 1) & repstr & Mid(str, i + 1, str.Length)
                i = pos
            End If
            ' Progress is the scan position as a percentage of the current length, which changes
            ' as macros expand.
            If Not i > str.Length Then pb1.Value = (i * 100) / str.Length
            i = i + 1
        Loop
        ' cond 1 writes the output file and archives it; any other value only shows the expanded
        ' text in the editor. The state set by the radio buttons decides the .txt or .doc name.
        If cond = 1 Then
            If state = "txt" Then
                File.WriteAllText("c:\file.txt", str)
                filename1 = "c:\file.txt"
            Else
                File.WriteAllText("c:\file.doc", str)
                filename1 = "c:\file.doc"
            End If
            ' The prepared letter is kept for the dealer in RFiles, with the FileMaster row by which
            ' FILE MANAGER lists it (a letter prepared again replaces its file).
            Dim did As String = IIf(Assesses.Visible, Assessessel.id, id)
            Dim rf As String = did & "_" & Mid(filename, InStrRev(filename, "\") + 1)
            My.Computer.FileSystem.CreateDirectory(StartFrm.StrDataDir & "\RFiles")
            If Not My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\RFiles\" & rf) Then
                Dim fcn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\FileMaster.mdb")
                ' OleDb parameters are positional, so the values below must stay in the same order
                ' as the column list.
                Dim fcmd As New OleDbCommand("insert into FileMaster ([Dealerid], [Year], [Filename], [Desc], [ByWhom], [Date], [Time]) values (?,?,?,?,?,?,?)", fcn)
                For Each v As Object In New Object() {did, CStr(StartFrm.yr), rf, LetterMasterBindingSource.Current("Desc") & "", StartFrm.user, Today, Format(Now, "HH:mm:ss")}
                    fcmd.Parameters.AddWithValue("?", v)
                Next
                fcn.Open()
                fcmd.ExecuteNonQuery()
                fcn.Close()
            End If
            ' Overwrites any earlier archive copy. The view and print buttons are enabled only
            ' after this point.
            My.Computer.FileSystem.CopyFile(filename1, StartFrm.StrDataDir & "\RFiles\" & rf, True)
            Button2.Enabled = True
            Button9.Enabled = True
        Else
            RtbSave.Text = str
        End If

    End Sub

    ''' <summary>
    ''' view is public and is set before FileView or FilePrint opens. Text output opens in FileView;
    ''' a document is handed to cl.startwinfile.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        view = 1
        If state = "txt" Then
            Me.Enabled = False
            FileView.Show()
        Else
            cl.startwinfile(filename1)
        End If
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        view = 0
        Panel5.Visible = False
        Me.Enabled = False
        FilePrint.Show()
    End Sub
    ''' <summary>
    ''' F2 opens the formatting-tag grid and F3 opens Grid2. The editor and Panel3 are disabled
    ''' until a pick in the grid re-enables them. The caret position is saved first and restored at
    ''' the end.
    ''' </summary>
    Private Sub RtbSave_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RtbSave.KeyDown
        On Error Resume Next
        Dim lpos As Integer
        lpos = RtbSave.SelectionStart()
        If e.KeyCode = System.Windows.Forms.Keys.F2 Then
            RtbSave.Enabled = False
            Panel3.Enabled = False
            Grid3.Parent = Me
            Grid3.Top = (Me.Height - Grid3.Height) / 2
            Grid3.Left = (Me.Width - Grid3.Width) / 2
            Grid3.BringToFront()
            Grid3.Visible = True
            Grid3.Focus()
        End If

        If e.KeyCode = System.Windows.Forms.Keys.F3 Then
            RtbSave.Enabled = False
            Panel3.Enabled = False
            Grid2.Parent = Me
            Grid2.Top = (Me.Height - Grid2.Height) / 2
            Grid2.Left = (Me.Width - Grid2.Width) / 2
            Grid2.BringToFront()
            Grid2.Visible = True
            Grid2.Focus()

        End If
        RtbSave.SelectionStart = lpos
    End Sub

    Sub retmacro()

    End Sub


    ''' <summary>
    ''' state must be set before preparefile, which reads it to pick the output file. cl.setcon is
    ''' called again before the macros are expanded.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        On Error Resume Next

        If RadioButton1.Checked Then
            cl.setcon()
            state = "txt"
            preparefile(1, Label1.Text)

        End If
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        On Error Resume Next

        If RadioButton2.Checked Then
            cl.setcon()
            state = "doc"
            preparefile(1, Label1.Text)
        End If
    End Sub

    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        On Error Resume Next
        Panel5.Visible = False
        Me.Enabled = True
    End Sub


    ''' <summary>
    ''' Not wired to any event, since it has no Handles clause.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)


    End Sub

    ''' <summary>
    ''' Copies the picker's text in dd/MM/yyyy form, as set on Load, into the paired text box.
    ''' </summary>
    Private Sub Date2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date2.ValueChanged
        TextBox2.Text = Date2.Text
    End Sub

    Private Sub Date1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date1.ValueChanged
        TextBox1.Text = Date1.Text
    End Sub

    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        On Error Resume Next
        setFileLabel()
    End Sub

    ''' <summary>
    ''' Splices the picked column-0 value in at the caret. With text "abcd" and SelectionStart 2,
    ''' the result is "ab" + value + "cd".
    ''' </summary>
    Private Sub Grid2_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid2.DoubleClick
        On Error Resume Next
        RtbSave.Text = Mid(RtbSave.Text, 1, RtbSave.SelectionStart) + Grid2.Item(0, Grid2.CurrentRow.Index).Value + _
        Mid(RtbSave.Text, RtbSave.SelectionStart + 1, Len(RtbSave.Text))
        Panel3.Enabled = True
        RtbSave.Enabled = True
        Grid2.Visible = False
        RtbSave.Focus()
    End Sub

    Private Sub Grid2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid2.KeyPress
        On Error Resume Next
        If Asc(e.KeyChar) = 13 Then
            ' On Enter this takes the row above CurrentRow, whereas the double-click handler takes
            ' CurrentRow itself.
            RtbSave.Text = Mid(RtbSave.Text, 1, RtbSave.SelectionStart) + Grid2.Item(0, Grid2.CurrentRow.Index - 1).Value + _
            Mid(RtbSave.Text, RtbSave.SelectionStart + 1, Len(RtbSave.Text))
            Panel3.Enabled = True
            RtbSave.Enabled = True
            Grid2.Visible = False
            RtbSave.Focus()
        End If

    End Sub

    ''' <summary>
    ''' The same splice as Grid2, for formatting tags from Grid3.
    ''' </summary>
    Private Sub Grid3_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Grid3.DoubleClick
        On Error Resume Next
        RtbSave.Text = Mid(RtbSave.Text, 1, RtbSave.SelectionStart) + Grid3.Item(0, Grid3.CurrentRow.Index).Value + _
        Mid(RtbSave.Text, RtbSave.SelectionStart + 1, Len(RtbSave.Text))
        Panel3.Enabled = True
        RtbSave.Enabled = True
        Grid3.Visible = False
        RtbSave.Focus()
    End Sub

    Private Sub Grid3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Grid3.KeyPress
        On Error Resume Next
        If Asc(e.KeyChar) = 13 Then
            RtbSave.Text = Mid(RtbSave.Text, 1, RtbSave.SelectionStart) + Grid3.Item(0, Grid3.CurrentRow.Index - 1).Value + _
            Mid(RtbSave.Text, RtbSave.SelectionStart + 1, Len(RtbSave.Text))
            Panel3.Enabled = True
            RtbSave.Enabled = True
            Grid3.Visible = False
            RtbSave.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Resolves the chosen dealer name to an id by using the BindingSource index as the row index
    ''' in the table. If the name is not found, id keeps its previous value. It then lists that
    ''' dealer's letters of the current kind; a flagletter other than 1 or 2 leaves the grid
    ''' unchanged.
    ''' </summary>
    Private Sub ComboBox3_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.DropDownClosed
        On Error Resume Next

        dn = ComboBox3.Text

        find = AssessesBindingSource.Find("Aname", dn)

        If Not find = -1 Then
            id = Assessesds.Tables(0).Rows(find).Item("id")
        End If

        cl.setcon()
        If Assesses.flagletter = 1 Then
            ' The letter-type strings are passed as they stand and must match the values stored in
            ' LetterMaster.
            Me.LetterMasterTableAdapter.Filldealby(LetterMasterDs.LetterMaster, CStr(id), "SIMPLE LETTER")
        Else
            If Assesses.flagletter = 2 Then
                Me.LetterMasterTableAdapter.Filldealby(LetterMasterDs.LetterMaster, CStr(id), "STANDERD LETTER")
            End If
        End If

    End Sub

    ''' <summary>
    ''' Clears the dealer filter by reloading every letter of the current kind over this form's own
    ''' connection.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        On Error Resume Next
        If Assesses.flagletter = 1 Then
            LetterMasterTableAdapter.Connection = cn
            Me.LetterMasterTableAdapter.FillSimple(Me.LetterMasterDs.LetterMaster)
        Else
            LetterMasterTableAdapter.Connection = cn
            Me.LetterMasterTableAdapter.FillStd(Me.LetterMasterDs.LetterMaster)
        End If
    End Sub

    ''' <summary>
    ''' Incremental search: FindString gives the index of the first ComboBox1 item starting with the
    ''' typed text, and the binding position moves there.
    ''' </summary>
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        On Error Resume Next
        Dim dg As Integer
        dg = ComboBox1.FindString(TextBox3.Text)
        LetterMasterBindingSource.Position = dg
    End Sub

    ''' <summary>
    ''' The same name-to-id lookup as DropDownClosed, without refilling the grid, so id is current
    ''' when focus enters the combo.
    ''' </summary>
    Private Sub ComboBox3_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.GotFocus
        On Error Resume Next

        dn = ComboBox3.Text

        find = AssessesBindingSource.Find("Aname", dn)

        If Not find = -1 Then
            id = Assessesds.Tables(0).Rows(find).Item("id")
        End If

    End Sub

    ''' <summary>
    ''' Repeats the lookup on leaving, so a typed name that was never picked from the list still
    ''' sets id.
    ''' </summary>
    Private Sub ComboBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox3.LostFocus
        On Error Resume Next
        On Error Resume Next

        dn = ComboBox3.Text

        find = AssessesBindingSource.Find("Aname", dn)

        If Not find = -1 Then
            id = Assessesds.Tables(0).Rows(find).Item("id")
        End If

    End Sub

    ''' <summary>
    ''' Shows (line, column), both 1-based. With the current line starting at index 10 on line index
    ''' 2 and the caret at 15, this shows "(3 , 6)".
    ''' </summary>
    Private Sub RtbSave_SelectionChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles RtbSave.SelectionChanged
        Label9.Text = "(" & CStr(RtbSave.GetLineFromCharIndex(RtbSave.GetFirstCharIndexOfCurrentLine()) + 1) & " , " & CStr(RtbSave.SelectionStart - RtbSave.GetFirstCharIndexOfCurrentLine() + 1) & ")"
    End Sub
End Class
