Imports System.Data.OleDb

Partial Public Class ImpFile
    Inherits System.Windows.Forms.Form

    ' SETUP.mdb, where the import layouts (ImpOpt) are kept.
    Dim Cn1 As New OleDbConnection
    Dim Cmd As New OleDbCommand
    ' The invoice being gathered from the import file: its number and date.
    Dim PrevInvno, InvDt As String
    ''' <summary>The rows ViewFile gathers for ImpView, eight text slots each.</summary>
    Public ViewArr()() As String
End Class
