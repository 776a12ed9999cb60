' Exposes one public constant, fixed at True, for other code to check.
Namespace __Calculate_Client_Security_Hash1.Framework.SetTransactionStatus__
Public Module CompilationFlags

    ''' <summary>
    ''' A Const is fixed at compile time, so changing it needs a rebuild.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper = True

End Module
End Namespace
