''' <summary>
''' COMMODITY MASTER: the master screen of table commodity_master (MasterGrid: edit in the grid, SAVE, CLOSE).
''' </summary>
Public Class commodity_master
    Inherits MasterGrid

    Public Sub New()
        MyBase.New()
        Me.Name = "commodity_master"
        Me.Text = "COMMODITY MASTER"
        MdbPath = StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\commodity_master.mdb"
        TblName = "commodity_master"
        IdCol = "comid"
    End Sub
End Class
