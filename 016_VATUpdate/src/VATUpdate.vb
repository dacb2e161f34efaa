''' <summary>
''' The main form that My.Application opens; Load skins it with Form_Skin, as the suite's other
''' programs skin theirs.
''' </summary>
Public Class VATUpdate
    Inherits System.Windows.Forms.Form

    Public Sub New()
        Me.Text = "VATUpdate"
    End Sub

    Private Sub VATUpdate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form_Skin(Me)
    End Sub
End Class
