''' <summary>
''' PRINT RETURN SET: the return with its annexures in one print (Form 201 with 201A-C, or Form 202
''' with 202A-C) through Printf.
''' </summary>
Public Class RetPrint

    Private Sub RetPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        RadioButton1.Checked = True
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim cl As New Class1
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = IIf(RadioButton2.Checked, "RetSet202", "RetSet201")
        Printf.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub RetPrint_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
