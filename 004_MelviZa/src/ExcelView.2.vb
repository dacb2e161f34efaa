' Exports sales invoices to Excel and reloads purchase data from an Access database for this form.
' sales matches each sales header row in the chosen month or month range to its detail rows and
' writes one worksheet row per match. It then saves the workbook as both .xls and .csv in a folder
' under the year and id data path. Finally it releases the sales objects and closes the workbook.
' resetpurch throws away the connection and purchase objects and reloads both purchase tables into
' fresh datasets and binding sources.
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Partial Public Class ExcelView
    Inherits System.Windows.Forms.Form

    Dim i As Integer
    Dim j As Integer
    ''' <summary>
    ''' Worksheet row cursor: sales adds one before each write, so output starts below whatever row
    ''' it held on entry.
    ''' </summary>
    Dim cnt As Integer
    ''' <summary>
    ''' Set to 1 when the current header row's month passes the filter, and reset to 0 for each row.
    ''' </summary>
    Dim allow As Integer
    Dim workbook As Excel._Workbook
    Dim worksheet As Excel._Worksheet
    Dim PurchCmd As OleDbCommand
    Dim PurchdtCmd As OleDbCommand
    Dim PurchDa As OleDbDataAdapter
    Dim PurchdtDa As OleDbDataAdapter
    Dim PurchDs As DataSet
    Dim PurchdtDs As DataSet
    Dim PurchBi As BindingSource
    Dim PurchdtBi As BindingSource
    ''' <summary>
    ''' Folder name used instead of ComboBox1.Text when a month range (mon2 not 0) is exported.
    ''' </summary>
    Dim quat As String

    ''' <summary>
    ''' Needs workbook, worksheet, cn and the Sale objects to be loaded beforehand, because it
    ''' disposes and closes all of them at the end. With On Error Resume Next, a failing statement
    ''' is skipped and the next one runs.
    ''' </summary>
    Sub sales()
        On Error Resume Next
        For i = 0 To SaleBi.Count - 1
            allow = 0
            ' A mon2 of 0 means a single month: with mon1=4 only month-4 rows pass. Otherwise the
            ' range is inclusive: mon1=4 and mon2=6 admits months 4, 5 and 6.
            If mon2 = 0 Then
                If Val(SaleDs.Tables(0).Rows(i).Item("month")) = mon1 Then
                    allow = 1
                End If
            Else
                If Val(SaleDs.Tables(0).Rows(i).Item("month")) >= mon1 And Val(SaleDs.Tables(0).Rows(i).Item("month")) <= mon2 Then
                    allow = 1
                End If
            End If
            If allow = 1 Then
                ' Each detail row whose invno equals the header's saleid gives one worksheet row.
                ' A header with three matching details yields three rows that repeat columns B to
                ' E.
                For j = 0 To SaledtBi.Count - 1
                    If SaledtDs.Tables(0).Rows(j).Item("invno") = SaleDs.Tables(0).Rows(i).Item("saleid") Then
                        cnt = cnt + 1
                        worksheet.Cells(cnt, "B").value2 = SaleDs.Tables(0).Rows(i).Item("invno")
                        worksheet.Cells(cnt, "C").value2 = SaleDs.Tables(0).Rows(i).Item("date")
                        worksheet.Cells(cnt, "D").value2 = SaleDs.Tables(0).Rows(i).Item("name")
                        worksheet.Cells(cnt, "E").value2 = SaleDs.Tables(0).Rows(i).Item("rcno")
                        worksheet.Cells(cnt, "F").value2 = SaledtDs.Tables(0).Rows(j).Item("goods")
                        worksheet.Cells(cnt, "G").value2 = SaledtDs.Tables(0).Rows(j).Item("valgoods")
                        worksheet.Cells(cnt, "H").value2 = SaledtDs.Tables(0).Rows(j).Item("tax")
                        worksheet.Cells(cnt, "I").value2 = SaledtDs.Tables(0).Rows(j).Item("total")
                    End If
                Next
            End If
        Next
        ' The single-month export goes into a folder named from ComboBox1.Text, and the range
        ' export into a folder named from quat. The folder is created if Dir finds no such
        ' directory.
        If mon2 = 0 Then
            If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text, FileAttribute.Directory) = "" Then
                MkDir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text)
            End If
            ' The read-only flag is cleared and the old .xls and .csv files are deleted, so the
            ' SaveAs calls below write to an empty path.
            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201A.xls").Exists Then
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201A.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201A.xls")
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201A.csv")
            End If
            ' Stored without an extension, so either the .xls or the .csv name can be built from
            ' it.
            ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201A"
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201A.xls", , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
            ' After the first SaveAs the workbook points at the .xls file; this second SaveAs
            ' writes the CSV and leaves the workbook pointing at it.
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201A.csv", Excel.XlFileFormat.xlCSV, , , , , Excel.XlSaveAsAccessMode.xlNoChange)
            ' If no .xls was written, SaveCopyAs writes one from the open workbook without
            ' changing its current file.
            If Not My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201A.xls") Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R201A.xls")
            End If
        Else
            If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat, FileAttribute.Directory) = "" Then
                MkDir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat)
            End If
            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201A.xls").Exists Then
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201A.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201A.xls")
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201A.csv")
            End If
            ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201A"
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201A.xls", , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201A.csv", Excel.XlFileFormat.xlCSV, , , , , Excel.XlSaveAsAccessMode.xlNoChange)
            If Not My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201A.xls") Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201A.xls")
            End If
        End If
        ' Releases the sales data objects and closes the workbook, so each load supports only one
        ' call to sales.
        cn.Dispose()
        SaleCmd.Dispose()
        SaleDa.Dispose()
        SaleBi.Dispose()
        SaleDs.Dispose()
        SaledtCmd.Dispose()
        SaledtDa.Dispose()
        SaledtBi.Dispose()
        SaledtDs.Dispose()
        workbook.Close()
    End Sub

    ''' <summary>
    ''' Disposes any previous connection and purchase objects, then builds new ones so each call
    ''' starts from a fresh read of the database.
    ''' </summary>
    Sub resetpurch()
        On Error Resume Next
        cn.Dispose()
        PurchCmd.Dispose()
        PurchDa.Dispose()
        PurchBi.Dispose()
        PurchDs.Dispose()
        PurchdtCmd.Dispose()
        PurchdtDa.Dispose()
        PurchdtBi.Dispose()
        PurchdtDs.Dispose()
        cn = New OleDbConnection()
        PurchCmd = New OleDbCommand()
        PurchDa = New OleDbDataAdapter()
        PurchDs = New DataSet()
        PurchBi = New BindingSource()
        PurchdtCmd = New OleDbCommand()
        PurchdtDa = New OleDbDataAdapter()
        PurchdtDs = New DataSet()
        PurchdtBi = New BindingSource()
        ' The Jet database path is built from the data directory, year and id, the same base path
        ' that sales uses for its EFile output.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & id & "\Assesses_master.mdb"
        cn.Open()
        PurchCmd.Connection = cn
        PurchCmd.CommandText = "select * from purchase"
        PurchCmd.ExecuteNonQuery()
        PurchDa.SelectCommand = PurchCmd
        ' The table names given to Fill must match the DataMember set below, or the binding
        ' sources will not find their tables.
        PurchDa.Fill(PurchDs, "purchase")
        PurchBi.DataSource = PurchDs
        PurchBi.DataMember = "purchase"
        PurchdtCmd.Connection = cn
        PurchdtCmd.CommandText = "select * from purchase_comm"
        PurchdtCmd.ExecuteNonQuery()
        PurchdtDa.SelectCommand = PurchdtCmd
        PurchdtDa.Fill(PurchdtDs, "purchase_comm")
        PurchdtBi.DataSource = PurchdtDs
        PurchdtBi.DataMember = "purchase_comm"
    End Sub

End Class
