''' <summary>
''' The lump sum global summary (Flg 56): the year's Form 202 figures, built like GlobalRep.
''' </summary>
Public Class LumpGlobalRep
    Inherits GlobalRep
    Protected Overrides ReadOnly Property EntFlg As String
        Get
            Return "LUMP"
        End Get
    End Property
    Protected Overrides ReadOnly Property Heads As String()
        Get
            Return {"TOTAL TURNOVER", "TAXABLE VALUE", "TAX", "PURCHASES", "TAX ON PURCHASES", "TOTAL PAYABLE", "CHALLAN AMOUNT"}
        End Get
    End Property
    ''' <summary>
    ''' There are seven sums over F202_1 rows matched on fdate, in the same order as the seven Heads
    ''' entries, because BuildGlobalRep pairs each value with the head at its position.
    ''' </summary>
    Protected Overrides Function PeriodValues(ByVal fdate As String) As Double()
        Return {SumOf("tot", "F202_1", "fdate", fdate), SumOf("totval", "F202_1", "fdate", fdate), SumOf("tottax", "F202_1", "fdate", fdate), _
                SumOf("totpurch", "F202_1", "fdate", fdate), SumOf("taxonpurch", "F202_1", "fdate", fdate), SumOf("total", "F202_1", "fdate", fdate), SumOf("chalamt", "F202_1", "fdate", fdate)}
    End Function
End Class
