''' <summary>
''' Rescales Windows Forms layouts and fonts in proportion to the screen's working area, measured
''' against an 800 by 600 baseline. Form_Skin enlarges a form and hands each top-level control to
''' formatcntrl, which scales its bounds, grows fonts by the smaller of the two axis ratios and then
''' recurses into child controls. Controls are recognised by their exact runtime type name, so each
''' kind gets its own font and item handling. formatcntrl leaves that smaller ratio in the grid cell
''' fields, which FormatGrid later applies to column widths and row heights, so FormatGrid belongs
''' after Form_Skin or DGridSkin. DGridSkin computes the same ratio itself and can also apply a
''' fixed header and row style.
''' </summary>
Public Module SkinTool
    ''' <summary>
    ''' Per-axis scale factors. formatcntrl overwrites both with their minimum partway through each
    ''' call, so every call recomputes them first.
    ''' </summary>
    Dim WidthRatio As Double
    Dim HeightRatio As Double
    ''' <summary>
    ''' The last uniform ratio chosen by formatcntrl or DGridSkin, read by FormatGrid. Form_Skin and
    ''' DGridSkin reset it to 1 at the start.
    ''' </summary>
    Dim DGCELLWIDTHRATIO As Double
    Dim DGCELLHEIGHTRATIO As Double

    ''' <summary>
    ''' Scaling happens only when both working-area dimensions exceed the baseline. For 1280 by 984,
    ''' WidthRatio is 1.6 and HeightRatio 1.64, so a 500 by 400 form becomes 800 by 656.
    ''' </summary>
    Public Sub Form_Skin(ByRef myform As Form, Optional ByVal isGridExpand As Boolean = True)
        DGCELLWIDTHRATIO = 1
        DGCELLHEIGHTRATIO = 1
        If My.Computer.Screen.WorkingArea.Width > 800 And My.Computer.Screen.WorkingArea.Height > 600 Then
            WidthRatio = My.Computer.Screen.WorkingArea.Width / 800
            HeightRatio = My.Computer.Screen.WorkingArea.Height / 600
            myform.Width = myform.Width * WidthRatio
            myform.Height = myform.Height * HeightRatio
            ' Only direct children are passed here; formatcntrl recurses into nested containers
            ' itself.
            For i As Integer = 0 To myform.Controls.Count - 1
                formatcntrl(myform.Controls(i), isGridExpand)
            Next
        End If
    End Sub

	''' <summary>
	''' Left and Top are relative to the parent, so scaling them by the same ratios as the parent
	''' keeps nested layouts aligned.
	''' </summary>
	Sub formatcntrl(ByRef cntrl As Control, ByVal isGridExpand As Boolean)
		Dim ij As Integer = 0
		' The ratios are recomputed because the previous call collapsed both to their minimum.
		' Without this, later controls would get the uniform ratio instead of the per-axis ones.
		If My.Computer.Screen.WorkingArea.Width > 800 And My.Computer.Screen.WorkingArea.Height > 600 Then
			WidthRatio = My.Computer.Screen.WorkingArea.Width / 800
			HeightRatio = My.Computer.Screen.WorkingArea.Height / 600

			' Integer properties receive the rounded product; for example, a 75-pixel width at 1.6
			' becomes 120.
			cntrl.Width *= WidthRatio
			cntrl.Height *= HeightRatio
			cntrl.Left *= WidthRatio
			cntrl.Top *= HeightRatio
			cntrl.Margin = New Padding(cntrl.Padding.Left * HeightRatio, cntrl.Padding.Top * HeightRatio, cntrl.Padding.Right * HeightRatio, cntrl.Padding.Bottom * HeightRatio)
			cntrl.Padding = New Padding(cntrl.Padding.Left * HeightRatio, cntrl.Padding.Top * HeightRatio, cntrl.Padding.Right * HeightRatio, cntrl.Padding.Bottom * HeightRatio)
			' From here on both ratios equal the smaller factor, so fonts keep their proportions.
			' In the 1280 by 984 case this is 1.6, turning 8.25 points into 13.2.
			WidthRatio = Math.Min(WidthRatio, HeightRatio)
			HeightRatio = WidthRatio
			DGCELLWIDTHRATIO = WidthRatio
			DGCELLHEIGHTRATIO = HeightRatio
			' Type names are compared as exact strings, so a subclass of a listed control matches
			' no branch and is only resized and recursed into.
			If cntrl.GetType.ToString = "System.Windows.Forms.StatusStrip" Then
				' Re-anchors the strip to its parent's bottom edge; the parent was already scaled
				' before its children were visited.
				cntrl.Top = cntrl.Parent.Height - cntrl.Height
				Dim myControl As StatusStrip = New StatusStrip
				myControl = cntrl
				Dim x As Integer = 0
				For x = 0 To myControl.Items.Count - 1
					myControl.Items(x).Height *= HeightRatio
					myControl.Items(x).Width *= DGCELLWIDTHRATIO
					myControl.Items(x).Font = New Font(myControl.Items(x).Font.FontFamily, myControl.Items(x).Font.Size * WidthRatio, myControl.Items(x).Font.Style, GraphicsUnit.Point)
				Next
				cntrl = myControl
			ElseIf cntrl.GetType.ToString = "System.Windows.Forms.ToolStrip" Then
				Dim myControl As ToolStrip = New ToolStrip
				Dim x As Integer = 0
				myControl = cntrl
				For x = 0 To myControl.Items.Count - 1
					myControl.Items(x).Size = New Size((myControl.Items(x).Width * WidthRatio), (myControl.Items(x).Height * HeightRatio))
					' A zero bottom padding would stay zero after multiplication, so it is raised
					' to 1 first; at 1.6 it then rounds to 2.
					If myControl.Items(x).Padding.Bottom <= 0 Then
						myControl.Items(x).Padding = New Padding(myControl.Items(x).Padding.Left, myControl.Items(x).Padding.Top, myControl.Items(x).Padding.Right, 1)
					End If
					myControl.Items(x).Padding = New Padding(myControl.Items(x).Padding.Left * HeightRatio, myControl.Items(x).Padding.Top * HeightRatio, myControl.Items(x).Padding.Right * HeightRatio, myControl.Items(x).Padding.Bottom * HeightRatio)
					myControl.Items(x).Margin = New Padding(myControl.Items(x).Padding.Left * HeightRatio, myControl.Items(x).Padding.Top * HeightRatio, myControl.Items(x).Padding.Right * HeightRatio, myControl.Items(x).Padding.Bottom * HeightRatio)
					myControl.Items(x).Font = New Font(myControl.Items(x).Font.FontFamily, myControl.Items(x).Font.Size * WidthRatio, myControl.Items(x).Font.Style, GraphicsUnit.Point)
				Next
				cntrl = myControl
			ElseIf cntrl.GetType.ToString = "System.Windows.Forms.MenuStrip" Then
				Dim myControl As MenuStrip = New MenuStrip
				Dim x As Integer = 0
				myControl = cntrl
				For x = 0 To myControl.Items.Count - 1
					' Unlike the tool strip branch, item width uses the raw horizontal ratio
					' rather than the collapsed minimum.
					myControl.Items(x).Size = New Size((myControl.Items(x).Width * (My.Computer.Screen.WorkingArea.Width / 800)), (myControl.Items(x).Height * HeightRatio))
					If myControl.Items(x).Padding.Bottom <= 0 Then
						myControl.Items(x).Padding = New Padding(myControl.Items(x).Padding.Left, myControl.Items(x).Padding.Top, myControl.Items(x).Padding.Right, 1)
					End If
					myControl.Items(x).Padding = New Padding(myControl.Items(x).Padding.Left * HeightRatio, myControl.Items(x).Padding.Top * HeightRatio, myControl.Items(x).Padding.Right * HeightRatio, myControl.Items(x).Padding.Bottom * HeightRatio)
					myControl.Items(x).Margin = New Padding(myControl.Items(x).Padding.Left * HeightRatio, myControl.Items(x).Padding.Top * HeightRatio, myControl.Items(x).Padding.Right * HeightRatio, myControl.Items(x).Padding.Bottom * HeightRatio)
					myControl.Items(x).Font = New Font(myControl.Items(x).Font.FontFamily, myControl.Items(x).Font.Size * WidthRatio, myControl.Items(x).Font.Style, GraphicsUnit.Point)
				Next
				cntrl = myControl
			ElseIf cntrl.GetType.ToString = "System.Windows.Forms.DataGridView" Then
				Dim myControl As DataGridView = New DataGridView
				myControl = cntrl
				' Only header and template sizes scale here; column widths are left to FormatGrid
				' or DGridSkin.
				myControl.ColumnHeadersHeight *= HeightRatio
				myControl.RowHeadersWidth *= WidthRatio
				myControl.RowTemplate.Height *= HeightRatio
				' Every style font is rebuilt from the grid's own font, replacing any font set on
				' an individual style.
				If isGridExpand Then
		                With myControl
					.AlternatingRowsDefaultCellStyle.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
					.ColumnHeadersDefaultCellStyle.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
					.RowHeadersDefaultCellStyle.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
					.RowsDefaultCellStyle.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
					.RowHeadersDefaultCellStyle.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
					.RowTemplate.DefaultCellStyle.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
                		End With
				End If
				cntrl = myControl
			ElseIf cntrl.GetType.ToString = "System.Windows.Forms.Label" Or cntrl.GetType.ToString = "System.Windows.Forms.LinkLabel" Or cntrl.GetType.ToString = "System.Windows.Forms.DateTimePicker" Or cntrl.GetType.ToString = "System.Windows.Forms.TextBox" Or cntrl.GetType.ToString = "System.Windows.Forms.MaskedTextBox" Or cntrl.GetType.ToString = "System.Windows.Forms.ComboBox" Or cntrl.GetType.ToString = "System.Windows.Forms.CheckBox" Or cntrl.GetType.ToString = "System.Windows.Forms.TabControl" Or cntrl.GetType.ToString = "System.Windows.Forms.RadioButton" Or cntrl.GetType.ToString = "System.Windows.Forms.MonthCalendar" Or cntrl.GetType.ToString = "System.Windows.Forms.RichTextBox" Or cntrl.GetType.ToString = "System.Windows.Forms.ToolStripButton" Or cntrl.GetType.ToString = "System.Windows.Forms.StatusStrip" Then
				cntrl.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
			ElseIf cntrl.GetType.ToString = "myGTOOL.Tools.MyButton" Or cntrl.GetType.ToString = "Microsoft.VisualBasic.Compatibility.VB6.DirListBox" Or cntrl.GetType.ToString = "Microsoft.VisualBasic.Compatibility.VB6.DriveListBox" Or cntrl.GetType.ToString = "Microsoft.VisualBasic.Compatibility.VB6.FileListBox" Or cntrl.GetType.ToString = "System.Windows.Forms.Button" Then
				cntrl.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * HeightRatio, cntrl.Font.Style, GraphicsUnit.Point)
			ElseIf cntrl.GetType.ToString = "myGTOOL.Tools.MyTextbox" Or cntrl.GetType.ToString = "myGTOOL.Tools.MyHelpTextBox" Then
				Dim myControl As Tools.MyTextbox = New Tools.MyTextbox
				myControl = cntrl
				myControl.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
				myControl.ActiveFont = New Font(myControl.ActiveFont.FontFamily, myControl.ActiveFont.Size * WidthRatio, myControl.ActiveFont.Style, GraphicsUnit.Point)
				myControl.InActiveFont = New Font(myControl.InActiveFont.FontFamily, myControl.InActiveFont.Size * WidthRatio, myControl.InActiveFont.Style, GraphicsUnit.Point)
				myControl.ConvTextToDecimal()
				cntrl = myControl
			ElseIf cntrl.GetType.ToString = "myGTOOL.Tools.MyDate" Then
				Dim myControl As Tools.MyDate = New Tools.MyDate
				myControl = cntrl
				myControl.Font = New Font(cntrl.Font.FontFamily, cntrl.Font.Size * WidthRatio, cntrl.Font.Style, GraphicsUnit.Point)
				myControl.cal.Font = New Font(myControl.cal.Font.FontFamily, myControl.cal.Font.Size * WidthRatio, myControl.cal.Font.Style, GraphicsUnit.Point)
				myControl.ActiveFont = New Font(myControl.ActiveFont.FontFamily, myControl.ActiveFont.Size * WidthRatio, myControl.ActiveFont.Style, GraphicsUnit.Point)
				myControl.InActiveFont = New Font(myControl.InActiveFont.FontFamily, myControl.InActiveFont.Size * WidthRatio, myControl.InActiveFont.Style, GraphicsUnit.Point)
				cntrl = myControl
			End If
		End If
		' The recursion runs even when the screen check failed; in that case it walks the tree
		' without changing anything.
		If cntrl.Controls.Count = 0 Then Exit Sub
		For ij = 0 To cntrl.Controls.Count - 1
			formatcntrl(cntrl.Controls(ij), isGridExpand)
		Next
	End Sub

    ''' <summary>
    ''' Uses whatever ratio the last formatcntrl or DGridSkin call left. A second call compounds the
    ''' scaling. The result is always False.
    ''' </summary>
    Public Function FormatGrid(ByRef DgView As DataGridView) As Boolean
        Dim i As Integer = 0
        For i = 0 To (DgView.Columns.Count - 1)
            DgView.Columns(i).Width *= DGCELLWIDTHRATIO
        Next
        DgView.RowTemplate.Height *= DGCELLHEIGHTRATIO
        Return False
    End Function

    ''' <summary>
    ''' Unlike Form_Skin, this computes the ratios for every screen size, so a working area below
    ''' 800 by 600 gives factors under 1 and shrinks the grid.
    ''' </summary>
    Public Sub DGridSkin(ByRef dg As DataGridView, Optional ByVal DefGrdStyle As Boolean = True, Optional ByVal ChngBColor As Boolean = False)
        DGCELLWIDTHRATIO = 1
        DGCELLHEIGHTRATIO = 1
        WidthRatio = My.Computer.Screen.WorkingArea.Width / 800
        HeightRatio = My.Computer.Screen.WorkingArea.Height / 600
        If My.Computer.Screen.WorkingArea.Width > 800 And My.Computer.Screen.WorkingArea.Height > 600 Then
            WidthRatio = My.Computer.Screen.WorkingArea.Width / 800
            HeightRatio = My.Computer.Screen.WorkingArea.Height / 600
        End If
        ' For 1024 by 738, the factors 1.28 and 1.23 collapse to 1.23. A 100-pixel column then
        ' becomes 123, and the header font becomes 9.84 points.
        WidthRatio = Math.Min(WidthRatio, HeightRatio)
        HeightRatio = WidthRatio
        DGCELLWIDTHRATIO = WidthRatio
        DGCELLHEIGHTRATIO = HeightRatio
        For i As Integer = 0 To dg.ColumnCount - 1
            dg.Columns(i).Width *= DGCELLWIDTHRATIO
        Next
        If DefGrdStyle Then
            dg.RowHeadersVisible = False
            ' Header visual styles must be off for the header colours below to take effect.
            dg.EnableHeadersVisualStyles = False
            dg.ColumnHeadersDefaultCellStyle.Font = New Font("Arial", 8 * DGCELLWIDTHRATIO, FontStyle.Bold, GraphicsUnit.Point)
            dg.ColumnHeadersDefaultCellStyle.BackColor = Color.Lavender
            dg.ColumnHeadersDefaultCellStyle.ForeColor = Color.DarkBlue
            dg.AlternatingRowsDefaultCellStyle.BackColor = Color.FromArgb(254, 253, 255)
            dg.DefaultCellStyle.BackColor = Color.FromArgb(255, 251, 255)
        End If
        ' Applies only the header colours, independent of DefGrdStyle.
        If ChngBColor Then
            dg.ColumnHeadersDefaultCellStyle.BackColor = Color.Lavender
            dg.ColumnHeadersDefaultCellStyle.ForeColor = Color.DarkBlue
        End If
    End Sub

End Module
