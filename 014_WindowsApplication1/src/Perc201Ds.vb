Partial Public Class Perc201Ds

    Partial Class perc201DataTable
    End Class

End Class
