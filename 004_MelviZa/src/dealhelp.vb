' Shows the assessee list from the year's Assesses.mdb in a grid and hands control back to
' whichever calling form was disabled. Loading first runs Assessessel.closec, then opens a Jet
' connection under the data directory's Data\year folder and fills the grid through the table
' adapter. Double-click, Enter or Escape re-enables the waiting form and hides this one.
Imports System.Data.OleDb
Public Class dealhelp
    Dim cn As New OleDbConnection
    Dim cn1 As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim cmd1 As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim da1 As New OleDbDataAdapter
    Dim ds As New DataSet
    Dim ds1 As New DataSet
    Dim bi As New BindingSource
    Dim bi1 As New BindingSource
    Dim i As Integer
    Dim cl As New Class1
    Public str1 As String

    Private Sub Form4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Assessessel.closec()
        chekfordb()
        AssessesTableAdapter.Connection = cn
        Me.AssessesTableAdapter.Fill(Me.Assessesds.Assesses)
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    Private Sub chekfordb()
        Try
            ' Closing first lets the connection string be replaced, which OleDbConnection refuses
            ' while open.
            cn.Close()

            cn.ConnectionString = "provider =Microsoft.Jet.OLEDB.4.0;Data Source= " & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\Assesses.mdb"
            cn.Open()

        Catch excep As OleDbException
            ' An OleDbException leaves cn closed, and the caller is not told.
            Return
        End Try
    End Sub

    Function display() As String
        On Error Resume Next
        ' With no current row, the error is skipped and Nothing is returned.
        Return DataGridView1.Item(3, DataGridView1.CurrentRow.Index).Value

    End Function

    Private Sub frmop()
        ' Only the first disabled form in this order is restored: if lumpsum is enabled and exemp
        ' is disabled, just exemp is re-enabled.
        If lumpsum.Enabled = False Then
            lumpsum.Enabled = True
            lumpsum.enable()
        ElseIf exemp.Enabled = False Then
            exemp.Enabled = True
            exemp.enable()
        ElseIf Refund.Enabled = False Then
            Refund.Enabled = True
            Refund.enable()
        ElseIf sepreturn.Enabled = False Then
            sepreturn.Enabled = True
            sepreturn.enable()
        ElseIf permite.Enabled = False Then
            permite.Enabled = True
        End If
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        On Error Resume Next
        display()
        frmop()
        Me.Hide()
    End Sub

   
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        On Error Resume Next
        ' 13 is Enter; 27 is Escape, which restores the form without reading a row.
        If Asc(e.KeyChar) = 13 Then
            display()
            frmop()
            Me.Hide()
        End If

        If Asc(e.KeyChar) = 27 Then
            frmop()
            Me.Hide()
        End If

    End Sub


End Class
