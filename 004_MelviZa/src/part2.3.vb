' Fills one form with the 24 amount columns, three custom rates and two flags from a single row of
' ds.Tables(0), or adds up the amounts of every row reached through bi. Afterwards it recomputes
' tax, gross and total figures in the text boxes. rstotext and rsto205text both write the boxes,
' and total reads them back with Val, so the boxes are the only state the three methods share.
' RadioButton1 and RadioButton2 choose the direction of the calculation: base to gross, or gross
' to base. CheckBox1 decides whether tax amounts are recalculated from their rates or kept as
' entered.
Imports Microsoft.Office.Interop

Partial Public Class part2
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Every amount computed in total passes through cl.valconv before it is shown.
    ''' </summary>
    Dim cl As New Class1

    ''' <summary>
    ''' TextBox1 to TextBox24 hold row columns 4 to 27 in order, and TextBox25 to TextBox27 hold the
    ''' rates rateother, ratecst1 and ratecst2.
    ''' </summary>
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox

    Sub rstotext()
        ' A failing assignment is skipped, for example a DBNull that cannot convert to text or a
        ' missing column. The box then keeps its previous text, and the remaining fields are still
        ' loaded.
        On Error Resume Next
        TextBox28.Text = ds.Tables(0).Rows(find).Item(1)
        TextBox1.Text = ds.Tables(0).Rows(find).Item(4)
        TextBox2.Text = ds.Tables(0).Rows(find).Item(5)
        TextBox3.Text = ds.Tables(0).Rows(find).Item(6)
        TextBox4.Text = ds.Tables(0).Rows(find).Item(7)
        TextBox5.Text = ds.Tables(0).Rows(find).Item(8)
        TextBox6.Text = ds.Tables(0).Rows(find).Item(9)
        TextBox7.Text = ds.Tables(0).Rows(find).Item(10)
        TextBox8.Text = ds.Tables(0).Rows(find).Item(11)
        TextBox9.Text = ds.Tables(0).Rows(find).Item(12)
        TextBox10.Text = ds.Tables(0).Rows(find).Item(13)
        TextBox11.Text = ds.Tables(0).Rows(find).Item(14)
        TextBox12.Text = ds.Tables(0).Rows(find).Item(15)
        TextBox13.Text = ds.Tables(0).Rows(find).Item(16)
        TextBox14.Text = ds.Tables(0).Rows(find).Item(17)
        TextBox15.Text = ds.Tables(0).Rows(find).Item(18)
        TextBox16.Text = ds.Tables(0).Rows(find).Item(19)
        TextBox17.Text = ds.Tables(0).Rows(find).Item(20)
        TextBox18.Text = ds.Tables(0).Rows(find).Item(21)
        TextBox19.Text = ds.Tables(0).Rows(find).Item(22)
        TextBox20.Text = ds.Tables(0).Rows(find).Item(23)
        TextBox21.Text = ds.Tables(0).Rows(find).Item(24)
        TextBox22.Text = ds.Tables(0).Rows(find).Item(25)
        TextBox23.Text = ds.Tables(0).Rows(find).Item(26)
        TextBox24.Text = ds.Tables(0).Rows(find).Item(27)
        TextBox25.Text = ds.Tables(0).Rows(find).Item("rateother")
        ' A zero rate is blanked so that total treats the rate as absent and leaves the matching
        ' tax box as stored.
        If TextBox25.Text = "0" Then : TextBox25.Text = "" : End If
        TextBox26.Text = ds.Tables(0).Rows(find).Item("ratecst1")
        If TextBox26.Text = "0" Then : TextBox26.Text = "" : End If
        TextBox27.Text = ds.Tables(0).Rows(find).Item("ratecst2")
        If TextBox27.Text = "0" Then : TextBox27.Text = "" : End If
        ' RadioButton1 is the default, and only an optn value of "1" selects RadioButton2. A null
        ' optn keeps the default.
        RadioButton1.Checked = True
        If Not IsDBNull(ds.Tables(0).Rows(find).Item("optn")) Then
            If ds.Tables(0).Rows(find).Item("optn") = "1" Then : RadioButton2.Checked = True : End If
        End If
        If Not IsDBNull(ds.Tables(0).Rows(find).Item("EditMode")) Then
            If ds.Tables(0).Rows(find).Item("EditMode") = "0" Then : CheckBox1.Checked = False : Else : CheckBox1.Checked = True : End If
        Else
            ' Only an EditMode of exactly "0" unchecks CheckBox1. Any other value, or null, lets
            ' total recalculate the taxes from their rates.
            CheckBox1.Checked = True 'it is edited if it is null
        End If
    End Sub

    ''' <summary>
    ''' Adds columns 4 to 27 of every row except the year-end row into the boxes, then unchecks
    ''' CheckBox1 and calls AnlEnt.
    ''' </summary>
    Sub rsto205text()
        On Error Resume Next
        Dim flag As Boolean = False
        bi.MoveFirst()
        ' The counter is the field Me.i, so its value is overwritten. Rows are read at
        ' bi.Position, not at i, and each pass advances bi once.
        For Me.i = 0 To bi.Count - 1
            ' This is a plain string comparison. With StartFrm.yr = 2023, rows whose fromdat is
            ' "31/03/2024" are skipped. A date stored in any other text form is not matched and is
            ' summed.
            If ds.Tables(0).Rows(bi.Position).Item("fromdat") <> "31/03/" + CStr(StartFrm.yr + 1) Then

                ' find is left at the position of the last summed row.
                find = bi.Position

                ' Each box is added to, not replaced. Val("") is 0, so an empty box starts the sum
                ' at zero, but any text already in the box is carried into the sum.
                TextBox1.Text = Val(TextBox1.Text) + ds.Tables(0).Rows(find).Item(4)
                TextBox2.Text = Val(TextBox2.Text) + ds.Tables(0).Rows(find).Item(5)
                TextBox3.Text = Val(TextBox3.Text) + ds.Tables(0).Rows(find).Item(6)
                TextBox4.Text = Val(TextBox4.Text) + ds.Tables(0).Rows(find).Item(7)
                TextBox5.Text = Val(TextBox5.Text) + ds.Tables(0).Rows(find).Item(8)
                TextBox6.Text = Val(TextBox6.Text) + ds.Tables(0).Rows(find).Item(9)
                TextBox7.Text = Val(TextBox7.Text) + ds.Tables(0).Rows(find).Item(10)
                TextBox8.Text = Val(TextBox8.Text) + ds.Tables(0).Rows(find).Item(11)
                TextBox9.Text = Val(TextBox9.Text) + ds.Tables(0).Rows(find).Item(12)
                TextBox10.Text = Val(TextBox10.Text) + ds.Tables(0).Rows(find).Item(13)
                TextBox11.Text = Val(TextBox11.Text) + ds.Tables(0).Rows(find).Item(14)
                TextBox12.Text = Val(TextBox12.Text) + ds.Tables(0).Rows(find).Item(15)
                TextBox13.Text = Val(TextBox13.Text) + ds.Tables(0).Rows(find).Item(16)
                TextBox14.Text = Val(TextBox14.Text) + ds.Tables(0).Rows(find).Item(17)
                TextBox15.Text = Val(TextBox15.Text) + ds.Tables(0).Rows(find).Item(18)
                TextBox16.Text = Val(TextBox16.Text) + ds.Tables(0).Rows(find).Item(19)
                TextBox17.Text = Val(TextBox17.Text) + ds.Tables(0).Rows(find).Item(20)
                TextBox18.Text = Val(TextBox18.Text) + ds.Tables(0).Rows(find).Item(21)
                TextBox19.Text = Val(TextBox19.Text) + ds.Tables(0).Rows(find).Item(22)
                TextBox20.Text = Val(TextBox20.Text) + ds.Tables(0).Rows(find).Item(23)
                TextBox21.Text = Val(TextBox21.Text) + ds.Tables(0).Rows(find).Item(24)
                TextBox22.Text = Val(TextBox22.Text) + ds.Tables(0).Rows(find).Item(25)
                TextBox23.Text = Val(TextBox23.Text) + ds.Tables(0).Rows(find).Item(26)
                TextBox24.Text = Val(TextBox24.Text) + ds.Tables(0).Rows(find).Item(27)
                ' Any summed row with optn "1" switches to RadioButton2. Nothing here switches
                ' back to RadioButton1.
                If Not IsDBNull(ds.Tables(0).Rows(find).Item("optn")) Then
                    If ds.Tables(0).Rows(find).Item("optn") = "1" Then : RadioButton2.Checked = True : End If
                End If

            End If
            bi.MoveNext()
        Next
        ' With CheckBox1 unchecked, a later total keeps the summed tax amounts and only reconciles
        ' bases, grosses and totals.
        CheckBox1.Checked = False
        AnlEnt()

    End Sub

    ''' <summary>
    ''' Recalculates in three stages. First, if CheckBox1 is checked, it derives each tax from its
    ''' rate. Next, it reconciles base and gross for every rate row. Last, it builds the column
    ''' totals, the grand totals and TextBox30.
    ''' </summary>
    Private Sub total()
        On Error Resume Next
        ' When CheckBox1 is unchecked, the tax boxes keep their values and work continues at the
        ' reconciliation below.
        If CheckBox1.Checked = True Then
            If RadioButton1.Checked = True Then
                ' Forward direction at fixed rates of 1, 4 and 12.5 percent. For example, a base
                ' of 200 gives a tax of 2 and a gross of 202.
                TextBox2.Text = cl.valconv(CStr(Val(TextBox1.Text) * 1 / 100))
                TextBox3.Text = cl.valconv(CStr(Val(TextBox1.Text) + Val(TextBox2.Text)))
                TextBox5.Text = cl.valconv(CStr(Val(TextBox4.Text) * 4 / 100))
                TextBox6.Text = cl.valconv(CStr(Val(TextBox4.Text) + Val(TextBox5.Text)))
                TextBox8.Text = cl.valconv(CStr(Val(TextBox7.Text) * 12.5 / 100))
                TextBox9.Text = cl.valconv(CStr(Val(TextBox7.Text) + Val(TextBox8.Text)))
                ' The three remaining groups use the rates typed in TextBox25, TextBox26 and
                ' TextBox27. A blank rate leaves that tax box unchanged, but its gross is still
                ' rebuilt from base plus tax.
                If TextBox25.Text <> "" Then : TextBox11.Text = cl.valconv(CStr(Val(TextBox10.Text) * (Val(TextBox25.Text)) / 100)) : End If
                TextBox12.Text = cl.valconv(CStr(Val(TextBox10.Text) + Val(TextBox11.Text)))
                If TextBox26.Text <> "" Then : TextBox17.Text = cl.valconv(CStr(Val(TextBox16.Text) * (Val(TextBox26.Text)) / 100)) : End If
                TextBox18.Text = cl.valconv(CStr(Val(TextBox16.Text) + Val(TextBox17.Text)))
                If TextBox27.Text <> "" Then : TextBox20.Text = cl.valconv(CStr(Val(TextBox19.Text) * (Val(TextBox27.Text)) / 100)) : End If
                TextBox21.Text = cl.valconv(CStr(Val(TextBox19.Text) + Val(TextBox20.Text)))
            End If
            If RadioButton2.Checked = True Then
                ' Reverse direction: tax = gross − gross × 100 / (100 + rate). For example, a
                ' gross of 101 at 1 percent gives 101 − 100 = 1 tax and 100 base. A gross of 112.5
                ' at 12.5 percent gives 12.5 tax and 100 base.
                TextBox2.Text = Val(TextBox3.Text) - (Val(TextBox3.Text) * 100 / (100 + 1))
                ' The tax goes through valconv before the base is derived, so the shown base plus
                ' the shown tax equals the gross.
                TextBox2.Text = cl.valconv(TextBox2.Text)
                TextBox1.Text = Val(TextBox3.Text) - Val(TextBox2.Text)
                TextBox5.Text = Val(TextBox6.Text) - (Val(TextBox6.Text) * 100 / (100 + 4))
                TextBox5.Text = cl.valconv(TextBox5.Text)
                TextBox4.Text = Val(TextBox6.Text) - Val(TextBox5.Text)
                TextBox8.Text = Val(TextBox9.Text) - (Val(TextBox9.Text) * 100 / (100 + 12.5))
                TextBox8.Text = cl.valconv(TextBox8.Text)
                TextBox7.Text = Val(TextBox9.Text) - Val(TextBox8.Text)
                ' A blank rate skips the whole group, so its base, tax and gross stay as they are.
                If TextBox25.Text <> "" Then
                    TextBox11.Text = Val(TextBox12.Text) - (Val(TextBox12.Text) * 100 / (100 + Val(TextBox25.Text)))
                    TextBox11.Text = cl.valconv(TextBox11.Text)
                    TextBox10.Text = Val(TextBox12.Text) - Val(TextBox11.Text)
                End If
                If TextBox26.Text <> "" Then
                    TextBox17.Text = Val(TextBox18.Text) - (Val(TextBox18.Text) * 100 / (100 + Val(TextBox26.Text)))
                    TextBox17.Text = cl.valconv(TextBox17.Text)
                    TextBox16.Text = Val(TextBox18.Text) - Val(TextBox17.Text)
                End If
                If TextBox27.Text <> "" Then
                    TextBox20.Text = Val(TextBox21.Text) - (Val(TextBox21.Text) * 100 / (100 + Val(TextBox27.Text)))
                    TextBox20.Text = cl.valconv(TextBox20.Text)
                    TextBox19.Text = Val(TextBox21.Text) - Val(TextBox20.Text)
                End If
            End If
        End If
        ' This runs whether or not CheckBox1 is checked, so the stored or entered taxes are always
        ' made consistent. Gross is rebuilt as base + tax.
        If RadioButton1.Checked = True Then
            TextBox3.Text = cl.valconv(CStr(Val(TextBox1.Text) + Val(TextBox2.Text)))
            TextBox6.Text = cl.valconv(CStr(Val(TextBox4.Text) + Val(TextBox5.Text)))
            TextBox9.Text = cl.valconv(CStr(Val(TextBox7.Text) + Val(TextBox8.Text)))
            TextBox12.Text = cl.valconv(CStr(Val(TextBox10.Text) + Val(TextBox11.Text)))
            TextBox18.Text = cl.valconv(CStr(Val(TextBox16.Text) + Val(TextBox17.Text)))
            TextBox21.Text = cl.valconv(CStr(Val(TextBox19.Text) + Val(TextBox20.Text)))
        End If
        ' In the reverse direction the gross is kept and the base is rebuilt as gross − tax. This
        ' conversion does not go through valconv.
        If RadioButton2.Checked = True Then
            TextBox1.Text = Val(TextBox3.Text) - Val(TextBox2.Text)
            TextBox4.Text = Val(TextBox6.Text) - Val(TextBox5.Text)
            TextBox7.Text = Val(TextBox9.Text) - Val(TextBox8.Text)
            TextBox10.Text = Val(TextBox12.Text) - Val(TextBox11.Text)
            TextBox16.Text = Val(TextBox18.Text) - Val(TextBox17.Text)
            TextBox19.Text = Val(TextBox21.Text) - Val(TextBox20.Text)
        End If
        ' TextBox13, TextBox14 and TextBox15 total the base, tax and gross of the first four
        ' groups, in the boxes 1/4/7/10, 2/5/8/11 and 3/6/9/12.
        TextBox13.Text = cl.valconv(CStr(Val(TextBox1.Text) + Val(TextBox4.Text) + Val(TextBox7.Text) + Val(TextBox10.Text)))
        TextBox14.Text = cl.valconv(CStr(Val(TextBox2.Text) + Val(TextBox5.Text) + Val(TextBox8.Text) + Val(TextBox11.Text)))
        TextBox15.Text = cl.valconv(CStr(Val(TextBox3.Text) + Val(TextBox6.Text) + Val(TextBox9.Text) + Val(TextBox12.Text)))
        ' The grand totals add the TextBox16 and TextBox19 groups to those subtotals. This must
        ' follow the lines above, because it reads TextBox13 to TextBox15.
        TextBox22.Text = cl.valconv(CStr(Val(TextBox13.Text) + Val(TextBox16.Text) + Val(TextBox19.Text)))
        TextBox23.Text = cl.valconv(CStr(Val(TextBox14.Text) + Val(TextBox17.Text) + Val(TextBox20.Text)))
        TextBox24.Text = cl.valconv(CStr(Val(TextBox15.Text) + Val(TextBox18.Text) + Val(TextBox21.Text)))
        ' TextBox30 is TextBox29 minus the base subtotal in the forward direction, or minus the
        ' gross subtotal in the reverse direction. For example, 1000 minus a base subtotal of 900
        ' gives 100.
        If RadioButton1.Checked = True Then
            TextBox30.Text = cl.valconv(CStr(Val(TextBox29.Text) - Val(TextBox13.Text)))
        Else
            TextBox30.Text = cl.valconv(CStr(Val(TextBox29.Text) - Val(TextBox15.Text)))
        End If
    End Sub

End Class
