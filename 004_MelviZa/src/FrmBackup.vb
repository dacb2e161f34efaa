' Prepares a backup: from the choice of full data, one year or one dealer of a year, plus a
' destination, it works out the source folder cp, the target pa and the descriptive fields
' FrmSummary reads. Load lists the years from the numeric folder names under Data. It proposes a
' destination from the Setpath backup path or the Backup folder, each followed by a ddMMyyyy
' folder. Picking a year reloads that year's dealers, with their ids kept in DealIds in the same
' order as the names. Button1 hides the form instead of closing it, so FrmSummary can still read
' the public fields.
Imports System.Data.OleDb

''' <summary>
''' DATA BACKUP: chooses what to copy (the whole Data folder, one year's folder or one dealer's
''' folder) and where; FrmSummary shows the choice (op, ty, co, met, yr, de, pa) and copies cp into
''' pa. The backup folder is named as Restore reads it: FDATA, Y&lt;year&gt;, D&lt;id&gt;_&lt;yy&gt;.
''' </summary>
Public Class FrmBackup
    Public cp, op, ty, co, met, yr, de, pa As String
    Dim DealIds As New List(Of String)

    Private Sub FrmBackup_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim d As String
        ' If reading Setpath fails, its table stays empty and the default Backup folder is
        ' proposed below.
        Try
            SetpathTableAdapter.Connection = StartFrm.cn4
            SetpathTableAdapter.Fill(SetPathDs.Setpath)
        Catch ex As Exception
        End Try
        ComboBox1.Items.Clear()
        For Each d In My.Computer.FileSystem.GetDirectories(StartFrm.StrDataDir & "\Data")
            ' Only folders whose names begin with a positive number count as years, so 1234 is
            ' listed and Backup, whose Val is 0, is skipped.
            If Val(My.Computer.FileSystem.GetName(d)) > 0 Then ComboBox1.Items.Add(My.Computer.FileSystem.GetName(d))
        Next
        ComboBox1.Text = CStr(StartFrm.yr)
        ' A destination already in the box is kept; otherwise it becomes the base path plus a
        ' folder named by today's date in ddMMyyyy.
        If TextBox2.Text = "" Then
            If SetPathDs.Setpath.Rows.Count > 0 AndAlso ("" & SetPathDs.Tables(0).Rows(0).Item("Backup")) <> "" Then
                TextBox2.Text = SetPathDs.Tables(0).Rows(0).Item("Backup") & "\" & Format(Today, "ddMMyyyy")
            Else
                TextBox2.Text = StartFrm.StrDataDir & "\Backup\" & Format(Today, "ddMMyyyy")
            End If
        End If
    End Sub

    ''' <summary>The dealers of the chosen year (Assesses.mdb), by name.</summary>
    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        ' Each change reopens the chosen year's Assesses.mdb. Ids and names are added in the same
        ' loop, so item k of ComboBox2 belongs to DealIds(k), which Button1 relies on.
        Dim cn As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & ComboBox1.Text & "\Assesses.mdb")
        Dim dr As OleDbDataReader
        ComboBox2.Items.Clear()
        DealIds.Clear()
        Try
            cn.Open()
            dr = New OleDbCommand("select id, aname from assesses order by aname", cn).ExecuteReader()
            While dr.Read()
                DealIds.Add(dr("id").ToString)
                ComboBox2.Items.Add(dr("aname").ToString)
            End While
            dr.Close()
        Catch ex As Exception
        End Try
        cn.Close()
        ' A missing or unreadable database leaves both lists empty, and the dealer choice then
        ' stops at Select Dealer.
        If ComboBox2.Items.Count > 0 Then ComboBox2.SelectedIndex = 0
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The fields are reset on each click, so yr and de stay empty for a full backup.
        op = "BACKUP"
        met = "COPY"
        yr = "" : de = ""
        If RadioButton1.Checked Then
            ty = "FULL DATA"
            co = "ALL YEARS, ALL DEALERS AND MASTERS"
            cp = StartFrm.StrDataDir & "\Data"
            pa = TextBox2.Text & "\FDATA"
        ElseIf RadioButton2.Checked Then
            If ComboBox1.Text = "" Then MsgBox("Select Year") : Exit Sub
            ty = "YEAR"
            co = "ALL DEALERS OF THE YEAR"
            yr = ComboBox1.Text
            cp = StartFrm.StrDataDir & "\Data\" & yr
            ' The year folder 1234 gives the target Y1234 under the chosen destination.
            pa = TextBox2.Text & "\Y" & yr
        Else
            If ComboBox2.SelectedIndex < 0 Then MsgBox("Select Dealer") : Exit Sub
            ty = "DEALER"
            co = "ONE DEALER'S DATA"
            yr = ComboBox1.Text
            de = ComboBox2.Text
            cp = StartFrm.StrDataDir & "\Data\" & yr & "\" & DealIds(ComboBox2.SelectedIndex)
            ' Dealer id 17 in year folder 1234 gives D17_34, the last two characters of the year.
            pa = TextBox2.Text & "\D" & DealIds(ComboBox2.SelectedIndex) & "_" & Strings.Right(yr, 2)
        End If
        ' The source folder must exist: a dealer with no folder in that year gets this message,
        ' and the form stays open.
        If Not My.Computer.FileSystem.DirectoryExists(cp) Then
            MsgBox("Nothing to back up in " & cp)
            Exit Sub
        End If
        ' Hide rather than Close keeps this form and its public fields alive for FrmSummary.
        Me.Hide()
        FrmSummary.Show()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Cancel gives StartFrm back before closing the form.
        StartFrm.Enabled = True
        Me.Close()
    End Sub
End Class
