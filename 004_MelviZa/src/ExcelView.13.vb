Partial Public Class ExcelView
    Inherits System.Windows.Forms.Form

    ' The value of one rate row as written to the annexure sheet.
    Dim Vl As Double
End Class
