' Evaluates the sixteen fixed VB expressions of a login workflow: CanExecuteExpression maps an
' expression's text, result type, reference flag and variable layout to an id from 0 to 15, and
' the two InvokeExpression overloads and GetExpressionTreeForExpression dispatch on that id. Each
' id is served by one of four nested typed data-context classes, which are built as inheritance
' chains where each level above the first adds named variables and reads or writes them by index
' into the location list. A class's Validate must run before its constructors are used, because
' Validate stores the expected location count that the constructors subtract to find the variable
' offset. Writable contexts back reference expressions through GetLocation, while the ForReadOnly
' twins expose only getters and serve value expressions. Boolean variables are copied into fields
' before each evaluation, and the writable chain copies them back after each assignment.
Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.Linq.Expressions
Imports System.Security

Namespace Namespace_646b
''' <summary>
''' Implements ICompiledExpressionRoot, so the workflow runtime can ask whether an expression text
''' is already compiled and then evaluate it by id. Each instance is bound to the single root
''' activity passed to its constructor, and all cache lookups are keyed on that root.
''' </summary>
Public Class System1_Login_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot


#Region "Fields"

    ''' <summary>
    ''' Holds the root activity for cache lookups and for GetLocation. The constructor guarantees it
    ''' is never Nothing, and no later code reassigns it.
    ''' </summary>
    Dim rootActivity As System.Activities.Activity
    ''' <summary>
    ''' Stays Nothing until the first InvokeExpression call that has an activity context, then keeps
    ''' the opaque result of GetDataContextActivities for every later call on this instance. It is
    ''' typed Object because it is only handed back to the cache helper and is never inspected here.
    ''' </summary>
    Dim dataContextActivities As Object
    ''' <summary>
    ''' Is passed to both GetDataContextActivities and GetCompiledDataContextCache. The two calls
    ''' must receive the same flag so that the cache is looked up against the same set of
    ''' data-context activities, and nothing in this class changes the value.
    ''' </summary>
    Dim forImplementation As Boolean = True

#End Region

#Region "Constructors"

    ''' <summary>
    ''' Accepts the compiled workflow root. The constructor does no other work, so the data-context
    ''' activities and the per-context caches are built lazily on the first evaluation.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)

        ' Fails fast, because every InvokeExpression branch and GetLocation call passes
        ' rootActivity onward, and a Nothing root would otherwise surface later as a
        ' harder-to-trace failure.
        If rootActivity Is Nothing Then
            Throw New ArgumentNullException("rootActivity")
        End If

        Me.rootActivity = rootActivity

    End Sub

#End Region

#Region "Methods"
    ''' <summary>
    ''' Returns "VB", which tells the host that the expression texts compared in
    ''' CanExecuteExpression are Visual Basic source.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function

    ''' <summary>
    ''' Evaluates expression id expressionId for a running activity, using the activity context to
    ''' find cached data-context instances. Value ids return the computed value. Reference ids (2,
    ''' 3, 4, 6 and 11) return a Location from GetLocation, so the caller can assign through it. Ids
    ''' outside 0 to 15 fall through to Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' Starts empty, and each branch replaces it with the cache array for this activityContext,
        ' so no branch ever reads a stale array left by another call.
        Dim compiledDataContextArray() As CompiledDataContext = Nothing

        ' Lazy one-time initialisation. Later calls skip the lookup and reuse the stored value,
        ' which must stay consistent with rootActivity and forImplementation for the cache lookups
        ' to match.
        If dataContextActivities Is Nothing Then
            dataContextActivities = System1_Login_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If

        ' The cache array has four slots, one per context class: slot 0 holds
        ' TypedDataContext2_ForReadOnly (ids 0, 1, 5, 14, 15), slot 1 holds TypedDataContext2 (ids
        ' 2, 3, 4), slot 2 holds TypedDataContext4 (ids 6, 11), and slot 3 holds
        ' TypedDataContext4_ForReadOnly (ids 7, 8, 9, 10, 12, 13).
        If expressionId = 0 Then
            ' The final argument 4 is the total number of slots. All branches must pass the same
            ' count so that they share one array per activity context rather than asking for
            ' arrays of different sizes.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            ' Creates the context only when the slot is empty, so later expressions evaluated in
            ' the same activity context reuse one instance. The True argument makes the
            ' constructor compute the variable offset from locations.Count.
            If compiledDataContextArray(0) Is Nothing Then
                compiledDataContextArray(0) = New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            ' A value expression: the read-only context returns the constant log text as Object,
            ' and no Location wrapper is involved.
            Return CType(compiledDataContextArray(0), System1_Login_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get()
        ElseIf expressionId = 1 Then
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(0) Is Nothing Then
                compiledDataContextArray(0) = New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            ' Expression 1 reuses the slot-0 instance created by expression 0 or by any other
            ' slot-0 id, and returns the Info log level.
            Return CType(compiledDataContextArray(0), System1_Login_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr1Get()
        ElseIf expressionId = 2 Then
            ' Expression 2 is the reference form of email, so it needs the writable context in
            ' slot 1 rather than the read-only one in slot 0, even though both read the same
            ' variable index.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(1) Is Nothing Then
                compiledDataContextArray(1) = New System1_Login_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim __expressionTypedDataContext As System1_Login_Expressions_TypedDataContext2 = CType(compiledDataContextArray(1), System1_Login_Expressions_TypedDataContext2)
            ' GetLocation pairs the getter and setter wrappers into a Location of String. The
            ' caller can then read or assign email through that Location, and each access goes
            ' through the ValueType wrappers.
            Return __expressionTypedDataContext.GetLocation(Of String)(AddressOf __expressionTypedDataContext.ValueType___Expr2Get, AddressOf __expressionTypedDataContext.ValueType___Expr2Set, expressionId, rootActivity, activityContext)
        ElseIf expressionId = 3 Then
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(1) Is Nothing Then
                compiledDataContextArray(1) = New System1_Login_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim __expressionTypedDataContext As System1_Login_Expressions_TypedDataContext2 = CType(compiledDataContextArray(1), System1_Login_Expressions_TypedDataContext2)
            ' Same pattern as expression 2, but with the SecureString password variable at index 3
            ' plus the offset.
            Return __expressionTypedDataContext.GetLocation(Of System.Security.SecureString)(AddressOf __expressionTypedDataContext.ValueType___Expr3Get, AddressOf __expressionTypedDataContext.ValueType___Expr3Set, expressionId, rootActivity, activityContext)
        ElseIf expressionId = 4 Then
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(1) Is Nothing Then
                compiledDataContextArray(1) = New System1_Login_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim __expressionTypedDataContext As System1_Login_Expressions_TypedDataContext2 = CType(compiledDataContextArray(1), System1_Login_Expressions_TypedDataContext2)
            ' Produces a writable Location for out_AcmeBrowser, so an activity that outputs a
            ' Browser can store it into the workflow argument.
            Return __expressionTypedDataContext.GetLocation(Of UiPath.Core.Browser)(AddressOf __expressionTypedDataContext.ValueType___Expr4Get, AddressOf __expressionTypedDataContext.ValueType___Expr4Set, expressionId, rootActivity, activityContext)
        ElseIf expressionId = 5 Then
            ' Expression 5 reads in_System1URL as a plain String value from the shared slot-0
            ' context.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(0) Is Nothing Then
                compiledDataContextArray(0) = New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContextArray(0), System1_Login_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr5Get()
        ElseIf expressionId = 6 Then
            ' Expression 6 needs TypedDataContext4, the first writable class that knows
            ' isSiteExists and LoginSuccessful, and keeps it in slot 2.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(2) Is Nothing Then
                compiledDataContextArray(2) = New System1_Login_Expressions_TypedDataContext4(locations, activityContext, True)
            End If
            Dim __expressionTypedDataContext As System1_Login_Expressions_TypedDataContext4 = CType(compiledDataContextArray(2), System1_Login_Expressions_TypedDataContext4)
            ' The Boolean Location routes every read and write through the ValueType___Expr6
            ' wrappers. This matters because isSiteExists lives in a field that must be refreshed
            ' from, and flushed back to, its location.
            Return __expressionTypedDataContext.GetLocation(Of Boolean)(AddressOf __expressionTypedDataContext.ValueType___Expr6Get, AddressOf __expressionTypedDataContext.ValueType___Expr6Set, expressionId, rootActivity, activityContext)
        ElseIf expressionId = 7 Then
            ' Expression 7 negates isSiteExists. It only reads, so it uses the read-only
            ' seven-variable context in slot 3.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(3) Is Nothing Then
                compiledDataContextArray(3) = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContextArray(3), System1_Login_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr7Get()
        ElseIf expressionId = 8 Then
            ' Expression 8 builds a new SystemException object on each evaluation. The exception
            ' is returned as a value and is not thrown here.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(3) Is Nothing Then
                compiledDataContextArray(3) = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContextArray(3), System1_Login_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr8Get()
        ElseIf expressionId = 9 Then
            ' Expression 9 is the value form of email under the seven-variable layout, which is
            ' why it is served from slot 3 instead of slot 0.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(3) Is Nothing Then
                compiledDataContextArray(3) = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContextArray(3), System1_Login_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr9Get()
        ElseIf expressionId = 10 Then
            ' Expression 10 returns the password SecureString by value from the seven-variable
            ' read-only context.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(3) Is Nothing Then
                compiledDataContextArray(3) = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContextArray(3), System1_Login_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr10Get()
        ElseIf expressionId = 11 Then
            ' Expression 11 shares the slot-2 instance with expression 6, so both reference
            ' expressions see the same field copies of isSiteExists and LoginSuccessful.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(2) Is Nothing Then
                compiledDataContextArray(2) = New System1_Login_Expressions_TypedDataContext4(locations, activityContext, True)
            End If
            Dim __expressionTypedDataContext As System1_Login_Expressions_TypedDataContext4 = CType(compiledDataContextArray(2), System1_Login_Expressions_TypedDataContext4)
            ' Returns a Boolean Location for LoginSuccessful. Writing through it calls
            ' ValueType___Expr11Set, which also rewrites isSiteExists with its freshly read value.
            Return __expressionTypedDataContext.GetLocation(Of Boolean)(AddressOf __expressionTypedDataContext.ValueType___Expr11Get, AddressOf __expressionTypedDataContext.ValueType___Expr11Set, expressionId, rootActivity, activityContext)
        ElseIf expressionId = 12 Then
            ' Expression 12 is the negation of LoginSuccessful, evaluated after a fresh read of
            ' both Boolean locations.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(3) Is Nothing Then
                compiledDataContextArray(3) = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContextArray(3), System1_Login_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr12Get()
        ElseIf expressionId = 13 Then
            ' Expression 13 creates a BusinessRuleException carrying its message and returns it as
            ' an Exception value.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(3) Is Nothing Then
                compiledDataContextArray(3) = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContextArray(3), System1_Login_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr13Get()
        ElseIf expressionId = 14 Then
            ' Expression 14 returns the second log message constant as Object from the slot-0
            ' context.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(0) Is Nothing Then
                compiledDataContextArray(0) = New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContextArray(0), System1_Login_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr14Get()
        ElseIf expressionId = 15 Then
            ' Expression 15 returns the Info log level through the slot-0 context, in the same way
            ' as expression 1.
            compiledDataContextArray = System1_Login_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 4)
            If compiledDataContextArray(0) Is Nothing Then
                compiledDataContextArray(0) = New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContextArray(0), System1_Login_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr15Get()
        End If

        ' Reached for any id the branches do not cover, for example -1 or 16, so callers get
        ' Nothing rather than an exception.
        Return Nothing
    End Function

    ''' <summary>
    ''' Evaluates by id against already-resolved Location objects, with no activity context. It
    ''' builds a fresh data context on every call and uses no cache, so nothing is shared between
    ''' calls. The value-versus-Location split per id matches the other overload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' Each branch must pick the same context class as the cached overload does for the same
        ' id. Otherwise the variable indices would be counted from a different layout.
        If expressionId = 0 Then
            ' Passing True computes the offset from the resolved Location count. For example, 6
            ' locations with an expected count of 4 give an offset of 2, so email is read from
            ' index 4.
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext2_ForReadOnly = New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return typedDataContext.ValueType___Expr0Get()
        ElseIf expressionId = 1 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext2_ForReadOnly = New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return typedDataContext.ValueType___Expr1Get()
        ElseIf expressionId = 2 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext2 = New System1_Login_Expressions_TypedDataContext2(locations, True)
            ' This two-argument GetLocation overload needs no expression id or root, because the
            ' context was built directly over live Location objects.
            Return typedDataContext.GetLocation(Of String)(AddressOf typedDataContext.ValueType___Expr2Get, AddressOf typedDataContext.ValueType___Expr2Set)
        ElseIf expressionId = 3 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext2 = New System1_Login_Expressions_TypedDataContext2(locations, True)
            ' Wraps password at index 3 plus the offset. The setter wrapper writes the new
            ' SecureString straight into that location.
            Return typedDataContext.GetLocation(Of System.Security.SecureString)(AddressOf typedDataContext.ValueType___Expr3Get, AddressOf typedDataContext.ValueType___Expr3Set)
        ElseIf expressionId = 4 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext2 = New System1_Login_Expressions_TypedDataContext2(locations, True)
            ' Returns a Location of Browser for out_AcmeBrowser at index 1 plus the offset, so a
            ' Browser produced during the call can be stored back into that location.
            Return typedDataContext.GetLocation(Of UiPath.Core.Browser)(AddressOf typedDataContext.ValueType___Expr4Get, AddressOf typedDataContext.ValueType___Expr4Set)
        ElseIf expressionId = 5 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext2_ForReadOnly = New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return typedDataContext.ValueType___Expr5Get()
        ElseIf expressionId = 6 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext4 = New System1_Login_Expressions_TypedDataContext4(locations, True)
            ' A new TypedDataContext4 is built for this call. Its fields are filled from locations
            ' 5 and 6 plus the offset on each getter or setter call.
            Return typedDataContext.GetLocation(Of Boolean)(AddressOf typedDataContext.ValueType___Expr6Get, AddressOf typedDataContext.ValueType___Expr6Set)
        ElseIf expressionId = 7 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext4_ForReadOnly = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            ' Read-only evaluation of not isSiteExists. The ForReadOnly class never writes the
            ' fields back.
            Return typedDataContext.ValueType___Expr7Get()
        ElseIf expressionId = 8 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext4_ForReadOnly = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return typedDataContext.ValueType___Expr8Get()
        ElseIf expressionId = 9 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext4_ForReadOnly = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            ' Value form of email, read from index 2 plus the offset as computed for the
            ' seven-variable layout.
            Return typedDataContext.ValueType___Expr9Get()
        ElseIf expressionId = 10 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext4_ForReadOnly = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            Return typedDataContext.ValueType___Expr10Get()
        ElseIf expressionId = 11 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext4 = New System1_Login_Expressions_TypedDataContext4(locations, True)
            ' Writable Boolean Location for LoginSuccessful, resolved against a context created
            ' just for this call.
            Return typedDataContext.GetLocation(Of Boolean)(AddressOf typedDataContext.ValueType___Expr11Get, AddressOf typedDataContext.ValueType___Expr11Set)
        ElseIf expressionId = 12 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext4_ForReadOnly = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            ' Returns not LoginSuccessful after GetValueTypeValues copies both Booleans in from
            ' their locations.
            Return typedDataContext.ValueType___Expr12Get()
        ElseIf expressionId = 13 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext4_ForReadOnly = New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locations, True)
            ' Returns a new BusinessRuleException each time, so callers never share one exception
            ' object.
            Return typedDataContext.ValueType___Expr13Get()
        ElseIf expressionId = 14 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext2_ForReadOnly = New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            Return typedDataContext.ValueType___Expr14Get()
        ElseIf expressionId = 15 Then
            Dim typedDataContext As System1_Login_Expressions_TypedDataContext2_ForReadOnly = New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locations, True)
            ' Returns the Info log level constant. The data context is created but only used for
            ' the value-type refresh.
            Return typedDataContext.ValueType___Expr15Get()
        End If

        ' Unknown ids yield Nothing, matching the cached overload.
        Return Nothing
    End Function

    ''' <summary>
    ''' Matches one expression against the precompiled table. A match requires the same reference
    ''' flag, the exact result type, the exact source text, and a location list whose tail has the
    ''' variable names and types the serving context expects. The first matching check sets
    ''' expressionId and returns True, so the order of the checks decides which id a duplicate text
    ''' receives.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' The text comparison is exact, including the surrounding quote characters of the VB
        ' string literal, so any change in spacing or wording of the literal makes this check
        ' fail.
        If Not isReference AndAlso type = GetType(Object) AndAlso expressionText = """System1_Login yapılıyor...""" AndAlso System1_Login_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 0
            Return True
        End If

        ' Matches the Info log level as a value. The enum member is written as the fully qualified
        ' VB text, and the comparison is on that text only.
        If Not isReference AndAlso type = GetType(UiPath.Core.Activities.LogLevel) AndAlso expressionText = "UiPath.Core.Activities.LogLevel.Info" AndAlso System1_Login_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 1
            Return True
        End If

        ' The reference form of email in the four-variable layout. The value form of the same text
        ' under the seven-variable layout becomes id 9, because isReference and the validator
        ' differ.
        If isReference AndAlso type = GetType(String) AndAlso expressionText = "email" AndAlso System1_Login_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 2
            Return True
        End If

        ' Matches password as a writable SecureString. The type check uses the imported
        ' SecureString, which is the same type that Validate checks at index 3.
        If isReference AndAlso type = GetType(SecureString) AndAlso expressionText = "password" AndAlso System1_Login_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 3
            Return True
        End If

        ' Matches out_AcmeBrowser only as a reference of type Browser. Reading it as a value is
        ' not covered by any check and therefore falls through to -1.
        If isReference AndAlso type = GetType(UiPath.Core.Browser) AndAlso expressionText = "out_AcmeBrowser" AndAlso System1_Login_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            expressionId = 4
            Return True
        End If

        ' Matches in_System1URL only as a read value, validated against the four-variable
        ' read-only chain.
        If Not isReference AndAlso type = GetType(String) AndAlso expressionText = "in_System1URL" AndAlso System1_Login_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 5
            Return True
        End If

        ' Needs TypedDataContext4.Validate, which checks seven trailing variables. A list of only
        ' four locations is therefore rejected here even though the text matches.
        If isReference AndAlso type = GetType(Boolean) AndAlso expressionText = "isSiteExists" AndAlso System1_Login_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
            expressionId = 6
            Return True
        End If

        ' The text must be lower-case "not isSiteExists" exactly, although VB itself would accept
        ' other casings.
        If Not isReference AndAlso type = GetType(Boolean) AndAlso expressionText = "not isSiteExists" AndAlso System1_Login_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 7
            Return True
        End If

        ' Matches the exception-construction text with its escaped inner quotes. The result type
        ' must be exactly Exception, not SystemException.
        If Not isReference AndAlso type = GetType(System.Exception) AndAlso expressionText = "New SystemException(""Site açılmadı!"")" AndAlso System1_Login_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 8
            Return True
        End If

        ' Value form of email. It is reached only when the reference-flag test of id 2 fails, or
        ' the layout has seven variables so that TypedDataContext2_ForReadOnly has not already
        ' matched... because that check is for id 5's text, the real separation from id 2 is the
        ' isReference flag.
        If Not isReference AndAlso type = GetType(String) AndAlso expressionText = "email" AndAlso System1_Login_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 9
            Return True
        End If

        ' Value form of password under the seven-variable layout.
        If Not isReference AndAlso type = GetType(SecureString) AndAlso expressionText = "password" AndAlso System1_Login_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 10
            Return True
        End If

        ' Reference form of LoginSuccessful. It uses the writable TypedDataContext4 validator, so
        ' the context later built from the cache has setters for both Booleans.
        If isReference AndAlso type = GetType(Boolean) AndAlso expressionText = "LoginSuccessful" AndAlso System1_Login_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
            expressionId = 11
            Return True
        End If

        ' Read-only negation of LoginSuccessful, validated against the seven-variable read-only
        ' chain.
        If Not isReference AndAlso type = GetType(Boolean) AndAlso expressionText = "not LoginSuccessful" AndAlso System1_Login_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 12
            Return True
        End If

        ' The text begins with lower-case "new" and must match exactly as stored.
        If Not isReference AndAlso type = GetType(System.Exception) AndAlso expressionText = "new BusinessRuleException(""Invalid credential"")" AndAlso System1_Login_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 13
            Return True
        End If

        ' Second log message literal, compared with its quotes included, and validated against the
        ' four-variable read-only layout.
        If Not isReference AndAlso type = GetType(Object) AndAlso expressionText = """System1_Login yapıldı.""" AndAlso System1_Login_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 14
            Return True
        End If

        If Not isReference AndAlso type = GetType(UiPath.Core.Activities.LogLevel) AndAlso expressionText = "UiPath.Core.Activities.LogLevel.Info" AndAlso System1_Login_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 15
            Return True
        End If

        ' No check matched, so expressionId becomes -1. Passing -1 to either InvokeExpression
        ' overload returns Nothing.
        expressionId = -1
        Return False
    End Function

    ''' <summary>
    ''' The overload without a result type cannot be answered, because every entry in the table is
    ''' keyed on the type as well as the text. It therefore always throws NotSupportedException, and
    ''' callers must use the typed overload.
    ''' </summary>
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        Throw New Global.System.NotSupportedException
    End Function

    ''' <summary>
    ''' Returns a new empty list for every id, including unknown ones. Callers can add to it without
    ''' affecting later calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        Return New List(Of String)()
    End Function

    ''' <summary>
    ''' Builds the LINQ expression tree for an id. The context is constructed from location
    ''' references only, with no activity context and no offset computation. Each tree is a
    ''' parameterless lambda over Me, handed to RewriteExpressionTree, and unknown ids return
    ''' Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As IList(Of LocationReference)) As System.Linq.Expressions.Expression _
            Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' The class chosen per id must be the one that declares, or inherits, the member the tree
        ' reflects on. Otherwise GetMethod or GetField would return Nothing and the tree could not
        ' be built.
        If expressionId = 0 Then
            Return (New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr0GetTree()
        ElseIf expressionId = 1 Then
            Return (New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree()
        ElseIf expressionId = 2 Then
            ' Expression 2 builds its tree from the writable class, which is the same class that
            ' InvokeExpression uses for the reference form of email.
            Return (New System1_Login_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree()
        ElseIf expressionId = 3 Then
            Return (New System1_Login_Expressions_TypedDataContext2(locationReferences)).__Expr3GetTree()
        ElseIf expressionId = 4 Then
            Return (New System1_Login_Expressions_TypedDataContext2(locationReferences)).__Expr4GetTree()
        ElseIf expressionId = 5 Then
            Return (New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr5GetTree()
        ElseIf expressionId = 6 Then
            ' Expression 6 uses TypedDataContext4, whose tree accesses the isSiteExists field
            ' directly rather than a property.
            Return (New System1_Login_Expressions_TypedDataContext4(locationReferences)).__Expr6GetTree()
        ElseIf expressionId = 7 Then
            Return (New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr7GetTree()
        ElseIf expressionId = 8 Then
            Return (New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr8GetTree()
        ElseIf expressionId = 9 Then
            Return (New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr9GetTree()
        ElseIf expressionId = 10 Then
            Return (New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr10GetTree()
        ElseIf expressionId = 11 Then
            Return (New System1_Login_Expressions_TypedDataContext4(locationReferences)).__Expr11GetTree()
        ElseIf expressionId = 12 Then
            Return (New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr12GetTree()
        ElseIf expressionId = 13 Then
            Return (New System1_Login_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr13GetTree()
        ElseIf expressionId = 14 Then
            Return (New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr14GetTree()
        ElseIf expressionId = 15 Then
            Return (New System1_Login_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr15GetTree()
        End If

        ' Ids outside 0 to 15 produce no tree.
        Return Nothing
    End Function
#End Region

    ''' <summary>
    ''' Root of the writable chain. It declares no workflow variables and holds only the shared
    ''' plumbing (offset storage, cache helpers and a base Validate) that every derived level ends
    ''' its chains on.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
      <System.ComponentModel.BrowsableAttribute(False)> _
      <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
      Private Class System1_Login_Expressions_TypedDataContext0
        Inherits CompiledDataContext

        ''' <summary>
        ''' Index shift applied to every variable index at this level. Each class in the chain keeps
        ''' its own private copy, and the most-derived constructor sets them all to the same value
        ''' through SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Shared by all instances of this class and written only by Validate. The constructors
        ''' read it, so it holds a meaningful count only after Validate has run for this class.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Constructor used with an activity context. Only the class actually being created passes
        ''' True, and each derived class passes False to its base so that the base does not compute
        ''' an offset from its own, smaller expected count.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' The variables of this layout are the last expectedLocationsCount entries of the
                ' list. For example, 9 locations with an expected count of 7 give an offset of 2.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Counterpart that takes resolved Location objects. It applies the same offset rule, using
        ''' the Count of that list.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Tree-building constructor. No offset is set, so locationsOffset keeps its default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Wraps the static CompiledDataContext.GetDataContextActivities call so that callers can
        ''' reach it through this nested class.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object

            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Forwards to GetCompiledDataContextCache. Every level redeclares this helper, and all of
        ''' them call the same base method with the same arguments.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' End of the offset chain: this level only stores the value and forwards nothing further.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' The base level needs no variables, so any list passes. It records an expected count of 0
        ''' and returns True for every input it receives.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return True
        End Function

    End Class

    ''' <summary>
    ''' Root of the read-only chain. It mirrors TypedDataContext0 and ends every read-only Validate
    ''' and SetLocationsOffset chain.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <System.ComponentModel.BrowsableAttribute(False)> _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class System1_Login_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext

        ''' <summary>
        ''' Read-only chain's own offset copy, set from the most-derived read-only constructor.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Written only by this class's Validate and read by its constructors.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Only the most-derived read-only class passes True here. All levels above this one pass
        ''' False.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same offset rule for resolved Location lists.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' No offset is computed, so tree building indexes from 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' InvokeExpression obtains the data-context activities through this helper the first time
        ''' it runs on an instance.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Activity, ByVal forImplementation As Boolean) As Object

            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Same cache lookup as every other level. The slot assignment is decided by
        ''' InvokeExpression, not here.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Bottom of the read-only offset chain, so the value is stored without being forwarded.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Accepts any list and sets the expected count to 0, which makes it the terminal step for
        ''' the read-only Validate chains.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 0 Then
                Return False
            End If
            expectedLocationsCount = 0
            Return True
        End Function

    End Class

    ''' <summary>
    ''' Writable level that adds two variables: in_System1URL at index 0 and out_AcmeBrowser at
    ''' index 1, both counted from the offset.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
 <System.ComponentModel.BrowsableAttribute(False)> _
 <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class System1_Login_Expressions_TypedDataContext1
        Inherits System1_Login_Expressions_TypedDataContext0

        ''' <summary>
        ''' Shadows the base's private offset. Property access at this level reads this copy, so it
        ''' must be set through this class's SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 2 by Validate. The constructors depend on that value having been stored first.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Passes False so that TypedDataContext0 does not compute Count minus 0. This level
        ''' computes the offset instead and pushes it down.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' For example, 4 locations with an expected count of 2 give an offset of 2. When
                ' this class is the base of a longer chain, the outermost class's offset arrives
                ' through SetLocationsOffset instead.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' in_System1URL reads and writes location 0 plus the offset and casts the stored Object to
        ''' String.
        ''' </summary>
        Protected Property in_System1URL As String
            Get
                Return CType(GetVariableValue(0 + locationsOffset), String)
            End Get
            Set(value As String)
                SetVariableValue(0 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' out_AcmeBrowser occupies the location right after in_System1URL. It is writable here,
        ''' which lets reference expressions store a Browser into it.
        ''' </summary>
        Protected Property out_AcmeBrowser As UiPath.Core.Browser
            Get
                Return CType(GetVariableValue(1 + locationsOffset), UiPath.Core.Browser)
            End Get
            Set(value As UiPath.Core.Browser)
                SetVariableValue(1 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Shadows the base helper with an identical forwarding call, so callers can name this
        ''' class when asking for the cache.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset for this level's properties, then forwards it down so that
        ''' TypedDataContext0 holds the same value.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Checks that the last two location references are in_System1URL as String and
        ''' out_AcmeBrowser as Browser. When validateLocationCount is False, it instead uses the
        ''' offset passed in by a derived validator.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Rejects lists shorter than two before any indexing, so the index checks below cannot
            ' go out of range on the top-level call.
            If validateLocationCount AndAlso locationReferences.Count < 2 Then
                Return False
            End If
            If validateLocationCount Then
                ' For example, a list of 5 gives an offset of 3, so in_System1URL must sit at
                ' index 3 and out_AcmeBrowser at index 4.
                offset = locationReferences.Count - 2
            End If
            ' Stored even if a name check below fails, so a failed validation still leaves the
            ' count at 2.
            expectedLocationsCount = 2
            ' The type check uses IsNot on Type objects, so it requires exactly String. A subclass
            ' or compatible type does not pass.
            If locationReferences((offset + 0)).Name <> "in_System1URL" OrElse locationReferences((offset + 0)).Type IsNot GetType(String) Then
                Return False
            End If
            If locationReferences((offset + 1)).Name <> "out_AcmeBrowser" OrElse locationReferences((offset + 1)).Type IsNot GetType(UiPath.Core.Browser) Then
                Return False
            End If
            ' Hands the same offset down with count checking turned off, ending the chain at
            ' TypedDataContext0.
            Return System1_Login_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext1. It exposes the same two variables at the same
    ''' indices but with getters only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
 <System.ComponentModel.BrowsableAttribute(False)> _
 <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class System1_Login_Expressions_TypedDataContext1_ForReadOnly
        Inherits System1_Login_Expressions_TypedDataContext0_ForReadOnly

        ''' <summary>
        ''' Separate offset copy for the read-only chain at this level.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Passes False to the base so that only the outermost read-only class computes the offset.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Resolved-Location variant using the same Count minus expected rule.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only access to location 0 plus the offset. Expression 5's tree reflects on this
        ''' getter.
        ''' </summary>
        Protected ReadOnly Property in_System1URL As String
            Get
                Return CType(GetVariableValue(0 + locationsOffset), String)
            End Get
        End Property

        ''' <summary>
        ''' Getter only, so the read-only chain can return the Browser value but not replace it.
        ''' </summary>
        Protected ReadOnly Property out_AcmeBrowser As UiPath.Core.Browser
            Get
                Return CType(GetVariableValue(1 + locationsOffset), UiPath.Core.Browser)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset and forwards it to TypedDataContext0_ForReadOnly.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Same two checks as the writable TypedDataContext1.Validate, ending the chain at the
        ''' read-only root.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 2 Then
                Return False
            End If
            If validateLocationCount Then
                ' With 4 references, the offset becomes 2 and the checks look at indices 2 and 3.
                offset = locationReferences.Count - 2
            End If
            expectedLocationsCount = 2
            If locationReferences((offset + 0)).Name <> "in_System1URL" OrElse locationReferences((offset + 0)).Type IsNot GetType(String) Then
                Return False
            End If
            If locationReferences((offset + 1)).Name <> "out_AcmeBrowser" OrElse locationReferences((offset + 1)).Type IsNot GetType(UiPath.Core.Browser) Then
                Return False
            End If
            ' Count checking is off for the base call, so only the offset carries through.
            Return System1_Login_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Writable level that adds email at index 2 and password at index 3. InvokeExpression keeps it
    ''' in cache slot 1 to serve the reference expressions 2, 3 and 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
 <System.ComponentModel.BrowsableAttribute(False)> _
 <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class System1_Login_Expressions_TypedDataContext2
        Inherits System1_Login_Expressions_TypedDataContext1

        ''' <summary>
        ''' This level's offset copy, used by the email and password properties.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 4 by Validate, which covers the two inherited variables plus the two declared
        ''' here.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' With 4 locations and an expected count of 4, the offset is 0. With 6 locations, email
        ''' maps to index 4.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Pushes the computed offset through the chain, so TypedDataContext1 and
                ' TypedDataContext0 index from the same base.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' email is location 2 plus the offset, cast to String on read.
        ''' </summary>
        Protected Property email As String
            Get
                Return CType(GetVariableValue(2 + locationsOffset), String)
            End Get
            Set(value As String)
                SetVariableValue(2 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' password is location 3 plus the offset, stored as a SecureString object.
        ''' </summary>
        Protected Property password As SecureString
            Get
                Return CType(GetVariableValue(3 + locationsOffset), SecureString)
            End Get
            Set(value As SecureString)
                SetVariableValue(3 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Identical forwarding helper, shadowed so it can be called as
        ''' TypedDataContext2.GetCompiledDataContextCacheHelper.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Sets this level's copy, then lets TypedDataContext1 and TypedDataContext0 set theirs.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Builds a parameterless lambda that reads the email property of Me. The DeclaredOnly
        ''' lookup on TypedDataContext2 finds get_email because email is declared in this class.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(System1_Login_Expressions_TypedDataContext2)), GetType(System1_Login_Expressions_TypedDataContext2).GetMethod("get_email", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        ''' <summary>
        ''' Plain getter body; it is hidden from the debugger so that stepping skips it.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr2Get() As String

            Return Me.email

        End Function

        ''' <summary>
        ''' Refreshes the value-type field copies (none at this level) before reading, so subclasses
        ''' that override GetValueTypeValues read current values.
        ''' </summary>
        Public Function ValueType___Expr2Get() As String
            GetValueTypeValues()

            Return __Expr2Get()
        End Function

        ''' <summary>
        ''' Plain setter body that assigns straight through the email property to its location.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Sub __Expr2Set(ByVal value As String)

            Me.email = value

        End Sub

        ''' <summary>
        ''' Reads the value-type fields, assigns, then writes them back. This order keeps any
        ''' field-backed variables in subclasses in step with their locations.
        ''' </summary>
        Public Sub ValueType___Expr2Set(ByVal value As String)
            GetValueTypeValues()

            __Expr2Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Tree that reads the password property of Me. GetMethod finds get_password here because
        ''' password is declared at this level.
        ''' </summary>
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of System.Security.SecureString)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Security.SecureString))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(System1_Login_Expressions_TypedDataContext2)), GetType(System1_Login_Expressions_TypedDataContext2).GetMethod("get_password", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr3Get() As System.Security.SecureString

            Return Me.password

        End Function

        ''' <summary>
        ''' Getter wrapper for password. It refreshes the value-type fields first, like every
        ''' ValueType wrapper.
        ''' </summary>
        Public Function ValueType___Expr3Get() As System.Security.SecureString
            GetValueTypeValues()

            Return __Expr3Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Sub __Expr3Set(ByVal value As System.Security.SecureString)

            Me.password = value

        End Sub

        ''' <summary>
        ''' Setter wrapper: it refreshes, assigns password, then flushes the value-type fields back.
        ''' </summary>
        Public Sub ValueType___Expr3Set(ByVal value As System.Security.SecureString)
            GetValueTypeValues()

            __Expr3Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Reflects on TypedDataContext1 rather than this class, because DeclaredOnly only finds
        ''' members declared on the queried type and out_AcmeBrowser is declared one level down.
        ''' </summary>
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of UiPath.Core.Browser)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(System1_Login_Expressions_TypedDataContext2)), GetType(System1_Login_Expressions_TypedDataContext1).GetMethod("get_out_AcmeBrowser", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr4Get() As UiPath.Core.Browser

            Return Me.out_AcmeBrowser

        End Function

        ''' <summary>
        ''' Getter wrapper for out_AcmeBrowser, used by the Location that expression 4 returns.
        ''' </summary>
        Public Function ValueType___Expr4Get() As UiPath.Core.Browser
            GetValueTypeValues()

            Return __Expr4Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Sub __Expr4Set(ByVal value As UiPath.Core.Browser)

            Me.out_AcmeBrowser = value

        End Sub

        ''' <summary>
        ''' Setter wrapper through which a Browser assigned to the Location reaches index 1 plus the
        ''' offset.
        ''' </summary>
        Public Sub ValueType___Expr4Set(ByVal value As UiPath.Core.Browser)
            GetValueTypeValues()

            __Expr4Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Checks the last four references. Indices 2 and 3 must be email as String and password as
        ''' SecureString, and the check then delegates indices 0 and 1 to TypedDataContext1.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 4 Then
                Return False
            End If
            If validateLocationCount Then
                ' For example, a list of 7 gives an offset of 3, so email must be at index 5,
                ' password at 6, in_System1URL at 3 and out_AcmeBrowser at 4.
                offset = locationReferences.Count - 4
            End If
            ' Recorded before the name checks, so it is 4 after any call that passed the length
            ' test.
            expectedLocationsCount = 4
            If locationReferences((offset + 2)).Name <> "email" OrElse locationReferences((offset + 2)).Type IsNot GetType(String) Then
                Return False
            End If
            If locationReferences((offset + 3)).Name <> "password" OrElse locationReferences((offset + 3)).Type IsNot GetType(System.Security.SecureString) Then
                Return False
            End If
            ' Passes the shared offset on with count checking off, so the inherited checks look at
            ' the same window.
            Return System1_Login_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Read-only level serving value expressions 0, 1, 5, 14 and 15 from cache slot 0. It holds two
    ''' constants, two log levels and the URL read.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
 <System.ComponentModel.BrowsableAttribute(False)> _
 <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class System1_Login_Expressions_TypedDataContext2_ForReadOnly
        Inherits System1_Login_Expressions_TypedDataContext1_ForReadOnly

        ''' <summary>
        ''' Offset copy read by this level's email and password getters.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 4 by this class's Validate, which CanExecuteExpression calls for the slot-0 ids.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Computes the offset only when True is passed. InvokeExpression passes True when filling
        ''' slot 0.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Getter for email at index 2 plus the offset. Expression 9's tree in a subclass reflects
        ''' on this getter.
        ''' </summary>
        Protected ReadOnly Property email As String
            Get
                Return CType(GetVariableValue(2 + locationsOffset), String)
            End Get
        End Property

        ''' <summary>
        ''' Getter for password at index 3 plus the offset.
        ''' </summary>
        Protected ReadOnly Property password As SecureString
            Get
                Return CType(GetVariableValue(3 + locationsOffset), SecureString)
            End Get
        End Property

        ''' <summary>
        ''' Same forwarding helper, shadowed for this class.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Sets the read-only chain's offsets at this level and below.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' The lambda returns Object, so the String constant is wrapped in a Convert node to match
        ''' Func(Of Object).
        ''' </summary>
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("System1_Login yapılıyor...", GetType(String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        ''' <summary>
        ''' Returns the first log message literal without touching any location.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr0Get() As Object

            Return "System1_Login yapılıyor..."

        End Function

        ''' <summary>
        ''' Refreshes value-type fields even though the result is a constant, in the same way as
        ''' every other wrapper.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Object
            GetValueTypeValues()

            Return __Expr0Get()
        End Function

        ''' <summary>
        ''' A constant node of the LogLevel enum needs no conversion, because the lambda's return
        ''' type is LogLevel.
        ''' </summary>
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of UiPath.Core.Activities.LogLevel)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Activities.LogLevel))(System.Linq.Expressions.Expression.Constant(UiPath.Core.Activities.LogLevel.Info, GetType(UiPath.Core.Activities.LogLevel)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr1Get() As UiPath.Core.Activities.LogLevel

            Return UiPath.Core.Activities.LogLevel.Info

        End Function

        Public Function ValueType___Expr1Get() As UiPath.Core.Activities.LogLevel
            GetValueTypeValues()

            Return __Expr1Get()
        End Function

        ''' <summary>
        ''' Reflects on TypedDataContext1_ForReadOnly, because in_System1URL is declared there and
        ''' the DeclaredOnly lookup would miss it on this class.
        ''' </summary>
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(System1_Login_Expressions_TypedDataContext2_ForReadOnly)), GetType(System1_Login_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_System1URL", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr5Get() As String

            ' Reads in_System1URL through the inherited getter, at index 0 plus that level's
            ' offset.
            Return Me.in_System1URL

        End Function

        ''' <summary>
        ''' Value wrapper returned by InvokeExpression for id 5.
        ''' </summary>
        Public Function ValueType___Expr5Get() As String
            GetValueTypeValues()

            Return __Expr5Get()
        End Function

        ''' <summary>
        ''' Same shape as expression 0's tree, with the second message literal converted to Object.
        ''' </summary>
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("System1_Login yapıldı.", GetType(String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr14Get() As Object

            ' Returns the second log message literal as Object.
            Return "System1_Login yapıldı."

        End Function

        Public Function ValueType___Expr14Get() As Object
            GetValueTypeValues()

            Return __Expr14Get()
        End Function

        ''' <summary>
        ''' Constant Info log level tree for expression 15.
        ''' </summary>
        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of UiPath.Core.Activities.LogLevel)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Activities.LogLevel))(System.Linq.Expressions.Expression.Constant(UiPath.Core.Activities.LogLevel.Info, GetType(UiPath.Core.Activities.LogLevel)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr15Get() As UiPath.Core.Activities.LogLevel

            Return UiPath.Core.Activities.LogLevel.Info

        End Function

        ''' <summary>
        ''' Wrapper for expression 15. It returns Info after the usual value-type refresh.
        ''' </summary>
        Public Function ValueType___Expr15Get() As UiPath.Core.Activities.LogLevel
            GetValueTypeValues()

            Return __Expr15Get()
        End Function

        ''' <summary>
        ''' Same checks as TypedDataContext2.Validate, but it ends in the read-only chain.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 4 Then
                Return False
            End If
            If validateLocationCount Then
                ' For example, 4 references give an offset of 0, so email must be at index 2 and
                ' password at index 3.
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If locationReferences((offset + 2)).Name <> "email" OrElse locationReferences((offset + 2)).Type IsNot GetType(String) Then
                Return False
            End If
            If locationReferences((offset + 3)).Name <> "password" OrElse locationReferences((offset + 3)).Type IsNot GetType(System.Security.SecureString) Then
                Return False
            End If
            ' Delegates the in_System1URL and out_AcmeBrowser checks with the same offset.
            Return System1_Login_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Writable level that adds ContextTarget, an Object-typed variable at index 4. Validate
    ''' requires five trailing references.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
 <System.ComponentModel.BrowsableAttribute(False)> _
 <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class System1_Login_Expressions_TypedDataContext3
        Inherits System1_Login_Expressions_TypedDataContext2

        ''' <summary>
        ''' Offset copy for ContextTarget access.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 5 by this class's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' With 5 locations the offset is 0. With 7, ContextTarget maps to index 6.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Returns the stored Object as is, with no cast, because the variable's type is Object.
        ''' </summary>
        Protected Property ContextTarget As Object
            Get
                Return GetVariableValue(4 + locationsOffset)
            End Get
            Set(value As Object)
                SetVariableValue(4 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Forwarding cache helper for this level.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset and forwards it to TypedDataContext2 and below.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Checks index 4 plus the offset for ContextTarget of exactly type Object, then delegates
        ''' to TypedDataContext2 with the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 5 Then
                Return False
            End If
            If validateLocationCount Then
                ' For example, a list of 7 gives an offset of 2, so ContextTarget is expected at
                ' index 6.
                offset = locationReferences.Count - 5
            End If
            expectedLocationsCount = 5
            ' IsNot GetType(Object) means the reference must be declared as Object itself, not as
            ' a more specific type.
            If locationReferences((offset + 4)).Name <> "ContextTarget" OrElse locationReferences((offset + 4)).Type IsNot GetType(Object) Then
                Return False
            End If
            Return System1_Login_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext3, with ContextTarget exposed through a getter
    ''' only.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
<System.ComponentModel.BrowsableAttribute(False)> _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class System1_Login_Expressions_TypedDataContext3_ForReadOnly
        Inherits System1_Login_Expressions_TypedDataContext2_ForReadOnly

        ''' <summary>
        ''' Offset copy for the read-only ContextTarget getter.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Passes False to the base and computes from this level's expected count of 5.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only access to index 4 plus the offset.
        ''' </summary>
        Protected ReadOnly Property ContextTarget As Object
            Get
                Return GetVariableValue(4 + locationsOffset)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Forwards the offset down the read-only chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Requires five trailing references, with ContextTarget at index 4 plus the offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 5 Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 5
            End If
            expectedLocationsCount = 5
            If locationReferences((offset + 4)).Name <> "ContextTarget" OrElse locationReferences((offset + 4)).Type IsNot GetType(Object) Then
                Return False
            End If
            ' Ends in TypedDataContext2_ForReadOnly.Validate, which checks indices 2 and 3 and
            ' then 0 and 1.
            Return System1_Login_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Writable level that adds the Booleans isSiteExists at index 5 and LoginSuccessful at index
    ''' 6. It serves reference expressions 6 and 11 from cache slot 2, and keeps both Booleans in
    ''' fields that are synced with their locations around every access.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
 <System.ComponentModel.BrowsableAttribute(False)> _
 <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class System1_Login_Expressions_TypedDataContext4
        Inherits System1_Login_Expressions_TypedDataContext3

        ''' <summary>
        ''' Offset copy used by GetValueTypeValues and SetValueTypeValues at this level.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 7 by Validate, which covers all variables from index 0 to 6.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        ''' <summary>
        ''' The value-type variables live in fields rather than in properties over locations.
        ''' Expression code can therefore read and assign them directly, with the locations updated
        ''' only by GetValueTypeValues and SetValueTypeValues.
        ''' </summary>
        Protected isSiteExists As Boolean
        Protected LoginSuccessful As Boolean

        ''' <summary>
        ''' With 7 locations the offset is 0, so isSiteExists is at index 5. With 8 locations it
        ''' moves to 6.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Forwarding cache helper. InvokeExpression calls it through this class for ids 6 and 11.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Sets the offset at this level and forwards it through TypedDataContext3 to the root.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Because isSiteExists is a field, the tree uses Expression.Field. The reflection lookup
        ''' must ask for a non-public instance field declared on this class.
        ''' </summary>
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Boolean))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(System1_Login_Expressions_TypedDataContext4)), GetType(System1_Login_Expressions_TypedDataContext4).GetField("isSiteExists", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr6Get() As Boolean

            ' Returns the field copy, which is only current if GetValueTypeValues ran first.
            Return Me.isSiteExists

        End Function

        ''' <summary>
        ''' Refreshes both Boolean fields from locations 5 and 6 plus the offset before returning
        ''' isSiteExists.
        ''' </summary>
        Public Function ValueType___Expr6Get() As Boolean
            GetValueTypeValues()

            Return __Expr6Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Sub __Expr6Set(ByVal value As Boolean)

            ' Changes only the field. The location is updated later by SetValueTypeValues.
            Me.isSiteExists = value

        End Sub

        ''' <summary>
        ''' Order matters here: refresh both fields, assign isSiteExists, then write both back.
        ''' Skipping the refresh would write a stale LoginSuccessful value to its location.
        ''' </summary>
        Public Sub ValueType___Expr6Set(ByVal value As Boolean)
            GetValueTypeValues()

            __Expr6Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Field-access tree for LoginSuccessful, built the same way as expression 6's tree.
        ''' </summary>
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Boolean))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(System1_Login_Expressions_TypedDataContext4)), GetType(System1_Login_Expressions_TypedDataContext4).GetField("LoginSuccessful", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr11Get() As Boolean

            ' Returns the LoginSuccessful field, valid only after a refresh.
            Return Me.LoginSuccessful

        End Function

        ''' <summary>
        ''' Getter wrapper behind the Location returned for id 11.
        ''' </summary>
        Public Function ValueType___Expr11Get() As Boolean
            GetValueTypeValues()

            Return __Expr11Get()
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Sub __Expr11Set(ByVal value As Boolean)

            ' Assigns the field only. The caller's wrapper then flushes it.
            Me.LoginSuccessful = value

        End Sub

        ''' <summary>
        ''' Refreshes, assigns LoginSuccessful, then flushes both fields, so isSiteExists is
        ''' rewritten with the value just read.
        ''' </summary>
        Public Sub ValueType___Expr11Set(ByVal value As Boolean)
            GetValueTypeValues()

            __Expr11Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Copies both Booleans in from their locations, then lets the base levels refresh theirs.
        ''' CType turns an unset Nothing into False.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.isSiteExists = CType(GetVariableValue(5 + locationsOffset), Boolean)
            Me.LoginSuccessful = CType(GetVariableValue(6 + locationsOffset), Boolean)
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Writes both fields back to locations 5 and 6 plus the offset, then calls the base. It is
        ''' the only level shown here that writes value-type fields back.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            SetVariableValue(5 + locationsOffset, Me.isSiteExists)
            SetVariableValue(6 + locationsOffset, Me.LoginSuccessful)
            MyBase.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Checks the last seven references: indices 5 and 6 must be Boolean isSiteExists and
        ''' LoginSuccessful. It then delegates to TypedDataContext3, which checks index 4 and below.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 7 Then
                Return False
            End If
            If validateLocationCount Then
                ' For example, 9 references give an offset of 2. isSiteExists must then be at
                ' index 7 and LoginSuccessful at 8, and the inherited checks cover indices 2 to 6.
                offset = locationReferences.Count - 7
            End If
            expectedLocationsCount = 7
            If locationReferences((offset + 5)).Name <> "isSiteExists" OrElse locationReferences((offset + 5)).Type IsNot GetType(Boolean) Then
                Return False
            End If
            ' Both Booleans must match by name and by exact type for this layout to be accepted.
            If locationReferences((offset + 6)).Name <> "LoginSuccessful" OrElse locationReferences((offset + 6)).Type IsNot GetType(Boolean) Then
                Return False
            End If
            ' Continues down the chain with count checking off and the same offset.
            Return System1_Login_Expressions_TypedDataContext3.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Read-only level for value expressions 7, 8, 9, 10, 12 and 13 in cache slot 3. It copies the
    ''' two Booleans into fields but has no SetValueTypeValues override, so it never writes them
    ''' back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
 <System.ComponentModel.BrowsableAttribute(False)> _
 <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class System1_Login_Expressions_TypedDataContext4_ForReadOnly
        Inherits System1_Login_Expressions_TypedDataContext3_ForReadOnly

        ''' <summary>
        ''' Offset copy used when this level reads the Boolean locations.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 7 by this class's Validate, which CanExecuteExpression runs for the slot-3 ids.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        ''' <summary>
        ''' Field copies of the two Booleans, refreshed by GetValueTypeValues before each
        ''' evaluation.
        ''' </summary>
        Protected isSiteExists As Boolean
        Protected LoginSuccessful As Boolean

        ''' <summary>
        ''' Passing True computes the offset from this level's expected count of 7.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Forwards the offset through TypedDataContext3_ForReadOnly to the read-only root.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Wraps the isSiteExists field access in Expression.Not, so the tree yields the negated
        ''' Boolean.
        ''' </summary>
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Boolean))(System.Linq.Expressions.Expression.[Not](System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(System1_Login_Expressions_TypedDataContext4_ForReadOnly)), GetType(System1_Login_Expressions_TypedDataContext4_ForReadOnly).GetField("isSiteExists", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr7Get() As Boolean

            ' True when the refreshed isSiteExists field is False.
            Return Not Me.isSiteExists

        End Function

        ''' <summary>
        ''' The refresh is what makes the negation reflect the current location value rather than
        ''' the field's default of False.
        ''' </summary>
        Public Function ValueType___Expr7Get() As Boolean
            GetValueTypeValues()

            Return __Expr7Get()
        End Function

        ''' <summary>
        ''' Finds the SystemException constructor that takes one String, builds a New node with the
        ''' message constant, and converts the result to Exception to match the lambda type.
        ''' </summary>
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of System.Exception)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Exception))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.[New](GetType(System.SystemException).GetConstructor(System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.CreateInstance Or System.Reflection.BindingFlags.InvokeMethod Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {GetType(String)}, Nothing), System.Linq.Expressions.Expression.Constant("Site açılmadı!", GetType(String))), GetType(System.Exception)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr8Get() As System.Exception

            ' Creates a fresh exception on each call. Nothing in this class throws it.
            Return New System.SystemException("Site açılmadı!")

        End Function

        Public Function ValueType___Expr8Get() As System.Exception
            GetValueTypeValues()

            Return __Expr8Get()
        End Function

        ''' <summary>
        ''' Reflects on TypedDataContext2_ForReadOnly, where the read-only email getter is declared,
        ''' so the DeclaredOnly lookup succeeds.
        ''' </summary>
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(System1_Login_Expressions_TypedDataContext4_ForReadOnly)), GetType(System1_Login_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_email", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr9Get() As String

            ' Reads email at index 2 plus the offset, using the seven-variable offset propagated
            ' down the chain.
            Return Me.email

        End Function

        Public Function ValueType___Expr9Get() As String
            GetValueTypeValues()

            Return __Expr9Get()
        End Function

        ''' <summary>
        ''' Same inherited-getter lookup as expression 9, for password.
        ''' </summary>
        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of System.Security.SecureString)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Security.SecureString))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(System1_Login_Expressions_TypedDataContext4_ForReadOnly)), GetType(System1_Login_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_password", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {}, Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr10Get() As System.Security.SecureString

            ' Returns the SecureString object held in location 3 plus the offset.
            Return Me.password

        End Function

        Public Function ValueType___Expr10Get() As System.Security.SecureString
            GetValueTypeValues()

            Return __Expr10Get()
        End Function

        ''' <summary>
        ''' Not node over the LoginSuccessful field, which is declared on this class.
        ''' </summary>
        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of Boolean)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Boolean))(System.Linq.Expressions.Expression.[Not](System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(System1_Login_Expressions_TypedDataContext4_ForReadOnly)), GetType(System1_Login_Expressions_TypedDataContext4_ForReadOnly).GetField("LoginSuccessful", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.DeclaredOnly))), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr12Get() As Boolean

            ' True when the refreshed LoginSuccessful is False.
            Return Not Me.LoginSuccessful

        End Function

        Public Function ValueType___Expr12Get() As Boolean
            GetValueTypeValues()

            Return __Expr12Get()
        End Function

        ''' <summary>
        ''' Looks up the BusinessRuleException constructor taking one String, passes the message
        ''' constant to it, and converts the result to Exception.
        ''' </summary>
        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression

            Dim __exprTree As Expression(Of System.Func(Of System.Exception)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Exception))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.[New](GetType(UiPath.Core.BusinessRuleException).GetConstructor(System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.CreateInstance Or System.Reflection.BindingFlags.InvokeMethod Or System.Reflection.BindingFlags.DeclaredOnly, Nothing, New System.Type() {GetType(String)}, Nothing), System.Linq.Expressions.Expression.Constant("Invalid credential", GetType(String))), GetType(System.Exception)), New System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()> _
            Public Overloads Function __Expr13Get() As System.Exception

            ' Returns a new BusinessRuleException per evaluation.
            Return New UiPath.Core.BusinessRuleException("Invalid credential")

        End Function

        Public Function ValueType___Expr13Get() As System.Exception
            GetValueTypeValues()

            Return __Expr13Get()
        End Function

        ''' <summary>
        ''' Reads both Booleans into fields and then lets the base levels refresh. Because nothing
        ''' writes back at this level, changes to these fields never reach the locations.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.isSiteExists = CType(GetVariableValue(5 + locationsOffset), Boolean)
            Me.LoginSuccessful = CType(GetVariableValue(6 + locationsOffset), Boolean)
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Same seven-reference layout check as the writable TypedDataContext4, ending in the
        ''' read-only chain.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 7 Then
                Return False
            End If
            If validateLocationCount Then
                ' For example, 7 references give an offset of 0, so isSiteExists must be at index
                ' 5 and LoginSuccessful at 6.
                offset = locationReferences.Count - 7
            End If
            expectedLocationsCount = 7
            If locationReferences((offset + 5)).Name <> "isSiteExists" OrElse locationReferences((offset + 5)).Type IsNot GetType(Boolean) Then
                Return False
            End If
            If locationReferences((offset + 6)).Name <> "LoginSuccessful" OrElse locationReferences((offset + 6)).Type IsNot GetType(Boolean) Then
                Return False
            End If
            ' Delegates index 4 and below to TypedDataContext3_ForReadOnly with the same offset.
            Return System1_Login_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Writable level that adds a second ContextTarget at index 7, above the two Booleans. Validate
    ''' requires eight trailing references.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
 <System.ComponentModel.BrowsableAttribute(False)> _
 <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class System1_Login_Expressions_TypedDataContext5
        Inherits System1_Login_Expressions_TypedDataContext4

        ''' <summary>
        ''' Offset copy for this level's ContextTarget.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 8 by this class's Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' With 8 locations the offset is 0, so this ContextTarget is at index 7 and the inherited
        ''' one at index 4.
        ''' </summary>
        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Shadows the inherited ContextTarget at index 4. Code at this level sees the variable at
        ''' index 7 plus the offset.
        ''' </summary>
        Protected Property ContextTarget As Object
            Get
                Return GetVariableValue(7 + locationsOffset)
            End Get
            Set(value As Object)
                SetVariableValue(7 + locationsOffset, value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Forwards the offset through TypedDataContext4, so the Boolean field sync uses the same
        ''' base.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Checks index 7 plus the offset for ContextTarget as Object, then hands the same offset
        ''' to TypedDataContext4.Validate.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 8 Then
                Return False
            End If
            If validateLocationCount Then
                ' For example, 10 references give an offset of 2, so this ContextTarget is
                ' expected at index 9 and the inherited one at index 6.
                offset = locationReferences.Count - 8
            End If
            expectedLocationsCount = 8
            If locationReferences((offset + 7)).Name <> "ContextTarget" OrElse locationReferences((offset + 7)).Type IsNot GetType(Object) Then
                Return False
            End If
            Return System1_Login_Expressions_TypedDataContext4.Validate(locationReferences, False, offset)
        End Function

    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext5, with a getter for the ContextTarget at index 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
<System.ComponentModel.BrowsableAttribute(False)> _
<System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)> _
    Private Class System1_Login_Expressions_TypedDataContext5_ForReadOnly
        Inherits System1_Login_Expressions_TypedDataContext4_ForReadOnly

        ''' <summary>
        ''' Offset copy for the read-only ContextTarget at index 7.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Hides the inherited read-only ContextTarget at index 4 for code at this level.
        ''' </summary>
        Protected ReadOnly Property ContextTarget As Object
            Get
                Return GetVariableValue(7 + locationsOffset)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Forwards the offset through TypedDataContext4_ForReadOnly and below.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Requires eight trailing references, checks ContextTarget at index 7 plus the offset, and
        ''' ends in the read-only seven-variable validator.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount AndAlso locationReferences.Count < 8 Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 8
            End If
            expectedLocationsCount = 8
            If locationReferences((offset + 7)).Name <> "ContextTarget" OrElse locationReferences((offset + 7)).Type IsNot GetType(Object) Then
                Return False
            End If
            Return System1_Login_Expressions_TypedDataContext4_ForReadOnly.Validate(locationReferences, False, offset)
        End Function

    End Class

End Class
End Namespace
