' Gives compiled workflow expressions typed access to variables held in an indexed list of
' locations, using nested data-context classes that extend a parent context. Variables defined
' higher in the chain keep their slots, and the classes numbered 7 and 8 each add one variable at
' index 17, shifted by a locations offset. For each expression, a GetTree method returns the
' lambda as a tree passed through RewriteExpressionTree, and a Get method evaluates the same body
' directly. A ValueType_ wrapper calls GetValueTypeValues before evaluating; settable expressions
' also get Set methods, whose wrappers call SetValueTypeValues afterwards. Each shared Validate
' checks the location list, records the expected count and chains to its parent's Validate, and
' the offset-computing constructors read that recorded count, so Validate must run first.
Imports UiPath.Core.Activities.Storage

Imports Newtonsoft.Json
Imports Newtonsoft.Json.Linq


Partial Public Class Main_Expressions


    Partial Private Class Main_Expressions_TypedDataContext6_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly

        ''' <summary>
        ''' Shadows gives this class its own shared counter, separate from the parent's. Validate
        ''' below sets it to 17, and it stays 0 until then.
        ''' </summary>
        Shared Shadows expectedLocationsCount As Integer
        ''' <summary>
        ''' The tree form of a typed null: the lambda returns Nothing typed as DataRow, so the
        ''' rewritten tree carries the DataRow result type even though the value is null.
        ''' </summary>
        Friend Function __Expr35GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataRow)) = Function() Nothing
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        ''' <summary>
        ''' Evaluates the expression directly, without building a tree, and gives the same null
        ''' DataRow that the tree form describes.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr35Get() As System.Data.DataRow
            Return Nothing
        End Function
        ''' <summary>
        ''' Calls the base GetValueTypeValues before evaluating; that order is the same in every
        ''' ValueType_ getter here.
        ''' </summary>
        Public Function ValueType___Expr35Get() As System.Data.DataRow
            MyBase.GetValueTypeValues()
            Return __Expr35Get()
        End Function
        ''' <summary>
        ''' Reads TransactionID through a property of the parent context, so the tree refers to the
        ''' variable and not to a copied value.
        ''' </summary>
        Friend Function __Expr37GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() Me.TransactionID
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr37Get() As System.String
            Return Me.TransactionID
        End Function
        Public Function ValueType___Expr37Get() As System.String
            MyBase.GetValueTypeValues()
            Return __Expr37Get()
        End Function
        ''' <summary>
        ''' Same pattern as Expr35, but the null is typed as BusinessRuleException, so the tree's
        ''' result type matches that exception variable.
        ''' </summary>
        Friend Function __Expr38GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.BusinessRuleException)) = Function() Nothing
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr38Get() As UiPath.Core.BusinessRuleException
            Return Nothing
        End Function
        Public Function ValueType___Expr38Get() As UiPath.Core.BusinessRuleException
            MyBase.GetValueTypeValues()
            Return __Expr38Get()
        End Function
        ''' <summary>
        ''' True when SystemException holds any value. Expr68 tests the same variable for Nothing.
        ''' </summary>
        Friend Function __Expr66GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of System.Boolean)) = Function() Me.SystemException IsNot Nothing
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr66Get() As System.Boolean
            Return Me.SystemException IsNot Nothing
        End Function
        Public Function ValueType___Expr66Get() As System.Boolean
            MyBase.GetValueTypeValues()
            Return __Expr66Get()
        End Function
        ''' <summary>
        ''' True when BusinessException holds any value; it mirrors Expr66 for the other exception
        ''' variable.
        ''' </summary>
        Friend Function __Expr67GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of System.Boolean)) = Function() Me.BusinessException IsNot Nothing
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr67Get() As System.Boolean
            Return Me.BusinessException IsNot Nothing
        End Function
        Public Function ValueType___Expr67Get() As System.Boolean
            MyBase.GetValueTypeValues()
            Return __Expr67Get()
        End Function
        ''' <summary>
        ''' And evaluates both Is Nothing tests, with no short-circuit; neither test can throw. The
        ''' result is True only when both exception variables are unset, so Expr66, Expr67 and
        ''' Expr68 cannot all be False.
        ''' </summary>
        Friend Function __Expr68GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of System.Boolean)) = Function() Me.SystemException Is Nothing And Me.BusinessException Is Nothing
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr68Get() As System.Boolean
            ' The direct form must stay identical to the tree body above, or the two evaluation
            ' paths would disagree.
            Return Me.SystemException Is Nothing And Me.BusinessException Is Nothing
        End Function
        Public Function ValueType___Expr68Get() As System.Boolean
            MyBase.GetValueTypeValues()
            Return __Expr68Get()
        End Function
        ''' <summary>
        ''' Checks only that the list is long enough for 17 locations, then delegates the remaining
        ''' checks to the TypedDataContext2_ForReadOnly parent. If validateLocationCount is False,
        ''' the caller's offset is kept and no length check happens here.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As System.Boolean, ByVal offset As System.Int32) As System.Boolean
            ' A list shorter than 17 cannot hold this context's variables. Rejecting it here
            ' avoids a negative offset on the next line.
            If (validateLocationCount AndAlso locationReferences.Count < 17) Then
                Return False
            End If
            If validateLocationCount Then
                ' The extra locations come before this context's block, so the offset is the
                ' surplus. For 20 references, offset = 20 - 17 = 3.
                offset = locationReferences.Count - 17
            End If
            expectedLocationsCount = 17
            ' False is passed so the parent does not recompute the offset from its own smaller
            ' count. It indexes with the offset already found here.
            Return Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class


    ''' <summary>
    ''' Read-write context that adds a System.Exception variable at index 17 on top of
    ''' TypedDataContext6.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext7
        Inherits Main_Expressions.Main_Expressions_TypedDataContext6

        ''' <summary>
        ''' Offset added to index 17 in the exception property. SetLocationsOffset also forwards it
        ''' to the parent, so every level uses the same shift.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Own shared expected count of 18, set by Validate and read by the offset-computing
        ''' constructors. If Validate has not run, it is 0 and the offset equals the full list
        ''' count.
        ''' </summary>
        Shared Shadows expectedLocationsCount As Integer

        ''' <summary>
        ''' The parent is built with False so it does not derive an offset from its own expected
        ''' count. This class then sets one offset for the whole chain.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' For 20 locations and an expected count of 18, the offset is 2, so exception
                ' reads index 19.
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Passes the references to the parent unchanged and sets no offset, so locationsOffset
        ''' keeps its default of 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Overloads lets this exception property sit beside members of the same name in the parent
        ''' types; VB names ignore case.
        ''' </summary>
        Protected Overloads Property exception() As System.Exception
            Get
                ' DirectCast requires the stored object to be a System.Exception or a subclass, or
                ' Nothing, which casts to Nothing; any other type throws InvalidCastException.
                Return DirectCast(Me.GetVariableValue(17 + Me.locationsOffset),System.Exception)
            End Get
            Set
                Me.SetVariableValue(17 + Me.locationsOffset,value)
            End Set
        End Property

        ''' <summary>
        ''' Forwards to CompiledDataContext.GetCompiledDataContextCache with the arguments
        ''' unchanged. Shadows hides the parent's helper of the same name.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        ''' <summary>
        ''' Stores the offset for this class's slot and then passes it down, so the parent
        ''' properties shift by the same amount.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        ''' <summary>
        ''' Validates 18 locations: this class's own variable at offset + 17, then the first 17
        ''' through TypedDataContext6.Validate with the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As System.Boolean, ByVal offset As System.Int32) As System.Boolean
            If (validateLocationCount AndAlso locationReferences.Count < 18) Then
                Return False
            End If
            If validateLocationCount Then
                ' For 25 references, offset = 7, and the exception variable must be at index 24.
                offset = locationReferences.Count - 18
            End If
            expectedLocationsCount = 18
            ' The name must equal "exception", and the type is compared with Is against
            ' GetType(System.Exception). A variable declared as a subclass of Exception therefore
            ' fails.
            If ((Not locationReferences.Item(offset + 17).Name = "exception") OrElse (Not locationReferences.Item(offset + 17).Type Is GetType(System.Exception))) Then
                Return False
            End If
            ' The parent validates the first 17 slots at the same offset, without repeating the
            ' count check.
            Return Main_Expressions.Main_Expressions_TypedDataContext6.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext7 on top of TypedDataContext6_ForReadOnly. It exposes
    ''' exception without a setter and adds the Expr39 message expression.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext7_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly

        ''' <summary>
        ''' Offset used for index 17; SetLocationsOffset forwards it to the parent.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 18 by this class's Validate and read by the offset-computing constructors.
        ''' </summary>
        Shared Shadows expectedLocationsCount As Integer

        ''' <summary>
        ''' The parent is told not to compute an offset, so the offset comes only from this class.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' No offset is applied, so exception reads index 17 exactly.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' ReadOnly, so expressions in this context can read the variable but never assign it.
        ''' </summary>
        Protected ReadOnly Property exception() As System.Exception
            Get
                Return DirectCast(Me.GetVariableValue(17 + Me.locationsOffset),System.Exception)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        ''' <summary>
        ''' Keeps the offset for exception and passes it down so inherited reads use the same shift.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        ''' <summary>
        ''' Builds a message from exception. A Nothing exception throws NullReferenceException when
        ''' Message is read; a Nothing Source concatenates as an empty string.
        ''' </summary>
        Friend Function __Expr39GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = Function() ((("SetTransactionStatus.xaml failed: " & Me.exception.Message) & " at Source: ") & Me.exception.Source)
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr39Get() As System.Object
            ' With Message "Timeout" and Source "App", the result is "SetTransactionStatus.xaml
            ' failed: Timeout at Source: App".
            Return ((("SetTransactionStatus.xaml failed: " & Me.exception.Message) & " at Source: ") & Me.exception.Source)
        End Function
        ''' <summary>
        ''' The return type is Object, so the resulting string is returned boxed as Object.
        ''' </summary>
        Public Function ValueType___Expr39Get() As System.Object
            MyBase.GetValueTypeValues()
            Return __Expr39Get()
        End Function
        ''' <summary>
        ''' Same checks as TypedDataContext7.Validate, but the chain continues through the read-only
        ''' parent, which validates 17 slots.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As System.Boolean, ByVal offset As System.Int32) As System.Boolean
            If (validateLocationCount AndAlso locationReferences.Count < 18) Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 18
            End If
            expectedLocationsCount = 18
            ' The slot must be named "exception" and have exactly the type System.Exception.
            If ((Not locationReferences.Item(offset + 17).Name = "exception") OrElse (Not locationReferences.Item(offset + 17).Type Is GetType(System.Exception))) Then
                Return False
            End If
            ' Passes the offset computed above with False, so TypedDataContext6_ForReadOnly checks
            ' only its own 17-slot layout.
            Return Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class


    ''' <summary>
    ''' Read-write context on TypedDataContext6 whose slot 17 is an exception variable, with
    ''' settable expressions for the exception and retry counters.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext8
        Inherits Main_Expressions.Main_Expressions_TypedDataContext6

        ''' <summary>
        ''' Offset applied to index 17 and forwarded to the parent chain.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Set to 18 by Validate before the constructors use it to derive an offset.
        ''' </summary>
        Shared Shadows expectedLocationsCount As Integer

        ''' <summary>
        ''' The parent is built without an offset; this constructor computes one offset and pushes
        ''' it down through SetLocationsOffset.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Slot 17 here holds a BusinessRuleException, not a System.Exception.
        ''' </summary>
        Protected Overloads Property Exception() As UiPath.Core.BusinessRuleException
            Get
                ' DirectCast accepts only a BusinessRuleException, one of its subclasses, or
                ' Nothing at this slot; a plain Exception would throw.
                Return DirectCast(Me.GetVariableValue(17 + Me.locationsOffset),UiPath.Core.BusinessRuleException)
            End Get
            Set
                Me.SetVariableValue(17 + Me.locationsOffset,value)
            End Set
        End Property

        ''' <summary>
        ''' Returns CompiledDataContext.GetCompiledDataContextCache with the same arguments; it
        ''' shadows the parent's helper.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        ''' <summary>
        ''' Stores the offset for Exception and forwards it so the parent's variables shift in step.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        ''' <summary>
        ''' Tree for BusinessException, a parent-context variable and not this class's slot-17
        ''' Exception.
        ''' </summary>
        Friend Function __Expr41GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.BusinessRuleException)) = Function() Me.BusinessException
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr41Get() As UiPath.Core.BusinessRuleException
            Return Me.BusinessException
        End Function
        Public Function ValueType___Expr41Get() As UiPath.Core.BusinessRuleException
            MyBase.GetValueTypeValues()
            Return __Expr41Get()
        End Function
        ''' <summary>
        ''' Assigns through the parent's BusinessException property, so the write lands in that
        ''' variable's location.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr41Set(ByVal value As UiPath.Core.BusinessRuleException)
            Me.BusinessException = value
        End Sub
        ''' <summary>
        ''' The assignment is wrapped between GetValueTypeValues and SetValueTypeValues, in that
        ''' order; every ValueType_ setter here follows the same order.
        ''' </summary>
        Public Sub ValueType___Expr41Set(ByVal value As UiPath.Core.BusinessRuleException)
            MyBase.GetValueTypeValues()
            __Expr41Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        ''' <summary>
        ''' RetryNumber is an Int32 value type, which is why its get and set paths also have
        ''' ValueType_ wrappers.
        ''' </summary>
        Friend Function __Expr44GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = Function() Me.RetryNumber
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr44Get() As System.Int32
            Return Me.RetryNumber
        End Function
        Public Function ValueType___Expr44Get() As System.Int32
            MyBase.GetValueTypeValues()
            Return __Expr44Get()
        End Function
        ''' <summary>
        ''' Writes RetryNumber in the parent context. No bounds check is made on the value.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr44Set(ByVal value As System.Int32)
            Me.RetryNumber = value
        End Sub
        Public Sub ValueType___Expr44Set(ByVal value As System.Int32)
            MyBase.GetValueTypeValues()
            __Expr44Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        ''' <summary>
        ''' Exposes ConsecutiveSystemExceptions from the parent context for reading and assignment.
        ''' </summary>
        Friend Function __Expr46GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = Function() Me.ConsecutiveSystemExceptions
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr46Get() As System.Int32
            Return Me.ConsecutiveSystemExceptions
        End Function
        Public Function ValueType___Expr46Get() As System.Int32
            MyBase.GetValueTypeValues()
            Return __Expr46Get()
        End Function
        ''' <summary>
        ''' Assigns the counter as given; any reset or increment logic lives in the expression that
        ''' supplies the value.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr46Set(ByVal value As System.Int32)
            Me.ConsecutiveSystemExceptions = value
        End Sub
        Public Sub ValueType___Expr46Set(ByVal value As System.Int32)
            MyBase.GetValueTypeValues()
            __Expr46Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        ''' <summary>
        ''' Exposes TransactionNumber from the parent context, both readable and writable.
        ''' </summary>
        Friend Function __Expr49GetTree() As System.Linq.Expressions.Expression
            Dim expr As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = Function() Me.TransactionNumber
            Return MyBase.RewriteExpressionTree(expr)
        End Function
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr49Get() As System.Int32
            Return Me.TransactionNumber
        End Function
        Public Function ValueType___Expr49Get() As System.Int32
            MyBase.GetValueTypeValues()
            Return __Expr49Get()
        End Function
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr49Set(ByVal value As System.Int32)
            Me.TransactionNumber = value
        End Sub
        Public Sub ValueType___Expr49Set(ByVal value As System.Int32)
            MyBase.GetValueTypeValues()
            __Expr49Set(value)
            MyBase.SetValueTypeValues()
        End Sub
        ''' <summary>
        ''' Requires 18 locations, with slot offset + 17 named "Exception" of type
        ''' BusinessRuleException, then validates the first 17 through TypedDataContext6.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As System.Boolean, ByVal offset As System.Int32) As System.Boolean
            If (validateLocationCount AndAlso locationReferences.Count < 18) Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 18
            End If
            expectedLocationsCount = 18
            ' The type test uses Is on Type objects, so only BusinessRuleException itself passes;
            ' System.Exception or a subclass fails.
            If ((Not locationReferences.Item(offset + 17).Name = "Exception") OrElse (Not locationReferences.Item(offset + 17).Type Is GetType(UiPath.Core.BusinessRuleException))) Then
                Return False
            End If
            ' The parent reuses this offset, so both layers agree on where the block of variables
            ' starts.
            Return Main_Expressions.Main_Expressions_TypedDataContext6.Validate(locationReferences, False, offset)
        End Function
    End Class


     <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
       System.ComponentModel.BrowsableAttribute(false),  _
       System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_Expressions_TypedDataContext8_ForReadOnly
        Inherits Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly

        ''' <summary>
        ''' Offset for index 17 in the read-only Exception property, passed to the parent by
        ''' SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Read by the offset-computing constructors as the number of locations this context
        ''' expects.
        ''' </summary>
        Shared Shadows expectedLocationsCount As Integer

        ''' <summary>
        ''' The parent gets False, so only this class's expected count decides the offset.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Builds over the references with no offset, so Exception reads index 17.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only view of the slot-17 BusinessRuleException; expressions can read it but not
        ''' assign it.
        ''' </summary>
        Protected ReadOnly Property Exception() As UiPath.Core.BusinessRuleException
            Get
                Return DirectCast(Me.GetVariableValue(17 + Me.locationsOffset),UiPath.Core.BusinessRuleException)
            End Get
        End Property

        ''' <summary>
        ''' Passes all arguments to CompiledDataContext.GetCompiledDataContextCache and returns its
        ''' array.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        ''' <summary>
        ''' Sets this class's offset and the parent's together so every variable lookup uses one
        ''' shift.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
    End Class
End Class
