' Shows a branch lookup grid filled from an Access database whose path is built from StartFrm's
' data directory and year and Assessessel.id. Double-clicking a row re-enables one disabled form
' and then hides this form. send and display return columns 0 and 2 of the current row. The
' connection opened on load is closed when the form closes or Button8 is clicked.
Imports System.Data.OleDb
Public Class branchhelp
    Public cn As New OleDbConnection
    Public cn1 As New OleDbConnection
    Public str1 As String
    Private cmd As New OleDbCommand
    Private cmd1 As New OleDbCommand
    Private da As New OleDbDataAdapter
    Private da1 As New OleDbDataAdapter
    Private ds As New DataSet
    Private ds1 As New DataSet
    Private bi As New BindingSource
    Private bi1 As New BindingSource
    Dim i As Integer
    Dim cl As New Class1
    Private Sub grdhelp_DblClick(ByVal sender As Object, ByVal e As System.EventArgs)
        On Error Resume Next
        Call frmop()
        Me.Hide()
    End Sub
    Function send() As String
        On Error Resume Next
        ' Under On Error Resume Next, a missing current row leaves the function returning Nothing
        ' instead of raising an error.
        send = DataGridView1(0, DataGridView1.CurrentRow.Index).Value
    End Function
    Function display() As String
        On Error Resume Next
        display = DataGridView1(2, DataGridView1.CurrentRow.Index).Value
    End Function

    Private Sub frmop()
        ' Forms are checked in a fixed order, and only the first disabled one is re-enabled. If
        ' none is disabled, nothing happens.
        If lumpsum.Enabled = False Then
            lumpsum.Enabled = True
            lumpsum.enable()

        ElseIf exemp.Enabled = False Then
            exemp.Enabled = True
            exemp.enable()

        ElseIf Refund.Enabled = False Then
            Refund.Enabled = True
            Refund.enable()

        End If
    End Sub

    Private Sub branchhelp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        cn.Close()
    End Sub

    Private Sub branchhelp_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With StrDataDir "C:\App", yr "Y" and id "7", this gives
        ' C:\App\Data\Y\7\Assesses_master.mdb.
        cn.ConnectionString = "provider =Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
        cn.Open()

        Me.BranchesTableAdapter.Connection = cn
        Me.BranchesTableAdapter.Fill(Me.BranchDs.Branches)

        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub


    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        On Error Resume Next
        Call frmop()
        ' Hiding rather than closing keeps the form and its current row for later calls to send
        ' and display.
        Me.Hide()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        cn.Close()
        Me.Close()
    End Sub
End Class
