' Holds one compile-time Boolean flag, set to True, for other code to check.
Imports System.Linq.Expressions
Imports System.Activities
Imports System.Windows.Markup
Imports System.Activities.Expressions
Imports System.Activities.XamlIntegration

Public Module CompilationFlags

    ''' <summary>
    ''' Being a Const, its value is fixed into referencing code at compile time.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module
