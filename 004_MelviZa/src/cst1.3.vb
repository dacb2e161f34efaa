' Adds up numeric columns over the rows of the first table in ds into the form's text boxes,
' reached through bi's position. It also copies fixed details from the row dated 1 April of
' StartFrm.yr and derives TextBox67 as TextBox65 minus TextBox66. Enter-key handlers pass focus
' along set chains of boxes, so data entry can move forward without the mouse. LostFocus handlers
' recompute totals through tltotal, tbtotal or totamtpay whenever the user leaves a contributing
' box. The Paint handler pins the form below Assesses' menu strip and title's panels.
Partial Public Class cst1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Walks every position of bi once and adds each included row's column values onto the current
    ''' contents of the matching boxes. The boxes are added to, not overwritten, so they should hold
    ''' empty or zero text before the call. Otherwise the totals stack on what was already shown.
    ''' With On Error Resume Next, a statement that raises an error is skipped and the next one
    ''' runs. A failing field, for example one holding no value, therefore leaves its box unchanged
    ''' rather than stopping the loop.
    ''' </summary>
    Private Sub rsto205text()
        On Error Resume Next
        ' Starting at the first position, together with MoveNext at the end of each pass, makes
        ' the Count passes visit each position exactly once.
        bi.MoveFirst()
        For i = 0 To bi.Count - 1 Step 1
            ' Only the row whose fdate equals 31 March of the following year is left out of the
            ' sums. For example, with StartFrm.yr = 2010 the excluded text is "31/03/2011", and
            ' every other row is added in. The test is a plain text match, so a date stored in any
            ' other format is never excluded.
            If ds.Tables(0).Rows(bi.Position)("fdate") <> "31/03/" & CStr(StartFrm.yr + 1) Then
                ' bi.Position is used directly as a row index into Tables(0). This relies on bi's
                ' order matching the table's row order; a sorted or filtered view would read the
                ' wrong rows.
                find = bi.Position
                ' Val turns the box's current text into a number and treats empty text as 0.
                ' Example: T1 showing "150" and a row grstosales of 50 gives "200" after this
                ' line.
                T1.Text = Val(T1.Text) + ds.Tables(0).Rows(find)("grstosales")
                TLA.Text = Val(TLA.Text) + ds.Tables(0).Rows(find)("lessa")
                TLB.Text = Val(TLB.Text) + ds.Tables(0).Rows(find)("lessb")
                TLC.Text = Val(TLC.Text) + ds.Tables(0).Rows(find)("lessc")
                TLD.Text = Val(TLD.Text) + ds.Tables(0).Rows(find)("lessd")
                TLE.Text = Val(TLE.Text) + ds.Tables(0).Rows(find)("lesse")
                TLF.Text = Val(TLF.Text) + ds.Tables(0).Rows(find)("lessf")
                TLTOT.Text = Val(TLTOT.Text) + ds.Tables(0).Rows(find)("lesstotal")
                TBAL1.Text = Val(TBAL1.Text) + ds.Tables(0).Rows(find)("balance12")
                ' The ded columns feed the TB boxes, which tbtotal recomputes when they lose
                ' focus. The les columns above feed the TL boxes, which are recomputed by tltotal.
                TBA.Text = Val(TBA.Text) + ds.Tables(0).Rows(find)("deda")
                TBB.Text = Val(TBB.Text) + ds.Tables(0).Rows(find)("dedb")
                TBC.Text = Val(TBC.Text) + ds.Tables(0).Rows(find)("dedc")
                TBD.Text = Val(TBD.Text) + ds.Tables(0).Rows(find)("dedd")
                TBE.Text = Val(TBE.Text) + ds.Tables(0).Rows(find)("dede")
                TBF.Text = Val(TBF.Text) + ds.Tables(0).Rows(find)("dedf")
                TBTOT.Text = Val(TBTOT.Text) + ds.Tables(0).Rows(find)("dedtotal")
                TextBox12.Text = Val(TextBox12.Text) + ds.Tables(0).Rows(find)("balance34")
                TextBox13.Text = Val(TextBox13.Text) + ds.Tables(0).Rows(find)("ded8A")
                TextBox14.Text = Val(TextBox14.Text) + ds.Tables(0).Rows(find)("nettxinstate")
                ' Sale and tax columns come in pairs, numbered 11 to 15 and 21 to 25. Each pair
                ' goes to two neighbouring boxes, while the boxes between pairs (TextBox4, 7, 10
                ' and so on) are not filled here.
                TextBox2.Text = Val(TextBox2.Text) + ds.Tables(0).Rows(find)("saleto11")
                TextBox3.Text = Val(TextBox3.Text) + ds.Tables(0).Rows(find)("tx11")
                TextBox5.Text = Val(TextBox5.Text) + ds.Tables(0).Rows(find)("saleto12")
                TextBox6.Text = Val(TextBox6.Text) + ds.Tables(0).Rows(find)("tx12")
                TextBox8.Text = Val(TextBox8.Text) + ds.Tables(0).Rows(find)("saleto13")
                TextBox9.Text = Val(TextBox9.Text) + ds.Tables(0).Rows(find)("tx13")
                TextBox11.Text = Val(TextBox11.Text) + ds.Tables(0).Rows(find)("saleto14")
                TextBox15.Text = Val(TextBox15.Text) + ds.Tables(0).Rows(find)("tx14")
                TextBox17.Text = Val(TextBox17.Text) + ds.Tables(0).Rows(find)("saleto15")
                TextBox18.Text = Val(TextBox18.Text) + ds.Tables(0).Rows(find)("tx15")
                TextBox20.Text = Val(TextBox20.Text) + ds.Tables(0).Rows(find)("saleto21")
                TextBox21.Text = Val(TextBox21.Text) + ds.Tables(0).Rows(find)("tx21")
                TextBox23.Text = Val(TextBox23.Text) + ds.Tables(0).Rows(find)("saleto22")
                TextBox24.Text = Val(TextBox24.Text) + ds.Tables(0).Rows(find)("tx22")
                TextBox26.Text = Val(TextBox26.Text) + ds.Tables(0).Rows(find)("saleto23")
                TextBox27.Text = Val(TextBox27.Text) + ds.Tables(0).Rows(find)("tx23")
                TextBox29.Text = Val(TextBox29.Text) + ds.Tables(0).Rows(find)("saleto24")
                TextBox30.Text = Val(TextBox30.Text) + ds.Tables(0).Rows(find)("tx24")
                TextBox32.Text = Val(TextBox32.Text) + ds.Tables(0).Rows(find)("saleto25")
                TextBox33.Text = Val(TextBox33.Text) + ds.Tables(0).Rows(find)("tx25")
                ' The form columns and their val columns are summed the same way as amounts, so
                ' each box ends up holding a total over the included rows.
                TextBox34.Text = Val(TextBox34.Text) + ds.Tables(0).Rows(find)("valgood6A")
                TextBox35.Text = Val(TextBox35.Text) + ds.Tables(0).Rows(find)("formC")
                TextBox36.Text = Val(TextBox36.Text) + ds.Tables(0).Rows(find)("valC")
                TextBox37.Text = Val(TextBox37.Text) + ds.Tables(0).Rows(find)("formEI")
                TextBox38.Text = Val(TextBox38.Text) + ds.Tables(0).Rows(find)("valEI")
                TextBox39.Text = Val(TextBox39.Text) + ds.Tables(0).Rows(find)("formEII")
                TextBox40.Text = Val(TextBox40.Text) + ds.Tables(0).Rows(find)("valEII")
                TextBox41.Text = Val(TextBox41.Text) + ds.Tables(0).Rows(find)("formF")
                TextBox42.Text = Val(TextBox42.Text) + ds.Tables(0).Rows(find)("valF")
                TextBox43.Text = Val(TextBox43.Text) + ds.Tables(0).Rows(find)("formH")
                TextBox44.Text = Val(TextBox44.Text) + ds.Tables(0).Rows(find)("valH")
                TextBox45.Text = Val(TextBox45.Text) + ds.Tables(0).Rows(find)("formI")
                TextBox46.Text = Val(TextBox46.Text) + ds.Tables(0).Rows(find)("valI")
                ' These boxes hold the payment figures. Three of them, TextBox47 to TextBox49,
                ' also trigger totamtpay when they lose focus.
                TextBox47.Text = Val(TextBox47.Text) + ds.Tables(0).Rows(find)("cstamt")
                TextBox48.Text = Val(TextBox48.Text) + ds.Tables(0).Rows(find)("interest")
                TextBox49.Text = Val(TextBox49.Text) + ds.Tables(0).Rows(find)("penalty")
                TextBox50.Text = Val(TextBox50.Text) + ds.Tables(0).Rows(find)("total")
                TextBox51.Text = Val(TextBox51.Text) + ds.Tables(0).Rows(find)("lessamt")
                TextBox52.Text = Val(TextBox52.Text) + ds.Tables(0).Rows(find)("tottxpay")
                TextBox53.Text = Val(TextBox53.Text) + ds.Tables(0).Rows(find)("nettxpay")
                TextBox54.Text = Val(TextBox54.Text) + ds.Tables(0).Rows(find)("nettxpaid")
                TextBox55.Text = Val(TextBox55.Text) + ds.Tables(0).Rows(find)("netoutstd")
                TextBox57.Text = Val(TextBox57.Text) + ds.Tables(0).Rows(find)("chalamt")
                ' Only the row dated 1 April of StartFrm.yr supplies these fields, and it
                ' overwrites them instead of adding. For example, with yr = 2010 the row must read
                ' "01/04/2010". If no row matches, these boxes keep whatever they held before.
                If ds.Tables(0).Rows(find)("fdate") = "01/04/" & CStr(StartFrm.yr) Then
                    TextBox65.Text = ds.Tables(0).Rows(find)("opnblnc")
                    TextBox64.Text = ds.Tables(0).Rows(find)("totalceiling")
                    TextBox58.Text = ds.Tables(0).Rows(find)("elgcertno")
                    TextBox59.Text = ds.Tables(0).Rows(find)("issuedate1")
                    TextBox60.Text = ds.Tables(0).Rows(find)("exempcertno")
                    TextBox61.Text = ds.Tables(0).Rows(find)("issuedate2")
                    TextBox62.Text = ds.Tables(0).Rows(find)("vdate1")
                    TextBox63.Text = ds.Tables(0).Rows(find)("vdate2")
                End If

                ' This sits after the 1 April block, so tottxdef is still summed for every
                ' included row, not just the opening one.
                TextBox66.Text = Val(TextBox66.Text) + ds.Tables(0).Rows(find)("tottxdef")

            End If
            ' Moving next outside the date test means an excluded row still advances the position.
            ' Without this, the loop would read the same row again on every remaining pass.
            bi.MoveNext()

        Next
        ' The balance is computed once, after the loop, from the opening balance taken from the 1
        ' April row minus the summed tottxdef. Example: 5000 - 1200 gives 3800.
        TextBox67.Text = Val(TextBox65.Text) - Val(TextBox66.Text)
    End Sub

    ''' <summary>
    ''' Character code 13 is the Enter key. The chain runs T1 → TLA → … → TLF → TBA → … → TBF →
    ''' TextBox13 and then back to T1, so Enter cycles through this group without end.
    ''' </summary>
    Private Sub T1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles T1.KeyPress
        If Asc(e.KeyChar) = 13 Then TLA.Focus()
    End Sub

    ''' <summary>
    ''' Leaving any of T1 and TLA to TLF calls tltotal, so its total reflects the edited value as
    ''' soon as focus moves away.
    ''' </summary>
    Private Sub T1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles T1.LostFocus
        tltotal()
    End Sub

    Private Sub TLA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TLA.KeyPress
        If Asc(e.KeyChar) = 13 Then TLB.Focus()
    End Sub

    Private Sub TLA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TLA.LostFocus
        tltotal()
    End Sub

    Private Sub TLB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TLB.KeyPress
        If Asc(e.KeyChar) = 13 Then TLC.Focus()
    End Sub

    Private Sub TLB_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TLB.LostFocus
        tltotal()
    End Sub

    Private Sub TLC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TLC.KeyPress
        If Asc(e.KeyChar) = 13 Then TLD.Focus()
    End Sub

    Private Sub TLC_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TLC.LostFocus
        tltotal()
    End Sub

    Private Sub TLD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TLD.KeyPress
        If Asc(e.KeyChar) = 13 Then TLE.Focus()
    End Sub

    Private Sub TLD_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TLD.LostFocus
        tltotal()
    End Sub

    Private Sub TLE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TLE.KeyPress
        If Asc(e.KeyChar) = 13 Then TLF.Focus()
    End Sub

    Private Sub TLE_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TLE.LostFocus
        tltotal()
    End Sub

    ''' <summary>
    ''' TLF hands off to the first of the TB boxes, which links the two groups of boxes into one
    ''' Enter sequence.
    ''' </summary>
    Private Sub TLF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TLF.KeyPress
        If Asc(e.KeyChar) = 13 Then TBA.Focus()
    End Sub

    Private Sub TLF_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TLF.LostFocus
        tltotal()
    End Sub

    Private Sub TBA_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBA.KeyPress
        If Asc(e.KeyChar) = 13 Then TBB.Focus()
    End Sub

    Private Sub TBB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBB.KeyPress
        If Asc(e.KeyChar) = 13 Then TBC.Focus()
    End Sub

    Private Sub TBC_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBC.KeyPress
        If Asc(e.KeyChar) = 13 Then TBD.Focus()
    End Sub

    Private Sub TBD_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBD.KeyPress
        If Asc(e.KeyChar) = 13 Then TBE.Focus()
    End Sub

    Private Sub TBE_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBE.KeyPress
        If Asc(e.KeyChar) = 13 Then TBF.Focus()
    End Sub

    Private Sub TBF_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TBF.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox13.Focus()
    End Sub

    ''' <summary>
    ''' A single handler serves all six TB boxes. Editing any of them, like editing TextBox13 below,
    ''' triggers a recomputation through tbtotal.
    ''' </summary>
    Private Sub TBA_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TBF.LostFocus, TBE.LostFocus, TBD.LostFocus, TBC.LostFocus, TBB.LostFocus, TBA.LostFocus
        tbtotal()
    End Sub

    ''' <summary>
    ''' Returning to T1 closes the loop that began at T1.
    ''' </summary>
    Private Sub TextBox13_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox13.KeyPress
        If Asc(e.KeyChar) = 13 Then T1.Focus()
    End Sub

    Private Sub TextBox13_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox13.LostFocus
        tbtotal()
    End Sub

    Private Sub TextBox47_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox47.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox48.Focus()
    End Sub

    Private Sub TextBox48_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox48.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox49.Focus()
    End Sub

    ''' <summary>
    ''' Enter on TextBox49 goes straight to TextBox51, so TextBox50 is not part of this sequence.
    ''' </summary>
    Private Sub TextBox49_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox49.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox51.Focus()
    End Sub

    ''' <summary>
    ''' Only TextBox47 to TextBox49 trigger totamtpay on losing focus. Changes to the later payment
    ''' boxes do not recompute through this handler.
    ''' </summary>
    Private Sub TextBox47_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox49.LostFocus, TextBox48.LostFocus, TextBox47.LostFocus
        totamtpay()
    End Sub

    ''' <summary>
    ''' TextBox51 and TextBox52 both lead to TextBox53, so Enter never lands on TextBox52 from this
    ''' chain.
    ''' </summary>
    Private Sub TextBox51_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox51.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox53.Focus()
    End Sub

    Private Sub TextBox52_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox52.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox53.Focus()
    End Sub

    Private Sub TextBox53_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox53.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox54.Focus()
    End Sub

    Private Sub TextBox54_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox54.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox55.Focus()
    End Sub

    Private Sub TextBox55_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox55.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox56.Focus()
    End Sub

    Private Sub TextBox56_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox56.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox57.Focus()
    End Sub

    ''' <summary>
    ''' The payment chain TextBox47 → 48 → 49 → 51 → 53 → 54 → 55 → 56 → 57 wraps back to TextBox47.
    ''' </summary>
    Private Sub TextBox57_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox57.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox47.Focus()
    End Sub

    ''' <summary>
    ''' TextBox58 and TextBox59 both move to TextBox60, so Enter from TextBox58 passes over
    ''' TextBox59.
    ''' </summary>
    Private Sub TextBox58_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox58.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox60.Focus()
    End Sub

    Private Sub TextBox59_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox59.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox60.Focus()
    End Sub

    ''' <summary>
    ''' From TextBox60 focus jumps to TextBox64, passing over TextBox61 to TextBox63. Those three
    ''' form their own chain, which also ends at TextBox64.
    ''' </summary>
    Private Sub TextBox60_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox60.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox64.Focus()
    End Sub

    Private Sub TextBox61_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox61.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox62.Focus()
    End Sub

    Private Sub TextBox62_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox62.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox63.Focus()
    End Sub

    Private Sub TextBox63_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox63.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox64.Focus()
    End Sub

    Private Sub TextBox64_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox64.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox65.Focus()
    End Sub

    Private Sub TextBox65_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox65.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox66.Focus()
    End Sub

    ''' <summary>
    ''' The chain ends at TextBox67. No Enter handler is shown for that box, so focus stays there.
    ''' </summary>
    Private Sub TextBox66_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox66.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox67.Focus()
    End Sub

    ''' <summary>
    ''' Runs on every repaint, so the form is moved back to this spot whenever it redraws, even
    ''' after the user drags it. Top is the bottom of Assesses' menu strip plus the heights of two
    ''' of title's panels. Example: menu top 0 and height 24, with panel heights 40 and 30, gives
    ''' Top = 94. Left is the width of title's Panel6.
    ''' </summary>
    Private Sub cst1_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        Me.Top = Assesses.MenuStrip1.Top + Assesses.MenuStrip1.Height + title.Panel1.Height + title.Panel3.Height
        Me.Left = title.Panel6.Width

    End Sub

    ''' <summary>
    ''' TextBox1 to TextBox8 pass focus in plain numeric order. This includes the boxes that
    ''' rsto205text leaves unfilled.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox2.Focus()
    End Sub

    Private Sub TextBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox2.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox3.Focus()
    End Sub

    Private Sub TextBox3_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox3.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox4.Focus()
    End Sub

    Private Sub TextBox4_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox4.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox5.Focus()
    End Sub

    Private Sub TextBox5_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox5.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox6.Focus()
    End Sub

    Private Sub TextBox6_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox6.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox7.Focus()
    End Sub

    Private Sub TextBox7_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox7.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox8.Focus()
    End Sub

    ''' <summary>
    ''' TextBox8 hands off to TextBox9, which continues the sale and tax sequence beyond this group.
    ''' </summary>
    Private Sub TextBox8_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox8.KeyPress
        If Asc(e.KeyChar) = 13 Then TextBox9.Focus()
    End Sub
End Class
