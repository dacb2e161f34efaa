Partial Module Module1

    ''' <summary>
    ''' This machine's disk serial number, which regconn compares with the registered HDNumber, in
    ''' SerialNo; "" when it can't be read (Windows' WMI is not at hand under Mono).
    ''' </summary>
    Public Sub GetDiskSerialNumber(ByRef SerialNo As String)
        SerialNo = ""
        Try
            Dim Searcher As New System.Management.ManagementObjectSearcher("SELECT SerialNumber FROM Win32_PhysicalMedia")
            For Each Media As System.Management.ManagementObject In Searcher.Get()
                If Media("SerialNumber") IsNot Nothing Then
                    SerialNo = Trim(Media("SerialNumber").ToString)
                    Exit For
                End If
            Next
        Catch ex As Exception
            SerialNo = ""
        End Try
    End Sub

End Module
