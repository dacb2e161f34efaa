Partial Class StartFrm
    Inherits System.Windows.Forms.Form

    
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Page1 As System.Windows.Forms.PageSetupDialog
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents SetPathDs As MelviZa.SetPathDs
    Friend WithEvents SetpathBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SetpathTableAdapter As MelviZa.SetPathDsTableAdapters.SetpathTableAdapter
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents UserControl11 As EscapeSeq.UserControl1

    Public cn As New System.Data.OleDb.OleDbConnection
    Dim cn3 As New System.Data.OleDb.OleDbConnection
    Public cn4 As New System.Data.OleDb.OleDbConnection
    Dim cn5 As New System.Data.OleDb.OleDbConnection
    Public rsize As New Resizefrm.Form
    Dim dbcl As New Database.DataDef
    Dim FavCn As New System.Data.OleDb.OleDbConnection
    Dim FavCmd As New System.Data.OleDb.OleDbCommand
    Dim FavDa As New System.Data.OleDb.OleDbDataAdapter
    Dim FavDs As New System.Data.DataSet
    Dim FavBi As New System.Windows.Forms.BindingSource
    Dim CntCn As New System.Data.OleDb.OleDbConnection
    Dim chartcn As New System.Data.OleDb.OleDbConnection
    Dim CntCmd As New System.Data.OleDb.OleDbCommand
    Dim lstcmd As New System.Data.OleDb.OleDbCommand
    Dim mcmd As New System.Data.OleDb.OleDbCommand
    Dim chartcmd As New System.Data.OleDb.OleDbCommand
    Dim CntDa As New System.Data.OleDb.OleDbDataAdapter
    Dim mda As New System.Data.OleDb.OleDbDataAdapter
    Dim chartda As New System.Data.OleDb.OleDbDataAdapter
    Dim CntDs As New System.Data.DataSet
    Dim mds As New System.Data.DataSet
    Dim chartds As New System.Data.DataSet
    Dim CntBi As New System.Windows.Forms.BindingSource
    Dim mbi As New System.Windows.Forms.BindingSource
    Dim chartbi As New System.Windows.Forms.BindingSource
    Dim cl As New Class1
    Dim cmd As New System.Data.OleDb.OleDbCommand
    Dim cmd5 As New System.Data.OleDb.OleDbCommand
    Dim cmdPaid As New System.Data.OleDb.OleDbCommand
    Dim RegCn As New System.Data.OleDb.OleDbConnection
    Dim RegCmd As New System.Data.OleDb.OleDbCommand
    Dim RegDa As New System.Data.OleDb.OleDbDataAdapter
    Dim Chda As New System.Data.OleDb.OleDbDataAdapter
    Dim RegDs As New System.Data.DataSet
    Dim ChDs As New System.Data.DataSet
    Dim RegBi As New System.Windows.Forms.BindingSource
    Dim ChBi As New System.Windows.Forms.BindingSource
    Dim cmd3 As New System.Data.OleDb.OleDbCommand
    Dim cmd4 As New System.Data.OleDb.OleDbCommand
    Dim cmd6 As New System.Data.OleDb.OleDbCommand
    Dim da As New System.Data.OleDb.OleDbDataAdapter
    Dim da5 As New System.Data.OleDb.OleDbDataAdapter
    Dim da4 As New System.Data.OleDb.OleDbDataAdapter
    Dim ds As New System.Data.DataSet
    Dim ds5 As New System.Data.DataSet
    Dim ds4 As New System.Data.DataSet
    Dim bi As New System.Windows.Forms.BindingSource
    Dim bi5 As New System.Windows.Forms.BindingSource
    Dim bi4 As New System.Windows.Forms.BindingSource
    Dim da2 As New System.Data.OleDb.OleDbDataAdapter
    Dim ds2 As New System.Data.DataSet
    Dim bi2 As New System.Windows.Forms.BindingSource
    Dim cn1 As New System.Data.OleDb.OleDbConnection
    Dim cmd1 As New System.Data.OleDb.OleDbCommand
    Dim cn2 As New System.Data.OleDb.OleDbConnection
    Dim cmd2 As New System.Data.OleDb.OleDbCommand

    Public Sub New()
        InitializeComponent()
    End Sub

    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents C1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents MODIFYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents REMOVEToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripSeparator8 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator7 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LANSETUP As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator13 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator15 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator11 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LANUPDATE As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator12 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator14 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator16 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator17 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator18 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents CITYToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ToolStripMenuItem20 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem22 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripDropDownButton

End Class
