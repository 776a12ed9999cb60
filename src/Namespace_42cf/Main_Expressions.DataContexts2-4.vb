' Typed data contexts for the Main workflow's compiled expressions map named variables to slots in
' a location list. Each variable is read or written with GetVariableValue or SetVariableValue at a
' fixed index plus locationsOffset. The classes form two chains, each level extending the one
' before it: a read-write chain (2, 3, 4) and a read-only chain (2_ForReadOnly, 3_ForReadOnly).
' Each level's Validate checks the names and types at its own indexes, records the expected count
' of 15 that the constructors later use to work out the offset, and then passes the lower indexes
' to its parent. Integer variables are cached in fields: GetValueTypeValues fills the fields
' before an expression runs, and in the read-write chain SetValueTypeValues writes them back.
Imports System.Activities
Imports System.Activities.Expressions
Imports System.ComponentModel
Imports System.Activities.Statements

Partial Public Class Main_Expressions
    Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot


    Partial Private Class Main_Expressions_TypedDataContext2

        Inherits Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext1

        ''' <summary>
        ''' Each property on this level reads and writes its variable at a fixed slot shifted by
        ''' locationsOffset. With 17 locations and an expected count of 15, the offset is 2, so
        ''' TransactionField2 uses slot 10. Each slot here must match the index that Validate checks
        ''' for the same name, or the property would read a different variable.
        ''' </summary>
        Protected Shadows Property TransactionField2 As String
            Get
                Return CType(MyBase.GetVariableValue((8 + Me.locationsOffset)),String)
            End Get
            Set
                MyBase.SetVariableValue((8 + Me.locationsOffset), value)
            End Set
        End Property

        Protected Shadows Property TransactionField1 As String
            Get
                Return CType(MyBase.GetVariableValue((9 + Me.locationsOffset)),String)
            End Get
            Set
                MyBase.SetVariableValue((9 + Me.locationsOffset), value)
            End Set
        End Property

        Protected Shadows Property TransactionID As String
            Get
                Return CType(MyBase.GetVariableValue((10 + Me.locationsOffset)),String)
            End Get
            Set
                MyBase.SetVariableValue((10 + Me.locationsOffset), value)
            End Set
        End Property

        Protected Shadows Property dt_TransactionData As System.Data.DataTable
            Get
                Return CType(MyBase.GetVariableValue((11 + Me.locationsOffset)),System.Data.DataTable)
            End Get
            Set
                MyBase.SetVariableValue((11 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' AssetValue is typed Object, so the stored value is returned and stored as is, with no
        ''' cast that could fail.
        ''' </summary>
        Protected Shadows Property AssetValue As Object
            Get
                Return MyBase.GetVariableValue((13 + Me.locationsOffset))
            End Get
            Set
                MyBase.SetVariableValue((13 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' The CType accepts only a DataRow array or Nothing. Any other stored value throws
        ''' InvalidCastException when the property is read.
        ''' </summary>
        Protected Shadows Property WIList As System.Data.DataRow()
            Get
                Return CType(MyBase.GetVariableValue((14 + Me.locationsOffset)),System.Data.DataRow())
            End Get
            Set
                MyBase.SetVariableValue((14 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Forwards its arguments unchanged to CompiledDataContext.GetCompiledDataContextCache.
        ''' Each level declares its own Shadows copy, so a call made through any class name reaches
        ''' the same routine.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset in this level's private field and passes the same value to the parent.
        ''' Because each level keeps its own private copy, this chain is what makes every level
        ''' resolve its slots against one shared offset.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Copies the Integer variables at slots 5, 7 and 12 into fields, then lets the parent copy
        ''' its own. The fields hold copies, so an expression that reads them sees the values only
        ''' as of the latest call here.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            TransactionNumber = CType(MyBase.GetVariableValue((5 + Me.locationsOffset)),Integer)
            RetryNumber = CType(MyBase.GetVariableValue((7 + Me.locationsOffset)),Integer)
            ConsecutiveSystemExceptions = CType(MyBase.GetVariableValue((12 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub

        ''' <summary>
        ''' The reverse of GetValueTypeValues: it writes the cached Integer fields back to slots 5,
        ''' 7 and 12, then the parent writes its own. Without this step, changes made to the fields
        ''' never reach the workflow variables.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            MyBase.SetVariableValue((5 + Me.locationsOffset), TransactionNumber)
            MyBase.SetVariableValue((7 + Me.locationsOffset), RetryNumber)
            MyBase.SetVariableValue((12 + Me.locationsOffset), ConsecutiveSystemExceptions)
            MyBase.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' Checks that each variable this level owns sits at its expected slot with the expected
        ''' name and exact type. The result is True only if this level and every parent level agree.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' With count checking on, fewer than 15 references fail before any indexing. Otherwise
            ' the offset is the number of references before the last 15: for 18 references it is
            ' 3, so TransactionItem is looked for at index 5. With checking off, the caller's
            ' offset is used as given.
            If validateLocationCount Then
                If locationReferences.Count < 15 Then
                    Return false
                End If
                offset = (locationReferences.Count - 15)
            End If
            ' Records 15 in the shared field that the constructors subtract from the actual count.
            ' A constructor that computes its offset before any Validate call on this class sees 0
            ' here and uses the full count as the offset.
            Main_Expressions_TypedDataContext2.expectedLocationsCount = 15
            Dim rangeValidationResult As Boolean
            ' The first mismatch in this ElseIf chain decides the result as False. Reference-typed
            ' slots are checked first, then the Integer slots 5, 7 and 12; slots 0 and 1 are not
            ' checked at this level.
            If (Not (locationReferences(2+offset).Name = "TransactionItem")  _
                        OrElse Not (locationReferences(2+offset).Type Is GetType(System.Data.DataRow))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(3+offset).Name = "SystemException")  _
                        OrElse Not (locationReferences(3+offset).Type Is GetType(System.Exception))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(4+offset).Name = "BusinessException")  _
                        OrElse Not (locationReferences(4+offset).Type Is GetType(UiPath.Core.BusinessRuleException))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(6+offset).Name = "Config")  _
                        OrElse Not (locationReferences(6+offset).Type Is GetType(System.Collections.Generic.Dictionary(Of String, Object)))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(8+offset).Name = "TransactionField2")  _
                        OrElse Not (locationReferences(8+offset).Type Is GetType(String))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(9+offset).Name = "TransactionField1")  _
                        OrElse Not (locationReferences(9+offset).Type Is GetType(String))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(10+offset).Name = "TransactionID")  _
                        OrElse Not (locationReferences(10+offset).Type Is GetType(String))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(11+offset).Name = "dt_TransactionData")  _
                        OrElse Not (locationReferences(11+offset).Type Is GetType(System.Data.DataTable))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(13+offset).Name = "AssetValue")  _
                        OrElse Not (locationReferences(13+offset).Type Is GetType(Object))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(14+offset).Name = "WIList")  _
                        OrElse Not (locationReferences(14+offset).Type Is GetType(System.Data.DataRow()))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(5+offset).Name = "TransactionNumber")  _
                        OrElse Not (locationReferences(5+offset).Type Is GetType(Integer))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(7+offset).Name = "RetryNumber")  _
                        OrElse Not (locationReferences(7+offset).Type Is GetType(Integer))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(12+offset).Name = "ConsecutiveSystemExceptions")  _
                        OrElse Not (locationReferences(12+offset).Type Is GetType(Integer))) Then
                rangeValidationResult = false
            Else
                ' Reached only when every slot above matches. The parent then checks the lower
                ' slots with the same offset, and counting turned off so that it does not
                ' recompute the offset from its own expectations.
                rangeValidationResult = Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
            End If
            Return rangeValidationResult
        End Function

    End Class

    ''' <summary>
    ''' The read-only twin of level 2 uses the same slots through getters only and has no
    ''' SetValueTypeValues. Code that goes through these members therefore cannot write variables
    ''' back.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly

        Inherits Namespace_42cf.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly

        Private locationsOffset As Integer

        ''' <summary>
        ''' Shared by all instances of this class. It stays 0 until Validate sets it to 15.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Integer caches filled by GetValueTypeValues from slots 5, 7 and 12. Between refreshes
        ''' they keep their previous value, which starts at 0.
        ''' </summary>
        Protected TransactionNumber As Integer

        Protected RetryNumber As Integer

        Protected ConsecutiveSystemExceptions As Integer

        ''' <summary>
        ''' Passes False to the base so that the parent does not compute an offset from its own
        ''' expected count. This level then computes the offset once, and SetLocationsOffset pushes
        ''' it down the chain. For example, 16 locations minus 15 gives an offset of 1.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Same offset rule as the constructor above, but for a list of live Location objects
        ''' instead of references.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Computes no offset, so slots resolve with an offset of 0 unless SetLocationsOffset is
        ''' called later.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' TransactionItem, SystemException, BusinessException and Config are exposed read-only at
        ''' slots 2, 3, 4 and 6. Shadows hides any same-named parent member, so expressions on this
        ''' chain bind to these getters.
        ''' </summary>
        Protected Shadows ReadOnly Property TransactionItem As System.Data.DataRow
            Get
                Return CType(MyBase.GetVariableValue((2 + Me.locationsOffset)),System.Data.DataRow)
            End Get
        End Property

        Protected Shadows ReadOnly Property SystemException As System.Exception
            Get
                Return CType(MyBase.GetVariableValue((3 + Me.locationsOffset)),System.Exception)
            End Get
        End Property

        Protected Shadows ReadOnly Property BusinessException As UiPath.Core.BusinessRuleException
            Get
                Return CType(MyBase.GetVariableValue((4 + Me.locationsOffset)),UiPath.Core.BusinessRuleException)
            End Get
        End Property

        ''' <summary>
        ''' A missing key makes the Dictionary indexer throw KeyNotFoundException. This dictionary
        ''' is indexed by the log-message expression on level 3.
        ''' </summary>
        Protected Shadows ReadOnly Property Config As Global.System.Collections.Generic.Dictionary(Of String, Object)
            Get
                Return CType(MyBase.GetVariableValue((6 + Me.locationsOffset)),Global.System.Collections.Generic.Dictionary(Of String, Object))
            End Get
        End Property

        Protected Shadows ReadOnly Property TransactionField2 As String
            Get
                Return CType(MyBase.GetVariableValue((8 + Me.locationsOffset)),String)
            End Get
        End Property

        Protected Shadows ReadOnly Property TransactionField1 As String
            Get
                Return CType(MyBase.GetVariableValue((9 + Me.locationsOffset)),String)
            End Get
        End Property

        Protected Shadows ReadOnly Property TransactionID As String
            Get
                Return CType(MyBase.GetVariableValue((10 + Me.locationsOffset)),String)
            End Get
        End Property

        Protected Shadows ReadOnly Property dt_TransactionData As System.Data.DataTable
            Get
                Return CType(MyBase.GetVariableValue((11 + Me.locationsOffset)),System.Data.DataTable)
            End Get
        End Property

        Protected Shadows ReadOnly Property AssetValue As Object
            Get
                Return MyBase.GetVariableValue((13 + Me.locationsOffset))
            End Get
        End Property

        Protected Shadows ReadOnly Property WIList As System.Data.DataRow()
            Get
                Return CType(MyBase.GetVariableValue((14 + Me.locationsOffset)),System.Data.DataRow())
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Same chaining as the read-write SetLocationsOffset: this level's private field and every
        ''' parent's field end up with one value.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Refreshes the three Integer caches from slots 5, 7 and 12 before delegating. There is no
        ''' write-back counterpart on this read-only chain.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            TransactionNumber = CType(MyBase.GetVariableValue((5 + Me.locationsOffset)),Integer)
            RetryNumber = CType(MyBase.GetVariableValue((7 + Me.locationsOffset)),Integer)
            ConsecutiveSystemExceptions = CType(MyBase.GetVariableValue((12 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub

        ''' <summary>
        ''' Performs the same slot checks as the read-write Validate but ends in the read-only
        ''' parent's Validate. The two lists must be changed together, or the two chains would
        ''' accept different layouts.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 15 Then
                    Return false
                End If
                offset = (locationReferences.Count - 15)
            End If
            Main_Expressions_TypedDataContext2_ForReadOnly.expectedLocationsCount = 15
            Dim rangeValidationResult As Boolean
            If (Not (locationReferences(2+offset).Name = "TransactionItem")  _
                        OrElse Not (locationReferences(2+offset).Type Is GetType(System.Data.DataRow))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(3+offset).Name = "SystemException")  _
                        OrElse Not (locationReferences(3+offset).Type Is GetType(System.Exception))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(4+offset).Name = "BusinessException")  _
                        OrElse Not (locationReferences(4+offset).Type Is GetType(UiPath.Core.BusinessRuleException))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(6+offset).Name = "Config")  _
                        OrElse Not (locationReferences(6+offset).Type Is GetType(System.Collections.Generic.Dictionary(Of String, Object)))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(8+offset).Name = "TransactionField2")  _
                        OrElse Not (locationReferences(8+offset).Type Is GetType(String))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(9+offset).Name = "TransactionField1")  _
                        OrElse Not (locationReferences(9+offset).Type Is GetType(String))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(10+offset).Name = "TransactionID")  _
                        OrElse Not (locationReferences(10+offset).Type Is GetType(String))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(11+offset).Name = "dt_TransactionData")  _
                        OrElse Not (locationReferences(11+offset).Type Is GetType(System.Data.DataTable))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(13+offset).Name = "AssetValue")  _
                        OrElse Not (locationReferences(13+offset).Type Is GetType(Object))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(14+offset).Name = "WIList")  _
                        OrElse Not (locationReferences(14+offset).Type Is GetType(System.Data.DataRow()))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(5+offset).Name = "TransactionNumber")  _
                        OrElse Not (locationReferences(5+offset).Type Is GetType(Integer))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(7+offset).Name = "RetryNumber")  _
                        OrElse Not (locationReferences(7+offset).Type Is GetType(Integer))) Then
                rangeValidationResult = false
            ElseIf (Not (locationReferences(12+offset).Name = "ConsecutiveSystemExceptions")  _
                        OrElse Not (locationReferences(12+offset).Type Is GetType(Integer))) Then
                rangeValidationResult = false
            Else
                rangeValidationResult = Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
            End If
            Return rangeValidationResult
        End Function

    End Class

    ''' <summary>
    ''' Level 3 adds no variables of its own. Its slots all resolve through level 2, using the
    ''' offset it passes down.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Main_Expressions_TypedDataContext2

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Computes the offset from level 3's own expected count, which its Validate also sets to
        ''' 15, so the result matches what level 2 would compute.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Only checks the count and records the expected count. All slot checks are delegated to
        ''' level 2, with counting off and the same offset.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 15 Then
                    Return false
                End If
                offset = (locationReferences.Count - 15)
            End If
            Main_Expressions_TypedDataContext3.expectedLocationsCount = 15
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class

    ''' <summary>
    ''' The read-only level that holds the expression bodies. Each expression comes as three
    ''' members: a plain getter, an expression-tree form of the same body, and a wrapper that
    ''' refreshes the Integer caches before calling the getter.
    ''' </summary>
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Main_Expressions_TypedDataContext2_ForReadOnly

        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Builds the tree form of __Expr18Get's body and passes it to RewriteExpressionTree. The
        ''' lambda must stay identical to the getter below, or the two forms would give different
        ''' answers.
        ''' </summary>
        Friend Function __Expr18GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean)) = Function() (Me.TransactionItem IsNot Nothing)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        ''' <summary>
        ''' True when the TransactionItem slot holds a row and False when it holds Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr18Get() As Boolean
            Return (Me.TransactionItem IsNot Nothing)
        End Function

        ''' <summary>
        ''' Refreshes the Integer caches before evaluating, even though this condition reads none of
        ''' them.
        ''' </summary>
        Public Function ValueType___Expr18Get() As Boolean
            MyBase.GetValueTypeValues
            Return Me.__Expr18Get()
        End Function

        ''' <summary>
        ''' Tree form of the log-message expression below, kept identical to __Expr19Get.
        ''' </summary>
        Friend Function __Expr19GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() (Me.Config("LogMessage_GetTransactionData").ToString + Me.TransactionNumber.ToString)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        ''' <summary>
        ''' Concatenates the Config entry's text with the current TransactionNumber. For example,
        ''' with TransactionNumber 3 the result is the entry's text followed by "3". A missing key
        ''' throws KeyNotFoundException, and an entry whose value is Nothing throws
        ''' NullReferenceException on ToString.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr19Get() As Object
            Return (Me.Config("LogMessage_GetTransactionData").ToString + Me.TransactionNumber.ToString)
        End Function

        ''' <summary>
        ''' This wrapper matters here because TransactionNumber is a cached field. Calling
        ''' __Expr19Get directly would append whatever number the last refresh left, or 0 if none
        ''' has run.
        ''' </summary>
        Public Function ValueType___Expr19Get() As Object
            MyBase.GetValueTypeValues
            Return Me.__Expr19Get()
        End Function

        ''' <summary>
        ''' Tree form of the exact negation of expression 18, so for any TransactionItem value
        ''' exactly one of the two conditions is True.
        ''' </summary>
        Friend Function __Expr20GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean)) = Function() (Me.TransactionItem Is Nothing)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        ''' <summary>
        ''' True only when the TransactionItem slot holds Nothing.
        ''' </summary>
        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr20Get() As Boolean
            Return (Me.TransactionItem Is Nothing)
        End Function

        Public Function ValueType___Expr20Get() As Boolean
            MyBase.GetValueTypeValues
            Return Me.__Expr20Get()
        End Function

        Friend Function __Expr21GetTree() As Global.System.Linq.Expressions.Expression
            ' A fixed text typed as Object, the type the log message expression returns. It does
            ' not depend on any variable.
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object)) = Function() CType("Process finished due to no more transaction data",Object)
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function

        <Global.System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr21Get() As Object
            ' Must return the same text as the tree in __Expr21GetTree, since the two are two
            ' forms of one expression.
            Return ("Process finished due to no more transaction data")
        End Function

        ''' <summary>
        ''' Refreshes the caches for the same calling pattern, although the fixed text never reads
        ''' them.
        ''' </summary>
        Public Function ValueType___Expr21Get() As Object
            MyBase.GetValueTypeValues
            Return Me.__Expr21Get()
        End Function

        ''' <summary>
        ''' Checks the count and records the expected count only. The slot checks are left to the
        ''' read-only level 2, with counting off.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 15 Then
                    Return false
                End If
                offset = (locationReferences.Count - 15)
            End If
            Main_Expressions_TypedDataContext3_ForReadOnly.expectedLocationsCount = 15
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class

    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(false),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_Expressions_TypedDataContext4
        Inherits Main_Expressions_TypedDataContext3

        ''' <summary>
        ''' Level 4's own copy of the offset, kept in step with the parents by SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' Used by the constructors to compute the offset. No code shown on this level assigns it,
        ''' so it keeps the default of 0, in which case the constructors would set the offset to the
        ''' full location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Follows the same pattern as the lower levels: the base computes no offset, and this
        ''' level subtracts its expected count from the actual count.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub

        ''' <summary>
        ''' Leaves the offset at 0 unless SetLocationsOffset is called afterwards.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As Global.System.Activities.ActivityContext, ByVal compiledRoot As Global.System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As Global.System.Activities.XamlIntegration.CompiledDataContext()
            Return Global.System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset on level 4 and passes it down through level 3 to level 2, so every
        ''' inherited property reads the same shifted slots.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' A plain field that lives only in this object. Unlike the properties above, it is not
        ''' tied to a location slot, so GetValueTypeValues and SetValueTypeValues do not copy it.
        ''' </summary>
        Protected ShouldStop As Boolean
    End Class

End Class
