Partial Class F202Ds
    Partial Class F202_1DataTable

    End Class

End Class
