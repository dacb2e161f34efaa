' Lets the user tick dealers in a grid of assessee records and e-mail them through an SMTP server
' on port 25, either with the typed subject and body or with a fixed message carrying a chosen
' file. On load the form fills its mail, path and assessee tables, then calls setgrd to show the
' stored subject and body for IdEmail and tick the dealers named in DealerArr, then looks for a
' local SMTP service and starts it if it is stopped. A query panel turns grid10 rows into a filter
' and reloads the assessee table through cl, and Button4 restores the full list. A text send
' reports each dealer's result in Grid2 on Panel6 with a progress bar. Callers set IdEmail and
' DealerArr before the form loads, since setgrd reads both.
Imports System.ServiceProcess
Public Class Email
    ''' <summary>
    ''' Helper whose setquery1 supplies the filter fragments appended in Button8_Click and whose
    ''' filltable performs the reload used by both query buttons.
    ''' </summary>
    Dim cl As New Class1
    Public Subj As String
    Public SendText As String
    Public IdEmail As String
    ''' <summary>
    ''' Dealer names to tick when the form opens, matched against the aname column and Grid1 column
    ''' 1; setgrd reads its Length, so it must be assigned first.
    ''' </summary>
    Public DealerArr() As String
    Public Sub setgrd()
        ' Any failing step, such as a missing row or column, is skipped and the rest of the method
        ' still runs.
        On Error Resume Next
        '2.To show the info in grid and text while loading file
        MailinfoTableAdapter.Connection = StartFrm.cn4
        MailinfoTableAdapter.Fill(Me.MailDs.mailinfo)
        Dim k As Integer
        ' Find gives the binding-source index, or -1 when IdEmail is absent, in which case the
        ' text boxes keep their contents; that index is used on the table rows, which match only
        ' while the source is unsorted and unfiltered.
        k = MailinfoBindingSource.Find("id", IdEmail)
        If Not k = -1 Then
            ' Column 2 of the mail row fills TextBox6, which Button2 sends as the subject, and
            ' column 3 fills TextBox1, which it sends as the body.
            TextBox6.Text = Me.MailDs.Tables(0).Rows(k)(2)
            TextBox1.Text = Me.MailDs.Tables(0).Rows(k)(3)
        End If
        'Setting Condition if Add dealer Button Selected
        If DealerArr.Length > 0 Then
            ' For each name found in the assessee source every grid row is scanned: rows whose
            ' column 1 equals the name are ticked, and every row's column 7 is set from column 8
            ' (1 gives "Lumpsum", anything else "Regular"), so column 7 is filled only when at
            ' least one name matches.
            For i As Integer = 0 To DealerArr.Length - 1
                k = AssessesBindingSource.Find("aname", DealerArr(i))
                If Not k = -1 Then
                    For ii As Integer = 0 To Grid1.Rows.Count - 1
                        If Grid1.Item(1, ii).Value = DealerArr(i) Then
                            Grid1.Item(0, ii).Value = True
                        End If
                        If (Grid1.Item(8, ii).Value = 1) Then
                            Grid1.Item(7, ii).Value = "Lumpsum"
                        Else
                            Grid1.Item(7, ii).Value = "Regular"
                        End If

                    Next
                End If
            Next
        End If
    End Sub
    Private Sub Email_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Re-enables YearSummary if it is disabled when this form closes.
        If YearSummary.Enabled = False Then
            YearSummary.Enabled = True
        End If
    End Sub

    Private Sub Email_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Each fill has its own Try with an empty Catch, so a failed load leaves that table empty
        ' and the form still opens; mailinfo and Setpath use StartFrm.cn4, assessees StartFrm.cn.
        Try
            MailinfoTableAdapter.Connection = StartFrm.cn4
            MailinfoTableAdapter.Fill(Me.MailDs.mailinfo)
        Catch ex As Exception

        End Try
        Try
            SetpathTableAdapter.Connection = StartFrm.cn4
            SetpathTableAdapter.Fill(Me.SetPathDs.Setpath)

        Catch ex As Exception

        End Try
        Try
            AssessesTableAdapter.Connection = StartFrm.cn
            AssessesTableAdapter.FillBy(Me.Assessesds.Assesses)
        Catch ex As Exception

        End Try
        Dim myService() As ServiceController
        Dim svc As ServiceController
        Dim found As Boolean
        Try
            myService = ServiceController.GetServices
        Catch ex As Exception
            ' No service manager to ask (Mono): no service list, so no SMTP service is found below.
            myService = New ServiceController() {}
        End Try
        svc = Nothing
        found = False
        ' Runs after the three fills because it searches the filled sources, and it refills
        ' mailinfo itself.
        setgrd()
        For Each svc In myService
            ' Names are compared in lower case; Exit For leaves svc on the matching controller,
            ' and svc is used only when found is True.
            If svc.ServiceName.ToLower = "smtpsvc" Then
                found = True
                Exit For
            End If
        Next

        If found = False Then
            MessageBox.Show("You do not have SMTP Service installed on this machine. Please check the Readme file for information on how to install SMTP Service.", Me.Text, MessageBoxButtons.OK, MessageBoxIcon.Information)
        End If
        ' AndAlso keeps svc from being read when no service was found; a failed start shows a
        ' message but the load continues.
        If found AndAlso Not svc.Status = ServiceProcess.ServiceControllerStatus.Running Then
            Try
                svc.Start()
            Catch
                MsgBox("There was an error when attempting to start SMTP Service. Please consult the Readme file for more information.")
            End Try
        End If
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        Me.CenterToScreen()
    End Sub

    ''' <summary>
    ''' The mode is chosen by TextBox7, the attachment path: empty sends the typed subject and body
    ''' to each ticked dealer from TextBox4 through the server in TextBox5, otherwise a fixed
    ''' subject and body with the file go out using the server and sender address in the first
    ''' Setpath row of StartFrm.SetPathDs.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '3.To send if dealer selected
        Dim j As Integer
        If TextBox7.Text = "" Then
            'Create The SmtpClient Object.
            Dim smtpMail As New System.Net.Mail.SmtpClient(TextBox5.Text, 25)

            'Get the Total Number of checked Records (Dealers).
            j = 0

            ' The first pass counts ticked rows so Grid2 gets one row per ticked dealer, for
            ' example 3 ticked of 10 gives 3 rows; with none ticked the method stops before the
            ' panel is shown.
            For i As Integer = 0 To Grid1.Rows.Count - 1
                If Grid1.Item(0, i).Value = True Then
                    j = j + 1
                End If
            Next
            If j = 0 Then
                MsgBox("Select Dealer(s) for Sending E-mail !")
                Exit Sub
            End If
            Grid2.Rows.Clear()

            'To Add that many rows into Second Grid as there are checked records.
            Grid2.Rows.Add(j)
            PB1.Value = 0
            'To Show PenalSavePanel.
            Panel6.Parent = Me
            Panel6.Top = 0
            Panel6.Left = 0
            Panel6.BringToFront()
            Panel6.Visible = True

            'To Initialize Record Count with Zero for Email List.
            j = 0

            ' The second pass writes name, address and status in grid order; j advances for every
            ' ticked row whether mail was sent, failed or skipped, so each status stays on its
            ' dealer's row.
            For i As Integer = 0 To Grid1.Rows.Count - 1
                If Grid1.Item(0, i).Value = True Then

                    ' A DBNull or empty address gives "Email-Id not Available" without contacting
                    ' the server.
                    If Not IsDBNull(Grid1.Item(2, i).Value) Then
                        'Check for Email-Id.
                        If Grid1.Item(2, i).Value <> "" Then

                            'If Record has checked then Send E-mail and enter the Status in second grid.
                            Try
                                ' Mono has no default (logon) credentials and throws here; the mail goes without them.
                                Try
                                    smtpMail.UseDefaultCredentials = True
                                Catch
                                End Try
                                ' Each send has its own Catch, so a failure records
                                ' Err.Description as that dealer's status and the loop goes on to
                                ' the next dealer.
                                smtpMail.Send(TextBox4.Text, Grid1.Item(2, i).Value, TextBox6.Text, TextBox1.Text)
                                Grid2.Item(0, j).Value = Grid1.Item(1, i).Value
                                Grid2.Item(1, j).Value = Grid1.Item(2, i).Value
                                Grid2.Item(2, j).Value = "Email Sent Successfully"
                            Catch ex As Exception
                                Grid2.Item(0, j).Value = Grid1.Item(1, i).Value
                                Grid2.Item(1, j).Value = Grid1.Item(2, i).Value
                                Grid2.Item(2, j).Value = Err.Description
                            End Try
                        Else
                            Grid2.Item(0, j).Value = Grid1.Item(1, i).Value
                            Grid2.Item(1, j).Value = Grid1.Item(2, i).Value
                            Grid2.Item(2, j).Value = "Email-Id not Available"
                        End If
                    Else
                        Grid2.Item(0, j).Value = Grid1.Item(1, i).Value
                        Grid2.Item(1, j).Value = Grid1.Item(2, i).Value
                        Grid2.Item(2, j).Value = "Email-Id not Available"
                    End If
                    j = j + 1

                End If
                ' Progress runs over all Grid1 rows, not only ticked ones: with 4 rows it reads
                ' 25, 50, 75, 100.
                PB1.Value = ((i + 1) * 100) / Grid1.Rows.Count


            Next
            'To delete those rows in second Grid, which are not written i.e blank record.
            While j < Grid2.RowCount - 1
                Grid2.Rows.RemoveAt(j)
            End While

            'To sort the Records in second Grid in Ascending order.
            Grid2.Sort(Grid2.Columns(1), System.ComponentModel.ListSortDirection.Ascending)

        Else
            Dim smtpMail As New System.Net.Mail.SmtpClient(StartFrm.SetPathDs.Tables(0).Rows(0)("servname"), 25)

            ' One Attachment and one MailMessage serve every dealer; To and Attachments are
            ' cleared before each send so each message carries only that dealer's address.
            Dim objAttFile As New System.Net.Mail.Attachment(TextBox7.Text)

            Dim objMailMsg As New System.Net.Mail.MailMessage
            Try


                objMailMsg.From = New System.Net.Mail.MailAddress(StartFrm.SetPathDs.Tables(0).Rows(0)("Emailadd"))
                For i As Integer = 0 To Grid1.RowCount - 1 Step 1
                    If Grid1.Item(0, i).Value = True Then
                        ' Rows with a null or empty address are passed over with no message.
                        If Not IsDBNull(Grid1.Item(2, i).Value) Then
                            If Grid1.Item(2, i).Value <> "" Then
                                objMailMsg.To.Clear()
                                objMailMsg.To.Add(Grid1.Item(2, i).Value)
                                objMailMsg.Subject = "Reports Files"
                                objMailMsg.Body = "Please Find the Attached File"
                                objMailMsg.Attachments.Clear()
                                objMailMsg.Attachments.Add(objAttFile)
                                'Send the Email
                                smtpMail.Send(objMailMsg)
                            End If
                        End If
                    End If
                Next
            Catch ex As Exception
                ' Unlike the text mode, any error ends the whole run: dealers after the failing
                ' one get nothing and the success message is not shown.
                MsgBox(Err.Description)
                Exit Sub

            End Try
            Try
                MsgBox("File Sent Successfully")
            Catch ex As Exception
                MsgBox(Err.Description)
            End Try

        End If
    End Sub
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        'To close.
        Me.Close()
    End Sub
    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        On Error Resume Next
        'To Check or Uncheck all the Dealers.
        Dim i As Integer

        ' Ticks or unticks column 0 of every row to match CheckBox1.
        If CheckBox1.Checked = True Then

            For i = 0 To Grid1.Rows.Count - 1
                Grid1.Item(0, i).Value = True
            Next

        Else

            For i = 0 To Grid1.Rows.Count - 1
                Grid1.Item(0, i).Value = False
            Next

        End If
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        'To set the Query.
        Grid1.Enabled = False
        Panel3.BringToFront()
        Panel3.Visible = True
    End Sub
    ''' <summary>
    ''' Maps the captions chosen in grid10 to assesses column names; an empty caption gives "", and
    ''' any other unknown caption leaves the result as Nothing, which Button8 compares as equal to
    ''' "" and so skips.
    ''' </summary>
    Public Function selfield(ByVal txt As String) As String
        'To select the Field.
        Select Case txt
            Case "Dealer Name"
                selfield = "Aname"
            Case "Tin No."
                selfield = "Tinno"
            Case "Email ID"
                selfield = "emailid"
            Case "CST No."
                selfield = "Cstno"
            Case ""
                selfield = ""
            Case Else
        End Select
    End Function
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        'To Generate the Query according to the Condition.
        On Error Resume Next
        ' dc records whether a fragment has been added yet, so " and" goes in only before the
        ' first one and joining later fragments is left to setquery1.
        Dim dc As Integer = 0

        Dim query1 As String

        Dim field As String

        Dim valu As String

        Dim i As Integer

        Dim con As String

        ' Every query starts from assessees with a non-empty emailid, and each grid10 row
        ' contributes field, value, condition and row index.
        query1 = "select * from assesses where [emailid]<>''"

        For i = 0 To grid10.RowCount - 1

            field = grid10.Item(1, i).Value

            con = grid10.Item(0, i).Value
            valu = grid10.Item(2, i).Value
            field = selfield(field)

            If (Not (field = "")) Then
                If dc = 0 Then

                    query1 = query1 + " and"
                    query1 = query1 + cl.setquery1(field, valu, con, i)
                    dc = 1

                Else

                    query1 = query1 + cl.setquery1(field, valu, con, i)

                End If

            End If

        Next
        'To Queryh Button Execute.
        If Not query1 = "select * from assesses" Then
            Button4.Visible = True
        Else
            query1 = "select * from assesses where [emailid]<>''"
        End If

        Panel3.Visible = False
        Grid1.Enabled = True
        ' The built query is run on StartFrm.cn into the Assesses table that Grid1 shows.
        cl.filltable(StartFrm.cn, Assessesds.Assesses, query1)

    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        On Error Resume Next
        'To Show all the Records.
        grid10.RowCount = 1

        Panel3.Visible = False
        Grid1.Enabled = True

        cl.filltable(StartFrm.cn, Assessesds.Assesses, "select * from assesses where [emailid]<>''")
        Button4.Visible = False

    End Sub
    Private Sub TextBox3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox3.LostFocus
        ' Clearing on focus loss makes each search start from empty text.
        TextBox3.Text = ""
    End Sub
    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged
        On Error Resume Next
        Dim i As Integer
        ' FindString returns the first ComboBox9 item starting with the typed text, or -1; that
        ' index is used as both the binding position and the Grid1 row, so ComboBox9 must list the
        ' same rows in the same order.
        i = ComboBox9.FindString(TextBox3.Text)
        AssessesBindingSource.Position = i
        If Not i = -1 Then
            Grid1.Item(1, i).Selected = True
        End If

    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        'To add the User's Sender's E-mail ID.
        Me.Enabled = False
        Mailinfo.Show()

    End Sub
    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        'To go to back panel.
        Panel8.BringToFront()
        Panel6.Visible = False

    End Sub
    Private Sub Grid1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Grid1.Click
        On Error Resume Next
        'To Check or Uncheck the Dealers by clicking the grid.
        If (Grid1.Rows.Count > 0) Then

            ' Only clicks in column 0 flip the tick; clicks in other columns change nothing.
            If Grid1.CurrentCell.ColumnIndex = 0 Then

                If (Grid1.Item(0, Grid1.CurrentCell.RowIndex).Value = True) Then
                    Grid1.Item(0, Grid1.CurrentCell.RowIndex).Value = False
                Else
                    Grid1.Item(0, Grid1.CurrentCell.RowIndex).Value = True
                End If

            End If

        End If

    End Sub
    Private Sub Grid1_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles Grid1.CellContentClick

    End Sub
    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        'To set the path of Attach file.
        OpenFileDialog1.Reset()
        OpenFileDialog1.ShowDialog()
        TextBox7.Text = OpenFileDialog1.FileName
    End Sub
    Private Sub Panel8_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Panel8.Paint

    End Sub
End Class
