' Turns rows of a printer settings table into control strings kept in the class's shared string
' fields, provides a fixed set of those strings as an alternative, clears them, and shuts down the
' class's data objects. initlize looks up each settings row by its numeric code through
' _assessBinding and reads that row's values from _assessDataSet. It hands each group of four
' values to dprintset, which packs them into characters. releaseVariables and setwindowsvariable
' overwrite the same fields, so whichever of the three ran last decides what they hold.
' _assessBinding and _assessDataSet must be loaded before initlize runs, and closeconnection
' disposes both.
Imports System.Data.OleDb

Partial Public Class ReturnPrinter
    ' --------------- 'fonts printing ' -------------'

    Public Sub initlize()
        ' MoveFirst comes before every Find. Find returns the list index of the first row whose
        ' code column equals the given value, or -1 when no row matches. That index is then used
        ' as the row number in the table's first DataTable.
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 1)
        If FieldCount <> -1 Then
            ' Code 1 is the only setting whose two four-value groups, columns 2-5 and columns 6-9,
            ' are joined into one string. If no row has code 1, Init1 keeps whatever value it had
            ' before.
            Init1 = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
            Init1 = Init1 + dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(6), _assessDataSet.Tables(0).Rows(FieldCount).Item(7), _assessDataSet.Tables(0).Rows(FieldCount).Item(8), _assessDataSet.Tables(0).Rows(FieldCount).Item(9))
        End If
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 2)
        ' Codes 2 to 5 each fill one field from columns 2-5 only, and columns 6-9 of those rows
        ' are never read. When a code has no row, its field is left unchanged, so a value from an
        ' earlier setwindowsvariable or initlize call survives.
        If FieldCount <> -1 Then left = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 3)
        If FieldCount <> -1 Then top = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 4)
        If FieldCount <> -1 Then pagelength = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 5)
        If FieldCount <> -1 Then skip = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 6)
        If FieldCount <> -1 Then
            ' Codes 6 through 13 each yield a pair: columns 2-5 give the On string and columns 6-9
            ' give the Off string.
            BoldOn = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
            BoldOff = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(6), _assessDataSet.Tables(0).Rows(FieldCount).Item(7), _assessDataSet.Tables(0).Rows(FieldCount).Item(8), _assessDataSet.Tables(0).Rows(FieldCount).Item(9))
        End If
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 7)
        If FieldCount <> -1 Then
            ItalicOn = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
            ItalicOff = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(6), _assessDataSet.Tables(0).Rows(FieldCount).Item(7), _assessDataSet.Tables(0).Rows(FieldCount).Item(8), _assessDataSet.Tables(0).Rows(FieldCount).Item(9))
        End If
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 8)
        If FieldCount <> -1 Then
            CondenceOn = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
            CondenceOff = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(6), _assessDataSet.Tables(0).Rows(FieldCount).Item(7), _assessDataSet.Tables(0).Rows(FieldCount).Item(8), _assessDataSet.Tables(0).Rows(FieldCount).Item(9))
        End If
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 9)
        If FieldCount <> -1 Then
            UnderlineOn = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
            UnderlineOff = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(6), _assessDataSet.Tables(0).Rows(FieldCount).Item(7), _assessDataSet.Tables(0).Rows(FieldCount).Item(8), _assessDataSet.Tables(0).Rows(FieldCount).Item(9))
        End If
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 10)
        If FieldCount <> -1 Then
            ReverseOn = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
            ReverseOff = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(6), _assessDataSet.Tables(0).Rows(FieldCount).Item(7), _assessDataSet.Tables(0).Rows(FieldCount).Item(8), _assessDataSet.Tables(0).Rows(FieldCount).Item(9))
        End If
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 11)
        If FieldCount <> -1 Then
            DoubleWidthOn = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
            DoubleWidthOff = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(6), _assessDataSet.Tables(0).Rows(FieldCount).Item(7), _assessDataSet.Tables(0).Rows(FieldCount).Item(8), _assessDataSet.Tables(0).Rows(FieldCount).Item(9))
        End If
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 12)
        If FieldCount <> -1 Then
            SuperOn = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
            SuperOff = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(6), _assessDataSet.Tables(0).Rows(FieldCount).Item(7), _assessDataSet.Tables(0).Rows(FieldCount).Item(8), _assessDataSet.Tables(0).Rows(FieldCount).Item(9))
        End If
        _assessBinding.MoveFirst()
        FieldCount = _assessBinding.Find("code", 13)
        If FieldCount <> -1 Then
            ' Code 13 is the last code looked up, so a row with any higher code has no effect.
            Moreon = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(2), _assessDataSet.Tables(0).Rows(FieldCount).Item(3), _assessDataSet.Tables(0).Rows(FieldCount).Item(4), _assessDataSet.Tables(0).Rows(FieldCount).Item(5))
            Moreoff = dprintset(_assessDataSet.Tables(0).Rows(FieldCount).Item(6), _assessDataSet.Tables(0).Rows(FieldCount).Item(7), _assessDataSet.Tables(0).Rows(FieldCount).Item(8), _assessDataSet.Tables(0).Rows(FieldCount).Item(9))
        End If
    End Sub

    ''' <summary>
    ''' Each argument is tested with Val and appended only when its numeric value is above zero, so
    ''' blank, zero, negative or non-numeric entries are dropped without leaving a gap. For example,
    ''' ("65", "0", "66", "") gives the two-character string Chr(65) &amp; Chr(66), and four blanks
    ''' give an empty string.
    ''' </summary>
    Public Function dprintset(ByVal i1 As String, ByVal i2 As String, ByVal i3 As String, ByVal i4 As String) As String
        Dim k As String
        k = ""
        ' Chr converts the string to a character code, and only the lower bound is checked here. A
        ' value above 65535 makes Chr raise an error.
        If Val(i1) > 0 Then k = Chr(i1)
        If Val(i2) > 0 Then k = k & Chr(i2)
        If Val(i3) > 0 Then k = k & Chr(i3)
        If Val(i4) > 0 Then k = k & Chr(i4)
        Return k
    End Function

    ''' <summary>
    ''' Sets the setting strings to empty so that nothing is emitted for them. PsLpinch, Moreon and
    ''' Moreoff are not assigned here and keep their previous values.
    ''' </summary>
    Public Sub releaseVariables()
        Init1 = "" : left = "" : top = "" : pagelength = "" : skip = "" : BoldOn = "" : BoldOff = "" : ItalicOn = "" : ItalicOff = ""
        CondenceOn = "" : CondenceOff = "" : UnderlineOn = "" : UnderlineOff = "" : ReverseOn = "" : ReverseOff = "" : DoubleWidthOn = ""
        DoubleWidthOff = "" : SuperOn = "" : SuperOff = ""
    End Sub

    ''' <summary>
    ''' Replaces the table-driven strings with fixed ones and reads no data. The setup strings and
    ''' the italic, underline, reverse and super pairs become empty. The bold, condensed,
    ''' double-width and more pairs each get two consecutive single-character codes (15/16, 17/18,
    ''' 21/22, 23/24), so every On string differs from its Off string and from the other pairs.
    ''' </summary>
    Public Sub setwindowsvariable()
        PsLpinch = "" : Init1 = "" : left = "" : top = "" : pagelength = "" : skip = ""
        BoldOn = Chr(15) : BoldOff = Chr(16) : ItalicOn = "" : ItalicOff = "" : CondenceOn = Chr(17) : CondenceOff = Chr(18)
        UnderlineOn = "" : UnderlineOff = "" : ReverseOn = "" : ReverseOff = "" : DoubleWidthOn = Chr(21)
        DoubleWidthOff = Chr(22) : SuperOn = "" : SuperOff = "" : Moreon = Chr(23) : Moreoff = Chr(24)
    End Sub

    Public Sub closeconnection()
        ' With Resume Next, any Close or Dispose that raises an error, for example on an object
        ' that was never created, is skipped and the next line still runs. Every listed object
        ' therefore gets its attempt, and no error reaches the caller.
        On Error Resume Next
        ' Both connections are closed before the adapters and commands that work with them are
        ' disposed.
        _connection.Close()
        ApplicationConnection.Close()
        ' The remaining objects are released in groups of adapter, data set, binding source and
        ' command. _assessDataSet and _assessBinding, which initlize reads, are among them, so
        ' initlize should not be called on these objects after this method.
        _adapter.Dispose()
        _dataSet.Dispose()
        _bindingSource.Dispose()
        cmd.Dispose()
        _assessAdapter.Dispose()
        _assessDataSet.Dispose()
        _assessBinding.Dispose()
        _assessCommand.Dispose()
        _assessesAdapter.Dispose()
        _assessesDataSet.Dispose()
        _natureBindingSource.Dispose()
        _assessesCommand.Dispose()
        _ownerAdapter.Dispose()
        _ownerData.Dispose()
        _ownerSource.Dispose()
        _ownerCommand.Dispose()
        BankAdapter.Dispose()
        BankDataSet.Dispose()
        BankBindingSource.Dispose()
        BankCommand.Dispose()
        AccountsAdapter.Dispose()
        AccountsDataSet.Dispose()
        AccountsBindingSource.Dispose()
        AccountsCommand.Dispose()
        ReportAdapter6.Dispose()
        ReportDataSet6.Dispose()
        ReportBinding6.Dispose()
        ReportCommand6.Dispose()
        ReportAdapter7.Dispose()
        ReportDataSet7.Dispose()
        ReportBinding7.Dispose()
        ReportCommand7.Dispose()
        ReportAdapter8.Dispose()
        ReportDataSet8.Dispose()
        ReportBinding8.Dispose()
        AnnexCommand1.Dispose()
        AnnexCommand2.Dispose()
        AnnexCommand3.Dispose()
        ReportAdapter9.Dispose()
        ReportDataSet9.Dispose()
        ReportBinding9.Dispose()
        ReportAdapter10.Dispose()
        ReportDataSet10.Dispose()
        ReportBinding10.Dispose()
        ReportCommand10.Dispose()
        ReportAdapter11.Dispose()
        ReportDataSet11.Dispose()
        ReportBinding11.Dispose()
        ReportCommand11.Dispose()
        ChallanAdapter.Dispose()
        ChallanData.Dispose()
        ChallanSource.Dispose()
        ChallanCommand.Dispose()
    End Sub
End Class
