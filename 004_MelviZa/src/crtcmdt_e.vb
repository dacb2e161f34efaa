''' <summary>
''' Form 101 annexure E (Rep101e): the dealer, its production and capacity by commodity.
''' </summary>
Public Class crtcmdt_e
    Inherits ReportMain

    Public Sub New()
        MyBase.New("crtcmdt_e.rpt", "Assesses_master", "production_master", "production_capacity")
    End Sub
End Class
