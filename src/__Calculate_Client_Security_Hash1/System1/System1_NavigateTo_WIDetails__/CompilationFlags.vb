' Holds one public compile-time Boolean constant, set to True, for other code to read.
Imports UiPath.Core
Imports UiPath.Core.Activities
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Net.Mail
Imports System.Xml.Serialization

Public Module CompilationFlags

    ''' <summary>
    ''' As a Const, its value is baked into callers when they compile, so changing it means
    ''' rebuilding them.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True

End Module
