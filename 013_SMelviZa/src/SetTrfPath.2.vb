' The form maps F10 to the proceed handler and Escape or F6 to the exit handler, and fills in two
' default folder paths on load. For a given year, it makes sure a year folder under the second
' path holds an Assesses.mdb, copying a template and emptying four tables in the copy. SetDealer
' calls SetYearWiseDealerDet once for each checked year.
Imports System.Data.OleDb
Imports System.Data.SqlClient
Partial Public Class SetTrfPath
    Inherits System.Windows.Forms.Form

#Region "Variables"
#End Region

#Region "Functions"
    Private Sub SetTrfPath_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F10
                BtnPrcd_Click(sender, e)
            Case Keys.Escape, Keys.F6
                ' Marks the key as handled so it is not processed further.
                e.Handled = True
                Me.BtnExt_Click(sender, e)
        End Select
    End Sub
#End Region

#Region "Controls"
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtSatVatPath.Text = "C:\SATVAT"
        TxtEVatPath.Text = "C:\MELVIZA"
    End Sub

    Sub ClearTableData(ByVal MdbPath As String, ByVal ClrArr As Object)
        Dim MdbCon As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & _
        MdbPath)
        MdbCon.Open()
        For j As Int32 = 0 To ClrArr.Length - 1
            ' The delete runs only when DBQuery returns True for the select, so tables whose
            ' select fails are skipped.
            If DBQuery(MdbCon, "Select * from " & ClrArr(j), False) Then _
            DBQuery(MdbCon, "Delete * from " & ClrArr(j), True)
        Next
        MdbCon.Close()
    End Sub

    Sub SelYearCreate(ByVal YrVal As Int32)
        Dim StrArr() As String
        ' With the default path and year 2009 this folder is C:\MELVIZA\Data\2009.
        If Not My.Computer.FileSystem.DirectoryExists(TxtEVatPath.Text & "\Data\" & YrVal) Then _
        My.Computer.FileSystem.CreateDirectory(TxtEVatPath.Text & "\Data\" & YrVal)

        If Not My.Computer.FileSystem.FileExists(TxtEVatPath.Text & "\Data\" & YrVal & "\Assesses.mdb") Then
            ' The file is copied from the updatedb89 template only when the year file is missing,
            ' so existing year data is never replaced.
            My.Computer.FileSystem.CopyFile(TxtEVatPath.Text & "\updatedb89\Assesses.mdb", _
            TxtEVatPath.Text & "\Data\" & YrVal & "\Assesses.mdb", True)
            StrArr = {"Assesses", "DISPATCH", "FileDet", "paiddet"}
            ClearTableData(TxtEVatPath.Text & "\Data\" & YrVal & "\Assesses.mdb", StrArr)
        End If
    End Sub


    Sub SetDealer()
        Dim TmColl, TmColl1 As String
        ' TmColl keeps RetPerd as it was before any year is processed. TmColl1 is updated only
        ' after the 2008 call.
        TmColl = RetPerd
        TmColl1 = RetPerd
        If Chk2008.Checked Then
            SetYearWiseDealerDet(2008, DestAssId)
            TmColl1 = RetPerd
        End If
        If Chk2009.Checked Then
            ' RetPerd is restored only if the 2008 call changed it. Changes made by the 2009 or
            ' 2010 calls carry over to later years.
            If TmColl <> TmColl1 Then RetPerd = TmColl
            SetYearWiseDealerDet(2009, DestAssId)
        End If
        If Chk2010.Checked Then
            If TmColl <> TmColl1 Then RetPerd = TmColl
            SetYearWiseDealerDet(2010, DestAssId)
        End If
        If chk2011.Checked Then
            If TmColl <> TmColl1 Then RetPerd = TmColl
            SetYearWiseDealerDet(2011, DestAssId)
        End If
    End Sub
#End Region

End Class
