' Renders a text file containing embedded printer control codes onto pages with GDI+, either in a
' full-screen print preview or straight to a named printer. startwinfile opens the file into the
' shared streamToPrint reader, attaches pd_PrintPage to the PrintPage event of pd, and then lets
' the preview dialog or pd.Print raise the page events. Each pd_PrintPage call reads lines from
' where the previous page stopped. It turns escape sequences into font size, bold, underline and
' stretched drawing, and reports whether more pages remain. The reader must be open before
' printing starts, and it is closed once the preview or print call returns.
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing.Printing
Imports System.Drawing
Imports myTOOL.Tool

Public Class Class1
    ''' <summary>
    ''' When set to 1, each line's font size is computed from the line's length, and the spacing
    ''' before the next line follows that size. Any other value uses a fixed 15.73 line pitch and
    ''' the sizes chosen by control codes.
    ''' </summary>
    Public FlgGrd As Integer
    ''' <summary>
    ''' Shared by startwinfile and pd_PrintPage. Its read position carries across PrintPage calls,
    ''' so each page starts at the first line not yet drawn.
    ''' </summary>
    Private streamToPrint As StreamReader
    ''' <summary>
    ''' Current drawing font. pd_PrintPage replaces it whenever a code changes size or style, and
    ''' whatever font is set last carries into the next page.
    ''' </summary>
    Private printFont As Font
    ''' <summary>
    ''' Document whose PrintPage event is handled by pd_PrintPage.
    ''' </summary>
    Public pd As New System.Drawing.Printing.PrintDocument
    Public cn1 As New OleDbConnection
    Public cmd1 As New OleDbCommand
    Public da1 As New OleDbDataAdapter
    Public ds1 As New DataSet
    Public bi1 As New BindingSource
    Public macrodef(,) As String
    Private cn As New OleDbConnection
    Private cmd As New OleDbCommand
    Private da As New OleDbDataAdapter
    Private ds As New DataSet
    Private bi As New BindingSource
    Private d As Integer
    Private cmdtb As New OleDbCommand
    Private datb As New OleDbDataAdapter
    Private did As String
    ''' <summary>
    ''' Opens winfileprn, then either previews it when PrintOpt.View is 1 or prints it on
    ''' PrinterName in landscape. Printing can be limited to the page range chosen in PrintOpt. Any
    ''' exception, including a missing file, is shown in a message box instead of being thrown to
    ''' the caller.
    ''' </summary>
    Public Sub startwinfile(ByVal winfileprn As String, Optional ByRef PrinterName As String = "")
        Try
            streamToPrint = New StreamReader(winfileprn)

            Try
                printFont = New Font("Courier New", 10)
                ' Page rendering is routed to pd_PrintPage, which reads from the reader opened
                ' above.
                AddHandler pd.PrintPage, AddressOf Me.pd_PrintPage
                ' View 1 shows a preview sized to the whole screen at 100% zoom. The preview
                ' control pulls its pages from pd_PrintPage as it renders.
                If PrintOpt.View = 1 Then
                    PrintOpt.Preview.Top = 0
                    PrintOpt.Preview.Left = 0
                    PrintOpt.Preview.Width = My.Computer.Screen.Bounds.Width
                    PrintOpt.Preview.Height = My.Computer.Screen.Bounds.Height
                    PrintOpt.Preview.Document = pd
                    If pd.PrinterSettings.PaperSizes.Count > 0 Then
                        ' Only the first paper size entry is switched to A4, and only if the
                        ' printer reports any sizes at all.
                        pd.PrinterSettings.PaperSizes(0).RawKind = Drawing.Printing.PaperKind.A4
                    End If
                    PrintOpt.Preview.PrintPreviewControl.AutoZoom = False
                    PrintOpt.Preview.PrintPreviewControl.Zoom = 1
                    ' Resets the page counter in the preview's tool strip so it shows page 1.
                    PrintOpt.Preview.Controls("toolstrip1").Controls("pagecounter").Text = 1
                    Dim form As Form
                    form = PrintOpt.Preview.PrintPreviewControl.FindForm
                    ' KeyPreview lets the preview form receive keystrokes before its child
                    ' controls do.
                    form.KeyPreview = True
                    PrintOpt.Preview.ShowDialog()

                Else
                    Threading.Thread.Sleep(500)
                    pd.DefaultPageSettings.Margins.Right = 0
                    pd.PrinterSettings.PrinterName = PrinterName
                    ' Landscape is set on the printer's default page settings. The from/to page
                    ' range applies only when the selected-pages option is checked.
                    pd.PrinterSettings.DefaultPageSettings.Landscape = True
                    If PrintOpt.RdSelPg.Checked = True Then
                        pd.PrinterSettings.FromPage = PrintOpt.TxtPgFrom.Value
                        pd.PrinterSettings.ToPage = PrintOpt.TxtPgTo.Value
                    End If
                    pd.Print()
                End If

            Finally
                ' Runs on both paths after the dialog or Print returns, so another pass over the
                ' file needs a new call to this method.
                streamToPrint.Close()
            End Try
        Catch ex As Exception
            MessageBox.Show(ex.Message)
        End Try
    End Sub

    ''' <summary>
    ''' Draws one page. Lines are read one at a time. Within a line, linesuf marks the start of text
    ''' not yet drawn while linecntr scans for control codes. When a code is found, the pending text
    ''' from linesuf up to the code is drawn at x position stl in the current font, stl advances by
    ''' the drawn width, and linesuf moves past the code. Bold and underline opening codes only set
    ''' flags; the matching closing code draws the whole run collected since then in the combined
    ''' style.
    ''' </summary>
    Sub pd_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim starty As Single = 0
        Dim strline As String
        Dim f As Single
        Dim linesuf As Integer
        Dim stl As Integer
        Dim linecntr As Integer
        Dim xstr As Single
        Dim ystr As Single
        Dim prdata As String
        Dim strbold As Boolean
        Dim strunderln As Boolean
        Dim flag As Boolean
        Dim lpp As Single = 0
        Dim prtdstart As Boolean
        Dim xstrwid As Single
        Dim grd As Single
        Dim tstyle As FontStyle
        Dim row As Integer
        Dim dblph As Single
        Dim samepg As Boolean
        Dim half As Single
        Dim pgcntr As Integer
        Dim spwid As Single
        Dim cmdpos As Integer
        Dim pitchset As Integer
        Dim prtline As Integer
        Dim savestl As Single
        Dim savey As Single
        prtline = 0
        xstr = ev.MarginBounds.Left
        ystr = ev.MarginBounds.Top
        strline = Nothing
        strbold = False
        flag = False
        strunderln = False
        prtdstart = False
        row = 0
        ' Page limit is the margin height plus the margin bottom. Lines keep coming while the last
        ' line's position stays under this limit plus the top offset.
        lpp = ev.MarginBounds.Height
        lpp = lpp + ev.MarginBounds.Bottom
        ' The origin is leftmargin * 11 across and topmargin * 15.73 down, replacing the
        ' margin-bounds values read just above. For example, leftmargin 5 starts text at x 55.
        xstr = PrintOpt.leftmargin * 11
        ystr = PrintOpt.topmargin * 15.73
        spwid = ystr
        starty = spwid
        ' 15.73 is the normal line pitch. The first line is drawn one pitch below the top offset:
        ' topmargin 2 gives ystr 31.46, so the first line lands at 47.19.
        xstrwid = 15.73
        dblph = 0
        samepg = False


        ' Ends on end of file, when the last drawn line reaches the page limit, or after a form
        ' feed.
        Do While starty < (lpp + ystr)
            strline = streamToPrint.ReadLine
            ' End of file. Leaving strline as Nothing makes HasMorePages false below.
            If strline Is Nothing Then
                Exit Do
            Else
                prdata = strline
                linesuf = 1
                f = printFont.GetHeight(ev.Graphics) / 2
                stl = xstr
                grd = printFont.Size
                ' Line spacing is fixed at 15.73 normally. In fitted mode the pitch scales with
                ' the previous line's font size as size * 15.73 / 9, so an 8pt line is followed by
                ' a gap of about 13.98. A line following one with no fitted tail gets 15.73.
                If FlgGrd <> 1 Then
                    starty = spwid + xstrwid
                    xstrwid = 15.73
                Else
                    If dblph = 0 Then
                        xstrwid = 15.73
                    ElseIf half = 0 Then
                        xstrwid = dblph * 15.73 / 9
                    Else
                        xstrwid = half * 15.73 / 9
                    End If
                    starty = spwid + xstrwid
                End If
                ' Cleared here so that only this line's tail can set the pitch used by the next
                ' line.
                dblph = 0
                half = 0

                stl = xstr
                ' Each line's style starts as regular. The bold, underline, reduced-size and
                ' double-width flags are not reset here, so they carry over from earlier lines on
                ' the same page.
                tstyle = FontStyle.Regular


                ' The loop variable is advanced inside the body to skip over codes, and Next then
                ' adds one more.
                For linecntr = 1 To strline.Length
                    ' A form feed ends the page. linesuf is moved to the scan point, so nothing
                    ' further from this line is drawn, and samepg stops the page loop after this
                    ' line.
                    If Mid(strline, linecntr, 1) = vbFormFeed Then
                        linecntr = linecntr + 1
                        linesuf = linecntr
                        samepg = True
                        Exit For
                    ElseIf Mid(strline, linecntr, 3) = (Chr(27) & (Chr(116) & Chr(1))) Then
                        linecntr = linecntr + 3
                        linesuf = linecntr
                    End If
                    If Mid(strline, linecntr, 3) = (Chr(27) & "CH") Then
                        linecntr = linecntr + 3
                        linesuf = linecntr
                    End If
                    If Mid(strline, linecntr, 2) = Chr(27) & "2" Then
                        linecntr = linecntr + 2
                        linesuf = linecntr
                    End If
                    ' ESC G opens bold. Text collected so far is drawn in its current style, and
                    ' bold is applied later by ESC H to the run between the two codes. In the 6pt
                    ' or 8pt mode, that pending text is drawn twice as tall.
                    If Mid(strline, linecntr, 2) = (Chr(27) & "G") Then
                        strbold = True
                        cmdpos = linecntr + 2
                        If linecntr > linesuf Then
                            prdata = Mid(strline, linesuf, (linecntr - linesuf))
                            If prtdstart Then
                                savey = starty
                                starty = starty / 2
                                printFont = New Font("Courier New", grd, tstyle)

                                ' A Y scale of 2 doubles every coordinate, so starty is halved
                                ' first to keep the text on its line. The 0.5 scale afterwards
                                ' restores the transform.
                                ev.Graphics.ScaleTransform(1, 2)
                                ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                                ev.Graphics.ScaleTransform(1, 0.5)
                                starty = savey
                            Else
                                ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                            End If
                            ' Advances by about 1.093 character cells, where a cell is half the
                            ' font height. For example, 10 characters with a half height of 7 move
                            ' stl by 76.51.
                            stl = stl + (prdata.Length + (prdata.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            ' Skips the two-character code so the next run starts after it.
                            linesuf = linecntr + 2
                        Else
                            ' Nothing was pending, so linesuf already sat on the code and just
                            ' steps over it.
                            linesuf = linesuf + 2
                        End If


                    End If
                    ' ESC H closes bold. The style is built from the bold and underline flags, and
                    ' the run since the last code is drawn in it. The run is stretched wide when
                    ' double width is on, or tall in the reduced-size mode.
                    If Mid(strline, linecntr, 2) = (Chr(27) & "H") Then
                        If strbold And strunderln Then
                            ' A blank just before the code becomes an underscore, so the last
                            ' position of an underlined run prints as part of the line instead of
                            ' a gap.
                            If linecntr > 1 AndAlso Mid(strline, linecntr - 1, 1) = " " Then
                                Mid(strline, linecntr - 1, 1) = "_"
                            End If
                            tstyle = FontStyle.Bold Or FontStyle.Underline
                        ElseIf strbold And Not strunderln Then
                            tstyle = FontStyle.Bold
                        ElseIf strunderln And Not strbold Then
                            tstyle = FontStyle.Underline
                        Else
                            tstyle = FontStyle.Regular
                        End If
                        cmdpos = cmdpos + 2
                        printFont = New Font("Courier New", grd, tstyle)

                        ' Bold ends here, but the underline flag stays on until ESC - 0.
                        strbold = False
                        If linecntr > linesuf Then
                            prdata = Mid(strline, linesuf, linecntr - linesuf)
                            ' An X scale of 2 doubles coordinates, so stl is halved before drawing
                            ' and restored after, and the width advance is doubled.
                            If flag Then            'Horizontal Doubling
                                savestl = stl
                                stl = stl / 2

                                ev.Graphics.ScaleTransform(2, 1)
                                ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                                ev.Graphics.ScaleTransform(0.5, 1)
                                stl = savestl
                                stl = stl + (prdata.Length + ((linecntr - linesuf) * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2) * 2
                            ElseIf prtdstart Then               'Vertical Double width
                                savey = starty
                                starty = starty / 2
                                printFont = New Font("Courier New", grd, tstyle)

                                ev.Graphics.ScaleTransform(1, 2)
                                ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                                ev.Graphics.ScaleTransform(1, 0.5)
                                starty = savey
                                stl = stl + (prdata.Length + (prdata.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            Else
                                ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                                stl = stl + (prdata.Length + ((linecntr - linesuf) * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            End If


                            linesuf = linecntr + 2
                        Else
                            linesuf = linesuf + 2
                        End If
                        ' Text after the code reverts to regular style at the current size.
                        printFont = New Font("Courier New", grd, FontStyle.Regular)
                    End If
                    ' ESC followed by Chr(15) switches later text to 6pt and turns on tall drawing
                    ' for runs flushed by later codes. Text before it is drawn as it is.
                    If Mid(strline, linecntr, 2) = (Chr(27) & (Chr(15))) Then
                        prtdstart = True
                        grd = 6
                        pgcntr = linecntr + 2
                        cmdpos = cmdpos + 2
                        If linecntr > linesuf Then
                            prdata = Mid(strline, linesuf, (linecntr - linesuf))
                            ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                            stl = stl + (prdata.Length + (prdata.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            linesuf = linecntr + 2
                        Else
                            linesuf = linesuf + 2
                        End If
                        printFont = New Font("Courier New", grd, FontStyle.Regular)
                    End If
                    ' Chr(18) ends the 6pt/8pt mode. The pending run is drawn double height in the
                    ' reduced size and current style, and the size then returns to 10pt.
                    If Mid(strline, linecntr, 1) = Chr(18) Then
                        If strbold And strunderln Then
                            tstyle = FontStyle.Bold Or FontStyle.Underline
                        ElseIf strbold And Not strunderln Then
                            tstyle = FontStyle.Bold
                        ElseIf strunderln And Not strbold Then
                            tstyle = FontStyle.Underline
                        Else
                            tstyle = FontStyle.Regular
                        End If
                        prtdstart = False
                        pitchset = 1
                        cmdpos = cmdpos + 1
                        If linecntr > linesuf Then
                            If linecntr > linesuf Then
                                prdata = Mid(strline, linesuf, (linecntr - linesuf))
                            Else
                                prdata = Mid(strline, pgcntr, (linecntr - pgcntr))
                            End If
                            savey = starty
                            starty = starty / 2
                            printFont = New Font("Courier New", grd, tstyle)

                            ev.Graphics.ScaleTransform(1, 2)
                            ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                            ev.Graphics.ScaleTransform(1, 0.5)
                            starty = savey
                            stl = stl + (prdata.Length + (prdata.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            linesuf = linecntr + 1
                        Else
                            linesuf = linesuf + 1
                        End If
                        grd = 10
                        printFont = New Font("Courier New", grd, FontStyle.Regular)
                    End If
                    ' ESC M works like ESC Chr(15), but with an 8pt size.
                    If Mid(strline, linecntr, 2) = (Chr(27) & (Chr(77))) Then
                        prtdstart = True
                        grd = 8
                        pgcntr = linecntr + 2
                        cmdpos = cmdpos + 2

                        If linecntr > linesuf Then
                            prdata = Mid(strline, linesuf, (linecntr - linesuf))
                            ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                            stl = stl + (prdata.Length + (prdata.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            linesuf = linecntr + 2
                        Else
                            linesuf = linesuf + 2
                        End If
                        printFont = New Font("Courier New", grd, FontStyle.Regular)
                    End If
                    ' ESC P also ends the reduced-size mode, but stretches the pending run by only
                    ' 1.2 vertically. 0.83334 is about 1/1.2 and undoes the stretch.
                    If Mid(strline, linecntr, 2) = (Chr(27) & (Chr(80))) Then
                        If strbold And strunderln Then
                            tstyle = FontStyle.Bold Or FontStyle.Underline
                        ElseIf strbold And Not strunderln Then
                            tstyle = FontStyle.Bold
                        ElseIf strunderln And Not strbold Then
                            tstyle = FontStyle.Underline
                        Else
                            tstyle = FontStyle.Regular
                        End If
                        prtdstart = False
                        pitchset = 1
                        cmdpos = cmdpos + 1
                        If linecntr > linesuf Then
                            If linecntr > linesuf Then
                                prdata = Mid(strline, linesuf, (linecntr - linesuf))
                            Else
                                prdata = Mid(strline, pgcntr, (linecntr - pgcntr))
                            End If
                            savey = starty
                            ' starty is divided by the same 1.2 so the stretched text lands on its
                            ' line.
                            starty = starty / 1.2
                            printFont = New Font("Courier New", grd, tstyle)

                            ev.Graphics.ScaleTransform(1, 1.2)
                            ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                            ev.Graphics.ScaleTransform(1, 0.83334)
                            starty = savey
                            stl = stl + (prdata.Length + (prdata.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            linesuf = linecntr + 2

                        Else
                            linesuf = linesuf + 2
                        End If
                        grd = 10
                        printFont = New Font("Courier New", grd, FontStyle.Regular)
                    End If
                    ' ESC - 1 turns underline on. Like ESC G, it only sets the flag and flushes
                    ' earlier text; the underline is applied when ESC - 0 arrives.
                    If Mid(strline, linecntr, 3) = (Chr(27) & (Chr(45)) & (Chr(49))) Then
                        strunderln = True
                        cmdpos = cmdpos + 3
                        If linecntr > linesuf Then
                            prdata = Mid(strline, linesuf, (linecntr - linesuf))
                            If prtdstart Then
                                savey = starty
                                starty = starty / 2
                                printFont = New Font("Courier New", grd, tstyle)

                                ev.Graphics.ScaleTransform(1, 2)
                                ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                                ev.Graphics.ScaleTransform(1, 0.5)
                                starty = savey
                            Else
                                ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                            End If


                            stl = stl + (prdata.Length + (prdata.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            linesuf = linecntr + 3
                        Else
                            linesuf = linesuf + 3
                        End If

                    End If
                    ' ESC - 0 draws the underlined run, adding bold if ESC G is still open, and
                    ' then leaves bold as the only style for the text that follows.
                    If Mid(strline, linecntr, 3) = (Chr(27) & (Chr(45)) & (Chr(48))) Then
                        If strbold And strunderln Then
                            tstyle = FontStyle.Bold Or FontStyle.Underline
                        ElseIf strbold And Not strunderln Then
                            tstyle = FontStyle.Bold
                        ElseIf strunderln And Not strbold Then
                            tstyle = FontStyle.Underline
                        Else
                            tstyle = FontStyle.Regular
                        End If
                        strunderln = False
                        ' Same blank-to-underscore step as for ESC H, so the end of the underlined
                        ' run shows.
                        If linecntr > 1 AndAlso Mid(strline, linecntr - 1, 1) = " " Then
                            Mid(strline, linecntr - 1, 1) = "_"
                        End If
                        printFont = New Font("Courier New", grd, tstyle)
                        cmdpos = cmdpos + 3
                        If linecntr > linesuf Then
                            prdata = Mid(strline, linesuf, linecntr - linesuf)
                            If flag Then            'Horizontal Doubling
                                savestl = stl
                                stl = stl / 2

                                ev.Graphics.ScaleTransform(2, 1)
                                ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                                ev.Graphics.ScaleTransform(0.5, 1)
                                stl = savestl
                                stl = stl + (prdata.Length + ((linecntr - linesuf) * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2) * 2
                            ElseIf prtdstart Then
                                savey = starty
                                starty = starty / 2
                                printFont = New Font("Courier New", grd, tstyle)

                                ev.Graphics.ScaleTransform(1, 2)
                                ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                                ev.Graphics.ScaleTransform(1, 0.5)
                                starty = savey
                                stl = stl + (prdata.Length + (prdata.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            Else
                                ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                                stl = stl + (prdata.Length + ((linecntr - linesuf) * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            End If
                            linesuf = linecntr + 3
                        Else
                            linesuf = linesuf + 3
                        End If
                        ' Bold stays on if it is still open, so the following text remains bold
                        ' until ESC H.
                        If strbold Then
                            tstyle = FontStyle.Bold
                        Else
                            tstyle = FontStyle.Regular
                        End If
                        printFont = New Font("Courier New", grd, tstyle)
                    End If

                    ' ESC W 1 turns on double width for runs closed by ESC H, ESC - 0 or ESC W 0.
                    ' Text before it is drawn at normal width.
                    If Mid(strline, linecntr, 3) = (Chr(27) & (Chr(87)) & (Chr(49))) Then
                        flag = True
                        cmdpos = cmdpos + 3
                        If linecntr > linesuf Then
                            prdata = Mid(strline, linesuf, (linecntr - linesuf))
                            half = dblph
                            ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                            stl = stl + (prdata.Length + (prdata.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            linesuf = linecntr + 3
                        Else
                            linesuf = linesuf + 3
                        End If
                        printFont = New Font("Courier New", grd, FontStyle.Regular)

                    End If
                    ' ESC W 0 draws the run since ESC W 1 at double width, in the current
                    ' bold/underline style, and then clears double width.
                    If Mid(strline, linecntr, 3) = (Chr(27) & (Chr(87)) & (Chr(48))) Then
                        If strbold And strunderln Then
                            If linecntr > 1 AndAlso Mid(strline, linecntr - 1, 1) = " " Then
                                Mid(strline, linecntr - 1, 1) = "_"
                            End If
                            tstyle = FontStyle.Bold Or FontStyle.Underline
                        ElseIf strbold And Not strunderln Then
                            tstyle = FontStyle.Bold
                        ElseIf strunderln And Not strbold Then
                            tstyle = FontStyle.Underline
                        Else
                            tstyle = FontStyle.Regular
                        End If
                        printFont = New Font("Courier New", grd, tstyle)
                        flag = False
                        cmdpos = cmdpos + 3
                        If linecntr > linesuf Then
                            prdata = Mid(strline, linesuf, (linecntr - linesuf))
                            ' When the run matches this literal, ignoring case, an image file from
                            ' the application folder is also drawn at a fixed offset from the page
                            ' origin. If the file cannot be loaded, the exception ends the page.
                            If UCase(prdata) = "GOVERNMENT OF INDIA" Then
                                Dim newimage As Image
                                newimage = Image.FromFile(My.Application.Info.DirectoryPath & "\INDIA.JPG")
                                ev.Graphics.DrawImage(newimage, xstr + 300, ystr + 62)
                            End If
                            savestl = stl
                            stl = stl / 2
                            ev.Graphics.ScaleTransform(2, 1)
                            ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                            ev.Graphics.ScaleTransform(0.5, 1)
                            stl = savestl

                            ' The width advance uses the run length plus 0.093 per character, and
                            ' is doubled for the stretch.
                            stl = stl + (prdata.Length + ((linecntr - linesuf) * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2) * 2
                            linesuf = linecntr + 3
                        Else
                            linesuf = linesuf + 3
                        End If
                        printFont = New Font("Courier New", grd, FontStyle.Regular)
                    End If

                    ' Chr(23) draws any pending text, then drops the text that follows to 5.5pt.
                    If Mid(strline, linecntr, 1) = Chr(23) Then
                        cmdpos = cmdpos + 1
                        If linecntr > linesuf Then
                            prdata = Mid(strline, linesuf, (linecntr - linesuf))
                            ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                            stl = stl + (prdata.Length + (prdata.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            linesuf = linecntr + 1
                        Else
                            linesuf = linesuf + 1
                        End If
                        grd = 5.5
                        printFont = New Font("Courier New", grd, FontStyle.Regular)
                        starty = starty - xstrwid
                        starty = starty + xstrwid
                    End If
                    ' Chr(24) ends the small run. Pending text is drawn at 5.5pt and the size is
                    ' reset to 10pt for what follows, so Chr(23) and Chr(24) bracket small text.
                    If Mid(strline, linecntr, 1) = Chr(24) Then
                        pitchset = 1
                        grd = 10
                        cmdpos = cmdpos + 1
                        printFont = New Font("Courier New", grd, FontStyle.Regular)
                        If linecntr > linesuf Then
                            prdata = Mid(strline, linesuf, (linecntr - linesuf))
                            grd = 5.5
                            printFont = New Font("Courier New", grd, FontStyle.Regular)
                            ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())

                            stl = stl + (prdata.Length + (prdata.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                            linesuf = linecntr + 1
                        Else
                            linesuf = linesuf + 1
                        End If
                        grd = 10
                        printFont = New Font("Courier New", grd, FontStyle.Regular)
                    End If
                Next linecntr

                ' Draws whatever follows the last code on the line. This advance has no 0.093
                ' term.
                If linecntr > linesuf Then
                    cmdpos = cmdpos + 1
                    prdata = Mid(strline, linesuf, (linecntr - linesuf))
                    ' Fitted mode, with row 0 as set above: the size is 800 divided by the raw
                    ' line length (codes included), capped at 10pt and drawn bold. For example,
                    ' 100 characters give 8pt and 60 give 10pt. The size is kept in dblph to set
                    ' the next line's pitch.
                    If FlgGrd = 1 Then
                        If row <> 1 Then
                            grd = 800 / strline.Length
                        Else
                            grd = 1140 / strline.Length
                        End If
                        If grd > 10 Then
                            grd = 10
                        End If
                        dblph = grd
                        printFont = New Font("Courier New", grd, FontStyle.Bold)
                    End If
                    ev.Graphics.DrawString(prdata, printFont, Brushes.Black, stl, starty, New StringFormat())
                    stl = stl + (prdata.Length * (printFont.GetHeight(ev.Graphics) / 2))
                    linesuf = linecntr + 1
                End If
                ' This line's position becomes the base for the next line.
                spwid = starty
                prtline = prtline + 1
            End If
            ' A form feed ends this page even if room remains.
            If samepg Then
                Exit Do

            End If
        Loop

        pd.PrinterSettings.DefaultPageSettings.Landscape = True
        ' Another page is requested unless the last read hit end of file. After a form feed or a
        ' full page, the next call continues from the next unread line.
        If Not (strline Is Nothing) Then
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If
    End Sub
End Class
