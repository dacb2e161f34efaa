''' <summary>
''' The period picker of the return-filing reports (StartFrm's RETURN FILING DETAIL and STATUS
''' REGISTER): DFlg 1 one period's paid details (AssDet), 2 sales of the year above a limit (AssDet,
''' DFlg 21/22/23), 3 VAT payable or paid above a limit (AssDet), 4 filing status of one period
''' (FillingDet, by FlStFlg). The screens it opens read its controls, so it only hides while they are
''' open and shows again when they close.
''' </summary>
Public Class MonthSel
    ' The mode it was opened in (DFlg 21 to 23 are mode 2's choices).
    Dim SelMode As Integer

    Private Sub MonthSel_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        SelMode = IIf(DFlg >= 21 And DFlg <= 23, 2, DFlg)
        Panel1.Visible = (SelMode = 1 Or SelMode = 4)
        Panel2.Visible = (SelMode = 2 Or SelMode = 3)
        ' Annual status is a filing report only.
        RadioButton7.Visible = (SelMode = 4)
        RadioButton5.Visible = (SelMode = 2) : RadioButton6.Visible = (SelMode = 2) : RadioButton8.Visible = (SelMode = 2)
        MaskedTextBox1.Visible = (SelMode = 2)
        RadioButton3.Visible = (SelMode = 3) : RadioButton4.Visible = (SelMode = 3)
        MaskedTextBox2.Visible = (SelMode = 3)
        MaskedTextBox1.Location = New Point(200, 38) : MaskedTextBox2.Location = New Point(200, 38)
        ComboBox1.SelectedIndex = 0
        ComboBox2.SelectedIndex = 0
        ComboBox3.SelectedIndex = 0
    End Sub

    ''' <summary>
    ''' The paiddet column number of the chosen period: the month's number (April 4 ... March 3),
    ''' a quarter 4 to 7 (April-June 4 ... January-March 7), the year 13.
    ''' </summary>
    Public Function PeriodNo() As Integer
        If RadioButton7.Checked And RadioButton7.Visible Then Return 13
        If RadioButton2.Checked Then Return ComboBox2.SelectedIndex + 4
        Return (ComboBox1.SelectedIndex + 3) Mod 12 + 1
    End Function

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Mon = PeriodNo()
        Select Case SelMode
            Case 2
                If RadioButton5.Checked Then
                    DFlg = 21
                ElseIf RadioButton6.Checked Then
                    DFlg = 22
                Else
                    DFlg = 23
                End If
                Me.Hide()
                AssDet.Show()
            Case 4
                Me.Hide()
                FillingDet.Show()
            Case Else
                Me.Hide()
                AssDet.Show()
        End Select
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        StartFrm.Enabled = True
        Me.Close()
    End Sub
End Class
