''' <summary>
''' A form whose only member declared here is the public integer view.
''' </summary>
Public Class Form3
    Public view As Integer
End Class
