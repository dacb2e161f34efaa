''' <summary>
''' ALLOCATE USER: the master screen of table USER (MasterGrid: edit in the grid, SAVE, CLOSE).
''' </summary>
Public Class FrmUser
    Inherits MasterGrid

    Public Sub New()
        MyBase.New()
        Me.Name = "FrmUser"
        Me.Text = "ALLOCATE USER"
        MdbPath = StartFrm.StrDataDir & "\MelviZa.vat"
        TblName = "USER"
        IdCol = "Id"
    End Sub
End Class
