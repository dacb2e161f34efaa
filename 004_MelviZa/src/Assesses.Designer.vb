Partial Class Assesses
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

    Private dbcl As Database.DataDef = New Database.DataDef()
    Public cn As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection()
    Private cmd As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand()
    Public cn2 As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection()
    Public cn5 As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection()
    Private cmd2 As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand()

    Private cmd4 As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand()
    Private cmd5 As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand()
    Private cn1 As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection()
    Private da1 As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter()
    Private ds1 As System.Data.DataSet = New System.Data.DataSet()
    Private bi1 As System.Windows.Forms.BindingSource = New System.Windows.Forms.BindingSource()

    Private cn3 As System.Data.OleDb.OleDbConnection = New System.Data.OleDb.OleDbConnection()
    Private cmd3 As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand()
    Private CmdPaid As System.Data.OleDb.OleDbCommand = New System.Data.OleDb.OleDbCommand()
    Private bi3 As System.Windows.Forms.BindingSource = New System.Windows.Forms.BindingSource()
    Private ds3 As System.Data.DataSet = New System.Data.DataSet()
    Private da3 As System.Data.OleDb.OleDbDataAdapter = New System.Data.OleDb.OleDbDataAdapter()

    Private cl As Class1 = New Class1()
End Class
