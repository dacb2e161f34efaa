''' <summary>
''' Collects helpers for an April-to-March financial year whose start year comes from SelDeal.Yr.
''' monthly turns a period code into dd/MM/yyyy bounds stored in Fdt and TDt, and FillCSTChlArr
''' sorts CSTChallan rows into 13 month buckets. ConvAmtTxt spells an amount in Indian grouping by
''' passing digit pairs to the recursive retwamt. SetWinRepToSpec and SetReportViewerPrntFlg both
''' find the base folder by cutting SelDeal.path just before "\DATA", then write an RDLC file from a
''' template or hide viewer buttons. GetValue runs a single-value query.
''' </summary>
Public Class Class1
    Public Shared FrDate As Integer
    Public Shared Flg As Double
    Public Shared Path As String
    Public Shared MPath As String
    ''' <summary>
    ''' Set by monthly and read afterwards by the caller. These are instance fields, so they must be
    ''' read from the same Class1 object that monthly was called on.
    ''' </summary>
    Public Fdt As String
    Public TDt As String
    ''' <summary>
    ''' Maps 1 to the text "1". For any other value chk is never assigned.
    ''' </summary>
    Public Function retval(ByVal val1 As Integer) As String
        Dim chk As String
        If val1 = 1 Then
            chk = "1"
        Else
        End If
        retval = chk
    End Function

    ''' <summary>
    ''' Reorders a dd/MM/yyyy string into MM/dd/yyyy and then parses it with CDate. Because of On
    ''' Error Resume Next, a failed parse leaves mydate at its default Date, and that default is
    ''' what gets returned as text.
    ''' </summary>
    Public Function retmdy(ByVal datestr As String) As String
        On Error Resume Next
        Dim ch As Char
        Dim mystr As String
        Dim mydate As Date
        ch = "d"c
        ' Mid is 1-based, so position 4 with length 2 is the month part of dd/MM/yyyy, and
        ' position 7 with length 4 is the year.
        mystr = Mid(datestr, 4, 2)
        mystr = mystr & "/"
        mystr = mystr & Mid(datestr, 1, 2)
        mystr = mystr & "/"
        mystr = mystr & Mid(datestr, 7, 4)
        mydate = CDate(mystr)
        retmdy = CStr(mydate)


    End Function

    ''' <summary>
    ''' Codes 1-12 are single months, and months 1-3 fall in SelDeal.Yr + 1. Codes 21-24 are
    ''' quarters, 51/52 are half years, 13 is the whole year and 31 is only the closing day. Any
    ''' other code leaves Fdt and TDt as they were. Callers use Fdt and TDt, not the return value.
    ''' </summary>
    Public Function monthly(ByVal rdate As Integer) As String

        If rdate = 4 Then
            Fdt = "01/04/" & SelDeal.Yr
            TDt = "30/04/" & SelDeal.Yr
        ElseIf rdate = 5 Then
            Fdt = "01/05/" & SelDeal.Yr
            TDt = "31/05/" & SelDeal.Yr
        ElseIf rdate = 6 Then
            Fdt = "01/06/" & SelDeal.Yr
            TDt = "30/06/" & SelDeal.Yr
        ElseIf rdate = 7 Then
            Fdt = "01/07/" & SelDeal.Yr
            TDt = "31/07/" & SelDeal.Yr
        ElseIf rdate = 8 Then
            Fdt = "01/08/" & SelDeal.Yr
            TDt = "31/08/" & SelDeal.Yr
        ElseIf rdate = 9 Then
            Fdt = "01/09/" & SelDeal.Yr
            TDt = "30/09/" & SelDeal.Yr
        ElseIf rdate = 10 Then
            Fdt = "01/10/" & SelDeal.Yr
            TDt = "31/10/" & SelDeal.Yr
        ElseIf rdate = 11 Then
            Fdt = "01/11/" & SelDeal.Yr
            TDt = "30/11/" & SelDeal.Yr
        ElseIf rdate = 12 Then
            Fdt = "01/12/" & SelDeal.Yr
            TDt = "31/12/" & SelDeal.Yr
        ElseIf rdate = 1 Then
            ' Val makes the year numeric so + 1 adds rather than concatenates. In the other
            ' branches the same happens because + binds tighter than &, so a year Y becomes "Y+1",
            ' not Y followed by "1".
            Fdt = "01/01/" & Val(SelDeal.Yr) + 1
            TDt = "31/01/" & Val(SelDeal.Yr) + 1
        ElseIf rdate = 2 Then
            Fdt = "01/02/" & SelDeal.Yr + 1
            Dim y1 As Integer
            y1 = SelDeal.Yr + 1
            TDt = "28/02/" & SelDeal.Yr + 1
            ' The February end defaults to the 28th and moves to the 29th only when the following
            ' calendar year is a leap year.
            If Date.IsLeapYear(y1) = True Then
                TDt = "29/02/" & SelDeal.Yr + 1
            End If
        ElseIf rdate = 3 Then
            Fdt = "01/03/" & SelDeal.Yr + 1
            TDt = "31/03/" & SelDeal.Yr + 1

        ElseIf rdate = 21 Then
            Fdt = "01/04/" & SelDeal.Yr
            TDt = "30/06/" & SelDeal.Yr
        ElseIf rdate = 22 Then
            Fdt = "01/07/" & SelDeal.Yr
            TDt = "30/09/" & SelDeal.Yr
        ElseIf rdate = 23 Then
            Fdt = "01/10/" & SelDeal.Yr
            TDt = "31/12/" & SelDeal.Yr
        ElseIf rdate = 24 Then
            Fdt = "01/01/" & SelDeal.Yr + 1
            TDt = "31/03/" & SelDeal.Yr + 1

        ElseIf rdate = 31 Then
            ' Start and end are the same day, the last day of the financial year. FillCSTChlArr
            ' matches this date and files it under bucket 13.
            Fdt = "31/03/" & SelDeal.Yr + 1
            TDt = "31/03/" & SelDeal.Yr + 1

        ElseIf rdate = 51 Then
            Fdt = "01/04/" & SelDeal.Yr
            TDt = "30/09/" & SelDeal.Yr
        ElseIf rdate = 52 Then
            Fdt = "01/10/" & SelDeal.Yr
            TDt = "31/03/" & SelDeal.Yr + 1

        ElseIf rdate = 13 Then
            Fdt = "01/04/" & SelDeal.Yr
            TDt = "31/03/" & SelDeal.Yr + 1

        End If
    End Function

    ''' <summary>
    ''' Spells a rupee amount in Indian grouping. Trace for 123456.5: paisa "5" is padded to "50"
    ''' and gives " Fifty Paisa". Then "56" gives Rupees, "4" gives Hundred, "23" gives Thousand and
    ''' "1" gives Lac. The result is " One Lac Twenty Three Thousand Four Hundred Fifty Six Rupees
    ''' Fifty Paisa".
    ''' </summary>
    Public Function ConvAmtTxt(ByVal amtval As Double)
        'Variable Declaration
        Dim amtStr As String
        Dim i, num As Integer
        Dim StrPin As Integer
        Dim PaisaStr, InitStr, InPstr, wstr, savewstr As String
        Dim RuFlg As Boolean
        Dim ParAmtCon As String
        'Code Begins
        RuFlg = False
        ParAmtCon = ""
        ' The sign becomes the word "minus". Only the magnitude from Math.Abs is spelled.
        If amtval < 0 Then
            ParAmtCon = "minus"
        End If
        amtStr = Trim(Math.Abs(amtval))
        StrPin = amtStr.IndexOf(".")
        ' A point found after at least one digit marks paisa. Only two characters after it are
        ' read, and a single digit is padded, so .5 is read as 50 paisa, not 5.
        If StrPin > 0 Then
            PaisaStr = Mid(amtStr, StrPin + 2, 2)
            If Len(PaisaStr) = 1 Then PaisaStr = PaisaStr & "0"
            wstr = retwamt(PaisaStr)
            If wstr <> "" Then
                wstr = wstr & " Paisa"
            End If
            savewstr = wstr
            ' Drops the fraction so the loop below sees only whole rupees.
            amtStr = Mid(amtStr, 1, StrPin)
        End If
        num = amtStr.Length
        i = 0
        InPstr = ""
        Do While num > 0
            Select Case num
                Case Is > 2
                    ' The group at i = 1 (hundreds) takes one digit. Every other group takes two
                    ' digits from the right.
                    If i <> 1 Then
                        PaisaStr = Mid(amtStr, num - 1, 2)
                        wstr = retwamt(PaisaStr)
                        amtStr = Mid(amtStr, 1, num - 2)
                        num = amtStr.Length
                    Else
                        PaisaStr = Mid(amtStr, num, 1)
                        wstr = retwamt(PaisaStr)
                        amtStr = Mid(amtStr, 1, num - 1)
                        num = amtStr.Length
                    End If
                Case Else
                    ' When two or fewer digits remain, the whole rest forms the last group, except
                    ' in the hundreds slot, which still takes one digit.
                    If i <> 1 Then
                        wstr = retwamt(amtStr)
                        amtStr = ""
                        num = 0
                    Else
                        PaisaStr = Mid(amtStr, num, 1)
                        wstr = retwamt(PaisaStr)
                        amtStr = Mid(amtStr, 1, num - 1)
                        num = amtStr.Length
                    End If

            End Select


            ' A zero group ("0" or "00") spells as empty, so no unit word is added for it.
            If wstr <> "" Then

                Select Case i
                    Case 0
                        wstr = wstr & " Rupees"
                        RuFlg = True
                    Case 1
                        wstr = wstr & " Hundred"
                    Case 2
                        wstr = wstr & " Thousand"
                    Case 3
                        wstr = wstr & " Lac"
                    Case 4
                        wstr = wstr & " Crore"
                End Select
            End If


            ' Groups are read right to left, so each new, higher group is put in front.
            InPstr = wstr & InPstr

            i = i + 1
        Loop

        InitStr = InPstr
        ' If the rupee group was zero, the unit goes at the end. For 500, "00" is empty and "5"
        ' gives " Five Hundred", so the result is " Five Hundred Rupees".
        If RuFlg = False Then InitStr = InitStr & " Rupees"
        ' Paisa words always come last, after the rupee part.
        If savewstr <> "" Then InitStr = InitStr & savewstr
        Return ParAmtCon + InitStr
    End Function

    ''' <summary>
    ''' Returns words for a one- or two-character digit string, each word with a leading space. "0"
    ''' and "00" give an empty string. A two-digit value not in the table is split into its tens and
    ''' units, for example "47" becomes retwamt("40") followed by retwamt("7").
    ''' </summary>
    Public Function retwamt(ByVal pstr As String)
        Dim temp_var_One As String
        Dim temp_var_Two As String
        Dim InStrBuilder As String = ""

        Select Case pstr
            Case "0"
                InStrBuilder = InStrBuilder & ""
            Case "1"
                InStrBuilder = InStrBuilder & " One"
            Case "2"
                InStrBuilder = InStrBuilder & " Two"
            Case "3"
                InStrBuilder = InStrBuilder & " Three"
            Case "4"
                InStrBuilder = InStrBuilder & " Four"
            Case "5"
                InStrBuilder = InStrBuilder & " Five"
            Case "6"
                InStrBuilder = InStrBuilder & " Six"
            Case "7"
                InStrBuilder = InStrBuilder & " Seven"
            Case "8"
                InStrBuilder = InStrBuilder & " Eight"
            Case "9"
                InStrBuilder = InStrBuilder & " Nine"
            Case "00"
                InStrBuilder = InStrBuilder & ""
            Case "01"
                InStrBuilder = InStrBuilder & " One"
            Case "02"
                InStrBuilder = InStrBuilder & " Two"
            Case "03"
                InStrBuilder = InStrBuilder & " Three"
            Case "04"
                InStrBuilder = InStrBuilder & " Four"
            Case "05"
                InStrBuilder = InStrBuilder & " Five"
            Case "06"
                InStrBuilder = InStrBuilder & " Six"
            Case "07"
                InStrBuilder = InStrBuilder & " Seven"
            Case "08"
                InStrBuilder = InStrBuilder & " Eight"
            Case "09"
                InStrBuilder = InStrBuilder & " Nine"
            Case "10"
                InStrBuilder = InStrBuilder & " Ten"
            Case "11"
                InStrBuilder = InStrBuilder & " Eleven"
            Case "12"
                InStrBuilder = InStrBuilder & " Twelve"
            Case "13"
                InStrBuilder = InStrBuilder & " Thirteen"
            Case "14"
                InStrBuilder = InStrBuilder & " Fourteen"
            Case "15"
                InStrBuilder = InStrBuilder & " Fifteen"
            Case "16"
                InStrBuilder = InStrBuilder & " Sixteen"
            Case "17"
                InStrBuilder = InStrBuilder & " Seventeen"
            Case "18"
                InStrBuilder = InStrBuilder & " Eighteen"
            Case "19"
                InStrBuilder = InStrBuilder & " Ninteen"
            Case "20"
                InStrBuilder = InStrBuilder & " Twenty"
            Case "30"
                InStrBuilder = InStrBuilder & " Thirty"
            Case "40"
                InStrBuilder = InStrBuilder & " Fourty"
            Case "50"
                InStrBuilder = InStrBuilder & " Fifty"
            Case "60"
                InStrBuilder = InStrBuilder & " Sixty"
            Case "70"
                InStrBuilder = InStrBuilder & " Seventy"
            Case "80"
                InStrBuilder = InStrBuilder & " Eighty"
            Case "90"
                InStrBuilder = InStrBuilder & " Ninty"
            Case Else
                temp_var_One = Mid(pstr, 1, 1)
                temp_var_Two = Mid(pstr, 2, 1)
                temp_var_One = temp_var_One + "0"
                InStrBuilder += retwamt(temp_var_One) + ""
                InStrBuilder += retwamt(temp_var_Two)
        End Select
        Return InStrBuilder
    End Function

    ''' <summary>
    ''' ChalArr needs at least 13 slots. Each slot gets a new ArrayList, so anything already in it
    ''' is dropped. Every row added is a six-element array holding challan number, challan date,
    ''' amount, bank name, submission date and branch name.
    ''' </summary>
    Public Sub FillCSTChlArr(ByRef ChalArr() As ArrayList, ByVal Cn As OleDb.OleDbConnection, Optional ByVal FromDate As String = "")

        Dim i As Integer = 0
        Dim ChalList As ArrayList
        Dim CsTChlCmd As System.Data.OleDb.OleDbCommand
        Dim CstChlRdr As System.Data.OleDb.OleDbDataReader

        Dim CNo As Integer


        For i = 0 To 12
            ChalList = New ArrayList
            ChalArr(i) = ChalList
        Next

        Try
            ' Without FromDate every challan is read. With FromDate this command is replaced by a
            ' filtered one. OLE DB matches ? by position, so "@FROMDATE" only labels the value.
            CsTChlCmd = New OleDb.OleDbCommand("Select * from CSTChallan Order By CHLDATE", Cn)
            If FromDate.Trim <> "" Then
                CsTChlCmd = New OleDb.OleDbCommand("Select * from CSTChallan where FROMDATE = ? Order By CHLDATE", Cn)
                CsTChlCmd.Parameters.AddWithValue("@FROMDATE", FromDate)
            End If
            CstChlRdr = CsTChlCmd.ExecuteReader
            While CstChlRdr.Read
                ' A row that throws is skipped by this inner Catch, and reading goes on with the
                ' next row. A failure outside it ends loading with whatever buckets are filled so
                ' far.
                Try
                    If CstChlRdr("FROMDATE").ToString.Trim <> "" Then


                        ' Takes the month from characters 4-5 of the dd/MM/yyyy text. For example
                        ' "/07/" gives 7, which is stored at index 6. January goes to index 0, so
                        ' buckets follow calendar order, not financial-year order.
                        CNo = Val(Mid(CstChlRdr("FROMDATE").ToString, 4, 2))
                        ' The row dated on the closing day of the financial year (code 31 in
                        ' monthly) goes to bucket 13, index 12, instead of March.
                        If CstChlRdr("FROMDATE").ToString = "31/03/" & Val(SelDeal.Yr) + 1 Then CNo = 13

                        If ((CNo > 0) And (CNo <= 13)) Then
                            Dim StrArr(5) As Object
                            StrArr(0) = CstChlRdr("CHLNO").ToString
                            StrArr(1) = " "
                            If CstChlRdr("CHLDATE").ToString <> "" Then
                                ' Dates in or before 1900 stay as a single space, as do empty
                                ' values.
                                If Year(CstChlRdr("CHLDATE")) > 1900 Then StrArr(1) = Format(CstChlRdr("CHLDATE"), "dd/MM/yyyy")
                            End If
                            StrArr(2) = Val(CstChlRdr("CHLAMT").ToString)
                            StrArr(3) = CstChlRdr("BNKNAME").ToString
                            StrArr(4) = " "
                            If CstChlRdr("SUBDATE").ToString <> "" Then
                                If Year(CstChlRdr("SUBDATE")) > 1900 Then StrArr(4) = Format(CstChlRdr("SUBDATE"), "dd/MM/yyyy")
                            End If
                            StrArr(5) = CstChlRdr("BRCHNAME").ToString
                            ChalArr(CNo - 1).Add(StrArr)
                        End If
                    End If
                Catch ex As Exception
                End Try
            End While
            CsTChlCmd.Dispose()
            CstChlRdr.Close()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Cuts from TmpStr the first span from StartTagStr through the end of EndTagStr and puts a
    ''' CRLF in its place. Matching ignores case. If either tag is missing, TmpStr is unchanged. For
    ''' "ab&lt;X&gt;cd&lt;/X&gt;ef" with tags "&lt;x&gt;" and "&lt;/x&gt;", the result is "ab",
    ''' CRLF, "ef".
    ''' </summary>
    Public Sub RemContStrFromRdlc(ByRef TmpStr As String, ByVal StartTagStr As String, ByVal EndTagStr As String)
        Try
            Dim StartTgpos As Integer
            Dim StrPrefix As String
            Dim StrPostFix As String
            Dim TagStr As String
            Dim EndTgpos As Integer
            StartTgpos = TmpStr.ToUpper.IndexOf((UCase(StartTagStr)), 0)
            EndTgpos = -1
            If StartTgpos <> -1 Then
                ' The end tag is searched only from the start tag onward, so an earlier end tag is
                ' ignored.
                EndTgpos = TmpStr.ToUpper.IndexOf((UCase(EndTagStr)), StartTgpos)
                If EndTgpos <> -1 Then
                    EndTgpos = EndTgpos + EndTagStr.Length
                    ' IndexOf is 0-based and Mid is 1-based. StartTgpos characters give the text
                    ' before the tag, and EndTgpos + 1 is the 1-based position just after the end
                    ' tag.
                    StrPrefix = Mid(TmpStr, 1, StartTgpos)
                    StrPostFix = Mid(TmpStr, EndTgpos + 1, TmpStr.Length - 1)
                    TagStr = Mid(TmpStr, StartTgpos, EndTgpos - StartTgpos + 1)
                    TmpStr = StrPrefix & vbCrLf & StrPostFix
                End If
            End If
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Returns True only when the output file exists after writing. If the report file is missing,
    ''' the detail text is empty. Any exception returns False, including a path with no "\DATA"
    ''' part, which makes Substring throw.
    ''' </summary>
    Public Function SetWinRepToSpec(ByVal WinFlNm As String, ByVal SpecFlNm As String, ByVal RepHdrString As String) As Boolean
        Dim StrPath As String
        Dim StrFileData As String
        Dim RetFileData As String
        Try
            StrPath = SelDeal.path
            StrPath = StrPath.Substring(0, StrPath.ToUpper.IndexOf("\DATA"))
            StrFileData = ""
            If My.Computer.FileSystem.FileExists(StrPath & "\Reports\" & WinFlNm) Then
                StrFileData = My.Computer.FileSystem.ReadAllText(StrPath & "\Reports\" & WinFlNm)
                AdtFrntPg217.RepDosChr(StrFileData)
                ' Chr(27) is the ASCII escape character. Its "CH" sequence is removed from the
                ' report text.
                StrFileData = StrFileData.Replace(Chr(27) & "CH", "")
            End If

            RetFileData = My.Computer.FileSystem.ReadAllText(StrPath & "\eSupport\RetFiles\TxtFileView.rdlc")
            RetFileData = RetFileData.Replace("?hdrstring?", RepHdrString)
            RetFileData = RetFileData.Replace("?detstring?", StrFileData)
            ' Escaping runs after both substitutions, so ampersands from the header and the report
            ' text also become &amp;. Doing it earlier would leave them unescaped.
            RetFileData = RetFileData.Replace("&", "&amp;")
            My.Computer.FileSystem.WriteAllText(StrPath & "\eSupport\RetFiles\" & SpecFlNm, RetFileData, False)
            If My.Computer.FileSystem.FileExists(StrPath & "\eSupport\RetFiles\" & SpecFlNm) = True Then
                Return True
            End If

        Catch ex As Exception
        End Try
        Return False
    End Function

    ''' <summary>
    ''' Hides print and export only when Prnt.Alw in the base folder reads as 0. A missing file
    ''' keeps DataDef at 1, so nothing changes. Val of non-numeric text is 0, so such text also
    ''' hides the buttons.
    ''' </summary>
    Public Sub SetReportViewerPrntFlg(ByRef FrmNm As Form, Optional ByRef RepVwer As Microsoft.Reporting.WinForms.ReportViewer = Nothing)
        Try

            Dim SPos As Double
            Dim ParPath As String
            Dim DataDef, i As Integer
            If SelDeal.path.Trim <> "" Then
                DataDef = 1
                ParPath = ""
                SPos = UCase(SelDeal.path).IndexOf("\DATA")
                Try
                    ' When "\DATA" is absent, SPos is -1 and Mid throws. The inner Catch then
                    ' leaves the viewers untouched.
                    ParPath = Mid(SelDeal.path, 1, SPos)

                    If My.Computer.FileSystem.FileExists(ParPath & "\Prnt.Alw") = True Then
                        DataDef = Val(My.Computer.FileSystem.ReadAllText(ParPath & "\Prnt.Alw"))
                    End If
                    If DataDef = 0 Then
                        If Not IsNothing(RepVwer) Then
                            RepVwer.ShowExportButton = False
                            RepVwer.ShowPrintButton = False
                        Else
                            ' Only the form's direct controls are scanned, so a viewer nested
                            ' inside a container control is not reached. The type is compared by
                            ' its full name.
                            For i = 0 To FrmNm.Controls.Count - 1

                                Try
                                    If UCase(FrmNm.Controls.Item(i).GetType.ToString) = UCase("Microsoft.Reporting.WinForms.ReportViewer") Then
                                        SetRepVwrProp(FrmNm.Controls.Item(i))
                                    End If
                                Catch ex As Exception

                                End Try
                            Next
                        End If

                    End If
                Catch ex As Exception

                End Try
            End If
        Catch ex As Exception
        End Try
    End Sub
    Public Sub SetRepVwrProp(ByRef RepVwer As Control)
        Try
            ' Only visible viewers are changed. A control that fails the cast is skipped by the
            ' Catch.
            If RepVwer.Visible = True Then
                CType(RepVwer, Microsoft.Reporting.WinForms.ReportViewer).ShowExportButton = False
                CType(RepVwer, Microsoft.Reporting.WinForms.ReportViewer).ShowPrintButton = False
            End If
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Returns the first column of the first row as text. The default is "0", but an empty string
    ''' when that column is a String type and no row comes back. Any error returns whatever default
    ''' was set before it.
    ''' </summary>
    Public Function GetValue(ByRef con As System.Data.OleDb.OleDbConnection, ByVal cmdstr As String, Optional ByVal MsgFlg As Boolean = True) As String
        Dim dval As String = "0"

        Try
            Dim cmd As System.Data.OleDb.OleDbCommand = Nothing
            cmd = New OleDb.OleDbCommand(cmdstr, con)
            Dim dr As System.Data.OleDb.OleDbDataReader = cmd.ExecuteReader
            dr.Read()
            If dr.GetFieldType(0).ToString = "System.String" Then dval = ""
            ' HasRows tells whether there is a row even after Read, so dr(0) is read only when the
            ' result has data.
            If dr.HasRows Then
                dval = dr(0).ToString
            End If
            cmd.Dispose()
            dr.Close()
        Catch ex As Exception

        End Try
        Return dval
    End Function
End Class
