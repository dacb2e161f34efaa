Partial Module Module1

    ''' <summary>
    ''' The logged-in user's level (the USER table's Levels; Email opens for 1 or lower) and the
    ''' licence holder's name (the Registration table's first column, "DEMO COPY" in demo mode).
    ''' </summary>
    Public level As Integer
    Public CustomerName As String

End Module
