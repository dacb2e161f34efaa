' Declares the state of a Windows Forms form class: menu items exposed as events, plus fields for
' OLE DB data access, flags and text kept between handler calls. As a Partial class, these members
' merge with every other part of Assesses at compile time and are visible to all of them. Because
' the menu items are declared WithEvents, any method marked Handles on one of them runs when that
' item raises the event. Nothing here assigns the fields, so each starts at its type's default:
' zero for numbers and Nothing for strings and objects.
Imports System.Data.OleDb
Imports System.Decimal
Imports System.Threading
Imports System.Data.SqlClient
Imports System.IO
Imports MelviZa.Class2
Imports MelviZa.Database.Class1
Imports MelviZa.Database.DataDef
<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Assesses
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Friend WithEvents INVOICEUPTO5000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INVOICEUPTO20000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents INVOICEUPTO40000ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANNEXURE201BToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem21 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem23 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem25 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem30 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem31 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANNEXURE201CToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURN205ANNUALToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURN203ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RETURN204ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ANNEXYRE205AToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents RETURNCORRECTIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents CSTSTATEMENTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents PRINTRETURNSETToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents LUMPSUMSTATEMENTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents GLOBALSUMMARY201ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM101APPLICATIONToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM101APPLICATIONToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM101APPLICATIONToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM101APPLICATIONToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM101APPLICATIONToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM101APPLICATIONToolStripMenuItem5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents FORM3BCSTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Public fields can be read and set by any code holding a reference to the form, so a caller
    ''' can store values in them before showing the form.
    ''' </summary>
    Public flagletter As Integer
    Public RetType As Integer
    Public FlagForm As Integer
    Dim l As String
    Dim allow As Integer
    Public r As Integer
    Public buttonflg As Integer
    Dim d As Integer
    ''' <summary>
    ''' Two parallel data sets: an OleDbDataAdapter fills a DataSet, and a BindingSource presents
    ''' one of its tables to bound controls. The set with the 4 suffix is separate, so it can hold a
    ''' second result without disturbing the first.
    ''' </summary>
    Dim cmd1 As OleDbCommand
    Dim da, da4 As OleDbDataAdapter
    Dim ds, ds4 As DataSet
    Dim bi, bi4 As BindingSource
    Public flag As Integer
    Public flag210 As Integer
    Public flag1 As Integer
    Public sflag As Integer
    Dim no As Integer
    Public tin As String
    Public status As Integer
    Public id1 As String
    Public flagcom As Integer
    Public email As String
    Public explorer As String
    Public software As String
    Public letter As String
    Public file As String
    Public backup As String
    Public dchar As String
    Public dport As String
    Public defprint As String
    Public pname As String
    ''' <summary>
    ''' These Double fields keep fractional values and start at 0.0 until assigned.
    ''' </summary>
    Public dlen As Double
    Public dtop As Double
    Public dlft As Double
    Public wlen As Double
    Public wtop As Double
    Public wlft As Double
    Dim ans As String
    Dim currm As String
    ''' <summary>
    ''' The array starts as Nothing, so reading an element before an array is assigned throws a
    ''' NullReferenceException. The Integer below it starts at 0.
    ''' </summary>
    Dim menuss As ToolStripMenuItem()
    Dim curri As Integer
End Class
