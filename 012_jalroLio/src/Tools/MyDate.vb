' A masked text box for dates typed as two-digit day, two-digit month and four-digit year, split
' by a separator read from the user's short-date setting, that can open a borderless popup form
' holding a MonthCalendar. Space or the side button opens the popup, and its open state is kept in
' CalON and mycalvisible. Each opening creates a new form whose Load handler builds, fills and
' places the calendar; picking a date writes it back to the text through ddmmyy. Focus events swap
' active and inactive colours, and type validation rejects incomplete or unparsable text. The date
' helpers pass parsing to DateTool and do day, month and year arithmetic on dd/MM/yyyy strings,
' returning a result for a given string or rewriting the control's own text when none is given.
Namespace Tools
Partial Public Class MyDate
    Inherits System.Windows.Forms.MaskedTextBox

    ''' <summary>
    ''' When False, a blank mask is rejected in TypeValidationCompleted unless focus has moved to
    ''' the calendar button.
    ''' </summary>
    Dim BlankAllow As Boolean = True
    ''' <summary>
    ''' Text shown in the tooltip whenever validation rejects the entry.
    ''' </summary>
    Private Tooltip1 As String = "Invalid Date !!"
    Private mymindate As Date = New Date
    Private mymaxdate As Date = New Date
    ''' <summary>
    ''' True while the popup calendar form is open; keyboard navigation and type validation are
    ''' skipped while it is set.
    ''' </summary>
    Dim CalON As Boolean = False 'Means Calendar is not ON
    Dim cnt As Integer = 0
    Private pAfontcolorval As Color = Color.Red
    Private pABackcolorval As Color = Color.Yellow
    Private pIAfontcolorval As Color = Color.Black
    Private pIABackcolorval As Color = Color.White
    Private pInActiveFont As Font = New Font("Verdana", 9, FontStyle.Regular, GraphicsUnit.Point)
    Private pActiveFont As Font = New Font("Verdana", 9, FontStyle.Regular, GraphicsUnit.Point)
    Private pShowCalButton As Boolean = False
    ''' <summary>
    ''' Starts from the invariant date format, so the constructor only replaces the short date
    ''' pattern; it is used for type validation and for Convert.ToDateTime when the text is parsed.
    ''' </summary>
    Private fInfo As System.Globalization.DateTimeFormatInfo = New System.Globalization.DateTimeFormatInfo
    ''' <summary>
    ''' Takes the third character of the user's short-date pattern, which is the separator when the
    ''' pattern begins with a two-letter part, e.g. "dd/MM/yyyy" gives '/'.
    ''' </summary>
    Dim DateSep As Char = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "").ToString.Chars(2)
    ''' <summary>
    ''' Set in the constructor to what Text returns when nothing is typed, since prompts and
    ''' literals are included; comparing Text with it is how the control detects a blank date.
    ''' </summary>
    Dim DtFormat As String = ""
    ''' <summary>
    ''' When True the popup opens above the control instead of below it.
    ''' </summary>
    Dim CalOnTop As Boolean = False

    Private mycalvisible As Boolean = False
    ''' <summary>
    ''' Picks the output layout in SetPrintDate; [default] is 1 and the rest follow as 2 to 9, and
    ''' any value without its own case prints day, month and four-digit year.
    ''' </summary>
    Public Enum DateFrmtFlg
        [default] = 1
        ddMMyy
        MMddyyyy
        ddMonyyyy
        ddMonthyyyy
        Monthddyyyy
        ddMM
        yyyy
        yyyyMMdd
    End Enum

    Public Sub New()
        frm = New System.Windows.Forms.Form
        frm.ShowInTaskbar = False
        ' Day first, then month, then year, matching the mask order so validation and parsing read
        ' the fields the same way.
        fInfo.ShortDatePattern = "dd" & DateSep & "MM" & DateSep & "yyyy"
        FormatProvider = fInfo
        ' With ValidatingType set, the control tries to turn the text into a Date using
        ' FormatProvider and reports the outcome in TypeValidationCompleted.
        ValidatingType = GetType(Date)
        Me.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.cal.Name = "cal1"
        mycalvisible = False
        Me.TextMaskFormat = System.Windows.Forms.MaskFormat.IncludePromptAndLiterals
        ' Each 0 needs a digit; with '/' as separator this gives "00/00/0000".
        Me.Mask = "00" & DateSep & "00" & DateSep & "0000"


        Me.DtFormat = "__" & DateSep & "__" & DateSep & "____"

        Me.Text = ""
        Me.BtnShowCal.Size = New Size(30, Me.Height)
        ' On screens larger than 800 by 600 the 30-pixel button scales with the working area, e.g.
        ' a 1600-pixel width gives a width of 60.
        If My.Computer.Screen.WorkingArea.Width > 800 And My.Computer.Screen.WorkingArea.Height > 600 Then
            Me.BtnShowCal.Width *= (My.Computer.Screen.WorkingArea.Width / 800)
            Me.BtnShowCal.Height *= (My.Computer.Screen.WorkingArea.Height / 600)
            Me.BtnShowCal.Font = New Drawing.Font(Me.BtnShowCal.Font.FontFamily, Me.BtnShowCal.Font.Size, Me.BtnShowCal.Font.Style, GraphicsUnit.Point)
        End If
    End Sub

    ''' <summary>
    ''' Runs on every GotFocus while ShowCalButton is set, placing the button 2 pixels right of the
    ''' box in the parent's coordinates and fixing its width at 18 over the constructor's scaled
    ''' size.
    ''' </summary>
    Private Sub createCalButton()
        BtnShowCal.Top = Me.Top
        BtnShowCal.Left = Me.Left + Me.Width + 2

        BtnShowCal.Visible = True

        CalON = False
        mycalvisible = True
        BtnShowCal.Text = "C"
        BtnShowCal.Width = 18
        BtnShowCal.Font = New Drawing.Font(BtnShowCal.Font.Name, 8, FontStyle.Regular, GraphicsUnit.Point)
        ' Kept out of the tab order so tabbing never stops on the button.
        BtnShowCal.TabStop = False
        Me.Parent.Controls.Add(BtnShowCal)
        BtnShowCal.BringToFront()
    End Sub

    Private Sub cal_DateChanged(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles cal.DateChanged
        ' Collapses any dragged range to its first day so only one date is ever selected.
        cal.SetDate(cal.SelectionStart)
    End Sub
#Region "Public Properties"

    Public Property CalOnUp() As Boolean
        Get
            Return CalOnTop
        End Get
        Set(ByVal value As Boolean)
            CalOnTop = value
        End Set
    End Property

    Public Property ShowCalButton() As Boolean
        Get
            Return pShowCalButton
        End Get
        Set(ByVal value As Boolean)
            pShowCalButton = value
        End Set
    End Property

    ''' <summary>
    ''' The setter shows or hides the calendar as well as storing the flag.
    ''' </summary>
    Public Property calVisible() As Boolean
        Get
            Return mycalvisible
        End Get
        Set(ByVal value As Boolean)
            mycalvisible = value
            If mycalvisible = True Then
                Me.cal.Visible = True
            Else
                Me.cal.Visible = False

            End If
        End Set
    End Property

    Public Property AllowBlank() As Boolean
        Get
            Return BlankAllow
        End Get
        Set(ByVal value As Boolean)
            BlankAllow = value
        End Set
    End Property

    Public Property ToolTipText() As String
        Get
            Return Tooltip1
        End Get
        Set(ByVal tipval As String)
            Tooltip1 = tipval
        End Set
    End Property
    Public Property MinDate() As Date
        Get
            Return mymindate
        End Get
        Set(ByVal val As Date)
            mymindate = val
        End Set
    End Property
    Public Property MaxDate() As Date
        Get
            Return mymaxdate
        End Get
        Set(ByVal val As Date)
            mymaxdate = val
        End Set
    End Property
    Public Property ActiveForeColor() As Color
        Get
            Return pAfontcolorval
        End Get
        Set(ByVal avalue As Color)
            ' Applied at once even without focus; GotFocus applies it again each time the control
            ' gains focus.
            pAfontcolorval = avalue
            Me.ForeColor = pAfontcolorval
        End Set
    End Property
    Public Property InActiveForeColor() As Color
        Get
            Return pIAfontcolorval
        End Get
        Set(ByVal avalue As Color)
            pIAfontcolorval = avalue
            ' Applied at once; LostFocus applies it again each time focus leaves.
            Me.ForeColor = pIAfontcolorval
        End Set
    End Property
    Public Property ActiveBackColor() As Color
        Get
            Return pABackcolorval
        End Get
        Set(ByVal avalue As Color)
            pABackcolorval = avalue
            Me.BackColor = pABackcolorval
        End Set
    End Property
    Public Property InActiveBackColor() As Color
        Get
            Return pIABackcolorval
        End Get
        Set(ByVal avalue As Color)
            pIABackcolorval = avalue
            Me.BackColor = pIABackcolorval
        End Set
    End Property
    Public Property InActiveFont() As Font
        Get
            Return pInActiveFont
        End Get
        Set(ByVal avalue As Font)
            pInActiveFont = avalue
        End Set
    End Property
    Public Property ActiveFont() As Font
        Get
            Return pActiveFont
        End Get
        Set(ByVal avalue As Font)
            pActiveFont = avalue
        End Set
    End Property
    ''' <summary>
    ''' Returns DateTime.MinValue for a blank mask; otherwise CDate parses the text with the current
    ''' culture and throws when it cannot.
    ''' </summary>
    Public ReadOnly Property GetDateValue() As Date
        Get
            If Me.Text.Trim = DtFormat Then
                Return System.DateTime.MinValue
            Else
                Return CDate(Me.Text)
            End If
        End Get
    End Property
#End Region
#Region "Private Methods"

    ''' <summary>
    ''' Escape closes the popup and leaves the text as it was; Enter takes the selected date into
    ''' the text, closes the popup and returns focus to the box.
    ''' </summary>
    Private Sub cal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cal.KeyDown
        If e.KeyValue = System.Windows.Forms.Keys.Escape Then
            frm.Close()
            mycalvisible = False
            CalON = False
            Me.Focus()
        End If
        If e.KeyCode = System.Windows.Forms.Keys.Enter Then
            cal.SetDate(cal.SelectionEnd)
            Me.Text = ddmmyy(cal.SelectionEnd)
            frm.Close()
            mycalvisible = False
            CalON = False
            Me.Focus()
            Call DispDateToolTip()
        End If
    End Sub

    ''' <summary>
    ''' Builds the text in day, separator, month, separator, year order, adding a leading zero to a
    ''' day or month below 10, e.g. 5 March 2024 with '/' gives "05/03/2024". The four branches
    ''' cover every day and month pairing, so the fixed string at the end is only returned after an
    ''' exception has been caught.
    ''' </summary>
    Private Function ddmmyy(ByVal mydate As Date) As String
        Try
            If mydate.Month < 10 And mydate.Day < 10 Then
                Return "0" & DatePart(DateInterval.Day, mydate) & DateSep & "0" & mydate.Month & DateSep & DatePart(DateInterval.Year, mydate)
            ElseIf mydate.Month < 10 And mydate.Day >= 10 Then
                Return mydate.Day & DateSep & "0" & DatePart(DateInterval.Month, mydate) & DateSep & DatePart(DateInterval.Year, mydate)
            ElseIf mydate.Day < 10 And mydate.Month >= 10 Then
                Return "0" & mydate.Day & DateSep & DatePart(DateInterval.Month, mydate) & DateSep & DatePart(DateInterval.Year, mydate)
            ElseIf mydate.Day >= 10 And mydate.Month >= 10 Then
                Return DatePart(DateInterval.Day, mydate) & DateSep & DatePart(DateInterval.Month, mydate) & DateSep & DatePart(DateInterval.Year, mydate)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try
        Return "  /  /    "
    End Function

    ''' <summary>
    ''' A mouse pick commits the date the same way as Enter in cal_KeyDown; any error is shown in a
    ''' message box, not thrown.
    ''' </summary>
    Private Sub cal_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles cal.DateSelected
        Try
            cal.SetDate(cal.SelectionEnd)
            Me.Text = ddmmyy(cal.SelectionEnd)
            CalON = False
            frm.Close()
            Me.Focus()
            Call DispDateToolTip()
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Information, "Error")
        End Try


    End Sub

    ''' <summary>
    ''' Toggles the popup. Closing a modeless form disposes it, so each opening makes a new form;
    ''' because frm is wired through Handles clauses, assigning it reattaches frm_Load and
    ''' frm_Deactivate, and Show then runs frm_Load to build the calendar.
    ''' </summary>
    Private Sub BtnShowCal_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnShowCal.Click
        If CalON Then
            mycalvisible = False
            CalON = False
            Me.frm.Close()
            Me.Focus()
        Else
            mycalvisible = True
            CalON = True

            frm = New System.Windows.Forms.Form
            frm.ShowInTaskbar = False
            frm.Show()
        End If
    End Sub

    Private Sub MyDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        ' Shows the spacebar hint for 500 ms each time the box gains focus.
        Mytooltip.Show("PRESS SPACEBAR FOR CALENDER", Me, 500)
        Me.BackColor = ActiveBackColor
        Me.ForeColor = ActiveForeColor
        Me.BtnShowCal.Height = Me.Height
        ' The parent check comes before createCalButton adds the button to the parent's Controls.
        If Me.pShowCalButton And Not Me.Parent.IsDisposed Then
            Call createCalButton()
        End If
    End Sub

    ''' <summary>
    ''' Handles Insert, Space, Up, Down, Enter and Escape; all other keys reach the mask untouched.
    ''' </summary>
    Private Sub MaskedTextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        If e.KeyValue = Keys.Insert Then
            If Me.InsertKeyMode = InsertKeyMode.Insert Then
                Me.InsertKeyMode = InsertKeyMode.Overwrite
            Else
                Me.InsertKeyMode = InsertKeyMode.Insert
            End If
        End If
        If e.KeyValue = Keys.Space Then
            ' Stops the space from being typed into the mask before the popup opens.
            e.SuppressKeyPress = True
            CalON = True
            mycalvisible = True
            frm = New System.Windows.Forms.Form
            frm.ShowInTaskbar = False

            frm.Show()
        End If
        ' Skipped while the popup is open, so Space never also moves focus.
        If Not CalON Then
            If e.KeyCode = Keys.Up Then
                ' Shift+Tab moves focus to the previous control in tab order.
                My.Computer.Keyboard.SendKeys("+{Tab}")
            End If
            If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
                ' Normalises the text with DateTool before Tab moves on to the next control.
                Me.Text = DateTool.SetDateInValidFormat(Me.Text, "/")
                My.Computer.Keyboard.SendKeys("{Tab}")
            End If
        End If
        ' Closes the popup when Enter or Escape reach the box while the calendar is still visible.
        If (e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Escape) And cal.Visible = True Then
            frm.Close()
            Me.Focus()
        End If
    End Sub


    ''' <summary>
    ''' Restores the inactive colours and keeps the button visible only if focus moved to it, so a
    ''' click on it can still open the calendar.
    ''' </summary>
    Private Sub MyDate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        Try
            Me.BackColor = InActiveBackColor
            Me.ForeColor = InActiveForeColor
            If Not Me.BtnShowCal.Focused Then

                BtnShowCal.Visible = False
            End If
            If Not Trim(Me.Text) = DtFormat Then
                ' Keeps the calendar in step with typed text, read day first through fInfo; a
                ' parse error on partial text is swallowed and the calendar keeps its date.
                Me.cal.SetDate(Convert.ToDateTime(Me.Text, fInfo))
            End If
        Catch
        End Try
    End Sub
    ''' <summary>
    ''' Setting e.Cancel keeps focus in the box and shows ToolTipText for one second. Blank text
    ''' fails only when AllowBlank is off and the button is not focused; other text fails when the
    ''' mask is incomplete or the date does not parse, e.g. "31/02/2024" fills the mask but is not a
    ''' valid date.
    ''' </summary>
    Private Sub MaskedTextBox1_TypeValidationCompleted(ByVal sender As System.Object, ByVal e As System.Windows.Forms.TypeValidationEventArgs) Handles Me.TypeValidationCompleted
        If Not CalON Then
            If Trim(Me.Text) = DtFormat Then
                If Not BlankAllow And Not BtnShowCal.Focused Then
                    Mytooltip.Show(Tooltip1, Me, 1000)
                    e.Cancel = True
                End If
            Else
                If Not e.IsValidInput Or Not Me.MaskCompleted Then
                    Mytooltip.Show(Tooltip1, Me, 1000)
                    e.Cancel = True
                End If
            End If
        End If
    End Sub
    ''' <summary>
    ''' Flashes the chosen date for 300 ms after a calendar pick; nothing is shown for a blank mask.
    ''' </summary>
    Public Sub DispDateToolTip()
        If Not Me.Text = DtFormat Then
            Mytooltip.Show(Me.Text, Me, 300)
        End If
    End Sub
    ''' <summary>
    ''' Clicking anywhere outside the popup deactivates it, which closes it and clears CalON.
    ''' </summary>
    Private Sub frm_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles frm.Deactivate
        frm.Close()
        CalON = False
    End Sub

    ''' <summary>
    ''' Builds the calendar after Show: the form is hidden while it is filled, sized and placed,
    ''' then shown and the calendar is focused so its keys reach cal_KeyDown.
    ''' </summary>
    Private Sub frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles frm.Load
        frm.Hide()
        ' A new MonthCalendar replaces the old one; its Handles clauses reattach the DateChanged,
        ' DateSelected and KeyDown handlers to it.
        Me.cal = New System.Windows.Forms.MonthCalendar
        Try
            ' Today is preselected for a blank mask. Otherwise the month-first literal is tried
            ' and, if that conversion throws, the day-first one; if both fail today stays.
            Dim tmpDt As Date = Today.Date
            If Not IsBlankDate() Then
                Try
                    tmpDt = CDate("#" & GetMon() & "/" & GetDay() & "/" & GetYear() & "#")
                Catch
                    tmpDt = CDate("#" & GetDay() & "/" & GetMon() & "/" & GetYear() & "#")
                End Try
            End If
            Me.cal.TodayDate = tmpDt
            Me.cal.SelectionStart = tmpDt
            Me.cal.SelectionEnd = tmpDt
        Catch
        End Try
        Me.frm.FormBorderStyle = FormBorderStyle.None
        Me.frm.Controls.Add(Me.cal)
        SkinTool.Form_Skin(Me.frm, True)
        Me.cal.Visible = True
        Me.cal.Top = 0
        Me.cal.Left = 0
        ' Both offsets are zeroed before ToolModule.GetParent fills them, so they can be added to
        ' the control's own position below.
        ToolModule.tmptop = 0
        ToolModule.tmpleft = 0
        ToolModule.GetParent(Me, False)
        ' The borderless form is sized to the calendar, which sits at its top-left corner.
        frm.Size = Me.cal.Size

        If Not CalOnTop Then
            ' Below the box with a 2-pixel gap and 3 pixels in, e.g. tmptop 50 and Bottom 100 give
            ' a form Top of 152.
            Me.frm.Top = ToolModule.tmptop + Me.Bottom + 2
            Me.frm.Left = ToolModule.tmpleft + Me.Left + 3
        Else
            ' Above the box, so the form's bottom edge meets the control's top.
            Me.frm.Top = ToolModule.tmptop + Me.Top - Me.frm.Height
            Me.frm.Left = ToolModule.tmpleft + Me.Left + 3
        End If

        ' When the popup would pass the parent's right edge, its right edge is aligned with the
        ' control's instead.
        If frm.Right > Me.Parent.Right Then
            frm.Left = Me.Right - frm.Width
        End If
        frm.ShowInTaskbar = False
        frm.Show()
        Me.cal.Focus()
    End Sub

#End Region

#Region "Date Functions"
    ''' <summary>
    ''' DateStr is ByRef: unless OthrTxtFlg is True, the caller's variable is overwritten with the
    ''' control text before the test, so pass True to test a given string.
    ''' </summary>
    Function IsBlankDate(Optional ByRef DateStr As String = "", Optional ByVal OthrTxtFlg As Boolean = False) As Boolean
        If Not OthrTxtFlg Then DateStr = Me.Text
        Return DateTool.IsBlankDate(DateStr, False)
    End Function
    ''' <summary>
    ''' Unlike GetYear, GetMon and GetDay, an empty DateStr is passed to DateTool as is, not
    ''' replaced by the control text.
    ''' </summary>
    Function GetDayMonYear(Optional ByVal DateStr As String = "", Optional ByVal SaveFrmtFlg As Boolean = False) As Integer()
        Dim MyDateOut As Integer()
        MyDateOut = DateTool.GetDayMonYear(DateStr, SaveFrmtFlg)
        Return MyDateOut
    End Function

    ''' <summary>
    ''' An empty string falls back to the control text; GetMon, GetDay and the first GetLastDayOfMon
    ''' do the same.
    ''' </summary>
    Function GetYear(Optional ByVal DateStr As String = "") As Integer
        Dim YearOut As Integer
        If DateStr = "" Then DateStr = Me.Text
        YearOut = DateTool.GetYear(DateStr, False)
        Return YearOut
    End Function

    Function GetMon(Optional ByVal DateStr As String = "") As Integer
        Dim MonOut As Integer
        If DateStr = "" Then DateStr = Me.Text
        MonOut = DateTool.GetMon(DateStr, False)
        Return MonOut
    End Function

    Function GetDay(Optional ByVal DateStr As String = "") As Integer
        Dim DayOut As Integer
        If DateStr = "" Then DateStr = Me.Text
        DayOut = DateTool.GetDay(DateStr, False)
        Return DayOut
    End Function

    Function GetLastDayOfMon(Optional ByVal DateStr As String = "") As Integer
        Dim MonLstDay As Integer
        If DateStr = "" Then DateStr = Me.Text
        MonLstDay = DateTool.GetLastDayOfMon(DateStr, False)
        Return MonLstDay
    End Function

    Function GetLastDayOfMon(ByVal MonVal As Integer, ByVal YearVal As Double) As Integer
        Dim MonLstDay As Integer
        MonLstDay = DateTool.GetLastDayOfMon(MonVal, YearVal)
        Return MonLstDay
    End Function
    ''' <summary>
    ''' True only when both dates are filled and the control's date is strictly later. The argument
    ''' is read by position: characters 1-2 day, 4-5 month, 7-10 year. E.g. a control date of
    ''' 15/06/2024 against "10/06/2024" has equal year and month and a larger day, so the result is
    ''' True; equal dates give False.
    ''' </summary>
    Function IsMaxDate(ByVal DateInEntryFrmt As String) As Boolean
        Dim RtrnVal As Boolean = False
        If Not Me.IsBlankDate() And Not Me.IsBlankDate(DateInEntryFrmt.Trim, True) Then
            If Me.GetYear > CType(Mid(DateInEntryFrmt, 7, 4), Double) Then
                RtrnVal = True
            Else
                If Me.GetMon > CType(Mid(DateInEntryFrmt, 4, 2), Double) And Me.GetYear = CType(Mid(DateInEntryFrmt, 7, 4), Double) Then
                    RtrnVal = True
                Else
                    If Me.GetDay > CType(Mid(DateInEntryFrmt, 1, 2), Double) And Me.GetMon = CType(Mid(DateInEntryFrmt, 4, 2), Double) And Me.GetYear = CType(Mid(DateInEntryFrmt, 7, 4), Double) Then
                        RtrnVal = True
                    End If
                End If
            End If
        End If
        Return RtrnVal
    End Function

    ''' <summary>
    ''' Mirror of IsMaxDate: True only when both dates are filled and the control's date is strictly
    ''' earlier than the positional dd?MM?yyyy argument; equal dates give False.
    ''' </summary>
    Function IsMinDate(ByVal DateInEntryFrmt As String) As Boolean
        Dim RtrnVal As Boolean = False
        If Not Me.IsBlankDate() And Not Me.IsBlankDate(DateInEntryFrmt.Trim, True) Then
            If Me.GetYear < CType(Mid(DateInEntryFrmt, 7, 4), Double) Then
                RtrnVal = True
            Else
                If Me.GetMon < CType(Mid(DateInEntryFrmt, 4, 2), Double) And Me.GetYear = CType(Mid(DateInEntryFrmt, 7, 4), Double) Then
                    RtrnVal = True
                Else
                    If Me.GetDay < CType(Mid(DateInEntryFrmt, 1, 2), Double) And Me.GetMon = CType(Mid(DateInEntryFrmt, 4, 2), Double) And Me.GetYear = CType(Mid(DateInEntryFrmt, 7, 4), Double) Then
                        RtrnVal = True
                    End If
                End If
            End If
        End If
        Return RtrnVal
    End Function

    ''' <summary>
    ''' Uses DateStr when it is filled, otherwise the control text, and returns the English
    ''' DayOfWeek name; when both are blank Mydate stays at 1 January of year 1, so the result is
    ''' "Monday".
    ''' </summary>
    Function GetDayStr(Optional ByVal DateStr As String = "") As String
        Dim DayStr = ""
        Dim Mydate As Date = New Date
        If Not IsBlankDate(DateStr, True) Then
            Mydate = Convert.ToDateTime(DateStr, fInfo)
        Else
            If Not Me.IsBlankDate() Then
                Mydate = Convert.ToDateTime(Me.Text, fInfo)
            End If
        End If
        If Not IsNothing(Mydate) Then
            DayStr = Mydate.DayOfWeek.ToString
        End If
        Return DayStr
    End Function

    ''' <summary>
    ''' Month name for DateStr or, when that is blank, the control text, using the culture's names;
    ''' an empty string when both are blank.
    ''' </summary>
    Function GetMonStr(Optional ByVal DateStr As String = "") As String
        Dim MonthStr As String = ""
        If Not IsBlankDate(DateStr, True) Then
            MonthStr = DateAndTime.MonthName(GetMon(DateStr))
        Else
            If Not Me.IsBlankDate() Then
                MonthStr = DateAndTime.MonthName((GetMon))
            End If
        End If
        Return MonthStr
    End Function

    ''' <summary>
    ''' Returns False when both DateStr and the control text are blank.
    ''' </summary>
    Function IsDateInLeapYr(Optional ByVal DateStr As String = "") As Boolean
        Dim RtrnVal As Boolean = False
        Dim MonDt As String = ""
        MonDt = ""
        If Not IsBlankDate(DateStr, True) Then
            RtrnVal = IsLeapYr(GetYear(DateStr))
        Else
            If Not Me.IsBlankDate() Then
                RtrnVal = IsLeapYr(GetYear)
            End If
        End If
        Return RtrnVal
    End Function

    ''' <summary>
    ''' Gregorian rule: 2024 and 2000 are leap years, 1900 is not.
    ''' </summary>
    Function IsLeapYr(ByVal YrVal As Integer) As Boolean
        Return (YrVal Mod 4 = 0 AndAlso YrVal Mod 100 <> 0) OrElse YrVal Mod 400 = 0
    End Function

    ''' <summary>
    ''' Steps one day per pass, re-reading the running string through GetDayMonYear each time, so
    ''' the cost grows with TotDays. A negative count runs backwards and fractions round to an
    ''' Integer. E.g. 31/12/2023 plus 1: day 31 is the last day and month is 12, so 01/01/2024. Zero
    ''' days leaves the input as it is.
    ''' </summary>
    Function AddDaysInDate(ByVal TotDays As Double, Optional ByVal DateStr As String = "") As String
        Dim DateOutputStr As String = ""
        Dim MonDt As String = ""
        If Not IsBlankDate(DateStr, True) Then
            DateOutputStr = DateStr
        Else
            If Not Me.IsBlankDate() Then
                DateOutputStr = Me.Text
            End If
        End If
        Dim IsMinusDays As Boolean = False
        If TotDays < 0 Then
            IsMinusDays = True
            TotDays = -TotDays
        End If
        Dim DayInt As Integer = 0
        Dim MonInt As Integer = 0
        Dim YearInt As Integer = 0
        Dim DtFromDyMonYr As Integer() = {1, 1, 1900}
        For j As Integer = 1 To CType(TotDays, Integer)
            DtFromDyMonYr = GetDayMonYear(DateOutputStr)
            DayInt = DtFromDyMonYr(0) : MonInt = DtFromDyMonYr(1) : YearInt = DtFromDyMonYr(2)
            If IsMinusDays Then
                If DtFromDyMonYr(0) = 1 Then
                    If DtFromDyMonYr(1) = 1 Then
                        MonInt = 12
                        YearInt = YearInt - 1
                    Else
                        MonInt = MonInt - 1
                    End If
                    ' Going back from day 1 lands on the last day of the previous month, e.g.
                    ' 01/03/2024 minus 1 becomes GetLastDayOfMon(2, 2024) in month 2.
                    DayInt = GetLastDayOfMon(MonInt, YearInt)
                Else
                    DayInt = DayInt - 1
                End If
            Else
                If DtFromDyMonYr(0) = GetLastDayOfMon(MonInt, YearInt) Then
                    If DtFromDyMonYr(1) = 12 Then
                        MonInt = 1
                        YearInt = YearInt + 1
                    Else
                        MonInt = MonInt + 1
                    End If
                    DayInt = 1
                Else
                    DayInt = DayInt + 1
                End If
            End If
            ' The result always uses '/' with zero padding, whatever DateSep is.
            DateOutputStr = DayInt.ToString.PadLeft(2, "0"c) & "/" & MonInt.ToString.PadLeft(2, "0"c) & "/" & YearInt.ToString.PadLeft(4, "0"c)
        Next
        ' A supplied date gets the result returned; otherwise the control text is rewritten and an
        ' empty string is returned.
        If Not IsBlankDate(DateStr, True) Then
            Return DateOutputStr
        Else
            Me.Text = DateOutputStr
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Parses the date once, then moves the month one step per pass, wrapping the year at January
    ''' and December; the day is fixed afterwards so it fits the target month.
    ''' </summary>
    Function AddMonthsInDate(ByVal TotMonths As Double, Optional ByVal DateStr As String = "") As String
        Dim DateOutputStr As String = ""
        Dim MonDt As String = ""
        If Not IsBlankDate(DateStr, True) Then
            DateOutputStr = DateStr
        Else
            If Not Me.IsBlankDate() Then
                DateOutputStr = Me.Text
            End If
        End If
        Dim IsMinusMonths As Boolean = False
        If TotMonths < 0 Then
            IsMinusMonths = True
            TotMonths = -TotMonths
        End If
        Dim DayInt As Integer = 0
        Dim MonInt As Integer = 0
        Dim YearInt As Integer = 0
        Dim DtFromDyMonYr As Integer() = GetDayMonYear(DateOutputStr)
        DayInt = DtFromDyMonYr(0) : MonInt = DtFromDyMonYr(1) : YearInt = DtFromDyMonYr(2)
        For j As Integer = 1 To CType(TotMonths, Integer)
            If IsMinusMonths Then
                If (MonInt = 1) Then
                    YearInt = YearInt - 1
                    MonInt = 12
                Else
                    MonInt = MonInt - 1
                End If
            Else
                If (MonInt = 12) Then
                    YearInt = YearInt + 1
                    MonInt = 1
                Else
                    MonInt = MonInt + 1
                End If
            End If
        Next

        ' A day of 29 or more landing in February of a non-leap year becomes 28, e.g. 29/02/2024
        ' plus 12 months gives 28/02/2025.
        If Not IsLeapYr(YearInt) And MonInt = 2 And DayInt >= 29 Then
            DateOutputStr = "28" & "/" & MonInt.ToString.PadLeft(2, "0"c) & "/" & YearInt.ToString.PadLeft(4, "0"c)
        Else

            Dim DayOfMon As String = ""
            Dim LastDay As Integer = GetLastDayOfMon(DateOutputStr)
            ' A date on the last day of its month keeps to month end when the target month is
            ' shorter, e.g. 31/05/2024 plus 1 gives day GetLastDayOfMon(6, 2024); other days are
            ' kept.
            If GetDay(DateOutputStr) = LastDay And LastDay > GetLastDayOfMon(MonInt, YearInt) Then
                DayOfMon = GetLastDayOfMon(MonInt, YearInt)
            Else
                DayOfMon = DayInt
            End If
            DateOutputStr = DayOfMon.ToString.PadLeft(2, "0"c) & "/" & MonInt.ToString.PadLeft(2, "0"c) & "/" & YearInt.ToString.PadLeft(4, "0"c)
        End If

        ' Same return rule as AddDaysInDate: a result for a supplied string, otherwise the text is
        ' rewritten and "" returned.
        If Not IsBlankDate(DateStr, True) Then
            Return DateOutputStr
        Else
            Me.Text = DateOutputStr
            Return ""
        End If
    End Function

    Function AddYearsInDate(ByVal TotYears As Double, Optional ByVal DateStr As String = "") As String
        Dim DateOutputStr As String = ""
        Dim MonDt As String = ""
        If Not IsBlankDate(DateStr, True) Then
            DateOutputStr = DateStr
        Else
            If Not Me.IsBlankDate() Then
                DateOutputStr = Me.Text
            End If
        End If
        ' Adding the Double to an Integer rounds to a whole number of years.
        Dim YearInt As Integer = GetYear(DateOutputStr)
        YearInt = YearInt + TotYears
        Dim DyVal As String = ""
        ' 29 February moved to a non-leap year becomes the 28th, e.g. 29/02/2024 plus 1 year gives
        ' 28/02/2025.
        If Not IsLeapYr(YearInt) And GetDay(DateOutputStr) >= 29 And GetMon(DateOutputStr) = 2 Then
            DyVal = "28"
        Else
            DyVal = GetDay(DateOutputStr).ToString.PadLeft(2, "0"c)
        End If
        DateOutputStr = DyVal & "/" & GetMon(DateOutputStr).ToString.PadLeft(2, "0"c) & "/" & YearInt.ToString.PadLeft(4, "0"c)
        If Not IsBlankDate(DateStr, True) Then
            Return DateOutputStr
        Else
            Me.Text = DateOutputStr
            Return ""
        End If
    End Function

    ''' <summary>
    ''' With SetOthrCont True the converted string is only returned; otherwise it replaces the
    ''' control text and "" is returned.
    ''' </summary>
    Function SetDateInShowFormat(ByVal SaveDateFormat As String, Optional ByVal SetOthrCont As Boolean = False) As String
        Dim ShowDateFormat As String = ""
        If SetOthrCont Then
            Return DateTool.SetDateInShowFormat(SaveDateFormat)
        Else
            Me.Text = DateTool.SetDateInShowFormat(SaveDateFormat)
            Return ""
        End If

    End Function

    ''' <summary>
    ''' Converts the current text through DateTool; only the control's own text is read.
    ''' </summary>
    Function SetDateInSaveFormat() As String
        Dim SaveDateFormat As String = CType(0, String)
        SaveDateFormat = DateTool.SetDateInSaveFormat(Me.Text)
        Return SaveDateFormat
    End Function

    ''' <summary>
    ''' Inside this function DtFormat is the layout parameter, hiding the blank-mask field of the
    ''' same name. DtStr is sliced by position as dd?MM?yyyy, so the separator in the input does not
    ''' matter; a blank date gives "".
    ''' </summary>
    Function SetPrintDate(ByVal DtStr As String, Optional ByVal DtFormat As DateFrmtFlg = DateFrmtFlg.default, Optional ByVal SeprtChr As String = "/") As Object
        Dim PrntDt As String = ""
        If IsBlankDate(DtStr, True) Then
            Return PrntDt
        End If
        Dim DayStr As String = Mid(DtStr, 1, 2)
        Dim MonStr As String = Mid(DtStr, 4, 2)
        Dim YrStr As String = Mid(DtStr, 7, 4)
        ' Characters 9-10 are the last two digits of the year, used only by ddMMyy.
        Dim YrStrShort As String = Mid(DtStr, 9, 2)
        Select Case DtFormat
            Case DateFrmtFlg.ddMMyy : PrntDt = DayStr & SeprtChr & MonStr & SeprtChr & YrStrShort
            Case DateFrmtFlg.MMddyyyy : PrntDt = MonStr & SeprtChr & DayStr & SeprtChr & YrStr
            ' The month number text converts to an Integer for MonthName, e.g. "05/03/2024" gives
            ' "05,Mar,2024" with English month names.
            Case DateFrmtFlg.ddMonyyyy : PrntDt = DayStr & "," & Mid(DateAndTime.MonthName(MonStr.Trim, False), 1, 3) & "," & YrStr
            Case DateFrmtFlg.ddMonthyyyy : PrntDt = DayStr & "," & DateAndTime.MonthName(MonStr.Trim, False) & "," & YrStr
            Case DateFrmtFlg.Monthddyyyy : PrntDt = DateAndTime.MonthName(MonStr.Trim, False) & "," & DayStr & "," & YrStr
            Case DateFrmtFlg.ddMM : PrntDt = DayStr & SeprtChr & MonStr
            Case DateFrmtFlg.yyyy : PrntDt = YrStr
            Case DateFrmtFlg.yyyyMMdd : PrntDt = YrStr & SeprtChr & MonStr & SeprtChr & DayStr
            Case Else : PrntDt = DayStr & SeprtChr & MonStr & SeprtChr & YrStr '-----.ddMMyyyy
        End Select
        Return PrntDt
    End Function


#End Region


End Class

End Namespace
