''' <summary>
''' Exposes one public compile-time Boolean constant, set to True, usable without module
''' qualification.
''' </summary>
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
