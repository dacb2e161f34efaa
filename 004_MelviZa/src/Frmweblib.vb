' Keeps a nested list of favourite web sites in the favourite table of an Access setup database
' and lets the user browse it as up to four levels of grids. A row whose text contains "www" or
' "WWW" is treated as a site and opened with the configured browser path; any other row is treated
' as a folder, and the next grid lists that folder's entries. FillGStat holds the current level (1
' to 4), and LbText1..LbText4 hold the folder name each level queries. FillTb refills the shared
' Ds and Bi objects, and the grid, add, edit and delete routines read them straight after. Fldr
' always holds the text of the row most recently entered in any grid.
Imports System.Data.OleDb
Public Class FrmWebLib
    Dim Cn As New System.Data.OleDb.OleDbConnection
    Dim Cmd As New System.Data.OleDb.OleDbCommand
    Dim Da As New System.Data.OleDb.OleDbDataAdapter
    Dim Ds As New System.Data.DataSet
    Dim Bi As New System.Windows.Forms.BindingSource
    Dim i, j As Integer, Fldr, WbSt As String, AddFlg As Boolean = False, FillGStat As Integer = 1, ExplPath As String = ""
    Dim LbText1, LbText2, LbText3, LbText4 As String
    ''' <summary>
    ''' Creates a new command, adapter, dataset and binding source on every call, so Ds.Tables(0)
    ''' and Bi afterwards hold only this query's result under the table name Tbl; callers must read
    ''' them before the next FillTb.
    ''' </summary>
    Sub FillTb(ByVal SetQry As String, ByVal Tbl As String)
        Cmd = New System.Data.OleDb.OleDbCommand
        Da = New System.Data.OleDb.OleDbDataAdapter
        Ds = New System.Data.DataSet
        Bi = New System.Windows.Forms.BindingSource
        Cmd.Connection = Cn
        Cmd.CommandText = SetQry
        Cmd.ExecuteNonQuery()
        Da.SelectCommand = Cmd
        Da.Fill(Ds, Tbl)
        Bi.DataSource = Ds
        Bi.DataMember = Tbl
    End Sub
    Private Sub FrmWebLib_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Cn.Close()
        Cmd.Dispose()
        Da.Dispose()
        Ds.Dispose()
        Bi.Dispose()
        StartFrm.Enabled = True
    End Sub
    ''' <summary>
    ''' Loads the grid for the current level with the sites whose folder equals that level's LbText,
    ''' doubling single quotes so a name like O'Neil stays inside the SQL literal; errors are
    ''' skipped silently.
    ''' </summary>
    Sub FillGrd()
        On Error Resume Next
        Select Case FillGStat
            Case 1
                FillTb("SELECT site FROM favourite Where folder = '" & Replace(LbText1, "'", "''") & "'", "Favourite")
                GrdFillasStat(DataGridView1)
            Case 2
                FillTb("SELECT site FROM favourite Where folder = '" & Replace(LbText2, "'", "''") & "'", "Favourite")
                GrdFillasStat(DataGridView2)
            Case 3
                FillTb("SELECT site FROM favourite Where folder = '" & Replace(LbText3, "'", "''") & "'", "Favourite")
                GrdFillasStat(DataGridView3)
            Case 4
                FillTb("SELECT site FROM favourite Where folder = '" & Replace(LbText4, "'", "''") & "'", "Favourite")
                GrdFillasStat(DataGridView4)
        End Select
    End Sub
    ''' <summary>
    ''' Copies the SITE column of the last FillTb result into column 0 of the grid, row for row,
    ''' after clearing it; Bi.Count gives the number of rows to copy.
    ''' </summary>
    Private Sub GrdFillasStat(ByRef DGrd As DataGridView)
        DGrd.Rows.Clear()
        For i = 0 To Bi.Count - 1
            DGrd.Rows.Add()
            DGrd.Item(0, i).Value = Ds.Tables(0).Rows(i).Item("SITE")
        Next
    End Sub
    ''' <summary>
    ''' Loads the browser path, places the form over StartFrm, opens the database, shows level 1 and
    ''' offers to add an entry when the first grid looks empty.
    ''' </summary>
    Private Sub FrmWebLib_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        ' ExplPath comes from the Explorer column of the first SetPath row and stays empty when
        ' there is no row, which Button6 then reports.
        FillTb("Select * from SetPath", "SetPath")
        If Bi.Count > 0 Then
            Bi.MoveFirst()
            ExplPath = Ds.Tables(0).Rows(0).Item("Explorer")
        End If
        Me.Top = StartFrm.Top
        Me.Left = StartFrm.Left
        ' Jet 4.0 OLE DB provider pointed at Data\setup.mdb under the directory held by
        ' StartFrm.StrDataDir.
        Cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\setup.mdb"
        Cn.Open()
        ' All folder names start empty, so level 1 lists the rows whose folder is the empty
        ' string, i.e. the top of the tree.
        LbText1 = "" : LbText2 = "" : LbText3 = "" : LbText4 = ""
        FillGStat = 1
        Fldr = ""
        FillGrd()
        Panel3.BringToFront()
        ' Offers to add only when the grid's row count is exactly one.
        If (DataGridView1.Rows.Count - 1) = 0 Then
            If MsgBox("Do you want add a New Web Address ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                Call Button1_Click(sender, e)

            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the entry panel in add mode with the current level's folder name preset in the combo
    ''' box and an empty site box.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        AddFlg = True
        Panel1.Visible = True
        Panel1.BringToFront()
        Select Case FillGStat
            Case 1
                ComboBox1.Text = LbText1
            Case 2
                ComboBox1.Text = LbText2
            Case 3
                ComboBox1.Text = LbText3
            Case 4
                ComboBox1.Text = LbText4

        End Select
        TextBox1.Text = ""
        TextBox1.Focus()
    End Sub
    ''' <summary>
    ''' Opens the entry panel in edit mode with the selected row's text in the site box; Button4
    ''' then updates the row matching that old text.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        AddFlg = False
        Panel1.Visible = True
        Panel1.BringToFront()
        Select Case FillGStat
            Case 1
                ComboBox1.Text = LbText1
            Case 2
                ComboBox1.Text = LbText2
            Case 3
                ComboBox1.Text = LbText3
            Case 4
                ComboBox1.Text = LbText4

        End Select
        TextBox1.Text = Fldr
        TextBox1.Focus()
    End Sub
    ''' <summary>
    ''' Deletes the selected entry (Fldr) within the current level's folder, then reloads the
    ''' current grid.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Select Case FillGStat
            Case 1
                Cmd.CommandText = "Delete * from Favourite where site= '" & Replace(Fldr, "'", "''") & "' and folder = '" & Replace(LbText1, "'", "''") & "'"
            Case 2
                Cmd.CommandText = "Delete * from Favourite where site= '" & Replace(Fldr, "'", "''") & "' and folder = '" & Replace(LbText2, "'", "''") & "'"
            Case 3
                Cmd.CommandText = "Delete * from Favourite where site= '" & Replace(Fldr, "'", "''") & "' and folder = '" & Replace(LbText3, "'", "''") & "'"
            Case 4
                Cmd.CommandText = "Delete * from Favourite where site= '" & Replace(Fldr, "'", "''") & "' and folder = '" & Replace(LbText4, "'", "''") & "'"
        End Select
        Cmd.ExecuteNonQuery()
        FillGrd()
        DataGridView1.Focus()
    End Sub
    ''' <summary>
    ''' Saves the entry panel: in add mode it inserts the site text and the combo's folder name as a
    ''' new row; in edit mode it replaces the site text of the row whose folder is the combo text
    ''' and whose site is the old Fldr.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If AddFlg Then
            Cmd.CommandText = "Insert into favourite values('" & Replace(TextBox1.Text, "'", "''") & "','" & Replace(ComboBox1.Text, "'", "''") & "')"
            Cmd.ExecuteNonQuery()
        ElseIf AddFlg = False Then
            Cmd.CommandText = "Update Favourite set site = '" & Replace(TextBox1.Text, "'", "''") & "' where folder = '" & Replace(ComboBox1.Text, "'", "''") & "' and site = '" & Replace(Fldr, "'", "''") & "'"
            Cmd.ExecuteNonQuery()
        End If
        FillGrd()
        Panel1.Visible = False
        ' Focus goes to the deepest visible grid, since deeper grids are only shown while the user
        ' has drilled down.
        If DataGridView4.Visible Then
            DataGridView4.Focus()
        ElseIf DataGridView3.Visible Then
            DataGridView3.Focus()
        ElseIf DataGridView2.Visible Then
            DataGridView2.Focus()
        Else
            DataGridView1.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Cancels the entry panel without saving.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Panel1.SendToBack()
        Panel1.Visible = False
    End Sub
    ''' <summary>
    ''' Launches the browser executable in ExplPath with the selected row's text as its argument, in
    ''' a maximized window.
    ''' </summary>
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        If ExplPath <> "" Then
            WbSt = Fldr
            Shell(ExplPath & " " & WbSt, AppWinStyle.MaximizedFocus)
        Else
            MsgBox("Path of Internet Explorer in not defined in software setup !")
        End If
    End Sub
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        Me.Close()
    End Sub
    ''' <summary>
    ''' Fills the combo box with each distinct folder name; it replaces Ds and Bi, so grid code
    ''' reading them afterwards would see folders, not sites.
    ''' </summary>
    Sub InitCombo()
        FillTb("SELECT DISTINCT folder FROM favourite", "Favourite")
        ComboBox1.Items.Clear()
        For i = 0 To Bi.Count - 1
            ComboBox1.Items.Add(Ds.Tables(0).Rows(i).Item("Folder"))
        Next i
    End Sub
    ''' <summary>
    ''' Level 1 shows only the selected text and keeps LbText1 empty so the top-level query still
    ''' matches root rows.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        Fldr = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
        Label4.Text = Fldr
        LbText1 = ""
    End Sub
    Private Sub DataGridView2_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView2.CellEnter
        Fldr = DataGridView2.Item(0, DataGridView2.CurrentRow.Index).Value
        Label4.Text = LbText2 & " -> " & Fldr
    End Sub

    Private Sub DataGridView3_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView3.CellEnter
        Fldr = DataGridView3.Item(0, DataGridView3.CurrentRow.Index).Value
        Label4.Text = LbText2 & " -> " & LbText3 & " -> " & Fldr
    End Sub
    Private Sub DataGridView4_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView4.CellEnter
        Fldr = DataGridView4.Item(0, DataGridView4.CurrentRow.Index).Value
        Label4.Text = LbText2 & " -> " & LbText3 & " -> " & LbText4 & " -> " & Fldr
    End Sub
    ''' <summary>
    ''' Function keys act as shortcuts for the buttons (F2 add, F3 edit, F4 delete, F9 open); Right
    ''' sends a carriage return and Left sends Escape, which the grid KeyPress handlers then treat
    ''' as "drill down" and "go back".
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown, DataGridView2.KeyDown, DataGridView3.KeyDown, DataGridView4.KeyDown, Button1.KeyDown, Button2.KeyDown, Button3.KeyDown, Button6.KeyDown
        Select Case e.KeyCode
            ' Marking Enter as handled stops the grid from moving to the next row, so the KeyPress
            ' handler still acts on the selected row.
            Case Keys.Enter : e.Handled = True
            Case Keys.F2 : Call Button1_Click(sender, e)
            Case Keys.F3 : Call Button2_Click(sender, e)
            Case Keys.F4 : Call Button3_Click(sender, e)
            Case Keys.F9 : Call Button6_Click(sender, e)
            Case Keys.Right : SendKeys.Send(Chr(13))
            Case Keys.Left : SendKeys.Send(Chr(27))
        End Select
    End Sub
    ''' <summary>
    ''' Inside the entry panel Enter moves to the next control, F10 saves, and F6 or Escape cancels.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown, ComboBox1.KeyDown, Button5.KeyDown, Button4.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter : My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.F10 : Call Button4_Click(sender, e)
            Case Keys.F6 : Call Button5_Click(sender, e)
            Case Keys.Escape : Call Button5_Click(sender, e)
        End Select
    End Sub
    ''' <summary>
    ''' Compares the typed character's code with Keys values, so a carriage return (13) matches
    ''' Enter and 27 matches Escape.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Or Asc(e.KeyChar) = Keys.Right Then
            If (Fldr.IndexOf("WWW", 0) >= 0) Or (Fldr.IndexOf("www", 0) >= 0) Then
                Call Button6_Click(sender, e)
            Else
                ' A folder row becomes the filter for level 2; grid 1 is disabled and grid 2
                ' shown, so only one level takes input at a time.
                LbText2 = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value
                FillGStat = 2
                FillGrd()
                DataGridView1.Enabled = False
                DataGridView2.Visible = True
                DataGridView2.Focus()
            End If
        ElseIf Asc(e.KeyChar) = Keys.Escape Or Asc(e.KeyChar) = Keys.Left Then
            Me.Close()
        End If
    End Sub
    Private Sub DataGridView2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView2.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Or Asc(e.KeyChar) = Keys.Right Then
            If (Fldr.IndexOf("WWW", 0) >= 0) Or (Fldr.IndexOf("www", 0) >= 0) Then
                Call Button6_Click(sender, e)
            Else
                LbText3 = DataGridView2.Item(0, DataGridView2.CurrentRow.Index).Value
                FillGStat = 3
                FillGrd()
                DataGridView2.Enabled = False
                DataGridView3.Visible = True
                DataGridView3.Focus()
            End If
        ElseIf Asc(e.KeyChar) = Keys.Escape Or Asc(e.KeyChar) = Keys.Left Then
            FillGStat = 1
            DataGridView2.Visible = False
            DataGridView1.Enabled = True
            DataGridView1.Focus()
        End If
    End Sub
    Private Sub DataGridView3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView3.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Or Asc(e.KeyChar) = Keys.Right Then
            If (Fldr.IndexOf("WWW", 0) >= 0) Or (Fldr.IndexOf("www", 0) >= 0) Then
                Call Button6_Click(sender, e)
            Else
                LbText4 = DataGridView3.Item(0, DataGridView3.CurrentRow.Index).Value
                FillGStat = 4
                FillGrd()
                DataGridView3.Enabled = False
                DataGridView4.Visible = True
                DataGridView4.Focus()
            End If
        ElseIf Asc(e.KeyChar) = Keys.Escape Or Asc(e.KeyChar) = Keys.Left Then
            FillGStat = 2
            DataGridView3.Visible = False
            DataGridView2.Enabled = True
            DataGridView2.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Level 4 is the deepest, so a non-site row does nothing on Enter; only sites are opened from
    ''' here.
    ''' </summary>
    Private Sub DataGridView4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView4.KeyPress
        If Asc(e.KeyChar) = Keys.Enter Or Asc(e.KeyChar) = Keys.Right Then
            If (Fldr.IndexOf("WWW", 0) >= 0) Or (Fldr.IndexOf("www", 0) >= 0) Then
                Call Button6_Click(sender, e)
            End If
        ElseIf Asc(e.KeyChar) = Keys.Escape Or Asc(e.KeyChar) = Keys.Left Then
            FillGStat = 3
            DataGridView4.Visible = False
            DataGridView3.Enabled = True
            DataGridView3.Focus()
        End If
    End Sub
End Class
