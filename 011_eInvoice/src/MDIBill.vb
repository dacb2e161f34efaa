' Runs the main MDI window of the billing program. On load it works out the program's paths from
' the command line, opens the master Access database through Jet OLE DB in MastCn, adds any
' missing columns and default rows, and then either lets the user pick a company or selects
' company 1. Menu and toolbar handlers lock the main menus with DisMenu and open a child form
' after setting its mode field (EntType, MenuFlg or SourceReport). SetSoftPath must run before
' CreateBillTbl, because the database file path comes from DATAPATH. MastCn is the one shared
' connection and is closed when the form closes.
Option Explicit On
Imports System.Data.OleDb
Public Class MDIBill
    Public FrmFlg As Integer
    ''' <summary>
    ''' Mode codes for the bill screens. They are declared without As, so they are typed Object.
    ''' </summary>
    Public ReadOnly BILLINVOICE = 1
    Public ReadOnly BILLPARTICULAR = 2
    Public ReadOnly BILLRATE = 3
    ''' <summary>
    ''' The instance created here is replaced by a newly opened connection in CreateBillTbl.
    ''' </summary>
    Public MastCn As New OleDbConnection

    Private Sub MDIeTax_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Any error from Close is swallowed so that closing the window is never blocked.
        Try
            MastCn.Close()
        Catch

        End Try

    End Sub
    Private Sub MDIeTax_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            ' Escape goes through btnExit_Click, which closes the form and so runs the FormClosing
            ' handler.
            Case Keys.Escape
                e.Handled = True
                btnExit_Click(sender, e)
            Case Keys.Space
                ' Space acts only with Alt held, which minimizes the window. Setting Handled keeps
                ' the key from passing on.
                If e.Alt Then
                    e.Handled = True
                    btnMin_Click(sender, e)
                End If
            Case Keys.K And e.Alt
                Shell("calc.exe")
            Case Keys.S And e.Control
                SERVICETAXREGISTERToolStripMenuItem.Visible = True
                ToolStripMenuItem4.Visible = True

            Case Keys.A
                ' Alt+A shows the activation form only when the program is not yet activated. The
                ' toolbar stays disabled and the labels stay hidden while it is open.
                If e.Alt Then
                    If Not MultiAllowed Then
                        Label1.Visible = False
                        Label2.Visible = False
                        ToolStrip1.Enabled = False
                        actform.Show()
                        ToolStrip1.Focus()
                    End If
                End If
        End Select
    End Sub

    Private Sub MDIeTax_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call FormSkin.Form_Skin(Me)
        Call SetSystemDateSeting()
        Me.Top = 0
        ' Must come before CreateBillTbl, because the database file is opened from DATAPATH, which
        ' this call sets.
        Call SetSoftPath()
        CreateBillTbl()
        ' These ALTER statements run on every start, so an older database gains the newer COMPDET
        ' and Assessee columns. The UPDATE lines that follow fill nulls in the new text columns.
        GeneralFun.DBQuery(MastCn, "Alter Table COMPDET Add Column PRNBUSSNM Integer DEFAULT 0", False)
        GeneralFun.DBQuery(MastCn, "Alter Table COMPDET Add Column GSTRATE NUMBER DEFAULT 0", False)

        GeneralFun.DBQuery(MastCn, "Alter Table COMPDET Add Column GSTIN TEXT", False)
        GeneralFun.DBQuery(MastCn, "Alter Table COMPDET Add Column STATE TEXT", False)
        GeneralFun.DBQuery(MastCn, "Alter Table COMPDET Add Column BTITLE TEXT", False)
        GeneralFun.DBQuery(MastCn, "UPDATE COMPDET SET BTITLE='PROFESSIONAL BILL' WHERE isnull(BTITLE)", False)


        GeneralFun.DBQuery(MastCn, "Alter Table Assessee Add Column GSTIN TEXT", False)
        GeneralFun.DBQuery(MastCn, "UPDATE Assessee SET GSTIN='' WHERE isnull(GSTIN)", False)
        Label8.Text = Format(Now, "dd/MM/yyyy hh:mm:ss tt")
        Label8.Refresh()
        ' Ends the process outright with End, not a normal close, when the data folder is absent.
        If Not My.Computer.FileSystem.DirectoryExists(DATAPATH) Then
            MsgBox("Check Software Path !", MsgBoxStyle.Information, "Path Error")
            End
        End If
        ' The required master file depends on SoftFlg: GSMASTERS.Mdb for EASYGST and Masters.Mdb
        ' otherwise.
        If SoftFlg = EASYGST Then
            If Not My.Computer.FileSystem.FileExists(DATAPATH & "\GSMASTERS.Mdb") Then
                MsgBox("Some files are missing !", MsgBoxStyle.Information, "File Missing")
                End
            End If
            SERVICETAXREGISTERToolStripMenuItem.Visible = False
        Else
            If Not My.Computer.FileSystem.FileExists(DATAPATH & "\Masters.Mdb") Then
                MsgBox("Some files are missing !", MsgBoxStyle.Information, "File Missing")
                End
            End If
        End If
        ' Bills with no company (0 or null) are assigned to company 1, which is the id chosen
        ' below when only one company exists.
        GeneralFun.DBQuery(Me.MastCn, "Update BillMast SET [CmpId] = 1 where CmpId = 0 or isnull(CmpId)", True)
        ' Val turns an empty or non-numeric result into 0 before CInt, so a failed count gives
        ' CompCnt = 0.
        Dim CompCnt As Integer = CInt(Val(GeneralFun.GetValue(MastCn, "Select COUNT(TABID) from COMPDET", True)))

        ' Example: with 0 or 3 companies the menus are locked and the company list opens for a
        ' choice. With exactly 1 company it is taken directly as TABID 1.
        If CompCnt > 1 Or CompCnt = 0 Then
            DisMenu(False)
            CompMast.MenuFlg = CompMast.COMPLOADLIST
            CompMast.Show()
        Else
            CompId = 1
            LblAssessee.Text = GeneralFun.GetValue(MastCn, "Select NAME from COMPDET WHERE TABID = " & CompId, True)
            GetSetupVal()
        End If

        If MultiAllowed Then
            ToolMenu.Visible = True
        End If
        Call SetDefaultPart()
        ' Hidden at every load. The Ctrl-based case in KeyDown is the only code here that shows
        ' them again.
        SERVICETAXREGISTERToolStripMenuItem.Visible = False
        ToolStripMenuItem4.Visible = False

    End Sub

    ''' <summary>
    ''' In read mode, returns True only when Dropbox.run exists in DATAPATH and its trimmed text is
    ''' exactly "1". A missing file or any other text gives False. In write mode, overwrites the
    ''' file with "1" or "0" and returns UpdtFlag. Any exception leaves the result at False.
    ''' </summary>
    Function UpdtDropBoxFlag(ByVal ReadFlag As Boolean, Optional ByVal UpdtFlag As Boolean = True) As Boolean
        UpdtDropBoxFlag = False
        Try
            If ReadFlag Then
                If My.Computer.FileSystem.FileExists(DATAPATH & "\Dropbox.run") Then
                    UpdtDropBoxFlag = CBool(IIf(My.Computer.FileSystem.ReadAllText(DATAPATH & "\Dropbox.run").ToString.Trim = "1", True, False))
                End If
            Else
                My.Computer.FileSystem.WriteAllText(DATAPATH & "\Dropbox.run", CStr(IIf(UpdtFlag, 1, 0)), False)
                UpdtDropBoxFlag = UpdtFlag
            End If
        Catch

        End Try

    End Function
    ''' <summary>
    ''' Command-line arguments: index 0 is SoftFlg, 1 is the program path, 2 is the financial year,
    ''' and 3 is a serial that is read only for EASYGST. With no arguments the program stops. An
    ''' unrecognised flag falls back to EASYOFFICE with the startup path.
    ''' </summary>
    Sub SetSoftPath()

        EXEPATH = Application.StartupPath
        CURRFINYEAR = "2023"
        If My.Application.CommandLineArgs.Count > 0 Then
            SoftFlg = CInt(My.Application.CommandLineArgs(0))
            If SoftFlg = EASYOFFICE Or SoftFlg = MELVIZA Or SoftFlg = EASYGST Then
                CURRFINYEAR = CStr(My.Application.CommandLineArgs(2))
                EXEPATH = CStr(My.Application.CommandLineArgs(1))
                EXEPATH = CStr(RetLanActPath(EXEPATH))
                If SoftFlg = EASYGST Then
                    GstSrNo = CStr(My.Application.CommandLineArgs(3))
                End If
            Else
                SoftFlg = EASYOFFICE
                CURRFINYEAR = "2023"
                EXEPATH = Application.StartupPath
                LblSoftHead.Text = "MyINVOICE"
            End If
        Else
            MsgBox("INVALID ACCESS !")
            End
        End If
        ' The activation check depends on SoftFlg. Its result, MultiAllowed, later controls
        ' ToolMenu and the Alt+A activation form.
        If SoftFlg = EASYOFFICE Then
            MultiAllowed = actform.ChkActivationKey(False)

        ElseIf SoftFlg = EASYGST Then
            MultiAllowed = actform.ChkGActivationKey(False)
        Else
            MultiAllowed = actform.ChkVActivationKey(False)
        End If
        ' DATAPATH is built from the command-line EXEPATH before the Dropbox override below. Data
        ' therefore stays at that path even when support and report paths move.
        If SoftFlg = EASYGST Then
            DATAPATH = EXEPATH & "\GDATA"
        Else
            DATAPATH = EXEPATH & "\DATA"
        End If
        ' Must follow the DATAPATH assignment, because UpdtDropBoxFlag reads Dropbox.run from
        ' DATAPATH.
        IsDropBox = UpdtDropBoxFlag(True, False)
        REPORTPATH = EXEPATH & "\REPORTS"
        If SoftFlg = EASYOFFICE Then
            LblSoftHead.Text = "EASYOFFICE"
            eSUPPORTPATH = EXEPATH & "\TAXSupport"
        ElseIf SoftFlg = EASYGST Then
            LblSoftHead.Text = "EASYGST"
            eSUPPORTPATH = EXEPATH & "\GSupport"
        ElseIf SoftFlg = MELVIZA Then
            LblSoftHead.Text = "MELVIZA"
            eSUPPORTPATH = EXEPATH & "\eSupport"
        End If
        ' Example: with arguments pointing at X and Dropbox.run holding "1", data stays in X\DATA
        ' while REPORTS and the support folder move under the application's own directory.
        If IsDropBox And SoftFlg = EASYOFFICE Then
            EXEPATH = CStr(My.Application.Info.DirectoryPath)
            eSUPPORTPATH = EXEPATH & "\TAXSUPPORT"
            REPORTPATH = EXEPATH & "\REPORTS"
        ElseIf IsDropBox And SoftFlg = EASYGST Then
            EXEPATH = CStr(My.Application.Info.DirectoryPath)
            eSUPPORTPATH = EXEPATH & "\GSUPPORT"
            REPORTPATH = EXEPATH & "\REPORTS"
        End If
        If Not My.Computer.FileSystem.DirectoryExists(DATAPATH) Then
            My.Computer.FileSystem.CreateDirectory(DATAPATH)
        End If
        If Not My.Computer.FileSystem.DirectoryExists(REPORTPATH) Then
            My.Computer.FileSystem.CreateDirectory(REPORTPATH)
        End If
        Try
            ' Each logo is copied only when it is missing from REPORTPATH and present in the
            ' support BILLFORM folder. Each copy has its own Try, so one failure does not skip the
            ' rest.
            If Not My.Computer.FileSystem.FileExists(REPORTPATH & "\CA_logo.JPG") And My.Computer.FileSystem.FileExists(eSUPPORTPATH & "\BILLFORM\CA_logo.JPG") Then
                Try
                    My.Computer.FileSystem.CopyFile(eSUPPORTPATH & "\BILLFORM\CA_logo.JPG", REPORTPATH & "\CA_logo.JPG", True)
                Catch

                End Try
            End If
            If Not My.Computer.FileSystem.FileExists(REPORTPATH & "\Advocate.JPG") And My.Computer.FileSystem.FileExists(eSUPPORTPATH & "\BILLFORM\Advocate.JPG") Then
                Try
                    My.Computer.FileSystem.CopyFile(eSUPPORTPATH & "\BILLFORM\Advocate.JPG", REPORTPATH & "\Advocate.JPG", True)
                Catch

                End Try
            End If
            If Not My.Computer.FileSystem.FileExists(REPORTPATH & "\CS_LOGO.jpg") And My.Computer.FileSystem.FileExists(eSUPPORTPATH & "\BILLFORM\CS_LOGO.jpg") Then
                Try
                    My.Computer.FileSystem.CopyFile(eSUPPORTPATH & "\BILLFORM\CS_LOGO.jpg", REPORTPATH & "\CS_LOGO.jpg", True)
                Catch

                End Try
            End If
        Catch

        End Try
    End Sub
    ''' <summary>
    ''' Opens MastCn on the master file for the current SoftFlg, then attempts to create the
    ''' Assessee table. Once the table exists, CREATE throws and the inner Catch ignores it, so the
    ''' table is made only on first run.
    ''' </summary>
    Sub CreateBillTbl()
        Dim CmdTxtStr As String
        Dim Mastcmd As OleDbCommand
        Try
            CheckDatabase(2)
            If SoftFlg = EASYGST Then
                ' Only the EASYGST branch assigns MstrPswd here. The other branch uses whatever
                ' MstrPswd already holds.
                MstrPswd = "<DATABASE_PASSWORD>"
                MastCn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DATAPATH & "\GSMASTERS.Mdb;Jet OLEDB:Database Password=" & MstrPswd & ";")
                MastCn.Open()
            Else
                MastCn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & DATAPATH & "\Masters.Mdb;Jet OLEDB:Database Password=" & MstrPswd & ";")
                MastCn.Open()
            End If
            Try
                CmdTxtStr = "Create table Assessee ([Tabid] Number,[AssId] Number,[Name] Text,[Pan] Text,[Tin] Text,[Status] Text,[Fileno] Text,[Radd1] Text,[Radd2] Text,[RArea] Text,[RCity] Text,[Rpin] Text,[Rstate] Text)"
                Mastcmd = New OleDbCommand(CmdTxtStr, MastCn)
                Mastcmd.ExecuteNonQuery()
                Mastcmd.Dispose()
            Catch

            End Try
        Catch

        End Try
    End Sub


    ''' <summary>
    ''' Called with False to lock the main menus while a child form is open. When MultiAllowed is
    ''' False, ToolMenu is hidden whatever TrFls is, so calling DisMenu(True) cannot bring it back.
    ''' </summary>
    Sub DisMenu(Optional ByVal TrFls As Boolean = False)
        Label1.Visible = TrFls
        Label2.Visible = TrFls
        tStrMast.Enabled = TrFls
        tStrMaint.Enabled = TrFls
        btnExit.Enabled = TrFls
        If MultiAllowed Then
            ToolMenu.Enabled = TrFls
        Else
            ToolMenu.Visible = False
        End If
    End Sub
    Sub btnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExit.Click
        Me.Close()
    End Sub

    Private Sub btnMin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnMin.Click
        Me.WindowState = FormWindowState.Minimized
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Refresh repaints the clock label immediately instead of waiting for the next paint.
        Label8.Text = Format(Now, "dd/MM/yyyy hh:mm:ss tt")
        Label8.Refresh()
    End Sub

    Private Sub tStrPert_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tStrPert.Click
        Me.DisMenu(False)
        BillPert.Show()
    End Sub

    Private Sub tStrAssInv_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tStrAssInv.Click
        Me.DisMenu(False)
        ' EntType is set before Show so the shared BillInv form has its mode in place when it
        ' appears. The register and analysis items below reuse the same form with other EntType
        ' values.
        BillInv.EntType = BillInv.BILLINVOICE
        BillInv.Show()
    End Sub


    Private Sub COMPANYMASTERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMPANYMASTERToolStripMenuItem.Click
        Me.DisMenu(False)
        ' CompMast is one form with several modes: COMPDETAIL here, COMPLOADLIST for choosing a
        ' company, and COMPLIST for the list.
        CompMast.MenuFlg = CompMast.COMPDETAIL
        CompMast.Show()
    End Sub

    Private Sub OUTSTANDINGREGISTERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OUTSTANDINGREGISTERToolStripMenuItem.Click
        Me.DisMenu(False)
        BillInv.EntType = BillInv.OUTSTANDINGREG
        BillInv.Show()

    End Sub

    Private Sub SERVICETAXREGISTERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SERVICETAXREGISTERToolStripMenuItem.Click
        Me.DisMenu(False)
        BillInv.EntType = BillInv.SERVTAXREG
        BillInv.Show()
    End Sub

    Private Sub RECToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RECToolStripMenuItem.Click
        Me.DisMenu(False)
        BillInv.EntType = BillInv.RECEIPTREG
        BillInv.Show()

    End Sub

    Private Sub COMPANYSELECTIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMPANYSELECTIONToolStripMenuItem.Click
        Me.DisMenu(False)
        CompMast.MenuFlg = CompMast.COMPLOADLIST
        CompMast.Show()
    End Sub

    Private Sub COMPANYMASTERToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMPANYMASTERToolStripMenuItem1.Click
        Me.DisMenu(False)
        CompMast.MenuFlg = CompMast.COMPLIST
        CompMast.Show()
    End Sub

    Private Sub PARTICULARREGISTERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PARTICULARREGISTERToolStripMenuItem.Click
        Me.DisMenu(False)
        ' PrintOpt takes its report choice from the shared SourceReport value set just before it
        ' opens.
        SourceReport = PARTICULARDETAILS
        PrintOpt.Show()
    End Sub
    ''' <summary>
    ''' Seeds the eight standard particulars, ids 1001 to 1008, only when BILLPERT has no rows. If
    ''' even one row exists nothing is added, so deleted defaults come back only after every row is
    ''' gone.
    ''' </summary>
    Sub SetDefaultPart()
        Try
            If Val(GeneralFun.GetValue(MastCn, "Select Count(TabId) from BILLPERT", True)) = 0 Then
                GeneralFun.DBQuery(MastCn, "Insert Into BILLPERT (TabId,Pert1,Pert2) values (1001,'Income Tax Return','')", True)
                GeneralFun.DBQuery(MastCn, "Insert Into BILLPERT (TabId,Pert1,Pert2) values (1002,'Company Audit','')", True)
                GeneralFun.DBQuery(MastCn, "Insert Into BILLPERT (TabId,Pert1,Pert2) values (1003,'Tax Audit','')", True)
                GeneralFun.DBQuery(MastCn, "Insert Into BILLPERT (TabId,Pert1,Pert2) values (1004,'VAT Return','')", True)
                GeneralFun.DBQuery(MastCn, "Insert Into BILLPERT (TabId,Pert1,Pert2) values (1005,'Electronic TDS Return','')", True)
                GeneralFun.DBQuery(MastCn, "Insert Into BILLPERT (TabId,Pert1,Pert2) values (1006,'ROC Return','')", True)
                GeneralFun.DBQuery(MastCn, "Insert Into BILLPERT (TabId,Pert1,Pert2) values (1007,'PAN Application (49A)','')", True)
                GeneralFun.DBQuery(MastCn, "Insert Into BILLPERT (TabId,Pert1,Pert2) values (1008,'TAN Application (49B)','')", True)
            End If
        Catch

        End Try
    End Sub
    Private Sub INVOICEANANLYSISToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INVOICEANANLYSISToolStripMenuItem.Click
        Me.DisMenu(False)
        BillInv.EntType = BillInv.PARTYANALYSIS
        BillInv.Show()
    End Sub

    Private Sub GSTREGISTERToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles GSTREGISTERToolStripMenuItem.Click
        Me.DisMenu(False)
        ' Same pattern as the other BillInv items, here opening the GST register mode.
        BillInv.EntType = BillInv.GSTTAXREG
        BillInv.Show()
    End Sub
End Class
