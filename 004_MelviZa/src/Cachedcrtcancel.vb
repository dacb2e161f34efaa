''' <summary>
''' The cached form of the Form 103 report: it makes a crtcancel.
''' </summary>
Public Class Cachedcrtcancel
    Inherits System.ComponentModel.Component

    Public Function CreateReport() As CrystalDecisions.CrystalReports.Engine.ReportDocument
        Return New crtcancel()
    End Function
End Class
