' Compiled expression support for one workflow step. A caller first asks CanExecuteExpression
' whether an expression text, with its result type and reference flag, has a compiled form. If it
' does, the caller gets back an id and later passes that id to InvokeExpression for a value or
' location, or to GetExpressionTreeForExpression for a tree. The values come from nested context
' classes in two parallel inheritance chains, one writable and one read-only. In each chain, every
' level adds named variable slots, and its own Validate checks those slots by name and exact type.
' Each context reads the location list through an offset equal to the list length minus the count
' its class expects, so the variables it knows sit at the end of that list. The calls must come in
' order: CanExecuteExpression runs the Validate calls that record those counts, and
' InvokeExpression builds contexts afterwards and keeps them in a five-slot array for each
' activity context.
Imports System.Activities.XamlIntegration

''' <summary>
''' Maps each expression text of this workflow step to an id from 0 to 8. Each id is evaluated
''' through a typed data context whose properties index into the location list. The text, type and
''' variable layout checked in CanExecuteExpression must match the workflow, or the caller gets
''' false for that expression.
''' </summary>
Public Class System1_UpdateWorkItem_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Assigned once, in the constructor, and never changed after that, so every lookup this object
    ''' makes uses the same workflow root. The Location-based InvokeExpression overload and
    ''' GetExpressionTreeForExpression never read this field.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    
    ''' <summary>
    ''' An opaque handle held as Object. This class never inspects it. It only hands the handle
    ''' back, unchanged, to GetCompiledDataContextCacheHelper. The field stays Nothing until the
    ''' first call of the LocationReference overload of InvokeExpression. The Location overload,
    ''' CanExecuteExpression and the tree builder never touch it.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' This value is passed unchanged to both data-context lookups and is never reassigned.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' rootActivity is required because every cache lookup and every data-context lookup is keyed
    ''' on it.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        MyBase.New
        ' The root is rejected here, before it is stored. Because of that, every later method of
        ' this class can rely on the field being non-null, and none of them checks it again.
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' These three attributes mark the method as tool-written and hide it from property grids and
    ''' from editor completion lists. They have no effect on what the method returns at run time,
    ''' and the same three attributes sit on every interface member below.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' The expression texts matched in CanExecuteExpression are Visual Basic, as their quoting
        ' and + show.
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Every branch follows the same three steps. It fetches the cache array for the current
    ''' activity context, builds the context for its id's slot if that entry is still Nothing, and
    ''' then calls that id's ValueType accessor. Whether a new context is built depends only on
    ''' whether the slot is empty in the array returned for this call.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The data-context activities are looked up on the first call and kept for the life of
        ' this object. Every later call reuses them.
        If (Me.dataContextActivities Is Nothing) Then
            ' Only the two root classes define this helper, and both bodies forward the same two
            ' arguments to CompiledDataContext.GetDataContextActivities. Calling it through the
            ' read-only root therefore gives the same result as calling it through the writable
            ' root.
            Me.dataContextActivities = System1_UpdateWorkItem_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Each id has its own If block, and every block ends in a Return. At most one block runs
        ' per call, so the order of these blocks does not change the result, unlike the order of
        ' the tests in CanExecuteExpression.
        If (expressionId = 0) Then
            ' The cache array is obtained for the current activity context and has 5 slots, one
            ' per distinct context class used here: 0 for TypedDataContext1_ForReadOnly, 1 for
            ' TypedDataContext1, 2 for TypedDataContext4_ForReadOnly, 3 for
            ' TypedDataContext5_ForReadOnly and 4 for TypedDataContext7_ForReadOnly. A further
            ' context class needs its own slot index and a larger count in every one of these
            ' calls.
            Dim compiledDataContextCache As CompiledDataContext() = System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' A context is built once per slot and then reused by every id that maps to that slot.
            ' Ids 0, 1, 3, 7 and 8 share one instance.
            If (compiledDataContextCache(0) Is Nothing) Then
                ' The third argument, true, makes the new context compute its own offset from this
                ' call's location count. An instance stored here keeps the location list from the
                ' call that first filled the slot. Later calls that find the slot filled ignore
                ' the locations argument they were given.
                compiledDataContextCache(0) = New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
            End If
            ' CType is a checked cast, so slot 0 may only ever hold a
            ' TypedDataContext1_ForReadOnly. Any other class stored there makes this line throw
            ' InvalidCastException. ValueType___Expr0Get reloads in_WIID before it returns the
            ' constant text.
            Return CType(compiledDataContextCache(0),System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get
        End If
        ' Id 1 gives a LogLevel. This method's return type is Object, so the enum value comes back
        ' boxed. The slot number and the context class are the same as for id 0.
        If (expressionId = 1) Then
            Dim compiledDataContextCache As CompiledDataContext() = System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (compiledDataContextCache(0) Is Nothing) Then
                compiledDataContextCache(0) = New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(0),System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr1Get
        End If
        ' Id 2 is the only branch that returns something other than a plain value. It is also the
        ' only branch that builds the writable TypedDataContext1 rather than a read-only class.
        If (expressionId = 2) Then
            ' The writable context has its own slot, 1, kept apart from the read-only one in slot
            ' 0 even though both cover the same four arguments.
            Dim compiledDataContextCache As CompiledDataContext() = System1_UpdateWorkItem_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            ' Slot 1 is tested and filled only in this branch, and no other id reads it. The
            ' writable context is therefore built only when a reference to the browser argument is
            ' actually requested in this activity context.
            If (compiledDataContextCache(1) Is Nothing) Then
                compiledDataContextCache(1) = New System1_UpdateWorkItem_Expressions_TypedDataContext1(locations, activityContext, true)
            End If
            ' A typed local is needed because the next call takes AddressOf on two instance
            ' methods, the getter and the setter, of this same context object.
            Dim dataContext As System1_UpdateWorkItem_Expressions_TypedDataContext1 = CType(compiledDataContextCache(1),System1_UpdateWorkItem_Expressions_TypedDataContext1)
            ' This returns a Location instead of a value, so the activity can assign a browser.
            ' The assignment goes through ValueType___Expr2Set and is stored back in the workflow
            ' variable.
            Return dataContext.GetLocation(Of UiPath.Core.Browser)(AddressOf dataContext.ValueType___Expr2Get, AddressOf dataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
        End If
        ' Id 3 has the same text as id 2 but is answered with a plain value from the read-only
        ' context in slot 0. Reading the browser this way never creates the writable context in
        ' slot 1.
        If (expressionId = 3) Then
            Dim compiledDataContextCache As CompiledDataContext() = System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (compiledDataContextCache(0) Is Nothing) Then
                compiledDataContextCache(0) = New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(0),System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr3Get
        End If
        ' Id 4 is the only expression whose result depends on in_WIID. Its context is also the
        ' only one here whose getter concatenates text at run time rather than returning a stored
        ' or constant value.
        If (expressionId = 4) Then
            ' Id 4 has slot 2 to itself because only TypedDataContext4_ForReadOnly builds the
            ' update address.
            Dim compiledDataContextCache As CompiledDataContext() = System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (compiledDataContextCache(2) Is Nothing) Then
                ' A new TypedDataContext4_ForReadOnly expects six locations. With exactly six, its
                ' offset is 0 and in_WIID is read from location 0. With seven, the offset is 1 and
                ' in_WIID comes from location 1.
                compiledDataContextCache(2) = New System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(2),System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly).ValueType___Expr4Get
        End If
        If (expressionId = 5) Then
            ' Slot 3 holds the context for the comment, id 5.
            Dim compiledDataContextCache As CompiledDataContext() = System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (compiledDataContextCache(3) Is Nothing) Then
                ' TypedDataContext5_ForReadOnly expects seven locations. With seven, the offset is
                ' 0 and the comment is read from location 1. With nine, the offset is 2 and the
                ' comment comes from location 3.
                compiledDataContextCache(3) = New System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(3),System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly).ValueType___Expr5Get
        End If
        If (expressionId = 6) Then
            ' Slot 4 holds the context for the status, id 6.
            Dim compiledDataContextCache As CompiledDataContext() = System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (compiledDataContextCache(4) Is Nothing) Then
                ' TypedDataContext7_ForReadOnly also expects seven locations. With seven, the
                ' status is read from location 3, the slot for in_Status plus an offset of 0. With
                ' eight, it is read from location 4.
                compiledDataContextCache(4) = New System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(4),System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly).ValueType___Expr6Get
        End If
        ' Ids 7 and 8 follow the same pattern as ids 0 and 1, sharing slot 0 and its read-only
        ' context. Only the constant text returned by id 7 differs from id 0.
        If (expressionId = 7) Then
            Dim compiledDataContextCache As CompiledDataContext() = System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (compiledDataContextCache(0) Is Nothing) Then
                compiledDataContextCache(0) = New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(0),System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr7Get
        End If
        ' Id 8 returns LogLevel.Info boxed as Object. This is the same value that id 1 returns,
        ' read through the same cached context.
        If (expressionId = 8) Then
            Dim compiledDataContextCache As CompiledDataContext() = System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 5)
            If (compiledDataContextCache(0) Is Nothing) Then
                compiledDataContextCache(0) = New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache(0),System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr8Get
        End If
        ' An id outside 0 to 8 yields Nothing, not an exception.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' This overload receives resolved Location objects instead of references plus an activity
    ''' context. It builds a new context on every call and uses no cache.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Every branch constructs its context with true, so the offset is worked out from this
        ' call's Location count each time. For example, four Locations and
        ' TypedDataContext1_ForReadOnly's expected count of 4 give an offset of 0.
        If (expressionId = 0) Then
            Dim context As System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly = New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locations, true)
            Return context.ValueType___Expr0Get
        End If
        If (expressionId = 1) Then
            Dim context As System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly = New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locations, true)
            Return context.ValueType___Expr1Get
        End If
        ' Id 2 uses the writable class on this path too. That matches the cached overload, so both
        ' overloads give the same kind of result, a location rather than a value, for the same id.
        If (expressionId = 2) Then
            Dim context As System1_UpdateWorkItem_Expressions_TypedDataContext1 = New System1_UpdateWorkItem_Expressions_TypedDataContext1(locations, true)
            ' This is the same reference form as the cached path, but it gets no expression id,
            ' root activity or activity context.
            Return context.GetLocation(Of UiPath.Core.Browser)(AddressOf context.ValueType___Expr2Get, AddressOf context.ValueType___Expr2Set)
        End If
        If (expressionId = 3) Then
            Dim context As System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly = New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locations, true)
            Return context.ValueType___Expr3Get
        End If
        If (expressionId = 4) Then
            ' The constructor chain of TypedDataContext4_ForReadOnly passes false to every base.
            ' Only the offset computed from its own expected count of 6 is stored, and it is
            ' copied to every level.
            Dim context As System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly = New System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return context.ValueType___Expr4Get
        End If
        If (expressionId = 5) Then
            Dim context As System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly = New System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return context.ValueType___Expr5Get
        End If
        If (expressionId = 6) Then
            Dim context As System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly = New System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly(locations, true)
            Return context.ValueType___Expr6Get
        End If
        If (expressionId = 7) Then
            Dim context As System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly = New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locations, true)
            Return context.ValueType___Expr7Get
        End If
        If (expressionId = 8) Then
            Dim context As System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly = New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locations, true)
            Return context.ValueType___Expr8Get
        End If
        ' This mirrors the cached overload: an id outside the nine handled here yields Nothing
        ' rather than an exception.
        Return Nothing
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Tests run from top to bottom, and the first one that matches sets expressionId. The
        ' order therefore decides which id wins when two tests accept the same text, type and
        ' reference flag. The text must equal the workflow expression character for character,
        ' including the doubled quotes around string literals. Any edit to an expression in the
        ' workflow makes every test here miss it.
        If ((isReference = false)  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """System1_UpdateWorkItem yapılıyor...""")  _
                    AndAlso System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)) Then
            ' The id set here is the number that InvokeExpression and
            ' GetExpressionTreeForExpression switch on. The number in each test must equal the
            ' branch there that evaluates the same expression text.
            expressionId = 0
            Return true
        End If
        ' Validate is always the last operand, and AndAlso short-circuits. A mismatch in the flag,
        ' type or text therefore skips Validate entirely and leaves that class's recorded expected
        ' count as it was.
        If ((isReference = false)  _
                    AndAlso (type Is GetType(UiPath.Core.Activities.LogLevel))  _
                    AndAlso (expressionText = "UiPath.Core.Activities.LogLevel.Info")  _
                    AndAlso System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)) Then
            ' This point is reached only when the requested type was exactly LogLevel. Type is
            ' compared by identity, so a caller that asks for Object with the same text gets no
            ' match from this test.
            expressionId = 1
            Return true
        End If
        ' Ids 2 and 3 share the same text and type and differ only in isReference. Id 2 serves an
        ' activity that can write the browser back. Id 3 serves an activity that only reads it.
        If ((isReference = true)  _
                    AndAlso (type Is GetType(UiPath.Core.Browser))  _
                    AndAlso (expressionText = "io_AcmeBrowser")  _
                    AndAlso System1_UpdateWorkItem_Expressions_TypedDataContext1.Validate(locations, true, 0)) Then
            ' For the reference form, only TypedDataContext1.Validate from the writable chain is
            ' consulted. The read-only chain's Validate decides the value form of the same text in
            ' the next test.
            expressionId = 2
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso (type Is GetType(UiPath.Core.Browser))  _
                    AndAlso (expressionText = "io_AcmeBrowser")  _
                    AndAlso System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)) Then
            ' Text comparison happens before Validate. A workflow whose text here differs in
            ' spacing or case fails this test before any location is examined.
            expressionId = 3
            Return true
        End If
        ' The Integer argument is turned into text with ToString before the + joins two Strings.
        If ((isReference = false)  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = """https://acme-test.uipath.com/work-items/update/"" + in_WIID.ToString")  _
                    AndAlso System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)) Then
            ' Id 4 uses the validator of TypedDataContext4_ForReadOnly. It needs at least six
            ' references ending in the four arguments and then ContextTarget at both slots 4 and
            ' 5. Fewer than six references fail the count check before any name is read.
            expressionId = 4
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "in_Comment")  _
                    AndAlso System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)) Then
            ' Id 5 requires the seven-slot layout: the four arguments, ContextTarget at slots 4
            ' and 5, and WSSessionData at slot 6. All of these are counted from the end of the
            ' list.
            expressionId = 5
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso (type Is GetType(String))  _
                    AndAlso (expressionText = "in_Status")  _
                    AndAlso System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly.Validate(locations, true, 0)) Then
            ' Id 6 uses TypedDataContext7_ForReadOnly. That class adds no slot of its own, so its
            ' check is the same seven-slot layout as id 5.
            expressionId = 6
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso (type Is GetType(Object))  _
                    AndAlso (expressionText = """System1_UpdateWorkItem yapıldı.""")  _
                    AndAlso System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)) Then
            ' Id 7 validates against the four-argument read-only layout, which is the same check
            ' as for ids 0, 1 and 3. A list with more than four references passes when its last
            ' four match.
            expressionId = 7
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso (type Is GetType(UiPath.Core.Activities.LogLevel))  _
                    AndAlso (expressionText = "UiPath.Core.Activities.LogLevel.Info")  _
                    AndAlso System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 8
            Return true
        End If
        ' A false result with -1 tells the caller that no compiled form matches this text, type
        ' and reference flag.
        expressionId = -1
        Return false
    End Function

    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Only the typed overload above is supported. Calling this one always throws.
        Throw New Global.System.NotSupportedException
    End Function
    
    ''' <summary>
    ''' The id is never examined, so even an id outside the range handled by InvokeExpression gets a
    ''' new empty list rather than Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' Every id gets an empty list, whatever variables its expression uses.
        Return New List(Of String)
    End Function
    
    ''' <summary>
    ''' Unlike InvokeExpression, this method uses no cache and no activity context. The one-argument
    ''' constructors it calls never set an offset, so the offset fields stay 0, and any property the
    ''' tree captures reads from location 0 upward.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Each tree is built from a fresh context over the location references alone. No runtime
        ' value is read.
        If (expressionId = 0) Then
            ' The tree embeds this new context as a constant, so the returned expression keeps a
            ' reference to that instance for as long as the tree is kept.
            Return (New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr0GetTree
        End If
        If (expressionId = 1) Then
            Return (New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr1GetTree
        End If
        If (expressionId = 2) Then
            ' Id 2 takes its tree from the writable class. That is the same class InvokeExpression
            ' uses for id 2, so the tree and the compiled location read the same property.
            Return (New System1_UpdateWorkItem_Expressions_TypedDataContext1(locationReferences)).__Expr2GetTree
        End If
        If (expressionId = 3) Then
            Return (New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr3GetTree
        End If
        If (expressionId = 4) Then
            ' Id 4's tree reads the in_WIID field directly rather than through a property,
            ' matching the compiled getter. Nothing loads the field on this path, so it holds its
            ' default of 0.
            Return (New System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly(locationReferences)).__Expr4GetTree
        End If
        If (expressionId = 5) Then
            Return (New System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly(locationReferences)).__Expr5GetTree
        End If
        If (expressionId = 6) Then
            Return (New System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly(locationReferences)).__Expr6GetTree
        End If
        If (expressionId = 7) Then
            Return (New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr7GetTree
        End If
        If (expressionId = 8) Then
            Return (New System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr8GetTree
        End If
        ' Ids outside the handled range yield Nothing here as well, the same as in both
        ' InvokeExpression overloads.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Root of the writable context chain. It declares no variables, so its expected count is 0 and
    ''' its offset is the whole count it is given.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Each class in the chain keeps its own private copy of this offset. Each subclass's
        ''' SetLocationsOffset copies the same value down to every base.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared per class and written only by Validate. A constructor that computes an offset
        ''' gets the right value only after Validate has run for that class in this process. Before
        ''' that, the count is 0 and the offset equals the full location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' This is the constructor used when a context is cached for an activity context. With
        ''' true, it computes the offset itself. With false, it leaves the offset to the subclass
        ''' that called it, which sets it afterwards through SetLocationsOffset.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' The offset is the number of locations ahead of the ones this class knows about.
                ' With 4 locations and none expected, it is 4.
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This form is used by the uncached InvokeExpression overload. It takes resolved Locations
        ''' instead of references plus an activity context, but computes the offset with the same
        ''' rule.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This form is used only to build expression trees. It never calls SetLocationsOffset, so
        ''' the offset field keeps its default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Forwards its two arguments unchanged to CompiledDataContext.GetDataContextActivities.
        ''' The outer class reaches it through the read-only twin of this class, whose body is the
        ''' same.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Forwards all five arguments unchanged. The last argument is the number of slots the
        ''' array should hold. The outer class passes 5 on every call.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Subclasses declare their own SetLocationsOffset, which stores a value and then calls
        ''' down to this one. At the root, the value is stored and nothing further is called.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' The offset parameter lets subclasses pass their offset down, but this level has no slots
        ''' to check and ignores it. The method also never reads an element of the list.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Count is never negative, so this test never fails and the method returns true for
            ' any list.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext0. It is the root of the chain used by expressions
    ''' that never write a variable.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' This class mirrors TypedDataContext0 line for line. Because the two roots are separate
        ''' classes, the read-only chain's shared count and offset fields are separate from the
        ''' writable chain's.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' As with the writable root, this constructor sets no offset, so trees built on the
        ''' read-only chain also index from location 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Like the writable root, this accepts any list and never reads an element, so an empty
        ''' list passes as well.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Context for the four workflow arguments. Their slots relative to the offset are fixed: 0
    ''' in_WIID, 1 in_Comment, 2 io_AcmeBrowser, 3 in_Status. Validate checks exactly this order, so
    ''' reordering or renaming the arguments makes it return false.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext1
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' This field hides the base field of the same name. SetLocationsOffset keeps both equal.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 4 by this class's Validate and read only by this class's own constructors. Each
        ''' subclass keeps a separate shared count of its own, so setting one does not change
        ''' another.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' in_WIID is an Integer, so GetValueTypeValues copies it into this field instead of
        ''' reading it through a property the way the reference-typed arguments are read.
        ''' Expressions see the value as of the last copy.
        ''' </summary>
        Protected in_WIID As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passing false stops the base from working out its own offset from its own expected
            ' count. This class computes the offset once and pushes it down.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' With 4 locations and an expected count of 4, the offset is 0, so in_WIID is
                ' location 0 and in_Status is location 3. With 6 locations, the offset is 2 and
                ' the same four sit at 2 to 5.
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This is the Location form of the constructor. The same offset rule applies to the count
        ''' of resolved Locations, and the base is again told not to compute its own offset.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' With this constructor the offset stays 0, so in_Comment, io_AcmeBrowser and in_Status
        ''' read locations 1, 2 and 3, and in_WIID is at location 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read from the location on every access, so a value set by another activity is seen at
        ''' once.
        ''' </summary>
        Protected Property in_Comment() As String
            Get
                ' CType to String throws InvalidCastException if the location holds a non-string.
                ' Validate accepts only a String-typed reference at this slot, so the declared
                ' type already matches.
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),String)
            End Get
            Set
                ' The write goes straight to the location, so another activity that reads the same
                ' argument afterwards sees the new comment without any copy step.
                Me.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' This is the property exposed for writing through id 2. ValueType___Expr2Set reaches its
        ''' setter through __Expr2Set, and the location at slot 2 plus the offset is updated.
        ''' </summary>
        Protected Property io_AcmeBrowser() As UiPath.Core.Browser
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),UiPath.Core.Browser)
            End Get
            Set
                Me.SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property in_Status() As String
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows hides the base helper of the same name. The body is identical, so calling it
        ''' through any class in the chain returns the array from the same CompiledDataContext call.
        ''' </summary>
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset here and then in every base class, because each level indexes with its
        ''' own private copy.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Here MyBase is TypedDataContext0, whose SetLocationsOffset ends the chain. After
            ' this call, both private copies of the offset in this object hold the same value.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' The getter is found by reflection under its accessor name, get_io_AcmeBrowser. If the
        ''' property is renamed and this string is not, GetMethod returns Nothing and building the
        ''' tree fails.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            ' The lambda's parameter array is declared with upper bound -1, which in Visual Basic
            ' is an empty array, so the lambda takes no arguments. The empty Type array selects
            ' the parameterless getter.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me,GetType(System1_UpdateWorkItem_Expressions_TypedDataContext1)),GetType(System1_UpdateWorkItem_Expressions_TypedDataContext1).GetMethod("get_io_AcmeBrowser", System.Reflection.BindingFlags.NonPublic Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public),Nothing,New System.Type() {  },Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {  })
            ' The tree is passed to RewriteExpressionTree from CompiledDataContext before it is
            ' returned. Callers receive that result, not the lambda built on the line above.
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As UiPath.Core.Browser
            ' This reads the property live from its location. in_WIID plays no part in the result,
            ' so the load done by the caller only keeps the copied field current.
            Return Me.io_AcmeBrowser
        End Function
        
        ''' <summary>
        ''' Loading value types before the read keeps in_WIID current. A later set through
        ''' ValueType___Expr2Set on the same instance therefore starts from data already fresh.
        ''' </summary>
        Public Function ValueType___Expr2Get() As UiPath.Core.Browser
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr2Set(ByVal value As UiPath.Core.Browser)
            ' This goes through the property setter, which writes the location at slot 2 plus this
            ' level's offset.
            Me.io_AcmeBrowser = value
        End Sub
        
        ''' <summary>
        ''' Loads in_WIID first, so the write-back in SetValueTypeValues stores the current value
        ''' and not whatever the field held before. The order must stay: load, assign, then write
        ''' back.
        ''' </summary>
        Public Sub ValueType___Expr2Set(ByVal value As UiPath.Core.Browser)
            Me.GetValueTypeValues
            Me.__Expr2Set(value)
            ' This also writes in_WIID back to location 0, even though only the browser changed.
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Copies location 0 into the field before an expression runs. If the location holds
        ''' Nothing, CType to Integer gives 0.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            ' The index is 0 plus this level's offset. Six locations with the four-argument layout
            ' give offset 2, so in_WIID is copied from location 2.
            Me.in_WIID = CType(Me.GetVariableValue((0 + Me.locationsOffset)),Integer)
            ' The base call runs after the copy. TypedDataContext0 does not override this method,
            ' so the call reaches CompiledDataContext's own implementation.
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Writes the field back to location 0 before passing on to the base. It mirrors
        ''' GetValueTypeValues.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            ' This writes the copied Integer back to location 0 plus the offset. A value changed
            ' only in the field since the last load is stored here.
            Me.SetVariableValue((0 + Me.locationsOffset), Me.in_WIID)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Only the last four references are checked, counted from the end of the list. Any
        ''' references before them are allowed.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' The count is checked first because the indexes below go up to offset plus 3. Three
            ' references fail here, before any index is read.
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                ' Six references give an offset of 2, so in_WIID must be at index 2 and in_Status
                ' at index 5.
                offset = (locationReferences.Count - 4)
            End If
            ' The count is set before the name checks, so it is updated even when validation then
            ' fails.
            System1_UpdateWorkItem_Expressions_TypedDataContext1.expectedLocationsCount = 4
            ' Slots are checked in the order 1, 2, 3, 0. The first mismatch returns false, so when
            ' several slots are wrong, only false is reported and none is singled out.
            If ((locationReferences((offset + 1)).Name <> "in_Comment")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(String))) Then
                Return false
            End If
            ' Types are compared by identity with IsNot. A reference typed as a subclass of
            ' Browser, or declared as Object, fails this test even if the stored value would be a
            ' Browser.
            If ((locationReferences((offset + 2)).Name <> "io_AcmeBrowser")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(UiPath.Core.Browser))) Then
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "in_Status")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(String))) Then
                Return false
            End If
            ' in_WIID must be declared exactly as Integer. A reference declared as Long or as a
            ' nullable Integer fails here, after the other three slots have already passed.
            If ((locationReferences((offset + 0)).Name <> "in_WIID")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' The base is called with false, so it reuses this offset instead of recomputing one
            ' from its own count.
            Return System1_UpdateWorkItem_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only context for the same four arguments in the same slots. It has no
    ''' SetValueTypeValues, so in_WIID is never written back through this class. It serves the
    ''' constant log texts and levels for ids 0, 1, 7 and 8 and the browser read for id 3.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 4 by this class's Validate. This count is separate from TypedDataContext1's, so
        ''' validating one chain does not set the other chain's count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The field is declared here, so TypedDataContext4_ForReadOnly looks it up by reflection
        ''' on this type instead of on its own.
        ''' </summary>
        Protected in_WIID As Integer
        
        ''' <summary>
        ''' This follows the writable TypedDataContext1 constructor on the read-only chain. The base
        ''' gets false, and this level alone computes the offset and then pushes it down.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This is used only for trees. No offset is set, so reads start at location 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' This property has no setter, so no expression built on this class can assign the
        ''' comment. Any write must go through the writable chain instead.
        ''' </summary>
        Protected ReadOnly Property in_Comment() As String
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property io_AcmeBrowser() As UiPath.Core.Browser
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),UiPath.Core.Browser)
            End Get
        End Property
        
        Protected ReadOnly Property in_Status() As String
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),String)
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores this level's offset, then passes it to TypedDataContext0_ForReadOnly, so the
        ''' copies at both levels agree.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            ' The string constant is converted to Object so the body's type matches the Func(Of
            ' Object) that the lambda is declared with. Without parameters, the lambda returns the
            ' same text each time it is called.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("System1_UpdateWorkItem yapılıyor...", GetType(String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {  })
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As Object
            ' This literal must match the Constant in __Expr0GetTree and the quoted text in
            ' CanExecuteExpression's test for id 0. If one is edited without the others, the tree
            ' and the compiled value disagree.
            Return "System1_UpdateWorkItem yapılıyor..."
        End Function
        
        Public Function ValueType___Expr0Get() As Object
            ' Even for a constant result, location 0 is still read on every call.
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            ' LogLevel.Info is built as a constant of type LogLevel, so no conversion is needed;
            ' the body's type already matches Func(Of LogLevel).
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Activities.LogLevel)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Activities.LogLevel))(System.Linq.Expressions.Expression.Constant(UiPath.Core.Activities.LogLevel.Info, GetType(UiPath.Core.Activities.LogLevel)), New System.Linq.Expressions.ParameterExpression(-1) {  })
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As UiPath.Core.Activities.LogLevel
            ' LogLevel.Info is fixed here and does not depend on any argument.
            Return UiPath.Core.Activities.LogLevel.Info
        End Function
        
        Public Function ValueType___Expr1Get() As UiPath.Core.Activities.LogLevel
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            ' Unlike id 2's tree, this one looks up get_io_AcmeBrowser on the read-only class. The
            ' property there has a getter only, so the tree can read the browser but not assign
            ' it.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me,GetType(System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly)),GetType(System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_io_AcmeBrowser", System.Reflection.BindingFlags.NonPublic Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public),Nothing,New System.Type() {  },Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {  })
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As UiPath.Core.Browser
            ' The browser is read live from slot 2, not copied.
            Return Me.io_AcmeBrowser
        End Function
        
        Public Function ValueType___Expr3Get() As UiPath.Core.Browser
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            ' This tree has the same shape as __Expr0GetTree: a string constant converted to
            ' Object with no parameters. Only the text differs.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("System1_UpdateWorkItem yapıldı.", GetType(String)), GetType(Object)), New System.Linq.Expressions.ParameterExpression(-1) {  })
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As Object
            ' The end-of-step log text is a constant and is logged with the level from id 8.
            Return "System1_UpdateWorkItem yapıldı."
        End Function
        
        Public Function ValueType___Expr7Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            ' This tree is identical in shape and in constant to __Expr1GetTree. It produces the
            ' same LogLevel value.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Activities.LogLevel)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Activities.LogLevel))(System.Linq.Expressions.Expression.Constant(UiPath.Core.Activities.LogLevel.Info, GetType(UiPath.Core.Activities.LogLevel)), New System.Linq.Expressions.ParameterExpression(-1) {  })
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr8Get() As UiPath.Core.Activities.LogLevel
            ' Returns the same constant as __Expr1Get. The level does not depend on any argument
            ' or on in_WIID.
            Return UiPath.Core.Activities.LogLevel.Info
        End Function
        
        Public Function ValueType___Expr8Get() As UiPath.Core.Activities.LogLevel
            Me.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        Protected Overrides Sub GetValueTypeValues()
            ' This is the same load as in the writable class. The cast to Integer gives 0 for
            ' Nothing and throws if the location holds a value that cannot convert. Validate
            ' accepts only an Integer-typed reference at this slot.
            Me.in_WIID = CType(Me.GetVariableValue((0 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' This is the same four-argument rule as the writable Validate. With five references,
            ' the offset is 1, so in_WIID must be at index 1 and in_Status at index 4.
            If (validateLocationCount AndAlso (locationReferences.Count < 4)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 4)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 4
            If ((locationReferences((offset + 1)).Name <> "in_Comment")  _
                        OrElse (locationReferences((offset + 1)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 2)).Name <> "io_AcmeBrowser")  _
                        OrElse (locationReferences((offset + 2)).Type IsNot GetType(UiPath.Core.Browser))) Then
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "in_Status")  _
                        OrElse (locationReferences((offset + 3)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 0)).Name <> "in_WIID")  _
                        OrElse (locationReferences((offset + 0)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' Passing false makes the root skip its count test. It accepts this offset without
            ' reading an element.
            Return System1_UpdateWorkItem_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds ContextTarget at slot 4 on top of the four arguments, for an expected count of 5.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext2
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext1
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 5 by Validate. A new instance over five locations gets offset 0, and one over
        ''' seven locations gets offset 2.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The base receives false, so TypedDataContext1 does not compute its own offset of Count
        ''' minus 4. With seven locations, that would be 3. Instead, this level's Count minus 5,
        ''' which is 2, is pushed down to every base.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Typed as Object, so nothing checks what is stored in this location.
        ''' </summary>
        Protected Property ContextTarget() As Object
            Get
                ' ContextTarget is slot 4, right after the four arguments. With offset 0, it is
                ' location 4.
                Return Me.GetVariableValue((4 + Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue((4 + Me.locationsOffset), value)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Passing the value on keeps TypedDataContext1's copy equal, so in_Comment and the
            ' other inherited properties read the same rows as this level's ContextTarget.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Five references are required. A list of exactly four would pass the four-argument
            ' check but fails here.
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 5)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext2.expectedLocationsCount = 5
            ' Checks slot 4 here and leaves slots 0 to 3 to TypedDataContext1.Validate.
            If ((locationReferences((offset + 4)).Name <> "ContextTarget")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(Object))) Then
                Return false
            End If
            ' The base receives this level's offset, so the four arguments are checked just before
            ' ContextTarget rather than at the very end of the list. With five references, they
            ' are at 0 to 3.
            Return System1_UpdateWorkItem_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only form of TypedDataContext2, with the same five slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext2_ForReadOnly
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' This is the read-only twin of TypedDataContext2's constructor. It pushes one offset,
        ''' computed from a count of 5, down through every read-only base.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' There is no setter, so ContextTarget cannot be assigned through this class. The read
        ''' goes to location 4 plus the offset and is returned as Object without a cast.
        ''' </summary>
        Protected ReadOnly Property ContextTarget() As Object
            Get
                Return Me.GetVariableValue((4 + Me.locationsOffset))
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 5)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 5)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 5
            ' Checks ContextTarget at slot 4 the same way the writable class does, then hands
            ' slots 0 to 3 to TypedDataContext1_ForReadOnly with this same offset.
            If ((locationReferences((offset + 4)).Name <> "ContextTarget")  _
                        OrElse (locationReferences((offset + 4)).Type IsNot GetType(Object))) Then
                Return false
            End If
            Return System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds andArgumentResolver at slot 5 on top of TypedDataContext2, for an expected count of 6.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext3
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 6 by Validate. With six locations, a new instance has offset 0 and
        ''' andArgumentResolver is location 5.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext3.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Slot 5 holds andArgumentResolver. The cast to the interface throws if the stored object
        ''' does not implement IPlaceholderResolver.
        ''' </summary>
        Protected Property andArgumentResolver() As UiPath.Core.Activities.IPlaceholderResolver
            Get
                Return CType(Me.GetVariableValue((5 + Me.locationsOffset)),UiPath.Core.Activities.IPlaceholderResolver)
            End Get
            Set
                Me.SetVariableValue((5 + Me.locationsOffset), value)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 6)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext3.expectedLocationsCount = 6
            ' Only slot 5 is checked at this level. Slots 0 to 4 are left to TypedDataContext2,
            ' which checks slot 4 and passes on to the four arguments.
            If ((locationReferences((offset + 5)).Name <> "andArgumentResolver")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(UiPath.Core.Activities.IPlaceholderResolver))) Then
                Return false
            End If
            Return System1_UpdateWorkItem_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only form of TypedDataContext3, with the same six slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext3_ForReadOnly
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property andArgumentResolver() As UiPath.Core.Activities.IPlaceholderResolver
            Get
                Return CType(Me.GetVariableValue((5 + Me.locationsOffset)),UiPath.Core.Activities.IPlaceholderResolver)
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' A list that passes here has at least six references, the last six being the four
        ''' arguments, then ContextTarget, then andArgumentResolver.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 6)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 6
            If ((locationReferences((offset + 5)).Name <> "andArgumentResolver")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(UiPath.Core.Activities.IPlaceholderResolver))) Then
                Return false
            End If
            Return System1_UpdateWorkItem_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Derives from TypedDataContext2, not TypedDataContext3, so slot 5 here is a second
    ''' ContextTarget and not andArgumentResolver.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext4
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext2
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Also set to 6, the same count as TypedDataContext3. The layout differs: here
        ''' ContextTarget appears again at slot 5.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext4.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' This property reads slot 5 and hides the ContextTarget at slot 4 within this class.
        ''' </summary>
        Protected Property ContextTarget() As Object
            Get
                ' The ContextTarget inherited from TypedDataContext2 still reads slot 4. Which
                ' property runs depends on the type the calling code is compiled against: this
                ' class reads slot 5, and the base reads slot 4.
                Return Me.GetVariableValue((5 + Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue((5 + Me.locationsOffset), value)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' A passing list ends in six references: the four arguments, then ContextTarget at slot 4
        ''' and again at slot 5, both typed exactly as Object.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 6)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext4.expectedLocationsCount = 6
            ' The name is checked as ContextTarget again, but at slot 5. A layout that puts
            ' andArgumentResolver there fails here.
            If ((locationReferences((offset + 5)).Name <> "ContextTarget")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(Object))) Then
                Return false
            End If
            Return System1_UpdateWorkItem_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only form of TypedDataContext4. It serves id 4, the update address.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext2_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Builds the whole read-only chain down to TypedDataContext0_ForReadOnly, passing false at
        ''' each step. It then stores one offset, computed from its count of 6, at every level.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' This read-only property shadows TypedDataContext2_ForReadOnly's ContextTarget and reads
        ''' slot 5 plus the offset instead of slot 4.
        ''' </summary>
        Protected ReadOnly Property ContextTarget() As Object
            Get
                Return Me.GetVariableValue((5 + Me.locationsOffset))
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            ' in_WIID is reached by reflection on TypedDataContext1_ForReadOnly, where the field
            ' is declared, using NonPublic and Instance flags. String.Concat must resolve with
            ' exactly two String parameters.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Call(Nothing,GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.NonPublic Or (System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public),Nothing,New System.Type() {GetType(String), GetType(String)},Nothing),New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("https://acme-test.uipath.com/work-items/update/", GetType(String)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me,GetType(System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly)),GetType(System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly).GetField("in_WIID", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)),GetType(Integer).GetMethod("ToString", System.Reflection.BindingFlags.NonPublic Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public),Nothing,New System.Type() {  },Nothing),New System.Linq.Expressions.Expression(-1) {})}), New System.Linq.Expressions.ParameterExpression(-1) {  })
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As String
            ' in_WIID 1234 gives the fixed prefix followed by 1234, and 0 gives the prefix
            ' followed by 0. A negative number keeps its minus sign. The prefix ends in a slash,
            ' so the number becomes the last path segment.
            Return ("https://acme-test.uipath.com/work-items/update/" + Me.in_WIID.ToString)
        End Function
        
        Public Function ValueType___Expr4Get() As String
            ' Neither this class nor TypedDataContext2_ForReadOnly overrides GetValueTypeValues,
            ' so this reaches TypedDataContext1_ForReadOnly and refreshes in_WIID. Without this
            ' call the address would use a stale value or the default 0.
            MyBase.GetValueTypeValues
            ' in_WIID has just been reloaded from its location, so the address carries the number
            ' currently stored for the workflow argument.
            Return Me.__Expr4Get
        End Function
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 6)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 6)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 6
            ' ContextTarget at slot 5 is checked first. TypedDataContext2_ForReadOnly then checks
            ' slot 4 and passes the four argument slots on with the same offset.
            If ((locationReferences((offset + 5)).Name <> "ContextTarget")  _
                        OrElse (locationReferences((offset + 5)).Type IsNot GetType(Object))) Then
                Return false
            End If
            Return System1_UpdateWorkItem_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds WSSessionData at slot 6 on top of TypedDataContext4, for an expected count of 7.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext5
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext4
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With seven locations, the offset is 0 at every level, so WSSessionData is location 6.
        ''' With ten locations, the offset is 3, and WSSessionData becomes location 9.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext5.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext5.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Typed as Object, like ContextTarget, so the getter returns whatever the location holds,
        ''' without a cast. The setter stores any value unchanged.
        ''' </summary>
        Protected Property WSSessionData() As Object
            Get
                Return Me.GetVariableValue((6 + Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue((6 + Me.locationsOffset), value)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 7)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext5.expectedLocationsCount = 7
            ' WSSessionData must be declared exactly as Object and sit at slot 6, the last of the
            ' seven slots counted from the end.
            If ((locationReferences((offset + 6)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 6)).Type IsNot GetType(Object))) Then
                Return false
            End If
            ' TypedDataContext4 then checks slot 5, and through TypedDataContext2 checks slot 4
            ' and the four arguments, all with the offset computed here.
            Return System1_UpdateWorkItem_Expressions_TypedDataContext4.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only form of TypedDataContext5. It serves id 5, the comment.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Same pattern on the read-only chain. This class's count of 7 fixes the offset used by
        ''' every base, including the level that holds in_Comment.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property WSSessionData() As Object
            Get
                Return Me.GetVariableValue((6 + Me.locationsOffset))
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            ' get_in_Comment is looked up on this class. A search with Instance and NonPublic also
            ' finds protected getters inherited from base classes, so the getter declared in
            ' TypedDataContext1_ForReadOnly is found.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me,GetType(System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly)),GetType(System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly).GetMethod("get_in_Comment", System.Reflection.BindingFlags.NonPublic Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public),Nothing,New System.Type() {  },Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {  })
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As String
            ' An unset comment comes back as Nothing, and no default is substituted here.
            Return Me.in_Comment
        End Function
        
        Public Function ValueType___Expr5Get() As String
            ' Refreshes in_WIID even though the comment does not use it. The comment itself is
            ' read live from slot 1.
            MyBase.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 7)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount = 7
            ' This is the same seven-slot check as TypedDataContext5, run on the read-only chain.
            ' It passes on to TypedDataContext4_ForReadOnly with this offset.
            If ((locationReferences((offset + 6)).Name <> "WSSessionData")  _
                        OrElse (locationReferences((offset + 6)).Type IsNot GetType(Object))) Then
                Return false
            End If
            Return System1_UpdateWorkItem_Expressions_TypedDataContext4_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Adds andArgumentResolver at slot 7 on top of TypedDataContext5, for an expected count of 8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext6
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext5
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With eight locations and an expected count of 8, the offset is 0 and andArgumentResolver
        ''' is location 7. With nine locations, it is location 8.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext6.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext6.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property andArgumentResolver() As UiPath.Core.Activities.IPlaceholderResolver
            Get
                ' The cast throws if location 7 plus the offset holds an object that does not
                ' implement IPlaceholderResolver. Validate checks only the declared type at that
                ' slot.
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),UiPath.Core.Activities.IPlaceholderResolver)
            End Get
            Set
                Me.SetVariableValue((7 + Me.locationsOffset), value)
            End Set
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 8)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext6.expectedLocationsCount = 8
            ' Slot 7 is checked here. Slots 0 to 6 pass on to TypedDataContext5, which checks
            ' WSSessionData and continues down the chain.
            If ((locationReferences((offset + 7)).Name <> "andArgumentResolver")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(UiPath.Core.Activities.IPlaceholderResolver))) Then
                Return false
            End If
            Return System1_UpdateWorkItem_Expressions_TypedDataContext5.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only form of TypedDataContext6, with the same eight slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext6_ForReadOnly
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property andArgumentResolver() As UiPath.Core.Activities.IPlaceholderResolver
            Get
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),UiPath.Core.Activities.IPlaceholderResolver)
            End Get
        End Property
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' A passing list ends in eight references: the four arguments, ContextTarget twice,
        ''' WSSessionData, and then andArgumentResolver.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 8)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount = 8
            If ((locationReferences((offset + 7)).Name <> "andArgumentResolver")  _
                        OrElse (locationReferences((offset + 7)).Type IsNot GetType(UiPath.Core.Activities.IPlaceholderResolver))) Then
                Return false
            End If
            Return System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Declares no variable of its own. It has the same 7 slots as TypedDataContext5, with only a
    ''' separate offset and expected count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext7
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext5
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' This follows the same constructor pattern. With seven locations and an expected count of
        ''' 7, the offset is 0, and every inherited property reads the same rows as in
        ''' TypedDataContext5.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext7.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext7.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 7)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext7.expectedLocationsCount = 7
            ' There is nothing to check at this level, so validation rests entirely on
            ' TypedDataContext5.
            Return System1_UpdateWorkItem_Expressions_TypedDataContext5.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only form of TypedDataContext7. It serves id 6, the status.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly
        Inherits System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' This is the class cached in slot 4 of the InvokeExpression path. The context built there
        ''' reads in_Status through the getter inherited from TypedDataContext1_ForReadOnly, at slot
        ''' 3 plus the offset.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations,false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Design", "CA1020:AvoidNamespacesWithFewTypes")>  _
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            ' get_in_Status is looked up on TypedDataContext1_ForReadOnly, where the property is
            ' declared. A rename there must be matched in this string.
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me,GetType(System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly)),GetType(System1_UpdateWorkItem_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_Status", System.Reflection.BindingFlags.NonPublic Or (System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public),Nothing,New System.Type() {  },Nothing)), New System.Linq.Expressions.ParameterExpression(-1) {  })
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As String
            ' An unset status comes back as Nothing, and no default is substituted here.
            Return Me.in_Status
        End Function
        
        Public Function ValueType___Expr6Get() As String
            ' Refreshes in_WIID even though the status does not use it. The status itself is read
            ' live from slot 3.
            MyBase.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        ''' <summary>
        ''' This passes only if the list also satisfies TypedDataContext5_ForReadOnly. That check,
        ''' through its bases, reaches every slot from 0 to 6.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 7)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 7)
            End If
            System1_UpdateWorkItem_Expressions_TypedDataContext7_ForReadOnly.expectedLocationsCount = 7
            ' As in TypedDataContext7, this level adds nothing to check, so validation rests on
            ' TypedDataContext5_ForReadOnly.
            Return System1_UpdateWorkItem_Expressions_TypedDataContext5_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
