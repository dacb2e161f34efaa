Partial Public Class AssDet
    Inherits System.Windows.Forms.Form

    ' The paiddet columns of the twelve months (val1 to val12) and of the year (val13) shown.
    Dim val1, val2, val3, val4, val5, val6, val7, val8, val9, val10, val11, val12, val13 As String

    ''' <summary>
    ''' The column heading of a period code: 1 to 12 the month, 21 to 24 the quarter.
    ''' </summary>
    Private Function SetMon(ByVal MonId As Integer) As String
        Select Case MonId
            Case 21
                Return "Apr - Jun"
            Case 22
                Return "Jul - Sep"
            Case 23
                Return "Oct - Dec"
            Case 24
                Return "Jan - Mar"
            Case Else
                Return MonthName(MonId, True)
        End Select
    End Function
End Class
