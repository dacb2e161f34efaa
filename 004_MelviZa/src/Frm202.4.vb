' Builds the totals and detail views of a return form from loaded period rows and keeps them in
' step as the user edits. rsto205text walks the rows reached through bi and adds each numeric
' column into its text box. It leaves found on the last row it used, and getpsarr relies on that
' row to pick the per-rate detail rows from ds2. init_grid loads one detail array into
' DataGridView1 and records the kind in entflag, and Button8 reads the grid back, writes its sums
' into the matching text boxes and reruns calculation. Key handlers move focus, recalculate and
' forward function keys to the button handlers.
Imports System.Data.OleDb
Partial Public Class Frm202
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Adds each row's values onto what the text box already holds, using Val so a blank box counts
    ''' as zero. If TextBox1 is empty and two rows carry tot 100 and 250, it ends as "350". A second
    ''' call without clearing the boxes would add every value again. Rows whose fromdat equals the
    ''' closing string built from StartFrm.yr + 1 are left out of the totals.
    ''' </summary>
    Public Sub rsto205text()
        ' With On Error Resume Next, a failing assignment, such as one caused by a missing column,
        ' is skipped and the loop goes on to the next line.
        On Error Resume Next
        bi.MoveFirst()
        For i = 0 To bi.Count - 1
            ' Rows are read at bi.Position rather than at i, so the sum depends on MoveNext
            ' stepping through the rows in the same order as ds.Tables(0).
            If ds.Tables(0).Rows(bi.Position).Item("fromdat") <> "31/03/" & StartFrm.yr + 1 Then
                ' After the loop, found points at the last row that passed the test, and getpsarr
                ' reads ret202id from that row. If no row passes, found keeps whatever value it
                ' had before.
                found = bi.Position
                TextBox1.Text = Val(TextBox1.Text) + ds.Tables(0).Rows(found).Item("tot")
                TextBox2.Text = Val(TextBox2.Text) + ds.Tables(0).Rows(found).Item("resoldval")
                TextBox3.Text = Val(TextBox3.Text) + ds.Tables(0).Rows(found).Item("resoldtax")
                TextBox4.Text = Val(TextBox4.Text) + ds.Tables(0).Rows(found).Item("manuval")
                TextBox5.Text = Val(TextBox5.Text) + ds.Tables(0).Rows(found).Item("manutax")
                TextBox8.Text = Val(TextBox8.Text) + ds.Tables(0).Rows(found).Item("totval")
                TextBox7.Text = Val(TextBox7.Text) + ds.Tables(0).Rows(found).Item("tottax")
                TextBox42.Text = Val(TextBox42.Text) + ds.Tables(0).Rows(found).Item("exemptsale")
                TextBox14.Text = Val(TextBox14.Text) + ds.Tables(0).Rows(found).Item("purch1")
                TextBox21.Text = Val(TextBox21.Text) + ds.Tables(0).Rows(found).Item("amt1")
                TextBox15.Text = Val(TextBox15.Text) + ds.Tables(0).Rows(found).Item("purch4")
                TextBox20.Text = Val(TextBox20.Text) + ds.Tables(0).Rows(found).Item("amt4")
                TextBox16.Text = Val(TextBox16.Text) + ds.Tables(0).Rows(found).Item("purch12")
                TextBox19.Text = Val(TextBox19.Text) + ds.Tables(0).Rows(found).Item("amt12")
                TextBox17.Text = Val(TextBox17.Text) + ds.Tables(0).Rows(found).Item("purchoth")
                TextBox18.Text = Val(TextBox18.Text) + ds.Tables(0).Rows(found).Item("amtoth")
                TextBox11.Text = Val(TextBox11.Text) + ds.Tables(0).Rows(found).Item("pturn")
                TextBox9.Text = Val(TextBox9.Text) + ds.Tables(0).Rows(found).Item("pexempt")
                TextBox10.Text = Val(TextBox10.Text) + ds.Tables(0).Rows(found).Item("pfromreg")
                TextBox39.Text = Val(TextBox39.Text) + ds.Tables(0).Rows(found).Item("pfromunreg")
                TextBox22.Text = Val(TextBox22.Text) + ds.Tables(0).Rows(found).Item("totpurch")
                TextBox26.Text = Val(TextBox26.Text) + ds.Tables(0).Rows(found).Item("lumpsumt")
                TextBox27.Text = Val(TextBox27.Text) + ds.Tables(0).Rows(found).Item("taxonpurch")
                TextBox31.Text = Val(TextBox31.Text) + ds.Tables(0).Rows(found).Item("interest")
                TextBox30.Text = Val(TextBox30.Text) + ds.Tables(0).Rows(found).Item("penalty")
                TextBox28.Text = Val(TextBox28.Text) + ds.Tables(0).Rows(found).Item("total")
                TextBox41.Text = Val(TextBox41.Text) + ds.Tables(0).Rows(found).Item("chalamt")
                TextBox25.Text = Val(TextBox25.Text) + ds.Tables(0).Rows(found).Item("toretailinvoice")
                ' The permission number is overwritten rather than summed, so the last row that
                ' passed the test decides it.
                TextBox32.Text = ds.Tables(0).Rows(found).Item("permissionno")
                ' Only the row whose fromdat is the opening string for StartFrm.yr supplies the
                ' return form number and the two previous-year values.
                If ds.Tables(0).Rows(found).Item("fromdat") = "01/04/" & StartFrm.yr Then
                    TextBox23.Text = ds.Tables(0).Rows(found).Item("retfrmno")
                    TextBox36.Text = ds.Tables(0).Rows(found).Item("stottoprevyr")
                    TextBox38.Text = ds.Tables(0).Rows(found).Item("ptottoprevyr")
                End If
                ' rettype selects which period row, matched by its fromdat string, supplies
                ' rettono. If that row is absent, TextBox34 keeps its earlier text.
                If Assessessel.rettype = 1 Then
                    If ds.Tables(0).Rows(found).Item("fromdat") = "01/03/" & StartFrm.yr + 1 Then
                        TextBox34.Text = ds.Tables(0).Rows(found).Item("rettono")
                    End If
                Else
                    If ds.Tables(0).Rows(found).Item("fromdat") = "01/01/" & StartFrm.yr + 1 Then
                        TextBox34.Text = ds.Tables(0).Rows(found).Item("rettono")
                    End If
                End If
            End If
            bi.MoveNext()
        Next
        ' These copies run once after the loop, so TextBox12 and TextBox37 show the finished sums
        ' of pturn and tot.
        TextBox12.Text = TextBox11.Text
        TextBox37.Text = TextBox1.Text
    End Sub
    ''' <summary>
    ''' Appends one three-element Double array (val, rate, taxamt) to psarr through ByRef for each
    ''' ds2 row whose enttype equals pflag and whose ret202id equals the one at found. Two matching
    ''' rows give psarr a length of 2. If there is no match, or found is -1, psarr is cut to a
    ''' single all-zero entry, so init_grid always has at least one row to show.
    ''' </summary>
    Function getpsarr(ByRef psarr() As Array, ByVal pflag As Integer)
        On Error Resume Next
        Dim flg As Boolean
        flg = False
        Dim k As Integer = 0
        bi2.MoveFirst()
        If found <> -1 Then
            For i = 0 To bi2.Count - 1
                If ds2.Tables(0).Rows(bi2.Position).Item("enttype") = pflag Then
                    If ds2.Tables(0).Rows(bi2.Position).Item("ret202id") = ds.Tables(0).Rows(found).Item("ret202id") Then
                        flg = True
                        ' ReDim Preserve grows the array by one slot for each match and keeps the
                        ' entries already stored.
                        ReDim Preserve psarr(k)
                        ' The Dim runs on each match, so every slot gets its own array instead of
                        ' sharing one.
                        Dim tmp(2) As Double
                        psarr(k) = tmp
                        psarr(k)(0) = ds2.Tables(0).Rows(bi2.Position).Item("val")
                        psarr(k)(1) = ds2.Tables(0).Rows(bi2.Position).Item("rate")
                        psarr(k)(2) = ds2.Tables(0).Rows(bi2.Position).Item("taxamt")
                        k = k + 1
                    End If
                End If

                bi2.MoveNext()
            Next
        End If
        If Not flg Then
            ReDim Preserve psarr(0)
            Dim tmp(2) As Double
            psarr(0) = tmp
            psarr(0)(0) = 0
            psarr(0)(1) = 0
            psarr(0)(2) = 0
        End If
    End Function
    ''' <summary>
    ''' Saves pflag in entflag so that Button8 knows which totals the edited grid belongs to. It
    ''' then sets the caption and fills one grid row per array entry, with columns 0 to 2 taken from
    ''' elements 0 to 2.
    ''' </summary>
    Private Sub init_grid(ByRef PsArr() As Array, ByVal pflag As Integer)
        On Error Resume Next
        entflag = pflag
        Select Case entflag
            Case 0
                Label44.Text = "% wise Detail - Resold"
            Case 1
                Label44.Text = "% wise Detail - Manufactured & Sold"
            Case 2
                Label44.Text = "% wise Detail - Purchase"
        End Select
        ' The grid is cleared first so rows from an earlier detail kind do not stay below the new
        ' ones.
        DataGridView1.Rows.Clear()
        DataGridView1.Rows.Add(PsArr.Length)
        For i As Integer = 0 To PsArr.Length - 1
            For j As Integer = 0 To 2
                DataGridView1.Item(j, i).Value = PsArr(i)(j)
            Next
        Next
        DataGridView1.Focus()
    End Sub

    ''' <summary>
    ''' When cl.numbercheck returns 0, the key is replaced with Chr(0) and the character is
    ''' discarded. Enter then sends focus straight to TextBox35.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        no = cl.numbercheck(Asc(e.KeyChar))
        If no = 0 Then
            e.KeyChar = Chr(0)
        End If
        If Asc(e.KeyChar) = 13 Then
            TextBox35.Focus()
        End If
    End Sub
    ''' <summary>
    ''' Sets the form's position on every paint, placing its top below the menu strip and title
    ''' panels and its left edge at the width of Panel6.
    ''' </summary>
    Private Sub Frm202_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Me.Top = Assesses.MenuStrip1.Top + Assesses.MenuStrip1.Height + title.Panel1.Height + title.Panel3.Height
        Me.Left = title.Panel6.Width
    End Sub
    ''' <summary>
    ''' Button10, Button1 and Button2 each show one input group, hide the other three including the
    ''' grid group, and focus that group's first field.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        GroupBox1.Visible = True
        TextBox1.Focus()
        GroupBox4.Visible = False
        GroupBox2.Visible = False
        GroupBox3.Visible = False
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        GroupBox2.Visible = True
        TextBox14.Focus()
        GroupBox4.Visible = False
        GroupBox1.Visible = False
        GroupBox3.Visible = False
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        GroupBox3.Visible = True
        TextBox26.Focus()
        GroupBox4.Visible = False
        GroupBox1.Visible = False
        GroupBox2.Visible = False
    End Sub
    ''' <summary>
    ''' F10, F6, F7 and F5 call the button handlers with s as the event argument. Enter, Up and Down
    ''' run calculation before moving focus, so the totals include the value just typed.
    ''' cl.OnlyNumber then receives every key, including those already handled.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox1.KeyDown, TextBox2.KeyDown, TextBox3.KeyDown, TextBox4.KeyDown, TextBox5.KeyDown, TextBox36.KeyDown, TextBox37.KeyDown, TextBox42.KeyDown
        Select Case (e.KeyCode)
            Case Keys.F10
                Button3_Click(sender, s)
            Case Keys.F6
                Button4_Click(sender, s)
            Case Keys.F7
                Button11_Click(sender, s)
            Case Keys.F5
                Button13_Click(sender, s)
            Case Keys.Enter
                calculation()
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                calculation()
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Down
                calculation()
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
        cl.OnlyNumber(e)
    End Sub
    ''' <summary>
    ''' Same routing as the handler above, but the key is passed to cl.OnlyDecNumber instead of
    ''' cl.OnlyNumber.
    ''' </summary>
    Private Sub TextBox6_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox6.KeyDown, TextBox35.KeyDown, TextBox13.KeyDown
        Select Case (e.KeyCode)
            Case Keys.F10
                Button3_Click(sender, s)
            Case Keys.F6
                Button4_Click(sender, s)
            Case Keys.F7
                Button11_Click(sender, s)
            Case Keys.F5
                Button13_Click(sender, s)
            Case Keys.Enter
                calculation()
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                calculation()
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Down
                calculation()
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
        cl.OnlyDecNumber(e)
    End Sub
    ''' <summary>
    ''' Same routing for the purchase fields. The cases for F5 and F7 are listed in a different
    ''' order, which does not change the result.
    ''' </summary>
    Private Sub TextBox14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox11.KeyDown, TextBox9.KeyDown, TextBox10.KeyDown, _
    TextBox12.KeyDown, TextBox39.KeyDown, TextBox38.KeyDown, TextBox22.KeyDown, TextBox17.KeyDown, TextBox18.KeyDown, TextBox14.KeyDown, TextBox15.KeyDown, TextBox16.KeyDown, _
    TextBox19.KeyDown, TextBox20.KeyDown, TextBox21.KeyDown
        Select Case (e.KeyCode)
            Case Keys.F10
                Button3_Click(sender, s)
            Case Keys.F6
                Button4_Click(sender, s)
            Case Keys.F5
                Button13_Click(sender, s)
            Case Keys.F7
                Button11_Click(sender, s)
            Case Keys.Enter
                calculation()
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                calculation()
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Down
                calculation()
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
        cl.OnlyNumber(e)
    End Sub
    ''' <summary>
    ''' Same routing for the payment and tax fields, followed by cl.OnlyNumber.
    ''' </summary>
    Private Sub TextBox24_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox26.KeyDown, TextBox24.KeyDown, TextBox25.KeyDown, _
                                            TextBox30.KeyDown, TextBox31.KeyDown, TextBox27.KeyDown, TextBox28.KeyDown, TextBox41.KeyDown
        Select Case (e.KeyCode)
            Case Keys.F10
                Button3_Click(sender, s)
            Case Keys.F5
                Button13_Click(sender, s)
            Case Keys.F6
                Button4_Click(sender, s)
            Case Keys.F7
                Button11_Click(sender, s)
            Case Keys.Enter
                calculation()
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                calculation()
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Down
                calculation()
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
        cl.OnlyNumber(e)
    End Sub
    ''' <summary>
    ''' Reference fields such as numbers and names only move focus on Enter, Up and Down. They do
    ''' not run calculation or pass keys to a filter.
    ''' </summary>
    Private Sub TextBox23_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox23.KeyDown, TextBox29.KeyDown, TextBox32.KeyDown, _
                          TextBox33.KeyDown, TextBox34.KeyDown
        Select Case (e.KeyCode)
            Case Keys.F10
                Button3_Click(sender, s)
            Case Keys.F5
                Button13_Click(sender, s)
            Case Keys.F6
                Button4_Click(sender, s)
            Case Keys.F7
                Button11_Click(sender, s)
            Case Keys.Enter
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.Up
                My.Computer.Keyboard.SendKeys("+{Tab}")
            Case Keys.Down
                My.Computer.Keyboard.SendKeys("{Tab}")
        End Select
    End Sub
    ''' <summary>
    ''' No is the default button. Only on Yes does the handler run closec, re-enable title and call
    ''' backclick, and only then close the form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If MsgBox("You are going to Exit without Saving Data !" & vbCrLf & "You want to Exit ?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            closec()
            title.Enabled = True
            title.backclick()
            Me.Close()
        End If
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

    End Sub
    ''' <summary>
    ''' Sums column 13 of each ds1 row whose column 2 equals title.TextBox26.Text into TextBox41.
    ''' Date, challan number and bank are copied from each matching row, so the last match wins.
    ''' With matches of 500 and 300, TextBox41 shows "800".
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        On Error Resume Next
        Dim i, cnt As Integer
        If bi1.Count > 0 Then
            TextBox41.Text = ""
            bi1.MoveFirst()
            cnt = 0
            For i = 0 To bi1.Count - 1
                ' Rows are read by i here, not by bi1.Position. MoveNext only keeps bi1 moving
                ' alongside the loop.
                If ds1.Tables(0).Rows(i).Item(2) = title.TextBox26.Text Then
                    TextBox41.Text = Val(TextBox41.Text) + ds1.Tables(0).Rows(i).Item(13)
                    TextBox24.Text = ds1.Tables(0).Rows(i).Item("date")
                    TextBox29.Text = ds1.Tables(0).Rows(i).Item("challanno")
                    TextBox33.Text = ds1.Tables(0).Rows(i).Item("bankname")
                    cnt = cnt + 1
                End If
                bi1.MoveNext()
            Next
        End If
        ' One challan's date, number and bank cannot describe several matches, so the boxes are
        ' blanked when more than one row matched. cnt stays 0 when bi1 has no rows.
        If cnt > 1 Then
            TextBox24.Text = ""
            TextBox29.Text = ""
            TextBox33.Text = ""
        End If
    End Sub
    ''' <summary>
    ''' Opens the grid on sperc2 with flag 1, which tells Button8 to write back to TextBox4 and
    ''' TextBox5.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        GroupBox4.Visible = True
        init_grid(sperc2, 1)
    End Sub

    ''' <summary>
    ''' Rebuilds a detail array from the grid. Each row whose first cell is not blank becomes
    ''' (value, rate, amount), with a summing the values and c summing the amounts. Rows (1000, 5,
    ''' 50) and (2000, 12, 240) give a = 3000 and c = 290.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim tmp() As Array
        On Error Resume Next
        a = 0.0#
        c = 0.0#
        rowno = 0
        ' The loop counter is the form's field i, so after this loop i holds the grid's row count.
        For Me.i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Item(0, i).Value <> "" Then
                Dim tmp2(2) As Double
                ReDim Preserve tmp(i)
                tmp(i) = tmp2
                tmp(i)(0) = Val(DataGridView1.Item(0, i).Value)
                Me.a = Me.a + tmp(i)(0)
                tmp(i)(1) = Val(DataGridView1.Item(1, i).Value)
                tmp(i)(2) = Val(DataGridView1.Item(2, i).Value) 'Amount
                Me.c = Me.c + tmp(i)(2)
            End If
        Next
        ' entflag, set by init_grid, chooses the target: 0 goes to sperc1 with TextBox2 and
        ' TextBox3, 1 to sperc2 with TextBox4 and TextBox5, and 2 to pperc1 with TextBox17 and
        ' TextBox18.
        Select Case entflag
            Case 0
                sperc1 = tmp.Clone
                TextBox2.Text = a
                TextBox3.Text = c
            Case 1
                sperc2 = tmp.Clone
                TextBox4.Text = a
                TextBox5.Text = c
            Case 2
                pperc1 = tmp.Clone
                TextBox17.Text = a
                TextBox18.Text = c
        End Select
        GroupBox4.Visible = False
        ' calculation runs after the new sums are in the text boxes, so the totals that depend on
        ' them are recomputed.
        calculation()
    End Sub
End Class
