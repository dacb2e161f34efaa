' Declares a Windows form's controls and working state: buttons, labels, check boxes, panels and a
' folder browser dialog, plus ODBC and OleDb database objects, many string fields and three lists.
' Construction runs InitializeComponent first, and Dispose releases the components container
' before handing off to the base form.
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Friend makes these controls reachable from anywhere in the assembly, and WithEvents lets
    ''' methods attach to their events through Handles clauses.
    ''' </summary>
    Friend WithEvents BtnEVatBrw As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents FolderBrowserDialog1 As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents ChkBackup As System.Windows.Forms.CheckBox
    Friend WithEvents ChkCnfrm As System.Windows.Forms.CheckBox
    Friend WithEvents ChkRemData As System.Windows.Forms.CheckBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents LblSrNo As System.Windows.Forms.Label
    Friend WithEvents LblFileNo As System.Windows.Forms.Label
    Friend WithEvents LblStatus As System.Windows.Forms.Label
    Friend WithEvents LblPan As System.Windows.Forms.Label
    Friend WithEvents LblName As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents BtnExt As System.Windows.Forms.Button
    Friend WithEvents BtnMin As System.Windows.Forms.Button
    Friend WithEvents LblBackup As System.Windows.Forms.Label
    Friend WithEvents PnlPrcd As System.Windows.Forms.Panel
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Chk2009 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk2008 As System.Windows.Forms.CheckBox
    Friend WithEvents Chk2010 As System.Windows.Forms.CheckBox
    Friend WithEvents chk2011 As System.Windows.Forms.CheckBox

    ''' <summary>
    ''' Both connections are created unopened with no connection string, so each needs a connection
    ''' string and an Open call before any query runs.
    ''' </summary>
    Dim SrcAssCn As New Odbc.OdbcConnection
    Dim AssYrCn As New OleDb.OleDbConnection
    Dim FileNo As String
    Dim Add1 As String
    Dim Add2 As String
    Dim Area As String
    Dim City As String
    Dim State As String
    Dim Pin As String
    Dim Phone As String
    Dim PanNo As String
    Dim EMail As String
    Dim CatVal As String
    Dim CatVal1 As String
    Dim RetType As String
    Dim RetPerd As String
    Dim TinNo As String
    Dim TinDt As String
    Dim CstNo As String
    Dim CstDt As String
    Dim PEnrol As String
    Dim PRegno As String
    Dim Juris As String
    Dim IECode As String
    Dim CeRegNo As String
    Dim EESSvsNo As String
    Dim Mobile As String
    Dim Phone2 As String
    ''' <summary>
    ''' The command, adapter, DataSet and BindingSource are created with the form and live as long
    ''' as it does.
    ''' </summary>
    Dim mcomcn As New OleDb.OleDbConnection
    Dim mcomcmd As New OleDb.OleDbCommand
    Dim mcomda As New OleDb.OleDbDataAdapter
    Dim mcomds As New DataSet
    Dim mcombi As New BindingSource
    ''' <summary>
    ''' Public and starting False, so code outside the form can read or set it, including after the
    ''' form closes.
    ''' </summary>
    Public ConfFlag As Boolean = False

    Dim Nat1 As String
    Dim Nat2 As String
    Dim Nat3 As String

    Dim VName As String
    Dim VDesg As String

    ''' <summary>
    ''' Chr(13) &amp; Chr(10) is a carriage return followed by a line feed, the same pair as vbCrLf.
    ''' </summary>
    Const LF As String = Chr(13) & Chr(10)

    ''' <summary>
    ''' These six fields hold the distinct values 1 to 6. With no As clause they are typed as Object
    ''' and box those integers.
    ''' </summary>
    Private ReadOnly CSALES = 1
    Private ReadOnly HSALES = 2
    Private ReadOnly BTSALES = 3
    Private ReadOnly CPURCHASE = 4
    Private ReadOnly HPURCHASE = 5
    Private ReadOnly BTPURCHASE = 6

    ''' <summary>
    ''' All three lists start empty and, as ArrayLists, accept items of any type.
    ''' </summary>
    Private ChkDateArr As New ArrayList
    Private ChkArr As New ArrayList
    Private ChkResArr As New ArrayList

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is disposed only on an explicit Dispose call and only if it exists.
        ' MyBase.Dispose runs in every case so the base form always releases its own resources.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
