' Provides a masked text box for entering day-month-year dates, with a MonthCalendar that pops up
' in a borderless form when the user presses Space or clicks an optional "Cal" button beside the
' box. The date separator, input mask, blank pattern and parse format are all built in the
' constructor from one separator character. Validation runs on TypeValidationCompleted, enforcing
' blank, completeness and MinDate/MaxDate rules. Choosing a date in the popup writes it back
' through ddmmyy. The flags CalON and mycalvisible track whether the popup is open and are shared
' by the key, click, focus and form handlers.
Imports System.Globalization
Imports System.Drawing.Color

Namespace melraRel.Mydate1
Public Class MyDate
    Inherits System.Windows.Forms.MaskedTextBox


    Public mymtextbox As New Windows.Forms.MaskedTextBox
    Public WithEvents cal As New Windows.Forms.MonthCalendar
    ''' <summary>
    ''' When False, a box left at the blank mask pattern fails validation, unless focus has moved to
    ''' the calendar button.
    ''' </summary>
    Private BlankAllow As Boolean
    Dim Mytooltip As New Windows.Forms.ToolTip
    Dim Tooltip1 As String = "Invalid Date !!"
    Dim mymindate As Date = Nothing
    Dim mymaxdate As Date = Nothing
    ''' <summary>
    ''' True while the popup calendar form is open; validation and arrow/Enter tab navigation are
    ''' skipped while it is set.
    ''' </summary>
    Dim CalON As Boolean = False
    Dim cnt As Integer = 0
    Dim pAfontcolorval As Drawing.Color = Red
    Dim pABackcolorval As Drawing.Color = Yellow
    Dim pIAfontcolorval As Drawing.Color = Black
    Dim pIABackcolorval As Drawing.Color = White
    Dim pInActiveFont As Font = New Font("Verdana", 9)
    Dim pActiveFont As Font = New Font("Verdana", 9)
    Public WithEvents BtnShowCal As New Button
    Dim pShowCalButton As Boolean = False

    ' Create new instance of DateTimeFormatInfo for
    ' the invariant culture.
    Dim fInfo As DateTimeFormatInfo = New DateTimeFormatInfo

    ''' <summary>
    ''' Takes the third character of the user's short-date pattern as the separator; for a pattern
    ''' such as "dd/MM/yyyy" that is "/".
    ''' </summary>
    Dim DateSep As Char = My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "").ToString.Chars(2)
    ''' <summary>
    ''' Holds the text of an empty box: underscores are the mask's prompt characters and stay in
    ''' Text because TextMaskFormat includes prompts and literals.
    ''' </summary>
    Dim DtFormat As String = ""
    Public WithEvents frm As Windows.Forms.Form


    ''' <summary>
    ''' The mask, the blank pattern in DtFormat and the ShortDatePattern in fInfo must all use the
    ''' same separator, or blank checks and parsing against Me.Text will not match.
    ''' </summary>
    Sub New()
        frm = New Windows.Forms.Form
        frm.ShowInTaskbar = False
        fInfo.ShortDatePattern = "dd" & DateSep & "MM" & DateSep & "yyyy"

        Me.FormatProvider = fInfo
        Me.ValidatingType = GetType(System.DateTime)
        Me.InsertKeyMode = InsertKeyMode.Overwrite


        cal.Name = "cal1"

        mycalvisible = False

        Me.TextMaskFormat = MaskFormat.IncludePromptAndLiterals
        Me.Mask = "00" & DateSep & "00" & DateSep & "0000"
        DtFormat = "__" & DateSep & "__" & DateSep & "____"
        Me.Text = ""
        BtnShowCal.Size = New Drawing.Size(30, Me.Height)
        ' On screens larger than 800x600, the button grows in proportion to the working area; a
        ' width of 1600 doubles the 30-pixel button to 60.
        If My.Computer.Screen.WorkingArea.Width > 800 And My.Computer.Screen.WorkingArea.Height > 600 Then
            BtnShowCal.Width = BtnShowCal.Width * (My.Computer.Screen.WorkingArea.Width / 800)
            BtnShowCal.Height = BtnShowCal.Height * (My.Computer.Screen.WorkingArea.Height / 600)
            BtnShowCal.Font = New System.Drawing.Font(BtnShowCal.Font.FontFamily, BtnShowCal.Font.Size, BtnShowCal.Font.Style, GraphicsUnit.Point)
        End If
    End Sub
    ''' <summary>
    ''' Puts the button 2 pixels right of the box in the box's parent, so the control must already
    ''' have a parent. It runs on every GotFocus while ShowCalButton is set.
    ''' </summary>
    Private Sub createCalButton()

        BtnShowCal.Top = Me.Top
        BtnShowCal.Left = Me.Left + Me.Width + 2
        BtnShowCal.Visible = True
        CalON = False
        mycalvisible = True
        BtnShowCal.Text = "Cal"
        BtnShowCal.TabStop = False
        Me.Parent.Controls.Add(BtnShowCal)
        BtnShowCal.BringToFront()
    End Sub

    Private CalOnTop As Boolean = False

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


    Private mycalvisible As Boolean = False

    ''' <summary>
    ''' The setter shows or hides the cal instance currently held in the field.
    ''' </summary>
    Public Property calVisible() As Boolean
        Get
            Return mycalvisible
        End Get
        Set(ByVal value As Boolean)
            mycalvisible = value
            If mycalvisible Then
                cal.Visible = True

            Else
                cal.Visible = False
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
        Set(ByVal value As String)
            Tooltip1 = value
        End Set
    End Property
    ''' <summary>
    ''' A value equal to Nothing (Date's default) turns off the lower bound check in
    ''' TypeValidationCompleted; MaxDate works the same way for the upper bound.
    ''' </summary>
    Public Property MinDate() As Date
        Get
            Return mymindate
        End Get
        Set(ByVal value As Date)
            mymindate = value
        End Set
    End Property
    Public Property MaxDate() As Date
        Get
            Return mymaxdate
        End Get
        Set(ByVal value As Date)
            mymaxdate = value
        End Set
    End Property
    ''' <summary>
    ''' This setter and the other colour setters apply the colour at once, whether or not the box
    ''' has focus; GotFocus and LostFocus then switch between the active and inactive pairs.
    ''' </summary>
    Public Property ActiveForeColor() As Drawing.Color
        Get
            Return pAfontcolorval
        End Get
        Set(ByVal value As Drawing.Color)
            pAfontcolorval = value
            Me.ForeColor = pAfontcolorval
        End Set
    End Property

    Public Property InActiveForeColor() As Drawing.Color
        Get
            Return pIAfontcolorval
        End Get
        Set(ByVal value As Drawing.Color)
            pIAfontcolorval = value
            Me.ForeColor = pIAfontcolorval
        End Set
    End Property

    Public Property ActiveBackColor() As Drawing.Color
        Get
            Return pABackcolorval
        End Get
        Set(ByVal value As Drawing.Color)
            pABackcolorval = value
            Me.BackColor = pABackcolorval
        End Set
    End Property

    Public Property InActiveBackColor() As Drawing.Color
        Get
            Return pIABackcolorval
        End Get
        Set(ByVal value As Drawing.Color)
            pIABackcolorval = value
            Me.BackColor = pIABackcolorval
        End Set
    End Property
    Public Property InActiveFont() As Drawing.Font
        Get
            Return pInActiveFont
        End Get
        Set(ByVal value As Drawing.Font)
            pInActiveFont = value
        End Set
    End Property

    Public Property ActiveFont() As Drawing.Font
        Get
            Return pActiveFont
        End Get
        Set(ByVal value As Drawing.Font)
            pActiveFont = value
        End Set
    End Property
    ''' <summary>
    ''' Returns Nothing when the box still shows only the blank pattern; otherwise the box text is
    ''' converted to a Date.
    ''' </summary>
    Public ReadOnly Property GetDateValue() As Date
        Get
            If Me.Text.Trim = DtFormat Then
                Return Nothing
            Else
                Return (Me.Text)
            End If
        End Get
    End Property

    ''' <summary>
    ''' Escape (key value 27) closes the popup without changing the text and returns focus to the
    ''' box.
    ''' </summary>
    Private Sub cal_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles cal.KeyDown
        If e.KeyValue = 27 Then
            frm.Close()
            mycalvisible = False
            CalON = False
            Me.Focus()

            Exit Sub
        End If
        ' Enter copies the highlighted date into the box and briefly shows its weekday in a
        ' tooltip.
        If e.KeyCode = Keys.Enter Then
            cal.SetDate(cal.SelectionEnd)
            Me.Text = ddmmyy(cal.SelectionEnd)
            Mytooltip.Show(cal.SelectionEnd.DayOfWeek.ToString, Me, 1000)
            frm.Close()
            mycalvisible = False
            CalON = False
            Me.Focus()
            Exit Sub
        End If
    End Sub
    ''' <summary>
    ''' Zero-pads day and month to two digits and joins them with DateSep so the result fits the
    ''' mask; day 5 and month 11 give "05" and "11" before the year.
    ''' </summary>
    Private Function ddmmyy(ByVal mydate As Date) As String
        Try

            If mydate.Month < 10 And mydate.Day < 10 Then
                Return ("0" & DatePart(DateInterval.Day, mydate) & DateSep & "0" & mydate.Month & DateSep & DatePart(DateInterval.Year, mydate))
            End If
            If mydate.Month < 10 And mydate.Day >= 10 Then
                Return (mydate.Day & DateSep & "0" & DatePart(DateInterval.Month, mydate) & DateSep & DatePart(DateInterval.Year, mydate))
            End If
            If mydate.Day < 10 And mydate.Month >= 10 Then
                Return ("0" & mydate.Day & DateSep & DatePart(DateInterval.Month, mydate) & DateSep & DatePart(DateInterval.Year, mydate))
            End If
            If mydate.Day >= 10 And mydate.Month >= 10 Then

                Return (DatePart(DateInterval.Day, mydate) & DateSep & DatePart(DateInterval.Month, mydate) & DateSep & DatePart(DateInterval.Year, mydate))

            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Error")
        End Try

    End Function
    ''' <summary>
    ''' Clicking a date writes it back the same way as Enter in cal_KeyDown.
    ''' </summary>
    Private Sub cal_DateSelected(ByVal sender As Object, ByVal e As System.Windows.Forms.DateRangeEventArgs) Handles cal.DateSelected
        Try

            cal.SetDate(cal.SelectionEnd)
            Me.Text = ddmmyy(cal.SelectionEnd)
            CalON = False
            frm.Close()
            Me.Focus()
            Mytooltip.Show(cal.SelectionEnd.DayOfWeek.ToString, Me, 1000)
        Catch
            MsgBox(Err.Description, MsgBoxStyle.Information, "Error")
        End Try


    End Sub


    ''' <summary>
    ''' Toggles the popup: a second click while it is open closes it. Otherwise a new form is
    ''' created, and its Load handler builds and positions the calendar.
    ''' </summary>
    Private Sub BtnShowCal_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles BtnShowCal.Click
        If CalON Then
            mycalvisible = False
            CalON = False
            frm.Close()
            Me.Focus()
            Exit Sub
        End If
        mycalvisible = True
        CalON = True
        frm = New Windows.Forms.Form
        frm.Show()

    End Sub

    ''' <summary>
    ''' Shows the Space hint and switches to the active colours. The button height is matched to the
    ''' box height before it is placed.
    ''' </summary>
    Private Sub MyDate_GotFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.GotFocus
        Mytooltip.Show("PRESS SPACEBAR FOR CALENDER", Me, 500)
        Me.BackColor = ActiveBackColor
        Me.ForeColor = ActiveForeColor
        BtnShowCal.Height = Me.Height
        If pShowCalButton Then
            createCalButton()

        End If
    End Sub

    Private Sub MaskedTextBox1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Key value 45 is the Insert key, which toggles between insert and overwrite typing.
        If e.KeyValue = 45 Then
            If Me.InsertKeyMode = InsertKeyMode.Insert Then
                Me.InsertKeyMode = InsertKeyMode.Overwrite
            Else : Me.InsertKeyMode = InsertKeyMode.Insert
            End If
        End If
        ' Space (32) opens the popup instead of typing a character. Setting CalON first also skips
        ' the tab navigation below.
        If e.KeyValue = 32 Then
            e.SuppressKeyPress = True
            CalON = True
            mycalvisible = True
            frm = New Windows.Forms.Form
            frm.Show()
        End If

        ' Up moves focus back with Shift+Tab. Return or Down moves it forward with Tab.
        If Not CalON Then

            If e.KeyCode = Keys.Up Then My.Computer.Keyboard.SendKeys("+{Tab}")
            If e.KeyCode = Keys.Return Or e.KeyCode = Keys.Down Then My.Computer.Keyboard.SendKeys("{Tab}")


        End If

        ' Return or Escape closes the popup form when the calendar reports itself visible.
        If (e.KeyCode = Keys.Return Or e.KeyCode = Keys.Escape) And cal.Visible = True Then

            frm.Close()
            Me.Focus()
            Return
        End If
    End Sub

    ''' <summary>
    ''' Any exception here is ignored, so an unparsable text leaves the calendar selection
    ''' unchanged.
    ''' </summary>
    Private Sub MyDate_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.LostFocus
        Try


            Me.BackColor = InActiveBackColor
            Me.ForeColor = InActiveForeColor
            ' The button stays visible if focus went to it, so a click on it still arrives.
            If Not BtnShowCal.Focused Then
                BtnShowCal.Visible = False
            End If

            If Trim(Me.Text) <> DtFormat Then cal.SetDate(Convert.ToDateTime(Me.Text, fInfo))
        Catch
        End Try
    End Sub

    ''' <summary>
    ''' Checks run in order: blank text, then mask completeness, then MinDate, then MaxDate. The
    ''' first failure shows a tooltip and sets e.Cancel, which keeps focus in the box.
    ''' </summary>
    Private Sub MaskedTextBox1_TypeValidationCompleted(ByVal sender As Object, ByVal e As System.Windows.Forms.TypeValidationEventArgs) Handles Me.TypeValidationCompleted
        If CalON Then Exit Sub
        ' A blank box is accepted when AllowBlank is set. It is also accepted when focus moved to
        ' the calendar button.
        If Trim(Me.Text) = DtFormat Then
            If Not BlankAllow And Not BtnShowCal.Focused Then
                Mytooltip.Show(Tooltip1, Me, 1000)
                e.Cancel = True

            End If
            Exit Sub
        End If
        If Not e.IsValidInput Or Not MaskCompleted Then
            Mytooltip.Show(Tooltip1, Me, 1000)
            e.Cancel = True
            Exit Sub
        End If

        ' Both sides are parsed with fInfo, so comparison is by day-month-year date value.
        If Not mymindate.Date = Nothing Then
            Dim dd As DateTime = Convert.ToDateTime(Me.Text, fInfo)
            If dd < Convert.ToDateTime(mymindate.Date, fInfo) Then
                Mytooltip.Show("Date Out of Range ...", Me, 1000)
                e.Cancel = True
                Exit Sub
            End If
        End If

        If Not mymaxdate.Date = Nothing Then

            Dim dd As DateTime = Convert.ToDateTime(Me.Text, fInfo)
            If dd > Convert.ToDateTime(mymaxdate.Date, fInfo) Then
                Mytooltip.Show("Date Out of Range ...", Me, 1000)
                e.Cancel = True
                Exit Sub
            End If
        End If


        ' After a valid entry, the calendar selection follows the typed date. Any previous tooltip
        ' is cleared before the weekday is shown.
        Try

            If Me.Text <> DtFormat Then
                cal.SetDate(Convert.ToDateTime(Me.Text, fInfo))
                Mytooltip.Show("", Me, 0)
                Mytooltip.Show(cal.SelectionEnd.DayOfWeek.ToString, Me, 1000)
            End If
        Catch ex As Exception
            Mytooltip.Show("Please enter date in DD" & DateSep & "MM" & DateSep & "YYYY format", Me, 1000)
            Me.Focus()
        End Try

    End Sub
    ''' <summary>
    ''' Closing on Deactivate dismisses the popup as soon as the user clicks anywhere outside it.
    ''' </summary>
    Private Sub frm_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles frm.Deactivate
        frm.Close()
        CalON = False
    End Sub

    ''' <summary>
    ''' Runs for each new popup form and builds its contents.
    ''' </summary>
    Private Sub frm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles frm.Load
        Dim tmpFrm As Form

        frm.Hide()
        ' A fresh MonthCalendar is created each time. Because cal is declared WithEvents, the
        ' KeyDown and DateSelected handlers attach to the new instance.
        cal = New System.Windows.Forms.MonthCalendar
        frm.FormBorderStyle = Windows.Forms.FormBorderStyle.None
        frm.Controls.Add(cal)

        tmpFrm = frm
        Form_Skin(tmpFrm)
        frm = tmpFrm
        cal.Visible = True
        cal.Top = 0
        cal.Left = 0

        ' tmptop and tmpleft are reset to zero before GetParent is called. They are then added to
        ' the box's own Top and Left.
        tmptop = 0
        tmpleft = 0
        GetParent(CType(Me, Windows.Forms.Control))

        frm.Size = cal.Size

        ' By default the popup opens 2 pixels below the box; with CalOnUp it sits directly above
        ' it. Either way it is shifted 3 pixels right.
        If Not CalOnTop Then
            frm.Top = tmptop + (Me.Bottom) + 2
            frm.Left = tmpleft + Me.Left + 3
        Else
            frm.Top = tmptop + Me.Top - frm.Height
            frm.Left = tmpleft + Me.Left + 3
        End If

        frm.Show()
        cal.Focus()
    End Sub

End Class
End Namespace
