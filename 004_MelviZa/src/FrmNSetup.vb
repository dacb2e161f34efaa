''' <summary>
''' VAT LIBRARY SETUP: the master screen of table CirSetup (MasterGrid: edit in the grid, SAVE, CLOSE).
''' </summary>
Public Class FrmNSetup
    Inherits MasterGrid

    Public Sub New()
        MyBase.New()
        Me.Name = "FrmNSetup"
        Me.Text = "VAT LIBRARY SETUP"
        MdbPath = StartFrm.StrDataDir & "\Data\Notification.mdb"
        TblName = "CirSetup"
        IdCol = "id"
    End Sub
End Class
