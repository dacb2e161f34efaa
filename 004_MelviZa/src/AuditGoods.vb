''' <summary>
''' The audit report's lists of commodities sold (Enttype 1) and purchased (Enttype 2), set by
''' AuditForm before Show: rows of AuditGoods whose GType is Enttype, tax and total worked out
''' from turnover and rate.
''' </summary>
Public Class AuditGoods
    Dim cl As New Class1
    Public Enttype As Integer
    Public dt As DataTable

    Private Sub AuditGoods_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Label1.Text = IIf(Enttype = 1, "LIST OF COMMODITIES SOLD", "LIST OF COMMODITIES PURCHASED")
        dt = ReadRows("AuditGoods", "GType", CStr(Enttype), "Id")
        ShowGrid(DataGridView1, dt, "Id", "GType")
        cal()
    End Sub

    ''' <summary>Tax = turnover x rate %; total = turnover + tax; the list's totals below the grid.</summary>
    Public Sub cal()
        Dim tover, tax As Double
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted Then
                r("Tax") = Val(cl.valconv(Val(r("Turnover").ToString) * Val(r("Rate").ToString) / 100))
                r("Total") = Val(r("Turnover").ToString) + Val(r("Tax").ToString)
                tover += Val(r("Turnover").ToString)
                tax += Val(r("Tax").ToString)
            End If
        Next
        Label2.Text = "Turnover : " & cl.valconv(tover) & "    Tax : " & cl.valconv(tax) & "    Total : " & cl.valconv(tover + tax)
    End Sub

    Public Sub save()
        EndGrid(DataGridView1)
        DropBlank(dt, "Goods", "Turnover")
        cal()
        Number(dt, "Id", NextId("AuditGoods", "Id"))
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted Then r("GType") = CStr(Enttype)
        Next
        WriteRows("AuditGoods", "GType", CStr(Enttype), TableValues(dt))
        dt.AcceptChanges()
    End Sub

    Private Sub DataGridView1_RowValidated(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles DataGridView1.RowValidated
        cal()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub AuditGoods_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        AuditForm.Enabled = True
    End Sub
End Class
