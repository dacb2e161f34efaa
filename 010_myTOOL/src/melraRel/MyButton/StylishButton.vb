' Clips a Windows Forms button to one of several shapes chosen through Style, and moves focus with
' the keyboard. Each paint rebuilds a GraphicsPath from the current client rectangle and assigns
' it as the Region, so the shape follows resizing. The Circle case first squares the button.
Namespace melraRel.MyButton
Public Class StylishButton
    Inherits Windows.Forms.Button
    Public button1 As Button = New Button

    'Default style
    Private pStyle As myStyle = myStyle.polygon
    Public Enum myStyle
        Ellipse = 1
        Triangle = 2
        polygon = 3
        Circle = 4
        ''' <summary>
        ''' Default clips to the full client rectangle, so it and its aliases act as an ordinary
        ''' rectangular button.
        ''' </summary>
        [Default] = 5
        ' The names the forms of 009 and 011 set for a plain button.
        Amazon = [Default]
        Help = [Default]
    End Enum

    Public Property Style() As myStyle
        Get
            Return pStyle
        End Get
        Set(ByVal Value As myStyle)
            ' The setter only stores the value, and the new shape appears at the next paint.
            pStyle = Value
        End Set
    End Property

    Private Sub StylishButton_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Enter or Down sends Tab to move focus to the next control in tab order. Up sends
        ' Shift+Tab to go back.
        If e.KeyCode = Keys.Enter Or e.KeyCode = Keys.Down Then
            My.Computer.Keyboard.SendKeys("{TAB}")
        ElseIf e.KeyCode = Keys.Up Then
            My.Computer.Keyboard.SendKeys("+{TAB}")
        End If
    End Sub

    ''' <summary>
    ''' The Region is recomputed from ClientRectangle on every redraw.
    ''' </summary>
    Private Sub Button1_Paint(ByVal sender As Object, ByVal e As PaintEventArgs) Handles Me.Paint
        'Create the button's GraphicsPath object and fill it
        Dim _graphicsPath As New System.Drawing.Drawing2D.GraphicsPath
        If Me.Style = myStyle.Triangle Then
            'Triangle button
            Dim ptsTriangle(4) As Point
            With Me.ClientRectangle
                ' A 100x60 client area gives an apex at (50,0) and base corners at (0,60) and
                ' (100,60).
                ptsTriangle(0).X = .Left + (.Width / 2)
                ptsTriangle(0).Y = .Top
                ptsTriangle(1).X = .Left
                ptsTriangle(1).Y = .Top + .Height
                ptsTriangle(2).X = .Left + .Width
                ptsTriangle(2).Y = .Top + .Height
                ptsTriangle(3).X = .Left + (.Width / 2)
                ptsTriangle(3).Y = .Top
                ' Text goes to the wide base of the triangle so it is not clipped off.
                Me.TextAlign = ContentAlignment.BottomCenter

            End With
            'add the lines to the graphics path
            _graphicsPath.AddLines(ptsTriangle)
            'set the button's region
            Me.Region = New Region(_graphicsPath)
        ElseIf Me.Style = myStyle.Ellipse Then
            With Me.ClientRectangle
                _graphicsPath.AddEllipse(Me.ClientRectangle)
                'set the button's region
                Me.Region = New Region(_graphicsPath)
            End With
        ElseIf Me.Style = myStyle.polygon Then
            'A Polygon Button's Code is here
            Dim pts(8) As Point
            With Me.ClientRectangle
                ' Corners are cut at a quarter of each side, giving an octagon. The / operator
                ' yields a Double that is rounded back to Integer, so a width of 50 gives 12.5,
                ' stored as 12.
                pts(0).X = .Left + (.Width / 4)
                pts(0).Y = .Top
                pts(1).X = .Left + (.Width * 3 / 4)
                pts(1).Y = .Top
                pts(2).X = .Left + .Width
                pts(2).Y = .Top + (.Height / 4)
                pts(3).X = .Left + .Width
                pts(3).Y = .Top + (.Height * 3 / 4)
                pts(4).X = .Left + (.Width * 3 / 4)
                pts(4).Y = .Height + .Top
                pts(5).X = .Left + (.Width / 4)
                pts(5).Y = .Height + .Top
                pts(6).X = .Left
                pts(6).Y = .Top + (.Height * 3 / 4)
                pts(7).X = .Left
                pts(7).Y = .Top + (.Height / 4)
                _graphicsPath.AddLine(pts(0), pts(1))
                _graphicsPath.AddLine(pts(1), pts(2))
                _graphicsPath.AddLine(pts(2), pts(3))
                _graphicsPath.AddLine(pts(3), pts(4))
                _graphicsPath.AddLine(pts(4), pts(5))
                _graphicsPath.AddLine(pts(5), pts(6))
                _graphicsPath.AddLine(pts(6), pts(7))
                _graphicsPath.AddLine(pts(7), pts(0))
                Me.Region = New Region(_graphicsPath)
            End With
        ElseIf Me.Style = myStyle.Circle Then
            'Set the Height and width equal before dispalying Me.ClientRectangle
            If Me.Height > Me.Width Then
                Me.Width = Me.Height
            ElseIf Me.Height < Me.Width Then
                Me.Height = Me.Width
            End If
            With Me.ClientRectangle
                _graphicsPath.AddEllipse(Me.ClientRectangle)
                'set the button's region
                Me.Region = New Region(_graphicsPath)
            End With
        ElseIf Me.Style = myStyle.Default Then
            'Default Button....
            With Me.ClientRectangle
                ' This undoes the bottom alignment left by an earlier Triangle style.
                Me.TextAlign = ContentAlignment.MiddleCenter
                _graphicsPath.AddRectangle(Me.ClientRectangle)
                'set the button's region
                Me.Region = New Region(_graphicsPath)
            End With
        End If
    End Sub
End Class
End Namespace
