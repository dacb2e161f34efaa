' Loads the program's settings from the setup database, makes sure each working year has a
' settings row, and checks the registration database before the main form is used. checkfordb
' opens cn4, seeds missing yearly rows through NewYearAdd and fills SetPathDs, and setpath then
' copies the first row into shared variables. regconn decides between registered use, with a disk
' serial check and an activation prompt, and demo use. closec releases the shared commands,
' datasets and connections, and the closing handler writes dt back to the current user's regional
' short date setting.
Imports System.Data.OleDb
Imports Microsoft.Win32
Imports System.security.cryptography

Partial Public Class StartFrm
    Inherits System.Windows.Forms.Form

    Friend WithEvents LOGOFFToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem59 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItem60 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Aboutus As System.Windows.Forms.Panel
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button

    Public Sub menuh(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            ' A right click opens the context menu at a fixed point on this form and remembers
            ' which control raised it.
            C1.Show(Me, New Point(460, 140))

            currm = sender.ToString


        End If
    End Sub

    Public Sub setpath() 'pass
        ' Any missing column or empty table raises an error that is skipped, so the matching
        ' shared value keeps what it held before and the remaining columns are still read.
        On Error Resume Next

        ' Only row 0 is read, so the values come from whichever settings row the Fill placed
        ' first.
        software = Me.SetPathDs.Tables(0).Rows(0)("software")
        email1 = Me.SetPathDs.Tables(0).Rows(0)("email")

        explorer = Me.SetPathDs.Tables(0).Rows(0)("explorer")
        letter = Me.SetPathDs.Tables(0).Rows(0)("letter")
        file = Me.SetPathDs.Tables(0).Rows(0)("filemanager")
        backup = Me.SetPathDs.Tables(0).Rows(0)("backup")

        defprint = Me.SetPathDs.Tables(0).Rows(0)("defprinter")

        dlen = Me.SetPathDs.Tables(0).Rows(0)("dlength")
        dtop = Me.SetPathDs.Tables(0).Rows(0)("dtop")
        dlft = Me.SetPathDs.Tables(0).Rows(0)("dleft")
        dchar = Me.SetPathDs.Tables(0).Rows(0)("dpchar")
        dport = Me.SetPathDs.Tables(0).Rows(0)("dport")

        pname = Me.SetPathDs.Tables(0).Rows(0)("wprinter")
        wlen = Me.SetPathDs.Tables(0).Rows(0)("wlength")
        wtop = Me.SetPathDs.Tables(0).Rows(0)("wtop")
        wlft = Me.SetPathDs.Tables(0).Rows(0)("wleft")

    End Sub

    ''' <summary>
    ''' Expects cn4 to be open already, as checkfordb leaves it, because the insert runs on that
    ''' connection.
    ''' </summary>
    Public Sub NewYearAdd(ByVal CurrYr As Integer)
        Dim str2 As String
        ' The first date defaults to day 02 of March in the following year.
        str2 = "02/MAR/" + CStr(CurrYr + 1)
        cmd4.Dispose()
        cmd4 = New OleDbCommand
        cmd4.Connection = cn4

        YrVal = CurrYr
        ' When the following year is a leap year, the day drops to 01; for CurrYr 2011, year 2012
        ' is leap, so str2 becomes day 01 of March 2012.
        If (Date.IsLeapYear(YrVal + 1) = True) Then
            str2 = "01/MAR/" + CStr(CurrYr + 1)
        End If
        ' The values are positional, so their order must match the setpath table's column order;
        ' the year goes in the first column, and the remaining dates mix CurrYr and CurrYr + 1.
        cmd4.CommandText = "insert into setpath values('" + CStr(YrVal) + "','','','','','','0','0','0','0','YES','LPT1','','62','0','5','0','" + str2 + "','30/03/" + CStr(YrVal + 1) + "','30/04/" + CStr(YrVal + 1) + "','30/05/" + CStr(YrVal) + "','30/06/" + CStr(YrVal) + "','30/07/" + CStr(YrVal) + "','30/08/" + CStr(YrVal) + "','30/09/" + CStr(YrVal) + "','30/10/" + CStr(YrVal) + "','30/11/" + CStr(YrVal) + "','30/12/" + CStr(YrVal) + "','30/01/" + CStr(YrVal + 1) + "','30/07/" + CStr(YrVal) + "','30/10/" + CStr(YrVal) + "','30/01/" + CStr(YrVal + 1) + "','30/04/" + CStr(YrVal + 1) + "','','','','1','','','')"
        cmd4.ExecuteNonQuery()
        cmd4.Dispose()
    End Sub

    Private Sub checkfordb()
        ' The connection is opened before the Try blocks, so a missing or locked setup.mdb raises
        ' an error to the caller instead of being swallowed.
        cn4.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\Data\setup.mdb"
        cn4.Open()

        Try
            SetpathTableAdapter.Connection = cn4


            ' Errors from every fill and insert below are ignored, so startup continues with
            ' whatever rows loaded.
            SetpathTableAdapter.Fill(Me.SetPathDs.Setpath)

        Catch ex As Exception

        End Try

        Try
            SetpathTableAdapter.Fill(Me.SetPathDs.Setpath)


        Catch ex As Exception
        End Try


        Try

            ' The inserts do not add rows to the loaded data, so Count keeps its pre-insert value
            ' until the refill below; only one of these three branches can run per call.
            If SetpathBindingSource.Count = 0 Then

                cmd4.Dispose()
                cmd4 = New OleDbCommand
                cmd4.Connection = cn4

                ' An empty table gets a seed row with an empty first field, followed by rows for
                ' the two years after it.
                YrVal = 2006

                cmd4.CommandText = "insert into setpath values('','','','','','','1','62','0','2','YES','LPT1','','62','0','5','0', '02/03/" + CStr(YrVal + 1) + "','30/03/" + CStr(YrVal + 1) + "','30/04/" + CStr(YrVal + 1) + "','30/05/" + CStr(YrVal) + "','30/06/" + CStr(YrVal) + "','30/07/" + CStr(YrVal) + "','30/08/" + CStr(YrVal) + "','30/09/" + CStr(YrVal) + "','30/10/" + CStr(YrVal) + "','30/11/" + CStr(YrVal) + "','30/12/" + CStr(YrVal) + "','30/01/" + CStr(YrVal + 1) + "','30/07/" + CStr(YrVal) + "','30/10/" + CStr(YrVal) + "','30/01/" + CStr(YrVal + 1) + "','30/04/" + CStr(YrVal + 1) + "','','','','1','','','')"
                cmd4.ExecuteNonQuery()

                NewYearAdd(2007)
                NewYearAdd(2008)
            End If

            If SetpathBindingSource.Count = 1 Then
                NewYearAdd(2007)
                NewYearAdd(2008)
            End If

            If SetpathBindingSource.Count = 2 Then
                NewYearAdd(2008)
            End If
            ' A later year gets its own row, which SOFTWARE SETUP's return due dates update.
            If yr > 2008 AndAlso SetpathBindingSource.Find("Email", CStr(yr)) = -1 Then NewYearAdd(yr)

            ' Refills so the dataset and binding source include the rows just inserted.
            SetpathTableAdapter.Fill(Me.SetPathDs.Setpath)
        Catch ex As Exception

        End Try


        Try
            SetpathTableAdapter.Fill(Me.SetPathDs.Setpath)


        Catch ex As Exception
        End Try

        Try

            ' These commands share cn4 and are left ready for other code to set their text.
            lstcmd = New OleDbCommand
            lstcmd.Connection = cn4

        Catch ex As Exception

        End Try


        Try

            mcmd = New OleDbCommand
            mcmd.Connection = cn4

        Catch ex As Exception

        End Try

    End Sub

    Public Sub cdata()
        ' Releases the registration objects, then pauses half a second before the program goes on.
        RegDa.Dispose()
        RegDs.Dispose()
        RegBi.Dispose()
        RegCn.Dispose()
        RegCmd.Dispose()
        Threading.Thread.Sleep(500)
    End Sub
    Public Sub regconn()
        Dim Da4Num As String
        ' MainPC is true only when MelviZa.vat sits in the current directory, while the database
        ' itself is opened from StrDataDir.
        MainPC = False


        If My.Computer.FileSystem.FileExists(My.Computer.FileSystem.CurrentDirectory + "\MelviZa.vat") = True Then
            MainPC = True
        End If

        Try
            ' Clears the read-only flag so Jet can open the file for writing; failures such as a
            ' missing file are ignored.
            My.Computer.FileSystem.GetFileInfo(StrDataDir + "\MelviZa.vat").IsReadOnly = False
        Catch ex As Exception

        End Try

        Try
            My.Computer.FileSystem.GetFileInfo(StrDataDir + "\counter.vat").IsReadOnly = False
        Catch ex As Exception

        End Try
        Try
            RegCn.Close()
            RegCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + StrDataDir + "\MelviZa.vat;Persist Security Info=True;Jet OLEDB:Database Password=YOUR_DB_PASSWORD"
            RegCn.Open()

            RegCmd.Connection = RegCn
            RegCmd.CommandText = "select * from Registration"
            RegCmd.ExecuteNonQuery()
            RegDa.SelectCommand = RegCmd
            RegDa.Fill(RegDs, "Registration")
            RegBi.DataSource = RegDs
            RegBi.DataMember = "Registration"
        Catch ex As Exception

        End Try

        fnd = 0

        ' CommandText is set only after the connection opens, so an empty value means the open
        ' failed and the program stops.
        If RegCmd.CommandText = "" Then
            MsgBox("ERROR : VAT/999 : File Missing/Corruption Problem !")
            End
        End If

        ' Only the first registration row decides between registered and demo mode.
        If (RegDs.Tables(0).Rows(0)("registered") = "Y") Then
            If MainPC = True Then
                Da4Num = ""
                ' The serial is returned through the ByRef argument and compared with the stored
                ' HDNumber.
                GetDiskSerialNumber(Da4Num)

                Try
                    If Da4Num <> RegDs.Tables(0).Rows(0)("HDNumber") Then
                        MsgBox("ERROR : SYSTEM/WINDOWS/909 > You can not operate Software from this Computer !")
                        ' On a mismatch, the registration objects are released and End stops the
                        ' process.
                        cdata()
                        End

                    End If
                Catch ex As Exception
                    MsgBox("ERROR : SYSTEM/WINDOWS/919 > FIELD IDENTIFICATION Problem !")
                    End
                End Try
            End If

            Try
                '--new check to check product is activated Dec,2006--------
                If RegDs.Tables(0).Rows(0)("ActiveKey") = "" Then
                    Me.WindowState = FormWindowState.Minimized
                    Me.Enabled = False

                    Activation.DealName.Text = RegDs.Tables(0).Rows(0)(0)
                    Activation.RegKey.Text = RegDs.Tables(0).Rows(0)("RegKey")

                    SerialNo = RegDs.Tables(0).Rows(0)("prefix") & RegDs.Tables(0).Rows(0)("SRNO")

                    Activation.DealSrNo.Text = SerialNo

                    Activation.WindowState = FormWindowState.Normal
                    Activation.Show()

                End If
            Catch ex As Exception
                MsgBox("ERROR : SYSTEM/WINDOWS/919 > FIELD KEY PROBLEM !")
                End
            End Try

            democnt = 0
            If CustomerName = "" Then
                ' The first column supplies the customer name only when no name is set yet and the
                ' field is not null.
                If Not IsDBNull((RegDs.Tables(0).Rows(0)(0))) Then
                    CustomerName = RegDs.Tables(0).Rows(0)(0)
                End If
            End If
            cdata()
        Else
            ' The demo branch releases the same objects as cdata, then shows the Demo form with
            ' the main form disabled.
            Demo.Path = StrDataDir
            RegDa.Dispose()
            RegDs.Dispose()
            RegBi.Dispose()
            RegCn.Dispose()
            RegCmd.Dispose()
            Threading.Thread.Sleep(500)

            Me.WindowState = FormWindowState.Minimized
            Me.Enabled = False

            CustomerName = "DEMO COPY"
            Demo.Show()
        End If
    End Sub

    Private Sub StartFrm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Opens the current user's International settings for writing and stores dt as the short
        ' date format.
        Dim rkey As RegistryKey = My.Computer.Registry.CurrentUser.OpenSubKey("control panel")
        Dim sname As RegistryKey = rkey.OpenSubKey("International", True)


        sname.SetValue("sshortdate", dt)


        closec()
        ' When uflg is 0, End terminates the whole process; otherwise closing proceeds normally.
        If uflg = 0 Then End
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        SMSform.Show()
    End Sub


    Public Sub closec()
        ' Errors are skipped so that each later dispose and close still runs when an earlier
        ' object is Nothing or already released.
        On Error Resume Next


        bi2.Dispose()
        da2.Dispose()
        ds2.Dispose()
        bi.Dispose()
        da.Dispose()
        ds.Dispose()
        Chda.Dispose()
        ChDs.Dispose()
        ChBi.Dispose()
        cmd6.Dispose()
        cmd3.Dispose()
        cmd4.Dispose()
        cmd2.Dispose()
        cmd1.Dispose()
        cmd.Dispose()
        lstcmd.Dispose()
        SetpathTableAdapter.Dispose()
        Me.SetPathDs.Dispose()
        SetpathBindingSource.Dispose()
        CntCmd.Dispose()
        CntBi.Dispose()
        CntDs.Dispose()
        CntDa.Dispose()
        ' Connections are closed after the commands and adapters that use them have been disposed.
        cn4.Close()


        cn3.Close()
        cn2.Close()
        cn1.Close()
        cn.Close()
        cn5.Dispose()

        ' The datasets owned by dbcl are released here as well.
        dbcl.Ads.Dispose()
        dbcl.AppDs.Dispose()
        dbcl.BDs.Dispose()
        dbcl.CDs.Dispose()
        dbcl.CommMastDs.Dispose()
        dbcl.dealds.Dispose()
        dbcl.FDs.Dispose()
        dbcl.LDs.Dispose()
        dbcl.NDs.Dispose()
        dbcl.SDs.Dispose()

    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click

        ' Reuses Button12's handler, so both buttons behave the same.
        Button12_Click(sender, e)
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Only level 1 or lower may open the email form.
        If level <= 1 Then
            Email.Show()

        Else
            MsgBox("Restricted")
        End If
    End Sub

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Me.WindowState = FormWindowState.Minimized

    End Sub


    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' Resources are released first because End stops the process at once.
        closec()
        End
    End Sub


End Class
