''' <summary>
''' Form 101 annexure D (Rep101d): the partners.
''' </summary>
Public Class crtfrprtnr_d
    Inherits ReportMain

    Public Sub New()
        MyBase.New("crtfrprtnr_d.rpt", "Partners")
    End Sub
End Class
