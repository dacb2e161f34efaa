''' <summary>
''' Lets the user choose which columns of a caller-supplied DataGridView to print, in what order, at
''' what width and with what heading, and then prints them or saves the choices as a named format
''' file. On load, DGrdColLst gets one row per source column, plus a leading row for the top-left
''' header cell when row headers are shown. Edits to selection, width and print index keep the print
''' indices unique and recompute the total line width, and that width picks the printer mode.
''' GetFormatString turns the rows into fixed-width text for saving and into a column list sorted by
''' print index for BillPrnt.PrnGridReg. Format files are read back by
''' CmbFlLst_SelectedIndexChanged.
''' </summary>
Public Class PrintColSet
    ''' <summary>
    ''' Source grid whose columns are offered for printing; the caller must set it before the form
    ''' loads.
    ''' </summary>
    Public DGrdCom As New DataGridView
    ''' <summary>
    ''' Directory holding saved format files; FillFileLst creates it when it is missing and not
    ''' Nothing.
    ''' </summary>
    Public FilePath As String
    ''' <summary>
    ''' Form that is re-enabled when this one closes, so the caller must assign it before closing.
    ''' </summary>
    Public EnblFrm As Form = Nothing
    ''' <summary>
    ''' Set to 1 when the source grid's first column is a checkbox column, so row 0 is then skipped
    ''' by width totals, saving and loading.
    ''' </summary>
    Private StCnt As Integer = 0
    ''' <summary>
    ''' True when a leading row for the top-left header cell was added, which shifts every
    ''' source-column row down by one.
    ''' </summary>
    Private RowHead As Boolean = False
    Private i As Integer
    ''' <summary>
    ''' While True, CellValueChanged does not auto-assign print indices, so rows can be filled in
    ''' code without renumbering.
    ''' </summary>
    Private LoadFlg As Boolean = True
    Private Sub PrintColSet_EnabledChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.EnabledChanged

    End Sub

    Private Sub PrintColSet_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Throws if EnblFrm was never assigned.
        EnblFrm.Enabled = True

    End Sub

    Private Sub PrintColSet_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F2
                BtnEntry_Click(sender, e)
            Case Keys.F3
                btnSaveFormat_Click(sender, e)
            Case Keys.F4
                btnGrid_Click(sender, e)
            Case Keys.F5
                BtnPrntOk_Click(sender, e)
            Case Keys.F6, Keys.Escape
                e.Handled = True
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Builds the column list. For a left-aligned source column 95 pixels wide, the width becomes
    ''' Ceiling(9.5)=10; any other alignment gets a fixed width of 11.
    ''' </summary>
    Private Sub PrintColSet_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim Rw As Integer = 0
        ' The header-cell row is always selected and always first in print order, so its selection
        ' and index cells are locked.
        If Not DGrdCom.EnableHeadersVisualStyles And DGrdCom.RowHeadersVisible Then
            DGrdColLst.Rows.Add()
            DGrdColLst.Item("ColNm", Rw).Value = DGrdCom.TopLeftHeaderCell.Value
            DGrdColLst.Item("ColWdth", Rw).Value = Math.Ceiling(DGrdCom.TopLeftHeaderCell.Size.Width / 10)
            DGrdColLst.Item("ColSel", Rw).Value = True
            DGrdColLst.Item("ColPrnInd", Rw).Value = 1
            DGrdColLst.Item("ColHead", Rw).Value = DGrdCom.TopLeftHeaderCell.Value
            DGrdColLst.Item("ColSel", Rw).ReadOnly = True
            DGrdColLst.Item("ColPrnInd", Rw).ReadOnly = True
            RowHead = True
            Rw = Rw + 1
        End If

        StCnt = 0
        If DGrdCom.Columns.Count > 0 Then
            If UCase(DGrdCom.Columns(0).GetType.Name) = "DATAGRIDVIEWCHECKBOXCOLUMN" Then
                StCnt = 1
            End If
        End If
        For i As Integer = 00 To DGrdCom.Columns.Count - 1
            DGrdColLst.Rows.Add()
            DGrdColLst.Item("ColNm", Rw).Value = DGrdCom.Columns(i).HeaderText.Replace(Chr(13) & Chr(10), " ")
            ' The width is expressed in tenths of the pixel width.
            DGrdColLst.Item("ColWdth", Rw).Value = IIf(DGrdCom.Columns(i).DefaultCellStyle.Alignment = DataGridViewContentAlignment.MiddleLeft, Math.Ceiling(DGrdCom.Columns(i).Width / 10), 11)
            ' Only the first six source columns start out selected.
            If i <= 5 Then
                DGrdColLst.Item("ColSel", Rw).Value = True
            End If
            ' With no header row and no checkbox column, Rw equals i, so column i gets index i+1.
            ' With a checkbox column, column 0 gets 0 and column 2 gets 2, which keeps the real
            ' columns numbered from 1.
            DGrdColLst.Item("ColPrnInd", Rw).Value = IIf(StCnt = 1, IIf(i = 0, Rw + i, i), IIf(i = 0, Rw + i + 1, Rw + 1))
            DGrdColLst.Item("ColHead", Rw).Value = DGrdColLst.Item("ColNm", Rw).Value
            ' Hidden source columns get hidden, unselected rows, so they are never printed but
            ' still keep their position in saved files.
            If Not DGrdCom.Columns(i).Visible Then
                DGrdColLst.Rows(Rw).Visible = False
                DGrdColLst.Item("ColSel", Rw).Value = False
            End If
            Rw = Rw + 1
        Next
        FormSkin.Form_Skin(Me)
        FormSkin.DGridSkin(DGrdColLst)
        FillFileLst()
        ' The checkbox column's row is hidden and given index 0 so it drops out of the print
        ' order.
        If DGrdCom.Columns.Count > 0 Then
            If UCase(DGrdCom.Columns(0).GetType.Name) = "DATAGRIDVIEWCHECKBOXCOLUMN" Then
                DGrdColLst.Rows(0).Visible = False
                DGrdColLst.Rows(0).Cells("ColPrnInd").Value = 0
            End If
        End If

        If CmbFlLst.Items.Count > 0 Then
            ' Selecting the first saved format raises SelectedIndexChanged, which overwrites the
            ' defaults built above with that file's settings.
            CmbFlLst.SelectedIndex = 0
        End If
        BillPrnt.SetBillMdi(Me)
        LoadFlg = False
        DGrdColLst.Focus()

    End Sub
    Private Sub SetFrm(ByVal FrmTop As Integer, Optional ByVal FrmHght As Integer = 0)
        Me.Top = FrmTop
        If FrmHght <> 0 Then Me.Height = FrmHght

    End Sub
    ''' <summary>
    ''' GetFormatString fills ColLst by reference with the selected columns in print-index order.
    ''' This form then disables itself and passes itself to PrintOpt as EnbFrmNm before showing it.
    ''' </summary>
    Private Sub BtnPrntOk_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrntOk.Click
        Dim ColLst As Object() = Nothing
        Dim StrArr As String() = GetFormatString(ColLst)
        BillPrnt.PrnGridReg(False, DGrdCom, ColLst, LblStrLen.Text, TxtRepHead.Text, TxtRepHead2.Text, TxtRepHead3.Text, IIf(StCnt = 0, False, True), IIf(RowHead, True, False))
        Me.Enabled = False
        BillPrnt.SourceReport = BillPrnt.TABLEPRINT
        PrintOpt.EnbFrmNm = Me
        PrintOpt.Show()
    End Sub

    Private Sub BtnPrntBack_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnPrntBack.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each line of a format file maps to the grid row of the same index. In order, it holds a
    ''' 25-character name, a 2-character selection flag at position 26, a 2-digit width at 28, a
    ''' 3-digit print index at 30 and a 30-character heading at 33. The file's last three lines are
    ''' the report headings.
    ''' </summary>
    Private Sub CmbFlLst_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbFlLst.SelectedIndexChanged
        Dim i As Integer
        Dim FillArr As String() = IO.File.ReadAllLines(FilePath & "\" & CmbFlLst.Text)
        LoadFlg = True
        Try
            For i = StCnt To FillArr.Length - 4
                If RowHead And i = StCnt Then
                    DGrdColLst.Item("ColSel", i).Value = IIf(Mid(FillArr(i), 26, 2) = 1, True, False)
                    DGrdColLst.Item("ColWdth", i).Value = Mid(FillArr(i), 28, 2)
                    DGrdColLst.Item("ColPrnInd", i).Value = Mid(FillArr(i), 30, 3)
                    DGrdColLst.Item("ColHead", i).Value = Mid(FillArr(i), 33, 30)
                    ' Advancing the loop variable here skips the line the header-cell row has just
                    ' consumed.
                    i = i + 1
                End If
                ' Lines beyond the grid's row count are ignored, so a file saved for a wider grid
                ' still loads.
                If i <= DGrdColLst.Rows.Count - 1 Then
                    Try
                        DGrdColLst.Item("ColSel", i).Value = IIf(Mid(FillArr(i), 26, 2) = 1, True, False)
                        DGrdColLst.Item("ColWdth", i).Value = Mid(FillArr(i), 28, 2)
                        DGrdColLst.Item("ColPrnInd", i).Value = Mid(FillArr(i), 30, 3)
                        DGrdColLst.Item("ColHead", i).Value = Mid(FillArr(i), 33, 30)
                    Catch ex As Exception
                        MsgBox(Err.Description, MsgBoxStyle.Critical)
                    End Try
                End If
            Next
            LoadFlg = False
            TxtRepHead.Text = FillArr(i)
            TxtRepHead2.Text = FillArr(i + 1)
            TxtRepHead3.Text = FillArr(i + 2)
            TxtFlName.Text = CmbFlLst.Text
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ChlColAll_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ChlColAll.CheckedChanged
        Dim PrIn As Integer = 1
        ' When checked, every visible row is selected and renumbered 1, 2, 3 in row order, with
        ' auto-numbering suppressed. When unchecked, every row is deselected, and CellValueChanged
        ' then resets their indices to 0.
        For i = 0 To DGrdColLst.Rows.Count - 1
            If ChlColAll.Checked Then
                If DGrdColLst.Rows(i).Visible Then
                    LoadFlg = True
                    DGrdColLst.Item(0, i).Value = True
                    DGrdColLst.Item("ColPrnInd", i).Value = PrIn
                    PrIn = PrIn + 1
                End If
            Else
                DGrdColLst.Item(0, i).Value = False
            End If
        Next
        LoadFlg = False

    End Sub
    ''' <summary>
    ''' Lists saved formats by bare file name and leaves out files with the ".Qry" extension.
    ''' </summary>
    Private Sub FillFileLst()
        CmbFlLst.Items.Clear()
        Dim FiCount, FileNam As String
        If My.Computer.FileSystem.DirectoryExists(FilePath) Then
            FiCount = My.Computer.FileSystem.GetFiles(FilePath).Count
            For i = 0 To FiCount - 1
                FileNam = My.Computer.FileSystem.GetFiles(FilePath).Item(i)
                If Not My.Computer.FileSystem.GetFileInfo(FileNam).Extension = ".Qry" Then
                    FileNam = Mid(FileNam, FileNam.LastIndexOf("\") + 2, FileNam.Length - +FileNam.LastIndexOf("\"))
                    CmbFlLst.Items.Add(FileNam)
                End If
            Next
        ElseIf Not My.Computer.FileSystem.DirectoryExists(FilePath) Then
            If Not IsNothing(FilePath) Then
                My.Computer.FileSystem.CreateDirectory(FilePath)
            End If
        End If
    End Sub

    Private Sub DGrdColLst_CellEndEdit(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrdColLst.CellEndEdit
        ' Typed values are normalised with Val.
        If DGrdColLst.Columns("ColPrnInd").Index = DGrdColLst.CurrentCell.ColumnIndex Or DGrdColLst.Columns("ColWdth").Index = DGrdColLst.CurrentCell.ColumnIndex Then
            If DGrdColLst.Columns("ColPrnInd").Index = DGrdColLst.CurrentCell.ColumnIndex Then
                DGrdColLst.Item("ColPrnInd", DGrdColLst.CurrentRow.Index).Value = Val(DGrdColLst.Item("ColPrnInd", DGrdColLst.CurrentRow.Index).Value)
                ' The count includes the edited row itself. For example, if rows hold 1, 2 and 3
                ' and the user types 2 in the third row, the count is 2, so the cell is reset to
                ' 0. CellValueChanged then calls GetPrnInd, which gives it the largest other index
                ' plus one.
                Dim ChCol As Double = DGrdColLst.Item("ColPrnInd", DGrdColLst.CurrentRow.Index).Value
                Dim cnt As Integer = 0
                For i As Integer = 0 To DGrdColLst.Rows.Count - 1
                    If ChCol = DGrdColLst.Item(DGrdColLst.CurrentCell.ColumnIndex, i).Value Then cnt = cnt + 1
                Next
                If cnt > 1 Then DGrdColLst.Item(DGrdColLst.CurrentCell.ColumnIndex, DGrdColLst.CurrentRow.Index).Value = 0
            End If
            If DGrdColLst.Columns("ColWdth").Index = DGrdColLst.CurrentCell.ColumnIndex Then DGrdColLst.Item("ColWdth", DGrdColLst.CurrentRow.Index).Value = Val(DGrdColLst.Item("ColWdth", DGrdColLst.CurrentRow.Index).Value)
        End If

    End Sub
    ''' <summary>
    ''' Column 0 is treated as the selection column here and in the other handlers.
    ''' </summary>
    Private Sub DGrdColLst_CellValueChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DGrdColLst.CellValueChanged
        If Not LoadFlg Then
            ' A selected row whose print index is 0 is given the next free index.
            If Val(DGrdColLst.Item("ColPrnInd", e.RowIndex).Value) = 0 Then GetPrnInd()
        End If
        LblStrLen.Text = 0
        For i As Integer = StCnt To DGrdColLst.Rows.Count - 1
            If DGrdColLst.Item(0, i).Value = True Then
                LblStrLen.Text = Val(LblStrLen.Text) + Val(DGrdColLst.Item("ColWdth", i).Value.ToString)
            Else
                ' The equality guard stops the re-raised change event from writing 0 again, which
                ' would otherwise recurse indefinitely.
                If Not Object.Equals(DGrdColLst.Item("ColPrnInd", i).Value, 0) Then DGrdColLst.Item("ColPrnInd", i).Value = 0
            End If
        Next
        ' The total width picks the printer mode. For selected widths of 30, 25 and 28 the total
        ' is 83, which falls in the "Normal(12)" band; anything above 88 uses compressed mode.
        If Val(LblStrLen.Text) <= 78 Then
            LblStrTy.Text = "Normal"
            BillPrnt.OnMode = ""
            BillPrnt.OffMode = ""
        ElseIf Val(LblStrLen.Text) <= 88 Then
            LblStrTy.Text = "Normal(12)"
            BillPrnt.OnMode = BillPrnt.C12On
            BillPrnt.OffMode = BillPrnt.C12Off
        ElseIf Val(LblStrLen.Text) > 88 Then
            LblStrTy.Text = "Compress"
            BillPrnt.OnMode = BillPrnt.CompOn
            BillPrnt.OffMode = BillPrnt.CompOff
        End If
    End Sub

    Private Sub BtnEntry_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnEntry.Click
        TxtRepHead.Focus()

    End Sub
    Private Sub DGrdColLst_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DGrdColLst.KeyDown
        If Not DGrdColLst.Columns("ColPrnInd").Index = DGrdColLst.CurrentCell.ColumnIndex Or Not DGrdColLst.Columns("ColWdth").Index = DGrdColLst.CurrentCell.ColumnIndex Then
            ' Space toggles the current row's selection, and selecting a row also gives it the
            ' next print index.
            If e.KeyCode = Keys.Space Then
                If DGrdColLst.Item(0, DGrdColLst.CurrentRow.Index).Value = True Then
                    DGrdColLst.Item(0, DGrdColLst.CurrentRow.Index).Value = False
                Else
                    DGrdColLst.Item(0, DGrdColLst.CurrentRow.Index).Value = True
                    GetPrnInd()
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Gives the current row, if it is selected, one more than the highest print index among the
    ''' other selected rows. For example, if the others hold 1, 2 and 5, it gets 6.
    ''' </summary>
    Public Sub GetPrnInd()
        If DGrdColLst.Item(0, DGrdColLst.CurrentRow.Index).Value = True Then
            Dim CRowi As Integer = DGrdColLst.CurrentRow.Index : Dim cnt As Integer = 0
            For i As Integer = 0 To DGrdColLst.Rows.Count - 1
                If Not DGrdColLst.CurrentRow.Index = i And DGrdColLst.Item("ColSel", i).Value = True And cnt < Val(DGrdColLst.Item("ColPrnInd", i).Value) Then
                    cnt = Val(DGrdColLst.Item("ColPrnInd", i).Value)
                End If
            Next
            DGrdColLst.Item("ColPrnInd", CRowi).Value = cnt + 1
        End If

    End Sub

    ''' <summary>
    ''' An empty name sends focus back to the name box. Declining to overwrite leaves the existing
    ''' file unchanged.
    ''' </summary>
    Private Sub btnSaveFormat_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnSaveFormat.Click
        If TxtFlName.Text.Trim = "" Then
            TxtFlName.Focus() : Exit Sub
        End If
        Dim ColLst As Object() = Nothing
        Dim StrArr As String() = GetFormatString(ColLst)

        Dim WriteFormat As String
        WriteFormat = FilePath & "\" & TxtFlName.Text
        Dim NewFile As Boolean = True
        If My.Computer.FileSystem.FileExists(WriteFormat) Then
            If MsgBox("PRINT FORMAT" & Chr(13) & Chr(10) & WriteFormat & Chr(13) & Chr(10) & "is already Exist !" & Chr(13) & Chr(10) & "Would you like to Overwrite ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                My.Computer.FileSystem.DeleteFile(WriteFormat)
            Else
                NewFile = False
                TxtFlName.Focus()
            End If
        End If
        If NewFile = True Then
            IO.File.WriteAllLines(WriteFormat, StrArr)
            FillFileLst()
            ' Reselecting the saved name reloads the file through SelectedIndexChanged.
            CmbFlLst.SelectedIndex = CmbFlLst.FindString(TxtFlName.Text)
            DGrdColLst.Focus()
        End If

    End Sub
    ''' <summary>
    ''' Returns one format line per grid row plus the three headings. The layout matches what
    ''' CmbFlLst_SelectedIndexChanged reads, and entries below StCnt stay Nothing. ColLst is rebuilt
    ''' as a 6-field list (name, selected, caption, width, print index, heading), packed so that
    ''' entry n holds print index n+1.
    ''' </summary>
    Private Function GetFormatString(ByRef ColLst() As Object) As String()
        Dim StrFormat(DGrdColLst.Rows.Count + 2) As String
        Dim SNo As Integer
        For i = StCnt To DGrdColLst.Rows.Count - 1
            ReDim Preserve ColLst(i)
            ColLst(i) = New Object(5) {}
            ' Once the header-cell row is present, grid row i maps to source column i-1.
            SNo = IIf(RowHead And i <> StCnt, i - 1, i)
            ColLst(i)(0) = IIf(RowHead And i = StCnt, DGrdColLst.Item("ColNm", i).Value.ToString.Trim, DGrdCom.Columns(SNo).Name)
            ColLst(i)(1) = DGrdColLst.Item("ColSel", i).Value
            ColLst(i)(2) = DGrdColLst.Item("ColNm", i).Value.ToString.Trim
            ColLst(i)(3) = Val(DGrdColLst.Item("ColWdth", i).Value.ToString)
            ColLst(i)(4) = Val(DGrdColLst.Item("ColPrnInd", i).Value.ToString)
            ColLst(i)(5) = DGrdColLst.Item("ColHead", i).Value.ToString.Trim
            StrFormat(i) = GeneralFun.padright(ColLst(i)(0), 25, " ") & GeneralFun.padright(IIf(DGrdColLst.Item("ColSel", i).Value = True, 1, 0), 2, " ") & GeneralFun.padleft(Val(DGrdColLst.Item("ColWdth", i).Value.ToString), 2, " ") & GeneralFun.padleft(Val(DGrdColLst.Item("ColPrnInd", i).Value.ToString), 3, " ") & GeneralFun.padright(DGrdColLst.Item("ColHead", i).Value, 30, " ")
        Next

        Dim CLst As Object() = ColLst.Clone
        Dim ColNo As Integer = 1
        ColLst = Nothing
        Dim NwCNo As Integer
        For i = StCnt To CLst.Length - 1
            ' Looks up the row whose field 4 (the print index) equals ColNo; a result of -1 means
            ' no row has that index.
            NwCNo = BillPrnt.AScan(CLst, 4, ColNo)
            If NwCNo <> -1 Then
                If CLst(NwCNo)(1) = True Then
                    ReDim Preserve ColLst(ColNo - 1)
                    ColLst(ColNo - 1) = New Object(5) {}
                    ColLst(ColNo - 1)(0) = CLst(NwCNo)(0)
                    ColLst(ColNo - 1)(1) = CLst(NwCNo)(1)
                    ColLst(ColNo - 1)(2) = CLst(NwCNo)(2)
                    ColLst(ColNo - 1)(3) = CLst(NwCNo)(3)
                    ColLst(ColNo - 1)(4) = CLst(NwCNo)(4)
                    ColLst(ColNo - 1)(5) = CLst(NwCNo)(5)
                    ' A non-blank custom heading replaces the column caption.
                    ColLst(ColNo - 1)(2) = IIf(ColLst(ColNo - 1)(5).ToString.Trim = "", ColLst(ColNo - 1)(2), ColLst(ColNo - 1)(5))
                    ColNo = ColNo + 1
                End If
            Else
                ' When no row carries the next index, a selected row adds an empty entry of width
                ' 0, so ColNo still advances.
                If CLst(i)(1) = True Then
                    ReDim Preserve ColLst(ColNo - 1)
                    ColLst(ColNo - 1) = New Object(5) {}
                    ColLst(ColNo - 1)(3) = 0
                    ColNo = ColNo + 1
                End If
            End If
        Next
        StrFormat(DGrdColLst.Rows.Count) = TxtRepHead.Text
        StrFormat(DGrdColLst.Rows.Count + 1) = TxtRepHead2.Text
        StrFormat(DGrdColLst.Rows.Count + 2) = TxtRepHead3.Text
        Return StrFormat
    End Function

    Private Sub btnGrid_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnGrid.Click
        DGrdColLst.Focus()

    End Sub
End Class
