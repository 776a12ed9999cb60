' Exposes one module-level Boolean constant, fixed at True, for other code to read.
Imports System.Runtime.CompilerServices

Public Module CompilationFlags
    ''' <summary>
    ''' As a Const, its value is compiled into every caller.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
