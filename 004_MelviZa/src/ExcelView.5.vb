Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.IO
Partial Public Class ExcelView
    Inherits System.Windows.Forms.Form

    Sub ret201()

        ' Any runtime error skips to the next statement, so a missing column, an absent row or a
        ' failed save leaves some cells unfilled without stopping the export.
        On Error Resume Next
        ' a holds a lookup index, c a goods id, v an index into comds, and dv the entry type being
        ' scanned. cnt, i, j and Vl are declared outside this method.
        Dim a, c, v, dv As Integer

        cnt = 3
        ' The header cells come from the first row of masds, so that table must hold at least one
        ' row.
        worksheet.Cells(3, "B").value2 = masds.Tables(0).Rows(0)("iecode")
        worksheet.Cells(4, "B").value2 = masds.Tables(0).Rows(0)("ceregno")
        worksheet.Cells(5, "B").value2 = masds.Tables(0).Rows(0)("eessvsno")

        a = -1
        ' RetType 1 and 0 run the same lookup. Any other value leaves a at -1 and the section is
        ' skipped. The code treats -1 as "no record for this period".
        If RetType = 1 Then a = paidbi.Find("fromdat", fdate)
        If RetType = 0 Then a = paidbi.Find("fromdat", fdate)


        If a <> -1 Then


            ' The index from the lookup is used as a row index into the table, so the binding
            ' source and the table must list rows in the same order.
            worksheet.Cells(6, "B").value2 = paidds.Tables(0).Rows(a)("datereturn")
            worksheet.Cells(7, "B").value2 = paidds.Tables(0).Rows(a)("acknledgeno")
            worksheet.Cells(8, "B").value2 = ""
            worksheet.Cells(10, "B").value2 = paidds.Tables(0).Rows(a)("no1")
            worksheet.Cells(11, "B").value2 = paidds.Tables(0).Rows(a)("no2")
            worksheet.Cells(12, "B").value2 = paidds.Tables(0).Rows(a)("no3")

            worksheet.Cells(13, "B").value2 = paidds.Tables(0).Rows(a)("taxfno")
            worksheet.Cells(14, "B").value2 = paidds.Tables(0).Rows(a)("taxtno")
            worksheet.Cells(15, "B").value2 = paidds.Tables(0).Rows(a)("retfno")
            worksheet.Cells(16, "B").value2 = paidds.Tables(0).Rows(a)("rettno")


        End If


        a = -1
        If RetType = 1 Then a = p1bi.Find("fromdat", fdate)
        If RetType = 0 Then a = p1bi.Find("fromdat", fdate)
        If a <> -1 Then


            worksheet.Cells(19, "B").value2 = p1ds.Tables(0).Rows(a)("s1")
            worksheet.Cells(20, "B").value2 = p1ds.Tables(0).Rows(a)("s11")

            ' Only a positive value is copied. Zero or a negative value is written as 0.
            If p1ds.Tables(0).Rows(a)("s10") > 0 Then
                worksheet.Cells(21, "B").value2 = p1ds.Tables(0).Rows(a)("s10")
            Else
                worksheet.Cells(21, "B").value2 = 0
            End If


            worksheet.Cells(23, "B").value2 = p1ds.Tables(0).Rows(a)("s2")
            worksheet.Cells(24, "B").value2 = p1ds.Tables(0).Rows(a)("s42")

            worksheet.Cells(26, "B").value2 = p1ds.Tables(0).Rows(a)("s4")
            worksheet.Cells(27, "B").value2 = p1ds.Tables(0).Rows(a)("s5")


            worksheet.Cells(29, "B").value2 = p1ds.Tables(0).Rows(a)("s7")
            worksheet.Cells(30, "B").value2 = p1ds.Tables(0).Rows(a)("s8")


            ' Same rule as s10: cell B32 shows 0 unless s12 is positive.
            If p1ds.Tables(0).Rows(a)("s12") > 0 Then
                worksheet.Cells(32, "B").value2 = p1ds.Tables(0).Rows(a)("s12")
            Else
                worksheet.Cells(32, "B").value2 = 0
            End If

            worksheet.Cells(19, "C").value2 = p1ds.Tables(0).Rows(a)("p1")
            worksheet.Cells(20, "C").value2 = p1ds.Tables(0).Rows(a)("p11")
            worksheet.Cells(21, "C").value2 = p1ds.Tables(0).Rows(a)("p10")


            worksheet.Cells(23, "C").value2 = p1ds.Tables(0).Rows(a)("p2")
            worksheet.Cells(24, "C").value2 = p1ds.Tables(0).Rows(a)("p42")

            worksheet.Cells(27, "C").value2 = p1ds.Tables(0).Rows(a)("p5")
            worksheet.Cells(28, "C").value2 = p1ds.Tables(0).Rows(a)("p6")


            worksheet.Cells(29, "C").value2 = p1ds.Tables(0).Rows(a)("p7")
            worksheet.Cells(30, "C").value2 = p1ds.Tables(0).Rows(a)("p8")


            worksheet.Cells(32, "C").value2 = p1ds.Tables(0).Rows(a)("p12")

        End If


        ' cnt is the last filled row on worksheet1. Item lines start at row 3, and after the loop
        ' cnt still equal to 2 means no line was written.
        cnt = 2

        dv = 1
        ' dv walks entry types 1 to 6. Only rows with percid 1 are taken, and their types decide
        ' the layout: 1 to 4 append a line, 5 feeds row 103, 6 feeds row 104.
        While dv <= 6
            ' The loop counts rows through p2bi but reads them from p2ds, relying on both having
            ' the same order.
            For j = 0 To p2bi.Count - 1
                If p2ds.Tables(0).Rows(j)("percid") = 1 And p2ds.Tables(0).Rows(j)("enttype") = dv Then

                    If dv > 0 And dv < 5 Then
                        cnt = cnt + 1
                        worksheet1.Cells(cnt, "A").value2 = p2ds.Tables(0).Rows(j)("rate")
                        c = p2ds.Tables(0).Rows(j)("goodid")
                        ' The commodity name goes in column B only when goodid is found in comds.
                        ' Otherwise B is left blank.
                        v = combi.Find("comid", c)
                        If v <> -1 Then worksheet1.Cells(cnt, "B").value2 = comds.Tables(0).Rows(v)("comprn")

                        ' The p21 record is looked up again for every line. When optn is 1, the
                        ' value in column D excludes tax, e.g. val 1125 and taxamt 125 give D =
                        ' 1000. When optn is anything else, D gets val as is.
                        a = p21bi.Find("fromdat", fdate)
                        If a <> -1 Then

                            If p21ds.Tables(0).Rows(a)("optn") = 1 Then

                                worksheet1.Cells(cnt, "D").value2 = Val(p2ds.Tables(0).Rows(j)("val")) - Val(p2ds.Tables(0).Rows(j)("taxamt"))

                            Else
                                worksheet1.Cells(cnt, "D").value2 = p2ds.Tables(0).Rows(j)("val")
                            End If
                        End If

                        worksheet1.Cells(cnt, "E").value2 = p2ds.Tables(0).Rows(j)("taxamt")
                        ' F is the sum of the D and E cells just written, e.g. 1000 + 125 = 1125.
                        ' If no p21 record was found, D stays empty and F equals the tax alone.
                        worksheet1.Cells(cnt, "F").value2 = worksheet1.Cells(cnt, "D").value2 + worksheet1.Cells(cnt, "E").value2

                    End If

                    If dv = 5 Then
                        a = p21bi.Find("fromdat", fdate)
                        ' Vl is reset for each matching row so a missing p21 record adds 0.
                        Vl = 0
                        If a <> -1 Then
                            If p21ds.Tables(0).Rows(a)("optn") = 1 Then
                                Vl = Val(p2ds.Tables(0).Rows(j)("val")) - Val(p2ds.Tables(0).Rows(j)("taxamt"))
                            Else
                                Vl = p2ds.Tables(0).Rows(j)("val")
                            End If

                        End If
                        ' D103 accumulates over all type-5 rows, and Val turns the empty cell into
                        ' 0 on the first pass. For example, Vl values of 200 and 300 give 500.
                        ' E103 holds only the tax of the last type-5 row.
                        worksheet1.Cells(103, "D").value2 = Val(worksheet1.Cells(103, "D").value2) + Vl
                        worksheet1.Cells(103, "E").value2 = p2ds.Tables(0).Rows(j)("taxamt")
                        worksheet1.Cells(103, "F").value2 = worksheet1.Cells(103, "D").value2 + worksheet1.Cells(103, "E").value2
                    ElseIf dv = 6 Then
                        a = p21bi.Find("fromdat", fdate)
                        Vl = 0
                        If a <> -1 Then
                            If p21ds.Tables(0).Rows(a)("optn") = 1 Then
                                Vl = Val(p2ds.Tables(0).Rows(j)("val")) - Val(p2ds.Tables(0).Rows(j)("taxamt"))
                            Else
                                Vl = p2ds.Tables(0).Rows(j)("val")
                            End If
                        End If
                        ' Unlike row 103, row 104 is overwritten by each type-6 row, so the last
                        ' one wins.
                        worksheet1.Cells(104, "D").value2 = Vl
                        worksheet1.Cells(104, "E").value2 = p2ds.Tables(0).Rows(j)("taxamt")
                        worksheet1.Cells(104, "F").value2 = worksheet1.Cells(104, "D").value2 + worksheet1.Cells(104, "E").value2


                    End If
                End If
            Next
            dv = dv + 1
        End While


        '''''''''''''''RETURN TAX RATE GROUP'''''''''''''''''''

        a = -1
        If RetType = 1 Then a = p21bi.Find("fromdat", fdate)
        If RetType = 0 Then a = p21bi.Find("fromdat", fdate)
        If a <> -1 Then
            ' This fallback runs only when no type 1 to 4 line was written. It uses the period
            ' totals from p21ds in fixed rows 3 to 6, with column A as the percentage and column B
            ' as the same rate as a fraction.
            If cnt = 2 Then

                ' Each band is written only when its turnover is positive, so a band with zero
                ' turnover leaves its row empty.
                If p21ds.Tables(0).Rows(a)("to1") > 0 Then
                    worksheet1.Cells(3, "A").value2 = 1
                    worksheet1.Cells(3, "B").value2 = 0.01
                    worksheet1.Cells(3, "D").value2 = p21ds.Tables(0).Rows(a)("to1")
                    worksheet1.Cells(3, "E").value2 = p21ds.Tables(0).Rows(a)("tx1")
                    worksheet1.Cells(3, "F").value2 = p21ds.Tables(0).Rows(a)("tot1")


                End If
                If p21ds.Tables(0).Rows(a)("to2") > 0 Then
                    worksheet1.Cells(4, "A").value2 = 4
                    worksheet1.Cells(4, "B").value2 = 0.04
                    worksheet1.Cells(4, "D").value2 = p21ds.Tables(0).Rows(a)("to2")
                    worksheet1.Cells(4, "E").value2 = p21ds.Tables(0).Rows(a)("tx2")
                    worksheet1.Cells(4, "F").value2 = p21ds.Tables(0).Rows(a)("tot2")


                End If
                If p21ds.Tables(0).Rows(a)("to3") > 0 Then
                    worksheet1.Cells(5, "A").value2 = 12.5
                    worksheet1.Cells(5, "B").value2 = 0.125
                    worksheet1.Cells(5, "D").value2 = p21ds.Tables(0).Rows(a)("to3")
                    worksheet1.Cells(5, "E").value2 = p21ds.Tables(0).Rows(a)("tx3")
                    worksheet1.Cells(5, "F").value2 = p21ds.Tables(0).Rows(a)("tot3")

                End If

                ' For the other rate, column B is derived from column A, e.g. rateother 5 gives A6
                ' = 5 and B6 = 0.05.
                If p21ds.Tables(0).Rows(a)("rateother") > 0 Then
                    worksheet1.Cells(6, "A").value2 = p21ds.Tables(0).Rows(a)("rateother")
                    worksheet1.Cells(6, "B").value2 = p21ds.Tables(0).Rows(a)("rateother") / 100
                    worksheet1.Cells(6, "D").value2 = p21ds.Tables(0).Rows(a)("to4")
                    worksheet1.Cells(6, "E").value2 = p21ds.Tables(0).Rows(a)("tx4")
                    worksheet1.Cells(6, "F").value2 = p21ds.Tables(0).Rows(a)("tot4")

                End If



                ' In the fallback, rows 103 and 104 are overwritten with the summary totals,
                ' replacing anything the type 5 and 6 scan put there.
                worksheet1.Cells(103, "D").value2 = p21ds.Tables(0).Rows(a)("to6")
                worksheet1.Cells(103, "E").value2 = p21ds.Tables(0).Rows(a)("tx6")
                worksheet1.Cells(103, "F").value2 = p21ds.Tables(0).Rows(a)("tot6")


                worksheet1.Cells(104, "D").value2 = p21ds.Tables(0).Rows(a)("to7")
                worksheet1.Cells(104, "E").value2 = p21ds.Tables(0).Rows(a)("tx7")
                worksheet1.Cells(104, "F").value2 = p21ds.Tables(0).Rows(a)("tot7")

            End If

        End If


        '''Purchase and Return'''
        a = -1
        ' a keeps this p3 lookup result through the purchase loop below, which does not change it,
        ' and the purchase fallback depends on that.
        If RetType = 1 Then a = p3bi.Find("fromdat", fdate)
        If RetType = 0 Then a = p3bi.Find("fromdat", fdate)
        If a <> -1 Then
            worksheet2.Cells(3, "B").value2 = p3ds.Tables(0).Rows(a)("capgood")
            worksheet2.Cells(4, "B").value2 = p3ds.Tables(0).Rows(a)("taxgood1")
            worksheet2.Cells(5, "B").value2 = p3ds.Tables(0).Rows(a)("taxgood2")
        End If

        '''''''''''''''PURCHASE TAX RATE GROUP'''''''''''
        cnt = 7
        ' i is the percid being scanned (2, 3, then 4), and purchase lines start at worksheet2 row
        ' 8. cnt equal to 7 afterwards means none were written.
        i = 2
        While i <= 4
            dv = 1
            While dv <= 4
                For j = 0 To p2bi.Count - 1
                    ' For percid 4 dv is forced to 7, so only type-7 rows match. After the For
                    ' loop dv becomes 8 and the inner While ends after one pass.
                    If i = 4 Then dv = 7
                    If p2ds.Tables(0).Rows(j)("percid") = i And p2ds.Tables(0).Rows(j)("enttype") = dv Then
                        cnt = cnt + 1
                        c = p2ds.Tables(0).Rows(j)("goodid")
                        v = combi.Find("comid", c)
                        ' Percid 4 lines, and lines whose goodid is not in comds, are labelled
                        ' "Others" instead of the commodity name.
                        If v <> -1 And i <> 4 Then
                            worksheet2.Cells(cnt, "A").value2 = p2ds.Tables(0).Rows(j)("rate")
                            worksheet2.Cells(cnt, "B").value2 = comds.Tables(0).Rows(v)("comprn")
                        Else
                            worksheet2.Cells(cnt, "A").value2 = p2ds.Tables(0).Rows(j)("rate")
                            worksheet2.Cells(cnt, "B").value2 = "Others"


                        End If
                        If i <> 3 And i <> 4 Then
                            ' For percid 2, D is val plus val2 with the tax in E and 0 in F.
                            ' Percid 3 puts the tax in F instead, with 0 in E.
                            worksheet2.Cells(cnt, "D").value2 = Val(p2ds.Tables(0).Rows(j)("val")) + Val(p2ds.Tables(0).Rows(j)("val2"))
                            worksheet2.Cells(cnt, "E").value2 = p2ds.Tables(0).Rows(j)("taxamt")
                            worksheet2.Cells(cnt, "F").value2 = 0

                        End If
                        If i = 3 Then
                            worksheet2.Cells(cnt, "D").value2 = Val(p2ds.Tables(0).Rows(j)("val"))
                            worksheet2.Cells(cnt, "E").value2 = 0
                            worksheet2.Cells(cnt, "F").value2 = p2ds.Tables(0).Rows(j)("taxamt")
                        End If
                        If i = 4 Then
                            ' Each percid 4 row still takes a numbered line for its label, but its
                            ' amounts overwrite row 102, so the last such row wins.
                            worksheet2.Cells(102, "E").value2 = p2ds.Tables(0).Rows(j)("val")
                            worksheet2.Cells(102, "F").value2 = p2ds.Tables(0).Rows(j)("taxamt")
                        End If


                    End If
                Next
                dv = dv + 1
            End While
            i = i + 1
        End While

        ''''''''''''''''''''''''RETURN TAX RATE GROUP OF PURCHASE'''''''''''''''

        If a <> -1 Then
            ' This fallback runs only when no purchase line was written. It fills fixed rows 8 to
            ' 11 from the p3 totals, and each turnover is the sum of two fields, e.g. to71 400
            ' plus to81 100 gives D8 = 500.
            If cnt = 7 Then
                If p3ds.Tables(0).Rows(a)("to71") + p3ds.Tables(0).Rows(a)("to81") > 0 Then
                    worksheet2.Cells(8, "A").value2 = 1
                    worksheet2.Cells(8, "B").value2 = 0.01
                    worksheet2.Cells(8, "D").value2 = p3ds.Tables(0).Rows(a)("to71") + p3ds.Tables(0).Rows(a)("to81")
                    worksheet2.Cells(8, "E").value2 = p3ds.Tables(0).Rows(a)("tx781")
                    worksheet2.Cells(8, "F").value2 = p3ds.Tables(0).Rows(a)("tx91")

                End If
                If p3ds.Tables(0).Rows(a)("to74") + p3ds.Tables(0).Rows(a)("to84") > 0 Then
                    worksheet2.Cells(9, "A").value2 = 4
                    worksheet2.Cells(9, "B").value2 = 0.04
                    worksheet2.Cells(9, "D").value2 = p3ds.Tables(0).Rows(a)("to74") + p3ds.Tables(0).Rows(a)("to84")
                    worksheet2.Cells(9, "E").value2 = p3ds.Tables(0).Rows(a)("tx784")
                    worksheet2.Cells(9, "F").value2 = p3ds.Tables(0).Rows(a)("tx94")

                End If

                If p3ds.Tables(0).Rows(a)("to712") + p3ds.Tables(0).Rows(a)("to812") > 0 Then
                    worksheet2.Cells(10, "A").value2 = 12.5
                    worksheet2.Cells(10, "B").value2 = 0.125
                    worksheet2.Cells(10, "D").value2 = p3ds.Tables(0).Rows(a)("to712") + p3ds.Tables(0).Rows(a)("to812")
                    worksheet2.Cells(10, "E").value2 = p3ds.Tables(0).Rows(a)("tx7812")
                    worksheet2.Cells(10, "F").value2 = p3ds.Tables(0).Rows(a)("tx912")

                End If

                ' The other rate works like the sales side: column B is othrate divided by 100.
                If p3ds.Tables(0).Rows(a)("othrate") > 0 Then
                    worksheet2.Cells(11, "A").value2 = p3ds.Tables(0).Rows(a)("othrate")
                    worksheet2.Cells(11, "B").value2 = p3ds.Tables(0).Rows(a)("othrate") / 100
                    worksheet2.Cells(11, "D").value2 = p3ds.Tables(0).Rows(a)("toother7") + p3ds.Tables(0).Rows(a)("toother8")
                    worksheet2.Cells(11, "E").value2 = p3ds.Tables(0).Rows(a)("txother78")
                    worksheet2.Cells(11, "F").value2 = p3ds.Tables(0).Rows(a)("txother9")


                End If
            End If
            ' Whenever a p3 record exists, row 102 is set from purval and purtx, replacing any
            ' percid 4 amounts, whether or not the fallback ran.
            worksheet2.Cells(102, "E").value2 = p3ds.Tables(0).Rows(a)("purval")
            worksheet2.Cells(102, "F").value2 = p3ds.Tables(0).Rows(a)("purtx")
        End If

        ''''Annex C6 CHALLAN''
        a = -1
        If RetType = 1 Then a = p4bi.Find("fromdat", fdate)
        If RetType = 0 Then a = p4bi.Find("fromdat", fdate)
        If a <> -1 Then
            ' Cell B3 adds two fields of the p4 record, e.g. c1 900 and stkcrdt 100 give 1000.
            worksheet3.Cells(3, "B").value2 = p4ds.Tables(0).Rows(a)("c1") + p4ds.Tables(0).Rows(a)("stkcrdt")
            worksheet3.Cells(7, "B").value2 = p4ds.Tables(0).Rows(a)("c4")
            worksheet3.Cells(8, "B").value2 = p4ds.Tables(0).Rows(a)("c5")
            worksheet3.Cells(9, "B").value2 = p4ds.Tables(0).Rows(a)("c6")
            worksheet3.Cells(11, "B").value2 = p4ds.Tables(0).Rows(a)("c8")

        End If


        '''Annex C3'''''

        a = -1
        If RetType = 1 Then a = p5bi.Find("fromdat", fdate)
        If RetType = 0 Then a = p5bi.Find("fromdat", fdate)
        If a <> -1 Then
            worksheet3.Cells(16, "B").value2 = p5ds.Tables(0).Rows(a)("val2")
            worksheet3.Cells(17, "B").value2 = p5ds.Tables(0).Rows(a)("val182")
            worksheet3.Cells(20, "B").value2 = p5ds.Tables(0).Rows(a)("val4")
            worksheet3.Cells(21, "B").value2 = p5ds.Tables(0).Rows(a)("val5")
            worksheet3.Cells(22, "B").value2 = p5ds.Tables(0).Rows(a)("val6")
            worksheet3.Cells(23, "B").value2 = p5ds.Tables(0).Rows(a)("val7")


        End If
        ''''Annex C5'''''
        a = -1
        If RetType = 1 Then a = p6bi.Find("fromdat", fdate)
        If RetType = 0 Then a = p6bi.Find("fromdat", fdate)
        If a <> -1 Then
            worksheet3.Cells(26, "B").value2 = p6ds.Tables(0).Rows(a)("val1")
            worksheet3.Cells(27, "B").value2 = p6ds.Tables(0).Rows(a)("val2")
            worksheet3.Cells(28, "B").value2 = p6ds.Tables(0).Rows(a)("val3")
            worksheet3.Cells(30, "B").value2 = p6ds.Tables(0).Rows(a)("val24")
            worksheet3.Cells(31, "B").value2 = p6ds.Tables(0).Rows(a)("val25")
            worksheet3.Cells(32, "B").value2 = p6ds.Tables(0).Rows(a)("val26")
        End If

        ' cnt advances for every challan, matching or not, so each challan keeps row index + 2 and
        ' non-matching ones leave blank rows. For example, the third challan (i = 2) always lands
        ' on row 4.
        cnt = 1
        For i = 0 To chalbi.Count - 1
            cnt = cnt + 1
            If chalds.Tables(0).Rows(i)("fromdate") = fdate Then
                worksheet4.Cells(cnt, "A").value2 = chalds.Tables(0).Rows(i)("challanno")
                worksheet4.Cells(cnt, "B").value2 = chalds.Tables(0).Rows(i)("total")
                ' Column C gets the same total passed through Class1.cls2.convamttxt.
                worksheet4.Cells(cnt, "C").value2 = Class1.cls2.convamttxt(chalds.Tables(0).Rows(i)("total"))
                worksheet4.Cells(cnt, "D").value2 = chalds.Tables(0).Rows(i)("date")
                worksheet4.Cells(cnt, "E").value2 = chalds.Tables(0).Rows(i)("bankname")
            End If
        Next

        ''''Annex A1


        a = -1
        ' The Annex A1 record fills columns B and C of worksheet5 rows 3 to 15. Some rows get only
        ' column C.
        If RetType = 1 Then a = anx1bi.Find("fromdat", fdate)
        If RetType = 0 Then a = anx1bi.Find("fromdat", fdate)
        If a <> -1 Then
            worksheet5.Cells(3, "B").value2 = anx1ds.Tables(0).Rows(a)("i1")
            worksheet5.Cells(3, "C").value2 = anx1ds.Tables(0).Rows(a)("d1")
            worksheet5.Cells(4, "C").value2 = anx1ds.Tables(0).Rows(a)("d2")
            worksheet5.Cells(5, "B").value2 = anx1ds.Tables(0).Rows(a)("i3")
            worksheet5.Cells(5, "C").value2 = anx1ds.Tables(0).Rows(a)("d3")
            worksheet5.Cells(6, "C").value2 = anx1ds.Tables(0).Rows(a)("d4")
            worksheet5.Cells(7, "B").value2 = anx1ds.Tables(0).Rows(a)("i5")
            worksheet5.Cells(7, "C").value2 = anx1ds.Tables(0).Rows(a)("d5")
            worksheet5.Cells(9, "B").value2 = anx1ds.Tables(0).Rows(a)("i7")
            worksheet5.Cells(9, "C").value2 = anx1ds.Tables(0).Rows(a)("d7")
            worksheet5.Cells(12, "B").value2 = anx1ds.Tables(0).Rows(a)("i8")
            worksheet5.Cells(12, "C").value2 = anx1ds.Tables(0).Rows(a)("d8")
            worksheet5.Cells(13, "C").value2 = anx1ds.Tables(0).Rows(a)("d9")
            worksheet5.Cells(15, "B").value2 = anx1ds.Tables(0).Rows(a)("i11")
            worksheet5.Cells(15, "C").value2 = anx1ds.Tables(0).Rows(a)("d11")

        End If

        ''Annex A3'''

        a = -1
        ' Annex A3 fills rows 18 to 21 with paired s and p fields in columns B and C.
        If RetType = 1 Then a = anx3bi.Find("fromdat", fdate)
        If RetType = 0 Then a = anx3bi.Find("fromdat", fdate)
        If a <> -1 Then
            worksheet5.Cells(18, "B").value2 = anx3ds.Tables(0).Rows(a)("s1")
            worksheet5.Cells(18, "C").value2 = anx3ds.Tables(0).Rows(a)("p1")
            worksheet5.Cells(19, "B").value2 = anx3ds.Tables(0).Rows(a)("s2")
            worksheet5.Cells(19, "C").value2 = anx3ds.Tables(0).Rows(a)("p2")
            worksheet5.Cells(20, "B").value2 = anx3ds.Tables(0).Rows(a)("s3")
            worksheet5.Cells(20, "C").value2 = anx3ds.Tables(0).Rows(a)("p3")
            worksheet5.Cells(21, "B").value2 = anx3ds.Tables(0).Rows(a)("s4")
            worksheet5.Cells(21, "C").value2 = anx3ds.Tables(0).Rows(a)("p4")

        End If

        ' mon2 = 0 names the output folder after ComboBox1.Text. Otherwise quat is used. Both
        ' branches build StrDataDir\data\yr\id\EFile\<folder>\R201.xls.
        If mon2 = 0 Then
            ' Dir returns "" when the folder is absent. MkDir then creates only that last level,
            ' so the EFile folder above it must already exist.
            If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text, FileAttribute.Directory) = "" Then MkDir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text)

            ' An existing R201.xls has its read-only flag cleared first so that DeleteFile can
            ' remove it before the new save.
            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201.xls").Exists Then
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201.xls")
            End If

            ' ExclFile keeps the saved path without its extension for use elsewhere in the class.
            ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201"
            ' If SaveAs fails, the error is skipped and the existence check below tries SaveCopyAs
            ' to the same path.
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201.xls", , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201.xls") = False Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201.xls")
            End If
        Else
            ' Same folder, delete and save steps as above, using quat as the folder name.
            If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat, FileAttribute.Directory) = "" Then MkDir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat)

            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201.xls").Exists Then
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201.xls")
            End If

            ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201"
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201.xls", , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201.xls") = False Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201.xls")
            End If
        End If

        ' Connection, commands, adapters, binding sources and data sets are all disposed here, so
        ' another export needs them built again before this method runs.
        cn.Dispose() : mascmd.Dispose() : masda.Dispose() : masds.Dispose() : masbi.Dispose()
        paidcmd.Dispose() : paidda.Dispose() : paidbi.Dispose() : paidds.Dispose()
        p1cmd.Dispose() : p1da.Dispose() : p1bi.Dispose() : p1ds.Dispose()
        p2cmd.Dispose() : p2da.Dispose() : p2bi.Dispose() : p2ds.Dispose()
        p21cmd.Dispose() : p21da.Dispose() : p21bi.Dispose() : p21ds.Dispose()
        p3cmd.Dispose() : p3da.Dispose() : p3bi.Dispose() : p3ds.Dispose()
        comcmd.Dispose() : comda.Dispose() : combi.Dispose() : comds.Dispose()
        p4cmd.Dispose() : p4da.Dispose() : p4bi.Dispose() : p4ds.Dispose()
        p5cmd.Dispose() : p5da.Dispose() : p5bi.Dispose() : p5ds.Dispose()
        p6cmd.Dispose() : p6da.Dispose() : p6bi.Dispose() : p6ds.Dispose()
        chalcmd.Dispose() : chalda.Dispose() : chalbi.Dispose() : chalds.Dispose()
        anx1cmd.Dispose() : anx1da.Dispose() : anx1bi.Dispose() : anx1ds.Dispose()
        anx3cmd.Dispose() : anx3da.Dispose() : anx3bi.Dispose() : anx3ds.Dispose()

        ' The workbook is closed after saving, and the worksheet fields refer to a closed workbook
        ' from here on.
        workbook.Close()



    End Sub
End Class
