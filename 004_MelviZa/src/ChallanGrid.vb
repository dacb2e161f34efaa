' Lists the challan records of the selected assessee's yearly Access database in a grid and lets
' the user add, edit or delete them. Loading calls checkfordb to open cn1 and then hands that
' connection to the typed ChallanTableAdapter, which fills ChallanDS through orderby using the
' month text in dt. Add and edit both show the Challan form, with flg recording which button
' opened it. On closing, the form disposes its data objects and gives control back to part5,
' Retmod, Frm202 or title, whichever applies.
Imports System.Data.OleDb

Public Class ChallanGrid

    ''' <summary>
    ''' Mode marker: Button2 sets it to 1 before showing Challan, and Button3 sets it to 0.
    ''' </summary>
    Public flg As Integer
    ''' <summary>
    ''' Holds the second-column cell of the current grid row, read when a delete is requested and
    ''' shown in the confirmation message.
    ''' </summary>
    Public id As String
    Dim cn1 As New OleDbConnection()
    Dim cmd1 As New OleDbCommand()
    Dim da1 As New OleDbDataAdapter()
    Dim ds1 As New DataSet
    Dim bi1 As New BindingSource
    Dim t As Integer
    Dim i As Integer
    Dim gridrowno As Integer
    Dim cl As Class1

    ''' <summary>
    ''' dt and dt1 come from Retmod's text boxes while Retmod is visible, and from title's
    ''' otherwise. Only dt is passed to orderby, and an empty dt stops Button2 from opening Challan.
    ''' </summary>
    Public dt As String
    Public dt1 As String
    ''' <summary>
    ''' The database path is built from the data directory, the year and Assessessel.id. The
    ''' connection is closed first because its ConnectionString cannot be changed while it is open.
    ''' OleDb errors are swallowed, so cn1 can stay closed.
    ''' </summary>
    Public Sub checkfordb()
        Try
            cn1.Close()
            cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
            cn1.Open()
            cmd1.Connection = cn1
        Catch exp As OleDbException

        End Try

        ' New objects on every call keep a second call from adding rows to the previous DataSet.
        bi1 = New BindingSource
        cmd1 = New OleDbCommand
        ds1 = New DataSet
        da1 = New OleDbDataAdapter

        Try

            cmd1.Connection = cn1
            cmd1.CommandText = "select * from challan order by [challanid]"
            cmd1.ExecuteNonQuery()
            da1.SelectCommand = cmd1
            da1.Fill(ds1, "challan")
            bi1.DataSource = ds1
            bi1.DataMember = "challan"

        Catch exp As OleDbException

        End Try
    End Sub
    ''' <summary>
    ''' On Error Resume Next lets each later Dispose run even if an earlier one fails. The
    ''' connection is closed last, after the objects that use it.
    ''' </summary>
    Public Sub closec()
        On Error Resume Next
        bi1.Dispose()
        da1.Dispose()
        ds1.Dispose()
        cmd1.Dispose()
        Me.ChallanTableAdapter.Dispose()
        Me.ChallanDS.Dispose()
        Me.ChallanBindingSource.Dispose()

        cn1.Close()
    End Sub

    ''' <summary>
    ''' With part5.chflg set to 1, part5 is shown again. Otherwise Retmod or Frm202 is re-enabled if
    ''' visible, and failing both, title.backclick runs and title is re-enabled.
    ''' </summary>
    Private Sub ChallanGrid_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        If part5.chflg = 1 Then
            part5.Show()
            closec()
        Else
            If Retmod.Visible Then
                closec()
                Retmod.Enabled = True
            ElseIf Frm202.Visible Then
                closec()
                Frm202.Enabled = True
            Else
                Assesses.Enabled = False
                title.backclick()
                title.Enabled = True
                closec()
            End If
        End If
    End Sub

    ''' <summary>
    ''' checkfordb has to run before the adapter receives cn1, or orderby would run on a connection
    ''' that was never opened. A gridrowno of -1 marks that no row is remembered.
    ''' </summary>
    Private Sub ChallanGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        On Error Resume Next
        Form_Skin(Me)

        checkfordb()
        Me.ChallanTableAdapter.Connection = cn1
        If Retmod.Visible Then
            dt = Retmod.TextBox1.Text
            dt1 = Retmod.TextBox2.Text
        Else
            dt = title.TextBox26.Text
            dt1 = title.TextBox27.Text
        End If
        Me.ChallanTableAdapter.orderby(Me.ChallanDS.challan, dt)
        gridrowno = -1

    End Sub


    ''' <summary>
    ''' The form is placed below the host panels. For example, with Retmod visible, Top is the menu
    ''' strip's Top plus its Height plus the heights of Panel1 and Panel3. Every paint also reloads
    ''' the grid through orderby.
    ''' </summary>
    Private Sub ChallanGrid_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        If Assesses.FlagForm = 5 Then
            Me.Height = Me.Height + title.Panel4.Height
            Me.Top = Assesses.pnlsumm.Height + title.Panel3.Height + title.Panel1.Height
            Me.Left = title.Panel6.Width
            title.flagshow = 12
        ElseIf Retmod.Visible Then
            Me.Top = Assesses.MenuStrip1.Top + Assesses.MenuStrip1.Height + title.Panel1.Height + title.Panel3.Height
            Me.Left = title.Panel6.Width
            Me.Height = Retmod.TabPage1.Height
        ElseIf Frm202.Visible Then
            Me.Top = Assesses.MenuStrip1.Top + Assesses.MenuStrip1.Height + title.Panel1.Height + title.Panel3.Height
            Me.Left = title.Panel6.Width
            Me.Height = Retmod.TabPage1.Height

        Else
            Me.Top = Assesses.pnlsumm.Top + Assesses.pnlsumm.Height + title.Panel1.Height + title.Panel4.Height + title.Panel3.Height
            Me.Left = title.Panel6.Width
        End If
        Me.ChallanTableAdapter.orderby(Me.ChallanDS.challan, dt)
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' The data objects are disposed and this form is disabled whether or not Challan was shown.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        flg = 1
        If dt <> "" Then
            Challan.Show()
        Else
            MsgBox("Please Select Month First")
        End If

        bi1.Dispose()
        da1.Dispose()
        ds1.Dispose()
        cmd1.Dispose()
        Me.Enabled = False
    End Sub

    ''' <summary>
    ''' A delete needs two Yes answers. After it, the grid is refilled for dt and gridrowno is reset
    ''' to -1.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        Dim ans As String = ""
        id = Me.DataGridView1.Item(1, Me.DataGridView1.CurrentRow.Index).Value
        ans = MsgBox("Are You sure You want to delete the Challan no :: " & id, MsgBoxStyle.YesNo)

        If ans = vbYes Then
            ans = MsgBox("Are You Sure", MsgBoxStyle.YesNo)
            If ans = vbYes Then
                Me.ChallanTableAdapter.DeleteQuery(TextBox1.Text)
                Me.ChallanTableAdapter.orderby(Me.ChallanDS.challan, dt)
                gridrowno = -1
            End If
        End If

    End Sub


    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click

        flg = 0
        Challan.Show()

    End Sub

    Private Sub DataGridView1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.GotFocus
        Me.DataGridView1.RowsDefaultCellStyle.BackColor = Color.Snow
        Me.DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Snow
        Me.DataGridView1.RowsDefaultCellStyle.SelectionBackColor = Color.Blue
        Me.DataGridView1.RowsDefaultCellStyle.SelectionForeColor = Color.White
        Me.DataGridView1.BackgroundColor = Color.Snow
    End Sub

    ''' <summary>
    ''' F2 and Insert add, F3 edits, and F4 and Delete delete. Enter moves the binding position back
    ''' one row before editing.
    ''' </summary>
    Private Sub DataGridView1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        Dim a As EventArgs
        Select Case e.KeyCode
            Case Keys.F2
                Button2_Click(sender, a)
            Case Keys.Insert
                Button2_Click(sender, a)
            Case Keys.F3
                Button3_Click(sender, a)

            Case Keys.Enter
                i = Me.ChallanBindingSource.Position
                Me.ChallanBindingSource.Position = i - 1
                Button3_Click(sender, a)
            Case Keys.F4
                Button1_Click(sender, a)
            Case Keys.Delete
                Button1_Click(sender, a)
        End Select

    End Sub

    ''' <summary>
    ''' Wheat rows on a dark grey background show that the grid no longer has focus, while GotFocus
    ''' switches to Snow rows with blue selection.
    ''' </summary>
    Private Sub DataGridView1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.LostFocus
        Me.DataGridView1.RowsDefaultCellStyle.BackColor = Color.Wheat
        Me.DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.Wheat
        Me.DataGridView1.RowsDefaultCellStyle.SelectionBackColor = Color.Wheat
        Me.DataGridView1.RowsDefaultCellStyle.SelectionForeColor = Color.Black
        Me.DataGridView1.BackgroundColor = Color.DarkGray
    End Sub
End Class
