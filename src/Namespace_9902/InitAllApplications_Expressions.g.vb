Option Strict On
Option Explicit On

Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.ComponentModel
Imports System.Data
Imports System.Diagnostics
Imports System.Linq.Expressions
Imports System.Net.Mail
Imports System.Runtime.CompilerServices
Imports System

Public Class InitAllApplications_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    Private rootActivity As System.Activities.Activity
    
    Private dataContextActivities As Object
    
    Private forImplementation As Boolean = True
    
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then
            Dim __compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (Nothing Is __compiledDataContextCache(0)) Then
                __compiledDataContextCache(0) = New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(__compiledDataContextCache(0),InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get
        Else
            If (expressionId = 1) Then
                Dim __compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (Nothing Is __compiledDataContextCache(0)) Then
                    __compiledDataContextCache(0) = New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(__compiledDataContextCache(0),InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr1Get
            Else
                If (expressionId = 2) Then
                    Dim __compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                    If (Nothing Is __compiledDataContextCache(1)) Then
                        __compiledDataContextCache(1) = New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, activityContext, true)
                    End If
                    Dim compiledDataContext As InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2 = CType(__compiledDataContextCache(1),InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)
                    Return compiledDataContext.GetLocation(Of UiPath.Core.Browser)(New System.Func(Of UiPath.Core.Browser)(AddressOf compiledDataContext.ValueType___Expr2Get), New System.Action(Of UiPath.Core.Browser)(AddressOf compiledDataContext.ValueType___Expr2Set), expressionId, Me.rootActivity, activityContext)
                Else
                    If (expressionId = 3) Then
                        Dim __compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                        If (Nothing Is __compiledDataContextCache(1)) Then
                            __compiledDataContextCache(1) = New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, activityContext, true)
                        End If
                        Dim compiledDataContext As InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2 = CType(__compiledDataContextCache(1),InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)
                        Return compiledDataContext.GetLocation(Of UiPath.Core.Browser)(New System.Func(Of UiPath.Core.Browser)(AddressOf compiledDataContext.ValueType___Expr3Get), New System.Action(Of UiPath.Core.Browser)(AddressOf compiledDataContext.ValueType___Expr3Set), expressionId, Me.rootActivity, activityContext)
                    Else
                        If (expressionId = 4) Then
                            Dim __compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                            If (Nothing Is __compiledDataContextCache(1)) Then
                                __compiledDataContextCache(1) = New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, activityContext, true)
                            End If
                            Dim compiledDataContext As InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2 = CType(__compiledDataContextCache(1),InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)
                            Return compiledDataContext.GetLocation(Of System.Data.DataTable)(New System.Func(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr4Get), New System.Action(Of System.Data.DataTable)(AddressOf compiledDataContext.ValueType___Expr4Set), expressionId, Me.rootActivity, activityContext)
                        Else
                            If (expressionId = 5) Then
                                Dim __compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                                If (Nothing Is __compiledDataContextCache(1)) Then
                                    __compiledDataContextCache(1) = New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, activityContext, true)
                                End If
                                Dim compiledDataContext As InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2 = CType(__compiledDataContextCache(1),InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)
                                Return compiledDataContext.GetLocation(Of UiPath.Core.Browser)(New System.Func(Of UiPath.Core.Browser)(AddressOf compiledDataContext.ValueType___Expr5Get), New System.Action(Of UiPath.Core.Browser)(AddressOf compiledDataContext.ValueType___Expr5Set), expressionId, Me.rootActivity, activityContext)
                            Else
                                If (expressionId = 6) Then
                                    Dim __compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                                    If (Nothing Is __compiledDataContextCache(0)) Then
                                        __compiledDataContextCache(0) = New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                    End If
                                    Return CType(__compiledDataContextCache(0),InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim __compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                                        If (Nothing Is __compiledDataContextCache(1)) Then
                                            __compiledDataContextCache(1) = New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, activityContext, true)
                                        End If
                                        Dim compiledDataContext As InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2 = CType(__compiledDataContextCache(1),InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)
                                        Return compiledDataContext.GetLocation(Of UiPath.Core.Browser)(New System.Func(Of UiPath.Core.Browser)(AddressOf compiledDataContext.ValueType___Expr7Get), New System.Action(Of UiPath.Core.Browser)(AddressOf compiledDataContext.ValueType___Expr7Set), expressionId, Me.rootActivity, activityContext)
                                    Else
                                        If (expressionId = 8) Then
                                            Dim __compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                                            If (Nothing Is __compiledDataContextCache(0)) Then
                                                __compiledDataContextCache(0) = New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                                            End If
                                            Return CType(__compiledDataContextCache(0),InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr8Get
                                        Else
                                            If (expressionId = 9) Then
                                                Dim __compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
                                                If (Nothing Is __compiledDataContextCache(1)) Then
                                                    __compiledDataContextCache(1) = New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, activityContext, true)
                                                End If
                                                Dim compiledDataContext As InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2 = CType(__compiledDataContextCache(1),InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)
                                                Return compiledDataContext.GetLocation(Of System.Data.DataRow())(New System.Func(Of System.Data.DataRow())(AddressOf compiledDataContext.ValueType___Expr9Get), New System.Action(Of System.Data.DataRow())(AddressOf compiledDataContext.ValueType___Expr9Set), expressionId, Me.rootActivity, activityContext)
                                            Else
                                                Return Nothing
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (expressionId = 0) Then
            Dim __compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return __compiledDataContext.ValueType___Expr0Get
        Else
            If (expressionId = 1) Then
                Dim __compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                Return __compiledDataContext.ValueType___Expr1Get
            Else
                If (expressionId = 2) Then
                    Dim __compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, true)
                    Return __compiledDataContext.GetLocation(Of UiPath.Core.Browser)(New System.Func(Of UiPath.Core.Browser)(AddressOf __compiledDataContext.ValueType___Expr2Get), New System.Action(Of UiPath.Core.Browser)(AddressOf __compiledDataContext.ValueType___Expr2Set))
                Else
                    If (expressionId = 3) Then
                        Dim __compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, true)
                        Return __compiledDataContext.GetLocation(Of UiPath.Core.Browser)(New System.Func(Of UiPath.Core.Browser)(AddressOf __compiledDataContext.ValueType___Expr3Get), New System.Action(Of UiPath.Core.Browser)(AddressOf __compiledDataContext.ValueType___Expr3Set))
                    Else
                        If (expressionId = 4) Then
                            Dim __compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, true)
                            Return __compiledDataContext.GetLocation(Of System.Data.DataTable)(New System.Func(Of System.Data.DataTable)(AddressOf __compiledDataContext.ValueType___Expr4Get), New System.Action(Of System.Data.DataTable)(AddressOf __compiledDataContext.ValueType___Expr4Set))
                        Else
                            If (expressionId = 5) Then
                                Dim __compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, true)
                                Return __compiledDataContext.GetLocation(Of UiPath.Core.Browser)(New System.Func(Of UiPath.Core.Browser)(AddressOf __compiledDataContext.ValueType___Expr5Get), New System.Action(Of UiPath.Core.Browser)(AddressOf __compiledDataContext.ValueType___Expr5Set))
                            Else
                                If (expressionId = 6) Then
                                    Dim __compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                    Return __compiledDataContext.ValueType___Expr6Get
                                Else
                                    If (expressionId = 7) Then
                                        Dim __compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, true)
                                        Return __compiledDataContext.GetLocation(Of UiPath.Core.Browser)(New System.Func(Of UiPath.Core.Browser)(AddressOf __compiledDataContext.ValueType___Expr7Get), New System.Action(Of UiPath.Core.Browser)(AddressOf __compiledDataContext.ValueType___Expr7Set))
                                    Else
                                        If (expressionId = 8) Then
                                            Dim __compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                                            Return __compiledDataContext.ValueType___Expr8Get
                                        Else
                                            If (expressionId = 9) Then
                                                Dim __compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locations, true)
                                                Return __compiledDataContext.GetLocation(Of System.Data.DataRow())(New System.Func(Of System.Data.DataRow())(AddressOf __compiledDataContext.ValueType___Expr9Get), New System.Action(Of System.Data.DataRow())(AddressOf __compiledDataContext.ValueType___Expr9Set))
                                            Else
                                                Return Nothing
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        If ((Not (isReference)  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """Opening applications...""")  _
                    AndAlso InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
            expressionId = 0
            Return true
        Else
            If ((Not (isReference)  _
                        AndAlso (type Is GetType(String))  _
                        AndAlso (expressionText = "in_Config(""System1URL"").ToString")  _
                        AndAlso InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                expressionId = 1
                Return true
            Else
                If ((isReference  _
                            AndAlso (type Is GetType(UiPath.Core.Browser))  _
                            AndAlso (expressionText = "out_AcmeBrowser")  _
                            AndAlso InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                    expressionId = 2
                    Return true
                Else
                    If ((isReference  _
                                AndAlso (type Is GetType(UiPath.Core.Browser))  _
                                AndAlso (expressionText = "out_AcmeBrowser")  _
                                AndAlso InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                        expressionId = 3
                        Return true
                    Else
                        If ((isReference  _
                                    AndAlso (type Is GetType(System.Data.DataTable))  _
                                    AndAlso (expressionText = "dt_TransactionData")  _
                                    AndAlso InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                            expressionId = 4
                            Return true
                        Else
                            If ((isReference  _
                                        AndAlso (type Is GetType(UiPath.Core.Browser))  _
                                        AndAlso (expressionText = "out_AcmeBrowser")  _
                                        AndAlso InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                                expressionId = 5
                                Return true
                            Else
                                If ((Not (isReference)  _
                                            AndAlso (type Is GetType(String))  _
                                            AndAlso (expressionText = "in_Config(""SHA1URL"").ToString")  _
                                            AndAlso InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                    expressionId = 6
                                    Return true
                                Else
                                    If ((isReference  _
                                                AndAlso (type Is GetType(UiPath.Core.Browser))  _
                                                AndAlso (expressionText = "out_SHABrowser")  _
                                                AndAlso InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                                        expressionId = 7
                                        Return true
                                    Else
                                        If ((Not (isReference)  _
                                                    AndAlso (type Is GetType(System.Data.DataRow()))  _
                                                    AndAlso (expressionText = "dt_TransactionData.Select(""Type='WI5' AND Status='Open'"")")  _
                                                    AndAlso InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0))) Then
                                            expressionId = 8
                                            Return true
                                        Else
                                            If ((isReference  _
                                                        AndAlso (type Is GetType(System.Data.DataRow()))  _
                                                        AndAlso (expressionText = "out_WIList")  _
                                                        AndAlso InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
                                                expressionId = 9
                                                Return true
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
        expressionId = -1
        Return false
    End Function

    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Only the typed overload above is supported. Calling this one always throws.
        Throw New Global.System.NotSupportedException
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return New List(Of String)
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            Dim compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
            Return compiledDataContext.__Expr0GetTree
        Else
            If (expressionId = 1) Then
                Dim compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                Return compiledDataContext.__Expr1GetTree
            Else
                If (expressionId = 2) Then
                    Dim compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locationReferences)
                    Return compiledDataContext.__Expr2GetTree
                Else
                    If (expressionId = 3) Then
                        Dim compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locationReferences)
                        Return compiledDataContext.__Expr3GetTree
                    Else
                        If (expressionId = 4) Then
                            Dim compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locationReferences)
                            Return compiledDataContext.__Expr4GetTree
                        Else
                            If (expressionId = 5) Then
                                Dim compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locationReferences)
                                Return compiledDataContext.__Expr5GetTree
                            Else
                                If (expressionId = 6) Then
                                    Dim compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                    Return compiledDataContext.__Expr6GetTree
                                Else
                                    If (expressionId = 7) Then
                                        Dim compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locationReferences)
                                        Return compiledDataContext.__Expr7GetTree
                                    Else
                                        If (expressionId = 8) Then
                                            Dim compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                                            Return compiledDataContext.__Expr8GetTree
                                        Else
                                            If (expressionId = 9) Then
                                                Dim compiledDataContext As New InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2(locationReferences)
                                                Return compiledDataContext.__Expr9GetTree
                                            Else
                                                Return Nothing
                                            End If
                                        End If
                                    End If
                                End If
                            End If
                        End If
                    End If
                End If
            End If
        End If
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class InitAllApplications_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If (locationReferences.Count < 0) Then
                    Return false
                End If
            End If
            expectedLocationsCount = 0
            Return true
        End Function
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class InitAllApplications_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If (locationReferences.Count < 0) Then
                    Return false
                End If
            End If
            expectedLocationsCount = 0
            Return true
        End Function
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class InitAllApplications_Expressions_TypedDataContext1
        Inherits InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext0
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property in_AssetValue() As Object
            Get
                Return MyBase.GetVariableValue(0+locationsOffset)
            End Get
            Set
                MyBase.SetVariableValue(0+locationsOffset, value)
            End Set
        End Property
        
        Protected Property in_TransactionData() As System.Data.DataTable
            Get
                Return CType(MyBase.GetVariableValue(1+locationsOffset),Global.System.Data.DataTable)
            End Get
            Set
                MyBase.SetVariableValue(1+locationsOffset, value)
            End Set
        End Property
        
        Protected Property in_Config() As System.Collections.Generic.Dictionary(Of String, Object)
            Get
                Return CType(MyBase.GetVariableValue(2+locationsOffset),Global.System.Collections.Generic.Dictionary(Of String, Object))
            End Get
            Set
                MyBase.SetVariableValue(2+locationsOffset, value)
            End Set
        End Property
        
        Protected Property out_AcmeBrowser() As UiPath.Core.Browser
            Get
                Return CType(MyBase.GetVariableValue(3+locationsOffset),Global.UiPath.Core.Browser)
            End Get
            Set
                MyBase.SetVariableValue(3+locationsOffset, value)
            End Set
        End Property
        
        Protected Property out_SHABrowser() As UiPath.Core.Browser
            Get
                Return CType(MyBase.GetVariableValue(4+locationsOffset),Global.UiPath.Core.Browser)
            End Get
            Set
                MyBase.SetVariableValue(4+locationsOffset, value)
            End Set
        End Property
        
        Protected Property out_WIList() As System.Data.DataRow()
            Get
                Return CType(MyBase.GetVariableValue(5+locationsOffset),Global.System.Data.DataRow())
            End Get
            Set
                MyBase.SetVariableValue(5+locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If (locationReferences.Count < 6) Then
                    Return false
                End If
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 6)
            End If
            expectedLocationsCount = 6
            If ((locationReferences(offset+0).Name = "in_AssetValue") AndAlso (locationReferences(offset+0).Type Is GetType(Object))) Then
            Else
                Return false
            End If
            If ((locationReferences(offset+1).Name = "in_TransactionData") AndAlso (locationReferences(offset+1).Type Is GetType(System.Data.DataTable))) Then
            Else
                Return false
            End If
            If ((locationReferences(offset+2).Name = "in_Config") AndAlso (locationReferences(offset+2).Type Is GetType(System.Collections.Generic.Dictionary(Of String, Object)))) Then
            Else
                Return false
            End If
            If ((locationReferences(offset+3).Name = "out_AcmeBrowser") AndAlso (locationReferences(offset+3).Type Is GetType(UiPath.Core.Browser))) Then
            Else
                Return false
            End If
            If ((locationReferences(offset+4).Name = "out_SHABrowser") AndAlso (locationReferences(offset+4).Type Is GetType(UiPath.Core.Browser))) Then
            Else
                Return false
            End If
            If ((locationReferences(offset+5).Name = "out_WIList") AndAlso (locationReferences(offset+5).Type Is GetType(System.Data.DataRow()))) Then
            Else
                Return false
            End If
            Return InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class InitAllApplications_Expressions_TypedDataContext1_ForReadOnly
        Inherits InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext0_ForReadOnly
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property in_AssetValue() As Object
            Get
                Return MyBase.GetVariableValue(0+locationsOffset)
            End Get
        End Property
        
        Protected ReadOnly Property in_TransactionData() As System.Data.DataTable
            Get
                Return CType(MyBase.GetVariableValue(1+locationsOffset),Global.System.Data.DataTable)
            End Get
        End Property
        
        Protected ReadOnly Property in_Config() As System.Collections.Generic.Dictionary(Of String, Object)
            Get
                Return CType(MyBase.GetVariableValue(2+locationsOffset),Global.System.Collections.Generic.Dictionary(Of String, Object))
            End Get
        End Property
        
        Protected ReadOnly Property out_AcmeBrowser() As UiPath.Core.Browser
            Get
                Return CType(MyBase.GetVariableValue(3+locationsOffset),Global.UiPath.Core.Browser)
            End Get
        End Property
        
        Protected ReadOnly Property out_SHABrowser() As UiPath.Core.Browser
            Get
                Return CType(MyBase.GetVariableValue(4+locationsOffset),Global.UiPath.Core.Browser)
            End Get
        End Property
        
        Protected ReadOnly Property out_WIList() As System.Data.DataRow()
            Get
                Return CType(MyBase.GetVariableValue(5+locationsOffset),Global.System.Data.DataRow())
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If (locationReferences.Count < 6) Then
                    Return false
                End If
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 6)
            End If
            expectedLocationsCount = 6
            If ((locationReferences(offset+0).Name = "in_AssetValue") AndAlso (locationReferences(offset+0).Type Is GetType(Object))) Then
            Else
                Return false
            End If
            If ((locationReferences(offset+1).Name = "in_TransactionData") AndAlso (locationReferences(offset+1).Type Is GetType(System.Data.DataTable))) Then
            Else
                Return false
            End If
            If ((locationReferences(offset+2).Name = "in_Config") AndAlso (locationReferences(offset+2).Type Is GetType(System.Collections.Generic.Dictionary(Of String, Object)))) Then
            Else
                Return false
            End If
            If ((locationReferences(offset+3).Name = "out_AcmeBrowser") AndAlso (locationReferences(offset+3).Type Is GetType(UiPath.Core.Browser))) Then
            Else
                Return false
            End If
            If ((locationReferences(offset+4).Name = "out_SHABrowser") AndAlso (locationReferences(offset+4).Type Is GetType(UiPath.Core.Browser))) Then
            Else
                Return false
            End If
            If ((locationReferences(offset+5).Name = "out_WIList") AndAlso (locationReferences(offset+5).Type Is GetType(System.Data.DataRow()))) Then
            Else
                Return false
            End If
            Return InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class InitAllApplications_Expressions_TypedDataContext2
        Inherits InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext1
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property dt_TransactionData() As System.Data.DataTable
            Get
                Return CType(MyBase.GetVariableValue(6+locationsOffset),Global.System.Data.DataTable)
            End Get
            Set
                MyBase.SetVariableValue(6+locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            Dim expTree As Expression(Of Func(Of UiPath.Core.Browser)) = Expression.Lambda(Of Func(Of UiPath.Core.Browser))(Expression.Property(Expression.Constant(Me, GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)), GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext1).GetMethod("get_out_AcmeBrowser", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type(-1) {  },Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As UiPath.Core.Browser
            Return Me.out_AcmeBrowser
        End Function
        
        Public Function ValueType___Expr2Get() As UiPath.Core.Browser
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr2Set(ByVal value As UiPath.Core.Browser)
            Me.out_AcmeBrowser = value
        End Sub
        
        Public Sub ValueType___Expr2Set(ByVal value As UiPath.Core.Browser)
            Me.GetValueTypeValues
            Me.__Expr2Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            Dim expTree As Expression(Of Func(Of UiPath.Core.Browser)) = Expression.Lambda(Of Func(Of UiPath.Core.Browser))(Expression.Property(Expression.Constant(Me, GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)), GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext1).GetMethod("get_out_AcmeBrowser", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type(-1) {  },Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As UiPath.Core.Browser
            Return Me.out_AcmeBrowser
        End Function
        
        Public Function ValueType___Expr3Get() As UiPath.Core.Browser
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr3Set(ByVal value As UiPath.Core.Browser)
            Me.out_AcmeBrowser = value
        End Sub
        
        Public Sub ValueType___Expr3Set(ByVal value As UiPath.Core.Browser)
            Me.GetValueTypeValues
            Me.__Expr3Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            Dim expTree As Expression(Of Func(Of System.Data.DataTable)) = Expression.Lambda(Of Func(Of System.Data.DataTable))(Expression.Property(Expression.Constant(Me, GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)), GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2).GetMethod("get_dt_TransactionData", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type(-1) {  },Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As System.Data.DataTable
            Return Me.dt_TransactionData
        End Function
        
        Public Function ValueType___Expr4Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr4Set(ByVal value As System.Data.DataTable)
            Me.dt_TransactionData = value
        End Sub
        
        Public Sub ValueType___Expr4Set(ByVal value As System.Data.DataTable)
            Me.GetValueTypeValues
            Me.__Expr4Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            Dim expTree As Expression(Of Func(Of UiPath.Core.Browser)) = Expression.Lambda(Of Func(Of UiPath.Core.Browser))(Expression.Property(Expression.Constant(Me, GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)), GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext1).GetMethod("get_out_AcmeBrowser", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type(-1) {  },Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As UiPath.Core.Browser
            Return Me.out_AcmeBrowser
        End Function
        
        Public Function ValueType___Expr5Get() As UiPath.Core.Browser
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr5Set(ByVal value As UiPath.Core.Browser)
            Me.out_AcmeBrowser = value
        End Sub
        
        Public Sub ValueType___Expr5Set(ByVal value As UiPath.Core.Browser)
            Me.GetValueTypeValues
            Me.__Expr5Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            Dim expTree As Expression(Of Func(Of UiPath.Core.Browser)) = Expression.Lambda(Of Func(Of UiPath.Core.Browser))(Expression.Property(Expression.Constant(Me, GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)), GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext1).GetMethod("get_out_SHABrowser", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type(-1) {  },Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As UiPath.Core.Browser
            Return Me.out_SHABrowser
        End Function
        
        Public Function ValueType___Expr7Get() As UiPath.Core.Browser
            Me.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr7Set(ByVal value As UiPath.Core.Browser)
            Me.out_SHABrowser = value
        End Sub
        
        Public Sub ValueType___Expr7Set(ByVal value As UiPath.Core.Browser)
            Me.GetValueTypeValues
            Me.__Expr7Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            Dim expTree As Expression(Of Func(Of System.Data.DataRow())) = Expression.Lambda(Of Func(Of System.Data.DataRow()))(Expression.Property(Expression.Constant(Me, GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2)), GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext1).GetMethod("get_out_WIList", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type(-1) {  },Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr9Get() As System.Data.DataRow()
            Return Me.out_WIList
        End Function
        
        Public Function ValueType___Expr9Get() As System.Data.DataRow()
            Me.GetValueTypeValues
            Return Me.__Expr9Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr9Set(ByVal value() As System.Data.DataRow)
            Me.out_WIList = value
        End Sub
        
        Public Sub ValueType___Expr9Set(ByVal value() As System.Data.DataRow)
            Me.GetValueTypeValues
            Me.__Expr9Set(value)
            Me.SetValueTypeValues
        End Sub
        
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If (locationReferences.Count < 7) Then
                    Return false
                End If
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 7)
            End If
            expectedLocationsCount = 7
            If ((locationReferences(offset+6).Name = "dt_TransactionData") AndAlso (locationReferences(offset+6).Type Is GetType(System.Data.DataTable))) Then
            Else
                Return false
            End If
            Return InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class InitAllApplications_Expressions_TypedDataContext2_ForReadOnly
        Inherits InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext1_ForReadOnly
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property dt_TransactionData() As System.Data.DataTable
            Get
                Return CType(MyBase.GetVariableValue(6+locationsOffset),Global.System.Data.DataTable)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        '''<summary>
        ''' For internal use only.
        '''</summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            Dim expTree As Expression(Of Func(Of Object)) = Expression.Lambda(Of Func(Of Object))(Expression.Convert(Expression.Constant("Opening applications...", GetType(String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As Object
            Return "Opening applications..."
        End Function
        
        Public Function ValueType___Expr0Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            Dim expTree As Expression(Of Func(Of String)) = Expression.Lambda(Of Func(Of String))(Expression.Call(Expression.Call(Expression.Property(Expression.Constant(Me, GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly)), GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_Config", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type(-1) {  },Nothing)), GetType(System.Collections.Generic.Dictionary(Of String, Object)).GetMethod("get_Item", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type() {GetType(String)},Nothing), New System.Linq.Expressions.Expression() {Expression.Constant("System1URL", GetType(String))}), GetType(Object).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type(-1) {  },Nothing), New System.Linq.Expressions.Expression(-1) {}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As String
            Return Me.in_Config("System1URL").ToString
        End Function
        
        Public Function ValueType___Expr1Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            Dim expTree As Expression(Of Func(Of String)) = Expression.Lambda(Of Func(Of String))(Expression.Call(Expression.Call(Expression.Property(Expression.Constant(Me, GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly)), GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_Config", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type(-1) {  },Nothing)), GetType(System.Collections.Generic.Dictionary(Of String, Object)).GetMethod("get_Item", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type() {GetType(String)},Nothing), New System.Linq.Expressions.Expression() {Expression.Constant("SHA1URL", GetType(String))}), GetType(Object).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type(-1) {  },Nothing), New System.Linq.Expressions.Expression(-1) {}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As String
            Return Me.in_Config("SHA1URL").ToString
        End Function
        
        Public Function ValueType___Expr6Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            Dim expTree As Expression(Of Func(Of System.Data.DataRow())) = Expression.Lambda(Of Func(Of System.Data.DataRow()))(Expression.Call(Expression.Property(Expression.Constant(Me, GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly)), GetType(InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_dt_TransactionData", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type(-1) {  },Nothing)), GetType(System.Data.DataTable).GetMethod("Select", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance,Nothing,New System.Type() {GetType(String)},Nothing), New System.Linq.Expressions.Expression() {Expression.Constant("Type='WI5' AND Status='Open'", GetType(String))}), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(expTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr8Get() As System.Data.DataRow()
            Return Me.dt_TransactionData.Select("Type='WI5' AND Status='Open'")
        End Function
        
        Public Function ValueType___Expr8Get() As System.Data.DataRow()
            Me.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        Public Overloads Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If (locationReferences.Count < 7) Then
                    Return false
                End If
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 7)
            End If
            expectedLocationsCount = 7
            If ((locationReferences(offset+6).Name = "dt_TransactionData") AndAlso (locationReferences(offset+6).Type Is GetType(System.Data.DataTable))) Then
            Else
                Return false
            End If
            Return InitAllApplications_Expressions.InitAllApplications_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
        
    End Class
    
End Class
