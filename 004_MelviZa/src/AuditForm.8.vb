' Event handlers for an audit entry form. Most menu items choose a section by setting the shared
' RecFlg and then calling a loader such as FinResult, BTInfo or NewContDet, or they call an info
' routine directly. The report entry fills the Audit dataset with the GEN rows and copies them
' into the date and text boxes. Key handlers map function keys to the form's buttons and map
' Escape to the active menu strip. Print and sub-form items set shared flags, disable this form
' and show another form. Button1 joins the ticked pick-list entries into a text box and saves the
' list to a file.
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports EscapeSeq.ChangeColor
Partial Public Class AuditForm
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' Shared by the text boxes on the report panel. Return is swallowed. F10 and F6 both run
    ''' Button19 and then Button18, F9 runs only Button19, and F7 runs Button22.
    ''' </summary>
    Private Sub TextBox7_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox7.KeyDown, TextBox8.KeyDown, TextBox9.KeyDown, TextBox10.KeyDown, _
        TextBox11.KeyDown, TextBox12.KeyDown, TextBox13.KeyDown
        Select Case e.KeyCode
            Case Keys.Return
            Case Keys.F9
                Button19_Click(sender, e)
            Case Keys.F10
                Button19_Click(sender, e)
                Button18_Click(sender, e)
            Case Keys.F6
                Button19_Click(sender, e)
                Button18_Click(sender, e)
            Case Keys.F7
                Button22_Click(sender, e)
            ' Escape focuses the first visible strip, checking A, then B, then C, and selects its
            ' first item. The Enter sent afterwards opens that item, so the menu comes up in one
            ' keystroke.
            Case Keys.Escape
                If AMenuStrip.Visible Then
                    AMenuStrip.Focus()
                    AMenuStrip.Items(0).Select()
                ElseIf BMenuStrip.Visible Then
                    BMenuStrip.Focus()
                    BMenuStrip.Items(0).Select()
                Else
                    CMenuStrip111.Focus()
                    CMenuStrip111.Items(0).Select()
                End If
                My.Computer.Keyboard.SendKeys("{Enter}")
        End Select
    End Sub
    Private Sub ToolStripMenuItem55_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem55.Click
        REPORTToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem56_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem56.Click
        GenInfo()
    End Sub
    Private Sub ToolStripMenuItem61_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem61.Click
        PurchInfo()
    End Sub
    Private Sub ToolStripMenuItem62_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem62.Click
        SaleInfo()
    End Sub
    Private Sub ToolStripMenuItem72_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem72.Click
        ' RecFlg is the shared section key. It must be set before FinResult runs, because each
        ' menu item differs only in this value.
        RecFlg = "P31%"
        FinResult()
    End Sub
    Private Sub ToolStripMenuItem74_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem74.Click
        RecFlg = "P32%"
        FinResult()
    End Sub
    Private Sub ToolStripMenuItem76_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem76.Click
        Me.Close()
    End Sub
    Private Sub ToolStripMenuItem79_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem79.Click
        REPORTToolStripMenuItem_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem80_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem80.Click
        On Error Resume Next
        GenInfo()
    End Sub
    Private Sub ToolStripMenuItem85_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem85.Click
        PurchInfo()
    End Sub
    Private Sub ToolStripMenuItem86_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem86.Click
        SaleInfo()
    End Sub
    Private Sub ToolStripMenuItem96_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem96.Click
        RecFlg = "P31%"
        FinResult()
    End Sub
    Private Sub ToolStripMenuItem97_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem97.Click
        RecFlg = "P32%"
        FinResult()
    End Sub
    Private Sub ToolStripMenuItem98_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem98.Click
        RecFlg = "P33%"
        FinResult()
    End Sub
    Private Sub ToolStripMenuItem100_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem100.Click
        Me.Close()
    End Sub
    Private Sub ToolStripMenuItem101_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem101.Click, ToolStripMenuItem77.Click
        ' Also handles ToolStripMenuItem77. It opens the Windows calculator maximized with focus.
        Shell("calc.exe", AppWinStyle.MaximizedFocus)
    End Sub
    ''' <summary>
    ''' Loads the main-form rows with the flag value GEN%. It maps each GEN record found by its flg
    ''' column into one control: GEN2 and GEN3 into the two date boxes, and GEN4–6, GEN8–11, GEN25
    ''' and GEN26 into text boxes.
    ''' </summary>
    Private Sub REPORTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles REPORTToolStripMenuItem.Click
        Label9.Text = "FORM 217 - MAIN"
        RecFlg = "GEN%"
        Me.AuditTableAdapter.Fill(Me.AuditDs.Audit, "GEN%")
        Dim tpos As Integer = -1
        ' The index returned by Find is used directly as a row index into the table. That works
        ' only while the binding source holds the table rows in their own order, with no sort or
        ' filter applied.
        tpos = Me.AuditBindingSource.Find("flg", "GEN2")
        If Not IsDBNull(AuditDs.Tables(0).Rows(tpos).Item("DT1")) Then
            MaskedTextBox1.Text = Format(CDate(AuditDs.Tables(0).Rows(tpos).Item("DT1")), "dd/MM/yyyy")
        End If
        ' "  /  /" is an empty mask and 30/12/1899 is day zero of OLE automation dates, so both
        ' count as unset. Because + binds tighter than &, a year of "2023" gives "3103" & 2024 =
        ' "31032024", shown as 31/03/2024.
        If MaskedTextBox1.Text = "  /  /" Or MaskedTextBox1.Text = "30/12/1899" Then
            MaskedTextBox1.Text = CStr("3103" & Val(StartFrm.yr) + 1)
        End If
        tpos = -1
        tpos = Me.AuditBindingSource.Find("flg", "GEN3")
        If Not IsDBNull(AuditDs.Tables(0).Rows(tpos).Item("DT1")) Then
            MaskedTextBox2.Text = Format(CDate(AuditDs.Tables(0).Rows(tpos).Item("DT1")), "dd/MM/yyyy")
        End If
        If MaskedTextBox2.Text = "  /  /" Or MaskedTextBox2.Text = "30/12/1899" Then
            MaskedTextBox2.Text = CStr("3103" & Val(StartFrm.yr) + 1)
        End If
        tpos = -1
        tpos = Me.AuditBindingSource.Find("flg", "GEN4")
        ' The text boxes are guarded with -1 so a missing GEN row leaves the box as it was. The
        ' two date lookups above have no such check.
        If tpos <> -1 Then
            TextBox7.Text = AuditDs.Tables(0).Rows(tpos).Item("TXT1")
        End If
        tpos = -1
        tpos = Me.AuditBindingSource.Find("flg", "GEN5")
        If tpos <> -1 Then
            TextBox8.Text = AuditDs.Tables(0).Rows(tpos).Item("TXT1")
        End If
        tpos = -1
        tpos = Me.AuditBindingSource.Find("flg", "GEN6")
        If tpos <> -1 Then
            TextBox9.Text = AuditDs.Tables(0).Rows(tpos).Item("TXT1")
        End If
        tpos = -1
        tpos = Me.AuditBindingSource.Find("flg", "GEN8")
        If tpos <> -1 Then
            TextBox10.Text = AuditDs.Tables(0).Rows(tpos).Item("TXT1")
        End If
        tpos = -1
        tpos = Me.AuditBindingSource.Find("flg", "GEN9")
        If tpos <> -1 Then
            TextBox11.Text = AuditDs.Tables(0).Rows(tpos).Item("TXT1")
        End If
        tpos = -1
        tpos = Me.AuditBindingSource.Find("flg", "GEN10")
        If tpos <> -1 Then
            TextBox12.Text = AuditDs.Tables(0).Rows(tpos).Item("TXT1")
        End If
        tpos = -1
        tpos = Me.AuditBindingSource.Find("flg", "GEN11")
        If tpos <> -1 Then
            TextBox13.Text = AuditDs.Tables(0).Rows(tpos).Item("TXT1")
        End If
        tpos = -1
        tpos = Me.AuditBindingSource.Find("flg", "GEN25")
        If tpos <> -1 Then
            TextBox14.Text = AuditDs.Tables(0).Rows(tpos).Item("TXT1")
        End If
        tpos = -1
        tpos = Me.AuditBindingSource.Find("flg", "GEN26")
        If tpos <> -1 Then
            TextBox15.Text = AuditDs.Tables(0).Rows(tpos).Item("TXT1")
        End If
        ' MenuDis runs before the panels are switched, so the menu is locked and Button18 reads
        ' "F6. Back" while the entry panel is open.
        MenuDis()
        Panel8.Visible = True
        Button19.Text = "F9. NEXT"
        Button22.Visible = False
        Panel8.BringToFront()
        Panel4.Visible = True
        Panel5.Visible = True
        Panel6.Visible = False
        Panel7.Visible = False
        ' Panels 4 and 5 are shown and 6 and 7 are hidden to give the first page of the main form.
        ' Button22 stays hidden on this page.
        MaskedTextBox1.Focus()

    End Sub
    Private Sub PARTIToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PARTIToolStripMenuItem.Click
        GenInfo()
    End Sub
    Private Sub MANUFACTURINGRESULTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MANUFACTURINGRESULTToolStripMenuItem.Click
        ManfInfo()
    End Sub
    Private Sub TRADINGRESULTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles TRADINGRESULTToolStripMenuItem.Click
        TradInfo()
    End Sub
    Private Sub PURCHASEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles PURCHASEToolStripMenuItem.Click
        PurchInfo()
    End Sub
    Private Sub SALESToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SALESToolStripMenuItem.Click
        SaleInfo()
    End Sub
    Private Sub STATEMENTSOFCAPITALASSETSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles STATEMENTSOFCAPITALASSETSToolStripMenuItem.Click
        CapAssInfo()
    End Sub
    Private Sub STATEMENTSOFCONSIGNMENTBTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles STATEMENTSOFCONSIGNMENTBTToolStripMenuItem.Click
        RecFlg = "P42%"
        BTInfo()
        ' Moves to the second record of the loaded set, which needs at least two rows. The same
        ' step follows BTInfo for P46%.
        AuditBindingSource.Position = 1
    End Sub
    Private Sub STATEMENTSOFTRANSFERGOODSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles STATEMENTSOFTRANSFERGOODSToolStripMenuItem.Click
        GdsTransferInfo()
    End Sub
    Private Sub STATEMENTSOFINPUTTAXCREDITToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles STATEMENTSOFINPUTTAXCREDITToolStripMenuItem.Click
        IPCrdtInfo()
    End Sub
    Private Sub STATEMENTSOFWORKCONTRACTToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles STATEMENTSOFWORKCONTRACTToolStripMenuItem.Click
        RecFlg = "P451%"
        NewContDet()
    End Sub
    ''' <summary>
    ''' Builds the work-contract grid for RecFlg P451% or P452%. It has four visible rows: pending,
    ''' new, total and closing. Two hidden rows carry each column's Flg and id.
    ''' </summary>
    Sub NewContDet()
        MenuDis()
        Panel8.Visible = False
        Panel1.Visible = False
        Label8.Visible = False
        Label9.Text = Me.PARTIVToolStripMenuItem.Text & "-" & Me.STATEMENTSOFWORKCONTRACTToolStripMenuItem.Text
        ' Reloads the dataset for the current RecFlg, so the callers must set RecFlg before
        ' calling this method.
        Me.AuditTableAdapter.Fill(Me.AuditDs.Audit, RecFlg)
        ' Rows.Clear followed by Add(6) rebuilds a fixed six-row layout on every call. No rows are
        ' left over from the earlier section.
        DGrdNewEnt.Rows.Clear()
        DGrdNewEnt.Rows.Add(6)
        DGrdNewEnt.Rows(4).Visible = False
        DGrdNewEnt.Rows(5).Visible = False
        DGrdNewEnt.Item("DGrdPert", 0).Value = "Pending Contracts as on 1st April"
        DGrdNewEnt.Item("DGrdPert", 1).Value = "New Contract Under taken during the year"
        DGrdNewEnt.Item("DGrdPert", 2).Value = "Total"
        DGrdNewEnt.Item("DGrdPert", 3).Value = "Contracts Pending as on 31st March"
        DGrdNewEnt.Item("DGrdPert", 4).Value = ""
        DGrdNewEnt.Item("DGrdPert", 5).Value = ""
        ' Table rows are read from index 1 upward. Each column that is filled uses up one table
        ' row, and row 0 is never placed in the grid.
        Dim j As Integer = 1
        For i = 2 To DGrdNewEnt.Columns.Count - 1
            ' For P451% columns 6 and 7 are skipped and left empty, so they take no table row. For
            ' example, with columns 2–7, P451% fills columns 2–5 from table rows 1–4, while P452%
            ' fills columns 2–7 from rows 1–6.
            If (RecFlg = "P451%" And i <> 6 And i <> 7) Or RecFlg = "P452%" Then
                DGrdNewEnt.Item(i, 0).Value = Val(AuditDs.Tables(0).Rows(j).Item("Amt1").ToString)
                DGrdNewEnt.Item(i, 1).Value = Val(AuditDs.Tables(0).Rows(j).Item("Amt2").ToString)
                DGrdNewEnt.Item(i, 2).Value = Val(AuditDs.Tables(0).Rows(j).Item("Amt3").ToString)
                ' The closing-pending row is taken from the text column txt1 through Val.
                ' Non-numeric text therefore shows as 0 or as its leading number.
                DGrdNewEnt.Item(i, 3).Value = Val(AuditDs.Tables(0).Rows(j).Item("txt1").ToString)
                DGrdNewEnt.Item(i, 4).Value = AuditDs.Tables(0).Rows(j).Item("Flg").ToString
                DGrdNewEnt.Item(i, 5).Value = AuditDs.Tables(0).Rows(j).Item("id").ToString
                j = j + 1
            End If
        Next
        ' Amt4 of table row 1 unchecks the box only when its text is exactly "0". Any other value,
        ' including DBNull (whose ToString is empty), checks it.
        CheckBox2.Checked = IIf(AuditDs.Tables(0).Rows(1).Item("Amt4").ToString = "0", False, True)
        ' The deduction and taxable-turnover columns show only for the not-lump-sum variant. P452%
        ' also replaces the heading set above.
        If RecFlg = "P452%" Then
            DGrdNewEnt.Columns("DGrdDed").Visible = True
            DGrdNewEnt.Columns("DGrdTxTover").Visible = True
            Label9.Text = Me.PARTIVToolStripMenuItem.Text & "-" & Me.STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem.Text
        ElseIf RecFlg = "P451%" Then
            DGrdNewEnt.Columns("DGrdDed").Visible = False
            DGrdNewEnt.Columns("DGrdTxTover").Visible = False
        End If
        PnlNewEnt.Visible = True
        PnlNewEnt.BringToFront()
        DGrdNewEnt.Focus()
    End Sub
    Private Sub STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles STATEMENTSOFWORKCONTRACTNOTFORLUMPSUMToolStripMenuItem.Click
        RecFlg = "P452%"
        NewContDet()
    End Sub
    Private Sub INFORMATIONOFVATINCENTIVESToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles INFORMATIONOFVATINCENTIVESToolStripMenuItem.Click
        RecFlg = "P46%"
        BTInfo()
        AuditBindingSource.Position = 1
    End Sub
    Private Sub SUMMARYRESULTOFTAXToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles SUMMARYRESULTOFTAXToolStripMenuItem.Click
        RecFlg = "P51%"
        FinResult()
        AuditBindingSource.Position = 1
        ' Highlights the second grid row to match the binding position. This needs FinResult to
        ' have produced at least two rows.
        DataGridView1.Rows(1).Selected = True
    End Sub
    Private Sub DETAILSOFREFUNDSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles DETAILSOFREFUNDSToolStripMenuItem.Click
        RecFlg = "P52%"
        FinResult()
        AuditBindingSource.Position = 1
        DataGridView1.Rows(1).Selected = True
    End Sub
    Private Sub STATEMENTOFTAXESToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles STATEMENTOFTAXESToolStripMenuItem.Click
        RecFlg = "P53%"
        FinResult()
        AuditBindingSource.Position = 1
        DataGridView1.Rows(1).Selected = True
    End Sub
    Private Sub EXITToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles EXITToolStripMenuItem.Click
        Me.Close()
    End Sub
    Private Sub CToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CToolStripMenuItem.Click
        Shell("calc.exe", AppWinStyle.MaximizedFocus)
    End Sub
    ''' <summary>
    ''' Return sends Tab so entry moves to the next control. Unlike the handler above, F10 runs only
    ''' Button19 and F6 runs Button22.
    ''' </summary>
    Private Sub TextBox14_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TextBox14.KeyDown, TextBox15.KeyDown
        Select Case e.KeyCode
            Case Keys.Return
                My.Computer.Keyboard.SendKeys("{Tab}")
            Case Keys.F10
                Button19_Click(sender, e)
            Case Keys.F6
                Button22_Click(sender, e)
            Case Keys.Escape
                If AMenuStrip.Visible Then
                    AMenuStrip.Focus()
                    AMenuStrip.Items(0).Select()
                ElseIf BMenuStrip.Visible Then
                    BMenuStrip.Focus()
                    BMenuStrip.Items(0).Select()
                Else
                    CMenuStrip111.Focus()
                    CMenuStrip111.Items(0).Select()
                End If
                My.Computer.Keyboard.SendKeys("{Enter}")
        End Select
    End Sub
    ''' <summary>
    ''' The three notes entries differ only in NtsFlg, which is 1, 2 or 3. The notes form is shown
    ''' first and this form is then disabled, which keeps input on the notes form.
    ''' </summary>
    Private Sub Button25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button25.Click
        On Error Resume Next
        NtsFlg = 1
        FrmNotes.Show()
        Me.Enabled = False
    End Sub
    Private Sub ToolStripMenuItem63_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem63.Click
        ' AuditQuan opens with this form disabled. The same pattern is used for AuditAnnx and
        ' AuditGoods below.
        Me.Enabled = False
        AuditQuan.Show()
    End Sub
    Private Sub OBTAINFROMCOMMERCIALTAXOFFICERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) _
    Handles OBTAINFROMCOMMERCIALTAXOFFICERToolStripMenuItem.Click, ToolStripMenuItem88.Click, ToolStripMenuItem112.Click
        Me.Enabled = False
        ' FrmType is set before Show, and the three annexure items pass 1, 2 or 3. Each of these
        ' handlers is also wired to two more menu items.
        AuditAnnx.FrmType = 1
        AuditAnnx.Show()
    End Sub
    Private Sub ISSUEDBYTHEDEALERToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles ISSUEDBYTHEDEALERToolStripMenuItem.Click, ToolStripMenuItem89.Click, ToolStripMenuItem113.Click
        Me.Enabled = False
        AuditAnnx.FrmType = 2
        AuditAnnx.Show()
    End Sub
    Private Sub RECEIVEDONTHESALESOFGOODSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
    Handles RECEIVEDONTHESALESOFGOODSToolStripMenuItem.Click, ToolStripMenuItem90.Click, ToolStripMenuItem114.Click
        Me.Enabled = False
        AuditAnnx.FrmType = 3
        AuditAnnx.Show()
    End Sub
    Private Sub ToolStripMenuItem64_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
       Handles ToolStripMenuItem64.Click, ToolStripMenuItem91.Click, ToolStripMenuItem115.Click
        Me.Enabled = False
        ' Enttype is set before Show, and the two commodity lists pass 1 or 2.
        AuditGoods.Enttype = 1
        AuditGoods.Show()
    End Sub
    Private Sub LISTOFCOMMODITIESPURCHASEToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles LISTOFCOMMODITIESPURCHASEToolStripMenuItem.Click, ToolStripMenuItem92.Click, ToolStripMenuItem116.Click
        Me.Enabled = False
        AuditGoods.Enttype = 2
        AuditGoods.Show()
    End Sub
    Private Sub ToolStripMenuItem65_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ToolStripMenuItem65.Click, ToolStripMenuItem94.Click, ToolStripMenuItem118.Click
        ' Reuses the first notes handler, so these items set NtsFlg to 1.
        Me.Button25_Click(sender, e)
    End Sub
    Private Sub ToolStripMenuItem81_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ToolStripMenuItem81.Click, ToolStripMenuItem102.Click, ToolStripMenuItem119.Click
        NtsFlg = 2
        FrmNotes.Show()
        Me.Enabled = False
    End Sub
    Private Sub ToolStripMenuItem66_Click(ByVal sender As Object, ByVal e As System.EventArgs) _
        Handles ToolStripMenuItem66.Click, ToolStripMenuItem103.Click, ToolStripMenuItem120.Click
        NtsFlg = 3
        FrmNotes.Show()
        Me.Enabled = False
    End Sub
    ''' <summary>
    ''' The twelve print items form a grid: FlagRep is AuditRep, AUDITB or AUDITA, and PrnType is
    ''' empty, FORM217, WTHTANNX or ANNEXURES. Every handler runs cl.setdata before showing Printf.
    ''' </summary>
    Private Sub PRINTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTToolStripMenuItem.Click
        Me.Enabled = False
        cl.setdata()
        ' PrnType is shared, so it is assigned on every path. Otherwise a value from an earlier
        ' print choice would carry into this one.
        PrnType = ""
        Printf.FlagRep = "AuditRep"
        Printf.Show()
    End Sub
    Private Sub ToolStripMenuItem69_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem69.Click
        Me.Enabled = False
        cl.setdata()
        Printf.FlagRep = "AuditRep"
        PrnType = "FORM217"
        Printf.Show()
    End Sub
    Private Sub ToolStripMenuItem68_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem68.Click
        Me.Enabled = False
        cl.setdata()
        Printf.FlagRep = "AuditRep"
        PrnType = "WTHTANNX"
        Printf.Show()
    End Sub
    Private Sub ToolStripMenuItem70_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem70.Click
        Me.Enabled = False
        cl.setdata()
        Printf.FlagRep = "AuditRep"
        PrnType = "ANNEXURES"
        Printf.Show()
    End Sub
    Private Sub ToolStripMenuItem105_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem105.Click
        Me.Enabled = False
        cl.setdata()
        PrnType = ""
        Printf.FlagRep = "AUDITB"
        Printf.Show()
    End Sub
    Private Sub ToolStripMenuItem104_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem104.Click
        Me.Enabled = False
        cl.setdata()
        Printf.FlagRep = "AUDITB"
        PrnType = "FORM217"
        Printf.Show()
    End Sub
    Private Sub ToolStripMenuItem106_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem106.Click
        Me.Enabled = False
        cl.setdata()
        Printf.FlagRep = "AUDITB"
        PrnType = "WTHTANNX"
        Printf.Show()
    End Sub
    Private Sub ToolStripMenuItem107_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem107.Click
        Me.Enabled = False
        cl.setdata()
        Printf.FlagRep = "AUDITB"
        PrnType = "ANNEXURES"
        Printf.Show()
    End Sub

    Private Sub ToolStripMenuItem123_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem123.Click
        Me.Enabled = False
        cl.setdata()
        PrnType = ""
        Printf.FlagRep = "AUDITA"
        Printf.Show()
    End Sub
    Private Sub ToolStripMenuItem122_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem122.Click
        Me.Enabled = False
        cl.setdata()
        Printf.FlagRep = "AUDITA"
        PrnType = "FORM217"
        Printf.Show()
    End Sub
    Private Sub ToolStripMenuItem124_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem124.Click
        Me.Enabled = False
        cl.setdata()
        Printf.FlagRep = "AUDITA"
        PrnType = "WTHTANNX"
        Printf.Show()
    End Sub
    Private Sub ToolStripMenuItem125_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem125.Click
        Me.Enabled = False
        cl.setdata()
        Printf.FlagRep = "AUDITA"
        PrnType = "ANNEXURES"
        Printf.Show()
    End Sub
    ''' <summary>
    ''' Has an effect only while Label8 is visible, and hiding Label8 makes later calls do nothing.
    ''' It disables one visible strip, checking C, then B, then A, which is the reverse of the
    ''' Escape order.
    ''' </summary>
    Sub MenuDis()
        If Label8.Visible Then
            If CMenuStrip111.Visible Then
                CMenuStrip111.Enabled = False
            ElseIf BMenuStrip.Visible Then
                BMenuStrip.Enabled = False
            ElseIf AMenuStrip.Visible Then
                AMenuStrip.Enabled = False
            End If
            Label8.Visible = False
            Button18.Text = "F6. Back"
            Button18.BackColor = Color.LightGreen
            Button18.ForeColor = Color.DarkBlue
        End If
    End Sub
    ''' <summary>
    ''' Commits the pick-list panel. SelFlg picks the target: 0 is TextBox7, 1 is TextBox8 and 2 is
    ''' TextBox2. CheckBox1 replaces the target's text; when it is clear, a space is added and the
    ''' new items are appended.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim z As Integer = 0
        ' Holds 51 lines (indexes 0 to 50), which bounds the grid to 51 data rows. Rows with a
        ' blank name leave their slot as Nothing.
        Dim LineArr(50) As String
        If SelFlg = 0 Then
            If CheckBox1.Checked Then
                TextBox7.Text = ""
            Else
                TextBox7.Text &= Space(1)
            End If
            ' The loop stops at Count - 2, which skips the grid's trailing new-row placeholder.
            For i = 0 To DataGridView3.Rows.Count - 2
                ' Under late binding, a Nothing cell compares equal to "", so unnamed rows are
                ' skipped for both the joined text and the saved list.
                If DataGridView3.Item(1, i).Value <> "" Then
                    If DataGridView3.Item(0, i).Value = True Then
                        ' Only ticked rows are joined, and z counts them. Every named row is still
                        ' saved, so the file keeps the whole list whatever is ticked.
                        TextBox7.Text += DataGridView3.Item(1, i).Value + ", "
                        z = z + 1
                    End If
                    LineArr(i) = DataGridView3.Item(1, i).Value.ToString
                End If
            Next
            ' Writes the full list back to the data directory. FillGrd reads from this file when
            ' the panel opens again.
            System.IO.File.WriteAllLines(StartFrm.StrDataDir & "\" & "Adt1File.adt", LineArr)
            If TextBox7.Text.Length > 0 And z > 0 Then
                ' Removes the trailing ", " only when something was joined. For example, "A, B, "
                ' has length 6, and Mid(…,1,4) gives "A, B". With nothing ticked, the added space
                ' stays.
                TextBox7.Text = Mid(TextBox7.Text, 1, TextBox7.Text.Length - 2)
            End If
        ElseIf SelFlg = 1 Then
            If CheckBox1.Checked Then
                TextBox8.Text = ""
            Else
                TextBox8.Text &= Space(1)
            End If
            For i = 0 To DataGridView3.Rows.Count - 2
                If DataGridView3.Item(1, i).Value <> "" Then
                    If DataGridView3.Item(0, i).Value = True Then
                        TextBox8.Text += DataGridView3.Item(1, i).Value + ", "
                        z = z + 1
                    End If
                    LineArr(i) = DataGridView3.Item(1, i).Value.ToString
                End If
            Next
            System.IO.File.WriteAllLines(StartFrm.StrDataDir & "\" & "Adt2File.adt", LineArr)
            If TextBox8.Text.Length > 0 And z > 0 Then
                TextBox8.Text = Mid(TextBox8.Text, 1, TextBox8.Text.Length - 2)
            End If
        ElseIf SelFlg = 2 Then
            If CheckBox1.Checked Then
                TextBox2.Text = ""
            Else
                TextBox2.Text &= Space(1)
            End If
            For i = 0 To DataGridView3.Rows.Count - 2
                If DataGridView3.Item(1, i).Value <> "" Then
                    If DataGridView3.Item(0, i).Value = True Then
                        TextBox2.Text += DataGridView3.Item(1, i).Value + ", "
                        z = z + 1
                    End If
                    LineArr(i) = DataGridView3.Item(1, i).Value.ToString
                End If
            Next
            ' SelFlg 2 uses the same Adt1File.adt list as SelFlg 0.
            System.IO.File.WriteAllLines(StartFrm.StrDataDir & "\" & "Adt1File.adt", LineArr)
            If TextBox2.Text.Length > 0 And z > 0 Then
                TextBox2.Text = Mid(TextBox2.Text, 1, TextBox2.Text.Length - 2)
            End If
        End If
        ' Closing the pick panel re-enables Panel8. Button2 does the same without changing any
        ' text box or file.
        Panel9.Visible = False
        Panel8.Enabled = True
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Panel9.Visible = False
        Panel8.Enabled = True
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Loads the saved list into the pick grid and points the later Button1 commit at TextBox7.
        FillGrd("\Adt1File.adt")
        SelFlg = 0
    End Sub
End Class
