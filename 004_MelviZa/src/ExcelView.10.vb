Imports System.IO
Imports System.IO.File
Imports System.Data.OleDb
Imports Excel = Microsoft.Office.Interop.Excel
Imports CrystalDecisions.CrystalReports.Engine
Imports CrystalDecisions.Shared
Imports System.Windows
Imports System.Runtime.InteropServices
Imports MelviZa.Class1
Imports System.Data.SqlClient
Partial Public Class ExcelView
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Looks up the row whose fdate column equals fdate and writes seven of its columns into B2 to
    ''' B8, then saves the workbook and disposes the shared connection and data objects, so nothing
    ''' may use them after this runs.
    ''' </summary>
    Public Sub Ret204()
        ' Stays -1 when RetType is neither 0 nor 1 or when no row matches; the cells are then left
        ' unfilled but the workbook is still saved.
        Dim fdateid As Integer = -1

        If RetType = 1 Then
            fdateid = combi.Find("fdate", fdate)
        End If
        If RetType = 0 Then
            fdateid = combi.Find("fdate", fdate)
        End If
        If fdateid <> -1 Then
            worksheet.Cells(2, "B").Value2 = comds.Tables(0).Rows(fdateid)("no")
            worksheet.Cells(3, "B").Value2 = comds.Tables(0).Rows(fdateid)("amtgrtd")
            worksheet.Cells(4, "B").Value2 = comds.Tables(0).Rows(fdateid)("baldef")
            worksheet.Cells(5, "B").Value2 = comds.Tables(0).Rows(fdateid)("tx11")
            worksheet.Cells(6, "B").Value2 = comds.Tables(0).Rows(fdateid)("interest11")
            worksheet.Cells(7, "B").Value2 = comds.Tables(0).Rows(fdateid)("availment")
            worksheet.Cells(8, "B").Value2 = comds.Tables(0).Rows(fdateid)("total")
        End If

        ' mon2 is 0 only for a monthly selection, which saves under a folder named by the month
        ' text; quarterly and annual selections save under the folder named by quat.
        If mon2 = 0 Then
            If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text, FileAttribute.Directory) = "" Then
                MkDir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text)
            End If

            ' The old file has its read-only flag cleared before deletion so DeleteFile does not
            ' fail, and it is removed so SaveAs writes a fresh file.
            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R204.xls").Exists Then
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R204.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R204.xls")
            End If
            ' ExclFile holds the path without its extension; Button2_Click and Label1_TextChanged
            ' append it.
            ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R204"
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R204.xls", _
                            , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
            ' Falls back to SaveCopyAs when SaveAs left no file at the expected path.
            If Not My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R204.xls") Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & ComboBox1.Text & "\R204.xls")
            End If
        Else
            If Dir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat, FileAttribute.Directory) = "" Then
                MkDir(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat)
            End If

            If My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R204.xls").Exists Then
                My.Computer.FileSystem.GetFileInfo(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R204.xls").IsReadOnly = False
                My.Computer.FileSystem.DeleteFile(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R204.xls")
            End If
            ExclFile = StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R204"
            workbook.SaveAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R204.xls", _
                            , , , , , Excel.XlSaveAsAccessMode.xlNoChange)
            If Not My.Computer.FileSystem.FileExists(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R204.xls") Then
                workbook.SaveCopyAs(StartFrm.StrDataDir & "\data\" & StartFrm.yr & "\" & id & "\EFile\" & quat & "\R204.xls")
            End If
        End If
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

    Private Sub Label1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label1.TextChanged
        ' Shows the output path with a .csv extension for Form201A and Form201B and .xls for every
        ' other form type.
        Label3.Text = ExclFile
        Select Case FlagType
            Case "Form201A"
                Label3.Text += ".csv"
            Case "Form201B"
                Label3.Text += ".csv"
            Case Else
                Label3.Text += ".xls"
        End Select
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If ComboBox1.Text <> "" Then
            ' Form201C uses a period code passed to cls2.retperiod instead of the month bounds
            ' used by the other forms.
            If FlagType <> "Form201C" Then
                If Assessessel.rettype <> 2 Then
                    ' Indexes 0 to 8 become months 4 to 12, and later indexes become months 1
                    ' onward; for example, index 9 gives mon1 = 1.
                    If ComboBox1.SelectedIndex <= 8 Then
                        mon1 = ComboBox1.SelectedIndex + 4
                        mon2 = 0
                    Else
                        mon1 = ComboBox1.SelectedIndex - 8
                        mon2 = 0
                    End If
                    fdate = cls2.monthly(ComboBox1.Text)
                    RetType = 1
                Else
                    ' Quarter indexes 0 to 2 give month pairs 4-6, 7-9 and 10-12; any later index
                    ' gives 1-3, and the nonzero mon2 marks the selection as quarterly.
                    If ComboBox1.SelectedIndex <= 2 Then
                        mon1 = ComboBox1.SelectedIndex * 3 + 4
                        mon2 = ComboBox1.SelectedIndex * 3 + 6
                    Else
                        mon1 = 1
                        mon2 = 3
                    End If
                    RetType = 0
                    fdate = cls2.quater(ComboBox1.Text)
                End If
                If FlagType = "Form205" Or FlagType = "Form205A" Then
                    RetType = 0
                    ' Because + binds tighter than &, a yr of 2010 gives "31/03/2011"; the months
                    ' 4 to 3 span the whole year.
                    fdate = "31/03/" & StartFrm.yr + 1
                    mon1 = 4
                    mon2 = 3
                End If
            ElseIf FlagType = "Form201C" Then
                If Assessessel.rettype <> 2 Then
                    mon1 = ComboBox1.SelectedIndex + 21
                Else
                    mon1 = ComboBox1.SelectedIndex + 51
                End If
                Dim fdate_period(1) As String
                fdate_period = cls2.retperiod(mon1)
                ' Only the first element returned by cls2.retperiod is used as the filing date.
                fdate = fdate_period(0)
            End If
            id = Assessessel.id
            ' id and the period fields must be set before MakeFile, since they are read after this
            ' call, as in Ret204.
            MakeFile()
            Label2.Visible = False
            Label1.Visible = True
            ' Assigning a new text raises Label1_TextChanged, which refreshes Label3.
            Label1.Text = ExclFile + ".xls"
            ' Success is judged only by an .xls file existing at ExclFile, even for the form types
            ' that Label3 shows as .csv.
            If My.Computer.FileSystem.FileExists(ExclFile + ".xls") Then
                Label6.Text = "File Created SuccessFully"
            Else
                Label6.Text = "File Creation Error !"
            End If
            Button1.Text = "&BACK"
            Panel5.BringToFront()
        Else
            MsgBox("Please Select the Month !")
        End If
    End Sub
End Class
