' Builds, sets and clears the printer control strings this form uses, and releases its data
' objects. initlize finds option rows in the assesses data by their code value, from 1 to 13. It
' turns each row's numeric columns into characters through dprintset and stores the results in
' shared fields such as Init1, BoldOn and BoldOff. setwindowsvariable fills the same fields with
' fixed single-character values or empty strings, and releaseVariables empties most of them.
' closeconnection closes both connections and disposes the adapters, data sets, binding sources
' and commands it lists. initlize assumes _assessesDataSet is filled and _assessesBindingSource
' lists the rows of its first table.
Imports System.Data.OleDb
Imports System.Windows.Forms

Partial Public Class TaxFormReport



    ''' <summary>
    ''' Each of the thirteen lookups follows the same pattern. MoveFirst resets the binding source's
    ''' current position, and Find returns the list index of the row whose code column equals the
    ''' number, or -1 when there is none. That index is then used directly as a row index into
    ''' Tables(0). A missing code leaves its fields at whatever they held before, so the earlier
    ''' call to releaseVariables or setwindowsvariable decides the fallback.
    ''' </summary>
    Public Sub initlize()
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 1)
        If OptionRow <> -1 Then
            ' Code 1 is the only row whose two halves join into one string: columns 2 to 5 and
            ' then columns 6 to 9, up to eight characters in all.
            Init1 = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
            Init1 = Init1 & dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(6), _assessesDataSet.Tables(0).Rows(OptionRow).Item(7), _assessesDataSet.Tables(0).Rows(OptionRow).Item(8), _assessesDataSet.Tables(0).Rows(OptionRow).Item(9))
        End If

        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 2)
        ' Codes 2 to 5 read only columns 2 to 5, so any values in columns 6 to 9 of those rows are
        ' ignored.
        If OptionRow <> -1 Then left = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 3)
        If OptionRow <> -1 Then top = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 4)
        If OptionRow <> -1 Then pagelength = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 5)
        If OptionRow <> -1 Then skip = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 6)
        If OptionRow <> -1 Then
            ' For codes 6 to 13, columns 2 to 5 form the On string and columns 6 to 9 form the
            ' matching Off string.
            BoldOn = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
            BoldOff = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(6), _assessesDataSet.Tables(0).Rows(OptionRow).Item(7), _assessesDataSet.Tables(0).Rows(OptionRow).Item(8), _assessesDataSet.Tables(0).Rows(OptionRow).Item(9))
        End If
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 7)
        If OptionRow <> -1 Then
            ItalicOn = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
            ItalicOff = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(6), _assessesDataSet.Tables(0).Rows(OptionRow).Item(7), _assessesDataSet.Tables(0).Rows(OptionRow).Item(8), _assessesDataSet.Tables(0).Rows(OptionRow).Item(9))
        End If
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 8)
        If OptionRow <> -1 Then
            CondenceOn = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
            CondenceOff = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(6), _assessesDataSet.Tables(0).Rows(OptionRow).Item(7), _assessesDataSet.Tables(0).Rows(OptionRow).Item(8), _assessesDataSet.Tables(0).Rows(OptionRow).Item(9))
        End If
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 9)
        If OptionRow <> -1 Then
            UnderlineOn = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
            UnderlineOff = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(6), _assessesDataSet.Tables(0).Rows(OptionRow).Item(7), _assessesDataSet.Tables(0).Rows(OptionRow).Item(8), _assessesDataSet.Tables(0).Rows(OptionRow).Item(9))
        End If
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 10)
        If OptionRow <> -1 Then
            ReverseOn = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
            ReverseOff = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(6), _assessesDataSet.Tables(0).Rows(OptionRow).Item(7), _assessesDataSet.Tables(0).Rows(OptionRow).Item(8), _assessesDataSet.Tables(0).Rows(OptionRow).Item(9))
        End If
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 11)
        If OptionRow <> -1 Then
            DoubleWidthOn = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
            DoubleWidthOff = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(6), _assessesDataSet.Tables(0).Rows(OptionRow).Item(7), _assessesDataSet.Tables(0).Rows(OptionRow).Item(8), _assessesDataSet.Tables(0).Rows(OptionRow).Item(9))
        End If
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 12)
        If OptionRow <> -1 Then
            SuperOn = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
            SuperOff = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(6), _assessesDataSet.Tables(0).Rows(OptionRow).Item(7), _assessesDataSet.Tables(0).Rows(OptionRow).Item(8), _assessesDataSet.Tables(0).Rows(OptionRow).Item(9))
        End If
        _assessesBindingSource.MoveFirst()
        OptionRow = _assessesBindingSource.Find("code", 13)
        If OptionRow <> -1 Then
            Moreon = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(2), _assessesDataSet.Tables(0).Rows(OptionRow).Item(3), _assessesDataSet.Tables(0).Rows(OptionRow).Item(4), _assessesDataSet.Tables(0).Rows(OptionRow).Item(5))
            Moreoff = dprintset(_assessesDataSet.Tables(0).Rows(OptionRow).Item(6), _assessesDataSet.Tables(0).Rows(OptionRow).Item(7), _assessesDataSet.Tables(0).Rows(OptionRow).Item(8), _assessesDataSet.Tables(0).Rows(OptionRow).Item(9))
        End If
    End Sub
    ''' <summary>
    ''' Converts up to four numeric text values into characters and joins them in argument order. A
    ''' value is skipped when Val gives zero or less, which covers empty text, non-numeric text,
    ''' zero and negatives, so blank cells add nothing. For example, inputs "65", "0", "66" and ""
    ''' give "AB". The test uses Val but the conversion uses CInt, so text such as "3.6" passes the
    ''' test and is rounded to 4.
    ''' </summary>
    Public Function dprintset(ByVal i1 As String, ByVal i2 As String, ByVal i3 As String, ByVal i4 As String) As String
        Dim fstring As String = ""
        If Val(i1) > 0 Then
            ' Plain assignment is enough here because fstring is still empty at this point.
            fstring = Chr(CInt(i1))
        End If
        If Val(i2) > 0 Then
            fstring = fstring & Chr(CInt(i2))
        End If
        If Val(i3) > 0 Then
            fstring = fstring & Chr(CInt(i3))
        End If
        If Val(i4) > 0 Then
            fstring = fstring & Chr(CInt(i4))
        End If
        Return fstring
    End Function
    ''' <summary>
    ''' Empties the control strings that initlize fills, so text built afterwards carries no printer
    ''' codes. Moreon, Moreoff and PsLpinch are not touched and keep their previous values.
    ''' </summary>
    Public Sub releaseVariables()
        Init1 = ""
        left = ""
        top = ""
        pagelength = ""
        skip = ""
        BoldOn = ""
        BoldOff = ""
        ItalicOn = ""
        ItalicOff = ""
        CondenceOn = ""
        CondenceOff = ""
        UnderlineOn = ""
        UnderlineOff = ""
        ReverseOn = ""
        ReverseOff = ""
        DoubleWidthOn = ""
        DoubleWidthOff = ""
        SuperOn = ""
        SuperOff = ""
    End Sub

    ''' <summary>
    ''' Replaces the table-driven values with fixed ones. The positioning strings and PsLpinch
    ''' become empty. The italic, underline, reverse and super pairs also become empty, so those
    ''' styles add nothing. The bold, condensed, double-width and more pairs each get single
    ''' characters from the range &amp;HF to &amp;H18.
    ''' </summary>
    Public Sub setwindowsvariable()
        PsLpinch = ""
        Init1 = ""
        left = ""
        top = ""
        pagelength = ""
        skip = ""
        ' Each On value is followed by an Off value one code higher, and no two of the eight
        ' characters are the same, so every marker can be told apart.
        BoldOn = ChrW(&HF)
        BoldOff = ChrW(&H10)
        ItalicOn = ""
        ItalicOff = ""
        CondenceOn = ChrW(&H11)
        CondenceOff = ChrW(&H12)
        UnderlineOn = ""
        UnderlineOff = ""
        ReverseOn = ""
        ReverseOff = ""
        DoubleWidthOn = ChrW(&H15)
        DoubleWidthOff = ChrW(&H16)
        SuperOn = ""
        SuperOff = ""
        Moreon = ChrW(&H17)
        Moreoff = ChrW(&H18)
    End Sub

    Public Sub closeconnection()

        ' On Error Resume Next lets every following Close and Dispose run even when one throws,
        ' for instance when a field is Nothing. A single failure therefore does not stop the rest
        ' from being released.
        On Error Resume Next
        ' Both connections are closed before any adapter or command that may use them is disposed.
        _connection.Close()
        _assessesConnection.Close()
        _dataAdapter.Dispose()
        _dataSet.Dispose()
        _bindingSource.Dispose()
        cmd.Dispose()
        _assessesAdapter.Dispose()
        _assessesDataSet.Dispose()
        _assessesBindingSource.Dispose()
        _assessesCommand.Dispose()
        _assessAdapter.Dispose()
        _assessDataSet.Dispose()
        _assessBindingSource.Dispose()
        _assessCommand.Dispose()
        _ownerAdapter.Dispose()
        _ownerDataSet.Dispose()
        _ownerBinding.Dispose()
        _ownerCommand.Dispose()
        _bankAdapter.Dispose()
        _bankDataSet.Dispose()
        _bankBindingSource.Dispose()
        _bankCommand.Dispose()
        _accountsAdapter.Dispose()
        _accountDataSet.Dispose()
        _accountBindingSource.Dispose()
        _accountsCommand.Dispose()
        _adapterSix.Dispose()
        _dataSet6.Dispose()
        _bindingSource6.Dispose()
        _command6.Dispose()
        _adapterSeven.Dispose()
        _dataSet7.Dispose()
        _bindingSource7.Dispose()
        _command7.Dispose()
        _adapterEight.Dispose()
        _anxData.Dispose()
        _anxSource.Dispose()
        ' The annex group disposes three commands, while the group for _adapterNine below disposes
        ' no command.
        _annexCommand1.Dispose()
        _annexCommand2.Dispose()
        _annexCommand3.Dispose()
        _adapterNine.Dispose()
        _anx3Data.Dispose()
        _anx3Source.Dispose()
        _adapterTen.Dispose()
        TransactionData.Dispose()
        TransactionSource.Dispose()
        _command10.Dispose()
        _adapterEleven.Dispose()
        CommodityData.Dispose()
        CommoditySource.Dispose()
        _command11.Dispose()
        _challanAdapter.Dispose()
        _challanData.Dispose()
        _challanSource.Dispose()
        _challanCommand.Dispose()
    End Sub


End Class
