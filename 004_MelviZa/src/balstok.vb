''' <summary>
''' The closing stock of the period chosen on title (FlagForm 4): value, tax and amount of the
''' chargeable and non-chargeable goods, one row of stock1 a period (its date column holds the
''' period start).
''' </summary>
Public Class balstok
    Dim cl As New Class1
    ' The columns of TextBox1 .. TextBox10 (rows value, tax, amount; chargeable, non-chargeable, total).
    Public ReadOnly cols() As String = {"vlchrg", "vlnchrg", "vltot", "txchrg", "txnchrg", "txtot", "amtchrg", "amtnchrg", "amttot", "place"}

    Public Function boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10}
    End Function

    Private Sub balstok_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        title.flagshow = 5
        ShowValues(ReadRow("stock1", "date", title.TextBox26.Text), cols, boxes)
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>Each total is chargeable + non-chargeable; each amount is value + tax.</summary>
    Public Sub cal()
        TextBox7.Text = cl.valconv(Val(TextBox1.Text) + Val(TextBox4.Text))
        TextBox8.Text = cl.valconv(Val(TextBox2.Text) + Val(TextBox5.Text))
        TextBox3.Text = cl.valconv(Val(TextBox1.Text) + Val(TextBox2.Text))
        TextBox6.Text = cl.valconv(Val(TextBox4.Text) + Val(TextBox5.Text))
        TextBox9.Text = cl.valconv(Val(TextBox7.Text) + Val(TextBox8.Text))
    End Sub

    Public Sub save()
        cal()
        Dim values As Hashtable = BoxValues(cols, boxes)
        values("date") = title.TextBox26.Text
        values("stktot") = TextBox3.Text
        values("taxtot") = TextBox6.Text
        values("amnttot") = TextBox9.Text
        values("cyear") = StartFrm.yr
        WriteRow("stock1", "date", title.TextBox26.Text, values)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ClearRow("stock1", "date", title.TextBox26.Text, boxes, "Do you really wish to clear Closing Stock details ?", False)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub balstok_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        title.Enabled = True
        title.backclick()
    End Sub

    Private Sub balstok_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        EntryKeys(Me, e, AddressOf cal, Sub() Button1_Click(sender, e), Sub() Button3_Click(sender, e))
    End Sub
End Class
