' Declares one compile-time Boolean switch, turned on, for other code.
Option Strict On
Option Explicit On

Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
