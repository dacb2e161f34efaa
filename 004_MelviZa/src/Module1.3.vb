' Maintains the per-dealer Access databases kept under StartFrm.StrDataDir\Data\<year>\<dealer
' id>, each opened through the Jet OLE DB provider. RefAudit asks up to three Yes/No questions
' before either deleting every Audit row or zeroing its amount columns. SetDateVal turns a Date
' into display text and gives Nothing for placeholder dates. ChkDataField compares each listed
' table of one dealer's database with the copy in UpdateDB, and runs an ALTER for every column
' past the template's count.
Imports System.Data.OleDb


Partial Module Module1
    Public Sub RefAudit()

        Dim cnt As New OleDbConnection
        Dim com As New OleDbCommand
        Dim bsaudit As New BindingSource
        Dim daaudit As New OleDbDataAdapter
        Dim dsaudit As New DataSet
        Dim i As Int32
        ' The database is picked by the current year and the id on Assessessel, so that form must
        ' have a dealer selected before this is called.
        cnt.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
        cnt.Open()
        ' Each prompt uses DefaultButton2, so pressing Enter picks No and nothing changes.
        If MsgBox("Would your like to Remove Audit Report Entry ?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
            If MsgBox("Remove Complete Report or Values Only ?" & vbCrLf & vbCrLf & "Yes   ---> Remove All       " & vbCrLf & "No    ---> Remove Values Only", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                If MsgBox("S U R E  ?", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    com.Connection = cnt
                    com.CommandText = "Delete * from Audit"
                    com.ExecuteNonQuery()
                    MsgBox("Data Cleared Successfully !")
                End If
            Else
                If MsgBox("S U R E  ? ", MsgBoxStyle.DefaultButton2 + MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                    com.Connection = cnt
                    com.CommandText = "Select * from Audit"
                    com.ExecuteNonQuery()
                    daaudit.SelectCommand = com
                    daaudit.Fill(dsaudit, "Audit")
                    bsaudit.DataSource = dsaudit
                    bsaudit.DataMember = "Audit"
                    ' The UPDATE has no WHERE clause, so each pass sets Amt1, Amt2 and Amt3 to
                    ' zero on every Audit row; the loop runs once per row loaded by the Fill
                    ' above.
                    For i = 0 To bsaudit.Count - 1
                        com.CommandText = "Update Audit set [Amt1] =0,[Amt2] =0,[Amt3] =0"
                        com.ExecuteNonQuery()
                    Next
                    MsgBox("Data Cleared Successfully !")
                End If
            End If
        End If
        com.Dispose()
        cnt.Dispose()
    End Sub

    ''' <summary>
    ''' Returns Object: Nothing for a placeholder date, otherwise the formatted text.
    ''' </summary>
    Public Function SetDateVal(ByVal mydate As Date, Optional ByVal DtFrmt As Boolean = True)
        Dim mxdate As Object = Nothing
        Try
            ' The first ten characters of the date's current-culture string are compared with
            ' fixed month/day/year strings, so these checks match only where ToString begins in
            ' that layout.
            Dim dtstr As String = Mid(mydate.ToString, 1, 10)
            ' #12:00:00 AM# has no date part, so it equals the Date default (01/01/0001 at
            ' midnight).
            If Not (mydate = #12:00:00 AM# Or dtstr = "12/30/1899" Or dtstr = "01/01/0001" Or dtstr = "01/01/1900") Then
                mxdate = mydate
            Else
                Return mxdate
            End If
        Catch
        End Try
        If DtFrmt = True Then
            ' For example, 5 March 2021 gives "05/03/2021".
            Return Format(mxdate, "dd/MM/yyyy")
        Else
            ' An empty format string makes Format use its general form for the value.
            Return Format(mxdate, "")
        End If
    End Function

    Public Sub ChkDataField(ByVal DealerId As Int32)
        Dim cnt As New OleDbConnection
        Dim com As New OleDbCommand
        Dim cntupdate As New OleDbConnection
        Dim comfld As New OleDbCommand
        Dim da As New OleDbDataAdapter
        Dim dafld As New OleDbDataAdapter
        Dim ds As New DataSet
        Dim dsfld As New DataSet
        ' The array has indexes 0 to 44, which the loop below walks in full.
        Dim ar(44) As String
        Dim i, j As Int32
        Dim strfld As String
        ar(0) = "Assesses_Master"
        ar(1) = "challan"
        ar(2) = "part1"
        ar(3) = "part2"
        ar(4) = "part3"
        ar(5) = "part4"
        ar(6) = "part5"
        ar(7) = "part6"
        ar(8) = "perc201"
        ar(9) = "perc202"
        ar(10) = "anx"
        ar(11) = "anx3"
        ar(11) = "purchase"
        ar(12) = "purchase_comm"
        ar(13) = "ret3B"
        ar(14) = "sales"
        ar(15) = "sales_comm"
        ar(16) = "ContStover"
        ar(17) = "CSTAppl"
        ar(18) = "detsp"
        ar(19) = "Employer"
        ar(20) = "F202_1"
        ar(21) = "F203"

        ar(22) = "F204"
        ar(23) = "general1"
        ar(24) = "Godown"
        ar(25) = "permite"
        ar(26) = "production_capacity"
        ar(27) = "production_master"
        ar(28) = "purch213"
        ar(29) = "ret212"
        ar(30) = "ret3B"
        ar(31) = "sale213"
        ar(32) = "stock1"
        ar(33) = "sturnover"
        ar(34) = "auditannx"
        ar(35) = "auditcmlt"
        ar(36) = "auditcomm"
        ar(37) = "auditgoods"
        ar(38) = "audit"
        ar(39) = "amt204"
        ar(40) = "BankAccts"
        ar(41) = "commodities"
        ar(42) = "customer"
        ar(43) = "supplier"
        ar(44) = "Branches"
        cnt.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & DealerId & "\assesses_master.mdb"
        cnt.Open()
        cntupdate.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\UpdateDB\assesses_master.mdb"
        cntupdate.Open()
        ' A failure on one table, such as a table missing from either database, goes to the outer
        ' Catch, and the loop moves on to the next name.
        For i = 0 To 44
            dafld = New OleDbDataAdapter
            da = New OleDbDataAdapter
            ds = New DataSet
            dsfld = New DataSet
            Try
                comfld = New OleDbCommand("Select * from " & ar(i), cntupdate)
                comfld.ExecuteNonQuery()
                dafld.SelectCommand = comfld
                dafld.Fill(dsfld, (ar(i)))
                com = New OleDbCommand("Select * from " & ar(i), cnt)
                com.ExecuteNonQuery()
                da.SelectCommand = com
                da.Fill(ds, (ar(i)))
                ' The change runs only when the dealer table has more columns than the template
                ' table. For example, with 10 template columns and 12 dealer columns, j takes the
                ' values 10 and 11. Columns are matched by position, not by name.
                If dsfld.Tables(0).Columns.Count < ds.Tables(0).Columns.Count Then
                    For j = dsfld.Tables(0).Columns.Count To ds.Tables(0).Columns.Count - 1
                        ' Each column has its own Try, so one failed ALTER does not stop the ones
                        ' after it.
                        Try
                            strfld = ds.Tables(0).Columns(j).Caption
                            com = New OleDbCommand("Alter TABLE " & ar(i) & " Alter Remove " & strfld, cnt)
                            com.ExecuteNonQuery()
                        Catch ex As Exception

                        End Try
                    Next
                End If
            Catch ex2 As Exception
            End Try
            com.Dispose()
            da.Dispose()
            ds.Dispose()
            comfld.Dispose()
            dafld.Dispose()
            dsfld.Dispose()
        Next
        ' Both connections stay open for the whole loop and are closed only here.
        cnt.Close()
        cntupdate.Close()
    End Sub

End Module
