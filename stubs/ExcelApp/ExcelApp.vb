' Stand-in for the Excel program (EXCEL.EXE), which can't be had here. MelviZa starts it with the
' path of a workbook, as Windows writes it (backslashes, a drive letter, letters in any case, and
' without ".xls" where Excel adds it); the workbook is opened in gnumeric (Debian package).
Imports System.IO

Module ExcelApp

    Sub Main(ByVal args As String())
        Dim name As String = String.Join(" ", args).Trim().Trim(""""c)
        If name = "" Then
            Process.Start("gnumeric")
            Return
        End If
        name = name.Replace("\"c, "/"c)
        If name.Length > 1 AndAlso name(1) = ":"c Then name = name.Substring(2)
        name = Existing(name)
        If Not File.Exists(name) AndAlso File.Exists(Existing(name & ".xls")) Then name = Existing(name & ".xls")
        Process.Start("gnumeric", """" & name & """")
    End Sub

    ' The path with each part in the letter case it has on disk.
    Private Function Existing(ByVal name As String) As String
        Dim found As String = If(name.StartsWith("/"), "/", Directory.GetCurrentDirectory())
        For Each part As String In name.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim entry As String = Nothing
            If Directory.Exists(found) Then
                entry = Directory.GetFileSystemEntries(found).FirstOrDefault(Function(e) String.Equals(Path.GetFileName(e), part, StringComparison.OrdinalIgnoreCase))
            End If
            found = If(entry, Path.Combine(found, part))
        Next
        Return found
    End Function
End Module
