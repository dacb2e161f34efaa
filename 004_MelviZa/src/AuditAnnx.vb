''' <summary>
''' The audit report's declaration forms: obtained from the commercial tax officer (FrmType 1),
''' issued by the dealer (2) and received on sales (3), set by AuditForm before Show: rows of
''' AuditAnnx whose FrmTyp is FrmType.
''' </summary>
Public Class AuditAnnx
    Public FrmType As Integer
    Public dt As DataTable

    Private Sub AuditAnnx_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        On Error Resume Next
        Label1.Text = Choose(FrmType, "FORMS OBTAINED FROM THE COMMERCIAL TAX OFFICER", "FORMS ISSUED BY THE DEALER", "FORMS RECEIVED ON THE SALES OF GOODS")
        dt = ReadRows("AuditAnnx", "FrmTyp", CStr(FrmType), "Id")
        ShowGrid(DataGridView1, dt, "Id", "FrmTyp")
        Titles(DataGridView1, "FrmNo", "Form", "FrmSer", "Serial No", "NoFrm", "Number of forms", "FrmDate", "Date", "PName", "Party", "TinNo", "TIN")
        cal()
    End Sub

    ''' <summary>The number of forms in the list below the grid.</summary>
    Public Sub cal()
        Dim n As Double
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted Then n += Val(r("NoFrm").ToString)
        Next
        Label2.Text = "Number of forms : " & n
    End Sub

    Public Sub save()
        EndGrid(DataGridView1)
        DropBlank(dt, "FrmNo", "NoFrm")
        cal()
        Number(dt, "Id", NextId("AuditAnnx", "Id"))
        For Each r As DataRow In dt.Rows
            If r.RowState <> DataRowState.Deleted Then r("FrmTyp") = CStr(FrmType)
        Next
        WriteRows("AuditAnnx", "FrmTyp", CStr(FrmType), TableValues(dt))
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

    Private Sub AuditAnnx_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        AuditForm.Enabled = True
    End Sub
End Class
