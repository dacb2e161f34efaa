''' <summary>
''' FAVOURITE SITES: the master screen of table Favourite (MasterGrid: edit in the grid, SAVE, CLOSE).
''' </summary>
Public Class Favourite1
    Inherits MasterGrid

    Public Sub New()
        MyBase.New()
        Me.Name = "Favourite1"
        Me.Text = "FAVOURITE SITES"
        MdbPath = StartFrm.StrDataDir & "\Data\Setup.mdb"
        TblName = "Favourite"
        IdCol = "TabId"
    End Sub
End Class
