' Builds Excel VAT and CST return workbooks for dealers and steps through the dealers ticked in
' the EasyPrint grid. Each click of Button1 picks a dealer row, sets id and the period in
' ComboBox1, and asks MakeFile for the forms whose EasyPrint check boxes are set. MakeFile picks
' the form by FlagType, opens a new workbook from the matching template under StartFrm.StrDataDir,
' and hands the sheets to that form's fill routine. CntFile and CntDealer carry the position
' between clicks, so several forms for one dealer come out over several clicks before the next
' dealer is taken. Reset203 loads the data for the current id.
Imports System.Data.OleDb

Partial Public Class ExcelView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Extra sheet handles that MakeFile points at the second and later sheets of a multi-sheet
    ''' template before calling the fill routine.
    ''' </summary>
    Dim worksheet1 As Excel._Worksheet
    Dim worksheet2 As Excel._Worksheet
    Dim worksheet3 As Excel._Worksheet
    Dim worksheet4 As Excel._Worksheet
    Dim worksheet6 As Excel._Worksheet
    Dim app As Excel.Application
    ''' <summary>
    ''' Starts a fresh Excel instance on each call and quits it at the end, so one call produces one
    ''' workbook for the current FlagType and id.
    ''' </summary>
    Public Sub MakeFile()

        app = New Excel.Application()
        ' From here on, a failing statement is skipped and execution goes on, so an error in a
        ' template or fill routine still reaches the close and quit calls at the end.
        On Error Resume Next
        cnt = 4
        setquat()
        Dim file As String
        Dim book As Excel.Workbooks
        If FlagType = "Form201A" Then
            resetsale()

            ' The sale count picks a template size. With 3000 rows, it is over 500 and 1000 but
            ' not over 5000, so file becomes "A_5000" and the template is
            ' VAT_RET_201A_5000_Monthly.xls.
            If SaleBi.Count > 500 Then
                If SaleBi.Count > 1000 Then
                    If SaleBi.Count > 5000 Then
                        If SaleBi.Count > 20000 Then
                            If SaleBi.Count > 40000 Then
                            Else
                                file = "A_40000"
                            End If
                        Else
                            file = "A_20000"
                        End If
                    Else
                        file = "A_5000"
                    End If
                Else
                    file = "A_1000"
                End If
            Else
                file = "A_500"
            End If
            book = app.Workbooks
            ' Workbooks.Add with a file path opens a new unsaved workbook based on that template,
            ' so the template file itself is left unchanged.
            workbook = book.Add(StartFrm.StrDataDir & "\VAT_RET_201" & file & "_Monthly.xls")
            worksheet = workbook.Worksheets(1)
            sales()

        ElseIf FlagType = "Form201B" Then
            resetpurch()
            ' Works like the sale branch, using the purchase count and "B_" template names.
            If PurchBi.Count > 500 Then
                If PurchBi.Count > 1000 Then
                    If PurchBi.Count > 5000 Then
                        If PurchBi.Count > 20000 Then
                            If PurchBi.Count > 40000 Then
                            Else
                                file = "B_40000"
                            End If
                        Else
                            file = "B_20000"
                        End If
                    Else
                        file = "B_5000"
                    End If
                Else
                    file = "B_1000"
                End If
            Else
                file = "B_500"
            End If
            book = app.Workbooks
            workbook = book.Add(StartFrm.StrDataDir & "\VAT_RET_201" & file & "_Monthly.xls")
            worksheet = workbook.Worksheets(1)
            purchase()

        ElseIf FlagType = "Form201C" Then
            resetgod()
            book = app.Workbooks
            workbook = book.Add(StartFrm.StrDataDir & "\VAT_RET_201C_Monthly.xls")
            worksheet = workbook.Worksheets(1)
            godown()
        ElseIf FlagType = "Form201" Then
            resetret()
            book = app.Workbooks
            workbook = book.Add(StartFrm.StrDataDir & "\VAT_RET_201_Monthly.xls")
            worksheet = workbook.Worksheets(1)
            ' The fill routine for this form writes to these six sheet handles, which map in order
            ' to sheets 1 to 6 of the template.
            worksheet1 = workbook.Worksheets(2)
            worksheet2 = workbook.Worksheets(3)
            worksheet3 = workbook.Worksheets(4)
            worksheet4 = workbook.Worksheets(5)
            worksheet5 = workbook.Worksheets(6)
            ret201()
        ElseIf FlagType = "Form205" Then
            resetret()
            book = app.Workbooks
            workbook = book.Add(StartFrm.StrDataDir & "\VAT_RET_205_Yearly.xls")
            worksheet = workbook.Worksheets(1)
            worksheet1 = workbook.Worksheets(2)
            worksheet2 = workbook.Worksheets(3)
            ' Here worksheet3 is sheet 5 and worksheet4 is sheet 4, so ret205 sees these two
            ' sheets in the reverse of their template order.
            worksheet3 = workbook.Worksheets(5)
            worksheet4 = workbook.Worksheets(4)
            worksheet5 = workbook.Worksheets(6)
            worksheet6 = workbook.Worksheets(7)
            ret205()
        ElseIf FlagType = "Form205A" Then
            ' Unlike most branches here, Form205A and Form3B call no reset routine first, so they
            ' work with whatever data is already loaded.
            book = app.Workbooks
            workbook = book.Add(StartFrm.StrDataDir & "\VAT_RET_205A_Yearly.xls")
            worksheet = workbook.Worksheets(1)
            ret205A()
        ElseIf FlagType = "Form203" Then
            Reset203()
            book = app.Workbooks
            workbook = book.Add(StartFrm.StrDataDir & "\VAT_RET_203_Monthly.xls")
            worksheet = workbook.Worksheets(1)
            Ret203()
        ElseIf FlagType = "Form204" Then
            Reset204()
            book = app.Workbooks
            workbook = book.Add(StartFrm.StrDataDir & "\VAT_RET_204_Monthly.xls")
            worksheet = workbook.Worksheets(1)
            Ret204()
        ElseIf FlagType = "Form3B" Then
            book = app.Workbooks
            workbook = book.Add(StartFrm.StrDataDir & "\CST_RET_FORM_3B.xls")
            worksheet = workbook.Worksheets(1)
            worksheet1 = workbook.Worksheets(2)
            worksheet2 = workbook.Worksheets(3)
            worksheet3 = workbook.Worksheets(4)
            worksheet4 = workbook.Worksheets(5)
            worksheet5 = workbook.Worksheets(6)
            Ret3B()
        End If
        ' The missing arguments leave the save choice to Excel's defaults. Closing the workbook
        ' collection and quitting releases this call's Excel instance before the next call starts
        ' a new one.
        workbook.Close(Type.Missing, Type.Missing, Type.Missing)
        book.Close()
        app.Quit()
    End Sub


    ''' <summary>
    ''' Starts the browser program named in the first row of the path settings and passes the
    ''' default site as its argument. It does nothing when no settings row exists.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        If StartFrm.SetpathBindingSource.Count > 0 Then
            ' Both fields must be non-empty, because Shell runs "Explorer NSite" as one command
            ' line.
            If StartFrm.SetPathDs.Tables(0).Rows(0).Item("Explorer") <> "" And StartFrm.SetPathDs.Tables(0).Rows(0).Item("NSite") <> "" Then
                Shell(StartFrm.SetPathDs.Tables(0).Rows(0).Item("Explorer") & " " & StartFrm.SetPathDs.Tables(0).Rows(0).Item("NSite"), AppWinStyle.MaximizedFocus)
            Else
                MsgBox("Please Insert the Path and Default WebSite's Name")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves CntFile to the next stage: 0 for Form201, 1 for Form201A, 2 for Form201B, 3 for done.
    ''' The check boxes decide whether a later stage is still pending. For example, with CntFile 0
    ''' and CheckBox3 and CheckBox4 ticked, CntFile becomes 1, which tells Button1_Click to stop
    ''' after this file.
    ''' </summary>
    Public Sub checksel()
        If CntFile = 0 And EasyPrint.CheckBox3.Checked = True Then
            If EasyPrint.CheckBox4.Checked = True Or EasyPrint.CheckBox5.Checked = True Then
                CntFile = 1
            Else
                CntFile = 0
            End If
        ElseIf CntFile = 1 And EasyPrint.CheckBox4.Checked = True Then
            If EasyPrint.CheckBox5.Checked = True Then
                CntFile = 2
            Else
                CntFile = 0
            End If
        ElseIf CntFile = 2 And EasyPrint.CheckBox5.Checked = True Then
            CntFile = 3
        ElseIf CntFile = 3 Then
            CntFile = 0
        Else
            ' Any other case simply moves ahead one stage. For example, CntFile 0 with CheckBox3
            ' unticked becomes 1, so the same click goes on to the Form201A stage.
            CntFile = CntFile + 1
        End If
        ' Stage 0 means the current dealer is finished, so the button caption tells the user
        ' whether the next click moves to a new dealer or makes another file.
        If CntFile = 0 Then
            Button1.Text = "Next Dealer"
        Else
            Button1.Text = "Next File"
        End If
    End Sub
    ''' <summary>
    ''' Handles one dealer stage per click. While CntFile stays above 0 after a file is made, the
    ''' sub returns early so the same dealer is used again. Only when CntFile returns to 0 does
    ''' CntDealer move on.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        If EasyPrint.Visible = True Then
            Dim id As Integer
            ' Column 0 of the grid is the selection tick. Unticked rows make no files but still
            ' move CntDealer forward below.
            If EasyPrint.Grid1.Item(0, CntDealer).Value = True Then
                id = EasyPrint.AssessesBindingSource.Find("id", EasyPrint.Grid1.Item("ID", CntDealer).Value)
                If Not id = -1 Then
                    ' Stores the dealer id that Reset203 and the other loaders use to build the
                    ' per-dealer database path.
                    Me.id = EasyPrint.Grid1.Item("ID", CntDealer).Value
                    If FlagType = "Form201C" Then
                        If UCase(EasyPrint.Assessesds.Tables(0).Rows(id).Item("Type")) = "MONTHLY" Then
                            ComboBox1.Text = EasyPrint.ComboBox1.Text
                        Else
                            ComboBox1.Text = EasyPrint.ComboBox2.Text
                        End If
                    Else
                        If UCase(EasyPrint.Assessesds.Tables(0).Rows(id).Item("Type")) = "MONTHLY" Then
                            ComboBox1.Text = EasyPrint.ComboBox1.Text
                        Else
                            ComboBox1.Text = EasyPrint.ComboBox2.Text
                        End If
                    End If
                    ' Each stage calls checksel before making its file, so CntFile can already
                    ' point past this stage. For example, with only CheckBox4 ticked, CntFile goes
                    ' 0 to 1 and then 1 to 0 in one click, and Form201A is made without stopping.
                    If CntFile = 0 Then
                        checksel()
                        If EasyPrint.CheckBox3.Checked = True Then
                            FlagType = "Form201"
                            MakeFile()
                            Label2.Visible = True
                            Label2.Text = EasyPrint.Assessesds.Tables(0).Rows(id).Item("Aname")
                            If My.Computer.FileSystem.FileExists(ExclFile & ".xls") Then
                                Label6.Text = "File Created SuccessFully"
                            Else
                                Label6.Text = "File Creation Error !"
                            End If
                            Label1.Visible = True
                            Label1.Text = ExclFile & ".xls"
                            ' A non-zero CntFile means another form is still pending for this
                            ' dealer, so the click ends here without moving to the next dealer.
                            If CntFile > 0 Then
                                Exit Sub
                            End If
                        End If
                    End If
                    If CntFile = 1 Then
                        checksel()
                        If EasyPrint.CheckBox4.Checked = True Then
                            FlagType = "Form201A"
                            MakeFile()
                            Label2.Visible = True
                            Label2.Text = EasyPrint.Assessesds.Tables(0).Rows(id).Item("Aname")
                            If My.Computer.FileSystem.FileExists(ExclFile & ".xls") Then
                                Label6.Text = "File Created SuccessFully"
                            Else
                                Label6.Text = "File Creation Error"
                            End If
                            Label1.Visible = True
                            Label1.Text = ExclFile & ".xls"
                            If CntFile > 0 Then
                                Exit Sub
                            End If
                        End If
                    End If
                    If CntFile = 2 Then
                        checksel()
                        If EasyPrint.CheckBox5.Checked = True Then
                            FlagType = "Form201B"
                            MakeFile()
                            Label2.Visible = True
                            Label2.Text = EasyPrint.Assessesds.Tables(0).Rows(id).Item("Aname")
                            If My.Computer.FileSystem.FileExists(ExclFile & ".xls") Then
                                Label6.Text = "File Created SuccessFully"
                            Else
                                Label6.Text = "File Creation Error"
                            End If
                            Label1.Visible = True
                            Label1.Text = ExclFile & ".xls"
                        End If
                    End If

                    ' Stage 3 means all forms for this dealer are done, so the cycle is reset for
                    ' the next dealer.
                    If CntFile = 3 Then
                        CntFile = 0
                    End If
                End If
            End If

            ' Moves to the next ticked row. If none remains, it wraps to row 0, which is used next
            ' time whether or not it is ticked, because the tick is checked again on the next
            ' click.
            CntDealer = CntDealer + 1
            Do While CntDealer <= EasyPrint.Grid1.RowCount - 1
                If EasyPrint.Grid1.Item(0, CntDealer).Value = True Then
                    Exit Do
                End If
                CntDealer = CntDealer + 1
            Loop
            If CntDealer > EasyPrint.Grid1.RowCount - 1 Then
                CntDealer = 0
            End If
        Else
            Panel1.BringToFront()
        End If
    End Sub
    ''' <summary>
    ''' Replaces the command, adapter, binding source and data set objects with new ones, so nothing
    ''' from the previous dealer stays loaded. It then reads the master and Form 203 tables from the
    ''' current dealer's database.
    ''' </summary>
    Public Sub Reset203()
        ' to Reset Value When Code is Running
        On Error Resume Next
        Me.mascmd = New OleDb.OleDbCommand
        Me.masda = New OleDb.OleDbDataAdapter
        Me.masbi = New BindingSource
        Me.masds = New DataSet()
        Me.comcmd = New OleDb.OleDbCommand
        Me.comda = New OleDb.OleDbDataAdapter
        Me.combi = New BindingSource
        Me.comds = New DataSet()

        cn.Close()
        ' The database path depends on StartFrm.yr and the id set in Button1_Click, so those must
        ' be set before this is called. The connection is closed first so the new connection
        ' string can take effect.
        Me.cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & id & "\Assesses_master.mdb"
        cn.Open()

        Me.mascmd.Connection = Me.cn
        Me.mascmd.CommandText = "select * from assesses_master"

        Me.mascmd.ExecuteNonQuery()

        Me.masda.SelectCommand = Me.mascmd

        ' Fill uses the already open connection and leaves it open, so the second query below runs
        ' on the same connection.
        Me.masda.Fill(Me.masds, "assesses_master")

        Me.masbi.DataSource = Me.masds

        Me.masbi.DataMember = "assesses_master"

        Me.comcmd.Connection = Me.cn
        Me.comcmd.CommandText = "select * from F203"
        Me.comcmd.ExecuteNonQuery()

        Me.comda.SelectCommand = Me.comcmd

        ' The F203 rows go into their own data set, and combi is bound to that data set,
        ' separately from the master rows.
        Me.comda.Fill(Me.comds, "F203")

        Me.combi.DataSource = Me.comds

        Me.combi.DataMember = "F203"
    End Sub
End Class
