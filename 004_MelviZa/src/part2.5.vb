' Keeps a rate-wise tax detail grid for six entry categories and writes year-end report rows to
' the perc201 table. Buttons 5 to 9 open the grid panel for one category, grid1_CellEnter works
' out the tax, amount and total cells of the current row, and Button10 folds the rows into an
' array and three totals for that category. RadioButton1 sets exclusive entry, where amount plus
' tax gives the total; RadioButton2 sets inclusive entry, where tax is taken back out of the
' total. AnlEnt deletes and rebuilds the percid 1 rows for the closing date, inserting one total
' per item and then rate-wise rows for entry types 5 and 6. It relies on GetGridTrnVal to split
' each stored row into value and tax, and it finally reloads ds3 and bi3.
Imports System.Data.OleDb

Partial Public Class part2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each grid row with a non-empty column 1 becomes one entry {column 0, amount, rate, tax}. The
    ''' entry and the totals are stored for the category held in entflag. On Error Resume Next means
    ''' a failing statement is skipped rather than ending the handler.
    ''' </summary>
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Dim sperc() As Array
        Dim tmpres As Object
        On Error Resume Next

        enbut()
        ' These totals live outside this method, so they must be cleared before summing or earlier
        ' clicks would carry over.
        totalperc12 = 0.0
        totaltax12 = 0.0

        Dim percount = 0
        For i = 0 To grid1.Rows.Count - 1 ' principal
            If grid1.Item(1, i).Value <> "" Then
                ' The array grows by one slot per kept row, so it ends with exactly percount
                ' entries; if no row qualifies it stays Nothing.
                ReDim Preserve sperc(percount)
                sperc(percount) = New Double(3) {}
                sperc(percount)(0) = Val(grid1.Item(0, i).Value)
                sperc(percount)(1) = IIf(RadioButton1.Checked, Val(grid1.Item(2, i).Value), Val(grid1.Item(5, i).Value))
                sperc(percount)(2) = Val(grid1.Item(3, i).Value)
                sperc(percount)(3) = Val(grid1.Item(4, i).Value)
                totalperc12 = totalperc12 + sperc(percount)(1)
                totaltax12 = totaltax12 + sperc(percount)(3)
                percount += 1
            End If

        Next
        If RadioButton1.Checked = False Then
            totalperc12 = totalperc12 - totaltax12
        End If
        tmpres = True
        ' With auto calculation off the user may decline; then the category array and text boxes
        ' stay unchanged, but the panel is still hidden below.
        If CheckBox1.Checked = False Then
            If MsgBox("Auto Calculation in Entry Mode is OFF ! " & Chr(13) & Chr(10) & "Would you like to take effect of Table ?", MsgBoxStyle.YesNo, Nothing) = vbNo Then tmpres = False
        End If
        If tmpres Then
            ' entflag chooses which stored array and text box triple receive the result; Buttons 5
            ' to 9 pass 2 to 6 to init_grid for the same categories. The third box gets amount
            ' plus tax, e.g. 100 + 12.5 = 112.5.
            Select Case entflag
                Case 1
                    ' Clone copies only the outer array; the inner Double rows are the same
                    ' objects as in sperc.
                    sperc1 = sperc.Clone
                    TextBox1.Text = totalperc12
                    TextBox2.Text = totaltax12
                    TextBox3.Text = totalperc12 + totaltax12
                Case 2
                    sperc4 = sperc.Clone
                    TextBox4.Text = totalperc12
                    TextBox5.Text = totaltax12
                    TextBox6.Text = totalperc12 + totaltax12
                Case 3
                    sperc12 = sperc.Clone
                    TextBox7.Text = totalperc12
                    TextBox8.Text = totaltax12
                    TextBox9.Text = totalperc12 + totaltax12
                Case 4
                    spercother = sperc.Clone
                    TextBox10.Text = totalperc12
                    TextBox11.Text = totaltax12
                    TextBox12.Text = totalperc12 + totaltax12
                Case 5
                    sperccd = sperc.Clone
                    TextBox16.Text = totalperc12
                    TextBox17.Text = totaltax12
                    TextBox18.Text = totalperc12 + totaltax12
                Case 6
                    spercncd = sperc.Clone
                    TextBox19.Text = totalperc12
                    TextBox20.Text = totaltax12
                    TextBox21.Text = totalperc12 + totaltax12
            End Select


            ' Runs after all three boxes are written, so it works on the new values.
            total()

        End If
        GroupBox2.Visible = False

    End Sub

    ''' <summary>
    ''' Buttons 5 to 9 differ only in the stored array and the category number passed to init_grid,
    ''' which Button10 later matches in its Select Case.
    ''' </summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        GroupBox2.Visible = True
        GroupBox2.BringToFront()
        init_grid(sperc4, 2)
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        GroupBox2.Visible = True
        GroupBox2.BringToFront()
        init_grid(sperc12, 3)
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        GroupBox2.Visible = True
        GroupBox2.BringToFront()
        init_grid(spercother, 4)
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        GroupBox2.Visible = True
        GroupBox2.BringToFront()
        init_grid(sperccd, 5)
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        GroupBox2.Visible = True
        GroupBox2.BringToFront()
        init_grid(spercncd, 6)
    End Sub

    ''' <summary>
    ''' Recomputes the current row each time a cell is entered. The columns are 2 amount, 3 rate, 4
    ''' tax and 5 total.
    ''' </summary>
    Private Sub grid1_CellEnter(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles grid1.CellEnter

        On Error Resume Next
        Dim pamt = Val(grid1.Item(2, grid1.CurrentCell.RowIndex).Value)
        ' Entering the rate column fills a default rate from the panel heading. Only the 1, 4 and
        ' 12.5 headings have a default; any other heading leaves the cell as typed.
        If grid1.CurrentCell.ColumnIndex = 3 Then
            If Label44.Text = "1 % wise Detail - OUTPUT TAX" Then
                grid1.Item(3, grid1.CurrentCell.RowIndex).Value = "1"
            ElseIf Label44.Text = "4 % wise Detail - OUTPUT TAX" Then
                grid1.Item(3, grid1.CurrentCell.RowIndex).Value = "4"
            ElseIf Label44.Text = "12.5 % wise Detail - OUTPUT TAX" Then
                grid1.Item(3, grid1.CurrentCell.RowIndex).Value = "12.5"
            End If
        End If

        Dim prate = Val(grid1.Item(3, grid1.CurrentCell.RowIndex).Value)
        If RadioButton1.Checked = True Then
            If CheckBox1.Checked = True Then
                ' Exclusive tax is amount times rate over 100; e.g. amount 200 at rate 4 gives tax
                ' 8 and total 208. With auto calculation off, the typed tax is kept.
                grid1.Item(4, grid1.CurrentCell.RowIndex).Value = cl.valconv(pamt * prate / 100)
            End If
            grid1.Item(5, grid1.CurrentCell.RowIndex).Value = Val(grid1.Item(2, grid1.CurrentCell.RowIndex).Value) + Val(grid1.Item(4, grid1.CurrentCell.RowIndex).Value)
            ' In exclusive mode the amount is typed and the total is derived, so only column 2
            ' stays editable.
            grid1.Columns(2).ReadOnly = False
            grid1.Columns(5).ReadOnly = True

        Else
            If CheckBox1.Checked = True Then
                ' Backs the tax out of an inclusive total: total − total×100/(100+rate). For
                ' example, 112.5 at 12.5 gives 112.5 − 100 = 12.5.
                Dim ttxamt = Val(grid1.Item(5, grid1.CurrentCell.RowIndex).Value) - (Val(grid1.Item(5, grid1.CurrentCell.RowIndex).Value) * 100) / (100 + Val(grid1.Item(3, grid1.CurrentCell.RowIndex).Value))
                grid1.Item(4, grid1.CurrentCell.RowIndex).Value = cl.valconv(ttxamt)
            End If
            Dim tamt = Val(grid1.Item(5, grid1.CurrentCell.RowIndex).Value) - Val(grid1.Item(4, grid1.CurrentCell.RowIndex).Value)
            ' The amount is then total minus tax, here 100. Column 5 becomes the editable one.
            grid1.Item(2, grid1.CurrentCell.RowIndex).Value = cl.valconv(tamt)
            grid1.Columns(5).ReadOnly = False
            grid1.Columns(2).ReadOnly = True
        End If

    End Sub
    ''' <summary>
    ''' Inclusive entry: the six total boxes are typed, and the six amount boxes are locked.
    ''' </summary>
    Sub incld()
        TextBox3.Enabled = True
        TextBox6.Enabled = True
        TextBox9.Enabled = True
        TextBox12.Enabled = True
        TextBox18.Enabled = True
        TextBox21.Enabled = True

        TextBox1.Enabled = False
        TextBox4.Enabled = False
        TextBox7.Enabled = False
        TextBox10.Enabled = False
        TextBox16.Enabled = False
        TextBox19.Enabled = False
    End Sub

    ''' <summary>
    ''' Exclusive entry: the reverse of incld, with amounts typed and totals locked.
    ''' </summary>
    Sub excl()
        TextBox3.Enabled = False
        TextBox6.Enabled = False
        TextBox9.Enabled = False
        TextBox12.Enabled = False
        TextBox18.Enabled = False
        TextBox21.Enabled = False

        TextBox1.Enabled = True
        TextBox4.Enabled = True
        TextBox7.Enabled = True
        TextBox10.Enabled = True
        TextBox16.Enabled = True
        TextBox19.Enabled = True
    End Sub

    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        excl()
    End Sub

    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        incld()
    End Sub

    Sub AnlEnt()
        On Error Resume Next
        Dim sperc() As Array
        Dim cmd As OleDbCommand
        Dim TmpGoodID, TmpHsnCode As String
        ' + binds tighter than &, so StartFrm.yr + 1 is added before being joined. The date is
        ' always 31/03 of the following year.
        Dim todt = "31/03/" & StartFrm.yr + 1
        Dim da As OleDbDataAdapter
        Dim ds As DataSet
        Dim TmpTEntType As Double
        Dim TmpTOverval, TmpTTx, TmpTGridTOver, TmpTGridTx, TmpTGridTTot As Double
        Dim TmpTRate As String
        Dim n As Integer
        Dim bs As BindingSource

        cmd = New OleDbCommand
        da = New OleDbDataAdapter
        ds = New DataSet
        bs = New BindingSource

        cmd = New OleDbCommand
        cmd.Connection = cn
        ' Clears earlier report rows for this date so a rerun does not duplicate them; the inserts
        ' below recreate them.
        cmd.CommandText = "Delete * from perc201 where [fdate] = ? and [percid] = '1'"
        cmd.Parameters.AddWithValue("@fdate", todt)
        cmd.ExecuteNonQuery()

        cmd = New OleDbCommand
        cmd.Connection = cn
        ' Reads every remaining percid 1 row through the adapter; the inserts below are not in
        ' this snapshot.
        cmd.CommandText = "select * from perc201 where [percid] = '1'"
        cmd.ExecuteNonQuery()

        da.SelectCommand = cmd
        da.Fill(ds, "perc201")
        bs.DataSource = ds
        bs.DataMember = "perc201"

        'Insert Total by Item For Report
        For i = 0 To bi4.Count - 1
            ' One pass per item in ds4; the loop bound comes from bi4's count.
            TmpGoodID = ds4.Tables(0).Rows(i).Item("comid")
            TmpHsnCode = ds4.Tables(0).Rows(i).Item("hsncode")
            TmpTRate = ds4.Tables(0).Rows(i).Item("perc")

            TmpTOverval = 0
            TmpTTx = 0
            TmpTGridTTot = 0
            For j = 0 To bs.Count - 1
                ' Adds up value and tax over all perc201 rows with this goodid. enttype ends up
                ' taken from the last matching row.
                If ds.Tables(0).Rows(j).Item("goodid") = TmpGoodID Then
                    GetGridTrnVal(ds, TmpTGridTOver, TmpTGridTx)
                    TmpTOverval = TmpTOverval + TmpTGridTOver
                    TmpTTx = TmpTTx + TmpTGridTx
                    TmpTEntType = ds.Tables(0).Rows(j).Item("enttype")
                End If
            Next
            ' tot is value plus tax. In inclusive mode the stored val also includes tax, e.g. 100
            ' and 12.5 give val 112.5 and tot 112.5.
            TmpTGridTTot = TmpTOverval + TmpTTx
            If RadioButton2.Checked = True Then
                TmpTOverval = TmpTOverval + TmpTTx
            End If
            cmd = New OleDbCommand
            cmd.Connection = cn
            ' OleDb placeholders bind by position, not name, so the AddWithValue calls must stay
            ' in this order; percid is the literal 1.
            cmd.CommandText = "Insert into perc201 (assessesid,percid,enttype,goodid,val,rate,taxamt,fdate,tot) values(?,1,?,?,?,?,?,?,?)"
            cmd.Parameters.AddWithValue("@assessesid", If(Assessessel.id, ""))
            cmd.Parameters.AddWithValue("@enttype", CStr(TmpTEntType))
            cmd.Parameters.AddWithValue("@goodid", If(TmpGoodID, ""))
            cmd.Parameters.AddWithValue("@val", TmpTOverval)
            cmd.Parameters.AddWithValue("@rate", If(TmpTRate, ""))
            cmd.Parameters.AddWithValue("@taxamt", TmpTTx)
            cmd.Parameters.AddWithValue("@fdate", todt)
            cmd.Parameters.AddWithValue("@tot", TmpTGridTTot)
            cmd.ExecuteNonQuery()
        Next
        'End of Insert total

        'Insert Detail For Report
        Dim pos As Integer
        ' Pass 5 builds rows with goodid 9999 and pass 6 builds rows with goodid 9998. Each pass
        ' cuts sperc back to one zeroed slot at index 0.
        For i = 5 To 6  '' 5 FOR WITH 9999  and 6 FOR WITHOUT 9998 ENTRY_OT_TYPE FROM CONTENT TBL
            pos = 0
            If pos = 0 Then
                ' Slot 0 is a placeholder, so a rate search returning 0 means the rate has no slot
                ' yet.
                ReDim Preserve sperc(pos)
                sperc(pos) = New Double(5) {}
                sperc(pos)(0) = 0
                sperc(pos)(1) = 0
                sperc(pos)(2) = 0
                sperc(pos)(3) = 0
                sperc(pos)(4) = 0
            End If
            For j = 0 To bs.Count - 1
                TmpTEntType = ds.Tables(0).Rows(j).Item("enttype")
                If TmpTEntType = i Then
                    pos = 0
                    For n = 0 To sperc.Length - 1
                        ' Looks for an existing slot with the same rate so that rows at one rate
                        ' are summed together.
                        If sperc(n)(1) = ds.Tables(0).Rows(j).Item("rate") Then
                            pos = n
                            Exit For
                        End If
                    Next
                    If pos = 0 Then
                        pos = sperc.Length
                        ReDim Preserve sperc(pos)
                        sperc(pos) = New Double(5) {}
                        ' Uses the same codes that Button11 writes into the grid for "With Form"
                        ' and "Without Form" rows.
                        sperc(pos)(0) = IIf(i = 5, 9999, 9998)
                        sperc(pos)(1) = ds.Tables(0).Rows(j).Item("rate")
                        sperc(pos)(2) = 0
                        sperc(pos)(3) = 0
                        sperc(pos)(4) = 0
                        sperc(pos)(5) = TmpTEntType
                    End If
                    GetGridTrnVal(ds, TmpTGridTOver, TmpTGridTx)
                    TmpTGridTTot = TmpTGridTOver + TmpTGridTx
                    ' Finds this row's date in bi3. When ds3 marks that date with optn 1, tax is
                    ' added into the value before summing.
                    Dim l As Integer = bi3.Find("fromdat", ds.Tables(0).Rows(j).Item("fdate"))
                    If ds3.Tables(0).Rows(l).Item("optn") = 1 Then
                        TmpTGridTOver = TmpTGridTOver + TmpTGridTx
                    End If
                    ' The slot columns accumulate as 2 value, 3 tax and 4 value plus tax.
                    sperc(pos)(2) = sperc(pos)(2) + TmpTGridTOver
                    sperc(pos)(3) = sperc(pos)(3) + TmpTGridTx
                    sperc(pos)(4) = sperc(pos)(4) + TmpTGridTTot
                End If
            Next
            For pos = 0 To sperc.Length - 1
                ' The placeholder slot has goodid 0 and is skipped, as is any rate whose summed
                ' value is zero.
                If sperc(pos)(0) <> 0 And sperc(pos)(2) <> 0 Then
                    TmpTEntType = sperc(pos)(5)
                    cmd = New OleDbCommand
                    cmd.Connection = cn
                    cmd.CommandText = "Insert into perc201 (assessesid,percid,enttype,goodid,val,rate,taxamt,fdate,tot) values(?,1,?,?,?,?,?,?,?)"
                    cmd.Parameters.AddWithValue("@assessesid", If(Assessessel.id, ""))
                    cmd.Parameters.AddWithValue("@enttype", CStr(TmpTEntType))
                    cmd.Parameters.AddWithValue("@goodid", CStr(sperc(pos)(0)))
                    cmd.Parameters.AddWithValue("@val", sperc(pos)(2))
                    cmd.Parameters.AddWithValue("@rate", CStr(sperc(pos)(1)))
                    cmd.Parameters.AddWithValue("@taxamt", sperc(pos)(3))
                    cmd.Parameters.AddWithValue("@fdate", todt)
                    cmd.Parameters.AddWithValue("@tot", sperc(pos)(4))
                    cmd.ExecuteNonQuery()
                End If
            Next
        Next
        'End of Insert Detail
        cmd.Dispose()
        ' The local adapter, dataset and binding source are released before the shared ones are
        ' rebuilt.
        da.Dispose()
        ds.Dispose()
        bs.Dispose()

        ' Rebuilds ds3 and bi3 from perc201 for the date in title.TextBox26, so later lookups see
        ' the rows just written.
        cmd3 = New OleDbCommand
        da3 = New OleDbDataAdapter
        ds3 = New DataSet
        bi3 = New BindingSource

        cmd3.Connection = cn
        cmd3.CommandText = "select * from perc201 where [fdate] = ?"
        cmd3.Parameters.AddWithValue("@fdate", title.TextBox26.Text)
        cmd3.ExecuteNonQuery()
        da3.SelectCommand = cmd3
        da3.Fill(ds3, "perc201")
        bi3.DataSource = ds3
        bi3.DataMember = "perc201"

    End Sub

    ''' <summary>
    ''' Both outputs are zeroed first and then set from row j of dsperc. If the row's fdate matches
    ''' a fromdat through bi and ds marks it optn "1", the stored val includes tax and tax is
    ''' subtracted, e.g. 112.5 − 12.5 = 100. If the date is not found (-1) or has another optn, val
    ''' is taken as it is.
    ''' </summary>
    Sub GetGridTrnVal(ByRef dsperc As System.Data.DataSet, ByRef TmpTover As Double, ByRef TmpTx As Double)
        Dim tmpflg As Boolean
        tmpflg = True
        TmpTover = 0
        TmpTx = 0
        Dim fpos As Integer
        fpos = bi.Find("fromdat", dsperc.Tables(0).Rows(j).Item("fdate"))
        If fpos <> -1 Then
            If ds.Tables(0).Rows(fpos).Item("optn") = "1" Then
                tmpflg = False
            End If
        End If
        If tmpflg = True Then
            TmpTover = Val(dsperc.Tables(0).Rows(j).Item("val"))
            TmpTx = Val(dsperc.Tables(0).Rows(j).Item("taxamt"))
        Else
            TmpTx = Val(dsperc.Tables(0).Rows(j).Item("taxamt"))
            TmpTover = Val(dsperc.Tables(0).Rows(j).Item("val")) - TmpTx
        End If
    End Sub

    ''' <summary>
    ''' Adds a row and fills the row at Rows.Count − 2, one above the last. The CD heading gets code
    ''' 9999 "With Form"; any other heading gets 9998 "Without Form", with amount, rate and tax all
    ''' set to zero.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        grid1.Rows.Add(1)
        If Me.Label44.Text = "% wise Detail - Against CD - OUTPUT TAX" Then
            grid1.Item(0, grid1.Rows.Count - 2).Value = 9999
            grid1.Item(1, grid1.Rows.Count - 2).Value = "With Form"
            grid1.Item(2, grid1.Rows.Count - 2).Value = 0
            grid1.Item(3, grid1.Rows.Count - 2).Value = 0
            grid1.Item(4, grid1.Rows.Count - 2).Value = 0
        Else
            grid1.Item(0, grid1.Rows.Count - 2).Value = 9998
            grid1.Item(1, grid1.Rows.Count - 2).Value = "Without Form"
            grid1.Item(2, grid1.Rows.Count - 2).Value = 0
            grid1.Item(3, grid1.Rows.Count - 2).Value = 0
            grid1.Item(4, grid1.Rows.Count - 2).Value = 0
        End If
    End Sub

End Class
