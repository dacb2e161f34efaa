' Keeps the audit table consistent when the form is activated. If Bi.Count differs from the number
' of audit rows and RecCheck is set, it shows Panel3 and calls CrtAudit once. Otherwise, it
' rewrites the text flag of rows with IDs 234–237 to "NNN" and of rows 249–252 to "NTN" through
' UpdateQuery1. That rewrite only happens when row 234 exists and does not already read "NNN". On
' closing, it hands focus back to the Assesses form's Audit menu, using the item chosen by
' AUDITFLG, then disposes shared objects and closes cn1 and cn.
Partial Public Class AuditForm
    Inherits System.Windows.Forms.Form

    Friend WithEvents AuditDs As MelviZa.AuditDs
    ''' <summary>
    ''' Find on this source returns a list index that is used directly as a row index into
    ''' AuditDs.Tables(0), so the source must keep the same row order as that table.
    ''' </summary>
    Friend WithEvents AuditBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents AuditTableAdapter As MelviZa.AuditDsTableAdapters.AuditTableAdapter
    Friend WithEvents Panel3 As System.Windows.Forms.Panel
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents SelCol As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents Desc As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents ToolStripSeparator31 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator19 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator32 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator30 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem58 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator37 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator38 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator39 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator40 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator33 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator34 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator35 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripSeparator36 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents PnlNewEnt As System.Windows.Forms.Panel
    Friend WithEvents DGrdNewEnt As System.Windows.Forms.DataGridView
    Friend WithEvents DGrdId As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdPert As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdCntNo As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdCntVal As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdConVal1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdTotAmt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdDed As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdTxTover As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdRt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdTxDue As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdTxRem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdTxRemt As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DGrdTotRem As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents CheckBox2 As System.Windows.Forms.CheckBox

#Region "Variables "

    ''' <summary>
    ''' FndRec holds the latest Find result, which is -1 when the requested ID is absent.
    ''' </summary>
    Dim ID, FndRec As Integer
    ''' <summary>
    ''' Set by the caller before the form closes; values 1, 2 and 3 pick which Audit submenu item is
    ''' reselected, and any other value selects none.
    ''' </summary>
    Public AUDITFLG As Integer
#End Region
#Region "Form Activated "

    Private Sub AuditForm_Activated(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated

        ' Records whether the rebuild ran, so Panel3 can be raised again after CrtAudit returns.
        Dim cdd As Boolean = False

        ' A count mismatch means the audit rows need rebuilding; equal counts lead to patching the
        ' text flags of two fixed ID ranges instead.
        If Bi.Count <> AuditBindingSource.Count Then

            ' RecCheck is cleared after the rebuild, so later activations skip CrtAudit even if
            ' the counts still differ, until RecCheck is set again.
            If RecCheck = True Then

                Panel3.Visible = True
                Panel3.BringToFront()
                ' Refresh paints the panel before CrtAudit runs on the same thread.
                Me.Refresh()
                cdd = True
                CrtAudit()
                RecCheck = False
            End If
        Else

            Dim leg As String
            Dim rid As String
            Dim RecId As Integer
            Dim RowId As Integer
            Dim bsno As Integer
            Dim coname, boname As String
            Dim Flg1, Flg2 As String
            Dim runflg, headflg, txtflg As String
            Dim RefA, RefB As String

            ' Row ID 234 acts as the check: if it is missing, or its loaded TXTNUM is already
            ' "NNN", both ranges are left alone.
            RecId = 234
            FndRec = AuditBindingSource.Find("ID", RecId)
            If (FndRec <> -1) Then
                If AuditDs.Tables(0).Rows(FndRec)("TXTNUM") <> "NNN" Then
                    ' Walks IDs 234 to 237 and skips any that are absent; for example, if 235 is
                    ' missing, rows 234, 236 and 237 are updated and the loop stops once RecId
                    ' reaches 238.
                    Do While RecId <= 237
                        If (FndRec <> -1) Then
                            ' Every argument except txtflg is read from the loaded row, so the
                            ' only value that differs from the loaded data is the text flag.
                            RowId = AuditDs.Tables(0).Rows(FndRec)("ID")
                            bsno = AuditDs.Tables(0).Rows(FndRec)("SrNo")
                            rid = AuditDs.Tables(0).Rows(FndRec)("refno").ToString
                            coname = AuditDs.Tables(0).Rows(FndRec)("con").ToString
                            boname = AuditDs.Tables(0).Rows(FndRec)("bon").ToString
                            runflg = AuditDs.Tables(0).Rows(FndRec)("flg").ToString
                            leg = AuditDs.Tables(0).Rows(FndRec)("enb").ToString
                            txtflg = "NNN"
                            headflg = AuditDs.Tables(0).Rows(FndRec)("headflg").ToString
                            RefA = AuditDs.Tables(0).Rows(FndRec)("RefA").ToString
                            RefB = AuditDs.Tables(0).Rows(FndRec)("RefB").ToString
                            Flg1 = AuditDs.Tables(0).Rows(FndRec)("Flg1").ToString
                            Flg2 = AuditDs.Tables(0).Rows(FndRec)("Flg2").ToString

                            ' Arguments must follow the query's parameter order, with RowId placed
                            ' before runflg.
                            AuditTableAdapter.UpdateQuery1(rid, bsno, boname, coname, leg, txtflg, headflg, RefA, RefB, Flg1, Flg2, RowId, runflg)

                        End If
                        RecId = RecId + 1
                        ' Looks up the next ID before the loop test so the FndRec check inside the
                        ' loop sees the new row.
                        FndRec = AuditBindingSource.Find("ID", RecId)
                    Loop


                    ' The second range is only reached when the row 234 check passed, and it needs
                    ' ID 249 present before it starts.
                    RecId = 249
                    FndRec = AuditBindingSource.Find("ID", RecId)
                    If (FndRec <> -1) Then
                        Do While RecId <= 252
                            If (FndRec <> -1) Then
                                RowId = AuditDs.Tables(0).Rows(FndRec)("ID")
                                bsno = AuditDs.Tables(0).Rows(FndRec)("SrNo")
                                rid = AuditDs.Tables(0).Rows(FndRec)("refno").ToString
                                coname = AuditDs.Tables(0).Rows(FndRec)("con").ToString
                                boname = AuditDs.Tables(0).Rows(FndRec)("bon").ToString
                                runflg = AuditDs.Tables(0).Rows(FndRec)("flg").ToString
                                leg = AuditDs.Tables(0).Rows(FndRec)("enb").ToString
                                ' Rows 249 to 252 get "NTN" instead of "NNN"; everything else is
                                ' handled the same way as the first range.
                                txtflg = "NTN"
                                headflg = AuditDs.Tables(0).Rows(FndRec)("headflg").ToString
                                RefA = AuditDs.Tables(0).Rows(FndRec)("RefA").ToString
                                RefB = AuditDs.Tables(0).Rows(FndRec)("RefB").ToString
                                Flg1 = AuditDs.Tables(0).Rows(FndRec)("Flg1").ToString
                                Flg2 = AuditDs.Tables(0).Rows(FndRec)("Flg2").ToString

                                AuditTableAdapter.UpdateQuery1(rid, bsno, boname, coname, leg, txtflg, headflg, RefA, RefB, Flg1, Flg2, RowId, runflg)

                            End If
                            RecId = RecId + 1
                            FndRec = AuditBindingSource.Find("ID", RecId)
                        Loop

                    End If

                End If

            End If

        End If

        If cdd = True Then
            Panel3.BringToFront()
        End If
        ' Focus goes to the first visible strip in this order, checking CMenuStrip111 first, then
        ' BMenuStrip, then AMenuStrip, and selects its first item so the keyboard works at once.
        If CMenuStrip111.Visible = True Then
            CMenuStrip111.Focus()
            CMenuStrip111.Items(0).Select()
        ElseIf BMenuStrip.Visible = True Then
            BMenuStrip.Focus()
            BMenuStrip.Items(0).Select()
        ElseIf AMenuStrip.Visible = True Then
            AMenuStrip.Focus()
            AMenuStrip.Items(0).Select()
        End If
    End Sub
#End Region
#Region "Form Closing "

    Private Sub AuditForm_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ' Hands control back to Assesses by enabling it and focusing its menu strip before the
        ' Audit dropdown is reopened.
        Assesses.Enabled = True
        Assesses.MenuStrip1.Focus()
        ' For example, AUDITFLG = 2 opens the Audit dropdown and selects the registered-traders
        ' item, while 0 leaves only the menu strip focused.
        Select Case AUDITFLG
            Case 1
                Assesses.AuditToolStripMenuItem.ShowDropDown()
                Assesses.TRADERSLOCALSALESPURCHASEToolStripMenuItem.Select()
            Case 2
                Assesses.AuditToolStripMenuItem.ShowDropDown()
                Assesses.TRADERSVATCSTREGISTRATEREDToolStripMenuItem.Select()
            Case 3
                Assesses.AuditToolStripMenuItem.ShowDropDown()
                Assesses.DEALERSOTHERTHANABOVESToolStripMenuItem.Select()
        End Select
        ' These objects are shared beyond this form; disposing them on close means any later use
        ' must create them again.
        cmd1.Dispose()
        Cmd.Dispose()
        Da.Dispose()
        Ds.Dispose()
        Bi.Dispose()

        ' Connections are closed only after the objects above have been disposed.
        cn1.Close()
        cn.Close()
    End Sub

#End Region

End Class
