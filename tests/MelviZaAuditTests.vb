Imports System.Data.OleDb
Imports System.IO
Imports System.Reflection
Imports System.Threading.Tasks
Imports Mono.Data.Sqlite
Imports Xunit

' MelviZa's VAT audit (Form 217) through AuditForm's and AUTO-DATA's own code, on a dealer folder that
' Database.DataDef builds (data\2024\7) and a data\Setup.mdb holding the shipped particulars
' (MastAudit, 004_MelviZa/data/Setup.mdb.sql).
Public Class MelviZaAuditTests

    Private Shared Function Dealer() As String
        Dim root = Path.Combine(Path.GetTempPath(), "mza" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(root, "data", "2024", "7"))
        File.WriteAllBytes(Path.Combine(root, "db1.mdb"), New Byte() {})
        Using con As New SqliteConnection("Data Source=" & Path.Combine(root, "data", "Setup.mdb"))
            con.Open()
            Call New SqliteCommand(File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "004_MelviZa", "data", "Setup.mdb.sql")), con).ExecuteNonQuery()
        End Using
        Dim d As New Database.DataDef With {.StrDataDir = root, .StrPath = root & "\data\2024\7", .yr = "2024"}
        Assert.True(Task.Run(Sub() d.UpdateTable("DEALDATA")).Wait(60000))
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        start.StrDataDir = root
        start.yr = 2024
        CType(DefaultForm("Assessessel"), MelviZa.Assessessel).id = "7"
        Return root
    End Function

    Private Shared Function Audit(root As String, id As Integer) As DataRow
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "\data\2024\7\Assesses_master.mdb")
            Dim t As New DataTable
            Dim da As New OleDbDataAdapter("select * from Audit where Id = ?", con)
            da.SelectCommand.Parameters.AddWithValue("Id", id)
            da.Fill(t)
            Return t.Rows(0)
        End Using
    End Function

    ' The audit screen as the user opens it: shown, then activated by the window system (Xvfb has no
    ' window manager to do it), with one of its sections chosen. (Closing it would open the menu of
    ' the dealer's workspace, which is not shown here.)
    Private Shared Function Opened(part As Integer, section As String) As MelviZa.AuditForm
        Dim frm As New MelviZa.AuditForm With {.AUDITFLG = part}
        frm.Show()
        GetType(Form).GetMethod("OnActivated", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, {EventArgs.Empty})
        Application.DoEvents()
        frm.GetType().GetMethod(section, BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(frm, Nothing)
        Return frm
    End Function

    Private Shared Function Grid(frm As Form) As DataGridView
        Return CType(frm.Controls.Find("DataGridView1", True)(0), DataGridView)
    End Function

    ' AUDIT -> (C): the particulars are copied into the dealer's Audit table; PART III -> PURCHASE, two
    ' figures on the first purchase line, F6 saves the section; AUDIT -> (A) shows them on its own line.
    <Fact>
    Public Sub TheParticularsReachTheDealersAuditAndAnEnteredFigureIsKept()
        Dim root = Dealer()
        Dim frm = Opened(3, "PurchInfo")
        Dim r = Audit(root, 130)
        Assert.Equal("P3L130", r("Flg"))
        Assert.Equal("(c)", r("RefA"))
        Assert.Equal("AUTO", Audit(root, 25)("Txt1"))
        Dim g = Grid(frm)
        Assert.Equal(127, CInt(g("GrdId", 7).Value))
        g("GrdAmt1", 7).Value = 125000
        g("GrdAmt2", 7).Value = 3000
        CType(frm.Controls.Find("Button18", True)(0), Button).PerformClick()
        Assert.Equal(125000.0, CDbl(Audit(root, 127)("Amt1")))
        Assert.Equal(3000.0, CDbl(Audit(root, 127)("Amt2")))

        Dim a = Opened(1, "PurchInfo")
        g = Grid(a)
        Assert.Equal(127, CInt(g("GrdId", 7).Value))
        Assert.Equal(125000.0, CDbl(g("GrdAmt1", 7).Value))
        a.Dispose()
        ' The save leaves the section's menu dropped down, as it is for the next choice; it is closed
        ' with the form (a stray drop-down of a disposed form fails Mono's later paint).
        For Each m In frm.Controls.OfType(Of MenuStrip)()
            For Each i In m.Items.OfType(Of ToolStripMenuItem)()
                i.HideDropDown()
            Next
        Next
        frm.Dispose()
    End Sub

    ' AUDIT -> AUTO-DATA FROM ANNUAL RETURN on a dealer whose audit is not yet opened: the particulars are
    ' laid into Audit and the year-end Form 201 payment figures (part6 of 31/03/2025) go to their rows.
    <Fact>
    Public Sub AutoDataPutsTheYearEndReturnFiguresIntoTheirAuditRows()
        Dim root = Dealer()
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & root & "\data\2024\7\Assesses_master.mdb")
            con.Open()
            Dim c As New OleDbCommand("insert into part6 (fromdat, val1, val24, val2, val3, total, val26) values (?, ?, ?, ?, ?, ?, ?)", con)
            For Each v In New Object() {"31/03/2025", 84000, 80000, 1200, 500, 86000, 0}
                c.Parameters.AddWithValue("v", v)
            Next
            c.ExecuteNonQuery()
        End Using
        Dim imp = CType(DefaultForm("ImpAdt"), MelviZa.ImpAdt)
        imp.Show()
        ' A failed import says so in a message box: answered, the figures below are then missing.
        Dim t As New Timer With {.Interval = 300}
        AddHandler t.Tick, Sub() Application.OpenForms.Cast(Of Form)().Where(Function(f) f.Modal).ToList().ForEach(Sub(f) f.Close())
        t.Start()
        CType(imp.Controls.Find("Button1", True)(0), Button).PerformClick()
        t.Stop()
        imp.Close()
        ' Form 217's VAT payable as per the return, and the VAT Act line of the taxes paid: payable, paid, balance.
        Assert.Equal(84000.0, CDbl(Audit(root, 13)("Amt1")))
        Dim vat = Audit(root, 272)
        Assert.Equal({86000.0, 80000.0, 6000.0}, {CDbl(vat("Amt1")), CDbl(vat("Amt2")), CDbl(vat("Amt3"))})
        Assert.Equal("P53272", vat("Flg"))
        Assert.Equal(1200.0, CDbl(Audit(root, 282)("Amt1")))
    End Sub
End Class
