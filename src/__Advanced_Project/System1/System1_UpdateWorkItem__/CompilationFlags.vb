''' <summary>
''' Exposes one public Boolean constant, fixed at True, for project-wide checks.
''' </summary>
Public Module CompilationFlags
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
