' Holds one public compile-time Boolean switch, fixed at True, for other code to read.
Option Explicit On
Option Strict On

Namespace __Calculate_Client_Security_Hash1.System1.System1_Login__
Public Module CompilationFlags
    ''' <summary>
    ''' Being a Const, its value is compiled into referencing code, so changing it needs a rebuild.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
