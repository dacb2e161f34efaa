' Saves or copies one of FileWriter's letters under the typed name and records it in
' LetterMaster.mdb. The mode comes from FileWriter: a read-only editor means the existing letter
' whose path is in Label1 is copied with its own extension. Otherwise the editor's lines are
' written with the extension chosen in FileNew. Assesses.flagletter picks the folder and the
' category, and Assessessel.id and StartFrm supply the dealer, user and year of the row. After
' both steps succeed, FileWriter is switched back to its list and refreshed.
Imports System.Data.OleDb

''' <summary>
''' The name of a letter of FileWriter: a new letter (editor open) is saved under it, an existing
''' one (COPY) is copied to it; the file goes into Letters (simple) or SLetters (standard) of the
''' data folder and gets its LetterMaster row.
''' </summary>
Public Class FileName

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' A read-only editor marks COPY of a letter that already exists; an editable one holds a
        ' new letter that has not been saved yet.
        Dim Copying As Boolean = FileWriter.RtbSave.ReadOnly
        Dim Fldr As String = StartFrm.StrDataDir & IIf(Assesses.flagletter = 1, "\Letters", "\SLetters")
        ' Copying takes the last three characters of the source path, so letter.DOC gives doc.
        Dim Ext As String = IIf(Copying, LCase(Strings.Right(FileWriter.Label1.Text, 3)), FileNew.Ext)
        Dim Nm As String = Trim(TextBox1.Text)
        If Nm = "" Then
            MsgBox("Enter the File Name")
            Exit Sub
        End If
        ' The extension is added unless the name already ends in it, in any case: notice becomes
        ' notice.txt, and Notice.TXT stays as typed.
        If LCase(Strings.Right(Nm, 4)) <> "." & Ext Then Nm = Nm & "." & Ext
        ' The name is tested after the extension is added, so the real target is checked, and a
        ' file that already exists never gets a second LetterMaster row.
        If My.Computer.FileSystem.FileExists(Fldr & "\" & Nm) Then
            MsgBox("File Already Exists")
            Exit Sub
        End If
        Try
            My.Computer.FileSystem.CreateDirectory(Fldr)
            If Copying Then
                My.Computer.FileSystem.CopyFile(FileWriter.Label1.Text, Fldr & "\" & Nm)
            Else
                ' A new letter is written as the editor's plain text lines, whichever extension
                ' was chosen.
                System.IO.File.WriteAllLines(Fldr & "\" & Nm, FileWriter.RtbSave.Lines)
            End If
            Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\LetterMaster.mdb")
            ' OLE DB parameters are matched by position, so the AddWithValue calls below must
            ' follow the nine columns in this order. The brackets let names such as Desc and Date
            ' serve as column names.
            Dim cmd As New OleDbCommand("insert into LetterMaster ([Dealerid], [Filename], [Category], [Desc], [ByWhom], [Date], [Time], [Year], [main]) values (?,?,?,?,?,?,?,?,?)", cn)
            cmd.Parameters.AddWithValue("@Dealerid", CStr(Assessessel.id))
            cmd.Parameters.AddWithValue("@Filename", Nm)
            cmd.Parameters.AddWithValue("@Category", IIf(Assesses.flagletter = 1, "SIMPLE LETTER", "STANDERD LETTER"))
            cmd.Parameters.AddWithValue("@Desc", TextBox2.Text)
            cmd.Parameters.AddWithValue("@ByWhom", StartFrm.user)
            cmd.Parameters.AddWithValue("@Date", Today)
            cmd.Parameters.AddWithValue("@Time", Format(Now, "HH:mm:ss"))
            cmd.Parameters.AddWithValue("@Year", CStr(StartFrm.yr))
            cmd.Parameters.AddWithValue("@main", "")
            cn.Open()
            cmd.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            MsgBox(Err.Description)
            Exit Sub
        End Try
        ' FileWriter leaves the editor for its list panel and is refreshed before this form closes
        ' and re-enables it.
        FileWriter.RtbSave.Visible = False
        FileWriter.Panel7.Visible = False
        FileWriter.Panel1.Visible = True
        FileWriter.enadd()
        FileWriter.initgrid()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub FileName_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FileWriter.Enabled = True
    End Sub
End Class
