' Build step: copies a reference System.Data.dll, marking every type of System.Data.OleDb non-public.
Imports Mono.Cecil

Module Program
    Sub Main(args As String())
        Dim asm = AssemblyDefinition.ReadAssembly(args(0))
        For Each t In asm.MainModule.Types
            If t.Namespace = "System.Data.OleDb" Then t.IsPublic = False
        Next
        IO.Directory.CreateDirectory(IO.Path.GetDirectoryName(args(1)))
        Dim tmp = args(1) & "." & Guid.NewGuid().ToString("N")
        asm.Write(tmp)
        IO.File.Move(tmp, args(1), True)
    End Sub
End Module
