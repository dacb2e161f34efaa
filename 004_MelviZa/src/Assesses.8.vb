Imports System.Data.OleDb

Partial Public Class Assesses
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Right-clicking a favourite item opens the MODIFY/REMOVE menu; currm records the item.
    ''' </summary>
    Public Sub menuh(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Right Then
            c1.Show(Me, New Point(460, 140))
            currm = sender.ToString
        End If
    End Sub

    ''' <summary>
    ''' Gives the selected dealer its paiddet row (the filing and payment record of the year) when it
    ''' has none yet, with the dealer's TIN, name, return type and lump-sum flag.
    ''' </summary>
    Sub ChkDealPaidDet()
        On Error Resume Next
        If Paymentds.paiddet.Rows.Count > 0 Then Exit Sub
        Dim row As DataRow = CType(Assessessel.AssessesBindingSource.Current, DataRowView).Row
        Dim pcmd As New OleDbCommand("insert into paiddet ([id], [tinno], [dealer], [type], [IsLumpsum]) values (?, ?, ?, ?, ?)", PaiddetTableAdapter.Connection)
        pcmd.Parameters.AddWithValue("@id", Assessessel.id)
        pcmd.Parameters.AddWithValue("@tinno", row("tinno"))
        pcmd.Parameters.AddWithValue("@dealer", row("aname"))
        pcmd.Parameters.AddWithValue("@type", row("type"))
        pcmd.Parameters.AddWithValue("@lumpsum", Val(row("lumpsum")))
        pcmd.Connection.Open()
        pcmd.ExecuteNonQuery()
        pcmd.Connection.Close()
        PaiddetTableAdapter.FillById(Paymentds.paiddet, Assessessel.id)
    End Sub
End Class
