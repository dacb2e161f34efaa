Partial Public Class GenReports
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Gives each built-in DEALER REGISTER item the description of its saved report (StoreRep
    ''' ids from 1000 up) as its tooltip, as SetGenRepMenu does for the user's own reports.
    ''' </summary>
    Sub dealertool()
        On Error Resume Next
        For Each item As ToolStripItem In DEALERREGISTERToolStripMenuItem.DropDownItems
            For i As Integer = 0 To StoreRepDs.Tables(0).Rows.Count - 1
                If StoreRepDs.Tables(0).Rows(i).Item(0) >= 1000 AndAlso UCase(StoreRepDs.Tables(0).Rows(i).Item(1)) = UCase(item.Text) Then
                    item.ToolTipText = StoreRepDs.Tables(0).Rows(i).Item(4)
                End If
            Next
        Next
    End Sub
End Class
