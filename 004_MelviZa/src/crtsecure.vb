''' <summary>
''' Form 105, security (rep105): the dealer and its bank accounts.
''' </summary>
Public Class crtsecure
    Inherits ReportMain

    Public Sub New()
        MyBase.New("crtsecure.rpt", "Assesses_master", "BankAccts")
    End Sub
End Class
