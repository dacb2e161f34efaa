' Fills Excel worksheets for Form 205 from OleDb data, saves the workbook, and picks the return
' period label. P6FORM205 totals tax payments per month from either the Return 201 table or the
' challan details, adds the ret3B table's net tax paid, and hands each month with a positive
' amount to PrntM205, which writes one row to worksheet5. ret205A reopens the shared connection cn
' on the assessee's master database and copies production data into worksheet. It then saves the
' workbook as R205A.xls in the assessee's EFile folder and closes it. setquat maps the ComboBox1
' choice to the quat period string.
Imports EscapeSeq

Partial Public Class ExcelView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sheet that PrntM205 writes to; it must be assigned before P6FORM205 runs, since neither
    ''' method sets it.
    ''' </summary>
    Private worksheet5 As Excel._Worksheet

    ''' <summary>
    ''' Query objects for the ret3B table, created anew and disposed within each P6FORM205 call.
    ''' </summary>
    Dim ret3bcmd As OleDb.OleDbCommand
    Dim ret3bda As OleDb.OleDbDataAdapter
    Dim ret3bds As DataSet
    Dim ret3bbi As BindingSource

    ''' <summary>
    ''' Command, adapter, data set and binding source for the production_master table, read in
    ''' ret205A.
    ''' </summary>
    Dim Prodcmd As OleDb.OleDbCommand
    Dim Prodda As OleDb.OleDbDataAdapter
    Dim Prodds As DataSet
    Dim Prodbi As BindingSource

    ''' <summary>
    ''' Same set for the production_capacity table, created fresh in ret205A.
    ''' </summary>
    Dim PrMcmd As OleDb.OleDbCommand
    Dim PrMda As OleDb.OleDbDataAdapter
    Dim PrMds As DataSet
    Dim PrMbi As BindingSource

    Function P6FORM205()
        Dim rcnt As Integer
        Dim amt As Double
        ' One row per month, with index 0 for January: column 0 sums payments from Return 201 or
        ' challans, 1 keeps the last matching payment date, 2 sums ret3B net tax paid, and 3 keeps
        ' the last ret3B challan date.
        Dim mcarr(11, 4) As Object
        Dim mnth As Integer
        Dim ret3btot, p6tot As Double

        Try
            ' Numeric columns start at 0 so the += below adds to a number; date columns start
            ' empty so months without payments print blank.
            For i = 0 To 11
                mcarr(i, 0) = 0
                mcarr(i, 1) = ""
                mcarr(i, 2) = 0
                mcarr(i, 3) = ""
            Next
        Catch ex As Exception
            MsgBox("ERR/R205/0 : " & Err.Description)
        End Try

        Try
            ret3bcmd = New OleDb.OleDbCommand
            ret3bda = New OleDb.OleDbDataAdapter
            ret3bds = New DataSet
            ret3bbi = New BindingSource
            ret3bcmd.Connection = cn
            ret3bcmd.CommandText = ("select * from ret3B")
            ret3bcmd.ExecuteNonQuery()
            ret3bda.SelectCommand = ret3bcmd
            ret3bda.Fill(ret3bds, "ret3B")
            ret3bbi.DataSource = ret3bds
            ret3bbi.DataMember = ("ret3B")
        Catch ex As Exception
            MsgBox("ERR/R205/1 : " & Err.Description)
        End Try

        p6tot = 0
        ret3btot = 0
        ' The answer picks the source of columns 0 and 1: Yes reads p6ds rows through p6bi, No
        ' reads chalds rows through chalbi. ret3B is read either way.
        If MsgBox("PAYMENT OF TAX TABLE (PART-VII)" & vbCrLf & "GET VALUES FROM RETURN 201 ?" & vbCrLf & vbCrLf & "(YES - FROM RETURN 201,  NO - FROM CHALLAN DETAILS)", MsgBoxStyle.YesNo, "FORM 205 - PART VII") = MsgBoxResult.Yes Then
            If p6bi.Count > 0 Then
                p6bi.MoveFirst()
                ' Rows are walked by moving the binding source and indexing the table with its
                ' Position, so they follow the binding source's current order.
                For i = 0 To p6bi.Count - 1
                    ' Rows dated 31/03 of the year after StartFrm.yr are left out of the monthly
                    ' table.
                    If p6ds.Tables(0).Rows(p6bi.Position)("fromdat") <> "31/03/" & (StartFrm.yr + 1) Then
                        ' Characters 4 and 5 of a dd/mm/yyyy string give the month: a value with
                        ' 07 there yields mnth 7 and lands in mcarr row 6. Text that is not a
                        ' month gives 0 or a number above 12, and the row is skipped.
                        mnth = CInt(Val(Mid(p6ds.Tables(0).Rows(p6bi.Position)("fromdat"), 4, 2)))
                        If mnth > 0 And mnth <= 12 Then
                            amt = p6ds.Tables(0).Rows(p6bi.Position)("val24")
                            mcarr(mnth - 1, 0) += amt
                            ' A later row in the same month overwrites the date, so the last one
                            ' read is printed.
                            mcarr(mnth - 1, 1) = p6ds.Tables(0).Rows(p6bi.Position)("dateofpay")
                            p6tot += amt
                        End If
                    End If
                    p6bi.MoveNext()
                Next
            End If
        Else
            If chalbi.Count > 0 Then
                chalbi.MoveFirst()
                For i = 0 To chalbi.Count - 1
                    ' Challan rows use the same month rule, but no year-end date is excluded.
                    mnth = CInt(Val(Mid(chalds.Tables(0).Rows(chalbi.Position)("fromdate"), 4, 2)))
                    If mnth > 0 And mnth <= 12 Then
                        amt = chalds.Tables(0).Rows(chalbi.Position)("total")
                        mcarr(mnth - 1, 0) += amt
                        mcarr(mnth - 1, 1) = chalds.Tables(0).Rows(chalbi.Position)("date")
                        p6tot += amt
                    End If
                    chalbi.MoveNext()
                Next
            End If
        End If

        If ret3bbi.Count > 0 Then
            ret3bbi.MoveFirst()
            For i = 0 To ret3bbi.Count - 1
                ' ret3B amounts go to columns 2 and 3 under the same month and year-end rules as
                ' the Return 201 branch.
                If ret3bds.Tables(0).Rows(ret3bbi.Position)("fdate") <> "31/03/" & (StartFrm.yr + 1) Then
                    mnth = CInt(Val(Mid(ret3bds.Tables(0).Rows(ret3bbi.Position)("fdate"), 4, 2)))
                    If mnth > 0 And mnth <= 12 Then
                        amt = ret3bds.Tables(0).Rows(ret3bbi.Position)("nettxpaid")
                        mcarr(mnth - 1, 2) += amt
                        mcarr(mnth - 1, 3) = ret3bds.Tables(0).Rows(ret3bbi.Position)("chldt")
                        ret3btot += amt
                    End If
                End If
                ret3bbi.MoveNext()
            Next
        End If

        ' Output starts on sheet row 3, and only months with a positive amount in either source
        ' take a row.
        rcnt = 3
        ' Months print in financial-year order, April (index 3) through December, then January to
        ' March. With amounts only in April and January, April lands on row 3 and January on row
        ' 4.
        For i = 3 To 11
            If mcarr(i, 0) > 0 Or mcarr(i, 2) > 0 Then
                PrntM205(rcnt, mcarr, i)
                rcnt = rcnt + 1
            End If
        Next
        For i = 0 To 2
            If mcarr(i, 0) > 0 Or mcarr(i, 2) > 0 Then
                PrntM205(rcnt, mcarr, i)
                rcnt = rcnt + 1
            End If
        Next

        ret3bcmd.Dispose()
        ret3bda.Dispose()
        ret3bbi.Dispose()
        ret3bds.Dispose()
    End Function


    ''' <summary>
    ''' Writes one month row: the name from MonthName(idval + 1), the Return 201 or challan amount
    ''' and date in B and C, the ret3B amount and date in D and E, and their sum in F. For example,
    ''' 500 and 200 give 700 in F.
    ''' </summary>
    Function PrntM205(ByVal rcnt As Integer, ByRef mcarr As Array, ByVal idval As Integer)

        worksheet5.Cells(rcnt, "A").value2 = MonthName(idval + 1)
        worksheet5.Cells(rcnt, "B").value2 = mcarr(idval, 0)
        worksheet5.Cells(rcnt, "C").value2 = mcarr(idval, 1)
        worksheet5.Cells(rcnt, "D").value2 = mcarr(idval, 2)
        worksheet5.Cells(rcnt, "E").value2 = mcarr(idval, 3)
        worksheet5.Cells(rcnt, "F").value2 = mcarr(idval, 0) + mcarr(idval, 2)
    End Function
    Sub ret205A()
        ' With On Error Resume Next, any failing statement is passed over and the next one runs,
        ' so a missing table or empty row leaves cells unfilled rather than stopping the save.
        On Error Resume Next

        ' The shared connection is closed before its connection string is replaced, since an open
        ' OleDbConnection rejects a new one. It then points at this assessee's Assesses_master.mdb
        ' for StartFrm.yr.
        cn.Close()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & id & "\Assesses_master.mdb"

        cn.Open()

        Prodcmd = New OleDb.OleDbCommand
        Prodcmd.Connection = cn
        Prodcmd.CommandText = ("select * from production_master")
        Prodcmd.ExecuteNonQuery()
        Prodda.SelectCommand = Prodcmd
        Prodda.Fill(Prodds, "production_master")
        Prodbi.DataSource = Prodds
        Prodbi.DataMember = ("production_master")
        PrMcmd = New OleDb.OleDbCommand
        PrMda = New OleDb.OleDbDataAdapter
        PrMds = New DataSet
        PrMbi = New BindingSource
        PrMcmd = New OleDb.OleDbCommand
        PrMcmd.Connection = cn
        PrMcmd.CommandText = ("select * from production_capacity")
        PrMcmd.ExecuteNonQuery()
        PrMda.SelectCommand = PrMcmd
        PrMda.Fill(PrMds, "production_capacity")
        PrMbi.DataSource = PrMds
        PrMbi.DataMember = ("production_capacity")
        ' Only the first production_master row is read; its fields fill rows 3 and 4 and the block
        ' at rows 508 to 515.
        worksheet.Cells(3, "B").value2 = Prodds.Tables(0).Rows(0)("lmt")
        worksheet.Cells(3, "C").value2 = Prodds.Tables(0).Rows(0)("lqty")

        worksheet.Cells(3, "D").value2 = Prodds.Tables(0).Rows(0)("lval")
        worksheet.Cells(4, "B").value2 = Prodds.Tables(0).Rows(0)("imt")
        worksheet.Cells(4, "C").value2 = Prodds.Tables(0).Rows(0)("iqty")
        worksheet.Cells(4, "D").value2 = Prodds.Tables(0).Rows(0)("ival")
        If PrMbi.Count > 0 Then
            PrMbi.MoveFirst()
            ' Capacity rows start at sheet row 7, and a row is written only when cmt or cval
            ' differs from the string "0".
            cnt = 7
            For i = 0 To PrMbi.Count - 1

                If (PrMds.Tables(0).Rows(PrMbi.Position)("cmt") <> "0" Or PrMds.Tables(0).Rows(PrMbi.Position)("cval") <> "0") Then
                    worksheet.Cells(cnt, "A").value2 = PrMds.Tables(0).Rows(PrMbi.Position)("comdesc")
                    worksheet.Cells(cnt, "C").value2 = PrMds.Tables(0).Rows(PrMbi.Position)("cmt")
                    worksheet.Cells(cnt, "D").value2 = PrMds.Tables(0).Rows(PrMbi.Position)("cval")
                    cnt = cnt + 1
                    ' After row 31 is written the loop stops, so at most 25 capacity rows appear.
                    If cnt > 31 Then
                        Exit For
                    End If
                End If
                PrMbi.MoveNext()

            Next
        End If
        worksheet.Cells(508, "B").value2 = Prodds.Tables(0).Rows(0)("vom")
        worksheet.Cells(509, "B").value2 = Prodds.Tables(0).Rows(0)("actprod")
        worksheet.Cells(510, "B").value2 = Prodds.Tables(0).Rows(0)("nosemp")
        worksheet.Cells(511, "B").value2 = Prodds.Tables(0).Rows(0)("electno")
        worksheet.Cells(513, "B").value2 = Prodds.Tables(0).Rows(0)("eunit")
        worksheet.Cells(513, "C").value2 = Prodds.Tables(0).Rows(0)("eamt")
        worksheet.Cells(514, "B").value2 = Prodds.Tables(0).Rows(0)("funit")
        worksheet.Cells(514, "C").value2 = Prodds.Tables(0).Rows(0)("famt")
        ' tom and ssize share one cell, separated by a CR LF line break.
        worksheet.Cells(515, "B").value2 = Prodds.Tables(0).Rows(0)("tom") + vbCr + vbLf + Prodds.Tables(0).Rows(0)("ssize")
        If Not My.Computer.FileSystem.DirectoryExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205") Then
            My.Computer.FileSystem.CreateDirectory(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205")
        End If
        ' An existing R205A.xls is made writable and deleted first, so SaveAs writes to a free
        ' path.
        If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205A.xls").Exists Then
            My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205A.xls").IsReadOnly = False
            My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205A.xls")
        End If

        ' ExclFile keeps the output path without its .xls extension.
        ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205A"
        workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205A.xls")
        ' If SaveAs left no file, SaveCopyAs writes the workbook to the same path as a second
        ' attempt.
        If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205A.xls") = False Then
            workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205A.xls")
        End If
        cn.Dispose()
        Prodcmd.Dispose()
        Prodda.Dispose()
        Prodds.Dispose()
        Prodbi.Dispose()
        PrMcmd.Dispose()
        PrMda.Dispose()
        PrMds.Dispose()
        PrMbi.Dispose()
        ' The workbook is closed only after both save attempts.
        workbook.Close()
    End Sub
    ''' <summary>
    ''' Sets quat from ComboBox1's index. For FlagType Form201C, an Assessessel.rettype of 1 means
    ''' quarters Q1 to Q4, and any other value means halves Half1 or Half2; each branch first
    ''' defaults to its first period, which stays when the index is out of range. Other forms use
    ''' quarters with no default, so an index outside 0 to 3, such as -1 with nothing selected,
    ''' leaves quat as it was.
    ''' </summary>
    Public Sub setquat()
        If FlagType = "Form201C" Then

            If Assessessel.rettype = 1 Then
                quat = "Q1"
                If ComboBox1.SelectedIndex = 0 Then
                    quat = "Q1"
                ElseIf ComboBox1.SelectedIndex = 1 Then
                    quat = "Q2"
                ElseIf ComboBox1.SelectedIndex = 2 Then
                    quat = "Q3"
                ElseIf ComboBox1.SelectedIndex = 3 Then
                    quat = "Q4"
                End If
            Else
                quat = "Half1"
                If ComboBox1.SelectedIndex = 0 Then
                    quat = "Half1"
                ElseIf ComboBox1.SelectedIndex = 1 Then
                    quat = "Half2"
                End If
            End If
        Else
            If ComboBox1.SelectedIndex = 0 Then
                quat = "Q1"
            ElseIf ComboBox1.SelectedIndex = 1 Then
                quat = "Q2"
            ElseIf ComboBox1.SelectedIndex = 2 Then
                quat = "Q3"
            ElseIf ComboBox1.SelectedIndex = 3 Then
                quat = "Q4"
            End If

        End If
    End Sub

End Class
