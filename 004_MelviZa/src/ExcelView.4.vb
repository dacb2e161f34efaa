' Writes the godown rows for one period into an open Excel worksheet and saves the workbook under
' the assessee's year and quarter EFile folder. It also reloads a set of Access tables, each into
' its own DataSet bound through a BindingSource. Both methods lean on shared members set up
' elsewhere in the partial class: cn, worksheet, workbook, godnds/godnbi, brchds/brchbi, fdate,
' id, quat and cnt. godown ends by disposing cn and the godown and branch objects and closing the
' workbook, so every write to this workbook must come before it.
Imports System.Data.OleDb
Partial Public Class ExcelView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Each table gets the same four members: a command, an adapter, a DataSet and a BindingSource.
    ''' resetret replaces all of them with new instances.
    ''' </summary>
    Private mascmd As OleDbCommand
    Private masda As OleDbDataAdapter
    Private masds As DataSet
    Private masbi As BindingSource
    Private paidcmd As OleDbCommand
    Private paidda As OleDbDataAdapter
    Private paidds As DataSet
    Private paidbi As BindingSource
    Private p1cmd As OleDbCommand
    Private p1da As OleDbDataAdapter
    Private p1ds As DataSet
    Private p1bi As BindingSource
    Private p2cmd As OleDbCommand
    Private p2da As OleDbDataAdapter
    Private p2ds As DataSet
    Private p2bi As BindingSource
    Private p21cmd As OleDbCommand
    Private p21da As OleDbDataAdapter
    Private p21ds As DataSet
    Private p21bi As BindingSource
    Private comcmd As OleDbCommand
    Private comda As OleDbDataAdapter
    Private comds As DataSet
    Private combi As BindingSource
    Private p3cmd As OleDbCommand
    Private p3da As OleDbDataAdapter
    Private p3ds As DataSet
    Private p3bi As BindingSource
    Private p4cmd As OleDbCommand
    Private p4da As OleDbDataAdapter
    Private p4ds As DataSet
    Private p4bi As BindingSource
    Private p5cmd As OleDbCommand
    Private p5da As OleDbDataAdapter
    Private p5ds As DataSet
    Private p5bi As BindingSource
    Private p6cmd As OleDbCommand
    Private p6da As OleDbDataAdapter
    Private p6ds As DataSet
    Private p6bi As BindingSource
    Private chalcmd As OleDbCommand
    Private chalda As OleDbDataAdapter
    Private chalds As DataSet
    Private chalbi As BindingSource
    Private anx1cmd As OleDbCommand
    Private anx1da As OleDbDataAdapter
    Private anx1ds As DataSet
    Private anx1bi As BindingSource
    Private anx3cmd As OleDbCommand
    Private anx3da As OleDbDataAdapter
    Private anx3ds As DataSet
    Private anx3bi As BindingSource

    Public Sub godown()
        ' Any failing statement is skipped and the next one runs. A failed SaveAs therefore falls
        ' through to the existence check below.
        On Error Resume Next
        ' cnt is raised before each write, so the first exported row lands on sheet row 3 and rows
        ' 1 and 2 are left as they are.
        cnt = 2

        ' The loop counts through godnbi but reads godnds.Tables(0).Rows by the same index, so it
        ' relies on the binding source matching the table row for row.
        For i = 0 To godnbi.Count - 1
            ' Only rows whose fromdate equals fdate are written. With three matching rows, they go
            ' to sheet rows 3, 4 and 5.
            If godnds.Tables(0).Rows(i).Item("fromdate") = fdate Then
                cnt += 1
                ' Column A is cleared first, so a row with no matching branch gets a blank cell
                ' instead of whatever was already there.
                worksheet.Cells(cnt, "A").value2 = ""
                If brchbi.Count > 0 Then
                    ' Find returns a position in brchbi, which is then used as a row index into
                    ' brchds; -1 means no branch has that branchid.
                    Dim d As Integer = brchbi.Find("branchid", godnds.Tables(0).Rows(i).Item("branchid"))
                    If d <> -1 Then
                        worksheet.Cells(cnt, "A").value2 = brchds.Tables(0).Rows(d).Item("branchname")
                    End If
                End If
                ' Columns B to H take name, hsncode, opnbal, intax, outtax, clsbal and apprxval as
                ' stored, with no conversion.
                worksheet.Cells(cnt, "B").value2 = godnds.Tables(0).Rows(i).Item("name")
                worksheet.Cells(cnt, "C").value2 = godnds.Tables(0).Rows(i).Item("hsncode")
                worksheet.Cells(cnt, "D").value2 = godnds.Tables(0).Rows(i).Item("opnbal")
                worksheet.Cells(cnt, "E").value2 = godnds.Tables(0).Rows(i).Item("intax")
                worksheet.Cells(cnt, "F").value2 = godnds.Tables(0).Rows(i).Item("outtax")
                worksheet.Cells(cnt, "G").value2 = godnds.Tables(0).Rows(i).Item("clsbal")
                worksheet.Cells(cnt, "H").value2 = godnds.Tables(0).Rows(i).Item("apprxval")
            End If
        Next i
        ' Dir returns an empty string when the quarter folder does not exist, and only then is it
        ' created.
        If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat, FileAttribute.Directory) = "" Then
            MkDir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat)
        End If
        ' mon1 is the month number of fdate after conversion by retmdy; nothing later in this
        ' method reads it.
        mon1 = Month(Class1.cls2.retmdy(fdate))
        ' An existing R201C.xls has its read-only flag cleared and is deleted, so SaveAs writes a
        ' fresh file at that path.
        If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201C.xls").Exists = True Then
            My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201C.xls").IsReadOnly = False
            My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201C.xls")
        End If
        ' ExclFile keeps the path without the .xls extension.
        ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201C"
        workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201C.xls")
        ' If SaveAs left no file, SaveCopyAs is tried with the same path.
        If My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201C.xls") = False Then
            workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R201C.xls")
        End If
        ' The connection and the godown and branch objects are shared members. Anything that uses
        ' them after this must create them again.
        cn.Dispose()
        godncmd.Dispose()
        godnda.Dispose()
        godnbi.Dispose()
        godnds.Dispose()
        brchcmd.Dispose()
        brchda.Dispose()
        brchbi.Dispose()
        brchds.Dispose()


        ' The workbook is closed only after both save attempts.
        workbook.Close()
    End Sub
    ''' <summary>
    ''' Creates new instances of every command, adapter, BindingSource and DataSet, dropping the
    ''' previous ones. It then reopens cn on the assessee's Assesses_master.mdb and loads each table
    ''' into a DataSet table of the same name, binding the matching BindingSource to it.
    ''' </summary>
    Public Sub resetret()
        On Error Resume Next
        mascmd = New OleDbCommand
        masda = New OleDbDataAdapter
        masbi = New BindingSource
        masds = New DataSet

        paidcmd = New OleDbCommand
        paidda = New OleDbDataAdapter
        paidbi = New BindingSource
        paidds = New DataSet

        p1cmd = New OleDbCommand
        p1da = New OleDbDataAdapter
        p1bi = New BindingSource
        p1ds = New DataSet

        p2cmd = New OleDbCommand
        p2da = New OleDbDataAdapter
        p2bi = New BindingSource
        p2ds = New DataSet

        p21cmd = New OleDbCommand
        p21da = New OleDbDataAdapter
        p21bi = New BindingSource
        p21ds = New DataSet

        p3cmd = New OleDbCommand
        p3da = New OleDbDataAdapter
        p3bi = New BindingSource
        p3ds = New DataSet

        comcmd = New OleDbCommand
        comda = New OleDbDataAdapter
        combi = New BindingSource
        comds = New DataSet

        p4cmd = New OleDbCommand
        p4da = New OleDbDataAdapter
        p4bi = New BindingSource
        p4ds = New DataSet

        p5cmd = New OleDbCommand
        p5da = New OleDbDataAdapter
        p5bi = New BindingSource
        p5ds = New DataSet

        p6cmd = New OleDbCommand
        p6da = New OleDbDataAdapter
        p6bi = New BindingSource
        p6ds = New DataSet

        chalcmd = New OleDbCommand
        chalda = New OleDbDataAdapter
        chalbi = New BindingSource
        chalds = New DataSet

        anx1cmd = New OleDbCommand
        anx1da = New OleDbDataAdapter
        anx1bi = New BindingSource
        anx1ds = New DataSet

        anx3cmd = New OleDbCommand
        anx3da = New OleDbDataAdapter
        anx3bi = New BindingSource
        anx3ds = New DataSet

        ' The connection is closed before ConnectionString is changed, because the string cannot
        ' be changed while the connection is open.
        cn.Close()
        ' The database path is built from the data folder, the year folder and id, so each
        ' assessee and year has its own file.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & id & "\Assesses_master.mdb"
        cn.Open()
        mascmd.Connection = cn
        mascmd.CommandText = "select * from assesses_master"
        ' The select runs once here and its result is thrown away; Fill below runs the query again
        ' to fill masds.
        mascmd.ExecuteNonQuery()
        masda.SelectCommand = mascmd
        masda.Fill(masds, "assesses_master")
        masbi.DataSource = masds
        masbi.DataMember = "assesses_master"

        paidcmd.Connection = cn
        paidcmd.CommandText = "select * from general1"
        paidcmd.ExecuteNonQuery()
        paidda.SelectCommand = paidcmd
        paidda.Fill(paidds, "general1")
        paidbi.DataSource = paidds
        paidbi.DataMember = "general1"

        p1cmd.Connection = cn
        p1cmd.CommandText = "select * from part1"
        p1cmd.ExecuteNonQuery()
        p1da.SelectCommand = p1cmd
        p1da.Fill(p1ds, "part1")
        p1bi.DataSource = p1ds
        p1bi.DataMember = "part1"

        p2cmd.Connection = cn
        ' Only perc201 is filtered, through a positional ? parameter. OleDb binds parameters by
        ' order, so the name "@fdate" has no effect, and a Nothing fdate is sent as an empty
        ' string.
        p2cmd.CommandText = "select * from perc201 where [fdate]=?"
        p2cmd.Parameters.Clear()
        p2cmd.Parameters.AddWithValue("@fdate", If(fdate, ""))
        p2cmd.ExecuteNonQuery()
        ' The command is set up and run a second time with the same text and parameter; Fill uses
        ' this final state.
        p2cmd.Connection = cn
        p2cmd.CommandText = "select * from perc201 where [fdate]=?"
        p2cmd.Parameters.Clear()
        p2cmd.Parameters.AddWithValue("@fdate", If(fdate, ""))
        p2cmd.ExecuteNonQuery()
        p2da.SelectCommand = p2cmd
        ' p2ds holds only the perc201 rows for fdate, while every other table here is loaded in
        ' full.
        p2da.Fill(p2ds, "perc201")
        p2bi.DataSource = p2ds
        p2bi.DataMember = "perc201"

        p21cmd.Connection = cn
        p21cmd.CommandText = "select * from part2"
        p21cmd.ExecuteNonQuery()
        p21da.SelectCommand = p21cmd
        p21da.Fill(p21ds, "part2")
        p21bi.DataSource = p21ds
        p21bi.DataMember = "part2"

        ' The commodities table is loaded in the same way as the part tables, and combi binds to
        ' it by member name.
        comcmd.Connection = cn
        comcmd.CommandText = "select * from commodities"
        comcmd.ExecuteNonQuery()
        comda.SelectCommand = comcmd
        comda.Fill(comds, "commodities")
        combi.DataSource = comds
        combi.DataMember = "commodities"

        p3cmd.Connection = cn
        p3cmd.CommandText = "select * from part3"
        p3cmd.ExecuteNonQuery()
        p3da.SelectCommand = p3cmd
        p3da.Fill(p3ds, "part3")
        p3bi.DataSource = p3ds
        p3bi.DataMember = "part3"

        p4cmd.Connection = cn
        p4cmd.CommandText = "select * from part4"
        p4cmd.ExecuteNonQuery()
        p4da.SelectCommand = p4cmd
        p4da.Fill(p4ds, "part4")
        p4bi.DataSource = p4ds
        p4bi.DataMember = "part4"

        p5cmd.Connection = cn
        p5cmd.CommandText = "select * from part5"
        p5cmd.ExecuteNonQuery()
        p5da.SelectCommand = p5cmd
        p5da.Fill(p5ds, "part5")
        p5bi.DataSource = p5ds
        p5bi.DataMember = "part5"

        p6cmd.Connection = cn
        p6cmd.CommandText = "select * from part6"
        p6cmd.ExecuteNonQuery()
        p6da.SelectCommand = p6cmd
        p6da.Fill(p6ds, "part6")
        p6bi.DataSource = p6ds
        p6bi.DataMember = "part6"

        ' The challan rows go into chalds under the table name "challan", and chalbi binds to that
        ' member.
        chalcmd.Connection = cn
        chalcmd.CommandText = "select * from challan"
        chalcmd.ExecuteNonQuery()
        chalda.SelectCommand = chalcmd
        chalda.Fill(chalds, "challan")
        chalbi.DataSource = chalds
        chalbi.DataMember = "challan"

        anx1cmd.Connection = cn
        anx1cmd.CommandText = "select * from anx"
        anx1cmd.ExecuteNonQuery()
        anx1da.SelectCommand = anx1cmd
        anx1da.Fill(anx1ds, "anx")
        anx1bi.DataSource = anx1ds
        anx1bi.DataMember = "anx"

        ' anx3 is the last load. After this, cn stays open for the rest of the form's code.
        anx3cmd.Connection = cn
        anx3cmd.CommandText = "select * from anx3"
        anx3cmd.ExecuteNonQuery()
        anx3da.SelectCommand = anx3cmd
        anx3da.Fill(anx3ds, "anx3")
        anx3bi.DataSource = anx3ds
        anx3bi.DataMember = "anx3"
    End Sub

End Class
