' Shows the records of the FileMaster table from an Access database in a check-box grid, and lets
' the user view, print, copy, delete and filter the files those rows name under the RFiles folder
' of StartFrm.StrDataDir. On load, open_connection opens a Jet OLE DB connection, and the typed
' table adapter fills FileMasterDS.FileMaster over that same connection. The filter buttons pass
' that connection, the table and a query to cl1.filltable. Ticked rows are collected either into
' str (initfile, handed to the viewer and print forms through view, cnt, cpos and viewfile) or
' into checkarr (setarr and CheckBox1), so that setcheck can tick them again later. Label2 holds
' the current row's full upper-case path, and the view, copy and delete handlers take their target
' from it.
Imports System.Data.OleDb

Public Class FileManager
    ''' <summary>
    ''' cnt is the last index used in str, not the count. cpos is -1 when no row was ticked and 0
    ''' otherwise. view is 1 when opening for viewing and 0 for printing. Mode is 1 from Button7 and
    ''' 2 from Button2.
    ''' </summary>
    Public view, cnt, cpos As Integer, Mode As Integer
    Public str() As String
    Public viewfile As String
    ''' <summary>
    ''' checkr counts the valid entries of checkarr. sorton and Filteron hold column names that
    ''' open_connection places in brackets, and FilterFrom is the value it binds as a parameter.
    ''' </summary>
    Dim checkarr() As String, checkr As Integer, sorton As String, Filteron As String, FilterFrom As String
    ''' <summary>
    ''' These are the inclusive bounds that open_connection uses when ComboBox2 is on its date entry
    ''' (index 4).
    ''' </summary>
    Dim dfrom, dto As Date
    ''' <summary>
    ''' open_connection replaces these objects, and the delete handler reuses cmd and its
    ''' connection.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim ds As New DataSet
    Dim bi As New BindingSource
    Dim cl1 As New Class1
    ''' <summary>
    ''' Filter records which filter button was pressed last, and strgrd is the LIKE pattern that
    ''' button used.
    ''' </summary>
    Dim Filter As String, strgrd As String

    ''' <summary>
    ''' Turns off the view, print and copy buttons.
    ''' </summary>
    Public Sub disable()
        Me.Button2.Enabled = False
        Me.Button3.Enabled = False
        Me.Button4.Enabled = False
    End Sub

    Public Sub enable()
        Me.Button2.Enabled = True
        Me.Button3.Enabled = True
        Me.Button4.Enabled = True
    End Sub
    ''' <summary>
    ''' Releases the data objects, then gives control back to the form that opened this one.
    ''' </summary>
    Private Sub FileManager_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        bi.Dispose()
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        cn.Close()
        ' When Assesses is showing, this form was opened from there, so its Tools menu is reopened
        ' with the File Manager item selected.
        If Assesses.Visible = True Then
            Assesses.Enabled = True
            Assesses.ToolsToolStripMenuItem.ShowDropDown()
            Assesses.FILEMANAGERToolStripMenuItem.Select()
        Else
            StartFrm.Enabled = True
        End If
    End Sub

    Private Sub FileManager_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The connection has to exist before the table adapter below is pointed at it.
        open_connection()

        Call Form_Skin(Me)

        FileMasterTableAdapter.Connection = cn
        Me.FileMasterTableAdapter.Fill(Me.FileMasterDS.FileMaster)
        ' A fileflag of 1 asks for a maximised window. The grid grows by 90 pixels and each
        ' control beneath it moves down 90 so the layout stays the same. The flag is then cleared,
        ' so the next opening is normal size.
        If StartFrm.fileflag = 1 Then
            Me.WindowState = FormWindowState.Maximized
            Me.Grid1.Height = Me.Grid1.Height + 90
            Me.Label5.Top = Me.Label5.Top + 90
            Me.Panel4.Top = Me.Panel4.Top + 90
            Me.Panel5.Top = Me.Panel5.Top + 90
            Me.Label6.Top = Me.Label6.Top + 90
            Me.Label2.Top = Me.Label2.Top + 90
            Me.Panel2.Top = Me.Panel2.Top + 90
            StartFrm.fileflag = 0
        Else
            Me.WindowState = FormWindowState.Normal
        End If

        ' Places this form just under the Assesses menu strip, at the left edge.
        If Assesses.Visible = True Then
            Me.Top = Assesses.MenuStrip1.Top + Assesses.MenuStrip1.Height
            Me.Left = 0
        End If

        Label2.Text = StartFrm.StrDataDir & "\RFiles"
        Label2.Text = UCase(Label2.Text)
        ' When selecting the first entries changes the index, the combo handlers run and set
        ' sorton to Filename and Filteron to ALL.
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ' cpos of -1 marks that no file is chosen yet.
        cpos = -1
        cnt = 0
        checkr = 0
        ' The pickers show dd/MM/yyyy, and that text is what gets copied into TextBox1 and
        ' TextBox2.
        Date1.Format = DateTimePickerFormat.Custom
        Date1.CustomFormat = "dd/MM/yyyy"
        Date2.Format = DateTimePickerFormat.Custom
        Date2.CustomFormat = "dd/MM/yyyy"
    End Sub

    ''' <summary>
    ''' Close button. It does the same cleanup as FormClosing, which runs again when Me.Close is
    ''' called.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        On Error Resume Next
        bi.Dispose()
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        cn.Close()
        ' Whichever parent was disabled is enabled again: Assesses if it is disabled, otherwise
        ' StartFrm.
        If Assesses.Enabled = False Then Assesses.Enabled = True Else StartFrm.Enabled = True
        Me.Close()
    End Sub
    ''' <summary>
    ''' Disposes and recreates every data object, opens FileMaster.mdb under the Data folder, and
    ''' builds a SELECT from the current filter and sort state. It then fills ds and binds bi to its
    ''' FileMaster table. Any exception inside the Try is dropped, which leaves bi with no data.
    ''' </summary>
    Public Sub open_connection()

        bi.Dispose()
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        cn.Close()
        bi = New BindingSource
        da = New OleDbDataAdapter
        ds = New DataSet
        cmd = New OleDbCommand
        cn = New OleDbConnection

        Try
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\FileMaster.mdb"

            cn.Open()
            cmd = New System.Data.OleDb.OleDbCommand
            cmd.Connection = cn
            ' Outside date mode, a non-empty FilterFrom becomes an equality test on the Filteron
            ' column, bound as a parameter. The rows are sorted by sorton. The rows actually used
            ' are the ones da.Fill reads below when it runs cmd again as its SelectCommand.
            If ComboBox2.SelectedIndex <> 4 Then
                If FilterFrom <> "" Then
                    cmd.CommandText = "select * from FileMaster where [" & Filteron & "] = ? order by [" & sorton & "]"
                    cmd.Parameters.AddWithValue("?", FilterFrom)
                    cmd.ExecuteNonQuery()
                Else
                    cmd.CommandText = "select * from FileMaster order by [" & sorton & "]"
                    cmd.ExecuteNonQuery()
                End If
            Else
                ' In date mode, dfrom and dto are written into the SQL text between Jet #
                ' delimiters. Both ends are inclusive, and no ORDER BY is added.
                cmd.CommandText = "select * from FileMaster where [" & Filteron & "] >= #" & dfrom & "# and [" & Filteron & "] <= #" & dto & "#"
                cmd.ExecuteNonQuery()

            End If

            da.SelectCommand = cmd

            da.Fill(ds, "FileMaster")

            bi.DataSource = ds

            bi.DataMember = "FileMaster"
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Records the column-1 file name of every row whose column-0 box is ticked. For example, if
    ''' rows 0 and 2 are ticked, checkarr becomes {name0, name2} and checkr becomes 2.
    ''' </summary>
    Public Sub setarr()
        On Error Resume Next
        checkr = 0

        For i As Integer = 0 To Grid1.RowCount - 1

            If Grid1.Item(0, i).Value = True Then
                ' The first hit starts a new one-element array without Preserve, so names from
                ' earlier calls are dropped. Each later hit grows the array by one.
                If checkr <> 0 Then
                    ReDim Preserve checkarr(checkr)
                Else
                    ReDim checkarr(checkr)
                End If

                checkarr(checkr) = Grid1.Item(1, i).Value
                checkr = checkr + 1

            End If
        Next
    End Sub
    ''' <summary>
    ''' Same collection as setarr, but into str for the viewer and print forms. Three ticked rows
    ''' give cnt = 2 and cpos = 0. No ticked rows give cnt = -1 and cpos = -1, and str keeps its old
    ''' contents, so callers test cpos first.
    ''' </summary>
    Public Sub initfile()
        On Error Resume Next
        cnt = 0
        cpos = -1

        For i As Integer = 0 To Grid1.RowCount - 1

            If Grid1.Item(0, i).Value = True Then
                ReDim Preserve str(cnt)
                str(cnt) = Grid1.Item(1, i).Value
                cnt = cnt + 1
                cpos = 0

            End If
        Next
        cnt = cnt - 1
    End Sub
    ''' <summary>
    ''' Opens only the first ticked file, str(0). A txt file goes to FileView through viewfile, and
    ''' any other file goes to cl1.startwinfile.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error Resume Next
        Mode = 1
        initfile()
        view = 1
        If cpos = -1 Then Exit Sub
        cpos = 0
        Label2.Text = StartFrm.StrDataDir & "\RFiles\" & str(cpos)
        Label2.Text = UCase(Label2.Text)
        ' Mid from Len-2 takes the last three characters. For "report.txt" (length 10), Mid starts
        ' at position 8 and returns "txt".
        If LCase(Mid(str(cpos), Len(str(cpos)) - 2, 3)) = "txt" Then
            viewfile = StartFrm.StrDataDir & "\RFiles\" & str(cpos)
            FileView.Show()
        Else
            cl1.startwinfile(StartFrm.StrDataDir & "\RFiles\" & str(cpos))
        End If

    End Sub

    ''' <summary>
    ''' Works on the current row only, and only if its box is ticked. The path comes from Label2,
    ''' which CellEnter keeps up to date. Extensions other than txt or doc do nothing.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        Mode = 2
        On Error Resume Next
        If Grid1.Item(0, Grid1.CurrentRow.Index).Value = True Then
            If LCase(Mid(Label2.Text, Len(Label2.Text) - 2, 3)) = "txt" Or LCase(Mid(Label2.Text, Len(Label2.Text) - 2, 3)) = "doc" Then
                viewfile = Label2.Text

                FileView.Show()
            End If
        Else
            MsgBox("Please Select a File")
        End If
    End Sub

    ''' <summary>
    ''' Printing needs at least one ticked row. This form is disabled while FilePrint is open.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        initfile()

        If cpos = -1 Then
            MsgBox("Please Select Any File to Print.")
            Exit Sub
        End If
        view = 0
        Me.Enabled = False
        FilePrint.Show()
    End Sub

    ''' <summary>
    ''' Copy follows the same checks as view: the current row must be ticked and Label2 must end in
    ''' txt or doc.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click

        On Error Resume Next
        If Grid1.Item(0, Grid1.CurrentRow.Index).Value = True Then
            If LCase(Mid(Label2.Text, Len(Label2.Text) - 2, 3)) = "txt" Or LCase(Mid(Label2.Text, Len(Label2.Text) - 2, 3)) = "doc" Then
                viewfile = Label2.Text
                Me.Enabled = False
                FileCopy.Show()
            End If
        Else
            MsgBox("Please Select a File")
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' Delete asks two Yes/No questions. MsgBox returns 6 for Yes, and that number is stored in the
    ''' String yn and compared as 6. The file is removed from disk, then its FileMaster row is
    ''' deleted.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        On Error Resume Next
        If Grid1.Item(0, Grid1.CurrentRow.Index).Value = True Then
            If LCase(Mid(Label2.Text, Len(Label2.Text) - 2, 3)) = "txt" Or LCase(Mid(Label2.Text, Len(Label2.Text) - 2, 3)) = "doc" Then
                Dim yn As String
                yn = MsgBox("Do You Want to delete the " & Label2.Text, MsgBoxStyle.YesNo)
                If yn = 6 Then
                    yn = MsgBox("Are you Sure?", MsgBoxStyle.YesNo)
                    If yn = 6 Then
                        My.Computer.FileSystem.DeleteFile(Label2.Text)
                        Dim strf As String = ""
                        Dim i As Integer
                        ' Scans backwards to the last backslash and steps one past it, so Mid
                        ' returns just the file name. For "C:\DATA\RFILES\A.TXT", the backslash is
                        ' at 15, i becomes 16 and strf is "A.TXT".
                        For i = Len(Label2.Text) To 1 Step -1
                            If Mid(Label2.Text, i, 1) = "\" Then
                                i = i + 1
                                Exit For
                            End If
                        Next
                        strf = Mid(Label2.Text, i, Len(Label2.Text))
                        ' While Assessessel is showing, the delete is limited to rows whose
                        ' dealerid matches its id.
                        If Assessessel.Visible = True Then
                            cmd.CommandText = "delete * from FileMaster where [Filename] = ? and [dealerid] = ?"
                            ' cmd may still hold the FilterFrom parameter from open_connection, so
                            ' it is cleared before the new parameters are added.
                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("?", strf)
                            cmd.Parameters.AddWithValue("?", Assessessel.id)
                        Else
                            cmd.CommandText = "delete * from FileMaster where [Filename] = ? "
                            cmd.Parameters.Clear()
                            cmd.Parameters.AddWithValue("?", strf)
                        End If

                        cmd.ExecuteNonQuery()
                        ' Resets the label to the folder and refills the grid so the deleted row
                        ' disappears.
                        Label2.Text = StartFrm.StrDataDir & "\RFiles"
                        Label2.Text = UCase(Label2.Text)
                        FileMasterTableAdapter.Fill(Me.FileMasterDS.FileMaster)
                    End If
                End If
            End If
        Else
            MsgBox("Please Select a File")
        End If
    End Sub


    ''' <summary>
    ''' The % wildcard works here because the Jet OLE DB provider uses ANSI-92 LIKE syntax. The
    ''' pattern is a fixed literal.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        On Error Resume Next
        Filter = "Doc Files"
        strgrd = "%.doc"
        cl1.filltable(cn, Me.FileMasterDS.FileMaster, "select * from filemaster where [filename] like '" & strgrd & "'")
    End Sub

    ''' <summary>
    ''' Same as the doc filter, but for names ending in .txt.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click

        On Error Resume Next
        Filter = "txt Files"
        strgrd = "%.txt"
        cl1.filltable(cn, Me.FileMasterDS.FileMaster, "select * from filemaster where [filename] like '" & strgrd & "'")
    End Sub

    ''' <summary>
    ''' Maps the sort choice to the column open_connection orders by. Any index above 3 selects
    ''' year.
    ''' </summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

        If ComboBox1.SelectedIndex = 0 Then
            sorton = "Filename"
        ElseIf ComboBox1.SelectedIndex = 1 Then
            sorton = "Desc"
        ElseIf ComboBox1.SelectedIndex = 2 Then
            sorton = "Bywhom"
        ElseIf ComboBox1.SelectedIndex = 3 Then
            sorton = "date"
        Else
            sorton = "year"
        End If
    End Sub
    ''' <summary>
    ''' Ticks again each grid row whose file name matches a remembered checkarr entry, stopping at
    ''' the first match per name. It never unticks rows. The work is checkr times the row count.
    ''' </summary>
    Public Sub setcheck()
        On Error Resume Next

        For i As Integer = 0 To checkr - 1

            For j As Integer = 0 To Grid1.RowCount - 1

                If Grid1.Item(1, j).Value = checkarr(i) Then

                    Grid1.Item(0, j).Value = True
                    Exit For
                End If

            Next
        Next

    End Sub

    ''' <summary>
    ''' Resets the filter input, shows the controls the chosen filter needs and sets Filteron. No
    ''' data is reloaded here. FilterFrom is cleared only for the All choice. Each filter branch
    ''' ticks the remembered files again.
    ''' </summary>
    Private Sub ComboBox2_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox2.SelectedIndexChanged
        On Error Resume Next

        TextBox1.Text = ""
        TextBox1.Top = 21
        From.Top = 21
        Date1.Visible = False
        Date2.Visible = False
        TextBox1.Enabled = True
        If ComboBox2.SelectedIndex = 0 Then
            'Filter By All Files
            tolab.Visible = False
            TextBox2.Visible = False
            From.Visible = False
            TextBox1.Visible = False
            Filteron = "ALL"
            FilterFrom = ""
            setcheck()
        ElseIf ComboBox2.SelectedIndex = 1 Then
            'Filter By File Name
            tolab.Visible = False
            TextBox2.Visible = False
            From.Visible = True
            TextBox1.Visible = True
            From.Text = "Name:"
            Filteron = "Filename"
            setcheck()
        ElseIf ComboBox2.SelectedIndex = 2 Then
            'Filter By Description
            tolab.Visible = False
            TextBox2.Visible = False
            From.Visible = True
            TextBox1.Visible = True
            From.Text = "Description:"
            Filteron = "Desc"
            setcheck()
        ElseIf ComboBox2.SelectedIndex = 3 Then
            'Filter By Verified by
            tolab.Visible = False
            TextBox2.Visible = False
            From.Visible = True
            TextBox1.Visible = True
            From.Text = "Verified By:"
            Filteron = "Bywhom"
            setcheck()
        ElseIf ComboBox2.SelectedIndex = 4 Then
            'Filter By Date
            TextBox1.Top = 4
            From.Top = 5
            Date1.Visible = True
            Date2.Visible = True
            TextBox1.Enabled = False
            TextBox2.Enabled = False
            tolab.Visible = True
            TextBox2.Visible = True
            From.Visible = True
            TextBox1.Visible = True
            From.Text = "From Date:"
            tolab.Text = "To Date:"
            Filteron = "date"
            setcheck()
        ElseIf ComboBox2.SelectedIndex = 5 Then
            'Filter by Year
            tolab.Visible = False
            TextBox2.Visible = False
            From.Visible = True
            TextBox1.Visible = True
            From.Text = "Year:"
            Filteron = "year"
            setcheck()
        Else
            From.Visible = False
            tolab.Visible = False
            TextBox2.Visible = False
            TextBox1.Visible = False

            ' Removes every row whose column 0 is not "\/". After a removal, i is decremented so
            ' the row that slid into place is checked too. The For bound is fixed at entry, so the
            ' test against RowCount stops the loop once rows run out.
            For i As Integer = 0 To Grid1.RowCount - 1
                If i = Grid1.RowCount Then
                    Exit Sub
                End If
                If Grid1.Item(0, i).Value <> "\/" Then
                    If Grid1.RowCount - 1 <> i Then
                        Grid1.Rows.RemoveAt(i)
                    Else
                        If Grid1.RowCount = 2 Then
                            Grid1.RowCount = 1
                        Else
                            Grid1.Rows.RemoveAt(i)
                        End If
                    End If
                    i = i - 1
                End If
            Next i

        End If


    End Sub

    ''' <summary>
    ''' Enter (key code 13, a carriage return) commits the text as the filter value for
    ''' open_connection, except in date mode.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            If ComboBox2.SelectedIndex <> 4 Then
                FilterFrom = TextBox1.Text
            End If
        End If
    End Sub


    ''' <summary>
    ''' Checked ticks every row and remembers every name in checkarr. Unchecked unticks every row.
    ''' checkr restarts at 0 either way, so after unchecking, setcheck has nothing to restore.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged

        On Error Resume Next
        checkr = 0

        For i As Integer = 0 To Grid1.RowCount - 1

            If Me.CheckBox1.Checked = True Then
                If checkr <> 0 Then
                    ReDim Preserve checkarr(checkr)
                Else
                    ReDim checkarr(checkr)
                End If

                Grid1.Item(0, i).Value = True

                checkarr(checkr) = Grid1.Item(1, i).Value
                checkr = checkr + 1
            Else
                Grid1.Item(0, i).Value = False

            End If

        Next

    End Sub

    ''' <summary>
    ''' In date mode, Enter parses both boxes with CDate into the date bounds.
    ''' </summary>
    Private Sub TextBox2_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Then
            If ComboBox2.SelectedIndex = 4 Then
                dfrom = CDate(TextBox1.Text)
                dto = CDate(TextBox2.Text)
            End If
        End If
    End Sub

    Private Sub TextBox2_TextChanged_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Copies the picker text, in dd/MM/yyyy form, into TextBox1. The bounds are not recomputed
    ''' here.
    ''' </summary>
    Private Sub Date1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date1.ValueChanged
        TextBox1.Text = Date1.Text
    End Sub

    ''' <summary>
    ''' Recomputes both bounds through Class1.cls2.retmdy, but only when Date2 changes. Changing
    ''' only Date1 leaves dfrom as it was.
    ''' </summary>
    Private Sub Date2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Date2.ValueChanged
        On Error Resume Next
        TextBox2.Text = Date2.Text
        If ComboBox2.SelectedIndex = 4 Then
            dfrom = Class1.cls2.retmdy(TextBox1.Text)
            dto = Class1.cls2.retmdy(TextBox2.Text)
        End If
    End Sub

    ''' <summary>
    ''' Shows all rows again with no WHERE clause.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        On Error Resume Next
        Filter = "ALL Files"
        cl1.filltable(cn, Me.FileMasterDS.FileMaster, "select * from filemaster")
    End Sub


    ''' <summary>
    ''' Keeps Label2 on the current row's full path in upper case, which the view, copy and delete
    ''' handlers read.
    ''' </summary>
    Private Sub Grid1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid1.CellEnter
        On Error Resume Next
        Label2.Text = StartFrm.StrDataDir & "\RFiles\" & Grid1.Item(1, Grid1.CurrentRow.Index).Value
        Label2.Text = UCase(Label2.Text)
    End Sub
End Class
