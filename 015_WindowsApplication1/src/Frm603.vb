' Shows a report for the dealer folder in SelDeal.path. Load opens the Jet database in that folder
' and fills the table adapters. It then rebuilds the scratch table Tmp201A and scans a fixed-width
' text file for a customer record that matches the folder's state code and, when one is set, the
' tin number. It inserts one row from that record and refreshes the ReportViewer. Closing the form
' deletes the Tmp201A rows through the connection that Load opened.
Imports System.Data.OleDb
Public Class Frm603
    Dim cn As New OleDbConnection
    Dim Cmd As New OleDbCommand
    Private Sub Frm603_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Any error while clearing the scratch rows is ignored.
            Cmd = New OleDbCommand("Delete * from Tmp201A", cn)
            Cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try
    End Sub


    Private Sub Frm603_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim StateCode As Integer

        cn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.path & "\assesses_master.mdb")
        cn.Open()
        Me.Assesses_masterTableAdapter.Connection = cn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        Me.printTableAdapter.Connection = cn
        Me.printTableAdapter.Fill(Me.printDs.print)
        Me.Tmp201ATableAdapter.Connection = cn
        ' Create fails if Tmp201A already exists, so the catch empties the existing table instead;
        ' either way the table starts empty.
        Try
            Cmd = New OleDbCommand("create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)", cn)
            Cmd.ExecuteNonQuery()
        Catch
            Cmd = New OleDbCommand("Delete * from Tmp201A", cn)
            Cmd.ExecuteNonQuery()
        End Try

        ' The state code is the last folder name of SelDeal.path, so that folder must be numeric
        ' or CInt throws. (The path's backslashes as this system's separator: Mono splits at "/" only.)
        StateCode = CInt(My.Computer.FileSystem.GetDirectoryInfo(SelDeal.path.Replace("\"c, IO.Path.DirectorySeparatorChar)).Name)
        Dim rpath, cust_name, cust_add1, cust_add2, cust_add3, gd_name As String
        ' The root is everything before the first "\DATA", matched case-insensitively, so
        ' SelDeal.path must contain that folder.
        rpath = SelDeal.path.Substring(0, SelDeal.path.ToUpper.IndexOf("\DATA"))
        cust_name = ""
        cust_add1 = ""
        cust_add2 = ""
        cust_add3 = ""
        gd_name = ""
        If My.Computer.FileSystem.FileExists(rpath & "\Data\Frm603.Mdb") = True Then

            ' The file is read as text lines of fixed columns: 1-5 state code, 6-55 name, 56-185
            ' three address parts, 186-215 goods name and 216-235 tin.
            Dim lines() As String = System.IO.File.ReadAllLines(rpath & "\Data\Frm603.Mdb")

            For i As Integer = 0 To lines.Length - 1
                Try
                    Dim mtch As Boolean = False
                    Dim TN As String
                    ' The tin comes from the first master row; if it is blank, every line passes
                    ' and only the state code decides.
                    TN = Assesses_masterDataSet.Tables(0).Rows(0).Item("tinno").ToString
                    If TN.Trim <> "" Then
                        If Mid(lines(i), 216, 20).Trim = TN Then
                            mtch = True
                        End If
                    Else
                        mtch = True
                    End If
                    If mtch = True Then
                        ' Val("  27 ") gives 27, which matches a folder named 27; the first
                        ' matching line wins through Exit For.
                        If Val(Mid(lines(i), 1, 5).Trim) = StateCode Then
                            cust_name = Mid(lines(i), 6, 50).Trim
                            cust_add1 = Mid(lines(i), 56, 50).Trim
                            cust_add2 = Mid(lines(i), 106, 30).Trim
                            cust_add3 = Mid(lines(i), 136, 50).Trim
                            gd_name = Mid(lines(i), 186, 30).Trim
                            Exit For
                        End If
                    End If
                Catch ex As Exception

                End Try
            Next
        End If
        ' If no line matched, the single row carries empty strings and zeros.
        Tmp201ATableAdapter.InsertQuery(CStr(1), cust_add2, cust_name, gd_name, cust_add3, 0, 0, 0, cust_add1, 0, "", "", 0)
        Me.Tmp201ATableAdapter.Fill(Me.Tmp201ADs.Tmp201A)
        Me.OwnerTableAdapter.Connection = cn
        Me.OwnerTableAdapter.Fill(Me.OwnerDs.Owner)

        Me.ReportViewer1.RefreshReport()
        ' The report is refreshed after switching to print layout so the layout shows the rows
        ' just loaded.
        Me.ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        Me.ReportViewer1.RefreshReport()
    End Sub
End Class
