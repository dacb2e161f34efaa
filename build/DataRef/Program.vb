Imports Mono.Cecil

Module Program
    ' DataRef <System.Data.dll> <copy>: the copy has the OleDb and Odbc types made non-public.
    Function Main(args As String()) As Integer
        Dim asm = AssemblyDefinition.ReadAssembly(args(0))
        For Each t In asm.MainModule.Types
            If t.Namespace = "System.Data.OleDb" OrElse t.Namespace = "System.Data.Odbc" Then
                t.IsPublic = False
            End If
        Next
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(args(1)))
        asm.Write(args(1))
        Return 0
    End Function
End Module
