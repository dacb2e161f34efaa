Imports System.Data.OleDb

Partial Public Class cst1
    Inherits System.Windows.Forms.Form

    Dim cn As New OleDbConnection

    ''' <summary>
    ''' Points the connection at the dealer's Assesses_master.mdb and binds cmd to it.
    ''' </summary>
    Private Sub checkfordb()
        cn.Close()
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\" & Assessessel.id & "\Assesses_master.mdb"
        cmd = New OleDbCommand
        cmd.Connection = cn
    End Sub

    ''' <summary>
    ''' Opens the connection and loads the stored Form III(B) returns (ret3B, bi), the period sales
    ''' of part I (part1, bi1) and the interstate figures of annexure 3 (anx3, bi2), both found
    ''' by their from-date.
    ''' </summary>
    Private Sub open_connection()
        On Error Resume Next
        cn.Open()
        ds = New DataSet : ds1 = New DataSet : ds2 = New DataSet
        Dim da As New OleDbDataAdapter("select * from ret3B", cn)
        da.Fill(ds, "ret3B")
        da = New OleDbDataAdapter("select * from part1", cn)
        da.Fill(ds1, "part1")
        da = New OleDbDataAdapter("select * from anx3", cn)
        da.Fill(ds2, "anx3")
        bi = New BindingSource(ds, "ret3B")
        bi1 = New BindingSource(ds1, "part1")
        bi2 = New BindingSource(ds2, "anx3")
    End Sub

    ''' <summary>
    ''' Releases the loaded tables and closes the connection.
    ''' </summary>
    Private Sub close_connection()
        On Error Resume Next
        bi.Dispose() : bi1.Dispose() : bi2.Dispose()
        ds.Dispose() : ds1.Dispose() : ds2.Dispose()
        cmd.Dispose()
        cn.Close()
    End Sub

    ''' <summary>
    ''' Puts a zero in each empty figure box (T1, the TL and TB boxes, TextBox1 to TextBox68), so
    ''' that the figures are stored as zero rather than blank.
    ''' </summary>
    Private Sub blank()
        For Each box As TextBox In New TextBox() {T1, TLA, TLB, TLC, TLD, TLE, TLF, TLTOT, TBAL1, TBA, TBB, TBC, TBD, TBE, TBF, TBTOT}
            If box.Text = "" Then box.Text = 0
        Next
        For i As Integer = 1 To 68
            Dim found() As Control = Me.Controls.Find("TextBox" & i, True)
            If found.Length > 0 AndAlso found(0).Text = "" Then found(0).Text = 0
        Next
    End Sub
End Class
