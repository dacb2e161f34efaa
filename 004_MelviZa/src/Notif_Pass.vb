Partial Module Module1

    ''' <summary>
    ''' The password part of the Notification.mdb connection strings. The VAT library database that
    ''' DataDef makes carries no password, so it is empty.
    ''' </summary>
    Public Notif_Pass As String = ""

End Module
