' Prints a prepared text report file onto pages and sets up the Jet database that holds page-setup
' and printer-code tables. startwinfile opens the file into the shared reader streamToPrint and
' attaches pd_PrintPage to PageDocument. Each PrintPage event then keeps reading lines from that
' same reader until the page is full or a form-feed line arrives, so each page resumes where the
' last one stopped. Control characters inside a line split it into segments and switch font style
' and size, and the shared printFont carries the current font on to the next line and page.
' create_connection opens _connection, which resetbind later reuses without opening it.
Imports System.Data.OleDb
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Printing
Imports System.Windows.Forms

Partial Public Class TaxFormReport

#Region "Functions / Sub"
    ''' <summary>
    ''' Maps a status code from 1 to 11 to its display label through the If chain; codes 9 and 10
    ''' both give "Association", and any value outside 1 to 11 matches no branch, so the function
    ''' returns Nothing.
    ''' </summary>
    Public Function status(ByVal st As Integer) As String
        If st = 1 Then
            status = "Sole Proprietorship"
        ElseIf st = 2 Then
            status = "Partnership"
        ElseIf st = 3 Then
            status = "Private Ltd Co."
        ElseIf st = 4 Then
            status = "Public Ltd Co."
        ElseIf st = 5 Then
            status = "HUF"
        ElseIf st = 6 Then
            status = "Local(Authority)"
        ElseIf st = 7 Then
            status = "Corporation"
        ElseIf st = 8 Then
            status = "Co-op Society"
        ElseIf st = 9 Then
            status = "Association"
        ElseIf st = 10 Then
            status = "Association"
        ElseIf st = 11 Then
            status = "Others"
        End If
    End Function


    Public Function startwinfile(ByVal winfileprn As String) As PrintDocument
        Try
            ' The reader stays open in the shared streamToPrint field, because pd_PrintPage reads
            ' from it line by line across every page of the print job.
            streamToPrint = New StreamReader(winfileprn)
            Try
                ' Sets the starting font to 10-point regular Courier New; pd_PrintPage moves the x
                ' position by about half the font height per character, which relies on a
                ' fixed-pitch face like this one.
                printFont = New Font("Courier New", 10)
                ' Once attached, every PrintPage event raised by PageDocument draws one page from
                ' streamToPrint.
                AddHandler PageDocument.PrintPage, AddressOf pd_PrintPage
                Return PageDocument


            Finally
            End Try
        Catch ex As Exception
            ' When the file cannot be opened, the message is shown and the function ends without
            ' reaching Return, so callers receive Nothing instead of a document.
            MessageBox.Show(ex.Message)
        End Try
    End Function

    ''' <summary>
    ''' Centres intstr within wid columns by adding equal runs of spaces on both sides, then passes
    ''' the result with wid to padright.
    ''' </summary>
    Public Function padcentre(ByVal intstr As String, ByVal wid As Integer) As String
        Dim st As String = ""
        ' Math.Round rounds halves to the even number, e.g. wid 10 with "abc" gives 3.5, rounded
        ' to 4, so st is 4+3+4 = 11 characters before padright; "Total" in 9 gives 2 spaces each
        ' side, exactly 9. Because Space raises an error for a negative count, intstr must be at
        ' most one character longer than wid.
        Dim len As Integer = System.Math.Round((wid - intstr.Length) / 2)
        st = Space(len) & intstr & Space(len)
        Return padright(st, wid)
    End Function

    ''' <summary>
    ''' Emits pstopm blank lines through addline so the report body starts below the top margin.
    ''' </summary>
    Public Sub addtoplines(ByVal top1 As Integer, ByRef str() As String, ByRef lines As Integer, ByVal topmargin As Integer)
        ' PSTop serves as a countdown and is left at zero on return; the loop stops only when it
        ' reaches zero, so pstopm must be zero or positive.
        PSTop = pstopm
        If PSTop <> 0 Then
            While PSTop <> 0
                addline(" ")
                PSTop = PSTop - 1
            End While
        End If
    End Sub

    ''' <summary>
    ''' Draws one page from streamToPrint. Each line is split at control characters Chr(15) to
    ''' Chr(24): the text before a code is drawn in the current font, and the code then sets the
    ''' font for the text after it. In grid mode (FlagGrid = 1) the size is instead fitted to the
    ''' line length. The loop stops at the bottom bound, a form-feed line or the end of the file,
    ''' and HasMorePages tells the print job which of these happened.
    ''' </summary>
    Public Sub pd_PrintPage(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        Dim fntsz As Single
        Dim excelfnsz1, excelfnsz As Single
        Dim incr As Single
        Dim fl As Integer
        Dim xc As Integer
        Dim icrd As Single = 0
        Dim left1 As Integer
        Dim leftm As Single
        Dim line As String
        Dim str As String
        Dim topm As Single
        Dim yPos As Single = 0
        Dim linecount As Integer = 0
        Dim incre As Single
        leftm = ev.MarginBounds.Left
        topm = ev.MarginBounds.Top
        line = Nothing

        Dim k As Integer
        Dim i, j1 As Integer

        ' k = 1 selects the wider 1140 divisor for grid font sizing and, at the end, landscape
        ' orientation.
        If YearSummaryVisible = True Then
            If YearSummaryCheck3 = True Then k = 1
        ElseIf retgrdVis = True AndAlso RegisterFlag1 = True Then
            k = 1
        End If
        ' The vertical bound is margin height plus margin bottom; lines are drawn while yPos stays
        ' below this bound plus the top offset.
        icrd = ev.MarginBounds.Height
        icrd = icrd + ev.MarginBounds.Bottom
        ' When neither FileMVis nor FileWVis is set, the margins come from the setup values,
        ' scaled by 11 per left column and 15.73 per top line, e.g. pstopm 3 gives topm 47.19;
        ' otherwise fixed offsets of 55 and 20 are used.
        If FileMVis = False And FileWVis = False Then
            leftm = LeftMarginDefault * 11
            topm = pstopm * 15.73
        Else
            leftm = 55
            topm = 20
        End If

        Dim tm As Single
        tm = topm
        yPos = tm
        incre = 15.73
        excelfnsz = 0
        ' tm holds the y of the previous line, and each pass adds that line's step to get the new
        ' yPos.
        While yPos < icrd + topm
            ' A Nothing result means the file has ended, and line stays Nothing so HasMorePages
            ' becomes False below.
            line = streamToPrint.ReadLine
            If line Is Nothing Then
                Exit While
            End If
            str = line
            j1 = 1
            incr = printFont.GetHeight(ev.Graphics) / 2
            left1 = leftm
            fntsz = printFont.Size
            ' Outside grid mode the step uses incre left over from the previous line, 35 after a
            ' Chr(21) code or 15.73 otherwise, and is then reset to 15.73.
            If FlagGrid <> 1 Then
                yPos = tm + incre
                incre = 15.73
            Else
                ' In grid mode the step scales with the previous line's font size, since excelfnsz
                ' and excelfnsz1 still hold it here; e.g. size 8 gives 8 * 15.73 / 9, about 13.98.
                ' excelfnsz1, set by Chr(21) or Chr(22), takes priority.
                If excelfnsz = 0 Then
                    incre = 15.73
                ElseIf excelfnsz1 = 0 Then
                    incre = excelfnsz * 15.73 / 9
                Else
                    incre = excelfnsz1 * 15.73 / 9
                End If
                yPos = tm + incre
            End If
            ' Both values are cleared only after the step has used them, so this line's segments
            ' record its own size for the next line.
            excelfnsz = 0
            excelfnsz1 = 0
            ' A line holding only a form feed ends the page early; line is not Nothing, so another
            ' page is requested and printing resumes at the following line.
            If line = Chr(12) Then
                Exit While
            End If
            left1 = leftm
            ' j1 marks where the pending text segment starts; each control code either draws the
            ' text from j1 up to itself and moves j1 past itself, or, with no text pending (i =
            ' j1), just skips itself.
            For i = 1 To line.Length
                ' Chr(15): the text after this code is bold.
                If Mid(line, i, 1) = Chr(15) Then
                    xc = i + 1
                    If i > j1 Then
                        str = Mid(line, j1, i - j1)
                        ' Grid sizing fits the whole line, control characters included, into a
                        ' fixed width, e.g. 100 characters give 800/100 = 8 points, while 60
                        ' characters give 13.3, which is capped at 10; with k = 1, 150 characters
                        ' give 1140/150 = 7.6.
                        If FlagGrid = 1 Then
                            If k <> 1 Then
                                fntsz = 800 / line.Length
                            Else
                                fntsz = 1140 / line.Length
                            End If
                            If fntsz > 10 Then
                                fntsz = 10
                            End If
                            excelfnsz = fntsz
                            printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(str, printFont, Brushes.Black, left1, yPos, New StringFormat())
                        ' Advances x by the segment length times half the font height, plus 9.3
                        ' percent, e.g. 10 characters with height h move left1 by 10 * 1.093 * h /
                        ' 2 = 5.465h.
                        left1 = left1 + (str.Length + (str.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                        j1 = i + 1
                    Else
                        j1 = j1 + 1

                    End If
                    ' fntsz still holds the size from line start or the last grid sizing, so only
                    ' the style changes here.
                    printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                End If
                ' Chr(16): the text after this code is regular weight.
                If Mid(line, i, 1) = Chr(16) Then
                    If i > j1 Then
                        str = Mid(line, j1, i - j1)
                        If FlagGrid = 1 Then
                            If k <> 1 Then
                                fntsz = 800 / line.Length
                            Else
                                fntsz = 1140 / line.Length
                            End If
                            If fntsz > 10 Then
                                fntsz = 10
                            End If
                            excelfnsz = fntsz
                            printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(str, printFont, Brushes.Black, left1, yPos, New StringFormat())
                        ' (i - j1) equals str.Length here, so this advance matches the other
                        ' codes.
                        left1 = left1 + (str.Length + ((i - j1) * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                        j1 = i + 1
                    Else
                        j1 = j1 + 1

                    End If
                    printFont = New Font("Courier New", fntsz, FontStyle.Regular)
                End If
                ' Chr(17): the text after this code is regular; the pair of yPos updates below
                ' leaves yPos unchanged.
                If Mid(line, i, 1) = Chr(17) Then
                    xc = xc + 1
                    If i > j1 Then
                        str = Mid(line, j1, i - j1)
                        If FlagGrid = 1 Then
                            If k <> 1 Then
                                fntsz = 800 / line.Length
                            Else
                                fntsz = 1140 / line.Length
                            End If
                            If fntsz > 10 Then
                                fntsz = 10
                            End If
                            excelfnsz = fntsz
                            printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(str, printFont, Brushes.Black, left1, yPos, New StringFormat())
                        left1 = left1 + (str.Length + (str.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                        j1 = i + 1
                    Else
                        j1 = j1 + 1

                    End If
                    printFont = New Font("Courier New", fntsz, FontStyle.Regular)
                    yPos = yPos - incre
                    yPos = yPos + incre
                End If

                ' Chr(18): the pending segment is drawn at 6.5 points (or at grid size), and the
                ' text after it returns to 10-point regular.
                If Mid(line, i, 1) = Chr(18) Then
                    fl = 1
                    fntsz = 10
                    xc = xc + 1
                    printFont = New Font("Courier New", fntsz, FontStyle.Regular)
                    If i > j1 Then
                        str = Mid(line, j1, i - j1)
                        fntsz = 6.5
                        printFont = New Font("Courier New", fntsz, FontStyle.Regular)
                        If FlagGrid = 1 Then
                            If k <> 1 Then
                                fntsz = 800 / line.Length
                            Else
                                fntsz = 1140 / line.Length
                            End If
                            If fntsz > 10 Then
                                fntsz = 10
                            End If
                            excelfnsz = fntsz
                            printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(str, printFont, Brushes.Black, left1, yPos, New StringFormat())
                        left1 = left1 + (str.Length + (str.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                        j1 = i + 1
                    Else
                        j1 = j1 + 1

                    End If
                    fntsz = 10
                    printFont = New Font("Courier New", fntsz, FontStyle.Regular)

                End If
                ' Chr(19): the text after this code is underlined; for this code and the ones
                ' after it, the advance omits the 9.3 percent extra.
                If Mid(line, i, 1) = Chr(19) Then
                    xc = xc + 1
                    If i > j1 Then
                        str = Mid(line, j1, i - j1)
                        If FlagGrid = 1 Then
                            If k <> 1 Then
                                fntsz = 800 / line.Length
                            Else
                                fntsz = 1140 / line.Length
                            End If
                            If fntsz > 10 Then
                                fntsz = 10
                            End If
                            excelfnsz = fntsz
                            printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(str, printFont, Brushes.Black, left1, yPos, New StringFormat())

                        left1 = left1 + (str.Length * (printFont.GetHeight(ev.Graphics) / 2))

                        j1 = i + 1
                    Else
                        j1 = j1 + 1

                    End If
                    printFont = New Font("Courier New", fntsz, FontStyle.Underline)


                End If
                ' Chr(20): the text after this code is regular.
                If Mid(line, i, 1) = Chr(20) Then
                    xc = xc + 1
                    If i > j1 Then
                        str = Mid(line, j1, i - j1)
                        If FlagGrid = 1 Then
                            If k <> 1 Then
                                fntsz = 800 / line.Length
                            Else
                                fntsz = 1140 / line.Length
                            End If
                            If fntsz > 10 Then
                                fntsz = 10
                            End If
                            excelfnsz = fntsz
                            printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(str, printFont, Brushes.Black, left1, yPos, New StringFormat())

                        left1 = left1 + (str.Length * (printFont.GetHeight(ev.Graphics) / 2))


                        j1 = i + 1
                    Else
                        j1 = j1 + 1

                    End If
                    printFont = New Font("Courier New", fntsz, FontStyle.Regular)

                End If
                ' Chr(21): the text after this code is drawn at double size, and the next line
                ' steps down 35 instead of 15.73, e.g. 10 points becomes 20.
                If Mid(line, i, 1) = Chr(21) Then
                    xc = xc + 1
                    If i > j1 Then
                        str = Mid(line, j1, i - j1)
                        If FlagGrid = 1 Then
                            If k <> 1 Then
                                fntsz = 800 / line.Length
                            Else
                                fntsz = 1140 / line.Length
                            End If
                            ' Unlike the other codes, the grid size here is not capped at 10.
                            excelfnsz = fntsz
                            printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                        End If
                        ' Copying the size into excelfnsz1 makes the next line's step follow this
                        ' line's size rather than the doubled one.
                        excelfnsz1 = excelfnsz
                        ev.Graphics.DrawString(str, printFont, Brushes.Black, left1, yPos, New StringFormat())

                        left1 = left1 + (str.Length * (printFont.GetHeight(ev.Graphics) / 2))

                        j1 = i + 1
                    Else
                        j1 = j1 + 1

                    End If
                    fntsz = fntsz * 2
                    incre = 35
                    printFont = New Font("Courier New", fntsz, FontStyle.Regular)

                End If
                ' Chr(22): the text after this code is halved in size, undoing a prior Chr(21),
                ' e.g. 20 points back to 10.
                If Mid(line, i, 1) = Chr(22) Then
                    xc = xc + 1
                    If i > j1 Then
                        str = Mid(line, j1, i - j1)
                        If FlagGrid = 1 Then
                            If k <> 1 Then
                                fntsz = 800 / line.Length
                            Else
                                fntsz = 1140 / line.Length
                            End If
                            ' The size that was in use before this segment is kept in excelfnsz1,
                            ' which the next line's step prefers.
                            excelfnsz1 = excelfnsz
                            excelfnsz = fntsz
                            printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(str, printFont, Brushes.Black, left1, yPos, New StringFormat())

                        left1 = left1 + (str.Length * (printFont.GetHeight(ev.Graphics) / 2))

                        j1 = i + 1
                    Else
                        j1 = j1 + 1

                    End If
                    fntsz = fntsz / 2
                    printFont = New Font("Courier New", fntsz, FontStyle.Regular)
                End If
                ' Chr(23): the text after this code is drawn at 5.5 points, regular.
                If Mid(line, i, 1) = Chr(23) Then
                    xc = xc + 1
                    If i > j1 Then
                        str = Mid(line, j1, i - j1)
                        If FlagGrid = 1 Then
                            If k <> 1 Then
                                fntsz = 800 / line.Length
                            Else
                                fntsz = 1140 / line.Length
                            End If
                            If fntsz > 10 Then
                                fntsz = 10
                            End If
                            excelfnsz = fntsz
                            printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(str, printFont, Brushes.Black, left1, yPos, New StringFormat())
                        left1 = left1 + (str.Length + (str.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                        j1 = i + 1
                    Else
                        j1 = j1 + 1

                    End If
                    fntsz = 5.5
                    printFont = New Font("Courier New", fntsz, FontStyle.Regular)
                    yPos = yPos - incre
                    yPos = yPos + incre
                End If
                ' Chr(24): the pending segment is drawn at 5.5 points (or at grid size), and the
                ' text after it returns to 10-point regular.
                If Mid(line, i, 1) = Chr(24) Then
                    fl = 1
                    fntsz = 10
                    xc = xc + 1
                    printFont = New Font("Courier New", fntsz, FontStyle.Regular)
                    If i > j1 Then
                        str = Mid(line, j1, i - j1)
                        fntsz = 5.5
                        printFont = New Font("Courier New", fntsz, FontStyle.Regular)
                        If FlagGrid = 1 Then
                            If k <> 1 Then
                                fntsz = 800 / line.Length
                            Else
                                fntsz = 1140 / line.Length
                            End If
                            If fntsz > 10 Then
                                fntsz = 10
                            End If
                            excelfnsz = fntsz
                            printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                        End If
                        ev.Graphics.DrawString(str, printFont, Brushes.Black, left1, yPos, New StringFormat())
                        left1 = left1 + (str.Length + (str.Length * 0.093)) * (printFont.GetHeight(ev.Graphics) / 2)
                        j1 = i + 1
                    Else
                        j1 = j1 + 1

                    End If
                    fntsz = 10
                    printFont = New Font("Courier New", fntsz, FontStyle.Regular)

                End If

            Next
            ' After the For loop, i equals line.Length + 1, so any text after the last control
            ' code, or a whole line with no codes, is drawn here; an empty line draws nothing
            ' because i and j1 are both 1.
            If i > j1 Then
                xc = xc + 1

                str = Mid(line, j1, i - j1)
                If FlagGrid = 1 Then
                    If k <> 1 Then
                        fntsz = 800 / line.Length
                    Else
                        fntsz = 1140 / line.Length
                    End If
                    If fntsz > 10 Then
                        fntsz = 10
                    End If
                    excelfnsz = fntsz
                    printFont = New Font("Courier New", fntsz, FontStyle.Bold)
                End If
                ev.Graphics.DrawString(str, printFont, Brushes.Black, left1, yPos, New StringFormat())

                left1 = left1 + (str.Length * (printFont.GetHeight(ev.Graphics) / 2))

                j1 = i + 1
            End If
            ' The next line is placed relative to this one, so a font change on this line affects
            ' the spacing that follows.
            tm = yPos

            linecount = linecount + 1
        End While
        ' The landscape flag is set on the document's printer settings after this page has been
        ' drawn.
        If FlagGrid = 1 Then
            If k = 1 Then
                PageDocument.PrinterSettings.DefaultPageSettings.Landscape = True
            End If
        End If
        ' If the next line exists, print another page.
        If Not (line Is Nothing) Then
            ' Set both when the vertical bound was reached and when a form-feed line ended the
            ' page, since line holds the last text read in both cases.
            ev.HasMorePages = True
        Else
            ev.HasMorePages = False

        End If


    End Sub

    ''' <summary>
    ''' Rebuilds the Codes binding from scratch so the binding source reflects the table's current
    ''' rows.
    ''' </summary>
    Public Sub resetbind()
        _assessesAdapter.Dispose()
        _assessesDataSet.Dispose()
        _assessesBindingSource.Dispose()
        _assessesCommand.Dispose()
        _assessesAdapter = New OleDbDataAdapter
        _assessesBindingSource = New BindingSource
        _assessesDataSet = New DataSet
        _assessesCommand = New OleDbCommand
        _assessesCommand.Connection = _connection
        _assessesCommand.CommandText = "select * from Codes"
        ' ExecuteNonQuery needs an open connection, so _connection must already be opened, as
        ' create_connection does; no Try surrounds it, so errors reach the caller.
        _assessesCommand.ExecuteNonQuery()

        _assessesAdapter.SelectCommand = _assessesCommand
        ' Fill loads the rows into a DataTable named "Codes", which the binding source then
        ' exposes through DataMember.
        _assessesAdapter.Fill(_assessesDataSet, "Codes")
        _assessesBindingSource.DataSource = _assessesDataSet
        _assessesBindingSource.DataMember = "Codes"

    End Sub


    ''********************************************************************************************
    Public Sub create_connection()
        ' Disposes every data object and closes the connection before recreating them, so calling
        ' this again starts from a clean set bound to a freshly opened connection.
        _bindingSource.Dispose()
        _dataSet.Dispose()
        _dataAdapter.Dispose()
        cmd.Dispose()

        _assessesAdapter.Dispose()
        _assessesDataSet.Dispose()
        _assessesBindingSource.Dispose()
        _assessesCommand.Dispose()

        _connection.Close()

        _bindingSource = New BindingSource
        _dataSet = New DataSet
        _dataAdapter = New OleDbDataAdapter
        cmd = New OleDbCommand
        _assessesAdapter = New OleDbDataAdapter
        _assessesBindingSource = New BindingSource
        _assessesDataSet = New DataSet
        _assessesCommand = New OleDbCommand
        Try
            _connection.Close()
            ' The database path is built from StrDataDir; an open failure is swallowed, and the
            ' later steps then fail inside their own Try blocks, leaving empty bindings.
            _connection.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StrDataDir & "\Data\setup.mdb"
            _connection.Open()
        Catch ex As Exception
        End Try

        Try
            cmd.Connection = _connection
            ' Creating a table that already exists raises an error, which the empty Catch
            ' swallows, so this step only has an effect the first time.
            cmd.CommandText = "create table pagesetup([lineinch] integer,[pagelen] integer,[top] integer,[left] integer,[break] text,[export] text)"
            cmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try


        Try
            cmd = New OleDbCommand
            cmd.Connection = _connection

            ' The pagesetup rows are loaded into _dataSet and exposed through _bindingSource,
            ' whose DataMember names the filled table.
            cmd.CommandText = "select * from pagesetup"
            cmd.ExecuteNonQuery()
            _dataAdapter.SelectCommand = cmd
            _dataAdapter.Fill(_dataSet, "pagesetup")
            _bindingSource.DataSource = _dataSet
            _bindingSource.DataMember = "pagesetup"

        Catch ex As Exception
        End Try

        ' The create and all inserts share one Try, so when codes already exists the create fails
        ' and the 13 seed rows are skipped, which keeps repeated calls from adding duplicates.
        Try
            _assessesCommand.Connection = _connection
            _assessesCommand.CommandText = "create table codes ([code] integer,[Desc] text,[on1] text,[on2] text,[on3] text,[on4] text,[off1] text,[off2] text,[off3] text,[off4] text)"
            _assessesCommand.ExecuteNonQuery()

            ' Each row holds a code number, a description and four on and four off values, all
            ' written as text literals.
            _assessesCommand.CommandText = "insert into codes values('1','Initialize','27','116','1','0','0','0','0','0')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('2','Left Margin','0','0','0','0','-1','-1','-1','-1')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('3','Top Margin','0','0','0','0','-1','-1','-1','-1')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('4','Page Length','0','0','0','0','-1','-1','-1','-1')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('5','Skip Over Performance','0','0','0','0','-1','-1','-1','-1')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('6','Bold','27','71','0','0','27','72','0','0')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('7','Italic','27','4','0','0','27','5','0','0')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('8','Condence','27','15','0','0','18','0','0','0')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('9','Underline','27','45','49','0','27','45','48','0')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('10','Reverse','0','0','0','0','0','0','0','0')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('11','Double Width','27','87','49','0','27','87','48','0')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('12','Super Script','0','0','0','0','0','0','0','0')"
            _assessesCommand.ExecuteNonQuery()

            _assessesCommand.CommandText = "insert into codes values('13','More Condence','27','77','27','15','18','27','80','0')"
            _assessesCommand.ExecuteNonQuery()

        Catch ex As Exception
        End Try

        ' Reads back the codes table as "Codes"; Jet table names ignore case, so this finds the
        ' table created above.
        Try
            _assessesCommand = New OleDbCommand
            _assessesCommand.Connection = _connection
            _assessesCommand.CommandText = "select * from Codes"
            _assessesCommand.ExecuteNonQuery()

            _assessesAdapter.SelectCommand = _assessesCommand
            _assessesAdapter.Fill(_assessesDataSet, "Codes")
            _assessesBindingSource.DataSource = _assessesDataSet
            _assessesBindingSource.DataMember = "Codes"
        Catch ex As Exception
        End Try
    End Sub
#End Region

End Class
