''' <summary>
''' CITY MASTER: the master screen of table city_master (MasterGrid: edit in the grid, SAVE, CLOSE).
''' </summary>
Public Class City_master
    Inherits MasterGrid

    Public Sub New()
        MyBase.New()
        Me.Name = "City_master"
        Me.Text = "CITY MASTER"
        MdbPath = StartFrm.StrDataDir & "\Data\City_Master.mdb"
        TblName = "city_master"
        IdCol = "cityid"
    End Sub
End Class
