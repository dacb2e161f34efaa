' Writes purchase header and detail rows that fall in a chosen month or month range into an open
' Excel worksheet, then saves the workbook as R201B in both .xls and .csv form under an EFile
' folder for the current year and id. It also opens a new OLE DB connection to the
' Assesses_master.mdb Access file and loads its godown and branches tables into datasets that
' binding sources point at. Both routines use class-level state set outside this code, such as cn,
' workbook, worksheet, cnt, mon1, mon2, quat and id. purchase must run after the purchase datasets
' are filled and the workbook is open. It ends by disposing those objects and closing the
' workbook, so it is a final step.
Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Drawing.Printing
Imports System.IO
Imports System.Drawing.Text
Imports System.Data.OleDb

Partial Public Class ExcelView
    Inherits System.Windows.Forms.Form
    ''' <summary>
    ''' resetgod disposes and replaces the godown command, adapter, dataset and binding source on
    ''' each call, but it only configures the branch objects declared below and does not create
    ''' them.
    ''' </summary>
    Dim godncmd As System.Data.OleDb.OleDbCommand
    Dim brchcmd As System.Data.OleDb.OleDbCommand
    Dim godnda As System.Data.OleDb.OleDbDataAdapter
    Dim brchda As System.Data.OleDb.OleDbDataAdapter
    Dim godnds As System.Data.DataSet
    Dim brchds As System.Data.DataSet
    Dim godnbi As System.Windows.Forms.BindingSource
    Dim brchbi As System.Windows.Forms.BindingSource

    ''' <summary>
    ''' Because of On Error Resume Next, any statement that fails, such as a missing column or a
    ''' failed delete, is skipped and the rest still runs.
    ''' </summary>
    Public Sub purchase()
        On Error Resume Next

        For i = 0 To PurchBi.Count - 1
            ' allow is reset for each header row and becomes 1 only when the row's month passes
            ' the filter below.
            allow = 0
            ' mon2 = 0 means a single month, so with mon1 = 4 only month 4 passes. Otherwise the
            ' range is inclusive: mon1 = 4 and mon2 = 6 admit months 4, 5 and 6. Val turns stored
            ' month text into a number, so "05" compares as 5.
            If mon2 = 0 Then
                If Val(PurchDs.Tables(0).Rows(i)("month")) = mon1 Then
                    allow = 1
                End If
            Else
                If Val(PurchDs.Tables(0).Rows(i)("month")) >= mon1 And Val(PurchDs.Tables(0).Rows(i)("month")) <= mon2 Then
                    allow = 1
                End If
            End If
            If allow = 1 Then

                ' Every detail row is scanned for each passing header, matching detail invno to
                ' header saleid. One header can yield several worksheet rows, and a header with no
                ' details yields none.
                For j = 0 To PurchdtBi.Count - 1

                    If PurchdtDs.Tables(0).Rows(j)("invno") = PurchDs.Tables(0).Rows(i)("saleid") Then
                        'enter rows
                        cnt = cnt + 1
                        worksheet.Cells(cnt, "B").value2 = PurchDs.Tables(0).Rows(i)("invno")
                        worksheet.Cells(cnt, "C").value2 = PurchDs.Tables(0).Rows(i)("date")
                        worksheet.Cells(cnt, "D").value2 = PurchDs.Tables(0).Rows(i)("name")
                        worksheet.Cells(cnt, "E").value2 = PurchDs.Tables(0).Rows(i)("rcno")
                        worksheet.Cells(cnt, "F").value2 = PurchdtDs.Tables(0).Rows(j)("goods")
                        worksheet.Cells(cnt, "G").value2 = PurchdtDs.Tables(0).Rows(j)("valgoods")
                        worksheet.Cells(cnt, "H").value2 = PurchdtDs.Tables(0).Rows(j)("tax")
                        worksheet.Cells(cnt, "I").value2 = PurchdtDs.Tables(0).Rows(j)("total")
                    End If

                Next
            End If
        Next

        ' A single-month export is saved in a folder named after ComboBox1.Text, and a range
        ' export goes to a folder named by quat. Chr(92) is the backslash path separator.
        If mon2 = 0 Then

            If Dir((StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & ComboBox1.Text), FileAttribute.Directory) = "" Then
                MkDir((StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & ComboBox1.Text))
            End If
            ' An existing R201B.xls is made writable and removed together with its .csv partner,
            ' so the saves below start fresh.
            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & ComboBox1.Text & Chr(92) & "R201B.xls").Exists = True Then
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & ComboBox1.Text & Chr(92) & "R201B.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & ComboBox1.Text & Chr(92) & "R201B.xls")
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & ComboBox1.Text & Chr(92) & "R201B.csv")
            End If
            ExclFile = (StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & ComboBox1.Text & Chr(92) & "R201B")
            ' The .xls save comes first. The second SaveAs then writes the active sheet as CSV,
            ' and after that the workbook refers to the .csv file.
            workbook.SaveAs(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & ComboBox1.Text & Chr(92) & "R201B.xls", )
            workbook.SaveAs(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & ComboBox1.Text & Chr(92) & "R201B.csv", Excel.XlFileFormat.xlCSV)

            ' If the .xls is still absent after both saves, a copy is written under that name as a
            ' second attempt.
            If Not My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & ComboBox1.Text & Chr(92) & "R201B.xls") Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & ComboBox1.Text & Chr(92) & "R201B.xls")
            End If
        Else

            ' Same create, delete and save sequence as the single-month branch, but using the quat
            ' folder.
            If Dir(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & quat, FileAttribute.Directory) = "" Then
                MkDir(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & quat)
            End If
            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & quat & Chr(92) & "R201B.xls").Exists = True Then
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & quat & Chr(92) & "R201B.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & quat & Chr(92) & "R201B.xls")
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & quat & Chr(92) & "R201B.csv")
            End If
            ExclFile = (StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & quat & Chr(92) & "R201B")
            workbook.SaveAs(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & quat & Chr(92) & "R201B.xls", )
            workbook.SaveAs(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & quat & Chr(92) & "R201B.csv", Excel.XlFileFormat.xlCSV)

            If Not My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & quat & Chr(92) & "R201B.xls") Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & Chr(92) & "data" & Chr(92) & StartFrm.yr & Chr(92) & id & Chr(92) & "EFile" & Chr(92) & quat & Chr(92) & "R201B.xls")
            End If
        End If
        ' The connection and all purchase data objects are released here, so the purchase data
        ' must be loaded again before another export.
        cn.Dispose()
        PurchCmd.Dispose()
        PurchDa.Dispose()
        PurchBi.Dispose()
        PurchDs.Dispose()
        PurchdtCmd.Dispose()
        PurchdtDa.Dispose()
        PurchdtBi.Dispose()
        PurchdtDs.Dispose()
        'Close the workbook
        workbook.Close()

    End Sub
    ''' <summary>
    ''' Opens a new connection to the Access master file for the current year and id, then loads the
    ''' godown and branches tables. The connection is left open.
    ''' </summary>
    Public Sub resetgod()
        On Error Resume Next
        'godown creation

        cn.Dispose()
        ' The old connection and godown objects are disposed before new instances are made, so
        ' each call starts with an empty godown dataset.
        godncmd.Dispose()
        godnda.Dispose()
        godnbi.Dispose()
        godnds.Dispose()
        cn = New System.Data.OleDb.OleDbConnection
        godncmd = New System.Data.OleDb.OleDbCommand
        godnda = New System.Data.OleDb.OleDbDataAdapter
        godnds = New System.Data.DataSet
        godnbi = New System.Windows.Forms.BindingSource
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & id & "\" & "Assesses_master.mdb"
        cn.Open()
        godncmd.Connection() = cn
        godncmd.CommandText = "select * from godown"
        ' ExecuteNonQuery runs the select once and keeps no rows. The Fill below runs it again to
        ' load the rows into the dataset table named godown.
        godncmd.ExecuteNonQuery()
        godnda.SelectCommand = godncmd
        godnda.Fill(godnds, "godown")
        godnbi.DataSource = godnds
        godnbi.DataMember = "godown"

        ' The branch objects are reused as they are, so brchcmd, brchda, brchds and brchbi must
        ' already be instances when this runs. They share the newly opened connection.
        brchcmd.Connection() = cn
        brchcmd.CommandText = "select * from branches"
        brchcmd.ExecuteNonQuery()
        brchda.SelectCommand = brchcmd
        brchda.Fill(brchds, "branches")
        brchbi.DataSource = brchds
        brchbi.DataMember = "branches"

    End Sub

End Class
