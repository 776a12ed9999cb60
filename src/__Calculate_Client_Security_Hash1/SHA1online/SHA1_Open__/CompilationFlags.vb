' Declares one project-wide Boolean constant, with all compiler warnings suppressed around it.
Imports System.Reflection
Imports System.Resources

Imports UiPath.UiAutomation.Utils
Imports UiPath.UiAutomation.Activities.SDK.Compatibility.Consolidated

#Disable Warning
Public Module CompilationFlags
    ''' <summary>
    ''' As a Const, True is compiled into each place that reads it.
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True
End Module
#Enable Warning
