' Publishes one constant Boolean flag, EnableCurrentDirectoryWrapper, set to True.
Namespace __Calculate_Client_Security_Hash1.System1.System1_Close__
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
