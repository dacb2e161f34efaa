' Prints a text stream page by page, and manages the OLE DB objects that hold the page-setup and
' printer-code tables of a Jet database. The page handler reads lines from the shared
' streamToPrint reader and cuts each line at embedded control characters 15 through 24. It draws
' the pieces in Courier New, changing style and size between them. Page position, font scaling and
' orientation depend on class-level settings such as GridFlag, LeftMargin, pstopm and several
' visibility and check flags. create_connection opens the shared _connection that resetbind
' queries, so it must run first; both methods throw away and rebuild their adapters, data sets and
' binding sources.
Imports System.IO
Imports System.IO.Ports
Imports VB = Microsoft.VisualBasic
Imports System.Data.SqlClient
Imports System.Math
Imports System.Drawing.Printing
Imports System.Drawing
Imports System.Data.OleDb
Imports System.Windows.Forms

Partial Public Class ReturnPrinter
    ''' <summary>
    ''' Handles one PrintPage event by drawing lines from the current position of streamToPrint. It
    ''' stops when the next baseline would pass the page limit, when a form-feed line is read, or
    ''' when the stream ends, then sets HasMorePages from whether the last read returned Nothing.
    ''' The reader is shared and only moves forward, so each call continues where the previous page
    ''' stopped.
    ''' </summary>
    Sub pd_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim sngFntOld As Single
        Dim left As Integer
        Dim line As String
        Dim sngFnt As Single
        Dim sngFntPrev As Single
        Dim sngLin As Single
        Dim i As Integer
        Dim intSkp As Integer
        Dim intCon As Integer
        Dim marginLeft As Single
        Dim topMargin As Single
        Dim yPos As Single
        Dim linesPerPage As Single = 0
        Dim count As Integer
        Dim fh As Single = 0
        ' Stays 0 unless one of the two flag combinations below sets it; 1 selects the wider grid
        ' scaling constant and landscape orientation.
        Dim intProFlag As Integer

        count = 0

        ' Setup margin
        marginLeft = ev.MarginBounds.Left
        topMargin = ev.MarginBounds.Top
        line = Nothing

        ' Set intProFlag to 1 for proportional printing
        If YearSectionVisible = True Then
            ' Only the first visible section is checked: when YearSectionVisible is True the
            ' register flags are ignored, even if YearSectionCheck3 is off.
            If YearSectionCheck3 = True Then
                intProFlag = 1
            End If
        ElseIf retgrdVis = True Then
            If RegisterCheck1 = True Then
                intProFlag = 1
            End If
        End If

        ' Caluculate the number of lines per page.
        linesPerPage = ev.MarginBounds.Height
        ' The limit adds the bottom margin coordinate to the margin height. For a margin box from
        ' 100 to 1000 the loop runs while the baseline is below 900 + 1000 + topMargin.
        linesPerPage = linesPerPage + ev.MarginBounds.Bottom

        ' Setup left and top margin.
        If FileMVis = False And FileWVis = False Then
            ' LeftMargin is scaled by 11 per unit and pstopm by one standard row of 15.73, so
            ' pstopm = 2 starts the page 31.46 units down. When either FileMVis or FileWVis is
            ' True, fixed offsets of 55 and 20 are used instead.
            marginLeft = (LeftMargin * 11)
            topMargin = (pstopm * 15.73)
        Else
            marginLeft = 55
            topMargin = 20
        End If

        ' Print each line of the file.
        yPos = topMargin
        fh = yPos
        ' 15.73 is the default row advance. fh is the baseline of the row about to be drawn and
        ' yPos is the row last drawn, so the first line lands one advance below topMargin.
        sngLin = 15.73
        sngFntPrev = 0
        ' Checked before each read, so another line is read and drawn whenever the previous
        ' baseline is still inside the limit.
        Do While (fh < linesPerPage + topMargin)
            line = streamToPrint.ReadLine()
            If line Is Nothing Then
                Exit Do
            End If
            Dim lineOrg As String = line
            Dim acl As Integer = 1
            Dim intSpc As Single
            intSpc = printFont.GetHeight(ev.Graphics) / 2
            left = marginLeft
            sngFnt = printFont.Size
            ' Outside grid mode fh uses sngLin as the previous row left it (35 after a Chr(&H15)
            ' code), then resets it to 15.73. In grid mode the advance follows the previous row's
            ' font size, scaled so that 9 points gives 15.73: a size of 8 gives 8 * 15.73 / 9,
            ' about 13.98. sngFntOld, set around the double-size codes, takes priority over
            ' sngFntPrev.
            If GridFlag <> 1 Then
                fh = yPos + sngLin
                sngLin = 15.73
            Else
                If sngFntPrev = 0 Then
                    sngLin = 15.73
                Else
                    If sngFntOld = 0 Then
                        sngLin = (sngFntPrev * 15.73) / 9
                    Else
                        sngLin = (sngFntOld * 15.73) / 9
                    End If
                End If
                fh = yPos + sngLin
            End If
            ' Cleared so that the next row's spacing reflects only sizes chosen on this row.
            sngFntPrev = 0
            sngFntOld = 0
            ' A line made only of a form feed ends the page without drawing. Because line is then
            ' not Nothing, another page is requested and printing resumes with the following line.
            If line = vbFormFeed Then
                Exit Do
            End If
            left = marginLeft

            ' Walks the line one character at a time, with acl marking the 1-based start of text
            ' not yet drawn. At each recognised control code, the text from acl up to the code is
            ' drawn in the current printFont and left moves past it. acl then jumps past the code,
            ' so the code itself is never printed. When the code sits at acl and nothing is
            ' pending, acl just steps over it. The font is then switched for the text that
            ' follows.
            For i = 1 To line.Length
                ' Chr(15) draws any pending text, then makes the following text bold at sngFnt.
                If Mid(line, i, 1) = Chr(15) Then
                    intSkp = i + 1
                    If i > acl Then
                        lineOrg = Mid(line, acl, i - acl)
                        ' Grid mode sizes each segment from the length of the whole line, control
                        ' characters included, so the full line fits a fixed width. A
                        ' 100-character line gives 800 / 100 = 8 points; the proportional constant
                        ' gives 1140 / 100 = 11.4, which is capped to 10.
                        If GridFlag = 1 Then
                            If intProFlag <> 1 Then
                                sngFnt = 800 / line.Length
                            Else
                                sngFnt = 1140 / line.Length
                            End If
                            If sngFnt > 10 Then
                                sngFnt = 10
                            End If
                            sngFntPrev = sngFnt
                            printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(lineOrg, printFont, Brushes.Black, left, fh, New StringFormat())
                        ' The advance is estimated, not measured: each character counts as half
                        ' the font height plus 9.3 percent. Ten characters at a height of 12 move
                        ' left by (10 + 0.93) * 6 = 65.58.
                        left = left + ((lineOrg.Length + (lineOrg.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2))
                        acl = i + 1
                    Else
                        acl = acl + 1
                    End If
                    printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                End If
                ' Chr(16) draws pending text and returns to regular style at the current size. Its
                ' width estimate uses i - acl, which equals the segment length.
                If Mid(line, i, 1) = Chr(16) Then
                    If i > acl Then
                        lineOrg = Mid(line, acl, i - acl)
                        If GridFlag = 1 Then
                            If intProFlag <> 1 Then
                                sngFnt = 800 / line.Length
                            Else
                                sngFnt = 1140 / line.Length
                            End If
                            If sngFnt > 10 Then
                                sngFnt = 10
                            End If
                            sngFntPrev = sngFnt
                            printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(lineOrg, printFont, Brushes.Black, left, fh, New StringFormat())
                        left = left + ((lineOrg.Length + ((i - acl) * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2))
                        acl = i + 1
                    Else
                        acl = acl + 1
                    End If
                    printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                End If
                ' Chr(17) draws pending text the same way and switches to regular style; the two
                ' fh statements leave the baseline where it was.
                If Mid(line, i, 1) = Chr(17) Then
                    intSkp = intSkp + 1
                    If i > acl Then
                        lineOrg = Mid(line, acl, i - acl)
                        If GridFlag = 1 Then
                            If intProFlag <> 1 Then
                                sngFnt = 800 / line.Length
                            Else
                                sngFnt = 1140 / line.Length
                            End If
                            If sngFnt > 10 Then
                                sngFnt = 10
                            End If
                            sngFntPrev = sngFnt
                            printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(lineOrg, printFont, Brushes.Black, left, fh, New StringFormat())
                        left = left + ((lineOrg.Length + (lineOrg.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2))
                        acl = i + 1
                    Else
                        acl = acl + 1
                    End If
                    printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                    fh = fh - sngLin
                    fh = fh + sngLin
                End If
                ' Chr(&H12) draws pending text at 6.5 points outside grid mode, then resets to
                ' 10-point regular for what follows.
                If Mid(line, i, 1) = Chr(&H12) Then
                    intCon = 1
                    sngFnt = 10
                    intSkp = intSkp + 1
                    printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                    If i > acl Then
                        lineOrg = Mid(line, acl, i - acl)
                        sngFnt = 6.5
                        printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                        If GridFlag = 1 Then
                            If intProFlag <> 1 Then
                                sngFnt = 800 / line.Length
                            Else
                                sngFnt = 1140 / line.Length
                            End If
                            If sngFnt > 10 Then
                                sngFnt = 10
                            End If
                            sngFntPrev = sngFnt
                            printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(lineOrg, printFont, Brushes.Black, left, fh, New StringFormat())
                        left = left + ((lineOrg.Length + (lineOrg.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2))
                        acl = i + 1
                    Else
                        acl = acl + 1
                    End If
                    sngFnt = 10
                    printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                End If
                ' Chr(&H13) draws pending text with a width estimate that has no 9.3 percent
                ' padding, then underlines the following text.
                If Mid(line, i, 1) = Chr(&H13) Then
                    intSkp = intSkp + 1
                    If i > acl Then
                        lineOrg = Mid(line, acl, i - acl)
                        If GridFlag = 1 Then
                            If intProFlag <> 1 Then
                                sngFnt = 800 / line.Length
                            Else
                                sngFnt = 1140 / line.Length
                            End If
                            If sngFnt > 10 Then
                                sngFnt = 10
                            End If
                            sngFntPrev = sngFnt
                            printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(lineOrg, printFont, Brushes.Black, left, fh, New StringFormat())
                        left = left + (lineOrg.Length * (printFont.GetHeight(ev.Graphics) / 2))
                        acl = i + 1
                    Else
                        acl = acl + 1
                    End If
                    printFont = New Font("Courier New", sngFnt, FontStyle.Underline)
                End If
                ' Chr(&H14) draws pending text and ends underlining by returning to regular style.
                If Mid(line, i, 1) = Chr(&H14) Then
                    intSkp = intSkp + 1
                    If i > acl Then
                        lineOrg = Mid(line, acl, i - acl)
                        If GridFlag = 1 Then
                            If intProFlag <> 1 Then
                                sngFnt = 800 / line.Length
                            Else
                                sngFnt = 1140 / line.Length
                            End If
                            If sngFnt > 10 Then
                                sngFnt = 10
                            End If
                            sngFntPrev = sngFnt
                            printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(lineOrg, printFont, Brushes.Black, left, fh, New StringFormat())
                        left = left + (lineOrg.Length * (printFont.GetHeight(ev.Graphics) / 2))
                        acl = i + 1
                    Else
                        acl = acl + 1
                    End If
                    printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                End If
                ' Chr(&H15) differs from the other codes: its grid size has no 10-point cap. The
                ' size in effect is kept in sngFntOld for the next row's spacing. The following
                ' text is then drawn at twice the size (10 points becomes 20), and the next row is
                ' pushed down by 35 instead of 15.73.
                If Mid(line, i, 1) = Chr(&H15) Then
                    intSkp = intSkp + 1
                    If i > acl Then
                        lineOrg = Mid(line, acl, i - acl)
                        If GridFlag = 1 Then
                            If intProFlag <> 1 Then
                                sngFnt = 800 / line.Length
                            Else
                                sngFnt = 1140 / line.Length
                            End If
                            sngFntPrev = sngFnt
                            printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                        End If
                        sngFntOld = sngFntPrev
                        ev.Graphics.DrawString(lineOrg, printFont, Brushes.Black, left, fh, New StringFormat())
                        left = left + (lineOrg.Length * (printFont.GetHeight(ev.Graphics) / 2))
                        acl = i + 1
                    Else
                        acl = acl + 1
                    End If
                    sngFnt = sngFnt * 2
                    sngLin = 35
                    printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                End If
                ' Chr(&H16) draws pending text, moves the previous grid size into sngFntOld, and
                ' halves the size for the following text. A 20-point run started by Chr(&H15)
                ' therefore returns to 10.
                If Mid(line, i, 1) = Chr(&H16) Then
                    intSkp = intSkp + 1
                    If i > acl Then
                        lineOrg = Mid(line, acl, i - acl)
                        If GridFlag = 1 Then
                            If intProFlag <> 1 Then
                                sngFnt = 800 / line.Length
                            Else
                                sngFnt = 1140 / line.Length
                            End If
                            sngFntOld = sngFntPrev
                            sngFntPrev = sngFnt
                            printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(lineOrg, printFont, Brushes.Black, left, fh, New StringFormat())
                        left = left + (lineOrg.Length * (printFont.GetHeight(ev.Graphics) / 2))
                        acl = i + 1
                    Else
                        acl = acl + 1
                    End If
                    sngFnt = sngFnt / 2
                    printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                End If
                ' Chr(&H17) draws pending text and sets a small 5.5-point regular font for what
                ' follows; the baseline does not move.
                If Mid(line, i, 1) = Chr(&H17) Then
                    intSkp = intSkp + 1
                    If i > acl Then
                        lineOrg = Mid(line, acl, i - acl)
                        If GridFlag = 1 Then
                            If intProFlag <> 1 Then
                                sngFnt = 800 / line.Length
                            Else
                                sngFnt = 1140 / line.Length
                            End If
                            If sngFnt > 10 Then
                                sngFnt = 10
                            End If
                            sngFntPrev = sngFnt
                            printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(lineOrg, printFont, Brushes.Black, left, fh, New StringFormat())
                        left = left + ((lineOrg.Length + (lineOrg.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2))
                        acl = i + 1
                    Else
                        acl = acl + 1
                    End If
                    sngFnt = 5.5
                    printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                    fh = fh - sngLin
                    fh = fh + sngLin
                End If

                ' Chr(&H18) works like Chr(&H12), except that pending text is drawn at 5.5 points
                ' before the size returns to 10.
                If Mid(line, i, 1) = Chr(&H18) Then
                    intCon = 1
                    sngFnt = 10
                    intSkp = intSkp + 1
                    printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                    If i > acl Then
                        lineOrg = Mid(line, acl, i - acl)
                        sngFnt = 5.5
                        printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                        If GridFlag = 1 Then
                            If intProFlag <> 1 Then
                                sngFnt = 800 / line.Length
                            Else
                                sngFnt = 1140 / line.Length
                            End If
                            If sngFnt > 10 Then
                                sngFnt = 10
                            End If
                            sngFntPrev = sngFnt
                            printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(lineOrg, printFont, Brushes.Black, left, fh, New StringFormat())
                        left = left + ((lineOrg.Length + (lineOrg.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2))
                        acl = i + 1
                    Else
                        acl = acl + 1
                    End If
                    sngFnt = 10
                    printFont = New Font("Courier New", sngFnt, FontStyle.Regular)
                End If
            Next
            ' After the loop i equals line.Length + 1, so this draws whatever follows the last
            ' control code, or the whole line if it has none. For A B Chr(15) C D, the loop draws
            ' AB and this step draws CD from position 4. An empty line leaves i = 1 = acl, so
            ' nothing is drawn, but the row still advances.
            If i > acl Then
                intSkp = intSkp + 1
                lineOrg = Mid(line, acl, i - acl)
                If GridFlag = 1 Then
                    If intProFlag <> 1 Then
                        sngFnt = 800 / line.Length
                    Else
                        sngFnt = 1140 / line.Length
                    End If
                    If sngFnt > 10 Then
                        sngFnt = 10
                    End If
                    sngFntPrev = sngFnt
                    printFont = New Font("Courier New", sngFnt, FontStyle.Bold)
                End If
                ev.Graphics.DrawString(lineOrg, printFont, Brushes.Black, left, fh, New StringFormat())
                left = left + (lineOrg.Length * (printFont.GetHeight(ev.Graphics) / 2))
                acl = i + 1
            End If
            ' The row just drawn becomes the base for the next row's advance.
            yPos = fh
            count = count + 1
        Loop

        ' Landscape is set on the printer's default page settings only after this page's text has
        ' been drawn.
        If GridFlag = 1 Then
            If intProFlag = 1 Then
                PrintDocument.PrinterSettings.DefaultPageSettings.Landscape = True
            End If
        End If

        ' If more lines exist, print another page.
        If Not line Is Nothing Then
            ' When the loop stops on the page limit or a form feed, line still holds text, so
            ' another page is requested; only an exhausted stream ends the job. If the stream runs
            ' out just after the last row that fits, the next call reads Nothing straight away and
            ' finishes.
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False
        End If
    End Sub
    ''' <summary>
    ''' Rebuilds the Codes objects on the already open _connection and refills them with every row
    ''' of Codes. Unlike create_connection it catches nothing, so a closed connection or a missing
    ''' table raises to the caller. A new BindingSource replaces the old one, so anything bound to
    ''' it must be pointed at the new instance.
    ''' </summary>
    Sub resetbind()
        _assessAdapter.Dispose()
        _assessDataSet.Dispose()
        _assessBinding.Dispose()
        _assessCommand.Dispose()
        _assessAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessBinding = New System.Windows.Forms.BindingSource
        _assessDataSet = New System.Data.DataSet
        _assessCommand = New System.Data.OleDb.OleDbCommand
        'For the codes table 


        _assessCommand.Connection = _connection
        _assessCommand.CommandText = "select * from Codes"
        ' Runs the select once by itself; Fill below runs it again to load the rows.
        _assessCommand.ExecuteNonQuery()
        _assessAdapter.SelectCommand = _assessCommand
        _assessAdapter.Fill(_assessDataSet, "Codes")
        _assessBinding.DataSource = _assessDataSet
        _assessBinding.DataMember = "Codes"
    End Sub
    ''' <summary>
    ''' Throws away every adapter, data set, binding source and command, then reopens _connection on
    ''' setup.mdb under StrDataDir\Data. It makes sure the pagesetup and codes tables exist and
    ''' loads both into fresh binding sources. Each stage has its own Try with an empty Catch, so a
    ''' failure is silent and later stages still run. If the open fails, the bindings end up empty.
    ''' </summary>
    Sub create_connection()
        _bindingSource.Dispose()
        _dataSet.Dispose()
        _adapter.Dispose()
        cmd.Dispose()
        _assessAdapter.Dispose()
        _assessDataSet.Dispose()
        _assessBinding.Dispose()
        _assessCommand.Dispose()
        ' The connection is closed here, and again inside the Try, because its connection string
        ' can only be changed while it is closed.
        _connection.Close()
        _bindingSource = New System.Windows.Forms.BindingSource
        _dataSet = New System.Data.DataSet
        _adapter = New System.Data.OleDb.OleDbDataAdapter
        cmd = New System.Data.OleDb.OleDbCommand
        _assessAdapter = New System.Data.OleDb.OleDbDataAdapter
        _assessBinding = New System.Windows.Forms.BindingSource
        _assessDataSet = New System.Data.DataSet
        _assessCommand = New System.Data.OleDb.OleDbCommand
        ' connection open
        Try
            _connection.Close()
            _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;" & "Data Source=" & StrDataDir & "\Data\setup.mdb"
            _connection.Open()
        Catch ex As Exception
        End Try

        'For the  pagesetup  table   only  
        Try
            cmd.Connection = _connection
            ' On an existing database this create fails because the table is already there, and
            ' the empty Catch lets execution go on to the load.
            cmd.CommandText = "create table pagesetup([lineinch] integer,[pagelen] integer,[top] integer,[left] integer,[break] text,[export] text)"
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
        Try

            ' A new command object is used for the pagesetup query.
            cmd = New System.Data.OleDb.OleDbCommand
            cmd.Connection = _connection
            cmd.CommandText = "select * from pagesetup"
            cmd.ExecuteNonQuery()
            _adapter.SelectCommand = cmd
            _adapter.Fill(_dataSet, "pagesetup")
            _bindingSource.DataSource = _dataSet
            _bindingSource.DataMember = "pagesetup"
        Catch ex As Exception
        End Try
        Try

            _assessCommand.Connection = _connection
            ' The create and the seeding inserts share one Try. When codes already exists the
            ' create throws and none of the inserts run, so the default rows are written only when
            ' the table is first made. If an insert fails partway, the rows after it are skipped.
            _assessCommand.CommandText = "create table codes ([code] integer,[Desc] text,[on1] text,[on2] text,[on3] text,[on4] text,[off1] text,[off2] text,[off3] text,[off4] text)"
            _assessCommand.ExecuteNonQuery()
            ' Each row pairs a code number and description with four on values and four off
            ' values, stored as given.
            _assessCommand.CommandText = "insert into codes values('1','Initialize','27','116','1','0','0','0','0','0')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('2','Left Margin','0','0','0','0','-1','-1','-1','-1')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('3','Top Margin','0','0','0','0','-1','-1','-1','-1')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('4','Page Length','0','0','0','0','-1','-1','-1','-1')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('5','Skip Over Performance','0','0','0','0','-1','-1','-1','-1')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('6','Bold','27','71','0','0','27','72','0','0')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('7','Italic','27','4','0','0','27','5','0','0')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('8','Condence','27','15','0','0','18','0','0','0')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('9','Underline','27','45','49','0','27','45','48','0')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('10','Reverse','0','0','0','0','0','0','0','0')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('11','Double Width','27','87','49','0','27','87','48','0')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('12','Super Script','0','0','0','0','0','0','0','0')"
            _assessCommand.ExecuteNonQuery()
            _assessCommand.CommandText = "insert into codes values('13','More Condence','27','77','27','15','18','27','80','0')"
            _assessCommand.ExecuteNonQuery()
        Catch ex As Exception

        End Try


        Try

            ' A fresh command replaces the one used for the inserts before Codes is loaded into
            ' the new data set.
            _assessCommand = New System.Data.OleDb.OleDbCommand
            _assessCommand.Connection = _connection
            _assessCommand.CommandText = "select * from Codes"
            _assessCommand.ExecuteNonQuery()
            _assessAdapter.SelectCommand = _assessCommand
            _assessAdapter.Fill(_assessDataSet, "Codes")
            _assessBinding.DataSource = _assessDataSet
            _assessBinding.DataMember = "Codes"
        Catch ex As Exception
        End Try
    End Sub
End Class
