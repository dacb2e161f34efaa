' Ret203 finds a row in the comds data by the value of fdate and writes eight of its fields into
' cells B2 to B9 of the open worksheet. It then saves the workbook as R203.xls under the EFile
' folder for the current data year and id, deleting any earlier copy first. Afterwards it disposes
' the connection and every adapter, binding source and data set. Reset204 builds new adapters,
' binding sources and data sets, reopens cn on that folder's Assesses_master.mdb, and loads the
' assesses_master and F204 tables into them.
Imports System.Data.OleDb

Partial Public Class ExcelView
    Inherits System.Windows.Forms.Form

    Public Sub Ret203()
        Dim rowpos As Integer
        rowpos = -1
        ' Both RetType values run the same search; any other value leaves rowpos at -1, so no
        ' cells are written but the file is still saved.
        If RetType = 1 Then rowpos = combi.Find("fdate", fdate)
        If RetType = 0 Then rowpos = combi.Find("fdate", fdate)
        If rowpos <> -1 Then
            ' The position from combi.Find indexes comds.Tables(0).Rows directly, so combi's list
            ' must keep the table's row order, with no sort or filter applied.
            worksheet.Cells(2, "B").value2 = comds.Tables(0).Rows(rowpos).Item("elegcertno")
            worksheet.Cells(3, "B").value2 = comds.Tables(0).Rows(rowpos).Item("usedexemp")
            ' Unlike the other cells, balamt is read from the first row, whatever row matched.
            worksheet.Cells(4, "B").value2 = comds.Tables(0).Rows(0).Item("balamt")
            worksheet.Cells(5, "B").value2 = comds.Tables(0).Rows(rowpos).Item("tx13")
            worksheet.Cells(6, "B").value2 = comds.Tables(0).Rows(rowpos).Item("interest13")
            worksheet.Cells(7, "B").value2 = comds.Tables(0).Rows(rowpos).Item("penalty13")
            worksheet.Cells(8, "B").value2 = comds.Tables(0).Rows(rowpos).Item("availment")
            worksheet.Cells(9, "B").value2 = comds.Tables(0).Rows(rowpos).Item("totexempamt")
        End If
        ' With mon2 = 0 the subfolder is named by ComboBox1.Text; otherwise it is named by quat.
        ' The two branches are otherwise the same.
        If mon2 = 0 Then
            ' Dir returns an empty string when the folder is not found, so the folder is created
            ' only when missing.
            If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text, FileAttribute.Directory) = "" Then
                MkDir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text)
            End If
            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R203.xls").Exists Then
                ' The read-only flag is cleared so that DeleteFile can remove the old file.
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R203.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R203.xls")
            End If
            ' ExclFile holds the saved path without the .xls extension.
            ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R203"
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R203.xls", , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
            ' If SaveAs did not leave a file at the path, SaveCopyAs writes one as a fallback.
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R203.xls") = False Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R203.xls")
            End If
        Else
            If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat, FileAttribute.Directory) = "" Then
                MkDir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat)
            End If
            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R203.xls").Exists = True Then
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R203.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R203.xls")
            End If
            ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R203"
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R203.xls", , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
            If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R203.xls") = False Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R203.xls")
            End If
        End If
        ' These objects are unusable from here on; Reset204 assigns new adapters, binding sources
        ' and data sets before they are queried again.
        cn.Dispose()
        mascmd.Dispose()
        masda.Dispose()
        masds.Dispose()
        masbi.Dispose()
        comcmd.Dispose()
        comda.Dispose()
        combi.Dispose()
        comds.Dispose()
    End Sub
    Public Sub Reset204()
        ' A failing step, such as a missing database file, is skipped and the method carries on
        ' with whatever was loaded.
        On Error Resume Next
        mascmd = New OleDbCommand
        masda = New OleDbDataAdapter
        masbi = New BindingSource
        masds = New DataSet
        comcmd = New OleDbCommand
        comda = New OleDbDataAdapter
        combi = New BindingSource
        comds = New DataSet
        cn.Close()
        ' The database path comes from the same data folder, year and id that Ret203 saves into.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & id & "\Assesses_master.mdb"
        cn.Open()
        mascmd.Connection = cn
        mascmd.CommandText = "select * from assesses_master"
        mascmd.ExecuteNonQuery()
        masda.SelectCommand = mascmd
        masda.Fill(masds, "assesses_master")
        masbi.DataSource = masds
        masbi.DataMember = "assesses_master"

        comcmd.Connection = cn
        comcmd.CommandText = "select * from F204"
        comcmd.ExecuteNonQuery()
        comda.SelectCommand = comcmd
        ' F204 is the only table filled into the new comds, so it is the Tables(0) that Ret203
        ' reads.
        comda.Fill(comds, "F204")
        combi.DataSource = comds
        combi.DataMember = "F204"
    End Sub

End Class
