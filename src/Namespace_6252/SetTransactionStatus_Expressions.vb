' Serves three fixed Visual Basic expressions to a workflow runtime: a `Nothing` typed as
' `DataRow`, a test that neither exception argument is set, and a test that a business exception
' is set. The runtime first calls `CanExecuteExpression`, which matches the expression text and
' result type and runs a `Validate` method to check the variable names and types; that method
' records an expected variable count in a shared field. The runtime then calls `InvokeExpression`
' with the returned id. That call builds or reuses a typed data context, which reads each variable
' by a fixed index plus an offset derived from that count. Id 0 uses one context class, and ids 1
' and 2 share a second context class and its cache slot.
Option Strict Off
Option Explicit On

Namespace Namespace_6252
''' <summary>
''' Implements the compiled-expression root interface, so each matched expression is evaluated by
''' ordinary compiled code rather than parsed at run time.
''' </summary>
Public Class SetTransactionStatus_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    ''' <summary>
    ''' The activity whose data-context activities and context cache are looked up; the constructor
    ''' sets it once and never lets it be Nothing.
    ''' </summary>
    Private rootActivity As Global.System.Activities.Activity
    ''' <summary>
    ''' Filled on the first `InvokeExpression` call that has an activity context, then reused by
    ''' every later call on this instance.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Passed unchanged to both the data-context activity lookup and the cache lookup; no code here
    ''' ever sets it to False.
    ''' </summary>
    Private forImplementation As Boolean = True
    
    ''' <summary>
    ''' Rejecting a Nothing root here means `InvokeExpression` can later pass `rootActivity` to the
    ''' library helpers without checking it again.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Global.System.Activities.Activity)
        MyBase.New
        If (rootActivity Is Nothing) Then
            Throw New Global.System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetLanguage() As String Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluates expression `expressionId` against live workflow variables, reusing typed contexts
    ''' stored in the library's two-slot cache instead of building one per call. Slot 0 holds the
    ''' context for id 0, and slot 1 holds the context shared by ids 1 and 2.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The lookup of data-context activities depends only on the root and `forImplementation`,
        ' so it runs once per instance and is kept in a field.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = SetTransactionStatus_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        If (expressionId = 0) Then
            ' The count of 2 must match the number of distinct context classes used here; a third
            ' slot would be needed if another context class were added.
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = SetTransactionStatus_Expressions_TypedDataContext0_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(0) Is Nothing) Then
                ' A new context computes its offset from the class's shared expected count. That
                ' count is set by the `Validate` call made during `CanExecuteExpression`, so
                ' matching must come before invocation.
                compiledDataContexts(0) = New SetTransactionStatus_Expressions_TypedDataContext0_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As SetTransactionStatus_Expressions_TypedDataContext0_ForReadOnly = CType(compiledDataContexts(0),SetTransactionStatus_Expressions_TypedDataContext0_ForReadOnly)
            ' The value-type wrapper refreshes value-type copies before it evaluates. For id 0 the
            ' result is always Nothing.
            Return typedDataContext.ValueType___Expr0Get
        End If
        If (expressionId = 1) Then
            ' Ids 1 and 2 read the same ten variables, so they share cache slot 1 and one context
            ' instance.
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly = CType(compiledDataContexts(1),SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly)
            ' Returns True only when both exception arguments are Nothing. The integer variables
            ' are refreshed first even though this expression does not read them.
            Return typedDataContext.ValueType___Expr1Get
        End If
        If (expressionId = 2) Then
            ' Both lookups go to the same library call, so it makes no difference which context
            ' class's helper requests the cache.
            Dim compiledDataContexts As Global.System.Activities.XamlIntegration.CompiledDataContext() = SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 2)
            If (compiledDataContexts(1) Is Nothing) Then
                compiledDataContexts(1) = New SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, true)
            End If
            Dim typedDataContext As SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly = CType(compiledDataContexts(1),SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly)
            Return typedDataContext.ValueType___Expr2Get
        End If
        ' An id this class does not know yields Nothing rather than an exception.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Evaluates against an already resolved list of locations. It builds a fresh context on every
    ''' call and uses neither the cache nor `dataContextActivities`.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location)) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        If (expressionId = 0) Then
            ' Passing True still derives the offset from the shared expected count, so this path
            ' also relies on an earlier `Validate` call.
            Dim typedDataContext As New SetTransactionStatus_Expressions_TypedDataContext0_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr0Get
        End If
        If (expressionId = 1) Then
            Dim typedDataContext As New SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr1Get
        End If
        If (expressionId = 2) Then
            ' Id 2 uses the same context class as id 1 but reads a different getter. It is True
            ' when a business exception is present.
            Dim typedDataContext As New SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr2Get
        End If
        ' Unknown ids return Nothing, the same as in the cached overload.
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Matches a request only when it is not a reference, the requested type matches exactly, the
    ''' text matches character for character, and the variable layout validates. The id it sets is
    ''' the one `InvokeExpression` and `GetExpressionTreeForExpression` later switch on.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CanExecuteExpression(ByVal type As Global.System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Example: a request for type `DataRow` with the text "Nothing" matches here. The
        ' context's `Validate` accepts any list, so this check succeeds whatever variables are in
        ' scope.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Global.System.Data.DataRow))  _
                    AndAlso (((expressionText = "Nothing")  _
                    AndAlso SetTransactionStatus_Expressions_TypedDataContext0_ForReadOnly.Validate(locations, true, 0))))) Then
            expressionId = 0
            Return true
        End If
        ' The text is compared exactly, so a change in spacing or case, such as "IsNot" for
        ' "isnot", falls through to the next check or to the final False.
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Boolean))  _
                    AndAlso (((expressionText = "in_BusinessException is Nothing and in_SystemException is Nothing")  _
                    AndAlso SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))))) Then
            ' Reaching this point means `Validate` has already set the shared expected count to 10
            ' for both context classes of ids 1 and 2.
            expressionId = 1
            Return true
        End If
        If ((isReference = false)  _
                    AndAlso ((type Is GetType(Boolean))  _
                    AndAlso (((expressionText = "in_BusinessException isnot Nothing")  _
                    AndAlso SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0))))) Then
            expressionId = 2
            Return true
        End If
        ' When nothing matches, the id is set to -1 and False tells the caller to fall back to
        ' another way of evaluating the text.
        expressionId = -1
        Return false
    End Function
    
    ''' <summary>
    ''' The overload without a result type always throws, so callers must supply the type in order
    ''' to match an expression.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        Throw New Global.System.NotSupportedException
    End Function
    
    ''' <summary>
    ''' Returns a new empty list for every id, including ids this class does not know.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As Global.System.Collections.Generic.IList(Of String) Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        Return New Global.System.Collections.Generic.List(Of String)
    End Function
    
    ''' <summary>
    ''' Builds a LINQ expression tree for the id and passes it through the base class's
    ''' `RewriteExpressionTree`. It uses the one-argument constructor, so no offset is computed and
    ''' `locationsOffset` stays 0. Unknown ids give Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference)) As Global.System.Linq.Expressions.Expression Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        If (expressionId = 0) Then
            Return (New SetTransactionStatus_Expressions_TypedDataContext0_ForReadOnly(locationReferences)).__Expr0GetTree
        End If
        If (expressionId = 1) Then
            Return (New SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr1GetTree
        End If
        If (expressionId = 2) Then
            Return (New SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr2GetTree
        End If
        Return Nothing
    End Function
    
    ''' <summary>
    ''' Read-write base context for the read-write variant of ids 1 and 2. It declares no variables
    ''' of its own and holds only offset bookkeeping.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Class SetTransactionStatus_Expressions_TypedDataContext0
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' Added to each fixed variable index so that reads find the right entry when extra
        ''' locations come before this context's variables.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by every instance of this class. `Validate` writes it, and the constructors read
        ''' it when computing the offset.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' With `computelocationsOffset` True, the offset is the location count minus the expected
        ''' count. Derived constructors pass False so they can set the offset themselves.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Used when only expression trees are needed. It skips offset computation.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Overridable so the derived class can chain to it, but the derived class declares its own
        ''' method of the same name instead of overriding.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' No variables are required, so any list is accepted. The shared count is then reset
            ' to 0, which overwrites any earlier value.
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only context behind id 0. It declares no variables because its only expression is a
    ''' literal Nothing.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Class SetTransactionStatus_Expressions_TypedDataContext0_ForReadOnly
        Inherits Global.System.Activities.XamlIntegration.CompiledDataContext
        
        ''' <summary>
        ''' With an expected count of 0, the offset computed for id 0 equals the location count.
        ''' Expression 0 reads no variables, so that offset is never used for a lookup.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' Runs only when the caller asks for it. The derived read-only context passes
                ' False here and sets the offset from its own count.
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Leaves the offset at 0 and is used only to build expression trees.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Sets this class's own `locationsOffset`. The derived read-only context calls it through
        ''' `MyBase` so that both levels hold the same offset.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub
        
        Friend Function __Expr0GetTree() As Global.System.Linq.Expressions.Expression
            ' The lambda gives the library a tree form of expression 0, typed to return a
            ' `DataRow`.
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Data.DataRow)) = Function()Nothing
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As Global.System.Data.DataRow
            ' Hidden from the debugger so that stepping does not stop in this trivial body.
            Return Nothing
        End Function
        
        Public Function ValueType___Expr0Get() As Global.System.Data.DataRow
            ' This class declares no override of `GetValueTypeValues`, so the call goes to the
            ' base library's version.
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function
        
        ''' <summary>
        ''' Same rule as in the read-write base: any list is accepted and the shared count is set to
        ''' 0.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If
            expectedLocationsCount = 0
            Return true
        End Function
    End Class
    
    ''' <summary>
    ''' Read-write context for ten variables in a fixed relative order: 0 `in_TransactionField2`, 1
    ''' `in_TransactionField1`, 2 `io_RetryNumber`, 3 `in_SystemException`, 4
    ''' `io_ConsecutiveSystemExceptions`, 5 `in_Config`, 6 `in_TransactionItem`, 7
    ''' `io_TransactionNumber`, 8 `in_TransactionID`, 9 `in_BusinessException`.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Class SetTransactionStatus_Expressions_TypedDataContext1
        Inherits SetTransactionStatus_Expressions_TypedDataContext0
        
        ''' <summary>
        ''' A private field separate from the base class's field of the same name, so both must be
        ''' set for each level's reads to agree.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 10 by `Validate`. It is separate from the base class's shared count, which stays
        ''' 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' The integer variables are held in fields rather than properties. They are copied in by
        ''' `GetValueTypeValues` and written back by `SetValueTypeValues`.
        ''' </summary>
        Protected io_RetryNumber As Integer
        
        Protected io_ConsecutiveSystemExceptions As Integer
        
        Protected io_TransactionNumber As Integer
        
        ''' <summary>
        ''' Passes False to the base so it does not compute an offset from its own count of 0. For
        ''' example, with 12 locations and a count of 10, the offset here is 2.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Reads and writes go straight to the location at index 0 plus the offset, so no copy of
        ''' the string is held in this object.
        ''' </summary>
        Protected Property in_TransactionField2 As String
            Get
                ' Example: with an offset of 2, this reads location 2 of the list.
                Return CType(MyBase.GetVariableValue(0+(Me.locationsOffset)),String)
            End Get
            Set
                MyBase.SetVariableValue(0+(Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property in_TransactionField1 As String
            Get
                Return CType(MyBase.GetVariableValue(1+(Me.locationsOffset)),String)
            End Get
            Set
                MyBase.SetVariableValue(1+(Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Index 3 sits between the two integer slots 2 and 4, so reference and value-type
        ''' variables alternate in the layout.
        ''' </summary>
        Protected Property in_SystemException As Global.System.Exception
            Get
                Return CType(MyBase.GetVariableValue(3+(Me.locationsOffset)),Global.System.Exception)
            End Get
            Set
                MyBase.SetVariableValue(3+(Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Both reading and writing go through slot 5. Setting the property replaces the dictionary
        ''' reference stored in the location, not its entries.
        ''' </summary>
        Protected Property in_Config As Global.System.Collections.Generic.Dictionary(Of String, Object)
            Get
                Return CType(MyBase.GetVariableValue(5+(Me.locationsOffset)),Global.System.Collections.Generic.Dictionary(Of String, Object))
            End Get
            Set
                MyBase.SetVariableValue(5+(Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property in_TransactionItem As Global.System.Data.DataRow
            Get
                Return CType(MyBase.GetVariableValue(6+(Me.locationsOffset)),Global.System.Data.DataRow)
            End Get
            Set
                MyBase.SetVariableValue(6+(Me.locationsOffset), value)
            End Set
        End Property
        
        Protected Property in_TransactionID As String
            Get
                Return CType(MyBase.GetVariableValue(8+(Me.locationsOffset)),String)
            End Get
            Set
                MyBase.SetVariableValue(8+(Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Index 9 is the last of the ten. When the offset equals the count minus 10, this is the
        ''' final location in the list.
        ''' </summary>
        Protected Property in_BusinessException As Global.UiPath.Core.BusinessRuleException
            Get
                Return CType(MyBase.GetVariableValue(9+(Me.locationsOffset)),Global.UiPath.Core.BusinessRuleException)
            End Get
            Set
                MyBase.SetVariableValue(9+(Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Delegates to the same library call as the other helpers, so the cache slots stay shared
        ''' whichever class asks for them.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset here, then forwards it to the base so that any reads through the base
        ''' use the same offset.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Copies the three integer variables into fields before evaluation, then lets the base
        ''' refresh its own values.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.io_RetryNumber = CType(MyBase.GetVariableValue(2+(Me.locationsOffset)),Integer)
            Me.io_ConsecutiveSystemExceptions = CType(MyBase.GetVariableValue(4+(Me.locationsOffset)),Integer)
            Me.io_TransactionNumber = CType(MyBase.GetVariableValue(7+(Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Writes the three integer fields back to their locations, the reverse of
        ''' `GetValueTypeValues`, so changes made during evaluation reach the workflow.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            MyBase.SetVariableValue(2+(Me.locationsOffset), Me.io_RetryNumber)
            MyBase.SetVariableValue(4+(Me.locationsOffset), Me.io_ConsecutiveSystemExceptions)
            MyBase.SetVariableValue(7+(Me.locationsOffset), Me.io_TransactionNumber)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks that the ten variables sit at their expected indices with exact names and exact
        ''' types. The first mismatch returns False.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' With fewer than 10 locations the layout cannot fit, so the method rejects the list
            ' before indexing into it.
            If (validateLocationCount AndAlso (locationReferences.Count < 10)) Then
                Return false
            End If
            If validateLocationCount Then
                ' When the count is checked, the ten variables are taken to be the last ten
                ' entries. For example, 13 locations give an offset of 3.
                offset = (locationReferences.Count - 10)
            End If
            ' Written before the name checks, so the shared count is 10 even when a later check
            ' returns False.
            expectedLocationsCount = 10
            If ((locationReferences(offset+0).Name <> "in_TransactionField2")  _
                        OrElse (locationReferences(offset+0).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences(offset+1).Name <> "in_TransactionField1")  _
                        OrElse (locationReferences(offset+1).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences(offset+3).Name <> "in_SystemException")  _
                        OrElse (locationReferences(offset+3).Type IsNot GetType(Global.System.Exception))) Then
                Return false
            End If
            If ((locationReferences(offset+5).Name <> "in_Config")  _
                        OrElse (locationReferences(offset+5).Type IsNot GetType(Global.System.Collections.Generic.Dictionary(Of String, Object)))) Then
                Return false
            End If
            If ((locationReferences(offset+6).Name <> "in_TransactionItem")  _
                        OrElse (locationReferences(offset+6).Type IsNot GetType(Global.System.Data.DataRow))) Then
                Return false
            End If
            If ((locationReferences(offset+8).Name <> "in_TransactionID")  _
                        OrElse (locationReferences(offset+8).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences(offset+9).Name <> "in_BusinessException")  _
                        OrElse (locationReferences(offset+9).Type IsNot GetType(Global.UiPath.Core.BusinessRuleException))) Then
                Return false
            End If
            ' The integer variables are checked after all the reference-typed ones. The order of
            ' checks does not change the result, only which mismatch returns first.
            If ((locationReferences(offset+2).Name <> "io_RetryNumber")  _
                        OrElse (locationReferences(offset+2).Type IsNot GetType(Integer))) Then
                Return false
            End If
            If ((locationReferences(offset+4).Name <> "io_ConsecutiveSystemExceptions")  _
                        OrElse (locationReferences(offset+4).Type IsNot GetType(Integer))) Then
                Return false
            End If
            If ((locationReferences(offset+7).Name <> "io_TransactionNumber")  _
                        OrElse (locationReferences(offset+7).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' Chains to the base with count checking off and the offset already computed. That
            ' call also sets the base's shared count to 0.
            Return SetTransactionStatus_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only context behind ids 1 and 2. It has no `SetValueTypeValues`, so the integer copies
    ''' it makes are never written back to their locations.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Private Class SetTransactionStatus_Expressions_TypedDataContext1_ForReadOnly
        Inherits SetTransactionStatus_Expressions_TypedDataContext0_ForReadOnly
        
        ''' <summary>
        ''' Has to match the offset forwarded to the base, because each level reads through its own
        ''' field.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        Protected io_RetryNumber As Integer
        
        Protected io_ConsecutiveSystemExceptions As Integer
        
        Protected io_TransactionNumber As Integer
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' Passes False to the base and then computes the offset from this class's count of 10,
            ' in the same way as the read-write variant.
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Leaves both levels' offsets at 0. `GetExpressionTreeForExpression` uses it only to build
        ''' trees.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only counterparts of the read-write properties. They use the same index layout, so
        ''' `Validate` here checks the same positions.
        ''' </summary>
        Protected ReadOnly Property in_TransactionField2 As String
            Get
                Return CType(MyBase.GetVariableValue(0+(Me.locationsOffset)),String)
            End Get
        End Property
        
        Protected ReadOnly Property in_TransactionField1 As String
            Get
                Return CType(MyBase.GetVariableValue(1+(Me.locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Used by expression 1. It reads index 3 plus the offset on every access, so the value is
        ''' always current.
        ''' </summary>
        Protected ReadOnly Property in_SystemException As Global.System.Exception
            Get
                Return CType(MyBase.GetVariableValue(3+(Me.locationsOffset)),Global.System.Exception)
            End Get
        End Property
        
        Protected ReadOnly Property in_Config As Global.System.Collections.Generic.Dictionary(Of String, Object)
            Get
                Return CType(MyBase.GetVariableValue(5+(Me.locationsOffset)),Global.System.Collections.Generic.Dictionary(Of String, Object))
            End Get
        End Property
        
        Protected ReadOnly Property in_TransactionItem As Global.System.Data.DataRow
            Get
                Return CType(MyBase.GetVariableValue(6+(Me.locationsOffset)),Global.System.Data.DataRow)
            End Get
        End Property
        
        Protected ReadOnly Property in_TransactionID As String
            Get
                Return CType(MyBase.GetVariableValue(8+(Me.locationsOffset)),String)
            End Get
        End Property
        
        ''' <summary>
        ''' Read by both expressions 1 and 2 through index 9 plus the offset.
        ''' </summary>
        Protected ReadOnly Property in_BusinessException As Global.UiPath.Core.BusinessRuleException
            Get
                Return CType(MyBase.GetVariableValue(9+(Me.locationsOffset)),Global.UiPath.Core.BusinessRuleException)
            End Get
        End Property
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Forwards the offset to the base after storing it, which keeps both levels' offsets
        ''' equal.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        Friend Function __Expr1GetTree() As Global.System.Linq.Expressions.Expression
            ' Uses `And` rather than `AndAlso`, so the tree evaluates both null checks every time.
            ' Because each side is only an `Is Nothing` test, the result is the same either way.
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean)) = Function() in_BusinessException Is Nothing And in_SystemException Is Nothing
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As Boolean
            ' Example: with no exceptions the result is True. If either exception argument holds a
            ' value, the result is False.
            Return (Me.in_BusinessException Is Nothing And Me.in_SystemException Is Nothing)
        End Function
        
        Public Function ValueType___Expr1Get() As Boolean
            ' The integer copies are refreshed first even though expression 1 reads only the two
            ' exception properties.
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function
        
        Friend Function __Expr2GetTree() As Global.System.Linq.Expressions.Expression
            ' Tree form of the check that a business exception is present.
            Dim lambda As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean)) = Function() in_BusinessException IsNot Nothing
            Return Me.RewriteExpressionTree(lambda)
        End Function
        
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As Boolean
            ' `Not` applies after the `Is` comparison here, so this returns True exactly when
            ' `in_BusinessException` holds a value.
            Return (Not (Me.in_BusinessException) Is Nothing)
        End Function
        
        Public Function ValueType___Expr2Get() As Boolean
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function
        
        ''' <summary>
        ''' Reads the integer values at indices 2, 4 and 7 plus the offset into the fields before
        ''' either getter runs.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.io_RetryNumber = CType(MyBase.GetVariableValue(2+(Me.locationsOffset)),Integer)
            Me.io_ConsecutiveSystemExceptions = CType(MyBase.GetVariableValue(4+(Me.locationsOffset)),Integer)
            Me.io_TransactionNumber = CType(MyBase.GetVariableValue(7+(Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Performs the same layout check as the read-write variant and sets this class's own
        ''' shared count to 10.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 10)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 10)
            End If
            expectedLocationsCount = 10
            If ((locationReferences(offset+0).Name <> "in_TransactionField2")  _
                        OrElse (locationReferences(offset+0).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences(offset+1).Name <> "in_TransactionField1")  _
                        OrElse (locationReferences(offset+1).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences(offset+3).Name <> "in_SystemException")  _
                        OrElse (locationReferences(offset+3).Type IsNot GetType(Global.System.Exception))) Then
                Return false
            End If
            If ((locationReferences(offset+5).Name <> "in_Config")  _
                        OrElse (locationReferences(offset+5).Type IsNot GetType(Global.System.Collections.Generic.Dictionary(Of String, Object)))) Then
                Return false
            End If
            If ((locationReferences(offset+6).Name <> "in_TransactionItem")  _
                        OrElse (locationReferences(offset+6).Type IsNot GetType(Global.System.Data.DataRow))) Then
                Return false
            End If
            If ((locationReferences(offset+8).Name <> "in_TransactionID")  _
                        OrElse (locationReferences(offset+8).Type IsNot GetType(String))) Then
                Return false
            End If
            If ((locationReferences(offset+9).Name <> "in_BusinessException")  _
                        OrElse (locationReferences(offset+9).Type IsNot GetType(Global.UiPath.Core.BusinessRuleException))) Then
                Return false
            End If
            If ((locationReferences(offset+2).Name <> "io_RetryNumber")  _
                        OrElse (locationReferences(offset+2).Type IsNot GetType(Integer))) Then
                Return false
            End If
            If ((locationReferences(offset+4).Name <> "io_ConsecutiveSystemExceptions")  _
                        OrElse (locationReferences(offset+4).Type IsNot GetType(Integer))) Then
                Return false
            End If
            If ((locationReferences(offset+7).Name <> "io_TransactionNumber")  _
                        OrElse (locationReferences(offset+7).Type IsNot GetType(Integer))) Then
                Return false
            End If
            ' Chains to the context for id 0, which accepts any list and resets that class's
            ' shared count to 0. That is the value id 0's constructor later reads.
            Return SetTransactionStatus_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
End Class
End Namespace
