' Builds a scratch table Tmp201A in the dealer's assesses_master database, fills it with one
' applicant row and one row per bank account read from the yearly Assesses database, then shows it
' in a report viewer. Load opens the form-wide connection cn, which the table adapters and the
' closing handler reuse. FormClosing empties Tmp201A through that same connection. Bank rows pass
' 1001 as the last insert argument, while the applicant row passes its application type there.
Imports System.Data.OleDb
Public Class Frm706
    Dim cn As New OleDbConnection
    Dim Cmd As New OleDbCommand
    Private Sub Frm706_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Errors are swallowed, so closing still completes even if the delete fails.
            Cmd = New OleDbCommand("Delete * from Tmp201A", cn)
            Cmd.ExecuteNonQuery()
        Catch
        End Try
    End Sub

    Private Sub Frm706_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.path & "\assesses_master.mdb")
        cn.Open()

        Dim path As String
        Dim fddate As Integer
        Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        Tmp201ATableAdapter.Connection = cn

        Try
            ' Creation fails when the table already exists, and the Catch then deletes its
            ' leftover rows, so either way the table starts empty.
            Cmd = New OleDbCommand("create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", cn)
            Cmd.ExecuteNonQuery()
        Catch
            Cmd = New OleDbCommand("Delete * from Tmp201A", cn)
            Cmd.ExecuteNonQuery()
        End Try

        ' Cuts the path at the first "\DATA", ignoring case; for example, "C:\App\Data\X" gives
        ' "C:\App". Without "\DATA", IndexOf returns -1 and Substring throws.
        path = SelDeal.path.Substring(0, SelDeal.path.ToUpper.IndexOf("\DATA"))
        fddate = Class1.FrDate
        Dim Cn1 As New System.Data.OleDb.OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & path & "\DATA\" & [SelDeal].Yr & "\Assesses.mdb")
        Cn1.Open()
        Cmd = New OleDbCommand("Select * from TDNAPPL where AssId = " & fddate, Cn1)
        Dim dr As OleDbDataReader
        dr = Cmd.ExecuteReader()
        ' All 21 slots start as empty strings, so fields that are never read are inserted as
        ' blanks.
        Dim ar(20) As String
        For i As Integer = 0 To 20
            ar(i) = ""
        Next

        ' Only the first matching applicant record is used.
        dr.Read()
        If dr.HasRows Then
            Try
                ar(0) = Val(dr.Item("APPLTYPE").ToString)
                ar(1) = dr.Item("AUTHNAME").ToString
                ar(2) = dr.Item("PAN").ToString
                ar(3) = dr.Item("MOBILE").ToString
                ar(4) = dr.Item("EMAIL").ToString
                ar(5) = dr.Item("DESG").ToString

                ar(6) = dr.Item("ADD1").ToString
                ar(7) = dr.Item("ADD2").ToString
                ar(8) = dr.Item("ADD3").ToString
                ar(9) = dr.Item("CITY").ToString
                ar(10) = dr.Item("PIN").ToString
                ' Appends the address parts with commas, skipping empty ones; for example, "12
                ' Road", "" and "Pune" give "12 Road,Pune".
                ar(6) += IIf(ar(6).Trim <> "" And ar(7).Trim <> "", ",", "") & ar(7)
                ar(6) += IIf(ar(6).Trim <> "" And ar(8).Trim <> "", ",", "") & ar(8)
                ar(6) += IIf(ar(6).Trim <> "" And ar(9).Trim <> "", ",", "") & ar(9)
                ar(6) += IIf(ar(6).Trim <> "" And ar(10).Trim <> "", ",", "") & ar(10)
                ar(6) += IIf(ar(6).Trim <> "" And ar(11).Trim <> "", "-", "") & ar(11)
                ar(12) = dr.Item("DEPTNM").ToString
                ar(13) = dr.Item("JURIS").ToString
                ar(16) = dr.Item("TabId").ToString
            Catch

            End Try
        End If

        ' Runs even when no applicant record was found, inserting blanks and type 0.
        Tmp201ATableAdapter.InsertQuery(ar(13), ar(12), ar(6), ar(5), ar(1), 0, 0, 0, ar(2), 0, ar(3), ar(4), Val(ar(0)))
        'Code for Bank 
        Cmd = New OleDbCommand("Select * from TDNBNKDET where MastId = " & Val(ar(16)), Cn1)
        dr = Cmd.ExecuteReader()
        Dim RowNo As Integer
        Dim str As String
        RowNo = 0
        str = ""

        Do While dr.Read()
            str = dr.Item("BNKADD1").ToString
            str += IIf(str.Trim <> "" And dr.Item("BNKADD2").ToString.Trim <> "", ",", "") & dr.Item("BNKADD2").ToString.Trim
            str += IIf(str.Trim <> "" And dr.Item("BNKADD3").ToString.Trim <> "", ",", "") & dr.Item("BNKADD3").ToString.Trim
            RowNo += 1
            ' Rows are numbered "1.", "2." and so on, in reader order.
            Tmp201ATableAdapter.InsertQuery(RowNo.ToString & ".", dr.Item("BNKNAME").ToString, str, dr.Item("ACNO").ToString, dr.Item("ACTYPE").ToString, 0, 0, 0, "", 0, "", "", 1001)
        Loop

        ' Guarantees at least one bank row, even when there are no accounts.
        If RowNo = 0 Then
            Tmp201ATableAdapter.InsertQuery("", "", "", "", "", 0, 0, 0, "", 0, "", "", 1001)
        End If

        Tmp201ATableAdapter.Fill(Me.Tmp201ADs.Tmp201A)

        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
    End Sub
End Class
