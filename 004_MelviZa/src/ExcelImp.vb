' Imports a dealer's sales or purchase data from an Excel workbook into that dealer's Access
' database, after making sure a fixed set of rate-based commodity rows exists in the yearly
' commodity master. Loading the form seeds those master rows and opens the dealer connection cn.
' The import button opens the workbook, shows its header for confirmation, then runs the party
' step, the commodity step and the transaction step in that order, because the transaction step
' looks up party and commodity ids through binding sources the earlier steps fill. Each step picks
' a new id as the last row's id plus one, then moves past any id already in use, keeping the
' running number in a form field. GetMVal turns the period selection into a month range that
' decides which sheet rows are imported and which stored rows may be removed.
Imports System.Data
Imports System.Data.OleDb

Public Class ExcelImp
    ''' <summary>
    ''' Month range of the chosen period, set by GetMVal; SalesAdd and PurchaseAdd import or delete
    ''' only rows whose month lies in frmonth..tomonth inclusive. Both are 0 when no period is
    ''' selected, so no month matches.
    ''' </summary>
    Private frmonth, tomonth, yrmonth As Integer
    ''' <summary>
    ''' Connection to the dealer's Assesses_master.mdb, opened in Load and given to every table
    ''' adapter; released when the form closes.
    ''' </summary>
    Private cn As New OleDbConnection
    Dim app As Excel.Application
    Dim workbook As Excel._Workbook
    ''' <summary>
    ''' Worksheets 1 to 5 of the opened workbook: sheet 1 holds the header shown before import,
    ''' sheet 2 party names, sheet 3 commodities, sheet 4 invoices and sheet 5 invoice commodity
    ''' lines.
    ''' </summary>
    Dim worksheet1 As Excel._Worksheet
    Dim worksheet2 As Excel._Worksheet
    Dim worksheet3 As Excel._Worksheet
    Dim worksheet4 As Excel._Worksheet
    Dim worksheet5 As Excel._Worksheet
    Dim cl2 As New Class1
    ''' <summary>
    ''' Separate connection and data objects for the yearly commodity_master.mdb, used only by
    ''' ComDefault and AddComtoMaster.
    ''' </summary>
    Dim mcomcn As New OleDbConnection
    Dim mcomcmd As New OleDbCommand
    Dim mcomda As New OleDbDataAdapter
    Dim mcomds As New DataSet
    Dim mcombi As New BindingSource
    'COMMODITY ADD
    Dim NewCNo, CellRow As Integer
    'COMMODITY ADD

    Const LF As String = vbCrLf


    ''' <summary>
    ''' Releases the dealer connection and hands control back to the Assesses form, reopening its
    ''' data import menu with the Excel item selected.
    ''' </summary>
    Private Sub ExcelImp_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        cn.Dispose()
        cn.Close()

        Assesses.Enabled = True
        Assesses.DATAIMPORTToolStripMenuItem.ShowDropDown()
        Assesses.EXCELSHEETMELVIZAToolStripMenuItem.Select()
    End Sub

    Private Sub ExcelImp_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' For quarterly returns the period list is filled in the same order as GetMVal's quarterly
        ' cases, so index 0 is Apr-Jun and index 3 is Jan-Mar.
        If Assessessel.rettype = 2 Then
            Me.Label1.Text = "QUARTER"
            Me.ComboBox1.Items.Add("Apr-Jun")
            Me.ComboBox1.Items.Add("Jul-Sep")
            Me.ComboBox1.Items.Add("Oct-Dec")
            Me.ComboBox1.Items.Add("Jan-Mar")
        End If
        ' Runs before the dealer connection opens; it works only on the yearly commodity master
        ' and closes its own connection.
        ComDefault() 'DEFAULT RECORD ADD


        ' The path is built as data directory, Data, year, dealer id, then the file name, e.g.
        ' <dir>\Data\<year>\<id>\Assesses_master.mdb.
        cn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & CStr(StartFrm.yr) & "\" & Assessessel.id & "\Assesses_master.mdb"
        cn.Open()
        StartFrm.rsize.ChangeScreen(Me, StartFrm.StrDataDir)
        Me.CenterToScreen()
        Me.ComboBox2.Focus()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        OpenFileDialog1.DefaultExt = "xls"
        ' Index 1 of ComboBox2 means sales; any other index, including no selection, is handled as
        ' purchase, matching the branch in Button2_Click.
        If ComboBox2.SelectedIndex = 1 Then
            OpenFileDialog1.FileName = "SALES.xls"
        Else
            OpenFileDialog1.FileName = "PURCHASE.xls"
        End If
        OpenFileDialog1.InitialDirectory = StartFrm.StrDataDir
        ' The dialog result is not checked here; Button2_Click tests that the path in TextBox1
        ' exists before importing.
        OpenFileDialog1.ShowDialog()
        TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' TO import data from Excel Sheet
        If My.Computer.FileSystem.FileExists(TextBox1.Text) Then
            Label5.Enabled = True
            Label5.BringToFront()
            ' Workbooks.Add with a file path creates a new workbook based on that file, so the
            ' chosen file itself is not modified.
            app = New Excel.ApplicationClass
            Dim workbooks As Excel.Workbooks = app.Workbooks
            workbook = workbooks.Add(TextBox1.Text)
            worksheet1 = workbook.Worksheets(1)
            ' Sheet 1 cells B2 to B5 give dealer name, TIN, return type and serial number; they
            ' are only shown for confirmation and are not compared with the selected dealer.
            Dim fname As String = IIf(Not IsDBNull(worksheet1.Cells(2, "B").value2), worksheet1.Cells(2, "B").value2, "")
            Dim ftin As String = IIf(Not IsDBNull(worksheet1.Cells(3, "B").value2), worksheet1.Cells(3, "B").value2, "")
            Dim frettype As String = IIf(Not IsDBNull(worksheet1.Cells(4, "B").value2), worksheet1.Cells(4, "B").value2, "")
            Dim fid As String = IIf(Not IsDBNull(worksheet1.Cells(5, "B").value2), worksheet1.Cells(5, "B").value2, "")
            If MsgBox("DATA IN SELECTED FILE IS FOR >" & vbCrLf & vbCrLf & "DEALER NAME    : " & fname & vbCrLf & vbCrLf & "TIN NUMBER     : " & ftin & vbCrLf & vbCrLf & "RETURN TYPE    : " & frettype & vbCrLf & vbCrLf & "MELVIZA SRNO  : " & fid & vbCrLf & vbCrLf & "Want to Proceed ?", MsgBoxStyle.YesNo) = MsgBoxResult.Yes Then
                ' Sheets 2 to 5 are read by index, so the workbook needs at least five sheets in
                ' this order.
                worksheet2 = workbook.Worksheets(2)
                worksheet3 = workbook.Worksheets(3)
                worksheet4 = workbook.Worksheets(4)
                worksheet5 = workbook.Worksheets(5)
                ' Order matters: the party and commodity steps fill the customer or supplier and
                ' commodity binding sources that the transaction step searches, so parties and
                ' commodities new in this workbook already have ids when invoices are added.
                If ComboBox2.SelectedIndex = 1 Then
                    CustomerAdd()
                    CommodityAdd(1)
                    SalesAdd()
                Else
                    SupplierAdd()
                    CommodityAdd(2)
                    PurchaseAdd()
                End If
                Label5.SendToBack()
                Label5.Enabled = False
                Button1.BringToFront()
                MsgBox("DATA IMPORT SUCCESSFULLY !")
            End If
            ComboBox2.Focus()
        Else
            MsgBox("File Not Available !")
            Me.TextBox1.Focus()
        End If
        ' Hides the busy label on every path, including a declined confirmation or a missing file.
        Label5.SendToBack()
        Label5.Enabled = False
        Button1.BringToFront()
    End Sub

    'CUSTOMER ADD

    Public Sub CustomerAdd()
        ' Loads every customer so the binding source can be searched for existing ids and names.
        CustomerTableAdapter.Connection = cn
        CustomerTableAdapter.Fill(Me.CustomerDS.customer)

        ' Starting id is the CustId of the last row plus one; e.g. a last row holding 10 gives 11,
        ' and an empty table gives 1.
        If CustomerBindingSource.Count > 0 Then
            CustomerBindingSource.MoveLast()
            NewCNo = Val(Me.CustomerDS.Tables(0).Rows(CustomerBindingSource.Position)("CustId")) + 1
        Else
            NewCNo = 1
        End If

        ' Moves NewCNo upward until no customer has it, since the last row need not hold the
        ' largest id; e.g. with 11 and 12 already used, 11 becomes 13.
        CustCheckNo()

        While True
            CustomerBindingSource.MoveFirst()
            If CustomerBindingSource.Find("CustId", NewCNo) <> -1 Then
                NewCNo = NewCNo + 1
            Else
                Exit While
            End If
        End While

        ' Party rows start at row 3 of sheet 2, with the name in column A and the TIN in column B.
        CellRow = 3

        While True
            Dim rname As String = worksheet2.Cells(CellRow, "A").value2
            Dim rtin As String = worksheet2.Cells(CellRow, "B").value2
            rname = IIf(Not IsDBNull(rname), rname, "")
            rtin = IIf(Not IsDBNull(rtin), rtin, "")
            ' The first blank name ends the step, so rows after a gap are never read.
            If rname = "" Then
                Exit Sub
            End If
            CustomerBindingSource.MoveFirst()
            ' A name already in the table is skipped, so rerunning the import adds no second
            ' customer of that name; matching is by name only.
            If Not CustomerBindingSource.Find("Name", rname) <> -1 Then
                Try
                    Me.CustomerTableAdapter.Insert(Assessessel.id, NewCNo, rname, rtin, " ", " ", " ", " ")
                    ' Refilling after each insert lets later Find calls see the new name and id;
                    ' NewCNo advances only after a successful insert, so a failed row uses up no
                    ' id.
                    Me.CustomerTableAdapter.Fill(Me.CustomerDS.customer)
                    NewCNo = NewCNo + 1
                    CustCheckNo()
                Catch ex As Exception
                    ' The error is shown and the loop carries on with the next row.
                    MsgBox(Err.Description)
                End Try
            End If

            CellRow = CellRow + 1
        End While
    End Sub

    ''' <summary>
    ''' Rescans from the first row each time and stops at the first NewCNo value not used as a
    ''' CustId.
    ''' </summary>
    Sub CustCheckNo()
        While True
            CustomerBindingSource.MoveFirst()
            If CustomerBindingSource.Find("CustId", NewCNo) <> -1 Then
                NewCNo = NewCNo + 1
            Else
                Exit Sub
            End If
        End While
    End Sub

    'CUSTOMER ADD
    'SUPPLIER ADD

    Public Sub SupplierAdd()
        ' Same flow as CustomerAdd for the supplier table, reading names and TINs from sheet 2
        ' columns A and B from row 3.
        SupplierTableAdapter.Connection = cn
        SupplierTableAdapter.Fill(Me.SupplierDS.supplier)

        If SupplierBindingSource.Count > 0 Then
            SupplierBindingSource.MoveLast()
            NewCNo = Val(Me.SupplierDS.Tables(0).Rows(SupplierBindingSource.Position)("SuplId")) + 1
        Else
            NewCNo = 1
        End If

        SulpCheckNo()

        CellRow = 3

        While True
            Dim rname As String = worksheet2.Cells(CellRow, "A").value2
            Dim rtin As String = worksheet2.Cells(CellRow, "B").value2
            rname = IIf(Not IsDBNull(rname), rname, "")
            rtin = IIf(Not IsDBNull(rtin), rtin, "")
            If rname = "" Then
                Exit Sub
            End If
            SupplierBindingSource.MoveFirst()
            ' Suppliers are matched by name only; names already present are skipped.
            If Not SupplierBindingSource.Find("Name", rname) <> -1 Then
                Try
                    Me.SupplierTableAdapter.Insert(Assessessel.id, NewCNo, rname, rtin, " ", "  ", " ", " ")
                    Me.SupplierTableAdapter.Fill(Me.SupplierDS.supplier)
                    NewCNo = NewCNo + 1
                    SulpCheckNo()
                Catch ex As Exception
                    MsgBox(Err.Description)
                End Try
            End If

            CellRow = CellRow + 1
        End While
    End Sub

    ''' <summary>
    ''' Same free-id search as CustCheckNo, over the SuplId column.
    ''' </summary>
    Sub SulpCheckNo()
        While True
            SupplierBindingSource.MoveFirst()
            If SupplierBindingSource.Find("SuplId", NewCNo) <> -1 Then
                NewCNo = NewCNo + 1
            Else
                Exit Sub
            End If
        End While
    End Sub

    'SUPPLIER ADD

    'COMMODITY ADD


    Public Sub CommodityAdd(ByVal Gflag As Integer)
        ' Gflag is 1 when called for sales and 2 for purchases; it is passed as the last insert
        ' value and compared with an existing row's spoptn column.
        CommoditiesTableAdapter.Connection = cn
        CommoditiesTableAdapter.Fill(Me.CommDs.commodities)

        If CommoditiesBindingSource.Count > 0 Then
            CommoditiesBindingSource.MoveLast()
            ' Same starting rule as CustomerAdd, taken from the commodity Id column.
            Dim nid As Integer = Val(Me.CommDs.Tables(0).Rows(CommoditiesBindingSource.Position)("Id")) + 1
            NewCNo = nid
        Else
            NewCNo = 1
        End If

        CommCheckNo()

        Dim r As Integer

        r = 3
        While True
            ' Sheet 3 rows from row 3 give the commodity name in column A and a rate in column B;
            ' a blank name ends the step.
            Dim rname As String = worksheet3.Cells(r, "A").value2
            Dim rtin As Double = worksheet3.Cells(r, "B").value2
            rname = IIf(Not IsDBNull(rname), rname, "")
            rtin = IIf(Not IsDBNull(rtin), Val(rtin), 0)
            Dim comrcode As String
            Dim nid As Integer
            ' The rate picks the fixed master code, e.g. 12.5 gives 4990; a rate not in
            ' GetRefCode's list gives 0.
            comrcode = GetRefCode(rtin)

            If rname = "" Then
                Exit Sub
            End If
            Dim addn As Boolean = True

            CommoditiesBindingSource.MoveFirst()
            ' Find returns only the first row with this name, so only that row's spoptn is
            ' compared; the commodity is skipped when it matches Gflag, otherwise another row with
            ' the same name is added.
            nid = CommoditiesBindingSource.Find("ComPrn", rname)
            If nid <> -1 Then
                If CommDs.Tables(0).Rows(nid)("spoptn") = Gflag Then
                    addn = False
                End If
            End If

            If addn = True Then
                Try
                    ' NewCNo becomes the commodity's Id, which SalesAdd and PurchaseAdd later look
                    ' up by name for each invoice line.
                    CommoditiesTableAdapter.Insert(comrcode, rname, Assessessel.id, " ", rtin, NewCNo, Gflag)
                    CommoditiesTableAdapter.Fill(Me.CommDs.commodities)
                    NewCNo = NewCNo + 1
                    CommCheckNo()
                Catch ex As Exception
                    MsgBox(Err.Description)
                End Try
            End If

            r = r + 1
        End While
    End Sub

    ''' <summary>
    ''' Free-id search over the commodity Id column, as in CustCheckNo.
    ''' </summary>
    Sub CommCheckNo()
        While True
            CommoditiesBindingSource.MoveFirst()
            If CommoditiesBindingSource.Find("Id", NewCNo) <> -1 Then
                NewCNo = NewCNo + 1
            Else
                Exit Sub
            End If
        End While
    End Sub

    'COMMODITITY ADD

    'SALES ADD

    Sub SalesAdd()
        ' Next SaleId to assign; each imported invoice takes the current value, then it rises by
        ' one.
        Dim salecnewid As Integer
        ' GetMVal runs before the delete prompt so frmonth and tomonth reflect the chosen period.
        GetMVal()
        SalesTableAdapter.Connection = cn
        Me.SalesTableAdapter.Fill(Me.SaleDs.sales)
        Me.Sales_commTableAdapter.Connection = cn
        Me.Sales_commTableAdapter.Fill(Me.SalecomDs.sales_comm)

        If SalesBindingSource.Count > 0 Then
            ' Default button is No. Yes deletes every stored sale whose month lies in the period,
            ' with its commodity lines, before anything new is added.
            If MsgBox("Would You Like to Remove Any Data for Selected Period, if Available ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                Dim si As Integer
                Dim dval As String
                For si = 0 To SalesBindingSource.Count - 1
                    If Not IsDBNull(Me.SaleDs.Tables(0).Rows(si)("Date")) Then
                        ' Stored dates are read as dd/MM/yyyy, so characters 4 and 5 are the
                        ' month; e.g. 15/07/yyyy gives 7, which falls in a quarter of 7 to 9.
                        dval = Val(Mid(Me.SaleDs.Tables(0).Rows(si)("Date"), 4, 2))
                        If dval >= frmonth And dval <= tomonth Then
                            ' Commodity lines are removed before their sale row. The deletes go
                            ' straight to the database, so the dataset rows indexed by si stay in
                            ' place until the refill below.
                            Me.Sales_commTableAdapter.Deleteall(Me.SaleDs.Tables(0).Rows(si)("SaleId"))
                            Me.SalesTableAdapter.DeleteQuery(Me.SaleDs.Tables(0).Rows(si)("SaleId"))
                        End If
                    End If
                Next
                SalesTableAdapter.Connection = cn
                Me.SalesTableAdapter.Fill(Me.SaleDs.sales)
                Me.Sales_commTableAdapter.Connection = cn
                Me.Sales_commTableAdapter.Fill(Me.SalecomDs.sales_comm)
            End If
        End If

        ' Ids are worked out after any deletion, from the refilled tables.
        If SalesBindingSource.Count > 0 Then
            SalesBindingSource.MoveLast()
            salecnewid = Val(Me.SaleDs.Tables(0).Rows(SalesBindingSource.Position)("SaleId")) + 1
        Else
            salecnewid = 1
        End If
        SaleCheckNo()

        ' SaleComId is the next goodid for a commodity line, found the same way: last row plus
        ' one, then past any value in use.
        If SalescommBindingSource.Count > 0 Then
            SalescommBindingSource.MoveLast()
            SaleComId = Val(Me.SalecomDs.Tables(0).Rows(SalescommBindingSource.Position)("goodid")) + 1
        Else
            SaleComId = 1
        End If
        ' GetMVal only reads the combo and return type, so this call leaves the range unchanged.
        GetMVal()
        SaleComCheckNo()
        Dim r As Integer

        r = 3
        While True
            ' Sheet 4 is read row by row from row 3: B is the invoice number, C the date, D the
            ' party name, E the kind and F to H numbers; A, B and C must all be filled.
            Dim rcomrate As String = IIf(Not IsDBNull(worksheet4.Cells(r, "A").value2), worksheet4.Cells(r, "A").value2, "")
            Dim rinvno As String = IIf(Not IsDBNull(worksheet4.Cells(r, "B").value2), worksheet4.Cells(r, "B").value2, "")
            ' A cell that is not a date becomes an empty string, which ends the loop; real dates
            ' are put in dd/MM/yyyy form so the month can be cut out by position.
            Dim rdate As String = Format(IIf(IsDate(worksheet4.Cells(r, "C").value2), worksheet4.Cells(r, "C").value2, ""), "dd/MM/yyyy")
            Dim rname As String = IIf(Not IsDBNull(worksheet4.Cells(r, "D").value2), worksheet4.Cells(r, "D").value2, "")
            Dim rsalekind As String = IIf(Not IsDBNull(worksheet4.Cells(r, "E").value2), worksheet4.Cells(r, "E").value2, "")
            Dim ramount As Double = IIf(Not IsDBNull(worksheet4.Cells(r, "F").value2), Val(worksheet4.Cells(r, "F").value2), 0)
            Dim rcomamt As Double = IIf(Not IsDBNull(worksheet4.Cells(r, "G").value2), Val(worksheet4.Cells(r, "G").value2), 0)
            Dim rsername As Double = IIf(Not IsDBNull(worksheet4.Cells(r, "H").value2), Val(worksheet4.Cells(r, "H").value2), 0)
            ' The first row with a blank date, invoice number or column A ends the import; rows
            ' outside the period are skipped but reading goes on.
            If rdate = "" Or rinvno = "" Or rcomrate = "" Then
                Exit While
            Else
                Dim mval, newcustflag As Integer
                Dim tmpdate As String
                ' E.g. 03/10/yyyy gives 10, so the invoice is imported only when the period covers
                ' month 10.
                mval = Val(Mid(rdate, 4, 2))

                If mval >= frmonth And mval <= tomonth Then
                    tmpdate = Class1.cls2.retmdy(rdate)
                    newcustflag = 0
                    CustomerBindingSource.MoveFirst()
                    ' The party id comes from the customer table that CustomerAdd filled, matched
                    ' by name; an unknown name stores 0.
                    Dim custpos As Integer = CustomerBindingSource.Find("Name", rname)
                    If custpos <> -1 Then
                        newcustflag = Me.CustomerDS.Tables(0).Rows(custpos)("CustId")
                    End If
                    Try
                        ' Both the dd/MM/yyyy date and the retmdy result are stored, along with
                        ' the month number mval.
                        SalesTableAdapter.Insert(Assessessel.id, salecnewid, rinvno, rdate, rname, rsalekind, ramount, mval, newcustflag, rcomamt, rsername, tmpdate)
                        Me.SalesTableAdapter.Fill(Me.SaleDs.sales)
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try


                    'FILL SALES COMMODITIES VALUE
                    Dim i As Integer
                    ' Sheet 5 is rescanned from row 3 for each invoice, at most to row 1000; its
                    ' first blank column A ends the scan, and rows whose column A equals this
                    ' invoice number become its lines.
                    For i = 3 To 1000
                        Dim comname As String = IIf(Not IsDBNull(worksheet5.Cells(i, "A").value2), worksheet5.Cells(i, "A").value2, "")
                        If comname = "" Then
                            Exit For
                        End If
                        If comname = rinvno Then
                            Dim comdes As String = IIf(Not IsDBNull(worksheet5.Cells(i, "C").value2), worksheet5.Cells(i, "C").value2, "")
                            Dim comamt As Double = IIf(Not IsDBNull(worksheet5.Cells(i, "D").value2), Val(worksheet5.Cells(i, "D").value2), 0)
                            Dim comtax As Double = IIf(Not IsDBNull(worksheet5.Cells(i, "E").value2), Val(worksheet5.Cells(i, "E").value2), 0)
                            Dim comsertax As Double = IIf(Not IsDBNull(worksheet5.Cells(i, "F").value2), Val(worksheet5.Cells(i, "F").value2), 0)
                            Dim comscomm As Double = IIf(Not IsDBNull(worksheet5.Cells(i, "G").value2), Val(worksheet5.Cells(i, "G").value2), 0)

                            CommoditiesBindingSource.MoveFirst()
                            Dim ncode As String = 0
                            ' The line's code is the Id of the first commodity with the same name
                            ' in the table CommodityAdd filled, or 0 if none matches.
                            Dim comf As Integer = CommoditiesBindingSource.Find("ComPrn", comdes)
                            If comf <> -1 Then
                                ncode = CommDs.Tables(0).Rows(comf)("Id")
                            End If

                            ' Lines with a blank description are skipped and use no goodid.
                            If comdes <> "" Then
                                Try
                                    ' salecnewid ties each line to the sale row inserted above;
                                    ' SaleComId advances even when this insert fails.
                                    Me.Sales_commTableAdapter.Insert(Assessessel.id, SaleComId, comdes, comamt, comtax, comsertax, salecnewid, comscomm, ncode)
                                    Me.Sales_commTableAdapter.Fill(Me.SalecomDs.sales_comm)
                                Catch ex As Exception
                                    MsgBox(Err.Description)
                                End Try
                                SaleComId = SaleComId + 1
                                SaleComCheckNo()
                            End If
                        End If
                    Next
                    salecnewid = salecnewid + 1
                    SaleCheckNo()
                End If

            End If
            r = r + 1
        End While
    End Sub


    Dim SaleComId As Integer
    ''' <summary>
    ''' Advances SaleComId until no stored commodity line uses it as goodid.
    ''' </summary>
    Sub SaleComCheckNo()
        While True
            Me.SalescommBindingSource.MoveFirst()
            If Me.SalescommBindingSource.Find("goodid", SaleComId) <> -1 Then
                SaleComId = SaleComId + 1
            Else
                Exit Sub
            End If
        End While
    End Sub

    ''' <summary>
    ''' Steps NewCNo past every SaleId already in the sales table.
    ''' </summary>
    Sub SaleCheckNo()
        While True
            Me.SalesBindingSource.MoveFirst()
            If Me.SalesBindingSource.Find("SaleId", NewCNo) <> -1 Then
                NewCNo = NewCNo + 1
            Else
                Exit Sub
            End If
        End While
    End Sub

    'SALES ADD

    'PURCHASE ADD

    Sub PurchaseAdd()
        ' Same flow as SalesAdd for purchases: the same sheet 4 and sheet 5 layouts, the supplier
        ' table for party ids, and the purchase tables, whose key column is also named SaleId.
        Dim purccnewid As Integer
        GetMVal()
        PurchaseTableAdapter.Connection = cn
        Me.PurchaseTableAdapter.Fill(Me.PurchaseDs.purchase)
        Me.Purchase_commTableAdapter.Connection = cn
        Me.Purchase_commTableAdapter.Fill(Me.PurchcomDs.purchase_comm)

        If PurchaseBindingSource.Count > 0 Then
            ' Default button is No; Yes removes stored purchases, and their commodity lines, whose
            ' month lies in the period.
            If MsgBox("Would You Like to Remove Any Data for Selected Period, if Available ?", MsgBoxStyle.YesNo Or MsgBoxStyle.DefaultButton2) = MsgBoxResult.Yes Then
                Dim si As Integer
                Dim dval As String
                For si = 0 To PurchaseBindingSource.Count - 1
                    If Not IsDBNull(Me.PurchaseDs.Tables(0).Rows(si)("Date")) Then
                        dval = Val(Mid(Me.PurchaseDs.Tables(0).Rows(si)("Date"), 4, 2))
                        If dval >= frmonth And dval <= tomonth Then
                            Me.Purchase_commTableAdapter.Deleteall(Me.PurchaseDs.Tables(0).Rows(si)("SaleId"))
                            Me.PurchaseTableAdapter.DeleteQuery(Me.PurchaseDs.Tables(0).Rows(si)("SaleId"))
                        End If
                    End If
                Next
                PurchaseTableAdapter.Connection = cn
                Me.PurchaseTableAdapter.Fill(Me.PurchaseDs.purchase)
                Me.Purchase_commTableAdapter.Connection = cn
                Me.Purchase_commTableAdapter.Fill(Me.PurchcomDs.purchase_comm)
            End If
        End If

        If PurchaseBindingSource.Count > 0 Then
            PurchaseBindingSource.MoveLast()
            purccnewid = Val(Me.PurchaseDs.Tables(0).Rows(PurchaseBindingSource.Position)("SaleId")) + 1
        Else
            purccnewid = 1
        End If
        PurcCheckNo()

        If PurchasecommBindingSource.Count > 0 Then
            PurchasecommBindingSource.MoveLast()
            PurcComId = Val(Me.PurchcomDs.Tables(0).Rows(PurchasecommBindingSource.Position)("goodid")) + 1
        Else
            PurcComId = 1
        End If
        GetMVal()
        PurcComCheckNo()
        Dim r As Integer

        r = 3
        While True
            Dim rcomrate As String = IIf(Not IsDBNull(worksheet4.Cells(r, "A").value2), worksheet4.Cells(r, "A").value2, "")
            Dim rinvno As String = IIf(Not IsDBNull(worksheet4.Cells(r, "B").value2), worksheet4.Cells(r, "B").value2, "")
            Dim rdate As String = Format(IIf(IsDate(worksheet4.Cells(r, "C").value2), worksheet4.Cells(r, "C").value2, ""), "dd/MM/yyyy")
            Dim rname As String = IIf(Not IsDBNull(worksheet4.Cells(r, "D").value2), worksheet4.Cells(r, "D").value2, "")
            Dim rsalekind As String = IIf(Not IsDBNull(worksheet4.Cells(r, "E").value2), worksheet4.Cells(r, "E").value2, "")
            Dim ramount As Double = IIf(Not IsDBNull(worksheet4.Cells(r, "F").value2), Val(worksheet4.Cells(r, "F").value2), 0)
            Dim rcomamt As Double = IIf(Not IsDBNull(worksheet4.Cells(r, "G").value2), Val(worksheet4.Cells(r, "G").value2), 0)
            Dim rsername As Double = IIf(Not IsDBNull(worksheet4.Cells(r, "H").value2), Val(worksheet4.Cells(r, "H").value2), 0)
            If rdate = "" Or rinvno = "" Or rcomrate = "" Then
                Exit While
            Else
                Dim mval, newcustflag As Integer
                Dim tmpdate As String
                mval = Val(Mid(rdate, 4, 2))
                If mval >= frmonth And mval <= tomonth Then
                    tmpdate = Class1.cls2.retmdy(rdate)
                    newcustflag = 0
                    SupplierBindingSource.MoveFirst()
                    ' The party id comes from the supplier table that SupplierAdd filled; 0 when
                    ' no name matches.
                    Dim suplpos As Integer = SupplierBindingSource.Find("Name", rname)
                    If suplpos <> -1 Then
                        newcustflag = Me.SupplierDS.Tables(0).Rows(suplpos)("SuplId")
                    End If
                    Try
                        PurchaseTableAdapter.Insert(Assessessel.id, purccnewid, rinvno, rdate, rname, rsalekind, ramount, mval, newcustflag, rcomamt, rsername, tmpdate)
                        Me.PurchaseTableAdapter.Fill(Me.PurchaseDs.purchase)
                    Catch ex As Exception
                        MsgBox(Err.Description)
                    End Try


                    'FILL PURCHASE COMMODITIES VALUE
                    Dim i As Integer
                    For i = 3 To 1000
                        Dim comname As String = IIf(Not IsDBNull(worksheet5.Cells(i, "A").value2), worksheet5.Cells(i, "A").value2, "")
                        If comname = "" Then
                            Exit For
                        End If
                        If comname = rinvno Then

                            Dim comdes As String = IIf(Not IsDBNull(worksheet5.Cells(i, "C").value2), worksheet5.Cells(i, "C").value2, "")
                            Dim comamt As Double = IIf(Not IsDBNull(worksheet5.Cells(i, "D").value2), Val(worksheet5.Cells(i, "D").value2), 0)
                            Dim comtax As Double = IIf(Not IsDBNull(worksheet5.Cells(i, "E").value2), Val(worksheet5.Cells(i, "E").value2), 0)
                            Dim comsertax As Double = IIf(Not IsDBNull(worksheet5.Cells(i, "F").value2), Val(worksheet5.Cells(i, "F").value2), 0)
                            Dim comssamt As Double = IIf(Not IsDBNull(worksheet5.Cells(i, "G").value2), Val(worksheet5.Cells(i, "G").value2), 0)

                            CommoditiesBindingSource.MoveFirst()
                            Dim ncode As String = 0
                            Dim comf As Integer = CommoditiesBindingSource.Find("ComPrn", comdes)
                            If comf <> -1 Then
                                ncode = CommDs.Tables(0).Rows(comf)("Id")
                            End If

                            If comdes <> "" Then
                                Try
                                    ' purccnewid ties the line to the purchase just inserted;
                                    ' PurcComId advances even when the insert fails.
                                    Me.Purchase_commTableAdapter.Insert(Assessessel.id, PurcComId, comdes, comamt, comtax, comsertax, purccnewid, comssamt, ncode)
                                    Me.Purchase_commTableAdapter.Fill(Me.PurchcomDs.purchase_comm)
                                Catch ex As Exception
                                    MsgBox(Err.Description)
                                End Try
                                PurcComId = PurcComId + 1
                                PurcComCheckNo()
                            End If
                        End If
                    Next
                    purccnewid = purccnewid + 1
                    PurcCheckNo()
                End If
            End If
            r = r + 1
        End While
    End Sub


    Dim PurcComId As Integer
    ''' <summary>
    ''' Advances PurcComId until no stored purchase commodity line uses it as goodid.
    ''' </summary>
    Sub PurcComCheckNo()
        While True
            Me.PurchasecommBindingSource.MoveFirst()
            If Me.PurchasecommBindingSource.Find("goodid", PurcComId) <> -1 Then
                PurcComId = PurcComId + 1
            Else
                Exit Sub
            End If
        End While
    End Sub

    ''' <summary>
    ''' Steps NewCNo past every SaleId already in the purchase table.
    ''' </summary>
    Sub PurcCheckNo()
        While True
            Me.PurchaseBindingSource.MoveFirst()
            If Me.PurchaseBindingSource.Find("SaleId", NewCNo) <> -1 Then
                NewCNo = NewCNo + 1
            Else
                Exit Sub
            End If
        End While
    End Sub


    'PURCHASE ADD

    Sub GetMVal()
        ' The index maps onto an April to March year: with monthly returns (rettype 1) index 0 is
        ' April, 8 is December and 9 is January; otherwise each index is a quarter, e.g. index 1
        ' gives 7 to 9.
        Dim monid As Integer = Me.ComboBox1.SelectedIndex
        If Assessessel.rettype = 1 Then 'Monthly Return Value
            Select Case monid
                Case 0
                    frmonth = 4
                    tomonth = 4
                    yrmonth = StartFrm.yr
                Case 1
                    frmonth = 5
                    tomonth = 5
                    yrmonth = StartFrm.yr
                Case 2
                    frmonth = 6
                    tomonth = 6
                    yrmonth = StartFrm.yr
                Case 3
                    frmonth = 7
                    tomonth = 7
                    yrmonth = StartFrm.yr
                Case 4
                    frmonth = 8
                    tomonth = 8
                    yrmonth = StartFrm.yr
                Case 5
                    frmonth = 9
                    tomonth = 9
                    yrmonth = StartFrm.yr
                Case 6
                    frmonth = 10
                    tomonth = 10
                    yrmonth = StartFrm.yr
                Case 7
                    frmonth = 11
                    tomonth = 11
                    yrmonth = StartFrm.yr
                Case 8
                    frmonth = 12
                    tomonth = 12
                    yrmonth = StartFrm.yr
                Case 9
                    frmonth = 1
                    tomonth = 1
                    ' January to March fall in the next calendar year, so yrmonth is StartFrm.yr
                    ' plus one.
                    yrmonth = StartFrm.yr + 1
                Case 10
                    frmonth = 2
                    tomonth = 2
                    yrmonth = StartFrm.yr + 1
                Case 11
                    frmonth = 3
                    tomonth = 3
                    yrmonth = StartFrm.yr + 1
                ' No selection (index -1) gives 0 to 0, which no month matches, so nothing is
                ' imported or deleted.
                Case Else
                    frmonth = 0
                    tomonth = 0
                    yrmonth = StartFrm.yr
            End Select
        Else
            ' Quarter ranges follow the list order built in ExcelImp_Load.
            Select Case monid
                Case 0
                    frmonth = 4
                    tomonth = 6
                    yrmonth = StartFrm.yr
                Case 1
                    frmonth = 7
                    tomonth = 9
                    yrmonth = StartFrm.yr
                Case 2
                    frmonth = 10
                    tomonth = 12
                    yrmonth = StartFrm.yr
                Case 3
                    frmonth = 1
                    tomonth = 3
                    yrmonth = StartFrm.yr + 1
                Case Else
                    frmonth = 0
                    tomonth = 0
                    yrmonth = StartFrm.yr
            End Select
        End If
    End Sub


    Sub ComDefault()
        Try
            ' The master file is per year, not per dealer: <dir>\Data\<year>\commodity_master.mdb.
            mcomcn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\commodity_master.mdb"
            mcomcn.Open()
            mcomcmd = New OleDbCommand
            mcomda = New OleDbDataAdapter
            mcomds = New DataSet
            mcombi = New BindingSource
            mcomcmd.Connection = mcomcn
            mcomcmd.CommandText = "select * from commodity_master"
            mcomcmd.ExecuteNonQuery()
            mcomda.SelectCommand = mcomcmd
            mcomda.Fill(mcomds, "commodity_master")
            mcombi.DataSource = mcomds
            mcombi.DataMember = "commodity_master"
        Catch ex As Exception
            MsgBox(Err.Description)
            MsgBox("Commodity Master Connection Error !")
        End Try
        Dim i, rval As Integer
        ' Checks that each code from 4987 to 5000 exists in the master; any error inside the loop
        ' is swallowed and stops it, leaving later codes unchecked.
        Try
            For i = 4987 To 5000
                mcombi.MoveFirst()
                'CHECK THE SETTED DEFAULT NO IS IS EXIST OR NOT
                rval = mcombi.Find("comid", i)
                If rval = -1 Then
                    ' AddComtoMaster reuses mcomcmd and its open connection, so it has to run
                    ' before the disposal below.
                    AddComtoMaster(i)
                End If
            Next
        Catch ex As Exception
        End Try
        mcomcmd.Dispose()
        mcomda.Dispose()
        mcomds.Dispose()
        mcombi.Dispose()
        mcomcn.Dispose()
        mcomcn.Close()
    End Sub

    Sub AddComtoMaster(ByVal comnewid As Integer)
        ' Inserts the fixed row for one code from 4987 to 5000; the rate in each row matches the
        ' rate GetRefCode maps to that code, e.g. 4990 holds 12.5. Errors are ignored.
        Try
            Select Case comnewid
                Case 4987
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','TAX FREE COMMODITY',0,'TF', 1)"
                Case 4988
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','1% COMMODITY',1,'TAX', 2)"
                Case 4989
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','4% COMMODITY',4,'TAX', 2)"
                Case 4990
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','12.5% COMMODITY',12.5,'TAX', 2)"
                Case 4991
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','13% COMMODITY',13,'TAX', 2)"
                Case 4992
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','15% COMMODITY',15,'TAX', 2)"
                Case 4993
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','16% COMMODITY',16,'TAX', 2)"
                Case 4994
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','20% COMMODITY',20,'TAX', 2)"
                Case 4995
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','24% COMMODITY',24,'TAX', 2)"
                Case 4996
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','25% COMMODITY',25,'TAX', 2)"
                Case 4997
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','26% COMMODITY',26,'TAX', 2)"
                Case 4998
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','30% COMMODITY',30,'TAX', 2)"
                Case 4999
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','38% COMMODITY',38,'TAX', 2)"
                Case 5000
                    mcomcmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','60% COMMODITY',60,'TAX', 2)"
            End Select
            mcomcmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Maps a rate to its fixed master code; a rate not listed, such as 5, leaves the function at
    ''' its Integer default of 0.
    ''' </summary>
    Function GetRefCode(ByVal comrate As Double) As Integer
        Select Case comrate
            Case 0
                GetRefCode = 4987
            Case 1
                GetRefCode = 4988
            Case 4
                GetRefCode = 4989
            Case 12.5
                GetRefCode = 4990
            Case 13
                GetRefCode = 4991
            Case 15
                GetRefCode = 4992
            Case 16
                GetRefCode = 4993
            Case 20
                GetRefCode = 4994
            Case 24
                GetRefCode = 4995
            Case 25
                GetRefCode = 4996
            Case 26
                GetRefCode = 4997
            Case 30
                GetRefCode = 4998
            Case 38
                GetRefCode = 4999
            Case 60
                GetRefCode = 5000
        End Select
    End Function

    Private Sub ComboBox2_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox2.DropDownClosed
        ' Copies the chosen item into the text once the list closes.
        Me.ComboBox2.Text = Me.ComboBox2.SelectedItem
    End Sub

    Private Sub ComboBox2_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox2.KeyPress
        ' Space opens the list and Enter moves on, giving the keyboard path ComboBox2, ComboBox1,
        ' TextBox1, then Button2 through TextBox1's LostFocus.
        If Asc(e.KeyChar) = Keys.Space Then
            Me.ComboBox2.DroppedDown = True
        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            Me.ComboBox1.Focus()
        End If
    End Sub


    Private Sub ComboBox1_DropDownClosed(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.DropDownClosed
        Me.ComboBox1.Text = Me.ComboBox1.SelectedItem
    End Sub

    Private Sub ComboBox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles ComboBox1.KeyPress
        If Asc(e.KeyChar) = Keys.Space Then
            Me.ComboBox1.DroppedDown = True
        End If
        If Asc(e.KeyChar) = Keys.Enter Then
            Me.TextBox1.Focus()
        End If
    End Sub

    Private Sub TextBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles TextBox1.LostFocus
        ' Leaving the file box by any route moves focus to the import button.
        Me.Button2.Focus()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Re-enables the Assesses form before closing; FormClosing then does the same and releases
        ' the connection.
        Assesses.Enabled = True
        Me.Close()
    End Sub
End Class
