Imports System.IO
Imports System.IO.Compression

''' <summary>
''' The file and process helpers that Utility calls as Tool.*. The data helpers it uses (ExePath,
''' WordPath, GetValue, MyDatabase, UpdtDBNullField) are jalroLio's ToolModule and MDBTool.
''' </summary>
Public Module Tool

    ''' <summary>
    ''' Ends every running process of that name (no extension), so that its files can be replaced.
    ''' </summary>
    Public Sub CloseProcess(ByVal PrcName As String)
        For Each Prc As Process In Process.GetProcessesByName(PrcName)
            Try
                Prc.Kill()
                Prc.WaitForExit()
            Catch
            End Try
        Next
    End Sub

    ''' <summary>
    ''' Copies SrcFile to DestFile. ClearReadOnly makes the old and the new copy writable; a
    ''' failure is raised when RaiseErr is True, otherwise False is returned.
    ''' </summary>
    Public Function CopyFileTo(ByVal SrcFile As String, ByVal DestFile As String, ByVal OverWrite As Boolean, ByVal ClearReadOnly As Boolean, ByVal RaiseErr As Boolean) As Boolean
        Try
            If ClearReadOnly AndAlso File.Exists(DestFile) Then File.SetAttributes(DestFile, FileAttributes.Normal)
            File.Copy(SrcFile, DestFile, OverWrite)
            If ClearReadOnly Then File.SetAttributes(DestFile, FileAttributes.Normal)
        Catch
            If RaiseErr Then Throw
            Return False
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Zips FolderPath, the folder itself included (a backup of "...\Data" holds "Data\..."), into
    ''' ZipFlName; an older zip of that name is replaced.
    ''' </summary>
    Public Sub MyZipFile(ByVal FolderPath As String, ByVal ZipFlName As String)
        FolderPath = FolderPath.Replace("\"c, Path.DirectorySeparatorChar)
        If File.Exists(ZipFlName) Then File.Delete(ZipFlName)
        ZipFile.CreateFromDirectory(FolderPath, ZipFlName, CompressionLevel.Optimal, True)
    End Sub

    ''' <summary>
    ''' Unzips ZipFlName into FolderPath, replacing the files that are there.
    ''' </summary>
    Public Sub MyUnZipFile(ByVal ZipFlName As String, ByVal FolderPath As String)
        FolderPath = FolderPath.Replace("\"c, Path.DirectorySeparatorChar)
        Using ZipArc As ZipArchive = ZipFile.OpenRead(ZipFlName)
            For Each ZipEnt As ZipArchiveEntry In ZipArc.Entries
                Dim DestFile As String = Path.Combine(FolderPath, ZipEnt.FullName)
                Directory.CreateDirectory(Path.GetDirectoryName(DestFile))
                If ZipEnt.Name <> "" Then ZipEnt.ExtractToFile(DestFile, True)
            Next
        End Using
    End Sub

End Module
