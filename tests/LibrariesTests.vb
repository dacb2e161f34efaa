Imports System.Data.OleDb
Imports System.IO
Imports Xunit
Imports myTOOL.melraRel.myTextbox1

' The libraries 007_Resizefrm, 010_myTOOL and 012_jalroLio, and VATUpdate's skinned main form.
Public Class LibrariesTests

    ' <dir>\data\setup.mdb with its setpath table, as Resizefrm.Form.setconn opens it.
    Private Shared Function SetupFolder(resizeFonts As Integer) As String
        Dim folder = Path.Combine(Path.GetTempPath(), "rsz" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(Path.Combine(folder, "data"))
        File.WriteAllBytes(Path.Combine(folder, "data", "setup.mdb"), New Byte() {})
        Using con As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=" & folder & "\data\setup.mdb")
            con.Open()
            Call New OleDbCommand("CREATE TABLE setpath (Resize NUMBER)", con).ExecuteNonQuery()
            Dim cmd As New OleDbCommand("INSERT INTO setpath (Resize) VALUES (?)", con)
            cmd.Parameters.AddWithValue("Resize", resizeFonts)
            cmd.ExecuteNonQuery()
        End Using
        Return folder
    End Function

    Private Shared Function DesignedForm(ByRef pnl As Panel, ByRef lbl As Label, ByRef btn As Button) As Form
        Dim frm As New Form
        pnl = New Panel With {.Left = 40, .Top = 30, .Width = 400, .Height = 200}
        lbl = New Label With {.Left = 80, .Top = 60, .Width = 100, .Height = 20, .Font = New Font("Microsoft Sans Serif", 9)}
        btn = New Button With {.Left = 200, .Top = 100, .Width = 100, .Height = 20, .Font = New Font("Microsoft Sans Serif", 9)}
        pnl.Controls.Add(lbl)
        frm.Controls.Add(pnl)
        frm.Controls.Add(btn)
        Return frm
    End Function

    <Fact>
    Public Sub ChangeScreenRescalesAn800x600DesignWithNestedControlsAndFonts()
        Dim pnl As Panel = Nothing, lbl As Label = Nothing, btn As Button = Nothing
        Dim frm = DesignedForm(pnl, lbl, btn)
        Dim w As Integer = My.Computer.Screen.Bounds.Right, h As Integer = My.Computer.Screen.Bounds.Bottom
        Assert.True(w <> 800 And h <> 600)
        Call New Resizefrm.Form().ChangeScreen(frm, SetupFolder(1))
        Assert.Equal(New Rectangle(CInt(w * 200 / 800), CInt(h * 100 / 600), CInt(w * 100 / 800), CInt(h * 20 / 600)), btn.Bounds)
        Assert.Equal(New Rectangle(CInt(w * 40 / 800), CInt(h * 30 / 600), CInt(w * 400 / 800), CInt(h * 200 / 600)), pnl.Bounds)
        Assert.Equal(New Rectangle(CInt(w * 80 / 800), CInt(h * 60 / 600), CInt(w * 100 / 800), CInt(h * 20 / 600)), lbl.Bounds)
        Assert.Equal(CSng(h * 9 / 660), lbl.Font.Size, 2)
        Assert.Equal(CSng(h * 9 / 660), btn.Font.Size, 2)
    End Sub

    <Fact>
    Public Sub ChangeScreenKeepsFontsWhenSetupSaysNoResize()
        Dim pnl As Panel = Nothing, lbl As Label = Nothing, btn As Button = Nothing
        Dim frm = DesignedForm(pnl, lbl, btn)
        Call New Resizefrm.Form().ChangeScreen(frm, SetupFolder(0))
        Assert.Equal(CInt(My.Computer.Screen.Bounds.Right * 100 / 800), lbl.Width)
        Assert.Equal(9.0F, lbl.Font.Size, 2)
        Assert.Equal(9.0F, btn.Font.Size, 2)
    End Sub

    Private Class KeyBox
        Inherits VellenoTextbox
        Public Function Press(c As Char) As Char
            Dim e As New KeyPressEventArgs(c)
            OnKeyPress(e)
            Return e.KeyChar
        End Function
    End Class

    <Fact>
    Public Sub VellenoTextboxNumberTakesDigitsAndOneDotOnly()
        Dim box As New KeyBox
        box.DecimalsPlaces = 2
        box.myFlag = VellenoTextbox.myFlag1.Number
        Assert.Equal("0.00", box.Text)
        Assert.Equal(HorizontalAlignment.Right, box.TextAlign)
        box.Text = "12"
        Assert.Equal("5"c, box.Press("5"c))
        Assert.Equal(Chr(0), box.Press("a"c))
        Assert.Equal(Chr(0), box.Press("-"c))
        Assert.Equal("."c, box.Press("."c))
        box.Text = "12."
        Assert.Equal(Chr(0), box.Press("."c))
    End Sub

    <Fact>
    Public Sub VellenoTextboxFreeTextTakesAnyKeyButTheApostrophe()
        Dim box As New KeyBox
        box.myFlag = VellenoTextbox.myFlag1.alphnum
        box.myPhone = VellenoTextbox.myPhone1.phon
        Assert.Equal("", box.Text)
        For Each c In "Plot 12/B, M.G. Road - 4"
            Assert.Equal(c, box.Press(c))
        Next
        Assert.Equal(Chr(0), box.Press("'"c))
    End Sub

    <Fact>
    Public Sub VellenoTextboxNegativeAmountTakesOneLeadingMinus()
        Dim box As New KeyBox
        box.AllowsNegative = True
        box.myFlag = VellenoTextbox.myFlag1.Number
        box.myPhone = VellenoTextbox.myPhone1.Indian
        Assert.Equal("-"c, box.Press("-"c))
        box.Text = "-4"
        Assert.Equal(Chr(0), box.Press("-"c))
    End Sub

    <Fact>
    Public Sub NumToolWritesAmountsWithIndianGroupingAndRounding()
        Assert.Equal("12,34,567.46", jalroLio.NumTool.ConvTextToDecimal("1234567.456", 2))
        Assert.Equal("-1,234.50", jalroLio.NumTool.ConvTextToDecimal("-1234.5", 2))
        Assert.Equal("10.00", jalroLio.NumTool.ConvTextToDecimal("9.996", 2))
        Assert.Equal("1234567.46", jalroLio.NumTool.ConvTextToDecimal(1234567.456, 2, False))
    End Sub

    <Fact>
    Public Sub NumToolSpellsAmountsInLacsAndPaisa()
        Assert.Equal("Twelve Lac Thirty Four Thousand Five Hundred Sixty Seven Rupees Fifty Paisa Only", jalroLio.NumTool.ConvAmtInWord(1234567.5))
        Assert.Equal("minus One Thousand Two Hundred Thirty Four Rupees Only", jalroLio.NumTool.ConvAmtInWord(-1234))
    End Sub

    <Fact>
    Public Sub DateToolConvertsSavedDatesAndCountsYears()
        ' MyDate, which DateTool holds, reads the date separator from the user's short date format.
        If My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", Nothing) Is Nothing Then
            My.Computer.Registry.SetValue("HKEY_CURRENT_USER\Control Panel\International", "sShortDate", "dd/MM/yyyy")
        End If
        Assert.Equal("25/03/2024", jalroLio.DateTool.SetDateInShowFormat("20240325"))
        Assert.Equal("20240305", jalroLio.DateTool.SetDateInSaveFormat("5/3/2024"))
        Assert.Equal("0", jalroLio.DateTool.SetDateInSaveFormat("__/__/____"))
        Assert.Equal(2, jalroLio.DateTool.GetYearDiff("15/06/2020", "14/06/2023"))
        Assert.Equal(3, jalroLio.DateTool.GetYearDiff("15/06/2020", "15/06/2023"))
        Assert.Equal(29, jalroLio.DateTool.GetLastDayOfMon("10/02/2024"))
        Assert.Equal(30, jalroLio.DateTool.GetLastDayOfMon("20240410", True))
    End Sub

    <Fact>
    Public Sub StrToolPadsCutsAndCentres()
        Assert.Equal("abc--", jalroLio.StrTool.Padright("abc", 5, "-"c))
        Assert.Equal("00042", jalroLio.StrTool.Padleft("42", 5, "0"c))
        Assert.Equal("345", jalroLio.StrTool.Padleft("12345", 3))
        Assert.Equal("  ab   ", jalroLio.StrTool.Padcentre("ab", 7))
    End Sub

    <Fact>
    Public Sub VATUpdateOpensItsWindowSkinnedToTheScreen()
        Dim area = My.Computer.Screen.WorkingArea
        Assert.True(area.Width > 800 And area.Height > 600)
        Using frm As New Global.VATUpdate.VATUpdate
            Dim designed = frm.Size
            frm.Show()
            Assert.Equal("VATUpdate", frm.Text)
            Assert.Equal(CInt(designed.Width * (area.Width / 800)), frm.Width)
            Assert.Equal(CInt(designed.Height * (area.Height / 600)), frm.Height)
        End Using
    End Sub
End Class
