Partial Public Class StartFrm
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The program folders and printer layout that setpath reads from the setpath row of setup.mdb.
    ''' </summary>
    Dim software, email1, explorer, letter, file, backup, defprint, dchar, dport, pname As String
    Dim dlen, dtop, dlft, wlen, wtop, wlft As Double
    ' The favourite item that was right-clicked, as menuh records it.
    Dim currm As String
    ' The year whose due dates a new setpath row is built for.
    Dim YrVal As Integer
    ' True when this PC holds the registered copy (regconn).
    Dim MainPC As Boolean
    Dim SerialNo As String
    Dim fnd As Integer

    ''' <summary>
    ''' The demo counters that Demo reads from counter.vat: days used, demo level (1 to 3) and
    ''' launches. democnt stays 0 for a registered copy.
    ''' </summary>
    Public democnt, demolevel, maincnt As Integer
    ''' <summary>Today's date, as the program dates its work.</summary>
    Public CurrDate As Date = Today
End Class
