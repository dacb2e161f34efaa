Partial Class Assessessel
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Public cn As New System.Data.OleDb.OleDbConnection
    Dim cmd As New System.Data.OleDb.OleDbCommand
    Dim cmdtb As New System.Data.OleDb.OleDbCommand
    Dim da As New System.Data.OleDb.OleDbDataAdapter
    Dim datb As New System.Data.OleDb.OleDbDataAdapter
    Dim ds As New System.Data.DataSet
    Dim dstb As New System.Data.DataSet
    Dim cn2 As New System.Data.OleDb.OleDbConnection
    Dim cmd2 As New System.Data.OleDb.OleDbCommand
    Dim cn3 As New System.Data.OleDb.OleDbConnection
    Dim cn4 As New System.Data.OleDb.OleDbConnection
    Dim cmd4 As New System.Data.OleDb.OleDbCommand
    Dim pdcmd As New System.Data.OleDb.OleDbCommand
    Dim cn5 As New System.Data.OleDb.OleDbConnection
    Dim cmd5 As New System.Data.OleDb.OleDbCommand
    Dim setqry As New System.Data.OleDb.OleDbCommand
    Dim da5 As New System.Data.OleDb.OleDbDataAdapter
    Dim dsetqry As New System.Data.OleDb.OleDbDataAdapter
    Dim ds5 As New System.Data.DataSet
    Dim ssetqry As New System.Data.DataSet
    Dim bi5 As New System.Windows.Forms.BindingSource
    Dim bsetqry As New System.Windows.Forms.BindingSource
    Dim cl As New Class1
    Dim ocmd As New System.Data.OleDb.OleDbCommand
    Dim vcmd As New System.Data.OleDb.OleDbCommand
    Dim ods As New System.Data.DataSet
    Dim vds As New System.Data.DataSet
    Dim oda As New System.Data.OleDb.OleDbDataAdapter
    Dim vda As New System.Data.OleDb.OleDbDataAdapter
    Dim obi As New System.Windows.Forms.BindingSource
    Dim vbi As New System.Windows.Forms.BindingSource
    Dim dbcl As New Database.DataDef
    Dim cmdrem As New System.Data.OleDb.OleDbCommand
End Class
