' Lets the user filter the assesses table through a query panel. Button7 shrinks grid1, places
' Panel3 beneath it and disables Panel9 while the panel is shown. Button8 turns each grid10 row
' (value, field caption, condition) into a condition on a column name from selfield and reloads
' Assessesds.Assesses through cl.filltable. It then restores the grid height that Button7 saved in
' HtBefQry.
Partial Public Class Assessessel
    Inherits System.Windows.Forms.Form

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        HtBefQry = grid1.Height
        ' The grid leaves room for Panel3 plus a 20-pixel gap; for example, Panel9 at 500 and
        ' Panel3 at 120 give a grid height of 360.
        grid1.Height = Panel9.Height - Panel3.Height - 20
        Panel3.Top = grid1.Height + dealer.Height + 10
        Panel9.Enabled = False
        Panel3.Parent = Me
        Panel3.BringToFront()
        Panel3.Visible = True
        fileds = 1
    End Sub
    ''' <summary>
    ''' Captions with no matching case return Nothing, which VB treats as equal to "", so such rows
    ''' are skipped at the caller.
    ''' </summary>
    Function selfield(ByVal txt As String) As String
        On Error Resume Next
        Select Case txt
            Case "File Number"
                selfield = "Fileno"
            Case "Dealer Name"
                selfield = "Aname"
            Case "Status"
                selfield = "Status"
            Case "TIN"
                selfield = "Tinno"
            Case "Return Type"
                selfield = "Lumpsum"
            Case "Return Period"
                selfield = "type"
            Case "Area"
                selfield = "area"
            Case "Tin Date"
                selfield = "tindate"
            Case "CST No."
                selfield = "Cstno"
            Case "CST Date"
                selfield = "Cstdate"
            Case "Mobile"
                selfield = "mobile"
            Case "ID"
                selfield = "id"
            Case ""
                selfield = ""
        End Select
    End Function
    Private Sub Button8_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        On Error Resume Next
        Dim first As Integer = 0
        Dim strval As String
        Dim strQry As String = "select * from assesses"
        Dim strFields As String
        Dim n As Integer
        Dim strCon As String
        For n = 0 To grid10.RowCount - 1
            strFields = grid10.Item(1, n).Value
            strval = grid10.Item(0, n).Value
            strCon = grid10.Item(2, n).Value
            strFields = selfield(strFields)
            If strFields <> "" Then
                ' " where" is added once, before the first row with a recognised field.
                If first = 0 Then
                    strQry = strQry & " where"
                    first = 1
                End If
                ' The row index n is passed along with the field, condition and value.
                strQry = strQry & cl.setquery1(strFields, strCon, strval, n)
            End If
        Next
        ' Button17 appears only when at least one condition was added.
        If strQry <> "select * from assesses" Then Button17.Visible = True
        Panel3.Visible = False
        Panel9.Enabled = True
        cl.filltable(cn, Assessesds.Assesses, strQry)
        grid1.Height = HtBefQry
        grid1.Show()
        dispid()
    End Sub
End Class
