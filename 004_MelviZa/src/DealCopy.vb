''' <summary>
''' Copies dealers chosen from an earlier year's data folder into the current year's folder. Loading
''' lists the year folders and opens the current-year assesses database and the setup database, and
''' picking a year fills the grid from that year's Assesses.mdb. Button1 walks the checked rows:
''' FillAss reloads the current-year list, then a TIN that is not found goes to AddNewDeal, and a
''' TIN that is found lets the user pick UpdtMast, AddNewDeal or nothing. UpdtMast refills each
''' master table by calling Old_Conn and then New_Conn, and these share the id, NewId and PrevYr
''' fields and the Prev/Curr connection, dataset and binding-source fields. Closing the form refills
''' the Assessessel form's dealer list and enables it again.
''' </summary>
Public Class DealCopy

    ''' <summary>
    ''' Loop counter shared by several methods. A method that loops on it must not call another
    ''' method that also loops on it inside that loop; UpdtMast finishes its own loop before it
    ''' calls New_Conn.
    ''' </summary>
    Dim i As Integer

    ''' <summary>
    ''' Points at the selected year's Assesses.mdb. It is reopened on each year change and closed at
    ''' the end of Button1_Click.
    ''' </summary>
    Dim AssCn As New OleDb.OleDbConnection
    ''' <summary>
    ''' Current-year assesses.mdb, opened once in Load. FillAss reads from it, and AddNewDeal
    ''' inserts the assesses and Paiddet rows through it.
    ''' </summary>
    Dim CurrCn As New OleDb.OleDbConnection
    ''' <summary>
    ''' Re-pointed each time at the current-year assesses_master.mdb in the folder named by NewId.
    ''' </summary>
    Dim CurrMastCn As New OleDb.OleDbConnection
    ''' <summary>
    ''' Re-pointed by Old_Conn at the selected year's assesses_master.mdb in the folder named by id.
    ''' </summary>
    Dim PrevMastCn As New OleDb.OleDbConnection
    Dim SetPCn As New OleDb.OleDbConnection

    Dim CurrCmd As New OleDb.OleDbCommand
    Dim CurrMastCmd As New OleDb.OleDbCommand
    Dim PrevMastCmd As New OleDb.OleDbCommand
    Dim SetPCmd As New OleDb.OleDbCommand

    ''' <summary>
    ''' Each adapter, dataset and binding-source group is replaced by new objects before each load,
    ''' so rows from an earlier load never mix with a new one.
    ''' </summary>
    Dim CurrDa As New OleDb.OleDbDataAdapter
    Dim CurrMastDa As New OleDb.OleDbDataAdapter
    Dim PrevMastDa As New OleDb.OleDbDataAdapter
    Dim SetPDa As New OleDb.OleDbDataAdapter

    Dim CurrDs As New DataSet
    Dim CurrMastDs As New DataSet
    Dim PrevMastDs As New DataSet
    Dim SetPDs As New DataSet

    Dim CurrBi As New BindingSource
    Dim CurrMastBi As New BindingSource
    Dim PrevMastBi As New BindingSource
    Dim SetPBi As New BindingSource

    ''' <summary>
    ''' AssYr and PrevYr both hold the selected year. FndRec is the row position of the TIN match,
    ''' and NewId is the id the dealer gets in the current year.
    ''' </summary>
    Dim AssYr, PrevYr, FndRec, CurrRec, NewId As Integer
    ''' <summary>
    ''' Values read from the checked grid row being processed; id is the dealer's id in the selected
    ''' year.
    ''' </summary>
    Dim Tin, id, Bname, Status, Rtype As String
    Dim dbcl As New Database.DataDef
    Dim Fnd As Integer

    Private Sub DealCopy_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' With On Error Resume Next, a failing dispose or close is skipped and the remaining
        ' cleanup still runs.
        On Error Resume Next
        CurrCmd.Dispose()
        CurrDa.Dispose()
        CurrDs.Dispose()
        CurrBi.Dispose()
        CurrCn.Close()

        SetPCmd.Dispose()
        SetPDs.Dispose()
        SetPDa.Dispose()
        SetPBi.Dispose()
        SetPCn.Close()

        ' Refilling here lets dealers added by the copy appear in the other form's list.
        Assessessel.AssessesTableAdapter.Fill(Assessessel.Assessesds.Assesses)
        Assessessel.dispid()
        Assessessel.Enabled = True
    End Sub

    Private Sub DealCopy_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Fills the year list from folder names, then opens the current-year and setup databases
        ' that FillAss and AddNewDeal need.
        On Error Resume Next
        Dim yr As String
        For i = 0 To My.Computer.FileSystem.GetDirectories(StartFrm.StrDataDir & "\Data\").Count - 1
            yr = My.Computer.FileSystem.GetDirectories(StartFrm.StrDataDir & "\Data\").Item(i)
            ' Mid is 1-based and LastIndexOfAny is 0-based, so the +2 starts just after the last
            ' separator ("\" or "/"). For example "...\Data\2008" gives "2008". Only four-character
            ' folder names starting with "20" are offered as years.
            yr = Mid(yr, yr.LastIndexOfAny("\/".ToCharArray()) + 2, 6)
            If (Mid(yr, 1, 2) = "20" And yr.Length = 4) Then ComboBox1.Items.Add(yr)
        Next i
        ' The names are four-digit years, so text sorting is also numeric order and index 0 is the
        ' earliest year.
        ComboBox1.Sorted = True
        ' Setting the index raises ComboBox1_SelectedIndexChanged, which loads the grid. If no
        ' folder qualified, this fails and On Error Resume Next moves on.
        ComboBox1.SelectedIndex = 0
        ' The current year comes from StartFrm.yr, not from the list, so the list may include the
        ' current year itself.
        CurrCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\assesses.mdb"
        CurrCn.Open()

        SetPCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\setup.mdb"
        SetPCn.Open()


        DataGridView1.MultiSelect = False
        Panel1.Visible = False
        Label5.Text = StartFrm.yr
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged
        On Error Resume Next

        ' The combo text is a year string such as "2008", which is converted to Integer here.
        PrevYr = ComboBox1.Text
        AssYr = PrevYr
        ' The message only warns. The reconnect below still runs, and its errors are skipped.
        If Not My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\Data\" & AssYr & "\Assesses.mdb") Then
            MsgBox("Dealer List is Not Available in Selected Year !")
        End If
        AssCn.Close()
        AssCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & AssYr & "\Assesses.mdb"
        AssCn.Open()

        AssessesTableAdapter.Connection = AssCn
        AssessesTableAdapter.Fill(Assessesds.Assesses)
        ' Column 8 is bound to LUMPSUM, and column 7 shows text derived from it: 0 gives REGULAR
        ' and 1500 gives LUMPSUM. Button1_Click later reads column 7 as the return type.
        DataGridView1.Columns(8).DataPropertyName = "LUMPSUM"
        For i = 0 To DataGridView1.Rows.Count - 1
            If DataGridView1.Item(8, i).Value = "0" Then
                DataGridView1.Item(7, i).Value = "REGULAR"
            Else
                DataGridView1.Item(7, i).Value = "LUMPSUM"
            End If
        Next i

    End Sub

    ''' <summary>
    ''' Reloads every current-year dealer and the setpath table. Button1_Click calls it once per
    ''' checked dealer, so the TIN lookup and AddNewDeal's next-id step see dealers added earlier in
    ''' the same run.
    ''' </summary>
    Sub FillAss()

        CurrBi = New BindingSource
        CurrCmd = New OleDb.OleDbCommand
        CurrDa = New OleDb.OleDbDataAdapter
        CurrDs = New DataSet

        CurrCmd.Connection = CurrCn
        ' val(id) sorts the ids numerically, so "9" comes before "10". AddNewDeal relies on this
        ' when it takes the last row as the highest id.
        CurrCmd.CommandText = "select * from Assesses order by val(id)"

        CurrCmd.ExecuteNonQuery()
        CurrDa.SelectCommand = CurrCmd
        CurrDa.Fill(CurrDs, "Assesses")
        CurrBi.DataSource = CurrDs
        CurrBi.DataMember = "Assesses"

        SetPBi = New BindingSource
        SetPCmd = New OleDb.OleDbCommand
        SetPDa = New OleDb.OleDbDataAdapter
        SetPDs = New DataSet

        SetPCmd.Connection = SetPCn
        ' setpath supplies the due dates that AddNewDeal copies into Paiddet.
        SetPCmd.CommandText = "select * from setpath"

        SetPCmd.ExecuteNonQuery()
        SetPDa.SelectCommand = SetPCmd
        SetPDa.Fill(SetPDs, "setpath")
        SetPBi.DataSource = SetPDs
        SetPBi.DataMember = "setpath"

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        On Error Resume Next
        ' DataGridView2 is the result list, with one row per checked dealer handled; k is its next
        ' row index.
        DataGridView2.Rows.Clear()

        ' The maximum counts every grid row, but only UpdtMast and AddNewDeal advance the value,
        ' so the bar is forced to full at the end.
        ProgressBar1.Maximum = DataGridView1.Rows.Count
        Dim k As Integer = 0
        Dim j, Result As Integer
        For j = 0 To DataGridView1.Rows.Count - 1

            ' Column 0 is the selection check box.
            If DataGridView1.Item(0, j).Value = True Then

                Panel1.Visible = True
                Panel1.BringToFront()

                ' Grid columns used here: 1 is the id, 3 the name, 4 the TIN, 6 the status and 7
                ' the REGULAR or LUMPSUM text.
                Bname = DataGridView1.Item(3, j).Value.ToString
                Status = DataGridView1.Item(6, j).Value.ToString
                Tin = DataGridView1.Item(4, j).Value.ToString
                Rtype = DataGridView1.Item(7, j).Value.ToString
                id = DataGridView1.Item(1, j).Value

                DataGridView2.Rows.Add()
                DataGridView2.Item(0, k).Value = Bname
                DataGridView2.Item(1, k).Value = Tin

                FillAss()

                ' Find returns the position of the first row with that TIN, or -1 if there is
                ' none.
                FndRec = CurrBi.Find("tinno", Tin)


                ' An unknown TIN is always added as a new dealer without asking.
                If FndRec = -1 Then
                    AddNewDeal()
                    DataGridView2.Item(2, k).Value = "NEW DEALER"
                Else
                    ' A matched dealer keeps its current-year id, which UpdtMast uses as the
                    ' target folder.
                    NewId = CurrDs.Tables(0).Rows(FndRec).Item("id")
                    ' Label5 holds the current year. Across years, Yes updates the master, No adds
                    ' a new dealer and Cancel does nothing; within the same year, only adding or
                    ' nothing is offered.
                    If ComboBox1.Text <> Label5.Text Then
                        Result = MsgBox("Dealer Name : " & Bname & vbCrLf & "T I N              : " & Tin & vbCrLf & "Return Type : " & Rtype & vbCrLf & vbCrLf & "Selected Dealer of Year : " & PrevYr & vbCrLf & "is already Available in Current Year : " & StartFrm.yr & " !" & vbCrLf & vbCrLf & "Would you like to Update Master Data" & vbCrLf & "or Add New Dealer ?" & vbCrLf & vbCrLf & "'Yes' For       ---> 'Update Master'" & vbCrLf & "'No'  For       ---> 'Add New Dealer'" & vbCrLf & "'Cancel' For  ---> 'Do Nothing'", MsgBoxStyle.YesNoCancel)
                    Else
                        Result = MsgBox("Dealer Name : " & Bname & vbCrLf & "T I N              : " & Tin & vbCrLf & "Return Type : " & Rtype & vbCrLf & vbCrLf & "Selected Dealer of Year : " & PrevYr & vbCrLf & "is already Available in Current Year : " & StartFrm.yr & " !" & vbCrLf & vbCrLf & "Would you like to Add New Dealer" & vbCrLf & vbCrLf & vbCrLf & "'Yes' For       ---> 'Add New Dealer'" & vbCrLf & "'No'  For       ---> 'Do Nothing'", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2)
                        ' Maps the two-button answer onto the three-way codes so one branch
                        ' handles both dialogs: Yes becomes No (add) and No becomes Cancel
                        ' (nothing).
                        Result = IIf(Result = MsgBoxResult.Yes, MsgBoxResult.No, MsgBoxResult.Cancel)
                    End If

                    If Result = MsgBoxResult.Yes Then
                        UpdtMast()
                        DataGridView2.Item(2, k).Value = "UPDATE DEALER"
                    ElseIf Result = MsgBoxResult.No Then
                        AddNewDeal()
                        DataGridView2.Item(2, k).Value = "NEW DEALER"
                    ElseIf Result = MsgBoxResult.Cancel Then
                        DataGridView2.Item(2, k).Value = "NOTHING"
                        If MsgBox("Would you like to Stop Copying Process ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                            ' Exit For skips the increment below, so it is done here to count the
                            ' result row already added.
                            k = k + 1
                            Exit For
                        End If
                    End If
                    DataGridView2.Refresh()
                End If
                k = k + 1
            End If
        Next j

        ' k is still 0 only when no row was checked.
        If k = 0 Then
            Panel1.Visible = False
            Panel1.SendToBack()
            MsgBox("Please Select Dealer from List !")
        Else
            MsgBox("DEALER COPY PROCESS COMPLETED SUCCESSFULLY")
        End If
        ProgressBar1.Value = ProgressBar1.Maximum
        ' Releases the master-file objects and the selected-year connection. The next year change
        ' reopens AssCn.
        CurrMastCmd.Dispose()
        CurrMastDa.Dispose()
        CurrMastDs.Dispose()
        CurrMastBi.Dispose()
        CurrMastCn.Close()
        PrevMastCmd.Dispose()
        PrevMastDa.Dispose()
        PrevMastDs.Dispose()
        PrevMastBi.Dispose()
        PrevMastCn.Close()
        AssCn.Close()
    End Sub

    ''' <summary>
    ''' Overwrites the current-year master of dealer NewId with the selected-year master of dealer
    ''' id. All rows of the listed tables are deleted first; then, for each table, Old_Conn loads
    ''' the source rows and New_Conn inserts them, so each Old_Conn must come directly before the
    ''' New_Conn for the same table.
    ''' </summary>
    Sub UpdtMast()
        On Error Resume Next

        CurrMastCn.Close()
        CurrMastCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & NewId & "\assesses_master.mdb"
        CurrMastCn.Open()
        Dim TabList() As String = {"Assesses_Master", "Commodities", "BankAccts", "Branches", "Customer", "Supplier", "Partners"}

        CurrMastCmd.Connection = CurrMastCn
        For i = 0 To TabList.Length - 1
            ' Jet SQL accepts the * in "delete * from".
            CurrMastCmd.CommandText = "delete * from " & TabList(i)
            CurrMastCmd.ExecuteNonQuery()
        Next i
        ' Closed here because New_Conn reopens it for each table.
        CurrMastCn.Close()

        Old_Conn("Assesses_Master")
        New_Conn("Assesses_Master")
        Old_Conn("Commodities")
        New_Conn("Commodities")
        Old_Conn("BankAccts")
        New_Conn("BankAccts")
        Old_Conn("Branches")
        New_Conn("Branches")
        Old_Conn("Customer")
        New_Conn("Customer")
        Old_Conn("Supplier")
        New_Conn("Supplier")
        Old_Conn("Partners")
        New_Conn("Partners")
        ' The progress bar advances once per dealer, not once per table.
        ProgressBar1.Value += 1
    End Sub

    ''' <summary>
    ''' Loads all rows of TabName from the selected-year master of dealer id into a new PrevMastDs,
    ''' exposed through PrevMastBi for New_Conn. The new objects keep rows from the previously
    ''' loaded table out.
    ''' </summary>
    Sub Old_Conn(ByVal TabName As String)
        On Error Resume Next

        PrevMastBi = New BindingSource
        PrevMastCmd = New OleDb.OleDbCommand
        PrevMastDa = New OleDb.OleDbDataAdapter
        PrevMastDs = New DataSet

        PrevMastCn.Close()
        PrevMastCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & PrevYr & "\" & id & "\assesses_master.mdb"
        PrevMastCn.Open()

        PrevMastCmd.Connection = PrevMastCn
        PrevMastCmd.CommandText = "Select *from " & TabName
        PrevMastCmd.ExecuteNonQuery()

        PrevMastDa.SelectCommand = PrevMastCmd
        PrevMastDa.Fill(PrevMastDs, TabName)
        PrevMastBi.DataSource = PrevMastDs
        PrevMastBi.DataMember = TabName
    End Sub

    ''' <summary>
    ''' Builds a positional insert. It clears old parameters, adds one "?" parameter per value in
    ''' order, and appends the placeholders: a head of "Insert Into X values" with three values
    ''' gives "Insert Into X values(?,?,?)". OLE DB matches the parameters by position only, so the
    ''' values must follow the table's column order, or the named column list when the head has one.
    ''' </summary>
    Private Sub SetInsert(ByVal Cmd As OleDb.OleDbCommand, ByVal SqlHead As String, ByVal ParamArray Values() As Object)
        Cmd.Parameters.Clear()
        For Each Value As Object In Values
            Cmd.Parameters.AddWithValue("?", Value)
        Next
        Cmd.CommandText = SqlHead & "(" & String.Join(",", Enumerable.Repeat("?", Values.Length)) & ")"
    End Sub

    ''' <summary>
    ''' Inserts each row that Old_Conn loaded into the same-named table of the current-year master
    ''' of NewId. The dealer column is replaced by NewId so the copied rows belong to that id. Heads
    ''' without a column list depend on the exact column order of each table.
    ''' </summary>
    Sub New_Conn(ByVal TabName As String)

        On Error Resume Next

        ChkDataField(NewId)
        CurrMastBi = New BindingSource
        CurrMastCmd = New OleDb.OleDbCommand
        CurrMastDa = New OleDb.OleDbDataAdapter
        CurrMastDs = New DataSet
        CurrMastCn.Close()
        CurrMastCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & NewId & "\assesses_master.mdb"
        CurrMastCn.Open()

        CurrMastCmd.Connection = CurrMastCn

        Dim currRow As DataRow
        Dim PrevVal As Double
        ' PrevMastBi has one entry per row in PrevMastDs.Tables(0), so the index walks the source
        ' rows in order.
        For i = 0 To PrevMastBi.Count - 1

            currRow = PrevMastDs.Tables(0).Rows(i)
            Select Case TabName

                Case "Assesses_Master"

                    SetInsert(CurrMastCmd, "Insert Into Assesses_Master values", CStr(NewId), currRow("rbfno"), currRow("building"), currRow("rsl"), currRow("alw"), currRow("postoffice"), currRow("taluka"), currRow("city"), currRow("District"), currRow("pincode"), currRow("tpno"), currRow("faxno"), currRow("emailid"), currRow("website"), currRow("bname"), currRow("panno"), currRow("iecode"), currRow("ceregno"), currRow("eessvsno"), currRow("enroll"), currRow("regno"), currRow("status"), currRow("detailprop"), currRow("tinno"), currRow("fileno"), currRow("type"), currRow("cstno"), currRow("cstdate"), currRow("exemption"), currRow("deferment"), currRow("shd3"), currRow("juris"), currRow("addressj"), currRow("state"), currRow("tpno2"), currRow("mobile"), currRow("tindate"), currRow("lumpsum"))

                Case "Commodities"

                    ' Reading perc into a Double first means the parameter is passed as a number.
                    PrevVal = currRow("perc")
                    SetInsert(CurrMastCmd, "Insert Into Commodities values", currRow("comid"), currRow("comprn"), CStr(NewId), currRow("hsncode"), PrevVal, currRow("id"), currRow("spoptn"))

                Case "BankAccts"

                    SetInsert(CurrMastCmd, "Insert Into BankAccts values", CStr(NewId), currRow("bsrcode"), currRow("micr"), currRow("acctid"), currRow("accttype"), currRow("bankid"), currRow("bankname"), currRow("branch"), currRow("optn"))

                Case "Branches"

                    SetInsert(CurrMastCmd, "Insert Into Branches values", currRow("branchid"), CStr(NewId), currRow("add"), currRow("tpno"), currRow("emailid"), currRow("website"), currRow("date"), currRow("stateact"), currRow("cstact"), currRow("pincode"), currRow("branchname"), currRow("godyn"))

                Case "Customer"

                    SetInsert(CurrMastCmd, "Insert Into Customer values", CStr(NewId), currRow("custid"), currRow("name"), currRow("rcno"), currRow("add"), currRow("phone"), currRow("mobile"), currRow("fax"))

                Case "Supplier"

                    SetInsert(CurrMastCmd, "Insert Into Supplier values", CStr(NewId), currRow("Suplid"), currRow("name"), currRow("rcno"), currRow("add"), currRow("phone"), currRow("mobile"), currRow("fax"))

                Case "Partners"

                    SetInsert(CurrMastCmd, "Insert Into Partners values", currRow("partnerid"), CStr(NewId), currRow("pname"), currRow("pfname"), currRow("dob"), currRow("desig"), currRow("doj"), currRow("status"), currRow("othersin"), currRow("othersout"), currRow("panno"), currRow("cadd"), currRow("tpno"), currRow("emailid"), currRow("padd"), currRow("tpno1"), currRow("auth"), currRow("bywhom"), currRow("deswhom"), currRow("tinno"))

            End Select
            ' One insert per source row. Because of On Error Resume Next, a failing row is skipped
            ' and the loop continues.
            CurrMastCmd.ExecuteNonQuery()
        Next i

    End Sub


    ''' <summary>
    ''' Creates the dealer in the current year. It picks NewId, copies the master file, inserts the
    ''' assesses and Paiddet rows, then drops the listed transaction tables from the copy. The old
    ''' id is kept if it is free; otherwise the highest id plus 1 is used, and 1 if the year is
    ''' empty. For example, id 7 with current ids 1 to 12 gives 13, and id 7 with 7 absent stays 7.
    ''' </summary>
    Sub AddNewDeal()
        Dim currRow As DataRow = Nothing
        On Error Resume Next

        NewId = id
        If CurrBi.Count > 0 Then
            Fnd = CurrBi.Find("id", NewId)
            If Fnd = -1 Then
            Else
                CurrBi.MoveLast()
                ' MoveLast works because FillAss ordered the rows by numeric id.
                NewId = CurrDs.Tables(0).Rows(CurrBi.Position).Item("id") + 1
            End If
        Else
            NewId = 1
        End If

        If Not My.Computer.FileSystem.DirectoryExists(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & NewId) Then
            MkDir(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & NewId)
        End If
        ' The source is the selected year's folder for the old id, and the target is the new id's
        ' folder.
        If Not My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & NewId & "\Assesses_Master.Mdb") Then
            My.Computer.FileSystem.CopyFile(StartFrm.StrDataDir & "\Data\" & ComboBox1.Text & "\" & id & "\Assesses_Master.Mdb", StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & NewId & "\Assesses_Master.Mdb")
        Else
            If MsgBox("Would you like to Replace ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                My.Computer.FileSystem.CopyFile(StartFrm.StrDataDir & "\Data\" & ComboBox1.Text & "\" & id & "\Assesses_Master.Mdb", StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & NewId & "\Assesses_Master.Mdb", True)
            Else
                ' Declining the replace ends the method before any row is inserted or the progress
                ' bar moves.
                Exit Sub
            End If
        End If
        ' The source dealer row comes from the selected-year dataset that
        ' ComboBox1_SelectedIndexChanged filled.
        Fnd = AssessesBindingSource.Find("ID", id)
        currRow = Assessesds.Tables(0).Rows(Fnd)

        CurrCmd = New OleDb.OleDbCommand
        CurrCmd.Connection = CurrCn
        ' The 23 values go into the first 23 columns of assesses by name (the table has more columns
        ' since GRPNM, AdtApl and eFileApl joined it); the last one is today's date as text.
        SetInsert(CurrCmd, "insert into assesses ([Aname],[Tinno],[Fileno],[oname],[id],[status],[type],[tindate],[cstno],[cstdate],[area],[mobile],[panno],[enroll],[regno],[lumpsum],[juris],[tpno],[tpno2],[city],[emailid],[website],[LastWorkingDate]) values", currRow.Item("aname"), currRow.Item("tinno"), currRow.Item("fileno"), currRow.Item("oname"), CStr(NewId), currRow.Item("status"), currRow.Item("type"), currRow.Item("tindate"), currRow.Item("cstno"), currRow.Item("cstdate"), currRow.Item("area"), currRow.Item("mobile"), currRow.Item("panno"), currRow.Item("enroll"), currRow.Item("regno"), currRow.Item("lumpsum"), currRow.Item("juris"), currRow.Item("tpno"), currRow.Item("tpno2"), currRow.Item("city"), currRow.Item("emailid"), currRow.Item("website"), CStr(Today.Date))
        CurrCmd.ExecuteNonQuery()

        CurrCmd = New OleDb.OleDbCommand
        CurrCmd.Connection = CurrCn

        Dim SQLRow As DataRow
        ' The due dates come from the setpath row of the year (column Email holds the year).
        SQLRow = SetPDs.Tables(0).Rows(SetPBi.Find("Email", CStr(StartFrm.yr)))
        ' A Monthly dealer gets twelve monthly due dates in duedate1 to 12. Any other type gets
        ' quarterly dates: AprJun into duedate4, JulSep into 5, OctDec into 6 and JanMar into 7.
        ' lumpsum stores Regular for 0 and Lumpsum otherwise, while IsLumpsum stores the raw value
        ' as text.
        If UCase(currRow("type")) = "MONTHLY" Then
            SetInsert(CurrCmd, "Insert into Paiddet (Id,Dealer,Type,Tinno,IsLumpsum,duedate1,duedate2,duedate3,duedate4,duedate5,duedate6,duedate7,duedate8,duedate9,duedate10,duedate11,duedate12,lumpsum) values ", CStr(NewId), currRow("aname"), currRow("type"), currRow("tinno"), currRow("lumpsum").ToString, SQLRow("JanDate"), SQLRow("FebDate"), SQLRow("MarDate"), SQLRow("AprDate"), SQLRow("MayDate"), SQLRow("Jundate"), SQLRow("JulDate"), SQLRow("AugDate"), SQLRow("SepDate"), SQLRow("OctDate"), SQLRow("NovDate"), SQLRow("DecDate"), IIf(currRow("lumpsum") = 0, "Regular", "Lumpsum"))
            CurrCmd.ExecuteNonQuery()
        Else
            SetInsert(CurrCmd, "Insert into Paiddet (Id,Dealer,Type,Tinno,IsLumpsum,duedate4,duedate5,duedate6,duedate7,lumpsum) values ", CStr(NewId), currRow("aname"), currRow("type"), currRow("tinno"), currRow("lumpsum").ToString, SQLRow("AprJundate"), SQLRow("JulSepdate"), SQLRow("OctDecdate"), SQLRow("JanMardate"), IIf(currRow("lumpsum") = 0, "Regular", "Lumpsum"))
            CurrCmd.ExecuteNonQuery()
        End If

        CurrMastBi = New BindingSource
        CurrMastCmd = New OleDb.OleDbCommand
        CurrMastDa = New OleDb.OleDbDataAdapter
        CurrMastDs = New DataSet

        CurrMastCn.Close()
        CurrMastCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & NewId & "\assesses_master.mdb"
        CurrMastCn.Open()

        CurrMastCmd.Connection = CurrMastCn

        Dim t As Integer
        ' Tables whose rows are removed and then dropped from the copied master.
        Dim tablist() As String = {"amt204", "anx", "anx3", "audit", "challan", "ContStover", "CSTAppl", "detsp", "Employer", "F202_1", "F203", "F204", "general1", "Godown", "part1", "part2", "part3", "part4", "part5", "part6", "perc201", "perc202", "percprint", "permite", "production_capacity", "production_master", "purch213", "purchase", "purchase_comm", "ret212", "ret3B", "sale213", "sales", "sales_comm", "stock1", "sturnover", "auditannx", "auditcmlt", "auditcomm", "auditgoods"}

        For t = 0 To tablist.Length - 1
            ' A new command per table. If a table is absent, its delete and drop fail, and On
            ' Error Resume Next goes on to the next name.
            CurrMastCmd.Dispose()
            CurrMastCmd = New OleDb.OleDbCommand
            CurrMastCmd.Connection = CurrMastCn

            CurrMastCmd.CommandText = "delete from " & tablist(t)
            CurrMastCmd.ExecuteNonQuery()
            CurrMastCmd.CommandText = "Drop table " & tablist(t)
            CurrMastCmd.ExecuteNonQuery()
            CurrMastCmd.Dispose()

        Next t

        ' dbcl is pointed at the new dealer folder before UpdateTable runs.
        dbcl.StrDataDir = StartFrm.StrDataDir
        dbcl.yr = StartFrm.yr
        dbcl.StrPath = StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & NewId
        dbcl.Lent = 0
        dbcl.UpdateTable("DEALDATA")

        ChkDataField(NewId)
        ProgressBar1.Value += 1
    End Sub

    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter
        ' Points ComboBox2's DisplayMember at the entered cell's data column, which is the column
        ' FindString searches in TextBox1_TextChanged. Label2 keeps the previous header, so the
        ' typed search text is cleared only when the column changes.
        ComboBox2.DisplayMember = DataGridView1.Columns(DataGridView1.CurrentCell.ColumnIndex).DataPropertyName
        If Label2.Text = DataGridView1.Columns(DataGridView1.CurrentCell.ColumnIndex).HeaderText Then
        Else
            TextBox1.Text = ""
        End If
        Label2.Text = DataGridView1.Columns(DataGridView1.CurrentCell.ColumnIndex).HeaderText
    End Sub

    Private Sub DataGridView1_DoubleClick(ByVal sender As Object, ByVal e As System.EventArgs) Handles DataGridView1.DoubleClick

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        Me.Close()
    End Sub

    Private Sub DealCopy_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
        ' Runs on every repaint, so the form stays aligned under Assessessel's Panel12 at the left
        ' edge.
        Me.Top = Assessessel.Panel12.Top
        Me.Left = 0
    End Sub

    ''' <summary>
    ''' Incremental search. FindString returns the index of the first item starting with the text,
    ''' or -1. The same index moves the binding position, and the matching row is selected only when
    ''' there is a match.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        On Error Resume Next
        Dim res As Integer
        If TextBox1.Text = "" Then
            Exit Sub
        End If
        res = ComboBox2.FindString(TextBox1.Text)
        AssessesBindingSource.Position = res
        If res <> -1 Then
            DataGridView1.Rows(res).Selected = True
        End If
    End Sub

    Private Sub DataGridView1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DataGridView1.KeyDown
        ' F5 runs the copy, and Escape moves focus to the year list.
        Select Case e.KeyCode
            Case System.Windows.Forms.Keys.F5
                Button1_Click(sender, e)
            Case System.Windows.Forms.Keys.Escape
                ComboBox1.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Typing in any column except the check box builds the search text; Enter is ignored.
    ''' Backspace drops the last character, so "AB" becomes "A", and deleting the only character
    ''' also moves to the first row.
    ''' </summary>
    Private Sub DataGridView1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles DataGridView1.KeyPress
        On Error Resume Next
        If Asc(e.KeyChar) = Keys.Escape Then Exit Sub
        If DataGridView1.CurrentCell.ColumnIndex <> 0 Then
            If Asc(e.KeyChar) <> Keys.Back Then
                If Asc(e.KeyChar) <> Keys.Return Then TextBox1.Text &= e.KeyChar
            Else
                If TextBox1.Text.Length = 1 Then
                    AssessesBindingSource.Position = 0
                End If
                TextBox1.Text = Mid(TextBox1.Text, 1, TextBox1.Text.Length - 1)
            End If
        End If
    End Sub

    Private Sub CheckBox1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' Checks or clears the selection box on every grid row to match CheckBox1.
        For i = 0 To DataGridView1.Rows.Count - 1
            If CheckBox1.Checked = True Then
                DataGridView1.Item(0, i).Value = True
            Else
                DataGridView1.Item(0, i).Value = False
            End If
        Next i
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Hides the result panel that Button1_Click showed.
        Panel1.Visible = False
    End Sub

    ''' <summary>
    ''' Replaces the bound grid with unbound rows holding the ids of selected-year dealers whose TIN
    ''' is not in the current year; k counts the rows added.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Dim k, res As Integer
        ' The data source is removed first because Rows.Add only works on an unbound grid.
        DataGridView1.DataSource = Nothing
        DataGridView1.Rows.Clear()
        DataGridView1.AllowUserToAddRows = True
        FillAss()
        For i = 0 To AssessesBindingSource.Count - 1
            res = CurrBi.Find("tinno", Assessesds.Tables(0).Rows(i).Item("tinno"))
            If res = -1 Then
                DataGridView1.Rows.Add()
                DataGridView1.Item(1, k).Value = Assessesds.Tables(0).Rows(i).Item("id")
                k = k + 1
            End If
        Next i

    End Sub
End Class
