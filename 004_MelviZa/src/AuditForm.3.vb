' Sets up a form for entering audit particulars. On load it points OleDb connections and table
' adapters at an Access database whose path is built from StartFrm and Assessessel values, and
' changes column types in the audit and auditcomm tables when they are not yet numeric. It then
' fills the audit data and reads the MastAudit setup rows from the shared Setup.mdb into Ds.
' CrtAudit brings the audit table in line with those setup rows: it updates ids found in both,
' inserts ids the setup has but the audit table lacks, and deletes ids the setup no longer has.
' AUDITFLG, read during load, chooses the reference column, label suffix and menu strip the form
' shows, and rewrites three setup descriptions. On each grid cell entry, the row's flags, its
' TxtNum code and the form-level RecFlg decide the amount headers, the column order and which
' editing boxes appear.
Imports System.Data.OleDb
Partial Public Class AuditForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Runs once when the form opens. It leaves Ds holding the setup rows and RecCheck possibly
    ''' set, and CrtAudit and the cell-entry handler both read these.
    ''' </summary>
    Private Sub AuditForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' With On Error Resume Next, a failing step is passed over and the remaining steps of the
        ' load still run. An example is an ALTER statement on a table that is open elsewhere.
        On Error Resume Next
        Call Form_Skin(Me)
        ' Places the form just below the top of Assesses.MenuStrip1, against the left edge of the
        ' screen.
        Me.Top = Assesses.MenuStrip1.Top
        Me.Left = 0

        ' The date picker and the third grid column both show dates as day/month/year. A date
        ' entered as 5 March therefore reads 05/03/.
        DateTimePicker1.Format = DateTimePickerFormat.Custom
        DateTimePicker1.CustomFormat = "dd/MM/yyyy"

        DataGridView2.Columns(2).DefaultCellStyle.Format = "dd/MM/yyyy"
        String.Format("dd/MM/yyyy")
        DateTimePicker1.Value = "01/01/1900"

        '#################################################################################

        cn1.Close()
        ' The connection, AuditTableAdapter and AuditCommTableAdapter are all built from the same
        ' path. Raw commands and adapter queries therefore work on one file,
        ' StrDataDir\Data\<yr>\<id>\Assesses_master.mdb.
        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
        cn1.Open()
        cmd1 = New OleDbCommand
        cmd1.Connection = cn1

        AuditTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
        AuditCommTableAdapter.Connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"

        '-------------------------------------------------------------
        ' Audit master table
        '-------------------------------------------------------------

        cmd1.CommandText = "SELECT * FROM audit"
        cmd1.ExecuteNonQuery()

        ' The audit rows are loaded here only so that their column types can be inspected. The
        ' adapter, dataset and binding source are disposed right after the check.
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "audit")

        bi1.DataSource = ds1
        bi1.DataMember = "audit"

        ' If Id is not yet Int32, the column changes run. Jet's Long type maps to System.Int32, so
        ' once Id has been converted this test fails on later loads and the ALTER statements do
        ' not run again.
        If UCase(ds1.Tables(0).Columns("Id").DataType.ToString()) <> UCase("System.Int32") Then
            cmd1.CommandText = "ALTER TABLE audit ALTER COLUMN Id Long"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "ALTER TABLE audit ALTER COLUMN SrNo Long"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "ALTER TABLE audit ALTER COLUMN Amt1 double"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "ALTER TABLE audit ALTER COLUMN Amt2 double"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "ALTER TABLE audit ALTER COLUMN Amt3 double"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "ALTER TABLE audit ALTER COLUMN Amt4 double"
            cmd1.ExecuteNonQuery()
        End If

        ' Runs on every load: it blanks the three reference text fields of the audit row whose id
        ' is 231.
        cmd1.CommandText = "Update Audit Set [RefNo] = '',[RefA] = '',[RefB] = '' where id = 231"
        cmd1.ExecuteNonQuery()

        bi1.Dispose()
        ds1.Dispose()
        da1.Dispose()

        '-------------------------------------------------------------
        ' Audit Comments table
        '-------------------------------------------------------------

        cmd1.CommandText = "SELECT * FROM auditcomm"
        cmd1.ExecuteNonQuery()

        ' Repeats the same read-inspect-dispose pattern for auditcomm, this time keyed on whether
        ' Amt1 already reads back as Double.
        da2.SelectCommand = cmd1
        da2.Fill(ds2, "auditcomm")

        bi2.DataSource = ds2
        bi2.DataMember = "auditcomm"

        If UCase(ds2.Tables(0).Columns("Amt1").DataType.ToString()) <> UCase("System.Double") Then
            cmd1.CommandText = "ALTER TABLE auditcomm ALTER COLUMN Amt1 double"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "ALTER TABLE auditcomm ALTER COLUMN Amt2 double"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "ALTER TABLE auditcomm ALTER COLUMN Amt3 double"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "ALTER TABLE auditcomm ALTER COLUMN TxRt double"
            cmd1.ExecuteNonQuery()
            cmd1.CommandText = "ALTER TABLE auditcomm ALTER COLUMN Tx double"
            cmd1.ExecuteNonQuery()
        End If

        bi2.Dispose()
        ds2.Dispose()
        da2.Dispose()
        '---------------------------

        AuditTableAdapter.FillByAll(AuditDs.Audit)

        '#################################################################################

        ' Read audit setup database
        '-----------------------------------
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\Setup.mdb"
        ' Setup.mdb sits directly under StrDataDir\Data and not in the per-assessee folder. The
        ' MastAudit setup rows, and the description updates below, are therefore shared by every
        ' database opened this way.
        cn.Open()
        Cmd.Connection = cn
        ' Ordering by id fixes the sequence in which CrtAudit walks the setup rows and advances
        ' its progress bar.
        Cmd.CommandText = "Select * from MastAudit order by [id]"
        Cmd.ExecuteNonQuery()
        Da.SelectCommand = Cmd
        Da.Fill(Ds, "MastAudit")
        Bi.DataSource = Ds
        Bi.DataMember = "MastAudit"
        ' Compares only row counts. For example, 250 setup rows against 248 audit rows sets
        ' RecCheck. Two sets of the same size with different ids leave it unchanged.
        If Bi.Count <> AuditBindingSource.Count Then RecCheck = True
        '#################################################################################
        TextBox1.ReadOnly = True
        RwFlg = 0
        Button7.Enabled = False
        ' All three menu strips start hidden. Each AUDITFLG branch below shows one strip and
        ' removes the other two from the form, and any other AUDITFLG value leaves all three
        ' hidden.
        AMenuStrip.Visible = False
        BMenuStrip.Visible = False
        CMenuStrip111.Visible = False

        ' With flag 1, grid column 0 ends up bound to RefA, and the MastAudit rows 130, 244 and
        ' 246 get the descriptions shown. These updates are written into Setup.mdb, so the text
        ' stays until a later load with another flag rewrites it.
        If AUDITFLG = 1 Then
            DataGridView1.Columns(0).DataPropertyName() = "None"      'keep first column blank

            DataGridView1.Columns(0).DataPropertyName() = "RefA"      'populate 2nd column as column 1

            Label1.Text = Label1.Text & " - PARTICULARS A"            'Top label name
            AMenuStrip.Visible = True         'Audit Menu Strip
            Me.Controls.Remove(CMenuStrip111)
            Me.Controls.Remove(BMenuStrip)
            'MastAudit 
            Cmd.CommandText = "update MastAudit set [Desc]='Total [(a)+(b)]' where [id] =130"
            Cmd.ExecuteNonQuery()

            Cmd.CommandText = "update MastAudit set [Desc]='Total [1.1 to 1.5]' where [id] =244"
            Cmd.ExecuteNonQuery()
            '-------------------------------------------------------------------------------------------------------------

            Cmd.CommandText = "update MastAudit set [Desc]='Total [1.6 - 1.7]' where [id] =246"
            Cmd.ExecuteNonQuery()
        Else
            ' Flag 2 mirrors flag 1 but binds RefB, and it writes different ranges into
            ' descriptions 244 and 246.
            If AUDITFLG = 2 Then
                DataGridView1.Columns(0).DataPropertyName() = "None"      'keep first column blank

                DataGridView1.Columns(0).DataPropertyName() = "RefB"      'populate 2nd column as column 1

                Label1.Text = Label1.Text & " - PARTICULARS B"            'Top label name
                BMenuStrip.Visible = True
                Me.Controls.Remove(CMenuStrip111)
                Me.Controls.Remove(AMenuStrip)
                'MastAudit
                Cmd.CommandText = "update MastAudit set [Desc]='Total [(a)+(b)]' where [id] =130"
                Cmd.ExecuteNonQuery()
                Cmd.CommandText = "update MastAudit set [Desc]='Total [1.1 to 1.6]' where [id] =244"
                Cmd.ExecuteNonQuery()
                '-------------------------------------------------------------------------------------------------------------

                Cmd.CommandText = "update MastAudit set [Desc]='Total [1.7 - 1.8]' where [id] =246"
                Cmd.ExecuteNonQuery()
            Else
                ' Flag 3 leaves grid column 0 with the binding it already has. It shows only the
                ' third strip and writes the three-part total wording.
                If AUDITFLG = 3 Then
                    CMenuStrip111.Visible = True
                    Me.Controls.Remove(AMenuStrip)
                    Me.Controls.Remove(BMenuStrip)
                    Label1.Text = Label1.Text & " - PARTICULARS C"
                    'MastAudit
                    Cmd.CommandText = "update MastAudit set [Desc]='Total [(a)+(b)+(c)]' where [id] =130"
                    Cmd.ExecuteNonQuery()
                    Cmd.CommandText = "update MastAudit set [Desc]='Total [1.1 to 1.7]' where [id] =244"
                    Cmd.ExecuteNonQuery()
                    Cmd.CommandText = "update MastAudit set [Desc]='Total [1.8 - 1.9]' where [id] =246"
                    Cmd.ExecuteNonQuery()
                End If
            End If
        End If

        Label1.SendToBack() 'Move to back so label dsnt cover textbox 1 of Audit form

        Button19.Visible = True
        Button19.Enabled = True

        Button25.Enabled = True

        ' Saves the normal row height and font size so enlarged rows can be drawn from them. For
        ' example, a template height of 22 gives HtBig 33. FntFlg 0 means rows are not enlarged on
        ' entry.
        HtNor = DataGridView1.RowTemplate.Height
        HtBig = DataGridView1.RowTemplate.Height * 1.5
        FtSiz = DataGridView1.DefaultCellStyle.Font.Size
        FntFlg = 0
        Label8.BringToFront()
        Label9.Text = ""


    End Sub
    ''' <summary>
    ''' Syncs the audit table to the MastAudit rows held in Ds. It expects the load to have filled
    ''' both Ds and AuditDs, and it writes through AuditTableAdapter query methods.
    ''' </summary>
    Sub CrtAudit()
        'condition of no data in masteraudit table will fill the default data twelve condition checked and add before showform
        Dim k As Integer
        ' The maximum equals the number of setup rows, and the first loop adds one per row, so the
        ' bar is full when that loop ends.
        ProgressBar1.Maximum = Bi.Count
        ProgressBar1.Value = 0

        For i = 0 To Bi.Count - 1                    'to check on date and not on flg (coz of new flg excuted in existing file, loop on flg vl skip them)
            '----------------------------------------------------------------
            k = 0
            Dim OldPos As Integer = 0
            Dim Id1, Enb As String, Con As String, Bon As String, Flg As String
            Dim SrNo As String
            Dim Dt As Date
            Dim Txt, Num, HdFlg1, HdFlg2, RefA1, RefB1, Flg1, Flg2 As String
            Dim RecTyp As String
            '-----------------------------------------------------------------
            k = Ds.Tables(0).Rows(i).Item("Id")
            OldPos = Ds.Tables(0).Rows(i).Item("SrNo")
            Id1 = Ds.Tables(0).Rows(i).Item("refno").ToString
            Bon = Ds.Tables(0).Rows(i).Item("con").ToString
            Con = Ds.Tables(0).Rows(i).Item("bon").ToString
            Flg = Ds.Tables(0).Rows(i).Item("flg").ToString
            Enb = Ds.Tables(0).Rows(i).Item("enb").ToString
            Num = Ds.Tables(0).Rows(i).Item("TxtNum").ToString
            HdFlg1 = Ds.Tables(0).Rows(i).Item("headflg").ToString
            RefA1 = Ds.Tables(0).Rows(i).Item("RefA").ToString
            RefB1 = Ds.Tables(0).Rows(i).Item("RefB").ToString
            Flg1 = Ds.Tables(0).Rows(i).Item("Flg1").ToString
            Flg2 = Ds.Tables(0).Rows(i).Item("Flg2").ToString
            '----------------------------------------------------------------
            FndRec = -1

            ' Find returns the binding-source index of the first row whose id equals k, or -1 when
            ' there is none.
            FndRec = AuditBindingSource.Find("id", k)

            If FndRec <> -1 Then
                ' For a matching id, only setup-driven fields such as references, flags, Enb and
                ' TxtNum are passed. No amount values are sent, so entered figures are not part of
                ' this update.
                AuditTableAdapter.UpdateQuery1(Id1, OldPos, Con, Bon, Enb, Num, HdFlg1, RefA1, RefB1, Flg1, Flg2, k, Flg)
            Else
                'when rec is auto then txt3 = auto
                If UCase((Ds.Tables(0).Rows(i).Item("Txt1").ToString)) = "AUTO" Then
                    Txt = "AUTO"
                Else
                    Txt = ""
                End If
                '-----------------------------------------------
                AuditTableAdapter.InsertQuery(k, OldPos, Bon, 0, 0, 0, 0, Txt, "", "", Nothing, "", "", Flg, Enb, Id1, Num, HdFlg1, RefA1, RefB1, Flg1, Flg2)
            End If

            ProgressBar1.Value += 1
        Next

        ' The second pass removes audit rows whose ID no longer appears in the setup rows. It
        ' indexes AuditDs rows by binding-source position, so it relies on the binding source
        ' listing that table's rows in the same order.
        For i = 0 To AuditBindingSource.Count - 1
            FndRec = -1
            FndRec = Bi.Find("ID", AuditDs.Tables(0).Rows(i)("ID"))
            If FndRec = -1 Then 'when something is changed in setup data. dlt record from table
                AuditTableAdapter.DeleteQuery(CDec(AuditDs.Tables(0).Rows(i)("ID")))
            End If
        Next
        ' Panel3 is taken off the form once both passes have finished.
        Me.Controls.Remove(Panel3)
    End Sub
    ''' <summary>
    ''' Runs each time the focus moves to a grid cell. It reads the current audit row at
    ''' AuditBindingSource.Position and rebuilds the headers, the column order and the editor panel
    ''' for that row.
    ''' </summary>
    Private Sub DataGridView1_CellEnter(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.CellEnter

        On Error Resume Next
        ' When enlarging is on, the entered row grows to HtBig and uses bold Arial at 1.25 times
        ' the saved size. For example, 8.25 pt becomes about 10.3 pt.
        If FntFlg <> 0 Then
            Dim fontdemo As New Font("ARIAL", CType(FtSiz * 1.25, Single), FontStyle.Bold, GraphicsUnit.Point)

            DataGridView1.CurrentRow.Height = HtBig
            DataGridView1.CurrentRow.DefaultCellStyle.Font = fontdemo
        End If

        'If flag is not Yes(headflag checked = yes) then in other cases show the enable button
        If AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("Enb") <> "Yes" Then
            Button8.Visible = True
        Else
            Button8.Visible = False
        End If

        TextBox1.Text = ""
        ' TextBox1 mirrors the second grid column of the current row.
        TextBox1.Text = DataGridView1.Item(1, DataGridView1.CurrentRow.Index).Value

        ' Label2 shows the first grid column. When the row header cell holds "*", " (Optional)" is
        ' appended, for example "Stock (Optional)".
        Label2.Text = DataGridView1.Item(0, DataGridView1.CurrentRow.Index).Value + IIf(DataGridView1.Rows(DataGridView1.CurrentRow.Index).HeaderCell.Value = "*", " (Optional)", "")


        ' TxtNum is read one character at a time further down. Position 1 can be T, N or D,
        ' position 2 D or N, and positions 3 and 4 N. Mid returns an empty string past the end, so
        ' a short code simply leaves the later positions unmatched.
        ChkTxt = AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("TxtNum")

        If RecFlg = "P2A%" Or RecFlg = "P3%" Then
            ' Compares the first four characters of flg. P3M and P3N are three characters long, so
            ' they match only when flg is exactly that text.
            If Mid(AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg"), 1, 4) = "P2AA" Or Mid(AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg"), 1, 4) = "P3Ka" Or Mid(AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg"), 1, 4) = "P3Kb" Or Mid(AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg"), 1, 4) = "P3Kc" Or Mid(AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg"), 1, 4) = "P3Kd" Or Mid(AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg"), 1, 4) = "P3M" Or Mid(AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg"), 1, 4) = "P3N" Then
                DataGridView1.Columns("GrdAmt1").HeaderText = "OPENING"
                DataGridView1.Columns("GrdAmt2").HeaderText = "CLOSING"
            Else
                DataGridView1.Columns("GrdAmt1").HeaderText = "VALUE"
                DataGridView1.Columns("GrdAmt2").HeaderText = "DEBIT"
            End If
        End If

        If RecFlg = "P2%" Then
            If Mid(AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg1"), 1, 3) = "P2A" Then
                DataGridView1.Columns("GrdAmt1").HeaderText = "OPENING"
                DataGridView1.Columns("GrdAmt2").HeaderText = "CLOSING"
            Else
                DataGridView1.Columns("GrdAmt1").HeaderText = "VALUE"
                DataGridView1.Columns("GrdAmt2").HeaderText = "DEBIT"
            End If
        End If
        ' This block tests the same RecFlg as the one above, and it runs second. Under P2% the
        ' headers therefore end up decided by flg2.
        If RecFlg = "P2%" Then
            If Mid(AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg2"), 1, 3) = "P2A" Then
                DataGridView1.Columns("GrdAmt1").HeaderText = "OPENING"
                DataGridView1.Columns("GrdAmt2").HeaderText = "CLOSING"
            Else
                DataGridView1.Columns("GrdAmt1").HeaderText = "VALUE"
                DataGridView1.Columns("GrdAmt2").HeaderText = "DEBIT"
            End If
        End If

        ' P2B% rows use CREDIT where the other groups use DEBIT. Only the exact flg values P2BF,
        ' P2BG and P2BH show opening and closing.
        If RecFlg = "P2B%" Then
            If AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg") = "P2BF" Or AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg") = "P2BG" Or AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg") = "P2BH" Then
                DataGridView1.Columns("GrdAmt1").HeaderText = "OPENING"
                DataGridView1.Columns("GrdAmt2").HeaderText = "CLOSING"
            Else
                DataGridView1.Columns("GrdAmt1").HeaderText = "VALUE"
                DataGridView1.Columns("GrdAmt2").HeaderText = "CREDIT"
            End If
        End If

        Dim Idt As Integer = CInt(AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("id"))

        ' An enabled row that is not one of the combo rows (41, 43, 44, 51, plus 32, 36, 38 and 39
        ' under flag 2) hides the editors and calls SkpStp. It then returns, so none of the column
        ' or panel layout below applies to it.
        If (AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("Enb") = "Yes" AndAlso Not Idt = 41 And Not Idt = 43 AndAlso Not Idt = 44 AndAlso Not Idt = 51 AndAlso Not (AUDITFLG = 2 And (Idt = 32 Or Idt = 36 Or Idt = 38 Or Idt = 39))) Then
            'Fake Label to make ComboBox
            Label3.Visible = False
            TextBox2.Visible = False
            ComboBox1.Visible = False
            Label44.Visible = False
            Call SkpStp()
            Exit Sub
        End If
        'Special conditions ends
        '-------------------------------------------
        DataGridView1.Columns("GrdAmt1").DisplayIndex = 2
        DataGridView1.Columns("GrdAmt2").DisplayIndex = 3
        DataGridView1.Columns("GrdAmt3").DisplayIndex = 4
        DataGridView1.Columns("GrdTxt1").DisplayIndex = 5
        DataGridView1.Columns("GrdDt1").DisplayIndex = 6

        ' For P1% records the text column moves ahead of the first two amount columns.
        If RecFlg = "P1%" Then
            DataGridView1.Columns("GrdTxt1").DisplayIndex = 2
            DataGridView1.Columns("GrdAmt1").DisplayIndex = 3
            DataGridView1.Columns("GrdAmt2").DisplayIndex = 4
        End If

        If AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg") = "P461" Or AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg") = "P462" Then
            DataGridView1.Columns("GrdDt1").Visible = True
            DataGridView1.Columns("GrdDt1").HeaderText = "Date"
            DataGridView1.Columns("GrdTxt1").Visible = True
            DataGridView1.Columns("GrdTxt1").HeaderText = "Certificate No."
        End If

        DataGridView1.Columns("GrdTxt1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridView1.Columns("GrdDt1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft
        DataGridView1.Columns("GrdAmt1").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("GrdAmt2").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        DataGridView1.Columns("GrdAmt3").DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleRight
        '-------------------------------------------
        TextBox2.Visible = False       'Text In place of Description
        TextBox3.Visible = False
        TextBox4.Visible = False
        TextBox5.Visible = False
        TextBox6.Visible = False
        DateTimePicker1.Visible = False
        Label3.Visible = False
        Label4.Visible = False
        Label5.Visible = False
        Label6.Visible = False
        Label7.Visible = False
        ComboBox1.Visible = False
        Label44.Visible = False
        '-------------------------------------------
        If Idt = 41 Or Idt = 43 Or Idt = 44 Or Idt = 51 Or (AUDITFLG = 2 And (Idt = 32 Or Idt = 36 Or Idt = 38 Or Idt = 39)) Then
            Panel2.Visible = True              'Display combobox inplace of the short DobType blank textbox
            Button8.Visible = True
            ComboBox1.Visible = True
            ComboBox1.Enabled = False
            ComboBox1.SelectedIndex = Val(DataGridView1.Item("GrdAmt1", DataGridView1.CurrentRow.Index).Value)
            Label44.Visible = True

            Call SkpStp()

            Exit Sub
        End If
        'combobox end 

        If Mid(ChkTxt, 1, 1) = "T" Then
            Label3.Top = TextBox3.Top
            Panel2.Visible = True
            TextBox2.Visible = True
            Label3.Visible = True           'Enable Textbox for Short description Adding extra text
            TextBox2.Enabled = False
            Label3.Enabled = False
            If AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg") = "P461" Or AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("flg") = "P462" Then
                Label3.Text = "Certificate No."
            Else
                Label3.Text = "DESCRIPTION"
            End If
            ' Right-aligns the label 5 pixels to the left of TextBox2, whatever width its new text
            ' gives it.
            Label3.Left = TextBox2.Left - Label3.Width - 5
            TextBox2.Top = Label3.Top
            TextBox2.Multiline = True
            ' P4 record groups keep the description box to a single line.
            If Mid(RecFlg, 1, 2) = "P4" Then TextBox2.Multiline = False
            If AuditDs.Tables(0).Rows(AuditBindingSource.Position).Item("Enb") = "Yes" Then
                Button8.Visible = False
            Else
                Button8.Visible = True
            End If
            DataGridView1.Columns("GrdTxt1").DisplayIndex = 2
        Else
            Panel2.Visible = False
            Label3.Top = TextBox3.Top
        End If

        ' An N in position 1 labels the first amount box with the GrdAmt1 header and aligns that
        ' label with Label4. For example, "NNN" labels Label3, Label4 and Label5 from GrdAmt1,
        ' GrdAmt2 and GrdAmt3, and places GrdAmt2 and GrdAmt3 at display indexes 3 and 4.
        If Mid(ChkTxt, 1, 1) = "N" Then
            Label3.Text = DataGridView1.Columns("GrdAmt1").HeaderText                           'Topfourbox
            Label3.Left = Label4.Left
            TextBox3.Enabled = False
            Label3.Enabled = False
        End If


        If Mid(ChkTxt, 1, 1) = "D" Then
            ' Reads the date cell at the binding-source position rather than the grid's current
            ' row. This assumes the grid rows are in the same order as the binding source.
            DateTimePicker1.Text = Class1.cls2.retmdy(DataGridView1.Item("GrdDt1", AuditBindingSource.Position).Value)

            DataGridView1.Columns("GrdDt1").Visible = True
            DataGridView1.Columns("GrdDt1").DisplayIndex = 2
            Label6.Visible = True
            DateTimePicker1.Visible = True
            DateTimePicker1.Enabled = False
            Label6.Enabled = False
            DateTimePicker1.Top = Label6.Top
            DataGridView1.Columns("GrdDt1").DisplayIndex = 2
        Else
            ' A D in position 2, with no D in position 1, puts the date beside the description.
            ' GrdTxt1 goes to display index 2 and GrdDt1 to index 3. For example, "TD" shows
            ' TextBox2 with DateTimePicker1 aligned under it.
            If Mid(ChkTxt, 2, 1) = "D" Then
                DataGridView1.Columns("GrdTxt1").Visible = True
                DataGridView1.Columns("GrdTxt1").DisplayIndex = 2
                DateTimePicker1.Value = Class1.cls2.retmdy(DataGridView1.Item("GrdDt1", AuditBindingSource.Position).Value)
                DataGridView1.Columns("GrdDt1").Visible = True
                DataGridView1.Columns("GrdDt1").DisplayIndex = 3
                Label6.Visible = True
                DateTimePicker1.Visible = True
                DateTimePicker1.Enabled = False
                Label6.Enabled = False
                Label6.TextAlign = ContentAlignment.MiddleLeft
                DateTimePicker1.Left = TextBox2.Left
                Label6.Left = DateTimePicker1.Left - Label6.Width - 5
                DateTimePicker1.Top = Label6.Top
                DataGridView1.Columns("GrdDt1").DisplayIndex = 3
            Else
                DataGridView1.Columns("GrdDt1").Visible = False
                Label6.Visible = False
                DateTimePicker1.Visible = False
            End If
        End If

        If Mid(ChkTxt, 2, 1) = "N" Then
            Label4.Text = DataGridView1.Columns("GrdAmt2").HeaderText
            TextBox4.Enabled = False
            Label4.Enabled = False
            DataGridView1.Columns("GrdAmt2").DisplayIndex = 3
        End If
        If Mid(ChkTxt, 3, 1) = "N" Then
            Label5.Text = DataGridView1.Columns("GrdAmt3").HeaderText
            TextBox5.Enabled = False
            Label5.Enabled = False
            DataGridView1.Columns("GrdAmt3").DisplayIndex = 4
        End If
        ' An N in position 4 runs last, so it moves GrdTxt1 to index 5 even when an earlier T or D
        ' placed it at 2.
        If Mid(ChkTxt, 4, 1) = "N" Then
            Label7.Text = DataGridView1.Columns("GrdTxt1").HeaderText
            TextBox6.Enabled = False
            Label7.Enabled = False
            DataGridView1.Columns("GrdTxt1").DisplayIndex = 5
        End If

    End Sub


End Class
