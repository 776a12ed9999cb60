' Evaluates the eight fixed VB expressions of a workflow step that picks one transaction row out
' of an array by its 1-based number, for the System.Activities runtime. CanExecuteExpression
' matches an expression by its exact text, result type and reference flag, checks the variable
' layout through Validate, and hands back an id from 0 to 7. InvokeExpression and
' GetExpressionTreeForExpression then take that id and route it to the matching method of a typed
' data context. Two context families read the same eight variables from the tail of the location
' list: the read-only family serves the value expressions and the read-write family serves the
' three reference expressions. Validate has to run before any context is built with offset
' computation, because it sets the Shared expected count that the constructors subtract.
Namespace Namespace_0c3e

Partial Public Class GetTransactionData_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

    ''' <summary>
    ''' The root activity whose data-context activities and per-execution context caches are looked
    ''' up. It is fixed at construction and is never Nothing.
    ''' </summary>
    Private rootActivity As  _
                System.Activities.Activity
    ''' <summary>
    ''' Filled on the first InvokeExpression call that has an activity context, then kept for the
    ''' life of this object. The lookup of data-context activities for the root therefore runs only
    ''' once.
    ''' </summary>
    Private dataContextActivities As Object
    ''' <summary>
    ''' Passed unchanged to every data-context lookup. The constructor sets it to True and nothing
    ''' here changes it afterwards.
    ''' </summary>
    Private forImplementation As Boolean

    ''' <summary>
    ''' Rejects a missing root with ArgumentNullException, because every later lookup and every
    ''' returned Location needs it.
    ''' </summary>
    Public Sub New(ByVal rootActivity As  _
                System.Activities.Activity)
        MyBase.New
        forImplementation = true
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        Me.rootActivity = rootActivity
    End Sub

    ''' <summary>
    ''' Reports VB as the language, so the expression texts below are VB source.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage

        Return "VB"

    End Function

    ''' <summary>
    ''' Evaluates an id chosen by CanExecuteExpression inside a running activity. It reuses typed
    ''' data contexts that are cached per activity context. Ids 0, 1, 2, 4 and 6 return a computed
    ''' value. Ids 3, 5 and 7 return a Location that the caller can both read and write. Any other
    ''' id falls through to Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As  _
                System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        ' Only the first call does the lookup; every later call reuses the stored object,
        ' whichever id it asks for.
        If (Me.dataContextActivities Is Nothing) Then
            Me.dataContextActivities = GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If

        If (expressionId = 0) Then

            ' The cache is sized for two contexts per activity context (the final 2). Index 0
            ' holds the read-only context and index 1 the read-write one, so the two families
            ' never overwrite each other's entry.
            Dim compiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() =  _
                        GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities,  _
                        activityContext, Me.rootActivity, Me.forImplementation, 2)

            ' A context is built only when its cache slot is empty, and is reused after that.
            ' Passing True makes its constructor compute where the eight variables start inside
            ' locations.
            If (compiledDataContext(0) Is Nothing) Then
                compiledDataContext(0) = New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If

            ' The ValueType___ entry first reloads in_TransactionNumber from its location and then
            ' evaluates the expression; every id goes through this same shape.
            Return CType((compiledDataContext(0)),GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr0Get()

        End If
        ' True once the 1-based transaction number has passed the end of the array. For example,
        ' with 5 rows, number 5 gives False and number 6 gives True.
        If (expressionId = 1) Then

            Dim compiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() =  _
                        GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities,  _
                        activityContext, Me.rootActivity, Me.forImplementation, 2)

            If (compiledDataContext(0) Is Nothing) Then
                compiledDataContext(0) = New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If

            Return CType((compiledDataContext(0)),GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr1Get()

        End If
        ' Yields Nothing typed as DataRow, a value that empties the output row.
        If (expressionId = 2) Then

            Dim compiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() =  _
                        GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities,  _
                        activityContext, Me.rootActivity, Me.forImplementation, 2)

            If (compiledDataContext(0) Is Nothing) Then
                compiledDataContext(0) = New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If

            Return CType((compiledDataContext(0)),GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr2Get()

        End If
        ' Reference expression: the read-write context in cache slot 1 wraps out_TransactionItem
        ' in a Location. Its getter and setter are the Expr3 pair, and the Location is tagged with
        ' the id, the root and the activity context.
        If (expressionId = 3) Then

            Dim compiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() =  _
                        GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities,  _
                        activityContext, Me.rootActivity, Me.forImplementation, 2)

            If (compiledDataContext(1) Is Nothing) Then
                compiledDataContext(1) = New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1(locations, activityContext, True)
            End If

            With CType((compiledDataContext(1)),GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1)
                Return .GetLocation(Of System.Data.DataRow)(AddressOf .ValueType___Expr3Get, AddressOf .ValueType___Expr3Set, expressionId, Me.rootActivity, activityContext)
            End With
        End If
        ' Reads the row at index in_TransactionNumber - 1, so number 1 maps to index 0 and number
        ' 3 to index 2. Number 0, or any number above the row count, falls outside the array and
        ' raises an index exception.
        If (expressionId = 4) Then

            Dim compiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() =  _
                        GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities,  _
                        activityContext, Me.rootActivity, Me.forImplementation, 2)

            If (compiledDataContext(0) Is Nothing) Then
                compiledDataContext(0) = New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If

            Return CType((compiledDataContext(0)),GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr4Get()

        End If
        ' Builds a Location over out_TransactionItem in the same way as id 3, through the Expr5
        ' getter and setter.
        If (expressionId = 5) Then

            Dim compiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() =  _
                        GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities,  _
                        activityContext, Me.rootActivity, Me.forImplementation, 2)

            If (compiledDataContext(1) Is Nothing) Then
                compiledDataContext(1) = New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1(locations, activityContext, True)
            End If

            With CType((compiledDataContext(1)),GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1)
                Return .GetLocation(Of System.Data.DataRow)(AddressOf .ValueType___Expr5Get, AddressOf .ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
            End With
        End If
        ' Returns the WIID column of out_TransactionItem as text. A Nothing row raises
        ' NullReferenceException. A column that is not in the row raises the DataRow indexer's
        ' exception. A DBNull cell yields an empty string.
        If (expressionId = 6) Then

            Dim compiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() =  _
                        GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities,  _
                        activityContext, Me.rootActivity, Me.forImplementation, 2)

            If (compiledDataContext(0) Is Nothing) Then
                compiledDataContext(0) = New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
            End If

            Return CType((compiledDataContext(0)),GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly).ValueType___Expr6Get()

        End If
        ' Builds a read-write Location over out_TransactionID, so the caller can store a string
        ' into that variable.
        If (expressionId = 7) Then

            Dim compiledDataContext As System.Activities.XamlIntegration.CompiledDataContext() =  _
                        GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities,  _
                        activityContext, Me.rootActivity, Me.forImplementation, 2)

            If (compiledDataContext(1) Is Nothing) Then
                compiledDataContext(1) = New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1(locations, activityContext, True)
            End If

            With CType((compiledDataContext(1)),GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1)
                Return .GetLocation(Of String)(AddressOf .ValueType___Expr7Get, AddressOf .ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
            End With
        End If
        ' An id this class does not know gives Nothing rather than an exception.
        Return Nothing

    End Function

    ''' <summary>
    ''' This overload takes resolved Locations and no activity context. Each call builds a fresh
    ''' context instead of using the cache, so nothing carries over between calls. The True argument
    ''' still makes the constructor subtract the Shared expected count, so Validate must already
    ''' have run for the family that is used.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As  _
                System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression

        If (expressionId = 0) Then

            With New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return .ValueType___Expr0Get()
            End With
        End If
        If (expressionId = 1) Then

            With New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return .ValueType___Expr1Get()
            End With
        End If
        If (expressionId = 2) Then

            With New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return .ValueType___Expr2Get()
            End With
        End If
        If (expressionId = 3) Then

            ' This form of GetLocation takes only the getter and the setter, without id, root or
            ' activity context.
            With New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1(locations, True)
                Return .GetLocation(Of System.Data.DataRow)(AddressOf .ValueType___Expr3Get, AddressOf .ValueType___Expr3Set)
            End With
        End If
        If (expressionId = 4) Then

            With New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return .ValueType___Expr4Get()
            End With
        End If
        If (expressionId = 5) Then

            With New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1(locations, True)
                Return .GetLocation(Of System.Data.DataRow)(AddressOf .ValueType___Expr5Get, AddressOf .ValueType___Expr5Set)
            End With
        End If
        If (expressionId = 6) Then

            With New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                Return .ValueType___Expr6Get()
            End With
        End If
        If (expressionId = 7) Then

            With New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1(locations, True)
                Return .GetLocation(Of String)(AddressOf .ValueType___Expr7Get, AddressOf .ValueType___Expr7Set)
            End With
        End If
        ' Unknown ids give Nothing here as well.
        Return Nothing

    End Function

    ''' <summary>
    ''' Maps an expression to an id only when all four tests agree. First, isReference must match.
    ''' Second, the requested type must be the same type object (Is compares identity, so Object
    ''' asked where DataRow is listed fails). Third, the text must be equal under an ordinal,
    ''' case-sensitive comparison with no trimming. Fourth, Validate must accept the variable
    ''' layout. For example, "in_TransactionNumber&gt;in_WIList.Count" written without spaces does
    ''' not match id 1. The tests run in order and the first match wins.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal type As System.Type,  _
                ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As  _
                System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression

        ' The text to match is the quoted VB string literal, quotes included, asked as Object.
        If isReference = false AndAlso type Is GetType(Object) AndAlso System.String.Equals(expressionText, """Get the transaction item""", StringComparison.Ordinal) AndAlso GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 0
            Return true
        End If
        If isReference = false AndAlso type Is GetType(Boolean) AndAlso System.String.Equals(expressionText, "in_TransactionNumber > in_WIList.Count", StringComparison.Ordinal) AndAlso GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 1
            Return true
        End If
        If isReference = false AndAlso type Is GetType(System.Data.DataRow) AndAlso System.String.Equals(expressionText, "Nothing", StringComparison.Ordinal) AndAlso GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 2
            Return true
        End If
        ' Reference requests are validated by the read-write family and value requests by the
        ' read-only family. Both families check the same eight names and types.
        If isReference = true AndAlso type Is GetType(System.Data.DataRow) AndAlso System.String.Equals(expressionText, "out_TransactionItem", StringComparison.Ordinal) AndAlso GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1.Validate(locations, true, 0) Then
            expressionId = 3
            Return true
        End If
        If isReference = false AndAlso type Is GetType(System.Data.DataRow) AndAlso System.String.Equals(expressionText, "in_WIList(in_TransactionNumber-1)", StringComparison.Ordinal) AndAlso GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 4
            Return true
        End If
        If isReference = true AndAlso type Is GetType(System.Data.DataRow) AndAlso System.String.Equals(expressionText, "out_TransactionItem", StringComparison.Ordinal) AndAlso GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1.Validate(locations, true, 0) Then
            expressionId = 5
            Return true
        End If
        ' A value request typed String for the WIID lookup on out_TransactionItem.
        If isReference = false AndAlso type Is GetType(String) AndAlso System.String.Equals(expressionText, "out_TransactionItem(""WIID"").ToString", StringComparison.Ordinal) AndAlso GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, true, 0) Then
            expressionId = 6
            Return true
        End If
        If isReference = true AndAlso type Is GetType(String) AndAlso System.String.Equals(expressionText, "out_TransactionID", StringComparison.Ordinal) AndAlso GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1.Validate(locations, true, 0) Then
            expressionId = 7
            Return true
        End If
        ' When nothing matches, expressionId is set to -1 and the method returns False, so the
        ' caller has to evaluate the text some other way.
        expressionId = -1
        Return false

    End Function

    ''' <summary>
    ''' This overload, which has no result type, always throws NotSupportedException; only the typed
    ''' overload above maps expressions.
    ''' </summary>
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        Throw New Global.System.NotSupportedException
    End Function

    ''' <summary>
    ''' Every id, known or not, gets a new empty list, so no named locations are requested.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetRequiredLocations(ByVal expressionId As Integer) As  _
                System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations

        Return New System.Collections.Generic.List(Of String)

    End Function

    ''' <summary>
    ''' Builds the LINQ expression tree for an id over the given location references. The
    ''' one-argument constructor computes no offset, so locationsOffset stays 0 in the context that
    ''' the tree captures. An unknown id returns Nothing.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As  _
                System.Collections.Generic.IList(Of System.Activities.LocationReference)) As  _
                System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression

        If (expressionId = 0) Then
            Return New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr0GetTree()
        End If
        If (expressionId = 1) Then
            Return New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr1GetTree()
        End If
        If (expressionId = 2) Then
            Return New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr2GetTree()
        End If
        If (expressionId = 3) Then
            Return New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1(locationReferences).__Expr3GetTree()
        End If
        If (expressionId = 4) Then
            Return New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr4GetTree()
        End If
        If (expressionId = 5) Then
            Return New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1(locationReferences).__Expr5GetTree()
        End If
        If (expressionId = 6) Then
            Return New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr6GetTree()
        End If
        If (expressionId = 7) Then
            Return New GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1(locationReferences).__Expr7GetTree()
        End If
        Return Nothing

    End Function

    ''' <summary>
    ''' Root of the read-write family. It holds no variables of its own: Validate records zero
    ''' expected locations, and its helper functions forward to the CompiledDataContext statics of
    ''' the same names.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class GetTransactionData_Expressions_TypedDataContext0
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        ''' <summary>
        ''' Index of this level's first variable in the location list. SetLocationsOffset sets it,
        ''' and derived levels pass their own value down to it.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Shared by every instance and written only by Validate, so it holds whatever value the
        ''' most recent Validate call at this level stored.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' When computelocationsOffset is True the offset is Count minus the expected count.
        ''' Derived constructors pass False and set the offset themselves afterwards.
        ''' </summary>
        Public Sub New(ByVal locations As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - GetTransactionData_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As  _
                    System.Collections.Generic.IList(Of System.Activities.Location),  _
                    ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - GetTransactionData_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Forwards to CompiledDataContext.GetDataContextActivities; the outer class calls it once
        ''' per instance.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object

            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Forwards to CompiledDataContext.GetCompiledDataContextCache. The count sizes the array,
        ''' and callers index that array with 0 or 1.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Overridable so that derived levels can add their own offset bookkeeping.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' This level has no variables to check, so it only records 0 as its expected count and
        ''' returns True.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                    ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If

            GetTransactionData_Expressions_TypedDataContext0.expectedLocationsCount = 0
            Return true
        End Function

    End Class

    ''' <summary>
    ''' Read-only counterpart of TypedDataContext0 and root of the family used for value
    ''' expressions. Its members behave the same as those of the read-write root.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class GetTransactionData_Expressions_TypedDataContext0_ForReadOnly
        Inherits System.Activities.XamlIntegration.CompiledDataContext

        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Offset handling is the same as in the read-write root: it is computed here only when the
        ''' flag is True.
        ''' </summary>
        Public Sub New(ByVal locations As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - GetTransactionData_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As  _
                    System.Collections.Generic.IList(Of System.Activities.Location),  _
                    ByVal computelocationsOffset As Boolean)
            MyBase.New(locations)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - GetTransactionData_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object

            Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Records 0 for this level and accepts the list, as the read-write root does.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                    ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 0)) Then
                Return false
            End If

            GetTransactionData_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount = 0
            Return true
        End Function

    End Class

    ''' <summary>
    ''' Read-write view of the eight variables, used by the reference ids 3, 5 and 7. Each property
    ''' reads or writes the location at its fixed slot plus locationsOffset. in_TransactionNumber is
    ''' the one Integer, and it is held in a field: GetValueTypeValues fills the field and
    ''' SetValueTypeValues writes it back.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class GetTransactionData_Expressions_TypedDataContext1
        Inherits GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext0

        ''' <summary>
        ''' Separate from the base field of the same name; SetLocationsOffset keeps the two equal.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Validate sets this to 8 and the constructors read it; a constructor that runs before any
        ''' Validate subtracts 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        ''' <summary>
        ''' Copy of slot 6. It is valid only after GetValueTypeValues has run in the same call.
        ''' </summary>
        Protected in_TransactionNumber As Integer

        ''' <summary>
        ''' The base is built with False so it does not compute an offset from its own expected
        ''' count. The offset is then computed at this level from 8. For example, 10 locations give
        ''' offset 2, so slot 0 is at index 2 and slot 7 is at index 9.
        ''' </summary>
        Public Sub New(ByVal locations As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - GetTransactionData_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same offset rule for resolved Locations: Count minus 8, once Validate has set the count.
        ''' </summary>
        Public Sub New(ByVal locations As  _
                    System.Collections.Generic.IList(Of System.Activities.Location),  _
                    ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - GetTransactionData_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Slot 0. Reads and writes go straight to the location each time, so no copy of this value
        ''' can go stale.
        ''' </summary>
        Protected Property out_TransactionField2() As String
            Get
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((0 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 1, read and written directly like slot 0.
        ''' </summary>
        Protected Property out_TransactionField1() As String
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((1 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 2, the variable behind the Location returned for id 7.
        ''' </summary>
        Protected Property out_TransactionID() As String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),String)
            End Get
            Set
                Me.SetVariableValue((2 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 3, the DataTable variable; none of the eight expressions uses it.
        ''' </summary>
        Protected Property io_dt_TransactionData() As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),System.Data.DataTable)
            End Get
            Set
                Me.SetVariableValue((3 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 4, the array whose element id 4 picks and whose length id 1 compares against.
        ''' </summary>
        Protected Property in_WIList() As System.Data.DataRow()
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)),System.Data.DataRow())
            End Get
            Set
                Me.SetVariableValue((4 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 5, the target of ids 3 and 5 and the row that id 6 reads.
        ''' </summary>
        Protected Property out_TransactionItem() As System.Data.DataRow
            Get
                Return CType(Me.GetVariableValue((5 + Me.locationsOffset)),System.Data.DataRow)
            End Get
            Set
                Me.SetVariableValue((5 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 7, not 6. Slot 6 holds in_TransactionNumber and is reached only through the field,
        ''' never through a property.
        ''' </summary>
        Protected Property in_Config() As System.Collections.Generic.Dictionary(Of String,Object)
            Get
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),System.Collections.Generic.Dictionary(Of String,Object))
            End Get
            Set
                Me.SetVariableValue((7 + Me.locationsOffset), value)
            End Set
        End Property

        ''' <summary>
        ''' Same forward to GetCompiledDataContextCache as the base helper.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset at this level and passes the same value down, so both levels index the
        ''' same locations.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree form of reading out_TransactionItem. The getter is found by reflection under the
        ''' name get_out_TransactionItem with NonPublic and Instance flags, because the property is
        ''' Protected. Renaming the property makes GetMethod return Nothing, and then the tree
        ''' cannot be built. The lambda takes no parameters: this context is embedded as a constant,
        ''' and the result goes through RewriteExpressionTree.
        ''' </summary>
        Friend Function __Expr3GetTree() As  _
                System.Linq.Expressions.Expression

            Dim expressionTree As  _
                        System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataRow))

            expressionTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataRow))(CType(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me,GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1)),GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1).GetMethod("get_out_TransactionItem", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance), Nothing, New System.Type() {}, Nothing)),System.Linq.Expressions.Expression),New System.Linq.Expressions.ParameterExpression(-1) {})

            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        ''' <summary>
        ''' The debugger does not step into this body.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr3Get() As System.Data.DataRow
            Return Me.out_TransactionItem
        End Function

        ''' <summary>
        ''' Reloads the Integer copy before reading, using the same entry shape as every other
        ''' expression.
        ''' </summary>
        Public Function ValueType___Expr3Get() As System.Data.DataRow
            Me.GetValueTypeValues
            Return Me.__Expr3Get
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr3Set(ByVal value As System.Data.DataRow)
            Me.out_TransactionItem = value
        End Sub

        ''' <summary>
        ''' The order matters: load the Integer copy, assign the row, then write the copy back to
        ''' slot 6. The row goes straight to its location, and slot 6 receives the value that was
        ''' just read from it.
        ''' </summary>
        Public Sub ValueType___Expr3Set(ByVal value As System.Data.DataRow)
            Me.GetValueTypeValues
            Me.__Expr3Set(value)
            Me.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' Builds the same tree as id 3, over the same getter.
        ''' </summary>
        Friend Function __Expr5GetTree() As  _
                System.Linq.Expressions.Expression

            Dim expressionTree As  _
                        System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataRow))

            expressionTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataRow))(CType(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me,GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1)),GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1).GetMethod("get_out_TransactionItem", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance), Nothing, New System.Type() {}, Nothing)),System.Linq.Expressions.Expression),New System.Linq.Expressions.ParameterExpression(-1) {})

            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr5Get() As System.Data.DataRow
            Return Me.out_TransactionItem
        End Function

        Public Function ValueType___Expr5Get() As System.Data.DataRow
            Me.GetValueTypeValues
            Return Me.__Expr5Get
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr5Set(ByVal value As System.Data.DataRow)
            Me.out_TransactionItem = value
        End Sub

        ''' <summary>
        ''' Same load, assign and write-back order as ValueType___Expr3Set.
        ''' </summary>
        Public Sub ValueType___Expr5Set(ByVal value As System.Data.DataRow)
            Me.GetValueTypeValues
            Me.__Expr5Set(value)
            Me.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' Same shape as id 3's tree, but over get_out_TransactionID and typed as String.
        ''' </summary>
        Friend Function __Expr7GetTree() As  _
                System.Linq.Expressions.Expression

            Dim expressionTree As  _
                        System.Linq.Expressions.Expression(Of System.Func(Of String))

            expressionTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(CType(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me,GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1)),GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1).GetMethod("get_out_TransactionID", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance), Nothing, New System.Type() {}, Nothing)),System.Linq.Expressions.Expression),New System.Linq.Expressions.ParameterExpression(-1) {})

            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr7Get() As String
            Return Me.out_TransactionID
        End Function

        Public Function ValueType___Expr7Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr7Get
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr7Set(ByVal value As String)
            Me.out_TransactionID = value
        End Sub

        ''' <summary>
        ''' Assigns out_TransactionID directly, then writes the unchanged Integer copy back to slot
        ''' 6.
        ''' </summary>
        Public Sub ValueType___Expr7Set(ByVal value As String)
            Me.GetValueTypeValues
            Me.__Expr7Set(value)
            Me.SetValueTypeValues
        End Sub

        Protected Overrides Sub GetValueTypeValues()
            ' Copies Integer slot 6 into the field before any expression body reads it. The cached
            ' context is reused across calls, so without this step the field would hold 0 or a
            ' stale number.
            Me.in_TransactionNumber = CType(Me.GetVariableValue((6 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub

        ''' <summary>
        ''' After a setter runs, writes the field back to slot 6 and then lets the base write its
        ''' own copies. The read-only family has no such override, so its expressions never write
        ''' slot 6.
        ''' </summary>
        Protected Overrides Sub SetValueTypeValues()
            Me.SetVariableValue((6 + Me.locationsOffset), Me.in_TransactionNumber)
            MyBase.SetValueTypeValues
        End Sub

        ''' <summary>
        ''' Checks that the last eight references have the expected names and exact types, in slot
        ''' order 0 to 5, then 7, then 6. When validateLocationCount is True, the offset argument is
        ''' replaced by Count - 8, and a list shorter than 8 returns False before any index is read.
        ''' For example, 9 references give offset 1, so the checks read indexes 1 through 8.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                    ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If

            If validateLocationCount Then
                offset = (locationReferences.Count - 8)
            End If

            ' Written before the name checks, so a failed Validate still leaves 8 here for later
            ' constructors.
            GetTransactionData_Expressions_TypedDataContext1.expectedLocationsCount = 8
            ' A name that differs under ordinal, case-sensitive comparison, or a type that is not
            ' identical, in any of slots 0 to 5 rejects the layout.
            If ((((((If(System.String.Equals(locationReferences.Item((offset + 0)).Name,"out_TransactionField2",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 0)).Type IsNot GetType(String))) OrElse ((If(System.String.Equals(locationReferences.Item((offset + 1)).Name,"out_TransactionField1",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 1)).Type IsNot GetType(String)))) OrElse ((If(System.String.Equals(locationReferences.Item((offset + 2)).Name,"out_TransactionID",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 2)).Type IsNot GetType(String)))) OrElse (((If(System.String.Equals(locationReferences.Item((offset + 3)).Name,"io_dt_TransactionData",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 3)).Type IsNot GetType(System.Data.DataTable))) OrElse ((If(System.String.Equals(locationReferences.Item((offset + 4)).Name,"in_WIList",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 4)).Type IsNot GetType(System.Data.DataRow()))))) OrElse ((If(System.String.Equals(locationReferences.Item((offset + 5)).Name,"out_TransactionItem",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 5)).Type IsNot GetType(System.Data.DataRow)))) Then
                Return false
            End If

            ' Slot 7 must be the Dictionary(Of String, Object) named in_Config.
            If ((If(System.String.Equals(locationReferences.Item((offset + 7)).Name,"in_Config",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 7)).Type IsNot GetType(System.Collections.Generic.Dictionary(Of String,Object)))) Then
                Return false
            End If

            ' Slot 6 must be exactly Integer, because GetValueTypeValues converts it with CType to
            ' Integer.
            If ((If(System.String.Equals(locationReferences.Item((offset + 6)).Name,"in_TransactionNumber",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 6)).Type IsNot GetType(Integer))) Then
                Return false
            End If

            ' Passes the same offset to the base level with count checking turned off; the base
            ' level has no variables and accepts.
            Return GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext0.Validate(locationReferences, false, offset)
        End Function

    End Class

    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class GetTransactionData_Expressions_TypedDataContext1_ForReadOnly
        Inherits GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext0_ForReadOnly

        ''' <summary>
        ''' Offset for this read-only level; SetLocationsOffset keeps it equal to the base offset.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Set to 8 by this family's own Validate. It is a separate Shared field from the
        ''' read-write family's count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        ''' <summary>
        ''' Copy of slot 6 that ids 1 and 4 read. GetValueTypeValues loads it before each
        ''' evaluation.
        ''' </summary>
        Protected in_TransactionNumber As Integer

        ''' <summary>
        ''' Same construction as the read-write family: the base gets False, and the offset is
        ''' computed here from this family's expected count.
        ''' </summary>
        Public Sub New(ByVal locations As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                    ByVal activityContext As System.Activities.ActivityContext,  _
                    ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locations As  _
                    System.Collections.Generic.IList(Of System.Activities.Location),  _
                    ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)

            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(ByVal locationReferences As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Get-only view of slot 0. Value expressions cannot write through this family.
        ''' </summary>
        Protected ReadOnly Property out_TransactionField2() As String
            Get
                Return CType(Me.GetVariableValue((0 + Me.locationsOffset)),String)
            End Get
        End Property

        Protected ReadOnly Property out_TransactionField1() As String
            Get
                Return CType(Me.GetVariableValue((1 + Me.locationsOffset)),String)
            End Get
        End Property

        ''' <summary>
        ''' Get-only view of slot 2.
        ''' </summary>
        Protected ReadOnly Property out_TransactionID() As String
            Get
                Return CType(Me.GetVariableValue((2 + Me.locationsOffset)),String)
            End Get
        End Property

        Protected ReadOnly Property io_dt_TransactionData() As System.Data.DataTable
            Get
                Return CType(Me.GetVariableValue((3 + Me.locationsOffset)),System.Data.DataTable)
            End Get
        End Property

        ''' <summary>
        ''' Get-only view of slot 4, the array that ids 1 and 4 read.
        ''' </summary>
        Protected ReadOnly Property in_WIList() As System.Data.DataRow()
            Get
                Return CType(Me.GetVariableValue((4 + Me.locationsOffset)),System.Data.DataRow())
            End Get
        End Property

        ''' <summary>
        ''' Get-only view of slot 5, the row that id 6 reads.
        ''' </summary>
        Protected ReadOnly Property out_TransactionItem() As System.Data.DataRow
            Get
                Return CType(Me.GetVariableValue((5 + Me.locationsOffset)),System.Data.DataRow)
            End Get
        End Property

        ''' <summary>
        ''' Get-only view of slot 7; slot 6 is again reached only through the field.
        ''' </summary>
        Protected ReadOnly Property in_Config() As System.Collections.Generic.Dictionary(Of String,Object)
            Get
                Return CType(Me.GetVariableValue((7 + Me.locationsOffset)),System.Collections.Generic.Dictionary(Of String,Object))
            End Get
        End Property

        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()

            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset and forwards it down, as in the read-write family.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Tree for id 0: the string constant converted to Object, because the requested type is
        ''' Object.
        ''' </summary>
        Friend Function __Expr0GetTree() As  _
                System.Linq.Expressions.Expression

            Dim expressionTree As  _
                        System.Linq.Expressions.Expression(Of System.Func(Of Object))

            expressionTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Get the transaction item",GetType(String)),GetType(Object)),New System.Linq.Expressions.ParameterExpression(-1) {})

            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr0Get() As Object
            Return "Get the transaction item"
        End Function

        ''' <summary>
        ''' In this family, GetValueTypeValues only loads values; nothing is written back after an
        ''' expression runs.
        ''' </summary>
        Public Function ValueType___Expr0Get() As Object
            Me.GetValueTypeValues
            Return Me.__Expr0Get
        End Function

        ''' <summary>
        ''' VB turns this lambda directly into an expression tree that holds the same comparison as
        ''' __Expr1Get.
        ''' </summary>
        Friend Function __Expr1GetTree() As  _
                System.Linq.Expressions.Expression

            Dim expressionTree As System.Linq.Expressions.Expression(Of System.Func(Of Boolean)) = Function() Me.in_TransactionNumber > Me.in_WIList.Count

            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr1Get() As Boolean
            ' Compares the Integer copy with the array length. For example, number 0 against an
            ' empty array gives False, so an empty list is not reported as passed when the number
            ' is 0.
            Return (Me.in_TransactionNumber > Me.in_WIList.Count)
        End Function

        Public Function ValueType___Expr1Get() As Boolean
            Me.GetValueTypeValues
            Return Me.__Expr1Get
        End Function

        Friend Function __Expr2GetTree() As  _
                System.Linq.Expressions.Expression

            Dim expressionTree As  _
                        System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataRow))

            ' The constant Nothing is typed as DataRow, so the lambda's return type is DataRow
            ' rather than Object.
            expressionTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataRow))(System.Linq.Expressions.Expression.Constant(Nothing,GetType(System.Data.DataRow)),New System.Linq.Expressions.ParameterExpression(-1) {})

            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr2Get() As System.Data.DataRow
            Return Nothing
        End Function

        Public Function ValueType___Expr2Get() As System.Data.DataRow
            Me.GetValueTypeValues
            Return Me.__Expr2Get
        End Function

        ''' <summary>
        ''' Tree for id 4: an ArrayIndex over the in_WIList getter found by reflection, indexed by
        ''' the in_TransactionNumber field minus 1. The subtraction is SubtractChecked, so a number
        ''' of Integer.MinValue raises OverflowException instead of wrapping around.
        ''' </summary>
        Friend Function __Expr4GetTree() As  _
                System.Linq.Expressions.Expression

            Dim expressionTree As  _
                        System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataRow))

            expressionTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataRow))(System.Linq.Expressions.Expression.ArrayIndex(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me,GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly)),GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_in_WIList", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance), Nothing, New System.Type() {}, Nothing)),System.Linq.Expressions.Expression.SubtractChecked(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me,GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly)),GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly).GetField("in_TransactionNumber", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance))),System.Linq.Expressions.Expression.Constant(1,GetType(Integer)))),New System.Linq.Expressions.ParameterExpression(-1) {})

            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr4Get() As System.Data.DataRow
            ' Number 1 selects element 0. Out-of-range numbers raise the array's index exception.
            Return Me.in_WIList(Me.in_TransactionNumber - 1)
        End Function

        Public Function ValueType___Expr4Get() As System.Data.DataRow
            Me.GetValueTypeValues
            Return Me.__Expr4Get
        End Function

        ''' <summary>
        ''' Tree for id 6: call get_out_TransactionItem, then call DataRow's String indexer get_Item
        ''' with "WIID", then call Object.ToString on the cell.
        ''' </summary>
        Friend Function __Expr6GetTree() As  _
                System.Linq.Expressions.Expression

            Dim expressionTree As  _
                        System.Linq.Expressions.Expression(Of System.Func(Of String))

            expressionTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me,GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly)),GetType(GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext1_ForReadOnly).GetMethod("get_out_TransactionItem", (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance), Nothing, New System.Type() {}, Nothing)),GetType(System.Data.DataRow).GetMethod("get_Item", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)), Nothing, New System.Type() {GetType(String)}, Nothing),New System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("WIID",GetType(String))}),GetType(Object).GetMethod("ToString", (System.Reflection.BindingFlags.Public Or (System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)), Nothing, New System.Type() {}, Nothing),New System.Linq.Expressions.Expression(-1) {}),New System.Linq.Expressions.ParameterExpression(-1) {})

            Return MyBase.RewriteExpressionTree(expressionTree)
        End Function

        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr6Get() As String
            ' The indexer returns Object, so ToString dispatches on the cell's runtime type.
            Return Me.out_TransactionItem("WIID").ToString
        End Function

        Public Function ValueType___Expr6Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr6Get
        End Function

        ''' <summary>
        ''' Loads slot 6 into the field. No SetValueTypeValues override exists at this level, so any
        ''' change to the field is never written back.
        ''' </summary>
        Protected Overrides Sub GetValueTypeValues()
            Me.in_TransactionNumber = CType(Me.GetVariableValue((6 + Me.locationsOffset)),Integer)
            MyBase.GetValueTypeValues
        End Sub

        ''' <summary>
        ''' Performs the same layout checks as the read-write Validate, but records the expected
        ''' count in this family's own Shared field, which this family's constructors read.
        ''' </summary>
        Public Shared Function Validate(ByVal locationReferences As  _
                    System.Collections.Generic.IList(Of System.Activities.LocationReference),  _
                    ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean

            If (validateLocationCount AndAlso (locationReferences.Count < 8)) Then
                Return false
            End If

            If validateLocationCount Then
                offset = (locationReferences.Count - 8)
            End If

            ' Set before the name checks, as in the read-write family.
            GetTransactionData_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount = 8
            If ((((((If(System.String.Equals(locationReferences.Item((offset + 0)).Name,"out_TransactionField2",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 0)).Type IsNot GetType(String))) OrElse ((If(System.String.Equals(locationReferences.Item((offset + 1)).Name,"out_TransactionField1",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 1)).Type IsNot GetType(String)))) OrElse ((If(System.String.Equals(locationReferences.Item((offset + 2)).Name,"out_TransactionID",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 2)).Type IsNot GetType(String)))) OrElse (((If(System.String.Equals(locationReferences.Item((offset + 3)).Name,"io_dt_TransactionData",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 3)).Type IsNot GetType(System.Data.DataTable))) OrElse ((If(System.String.Equals(locationReferences.Item((offset + 4)).Name,"in_WIList",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 4)).Type IsNot GetType(System.Data.DataRow()))))) OrElse ((If(System.String.Equals(locationReferences.Item((offset + 5)).Name,"out_TransactionItem",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 5)).Type IsNot GetType(System.Data.DataRow)))) Then
                Return false
            End If

            If ((If(System.String.Equals(locationReferences.Item((offset + 7)).Name,"in_Config",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 7)).Type IsNot GetType(System.Collections.Generic.Dictionary(Of String,Object)))) Then
                Return false
            End If

            If ((If(System.String.Equals(locationReferences.Item((offset + 6)).Name,"in_TransactionNumber",StringComparison.Ordinal),true,false) = false) OrElse (locationReferences.Item((offset + 6)).Type IsNot GetType(Integer))) Then
                Return false
            End If

            ' Passes the offset to the read-only root with count checking off; that root only
            ' records 0 and accepts.
            Return GetTransactionData_Expressions.GetTransactionData_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, false, offset)
        End Function

    End Class

End Class

End Namespace
