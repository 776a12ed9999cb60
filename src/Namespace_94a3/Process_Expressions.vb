' Evaluates the fixed set of Visual Basic expressions one workflow uses, as ordinary compiled
' methods rather than parsed text. The caller first asks CanExecuteExpression whether a given
' text, result type and read or write mode is known, and gets back a numeric id. It then passes
' that id to InvokeExpression for a value or an assignable location, or to
' GetExpressionTreeForExpression for a LINQ tree. Each id is served by one of two nested chains of
' context types: a read-only chain for value expressions and a read-write chain for reference
' expressions. Both chains map ten variables and arguments onto the last ten entries of the
' location list. Validate must run before those contexts are built, because it stores the expected
' location count in shared fields that the constructors use to compute their offset.
Option Strict On
Option Explicit On
Option Infer Off

Imports System
Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq.Expressions

''' <summary>
''' Root object for one activity tree. It maps expression texts to ids 0 to 16 and dispatches each
''' id to the matching member of a nested context. Apart from the lazily fetched data-context
''' activity list it holds no per-execution values, so variable values always come from the
''' locations or activity context passed on each call.
''' </summary>
Public Class Process_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Activity tree the expressions belong to. The constructor rejects Nothing, and this value is
    ''' passed on every cache lookup and every location request.
    ''' </summary>
    Private rootActivity As Activity
    
    ''' <summary>
    ''' Declared as Object because it is only handed back to CompiledDataContext helpers. It stays
    ''' Nothing until the first InvokeExpression call that has an activity context, and is then
    ''' reused for every later call on this instance.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Never changed after initialisation. Both the activity lookup and the cache lookup receive
    ''' this same value, so the cached contexts and the activity list are always fetched under the
    ''' same setting.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Only stores the root. No locations are read and no context is built until an expression is
    ''' first invoked.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        ' A Nothing root is refused at once, because every later cache call and location call
        ' passes it on.
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    ''' <summary>
    ''' Reports the language of the expression texts matched in CanExecuteExpression. The answer is
    ''' a constant, so it never depends on the root or on any state.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluation path used while the activity runs with an activity context. Ids 0, 1, 3, 4, 12,
    ''' 13 and 14 return the expression's current value. Ids 2, 5 to 11, 15 and 16 return a location
    ''' that can be read and assigned. Any other id returns Nothing. Contexts come from a cache
    ''' array with two slots, slot 0 for the read-only context and slot 1 for the read-write one,
    ''' and are built only while their slot is still empty.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The list of data-context activities is fetched once per root instance and kept in the
        ' field, so later calls skip the runtime lookup.
        If (Me.dataContextActivities Is Nothing) Then
            ' The helper on the level-zero read-only type is used here. Every level's helper
            ' delegates to the same static CompiledDataContext method, so the choice of class does
            ' not change the result.
            Me.dataContextActivities = Process_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then
            ' The count 2 sizes the cache array to match the two context types this root uses:
            ' index 0 holds the read-only context and index 1 the read-write context. Every branch
            ' below passes the same count and uses only these two indexes.
            Dim compiledDataContextCache As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            ' The read-only context is built only when slot 0 of the cache returned for this
            ' activity context is empty, and is then reused, so ids 0, 1, 3, 4, 12, 13 and 14
            ' share one instance. The True argument makes it compute its location offset from the
            ' current locations list.
            If (compiledDataContextCache(0) Is Nothing) Then
                compiledDataContextCache(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            ' The context is cached, but the ValueType wrapper re-reads value-type fields before
            ' evaluating, and reference-type variables are read straight from their locations. A
            ' reused context therefore still sees current values.
            Return CType(compiledDataContextCache(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get
        ElseIf (expressionId = 1) Then
            Dim compiledDataContextCache1 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache1(0) Is Nothing) Then
                compiledDataContextCache1(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache1(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr1Get
        ElseIf (expressionId = 2) Then
            ' Reference expressions use the read-write type's helper and slot 1, so they never
            ' share an instance with the read-only expressions in slot 0. The cast below expects
            ' the read-write type stored in that slot.
            Dim compiledDataContextCache2 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache2(1) Is Nothing) Then
                compiledDataContextCache2(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext2 As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache2(1),Process_Expressions_TypedDataContext2)
            ' Instead of a value, a reference expression returns a location that the base
            ' GetLocation builds from the getter and setter delegates, so the caller can both read
            ' the System1_URL variable and assign to it. The id, root and activity context are
            ' passed along with the delegates.
            Return dataContext2.GetLocation(Of String)(AddressOf dataContext2.ValueType___Expr2Get, AddressOf dataContext2.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 3) Then
            Dim compiledDataContextCache3 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache3(0) Is Nothing) Then
                compiledDataContextCache3(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache3(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr3Get
        ElseIf (expressionId = 4) Then
            Dim compiledDataContextCache4 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache4(0) Is Nothing) Then
                compiledDataContextCache4(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache4(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get
        ElseIf (expressionId = 5) Then
            Dim compiledDataContextCache5 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache5(1) Is Nothing) Then
                compiledDataContextCache5(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext5 As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache5(1),Process_Expressions_TypedDataContext2)
            ' Same pattern for the Browser type: the delegates read and write the in_AcmeBrowser
            ' location through the read-write context, at position 2 past the offset.
            Return dataContext5.GetLocation(Of UiPath.Core.Browser)(AddressOf dataContext5.ValueType___Expr5Get, AddressOf dataContext5.ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 6) Then
            Dim compiledDataContextCache6 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache6(1) Is Nothing) Then
                compiledDataContextCache6(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext6 As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache6(1),Process_Expressions_TypedDataContext2)
            Return dataContext6.GetLocation(Of String)(AddressOf dataContext6.ValueType___Expr6Get, AddressOf dataContext6.ValueType___Expr6Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 7) Then
            Dim compiledDataContextCache7 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache7(1) Is Nothing) Then
                compiledDataContextCache7(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext7 As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache7(1),Process_Expressions_TypedDataContext2)
            Return dataContext7.GetLocation(Of UiPath.Core.Browser)(AddressOf dataContext7.ValueType___Expr7Get, AddressOf dataContext7.ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 8) Then
            Dim compiledDataContextCache8 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache8(1) Is Nothing) Then
                compiledDataContextCache8(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext8 As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache8(1),Process_Expressions_TypedDataContext2)
            Return dataContext8.GetLocation(Of String)(AddressOf dataContext8.ValueType___Expr8Get, AddressOf dataContext8.ValueType___Expr8Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 9) Then
            Dim compiledDataContextCache9 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache9(1) Is Nothing) Then
                compiledDataContextCache9(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext9 As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache9(1),Process_Expressions_TypedDataContext2)
            Return dataContext9.GetLocation(Of String)(AddressOf dataContext9.ValueType___Expr9Get, AddressOf dataContext9.ValueType___Expr9Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 10) Then
            Dim compiledDataContextCache10 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache10(1) Is Nothing) Then
                compiledDataContextCache10(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext10 As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache10(1),Process_Expressions_TypedDataContext2)
            ' Id 10 is the only reference expression over in_SHABrowser. Its delegates use
            ' position 1 past the offset.
            Return dataContext10.GetLocation(Of UiPath.Core.Browser)(AddressOf dataContext10.ValueType___Expr10Get, AddressOf dataContext10.ValueType___Expr10Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 11) Then
            Dim compiledDataContextCache11 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache11(1) Is Nothing) Then
                compiledDataContextCache11(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext11 As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache11(1),Process_Expressions_TypedDataContext2)
            Return dataContext11.GetLocation(Of String)(AddressOf dataContext11.ValueType___Expr11Get, AddressOf dataContext11.ValueType___Expr11Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 12) Then
            Dim compiledDataContextCache12 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache12(0) Is Nothing) Then
                compiledDataContextCache12(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache12(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr12Get
        ElseIf (expressionId = 13) Then
            Dim compiledDataContextCache13 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache13(0) Is Nothing) Then
                compiledDataContextCache13(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache13(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr13Get
        ElseIf (expressionId = 14) Then
            Dim compiledDataContextCache14 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache14(0) Is Nothing) Then
                compiledDataContextCache14(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
            End If
            Return CType(compiledDataContextCache14(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr14Get
        ElseIf (expressionId = 15) Then
            Dim compiledDataContextCache15 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache15(1) Is Nothing) Then
                compiledDataContextCache15(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext15 As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache15(1),Process_Expressions_TypedDataContext2)
            Return dataContext15.GetLocation(Of UiPath.Core.Browser)(AddressOf dataContext15.ValueType___Expr15Get, AddressOf dataContext15.ValueType___Expr15Set, expressionId, Me.rootActivity, activityContext)
        ElseIf (expressionId = 16) Then
            Dim compiledDataContextCache16 As System.Activities.XamlIntegration.CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContextCache16(1) Is Nothing) Then
                compiledDataContextCache16(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
            End If
            Dim dataContext16 As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache16(1),Process_Expressions_TypedDataContext2)
            Return dataContext16.GetLocation(Of UiPath.Core.Browser)(AddressOf dataContext16.ValueType___Expr16Get, AddressOf dataContext16.ValueType___Expr16Set, expressionId, Me.rootActivity, activityContext)
        Else
            ' An id outside 0 to 16 produces Nothing rather than an exception.
            Return Nothing
        End If
    End Function
    
    ''' <summary>
    ''' Second evaluation path, used when the caller already holds resolved Location objects instead
    ''' of an activity context. No cache is involved: each call constructs a new context over the
    ''' given locations. It returns a value for the read-only ids and a location for the read-write
    ''' ids, with the same split of ids as the other overload.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (expressionId = 0) Then
            ' The True argument makes the new context derive its offset from locations.Count and
            ' the expected count stored by the last Validate call on this type. Validate for this
            ' type must therefore have run before this overload is used.
            Dim dataContext0 As New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext0.ValueType___Expr0Get
        ElseIf (expressionId = 1) Then
            Dim dataContext1 As New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext1.ValueType___Expr1Get
        ElseIf (expressionId = 2) Then
            Dim dataContext2 As New Process_Expressions_TypedDataContext2(locations, true)
            ' This GetLocation overload takes only the two delegates, with no id, root or activity
            ' context, since none of them is available on this path.
            Return dataContext2.GetLocation(Of String)(AddressOf dataContext2.ValueType___Expr2Get, AddressOf dataContext2.ValueType___Expr2Set)
        ElseIf (expressionId = 3) Then
            Dim dataContext3 As New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext3.ValueType___Expr3Get
        ElseIf (expressionId = 4) Then
            Dim dataContext4 As New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext4.ValueType___Expr4Get
        ElseIf (expressionId = 5) Then
            Dim dataContext5 As New Process_Expressions_TypedDataContext2(locations, true)
            Return dataContext5.GetLocation(Of UiPath.Core.Browser)(AddressOf dataContext5.ValueType___Expr5Get, AddressOf dataContext5.ValueType___Expr5Set)
        ElseIf (expressionId = 6) Then
            Dim dataContext6 As New Process_Expressions_TypedDataContext2(locations, true)
            Return dataContext6.GetLocation(Of String)(AddressOf dataContext6.ValueType___Expr6Get, AddressOf dataContext6.ValueType___Expr6Set)
        ElseIf (expressionId = 7) Then
            Dim dataContext7 As New Process_Expressions_TypedDataContext2(locations, true)
            Return dataContext7.GetLocation(Of UiPath.Core.Browser)(AddressOf dataContext7.ValueType___Expr7Get, AddressOf dataContext7.ValueType___Expr7Set)
        ElseIf (expressionId = 8) Then
            Dim dataContext8 As New Process_Expressions_TypedDataContext2(locations, true)
            Return dataContext8.GetLocation(Of String)(AddressOf dataContext8.ValueType___Expr8Get, AddressOf dataContext8.ValueType___Expr8Set)
        ElseIf (expressionId = 9) Then
            Dim dataContext9 As New Process_Expressions_TypedDataContext2(locations, true)
            Return dataContext9.GetLocation(Of String)(AddressOf dataContext9.ValueType___Expr9Get, AddressOf dataContext9.ValueType___Expr9Set)
        ElseIf (expressionId = 10) Then
            Dim dataContext10 As New Process_Expressions_TypedDataContext2(locations, true)
            Return dataContext10.GetLocation(Of UiPath.Core.Browser)(AddressOf dataContext10.ValueType___Expr10Get, AddressOf dataContext10.ValueType___Expr10Set)
        ElseIf (expressionId = 11) Then
            Dim dataContext11 As New Process_Expressions_TypedDataContext2(locations, true)
            Return dataContext11.GetLocation(Of String)(AddressOf dataContext11.ValueType___Expr11Get, AddressOf dataContext11.ValueType___Expr11Set)
        ElseIf (expressionId = 12) Then
            Dim dataContext12 As New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext12.ValueType___Expr12Get
        ElseIf (expressionId = 13) Then
            Dim dataContext13 As New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext13.ValueType___Expr13Get
        ElseIf (expressionId = 14) Then
            Dim dataContext14 As New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
            Return dataContext14.ValueType___Expr14Get
        ElseIf (expressionId = 15) Then
            Dim dataContext15 As New Process_Expressions_TypedDataContext2(locations, true)
            Return dataContext15.GetLocation(Of UiPath.Core.Browser)(AddressOf dataContext15.ValueType___Expr15Get, AddressOf dataContext15.ValueType___Expr15Set)
        ElseIf (expressionId = 16) Then
            Dim dataContext16 As New Process_Expressions_TypedDataContext2(locations, true)
            Return dataContext16.GetLocation(Of UiPath.Core.Browser)(AddressOf dataContext16.ValueType___Expr16Get, AddressOf dataContext16.ValueType___Expr16Set)
        Else
            Return Nothing
        End If
    End Function
    
    ''' <summary>
    ''' Matches a request against the known expressions by exact text, exact result type and whether
    ''' a reference is asked for. The branches are tested in order, and expressionId is set from the
    ''' first one that matches. Each branch also calls the matching context type's Validate, which
    ''' checks the tail of the locations list and records the expected count later used to compute
    ''' offsets. Example: type String, text System1_URL and isReference True give id 2, while the
    ''' same text and type with isReference False give id 4.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' AndAlso stops at the first false operand, so Validate runs only for a request whose
        ' mode, type and text already match. Type comparison uses Is, so only the exact Type
        ' object matches: a request for Object with the quoted literal text reaches id 0, but one
        ' for String with the same text does not.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Object)) _
                    AndAlso ("""Started Process""" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' Ids are positional. InvokeExpression and GetExpressionTreeForExpression pick the
            ' context type and the member by this same number, so renumbering a branch here needs
            ' the same change in both of those dispatchers.
            expressionId = 0
            Return True
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(String)) _
                    AndAlso ("in_Config(""System1URL"").ToString" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' Matching checks only text, type, mode and locations. Whether in_Config holds the
            ' System1URL key is not checked here, so a missing key only shows up when id 1 is
            ' evaluated.
            expressionId = 1
            Return True
        ElseIf ((isReference AndAlso ((type Is GetType(String)) _
                    AndAlso ("System1_URL" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            ' Reference requests are validated against the read-write type, whose Validate checks
            ' the same ten names and types as the read-only one. The chosen id decides which
            ' context type is built later.
            expressionId = 2
            Return True
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(Integer)) _
                    AndAlso ("in_WIID" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' An Integer read of in_WIID maps to id 3. Its value comes from the field that
            ' GetValueTypeValues fills, not from a property over the location.
            expressionId = 3
            Return True
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(String)) _
                    AndAlso ("System1_URL" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' Id 4 reads the same variable as id 2 but as a value, so the read-only context serves
            ' it and it returns a String rather than a location.
            expressionId = 4
            Return True
        ElseIf ((isReference AndAlso ((type Is GetType(UiPath.Core.Browser)) _
                    AndAlso ("in_AcmeBrowser" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            ' For a Browser reference to in_AcmeBrowser this branch is the first to match, so it
            ' sets id 5.
            expressionId = 5
            Return True
        ElseIf ((isReference AndAlso ((type Is GetType(String)) _
                    AndAlso ("ClientName" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            ' ClientName is matched by name, but its location sits at position 8 past the offset,
            ' not 6. Positions follow the location list, not the order of the ids.
            expressionId = 6
            Return True
        ElseIf ((isReference AndAlso ((type Is GetType(UiPath.Core.Browser)) _
                    AndAlso ("in_AcmeBrowser" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 7
            Return True
        ElseIf ((isReference AndAlso ((type Is GetType(String)) _
                    AndAlso ("ClientCountry" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            ' ClientCountry is checked at position 7 past the offset by Validate, and id 8 reads
            ' and writes that slot.
            expressionId = 8
            Return True
        ElseIf ((isReference AndAlso ((type Is GetType(String)) _
                    AndAlso ("ClientID" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            ' ClientID is at position 6 past the offset. Id 9 can assign it, while id 12 only
            ' reads it inside a concatenation.
            expressionId = 9
            Return True
        ElseIf ((isReference AndAlso ((type Is GetType(UiPath.Core.Browser)) _
                    AndAlso ("in_SHABrowser" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            ' Id 10 is the only branch over in_SHABrowser, which level one's Validate places at
            ' position 1 past the offset.
            expressionId = 10
            Return True
        ElseIf ((isReference AndAlso ((type Is GetType(String)) _
                    AndAlso ("HashResult" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            ' HashResult requested as a reference becomes id 11, served by the read-write context
            ' over position 9.
            expressionId = 11
            Return True
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(String)) _
                    AndAlso ("ClientID + ""-"" + ClientName+ ""-""+ ClientCountry+ ""-""" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' The text must equal the workflow expression character for character, including the
            ' missing spaces before the third, fourth and fifth plus signs. Reformatting that expression
            ' in the workflow stops this branch from matching.
            expressionId = 12
            Return True
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(Integer)) _
                    AndAlso ("in_WIID" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 13
            Return True
        ElseIf ((isReference = false)  _
                    AndAlso ((type Is GetType(String)) _
                    AndAlso ("HashResult" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)) Then
            ' Id 14 reads HashResult as a value through the read-only context. Id 11, by contrast,
            ' hands out an assignable location for the same variable.
            expressionId = 14
            Return True
        ElseIf ((isReference AndAlso ((type Is GetType(UiPath.Core.Browser)) _
                    AndAlso ("in_AcmeBrowser" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 15
            Return True
        ElseIf ((isReference AndAlso ((type Is GetType(UiPath.Core.Browser)) _
                    AndAlso ("in_AcmeBrowser" = expressionText))  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0))) Then
            expressionId = 16
            Return True
        Else
            ' -1 is written to the ByRef id on every miss, so a caller never keeps a stale id from
            ' an earlier successful call.
            expressionId = -1
            Return False
        End If
    End Function

    ''' <summary>
    ''' The overload without a result type is not supported. Any call raises NotSupportedException,
    ''' so callers must use the overload that passes the expected Type.
    ''' </summary>
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        Throw New Global.System.NotSupportedException
    End Function
    
    ''' <summary>
    ''' Returns a new empty list for every id, including unknown ones, so callers get no names to
    ''' resolve. Because a fresh list is created on each call, changing the returned list has no
    ''' effect on later calls.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return New System.Collections.Generic.List(Of String)()
    End Function
    
    ''' <summary>
    ''' Builds a LINQ expression tree for an id, for callers that need the expression as data rather
    ''' than as a value. Each call creates a throwaway context over the location references with the
    ''' single-argument constructor. That constructor computes no offset, so the context's
    ''' properties use an offset of 0. Unknown ids give Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            Return (New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr0GetTree
        ElseIf (expressionId = 1) Then
            Return (New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr1GetTree
        ElseIf (expressionId = 2) Then
            Return (New Process_Expressions_TypedDataContext2(locationReferences)).__Expr2GetTree
        ElseIf (expressionId = 3) Then
            Return (New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr3GetTree
        ElseIf (expressionId = 4) Then
            Return (New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr4GetTree
        ElseIf (expressionId = 5) Then
            Return (New Process_Expressions_TypedDataContext2(locationReferences)).__Expr5GetTree
        ElseIf (expressionId = 6) Then
            Return (New Process_Expressions_TypedDataContext2(locationReferences)).__Expr6GetTree
        ElseIf (expressionId = 7) Then
            Return (New Process_Expressions_TypedDataContext2(locationReferences)).__Expr7GetTree
        ElseIf (expressionId = 8) Then
            Return (New Process_Expressions_TypedDataContext2(locationReferences)).__Expr8GetTree
        ElseIf (expressionId = 9) Then
            Return (New Process_Expressions_TypedDataContext2(locationReferences)).__Expr9GetTree
        ElseIf (expressionId = 10) Then
            Return (New Process_Expressions_TypedDataContext2(locationReferences)).__Expr10GetTree
        ElseIf (expressionId = 11) Then
            Return (New Process_Expressions_TypedDataContext2(locationReferences)).__Expr11GetTree
        ElseIf (expressionId = 12) Then
            Return (New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr12GetTree
        ElseIf (expressionId = 13) Then
            Return (New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr13GetTree
        ElseIf (expressionId = 14) Then
            Return (New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr14GetTree
        ElseIf (expressionId = 15) Then
            Return (New Process_Expressions_TypedDataContext2(locationReferences)).__Expr15GetTree
        ElseIf (expressionId = 16) Then
            Return (New Process_Expressions_TypedDataContext2(locationReferences)).__Expr16GetTree
        Else
            Return Nothing
        End If
    End Function
    
    ''' <summary>
    ''' Bottom of the read-write chain, adding no variables. It sets its expected count to zero and
    ''' supplies the cache helpers, the offset store and the base Validate with which the upper
    ''' levels end their checks.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Each level keeps its own private copy of the offset. The override chain in
        ''' SetLocationsOffset copies the value computed by the most derived level into every copy.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared across all instances and written only by Validate. Constructors read it, so its
        ''' value depends on which Validate call on this type ran last.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With computelocationsOffset True, the offset is the number of locations that come before
        ''' the ones this level expects. Example: 4 locations and an expected count of 0 give an
        ''' offset of 4.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext0.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Used for building expression trees. No offset is computed here, so locationsOffset keeps
        ''' its default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Thin wrapper over the static CompiledDataContext method. Both level-zero types define
        ''' it, and the root calls the read-only copy.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        ''' <summary>
        ''' Returns the cache array with compiledDataContextCount slots. Each level re-declares this
        ''' wrapper with the same body, so calling it through any context type makes the same
        ''' runtime call.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Overridable so that each derived level can record the offset in its own private field
        ''' and then pass it down. A level-zero instance only stores it.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Lowest Validate in the chain. It checks no names or types and only records an expected
        ''' count of zero before returning True.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If Not (Not (validateLocationCount) OrElse (locationReferences.Count >= 0)) Then
                Return false
            End If
            ' This write is what makes a level-zero constructor compute an offset equal to
            ' locations.Count. It happens on every call, including those made from the upper
            ' levels with validateLocationCount False.
            Process_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of level zero: the same offset store, helpers and zero-count Validate. It is
    ''' the base of the read-only chain, so the two chains never share a type or its shared fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Kept separate from the read-write level-zero count because shared fields belong to their
        ''' declaring class, so the two chains record their expected counts independently.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount))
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
        
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If Not (Not (validateLocationCount) OrElse (locationReferences.Count >= 0)) Then
                Return false
            End If
            Process_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' First level of the read-write chain, covering the five locations at positions 0 to 4 past
    ''' the offset: in_WIID, the two Browser values, the in_Config dictionary and
    ''' in_TransactionItem. Reference types are read and written straight through the location list.
    ''' in_WIID is copied into a field by GetValueTypeValues and written back by SetValueTypeValues.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext1
        Inherits Process_Expressions.Process_Expressions_TypedDataContext0
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Holds a copy of the Integer at position 0 past the offset, not a live view. It is
        ''' current only after GetValueTypeValues, and it reaches the location only through
        ''' SetValueTypeValues.
        ''' </summary>
        Protected in_WIID As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' False stops the base constructor from computing an offset with its own expected
            ' count. This level computes the offset once with its own count, and
            ' SetLocationsOffset passes it down, so every level ends up with the same value.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' Example: with 7 location references and an expected count of 5 set by Validate,
                ' the offset is 2, so in_WIID is read from index 2 and in_TransactionItem from
                ' index 6.
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext1.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property in_SHABrowser() As UiPath.Core.Browser
            Get
                ' The index is the position Validate checked plus the offset, so with an offset of
                ' 2 this getter reads index 3. A value of another type in that location makes the
                ' CType conversion throw.
                Return CType(MyBase.GetVariableValue(1+Me.locationsOffset),UiPath.Core.Browser)
            End Get
            Set
                MyBase.SetVariableValue(1+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property in_AcmeBrowser() As UiPath.Core.Browser
            Get
                Return CType(MyBase.GetVariableValue(2+Me.locationsOffset),UiPath.Core.Browser)
            End Get
            Set
                MyBase.SetVariableValue(2+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property in_Config() As System.Collections.Generic.Dictionary(Of String, Object)
            Get
                ' The dictionary object held by the location is returned as is, so expression 1
                ' indexes that same dictionary instance.
                Return CType(MyBase.GetVariableValue(3+Me.locationsOffset),Global.System.Collections.Generic.Dictionary(Of String, Object))
            End Get
            Set
                MyBase.SetVariableValue(3+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property in_TransactionItem() As System.Data.DataRow
            Get
                Return CType(MyBase.GetVariableValue(4+Me.locationsOffset),Global.System.Data.DataRow)
            End Get
            Set
                MyBase.SetVariableValue(4+Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Writes the offset into this level's private field first, then hands the same value to
        ''' the base level's override, so each level's properties index with an identical offset.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            ' Copies in_WIID from its location into the field before a getter runs. Converting a
            ' Nothing location value with CType gives 0 for an Integer.
            Me.in_WIID = CType(MyBase.GetVariableValue(0+Me.locationsOffset),Integer)
            ' The base call keeps the chain complete, so any lower level's value-type copies are
            ' refreshed as well.
            MyBase.GetValueTypeValues
        End Sub
        
        Protected Overrides Sub SetValueTypeValues()
            ' Writes the field back to position 0 past the offset. The wrappers call this after a
            ' setter, so an assigned value-type variable reaches its location and does not stay
            ' only in the field.
            MyBase.SetVariableValue(0+Me.locationsOffset, Me.in_WIID)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks that the five locations this level reads have the expected names and exact types
        ''' at positions 0 to 4 past the offset, then asks level zero to validate with the same
        ''' offset. With validateLocationCount False, as when level two calls it, the count test and
        ''' the offset computation are skipped and the caller's offset is used unchanged.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than five references fails at once, before any indexing, so the Item calls
            ' below cannot reach before the start of the list.
            If Not (Not (validateLocationCount) OrElse (locationReferences.Count >= 5)) Then
                Return false
            End If
            If (validateLocationCount) Then
                ' The expected locations sit at the end of the list. With 8 references the offset
                ' is 3, so in_WIID must be at index 3 and in_TransactionItem at index 7.
                offset = (locationReferences.Count - 5)
            End If
            ' This write happens before the name checks, so the count is recorded even if a check
            ' below fails, and a later constructor on this level uses 5 regardless of the outcome.
            Process_Expressions_TypedDataContext1.expectedLocationsCount = 5
            ' Names are compared with <>, which is case-sensitive under the default binary
            ' comparison, and types are compared by identity. A differently cased name or a
            ' derived type is therefore rejected.
            If ((locationReferences.Item((offset + 1)).Name <> "in_SHABrowser")  _
                        OrElse (locationReferences.Item((offset + 1)).Type IsNot GetType(UiPath.Core.Browser))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 2)).Name <> "in_AcmeBrowser")  _
                        OrElse (locationReferences.Item((offset + 2)).Type IsNot GetType(UiPath.Core.Browser))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 3)).Name <> "in_Config")  _
                        OrElse (locationReferences.Item((offset + 3)).Type IsNot GetType(Global.System.Collections.Generic.Dictionary(Of String, Object)))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 4)).Name <> "in_TransactionItem")  _
                        OrElse (locationReferences.Item((offset + 4)).Type IsNot GetType(Global.System.Data.DataRow))) Then
                Return false
            End If
            ' in_WIID at position 0 is checked last although it comes first in the list. The order
            ' of the checks does not affect the result, since any mismatch returns False.
            If ((locationReferences.Item((offset + 0)).Name <> "in_WIID")  _
                        OrElse (locationReferences.Item((offset + 0)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' False tells level zero not to recompute the offset. It adds no name checks but still
            ' records its own expected count.
            If Not (Process_Expressions.Process_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)) Then
                Return false
            End If
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of level one, with the same five positions and Validate rules. The
    ''' properties have no setters, and only GetValueTypeValues is overridden, because nothing on
    ''' this chain writes a location back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext1_ForReadOnly
        Inherits Process_Expressions.Process_Expressions_TypedDataContext0_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The expression trees for ids 3 and 13 read this field with Expression.Field. Both the
        ''' tree and the compiled getter therefore depend on GetValueTypeValues having copied the
        ''' current value in first.
        ''' </summary>
        Protected in_WIID As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Getter-only: expressions on the read-only chain cannot assign to these variables, which
        ''' is why CanExecuteExpression sends every reference request to the other chain.
        ''' </summary>
        Protected ReadOnly Property in_SHABrowser() As UiPath.Core.Browser
            Get
                Return CType(MyBase.GetVariableValue(1+Me.locationsOffset),UiPath.Core.Browser)
            End Get
        End Property
        
        Protected ReadOnly Property in_AcmeBrowser() As UiPath.Core.Browser
            Get
                Return CType(MyBase.GetVariableValue(2+Me.locationsOffset),UiPath.Core.Browser)
            End Get
        End Property
        
        Protected ReadOnly Property in_Config() As System.Collections.Generic.Dictionary(Of String, Object)
            Get
                Return CType(MyBase.GetVariableValue(3+Me.locationsOffset),Global.System.Collections.Generic.Dictionary(Of String, Object))
            End Get
        End Property
        
        Protected ReadOnly Property in_TransactionItem() As System.Data.DataRow
            Get
                Return CType(MyBase.GetVariableValue(4+Me.locationsOffset),Global.System.Data.DataRow)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Same downward chaining as on the read-write level, keeping the offsets on this chain in
        ''' step.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' No SetValueTypeValues override exists on this chain, so in_WIID flows only from the
        ''' location into the field.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.in_WIID = CType(MyBase.GetVariableValue(0+Me.locationsOffset),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Performs the same checks as level one's Validate, but records this read-only level's own
        ''' expected count and chains to the read-only level zero. Each chain's constructors read
        ''' only their own counts, so both chains must be validated separately.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If Not (Not (validateLocationCount) OrElse (locationReferences.Count >= 5)) Then
                Return false
            End If
            If (validateLocationCount) Then
                offset = (locationReferences.Count - 5)
            End If
            Process_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 5
            If ((locationReferences.Item((offset + 1)).Name <> "in_SHABrowser")  _
                        OrElse (locationReferences.Item((offset + 1)).Type IsNot GetType(UiPath.Core.Browser))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 2)).Name <> "in_AcmeBrowser")  _
                        OrElse (locationReferences.Item((offset + 2)).Type IsNot GetType(UiPath.Core.Browser))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 3)).Name <> "in_Config")  _
                        OrElse (locationReferences.Item((offset + 3)).Type IsNot GetType(Global.System.Collections.Generic.Dictionary(Of String, Object)))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 4)).Name <> "in_TransactionItem")  _
                        OrElse (locationReferences.Item((offset + 4)).Type IsNot GetType(Global.System.Data.DataRow))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 0)).Name <> "in_WIID")  _
                        OrElse (locationReferences.Item((offset + 0)).Type IsNot GetType(Integer))) Then
                Return false
            End If
            If Not (Process_Expressions.Process_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)) Then
                Return false
            End If
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Top of the read-write chain and the type built for ids 2, 5 to 11, 15 and 16. It adds the
    ''' five String variables at positions 5 to 9 past the offset. For each reference expression it
    ''' provides a tree builder, a plain getter and setter, and ValueType wrappers that refresh
    ''' value-type copies around them.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext2
        Inherits Process_Expressions.Process_Expressions_TypedDataContext1
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 10 by this level's Validate. The constructors subtract it from locations.Count,
        ''' so the ten checked locations are always the last ten in the list.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Computes the offset once with the full count of 10, and the override chain passes it to
        ''' level one and level zero. For example, 13 references give an offset of 3 at every level.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext2.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected Property System1_URL() As String
            Get
                ' System1_URL sits at position 5 past the offset, right after level one's five
                ' locations. The numbering continues across levels, so a single offset serves
                ' both.
                Return CType(MyBase.GetVariableValue(5+Me.locationsOffset),String)
            End Get
            Set
                MyBase.SetVariableValue(5+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property ClientID() As String
            Get
                Return CType(MyBase.GetVariableValue(6+Me.locationsOffset),String)
            End Get
            Set
                MyBase.SetVariableValue(6+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property ClientCountry() As String
            Get
                Return CType(MyBase.GetVariableValue(7+Me.locationsOffset),String)
            End Get
            Set
                MyBase.SetVariableValue(7+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property ClientName() As String
            Get
                Return CType(MyBase.GetVariableValue(8+Me.locationsOffset),String)
            End Get
            Set
                MyBase.SetVariableValue(8+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property HashResult() As String
            Get
                ' HashResult is the last of the ten, at position 9. When the list holds exactly
                ' ten references the offset is 0 and this reads index 9.
                Return CType(MyBase.GetVariableValue(9+Me.locationsOffset),String)
            End Get
            Set
                MyBase.SetVariableValue(9+Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Starts the offset chain: this level's field, then level one's, then level zero's each
        ''' receive the same value.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Builds a lambda that reads System1_URL on this very instance, captured as a constant,
        ''' and passes it to the base RewriteExpressionTree. The result of that call is what
        ''' GetExpressionTreeForExpression returns for id 2.
        ''' </summary>
        Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
            ' The getter is looked up by its accessor name get_System1_URL with NonPublic and
            ' Instance flags, because the property is Protected. If the property is renamed
            ' without updating this string, GetMethod returns Nothing and Expression.Property then
            ' fails.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Expression.Lambda(Of System.Func(Of String))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2)),GetType(Process_Expressions.Process_Expressions_TypedDataContext2).GetMethod("get_System1_URL",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        ''' <summary>
        ''' Plain body of the expression. DebuggerHidden keeps the debugger from stepping into it.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr2Get() As String
            Return Me.System1_URL
        End Function
        
        ''' <summary>
        ''' Value wrapper that the getter delegate points at. It refreshes value-type copies such as
        ''' in_WIID first and then evaluates, so a cached context returns current data.
        ''' </summary>
        Public Function ValueType___Expr2Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr2Set(ByVal value As String)
            Me.System1_URL = value
        End Sub
        
        ''' <summary>
        ''' Write wrapper: refresh the value-type fields, assign, then push the value-type fields
        ''' back. The refresh must come first because SetValueTypeValues writes every copied field,
        ''' so a stale in_WIID copy would otherwise overwrite its location.
        ''' </summary>
        Public Sub ValueType___Expr2Set(ByVal value As String)
            MyBase.GetValueTypeValues
            Me.__Expr2Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
            ' The getter is looked up on level one, where in_AcmeBrowser is declared, while the
            ' constant that supplies the instance is typed as this level.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser)) = Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2)),GetType(Process_Expressions.Process_Expressions_TypedDataContext1).GetMethod("get_in_AcmeBrowser",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr5Get() As UiPath.Core.Browser
            Return Me.in_AcmeBrowser
        End Function
        
        Public Function ValueType___Expr5Get() As UiPath.Core.Browser
            MyBase.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr5Set(ByVal value As UiPath.Core.Browser)
            Me.in_AcmeBrowser = value
        End Sub
        
        Public Sub ValueType___Expr5Set(ByVal value As UiPath.Core.Browser)
            MyBase.GetValueTypeValues
            Me.__Expr5Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
            ' Tree for ClientName, whose getter is looked up on this level where the property is
            ' declared, at position 8 past the offset.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Expression.Lambda(Of System.Func(Of String))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2)),GetType(Process_Expressions.Process_Expressions_TypedDataContext2).GetMethod("get_ClientName",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr6Get() As String
            Return Me.ClientName
        End Function
        
        Public Function ValueType___Expr6Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr6Set(ByVal value As String)
            Me.ClientName = value
        End Sub
        
        Public Sub ValueType___Expr6Set(ByVal value As String)
            MyBase.GetValueTypeValues
            Me.__Expr6Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
            ' Id 7 reads and writes in_AcmeBrowser at position 2 past the offset through level
            ' one's property.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser)) = Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2)),GetType(Process_Expressions.Process_Expressions_TypedDataContext1).GetMethod("get_in_AcmeBrowser",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr7Get() As UiPath.Core.Browser
            Return Me.in_AcmeBrowser
        End Function
        
        Public Function ValueType___Expr7Get() As UiPath.Core.Browser
            MyBase.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr7Set(ByVal value As UiPath.Core.Browser)
            Me.in_AcmeBrowser = value
        End Sub
        
        Public Sub ValueType___Expr7Set(ByVal value As UiPath.Core.Browser)
            MyBase.GetValueTypeValues
            Me.__Expr7Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
            ' ClientCountry sits at position 7, so in a tree context built with offset 0 this
            ' getter reads index 7.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Expression.Lambda(Of System.Func(Of String))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2)),GetType(Process_Expressions.Process_Expressions_TypedDataContext2).GetMethod("get_ClientCountry",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr8Get() As String
            Return Me.ClientCountry
        End Function
        
        Public Function ValueType___Expr8Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr8Set(ByVal value As String)
            Me.ClientCountry = value
        End Sub
        
        Public Sub ValueType___Expr8Set(ByVal value As String)
            MyBase.GetValueTypeValues
            Me.__Expr8Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
            ' ClientID is at position 6. Only id 9 can assign it, because this read-write type
            ' serves it.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Expression.Lambda(Of System.Func(Of String))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2)),GetType(Process_Expressions.Process_Expressions_TypedDataContext2).GetMethod("get_ClientID",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr9Get() As String
            Return Me.ClientID
        End Function
        
        Public Function ValueType___Expr9Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr9Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr9Set(ByVal value As String)
            Me.ClientID = value
        End Sub
        
        Public Sub ValueType___Expr9Set(ByVal value As String)
            MyBase.GetValueTypeValues
            Me.__Expr9Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
            ' Id 10's tree targets get_in_SHABrowser on level one, at position 1 past the offset.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser)) = Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2)),GetType(Process_Expressions.Process_Expressions_TypedDataContext1).GetMethod("get_in_SHABrowser",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr10Get() As UiPath.Core.Browser
            Return Me.in_SHABrowser
        End Function
        
        Public Function ValueType___Expr10Get() As UiPath.Core.Browser
            MyBase.GetValueTypeValues
            Return Me.__Expr10Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr10Set(ByVal value As UiPath.Core.Browser)
            Me.in_SHABrowser = value
        End Sub
        
        Public Sub ValueType___Expr10Set(ByVal value As UiPath.Core.Browser)
            MyBase.GetValueTypeValues
            Me.__Expr10Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr11GetTree() As System.Linq.Expressions.Expression
            ' HashResult is assignable through id 11, while id 14 reads the same position 9
            ' through the read-only type.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Expression.Lambda(Of System.Func(Of String))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2)),GetType(Process_Expressions.Process_Expressions_TypedDataContext2).GetMethod("get_HashResult",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr11Get() As String
            Return Me.HashResult
        End Function
        
        Public Function ValueType___Expr11Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr11Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr11Set(ByVal value As String)
            Me.HashResult = value
        End Sub
        
        Public Sub ValueType___Expr11Set(ByVal value As String)
            MyBase.GetValueTypeValues
            Me.__Expr11Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser)) = Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2)),GetType(Process_Expressions.Process_Expressions_TypedDataContext1).GetMethod("get_in_AcmeBrowser",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr15Get() As UiPath.Core.Browser
            Return Me.in_AcmeBrowser
        End Function
        
        Public Function ValueType___Expr15Get() As UiPath.Core.Browser
            MyBase.GetValueTypeValues
            Return Me.__Expr15Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr15Set(ByVal value As UiPath.Core.Browser)
            Me.in_AcmeBrowser = value
        End Sub
        
        ''' <summary>
        ''' As with every setter wrapper here, assigning a reference-type variable goes straight to
        ''' its location through the property. SetValueTypeValues only writes back in_WIID.
        ''' </summary>
        Public Sub ValueType___Expr15Set(ByVal value As UiPath.Core.Browser)
            MyBase.GetValueTypeValues
            Me.__Expr15Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser)) = Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2)),GetType(Process_Expressions.Process_Expressions_TypedDataContext1).GetMethod("get_in_AcmeBrowser",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr16Get() As UiPath.Core.Browser
            Return Me.in_AcmeBrowser
        End Function
        
        Public Function ValueType___Expr16Get() As UiPath.Core.Browser
            MyBase.GetValueTypeValues
            Return Me.__Expr16Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Sub __Expr16Set(ByVal value As UiPath.Core.Browser)
            Me.in_AcmeBrowser = value
        End Sub
        
        Public Sub ValueType___Expr16Set(ByVal value As UiPath.Core.Browser)
            MyBase.GetValueTypeValues
            Me.__Expr16Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Entry point called by CanExecuteExpression with validateLocationCount True. It requires
        ''' at least ten references and takes the last ten as this context's window. It checks
        ''' positions 5 to 9 here and delegates positions 0 to 4 to level one with the derived
        ''' offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Example: 9 references fail here, 10 give an offset of 0, and 14 give an offset of 4.
            If Not (Not (validateLocationCount) OrElse (locationReferences.Count >= 10)) Then
                Return false
            End If
            If (validateLocationCount) Then
                offset = (locationReferences.Count - 10)
            End If
            ' Written before the checks, so even a failed match leaves 10 as this type's expected
            ' count for later constructors.
            Process_Expressions_TypedDataContext2.expectedLocationsCount = 10
            ' Positions 5 to 9 must hold System1_URL, ClientID, ClientCountry, ClientName and
            ' HashResult in that order, each exactly String. Reordering those variables changes
            ' their positions and makes every request for this chain fail validation.
            If ((locationReferences.Item((offset + 5)).Name <> "System1_URL")  _
                        OrElse (locationReferences.Item((offset + 5)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 6)).Name <> "ClientID")  _
                        OrElse (locationReferences.Item((offset + 6)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 7)).Name <> "ClientCountry")  _
                        OrElse (locationReferences.Item((offset + 7)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 8)).Name <> "ClientName")  _
                        OrElse (locationReferences.Item((offset + 8)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 9)).Name <> "HashResult")  _
                        OrElse (locationReferences.Item((offset + 9)).Type IsNot GetType(String))) Then
                Return false
            End If
            ' Passing False stops level one from recomputing the offset from its own count of 5.
            ' That recomputation would aim its checks at the last five references instead of the
            ' first five of the window.
            If Not (Process_Expressions.Process_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)) Then
                Return false
            End If
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Top of the read-only chain and the type built for ids 0, 1, 3, 4, 12, 13 and 14. It exposes
    ''' the five String variables as getter-only properties. For each value expression it provides a
    ''' tree builder, a plain getter and a ValueType wrapper, with no setters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext2_ForReadOnly
        Inherits Process_Expressions.Process_Expressions_TypedDataContext1_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Performs the same single offset computation as the read-write top level, using this
        ''' chain's own shared count of 10.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Process_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Protected ReadOnly Property System1_URL() As String
            Get
                ' The positions 5 to 9 are the same as on the read-write chain, so one location
                ' list works for either context.
                Return CType(MyBase.GetVariableValue(5+Me.locationsOffset),String)
            End Get
        End Property
        
        Protected ReadOnly Property ClientID() As String
            Get
                Return CType(MyBase.GetVariableValue(6+Me.locationsOffset),String)
            End Get
        End Property
        
        Protected ReadOnly Property ClientCountry() As String
            Get
                Return CType(MyBase.GetVariableValue(7+Me.locationsOffset),String)
            End Get
        End Property
        
        Protected ReadOnly Property ClientName() As String
            Get
                Return CType(MyBase.GetVariableValue(8+Me.locationsOffset),String)
            End Get
        End Property
        
        Protected ReadOnly Property HashResult() As String
            Get
                Return CType(MyBase.GetVariableValue(9+Me.locationsOffset),String)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Passes the offset down the read-only chain to level one and then level zero.
        ''' </summary>
        Public Overrides Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
            ' Id 0 needs no location: the tree is a String constant converted to Object, matching
            ' the Object result type that CanExecuteExpression requires for it.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Expression.Lambda(Of System.Func(Of Object))(Expression.Convert(Expression.Constant("Started Process",GetType(String)),GetType(Object)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr0Get() As Object
            Return "Started Process"
        End Function
        
        ''' <summary>
        ''' Even for a constant the wrapper refreshes value-type copies first, although the result
        ''' does not depend on them.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Object
            MyBase.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
            ' Tree form of the in_Config lookup. It calls the dictionary's get_Item with the
            ' constant key and then Object.ToString on the result, in the same order as the
            ' compiled getter below.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Expression.Lambda(Of System.Func(Of String))(Expression.Call(Expression.Call(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly)),GetType(Process_Expressions.Process_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_Config",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)),GetType(Global.System.Collections.Generic.Dictionary(Of String, Object)).GetMethod("get_Item",(System.Reflection.BindingFlags.[Public] Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)),Nothing,New System.Type() {GetType(String)},Nothing),New System.Linq.Expressions.Expression() {Expression.Constant("System1URL",GetType(String))}),GetType(Object).GetMethod("ToString",(System.Reflection.BindingFlags.[Public] Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)),Nothing,New System.Type(-1) {},Nothing),New System.Linq.Expressions.Expression(-1) {}))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr1Get() As String
            ' Throws KeyNotFoundException when the dictionary has no System1URL entry, and
            ' NullReferenceException when in_Config or the stored value is Nothing. No default is
            ' substituted.
            Return Me.in_Config("System1URL").ToString()
        End Function
        
        Public Function ValueType___Expr1Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
            ' Unlike the property-based trees, this one reads the in_WIID field declared on the
            ' read-only level one, so it sees whatever GetValueTypeValues last copied in.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Expression.Lambda(Of System.Func(Of Integer))(Expression.Field(Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly)),GetType(Process_Expressions.Process_Expressions_TypedDataContext1_ForReadOnly).GetField("in_WIID",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance))))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr3Get() As Integer
            Return Me.in_WIID
        End Function
        
        Public Function ValueType___Expr3Get() As Integer
            ' Refreshing first makes the returned Integer match the location. Without it, a cached
            ' context would return the value copied on an earlier call.
            MyBase.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
            ' Id 4 reads System1_URL as a plain value, from position 5 past the offset.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Expression.Lambda(Of System.Func(Of String))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly)),GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_System1_URL",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr4Get() As String
            Return Me.System1_URL
        End Function
        
        Public Function ValueType___Expr4Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        Friend Function __Expr12GetTree() As System.Linq.Expressions.Expression
            ' The tree concatenates six strings with String.Concat over a String array: ClientID,
            ' hyphen, ClientName, hyphen, ClientCountry, hyphen. This is the same order as the
            ' compiled getter.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Expression.Lambda(Of System.Func(Of String))(Expression.[Call](Nothing,GetType(String).GetMethod("Concat",(System.Reflection.BindingFlags.[Public] Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.[Static])),Nothing,New System.Type() {GetType(String())},Nothing),New System.Linq.Expressions.Expression() {Expression.NewArrayInit(GetType(String),New System.Linq.Expressions.Expression() {Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly)),GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_ClientID",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)),Expression.Constant("-",GetType(String)),Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly)),GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_ClientName",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)),Expression.Constant("-",GetType(String)),Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly)),GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_ClientCountry",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)),Expression.Constant("-",GetType(String))})}))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr12Get() As String
            ' Example: ClientID 17, ClientName North and ClientCountry DE give 17-North-DE- with a
            ' trailing hyphen. A variable holding Nothing contributes an empty string, so three
            ' Nothing values give three hyphens.
            Return (((Me.ClientID + "-") _
                        + (Me.ClientName + "-")) _
                        + (Me.ClientCountry + "-"))
        End Function
        
        Public Function ValueType___Expr12Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr12Get
        End Function
        
        Friend Function __Expr13GetTree() As System.Linq.Expressions.Expression
            ' Same field-based tree as id 3, so it also depends on the refresh done by its
            ' ValueType wrapper.
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Expression.Lambda(Of System.Func(Of Integer))(Expression.Field(Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly)),GetType(Process_Expressions.Process_Expressions_TypedDataContext1_ForReadOnly).GetField("in_WIID",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance))))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr13Get() As Integer
            Return Me.in_WIID
        End Function
        
        Public Function ValueType___Expr13Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr13Get
        End Function
        
        Friend Function __Expr14GetTree() As System.Linq.Expressions.Expression
            Dim __exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Expression.Lambda(Of System.Func(Of String))(Expression.[Property](Expression.Constant(Me,GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly)),GetType(Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_HashResult",(System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance),Nothing,New System.Type(-1) {},Nothing)))
            Return MyBase.RewriteExpressionTree(__exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute>  _
        Public Function __Expr14Get() As String
            ' Reads position 9 past the offset as a plain String value.
            Return Me.HashResult
        End Function
        
        Public Function ValueType___Expr14Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr14Get
        End Function
        
        ''' <summary>
        ''' Read-only counterpart of the top Validate, with the same count test and positions.
        ''' CanExecuteExpression calls it for every value request, and the count it records is the
        ''' one the read-only constructors use in both InvokeExpression overloads.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If Not (Not (validateLocationCount) OrElse (locationReferences.Count >= 10)) Then
                Return false
            End If
            If (validateLocationCount) Then
                ' Example: 11 references give an offset of 1, so System1_URL must be at index 6
                ' and HashResult at index 10.
                offset = (locationReferences.Count - 10)
            End If
            Process_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 10
            If ((locationReferences.Item((offset + 5)).Name <> "System1_URL")  _
                        OrElse (locationReferences.Item((offset + 5)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 6)).Name <> "ClientID")  _
                        OrElse (locationReferences.Item((offset + 6)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 7)).Name <> "ClientCountry")  _
                        OrElse (locationReferences.Item((offset + 7)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 8)).Name <> "ClientName")  _
                        OrElse (locationReferences.Item((offset + 8)).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences.Item((offset + 9)).Name <> "HashResult")  _
                        OrElse (locationReferences.Item((offset + 9)).Type IsNot GetType(String))) Then
                Return false
            End If
            ' Checks positions 0 to 4 on the read-only level one with the same offset, so both
            ' halves of the ten-location window are verified before an id is handed out.
            If Not (Process_Expressions.Process_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)) Then
                Return false
            End If
            Return true
        End Function
    End Class
End Class
