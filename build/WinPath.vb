' Build helper for Mono, compiled into Database and MelviZa. Dir(): VB's Dir() on Mono splits a path at "/"
' only, so a Windows path of the code ("<folder>\data\Setup.mdb") is handed to it with "/" and with the
' letter case of the names found on disk, as Dir() finds them on Windows.
Imports System.IO

Friend Module FileSystem
    Friend Function Dir() As String
        Return Global.Microsoft.VisualBasic.FileSystem.Dir()
    End Function

    Friend Function Dir(PathName As String, Optional Attributes As FileAttribute = FileAttribute.Normal) As String
        Return Global.Microsoft.VisualBasic.FileSystem.Dir(WindowsPath(PathName), Attributes)
    End Function

    Private Function WindowsPath(p As String) As String
        If Path.DirectorySeparatorChar = "\"c OrElse p Is Nothing Then Return p
        p = p.Replace("\"c, "/"c)
        If p.Length >= 2 AndAlso p(1) = ":"c Then p = p.Substring(2)
        Dim found = If(p.StartsWith("/"), "/", "")
        For Each segment In p.Split(New Char() {"/"c}, StringSplitOptions.RemoveEmptyEntries)
            Dim folder = If(found = "", ".", found)
            Dim exact = Path.Combine(found, segment)
            If Directory.Exists(folder) AndAlso Not (File.Exists(exact) OrElse Directory.Exists(exact)) AndAlso segment.IndexOfAny({"*"c, "?"c}) < 0 Then
                exact = If(Directory.EnumerateFileSystemEntries(folder).FirstOrDefault(
                    Function(e) String.Equals(Path.GetFileName(e), segment, StringComparison.OrdinalIgnoreCase)), exact)
                If found = "" AndAlso exact.StartsWith("./") Then exact = exact.Substring(2)
            End If
            found = exact
        Next
        Return found
    End Function
End Module

' Mono's Format() gives back the style itself for a String expression, where .NET hands the String back
' unchanged; the parts' Format() calls on text (dates read from sheets and files) rely on the latter.
Friend Module TextFormat
    Friend Function Format(Expression As Object, Optional Style As String = "") As String
        If TypeOf Expression Is String Then Return CStr(Expression)
        Return Global.Microsoft.VisualBasic.Strings.Format(Expression, Style)
    End Function
End Module
