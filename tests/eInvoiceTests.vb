Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports Xunit

' eInvoice (011): the billing jobs through the program's own forms, started as EASYOFFICE on a data
' path laid out as the start command gives it (the program folder's TAXSupport beside DATA).
Public Class eInvoiceTests
    Implements IDisposable

    ' The program reads and writes dates in the day-first form of the Windows setting it expects
    ' (sShortDate dd/MM/yyyy, seeded by the start); the thread's culture follows it here.
    Private ReadOnly Culture As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture

    Public Sub New()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Threading.Thread.CurrentThread.CurrentCulture = Culture
    End Sub

    ' As the program's start does (My\ApplicationEvents.vb): Mono's late paint message to a
    ' closed MDI child does not end the run (it may come after a test, so this stays).
    Shared Sub New()
        AddHandler Application.ThreadException, Sub(s, e) If Not TypeOf e.Exception Is ObjectDisposedException Then Throw e.Exception
    End Sub

    Private Shared ReadOnly Prog As Assembly = GetType(eInvoice.MDIBill).Assembly

    ' A public field of one of the program's modules (GeneralFun, CreateDB, BillPrnt).
    Private Shared Sub SetGlobal(modName As String, name As String, value As Object)
        Prog.GetType("eInvoice." & modName).GetField(name).SetValue(Nothing, value)
    End Sub

    ' The program's default form instance (My.Forms), which the forms reach each other through.
    Private Shared Function DefaultForm(name As String) As Form
        Dim myProject = Prog.GetType("eInvoice.My.MyProject")
        Dim forms = myProject.GetProperty("Forms", BindingFlags.NonPublic Or BindingFlags.Static).GetValue(Nothing)
        Return CType(forms.GetType().GetProperty(name).GetValue(forms), Form)
    End Function

    ' A control of a form, or one that the form keeps in a field of its own (CustId, PertId).
    Private Shared Function Ctl(frm As Form, name As String) As Control
        Dim found = frm.Controls.Find(name, True)
        If found.Length > 0 Then Return found(0)
        Return CType(frm.GetType().GetField(name, BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(frm), Control)
    End Function

    ' Runs a handler or method of a form as its button or key would.
    Private Shared Function Run(frm As Form, method As String, ParamArray args() As Object) As Object
        Dim m = frm.GetType().GetMethod(method, BindingFlags.Instance Or BindingFlags.Public Or BindingFlags.NonPublic)
        If args.Length = 0 AndAlso m.GetParameters().Length = 2 Then args = {frm, EventArgs.Empty}
        Return m.Invoke(frm, args)
    End Function

    ' Closes each message box that the action shows (Mono's MessageBoxForm) and returns their texts.
    Private Shared Function Messages(action As Action) As List(Of String)
        Dim texts As New List(Of String)
        Dim tmr As New Timer With {.Interval = 200}
        AddHandler tmr.Tick, Sub()
                                 For Each f In Application.OpenForms.Cast(Of Form).Where(Function(x) x.GetType().Name = "MessageBoxForm").ToList()
                                     texts.Add(CStr(f.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(f)))
                                     f.Close()
                                 Next
                             End Sub
        tmr.Start()
        Try
            action()
        Finally
            tmr.Stop()
        End Try
        Return texts
    End Function

    Private Shared Function Query(root As String, sql As String) As DataTable
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "\DATA\Masters.Mdb")
            Dim t As New DataTable
            Call New OleDbDataAdapter(sql, con).Fill(t)
            Return t
        End Using
    End Function

    ' A data path as the start command gives it: a folder of its own with the program folder's support folder
    ' (TAXSupport; GSupport for EASYGST).
    Private Shared Function DataPath(name As String, Optional supportName As String = "TAXSupport") As String
        Dim root = Path.Combine(Path.GetTempPath(), name & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, supportName, "BILLFORM"))
        Dim support = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, supportName)
        For Each f In Directory.GetFiles(support, "*", SearchOption.AllDirectories)
            File.Copy(f, Path.Combine(root, supportName, f.Substring(support.Length + 1)))
        Next
        Return root
    End Function

    ' What MDIBill's start does for "eInvoice.exe 1 <root> 2024" (EASYGST, product 3: GSupport and
    ' GDATA): the paths, then CreateBillTbl (the tables from the support folder's BDATADEF.mdb) and
    ' the default particulars.
    Private Shared Function Start(Optional product As Integer = 1) As String
        Dim supportName = If(product = 3, "GSupport", "TAXSupport")
        Dim root = DataPath("einv", supportName)
        SetGlobal("GeneralFun", "SoftFlg", product)
        SetGlobal("GeneralFun", "CURRFINYEAR", "2024")
        SetGlobal("GeneralFun", "EXEPATH", root)
        SetGlobal("GeneralFun", "DATAPATH", root & If(product = 3, "\GDATA", "\DATA"))
        SetGlobal("GeneralFun", "REPORTPATH", root & "\REPORTS")
        SetGlobal("GeneralFun", "eSUPPORTPATH", root & "\" & supportName)
        SetGlobal("GeneralFun", "CompId", 1)
        Prog.GetType("eInvoice.DateModule").GetMethod("SetSystemDateSeting").Invoke(Nothing, Nothing)
        Dim mdi = CType(DefaultForm("MDIBill"), eInvoice.MDIBill)
        mdi.CreateBillTbl()
        mdi.SetDefaultPart()
        Return root
    End Function

    ' A company through the company master, as a first start opens it; then a customer as the
    ' host program's assessee master holds it.
    Private Shared Function StartWithCompany() As String
        Dim root = Start()
        Dim comp = CType(DefaultForm("CompMast"), eInvoice.CompMast)
        comp.MenuFlg = comp.COMPLOADLIST
        comp.Show()
        Ctl(comp, "TxtAdtNm").Text = "ACME TAX CONSULTANTS"
        Ctl(comp, "TxtAdd1").Text = "12 MG ROAD"
        Ctl(comp, "CmbCity").Text = "MUMBAI"
        Ctl(comp, "TxtServAppl").Text = "YES"
        Ctl(comp, "txtGSTRate").Text = "18"
        Ctl(comp, "TxtInvAutoFrmt").Text = "YES"
        Ctl(comp, "TxtDig").Text = "4"
        Run(comp, "BtnSave_Click")
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "\DATA\Masters.Mdb")
            con.Open()
            Dim cmd As New OleDbCommand("insert into ASSESSEE (TABID, ASSID, NAME, RADD1, RCITY, RSTATE, GSTIN) values (?,?,?,?,?,?,?)", con)
            For Each v In New Object() {1, 1, "SHREE TRADERS", "5 STATION ROAD", "MUMBAI", "MAHARASHTRA", ""}
                cmd.Parameters.AddWithValue("?", v)
            Next
            cmd.ExecuteNonQuery()
        End Using
        Return root
    End Function

    ' A register opened on 2024-2025, as its menu item does.
    Private Shared Function OpenRegister(entType As Func(Of eInvoice.BillInv, Integer)) As eInvoice.BillInv
        Dim inv = CType(DefaultForm("BillInv"), eInvoice.BillInv)
        inv.EntType = entType(inv)
        inv.Show()
        Ctl(inv, "CmbSelYr").Text = "2024-2025"
        Run(inv, "BtnOk_Click")
        Return inv
    End Function

    ' One invoice keyed in as the entry panel takes it: header, then each line (particular id,
    ' amount, taxable YES/NO), then back to the totals and save.
    Private Shared Sub KeyInvoice(inv As eInvoice.BillInv, custName As String, custId As String, ParamArray lines() As String)
        Run(inv, "BtnNew_Click")
        Ctl(inv, "TxtBDate").Text = "05/06/2024"
        Ctl(inv, "TxtCustNm").Text = custName
        Ctl(inv, "CustId").Text = custId
        Run(inv, "TxtBDate_LostFocus")
        For Each ln In lines
            Dim f = ln.Split("|"c)
            Run(inv, "BtnCmAdd_Click")
            Ctl(inv, "TxtPert").Text = "line"
            Ctl(inv, "PertId").Text = f(0)
            Ctl(inv, "TxtPertAmt").Text = f(1)
            Ctl(inv, "TxtSTxAppl").Text = f(2)
            Run(inv, "BtnCmSave_Click")
        Next
        Run(inv, "BtnCmExt_Click")
        Run(inv, "BtnSave_Click")
    End Sub

    ' eInvoice.exe of the program folder under Mono, as the host programs start it.
    Private Shared Function Launch(args As String) As Process
        Dim exe = Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "eInvoice.exe")
        Return Process.Start(New ProcessStartInfo("mono", """" & exe & """ " & args) With {.UseShellExecute = False})
    End Function

    Private Shared Function WaitFor(done As Func(Of Boolean)) As Boolean
        Dim until = Now.AddSeconds(60)
        While Not done() AndAlso Now < until
            Threading.Thread.Sleep(300)
        End While
        Return done()
    End Function

    ' The start takes product, data path ("?" for a space) and year; with none it says "INVALID
    ' ACCESS !" (a message box with only its OK button) and ends when that is answered.
    <Fact>
    Public Sub TheStartTakesProductPathAndYearAndEndsWithoutThem()
        Using p = Launch("")
            Dim ok = ""
            Assert.True(WaitFor(Function()
                                    ok = ePaymentTests.XDo("search --onlyvisible --name ^OK$")
                                    Return ok <> ""
                                End Function), "no message box")
            ePaymentTests.XDo("mousemove --window " & ok.Split(CChar(vbLf)).Last() & " 5 5 click 1")
            Assert.True(p.WaitForExit(30000), "did not end")
        End Using
        Dim root = DataPath("einv ")
        File.Copy(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "winoff.sys"), Path.Combine(root, "winoff.sys"))
        ' The tables are built in the folder of the path, and the default particulars seeded.
        Using p = Launch("1 " & root.Replace(" ", "?") & " 2024")
            Dim built = WaitFor(Function()
                                    Try
                                        Return File.Exists(root & "/DATA/updatB03.txt") AndAlso Query(root, "select * from BILLPERT").Rows.Count = 8
                                    Catch ex As OleDbException
                                        Return False
                                    End Try
                                End Function)
            If Not p.HasExited Then p.Kill()
            Assert.True(built, "no tables in " & root)
        End Using
    End Sub

    <Fact>
    Public Sub StartBuildsTheTablesFromTheCatalogueAndSeedsParticulars()
        Dim root = Start()
        Assert.True(File.Exists(root & "/DATA/updatB03.txt"))
        For Each tbl In {"COMPDET", "BILLMAST", "BILLDET", "CLRBILLDET", "ASSESSEE", "HELPLIST", "FORMLIST"}
            Assert.Equal(0, Query(root, "select * from " & tbl).Rows.Count)
        Next
        Dim cols = Query(root, "select * from BILLMAST").Columns
        Assert.True(cols.Contains("BNETAMT") And cols.Contains("BRNDOFF") And cols.Contains("RECAMT"))
        Assert.Equal(8, Query(root, "select * from BILLPERT").Rows.Count)
    End Sub

    <Fact>
    Public Sub EasyGstBuildsItsMastersAndOpensThem()
        Dim root As String = Nothing
        Assert.Empty(Messages(Sub() root = Start(3)))
        Assert.True(File.Exists(root & "/GDATA/GSMASTERS.MDB"))
        Dim mdi = CType(DefaultForm("MDIBill"), eInvoice.MDIBill)
        Assert.Equal(ConnectionState.Open, mdi.MastCn.State)
        Assert.Equal(8, CInt(New OleDbCommand("select count(*) from BILLPERT", mdi.MastCn).ExecuteScalar()))
    End Sub

    <Fact>
    Public Sub TwoBillsCarryTaxOnTaxableLinesAndRoundToTheRupee()
        Dim root = StartWithCompany()
        Assert.Equal("ACME TAX CONSULTANTS", Query(root, "select NAME from COMPDET").Rows(0)(0))
        Dim inv = OpenRegister(Function(b) b.BILLINVOICE)
        ' 10003 taxable at 18% gives 1800.54; with 2537 untaxed the net 14340.54 rounds up by 0.46.
        KeyInvoice(inv, "SHREE TRADERS", "1", "1001|10003|YES", "1003|2537|NO")
        ' 1001 taxable gives 180.18; with 230 untaxed the net 1411.18 rounds down by 0.18.
        KeyInvoice(inv, "SHREE TRADERS", "1", "1002|1001|YES", "1004|230|NO")
        Dim bills = Query(root, "select BNO, PARTYID, BTOTAL, BTOTTAX, BSTXRATE, BRNDOFF, BNETAMT, NETDUE from BILLMAST order by TABID")
        Assert.Equal(2, bills.Rows.Count)
        Assert.Equal({"1", "1", "12540", "1800.54", "18", "0.46", "14341", "14341"}, bills.Rows(0).ItemArray.Select(Function(v) CDbl(v).ToString()).ToArray())
        Assert.Equal({"2", "1", "1231", "180.18", "18", "-0.18", "1411", "1411"}, bills.Rows(1).ItemArray.Select(Function(v) CDbl(v).ToString()).ToArray())
        Assert.Equal(4, Query(root, "select * from BILLDET").Rows.Count)
        Assert.Equal(2, CType(Ctl(inv, "DGrdLst"), DataGridView).Rows.Count)
        inv.Close()
    End Sub

    <Fact>
    Public Sub AnInvoiceWithoutCustomerIsRefused()
        Dim root = StartWithCompany()
        Dim inv = OpenRegister(Function(b) b.BILLINVOICE)
        Run(inv, "BtnNew_Click")
        Ctl(inv, "TxtBDate").Text = "05/06/2024"
        Dim saved As Boolean = True
        Dim texts = Messages(Sub() saved = CBool(Run(inv, "SaveInvoice")))
        Assert.False(saved)
        Assert.Equal({"Please enter Customer Name !"}, texts)
        Assert.Equal(0, Query(root, "select * from BILLMAST").Rows.Count)
        inv.Close()
    End Sub

    <Fact>
    Public Sub AReceiptIsRecordedAndShownInTheReceiptRegister()
        Dim root = StartWithCompany()
        Dim inv = OpenRegister(Function(b) b.BILLINVOICE)
        KeyInvoice(inv, "SHREE TRADERS", "1", "1001|10000|YES")
        inv.Close()
        Dim rec = OpenRegister(Function(b) b.RECEIPTREG)
        Run(rec, "BtnPayment_Click")
        Ctl(rec, "TxtRecNo").Text = "R-1"
        Ctl(rec, "TxtRecDt").Text = "10/06/2024"
        Ctl(rec, "TxtRecAmt").Text = "11800"
        Run(rec, "BtnRecSave_Click")
        Dim row = Query(root, "select RECNO, RECAMT, PAYTY from BILLMAST").Rows(0)
        Assert.Equal("R-1", row(0))
        Assert.Equal(11800.0, CDbl(row(1)))
        Dim grid = CType(Ctl(rec, "DGrdLst"), DataGridView)
        Assert.Equal("R-1", grid.Rows(0).Cells("RecNo").Value)
        Assert.Equal("CASH", grid.Rows(0).Cells("PayType").Value)
        rec.Close()
    End Sub

    <Fact>
    Public Sub APaymentLowersTheBillsDueInTheOutstandingRegister()
        Dim root = StartWithCompany()
        Dim inv = OpenRegister(Function(b) b.BILLINVOICE)
        KeyInvoice(inv, "SHREE TRADERS", "1", "1001|10000|YES")
        inv.Close()
        Dim reg = OpenRegister(Function(b) b.OUTSTANDINGREG)
        Run(reg, "BtnPayment_Click")
        Ctl(reg, "TxtPayDt").Text = "10/06/2024"
        Ctl(reg, "TxtPayAmt").Text = "10000"
        Run(reg, "BtnPaySave_Click")
        Run(reg, "BtnPayExt_Click")
        Run(reg, "BtnPayExt_Click")
        Dim bill = Query(root, "select CLRAMT, NETDUE from BILLMAST").Rows(0)
        Assert.Equal({10000.0, 1800.0}, {CDbl(bill(0)), CDbl(bill(1))})
        Dim row = CType(Ctl(reg, "DGrdLst"), DataGridView).Rows(0)
        Assert.Equal("Partly", row.Cells("BClr").Value)
        Assert.Equal(1800.0, CDbl(row.Cells("NetDue").Value))
        reg.Close()
    End Sub

    <Fact>
    Public Sub ARegisterPrintsItsTable()
        Dim root = StartWithCompany()
        Dim inv = OpenRegister(Function(b) b.BILLINVOICE)
        KeyInvoice(inv, "SHREE TRADERS", "1", "1001|10000|YES")
        CType(Ctl(inv, "DGrdLst"), DataGridView).Rows(0).Cells("Sel").Value = True
        ' The column screen is an MDI child, shown inside MDIBill's window as in the program (its
        ' Load, which reads the command line, stays out).
        Dim mdi = DefaultForm("MDIBill")
        RemoveHandler mdi.Load, CType([Delegate].CreateDelegate(GetType(EventHandler), mdi, "MDIeTax_Load"), EventHandler)
        mdi.Show()
        Run(inv, "BtnTblPrnt_Click")
        Dim cols = DefaultForm("PrintColSet")
        Run(cols, "BtnPrntOk_Click")
        Dim opt = DefaultForm("PrintOpt")
        Run(opt, "BtnGnrt_Click")
        Dim table = File.ReadAllText(Directory.GetFiles(root & "/REPORTS", "GenTblRep.*")(0))
        For Each s In {"Invoice No", "SHREE TRADERS", "10000", "1800"}
            Assert.Contains(s, table)
        Next
        opt.Close()
        cols.Close()
        inv.Close()
        mdi.Hide()
    End Sub

    <Fact>
    Public Sub ABillPrintsToHtmlWithItsFigures()
        Dim root = StartWithCompany()
        Dim inv = OpenRegister(Function(b) b.BILLINVOICE)
        KeyInvoice(inv, "SHREE TRADERS", "1", "1001|10003|YES", "1003|2537|NO")
        Dim grid = CType(Ctl(inv, "DGrdLst"), DataGridView)
        grid.Rows(0).Cells("Sel").Value = True
        Run(inv, "BtnPrnt_Click")
        Dim opt = DefaultForm("PrintOpt")
        Run(opt, "BtnGnrt_Click")
        Dim html = File.ReadAllText(root & "/REPORTS/Bill.htm")
        For Each s In {"ACME TAX CONSULTANTS", "SHREE TRADERS", "Income Tax Return", "Tax Audit", "10003.00", "2537.00", "12540.00", "*IGST (18.000%)", "1800.54", "0.46", "14341.00"}
            Assert.Contains(s, html)
        Next
        opt.Close()
        Assert.True(inv.Enabled)
        inv.Close()
    End Sub

End Class
