''' <summary>
''' FORM 212 (FlagForm 51): the monthly return of a dealer in the motor spirits of Schedule III,
''' one row of ret212 a period (fdate, the period start chosen on title). TextBox1 to TextBox15
''' hold the quantities of item 1 (a) to (e) for aviation motor spirit, high speed diesel oil and
''' other motor spirit, TextBox16 to TextBox18 their totals, TextBox19 to TextBox29 the
''' calculation of the balance liable to tax and its payment. Enter moves on, F10 saves, F4 closes.
''' </summary>
Partial Public Class ret212
    Inherits System.Windows.Forms.Form

    Dim cl As New Class1
    Public ReadOnly cols() As String = {"avimot1a", "hispd1a", "othermot1a", "avimot1b", "hispd1b", "othermot1b", "avimot1c", "hispd1c", "othermot1c", _
        "avimot1d", "hispd1d", "othermot1d", "avimot1e", "hispd1e", "othermot1e", "avimottot1", "hispdtot1", "othermottot1", _
        "totsale", "dedqnty", "total", "blnc", "tottx", "tottxpay", "amttax", "totaltax", "amttaxpaid", "chalno", "chaldate"}

    Public Function boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, _
            TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, TextBox25, TextBox26, _
            TextBox27, TextBox28, TextBox29}
    End Function

    Private Sub ret212_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        GroupBox1.Text = "1. QUANTITY OF MOTOR SPIRIT (litres)"
        GroupBox2.Text = "2. CALCULATION OF BALANCE LIABLE TO TAX"
        Label1.Text = "Aviation motor spirit"
        Label2.Text = "High speed diesel oil"
        Label3.Text = "Other motor spirit"
        Label4.Text = "(a) In stock at the beginning"
        Label5.Text = "(b) Imported"
        Label6.Text = "(c) Purchased"
        Label7.Text = "(d) Manufactured"
        Label8.Text = "(e) Gained"
        Label9.Text = "Total"
        ShowValues(ReadRow("ret212", "fdate", title.TextBox26.Text), cols, boxes)
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>
    ''' The totals of item 1 for each motor spirit; total deductions (ii) = the quantity lost;
    ''' balance (iii) = total sales - deductions, which is the total on which tax is payable (iv).
    ''' </summary>
    Public Sub cal()
        Dim b() As TextBox = boxes()
        For k As Integer = 0 To 2
            b(15 + k).Text = cl.valconv(Val(b(k).Text) + Val(b(3 + k).Text) + Val(b(6 + k).Text) + Val(b(9 + k).Text) + Val(b(12 + k).Text))
        Next
        TextBox21.Text = cl.valconv(Val(TextBox20.Text))
        TextBox22.Text = cl.valconv(Val(TextBox19.Text) - Val(TextBox21.Text))
        TextBox23.Text = TextBox22.Text
    End Sub

    Public Sub save()
        cal()
        Dim values As Hashtable = BoxValues(cols, boxes)
        values("Assessesid") = Assessessel.id
        values("ret212id") = title.mon
        values("fdate") = title.TextBox26.Text
        values("tdate") = title.TextBox27.Text
        WriteRow("ret212", "fdate", title.TextBox26.Text, values)
    End Sub

    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown, TextBox2.KeyDown, _
        TextBox3.KeyDown, TextBox4.KeyDown, TextBox5.KeyDown, TextBox6.KeyDown, TextBox7.KeyDown, TextBox8.KeyDown, TextBox9.KeyDown, TextBox10.KeyDown, _
        TextBox11.KeyDown, TextBox12.KeyDown, TextBox13.KeyDown, TextBox14.KeyDown, TextBox15.KeyDown, TextBox16.KeyDown, TextBox17.KeyDown, TextBox18.KeyDown, _
        TextBox19.KeyDown, TextBox20.KeyDown, TextBox21.KeyDown, TextBox22.KeyDown, TextBox23.KeyDown, TextBox24.KeyDown, TextBox25.KeyDown, TextBox26.KeyDown, _
        TextBox27.KeyDown, TextBox28.KeyDown, TextBox29.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter, Keys.Down
                cal()
                Me.SelectNextControl(sender, True, True, True, True)
            Case Keys.Up
                cal()
                Me.SelectNextControl(sender, False, True, True, True)
            Case Keys.F10
                save()
                Me.Close()
            Case Keys.F4
                Me.Close()
        End Select
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus, TextBox2.LostFocus, _
        TextBox3.LostFocus, TextBox4.LostFocus, TextBox5.LostFocus, TextBox6.LostFocus, TextBox7.LostFocus, TextBox8.LostFocus, TextBox9.LostFocus, TextBox10.LostFocus, _
        TextBox11.LostFocus, TextBox12.LostFocus, TextBox13.LostFocus, TextBox14.LostFocus, TextBox15.LostFocus, TextBox16.LostFocus, TextBox17.LostFocus, TextBox18.LostFocus, _
        TextBox19.LostFocus, TextBox20.LostFocus, TextBox21.LostFocus, TextBox22.LostFocus, TextBox23.LostFocus, TextBox24.LostFocus, TextBox25.LostFocus, TextBox26.LostFocus, _
        TextBox27.LostFocus, TextBox28.LostFocus, TextBox29.LostFocus
        cal()
    End Sub

    Private Sub ret212_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        title.Enabled = True
        title.backclick()
    End Sub
End Class
