''' <summary>
''' Form 101 annexure B (Rep101B): the dealer's branches and godowns.
''' </summary>
Public Class crtbrch1
    Inherits ReportMain

    Public Sub New()
        MyBase.New("crtbrch1.rpt", "Assesses_master", "Branches", "godown")
    End Sub
End Class
