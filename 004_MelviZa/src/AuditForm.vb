' Windows form holding OleDb data-access objects, bindings and a progress bar as fields, and
' releasing its designer components on disposal.
Imports System.Drawing.Printing
Imports System.Data.Odbc
Imports CrystalDecisions.Shared
Imports CrystalDecisions.CrystalReports.Engine
Imports System.Data.OleDb

Partial Public Class AuditForm
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Private cl As New Class1
    ''' <summary>
    ''' Each variable in an As New list gets its own instance, so these lines create separate
    ''' objects.
    ''' </summary>
    Private cn, cn1 As New OleDbConnection
    Private Cmd, cmd1 As New OleDbCommand
    Private Da, da1, da2 As New OleDbDataAdapter
    Private Ds, ds1, ds2 As New DataSet
    Private Bi, bi1, bi2 As New BindingSource
    Private pb As New ProgressBar
    Dim RecCheck As Boolean = False

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' Components are released only on an explicit Dispose, not from the finalizer.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
