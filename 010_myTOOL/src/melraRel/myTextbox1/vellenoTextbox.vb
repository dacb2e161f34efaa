' Extends the WinForms text box with per-keystroke input filtering (numeric, letters-only,
' alphanumeric, PIN code and phone modes), focus-dependent colours and decimal formatting applied
' on focus changes. It can also offer an F7 or space-bar lookup: a borderless popup form holding a
' search box and a list filled from an OleDb query, positioned beside the control. The field
' helpflg is shared by the focus and key handlers and decides whether the popup stays open when
' focus moves. Picking a list entry copies it into the control, and GetHelpID runs a second query
' to map the current text to a key column.
Imports System.IO.StringReader
Imports System.Threading.Thread
Imports System.Math
Imports System.Data.OleDb
Namespace melraRel.myTextbox1
Public Class VellenoTextbox
    Inherits System.Windows.Forms.TextBox

    ''' <summary>
    ''' Members with equal values compare as equal, so every alias set to Numbers passes the
    ''' numeric-mode tests below; for example, assigning BalFlag stores 2 and behaves exactly like
    ''' Numbers.
    ''' </summary>
    Public Enum myFlag1

        [Default] = 1
        Numbers = 2
        Alphabets = 3
        AlphaNumerics = 4
        ' The names the forms of 009 and 011 set: the numeric filter, or none for free text.
        Number = Numbers
        num = Numbers
        TextBox = Numbers
        BalFlag = Numbers
        alphnum = [Default]
        SmallSpecialChar = [Default]
        anyword = [Default]
        CharFlag = [Default]
        ON1 = [Default]
        All = [Default]
        cAny = [Default]

    End Enum

    Public Event myMessage()
    ''' <summary>
    ''' Only ph_no maps to LandLine, so it is the only alias that takes the phone branches (11-digit
    ''' limit in Alphabets mode, and skipping formatting on an empty LostFocus); every other alias
    ''' equals None.
    ''' </summary>
    Public Enum myPhone1

        None = 1
        LandLine = 2
        Mobile = 3
        ' The names the forms of 009 and 011 set: no phone, or a phone number (ph_no).
        Indian = None
        phon = None
        Phone = None
        ON1 = None
        dbl_pnt = None
        anyNumber = None
        All = None
        Other = None
        ph_no = LandLine

    End Enum
    ''' <summary>
    ''' Given only a name in CreateCntrl; the popup's search box is txtbox, not this field.
    ''' </summary>
    Public TextBox1 As New TextBox
    Private StrErrMsg As String = "Value is out of range !"
    Dim pval As myFlag1 = myFlag1.Default
    Dim pPhoneval As myPhone1 = myPhone1.None
    Dim pTextval As String = ""
    Dim pFontval As Font
    Dim pDecval As Int16 = 0
    Dim pAfontcolorval As System.Drawing.Color = Color.Black
    Dim pABackcolorval As System.Drawing.Color = Color.LightYellow
    Dim pIAfontcolorval As System.Drawing.Color = Color.Black
    Dim pIABackcolorval As System.Drawing.Color = Color.White
    Dim pAllowNegative As Boolean = False
    ''' <summary>
    ''' Set per keystroke to say the current key is an accepted leading minus sign, which lets it
    ''' through the digit filter.
    ''' </summary>
    Dim pNegativeflag As Boolean = False
    ''' <summary>
    ''' Allows one "." per entry: re-armed in KeyPress whenever the text holds no dot, then cleared
    ''' when a dot is accepted.
    ''' </summary>
    Dim pDotflag As Boolean = True
    Dim MinValue1 As Double = 0
    ''' <summary>
    ''' This default also acts as a marker in LostFocus, where the range check only runs if
    ''' MinValue1 or MaxValue1 differs from its initial value.
    ''' </summary>
    Dim MaxValue1 As Double = 999999999999999

    Dim pAllowSpaces As Boolean = True
    Dim StrNegativeValue As String
    Dim pInActiveFont As Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point)
    Dim pActiveFont As Font = New Font("Microsoft Sans Serif", 9, FontStyle.Regular, GraphicsUnit.Point)
    Dim helpOn As Boolean = False
    ''' <summary>
    ''' WithEvents, so the Click handler stays attached even when a new button instance is assigned.
    ''' </summary>
    Public WithEvents btnHelp As New myTOOL.melraRel.MyButton.StylishButton
    Dim phelpIMAGE As Image = Nothing
    Public WithEvents myHelpcombo As New ListBox
    Dim constr1 As String
    Dim cmdstr1 As String
    ''' <summary>
    ''' The connection, command and reader are fields that fillCombo and FindHelpID recreate on each
    ''' call, so only the latest set is held.
    ''' </summary>
    Dim con As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim dr As OleDbDataReader
    Dim myHelpID As String = ""
    Dim FieldName As String = ""
    Dim ptablename As String = ""
    Dim pHelpKeyField As String = ""
    ''' <summary>
    ''' Set once CreateCntrl has run; CreateCntrl itself does not read it, and it runs again on each
    ''' focus while help is on.
    ''' </summary>
    Dim CntrlCreated As Boolean = False
    Dim typing As Boolean = False
    Public helpcmdstr As String = ""
    Dim HelpButtonenable As Boolean = False
    ''' <summary>
    ''' True while the lookup popup is meant to stay open; the control's LostFocus skips closing the
    ''' popup and hiding the help button while it is set.
    ''' </summary>
    Dim helpflg As Boolean = False

    Public WithEvents txtbox As New TextBox
    Dim HelpFrm As New Form
    ''' <summary>
    ''' WithEvents, so assigning a new Form moves the Load, LostFocus and FormClosing handlers to
    ''' the new instance before Show fires Load.
    ''' </summary>
    Public WithEvents frm As New Form

    Dim Casing As Boolean = False
    Dim OpnHlpTop As Boolean = False
    Dim pPincode As Boolean = False
    Dim HasParent As Boolean = True
    ''' <summary>
    ''' When zero, the popup, its search box and its list take the control's own Width instead.
    ''' </summary>
    Public CntrlWidth As Integer = 0
    ''' <summary>
    ''' Records that a minus has been accepted since the control last got focus, so at most one is
    ''' typed per visit.
    ''' </summary>
    Dim negativeflg As Boolean = False

    ''' <summary>
    ''' When True, frm_Load adds small pixel offsets (2, 3 and 4) to the popup position; when False,
    ''' the popup sits flush with the control's edges.
    ''' </summary>
    Public Property HasParentCntrl() As Boolean
        Get
            Return HasParent
        End Get
        Set(ByVal value As Boolean)
            HasParent = value
        End Set
    End Property

    ''' <summary>
    ''' When True, frm_Load places the popup above the control instead of below it.
    ''' </summary>
    Public Property OpenHelpUp() As Boolean
        Get
            Return OpnHlpTop
        End Get
        Set(ByVal Value As Boolean)
            OpnHlpTop = Value
        End Set
    End Property

    ''' <summary>
    ''' Only sets up the help button and list; the popup's contents are built later by CreateCntrl,
    ''' once a parent exists.
    ''' </summary>
    Public Sub New()
        btnHelp = New myTOOL.melraRel.MyButton.StylishButton
        btnHelp.Size = New Drawing.Size(28, 20)
        btnHelp.Font = New Font("Microsoft Sans Serif", 7, FontStyle.Regular)
        myHelpcombo = New ListBox
        myHelpcombo.Font = New Font("Microsoft Sans Serif", 8, FontStyle.Underline)
        frm = New Form

    End Sub
    ''' <summary>
    ''' Needs Me.Parent to be set, because the help button is added to the parent's controls and
    ''' placed 2 px right of this box at the same Top. The search box and list are new instances
    ''' each call, stacked inside frm, and the list is refilled from helpcmdstr if set, or otherwise
    ''' from TableName and HelpFieldName.
    ''' </summary>
    Private Sub CreateCntrl()

        txtbox = New TextBox
        frm.Controls.Add(txtbox)
        txtbox.Top = 0
        txtbox.Left = 0
        If CntrlWidth > 0 Then
            txtbox.Width = CntrlWidth
        Else
            txtbox.Width = Width
        End If


        txtbox.BackColor = Color.Lavender
        txtbox.ForeColor = Color.Blue
        TextBox1.Name = "TextBox1"
        Me.Parent.Controls.Add(btnHelp)
        btnHelp.FlatAppearance.BorderSize = 0
        btnHelp.FlatStyle = FlatStyle.Standard
        btnHelp.Style = myTOOL.melraRel.MyButton.StylishButton.myStyle.Default
        btnHelp.TabIndex = 1
        btnHelp.UseVisualStyleBackColor = True
        btnHelp.BringToFront()
        btnHelp.Image = phelpIMAGE
        btnHelp.Left = Right + 2
        btnHelp.Top = Top
        btnHelp.TabStop = False
        btnHelp.Name = "btn_help"
        btnHelp.Text = "F7"
        btnHelp.BackgroundImageLayout = ImageLayout.Stretch
        myHelpcombo = New ListBox
        frm.Controls.Add(myHelpcombo)
        myHelpcombo.ScrollAlwaysVisible = True
        If CntrlWidth > 0 Then
            myHelpcombo.Width = CntrlWidth
        Else
            myHelpcombo.Width = Width
        End If
        myHelpcombo.Height = 150

        myHelpcombo.Top = txtbox.Bottom

        myHelpcombo.Left = txtbox.Left
        myHelpcombo.BringToFront()
        If helpcmdstr = "" Then
            fillCombo("")
        Else
            fillCombo(helpcmdstr)
        End If
        myHelpcombo.BackColor = Color.WhiteSmoke
        myHelpcombo.ForeColor = Color.Blue
        CntrlCreated = True
    End Sub
    ''' <summary>
    ''' Clears the list and fills it from the first column of the query: cmdstr if given, otherwise
    ''' "SELECT field FROM table". If neither is set, or the query fails, the empty Catch leaves the
    ''' list cleared with no message. The given string is kept in helpcmdstr so later rebuilds reuse
    ''' it.
    ''' </summary>
    Public Sub fillCombo(ByVal cmdstr As String)
        Try
            helpcmdstr = cmdstr
            myHelpcombo.Items.Clear()
            Dim str As String = ""
            con = New OleDbConnection(constr1)
            con.Open()
            If cmdstr <> "" Then
                cmd = New OleDbCommand(cmdstr, con)
            ElseIf ptablename.Trim <> "" And FieldName.Trim <> "" Then
                cmd = New OleDbCommand("SELECT " & FieldName.Trim & " FROM " & ptablename, con)
            End If

            dr = cmd.ExecuteReader
            If dr.HasRows Then
                ' The first column's name becomes HelpFieldName, so a custom query changes the
                ' column that FindHelpID filters on.
                FieldName = dr.GetName(0)
                While dr.Read
                    str = dr(0)
                    ' Each entry gets trailing spaces and is upper-cased so the selection code can
                    ' match it with Pading(Text, " "); that match succeeds only when the typed
                    ' text is already in upper case.
                    str = Pading(str, " ")
                    myHelpcombo.Items.Add(str.ToUpper)
                End While
                If myHelpcombo.Items.Count <> 0 Then
                    myHelpcombo.SelectedIndex = 0
                End If
                Focus()
            End If

            dr.Close()
            cmd.Dispose()
            con.Close()
            con.Dispose()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Appends the character 81 times (0 to 80 inclusive); for example, "ABC" becomes "ABC"
    ''' followed by 81 spaces. Chosen items are later TrimEnd-ed to remove the padding.
    ''' </summary>
    Private Function Pading(ByVal str As String, ByVal PaddingChar As Char) As String
        Dim i As Integer = 0
        For i = 0 To 80
            str = str + PaddingChar
        Next
        Return str
    End Function

    Public Property DecimalsPlaces() As Int16
        Get
            Return pDecval
        End Get
        Set(ByVal Value As Int16)
            pDecval = Value

            ' Rounds the existing text at once, away from zero, unless it is exactly "0.00". For
            ' example, "2.345" with 2 places becomes "2.35".
            If DecimalsPlaces > 0 And Text <> "0.00" Then
                Me.Text = Decimal.Round(CDec(Val(Text)), CInt(pDecval), MidpointRounding.AwayFromZero)
            End If

        End Set
    End Property

    Public Property MinValue() As Double
        Get
            Return MinValue1
        End Get
        Set(ByVal Value As Double)
            MinValue1 = Value
        End Set

    End Property

    Public Property MaxValue() As Double
        Get
            Return MaxValue1
        End Get
        Set(ByVal Value As Double)
            MaxValue1 = Value
        End Set

    End Property

    ''' <summary>
    ''' Each colour setter paints the control right away, so the last one set shows until the next
    ''' focus change, when GotFocus or LostFocus applies the matching active or inactive pair.
    ''' </summary>
    Public Property ActiveForeColor() As System.Drawing.Color
        Get
            Return pAfontcolorval
        End Get
        Set(ByVal Value As System.Drawing.Color)
            pAfontcolorval = Value
            Me.ForeColor = pAfontcolorval
        End Set
    End Property

    Public Property InActiveForeColor() As System.Drawing.Color
        Get
            Return pIAfontcolorval
        End Get
        Set(ByVal v As System.Drawing.Color)
            pIAfontcolorval = v
            Me.ForeColor = pIAfontcolorval
        End Set
    End Property
    Public Property ActiveBackColor() As System.Drawing.Color
        Get
            Return pABackcolorval
        End Get
        Set(ByVal v As System.Drawing.Color)
            pABackcolorval = v
            Me.BackColor = pABackcolorval
        End Set
    End Property

    Public Property InActiveBackColor() As System.Drawing.Color
        Get
            Return pIABackcolorval
        End Get
        Set(ByVal v As System.Drawing.Color)
            pIABackcolorval = v
            Me.BackColor = pIABackcolorval
        End Set
    End Property

    Public Property InActiveFont() As Font
        Get
            Return pInActiveFont
        End Get
        Set(ByVal Value As Font)
            pInActiveFont = Value
        End Set
    End Property

    Public Property ActiveFont() As Font
        Get
            Return pActiveFont
        End Get
        Set(ByVal Value As Font)
            pActiveFont = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting the mode always overwrites Text, so set it before giving the control any initial
    ''' value.
    ''' </summary>
    Public Property myFlag() As myFlag1
        Get

            Return pval

        End Get
        Set(ByVal value As myFlag1)

            pval = value
            ' PinCode sets pPincode before assigning Numbers, so a PIN field takes the Else
            ' branch: it stays left-aligned and blank rather than showing "0".
            If myFlag = myFlag1.Numbers And PinCode = False Then
                If DecimalsPlaces > 0 Then
                    TextAlign = HorizontalAlignment.Right
                    Me.Text = "0.00"
                Else
                    TextAlign = HorizontalAlignment.Right
                    Me.Text = "0"
                End If
            Else
                TextAlign = HorizontalAlignment.Left
                Text = ""
            End If

        End Set
    End Property

    Public Property myPhone() As myPhone1
        Get
            Return pPhoneval
        End Get
        Set(ByVal value As myPhone1)
            ' Changing the phone type always clears the text.
            pPhoneval = value
            Text = ""
        End Set
    End Property

    Public Property conStr() As String
        Get
            Return constr1
        End Get
        Set(ByVal Value As String)
            constr1 = Value
        End Set
    End Property

    Public Property TableName() As String
        Get
            Return ptablename
        End Get
        Set(ByVal Value As String)
            ptablename = Value
        End Set
    End Property

    Public Property HelpFieldName() As String
        Get
            Return FieldName
        End Get
        Set(ByVal Value As String)
            FieldName = Value
        End Set
    End Property

    Public Property HelpKeyField() As String
        Get
            Return pHelpKeyField
        End Get
        Set(ByVal Value As String)
            pHelpKeyField = Value
        End Set
    End Property

    Public Property EnableHelpButton() As Boolean
        Get
            Return HelpButtonenable
        End Get
        Set(ByVal Value As Boolean)
            HelpButtonenable = Value
            If Value = True Then
                btnHelp.Enabled = False
            End If
        End Set
    End Property

    ''' <summary>
    ''' A False value forces upper-case entry; True leaves the case as typed. The chosen value is
    ''' stored in Casing for the getter.
    ''' </summary>
    Public Property CharCase() As Boolean
        Get
            Return Casing
        End Get
        Set(ByVal Value As Boolean)
            If Value = False Then
                CharacterCasing = CharacterCasing.Upper
            Else
                If Value = True Then
                    CharacterCasing = CharacterCasing.Normal
                End If
            End If
            Casing = Value
        End Set
    End Property

    Public Property AllowHelp() As Boolean
        Get
            Return helpOn
        End Get
        Set(ByVal Value As Boolean)
            helpOn = Value
        End Set
    End Property

    Public Property AllowType() As Boolean
        Get
            Return typing
        End Get
        Set(ByVal Value As Boolean)
            typing = Value
        End Set
    End Property

    Public Property HelpImage() As Image
        Get
            Return phelpIMAGE
        End Get
        Set(ByVal Value As Image)
            phelpIMAGE = Value
        End Set
    End Property

    ''' <summary>
    ''' Returns the list's current text, which is trimmed to remove the padding added by fillCombo.
    ''' </summary>
    Public ReadOnly Property HelpText() As String
        Get
            Return myHelpcombo.Text.Trim
        End Get
    End Property

    ''' <summary>
    ''' Runs a database lookup on each read; it returns "0" when the text is empty or no row
    ''' matches.
    ''' </summary>
    Public ReadOnly Property GetHelpID() As String
        Get
            FindHelpID()
            Return myHelpID.Trim
        End Get
    End Property

    ''' <summary>
    ''' Resets to the numeric default for the mode and then takes focus.
    ''' </summary>
    Public Sub clearText()
        If Me.myFlag = myFlag1.Numbers Then

            If DecimalsPlaces > 0 Then

                Me.Text = "0.00"
            ElseIf PinCode = False Or Me.myFlag = myFlag1.Numbers Or Me.myPhone = myPhone1.None Then
                Me.Text = "0"
            Else
                Me.Text = ""
            End If
        Else
            Me.Text = ""
        End If
        Focus()
    End Sub
    ''' <summary>
    ''' Val reads only the leading number, so "12.5abc" gives 12.5 and an empty text gives 0.
    ''' </summary>
    Public Function Value() As Double
        Value = Val(Text)
    End Function

    ''' <summary>
    ''' Applies the active colours and selects all the text so typing replaces it.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Me.ForeColor = pAfontcolorval
        Me.BackColor = pABackcolorval
        Me.Select(0, Me.TextLength)
        btnHelp.Height = Height
        If helpOn = True Then

            ' Builds the popup controls again on each focus, which also reruns the help query.
            CreateCntrl()

            btnHelp.Visible = True
        End If
        ' Clearing the flag allows one leading minus again for this visit.
        If AllowsNegative = True Then
            negativeflg = False
        End If
        ' Fills numeric defaults. For example, an empty Numbers box with 2 decimal places becomes
        ' "0", and the next check turns it into "0.00".
        If Text = "" And myFlag = myFlag1.Numbers And myPhone = myPhone1.None And PinCode = False Then
            Text = "0"
        End If
        If myFlag = myFlag1.Numbers And Text.IndexOf(".") = -1 And DecimalsPlaces > 0 Then
            Text = Text & ".00"
        End If
        ' Not limited to numeric mode: any text without a dot gets ".00" once DecimalsPlaces is
        ' positive.
        If Text.IndexOf(".") = -1 And DecimalsPlaces > 0 Then
            Text = Text & ".00"

        End If


    End Sub


    ''' <summary>
    ''' The button is disabled while the click is handled so a second click cannot re-enter. The
    ''' same handler serves as a toggle: it closes an open popup, or opens one if the list has
    ''' entries.
    ''' </summary>
    Private Sub btnHelp_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        btnHelp.Enabled = False
        If helpOn = True Then
            If frm.Visible() Then
                helpflg = False
                frm.Close()

                Me.Focus()
            ElseIf Not frm.Visible Then
                If myHelpcombo.Items.Count <> 0 Then
                    helpflg = True
                    myHelpcombo.SelectedIndex = 0
                    ' A fresh form is needed because a closed one cannot be shown again; Show
                    ' raises frm_Load, which builds and positions the popup before the next lines
                    ' copy the text into the search box.
                    frm = New Form
                    frm.Show()

                    txtbox.Text = Text
                    ' Preselects the entry equal to the current text, using the same padding as
                    ' the list entries.
                    myHelpcombo.SelectedItem = Pading(Text, " ")
                    txtbox.Focus()
                Else
                    MsgBox("No data available for Help", vbInformation, "Data Not Found")
                    Me.Focus()
                End If

            End If
        End If
        btnHelp.Enabled = True
    End Sub

    ''' <summary>
    ''' Closes the popup only when focus has left for somewhere other than the search box or help
    ''' button, so moving inside the popup keeps it open.
    ''' </summary>
    Private Sub myHelpcombo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles myHelpcombo.LostFocus
        If txtbox.Focused = False And btnHelp.Focused = False Then
            helpflg = False
            frm.Close()
        End If
    End Sub

    Private Sub myHelpCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles myHelpcombo.SelectedIndexChanged
        FindHelpID()
    End Sub

    ''' <summary>
    ''' Looks up HelpKeyField in TableName where HelpFieldName equals the trimmed text. The value is
    ''' passed as a positional "?" parameter, while table and column names are joined into the SQL.
    ''' A missing row or a NULL key gives "0". On an exception, myHelpID keeps whatever value it had
    ''' before.
    ''' </summary>
    Private Sub FindHelpID()
        Try
            If Text <> "" Then
                con = New OleDbConnection(constr1)
                con.Open()
                cmd = New OleDbCommand("SELECT " & Me.HelpKeyField.Trim & " FROM " & Me.TableName.Trim & " WHERE " & Me.HelpFieldName.Trim & "=?", con)
                cmd.Parameters.AddWithValue("@p1", Text.Trim)
                dr = cmd.ExecuteReader
                If dr.Read() AndAlso Not IsDBNull(dr.Item(0)) Then
                    myHelpID = dr.Item(0).ToString
                Else
                    myHelpID = "0"
                End If
            Else
                myHelpID = "0"
            End If
            dr.Close()
            cmd.Dispose()
            con.Close()
            con.Dispose()
        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Escape dismisses the popup; Enter copies the highlighted entry, minus its padding, into the
    ''' control.
    ''' </summary>
    Private Sub myHelpCombo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myHelpcombo.KeyDown
        If e.KeyValue = Keys.Escape Then
            helpflg = False
            frm.Close()
            Me.Focus()
        End If
        If e.KeyValue = Keys.Enter And myHelpcombo.Text <> "" Then
            Text = myHelpcombo.SelectedItem
            Text = Text.TrimEnd
            helpflg = False
            frm.Close()
            Me.Focus()
        End If

    End Sub
    ''' <summary>
    ''' From the search box, Enter accepts the highlighted entry, Down moves into the list, and
    ''' Escape cancels and clears the search.
    ''' </summary>
    Private Sub textBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbox.KeyDown
        If e.KeyValue = Keys.Enter Then
            Text = myHelpcombo.SelectedItem
            Text = Text.TrimEnd
            helpflg = False
            frm.Close()
            Me.Focus()

        ElseIf e.KeyValue = Keys.Down Then
            myHelpcombo.Focus()
        ElseIf e.KeyValue = Keys.Escape Then
            helpflg = False
            frm.Close()
            txtbox.Text = ""
            Me.Focus()
        End If
    End Sub

    Private Sub txtbox_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbox.LostFocus
        If myHelpcombo.Focused = False And btnHelp.Focused = False Then
            helpflg = False
            frm.Close()
        End If
    End Sub

    ''' <summary>
    ''' Incremental search: each change selects the first entry that begins with the typed text,
    ''' ignoring case. For example, typing "ab" selects "ABC…". The selection only moves when the
    ''' list already has a selected entry.
    ''' </summary>
    Private Sub textBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbox.TextChanged

        If myHelpcombo.Visible = True Then
            Dim index
            Dim xIndex As Boolean = False
            Dim UserString As String
            Dim compString As String
            Dim c As Integer
            index = 0
            UserString = ""
            compString = ""
            c = 0
            If xIndex = False Then
                For index = 0 To myHelpcombo.Items.Count - 1
                    UserString = myHelpcombo.Items(CInt(index)).ToString.ToUpper
                    compString = txtbox.Text.ToUpper
                    ' Cutting both strings to the typed length makes StrComp return 0 exactly when
                    ' the entry starts with the typed text.
                    c = StrComp(Microsoft.VisualBasic.Left(compString, compString.Length), Microsoft.VisualBasic.Left(UserString, compString.Length))

                    If c = 0 Then
                        If myHelpcombo.SelectedIndex <> -1 Then
                            myHelpcombo.SelectedItem = myHelpcombo.Items(CInt(index))
                        End If
                        xIndex = True
                        Exit For
                    End If

                Next
            End If
        End If
    End Sub

    ''' <summary>
    ''' Runs when focus leaves the control. It closes any connection left open, checks a PIN for
    ''' length, then restores the inactive colours and normalises numeric text.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        If con.State = ConnectionState.Open Then
            con.Close()
            con.Dispose()
        End If
        Dim tooltip As New ToolTip
        If Me.PinCode Then
            ' A PIN of 1 to 5 digits shows a tooltip for 1000 ms, pulls focus back with the caret
            ' at the end, and exits before the colours are restored; an empty PIN is allowed.
            If Text.Length < 6 And Text.Length > 0 Then
                tooltip.Show("Pincode must be of 6 digits !!!", Me, 1000)
                Me.Focus()
                My.Computer.Keyboard.SendKeys("{END}")
                Exit Sub
            End If
        End If

        ' Keeps the help button and popup while a lookup is in progress (helpflg) or the button
        ' itself took focus.
        If Not helpflg And Not btnHelp.Focused Then
            btnHelp.Visible = False

        End If

        If Not helpflg Then
            frm.Close()
        End If
        btnHelp.Height = Me.Height
        Me.ForeColor = pIAfontcolorval
        Me.BackColor = pIABackcolorval

        Try
            ' A lone minus sign, left with no digits, becomes "0.00".
            If Me.Text = "-" Then
                Me.Text = "0.00"
            End If
            ' Empty phone fields exit here, so they are not given a ".00" suffix.
            If Me.myPhone = myPhone1.LandLine Or Me.myPhone = myPhone1.Mobile Then
                If Text = "" Then Exit Sub
            End If
            If Me.myFlag = myFlag1.Numbers Then
                If IsNumeric(Me.Text) Then
                    If MinValue1 <> 0 Or MaxValue1 <> 999999999999999 Then
                        If MinValue1 < MaxValue1 Then
                            If Val(Text.Length) < MinValue1 And Val(Text.Length) > MaxValue1 Then
                                tooltip.SetToolTip(Me, "lenght must be " & Text.Length & " !!!")

                                Me.Focus()
                                Exit Sub
                            End If

                        End If
                    End If
                End If
            End If

            ' For example, "3.456" with 2 places becomes "3.46", and "5" stays "5" until the ".00"
            ' step below turns it into "5.00".
            If Me.DecimalsPlaces > 0 And Text <> "" Then
                Me.Text = Decimal.Round(CDec(Val(Text)), CInt(pDecval), MidpointRounding.AwayFromZero)
            End If

            ' Only reached when the text holds no dot, so a comma typed as the decimal mark
            ' becomes a dot.
            If Me.myFlag = myFlag1.Numbers And Text.IndexOf(".") = -1 And DecimalsPlaces > 0 Then
                Text = Text.Replace(",", ".")
            End If

            If Text.IndexOf(".") = -1 And DecimalsPlaces > 0 Then
                Me.Text = Text & ".00"

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Sub

    ''' <summary>
    ''' Filters each typed character by mode; a rejected key is replaced by Chr(0) instead of the
    ''' typed character. A single quote is blocked in every mode.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress

        If e.KeyChar = "'" Then
            e.KeyChar = Nothing
            Exit Sub
        End If
        ' With help allowed and typing not allowed, the space bar opens the lookup popup instead
        ' of inserting a space.
        If Asc(e.KeyChar) = Keys.Space And Not AllowType And AllowHelp Then
            e.Handled = True
            helpflg = True
            frm = New Form
            frm.Show()
            If myHelpcombo.Items.Count <> 0 Then
                myHelpcombo.SelectedIndex = 0
            End If
            If Text <> "" Then
                txtbox.Text = Text
                myHelpcombo.SelectedItem = Pading(Text, " ")
            End If
            txtbox.Focus()
        End If

        Try
            If pval = myFlag1.Numbers Then
                ' Re-arms the dot when the text has none. For example, after "12" the first "." is
                ' accepted and returns early; a second "." finds the flag cleared and is dropped
                ' by the digit filter.
                If Me.Text.IndexOf(".") = -1 And pDecval <> 0 Then
                    pDotflag = True
                End If
                If e.KeyChar = "." And pDotflag = True And pDecval <> 0 Then
                    pDotflag = False
                    Exit Sub
                End If

                If Me.AllowsNegative = True And myPhone = myPhone1.None Then
                    ' A minus counts as valid only while the value is zero and none has been
                    ' accepted since focus, so "-" before any digits works but not later in the
                    ' text.
                    If e.KeyChar = "-" And Val(Text) = 0 And negativeflg = False Then
                        pNegativeflag = True
                        negativeflg = True
                    Else
                        pNegativeflag = False
                    End If
                    If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Enter Or pNegativeflag = True) Then

                        If Text = "" Then
                            negativeflg = False
                        Else
                            ' For other invalid keys, listeners get myMessage and the key is
                            ' dropped.
                            RaiseEvent myMessage()
                            e.KeyChar = Nothing
                        End If

                        Exit Sub
                    End If
                    Exit Sub

                Else

                    ' Without negative support, only digits, Backspace and Enter pass.
                    If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Enter) Then
                        e.KeyChar = Nothing
                    End If

                End If

            ElseIf pval = myFlag1.Alphabets Then

                ' In phone mode the letters filter is replaced: the length is capped at 11 and
                ' only digits pass.
                If myPhone = myPhone1.Mobile Or myPhone = myPhone1.LandLine Then
                    Me.MaxLength = 11
                    If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Enter) Then
                        e.KeyChar = Nothing
                    End If
                    Exit Sub
                End If
                If Asc(e.KeyChar) = Keys.Space And pAllowSpaces Then
                    Exit Sub
                End If
                ' Besides letters, "." and "/" are allowed; a space passes only when AllowsSpaces
                ' is set, by the early exit above.
                If Not (e.KeyChar >= "A" And e.KeyChar <= "Z" Or e.KeyChar >= "a" And e.KeyChar <= "z" Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Enter Or e.KeyChar = "." Or e.KeyChar = "/") Then
                    e.KeyChar = Nothing
                End If
            ElseIf pval = myFlag1.AlphaNumerics Then
                If Asc(e.KeyChar) = Keys.Space And pAllowSpaces Then
                    Exit Sub
                End If
                ' Default mode reaches none of these branches, so it accepts any character except
                ' the quote.
                If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar >= "A" And e.KeyChar <= "Z" Or e.KeyChar >= "a" And e.KeyChar <= "z" Or Asc(e.KeyChar) = Keys.Back Or Asc(e.KeyChar) = Keys.Enter) Then
                    e.KeyChar = Nothing
                End If
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' A double-click accepts the entry as Enter does and also clears the search box.
    ''' </summary>
    Private Sub myHelpcombo_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles myHelpcombo.MouseDoubleClick
        Text = myHelpcombo.SelectedItem
        Text = Text.TrimEnd
        helpflg = False
        txtbox.Text = ""
        frm.Close()
        Me.Focus()

    End Sub

    ''' <summary>
    ''' Keyboard navigation: F7 acts as the help button, Up moves to the previous control with
    ''' Shift+Tab, and Enter or Down moves to the next control with Tab.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If helpOn = True Then
            If e.KeyCode = Keys.F7 Then
                btnHelp_Click(sender, e)
            End If
        End If
        If e.KeyCode = Keys.Up Then
            My.Computer.Keyboard.SendKeys("+{Tab}")
        End If
        ' While the list is visible, Enter or Down trims the text, hides the list and tabs on, and
        ' Escape cancels the lookup.
        If myHelpcombo.Visible = True And helpOn = True Then
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
                Text = Text.TrimEnd
                txtbox.Text = ""
                myHelpcombo.Visible = False
                My.Computer.Keyboard.SendKeys("{TAB}")
            End If
            If e.KeyCode = Keys.Escape Then
                helpflg = False
                txtbox.Text = ""
                frm.Close()
                Me.Focus()
            End If
        Else
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
                My.Computer.Keyboard.SendKeys("{Tab}")
            End If
        End If
    End Sub

    ''' <summary>
    ''' Any way of closing the popup shows the help button again and returns focus to the control.
    ''' </summary>
    Private Sub frm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles frm.FormClosing
        btnHelp.Visible = True
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Runs on each Show of a new popup form. It hides the form while it is built and positioned,
    ''' then shows it borderless.
    ''' </summary>
    Private Sub frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles frm.Load
        frm.Hide()
        frm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        ' The offsets are reset before GetParent(Me), and the position below adds them to the
        ' control's coordinates.
        tmptop = 0
        tmpleft = 0
        CreateCntrl()
        GetParent(Me)
        frm.Height = txtbox.Height + myHelpcombo.Height
        If HasParent Then
            If OpnHlpTop = False Then
                ' For example, with tmptop 50 and Bottom 100, the popup's Top is 152. Opening
                ' upward with Top 300 and a 20 px search box makes the height 170, giving 50 + 300
                ' - 170 + 4 = 184.
                frm.Top = tmptop + Me.Bottom + 2
            Else
                frm.Top = tmptop + (Me.Top) - (frm.Height) + 4
            End If
            frm.Left = tmpleft + (Me.Left) + 3
        Else
            If OpnHlpTop = False Then
                frm.Top = tmptop + Me.Bottom
            Else
                frm.Top = tmptop + (Me.Top) - (frm.Height)
            End If
            frm.Left = tmpleft + (Me.Left)
        End If
        If CntrlWidth > 0 Then
            frm.Width = CntrlWidth
        Else
            frm.Width = Me.Width
        End If

        Form_Skin(frm)
        txtbox.Text = ""
        ' Set here so that the control losing focus to the popup does not close it.
        helpflg = True
        btnHelp.Visible = False
        frm.Show()
    End Sub


    ''' <summary>
    ''' Clears the search and closes the popup when it loses focus, unless the help button took
    ''' focus.
    ''' </summary>
    Private Sub frm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles frm.LostFocus
        If btnHelp.Focused = False Then
            txtbox.Text = ""
            frm.Close()
        End If
    End Sub

    Public Property AllowsNegative() As Boolean
        Get
            Return pAllowNegative
        End Get
        Set(ByVal Value As Boolean)
            pAllowNegative = Value
        End Set
    End Property

    Public Property AllowsSpaces() As Boolean
        Get
            Return pAllowSpaces
        End Get
        Set(ByVal Value As Boolean)
            pAllowSpaces = Value
        End Set
    End Property

    ''' <summary>
    ''' Setting True switches to numeric mode and caps input at 6 characters; setting False only
    ''' clears the text, leaving the mode and length cap as they were.
    ''' </summary>
    Public Property PinCode() As Boolean
        Get
            Return pPincode
        End Get
        Set(ByVal Value As Boolean)
            pPincode = Value
            If Value Then
                myFlag = myFlag1.Numbers
                Me.MaxLength = 6
            End If

            ' Runs after the myFlag change, so the PIN field always starts empty.
            Text = ""
        End Set
    End Property
End Class
End Namespace
