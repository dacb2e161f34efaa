''' <summary>
''' Asks, for the dealer shown on SetTrfPath, whether to transfer it. Yes transfers this dealer, No
''' skips it, and Cancel clears ShowFlg so that the transfer stops.
''' </summary>
Public Class MsgCnfrm
    Inherits System.Windows.Forms.Form

    Public ShowFlg As Boolean = True

    Friend WithEvents LblMsg As New Label With {.Text = "Transfer this dealer to MelviZa ?", .Location = New Point(12, 15), .AutoSize = True}
    Friend WithEvents BtnYes As New Button With {.Text = "&Yes", .Location = New Point(12, 50), .DialogResult = DialogResult.Yes}
    Friend WithEvents BtnNo As New Button With {.Text = "&No", .Location = New Point(97, 50), .DialogResult = DialogResult.No}
    Friend WithEvents BtnCancel As New Button With {.Text = "&Cancel", .Location = New Point(182, 50), .DialogResult = DialogResult.Cancel}

    Public Sub New()
        Text = "Confirm"
        ClientSize = New Size(270, 85)
        FormBorderStyle = FormBorderStyle.FixedDialog
        StartPosition = FormStartPosition.CenterScreen
        MaximizeBox = False
        MinimizeBox = False
        Controls.AddRange(New Control() {LblMsg, BtnYes, BtnNo, BtnCancel})
        AcceptButton = BtnYes
        CancelButton = BtnCancel
    End Sub

    Private Sub BtnYes_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnYes.Click
        SetTrfPath.SetDealer()
    End Sub

    Private Sub BtnCancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnCancel.Click
        ShowFlg = False
    End Sub
End Class
