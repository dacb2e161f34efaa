Imports System.Data.OleDb

''' <summary>
''' VAT LIBRARY: the documents of Notification.mdb (CirEntry) of the kind TyFlg asks for (1
''' notifications, 2 circulars, 3 general documents, 4 all), edited in the grid; OPEN starts the
''' chosen document's file with the program LIBRARY SETUP names for its file type (CirSetup).
''' </summary>
Public Class FrmNotify
    Inherits MasterGrid

    Friend WithEvents Button3 As System.Windows.Forms.Button
    Public TyFlg As Integer

    Public Sub New()
        MyBase.New()
        Me.Name = "FrmNotify"
        MdbPath = StartFrm.StrDataDir & "\Data\Notification.mdb;Persist Security Info=True;Jet OLEDB:Database Password=" & Notif_Pass
        TblName = "CirEntry"
        IdCol = "id"
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button3.Location = New System.Drawing.Point(305, 420)
        Me.Button3.Size = New System.Drawing.Size(85, 25)
        Me.Button3.Anchor = AnchorStyles.Bottom Or AnchorStyles.Right
        Me.Button3.Name = "Button3"
        Me.Button3.Text = "&OPEN"
        Me.Controls.Add(Me.Button3)
    End Sub

    ''' <summary>The Category of TyFlg's documents; "" for all.</summary>
    Public Function Category() As String
        Select Case TyFlg
            Case 1 : Return "NOTIFICATION"
            Case 2 : Return "CIRCULAR"
            Case 3 : Return "GENERAL"
            Case Else : Return ""
        End Select
    End Function

    Private Sub FrmNotify_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "VAT LIBRARY - " & IIf(Category() = "", "ALL DOCUMENTS", Category())
        If Category() <> "" Then MBi.Filter = "Category = '" & Category() & "'"
    End Sub

    Protected Overrides Sub NewRow(ByVal row As DataRowView)
        If Category() <> "" Then row("Category") = Category()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click, DataGridView1.DoubleClick
        If MBi.Current Is Nothing Then Exit Sub
        Dim row As DataRowView = MBi.Current
        Dim f As String = "" & row("FileName")
        Dim cmd As New OleDbCommand("select [Path] from CirSetup where [Text] = ?", MCn)
        Dim prg As Object
        If f = "" Then Exit Sub
        If Not f.Contains("\") Then f = StartFrm.StrDataDir & "\Library\" & f
        cmd.Parameters.AddWithValue("@Text", "" & row("FileType"))
        prg = cmd.ExecuteScalar()
        Try
            Shell(prg & " " & Chr(34) & f & Chr(34), AppWinStyle.NormalFocus)
        Catch ex As Exception
            MsgBox("Application Not Found ! Check the path of " & row("FileType") & " in LIBRARY SETUP")
        End Try
    End Sub
End Class
