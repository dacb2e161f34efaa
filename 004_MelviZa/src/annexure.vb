''' <summary>
''' FORM 201 ANNEXURE I (sales) and II (purchases): the adjustments of the period chosen on
''' title, one row of anx a period. Its net adjustments are item 02 of Part I.
''' </summary>
Public Class annexure
    Dim cl As New Class1
    ' TextBox1 .. TextBox24: increase and decrease of items 1-11, then the tax on the adjustments.
    Public ReadOnly cols() As String = {"i1", "d1", "i2", "d2", "i3", "d3", "i4", "d4", "i5", "d5", "i6", "d6", "i7", "d7", _
        "i8", "d8", "i9", "d9", "i10", "d10", "i11", "d11", "STx", "PTx"}

    Public Function boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, _
            TextBox13, TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24}
    End Function

    Private Sub annexure_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        title.flagshow = 13
        ShowRow("anx", "fromdat", title.TextBox26.Text, cols, boxes, TextBox25, "p2id")
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>
    ''' 6 = the sum of 1 to 5 and 10 = 8 + 9, each side; 7 and 11 hold the side by which the
    ''' increases exceed the decreases (or the decreases the increases), the other side 0.
    ''' </summary>
    Public Sub cal()
        Dim b() As TextBox = boxes()
        For i As Integer = 0 To 1
            b(10 + i).Text = cl.valconv(Val(b(0 + i).Text) + Val(b(2 + i).Text) + Val(b(4 + i).Text) + Val(b(6 + i).Text) + Val(b(8 + i).Text))
            b(18 + i).Text = cl.valconv(Val(b(14 + i).Text) + Val(b(16 + i).Text))
        Next
        net(b(10), b(11), b(12), b(13))
        net(b(18), b(19), b(20), b(21))
    End Sub

    Private Sub net(ByVal inc As TextBox, ByVal dec As TextBox, ByVal netinc As TextBox, ByVal netdec As TextBox)
        netinc.Text = cl.valconv(Math.Max(Val(inc.Text) - Val(dec.Text), 0))
        netdec.Text = cl.valconv(Math.Max(Val(dec.Text) - Val(inc.Text), 0))
    End Sub

    Public Sub save()
        cal()
        Dim values As Hashtable = BoxValues(cols, boxes)
        values("p2id") = TextBox25.Text
        values("fromdat") = title.TextBox26.Text
        WriteRow("anx", "fromdat", title.TextBox26.Text, values)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        ' Part I, when it is open, takes the new adjustment at once.
        If part1.Visible Then
            part1.TextBox3.Text = Val(TextBox13.Text) - Val(TextBox14.Text)
            part1.TextBox4.Text = Val(TextBox21.Text) - Val(TextBox22.Text)
            part1.cal()
        End If
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ClearRow("anx", "fromdat", title.TextBox26.Text, boxes, "Do you really wish to clear the Annexure ?", False)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub annexure_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If part1.Visible Then part1.Enabled = True Else title.Enabled = True
    End Sub

    Private Sub annexure_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        EntryKeys(Me, e, AddressOf cal, Sub() Button1_Click(sender, e), Sub() Button3_Click(sender, e))
    End Sub
End Class
