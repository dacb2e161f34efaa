''' <summary>The dealer's purchase register: the sales register over the purchase table.</summary>
Public Class purchase
    Inherits sales

    Public Sub New()
        MyBase.New()
        table = "purchase"
        showflag = 4
        Text = "PURCHASE"
        Label1.Text = "PURCHASE INVOICES"
    End Sub
End Class
