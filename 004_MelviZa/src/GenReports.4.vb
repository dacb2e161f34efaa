' Works as a report launcher: each menu handler stores a report id in the shared repid, sets
' options such as YearSummary.flag, RepMon, SelectionFrm.clg or Printf.FlagRep, then disables this
' form and shows the form that produces the report. SetGenRepMenu rebuilds the Tool1 dropdown from
' StoreRepDs rows with ids below 1000, and Tool1_DropDownItemClicked1 maps a clicked caption back
' to its row to get repid and flag. The fixed menu entries use hard-coded ids from 1001 upward.
' transfer is separate: it copies chosen columns of the first AMDs row into the dummy table
' through DCmd.
Imports System.Data.OleDb
Imports System.Math
Partial Public Class GenReports
    Inherits System.Windows.Forms.Form

    Public Sub SetGenRepMenu()
        ' Any runtime error inside the loop is skipped and execution carries on, so a bad row
        ' yields a partly built menu rather than an exception.
        On Error Resume Next

        Dim j As Integer
        Dim mn As New ToolStripMenuItem
        ' Clearing first lets the method run again to rebuild the menu without duplicating
        ' entries.
        Tool1.DropDownItems.Clear()
        mn.Text = "DEFAULT REPORT"
        ' The two existing designer items are moved under the new DEFAULT REPORT submenu; their
        ' own Click handlers set repid 1201 or 1202.
        mn.DropDownItems.Add(MONTHLYToolStripMenuItem3)
        mn.DropDownItems.Add(QUARTERLYToolStripMenuItem4)
        Tool1.DropDownItems.Add(mn)
        StoreRepBindingSource.MoveFirst()
        ' Index 0 of Tool1 holds DEFAULT REPORT, so j is incremented before use to point at the
        ' item just added. For rows with ids 5, 1001, 7 the items land at indexes 1 and 2; the
        ' 1001 row is skipped and j stays unchanged.
        j = 0
        ' The loop count comes from the binding source while rows are read from
        ' StoreRepDs.Tables(0) by position, so both must list the same rows in the same order.
        For i = 0 To StoreRepBindingSource.Count - 1
            ' Only ids below 1000 become dynamic entries; the fixed handlers further down use ids
            ' from 1001 upward.
            If StoreRepDs.Tables(0).Rows(i).Item(0) < 1000 Then
                j = j + 1
                ' The caption is the upper-cased name from column 1, and the tooltip joins columns
                ' 1 to 4 with CR LF line breaks.
                Tool1.DropDownItems.Add(UCase(StoreRepDs.Tables(0).Rows(i).Item(1)))
                Tool1.DropDownItems.Item(j).ToolTipText = _
                StoreRepDs.Tables(0).Rows(i).Item(1) + ControlChars.Cr + ControlChars.Lf + _
                StoreRepDs.Tables(0).Rows(i).Item(2) + ControlChars.Cr + ControlChars.Lf + _
                StoreRepDs.Tables(0).Rows(i).Item(3) + ControlChars.Cr + ControlChars.Lf + _
                StoreRepDs.Tables(0).Rows(i).Item(4)
            End If

        Next i
        Call Me.dealertool()

    End Sub




    Private Sub Tool1_DropDownItemClicked1(ByVal sender As Object, ByVal e As System.Windows.Forms.ToolStripItemClickedEventArgs) Handles Tool1.DropDownItemClicked
        On Error Resume Next
        Dim nrec As Integer
        nrec = -1
        ' The DEFAULT REPORT header only opens its submenu; its children run their own Click
        ' handlers, so nothing is launched here.
        If e.ClickedItem.Text = "DEFAULT REPORT" Then Exit Sub
        ' The caption was upper-cased in SetGenRepMenu, so this lookup relies on Find matching the
        ' stored repname against that text; -1 means no row matched.
        nrec = StoreRepBindingSource.Find("repname", e.ClickedItem.Text)
        If nrec <> -1 Then
            repid = StoreRepDs.Tables(0).Rows(nrec).Item(0)
        Else
            ' When no row matches, YearSummary is still opened, with repid 0 and flag 0.
            repid = 0
        End If

        If nrec <> -1 Then
            YearSummary.flag = StoreRepDs.Tables(0).Rows(nrec).Item("flag")
        Else
            YearSummary.flag = 0
        End If
        If e.ClickedItem.Text <> "DEFAULT REPORT" Then
            Me.Enabled = False
            YearSummary.Show()
        End If

    End Sub
    ''' <summary>
    ''' Builds one positional insert with cnt placeholders: for cnt 3 the text becomes insert into
    ''' dummy values(?,?,?). OleDb binds by position, so the names p0, p1 and p2 are only labels,
    ''' and the order of arr must follow the column order of dummy.
    ''' </summary>
    Sub transfer(ByVal arr() As String, ByVal type() As String, ByVal cnt As Integer)
        ' A missing column or a failed insert is skipped silently, so the caller gets no sign that
        ' the row was not written.
        On Error Resume Next
        Dim cmtxt As String
        Dim i As Integer
        cmtxt = "insert into dummy values("
        ' DCmd is shared, so its parameters are cleared both before and after use so that none
        ' carry over into the next command; its connection must already be open for
        ' ExecuteNonQuery.
        DCmd.Parameters.Clear()
        For i = 0 To cnt - 1
            If i = 0 Then cmtxt = cmtxt & "?"
            If i > 0 Then cmtxt = cmtxt & ",?"
            ' Only the first entry of type is checked, so either every value is concatenated to
            ' text or every value keeps its own type.
            If type(0) = "S" Then
                DCmd.Parameters.AddWithValue("p" & i, "" & AMDs.Tables(0).Rows(0).Item(arr(i)))
            Else
                DCmd.Parameters.AddWithValue("p" & i, AMDs.Tables(0).Rows(0).Item(arr(i)))
            End If
        Next
        cmtxt = cmtxt + ")"
        DCmd.CommandText = cmtxt
        DCmd.ExecuteNonQuery()
        DCmd.Parameters.Clear()
    End Sub

    ''' <summary>
    ''' showassesses and showpaiddet differ only in the flag handed to YearSummary: 1 here and 0 in
    ''' showpaiddet.
    ''' </summary>
    Public Sub showassesses(ByVal str As Double)
        repid = str
        YearSummary.flag = 1
        Me.Enabled = False
        YearSummary.Show()
    End Sub
    Public Sub showpaiddet(ByVal str As Double)
        repid = str
        YearSummary.flag = 0
        Me.Enabled = False
        YearSummary.Show()
    End Sub


    ''' <summary>
    ''' Ids 1001 to 1025 go one per menu item through showassesses; changing a number changes which
    ''' report YearSummary runs for that item.
    ''' </summary>
    Private Sub TINREGISTERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TINREGISTERToolStripMenuItem.Click
        Call showassesses(1001)

    End Sub
    Private Sub CSTREGISTERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CSTREGISTERToolStripMenuItem.Click
        Call showassesses(1002)
    End Sub

    Private Sub PTREGISTERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PTREGISTERToolStripMenuItem.Click
        Call showassesses(1003)
    End Sub

    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        Call showassesses(1004)
    End Sub

    Private Sub PHONEDIRECTORYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PHONEDIRECTORYToolStripMenuItem.Click
        Call showassesses(1005)
    End Sub

    Private Sub AREADIRECTORYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AREADIRECTORYToolStripMenuItem.Click
        Call showassesses(1006)
    End Sub

    Private Sub WEBINFOREGISTERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles WEBINFOREGISTERToolStripMenuItem.Click
        Call showassesses(1007)
    End Sub

    Private Sub MOTHLYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MOTHLYToolStripMenuItem.Click
        Call showassesses(1008)
    End Sub

    Private Sub QUARTERLYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QUARTERLYToolStripMenuItem.Click
        Call showassesses(1009)
    End Sub

    Private Sub ALLToolStripMenuItem1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ALLToolStripMenuItem1.Click
        Call showassesses(1010)
    End Sub

  
    Private Sub MONTHLYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MONTHLYToolStripMenuItem.Click
        Call showassesses(1011)
    End Sub

    Private Sub QUARTERLYToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QUARTERLYToolStripMenuItem1.Click
        Call showassesses(1012)
    End Sub

    Private Sub ALLToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALLToolStripMenuItem2.Click
        Call showassesses(1013)
    End Sub

    Private Sub ALLToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALLToolStripMenuItem.Click
        Call showassesses(1014)
    End Sub

    Private Sub SOLEPROPERITERSHIPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SOLEPROPERITERSHIPToolStripMenuItem.Click
        Call showassesses(1015)
    End Sub

    Private Sub PARTNERSHIPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PARTNERSHIPToolStripMenuItem.Click
        Call showassesses(1016)
    End Sub

    Private Sub PVTLTDCOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PVTLTDCOToolStripMenuItem.Click
        Call showassesses(1017)
    End Sub

    Private Sub PUBLTDCOToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PUBLTDCOToolStripMenuItem.Click
        Call showassesses(1018)
    End Sub

    Private Sub HUBToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles HUBToolStripMenuItem.Click
        Call showassesses(1019)
    End Sub

    Private Sub LOCALAUTHORITYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LOCALAUTHORITYToolStripMenuItem.Click
        Call showassesses(1020)
    End Sub

    Private Sub CORPORATIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CORPORATIONToolStripMenuItem.Click
        Call showassesses(1021)
    End Sub

    Private Sub COOPSOCIETIESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COOPSOCIETIESToolStripMenuItem.Click
        Call showassesses(1022)
    End Sub

    Private Sub ASSOCIATIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ASSOCIATIONToolStripMenuItem.Click
        Call showassesses(1023)
    End Sub

    Private Sub OTHERSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OTHERSToolStripMenuItem.Click
        Call showassesses(1024)
    End Sub

    Private Sub ALLToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ALLToolStripMenuItem3.Click
        Call showassesses(1025)
    End Sub

    Private Sub Tool1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Tool1.Click

    End Sub

    ''' <summary>
    ''' Ids 1058 to 1063 go through showpaiddet, so these reports open with flag 0.
    ''' </summary>
    Private Sub SALESToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SALESToolStripMenuItem.Click
        Call showpaiddet(1058)
    End Sub

    Private Sub PURCHASEToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PURCHASEToolStripMenuItem.Click
        Call showpaiddet(1059)
    End Sub

    Private Sub SALESToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SALESToolStripMenuItem1.Click
        Call showpaiddet(1060)
    End Sub

    Private Sub ALLToolStripMenuItem5_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles ALLToolStripMenuItem5.Click
        Call showpaiddet(1061)
    End Sub

    Private Sub PURCHASEToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PURCHASEToolStripMenuItem1.Click
        Call showpaiddet(1062)
    End Sub

    Private Sub SALESToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SALESToolStripMenuItem2.Click
        Call showpaiddet(1063)
    End Sub

    Private Sub GenReports_Paint(ByVal sender As Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles MyBase.Paint
        cl.multicolor(Me, Color.WhiteSmoke, Color.SlateBlue)
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The label is refreshed with the current time of day on each timer tick.
        Label34.Text = TimeOfDay()
    End Sub

    Private Sub LATEFILEDDETAILToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LATEFILEDDETAILToolStripMenuItem.Click
        ' Button33 on YearSummary is enabled before SelectionFrm opens, so that button is ready
        ' when the late-filing flow later reaches YearSummary.
        YearSummary.Button33.Enabled = True
        Me.Enabled = False
        SelectionFrm.clg = 5       'latefiling
        SelectionFrm.Show()
    End Sub

    Private Sub MONTHLYToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MONTHLYToolStripMenuItem3.Click
        ' The monthly default report is id 1201 with RepMon 1; the quarterly one below is id 1202
        ' with RepMon 0.
        repid = 1201
        YearSummary.flag = 0
        YearSummary.RepMon = 1
        Me.Enabled = False
        YearSummary.Show()
    End Sub


    Private Sub QUARTERLYToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QUARTERLYToolStripMenuItem4.Click
        repid = 1202
        YearSummary.flag = 0
        YearSummary.RepMon = 0
        Me.Enabled = False
        YearSummary.Show()
    End Sub

    Private Sub MONTHLYToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MONTHLYToolStripMenuItem4.Click

    End Sub

    Private Sub QUARTERLYToolStripMenuItem5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles QUARTERLYToolStripMenuItem5.Click
        ' This handler also uses id 1202 but does not set RepMon, so YearSummary keeps whatever
        ' RepMon was last assigned, either 1 or 0 depending on which default item ran before.
        repid = 1202
        YearSummary.flag = 0
        Me.Enabled = False
        YearSummary.Show()
    End Sub
    ''' <summary>
    ''' SelectionFrm.clg chooses the selection mode: 1 return summary, 2 tax payable register, 3
    ''' return file information, 4 return due detail and 5 late filing.
    ''' </summary>
    Private Sub RETURNSUMMARYToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURNSUMMARYToolStripMenuItem.Click
        Me.Enabled = False
        SelectionFrm.clg = 1
        SelectionFrm.Show()
    End Sub

    Private Sub TAXPAYABLEREGISTERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TAXPAYABLEREGISTERToolStripMenuItem.Click
        Me.Enabled = False
        SelectionFrm.clg = 2
        SelectionFrm.Show()
    End Sub

    Private Sub RETURNFILEINFORMATIONToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURNFILEINFORMATIONToolStripMenuItem.Click
        Me.Enabled = False
        SelectionFrm.clg = 3
        SelectionFrm.Show()
    End Sub
    Private Sub RETURNDUEDETAILToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RETURNDUEDETAILToolStripMenuItem.Click
        Me.Enabled = False
        SelectionFrm.clg = 4
        SelectionFrm.Show()
    End Sub

    Private Sub NATUREOFBUSINESSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NATUREOFBUSINESSToolStripMenuItem.Click
        Me.Enabled = False
        NatureFrm.Show()
    End Sub

    Private Sub DEALERREGISTERToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEALERREGISTERToolStripMenuItem1.Click
        Me.Enabled = False
        ' Printf chooses its report from the FlagRep string, so DEALREG and STATICTISTS must match
        ' the values Printf checks, spelling included.
        Printf.FlagRep = "DEALREG"
        Printf.Show()
    End Sub


    Private Sub DEALERSTATICTISTSToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DEALERSTATICTISTSToolStripMenuItem.Click
        Me.Enabled = False
        Printf.FlagRep = "STATICTISTS"
        Printf.Show()
    End Sub

    Private Sub COMMODITYREGISTERToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles COMMODITYREGISTERToolStripMenuItem.Click
        Me.Enabled = False
        Commsel.Show()
    End Sub

    Private Sub FIRSTHALFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FIRSTHALFToolStripMenuItem.Click
        ' The half-year reports use ids 1501 and 1502 with flag 0 and no RepMon change.
        repid = 1501
        YearSummary.flag = 0
        Me.Enabled = False
        YearSummary.Show()
    End Sub

    Private Sub SECONDHALFToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SECONDHALFToolStripMenuItem.Click
        repid = 1502
        YearSummary.flag = 0
        Me.Enabled = False
        YearSummary.Show()

    End Sub

    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click
        ' StartFrm is enabled before this form closes, in the same way that this form disables
        ' itself each time it opens another form.
        StartFrm.Enabled = True
        Me.Close()
    End Sub

End Class
