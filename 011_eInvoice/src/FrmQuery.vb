''' <summary>
''' Dialog that builds one filter condition for a column chosen elsewhere and splices the
''' accumulated conditions into a base SQL query. The column's index comes from colindex, and its
''' QryColArr row supplies the field name at 0, a type code at 1 and a caption at 2. Load disables
''' Qfrm, copies the index and calls Show_Combo to fill the operator list. OK runs MakeQStr, which
''' validates the inputs and appends a condition to the shared GeneralFun list, then inserts the
''' combined text before any GROUP BY or ORDER BY and stores the result in RetQueryStr. Closing
''' re-enables Qfrm, and Show All clears every stored condition.
''' </summary>
Public Class FrmQuery

    Sub New()
        InitializeComponent()

    End Sub


    ''' <summary>
    ''' Form disabled while this dialog is open and re-enabled in FormClosing.
    ''' </summary>
    Public Qfrm As New Form
    ''' <summary>
    ''' Class-level loop counter reused by MakeQStr and chk_showCond_CheckedChanged to rebuild the
    ''' combined condition.
    ''' </summary>
    Dim i As Integer = 0
    Dim j As Integer = 0
    
    Dim row As Integer = 0
    Dim col As Integer = 0

    ''' <summary>
    ''' Row of QryColArr being queried, copied from colindex in Load; every type and operator
    ''' decision reads QryColArr(tempcol, 1).
    ''' </summary>
    Dim tempcol As Integer = 0
    Dim temprow As Integer = 0
    Public mdiFLG As Boolean = False
    Dim dateFlag As Boolean
    Dim DateCondition As String
    Public OldRetQueryStr As String = ""
    Public HlpFlg As Boolean = False
    ''' <summary>
    ''' Selects the legend shown by SetHlpTxt: 1 and 2 match ASSSTATUS and RETSTATUS, and any other
    ''' value shows no legend.
    ''' </summary>
    Public HlpType As Integer = 0
    'Help Fields
    Public ReadOnly ASSSTATUS = 1
    Public ReadOnly RETSTATUS = 2

    ''' <summary>
    ''' Parses with the current culture and rewrites with the invariant culture, so the SQL always
    ''' uses a dot decimal and no grouping; under a comma-decimal culture "1.234,5" becomes
    ''' "1234.5". Returns False on text that is not a number, leaving result unset.
    ''' </summary>
    Private Function ToQueryNumber(ByVal value As String, ByRef result As String) As Boolean
        Dim number As Decimal
        If Decimal.TryParse(Trim(value), Globalization.NumberStyles.Number, Globalization.CultureInfo.CurrentCulture, number) Then
            result = number.ToString(Globalization.CultureInfo.InvariantCulture)
            Return True
        End If
        Return False
    End Function

    ''' <summary>
    ''' Converted dates are wrapped in # delimiters later, so a date string that already contains #
    ''' is refused.
    ''' </summary>
    Private Function IsQueryDateText(ByVal value As String) As Boolean
        Return InStr(value, "#") = 0
    End Function
    ''' <summary>
    ''' Validates the inputs for the current column type, builds one condition, appends it to
    ''' qPrevious_Query and rebuilds Prev_Cond_Str from every stored condition. Returns False, with
    ''' focus moved to the bad field, when input is missing or unparsable.
    ''' </summary>
    Private Function MakeQStr() As Boolean
        Try
            Dim TextStr_Tx1 As String = "", TextStr_Tx2 As String = ""
            Dim DateStr As String = ""
            Dim Operator_tx As String = ""

            GeneralFun.StrCondition = ""
            If cbo_operator.Text = "" Then
                MsgBox("PLEASE SELECT ANY OPERATOR FOR QUERY ...!!!", MsgBoxStyle.Information, "OPERATOR MISSING")
                cbo_operator.Focus()
                Return False
            Else
                ' Spaces are added around the operator only when the operator box is visible, so
                ' symbols such as "=" do not run into the field name or value.
                If cbo_operator.Visible = True Then
                    Operator_tx = " " + cbo_operator.Text + " "
                Else
                    Operator_tx = cbo_operator.Text
                End If
            End If

            'IF THE DATATYPE IS CHARACTER THEN
            If GeneralFun.QryColArr(tempcol, 1) = "C" Then
                If cbo_operator.SelectedItem = "LIKE" Then
                    If txt_value.Text = "" Then
                        MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                        txt_value.Focus()
                        Return False
                    Else
                        TextStr_Tx1 = txt_value.Text
                        ' Single quotes are doubled so the value stays one SQL literal; entering
                        ' O'Brien gives name LIKE '%O''Brien%'.
                        StrCondition = GeneralFun.QryColArr(tempcol, 0) + " LIKE '%" + Trim(TextStr_Tx1).Replace("'", "''") + "%' "
                    End If
                Else
                    If txt_value.Text = "" Then
                        MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                        txt_value.Focus()
                        Return False
                    Else
                        TextStr_Tx1 = txt_value.Text
                        StrCondition = GeneralFun.QryColArr(tempcol, 0) & Operator_tx & "'" & Trim(TextStr_Tx1).Replace("'", "''") & "' "

                    End If
                End If
            ElseIf GeneralFun.QryColArr(tempcol, 1) = "N" Then
                'IF OPERATOR IS BETWEEN THEN
                If cbo_operator.SelectedItem = "BETWEEN" Then
                    ' Empty From and To together are refused; when only one bound is given the
                    ' range becomes open-ended below.
                    If txt_fromval.Text = "" And txt_Toval.Text = "" Then
                        MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                        txt_fromval.Focus()
                        Return False
                    ElseIf txt_fromval.Text = "" And txt_Toval.Text <> "" Then
                        If Not ToQueryNumber(txt_Toval.Text, TextStr_Tx2) Then
                            MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                            txt_Toval.Focus()
                            Return False
                        End If
                        ' With only a To value the bound is strict: To = 100 gives field < 100,
                        ' not <= as BETWEEN would.
                        GeneralFun.StrCondition = GeneralFun.QryColArr(tempcol, 0) + " < " + Trim(TextStr_Tx2)

                    ElseIf txt_fromval.Text <> "" And txt_Toval.Text = "" Then
                        If Not ToQueryNumber(txt_fromval.Text, TextStr_Tx1) Then
                            MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                            txt_fromval.Focus()
                            Return False
                        End If
                        ' With only a From value the bound is strict as well: From = 10 gives
                        ' field > 10.
                        GeneralFun.StrCondition = GeneralFun.QryColArr(tempcol, 0) + " > " + Trim(TextStr_Tx1)
                    Else
                        If Not ToQueryNumber(txt_fromval.Text, TextStr_Tx1) Then
                            MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                            txt_fromval.Focus()
                            Return False
                        End If
                        If Not ToQueryNumber(txt_Toval.Text, TextStr_Tx2) Then
                            MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                            txt_Toval.Focus()
                            Return False
                        End If


                        StrCondition = GeneralFun.QryColArr(tempcol, 0) & " BETWEEN " & Trim(TextStr_Tx1) & " AND " & Trim(TextStr_Tx2)
                    End If
                Else
                    If txt_value.Text = "" Then
                        MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                        txt_value.Focus()
                        Return False
                    Else
                        If Not ToQueryNumber(txt_value.Text, TextStr_Tx1) Then
                            MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                            txt_value.Focus()
                            Return False
                        End If
                        GeneralFun.StrCondition = GeneralFun.QryColArr(tempcol, 0) & Operator_tx & Trim(TextStr_Tx1)
                    End If
                End If
            End If


            ' Date columns are handled in a separate If after the C/N chain; since each type code
            ' is a single value, only one of the two chains builds a condition.
            If GeneralFun.QryColArr(tempcol, 1) = "D" Then

                If cbo_operator.SelectedItem = "BETWEEN" Then
                    If txt_fromval.Text = "" And txt_Toval.Text = "" Then
                        MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                        txt_fromval.Focus()
                        Return False
                    ElseIf txt_fromval.Text = "" And txt_Toval.Text <> "" Then
                        DateStr = GetDateStrInSysFormat(txt_Toval.Text)
                        If Not IsQueryDateText(DateStr) Then
                            MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                            txt_Toval.Focus()
                            Return False
                        End If
                        ' Open date ranges keep their end day, unlike the numeric case: only To
                        ' gives <=, only From gives >=.
                        GeneralFun.StrCondition = GeneralFun.QryColArr(tempcol, 0) + " <= #" + DateStr + "#"

                    ElseIf txt_fromval.Text <> "" And txt_Toval.Text = "" Then
                        TextStr_Tx1 = GetDateStrInSysFormat(txt_fromval.Text)
                        If Not IsQueryDateText(TextStr_Tx1) Then
                            MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                            txt_fromval.Focus()
                            Return False
                        End If
                        GeneralFun.StrCondition = GeneralFun.QryColArr(tempcol, 0) + " >= #" + TextStr_Tx1 + "#"
                    Else
                        TextStr_Tx1 = GetDateStrInSysFormat(txt_fromval.Text)
                        TextStr_Tx2 = GetDateStrInSysFormat(txt_Toval.Text)
                        If Not IsQueryDateText(TextStr_Tx1) Then
                            MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                            txt_fromval.Focus()
                            Return False
                        End If
                        If Not IsQueryDateText(TextStr_Tx2) Then
                            MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                            txt_Toval.Focus()
                            Return False
                        End If

                        StrCondition = GeneralFun.QryColArr(tempcol, 0) & " BETWEEN #" & TextStr_Tx1 & "# AND #" & TextStr_Tx2 & "#"

                    End If
                Else
                    If Me.txt_value.Text = "" Then
                        ' A blank date with a single operator matches either of the two DateModule
                        ' null-date values, joined by OR.
                        StrCondition = GeneralFun.QryColArr(tempcol, 0) + Operator_tx + "#" & DateModule.NullDate1 & "# OR " & GeneralFun.QryColArr(tempcol, 0) + Operator_tx + " #" & DateModule.NullDate2 + "#"
                    Else
                        DateStr = GetDateStrInSysFormat(Me.txt_value.Text)
                        If Not IsQueryDateText(DateStr) Then
                            MsgBox("PLEASE GIVE SUFFICIENT INFORMATION FOR THE QUERY ...!!!", MsgBoxStyle.Information, "ERROR")
                            txt_value.Focus()
                            Return False
                        End If
                        StrCondition = GeneralFun.QryColArr(tempcol, 0) & Operator_tx & "#" & DateStr & "#"
                    End If
                End If
            ElseIf GeneralFun.QryColArr(tempcol, 1) = "B" Then
                TextStr_Tx1 = cbo_operator.Text
                ' For type B no value box is read; the operator box text itself is used as the
                ' compared value.
                StrCondition = GeneralFun.QryColArr(tempcol, 0) + "=" & Trim(TextStr_Tx1)
            End If

            ' qcounter counts conditions added since the last clear; from the second one on, the
            ' chosen AND/OR connector is prefixed so the stored text can be concatenated directly.
            GeneralFun.qcounter = GeneralFun.qcounter + 1
            If GeneralFun.qcounter > 1 Then
                GeneralFun.StrCondition = " " + cbo_AndOr.Text + " " + GeneralFun.StrCondition + " "
            End If

            'qcounter = 0 means on Fresh condition SO need not to add the and/or/not condition
            'So add the condition to the collection object QPrevious queries
            GeneralFun.qPrevious_Query.Add(GeneralFun.StrCondition)

            'Make the condition string
            GeneralFun.Prev_Cond_Str = ""
            ' Each pass appends the next condition and, once there are two or more, wraps
            ' everything so far in parentheses, grouping left to right. With A then " AND B ":
            ' pass 0 gives " ( A ) ", pass 1 gives " (  ( A )  AND B  ) ".
            For i = 0 To GeneralFun.qcounter - 1
                GeneralFun.Prev_Cond_Str = GeneralFun.Prev_Cond_Str + GeneralFun.qPrevious_Query.Item(i).ToString
                If GeneralFun.qcounter > 1 Then
                    GeneralFun.Prev_Cond_Str = " ( " + GeneralFun.Prev_Cond_Str + " ) "
                End If
            Next

        Catch
            MsgBox("ERR/QUERY/001" + vbCrLf + Err.Description, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Runs only while QDB2FLAG2 is False. Starts again from the base queryStr each time, so
    ''' earlier clicks never stack; the combined condition holds all previous conditions.
    ''' </summary>
    Private Sub Btn_Ok_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_Ok.Click
        Try
            If QDB2FLAG2 = False Then
                MYQSTR = queryStr
                If MakeQStr() = True Then
                    Try
                        qFinal_Query_String = Prev_Cond_Str
                        StrCondition = Prev_Cond_Str
                        Dim OrderStr As String = ""
                        ' Keyword searches are case-sensitive and run before ToUpper, so only
                        ' uppercase ORDER and GROUP BY are split off.
                        If MYQSTR.IndexOf("ORDER") > -1 Then
                            Dim i As Integer = MYQSTR.IndexOf("ORDER")
                            ' Mid is 1-based, so i + 1 starts at the keyword, and a length past
                            ' the end returns the rest. For "SELECT * FROM T ORDER BY A", i = 16,
                            ' OrderStr is " ORDER BY A" and the query keeps "SELECT * FROM T ".
                            OrderStr = " " + Mid(MYQSTR, i + 1, MYQSTR.ToString.Length - 1)
                            MYQSTR = Mid(MYQSTR, 1, i)
                        End If
                        Dim GroupStr As String = ""
                        ' ORDER was removed first, so a GROUP BY placed before it is cut from what
                        ' remains and the two are re-appended in their original order.
                        If MYQSTR.IndexOf("GROUP BY") > -1 Then
                            Dim i As Integer = MYQSTR.IndexOf("GROUP BY")
                            GroupStr = " " + Mid(MYQSTR, i + 1, MYQSTR.ToString.Length - 1)
                            MYQSTR = Mid(MYQSTR, 1, i)
                        End If
                        ' Only the head is uppercased; the split-off GROUP BY and ORDER BY keep
                        ' their case.
                        MYQSTR = MYQSTR.ToUpper
                        ' An existing WHERE gets the new conditions joined with AND; otherwise a
                        ' WHERE clause is started.
                        If MYQSTR.IndexOf("WHERE") > -1 Then
                            MYQSTR = MYQSTR + " AND " + StrCondition
                        Else
                            MYQSTR = MYQSTR + " WHERE " & StrCondition
                        End If
                        MYQSTR += GroupStr
                        MYQSTR += OrderStr
                        ' IIf evaluates both branches before choosing, so the string concatenation
                        ' runs whether or not the date condition is used.
                        RetQueryStr = MYQSTR & IIf((qcounter >= 1) And (DateCondition <> ""), " AND " + DateCondition, "")
                        Me.Close()
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try

                End If
            End If
        Catch
            MsgBox("ERR/QUERY/002" + vbCrLf + Err.Description, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub btn_Cancel_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btn_Cancel.Click

        Me.Close()
        Exit Sub
    End Sub

    ''' <summary>
    ''' Fills the operator list for the column type and preselects the most likely one: LIKE for
    ''' text, BETWEEN for numbers and dates. Other type codes get no operators.
    ''' </summary>
    Public Sub Show_Combo()
        Try
            Label2.Text = QryColArr(tempcol, 2)
            cbo_operator.Items.Clear()
            ' The AND/OR box matters only when an earlier condition exists to join to.
            If GeneralFun.qcounter >= 1 Then
                cbo_AndOr.Visible = True
            End If
            If GeneralFun.QryColArr(tempcol, 1) = "C" Then
                cbo_operator.Items.Add("=")
                cbo_operator.Items.Add("<>")
                cbo_operator.Items.Add("LIKE")
                cbo_operator.SelectedIndex = 2
            ElseIf GeneralFun.QryColArr(tempcol, 1) = "N" Or GeneralFun.QryColArr(tempcol, 1) = "D" Then
                cbo_operator.Items.Add("BETWEEN")
                cbo_operator.Items.Add("=")
                cbo_operator.Items.Add("<>")
                cbo_operator.Items.Add("<")
                cbo_operator.Items.Add(">")
                cbo_operator.SelectedIndex = 0
            End If
        Catch
            MsgBox("ERR/QUERY/003" + vbCrLf + Err.Description, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the unfiltered base query. RetQueryStr is set after ClearAllConditions because that
    ''' call blanks it.
    ''' </summary>
    Private Sub Btn_ShowAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Btn_ShowAll.Click
        txt_Query.Text = ""
        txt_fromval.Text = ""
        txt_Toval.Text = ""
        txt_value.Text = ""
        GeneralFun.qcounter = 0
        ClearAllConditions()
        GeneralFun.RetQueryStr = queryStr
        Me.Close()
    End Sub

    ''' <summary>
    ''' Returns the shared query state to a fresh start: no stored conditions, counter zero and an
    ''' empty result string.
    ''' </summary>
    Public Sub ClearAllConditions()
        Try

            GeneralFun.RetQueryStr = ""
            GeneralFun.DgColFocusIndex = 0
            GeneralFun.qPrevious_Query.Clear()
            GeneralFun.Prev_Cond_Str = ""
            GeneralFun.qcounter = 0
            GeneralFun.qFinal_Query_String = ""
            txt_Query.Text = ""
        Catch
            MsgBox("ERR/QUERY/004" + vbCrLf + Err.Description, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Pairs with Load, which disables Qfrm; every close path, including Escape and Show All,
    ''' passes through here.
    ''' </summary>
    Private Sub FrmQuery_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Qfrm.Enabled = True
    End Sub

    ''' <summary>
    ''' Shortcut keys act only while their button or check box is visible, so they stay inactive in
    ''' the show-condition view.
    ''' </summary>
    Private Sub FrmQuery_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then
            Me.Close()
        ElseIf e.KeyCode = Keys.F10 And Btn_Ok.Visible = True Then
            Btn_Ok_Click(sender, e)
        ElseIf e.KeyCode = Keys.F2 And Btn_ShowAll.Visible = True Then
            Btn_ShowAll_Click(sender, e)
        ElseIf e.KeyCode = Keys.F8 And chk_showCond.Visible = True Then
            chk_showCond.Checked = Not chk_showCond.Checked
        End If
        ' Space opens the drop-down of whichever combo box has focus.
        If e.KeyCode = Keys.Space Then
            If cbo_AndOr.Focused = True Then
                cbo_AndOr.Focus()
                cbo_AndOr.DroppedDown = True
            ElseIf cbo_operator.Focused = True Then
                cbo_operator.Focus()
                cbo_operator.DroppedDown = True
            End If
        End If
    End Sub

    ''' <summary>
    ''' Show_Combo must run before the BETWEEN check below, since it sets the default operator that
    ''' decides which inputs are shown.
    ''' </summary>
    Private Sub FrmQuery_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            FormSkin.Form_Skin(CType(Me, Form))
            Me.CenterToScreen()
            dateFlag = False
            Qfrm.Enabled = False
            tempcol = colindex
            temprow = rowindex
            Me.Show_Combo()
            ' Defaults the connector to its first entry so a second condition always has one.
            Me.cbo_AndOr.SelectedIndex = 0

            If GeneralFun.QryColArr(tempcol, 1) = "System.Boolean" Then
                txt_value.Visible = False
            ElseIf cbo_operator.SelectedItem = "BETWEEN" Then
                Panel3.Visible = True
                txt_value.Visible = False
            Else
                txt_value.Visible = True
                Panel3.Visible = False
            End If
            ' Numeric columns put all three input boxes into the control library's TextBox input
            ' mode; other types use anyword.
            If UCase(QryColArr(tempcol, 1)) = "N" Then
                txt_value.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.TextBox
                txt_fromval.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.TextBox
                txt_Toval.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.TextBox
            Else
                txt_value.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.anyword
                txt_fromval.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.anyword
                txt_Toval.myFlag = myTOOL.melraRel.myTextbox1.VellenoTextbox.myFlag1.anyword

            End If
            SetHlpTxt()
            cbo_operator.Focus()
        Catch
            MsgBox("ERR/QUERY/" + Err.Description, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' The checked state switches to a read-only view of the combined condition, hiding the inputs
    ''' and buttons; unchecking restores them.
    ''' </summary>
    Private Sub chk_showCond_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chk_showCond.CheckedChanged
        Try
            If chk_showCond.Checked = True Then
                Panel3.Visible = False
                cbo_AndOr.Visible = False
                cbo_operator.Visible = False
                txt_Query.Visible = True
                Btn_ShowAll.Visible = False
                Btn_Ok.Visible = False
                btn_Cancel.Visible = False
                txt_Query.BringToFront()
            Else
                Btn_ShowAll.Visible = True
                Btn_Ok.Visible = True
                btn_Cancel.Visible = True
                Panel3.Visible = True
                ' The connector reappears only when a condition already exists.
                If GeneralFun.qcounter > 0 Then
                    cbo_AndOr.Visible = True
                Else
                    cbo_AndOr.Visible = False
                End If
                cbo_operator.Visible = True
                txt_Query.Visible = False

            End If

            ' Reapplies the single-value versus from/to layout, since the branches above force
            ' Panel3 visible.
            If GeneralFun.QryColArr(tempcol, 1) = "System.Boolean" Then
                txt_value.Visible = False
            ElseIf cbo_operator.SelectedItem = "BETWEEN" Then
                Panel3.Visible = True
                txt_value.Visible = False
            Else
                txt_value.Visible = True
                Panel3.Visible = False
            End If

            GeneralFun.Prev_Cond_Str = ""

            ' Rebuilds the combined text with the same nesting as MakeQStr, so the view matches
            ' what OK would use.
            For i = 0 To GeneralFun.qcounter - 1
                GeneralFun.Prev_Cond_Str = GeneralFun.Prev_Cond_Str + GeneralFun.qPrevious_Query(i).ToString()
                If GeneralFun.qcounter > 1 Then
                    GeneralFun.Prev_Cond_Str = " ( " + GeneralFun.Prev_Cond_Str + " ) "
                End If


            Next
            GeneralFun.qFinal_Query_String = GeneralFun.Prev_Cond_Str
            If chk_showCond.Checked = True Then
                Me.txt_Query.Visible = True
                Me.txt_Query.Text = GeneralFun.qFinal_Query_String
            Else
                Me.txt_Query.Visible = False
            End If
            cbo_operator.Focus()

        Catch
            MsgBox("ERR/QUERY/005" + vbCrLf + Err.Description, MsgBoxStyle.OkOnly Or MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Handles the keys of txt_Query and chk_showCond: Enter and Down move focus forward by sending
    ''' Tab, and Up sends Shift+Tab to move back.
    ''' </summary>
    Private Sub txt_fromval_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txt_Query.KeyDown, chk_showCond.KeyDown
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            My.Computer.Keyboard.SendKeys("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            My.Computer.Keyboard.SendKeys("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' Both combo boxes forward their keys to ContKyDwn.
    ''' </summary>
    Private Sub cbo_AndOr_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cbo_operator.KeyDown, cbo_AndOr.KeyDown
        ContKyDwn(sender, e.KeyCode)
    End Sub

    Private Sub cbo_operator_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbo_operator.SelectedIndexChanged
        ' Runs only when the user changes the operator; selections made in code during Load,
        ' before focus is set, are ignored here and handled by Load itself.
        If cbo_operator.Focused = True Then
            If GeneralFun.QryColArr(tempcol, 1) = "System.Boolean" Then
                txt_value.Visible = False
            ElseIf cbo_operator.SelectedItem = "BETWEEN" Then
                Panel3.Visible = True
                txt_value.Visible = False
            Else
                txt_value.Visible = True
                Panel3.Visible = False
            End If
        End If
    End Sub

    ''' <summary>
    ''' Shows the code legend chosen by HlpType and grows the form by the label height plus 5 pixels
    ''' so it fits; unknown types set a single space and keep the height.
    ''' </summary>
    Public Sub SetHlpTxt()


        Select Case HlpType
            Case ASSSTATUS
                LblQryHlp.Text = " 1. Individual     2. HUF (Normal)       3. HUF(Specified)  4. Firm (Unreg.)  " & Chr(13) & Chr(10) & _
               " 5. Firm (Regular) 6. Firm (Profession)  7. AOP             8. Trusts           " & Chr(13) & Chr(10) & _
               " 9. B.O.I.        10. A.J.P.            11. Co.-Op. Soc.   13. Company (Domestic)  " & Chr(13) & Chr(10) & _
               "15. Company(Foreign)                    16. L.Authority    17. Minor"
                Me.Height = Me.Height + LblQryHlp.Height + 5
            Case RETSTATUS
                LblQryHlp.Text = " 0.  PENDING      1.  UNDER PROCESS       2.  PREPARED        3.SUBMITTED"
                Me.Height = Me.Height + LblQryHlp.Height + 5
            Case Else
                LblQryHlp.Text = " "
        End Select
    End Sub
End Class
