Imports System.IO
''' <summary>
''' The print screen of every report. The caller sets FlagRep (and may preselect the period) and
''' shows it. Preview, Print and File hand the screen's choices to the engine (Class1.SetVarForClsDll),
''' build the lines of FlagRep's report in cls2.str, and send them to the Windows printer through
''' Class1.startwinfile (Form3.view 1 previews first), to the dot-matrix printer or file that the page
''' setting names, or to a text file shown in Form1.
''' </summary>
Public Class Printf
    Public FlagRep As String
    Dim cl As New Class1
    Dim caller As Form

    Private Sub Printf_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        Me.Text = "PRINT : " & UCase(FlagRep)
        If ComboBox1.SelectedIndex < 0 Then ComboBox1.SelectedIndex = 0
        If ComboBox2.SelectedIndex < 0 Then ComboBox2.SelectedIndex = 0
        If Not (RadioButton1.Checked Or RadioButton2.Checked Or RadioButton3.Checked) Then
            ' Form 205 is the annual return; the others start on the dealer's own period.
            If Mid(FlagRep, 1, 7) = "Form205" Then
                RadioButton3.Checked = True
            ElseIf Assessessel.rettype = 2 Then
                RadioButton2.Checked = True
            Else
                RadioButton1.Checked = True
            End If
        End If
        RadioButton4.Checked = True
        CheckBox2.Checked = True
        RadioButton7.Checked = True
        RadioButton9.Checked = True
        If TextBox1.Text = "" Then TextBox1.Text = Format(Today, "dd/MM/yyyy")
        GroupBox4.Visible = AuditForm.Visible
        FillGrid()
    End Sub

    Private Sub Printf_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The caller disabled itself to open this screen (before or after Show): the last opened
        ' form that is visible and disabled is enabled again.
        For Each frm As Form In Application.OpenForms
            If frm IsNot Me AndAlso frm.Visible AndAlso Not frm.Enabled Then caller = frm
        Next
        If caller IsNot Nothing Then
            caller.Enabled = True
            caller.Focus()
        End If
    End Sub

    Private Sub Printf_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Me.Close()
    End Sub

    ''' <summary>
    ''' fggrid1 holds the choices of the reports whose engine routine reads it (ContractGrid): the
    ''' months of Return 201 for the year (none ticked: all), the column blocks of the global summary
    ''' (the fourth: all) and the permits of Form 214 (SELCOL ticked; the permid column read).
    ''' </summary>
    Private Sub FillGrid()
        fggrid1.Rows.Clear()
        PermidDataGridViewTextBoxColumn.Visible = FlagRep = "Form214"
        Column2.HeaderText = IIf(FlagRep = "Form214", "Contractee", IIf(FlagRep = "Summ201", "Columns", "Month"))
        Select Case FlagRep
            Case "Ret201"
                For i As Integer = 0 To ComboBox1.Items.Count - 1
                    fggrid1.Rows.Add(False, ComboBox1.Items(i))
                Next
            Case "Summ201"
                For Each cols As String In New String() {"Columns 1 - 5", "Columns 6 - 10", "Columns 11 - 15"}
                    fggrid1.Rows.Add(False, cols)
                Next
                fggrid1.Rows.Add(True, "All columns")
            Case "Form214"
                ' The permit that the permits screen chose is ticked.
                For Each row As DataRow In AppTable.Fill(AppTable.MastDb(), "permite", "assid", Assessessel.id).Rows
                    fggrid1.Rows.Add(row("permid") & "" = permite.TextBox1.Text, row("contname") & "", row("permid") & "")
                Next
        End Select
        fggrid1.Visible = fggrid1.Rows.Count > 0
    End Sub

    ''' <summary>
    ''' Builds the lines of FlagRep's report in cls2.str. Returns False when no line was made.
    ''' </summary>
    Public Function MakeReport() As Boolean
        If FlagRep = "GridRep" Then
            ' The grid report's lines were built by its screen (Class1.gridtorep1).
            Return Not cls2.str Is Nothing
        End If
        If FlagRep = "RetSet201" Or FlagRep = "RetSet202" Then
            ' PRINT RETURN SET: the return and its annexures A, B and C one after another, each
            ' from a new page.
            Dim setflag As String = FlagRep
            Dim all As New List(Of String)
            For Each part As String In New String() {"", "A", "B", "C"}
                FlagRep = "Form" & Mid(setflag, 7) & part
                If MakeReport() Then
                    If all.Count > 0 Then all.Add(Chr(12))
                    all.AddRange(cls2.str)
                End If
            Next
            FlagRep = setflag
            cls2.str = all.ToArray()
            Return all.Count > 0
        End If
        cl.SetVarForClsDll()
        ' The line-spacing code of the page setting is for the dot-matrix printer only.
        If Not RadioButton5.Checked Then cls2.PsLpinch = ""
        cls2.str = Nothing
        cls2.PSLines = 0
        Select Case FlagRep
            Case "Form101" : cls2.report101()
            Case "Form101a" : cls2.report101A()
            Case "Form101b" : cls2.report101B()
            Case "Form101c" : cls2.report101C()
            Case "Form101d" : cls2.report101D()
            Case "Form101e" : cls2.report101E()
            Case "Form103" : cls2.report103()
            Case "Form105" : cls2.report105()
            Case "Form106" : cls2.report106(Val(manager.TextBox1.Text))
            Case "Form107" : cls2.report107()
            Case "Form108" : cls2.report108()
            Case "Form201", "Form205", "Form205A" : cls2.Report201()
            Case "Form201A", "Form202B" : cls2.Report201A()
            Case "Form201B", "Form202A", "Form202C" : cls2.Report201B()
            Case "Form201C" : cls2.report201C()
            Case "Form201ABC", "Form202ABC" : cls2.report201ABC()
            Case "Form202" : cls2.report202()
            Case "Form203" : cls2.Report203()
            Case "Form204" : cls2.Report204()
            Case "Form206" : cls2.report206()
            Case "Form207" : cls2.report207()
            Case "Form209" : cls2.report209()
            Case "Form210", "Form210A", "Form210B", "Form210C" : cls2.report210()
            Case "Form212" : cls2.report212()
            Case "Form213" : cls2.report213()
            Case "Form214", "Form214A" : cls2.report214()
            Case "Form216" : cls2.report216()
            Case "Form306" : cls2.report306()
            Case "Form402", "Form403" : cls2.report402()
            Case "Form404" : cls2.report404()
            Case "Form501" : cls2.report501()
            Case "Form502" : cls2.report502()
            Case "Form601" : cls2.report601()
            Case "Form603" : cls2.report603()
            Case "Form604" : cls2.report604()
            Case "Form701" : cls2.report701()
            Case "Form702" : cls2.report702(Val(InputBox("Work contract number", "FORM 702", "1")))
            Case "Form703" : cls2.report703(Val(InputBox("Certificate number", "FORM 703", "1")), IIf(MsgBox("Print the duplicate copy too ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes, 3, 1))
            Case "Form704" : cls2.report704()
            Case "Form705" : cls2.report705()
            Case "CST" : cls2.report3B()
            Case "CSTSTATEMENT" : cls2.CSTStatement()
            Case "LUMPSTATEMENT" : cls2.LumpSumStat()
            Case "VATSTATEMENT" : cls2.VatStatement()
            Case "Summ201" : cls2.GlbSumm201()
            Case "Ret201" : cls2.PrintReturn201()
            Case "AuditRep", "AUDITA", "AUDITB", "AUDITC"
                ' AuditForm's PrnType names the parts: "" the report with annexures, WTHTANNX without
                ' them, FORM217 or ANNEXURES alone. Its C strip names statement C "AuditRep".
                cls2.AuditForm217 = cls2.PrnType <> "ANNEXURES"
                cls2.AdtReport = cls2.PrnType = "" Or cls2.PrnType = "WTHTANNX"
                cls2.AdtFrontPg = cls2.AdtReport
                cls2.AuditAnnexure = cls2.PrnType = "" Or cls2.PrnType = "ANNEXURES"
                If FlagRep = "AuditRep" Then cls2.PFlagRep = "AUDITC"
                cls2.AuditMain()
            Case "DEALREG" : cls2.dealreg()
            Case "STATICTISTS" : cls2.repstatus()
            Case "NATURE" : cls2.reportnatr()
            Case "COMMODITY" : cls2.Repcomm()
            Case "AddPrint" : cls2.AddPrint()
            Case "CUSTOMER", "SUPPLIER" : cls2.reportcust()
            Case "FormI" : cls2.FormI()
            Case "FormIII" : cls2.FormIII()
            Case "FormV" : cls2.FormV()
            Case "FormVA" : cls2.FormVA()
            Case "FormA" : cls2.FormA()
            Case "FormVB" : cls2.FormVB()
            Case "FormIXB" : cls2.FormIXB()
            Case "RetFile" : cls2.RetFileRep()
            Case "AssmentRep" : cls2.Assmentrep()
            Case "REGFORM" : cls2.RegForm()
            Case Else
                Return False
        End Select
        Return Not cls2.str Is Nothing AndAlso cls2.str.Length > 0
    End Function

    ''' <summary>
    ''' The report's lines as the Windows printer draws them: the printer codes become the markers
    ''' that Class1.pd_PrintPage reads.
    ''' </summary>
    Public Function WindowsLines() As String()
        ' With no printer codes in the setup (codes table empty) there is nothing to convert.
        If FlagRep = "GridRep" Or cls2.BoldOn = "" Then Return cls2.str
        ' The engine looks for the codes in a fixed order at each place, so a code right after one
        ' that it takes out is only reached by a second pass.
        Dim txt As String = cls2.makewindowfile(cls2.makewindowfile(Join(cls2.str, vbCrLf)))
        Return Split(txt, vbCrLf)
    End Function

    ''' <summary>
    ''' The dealers to print for: the selected one, or in batch printing (EasyPrint) each ticked
    ''' dealer from the first one it chose, whose databases are copied for the reports in turn.
    ''' </summary>
    Private Function Dealers() As List(Of String)
        Dim ids As New List(Of String)
        If EasyPrint.Visible Then
            For i As Integer = EasyPrint.starti To EasyPrint.Grid1.Rows.Count - 1
                If EasyPrint.Grid1.Item(0, i).Value = True Then ids.Add(EasyPrint.Grid1.Item("id", i).Value & "")
            Next
        Else
            ids.Add(cls2.DealerID)
        End If
        Return ids
    End Function

    Private Sub SetDealer(ByVal did As String)
        If Not EasyPrint.Visible Then Exit Sub
        Assessessel.id = did
        cls2.DealerID = did
        cl.setdata()
    End Sub

    Private Sub PrintOut(ByVal view As Integer)
        Try
            Me.Cursor = Cursors.WaitCursor
            For Each did As String In Dealers()
                SetDealer(did)
                If Not MakeReport() Then
                    MsgBox("Nothing To Print For " & FlagRep & " !")
                    Exit Sub
                End If
                Dim prnfile As String = My.Application.Info.DirectoryPath & "\writefile.txt"
                If RadioButton5.Checked Then
                    ' Dot matrix: the lines go with their printer codes to the port or file of the setup.
                    File.WriteAllLines(prnfile, cls2.str)
                    Dim target As String = Pagesetting.export
                    If target = "" Then target = Assesses.dport
                    If target = "" Then target = "LPT1"
                    File.WriteAllLines(target, cls2.str)
                    MsgBox(FlagRep & " sent to " & target)
                Else
                    File.WriteAllLines(prnfile, WindowsLines())
                    Form3.view = view
                    cl.startwinfile(prnfile)
                End If
            Next
        Catch ex As Exception
            MsgBox("ERR/PRINT : " & ex.Message)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        PrintOut(1)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        PrintOut(IIf(CheckBox2.Checked, 1, 0))
    End Sub

    ''' <summary>
    ''' Writes the report as plain text (printer codes taken out) to a file beside the program and
    ''' shows it in the file viewer (Form1).
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Try
            Dim txt As String = ""
            For Each did As String In Dealers()
                SetDealer(did)
                If Not MakeReport() Then
                    MsgBox("Nothing To Print For " & FlagRep & " !")
                    Exit Sub
                End If
                Dim rep As String = Join(cls2.str, vbCrLf)
                If FlagRep <> "GridRep" And cls2.BoldOn <> "" Then rep = cls2.releasecontrols(cls2.releasecontrols(rep))
                txt = txt & rep & vbCrLf
            Next
            Pagesetting.viewfile = My.Application.Info.DirectoryPath & "\" & FlagRep & ".txt"
            File.WriteAllText(Pagesetting.viewfile, txt)
            Form1.ViewFileName = ""
            Form1.Show()
        Catch ex As Exception
            MsgBox("ERR/PRINT : " & ex.Message)
        End Try
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    ''' <summary>The page setting that the reports are laid out and sent by (Pagesetting).</summary>
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Me.Enabled = False
        Pagesetting.Show()
    End Sub
End Class
