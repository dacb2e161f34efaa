' Per-dealer workspace window, opened from the Assessessel selector form. On Load, loadfunc hides
' the window and binds the payment adapter and CmdPaid to Assessessel's connection. It then loads
' path and printer settings through setvar, fills the header labels from Assessessel's controls
' and enables or disables menu items by return type before showing the window maximised. Nearly
' every menu handler disables this form, sets a shared selector (FlagForm, Printf.FlagRep,
' flag210, flagletter, flagcom) where one is needed, and then shows another form. On closing it
' writes an "EXIT" work-done row, stamps the dealer's LastWorkingDate and shows Assessessel again.
Partial Public Class Assesses
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Copies the first row of SetPathDs table 0 into shared variables, so SetPathDs must be filled
    ''' before this runs; loadfunc fills it just before the call. With On Error Resume Next, a
    ''' missing column or an empty table leaves that variable unchanged and moves on to the next
    ''' line.
    ''' </summary>
    Sub setvar()
        On Error Resume Next
        ' Only row 0 is read; any further rows in the settings table are ignored.
        software = SetPathDs.Tables(0).Rows(0)("software")
        email = SetPathDs.Tables(0).Rows(0)("email")
        explorer = SetPathDs.Tables(0).Rows(0)("explorer")
        letter = SetPathDs.Tables(0).Rows(0)("letter")
        ' Several columns fill variables with different names (filemanager into file, defprinter
        ' into defprint, dpchar into dchar), so searching for the column name will not find the
        ' variable.
        file = SetPathDs.Tables(0).Rows(0)("filemanager")
        backup = SetPathDs.Tables(0).Rows(0)("backup")
        defprint = SetPathDs.Tables(0).Rows(0)("defprinter")
        ' The d-prefixed and w-prefixed columns are read into two parallel sets of variables
        ' (dlen/dtop/dlft and wlen/wtop/wlft).
        dlen = (SetPathDs.Tables(0).Rows(0)("dlength"))
        dtop = (SetPathDs.Tables(0).Rows(0)("dtop"))
        dlft = (SetPathDs.Tables(0).Rows(0)("dleft"))
        dchar = SetPathDs.Tables(0).Rows(0)("dpchar")
        dport = SetPathDs.Tables(0).Rows(0)("dport")
        pname = SetPathDs.Tables(0).Rows(0)("wprinter")
        wlen = (SetPathDs.Tables(0).Rows(0)("wlength"))
        wtop = (SetPathDs.Tables(0).Rows(0)("wtop"))
        wlft = (SetPathDs.Tables(0).Rows(0)("wleft"))
    End Sub

    ''' <summary>
    ''' Each closing step runs in order, and On Error Resume Next skips any step that fails, so
    ''' Assessessel.Show at the end still runs if the database writes fail.
    ''' </summary>
    Private Sub Assesses_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        On Error Resume Next
        ' workdone runs before the insert, which reads Assessessel's pcname, did, dname, dt and tm
        ' fields and tags the row "EXIT" with StartFrm.user.
        Assessessel.workdone()
        Assessessel.WorkdoneTableAdapter.InsertQuery(Assessessel.pcname, Assessessel.did, Assessessel.dname, Assessessel.dt, Assessessel.tm, "EXIT", StartFrm.user)
        Assessessel.closecassesses()
        ' The date is written as dd/MM/yyyy text: a two-digit day, then the month, then the
        ' four-digit year. The dealer id is passed as the positional "?" parameter.
        cmd2.CommandText = "update assesses set [LastWorkingDate] = '" & Format(Today, "dd/MM/yyyy") & "' where [id] = ?"
        ' cmd2 is shared, so its parameters are cleared both before and after use to keep a stale
        ' value from binding to this query or the next one.
        cmd2.Parameters.Clear()
        cmd2.Parameters.AddWithValue("?", Assessessel.id)
        cmd2.ExecuteNonQuery()
        cmd2.Parameters.Clear()
        closec()
        Assessessel.Show()
    End Sub
    ''' <summary>
    ''' Builds the dealer workspace. The window stays hidden while connections, labels and menus are
    ''' prepared, and it is maximised and shown only at the end.
    ''' </summary>
    Sub loadfunc()
        Me.Hide()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir) 'To adjust screen resolution
        cls2.DealerID = Assessessel.id
        ' Dir returns an empty string when the file is absent. The DEALDATA update therefore runs
        ' only when <StrDataDir>\data\<yr>\<id><UpDtFileName> does not yet exist.
        If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & Assessessel.id & UpDtFileName, FileAttribute.Normal) = "" Then
            dbcl.StrDataDir = StartFrm.StrDataDir
            dbcl.yr = StartFrm.yr
            dbcl.StrPath = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & Assessessel.id
            ' dbcl's directory, year, path and Lent are all set before UpdateTable is called.
            dbcl.Lent = 0
            dbcl.UpdateTable("DEALDATA")
        End If
        Try
            Me.PaiddetTableAdapter.Connection.Dispose()   'IMP for Concurrency Exception
            ' After this, PaiddetTableAdapter and CmdPaid share Assessessel.cn with the selector
            ' form. If any step fails, the exception is caught and ignored, and paiddet is left
            ' unfilled.
            Me.PaiddetTableAdapter.Connection = Assessessel.cn
            Me.CmdPaid.Connection = Assessessel.cn
            Me.PaiddetTableAdapter.FillById(Me.Paymentds.paiddet, Assessessel.id)
        Catch ex As Exception
        End Try

        ' ComboBox3 accepts either spelling to set quarterly mode (RetType 2), which also disables
        ' both EFORM 203/204 items. Any other text gives RetType 1. RetType later picks the
        ' (Q)/(M) suffix.
        If Assessessel.ComboBox3.Text = "Quaterly" Or Assessessel.ComboBox3.Text = "Quarterly" Then
            RetType = 2
            EFORM203ExemptionToolStripMenuItem.Enabled = False
            EFORM204DefermentOfTaxToolStripMenuItem.Enabled = False
        Else
            RetType = 1
        End If
        ' Saves Assessessel's binding position before checkfordb and open_connection run, so it
        ' can be restored afterwards. If the read fails, id stays 0 and the restore moves to the
        ' first record.
        Dim id As Integer
        Try
            id = Assessessel.AssessesBindingSource.Position
        Catch ex As Exception
        End Try
        Call checkfordb()
        Try
            ' The settings adapter uses cn5, not Assessessel's connection. Any failure in the fill
            ' or in setvar is ignored, and the previous setting values stay in place.
            Me.SetPathTableAdapter.Connection = cn5
            Me.SetPathTableAdapter.Fill(Me.SetPathDs.Setpath)
            setvar()
        Catch ex As Exception
        End Try
        ' Only when flag is 2 is the dealer label refreshed. The contact number then takes the
        ' first non-empty value of TextBox26, TextBox10 and TextBox22. For example, if TextBox26
        ' is blank and TextBox10 holds a number, TextBox10 is used.
        If flag = 2 Then
            dealer.TextAlign = ContentAlignment.MiddleCenter
            dealer.Text = Assessessel.TextBox7.Text
            contactno.Text = Assessessel.TextBox26.Text
            If contactno.Text = "" Then contactno.Text = Assessessel.TextBox10.Text
            If contactno.Text = "" Then contactno.Text = Assessessel.TextBox22.Text
        End If
        ' Centering runs for every flag value. The division yields a Double that is rounded into
        ' Left: a panel of 801 and a label of 300 give 250.5, which rounds to even as 250.
        dealer.Left = (Panel1.Width - dealer.Width) / 2
        ' Because + binds tighter than &, the year is incremented before concatenation, so a year
        ' Y shows as "Y-(Y+1)".
        Fyear.Text = StartFrm.yr & "-" & StartFrm.yr + 1
        Label33.Text = Format(Today, "dd/MM/yyyy")
        tin = Assessessel.TextBox21.Text
        tinno1.Text = Assessessel.TextBox21.Text
        FileNo.Text = Assessessel.TextBox20.Text

        ' ComboBox6 index 1 means lumpsum. For example, index 1 with quarterly gives "Lumpsum
        ' (Q)", and any other index with monthly gives "Regular (M)". ToolStripMenuItem12 later
        ' tests the leading "R" of this text.
        If Assessessel.ComboBox6.SelectedIndex = 1 Then
            returntype.Text = "Lumpsum " & IIf(RetType = 2, "(Q)", "(M)")
        Else
            returntype.Text = "Regular " & IIf(RetType = 2, "(Q)", "(M)")
        End If

        open_connection()

        Try
            ' Restores the position saved before the connection calls. A failure here is ignored.
            Assessessel.AssessesBindingSource.Position = id
        Catch ex As Exception
        End Try
        ' setmenu runs before the lumpsum block below, so the Enabled values set there override
        ' whatever setmenu assigned to the same items.
        Call ChkDealPaidDet()
        setmenu()
        ' The lumpsum and regular branches disable each other's form entries. LUMPSUMSTATEMENT is
        ' set explicitly in both branches, so its state always follows ComboBox6.
        If Assessessel.ComboBox6.SelectedIndex = 1 Then
            FORM201ToolStripMenuItem.Enabled = False
            ToolStripMenuItem1.Enabled = False
            FORM201ToolStripMenuItem1.Enabled = False
            FORM201AToolStripMenuItem.Enabled = False
            FORM201BToolStripMenuItem.Enabled = False
            FORM201CToolStripMenuItem.Enabled = False
            FORM201A201B201CBLANKFORINONEPAGEToolStripMenuItem.Enabled = False
            FORM205ToolStripMenuItem.Enabled = False
            FORM205AToolStripMenuItem.Enabled = False
            VATSTATEMENTToolStripMenuItem.Enabled = False
            ANNEXURESFORRETURNFORM201ToolStripMenuItem.Enabled = False
            ERETURNToolStripMenuItem.Enabled = False
            LUMPSUMSTATEMENTToolStripMenuItem.Enabled = True
            AUTODATAFROMANNUALRETURNToolStripMenuItem.Enabled = False
        Else
            TURNOVERANDTAXESLUMPSUMTAXToolStripMenuItem.Enabled = False
            FORM202ToolStripMenuItem.Enabled = False
            ToolStripMenuItem9.Enabled = False
            ToolStripMenuItem10.Enabled = False
            ToolStripMenuItem13.Enabled = False
            FORM202A202B202CBLANKINONEPAGEToolStripMenuItem.Enabled = False
            ANNEXUREFORRETURNFORM202ToolStripMenuItem.Enabled = False
            LUMPSUMSTATEMENTToolStripMenuItem.Enabled = False
        End If
        pnlsumm.Visible = False
        Dim gp As New Drawing2D.GraphicsPath
        cl.multicolor(Me, Color.Pink, Color.WhiteSmoke)
        ' Maximising and showing here reverse the Me.Hide at the start of loadfunc.
        Me.WindowState = FormWindowState.Maximized
        Me.Show()
    End Sub

    Private Sub Assesses_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape asks to exit only while Button1 or Button8 has focus and the menu strip does not.
        ' In all other cases the key is ignored here.
        If Not MenuStrip1.Focused And (Button1.Focused Or Button8.Focused) Then
            If e.KeyCode = Keys.Escape Then
                If MsgBox("Want to Exit ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then Me.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' After loadfunc, focus moves to the menu strip and the MASTER item is selected, so keyboard
    ''' navigation starts on the menu.
    ''' </summary>
    Private Sub Assesses_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call loadfunc()
        Call MenuStrip1.Focus()
        Call MASTERToolStripMenuItem1.Select()
    End Sub
    ''' <summary>
    ''' Entries that open the shared title form set FlagForm first to choose the entry screen.
    ''' Values used in this file are 1, 4, 5 and 50–55.
    ''' </summary>
    Private Sub FORM201ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles FORM201ToolStripMenuItem.Click
        Me.Enabled = False
        FlagForm = 1
        title.Show()
    End Sub


    Private Sub CHALLANDETAILSToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CHALLANDETAILSToolStripMenuItem.Click
        Me.Enabled = False
        ' Some entries hide title.GroupBox4 before showing it (FlagForm 4, 5, 50, 51, 52). The
        ' others (1, 53, 54, 55) leave it as it is, and nothing in this file sets it back to
        ' visible.
        title.GroupBox4.Visible = False
        FlagForm = 5
        title.Show()
    End Sub

    Private Sub SALESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SALESToolStripMenuItem.Click
        Me.Enabled = False
        sales.Show()
    End Sub

    Private Sub PURCHASEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PURCHASEToolStripMenuItem.Click
        Me.Enabled = False
        purchase.Show()
    End Sub

    Private Sub CLOSINGSTOCKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLOSINGSTOCKToolStripMenuItem.Click
        ' FlagForm is set before the disable, and each step has its own Try, so title still opens
        ' even if disabling this form throws.
        FlagForm = 4
        Try
            Me.Enabled = False
        Catch ex As Exception
        End Try
        Try

            title.GroupBox4.Visible = False
            title.Show()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FORM103ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM103ToolStripMenuItem.Click
        ' Report entries call cl.setdata before disabling this form and showing the target form.
        ' The later Printf handlers repeat the same order.
        cl.setdata()
        Me.Enabled = False
        Cancel.Show()
    End Sub

    Private Sub FORM105ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM105ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        f105.Show()
    End Sub

    ''' <summary>
    ''' Wired to ToolStripMenuItem11, not to an item matching the handler's name.
    ''' </summary>
    Private Sub FORM106ToolStripMenuItem_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem11.Click
        cl.setdata()
        Me.Enabled = False
        manager.Show()
    End Sub

    Private Sub FORM107ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM107ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        BankRep.Show()
    End Sub

    Private Sub FORM108ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM108ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        ' Printf serves many reports, and FlagRep must be set before Show to select one. Values
        ' used here include "Form108", "Form202", "Form207", "CST", "Form203", "Form204",
        ' "Form214A", the 400-, 500-, 600- and 700-series forms and "Form201".
        Printf.FlagRep = "Form108"
        Printf.Show()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Refreshes the clock label on every tick.
        Label34.Text = TimeOfDay
        Try
            ' The loop starts at 1, so menuss(0) never gets the menuh MouseDown handler. If menuss
            ' is Nothing, the exception is caught and the loop is skipped.
            For curri = 1 To menuss.Length - 1
                AddHandler menuss(curri).MouseDown, AddressOf menuh
            Next
        Catch ex As Exception
        End Try
    End Sub


    Private Sub TURNOVERANDTAXESLUMPSUMTAXToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TURNOVERANDTAXESLUMPSUMTAXToolStripMenuItem.Click
        Me.Enabled = False
        FlagForm = 53
        title.Show()
    End Sub

    Private Sub FORM209ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM209ToolStripMenuItem.Click
        Me.Enabled = False
        exemp.Show()
    End Sub

    ''' <summary>
    ''' Bound to Button1 despite its name. It calls closec and re-enables Assessessel; Me.Close then
    ''' raises FormClosing, which logs the exit, calls closec again and shows Assessessel.
    ''' </summary>
    Private Sub Button6_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        closec()
        Assessessel.Enabled = True
        Me.Close()
    End Sub

    Private Sub FORM310ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM210ToolStripMenuItem.Click
        Me.Enabled = False
        ' flag210 selects the lumpsum form's variant: 1 for FORM210, 2 for 210A and 3 for 210B.
        flag210 = 1
        lumpsum.Show()
    End Sub

    Private Sub FORM306ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM306ToolStripMenuItem.Click
        Me.Enabled = False
        permite.Show()
    End Sub

    Private Sub FORM306ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM306ToolStripMenuItem1.Click
        Me.Enabled = False
        Refund.Show()
    End Sub

    Private Sub FORM202ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM202ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form202"
        Printf.Show()
    End Sub

    Private Sub Form207ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Form207ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form207"
        Printf.Show()
    End Sub

    Private Sub PRINTERSETUPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTERSETUPToolStripMenuItem.Click
        Me.Enabled = False
        Form6.Show()
    End Sub
    Private Sub AVAILMENTOFDIFFERMENTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AVAILMENTOFDIFFERMENTToolStripMenuItem.Click
        Me.Enabled = False
        FlagForm = 55
        title.Show()
    End Sub

    Private Sub FORM212ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM212ToolStripMenuItem.Click
        Me.Enabled = False
        FlagForm = 51
        title.GroupBox4.Visible = False
        title.Show()
    End Sub

    Private Sub CSTINFORMATIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSTINFORMATIONToolStripMenuItem.Click
        Me.Enabled = False
        FlagForm = 50
        title.GroupBox4.Visible = False
        title.Show()
    End Sub

    Private Sub TURNOVERANDTAXESREPORTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TURNOVERANDTAXESREPORTToolStripMenuItem.Click
        Me.Enabled = False
        Printf.FlagRep = "CST"
        Printf.Show()
    End Sub

    Private Sub CALCULATORToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CALCULATORToolStripMenuItem.Click
        On Error Resume Next
        ' Shell starts the program without waiting (Wait False). A launch failure is ignored
        ' because of On Error Resume Next.
        Shell("calc.exe", AppWinStyle.MinimizedFocus, False)
    End Sub

    Private Sub NOTEPAdToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NOTEPAdToolStripMenuItem.Click
        On Error Resume Next
        Shell("Notepad.exe", AppWinStyle.MaximizedFocus, False)
    End Sub

    Private Sub FORM212ToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Enabled = False
        Printf.FlagRep = "Form212"
        Printf.Show()
    End Sub

    Private Sub EMAILToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EMAILToolStripMenuItem.Click
        On Error Resume Next
        ' The row count is checked on the binding source, but the program path is read directly
        ' from column 0 of row 0 of SetPathDs table 0. Launch errors are ignored.
        If SetPathBindingSource.Count > 0 Then
            SetPathBindingSource.MoveFirst()
            Shell(SetPathDs.Tables(0).Rows(0)(0), AppWinStyle.MaximizedFocus, False)
        Else
            MsgBox("Please Specify the path of Outlook Express in SetPath Tool")
        End If
    End Sub

    Private Sub YAHOOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Enabled = False
        Favourite1.Show()
    End Sub

    Private Sub FORM213ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM213ToolStripMenuItem.Click
        Me.Enabled = False
        FlagForm = 52
        title.GroupBox4.Visible = False
        title.Show()
    End Sub

    Private Sub AVAILMENTOFEXEMPTIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AVAILMENTOFEXEMPTIONToolStripMenuItem.Click
        Me.Enabled = False
        FlagForm = 54
        title.Show()
    End Sub

    Private Sub FORM203ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM203ToolStripMenuItem.Click
        ' The check uses Assessessel.rettype, not this form's RetType. A default MsgBox returns 1
        ' (OK), so the form, which was never disabled on this path, is set enabled again.
        If Assessessel.rettype = 2 Then
            ans = MsgBox("You can't Enter In the Return " & vbCr & "     Because It is Monthly/Annual Return")
            If ans = 1 Then Me.Enabled = True
        Else
            cl.setdata()
            Me.Enabled = False
            Printf.FlagRep = "Form203"
            Printf.Show()
        End If
    End Sub

    Private Sub FORM204ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM204ToolStripMenuItem.Click
        If Assessessel.rettype = 2 Then
            ans = MsgBox("You can't Enter In the Return " & vbCr & "     Because It is Monthly/Annual Return")
            If ans = 1 Then Me.Enabled = True
        Else
            cl.setdata()
            Me.Enabled = False
            Printf.FlagRep = "Form204"
            Printf.Show()
        End If
    End Sub

    Private Sub FILEMANAGERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FILEMANAGERToolStripMenuItem.Click
        Me.Enabled = False
        FileManager.Show()
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Minimises this form, the Assessessel selector and StartFrm together.
        Me.WindowState = FormWindowState.Minimized
        Assessessel.WindowState = FormWindowState.Minimized
        StartFrm.WindowState = FormWindowState.Minimized
    End Sub
    Private Sub FORM210AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM210AToolStripMenuItem.Click
        Me.Enabled = False
        flag210 = 2
        lumpsum.Show()
    End Sub

    Private Sub FORM210BToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM210BToolStripMenuItem.Click
        Me.Enabled = False
        flag210 = 3
        lumpsum.Show()
    End Sub

    Private Sub FORM216ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM216ToolStripMenuItem.Click
        Me.Enabled = False
        sturnover.Show()
    End Sub

    Private Sub LETTERWRITERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LETTERWRITERToolStripMenuItem.Click
        ' flagletter is set before FileWriter opens: 1 for the letter writer entry and 2 for
        ' standard letters.
        flagletter = 1
        Me.Enabled = False
        FileWriter.Show()
    End Sub

    Private Sub STANDARDLETTERSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles STANDARDLETTERSToolStripMenuItem.Click
        flagletter = 2
        Me.Enabled = False
        FileWriter.Show()
    End Sub

    Private Sub ToolStripMenuItem7_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Enabled = False
        flag = 15
        Setup.Show()
    End Sub

    Private Sub ToolStripMenuItem8_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Enabled = False
        purchase.Show()
    End Sub

    Private Sub ToolStripMenuItem8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Enabled = False
        detail.Show()
    End Sub


    Private Sub ToolStripMenuItem12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem12.Click
        ' The view defaults to "Taxable". Only a regular return (returntype text starting with
        ' "R", set in loadfunc) is offered the choice, and Yes switches it to "Total". Lumpsum
        ' dealers always get "Taxable".
        ReturnGrid.Chkty = "Taxable"
        If Mid(returntype.Text, 1, 1) = "R" Then
            If MsgBox("Would you like to View Total Turnover or Taxable Turnover ?" & vbCrLf & vbCrLf & "Press YES to show Total Turnover" & vbCrLf & "Press NO  to show Taxable Turnover", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ReturnGrid.Chkty = "Total"
            End If
        End If
        Me.Enabled = False
        ReturnGrid.Show()
    End Sub

    Private Sub ToolStripMenuItem14_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem14.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form214A"
        Printf.Show()
    End Sub

    Private Sub FORM501ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM501ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form501"
        Printf.Show()
    End Sub

    Private Sub FORM502ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM502ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form502"
        Printf.Show()
    End Sub

    Private Sub FORM601ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM601ToolStripMenuItem.Click
        Me.Enabled = False
        App601.Show()
    End Sub

    Private Sub FORM603ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM603ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form603"
        Printf.Show()
    End Sub

    Private Sub FORM604ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM604ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form604"
        Printf.Show()
    End Sub

    Private Sub FORM402ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM402ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form402"
        ' Only the Form402 and Form403 entries set flagcom (to 402 and 403). Every other report
        ' entry leaves flagcom at its previous value.
        flagcom = 402
        Printf.Show()
    End Sub

    Private Sub FORM403ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM403ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form403"
        flagcom = 403
        Printf.Show()
    End Sub

    Private Sub FORM404ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM404ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form404"
        Printf.Show()
    End Sub

    Private Sub FORM701ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM701ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form701"
        Printf.Show()
    End Sub

    Private Sub FORM702ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM702ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form702"
        Printf.Show()
    End Sub

    Private Sub FORM703ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM703ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form703"
        Printf.Show()
    End Sub

    Private Sub FORM704ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM704ToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "Form704"
        Printf.Show()
    End Sub

    Private Sub FORM206ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM206ToolStripMenuItem.Click
        ' Unlike the Printf entries, this one sets no FlagRep and opens sepreturn directly after
        ' cl.setdata.
        cl.setdata()
        Me.Enabled = False
        sepreturn.show()

    End Sub

    Private Sub RETURNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURNToolStripMenuItem.Click
        cl.setdata()
        Me.Enabled = False
        ' The RETURN entry opens the same Printf report as "Form201".
        Printf.FlagRep = "Form201"
        Printf.Show()
    End Sub
End Class
