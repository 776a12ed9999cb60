' Declares a module exposing a single public Boolean constant, set to True, as a compile-time
' flag.
Imports System
Imports System.Activities
Imports System.Linq.Expressions
Imports System.Activities.Expressions
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Reflection
Imports Microsoft.VisualBasic.Activities
Imports System.Net.Mail
Imports System.Activities.Statements


Public Module CompilationFlags
    ''' <summary>
    ''' Const values are inlined wherever they are read, so changing this one requires recompiling
    ''' that code.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
