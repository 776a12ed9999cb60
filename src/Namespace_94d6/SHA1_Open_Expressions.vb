Imports System.Activities
Imports System.Activities.XamlIntegration

Namespace Namespace_94d6
''' <summary>
''' Serves four expressions: the in_SHA1URL string (id 0), isButtonExists as an assignable reference
''' (id 1), its negation (id 2), and a new SystemException with a fixed message (id 3).
''' </summary>
Public Class SHA1_Open_Expressions
    Implements XamlIntegration.ICompiledExpressionRoot
    ''' <summary>
    ''' Root activity passed to the runtime helpers that locate data-context activities and the
    ''' per-context cache.
    ''' </summary>
    Private rootActivity As Activity
    ''' <summary>
    ''' Filled lazily on the first InvokeExpression call that has an activity context, then reused
    ''' for later calls on this instance.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Passed to every runtime helper call; it is never changed after construction.
    ''' </summary>
    Private forImplementation As Boolean = True

    ''' <summary>
    ''' The root activity is required because cache lookups and reference-expression locations are
    ''' tied to it, so a null is rejected here rather than failing later inside a helper.
    ''' </summary>
    Public Sub New(rootActivity As Activity)
        If rootActivity Is Nothing Then
            Throw New ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub

    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public Function GetLanguage() As String Implements XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function

    ''' <summary>
    ''' Evaluates an expression against a live activity context, reusing typed data contexts from a
    ''' runtime cache with three slots. Slot 0 holds the read-only level-1 context, slot 1 the
    ''' writable level-3 context and slot 2 the read-only level-3 context; ids 2 and 3 share slot 2
    ''' because they need the same context type. Any id other than 0 to 3 returns Nothing.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Public Function InvokeExpression(expressionId As Integer, locations As Collections.Generic.IList(Of Activities.LocationReference), activityContext As Activities.ActivityContext) As Object Implements XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Finding data-context activities walks the root, so the result is kept and later calls
        ' skip that work.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = SHA1_Open_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' in_SHA1URL is a reference type, so the read-only context returns the value directly
        ' without a separate copy-back step.
        If (expressionId = 0) Then
            ' Every branch asks for a cache of size 3; the runtime keys the array by activity
            ' context, so repeated evaluations in the same scope find the context built earlier.
            Dim compiledDataContextCache As XamlIntegration.CompiledDataContext() = SHA1_Open_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
            ' The context is built only on a cache miss, and True makes its constructor compute
            ' the slot offset from the location count and the count recorded by the most recent
            ' Validate.
            If (compiledDataContextCache(0) Is Nothing) Then
                compiledDataContextCache(0) = New SHA1_Open_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If
            ' The cast holds because only this branch fills slot 0, and it always stores this type
            ' there.
            Dim typedDataContext As SHA1_Open_Expressions_TypedDataContext1_ForReadOnly = DirectCast(compiledDataContextCache(0), SHA1_Open_Expressions_TypedDataContext1_ForReadOnly)
            Return typedDataContext.ValueType___Expr0Get
        End If
        ' isButtonExists is bound as a reference, so the caller gets a Location that reads and
        ' writes the variable instead of a plain Boolean value.
        If (expressionId = 1) Then
            Dim compiledDataContextCache As XamlIntegration.CompiledDataContext() = SHA1_Open_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
            ' Slot 1 is reserved for the writable context; a read-only one stored here would break
            ' the cast below.
            If (compiledDataContextCache(1) Is Nothing) Then
                compiledDataContextCache(1) = New SHA1_Open_Expressions_TypedDataContext3(locations, activityContext, True)
            End If
            Dim typedDataContext As SHA1_Open_Expressions_TypedDataContext3 = DirectCast(compiledDataContextCache(1), SHA1_Open_Expressions_TypedDataContext3)
            ' The getter and setter are the ValueType variants, which reload the Boolean from its
            ' location before each read and write it back after each set.
            Return typedDataContext.GetLocation(Of Boolean)(AddressOf typedDataContext.ValueType___Expr1Get, AddressOf typedDataContext.ValueType___Expr1Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Gives the negation of isButtonExists as a read-only value.
        If (expressionId = 2) Then
            Dim compiledDataContextCache As XamlIntegration.CompiledDataContext() = SHA1_Open_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
            If (compiledDataContextCache(2) Is Nothing) Then
                compiledDataContextCache(2) = New SHA1_Open_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim typedDataContext As SHA1_Open_Expressions_TypedDataContext3_ForReadOnly = DirectCast(compiledDataContextCache(2), SHA1_Open_Expressions_TypedDataContext3_ForReadOnly)
            Return typedDataContext.ValueType___Expr2Get
        End If
        ' Builds a new SystemException on each evaluation; it reads no variables, but it still
        ' uses the level-3 read-only context so it can share slot 2 with id 2.
        If (expressionId = 3) Then
            Dim compiledDataContextCache As XamlIntegration.CompiledDataContext() = SHA1_Open_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 3)
            If (compiledDataContextCache(2) Is Nothing) Then
                compiledDataContextCache(2) = New SHA1_Open_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
            End If
            Dim typedDataContext As SHA1_Open_Expressions_TypedDataContext3_ForReadOnly = DirectCast(compiledDataContextCache(2), SHA1_Open_Expressions_TypedDataContext3_ForReadOnly)
            Return typedDataContext.ValueType___Expr3Get
        End If
        ' Unknown ids fall through to Nothing instead of throwing.
        Return Nothing
    End Function

    ''' <summary>
    ''' Evaluates an expression against already resolved Location objects when no activity context
    ''' is given. A new typed context is built on every call and nothing is cached, so each call
    ''' pays the cost of the constructor.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Public Function InvokeExpression(expressionId As Integer, locations As Collections.Generic.IList(Of Location)) As Object Implements XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (expressionId = 0) Then
            ' True still makes the constructor compute the offset, from the count that Validate
            ' last recorded for this class.
            Dim typedDataContext As New SHA1_Open_Expressions_TypedDataContext1_ForReadOnly(locations, True)
            Return typedDataContext.ValueType___Expr0Get
        End If
        If (expressionId = 1) Then
            Dim typedDataContext As New SHA1_Open_Expressions_TypedDataContext3(locations, True)
            ' This two-argument GetLocation overload has no expression id or activity context, so
            ' the Location it returns wraps the getter and setter delegates of this short-lived
            ' context.
            Return typedDataContext.GetLocation(Of Boolean)(AddressOf typedDataContext.ValueType___Expr1Get, AddressOf typedDataContext.ValueType___Expr1Set)
        End If
        If (expressionId = 2) Then
            Dim typedDataContext As New SHA1_Open_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return typedDataContext.ValueType___Expr2Get
        End If
        If (expressionId = 3) Then
            Dim typedDataContext As New SHA1_Open_Expressions_TypedDataContext3_ForReadOnly(locations, True)
            Return typedDataContext.ValueType___Expr3Get
        End If
        ' Unknown ids give Nothing, the same as in the other overload.
        Return Nothing
    End Function

    ''' <summary>
    ''' Maps an expression to an id only on an exact match of text, result type and isReference, and
    ''' only if the available locations have the shape that id's context expects. A match on text
    ''' alone is not enough: "isButtonExists" is accepted only as a Boolean reference, and its
    ''' negation only as a non-reference Boolean.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Public Function CanExecuteExpression(type As Type, expressionText As String, isReference As Boolean, locations As Collections.Generic.IList(Of Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Validate also records the expected location count that later context constructors use,
        ' so this check must come before any InvokeExpression for the same id.
        If (Not isReference AndAlso type Is GetType(String) AndAlso expressionText = "in_SHA1URL" AndAlso SHA1_Open_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 0
            Return True
        End If
        ' The writable context is validated here because a reference expression needs the setter
        ' that only TypedDataContext3 provides.
        If (isReference AndAlso type Is GetType(Boolean) AndAlso expressionText = "isButtonExists" AndAlso SHA1_Open_Expressions_TypedDataContext3.Validate(locations, True, 0)) Then
            expressionId = 1
            Return True
        End If
        If (Not isReference AndAlso type Is GetType(Boolean) AndAlso expressionText = "not isButtonExists" AndAlso SHA1_Open_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 2
            Return True
        End If
        ' The text comparison is exact, including the doubled quotes, so any change to the message
        ' in the workflow stops this id from matching.
        If (Not isReference AndAlso type Is GetType(Exception) AndAlso expressionText = "New SystemException(""Site açılmadı!"")" AndAlso SHA1_Open_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0)) Then
            expressionId = 3
            Return True
        End If

        ' -1 is the id for no match, and the False result tells the runtime that this root cannot
        ' execute the expression.
        expressionId = -1
        Return False
    End Function

    ''' <summary>
    ''' This overload, which has no result type, throws NotSupportedException on every call, so
    ''' callers must use the typed overload.
    ''' </summary>
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        Throw New Global.System.NotSupportedException
    End Function

    ''' <summary>
    ''' Returns a new empty list for any id, including unknown ones.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Public Function GetRequiredLocations(expressionId As Integer) As Collections.Generic.IList(Of String) Implements XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return New Collections.Generic.List(Of String)
    End Function

    ''' <summary>
    ''' Builds the LINQ expression tree for an id. The contexts here are built from location
    ''' references only, so no offset is computed and no variable values are read. Unknown ids give
    ''' Nothing.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As Collections.Generic.IList(Of Activities.LocationReference)) As Linq.Expressions.Expression Implements XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            ' The tree lambda reads the property, and RewriteExpressionTree turns that member
            ' access into an access to the workflow variable.
            Return (New SHA1_Open_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr0GetTree
        End If
        If (expressionId = 1) Then
            Return (New SHA1_Open_Expressions_TypedDataContext3(locationReferences)).__Expr1GetTree
        End If
        If (expressionId = 2) Then
            Return (New SHA1_Open_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr2GetTree
        End If
        If (expressionId = 3) Then
            Return (New SHA1_Open_Expressions_TypedDataContext3_ForReadOnly(locationReferences)).__Expr3GetTree
        End If
        Return Nothing
    End Function

    ''' <summary>
    ''' Bottom of the writable chain, with no variable slots of its own. It supplies the runtime
    ''' helper wrappers and ends the recursive Validate and SetLocationsOffset calls.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_Open_Expressions_TypedDataContext0
        Inherits XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Shared by all instances of this class and overwritten by each Validate call, so its
        ''' value reflects the most recent validation, not a particular instance.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        ''' <summary>
        ''' Each level keeps its own private copy of the offset, and the derived SetLocationsOffset
        ''' overloads push the same value down so that every level indexes from one base.
        ''' </summary>
        Private locationsOffset As Integer

        Public Sub New(locations As Collections.Generic.IList(Of Activities.LocationReference), activityContext As Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)

            If computelocationsOffset Then
                ' A negative result means fewer locations than Validate expected; nothing here
                ' checks for that.
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Used only to build expression trees, so no offset is computed and locationsOffset stays
        ''' 0.
        ''' </summary>
        Public Sub New(locationReferences As Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Thin static wrapper, so the outer class can reach the protected shared runtime helper
        ''' through a nested type.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As Activity, forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Derived levels redeclare this with Shadows, but every version forwards the same
        ''' arguments to the same runtime method, so the class it is called through does not change
        ''' the result.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' At this level the chain stops: it only stores the value.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' A list's Count is never negative, so this level always returns True; its only effect is
        ''' to record an expected count of 0.
        ''' </summary>
        Public Shared Function Validate(locationReferences As Collections.Generic.IList(Of Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext0, and the base of the read-only chain used for
    ''' non-reference expressions. It is identical to the writable base, with its own separate
    ''' shared count and offset.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_Open_Expressions_TypedDataContext0_ForReadOnly
        Inherits XamlIntegration.CompiledDataContext

        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        Public Sub New(locations As Collections.Generic.IList(Of Activities.LocationReference), activityContext As Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As Activity, forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        Public Shared Function Validate(locationReferences As Collections.Generic.IList(Of Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Adds in_SHA1URL as relative slot 0, readable and writable by position.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_Open_Expressions_TypedDataContext1
        Inherits SHA1_Open_Expressions_TypedDataContext0

        ''' <summary>
        ''' This shadows the base's shared field, so Validate at this level and the constructors
        ''' here share one count that the other levels' counts do not affect.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        Public Sub New(locations As Collections.Generic.IList(Of Activities.LocationReference), activityContext As Activities.ActivityContext, computelocationsOffset As Boolean)
            ' Passing False keeps the base from computing its own offset from its smaller expected count. The offset is
            ' set once below and pushed down the chain.
            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                ' With 4 locations and an expected count of 1, the offset is 3, so in_SHA1URL is
                ' read from index 3, the last location.
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Slot index is 0 plus this level's offset; reading a location of a different type fails
        ''' in the CType conversion.
        ''' </summary>
        Protected Property in_SHA1URL As String
            Get
                Return CType(Me.GetVariableValue(0 + Me.locationsOffset), String)
            End Get
            Set
                Me.SetVariableValue(0 + Me.locationsOffset, Value)
            End Set
        End Property

        ''' <summary>
        ''' Shadows the base wrapper with identical behaviour.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset here and then forwards it, so the private offset copies on the lower
        ''' levels match the one used here.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' With validateLocationCount True, this level's variables are taken to be the last
        ''' Count-1+1 entries, and the offset is computed from that count; lower levels then receive
        ''' False and reuse this offset, checking their own slot positions inside the same window.
        ''' </summary>
        Public Overloads Shared Function Validate(locationReferences As Collections.Generic.IList(Of Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 1 Then
                Return False
            End If
            If validateLocationCount Then
                ' Example: 4 references give offset 3, and index 3 must be named in_SHA1URL and
                ' typed String.
                offset = locationReferences.Count - 1
            End If
            expectedLocationsCount = 1
            ' The type check uses reference identity on Type objects, so a derived or converted
            ' type does not match.
            If locationReferences(offset + 0).Name <> "in_SHA1URL" OrElse locationReferences(offset + 0).Type IsNot GetType(String) Then
                Return False
            End If
            ' False stops the lower level from recomputing the offset from its own smaller count.
            Return SHA1_Open_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext1, used alone for id 0. in_SHA1URL must be the last
    ''' location for Validate to accept it.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_Open_Expressions_TypedDataContext1_ForReadOnly
        Inherits SHA1_Open_Expressions_TypedDataContext0_ForReadOnly

        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        Public Sub New(locations As Collections.Generic.IList(Of Activities.LocationReference), activityContext As Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only, so this context can serve only value expressions, never a location that is
        ''' assigned to.
        ''' </summary>
        Protected ReadOnly Property in_SHA1URL As String
            Get
                Return CType(Me.GetVariableValue(0 + Me.locationsOffset), String)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' The lambda closes over Me, so the resulting tree refers to this context's property
        ''' before it is rewritten.
        ''' </summary>
        Friend Function __Expr0GetTree() As Linq.Expressions.Expression
            Dim linqExpr As Linq.Expressions.Expression(Of Func(Of String)) = Function() Me.in_SHA1URL
            Return Me.RewriteExpressionTree(linqExpr)
        End Function

        <Diagnostics.DebuggerHidden()>
        Public Function __Expr0Get() As String
            Return Me.in_SHA1URL
        End Function

        ''' <summary>
        ''' The ValueType wrapper is the entry point used by InvokeExpression; at this level there
        ''' is no value-type field to refresh, so the call just runs the base refresh.
        ''' </summary>
        Public Function ValueType___Expr0Get() As String
            Me.GetValueTypeValues()
            Return Me.__Expr0Get
        End Function

        ''' <summary>
        ''' Same check as the writable level 1, but it continues down the read-only chain.
        ''' </summary>
        Public Overloads Shared Function Validate(locationReferences As Collections.Generic.IList(Of Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 1 Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 1
            End If
            expectedLocationsCount = 1
            If locationReferences(offset + 0).Name <> "in_SHA1URL" OrElse locationReferences(offset + 0).Type IsNot GetType(String) Then
                Return False
            End If
            Return SHA1_Open_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Adds ContextTarget, an Object-typed variable, at relative slot 1. None of the four
    ''' expressions read it, but Validate still requires it to be present for any level-3
    ''' expression.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_Open_Expressions_TypedDataContext2
        Inherits SHA1_Open_Expressions_TypedDataContext1

        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        Public Sub New(locations As Collections.Generic.IList(Of Activities.LocationReference), activityContext As Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Slot 1 plus the offset: with 5 references and an offset of 2 from level 3, ContextTarget
        ''' is at index 3.
        ''' </summary>
        Protected Property ContextTarget As Object
            Get
                Return Me.GetVariableValue(1 + Me.locationsOffset)
            End Get
            Set
                Me.SetVariableValue(1 + Me.locationsOffset, Value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Level 2 checks only relative slot 1 and then hands slot 0 to level 1 with the same
        ''' offset.
        ''' </summary>
        Public Overloads Shared Function Validate(locationReferences As Collections.Generic.IList(Of Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 2 Then
                Return False
            End If
            If validateLocationCount Then
                ' When called directly, the window is the last two references.
                offset = locationReferences.Count - 2
            End If
            expectedLocationsCount = 2
            ' Name and exact Type must both match, or the whole validation fails before level 1 is
            ' asked.
            If locationReferences(offset + 1).Name <> "ContextTarget" OrElse locationReferences(offset + 1).Type IsNot GetType(Object) Then
                Return False
            End If
            Return SHA1_Open_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext2, with the same slot layout.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_Open_Expressions_TypedDataContext2_ForReadOnly
        Inherits SHA1_Open_Expressions_TypedDataContext1_ForReadOnly

        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer

        Public Sub New(locations As Collections.Generic.IList(Of Activities.LocationReference), activityContext As Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected ReadOnly Property ContextTarget As Object
            Get
                Return Me.GetVariableValue(1 + Me.locationsOffset)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Public Overloads Shared Function Validate(locationReferences As Collections.Generic.IList(Of Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 2 Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 2
            End If
            expectedLocationsCount = 2
            If locationReferences(offset + 1).Name <> "ContextTarget" OrElse locationReferences(offset + 1).Type IsNot GetType(Object) Then
                Return False
            End If
            Return SHA1_Open_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Top of the writable chain and the context for id 1. It adds isButtonExists at relative slot
    ''' 2, so its full window is in_SHA1URL, ContextTarget and isButtonExists in that order at the
    ''' end of the location list.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_Open_Expressions_TypedDataContext3
        Inherits SHA1_Open_Expressions_TypedDataContext2

        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer
        ''' <summary>
        ''' Boolean is a value type, so the variable's value is copied into this field; reads and
        ''' writes go through the field and must be synchronised with the location by
        ''' GetValueTypeValues and SetValueTypeValues.
        ''' </summary>
        Protected isButtonExists As Boolean

        Public Sub New(locations As Collections.Generic.IList(Of Activities.LocationReference), activityContext As Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr1GetTree() As Linq.Expressions.Expression
            ' RewriteExpressionTree maps the field access back to the workflow variable, so the
            ' tree does not depend on the field's current copy.
            Dim linqExpr As Linq.Expressions.Expression(Of Func(Of Boolean)) = Function() Me.isButtonExists
            Return Me.RewriteExpressionTree(linqExpr)
        End Function

        <Diagnostics.DebuggerHidden()>
        Public Function __Expr1Get() As Boolean
            Return Me.isButtonExists
        End Function

        ''' <summary>
        ''' Refreshes the field from its location first; without this, a context reused from the
        ''' cache would return the value loaded on an earlier evaluation.
        ''' </summary>
        Public Function ValueType___Expr1Get() As Boolean
            Me.GetValueTypeValues()
            Return Me.__Expr1Get
        End Function

        <Diagnostics.DebuggerHidden()>
        Public Sub __Expr1Set(value As Boolean)
            Me.isButtonExists = value
        End Sub

        ''' <summary>
        ''' Loading, assigning and then writing back, in that order, keeps any other value-type
        ''' fields from being written back stale; without the final call the assignment would never
        ''' reach the workflow variable.
        ''' </summary>
        Public Sub ValueType___Expr1Set(value As Boolean)
            Me.GetValueTypeValues()
            Me.__Expr1Set(value)
            Me.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Loads this level's value-type slot and then lets the base levels load theirs.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.isButtonExists = CType(Me.GetVariableValue(2 + Me.locationsOffset), Boolean)
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Writes this level's field back to slot 2 plus the offset; levels with no value-type
        ''' fields add nothing.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            Me.SetVariableValue(2 + Me.locationsOffset, Me.isButtonExists)
            MyBase.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Example: 5 references give offset 2; index 4 must be isButtonExists (Boolean), index 3
        ''' ContextTarget (Object), and index 2 in_SHA1URL (String), or the match fails.
        ''' </summary>
        Public Overloads Shared Function Validate(locationReferences As Collections.Generic.IList(Of Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 3 Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 3
            End If
            expectedLocationsCount = 3
            ' The top slot is checked first, so a list of the wrong shape is rejected before the
            ' lower levels run.
            If locationReferences(offset + 2).Name <> "isButtonExists" OrElse locationReferences(offset + 2).Type IsNot GetType(Boolean) Then
                Return False
            End If
            ' Passing False keeps the offset of 2 from the example fixed for every lower level's
            ' check.
            Return SHA1_Open_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext3, used for ids 2 and 3. It has the same three-slot
    ''' window, but it only loads values and never writes them back.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsableAttribute(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_Open_Expressions_TypedDataContext3_ForReadOnly
        Inherits SHA1_Open_Expressions_TypedDataContext2_ForReadOnly

        Private Shared expectedLocationsCount As Integer
        Private locationsOffset As Integer
        ''' <summary>
        ''' A separate copy from the writable class's field of the same name; each is filled only by
        ''' its own class's GetValueTypeValues.
        ''' </summary>
        Protected isButtonExists As Boolean

        Public Sub New(locations As Collections.Generic.IList(Of Activities.LocationReference), activityContext As Activities.ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As Collections.Generic.IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As Collections.Generic.IList(Of Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Friend Function __Expr2GetTree() As Linq.Expressions.Expression
            ' The Not is part of the tree, so the rewritten tree computes the negation from the
            ' live variable value.
            Dim linqExpr As Linq.Expressions.Expression(Of Func(Of Boolean)) = Function() Not Me.isButtonExists
            Return Me.RewriteExpressionTree(linqExpr)
        End Function

        <Diagnostics.DebuggerHidden()>
        Public Function __Expr2Get() As Boolean
            Return Not Me.isButtonExists
        End Function

        Public Function ValueType___Expr2Get() As Boolean
            Me.GetValueTypeValues()
            Return Me.__Expr2Get
        End Function

        ''' <summary>
        ''' The tree holds a constructor call with a constant string, so each compiled invocation
        ''' makes a new exception object.
        ''' </summary>
        Friend Function __Expr3GetTree() As Linq.Expressions.Expression
            Dim linqExpr As Linq.Expressions.Expression(Of Func(Of Exception)) = Function() New SystemException("Site açılmadı!")
            Return Me.RewriteExpressionTree(linqExpr)
        End Function

        <Diagnostics.DebuggerHidden()>
        Public Function __Expr3Get() As Exception
            ' Returns a new instance on every call, so callers never share one exception object.
            Return New SystemException("Site açılmadı!")
        End Function

        Public Function ValueType___Expr3Get() As Exception
            Me.GetValueTypeValues()
            Return Me.__Expr3Get
        End Function

        ''' <summary>
        ''' The load runs even for id 3, whose expression reads no variable, because
        ''' ValueType___Expr3Get always refreshes first.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.isButtonExists = CType(Me.GetVariableValue(2 + Me.locationsOffset), Boolean)
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Same window check as the writable level 3, but it continues down the read-only chain;
        ''' ids 2 and 3 both depend on it passing.
        ''' </summary>
        Public Overloads Shared Function Validate(locationReferences As Collections.Generic.IList(Of Activities.LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 3 Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 3
            End If
            expectedLocationsCount = 3
            If locationReferences(offset + 2).Name <> "isButtonExists" OrElse locationReferences(offset + 2).Type IsNot GetType(Boolean) Then
                Return False
            End If
            Return SHA1_Open_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class
End Class
End Namespace
