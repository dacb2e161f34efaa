''' <summary>
''' FORM 201 PART VI: the payment of tax of the period chosen on title, one row of part6 a
''' period. A new period takes the tax payable from Part V (19) and the amount paid from the
''' period's challans; the payment goes into the dealer's paiddet row.
''' </summary>
Public Class part6
    Dim cl As New Class1
    ' The columns of TextBox1 .. TextBox10.
    Public ReadOnly cols() As String = {"val1", "val2", "val3", "total", "val24", "val25", "val26", "challan", "dateofpay", "bnkamt"}

    Public Function boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10}
    End Function

    Private Sub part6_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        title.flagshow = 10
        If ShowRow("part6", "fromdat", title.TextBox26.Text, cols, boxes, TextBox11, "p1id") Is Nothing Then
            Dim p5 As DataRow = ReadRow("part5", "fromdat", title.TextBox26.Text)
            If p5 IsNot Nothing Then TextBox1.Text = Val(p5("val4").ToString)
            challans()
        End If
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>24 = the total of the period's challans; their numbers, the last date and bank.</summary>
    Public Sub challans()
        Dim paid As Double = 0
        Dim nos As New List(Of String)
        For Each c As DataRow In ReadRows("challan", "fromdate", title.TextBox26.Text, "challanid").Rows
            paid += Val(c("total").ToString)
            nos.Add(c("challanno").ToString)
            TextBox9.Text = c("date").ToString
            TextBox10.Text = c("bankname").ToString
        Next
        TextBox5.Text = paid
        TextBox8.Text = String.Join(",", nos.ToArray)
    End Sub

    ''' <summary>Total = 23.1 + 23.2 + 23.3; 25 = what the total exceeds 24 by, 26 = what 24 exceeds it by.</summary>
    Public Sub cal()
        TextBox4.Text = cl.valconv(Val(TextBox1.Text) + Val(TextBox2.Text) + Val(TextBox3.Text))
        TextBox6.Text = cl.valconv(Math.Max(Val(TextBox4.Text) - Val(TextBox5.Text), 0))
        TextBox7.Text = cl.valconv(Math.Max(Val(TextBox5.Text) - Val(TextBox4.Text), 0))
    End Sub

    Public Sub save()
        cal()
        Dim values As Hashtable = BoxValues(cols, boxes)
        values("assessesid") = Assessessel.id
        values("p1id") = TextBox11.Text
        values("fromdat") = title.TextBox26.Text
        values("todat") = title.TextBox27.Text
        values("EditMode") = "1"
        WriteRow("part6", "fromdat", title.TextBox26.Text, values)
        insertinret()
    End Sub

    ''' <summary>The amount paid, the date and the challan number into the dealer's paiddet row.</summary>
    Sub insertinret()
        On Error Resume Next
        Dim slot As Integer = PaidSlot(title.mon)
        Dim dt As Nullable(Of Date) = Nothing
        If IsDate(TextBox9.Text) Then dt = CDate(TextBox9.Text)
        If slot = 13 Then
            Assesses.PaiddetTableAdapter.UpdatePaid13(Val(TextBox5.Text), dt, TextBox8.Text, Assessessel.id)
        ElseIf slot > 0 Then
            CallByName(Assesses.PaiddetTableAdapter, "Updatepaid" & slot, CallType.Method, Val(TextBox5.Text), dt, TextBox8.Text, Assessessel.id)
        End If
        Assesses.PaiddetTableAdapter.FillById(Assesses.Paymentds.paiddet, Assessessel.id)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        Assesses.TextBox37.Text = TextBox5.Text
        Assesses.TextBox38.Text = IIf(Val(TextBox6.Text) <> 0, TextBox6.Text, TextBox7.Text)
        title.Enabled = True
        Me.Close()
        title.Button8.Focus()
        title.Button8_Click(sender, e)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ClearRow("part6", "fromdat", title.TextBox26.Text, boxes, "Do you really wish to clear Payment details ?", True)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub part6_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        title.Enabled = True
    End Sub

    Private Sub part6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        EntryKeys(Me, e, AddressOf cal, Sub() Button1_Click(sender, e), Sub() Button3_Click(sender, e))
    End Sub
End Class
