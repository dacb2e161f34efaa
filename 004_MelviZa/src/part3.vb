''' <summary>
''' FORM 201 PART III: the input tax of the period chosen on title, one row of part3 a period:
''' purchases by kind (07-09), the turnover of purchases and its tax at each rate, the entry
''' tax paid, and the total (10) that Part IV takes as its tax credit (12).
''' </summary>
Public Class part3
    Dim cl As New Class1
    ' The columns of TextBox1 .. TextBox30. Each rate row holds the turnover of items 7, 8 and 9,
    ' the tax charged in respect of 7 and 8, and the tax paid in respect of 9.
    Public ReadOnly cols() As String = {"capgood", "taxgood1", "taxgood2", "totgood", _
        "to71", "to81", "to91", "tx781", "tx91", _
        "to74", "to84", "to94", "tx784", "tx94", _
        "to712", "to812", "to912", "tx7812", "tx912", _
        "toother7", "toother8", "toother9", "txother78", "txother9", _
        "othrate", "purval", "purtx", "sub1", "sub2", "gtotal"}

    Public Function boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, _
            TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, _
            TextBox27, TextBox28, TextBox29, TextBox30}
    End Function

    Private Sub part3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        title.flagshow = 7
        ShowRow("part3", "fromdat", title.TextBox26.Text, cols, boxes, TextBox31, "p1id")
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>
    ''' The tax of each rate row is its turnover at that rate (1, 4, 12.5 and the other rate):
    ''' items 7 and 8 together, item 9 apart. Total = 07 + 08 + 09; sub-totals: column 5 = the
    ''' tax of 7 and 8 with the entry tax, column 6 = the tax of 9; 10 = column 5 + column 6.
    ''' </summary>
    Public Sub cal()
        Dim b() As TextBox = boxes()
        Dim rates() As Double = {1, 4, 12.5, Val(TextBox25.Text)}
        For r As Integer = 0 To 3
            Dim k As Integer = 4 + r * 5
            b(k + 3).Text = cl.valconv((Val(b(k).Text) + Val(b(k + 1).Text)) * rates(r) / 100)
            b(k + 4).Text = cl.valconv(Val(b(k + 2).Text) * rates(r) / 100)
        Next
        TextBox4.Text = cl.valconv(Val(TextBox1.Text) + Val(TextBox2.Text) + Val(TextBox3.Text))
        TextBox28.Text = cl.valconv(Val(TextBox8.Text) + Val(TextBox13.Text) + Val(TextBox18.Text) + Val(TextBox23.Text) + Val(TextBox27.Text))
        TextBox29.Text = cl.valconv(Val(TextBox9.Text) + Val(TextBox14.Text) + Val(TextBox19.Text) + Val(TextBox24.Text))
        TextBox30.Text = cl.valconv(Val(TextBox28.Text) + Val(TextBox29.Text))
    End Sub

    Public Sub save()
        cal()
        Dim values As Hashtable = BoxValues(cols, boxes)
        values("assessesid") = Assessessel.id
        values("p1id") = TextBox31.Text
        values("fromdat") = title.TextBox26.Text
        values("todat") = title.TextBox27.Text
        ' Turnovers are entered excluding tax.
        values("optn") = "0"
        values("EditMode") = "1"
        WriteRow("part3", "fromdat", title.TextBox26.Text, values)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        Assesses.TextBox30.Text = TextBox28.Text
        Assesses.TextBox32.Text = TextBox29.Text
        Assesses.TextBox34.Text = TextBox30.Text
        title.Enabled = True
        Me.Close()
        title.Button4.Focus()
        title.Button4_Click(sender, e)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ClearRow("part3", "fromdat", title.TextBox26.Text, boxes, "Do you really wish to clear Input Tax details ?", True)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub part3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        title.Enabled = True
    End Sub

    Private Sub part3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        EntryKeys(Me, e, AddressOf cal, Sub() Button1_Click(sender, e), Sub() Button3_Click(sender, e))
    End Sub
End Class
