' Defines typed data contexts that let compiled workflow expressions read, and sometimes write,
' workflow variables by their position in a list of location references. Each context class
' extends an earlier one and adds one variable slot at the end of that list. Validate checks the
' new slot's name and type, then hands the same offset to the parent's Validate. The constructors
' turn the list length minus the count recorded by Validate into an offset, which
' SetLocationsOffset passes down to every parent level. Each expression appears as a tree builder,
' a direct getter and a wrapper that calls GetValueTypeValues first; writable ones add setters,
' and the ForReadOnly classes expose their slot without a setter.
Option Strict Off
Option Explicit On

Imports System
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports System.Windows.Markup

Imports UiPath.Core
Imports UiPath.Core.Activities


Partial Public Class Main_Expressions
    Implements ICompiledExpressionRoot

    Partial Private Class Main_Expressions_TypedDataContext8_ForReadOnly
        Inherits Main_Expressions_TypedDataContext6_ForReadOnly

#Region "Constructors"

#End Region

#Region "Variables"

#Region "Internal Variables"

        ''' <summary>
        ''' Set to 16 by Validate below, the number of location slots this context expects once its
        ''' own slot at index 15 is counted.
        ''' </summary>
        Shared expectedLocationsCount As Int32

#End Region

#Region "Protected Variables"

#Region "Lambda-Specific Variables"

#End Region

#End Region

#End Region

#Region "Expression Overrides"

#Region "Visible Expressions"

        ''' <summary>
        ''' The lambda returns Nothing typed as System.Exception, so the tree carries the target
        ''' type; it is handed to the inherited RewriteExpressionTree and that result is returned.
        ''' </summary>
        Friend Function __Expr43GetTree() As System.Linq.Expressions.Expression
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() Nothing
            Return Me.RewriteExpressionTree(lambda)
        End Function

        ''' <summary>
        ''' DebuggerHidden keeps the debugger from stepping into this accessor, which returns the
        ''' value directly without building or rewriting any tree.
        ''' </summary>
        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr43Get() As System.Exception

            Return Nothing

        End Function

        ''' <summary>
        ''' Get the value of type System.Exception from the expression Nothing
        ''' </summary>
        Public Function ValueType___Expr43Get() As System.Exception

            ' Calls the inherited GetValueTypeValues before the getter; every ValueType getter
            ' wrapper in this document uses this same order.
            GetValueTypeValues()

            Return __Expr43Get()

        End Function

        Friend Function __Expr45GetTree() As System.Linq.Expressions.Expression
            ' Config is not declared in this class, so it resolves to a member inherited through
            ' the parent context chain; the lambda records that access as a tree rather than
            ' reading it.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.Generic.Dictionary(Of System.String, System.Object))) = Function() Config
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr45Get() As System.Collections.Generic.Dictionary(Of System.String, System.Object)

            ' Reads the inherited Config directly, returning the same dictionary instance the
            ' member holds rather than a copy.
            Return Config

        End Function

        ''' <summary>
        ''' Get the value of type System.Collections.Generic.Dictionary(Of System.String, System.Object) from the expression Config
        ''' </summary>
        Public Function ValueType___Expr45Get() As System.Collections.Generic.Dictionary(Of System.String, System.Object)

            GetValueTypeValues()

            Return __Expr45Get()

        End Function

        Friend Function __Expr46GetTree() As System.Linq.Expressions.Expression
            ' Same pattern as the Nothing expression above, but typed as System.Data.DataRow so
            ' the tree's result type matches the variable it feeds.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataRow)) = Function() Nothing
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr46Get() As System.Data.DataRow

            Return Nothing

        End Function

        ''' <summary>
        ''' Get the value of type System.Data.DataRow from the expression Nothing
        ''' </summary>
        Public Function ValueType___Expr46Get() As System.Data.DataRow

            GetValueTypeValues()

            Return __Expr46Get()

        End Function

        Friend Function __Expr48GetTree() As System.Linq.Expressions.Expression
            ' TransactionID comes from the inherited chain; the tree is typed String so no
            ' conversion node is needed.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() TransactionID
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr48Get() As System.String

            Return TransactionID

        End Function

        ''' <summary>
        ''' Get the value of type System.String from the expression TransactionID
        ''' </summary>
        Public Function ValueType___Expr48Get() As System.String

            GetValueTypeValues()

            Return __Expr48Get()

        End Function

        Friend Function __Expr49GetTree() As System.Linq.Expressions.Expression
            ' The lambda's declared type is BusinessRuleException, matching the inherited
            ' BusinessException member exactly, so no cast is introduced.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.BusinessRuleException)) = Function() BusinessException
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr49Get() As UiPath.Core.BusinessRuleException

            Return BusinessException

        End Function

        ''' <summary>
        ''' Get the value of type Global.UiPath.Core.BusinessRuleException from the expression BusinessException
        ''' </summary>
        Public Function ValueType___Expr49Get() As Global.UiPath.Core.BusinessRuleException

            GetValueTypeValues()

            Return __Expr49Get()

        End Function

#End Region

#Region "Compiled Variables"

        ''' <summary>
        ''' Checks that slot offset+15 holds a variable named Exception of type
        ''' BusinessRuleException, then defers the remaining slots to the parent read-only context's
        ''' Validate with the same offset.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                                         ByVal validateLocationCount As Boolean,
                                         ByVal offset As System.Int32) As System.Boolean

            ' With validateLocationCount True, a list of fewer than 16 references cannot hold this
            ' context's slots, so validation fails before any indexing.
            If validateLocationCount AndAlso ((locationReferences.Count) < 16) Then
                Return False
            End If

            If validateLocationCount Then
                ' Aligns this context's 16 slots with the end of the list; for example 20
                ' references give offset 4, so the slot checked below is index 19, the last one.
                ' When validateLocationCount is False the offset comes from a derived context's
                ' Validate and is used unchanged, with no count check.
                offset = locationReferences.Count - 16
            End If

            ' Recorded on every call that passes the count check, even if a later name or type
            ' check fails.
            expectedLocationsCount = 16

            ' String <> uses binary comparison under the default Option Compare, so the match is
            ' case-sensitive and a variable named exception fails here.
            If locationReferences(offset + 15).Name <> "Exception" Then
                Return False
            End If
            ' Type <> tests for a different Type object, so only exactly BusinessRuleException
            ' passes; System.Exception or a subclass is rejected.
            If locationReferences(offset + 15).Type <> GetType(Global.UiPath.Core.BusinessRuleException) Then
                Return False
            End If


            ' Passes False with the computed offset so the parent works from the same base
            ' position instead of deriving its own from the list length.
            Return Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locationReferences, False, offset)

        End Function

#End Region

#End Region

    End Class

    ''' <summary>
    ''' Adds a writable slot named exception at index 16 on top of TypedDataContext8; Browsable and
    ''' EditorBrowsable hide the type from property grids and IntelliSense.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),
     System.ComponentModel.BrowsableAttribute(False),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext9
        Inherits Main_Expressions_TypedDataContext8

#Region "Constructors"

        ''' <summary>
        ''' The base is built with False so it computes no offset of its own; this level computes
        ''' the offset once and pushes it down through SetLocationsOffset.
        ''' </summary>
        Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                ByVal activityContext As System.Activities.ActivityContext,
                ByVal computelocationsOffset As System.Boolean)

            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                ' Example: 17 expected and 20 locations give offset 3, so exception reads slot 19.
                ' expectedLocationsCount is set only by Validate, so before Validate runs it is 0
                ' and the offset equals the whole list length.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If

        End Sub

        ''' <summary>
        ''' Same offset rule, applied to a list of runtime Location objects instead of references
        ''' and without an ActivityContext.
        ''' </summary>
        Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location),
                ByVal computelocationsOffset As System.Boolean)

            MyBase.New(locations, False)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If

        End Sub

        ''' <summary>
        ''' Does not call SetLocationsOffset, so locationsOffset keeps its default of 0 and slot
        ''' indexes count from the start of the list.
        ''' </summary>
        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

#End Region

#Region "Variables"

#Region "Internal Variables"

        ''' <summary>
        ''' Distance from the start of the list to this context's first slot; it is added to the
        ''' fixed index 16 in the exception property.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Set to 17 by Validate and read by the constructors; because it is Shared, each instance
        ''' sees whatever value Validate last wrote.
        ''' </summary>
        Shared expectedLocationsCount As Int32

#End Region

#Region "Protected Variables"

#Region "Compiled Variables"

        ''' <summary>
        ''' Lowercase name, distinct from the Exception slot checked one level down, since Validate
        ''' compares names case-sensitively.
        ''' </summary>
        Protected Property exception() As System.Exception
            Get
                ' CType converts the stored object, so a value in this slot that is not an
                ' Exception raises InvalidCastException on read.
                Return CType(Me.GetVariableValue(16 + locationsOffset), System.Exception)
            End Get
            Set(ByVal value As System.Exception)
                Me.SetVariableValue(16 + locationsOffset, value)
            End Set
        End Property

#End Region

#End Region

#End Region


#Region "Functions"

        ''' <summary>
        ''' Forwards all five arguments unchanged to the shared
        ''' CompiledDataContext.GetCompiledDataContextCache and returns its array.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As System.Object,
            ByVal activityContext As System.Activities.ActivityContext,
            ByVal compiledRoot As System.Activities.Activity,
            ByVal forImplementation As System.Boolean,
            ByVal compiledDataContextCount As System.Int32) As CompiledDataContext()

            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        ''' <summary>
        ''' Stores the offset for this level first, then gives the same value to the parent, so
        ''' every level's fixed indexes share one base position.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As System.Int32)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

#End Region

#Region "Compiled Variables"

        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                                         ByVal validateLocationCount As Boolean,
                                         ByVal offset As System.Int32) As System.Boolean

            ' At least 17 references are needed: the parent's slots plus this class's exception at
            ' index 16.
            If validateLocationCount AndAlso ((locationReferences.Count) < 17) Then
                Return False
            End If

            If validateLocationCount Then
                ' Example: exactly 17 references give offset 0, so index 16 is checked; 25
                ' references give offset 8 and index 24.
                offset = locationReferences.Count - 17
            End If

            ' Recorded even if the name or type check below fails.
            expectedLocationsCount = 17

            ' Must be lowercase exception; the parent's slot at offset+15 carries a differently
            ' cased name.
            If locationReferences(offset + 16).Name <> "exception" Then
                Return False
            End If
            ' Only the exact System.Exception type passes, so a variable declared as a derived
            ' exception type fails validation.
            If locationReferences(offset + 16).Type <> GetType(Global.System.Exception) Then
                Return False
            End If


            ' Chains with False so the parent checks its slots against this same offset.
            Return Main_Expressions_TypedDataContext8.Validate(locationReferences, False, offset)

        End Function

#End Region

    End Class

    ''' <summary>
    ''' Same slot layout as TypedDataContext9 but on the read-only chain: exception has no setter,
    ''' and the class adds the failure message expression.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),
     System.ComponentModel.BrowsableAttribute(False),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext9_ForReadOnly
        Inherits Main_Expressions_TypedDataContext8_ForReadOnly

#Region "Constructors"

        ''' <summary>
        ''' The base gets False so only this level computes the offset from the list length and
        ''' expectedLocationsCount.
        ''' </summary>
        Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                ByVal activityContext As System.Activities.ActivityContext,
                ByVal computelocationsOffset As System.Boolean)

            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                ' Example: 20 locations minus 17 gives offset 3, so exception reads slot 19.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If

        End Sub

        ''' <summary>
        ''' Same offset rule for runtime Location objects, without an ActivityContext.
        ''' </summary>
        Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location),
                ByVal computelocationsOffset As System.Boolean)

            MyBase.New(locations, False)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If

        End Sub

        ''' <summary>
        ''' Passes straight to the base and leaves locationsOffset at 0.
        ''' </summary>
        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

#End Region

#Region "Variables"

#Region "Internal Variables"

        ''' <summary>
        ''' Base position added to index 16 when reading exception.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Written as 17 by Validate; the constructors subtract it from the list length, so
        ''' Validate must run first for the offset to be meaningful.
        ''' </summary>
        Shared expectedLocationsCount As Int32

#End Region

#Region "Protected Variables"

#Region "Compiled Variables"

        ''' <summary>
        ''' Read-only, so expressions in this context can read exception but not assign to it.
        ''' </summary>
        Protected ReadOnly Property exception() As System.Exception
            Get
                Return CType(Me.GetVariableValue(16 + locationsOffset), System.Exception)
            End Get
        End Property

#End Region

#End Region

#End Region


#Region "Functions"

        ''' <summary>
        ''' Forwards its arguments unchanged to CompiledDataContext.GetCompiledDataContextCache.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As System.Object,
            ByVal activityContext As System.Activities.ActivityContext,
            ByVal compiledRoot As System.Activities.Activity,
            ByVal forImplementation As System.Boolean,
            ByVal compiledDataContextCount As System.Int32) As CompiledDataContext()

            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        ''' <summary>
        ''' Keeps the value locally for the exception index, then passes it to the parent's
        ''' SetLocationsOffset.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As System.Int32)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

#End Region

#Region "Expression Overrides"

#Region "Visible Expressions"

        Friend Function __Expr50GetTree() As System.Linq.Expressions.Expression
            ' The & operator builds one String from the literal parts and the two properties, and
            ' that String is returned boxed as Object, the lambda's declared type.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Object)) = Function() "SetTransactionStatus.xaml failed: " & exception.Message & " at Source: " & exception.Source
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr50Get() As System.Object

            ' Reads the exception slot twice. If the slot holds Nothing, exception.Message throws
            ' NullReferenceException, while a Nothing Source just adds an empty string through &.
            ' For Message "Timeout" and Source "App" the result is "SetTransactionStatus.xaml
            ' failed: Timeout at Source: App".
            Return "SetTransactionStatus.xaml failed: " & exception.Message & " at Source: " & exception.Source

        End Function

        ''' <summary>
        ''' Get the value of type System.Object from the expression "SetTransactionStatus.xaml failed: " &amp; exception.Message &amp; " at Source: " &amp; exception.Source
        ''' </summary>
        Public Function ValueType___Expr50Get() As System.Object

            ' GetValueTypeValues runs first, and the message is then read through the exception
            ' slot.
            GetValueTypeValues()

            Return __Expr50Get()

        End Function

#End Region

#Region "Compiled Variables"

        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                                         ByVal validateLocationCount As Boolean,
                                         ByVal offset As System.Int32) As System.Boolean

            ' At least 17 references are required before any index is read.
            If validateLocationCount AndAlso ((locationReferences.Count) < 17) Then
                Return False
            End If

            If validateLocationCount Then
                ' The offset aligns index 16 with the last reference, e.g. 18 references give
                ' offset 1 and index 17.
                offset = locationReferences.Count - 17
            End If

            expectedLocationsCount = 17

            ' Case-sensitive match on exception, as in TypedDataContext9.
            If locationReferences(offset + 16).Name <> "exception" Then
                Return False
            End If
            ' The type must be exactly System.Exception.
            If locationReferences(offset + 16).Type <> GetType(Global.System.Exception) Then
                Return False
            End If


            ' The parent's Validate shown above then checks slot offset+15 for Exception typed
            ' BusinessRuleException, using this same offset.
            Return Main_Expressions_TypedDataContext8_ForReadOnly.Validate(locationReferences, False, offset)

        End Function

#End Region

#End Region

    End Class

    ''' <summary>
    ''' Extends TypedDataContext6 directly, skipping TypedDataContext8, so its writable Exception
    ''' takes slot 15, the position where TypedDataContext8_ForReadOnly expects a
    ''' BusinessRuleException; here the slot is System.Exception.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),
     System.ComponentModel.BrowsableAttribute(False),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext10
        Inherits Main_Expressions_TypedDataContext6

#Region "Constructors"

        ''' <summary>
        ''' The base gets False; the offset is derived here as the list length minus
        ''' expectedLocationsCount and then passed down.
        ''' </summary>
        Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                ByVal activityContext As System.Activities.ActivityContext,
                ByVal computelocationsOffset As System.Boolean)

            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                ' Example: 16 expected and 20 locations give offset 4, so Exception uses slot 19.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If

        End Sub

        ''' <summary>
        ''' Same offset rule for runtime Location objects.
        ''' </summary>
        Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location),
                ByVal computelocationsOffset As System.Boolean)

            MyBase.New(locations, False)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If

        End Sub

        ''' <summary>
        ''' Leaves locationsOffset at 0, so Exception maps to slot 15 from the start.
        ''' </summary>
        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

#End Region

#Region "Variables"

#Region "Internal Variables"

        ''' <summary>
        ''' Added to 15 in the Exception property.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' Set to 16 by Validate and read by the constructors; it stays 0 until Validate has run.
        ''' </summary>
        Shared expectedLocationsCount As Int32

#End Region

#Region "Protected Variables"

#Region "Compiled Variables"

        ''' <summary>
        ''' Uses index 15, not 16, because this context sits one level above TypedDataContext6
        ''' rather than above TypedDataContext8.
        ''' </summary>
        Protected Property Exception() As System.Exception
            Get
                Return CType(Me.GetVariableValue(15 + locationsOffset), System.Exception)
            End Get
            Set(ByVal value As System.Exception)
                ' Writes through the inherited SetVariableValue at the same shifted index the
                ' getter reads.
                Me.SetVariableValue(15 + locationsOffset, value)
            End Set
        End Property

#End Region

#End Region

#End Region


#Region "Functions"

        ''' <summary>
        ''' Forwards its arguments unchanged to CompiledDataContext.GetCompiledDataContextCache.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As System.Object,
            ByVal activityContext As System.Activities.ActivityContext,
            ByVal compiledRoot As System.Activities.Activity,
            ByVal forImplementation As System.Boolean,
            ByVal compiledDataContextCount As System.Int32) As CompiledDataContext()

            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        ''' <summary>
        ''' Stores the offset locally and then passes it to TypedDataContext6's SetLocationsOffset.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As System.Int32)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

#End Region

#Region "Expression Overrides"

#Region "Visible Expressions"

        Friend Function __Expr52GetTree() As System.Linq.Expressions.Expression
            ' SystemException is inherited; unlike the read-only contexts, this context also
            ' exposes a setter for it.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() SystemException
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr52Get() As System.Exception

            Return SystemException

        End Function

        ''' <summary>
        ''' Get the value of type System.Exception from the expression SystemException
        ''' </summary>
        Public Function ValueType___Expr52Get() As System.Exception

            GetValueTypeValues()

            Return __Expr52Get()

        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr52Set(ByVal value As System.Exception)

            ' Assigns to the inherited SystemException member; the ValueType wrapper below adds
            ' the surrounding state calls.
            SystemException = value

        End Sub

        ''' <summary>
        ''' Set the value of type System.Exception to the expression SystemException
        ''' </summary>
        Public Sub ValueType___Expr52Set(ByVal value As System.Exception)


            ' The three calls must keep this order: load value-type state, assign, then
            ' SetValueTypeValues to store the state back after the write.
            GetValueTypeValues()
            __Expr52Set(value)
            SetValueTypeValues()


        End Sub

        Friend Function __Expr55GetTree() As System.Linq.Expressions.Expression
            ' RetryNumber is an Int32, so the tree's result type is a value type.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = Function() RetryNumber
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr55Get() As System.Int32

            Return RetryNumber

        End Function

        ''' <summary>
        ''' Get the value of type System.Int32 from the expression RetryNumber
        ''' </summary>
        Public Function ValueType___Expr55Get() As System.Int32

            GetValueTypeValues()

            Return __Expr55Get()

        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr55Set(ByVal value As System.Int32)

            ' Direct assignment; no range check is applied, so any Int32, including negatives, is
            ' accepted.
            RetryNumber = value

        End Sub

        ''' <summary>
        ''' Set the value of type System.Int32 to the expression RetryNumber
        ''' </summary>
        Public Sub ValueType___Expr55Set(ByVal value As System.Int32)


            ' Same load, assign, store order as the SystemException setter; an integer variable is
            ' exactly the value-type case these calls handle.
            GetValueTypeValues()
            __Expr55Set(value)
            SetValueTypeValues()


        End Sub

        Friend Function __Expr57GetTree() As System.Linq.Expressions.Expression
            ' ConsecutiveSystemExceptions is an inherited Int32 that expressions in this context
            ' can both read and assign.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = Function() ConsecutiveSystemExceptions
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr57Get() As System.Int32

            Return ConsecutiveSystemExceptions

        End Function

        ''' <summary>
        ''' Get the value of type System.Int32 from the expression ConsecutiveSystemExceptions
        ''' </summary>
        Public Function ValueType___Expr57Get() As System.Int32

            GetValueTypeValues()

            Return __Expr57Get()

        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr57Set(ByVal value As System.Int32)

            ' Stores the value as given, with no bound or reset logic.
            ConsecutiveSystemExceptions = value

        End Sub

        ''' <summary>
        ''' Set the value of type System.Int32 to the expression ConsecutiveSystemExceptions
        ''' </summary>
        Public Sub ValueType___Expr57Set(ByVal value As System.Int32)


            ' Load, assign, store order keeps the value-type state consistent around the write.
            GetValueTypeValues()
            __Expr57Set(value)
            SetValueTypeValues()


        End Sub

        Friend Function __Expr60GetTree() As System.Linq.Expressions.Expression
            ' TransactionNumber is an inherited Int32, exposed for both reading and writing.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Int32)) = Function() TransactionNumber
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr60Get() As System.Int32

            Return TransactionNumber

        End Function

        ''' <summary>
        ''' Get the value of type System.Int32 from the expression TransactionNumber
        ''' </summary>
        Public Function ValueType___Expr60Get() As System.Int32

            GetValueTypeValues()

            Return __Expr60Get()

        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Sub __Expr60Set(ByVal value As System.Int32)

            ' Plain assignment; any increment is done by the caller's expression, not here.
            TransactionNumber = value

        End Sub

        ''' <summary>
        ''' Set the value of type System.Int32 to the expression TransactionNumber
        ''' </summary>
        Public Sub ValueType___Expr60Set(ByVal value As System.Int32)


            ' Same three-step order as the other writable Int32 setters in this class.
            GetValueTypeValues()
            __Expr60Set(value)
            SetValueTypeValues()


        End Sub

#End Region

#Region "Compiled Variables"

        ''' <summary>
        ''' Validates a 16-slot layout whose last slot, at offset+15, is Exception of type
        ''' System.Exception, then defers to TypedDataContext6.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                                         ByVal validateLocationCount As Boolean,
                                         ByVal offset As System.Int32) As System.Boolean

            ' Fewer than 16 references fail before any indexing.
            If validateLocationCount AndAlso ((locationReferences.Count) < 16) Then
                Return False
            End If

            If validateLocationCount Then
                ' Example: 16 references give offset 0 and index 15; 21 references give offset 5
                ' and index 20.
                offset = locationReferences.Count - 16
            End If

            ' Recorded even if a later check fails.
            expectedLocationsCount = 16

            ' Must be exactly Exception, matching case.
            If locationReferences(offset + 15).Name <> "Exception" Then
                Return False
            End If
            ' Unlike the read-only context 8, which expects BusinessRuleException in this slot,
            ' this slot must be exactly System.Exception.
            If locationReferences(offset + 15).Type <> GetType(Global.System.Exception) Then
                Return False
            End If


            ' Chains with False so TypedDataContext6 uses the same offset.
            Return Main_Expressions_TypedDataContext6.Validate(locationReferences, False, offset)

        End Function

#End Region

#End Region

    End Class


    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),
     System.ComponentModel.BrowsableAttribute(False),
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>
    Partial Private Class Main_Expressions_TypedDataContext10_ForReadOnly
        Inherits Main_Expressions_TypedDataContext6_ForReadOnly

#Region "Constructors"

        ''' <summary>
        ''' The base gets False; this level computes the offset as list length minus
        ''' expectedLocationsCount.
        ''' </summary>
        Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference),
                ByVal activityContext As System.Activities.ActivityContext,
                ByVal computelocationsOffset As System.Boolean)

            MyBase.New(locations, activityContext, False)

            If computelocationsOffset Then
                ' Example: 18 locations minus 16 give offset 2, so Exception reads slot 17.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If

        End Sub

        ''' <summary>
        ''' Same rule for runtime Location objects.
        ''' </summary>
        Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location),
                ByVal computelocationsOffset As System.Boolean)

            MyBase.New(locations, False)

            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If

        End Sub

        ''' <summary>
        ''' Passes through and leaves the offset at 0.
        ''' </summary>
        Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))

            MyBase.New(locationReferences)

        End Sub

#End Region

#Region "Variables"

#Region "Internal Variables"

        ''' <summary>
        ''' Added to 15 when reading Exception.
        ''' </summary>
        Private locationsOffset As Int32

        ''' <summary>
        ''' The constructors subtract this count from the list length to place the slot range at the
        ''' end.
        ''' </summary>
        Shared expectedLocationsCount As Int32

#End Region

#Region "Protected Variables"

#Region "Compiled Variables"

        ''' <summary>
        ''' Read-only view of slot 15 plus the offset; reading a non-Exception value fails in CType.
        ''' </summary>
        Protected ReadOnly Property Exception() As System.Exception
            Get
                Return CType(Me.GetVariableValue(15 + locationsOffset), System.Exception)
            End Get
        End Property

#End Region

#End Region

#End Region


#Region "Functions"

        ''' <summary>
        ''' Forwards its arguments unchanged to CompiledDataContext.GetCompiledDataContextCache.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As System.Object,
            ByVal activityContext As System.Activities.ActivityContext,
            ByVal compiledRoot As System.Activities.Activity,
            ByVal forImplementation As System.Boolean,
            ByVal compiledDataContextCount As System.Int32) As CompiledDataContext()

            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

        End Function

        ''' <summary>
        ''' Stores the offset locally, then passes it to the read-only TypedDataContext6 chain.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As System.Int32)
            locationsOffset = locationsOffsetValue

            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

#End Region

#Region "Expression Overrides"

#Region "Visible Expressions"

        Friend Function __Expr51GetTree() As System.Linq.Expressions.Expression
            ' Exception here resolves to the property above, so the tree reads slot 15 plus the
            ' offset.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() Exception
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr51Get() As System.Exception

            Return Exception

        End Function

        ''' <summary>
        ''' Get the value of type System.Exception from the expression Exception
        ''' </summary>
        Public Function ValueType___Expr51Get() As System.Exception

            GetValueTypeValues()

            Return __Expr51Get()

        End Function

        Friend Function __Expr53GetTree() As System.Linq.Expressions.Expression
            ' TransactionField2 is inherited from the parent chain and only read, never assigned,
            ' in this context.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() TransactionField2
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr53Get() As System.String

            Return TransactionField2

        End Function

        ''' <summary>
        ''' Get the value of type System.String from the expression TransactionField2
        ''' </summary>
        Public Function ValueType___Expr53Get() As System.String

            GetValueTypeValues()

            Return __Expr53Get()

        End Function

        Friend Function __Expr54GetTree() As System.Linq.Expressions.Expression
            ' TransactionField1 is read the same way as TransactionField2 and has no setter in
            ' this class.
            Dim lambda As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() TransactionField1
            Return Me.RewriteExpressionTree(lambda)
        End Function

        <System.Diagnostics.DebuggerHidden()>
        Public Function __Expr54Get() As System.String

            Return TransactionField1

        End Function

        ''' <summary>
        ''' Get the value of type System.String from the expression TransactionField1
        ''' </summary>
        Public Function ValueType___Expr54Get() As System.String

            GetValueTypeValues()

            Return __Expr54Get()

        End Function

#End Region

#End Region

    End Class

End Class
