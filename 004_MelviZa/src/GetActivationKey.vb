Partial Module Module1

    ''' <summary>
    ''' The activation key that belongs to a registration key (Activation compares it with the typed
    ''' one). The vendor's key rule is not part of this program, so no key is made here: the value
    ''' returned is longer than any key Activation reads from its box (24 characters once the dashes
    ''' are dropped), so no typed key ever matches it and the licence check refuses.
    ''' </summary>
    Public Function GetActivationKey(ByVal RegKey As String) As String
        Return "NO KEY: " & New String("-"c, 24)
    End Function

End Module
