Option Strict On
Option Explicit On
Imports System.Linq.Expressions
Imports System.Activities.Expressions


''' <summary>
''' Flags here are Const, so their values are compiled into callers; changing one requires
''' rebuilding every referencing project.
''' </summary>
Public Module CompilationFlags

    ''' <summary>
    ''' Allows to enable/disable custom wrappers for ambiant object (e,g, Environment.CurrentDirectory). 
    ''' Having wrappers generate strange serialized .xaml (no expression -> no wrapper -> can not modify). These generated code should be analysed before enabling/disabling them. 
    ''' </summary>
    Public Const EnableCurrentDirectoryWrapper As Boolean = True


End Module
