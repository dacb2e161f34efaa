' Rebuilds the dealer's Audit table from the MastAudit particulars each time the class is
' constructed, so every test starts with zero figures. The constructor also points the shared
' default forms and cls2 at the fixture's year-2010 data for dealer "7". A test writes figures
' into chosen particulars with Enter. Lines then sets cls2's print type and Printf's report flag,
' runs MakeReport and collects the printed lines. Whole lines are compared against strings padded
' with Figures, so column widths matter as much as values. Dispose puts the thread's culture back,
' because the constructor changes it for every test.
Imports System.Globalization
Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports Mono.Data.Sqlite
Imports Xunit

''' <summary>
''' The audit report as AuditForm's print items make it: the dealer's Audit rows made from Form 217's
''' particulars (MastAudit of the shipped 004_MelviZa/data/Setup.mdb.sql, as CrtAudit copies them), a
''' few figures entered, then Printf hands AuditForm's PrnType to the engine and AuditMain prints.
''' The dealer's databases are TaxReportsData's (year 2010).
''' </summary>
Public Class MelviZaAuditPrintTests
    Implements IClassFixture(Of TaxReportsData), IDisposable

    ''' <summary>
    ''' Field initializers run before the constructor body, so this holds the caller's culture
    ''' before the switch to en-US; Dispose restores it so the change does not leak into later tests
    ''' on the same thread.
    ''' </summary>
    Private ReadOnly culture As CultureInfo = Thread.CurrentThread.CurrentCulture
    Private ReadOnly prn As MelviZa.Printf
    Private ReadOnly dealerDb As String

    Public Sub New(data As TaxReportsData)
        ' Fixes number and date formatting, so the printed figures match the expected strings
        ' whatever culture the machine runs under.
        Thread.CurrentThread.CurrentCulture = New CultureInfo("en-US")
        Dim start = CType(DefaultForm("StartFrm"), MelviZa.StartFrm)
        start.StrDataDir = data.Root
        start.yr = 2010
        ' Both dealer-id holders get the same "7", and the database path built below uses that id
        ' and the year 2010 as well; if they differ, the report reads one dealer while the figures
        ' go to another.
        CType(DefaultForm("Assessessel"), MelviZa.Assessessel).id = "7"
        MelviZa.Class1.cls2.DealerID = "7"
        prn = CType(DefaultForm("Printf"), MelviZa.Printf)
        dealerDb = Path.Combine(data.Root, "Data", "2010", "7", "Assesses_master.mdb")
        ' The particulars as CrtAudit copies them into the dealer's Audit table: no figures yet,
        ' Txt1 "AUTO" kept for the rows that AUTO-DATA fills.
        Dim script = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "..", "004_MelviZa", "data", "Setup.mdb.sql"))
        ' Dropping MastAudit first lets the setup script create it again on every test. Audit is
        ' then emptied and refilled in Id order: all four amounts are 0, Txt2 and Txt3 are empty,
        ' and Txt1 is kept only where it reads AUTO in any case, written back as upper-case
        ' 'AUTO'. Enter depends on Audit's Id matching MastAudit's Id.
        Sql("DROP TABLE IF EXISTS MastAudit; " & script & "; DELETE FROM Audit; " &
            "INSERT INTO Audit (Id,SrNo,Amt1,Amt2,Amt3,Amt4,Txt1,Txt2,Txt3,Bon,Con,Flg,Enb,RefNo,TxtNum,HeadFlg,RefA,RefB,Flg1,Flg2) " &
            "SELECT Id,SrNo,0,0,0,0,CASE WHEN upper(Txt1)='AUTO' THEN 'AUTO' ELSE '' END,'','',Bon,Con,Flg,Enb,RefNo,TxtNum,HeadFlg,RefA,RefB,Flg1,Flg2 FROM MastAudit ORDER BY Id")
    End Sub

    ''' <summary>
    ''' Opens a new connection for each call and binds vals in order to the positional '?' markers,
    ''' so callers must pass the values in the same order as the markers.
    ''' </summary>
    Private Sub Sql(text As String, ParamArray vals() As Object)
        Using cn As New SqliteConnection("Data Source=" & dealerDb)
            cn.Open()
            Using c As New SqliteCommand(text, cn)
                For Each v In vals
                    c.Parameters.Add(New SqliteParameter With {.Value = v})
                Next
                c.ExecuteNonQuery()
            End Using
        End Using
    End Sub

    ' The figures entered for a particular of one statement: the row whose flag (Flg1 for A, Flg2
    ' for B, Flg for C) begins with the group's prefix and whose particular is desc.
    Private Sub Enter(flgColumn As String, prefix As String, desc As String, amt1 As Double, amt2 As Double, Optional amt3 As Double = 0, Optional txt1 As String = "")
        ' The flag column and the prefix length are spliced into the SQL; only the values are
        ' bound. For example, Enter("Flg1", "GEN", ...) compares substr(Flg1,1,3) with 'GEN'. If
        ' no particular matches, the subquery yields NULL and no row changes, so the test then
        ' fails on its expected line.
        Sql("UPDATE Audit SET Amt1 = ?, Amt2 = ?, Amt3 = ?, Txt1 = ? WHERE Id = (SELECT Id FROM MastAudit WHERE substr(" & flgColumn & ",1," & prefix.Length & ") = ? AND [Desc] = ?)",
            amt1, amt2, amt3, txt1, prefix, desc)
    End Sub

    ' An AuditForm print item: what SetVarForClsDll takes from AuditForm while it is open (its
    ' PrnType, and nil figures printed as 0), then Printf's report of FlagRep.
    Private Function Lines(flag As String, prnType As String) As String()
        ' The print engine takes its inputs from cls2 and Printf rather than from parameters, so
        ' these three assignments must all come before MakeReport.
        MelviZa.Class1.cls2.PrnType = prnType
        MelviZa.Class1.cls2.GridFlag = 1
        prn.FlagRep = flag
        Assert.True(prn.MakeReport())
        ' Unused slots of cls2.str are Nothing; they are dropped so that LineWith can call
        ' Contains on every entry.
        Return MelviZa.Class1.cls2.str.Where(Function(l) l IsNot Nothing).ToArray()
    End Function

    Private Shared Function LineWith(lines As String(), part As String) As String
        ' First throws when no line holds part, so a missing line fails the test with an exception
        ' instead of an assertion message.
        Return lines.First(Function(l) l.Contains(part))
    End Function

    Private Shared Function Figures(ParamArray amts() As String) As String
        ' Right-aligns each amount in 12 characters and joins the results; "52000" becomes seven
        ' spaces and then the digits. Lines with other widths build their figures by hand.
        Return String.Concat(amts.Select(Function(a) a.PadLeft(12)))
    End Function

    <Fact>
    Public Sub AuditA_PrintsForm217AndStatementAWithTheFiguresOnTheirItemLines()
        Enter("Flg1", "GEN", "Value Added Tax payable", 52000, 55500, -3500)
        Enter("Flg1", "P2", "From VAT registered dealers", 125000, 3000)
        Enter("Flg1", "S2", "Sales", 450000, 2000)
        Enter("Flg1", "P3", "Input tax paid in local purchase of goods", 4100, 0, 4100)
        Enter("Flg1", "P1", "Tax Invoice for sales issued", 42, 250000)
        Dim t = Lines("AUDITA", "WTHTANNX")
        Assert.Equal("1  Value Added Tax payable under Gujarat " & Figures("52000", "55500", "-3500"), LineWith(t, "1  Value Added Tax"))
        Assert.Equal("    (a) From VAT registered dealers                 : " & Figures("125000", "3000"), LineWith(t, "From VAT registered"))
        ' A particular with no figures prints them as 0.
        Assert.Equal("    (b) From Others(including unregistered dealers) : " & Figures("0", "0"), LineWith(t, "(b) From Others"))
        Assert.Equal("     (a) Sales                                      : " & Figures("450000", "2000"), LineWith(t, "(a) Sales "))
        ' This line uses 11-character columns, not the 12 of Figures.
        Assert.Equal("1.1 Input tax paid in local purchase of goods" & "4100".PadLeft(11) & "0".PadLeft(11) & "4100".PadLeft(11), LineWith(t, "1.1 Input tax"))
        ' Only the end of the line is checked: the count from Amt1 printed in 11 characters, with
        ' Amt2's 250000 not expected after it.
        Assert.EndsWith("Total No. : " & "42".PadLeft(11), LineWith(t, "11. Tax Invoice"))
        Assert.DoesNotContain(t, Function(l) l.Contains("Month wise Challan Details"))
    End Sub

    <Fact>
    Public Sub AuditB_PrintsStatementBWithTheFiguresOnTheirItemLinesAndForm217ByFlg2()
        ' The GEN2 row's Dt1 supplies the year-end date that the Book of Accounts line prints as
        ' day/month/year.
        Sql("UPDATE Audit SET Dt1 = '2011-03-31 00:00:00' WHERE Id = (SELECT Id FROM MastAudit WHERE Flg2 = 'GEN2')")
        Enter("Flg2", "P2", "Import from outside the Country", 80000, 500)
        Enter("Flg2", "S2", "Sales against 'C' Forms", 61000, 0)
        Enter("Flg2", "P3", "VAT Act", 9000, 8000, 1000)
        ' All amounts are zero; the report prints the Txt1 text after the colon of the
        ' registration line.
        Enter("Flg2", "P1", "Service Tax Registration No.", 0, 0, 0, "ST-778")
        Dim t = Lines("AUDITB", "WTHTANNX")
        Assert.Equal("   1. Book of Accounts for the year ended 31/03/2011", LineWith(t, "Book of Accounts"))
        Assert.Equal("    (a) Import from outside the Country             : " & Figures("80000", "500"), LineWith(t, "Import from outside"))
        Assert.Equal("     (a) Sales against 'C' Forms (except c)         : " & Figures("61000", "0"), LineWith(t, "'C' Forms"))
        ' The first figure is 11 characters wide and the next two are 12.
        Assert.Equal("1. VAT Act                               : " & "9000".PadLeft(11) & "8000".PadLeft(12) & "1000".PadLeft(12), LineWith(t, "1. VAT Act"))
        Assert.Contains("(b)Service Tax Registration No(if any)                    : ST-778", LineWith(t, "(b)Service Tax"))
    End Sub

    <Fact>
    Public Sub CStripForm217Item_PrintsForm217AloneFromTheRowsOfStatementC()
        Enter("Flg", "GEN", "Value Added Tax payable", 7000, 7000, 0)
        Enter("Flg", "P3", "From VAT registered dealers", 99000, 0)
        ' FORM217 prints Form 217 on its own. The 99000 entered on a statement C row must
        ' therefore not appear, and neither must the statement or report headings.
        Dim t = Lines("AuditRep", "FORM217")
        Assert.Equal("1  Value Added Tax payable under Gujarat " & Figures("7000", "7000", "0"), LineWith(t, "1  Value Added Tax"))
        Assert.DoesNotContain(t, Function(l) l.Contains("STATEMENT OF PARTICULARS") OrElse l.Contains("99000") OrElse l.Contains("AUDIT REPORT"))
    End Sub

    <Fact>
    Public Sub CStripWithoutAnnexures_PrintsStatementCWithTheFiguresOnTheirItemLines()
        Enter("Flg", "P3", "From VAT registered dealers", 480000, 12000)
        Dim t = Lines("AuditRep", "WTHTANNX")
        Assert.Equal("    (a) From VAT registered dealers other than b & c: " & Figures("480000", "12000"), LineWith(t, "other than b & c"))
        ' A particular that was never entered still prints both figures as 0.
        Assert.Equal("    (b) From registered dealers who have issued     : " & Figures("0", "0"), LineWith(t, "who have issued"))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Thread.CurrentThread.CurrentCulture = culture
    End Sub
End Class
