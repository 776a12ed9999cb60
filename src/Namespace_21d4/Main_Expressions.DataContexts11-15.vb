' Lets the workflow runtime evaluate this workflow's Visual Basic expressions against its
' variables, with one nested class per scope. Each scope has a writable class, whose properties
' and __ExprNSet methods can assign variables, and a ForReadOnly twin with read-only properties
' and only getter expressions. Every class stacks on a parent, reads variables by position in a
' location list shifted by locationsOffset, and adds at most one exception slot of its own. A
' class's shared Validate must run before its constructors compute an offset, because only
' Validate sets expectedLocationsCount. Validate checks this level's slot, then delegates the
' remaining slots to the parent's Validate.
Partial Public Class Main_Expressions
    
    ''' <summary>
    ''' Data context for the catch around the SetTransactionStatus call inside catch 10 (id 65). It adds
    ''' a System.Exception named "exception" as its 19th location, on top of TypedDataContext10.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext11
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10
        
        ''' <summary>
        ''' Shift added to every slot index this level reads, for lists that carry extra locations
        ''' in front of this scope's own. It stays 0 unless a constructor is asked to compute it or
        ''' SetLocationsOffset is called.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by every instance and written only by Validate, which sets it to 19, the slot
        ''' count this level expects. Before any Validate call it is 0, and a constructor computing
        ''' the offset would then use the whole list count as the shift.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Passes False to the parent so the parent does not derive a shift from its own smaller
        ''' count; this level computes the shift once and pushes it down. Example: 21 references
        ''' minus 19 expected give an offset of 2, so exception is read at index 20.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext11.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same offset rule applied to a list of Location objects; 19 locations give offset 0, and
        ''' exception sits at index 18.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext11.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Only forwards the references; this level's locationsOffset is left at 0, so its slot
        ''' reads use index 18 unshifted.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Shadows hides any inherited member of the same name, and since Visual Basic names ignore
        ''' case, that includes one spelled Exception; inside this class the unqualified name
        ''' resolves to this slot.
        ''' </summary>
        Protected Shadows Property exception() As System.Exception
            Get
                ' CType passes Nothing through and raises InvalidCastException if the slot holds a
                ' value that is not an Exception.
                Return CType(Me.GetVariableValue((18 + Me.locationsOffset)),System.Exception)
            End Get
            Set
                ' Writes to the same shifted index the getter reads, so both sides stay on the
                ' slot that Validate checked.
                Me.SetVariableValue((18 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards every argument unchanged to CompiledDataContext.GetCompiledDataContextCache.
        ''' Shadows on this Friend Shared helper means a call made through this class's name binds
        ''' here instead of to the parent's copy.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Keeps a private copy of the shift for this level's own property, then calls the parent's
        ''' SetLocationsOffset so the levels above receive the same value.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Checks that a reference list fits this scope's layout. With validateLocationCount True,
        ''' the shift is derived as count minus 19, so extra references sit in front: 20 references
        ''' give offset 1, and the check looks at index 19. The parent's Validate then checks the
        ''' earlier slots at that same shift, so the result is True only if every level matches.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            ' Only a requested count check with fewer than 19 references is rejected here. With
            ' validateLocationCount False, the count is not checked and the offset passed by the
            ' caller is used as given.
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 19))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 19)
                End If
                ' This line runs even when a child calls with False, so validating a child scope
                ' also records the count for every level above it; the constructors rely on this
                ' value.
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext11.expectedLocationsCount = 19
                ' Both the name and the type must match. Is compares Type objects by identity, so
                ' a variable declared with a subtype of Exception fails the check.
                If ((locationReferences(offset + 18).Name <> "exception")  _
                            OrElse  _
                            Not (locationReferences(offset + 18).Type Is GetType(System.Exception))) Then
                    Return false
                Else
                    ' False tells the parent to keep this offset instead of deriving its own from
                    ' its smaller expected count; with 20 references, the parent would otherwise
                    ' compute 2 instead of 1.
                    Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10.Validate(locationReferences, false, offset)
                End If
            Else
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext11; it builds the log line of id 65.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext11_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly
        
        ''' <summary>
        ''' Same role as the writable twin's field; each class in the chain keeps its own copy of
        ''' the shift.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Separate from the writable twin's count, so this class needs its own Validate run,
        ''' directly or through a child's, before its constructors compute an offset.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Derives the offset as the writable twin does, from this class's own expected count, and
        ''' passes False upward.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext11_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext11_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Leaves this level's shift at 0, so exception is read at index 18.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only, so expressions in this scope can read the caught exception's members but have
        ''' no setter to assign it.
        ''' </summary>
        Protected Shadows ReadOnly Property exception() As System.Exception
            Get
                Return CType(Me.GetVariableValue((18 + Me.locationsOffset)),System.Exception)
            End Get
        End Property
        
        ''' <summary>
        ''' The same pass-through cache helper as in the writable twin, shadowed so that this
        ''' class's name binds to it.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the shift, then passes it to TypedDataContext10_ForReadOnly so the read-only
        ''' chain uses one offset throughout.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Returns the expression as a tree after RewriteExpressionTree. Its lambda text must match
        ''' __Expr65Get exactly, or tree-based and direct evaluation would produce different
        ''' strings.
        ''' </summary>
        Friend Function __Expr65GetTree() As System.Linq.Expressions.Expression
            ' Here exception is the slot-18 variable of this catch, not the Exception of catch 10
            ' at slot 17.
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "SetTransactionStatus.xaml failed: "+exception.Message+" at Source: "+exception.Source
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        ''' <summary>
        ''' Direct evaluation, hidden from the debugger. Example: Message "Timeout" and Source
        ''' "Mail" give "SetTransactionStatus.xaml failed: Timeout at Source: Mail". A Nothing
        ''' Source adds nothing after "Source: ", but a Nothing exception throws
        ''' NullReferenceException at .Message.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr65Get() As Object
            Return "SetTransactionStatus.xaml failed: "+exception.Message+" at Source: "+exception.Source
        End Function
        
        ''' <summary>
        ''' Calls GetValueTypeValues before evaluating so values the context keeps for value-type
        ''' variables are current. No SetValueTypeValues follows, because the expression only reads.
        ''' </summary>
        Public Function ValueType___Expr65Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr65Get
        End Function
        
        ''' <summary>
        ''' Same check as the writable twin, but delegation goes to TypedDataContext10_ForReadOnly,
        ''' so the read-only chain is validated and its counts are recorded separately.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 19))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 19)
                End If
                ' This twin's count, recorded apart from the writable class's field of the same
                ' name.
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext11_ForReadOnly.expectedLocationsCount = 19
                If ((locationReferences(offset + 18).Name <> "exception")  _
                            OrElse  _
                            Not (locationReferences(offset + 18).Type Is GetType(System.Exception))) Then
                    Return false
                Else
                    ' Keeps the shift found here for the parent's checks, as in the writable twin.
                    Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.Validate(locationReferences, false, offset)
                End If
            Else
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' Data context for the final state (ids 69 and 70). It adds no variables to the 17 of
    ''' TypedDataContext2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext12
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Shift for this level; since this scope adds no slot, the value is only passed on for the
        ''' inherited variables.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 17 by Validate, the same count as the parent's, because this scope declares
        ''' nothing new.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Example: 18 locations minus 17 expected give offset 1, so every inherited variable is
        ''' read one index further on.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same rule for Location objects; exactly 17 locations give offset 0.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Leaves this level's shift at 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Pass-through to the library cache lookup, shadowed per class like the others.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Holds no slot of its own, so its copy of the shift matters only as the value handed to
        ''' TypedDataContext2.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' With no slot to check, this only applies the count rule and hands the whole layout to
        ''' TypedDataContext2.Validate. Example: 17 references with count checking give offset 0 and
        ''' reach the parent; 16 return False without reaching it.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 17))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 17)
                End If
                ' Recorded on the False path too, so a child's Validate also prepares this class
                ' for offset computation.
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12.expectedLocationsCount = 17
                Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
            Else
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext12.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext12_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Shift for the read-only chain, passed to TypedDataContext2_ForReadOnly.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This twin's own count of 17, set only by its Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Same offset rule as the writable twin, from this class's own expected count.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree form of the fault decision; its lambda must stay identical to __Expr69Get.
        ''' </summary>
        Friend Function __Expr69GetTree() As System.Linq.Expressions.Expression
            ' Without a Config (settings never loaded) any system exception faults the job.
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = Function() SystemException IsNot Nothing AndAlso (Config Is Nothing OrElse Convert.ToBoolean(Config("ShouldMarkJobAsFaulted")))
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        ''' <summary>
        ''' AndAlso and OrElse short-circuit: when SystemException is Nothing, the result is False
        ''' and Config is never read; when Config is Nothing, the result is True without a lookup.
        ''' Otherwise, a missing ShouldMarkJobAsFaulted key throws KeyNotFoundException.
        ''' Convert.ToBoolean turns "True" into True, a Nothing value into False, and text such as
        ''' "yes" into a FormatException.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr69Get() As Boolean
            Return SystemException IsNot Nothing AndAlso (Config Is Nothing OrElse Convert.ToBoolean(Config("ShouldMarkJobAsFaulted")))
        End Function
        
        ''' <summary>
        ''' Loads value-type values, then evaluates; a Boolean result needs no write-back.
        ''' </summary>
        Public Function ValueType___Expr69Get() As Boolean
            Me.GetValueTypeValues
            Return Me.__Expr69Get
        End Function
        
        ''' <summary>
        ''' Yields SystemException itself, Nothing included, as a tree; this scope has no setter
        ''' expression for it.
        ''' </summary>
        Friend Function __Expr70GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() SystemException
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        ''' <summary>
        ''' Direct read of the same variable, hidden from the debugger.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr70Get() As System.Exception
            Return SystemException
        End Function
        
        Public Function ValueType___Expr70Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr70Get
        End Function
        
        ''' <summary>
        ''' Validates the read-only chain through TypedDataContext2_ForReadOnly with the same count
        ''' rule; 20 references give offset 3.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 17))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 17)
                End If
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly.expectedLocationsCount = 17
                Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
            Else
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' Data context for the catch around closing the applications (id 71). It adds "Exception" of
    ''' type System.Exception at slot 17, on top of TypedDataContext12.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext13
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12
        
        ''' <summary>
        ''' Shift used for Exception at slot 17 and passed up to TypedDataContext12.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 18 by Validate: the 17 inherited slots plus this scope's Exception.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Example: 18 locations give offset 0 and put Exception at index 17; 19 locations give
        ''' offset 1 and index 18.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext13.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext13.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Slot 17 plus offset, the first index after the 17 inherited ones; the setter lets a
        ''' value be stored in this slot, not only read.
        ''' </summary>
        Protected Property Exception() As System.Exception
            Get
                ' CType lets Nothing through and throws InvalidCastException for a value that is
                ' not an Exception.
                Return CType(Me.GetVariableValue((17 + Me.locationsOffset)),System.Exception)
            End Get
            Set
                Me.SetVariableValue((17 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Same pass-through cache helper, bound to this class's name by Shadows.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the shift for Exception, then passes it to TypedDataContext12, which passes it
        ''' further up.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Checks index offset+17 for Exception, then TypedDataContext12 and TypedDataContext2
        ''' check their slots, all at one shift. Example: 19 references with count checking give
        ''' offset 1, so index 18 must be the Exception variable.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 18))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 18)
                End If
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext13.expectedLocationsCount = 18
                ' Name and exact type must both match; a variable named Exception with any other
                ' type makes the result False.
                If ((locationReferences(offset + 17).Name <> "Exception")  _
                            OrElse  _
                            Not (locationReferences(offset + 17).Type Is GetType(System.Exception))) Then
                    Return false
                Else
                    ' Passing False makes TypedDataContext12 keep this shift and record its own
                    ' count of 17 on the way.
                    Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12.Validate(locationReferences, false, offset)
                End If
            Else
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext13.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext13_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly
        
        ''' <summary>
        ''' Shift for this read-only level, passed to TypedDataContext12_ForReadOnly.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This twin's count of 18, set only by its own Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext13_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext13_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only view of index 17 plus offset, read by the expression that reports the closing
        ''' failure.
        ''' </summary>
        Protected ReadOnly Property Exception() As System.Exception
            Get
                Return CType(Me.GetVariableValue((17 + Me.locationsOffset)),System.Exception)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree form; keep its text identical to __Expr71Get.
        ''' </summary>
        Friend Function __Expr71GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "Applications failed to close gracefully. "+Exception.Message+" at Source: "+Exception.Source
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        ''' <summary>
        ''' Example: Message "Access is denied." and Source "App" give "Applications failed to close
        ''' gracefully. Access is denied. at Source: App". A Nothing Exception throws
        ''' NullReferenceException at .Message.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr71Get() As Object
            Return "Applications failed to close gracefully. "+Exception.Message+" at Source: "+Exception.Source
        End Function
        
        ''' <summary>
        ''' Loads value-type values first; read-only, so nothing is written back.
        ''' </summary>
        Public Function ValueType___Expr71Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr71Get
        End Function
        
        ''' <summary>
        ''' Same layout check as the writable twin, continuing through
        ''' TypedDataContext12_ForReadOnly.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 18))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 18)
                End If
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext13_ForReadOnly.expectedLocationsCount = 18
                If ((locationReferences(offset + 17).Name <> "Exception")  _
                            OrElse  _
                            Not (locationReferences(offset + 17).Type Is GetType(System.Exception))) Then
                    Return false
                Else
                    Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly.Validate(locationReferences, false, offset)
                End If
            Else
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' Data context for the initialisation state (ids 72 to 87 and 90 to 92). It adds no variables
    ''' to the 17 of TypedDataContext2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext14
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Shift for the inherited variables of this scope, handed up to TypedDataContext2.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 17 by Validate; this scope declares no variable of its own.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Example: 17 references give offset 0; 18 give offset 1, moving every inherited read one
        ''' index on.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Tree for SystemException; together with __Expr73Set, this expression can be written to,
        ''' not only read.
        ''' </summary>
        Friend Function __Expr73GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() SystemException
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        ''' <summary>
        ''' Getter half of the pair, hidden from the debugger.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr73Get() As System.Exception
            Return SystemException
        End Function
        
        Public Function ValueType___Expr73Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr73Get
        End Function
        
        ''' <summary>
        ''' Assigns the given exception, Nothing included, to SystemException.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr73Set(ByVal value As System.Exception)
            SystemException = value
        End Sub
        
        ''' <summary>
        ''' Order matters: GetValueTypeValues loads the current values, the assignment runs, and
        ''' SetValueTypeValues writes the context's values back, so a change kept in a field is not
        ''' left only inside this object.
        ''' </summary>
        Public Sub ValueType___Expr73Set(ByVal value As System.Exception)
            Me.GetValueTypeValues
            Me.__Expr73Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' AssetValue is typed Object, so any value, Nothing included, is stored as given with no
        ''' conversion.
        ''' </summary>
        Friend Function __Expr76GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() AssetValue
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr76Get() As Object
            Return AssetValue
        End Function
        
        Public Function ValueType___Expr76Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr76Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr76Set(ByVal value As Object)
            AssetValue = value
        End Sub
        
        ''' <summary>
        ''' Same load, assign and write-back order as for SystemException.
        ''' </summary>
        Public Sub ValueType___Expr76Set(ByVal value As Object)
            Me.GetValueTypeValues
            Me.__Expr76Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Config holds a Dictionary(Of String, Object). Assigning replaces the whole reference,
        ''' and the read-only twin's expressions read keys from whichever dictionary is stored.
        ''' </summary>
        Friend Function __Expr77GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.Generic.Dictionary(Of String, Object))) = Function() Config
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr77Get() As System.Collections.Generic.Dictionary(Of String, Object)
            Return Config
        End Function
        
        Public Function ValueType___Expr77Get() As System.Collections.Generic.Dictionary(Of String, Object)
            Me.GetValueTypeValues
            Return Me.__Expr77Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr77Set(ByVal value As System.Collections.Generic.Dictionary(Of String, Object))
            Config = value
        End Sub
        
        ''' <summary>
        ''' Same load, assign and write-back order.
        ''' </summary>
        Public Sub ValueType___Expr77Set(ByVal value As System.Collections.Generic.Dictionary(Of String, Object))
            Me.GetValueTypeValues
            Me.__Expr77Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' AcmeBrowser holds a UiPath.Core.Browser; the getter and setter pair makes it assignable
        ''' from this scope.
        ''' </summary>
        Friend Function __Expr85GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser)) = Function() AcmeBrowser
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr85Get() As UiPath.Core.Browser
            Return AcmeBrowser
        End Function
        
        Public Function ValueType___Expr85Get() As UiPath.Core.Browser
            Me.GetValueTypeValues
            Return Me.__Expr85Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr85Set(ByVal value As UiPath.Core.Browser)
            AcmeBrowser = value
        End Sub
        
        ''' <summary>
        ''' Same load, assign and write-back order.
        ''' </summary>
        Public Sub ValueType___Expr85Set(ByVal value As UiPath.Core.Browser)
            Me.GetValueTypeValues
            Me.__Expr85Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' SHABrowser, another Browser variable, made readable and assignable in the same way.
        ''' </summary>
        Friend Function __Expr86GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser)) = Function() SHABrowser
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr86Get() As UiPath.Core.Browser
            Return SHABrowser
        End Function
        
        Public Function ValueType___Expr86Get() As UiPath.Core.Browser
            Me.GetValueTypeValues
            Return Me.__Expr86Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr86Set(ByVal value As UiPath.Core.Browser)
            SHABrowser = value
        End Sub
        
        Public Sub ValueType___Expr86Set(ByVal value As UiPath.Core.Browser)
            Me.GetValueTypeValues
            Me.__Expr86Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' WIList holds an array of DataRow; assigning replaces the array reference, not the rows
        ''' inside it.
        ''' </summary>
        Friend Function __Expr87GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataRow())) = Function() WIList
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr87Get() As System.Data.DataRow()
            Return WIList
        End Function
        
        Public Function ValueType___Expr87Get() As System.Data.DataRow()
            Me.GetValueTypeValues
            Return Me.__Expr87Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr87Set(ByVal value As System.Data.DataRow())
            WIList = value
        End Sub
        
        ''' <summary>
        ''' Same load, assign and write-back order.
        ''' </summary>
        Public Sub ValueType___Expr87Set(ByVal value As System.Data.DataRow())
            Me.GetValueTypeValues
            Me.__Expr87Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Applies the count rule and hands the whole layout to TypedDataContext2.Validate at the
        ''' derived shift.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 17))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 17)
                End If
                ' Recorded on the False path too, so Validate on TypedDataContext15 also prepares
                ' this class.
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14.expectedLocationsCount = 17
                Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
            Else
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext14.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext14_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Shift for the read-only chain of this scope.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This twin's count of 17, set only by its Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Always yields Nothing typed as System.Exception; used as the source of an assignment, it
        ''' sets the target to Nothing.
        ''' </summary>
        Friend Function __Expr72GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() Nothing
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr72Get() As System.Exception
            Return Nothing
        End Function
        
        Public Function ValueType___Expr72Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr72Get
        End Function
        
        ''' <summary>
        ''' True only while no dictionary has been assigned to Config; an empty dictionary still
        ''' counts as assigned and gives False.
        ''' </summary>
        Friend Function __Expr74GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = Function() Config is Nothing
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr74Get() As Boolean
            Return Config is Nothing
        End Function
        
        Public Function ValueType___Expr74Get() As Boolean
            Me.GetValueTypeValues
            Return Me.__Expr74Get
        End Function
        
        ''' <summary>
        ''' Reads the primary screen bounds at each evaluation, not any workflow variable. Example:
        ''' 1920 by 1080 gives "The primary screen resolution is: 1920 x 1080", with the numbers
        ''' written by Integer.ToString with no format.
        ''' </summary>
        Friend Function __Expr75GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "The primary screen resolution is: "+Screen.PrimaryScreen.Bounds.Width.ToString+" x "+ Screen.PrimaryScreen.Bounds.Height.ToString
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr75Get() As Object
            Return "The primary screen resolution is: "+Screen.PrimaryScreen.Bounds.Width.ToString+" x "+ Screen.PrimaryScreen.Bounds.Height.ToString
        End Function
        
        Public Function ValueType___Expr75Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr75Get
        End Function
        
        ''' <summary>
        ''' Returns a new two-element array on every call, so a caller that changes it does not
        ''' affect later evaluations.
        ''' </summary>
        Friend Function __Expr78GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of String())) = Function() {"Settings", "Constants"}
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr78Get() As String()
            Return {"Settings", "Constants"}
        End Function
        
        Public Function ValueType___Expr78Get() As String()
            Me.GetValueTypeValues
            Return Me.__Expr78Get
        End Function
        
        ''' <summary>
        ''' Looks up a key in Config: a missing key raises KeyNotFoundException, and a Nothing value
        ''' raises NullReferenceException at ToString, so the key must be present and set.
        ''' </summary>
        Friend Function __Expr79GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Config("logF_BusinessProcessName").ToString
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr79Get() As String
            Return Config("logF_BusinessProcessName").ToString
        End Function
        
        Public Function ValueType___Expr79Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr79Get
        End Function
        
        ''' <summary>
        ''' Tree form of the retry-limit test; keep its text identical to __Expr80Get.
        ''' </summary>
        Friend Function __Expr80GetTree() As System.Linq.Expressions.Expression
            ' ConsecutiveSystemExceptions is the Integer field that GetValueTypeValues fills first.
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = Function() Cint(Config("MaxConsecutiveSystemExceptions"))>0 AndAlso ConsecutiveSystemExceptions>=Cint(Config("MaxConsecutiveSystemExceptions"))
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        ''' <summary>
        ''' Example: a limit of 3 with ConsecutiveSystemExceptions at 3 gives True, and at 2 gives
        ''' False. A limit of 0 or less gives False at once, without comparing the count. CInt
        ''' converts the stored Object, so text like "3" works, but non-numeric text throws
        ''' InvalidCastException.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr80Get() As Boolean
            Return Cint(Config("MaxConsecutiveSystemExceptions"))>0 AndAlso ConsecutiveSystemExceptions>=Cint(Config("MaxConsecutiveSystemExceptions"))
        End Function
        
        Public Function ValueType___Expr80Get() As Boolean
            Me.GetValueTypeValues
            Return Me.__Expr80Get
        End Function
        
        ''' <summary>
        ''' Creates, but does not throw, a new Exception that joins the configured text and the next
        ''' retry number. Example: "Too many errors." with ConsecutiveSystemExceptions at 2 gives
        ''' "Too many errors. Consecutive retry number: 3".
        ''' </summary>
        Friend Function __Expr81GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() new Exception(Config("ExceptionMessage_ConsecutiveErrors").ToString + " Consecutive retry number: " + (ConsecutiveSystemExceptions+1).ToString)
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        ''' <summary>
        ''' A missing message key throws KeyNotFoundException, and ConsecutiveSystemExceptions + 1
        ''' at Integer.MaxValue throws OverflowException, since Visual Basic checks integer overflow
        ''' by default.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr81Get() As System.Exception
            Return new Exception(Config("ExceptionMessage_ConsecutiveErrors").ToString + " Consecutive retry number: " + (ConsecutiveSystemExceptions+1).ToString)
        End Function
        
        Public Function ValueType___Expr81Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr81Get
        End Function
        
        ''' <summary>
        ''' Reads AssetValue only; the writable twin's Expr76 covers assigning it.
        ''' </summary>
        Friend Function __Expr82GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() AssetValue
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr82Get() As Object
            Return AssetValue
        End Function
        
        Public Function ValueType___Expr82Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr82Get
        End Function
        
        ''' <summary>
        ''' Returns the DataTable reference itself, so whatever receives it sees later changes to
        ''' the same table.
        ''' </summary>
        Friend Function __Expr83GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataTable)) = Function() dt_TransactionData
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr83Get() As System.Data.DataTable
            Return dt_TransactionData
        End Function
        
        Public Function ValueType___Expr83Get() As System.Data.DataTable
            Me.GetValueTypeValues
            Return Me.__Expr83Get
        End Function
        
        ''' <summary>
        ''' Returns the Config reference itself, Nothing included, with no lookup.
        ''' </summary>
        Friend Function __Expr84GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.Generic.Dictionary(Of String, Object))) = Function() Config
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr84Get() As System.Collections.Generic.Dictionary(Of String, Object)
            Return Config
        End Function
        
        Public Function ValueType___Expr84Get() As System.Collections.Generic.Dictionary(Of String, Object)
            Me.GetValueTypeValues
            Return Me.__Expr84Get
        End Function
        
        ''' <summary>
        ''' True when no system exception is recorded; the exact complement of __Expr91Get, so
        ''' exactly one of the two holds.
        ''' </summary>
        Friend Function __Expr90GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = Function() SystemException is Nothing
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr90Get() As Boolean
            Return SystemException is Nothing
        End Function
        
        Public Function ValueType___Expr90Get() As Boolean
            Me.GetValueTypeValues
            Return Me.__Expr90Get
        End Function
        
        ''' <summary>
        ''' True whenever SystemException holds any exception; this is the case in which __Expr92Get
        ''' can read its members.
        ''' </summary>
        Friend Function __Expr91GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = Function() SystemException isNot Nothing
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr91Get() As Boolean
            Return SystemException isNot Nothing
        End Function
        
        Public Function ValueType___Expr91Get() As Boolean
            Me.GetValueTypeValues
            Return Me.__Expr91Get
        End Function
        
        ''' <summary>
        ''' Example: Message "Login failed" and Source "Init" give "System exception at
        ''' initialization: Login failed at Source: Init". When SystemException is Nothing, reading
        ''' .Message throws NullReferenceException.
        ''' </summary>
        Friend Function __Expr92GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "System exception at initialization: " + SystemException.Message + " at Source: " + SystemException.Source
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr92Get() As Object
            Return "System exception at initialization: " + SystemException.Message + " at Source: " + SystemException.Source
        End Function
        
        Public Function ValueType___Expr92Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr92Get
        End Function
        
        ''' <summary>
        ''' Validates this read-only scope through TypedDataContext2_ForReadOnly with the count rule
        ''' of 17.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 17))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 17)
                End If
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.expectedLocationsCount = 17
                Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
            Else
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' Data context for the catch of the initialisation state (ids 88 and 89). It adds "Exception" of
    ''' type System.Exception at slot 17, on top of TypedDataContext14.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext15
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14
        
        ''' <summary>
        ''' Shift for Exception at slot 17 and, through SetLocationsOffset, for the inherited
        ''' variables.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 18 by Validate: the 17 inherited slots plus Exception.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Example: 19 locations minus 18 give offset 1, so Exception is read at index 18 and the
        ''' inherited variables shift by one too.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Slot 17 plus offset holds the caught exception, placed after the 17 slots inherited
        ''' through TypedDataContext14.
        ''' </summary>
        Protected Property Exception() As System.Exception
            Get
                Return CType(Me.GetVariableValue((17 + Me.locationsOffset)),System.Exception)
            End Get
            Set
                Me.SetVariableValue((17 + Me.locationsOffset), value)
            End Set
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Makes SystemException, declared higher up the chain, assignable from this catch scope,
        ''' where Exception at index 17 is also in reach.
        ''' </summary>
        Friend Function __Expr89GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() SystemException
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr89Get() As System.Exception
            Return SystemException
        End Function
        
        Public Function ValueType___Expr89Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr89Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr89Set(ByVal value As System.Exception)
            SystemException = value
        End Sub
        
        ''' <summary>
        ''' Same load, assign and write-back order as the other setters.
        ''' </summary>
        Public Sub ValueType___Expr89Set(ByVal value As System.Exception)
            Me.GetValueTypeValues
            Me.__Expr89Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Example: 19 references with count checking give offset 1; index 18 must hold Exception,
        ''' and then TypedDataContext14 and TypedDataContext2 check the rest at offset 1.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 18))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 18)
                End If
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15.expectedLocationsCount = 18
                If ((locationReferences(offset + 17).Name <> "Exception")  _
                            OrElse  _
                            Not (locationReferences(offset + 17).Type Is GetType(System.Exception))) Then
                    Return false
                Else
                    ' TypedDataContext14 records its own count of 17 on this call, so its
                    ' constructors can compute offsets afterwards.
                    Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14.Validate(locationReferences, false, offset)
                End If
            Else
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only twin of TypedDataContext15.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext15_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly
        
        ''' <summary>
        ''' Shift for the read-only chain, passed to TypedDataContext14_ForReadOnly.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' This twin's count of 18, set only by its Validate.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Read-only view of the caught exception; this scope's expressions can read it but not
        ''' assign it.
        ''' </summary>
        Protected ReadOnly Property Exception() As System.Exception
            Get
                Return CType(Me.GetVariableValue((17 + Me.locationsOffset)),System.Exception)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Yields the exception at index 17 plus offset, not SystemException; a Nothing slot yields
        ''' Nothing without throwing.
        ''' </summary>
        Friend Function __Expr88GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() Exception
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        ''' <summary>
        ''' Direct read of the same slot, hidden from the debugger.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr88Get() As System.Exception
            Return Exception
        End Function
        
        Public Function ValueType___Expr88Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr88Get
        End Function
        
        ''' <summary>
        ''' Same check as the writable twin, continuing through TypedDataContext14_ForReadOnly and
        ''' TypedDataContext2_ForReadOnly at one shift.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 18))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 18)
                End If
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15_ForReadOnly.expectedLocationsCount = 18
                If ((locationReferences(offset + 17).Name <> "Exception")  _
                            OrElse  _
                            Not (locationReferences(offset + 17).Type Is GetType(System.Exception))) Then
                    Return false
                Else
                    Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locationReferences, false, offset)
                End If
            Else
                Return false
            End If
        End Function
    End Class
    
End Class
