' Reloads the invoice list grid for the current company and the year picked in CmbSelYr,
' optionally rebuilding its columns and the query-field map first. Rows come either from a default
' query or from a custom filter in the shared RetQueryStr, whose numeric payment-status codes are
' rewritten into stored values before it runs. Each reader row becomes one grid row with a derived
' payment status, and the action buttons are then enabled only when rows exist. CmdStr, BCmd, BDr
' and QryColArr are shared state that this method overwrites.
Imports System.Data.OleDb
Imports System
Partial Public Class BillInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' With ColAdd False the existing columns are kept and only rows are reloaded, so a call with
    ''' True must come first, because every row is written by column name.
    ''' </summary>
    Public Sub FillGrid(Optional ByVal ColAdd As Boolean = False)
        Dim i, IYr As Integer
        If ColAdd = True Then
            If DGrdLst.Columns.Count > 0 Then DGrdLst.Columns.Clear()
            ' The Name strings here are the keys the row loop writes to, so renaming a column
            ' means changing the matching Cells(...) line below.
            GrdColAdd(DGrdLst, "Sel", " ", 30, True, True, False, False, False, True)
            GrdColAdd(DGrdLst, "BDt", "Date", 70, True, True, True, True, True, False)
            GrdColAdd(DGrdLst, "BNo", "Invoice No", 70, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "CustNm", "Name", 150, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "GrsTot", "Gross Particulars Total", 70, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "TotTx", "Service Tax Value", 70, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "AddOth", "Add (if any)", 70, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "LessOth", "Less (if any)", 70, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "RndOff", "Round Off", 50, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "NetTot", "Invoice Amount", 80, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "BClr", "Payment Status", 60, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "ClrAmt", "Clear Invoice Amount", 80, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "ClrSTax", "Clear Service Tax Value", 80, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "STxRate", "Service Tax Rate", 60, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "RArea", "Area", 100, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "RCity", "City", 100, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "Rem1", "Remark1", 100, True, False, False, False, True, False)
            GrdColAdd(DGrdLst, "Rem2", "Remark2", 100, True, False, False, False, True, False)
            GrdColAdd(DGrdLst, "CustId", "Cust. Id", 100, True, False, False, False, True, False)
            GrdColAdd(DGrdLst, "NetDue", "Net Due Amount", 80, True, False, False, False, True, False)
            GrdColAdd(DGrdLst, "TabId", "Id", 100, True, False, False, False, True, False)

            DGrdLst.Columns("BNo").DefaultCellStyle.Format = "N0"
            DGrdLst.Columns("Sel").Resizable = DataGridViewTriState.False
            ' Freezing CustNm also freezes every column to its left (Sel, BDt, BNo), so they stay
            ' in view during horizontal scrolling.
            DGrdLst.Columns("CustNm").Frozen = True
            Call DGridSkin(DGrdLst)

            ' The map has one entry per grid column, with a second index from 0 to 2. Slots 1 to
            ' 15 line up with grid columns BDt to RCity, for example slot 10 is BClr. Slot 0 (Sel)
            ' and slots 16 to 20 stay unset.
            ReDim QryColArr(DGrdLst.Columns.Count - 1, 2)
            SetQueryFields(1, "Bdate", "D"c, "Date")
            SetQueryFields(2, "BNo", "C"c, "Invoice No")
            SetQueryFields(3, "Name", "C"c, "Name")
            SetQueryFields(4, "BTotal", "N"c, "Gross Particulars Total")
            SetQueryFields(5, "BtotTax", "N"c, "Service Tax Value")
            SetQueryFields(6, "BAddAmt", "N"c, "Add (if any)")
            SetQueryFields(7, "BLessAmt", "N"c, "Less (if any)")
            SetQueryFields(8, "BRndOff", "N"c, "Rounded Off")
            SetQueryFields(9, "BNetAmt", "N"c, "Invoice Amount")
            SetQueryFields(10, "ClrB", "N"c, "Payment Status (1. Clear, 2. Partly, 3. Due)")
            SetQueryFields(11, "ClrAmt", "N"c, "Clear Amount")
            SetQueryFields(12, "ClrSTax", "N"c, "Clear S.Tax")
            SetQueryFields(13, "BSTxRate", "N"c, "Rate")
            SetQueryFields(14, "RArea", "C"c, "Area")
            SetQueryFields(15, "RCity", "C"c, "City")
        End If

        If DGrdLst.Rows.Count > 0 Then DGrdLst.Rows.Clear()
        ' The first four characters of the combo text become the year, so a value such as
        ' "2015-16" gives 2015.
        IYr = Mid(CmbSelYr.Text, 1, 4)

        Try
            ' An empty RetQueryStr means no filter. The default query joins each bill to its party
            ' for name, area and city. It sorts by date, then by the numeric value of BNo, so "10"
            ' follows "9".
            If RetQueryStr = "" Then
                CmdStr = "Select A.Name,A.RArea,A.RCity,B.* from BillMast as B,Assessee as A where B.CmpId = " & CompId & " and A.TabId = B.PartyId" & _
                            " and BYear = '" & IYr & "' ORDER BY BDATE, VAL(BNO)"
                BCmd = New OleDbCommand(CmdStr, MDIBill.MastCn)
            Else
                ' These replacements turn codes 1/2/3 into stored values: Cleared, Partly (NO with
                ' some amount cleared) and Due (NO with nothing cleared). The match is literal, so
                ' only the exact spacing "ClrB = n" is rewritten. The result is written back, and
                ' on a later call the codes are already gone.
                RetQueryStr = RetQueryStr.Replace("ClrB = 1", "ClrB = 'YES'")
                RetQueryStr = RetQueryStr.Replace("ClrB = 2", "ClrB = 'NO' and ClrAmt > 0")
                RetQueryStr = RetQueryStr.Replace("ClrB = 3", "ClrB = 'NO' and ClrAmt = 0")
                BCmd = New OleDbCommand(RetQueryStr, MDIBill.MastCn)
            End If
            Try
                ' If the command fails, the query conditions are cleared and the text in CmdStr
                ' runs instead. CmdStr is assigned only on the default branch above. A second
                ' failure falls to the outer Catch.
                BDr = BCmd.ExecuteReader
            Catch : FrmQuery.ClearAllConditions() : BCmd = New OleDbCommand(CmdStr, MDIBill.MastCn) : BDr = BCmd.ExecuteReader : End Try
            ' The rows were cleared above, so after each Rows.Add(1) the new row sits at index i.
            i = 0
            While BDr.Read
                DGrdLst.Rows.Add(1)
                DGrdLst.Rows(i).Cells("BDt").Value = GetDateInEntryFormat(BDr("BDate"), True)
                DGrdLst.Rows(i).Cells("BNo").Value = BDr("BNo")

                ' For example, NetDue 500 with ClrAmt 200 gives Partly, and NetDue 500 with ClrAmt
                ' 0 gives Due. Val treats empty text as 0, so a row that is not YES with NetDue 0
                ' leaves BClr blank.
                Dim TStr As String = BDr("ClrB").ToString
                If TStr = "YES" Then
                    DGrdLst.Rows(i).Cells("BClr").Value = "Cleared"
                Else
                    If Val(BDr("NetDue").ToString) > 0 Then
                        If Val(BDr("ClrAmt").ToString) > 0 Then
                            DGrdLst.Rows(i).Cells("BClr").Value = "Partly"
                        Else
                            DGrdLst.Rows(i).Cells("BClr").Value = "Due"
                        End If
                    End If
                End If

                DGrdLst.Rows(i).Cells("CustNm").Value = BDr("Name").ToString
                DGrdLst.Rows(i).Cells("RArea").Value = BDr("RArea").ToString
                DGrdLst.Rows(i).Cells("GrsTot").Value = BDr("BTotal").ToString
                DGrdLst.Rows(i).Cells("TotTx").Value = BDr("BTotTax").ToString
                DGrdLst.Rows(i).Cells("RndOff").Value = BDr("BRndOff").ToString
                DGrdLst.Rows(i).Cells("AddOth").Value = BDr("BAddAmt").ToString
                DGrdLst.Rows(i).Cells("LessOth").Value = BDr("BLessAmt").ToString
                DGrdLst.Rows(i).Cells("NetTot").Value = BDr("BNetAmt").ToString
                DGrdLst.Rows(i).Cells("ClrAmt").Value = BDr("ClrAmt").ToString
                DGrdLst.Rows(i).Cells("ClrSTax").Value = BDr("ClrSTax").ToString
                DGrdLst.Rows(i).Cells("STxRate").Value = BDr("BSTxRate").ToString
                DGrdLst.Rows(i).Cells("RCity").Value = BDr("RCity").ToString
                DGrdLst.Rows(i).Cells("Rem1").Value = BDr("Rem1").ToString
                DGrdLst.Rows(i).Cells("Rem2").Value = BDr("Rem2").ToString
                DGrdLst.Rows(i).Cells("CustId").Value = BDr("PartyId").ToString
                DGrdLst.Rows(i).Cells("NetDue").Value = BDr("NetDue").ToString

                DGrdLst.Rows(i).Cells("TabId").Value = BDr("tabid")
                ' Each reloaded row takes its check state from ChkAll, so select-all carries over
                ' a refresh.
                DGrdLst.Rows(i).Cells("Sel").Value = ChkAll.Checked
                ' This test relies on the status text set above. Only fully cleared invoices get
                ' the tint.
                If DGrdLst.Rows(i).Cells("BClr").Value = "Cleared" Then
                    DGrdLst.Rows(i).DefaultCellStyle.BackColor = Color.Honeydew
                End If
                i = i + 1
            End While
            ' The row count decides the buttons and search box, so an empty result disables
            ' modify, remove, payment and print together.
            If DGrdLst.Rows.Count > 0 Then
                BtnMod.Enabled = True
                BtnRem.Enabled = True
                BtnPayment.Enabled = True
                BtnPrnt.Enabled = True
                BtnTblPrnt.Enabled = True
                BtnShowTot.Visible = True
                TxtSearch.Enabled = True
            Else
                BtnMod.Enabled = False
                BtnRem.Enabled = False
                BtnPayment.Enabled = False
                BtnPrnt.Enabled = False
                BtnTblPrnt.Enabled = False
                BtnShowTot.Visible = False
                TxtSearch.Enabled = False
            End If
        Catch ex As Exception
            ' Err.Description carries the same exception as ex. Any failure ends the fill at the
            ' current row, and rows already added stay in the grid.
            MsgBox("fillgrid : " & Err.Description)
        End Try
        DGrdLst.Focus()
    End Sub
End Class
