''' <summary>
''' Scales Windows Forms layouts drawn for an 800×600 screen up to the current working area.
''' Form_Skin grows the form, then hands each top-level control to formatcntrl. formatcntrl scales
''' the control's size, position and padding and its font, with extra handling by exact type name,
''' then recurses into its children. The module-level ratios and the shared
''' DGCELLWIDTHRATIO/DGCELLHEIGHTRATIO carry values between calls, so DGridSkin widens grid columns
''' only after a Form_Skin pass has set them. FormatCntrl1 walks a control tree separately and
''' applies the textbox colour settings.
''' </summary>
Module FormSkin
    Dim WidthRatio As Double
    Dim HeightRatio As Double
    ' The forms already skinned. Under Mono a form that sets its MdiParent in Load (SetBillMdi) gets a
    ' second Load, which must not grow it again.
    Dim Skinned As New Runtime.CompilerServices.ConditionalWeakTable(Of Form, Object)
    Public Sub Form_Skin(ByRef myform As Form)
        Dim i As Integer
        Dim done As Object = Nothing
        If Skinned.TryGetValue(myform, done) Then Exit Sub
        ' The form is marked before the Try, so a form whose skinning threw is still skipped on
        ' any later call.
        Skinned.Add(myform, myform)
        Try
            ' Reset to 1 so that DGridSkin leaves columns unchanged when the screen is too small
            ' to scale. These globals hold whatever the last skinned form set.
            DGCELLWIDTHRATIO = 1
            DGCELLHEIGHTRATIO = 1

            ' Both sides must be strictly larger. A working area of exactly 800 wide, or anything
            ' smaller, gets no scaling at all. For example, 1600×900 gives WidthRatio 2 and
            ' HeightRatio 1.5, so a 400×300 form becomes 800×450.
            If My.Computer.Screen.WorkingArea.Width > 800 And My.Computer.Screen.WorkingArea.Height > 600 Then
                WidthRatio = My.Computer.Screen.WorkingArea.Width / 800
                HeightRatio = My.Computer.Screen.WorkingArea.Height / 600

                myform.Width = myform.Width * WidthRatio
                myform.Height = myform.Height * HeightRatio

                For i = 0 To myform.Controls.Count - 1
                    formatcntrl(myform.Controls.Item(i))
                Next
        End If
        Catch
            MsgBox("ERR/FORMSKIN/001" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub
    Public Sub FormatCntrl1(ByRef cntrl As Control)
        Dim i As Integer = 0


        ' Type tests compare the exact full type name, so a subclass of a listed type matches no
        ' branch. Buttons and MyDate are deliberately left unchanged here.
        If (cntrl.GetType.ToString = "myTOOL.melraRel.MyButton.StylishButton") Or (cntrl.GetType.ToString = "System.Windows.Forms.Button") Then
        ElseIf cntrl.GetType.ToString = "myTOOL.melraRel.myTextbox1.VellenoTextbox" Then
            Dim tx1 As New myTOOL.melraRel.myTextbox1.VellenoTextbox
            tx1 = cntrl
            tx1.BackColor = TxtBackColor
            tx1.InActiveBackColor = TxtABackColor
            tx1.ActiveBackColor = TxtBackColor
            cntrl = tx1
        ElseIf cntrl.GetType.ToString = "myTOOL.melraRel.Mydate1.MyDate" Then

        End If
        ' Recurses through the whole tree so that textboxes nested in panels or tabs also get the
        ' colours.
        If cntrl.Controls.Count >= 1 Then
            For i = 0 To cntrl.Controls.Count - 1
                FormatCntrl1(cntrl.Controls.Item(i))
            Next
        End If
    End Sub
    Public Sub formatcntrl(ByRef cntrl As Control)
        Dim i As Integer = 0

        ' Ratios are recomputed on every call because the end of the previous call collapsed both
        ' fields to their minimum.
        If My.Computer.Screen.WorkingArea.Width > 800 And My.Computer.Screen.WorkingArea.Height > 600 Then

            WidthRatio = My.Computer.Screen.WorkingArea.Width / 800
            HeightRatio = My.Computer.Screen.WorkingArea.Height / 600

            ' Assigning a Double to an Integer property rounds to the nearest whole number. With
            ' ratios 2 and 1.5, Left 100 becomes 200 and Top 40 becomes 60.
            cntrl.Width = cntrl.Width * WidthRatio
            cntrl.Height = cntrl.Height * HeightRatio
            cntrl.Left = cntrl.Left * WidthRatio
            cntrl.Top = cntrl.Top * HeightRatio

            cntrl.Margin = New Padding(cntrl.Padding.Left * HeightRatio, cntrl.Padding.Top * HeightRatio, cntrl.Padding.Right * HeightRatio, cntrl.Padding.Bottom * HeightRatio)
            cntrl.Padding = New Padding(cntrl.Padding.Left * HeightRatio, cntrl.Padding.Top * HeightRatio, cntrl.Padding.Right * HeightRatio, cntrl.Padding.Bottom * HeightRatio)

            ' The grid ratios keep the separate per-axis values (2 and 1.5 in the example) for
            ' DGridSkin. Fonts below then use the smaller ratio (1.5), so text keeps its
            ' proportions and fits the less-stretched axis. An 8pt font becomes 12pt.
            DGCELLWIDTHRATIO = WidthRatio
            DGCELLHEIGHTRATIO = HeightRatio
            WidthRatio = Math.Min(WidthRatio, HeightRatio)
            HeightRatio = WidthRatio

            If cntrl.GetType.ToString = "System.Windows.Forms.StatusStrip" Then
                ' After its height has grown, the status strip is pinned back to the bottom edge
                ' of its parent.
                cntrl.Top = cntrl.Parent.Height - cntrl.Height

                Dim cntrl1 As New StatusStrip
                Dim i1 As Integer = 0

                cntrl1 = cntrl
                For i1 = 0 To cntrl1.Items.Count - 1
                    cntrl1.Items.Item(i1).Height = cntrl1.Items.Item(i1).Height * HeightRatio
                    ' Item widths use the raw horizontal ratio, while heights and fonts use the
                    ' smaller ratio.
                    cntrl1.Items.Item(i1).Width = cntrl1.Items.Item(i1).Width * DGCELLWIDTHRATIO
                    cntrl1.Items.Item(i1).Font = New Font(cntrl1.Items.Item(i1).Font.FontFamily, cntrl1.Items.Item(i1).Font.Size * WidthRatio, cntrl1.Items.Item(i1).Font.Style, GraphicsUnit.Point)
                Next
                cntrl = cntrl1
            ElseIf cntrl.GetType.ToString = "System.Windows.Forms.ToolStrip" Then
                Dim cntrl1 As New ToolStrip
                Dim i1 As Integer = 0
                cntrl1 = cntrl
                For i1 = 0 To cntrl1.Items.Count - 1
                    ' A zero bottom padding would stay zero after multiplying, so it is first
                    ' raised to 1. With ratio 1.5 it then rounds to 2.
                    If cntrl1.Items.Item(i1).Padding.Bottom <= 0 Then
                        cntrl1.Items.Item(i1).Padding = New Padding(cntrl1.Items.Item(i1).Padding.Left, cntrl1.Items.Item(i1).Padding.Top, cntrl1.Items.Item(i1).Padding.Right, 1)
                    End If
                    cntrl1.Items.Item(i1).Padding = New Padding(cntrl1.Items.Item(i1).Padding.Left * HeightRatio, cntrl1.Items.Item(i1).Padding.Top * HeightRatio, cntrl1.Items.Item(i1).Padding.Right * HeightRatio, cntrl1.Items.Item(i1).Padding.Bottom * HeightRatio)
                    cntrl1.Items.Item(i1).Margin = New Padding(cntrl1.Items.Item(i1).Padding.Left * HeightRatio, cntrl1.Items.Item(i1).Padding.Top * HeightRatio, cntrl1.Items.Item(i1).Padding.Right * HeightRatio, cntrl1.Items.Item(i1).Padding.Bottom * HeightRatio)
                    cntrl1.Items.Item(i1).Font = New Font(cntrl1.Items.Item(i1).Font.FontFamily, cntrl1.Items.Item(i1).Font.Size * WidthRatio, cntrl1.Items.Item(i1).Font.Style, GraphicsUnit.Point)
                Next
                cntrl = cntrl1
            ElseIf cntrl.GetType.ToString = "System.Windows.Forms.MenuStrip" Then
                Dim cntrl1 As New MenuStrip
                Dim i1 As Integer = 0
                cntrl1 = cntrl
                For i1 = 0 To cntrl1.Items.Count - 1
                    cntrl1.Items.Item(i1).Font = New Font(cntrl1.Items.Item(i1).Font.FontFamily, cntrl1.Items.Item(i1).Font.Size * WidthRatio, cntrl1.Items.Item(i1).Font.Style, GraphicsUnit.Point)
                Next
                cntrl = cntrl1
            ElseIf cntrl.GetType.ToString = "System.Windows.Forms.DataGridView" Then
                Dim Dg1 As New DataGridView
                Dg1 = cntrl
                With Dg1
                    ' Only header sizes and the row template are scaled. Column widths are handled
                    ' separately by DGridSkin.
                    .ColumnHeadersHeight = .ColumnHeadersHeight * HeightRatio
                    .RowHeadersWidth = .RowHeadersWidth * WidthRatio
                    .RowTemplate.Height = .RowTemplate.Height * HeightRatio
                End With
                ' Every cell-style font is built from the grid's own font at the smaller ratio.
                Dg1.AlternatingRowsDefaultCellStyle.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
                Dg1.ColumnHeadersDefaultCellStyle.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
                Dg1.RowHeadersDefaultCellStyle.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
                Dg1.RowsDefaultCellStyle.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
                Dg1.RowHeadersDefaultCellStyle.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
                cntrl = Dg1

            ElseIf cntrl.GetType.ToString = "System.Windows.Forms.Label" Or cntrl.GetType.ToString = "System.Windows.Forms.LinkLabel" _
            Or cntrl.GetType.ToString = "System.Windows.Forms.DateTimePicker" Or cntrl.GetType.ToString = "System.Windows.Forms.TextBox" _
             Or cntrl.GetType.ToString = "System.Windows.Forms.MaskedTextBox" Or cntrl.GetType.ToString = "System.Windows.Forms.ComboBox" _
              Or cntrl.GetType.ToString = "System.Windows.Forms.CheckBox" Or cntrl.GetType.ToString = "System.Windows.Forms.TabControl" _
               Or cntrl.GetType.ToString = "System.Windows.Forms.RadioButton" Or cntrl.GetType.ToString = "System.Windows.Forms.MonthCalendar" _
                Or cntrl.GetType.ToString = "System.Windows.Forms.RichTextBox" Or cntrl.GetType.ToString = "System.Windows.Forms.StatusStrip" Then

                ' The StatusStrip name in this list is never reached here, because the first
                ' branch already takes that type.
                cntrl.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
            ElseIf (cntrl.GetType.ToString = "myTOOL.melraRel.MyButton.StylishButton") Or (cntrl.GetType.ToString = "System.Windows.Forms.Button") Then
                ' HeightRatio equals WidthRatio at this point, so buttons scale their fonts the
                ' same way as the other controls.
                cntrl.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * HeightRatio, cntrl.Font.Style, GraphicsUnit.Point)

            ElseIf cntrl.GetType.ToString = "myTOOL.melraRel.myTextbox1.VellenoTextbox" Then
                Dim tx1 As New myTOOL.melraRel.myTextbox1.VellenoTextbox
                tx1 = cntrl
                tx1.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
                ' The focus-dependent fonts are scaled as well, so the text size stays the same
                ' when the box gains or loses focus.
                tx1.ActiveFont = New Font(tx1.ActiveFont.FontFamily, tx1.ActiveFont.Size * WidthRatio, tx1.ActiveFont.Style, GraphicsUnit.Point)
                tx1.InActiveFont = New Font(tx1.InActiveFont.FontFamily, tx1.InActiveFont.Size * WidthRatio, tx1.InActiveFont.Style, GraphicsUnit.Point)

                cntrl = tx1
            ElseIf cntrl.GetType.ToString = "myTOOL.melraRel.Mydate1.MyDate" Then
                Dim tx1 As New myTOOL.melraRel.Mydate1.MyDate
                tx1 = cntrl
                tx1.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
                ' The drop-down calendar inside the date control gets the same font scaling.
                tx1.cal.Font = New Font(tx1.cal.Font.FontFamily, tx1.cal.Font.Size * WidthRatio, tx1.cal.Font.Style, GraphicsUnit.Point)

                tx1.ActiveFont = New Font(tx1.ActiveFont.FontFamily, tx1.ActiveFont.Size * WidthRatio, tx1.ActiveFont.Style, GraphicsUnit.Point)
                tx1.InActiveFont = New Font(tx1.InActiveFont.FontFamily, tx1.InActiveFont.Size * WidthRatio, tx1.InActiveFont.Style, GraphicsUnit.Point)

                cntrl = tx1
            End If
        End If
        ' Children are scaled after their parent and independently of it. Their positions are
        ' relative to the parent, so each one is multiplied once. This recursion also runs on
        ' small screens, but there it changes nothing.
        If cntrl.Controls.Count = 0 Then Exit Sub
        For i = 0 To cntrl.Controls.Count - 1
            formatcntrl(cntrl.Controls.Item(i))
        Next
    End Sub

    ''' <summary>
    ''' Must run after Form_Skin on the grid's form, because it reads the width ratio left by the
    ''' last scaled control. Calling it twice widens the columns twice: with ratio 2, an 80 wide
    ''' column becomes 160, then 320.
    ''' </summary>
    Public Sub DGridSkin(ByRef DgView As DataGridView)
        Try
            Dim i As Integer = 0
            For i = 0 To DgView.Columns.Count - 1
                ' The Double product is rounded back to an Integer width.
                DgView.Columns.Item(i).Width = DgView.Columns.Item(i).Width * DGCELLWIDTHRATIO
            Next
        Catch
            ' Any failure stops the loop, so columns after the failing one stay unscaled.
            MsgBox("ERR/FORMSKIN/002" & vbNewLine & Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

End Module
