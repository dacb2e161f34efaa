Partial Public Class Assessessel
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes the dealer of the current grid row the selected one: id, dname, its return type
    ''' (rettype) and the dealer label.
    ''' </summary>
    Public Sub dispid()
        On Error Resume Next
        If AssessesBindingSource.Count = 0 Then Exit Sub
        Dim row As DataRow = CType(AssessesBindingSource.Current, DataRowView).Row
        id = row("id")
        dname = row("aname")
        rettype = IIf(UCase(row("type")) = "QUARTERLY", QUARTERLY, MONTHLY)
        dealer.Text = dname
    End Sub

    ''' <summary>
    ''' The work log entry of the selected dealer: this PC, the dealer, the date and the time, on
    ''' setup.mdb.
    ''' </summary>
    Public Sub workdone()
        pcname = StartFrm.PCName
        did = id
        dt = Today
        tm = TimeOfDay
        WorkdoneTableAdapter.Connection = StartFrm.cn4
    End Sub

    ''' <summary>
    ''' Closes what the dealer workspace used of this form: the work log connection.
    ''' </summary>
    Public Sub closecassesses()
        On Error Resume Next
        WorkdoneTableAdapter.Connection.Close()
    End Sub

    ''' <summary>
    ''' Releases the form's data objects and closes its connection.
    ''' </summary>
    Public Sub closec()
        On Error Resume Next
        da.Dispose()
        ds.Dispose()
        cmd.Dispose()
        cn.Close()
    End Sub
End Class
