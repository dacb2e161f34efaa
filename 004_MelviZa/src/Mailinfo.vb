''' <summary>
''' Keeps a mail-info table shown in a grid, where the user can add, edit, delete and filter records
''' and pass the chosen record back to the Email form. Load points the table adapter at StartFrm's
''' shared connection and fills the dataset. Button4 (new) and Button2 (edit) set flag and unlock
''' the input fields through enbut. Button1 then saves by insert or update, depending on flag, and
''' refills the table before disbut locks the form again. Button7 shows a filter panel, and Button8
''' builds a where clause from the rows of grid10.
''' </summary>
Public Class Mailinfo
    ''' <summary>
    ''' flag picks what Button1 saves: 0 inserts a new record and 1 updates the record whose id is
    ''' in TextBox3; i and j are the loop counters used by combo.
    ''' </summary>
    Dim flag, i, j As Integer
    Dim cl As New Class1
    Private Sub Mailinfo_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        ' The connection is set before Fill so the adapter reads through StartFrm's shared
        ' connection.
        Me.MailinfoTableAdapter.Connection = StartFrm.cn4
        Me.MailinfoTableAdapter.Fill(Me.MailDs.mailinfo)
        combo()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        Me.CenterToScreen()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        On Error Resume Next
        If flag = 0 Then
            Me.MailinfoTableAdapter.InsertQuery(TextBox3.Text, ComboBox1.Text, TextBox1.Text, TextBox2.Text)
        ElseIf flag = 1 Then
            ' The id is passed last here but first in InsertQuery.
            Me.MailinfoTableAdapter.UpdateQuery(ComboBox1.Text, TextBox1.Text, TextBox2.Text, TextBox3.Text)
        End If
        ' Refilling makes the grid show the saved row, and disbut returns the form to browse mode.
        Me.MailinfoTableAdapter.Fill(Me.MailDs.mailinfo)
        disbut()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        flag = 1
        enbut()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        flag = 0
        If MailinfoBindingSource.Count > 0 Then
            Me.MailinfoBindingSource.MoveLast()
            ' The new id is the last bound row's id plus one, and it is raised until Find returns
            ' -1; e.g. a last id of 7 gives 8, and if 8 already exists it gives 9. An empty table
            ' starts at 1.
            TextBox3.Text = Val(Me.MailDs.Tables(0).Rows(MailinfoBindingSource.Position).Item("id")) + 1
            While True
                Dim pos As Integer = MailinfoBindingSource.Find("id", TextBox3.Text)
                If (pos <> -1) Then
                    TextBox3.Text = Val(TextBox3.Text) + 1
                Else
                    Exit While
                End If
            End While
        Else
            TextBox3.Text = 1
        End If
        combo()
        enbut()
        blank()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        On Error Resume Next
        ' The record is deleted by the id in TextBox3, then the table is refilled.
        MailinfoTableAdapter.DeleteQuery(TextBox3.Text)
        MailinfoTableAdapter.Fill(MailDs.mailinfo)
    End Sub

    Sub combo()
        On Error Resume Next
        ComboBox1.Items.Clear()
        ' Titles are gathered from all bound rows, and duplicates are then removed in place.
        For i = 0 To (MailinfoBindingSource.Count - 1)
            ComboBox1.Items.Add(Me.MailDs.Tables(0).Rows(i).Item("title"))
        Next
        For i = 0 To (ComboBox1.Items.Count - 1)
            For j = i + 1 To (ComboBox1.Items.Count - 1)
                If Not (j > (ComboBox1.Items.Count - 1)) Then
                    If (ComboBox1.Items(i) = ComboBox1.Items(j)) Then
                        ComboBox1.Items.RemoveAt(j)
                        ' Stepping j back rechecks the item that shifted into slot j. The For
                        ' bound is fixed at loop start, so the guard above skips j values past the
                        ' shrunken end. E.g. A,B,A,A becomes A,B.
                        j = j - 1
                    End If
                End If
            Next
        Next
    End Sub
    ''' <summary>
    ''' Edit mode locks the grid and leaves only the fields and Button1 (save) usable.
    ''' </summary>
    Sub enbut()
        DataGridView1.Enabled = False
        TextBox1.Enabled = True
        TextBox2.Enabled = True
        ComboBox1.Enabled = True
        Button2.Enabled = False
        Button3.Enabled = False
        Button4.Enabled = False
        Button7.Enabled = False
        Button1.Enabled = True
    End Sub
    Sub blank()
        TextBox2.Text = ""
        TextBox1.Text = ""
        ComboBox1.Text = ""
    End Sub

    ''' <summary>
    ''' Browse mode unlocks the grid and the new, edit and delete buttons.
    ''' </summary>
    Sub disbut()
        DataGridView1.Enabled = True
        TextBox1.Enabled = False
        TextBox2.Enabled = False
        ComboBox1.Enabled = False
        Button2.Enabled = True
        Button3.Enabled = True
        Button4.Enabled = True
        Button7.Enabled = False
        Button1.Enabled = False
    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Email is re-enabled before this form closes.
        Email.Enabled = True
        Me.Close()
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' The id, TextBox1 and TextBox2 are copied into Email without closing; a double-click on
        ' the grid does the same and also closes.
        Email.TextBox6.Text = TextBox1.Text
        Email.TextBox1.Text = TextBox2.Text
        Email.IdEmail = TextBox3.Text
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick
        Email.TextBox6.Text = TextBox1.Text
        Email.TextBox1.Text = TextBox2.Text
        Email.IdEmail = TextBox3.Text
        Email.Enabled = True
        Me.Close()
    End Sub


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        On Error Resume Next
        Dim fl As Integer = 0
        Dim con As String
        Dim index As Integer
        Dim sel As String = "select * from mailinfo"
        Dim field, value As String
        ' In each grid10 row, column 0 is the connector, column 1 the display field name and
        ' column 2 the value. Rows whose field maps to "" are skipped, and " where" is added only
        ' once.
        For index = 0 To grid10.RowCount - 1
            field = grid10.Item(1, index).Value
            con = grid10.Item(0, index).Value
            value = grid10.Item(2, index).Value
            field = selfield(field)
            If (field <> "") Then
                If fl = 0 Then
                    sel += " where"
                    fl = 1
                End If
                sel += cl.setquery1(field, value, con, index)
            End If
        Next
        ' Button4 is shown only when a filter condition was added.
        If sel <> "select * from mailinfo" Then
            Button4.Visible = True
        End If
        Panel3.Visible = False
        DataGridView1.Enabled = True
        cl.filltable(StartFrm.cn4, MailDs.mailinfo, sel)
    End Sub
    ''' <summary>
    ''' Display names are mapped to table column names.
    ''' </summary>
    Function selfield(ByVal txt As String) As String
        Select Case txt
            Case "E-MAIL TITLE"
                Return "title"
            Case "SUBJECT"
                Return "sub"
            Case ""
                Return ""
            Case Else

        End Select
    End Function

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        DataGridView1.Enabled = False
        ' Panel3 is reparented to the form and brought to the front so it covers the grid.
        Panel3.Parent = Me
        Panel3.BringToFront()
        Panel3.Visible = True
    End Sub
End Class
