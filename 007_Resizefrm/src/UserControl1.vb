''' <summary>
''' Declares an empty user control class with no members.
''' </summary>
Public Class UserControl1

End Class
