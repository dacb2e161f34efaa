' Generates a bill, receipt or other report as a file under REPORTPATH, then lets the user view,
' print or export it in one of three modes: draft (RdDos), economic (RdWin) or special-effect
' (RdSpec). PrntSetDisable either shows the mode choice or runs generation at once. BtnGnrt_Click
' picks a BillPrnt formatter by SourceReport, writes the result with FileFrmt and opens the
' selection panel. From there, view, print and export branch on RdSpec and on the shared DosFlg
' field. Printing goes through checkpage, which filters lines by form-feed page breaks and sends
' them to a port or to Class1. Panels are switched by toggling Visible and BringToFront, and much
' state lives in outside fields such as WinFileName, FileStr, printername and the margins.
Option Strict Off
Option Explicit On

Imports myTOOL.Gen
Imports myTOOL.Crt
Imports System.Drawing.Printing
Imports System.Runtime.InteropServices
Imports System.IO

Partial Public Class PrintOpt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' When BillPrnt.SkpPrntFrmt is set, the mode choice is skipped and generation runs at once
    ''' with an empty-string sender. Otherwise the settings panel and mode hints are shown.
    ''' </summary>
    Public Sub PrntSetDisable()
        Dim ctr As ToolTip
        Dim ctr2 As ToolTip
        Dim ctr3 As ToolTip
        Dim LocalValue As Integer = BillPrnt.SourceReport

        If BillPrnt.SkpPrntFrmt = True Then
            PnlPrnSet.Visible = False
            PnlPrnSel.Visible = False
            PnlSel.Visible = True
            PnlSel.BringToFront()
            'call generation
            Call BtnGnrt_Click("", Nothing)
        Else
            PnlPrnSet.Visible = True
            PnlPrnSel.BringToFront()
            ctr = New ToolTip()
            ctr2 = New ToolTip()
            ctr3 = New ToolTip()
            ' ToolTip.Show takes its duration in milliseconds, so each hint is passed 4.
            ctr.Show("Draft Print", RdDos, 4)
            ctr2.Show("Economic Print", RdWin, 4)
            ctr3.Show("Special Effect Print", RdSpec, 4)
            ' The checks run in order, so the checked radio in the last matching test gets focus.
            If RdDos.Checked = True Then RdDos.Focus()
            If RdWin.Checked = True Then RdWin.Focus()
            If RdSpec.Checked = True Then RdSpec.Focus()
        End If
    End Sub

    Private Sub BtnGnrt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnGnrt.Click
        ' A page length of zero becomes 62 before it is copied to PageLength; any other value is
        ' kept as it is. For example, 0 gives 62 and 70 stays 70.
        TxtPgLen.Text = IIf(TxtPgLen.Value() = 0, 62, TxtPgLen.Value())
        PageLength = TxtPgLen.Value()
        LblWait.SendToBack()
        LblWait.Text = "... PLEASE WAIT ..."
        LblWait.Refresh()

        ' When RdSpec is checked, neither branch runs and DosFlg keeps the value it had before.
        If RdDos.Checked Then
            DosFlg = True
        ElseIf RdWin.Checked Then
            DosFlg = False
        End If

        ' The counters and FileStr are reset first. FileFrmt below writes FileStr by default, so
        ' whatever the formatter leaves in it becomes the file content.
        Crow = 0
        Page = 1
        FileStr = ""
        ' Bill and receipt formats read the BillInv grid. TABLEPRINT does not set WinFileName
        ' here, but FileFrmt sets it and the label to the full path right after. Any other
        ' SourceReport formats nothing.
        Select Case BillPrnt.SourceReport
            Case BillPrnt.BILLFORMAT
                With BillInv
                    BillPrnt.BillPrntFrmt(.DGrdLst)
                End With
                WinFileName = BillPrnt.PrntFileName
                LblFlName.Text = WinFileName
            Case BillPrnt.RECEIPTFORMAT
                With BillInv
                    BillPrnt.ReceiptPrntFrmt(.DGrdLst)
                End With
                WinFileName = BillPrnt.PrntFileName
                LblFlName.Text = WinFileName
            Case BillPrnt.PARTICULARDETAILS
                BillPrnt.SpclPertDet()
                WinFileName = BillPrnt.PrntFileName
                LblFlName.Text = WinFileName
            Case BillPrnt.TABLEPRINT
                BillPrnt.PrnGridReg(True)
        End Select
        ' This replaces the bare file name set above with REPORTPATH joined to the file name, in
        ' both WinFileName and LblFlName.
        FileFrmt(REPORTPATH, BillPrnt.PrntFileName)

        If RdSpec.Checked = True Then
            BillPrnt.PrntFileName = UCase(BillPrnt.PrntFileName)
            ' Any name containing ".HTML" also contains ".HTM", so the second test covers both.
            ' Any other extension falls back to economic mode, and checking RdWin loads the
            ' Windows page settings through RdDos_CheckedChanged.
            If BillPrnt.PrntFileName.IndexOf(".HTML") <> -1 Or BillPrnt.PrntFileName.IndexOf(".HTM") <> -1 Then
                WebBrowser1.Navigate(REPORTPATH & "\" & BillPrnt.PrntFileName)
            Else
                PnlPrnSel.Visible = False
                DosFlg = False
                RdWin.Checked = True
            End If
        End If

        PgBar1.Visible = False
        ' The bar is set to Maximum and then to 0 to reset it before it is hidden.
        PgBar1.Value = PgBar1.Maximum
        PgBar1.Value = 0
        PgBar1.SendToBack()
        LblWait.BringToFront()
        LblWait.Text = ""
        PnlPrnSel.Visible = False
        PnlSel.Visible = True
        PnlSel.BringToFront()
        ' This relies on LblFlName having just been set by FileFrmt.
        FillFlTyCombo()
        BtnView.Focus()
    End Sub

    ''' <summary>
    ''' Builds the export type list from the extension of the generated file. .TXT or .DOC gives
    ''' [.TXT, .DOC], and anything else gives [.HTML, .DOC]. The first item is selected, or the
    ''' second in economic mode; for example, bill.txt in RdWin mode selects .DOC. A blank label
    ''' leaves the combo as it was.
    ''' </summary>
    Sub FillFlTyCombo()
        Dim fileExt As String
        Dim Matchfound As Boolean
        Try
            If LblFlName.Text.Trim <> "" Then
                CmbFlTy.Items.Clear()
                fileExt = UCase(My.Computer.FileSystem.GetFileInfo(LblFlName.Text).Extension)
                Matchfound = (fileExt = ".TXT" OrElse fileExt = ".DOC")
                If Matchfound Then
                    CmbFlTy.Items.Add(".TXT")
                    CmbFlTy.Items.Add(".DOC")
                Else
                    CmbFlTy.Items.Add(".HTML")
                    CmbFlTy.Items.Add(".DOC")
                End If
                CmbFlTy.SelectedIndex = 0
                If RdWin.Checked And CmbFlTy.Items.Count > 1 Then CmbFlTy.SelectedIndex = 1
            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Creates the directory if it is missing. When the file name is not blank, it replaces any
    ''' existing file and points WinFileName and the label at it. An empty WrtFileStr acts like an
    ''' omitted one and writes FileStr instead. A blank name still creates the directory but writes
    ''' nothing. Errors are shown in a message box.
    ''' </summary>
    Sub FileFrmt(ByVal DircPath As String, ByVal FileNm As String, Optional ByVal WrtFileStr As String = "")
        Try
            If Not My.Computer.FileSystem.DirectoryExists(DircPath) Then My.Computer.FileSystem.CreateDirectory(DircPath)
            If FileNm.Trim <> "" Then
                WinFileName = DircPath & "\" & FileNm
                If My.Computer.FileSystem.FileExists(WinFileName) Then My.Computer.FileSystem.DeleteFile(WinFileName)
                If WrtFileStr = "" Then WrtFileStr = FileStr
                File.WriteAllText(WinFileName, WrtFileStr)
                LblFlName.Text = WinFileName
            End If
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub BtnView_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnView.Click
        ' Draft mode shows the text with control codes stripped. Economic mode hands WinFileName
        ' to Class1 with margins from the text boxes; Val turns non-numeric text into 0. Special
        ' mode shows the browser that BtnGnrt_Click navigated.
        If RdSpec.Checked = False Then
            If DosFlg = True Then
                RtbDosView.Text = WrtViewFile(LblFlName.Text)
                Label28.Text = LblFlName.Text
                PnlSel.Visible = False
                PnlDosView.Visible = True
                PnlDosView.BringToFront()
                RtbDosView.Focus()
            ElseIf DosFlg = False Then
                Cl.pd = New System.Drawing.Printing.PrintDocument
                Preview.Document = New System.Drawing.Printing.PrintDocument
                topmargin = Val(TxtWinTop.Text)
                leftmargin = Val(TxtWinLeft.Text)
                ' View is 1 only while startwinfile runs and is reset to 0 after it.
                View = 1
                cl1 = New Class1
                cl1.startwinfile(WinFileName)
                View = 0
            End If
        ElseIf RdSpec.Checked = True Then
            PnlSel.Visible = False
            PnlSpcPrnt.Visible = True
            PnlSpcPrnt.BringToFront()
            WebBrowser1.Refresh()
            WebBrowser1.Focus()
        End If
    End Sub

    Private Sub BtnPrnt_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnPrnt.Click
        ' Opens the printer settings panel. Draft mode enables the port choices. Economic mode
        ' disables them and shows the stored Windows printer name. Special mode uses the browser's
        ' own print dialog.
        If RdSpec.Checked = False Then
            PnlSel.Visible = False
            If DosFlg = True Then
                RdLpt1.Enabled = True
                RdOther.Enabled = True
                TxtOthPrnt.Enabled = True

                If DosPrntr = "LPT1" Then
                    ' Checking RdLpt1 sets TxtOthPrnt to "LPT1" through its handler, and the line
                    ' below then overwrites it with DosPrntr in either case.
                    RdLpt1.Checked = True
                Else : RdOther.Checked = True
                End If
                TxtOthPrnt.Text = DosPrntr
            ElseIf DosFlg = False Then
                Cl.pd = New System.Drawing.Printing.PrintDocument
                Preview.Document = New System.Drawing.Printing.PrintDocument
                topmargin = Val(TxtWinTop.Text)
                leftmargin = Val(TxtWinLeft.Text)
                cl1 = New Class1
                RdLpt1.Enabled = False
                RdOther.Enabled = False
                TxtOthPrnt.Enabled = False
                TxtPrntName.Text = WinPrntr
            End If
            PnlSel.Visible = False
            PnlWnPrntSt.Visible = True
            PnlWnPrntSt.BringToFront()
            TxtPrntName.Focus()
        ElseIf RdSpec.Checked = True Then
            WebBrowser1.ShowPrintDialog()
        End If
    End Sub

    ''' <summary>
    ''' Reads the file and removes every BillPrnt printer control sequence and every form feed
    ''' (ChrW(12)). Space(0) is an empty string, so each Replace is a deletion. Draft view and
    ''' export use this to show plain text.
    ''' </summary>
    Function WrtViewFile(ByVal FlPath As String) As String
        Dim DispStr As String = My.Computer.FileSystem.ReadAllText(FlPath)
        DispStr = DispStr.Replace(BillPrnt.Boldon, Space(0))
        DispStr = DispStr.Replace(BillPrnt.BoldOff, Space(0))
        DispStr = DispStr.Replace(BillPrnt.CompOn, Space(0))
        DispStr = DispStr.Replace(BillPrnt.CompOff, Space(0))
        DispStr = DispStr.Replace(BillPrnt.UnderOn, Space(0))
        DispStr = DispStr.Replace(BillPrnt.UnderOff, Space(0))
        DispStr = DispStr.Replace(BillPrnt.DwidthOn, Space(0))
        DispStr = DispStr.Replace(BillPrnt.DwidthOff, Space(0))
        DispStr = DispStr.Replace(ChrW(12), Space(0))
        DispStr = DispStr.Replace(BillPrnt.C12On, Space(0))
        DispStr = DispStr.Replace(BillPrnt.C12Off, Space(0))
        DispStr = DispStr.Replace(BillPrnt.InitPrn, Space(0))
        Return DispStr
    End Function

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BtnExit.Click
        ' Returns from the selection or printer panels to the mode selection panel.
        Dim LocalValue As Integer = BillPrnt.SourceReport
        PnlWnPrntSt.Visible = False
        PnlSel.Visible = False
        PnlPrnSel.Visible = True
    End Sub

    Private Sub BrnWnPrnt_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BrnWnPrnt.Click
        ' Gathers the page range, printer and source file, then prints through checkpage.
        flgf = 1
        If RdSelPg.Checked = True Then
            ' Range values are copied here only for a selected-page range; checkpage reads the
            ' text boxes again anyway.
            pageoddeven = "FALSE"
            pagefrom = Val(TxtPgFrom.Text)
            pageto = Val(TxtPgTo.Text)
        End If
        If DosFlg Then
            ' Draft output goes to LPT1 or to the typed printer name. Economic output goes to the
            ' Windows printer name. checkpage then replaces printfilename with the label path in
            ' both cases.
            If RdLpt1.Checked Then
                printername = "LPT1"
            Else
                printername = TxtOthPrnt.Text
            End If
            printfilename = LblFlName.Text
        Else
            Cl.pd = New System.Drawing.Printing.PrintDocument
            Preview.Document = New System.Drawing.Printing.PrintDocument
            topmargin = Val(TxtWinTop.Text)
            leftmargin = Val(TxtWinLeft.Text)
            cl1 = New Class1
            printername = TxtPrntName.Text
            printfilename = WinFileName
        End If
        ' A copy count typed as "0" prints nothing. PrntFlg is True only while checkpage runs.
        If TxtNCopy.Text = "0" Then
        Else
            PrntFlg = True
            checkpage()
            PrntFlg = False
        End If
    End Sub

    ''' <summary>
    ''' Pages are split by form feeds. pageno starts at 1 and goes up after each line containing a
    ''' form feed, so that line belongs to the page it ends. For lines A, B&lt;FF&gt;, C,
    ''' D&lt;FF&gt;, E, page 1 is A,B, page 2 is C,D and page 3 is E. Odd pages give A,B,E.
    ''' </summary>
    Sub checkpage()
        Dim chktopp As Integer
        Dim Loop1 As Integer
        Dim NumofCpy, TotPage As Integer
        Dim CalPage As Integer   ' this is equal to the chktopp
        Dim Printed As Boolean
        Dim printequal As Boolean
        Dim pagearraycount As Integer
        Dim Ctr As Integer
        Dim páge() As String = Nothing
        Dim pageno As Integer
        Dim Pg As Integer
        Dim pp As Integer

        ' A copy count of zero is treated as one.
        If TxtNCopy.Value = 0 Then NumofCpy = 1 Else NumofCpy = Val(TxtNCopy.Text)

        printfilename = LblFlName.Text
        ' str is a field, not a local, and holds every line of the generated file.
        str = IO.File.ReadAllLines(printfilename)

        Ctr = 0
        TotPage = 1
        Loop1 = 0
        chktopp = -1
        pagearraycount = 0
        pageno = 1
        páge = Nothing

        '**************  DETAILS GENERATE RANGE WISE (SELECTED, ODD, EVEN)
        If RdSelPg.Checked = True Or RdOddPg.Checked = True Or RdEvenPg.Checked = True Then
            For Ctr = 0 To str.Length - 1
                printequal = False
                If RdOddPg.Checked = True And pageno Mod 2 <> 0 Then
                    printequal = True
                ElseIf RdEvenPg.Checked = True And pageno Mod 2 = 0 Then
                    printequal = True
                ElseIf RdSelPg.Checked = True Then
                    ' Only To set keeps pages 1..To. Only From set keeps From to the end. Both set
                    ' keeps the inclusive range, and neither keeps everything. For example, From 2
                    ' with To 0 keeps C,D,E in the example above.
                    If TxtPgFrom.Value = 0 And TxtPgTo.Value() <> 0 Then '=1
                        If pageno <= TxtPgTo.Value() Then printequal = True
                    ElseIf TxtPgFrom.Value() <> 0 And TxtPgTo.Value() = 0 Then '=2
                        If pageno >= TxtPgFrom.Value() Then printequal = True
                    ElseIf TxtPgFrom.Value() <> 0 And TxtPgTo.Value() <> 0 Then '=3
                        If pageno >= TxtPgFrom.Value() And pageno <= TxtPgTo.Value() Then printequal = True
                    Else '=0
                        printequal = True
                    End If
                End If

                If printequal = True Then
                    ' The array grows by one slot for each kept line, keeping earlier entries.
                    ReDim Preserve páge(pagearraycount)
                    páge(pagearraycount) = str(Ctr)
                    pagearraycount = pagearraycount + 1
                End If
                chktopp = str(Ctr).IndexOf(ChrW(12))
                If chktopp <> -1 Then pageno = pageno + 1
            Next
            '********************************************************
            If IsNothing(páge) Then
                If RdSelPg.Checked = True Then
                    MsgBox("No page(s) in this file !", MsgBoxStyle.Information)
                ElseIf RdOddPg.Checked = True Then
                    MsgBox("No odd page(s) in this file !", MsgBoxStyle.Information)
                ElseIf RdEvenPg.Checked = True Then
                    MsgBox("No even page(s) in this file !", MsgBoxStyle.Information)
                End If
                Exit Sub
            End If
        Else
            ' All pages: the whole line array is used unchanged.
            páge = str
        End If
        If Not IsNothing(páge) Then
            ' What gets printed is always the filtered copy in REPORTPATH\prnfile.txt, not the
            ' generated file.
            printfilename = REPORTPATH & "\prnfile.txt"
            '*******************************
            If DosFlg Then
                If páge(páge.Length - 1).IndexOf(ChrW(12)) = -1 Then
                    ReDim Preserve páge(páge.Length)
                    páge(páge.Length - 1) = ChrW(12)
                End If
            Else
                If páge(páge.Length - 1).IndexOf(ChrW(12)) >= 0 Then
                    páge(páge.Length - 1) = " "
                End If
            End If
            '********************************
            System.IO.File.WriteAllLines(printfilename, páge)
            '********************************
        End If
        ' Each copy repeats the whole send. Draft mode copies the file to the printer name, such
        ' as LPT1, used as a destination path. Economic mode recreates the print objects and calls
        ' startwinfile with the file and printer.
        For Pg = 1 To NumofCpy
            If DosFlg = True Then
                System.IO.File.Copy(printfilename, printername)
            Else
                Cl.pd = New System.Drawing.Printing.PrintDocument
                Preview.Document = New System.Drawing.Printing.PrintDocument
                topmargin = CInt(TxtWinTop.Value())
                leftmargin = CInt(TxtWinLeft.Value())
                cl1 = New Class1
                cl1.startwinfile(printfilename, printername)
            End If
        Next

    End Sub

    Private Sub RdAllPg_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles RdAllPg.CheckedChanged
        ' All pages means from 1 to countpage, with no odd/even filter.
        If RdAllPg.Checked Then
            pageoddeven = "FALSE"
            pagefrom = 1
            pageto = countpage
        End If
    End Sub

    Private Sub RdSelPg_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles RdSelPg.CheckedChanged
        ' Enables the range boxes and records their current values.
        If RdSelPg.Checked Then
            TxtPgFrom.Enabled = True
            TxtPgTo.Enabled = True
            TxtPgFrom.Focus()
            pageoddeven = "FALSE"
            pagefrom = Val(TxtPgFrom.Text)
            pageto = Val(TxtPgTo.Text)
        End If
    End Sub

    Private Sub RdOddPg_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles RdOddPg.CheckedChanged
        If RdOddPg.Checked Then
            ' The odd/even flags are the strings "TRUE" and "FALSE", not Booleans.
            pageoddeven = "TRUE"
            pageodd = "TRUE"
            pageeven = "FALSE"
        End If
    End Sub

    Private Sub RdEvenPg_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles RdEvenPg.CheckedChanged
        If RdEvenPg.Checked Then
            pageoddeven = "TRUE"
            pageodd = "FALSE"
            pageeven = "TRUE"
        End If
    End Sub

    Private Sub RdOther_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles RdOther.CheckedChanged
        ' The other-printer box is shown only while RdOther is checked.
        If RdOther.Checked = True Then
            TxtOthPrnt.Visible = True
            TxtOthPrnt.Focus()
        Else
            TxtOthPrnt.Visible = False
        End If
    End Sub

    Private Sub BtnWnBack_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BtnWnBack.Click
        ' Returns from the printer settings panel to the selection panel.
        PnlWnPrntSt.Visible = False
        PnlSel.Visible = True
        BtnView.Focus()
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles Button5.Click
        ' Lets the user pick a Windows printer and copies its name; a cancelled dialog leaves the
        ' name unchanged.
        Dim dlgprnt As New PrintDialog
        If dlgprnt.ShowDialog = DialogResult.OK Then
            TxtPrntName.Text = dlgprnt.PrinterSettings.PrinterName
        End If
        dlgprnt.Dispose()
        TxtPrntName.Focus()
    End Sub

    Private Sub BtnDosBack_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnDosBack.Click
        ' Returns from the draft text view to the selection panel.
        PnlDosView.Visible = False
        PnlSel.Visible = True
        PnlSel.BringToFront()
        BtnView.Focus()
    End Sub

    ''' <summary>
    ''' One handler serves all three mode radios, so it also runs for the radio being unchecked; it
    ''' reads current states rather than the sender. Draft mode loads the Dos defaults and enables
    ''' the raw-character option. Economic mode hides the file-type combo and loads the Win
    ''' defaults. Special mode hides the settings panel.
    ''' </summary>
    Private Sub RdDos_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles RdDos.CheckedChanged, RdWin.CheckedChanged, RdSpec.CheckedChanged
        CmbFlTy.Visible = True
        If RdSpec.Checked Then
            PnlPrnSet.Visible = False
        Else
            PnlPrnSet.Visible = True
            If RdDos.Checked Then
                ChkPrntChr.Enabled = True
                ChkPrntChr.Checked = DosChr
                TxtPgLen.Text = DosPgLen
                TxtWinTop.Text = DosTop
                TxtWinLeft.Text = DosLeft
            ElseIf RdWin.Checked Then
                CmbFlTy.Visible = False
                ChkPrntChr.Enabled = False
                TxtPgLen.Text = WinPgLen
                TxtWinTop.Text = WinTop
                TxtWinLeft.Text = WinLeft
            End If
        End If
    End Sub

    Private Sub RdDos_GotFocus(ByVal sender As Object, ByVal e As EventArgs) Handles RdDos.GotFocus, RdWin.GotFocus, RdSpec.GotFocus
        ' All three radios are reset to WhiteSmoke, then the focused one is set to White; the
        ' late-bound sender.BackColor works because Option Strict is Off.
        RdDos.BackColor = Color.WhiteSmoke
        RdWin.BackColor = Color.WhiteSmoke
        RdSpec.BackColor = Color.WhiteSmoke
        sender.BackColor = Color.White
    End Sub

    Private Sub RdDos_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles RdDos.KeyDown, RdWin.KeyDown, RdSpec.KeyDown
        Call ContKyDwn(sender, e.KeyCode)
    End Sub

    Private Sub RdLpt1_CheckedChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles RdLpt1.CheckedChanged
        ' Choosing LPT1 also puts "LPT1" into the other-printer box.
        If RdLpt1.Checked Then TxtOthPrnt.Text = "LPT1"
    End Sub

    Private Sub BtnViewBack_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BtnViewBack.Click
        ' Returns from the browser panel to the selection panel.
        PnlSpcPrnt.Visible = False
        PnlSel.Visible = True
        PnlSel.BringToFront()
        BtnView.Focus()
    End Sub

    Private Sub RtbDosView_SelectionChanged(ByVal sender As System.Object, ByVal e As EventArgs) Handles RtbDosView.SelectionChanged
        ' Shows the 1-based (line , column) of the caret. For example, the caret at the third
        ' character of the fifth line shows "(5 , 3)".
        Label26.Text = "(" & RtbDosView.GetLineFromCharIndex(RtbDosView.GetFirstCharIndexOfCurrentLine) + 1 & " , " & RtbDosView.SelectionStart - RtbDosView.GetFirstCharIndexOfCurrentLine + 1 & ")"
    End Sub

    Private Sub WebBrowser1_PreviewKeyDown(ByVal sender As Object, ByVal e As PreviewKeyDownEventArgs) Handles WebBrowser1.PreviewKeyDown
        ' Escape, F10 or Alt+F4 leave the browser panel, and F8 opens the print preview only when
        ' its button is enabled.
        If e.KeyCode = Keys.Escape Or e.KeyCode = Keys.F10 Or (e.Alt And e.KeyCode = Keys.F4) Then
            Call BtnViewBack_Click(sender, e)
        ElseIf e.KeyCode = Keys.F8 And btnPrintPrev.Enabled Then
            Call btnPrintPrev_Click(sender, e)
        End If
    End Sub

    Private Sub btnPrintPrev_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles btnPrintPrev.Click
        WebBrowser1.ShowPrintPreviewDialog()
    End Sub

    Private Sub BtnExt_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BtnExt.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The file name label is shown only while the selection panel or the printer settings panel is
    ''' visible.
    ''' </summary>
    Private Sub PnlSel_VisibleChanged(ByVal sender As Object, ByVal e As EventArgs) Handles PnlSel.VisibleChanged, PnlWnPrntSt.VisibleChanged
        If PnlSel.Visible Or PnlWnPrntSt.Visible Then
            LblFlName.Visible = True
            Label2.Visible = True
        Else
            LblFlName.Visible = False
            Label2.Visible = False
        End If
    End Sub

    Private Sub BtnFile_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnFile.Click
        ' Clears the save fields, picks extension index 0, 1 or 2 by mode, and disables the
        ' selection panel while the file panel is open.
        TxtFlNm.Text = ""
        TxtDesc1.Text = ""
        TxtCrtBy.Text = ""
        If RdDos.Checked Then
            CmbExtn.SelectedIndex = 0
        ElseIf RdWin.Checked Then
            CmbExtn.SelectedIndex = 1
        ElseIf RdSpec.Checked Then
            CmbExtn.SelectedIndex = 2
        End If
        PnlSel.Enabled = False
        PnlFile.Visible = True
        PnlFile.BringToFront()
        TxtFlNm.Focus()
    End Sub

    Private Sub BtnExport_Click(ByVal sender As System.Object, ByVal e As EventArgs) Handles BtnExport.Click
        Try
            Dim fdlg As New SaveFileDialog
            Dim fflname As String
            Dim ctxtstr As String
            ' Mid is 1-based, so LastIndexOf plus 2 starts just after the last backslash. For
            ' C:\R\bill.txt, the index is 4, so the start is 6 and the length is 13-4-1=8, giving
            ' bill.txt; a non-blank type then trims it to bill.
            fflname = Mid(LblFlName.Text, LblFlName.Text.LastIndexOf("\") + 2, LblFlName.Text.Length - LblFlName.Text.LastIndexOf("\") - 1)
            If CmbFlTy.Text.Trim <> "" Then
                fflname = Mid(fflname, 1, fflname.LastIndexOf("."))
            End If
            fdlg.Title = "Export File"
            fdlg.FileName = fflname
            ' For ".DOC", the filter becomes "DOC files (*.doc)|*.doc|All files (*.*)|*.*".
            fdlg.Filter = Mid(CmbFlTy.Text, 2, CmbFlTy.Text.Length - 1) & " files (*" & LCase(CmbFlTy.Text) & ")|*" & LCase(CmbFlTy.Text) & "|All files (*.*)|*.*"
            If fdlg.ShowDialog() = DialogResult.OK Then
                ctxtstr = My.Computer.FileSystem.ReadAllText(LblFlName.Text)
                ' Draft without ChkPrntChr, or economic mode, exports stripped text. Draft with
                ' ChkPrntChr, or special mode, keeps the raw content.
                If (RdDos.Checked And Not ChkPrntChr.Checked) Or RdWin.Checked Then ctxtstr = WrtViewFile(LblFlName.Text)
                If My.Computer.FileSystem.FileExists(fdlg.FileName) Then My.Computer.FileSystem.DeleteFile(fdlg.FileName)
                ' The existing file is deleted first, so appending (True) writes a fresh file.
                My.Computer.FileSystem.WriteAllText(fdlg.FileName, ctxtstr, True)
            End If
            fdlg.Dispose()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try

    End Sub

End Class
