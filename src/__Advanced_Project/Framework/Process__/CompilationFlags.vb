Option Explicit On

Namespace __Advanced_Project.Framework.Process__

    ''' <summary>
    ''' Compilation flags definitions
    ''' </summary>
    Public Module CompilationFlags

        ' Enables a current directory wrapper
        Public Const EnableCurrentDirectoryWrapper As Boolean = True

    End Module

End Namespace
