' Runs the main start window: on load it sets the user's short-date format, brings the master and
' per-year Access databases up to date, loads the chosen year's assessee data and adjusts the
' menus for the logged-in user and machine. The fields yr and StrDataDir must be set before the
' form loads, because every database path is built from them. For example, yr = 2010 gives
' StrDataDir\Data\2010\Assesses.mdb. Most menu and button handlers disable this form and open a
' child form, first setting a mode flag so the child knows which view to show. Several handlers
' start external programs with Shell, reading their paths from the first row of SetPathDs.
Imports System.Data.OleDb
Partial Public Class StartFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents ALLOCATEUSER As System.Windows.Forms.ToolStripMenuItem

    ''' <summary>
    ''' Year used to name the per-year data folder and passed to the chart program; it must be
    ''' assigned before Load runs CheckDbYear.
    ''' </summary>
    Public yr As Integer
    ''' <summary>
    ''' Root data folder; it holds Chart.mdb and the Data subfolder, which has one folder per year.
    ''' </summary>
    Public StrDataDir As String
    Public flagletter As Integer
    ''' <summary>
    ''' Mode passed to the Setup form: the four setup menu items set it to 0, 1, 2 or 3 before
    ''' showing Setup.
    ''' </summary>
    Public flag As Integer
    ''' <summary>
    ''' Set to 1 just before FileManager opens.
    ''' </summary>
    Public fileflag As Integer
    ''' <summary>
    ''' Machine name compared with this computer's name in Load; a non-empty mismatch disables the
    ''' LAN setup and update buttons.
    ''' </summary>
    Public PCName As String
    Public user As String
    ''' <summary>
    ''' Any value other than 0 removes the user-allocation menu item during Load.
    ''' </summary>
    Public uid As Integer
    ''' <summary>
    ''' Holds the short-date format read from the registry before Load replaces it with MM/dd/yyyy.
    ''' </summary>
    Dim dt As Object

    ''' <summary>
    ''' Resets the chart database and starts the external chart program. It reloads chartload into
    ''' chartds, empties dealername, adds a chartload row of 1 and a dealername row carrying the
    ''' year, then starts chart.exe from the application folder with yr and StrDataDir as arguments.
    ''' Because of On Error Resume Next, a failing step such as a missing Chart.mdb is skipped
    ''' silently and chart.exe is still started.
    ''' </summary>
    Private Sub Button10_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        On Error Resume Next
        ' Releases objects left from an earlier click before fresh ones are created below.
        chartcn.Dispose()
        chartcmd.Dispose()
        chartda.Dispose()
        chartbi.Dispose()
        chartds.Dispose()
        chartcn = New OleDbConnection
        chartcmd = New OleDbCommand
        chartda = New OleDbDataAdapter
        chartds = New DataSet
        chartbi = New BindingSource
        chartcn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Chart.mdb"
        chartcn.Open()
        chartcmd.Connection = chartcn
        chartcmd.CommandText = "select * from chartload"
        chartcmd.ExecuteNonQuery()
        chartda.SelectCommand = chartcmd
        chartda.Fill(chartds, "chartload")
        chartbi.DataSource = chartds
        chartbi.DataMember = "chartload"
        ' Order matters: dealername is emptied before the insert below, so afterwards the table
        ' holds only the row carrying yr.
        chartcmd.CommandText = "delete * from dealername"
        chartcmd.ExecuteNonQuery()
        chartcmd.CommandText = "insert into chartload values(1)"
        chartcmd.ExecuteNonQuery()
        ' The year goes into the third column; the first two get empty strings.
        chartcmd.CommandText = "insert into dealername values('','','" & yr & "')"
        chartcmd.ExecuteNonQuery()
        chartcn.Dispose()
        chartcmd.Dispose()
        chartda.Dispose()
        chartds.Dispose()
        ' Window style 3 opens the program maximized with focus; Shell does not wait for it, so
        ' Splash is shown right after the launch.
        Shell(My.Application.Info.DirectoryPath & "\chart.exe " & yr & " " & StrDataDir, 3)
        Splash.Show()
    End Sub
    ''' <summary>
    ''' Starts the program stored in column 1 of the first SetPathDs row, passing a web address as
    ''' its argument; if that row is missing the indexer throws and the user is asked for the path.
    ''' </summary>
    Private Sub Label8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label8.Click
        Try
            Shell(SetPathDs.Tables(0).Rows(0)(1) & " www.vatsuite.example", 3)
        Catch ex As Exception
            MsgBox("Enter Explorer path")
        End Try
    End Sub
    ''' <summary>
    ''' While the Activation form is hidden, F10 acts like Button12 and Escape like Button9; keys
    ''' are ignored while Activation is visible.
    ''' </summary>
    Private Sub StartFrm_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If Activation.Visible = False Then
            If e.KeyCode = Keys.F10 Then
                Button12_Click(sender, e)
            ElseIf e.KeyCode = Keys.Escape Then
                Button9_Click(sender, e)
            ElseIf e.KeyCode = Keys.F1 Then
            End If
        End If
    End Sub
    ''' <summary>
    ''' Keeps the form hidden while setup runs and shows it centred only at the end, after the menus
    ''' have been adjusted for the user and machine.
    ''' </summary>
    Private Sub StartFrm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Hide()
        Form_Skin(Me)
        uflg = 0
        Try
            ' The previous short-date format is kept in dt before the per-user registry value is
            ' replaced with MM/dd/yyyy; if either key is missing, OpenSubKey returns Nothing, the
            ' call throws and the error text is shown.
            dt = My.Computer.Registry.CurrentUser.OpenSubKey("control panel").OpenSubKey("International").GetValue("sshortdate")

            My.Computer.Registry.CurrentUser.OpenSubKey("control panel").OpenSubKey("International", True).SetValue("sshortdate", "MM/dd/yyyy")
            Dim dt3 As String = String.Format("MM/dd/yyyy")
        Catch ex As Exception

            MsgBox(Err.Description)
        End Try
        ' Runs the MASTDATA table update only when no file matches the data folder joined with
        ' UpDtFileName; Lent is reset to 0 first, and any error is ignored so start-up continues.
        If Dir(StrDataDir & "\data" & UpDtFileName) = "" Then
            Try
                dbcl.StrDataDir = StrDataDir
                dbcl.StrPath = StrDataDir & "\data"
                dbcl.Lent = 0
                dbcl.UpdateTable("MASTDATA")
            Catch ex As Exception
            End Try
        End If
        checkfordb()

        setpath()

        ' On the second call the year folder already exists, so folder creation and copying are
        ' skipped and only the loading steps repeat.
        CheckDbYear()
        CheckDbYear()
        regconn()
        ' Only user id 0 keeps ALLOCATEUSER; for every other id the item is disposed, which takes
        ' it off its menu.
        If uid <> 0 Then
            ALLOCATEUSER.Dispose()
        End If
        LOGOFFToolStripMenuItem.Text = LOGOFFToolStripMenuItem.Text & " - " & user
        ' An empty PCName leaves the LAN buttons enabled; only a different, non-empty machine name
        ' disables them.
        If PCName <> My.Computer.Name And PCName <> "" Then
            LANSETUP.Enabled = False
            LANUPDATE.Enabled = False
        End If
        ' Reopens the shared cn3 connection on Path.mdb in the application folder and loads its
        ' mode table into ChDs, exposed through ChBi.
        cn3.Close()
        cn3.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & My.Application.Info.DirectoryPath & "\Path.mdb"
        cn3.Open()
        cmd6 = New OleDbCommand
        cmd6.Connection = cn3
        cmd6.CommandText = "select * from mode"
        cmd6.ExecuteNonQuery()
        Chda.SelectCommand = cmd6
        Chda.Fill(ChDs, "mode")
        ChBi.DataSource = ChDs
        ChBi.DataMember = "Mode"
        CenterToScreen()
        Me.Show()
    End Sub
    ''' <summary>
    ''' Starts the program in column 1 of the first SetPathDs row, passing the clicked item's text
    ''' as the argument; an empty SetpathBindingSource shows a prompt instead.
    ''' </summary>
    Public Sub run(ByVal sender As System.Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs)
        On Error Resume Next
        If SetpathBindingSource.Count > 0 Then
            SetpathBindingSource.MoveFirst()
            Shell(SetPathDs.Tables(0).Rows(0)(1) & " " & e.ClickedItem.Text, 3)
        Else
            MsgBox("Please Specify the path of Internet Explorer in Software Setup")
        End If
    End Sub
    Dim curri As Integer
    ''' <summary>
    ''' Menu items that Timer1_Tick wires to menuh.
    ''' </summary>
    Dim menuss() As ToolStripMenuItem
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Try
            ' The loop starts at index 1, so menuss(0) never gets the handler; if menuss is
            ' Nothing, the Length access throws and the empty Catch ends the tick quietly.
            For curri = 1 To menuss.Length - 1
                AddHandler menuss(curri).MouseDown, AddressOf menuh
            Next
        Catch ex As Exception
        End Try
    End Sub
#Region " CHECK DATABASE BEGINS HERE"
    ''' <summary>
    ''' Makes sure the folder and databases for year yr exist and are loaded. For a new year it
    ''' creates StrDataDir\Data\yr, copies Assesses.mdb and Commodity_master.mdb from the year
    ''' before, remaps commodity percent values for years after 2007 and empties paiddet in the
    ''' copied Assesses. It then fills the shared ds with the Assesses table through the shared cn,
    ''' cmd, da and bi. Finally it runs the YEARDATA update when no file matches the year folder
    ''' joined with UpDtFileName.
    ''' </summary>
    Public Function CheckDbYear()


        ' Set only when Assesses.mdb was copied from the previous year; it later triggers emptying
        ' paiddet in that copy.
        Dim newyr As Boolean = False
        If My.Computer.FileSystem.DirectoryExists(StrDataDir & "\Data\" & yr) = False Then
            Try
                My.Computer.FileSystem.CreateDirectory(StrDataDir & "\Data\" & yr)

            Catch ex As Exception
                MsgBox(Err.Description)
            End Try
            ' Checked again because CreateDirectory may have failed; that error was only shown,
            ' not rethrown.
            If My.Computer.FileSystem.DirectoryExists(StrDataDir & "\Data\" & yr) = True Then
                ' yr - 1 is worked out before the & joins, so yr = 2010 copies from Data\2009 into
                ' Data\2010; if the previous year has no file, nothing is copied and newyr stays
                ' False.
                If My.Computer.FileSystem.FileExists(StrDataDir & "\Data\" & yr - 1 & "\Assesses.mdb") = True Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\Data\" & yr - 1 & "\Assesses.mdb", StrDataDir & "\Data\" & yr & "\Assesses.mdb")
                    newyr = True
                End If
                If My.Computer.FileSystem.FileExists(StrDataDir & "\Data\" & yr - 1 & "\Commodity_master.mdb") = True Then
                    My.Computer.FileSystem.CopyFile(StrDataDir & "\Data\" & yr - 1 & "\Commodity_master.mdb", StrDataDir & "\Data\" & yr & "\Commodity_master.mdb")
                End If
                ' Only years after 2007 get the percent remapping; a new 2007 folder keeps the
                ' copied values.
                If yr > 2007 Then
                    If My.Computer.FileSystem.FileExists(StrDataDir & "\Data\" & yr & "\Commodity_master.mdb") = True Then
                        ' This local cn is separate from the shared cn used below for Assesses, so
                        ' closing it leaves that connection alone.
                        Dim cn = New OleDbConnection()
                        Dim cmd3 = New OleDbCommand()
                        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & yr & "\Commodity_Master.mdb"
                        cn.Open()
                        cmd3 = New OleDbCommand()
                        cmd3.Connection = cn
                        ' Each statement moves one old rate to a new one; for example, a row at 4
                        ' becomes 5. Order matters: 15 becomes 17.5 before 12.5 becomes 15, so a
                        ' row at 12.5 ends at 15 and is not raised a second time.
                        cmd3.CommandText = "Update Commodity_Master set [percent] = 5 where [percent] = 4"
                        cmd3.ExecuteNonQuery()
                        cmd3.CommandText = "Update Commodity_Master set [percent] = 3.5 where [percent] = 1"
                        cmd3.ExecuteNonQuery()
                        cmd3.CommandText = "Update Commodity_Master set [percent] = 62.5 where [percent] = 60"
                        cmd3.ExecuteNonQuery()
                        cmd3.CommandText = "Update Commodity_Master set [percent] = 18.5 where [percent] = 16"
                        cmd3.ExecuteNonQuery()
                        cmd3.CommandText = "Update Commodity_Master set [percent] = 27.5 where [percent] = 25"
                        cmd3.ExecuteNonQuery()
                        cmd3.CommandText = "Update Commodity_Master set [percent] = 17.5 where [percent] = 15"
                        cmd3.ExecuteNonQuery()
                        cmd3.CommandText = "Update Commodity_Master set [percent] = 15 where [percent] = 12.5"
                        cmd3.ExecuteNonQuery()
                        cmd3.Dispose()
                        cn.Close()
                    End If
                End If
            End If
        End If
        ' Loads the year's Assesses table whenever the file exists, whether or not it was just
        ' copied; any failure in this block is swallowed by the empty Catch.
        If My.Computer.FileSystem.FileExists(StrDataDir & "\Data\" & yr & "\Assesses.mdb") = True Then
            Try
                ' The shared connection is closed first because a connection string cannot be
                ' changed while the connection is open.
                cn.Close()
                cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\" & yr & "\Assesses.mdb"
                cn.Open()
                cmd = New OleDbCommand
                cmd.Connection = cn
                cmd.CommandText = "select * from Assesses"
                cmd.ExecuteNonQuery()
                da.SelectCommand = cmd
                da.Fill(ds, "Assesses")
                bi.DataSource = ds
                bi.DataMember = "Assesses"
                ' A freshly copied year starts with no paid details; an error while emptying
                ' paiddet is shown but does not stop the load.
                If newyr = True Then
                    Try
                        Dim cmd4 As OleDbCommand
                        cmd4 = New OleDbCommand
                        cmd4.Connection = cn
                        cmd4.CommandText = "delete from paiddet"
                        cmd4.ExecuteNonQuery()
                        cmd4.Dispose()
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try
                End If
            Catch ex As Exception
            End Try
        End If
        ' Year-level counterpart of the MASTDATA update in Load: dbcl is pointed at the year
        ' folder and given yr before YEARDATA is updated. Unlike that call, errors here are not
        ' caught.
        If Dir(StrDataDir & "\data\" & yr & UpDtFileName) = "" Then
            dbcl.StrDataDir = StrDataDir
            dbcl.StrPath = StrDataDir & "\data\" & yr
            dbcl.yr = yr
            dbcl.Lent = 0
            dbcl.UpdateTable("YEARDATA")
        End If
        ' Load ignores the result; the function is called only for its side effects.
        Return Nothing
    End Function
#End Region

    Private Sub ToolStripButton12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton12.Click
        Me.Enabled = True
        commodity_master.Show()
    End Sub

    Private Sub ToolStripButton13_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton13.Click
        Me.Enabled = False
        Bank_master.Show()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Me.Enabled = False
        GenReports.Show()
    End Sub

    Private Sub CITYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CITYToolStripMenuItem.Click
        Me.Enabled = False
        City_master.Show()

    End Sub

    ''' <summary>
    ''' This item and ToolStripMenuItem21 differ only in the value written to Assesses.flagletter
    ''' before FileWriter opens: 1 here, 2 there.
    ''' </summary>
    Private Sub ToolStripMenuItem20_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem20.Click
        Assesses.flagletter = 1
        Me.Enabled = False
        FileWriter.Show()
    End Sub

    Private Sub ToolStripMenuItem21_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem21.Click
        Assesses.flagletter = 2
        Me.Enabled = False
        FileWriter.Show()
    End Sub

    ''' <summary>
    ''' The EasyPrint items differ only in the DispP value set before the form opens: 1 here, then
    ''' 4, 2, 5, 3, 10 and 11 in the handlers below.
    ''' </summary>
    Private Sub ToolStripMenuItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem16.Click

        Me.Enabled = False
        EasyPrint.DispP = 1
        EasyPrint.Show()
    End Sub

    Private Sub ToolStripMenuItem29_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem29.Click
        Me.Enabled = False
        EasyPrint.DispP = 4
        EasyPrint.Show()
    End Sub

    Private Sub ToolStripMenuItem28_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem28.Click
        Me.Enabled = False
        EasyPrint.DispP = 2
        EasyPrint.Show()
    End Sub

    Private Sub ToolStripMenuItem30_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem30.Click
        Me.Enabled = False
        EasyPrint.DispP = 5
        EasyPrint.Show()
    End Sub

    Private Sub ToolStripMenuItem31_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem31.Click
        Me.Enabled = False
        EasyPrint.DispP = 3
        EasyPrint.Show()
    End Sub

    Private Sub ToolStripMenuItem32_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem32.Click
        Me.Enabled = False
        EasyPrint.DispP = 10
        EasyPrint.Show()
    End Sub

    Private Sub ToolStripMenuItem33_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem33.Click
        Me.Enabled = False
        EasyPrint.DispP = 11
        EasyPrint.Show()
    End Sub

    Private Sub ToolStripMenuItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem45.Click
        Returnfile.Show()
    End Sub

    Private Sub ToolStripMenuItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem47.Click
        Me.Enabled = False
        AssmentRep.Show()
    End Sub

    ''' <summary>
    ''' The MonthSel items set DFlg, and for DFlg 4 also FlStFlg, before opening: this one uses 4
    ''' and 1, the next three use FlStFlg 2, 4 and 3. ToolStripMenuItem51, 49 and 46 set DFlg 2, 3
    ''' and 1 and leave FlStFlg as an earlier handler set it.
    ''' </summary>
    Private Sub ToolStripMenuItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem50.Click
        DFlg = 4
        FlStFlg = 1
        Me.Enabled = False
        MonthSel.Show()
    End Sub

    Private Sub ToolStripMenuItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem48.Click
        DFlg = 4
        FlStFlg = 2
        Me.Enabled = False
        MonthSel.Show()
    End Sub

    Private Sub ToolStripMenuItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem52.Click
        DFlg = 4
        FlStFlg = 4
        Me.Enabled = False
        MonthSel.Show()
    End Sub

    Private Sub ToolStripMenuItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem53.Click
        DFlg = 4
        FlStFlg = 3
        Me.Enabled = False
        MonthSel.Show()
    End Sub


    Private Sub ToolStripMenuItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem51.Click
        DFlg = 2
        Me.Enabled = False
        MonthSel.Show()
    End Sub

    Private Sub ToolStripMenuItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem49.Click
        DFlg = 3
        Me.Enabled = False
        MonthSel.Show()
    End Sub

    ''' <summary>
    ''' ChkFlg is True only while RecDispMod runs and is cleared as soon as it returns.
    ''' </summary>
    Private Sub ToolStripMenuItem54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem54.Click
        Me.Enabled = False
        ChkFlg = True
        RecDispMod()
        ChkFlg = False

    End Sub

    ''' <summary>
    ''' The notify items differ only in FrmNotify.TyFlg: 1 here, then 2, 3 and 4 for items 19, 23
    ''' and 24.
    ''' </summary>
    Private Sub ToolStripMenuItem17_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem17.Click
        Me.Enabled = False
        FrmNotify.TyFlg = 1
        FrmNotify.Show()
    End Sub

    Private Sub ToolStripMenuItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem19.Click
        Me.Enabled = False
        FrmNotify.TyFlg = 2
        FrmNotify.Show()
    End Sub

    Private Sub ToolStripMenuItem23_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem23.Click
        Me.Enabled = False
        FrmNotify.TyFlg = 3
        FrmNotify.Show()
    End Sub

    Private Sub ToolStripMenuItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Enabled = False
        Favourite1.Show()
    End Sub

    Private Sub ToolStripMenuItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem38.Click
        Me.Enabled = False
        AddPrnt.Show()
    End Sub

    Private Sub ToolStripMenuItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem40.Click
        Me.Enabled = False
        Form5.Show()
    End Sub

    Private Sub ToolStripMenuItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem42.Click
        Me.Enabled = False
        Restore.Show()
    End Sub

    ''' <summary>
    ''' Window style 2 starts Lansetup minimized with focus; when no Lansetup.exe is found in
    ''' StrDataDir, only a message is shown.
    ''' </summary>
    Private Sub ToolStripButton5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LANSETUP.Click
        If Dir(StrDataDir & "\Lansetup.exe") = "" Then
            MsgBox("Lansetup.exe could not found")
        Else
            Shell(My.Application.Info.DirectoryPath & "\Lansetup.exe", 2)
        End If
    End Sub

    Private Sub ToolStripButton6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LANUPDATE.Click
        Me.Enabled = False
        NodeUpdt.Show()
    End Sub

    Private Sub ToolStripButton3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton3.Click
        Me.Enabled = False
        FrmBackup.Show()
    End Sub

    Private Sub ToolStripButton2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton2.Click
        Me.Enabled = False
        Workdone.Show()
    End Sub

    Private Sub ToolStripMenuItem55_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem55.Click
        fileflag = 1
        Me.Enabled = False
        FileManager.Show()
    End Sub

    Private Sub ToolStripMenuItem56_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem56.Click
        Me.Enabled = False
        FrmPassword.Show()
    End Sub

    Private Sub ToolStripMenuItem57_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALLOCATEUSER.Click
        Me.Enabled = False
        FrmUser.Show()
    End Sub

    ''' <summary>
    ''' The Setup items differ only in flag: 3 here, then 2, 1 and 0 in the next three handlers.
    ''' </summary>
    Private Sub ToolStripMenuItem35_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem35.Click
        Me.Enabled = False
        flag = 3
        Setup.Show()
    End Sub

    Private Sub ToolStripMenuItem34_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem34.Click
        Me.Enabled = False
        flag = 2
        Setup.Show()
    End Sub

    Private Sub ToolStripMenuItem27_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem27.Click
        Me.Enabled = False
        flag = 1
        Setup.Show()
    End Sub

    Private Sub ToolStripMenuItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem26.Click
        Me.Enabled = False
        flag = 0
        Setup.Show()
    End Sub

    Private Sub ToolStripMenuItem24_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem24.Click
        Me.Enabled = False
        FrmNotify.TyFlg = 4
        FrmNotify.Show()
    End Sub

    Private Sub ToolStripMenuItem25_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem25.Click
        Me.Enabled = False
        FrmNSetup.Show()
    End Sub
    ''' <summary>
    ''' 0 after Load, 1 once the user logs off through the menu item or Button7.
    ''' </summary>
    Public uflg As Integer
    ''' <summary>
    ''' uflg is set after FrmLogin is shown but before Close, so code that runs while this form
    ''' closes already sees 1.
    ''' </summary>
    Private Sub ToolStripMenuItem58_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOGOFFToolStripMenuItem.Click
        FrmLogin.Show()
        uflg = 1
        Me.Close()
    End Sub

    ''' <summary>
    ''' cl.setdata is called before Printf opens with FlagRep set to REGFORM.
    ''' </summary>
    Private Sub ToolStripMenuItem59_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem59.Click
        cl.setdata()
        Me.Enabled = False
        Printf.FlagRep = "REGFORM"
        Printf.Show()
    End Sub

    Private Sub ToolStripMenuItem60_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem60.Click
        Me.Enabled = False
        Form7.Show()

    End Sub
    ''' <summary>
    ''' Hides this form rather than disabling it while Assessessel is shown; F10 also reaches this
    ''' handler.
    ''' </summary>
    Private Sub Button12_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button12.Click
        Me.Hide()
        Assessessel.Show()

    End Sub

    ''' <summary>
    ''' Same settings as ToolStripMenuItem52: DFlg 4 and FlStFlg 4.
    ''' </summary>
    Private Sub ToolStripButton4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripButton4.Click
        DFlg = 4
        FlStFlg = 4
        Me.Enabled = False
        MonthSel.Show()
    End Sub

    ''' <summary>
    ''' Same log-off steps as the menu item: show the login form, set uflg to 1, then close.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click

        FrmLogin.Show()
        uflg = 1
        Me.Close()

    End Sub

    ''' <summary>
    ''' Button11 hides the Aboutus control and Button1 shows it again on top.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Aboutus.SendToBack()
        Aboutus.Visible = False
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Aboutus.Visible = True
        Aboutus.BringToFront()
    End Sub

    ''' <summary>
    ''' Starts the program in column 0 of the first SetPathDs row with no argument; a missing table
    ''' or row throws and ends in the Catch message.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Try
            Shell(SetPathDs.Tables(0).Rows(0)(0), 3)
        Catch ex As Exception
            MsgBox("Enter Outlook Express path")
        End Try
    End Sub

#Region " Macro Defination button code starts here"
    Private Sub ToolStripMenuItem22_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem22.Click
        MacroDefination.Show()
    End Sub
#End Region
    ''' <summary>
    ''' DFlg 1, with whatever FlStFlg an earlier handler left.
    ''' </summary>
    Private Sub ToolStripMenuItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem46.Click
        DFlg = 1
        Me.Enabled = False
        MonthSel.Show()

    End Sub

    Private Sub Favourite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Favourite.Click
        Me.Enabled = False
        FrmWebLib.Show()
    End Sub

    ''' <summary>
    ''' Repeats the form's KeyDown logic for the buttons and ToolStrip1, since a focused control
    ''' receives key presses instead of the form unless KeyPreview is set.
    ''' </summary>
    Private Sub ToolStrip1_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Button2.KeyDown, Button8.KeyDown, Button9.KeyDown, Button6.KeyDown, Button3.KeyDown, Button10.KeyDown, ToolStrip1.KeyDown, Button4.KeyDown, Button12.KeyDown, Button1.KeyDown, Button5.KeyDown, Button7.KeyDown, Button11.KeyDown
        If Activation.Visible = False Then
            If e.KeyCode = Keys.F10 Then
                Button12_Click(sender, e)
            ElseIf e.KeyCode = Keys.Escape Then
                Button9_Click(sender, e)
            ElseIf e.KeyCode = Keys.F1 Then
            End If
        End If
    End Sub
End Class
