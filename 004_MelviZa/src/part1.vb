''' <summary>
''' FORM 201 PART I: the turnover of sales and purchases of the period chosen on title
''' (TextBox26 .. TextBox27), one row of part1 a period. The adjustment (02) comes from the
''' Annexure I/II screen (anx) and the reduction of 04.5 from Annexure III (anx3).
''' </summary>
Public Class part1
    Dim cl As New Class1
    ' The columns of the boxes TextBox1 .. TextBox26, sales and purchases of each line, as the print
    ' engine and SMelviZa's transfer read and write them: s2 5(1), s3 5(2), s4/s5 branch transfers,
    ' s6 no tax credit, s7 Annexure III, s8 labour, s9 their total, s10 the net taxable turnover.
    ' Lines 03 and 04.3 are sums, kept in no column ("").
    Public ReadOnly cols() As String = {"s1", "p1", "s11", "p11", "", "", "s2", "p2", "s3", "p3", "", "", "s4", "p4", "s5", "p5", _
        "s6", "p6", "s7", "p7", "s8", "p8", "s9", "p9", "s10", "p10"}

    Public Function boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13, _
            TextBox14, TextBox15, TextBox16, TextBox17, TextBox18, TextBox19, TextBox20, TextBox21, TextBox22, TextBox23, TextBox24, TextBox25, TextBox26}
    End Function

    Private Sub part1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        title.flagshow = 1
        If ShowRow("part1", "fromdat", title.TextBox26.Text, cols, boxes, TextBox27, "p1id") Is Nothing Then
            ' A new period takes its adjustment and its Annexure III reduction from the annexures.
            annex()
        End If
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>Reads 02 (net of Annexure I and II) and 04.5 (Annexure III total) for this period.</summary>
    Public Sub annex()
        Dim anx As DataRow = ReadRow("anx", "fromdat", title.TextBox26.Text)
        If anx IsNot Nothing Then
            TextBox3.Text = Val(anx("i7").ToString) - Val(anx("d7").ToString)
            TextBox4.Text = Val(anx("i11").ToString) - Val(anx("d11").ToString)
        End If
        Dim anx3 As DataRow = ReadRow("anx3", "fromdat", title.TextBox26.Text)
        If anx3 IsNot Nothing Then
            TextBox19.Text = Val(anx3("s5").ToString)
            TextBox20.Text = Val(anx3("p5").ToString)
        End If
    End Sub

    ''' <summary>
    ''' 03 = 01 + 02; 04.3 = (a) + (b); the total of 04 = 04.1 + 04.2 + 04.3 + 04.4 + 04.5 + 04.6;
    ''' 05 = 03 - 04. For sales and purchases alike (box i for sales, box i + 1 for purchases).
    ''' </summary>
    Public Sub cal()
        Dim b() As TextBox = boxes()
        For i As Integer = 0 To 1
            b(4 + i).Text = cl.valconv(Val(b(0 + i).Text) + Val(b(2 + i).Text))
            b(10 + i).Text = cl.valconv(Val(b(12 + i).Text) + Val(b(14 + i).Text))
            b(22 + i).Text = cl.valconv(Val(b(6 + i).Text) + Val(b(8 + i).Text) + Val(b(10 + i).Text) + Val(b(16 + i).Text) + Val(b(18 + i).Text) + Val(b(20 + i).Text))
            b(24 + i).Text = cl.valconv(Val(b(4 + i).Text) - Val(b(22 + i).Text))
        Next
    End Sub

    ''' <summary>Stores this period's row (replacing a saved one) and its turnover in paiddet.</summary>
    Public Sub save()
        cal()
        Dim values As Hashtable = BoxValues(cols, boxes)
        ' The e-return reads 5(2) from s42 and the net taxable turnover from s12 (part II too).
        values("s42") = TextBox9.Text : values("p42") = TextBox10.Text
        values("s12") = TextBox25.Text : values("p12") = TextBox26.Text
        values("assessesid") = Assessessel.id
        values("p1id") = TextBox27.Text
        values("fromdat") = title.TextBox26.Text
        values("todat") = title.TextBox27.Text
        WriteRow("part1", "fromdat", title.TextBox26.Text, values)
        insertinret()
    End Sub

    ''' <summary>The period's purchases and sales turnover into the dealer's paiddet row.</summary>
    Sub insertinret()
        On Error Resume Next
        Dim slot As Integer = PaidSlot(title.mon)
        If slot = 13 Then
            Assesses.PaiddetTableAdapter.UpdateNewPurch13(Val(TextBox2.Text), Val(TextBox1.Text), Nothing, Nothing, Assessessel.id)
        ElseIf slot > 0 Then
            CallByName(Assesses.PaiddetTableAdapter, "UpdatePurch" & slot, CallType.Method, Val(TextBox2.Text), Val(TextBox1.Text), Assessessel.id)
        End If
        Assesses.PaiddetTableAdapter.FillById(Assesses.Paymentds.paiddet, Assessessel.id)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        Assesses.TextBox27.Text = TextBox25.Text
        Assesses.TextBox28.Text = TextBox26.Text
        ' As the other sections do, saving goes on to the next section.
        title.Enabled = True
        Me.Close()
        title.Button2.Focus()
        title.Button2_Click(sender, e)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ClearRow("part1", "fromdat", title.TextBox26.Text, boxes, "Do you really wish to clear Turnover details ?", True)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Enabled = False
        annexure.Show()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Enabled = False
        annexure3.Show()
    End Sub

    Private Sub part1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        title.Enabled = True
    End Sub

    Private Sub part1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        EntryKeys(Me, e, AddressOf cal, Sub() Button1_Click(sender, e), Sub() Button3_Click(sender, e))
    End Sub
End Class
