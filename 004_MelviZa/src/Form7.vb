''' <summary>DISCLAIMER: the terms of use; closing gives StartFrm back.</summary>
Public Class Form7

    ''' <summary>
    ''' The disclaimer is built in code, with vbCrLf pairs for the blank lines between paragraphs.
    ''' SelectionLength 0 leaves no text selected.
    ''' </summary>
    Private Sub Form7_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = "DISCLAIMER" & vbCrLf & vbCrLf & _
            "This software helps to prepare the returns, forms and registers of the VAT and CST Acts " & _
            "from the data entered by its user. The user checks every return, form and figure before " & _
            "it is filed or printed; the returns filed remain the user's responsibility." & vbCrLf & vbCrLf & _
            "Rates, forms and due dates change with the law: verify them against the current Acts, " & _
            "Rules and notifications."
        TextBox1.SelectionLength = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' StartFrm is re-enabled on every close, from the button or the window's close box.
    ''' </summary>
    Private Sub Form7_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        StartFrm.Enabled = True
    End Sub
End Class
