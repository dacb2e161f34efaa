' Fills the invoice register grid for the selected year, listing each bill with its customer,
' amounts and payment status. RegFillGrid optionally rebuilds the grid columns and the query-field
' table first. It then runs either a default company-and-year query or the stored RetQueryStr
' against MDIBill.MastCn, reading through BDr and adding one row per accepted record. EntType
' decides which columns and buttons show and whether cleared bills are skipped. Callers pass
' ColAdd = True on the first fill, so that the columns named in the row loop and QryColArr exist
' before any later refresh.
Partial Public Class BillInv
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ColAdd only controls the column and query-field rebuild; every call clears and refills the
    ''' rows and resets the button states.
    ''' </summary>
    Public Sub RegFillGrid(Optional ByVal ColAdd As Boolean = False)
        Dim i As Integer
        Dim upd As Boolean
        Dim Cnt As Integer

        If ColAdd Then
            If DGrdLst.Columns.Count > 0 Then DGrdLst.Columns.Clear()
            GrdColAdd(DGrdLst, "Sel", " ", 30, True, True, False, False, False, True)
            GrdColAdd(DGrdLst, "BDt", "Date", 70, True, True, True, True, True, False)
            GrdColAdd(DGrdLst, "BNo", "Invoice No", 80, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "BClr", "Payment Status", 60, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "CustNm", "Name", 150, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "NetDue", "Net Due Amount", 80, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "GrsTot", "Amount Charged", 80, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "STxRate", "%age Tax", 60, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "TotTx", "Serv.Tax Value", 80, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "RndOff", "Round Off", 50, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "AddOth", "Add (if any)", 60, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "LessOth", "Less (if any)", 60, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "NetTot", "Invoice Amount", 80, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "ClrAmt", "Received Amount", 80, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "ClrSTax", "Serv.Tax Recieved", 80, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "NetDue2", "Net Due Amount", 80, False, True, False, True, True, False)
            GrdColAdd(DGrdLst, "RArea", "Area", 100, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "RCity", "City", 100, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "Rem1", "Remark1", 100, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "Rem2", "Remark2", 100, True, True, False, True, True, False)
            GrdColAdd(DGrdLst, "CustId", "Cust. Id", 100, True, False, False, False, True, False)
            GrdColAdd(DGrdLst, "TabId", "Id", 100, True, False, False, False, True, False)
            ' A frozen DataGridView column also freezes every column to its left, so Sel, Date and
            ' Invoice No stay in view while the amount columns scroll.
            DGrdLst.Columns("BNo").Frozen = True
            ' The tax registers hide both net-due columns and the remarks, leaving the tax
            ' figures; the cells are still filled below.
            If (EntType = SERVTAXREG) Or (EntType = GSTTAXREG) Then
                DGrdLst.Columns("NetDue").Visible = False
                DGrdLst.Columns("NetDue2").Visible = False
                DGrdLst.Columns("Rem1").Visible = False
                DGrdLst.Columns("Rem2").Visible = False
            End If
            DGridSkin(DGrdLst)

            ' QryColArr gets one row per grid column and three slots per row, which SetQueryFields
            ' fills with a database field, a type letter and a caption.
            ReDim QryColArr(DGrdLst.Columns.Count - 1, 2)
            SetQueryFields(1, "Bdate", "D", "Date")
            SetQueryFields(2, "BNo", "C", "Invoice NO")
            ' The three numbered status codes in this caption are the values that the ClrB
            ' replacements below turn into real column conditions.
            SetQueryFields(3, "ClrB", "N", "Payment Status (1. Clear, 2. Partly, 3. Due)")
            SetQueryFields(4, "Name", "C", "Name")
            SetQueryFields(5, "NetDue", "N", "Net Due Amount")
            SetQueryFields(6, "BTotal", "N", "Amount Charged")
            SetQueryFields(7, "BSTxRate", "N", "%age Tax")
            SetQueryFields(8, "BtotTax", "N", "Service Tax Value")
            SetQueryFields(9, "BRndOff", "N", "Rounded Off")
            SetQueryFields(10, "BAddAmt", "N", "Add (if any)")
            SetQueryFields(11, "BLessAmt", "N", "Less (if any)")
            SetQueryFields(12, "BNetAmt", "N", "Invoice Amount")
            SetQueryFields(13, "ClrAmt", "N", "Recieved Amount")
            SetQueryFields(14, "ClrSTax", "N", "Serv.Tax Recieved")
            SetQueryFields(15, "NetDue", "N", "Net Due Amount")
            SetQueryFields(16, "RArea", "C", "Area")
            SetQueryFields(17, "RCity", "C", "City")
            SetQueryFields(18, "Rem1", "C", "Remark1")
            SetQueryFields(19, "Rem2", "C", "Remark2")
        End If
        ' Rows are cleared before filling so that row index i, which starts at 0, lines up with
        ' the rows added in the loop.
        If DGrdLst.Rows.Count > 0 Then DGrdLst.Rows.Clear()

        ' The first four characters of the year selector are converted to the integer Cnt, which
        ' the default query matches against BYear as text.
        Cnt = Mid(CmbSelYr.Text, 1, 4)

        Try
            ' With no stored query, bills are joined to their party in Assessee and sorted by
            ' date, then by the numeric value of the invoice number, so that bill 10 follows bill
            ' 9.
            If RetQueryStr = "" Then
                CmdStr = "Select A.Name,A.RArea,A.RCity,B.* from BillMast as B,Assessee as A where B.CmpId = " & _
                        CompId & " and A.TabId = B.PartyId and BYear = '" & Cnt & "'" & _
                        " ORDER BY BDATE, VAL(BNO)"
                BCmd = New OleDb.OleDbCommand(CmdStr, MDIBill.MastCn)
            Else
                ' A stored query can compare ClrB with the numeric codes 1, 2 or 3. These
                ' replacements turn the codes into the stored YES/NO flag, and for NO they also
                ' test ClrAmt, so code 2 keeps part-paid bills and code 3 keeps bills with nothing
                ' received.
                RetQueryStr = RetQueryStr.Replace("ClrB = 1", "ClrB = 'YES'")
                RetQueryStr = RetQueryStr.Replace("ClrB = 2", "ClrB = 'NO' and ClrAmt > 0")
                RetQueryStr = RetQueryStr.Replace("ClrB = 3", "ClrB = 'NO' and ClrAmt = 0")
                BCmd = New OleDb.OleDbCommand(RetQueryStr, MDIBill.MastCn)
            End If
            Try
                BDr = BCmd.ExecuteReader
            Catch
            End Try

            ' i counts only the rows actually added, so skipped records leave no gaps in the grid.
            i = 0
            While BDr.Read
                upd = True
                ' The outstanding register leaves out bills whose ClrB is YES; every other
                ' register shows all records.
                If (EntType = OUTSTANDINGREG) And BDr("ClrB").ToString = "YES" Then upd = False
                If upd Then
                    DGrdLst.Rows.Add(1)

                    DGrdLst.Rows(i).Cells("BDt").Value = GetDateInEntryFormat(BDr("BDate"), True)
                    DGrdLst.Rows(i).Cells("BNo").Value = BDr("BNo").ToString
                    Dim CTyp As String = BDr("ClrB").ToString
                    If CTyp = "YES" Then
                        DGrdLst.Rows(i).Cells("BClr").Value = "Cleared"
                    Else
                        ' A bill that is not cleared is Partly paid when both NetDue and ClrAmt
                        ' are positive. For example, NetDue 500 and ClrAmt 200 give Partly, while
                        ' ClrAmt 0 gives Due. If NetDue is zero or negative, the status cell stays
                        ' blank.
                        If Val(BDr("NetDue").ToString) > 0 Then
                            If Val(BDr("ClrAmt").ToString) > 0 Then
                                DGrdLst.Rows(i).Cells("BClr").Value = "Partly"
                            Else
                                DGrdLst.Rows(i).Cells("BClr").Value = "Due"
                            End If
                        End If
                    End If
                    DGrdLst.Rows(i).Cells("CustNm").Value = BDr("Name").ToString
                    DGrdLst.Rows(i).Cells("Netdue").Value = BDr("Netdue").ToString
                    DGrdLst.Rows(i).Cells("GrsTot").Value = BDr("BTotal").ToString
                    DGrdLst.Rows(i).Cells("STxRate").Value = BDr("BSTxRate").ToString
                    DGrdLst.Rows(i).Cells("TotTx").Value = BDr("BTotTax").ToString
                    DGrdLst.Rows(i).Cells("RndOff").Value = BDr("BRndOff").ToString
                    DGrdLst.Rows(i).Cells("AddOth").Value = BDr("BAddAmt").ToString
                    DGrdLst.Rows(i).Cells("LessOth").Value = BDr("BLessAmt").ToString
                    DGrdLst.Rows(i).Cells("NetTot").Value = BDr("BNetAmt").ToString
                    DGrdLst.Rows(i).Cells("ClrAmt").Value = BDr("ClrAmt").ToString
                    DGrdLst.Rows(i).Cells("ClrSTax").Value = BDr("ClrSTax").ToString
                    ' NetDue2 repeats the NetDue value as a second copy at the right-hand end of
                    ' the amount columns.
                    DGrdLst.Rows(i).Cells("Netdue2").Value = BDr("Netdue").ToString
                    DGrdLst.Rows(i).Cells("RArea").Value = BDr("RArea").ToString
                    DGrdLst.Rows(i).Cells("RCity").Value = BDr("RCity").ToString
                    DGrdLst.Rows(i).Cells("Rem1").Value = BDr("Rem1").ToString
                    DGrdLst.Rows(i).Cells("Rem2").Value = BDr("Rem2").ToString
                    DGrdLst.Rows(i).Cells("CustId").Value = BDr("PartyId").ToString
                    ' CustId and TabId are grid columns set up above as not visible; they keep the
                    ' party and bill keys for later actions on the selected row.
                    DGrdLst.Rows(i).Cells("TabId").Value = BDr("tabid")

                    i = i + 1
                End If
            End While

            ' The register view hides the entry buttons and moves the payment button into the
            ' print button's place; the tax registers also hide the payment button.
            BtnNew.Visible = False
            BtnMod.Visible = False
            BtnRem.Visible = False
            BtnPrnt.Visible = False
            BtnPayment.Left = BtnPrnt.Left
            If (EntType = SERVTAXREG) Or (EntType = GSTTAXREG) Then BtnPayment.Visible = False

            ' Payment, table print and search are available only when at least one row was added.
            If DGrdLst.Rows.Count > 0 Then
                BtnPayment.Enabled = True
                BtnTblPrnt.Enabled = True
                TxtSearch.Enabled = True
            Else
                BtnPayment.Enabled = False
                BtnTblPrnt.Enabled = False
                TxtSearch.Enabled = False
            End If


        Catch
            ' Any failure while querying or filling is shown as a message box prefixed with the
            ' method name, and the grid keeps the rows added so far.
            MsgBox("fillgrid : " & Err.Description)
        End Try

        ' Focus returns to the grid whether the fill succeeded or not.
        DGrdLst.Focus()
    End Sub

End Class
