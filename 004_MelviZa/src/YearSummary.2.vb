' A form that shows one assessee's yearly return dates for each dealer in grid1, with columns
' built from stored report definitions. On load, checkstorage reloads the StoreRep, StoreDet and
' SaveQry tables into ds, ds1 and ds2, and setconngrd binds the grid to paid details or to
' assessees depending on flag. setcols then rebuilds the columns from ds1, and uptdgrd blanks
' placeholder dates and lets setcolor shade assessment dates against due dates. For repid 0,
' SetMonQ trims the grid to monthly or quarterly dealers. The shared fields repid, flag and flg
' steer these steps, so checkstorage must run before setcols reads ds1 and ds2.
Partial Public Class YearSummary
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives the current date for "TODAY" in any letter case and returns every other input
    ''' unchanged. For example, "today" becomes today's date as a String, while "abc" stays "abc".
    ''' </summary>
    Function checksecval(ByVal str As String) As String
        On Error Resume Next
        Select Case UCase(str)
            Case "TODAY"
                'funtion today
                checksecval = Today
                Exit Function
            Case Else
                'other
                checksecval = str
                Exit Function
        End Select
    End Function
    ''' <summary>
    ''' Goes through every cell of grid1 except column 0 and any column headed ISLUMPSUM, and blanks
    ''' cells that hold one of three placeholder dates. It then recolours the assessment dates.
    ''' </summary>
    Sub uptdgrd()
        Dim j, i As Integer
        Try
            For j = 0 To grid1.Rows.Count - 1
                Try
                    ' The loop starts at 1, so column 0 is never checked or blanked.
                    For i = 1 To grid1.Columns.Count - 1
                        If UCase(grid1.Columns(i).HeaderText) <> "ISLUMPSUM" Then
                            Try
                                ' A cell is cleared only when its value, formatted as
                                ' day/month/year, matches one of these three dates exactly. Any
                                ' other date stays as it is.
                                If Format(grid1(i, j).Value, "dd/MM/yyyy") = "01/01/1900" Or _
                                   Format(grid1(i, j).Value, "dd/MM/yyyy") = "30/12/1899" Or _
                                   Format(grid1(i, j).Value, "dd/MM/yyyy") = "01/01/0001" Then
                                    Try
                                        flg = 0
                                        grid1(i, j).Value = ""
                                    Catch ex As Exception
                                    End Try
                                End If
                            Catch ex As Exception
                            End Try
                        End If
                    Next
                Catch ex As Exception
                End Try
            Next
        Catch ex As Exception
        End Try
        ' The colouring sits in its own Try, so a failure while blanking cells cannot stop it from
        ' running.
        Try
            setcolor()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Shades each dealer's twelve assessment-date cells by comparing them with the matching due
    ''' dates in Paymentds. The comparison uses the table data, not the grid text, so it does not
    ''' depend on uptdgrd having blanked cells first.
    ''' </summary>
    Sub setcolor()
        On Error Resume Next
        ' When flag is 1, setconngrd binds grid1 to AssessesBindingSource, so there are no
        ' paid-detail rows to colour.
        If flag = 1 Then
            Exit Sub
        End If
        Dim j, d As Integer
        For j = 0 To PaiddetBindingSource.Count - 1
            Dim i As Integer
            For i = 1 To 12
                ' Each cell is reset to white first, so a colour left from an earlier date does
                ' not linger. Equal assessment and due dates also stay white.
                Dim k As Integer = retindex("assessdate" & i)
                If k <> -1 Then
                    ' d is the dealer's position in PaiddetBindingSource, and it is used directly
                    ' as the grid row index.
                    d = PaiddetBindingSource.Find("dealer", Paymentds.Tables(0).Rows(j)("dealer"))
                    If d <> -1 Then
                        grid1.Item(k, d).Style.BackColor = Color.White
                    End If
                End If
                ' A year before 2000 counts as no assessment and leaves the cell white. A later
                ' assessment date gives MistyRose and an earlier one gives Honeydew. For example,
                ' an assessment on 20/05/2010 against a due date of 15/05/2010 is coloured
                ' MistyRose.
                If Year(Paymentds.Tables(0).Rows(j)("assessdate" & i)) < 2000 Then
                    Continue For
                ElseIf Paymentds.Tables(0).Rows(j)("assessdate" & i) > Paymentds.Tables(0).Rows(j)("duedate" & i) Then
                    'assdt > duedate
                    k = retindex("assessdate" & i)
                    If k <> -1 Then
                        d = PaiddetBindingSource.Find("dealer", Paymentds.Tables(0).Rows(j)("dealer"))
                        If d <> -1 Then
                            grid1.Item(k, d).Style.BackColor = Color.MistyRose
                        End If
                    End If
                ElseIf Paymentds.Tables(0).Rows(j)("assessdate" & i) < Paymentds.Tables(0).Rows(j)("duedate" & i) Then
                    'assdt < duedate
                    k = retindex("assessdate" & i)
                    If k <> -1 Then
                        d = PaiddetBindingSource.Find("dealer", Paymentds.Tables(0).Rows(j)("dealer"))
                        If d <> -1 Then
                            grid1.Item(k, d).Style.BackColor = Color.Honeydew
                        End If
                    End If
                End If
            Next

        Next
    End Sub
    ''' <summary>
    ''' Builds the standard report (repid 0). If RepMon is 1, columns 3 to 6 become April to July
    ''' and quarterly dealers are removed. Otherwise, the columns after 6 are dropped, columns 3 to
    ''' 6 become quarters, and monthly dealers are removed.
    ''' </summary>
    Sub SetMonQ()
        On Error Resume Next
        flg = 0
        Dim i, j As Integer
        If repid = 0 And RepMon = 1 Then
            grid1.Columns.Item(3).HeaderText = "Date Of Return(April)"
            grid1.Columns.Item(4).HeaderText = "Date Of Return(May)"
            grid1.Columns.Item(5).HeaderText = "Date Of Return(June)"
            grid1.Columns.Item(6).HeaderText = "Date Of Return(July)"
            PaiddetBindingSource.MoveFirst()
            ' The loop walks backwards, so RemoveAt never shifts rows it has not visited yet.
            For i = grid1.Rows.Count - 1 To 0 Step -1
                ' Grid column 1 holds the dealer. The found position j is then used as the row
                ' index into Paymentds.Tables(0).
                j = PaiddetBindingSource.Find("dealer", grid1(1, i).Value)
                If j <> -1 Then
                    If UCase(Paymentds.Tables(0).Rows(j)("type")) = "QUARTERLY" Then
                        grid1.Rows.RemoveAt(i)
                    End If
                End If
            Next
        Else
            ' Only columns 0 to 6 remain, leaving exactly four return-date columns, 3 to 6, for
            ' the quarters.
            For i = grid1.Columns.Count - 1 To 7 Step -1
                grid1.Columns.RemoveAt(i)
            Next
            grid1.Columns.Item(3).HeaderText = "Date Of Return(April - June)"
            grid1.Columns.Item(4).HeaderText = "Date Of Return(July - September)"
            grid1.Columns.Item(5).HeaderText = "Date Of Return(October - December)"
            grid1.Columns.Item(6).HeaderText = "Date Of Return(January - March)"
            PaiddetBindingSource.MoveFirst()
            For i = grid1.Rows.Count - 1 To 0 Step -1
                j = PaiddetBindingSource.Find("dealer", grid1(1, i).Value)
                If j <> -1 Then
                    If UCase(Paymentds.Tables(0).Rows(j)("type")) = "MONTHLY" Then
                        grid1.Rows.RemoveAt(i)
                    End If
                End If
            Next
        End If
    End Sub
    ''' <summary>
    ''' For a stored report (repid &gt; 0), rebuilds grid1 as column 0 followed by one column per
    ''' StoreDet row in ds1. It then loads the saved query conditions into grid10.
    ''' </summary>
    Sub setcols()
        On Error Resume Next
        Dim c As New DataGridViewColumn
        If repid > 0 Then
            ' Column 0 is saved before Clear and added back first, so the stored columns start at
            ' index 1, which is why they are addressed as j + 1.
            c = grid1.Columns.Item(0)
            grid1.Columns.Clear()
            grid1.Columns.Add(c)
            Dim j As Integer
            For j = 0 To bi1.Count - 1
                ' In each StoreDet row, field 1 is the column name and data property, field 2 the
                ' width, and field 3 the header. A ";" in the header becomes a line break, so
                ' "Due;Date" shows on two lines.
                grid1.Columns.Add(ds1.Tables(0).Rows(j)(1), ds1.Tables(0).Rows(j)(1))
                grid1.Columns.Item(j + 1).DataPropertyName = ds1.Tables(0).Rows(j)(1)
                grid1.Columns.Item(j + 1).HeaderText = Replace(ds1.Tables(0).Rows(j)(3), ";", vbNewLine)
                grid1.Columns.Item(j + 1).Width = ds1.Tables(0).Rows(j)(2)
                ' The first stored column is frozen along with column 0, so both stay visible
                ' during horizontal scrolling.
                If j = 0 Then
                    grid1.Columns.Item(j + 1).Frozen = True
                End If
                If ChkNum(ds1.Tables(0).Rows(j)(1)) = 1 Then
                    grid1.Columns.Item(j + 1).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
                End If
                ' Names longer than ten characters get the date format only if they start with
                ' ASSESSDATE, such as "assessdate3". Names of 8 to 10 characters are checked for
                ' DUEDATE or ORDERDT, such as "duedate12". A name of exactly "assessdate" gets no
                ' date format.
                If Len(ds1.Tables(0).Rows(j)(1)) > 10 Then
                    If UCase(Mid(ds1.Tables(0).Rows(j)(1), 1, 10)) = "ASSESSDATE" Then
                        grid1.Columns.Item(j + 1).DefaultCellStyle.Format = "dd/MM/yyyy"
                    End If
                    Continue For
                ElseIf Len(ds1.Tables(0).Rows(j)(1)) > 7 Then
                    If UCase(Mid(ds1.Tables(0).Rows(j)(1), 1, 7)) = "DUEDATE" Or UCase(Mid(ds1.Tables(0).Rows(j)(1), 1, 7)) = "ORDERDT" Then
                        grid1.Columns.Item(j + 1).DefaultCellStyle.Format = "dd/MM/yyyy"
                    End If
                End If
            Next
            ' Each SaveQry row becomes one grid10 row, with its fields 1 to 4 placed in columns 0
            ' to 3. query() is then run.
            If bi2.Count > 0 Then
                grid10.Rows.Clear()
                grid10.Rows.Add(bi2.Count)
                For j = 0 To bi2.Count - 1
                    grid10(0, j).Value = ds2.Tables(0).Rows(j)(1)
                    grid10(1, j).Value = ds2.Tables(0).Rows(j)(2)
                    grid10(2, j).Value = ds2.Tables(0).Rows(j)(3)
                    grid10(3, j).Value = ds2.Tables(0).Rows(j)(4)
                Next
                Call query()
            End If
            grid1.Columns.Item(0).Frozen = True
            ' Mono fills a bound grid's cells when it binds, not when a column's DataPropertyName is
            ' set later: bind again so the columns added above show their values.
            Dim src As Object = grid1.DataSource
            grid1.DataSource = Nothing
            grid1.DataSource = src
            FormatGrid(grid1)
        End If
    End Sub
    ''' <summary>
    ''' Points both table adapters at the shared connection and loads paid details for
    ''' Assessessel.id in either case. flag decides only which binding source feeds grid1 and which
    ''' of TextBox11 or TextBox14 is shown.
    ''' </summary>
    Sub setconngrd()
        On Error Resume Next
        PaiddetTableAdapter.Connection = StartFrm.cn
        AssessesTableAdapter.Connection = StartFrm.cn
        If flag <> 1 Then
            PaiddetTableAdapter.FillById(Paymentds.paiddet, Assessessel.id)
            grid1.DataSource = PaiddetBindingSource
            TextBox11.Visible = True
            TextBox14.Visible = False
        Else
            PaiddetTableAdapter.FillById(Paymentds.paiddet, Assessessel.id)
            grid1.DataSource = AssessesBindingSource
            TextBox11.Visible = False
            TextBox14.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' On closing, GenReports is re-enabled if it is visible, and Returnfile otherwise.
    ''' </summary>
    Private Sub YearSummary_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If GenReports.Visible Then
            GenReports.Enabled = True
        Else
            Returnfile.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The call order here matters. checkstorage fills ds1 and ds2, setconngrd binds grid1, setcols
    ''' rebuilds the columns from that data, and only then are cells blanked and coloured.
    ''' </summary>
    Private Sub YearSummary_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        DateTimePicker1.CustomFormat = "dd/MM/yyyy"
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker2.CustomFormat = "dd/MM/yyyy"
        DateTimePicker2.Format = DateTimePickerFormat.Custom

        DateTimePicker4.CustomFormat = "dd/MM/yyyy"
        DateTimePicker4.Format = DateTimePickerFormat.Custom
        butflag = 1
        flg = 0
        repid = GenReports.repid
        ' repid must be copied from GenReports first, because checkstorage filters StoreDet and
        ' SaveQry by it.
        Call checkstorage()

        AssessesTableAdapter.Connection = StartFrm.cn
        AssessesTableAdapter.Fill(Assessesds.Assesses)
        Call setconngrd()
        Call SetQryTable()
        Call setcols()
        Call uptdgrd()
        CheckBox1.Checked = True
        Me.Top = GenReports.Menu1.Top + GenReports.Menu1.Height
        Me.Left = 0
        flg = 1
        flaggrid = 0
        setarra()
        Call setgrid2()
        Label49.BringToFront()
        TextBox29.BringToFront()
        ComboBox1.BringToFront()
        grid1.Focus()
        ' The grid is sorted by column 0 before SetMonQ removes rows by index.
        grid1.Sort(grid1.Columns.Item(0), System.ComponentModel.ListSortDirection.Ascending)
        If repid = 0 Then
            Call SetMonQ()
        End If
    End Sub
    ''' <summary>
    ''' Disposes and recreates every command, dataset, adapter and binding source. Each load
    ''' therefore starts with empty datasets and commands with no parameters from an earlier call.
    ''' </summary>
    Sub resetcon()
        On Error Resume Next
        cmd.Dispose()
        cmd1.Dispose()
        cmd2.Dispose()
        ds.Dispose()
        ds1.Dispose()
        ds2.Dispose()
        da.Dispose()
        da1.Dispose()
        da2.Dispose()
        bi.Dispose()
        bi1.Dispose()
        bi2.Dispose()

        cmd = New OleDb.OleDbCommand
        cmd1 = New OleDb.OleDbCommand
        cmd2 = New OleDb.OleDbCommand
        ds = New DataSet
        ds1 = New DataSet
        ds2 = New DataSet
        da = New OleDb.OleDbDataAdapter
        da1 = New OleDb.OleDbDataAdapter
        da2 = New OleDb.OleDbDataAdapter
        bi = New BindingSource
        bi1 = New BindingSource
        bi2 = New BindingSource
    End Sub
    ''' <summary>
    ''' Loads the report list (StoreRep) into ds, and the column definitions (StoreDet) into ds1.
    ''' For a stored report it also loads the saved conditions (SaveQry) into ds2, filtered by
    ''' repid. It then shows the report name.
    ''' </summary>
    Sub checkstorage()
        Call resetcon()
        Try
            cmd.Connection = StartFrm.cn
            cmd1.Connection = StartFrm.cn
        Catch ex As Exception
        End Try
        Try
            cmd2.Connection = StartFrm.cn
        Catch ex As Exception
        End Try
        Try
            cmd.CommandText = "select * from StoreRep"
            cmd.ExecuteNonQuery()
            da.SelectCommand = cmd
            da.Fill(ds, "StoreRep")
            bi.DataSource = ds
            bi.DataMember = "StoreRep"
            If repid = 0 Then
                cmd1.CommandText = "select * from StoreDet"
                cmd1.ExecuteNonQuery()
            Else
                ' OleDb binds "?" placeholders by position, so "@repid" is only a label for the
                ' single parameter.
                cmd1.CommandText = "select * from StoreDet where [repid] = ?"
                cmd1.Parameters.AddWithValue("@repid", repid)
                cmd1.ExecuteNonQuery()
                cmd2.CommandText = "select * from SaveQry where [repid] = ?"
                cmd2.Parameters.AddWithValue("@repid", repid)
                cmd2.ExecuteNonQuery()
                da2.SelectCommand = cmd2
                da2.Fill(ds2, "SaveQry")
                bi2.DataSource = ds2
                bi2.DataMember = "SaveQry"
            End If
            da1.SelectCommand = cmd1
            da1.Fill(ds1, "StoreDet")
            bi1.DataSource = ds1
            bi1.DataMember = "StoreDet"
        Catch ex As Exception
        End Try
        ' Label5 gets field 1 of the StoreRep row whose RepId matches and is centred in Panel1.
        ' For example, a 600-wide panel with a 200-wide label puts it at Left 200.
        If repid <> 0 Then
            Dim i As Integer = bi.Find("RepId", repid)
            If i <> -1 Then
                Label5.Text = ds.Tables(0).Rows(i)(1)
                Label5.Left = (Panel1.Width - Label5.Width) / 2
            End If
        End If
    End Sub

    ''' <summary>
    ''' Returns a bracketed month label for 1 to 12. Numbers 4 to 7 name both a month and a quarter,
    ''' matching the monthly and quarterly headers SetMonQ gives columns 3 to 6. Any other number
    ''' returns Nothing.
    ''' </summary>
    Function retmonth(ByVal no As Integer) As String
        On Error Resume Next
        Select Case no
            Case 1
                retmonth = "(JANUARY)"
                Exit Function
            Case 2
                retmonth = "(FEBRUARY)"
                Exit Function
            Case 3
                retmonth = "(MARCH)"
                Exit Function
            Case 4
                retmonth = "(APRIL/APRIL - JUNE)"
                Exit Function
            Case 5
                retmonth = "(MAY/JULY - SEPTEMBER)"
                Exit Function
            Case 6
                retmonth = "(JUNE/OCTOBER - DECEMBER)"
                Exit Function
            Case 7
                retmonth = "(JULY/JANUARY - MARCH)"
                Exit Function
            Case 8
                retmonth = "(AUGUST)"
                Exit Function
            Case 9
                retmonth = "(SEPTEMBER)"
                Exit Function
            Case 10
                retmonth = "(OCTOBER)"
                Exit Function
            Case 11
                retmonth = "(NOVEMBER)"
                Exit Function
            Case 12
                retmonth = "(DECEMBER)"
                Exit Function
        End Select
    End Function

End Class
