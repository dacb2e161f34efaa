' Build helper for Mono, compiled into ToolUtility. My.Computer.Network.DownloadFile with showUI True fails
' at once on Mono (its progress dialog is made without its controls: NullReferenceException), so there
' the download runs without that dialog; elsewhere it is VB's own.
Namespace My
    Partial Friend Class MyComputer
        Public Shadows ReadOnly Property Network As MonoNetwork
            Get
                Return New MonoNetwork
            End Get
        End Property
    End Class

    Friend Class MonoNetwork
        Inherits Global.Microsoft.VisualBasic.Devices.Network

        Public Shadows Sub DownloadFile(address As String, destinationFileName As String, userName As String, password As String, showUI As Boolean, connectionTimeout As Integer, overwrite As Boolean)
            MyBase.DownloadFile(address, destinationFileName, userName, password, showUI And Type.GetType("Mono.Runtime") Is Nothing, connectionTimeout, overwrite)
        End Sub
    End Class
End Namespace
