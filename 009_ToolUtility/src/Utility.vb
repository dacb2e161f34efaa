' Declares a Windows Forms form that holds a set of buttons, a panel and a designer component
' container, along with a few per-form state fields; its constructor builds the controls and
' Dispose releases the container.
Imports System.Data.OleDb
Imports System.Drawing.Printing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Utility
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' May stay Nothing when no designer components are added, which is why Dispose checks it.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets methods with a Handles clause receive these controls' events.
    ''' </summary>
    Friend WithEvents BtnNetFram As System.Windows.Forms.Button
    Friend WithEvents btnDownload As System.Windows.Forms.Button
    Friend WithEvents btnContact As System.Windows.Forms.Button
    Friend WithEvents btnHelp As System.Windows.Forms.Button
    Friend WithEvents BtnShowReg As System.Windows.Forms.Button
    Friend WithEvents BtnOffCampact As System.Windows.Forms.Button
    Friend WithEvents BtnRefExe As System.Windows.Forms.Button
    Friend WithEvents BtnUnRegSw As System.Windows.Forms.Button
    Friend WithEvents BtnBackup As System.Windows.Forms.Button
    Friend WithEvents BtnRestore As System.Windows.Forms.Button
    Friend WithEvents BtnShowUnReg As System.Windows.Forms.Button
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents btnLiveCare As System.Windows.Forms.Button

#Region " Variable Declaration "

    Dim LanFilePath As String = ""
    Dim SelType As Integer = 0

    ''' <summary>
    ''' With no As clause, each of these three read-only fields is typed Object.
    ''' </summary>
    ReadOnly SETCOMPACTMDB = 1, SETDATEFORMAT = 2, COMPUTERINFO = 3

    Dim YArr() As Integer = {2007, 2008, 2009, 2010}
    Dim GetMaxPrcVal As Boolean = False
    Dim BackUpFlName As String = ""
    Dim ExeBackPath As String = ""
    Dim RegForm As String = ""
    Dim UnRegForm As String = ""
#End Region

    ''' <summary>
    ''' InitializeComponent runs first so the control fields are set before other code uses them.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The container is released only on an explicit dispose, not on the finalizer path where
        ' disposing is False.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
