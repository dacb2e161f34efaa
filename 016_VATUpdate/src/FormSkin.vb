''' <summary>
''' Scales a Windows Forms form and the controls inside it from an 800x600 design baseline to the
''' current screen's working area. Form_Skin resizes the form and hands each top-level control to
''' formatcntrl. formatcntrl moves and resizes the control, rescales fonts and strip or grid metrics
''' by control type, then recurses into the control's children. The ratios live in module-level
''' fields shared by all calls. formatcntrl records the raw width ratio in DGCELLWIDTHRATIO, which
''' DGridSkin later reads to widen grid columns, so DGridSkin belongs after Form_Skin. Nothing is
''' scaled unless the working area is both wider than 800 and taller than 600.
''' </summary>
Module FormSkin

    ''' <summary>
    ''' Scratch ratios shared by every call. formatcntrl recomputes them on entry, then collapses
    ''' both to the smaller value for fonts.
    ''' </summary>
    Dim WidthRatio As Double
    Dim HeightRatio As Double
    Public TxtBackColor As Color = Color.SeaShell
    Public TxtABackColor As Color = Color.Linen
    ''' <summary>
    ''' Raw screen-to-baseline ratios saved by formatcntrl for DGridSkin. Form_Skin resets them to
    ''' 1, so on a small screen grid columns keep their width.
    ''' </summary>
    Public DGCELLWIDTHRATIO As Double = 1
    Public DGCELLHEIGHTRATIO As Double = 1
    Public ActTxtBackColor As Color = Color.Yellow
    Public Sub Form_Skin(ByRef myform As System.Windows.Forms.Form)
        Try
            DGCELLWIDTHRATIO = 1
            DGCELLHEIGHTRATIO = 1

            ' Both dimensions must exceed the baseline. A 1920x1040 area gives WidthRatio 2.4 and
            ' HeightRatio about 1.733, while 1024x600 scales nothing.
            If My.Computer.Screen.WorkingArea.Width > 800 And My.Computer.Screen.WorkingArea.Height > 600 Then
                WidthRatio = My.Computer.Screen.WorkingArea.Width / 800
                HeightRatio = My.Computer.Screen.WorkingArea.Height / 600
                ' The Double products are converted back to Integer pixel sizes by rounding, so a
                ' 400-wide form becomes 960.
                myform.Width = (myform.Width * WidthRatio)
                myform.Height = (myform.Height * HeightRatio)

                Dim i As Integer

                ' Only direct children are passed here; formatcntrl reaches deeper levels through
                ' its own recursion.
                For i = 0 To myform.Controls.Count - 1
                    formatcntrl(myform.Controls.Item(i))
                Next
            End If
        Catch
            ' An exception thrown anywhere in formatcntrl lands here as well, and the controls
            ' after the failing one stay unscaled.
            MsgBox("ERR/FORMSKIN/001" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    ''' <summary>
    ''' Visits a control and all its descendants depth-first, like formatcntrl, but changes no
    ''' property along the way.
    ''' </summary>
    Public Sub FormatCntrl1(ByRef cntrl As System.Windows.Forms.Control)
        Dim i As Integer = 0

        If cntrl.GetType.ToString = "myTOOL.melraRel.MyButton.StylishButton" Or cntrl.GetType.ToString = "System.Windows.Forms.Button" Then

        ElseIf cntrl.GetType.ToString = "myTOOL.melraRel.Mydate1.MyDate" Then
        End If

        If cntrl.Controls.Count >= 1 Then
            For i = 0 To cntrl.Controls.Count - 1
                FormatCntrl1(cntrl.Controls.Item(i))
            Next
        End If
    End Sub

    Public Sub formatcntrl(ByRef cntrl As System.Windows.Forms.Control)
        Dim i As Integer = 0

        ' The ratios are recomputed on every call because the previous call overwrote both with
        ' their minimum.
        If My.Computer.Screen.WorkingArea.Width > 800 And My.Computer.Screen.WorkingArea.Height > 600 Then
            WidthRatio = My.Computer.Screen.WorkingArea.Width / 800
            HeightRatio = My.Computer.Screen.WorkingArea.Height / 600
            cntrl.Width = (cntrl.Width * WidthRatio)
            cntrl.Height = (cntrl.Height * HeightRatio)
            ' Left and Top are relative to the parent, which was already resized before its
            ' children, so each control keeps its proportional place.
            cntrl.Left = (cntrl.Left * WidthRatio)
            cntrl.Top = (cntrl.Top * HeightRatio)
            ' Margin is built from the current Padding rather than the old Margin, before Padding
            ' itself is scaled on the next line. Both use the height ratio on every side.
            cntrl.Margin = New System.Windows.Forms.Padding((cntrl.Padding.Left * HeightRatio), (cntrl.Padding.Top * HeightRatio), (cntrl.Padding.Right * HeightRatio), (cntrl.Padding.Bottom * HeightRatio))
            cntrl.Padding = New System.Windows.Forms.Padding((cntrl.Padding.Left * HeightRatio), (cntrl.Padding.Top * HeightRatio), (cntrl.Padding.Right * HeightRatio), (cntrl.Padding.Bottom * HeightRatio))


            ' The raw ratios are recorded before the collapse below, so DGridSkin gets the full
            ' width ratio.
            DGCELLWIDTHRATIO = WidthRatio
            DGCELLHEIGHTRATIO = HeightRatio
            ' Fonts and strip heights scale by the smaller ratio so text keeps its proportions.
            ' With 2.4 and 1.733, a 10pt font becomes about 17.3pt.
            WidthRatio = Math.Min(WidthRatio, HeightRatio)
            HeightRatio = WidthRatio

            ' Branches compare the exact runtime type name, so a derived control type matches no
            ' branch and gets only size and position scaling.
            If cntrl.GetType.ToString = "System.Windows.Forms.StatusStrip" Then
                ' The control is pinned to the bottom of its parent, whose height has already been
                ' scaled.
                cntrl.Top = cntrl.Parent.Height - cntrl.Height
                Dim myStstr As New StatusStrip
                Dim k As Integer = 0
                myStstr = cntrl
                For k = 0 To myStstr.Items.Count - 1
                    myStstr.Items(k).Height = (myStstr.Items(k).Height * HeightRatio)
                    ' Item width uses the raw width ratio, while item height and font use the
                    ' minimum.
                    myStstr.Items(k).Width = (myStstr.Items(k).Width * DGCELLWIDTHRATIO)
                    myStstr.Items(k).Font = New System.Drawing.Font(myStstr.Items(k).Font.FontFamily, myStstr.Items(k).Font.Size * WidthRatio, myStstr.Items(k).Font.Style, System.Drawing.GraphicsUnit.Point)
                Next
                cntrl = myStstr
            ElseIf cntrl.GetType.ToString = "System.Windows.Forms.ToolStrip" Then
                Dim myToolStr As New ToolStrip
                Dim k As Integer = 0
                myToolStr = cntrl
                For k = 0 To myToolStr.Items.Count - 1
                    ' A zero bottom padding is raised to 1 so that the scaling below gives it a
                    ' nonzero value.
                    If myToolStr.Items(k).Padding.Bottom <= 0 Then
                        myToolStr.Items(k).Padding = New System.Windows.Forms.Padding(myToolStr.Items(k).Padding.Left, myToolStr.Items(k).Padding.Top, myToolStr.Items(k).Padding.Right, 1)
                    End If
                    myToolStr.Items(k).Padding = New System.Windows.Forms.Padding((myToolStr.Items(k).Padding.Left * HeightRatio), (myToolStr.Items(k).Padding.Top * HeightRatio), (myToolStr.Items(k).Padding.Right * HeightRatio), (myToolStr.Items(k).Padding.Bottom * HeightRatio))
                    ' Margin is computed from the padding just scaled, so it is scaled twice. At
                    ' ratio 1.733, a bottom padding of 1 becomes 2 and the margin becomes 3.
                    myToolStr.Items(k).Margin = New System.Windows.Forms.Padding((myToolStr.Items(k).Padding.Left * HeightRatio), (myToolStr.Items(k).Padding.Top * HeightRatio), (myToolStr.Items(k).Padding.Right * HeightRatio), (myToolStr.Items(k).Padding.Bottom * HeightRatio))
                    myToolStr.Items(k).Font = New System.Drawing.Font(myToolStr.Items(k).Font.FontFamily, myToolStr.Items(k).Font.Size * WidthRatio, myToolStr.Items(k).Font.Style, System.Drawing.GraphicsUnit.Point)
                Next
                cntrl = myToolStr

            ElseIf cntrl.GetType.ToString = "System.Windows.Forms.MenuStrip" Then
                Dim myMenuStrp As New MenuStrip
                Dim k As Integer = 0
                myMenuStrp = cntrl
                For k = 0 To myMenuStrp.Items.Count - 1
                    myMenuStrp.Items(k).Font = New System.Drawing.Font(myMenuStrp.Items(k).Font.FontFamily, myMenuStrp.Items(k).Font.Size * WidthRatio, myMenuStrp.Items(k).Font.Style, System.Drawing.GraphicsUnit.Point)
                Next
                cntrl = myMenuStrp
            ElseIf cntrl.GetType.ToString = "System.Windows.Forms.DataGridView" Then
                Dim DGView As New DataGridView
                DGView = cntrl
                With DGView
                    .ColumnHeadersHeight = (.ColumnHeadersHeight * HeightRatio)
                    .RowHeadersWidth = (.RowHeadersWidth * WidthRatio)
                    With .RowTemplate
                        .Height = (.Height * HeightRatio)
                    End With
                End With
                ' Every cell style font is derived from the grid's own Font, which replaces any
                ' font set separately on those styles.
                DGView.AlternatingRowsDefaultCellStyle.Font = New System.Drawing.Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, System.Drawing.GraphicsUnit.Point)
                DGView.ColumnHeadersDefaultCellStyle.Font = New System.Drawing.Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, System.Drawing.GraphicsUnit.Point)
                DGView.RowHeadersDefaultCellStyle.Font = New System.Drawing.Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, System.Drawing.GraphicsUnit.Point)
                DGView.RowsDefaultCellStyle.Font = New System.Drawing.Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, System.Drawing.GraphicsUnit.Point)
                DGView.RowHeadersDefaultCellStyle.Font = New System.Drawing.Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, System.Drawing.GraphicsUnit.Point)
                cntrl = DGView
            ElseIf cntrl.GetType.ToString = "System.Windows.Forms.Label" Or cntrl.GetType.ToString = "System.Windows.Forms.LinkLabel" Or cntrl.GetType.ToString = "System.Windows.Forms.DateTimePicker" Or cntrl.GetType.ToString = "System.Windows.Forms.TextBox" Or cntrl.GetType.ToString = "System.Windows.Forms.MaskedTextBox" Or cntrl.GetType.ToString = "System.Windows.Forms.ComboBox" Or cntrl.GetType.ToString = "System.Windows.Forms.CheckBox" Or cntrl.GetType.ToString = "System.Windows.Forms.TabControl" Or cntrl.GetType.ToString = "System.Windows.Forms.RadioButton" Or cntrl.GetType.ToString = "System.Windows.Forms.MonthCalendar" Or cntrl.GetType.ToString = "System.Windows.Forms.RichTextBox" Or cntrl.GetType.ToString = "System.Windows.Forms.StatusStrip" Then
                cntrl.Font = New System.Drawing.Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, System.Drawing.GraphicsUnit.Point)
            ElseIf cntrl.GetType.ToString = "myTOOL.melraRel.MyButton.StylishButton" Or cntrl.GetType.ToString = "Microsoft.VisualBasic.Compatibility.VB6.DirListBox" Or cntrl.GetType.ToString = "Microsoft.VisualBasic.Compatibility.VB6.DriveListBox" Or cntrl.GetType.ToString = "Microsoft.VisualBasic.Compatibility.VB6.FileListBox" Or cntrl.GetType.ToString = "System.Windows.Forms.Button" Then
                cntrl.Font = New System.Drawing.Font(cntrl.Font.FontFamily, cntrl.Font.Size * HeightRatio, cntrl.Font.Style, System.Drawing.GraphicsUnit.Point)
            End If
        End If

        ' The recursion below also runs on small screens, but it then only walks the tree without
        ' changing anything.
        If cntrl.Controls.Count = 0 Then
            Exit Sub
        End If

        For i = 0 To cntrl.Controls.Count - 1
            formatcntrl(cntrl.Controls.Item(i))
        Next
    End Sub

    ''' <summary>
    ''' Each column width is multiplied by the raw width ratio, not the font minimum: at 2.4, a
    ''' 100-pixel column becomes 240. Every call compounds the scaling again.
    ''' </summary>
    Public Sub DGridSkin(ByRef DgView As System.Windows.Forms.DataGridView)
        Try
            Dim i As Integer = 0

            For i = 0 To DgView.Columns.Count - 1
                DgView.Columns.Item(i).Width = (DgView.Columns.Item(i).Width * DGCELLWIDTHRATIO)
            Next

        Catch
            ' The first failing column stops the loop, so later columns keep their original
            ' widths.
            MsgBox("ERR/FORMSKIN/002" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub
End Module
