' Shows and edits import options for one of three file layouts chosen by FileFlg. rstotext copies
' fixed-position rows of the first table of ImpOptDs into the check boxes and text boxes. The
' source column for each text box depends on FileFlg: start and length columns for mode 1, column
' numbers for mode 2, and column names for mode 3. SelFile shows or hides labels, Panel3 and the
' length boxes for the same mode and appends a format suffix to Label1. FileFlg must be set before
' either routine runs, and Button2 hands control to ImpSales.
Partial Public Class ImpFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Layout mode read by rstotext and SelFile; only 1, 2 and 3 are handled, and any other value
    ''' leaves the mode-specific controls untouched.
    ''' </summary>
    Public FileFlg As Integer
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents CheckBox8 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox7 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox6 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox5 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox4 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox3 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox

    ''' <summary>
    ''' Row index acts as the option slot: rows 0 to 10 feed CheckBox1 to CheckBox11 and the
    ''' TextBox2 to TextBox23 pairs, row 11 feeds TextBox34 and TextBox35, and row 12 feeds
    ''' CheckBox13 and TextBox24 and TextBox25; a full fill in mode 1 needs at least 15 rows.
    ''' </summary>
    Sub rstotext()
        ' Any failing assignment, such as a missing row, a missing column or a value that will not
        ' convert, is skipped and the next line runs, so that control simply keeps its previous
        ' value.
        On Error Resume Next
        ' A DataTy of exactly 1 checks the box and any other value clears it; for example, DataTy
        ' 0 or 2 leaves CheckBox1 unchecked.
        CheckBox1.Checked = IIf(ImpOptDs.Tables(0).Rows(0).Item("DataTy") = 1, True, False)
        CheckBox2.Checked = IIf(ImpOptDs.Tables(0).Rows(1).Item("DataTy") = 1, True, False)
        CheckBox3.Checked = IIf(ImpOptDs.Tables(0).Rows(2).Item("DataTy") = 1, True, False)
        CheckBox4.Checked = IIf(ImpOptDs.Tables(0).Rows(3).Item("DataTy") = 1, True, False)
        CheckBox5.Checked = IIf(ImpOptDs.Tables(0).Rows(4).Item("DataTy") = 1, True, False)
        CheckBox6.Checked = IIf(ImpOptDs.Tables(0).Rows(5).Item("DataTy") = 1, True, False)
        CheckBox7.Checked = IIf(ImpOptDs.Tables(0).Rows(6).Item("DataTy") = 1, True, False)
        CheckBox8.Checked = IIf(ImpOptDs.Tables(0).Rows(7).Item("DataTy") = 1, True, False)
        CheckBox9.Checked = IIf(ImpOptDs.Tables(0).Rows(8).Item("DataTy") = 1, True, False)
        CheckBox10.Checked = IIf(ImpOptDs.Tables(0).Rows(9).Item("DataTy") = 1, True, False)
        CheckBox11.Checked = IIf(ImpOptDs.Tables(0).Rows(10).Item("DataTy") = 1, True, False)
        ' Row 11 has no check box here and fills TextBox34 and TextBox35 from FromPos and LenFld
        ' in every mode, before the mode switch.
        TextBox34.Text = ImpOptDs.Tables(0).Rows(11).Item("FromPos")
        TextBox35.Text = ImpOptDs.Tables(0).Rows(11).Item("LenFld")
        CheckBox13.Checked = IIf(ImpOptDs.Tables(0).Rows(12).Item("DataTy") = 1, True, False)
        ' In mode 1 each row fills an even-numbered box with FromPos and the next odd box with
        ' LenFld; for example, row 3 sets TextBox8 to its start and TextBox9 to its length, and
        ' row 11 is skipped, so TextBox24 takes row 12.
        Select Case FileFlg
            Case 1
                TextBox2.Text = ImpOptDs.Tables(0).Rows(0).Item("FromPos")
                TextBox3.Text = ImpOptDs.Tables(0).Rows(0).Item("LenFld")
                TextBox4.Text = ImpOptDs.Tables(0).Rows(1).Item("FromPos")
                TextBox5.Text = ImpOptDs.Tables(0).Rows(1).Item("LenFld")
                TextBox6.Text = ImpOptDs.Tables(0).Rows(2).Item("FromPos")
                TextBox7.Text = ImpOptDs.Tables(0).Rows(2).Item("LenFld")
                TextBox8.Text = ImpOptDs.Tables(0).Rows(3).Item("FromPos")
                TextBox9.Text = ImpOptDs.Tables(0).Rows(3).Item("LenFld")
                TextBox10.Text = ImpOptDs.Tables(0).Rows(4).Item("FromPos")
                TextBox11.Text = ImpOptDs.Tables(0).Rows(4).Item("LenFld")
                TextBox12.Text = ImpOptDs.Tables(0).Rows(5).Item("FromPos")
                TextBox13.Text = ImpOptDs.Tables(0).Rows(5).Item("LenFld")
                TextBox14.Text = ImpOptDs.Tables(0).Rows(6).Item("FromPos")
                TextBox15.Text = ImpOptDs.Tables(0).Rows(6).Item("LenFld")
                TextBox16.Text = ImpOptDs.Tables(0).Rows(7).Item("FromPos")
                TextBox17.Text = ImpOptDs.Tables(0).Rows(7).Item("LenFld")
                TextBox18.Text = ImpOptDs.Tables(0).Rows(8).Item("FromPos")
                TextBox19.Text = ImpOptDs.Tables(0).Rows(8).Item("LenFld")
                TextBox20.Text = ImpOptDs.Tables(0).Rows(9).Item("FromPos")
                TextBox21.Text = ImpOptDs.Tables(0).Rows(9).Item("LenFld")
                TextBox22.Text = ImpOptDs.Tables(0).Rows(10).Item("FromPos")
                TextBox23.Text = ImpOptDs.Tables(0).Rows(10).Item("LenFld")
                TextBox24.Text = ImpOptDs.Tables(0).Rows(12).Item("FromPos")
                TextBox25.Text = ImpOptDs.Tables(0).Rows(12).Item("LenFld")
                TextBox26.Text = ImpOptDs.Tables(0).Rows(13).Item("FromPos")
                TextBox27.Text = ImpOptDs.Tables(0).Rows(13).Item("LenFld")
                TextBox28.Text = ImpOptDs.Tables(0).Rows(14).Item("FromPos")
                TextBox29.Text = ImpOptDs.Tables(0).Rows(14).Item("LenFld")
            ' Mode 2 reads only ColNo into the even boxes for rows 0 to 10, while rows 12 to 14
            ' still take FromPos and LenFld as in mode 1.
            Case 2
                TextBox2.Text = ImpOptDs.Tables(0).Rows(0).Item("ColNo")
                TextBox4.Text = ImpOptDs.Tables(0).Rows(1).Item("ColNo")
                TextBox6.Text = ImpOptDs.Tables(0).Rows(2).Item("ColNo")
                TextBox8.Text = ImpOptDs.Tables(0).Rows(3).Item("ColNo")
                TextBox10.Text = ImpOptDs.Tables(0).Rows(4).Item("ColNo")
                TextBox12.Text = ImpOptDs.Tables(0).Rows(5).Item("ColNo")
                TextBox14.Text = ImpOptDs.Tables(0).Rows(6).Item("ColNo")
                TextBox16.Text = ImpOptDs.Tables(0).Rows(7).Item("ColNo")
                TextBox18.Text = ImpOptDs.Tables(0).Rows(8).Item("ColNo")
                TextBox20.Text = ImpOptDs.Tables(0).Rows(9).Item("ColNo")
                TextBox22.Text = ImpOptDs.Tables(0).Rows(10).Item("ColNo")
                TextBox24.Text = ImpOptDs.Tables(0).Rows(12).Item("FromPos")
                TextBox25.Text = ImpOptDs.Tables(0).Rows(12).Item("LenFld")
                TextBox26.Text = ImpOptDs.Tables(0).Rows(13).Item("FromPos")
                TextBox27.Text = ImpOptDs.Tables(0).Rows(13).Item("LenFld")
                TextBox28.Text = ImpOptDs.Tables(0).Rows(14).Item("FromPos")
                TextBox29.Text = ImpOptDs.Tables(0).Rows(14).Item("LenFld")
            ' Mode 3 reads ColName for rows 0 to 10 only, and rows 12 to 14 are not loaded into
            ' TextBox24 to TextBox29.
            Case 3
                TextBox2.Text = ImpOptDs.Tables(0).Rows(0).Item("ColName")
                TextBox4.Text = ImpOptDs.Tables(0).Rows(1).Item("ColName")
                TextBox6.Text = ImpOptDs.Tables(0).Rows(2).Item("ColName")
                TextBox8.Text = ImpOptDs.Tables(0).Rows(3).Item("ColName")
                TextBox10.Text = ImpOptDs.Tables(0).Rows(4).Item("ColName")
                TextBox12.Text = ImpOptDs.Tables(0).Rows(5).Item("ColName")
                TextBox14.Text = ImpOptDs.Tables(0).Rows(6).Item("ColName")
                TextBox16.Text = ImpOptDs.Tables(0).Rows(7).Item("ColName")
                TextBox18.Text = ImpOptDs.Tables(0).Rows(8).Item("ColName")
                TextBox20.Text = ImpOptDs.Tables(0).Rows(9).Item("ColName")
                TextBox22.Text = ImpOptDs.Tables(0).Rows(10).Item("ColName")
        End Select
    End Sub
    ''' <summary>
    ''' Label1 gets its suffix appended rather than replaced, so each extra call adds another copy;
    ''' for example, two calls in mode 2 end the label with " TXT Format TXT Format".
    ''' </summary>
    Private Sub SelFile()
        If FileFlg = 1 Then
            Label6.Visible = True
            Label7.Visible = True
            Label8.Visible = False
            Label9.Visible = False
            Panel3.Visible = True
            Label1.Text = Label1.Text & " SDF Format"
            ' The odd-numbered length boxes are made visible only in mode 1, and the other
            ' branches never hide them, so their visibility in modes 2 and 3 is whatever it was
            ' before.
            TextBox3.Visible = True
            TextBox5.Visible = True
            TextBox7.Visible = True
            TextBox9.Visible = True
            TextBox11.Visible = True
            TextBox13.Visible = True
            TextBox15.Visible = True
            TextBox17.Visible = True
            TextBox19.Visible = True
            TextBox21.Visible = True
            TextBox23.Visible = True
        ElseIf FileFlg = 2 Then
            Label8.Visible = True
            Label6.Visible = False
            Label7.Visible = False
            Label9.Visible = False
            Panel3.Visible = True
            Label1.Text = Label1.Text & " TXT Format"
        ElseIf FileFlg = 3 Then
            Label9.Visible = True
            Label6.Visible = False
            Label7.Visible = False
            Label8.Visible = False
            Panel3.Visible = False
            Panel3.Visible = False
            Label1.Text = Label1.Text & " DBF Format"
            CheckBox13.Visible = False
        End If
    End Sub

    ''' <summary>
    ''' Calls ImpSales directly, without checking FileFlg or the entered values first.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button2.Click
        ImpSales()
    End Sub

End Class
