''' <summary>
''' Form 101 annexure C (Rep101c): the dealer, its owner and partners.
''' </summary>
Public Class crtprtnr_c
    Inherits ReportMain

    Public Sub New()
        MyBase.New("crtprtnr_c.rpt", "Assesses_master", "Owner", "Partners")
    End Sub
End Class
