Partial Public Class part2
    Inherits System.Windows.Forms.Form

    ' The totals of the 12.5% rate rows.
    Dim totalperc12, totaltax12 As Double
End Class
