' Fills an already open Excel workbook with one period's figures from several in-memory data sets,
' then saves it as R205.xls and releases everything it used. Most sections find the row whose
' fromdat equals fdate in a binding list and copy that row's fields into fixed cells. The item
' sections instead walk the p2ds rows and append the matching ones below a start row. The shared
' field cnt acts as the row cursor for that appending. When it shows that no item row was written,
' summary fields from p21ds or p3ds fill the rows instead. The workbook, the worksheets, the data
' sets and fdate must be ready before ret205 runs, and after it the data objects are disposed and
' the workbook is closed.
Option Strict Off
Option Explicit On
Imports System.Data.SqlClient
Imports System.Math
Partial Public Class ExcelView
    Inherits System.Windows.Forms.Form
#Region "Form205"
    ''' <summary>
    ''' Each Find result is used directly as a row index into Tables(0) of the matching data set.
    ''' This relies on positions in each binding list matching the row order of that table.
    ''' </summary>
    Sub ret205()
        ' With this handler, any failing statement, such as one naming a missing column, is
        ' skipped and the next one runs. A problem therefore shows up as unwritten cells rather
        ' than an exception, and the save fallback near the end depends on this.
        On Error Resume Next
        cnt = 3
        ' The header cells always come from the first row of masds, whatever fdate is. If masds
        ' has no rows, these three writes fail and are skipped.
        worksheet.Cells(3, "B").value2 = masds.Tables(0).Rows(0).Item("iecode")
        worksheet.Cells(4, "B").value2 = masds.Tables(0).Rows(0).Item("ceregno")
        worksheet.Cells(5, "B").value2 = masds.Tables(0).Rows(0).Item("eessvsno")
        ' ix starts at -1, so this If always runs, and every block below repeats the pattern. The
        ' real not-found test is the Find result, which is -1 when no row has fromdat equal to
        ' fdate.
        Dim ix As Integer = -1
        If ix = -1 Then
            ix = paidbi.Find("fromdat", fdate)
            If ix <> -1 Then
                ' B6 gets Revised when acknledgeno is non-empty and Original when it is empty. The
                ' same acknledgeno then goes to B8.
                worksheet.Cells(6, "B").value2 = IIf(paidds.Tables(0).Rows(ix).Item("acknledgeno") <> "", "Revised", "Original")
                worksheet.Cells(7, "B").value2 = paidds.Tables(0).Rows(ix).Item("datereturn")
                worksheet.Cells(8, "B").value2 = paidds.Tables(0).Rows(ix).Item("acknledgeno")
                worksheet.Cells(9, "B").value2 = ""

                ' Row 10 is skipped, and B11 to B17 take the seven number fields in order.
                worksheet.Cells(11, "B").value2 = paidds.Tables(0).Rows(ix).Item("no1")
                worksheet.Cells(12, "B").value2 = paidds.Tables(0).Rows(ix).Item("no2")
                worksheet.Cells(13, "B").value2 = paidds.Tables(0).Rows(ix).Item("no3")
                worksheet.Cells(14, "B").value2 = paidds.Tables(0).Rows(ix).Item("taxfno")
                worksheet.Cells(15, "B").value2 = paidds.Tables(0).Rows(ix).Item("taxtno")
                worksheet.Cells(16, "B").value2 = paidds.Tables(0).Rows(ix).Item("retfno")
                worksheet.Cells(17, "B").value2 = paidds.Tables(0).Rows(ix).Item("rettno")
            End If
        End If
        ix = -1
        If ix = -1 Then
            ' Column B takes the s fields and column C the matching p fields. Rows 23 and 26 are
            ' left alone, row 27 gets only B, and row 29 gets only C.
            ix = p1bi.Find("fromdat", fdate)
            If ix <> -1 Then
                worksheet.Cells(20, "B").value2 = p1ds.Tables(0).Rows(ix).Item("s1")
                worksheet.Cells(20, "C").value2 = p1ds.Tables(0).Rows(ix).Item("p1")
                worksheet.Cells(21, "B").value2 = p1ds.Tables(0).Rows(ix).Item("s11")
                worksheet.Cells(21, "C").value2 = p1ds.Tables(0).Rows(ix).Item("p11")
                worksheet.Cells(22, "B").value2 = p1ds.Tables(0).Rows(ix).Item("s10")
                worksheet.Cells(22, "C").value2 = p1ds.Tables(0).Rows(ix).Item("p10")

                worksheet.Cells(24, "B").value2 = p1ds.Tables(0).Rows(ix).Item("s2")
                worksheet.Cells(24, "C").value2 = p1ds.Tables(0).Rows(ix).Item("p2")

                worksheet.Cells(25, "B").value2 = p1ds.Tables(0).Rows(ix).Item("s42")
                worksheet.Cells(25, "C").value2 = p1ds.Tables(0).Rows(ix).Item("p42")

                worksheet.Cells(27, "B").value2 = p1ds.Tables(0).Rows(ix).Item("s4")
                worksheet.Cells(28, "B").value2 = p1ds.Tables(0).Rows(ix).Item("s5")
                worksheet.Cells(28, "C").value2 = p1ds.Tables(0).Rows(ix).Item("p5")
                worksheet.Cells(29, "C").value2 = p1ds.Tables(0).Rows(ix).Item("p6")
                worksheet.Cells(30, "B").value2 = p1ds.Tables(0).Rows(ix).Item("s7")
                worksheet.Cells(30, "C").value2 = p1ds.Tables(0).Rows(ix).Item("p7")
                worksheet.Cells(31, "B").value2 = p1ds.Tables(0).Rows(ix).Item("s8")
                worksheet.Cells(31, "C").value2 = p1ds.Tables(0).Rows(ix).Item("p8")
                worksheet.Cells(32, "B").value2 = p1ds.Tables(0).Rows(ix).Item("s9")
                worksheet.Cells(32, "C").value2 = p1ds.Tables(0).Rows(ix).Item("p9")
                worksheet.Cells(33, "B").value2 = p1ds.Tables(0).Rows(ix).Item("s12")
                worksheet.Cells(33, "C").value2 = p1ds.Tables(0).Rows(ix).Item("p12")
            End If
        End If
        ' Rows 105 and 106 are zeroed so the enttype 5 and 6 rows below can be added into them.
        ' Without this, the first addition would start from whatever the sheet already held.
        worksheet1.Cells(105, "D").value2 = 0
        worksheet1.Cells(105, "E").value2 = 0
        worksheet1.Cells(105, "F").value2 = 0
        worksheet1.Cells(106, "D").value2 = 0
        worksheet1.Cells(106, "E").value2 = 0
        worksheet1.Cells(106, "F").value2 = 0
        ' cnt is the last written row of worksheet1. Starting it at 2 puts the first item row on
        ' row 3, and its value after the loop shows whether any item row was written.
        cnt = 2
        ' Looping over enttype 1 to 6 on the outside groups the output by enttype, and within each
        ' group the rows keep p2ds order. Only p2ds rows with percid 1 are used here.
        For ij As Integer = 1 To 6
            For j = 0 To p2bi.Count - 1
                If p2ds.Tables(0).Rows(j).Item("percid") = 1 And p2ds.Tables(0).Rows(j).Item("enttype") = ij Then
                    ' Enttypes 1 to 4 each get their own worksheet1 row, while 5 and 6 are only
                    ' summed into rows 105 and 106.
                    If ij > 0 And ij < 5 Then
                        cnt = cnt + 1
                        worksheet1.Cells(cnt, "A").value2 = p2ds.Tables(0).Rows(j).Item("rate")
                        Dim cix As Integer = p2ds.Tables(0).Rows(j).Item("goodid")
                        ' goodid is looked up in combi by comid. A match writes comprn to column
                        ' B, and no match writes Others.
                        Dim cid As Integer = combi.Find("comid", cix)
                        If cid <> -1 Then
                            worksheet1.Cells(cnt, "B").value2 = comds.Tables(0).Rows(cid).Item("comprn")
                        Else
                            worksheet1.Cells(cnt, "B").value2 = "Others"
                        End If
                        ' Vl stays 0 when p21 has no row for fdate. When that row's optn is 1, Vl
                        ' is val minus taxamt, so val 1125 and taxamt 125 give 1000. With any
                        ' other optn, Vl is val itself, here 1125.
                        Vl = 0
                        ix = -1
                        If ix = -1 Then
                            ix = p21bi.Find("fromdat", fdate)
                            If ix <> -1 Then
                                If p21ds.Tables(0).Rows(ix).Item("optn") = 1 Then
                                    Vl = Val(p2ds.Tables(0).Rows(j).Item("val")) - Val(p2ds.Tables(0).Rows(j).Item("taxamt"))
                                Else
                                    Vl = p2ds.Tables(0).Rows(j).Item("val")
                                End If
                            End If
                        End If
                        worksheet1.Cells(cnt, "D").value2 = Vl
                        worksheet1.Cells(cnt, "E").value2 = p2ds.Tables(0).Rows(j).Item("taxamt")
                        ' F is read back from the D and E just written, so D 1000 and E 125 give F
                        ' 1125.
                        worksheet1.Cells(cnt, "F").value2 = worksheet1.Cells(cnt, "D").value2 + worksheet1.Cells(cnt, "E").value2
                    End If
                    ' Each enttype 5 row adds its Vl to D105 and its taxamt to E105, and F105 is
                    ' recomputed after every addition. For example, Vl 200 with taxamt 20 and then
                    ' Vl 300 with taxamt 30 leave row 105 as 500, 50, 550.
                    If ij = 5 Then
                        Vl = 0
                        ix = -1
                        If ix = -1 Then
                            ix = p21bi.Find("fromdat", fdate)
                            If ix <> -1 Then
                                If p21ds.Tables(0).Rows(ix).Item("optn") = 1 Then
                                    Vl = Val(p2ds.Tables(0).Rows(j).Item("val")) - Val(p2ds.Tables(0).Rows(j).Item("taxamt"))
                                Else
                                    Vl = p2ds.Tables(0).Rows(j).Item("val")
                                End If
                            End If
                        End If
                        With worksheet1.Cells(105, "D")
                            .value2 = .value2 + Vl
                        End With
                        With worksheet1.Cells(105, "E")
                            .value2 = .value2 + p2ds.Tables(0).Rows(j).Item("taxamt")
                        End With
                        worksheet1.Cells(105, "F").value2 = worksheet1.Cells(105, "D").value2 + worksheet1.Cells(105, "E").value2
                    ElseIf ij = 6 Then
                        Vl = 0
                        ix = -1
                        If ix = -1 Then
                            ix = p21bi.Find("fromdat", fdate)
                            If ix <> -1 Then
                                If p21ds.Tables(0).Rows(ix).Item("optn") = 1 Then
                                    Vl = Val(p2ds.Tables(0).Rows(j).Item("val")) - Val(p2ds.Tables(0).Rows(j).Item("taxamt"))
                                Else
                                    Vl = p2ds.Tables(0).Rows(j).Item("val")
                                End If
                            End If
                        End If
                        With worksheet1.Cells(106, "D")
                            .value2 = .value2 + Vl
                        End With
                        With worksheet1.Cells(106, "E")
                            .value2 = .value2 + p2ds.Tables(0).Rows(j).Item("taxamt")
                        End With
                        worksheet1.Cells(106, "F").value2 = worksheet1.Cells(106, "D").value2 + worksheet1.Cells(106, "E").value2
                    End If
                End If
            Next
        Next
        ix = -1
        If ix = -1 Then
            ix = p21bi.Find("fromdat", fdate)
            If ix <> -1 Then
                ' cnt still at 2 means no percid 1 row of enttype 1 to 4 was written. The fixed
                ' rows 3 to 6 are then filled from the p21 summary, each only when its gating
                ' field is positive. For example, to1 at 0 and to2 at 5000 leave row 3 empty and
                ' fill row 4 with 4, 4.0%, to2, tx2 and tot2.
                If cnt = 2 Then
                    If p21ds.Tables(0).Rows(ix).Item("to1") > 0 Then
                        worksheet1.Cells(3, "A").value2 = 1
                        worksheet1.Cells(3, "B").value2 = "1.0%"
                        worksheet1.Cells(3, "D").value2 = p21ds.Tables(0).Rows(ix).Item("to1")
                        worksheet1.Cells(3, "E").value2 = p21ds.Tables(0).Rows(ix).Item("tx1")
                        worksheet1.Cells(3, "F").value2 = p21ds.Tables(0).Rows(ix).Item("tot1")
                    End If
                    If p21ds.Tables(0).Rows(ix).Item("to2") > 0 Then
                        worksheet1.Cells(4, "A").value2 = 4
                        worksheet1.Cells(4, "B").value2 = "4.0%"
                        worksheet1.Cells(4, "D").value2 = p21ds.Tables(0).Rows(ix).Item("to2")
                        worksheet1.Cells(4, "E").value2 = p21ds.Tables(0).Rows(ix).Item("tx2")
                        worksheet1.Cells(4, "F").value2 = p21ds.Tables(0).Rows(ix).Item("tot2")
                    End If
                    If p21ds.Tables(0).Rows(ix).Item("to3") > 0 Then
                        worksheet1.Cells(5, "A").value2 = 12.5
                        worksheet1.Cells(5, "B").value2 = "12.5%"
                        worksheet1.Cells(5, "D").value2 = p21ds.Tables(0).Rows(ix).Item("to3")
                        worksheet1.Cells(5, "E").value2 = p21ds.Tables(0).Rows(ix).Item("tx3")
                        worksheet1.Cells(5, "F").value2 = p21ds.Tables(0).Rows(ix).Item("tot3")
                    End If
                    ' The Others row is gated on rateother rather than on to4, and it writes
                    ' rateother itself into column A.
                    If p21ds.Tables(0).Rows(ix).Item("rateother") > 0 Then
                        worksheet1.Cells(6, "A").value2 = p21ds.Tables(0).Rows(ix).Item("rateother")
                        worksheet1.Cells(6, "B").value2 = "Others"
                        worksheet1.Cells(6, "D").value2 = p21ds.Tables(0).Rows(ix).Item("to4")
                        worksheet1.Cells(6, "E").value2 = p21ds.Tables(0).Rows(ix).Item("tx4")
                        worksheet1.Cells(6, "F").value2 = p21ds.Tables(0).Rows(ix).Item("tot4")
                    End If
                    ' In this fallback, rows 105 and 106 are overwritten with the to6/tx6/tot6 and
                    ' to7/tx7/tot7 fields. This replaces any sums built from enttype 5 and 6 rows.
                    worksheet1.Cells(105, "D").value2 = p21ds.Tables(0).Rows(ix).Item("to6")
                    worksheet1.Cells(105, "E").value2 = p21ds.Tables(0).Rows(ix).Item("tx6")
                    worksheet1.Cells(105, "F").value2 = p21ds.Tables(0).Rows(ix).Item("tot6")
                    worksheet1.Cells(106, "D").value2 = p21ds.Tables(0).Rows(ix).Item("to7")
                    worksheet1.Cells(106, "E").value2 = p21ds.Tables(0).Rows(ix).Item("tx7")
                    worksheet1.Cells(106, "F").value2 = p21ds.Tables(0).Rows(ix).Item("tot7")
                End If
            End If
        End If
        ' E109 and F109 start at 0 for the percid 4 sums below.
        worksheet2.Cells(109, "E").value2 = 0
        worksheet2.Cells(109, "F").value2 = 0
        ix = -1
        If ix = -1 Then
            ' If p3 has no row for fdate, B3 to B5 of worksheet2 are not written.
            ix = p3bi.Find("fromdat", fdate)
            If ix <> -1 Then
                worksheet2.Cells(3, "B").value2 = p3ds.Tables(0).Rows(ix).Item("capgood")
                worksheet2.Cells(4, "B").value2 = p3ds.Tables(0).Rows(ix).Item("taxgood1")
                worksheet2.Cells(5, "B").value2 = p3ds.Tables(0).Rows(ix).Item("taxgood2")

            End If
        End If
        ' The worksheet2 item rows start at row 8 because cnt is incremented before each write.
        cnt = 7
        ' The loops visit percid 2 and 3 with enttype 1 to 4 each, then percid 4 with enttype 7
        ' only. The rows come out grouped by percid, then by enttype, then in p2ds order.
        For i = 2 To 4
            For id As Integer = 1 To 4
                For j = 0 To p2bi.Count - 1
                    ' When i is 4, setting id to 7 makes every comparison in this pass use enttype
                    ' 7. When the pass ends, Next raises id to 8, which is past the bound of 4, so
                    ' percid 4 gets one pass instead of four.
                    If i = 4 Then
                        id = 7
                    End If
                    If p2ds.Tables(0).Rows(j).Item("percid") = i And p2ds.Tables(0).Rows(j).Item("enttype") = id Then
                        cnt = cnt + 1
                        Dim cix As Integer = p2ds.Tables(0).Rows(j).Item("goodid")
                        Dim cid As Integer = combi.Find("comid", cix)

                        ' All matching rows get rate in column A. Only percid 2 and 3 rows with a
                        ' combi match get comprn; unmatched rows and every percid 4 row get
                        ' Others.
                        If cid <> -1 And i <> 4 Then
                            worksheet2.Cells(cnt, "A").value2 = p2ds.Tables(0).Rows(j).Item("rate")
                            worksheet2.Cells(cnt, "B").value2 = comds.Tables(0).Rows(cid).Item("comprn")
                        Else
                            worksheet2.Cells(cnt, "A").value2 = p2ds.Tables(0).Rows(j).Item("rate")
                            worksheet2.Cells(cnt, "B").value2 = "Others"
                        End If
                        ' For percid 2, D is val plus val2, E is taxamt and F is 0. For example,
                        ' val 800 and val2 200 give D 1000.
                        If i <> 3 And i <> 4 Then
                            worksheet2.Cells(cnt, "D").value2 = Val(p2ds.Tables(0).Rows(j).Item("val")) + Val(p2ds.Tables(0).Rows(j).Item("val2"))
                            worksheet2.Cells(cnt, "E").value2 = p2ds.Tables(0).Rows(j).Item("taxamt")
                            worksheet2.Cells(cnt, "F").value2 = 0
                        End If
                        ' Percid 3 moves taxamt to column F: D gets val, E gets 0 and F gets
                        ' taxamt.
                        If i = 3 Then
                            worksheet2.Cells(cnt, "D").value2 = Val(p2ds.Tables(0).Rows(j).Item("val"))
                            worksheet2.Cells(cnt, "E").value2 = 0
                            worksheet2.Cells(cnt, "F").value2 = p2ds.Tables(0).Rows(j).Item("taxamt")
                        End If
                        ' Percid 4 rows still use up a row with A and B filled. Their amounts,
                        ' however, go only into the running totals in E109 and F109.
                        If i = 4 Then
                            With worksheet2.Cells(109, "E")
                                .value2 = .value2 + p2ds.Tables(0).Rows(j).Item("val")
                            End With
                            With worksheet2.Cells(109, "F")
                                .value2 = .value2 + p2ds.Tables(0).Rows(j).Item("taxamt")
                            End With
                        End If
                    End If
                Next
            Next
        Next
        ix = -1
        If ix = -1 Then
            ix = p3bi.Find("fromdat", fdate)
            If ix <> -1 Then

                ' As on worksheet1, cnt still at 7 means no item row was written, so rows 8 to 11
                ' come from the p3 summary. Each rate row needs its two turnover fields to add up
                ' to more than 0, and D shows that sum; for example, to71 300 and to81 200 give D8
                ' 500.
                If cnt = 7 Then
                    If p3ds.Tables(0).Rows(ix).Item("to71") + p3ds.Tables(0).Rows(ix).Item("to81") > 0 Then
                        worksheet2.Cells(8, "A").value2 = 1
                        worksheet2.Cells(8, "B").value2 = "1.0%"
                        worksheet2.Cells(8, "D").value2 = p3ds.Tables(0).Rows(ix).Item("to71") + p3ds.Tables(0).Rows(ix).Item("to81")
                        worksheet2.Cells(8, "E").value2 = p3ds.Tables(0).Rows(ix).Item("tx781")
                        worksheet2.Cells(8, "F").value2 = p3ds.Tables(0).Rows(ix).Item("tx91")
                    End If

                    If p3ds.Tables(0).Rows(ix).Item("to74") + p3ds.Tables(0).Rows(ix).Item("to84") > 0 Then
                        worksheet2.Cells(9, "A").value2 = 4
                        worksheet2.Cells(9, "B").value2 = "4.0%"
                        worksheet2.Cells(9, "D").value2 = p3ds.Tables(0).Rows(ix).Item("to74") + p3ds.Tables(0).Rows(ix).Item("to84")
                        worksheet2.Cells(9, "E").value2 = p3ds.Tables(0).Rows(ix).Item("tx784")
                        worksheet2.Cells(9, "F").value2 = p3ds.Tables(0).Rows(ix).Item("tx94")
                    End If

                    If p3ds.Tables(0).Rows(ix).Item("to712") + p3ds.Tables(0).Rows(ix).Item("to812") > 0 Then
                        worksheet2.Cells(10, "A").value2 = 12.5
                        worksheet2.Cells(10, "B").value2 = "12.5%"
                        worksheet2.Cells(10, "D").value2 = p3ds.Tables(0).Rows(ix).Item("to712") + p3ds.Tables(0).Rows(ix).Item("to812")
                        worksheet2.Cells(10, "E").value2 = p3ds.Tables(0).Rows(ix).Item("tx7812")
                        worksheet2.Cells(10, "F").value2 = p3ds.Tables(0).Rows(ix).Item("tx912")
                    End If
                    If p3ds.Tables(0).Rows(ix).Item("othrate") > 0 Then
                        worksheet2.Cells(11, "A").value2 = p3ds.Tables(0).Rows(ix).Item("othrate")
                        worksheet2.Cells(11, "B").value2 = "Others"
                        worksheet2.Cells(11, "D").value2 = p3ds.Tables(0).Rows(ix).Item("toother7") + p3ds.Tables(0).Rows(ix).Item("toother8")
                        worksheet2.Cells(11, "E").value2 = p3ds.Tables(0).Rows(ix).Item("txother78")
                        worksheet2.Cells(11, "F").value2 = p3ds.Tables(0).Rows(ix).Item("txother9")
                    End If

                End If
                ' Whenever a p3 row exists, these two cells are overwritten with purval and purtx.
                ' The percid 4 sums therefore remain only when no p3 row matches fdate.
                worksheet2.Cells(109, "E").value2 = p3ds.Tables(0).Rows(ix).Item("purval")
                worksheet2.Cells(109, "F").value2 = p3ds.Tables(0).Rows(ix).Item("purtx")
            End If
        End If
        ix = -1
        If ix = -1 Then
            ix = p4bi.Find("fromdat", fdate)
            If ix <> -1 Then
                ' B3 of worksheet3 combines c1 with stkcrdt, and B6 is not written.
                worksheet3.Cells(3, "B").value2 = p4ds.Tables(0).Rows(ix).Item("c1") + p4ds.Tables(0).Rows(ix).Item("stkcrdt")
                worksheet3.Cells(4, "B").value2 = p4ds.Tables(0).Rows(ix).Item("c2")
                worksheet3.Cells(5, "B").value2 = p4ds.Tables(0).Rows(ix).Item("c3")

                worksheet3.Cells(7, "B").value2 = p4ds.Tables(0).Rows(ix).Item("c4")
                worksheet3.Cells(8, "B").value2 = p4ds.Tables(0).Rows(ix).Item("c5")
                worksheet3.Cells(9, "B").value2 = p4ds.Tables(0).Rows(ix).Item("c6")
                worksheet3.Cells(10, "B").value2 = p4ds.Tables(0).Rows(ix).Item("c7")
                worksheet3.Cells(11, "B").value2 = p4ds.Tables(0).Rows(ix).Item("c8")
            End If
        End If
        ix = -1
        If ix = -1 Then
            ix = p5bi.Find("fromdat", fdate)
            If ix <> -1 Then
                ' B15 is left alone. val182 falls between val2 and val3, and val18 falls between
                ' val3 and val4.
                worksheet3.Cells(14, "B").value2 = p5ds.Tables(0).Rows(ix).Item("val1")
                worksheet3.Cells(16, "B").value2 = p5ds.Tables(0).Rows(ix).Item("val2")
                worksheet3.Cells(17, "B").value2 = p5ds.Tables(0).Rows(ix).Item("val182")
                worksheet3.Cells(18, "B").value2 = p5ds.Tables(0).Rows(ix).Item("val3")
                worksheet3.Cells(19, "B").value2 = p5ds.Tables(0).Rows(ix).Item("val18")
                worksheet3.Cells(20, "B").value2 = p5ds.Tables(0).Rows(ix).Item("val4")
                worksheet3.Cells(21, "B").value2 = p5ds.Tables(0).Rows(ix).Item("val5")
                worksheet3.Cells(22, "B").value2 = p5ds.Tables(0).Rows(ix).Item("val6")
                worksheet3.Cells(23, "B").value2 = p5ds.Tables(0).Rows(ix).Item("val7")

            End If
        End If

        ix = -1
        If ix = -1 Then
            ix = p6bi.Find("fromdat", fdate)
            If ix <> -1 Then
                ' total is copied as stored, not recomputed from val1 to val3.
                worksheet3.Cells(26, "B").value2 = p6ds.Tables(0).Rows(ix).Item("val1")
                worksheet3.Cells(27, "B").value2 = p6ds.Tables(0).Rows(ix).Item("val2")
                worksheet3.Cells(28, "B").value2 = p6ds.Tables(0).Rows(ix).Item("val3")
                worksheet3.Cells(29, "B").value2 = p6ds.Tables(0).Rows(ix).Item("total")
                worksheet3.Cells(30, "B").value2 = p6ds.Tables(0).Rows(ix).Item("val24")
                worksheet3.Cells(31, "B").value2 = p6ds.Tables(0).Rows(ix).Item("val25")
                worksheet3.Cells(32, "B").value2 = p6ds.Tables(0).Rows(ix).Item("val26")
            End If
        End If


        ' Challan rows start at row 2 of worksheet4, one per chalds row in table order. This
        ' section does not filter by fdate.
        cnt = 1
        For i = 0 To chalbi.Count - 1
            cnt = cnt + 1
            worksheet4.Cells(cnt, "A").value2 = chalds.Tables(0).Rows(i).Item("challanno")
            worksheet4.Cells(cnt, "B").value2 = chalds.Tables(0).Rows(i).Item("total")
            ' Column C holds convamttxt applied to the same total written to column B.
            worksheet4.Cells(cnt, "C").value2 = Class1.cls2.convamttxt(chalds.Tables(0).Rows(i).Item("total"))
            worksheet4.Cells(cnt, "D").value2 = chalds.Tables(0).Rows(i).Item("date")
            worksheet4.Cells(cnt, "E").value2 = chalds.Tables(0).Rows(i).Item("bankname")
        Next

        ix = -1
        If ix = -1 Then
            ix = anx1bi.Find("fromdat", fdate)
            If ix <> -1 Then

                ' Rows 3 to 9 and 12 to 15 take the i fields in B and the d fields in C. Rows 6
                ' and 13 get only a d value, and rows 10 and 11 are not touched.
                worksheet6.Cells(3, "B").value2 = anx1ds.Tables(0).Rows(ix).Item("i1")
                worksheet6.Cells(3, "C").value2 = anx1ds.Tables(0).Rows(ix).Item("d1")
                worksheet6.Cells(4, "B").value2 = anx1ds.Tables(0).Rows(ix).Item("i2")
                worksheet6.Cells(4, "C").value2 = anx1ds.Tables(0).Rows(ix).Item("d2")
                worksheet6.Cells(5, "B").value2 = anx1ds.Tables(0).Rows(ix).Item("i3")
                worksheet6.Cells(5, "C").value2 = anx1ds.Tables(0).Rows(ix).Item("d3")

                worksheet6.Cells(6, "C").value2 = anx1ds.Tables(0).Rows(ix).Item("d4")
                worksheet6.Cells(7, "B").value2 = anx1ds.Tables(0).Rows(ix).Item("i5")
                worksheet6.Cells(7, "C").value2 = anx1ds.Tables(0).Rows(ix).Item("d5")
                worksheet6.Cells(8, "B").value2 = anx1ds.Tables(0).Rows(ix).Item("i6")
                worksheet6.Cells(8, "C").value2 = anx1ds.Tables(0).Rows(ix).Item("d6")
                worksheet6.Cells(9, "B").value2 = anx1ds.Tables(0).Rows(ix).Item("i7")
                worksheet6.Cells(9, "C").value2 = anx1ds.Tables(0).Rows(ix).Item("d7")

                worksheet6.Cells(12, "B").value2 = anx1ds.Tables(0).Rows(ix).Item("i8")
                worksheet6.Cells(12, "C").value2 = anx1ds.Tables(0).Rows(ix).Item("d8")
                worksheet6.Cells(13, "C").value2 = anx1ds.Tables(0).Rows(ix).Item("d9")
                worksheet6.Cells(14, "B").value2 = anx1ds.Tables(0).Rows(ix).Item("i10")
                worksheet6.Cells(14, "C").value2 = anx1ds.Tables(0).Rows(ix).Item("d10")
                worksheet6.Cells(15, "B").value2 = anx1ds.Tables(0).Rows(ix).Item("i11")
                worksheet6.Cells(15, "C").value2 = anx1ds.Tables(0).Rows(ix).Item("d11")
            End If
        End If
        ix = -1
        If ix = -1 Then
            ix = anx3bi.Find("fromdat", fdate)
            If ix <> -1 Then
                worksheet6.Cells(18, "B").value2 = anx3ds.Tables(0).Rows(ix).Item("s1")
                worksheet6.Cells(18, "C").value2 = anx3ds.Tables(0).Rows(ix).Item("p1")
                worksheet6.Cells(19, "B").value2 = anx3ds.Tables(0).Rows(ix).Item("s2")
                worksheet6.Cells(19, "C").value2 = anx3ds.Tables(0).Rows(ix).Item("p2")
                worksheet6.Cells(20, "B").value2 = anx3ds.Tables(0).Rows(ix).Item("s3")
                worksheet6.Cells(20, "C").value2 = anx3ds.Tables(0).Rows(ix).Item("p3")
                worksheet6.Cells(21, "B").value2 = anx3ds.Tables(0).Rows(ix).Item("s4")
                worksheet6.Cells(21, "C").value2 = anx3ds.Tables(0).Rows(ix).Item("p4")

                ' Row 22 totals rows 18 to 21 by reading back the cells just written. For example,
                ' s1 to s4 of 10, 20, 30 and 40 give B22 100.
                worksheet6.Cells(22, "B").value2 = worksheet6.Cells(18, "B").value2 + worksheet6.Cells(19, "B").value2 + worksheet6.Cells(20, "B").value2 + worksheet6.Cells(21, "B").value2
                worksheet6.Cells(22, "C").value2 = worksheet6.Cells(18, "C").value2 + worksheet6.Cells(19, "C").value2 + worksheet6.Cells(20, "C").value2 + worksheet6.Cells(21, "C").value2
            End If
        End If
        ' P6FORM205 runs after every sheet above is filled and before the save, so whatever it
        ' writes ends up in the saved file.
        P6FORM205()
        ' The output folder is built from StrDataDir, yr and id. This id is not the purchase loop
        ' counter, which is declared in its For statement and exists only inside that loop.
        If My.Computer.FileSystem.DirectoryExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205") = False Then
            My.Computer.FileSystem.CreateDirectory(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205")
        End If
        ' An existing R205.xls has its read-only flag cleared first so that the delete can go
        ' through, leaving the path free for SaveAs.
        If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205.xls").Exists Then
            My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205.xls").IsReadOnly = False
            My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205.xls")
        End If
        ' ExclFile keeps the output path without the .xls extension.
        ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205"
        workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205.xls", , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
        ' If SaveAs left no file, for instance because its error was skipped by the handler,
        ' SaveCopyAs tries writing the workbook to the same path again.
        If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205.xls") = False Then
            workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\F205\R205.xls")
        End If
        ' From here on, the connection and the commands, adapters, binding lists and data sets
        ' used above are disposed. Another export needs them created again.
        cn.Dispose()
        mascmd.Dispose()
        masda.Dispose()
        masds.Dispose()
        masbi.Dispose()
        paidcmd.Dispose()
        paidda.Dispose()
        paidbi.Dispose()
        paidds.Dispose()
        p1cmd.Dispose()
        p1da.Dispose()
        p1bi.Dispose()
        p1ds.Dispose()
        p2cmd.Dispose()
        p2da.Dispose()
        p2bi.Dispose()
        p2ds.Dispose()

        p21cmd.Dispose()
        p21da.Dispose()
        p21bi.Dispose()
        p21ds.Dispose()


        p3cmd.Dispose()
        p3da.Dispose()
        p3bi.Dispose()
        p3ds.Dispose()
        comcmd.Dispose()
        comda.Dispose()
        combi.Dispose()
        comds.Dispose()

        p4cmd.Dispose()
        p4da.Dispose()
        p4bi.Dispose()
        p4ds.Dispose()

        p5cmd.Dispose()
        p5da.Dispose()
        p5bi.Dispose()
        p5ds.Dispose()

        p6cmd.Dispose()
        p6da.Dispose()
        p6bi.Dispose()
        p6ds.Dispose()

        chalcmd.Dispose()
        chalda.Dispose()
        chalbi.Dispose()
        chalds.Dispose()

        anx1cmd.Dispose()
        anx1da.Dispose()
        anx1bi.Dispose()
        anx1ds.Dispose()
        anx3cmd.Dispose()
        anx3da.Dispose()
        anx3bi.Dispose()
        anx3ds.Dispose()
        ' The workbook is closed only after both save attempts.
        workbook.Close()
    End Sub

#End Region


End Class
