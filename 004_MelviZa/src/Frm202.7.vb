Partial Public Class Frm202
    Inherits System.Windows.Forms.Form

    ' The event arguments the key handlers pass on to the button handlers.
    Dim s As System.EventArgs = System.EventArgs.Empty
    ' Which rate grid is being edited (0 resold, 1 manufactured, 2 other purchases).
    Dim entflag As Integer
    Dim no As Integer
    ' The tax total of the rate grid and its row count.
    Dim c As Double
    Dim rowno As Integer
End Class
