' Holds one compile-time Boolean constant, EnableCurrentDirectoryWrapper, set to True.
Namespace __Advanced_Project.Common.SendEmail__
Public Module CompilationFlags
  Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
End Namespace
