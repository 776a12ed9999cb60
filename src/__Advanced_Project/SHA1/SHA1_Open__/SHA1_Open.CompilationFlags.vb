Namespace __Advanced_Project.SHA1.SHA1_Open__
''' <summary>
''' Const values are inlined into callers, so changing this requires rebuilding them.
''' </summary>
Public Module CompilationFlags
    ''' <summary>
    ''' Enable current directory wrapper or not
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
