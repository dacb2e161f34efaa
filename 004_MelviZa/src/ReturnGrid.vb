Imports System.Data.OleDb
''' <summary>
''' Return register of the selected dealer: its paiddet row of the year as one line a period (taxable
''' or total turnover as Chkty says, tax payable, credit, net tax, tax paid). Print takes the ticked
''' rows and columns (fggrid1) through Class1.gridtorep2 and shows them in Printf.
''' </summary>
Public Class ReturnGrid
    Public Chkty As String
    Dim cn As New OleDbConnection
    Dim cl As New Class1

    Private Sub ReturnGrid_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Form_Skin(Me)
        Label5.Text = "RETURN REGISTER : " & UCase(Chkty) & " TURNOVER"
        TextBox1.Text = Assessessel.dname
        TextBox9.Text = "62"
        Dim dt As New DataTable
        dt.Columns.Add(" ", GetType(Boolean))
        dt.Columns.Add("Period")
        For Each nm As String In New String() {"Purchases", "Sales", "Tax Payable", "Tax Credit", "Net Tax", "Tax Paid"}
            dt.Columns.Add(nm)
        Next
        cn.ConnectionString = "provider =Microsoft.Jet.OLEDB.4.0;Data Source= " & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\Assesses.mdb"
        cn.Open()
        Dim cmd As New OleDbCommand("select * from paiddet where id = ?", cn)
        cmd.Parameters.AddWithValue("?", Assessessel.id)
        Dim ds As New DataSet
        Dim da As New OleDbDataAdapter(cmd)
        da.Fill(ds, "paiddet")
        cn.Close()
        If ds.Tables(0).Rows.Count > 0 Then
            Dim row As DataRow = ds.Tables(0).Rows(0)
            Dim pcol As String = IIf(Chkty = "Total", "Ptover", "purch")
            Dim scol As String = IIf(Chkty = "Total", "Stover", "sales")
            ' The financial year runs April to March; period 13 is the annual return.
            For Each m As Integer In New Integer() {4, 5, 6, 7, 8, 9, 10, 11, 12, 1, 2, 3, 13}
                dt.Rows.Add(True, IIf(m = 13, "Annual", MonthName(m)), row(pcol & m) & "", row(scol & m) & "", row("taxpay" & m) & "", row("taxcredit" & m) & "", row("nettax" & m) & "", row("taxpaid" & m) & "")
            Next
        End If
        grid1.DataSource = dt
        grid1.Columns(0).Width = 30
        ' One line of fggrid1 for each printable column of grid1.
        fggrid1.Columns.Add(New DataGridViewCheckBoxColumn)
        fggrid1.Columns.Add("col", "Column")
        fggrid1.AllowUserToAddRows = False
        fggrid1.RowHeadersVisible = False
        For i As Integer = 1 To dt.Columns.Count - 1
            fggrid1.Rows.Add(True, dt.Columns(i).ColumnName)
        Next
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        If grid1.Rows.Count = 0 Then
            MsgBox("No Return Details Found !")
            Exit Sub
        End If
        cl.gridtorep2(fggrid1, grid1)
        Me.Enabled = False
        Printf.FlagRep = "GridRep"
        Printf.Show()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    Private Sub ReturnGrid_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Assesses.Enabled = True
    End Sub
End Class
