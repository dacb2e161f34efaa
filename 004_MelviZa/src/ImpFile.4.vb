' Imports commodity sale or purchase lines from SDF, text or dBASE files into the program's
' tables. The field values for the current line (party name, goods, value, tax, total, rates and
' ids) must be set before each InsRec call. InsRec then creates the customer or supplier if it is
' new, ensures the commodity exists through CommodityAdd, stores the line and adds it to running
' totals. GetMVal turns the period chosen in ComboBox1 into a month range, and DBFCon opens a
' chosen .dbf file through ODBC. ComDefault seeds the commodity master with the fixed rate rows
' 4987–5000, which is the same range GetRefCode maps tax rates to.
Imports System.Data.OleDb
Imports system.Globalization
Imports Microsoft.Office.Interop
Imports System.Data.Odbc
Partial Public Class ImpFile
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Used as the commodities adapter's connection on every CommodityAdd call.
    ''' </summary>
    Dim Cn As New OleDbConnection
    ''' <summary>
    ''' ValGoods, Tx and Tot hold the current line's goods value, tax and total. Gbill, Gtx and Gtot
    ''' add these up across every InsRec call and are never reset in this code.
    ''' </summary>
    Dim ValGoods, Tx, Tot, perc, Gtot, Gbill, Gtx As Double
    Dim InvNo, CustNm, RcNo, Goods As String
    ''' <summary>
    ''' Set by GetMVal: first and last month of the chosen period and its calendar year.
    ''' </summary>
    Dim frmonth, tomonth, yrmonth As Integer
    Dim Rate As Double
    Dim Saleid, goodid, id As Integer
    ''' <summary>
    ''' Kept as Object and only advanced by CommCheckNo until it matches no commodity Id.
    ''' </summary>
    Dim NewCNo As Object
    Dim CRate As Double
    ''' <summary>
    ''' Built, used and disposed within one ComDefault call; AddComtoMaster reuses the command and
    ''' connection while they are open.
    ''' </summary>
    Dim McomCn As New OleDbConnection, McomCmd As OleDbCommand, McomDa As OleDbDataAdapter, McomDs As DataSet, McomBi As BindingSource
    ''' <summary>
    ''' Created by DBFCon, which leaves the connection open after it returns.
    ''' </summary>
    Dim DBFCn As New OdbcConnection, DBFCmd As OdbcCommand, DBFDa As OdbcDataAdapter, DBFDs As DataSet, DBFBi As BindingSource

    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents Purchase_commTableAdapter As MelviZa.purchcomDsTableAdapters.purchase_commTableAdapter
    Friend WithEvents Sales_commTableAdapter As MelviZa.SalecomDsTableAdapters.sales_commTableAdapter
    Friend WithEvents CommDs As MelviZa.commDs
    Friend WithEvents CommoditiesBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CommoditiesTableAdapter As MelviZa.commDsTableAdapters.commoditiesTableAdapter
    Friend WithEvents CustomerDS As MelviZa.customerDS
    Friend WithEvents CustomerBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents CustomerTableAdapter As MelviZa.customerDSTableAdapters.customerTableAdapter
    Friend WithEvents SupplierDS As MelviZa.supplierDS
    Friend WithEvents SupplierBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents SupplierTableAdapter As MelviZa.supplierDSTableAdapters.supplierTableAdapter
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog

    ''' <summary>
    ''' Stores one imported line. Party and commodity are created first so the later lookups and
    ''' inserts can see them. The grand totals are updated whether or not the line was stored.
    ''' </summary>
    Public Sub InsRec()
        ' Any failing lookup or insert is skipped and execution carries on at the next statement,
        ' so the totals are still added after an error.
        On Error Resume Next
        Dim i As Integer = -1
        If ComboBox2.SelectedIndex = 1 Then
            i = CustomerBindingSource.Find("name", CustNm)  'check customer already existed
            If i = -1 Then 'add customer code
                ' ccode is text, but the + 1 below adds numerically and converts back. For
                ' example, a last custid of 7 gives 8, and if 8 is taken the loop tries 9, and so
                ' on. With no customers the code stays 1.
                Dim ccode As String = 1
                CustomerBindingSource.MoveLast()
                If CustomerBindingSource.Count > 0 Then
                    ccode = Val(CustomerDS.Tables(0).Rows(CustomerBindingSource.Position)("custid")) + 1
                    Do
                        i = CustomerBindingSource.Find("custid", ccode)
                        If i = -1 Then
                            Exit Do
                        End If
                        ccode = ccode + 1
                    Loop While i <> -1
                End If
                ' The remaining four fields are stored blank. The refill is needed so that later
                ' Find calls see the new customer.
                CustomerTableAdapter.InsertQuery(Assessessel.id, ccode, CustNm, RcNo, "", "", "", "")
                CustomerTableAdapter.Fill(CustomerDS.customer)
            End If

        ElseIf ComboBox2.SelectedIndex = 0 Then
            i = SupplierBindingSource.Find("name", CustNm) 'check supplier already existed
            If i = -1 Then 'add supplier code
                Dim ccode As String = 1
                SupplierBindingSource.MoveLast()
                If SupplierBindingSource.Count > 0 Then
                    ' Same numbering as for customers, using suplid. For example, a last suplid of
                    ' 12 gives 13 unless 13 already exists.
                    ccode = Val(SupplierDS.Tables(0).Rows(SupplierBindingSource.Position)("suplid")) + 1
                    Do
                        i = SupplierBindingSource.Find("suplid", ccode)
                        If i = -1 Then
                            Exit Do
                        End If
                        ccode = ccode + 1
                    Loop While i <> -1
                End If
                SupplierTableAdapter.InsertQuery(Assessessel.id, ccode, CustNm, RcNo, "", "", "", "")
                SupplierTableAdapter.Fill(SupplierDS.supplier)
            End If
        End If
        ' Runs before the lookup so a commodity created just now already has a comid to find.
        CommodityAdd()
        i = -1
        i = CommoditiesBindingSource.Find("ComPrn", Goods)
        ' When the name is not found, goodid keeps the value from the previous call.
        If i <> -1 Then goodid = IIf(i <> -1, CommDs.Tables(0).Rows(i)("comid"), 0)
        perc = Rate
        ' A line is stored only when its value, total and invoice number are all present.
        If ValGoods <> 0 And Tot <> 0 And InvNo <> "" Then
            ' For SDF imports the first and last characters are dropped before storing (comma text has
            ' its quotes removed as it is split). A 6-character value keeps its middle 4.
            If FileFlg = 1 Then Goods = Mid(Goods, 2, Goods.Length - 2)
            ' Index 1 writes a sale. Any other index, including no selection, writes a purchase,
            ' although a party is created only for index 0 or 1.
            If ComboBox2.SelectedIndex = 1 Then
                Sales_commTableAdapter.InsertQuery(Assessessel.id, Saleid, _
                Goods, ValGoods, Tx, Tot, id, perc, goodid)
            Else
                Purchase_commTableAdapter.InsertQuery(Assessessel.id, Saleid, Goods, _
                ValGoods, Tx, Tot, id, perc, goodid)
            End If
        End If
        Gbill = Gbill + ValGoods
        Gtx = Gtx + Tx
        Gtot = Gtot + Tot
    End Sub
    ''' <summary>
    ''' Translates the ComboBox1 index into frmonth, tomonth and yrmonth. The year runs from April
    ''' to March.
    ''' </summary>
    Public Sub GetMVal()
        Dim mssel As Integer = -1
        mssel = ComboBox1.SelectedIndex
        ' Return type 1 uses twelve monthly choices and any other type uses four quarters. For
        ' example, monthly index 9 gives January of StartFrm.yr + 1, and quarterly index 2 gives
        ' months 10 to 12 of StartFrm.yr.
        If Assessessel.rettype = 1 Then
            Select Case mssel
                Case 0
                    frmonth = 4 : tomonth = 4 : yrmonth = StartFrm.yr
                Case 1
                    frmonth = 5 : tomonth = 5 : yrmonth = StartFrm.yr
                Case 2
                    frmonth = 6 : tomonth = 6 : yrmonth = StartFrm.yr
                Case 3
                    frmonth = 7 : tomonth = 7 : yrmonth = StartFrm.yr
                Case 4
                    frmonth = 8 : tomonth = 8 : yrmonth = StartFrm.yr
                Case 5
                    frmonth = 9 : tomonth = 9 : yrmonth = StartFrm.yr
                Case 6
                    frmonth = 10 : tomonth = 10 : yrmonth = StartFrm.yr
                Case 7
                    frmonth = 11 : tomonth = 11 : yrmonth = StartFrm.yr
                Case 8
                    frmonth = 12 : tomonth = 12 : yrmonth = StartFrm.yr
                Case 9
                    frmonth = 1 : tomonth = 1 : yrmonth = StartFrm.yr + 1
                Case 10
                    frmonth = 2 : tomonth = 2 : yrmonth = StartFrm.yr + 1
                Case 11
                    frmonth = 3 : tomonth = 3 : yrmonth = StartFrm.yr + 1
                ' An index outside the list, or no selection (-1), gives month 0 for both ends.
                Case Else
                    frmonth = 0 : tomonth = 0 : yrmonth = StartFrm.yr
            End Select
        Else
            Select Case mssel
                Case 0
                    frmonth = 4 : tomonth = 6 : yrmonth = StartFrm.yr
                Case 1
                    frmonth = 7 : tomonth = 9 : yrmonth = StartFrm.yr
                Case 2
                    frmonth = 10 : tomonth = 12 : yrmonth = StartFrm.yr
                Case 3
                    frmonth = 1 : tomonth = 3 : yrmonth = StartFrm.yr + 1
                Case Else
                    frmonth = 0 : tomonth = 0 : yrmonth = StartFrm.yr
            End Select
        End If
    End Sub
    ''' <summary>
    ''' Splits the selected path into folder and table name, then loads the whole table into DBFDs
    ''' and binds DBFBi to it.
    ''' </summary>
    Public Sub DBFCon()
        Dim tbnm As String
        Dim tbsp As Integer
        Dim i, k As Integer
        k = 0
        Dim fldr As String
        ' Each backslash moves tbsp to the 1-based position just after it. For "C:\data\sales.dbf"
        ' the last backslash is at index 7, so tbsp becomes 9 and tbnm becomes "sales.dbf". The
        ' path must contain a backslash for tbsp to be a valid start.
        For i = 0 To TextBox1.Text.Length - 1
            If Mid(TextBox1.Text, i + 1, 1) = "\" Then
                k = 0
                tbsp = 2
                tbsp = i + 2
                k = k + 1
            End If
            If i = TextBox1.Text.Length - 1 Then
                tbnm = Mid(TextBox1.Text, tbsp, TextBox1.Text.Length)
            End If
        Next
        ' Keeps everything before the file name, including the trailing backslash; in the example
        ' this is "C:\data\".
        fldr = Mid(TextBox1.Text, 1, TextBox1.Text.Length - tbnm.Length)
        Dim strconn As String = "Dsn=dBASE Files;dbq=" & fldr & ";driverid=533;maxbuffersize=2048;pagetimeout=5"
        DBFCn.ConnectionString = strconn
        DBFCn.Open()
        ' Cuts the name at its first dot after the first character, so "sales.dbf" becomes
        ' "sales". A name with no dot gives a negative length.
        tbnm = Mid(tbnm, 1, tbnm.IndexOf(".", 1))
        DBFCmd = New OdbcCommand
        DBFDa = New OdbcDataAdapter
        DBFDs = New DataSet
        DBFBi = New BindingSource
        DBFCmd.Connection = DBFCn
        DBFCmd.CommandText = "select * from " & tbnm
        ' The select runs here and then again when the adapter fills the dataset.
        DBFCmd.ExecuteNonQuery()
        DBFDa.SelectCommand = DBFCmd
        DBFDa.Fill(DBFDs, tbnm)
        DBFBi.DataSource = DBFDs
        DBFBi.DataMember = tbnm
    End Sub
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Clearing the name first means a cancelled dialog leaves TextBox1 empty.
        OpenFileDialog1.FileName = ""
        If FileFlg = 1 Then
            OpenFileDialog1.Filter = "SDF (*.sdf)|*.sdf|All files (*.*)|*.*"
        ElseIf FileFlg = 2 Then
            OpenFileDialog1.Filter = "Text files (*.txt)|*.txt|All files (*.*)|*.*"
        ElseIf FileFlg = 3 Then
            OpenFileDialog1.Filter = "Database files (*.dbf)|*.dbf|All files (*.*)|*.*"
        End If
        OpenFileDialog1.ShowDialog()
        TextBox1.Text = OpenFileDialog1.FileName
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Adds Goods to the commodities table under the next Id when no row with that ComPrn exists.
    ''' Empty Goods adds nothing.
    ''' </summary>
    Public Sub CommodityAdd()
        CommoditiesTableAdapter.Connection = Cn
        CommoditiesTableAdapter.Fill(CommDs.commodities)
        Dim i, cmpid As Integer
        Dim vnm, comcde As String
        Dim sflag As Boolean
        Dim cid As Integer = 1
        If CommoditiesBindingSource.Count > 0 Then
            CommoditiesBindingSource.MoveLast()
            ' The next Id is the last row's Id plus one, or 1 when the table is empty.
            cid = Val(CommDs.Tables(0).Rows(CommoditiesBindingSource.Position)("Id")) + 1
            CommCheckNo()
        End If
        vnm = Goods
        vnm = IIf(Not IsDBNull(vnm), vnm, "")
        CRate = IIf(Not IsDBNull(CRate), Val(CRate), 0)
        ' A rate not listed in GetRefCode yields 0.
        comcde = GetRefCode(CRate)
        If vnm = "" Then
        Else
            CommoditiesBindingSource.MoveFirst()
            i = CommoditiesBindingSource.Find("ComPrn", vnm)
            If i = -1 Then
                ' Inserts the rate code, name, assessee id, a blank field, the rate, the new Id
                ' and a flag of 1. The refill lets later Find calls see the row.
                CommoditiesTableAdapter.Insert(comcde, vnm, Assessessel.id, " ", CRate, cid, 1)
                CommoditiesTableAdapter.Fill(CommDs.commodities)
                cid = cid + 1
                CommCheckNo()
            End If
        End If
    End Sub
    ''' <summary>
    ''' Moves NewCNo up one at a time until no commodity has that Id. It loops for as long as
    ''' matches are found.
    ''' </summary>
    Sub CommCheckNo()
        While (True)
            CommoditiesBindingSource.MoveFirst()
            If CommoditiesBindingSource.Find("Id", NewCNo) = -1 Then
                Exit Sub
            End If
            NewCNo += 1
        End While
    End Sub
    ''' <summary>
    ''' Opens the yearly commodity_master.mdb under StartFrm.StrDataDir and loads it. Then it adds
    ''' each of the ids 4987–5000 that is not already present.
    ''' </summary>
    Public Sub ComDefault()
        Try
            McomCn.ConnectionString = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & StartFrm.StrDataDir & "\Data\" & StartFrm.yr & "\commodity_master.mdb"
            McomCn.Open()
            McomCmd = New OleDbCommand
            McomDa = New OleDbDataAdapter
            McomDs = New DataSet
            McomBi = New BindingSource
            McomCmd.Connection = McomCn
            McomCmd.CommandText = "select * from commodity_master"
            McomCmd.ExecuteNonQuery()
            McomDa.SelectCommand = McomCmd
            McomDa.Fill(McomDs, "commodity_master")
            McomBi.DataSource = McomDs
            McomBi.DataMember = "commodity_master"
        Catch
            ' Load failures are reported to the user, but the loop and the disposal below still
            ' run.
            MsgBox(Err.Description)
            MsgBox("Commodity Master Connection Error !")
        End Try
        Try
            Dim a, b As Integer
            ' These ids are the rows GetRefCode returns, so they must stay in step with both
            ' methods.
            For a = 4987 To 5000
                McomBi.MoveFirst()
                b = McomBi.Find("comid", a)
                If b = -1 Then AddComtoMaster(a)
            Next
        Catch ex As Exception
        End Try
        ' Runs after both Try blocks, so the objects are released even when adding rows failed.
        McomCmd.Dispose()
        McomDa.Dispose()
        McomDs.Dispose()
        McomBi.Dispose()
        McomCn.Dispose()
        McomCn.Close()
    End Sub
    ''' <summary>
    ''' Inserts one fixed rate row through the already open McomCmd. Errors are swallowed. An id
    ''' outside 4987–5000 leaves the previous command text in place.
    ''' </summary>
    Public Sub AddComtoMaster(ByVal comnewid As Integer)
        Try
            Select Case comnewid
                Case 4987
                    ' Columns are positional: id, a blank, the description, the rate percent, a
                    ' type text and a class number. The tax-free row uses 'TF' and 1, and every
                    ' taxed row uses 'TAX' and 2.
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','TAX FREE COMMODITY',0,'TF', 1)"
                Case 4988
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','1% COMMODITY',1,'TAX', 2)"
                Case 4989
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','4% COMMODITY',4,'TAX', 2)"
                Case 4990
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','12.5% COMMODITY',12.5,'TAX', 2)"
                Case 4991
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','13% COMMODITY',13,'TAX', 2)"
                Case 4992
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','15% COMMODITY',15,'TAX', 2)"
                Case 4993
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','16% COMMODITY',16,'TAX', 2)"
                Case 4994
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','20% COMMODITY',20,'TAX', 2)"
                Case 4995
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','24% COMMODITY',24,'TAX', 2)"
                Case 4996
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','25% COMMODITY',25,'TAX', 2)"
                Case 4997
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','26% COMMODITY',26,'TAX', 2)"
                Case 4998
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','30% COMMODITY',30,'TAX', 2)"
                Case 4999
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','38% COMMODITY',38,'TAX', 2)"
                Case 5000
                    McomCmd.CommandText = "insert into commodity_master values(" & comnewid & ",' ','60% COMMODITY',60,'TAX', 2)"
            End Select
            McomCmd.ExecuteNonQuery()
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Maps a tax rate to its commodity_master id. The match is exact, so 12.5 gives 4990 but
    ''' 12.50001 gives 0, the default for any unlisted rate.
    ''' </summary>
    Public Function GetRefCode(ByVal comrate As Double) As Integer
        Dim refcode As Integer
        Select Case comrate
            Case 0 : refcode = 4987
            Case 1 : refcode = 4988
            Case 4 : refcode = 4989
            Case 12.5 : refcode = 4990
            Case 13 : refcode = 4991
            Case 15 : refcode = 4992
            Case 16 : refcode = 4993
            Case 20 : refcode = 4994
            Case 24 : refcode = 4995
            Case 25 : refcode = 4996
            Case 26 : refcode = 4997
            Case 30 : refcode = 4998
            Case 38 : refcode = 4999
            Case 60 : refcode = 5000
        End Select
        Return refcode
    End Function

    ''' <summary>
    ''' Swaps the visible panel to Panel2 and puts the cursor in TextBox2.
    ''' </summary>
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        Panel2.Visible = True : Panel1.Visible = False
        Panel2.BringToFront()
        TextBox2.Focus()

    End Sub

End Class
