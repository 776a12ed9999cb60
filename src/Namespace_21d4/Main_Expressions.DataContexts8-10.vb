' Nested typed data contexts let compiled VB expressions read and write workflow variables by slot
' position in a list of locations, and each context exposes numbered expression members. For each
' expression, a GetTree function builds a LINQ lambda and passes it through RewriteExpressionTree.
' A Get function evaluates the same body directly, and a ValueType_ getter calls
' GetValueTypeValues before delegating; writable contexts add Set and ValueType_ Set members that
' end with SetValueTypeValues. Each class adds one slot to an inherited chain: its shared Validate
' checks the list, works out the offset, stores expectedLocationsCount, checks its own slot's name
' and type, and then hands the same offset to the parent's Validate. Constructors that compute an
' offset subtract that shared count, so Validate has to run on a class before those constructors
' depend on it, and ForReadOnly classes mirror the writable ones with getters only.
Option Strict Off
Imports System
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq.Expressions
Imports System.Xaml
Imports UiPath.Core
Imports UiPath.Core.Activities
Imports UiPath.Orchestrator.Client.Models
Imports Microsoft.VisualBasic.CompilerServices
Imports System.Runtime.CompilerServices
Imports System.Windows.Markup

Partial Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    Partial Private Class Main_Expressions_TypedDataContext8_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly
        
        ''' <summary>
        ''' The lambda is typed as Expression(Of Func(...)), so the VB compiler builds an expression
        ''' tree rather than a delegate; the tree goes through RewriteExpressionTree, and whatever
        ''' that returns is the result.
        ''' </summary>
        Friend Function __Expr40GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.BusinessRuleException)) = Function() Me.Exception
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        ''' <summary>
        ''' Evaluates the same body as __Expr40GetTree without building a tree. If either one
        ''' changes, the other must change the same way, because tree-based callers and direct
        ''' callers would otherwise see different values. DebuggerHidden keeps the debugger from
        ''' stepping into this one-line body.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr40Get() As UiPath.Core.BusinessRuleException
            Return Me.Exception
        End Function
        
        ''' <summary>
        ''' Gives the same result as __Expr40Get, with GetValueTypeValues called first; every
        ''' ValueType_ getter in these classes uses this two-step order.
        ''' </summary>
        Public Function ValueType___Expr40Get() As UiPath.Core.BusinessRuleException
            Me.GetValueTypeValues
            Return Me.__Expr40Get
        End Function
        
        ''' <summary>
        ''' Expression numbers are interleaved across the nested classes (52 is in
        ''' TypedDataContext9_ForReadOnly, 53 in TypedDataContext10_ForReadOnly, 54 in
        ''' TypedDataContext10), so the numbers inside one class need not be consecutive.
        ''' </summary>
        Friend Function __Expr42GetTree() As System.Linq.Expressions.Expression
            ' Reads TransactionField2 through an inherited member; __Expr43 reads
            ' TransactionField1, so the field order is the reverse of the number order.
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.TransactionField2
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr42Get() As String
            Return Me.TransactionField2
        End Function
        
        Public Function ValueType___Expr42Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr42Get
        End Function
        
        Friend Function __Expr43GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.TransactionField1
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr43Get() As String
            Return Me.TransactionField1
        End Function
        
        Public Function ValueType___Expr43Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr43Get
        End Function
        
        ''' <summary>
        ''' The body is the literal Nothing, so the tree is a constant null typed as
        ''' System.Exception. __Expr45Get always returns Nothing and reads no location.
        ''' </summary>
        Friend Function __Expr45GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() Nothing
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr45Get() As System.Exception
            Return Nothing
        End Function
        
        Public Function ValueType___Expr45Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr45Get
        End Function
        
        Friend Function __Expr47GetTree() As System.Linq.Expressions.Expression
            ' Returns the dictionary reference that Config yields, so a caller that adds or
            ' changes entries affects that same object rather than a copy.
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.Generic.Dictionary(Of String,Object))) = Function() Me.Config
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr47Get() As System.Collections.Generic.Dictionary(Of String,Object)
            Return Me.Config
        End Function
        
        Public Function ValueType___Expr47Get() As System.Collections.Generic.Dictionary(Of String,Object)
            Me.GetValueTypeValues
            Return Me.__Expr47Get
        End Function
        
        ''' <summary>
        ''' Same pattern as __Expr45, a typed null for System.Data.DataRow; the result never depends
        ''' on the data context.
        ''' </summary>
        Friend Function __Expr48GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataRow)) = Function() Nothing
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr48Get() As System.Data.DataRow
            Return Nothing
        End Function
        
        Public Function ValueType___Expr48Get() As System.Data.DataRow
            Me.GetValueTypeValues
            Return Me.__Expr48Get
        End Function
        
        ''' <summary>
        ''' Reads TransactionID through an inherited member and applies no conversion; the String is
        ''' returned as held.
        ''' </summary>
        Friend Function __Expr50GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() Me.TransactionID
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr50Get() As String
            Return Me.TransactionID
        End Function
        
        Public Function ValueType___Expr50Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr50Get
        End Function
        
        ''' <summary>
        ''' BusinessException has the same type as the Exception read by __Expr40, but it is a
        ''' separate member, so the two expressions can yield different objects.
        ''' </summary>
        Friend Function __Expr51GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.BusinessRuleException)) = Function() Me.BusinessException
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr51Get() As UiPath.Core.BusinessRuleException
            Return Me.BusinessException
        End Function
        
        Public Function ValueType___Expr51Get() As UiPath.Core.BusinessRuleException
            Me.GetValueTypeValues
            Return Me.__Expr51Get
        End Function
        
        ''' <summary>
        ''' The first test passes when validateLocationCount is False, or when it is True and at
        ''' least 18 references exist. With 18 references the offset becomes 0 and index 17 is
        ''' checked. With 21 references it becomes 3 and index 20 is checked.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 18))  _
                        = false) Then
                ' When counting is off, the caller's offset is used as given, so the caller must
                ' already keep offset + 17 inside the list.
                If validateLocationCount Then
                    offset = (locationReferences.Count - 18)
                End If
                ' Stored in a shared field, so one value serves every instance of this class,
                ' whichever list was validated last.
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly.expectedLocationsCount = 18
                ' The Type test uses Is, which is reference equality on Type objects, so the slot
                ' must be declared exactly as BusinessRuleException; a subclass or base type
                ' fails.
                If ((locationReferences(offset + 17).Name <> "Exception")  _
                            OrElse  _
                            Not (locationReferences(offset + 17).Type Is GetType(UiPath.Core.BusinessRuleException))) Then
                    Return false
                Else
                    ' Passes False and the offset computed here, so the parent checks its lower
                    ' slots relative to this offset instead of recomputing one from its own
                    ' smaller count.
                    Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locationReferences, false, offset)
                End If
            Else
                ' Reached only when counting was requested and fewer than 18 references exist; no
                ' element is indexed in that case.
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' This writable context adds slot 18, a System.Exception named exception, on top of
    ''' TypedDataContext8. It declares no expression members, only the slot accessor, the offset
    ''' plumbing and Validate.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext9
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8
        
        ''' <summary>
        ''' Offset of this context's slots within the locations list; it stays 0 unless
        ''' SetLocationsOffset runs.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Validate sets it to 19. Until then it is 0, and a constructor asked to compute the
        ''' offset would subtract nothing from the count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Passes False to the base so the base skips its own offset calculation. When requested,
        ''' this class computes a single offset and SetLocationsOffset pushes it down the chain; for
        ''' example, 20 locations minus 19 gives offset 1.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext9.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Overload for runtime Location objects. It uses the same rule as the LocationReference
        ''' constructor, so both forms index the same slots for the same count.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext9.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Reference-only overload that computes no offset, so locationsOffset keeps its default of
        ''' 0.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' The slot index is 18 plus the offset, so with offset 1 the property reads and writes
        ''' location 19. CType lets Nothing through, but a stored value that is not an Exception
        ''' makes the getter throw InvalidCastException.
        ''' </summary>
        Protected Property exception() As System.Exception
            Get
                Return CType(Me.GetVariableValue((18 + Me.locationsOffset)),Global.System.Exception)
            End Get
            Set
                Me.SetVariableValue((18 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Passes all five arguments unchanged to CompiledDataContext.GetCompiledDataContextCache.
        ''' Shadows hides any inherited member of the same name, so a call qualified with this class
        ''' binds here.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the value locally and forwards it to the base, so every level of the chain
        ''' indexes from the same offset. A further override has to keep calling this for the levels
        ''' to stay aligned.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' With 19 references the offset is 0 and index 18 must be named "exception" and typed
        ''' exactly System.Exception. The check then continues in TypedDataContext8.Validate with
        ''' that offset, and with fewer than 19 references and counting on, the method returns False
        ''' at once.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 19))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 19)
                End If
                ' This shared field belongs to TypedDataContext9 alone, so validating another
                ' class in this file leaves this value untouched.
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext9.expectedLocationsCount = 19
                If ((locationReferences(offset + 18).Name <> "exception")  _
                            OrElse  _
                            Not (locationReferences(offset + 18).Type Is GetType(System.Exception))) Then
                    Return false
                Else
                    Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8.Validate(locationReferences, false, offset)
                End If
            Else
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' Read-only counterpart of TypedDataContext9, built on TypedDataContext8_ForReadOnly. It
    ''' exposes slot 18 through a getter only and holds the expression that formats the failure
    ''' text.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext9_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly
        
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Uses the same offset rule as TypedDataContext9, but it reads this class's own shared
        ''' expectedLocationsCount, which only this class's Validate sets.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext9_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext9_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' No setter is declared, so expressions in this class can read slot 18 plus the offset but
        ''' cannot assign it.
        ''' </summary>
        Protected ReadOnly Property exception() As System.Exception
            Get
                Return CType(Me.GetVariableValue((18 + Me.locationsOffset)),Global.System.Exception)
            End Get
        End Property
        
        ''' <summary>
        ''' Same pass-through as in TypedDataContext9: every argument goes unchanged to
        ''' GetCompiledDataContextCache.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Keeps the local offset and the base chain's offset equal; the exception getter depends
        ''' on the local copy.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' VB identifiers are case-insensitive, so Me.exception binds to the read-only property
        ''' declared in this class, which reads slot 18 plus the offset.
        ''' </summary>
        Friend Function __Expr52GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Object)) = Function() "SetTransactionStatus.xaml failed: " + Me.exception.Message + " at Source: " + Me.exception.Source
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr52Get() As Object
            ' With Message "Timeout" and Source "Orders", the result is "SetTransactionStatus.xaml
            ' failed: Timeout at Source: Orders". The return type is Object, but the value is the
            ' concatenated String. If the slot holds Nothing, reading Message throws
            ' NullReferenceException.
            Return "SetTransactionStatus.xaml failed: " + Me.exception.Message + " at Source: " + Me.exception.Source
        End Function
        
        ''' <summary>
        ''' A reference-typed result still goes through GetValueTypeValues first, the same as every
        ''' other ValueType_ getter.
        ''' </summary>
        Public Function ValueType___Expr52Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr52Get
        End Function
        
        ''' <summary>
        ''' Checks the same slot and type as TypedDataContext9.Validate but continues down the
        ''' read-only chain through TypedDataContext8_ForReadOnly.Validate.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 19))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 19)
                End If
                ' Kept separate from TypedDataContext9's field of the same name, so each of the
                ' two classes must be validated before its own constructors compute an offset.
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext9_ForReadOnly.expectedLocationsCount = 19
                If ((locationReferences(offset + 18).Name <> "exception")  _
                            OrElse  _
                            Not (locationReferences(offset + 18).Type Is GetType(System.Exception))) Then
                    Return false
                Else
                    Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly.Validate(locationReferences, false, offset)
                End If
            Else
                Return false
            End If
        End Function
    End Class
    
    ''' <summary>
    ''' This writable context branches directly from TypedDataContext6, not from 8 or 9, and places
    ''' a System.Exception named Exception at slot 17. On the TypedDataContext8_ForReadOnly chain,
    ''' slot 17 is typed BusinessRuleException instead.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext10
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6
        
        ''' <summary>
        ''' Offset for slot 17 and for every inherited slot on this branch; SetLocationsOffset sets
        ''' it.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' For example, 18 locations with expectedLocationsCount 18 give offset 0, and 19 locations
        ''' give offset 1, so Exception then reads location 18.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' No offset is computed, so the property reads index 17 until SetLocationsOffset is
        ''' called.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' The slot index is 17 plus the offset. The getter's CType lets Nothing through and throws
        ''' for a non-Exception value, and the setter writes the value unchanged.
        ''' </summary>
        Protected Property Exception() As System.Exception
            Get
                Return CType(Me.GetVariableValue((17 + Me.locationsOffset)),Global.System.Exception)
            End Get
            Set
                Me.SetVariableValue((17 + Me.locationsOffset), value)
            End Set
        End Property
        
        ''' <summary>
        ''' Same pass-through to GetCompiledDataContextCache as in the other classes, hidden behind
        ''' Shadows.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Forwards the offset to TypedDataContext6 so that the inherited slots line up with slot
        ''' 17.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Because __Expr54Set exists alongside the getter, this expression can serve as an
        ''' assignment target; the tree, the getter and the setter all name Me.SystemException.
        ''' </summary>
        Friend Function __Expr54GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() Me.SystemException
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr54Get() As System.Exception
            Return Me.SystemException
        End Function
        
        Public Function ValueType___Expr54Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr54Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr54Set(ByVal value As System.Exception)
            ' Assigns through the inherited SystemException member; the Exception slot at 17 is
            ' left unchanged.
            Me.SystemException = value
        End Sub
        
        ''' <summary>
        ''' Value-type locations are read before the set and written back after it.
        ''' </summary>
        Public Sub ValueType___Expr54Set(ByVal value As System.Exception)
            Me.GetValueTypeValues
            Me.__Expr54Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' RetryNumber is an Integer, a value type. Its reads and writes go through the ValueType_
        ''' members, which bracket the access with GetValueTypeValues and SetValueTypeValues.
        ''' </summary>
        Friend Function __Expr57GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function() Me.RetryNumber
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr57Get() As Integer
            Return Me.RetryNumber
        End Function
        
        Public Function ValueType___Expr57Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr57Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr57Set(ByVal value As Integer)
            Me.RetryNumber = value
        End Sub
        
        ''' <summary>
        ''' Same read, assign and write-back order as ValueType___Expr54Set. Changing the order
        ''' would write back before the new value is assigned.
        ''' </summary>
        Public Sub ValueType___Expr57Set(ByVal value As Integer)
            Me.GetValueTypeValues
            Me.__Expr57Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' ConsecutiveSystemExceptions is another Integer with a get and set pair, so it follows
        ''' the same value-type path as RetryNumber.
        ''' </summary>
        Friend Function __Expr59GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function() Me.ConsecutiveSystemExceptions
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr59Get() As Integer
            Return Me.ConsecutiveSystemExceptions
        End Function
        
        Public Function ValueType___Expr59Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr59Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr59Set(ByVal value As Integer)
            Me.ConsecutiveSystemExceptions = value
        End Sub
        
        ''' <summary>
        ''' The value is assigned between the refresh and the write-back, so the write-back includes
        ''' it.
        ''' </summary>
        Public Sub ValueType___Expr59Set(ByVal value As Integer)
            Me.GetValueTypeValues
            Me.__Expr59Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' TransactionNumber is exposed for both reading and writing, which makes it another
        ''' assignable target on this branch.
        ''' </summary>
        Friend Function __Expr62GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of Integer)) = Function() Me.TransactionNumber
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr62Get() As Integer
            Return Me.TransactionNumber
        End Function
        
        Public Function ValueType___Expr62Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr62Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr62Set(ByVal value As Integer)
            Me.TransactionNumber = value
        End Sub
        
        ''' <summary>
        ''' Uses the same three steps as the other ValueType_ setters; the new TransactionNumber is
        ''' applied before SetValueTypeValues runs.
        ''' </summary>
        Public Sub ValueType___Expr62Set(ByVal value As Integer)
            Me.GetValueTypeValues
            Me.__Expr62Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' With 18 references the offset is 0 and index 17 must be "Exception" typed exactly
        ''' System.Exception, and the check then continues in TypedDataContext6.Validate. A list
        ''' whose slot 17 holds a BusinessRuleException fails here even though it passes
        ''' TypedDataContext8_ForReadOnly.Validate.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 18))  _
                        = false) Then
                If validateLocationCount Then
                    offset = (locationReferences.Count - 18)
                End If
                ' Constructors of TypedDataContext10 read this shared value when they are asked to
                ' compute the offset.
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10.expectedLocationsCount = 18
                If ((locationReferences(offset + 17).Name <> "Exception")  _
                            OrElse  _
                            Not (locationReferences(offset + 17).Type Is GetType(System.Exception))) Then
                    Return false
                Else
                    ' Passes False and the current offset, so TypedDataContext6 checks its slots
                    ' in the same window instead of recomputing the offset from its own count.
                    Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6.Validate(locationReferences, false, offset)
                End If
            Else
                Return false
            End If
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_Expressions_TypedDataContext10_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly
        
        ''' <summary>
        ''' Offset used by the read-only Exception getter and forwarded to
        ''' TypedDataContext6_ForReadOnly.
        ''' </summary>
        Private locationsOffset As Integer
        
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Follows the same pattern as TypedDataContext10: the base gets False, and this class
        ''' computes one offset for the whole chain.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                ' Relies on the shared expectedLocationsCount, which Validate below sets to 18.
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' The Location overload applies the same subtraction, so 20 locations give offset 2 here
        ''' after Validate has set the count to 18.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Getter-only access to slot 17 plus the offset, with the same CType behaviour as
        ''' TypedDataContext10.Exception.
        ''' </summary>
        Protected ReadOnly Property Exception() As System.Exception
            Get
                Return CType(Me.GetVariableValue((17 + Me.locationsOffset)),Global.System.Exception)
            End Get
        End Property
        
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As [Object], ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer)As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Keeps the local offset and the read-only base chain in step, so inherited getters and
        ''' Exception read from the same window.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' The unqualified Exception resolves to this class's read-only property, so the tree reads
        ''' slot 17 plus the offset just as Me.Exception would.
        ''' </summary>
        Friend Function __Expr53GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() Exception
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr53Get() As System.Exception
            Return Exception
        End Function
        
        Public Function ValueType___Expr53Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr53Get
        End Function
        
        ''' <summary>
        ''' TransactionField2 is unqualified here but still resolves to the inherited member through
        ''' the implicit Me, the same member that __Expr42 reads on the other read-only branch.
        ''' </summary>
        Friend Function __Expr55GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() TransactionField2
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr55Get() As String
            Return TransactionField2
        End Function
        
        Public Function ValueType___Expr55Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr55Get
        End Function
        
        Friend Function __Expr56GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() TransactionField1
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr56Get() As String
            Return TransactionField1
        End Function
        
        Public Function ValueType___Expr56Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr56Get
        End Function
        
        ''' <summary>
        ''' Read-only counterpart of __Expr54. With no setter in this class, SystemException cannot
        ''' be an assignment target here.
        ''' </summary>
        Friend Function __Expr58GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception)) = Function() SystemException
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr58Get() As System.Exception
            Return SystemException
        End Function
        
        Public Function ValueType___Expr58Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr58Get
        End Function
        
        ''' <summary>
        ''' Returns the same dictionary reference as the Config member, so entries changed through
        ''' the result are visible wherever Config is read.
        ''' </summary>
        Friend Function __Expr60GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.Generic.Dictionary(Of String, Object))) = Function() Config
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr60Get() As System.Collections.Generic.Dictionary(Of String, Object)
            Return Config
        End Function
        
        Public Function ValueType___Expr60Get() As System.Collections.Generic.Dictionary(Of String, Object)
            Me.GetValueTypeValues
            Return Me.__Expr60Get
        End Function
        
        ''' <summary>
        ''' Typed null for DataRow, the same as __Expr48; no slot is read.
        ''' </summary>
        Friend Function __Expr61GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataRow)) = Function() Nothing
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr61Get() As System.Data.DataRow
            Return Nothing
        End Function
        
        Public Function ValueType___Expr61Get() As System.Data.DataRow
            Me.GetValueTypeValues
            Return Me.__Expr61Get
        End Function
        
        ''' <summary>
        ''' Reads TransactionID without conversion, like __Expr50 on the
        ''' TypedDataContext8_ForReadOnly branch.
        ''' </summary>
        Friend Function __Expr63GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of String)) = Function() TransactionID
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr63Get() As String
            Return TransactionID
        End Function
        
        Public Function ValueType___Expr63Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr63Get
        End Function
        
        ''' <summary>
        ''' Typed null for BusinessRuleException; unlike __Expr51, it reads no member and always
        ''' yields Nothing.
        ''' </summary>
        Friend Function __Expr64GetTree() As System.Linq.Expressions.Expression
            Dim expression As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.BusinessRuleException)) = Function() Nothing
            Return Me.RewriteExpressionTree(expression)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr64Get() As UiPath.Core.BusinessRuleException
            Return Nothing
        End Function
        
        Public Function ValueType___Expr64Get() As UiPath.Core.BusinessRuleException
            Me.GetValueTypeValues
            Return Me.__Expr64Get
        End Function
        
        ''' <summary>
        ''' Same slot check as TypedDataContext10.Validate, continued on the read-only chain.
        ''' </summary>
        Public Shared Overloads Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer)As Boolean
            If ((validateLocationCount  _
                        AndAlso  _
                        (locationReferences.Count < 18))  _
                        = false) Then
                ' With 20 references the offset becomes 2, so index 19 is the one checked below.
                If validateLocationCount Then
                    offset = (locationReferences.Count - 18)
                End If
                Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.expectedLocationsCount = 18
                If ((locationReferences(offset + 17).Name <> "Exception")  _
                            OrElse  _
                            Not (locationReferences(offset + 17).Type Is GetType(System.Exception))) Then
                    Return false
                Else
                    ' TypedDataContext6_ForReadOnly is also the parent that
                    ' TypedDataContext8_ForReadOnly validates against, so both read-only branches
                    ' share the lower-slot checks.
                    Return Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locationReferences, false, offset)
                End If
            Else
                ' Returned when counting was requested and fewer than 18 references exist; the
                ' list is not indexed.
                Return false
            End If
        End Function
        
    End Class
    
End Class
