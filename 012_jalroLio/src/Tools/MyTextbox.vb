' A TextBox subclass that filters keystrokes by an input mode (numbers, letters, alphanumerics,
' e-mail, website, phone, pincode), switches between active and inactive colours on focus, and
' formats and validates its text when focus leaves. It can also show a lookup list filled by an
' OLE DB query, inside a borderless popup form opened by F7, the help button, or a space typed
' into an empty box. The popup's Load handler builds a search box and list with CreateCntrl, fills
' the list through fillCombo and places the form beside the control. Typing in the search box
' selects the first item with that prefix, and Enter or a double-click copies the chosen item back
' into Text. conStr, TableName, HelpFieldName and HelpKeyField feed the queries in fillCombo and
' FindHelpID, which both reuse the shared con, cmd and dr fields, so set them before help is
' opened.
Imports System.Data.OleDb
Imports System.drawing
Imports System.ComponentModel

Namespace Tools
Public Class MyTextbox
    Inherits TextBox
    ''' <summary>
    ''' Raised from KeyPress when a numeric box that allows negatives rejects a character while it
    ''' already holds text.
    ''' </summary>
    Public Event myMessage()
    Public TextBox1 As New TextBox
    Private StrErrMsg As String = "Value is out of range !"
    ''' <summary>
    ''' Input mode chosen through myFlag; Numbers drives key filtering, right alignment and decimal
    ''' formatting, and eMail and Website are checked in the leave handler.
    ''' </summary>
    Enum myFlag1
        [Default] = 1
        Numbers = 2
        Alphabets = 3
        AlphaNumerics = 4
        eMail = 5
        Website = 6
    End Enum
    ''' <summary>
    ''' Phone mode chosen through myPhone; choosing any value except None forces the Numbers mode
    ''' unless it is already set.
    ''' </summary>
    Enum myPhone1
        None = 1
        LandLine = 2
        Mobile = 3
        STDCode = 4
    End Enum
    ''' <summary>
    ''' Values match the integers KeyPress tests in pAlphaCase (2 title, 3 paragraph, 4 sentence);
    ''' Default leaves typed letters unchanged.
    ''' </summary>
    Public Enum AlphabetCase
        [Default] = 1
        Title_Case = 2
        Paragraph_case = 3
        Sentence_case = 4
    End Enum
    ''' <summary>
    ''' Starts at 1 (Default), a mode KeyPress has no branch for, so no character filtering happens
    ''' until myFlag is set.
    ''' </summary>
    Private pval As myFlag1 = 1
    Private pPhoneval As myPhone1 = 1
    Private pTextval As String = ""
    Private pFontval As Font
    ''' <summary>
    ''' Number of decimal places; when nonzero, KeyPress allows one dot and GotFocus appends ".00"
    ''' to dotless text.
    ''' </summary>
    Private pDecval As Short = 0
    Private pAfontcolorval As Color = Color.Black
    Private pABackcolorval As Color = Color.LightYellow
    Private pIAfontcolorval As Color = Color.Black
    Private pIABackcolorval As Color = Color.White
    Private pAllowNegative As Boolean = False
    ''' <summary>
    ''' True only for the keystroke being accepted as the leading minus sign, which lets it past the
    ''' final digit filter in KeyPress.
    ''' </summary>
    Private pNegativeflag As Boolean = False
    ''' <summary>
    ''' True while a dot may still be typed; KeyPress turns it back on whenever the text holds no
    ''' dot, for example after the dot is deleted.
    ''' </summary>
    Private pDotflag As Boolean = True
    ''' <summary>
    ''' These defaults double as an "unset" marker: the leave handler treats the range as configured
    ''' only when either one differs from them.
    ''' </summary>
    Private MinValue1 As Double = 0
    Private MaxValue1 As Double = 999999999999999
    Private pAllowSpaces As Boolean = True
    Private StrNegativeValue As String
    Private pInActiveFont As Font = New Font("ARIAL", 9, FontStyle.Regular, GraphicsUnit.Point)
    Private pActiveFont As Font = New Font("ARIAL", 9, FontStyle.Regular, GraphicsUnit.Point)
    Private helpOn As Boolean = False
    ''' <summary>
    ''' Added to the parent's controls, not to this control, and placed just to its right in
    ''' CreateCntrl.
    ''' </summary>
    WithEvents btnHelp As MyButton = New MyButton
    Private phelpIMAGE As Image = Nothing
    ''' <summary>
    ''' List shown inside the popup form; CreateCntrl replaces it with a new instance each time it
    ''' runs.
    ''' </summary>
    WithEvents myHelpcombo As New ListBox
    Dim constr1, cmdstr1 As String  'This is Database Connection Strings
    ''' <summary>
    ''' Shared by fillCombo and FindHelpID, each of which replaces them with new objects; the leave
    ''' handler closes the connection if it is still open.
    ''' </summary>
    Private con As New OleDbConnection
    Private cmd As New OleDbCommand
    Private dr As OleDbDataReader
    ''' <summary>
    ''' Filled by FindHelpID and set to "0" when Text is empty.
    ''' </summary>
    Private myHelpID As String = ""
    Private FieldName As String = ""
    Private ptablename As String = ""
    Private pHelpKeyField As String = ""
    Private CntrlCreated As Boolean = False
    ''' <summary>
    ''' Backs AllowType; while False, a space typed into an empty box opens the help popup instead
    ''' of being inserted.
    ''' </summary>
    Private typing As Boolean = False
    Public helpcmdstr As String = "" 'Keep the SQL text from the Help Combo fillCombo() method.
    Private HelpButtonenable As Boolean = False
    ''' <summary>
    ''' True while the help popup is in use; the leave handler keeps the popup and the help button
    ''' open when it is set.
    ''' </summary>
    Private helpflg As Boolean = False
    ''' <summary>
    ''' Search box at the top of the popup; its text drives the prefix search in the list.
    ''' </summary>
    WithEvents txtbox As New TextBox
    Private HelpFrm As New Form
    ''' <summary>
    ''' Popup form holding the search box and list; a new instance is created every time help opens,
    ''' and its Load handler builds the contents.
    ''' </summary>
    WithEvents frm As New Form
    Private Casing As Boolean = False
    Private OpnHlpTop As Boolean = False
    Private pPincode As Boolean = False
    Private HasParent As Boolean = True
    Public CntrlWidth As Integer = 0 'Default Width of Help Combo control
    ''' <summary>
    ''' Records that a minus was accepted during the current focus session; GotFocus clears it, as
    ''' does a rejected key on an empty box.
    ''' </summary>
    Dim negativeflg As Boolean = False
    Private pAlphaCase As Integer = 4   '1 - Default, 2 - Title Case, 3 - Paragraph case, 4 - Sentence case.

    'This constructor will assign font and forecolor of help combo control.
    Sub New()
        ' The list created here is only a placeholder: CreateCntrl swaps it for a new ListBox and
        ' sets its font to the control's font.
        MyBase.New()
        btnHelp = New MyButton
        btnHelp.Size = New Size(28, 20)
        btnHelp.Font = New Font("ARIAL", 7, FontStyle.Regular)
        myHelpcombo = New ListBox
        myHelpcombo.Font = New Font("ARIAL", 8, FontStyle.Underline)
        frm = New Form
        frm.ShowInTaskbar = False
    End Sub
    '----------- Control Proeperties -----------
    'Set this Property to true if the control is having a parent container.
    Property HasParentCntrl() As Boolean
        Get
            Return HasParent
        End Get
        Set(ByVal Value As Boolean)
            HasParent = Value
        End Set
    End Property

    'This Property is to open Help combo box to up side.
    Property OpenHelpUp() As Boolean
        Get
            Return OpnHlpTop
        End Get
        Set(ByVal Value As Boolean)
            OpnHlpTop = Value
        End Set
    End Property

    'Upper case is applied, If charcase property is false.
    Property CharCase() As Boolean
        Get
            Return Casing
        End Get
        Set(ByVal Value As Boolean)
            If Not Value Then
                Me.CharacterCasing = CharacterCasing.Upper
            ElseIf Value Then
                Me.CharacterCasing = CharacterCasing.Normal
            End If
            Casing = Value
        End Set
    End Property
    'Set this property if you want to show the help button and code help.
    Property AllowHelp() As Boolean
        Get
            Return helpOn
        End Get
        Set(ByVal Value As Boolean)
            helpOn = Value
        End Set
    End Property

    Property AllowType() As Boolean
        Get
            Return typing
        End Get
        Set(ByVal Value As Boolean)
            typing = Value
        End Set
    End Property

    Property EnableHelpButton() As Boolean
        Get
            Return HelpButtonenable
        End Get
        Set(ByVal Value As Boolean)
            HelpButtonenable = Value
            If Value Then
                btnHelp.Enabled = False
            End If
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

    ''' <summary>
    ''' Trimmed because every list item carries the trailing padding added by Pading.
    ''' </summary>
    Public ReadOnly Property HelpText() As String
        Get
            Return myHelpcombo.Text.Trim
        End Get
    End Property

    ''' <summary>
    ''' Each read runs a database query against the current Text, so the result reflects the text at
    ''' that moment.
    ''' </summary>
    Public ReadOnly Property GetHelpID() As String
        Get
            FindHelpID()
            Return myHelpID.Trim
        End Get
    End Property

    ''' <summary>
    ''' Runs from GotFocus when help is on and again from the popup's Load handler, so each run
    ''' builds a new search box and list and refills the list from the database. Me.Parent must be
    ''' set, because the help button is added to the parent's controls. Widths follow CntrlWidth
    ''' when it is positive and the control's own width otherwise; for example, CntrlWidth 0 and
    ''' Width 120 give a 120-pixel list.
    ''' </summary>
    Private Sub CreateCntrl()
        'Create Controls with Main Text control
        txtbox = New TextBox
        frm.Controls.Add(txtbox)
        txtbox.Top = 0
        txtbox.Left = 0
        If CntrlWidth > 0 Then txtbox.Width = CntrlWidth Else txtbox.Width = Me.Width
        txtbox.BackColor = Color.Lavender
        txtbox.ForeColor = Color.Blue
        TextBox1.Name = "TextBox1"

        Me.Parent.Controls.Add(Me.btnHelp)
        btnHelp.FlatAppearance.BorderSize = 0
        btnHelp.FlatStyle = FlatStyle.Standard
        btnHelp.Style = MyButton.myStyle.[Default]
        btnHelp.TabIndex = 1
        btnHelp.UseVisualStyleBackColor = True
        Me.btnHelp.BringToFront()
        btnHelp.Image = phelpIMAGE
        ' The button sits 2 pixels to the right of the textbox, aligned with its top edge.
        btnHelp.Left = Me.Right + 2
        btnHelp.Top = Me.Top
        btnHelp.TabStop = False
        btnHelp.Name = "btn_help"
        btnHelp.Text = "F7"
        btnHelp.BackgroundImageLayout = ImageLayout.Stretch

        'Create Help ComboBox
        myHelpcombo = New ListBox
        frm.Controls.Add(Me.myHelpcombo)
        myHelpcombo.ScrollAlwaysVisible = True
        If CntrlWidth > 0 Then myHelpcombo.Width = CntrlWidth Else myHelpcombo.Width = Me.Width
        myHelpcombo.Height = 150
        myHelpcombo.Top = txtbox.Bottom
        myHelpcombo.Left = txtbox.Left
        Me.myHelpcombo.BringToFront()
        ' fillCombo stores its argument in helpcmdstr, so a custom query passed once is rerun on
        ' every rebuild; an empty string falls back to TableName and HelpFieldName.
        If helpcmdstr = "" Then
            fillCombo("")
        Else
            fillCombo(helpcmdstr)
        End If

        myHelpcombo.BackColor = Color.WhiteSmoke
        myHelpcombo.ForeColor = Color.Blue
        'Setting Font Attributes.
        txtbox.Font = Me.Font
        myHelpcombo.Font = Me.Font
        CntrlCreated = True
    End Sub

    ''' <summary>
    ''' Rewrites Text without commas before parsing, so the separators also disappear from the box;
    ''' for example, "1,234.50" becomes Text "1234.50" and returns 1234.5, and non-numeric text such
    ''' as "abc" returns 0.
    ''' </summary>
    Public Function Value() As Double
        Me.Text = Me.Text.Replace(",", "")
        Return Val(Me.Text)
    End Function

    ''' <summary>
    ''' Entering the control applies the active colours, prepares the help button and popup
    ''' contents, and fills in a default numeric value.
    ''' </summary>
    Private Sub TextBox1_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Me.ForeColor = pAfontcolorval
        Me.BackColor = pABackcolorval
        'Select all the text by default.
        If Me.Multiline = False And Me.ReadOnly = False Then
            Me.Select(0, TextLength)
        Else
            ' For multiline or read-only boxes, the caret is sent to the start of the line with a
            ' Home keystroke instead of selecting everything.
            My.Computer.Keyboard.SendKeys("{HOME}")
        End If
        btnHelp.Height = Me.Height
        If helpOn Then
            CreateCntrl()
            btnHelp.Visible = True
        End If
        ' Lets a minus sign be accepted again during this focus session.
        If AllowsNegative Then negativeflg = False
        If Text = "" And myFlag = myFlag1.Numbers And myPhone = myPhone1.None And PinCode = False Then
            Text = "0"
        End If
        ' For example, "5" becomes "5.00"; the suffix is always two zeros, whatever DecimalsPlaces
        ' holds, until the leave handler reformats the text.
        If myFlag = myFlag1.Numbers And Text.IndexOf(".") = -1 And DecimalsPlaces > 0 Then Text = Text & ".00"
        ' Applies the same suffix in any mode; when the previous line has already added one,
        ' IndexOf finds the dot and nothing more is appended.
        If Text.IndexOf(".") = -1 And DecimalsPlaces > 0 Then Text = Text & ".00"
    End Sub

    ''' <summary>
    ''' Toggles the help popup, with the button disabled while the click is handled so repeated
    ''' clicks are ignored. Opening requires list items. A new form is shown, and its Load handler
    ''' builds and places the contents. Then the current Text is copied into the search box and
    ''' matched against the items. fillCombo pads and upper-cases every item, so the exact match
    ''' succeeds only when Text is the stored value in upper case.
    ''' </summary>
    Private Sub btnHelp_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles btnHelp.Click
        btnHelp.Enabled = False
        If helpOn Then
            If frm.visible Then
                helpflg = False
                frm.Close()
                Me.Focus()
            ElseIf frm.Visible = False Then
                If myHelpcombo.Items.Count <> 0 Then
                    helpflg = True
                    myHelpcombo.SelectedIndex = 0
                    frm = New Form
                    frm.ShowInTaskbar = False
                    frm.Show()
                    txtbox.Text = Me.Text
                    myHelpcombo.SelectedItem = Pading(Me.Text, " "c)
                    txtbox.Focus()
                Else
                    MsgBox("No data available for Help", MsgBoxStyle.Information, "Data Not Found")
                    Me.Focus()
                End If
            End If
        End If
        btnHelp.Enabled = True
    End Sub

    ''' <summary>
    ''' Closes the popup only when focus has gone somewhere other than the search box or the button,
    ''' so moving between the search box and the list keeps it open.
    ''' </summary>
    Private Sub myHelpcombo_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles myHelpcombo.LostFocus
        If txtbox.Focused = False And btnHelp.Focused = False Then
            helpflg = False
            frm.Close()
        End If
    End Sub

    ''' <summary>
    ''' Keeps myHelpID in step with the highlighted item.
    ''' </summary>
    Private Sub myHelpCombo_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles myHelpcombo.SelectedIndexChanged
        FindHelpID()
    End Sub

    ''' <summary>
    ''' Looks up the HelpKeyField value of the row whose HelpFieldName equals the trimmed Text,
    ''' passing Text as the positional OLE DB parameter "?" and building the column and table names
    ''' from the properties. Any exception is swallowed, so a failed lookup leaves myHelpID at its
    ''' earlier value.
    ''' </summary>
    Private Sub FindHelpID()
        Try
            If Text <> "" Then
                con = New OleDbConnection(constr1)
                con.Open()
                Me.cmd = New OleDbCommand("SELECT " & Me.HelpKeyField.Trim & " FROM " & Me.TableName.Trim & " WHERE " & Me.HelpFieldName.Trim & "=?", con)
                cmd.Parameters.AddWithValue("?", Text.Trim)
                dr = cmd.ExecuteReader
                dr.Read()
                If Not IsDBNull(dr) Then
                    myHelpID = dr(0).ToString()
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
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Escape cancels the popup, and Enter copies the highlighted item back with its trailing
    ''' padding removed.
    ''' </summary>
    Private Sub myHelpCombo_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles myHelpcombo.KeyDown
        If e.KeyValue = Keys.Escape Then
            helpflg = False
            frm.Close()
            Me.Focus()
        End If
        If e.KeyValue = Keys.Enter And myHelpcombo.Text <> "" Then
            Me.Text = CStr(myHelpcombo.SelectedItem)
            Me.Text = Me.Text.TrimEnd
            helpflg = False
            frm.Close()
            Me.Focus()
            Exit Sub
        End If
    End Sub

    ''' <summary>
    ''' In the search box, Enter accepts the highlighted item, Down moves focus into the list for
    ''' arrow navigation, and Escape closes the popup and clears the search text.
    ''' </summary>
    Private Sub textBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles txtbox.KeyDown
        If e.KeyValue = Keys.Enter Then
            Me.Text = CStr(myHelpcombo.SelectedItem)
            Me.Text = Me.Text.TrimEnd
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
    ''' Incremental search that selects the first item starting with the typed text. Both sides are
    ''' upper-cased before the binary comparison, so the match ignores case; typing "ab" selects the
    ''' first item beginning with "AB". An empty search matches the first item because both cut
    ''' strings are empty. The selection moves only when an item is already selected.
    ''' </summary>
    Private Sub textBox_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtbox.TextChanged
        If myHelpcombo.Visible Then
            Dim found As Boolean = False
            Dim i As Object = 0
            Dim myText As String = ""
            Dim Tct As String = ""
            Dim n As Integer = 0
            If found = False Then
                For i = 0 To myHelpcombo.Items.Count - 1
                    myText = myHelpcombo.Items(i).ToString.ToUpper
                    Tct = txtbox.Text.ToUpper
                    ' Each item is cut to the length of the typed text, and the padding from
                    ' fillCombo keeps items long enough for that cut.
                    n = StrComp(Microsoft.VisualBasic.Left(Tct, Tct.Length), Microsoft.VisualBasic.Left(myText, Tct.Length), CompareMethod.Binary)
                    If n = 0 Then
                        If myHelpcombo.SelectedIndex <> -1 Then myHelpcombo.SelectedItem = myHelpcombo.Items(i)
                        found = True
                        Exit For
                    End If
                Next
            End If
        End If
    End Sub
    ''' <summary>
    ''' Leaving the control closes a leftover connection, enforces the pincode length, hides the
    ''' help button unless the popup or button holds focus, restores the inactive colours, and then
    ''' formats and validates the text.
    ''' </summary>
    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.LostFocus
        If con.State = ConnectionState.Open Then
            con.Close()
            con.Dispose()
        End If
        Dim ToolTip1 As New ToolTip
        If PinCode Then
            ' An empty pincode passes; a partial one such as "1234" shows a one-second tooltip,
            ' takes focus back and moves the caret to the end.
            If Me.Text.Length < 6 And Me.Text.Length > 0 Then
                ToolTip1.Show("Pincode must be of 6 digits !", Me, 1000)
                Me.Focus()
                My.Computer.Keyboard.SendKeys("{END}")
                Exit Sub
            End If
        End If
        If helpflg = False And btnHelp.Focused = False Then
            btnHelp.Visible = False
        End If
        If helpflg = False Then
            frm.Close()
        End If
        btnHelp.Height = Me.Height
        Me.ForeColor = pIAfontcolorval
        Me.BackColor = pIABackcolorval
        Try
            ' A lone minus becomes "0.00" whatever the decimal setting is.
            If Text = "-" Then Text = "0.00"
            ' In the phone modes an empty box is left empty and skips all formatting and
            ' validation.
            If myPhone = myPhone1.LandLine Or myPhone = myPhone1.Mobile Or myPhone = myPhone1.STDCode Then
                If Text = "" Then Exit Sub
            End If

            If myFlag = myFlag1.Numbers And IsNumeric(Text) Then
                ' The range counts as configured only when either bound differs from its default
                ' and Min is below Max.
                If (MinValue1 <> 0 Or MaxValue1 <> 999999999999999) And (MinValue1 < MaxValue1) Then
                    If (Val(Me.Text.Length) < MinValue1 And Val(Me.Text.Length) > MaxValue1) Then
                        ToolTip1.SetToolTip(Me, "lenght must be " & Text.Length & " !")
                        Me.Focus()
                        Exit Sub
                    End If
                End If
            End If

            ' Passes Value(), which first strips commas from Text, to NumTool.ConvTextToDecimal
            ' and stores the result back as Text; this only happens for Numbers mode with decimal
            ' places.
            ConvTextToDecimal()
            'Validate email address...
            If myFlag = myFlag1.eMail And Text.Trim <> "" Then
                Dim flg As Boolean = True
                Dim x1, y1 As Integer
                x1 = Text.IndexOf("@")
                y1 = Text.IndexOf(".")
                If Text.IndexOf(" ") <> -1 Then
                    flg = False
                ElseIf x1 <= 0 Or y1 <= 0 Then
                    flg = False
                ElseIf x1 > 0 And y1 > 0 And Text.LastIndexOf(".") < x1 Then
                    flg = False
                End If
                If Not flg Then
                    ToolTip1.Show("Invalid eMail Id !", Me, 300)
                    Me.Focus()
                    Exit Sub
                End If
            ElseIf myFlag = myFlag1.Website And Text.Trim <> "" Then
                Dim flg As Boolean = True
                If Text.IndexOf(" ") <> -1 Then
                    flg = False
                ElseIf Text.IndexOf(".") <= 0 Then
                    flg = False
                End If
                If Not flg Then
                    ToolTip1.Show("Invalid Website Name !", Me, 300)
                    Me.Focus()
                    Exit Sub
                End If
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    'Returns mid of the string from the specified index.
    Public Function MidStr(ByVal StartInd As Integer, Optional ByVal StrLen As Integer = 0) As Object
        ' StartInd is 1-based and the result replaces Text; for example, with Text "ABCDEF",
        ' MidStr(3, 2) leaves "CD".
        If StrLen = 0 Or StrLen > Text.Length Then StrLen = Text.Length
        Text = Text.Substring(StartInd - 1, StrLen)
        Return Text
    End Function

    ''' <summary>
    ''' This and the two pad functions that follow replace Text with the StrTool result and return
    ''' it, so the padding becomes part of the box's contents.
    ''' </summary>
    Public Function Padright(ByVal wid As Integer, Optional ByVal PadChar As Char = " "c) As String
        Text = StrTool.Padright(Text, wid, PadChar)
        Return Text
    End Function

    Public Function Padcentre(ByVal wid As Integer) As String
        Text = StrTool.Padcentre(Text, wid)
        Return Text
    End Function
    Public Function Padleft(ByVal wid As Integer, Optional ByVal PadChar As Char = " "c) As String
        Text = StrTool.Padleft(Text, wid, PadChar)
        Return Text
    End Function
    Public Sub ConvTextToDecimal()
        ' Only Numbers mode with decimal places set is reformatted; all other modes leave Text
        ' alone.
        If DecimalsPlaces > 0 And myFlag = myFlag1.Numbers Then
            Text = NumTool.ConvTextToDecimal(Value(), DecimalsPlaces, False, False)
        End If
    End Sub

    ''' <summary>
    ''' Filters each typed character according to myFlag and then applies the AlphaCase
    ''' capitalisation rule. Replacing e.KeyChar is how a key is rejected or changed, and early Exit
    ''' Sub lets a key through unchanged.
    ''' </summary>
    Private Sub TextBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Me.KeyPress
        Dim posstr As String
        ' An apostrophe is replaced and the handler returns at once, so no mode rules run for it.
        If e.KeyChar = "'" Then
            e.KeyChar = ""
            Exit Sub
        End If
        ' With help on and AllowType off, a space in an empty box opens the popup instead of being
        ' typed, and e.Handled keeps the space out of the text.
        If Asc(e.KeyChar) = 32 And Me.AllowType = False And Me.AllowHelp = True And Me.Text.Trim = "" Then
            e.Handled = True
            helpflg = True
            frm = New Form
            frm.ShowInTaskbar = False
            frm.Show()
            If myHelpcombo.Items.Count <> 0 Then myHelpcombo.SelectedIndex = 0
            If Me.Text <> "" Then txtbox.Text = Me.Text : myHelpcombo.SelectedItem = Pading(Me.Text, " "c)
            txtbox.Focus()
        End If
        Try
            If pval = myFlag1.Numbers Then
                If Text.IndexOf(".") = -1 And pDecval <> 0 Then
                    pDotflag = True
                End If
                ' The first dot returns here and reaches the text unchanged; pDotflag is now
                ' False, so a second dot falls through to the digit filters, which reject it.
                If e.KeyChar = "." And pDotflag = True And pDecval <> 0 Then
                    pDotflag = False
                    Exit Sub
                End If

                ' Sign handling applies only when negatives are allowed and no phone mode is set.
                If AllowsNegative And Me.myPhone = myPhone1.None Then
                    ' A minus counts as the sign only while the value is zero and none has been
                    ' accepted this session; every other key clears pNegativeflag.
                    If e.KeyChar = "-" And Val(Text) = 0 And negativeflg = False Then
                        pNegativeflag = True
                        negativeflg = True
                    Else
                        pNegativeflag = False
                    End If
                    ' Any minus key is used up here and always goes to the front rather than at
                    ' the caret. Fully selected text becomes "-", and text without a minus gets
                    ' one prefixed with the caret after it, so "12" becomes "-12".
                    If e.KeyChar = "-" Then
                        If Me.SelectionLength = Me.Text.Length Then
                            Me.Text = e.KeyChar
                            Me.SelectionStart = 1
                        End If
                        If Me.Text.IndexOf("-") = -1 Then
                            Me.Text = "-" & Me.Text
                            Me.SelectionStart = 1
                        End If
                        e.KeyChar = ""
                    ElseIf Text.IndexOf("-") <> -1 Then
                        If Me.SelectionStart = 0 And Me.SelectionLength <> Me.Text.Length Then e.KeyChar = ""
                    End If

                    ' A dot that replaces all the text becomes ".", and a dot typed when one
                    ' already exists is dropped.
                    If e.KeyChar = "." And (pDotflag Or Me.SelectionLength = Me.Text.Length) Then
                        If Me.SelectionLength = Me.Text.Length Then
                            Me.Text = e.KeyChar
                            Me.SelectionStart = 1
                            e.KeyChar = ""
                        ElseIf Text.IndexOf(".") <> -1 Then
                            e.KeyChar = ""
                        End If
                        pDotflag = False
                    End If
                    ' Anything other than a digit, backspace (8) or Enter (13) is dropped and
                    ' reported through myMessage; when the box is empty, only negativeflg is
                    ' reset.
                    If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or (Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Or pNegativeflag)) Then
                        If Text = "" Then
                            negativeflg = False
                        Else
                            RaiseEvent myMessage()
                            e.KeyChar = ""
                        End If
                    End If
                Else
                    ' Without negatives, only digits, backspace and Enter pass.
                    If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or (Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13)) Then
                        e.KeyChar = ""
                    End If
                End If
            ElseIf pval = myFlag1.Alphabets Then
                ' The phone modes inside Alphabets accept digits, backspace and Enter only, limit
                ' the length to 11, and skip the casing rules.
                If Me.myPhone = myPhone1.Mobile Or myPhone = myPhone1.LandLine Then
                    Me.MaxLength = 11
                    If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13) Then
                        e.KeyChar = ""
                    End If
                    Exit Sub
                End If
                ' When spaces are allowed they return here, before the letter filter and the
                ' casing rules.
                If Asc(e.KeyChar) = 32 And pAllowSpaces Then
                    Exit Sub
                End If
                ' Letters, backspace, Enter, "." and "/" pass.
                If Not (e.KeyChar >= "A" And e.KeyChar <= "Z" Or e.KeyChar >= "a" And e.KeyChar <= "z" Or Asc(e.KeyChar) = 8 Or Asc(e.KeyChar) = 13 Or e.KeyChar = "." Or e.KeyChar = "/") Then
                    e.KeyChar = ""
                End If
            ElseIf pval = myFlag1.AlphaNumerics Then
                If Asc(e.KeyChar) = 32 And pAllowSpaces Then
                    Exit Sub
                End If
                If Not (e.KeyChar >= "0" And e.KeyChar <= "9" Or e.KeyChar >= "A" And e.KeyChar <= "Z" Or e.KeyChar >= "a" And e.KeyChar <= "z" Or Asc(e.KeyChar) = 8) Or Asc(e.KeyChar) = 13 Or Not AllowsSpaces Then
                    e.KeyChar = ""
                End If
            End If

            ' Runs for every letter that survives filtering, in any mode. The change is visible
            ' only when CharacterCasing is Normal, because Upper casing converts every letter
            ' anyway.
            If UCase(e.KeyChar) >= "A" And UCase(e.KeyChar) <= "Z" Then 'Alphabetic Character case.
                If pAlphaCase = 2 Then ' Title Case - Every Word Caps.
                    ' An empty text also capitalises, since LastIndexOf returns -1 and Length - 1
                    ' is -1; "new " followed by "y" gives "Y".
                    If Me.Text.LastIndexOf(" ") = Me.Text.Length - 1 Then
                        e.KeyChar = UCase(e.KeyChar)
                    End If
                ElseIf pAlphaCase = 3 Then ' Paragraph
                    If Me.Text.Trim = "" Then
                        e.KeyChar = UCase(e.KeyChar)
                    End If
                ElseIf pAlphaCase = 4 Then ' Sentence Case
                    Try
                        If Me.Text.Trim.Length = 0 Then
                            e.KeyChar = UCase(e.KeyChar)
                        Else
                            If Me.SelectionStart = Me.Text.Length Then

                                ' Typing at the end capitalises after a trimmed text that ends in
                                ' a dot; for example, "Done. " followed by "n" gives "N".
                                If Me.Text.Trim.LastIndexOf(".") = Me.Text.Trim.Length - 1 Then
                                    e.KeyChar = UCase(e.KeyChar)
                                End If

                            ElseIf Me.Text.Trim.IndexOf(".") > -1 Then
                                posstr = ""
                                ' When inserting mid-text, only the part before the caret is
                                ' checked for a closing dot.
                                posstr = Me.Text.Substring(0, Me.SelectionStart).Trim
                                If posstr.LastIndexOf(".") = posstr.Length - 1 Then
                                    e.KeyChar = UCase(e.KeyChar)
                                End If
                            End If
                        End If
                    Catch
                    End Try
                End If
            End If
        Catch er As Exception
            MsgBox(er.Message, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    ''' <summary>
    ''' A double-click accepts the highlighted item in the same way as Enter and also clears the
    ''' search box.
    ''' </summary>
    Private Sub myHelpcombo_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles myHelpcombo.MouseDoubleClick
        Me.Text = CStr(myHelpcombo.SelectedItem)
        Me.Text = Me.Text.TrimEnd
        helpflg = False
        txtbox.Text = ""
        frm.Close()
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Multiline boxes keep normal key behaviour. Otherwise, F7 acts like the help button, Up sends
    ''' Shift+Tab to the previous control, and Enter or Down send Tab to the next control. While the
    ''' list is shown, these keys first trim the text and hide the list, and Escape closes the
    ''' popup.
    ''' </summary>
    Private Sub TextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If Me.Multiline Then
            Exit Sub
        End If

        If helpOn Then
            If e.KeyCode = Keys.F7 Then btnHelp_Click(sender, e)
        End If

        If e.KeyCode = Keys.Up Then
            My.Computer.Keyboard.SendKeys("+{Tab}")
        End If

        If myHelpcombo.Visible And helpOn Then
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
                Me.Text = Text.TrimEnd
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
    ''' Every close of the popup brings the help button back and returns focus to the textbox.
    ''' </summary>
    Private Sub frm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles frm.FormClosing
        btnHelp.Visible = True
        Me.Focus()
    End Sub

    ''' <summary>
    ''' Builds the popup while it is hidden. tmptop and tmpleft are reset to 0 before GetParent(Me,
    ''' False) and then added as offsets to the control's edges. For example, with tmptop 300, a
    ''' control Top of 20, a Bottom of 40 and a 170-pixel form, the popup opens at 342 below the
    ''' control or at 154 above it when HasParentCntrl is on.
    ''' </summary>
    Private Sub frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles frm.Load
        frm.Hide()
        frm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        tmptop = 0
        tmpleft = 0
        CreateCntrl()
        GetParent(Me, False)

        ' The height is the search box plus the list's fixed 150 pixels; a 20-pixel search box
        ' gives 170.
        frm.Height = txtbox.Height + myHelpcombo.Height

        If HasParent Then
            If Not OpnHlpTop Then
                frm.Top = tmptop + Me.Bottom + 2
            Else
                frm.Top = tmptop + Me.Top - frm.Height + 4
            End If
            frm.Left = tmpleft + Me.Left + 3
        Else
            If Not OpnHlpTop Then
                frm.Top = tmptop + Me.Bottom
            Else
                frm.Top = tmptop + Me.Top - frm.Height
            End If
            frm.Left = tmpleft + Me.Left
        End If
        If CntrlWidth > 0 Then frm.Width = CntrlWidth Else frm.Width = Me.Width
        txtbox.Text = ""
        ' Marks the popup as in use so the textbox's leave handler does not close it; the button
        ' stays hidden until the form closes.
        helpflg = True
        btnHelp.Visible = False
        frm.Show()
    End Sub

    ''' <summary>
    ''' Losing focus closes the popup unless the help button took focus.
    ''' </summary>
    Private Sub frm_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles frm.LostFocus
        If btnHelp.Focused = False Then
            txtbox.Text = ""
            frm.Close()
        End If
    End Sub

    Public Property myFlag() As myFlag1
        Get
            Return pval
        End Get
        Set(ByVal Value As myFlag1)
            ' Numbers mode without a phone or pincode setting is right-aligned and reset to "0.00"
            ' or "0". eMail and Website turn the casing rules off and allow mixed case. Every
            ' other case is left-aligned and cleared, which includes Numbers combined with a phone
            ' or pincode setting.
            pval = Value
            If myFlag = myFlag1.Numbers And myPhone = myPhone1.None And PinCode = False Then
                If DecimalsPlaces > 0 Then
                    Me.TextAlign = HorizontalAlignment.Right
                    Text = "0.00"
                Else
                    Me.TextAlign = HorizontalAlignment.Right
                    Text = "0"
                End If
            ElseIf myFlag = myFlag1.eMail Or myFlag = myFlag1.Website Then
                Me.TextAlign = HorizontalAlignment.Left
                AlphaCase = AlphabetCase.Default
                CharCase = True
                CharacterCasing = CharacterCasing.Normal
            Else
                Me.TextAlign = HorizontalAlignment.Left
                Me.Text = ""
            End If
        End Set
    End Property

    Public Property myPhone() As myPhone1
        Get
            Return pPhoneval
        End Get
        Set(ByVal Value As myPhone1)
            ' The box is cleared, and a phone mode forces Numbers through the myFlag setter, which
            ' then left-aligns and clears the box because myPhone is no longer None.
            pPhoneval = Value
            Me.Text = ""
            If myFlag <> myFlag1.Numbers Then
                If pPhoneval = myPhone1.LandLine Or pPhoneval = myPhone1.Mobile Or pPhoneval = myPhone1.STDCode Then myFlag = myFlag1.Numbers
            End If
        End Set
    End Property

    Public Property AlphaCase() As AlphabetCase
        Get
            Return pAlphaCase
        End Get
        Set(ByVal Value As AlphabetCase)
            pAlphaCase = Value
        End Set
    End Property

    ''' <summary>
    ''' Resets the box to the empty value for its mode, for example "0.00" in Numbers mode with
    ''' decimal places, and then takes focus.
    ''' </summary>
    Public Sub clearText()
        If myFlag = myFlag1.Numbers Then
            If DecimalsPlaces > 0 Then
                Me.Text = "0.00"
            ElseIf Not PinCode Or myFlag = myFlag1.Numbers Or myPhone = myPhone1.None Then
                Me.Text = "0"
            Else : Text = ""
            End If
        Else
            Me.Text = ""
        End If
        Me.Focus()
    End Sub

    Public Property AllowsNegative() As Boolean
        Get
            Return pAllowNegative
        End Get
        Set(ByVal Value As Boolean)
            pAllowNegative = Value
        End Set
    End Property

    ''' <summary>
    ''' Fills the help list and stores the query in helpcmdstr for later rebuilds; an empty query
    ''' reads HelpFieldName from TableName. Each value gets Pading and is upper-cased. FieldName is
    ''' overwritten with the first result column's name, so FindHelpID then filters on that column.
    ''' All exceptions are swallowed, including a missing connection string, which leaves the list
    ''' empty or only partly filled.
    ''' </summary>
    Public Sub fillCombo(ByVal cmdstr As String)
        Try
            helpcmdstr = cmdstr
            myHelpcombo.Items.Clear() 'Remove all items from the Listbox.
            Dim str123 As String = ""
            con = New OleDbConnection(constr1)
            con.Open()
            If Not cmdstr = "" Then
                cmd = New OleDbCommand(cmdstr, con)
            Else
                If ptablename.Trim <> "" And FieldName.Trim <> "" Then
                    Me.cmd = New OleDbCommand("SELECT " & FieldName.Trim & " FROM " & ptablename, con)
                End If
            End If

            dr = cmd.ExecuteReader
            If dr.HasRows Then
                FieldName = dr.GetName(0)
                Do While dr.Read
                    str123 = dr(0)
                    str123 = Pading(str123, " "c)
                    myHelpcombo.Items.Add(str123.ToUpper)
                Loop
                If myHelpcombo.Items.Count <> 0 Then myHelpcombo.SelectedIndex = 0
                Me.Focus()
            End If
            dr.Close()
            cmd.Dispose()
            con.Close()
            con.Dispose()
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' The loop runs from 0 to 80 inclusive, so 81 pad characters are appended; "AB" becomes 83
    ''' characters. The accept handlers remove them with TrimEnd.
    ''' </summary>
    Private Function Pading(ByVal str As String, ByVal PaddingChar As Char) As String
        Dim i As Integer = 0
        For i = 0 To 80
            str = str & PaddingChar
        Next
        Return str
    End Function

    Public Property ActiveForeColor() As Color
        Get
            Return pAfontcolorval
        End Get
        Set(ByVal Value As Color)
            pAfontcolorval = Value
            ' The colour is applied at once, whatever the focus, so whichever of the two fore
            ' colours was set last shows until the next focus change.
            Me.ForeColor = pAfontcolorval
        End Set
    End Property

    Public Property InActiveForeColor() As Color
        Get
            Return pIAfontcolorval
        End Get
        Set(ByVal Value As Color)
            pIAfontcolorval = Value
            Me.ForeColor = pIAfontcolorval
        End Set
    End Property

    Public Property ActiveBackColor() As Color
        Get
            Return pABackcolorval
        End Get
        Set(ByVal Value As Color)
            ' Back colours are applied only when focus enters or leaves.
            pABackcolorval = Value
        End Set
    End Property

    Public Property InActiveBackColor() As Color
        Get
            Return pIABackcolorval
        End Get
        Set(ByVal Value As Color)
            pIABackcolorval = Value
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
    Public Property AllowsSpaces() As Boolean
        Get
            Return pAllowSpaces
        End Get
        Set(ByVal Value As Boolean)
            pAllowSpaces = Value
        End Set
    End Property

    Public Property DecimalsPlaces() As Short
        Get
            Return pDecval
        End Get
        Set(ByVal Value As Short)
            pDecval = Value
            ' Rounds the current value half away from zero, so "2.345" with two places becomes
            ' 2.35; text that is exactly "0.00" is left alone.
            If DecimalsPlaces > 0 And Text <> "0.00" Then Text = Decimal.Round(CDec(Val(Text)), pDecval, MidpointRounding.AwayFromZero)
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

    Public Property PinCode() As Boolean
        Get
            Return pPincode
        End Get
        Set(ByVal Value As Boolean)
            pPincode = Value
            ' Setting True forces Numbers mode and a six-character limit, which the leave handler
            ' requires to be filled completely; setting False changes neither. Either setting
            ' clears the box.
            If Value = True Then
                myFlag = myFlag1.Numbers
                Me.MaxLength = 6
            End If
            Me.Text = ""
        End Set
    End Property

End Class

End Namespace
