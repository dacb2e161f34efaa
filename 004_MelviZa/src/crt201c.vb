''' <summary>
''' Form 201C (Rep201C): the dealer, the period (prndate) and its sales.
''' </summary>
Public Class crt201c
    Inherits ReportMain

    Public Sub New()
        MyBase.New("crt201c.rpt", "Assesses_master", "prndate", "sales")
    End Sub
End Class
