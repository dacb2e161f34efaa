' Builds a printable entry-tax form. On load it opens the Access file assesses_master.mdb in the
' folder held by SelDeal.path, fills the print and assessee datasets, creates a scratch table
' Tmp201A, and has InsData copy one ENTRYTAX record and its ENTRTXDET rows into it before the
' report viewer renders. The connection cn and command cmd are shared by load, InsData and
' closing, so InsData needs cn already open. Closing drops Tmp201A and closes the connection.
Imports System.Data.OleDb
Public Class NForm1

    Dim cn As New OleDbConnection
    Dim cmd As New OleDbCommand
    Dim command2 As String
    Dim fdate As String
    Dim cl As New Class1

    Private Sub NForm1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        Try
            cmd.CommandText = "Drop table Tmp201A"
            cmd.ExecuteNonQuery()
        Catch ex As Exception

        End Try

        cmd.Dispose()
        cn.Close()
    End Sub
    Private Sub NForm1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failing step is skipped and loading continues. For example, if Tmp201A already
        ' exists, create table fails, and InsData's delete still empties the table.
        On Error Resume Next

        command2 = SelDeal.path
        cn.Close()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & command2 & "\assesses_master.mdb"


        cn.Open()


        printTableAdapter.Connection = cn
        printTableAdapter.Fill(Me.printDs.print)

        Assesses_masterTableAdapter.Connection = cn
        Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)

        cmd = New OleDbCommand()
        cmd.Connection = cn
        cmd.CommandText = "create table Tmp201A([SrNo] text,[InvNo] Text,[InvDate] Text,[Mnth] Numeric,[CustNm] text,[RcNo] Text,[Goods] text,[GVal] double,[GTx] double,[GATx] double,[GTot] double,[Fdate] text,[Tdate] text,[ATax] double)"

        cmd.ExecuteNonQuery()

        Tmp201ATableAdapter.Connection = cn
        InsData()
        Tmp201ATableAdapter.Fill(Me.Tmp201ADs.Tmp201A)
        ' The form title reads BNAME from the first Assesses_master row.
        Me.Text = "ENTRY TAX FORM-1  (" & Me.Assesses_masterDataSet.Tables(0).Rows(0).Item("BNAME").ToString & ")"

        Me.ReportViewer1.Visible = True

        ReportViewer1.BringToFront()
        ReportViewer1.RefreshReport()
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()

        ' This passes the part of the path before "\DATA". If the path lacks it, IndexOf gives -1,
        ' Substring throws, and the line is skipped.
        SelDeal.rsize.ChangeScreen(Me, SelDeal.path.Substring(0, SelDeal.path.ToUpper.IndexOf("\DATA")))

    End Sub

    Sub InsData()
        Dim cnm As String
        Dim chd As String
        Dim bank As String
        Dim branch As String

        Dim srno As String

        Dim indate As String

        Dim gname As String
        Dim gval As Double
        Dim gtax As Double
        Dim gattx As Double
        Dim gtot As Double
        Dim dval As Double
        Dim Srn As Integer = 0

        Try
            ' The delete clears rows that are left over when the table was not newly created.
            cmd.CommandText = "DELETE * FROM Tmp201A"
            cmd.ExecuteNonQuery()
        Catch
        End Try

        Try
            ' Class1.FrDate is matched against TABID, so only one master record is read.
            cmd = New OleDbCommand("Select * from ENTRYTAX where TABID = " & Class1.FrDate, cn)

            Dim dr As OleDbDataReader
            dr = cmd.ExecuteReader()
            dr.Read()

            If dr.HasRows Then

                Try


                    ' The cheque number is padded to 50 characters and the total paid is appended.
                    ' For example, "123" becomes "123" plus 47 spaces, then "5000".
                    chd = dr("CHQNO").ToString.PadRight(50) & Val(dr("TOTPAID").ToString)
                    bank = dr("BNKNAME").ToString
                    branch = dr("BRCHNAME").ToString

                    indate = ""
                    ' A PAYDATE in or before year 1900 counts as no date and leaves indate empty.
                    If Year(dr("PAYDATE")) > 1900 Then

                        indate = Format(dr("PAYDATE"), "dd/MM/yyyy")
                    End If

                    ' The date is padded to 20 characters and followed by the amount in words from
                    ' ConvAmtTxt.
                    indate = indate.PadRight(20) & cl.ConvAmtTxt(Val(dr("TOTPAID").ToString))

                    cmd = New OleDbCommand("Select * from ENTRTXDET WHERE MastId = " & Val(dr("TabId").ToString), cn)

                    Dim dr2 As OleDbDataReader
                    dr2 = cmd.ExecuteReader()
                    dr2.Read()


                    If dr2.HasRows Then

                        Do
                            ' Srn is raised before the Try, so a detail row that fails to insert
                            ' still uses up its serial number.
                            Srn = Srn + 1
                            srno = Srn.ToString
                            Try

                                cnm = dr2("GNAME").ToString.PadRight(100) & Val(dr2("GRATE").ToString)

                                gval = Val(dr2("GVAL").ToString)
                                gtax = Val(dr2("GTAX").ToString)

                                dval = Val(dr2("GRED").ToString)
                                gtot = Val(dr2("GTOT").ToString)

                                Tmp201ATableAdapter.InsertQuery(srno, chd, bank, branch, cnm, gval, gtax, gtot, indate, Class1.FrDate, dr("FROMDATE").ToString, dr("TODATE").ToString, dval)
                            Catch
                            End Try

                        Loop While dr2.Read


                    Else
                        ' With no detail rows, 15 lines with empty goods are written, each
                        ' carrying the payment fields.
                        Do While Srn < 15
                            Srn = Srn + 1
                            Tmp201ATableAdapter.InsertQuery(Srn.ToString, chd, bank, branch, "", 0, 0, 0, indate, Class1.FrDate, dr("FROMDATE").ToString, dr("TODATE").ToString, 0)
                        Loop


                    End If
                    cmd.Dispose()
                    dr2.Close()
                Catch

                End Try

            End If

            cmd.Dispose()
            dr.Close()
        Catch

        End Try
        ' This pads the report to 15 rows. For example, 4 detail rows get 11 blank rows numbered 5
        ' to 15. With 15 or more rows it adds nothing. With no master record, all 15 rows are
        ' blank.
        Do While Srn < 15
            Srn = Srn + 1
            Tmp201ATableAdapter.InsertQuery(Srn.ToString, "", "", "", "", 0, 0, 0, "", Class1.FrDate, "", "", 0)
        Loop

    End Sub
End Class
