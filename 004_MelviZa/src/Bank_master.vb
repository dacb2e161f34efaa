''' <summary>
''' BANK MASTER: the master screen of table bank_master (MasterGrid: edit in the grid, SAVE, CLOSE).
''' </summary>
Public Class Bank_master
    Inherits MasterGrid

    Public Sub New()
        MyBase.New()
        Me.Name = "Bank_master"
        Me.Text = "BANK MASTER"
        MdbPath = StartFrm.StrDataDir & "\Data\Bank_Master.mdb"
        TblName = "bank_master"
        IdCol = "bankid"
    End Sub
End Class
