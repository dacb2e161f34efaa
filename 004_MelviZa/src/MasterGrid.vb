Imports System.Data.OleDb

''' <summary>
''' The screen shared by the master forms (commodities, banks, cities, macros, favourites, library
''' setup, users): the rows of one table of one database in a grid, edited in place; ADD puts a new
''' row with the next number in the table's id column, Delete removes the chosen row, SAVE writes the
''' changes, CLOSE (Escape) goes back to the form that opened it.
''' </summary>
Public Class MasterGrid
    Inherits System.Windows.Forms.Form

    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Public MCn As New OleDbConnection
    Public MDa As New OleDbDataAdapter
    Public MDs As New DataSet
    Public MBi As New BindingSource
    ' The database file, the table and its id column of the derived screen.
    Protected MdbPath, TblName, IdCol As String

    Public Sub New()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Button1 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Location = New System.Drawing.Point(10, 10)
        Me.DataGridView1.Size = New System.Drawing.Size(760, 400)
        Me.DataGridView1.Anchor = AnchorStyles.Top Or AnchorStyles.Bottom Or AnchorStyles.Left Or AnchorStyles.Right
        Me.DataGridView1.Name = "DataGridView1"
        Me.Button1.Location = New System.Drawing.Point(590, 420)
        Me.Button1.Size = New System.Drawing.Size(85, 25)
        Me.Button1.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Me.Button1.Name = "Button1"
        Me.Button1.Text = "&SAVE"
        Me.Button2.Location = New System.Drawing.Point(685, 420)
        Me.Button2.Size = New System.Drawing.Size(85, 25)
        Me.Button2.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Me.Button2.Name = "Button2"
        Me.Button2.Text = "&CLOSE"
        Me.Button4.Location = New System.Drawing.Point(400, 420)
        Me.Button4.Size = New System.Drawing.Size(85, 25)
        Me.Button4.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Me.Button4.Name = "Button4"
        Me.Button4.Text = "&ADD"
        Me.ClientSize = New System.Drawing.Size(780, 455)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button4)
        Me.CancelButton = Me.Button2
        Me.KeyPreview = True
        Me.StartPosition = FormStartPosition.CenterScreen
    End Sub

    ''' <summary>A master screen of the table TblName of the database MdbPath, rows numbered in IdCol.</summary>
    Public Sub New(ByVal Title As String, ByVal MdbPath As String, ByVal TblName As String, ByVal IdCol As String)
        Me.New()
        Me.Text = Title
        Me.MdbPath = MdbPath
        Me.TblName = TblName
        Me.IdCol = IdCol
    End Sub

    ''' <summary>Opens the table and lays the adapter's commands for its columns.</summary>
    Public Sub LoadTable()
        Dim i As Integer
        Dim cols As New List(Of String)
        MCn.Close()
        MCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & MdbPath
        MCn.Open()
        MDs.Clear()
        MDa.SelectCommand = New OleDbCommand("select * from [" & TblName & "]", MCn)
        MDa.Fill(MDs, TblName)
        For i = 0 To MDs.Tables(0).Columns.Count - 1
            cols.Add(MDs.Tables(0).Columns(i).ColumnName)
        Next
        MDa.InsertCommand = New OleDbCommand("insert into [" & TblName & "] ([" & String.Join("],[", cols.ToArray) & "]) values (" & String.Join(",", Enumerable.Repeat("?", cols.Count).ToArray) & ")", MCn)
        MDa.UpdateCommand = New OleDbCommand("update [" & TblName & "] set [" & String.Join("] = ?,[", cols.ToArray) & "] = ? where [" & IdCol & "] = ?", MCn)
        MDa.DeleteCommand = New OleDbCommand("delete from [" & TblName & "] where [" & IdCol & "] = ?", MCn)
        For i = 0 To cols.Count - 1
            MDa.InsertCommand.Parameters.Add(New OleDbParameter("@" & cols(i), OleDbType.Variant, 0, cols(i)))
            MDa.UpdateCommand.Parameters.Add(New OleDbParameter("@" & cols(i), OleDbType.Variant, 0, cols(i)))
        Next
        MDa.UpdateCommand.Parameters.Add(New OleDbParameter("@Original_" & IdCol, OleDbType.Variant, 0, ParameterDirection.Input, False, 0, 0, IdCol, DataRowVersion.Original, Nothing))
        MDa.DeleteCommand.Parameters.Add(New OleDbParameter("@Original_" & IdCol, OleDbType.Variant, 0, ParameterDirection.Input, False, 0, 0, IdCol, DataRowVersion.Original, Nothing))
        MBi.DataSource = MDs
        MBi.DataMember = TblName
        DataGridView1.DataSource = MBi
    End Sub

    Private Sub MasterGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            LoadTable()
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    ''' <summary>ADD: a new row, numbered one more than the highest id in the table.</summary>
    Public Function AddRow() As DataRowView
        Dim mx As Double = 0
        For Each r As DataRow In MDs.Tables(0).Rows
            If r.RowState <> DataRowState.Deleted AndAlso Val(r(IdCol).ToString) > mx Then mx = Val(r(IdCol).ToString)
        Next
        Dim row As DataRowView = MBi.AddNew()
        row(IdCol) = mx + 1
        ' A dealer's own tables carry his id.
        If MDs.Tables(0).Columns.Contains("Assessesid") Then row("Assessesid") = Assessessel.id
        NewRow(row)
        MBi.EndEdit()
        MBi.Position = MBi.Count - 1
        DataGridView1.Focus()
        Return row
    End Function

    ''' <summary>What else a new row of the derived screen starts with.</summary>
    Protected Overridable Sub NewRow(ByVal row As DataRowView)
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        AddRow()
    End Sub

    Public Sub SaveTable()
        DataGridView1.EndEdit()
        MBi.EndEdit()
        MDa.Update(MDs, TblName)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Try
            SaveTable()
            MsgBox("Saved")
        Catch ex As Exception
            MsgBox(Err.Description)
        End Try
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub MasterGrid_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        MCn.Close()
        StartFrm.Enabled = True
    End Sub
End Class
