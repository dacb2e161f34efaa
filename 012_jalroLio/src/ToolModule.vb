' Shared Windows Forms helpers and program-wide settings: public paths, email options, integer
' category codes, a state-name list and routines for keyboard navigation, clearing input fields,
' incremental grid search, placing child forms and filling a state combo. Several routines talk
' through public module fields rather than return values. GetParent only ever adds to tmptop and
' tmpleft, so they must be zeroed before a fresh measurement. The grid search is split:
' ClearSearchTB records the clicked cell and empties the search box when the column changes,
' DGrdForSearch builds the search text from key presses, and check4Search selects the first
' matching cell in the column.
Option Explicit On

Imports jalroLio.Tools

Public Module ToolModule
#Region "Declarations"
    Private WidthRatio As Double
    Private HeightRatio As Double

    ''' <summary>
    ''' The category codes are not contiguous (4, 12 and 14 are skipped), so they cannot be treated
    ''' as a range.
    ''' </summary>
    Public Const INDIVIDUAL As Integer = 1
    Public Const HUF_NORMAL As Integer = 2
    Public Const HUF_SPECIFIED As Integer = 3
    Public Const FIRM_NONPROFESSION As Integer = 5
    Public Const FIRM_PROFESSION As Integer = 6
    Public Const AOP As Integer = 7
    Public Const TRUST As Integer = 8
    Public Const BOI As Integer = 9
    Public Const AJP As Integer = 10
    Public Const CO_OPERATIVE As Integer = 11
    Public Const COMPANY_DOMESTIC As Integer = 13
    Public Const COMPANY_FOREIGN As Integer = 15
    Public Const L_AUTHORITY As Integer = 16
    Public Const MINORS As Integer = 17

    ''' <summary>
    ''' ClearSearchTB writes rowindex, colindex and PrevColid; PrevColid is the column whose search
    ''' text was last reset.
    ''' </summary>
    Public rowindex As Integer
    Public colindex As Integer
    Public PrevColid As Integer
    ''' <summary>
    ''' Running offsets built up by GetParent; nothing here resets them.
    ''' </summary>
    Public tmptop As Integer = 0
    Public tmpleft As Integer = 0
    Public tmprowid As Integer
    Public pcol As Integer

    Public ExcelPath As String = ""
    Public WordPath As String = ""
    Public Acrobat As String = ""
    Public WinZipPath As String = ""
    Public DefCity As String = ""
    Public DefState As String = ""
    Public DefPIN As String = ""
    Public OwnerEmail As String = ""
    Public OwnEmailPasswd As String = ""
    Public SMTPHost As String = ""
    Public SMTPPort As Integer = 25
    Public EmailDefSeting As Boolean = False
    Public EmailDelMethod As Integer = 0
    Public EmailSSL As Boolean = True
    Public EmailSpeDirNm As String = ""
    Public IsRevisedCopy As Boolean = False

    Public YearMDBname As String = "TAXMASTER"
    Public AssMDBName As String = "TAXDATA"

    Public EXEPATH As String = ""

    Public DATAPATH As String = ""

    Public YEARPATH As String = ""
    Public ASSPATH As String = ""


    Public eSUPPORTPATH As String = ""
    Public SRVSUPPORTPATH As String = ""
    Public ADTSUPPORTPATH As String = ""
    Public TXTDATAPATH As String = ""
    Public PREREPPATH As String = ""
    Public REPORTPATH As String = ""
    Public PREVYEARPATH As String = ""

    Public AssStatus As Integer = 1
    Public Mconstr As String = "" : Public Yconstr As String = ""
    ''' <summary>
    ''' Index 0 is an empty string, so a combo filled by FillStateList starts with a blank entry,
    ''' and ClearText's reset to index 0 leaves it blank.
    ''' </summary>
    Public StateArr() As String = {"", "ANDAMAN AND NICOBAR ISLANDS", "ANDHRA PRADESH", "ARUNACHAL PRADESH", "ASSAM", "BIHAR", "CHANDIGARH", _
                               "DADRA & NAGAR HAVELI", "DAMAN & DIU", "DELHI", "GOA", "GUJARAT", "HARYANA", "HIMACHAL PRADESH", "JAMMU & KASHMIR", _
                               "KARNATAKA", "KERALA", "LAKHSWADEEP", "MADHYA PRADESH", "MAHARASHTRA", "MANIPUR", "MEGHALAYA", "MIZORAM", "NAGALAND", _
                               "ORISSA", "PONDICHERRY", "PUNJAB", "RAJASTHAN", "SIKKIM", "TAMILNADU", "TRIPURA", "UTTAR PRADESH", "WEST BENGAL", _
                               "CHHATISHGARH", "UTTARANCHAL", "JHARKHAND", "TELANGANA", "OTHERS"}
#End Region

#Region "GetParent"
    ''' <summary>
    ''' Walks up the parent chain, adding each parent's Top and Left, and 2 more per level when
    ''' AddFlag is set; the control's own position is not added. Example: a control in a panel at
    ''' Top 10, Left 20 on a form at Top 100, Left 50, with AddFlag, gives tmptop 10+2+100+2 = 114
    ''' and tmpleft 20+2+50+2 = 74.
    ''' </summary>
    Public Sub GetParent(ByRef cntrl As Control, Optional ByVal AddFlag As Boolean = False)
        ' The walk stops by name, so it ends at the form, after the form's own position has been
        ' added. A nested control that shares the form's name ends it early.
        If cntrl.FindForm.Name = cntrl.Name Then Exit Sub
        If Not cntrl.Parent.IsDisposed = True Then
            If cntrl.Parent.Controls.Count > 0 Then
                tmptop += cntrl.Parent.Top
                tmpleft += cntrl.Parent.Left
                If AddFlag Then
                    tmptop += 2
                    tmpleft += 2
                End If
                GetParent(cntrl.Parent, AddFlag)
            End If
        End If
    End Sub
#End Region

#Region "KeyDown"
    ''' <summary>
    ''' ControlName is late-bound and matched by exact type name, so subclasses of these controls
    ''' get no handling.
    ''' </summary>
    Public Sub ControlKeyDown(ByVal ControlName As Object, ByVal e As KeyEventArgs)
        If UCase(ControlName.GetType().ToString()) = UCase("System.Windows.Forms.ComboBox") Then
            ' The first item's Up moves to the previous control and the last item's Down to the
            ' next. With a single item, only the Up case can fire because of the ElseIf.
            If ControlName.SelectedIndex = 0 Then
                If e.KeyCode = Keys.Up Then My.Computer.Keyboard.SendKeys("+{TAB}")
            ElseIf ControlName.SelectedIndex = ControlName.Items.Count - 1 Then
                If e.KeyCode = Keys.Down Then My.Computer.Keyboard.SendKeys("{TAB}")
            End If
            If Not ControlName.DroppedDown Then
                ' On a closed list, Enter is swallowed and turned into a move to the next control,
                ' and Space opens the list.
                If e.KeyCode = Keys.Enter Then
                    e.Handled = True
                    My.Computer.Keyboard.SendKeys("{TAB}")
                ElseIf e.KeyCode = Keys.Space Then
                    ControlName.DroppedDown = True
                End If
            ElseIf ControlName.DroppedDown Then
                If e.KeyCode = Keys.Escape Then
                    e.Handled = True
                    ControlName.DroppedDown = False
                ElseIf e.KeyCode = Keys.Enter Then
                    ControlName.DroppedDown = False
                End If
            End If
        ElseIf UCase(ControlName.GetType().ToString()) = UCase("System.Windows.Forms.CheckBox") _
        Or UCase(ControlName.GetType().ToString()) = UCase("System.Windows.Forms.RadioButton") _
        Or UCase(ControlName.GetType().ToString()) = UCase("System.Windows.Forms.MaskedTextBox") _
        Or UCase(ControlName.GetType().ToString()) = UCase("System.Windows.Forms.NumericUpDown") Then
            ' These keys are not marked handled; the control still gets them after the focus move
            ' is sent.
            Select Case e.KeyCode
                Case Keys.Enter, Keys.Down
                    My.Computer.Keyboard.SendKeys("{TAB}")
                Case Keys.Up
                    My.Computer.Keyboard.SendKeys("+{TAB}")
            End Select
        End If
    End Sub
#End Region

#Region "ClearText"
    ''' <summary>
    ''' With pnl given, only a top-level form control whose Name equals pnl.Name is cleared,
    ''' together with its descendants. A panel nested deeper is never matched.
    ''' </summary>
    Public Sub ClearText(ByRef frm As Form, Optional ByRef pnl As Panel = Nothing)
        For i As Integer = 0 To frm.Controls.Count - 1
            If IsNothing(pnl) Then FindTxt(frm.Controls(i)) : Continue For
            If frm.Controls(i).Name = pnl.Name Then FindTxt(frm.Controls(i))
        Next
    End Sub

    ''' <summary>
    ''' Empties text inputs, matched by exact type name, and resets combos to their first item. It
    ''' then recurses into every child, so containers at any depth are cleared.
    ''' </summary>
    Private Sub FindTxt(ByRef cntrl As Control)
        If (cntrl.GetType().ToString() = "System.Windows.Forms.TextBox" _
        Or cntrl.GetType().ToString() = "System.Windows.Forms.MaskedTextBox" _
        Or cntrl.GetType().ToString() = "jalroLio.Tools.MyTextbox" _
        Or cntrl.GetType().ToString() = "jalroLio.Tools.MyDate") Then
            cntrl.Text = ""
        ElseIf cntrl.GetType().ToString() = "System.Windows.Forms.ComboBox" Then
            Dim txt As New ComboBox
            txt = CType(cntrl, ComboBox)
            txt.Text = ""
            If txt.Items.Count > 0 Then txt.SelectedIndex = 0
            cntrl = CType(txt, ComboBox)
        End If
        If cntrl.Controls.Count > 0 Then
            For i As Integer = 0 To cntrl.Controls.Count - 1
                FindTxt(cntrl.Controls(i))
            Next
        End If
    End Sub
#End Region

#Region "Text Search of DGV"

    ''' <summary>
    ''' When txtsearch1 is omitted, setting its Text throws and the empty Catch swallows it.
    ''' PrevColid and txtsearch are already updated by then, so only the second box is skipped.
    ''' </summary>
    Public Sub ClearSearchTB(ByRef e As System.Windows.Forms.DataGridViewCellEventArgs, ByRef txtsearch As Object, Optional ByRef txtsearch1 As System.Windows.Forms.TextBox = Nothing)
        Try
            rowindex = e.RowIndex
            colindex = e.ColumnIndex
            If PrevColid <> colindex Then
                '############## TEXT SEARCH ############
                PrevColid = colindex
                txtsearch.Text = ""
                txtsearch1.Text = ""
                '############## TEXT SEARCH ############
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Backspace (8) drops the last character, Enter, Escape and Tab are ignored, and any other
    ''' character is appended in upper case.
    ''' </summary>
    Public Sub DGrdForSearch(ByVal CharVl As Char, ByVal TxtBx As Object)
        If Asc(CharVl) = 8 Then
            ' An empty string equals Nothing here, so Backspace on an empty box does nothing
            ' instead of asking Mid for length -1.
            If (TxtBx.Text) <> Nothing Then
                TxtBx.Text = Mid(CStr(TxtBx.Text), 1, CInt(TxtBx.Text.Length - 1))
            End If
            Exit Sub
        End If
        If Not (Asc(CharVl) = 13 Or Asc(CharVl) = 27 Or Asc(CharVl) = 9) Then
            Dim TmpStr As Object
            TmpStr = TxtBx
            TmpStr.Text = TmpStr.Text + UCase(CharVl)
        End If
    End Sub

    ''' <summary>
    ''' Clears the selection and selects the first cell in ColId that starts with the search text,
    ''' or equals it when SearchExct is set, ignoring case. Example: text "AB" matches "Abc",
    ''' because Mid("Abc", 1, 2) is "Ab". Shorter cells are compared whole. If nothing matches, the
    ''' grid is left with no selection.
    ''' </summary>
    Public Sub check4Search(ByRef dgview As DataGridView, ByRef ColId As Integer, ByRef TxtBx As Object, Optional ByVal TrimFlg As Boolean = False, Optional ByVal SearchExct As Boolean = False)
        Dim i As Integer, TmpStr As String
        ' Only this emptiness test trims the search text; the comparisons use it untrimmed.
        If TxtBx.Text.Trim <> "" Then
            TmpStr = ""
            Try
                For i = 0 To dgview.Rows.Count - 1
                    dgview.ClearSelection()
                    If TrimFlg Then
                        ' A cell holding Nothing throws here, and the Catch ends the search with
                        ' no selection.
                        TmpStr = dgview.Rows(i).Cells(ColId).Value.ToString.Trim
                    Else
                        TmpStr = CStr(dgview.Rows(i).Cells(ColId).Value)
                    End If
                    If SearchExct Then
                        If TxtBx.Text.ToUpper = TmpStr.ToUpper Then
                            dgview.Item(ColId, i).Selected = True
                            Exit For
                        End If
                    Else
                        If TxtBx.Text.ToUpper = Mid(TmpStr, 1, CInt(TxtBx.Text.Length)).ToUpper Then
                            dgview.Item(ColId, i).Selected = True
                            Exit For
                        End If
                    End If
                Next
            Catch : End Try
        End If
    End Sub
#End Region

#Region "SetChildOfMdiParent"

    ''' <summary>
    ''' Skins the new form, then gives it the size, MDI parent and Top of the form that hosts the
    ''' grid. That form is tried as the grid's grandparent first, then one level higher when the
    ''' cast throws.
    ''' </summary>
    Public Sub SetChildOfMdiParent(ByRef DGrdNm As DataGridView, ByRef SetFrmNm As Form)
        SkinTool.Form_Skin(SetFrmNm, True)

        Try
            Dim FrmNm1 As Form = Nothing
            Try
                FrmNm1 = DirectCast(DGrdNm.Parent.Parent(), Form)
            Catch
                FrmNm1 = DirectCast(DGrdNm.Parent.Parent.Parent, Form)
            End Try
            If Not IsNothing(FrmNm1) Then
                SetFrmNm.Size = FrmNm1.Size
                SetFrmNm.MdiParent = FrmNm1.MdiParent
                SetFrmNm.Top = FrmNm1.Top
            End If
        Catch
            ' Used when neither ancestor is a Form, so only the vertical position is matched.
            SetFrmNm.Top = DGrdNm.Parent.Top
        End Try
    End Sub
#End Region

#Region "Display of States in Tool Level : Parameters"
    Public Sub FillStateList(ByRef Cboname As ComboBox)
        Try
            ' The combo is refilled from scratch, so item indexes stay equal to StateArr indexes.
            Cboname.Items.Clear()
            For i As Integer = 0 To StateArr.Length - 1
                Cboname.Items.Add(StateArr(i))
            Next
        Catch
            MsgBox("ERR/TOOL/002" & vbCrLf & Err.Description, MsgBoxStyle.Critical, Err.Source)
        End Try
    End Sub
#End Region

End Module
