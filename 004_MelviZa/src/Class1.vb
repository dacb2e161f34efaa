' Holds shared helpers for a forms application: rendering a prepared text file through a
' PrintDocument to a preview or a printer, turning DataGridView contents into fixed-width text
' reports through the shared cls2 object, reshaping button regions, building SQL filter fragments,
' and loading Jet database tables over OLE DB. The grid report builders work out a total width,
' pick a width class ("N", "C" or "M"), add heading and row lines with cls2.addline1, and write
' cls2.str to a text file in the application folder. startwinfile opens a text file and
' pd_PrintPage then reads it line by line across as many pages as it needs. Both methods share
' streamToPrint and printFont, so startwinfile must set them before any page event fires. setcon
' fills macrodef, which checkMacro later searches, and both reach their databases through
' setdataconn, which replaces the shared cn/ds objects on every call.
Imports System.IO
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D
Imports System.Drawing.Printing

''' <summary>
''' Holds the printing, report and data helpers together with the state they share. Most public
''' members read controls on the application's default form instances directly, so their results
''' depend on which forms are visible and what those forms hold at call time.
''' </summary>
Public Class Class1
    ''' <summary>
    ''' When this is 1, pd_PrintPage sizes each segment's font from the length of its line (800 or
    ''' 1140 divided by the length, capped at 10 in most cases) and derives line spacing from that
    ''' size; any other value keeps a fixed spacing of 15.73.
    ''' </summary>
    Public FlgGrd As Integer
    Private pd As New PrintDocument
    ''' <summary>
    ''' Opened by startwinfile and read by pd_PrintPage. It stays open across page events, so each
    ''' page continues from the line after the last one read, and it is closed only after the
    ''' preview or print call returns.
    ''' </summary>
    Private streamToPrint As StreamReader
    ''' <summary>
    ''' Reassigned many times while a page is drawn. The size and style left after one segment carry
    ''' into the next segment, the next line and the next page, because only startwinfile sets it
    ''' back to 10-point Courier New.
    ''' </summary>
    Private printFont As Font
    ''' <summary>
    ''' This public set of connection, command, adapter, data set and binding source is rebuilt by
    ''' setcon to load the macros table, and closeconn disposes it.
    ''' </summary>
    Public cn1 As New OleDbConnection
    Public cmd1 As New OleDbCommand
    Public da1 As New OleDbDataAdapter
    Public ds1 As New DataSet
    Public bi1 As New BindingSource
    ''' <summary>
    ''' Row 0 holds macro names and row 1 their values, one column per macro. setcon fills it and
    ''' checkMacro searches it by name.
    ''' </summary>
    Public macrodef(,) As String

    ''' <summary>
    ''' This private set is thrown away and rebuilt by setnewconn at the start of each setdataconn
    ''' call, so ds always holds only the table loaded most recently; setcon and checkMacro read
    ''' ds.Tables(0) right after that call.
    ''' </summary>
    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim da As New OleDbDataAdapter
    Dim ds As New DataSet
    Dim bi As New BindingSource
    ''' <summary>
    ''' A 1-based counter used while filling macrodef; the column written for each macro is d - 1.
    ''' </summary>
    Dim d As Integer
    ''' <summary>
    ''' Used only by filltable, which disposes and recreates both objects on every call.
    ''' </summary>
    Private cmdtb As New OleDbCommand
    Private datb As New OleDbDataAdapter
    Public PrnType As String
    ''' <summary>
    ''' Folder name under the data directory for the chosen year. setcon sets it, and the address
    ''' and commodity cases of checkMacro build their database paths from it, so they depend on
    ''' setcon having run first.
    ''' </summary>
    Private did As String
    ''' <summary>
    ''' Shared, so all Class1 instances append report lines to the same object and read the same
    ''' settings from it. SetVarForClsDll copies form state into it, and the grid report methods
    ''' write its str lines to disk.
    ''' </summary>
    Public Shared cls2 As New TaxReports.ReturnPrinter

    ''' <summary>
    ''' Paints a vertical gradient from color1 at the top to color2 at the bottom over a rectangle
    ''' the size of frm. Because frm is typed Object, Height, Width and CreateGraphics are
    ''' late-bound; with On Error Resume Next, an object lacking any of them makes the failing steps
    ''' pass silently instead of raising an error.
    ''' </summary>
    Public Sub multicolor(ByVal frm As Object, ByVal color1 As Color, ByVal color2 As Color)
        On Error Resume Next
        Dim backgroundimage As Graphics
        Dim rect As New Rectangle
        Dim brush As LinearGradientBrush

        rect.X = 0
        ' set starting x-cordinates
        rect.Y = 0
        ' set starting y-cordinates
        rect.Height = frm.Height ' set height

        rect.Width = frm.Width
        ' set width
        brush = New LinearGradientBrush(rect, color1, color2, LinearGradientMode.Vertical)
        ' specify both color
        backgroundimage = frm.CreateGraphics
        ' cresate graphics
        backgroundimage.FillRectangle(brush, rect)
        ' fill background with image

    End Sub

    ''' <summary>
    ''' Opens winfileprn for reading, resets the print font to 10-point Courier New and sends pd to
    ''' a preview dialog or straight to the printer. The target depends on which forms are visible:
    ''' with neither FileManager nor FileWriter visible, Form3.view decides; with only FileManager
    ''' visible, FileManager.view decides; with FileWriter visible, FileWriter.view decides, but the
    ''' preview shown is FileManager.Preview. A view value of 1 means preview, anything else prints
    ''' at once.
    ''' </summary>
    Public Sub startwinfile(ByVal winfileprn As String)

        Try

            streamToPrint = New StreamReader( _
               winfileprn)
            Try
                printFont = New Font("Courier New", 10)
                ' Removing before adding leaves exactly one subscription however often this method
                ' runs; without it each call would add another handler, every page event would run
                ' the renderer several times, and each run would read further ahead in the shared
                ' stream.
                RemoveHandler pd.PrintPage, AddressOf pd_PrintPage
                AddHandler pd.PrintPage, AddressOf pd_PrintPage

                If Not (FileManager.Visible) And Not (FileWriter.Visible) Then
                    If Form3.view = 1 Then

                        Form3.Preview.Document = pd
                        Form3.Preview.SetBounds(0, 0, Assesses.Width, Assesses.Height)
                        ' Landscape is set when either the year summary or the return grid option
                        ' is checked. AutoZoom is turned off in that case so the fixed zoom of 1
                        ' (100 percent) set next is kept rather than replaced by a fit-to-window
                        ' zoom.
                        If YearSummary.CheckBox3.Checked = True Or _
                            ReturnGrid.CheckBox1.Checked = True Then

                            Form3.Preview.Document.DefaultPageSettings.Landscape = True
                            Form3.Preview.PrintPreviewControl.AutoZoom = False

                        End If
                        Form3.Preview.PrintPreviewControl.Zoom = 1

                        Form3.Preview.ShowDialog()
                    Else

                        ' Direct printing path: waits half a second, sets the right margin to zero
                        ' and, only for the year summary option, switches the printer's default
                        ' page settings to landscape before printing.
                        System.Threading.Thread.Sleep(500)
                        pd.DefaultPageSettings.Margins.Right = 0
                        If YearSummary.CheckBox3.Checked = True Then
                            pd.PrinterSettings.DefaultPageSettings.Landscape = True
                        End If
                        pd.Print()

                    End If

                ElseIf Not FileWriter.Visible Then
                    If FileManager.view = 1 Then
                        FileManager.Preview.Document = pd

                        FileManager.Preview.SetBounds(0, 0, Assesses.Width, Assesses.Height)

                        FileManager.Preview.ShowDialog()

                    Else


                        pd.Print()

                    End If
                Else
                    If FileWriter.view = 1 Then
                        FileManager.Preview.Document = pd

                        FileManager.Preview.SetBounds(0, 0, Assesses.Width, Assesses.Height)

                        FileManager.Preview.ShowDialog()

                    Else


                        pd.Print()

                    End If
                End If

            Finally
                ' ShowDialog and Print both block until the pages have been rendered, so the
                ' stream is closed only after pd_PrintPage is done with it. If the StreamReader
                ' constructor itself throws, this Finally is never entered because the inner Try
                ' has not started.
                streamToPrint.Close()
            End Try
        Catch ex As Exception
            ' Any failure, including a missing or unreadable file, is reported in a message box
            ' and nothing is printed.
            MessageBox.Show(ex.Message)
        End Try

    End Sub

    ''' <summary>
    ''' Renders one page from streamToPrint. Lines are read until the next line position passes the
    ''' page limit, a line consisting only of Chr(12) appears, or the file ends. Each character from
    ''' Chr(15) to Chr(24) in a line acts as a marker: the text pending before it is drawn with the
    ''' current font, and the marker then sets the font size, style or line spacing for the text
    ''' after it. HasMorePages is set from whether the last read returned a line.
    ''' </summary>
    Public Sub pd_PrintPage(ByVal sender As System.Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)

        Dim linesPerPage As Single
        Dim m, counter As Integer
        Dim line1 As String
        counter = 0

        Dim line As String
        Dim StartPos As Integer
        Dim ch, k As Int32
        Dim leftmargin, lineheight, top, SpacePerPage, ww As Single
        Dim bottom As Single = 0

        Dim ynewline As Single = 0
        Dim ysame, yfirst As Single

        ' These margin values are overwritten in both branches below, so only the bottom limit
        ' actually comes from the event's margin bounds.
        leftmargin = ev.MarginBounds.Left

        top = ev.MarginBounds.Top

        line = Nothing


        ' IndexMargin 1 means a landscape layout was requested on the visible grid form; it widens
        ' the width budget used for font scaling from 800 to 1140 and makes the page set landscape
        ' at the end.
        Dim IndexMargin As Integer
        If YearSummary.Visible Then
            If YearSummary.CheckBox3.Checked Then
                IndexMargin = 1
            End If

        ElseIf ReturnGrid.Visible Then
            If ReturnGrid.CheckBox1.Checked Then
                IndexMargin = 1

            End If
        End If

        ' The loop limit is MarginBounds.Height plus MarginBounds.Bottom, then top is added in the
        ' loop test. Example: a Letter portrait page with default one-inch margins has Height 900
        ' and Bottom 1000, so bottom is 1900 and with top 20 lines continue until y reaches 1920.
        bottom = ev.MarginBounds.Height


        bottom = bottom + ev.MarginBounds.Bottom


        If Not (FileManager.Visible) And Not (FileWriter.Visible) Then


            ' On the Form3 path the margins come from Pagesetting in character and line units:
            ' leftmargin times 11 and topmargin times 15.73. Example: leftmargin 5 gives 55 and
            ' topmargin 2 gives 31.46. The file-manager and file-writer paths use the fixed 55 and
            ' 20.
            leftmargin = Pagesetting.leftmargin * 11

            top = Pagesetting.topmargin * 15.73

        Else

            leftmargin = 55

            top = 20
        End If
        ysame = top

        ynewline = ysame
        lineheight = 15.73

        linesPerPage = 0

        'This reads file line by line till end of file
        Do While ynewline < bottom + top
            ' ReadLine returns Nothing at end of file, which ends the loop and later sets
            ' HasMorePages to False.
            line = streamToPrint.ReadLine()
            'Exit when end of file
            If line Is Nothing Then

                Exit Do
            End If

            line1 = line
            ch = 1
            SpacePerPage = printFont.GetHeight(ev.Graphics) / 2

            StartPos = leftmargin

            ww = printFont.Size
            ' Spacing for this line uses the lineheight left by the previous line. Without FlgGrd
            ' it is normally 15.73, but a Chr(21) marker on the previous line leaves 35, so the
            ' next line lands 35 units lower. With FlgGrd it is the previous line's last scaled
            ' size times 15.73 / 9, or yfirst when a Chr(21) or Chr(22) marker recorded it;
            ' example: size 8 gives 8 * 15.73 / 9 ≈ 13.98, and a line with no scaled segment
            ' leaves 0, which falls back to 15.73.
            If Not (FlgGrd = 1) Then


                ynewline = ysame + lineheight
                lineheight = 15.73
            Else
                If linesPerPage = 0 Then
                    lineheight = 15.73
                ElseIf yfirst = 0 Then

                    lineheight = linesPerPage * 15.73 / 9
                Else

                    lineheight = yfirst * 15.73 / 9

                End If
                ynewline = ysame + lineheight
            End If

            ' Cleared here so the spacing of the next line reflects only the sizes used on this
            ' line.
            linesPerPage = 0
            yfirst = 0
            ' A line that is exactly Chr(12) ends the page. That line has already been consumed
            ' and line is not Nothing, so HasMorePages becomes True and the next page starts at
            ' the line after it.
            If line = Chr(12) Then

                Exit Do

            End If

            StartPos = leftmargin
            Dim intWidth As Integer

            ' ch marks the 1-based start of the pending text. At each marker position intWidth,
            ' pending text Mid(line, ch, intWidth - ch) is drawn only if intWidth > ch, and ch
            ' then moves past the marker; when the marker directly follows the previous one, ch +
            ' 1 just skips it. Example: in a line of "AB" then a marker then "CD", the marker at 3
            ' draws "AB" and sets ch to 4, and "CD" is drawn after the loop.
            For intWidth = 1 To line.Length


                ' Draws the pending text, then leaves the font bold at size ww for the text after
                ' this marker.
                If Mid(line, intWidth, 1) = Chr(15) Then
                    k = intWidth + 1

                    If intWidth > ch Then


                        line1 = Mid(line, ch, intWidth - ch)

                        ' Scaled size is 800 divided by the full line length, or 1140 in
                        ' landscape, capped at 10. Example: a 100-character line gives 8; a
                        ' 60-character line gives 13.3, which is capped to 10. The length includes
                        ' the marker characters themselves.
                        If FlgGrd = 1 Then
                            If Not (IndexMargin = 1) Then
                                ww = 800 / line.Length
                            Else
                                ww = 1140 / line.Length
                            End If
                            If ww > 10 Then
                                ww = 10
                            End If


                            linesPerPage = ww
                            printFont = New Font("Courier New", ww, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(line1, printFont, System.Drawing.Brushes.Black, StartPos, ynewline, New StringFormat)
                        ' Moves the x position by the drawn character count times 1.093 times half
                        ' the font height. Example: 20 characters advance by 21.86 half-heights of
                        ' the current font.
                        StartPos = StartPos + (line1.Length + (line1.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)

                        ch = intWidth + 1


                    Else
                        ch = ch + 1
                    End If

                    printFont = New Font("Courier New", ww, FontStyle.Bold)

                End If

                ' Same flush as the other markers, but the text after this marker is drawn in
                ' regular style at size ww.
                If Mid(line, intWidth, 1) = Chr(16) Then

                    If intWidth > ch Then


                        line1 = Mid(line, ch, intWidth - ch)

                        If FlgGrd = 1 Then
                            If Not (IndexMargin = 1) Then
                                ww = 800 / line.Length
                            Else
                                ww = 1140 / line.Length
                            End If
                            If ww > 10 Then
                                ww = 10
                            End If

                            linesPerPage = ww
                            printFont = New Font("Courier New", ww, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(line1, printFont, System.Drawing.Brushes.Black, StartPos, ynewline, New StringFormat)

                        StartPos = StartPos + (line1.Length + ((intWidth - ch) * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)

                        ch = intWidth + 1


                    Else
                        ch = ch + 1
                    End If
                    printFont = New Font("Courier New", ww, FontStyle.Regular)

                End If

                ' Flushes the pending text and returns to regular style at the current size. The
                ' two lines adjusting ynewline cancel each other, so the vertical position is
                ' unchanged.
                If Mid(line, intWidth, 1) = Chr(17) Then


                    k = k + 1


                    If intWidth > ch Then


                        line1 = Mid(line, ch, intWidth - ch)

                        If FlgGrd = 1 Then
                            If Not (IndexMargin = 1) Then
                                ww = 800 / line.Length
                            Else
                                ww = 1140 / line.Length
                            End If
                            If ww > 10 Then
                                ww = 10
                            End If
                            linesPerPage = ww
                            printFont = New Font("Courier New", ww, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(line1, printFont, System.Drawing.Brushes.Black, StartPos, ynewline, New StringFormat)
                        StartPos = StartPos + (line1.Length + (line1.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)

                        ch = intWidth + 1


                    Else
                        ch = ch + 1
                    End If
                    printFont = New Font("Courier New", ww, FontStyle.Regular)

                    ynewline = ynewline - lineheight
                    ynewline = ynewline + lineheight

                End If

                ' Resets to 10-point regular; pending text before this marker is drawn at 6.5
                ' points, or at the scaled size when FlgGrd is 1, and text after it is back at
                ' 10-point regular.
                If Mid(line, intWidth, 1) = Chr(18) Then
                    m = 1
                    ww = 10
                    k = k + 1
                    printFont = New Font("Courier New", ww, FontStyle.Regular)
                    If intWidth > ch Then


                        line1 = Mid(line, ch, intWidth - ch)
                        ww = 6.5
                        printFont = New Font("Courier New", ww, FontStyle.Regular)


                        If FlgGrd = 1 Then
                            If Not (IndexMargin = 1) Then
                                ww = 800 / line.Length
                            Else
                                ww = 1140 / line.Length
                            End If
                            If ww > 10 Then
                                ww = 10
                            End If
                            linesPerPage = ww
                            printFont = New Font("Courier New", ww, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(line1, printFont, System.Drawing.Brushes.Black, StartPos, ynewline, New StringFormat)
                        StartPos = StartPos + (line1.Length + (line1.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)

                        ch = intWidth + 1


                    Else
                        ch = ch + 1
                    End If
                    ww = 10


                    printFont = New Font("Courier New", ww, FontStyle.Regular)
                End If


                ' Flushes the pending text and switches the following text to underline. The x
                ' advance here is character count times half the font height, without the 1.093
                ' factor used by Chr(15) to Chr(18).
                If Mid(line, intWidth, 1) = Chr(19) Then
                    k = k + 1


                    If intWidth > ch Then


                        line1 = Mid(line, ch, intWidth - ch)
                        If FlgGrd = 1 Then
                            If Not (IndexMargin = 1) Then
                                ww = 800 / line.Length
                            Else
                                ww = 1140 / line.Length
                            End If
                            If ww > 10 Then
                                ww = 10
                            End If
                            linesPerPage = ww
                            printFont = New Font("Courier New", ww, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(line1, printFont, System.Drawing.Brushes.Black, StartPos, ynewline, New StringFormat)

                        StartPos = StartPos + (line1.Length * (printFont.GetHeight(ev.Graphics) / 2))
                        ch = intWidth + 1


                    Else
                        ch = ch + 1
                    End If
                    printFont = New Font("Courier New", ww, FontStyle.Underline)

                End If

                ' Flushes the pending text and returns the following text to regular style at the
                ' current size.
                If Mid(line, intWidth, 1) = Chr(20) Then
                    k = k + 1
                    If intWidth > ch Then


                        line1 = Mid(line, ch, intWidth - ch)

                        If FlgGrd = 1 Then
                            If Not (IndexMargin = 1) Then
                                ww = 800 / line.Length
                            Else
                                ww = 1140 / line.Length
                            End If
                            If ww > 10 Then
                                ww = 10
                            End If
                            linesPerPage = ww
                            printFont = New Font("Courier New", ww, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(line1, printFont, System.Drawing.Brushes.Black, StartPos, ynewline, New StringFormat)

                        StartPos = StartPos + (line1.Length * (printFont.GetHeight(ev.Graphics) / 2))
                        ch = intWidth + 1


                    Else
                        ch = ch + 1
                    End If
                    printFont = New Font("Courier New", ww, FontStyle.Regular)

                End If

                ' Text after this marker is drawn at double the current size, and lineheight 35
                ' makes the next line start 35 units lower on the non-grid path. Example: size 10
                ' becomes 20. Unlike most markers, the scaled size here is not capped at 10, and
                ' yfirst keeps it for the next line's grid spacing.
                If Mid(line, intWidth, 1) = Chr(21) Then
                    k = k + 1
                    If intWidth > ch Then


                        line1 = Mid(line, ch, intWidth - ch)

                        If FlgGrd = 1 Then
                            If Not (IndexMargin = 1) Then
                                ww = 800 / line.Length
                            Else
                                ww = 1140 / line.Length
                            End If
                            linesPerPage = ww
                            printFont = New Font("Courier New", ww, FontStyle.Bold)
                        End If
                        yfirst = linesPerPage
                        ev.Graphics.DrawString(line1, printFont, System.Drawing.Brushes.Black, StartPos, ynewline, New StringFormat)

                        StartPos = StartPos + (line1.Length * (printFont.GetHeight(ev.Graphics) / 2))
                        ch = intWidth + 1


                    Else
                        ch = ch + 1
                    End If
                    ww = ww * 2
                    lineheight = 35
                    printFont = New Font("Courier New", ww, FontStyle.Regular)
                End If


                ' Text after this marker is drawn at half the current size; example: 20 becomes
                ' 10. yfirst keeps the size from before the scaled segment for the next line's
                ' grid spacing.
                If Mid(line, intWidth, 1) = Chr(22) Then
                    k = k + 1
                    If intWidth > ch Then


                        line1 = Mid(line, ch, intWidth - ch)

                        If FlgGrd = 1 Then
                            If Not (IndexMargin = 1) Then
                                ww = 800 / line.Length
                            Else
                                ww = 1140 / line.Length
                            End If
                            yfirst = linesPerPage
                            linesPerPage = ww
                            printFont = New Font("Courier New", ww, FontStyle.Bold)

                        End If
                        ev.Graphics.DrawString(line1, printFont, System.Drawing.Brushes.Black, StartPos, ynewline, New StringFormat)

                        StartPos = StartPos + (line1.Length * (printFont.GetHeight(ev.Graphics) / 2))
                        ch = intWidth + 1


                    Else
                        ch = ch + 1
                    End If
                    ww = ww / 2


                    printFont = New Font("Courier New", ww, FontStyle.Regular)
                End If


                ' Flushes the pending text, then the following text uses 5.5-point regular; the
                ' two ynewline lines cancel and leave the position unchanged.
                If Mid(line, intWidth, 1) = Chr(23) Then
                    k = k + 1
                    If intWidth > ch Then


                        line1 = Mid(line, ch, intWidth - ch)

                        If FlgGrd = 1 Then
                            If Not (IndexMargin = 1) Then
                                ww = 800 / line.Length
                            Else
                                ww = 1140 / line.Length
                            End If
                            If ww > 10 Then
                                ww = 10
                            End If
                            linesPerPage = ww
                            printFont = New Font("Courier New", ww, FontStyle.Bold)

                        End If

                        ev.Graphics.DrawString(line1, printFont, System.Drawing.Brushes.Black, StartPos, ynewline, New StringFormat)

                        StartPos = StartPos + (line1.Length + (line1.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)

                        ch = intWidth + 1


                    Else
                        ch = ch + 1
                    End If
                    ww = 5.5
                    printFont = New Font("Courier New", ww, FontStyle.Regular)

                    ynewline = ynewline - lineheight
                    ynewline = ynewline + lineheight

                End If

                ' Works like Chr(18), except that the pending text before the marker is drawn at
                ' 5.5 points when FlgGrd is not 1.
                If Mid(line, intWidth, 1) = Chr(24) Then
                    m = 1
                    ww = 10
                    k = k + 1
                    printFont = New Font("Courier New", ww, FontStyle.Regular)
                    If intWidth > ch Then


                        line1 = Mid(line, ch, intWidth - ch)
                        ww = 5.5
                        printFont = New Font("Courier New", ww, FontStyle.Regular)


                        If FlgGrd = 1 Then
                            If Not (IndexMargin = 1) Then
                                ww = 800 / line.Length
                            Else
                                ww = 1140 / line.Length

                            End If
                            If ww > 10 Then
                                ww = 10
                            End If
                            linesPerPage = ww
                            printFont = New Font("Courier New", ww, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(line1, printFont, System.Drawing.Brushes.Black, StartPos, ynewline, New StringFormat)
                        StartPos = StartPos + (line1.Length + (line1.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)

                        ch = intWidth + 1
                    Else
                        ch = ch + 1
                    End If
                    ww = 10
                    printFont = New Font("Courier New", ww, FontStyle.Regular)

                End If

            Next



            'Print remaining characters in the line.
            If intWidth > ch Then
                k = k + 1
                ' After the For loop intWidth is line.Length + 1, so this takes every character
                ' after the last marker. An empty line leaves intWidth and ch both at 1, so
                ' nothing is drawn, but the line still advances the y position.
                line1 = Mid(line, ch, intWidth - ch)
                If FlgGrd = 1 Then
                    If Not (IndexMargin = 1) Then
                        ww = 800 / line.Length
                    Else
                        ww = 1140 / line.Length
                    End If

                    If ww > 10 Then
                        ww = 10
                    End If
                    linesPerPage = ww
                    printFont = New Font("Courier New", ww, FontStyle.Bold)

                End If
                ev.Graphics.DrawString(line1, printFont, System.Drawing.Brushes.Black, StartPos, ynewline, New StringFormat)
                StartPos = StartPos + (line1.Length * (printFont.GetHeight(ev.Graphics) / 2))

                ch = intWidth + 1
            End If

            ' Carries this line's y position forward as the base for the next line's spacing.
            ysame = ynewline
            counter = counter + 1
        Loop

        ' Only the grid layout with landscape requested switches the printer's default page
        ' settings to landscape here.
        If FlgGrd = 1 Then
            If IndexMargin = 1 Then
                pd.PrinterSettings.DefaultPageSettings.Landscape = True
            End If

        End If
        ' A non-Nothing line means the loop stopped because of page space or a Chr(12) line, so
        ' another page is requested; reaching the end of the file ends the print job.
        If Not (line Is Nothing) Then
            ev.HasMorePages = True

        Else
            ev.HasMorePages = False
        End If

    End Sub

    ''' <summary>
    ''' Cuts the control into a left-pointing arrow by setting its Region to a curve through fixed
    ''' percentage points of its size. Example: for a 100 x 40 button the tip is at (0, 20), the
    ''' shaft runs from x 10 to 100 between y 4 and 36, and the lower barb reaches (40, 40).
    ''' AddCurve fits a smooth cardinal spline through the points, so the edges are rounded rather
    ''' than straight, and the ninth array element, left at (0, 0), is included in the curve.
    ''' </summary>
    Public Function BackArrow(ByVal button9 As Control) As Control
        On Error Resume Next


        Dim button As Control = button9

        Dim gph As New System.Drawing.Drawing2D.GraphicsPath
        Dim pnt(8) As System.Drawing.Point

        pnt(0).X = 0
        pnt(0).Y = button.Height / 2
        pnt(1).X = button.Width * 10 / 100
        pnt(1).Y = 0
        pnt(2).X = button.Width * 10 / 100
        pnt(2).Y = button.Height * 10 / 100
        pnt(3).X = button.Width
        pnt(3).Y = button.Height * 10 / 100
        pnt(4).X = button.Width
        pnt(4).Y = button.Height * 90 / 100
        pnt(5).X = button.Width * 10 / 100
        pnt(5).Y = button.Height * 90 / 100
        pnt(6).X = button.Width * 40 / 100
        pnt(6).Y = button.Height
        pnt(7).X = 0
        pnt(7).Y = button.Height / 2
        gph.AddCurve(pnt)

        ' Add the graphics path to the control's Region.
        button.Region = New Region(gph)
        ' Returns the same control whose Region was just set, so callers may ignore the result.
        Return button
    End Function

    ''' <summary>
    ''' Copies settings from many forms and the Pagesetting module into properties of cls2 before it
    ''' builds a report. Texts, check states and numbers are read at call time, so later edits on
    ''' the forms reach cls2 only when this runs again. Resold, Manuf, Purch, AselMon and AselQ get
    ''' fixed codes 0, 1, 2, 1 and 2 rather than form values.
    ''' </summary>
    Public Sub SetVarForClsDll()
        cls2.pagespagel = Pagesetting.pagelength
        cls2.retgrdVis = ReturnGrid.Visible
        cls2.SectionLabel16 = YearSummary.TextBox16.Text
        cls2.RegisterTitle9 = ReturnGrid.TextBox9.Text
        cls2.YearSectionCheck3 = YearSummary.CheckBox3.Checked
        cls2.RegisterCheck1 = ReturnGrid.CheckBox1.Checked
        cls2.YearSectionVisible = YearSummary.Visible

        cls2.YearSectionTitle9 = YearSummary.TextBox9.Text
        cls2.YearSectionTitle10 = YearSummary.TextBox10.Text
        cls2.RegisterTitle1 = ReturnGrid.TextBox1.Text
        cls2.PSLines = Pagesetting.lines
        cls2.StrDataDir = StartFrm.StrDataDir
        cls2.FinancialYear = StartFrm.yr
        cls2.PSTop = Pagesetting.top1
        cls2.pstopm = Pagesetting.topmargin
        cls2.PrintfRd1c = Printf.RadioButton1.Checked
        cls2.PrintfRd2c = Printf.RadioButton2.Checked
        cls2.PrintfRd3c = Printf.RadioButton3.Checked
        cls2.PrintfC1t = Printf.ComboBox1.Text
        cls2.PrintfC2t = Printf.ComboBox2.Text
        cls2.PrintfC1c = Printf.CheckBox1.Checked
        cls2.Printft1t = Printf.TextBox1.Text
        cls2.Printft4t = Printf.TextBox4.Text
        cls2.Printft2t = Printf.TextBox2.Text
        cls2.TitleT26t = title.TextBox26.Text
        cls2.Printft3t = Printf.TextBox3.Text
        cls2.PrintfRd7c = Printf.RadioButton7.Checked
        cls2.Resold = 0
        cls2.Manuf = 1
        cls2.Purch = 2
        cls2.SelectedTurnoverId = sturnover.TextBox11.Text
        cls2.FileMVis = FileManager.Visible
        cls2.FileWVis = FileWriter.Visible
        cls2.Form3V = Form3.view

        cls2.AssesWid = Assesses.Width
        cls2.AssesHt = Assesses.Height
        cls2.FileMV = FileManager.view
        cls2.FileWV = FileWriter.view
        cls2.LeftMargin = Pagesetting.leftmargin
        cls2.PsLpinch = Pagesetting.linepinch
        cls2.PageBreakFlag = Pagesetting.pbreak
        cls2.PsLeft1 = Pagesetting.left1
        cls2.AdcTitle2 = AuthDet.ComboBox2.Text
        cls2.AdcTitle1 = AuthDet.ComboBox1.Text
        cls2.AdtTitle1 = AuthDet.TextBox1.Text

        cls2.ExemptionId = exemp.TextBox1.Text
        cls2.extdidT = exemp.tdid.Text
        cls2.AdjustFlag210 = Assesses.flag210
        cls2.PFlagRep = Printf.FlagRep
        cls2.LumpSumId = lumpsum.TextBox1.Text
        cls2.RefundId = Refund.TextBox1.Text

        cls2.Challan1Index = Printf.ComboBox1.SelectedIndex
        cls2.Challan2Index = Printf.ComboBox2.SelectedIndex
        cls2.PartyReadCheck8 = Printf.RadioButton8.Checked
        cls2.ASPathBi = Assesses.SetPathBindingSource
        cls2.AsPathDs = Assesses.SetPathDs
        cls2.Aselrettype = Assessessel.rettype
        cls2.AselMon = 1
        cls2.Eptype = EasyPrint.type
        cls2.AselQ = 2
        cls2.ChallanId = Challan.TextBox11.Text
        cls2.IsPrd5Active = Printf.RadioButton5.Checked
        cls2.IsPrd4Active = Printf.RadioButton4.Checked
        cls2.SelectConnection = Assessessel.cn
        cls2.Arettype = Assesses.RetType
        cls2.CompanyFlag = Assesses.flagcom
        cls2.Sprett1t = sepreturn.TextBox1.Text
        cls2.ContractGrid = Printf.fggrid1
        cls2.NatureFlag1 = NatureFrm.CheckBox1.Checked
        cls2.NatureFlag2 = NatureFrm.CheckBox2.Checked
        cls2.NatureFlag3 = NatureFrm.CheckBox3.Checked
        cls2.NatureFlag4 = NatureFrm.CheckBox4.Checked
        cls2.NatureFlag5 = NatureFrm.CheckBox5.Checked
        cls2.NatureFlag6 = NatureFrm.CheckBox6.Checked
        cls2.NatureFlag7 = NatureFrm.CheckBox7.Checked
        cls2.NatureFlag8 = NatureFrm.CheckBox8.Checked
        cls2.NatureFlag9 = NatureFrm.CheckBox9.Checked
        cls2.NatureFlag10 = NatureFrm.CheckBox10.Checked
        cls2.NatureFlag11 = NatureFrm.CheckBox11.Checked
        cls2.NatureFlag12 = NatureFrm.CheckBox12.Checked
        cls2.NatureFlag13 = NatureFrm.CheckBox13.Checked
        cls2.NatureFlag14 = NatureFrm.CheckBox14.Checked
        cls2.NatureFlag15 = NatureFrm.CheckBox15.Checked
        cls2.CashSaleColumn1 = Commsel.c1
        cls2.CashSaleColumn2 = Commsel.c2
        cls2.CashSaleColumn3 = Commsel.c3
        cls2.CashSaleColumn4 = Commsel.c4
        cls2.CashSaleColumn5 = Commsel.c5
        cls2.CashSaleCheck1 = Commsel.CheckBox1.Checked
        cls2.recallflag = False
        ' Only one branch applies. When neither AddPrnt nor FillingDet is visible, ComprTyp,
        ' ArrDel and RecPr keep whatever cls2 held before; ComprTyp is set only from AddPrnt.
        If AddPrnt.Visible = True Then

            cls2.ComprTyp = AddPrnt.Comprs
            cls2.ArrDel = AddPrnt.ArSel
            cls2.RecPr = AddPrnt.RecPrnt

        ElseIf FillingDet.Visible = True Then

            cls2.ArrDel = FillingDet.ArSel
            cls2.RecPr = FillingDet.RecPrnt

        End If

        cls2.ArrDel1 = AssDet.ArSel
        cls2.RecArr = AssDet.RecPrnt
        cls2.SelectedMonth = Mon
        cls2.STover = AssDet.ArSTover
        cls2.SelectedYear = AssmentRep.AssYr

        ' GridFlag is set to 1, 2 or 3 from the Printf radio buttons when AuditForm is visible, to
        ' 4 or 5 from ReturnGrid.Chkty when the return grid is visible, and otherwise keeps its
        ' earlier value, as it also does when no listed radio button is checked or Chkty matches
        ' neither string.
        If AuditForm.Visible Then

            If Printf.RadioButton9.Checked Then
                cls2.GridFlag = 1
            ElseIf Printf.RadioButton10.Checked Then
                cls2.GridFlag = 2
            ElseIf Printf.RadioButton11.Checked Then
                cls2.GridFlag = 3
            End If

            cls2.PrnType = AuditForm.PrnType

        ElseIf ReturnGrid.Visible Then

            If ReturnGrid.Chkty = "Taxable" Then

                cls2.GridFlag = 4

            ElseIf ReturnGrid.Chkty = "Total" Then

                cls2.GridFlag = 5
            End If
        End If


    End Sub

    ''' <summary>
    ''' Cuts the control into a right-pointing arrow. Example: for a 100 x 40 button the shaft runs
    ''' from x 0 to 60 between y 16 and 24, the head spans y 0 to 40 at x 60, and the tip is at
    ''' (100, 20). As in BackArrow, the curve is smoothed and includes the unset last point at (0,
    ''' 0).
    ''' </summary>
    Public Function ForwardArrow(ByVal button9 As Control) As Control
        On Error Resume Next


        Dim button As Control = button9

        Dim gph As New System.Drawing.Drawing2D.GraphicsPath
        Dim pnt(8) As System.Drawing.Point

        pnt(0).X = 0
        pnt(0).Y = button.Height * 40 / 100
        pnt(1).X = button.Width * 60 / 100
        pnt(1).Y = button.Height * 40 / 100
        pnt(2).X = button.Width * 60 / 100
        pnt(2).Y = 0
        pnt(3).X = button.Width
        pnt(3).Y = button.Height / 2
        pnt(4).X = button.Width * 60 / 100
        pnt(4).Y = button.Height
        pnt(5).X = button.Width * 60 / 100
        pnt(5).Y = button.Height * 60 / 100
        pnt(6).X = 0
        pnt(6).Y = button.Height * 60 / 100
        pnt(7).X = 0
        pnt(7).Y = button.Height * 40 / 100
        gph.AddCurve(pnt)

        ' Add the graphics path to the control's Region.
        button.Region = New Region(gph)
        Return button
    End Function

    ''' <summary>
    ''' Cuts the control into a rounded six-sided badge using both percentage points and fixed pixel
    ''' offsets of 5 and 10. Example: for a 120 x 40 button the side tips are at (0, 20) and (120,
    ''' 20), the top peak at (60, 0) with shoulders at (36, 10) and (84, 10), and the bottom mirrors
    ''' the top. The last array element stays at (0, 0) and is part of the curve.
    ''' </summary>
    Public Function sixsides(ByVal button9 As Control) As Control
        On Error Resume Next
        Dim button As Control = button9

        Dim gph As New System.Drawing.Drawing2D.GraphicsPath
        Dim pnt(13) As System.Drawing.Point

        pnt(0).X = 0
        pnt(0).Y = button.Height / 2
        pnt(1).X = 5
        pnt(1).Y = button.Height / 2 - 5
        pnt(2).X = button.Width * 30 / 100
        pnt(2).Y = 10
        pnt(3).X = button.Width * 50 / 100
        pnt(3).Y = 0
        pnt(4).X = button.Width * 70 / 100
        pnt(4).Y = 10
        pnt(5).X = button.Width - 5
        pnt(5).Y = button.Height / 2 - 5
        pnt(6).X = button.Width
        pnt(6).Y = button.Height / 2
        pnt(7).X = button.Width - 5
        pnt(7).Y = button.Height / 2 + 5
        pnt(8).X = button.Width * 70 / 100
        pnt(8).Y = button.Height - 10
        pnt(9).X = button.Width * 50 / 100
        pnt(9).Y = button.Height
        pnt(10).X = button.Width * 30 / 100
        pnt(10).Y = button.Height - 10
        pnt(11).X = 5
        pnt(11).Y = button.Height / 2 + 5
        pnt(12).X = 0
        pnt(12).Y = button.Height / 2
        gph.AddCurve(pnt)

        ' Add the graphics path to the control's Region.
        button.Region = New Region(gph)
        Return button

    End Function


    ''' <summary>
    ''' Builds the column-selection grid: one row per column of grid1, with cell 0 checked and cell
    ''' 1 holding the header of the column shown at display position i. Item takes the column first
    ''' and the row second, and the selection grid must already have at least two columns.
    ''' </summary>
    Public Sub initflggrid(ByVal fggrid1 As DataGridView, ByVal grid1 As DataGridView)
        On Error Resume Next

        fggrid1.Rows.Clear()

        ' Rows.Add with a count adds that many empty rows in one call, so row i lines up with
        ' display position i.
        fggrid1.Rows.Add(grid1.Columns.Count)

        For i = 0 To grid1.Columns.Count - 1

            fggrid1.Item(0, i).Value = True

            fggrid1.Item(1, i).Value = grid1.Columns(displayindex(i, grid1)).HeaderText

        Next

    End Sub

    ''' <summary>
    ''' Builds a text report from the checked columns of grid1 through cls2's heading and cell
    ''' methods, using Width / 8 as the character width of each column. Headers longer than their
    ''' column are printed in slices over several lines, rows follow, and the result is written to
    ''' writefile.txt when flag is 1, otherwise to returnfile.txt.
    ''' </summary>
    Public Sub gridtorep(ByVal fggrid1 As DataGridView, ByVal grid1 As DataGridView, ByVal flag As Integer)
        On Error Resume Next

        Dim alignment, colval As String
        Dim colformat As Integer = 0
        Dim j As Integer
        Dim colnm As String
        Dim coleof, rowno As Integer
        Dim totpvalue As Integer
        Dim status, clmncnt As Integer

        Dim coltot As Integer
        Dim clngth As Integer = 0
        clmncnt = -1

        ' Counts the checked rows of the selection grid minus one, which is the number of
        ' separators needed between the chosen columns.
        For j = 0 To fggrid1.RowCount - 1

            If fggrid1.Item(0, j).Value = True Then

                clmncnt = clmncnt + 1

            End If

        Next

        ' Total width in characters is the separator count plus each checked column's width
        ' divided by 8. Example: three checked columns of 200, 160 and 80 pixels give 2 + 25 + 20
        ' + 10 = 57, which falls in class "N" with a page width of 78. Selection row j is matched
        ' to grid1.Columns(j) in collection order here.
        coltot = clmncnt

        For j = 0 To fggrid1.RowCount - 1

            If fggrid1.Item(0, j).Value = True Then

                coltot = coltot + (grid1.Columns(j).Width / 8)

            End If
        Next

        ' The width class picks the page width passed to cls2: up to 78 characters is "N", up to
        ' 133 is "C" and anything wider is "M" with 155. "C" and "M" rules below are wrapped in
        ' cls2's mode codes.
        If coltot <= 78 Then

            alignment = "N"
            totpvalue = 78

        ElseIf coltot > 78 And coltot <= 133 Then

            alignment = "C"
            totpvalue = 133

        Else
            alignment = "M"
            totpvalue = 155

        End If

        If flag = 1 Then

            cls2.setheadingforgrid(ReturnGrid.TextBox1.Text, totpvalue)

        Else

            cls2.setheadingforgrid("", totpvalue)

        End If

        ' The rule line is coltot - 2 dashes; example: 57 gives 55 dashes.
        If alignment = "C" Then
            cls2.addline1(Class1.cls2.CondenceOn & "".PadRight(coltot - 2, "-") & Class1.cls2.CondenceOff)
        ElseIf alignment = "M" Then
            cls2.addline1(Class1.cls2.Moreon & "".PadRight(coltot - 2, "-") & Class1.cls2.Moreoff)
        Else

            cls2.addline1("".PadRight(coltot - 2, "-"))

        End If


        Dim flgfirst As String = "T"

        clngth = 0
        status = -1
        ' Each pass writes one slice of every checked header at that column's width, with clngth
        ' as the slice number. The loop ends when a pass finds no header long enough to slice,
        ' because colformat stays 0, clngth stays equal to status and the Until test holds.
        ' Example: a 16-character header in a 10-character column gives Mid(header, 1, 10) on pass
        ' 0, Mid(header, 10, 10) on pass 1, and a blank on pass 2, which ends the loop.
        Do Until clngth = status

            status = clngth

            colformat = 0

            For j = 0 To grid1.Columns.Count - 1

                If fggrid1.Item(0, j).Value = True Then

                    If j < 2 Then

                        coleof = grid1.Columns(displayindex(j, grid1)).Width / 8

                    Else

                        coleof = grid1.Columns(displayindex(j, grid1)).Width / 8

                    End If

                    colnm = grid1.Columns(displayindex(j, grid1)).HeaderText

                    If clngth * coleof <= colnm.Length Then

                        If clngth = 0 Then

                            colnm = Mid(colnm, clngth * coleof + 1, coleof)

                        Else

                            colnm = Mid(colnm, clngth * coleof, coleof)


                        End If
                        colformat = 1

                    Else
                        colnm = ""
                    End If

                    cls2.settextforgrid(colnm, coleof, flgfirst, alignment, 2, coltot - 2)

                    flgfirst = "F"

                End If

            Next

            If colformat = 1 Then


                flgfirst = "T"
                clngth = clngth + 1

            End If

        Loop

        ' After the header passes, an empty entry flagged as first ("T") is sent to cls2 before
        ' the closing rule.
        cls2.settextforgrid("", 0, "T", alignment, 2, coltot - 2)


        If alignment = "C" Then
            cls2.addline1(Class1.cls2.CondenceOn & "".PadRight(coltot - 2, "-") & Class1.cls2.CondenceOff)
        ElseIf alignment = "M" Then
            cls2.addline1(Class1.cls2.Moreon & "".PadRight(coltot - 2, "-") & Class1.cls2.Moreoff)

        Else
            cls2.addline1("".PadRight(coltot - 2, "-"))

        End If


        ' Every row of grid1 is printed, taking values through displayindex. Cells whose value
        ' equals the text "12:00:00 AM" are printed as a single space; both flag branches apply
        ' the same test.
        For rowno = 0 To grid1.Rows.Count - 1

            flgfirst = "T"
            For j = 0 To grid1.Columns.Count - 1
                colval = ""

                If fggrid1.Item(0, j).Value = True Then

                    If j < 2 Then

                        coleof = grid1.Columns(displayindex(j, grid1)).Width / 8
                        colval = grid1.Item(displayindex(j, grid1), rowno).Value

                    Else

                        coleof = grid1.Columns(displayindex(j, grid1)).Width / 8

                        If flag = 1 Then
                            If grid1.Item(displayindex(j, grid1), rowno).Value <> "12:00:00 AM" Then
                                colval = grid1.Item(displayindex(j, grid1), rowno).Value
                            Else
                                colval = " "
                            End If
                        Else


                            If grid1.Item(displayindex(j, grid1), rowno).Value <> "12:00:00 AM" Then
                                colval = grid1.Item(displayindex(j, grid1), rowno).Value
                            Else
                                colval = " "
                            End If
                        End If

                    End If

                    cls2.settextforgrid(colval, coleof, flgfirst, alignment, 2, coltot - 2)

                    flgfirst = "F"

                End If

            Next

        Next


        ' WriteAllLines replaces any earlier file of the same name, so each run leaves only the
        ' latest report.
        If flag = 1 Then
            System.IO.File.WriteAllLines(My.Application.Info.DirectoryPath + "\writefile.txt", cls2.str)

        Else
            System.IO.File.WriteAllLines(My.Application.Info.DirectoryPath + "\returnfile.txt", cls2.str)

        End If
    End Sub

    ''' <summary>
    ''' Builds the year summary report. Column 0 of grid1 is a per-row checkbox: only rows with it
    ''' set are printed. Selection row j - 1 controls grid1 column j, and widths are Width / 6.66
    ''' rounded. A title line, the header block from gridhead, one line per checked row and a
    ''' closing rule are added to cls2, then written to writefile.txt when flag is 1, otherwise to
    ''' returnfile.txt.
    ''' </summary>
    Public Sub gridtorep1(ByVal fggrid1 As DataGridView, ByVal grid1 As DataGridView, ByVal flag As Integer)

        Dim alignment, colval As String
        Dim totchars As Integer
        Dim totcolsize(grid1.Columns.Count) As Integer
        Dim j As Integer
        Dim colwidth As Integer
        Dim coleof, rowno As Integer
        Dim totpvalue As Integer
        Dim clmncnt As Integer

        Dim strrow As String


        Dim coltot As Integer = 0
        Dim clngth As Integer = 0
        clmncnt = -1
        ' Resets cls2's continuation level and selects grid mode 1 before any line is added.
        cls2.ContinuationLevel = 0
        For j = 0 To fggrid1.RowCount - 1

            If fggrid1.Item(0, j).Value = True Then

                clmncnt = clmncnt + 1

            End If

        Next

        cls2.GridFlag = 1


        For j = 1 To grid1.Columns.Count - 1

            If fggrid1.Item(0, j - 1).Value = True Then

                ' Example: a 200-pixel column gives 200 / 6.66 ≈ 30.03, rounded to 30 characters.
                coltot = coltot + Math.Round(grid1.Columns(displayindex(j, grid1)).Width / 6.66)

            End If
        Next
        ' With the landscape option unchecked, the class limits are 78 and 133 characters;
        ' checked, they become 90 and 180, and the page widths become 100, 180 and 210.
        If YearSummary.CheckBox3.Checked = False Then
            If coltot <= 78 Then

                alignment = "N"
                totpvalue = 78

            ElseIf coltot > 78 And coltot <= 133 Then

                alignment = "C"
                totpvalue = 133

            Else
                alignment = "M"
                totpvalue = 155

            End If

        Else
            If coltot <= 90 Then

                alignment = "N"
                totpvalue = 100

            ElseIf coltot > 90 And coltot <= 180 Then

                alignment = "C"
                totpvalue = 180

            Else
                alignment = "M"
                totpvalue = 210

            End If


        End If

        ' Line and page counters in cls2 and Pagesetting start from zero so this report's
        ' pagination is not affected by an earlier one.
        cls2.lines = 0
        cls2.count = 1
        Pagesetting.lines = 0
        cls2.countline = 0


        If flag = 1 Then
            ' Titles longer than 39 characters are printed bold, shorter ones double width. The
            ' centring width is ((78 * coltot) - 2) / totpvalue; example: coltot 120 in class "C"
            ' gives (9360 - 2) / 133 ≈ 70.4.
            If YearSummary.TextBox1.Text.Trim.Length > 39 Then

                cls2.addline1(cls2.padcentre(cls2.BoldOn & YearSummary.TextBox1.Text & cls2.BoldOff, ((78 * coltot) - 2) / totpvalue))

            Else

                cls2.addline1(cls2.padcentre(cls2.DoubleWidthOn & YearSummary.TextBox1.Text & cls2.DoubleWidthOff, ((78 * coltot) - 2) / totpvalue))

            End If
        Else
            cls2.addline1(cls2.padcentre(" ", ((78 * coltot) - 2) / totpvalue))
        End If

        ' Writes the rule, one to three header lines and a second rule, using the same width class
        ' thresholds as the rows.
        gridhead(alignment, coltot, grid1, fggrid1, YearSummary.CheckBox3)

        Dim flgfirst As String

        For rowno = 0 To grid1.Rows.Count - 1
            colval = ""
            colwidth = 2
            flgfirst = "T"
            If grid1.Item(0, rowno).Value = True Then
                For j = 1 To grid1.Columns.Count - 1

                    coleof = 0
                    strrow = ""

                    If fggrid1.Item(0, j - 1).Value = True Then

                        If j < 2 Then

                            coleof = grid1.Columns(displayindex(j, grid1)).Width / 6.66
                            strrow = grid1.Item(displayindex(j, grid1), rowno).Value

                        Else

                            coleof = grid1.Columns(displayindex(j, grid1)).Width / 6.66

                            If flag = 1 Then
                                If IsDBNull(grid1.Item(displayindex(j, grid1), rowno).Value) = False Then
                                    If grid1.Item(displayindex(j, grid1), rowno).Value <> Nothing Then

                                        ' Columns whose data property name starts with one of
                                        ' these five prefixes, compared in upper case, are treated
                                        ' as amounts: the value is taken with ToString and
                                        ' colwidth 0 makes it right-aligned with padleft.
                                        If UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "PURCH" Or UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "SALES" Or UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "TAXPA" Or UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "TAXCR" Or UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "NETTA" Or UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "TAXPA" Then

                                            strrow = grid1.Item(displayindex(j, grid1), rowno).Value.ToString()
                                            colwidth = 0
                                        Else
                                            ' Values whose text is "12:00:00 AM" are printed as a
                                            ' single space; other values are left-aligned with
                                            ' padright.
                                            If grid1.Item(displayindex(j, grid1), rowno).Value.ToString() = "12:00:00 AM" Then
                                                strrow = " "
                                            Else
                                                strrow = grid1.Item(displayindex(j, grid1), rowno).Value

                                            End If

                                        End If

                                    End If
                                End If
                            Else

                                If UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "PURCH" Or UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "SALES" Or UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "TAXPA" Or UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "TAXCR" Or UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "NETTA" Or UCase(Mid(grid1.Columns(displayindex(j, grid1)).DataPropertyName, 1, 5)) = "TAXPA" Then

                                    strrow = grid1.Item(displayindex(j, grid1), rowno).Value
                                    colwidth = 0

                                Else

                                    If grid1.Item(displayindex(j, grid1), rowno).Value = "12:00:00 AM" Then
                                        strrow = " "
                                    Else
                                        strrow = grid1.Item(displayindex(j, grid1), rowno).Value

                                    End If


                                End If
                            End If

                        End If

                        ' Each cell adds a "|" separator and its padded text; an empty value adds
                        ' spaces of the column width so later columns stay aligned.
                        If colwidth = 0 Then

                            colval = colval & "|" & cls2.padleft(strrow, coleof)

                        Else
                            If Not (strrow = Nothing) Then
                                colval = colval & "|" & cls2.padright(strrow, coleof)
                            Else
                                colval = colval & "|" & Space(coleof)
                            End If

                        End If
                        flgfirst = "F"
                    End If


                Next

                ' Row length plus one for the closing "|" that WrtGrdLine adds; the last printed
                ' row's value sets the length of the bottom rule, and it stays 0 when no row is
                ' checked.
                totchars = colval.Length + 1
                WrtGrdLine(colval, YearSummary.CheckBox3)

            End If
        Next
        GrdLine(totchars, YearSummary.CheckBox3)

        If flag = 1 Then
            System.IO.File.WriteAllLines(My.Application.Info.DirectoryPath + "\writefile.txt", cls2.str)

        Else
            System.IO.File.WriteAllLines(My.Application.Info.DirectoryPath + "\returnfile.txt", cls2.str)

        End If


    End Sub

    ''' <summary>
    ''' Closes a row with "|" and, when the row is wider than a plain line, wraps it in cls2's
    ''' condensed or wider mode codes. Limits are 78 and 133 characters without the landscape option
    ''' and 90 and 180 with it; example: a 100-character row on a portrait report is condensed.
    ''' </summary>
    Public Sub WrtGrdLine(ByVal RowTxt As String, ByVal ChkBox As CheckBox)


        If ChkBox.Checked = False Then
            If RowTxt.Length <= 78 Then
                RowTxt = RowTxt & "|"
            ElseIf RowTxt.Length > 78 And RowTxt.Length <= 133 Then

                RowTxt = cls2.CondenceOn & RowTxt & "|" & cls2.CondenceOff

            Else

                RowTxt = cls2.Moreon & RowTxt & "|" & cls2.Moreoff

            End If
        Else
            If RowTxt.Length <= 90 Then
                RowTxt = RowTxt & "|"
            ElseIf RowTxt.Length > 90 And RowTxt.Length <= 180 Then

                RowTxt = cls2.CondenceOn & RowTxt & "|" & cls2.CondenceOff

            Else

                RowTxt = cls2.Moreon & RowTxt & "|" & cls2.Moreoff

            End If

        End If

        If Not (RowTxt.Trim() = "") Then

            cls2.addline1(RowTxt)

        End If

    End Sub

    ''' <summary>
    ''' Adds a rule of totchars dashes, wrapped in the same mode codes WrtGrdLine would use for a
    ''' row of that length. "-".PadRight(n) yields n dashes, or a single dash when n is 1 or less.
    ''' </summary>
    Public Sub GrdLine(ByVal totchars As Integer, ByVal ChkBox As CheckBox)

        If ChkBox.Checked = False Then

            If totchars <= 78 Then
                cls2.addline1("-".PadRight(totchars, "-"c))
            ElseIf totchars > 78 And totchars <= 133 Then
                cls2.addline1(cls2.CondenceOn & "-".PadRight(totchars, "-"c) & cls2.CondenceOff)

            Else
                cls2.addline1(cls2.Moreon & "-".PadRight(totchars, "-"c) & cls2.Moreoff)

            End If

        Else
            If totchars <= 90 Then
                cls2.addline1("-".PadRight(totchars, "-"c))
            ElseIf totchars > 90 And totchars <= 180 Then
                cls2.addline1(cls2.CondenceOn & "-".PadRight(totchars, "-"c) & cls2.CondenceOff)

            Else
                cls2.addline1(cls2.Moreon & "-".PadRight(totchars, "-"c) & cls2.Moreoff)

            End If

        End If

    End Sub

    ''' <summary>
    ''' Builds the return grid report and always writes returnfile.txt. The title comes from
    ''' ReturnGrid.Label5 in bold. Column 0 is always printed; every other column j - 1 is printed
    ''' when selection row j - 1 is checked, and cells are read by collection position, while
    ''' gridhead reads headers through displayindex.
    ''' </summary>
    Public Sub gridtorep2(ByVal fggrid1 As DataGridView, ByVal grid1 As DataGridView)

        On Error Resume Next

        Dim alignment, colval As String
        Dim totchars As Integer
        Dim totcolsize(grid1.Columns.Count) As Integer
        Dim j As Integer
        Dim colwidth As Integer
        Dim coleof, rowno As Integer
        Dim totpvalue As Integer
        Dim clmncnt As Integer

        Dim strrow As String
        Dim flgfirst As String


        Dim coltot As Integer
        Dim clngth As Integer = 0
        clmncnt = -1
        cls2.ContinuationLevel = 0
        For j = 0 To fggrid1.RowCount - 1

            If fggrid1.Item(0, j).Value = True Then

                clmncnt = clmncnt + 1

            End If

        Next

        cls2.GridFlag = 1


        coltot = 0

        For j = 1 To grid1.Columns.Count - 1

            If fggrid1.Item(0, j - 1).Value = True Then

                ' Widths are not rounded one by one here; each sum is converted back to Integer
                ' when assigned, which rounds the running total. Example: adding 200 / 6.66 ≈
                ' 30.03 to 0 gives 30.
                coltot = coltot + grid1.Columns(displayindex(j, grid1)).Width / 6.66

            End If
        Next
        If ReturnGrid.CheckBox1.Checked = False Then
            If coltot <= 78 Then

                alignment = "N"
                totpvalue = 78

            ElseIf coltot > 78 And coltot <= 133 Then

                alignment = "C"
                totpvalue = 133

            Else
                alignment = "M"
                totpvalue = 155

            End If

        Else
            If coltot <= 90 Then

                alignment = "N"
                totpvalue = 100

            ElseIf coltot > 90 And coltot <= 180 Then

                alignment = "C"
                totpvalue = 180

            Else
                alignment = "M"
                totpvalue = 210


            End If

        End If

        cls2.lines = 0
        cls2.count = 1
        Pagesetting.lines = 0
        cls2.countline = 0


        ' The centring width ((totpvalue * coltot) - 2) / totpvalue is just under coltot; example:
        ' coltot 100 with totpvalue 133 gives about 99.98.
        cls2.addline1(cls2.padcentre(cls2.BoldOn & ReturnGrid.Label5.Text & cls2.BoldOff, ((totpvalue * coltot) - 2) / totpvalue))

        gridhead(alignment, coltot, grid1, fggrid1, ReturnGrid.CheckBox1)

        For rowno = 0 To grid1.Rows.Count - 1

            colval = ""
            colwidth = 2
            flgfirst = "T"
            ' The loop runs to Columns.Count so that j - 1 covers every column; j = 1 handles
            ' column 0, which is printed whatever the selection grid says.
            For j = 1 To grid1.Columns.Count

                coleof = 0
                strrow = ""

                If j = 1 Then

                    coleof = grid1.Columns(j - 1).Width / 6.66
                    strrow = grid1.Item(j - 1, rowno).Value

                    If Not (strrow = Nothing) Then
                        colval = colval & "|" & cls2.padright(strrow, coleof)
                    Else
                        colval = colval & "|" & Space(coleof)
                    End If
                Else

                    If fggrid1.Item(0, j - 1).Value = True Then

                        If j < 2 Then

                            coleof = grid1.Columns(j - 1).Width / 6.66
                            strrow = grid1.Item(j - 1, rowno).Value

                        Else

                            coleof = grid1.Columns(j - 1).Width / 6.66


                            ' Amount columns are recognised here by their header text, compared in
                            ' upper case on the first five or seven characters, and are
                            ' right-aligned.
                            If UCase(Mid(grid1.Columns(j - 1).HeaderText, 1, 5)) = "PURCH" Or _
                            UCase(Mid(grid1.Columns(j - 1).HeaderText, 1, 5)) = "SALES" Or _
                            UCase(Mid(grid1.Columns(j - 1).HeaderText, 1, 7)) = "TAX PAY" Or _
                            UCase(Mid(grid1.Columns(j - 1).HeaderText, 1, 5)) = "TAX C" Or _
                            UCase(Mid(grid1.Columns(j - 1).HeaderText, 1, 5)) = "NET T" Or _
                             UCase(Mid(grid1.Columns(j - 1).HeaderText, 1, 7)) = "TAX PAI" Then


                                strrow = grid1.Item(j - 1, rowno).Value
                                colwidth = 0
                            Else

                                ' Values whose text is exactly "12:00:00" are printed as a single
                                ' space; any other value resets colwidth to 2 so it is
                                ' left-aligned.
                                If grid1.Item(j - 1, rowno).Value <> "12:00:00" Then
                                    strrow = grid1.Item(j - 1, rowno).Value
                                    colwidth = 2
                                Else
                                    strrow = " "
                                End If

                            End If

                            If colwidth = 0 Then

                                colval = colval & "|" & cls2.padleft(strrow, coleof)

                            Else
                                If Not (strrow = Nothing) Then
                                    colval = colval & "|" & cls2.padright(strrow, coleof)
                                Else
                                    colval = colval & "|" & Space(coleof)
                                End If

                            End If
                        End If
                    End If
                End If
                flgfirst = "F"
                ' Recomputed after every column, so after the last one it holds the full row
                ' length plus one for the closing bar.
                totchars = colval.Length + 1
            Next

            WrtGrdLine(colval, ReturnGrid.CheckBox1)

        Next

        GrdLine(totchars, ReturnGrid.CheckBox1)


        System.IO.File.WriteAllLines(My.Application.Info.DirectoryPath + "\returnfile.txt", cls2.str)


    End Sub


    ''' <summary>
    ''' Maps a display position to the index of the column shown there, searching columns 1 upward.
    ''' When nothing matches, the function returns 0, the default of its Integer result, which is
    ''' column 0's index.
    ''' </summary>
    Public Function displayindex(ByVal index As Integer, ByVal grid1 As DataGridView) As Integer
        On Error Resume Next

        For k = 1 To grid1.Columns.Count - 1

            If grid1.Columns(k).DisplayIndex = index Then
                Return k
            End If
        Next k

    End Function

    ''' <summary>
    ''' Runs strgrd on cn and loads its result into dt. The statement is executed once by
    ''' ExecuteNonQuery and again by Fill. Fill opens a closed connection and closes it again
    ''' afterwards, so the load can still work when cn is closed and the ExecuteNonQuery error is
    ''' skipped by On Error Resume Next.
    ''' </summary>
    Public Sub filltable(ByVal cn As OleDbConnection, ByVal dt As DataTable, ByVal strgrd As String)
        On Error Resume Next

        cmdtb.Dispose()
        datb.Dispose()
        cmdtb = New OleDbCommand
        cmdtb.Connection = cn
        datb = New OleDbDataAdapter
        cmdtb.CommandText = strgrd
        cmdtb.ExecuteNonQuery()
        datb.SelectCommand = cmdtb

        ' Clearing first makes the new rows replace the old ones rather than being appended; the
        ' table's columns are kept.
        dt.Clear()
        datb.Fill(dt)


    End Sub

    ''' <summary>
    ''' Disposes both the private set used by setdataconn and the public set used by setcon. The
    ''' fields still refer to the disposed objects until setnewconn or setcon creates new ones.
    ''' </summary>
    Public Sub closeconn()
        On Error Resume Next
        bi.Dispose()
        ds.Dispose()
        da.Dispose()
        cmd.Dispose()
        cn.Dispose()


        bi1.Dispose()
        ds1.Dispose()
        da1.Dispose()
        cmd1.Dispose()
        cn1.Dispose()

    End Sub

    ''' <summary>
    ''' Builds a LIKE prefix filter for a WHERE clause. Rows after the first are joined with cond,
    ''' which defaults to "AND". Example: txt "Aname", col1 "AB'C", cond "" and rowno 2 give " AND
    ''' Aname Like 'AB''C%'".
    ''' </summary>
    Public Function setquery1(ByVal txt As String, ByVal col1 As String, ByVal cond As String, ByVal rowno As Integer) As String
        On Error Resume Next
        If cond = "" Then
            cond = "AND"
        End If


        If rowno > 0 Then
            setquery1 = " " & cond & " " & txt & " Like '" & QuoteLiteral(col1) & "%'"

        Else
            setquery1 = " " & txt & " Like '" & QuoteLiteral(col1) & "%'"

        End If

    End Function

    ''' <summary>
    ''' Doubles single quotes so the value stays inside one quoted SQL literal; Nothing becomes an
    ''' empty string.
    ''' </summary>
    Private Function QuoteLiteral(ByVal value As String) As String
        If value Is Nothing Then
            Return ""
        End If
        Return value.Replace("'", "''")
    End Function

    ''' <summary>
    ''' Builds one filter condition, joined with cond for rows after the first. With no second value
    ''' it is a prefix match using the operator text in YearSummary.lk, or ISNULL(txt) when col1 is
    ''' ".". With a second value it is a range from col1 to secval; col1 starting with "DUE" is
    ''' instead inserted unquoted and lower-cased as the right side of a &gt;= comparison.
    ''' </summary>
    Public Function setquery(ByVal txt As String, ByVal col1 As String, ByVal secval As String, ByVal cond As String, ByVal rowno As Integer) As String
        On Error Resume Next
        Dim lk As String = YearSummary.lk
        If cond = "" Then
            cond = "AND"
        End If


        If rowno > 0 Then


            If secval = "" Then

                If Not col1 = "." Then

                    setquery = " " & cond & " " & txt & " " & lk & " '" & QuoteLiteral(col1) & "%'"

                Else

                    setquery = " " & cond & " " & "ISNULL(" & txt & ")"

                End If

            Else
                If Not (Mid(col1, 1, 3) = "DUE") Then

                    ' The "%" is kept inside both range literals. Example: txt "Aname", col1 "A"
                    ' and secval "C" give " AND Aname >= 'A%' AND Aname <= 'C%'".
                    setquery = " " & cond & " " & txt & " >= '" & QuoteLiteral(col1) & "%' AND " & txt & " <= '" & QuoteLiteral(secval) & "%'"

                Else

                    setquery = " " & cond & " " & txt & " >= " & LCase(col1) & ""

                End If

            End If

        Else

            If secval = "" Then

                If Not col1 = "." Then

                    setquery = " " & txt & " " & lk & " '" & QuoteLiteral(col1) & "%'"
                Else
                    setquery = " " & "ISNULL(" & txt & ")"
                End If

            Else
                If Not (Mid(col1, 1, 3) = "DUE") Then

                    setquery = " " & txt & " >= '" & QuoteLiteral(col1) & "%' AND " & txt & " <= '" & QuoteLiteral(secval) & "%'"

                Else

                    setquery = " " & txt & " >= " & LCase(col1) & ""


                End If

            End If

        End If

    End Function

    ''' <summary>
    ''' Gives setdataconn a fresh connection, command, adapter and data set, so ds.Tables(0)
    ''' afterwards is the table just loaded rather than an earlier one.
    ''' </summary>
    Public Sub setnewconn()
        On Error Resume Next
        bi.Dispose()
        ds.Dispose()
        da.Dispose()
        cmd.Dispose()
        cn.Dispose()

        bi = New BindingSource
        ds = New DataSet
        da = New OleDbDataAdapter
        cmd = New OleDbCommand
        cn = New OleDbConnection
    End Sub

    ''' <summary>
    ''' Loads the macros table from the year's Assesses.mdb, works out the current folder id, and
    ''' fills macrodef. For each macros row it opens the database file named in column 2 under that
    ''' folder, loads the table named in column 3, and stores column 1 as the macro name and the
    ''' first row's field named in column 4 as its value.
    ''' </summary>
    Public Sub setcon()
        On Error Resume Next

        Dim p As Integer
        bi1.Dispose()
        ds1.Dispose()
        da1.Dispose()
        cmd1.Dispose()
        cn1.Dispose()

        bi1 = New BindingSource
        ds1 = New DataSet
        da1 = New OleDbDataAdapter
        cmd1 = New OleDbCommand
        cn1 = New OleDbConnection

        ' Path layout: data directory, then "Data", then the year, then Assesses.mdb.
        cn1.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\Assesses.mdb"
        cn1.Open()
        cmd1 = New OleDbCommand
        cmd1.Connection = cn1

        cmd1.CommandText = "select * from macros"
        cmd1.ExecuteNonQuery()
        da1.SelectCommand = cmd1
        da1.Fill(ds1, "macros")
        bi1.DataSource = ds1
        bi1.DataMember = "macros"

        bi1.MoveFirst()

        ' Starts with three rows and two columns. ReDim Preserve can only change the last
        ' dimension, which here is the macro column, so each pass adds a column after writing
        ' column d - 1; after n macros the second dimension's upper bound is n + 1.
        ReDim macrodef(2, 1)

        d = 1

        ' When the Assesses form is hidden, the folder id comes from the assessee chosen by name
        ' in FileWriter's combo box; if no row matches, FileWriter.id keeps its previous value.
        If Assesses.Visible = False Then

            FileWriter.dn = FileWriter.ComboBox3.Text
            FileWriter.find = FileWriter.AssessesBindingSource.Find("Aname", FileWriter.dn)

            If Not (FileWriter.find = -1) Then

                FileWriter.id = FileWriter.Assessesds.Tables(0).Rows(FileWriter.find).Item("id")


            End If

            did = FileWriter.id

        Else
            did = Assessessel.id
        End If
        For p = 0 To bi1.Count - 1

            setdataconn(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & did & "\" & ds1.Tables(0).Rows(p)(2), ds1.Tables(0).Rows(p)(3))

            macrodef(0, d - 1) = ds1.Tables(0).Rows(p)(1)
            ' Reads the value from the ds that setdataconn just filled. If that load failed, ds
            ' has no table, the error is skipped by On Error Resume Next, and this macro's value
            ' stays unset.
            macrodef(1, d - 1) = ds.Tables(0).Rows(0).Item(ds1.Tables(0).Rows(p)(4))

            d = d + 1
            ReDim Preserve macrodef(2, d)

        Next

    End Sub

    ''' <summary>
    ''' Loads the whole of tablename from the Jet database at datapath into the shared ds and binds
    ''' bi to it. Any failure is swallowed, leaving ds empty. The connection stays open after Fill
    ''' until the next setnewconn or closeconn disposes it.
    ''' </summary>
    Public Sub setdataconn(ByVal datapath As String, ByVal tablename As String)

        setnewconn()
        Try
            cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & datapath
            cn.Open()
            cmd = New OleDbCommand
            cmd.Connection = cn


            cmd.CommandText = "select * from " & tablename
            cmd.ExecuteNonQuery()
            da.SelectCommand = cmd
            da.Fill(ds, tablename)
            bi.DataSource = ds
            bi.DataMember = tablename

        Catch ex As Exception


        End Try
    End Sub

    ''' <summary>
    ''' Returns 1 for character codes 48 to 57, 65 to 91 and 97 to 122, or 46, 8 or 13, and 0 for
    ''' any other code. And binds tighter than Or, so each pair of bounds forms one range; example:
    ''' 70 gives 1 and 32 gives 0.
    ''' </summary>
    Public Function alphanumber(ByVal no As Integer) As Integer
        On Error Resume Next

        If no > 47 And no < 58 Or no > 64 And no < 92 Or no > 96 And no < 123 Or no = 46 Or no = 8 Or no = 13 Then
            no = 1
        Else
            no = 0

        End If
        Return no

    End Function


    ''' <summary>
    ''' Returns 1 for codes 48 to 57, 46, 8 or 13, and 0 otherwise; example: 50 gives 1 and 65 gives
    ''' 0.
    ''' </summary>
    Public Function numbercheck(ByVal no As Integer) As Integer
        On Error Resume Next

        If no > 47 And no < 58 Or no = 46 Or no = 8 Or no = 13 Then
            no = 1
        Else
            no = 0

        End If
        Return no

    End Function


    ''' <summary>
    ''' Handles KeyDown for decimal input: keys outside the listed navigation and editing keys are
    ''' suppressed unless they are top-row digits (48 to 57), keypad digits (96 to 105) or the
    ''' keypad decimal key. Returns True when the key was suppressed; keys in the list fall through
    ''' and return False, the default result.
    ''' </summary>
    Public Function OnlyDecNumber(ByVal e As System.Windows.Forms.KeyEventArgs) As Boolean
        On Error Resume Next

        If Not e.KeyCode = System.Windows.Forms.Keys.Left And _
        Not e.KeyCode = System.Windows.Forms.Keys.Right And _
        Not e.KeyCode = System.Windows.Forms.Keys.Alt And _
        Not e.KeyCode = System.Windows.Forms.Keys.Back And _
        Not e.KeyCode = System.Windows.Forms.Keys.ControlKey And _
             Not e.KeyCode = System.Windows.Forms.Keys.Home And _
             Not e.KeyCode = System.Windows.Forms.Keys.End And _
             Not e.KeyCode = System.Windows.Forms.Keys.Escape And _
        Not e.KeyCode = System.Windows.Forms.Keys.NumLock Then
            If Not ((e.KeyCode >= 48 And e.KeyCode <= 57) Or _
                    (e.KeyCode >= 96 And e.KeyCode <= 105) Or _
                     e.KeyCode = System.Windows.Forms.Keys.Decimal) Then

                e.SuppressKeyPress = True

                Return True
            Else
                Return False
            End If
        Else

        End If


    End Function

    ''' <summary>
    ''' Same rule as OnlyDecNumber, but Decimal and Delete are also passed through untouched, so the
    ''' only keys suppressed are those outside the list that are not top-row or keypad digits.
    ''' </summary>
    Public Function OnlyNumber(ByVal e As System.Windows.Forms.KeyEventArgs) As Boolean

        On Error Resume Next

        If Not e.KeyCode = System.Windows.Forms.Keys.Decimal And Not e.KeyCode = System.Windows.Forms.Keys.Delete And Not e.KeyCode = System.Windows.Forms.Keys.Left And _
       Not e.KeyCode = System.Windows.Forms.Keys.Right And _
       Not e.KeyCode = System.Windows.Forms.Keys.Alt And _
       Not e.KeyCode = System.Windows.Forms.Keys.Back And _
       Not e.KeyCode = System.Windows.Forms.Keys.ControlKey And _
            Not e.KeyCode = System.Windows.Forms.Keys.Home And _
            Not e.KeyCode = System.Windows.Forms.Keys.End And _
            Not e.KeyCode = System.Windows.Forms.Keys.Escape And _
       Not e.KeyCode = System.Windows.Forms.Keys.NumLock Then
            If Not ((e.KeyCode >= 48 And e.KeyCode <= 57) Or _
                    (e.KeyCode >= 96 And e.KeyCode <= 105)) Then

                e.SuppressKeyPress = True

                Return True
            Else
                Return False
            End If
        Else

        End If


    End Function

    ''' <summary>
    ''' Rounds a numeric string according to the option in the first row of the assessee's settings:
    ''' 1 rounds up, 0 rounds down, 2 rounds to the nearest whole number with Math.Round's
    ''' round-half-to-even rule, and without any settings row it keeps two decimals. Example: "12.5"
    ''' gives 13, 12, 12 and 12.5 respectively. Val turns non-numeric text into 0.
    ''' </summary>
    Public Function valconv(ByVal dval As String) As String
        On Error Resume Next
        Dim rounds As String = CStr(Math.Round(Val(dval), 2))

        If Assesses.SetPathBindingSource.Count > 0 Then
            If Assesses.SetPathDs.Tables(0).Rows(0).Item("optn") = 1 Then
                rounds = CStr(Math.Ceiling(Val(dval)))
            ElseIf Assesses.SetPathDs.Tables(0).Rows(0).Item("optn") = 0 Then
                rounds = CStr(Math.Floor(Val(dval)))
            ElseIf Assesses.SetPathDs.Tables(0).Rows(0).Item("optn") = 2 Then
                rounds = CStr(Math.Round(Val(dval)))
            End If
        End If

        Return rounds

    End Function

    ''' <summary>
    ''' Turns a macro tag into its text. Printer codes are returned from cls2 only when con is 1,
    ''' otherwise the tag is returned unchanged. Address and commodity tags load tables from the
    ''' assessee's Assesses_Master.mdb through setdataconn, so they need the folder id set by
    ''' setcon. Any other tag is looked up in macrodef, and an unknown tag returns Nothing. cls2 is
    ''' re-created and set up for document or plain output on every call.
    ''' </summary>
    Public Function checkMacro(ByVal macro As String, ByVal filestate As String, ByVal con As Integer) As String
        On Error Resume Next
        Dim i As Integer
        Dim pgbr As String = Chr(12)
        cls2.create_connection()
        If filestate = "doc" Then
            cls2.setwindowsvariable()
        Else
            cls2.initlize()
        End If
        Select Case macro
            Case "<BON>"
                If con = 1 Then
                    checkMacro = cls2.BoldOn
                Else
                    checkMacro = "<BON>"


                End If
            Case "<BOFF>"
                If con = 1 Then
                    checkMacro = cls2.BoldOff
                Else
                    checkMacro = "<BOFF>"
                End If
            Case "<CON>"
                If con = 1 Then
                    checkMacro = cls2.CondenceOn
                Else
                    checkMacro = "<CON>"
                End If
            Case "<COFF>"
                If con = 1 Then
                    checkMacro = cls2.CondenceOff
                Else
                    checkMacro = "<COFF>"


                End If
            Case "<UON>"
                If con = 1 Then
                    checkMacro = cls2.UnderlineOn
                Else
                    checkMacro = "<UON>"
                End If
            Case "<UOFF>"
                If con = 1 Then
                    checkMacro = cls2.UnderlineOff
                Else
                    checkMacro = "<UOFF>"
                End If

            Case "<DON>"
                If con = 1 Then
                    checkMacro = cls2.DoubleWidthOn
                Else
                    checkMacro = "<DON>"
                End If

            Case "<DOFF>"
                If con = 1 Then
                    checkMacro = cls2.DoubleWidthOff

                Else
                    checkMacro = "<DOFF>"

                End If
            Case "<PAGEBREAK>"
                If con = 1 Then
                    checkMacro = pgbr
                Else
                    checkMacro = "<PAGEBREAK>"
                End If

            Case "<DATE>"
                ' Formats the current date with a three-letter month, comma-separated day and
                ' year, padded to 12 characters.
                checkMacro = Format(StartFrm.CurrDate, "MMM,dd,yyyy").PadRight(12)

            Case "<DADD1>"
                setdataconn(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & did & "\Assesses_Master.mdb", "Assesses_Master")
                checkMacro = ds.Tables(0).Rows(0).Item("rbfno") + "," + ds.Tables(0).Rows(0).Item("building")

            Case "<DADD2>"
                setdataconn(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & did & "\Assesses_Master.mdb", "Assesses_Master")
                checkMacro = ds.Tables(0).Rows(0).Item("rsl") + "," + ds.Tables(0).Rows(0).Item("postoffice")
            Case "<DADD3>"
                setdataconn(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & did & "\Assesses_Master.mdb", "Assesses_Master")
                checkMacro = ds.Tables(0).Rows(0).Item("city") + "," + ds.Tables(0).Rows(0).Item("district")
            Case "<COMM1>"
                ' Each commodity tag reloads the Commodities table and takes comprn from row 0 to
                ' row 4 in table order; a table with fewer rows gives an error that On Error
                ' Resume Next skips, leaving the result unset.
                setdataconn(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & did & "\Assesses_Master.mdb", "Commodities")
                checkMacro = ds.Tables(0).Rows(0).Item("comprn")

            Case "<COMM2>"
                setdataconn(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & did & "\Assesses_Master.mdb", "Commodities")
                checkMacro = ds.Tables(0).Rows(1).Item("comprn")

            Case "<COMM3>"
                setdataconn(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & did & "\Assesses_Master.mdb", "Commodities")
                checkMacro = ds.Tables(0).Rows(2).Item("comprn")

            Case "<COMM4>"
                setdataconn(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & did & "\Assesses_Master.mdb", "Commodities")
                checkMacro = ds.Tables(0).Rows(3).Item("comprn")

            Case "<COMM5>"
                setdataconn(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & did & "\Assesses_Master.mdb", "Commodities")
                checkMacro = ds.Tables(0).Rows(4).Item("comprn")

            Case Else

                For i = 0 To (macrodef.Length - 1) / 2

                    ' Matches the tag against row 0 of each macro column. "<DNAME>" values are
                    ' padded to 25 characters and "<FIRM>" values are passed through cls2.status;
                    ' others are returned as stored.
                    If macrodef(0, i) = macro Then

                        If macro = "<DNAME>" Then

                            Return macrodef(1, i).PadRight(25)

                        ElseIf macro = "<FIRM>" Then

                            Return cls2.status(macrodef(1, i))

                        Else

                            Return macrodef(1, i)


                        End If


                    End If

                Next

        End Select


    End Function

    ''' <summary>
    ''' Refreshes the report copies under c:\report: deletes the three old files, then copies the
    ''' current assessee's master database, the year's commodity database and the bank database
    ''' there. Deleting first matters because My.Computer.FileSystem.CopyFile without the overwrite
    ''' argument throws when the target exists. Each copy has its own Try, so one missing or locked
    ''' file does not stop the others; Dir returns an empty string when a file is absent.
    ''' </summary>
    Public Sub setdata()

        Try
            If Not (Dir("c:\report\reportmain.mdb", FileAttribute.Normal) = "") Then
                My.Computer.FileSystem.DeleteFile("c:\report\reportmain.mdb")
            End If
            If Not (Dir("c:\report\reportcomm.mdb", FileAttribute.Normal) = "") Then
                My.Computer.FileSystem.DeleteFile("c:\report\reportcomm.mdb")
            End If
            If Not (Dir("c:\report\reportbank.mdb", FileAttribute.Normal) = "") Then
                My.Computer.FileSystem.DeleteFile("c:\report\reportbank.mdb")
            End If


        Catch ex As Exception

        End Try

        Try
            If Not (Dir(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb", FileAttribute.Normal) = "") Then
                My.Computer.FileSystem.CopyFile(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb", "c:\report\reportmain.mdb")

            End If

        Catch ex As Exception

        End Try

        Try
            If Not (Dir(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\commodity_master.mdb", FileAttribute.Normal) = "") Then
                My.Computer.FileSystem.CopyFile(StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\commodity_master.mdb", "c:\report\reportcomm.mdb")
            End If

        Catch ex As Exception

        End Try

        Try

            If Not (Dir(StartFrm.StrDataDir & "\Data\bank_master.mdb", FileAttribute.Normal) = "") Then
                My.Computer.FileSystem.CopyFile(StartFrm.StrDataDir & "\Data\bank_master.mdb", "c:\report\reportbank.mdb")
            End If
        Catch ex As Exception

        End Try

    End Sub

    ''' <summary>
    ''' Writes the header block for gridtorep1 and gridtorep2: a rule, up to three header lines and
    ''' a second rule. Headers longer than their column are split into pieces, amount columns are
    ''' right-aligned and others left-aligned, and the second and third lines are written only when
    ''' they contain some text.
    ''' </summary>
    Public Sub gridhead(ByVal ptch As String, ByVal totchars As Integer, ByVal grid1 As DataGridView, ByVal fggrid1 As DataGridView, ByVal ChkBox As CheckBox)

        On Error Resume Next

        Dim colwidth(grid1.Columns.Count) As Integer
        Dim colnames(2) As String
        Dim flgconvert As Boolean = True
        Dim colformat As Integer
        Dim flgfirst As String = "T"
        Dim flgXtra As Integer = 0
        Dim i, startindex As Integer
        Dim colname(2), colhead(2), testval(2) As String
        Dim slashindex, closeind As Integer
        Dim openind As String
        Dim totgridline As Integer = 0

        Dim allcolname As String

        Dim str As String

        colnames = New String(2) {}

        flgfirst = "T"

        colformat = 0
        colhead(0) = ""
        colhead(1) = ""
        colhead(2) = ""

        ' With the return grid visible, position 0 is included and selection row i - 1 is read for
        ' it; otherwise the loop starts at 1 like gridtorep1.
        startindex = IIf(ReturnGrid.Visible = True, 0, 1)
        For i = startindex To grid1.Columns.Count - 1

            colnames = New String(2) {}

            colnames(0) = ""
            colnames(1) = ""
            colnames(2) = ""

            str = 0

            If fggrid1.Item(0, i - 1).Value = True Then

                If i < 2 Then

                    colformat = grid1.Columns(displayindex(i, grid1)).Width / 6.66

                Else

                    colformat = grid1.Columns(displayindex(i, grid1)).Width / 6.66

                End If

                allcolname = grid1.Columns(displayindex(i, grid1)).HeaderText


                If allcolname.Trim.Length > colformat Then

                    openind = "("

                    ' The split looks for "(" from index 1, falling back to a space. Example: "Tax
                    ' Paid" in a 5-character column has no "(", the space at 3 gives "Tax", no
                    ' further space is found, and the rest becomes Substring(4, 8 - 3 - 1), which
                    ' is "Paid".
                    slashindex = allcolname.IndexOf(openind, 1)

                    If slashindex = -1 Then

                        openind = " "
                        slashindex = allcolname.IndexOf(openind, 1)

                    End If

                    If slashindex = -1 Then

                        colnames(0) = allcolname


                    Else

                        colnames(0) = allcolname.Substring(0, slashindex)

                        closeind = allcolname.IndexOf(openind, slashindex + 1)

                        If Not (closeind = -1) Then

                            colnames(1) = allcolname.Substring(slashindex + 1, closeind)

                            slashindex = allcolname.IndexOf(openind, closeind + 1)

                            If Not (slashindex = -1) Then

                                colnames(2) = allcolname.Substring(closeind + 1, slashindex)

                            Else

                                colnames(2) = allcolname.Substring(closeind + 1, allcolname.Length - colnames(1).ToString().Length - 1)

                            End If

                        Else

                            colnames(1) = allcolname.Substring(slashindex + 1, allcolname.Length - colnames(0).ToString().Length - 1)

                        End If

                    End If

                Else

                    colnames(0) = allcolname

                End If

                startindex = 2

                ' Amount columns are recognised by the first five characters of their data
                ' property name in upper case, as in gridtorep1.
                If UCase(Mid(grid1.Columns(displayindex(i, grid1)).DataPropertyName, 1, 5)) = "PURCH" Or _
                UCase(Mid(grid1.Columns(displayindex(i, grid1)).DataPropertyName, 1, 5)) = "SALES" Or _
                UCase(Mid(grid1.Columns(displayindex(i, grid1)).DataPropertyName, 1, 5)) = "TAXPA" Or _
                UCase(Mid(grid1.Columns(displayindex(i, grid1)).DataPropertyName, 1, 5)) = "TAXCR" Or _
                UCase(Mid(grid1.Columns(displayindex(i, grid1)).DataPropertyName, 1, 5)) = "NETTA" Or _
                UCase(Mid(grid1.Columns(displayindex(i, grid1)).DataPropertyName, 1, 5)) = "TAXPA" Then



                    If Not (colnames(0).Length = colformat) Then

                        colhead(0) = colhead(0) & "|" & cls2.padleft(colnames(0), colformat)
                        colhead(1) = colhead(1) & "|" & cls2.padleft(colnames(1), colformat)
                        colhead(2) = colhead(2) & "|" & cls2.padleft(colnames(2), colformat)
                    Else

                        colhead(0) = colhead(0) & "|" & colnames(0).PadLeft(colformat)
                        colhead(1) = colhead(1) & "|" & colnames(1).PadLeft(colformat)
                        colhead(2) = colhead(2) & "|" & colnames(2).PadLeft(colformat)
                    End If
                Else
                    If Not (allcolname = Nothing) Then

                        colhead(0) = colhead(0) & "|" & cls2.padright(colnames(0), colformat)
                        colhead(1) = colhead(1) & "|" & cls2.padright(colnames(1), colformat)
                        colhead(2) = colhead(2) & "|" & cls2.padright(colnames(2), colformat)
                    Else
                        colhead(0) = colhead(0) & "|" & Space(colformat)
                        colhead(1) = colhead(1) & "|" & Space(colformat)
                        colhead(2) = colhead(2) & "|" & Space(colformat)

                    End If
                End If
                flgfirst = "F"
            End If
        Next

        ' Both rules take the first header line's length plus one, matching the closing "|" that
        ' WrtGrdLine adds.
        If flgconvert Then
            totgridline = colhead(0).ToString().Length + 1
            GrdLine(totgridline, ChkBox)
            flgconvert = False
        End If

        WrtGrdLine(colhead(0), ChkBox)

        If Not colhead(1).Replace("|", "").Trim = "" Then

            WrtGrdLine(colhead(1), ChkBox)

        End If

        If Not colhead(2).Replace("|", "").Trim = "" Then

            WrtGrdLine(colhead(2), ChkBox)

        End If

        If flgXtra = 1 Then

            flgfirst = "T"

        End If

        GrdLine(totgridline, ChkBox)

    End Sub

    ''' <summary>
    ''' Shortens each path part longer than eight characters to its first six characters plus "~1".
    ''' cnt counts characters since the last "\" or ".", and on the ninth the last two collected
    ''' characters are replaced by "~1" and the rest of that part is skipped up to the next "\".
    ''' Example: "C:\Documents\a.txt" becomes "C:\Docume~1\a.txt". When no "\" follows, everything
    ''' after the shortened part, an extension included, is dropped.
    ''' </summary>
    Public Function RetDosName(ByVal Name As String) As String

        Dim NewName As String
        Dim cnt, pos, templen As Integer

        templen = pos
        cnt = 0
        NewName = ""

        For pos = 1 To Name.Length

            cnt = cnt + 1
            If Mid(Name, pos, 1) = "\" Or _
                            Mid(Name, pos, 1) = "." Then

                templen = pos + 1
                cnt = 0

            End If
            If cnt = 9 Then

                NewName = Mid(NewName, 1, NewName.Length - 2)

                NewName = NewName + "~1"

                ' The loop stops one character before the next "\", so the For loop's own step
                ' lands on the separator and copies it.
                While pos <= Name.Length

                    pos = pos + 1
                    If Not Mid(Name, pos, 1) = "\" Then

                    Else

                        pos = pos - 1

                        Exit While

                    End If

                End While

            Else

                NewName = NewName + Mid(Name, pos, 1)

            End If

        Next


        Return NewName

    End Function


End Class
