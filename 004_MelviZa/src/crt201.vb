''' <summary>
''' Form 201 (Rep201): the dealer and the return of the period that title left in the report copy.
''' </summary>
Public Class crt201
    Inherits ReportMain

    Public Sub New()
        MyBase.New("crt201.rpt", "Assesses_master", "general1", "part1", "part2", "part3", "part4", "part5", "part6", "anx", "anx3")
    End Sub
End Class
