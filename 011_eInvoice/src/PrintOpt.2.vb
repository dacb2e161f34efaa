' Lets the user choose how a report is printed (DOS, Windows or special mode), then view, save or
' mail the generated file, or search it in a text view. On load, the form applies its skin and
' reads the saved printer settings, taking them from a text file or from a database according to
' SoftFlg. It then sets the heading and panels from BillPrnt.SourceReport and finally calls
' PrntSetDisable. Saving records the file in the formlist table, copies it into the USERFILE
' folder and returns to the selection panel. Search and go-to state lives in fields across key
' presses, and closing re-enables either the calling form or the menus.
Partial Public Class PrintOpt
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Kept between key presses so that F3 continues with the text last entered under Ctrl+F, which
    ''' is also offered as the prompt's default.
    ''' </summary>
    Dim SearchStr As String 'Stores the expression to be searched
    ''' <summary>
    ''' RichTextBox.Find returns -1 when there is no further match, and the key handler treats that
    ''' value as the end of the search.
    ''' </summary>
    Dim SearchInd As Integer 'Holds the starting point to search
    ''' <summary>
    ''' Remembered so the next Alt+L prompt offers the previous line number as its default.
    ''' </summary>
    Dim LnInd As Integer 'Used for Go to Line Number
    ''' <summary>
    ''' These page lengths, margins and printer names for the DOS and Windows modes are filled by
    ''' SetPrntVar from the saved settings.
    ''' </summary>
    Dim DosPgLen As Integer
    Dim WinPgLen As Integer
    Dim DosTop As Integer
    Dim DosLeft As Integer
    Dim WinTop As Integer
    Dim WinLeft As Integer
    Dim WinPrntr As String
    Dim DosPrntr As String
    ''' <summary>
    ''' In SetPrntVar this becomes True when the text file stores 0, or when the database field
    ''' holds "YES".
    ''' </summary>
    Dim DosChr As Boolean 'Sets dos printer to display compreseed print
    'if set to true
    Dim DosFlg As Boolean 'True while the generated file is for the dos printer
    Dim WinFileName, printername, printfilename As String
    Dim Cl As New Class1, cl1 As Class1
    Public topmargin, leftmargin, View As Integer
    Dim PrntFlg As Boolean
    Dim flgf, pagefrom, pageto, countpage As Integer
    Dim pageoddeven, pageodd, pageeven As String
    Dim str As String()
    Public EnbFrmNm As Form = Nothing 'The form disabled while this one is open

    Friend WithEvents PnlSel As System.Windows.Forms.Panel
    Friend WithEvents BtnView As System.Windows.Forms.Button
    Friend WithEvents LblFlName As System.Windows.Forms.Label
    Friend WithEvents RtbDosView As System.Windows.Forms.RichTextBox
    Friend WithEvents RdDos As System.Windows.Forms.RadioButton
    Friend WithEvents RdWin As System.Windows.Forms.RadioButton
    Friend WithEvents RdSpec As System.Windows.Forms.RadioButton
    Friend WithEvents PnlFile As System.Windows.Forms.Panel
    Friend WithEvents CmbExtn As System.Windows.Forms.ComboBox
    Friend WithEvents TxtCrtBy As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents TxtDesc1 As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents TxtFlNm As myTOOL.melraRel.myTextbox1.VellenoTextbox
    Friend WithEvents Preview As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents LblSpFileLoc As System.Windows.Forms.Label
    Friend WithEvents lblHead As System.Windows.Forms.Label
    Friend WithEvents PnlBFrmt As System.Windows.Forms.Panel
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents RdFull As System.Windows.Forms.RadioButton
    Friend WithEvents RdHalf As System.Windows.Forms.RadioButton
    Friend WithEvents PnlPertDet As System.Windows.Forms.Panel
    Friend WithEvents CmbBSelYr As System.Windows.Forms.ComboBox

    Private Sub BtnFlSave_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFlSave.Click
        Dim RepType As Integer
        Dim Ctgry As String = ""
        ' One id is used both to insert the bare row and to fill it in the update below.
        Dim tabid As Integer = GetNextId(MDIBill.MastCn, "formlist", "")
        ' Maps the chosen mode to 1, 2 or 3; if no button is checked, RepType stays 0.
        If RdDos.Checked = True Then
            RepType = 1
        ElseIf RdWin.Checked = True Then
            RepType = 2
        ElseIf RdSpec.Checked = True Then
            RepType = 3
        End If
        Ctgry = "INVOICE"
        DBQuery(MDIBill.MastCn, "Insert Into formlist (TabId) Values (" & tabid & ")", True)
        ' Single quotes are doubled so that names with apostrophes still form valid SQL literals.
        ' The stored file name is the typed name plus the chosen extension.
        DBQuery(MDIBill.MastCn, "Update formlist Set AssId = 0,Ctgry = '" & Ctgry & "',FlNm = '" & Replace(TxtFlNm.Text, "'", "''") & Replace(CmbExtn.Text, "'", "''") & "',CrtDt = #" & Today.Date & "#,RepType = " & RepType & ",CrtBy = '" & Replace(TxtCrtBy.Text, "'", "''") & "',Reason = '" & Replace(TxtDesc1.Text, "'", "''") & "' where TabId= " & tabid, True)
        ' Runs after the row is written. Because overwrite is True, an existing file with the same
        ' name in USERFILE is replaced.
        My.Computer.FileSystem.CopyFile(LblFlName.Text, EXEPATH & "\USERFILE\" & TxtFlNm.Text & CmbExtn.Text, True)
        ' Reuses the Back handler to hide the file panel and return focus to the selection panel.
        BtnFlBack_Click(sender, e)
    End Sub

    Private Sub BtnFlBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnFlBack.Click
        PnlFile.Visible = False
        PnlSel.Enabled = True
        PnlSel.BringToFront()
        BtnView.Focus()
    End Sub


    Private Sub BtnMail_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnMail.Click
        ' The generated file goes as an attachment through the mail server named in the
        ' program's configuration (system.net/mailSettings).
        Dim MailTo As String = InputBox("Enter E-Mail Address", "E-MAIL")
        ' A blank or empty address cancels without building a message.
        If MailTo.Trim = "" Then Exit Sub
        Try
            Dim MailMsg As New System.Net.Mail.MailMessage()
            MailMsg.To.Add(MailTo.Trim)
            MailMsg.Subject = lblHead.Text
            ' The body carries only the file's path text, and the file itself goes as the
            ' attachment.
            MailMsg.Body = LblFlName.Text
            MailMsg.Attachments.Add(New System.Net.Mail.Attachment(LblFlName.Text))
            Dim Smtp As New System.Net.Mail.SmtpClient()
            Smtp.Send(MailMsg)
            MailMsg.Dispose()
            MsgBox("Mail Sent !", MsgBoxStyle.Information)
        Catch ex As Exception
            ' Err.Description reports the message of the exception caught here.
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub Preview_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Preview.KeyDown
        ' Passing True for Wait makes Shell block until the calculator is closed.
        If e.KeyCode = Keys.K And e.Alt = True Then
            Shell("calc.exe", AppWinStyle.NormalFocus, True)
        ElseIf e.KeyCode = Keys.C And e.Alt = True Then 'Close the print preview for windows applications
            Preview.Close()
        End If
    End Sub

    Private Sub RtbDosView_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles RtbDosView.KeyDown
        Dim bChk, Cnt As Integer
        Dim bHlp As Boolean
        Dim found As Boolean = False
        bHlp = False

        ' A fresh Ctrl+F always searches from the start of the text.
        If e.Control = True And e.KeyCode = Keys.F Then ' Search key
            found = True
            bHlp = True
            SearchInd = 0
            If SearchStr = "" Then
                SearchStr = InputBox("Enter Search Text", "SEARCH")
            Else
                SearchStr = InputBox("Enter Search Text", "SEARCH", SearchStr)
            End If
            SearchInd = RtbDosView.Find(SearchStr, SearchInd, RichTextBoxFinds.None)
        ElseIf e.KeyCode = Keys.F3 Then ' Search Next
            found = True
            ' Moves past the current match before searching again. For example, a match of "abc"
            ' at 10 makes the next search start at 13.
            SearchInd = SearchInd + SearchStr.Length
            SearchInd = RtbDosView.Find(SearchStr, SearchInd, RichTextBoxFinds.None)
        ElseIf e.Alt = True And e.KeyCode = Keys.L Then ' Goto
            If LnInd = 0 Then
                LnInd = 0
                LnInd = Val(InputBox("Go to Line Number", "Go To"))
            Else
                LnInd = Val(InputBox("Go to Line Number", "Go To", LnInd))
            End If
            bChk = 0
            Cnt = 0
            ' Only line numbers 1 through Lines.Length-1 are accepted. Any other value leaves Cnt
            ' at 0, so the caret goes to the start of the text.
            If LnInd > 0 And LnInd <= RtbDosView.Lines.Length - 1 Then
                Do While (bChk <> LnInd - 1)
                    Cnt = Cnt + (RtbDosView.Lines(bChk).Length + 1)
                    bChk = bChk + 1
                Loop
            End If
            RtbDosView.Select(Cnt, 0)
        End If
        If found Then
            ' bHlp separates the two keys. A failed F3 shows the completion message and resets to
            ' the start, while a failed Ctrl+F only selects from 0.
            If SearchInd <= -1 And Not bHlp Then
                SearchInd = 0
                MsgBox("Searching is Completed !")
                RtbDosView.Select(SearchInd, 0)
            Else
                ' IIf turns a -1 from Find into 0 so Select gets a valid start.
                RtbDosView.Select(IIf(SearchInd <= -1, 0, SearchInd), SearchStr.Length)
            End If
        End If
    End Sub

    Private Sub LblFlName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblFlName.TextChanged
        ' Shows the generated file's path in a second label whenever it changes.
        LblSpFileLoc.Text = LblFlName.Text
    End Sub
    Private Sub PrintOpt_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Call Form_Skin(Me)
        ' The saved print mode is read first; the particular register then forces special mode.
        SetPrntVar()
        SetHead()
        PrntSetDisable()
    End Sub

    Private Sub PrintOpt_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' A calling form was disabled while this one was open; from the menu, the menus were.
        If IsNothing(EnbFrmNm) Then
            MDIBill.DisMenu(True)
        Else
            EnbFrmNm.Enabled = True
        End If
    End Sub

    Private Sub SetHead()
        Me.lblHead.Visible = True
        ' The receipt format reuses the bill panel and only relabels its caption and buttons.
        Select Case BillPrnt.SourceReport
            Case BillPrnt.BILLFORMAT
                lblHead.Text = "BILL FORMAT"
                PnlBFrmt.Visible = True
            Case BillPrnt.RECEIPTFORMAT
                lblHead.Text = "RECEIPT FORMAT"
                PnlBFrmt.Visible = True
                Label12.Text = "RECEIPT COPY"
                RdFull.Text = "ONE"
                RdHalf.Text = "TWO"
            Case BillPrnt.TABLEPRINT
                lblHead.Text = "TABLE PRINT"
            Case BillPrnt.PARTICULARDETAILS
                lblHead.Text = "PARTICULAR REGISTER"
                CmbBSelYr.SelectedIndex = 0
                PnlPertDet.Visible = True
                PnlPertDet.BringToFront()
                ' Disabling the DOS and Windows choices leaves special mode as the only option for
                ' this register.
                RdDos.Enabled = False
                RdWin.Enabled = False
                RdSpec.Checked = True
        End Select
    End Sub

    Public Sub SetPrntVar()
        ' SoftFlg chooses where the settings come from: a text file, a fixed special mode, or the
        ' setpath table.
        If SoftFlg = EASYOFFICE Then
            ' If the file is missing, the fields keep their defaults and the mode buttons stay as
            ' designed.
            If My.Computer.FileSystem.FileExists(TXTDATAPATH & "\PrnFile.mdb") Then
                Dim fl As String()
                Dim FlInd As Integer
                fl = System.IO.File.ReadAllLines(TXTDATAPATH & "\PrnFile.mdb")
                FlInd = 1
                DosPgLen = fl(FlInd).Substring(25, fl(FlInd).Length - 25)
                FlInd = FlInd + 1
                DosTop = fl(FlInd).Substring(25, fl(FlInd).Length - 25)
                FlInd = FlInd + 1
                DosLeft = fl(FlInd).Substring(25, fl(FlInd).Length - 25)
                FlInd = FlInd + 1
                DosPrntr = fl(FlInd).Substring(25, fl(FlInd).Length - 25)
                FlInd = FlInd + 1
                DosChr = IIf(fl(FlInd).Substring(25, fl(FlInd).Length - 25) = 0, True, False)
                ' Steps over one line before the Windows printer name.
                FlInd = FlInd + 2
                WinPrntr = fl(FlInd).Substring(25, fl(FlInd).Length - 25)
                FlInd = FlInd + 1
                WinPgLen = fl(FlInd).Substring(25, fl(FlInd).Length - 25)
                FlInd = FlInd + 1
                WinTop = fl(FlInd).Substring(25, fl(FlInd).Length - 25)
                FlInd = FlInd + 1
                WinLeft = fl(FlInd).Substring(25, fl(FlInd).Length - 25)
                FlInd = FlInd + 1
                ' A single line sets all three buttons: 0 picks DOS, 1 Windows and 2 special. Any
                ' other value leaves none checked.
                RdDos.Checked = IIf(fl(FlInd).Substring(25, fl(FlInd).Length - 25) = 0, True, False)
                RdWin.Checked = IIf(fl(FlInd).Substring(25, fl(FlInd).Length - 25) = 1, True, False)
                RdSpec.Checked = IIf(fl(FlInd).Substring(25, fl(FlInd).Length - 25) = 2, True, False)
            End If
        ElseIf SoftFlg = EASYGST Then
            ' This product always prints in special mode and reads no stored settings.
            RdSpec.Checked = True
        ElseIf SoftFlg = MELVIZA Then

            Dim sCn As OleDb.OleDbConnection
            Dim sCmd As OleDb.OleDbCommand
            Dim sDr As OleDb.OleDbDataReader

            sCn = New OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DATAPATH & "\Setup.mdb")
            sCn.Open()
            sCmd = New OleDb.OleDbCommand("Select * from setpath", sCn)
            sDr = sCmd.ExecuteReader
            ' Read runs before HasRows is checked, and only the first row of setpath is used.
            sDr.Read()

            If sDr.HasRows = True Then
                DosPgLen = sDr.Item("dlength").ToString
                DosTop = sDr.Item("dtop").ToString
                DosLeft = sDr.Item("dleft").ToString
                DosPrntr = sDr.Item("dport")
                DosChr = IIf(sDr.Item("dpchar").ToString = "YES", True, False)
                WinPrntr = sDr.Item("wprinter").ToString
                WinPgLen = sDr.Item("wlength").ToString
                WinTop = sDr.Item("wtop").ToString
                WinLeft = sDr.Item("wleft").ToString
                Dim optn As Integer
                ' optn uses the same 0/1/2 mapping as the text file.
                optn = CInt(sDr.Item("optn").ToString)
                RdDos.Checked = IIf(optn = 0, True, False)
                RdWin.Checked = IIf(optn = 1, True, False)
                RdSpec.Checked = IIf(optn = 2, True, False)
            End If
            ' The command, reader and connection are released once the single row has been read.
            sCmd.Dispose()
            sDr.Close()
            sCn.Close()
        End If
    End Sub

    Private Sub CmbBSelYr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbBSelYr.KeyDown
        ' Only the key code is passed on, so modifier key state is not forwarded.
        ContKyDwn(sender, e.KeyCode)
    End Sub
End Class
