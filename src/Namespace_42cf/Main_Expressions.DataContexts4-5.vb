' Defines two further layers of typed data contexts that let compiled workflow expressions read
' and write workflow variables by their position in a location list. Each layer inherits the one
' before it and claims one slot past its base's slots: ShouldStop at 15 and Exception at 16, each
' shifted by a common offset. Validate, SetLocationsOffset and the value-type sync methods all
' handle their own slot and then chain down to the base. Value-type variables are mirrored into
' fields, so wrappers refresh them before reading and write them back after setting, while
' Exception goes straight to its location. Each expression id has a direct getter (or setter) and
' a builder for an equivalent expression tree, and the ForReadOnly classes offer only getters.
#Region "Imports"

Imports System.ComponentModel
Imports System.Activities.XamlIntegration

#End Region


Partial Public Class Main_Expressions
    Implements ICompiledExpressionRoot

    Partial Private Class Main_Expressions_TypedDataContext4
        Inherits Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext3

        ''' <summary>
        ''' Builds a parameterless lambda that reads the ShouldStop field of this instance.
        ''' Expression.Constant(Me) binds the tree to this particular context object, so evaluating
        ''' it later sees that object's current field value. The field is found by reflection with
        ''' NonPublic Or Instance because it is not public. The finished lambda goes through the
        ''' base RewriteExpressionTree before it is returned.
        ''' </summary>
        Friend Function [__Expr0GetTree]() As Global.System.Linq.Expressions.Expression
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Boolean))(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4).GetField("ShouldStop", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance))))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr0Get]() As Global.System.Boolean
            ' Returns the mirrored field as it stands, so the value is current only if
            ' GetValueTypeValues has run since slot 15 last changed. The ValueType_ wrapper below
            ' makes that call first.
            Return Me.ShouldStop
        End Function

        ''' <summary>
        ''' Shadows hides the base member of the same name. It refreshes every mirrored value-type
        ''' field from its location before reading, so a change made to slot 15 elsewhere in the
        ''' workflow is seen.
        ''' </summary>
        Public Shadows Function [ValueType___Expr0Get]() As Global.System.Boolean
            GetValueTypeValues()
            Return [__Expr0Get]()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Sub [__Expr0Set](value As Global.System.Boolean)
            ' This changes only the field; the workflow location keeps its old value until
            ' SetValueTypeValues copies the field back.
            Me.ShouldStop = value
        End Sub

        ''' <summary>
        ''' The order matters: refresh every mirrored field, apply the new value, then write every
        ''' mirrored field back. Without the first step, SetValueTypeValues would copy stale values
        ''' from other mirrored variables over their locations.
        ''' </summary>
        Public Shadows Sub [ValueType___Expr0Set](value As Global.System.Boolean)
            GetValueTypeValues()
            [__Expr0Set](value)
            SetValueTypeValues()
        End Sub

        Friend Function [__Expr4GetTree]() As Global.System.Linq.Expressions.Expression
            ' Reads TransactionItem through its get_TransactionItem accessor. New Type(-1) {} is a
            ' zero-length array, so GetMethod selects the overload with no parameters.
            ' Expression.Property accepts that accessor MethodInfo and turns it into a property
            ' access. The accessor is looked up on the TypedDataContext2 type, while the constant
            ' instance is typed as this class.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Data.DataRow)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Data.DataRow))(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_TransactionItem", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance), Nothing, New Global.System.Type(-1) {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr4Get]() As Global.System.Data.DataRow
            Return Me.TransactionItem
        End Function

        ''' <summary>
        ''' The refresh still runs for this reference-type value, so reading it also brings
        ''' ShouldStop and the base's mirrored fields up to date.
        ''' </summary>
        Public Shadows Function [ValueType___Expr4Get]() As Global.System.Data.DataRow
            GetValueTypeValues()
            Return [__Expr4Get]()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Sub [__Expr4Set](value As Global.System.Data.DataRow)
            Me.TransactionItem = value
        End Sub

        ''' <summary>
        ''' Same refresh, assign, write-back order as the ShouldStop setter, so the mirrored value
        ''' types stay consistent with their locations around the assignment.
        ''' </summary>
        Public Shadows Sub [ValueType___Expr4Set](value As Global.System.Data.DataRow)
            GetValueTypeValues()
            [__Expr4Set](value)
            SetValueTypeValues()
        End Sub

        Friend Function [__Expr5GetTree]() As Global.System.Linq.Expressions.Expression
            ' Same accessor-based pattern as TransactionItem, here for the String property
            ' TransactionField2.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.String))(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_TransactionField2", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance), Nothing, New Global.System.Type(-1) {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr5Get]() As System.String
            Return Me.TransactionField2
        End Function

        Public Shadows Function [ValueType___Expr5Get]() As System.String
            GetValueTypeValues()
            Return [__Expr5Get]()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Sub [__Expr5Set](value As System.String)
            Me.TransactionField2 = value
        End Sub

        Public Shadows Sub [ValueType___Expr5Set](value As System.String)
            GetValueTypeValues()
            [__Expr5Set](value)
            SetValueTypeValues()
        End Sub

        Friend Function [__Expr6GetTree]() As Global.System.Linq.Expressions.Expression
            ' Same accessor-based pattern for TransactionField1. Only the getter name and return
            ' type differ from the tree built just above.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.String))(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_TransactionField1", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance), Nothing, New Global.System.Type(-1) {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr6Get]() As System.String
            Return Me.TransactionField1
        End Function

        Public Shadows Function [ValueType___Expr6Get]() As System.String
            GetValueTypeValues()
            Return [__Expr6Get]()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Sub [__Expr6Set](value As System.String)
            Me.TransactionField1 = value
        End Sub

        Public Shadows Sub [ValueType___Expr6Set](value As System.String)
            GetValueTypeValues()
            [__Expr6Set](value)
            SetValueTypeValues()
        End Sub

        Friend Function [__Expr7GetTree]() As Global.System.Linq.Expressions.Expression
            ' Same accessor-based pattern for TransactionID, again read through its parameterless
            ' getter on the TypedDataContext2 type.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of System.String)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of System.String))(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_TransactionID", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance), Nothing, New Global.System.Type(-1) {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr7Get]() As System.String
            Return Me.TransactionID
        End Function

        Public Shadows Function [ValueType___Expr7Get]() As System.String
            GetValueTypeValues()
            Return [__Expr7Get]()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Sub [__Expr7Set](value As System.String)
            Me.TransactionID = value
        End Sub

        Public Shadows Sub [ValueType___Expr7Set](value As System.String)
            GetValueTypeValues()
            [__Expr7Set](value)
            SetValueTypeValues()
        End Sub

        Friend Function [__Expr8GetTree]() As Global.System.Linq.Expressions.Expression
            ' Builds a tree that reads the DataTable returned by get_dt_TransactionData. The tree
            ' yields whatever table reference the property returns at evaluation time.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Data.DataTable)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Data.DataTable))(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_dt_TransactionData", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance), Nothing, New Global.System.Type(-1) {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr8Get]() As Global.System.Data.DataTable
            Return Me.dt_TransactionData
        End Function

        Public Shadows Function [ValueType___Expr8Get]() As Global.System.Data.DataTable
            GetValueTypeValues()
            Return [__Expr8Get]()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Sub [__Expr8Set](value As Global.System.Data.DataTable)
            Me.dt_TransactionData = value
        End Sub

        Public Shadows Sub [ValueType___Expr8Set](value As Global.System.Data.DataTable)
            GetValueTypeValues()
            [__Expr8Set](value)
            SetValueTypeValues()
        End Sub

        Friend Function [__Expr10GetTree]() As Global.System.Linq.Expressions.Expression
            ' This tree has the same shape as the one for expression 4 and also reads
            ' TransactionItem. Each expression id keeps its own builder and getter pair, so each
            ' compiled expression has its own entry point even when the bodies match.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Data.DataRow)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Data.DataRow))(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_TransactionItem", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance), Nothing, New Global.System.Type(-1) {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr10Get]() As Global.System.Data.DataRow
            Return Me.TransactionItem
        End Function

        Public Shadows Function [ValueType___Expr10Get]() As Global.System.Data.DataRow
            GetValueTypeValues()
            Return [__Expr10Get]()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Sub [__Expr10Set](value As Global.System.Data.DataRow)
            Me.TransactionItem = value
        End Sub

        Public Shadows Sub [ValueType___Expr10Set](value As Global.System.Data.DataRow)
            GetValueTypeValues()
            [__Expr10Set](value)
            SetValueTypeValues()
        End Sub

        Friend Function [__Expr14GetTree]() As Global.System.Linq.Expressions.Expression
            ' TransactionNumber is reached with Expression.Field rather than through an accessor,
            ' looked up on the TypedDataContext2 type. The tree reads whatever the field holds at
            ' evaluation time.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Int32)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Int32))(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2).GetField("TransactionNumber", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance))))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr14Get]() As Global.System.Int32
            Return Me.TransactionNumber
        End Function

        Public Shadows Function [ValueType___Expr14Get]() As Global.System.Int32
            GetValueTypeValues()
            Return [__Expr14Get]()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Sub [__Expr14Set](value As Global.System.Int32)
            Me.TransactionNumber = value
        End Sub

        ''' <summary>
        ''' TransactionNumber is an Int32, so the refresh-before and write-back-after pair matters
        ''' here for the same reason as for ShouldStop.
        ''' </summary>
        Public Shadows Sub [ValueType___Expr14Set](value As Global.System.Int32)
            GetValueTypeValues()
            [__Expr14Set](value)
            SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Copies slot 15 into the mirror field, shifted by the offset. With an offset of 4 it
        ''' reads location index 19. CBool turns a Nothing value into False. The base override then
        ''' refreshes its own slots, so each layer handles only the slot it added.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.ShouldStop = CBool(GetVariableValue(15 + Me.locationsOffset))
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Writes ShouldStop back to the same shifted slot and then lets the base write back its
        ''' own mirrored fields. This is the counterpart of GetValueTypeValues.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            SetVariableValue(15 + Me.locationsOffset, Me.ShouldStop)
            MyBase.SetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Checks that the location list can back this context. When validateLocationCount is True,
        ''' fewer than 16 references fails at once, before any indexing. Otherwise the offset is
        ''' derived: with 20 references, offset = 20 - 16 = 4, so ShouldStop must sit at index 19.
        ''' The base is then called with False so it reuses this offset instead of deriving one from
        ''' its own smaller count.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), validateLocationCount As Global.System.Boolean, offset As Global.System.Int32) As Global.System.Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 16) Then Return False
            If validateLocationCount Then offset = locationReferences.Count - 16

            ' Stored in a Shared field, so the last Validate call decides the value for every
            ' instance. Constructors that compute the offset subtract this count, so Validate has
            ' to run before them.
            expectedLocationsCount = 16
            ' IsNot compares Type objects by identity, so the variable's type must be exactly
            ' Boolean. A variable of another type with the right name still fails.
            If (locationReferences(offset + 15).Name <> "ShouldStop" OrElse locationReferences(offset + 15).Type IsNot GetType(Global.System.Boolean)) Then
                Return False
            End If

            Return Main_Expressions.Main_Expressions_TypedDataContext3.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only counterpart of context 4. It uses the same slot layout and Validate rules and
    ''' keeps its own ShouldStop mirror field, but it exposes only getters and does not override
    ''' SetValueTypeValues, so it never writes ShouldStop back.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),
     Global.System.ComponentModel.BrowsableAttribute(False),
     EditorBrowsable(EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext4_ForReadOnly
        Inherits Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly

        ''' <summary>
        ''' Passes False to the base so the base does not derive an offset from its own expected
        ''' count. This layer then derives locations.Count - expectedLocationsCount, for example 20
        ''' - 16 = 4. SetLocationsOffset pushes that value down through every base layer.
        ''' </summary>
        Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), activityContext As Global.System.Activities.ActivityContext, computelocationsOffset As Global.System.Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        ''' <summary>
        ''' Same offset handling for a list of Location objects instead of LocationReference
        ''' objects.
        ''' </summary>
        Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), computelocationsOffset As Global.System.Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        ''' <summary>
        ''' This overload does not set locationsOffset here, so the field keeps whatever value it
        ''' already holds.
        ''' </summary>
        Public Sub New(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Shadows gives this class a static helper with the same signature that forwards to
        ''' CompiledDataContext.GetCompiledDataContextCache, so callers reach the cache through the
        ''' specific context class.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Global.System.Boolean, compiledDataContextCount As Global.System.Int32) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Each layer stores the offset in its own private field, because a base layer's private
        ''' field is not visible here. It then chains down, so every layer ends up using the same
        ''' offset.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Global.System.Int32)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Offset added to this layer's slot numbers before indexing the location list. It is 0
        ''' until SetLocationsOffset runs.
        ''' </summary>
        Private locationsOffset As Global.System.Int32

        Friend Function [__Expr1GetTree]() As Global.System.Linq.Expressions.Expression
            ' Looks up ShouldStop on the ForReadOnly type itself, since this class declares its
            ' own field.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Boolean)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Boolean))(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly).GetField("ShouldStop", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance))))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr1Get]() As Global.System.Boolean
            Return Me.ShouldStop
        End Function

        Public Shadows Function [ValueType___Expr1Get]() As Global.System.Boolean
            GetValueTypeValues()
            Return [__Expr1Get]()
        End Function

        Friend Function [__Expr2GetTree]() As Global.System.Linq.Expressions.Expression
            ' Converts the string constant to Object so the body's type matches the Object return
            ' type of Func(Of Object). Neither the tree nor the getter uses any context state,
            ' though the wrapper still refreshes the mirrored fields.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Object)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Object))(Global.System.Linq.Expressions.Expression.Convert(Global.System.Linq.Expressions.Expression.Constant("Stop process requested.", GetType(Global.System.String)), GetType(Global.System.Object)))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr2Get]() As Global.System.Object
            Return "Stop process requested."
        End Function

        Public Shadows Function [ValueType___Expr2Get]() As Global.System.Object
            GetValueTypeValues()
            Return [__Expr2Get]()
        End Function

        Friend Function [__Expr3GetTree]() As Global.System.Linq.Expressions.Expression
            ' Constant(Nothing, GetType(DataRow)) gives the null a DataRow type. An untyped null
            ' constant would be typed Object, and Lambda(Of Func(Of DataRow)) would reject that
            ' body.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Data.DataRow)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Data.DataRow))(Global.System.Linq.Expressions.Expression.Constant(Nothing, GetType(Global.System.Data.DataRow)))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr3Get]() As Global.System.Data.DataRow
            Return Nothing
        End Function

        Public Shadows Function [ValueType___Expr3Get]() As Global.System.Data.DataRow
            GetValueTypeValues()
            Return [__Expr3Get]()
        End Function

        Friend Function [__Expr9GetTree]() As Global.System.Linq.Expressions.Expression
            ' Reads the DataRow array through get_WIList on the TypedDataContext2_ForReadOnly
            ' type. The getter returns the array reference the property returns.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Data.DataRow())) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Data.DataRow()))(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_WIList", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance), Nothing, New Global.System.Type(-1) {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr9Get]() As Global.System.Data.DataRow()
            Return Me.WIList
        End Function

        Public Shadows Function [ValueType___Expr9Get]() As Global.System.Data.DataRow()
            GetValueTypeValues()
            Return [__Expr9Get]()
        End Function

        Friend Function [__Expr11GetTree]() As Global.System.Linq.Expressions.Expression
            ' Read-only access to the TransactionNumber field, resolved on the
            ' TypedDataContext2_ForReadOnly type.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Int32)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Int32))(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("TransactionNumber", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance))))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr11Get]() As Global.System.Int32
            Return Me.TransactionNumber
        End Function

        Public Shadows Function [ValueType___Expr11Get]() As Global.System.Int32
            GetValueTypeValues()
            Return [__Expr11Get]()
        End Function

        Friend Function [__Expr12GetTree]() As Global.System.Linq.Expressions.Expression
            ' Builds a tree over the Config dictionary's getter. Both the tree and the direct
            ' getter return the dictionary reference the property returns.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Collections.Generic.Dictionary(Of System.String, Object))) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Collections.Generic.Dictionary(Of System.String, Object)))(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_Config", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance), Nothing, New Global.System.Type(-1) {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr12Get]() As Global.System.Collections.Generic.Dictionary(Of System.String, Object)
            Return Me.Config
        End Function

        Public Shadows Function [ValueType___Expr12Get]() As Global.System.Collections.Generic.Dictionary(Of System.String, Object)
            GetValueTypeValues()
            Return [__Expr12Get]()
        End Function

        Friend Function [__Expr13GetTree]() As Global.System.Linq.Expressions.Expression
            ' AddChecked makes the tree add 1 with an overflow check. A TransactionNumber of 5
            ' gives 6, but Int32.MaxValue throws OverflowException instead of wrapping. The VB +
            ' below also checks overflow unless integer overflow checks are turned off for the
            ' project.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Int32)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Int32))(Global.System.Linq.Expressions.Expression.AddChecked(Global.System.Linq.Expressions.Expression.Field(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly).GetField("TransactionNumber", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance))), Global.System.Linq.Expressions.Expression.Constant(1, GetType(Global.System.Int32))))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr13Get]() As Global.System.Int32
            Return (Me.TransactionNumber + 1)
        End Function

        Public Shadows Function [ValueType___Expr13Get]() As Global.System.Int32
            GetValueTypeValues()
            Return [__Expr13Get]()
        End Function

        ''' <summary>
        ''' Mirror of slot 15 for read-only expressions. Only GetValueTypeValues fills it, and
        ''' nothing in this class writes it back.
        ''' </summary>
        Protected ShouldStop As Global.System.Boolean

        ''' <summary>
        ''' Same slot-15 read as the writable context, followed by the base refresh for the lower
        ''' slots.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.ShouldStop = CBool(GetVariableValue(15 + Me.locationsOffset))
            MyBase.GetValueTypeValues()
        End Sub

        ''' <summary>
        ''' Private and Shared, so each class keeps its own count, shared across all of that class's
        ''' instances. Validate writes it, and the constructors read it.
        ''' </summary>
        Private Shared expectedLocationsCount As Global.System.Int32
        ''' <summary>
        ''' Applies the same 16-slot and ShouldStop name and type checks as the writable variant,
        ''' then chains into context 3's ForReadOnly Validate with the offset already fixed.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), validateLocationCount As Global.System.Boolean, offset As Global.System.Int32) As Global.System.Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 16) Then Return False
            If validateLocationCount Then offset = locationReferences.Count - 16

            expectedLocationsCount = 16
            If (locationReferences(offset + 15).Name <> "ShouldStop" OrElse locationReferences(offset + 15).Type IsNot GetType(Global.System.Boolean)) Then
                Return False
            End If

            Return Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Adds the Exception variable at slot 16, which makes 17 locations in all. Because Exception
    ''' is a reference type, it is a property that reads and writes the location on each access
    ''' rather than a mirrored field. It therefore adds no override of GetValueTypeValues or
    ''' SetValueTypeValues.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),
     Global.System.ComponentModel.BrowsableAttribute(False),
     EditorBrowsable(EditorBrowsableState.Never)>
    Private Class Main_Expressions_TypedDataContext5
        Inherits Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4

        ''' <summary>
        ''' The offset is the location count minus this class's expected count of 17. With 21
        ''' locations the offset is 4, so Exception is read from index 20.
        ''' </summary>
        Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), activityContext As Global.System.Activities.ActivityContext, computelocationsOffset As Global.System.Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), computelocationsOffset As Global.System.Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Shadows hides any inherited member named Exception. The getter's CType passes Nothing
        ''' through unchanged but throws InvalidCastException if the location holds a non-Exception
        ''' value. The setter writes directly to the location, so no later write-back is needed.
        ''' </summary>
        Protected Shadows Property Exception As Global.System.Exception
            Get
                Return CType(GetVariableValue(16 + Me.locationsOffset), Global.System.Exception)
            End Get
            Set
                SetVariableValue(16 + Me.locationsOffset, Value)
            End Set
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Global.System.Boolean, compiledDataContextCount As Global.System.Int32) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset for this layer's own slot 16 and chains down so context 4 and its
        ''' bases use the same offset.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Global.System.Int32)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        Private locationsOffset As Global.System.Int32

        Friend Function [__Expr17GetTree]() As Global.System.Linq.Expressions.Expression
            ' A third tree over TransactionItem, this time with the constant typed as context 5
            ' while the accessor still comes from the TypedDataContext2 type.
            Dim exprLambda as Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Global.System.Data.DataRow)) = Global.System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Global.System.Data.DataRow))(Global.System.Linq.Expressions.Expression.Property(Global.System.Linq.Expressions.Expression.Constant(Me, GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext5)), GetType(Global.Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext2).GetMethod("get_TransactionItem", (Global.System.Reflection.BindingFlags.NonPublic Or Global.System.Reflection.BindingFlags.Instance), Nothing, New Global.System.Type(-1) {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprLambda)
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Function [__Expr17Get]() As Global.System.Data.DataRow
            Return Me.TransactionItem
        End Function

        ''' <summary>
        ''' Overloads, not Shadows, is used here. MyBase.GetValueTypeValues resolves to context 4's
        ''' override because this class defines none, so ShouldStop and the lower mirrored slots are
        ''' refreshed before the read.
        ''' </summary>
        Public Overloads Function [ValueType___Expr17Get]() As Global.System.Data.DataRow
            MyBase.GetValueTypeValues()
            Return [__Expr17Get]()
        End Function

        <Global.System.Diagnostics.DebuggerHidden()>
        Public Sub [__Expr17Set](value As Global.System.Data.DataRow)
            Me.TransactionItem = value
        End Sub

        ''' <summary>
        ''' Refresh, assign, then write back through context 4's overrides, so ShouldStop and the
        ''' base value types are written back with their current values.
        ''' </summary>
        Public Overloads Sub [ValueType___Expr17Set](value As Global.System.Data.DataRow)
            MyBase.GetValueTypeValues()
            [__Expr17Set](value)
            MyBase.SetValueTypeValues()
        End Sub

        Private Shared expectedLocationsCount As Global.System.Int32
        ''' <summary>
        ''' Requires at least 17 references when counting, and derives offset = count - 17 so that
        ''' Exception is the last entry. For example, with 17 references the offset is 0, Exception
        ''' must be at 16, and context 4's Validate, called with the same offset, then checks
        ''' ShouldStop at 15.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), validateLocationCount As Global.System.Boolean, offset As Global.System.Int32) As Global.System.Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 17) Then Return False
            If validateLocationCount Then offset = locationReferences.Count - 17

            expectedLocationsCount = 17
            ' Both the name and the exact Exception type must match. A variable typed as a
            ' subclass of Exception fails the IsNot identity check.
            If (locationReferences(offset + 16).Name <> "Exception" OrElse locationReferences(offset + 16).Type IsNot GetType(Global.System.Exception)) Then
                Return False
            End If

            Return Main_Expressions.Main_Expressions_TypedDataContext4.Validate(locationReferences, False, offset)
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),
     Global.System.ComponentModel.BrowsableAttribute(False),
     EditorBrowsable(EditorBrowsableState.Never)>
    Partial Private Class Main_Expressions_TypedDataContext5_ForReadOnly
        Inherits Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly

        ''' <summary>
        ''' Derives the offset from the location count minus expectedLocationsCount and pushes it
        ''' down through the read-only chain. The base is told not to compute its own offset.
        ''' </summary>
        Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), activityContext As Global.System.Activities.ActivityContext, computelocationsOffset As Global.System.Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        ''' <summary>
        ''' Same offset handling for a list of Location objects.
        ''' </summary>
        Public Sub New(locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), computelocationsOffset As Global.System.Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then SetLocationsOffset(locations.Count - expectedLocationsCount)
        End Sub

        Public Sub New(locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Read-only view of slot 16. It has a getter only, and the same CType rules apply: Nothing
        ''' passes through and any other non-Exception value throws.
        ''' </summary>
        Protected Shadows ReadOnly Property Exception As Global.System.Exception
            Get
                Return CType(GetVariableValue(16 + Me.locationsOffset), Global.System.Exception)
            End Get
        End Property

        ''' <summary>
        ''' Static cache helper that shadows the base one with an identical signature and forwards
        ''' to CompiledDataContext.GetCompiledDataContextCache.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As Global.System.Activities.ActivityContext, compiledRoot As Global.System.Activities.Activity, forImplementation As Global.System.Boolean, compiledDataContextCount As Global.System.Int32) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Keeps this layer's private copy of the offset in step with every base layer by storing
        ''' it and then chaining down.
        ''' </summary>
        Public Overridable Shadows Sub SetLocationsOffset(locationsOffsetValue As Global.System.Int32)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Offset this layer adds to slot 16 when reading Exception. It is 0 until
        ''' SetLocationsOffset runs.
        ''' </summary>
        Private locationsOffset As Global.System.Int32

    End Class

End Class
