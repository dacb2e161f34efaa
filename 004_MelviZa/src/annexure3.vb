''' <summary>
''' FORM 201 ANNEXURE III: the sales and purchases of the period under the CST Act, one row of
''' anx3 a period. Its total (8) is the reduction of item 04.5 of Part I.
''' </summary>
Public Class annexure3
    ''' <summary>
    ''' Formats the computed totals of items 7 and 8 in cal through valconv.
    ''' </summary>
    Dim cl As New Class1
    ' TextBox1 .. TextBox16: sales and purchases of items 1-8.
    Public ReadOnly cols() As String = {"s1", "p1", "s2", "p2", "s3", "p3", "intstate", "pintstate", "outstate", "poutstate", "RRsales", "RRpurch", _
        "s4", "p4", "s5", "p5"}

    ''' <summary>
    ''' The order must match cols index for index: even indexes are sales and odd ones purchases, so
    ''' cal can address item 7 as 12 + i and item 8 as 14 + i.
    ''' </summary>
    Public Function boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, _
            TextBox13, TextBox14, TextBox15, TextBox16}
    End Function

    Private Sub annexure3_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failing step is skipped and loading goes on, so a missing row still leaves the form
        ' usable.
        On Error Resume Next
        title.flagshow = 14
        ' Loads the row whose fromdat equals title's period start, putting its p1id into
        ' TextBox17.
        ShowRow("anx3", "fromdat", title.TextBox26.Text, cols, boxes, TextBox17, "p1id")
        ' Recomputes items 7 and 8 from the loaded figures rather than trusting the stored totals.
        cal()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    ''' <summary>7 = 4 + 5 + 6; 8 = 1 + 2 + 3 + 7; for sales and purchases alike.</summary>
    Public Sub cal()
        Dim b() As TextBox = boxes()
        For i As Integer = 0 To 1
            ' For sales (i = 0), intstate 100 + outstate 50 + RRsales 25 gives s4 = 175.
            b(12 + i).Text = cl.valconv(Val(b(6 + i).Text) + Val(b(8 + i).Text) + Val(b(10 + i).Text))
            ' This must run after item 7 is computed because item 8 uses it: s1 10 + s2 20 + s3 30
            ' + s4 175 gives s5 = 235.
            b(14 + i).Text = cl.valconv(Val(b(0 + i).Text) + Val(b(2 + i).Text) + Val(b(4 + i).Text) + Val(b(12 + i).Text))
        Next
    End Sub

    Public Sub save()
        ' Recomputing first makes the stored s4/p4 and s5/p5 match the entered figures.
        cal()
        Dim values As Hashtable = BoxValues(cols, boxes)
        ' p1id and fromdat are not in cols, so they are added by hand.
        values("p1id") = TextBox17.Text
        values("fromdat") = title.TextBox26.Text
        WriteRow("anx3", "fromdat", title.TextBox26.Text, values)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        If part1.Visible Then
            ' The item 8 totals (s5/p5) become part1's 04.5 reduction, the same columns
            ' part1.annex reads, and part1.cal then refreshes its totals.
            part1.TextBox19.Text = TextBox15.Text
            part1.TextBox20.Text = TextBox16.Text
            part1.cal()
        End If
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ClearRow("anx3", "fromdat", title.TextBox26.Text, boxes, "Do you really wish to clear the Annexure ?", False)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub annexure3_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Re-enables whichever form opened this one.
        If part1.Visible Then part1.Enabled = True Else title.Enabled = True
    End Sub

    Private Sub annexure3_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' cal is the recalculation action, Button1 saves and Button3 closes.
        EntryKeys(Me, e, AddressOf cal, Sub() Button1_Click(sender, e), Sub() Button3_Click(sender, e))
    End Sub
End Class
