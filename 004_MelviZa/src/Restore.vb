''' <summary>
''' Restores backed-up data into the data folder named by StartFrm.StrDataDir, choosing the kind of
''' restore from the last segment of the folder the user picks. Button1 picks the folder, keeps that
''' segment in str and shows or hides the year and record panels. Button2 then replaces a whole
''' tree, a year folder or one record's master database, or merges backup records into a year's
''' Assesses table, giving them free Ids. Three sets of OleDb objects are shared across the helper
''' methods, each of which disposes and rebuilds its own set before reopening it. closec releases
''' all three sets when the form closes and whenever a database file must be deleted.
''' </summary>
Public Class Restore
    ''' <summary>
    ''' Last segment of the chosen backup folder, set by Button1; its first letter picks the branch
    ''' in Button2, and an empty value means no valid folder was chosen.
    ''' </summary>
    Dim str As String
    ''' <summary>
    ''' cn, cmd, da, ds and bi hold the source table (backup Assesses or a master table); cn1 and
    ''' its set hold the target year's Assesses table; cn2 and cmd2 update one record's master
    ''' database.
    ''' </summary>
    Dim cn, cn1, cn2 As New OleDb.OleDbConnection
    Dim cmd, cmd1, cmd2 As New OleDb.OleDbCommand
    Dim da, da1 As New OleDb.OleDbDataAdapter
    Dim ds, ds1 As New DataSet
    Dim bi, bi1 As New BindingSource
    Dim i As Integer

    ''' <summary>
    ''' Loads the Assesses table from path1\Assesses.mdb into ds/bi and from path2\Assesses.mdb into
    ''' ds1/bi1; errors are ignored, so a missing file leaves that DataSet empty and its
    ''' BindingSource count at zero.
    ''' </summary>
    Public Sub checkfordb(ByVal path1 As String, ByVal path2 As String)
        On Error Resume Next
        'for original data
        bi.Dispose()
        ds.Dispose()
        da.Dispose()
        'for restored data
        bi1.Dispose()
        ds1.Dispose()
        da1.Dispose()
        'for cmd
        cmd.Dispose()
        cmd1.Dispose()
        'for cn
        cn.Dispose()
        cn1.Dispose()

        bi = New BindingSource
        ds = New DataSet
        da = New OleDb.OleDbDataAdapter

        bi1 = New BindingSource
        ds1 = New DataSet
        da1 = New OleDb.OleDbDataAdapter

        cmd = New OleDb.OleDbCommand
        cmd1 = New OleDb.OleDbCommand

        cn = New OleDb.OleDbConnection
        cn1 = New OleDb.OleDbConnection

        'for original data
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path1 & "\Assesses.mdb"
        cn.Open()
        cmd.Connection = cn
        cmd.CommandText = "select * from Assesses"
        cmd.ExecuteNonQuery()
        da.SelectCommand = cmd
        da.Fill(ds, "Assesses")
        bi.DataSource = ds
        bi.DataMember = "Assesses"
        'for restored data
        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path2 & "\Assesses.mdb"
        cn1.Open()
        cmd1.Connection = cn1
        cmd1.CommandText = "select * from Assesses"
        cmd1.ExecuteNonQuery()
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "Assesses")
        bi1.DataSource = ds1
        bi1.DataMember = "Assesses"
    End Sub

    ''' <summary>
    ''' Opens path\Assesses_master.mdb on cn2 with a fresh cmd2, so the caller can set CommandText
    ''' and add parameters to an empty parameter list.
    ''' </summary>
    Public Sub resetmaster(ByVal path As String)
        On Error Resume Next
        cn2.Dispose()
        cmd2.Dispose()
        cn2 = New OleDb.OleDbConnection
        cmd2 = New OleDb.OleDbCommand
        cn2.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & "\Assesses_master.mdb"
        cn2.Open()
        cmd2.Connection = cn2
        cmd2.CommandText = "select * from Assesses_master"
        cmd2.ExecuteNonQuery()
    End Sub
    ''' <summary>
    ''' Rebuilds the first set of objects and fills ds with the Assesses_master table of the folder
    ''' given, so ds.Tables(0).Rows(0) is that folder's master record.
    ''' </summary>
    Public Sub resetmaster1(ByVal path As String)
        On Error Resume Next
        cn.Dispose()
        cmd.Dispose()
        ds.Dispose()
        da.Dispose()
        bi.Dispose()
        cn = New OleDb.OleDbConnection
        cmd = New OleDb.OleDbCommand
        ds = New DataSet
        da = New OleDb.OleDbDataAdapter
        bi = New BindingSource
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & "\Assesses_master.mdb"
        cn.Open()
        cmd.Connection = cn
        cmd.CommandText = "select * from Assesses_master"
        cmd.ExecuteNonQuery()
        da.SelectCommand = cmd
        da.Fill(ds, "assesses_master")
        bi.DataSource = ds
        bi.DataMember = "assesses_master"
    End Sub

    Private Sub Restore_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        closec()
    End Sub

    ''' <summary>
    ''' Fills SetPathDs from StartFrm.cn4; Button1 later reads its first row's Backup column as the
    ''' dialog's starting folder.
    ''' </summary>
    Private Sub Restore_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        SetpathTableAdapter.Connection = StartFrm.cn4
        SetpathTableAdapter.Fill(SetPathDs.Setpath)
        ' The year list is the year folders under the data directory.
        For Each d As String In My.Computer.FileSystem.GetDirectories(StartFrm.StrDataDir & "\Data")
            If Val(My.Computer.FileSystem.GetName(d)) > 0 Then ComboBox1.Items.Add(My.Computer.FileSystem.GetName(d))
        Next
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        Me.CenterToScreen()
    End Sub

    ''' <summary>
    ''' Reloads only the target year's Assesses table; calling it before each insert makes bi1.Find
    ''' see rows added earlier in the same loop and gives cmd1 an empty parameter list.
    ''' </summary>
    Public Sub resetassesses(ByVal path2 As String)
        On Error Resume Next
        'for restored data
        bi1.Dispose()
        ds1.Dispose()
        da1.Dispose()
        'for cmd
        cmd1.Dispose()
        'for cn
        cn1.Dispose()
        bi1 = New BindingSource
        ds1 = New DataSet
        da1 = New OleDb.OleDbDataAdapter
        cmd1 = New OleDb.OleDbCommand
        cn1 = New OleDb.OleDbConnection
        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path2 & "\Assesses.mdb"
        cn1.Open()
        cmd1.Connection = cn1
        cmd1.CommandText = "select * from Assesses"
        cmd1.ExecuteNonQuery()
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "Assesses")
        bi1.DataSource = ds1
        bi1.DataMember = "Assesses"
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        Dim i As Integer
        Panel8.Visible = False
        ' Starts the dialog at the stored backup path; the selected path is read back even if the
        ' dialog is cancelled.
        Folder.SelectedPath = SetPathDs.Tables(0).Rows(0)("Backup")
        Folder.ShowDialog()
        TextBox2.Text = Folder.SelectedPath
        ' Scans back for the last path separator ("\" or "/"). If there is none the loop ends with
        ' i = 0 and the whole text is used.
        For i = TextBox2.Text.Length To 1 Step -1
            If Mid(TextBox2.Text, i, 1) = "\" Or Mid(TextBox2.Text, i, 1) = "/" Then
                Exit For
            End If
        Next i
        ' For "C:\Bk\D12" the last "\" is at i = 6, so str = Mid(text, 7, 3) = "D12".
        str = Mid(TextBox2.Text, i + 1, (TextBox2.Text.Length - i))
        ' A folder is accepted only if its name is PROGRAM or FDATA, or starts with Y or D, in any
        ' case.
        If UCase(str) <> "PROGRAM" And UCase(str) <> "FDATA" _
            And UCase(Mid(str, 1, 1)) <> "Y" And UCase(Mid(str, 1, 1)) <> "D" Then
            TextBox2.Text = ""
            str = ""
            MsgBox("Invalid Folder Selected")
        Else
            ' Whole-tree restores need no year or record choice, so the panels stay hidden; Y and
            ' D folders show them.
            If UCase(str) = "PROGRAM" Or UCase(str) = "FDATA" Then
                Panel8.Visible = False
                Panel2.Visible = False
            Else
                Panel8.Visible = True
                Panel2.Visible = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Disposes all three object sets; errors are ignored so objects already disposed or never
    ''' opened do not stop the rest.
    ''' </summary>
    Public Sub closec()
        On Error Resume Next
        bi.Dispose()
        ds.Dispose()
        da.Dispose()
        bi1.Dispose()
        ds1.Dispose()
        da1.Dispose()
        cmd.Dispose()
        cmd1.Dispose()
        cn.Dispose()
        cn1.Dispose()
        cn2.Dispose()
        cmd2.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        On Error Resume Next
        On Error Resume Next
        Dim path, path1, path3, folder1 As String
        Dim q, j As Integer
        If str <> "" Then
            ' Branches on the first letter of str, which after Button1's check is P, F, Y or D.
            Select Case UCase(Mid(str, 1, 1))
                'case for full program restoration
                Case "P"
                    MsgBox("For Program Restore U will have to close the software." & vbCrLf & _
                           "And Overwrite the whole software manually")
                    'case for full data restoration
                Case "F"
                    ' Full data restore: the existing data folder and all its contents are removed
                    ' and the backup folder is copied in its place.
                    My.Computer.FileSystem.DeleteDirectory(StartFrm.StrDataDir & "\data", FileIO.DeleteDirectoryOption.DeleteAllContents)
                    My.Computer.FileSystem.CopyDirectory(TextBox2.Text, StartFrm.StrDataDir & "\data")
                    'case for year wise restoration
                Case "Y"
                    ' RadioButton9 checked means replace; for Y it deletes the chosen year folder
                    ' and copies the backup over it.
                    If RadioButton9.Checked = True Then
                        My.Computer.FileSystem.DeleteDirectory(StartFrm.StrDataDir & "\data\" & ComboBox1.Text, FileIO.DeleteDirectoryOption.DeleteAllContents)
                        My.Computer.FileSystem.CopyDirectory(TextBox2.Text, StartFrm.StrDataDir & "\data\" & ComboBox1.Text)
                    Else
                        ' Merge: ds gets the backup's Assesses rows and ds1 the current year's, so
                        ' each backup record can be appended with a free Id.
                        checkfordb(TextBox2.Text, StartFrm.StrDataDir & "\data\" & ComboBox1.Text)
                        If bi.Count > 0 Then
                            For j = 0 To bi.Count - 1
                                resetassesses(StartFrm.StrDataDir & "\data\" & ComboBox1.Text)
                                ' Column Id is the record's key and also the name of its subfolder
                                ' in the backup.
                                folder1 = ds.Tables(0).Rows(j)("Id")
                                path1 = folder1
                                ' Finds the first Id not already in the year: if Ids 5 and 6 exist
                                ' and the backup Id is 5, it tries 5, then 6, and stops at 7.
                                Do
                                    q = bi1.Find("Id", path1)
                                    If q <> -1 Then
                                        path1 = Val(path1) + 1
                                    Else
                                        Exit Do
                                    End If
                                Loop

                                ' Copies the 22 columns in order, replacing column 4 with the free
                                ' Id; each value is concatenated to "" so DBNull becomes an empty
                                ' string.
                                cmd1.CommandText = "insert into assesses values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(0))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(1))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(2))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(3))
                                cmd1.Parameters.AddWithValue("?", path1)
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(5))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(6))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(7))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(8))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(9))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(10))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(11))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(12))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(13))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(14))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(15))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(16))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(17))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(18))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(19))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(20))
                                cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(21))
                                cmd1.ExecuteNonQuery()
                                ' The record's folder is copied under the year given by characters
                                ' 2 to 5 of str, so "Y1234" gives data\1234\<new Id>.
                                My.Computer.FileSystem.CopyDirectory((TextBox2.Text & "\" & folder1), StartFrm.StrDataDir & "\data\" & Mid(str, 2, 4) & "\" & path1)
                                ' The copied master database still holds the old Id, so its
                                ' assessesid is set to the new one; the UPDATE has no WHERE and
                                ' sets every row.
                                resetmaster(StartFrm.StrDataDir & "\data\" & ComboBox1.Text & "\" & path1)
                                cmd2.CommandText = "update assesses_master set [assessesid] = ?"
                                cmd2.Parameters.AddWithValue("?", path1)
                                cmd2.ExecuteNonQuery()
                            Next
                        End If
                    End If
                Case "D"
                    If RadioButton9.Checked = True Then
                        ' Loads the backup's master record into ds; its fields go into the
                        ' Assesses row of the record chosen in ComboBox2, with fileno set to " ".
                        resetmaster1(TextBox2.Text)
                        System.Threading.Thread.Sleep(500)
                        Me.AssessesTableAdapter.UpdateQuery(ds.Tables(0).Rows(0)("bname"), ds.Tables(0).Rows(0)("tinno"), ds.Tables(0).Rows(0)("fileno"), " ", ds.Tables(0).Rows(0)("status"), ds.Tables(0).Rows(0)("type"), ds.Tables(0).Rows(0)("tindate"), ds.Tables(0).Rows(0)("cstno"), ds.Tables(0).Rows(0)("cstdate"), ds.Tables(0).Rows(0)("alw"), ds.Tables(0).Rows(0)("mobile"), ds.Tables(0).Rows(0)("panno"), ds.Tables(0).Rows(0)("enroll"), ds.Tables(0).Rows(0)("regno"), ds.Tables(0).Rows(0)("lumpsum"), ds.Tables(0).Rows(0)("juris"), ds.Tables(0).Rows(0)("tpno"), ds.Tables(0).Rows(0)("tpno2"), ds.Tables(0).Rows(0)("city"), ds.Tables(0).Rows(0)("emailid"), ds.Tables(0).Rows(0)("website"), Assessesds.Tables(0).Rows(ComboBox2.SelectedIndex)("id"))
                        ' All connections are closed before the master file is deleted, since an
                        ' open OleDb connection keeps the file in use.
                        closec()
                        path = Assessesds.Tables(0).Rows(ComboBox2.SelectedIndex)("id")
                        ' The read-only flag is cleared first so DeleteFile can remove the file.
                        My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\Data\" & ComboBox1.Text & "\" & Assessesds.Tables(0).Rows(ComboBox2.SelectedIndex)("id") & "\assesses_master.mdb").IsReadOnly = False
                        If ((StartFrm.StrDataDir & "\Data\" & ComboBox1.Text & "\" & Assessesds.Tables(0).Rows(ComboBox2.SelectedIndex)("id") & "\assesses_master.ldb") <> "") Then
                            My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\Data\" & ComboBox1.Text & "\" & Assessesds.Tables(0).Rows(ComboBox2.SelectedIndex)("id") & "\assesses_master.mdb")
                        Else
                            My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\Data\" & ComboBox1.Text & "\" & Assessesds.Tables(0).Rows(ComboBox2.SelectedIndex)("id") & "\assesses_master.ldb")
                            My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\Data\" & ComboBox1.Text & "\" & Assessesds.Tables(0).Rows(ComboBox2.SelectedIndex)("id") & "\assesses_master.mdb")
                        End If
                        path3 = (StartFrm.StrDataDir & "\Data\" & ComboBox1.Text & "\" & Assessesds.Tables(0).Rows(ComboBox2.SelectedIndex)("id") & "\assesses_master.mdb")
                        ' The backup's master database replaces the record's own, then it is
                        ' reopened to set assessesid to the chosen record's Id.
                        My.Computer.FileSystem.CopyFile(TextBox2.Text & "\assesses_master.mdb", path3)
                        resetmaster1(StartFrm.StrDataDir & "\Data\" & ComboBox1.Text & "\" & Assessesds.Tables(0).Rows(ComboBox2.SelectedIndex)("id"))
                        cmd.CommandText = "update assesses_master set [assessesid]=?"
                        cmd.Parameters.AddWithValue("?", path)
                        cmd.ExecuteNonQuery()
                        ' Refills the record list so ComboBox2 shows the updated values.
                        Me.AssessesTableAdapter.Fill(Me.Assessesds.Assesses)
                        closec()
                    Else
                        ' Add as new record: the year's Assesses table goes into ds1 for the Id
                        ' search and the backup's master record into ds.
                        resetassesses(StartFrm.StrDataDir & "\data\" & ComboBox1.Text)
                        resetmaster1(TextBox2.Text)


                        ' The starting Id comes from the folder name without its first letter and
                        ' last three characters: "D123456" (length 7) gives Mid(str, 2, 3) =
                        ' "123".
                        folder1 = Mid(str, 2, str.Length - 4)
                        path1 = folder1
                        Do
                            q = bi1.Find("Id", path1)
                            If q <> -1 Then
                                path1 = Val(path1) + 1
                            Else
                                Exit Do
                            End If
                        Loop

                        cmd1.CommandText = "insert into assesses values(?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)"
                        ' j is never set in this branch, so it stays 0 and the first master row is
                        ' used; the master table's columns are mapped by position onto the 22
                        ' Assesses columns, and the fourth value is an empty string.
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(14))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(23))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(24))
                        cmd1.Parameters.AddWithValue("?", "")
                        cmd1.Parameters.AddWithValue("?", path1)
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(21))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(27))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(36))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(26))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(27))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(4))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(35))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(15))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(19))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(20))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(37))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(31))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(10))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(34))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(7))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(12))
                        cmd1.Parameters.AddWithValue("?", "" & ds.Tables(0).Rows(j).Item(13))
                        cmd1.ExecuteNonQuery()
                        ' Copies the whole backup folder as the new record's folder in the chosen
                        ' year, then stamps its master database with the new Id.
                        My.Computer.FileSystem.CopyDirectory(TextBox2.Text, (StartFrm.StrDataDir & "\data\" & ComboBox1.Text & "\" & path1))
                        resetmaster(StartFrm.StrDataDir & "\data\" & ComboBox1.Text & "\" & path1)
                        cmd2.CommandText = "update assesses_master set [assessesid] = ?"
                        cmd2.Parameters.AddWithValue("?", path1)
                        cmd2.ExecuteNonQuery()
                    End If
                Case Else
            End Select
            ' Errors in the branches are ignored, so this message is shown whichever branch ran.
            MsgBox("Data Restored Successfully.")
        Else
            MsgBox("Please select a proper Folder From Where data is to be restored")
        End If

    End Sub

    ''' <summary>
    ''' Re-enables StartFrm before closing this form.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        StartFrm.Enabled = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Reads the master record of the folder typed or chosen; if it has none, ds has no table, the
    ''' assignments fail and the two boxes keep their previous text.
    ''' </summary>
    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged
        On Error Resume Next
        resetmaster1(TextBox2.Text)
        TextBox1.Text = ds.Tables(0).Rows(0)("bname")
        TextBox3.Text = ds.Tables(0).Rows(0)("tinno")
    End Sub

    ''' <summary>
    ''' In replace mode the record list is pointed at the chosen year's assesses.mdb and filled, and
    ''' ComboBox2 is enabled so a record can be chosen for the D branch.
    ''' </summary>
    Private Sub ComboBox1_DropDownClosed(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDownClosed
        On Error Resume Next
        If RadioButton9.Checked = True Then
            Me.AssessesTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & ComboBox1.Text & "\assesses.mdb"
            Me.AssessesTableAdapter.Fill(Me.Assessesds.Assesses)
            ComboBox2.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The record choice matters only in replace mode, so it is shown here and hidden when
    ''' RadioButton8 is checked.
    ''' </summary>
    Private Sub RadioButton9_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton9.CheckedChanged
        ComboBox2.Visible = True
        Label6.Visible = True
    End Sub

    Private Sub RadioButton8_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton8.CheckedChanged
        ComboBox2.Visible = False
        Label6.Visible = False
    End Sub
End Class
