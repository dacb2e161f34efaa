' Imports a chosen data file into the shared ViewArr array, which the ImpView form is shown with
' afterwards. FileFlg selects the format: fixed-width text (1), comma-separated text (2) or a DBF
' table (3). Field positions, column numbers or column names come from the form's text boxes, and
' each field is taken only when its check box is ticked. Each row's date is normalised to
' dd/MM/yyyy, and only rows whose month lies between frmonth and tomonth are kept. GetMVal is
' called before any row is filtered, and DBFCon runs before DBF rows are read.
Imports MelviZa.StringManipulator
Imports Microsoft.Office.Interop
Imports System.Data.OleDb

Partial Public Class ImpFile
    Inherits System.Windows.Forms.Form

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        ' Under On Error Resume Next, a failing statement such as a bad CDate or an out-of-range
        ' index is skipped and execution goes on with the next one, so a row can keep empty slots
        ' instead of ending the import.
        On Error Resume Next
        Dim DtA As System.Array, count As Integer, i As Integer, MnOf As String
        Dim rowcount As Integer, Mtch(100) As String, j As Integer, inc As Integer, st As Integer, k As Integer

        count = 0

        ' The whole file is read at once; the DBF branch does not use DtA.
        DtA = System.IO.File.ReadAllLines(TextBox1.Text)

        GetMVal()

        j = 0

        If FileFlg <> 3 Then

            For i = Val(TextBox34.Text) - 1 To DtA.Length - Val(TextBox35.Text) - 1

                InvDt = ""

                If FileFlg = 1 Then

                    ' Each fixed-width field is a pair of text boxes holding a 1-based start
                    ' position and a length for Mid.
                    InvDt = Mid(DtA(i), Val(TextBox4.Text), Val(TextBox5.Text))
                    ' Values longer than 10 characters are parsed as dates and cut down to
                    ' dd/MM/yyyy.
                    If InvDt.Length > 10 Then InvDt = Format(CDate(InvDt), "dd/MM/yyyy")

                    If CheckBox13.Checked = True Then

                        ' Rebuilds the date from three substrings joined with "/", so a value
                        ' stored as year, month, day can be reordered to day/month/year by
                        ' choosing the start and length of each part.
                        InvDt = Mid(InvDt, Val(TextBox24.Text), Val(TextBox25.Text)) & "/" & Mid(InvDt, Val(TextBox26.Text), Val(TextBox27.Text)) & "/" & Mid(InvDt, Val(TextBox28.Text), Val(TextBox29.Text))

                        ' A rebuilt date shorter than 10 characters stops the whole import, not
                        ' just this row.
                        If InvDt.Trim().Length < 10 Then MsgBox("Please Check your Date Format !") : Exit Sub

                    End If

                    ' Characters 4 and 5 of a dd/MM/yyyy date are the month, so "15/06/..." gives
                    ' 6.
                    MnOf = Val(Mid(InvDt, 4, 2))

                    If MnOf >= frmonth And MnOf <= tomonth Then

                        ' A new 8-slot array is made for each accepted row: 0 date, 1 to 4 text
                        ' fields, 5 and 7 absolute amounts, 6 a summed amount.
                        Dim Bas(7) As String

                        ' The array grows by one element for each accepted row, so its last index
                        ' is always count.
                        ReDim Preserve ViewArr(count)

                        ViewArr(count) = Bas

                        If CheckBox2.Checked = True Then ViewArr(count)(0) = InvDt

                        If CheckBox1.Checked = True Then ViewArr(count)(1) = Mid(DtA(i), Val(TextBox2.Text), Val(TextBox3.Text))

                        If CheckBox3.Checked = True Then ViewArr(count)(2) = Mid(DtA(i), Val(TextBox6.Text), Val(TextBox7.Text))

                        If CheckBox4.Checked = True Then ViewArr(count)(3) = Mid(DtA(i), Val(TextBox8.Text), Val(TextBox9.Text))

                        If CheckBox5.Checked = True Then ViewArr(count)(4) = Mid(DtA(i), Val(TextBox10.Text), Val(TextBox11.Text))

                        If CheckBox6.Checked = True Then ViewArr(count)(5) = Math.Abs(Val(Mid(DtA(i), Val(TextBox12.Text), Val(TextBox13.Text))))

                        ' Slot 6 starts as "0"; the += lines add numerically because the right
                        ' operand is a Double, so 12.5 and -3 from two ticked fields give 15.5.
                        ViewArr(count)(6) = 0

                        If CheckBox7.Checked = True Then ViewArr(count)(6) = Math.Abs(Val(Mid(DtA(i), Val(TextBox14.Text), Val(TextBox15.Text))))

                        If CheckBox8.Checked = True Then ViewArr(count)(7) = Math.Abs(Val(Mid(DtA(i), Val(TextBox16.Text), Val(TextBox17.Text))))

                        If CheckBox9.Checked = True Then ViewArr(count)(6) += Math.Abs(Val(Mid(DtA(i), Val(TextBox18.Text), Val(TextBox19.Text))))

                        If CheckBox10.Checked = True Then ViewArr(count)(6) += Math.Abs(Val(Mid(DtA(i), Val(TextBox20.Text), Val(TextBox21.Text))))

                        If CheckBox11.Checked = True Then ViewArr(count)(6) += Math.Abs(Val(Mid(DtA(i), Val(TextBox22.Text), Val(TextBox23.Text))))

                        count += 1

                    End If

                ElseIf FileFlg = 2 Then

                    ' st is the index of the field being filled and inc the 1-based position where
                    ' it starts.
                    st = 0 : inc = 1

                    For j = 0 To DtA(i).ToString.Length - 1

                        If Mid(DtA(i).ToString, j + 1, 1) = "," Then

                            ' Takes the text from inc up to just before the comma and strips
                            ' quotes: for A,"B",C the commas at j = 1 and 5 give A and B, and inc
                            ' moves to 3 then 7.
                            Mtch(st) = Mid(DtA(i).ToString, inc, (j - inc) + 1).Replace("""", "")

                            inc = j + 2

                            st = st + 1

                        End If

                        ' The last field has no trailing comma, so it is taken from inc to the end
                        ' of the line; in the example that is C.
                        If j = DtA(i).ToString.Length - 1 Then

                            Mtch(st) = Mid(DtA(i).ToString, inc, DtA(i).ToString.Length).Replace("""", "")

                        End If

                    Next

                    ' Column numbers in the text boxes are 1-based, so 3 reads Mtch(2).
                    k = Val(TextBox4.Text) - 1

                    InvDt = Mtch(k)

                    If InvDt.Length > 10 Then InvDt = Format(CDate(InvDt), "dd/MM/yyyy")

                    If CheckBox13.Checked = True Then

                        InvDt = Mid(InvDt, Val(TextBox24.Text), Val(TextBox25.Text)) & "/" & Mid(InvDt, Val(TextBox26.Text), Val(TextBox27.Text)) & "/" & Mid(InvDt, Val(TextBox28.Text), Val(TextBox29.Text))

                        If InvDt.Trim().Length < 10 Then MsgBox("Please Check your Date Format !") : Exit Sub

                    End If

                    MnOf = Val(Mid(InvDt, 4, 2))

                    If MnOf >= frmonth And MnOf <= tomonth Then


                        Dim Bas(7) As String

                        ReDim Preserve ViewArr(count)

                        ViewArr(count) = Bas

                        If CheckBox2.Checked = True Then ViewArr(count)(0) = InvDt

                        If CheckBox1.Checked = True Then k = Val(TextBox2.Text) - 1 : ViewArr(count)(1) = Mtch(k)

                        If CheckBox3.Checked = True Then k = Val(TextBox6.Text) - 1 : ViewArr(count)(2) = Mtch(k)

                        If CheckBox4.Checked = True Then k = Val(TextBox8.Text) - 1 : ViewArr(count)(3) = Mtch(k)

                        If CheckBox5.Checked = True Then k = Val(TextBox10.Text) - 1 : ViewArr(count)(4) = Mtch(k)

                        If CheckBox6.Checked = True Then k = Val(TextBox12.Text) - 1 : ViewArr(count)(5) = Math.Abs(Val(Mtch(k)))

                        ViewArr(count)(6) = 0

                        If CheckBox7.Checked = True Then k = Val(TextBox14.Text) - 1 : ViewArr(count)(6) = Math.Abs(Val(Mtch(k)))

                        If CheckBox8.Checked = True Then k = Val(TextBox16.Text) - 1 : ViewArr(count)(7) = Math.Abs(Val(Mtch(k)))

                        If CheckBox9.Checked = True Then k = Val(TextBox18.Text) - 1 : ViewArr(count)(6) += Math.Abs(Val(Mtch(k)))

                        If CheckBox10.Checked = True Then k = Val(TextBox20.Text) - 1 : ViewArr(count)(6) += Math.Abs(Val(Mtch(k)))

                        If CheckBox11.Checked = True Then k = Val(TextBox22.Text) - 1 : ViewArr(count)(6) += Math.Abs(Val(Mtch(k)))

                        count += 1

                    End If

                End If

            Next

        ElseIf FileFlg = 3 Then

            ' Cleared so that only rows from this DBF read are kept.
            ViewArr = Nothing

            DBFCon()

            ' The row count is taken from DBFBi, while the values are read from the first table of
            ' DBFDs.
            For rowcount = 0 To DBFBi.Count - 1

                ' Text box values here are column names looked up with Item, not positions.
                InvDt = DBFDs.Tables(0).Rows(rowcount).Item(TextBox4.Text)

                InvDt = Format(CDate(InvDt), "dd/MM/yyyy")

                MnOf = Val(Mid(InvDt, 4, 2))

                If MnOf >= frmonth And MnOf <= tomonth Then

                    Dim CC(7) As String

                    ReDim Preserve ViewArr(count)

                    ViewArr(count) = CC

                    If CheckBox2.Checked = True Then ViewArr(count)(0) = InvDt

                    If CheckBox1.Checked = True Then ViewArr(count)(1) = DBFDs.Tables(0).Rows(rowcount).Item(TextBox2.Text)

                    If CheckBox3.Checked = True Then ViewArr(count)(2) = DBFDs.Tables(0).Rows(rowcount).Item(TextBox6.Text)

                    If CheckBox4.Checked = True Then ViewArr(count)(3) = DBFDs.Tables(0).Rows(rowcount).Item(TextBox8.Text)

                    If CheckBox5.Checked = True Then ViewArr(count)(4) = DBFDs.Tables(0).Rows(rowcount).Item(TextBox10.Text)

                    If CheckBox6.Checked = True Then ViewArr(count)(5) = Math.Abs(DBFDs.Tables(0).Rows(rowcount).Item(TextBox12.Text))

                    ViewArr(count)(6) = 0

                    If CheckBox7.Checked = True Then ViewArr(count)(6) = Math.Abs(DBFDs.Tables(0).Rows(rowcount).Item(TextBox14.Text))

                    If CheckBox8.Checked = True Then ViewArr(count)(7) = Math.Abs(DBFDs.Tables(0).Rows(rowcount).Item(TextBox16.Text))

                    If CheckBox9.Checked = True Then ViewArr(count)(6) += Math.Abs(DBFDs.Tables(0).Rows(rowcount).Item(TextBox18.Text))

                    If CheckBox10.Checked = True Then ViewArr(count)(6) += Math.Abs(DBFDs.Tables(0).Rows(rowcount).Item(TextBox20.Text))

                    If CheckBox11.Checked = True Then ViewArr(count)(6) += Math.Abs(DBFDs.Tables(0).Rows(rowcount).Item(TextBox22.Text))

                    count += 1

                End If

            Next

        End If

        ' The view form is opened only when at least one row passed the month filter.
        If count > 0 Then

            ImpView.Show()

            Me.Hide()

        Else

            MsgBox("No Data in Selected File for Month : " & ComboBox1.Text & " !")

        End If

    End Sub
End Class
