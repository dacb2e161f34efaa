''' <summary>
''' FORM 201 general information of the period chosen on title (invoices issued, top three
''' commodities, revision, place and date of the declaration), one row of general1 a period.
''' </summary>
Public Class general
    ' The columns of TextBox1 .. TextBox13.
    Public ReadOnly cols() As String = {"taxfno", "taxtno", "retfno", "rettno", "no1", "no2", "no3", "datereturn", "acknledgeno", "place", "date", _
        "totturnover", "monthn"}

    ''' <summary>
    ''' These boxes are aligned index for index with cols, which ShowRow, BoxValues and ClearRow
    ''' use.
    ''' </summary>
    Public Function boxes() As TextBox()
        Return New TextBox() {TextBox1, TextBox2, TextBox3, TextBox4, TextBox5, TextBox6, TextBox7, TextBox8, TextBox9, TextBox10, TextBox11, TextBox12, TextBox13}
    End Function

    Private Sub general_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        title.flagshow = 11
        ' With no saved row for the period, the month comes from title.TextBox3 and the
        ' declaration date defaults to today, with day and month padded to two digits.
        If ShowRow("general1", "fromdat", title.TextBox26.Text, cols, boxes, TextBox14, "gid") Is Nothing Then
            TextBox13.Text = title.TextBox3.Text
            TextBox11.Text = Format(Today, "dd/MM/yyyy")
        End If
        ' Every box is left-aligned, whatever alignment the designer gave it.
        For Each box As TextBox In boxes()
            box.TextAlign = HorizontalAlignment.Left
        Next
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    Public Sub save()
        ' assessesid, gid and the period bounds are not in cols, so they are added to the
        ' collected values.
        Dim values As Hashtable = BoxValues(cols, boxes)
        values("assessesid") = Assessessel.id
        values("gid") = TextBox14.Text
        values("fromdat") = title.TextBox26.Text
        values("todat") = title.TextBox27.Text
        ' Keyed by the period start, as ShowRow and ClearRow look it up.
        WriteRow("general1", "fromdat", title.TextBox26.Text, values)
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ClearRow("general1", "fromdat", title.TextBox26.Text, boxes, "Do you really wish to clear the General details ?", False)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub general_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Gives control back to title.
        title.Enabled = True
    End Sub

    Private Sub general_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Nothing is passed as the recalculation because this screen has no computed fields.
        EntryKeys(Me, e, Nothing, Sub() Button1_Click(sender, e), Sub() Button3_Click(sender, e))
    End Sub
End Class
