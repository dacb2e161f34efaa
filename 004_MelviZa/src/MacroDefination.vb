''' <summary>
''' MACRO DEFINATIONS: the master screen of table macros (MasterGrid: edit in the grid, SAVE, CLOSE).
''' </summary>
Public Class MacroDefination
    Inherits MasterGrid

    Public Sub New()
        MyBase.New()
        Me.Name = "MacroDefination"
        Me.Text = "MACRO DEFINATIONS"
        MdbPath = StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\Assesses.mdb"
        TblName = "macros"
        IdCol = "id"
    End Sub
End Class
