' Declares the fields and cleanup of a Windows form class for bills and invoices, with further
' members in other partial declarations of the same class. The form keeps bank and receipt input
' controls, Boolean mode flags, two OleDb command and reader pairs, and an entry-type code. The
' constructor builds the controls through InitializeComponent. Dispose releases the component
' container before base form cleanup.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports myTOOL.melraRel.string2other
Imports myTOOL.melraRel.myStrings
Imports myTOOL.melraRel.AccessFunc

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class BillInv
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' components can be Nothing when no container-held components exist. Managed cleanup
        ' happens only when disposing is True.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Base cleanup runs on every call, whether or not the container was disposed.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents BtnRecBack As System.Windows.Forms.Button
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TxtRecBrch As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TxtRecBnkNm As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TxtRecNo As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TxtRecDetails As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents ChkRecChq As System.Windows.Forms.CheckBox
    Friend WithEvents BtnRecSave As System.Windows.Forms.Button
    Friend WithEvents TxtRecAmt As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents TxtRecDt As myTOOL.melraRel.Mydate1.MyDate
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Label38 As System.Windows.Forms.Label

    '-------------------> Definitions

    Private MastMod As Boolean = False
    Private CommMod As Boolean = False

    Private CmdStr As String = ""
    Private BId As Integer

    ''' <summary>
    ''' Commands and readers pair by name: BCmd with BDr, BDetCmd with BDetDr. The readers hold no
    ''' instance until one is assigned.
    ''' </summary>
    Private BCmd As New OleDbCommand
    Private BDr As OleDbDataReader
    Private BDetCmd As New OleDbCommand
    Private BDetDr As OleDbDataReader

    ''' <summary>
    ''' Both are created by the field initializers, so they are non-Nothing from construction on.
    ''' </summary>
    Private CustId As New TextBox
    Private PertId As New TextBox

    ''' <summary>
    ''' EntType is meant to be compared against the seven ReadOnly codes below, which run from 1 to
    ''' 7 and are all distinct.
    ''' </summary>
    Public EntType As Integer
    Public ReadOnly BILLINVOICE = 1
    Public ReadOnly OUTSTANDINGREG = 2
    Public ReadOnly SERVTAXREG = 3
    Public ReadOnly INVOICEANALYSIS = 4
    Public ReadOnly RECEIPTREG = 5
    Public ReadOnly PARTYANALYSIS = 6
    Public ReadOnly GSTTAXREG = 7

    Dim GrdFoc As Boolean = False
    Dim IsGSTFlag As Boolean = False
    Dim PayMod As Boolean = False
    Dim PayBk As Boolean = False

    ''' <summary>
    ''' Field initializers run before this body, so BCmd, BDetCmd, CustId and PertId already exist
    ''' when InitializeComponent runs.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
