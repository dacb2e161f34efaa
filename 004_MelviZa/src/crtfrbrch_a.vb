''' <summary>
''' Form 101 annexure A (Rep101A): the dealer and its branches.
''' </summary>
Public Class crtfrbrch_a
    Inherits ReportMain

    Public Sub New()
        MyBase.New("crtfrbrch_a.rpt", "Assesses_master", "Branches")
    End Sub
End Class
