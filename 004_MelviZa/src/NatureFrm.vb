''' <summary>
''' Register of dealers by nature of business: the ticked natures (CheckBox1 to 14, or ALL) are handed
''' to the print engine (NatureFlag1 to 15) and the register is printed through Printf.
''' </summary>
Public Class NatureFrm

    Private Sub NatureFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Enabled = False
        Printf.FlagRep = "NATURE"
        Printf.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub NatureFrm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        GenReports.Enabled = True
    End Sub
End Class
