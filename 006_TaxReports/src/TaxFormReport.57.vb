' Builds lines of a tax form report as text passed to addline, with BoldOn/BoldOff and
' UnderlineOn/UnderlineOff markers around values. The methods read the first row of a dataset, or
' loop over rows of one, through class-level scratch strings (ostr, bname, bname1, bname2) and the
' class-level _rowIndex, so each call overwrites what the previous one left there. Address and
' contact lines join only the non-empty fields with separators, and business-type flags become
' labels. Branch and partner rows split a long address at a fixed width or at its first CR-LF and
' send the remainder to WrdwrpTxt. ConvIntoNA rewrites zero and blank entries of a jagged array
' according to FlagGrid, which must already be set when it is called.
Partial Public Class TaxFormReport

    Public Sub PrnAdtAddr()

        ostr = ""
        bname = ""
        ' Every field comes from row 0 only, so the table must hold at least one row. Each later
        ' field is added with ", " only when both it and the text so far are non-empty; rbfno
        ' "12", building "" and alw "MG Road" give "12, MG Road".
        bname = _dataSet.Tables(0).Rows(0).Item("rbfno").ToString.Trim
        ostr = ostr & bname
        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("building").ToString.Trim
        If bname.Trim <> "" And ostr <> "" Then
            ostr = ostr & ", " & bname
        Else
            ostr = ostr & bname
        End If


        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("alw").ToString.Trim
        If bname.Trim <> "" And ostr <> "" Then
            ostr = ostr & ", " & bname
        Else
            ostr = ostr & bname
        End If
        ' A line is printed only when some part of it had text, so an address with no house
        ' details prints no blank line.
        If ostr <> "" Then
            addline(Space(4) & BoldOn & ostr & BoldOff)
        End If

        ostr = ""
        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("postoffice").ToString.Trim
        If bname.Trim <> "" Then
            ostr = ostr & bname
        End If

        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("taluka").ToString.Trim
        If bname.Trim <> "" And ostr <> "" Then
            ostr = ostr & ", " & bname
        Else
            ostr = ostr & bname
        End If

        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("city").ToString.Trim
        If bname.Trim <> "" And ostr <> "" Then
            ostr = ostr & ", " & bname
        Else
            ostr = ostr & bname
        End If
        If ostr <> "" Then
            addline(Space(4) & BoldOn & ostr & BoldOff)
        End If

        bname = ""
        ostr = ""
        ' State and pincode are read without Trim, so surrounding spaces in them stay in the
        ' printed text. The pincode is joined with "-", giving for example "Gujarat-380001".
        bname = _dataSet.Tables(0).Rows(0).Item("State")
        ostr = ostr & bname


        bname = ""
        bname = _dataSet.Tables(0).Rows(0).Item("pincode")
        If bname.Trim <> "" And ostr <> "" Then
            ostr = ostr & "-" & bname
        Else
            ostr = ostr & bname
        End If
        If ostr <> "" Then
            addline(Space(4) & BoldOn & ostr & BoldOff)
        End If
        bname = _dataSet.Tables(0).Rows(0).Item("tpno")
        ' Padding to 25 before UnderlineOff makes the underline a fixed width even for short or
        ' empty numbers.
        bname = BoldOn & UnderlineOn & bname.PadRight(25) & UnderlineOff & BoldOff
        bname1 = _dataSet.Tables(0).Rows(0).Item("faxno")
        bname1 = BoldOn & UnderlineOn & bname1.PadRight(25) & UnderlineOff & BoldOff


        ' The phone line is always printed. The fax part appears only when the raw faxno is
        ' non-blank after trimming; otherwise a single space is added.
        addline("    Phone No  : " + bname + IIf(_dataSet.Tables(0).Rows(0).Item("faxno").ToString.Trim <> "", "    Fax   : " + bname1, " "))

        bname = _dataSet.Tables(0).Rows(0).Item("mobile")
        ' Each of mobile and email gets its label only when it has a value, so an empty one adds
        ' nothing to the joined line.
        If bname <> "" Then
            bname = "    Mobile No : " & BoldOn & UnderlineOn & bname.PadRight(25) & UnderlineOff & BoldOff
        End If
        bname1 = _dataSet.Tables(0).Rows(0).Item("emailid")
        If bname1 <> "" Then
            bname1 = "    Email : " & BoldOn & UnderlineOn & bname1.PadRight(25) & UnderlineOff & BoldOff
        End If
        If bname <> "" Or bname1 <> "" Then
            addline(bname + bname1)
        End If
    End Sub
    Public Sub NatureBuss(ByVal Pnt As String)
        Dim Str As String = ""
        Dim s11, s12, s13, s14, s15, s16, s17, s18 As String
        Dim s21, s22, s23, s24, s25 As String
        If _assessBindingSource.Count > 0 Then
            ' The flags are read only when the binding source has a row. Any non-zero value sets
            ' that label, and unset labels stay Nothing, which VB's string comparison treats as
            ' equal to "".
            If _assessDataSet.Tables(0).Rows(0).Item("no1") <> 0 Then
                Str = "Manufacturer"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no2") <> 0 Then
                s11 = "Resaller"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no3") <> 0 Then
                s12 = "Importer"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no4") <> 0 Then
                s13 = "Exporter"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no5") <> 0 Then
                s14 = "Wholesaler"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no6") <> 0 Then
                s15 = "Retailer"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no7") <> 0 Then
                s16 = "Comm. Agent"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no8") <> 0 Then
                s17 = "C & F Agent"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no9") <> 0 Then
                s18 = "Stockiest"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no10") <> 0 Then
                s21 = "Distributors"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no11") <> 0 Then
                s22 = "Works Contractors"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no12") <> 0 Then
                s23 = "Hire Purchaser"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no13") <> 0 Then
                s24 = "Leasing"
            End If
            If _assessDataSet.Tables(0).Rows(0).Item("no14") <> 0 Then
                s25 = "Hotelier"
            End If
        End If

        ' The first label found in flag order becomes the headline value. The empty Str = Str
        ' branch only stops the chain when Manufacturer is set. If no flag is set, Str stays ""
        ' and the headline prints 14 blank spaces.
        If Str <> "" Then
            Str = Str
        ElseIf s11 <> "" Then
            Str = s11
        ElseIf s12 <> "" Then
            Str = s12
        ElseIf s13 <> "" Then
            Str = s13
        ElseIf s14 <> "" Then
            Str = s14
        ElseIf s15 <> "" Then
            Str = s15
        ElseIf s16 <> "" Then
            Str = s16
        ElseIf s17 <> "" Then
            Str = s17
        ElseIf s18 <> "" Then
            Str = s18
        ElseIf s21 <> "" Then
            Str = s21
        ElseIf s22 <> "" Then
            Str = s22
        ElseIf s23 <> "" Then
            Str = s23
        ElseIf s24 <> "" Then
            Str = s24
        ElseIf s25 <> "" Then
            Str = s25
        End If

        addline(Pnt & "Nature of business (Please Specify)                       : " & BoldOn & Str.PadRight(14) & BoldOff)
        ' Each other set label goes on its own line, indented 64 spaces. Comparing with Str skips
        ' the one already on the headline. With no2 and no5 set, the headline shows Resaller and
        ' the next line shows Wholesaler.
        If Str <> s11 And s11 <> "" Then
            addline(Space(64) & BoldOn & s11.PadRight(14) & BoldOff)
        End If
        If Str <> s12 And s12 <> "" Then
            addline(Space(64) & BoldOn & s12.PadRight(14) & BoldOff)
        End If
        If Str <> s13 And s13 <> "" Then
            addline(Space(64) & BoldOn & s13.PadRight(14) & BoldOff)
        End If
        If Str <> s14 And s14 <> "" Then
            addline(Space(64) & BoldOn & s14.PadRight(14) & BoldOff)
        End If
        If Str <> s15 And s15 <> "" Then
            addline(Space(64) & BoldOn & s15.PadRight(14) & BoldOff)
        End If
        If Str <> s16 And s16 <> "" Then
            addline(Space(64) & BoldOn & s16.PadRight(14) & BoldOff)
        End If
        If Str <> s17 And s17 <> "" Then
            addline(Space(64) & BoldOn & s17.PadRight(14) & BoldOff)
        End If
        If Str <> s18 And s18 <> "" Then
            addline(Space(64) & BoldOn & s18.PadRight(14) & BoldOff)
        End If
        If Str <> s21 And s21 <> "" Then
            addline(Space(64) & BoldOn & s21.PadRight(14) & BoldOff)
        End If
        If Str <> s22 And s22 <> "" Then
            addline(Space(64) & BoldOn & s22.PadRight(14) & BoldOff)
        End If
        If Str <> s23 And s23 <> "" Then
            addline(Space(64) & BoldOn & s23.PadRight(14) & BoldOff)
        End If
        If Str <> s24 And s24 <> "" Then
            addline(Space(64) & BoldOn & s24.PadRight(14) & BoldOff)
        End If
        If Str <> s25 And s25 <> "" Then
            addline(Space(64) & BoldOn & s25.PadRight(14) & BoldOff)
        End If

    End Sub
    ''' <summary>
    ''' AnsArr is indexed late-bound as rows of columns. Columns run from 0 to iNum inclusive, so
    ''' iNum must be the last valid column index of every row.
    ''' </summary>
    Public Sub ConvIntoNA(ByRef AnsArr As Array, ByVal iNum As Integer)
        Dim iSrNo As Integer = 0
        Dim iGrid As Integer = 0
        For iSrNo = 0 To AnsArr.Length - 1
            For iGrid = 0 To iNum
                ' Column 3 is treated as text, and blank becomes "NA". Any exception here, such as
                ' one from a Nothing entry, is swallowed and the entry is left as it was.
                If iGrid = 3 Then
                    Try
                        If AnsArr(iSrNo)(iGrid).ToString.Trim = "" Then
                            AnsArr(iSrNo)(iGrid) = "NA"
                        End If
                    Catch ex As Exception
                    End Try
                Else
                    ' Every other column is compared with 0 outside any Try, so a value that
                    ' cannot be compared throws to the caller. FlagGrid 1, 2, 3 or 4 turns a zero
                    ' into "0", "NA", "" or "Nil", and any other FlagGrid leaves it unchanged.
                    ' With FlagGrid 4, a row {5, 0} becomes {5, "Nil"}.
                    Select Case FlagGrid
                        Case 1
                            If AnsArr(iSrNo)(iGrid) = 0 Then AnsArr(iSrNo)(iGrid) = "0"
                        Case 2
                            If AnsArr(iSrNo)(iGrid) = 0 Then AnsArr(iSrNo)(iGrid) = "NA"
                        Case 3
                            If AnsArr(iSrNo)(iGrid) = 0 Then AnsArr(iSrNo)(iGrid) = ""
                        Case 4
                            If AnsArr(iSrNo)(iGrid) = 0 Then AnsArr(iSrNo)(iGrid) = "Nil"
                    End Select
                End If
            Next
        Next
    End Sub
    Public Sub GetBranchState()
        ' The loop is bounded by the binding source's Count but indexes the dataset's table, so
        ' the two must list the same rows.
        For _rowIndex = 0 To _anx3Source.Count - 1
            bname = _anx3Data.Tables(0).Rows(_rowIndex).Item("branchname")
            bname1 = _anx3Data.Tables(0).Rows(_rowIndex).Item("add")
            Dim sBranchState As String = ""
            ' An address with no CR and more than 34 characters keeps its first 35 characters, and
            ' the text from character 36 onward, up to 72 characters, becomes the overflow. At
            ' exactly 35 characters the overflow is empty.
            If bname1.Length > 34 And bname1.IndexOf(ControlChars.Cr) = -1 Then
                sBranchState = Mid(bname1, 36, 72)
                bname1 = Mid(bname1, 1, 35)
            End If
            ' Only an address that had a CR reaches this branch, because the first branch leaves
            ' no CR behind. IndexOf is 0-based and Mid is 1-based, so IndexOf+3 skips the CR-LF
            ' pair: in "12 Park St" CR LF "Pune", CR is at index 10, so the overflow starts at
            ' position 13 ("Pune") and the first part is Mid(1, 10).
            If bname1.IndexOf(ControlChars.Cr) > -1 Then
                sBranchState = Mid(bname1, bname1.IndexOf(ControlChars.Cr) + 3, bname1.Length - 1)
                bname1 = Mid(bname1, 1, bname1.IndexOf(ControlChars.Cr))
            End If
            bname = bname.PadRight(25)
            bname1 = bname1.PadRight(35)
            ' The four spaces, the 25-character name and one space put the address 30 visible
            ' characters in (format codes aside), matching the 30 given to WrdwrpTxt for the
            ' overflow.
            addline("    " & BoldOn & bname & BoldOff & " " & bname1)
            If sBranchState.Trim <> "" Then
                WrdwrpTxt(sBranchState, 30, 35)
            End If
        Next
    End Sub
    Public Sub GetBranchOState()
        ' This repeats GetBranchState's split and layout, but takes its rows from the assessee
        ' dataset and its binding source.
        For _rowIndex = 0 To _assessesBindingSource.Count - 1
            bname = _assessesDataSet.Tables(0).Rows(_rowIndex).Item("branchname")
            bname1 = _assessesDataSet.Tables(0).Rows(_rowIndex).Item("add")
            Dim sBranchState As String = ""
            If bname1.Length > 34 And bname1.IndexOf(ControlChars.Cr) = -1 Then
                sBranchState = Mid(bname1, 36, 72)
                bname1 = Mid(bname1, 1, 35)
            End If
            If bname1.IndexOf(ControlChars.Cr) > -1 Then
                sBranchState = Mid(bname1, bname1.IndexOf(ControlChars.Cr) + 3, bname1.Length - 1)
                bname1 = Mid(bname1, 1, bname1.IndexOf(ControlChars.Cr))
            End If
            bname = bname.PadRight(25)
            bname1 = bname1.PadRight(35)
            addline("    " & BoldOn & bname & BoldOff & " " & bname1)
            If sBranchState.Trim <> "" Then
                WrdwrpTxt(sBranchState, 30, 35)
            End If
        Next

    End Sub

    Public Sub PartInfoAdt()
        Dim sAdd As String
        ' The whole table, rules and header included, is printed only when there is at least one
        ' partner row. "-".PadRight(74, "-"c) yields a rule of 74 dashes.
        If _anxSource.Count > 0 Then
            addline("    " & "-".PadRight(74, "-"c))
            addline(BoldOn & "    Partner Name                        Address                    % Share" & BoldOff)
            addline("    " & "-".PadRight(74, "-"c))
            For _rowIndex = 0 To _anxSource.Count - 1
                ' The serial number is prefixed before padding, so "1." counts toward the
                ' 35-character name column.
                bname = (_rowIndex + 1) & "." & _anxData.Tables(0).Rows(_rowIndex).Item("pname")
                bname = bname.PadRight(35)
                bname1 = _anxData.Tables(0).Rows(_rowIndex).Item("cadd")
                sAdd = ""
                ' Addresses are split at 25 characters, or after the first CR-LF as in the branch
                ' methods. The first part is printed in a 26-wide column after one space.
                If bname1.Length > 25 And bname1.IndexOf(ControlChars.Cr) = -1 Then
                    sAdd = Mid(bname1, 26, 50)
                    bname1 = Mid(bname1, 1, 25)
                End If
                If bname1.IndexOf(ControlChars.Cr) > -1 Then
                    sAdd = Mid(bname1, bname1.IndexOf(ControlChars.Cr) + 3, bname1.Length - 1)
                    bname1 = Mid(bname1, 1, bname1.IndexOf(ControlChars.Cr))
                End If
                bname1 = " " & bname1.PadRight(26)
                bname2 = _anxData.Tables(0).Rows(_rowIndex).Item("Share")
                bname2 = " " & bname2.PadRight(6)
                addline("    " & bname & bname1 & bname2)
                If sAdd.Trim <> "" Then
                    ' Overflow text starts at 40, which is the four spaces plus the 35-character
                    ' name column plus one space, and 26 matches the address column width.
                    WrdwrpTxt(sAdd, 40, 26)
                End If
            Next
            addline("    " & "-".PadRight(74, "-"c))
        End If

    End Sub


End Class
