' Supplies typed data contexts through which workflow expressions read, and in one class write,
' workflow variables such as Config, TransactionNumber, Exception and RetryNumber. Each numbered
' expression comes in three forms: a lambda tree handed to the base's RewriteExpressionTree, a
' direct Get (plus a Set where writable), and a ValueType_ wrapper that calls the base's
' GetValueTypeValues first. The classes chain to their bases. Each shared Validate checks the
' length of the location reference list, derives the offset of its block at the list's end,
' records the expected count in a shared field, and defers to its base's Validate with count
' checking turned off. Constructors reuse that shared count to compute the offset, so Validate
' must run before an offset-computing constructor.
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports UiPath.Orchestrator.Client.Models
Imports UiPath.Core
Imports UiPath.Core.Activities
Imports Microsoft.VisualBasic
Imports Microsoft.VisualBasic.CompilerServices
Imports System
Imports System.Runtime.CompilerServices
Imports System.Collections
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Diagnostics
Imports System.Windows.Forms
Imports System.Windows.Markup


Partial Public Class Main_Expressions
    Implements ICompiledExpressionRoot
    
    
    Partial Private Class Main_Expressions_TypedDataContext5_ForReadOnly
        Inherits Main_Expressions_TypedDataContext4_ForReadOnly
        
        ''' <summary>
        ''' Set to 17 by Validate. Being Shared, it is zero until Validate has run once and is
        ''' common to every instance.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Wraps the same concatenation as __Expr15Get in an expression lambda and returns whatever
        ''' the base's RewriteExpressionTree makes of it. Keep the two bodies identical, or the tree
        ''' and direct evaluation will disagree.
        ''' </summary>
        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Object)) = Function() (System.String.Concat(New System.String() {Me.Config.Item("LogMessage_GetTransactionDataError").ToString, Me.TransactionNumber.ToString, ". ", Me.Exception.Message, " at Source: ", Me.Exception.Source}))
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr15Get() As Object
            ' Joins six pieces with no added separators. A config text "Failed at transaction ",
            ' TransactionNumber 3, message "Timeout" and source "Mod" give "Failed at transaction
            ' 3. Timeout at Source: Mod". String.Concat treats a Nothing element, such as a
            ' missing Source, as empty. A Nothing config entry or a Nothing Exception throws
            ' NullReferenceException before the join.
            Return (System.String.Concat(New System.String() {Me.Config.Item("LogMessage_GetTransactionDataError").ToString, Me.TransactionNumber.ToString, ". ", Me.Exception.Message, " at Source: ", Me.Exception.Source}))
        End Function
        
        ''' <summary>
        ''' Calls the base's GetValueTypeValues before evaluating, so the expression runs after that
        ''' base step rather than on whatever state preceded it.
        ''' </summary>
        Public Function ValueType___Expr15Get() As Object
            MyBase.GetValueTypeValues
            Return Me.__Expr15Get
        End Function
        
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            ' Always yields a Nothing DataRow, independent of any variable, in both tree and
            ' direct form.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Data.DataRow)) = Function() CType(Nothing,Global.System.Data.DataRow)
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr16Get() As Global.System.Data.DataRow
            Return CType(Nothing,Global.System.Data.DataRow)
        End Function
        
        Public Function ValueType___Expr16Get() As Global.System.Data.DataRow
            MyBase.GetValueTypeValues
            Return Me.__Expr16Get
        End Function
        
        ''' <summary>
        ''' Returns False when the list is too short or the Exception slot is wrong; otherwise the
        ''' base chain decides. When validateLocationCount is False, the offset passed in by a
        ''' derived class's Validate is used unchanged.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Requires at least 17 references, the number this class's layout spans including its
            ' base's locations.
            If (validateLocationCount AndAlso (locationReferences.Count < 17)) Then
                Return false
            End If
            If validateLocationCount Then
                ' Anchors the 17-entry block at the list's end. With 20 references the offset is
                ' 3, so index offset+16 = 19 is the last reference.
                offset = (locationReferences.Count - 17)
            End If
            Main_Expressions_TypedDataContext5_ForReadOnly.expectedLocationsCount = 17
            ' The final slot of the block must be named exactly "Exception" and typed exactly
            ' System.Exception. A subclass of Exception fails this identity test.
            If ((locationReferences(offset+16).Name<>"Exception") OrElse (locationReferences(offset+16).Type IsNot GetType(Global.System.Exception))) Then
                Return false
            End If
            ' Passes False so the base does not recompute the offset and checks its own slots at
            ' the same offset.
            Return Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
        
    End Class
    
    ''' <summary>
    ''' Writable context layered on Main_Expressions_TypedDataContext2. Its Set and ValueType_Set
    ''' methods assign BusinessException, RetryNumber, ConsecutiveSystemExceptions and
    ''' TransactionNumber.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Private Class Main_Expressions_TypedDataContext6
        Inherits Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Copy of the offset last given to SetLocationsOffset. The base receives the same value.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 15 by Validate. It stays zero until Validate runs, which changes what the
        ''' constructors compute.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Builds the base with offset computation off, then computes the offset here from this
        ''' class's own expected count.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Global.System.Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' After Validate has recorded 15, a list of 18 locations gives offset 3. If
                ' Validate has not run, the count is still 0 and the offset equals the whole list
                ' length.
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext6.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same offset rule as the other constructor, applied to a list of runtime locations
        ''' instead of references.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Global.System.Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext6.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only location references and never sets an offset here, leaving that to the base
        ''' constructor.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Shadows the base helper with a direct pass-through to
        ''' CompiledDataContext.GetCompiledDataContextCache, passing every argument unchanged.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Records the offset locally and forwards the same value to the base, so both levels use
        ''' one offset.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        Friend Function __Expr23GetTree() As System.Linq.Expressions.Expression
            ' Tree form of reading BusinessException. It passes through RewriteExpressionTree like
            ' every other tree here.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.UiPath.Core.BusinessRuleException)) = Function() Me.BusinessException
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr23Get() As Global.UiPath.Core.BusinessRuleException
            Return Me.BusinessException
        End Function
        
        Public Function ValueType___Expr23Get() As Global.UiPath.Core.BusinessRuleException
            MyBase.GetValueTypeValues
            Return Me.__Expr23Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr23Set(ByVal value As Global.UiPath.Core.BusinessRuleException)
            ' Direct assignment with no base bookkeeping. The ValueType_ wrapper adds the
            ' bracketing calls.
            Me.BusinessException = value
        End Sub
        
        ''' <summary>
        ''' Order matters: GetValueTypeValues first, then the assignment, then SetValueTypeValues.
        ''' The same bracket is used for every setter in this class.
        ''' </summary>
        Public Sub ValueType___Expr23Set(ByVal value As Global.UiPath.Core.BusinessRuleException)
            MyBase.GetValueTypeValues
            Me.__Expr23Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr29GetTree() As System.Linq.Expressions.Expression
            ' Reads RetryNumber as a plain Int32. The tree, Get and Set forms for this variable
            ' follow the same pattern as BusinessException.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = Function() Me.RetryNumber
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr29Get() As Integer
            Return Me.RetryNumber
        End Function
        
        Public Function ValueType___Expr29Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr29Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr29Set(ByVal value As Integer)
            Me.RetryNumber = value
        End Sub
        
        Public Sub ValueType___Expr29Set(ByVal value As Integer)
            MyBase.GetValueTypeValues
            Me.__Expr29Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr31GetTree() As System.Linq.Expressions.Expression
            ' Reads ConsecutiveSystemExceptions. Its Set and ValueType_Set use the same bracketing
            ' as the other writable variables.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = Function() Me.ConsecutiveSystemExceptions
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr31Get() As Integer
            Return Me.ConsecutiveSystemExceptions
        End Function
        
        Public Function ValueType___Expr31Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr31Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr31Set(ByVal value As Integer)
            Me.ConsecutiveSystemExceptions = value
        End Sub
        
        Public Sub ValueType___Expr31Set(ByVal value As Integer)
            MyBase.GetValueTypeValues
            Me.__Expr31Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        Friend Function __Expr34GetTree() As System.Linq.Expressions.Expression
            ' Reads TransactionNumber, the same variable that __Expr15 in the read-only context
            ' formats into its message.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = Function() Me.TransactionNumber
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr34Get() As Integer
            Return Me.TransactionNumber
        End Function
        
        Public Function ValueType___Expr34Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr34Get
        End Function
        
        <DebuggerHidden()>  _
        Public Sub __Expr34Set(ByVal value As Integer)
            Me.TransactionNumber = value
        End Sub
        
        Public Sub ValueType___Expr34Set(ByVal value As Integer)
            MyBase.GetValueTypeValues
            Me.__Expr34Set(value)
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Same scheme as the 17-slot Validate but with a 15-entry block, and it checks no slot of
        ''' its own before deferring to its base.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 15)) Then
                Return false
            End If
            If validateLocationCount Then
                ' With exactly 15 references the offset is 0. With 16 it is 1, so the block
                ' occupies the last 15 entries.
                offset = (locationReferences.Count - 15)
            End If
            Main_Expressions_TypedDataContext6.expectedLocationsCount = 15
            ' Hands on to Main_Expressions_TypedDataContext2.Validate with count checking off,
            ' matching this class's base type.
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
        
    End Class
    
    <EditorBrowsableAttribute(EditorBrowsableState.Never),  _
     BrowsableAttribute(false),  _
     GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    Partial Private Class Main_Expressions_TypedDataContext6_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Mirror of the writable class's offset copy, forwarded to
        ''' Main_Expressions_TypedDataContext2_ForReadOnly.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 15 by Validate for this read-only class. It is zero before that, so constructors
        ''' computing an offset then use the full list length.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Computes the offset from this class's own shared count. That count is separate from the
        ''' writable class's field of the same name.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Global.System.Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Global.System.Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Main_Expressions_TypedDataContext6_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' No offset computation happens here. The base constructor receives the references as
        ''' given.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Keeps the local copy and the base's offset in step by forwarding the same value.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub
        
        Friend Function __Expr22GetTree() As System.Linq.Expressions.Expression
            ' Constant Nothing of type BusinessRuleException. The read-only context has no getter
            ' that reads the variable here.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.UiPath.Core.BusinessRuleException)) = Function() CType(Nothing,Global.UiPath.Core.BusinessRuleException)
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr22Get() As Global.UiPath.Core.BusinessRuleException
            Return CType(Nothing,Global.UiPath.Core.BusinessRuleException)
        End Function
        
        Public Function ValueType___Expr22Get() As Global.UiPath.Core.BusinessRuleException
            MyBase.GetValueTypeValues
            Return Me.__Expr22Get
        End Function
        
        Friend Function __Expr24GetTree() As System.Linq.Expressions.Expression
            ' Tree form of converting TransactionID to Int32. Keep it in step with __Expr24Get.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Int32)) = Function() Global.System.Convert.ToInt32(Me.TransactionID)
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr24Get() As Integer
            ' Convert.ToInt32 on a String returns 0 for Nothing and turns "42" into 42. It throws
            ' FormatException for non-numeric text and OverflowException beyond the Int32 range.
            Return Global.System.Convert.ToInt32(Me.TransactionID)
        End Function
        
        Public Function ValueType___Expr24Get() As Integer
            MyBase.GetValueTypeValues
            Return Me.__Expr24Get
        End Function
        
        Friend Function __Expr25GetTree() As System.Linq.Expressions.Expression
            ' Returns the Config dictionary itself, not a copy. __Expr32 yields the same object.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Collections.Generic.Dictionary(Of String, Object))) = Function() Me.Config
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr25Get() As Global.System.Collections.Generic.Dictionary(Of String, Object)
            Return Me.Config
        End Function
        
        Public Function ValueType___Expr25Get() As Global.System.Collections.Generic.Dictionary(Of String, Object)
            MyBase.GetValueTypeValues
            Return Me.__Expr25Get
        End Function
        
        Friend Function __Expr26GetTree() As System.Linq.Expressions.Expression
            ' Reads TransactionItem as a DataRow. The value is Nothing whenever the variable holds
            ' Nothing.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Data.DataRow)) = Function() Me.TransactionItem
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr26Get() As Global.System.Data.DataRow
            Return Me.TransactionItem
        End Function
        
        Public Function ValueType___Expr26Get() As Global.System.Data.DataRow
            MyBase.GetValueTypeValues
            Return Me.__Expr26Get
        End Function
        
        Friend Function __Expr27GetTree() As System.Linq.Expressions.Expression
            ' Reads TransactionField2 as a String. __Expr28 does the same for TransactionField1.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.TransactionField2
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr27Get() As String
            Return Me.TransactionField2
        End Function
        
        Public Function ValueType___Expr27Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr27Get
        End Function
        
        Friend Function __Expr28GetTree() As System.Linq.Expressions.Expression
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.TransactionField1
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr28Get() As String
            Return Me.TransactionField1
        End Function
        
        Public Function ValueType___Expr28Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr28Get
        End Function
        
        Friend Function __Expr30GetTree() As System.Linq.Expressions.Expression
            ' Constant Nothing Exception, in contrast to the 17-slot context, which reads the
            ' Exception variable.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Exception)) = Function() CType(Nothing,Global.System.Exception)
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr30Get() As Global.System.Exception
            Return CType(Nothing,Global.System.Exception)
        End Function
        
        Public Function ValueType___Expr30Get() As Global.System.Exception
            MyBase.GetValueTypeValues
            Return Me.__Expr30Get
        End Function
        
        Friend Function __Expr32GetTree() As System.Linq.Expressions.Expression
            ' Same body as __Expr25: both expressions return the one Config dictionary.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Collections.Generic.Dictionary(Of String, Object))) = Function() Me.Config
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr32Get() As Global.System.Collections.Generic.Dictionary(Of String, Object)
            Return Me.Config
        End Function
        
        Public Function ValueType___Expr32Get() As Global.System.Collections.Generic.Dictionary(Of String, Object)
            MyBase.GetValueTypeValues
            Return Me.__Expr32Get
        End Function
        
        Friend Function __Expr33GetTree() As System.Linq.Expressions.Expression
            ' Constant Nothing DataRow, like __Expr16. It does not read TransactionItem.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.System.Data.DataRow)) = Function() CType(Nothing,Global.System.Data.DataRow)
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr33Get() As Global.System.Data.DataRow
            Return CType(Nothing,Global.System.Data.DataRow)
        End Function
        
        Public Function ValueType___Expr33Get() As Global.System.Data.DataRow
            MyBase.GetValueTypeValues
            Return Me.__Expr33Get
        End Function
        
        Friend Function __Expr35GetTree() As System.Linq.Expressions.Expression
            ' Returns TransactionID unconverted. __Expr24 is the Int32 form of the same variable.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.TransactionID
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr35Get() As String
            Return Me.TransactionID
        End Function
        
        Public Function ValueType___Expr35Get() As String
            MyBase.GetValueTypeValues
            Return Me.__Expr35Get
        End Function
        
        Friend Function __Expr36GetTree() As System.Linq.Expressions.Expression
            ' Constant Nothing BusinessRuleException, identical in effect to __Expr22.
            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Global.UiPath.Core.BusinessRuleException)) = Function() CType(Nothing,Global.UiPath.Core.BusinessRuleException)
            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function
        
        <DebuggerHidden()>  _
        Public Function __Expr36Get() As Global.UiPath.Core.BusinessRuleException
            Return CType(Nothing,Global.UiPath.Core.BusinessRuleException)
        End Function
        
        Public Function ValueType___Expr36Get() As Global.UiPath.Core.BusinessRuleException
            MyBase.GetValueTypeValues
            Return Me.__Expr36Get
        End Function
        
    End Class
    
End Class
