' Supplies precompiled versions of eleven workflow expressions to the System.Activities runtime,
' so each can be run by a numeric id instead of being interpreted from its text.
' CanExecuteExpression maps an expression's text, result type and reference flag to an id, after
' checking that the location list ends with eight variables of the expected names and types.
' InvokeExpression then evaluates that id, and GetExpressionTreeForExpression returns the same
' expression as a LINQ tree. Nested data-context classes read and write those eight variables by
' position from the end of the list: a read-write chain serves assignable references and a
' parallel read-only chain serves plain values. The offset-computing constructors subtract a
' shared expected count that only Validate assigns, so a Validate call on the same class has to
' run before them.
Imports System.ComponentModel
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Dynamic
Imports System.Linq.Expressions


Namespace Namespace_7bc2

''' <summary>
''' Implements ICompiledExpressionRoot for a single root activity. One instance keeps that root and
''' a lazily fetched data-context lookup, and every InvokeExpression call on the instance uses both,
''' so the instance belongs to that root.
''' </summary>
Public Class Process_Expressions 
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Set once by the constructor and never Nothing after it. It is handed to the cache lookup and
    ''' to GetLocation, so cached contexts and returned locations are tied to this root.
    ''' </summary>
    Private rootActivity As Activity
    
    ''' <summary>
    ''' Stays Nothing until the first context-based InvokeExpression call, which fills it from
    ''' CompiledDataContext.GetDataContextActivities. After that it is reused for the life of the
    ''' instance and passed, unread here, to every cache lookup.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Never changed after initialisation. It is passed as the forImplementation argument to both
    ''' framework lookups, so they always run in the same mode for this root.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    Public Sub New(rootActivity As Activity)
        ' Rejects a missing root at construction, because every later lookup and location request
        ' passes this root on and would otherwise fail far from the cause.
        If (rootActivity Is Nothing) Then
            Throw New ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements ICompiledExpressionRoot.GetLanguage
        ' Tells the runtime that the expression texts matched in CanExecuteExpression are Visual
        ' Basic.
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluates expression expressionId inside a running activity. Data contexts are kept in a
    ''' per-context cache, so repeated calls for the same activityContext reuse one context object
    ''' per chain instead of building a new one each time.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(expressionId As Integer, locations As IList(Of LocationReference), activityContext As ActivityContext) As Object Implements ICompiledExpressionRoot.InvokeExpression
        ' Fetched only on the first call, then reused. Any of the helper classes would give the
        ' same result, because each helper forwards to the same CompiledDataContext method.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = Process_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Ids 0, 1, 3, 4, 9 and 10 return values through the read-only context in cache slot 0.
        ' Ids 2, 5, 6, 7 and 8 return assignable locations through the read-write context in cache
        ' slot 1.
        Select Case expressionId
            Case 0
                ' The cache for this activityContext is an array of length 2, matching the last
                ' argument. Slot 0 always holds the read-only context and slot 1 always holds the
                ' read-write one, and every case below keeps that split.
                Dim compiledDataContextCache As CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper (Me.dataContextActivities,activityContext, Me.rootActivity, Me.forImplementation, 2)
                ' The first use in a given activityContext builds the context with offset
                ' computation on. The offset becomes locations.Count - 8, for example 2 when ten
                ' locations are visible, and later ids in the same context reuse this object.
                If (compiledDataContextCache(0) Is Nothing) Then
                    compiledDataContextCache(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                ' The value is returned directly because a value expression needs no write-back.
                ' ValueType___Expr0Get refreshes value-type fields first, then evaluates.
                Return CType(compiledDataContextCache(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr0Get
            Case 1
                Dim compiledDataContextCache As CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper (Me.dataContextActivities,activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (compiledDataContextCache(0) Is Nothing) Then
                    compiledDataContextCache(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContextCache(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr1Get
            Case 2
                ' Reference ids look up the read-write context in slot 1, so reads and writes both
                ' go through properties with setters.
                Dim compiledDataContextCache As CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper (Me.dataContextActivities,activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (compiledDataContextCache(1) Is Nothing) Then
                    compiledDataContextCache(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
                End If
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache(1),Process_Expressions_TypedDataContext2)
                ' Wraps the getter and setter delegates in a Location(Of String) so an assigning
                ' activity can write back into the variable. The id and the root are passed so the
                ' location can be tied to this expression.
                Return proxyTypedDataContext.GetLocation(Of String)(AddressOf proxyTypedDataContext.ValueType___Expr2Get, AddressOf proxyTypedDataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
            Case 3
                Dim compiledDataContextCache As CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper (Me.dataContextActivities,activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (compiledDataContextCache(0) Is Nothing) Then
                    compiledDataContextCache(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContextCache(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr3Get
            Case 4
                Dim compiledDataContextCache As CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper (Me.dataContextActivities,activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (compiledDataContextCache(0) Is Nothing) Then
                    compiledDataContextCache(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContextCache(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get
            Case 5
                Dim compiledDataContextCache As CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper (Me.dataContextActivities,activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (compiledDataContextCache(1) Is Nothing) Then
                    compiledDataContextCache(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
                End If
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache(1),Process_Expressions_TypedDataContext2)
                Return proxyTypedDataContext.GetLocation(Of String)(AddressOf proxyTypedDataContext.ValueType___Expr5Get, AddressOf proxyTypedDataContext.ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
            Case 6
                Dim compiledDataContextCache As CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper (Me.dataContextActivities,activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (compiledDataContextCache(1) Is Nothing) Then
                    compiledDataContextCache(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
                End If
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache(1),Process_Expressions_TypedDataContext2)
                Return proxyTypedDataContext.GetLocation(Of String)(AddressOf proxyTypedDataContext.ValueType___Expr6Get, AddressOf proxyTypedDataContext.ValueType___Expr6Set, expressionId, Me.rootActivity, activityContext)
            Case 7
                Dim compiledDataContextCache As CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper (Me.dataContextActivities,activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (compiledDataContextCache(1) Is Nothing) Then
                    compiledDataContextCache(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
                End If
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache(1),Process_Expressions_TypedDataContext2)
                Return proxyTypedDataContext.GetLocation(Of String)(AddressOf proxyTypedDataContext.ValueType___Expr7Get, AddressOf proxyTypedDataContext.ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
            Case 8
                Dim compiledDataContextCache As CompiledDataContext() = Process_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper (Me.dataContextActivities,activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (compiledDataContextCache(1) Is Nothing) Then
                    compiledDataContextCache(1) = New Process_Expressions_TypedDataContext2(locations, activityContext, true)
                End If
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2 = CType(compiledDataContextCache(1),Process_Expressions_TypedDataContext2)
                Return proxyTypedDataContext.GetLocation(Of String)(AddressOf proxyTypedDataContext.ValueType___Expr8Get, AddressOf proxyTypedDataContext.ValueType___Expr8Set, expressionId, Me.rootActivity, activityContext)
            Case 9
                Dim compiledDataContextCache As CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper (Me.dataContextActivities,activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (compiledDataContextCache(0) Is Nothing) Then
                    compiledDataContextCache(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContextCache(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr9Get
            Case 10
                Dim compiledDataContextCache As CompiledDataContext() = Process_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper (Me.dataContextActivities,activityContext, Me.rootActivity, Me.forImplementation, 2)
                If (compiledDataContextCache(0) Is Nothing) Then
                    compiledDataContextCache(0) = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, true)
                End If
                Return CType(compiledDataContextCache(0),Process_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr10Get
        End Select
        ' An id outside 0 to 10 falls through and yields Nothing; no exception is thrown.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Evaluates expressionId against a list of concrete Location objects without an
    ''' ActivityContext. Nothing is cached: each call builds a fresh context and computes its offset
    ''' from locations.Count.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(expressionId As Integer, locations As IList(Of Location)) As Object Implements ICompiledExpressionRoot.InvokeExpression
        Select Case expressionId
            Case 0
                ' The offset is locations.Count minus the read-only chain's expected count, so
                ' this path relies on an earlier Validate having set that count to 8.
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                Return proxyTypedDataContext.ValueType___Expr0Get
            Case 1
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                Return proxyTypedDataContext.ValueType___Expr1Get
            Case 2
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2 = New Process_Expressions_TypedDataContext2(locations, true)
                ' This overload of GetLocation takes only the two delegates, because there is no
                ' activity context or root to bind the location to here.
                Return proxyTypedDataContext.GetLocation(Of String)(AddressOf proxyTypedDataContext.ValueType___Expr2Get, AddressOf proxyTypedDataContext.ValueType___Expr2Set)
            Case 3
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                Return proxyTypedDataContext.ValueType___Expr3Get
            Case 4
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                Return proxyTypedDataContext.ValueType___Expr4Get
            Case 5
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2 = New Process_Expressions_TypedDataContext2(locations, true)
                Return proxyTypedDataContext.GetLocation(Of String)(AddressOf proxyTypedDataContext.ValueType___Expr5Get, AddressOf proxyTypedDataContext.ValueType___Expr5Set)
            Case 6
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2 = New Process_Expressions_TypedDataContext2(locations, true)
                Return proxyTypedDataContext.GetLocation(Of String)(AddressOf proxyTypedDataContext.ValueType___Expr6Get, AddressOf proxyTypedDataContext.ValueType___Expr6Set)
            Case 7
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2 = New Process_Expressions_TypedDataContext2(locations, true)
                Return proxyTypedDataContext.GetLocation(Of String)(AddressOf proxyTypedDataContext.ValueType___Expr7Get, AddressOf proxyTypedDataContext.ValueType___Expr7Set)
            Case 8
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2 = New Process_Expressions_TypedDataContext2(locations, true)
                Return proxyTypedDataContext.GetLocation(Of String)(AddressOf proxyTypedDataContext.ValueType___Expr8Get, AddressOf proxyTypedDataContext.ValueType___Expr8Set)
            Case 9
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                Return proxyTypedDataContext.ValueType___Expr9Get
            Case 10
                Dim proxyTypedDataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locations, true)
                Return proxyTypedDataContext.ValueType___Expr10Get
        End Select
        ' Unknown ids return Nothing, as in the context-based overload.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Decides whether this root can run an expression and, if so, which id to use. The tests run
    ''' in order and the first match wins. A match needs the reference flag, the exact result type,
    ''' exactly the listed text and a successful Validate of the variable layout, all four together.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(type As Type, expressionText As String, isReference As Boolean, locations As IList(Of LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' Id 0 is the string literal, but its declared result type is Object, so a request for it
        ' typed as String does not match here.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Object))  _
                    AndAlso ((expressionText = """Started Process""")  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 0
            Return True
        End If
        ' Id 1 reads the configured URL out of the in_Config dictionary. Only the read-only layout
        ' check is needed because nothing is written.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "in_Config(""System1_URL"").ToString")  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 1
            Return True
        End If
        ' The same text, System1_URL, is id 2 when a reference is requested and id 4 when a value
        ' is requested, further down. isReference alone picks between them, and only the reference
        ' form checks the read-write layout.
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "System1_URL")  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 2
            Return True
        End If
        ' Id 3 is the only match with an Integer result type. It reads the in_WIID field, which is
        ' kept as a snapshot.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Integer))  _
                    AndAlso ((expressionText = "in_WIID")  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 3
            Return True
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "System1_URL")  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 4
            Return True
        End If
        ' Ids 5 to 8 are assignable references to the four client and hash variables. Each one
        ' validates the read-write layout, since the returned location can write back.
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "ClientName")  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 5
            Return True
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "ClientCountry")  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 6
            Return True
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "ClientID")  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 7
            Return True
        End If
        If ((isReference = true)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "HashResult")  _
                    AndAlso Process_Expressions_TypedDataContext2.Validate(locations, true, 0)))) Then
            expressionId = 8
            Return True
        End If
        ' The text must match character for character, including the missing spaces before the
        ' plus signs. Otherwise id 9 is not chosen and the function returns false.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "ClientID + ""-"" + ClientName+ ""-""+ ClientCountry+ ""-""")  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 9
            Return True
        End If
        ' HashResult as a value is id 10, separate from its reference form, id 8.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(String))  _
                    AndAlso ((expressionText = "HashResult")  _
                    AndAlso Process_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, true, 0)))) Then
            expressionId = 10
            Return True
        End If
        ' Signals no match. The out value is set to -1 so callers never see a stale id from an
        ' earlier call.
        expressionId = -1
        Return false
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        ' Every id, including unknown ones, gets a new empty list, so no extra locations are ever
        ' requested beyond those already supplied.
        Return New List(Of String)()
    End Function
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As IList(Of LocationReference)) As Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Returns the expression as a LINQ tree instead of a value. Each case builds a context
        ' from references only and asks it for the matching rewritten tree.
        Select Case expressionId
            Case 0
                ' This constructor never calls SetLocationsOffset, so locationsOffset stays at its
                ' default of 0. The lambdas are only captured as trees here and never run.
                Dim dataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                Return dataContext.__Expr0GetTree
            Case 1
                Dim dataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                Return dataContext.__Expr1GetTree
            Case 2
                Dim dataContext As Process_Expressions_TypedDataContext2 = New Process_Expressions_TypedDataContext2(locationReferences)
                Return dataContext.__Expr2GetTree
            Case 3
                Dim dataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                Return dataContext.__Expr3GetTree
            Case 4
                Dim dataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                Return dataContext.__Expr4GetTree
            Case 5
                Dim dataContext As Process_Expressions_TypedDataContext2 = New Process_Expressions_TypedDataContext2(locationReferences)
                Return dataContext.__Expr5GetTree
            Case 6
                Dim dataContext As Process_Expressions_TypedDataContext2 = New Process_Expressions_TypedDataContext2(locationReferences)
                Return dataContext.__Expr6GetTree
            Case 7
                Dim dataContext As Process_Expressions_TypedDataContext2 = New Process_Expressions_TypedDataContext2(locationReferences)
                Return dataContext.__Expr7GetTree
            Case 8
                Dim dataContext As Process_Expressions_TypedDataContext2 = New Process_Expressions_TypedDataContext2(locationReferences)
                Return dataContext.__Expr8GetTree
            Case 9
                Dim dataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                Return dataContext.__Expr9GetTree
            Case 10
                Dim dataContext As Process_Expressions_TypedDataContext2_ForReadOnly = New Process_Expressions_TypedDataContext2_ForReadOnly(locationReferences)
                Return dataContext.__Expr10GetTree
        End Select
        ' Unknown ids produce Nothing rather than a tree.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Root of the read-write chain. It declares no variables of its own, so its expected count is
    ''' 0. It supplies the constructors, the cache helpers and the base of the offset propagation
    ''' used by the subclasses.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext 
        
        ''' <summary>
        ''' Receives the same offset as every subclass through the SetLocationsOffset chain. None of
        ''' this class's members read it.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by all instances and assigned only in Validate. Its default of 0 equals the value
        ''' Validate sets.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The offset is computed only when the caller asks for it. Subclasses pass false so that
        ''' the offset is set once, by the most derived class.
        ''' </summary>
        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext,computelocationsOffset as Boolean)
            MyBase.New(locations, activityContext)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Counterpart for concrete Location lists, used by the InvokeExpression overload that has
        ''' no ActivityContext.
        ''' </summary>
        Public Sub New(locations As IList(Of Location), computelocationsOffset as Boolean)
            MyBase.New(locations)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Thin forwarder to the framework lookup, kept as a Friend Shared member so the root class
        ''' can reach it.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot as System.Activities.Activity,forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        
        ''' <summary>
        ''' Returns the per-context cache array. compiledDataContextCount sets how many slots it
        ''' has; the root always passes 2.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation as Boolean, compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' End of the propagation chain. Each subclass stores the offset in its own private field
        ''' and then calls into this one.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Called last in the Validate chain with validateLocationCount false. It records an
        ''' expected count of 0 and accepts, because this level adds no variables.
        ''' </summary>
        Public Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If ((validateLocationCount AndAlso (locationReferences.Count < 0))) Then
                Return false
            End If
            Process_Expressions.Process_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Root of the read-only chain. It mirrors the read-write root member for member, so read-only
    ''' contexts have their own shared expected count and their own private offset fields.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext 
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' As in the read-write root, the offset is computed here only when this class is
        ''' constructed directly, which the root class never does.
        ''' </summary>
        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext,computelocationsOffset as Boolean)
            MyBase.New(locations, activityContext)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As IList(Of Location), computelocationsOffset as Boolean)
            MyBase.New(locations)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Used by InvokeExpression to fill dataContextActivities. Which class hosts the call does
        ''' not change the result.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot as System.Activities.Activity,forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        
        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation as Boolean, compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        ''' <summary>
        ''' Accepts at this level and records an expected count of 0; the checks on the three
        ''' workflow arguments happen in the subclass that calls this.
        ''' </summary>
        Public Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If ((validateLocationCount AndAlso (locationReferences.Count < 0))) Then
                Return false
            End If
            Process_Expressions.Process_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Adds the three workflow arguments to the read-write chain: in_WIID at relative index 0,
    ''' in_Config at 1 and in_TransactionItem at 2. Its expected count of 3 covers those three
    ''' slots.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext1
        Inherits Process_Expressions.Process_Expressions_TypedDataContext0 
        
        ''' <summary>
        ''' Private to this level. The shadowing SetLocationsOffset keeps it equal to the fields at
        ''' the other levels, and the accessors below read this copy.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' in_WIID is a value type, so it lives in a field instead of a property.
        ''' GetValueTypeValues copies the variable into the field before evaluation, and
        ''' SetValueTypeValues copies it back after a write.
        ''' </summary>
        Protected in_WIID As Integer
        
        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext,computelocationsOffset as Boolean)
            ' The base is passed false so that it does not compute its own offset from its smaller
            ' expected count. The offset is set once, below, and then passed down the chain.
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub
        
        ''' <summary>
        ''' Same chain pattern for concrete Locations: the base is told not to compute an offset,
        ''' then this level computes one if asked.
        ''' </summary>
        Public Sub New(locations As IList(Of Location), computelocationsOffset as Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Reads and writes relative slot 1 straight through to the location, so no snapshot step
        ''' is needed. A variable holding Nothing comes back as Nothing.
        ''' </summary>
        Protected Property in_Config As Dictionary(Of String, Object)
            Get
                Return CType(Me.GetVariableValue(1+Me.locationsOffset), Dictionary(Of String, Object))
            End Get
            Set
                Me.SetVariableValue(1+Me.locationsOffset, value)
            End Set
        End Property
        
        ''' <summary>
        ''' Relative slot 2. As with in_Config, changes to the variable are seen immediately because
        ''' nothing is copied.
        ''' </summary>
        Protected Property in_TransactionItem As DataRow
            Get
                Return CType(Me.GetVariableValue(2+Me.locationsOffset), DataRow)
            End Get
            Set
                Me.SetVariableValue(2+Me.locationsOffset, value)
            End Set
        End Property
        
        ''' <summary>
        ''' Shadows the base helper with an identical forwarder, so a call through any class in the
        ''' chain reaches the same framework cache.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation as Boolean, compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset here and then passes the same value to the base. That way every
        ''' level's private locationsOffset agrees, and the inherited properties index the same
        ''' window.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            ' Variable at relative slot 0 is copied into the field. CInt turns a Nothing value
            ' into 0.
            Me.in_WIID = CInt(Me.GetVariableValue(0+Me.locationsOffset))
            ' The base version runs afterwards, so value-type snapshots at every level are
            ' refreshed in one call.
            MyBase.GetValueTypeValues
        End Sub
        
        Protected Overrides Sub SetValueTypeValues()
            ' The field is pushed back to the same slot it came from. A write is therefore lost
            ' unless a GetValueTypeValues and a SetValueTypeValues bracket it.
            Me.SetVariableValue(0+Me.locationsOffset, Me.in_WIID)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks that the three arguments sit at relative slots 0 to 2 with the right types. When
        ''' the count is being validated, the window is taken from the end: with 5 references the
        ''' offset is 2, so in_WIID must be at index 2.
        ''' </summary>
        Public Shadows Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If ((validateLocationCount AndAlso (locationReferences.Count < 3))) Then
                Return false
            End If
            If (validateLocationCount) Then
                ' offset is a ByVal copy, so recomputing it here changes only the value used by
                ' this call and the base call below.
                offset = (locationReferences.Count - 3)
            End If
            ' Recorded for the offset-computing constructors, which subtract this count from the
            ' location count.
            Process_Expressions.Process_Expressions_TypedDataContext1.expectedLocationsCount = 3
            ' Both name and exact type must match at each position. A list whose names are right
            ' but in a different order, or with a subtype, is rejected.
            If (locationReferences(offset+1).Name <> "in_Config")  _
                        OrElse (locationReferences(offset+1).Type IsNot GetType(Dictionary(Of String, Object))) _
                        OrElse (locationReferences(offset+2).Name <> "in_TransactionItem")  _
                        OrElse (locationReferences(offset+2).Type IsNot GetType(DataRow)) _
                        OrElse (locationReferences(offset+0).Name <> "in_WIID")  _
                        OrElse (locationReferences(offset+0).Type IsNot GetType(Integer)) Then
                Return false
            End If
            ' Passes false so the base keeps this offset instead of recomputing it from its own
            ' smaller expected count.
            Return Process_Expressions.Process_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of the argument level. The properties have no setters, and there is no
    ''' SetValueTypeValues override, so nothing is ever written back through this chain.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext1_ForReadOnly
        Inherits Process_Expressions.Process_Expressions_TypedDataContext0_ForReadOnly 
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Snapshot of the integer argument, refreshed by GetValueTypeValues before each read-only
        ''' evaluation.
        ''' </summary>
        Protected in_WIID As Integer
        
        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext,computelocationsOffset as Boolean)
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As IList(Of Location), computelocationsOffset as Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Relative slot 1, read-only here, so the value-returning expressions cannot modify the
        ''' variable itself.
        ''' </summary>
        Protected ReadOnly Property in_Config As Dictionary(Of String, Object)
            Get
                Return CType(Me.GetVariableValue(1+Me.locationsOffset), Dictionary(Of String, Object))
            End Get
        End Property
        
        Protected ReadOnly Property in_TransactionItem As DataRow
            Get
                Return CType(Me.GetVariableValue(2+Me.locationsOffset), DataRow)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation as Boolean, compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Keeps every level's private offset in the read-only chain in step, in the same way as
        ''' the read-write chain.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Protected Overrides Sub GetValueTypeValues()
            ' A Nothing value becomes 0 through CInt, so id 3 yields 0 for a variable holding
            ' Nothing.
            Me.in_WIID = CInt(Me.GetVariableValue(0+Me.locationsOffset))
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Same positional check as the read-write version, but it records the count in the
        ''' read-only class's own shared field, which the read-only constructors then read.
        ''' </summary>
        Public Shadows Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If ((validateLocationCount AndAlso (locationReferences.Count < 3))) Then
                Return false
            End If
            If (validateLocationCount) Then
                offset = (locationReferences.Count - 3)
            End If
            Process_Expressions.Process_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 3
            If (locationReferences(offset+1).Name <> "in_Config")  _
                        OrElse (locationReferences(offset+1).Type IsNot GetType(Dictionary(Of String, Object))) _
                        OrElse (locationReferences(offset+2).Name <> "in_TransactionItem")  _
                        OrElse (locationReferences(offset+2).Type IsNot GetType(DataRow)) _
                        OrElse (locationReferences(offset+0).Name <> "in_WIID")  _
                        OrElse (locationReferences(offset+0).Type IsNot GetType(Integer)) Then
                Return false
            End If
            Return Process_Expressions.Process_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-write context that adds the five String variables at relative slots 3 to 7. Its
    ''' expected count of 8 covers the whole window, and it holds the getters and setters for ids 2,
    ''' 5, 6, 7 and 8.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext2
        Inherits Process_Expressions.Process_Expressions_TypedDataContext1 
        
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 8 by Validate; read by the constructors to find where the eight-variable window
        ''' begins.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext,computelocationsOffset as Boolean)
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset) Then
                ' With 11 locations the offset is 11 - 8 = 3, so System1_URL is read from index 6
                ' and in_WIID from index 3 through the propagated offset.
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As IList(Of Location), computelocationsOffset as Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' The slot order here (URL at 3, ID at 4, Country at 5, Name at 6, Hash at 7) has to match
        ''' the positions checked in Validate, or the properties would read the wrong variables.
        ''' </summary>
        Protected Property System1_URL As String
            Get
                Return CStr(Me.GetVariableValue(3+Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue(3+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property ClientID As String
            Get
                Return CStr(Me.GetVariableValue(4+Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue(4+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property ClientCountry As String
            Get
                Return CStr(Me.GetVariableValue(5+Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue(5+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property ClientName As String
            Get
                Return CStr(Me.GetVariableValue(6+Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue(6+Me.locationsOffset, value)
            End Set
        End Property
        
        Protected Property HashResult As String
            Get
                Return CStr(Me.GetVariableValue(7+Me.locationsOffset))
            End Get
            Set
                Me.SetVariableValue(7+Me.locationsOffset, value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation as Boolean, compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        #Region "Expression Fields Methods"
        
        ''' <summary>
        ''' The lambda is only captured and handed to RewriteExpressionTree, which receives it
        ''' through MyBase; it is not run here.
        ''' </summary>
        Friend Function __Expr2GetTree() As Expression
            Dim expressionTree As Expression(Of Func(Of String)) = Function()Me.System1_URL
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        ''' <summary>
        ''' Hidden from the debugger so stepping through an expression does not stop inside this
        ''' one-line accessor.
        ''' </summary>
        <DebuggerHidden()>  _
        Public Function __Expr2Get() As String
            Return Me.System1_URL
        End Function
        
        ''' <summary>
        ''' Refreshes value-type snapshots before reading. Nothing here depends on in_WIID, but the
        ''' pattern is the same for every id.
        ''' </summary>
        Public Function ValueType___Expr2Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr2Set(value As String)
            Me.System1_URL = value
        End Sub
        
        ''' <summary>
        ''' The snapshot is refreshed before the write so that SetValueTypeValues afterwards pushes
        ''' back the current in_WIID instead of a stale field value.
        ''' </summary>
        Public Sub ValueType___Expr2Set(value As String)
            MyBase.GetValueTypeValues
            Me.__Expr2Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Tree for id 5, the assignable ClientName reference, built the same way as id 2.
        ''' </summary>
        Friend Function __Expr5GetTree() As Expression
            Dim expressionTree As Expression(Of Func(Of String)) = Function()Me.ClientName
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr5Get() As String
            Return Me.ClientName
        End Function
        
        ''' <summary>
        ''' Getter delegate passed to GetLocation for id 5.
        ''' </summary>
        Public Function ValueType___Expr5Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr5Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr5Set(value As String)
            Me.ClientName = value
        End Sub
        
        ''' <summary>
        ''' Setter delegate for id 5. It brackets the write with the snapshot calls, as for id 2.
        ''' </summary>
        Public Sub ValueType___Expr5Set(value As String)
            MyBase.GetValueTypeValues
            Me.__Expr5Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Tree for id 6, the assignable ClientCountry reference.
        ''' </summary>
        Friend Function __Expr6GetTree() As Expression
            Dim expressionTree As Expression(Of Func(Of String)) = Function()Me.ClientCountry
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr6Get() As String
            Return Me.ClientCountry
        End Function
        
        Public Function ValueType___Expr6Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr6Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr6Set(value As String)
            Me.ClientCountry = value
        End Sub
        
        ''' <summary>
        ''' Setter delegate for id 6, writing slot 5 through the property.
        ''' </summary>
        Public Sub ValueType___Expr6Set(value As String)
            MyBase.GetValueTypeValues
            Me.__Expr6Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Tree for id 7, the assignable ClientID reference.
        ''' </summary>
        Friend Function __Expr7GetTree() As Expression
            Dim expressionTree As Expression(Of Func(Of String)) = Function()Me.ClientID
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr7Get() As String
            Return Me.ClientID
        End Function
        
        Public Function ValueType___Expr7Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr7Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr7Set(value As String)
            Me.ClientID = value
        End Sub
        
        ''' <summary>
        ''' Setter delegate for id 7, writing slot 4 through the property.
        ''' </summary>
        Public Sub ValueType___Expr7Set(value As String)
            MyBase.GetValueTypeValues
            Me.__Expr7Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Tree for id 8, the assignable HashResult reference, which id 10 reads as a plain value.
        ''' </summary>
        Friend Function __Expr8GetTree() As Expression
            Dim expressionTree As Expression(Of Func(Of String)) = Function()Me.HashResult
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr8Get() As String
            Return Me.HashResult
        End Function
        
        Public Function ValueType___Expr8Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr8Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr8Set(value As String)
            Me.HashResult = value
        End Sub
        
        ''' <summary>
        ''' Setter delegate for id 8, writing slot 7 through the property.
        ''' </summary>
        Public Sub ValueType___Expr8Set(value As String)
            MyBase.GetValueTypeValues
            Me.__Expr8Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        #End Region
        
        ''' <summary>
        ''' Checks the five String variables at relative slots 3 to 7, then the three arguments
        ''' through the base, so a match proves the whole eight-slot window. Fewer than 8 references
        ''' fails at once when counting is on.
        ''' </summary>
        Public Shadows Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If ((validateLocationCount AndAlso (locationReferences.Count < 8))) Then
                Return false
            End If
            If (validateLocationCount) Then
                ' With 12 references the offset is 4, so HashResult must be at index 11, the last
                ' entry, and in_WIID at index 4.
                offset = (locationReferences.Count - 8)
            End If
            Process_Expressions.Process_Expressions_TypedDataContext2.expectedLocationsCount = 8
            If (locationReferences(offset+3).Name <> "System1_URL")  _
                        OrElse (locationReferences(offset+3).Type IsNot GetType(String)) _
                        OrElse (locationReferences(offset+4).Name <> "ClientID")  _
                        OrElse (locationReferences(offset+4).Type IsNot GetType(String)) _
                        OrElse (locationReferences(offset+5).Name <> "ClientCountry")  _
                        OrElse (locationReferences(offset+5).Type IsNot GetType(String)) _
                        OrElse (locationReferences(offset+6).Name <> "ClientName")  _
                        OrElse (locationReferences(offset+6).Type IsNot GetType(String)) _
                        OrElse (locationReferences(offset+7).Name <> "HashResult")  _
                        OrElse (locationReferences(offset+7).Type IsNot GetType(String)) Then
                Return false
            End If
            ' The base validates slots 0 to 2 at the same offset and sets its own expected count
            ' to 3, so the whole chain is primed by one call.
            Return Process_Expressions.Process_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only context for ids 0, 1, 3, 4, 9 and 10. It exposes the five String variables without
    ''' setters and holds the value-returning evaluators.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Process_Expressions_TypedDataContext2_ForReadOnly
        Inherits Process_Expressions.Process_Expressions_TypedDataContext1_ForReadOnly 
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext,computelocationsOffset as Boolean)
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset) Then
                ' Same offset arithmetic as the read-write context, but it reads this class's own
                ' shared count, which only its own Validate sets.
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locations As IList(Of Location), computelocationsOffset as Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset) Then
                Me.SetLocationsOffset(locations.Count-Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount)
            End If
        End Sub
        
        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Relative slot 3, read by ids 1 and 4. CStr leaves a Nothing value as Nothing.
        ''' </summary>
        Protected ReadOnly Property System1_URL As String
            Get
                Return CStr(Me.GetVariableValue(3+Me.locationsOffset))
            End Get
        End Property
        
        Protected ReadOnly Property ClientID As String
            Get
                Return CStr(Me.GetVariableValue(4+Me.locationsOffset))
            End Get
        End Property
        
        Protected ReadOnly Property ClientCountry As String
            Get
                Return CStr(Me.GetVariableValue(5+Me.locationsOffset))
            End Get
        End Property
        
        Protected ReadOnly Property ClientName As String
            Get
                Return CStr(Me.GetVariableValue(6+Me.locationsOffset))
            End Get
        End Property
        
        Protected ReadOnly Property HashResult As String
            Get
                Return CStr(Me.GetVariableValue(7+Me.locationsOffset))
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation as Boolean, compiledDataContextCount as Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        #Region "Expression Fields Methods"
        
        ''' <summary>
        ''' Id 0 is a constant with no variable access, so the tree and the value do not depend on
        ''' the offset.
        ''' </summary>
        Friend Function __Expr0GetTree() As Expression
            Dim expressionTree As Expression(Of Func(Of Object)) = Function()"Started Process"
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr0Get() As Object
            Return "Started Process"
        End Function
        
        ''' <summary>
        ''' The snapshot refresh still runs although the constant uses no variables, so every id
        ''' follows the same call pattern.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Object
            MyBase.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        Friend Function __Expr1GetTree() As Expression
            ' The tree keeps the dictionary lookup and the ToString call, so the rewritten tree
            ' reads in_Config when it is evaluated.
            Dim expressionTree As Expression(Of Func(Of String)) = Function()Me.in_Config("System1_URL").ToString
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr1Get() As String
            ' The Dictionary indexer throws KeyNotFoundException when the key is absent. A present
            ' key whose value is Nothing makes ToString throw NullReferenceException.
            Return Me.in_Config("System1_URL").ToString
        End Function
        
        Public Function ValueType___Expr1Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr3GetTree() As Expression
            ' Unlike the String variables, the tree reads the snapshot field, not a
            ' location-backed property.
            Dim expressionTree As Expression(Of Func(Of Integer)) = Function()Me.in_WIID
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr3Get() As Integer
            ' Returns the field, which is current only when GetValueTypeValues has just run, as
            ' ValueType___Expr3Get does.
            Return Me.in_WIID
        End Function
        
        ''' <summary>
        ''' Entry used by InvokeExpression for id 3: it refreshes the snapshot from slot 0 and then
        ''' returns it.
        ''' </summary>
        Public Function ValueType___Expr3Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr3Get
        End Function
        
        Friend Function __Expr4GetTree() As Expression
            Dim expressionTree As Expression(Of Func(Of String)) = Function()Me.System1_URL
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr4Get() As String
            ' Value form of the URL variable. Id 4 returns its current content but cannot assign
            ' it, unlike id 2.
            Return Me.System1_URL
        End Function
        
        Public Function ValueType___Expr4Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr4Get
        End Function
        
        Friend Function __Expr9GetTree() As Expression
            ' Tree for id 9, with the same string joins as __Expr9Get below.
            Dim expressionTree As Expression(Of Func(Of String)) = Function()Me.ClientID & "-" & Me.ClientName & "-" & Me.ClientCountry & "-"
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr9Get() As String
            ' With ClientID "42", ClientName "North" and ClientCountry "FR" the result is
            ' "42-North-FR-", trailing dash included. A Nothing part joins as an empty string
            ' under &.
            Return Me.ClientID & "-" & Me.ClientName & "-" & Me.ClientCountry & "-"
        End Function
        
        Public Function ValueType___Expr9Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr9Get
        End Function
        
        Friend Function __Expr10GetTree() As Expression
            Dim expressionTree As Expression(Of Func(Of String)) = Function()Me.HashResult
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr10Get() As String
            ' Value form of HashResult, reading slot 7 through the read-only property.
            Return Me.HashResult
        End Function
        
        Public Function ValueType___Expr10Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr10Get
        End Function
        
        #End Region
        
        ''' <summary>
        ''' Read-only counterpart of the eight-slot check. CanExecuteExpression calls it for every
        ''' value id, which also sets the read-only chain's expected counts to 8, 3 and 0.
        ''' </summary>
        Public Shadows Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If ((validateLocationCount AndAlso (locationReferences.Count < 8))) Then
                Return false
            End If
            If (validateLocationCount) Then
                offset = (locationReferences.Count - 8)
            End If
            Process_Expressions.Process_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 8
            If (locationReferences(offset+3).Name <> "System1_URL")  _
                        OrElse (locationReferences(offset+3).Type IsNot GetType(String)) _
                        OrElse (locationReferences(offset+4).Name <> "ClientID")  _
                        OrElse (locationReferences(offset+4).Type IsNot GetType(String)) _
                        OrElse (locationReferences(offset+5).Name <> "ClientCountry")  _
                        OrElse (locationReferences(offset+5).Type IsNot GetType(String)) _
                        OrElse (locationReferences(offset+6).Name <> "ClientName")  _
                        OrElse (locationReferences(offset+6).Type IsNot GetType(String)) _
                        OrElse (locationReferences(offset+7).Name <> "HashResult")  _
                        OrElse (locationReferences(offset+7).Type IsNot GetType(String)) Then
                Return false
            End If
            ' Validates the three arguments at the same offset, with counting off, through the
            ' read-only argument level.
            Return Process_Expressions.Process_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
