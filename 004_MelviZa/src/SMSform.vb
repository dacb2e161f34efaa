''' <summary>
''' A Windows form that shows dealer records from the assesses table in Grid1, lets the user filter
''' them through a condition grid, and sends a fixed test mail. Load points AssessesTableAdapter at
''' StartFrm's shared connection and fills the Assesses dataset. Button3 opens the filter panel,
''' Button8 builds a select from grid10 and reloads through cl.filltable, and Button4 resets the
''' conditions and reloads every row. CheckBox2 ticks or unticks every grid row, and TextBox3 jumps
''' to the first matching entry.
''' </summary>
Public Class SMSform
    Dim cl As New Class1
    Private Sub SMSform_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The connection must be assigned before Fill so the adapter reads through StartFrm.cn.
        Me.AssessesTableAdapter.Connection = StartFrm.cn
        Me.AssessesTableAdapter.Fill(Me.Assessesds.Assesses)
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        Me.CenterToScreen()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim mailClient As New System.Net.Mail.SmtpClient
        Try
            mailClient.Send("sender@mail.example", "recipient@mail.example", "Hi", "Hi From Office")
        Catch ex As Exception
            ' On failure the error text is shown and the sub exits, so the processing message
            ' appears only after Send returns.
            MsgBox(Err.Description)
            Exit Sub
        End Try
        MsgBox("Processing .........")
    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        Me.Close()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Grid1.Enabled = False
        Panel3.Parent = Me
        Panel3.BringToFront()
        Panel3.Visible = True
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Setting RowCount to 1 discards every earlier condition row.
        grid10.RowCount = 1
        Panel3.Visible = False
        Grid1.Enabled = True
        cl.filltable(StartFrm.cn, Me.Assessesds.Assesses, "select * from assesses")
        Button4.Visible = False
    End Sub
    ''' <summary>
    ''' Turns a grid label into a column name. Any label not listed exits without a return value,
    ''' which gives Nothing, and VB compares that equal to "".
    ''' </summary>
    Function selfield(ByVal txt As String) As String
        Select Case txt
            Case "Dealer Name"
                Return "Aname"
            Case "Tin No."
                Return "Tinno"
            Case "Mobile No."
                Return "mobile"
            Case "CST No."
                Return "Cstno"
            Case ""
                Return ""
            Case Else
                Exit Function
        End Select
    End Function

    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        Dim where, pre, query, cname, value As String, i As Integer
        ' Flags whether " where" has been added, so it appears once, before the first mapped
        ' condition.
        Dim vi As Integer = 0
        query = "select * from assesses"
        For i = 0 To grid10.RowCount - 1
            ' Column 1 holds the field label, column 0 the prefix and column 2 the value. For
            ' example, "Tin No." becomes Tinno, which is passed with the value, prefix and row
            ' index.
            cname = CStr(grid10.Item(1, i).Value)
            pre = CStr(grid10.Item(0, i).Value)
            value = CStr(grid10.Item(2, i).Value)
            cname = selfield(cname)
            If cname <> "" Then
                If vi = 0 Then
                    query = query & " where"
                    vi = 1
                End If
                query = query & cl.setquery1(cname, value, pre, i)
            End If
        Next
        ' Button4 is shown only when at least one condition was appended.
        If query <> "select * from assesses" Then
            Button4.Visible = True
        End If
        Panel3.Visible = False
        Grid1.Enabled = True
        cl.filltable(StartFrm.cn, Me.Assessesds.Assesses, query)
    End Sub

    Private Sub CheckBox2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked = True Then
            For i = 0 To Grid1.Rows.Count - 1
                Grid1.Item(0, i).Value = True
            Next
        Else
            For i = 0 To Grid1.Rows.Count - 1
                Grid1.Item(0, i).Value = False
            Next
        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        Dim idx As Integer = ComboBox9.FindString(TextBox3.Text)
        AssessesBindingSource.Position = idx
        ' FindString gives -1 when no item starts with the text, so a grid cell is selected only
        ' for a real match.
        If idx <> -1 Then
            Grid1.Item(1, idx).Selected = True
        End If
    End Sub
End Class
