''' <summary>
''' Exposes one public Boolean constant, fixed at True, as a compile-time switch.
''' </summary>
Public Module CompilationFlags
    ''' <summary>
    ''' As a Const, callers compile this value in, so changing it requires rebuilding them.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
