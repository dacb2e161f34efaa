' Fills an already open Excel workbook with one saved return record and writes it to disk as
' Ret3B.xls. Ret3B loads the ret3B table from a per-assessee Access database and picks the row
' whose fdate equals the class field fdate. It copies that row's values into fixed cells on
' worksheet through worksheet5, writing optional rate and form rows only when they are nonzero. It
' then saves the workbook under an EFile subfolder chosen by mon2 and closes it, so the workbook
' and all six worksheet fields must be set up before each call. The connection cn, id, fdate,
' mon2, quat and ComboBox1 are shared class state read here.
Imports Excel = Microsoft.Office.Interop.Excel
Imports Microsoft.Win32
Imports CrystalDecisions.Shared
Imports System.Data.OleDb
Partial Public Class ExcelView
    Inherits Form

    Public Sub Ret3B()
        ' Under this setting a failing statement is skipped and execution goes on with the next
        ' one. For example, if the database file is absent, Open and Fill fail, rnum stays -1 and
        ' no cells are filled, yet the folder creation and save below still run.
        On Error Resume Next
        ' The command, adapter, dataset and binding source are created fresh on every call, so no
        ' rows from an earlier call remain in the dataset.
        ret3bcmd = New OleDbCommand
        ret3bda = New OleDbDataAdapter
        ret3bds = New DataSet
        ret3bbi = New BindingSource
        ' The connection is closed before its ConnectionString is replaced, because
        ' OleDbConnection does not allow the string to change while it is open; closing an already
        ' closed connection has no effect.
        cn.Close()
        ' The database path is built from the shared data directory, year and id, giving
        ' <StrDataDir>\Data\<yr>\<id>\Assesses_master.mdb.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & id & "\Assesses_master.mdb"
        cn.Open()
        ret3bcmd.Connection = cn
        ret3bcmd.CommandText = "select * from ret3B"
        ret3bcmd.ExecuteNonQuery()
        ret3bda.SelectCommand = ret3bcmd
        ' Because cn is already open, Fill uses it as is and leaves it open until the Dispose
        ' calls at the end.
        ret3bda.Fill(ret3bds, "ret3B")
        ret3bbi.DataSource = ret3bds
        ret3bbi.DataMember = "ret3B"
        ' rnum starts at -1, the same value Find returns when no row matches, so a single test
        ' below covers both an empty table and a missing date.
        Dim rnum As Integer = -1
        If ret3bbi.Count > 0 Then
            ' Find returns the index of the first row whose fdate equals fdate. That index is used
            ' directly on Tables(0).Rows, which matches here because no sort or filter is set on
            ' the binding source.
            rnum = ret3bbi.Find("fdate", fdate)
        End If
        If rnum <> -1 Then


            ' Column B of the first sheet takes single values at rows 3, 5 to 10, 13 to 18 and 20.
            ' Rows 4, 11, 12 and 19 are not written by this method.
            worksheet.Cells(3, "B").value2 = ret3bds.Tables(0).Rows(rnum)("grstosales")
            worksheet.Cells(5, "B").value2 = ret3bds.Tables(0).Rows(rnum)("lessa")
            worksheet.Cells(6, "B").value2 = ret3bds.Tables(0).Rows(rnum)("lessb")
            worksheet.Cells(7, "B").value2 = ret3bds.Tables(0).Rows(rnum)("lessc")
            worksheet.Cells(8, "B").value2 = ret3bds.Tables(0).Rows(rnum)("lessd")
            worksheet.Cells(9, "B").value2 = ret3bds.Tables(0).Rows(rnum)("lesse")
            worksheet.Cells(10, "B").value2 = ret3bds.Tables(0).Rows(rnum)("lessf")

            worksheet.Cells(13, "B").value2 = ret3bds.Tables(0).Rows(rnum)("deda")
            worksheet.Cells(14, "B").value2 = ret3bds.Tables(0).Rows(rnum)("dedb")
            worksheet.Cells(15, "B").value2 = ret3bds.Tables(0).Rows(rnum)("dedc")
            worksheet.Cells(16, "B").value2 = ret3bds.Tables(0).Rows(rnum)("dedd")
            worksheet.Cells(17, "B").value2 = ret3bds.Tables(0).Rows(rnum)("dede")
            worksheet.Cells(18, "B").value2 = ret3bds.Tables(0).Rows(rnum)("dedf")
            worksheet.Cells(20, "B").value2 = ret3bds.Tables(0).Rows(rnum)("ded8A")

            ' Rate rows on worksheet1 begin at row 4, and each of the five slots 11 to 15 is
            ' written only when its rate is above zero, so kept slots are packed without gaps. For
            ' example, with txrate11 = 0, txrate12 = 5 and txrate14 = 12.5, slot 12 lands on row 4
            ' and slot 14 on row 5.
            cnt = 4
            If ret3bds.Tables(0).Rows(rnum)("txrate11") > 0 Then
                worksheet1.Cells(cnt, "A").value2 = ret3bds.Tables(0).Rows(rnum)("txrate11")
                worksheet1.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("saleto11")
                worksheet1.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("tx11")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("txrate12") > 0 Then
                worksheet1.Cells(cnt, "A").value2 = ret3bds.Tables(0).Rows(rnum)("txrate12")
                worksheet1.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("saleto12")
                worksheet1.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("tx12")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("txrate13") > 0 Then
                worksheet1.Cells(cnt, "A").value2 = ret3bds.Tables(0).Rows(rnum)("txrate13")
                worksheet1.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("saleto13")
                worksheet1.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("tx13")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("txrate14") > 0 Then
                worksheet1.Cells(cnt, "A").value2 = ret3bds.Tables(0).Rows(rnum)("txrate14")
                worksheet1.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("saleto14")
                worksheet1.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("tx14")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("txrate15") > 0 Then
                worksheet1.Cells(cnt, "A").value2 = ret3bds.Tables(0).Rows(rnum)("txrate15")
                worksheet1.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("saleto15")
                ' The last slot does not advance cnt because nothing follows it.
                worksheet1.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("tx15")
            End If

            ' worksheet2 uses the same packing for slots 21 to 25, starting one row higher at row
            ' 3.
            cnt = 3
            If ret3bds.Tables(0).Rows(rnum)("txrate21") > 0 Then
                worksheet2.Cells(cnt, "A").value2 = ret3bds.Tables(0).Rows(rnum)("txrate21")
                worksheet2.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("saleto21")
                worksheet2.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("tx21")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("txrate22") > 0 Then
                worksheet2.Cells(cnt, "A").value2 = ret3bds.Tables(0).Rows(rnum)("txrate22")
                worksheet2.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("saleto22")
                worksheet2.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("tx22")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("txrate23") > 0 Then
                worksheet2.Cells(cnt, "A").value2 = ret3bds.Tables(0).Rows(rnum)("txrate23")
                worksheet2.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("saleto23")
                worksheet2.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("tx23")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("txrate24") > 0 Then
                worksheet2.Cells(cnt, "A").value2 = ret3bds.Tables(0).Rows(rnum)("txrate24")
                worksheet2.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("saleto24")
                worksheet2.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("tx24")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("txrate25") > 0 Then
                worksheet2.Cells(cnt, "A").value2 = ret3bds.Tables(0).Rows(rnum)("txrate25")
                worksheet2.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("saleto25")
                worksheet2.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("tx25")
            End If

            ' B1 of worksheet3 takes a single value, and the packed form rows start at row 4 below
            ' it.
            worksheet3.Cells(1, "B").value2 = ret3bds.Tables(0).Rows(rnum)("valgood6A")
            cnt = 4
            ' A form row is kept when either its count or its value is positive, and column A gets
            ' a fixed label. For example, formC = 0 with valC = 5000 still writes a "Form C" row
            ' showing 0 and 5000.
            If ret3bds.Tables(0).Rows(rnum)("formC") > 0 Or ret3bds.Tables(0).Rows(rnum)("valC") > 0 Then
                worksheet3.Cells(cnt, "A").value2 = "Form C"
                worksheet3.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("formC")
                worksheet3.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("valC")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("formEI") > 0 Or ret3bds.Tables(0).Rows(rnum)("valEI") > 0 Then
                worksheet3.Cells(cnt, "A").value2 = "Form E-I"
                worksheet3.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("formEI")
                worksheet3.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("valEI")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("formEII") > 0 Or ret3bds.Tables(0).Rows(rnum)("valEII") > 0 Then
                worksheet3.Cells(cnt, "A").value2 = "Form E-II"
                worksheet3.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("formEII")
                worksheet3.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("valEII")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("formF") > 0 Or ret3bds.Tables(0).Rows(rnum)("valF") > 0 Then
                worksheet3.Cells(cnt, "A").value2 = "Form F"
                worksheet3.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("formF")
                worksheet3.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("valF")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("formH") > 0 Or ret3bds.Tables(0).Rows(rnum)("valH") > 0 Then
                worksheet3.Cells(cnt, "A").value2 = "Form H"
                worksheet3.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("formH")
                worksheet3.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("valH")
                cnt += 1
            End If
            If ret3bds.Tables(0).Rows(rnum)("formI") > 0 Or ret3bds.Tables(0).Rows(rnum)("valI") > 0 Then
                worksheet3.Cells(cnt, "A").value2 = "Form I"
                worksheet3.Cells(cnt, "B").value2 = ret3bds.Tables(0).Rows(rnum)("formI")
                worksheet3.Cells(cnt, "C").value2 = ret3bds.Tables(0).Rows(rnum)("valI")
            End If

            ' Column B of worksheet4 takes the tax summary at rows 2, 3, 4, 6, 8 and 9.
            worksheet4.Cells(2, "B").value2 = ret3bds.Tables(0).Rows(rnum)("cstamt")
            worksheet4.Cells(3, "B").value2 = ret3bds.Tables(0).Rows(rnum)("interest")
            worksheet4.Cells(4, "B").value2 = ret3bds.Tables(0).Rows(rnum)("penalty")
            worksheet4.Cells(6, "B").value2 = ret3bds.Tables(0).Rows(rnum)("lessamt")
            worksheet4.Cells(8, "B").value2 = ret3bds.Tables(0).Rows(rnum)("nettxpay")
            worksheet4.Cells(9, "B").value2 = ret3bds.Tables(0).Rows(rnum)("nettxpaid")

            ' Only one challan line is written, on row 13. SubDt and BnkNm go through ToString, so
            ' a DBNull in those fields becomes empty text in the cell.
            worksheet4.Cells(13, "A").value2 = ret3bds.Tables(0).Rows(rnum)("chalno")
            worksheet4.Cells(13, "B").value2 = ret3bds.Tables(0).Rows(rnum)("SubDt").ToString
            worksheet4.Cells(13, "C").value2 = ret3bds.Tables(0).Rows(rnum)("chldt")
            worksheet4.Cells(13, "D").value2 = ret3bds.Tables(0).Rows(rnum)("chalamt")
            worksheet4.Cells(13, "E").value2 = ret3bds.Tables(0).Rows(rnum)("BnkNm").ToString

            ' Column B of worksheet5 takes certificate and balance fields at rows 2 to 8 and 10 to
            ' 12, leaving row 9 untouched.
            worksheet5.Cells(2, "B").value2 = ret3bds.Tables(0).Rows(rnum)("elgcertno")
            worksheet5.Cells(3, "B").value2 = ret3bds.Tables(0).Rows(rnum)("issuedate1")
            worksheet5.Cells(4, "B").value2 = ret3bds.Tables(0).Rows(rnum)("exempcertno")
            worksheet5.Cells(5, "B").value2 = ret3bds.Tables(0).Rows(rnum)("issuedate2")
            worksheet5.Cells(6, "B").value2 = ret3bds.Tables(0).Rows(rnum)("vdate1")
            worksheet5.Cells(7, "B").value2 = ret3bds.Tables(0).Rows(rnum)("vdate2")
            worksheet5.Cells(8, "B").value2 = ret3bds.Tables(0).Rows(rnum)("totalceiling")
            worksheet5.Cells(10, "B").value2 = ret3bds.Tables(0).Rows(rnum)("opnblnc")
            worksheet5.Cells(11, "B").value2 = ret3bds.Tables(0).Rows(rnum)("tottxdef")
            worksheet5.Cells(12, "B").value2 = ret3bds.Tables(0).Rows(rnum)("clsblnc")
        End If
        ' Dir with the Directory attribute returns an empty string when the folder is absent, and
        ' only then is it created. This folder, named from ComboBox1.Text, is created even when
        ' mon2 is nonzero and the file goes to the quat folder.
        If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text, FileAttribute.Directory) = "" Then
            MkDir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text)
        End If
        ' When mon2 is 0 the file is saved under the ComboBox1.Text folder; any other value sends
        ' it to the folder named by quat.
        If mon2 = 0 Then
            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\Ret3B.xls").Exists = True Then
                ' The read-only flag is cleared first so that DeleteFile can remove an earlier
                ' Ret3B.xls, leaving SaveAs to write a new file rather than meet an existing one.
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\Ret3B.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\Ret3B.xls")
            End If
            ' ExclFile is set to the saved path without the .xls extension, for use by other
            ' members of the class.
            ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\Ret3B"
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\Ret3B.xls")
            ' If no file exists after SaveAs, SaveCopyAs writes the workbook to the same path as a
            ' second attempt.
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\Ret3B.xls") = False Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\Ret3B.xls")
            End If
        Else
            ' The quat branch repeats the same steps as above: create the folder if Dir reports it
            ' absent, remove any earlier file, then save.
            If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat, FileAttribute.Directory) = "" Then
                MkDir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat)
            End If
            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\Ret3B.xls").Exists = True Then
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\Ret3B.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\Ret3B.xls")
            End If
            ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\Ret3B"
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\Ret3B.xls")
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\Ret3B.xls") = False Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\Ret3B.xls")
            End If

        End If
        ' Disposing cn also closes the connection, and the workbook is closed last. The caller
        ' must therefore open and assign a new workbook and worksheets before calling Ret3B again.
        cn.Dispose()
        ret3bcmd.Dispose()
        ret3bda.Dispose()
        ret3bds.Dispose()
        ret3bbi.Dispose()
        workbook.Close()
    End Sub
End Class
