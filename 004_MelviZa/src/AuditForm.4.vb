' Runs the data entry for an audit grid. A section loader (GenInfo or FinResult) sets RecFlg and
' fills AuditDs.Audit through the table adapter method that AUDITFLG selects. It then sets which
' amount, text and date columns show and calls InitGrid to add master descriptions, blank
' placeholder dates and star row headers, then CntEnb to open the edit panel. CntEnb reads the
' ChkTxt string one character per input to decide which boxes, labels and date picker appear, and
' it repaints every row through SetColor. Button7 writes the panel values back into the current
' grid row, CntDsb closes the panel, and the binding source moves on one record. Form-level state
' such as RecFlg, AUDITFLG, ChkTxt, RwFlg and CurUp/CurDwn links these steps, so a section must be
' loaded before CntEnb runs.
Partial Public Class AuditForm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Moves the grid selection by sending an arrow key, and only while Button8 is hidden. With
    ''' CurUp set it steps up, except on the first row (index 0), where it steps down instead.
    ''' Without CurUp it always steps down. SendKeys goes to whichever control has focus, so the
    ''' grid must hold focus for the row to change.
    ''' </summary>
    Public Sub SkpStp()
        If Button8.Visible = False Then
            If CurUp = True Then
                If DataGridView1.CurrentRow.Index > 0 Then
                    My.Computer.Keyboard.SendKeys("{Up}")
                Else
                    My.Computer.Keyboard.SendKeys("{Down}")
                End If
            Else
                My.Computer.Keyboard.SendKeys("{Down}")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Opens the edit panel for the current grid row. Character 1 of ChkTxt drives TextBox2 (T),
    ''' TextBox3 (N) or the date picker (D). Character 2 drives the picker (D) or TextBox4 (N),
    ''' character 3 drives TextBox5 and character 4 drives TextBox6. Because of On Error Resume
    ''' Next, a failing step, such as having no current row, is skipped and the rest still run.
    ''' </summary>
    Public Sub CntEnb()
        On Error Resume Next
        Panel1.Visible = False
        DataGridView1.Focus()
        Panel2.Visible = True
        MenuDis()
        Dim x As Integer
        x = DataGridView1("GrdId", DataGridView1.CurrentRow.Index).Value
        ' A GrdId of 46 or 47 is the only case that shows Button5; every other id hides it.
        If x = 46 Or x = 47 Then
            Button5.Visible = True
        Else
            Button5.Visible = False
        End If
        ' Hide every input and label first, so that only the ones chosen by ChkTxt below end up
        ' visible, whatever the previous row showed.
        TextBox2.Visible = False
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
        Label3.TextAlign = ContentAlignment.MiddleRight
        Label4.TextAlign = ContentAlignment.MiddleRight
        Label5.TextAlign = ContentAlignment.MiddleRight
        Label5.BringToFront()
        Label7.TextAlign = ContentAlignment.MiddleRight
        ComboBox1.Enabled = False
        Label44.Visible = False
        ' Text entry. A row whose Enb column reads Yes keeps the grid active and gets no
        ' description box. Otherwise TextBox2 opens, single-line only when RecFlg starts with P4,
        ' and it takes focus only when RwFlg is 1.
        If Mid(ChkTxt, 1, 1) = "T" Then
            Label3.Top = TextBox3.Top
            If AuditDs.Tables(0).Rows(AuditBindingSource.Position)("Enb") = "Yes" Then
                DataGridView1.Enabled = True
                Label3.Visible = False
                TextBox2.Visible = False
                DataGridView1.Focus()
            Else
                TextBox2.Visible = True
                Label3.Visible = True
                TextBox2.Enabled = True
                Label3.Enabled = True
                Label3.Text = "DESCRIPTION"
                TextBox2.Multiline = True
                If Mid(RecFlg, 1, 2) = "P4" Then
                    TextBox2.Multiline = False
                End If
                If RwFlg = 1 Then
                    TextBox2.Focus()
                Else
                    DataGridView1.Focus()
                End If
            End If
        Else
            ' Label3 is placed level with TextBox3 in both branches, so it lines up with the first
            ' input whichever box it labels.
            Label3.Top = TextBox3.Top
        End If
        If Mid(ChkTxt, 1, 1) = "N" Then
            ' Numeric first amount. It is skipped when Enb is Yes or RwFlg is 0; otherwise
            ' TextBox3 opens, with its label usually taken from the GrdAmt1 column header.
            If AuditDs.Tables(0).Rows(AuditBindingSource.Position)("Enb") = "Yes" Or RwFlg = 0 Then
                DataGridView1.Enabled = True
                DataGridView1.Focus()
            Else
                Label3.Visible = True
                ' For RecFlg P51% under AUDITFLG 3, or P31% under AUDITFLG 1 or 2, GrdId 234–237
                ' or 249–252 changes the label to Total Tax. For example, GrdId 250 shows Total
                ' Tax, while GrdId 240 shows the GrdAmt1 header.
                If ((AUDITFLG = 3 And RecFlg = "P51%") Or (AUDITFLG = 2 And RecFlg = "P31%") Or (AUDITFLG = 1 And RecFlg = "P31%")) Then
                    Dim G As Integer
                    G = DataGridView1("GrdId", DataGridView1.CurrentRow.Index).Value
                    If (G >= 234 And G <= 237) Or (G >= 249 And G <= 252) Then
                        Label3.Text = "Total Tax"
                    Else
                        Label3.Text = DataGridView1.Columns("GrdAmt1").HeaderText
                    End If
                Else
                    Label3.Text = DataGridView1.Columns("GrdAmt1").HeaderText
                End If

                TextBox3.Visible = True
                TextBox3.Enabled = True
                Label3.Enabled = True
                If RwFlg = 1 Then
                    TextBox3.Focus()
                Else
                    DataGridView1.Focus()
                End If
            End If
        End If
        ' A D in position 1 shows the date picker and gives it focus, while a D in position 2
        ' shows it without taking focus. In both cases the picker is moved onto Label6's row.
        If Mid(ChkTxt, 1, 1) = "D" Then
            Label6.Visible = True
            DateTimePicker1.Visible = True
            DateTimePicker1.Enabled = True
            Label6.Enabled = True
            DateTimePicker1.Top = Label6.Top
            DateTimePicker1.Focus()
        Else
            If Mid(ChkTxt, 2, 1) = "D" Then
                Label6.Visible = True
                DateTimePicker1.Visible = True
                DateTimePicker1.Enabled = True
                Label6.Enabled = True
                DateTimePicker1.Top = Label6.Top
            Else
                Label6.Visible = False
                DateTimePicker1.Visible = False
            End If
        End If
        ' Position 2 N opens TextBox4, labelled from the GrdAmt2 header, unless the row's Enb is
        ' Yes.
        If Mid(ChkTxt, 2, 1) = "N" Then
            If AuditDs.Tables(0).Rows(AuditBindingSource.Position)("Enb") = "Yes" Then
                DataGridView1.Enabled = True
                DataGridView1.Focus()
            Else
                Label4.Visible = True
                Label4.Text = DataGridView1.Columns("GrdAmt2").HeaderText
                TextBox4.Visible = True
                TextBox4.Enabled = True
                Label4.Enabled = True
            End If
        End If
        If Mid(ChkTxt, 3, 1) = "N" Then
            Label5.Visible = True
            Label5.Text = DataGridView1.Columns("GrdAmt3").HeaderText
            TextBox5.Visible = True
            TextBox5.Enabled = True
            Label5.Enabled = True
            ' When positions 2–3 read TN, TextBox4 is not opened, so TextBox5 takes its slot.
            ' Otherwise it drops one row below TextBox4, keeping the gap between TextBox3 and
            ' TextBox4. For example, with TextBox3 bottom 30, TextBox4 top 40 and height 20,
            ' TextBox5.Top = 40 + 20 + 10 = 70.
            If Mid(ChkTxt, 2, 2) = "TN" Then
                TextBox5.Top = TextBox4.Top
            Else
                TextBox5.Top = TextBox4.Top + TextBox5.Height + (TextBox4.Top - TextBox3.Bottom)
            End If
            ' Label5 follows TextBox5 so that label and box stay on the same row after the move.
            Label5.Top = TextBox5.Top
        End If
        If Mid(ChkTxt, 4, 1) = "N" Then
            Label7.Visible = True
            Label7.Text = DataGridView1.Columns("GrdAmt4").HeaderText
            TextBox6.Visible = True
            TextBox6.Enabled = True
            Label7.Enabled = True
        End If
        CurDwn = True
        Button7.Enabled = True

        ' Reset base and alternating row colours to white before SetColor repaints every row, so
        ' heading and AUTO rows stand out on an even background.
        DataGridView1.DefaultCellStyle.BackColor = Color.White
        DataGridView1.AlternatingRowsDefaultCellStyle.BackColor = Color.White
        For i = 0 To AuditBindingSource.Count - 1
            SetColor(i)
        Next
        ' A visible ComboBox1 turns the panel into a choice list. The description box is hidden
        ' and the grid disabled, so input must go through the combo.
        If ComboBox1.Visible = True Then
            Label44.Visible = True
            ComboBox1.Enabled = True
            TextBox2.Visible = False
            Label3.Visible = False
            DataGridView1.Enabled = False
            ComboBox1.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Styles one grid row from the AuditDs row at the same index, so grid order and table order
    ''' must match. SUB and SUBSUB headings that are not AUTO get an uppercased column 1, a beige
    ''' background, blue text and a red selection. AUTO rows uppercase column 0 and always hide
    ''' their amounts. Every other row only gets a white background.
    ''' </summary>
    Sub SetColor(ByVal RecId As Integer)
        If AuditDs.Tables(0).Rows(RecId)("Txt1") <> "AUTO" And (AuditDs.Tables(0).Rows(RecId)("HeadFlg") = "SUB" Or AuditDs.Tables(0).Rows(RecId)("HeadFlg") = "SUBSUB") Then
            DataGridView1(1, RecId).Value = UCase(DataGridView1(1, RecId).Value)
            DataGridView1.Rows(RecId).DefaultCellStyle.BackColor = Color.Beige
            DataGridView1.Rows(RecId).DefaultCellStyle.ForeColor = Color.DeepSkyBlue
            DataGridView1.Rows(RecId).Cells("GrdAmt1").Style.ForeColor = Color.DeepSkyBlue
            DataGridView1.Rows(RecId).Cells("GrdAmt2").Style.ForeColor = Color.DeepSkyBlue
            DataGridView1.Rows(RecId).Cells("GrdAmt3").Style.ForeColor = Color.DeepSkyBlue
            DataGridView1.Rows(RecId).Cells("GrdAmt1").Style.SelectionBackColor = Color.Beige
            DataGridView1.Rows(RecId).Cells("GrdAmt2").Style.SelectionBackColor = Color.Beige
            DataGridView1.Rows(RecId).Cells("GrdAmt3").Style.SelectionBackColor = Color.Beige
            DataGridView1.Rows(RecId).Cells("GrdAmt1").Style.SelectionForeColor = Color.Red
            DataGridView1.Rows(RecId).Cells("GrdAmt2").Style.SelectionForeColor = Color.Red
            DataGridView1.Rows(RecId).Cells("GrdAmt3").Style.SelectionForeColor = Color.Red
            ' When GrdAmt1 is zero or negative, all three amount cells are painted in the row
            ' background so their values vanish. For example, GrdAmt1 = 0 hides GrdAmt2 and
            ' GrdAmt3 too, even if they are non-zero.
            If DataGridView1.Rows(RecId).Cells("GrdAmt1").Value <= 0 Then
                DataGridView1.Rows(RecId).Cells("GrdAmt1").Style.ForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
                DataGridView1.Rows(RecId).Cells("GrdAmt2").Style.ForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
                DataGridView1.Rows(RecId).Cells("GrdAmt3").Style.ForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
                DataGridView1.Rows(RecId).Cells("GrdAmt1").Style.SelectionBackColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
                DataGridView1.Rows(RecId).Cells("GrdAmt2").Style.SelectionBackColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
                DataGridView1.Rows(RecId).Cells("GrdAmt3").Style.SelectionBackColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
                DataGridView1.Rows(RecId).Cells("GrdAmt1").Style.SelectionForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
                DataGridView1.Rows(RecId).Cells("GrdAmt2").Style.SelectionForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
                DataGridView1.Rows(RecId).Cells("GrdAmt3").Style.SelectionForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
            End If
        ElseIf AuditDs.Tables(0).Rows(RecId)("Txt1") = "AUTO" Then
            DataGridView1(0, RecId).Value = UCase(DataGridView1(0, RecId).Value)
            DataGridView1.Rows(RecId).DefaultCellStyle.BackColor = Color.GhostWhite
            DataGridView1.Rows(RecId).DefaultCellStyle.ForeColor = Color.Black
            ' Amount text and selection colours match the GhostWhite background, so AUTO rows
            ' never show their amounts, even when selected.
            DataGridView1.Rows(RecId).Cells("GrdAmt1").Style.ForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
            DataGridView1.Rows(RecId).Cells("GrdAmt2").Style.ForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
            DataGridView1.Rows(RecId).Cells("GrdAmt3").Style.ForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
            DataGridView1.Rows(RecId).Cells("GrdAmt1").Style.SelectionBackColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
            DataGridView1.Rows(RecId).Cells("GrdAmt2").Style.SelectionBackColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
            DataGridView1.Rows(RecId).Cells("GrdAmt3").Style.SelectionBackColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
            DataGridView1.Rows(RecId).Cells("GrdAmt1").Style.SelectionForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
            DataGridView1.Rows(RecId).Cells("GrdAmt2").Style.SelectionForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
            DataGridView1.Rows(RecId).Cells("GrdAmt3").Style.SelectionForeColor = DataGridView1.Rows(RecId).DefaultCellStyle.BackColor
        Else
            ' Only the background is reset here; any fore or selection colours set earlier on this
            ' row stay as they were.
            DataGridView1.Rows(RecId).DefaultCellStyle.BackColor = Color.White
        End If
    End Sub
    ''' <summary>
    ''' Closes the edit panel. It repaints only the current row, because Button7 may just have
    ''' changed its GrdAmt1, then hides the combo and gives focus back to an enabled grid.
    ''' </summary>
    Public Sub CntDsb()
        On Error Resume Next
        SetColor(AuditBindingSource.Position)
        Panel2.Visible = False
        ComboBox1.Visible = False
        DataGridView1.Enabled = True
        DataGridView1.Focus()
    End Sub
    ''' <summary>
    ''' Loads the whole MastAudit table into a new DataSet. For each Audit row, Bi.Find looks up the
    ''' matching Id and copies that row's Desc into grid column 1. A row with no match (Find returns
    ''' -1) keeps its own text. The loop also blanks placeholder dates and stars selected row
    ''' headers.
    ''' </summary>
    Public Sub InitGrid()
        On Error Resume Next
        Cmd = New OleDb.OleDbCommand
        Da = New OleDb.OleDbDataAdapter
        Ds = New DataSet
        Bi = New BindingSource

        Cmd.Connection = cn
        Cmd.CommandText = "Select * from MastAudit"
        Cmd.ExecuteNonQuery()
        Da.SelectCommand = Cmd
        Da.Fill(Ds, "MastAudit")
        Bi.DataSource = Ds
        Bi.DataMember = "MastAudit"
        Dim MastPos As Integer, ID1 As Integer
        For i = 0 To AuditBindingSource.Count - 1
            MastPos = Bi.Find("Id", AuditDs.Tables(0).Rows(i)("Id"))
            If Not MastPos = -1 Then
                DataGridView1(1, i).Value = Ds.Tables(0).Rows(MastPos)("Desc")
            End If
            ' Only section P46% reformats Dt1 as dd/MM/yyyy; other sections keep the value the
            ' grid already holds.
            If RecFlg = "P46%" Then
                DataGridView1("GrdDt1", i).Value = Format(AuditDs.Tables(0).Rows(i)("Dt1"), "dd/MM/yyyy")
            End If
            ' Empty values and the dates 01/01/1899 and 30/12/1899 display as blank cells.
            If DataGridView1("GrdDt1", i).Value.ToString = "" Or DataGridView1("GrdDt1", i).Value = "01/01/1899" Or DataGridView1("GrdDt1", i).Value = "30/12/1899" Then
                DataGridView1("GrdDt1", i).Value = ""
            End If
            ' Stars depend on both RecFlg and AUDITFLG. For example, under P1% id 43 is starred,
            ' id 45 is not, and id 31 is starred only when AUDITFLG is 2.
            ID1 = AuditDs.Tables(0).Rows(i)("id")
            If RecFlg = "P1%" Then
                If (ID1 >= 41 And ID1 <= 44) Or (ID1 >= 47 And ID1 <= 54) Then
                    DataGridView1.Rows(i).HeaderCell.Value = "*"
                Else
                    If AUDITFLG = 2 And ID1 = 31 Then
                        DataGridView1.Rows(i).HeaderCell.Value = "*"
                    End If
                End If
            ElseIf RecFlg = "P2A%" Or RecFlg = "P2B%" Then
                ' For P2A% and P2B%, stars appear only under AUDITFLG 3, on ids 58–60, 292 and
                ' 295.
                If AUDITFLG = 3 Then
                    If (ID1 >= 58 And ID1 <= 60) Or (ID1 = 292) Or (ID1 = 295) Then
                        DataGridView1.Rows(i).HeaderCell.Value = "*"
                    End If
                End If
            ElseIf RecFlg = "P3%" Or RecFlg = "S3%" Or RecFlg = "P2%" Or RecFlg = "S2%" Then
                ' For P3%, S3%, P2% and S2%, ids 120, 156, 187 and 290 are starred under any
                ' AUDITFLG. Further ids are added for AUDITFLG 1, 2 or 3 only.
                If ID1 = 120 Or ID1 = 156 Or ID1 = 187 Or ID1 = 290 Then
                    DataGridView1.Rows(i).HeaderCell.Value = "*"
                Else
                    If AUDITFLG = 1 Then
                        If ID1 = 297 Or ID1 = 150 Or ID1 = 151 Or ID1 = 183 Or ID1 = 184 Then
                            DataGridView1.Rows(i).HeaderCell.Value = "*"
                        End If
                    Else
                        If AUDITFLG = 2 Then
                            If ID1 = 138 Or ID1 = 139 Or ID1 = 297 Then
                                DataGridView1.Rows(i).HeaderCell.Value = "*"
                            End If
                        Else
                            If AUDITFLG = 3 Then
                                If ID1 = 159 Then
                                    DataGridView1.Rows(i).HeaderCell.Value = "*"
                                End If
                            End If
                        End If
                    End If
                End If
            ElseIf RecFlg = "P31%" And AUDITFLG = 1 Then
                ' P31% reaches this branch only when AUDITFLG is 1, and id 242 is its only starred
                ' row.
                If ID1 = 242 Then
                    DataGridView1.Rows(i).HeaderCell.Value = "*"
                End If
            End If

        Next
    End Sub
    ''' <summary>
    ''' Loads section P1%. The data comes from FillBy, FillBy1 or Fill for AUDITFLG 1, 2 or 3; any
    ''' other value leaves the table as it was. The grid shows an Answer text column plus two amount
    ''' columns. InitGrid runs before CntEnb, so descriptions and stars are in place before the
    ''' panel opens.
    ''' </summary>
    Private Sub GenInfo()
        On Error Resume Next
        FntFlg = 0
        Label9.Text = PARTIToolStripMenuItem.Text
        RecFlg = "P1%"
        If AUDITFLG = 1 Then
            AuditTableAdapter.FillBy(AuditDs.Audit, "P1%")
        Else
            If AUDITFLG = 2 Then
                AuditTableAdapter.FillBy1(AuditDs.Audit, "P1%")
            Else
                If AUDITFLG = 3 Then
                    AuditTableAdapter.Fill(AuditDs.Audit, "P1%")
                End If
            End If
        End If

        ' Widths are scaled by DGCELLWIDTHTRATIO. For example, a ratio of 1.5 makes this
        ' description column 900 pixels wide.
        DataGridView1.Columns(1).Width = 600 * DGCELLWIDTHTRATIO
        DataGridView1.Columns("GrdAmt3").Visible = False
        DataGridView1.Columns("GrdDt1").Visible = False
        DataGridView1.Columns("GrdTxt1").Visible = True
        DataGridView1.Columns("GrdTxt1").HeaderText = "Answer"
        ' DisplayIndex values 2, 3 and 4 place Answer, Total No. and the second amount in that
        ' order, directly after the description.
        DataGridView1.Columns("GrdTxt1").DisplayIndex = 2
        DataGridView1.Columns("GrdAmt1").HeaderText = "Total No."
        DataGridView1.Columns("GrdAmt1").Visible = True
        DataGridView1.Columns("GrdAmt1").DisplayIndex = 3
        DataGridView1.Columns("GrdAmt2").HeaderText = "Tatal Amount"
        DataGridView1.Columns("GrdAmt2").Visible = True
        DataGridView1.Columns("GrdAmt2").DisplayIndex = 4
        InitGrid()
        CntEnb()
        Panel8.Visible = False
    End Sub
    ''' <summary>
    ''' Loads the final section named by RecFlg, which must already be set. It builds the title from
    ''' menu item texts according to AUDITFLG and chooses which amount columns show and what they
    ''' are called. It then fills the Audit table with RecFlg as the filter and runs InitGrid and
    ''' CntEnb.
    ''' </summary>
    Private Sub FinResult()
        On Error Resume Next
        FntFlg = 0
        If AUDITFLG = 3 Then
            If RecFlg = "P51%" Then
                Label9.Text = PARTVToolStripMenuItem.Text + "-" + SUMMARYRESULTOFTAXToolStripMenuItem.Text
            Else
                If RecFlg = "P52%" Then
                    Label9.Text = PARTVToolStripMenuItem.Text + "-" + DETAILSOFREFUNDSToolStripMenuItem.Text
                Else
                    If RecFlg = "P53%" Then
                        Label9.Text = PARTVToolStripMenuItem.Text + "-" + STATEMENTOFTAXESToolStripMenuItem.Text
                    End If
                End If
            End If
        Else
            If AUDITFLG = 2 Then
                If RecFlg = "P31%" Then
                    Label9.Text = ToolStripMenuItem95.Text + "-" + SUMMARYRESULTOFTAXToolStripMenuItem.Text
                Else
                    If RecFlg = "P32%" Then
                        Label9.Text = ToolStripMenuItem95.Text + "-" + DETAILSOFREFUNDSToolStripMenuItem.Text
                    Else
                        If RecFlg = "P33%" Then
                            Label9.Text = ToolStripMenuItem95.Text + "-" + STATEMENTOFTAXESToolStripMenuItem.Text
                        End If
                    End If
                End If
            Else
                If RecFlg = "P31%" Then
                    Label9.Text = ToolStripMenuItem71.Text + "-" + SUMMARYRESULTOFTAXToolStripMenuItem.Text
                Else
                    If RecFlg = "P32%" Then
                        Label9.Text = ToolStripMenuItem71.Text + "-" + STATEMENTOFTAXESToolStripMenuItem.Text
                    End If
                End If
            End If
        End If

        ' Hide every column except GrdAmt1 first, so each RecFlg branch below only has to show the
        ' columns it uses.
        DataGridView1.Columns("GrdTxt1").Visible = False
        DataGridView1.Columns("GrdDt1").Visible = False
        DataGridView1.Columns("GrdAmt3").Visible = False
        DataGridView1.Columns("GrdAmt2").Visible = False
        DataGridView1.Columns("GrdAmt1").Visible = True
        DataGridView1.Columns(1).Width = 343 * DGCELLWIDTHTRATIO

        If RecFlg = "P51%" Or RecFlg = "P31%" Then
            DataGridView1.Columns("GrdAmt1").HeaderText = "Total"
            DataGridView1.Columns("GrdAmt2").Visible = True
            DataGridView1.Columns("GrdAmt2").HeaderText = "ITC Claimed"
            DataGridView1.Columns("GrdAmt3").Visible = True
            DataGridView1.Columns("GrdAmt3").HeaderText = "Turnover"
        ElseIf RecFlg = "P52%" Or RecFlg = "P32%" Then
            ' Under AUDITFLG 1 this section shows payable, paid and balance columns; under other
            ' flags it shows a single Amount Due column.
            If Not AUDITFLG = 1 Then
                DataGridView1.Columns("GrdAmt1").HeaderText = "Amount Due"
                DataGridView1.Columns(1).Width = 560 * DGCELLWIDTHTRATIO
            ElseIf AUDITFLG = 1 Then
                DataGridView1.Columns("GrdAmt1").HeaderText = "Amount Payable"
                DataGridView1.Columns("GrdAmt2").Visible = True
                DataGridView1.Columns("GrdAmt2").HeaderText = "Amount Paid/Remitted"
                DataGridView1.Columns("GrdAmt3").Visible = True
                DataGridView1.Columns("GrdAmt3").HeaderText = "Balance Payable"
            End If
        ElseIf RecFlg = "P53%" Or RecFlg = "P33%" Or RecFlg = "P32%" Then
            ' P53% and P33% show the same three payment columns under every AUDITFLG.
            DataGridView1.Columns("GrdAmt1").HeaderText = "Amount Payable"
            DataGridView1.Columns("GrdAmt2").Visible = True
            DataGridView1.Columns("GrdAmt2").HeaderText = "Amount Paid/Remitted"
            DataGridView1.Columns("GrdAmt3").Visible = True
            DataGridView1.Columns("GrdAmt3").HeaderText = "Balance Payable"
        End If

        If AUDITFLG = 1 Then
            ' RecFlg is passed as the filter, so the rows loaded match the headings set above.
            AuditTableAdapter.FillBy(AuditDs.Audit, RecFlg)
        Else
            If AUDITFLG = 2 Then
                AuditTableAdapter.FillBy1(AuditDs.Audit, RecFlg)
            Else
                If AUDITFLG = 3 Then
                    AuditTableAdapter.Fill(AuditDs.Audit, RecFlg)
                End If
            End If
        End If
        ' Set after the fill, this width replaces the 343 and 560 set earlier. For example, a
        ' ratio of 1 gives a 440-pixel description column for every final section.
        DataGridView1.Columns(1).Width = 440 * DGCELLWIDTHTRATIO
        InitGrid()
        CntEnb()
        Panel8.Visible = False
    End Sub
    ''' <summary>
    ''' Saves the panel into the current grid row. Val turns each amount box into a number: "12abc"
    ''' gives 12 and non-numeric text gives 0. The trimmed description goes to GrdTxt1 and the
    ''' picker date to GrdDt1 as dd/MM/yyyy.
    ''' </summary>
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        FntFlg = 0
        ID = DataGridView1("GrdId", DataGridView1.CurrentRow.Index).Value
        Dim SrNo As Integer, T31 As Double, T32 As Double, T33 As Double, T34 As Double
        ' SrNo is kept so that this record can be found again in AuditBindingSource once the edit
        ' is written.
        SrNo = DataGridView1("GrdSrNo", DataGridView1.CurrentRow.Index).Value
        T31 = Val(TextBox3.Text)
        T32 = Val(TextBox4.Text)
        T33 = Val(TextBox5.Text)
        T34 = Val(TextBox6.Text)
        TextBox2.Text = TextBox2.Text.Trim
        Dim T3 As String
        T3 = TextBox2.Text
        Dim T4 As Date
        T4 = Class1.cls2.retmdy(DateTimePicker1.Text)
        DataGridView1("GrdAmt1", DataGridView1.CurrentRow.Index).Value = T31
        DataGridView1("GrdAmt2", DataGridView1.CurrentRow.Index).Value = T32
        DataGridView1("GrdAmt3", DataGridView1.CurrentRow.Index).Value = T33
        DataGridView1("GrdTxt1", DataGridView1.CurrentRow.Index).Value = T3
        If ComboBox1.Visible = True Then
            ' When the combo is showing, its SelectedIndex replaces the GrdAmt1 value just taken
            ' from TextBox3. For example, the third entry stores 2.
            DataGridView1("GrdAmt1", DataGridView1.CurrentRow.Index).Value = ComboBox1.SelectedIndex
        End If
        DataGridView1("GrdDt1", DataGridView1.CurrentRow.Index).Value = Format(T4, "dd/MM/yyyy")
        CurDwn = True
        ' CntDsb repaints this row through SetColor, so the new GrdAmt1 decides whether a heading
        ' row's amounts are hidden.
        CntDsb()
        ' Find locates the edited record by SrNo and MoveNext advances one record from it. For
        ' example, an edit at position 4 leaves the binding at position 5.
        FndRec = AuditBindingSource.Find("SrNo", SrNo)
        AuditBindingSource.Position = FndRec
        AuditBindingSource.MoveNext()
        ' Hiding Button7 ends the edit; CntEnb re-enables Button7 but does not make it visible
        ' again.
        Button7.Visible = False
    End Sub
    Private Sub AuditForm_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles Me.Paint
    End Sub
End Class
