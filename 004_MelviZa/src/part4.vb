''' <summary>
''' FORM 201 PART IV: the tax credit of the period chosen on title, one row of part4 a period.
''' Its net tax credit (16, c8) is what Part V takes as item 18.3.
''' </summary>
Public Class part4
    ''' <summary>
    ''' Created per form and used only to format computed amounts through valconv before they are
    ''' shown.
    ''' </summary>
    Dim cl As New Class1
    ' The columns of TextBox1 .. TextBox10.
    Public ReadOnly cols() As String = {"c1", "stkcrdt", "c2", "c3", "c4", "c5", "c6", "c7", "c8", "AdjAmt"}

    ''' <summary>
    ''' The order must match cols index by index, because BoxValues and ShowRow pair each column
    ''' with the box at the same position; adding a column means adding its box at that same index.
    ''' </summary>
    Public Function boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10}
    End Function

    Private Sub part4_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        title.flagshow = 8
        ' The defaults below are loaded only when ShowRow gives back Nothing for the period's
        ' start date. A period that was already saved keeps its own 12 and its own adjustment.
        If ShowRow("part4", "fromdat", title.TextBox26.Text, cols, boxes, TextBox11, "p1id") Is Nothing Then
            ' A new period takes 12 from Part III's total and the adjustment from Annexure II.
            Dim p3 As DataRow = ReadRow("part3", "fromdat", title.TextBox26.Text)
            ' If Part III has no row for this period, 12 is left as the form holds it, and cal
            ' still runs over it.
            If p3 IsNot Nothing Then TextBox3.Text = Val(p3("gtotal").ToString)
            Dim anx As DataRow = ReadRow("anx", "fromdat", title.TextBox26.Text)
            If anx IsNot Nothing Then TextBox10.Text = Val(anx("PTx").ToString)
        End If
        ' cal runs on both paths, so 13, 15 and 16 match whatever inputs were loaded or pulled in.
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>13 = 11 (with the opening stock credit) + 12; 15 = 14.1 + 14.2 + 14.3; 16 = 13 - 15.</summary>
    Public Sub cal()
        ' Example: 11 = 500, stock credit 100 and 12 = 1400 give 13 = 2000; with 14.1 to 14.3 =
        ' 300, 200 and 0, 15 = 500 and 16 = 1500.
        TextBox4.Text = cl.valconv(Val(TextBox1.Text) + Val(TextBox2.Text) + Val(TextBox3.Text))
        TextBox8.Text = cl.valconv(Val(TextBox5.Text) + Val(TextBox6.Text) + Val(TextBox7.Text))
        ' This reads the two boxes written just above, so it must come after them. The result is
        ' not clamped and goes negative when 15 exceeds 13.
        TextBox9.Text = cl.valconv(Val(TextBox4.Text) - Val(TextBox8.Text))
    End Sub

    Public Sub save()
        ' Recomputing here means the saved totals always match the entered inputs, even if no key
        ' triggered cal.
        cal()
        Dim values As Hashtable = BoxValues(cols, boxes)
        values("assessesid") = Assessessel.id
        values("p1id") = TextBox11.Text
        values("fromdat") = title.TextBox26.Text
        values("todat") = title.TextBox27.Text
        ' The three computed totals are stored a second time under these column names, next to c3,
        ' c7 and c8 from the boxes.
        values("GrsAmt") = TextBox4.Text
        values("TotRed") = TextBox8.Text
        values("NetCrdt") = TextBox9.Text
        WriteRow("part4", "fromdat", title.TextBox26.Text, values)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        title.Enabled = True
        Me.Close()
        title.Button5.Focus()
        ' The form closes and title is re-enabled first, then title's Button5 handler runs as if
        ' it had been clicked.
        title.Button5_Click(sender, e)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ClearRow("part4", "fromdat", title.TextBox26.Text, boxes, "Do you really wish to clear Tax Credit details ?", True)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub part4_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Re-enabling title here covers every way the form can close, including Button3 and the
        ' window's close box.
        title.Enabled = True
    End Sub

    Private Sub part4_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        EntryKeys(Me, e, AddressOf cal, Sub() Button1_Click(sender, e), Sub() Button3_Click(sender, e))
    End Sub
End Class
