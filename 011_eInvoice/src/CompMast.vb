' Designer half of the CompMast Windows form, declaring its text boxes, state combo box and labels
' together with shared OleDb command and reader fields and read-only mode values 1 to 4. Dispose
' frees the designer component container before handing off to the base form.
Imports myTOOL.melraRel.SQLTools
Imports myTOOL.melraRel.myTextbox1.VellenoTextbox
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class CompMast
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit dispose, not during finalization.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents txtGSTRate As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents CboState As System.Windows.Forms.ComboBox
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents txtGSTIN As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents lblInvTitle As System.Windows.Forms.Label
    Friend WithEvents txtBTitle As myTOOL.melraRel.myTextbox1.VellenoTextbox

    ''' <summary>
    ''' One command and reader are held at form level for reuse.
    ''' </summary>
    Private BCmd As New OleDb.OleDbCommand, BDr As OleDb.OleDbDataReader
    Private TABID As Integer, CmdStr As String = ""
    Public MenuFlg As Integer
    ''' <summary>
    ''' With no As clause, each of these four fields is typed Object.
    ''' </summary>
    Public ReadOnly COMPLOADLIST = 1, COMPLIST = 2, COMPSELECT = 3, COMPDETAIL = 4
    ''' <summary>
    ''' Starts True for every new form instance.
    ''' </summary>
    Private AddFlg As Boolean = True

    ''' <summary>
    ''' Controls exist only after InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub
End Class
