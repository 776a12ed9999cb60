' Lets the workflow runtime evaluate four fixed expressions as compiled code: two message strings
' and two LogLevel.Info values. CanExecuteExpression maps an expression's source text, requested
' type and reference flag to an integer id. InvokeExpression and GetExpressionTreeForExpression
' then dispatch on that same id, so the numbering must match across all three. Every evaluation
' and tree goes through the nested TypedDataContext1_ForReadOnly class, whose methods return the
' constants. The nested data-context classes form base-to-derived chains: each level stores an
' offset into the location list and passes it down, and a shared Validate checks the list's shape.
' The root activity is fixed at construction, while the data-context activities object is resolved
' lazily on the first context-based invoke.
Imports System.CodeDom.Compiler
Imports System.ComponentModel

Imports UiPath.Core.Activities
Imports UiPath.Shared.Activities
Imports __Calculate_Client_Security_Hash1.System1.System1_Close__

Namespace Namespace_f003

    Public Class System1_Close_Expressions
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

        ''' <summary>
        ''' Set once by the constructor and never replaced. Each context-based invoke passes it to
        ''' the framework helpers to find the data-context activities and the per-context cache.
        ''' </summary>
        Private rootActivity As System.Activities.Activity
        ''' <summary>
        ''' Stays Nothing until the first InvokeExpression call that receives an ActivityContext,
        ''' then holds the opaque result of GetDataContextActivities for all later calls on this
        ''' instance. The Location-list overload never fills it.
        ''' </summary>
        Private dataContextActivities As Object
        ''' <summary>
        ''' Never changed after initialisation, so both framework helpers are always asked for the
        ''' implementation view of the root activity.
        ''' </summary>
        Private forImplementation As Boolean = True

        ''' <summary>
        ''' Rejects a null root up front, because every context-based invoke hands this value to the
        ''' framework helpers.
        ''' </summary>
        Public Sub New(rootActivity As System.Activities.Activity)
            If rootActivity Is Nothing Then
                Throw New ArgumentNullException("rootActivity")
            End If
            Me.rootActivity = rootActivity
        End Sub

        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage

            ' The host uses this to know that the texts compared in CanExecuteExpression are
            ' Visual Basic source.
            Return "VB"
        End Function

        ''' <summary>
        ''' Evaluates an expression id against a running activity context. All four ids share one
        ''' cache slot holding a single TypedDataContext1_ForReadOnly per context, so whichever id
        ''' runs first creates it and the others reuse it. An unknown id returns Nothing instead of
        ''' throwing.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function InvokeExpression(expressionId As Integer, locations As IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

            ' Resolved only on the first call and kept in the field afterwards, so the lookup cost
            ' is paid once per instance.
            If dataContextActivities Is Nothing Then
                dataContextActivities = System1_Close_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
            End If

            If expressionId = 0 Then
                ' The count of 1 requests a cache with a single slot, index 0, because only one
                ' data-context type is used by these expressions.
                Dim compiledDataContextCache = System1_Close_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 1)
                ' Slot 0 is empty the first time an expression runs in this context. Passing True
                ' makes the new data context compute its location offset from the list length.
                If compiledDataContextCache(0) Is Nothing Then
                    compiledDataContextCache(0) = New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                ' The ValueType_ wrapper calls GetValueTypeValues before returning the first
                ' message string as Object.
                Return CType(compiledDataContextCache(0), System1_Close_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get()

            ElseIf expressionId = 1 Then
                ' Same cache and slot as id 0, so a data context created while evaluating any id
                ' is reused here.
                Dim compiledDataContextCache = System1_Close_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 1)
                If compiledDataContextCache(0) Is Nothing Then
                    compiledDataContextCache(0) = New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                ' Returns LogLevel.Info, boxed into the Object result.
                Return CType(compiledDataContextCache(0), System1_Close_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr1Get()

            ElseIf expressionId = 2 Then
                ' Shares slot 0 with the other ids, as above.
                Dim compiledDataContextCache = System1_Close_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 1)
                If compiledDataContextCache(0) Is Nothing Then
                    compiledDataContextCache(0) = New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                ' Returns the second message string.
                Return CType(compiledDataContextCache(0), System1_Close_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr2Get()

            ElseIf expressionId = 3 Then
                ' Shares slot 0 with the other ids.
                Dim compiledDataContextCache = System1_Close_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 1)
                If compiledDataContextCache(0) Is Nothing Then
                    compiledDataContextCache(0) = New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                ' Returns LogLevel.Info again, through its own method pair.
                Return CType(compiledDataContextCache(0), System1_Close_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr3Get()

            Else
                ' Ids outside 0 to 3 yield Nothing.
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' This overload receives resolved Location objects and no activity context. No cache is
        ''' involved, so each call builds a fresh data context and discards it after reading the
        ''' value.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function InvokeExpression(expressionId As Integer, locations As IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

            If expressionId = 0 Then
                ' With computelocationsOffset True, the offset is locations.Count minus the
                ' expected count, which is 0 at this level. For example, 3 locations give an
                ' offset of 3.
                Dim compiledDataContext = New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return compiledDataContext.ValueType___Expr0Get()
            ElseIf expressionId = 1 Then
                Dim compiledDataContext = New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return compiledDataContext.ValueType___Expr1Get()
            ElseIf expressionId = 2 Then
                Dim compiledDataContext = New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return compiledDataContext.ValueType___Expr2Get()
            ElseIf expressionId = 3 Then
                Dim compiledDataContext = New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return compiledDataContext.ValueType___Expr3Get()
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Compares the exact source text, the requested type and the reference flag with the four
        ''' known expressions, and returns through expressionId the id that the invoke and tree
        ''' methods understand. The checks run in order, and the first match sets the id and returns
        ''' True. Two entries with the same type and text therefore always resolve to the lower id.
        ''' Requests for a reference (l-value) never match.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function CanExecuteExpression(type As Type, expressionText As String, isReference As Boolean, locations As IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression


            ' The text must equal the VB literal exactly, including its surrounding double quotes.
            ' The requested type must be Object, not String.
            If (Not isReference AndAlso type Is GetType(Object) AndAlso
               expressionText = """System1_Close yapılıyor...""" AndAlso
               System1_Close_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)
            ) Then

                expressionId = 0
                Return True
            End If

            ' The enum is matched only by its fully qualified text. A shorter form such as
            ' LogLevel.Info would not match.
            If (Not isReference AndAlso type Is GetType(LogLevel) AndAlso
               expressionText = "UiPath.Core.Activities.LogLevel.Info" AndAlso
               System1_Close_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)
            ) Then

                expressionId = 1
                Return True
            End If

            If (Not isReference AndAlso type Is GetType(Object) AndAlso
               expressionText = """System1_Close yapıldı.""" AndAlso
               System1_Close_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)
            ) Then

                expressionId = 2
                Return True
            End If

            If (Not isReference AndAlso type Is GetType(LogLevel) AndAlso
               expressionText = "UiPath.Core.Activities.LogLevel.Info" AndAlso
               System1_Close_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)
            ) Then

                expressionId = 3
                Return True
            End If
            ' -1 marks a miss. Callers must rely on the False result rather than treat the id as
            ' valid.
            expressionId = -1
            Return False

        End Function

        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function CanExecuteExpression(expressionText As String, isReference As Boolean, locations As IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression

            Throw New NotImplementedException()

        End Function

        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function GetRequiredLocations(expressionId As Integer) As IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations

            ' Returns an empty list for every id, including unknown ones, because none of the four
            ' expressions reads a workflow variable or argument.
            Return New List(Of String)()
        End Function

        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
            ' Builds the tree from a data context that has only location references and no runtime
            ' values. An unknown id returns Nothing.
            If expressionId = 0 Then
                ' The tree is the lambda in __Expr0GetTree passed through the base class's
                ' RewriteExpressionTree.
                Return New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr0GetTree()
            ElseIf expressionId = 1 Then
                Return New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr1GetTree()
            ElseIf expressionId = 2 Then
                Return New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr2GetTree()
            ElseIf expressionId = 3 Then
                Return New System1_Close_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr3GetTree()
            Else
                Return Nothing
            End If
        End Function


        ''' <summary>
        ''' Root of the writable chain. It declares no locations, so its expected location count is
        ''' 0 and its Validate accepts any list.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class System1_Close_Expressions_TypedDataContext0
            Inherits System.Activities.XamlIntegration.CompiledDataContext


            ''' <summary>
            ''' Index in the full location list where this level's own locations start. It is set
            ''' only through SetLocationsOffset.
            ''' </summary>
            Private locationsOffset As Integer
            ''' <summary>
            ''' Shared by all instances and written by Validate. Constructors therefore read the
            ''' value stored by the most recent Validate call, which is 0 at this level in every
            ''' case.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(locations As IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    ' With 0 expected locations, the offset equals the list length. For example, 2
                    ' locations give an offset of 2.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As IList(Of System.Activities.Location), computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Makes the framework's shared lookup available to the enclosing class as a Friend
            ''' member.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
                Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            ''' <summary>
            ''' Returns the framework's per-context array of data contexts. compiledDataContextCount
            ''' sets how many slots the caller expects to use.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Overridable so that a derived level can record the offset and then forward the same
            ''' value to this base.
            ''' </summary>
            Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' validateLocationCount True marks the entry call, which may check the list length.
            ''' False marks a call from a derived level that has already fixed the offset.
            ''' </summary>
            Public Overloads Shared Function Validate(locationReferences As IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean

                If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                    Return False
                End If

                ' Records that this level consumes no locations. Constructors rely on this when
                ' computing the offset.
                expectedLocationsCount = 0
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Read-only counterpart of the root level. InvokeExpression uses its shared helper to
        ''' resolve the data-context activities. Its offset and Validate behaviour match the
        ''' writable root.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class System1_Close_Expressions_TypedDataContext0_ForReadOnly
            Inherits System.Activities.XamlIntegration.CompiledDataContext


            Private locationsOffset As Integer
            ''' <summary>
            ''' Shared and written by Validate, as in the writable root. It is 0 here in every case.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(locations As IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    ' The offset equals the list length, because this level expects no locations.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As IList(Of System.Activities.Location), computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Exposes GetDataContextActivities to the enclosing class, which calls it once per
            ''' instance and caches the result.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
                Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' Accepts any list and resets the shared expected count to 0. Derived read-only levels
            ''' call it with validateLocationCount False.
            ''' </summary>
            Public Overloads Shared Function Validate(locationReferences As IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean

                If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                    Return False
                End If

                expectedLocationsCount = 0
                Return True
            End Function
        End Class

        ''' <summary>
        ''' Second level of the writable chain. It adds no locations of its own and defers to the
        ''' root level for the rest.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class System1_Close_Expressions_TypedDataContext1
            Inherits System1_Close_Expressions_TypedDataContext0


            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(locations As IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
                ' Passes False so the base level does not compute an offset on its own. This level
                ' computes the offset once and pushes it down through its SetLocationsOffset.
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As IList(Of System.Activities.Location), computelocationsOffset As Boolean)
                ' Same rule as the other constructor: the offset is computed only here and
                ' forwarded to the base.
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Keeps the offset equal at every level of the chain. Each level stores the value,
            ''' then hands the same number to its base. For example, 5 locations give an offset of 5
            ''' at both levels.
            ''' </summary>
            Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' Checks this level's own locations (none here), then calls the base level with
            ''' validateLocationCount False and the same offset, so the length check happens only
            ''' once.
            ''' </summary>
            Public Overloads Shared Function Validate(locationReferences As IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean

                If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                    Return False
                End If

                expectedLocationsCount = 0
                If Not System1_Close_Expressions_TypedDataContext0.Validate(locationReferences, False, offset) Then
                    Return False
                End If

                Return True
            End Function
        End Class

        ''' <summary>
        ''' The only data-context class the enclosing methods instantiate. Each of the four
        ''' expressions appears as a constant-returning method, a tree-building method and a
        ''' ValueType_ wrapper.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class System1_Close_Expressions_TypedDataContext1_ForReadOnly
            Inherits System1_Close_Expressions_TypedDataContext0_ForReadOnly


            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(locations As IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
                ' Passes False so the offset is computed only here and forwarded down through
                ' SetLocationsOffset.
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As IList(Of System.Activities.Location), computelocationsOffset As Boolean)
                ' Same offset rule for the Location-list constructor that the context-free
                ' InvokeExpression uses.
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            ''' <summary>
            ''' Builds a context with location references only. GetExpressionTreeForExpression uses
            ''' this form, and no values can be read from it.
            ''' </summary>
            Public Sub New(locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                ' Forwards the offset to the read-only root so both levels agree on it.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' Builds the same constant as a lambda, so the tree and __Expr0Get must stay equal if
            ''' the message changes.
            ''' </summary>
            Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
                Dim treeExpression As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "System1_Close yapılıyor..."
                Return MyBase.RewriteExpressionTree(treeExpression)
            End Function

            ''' <summary>
            ''' DebuggerHidden stops the debugger from stepping into this constant body.
            ''' </summary>
            <DebuggerHidden()>
            Public Function __Expr0Get() As Object
                Return "System1_Close yapılıyor..."
            End Function

            ''' <summary>
            ''' InvokeExpression reads the value only through this wrapper, which calls the base
            ''' class's GetValueTypeValues before the body.
            ''' </summary>
            Public Function ValueType___Expr0Get() As Object
                GetValueTypeValues()
                Return __Expr0Get()
            End Function
            ''' <summary>
            ''' Tree form of LogLevel.Info for id 1. It must stay in step with __Expr1Get.
            ''' </summary>
            Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
                Dim treeExpression As System.Linq.Expressions.Expression(Of System.Func(Of LogLevel)) = Function() LogLevel.Info
                Return MyBase.RewriteExpressionTree(treeExpression)
            End Function

            <DebuggerHidden()>
            Public Function __Expr1Get() As LogLevel
                Return LogLevel.Info
            End Function

            ''' <summary>
            ''' Returns the enum typed. The caller in InvokeExpression boxes it into Object.
            ''' </summary>
            Public Function ValueType___Expr1Get() As LogLevel
                GetValueTypeValues()
                Return __Expr1Get()
            End Function
            ''' <summary>
            ''' Tree form of the second message. It must stay equal to __Expr2Get.
            ''' </summary>
            Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
                Dim treeExpression As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "System1_Close yapıldı."
                Return MyBase.RewriteExpressionTree(treeExpression)
            End Function

            <DebuggerHidden()>
            Public Function __Expr2Get() As Object
                Return "System1_Close yapıldı."
            End Function

            ''' <summary>
            ''' Wrapper used for id 2, with the same GetValueTypeValues step as the others.
            ''' </summary>
            Public Function ValueType___Expr2Get() As Object
                GetValueTypeValues()
                Return __Expr2Get()
            End Function
            ''' <summary>
            ''' Tree form for id 3, which has the same value and type as id 1.
            ''' </summary>
            Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
                Dim treeExpression As System.Linq.Expressions.Expression(Of System.Func(Of LogLevel)) = Function() LogLevel.Info
                Return MyBase.RewriteExpressionTree(treeExpression)
            End Function

            <DebuggerHidden()>
            Public Function __Expr3Get() As LogLevel
                Return LogLevel.Info
            End Function

            ''' <summary>
            ''' Wrapper used for id 3. Both LogLevel wrappers return the same enum value.
            ''' </summary>
            Public Function ValueType___Expr3Get() As LogLevel
                GetValueTypeValues()
                Return __Expr3Get()
            End Function

            ''' <summary>
            ''' Every CanExecuteExpression check runs this with validateLocationCount True and
            ''' offset 0. This level needs no named locations, so the result depends only on the
            ''' base check, which also accepts any list.
            ''' </summary>
            Public Overloads Shared Function Validate(locationReferences As IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean

                If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                    Return False
                End If

                expectedLocationsCount = 0
                If Not System1_Close_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset) Then
                    Return False
                End If

                Return True
            End Function
        End Class

        ''' <summary>
        ''' Third level of the writable chain. It adds one location named ContextTarget of type
        ''' Object, which is expected as the last entry in the list.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class System1_Close_Expressions_TypedDataContext2
            Inherits System1_Close_Expressions_TypedDataContext1


            Private locationsOffset As Integer
            ''' <summary>
            ''' Set to 1 by this level's Validate. Before any call to Validate it is still 0, which
            ''' would shift the computed offset by one.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            Public Sub New(locations As IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' Once Validate has run, the expected count is 1. For example, 5 locations
                    ' give an offset of 4, which points at the last location.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As IList(Of System.Activities.Location), computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Reads and writes this level's slot 0, shifted by the offset. For example, an offset
            ''' of 4 reaches location index 4.
            ''' </summary>
            Protected Property ContextTarget() As Object
                Get
                    Return GetVariableValue(0 + Me.locationsOffset)
                End Get
                Set(value As Object)
                    SetVariableValue(0 + Me.locationsOffset, value)
                End Set
            End Property

            Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                ' Stores the offset and forwards it to the second level, which forwards it to the
                ' root.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' On the entry call, requires at least one location and treats the last one as
            ''' ContextTarget. For example, 3 references give an offset of 2. Lower levels are then
            ''' checked with validateLocationCount False and that offset.
            ''' </summary>
            Public Overloads Shared Function Validate(locationReferences As IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean

                If validateLocationCount AndAlso (locationReferences.Count < 1) Then
                    Return False
                End If

                If validateLocationCount Then
                    offset = locationReferences.Count - 1
                End If

                expectedLocationsCount = 1
                ' Both the name and the exact type must match. A location typed String or any
                ' other subtype of Object fails.
                If Not (locationReferences(offset + 0).Name = "ContextTarget" AndAlso locationReferences(offset + 0).Type Is GetType(Object)) Then
                    Return False
                End If

                If Not System1_Close_Expressions_TypedDataContext1.Validate(locationReferences, False, offset) Then
                    Return False
                End If

                Return True
            End Function
        End Class

        ''' <summary>
        ''' Read-only twin of the third level. ContextTarget has a getter only, and validation
        ''' follows the same rules.
        ''' </summary>
        <GeneratedCode("UiPath.Workflow", "6.0.0.0")>
        <Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
        Private Class System1_Close_Expressions_TypedDataContext2_ForReadOnly
            Inherits System1_Close_Expressions_TypedDataContext1_ForReadOnly


            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(locations As IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' Uses the shared expected count of 1 set by Validate, so the offset points at
                    ' the last location.
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As IList(Of System.Activities.Location), computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Reads location index offset + 0, which is the last entry when the offset was
            ''' computed from a count of 1.
            ''' </summary>
            Protected ReadOnly Property ContextTarget() As Object
                Get
                    Return GetVariableValue(0 + Me.locationsOffset)
                End Get
            End Property

            Friend Overloads Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                ' Keeps all three read-only levels on the same offset.
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            Public Overloads Shared Function Validate(locationReferences As IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean

                If validateLocationCount AndAlso (locationReferences.Count < 1) Then
                    Return False
                End If

                If validateLocationCount Then
                    ' Overwrites the offset parameter so ContextTarget is always taken from the
                    ' end of the list.
                    offset = locationReferences.Count - 1
                End If

                expectedLocationsCount = 1
                ' Rejects the list unless the last entry is named ContextTarget and is typed
                ' exactly Object.
                If Not (locationReferences(offset + 0).Name = "ContextTarget" AndAlso locationReferences(offset + 0).Type Is GetType(Object)) Then
                    Return False
                End If

                ' Checks the remaining read-only levels with the same offset and without repeating
                ' the length check.
                If Not System1_Close_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset) Then
                    Return False
                End If

                Return True
            End Function
        End Class

    End Class
End Namespace
