' Resolves three string expressions of a workflow (in_MailTo, in_MailBody and in_MailSubject) for
' the System.Activities runtime through ICompiledExpressionRoot. CanExecuteExpression matches the
' expression text and result type, checks that the last three location references are those three
' string arguments, and hands back an id of 0, 1 or 2. InvokeExpression and
' GetExpressionTreeForExpression then dispatch on that id. Values are read through nested
' CompiledDataContext subclasses that index into the runtime's location list by a computed offset.
' Validate writes a shared expected count that the data context constructors later read, so
' matching has to come before invoking.
Imports System.Net.Security
Imports System.Net.Mail
Imports System
Imports System.Linq.Expressions
Namespace Namespace_dbfb
    ''' <summary>
    ''' Expression root for one workflow. Each instance is bound to the activity passed to its
    ''' constructor and lazily keeps the data context activity lookup for that root.
    ''' </summary>
    Public Class SendEmail_Expressions
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
        ''' <summary>
        ''' The root of the activity tree. It is passed to every cache lookup so that cached data
        ''' contexts are keyed to this tree.
        ''' </summary>
        Private rootActivity As System.Activities.Activity
        ''' <summary>
        ''' Filled on the first InvokeExpression call that carries an ActivityContext, then reused
        ''' for the life of the instance. It stays Nothing until that first call.
        ''' </summary>
        Private dataContextActivities As Object
        ''' <summary>
        ''' Never reassigned in this class, so every data context lookup is made for the
        ''' implementation view of the root.
        ''' </summary>
        Private forImplementation As Boolean = True
        ''' <summary>
        ''' Creates a new instance of SendEmail_Expressions
        ''' </summary>
        ''' <param name="rootActivity">The root activity of the tree containing the expression.</param>
        Public Sub New(rootActivity As System.Activities.Activity)
            ' A null root is rejected at construction, so later calls can pass rootActivity to the
            ' cache helpers without checking it.
            If rootActivity Is Nothing Then
                Throw New System.ArgumentNullException("rootActivity")
            End If
            Me.rootActivity = rootActivity
        End Sub

        ''' <summary>
        ''' Returns the language used for expressions.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
            Return "VB"
        End Function

        ''' <summary>
        ''' Invokes the expression and returns the result.
        ''' </summary>
        ''' <param name="expressionId">The ID of the expression to invoke.</param>
        ''' <param name="locations">The list of locations required by the expression.</param>
        ''' <param name="activityContext">The <see cref="System.Activities.ActivityContext"/> to use for evaluating the expression.</param>
        ''' <returns>The result of evaluating the expression.</returns>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
            'DataContexts are cached by workflowElement to achieve better performance.  In most cases, expression access is constant and on the same workflow element.   
            'Once in a while we must check that we can re-use the cached CompiledDataContext.  This happens when # of variables, or types change (arg counts).  

            'This code builds the data context.  This is slightly tricky because it also detects if there is a cached version of the data context, and then validates
            'that it can be re-used.

            If Me.dataContextActivities Is Nothing Then
                ' The lookup result depends only on rootActivity and forImplementation, and
                ' neither changes after construction, so computing it once is enough.
                Me.dataContextActivities = SendEmail_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
            End If
            'This code calls methods of the execution data context 
            If expressionId = 0 Then
                ' Asks for a cache array of length 1. All three expression ids use slot 0, so one
                ' data context instance serves in_MailTo, in_MailBody and in_MailSubject alike.
                Dim compiledDataContexts = SendEmail_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 1)
                ' An empty slot means no data context has been cached yet for this context. One is
                ' built with computelocationsOffset True so that it finds the three arguments at
                ' the end of the location list.
                If compiledDataContexts(0) Is Nothing Then
                    ' Storing the new context in the returned array is what makes it available to
                    ' later calls on the same cache.
                    compiledDataContexts(0) = New SendEmail_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                ' Id 0 was assigned to in_MailTo by CanExecuteExpression. Ids do not follow
                ' location order: location 0 is in_MailBody.
                Return CType(compiledDataContexts(0), SendEmail_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get()

            ElseIf expressionId = 1 Then
                ' Same cache path as id 0. Only the getter called at the end differs.
                Dim compiledDataContexts = SendEmail_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 1)
                If compiledDataContexts(0) Is Nothing Then
                    compiledDataContexts(0) = New SendEmail_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                ' Id 1 returns in_MailBody.
                Return CType(compiledDataContexts(0), SendEmail_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr1Get()

            ElseIf expressionId = 2 Then
                ' Same cache path as ids 0 and 1.
                Dim compiledDataContexts = SendEmail_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 1)
                If compiledDataContexts(0) Is Nothing Then
                    compiledDataContexts(0) = New SendEmail_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                ' Id 2 returns in_MailSubject.
                Return CType(compiledDataContexts(0), SendEmail_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr2Get()

            Else
                ' Any id other than 0, 1 or 2 yields Nothing rather than an error.
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Invokes the expression and returns the result.
        ''' </summary>
        ''' <param name="expressionId">The ID of the expression to invoke.</param>
        ''' <param name="locations">The list of locations required by the expression.</param>
        ''' <returns>The result of evaluating the expression.</returns>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        Public Function InvokeExpression(expressionId As Integer, locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
            ' Overload for callers that already hold resolved Location objects. No cache is used
            ' and a new data context is built on every call.
            If expressionId = 0 Then

                ' computelocationsOffset True makes the context use Count minus 3 as its offset.
                ' With 5 locations, for example, it reads in_MailTo from index 4.
                Dim locationsDataContext = New SendEmail_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return locationsDataContext.ValueType___Expr0Get()

            ElseIf expressionId = 1 Then

                Dim locationsDataContext = New SendEmail_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return locationsDataContext.ValueType___Expr1Get()

            ElseIf expressionId = 2 Then

                Dim locationsDataContext = New SendEmail_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return locationsDataContext.ValueType___Expr2Get()

            Else
                ' Unknown ids yield Nothing, the same as in the ActivityContext overload.
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Determines whether the specified expression can be executed by the <see cref="SendEmail_Expressions"/> instance.
        ''' </summary>
        ''' <param name="type">The type of the expression result.</param>
        ''' <param name="expressionText">The expression code text.</param>
        ''' <param name="isReference">Indicates whether the expression is being used in a reference context (i.e. OutArgument or InOutArgument).</param>
        ''' <param name="locations">The list of the locations usable by the expression.</param>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        Public Function CanExecuteExpression(type As Type, expressionText As String, isReference As Boolean, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression

            ' All three conditions must hold: a value (not reference) use, a String result, and an
            ' exact text match. Validate is then called with validateLocationCount True, so it
            ' ignores the offset of 0 passed here and takes the last three references instead.
            If (Not isReference) AndAlso type Is GetType(String) AndAlso expressionText = "in_MailTo" AndAlso SendEmail_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) Then
                ' These ids are the contract with InvokeExpression and
                ' GetExpressionTreeForExpression: 0 is in_MailTo, 1 is in_MailBody and 2 is
                ' in_MailSubject.
                expressionId = 0
                Return True
            ElseIf (Not isReference) AndAlso type Is GetType(String) AndAlso expressionText = "in_MailBody" AndAlso SendEmail_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) Then
                ' The same checks as for id 0, applied to in_MailBody.
                expressionId = 1
                Return True
            ElseIf (Not isReference) AndAlso type Is GetType(String) AndAlso expressionText = "in_MailSubject" AndAlso SendEmail_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) Then
                ' The same checks as for id 0, applied to in_MailSubject.
                expressionId = 2
                Return True
            Else
                ' -1 is written on every failed match, so the ByRef argument never keeps a stale
                ' id from an earlier call.
                expressionId = -1
                Return False
            End If
        End Function

        ''' <summary>
        ''' Determines whether the specified expression can be executed by the <see cref="SendEmail_Expressions"/> instance.
        ''' </summary>
        ''' <param name="expressionText">The expression code text.</param>
        ''' <param name="isReference">Indicates whether the expression is being used in a reference context (i.e. OutArgument or InOutArgument).</param>
        ''' <param name="locations">The list of the locations usable by the expression.</param>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        Public Function CanExecuteExpression(expressionText As String, isReference As Boolean, locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
            Throw New NotImplementedException()
        End Function

        ''' <summary>
        ''' Gets the list of required local variables for the given expression.
        ''' </summary>
        ''' <param name="expressionId">The ID of the expression.</param>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        Public Function GetRequiredLocations(expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
            ' Returns a new empty list for every id, including unknown ones.
            Return New List(Of String)()
        End Function

        ''' <summary>
        ''' Gets the <see cref="System.Linq.Expressions.Expression"/> AST of the specified expression.
        ''' </summary>
        ''' <param name="expressionId">The ID of the Expression.</param>
        ''' <param name="locationReferences">A list of <see cref="System.Activities.LocationReference"/> required by the expression.</param>
        ''' <returns>The <see cref="System.Linq.Expressions.Expression"/> AST of the specified expression or null if it can't be generated.</returns>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
            ' The data context is built from LocationReferences only, so its offset stays at the
            ' default of 0 and the tree refers to the properties without index shifting.
            If expressionId = 0 Then
                ' Builds the tree for id 0, which reads in_MailTo.
                Return New SendEmail_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr0GetTree()
            ElseIf expressionId = 1 Then
                Return New SendEmail_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr1GetTree()
            ElseIf expressionId = 2 Then
                Return New SendEmail_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr2GetTree()
            Else
                ' Unknown ids give Nothing, which callers read as no tree available.
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Base level of the writable chain. It declares no variables of its own and only supplies
        ''' the constructors, cache helpers and offset storage that the subclass below builds on.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        Private Class SendEmail_Expressions_TypedDataContext0
            Inherits System.Activities.XamlIntegration.CompiledDataContext
            ''' <summary>
            ''' When computelocationsOffset is True, the offset is the location count minus this
            ''' class's expected count. Subclasses pass False so that only the most derived class
            ''' sets it.
            ''' </summary>
            Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    ' expectedLocationsCount is a shared field written by Validate. Its value here
                    ' is whatever the last Validate call on this class left.
                    Me.SetLocationsOffset(locations.Count - SendEmail_Expressions_TypedDataContext0.expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - SendEmail_Expressions_TypedDataContext0.expectedLocationsCount)
                End If
            End Sub

            ''' <summary>
            ''' This overload has no runtime values, so no offset is set and variable reads would
            ''' start at index 0.
            ''' </summary>
            Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
                ' we can't compute location offset without ActivityContext
            End Sub

            ''' <summary>
            ''' Thin wrapper so callers can reach the base class's shared lookup through this nested
            ''' type.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
                Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function
            ''' <summary>
            ''' Returns the runtime's cache array for this context and root.
            ''' compiledDataContextCount sets how many slots the array has.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            ''' <summary>
            ''' Offset added to each variable index before reading a location. Subclasses keep their
            ''' own copy and forward new values here.
            ''' </summary>
            Private locationsOffset As Integer
            Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue
            End Sub
            ''' <summary>
            ''' Shared across all instances of this class. It is set only by Validate.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            'Generates callback to validate recompilation is needed for current dataContect or not
            Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 0 Then
                    Return False
                End If
                ' This level owns no locations, so it records zero.
                expectedLocationsCount = 0
                Return True
            End Function

        End Class

        ''' <summary>
        ''' Base level of the read-only chain that InvokeExpression actually uses. Like the writable
        ''' base, it holds no variables itself.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        Private Class SendEmail_Expressions_TypedDataContext0_ForReadOnly
            Inherits System.Activities.XamlIntegration.CompiledDataContext
            Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    ' Subclasses call this constructor with False, so this line runs only when the
                    ' class is built directly.
                    Me.SetLocationsOffset(locations.Count - SendEmail_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - SendEmail_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
                ' we can't compute location offset without ActivityContext
            End Sub

            ''' <summary>
            ''' InvokeExpression calls this once per root to get the data context activities that
            ''' later cache lookups need.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As System.Activities.Activity, forImplementation As Boolean) As Object
                Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function
            Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            ''' <summary>
            ''' The offset for this level. It is kept equal to the subclass's offset through the
            ''' forwarding in SetLocationsOffset.
            ''' </summary>
            Private locationsOffset As Integer
            Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue
            End Sub
            Private Shared expectedLocationsCount As Integer
            'Generates callback to validate recompilation is needed for current dataContect or not
            Public Shared Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                If validateLocationCount AndAlso locationReferences.Count < 0 Then
                    Return False
                End If
                ' Zero expected locations at this level, reached as the last step of the subclass
                ' Validate.
                expectedLocationsCount = 0
                Return True
            End Function

        End Class

        ''' <summary>
        ''' Writable data context for the three string arguments. Each one is mapped to a fixed slot
        ''' after the offset: in_MailBody at 0, in_MailSubject at 1 and in_MailTo at 2.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        Private Class SendEmail_Expressions_TypedDataContext1
            Inherits SendEmail_Expressions_TypedDataContext0
            Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
                ' False stops the base from computing an offset with its own expected count of
                ' zero. The correct offset is set just below.
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    ' With 3 expected locations and a list of 4, for example, the offset is 1, so
                    ' in_MailBody is read from index 1.
                    Me.SetLocationsOffset(locations.Count - SendEmail_Expressions_TypedDataContext1.expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - SendEmail_Expressions_TypedDataContext1.expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
                ' we can't compute location offset without ActivityContext
            End Sub

            ''' <summary>
            ''' Reads and writes the location at offset plus 0. Setting it changes the workflow
            ''' variable itself, not a copy kept in this class.
            ''' </summary>
            Protected Property in_MailBody As System.String
                Get
                    ' The CType assumes the location holds a String, which Validate checked by
                    ' type before this context was matched.
                    Return CType(Me.GetVariableValue(0 + Me.locationsOffset), System.String)
                End Get
                Set
                    Me.SetVariableValue(0 + Me.locationsOffset, Value)
                End Set
            End Property
            Protected Property in_MailSubject As System.String
                Get
                    Return CType(Me.GetVariableValue(1 + Me.locationsOffset), System.String)
                End Get
                Set
                    Me.SetVariableValue(1 + Me.locationsOffset, Value)
                End Set
            End Property
            Protected Property in_MailTo As System.String
                Get
                    Return CType(Me.GetVariableValue(2 + Me.locationsOffset), System.String)
                End Get
                Set
                    Me.SetVariableValue(2 + Me.locationsOffset, Value)
                End Set
            End Property
            ''' <summary>
            ''' Shadows the base helper so that calls written against this type resolve here. It
            ''' forwards to the same shared cache lookup.
            ''' </summary>
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            ''' <summary>
            ''' This class's own offset field. The base field of the same name is private and cannot
            ''' be seen from here.
            ''' </summary>
            Private locationsOffset As Integer
            ''' <summary>
            ''' Shadows rather than overrides, so the offset is stored here and then pushed down to
            ''' the base. Both levels end up holding the same value.
            ''' </summary>
            Public Shadows Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(locationsOffset)
            End Sub
            ''' <summary>
            ''' Set to 3 by Validate. The constructors subtract it from the location count to find
            ''' where the three arguments begin.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            'Generates callback to validate recompilation is needed for current dataContect or not
            Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                ' Fewer than three references cannot hold all three arguments, so matching fails
                ' before any indexing.
                If validateLocationCount AndAlso locationReferences.Count < 3 Then
                    Return False
                End If
                If validateLocationCount Then
                    ' When validateLocationCount is True, the offset passed in is replaced by the
                    ' start of the last three entries. With 7 references, for example, the check
                    ' starts at index 4.
                    offset = locationReferences.Count - 3
                End If
                ' Written before the name checks, so it becomes 3 even when Validate goes on to
                ' return False.
                expectedLocationsCount = 3
                ' Both the name and the exact type must match at each position, in the order body,
                ' subject, to. That order is the index layout the properties depend on.
                If locationReferences(offset + 0).Name <> "in_MailBody" OrElse locationReferences(offset + 0).Type IsNot GetType(System.String) Then
                    Return False
                End If
                If locationReferences(offset + 1).Name <> "in_MailSubject" OrElse locationReferences(offset + 1).Type IsNot GetType(System.String) Then
                    Return False
                End If
                If locationReferences(offset + 2).Name <> "in_MailTo" OrElse locationReferences(offset + 2).Type IsNot GetType(System.String) Then
                    Return False
                End If
                ' Finishes with the base level's check. False is passed for the count check, so
                ' the base takes the offset computed here as given.
                Return SendEmail_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
            End Function

        End Class

        ''' <summary>
        ''' Read-only data context that InvokeExpression and GetExpressionTreeForExpression use. It
        ''' exposes the three string arguments through getters only, along with a value getter and a
        ''' tree builder for each expression id.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
        <System.ComponentModel.Browsable(False)> _
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)> _
        Private Class SendEmail_Expressions_TypedDataContext1_ForReadOnly
            Inherits SendEmail_Expressions_TypedDataContext0_ForReadOnly
            Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), activityContext As System.Activities.ActivityContext, computelocationsOffset As Boolean)
                ' As in the writable chain, the base is told not to compute an offset. This class
                ' sets one based on its own expected count of 3.
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - SendEmail_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locations As System.Collections.Generic.IList(Of System.Activities.Location), computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    ' For Location lists the same arithmetic applies. With exactly 3 locations the
                    ' offset is 0.
                    Me.SetLocationsOffset(locations.Count - SendEmail_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
                End If
            End Sub

            Public Sub New(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
                ' we can't compute location offset without ActivityContext
            End Sub

            ''' <summary>
            ''' No setter: the expressions here only read the argument. The value comes from offset
            ''' plus 0.
            ''' </summary>
            Protected ReadOnly Property in_MailBody As System.String
                Get
                    Return CType(Me.GetVariableValue(0 + Me.locationsOffset), System.String)
                End Get
            End Property
            Protected ReadOnly Property in_MailSubject As System.String
                Get
                    ' Read from offset plus 1.
                    Return CType(Me.GetVariableValue(1 + Me.locationsOffset), System.String)
                End Get
            End Property
            Protected ReadOnly Property in_MailTo As System.String
                Get
                    ' Read from offset plus 2.
                    Return CType(Me.GetVariableValue(2 + Me.locationsOffset), System.String)
                End Get
            End Property
            Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As System.Activities.ActivityContext, compiledRoot As System.Activities.Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function
            ''' <summary>
            ''' Offset for this level, kept in step with the base through SetLocationsOffset.
            ''' </summary>
            Private locationsOffset As Integer
            ''' <summary>
            ''' Stores the offset and forwards it to the read-only base, so the field read by the
            ''' properties and the base copy stay the same.
            ''' </summary>
            Public Shadows Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
                locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(locationsOffset)
            End Sub
            ''' <summary>
            ''' Set to 3 only by this class's Validate. The constructors above read it.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer
            ''' <summary>
            ''' Builds a lambda tree for in_MailTo and passes it to the base RewriteExpressionTree.
            ''' The result is what GetExpressionTreeForExpression returns for id 0.
            ''' </summary>
            Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
                Dim __Expr0Tree As System.Linq.Expressions.Expression(Of Func(Of String)) = _
                Function() in_MailTo
                Return MyBase.RewriteExpressionTree(__Expr0Tree)
            End Function
            <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Function __Expr0Get() As System.String
                ' Reads the location directly through the property, with no value-type refresh.
                Return in_MailTo
            End Function
            ''' <summary>
            ''' Entry point used by InvokeExpression. It calls the base GetValueTypeValues before
            ''' reading, then returns the same value as __Expr0Get.
            ''' </summary>
            Public Function ValueType___Expr0Get() As System.String
                GetValueTypeValues()
                Return __Expr0Get()
            End Function

            ''' <summary>
            ''' Tree for id 1, built the same way as for id 0 but reading in_MailBody.
            ''' </summary>
            Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
                Dim __Expr1Tree As System.Linq.Expressions.Expression(Of Func(Of String)) = _
                Function() in_MailBody
                Return MyBase.RewriteExpressionTree(__Expr1Tree)
            End Function
            <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Function __Expr1Get() As System.String
                Return in_MailBody
            End Function
            ''' <summary>
            ''' Value getter for id 1. It follows the same refresh-then-read order as id 0.
            ''' </summary>
            Public Function ValueType___Expr1Get() As System.String
                GetValueTypeValues()
                Return __Expr1Get()
            End Function

            ''' <summary>
            ''' Tree for id 2, which reads in_MailSubject.
            ''' </summary>
            Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
                Dim __Expr2Tree As System.Linq.Expressions.Expression(Of Func(Of String)) = _
                Function() in_MailSubject
                Return MyBase.RewriteExpressionTree(__Expr2Tree)
            End Function
            <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Function __Expr2Get() As System.String
                Return in_MailSubject
            End Function
            ''' <summary>
            ''' Value getter for id 2. It returns in_MailSubject after the base refresh call.
            ''' </summary>
            Public Function ValueType___Expr2Get() As System.String
                GetValueTypeValues()
                Return __Expr2Get()
            End Function

            'Generates callback to validate recompilation is needed for current dataContect or not
            Public Shared Shadows Function Validate(locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
                ' CanExecuteExpression calls this with validateLocationCount True and offset 0. A
                ' list shorter than three fails at once.
                If validateLocationCount AndAlso locationReferences.Count < 3 Then
                    Return False
                End If
                If validateLocationCount Then
                    ' The offset parameter is ByVal, so recomputing it here does not change the
                    ' caller's value.
                    offset = locationReferences.Count - 3
                End If
                ' This shared value is what later constructors subtract. A constructor that runs
                ' before any Validate call sees 0 and uses the full count as the offset.
                expectedLocationsCount = 3
                ' The positional checks match the property indexes above: 0 is body, 1 is subject
                ' and 2 is to.
                If locationReferences(offset + 0).Name <> "in_MailBody" OrElse locationReferences(offset + 0).Type IsNot GetType(System.String) Then
                    Return False
                End If
                If locationReferences(offset + 1).Name <> "in_MailSubject" OrElse locationReferences(offset + 1).Type IsNot GetType(System.String) Then
                    Return False
                End If
                If locationReferences(offset + 2).Name <> "in_MailTo" OrElse locationReferences(offset + 2).Type IsNot GetType(System.String) Then
                    Return False
                End If
                ' Final check at the read-only base level, with the offset already fixed here.
                Return SendEmail_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
            End Function

        End Class

    End Class

End Namespace
