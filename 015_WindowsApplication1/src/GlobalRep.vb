' Builds the GlobalRep table of the dealer's Assesses_master.mdb as a year summary and shows it in
' ReportViewer1. On load the form opens the connection and calls BuildGlobalRep. That method drops
' and recreates the table, calls Class1.monthly for each period code and passes the resulting
' cl.Fdt to PeriodValues, which sums return-table columns through SumOf. Subclasses swap EntFlg,
' Heads and PeriodValues. PeriodValues must give one value per Heads entry, in the same order,
' because BuildGlobalRep pairs them by position.
Imports System.Data.OleDb
''' <summary>
''' The VAT global summary (Flg 36 to 39): the year's Form 201 figures, one column a month (a
''' quarter in a quarterly return), built into the GlobalRep table as CSTGlobalRep does for CST.
''' </summary>
Public Class GlobalRep
    ''' <summary>
    ''' Shared by Load, SumOf and BuildGlobalRep; it stays open until the form closes.
    ''' </summary>
    Protected AssCn As New OleDbConnection
    Protected Overridable ReadOnly Property EntFlg As String
        Get
            Return "VAT"
        End Get
    End Property
    Protected Overridable ReadOnly Property Heads As String()
        Get
            Return {"SALES TURNOVER (PART 2)", "TAX ON SALES (PART 2)", "PURCHASES (PART 3)", "TAX ON PURCHASES (PART 3)", "AMOUNT PAID (PART 6)"}
        End Get
    End Property
    ' One value a head for the period starting on fdate.
    Protected Overridable Function PeriodValues(ByVal fdate As String) As Double()
        ' The part2 figure is one sum across eight turnover (or tax) columns of every row for the
        ' period, not a single column.
        Return {SumOf("to1,to2,to3,to4,to5,to6,to7,to8", "part2", "fromdat", fdate), SumOf("tx1,tx2,tx3,tx4,tx5,tx6,tx7,tx8", "part2", "fromdat", fdate), _
                SumOf("purval", "part3", "fromdat", fdate), SumOf("purtx", "part3", "fromdat", fdate), SumOf("total", "part6", "fromdat", fdate)}
    End Function

    ' The sum of the columns cols (comma-separated) over the rows of the period; blanks count 0.
    Protected Function SumOf(ByVal cols As String, ByVal table As String, ByVal datecol As String, ByVal fdate As String) As Double
        ' Any failure, such as a missing table or column, yields 0 for that head, so one absent
        ' part does not stop the build.
        Try
            ' Only fdate is a parameter; cols, table and datecol are pasted into the SQL text, so
            ' callers pass fixed names.
            Dim cmd As New OleDbCommand("Select " & cols & " from " & table & " where " & datecol & " = ?", AssCn)
            cmd.Parameters.AddWithValue("?", fdate)
            Dim dr As OleDbDataReader = cmd.ExecuteReader
            Dim tot As Double = 0
            While dr.Read()
                For i As Integer = 0 To dr.FieldCount - 1
                    ' A DBNull gives "" and Val("") is 0; Val also reads only a leading number, so
                    ' "12.5x" adds 12.5.
                    tot += Val(dr(i).ToString)
                Next
            End While
            dr.Close()
            Return tot
        Catch
            Return 0
        End Try
    End Function

    Private Sub GlobalRep_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        AssCn.Close()
    End Sub

    Private Sub GlobalRep_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        AssCn = New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & SelDeal.path & "\Assesses_master.mdb")
        AssCn.Open()
        ' The table must be rebuilt before GlobalRepTableAdapter fills from it below.
        BuildGlobalRep(AssCn)
        Me.Assesses_masterTableAdapter.Connection = AssCn
        Me.Assesses_masterTableAdapter.Fill(Me.Assesses_masterDataSet.Assesses_master)
        Me.GlobalRepTableAdapter.Connection = AssCn
        Me.GlobalRepTableAdapter.Fill(Me.GlobRepDs.GlobalRep)
        ReportViewer1.SetDisplayMode(Microsoft.Reporting.WinForms.DisplayMode.PrintLayout)
        ReportViewer1.RefreshReport()
        Dim cl As New Class1
        cl.SetReportViewerPrntFlg(Me, Nothing)
    End Sub

    ''' <summary>
    ''' Rebuilds GlobalRep: a row a head, Mon1 to Mon12 the periods of the year (a quarter under
    ''' its first month), Mon13 their total.
    ''' </summary>
    Public Sub BuildGlobalRep(ByVal cn As OleDbConnection)
        ' SumOf queries AssCn, so the caller's connection must be stored before PeriodValues runs.
        AssCn = cn
        Dim cmd As OleDbCommand
        ' The drop fails when the table does not exist yet; that failure is ignored.
        Try
            cmd = New OleDbCommand("Drop Table GlobalRep", AssCn)
            cmd.ExecuteNonQuery()
        Catch
        End Try
        cmd = New OleDbCommand("Create Table GlobalRep (" & "[Tabid] integer," & "[ColDesc] text," & "[Mon4] text," & "[Mon5] text," & "[Mon6] text," & "[Mon7] text," & "[Mon8] text," & "[Mon9] text," & "[Mon10] text," & "[Mon11] text," & "[Mon12] text," & "[Mon1] text," & "[Mon2] text," & "[Mon3] text," & "[Mon13] text," & "[Mon14] text," & "[Mon15] text," & "[EntFlg] text," & "[ASSYR] text," & "[BoldFlg] text)", AssCn)
        cmd.ExecuteNonQuery()
        cmd = New OleDbCommand("Select type from Assesses_master", AssCn)
        ' Monthly returns use the twelve month codes in April-to-March order.
        Dim periods() As Integer = {4, 5, 6, 7, 8, 9, 10, 11, 12, 1, 2, 3}
        ' The & "" turns a null type into "", which does not start with "Q". In that case the
        ' monthly codes are kept.
        If Mid(cmd.ExecuteScalar & "", 1, 1) = "Q" Then periods = New Integer() {21, 22, 23, 24}
        Dim cl As New Class1
        ' Slots 0 to 12. The slot is the month in characters 4 and 5 of cl.Fdt, so a Fdt with "07"
        ' there fills slot 7. A quarter lands under its first month.
        Dim vals(12)() As Double
        For Each p As Integer In periods
            cl.monthly(p)
            vals(Val(Mid(cl.Fdt, 4, 2))) = PeriodValues(cl.Fdt)
        Next
        For h As Integer = 0 To Heads.Length - 1
            cmd = New OleDbCommand("Insert Into GlobalRep (Tabid,ColDesc,Mon1,Mon2,Mon3,Mon4,Mon5,Mon6,Mon7,Mon8,Mon9,Mon10,Mon11,Mon12,Mon13,EntFlg,AssYr,BoldFlg) Values (?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?,?)", AssCn)
            cmd.Parameters.AddWithValue("?", h + 1)
            cmd.Parameters.AddWithValue("?", Heads(h))
            Dim tot As Double = 0
            For m As Integer = 1 To 12
                ' A month that no period filled, such as eight of the twelve in a quarterly
                ' return, is written blank and left out of the total.
                If vals(m) Is Nothing Then
                    cmd.Parameters.AddWithValue("?", "")
                Else
                    cmd.Parameters.AddWithValue("?", vals(m)(h).ToString)
                    tot += vals(m)(h)
                End If
            Next
            ' Mon13 is the sum of the filled months only.
            cmd.Parameters.AddWithValue("?", tot.ToString)
            cmd.Parameters.AddWithValue("?", EntFlg)
            ' The + binds before &, so Yr "2023" gives "… - 31/03/2024".
            cmd.Parameters.AddWithValue("?", "01/04/" & SelDeal.Yr & " - " & "31/03/" & Val(SelDeal.Yr) + 1)
            cmd.Parameters.AddWithValue("?", "0")
            cmd.ExecuteNonQuery()
        Next
    End Sub
End Class
