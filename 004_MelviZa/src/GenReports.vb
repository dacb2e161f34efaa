' Declares the GenReports form's database-access fields and ties component cleanup to form
' disposal, with the constructor building the controls before any other use.
Imports System.Data.OleDb
Imports Microsoft.Office.Interop
Imports System.Runtime.InteropServices
Imports System.ServiceProcess
Imports System.Management

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class GenReports
    Inherits System.Windows.Forms.Form

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' When disposing is False the call comes from finalization, so the managed components are
        ' left alone.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        ' Runs in both cases so the base form still releases its own resources.
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Dim i As Integer
    Public repid As Double
    Dim cl As New Class1
    Dim Deid As String
    Dim AMCn As New OleDbConnection
    ''' <summary>
    ''' Each name in a list declared As New gets its own instance, so these commands are not shared.
    ''' </summary>
    Dim DCmd, ACmd, AMCmd, Cmd, Cmd1, Cmd2, CmdQry As New OleDbCommand
    Dim DDa, ADa, AMDa, StDa As New OleDbDataAdapter
    Dim DDs, ADs, AMDs, StDs As New DataSet
    Dim DBi, ABi, AMBi, Stbi As New BindingSource
    Dim lm As String
End Class
