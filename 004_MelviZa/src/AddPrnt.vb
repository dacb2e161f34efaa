' Lists the dealers from the year's Assesses.mdb in a grid and lets the user tick, search and
' filter them. It then passes the ticked dealers to the Printf form for label printing. Load opens
' the year connection Cn1 and fills the grid, and the filter buttons later refill the same table
' through cl.filltable on Cn1. Button2 and Button3 walk the ticked rows and keep in ArSel the IDs
' whose own master database has rows. They then set RecPrnt and Comprs, call Cls.setdata and show
' Printf while this form stays disabled. Closing the form re-enables Assesses if it is visible,
' otherwise StartFrm.
Option Strict Off
Option Explicit On
Imports System.Data
Imports System.Data.OleDb

Public Class AddPrnt
    ''' <summary>
    ''' Cls is used only for setdata before printing; cl below builds filter clauses and refills the
    ''' grid.
    ''' </summary>
    Dim Cls As New Class1
    ''' <summary>
    ''' Set to 1 by Button2 and to 0 by Button3, just before Printf is shown.
    ''' </summary>
    Public Comprs As Integer
    ''' <summary>
    ''' Number of valid IDs at the front of ArSel after the last print run.
    ''' </summary>
    Public RecPrnt As Integer
    ''' <summary>
    ''' Dealer IDs chosen for printing, packed from index 0 and sized to the grid's row count so
    ''' every row fits.
    ''' </summary>
    Public ArSel() As String
    ''' <summary>
    ''' Per-dealer connection, replaced for each ticked row during a print run.
    ''' </summary>
    Dim cn As New System.Data.OleDb.OleDbConnection
    ''' <summary>
    ''' Year-wide connection opened in Load and reused by the filter buttons.
    ''' </summary>
    Dim Cn1 As New System.Data.OleDb.OleDbConnection
    Dim Cmd As New System.Data.OleDb.OleDbCommand
    Dim Ds As New DataSet
    Dim Da As New System.Data.OleDb.OleDbDataAdapter
    Dim Bi As New BindingSource
    Dim DlId As Integer
    Dim cl As New Class1

    Private Sub AddPrnt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The opener was disabled while this form was up, so it is re-enabled here; Assesses also
        ' gets its menu reopened at the dealer label printing item.
        If Assesses.Visible = True Then
            Assesses.Enabled = True
            Assesses.MenuStrip1.Focus()
            Assesses.ToolsToolStripMenuItem.ShowDropDown()
            Assesses.REPORTSANALYSISToolStripMenuItem.ShowDropDown()
            Assesses.DEALERLABELPRINTINGToolStripMenuItem.Select()
        Else
            StartFrm.Enabled = True
        End If


    End Sub

    Private Sub AddPrnt_Load(ByVal sender As Object, ByVal e As System.EventArgs) _
               Handles MyBase.Load
        ' With On Error Resume Next, a failure to open or fill is skipped and the form still
        ' shows.
        On Error Resume Next
        Dim gg As Integer
        Cn1.Close()
        Cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
        StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\Assesses.mdb"
        Cn1.Open()
        AssessesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
        StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\Assesses.mdb"
        Me.AssessesTableAdapter.Fill(Me.Assessesds.Assesses)
        ' Only column 0, the tick box, stays editable, which is why the loop starts at 1.
        DataGridView1.ReadOnly = False
        For gg = 1 To DataGridView1.ColumnCount - 1
            DataGridView1.Columns(gg).ReadOnly = True
        Next
        Button9.Visible = False
        ' If the box was unchecked, this fires CheckedChanged and ticks every row.
        CheckBox1.Checked = True
        Form_Skin(Me)
        CenterToScreen()
        DataGridView1.Focus()
    End Sub

    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        Comprs = 1
        On Error Resume Next
        Dim i As Integer
        Dim j As Integer = 0
        ' A fresh array each run, so IDs from an earlier run are cleared.
        ReDim ArSel(0 To DataGridView1.Rows.Count - 1)
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1(0, i).Value = True Then
                cn = New System.Data.OleDb.OleDbConnection
                Cmd = New System.Data.OleDb.OleDbCommand
                Da = New OleDb.OleDbDataAdapter
                Ds = New DataSet
                Bi = New BindingSource
                ' Column 10 holds the dealer ID, which also names the folder holding that dealer's
                ' master database.
                DlId = DataGridView1(10, i).Value
                cn.Close()
                cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" _
                & StartFrm.yr & "\" & DlId & "\Assesses_master.mdb"
                cn.Open()
                Cmd = New System.Data.OleDb.OleDbCommand
                Cmd.Connection = cn
                Cmd.CommandText = "select * from Assesses_Master"
                Cmd.ExecuteNonQuery()
                Da.SelectCommand = Cmd
                Da.Fill(Ds, "Assesses_Master")
                Bi.DataSource = Ds
                Bi.DataMember = "Assesses_Master"
                ' Only dealers whose Assesses_Master table has at least one row are kept; if rows
                ' 0, 2 and 3 are ticked and row 2's table is empty, ArSel gets the IDs of rows 0
                ' and 3 and j ends at 2.
                If Not (Ds.Tables.Count = 0) And Not (Bi.Count = 0) Then
                    ArSel(j) = DataGridView1(10, i).Value
                    j = j + 1
                End If
                Cmd.Dispose()
                Da.Dispose()
                Ds.Dispose()
                Bi.Dispose()
            End If
        Next
        ' RecPrnt tells the reader how many leading ArSel entries are valid.
        RecPrnt = j
        Cls.setdata()
        Printf.FlagRep = "AddPrint"
        Printf.Show()
        ' Unlike Button3, this path also hides Panel2.
        Panel2.Visible = False
        Me.Enabled = False
    End Sub

    Private Sub Button3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        Dim i As Integer
        Dim j As Integer = 0
        ' Preserve keeps IDs left from an earlier run at indexes at or past the new count; RecPrnt
        ' bounds what is valid.
        ReDim Preserve ArSel(0 To DataGridView1.Rows.Count - 1)
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1(0, i).Value = True Then
                cn = New System.Data.OleDb.OleDbConnection
                Cmd = New System.Data.OleDb.OleDbCommand
                Da = New OleDb.OleDbDataAdapter
                Ds = New DataSet
                Bi = New BindingSource
                DlId = DataGridView1(10, i).Value
                cn.Close()
                cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" _
                & StartFrm.yr & "\" & DlId & "\Assesses_master.mdb"
                cn.Open()
                Cmd = New System.Data.OleDb.OleDbCommand
                Cmd.Connection = cn
                Cmd.CommandText = "select * from Assesses_Master"
                Cmd.ExecuteNonQuery()
                Da.SelectCommand = Cmd
                Da.Fill(Ds, "Assesses_Master")
                Bi.DataSource = Ds
                Bi.DataMember = "Assesses_Master"
                If Not (Ds.Tables.Count = 0) And Not (Bi.Count = 0) Then
                    ArSel(j) = DataGridView1(10, i).Value
                    j = j + 1
                End If
                Cmd.Dispose()
                Da.Dispose()
                Ds.Dispose()
                Bi.Dispose()
            End If
        Next
        Comprs = 0
        RecPrnt = j
        Cls.setdata()
        Printf.FlagRep = "AddPrint"
        Printf.Show()
        Me.Enabled = False
    End Sub

    Private Sub Button4_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button4.Click

    End Sub

    ''' <summary>
    ''' Sets or clears the tick box in column 0 of every grid row to match CheckBox1.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) _
                Handles CheckBox1.CheckedChanged
        Dim i As Integer
        Dim j As Integer
        Dim k As Integer
        If CheckBox1.Checked = True Then
            For i = 0 To DataGridView1.Rows.Count - 1
                DataGridView1(0, i).Value = True
            Next
        Else
            For k = 0 To DataGridView1.Rows.Count - 1
                DataGridView1(0, k).Value = False
            Next
        End If
    End Sub

    Private Sub Button6_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button6.Click
        Close()
    End Sub

    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) _
                Handles DataGridView1.CellEnter
        On Error Resume Next
        Label3.Text = DataGridView1.Columns(DataGridView1.CurrentCell.ColumnIndex).HeaderText
    End Sub

    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) _
               Handles DataGridView1.KeyPress
        ' Keys typed in the tick column are not taken as search text.
        If DataGridView1.CurrentCell.ColumnIndex = 0 Then Exit Sub
        ' Backspace (8) drops the last character, Enter (13) is ignored and any other key is
        ' appended, so typing A, B, then Backspace leaves "A".
        If Asc(e.KeyChar) = 8 Then
            If TextBox1.Text.Length > 0 Then TextBox1.Text = Mid(TextBox1.Text, 1, TextBox1.Text.Length - 1)
        Else
            If Not (Asc(e.KeyChar) = 13) Then
                TextBox1.Text &= e.KeyChar
            End If
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        On Error Resume Next
        ' The search runs on the field bound to the current column, the same one whose header
        ' Label3 shows.
        ComboBox1.DisplayMember = DataGridView1.Columns(DataGridView1.CurrentCell.ColumnIndex).DataPropertyName
        ' FindString gives the first item that starts with the text, or -1; X is then used as a
        ' grid row index, so ComboBox1's list order is taken to match the grid's row order.
        Dim X As Integer = ComboBox1.FindString(TextBox1.Text)
        AssessesBindingSource.Position = X
        If Not X = -1 Then
            DataGridView1(0, X).Selected = True
        End If

    End Sub

    Private Sub Button8_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button8.Click
        On Error Resume Next
        Dim w As Integer = 0
        Dim b As String
        Dim i As Integer
        Dim s As String = "select * from assesses"
        ' In each grid10 row, column 0 goes to setquery1 as b, column 1 holds the field label and
        ' column 2 the value.
        For i = 0 To grid10.RowCount - 1
            Dim scol As String = grid10(1, i).Value
            b = grid10(0, i).Value
            Dim sv As String = grid10(2, i).Value
            scol = selfield(scol)
            ' An unknown label leaves selfield as Nothing, which VB compares equal to "", so such
            ' rows add no clause.
            If scol <> "" Then
                ' " where" is added only once, before the first clause; setquery1 also gets the
                ' row index i.
                If w = 0 Then
                    s = s & " where"
                    w = 1
                End If
                s = s & cl.setquery1(scol, sv, b, i)
            End If
        Next
        ' The reset button appears only when a filter clause was actually added.
        If s <> "select * from assesses" Then
            Button9.Visible = True
        End If
        Panel3.Visible = False
        cl.filltable(Cn1, Assessesds.Assesses, s)
        ' Restores the grid height that Button7 reduced.
        DataGridView1.Height = 498
        DataGridView1.Focus()
    End Sub
    ''' <summary>
    ''' Maps the filter labels shown to users onto Assesses column names; "" maps to "", and any
    ''' other label returns Nothing.
    ''' </summary>
    Function selfield(ByVal txt As String) As String
        On Error Resume Next
        Select Case txt
            Case "File Number"
                selfield = "Fileno"
            Case "Dealer Name"
                selfield = "Aname"
            Case "Status"
                selfield = "Status"
            Case "TIN"
                selfield = "Tinno"
            Case "Jurisdiction"
                selfield = "juris"
            Case "Return Period"
                selfield = "type"
            Case "Area"
                selfield = "area"
            Case "Pan"
                selfield = "panno"
            Case "CST No."
                selfield = "Cstno"
            Case "ID"
                selfield = "id"
            Case ""
                selfield = ""
            Case Else

        End Select
        Return selfield
    End Function

    Private Sub Button7_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' The grid shrinks so Panel3 can sit 10 pixels below it, in front of other controls.
        DataGridView1.Height = 357
        Panel3.Top = DataGridView1.Top + DataGridView1.Height + 10
        Panel3.Parent = Me
        Panel3.BringToFront()
        Panel3.Visible = True
    End Sub

    Private Sub Button9_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button9.Click
        On Error Resume Next
        ' Clears the filter grid back to one row and reloads the full table on Cn1.
        grid10.RowCount = 1
        Panel3.Visible = False
        cl.filltable(Cn1, Assessesds.Assesses, "select * from assesses")
        Button9.Visible = False
        DataGridView1.Focus()
    End Sub
End Class
