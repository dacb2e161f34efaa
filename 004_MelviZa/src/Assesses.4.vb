' Handles the Assesses form's menu commands, each of which either opens another form or launches a
' spreadsheet. The form-opening handlers disable this form, set a flag or mode on the target
' form's default instance, and then show it, so the target gets those values when it opens. The
' spreadsheet handlers open Notification.mdb under StartFrm.StrDataDir and load the CirSetup
' table. They then look for the row whose Text column is "xls" and run the program in that row's
' third column, passing a quoted workbook path. DispExl maps a number from 1 to 16 to one workbook
' in the data directory, and the menu handlers for the return and annexure templates only pick
' that number.
Partial Public Class Assesses
    Inherits System.Windows.Forms.Form

    Private Sub DEALERSOTHERTHANABOVESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEALERSOTHERTHANABOVESToolStripMenuItem.Click
        ' This form is disabled before the audit form opens, and nothing in this handler enables
        ' it again, so the user stays in the audit form.
        Me.Enabled = False
        ' Set before Show so the flag is already in place when AuditForm loads on its first
        ' display.
        AuditForm.AUDITFLG = 3
        AuditForm.Show()
    End Sub

    Private Sub CLEARAUDITREPROTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CLEARAUDITREPROTToolStripMenuItem.Click
        RefAudit()
    End Sub

    Private Sub RETURN201REGULARToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURN201REGULARToolStripMenuItem.Click
        ' Every Form2xx handler below follows the same order: ERetMenu and FlagType are assigned
        ' on ExcelView's default instance before Show, so both values exist when its Load runs.
        ' FlagType is the only value that differs between these handlers.
        ExcelView.ERetMenu = True
        ExcelView.FlagType = "Form201"
        Me.Enabled = False
        ExcelView.Show()
    End Sub

    Private Sub ANNEXTURE201ASALESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ANNEXTURE201ASALESToolStripMenuItem.Click
        ExcelView.ERetMenu = True
        ExcelView.FlagType = "Form201A"
        Me.Enabled = False
        ExcelView.Show()
    End Sub

    Private Sub EFORM201BPURCHASEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EFORM201BPURCHASEToolStripMenuItem.Click
        ExcelView.ERetMenu = True
        ExcelView.FlagType = "Form201B"
        Me.Enabled = False
        ExcelView.Show()
    End Sub

    Private Sub EFORM201CSTOCKToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EFORM201CSTOCKToolStripMenuItem.Click
        ExcelView.ERetMenu = True
        ExcelView.FlagType = "Form201C"
        Me.Enabled = False
        ExcelView.Show()
    End Sub

    Private Sub EFORM203ExemptionToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EFORM203ExemptionToolStripMenuItem.Click
        ExcelView.ERetMenu = True
        ExcelView.FlagType = "Form203"
        Me.Enabled = False
        ExcelView.Show()
    End Sub

    Private Sub EFORM204DefermentOfTaxToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EFORM204DefermentOfTaxToolStripMenuItem.Click
        ExcelView.ERetMenu = True
        ExcelView.FlagType = "Form204"
        Me.Enabled = False
        ExcelView.Show()
    End Sub

    Private Sub EFORM205ANNUALRETURNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EFORM205ANNUALRETURNToolStripMenuItem.Click
        ExcelView.ERetMenu = True
        ExcelView.FlagType = "Form205"
        Me.Enabled = False
        ExcelView.Show()
    End Sub

    Private Sub FORM205AANNEXURETO205ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM205AANNEXURETO205ToolStripMenuItem.Click
        ExcelView.ERetMenu = True
        ExcelView.FlagType = "Form205A"
        Me.Enabled = False
        ExcelView.Show()
    End Sub

    Private Sub SALESSHEETToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SALESSHEETToolStripMenuItem.Click


        Dim id As Integer
        ' The sales workbook is taken from the application folder, not from StartFrm.StrDataDir as
        ' in DispExl, and its path goes through cl.RetDosName before it is used.
        Dim str As String = cl.RetDosName(My.Application.Info.DirectoryPath & "\" & "SALES.xls")
        ' The connection string is rebuilt from the data directory on every click, so a change to
        ' StartFrm.StrDataDir takes effect the next time the sheet is launched.
        CirSetupTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\Notification.mdb;Persist Security Info=True;Jet OLEDB:Database Password=" & Notif_Pass
        CirSetupTableAdapter.Connection.Open()
        ' Fill loads the CirSetup table into CirSetupDs so that the binding source has rows to
        ' search.
        CirSetupTableAdapter.Fill(CirSetupDs.CirSetup)
        ' Find returns the position of the first row whose Text column equals "xls", or -1 if
        ' there is none. That position is used below as a row index into Tables(0), which holds
        ' only while the binding source is neither sorted nor filtered.
        id = CirSetupBindingSource.Find("Text", "xls")
        If id = -1 Then CirSetupBindingSource.Find("Text", "XLS")
        ' If no row matches, nothing is launched and no message is shown, but the connection is
        ' still closed afterwards.
        If id <> -1 Then
            Try

                ' The command line is the program stored in the row's third column, then a space,
                ' then the workbook path wrapped in Chr(34) double quotes so that a path with
                ' spaces stays one argument, e.g. excel.exe "C:\App\SALES.xls". NormalFocus shows
                ' the new window at normal size and gives it focus.
                Shell(CirSetupDs.Tables(0).Rows(id).Item(2) & " " & Chr(34) & str & Chr(34), AppWinStyle.NormalFocus)
            Catch ex As Exception
                ' Shell throws when the program cannot be started, for example when the stored
                ' path does not exist. The exception is caught here and reported to the user
                ' instead of ending the handler with an error.
                MsgBox("Excel Application Not Found ! Check Your Path ")
            End Try
        End If

        CirSetupTableAdapter.Connection.Close()

    End Sub

    Private Sub PURCHASESHEETToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PURCHASESHEETToolStripMenuItem.Click


        Dim id As Integer
        ' Same steps as the sales sheet handler, only the workbook is PURCHASE.xls from the
        ' application folder.
        Dim str As String = cl.RetDosName(My.Application.Info.DirectoryPath & "\" & "PURCHASE.xls")
        CirSetupTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\Notification.mdb;Persist Security Info=True;Jet OLEDB:Database Password=" & Notif_Pass
        CirSetupTableAdapter.Connection.Open()
        CirSetupTableAdapter.Fill(CirSetupDs.CirSetup)
        id = CirSetupBindingSource.Find("Text", "xls")
        If id = -1 Then CirSetupBindingSource.Find("Text", "XLS")
        If id <> -1 Then
            Try

                Shell(CirSetupDs.Tables(0).Rows(id).Item(2) & " " & Chr(34) & str & Chr(34), AppWinStyle.NormalFocus)
            Catch ex As Exception
                MsgBox("Excel Application Not Found ! Check Your Path ")
            End Try
        End If

        CirSetupTableAdapter.Connection.Close()

    End Sub

    Private Sub HELPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim id As Integer
        ' Unlike the spreadsheet handlers, this neither opens the connection nor fills CirSetup.
        ' It searches whatever the binding source already holds for a "Doc" row, and it passes the
        ' file path without quotes.
        id = CirSetupBindingSource.Find("Text", "Doc")
        If id <> -1 Then
            Try
                Shell(CirSetupDs.Tables(0).Rows(id).Item(2) & " " & "c:\daybook1.txt", AppWinStyle.NormalFocus)
            Catch ex As Exception
                MsgBox("MS-Word Not Found ! Check Your Path in Main Screen -> VAT Library -> Library Setup -> File Type")
            End Try
        End If

    End Sub

    Private Sub AUTODATAFROMANNUALRETURNToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AUTODATAFROMANNUALRETURNToolStripMenuItem.Click
        Me.Enabled = False
        ImpAdt.Show()
    End Sub

    Private Sub RETURN201ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURN201ToolStripMenuItem.Click
        ' The template handlers from here to DispExl only pass a fixed number. That number, not
        ' the menu item, decides which workbook is opened.
        Call DispExl(1)
    End Sub

    Private Sub INVOICEUPTO500ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INVOICEUPTO500ToolStripMenuItem.Click
        Call DispExl(2)
    End Sub

    Private Sub INVOICEUPTO1000ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INVOICEUPTO1000ToolStripMenuItem.Click
        Call DispExl(3)
    End Sub

    Private Sub INVOICEUPTO5000ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INVOICEUPTO5000ToolStripMenuItem.Click
        Call DispExl(4)
    End Sub

    Private Sub INVOICEUPTO20000ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INVOICEUPTO20000ToolStripMenuItem.Click
        Call DispExl(5)
    End Sub

    Private Sub INVOICEUPTO40000ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles INVOICEUPTO40000ToolStripMenuItem.Click
        Call DispExl(6)
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Call DispExl(7)
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Call DispExl(8)
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        Call DispExl(9)
    End Sub

    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        Call DispExl(10)
    End Sub

    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        Call DispExl(11)
    End Sub

    Private Sub ANNEXURE201CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ANNEXURE201CToolStripMenuItem.Click
        Call DispExl(12)
    End Sub

    Private Sub RETURN203ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURN203ToolStripMenuItem.Click
        Call DispExl(13)
    End Sub

    Private Sub RETURN204ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURN204ToolStripMenuItem.Click
        Call DispExl(14)
    End Sub

    Private Sub RETURN205ANNUALToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURN205ANNUALToolStripMenuItem.Click
        Call DispExl(15)
    End Sub

    Private Sub ANNEXYRE205AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ANNEXYRE205AToolStripMenuItem.Click
        Call DispExl(16)
    End Sub

    ''' <summary>
    ''' Opens one of the return templates in the data directory with the spreadsheet program
    ''' recorded in CirSetup. It is Public, so it can also be called from outside this form with a
    ''' number from 1 to 16.
    ''' </summary>
    Public Sub DispExl(ByVal ExlFlg As Integer)


        Dim id As Integer

        Dim DosFile As String
        ' Numbers 2 to 6 are 201A sheets and 7 to 11 are 201B sheets, rising by invoice limit; 15
        ' and 16 are yearly and the rest are monthly. For example, 5 gives StartFrm.StrDataDir &
        ' "\VAT_RET_201A_20000_Monthly.xls". There is no Case Else, so any other number leaves
        ' DosFile as Nothing, which concatenates as an empty string, and the program is started
        ' with an empty quoted argument.
        Select Case ExlFlg
            Case 1
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201_Monthly.xls"
            Case 2
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201A_500_Monthly.xls"
            Case 3
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201A_1000_Monthly.xls"
            Case 4
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201A_5000_Monthly.xls"
            Case 5
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201A_20000_Monthly.xls"
            Case 6
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201A_40000_Monthly.xls"
            Case 7
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201B_500_Monthly.xls"
            Case 8
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201B_1000_Monthly.xls"
            Case 9
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201B_5000_Monthly.xls"
            Case 10
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201B_20000_Monthly.xls"
            Case 11
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201B_40000_Monthly.xls"
            Case 12
                DosFile = StartFrm.StrDataDir & "\VAT_RET_201C_Monthly.xls"
            Case 13
                DosFile = StartFrm.StrDataDir & "\VAT_RET_203_Monthly.xls"
            Case 14
                DosFile = StartFrm.StrDataDir & "\VAT_RET_204_Monthly.xls"
            Case 15
                DosFile = StartFrm.StrDataDir & "\VAT_RET_205_Yearly.xls"
            Case 16
                DosFile = StartFrm.StrDataDir & "\VAT_RET_205A_Yearly.xls"
        End Select

        ' From here on, the steps match the sales and purchase sheet handlers, with DosFile as the
        ' quoted argument.
        CirSetupTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\Notification.mdb;Persist Security Info=True;Jet OLEDB:Database Password=" & Notif_Pass
        CirSetupTableAdapter.Connection.Open()
        CirSetupTableAdapter.Fill(CirSetupDs.CirSetup)
        id = CirSetupBindingSource.Find("Text", "xls")
        If id = -1 Then CirSetupBindingSource.Find("Text", "XLS")
        If id <> -1 Then
            Try

                Shell(CirSetupDs.Tables(0).Rows(id).Item(2) & " " & Chr(34) & DosFile & Chr(34), AppWinStyle.NormalFocus)
            Catch ex As Exception
                MsgBox("Excel Application Not Found ! Check Your Excel Path in Setup")
            End Try
        End If

        ' Shell returns without waiting for the launched program, so the database connection is
        ' released as soon as the program has been started.
        CirSetupTableAdapter.Connection.Close()

    End Sub

    Private Sub RETURNCORRECTIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURNCORRECTIONToolStripMenuItem.Click
        Me.Enabled = False

        RetRect.Show()
    End Sub

    Private Sub CSTSTATEMENTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSTSTATEMENTToolStripMenuItem.Click
        Me.Enabled = False
        ' FlagRep is set before Show so the value is present when Printf loads; the report
        ' handlers below differ mainly in this string.
        Printf.FlagRep = "CSTSTATEMENT"
        Printf.Show()
    End Sub

    Private Sub PRINTRETURNSETToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PRINTRETURNSETToolStripMenuItem.Click

        Me.Enabled = False

        RetPrint.Show()
    End Sub

    Private Sub LUMPSUMSTATEMENTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LUMPSUMSTATEMENTToolStripMenuItem.Click

        ' cl.setdata() runs before this form is disabled and before Printf is shown, in the same
        ' order as the other report handlers that call it.
        Call cl.setdata()

        Me.Enabled = False

        Printf.FlagRep = "LUMPSTATEMENT"
        Printf.Show()
    End Sub

    Private Sub GLOBALSUMMARY201ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles GLOBALSUMMARY201ToolStripMenuItem.Click

        Call cl.setdata()
        Me.Enabled = False

        Printf.FlagRep = "Ret201"
        Printf.Show()
    End Sub

    Private Sub FORM101APPLICATIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM101APPLICATIONToolStripMenuItem.Click
        ' Opens the info form rather than Printf, after the same cl.setdata() call.
        Call cl.setdata()
        Me.Enabled = False
        info.Show()
    End Sub

    Private Sub FORM101APPLICATIONToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM101APPLICATIONToolStripMenuItem1.Click
        Call cl.setdata()

        Me.Enabled = False


        ' Each FORM101 menu item sets its own FlagRep value, and the item numbers do not follow
        ' the report letters in order: item 1 gives Form101a, item 2 gives Form101b, item 4 gives
        ' Form101d and item 5 gives Form101e.
        Printf.FlagRep = "Form101a"
        Printf.Show()

    End Sub

    Private Sub FORM101APPLICATIONToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM101APPLICATIONToolStripMenuItem2.Click
        Call cl.setdata()

        Me.Enabled = False


        Printf.FlagRep = "Form101b"
        Printf.Show()

    End Sub

    Private Sub FORM101APPLICATIONToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM101APPLICATIONToolStripMenuItem4.Click
        Call cl.setdata()

        Me.Enabled = False


        Printf.FlagRep = "Form101d"
        Printf.Show()

    End Sub

    Private Sub FORM101APPLICATIONToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM101APPLICATIONToolStripMenuItem5.Click
        Call cl.setdata()

        Me.Enabled = False


        Printf.FlagRep = "Form101e"
        Printf.Show()

    End Sub

    Private Sub FORM101APPLICATIONToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM101APPLICATIONToolStripMenuItem3.Click

        ' Menu item 3 opens AuthDet instead of a Printf report, after the same cl.setdata() call.
        Call cl.setdata()

        Me.Enabled = False
        AuthDet.Show()

    End Sub

    Private Sub FORM3BCSTToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FORM3BCSTToolStripMenuItem.Click
        ' Takes the same ExcelView path as the Form2xx handlers, with FlagType set to "Form3B".
        ExcelView.ERetMenu = True
        ExcelView.FlagType = "Form3B"

        Me.Enabled = False
        ExcelView.Show()
    End Sub
End Class
