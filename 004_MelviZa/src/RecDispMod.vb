Partial Module Module1

    ''' <summary>
    ''' RETURN INFO RECTIFIER: shows the dealers' paid details in AssDet's rectifier mode (DFlg 5,
    ''' "AFTER RECTIFIER DETAILS"), which gives StartFrm back when it closes.
    ''' </summary>
    Public Sub RecDispMod()
        DFlg = 5
        AssDet.Show()
    End Sub

End Module
