''' <summary>
''' Form 103, application for cancellation of registration (Rep103): the dealer.
''' </summary>
Public Class crtcancel
    Inherits ReportMain

    Public Sub New()
        MyBase.New("crtcancel.rpt", "Assesses_master")
    End Sub
End Class
