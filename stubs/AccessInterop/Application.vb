' Stand-in for Microsoft Access's automation object (Microsoft.Office.Interop.Access.Application),
' which can't be had here. The .mdb files are SQLite files under the Jet stand-in (stubs/OleDb), so
' CompactRepair compacts for real with SQLite's VACUUM (Mono.Data.Sqlite). Only the members that
' ToolUtility calls.
Imports Mono.Data.Sqlite

Public Enum AcQuitOption
    acQuitPrompt = 0
    acQuitSaveAll = 1
    acQuitSaveNone = 2
End Enum

Public Class Application

    ''' <summary>
    ''' Writes a compacted copy of SourceFile to DestinationFile, which must not exist yet: the
    ''' database is copied to a work file, compacted there with VACUUM and copied on. The two files
    ''' are reached through managed IO, so the code's Windows paths work under MONO_IOMAP. A
    ''' failure is raised, as Access does.
    ''' </summary>
    Public Function CompactRepair(ByVal SourceFile As String, ByVal DestinationFile As String, Optional ByVal LogFile As Boolean = False) As Boolean
        If System.IO.File.Exists(DestinationFile) Then Throw New System.IO.IOException("The file " & DestinationFile & " already exists.")
        Dim WorkFile As String = System.IO.Path.GetTempFileName()
        Try
            System.IO.File.Copy(SourceFile, WorkFile, True)
            Using Con As New SqliteConnection("Data Source=" & WorkFile & ";Pooling=False")
                Con.Open()
                Using Cmd As New SqliteCommand("VACUUM", Con)
                    Cmd.ExecuteNonQuery()
                End Using
            End Using
            System.IO.File.Copy(WorkFile, DestinationFile)
        Finally
            System.IO.File.Delete(WorkFile)
        End Try
        Return True
    End Function

    ''' <summary>
    ''' Nothing stays open between calls, so there is nothing to save or close.
    ''' </summary>
    Public Sub Quit(Optional ByVal [Option] As AcQuitOption = AcQuitOption.acQuitSaveAll)
    End Sub

End Class
