' Implements the compiled-expression contract for a workflow that has no expressions of its own.
' The constructor only stores the root. The typed lookup always refuses, and the untyped lookup
' always throws. Every id-based method returns Nothing or an empty list, so no order of calls ever
' yields a runnable expression.
Namespace Namespace_8fb0

    ''' <summary>
    ''' Compiled expression root of SHA1_Close. The workflow holds no VB text expressions, so this
    ''' root accepts none and has no typed data contexts.
    ''' </summary>
    Public Class SHA1_Close_Expressions
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

        ''' <summary>
        ''' Set once by the constructor and never reassigned, so it is never Nothing once an
        ''' instance exists.
        ''' </summary>
        Private rootActivity As System.Activities.Activity

        Public Sub New(ByVal rootActivity As System.Activities.Activity)
            ' A null root is rejected at construction with ArgumentNullException naming the
            ' parameter, so no instance is ever built around a missing root.
            If rootActivity Is Nothing Then
                Throw New System.ArgumentNullException("rootActivity")
            End If
            Me.rootActivity = rootActivity
        End Sub

        ''' <summary>
        ''' These attributes keep the member out of property grids and IntelliSense. They do not
        ''' change how the host calls it.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
            ' A fixed answer that depends on nothing in the workflow, since there is no expression
            ' text to agree with.
            Return "VB"
        End Function

        ''' <summary>
        ''' The locations and activity context are not read, so any id gives Nothing without
        ''' touching the data-context machinery.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
            ' No id is ever handed out, so every id is unknown.
            Return Nothing
        End Function

        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
            ' The overload that takes resolved Locations behaves the same way. Any id, including
            ' -1, gives Nothing.
            Return Nothing
        End Function

        ''' <summary>
        ''' The type, text, isReference flag and locations are all ignored, so the answer is the
        ''' same for every request.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
            ' -1 with False: this root runs no expression.
            expressionId = -1
            Return False
        End Function

        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
            ' Only the form that takes a Type resolves expressions.
            Throw New Global.System.NotSupportedException
        End Function

        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
            ' A new empty list is built on each call for any id, so a caller that changes it does
            ' not affect later calls.
            Return New System.Collections.Generic.List(Of String)()
        End Function

        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
            ' No tree exists for any id, so Nothing comes back even for ids the host never
            ' obtained.
            Return Nothing
        End Function

    End Class

End Namespace
