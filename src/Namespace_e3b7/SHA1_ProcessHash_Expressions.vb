' Runs the eight compiled expressions of one workflow step: CanExecuteExpression maps an
' expression's text, requested type and reference flag to an id from 0 to 7, and InvokeExpression
' or GetExpressionTreeForExpression then acts on that id. Nested context classes read the step's
' arguments from the tail of the location list, with TypedDataContext2 adding ContextTarget after
' the three of TypedDataContext1, and each has a setter-free ForReadOnly twin. Validate stores a
' shared expected count per class, and the constructors subtract it from the list length, so it
' must run for a class before offsets are computed. The activity-context InvokeExpression caches
' contexts in a four-slot array, while the Location overload builds one per call.
Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.Linq.Expressions

''' <summary>
''' Compiled form of the eight expressions of the hashing step. An expression id from 0 to 7 ties
''' together CanExecuteExpression, both InvokeExpression overloads and
''' GetExpressionTreeForExpression. Renumbering one place without the others runs the wrong
''' expression or casts a context to the wrong type.
''' </summary>
Public Class SHA1_ProcessHash_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

    ''' <summary>
    ''' Kept for the life of this object and passed to every cache lookup.
    ''' </summary>
    Private rootActivity As Activity
#Disable Warning BC42105,BC42106
    ''' <summary>
    ''' Starts as Nothing and is filled by the first call to the activity-context InvokeExpression.
    ''' It is kept as an opaque Object and handed back unchanged to every
    ''' GetCompiledDataContextCacheHelper call, so the cache lookups for this root all share the
    ''' same value.
    ''' </summary>
    Private dataContextActivities As Object
#Enable Warning BC42105,BC42106
    ''' <summary>
    ''' Never changed after construction, so every lookup uses the implementation view of the root.
    ''' </summary>
    Private forImplementation As Boolean = True

    ''' <summary>
    ''' The root passed here is what every cache lookup and every GetLocation call in
    ''' InvokeExpression receives, so one instance of this class serves one root activity.
    ''' </summary>
    Public Sub New(ByVal rootActivity As Activity)
        ' A null root is rejected here; otherwise it would only fail later inside the cache
        ' lookups.
        If rootActivity Is Nothing Then
            Throw New ArgumentNullException("rootActivity")
        End If

        Me.rootActivity = rootActivity
    End Sub

    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' The text "VB" tells the caller that the expression texts matched in
        ' CanExecuteExpression, such as the quoted string literals and the LogLevel member name,
        ' are Visual Basic source text.
        Return "VB"
    End Function

    ''' <summary>
    ''' Bottom of the writable context chain. It declares no argument properties and only carries
    ''' its own offset copy, the shared expected count and the static helpers that the outer root
    ''' class uses.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_ProcessHash_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Each class in the chain has its own private copy of this field. The derived
        ''' SetLocationsOffset methods push one value down so that all copies agree.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Set only by Validate, and the constructors read it, so they rely on Validate having run
        ''' for this class earlier in the process. While it is still 0, the computed offset equals
        ''' the full location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Every derived constructor calls this with computelocationsOffset False, and
        ''' InvokeExpression never builds this class directly, so the offset subtraction here only
        ''' runs if someone constructs TypedDataContext0 itself.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' This base constructor ties the context to the activity context, which later
            ' GetVariableValue and SetVariableValue calls use to reach the values of the listed
            ' locations.
            MyBase.New(locations, activityContext)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Used on the path of the InvokeExpression overload that receives concrete Location
        ''' objects and no activity context. The offset rule is the same as in the other
        ''' constructor.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Takes references only and never computes an offset, so the offset field stays 0.
        ''' GetExpressionTreeForExpression builds its contexts through this constructor.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

#Disable Warning BC42105,BC42106
        ''' <summary>
        ''' The outer root class does not derive from CompiledDataContext, so it reaches this static
        ''' member through a nested class that does. The result is the opaque value stored in
        ''' dataContextActivities.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Forwards all five arguments unchanged. InvokeExpression passes a count of 4 and then
        ''' indexes slots 0 to 3 of the returned array, filling empty slots itself.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
#Enable Warning BC42105,BC42106

        ''' <summary>
        ''' End of the offset chain: it sets only this level's private copy and calls no further
        ''' base method, because CompiledDataContext has no such field.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Accepts any list and records an expected count of zero, since this level reads no
        ''' variables. The derived Validate methods call it last with validateLocationCount False.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 0 Then
                    Return False
                End If
            End If
            expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Bottom of the read-only chain, mirroring TypedDataContext0 member for member. Keeping the
    ''' two chains separate lets ForReadOnly contexts expose getters only while sharing the same
    ''' offset logic.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_ProcessHash_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' This level's own copy of the offset. The ForReadOnly1 and ForReadOnly2
        ''' SetLocationsOffset methods push their value down into it, so it holds the same number as
        ''' theirs.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Written as 0 by this class's Validate, and read by the constructors below when
        ''' computelocationsOffset is True.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Derived read-only constructors pass False here, so this level never computes its own
        ''' offset when built through InvokeExpression.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Location-based twin of the constructor above, reached from the activity-free
        ''' InvokeExpression overload through the derived read-only classes.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Reference-only construction without an offset, used by GetExpressionTreeForExpression
        ''' through the derived read-only classes.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

#Disable Warning BC42105,BC42106
        ''' <summary>
        ''' This is the helper InvokeExpression calls, once per root object, to fill
        ''' dataContextActivities before any cache lookup.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Same forwarding as the writable chain's helper. Which class's helper is called does not
        ''' change the arguments passed to GetCompiledDataContextCache.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
#Enable Warning BC42105,BC42106

        ''' <summary>
        ''' End of the read-only offset chain, so it sets only this field and calls no base method.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Reached from TypedDataContext1_ForReadOnly.Validate with validateLocationCount False, so
        ''' the count check is skipped and only the expected count of 0 is recorded.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 0 Then
                    Return False
                End If
            End If
            expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Writable context that exposes the three arguments, at offsets 0, 1 and 2 from the tail of
    ''' the list, as properties with setters. Expression 2, the io_SHABrowser reference, runs on it.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_ProcessHash_Expressions_TypedDataContext1
        Inherits SHA1_ProcessHash_Expressions_TypedDataContext0

        ''' <summary>
        ''' The three argument properties below read this level's copy rather than the base copy.
        ''' SetLocationsOffset keeps both copies equal.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Set to 3 by this class's Validate, which also runs when TypedDataContext2.Validate
        ''' chains down. The constructors subtract it from the location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            ' The base is built with False so it does not compute an offset from its own expected
            ' count of 0. The offset computed below is pushed down to it through
            ' SetLocationsOffset.
            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                ' For example, with 5 locations and an expected count of 3, the offset is 2.
                ' io_SHABrowser is then read from index 2, out_HashResult from 3 and
                ' in_HashFormula from 4.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same offset rule as the constructor above, for concrete Location lists. The base is
        ''' again built with False so that only this level's subtraction applies.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Offset stays 0 here. The lambda built by __Expr2GetTree captures this object, so
        ''' whatever it reads goes through this zero offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Slot offset plus 0 of the location list. Both the getter and the setter depend on
        ''' locationsOffset having been pushed in by a constructor.
        ''' </summary>
        Protected Property io_SHABrowser() As UiPath.Core.Browser
            Get
                ' Validate has already checked the declared type of this slot, and a Nothing value
                ' comes back as Nothing.
                Return CType(Me.GetVariableValue(0 + locationsOffset), UiPath.Core.Browser)
            End Get
            Set(ByVal value As UiPath.Core.Browser)
                ' The write path used by __Expr2Set when the caller assigns through the location
                ' returned for expression 2.
                Me.SetVariableValue(0 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot offset plus 1. TypedDataContext2 inherits this property and reads and writes it for
        ''' expression 5.
        ''' </summary>
        Protected Property out_HashResult() As System.String
            Get
                Return CType(Me.GetVariableValue(1 + locationsOffset), System.String)
            End Get
            Set(ByVal value As System.String)
                ' A String value is stored in the same slot that the getter reads, so a write
                ' followed by a read on one context returns the written text.
                Me.SetVariableValue(1 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot offset plus 2, the last of the three argument slots checked by Validate.
        ''' </summary>
        Protected Property in_HashFormula() As System.String
            Get
                Return CType(Me.GetVariableValue(2 + locationsOffset), System.String)
            End Get
            Set(ByVal value As System.String)
                Me.SetVariableValue(2 + locationsOffset, value)
            End Set
        End Property

#Disable Warning BC42105,BC42106
        ''' <summary>
        ''' Shadows keeps the base helper from being called through this class name.
        ''' InvokeExpression uses this one for id 2, with the same forwarded arguments.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
#Enable Warning BC42105,BC42106

        ''' <summary>
        ''' This Shadows the base method, so each level's private field is set by its own method,
        ''' and the MyBase call sets the next field down. Without that call, the base copies of the
        ''' offset would stay at 0.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Builds a lambda that reads io_SHABrowser through this object. The getter is found by its
        ''' compiled name with NonPublic binding because the property is Protected. Renaming the
        ''' property without this string makes GetMethod return Nothing, and Expression.Property
        ''' then throws.
        ''' </summary>
        Friend Function __Expr2GetTree() As Expression
            Dim exprTree As Expression = Nothing
            Dim targetExpr As System.Linq.Expressions.Expression = Nothing
            ' The tree embeds this context object as a constant, so the lambda reads io_SHABrowser
            ' through this instance and its offset, not through a parameter.
            targetExpr = System.Linq.Expressions.Expression.Constant(Me)
            Dim propertyExpression As System.Linq.Expressions.MemberExpression
            propertyExpression = System.Linq.Expressions.Expression.Property(targetExpr, GetType(SHA1_ProcessHash_Expressions_TypedDataContext1).GetMethod("get_io_SHABrowser", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance), Nothing, System.Type.EmptyTypes, Nothing))
            ' A parameterless Func returning Browser, matching the type that CanExecuteExpression
            ' requires for ids 2 and 3.
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(propertyExpression)
            ' The tree is passed through the inherited RewriteExpressionTree, and its result is
            ' what GetExpressionTreeForExpression hands back for id 2.
            Return RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr2Get() As UiPath.Core.Browser
            ' Plain read of the argument. DebuggerHidden keeps the debugger from stopping inside
            ' this one-line body.
            Return Me.io_SHABrowser
        End Function

        ''' <summary>
        ''' Runs the inherited GetValueTypeValues before the read. Every ValueType wrapper in this
        ''' file follows this shape, and InvokeExpression calls only the wrappers, never the bare
        ''' methods.
        ''' </summary>
        Public Function ValueType___Expr2Get() As UiPath.Core.Browser
            GetValueTypeValues()
            Return __Expr2Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr2Set(ByVal value As UiPath.Core.Browser)
            ' Plain write, wrapped by ValueType___Expr2Set. This is the setter delegate that
            ' GetLocation receives for id 2.
            Me.io_SHABrowser = value
        End Sub

        Public Sub ValueType___Expr2Set(ByVal value As UiPath.Core.Browser)
            ' The read step runs before the assignment, and SetValueTypeValues runs after it; the
            ' three calls stay in this order.
            GetValueTypeValues()
            __Expr2Set(value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Matches the three arguments by name and declared type against the tail of the list, then
        ''' chains to the base. When validateLocationCount is True, the passed offset is ignored and
        ''' recomputed. For example, 7 locations give offset 4, so indices 4, 5 and 6 must be
        ''' io_SHABrowser, out_HashResult and in_HashFormula.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' When this is False, the caller's offset is used as given, which is how
            ' TypedDataContext2.Validate makes these three checks start at the same tail position
            ' it computed.
            If validateLocationCount Then
                ' With fewer than three locations, the indexing below would go out of range, so
                ' this returns False first.
                If locationReferences.Count < 3 Then
                    Return False
                End If
                ' For example, 4 locations give offset 1, so indices 1, 2 and 3 are checked. Any
                ' earlier entries in the list belong to outer scopes and are not examined.
                offset = locationReferences.Count - 3
            End If
            ' This is written before the name checks, so it is set even when a check below returns
            ' False.
            expectedLocationsCount = 3
            ' Both the name and the declared type must match. A slot named io_SHABrowser with any
            ' type other than Browser fails the check.
            If locationReferences(offset + 0).Name <> "io_SHABrowser" OrElse locationReferences(offset + 0).Type <> GetType(UiPath.Core.Browser) Then
                Return False
            End If
            If locationReferences(offset + 1).Name <> "out_HashResult" OrElse locationReferences(offset + 1).Type <> GetType(System.String) Then
                Return False
            End If
            If locationReferences(offset + 2).Name <> "in_HashFormula" OrElse locationReferences(offset + 2).Type <> GetType(System.String) Then
                Return False
            End If
            ' False tells the base not to recompute the offset from its own count.
            Return SHA1_ProcessHash_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext1, holding expressions 0, 1, 3, 6 and 7. Ids 0, 1, 6 and 7
    ''' read no locations at all but still run on this cached context.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly
        Inherits SHA1_ProcessHash_Expressions_TypedDataContext0_ForReadOnly

        ''' <summary>
        ''' This level's own offset copy, read by the three getters below and kept equal to the base
        ''' copy by SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Set to 3 by this class's Validate. It is also set when
        ''' TypedDataContext2_ForReadOnly.Validate chains down into that method.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' The base is built with False so that only this level's count of 3 decides the offset.
        ''' With 3 locations the offset is 0, and with 8 it is 5.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Concrete-Location version used by the InvokeExpression overload without an activity
        ''' context. It applies the same subtraction.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Reference-only, offset 0, used by GetExpressionTreeForExpression for ids 0, 1, 3, 6 and
        ''' 7.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' ReadOnly, so expressions built on this context cannot assign the argument.
        ''' </summary>
        Protected ReadOnly Property io_SHABrowser() As UiPath.Core.Browser
            Get
                ' Same slot as the writable io_SHABrowser, offset plus 0, but with no setter,
                ' which matches id 3 being matched only when isReference is False.
                Return CType(Me.GetVariableValue(0 + locationsOffset), UiPath.Core.Browser)
            End Get
        End Property

        ''' <summary>
        ''' Slot offset plus 1. No expression in this class reads it, but Validate still checks the
        ''' slot's name and type.
        ''' </summary>
        Protected ReadOnly Property out_HashResult() As System.String
            Get
                Return CType(Me.GetVariableValue(1 + locationsOffset), System.String)
            End Get
        End Property

        ''' <summary>
        ''' Slot offset plus 2. TypedDataContext2_ForReadOnly reads this inherited property for
        ''' expression 4.
        ''' </summary>
        Protected ReadOnly Property in_HashFormula() As System.String
            Get
                Return CType(Me.GetVariableValue(2 + locationsOffset), System.String)
            End Get
        End Property

#Disable Warning BC42105,BC42106
        ''' <summary>
        ''' InvokeExpression reaches the cache through this helper for ids 0, 1, 3, 6 and 7, all of
        ''' which share slot 0.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
#Enable Warning BC42105,BC42106

        ''' <summary>
        ''' Pushes the value into ForReadOnly0's field as well, so both copies in the read-only
        ''' chain hold one offset.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' The string constant is converted to Object because CanExecuteExpression matches the
        ''' message expression with type Object.
        ''' </summary>
        Friend Function __Expr0GetTree() As Expression
            ' The lambda body is only a converted constant, and it does not read this context's
            ' locations.
            Dim exprTree As Expression = Nothing
            Dim tempConvertExpression As UnaryExpression
            tempConvertExpression = System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("SHA1_ProcessHash yapılıyor...", GetType(String)), GetType(Object))
            ' Func(Of Object) matches the Object type that CanExecuteExpression requires for id 0.
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(tempConvertExpression)
            Return RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr0Get() As Object
            ' Must equal the text matched for id 0 in CanExecuteExpression, without the
            ' surrounding quotes.
            Return "SHA1_ProcessHash yapılıyor..."
        End Function

        ''' <summary>
        ''' GetValueTypeValues runs even though the result is a literal, keeping the same call shape
        ''' as every other read wrapper.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Object
            GetValueTypeValues()
            Return __Expr0Get()
        End Function

        ''' <summary>
        ''' Builds a constant lambda with no conversion, because the requested type for id 1 is
        ''' LogLevel itself rather than Object.
        ''' </summary>
        Friend Function __Expr1GetTree() As Expression
            Dim exprTree As Expression = Nothing
            Dim tempConstantExpression As ConstantExpression
            ' The constant is typed as LogLevel, so the Func(Of LogLevel) lambda below needs no
            ' Convert node.
            tempConstantExpression = System.Linq.Expressions.Expression.Constant(UiPath.Core.Activities.LogLevel.Info, GetType(UiPath.Core.Activities.LogLevel))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Activities.LogLevel))(tempConstantExpression)
            Return RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr1Get() As UiPath.Core.Activities.LogLevel
            ' Returns the same member that the expression text for id 1 names, so the tree and the
            ' direct call give the same value.
            Return UiPath.Core.Activities.LogLevel.Info
        End Function

        ''' <summary>
        ''' Read wrapper that InvokeExpression calls for id 1, with the usual GetValueTypeValues
        ''' call before the value.
        ''' </summary>
        Public Function ValueType___Expr1Get() As UiPath.Core.Activities.LogLevel
            GetValueTypeValues()
            Return __Expr1Get()
        End Function

        ''' <summary>
        ''' Value form of io_SHABrowser, used when the argument is read but not assigned. It pairs
        ''' with id 3, where id 2 is the reference form.
        ''' </summary>
        Friend Function __Expr3GetTree() As Expression
            Dim exprTree As Expression = Nothing
            Dim targetExpr As System.Linq.Expressions.Expression = Nothing
            targetExpr = System.Linq.Expressions.Expression.Constant(Me)
            Dim propertyExpression As System.Linq.Expressions.MemberExpression
            ' The getter is looked up on this read-only class, which declares its own
            ' io_SHABrowser.
            propertyExpression = System.Linq.Expressions.Expression.Property(targetExpr, GetType(SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_io_SHABrowser", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance), Nothing, System.Type.EmptyTypes, Nothing))
            ' Func(Of Browser), the same shape as the tree for id 2, but no setter ever
            ' accompanies it.
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(propertyExpression)
            Return RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr3Get() As UiPath.Core.Browser
            ' Reads through this class's own getter and offset, not through the writable class.
            Return Me.io_SHABrowser
        End Function

        ''' <summary>
        ''' Called by both InvokeExpression overloads for id 3, and it returns the Browser value
        ''' itself rather than a location.
        ''' </summary>
        Public Function ValueType___Expr3Get() As UiPath.Core.Browser
            GetValueTypeValues()
            Return __Expr3Get()
        End Function

        ''' <summary>
        ''' Same shape as __Expr0GetTree, with the second message literal wrapped in a Convert to
        ''' Object.
        ''' </summary>
        Friend Function __Expr6GetTree() As Expression
            Dim exprTree As Expression = Nothing
            Dim tempConvertExpression As UnaryExpression
            tempConvertExpression = System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("SHA1_ProcessHash yapıldı.", GetType(String)), GetType(Object))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(tempConvertExpression)
            Return RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr6Get() As Object
            ' Must equal the text matched for id 6 in CanExecuteExpression, without the
            ' surrounding quotes.
            Return "SHA1_ProcessHash yapıldı."
        End Function

        ''' <summary>
        ''' Read wrapper for id 6, called from both InvokeExpression overloads.
        ''' </summary>
        Public Function ValueType___Expr6Get() As Object
            GetValueTypeValues()
            Return __Expr6Get()
        End Function

        ''' <summary>
        ''' Identical in body to __Expr1GetTree, because ids 1 and 7 share the same text and type.
        ''' </summary>
        Friend Function __Expr7GetTree() As Expression
            Dim exprTree As Expression = Nothing
            Dim tempConstantExpression As ConstantExpression
            tempConstantExpression = System.Linq.Expressions.Expression.Constant(UiPath.Core.Activities.LogLevel.Info, GetType(UiPath.Core.Activities.LogLevel))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Activities.LogLevel))(tempConstantExpression)
            Return RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr7Get() As UiPath.Core.Activities.LogLevel
            ' Returns the same LogLevel member as __Expr1Get.
            Return UiPath.Core.Activities.LogLevel.Info
        End Function

        ''' <summary>
        ''' Read wrapper that InvokeExpression calls for id 7.
        ''' </summary>
        Public Function ValueType___Expr7Get() As UiPath.Core.Activities.LogLevel
            GetValueTypeValues()
            Return __Expr7Get()
        End Function

        ''' <summary>
        ''' Mirrors TypedDataContext1.Validate but writes this class's shared count, so the
        ''' read-only constructors see 3 only after this method has run.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 3 Then
                    Return False
                End If
                ' For example, 3 locations give offset 0, and 6 locations give offset 3.
                offset = locationReferences.Count - 3
            End If
            expectedLocationsCount = 3
            ' The same three name and type checks as the writable chain, so a list accepted by one
            ' chain is accepted by the other.
            If locationReferences(offset + 0).Name <> "io_SHABrowser" OrElse locationReferences(offset + 0).Type <> GetType(UiPath.Core.Browser) Then
                Return False
            End If
            If locationReferences(offset + 1).Name <> "out_HashResult" OrElse locationReferences(offset + 1).Type <> GetType(System.String) Then
                Return False
            End If
            If locationReferences(offset + 2).Name <> "in_HashFormula" OrElse locationReferences(offset + 2).Type <> GetType(System.String) Then
                Return False
            End If
            ' Chains to the read-only base with False, which only records that class's count of 0.
            Return SHA1_ProcessHash_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Writable context that adds ContextTarget at slot offset plus 3 on top of the three inherited
    ''' arguments. Expression 5, the out_HashResult reference, runs on it.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_ProcessHash_Expressions_TypedDataContext2
        Inherits SHA1_ProcessHash_Expressions_TypedDataContext1

        ''' <summary>
        ''' Offset copy read by ContextTarget. SetLocationsOffset also pushes it into
        ''' TypedDataContext1 and TypedDataContext0, so the inherited argument properties use the
        ''' same value.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Set to 4 by this class's Validate, so a context for this class expects one more slot
        ''' than TypedDataContext1.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                ' For example, with 6 locations the offset is 6 - 4 = 2. ContextTarget is then
                ' index 5, and the three arguments are indices 2 to 4 through the inherited
                ' properties.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Location-list version with the same subtraction, for example 4 locations giving offset
        ''' 0.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Reference-only constructor, offset 0, used by GetExpressionTreeForExpression for id 5.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Declared as Object, so the value is returned without a cast and any type stored in the
        ''' slot passes through.
        ''' </summary>
        Protected Property ContextTarget() As System.Object
            Get
                Return Me.GetVariableValue(3 + locationsOffset)
            End Get
            Set(ByVal value As System.Object)
                Me.SetVariableValue(3 + locationsOffset, value)
            End Set
        End Property

#Disable Warning BC42105,BC42106
        ''' <summary>
        ''' InvokeExpression uses this helper for id 5 and then works with slot 3 of the returned
        ''' array.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
#Enable Warning BC42105,BC42106

        ''' <summary>
        ''' Runs three levels deep: with offset 2 it sets this field, then TypedDataContext1's, then
        ''' TypedDataContext0's, all to 2.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Builds the reference tree for out_HashResult, reading through this context as a constant
        ''' in the same way as __Expr2GetTree.
        ''' </summary>
        Friend Function __Expr5GetTree() As Expression
            Dim exprTree As Expression = Nothing
            Dim targetExpr As System.Linq.Expressions.Expression = Nothing
            targetExpr = System.Linq.Expressions.Expression.Constant(Me)
            Dim propertyExpression As System.Linq.Expressions.MemberExpression
            ' The getter comes from TypedDataContext1, which declares out_HashResult. Me is a
            ' TypedDataContext2 and inherits it.
            propertyExpression = System.Linq.Expressions.Expression.Property(targetExpr, GetType(SHA1_ProcessHash_Expressions_TypedDataContext1).GetMethod("get_out_HashResult", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance), Nothing, System.Type.EmptyTypes, Nothing))
            ' Func(Of String), matching the String type that CanExecuteExpression requires for id
            ' 5.
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.String))(propertyExpression)
            Return RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr5Get() As System.String
            ' The property is inherited, so it reads slot offset plus 1 using TypedDataContext1's
            ' offset copy, which SetLocationsOffset set to the same value.
            Return Me.out_HashResult
        End Function

        ''' <summary>
        ''' Getter delegate for the location returned for id 5.
        ''' </summary>
        Public Function ValueType___Expr5Get() As System.String
            GetValueTypeValues()
            Return __Expr5Get()
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr5Set(ByVal value As System.String)
            ' Stores the hash text into slot offset plus 1 through the inherited setter.
            Me.out_HashResult = value
        End Sub

        ''' <summary>
        ''' Same order as ValueType___Expr2Set: a read step, then the assignment, then
        ''' SetValueTypeValues.
        ''' </summary>
        Public Sub ValueType___Expr5Set(ByVal value As System.String)
            GetValueTypeValues()
            __Expr5Set(value)
            SetValueTypeValues()
        End Sub

        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                ' With fewer than four locations, the indexing below would go out of range, so
                ' this returns False first.
                If locationReferences.Count < 4 Then
                    Return False
                End If
                ' For example, 6 locations give offset 2, so ContextTarget must sit at index 5 and
                ' the three arguments at indices 2 to 4.
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            ' Only slot 3 is checked here; slots 0 to 2 are checked by the TypedDataContext1
            ' Validate with the same offset.
            If locationReferences(offset + 3).Name <> "ContextTarget" OrElse locationReferences(offset + 3).Type <> GetType(System.Object) Then
                Return False
            End If
            ' Passes the offset computed here, so TypedDataContext1.Validate checks indices offset
            ' to offset plus 2 rather than recomputing its own tail position.
            Return SHA1_ProcessHash_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext2. It holds expression 4, the value read of
    ''' in_HashFormula.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Private Class SHA1_ProcessHash_Expressions_TypedDataContext2_ForReadOnly
        Inherits SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly

        ''' <summary>
        ''' Offset copy pushed down through both read-only base classes by SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Set to 4 by this class's Validate, which CanExecuteExpression calls for id 4.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Base built with False. With 5 locations and an expected count of 4, the offset is 1.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Concrete-Location version, used by the InvokeExpression overload without an activity
        ''' context for id 4.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, False)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Offset stays 0, as with the other reference-only constructors.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only ContextTarget at slot offset plus 3. No expression in this class reads it, but
        ''' Validate requires it.
        ''' </summary>
        Protected ReadOnly Property ContextTarget() As System.Object
            Get
                Return Me.GetVariableValue(3 + locationsOffset)
            End Get
        End Property

#Disable Warning BC42105,BC42106
        ''' <summary>
        ''' InvokeExpression uses this helper for id 4 and works with slot 2.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
#Enable Warning BC42105,BC42106

        ''' <summary>
        ''' Pushes the offset into ForReadOnly1 and ForReadOnly0, so the inherited in_HashFormula
        ''' getter reads the right slot.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Value-only tree for in_HashFormula. No setter exists on this path, matching id 4 being
        ''' matched only when isReference is False.
        ''' </summary>
        Friend Function __Expr4GetTree() As Expression
            Dim exprTree As Expression = Nothing
            Dim targetExpr As System.Linq.Expressions.Expression = Nothing
            targetExpr = System.Linq.Expressions.Expression.Constant(Me)
            Dim propertyExpression As System.Linq.Expressions.MemberExpression
            ' in_HashFormula is declared on TypedDataContext1_ForReadOnly, so the getter is looked
            ' up there.
            propertyExpression = System.Linq.Expressions.Expression.Property(targetExpr, GetType(SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_HashFormula", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance), Nothing, System.Type.EmptyTypes, Nothing))
            ' Func(Of String), matching the requested type for id 4.
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.String))(propertyExpression)
            Return RewriteExpressionTree(exprTree)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr4Get() As System.String
            ' Reads slot offset plus 2 through the inherited read-only getter.
            Return Me.in_HashFormula
        End Function

        ''' <summary>
        ''' Called by both InvokeExpression overloads for id 4.
        ''' </summary>
        Public Function ValueType___Expr4Get() As System.String
            GetValueTypeValues()
            Return __Expr4Get()
        End Function

        ''' <summary>
        ''' Checks slot 3 here and leaves slots 0 to 2 to TypedDataContext1_ForReadOnly.Validate,
        ''' called with the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 4 Then
                    Return False
                End If
                ' For example, 4 locations give offset 0, so ContextTarget must be the last entry,
                ' at index 3.
                offset = locationReferences.Count - 4
            End If
            expectedLocationsCount = 4
            If locationReferences(offset + 3).Name <> "ContextTarget" OrElse locationReferences(offset + 3).Type <> GetType(System.Object) Then
                Return False
            End If
            ' Chaining also sets ForReadOnly1's shared count to 3, which a slot 0 context built
            ' later relies on.
            Return SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Runs expression expressionId on a cached context. The cache array has 4 slots: slot 0 holds
    ''' TypedDataContext1_ForReadOnly, 1 holds TypedDataContext1, 2 holds
    ''' TypedDataContext2_ForReadOnly and 3 holds TypedDataContext2. Each branch casts its slot to
    ''' that type, so a slot must never be filled with any other type.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Computed once per root object and reused by every later call.
        If dataContextActivities Is Nothing Then
            ' The helper of TypedDataContext0_ForReadOnly is used here. Any class in the chain
            ' would forward the same two arguments.
            dataContextActivities = SHA1_ProcessHash_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If

        ' The id must come from CanExecuteExpression on this same root, because that call also ran
        ' the Validate that sets the shared count the constructors read.
        If expressionId = 0 Then
            ' The 4 passed here is the slot count, and every branch must pass the same count.
            Dim compiledDataContexts As CompiledDataContext() = SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)

            ' Once a slot is filled, later calls sharing the cache reuse that context, and the
            ' locations passed on those calls are not used to rebuild it.
            If compiledDataContexts(0) Is Nothing Then
                ' Built on first use with computelocationsOffset True. Ids 0, 1, 3, 6 and 7 all
                ' reuse this slot 0 context afterwards.
                compiledDataContexts(0) = New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContexts(0), SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get()
        ElseIf expressionId = 1 Then
            ' Same cache and slot as id 0. Id 1 returns a constant, but it still creates slot 0 if
            ' that slot is empty.
            Dim compiledDataContexts As CompiledDataContext() = SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)

            If compiledDataContexts(0) Is Nothing Then
                compiledDataContexts(0) = New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContexts(0), SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr1Get()
        ElseIf expressionId = 2 Then
            ' Id 2 is the only branch that uses slot 1, holding the writable TypedDataContext1.
            Dim compiledDataContexts As CompiledDataContext() = SHA1_ProcessHash_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)

            ' Built with True, so the offset comes from the count of 3 that
            ' TypedDataContext1.Validate recorded.
            If compiledDataContexts(1) Is Nothing Then
                compiledDataContexts(1) = New SHA1_ProcessHash_Expressions_TypedDataContext1(locations, activityContext, True)
            End If
            Dim typedDataContext As SHA1_ProcessHash_Expressions_TypedDataContext1 = CType(compiledDataContexts(1), SHA1_ProcessHash_Expressions_TypedDataContext1)

            ' Reference expression: this returns a location wrapping the getter and setter, not
            ' the current value, so the caller can write the Browser back.
            Return typedDataContext.GetLocation(Of UiPath.Core.Browser)(AddressOf typedDataContext.ValueType___Expr2Get, AddressOf typedDataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
        ElseIf expressionId = 3 Then
            ' Value read of io_SHABrowser, which shares slot 0 with the message and LogLevel ids.
            Dim compiledDataContexts As CompiledDataContext() = SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)

            If compiledDataContexts(0) Is Nothing Then
                compiledDataContexts(0) = New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContexts(0), SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr3Get()
        ElseIf expressionId = 4 Then
            ' Id 4 is the only branch that uses slot 2, holding TypedDataContext2_ForReadOnly,
            ' whose offset subtracts 4.
            Dim compiledDataContexts As CompiledDataContext() = SHA1_ProcessHash_Expressions_TypedDataContext2_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)

            ' The first call to reach this branch for a given cache builds the context, and later
            ' calls reuse it.
            If compiledDataContexts(2) Is Nothing Then
                compiledDataContexts(2) = New SHA1_ProcessHash_Expressions_TypedDataContext2_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContexts(2), SHA1_ProcessHash_Expressions_TypedDataContext2_ForReadOnly).ValueType___Expr4Get()
        ElseIf expressionId = 5 Then
            ' Id 5 is the only branch that uses slot 3, holding the writable TypedDataContext2.
            Dim compiledDataContexts As CompiledDataContext() = SHA1_ProcessHash_Expressions_TypedDataContext2.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)

            If compiledDataContexts(3) Is Nothing Then
                compiledDataContexts(3) = New SHA1_ProcessHash_Expressions_TypedDataContext2(locations, activityContext, True)
            End If
            Dim typedDataContext As SHA1_ProcessHash_Expressions_TypedDataContext2 = CType(compiledDataContexts(3), SHA1_ProcessHash_Expressions_TypedDataContext2)

            ' Reference expression for out_HashResult. Through the returned location, the step
            ' writes the hash into the output argument.
            Return typedDataContext.GetLocation(Of String)(AddressOf typedDataContext.ValueType___Expr5Get, AddressOf typedDataContext.ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
        ElseIf expressionId = 6 Then
            ' Second message literal, served from the same slot 0 context.
            Dim compiledDataContexts As CompiledDataContext() = SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)

            If compiledDataContexts(0) Is Nothing Then
                compiledDataContexts(0) = New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContexts(0), SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr6Get()
        ElseIf expressionId = 7 Then
            ' Same slot 0 context as ids 0, 1, 3 and 6.
            Dim compiledDataContexts As CompiledDataContext() = SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 4)

            If compiledDataContexts(0) Is Nothing Then
                compiledDataContexts(0) = New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If
            Return CType(compiledDataContexts(0), SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr7Get()
        End If

        ' Ids outside 0 to 7 give Nothing rather than an error.
        Return Nothing
    End Function

    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As IList(Of Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Each branch here builds a new context from the given Location list on every call, with
        ' no cache, so no state carries over between calls.
        If expressionId = 0 Then
            ' True makes the constructor subtract the shared count of 3, so the offset depends on
            ' Validate having run for this class.
            Dim typedDataContext As New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locations, True)

            Return typedDataContext.ValueType___Expr0Get()
        ElseIf expressionId = 1 Then
            Dim typedDataContext As New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locations, True)

            Return typedDataContext.ValueType___Expr1Get()
        ElseIf expressionId = 2 Then
            ' Writable context, so the returned location can write a Browser back into the list.
            Dim typedDataContext As New SHA1_ProcessHash_Expressions_TypedDataContext1(locations, True)

            ' This GetLocation overload receives only the two delegates, without the id, root or
            ' activity context used in the other overload.
            Return typedDataContext.GetLocation(Of UiPath.Core.Browser)(AddressOf typedDataContext.ValueType___Expr2Get, AddressOf typedDataContext.ValueType___Expr2Set)
        ElseIf expressionId = 3 Then
            Dim typedDataContext As New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locations, True)

            Return typedDataContext.ValueType___Expr3Get()
        ElseIf expressionId = 4 Then
            ' Subtracts 4 for this class, so in_HashFormula is read two slots in from the start of
            ' the expected tail.
            Dim typedDataContext As New SHA1_ProcessHash_Expressions_TypedDataContext2_ForReadOnly(locations, True)

            Return typedDataContext.ValueType___Expr4Get()
        ElseIf expressionId = 5 Then
            ' Writable context for the out_HashResult reference, built fresh from the list on each
            ' call.
            Dim typedDataContext As New SHA1_ProcessHash_Expressions_TypedDataContext2(locations, True)

            ' Returns a location whose setter stores the hash text at slot offset plus 1 of the
            ' given list.
            Return typedDataContext.GetLocation(Of String)(AddressOf typedDataContext.ValueType___Expr5Get, AddressOf typedDataContext.ValueType___Expr5Set)
        ElseIf expressionId = 6 Then
            Dim typedDataContext As New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locations, True)

            Return typedDataContext.ValueType___Expr6Get()
        ElseIf expressionId = 7 Then
            Dim typedDataContext As New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locations, True)

            Return typedDataContext.ValueType___Expr7Get()
        End If

        ' Ids outside 0 to 7 give Nothing, as in the other overload.
        Return Nothing
    End Function

    ''' <summary>
    ''' Maps an expression text, its requested type and whether it is a reference to an id, and
    ''' checks that the locations have the expected tail layout. The text must match exactly,
    ''' including the quotes around string literals. Checks run in order and the first match wins.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As System.String, ByVal isReference As System.Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As System.Int32) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Validate with True recomputes the offset from the end of the list and sets the shared
        ' expected count that the constructors later read.
        If Not isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """SHA1_ProcessHash yapılıyor...""" AndAlso SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) Then
            ' Validate ran with True in the condition above, so the shared count of 3 for
            ' ForReadOnly1 is already set when InvokeExpression builds slot 0.
            expressionId = 0
            Return True
        End If
        ' The whole condition must hold: a LogLevel request with the exact member text and a valid
        ' three-argument tail.
        If Not isReference AndAlso type Is GetType(UiPath.Core.Activities.LogLevel) AndAlso expressionText = "UiPath.Core.Activities.LogLevel.Info" AndAlso SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 1
            Return True
        End If
        ' io_SHABrowser is id 2 when requested as a reference and id 3 when requested as a value.
        ' isReference alone separates the two.
        If isReference AndAlso type Is GetType(UiPath.Core.Browser) AndAlso expressionText = "io_SHABrowser" AndAlso SHA1_ProcessHash_Expressions_TypedDataContext1.Validate(locations, True, 0) Then
            ' The reference form checks the writable chain's Validate, so the writable class's
            ' shared count is the one that gets set.
            expressionId = 2
            Return True
        End If
        ' Value form of the same text, checked against the read-only chain instead.
        If Not isReference AndAlso type Is GetType(UiPath.Core.Browser) AndAlso expressionText = "io_SHABrowser" AndAlso SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 3
            Return True
        End If
        ' in_HashFormula is matched only as a value, and only when ContextTarget follows the three
        ' arguments, because TypedDataContext2_ForReadOnly.Validate requires four slots.
        If Not isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "in_HashFormula" AndAlso SHA1_ProcessHash_Expressions_TypedDataContext2_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 4
            Return True
        End If
        ' out_HashResult is only matched as a reference, the form through which the step stores
        ' the hash.
        If isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "out_HashResult" AndAlso SHA1_ProcessHash_Expressions_TypedDataContext2.Validate(locations, True, 0) Then
            ' The writable TypedDataContext2.Validate also chains into TypedDataContext1.Validate,
            ' setting both shared counts, 4 and 3.
            expressionId = 5
            Return True
        End If
        ' The text includes its surrounding double quotes, doubled inside the Visual Basic
        ' literal, so only the quoted string literal form matches.
        If Not isReference AndAlso type Is GetType(System.Object) AndAlso expressionText = """SHA1_ProcessHash yapıldı.""" AndAlso SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 6
            Return True
        End If
        ' These conditions are the same as those for id 1.
        If Not isReference AndAlso type Is GetType(UiPath.Core.Activities.LogLevel) AndAlso expressionText = "UiPath.Core.Activities.LogLevel.Info" AndAlso SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) Then
            expressionId = 7
            Return True
        End If
        ' -1 with False tells the caller this root cannot run the expression.
        expressionId = -1
        Return False
    End Function

    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Only the typed overload above is supported. Calling this one always throws.
        Throw New Global.System.NotSupportedException
    End Function

    ''' <summary>
    ''' The list is not cached, so callers each get their own empty instance.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public Function GetRequiredLocations(ByVal expressionId As System.Int32) As System.Collections.Generic.IList(Of System.String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
        ' Returns a new empty list for every id, including unknown ones.
        Return New List(Of String)()
    End Function

    ''' <summary>
    ''' Each branch builds a fresh reference-only context with offset 0 and returns the tree built
    ''' by the matching GetTree method of that class.
    ''' </summary>
    <CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <ComponentModel.Browsable(False)>
    <ComponentModel.EditorBrowsable(ComponentModel.EditorBrowsableState.Never)>
    Public Function GetExpressionTreeForExpression(ByVal expressionId As System.Int32, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' The context type for each id matches the one InvokeExpression uses for that id. These
        ' contexts are made from references alone and keep an offset of 0.
        If expressionId = 0 Then
            Return (New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr0GetTree()
        End If
        If expressionId = 1 Then
            Return (New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr1GetTree()
        End If
        If expressionId = 2 Then
            ' Writable context for id 2, so the tree's property access goes through the getter on
            ' TypedDataContext1.
            Return (New SHA1_ProcessHash_Expressions_TypedDataContext1(locationReferences)).__Expr2GetTree()
        End If
        If expressionId = 3 Then
            Return (New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr3GetTree()
        End If
        If expressionId = 4 Then
            ' Read-only TypedDataContext2 context for id 4, whose tree reads in_HashFormula
            ' through the getter found on TypedDataContext1_ForReadOnly.
            Return (New SHA1_ProcessHash_Expressions_TypedDataContext2_ForReadOnly(locationReferences)).__Expr4GetTree()
        End If
        If expressionId = 5 Then
            ' Writable TypedDataContext2 context for id 5, whose tree reads out_HashResult through
            ' the getter found on TypedDataContext1.
            Return (New SHA1_ProcessHash_Expressions_TypedDataContext2(locationReferences)).__Expr5GetTree()
        End If
        If expressionId = 6 Then
            Return (New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr6GetTree()
        End If
        If expressionId = 7 Then
            ' Constant LogLevel tree, the same as the one for id 1.
            Return (New SHA1_ProcessHash_Expressions_TypedDataContext1_ForReadOnly(locationReferences)).__Expr7GetTree()
        End If
        ' Unknown ids give Nothing.
        Return Nothing
    End Function

End Class
