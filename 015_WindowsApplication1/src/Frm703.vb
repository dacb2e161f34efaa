' Builds a printed report from selected certificate records. On load it opens the local master
' database and fills the master and print datasets. It then prepares an empty Tmp201A scratch
' table and reads TDSCERT rows from the year's Assesses database. Each row is formatted into text
' fields and inserted into Tmp201A, which the report viewer then shows. The fields cn and Cmd are
' shared by these steps and by the closing handler.
Imports System.Data.OleDb
Public Class Frm703
    Dim cn As New OleDbConnection
    Dim Cmd As New OleDbCommand
    Private Sub Frm703_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Any error while emptying the scratch table on close is ignored.
            Cmd = New OleDbCommand("Delete * from Tmp201A", cn)
            Cmd.ExecuteNonQuery()
        Catch : End Try
    End Sub

    Private Sub Frm703_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + SelDeal.path + "\assesses_master.mdb")
        cn.Open()
        Assesses_masterTableAdapter.Connection = cn
        Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        printTableAdapter.Connection = cn
        printTableAdapter.Fill(Me.printDs.print)
        Tmp201ATableAdapter.Connection = cn
        Try
            ' Creating the table fails if it already exists; the Catch then empties it instead, so
            ' each load starts with an empty Tmp201A.
            Cmd = New OleDbCommand("create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", cn)
            Cmd.ExecuteNonQuery()
        Catch
            Cmd = New OleDbCommand("Delete * from Tmp201A", cn)
            Cmd.ExecuteNonQuery()
        End Try

        ' The root is the text before "\DATA", matched without regard to case: "C:\App\Data\X"
        ' gives "C:\App". If "\DATA" is absent, IndexOf returns -1 and Substring throws.
        Dim Pth As String = SelDeal.path.Substring(0, SelDeal.path.ToUpper.IndexOf("\DATA"))
        Dim TID As Integer = Class1.FrDate
        Dim ACN As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" + Pth + "\DATA\" + SelDeal.Yr + "\Assesses.mdb")
        ACN.Open()

        Dim DR As OleDbDataReader

        Try
            ' If this query fails, for example because there is no IsSelect column, the Catch
            ' selects rows by TabId instead, using Class1.FrDate.
            Cmd = New OleDbCommand("Select * from TDSCERT where IsSelect=1 AND AssId = ?", ACN)
            Cmd.Parameters.AddWithValue("?", SelDeal.did)

            DR = Cmd.ExecuteReader
        Catch
            Cmd = New OleDbCommand("Select * from TDSCERT where TabId = ?", ACN)
            Cmd.Parameters.AddWithValue("?", TID)
            DR = Cmd.ExecuteReader
        End Try
        Dim ln(20) As String
        For k = 0 To 20
            ln(k) = ""
        Next
        ' Only the first character of AuthP is used: "5..." gives 5, and a non-digit gives 0.
        Dim RATE As Integer = Val(Mid(SelDeal.AuthP.ToString, 1, 1))
        While DR.Read
            For k As Integer = 0 To 20
                ln(k) = ""
            Next
            Try
                ' The name is padded to 50 characters so the TAN starts in a fixed column.
                ln(0) = DR.Item("DNAME").ToString.PadRight(50)
                ln(0) += DR.Item("TAN").ToString
                ln(1) = DR.Item("DADD1").ToString
                ' A comma is added only when both address parts are non-empty.
                ln(1) += IIf(ln(1).Trim <> "" And DR.Item("DADD2").ToString.Trim <> "", ",", "") & DR.Item("DADD2").ToString
                ln(1) += vbCrLf + DR.Item("DADD3").ToString & IIf(DR.Item("DADD3").ToString.Trim <> "" And DR.Item("DCITY").ToString.Trim <> "", ",", "") & DR.Item("DCITY").ToString.Trim
                ' This collapses doubled commas left by blank address parts.
                ln(1) = ln(1).Replace(",,", ",").Trim
                ln(2) = DR.Item("DREGNO").ToString
                ln(3) = DR.Item("CNAME").ToString
                ln(4) = DR.Item("CADD1").ToString
                ln(4) += IIf(ln(4).Trim <> "" And DR.Item("CADD2").ToString.Trim <> "", ",", "") & DR.Item("CADD2").ToString
                ln(4) += vbCrLf + DR.Item("CADD3").ToString.Trim & IIf(DR.Item("CADD3").ToString.Trim <> "" And DR.Item("CCITY").ToString.Trim <> "", ",", "") & DR.Item("CCITY").ToString.Trim
                ln(4) = ln(4).Replace(",,", ",").Trim
                ln(5) = DR.Item("CREGNO").ToString.PadRight(20)
                If DR.Item("PAIDDATE").ToString <> "" Then
                    ' Dates in or before 1900 are treated as blank.
                    If Year(DR.Item("PAIDDATE")) > 1900 Then
                        ln(5) += Format(DR.Item("PAIDDATE"), "dd/MM/yyyy")
                    End If
                End If
                ln(6) = Mid(DR.Item("AGRNO").ToString.PadRight(30), 1, 30)
                If DR.Item("AGRDATE").ToString <> "" Then
                    If Year(DR.Item("AGRDATE")) > 1900 Then
                        ln(7) = Format(DR.Item("AGRDATE"), "dd/MM/yyyy")
                    End If
                End If
                ' ln(7) is reset to "" for each row, so padding keeps the width at 10 even when
                ' there is no date.
                ln(6) += ln(7).PadRight(10)
                ' Val turns the text into a number; non-numeric text gives 0.
                ln(8) = Val((DR.Item("AGRAMT").ToString()))
                ln(9) = Val(DR.Item("PAIDAMT").ToString())
                ln(10) = Val(DR.Item("DEDAMT").ToString())
                ln(11) = Val(DR.Item("TRSAMT").ToString())
                ln(12) = Mid(DR.Item("CHLNO").ToString.PadRight(30), 1, 30)
                If DR.Item("CHLDATE").ToString <> "" Then
                    If Year(DR.Item("CHLDATE")) > 1900 Then
                        ln(13) = Format(DR.Item("CHLDATE"), "dd/MM/yyyy")
                    End If
                End If
                ln(12) += ln(13).PadRight(10)
                ' If any field fails to convert or insert, the Catch drops that row and moves on
                ' to the next one.
                Tmp201ATableAdapter.InsertQuery(ln(0), ln(1), ln(2), ln(3), ln(4), Val(ln(8)), Val(ln(9)), Val(ln(10)), ln(12), RATE, ln(5), ln(6), Val(ln(11)))
            Catch : End Try
        End While

        Tmp201ATableAdapter.Fill(Me.Tmp201ADs.Tmp201A)
        ' The report is refreshed, switched to print layout, then refreshed again so it renders in
        ' that mode.
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
        DR.Close()
        Cmd.Dispose()
        ACN.Close()
        cn.Close()
    End Sub
End Class
