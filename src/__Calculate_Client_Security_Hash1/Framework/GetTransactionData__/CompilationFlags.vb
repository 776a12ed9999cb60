' Declares one compile-time Boolean switch, set to True.
Namespace __Calculate_Client_Security_Hash1.Framework.GetTransactionData__
    Public Module CompilationFlags
        ''' <summary>
        ''' Const value is inlined into callers at compile time.
        ''' </summary>
        Public Const EnableCurrentDirectoryWrapper As Boolean = True
    End Module
End Namespace
