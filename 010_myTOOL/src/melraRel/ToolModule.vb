' Lays out forms from shared helpers. GetParent adds each ancestor's Top and Left into tmptop and
' tmpleft. Form_Skin and formatcntrl rescale a form's control tree from an 800x600 design to the
' screen working area.
Namespace melraRel
Module ToolModule
    ''' <summary>
    ''' Callers must zero these before GetParent, which only adds to them.
    ''' </summary>
    Public tmptop As Integer = 0
    Public tmpleft As Integer = 0
    Dim WidthRatio As Double
    Dim HeightRatio As Double


    Public Sub GetParent(ByRef cntrl As Control)
        ' Recursion stops at the form, after the form's own Top and Left have been added.
        If cntrl.FindForm().Name = cntrl.Name Then
            Exit Sub
        End If
        If cntrl.Parent.Controls.Count > 0 Then
            tmptop += cntrl.Parent.Top
            tmpleft += cntrl.Parent.Left
            GetParent(cntrl.Parent)
        End If


    End Sub

    Public Sub Form_Skin(ByRef myform As Form)
        ' Scaling applies only above 800x600 in both directions; for example, 1600x1200 gives
        ' ratios of 2.0 and 2.0.
        If My.Computer.Screen.WorkingArea.Width > 800 And My.Computer.Screen.WorkingArea.Height > 600 Then
            WidthRatio = (My.Computer.Screen.WorkingArea.Width / 800)
            HeightRatio = (My.Computer.Screen.WorkingArea.Height / 600)
            myform.Height = myform.Height * HeightRatio
            For count As Integer = 0 To myform.Controls.Count - 1
                formatcntrl(myform.Controls(count))
            Next

        End If
    End Sub

    Sub formatcntrl(ByRef cntrl As Control)
        Dim count As Integer = 0
        If My.Computer.Screen.WorkingArea.Width > 800 And My.Computer.Screen.WorkingArea.Height > 600 Then
            WidthRatio = (My.Computer.Screen.WorkingArea.Width / 800)
            HeightRatio = (My.Computer.Screen.WorkingArea.Height / 600)
            cntrl.Height = cntrl.Height * HeightRatio
            cntrl.Left = cntrl.Left * WidthRatio
            cntrl.Top = cntrl.Top * HeightRatio
            ' Types match by exact full name, so subclasses get no font change. An 8.25-point font
            ' becomes 13.2 points at a ratio of 1.6.
            If cntrl.GetType().ToString() = "System.Windows.Forms.TextBox" Or cntrl.GetType().ToString() = "System.Windows.Forms.MaskedTextBox" Or cntrl.GetType().ToString() = "System.Windows.Forms.ComboBox" Or cntrl.GetType().ToString() = "System.Windows.Forms.ListBox" Or cntrl.GetType().ToString() = "System.Windows.Forms.MonthCalendar" Then
                cntrl.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
            ElseIf cntrl.GetType().ToString() = "System.Windows.Forms.Button" Or cntrl.GetType().ToString() = "myTOOL.melraRel.MyButton.StylishButton" Then
                cntrl.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * HeightRatio, cntrl.Font.Style, GraphicsUnit.Point)
            End If
        End If

        ' Children are positioned relative to their parent, so recursion scales them too.
        If cntrl.Controls.Count = 0 Then Exit Sub
        For count = 0 To cntrl.Controls.Count - 1
            formatcntrl(cntrl.Controls(count))
        Next
    End Sub

End Module
End Namespace
