' Maps numeric expression ids to expression trees and defines the typed data-context classes those
' trees are built against. GetExpressionTreeForExpression picks one context class for each id from
' 0 to 92, constructs it over the caller's location references and asks it for that expression's
' tree. The context classes form an inheritance chain. Each level exposes a few workflow variables
' as properties that read and write one slot of a shared location list, at the level's fixed index
' plus a runtime offset. A shared Validate on each level checks the trailing references' names and
' types and records how many slots the level expects, and the offset-computing constructors
' subtract that count. Each level has a ForReadOnly twin whose properties have getters only.
Imports System.Activities
Imports System.Activities.XamlIntegration
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Linq.Expressions

Partial Public Class Main_Expressions
    Implements ICompiledExpressionRoot

    ''' <summary>
    ''' Returns a new, empty list for every id, whatever its value, so no expression here asks for
    ''' extra locations beyond those it is given.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    <BrowsableAttribute(False)> _
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetRequiredLocations(expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        ' A fresh list is built on each call, so a caller that adds to the result does not affect
        ' later calls.
        Return New List(Of String)
    End Function

    ''' <summary>
    ''' Selects the context class for the id, builds an instance over the references with the
    ''' reference-only constructor, and returns that instance's tree for the id. The choice of class
    ''' decides which variables the tree can see and whether they can be assigned. For example, id
    ''' 15 uses the read-only form of context 5, while id 17 uses the writable form. Ids are tested
    ''' one at a time in ascending order, and the first match returns.
    ''' </summary>
    <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    <BrowsableAttribute(False)> _
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    Public Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As IList(Of LocationReference)) As Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' Each id maps to exactly one class and tree method. To add an id, add a branch here that
        ' uses the context class whose variables the new tree needs.
        If (expressionId = 0) Then
            ' Here, the reference-only constructor sets no offset, so the context's offset fields
            ' stay at 0 for tree building.
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr0GetTree()
        End If
        If (expressionId = 1) Then
            ' The ForReadOnly classes expose getters only. Ids routed here get trees in which the
            ' variables can be read but not assigned.
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr1GetTree()
        End If
        If (expressionId = 2) Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr2GetTree()
        End If
        If (expressionId = 3) Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr3GetTree()
        End If
        If (expressionId = 4) Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr4GetTree()
        End If
        If (expressionId = 5) Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr5GetTree()
        End If
        If (expressionId = 6) Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr6GetTree()
        End If
        If (expressionId = 7) Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr7GetTree()
        End If
        If (expressionId = 8) Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr8GetTree()
        End If
        If (expressionId = 9) Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr9GetTree()
        End If
        If (expressionId = 10) Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr10GetTree()
        End If
        If (expressionId = 11) Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr11GetTree()
        End If
        If (expressionId = 12) Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr12GetTree()
        End If
        If (expressionId = 13) Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr13GetTree()
        End If
        If (expressionId = 14) Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr14GetTree()
        End If
        If (expressionId = 15) Then
            ' Context numbering does not follow id order: ids 15–17 use context 5, ids 18–21 go
            ' back to context 3, and ids 66–68 go back to context 6.
            Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr15GetTree()
        End If
        If (expressionId = 16) Then
            Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr16GetTree()
        End If
        If (expressionId = 17) Then
            Return New Main_Expressions_TypedDataContext5(locationReferences).__Expr17GetTree()
        End If
        If (expressionId = 18) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr18GetTree()
        End If
        If (expressionId = 19) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr19GetTree()
        End If
        If (expressionId = 20) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr20GetTree()
        End If
        If (expressionId = 21) Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr21GetTree()
        End If
        If (expressionId = 22) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr22GetTree()
        End If
        If (expressionId = 23) Then
            Return New Main_Expressions_TypedDataContext6(locationReferences).__Expr23GetTree()
        End If
        If (expressionId = 24) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr24GetTree()
        End If
        If (expressionId = 25) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr25GetTree()
        End If
        If (expressionId = 26) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr26GetTree()
        End If
        If (expressionId = 27) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr27GetTree()
        End If
        If (expressionId = 28) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr28GetTree()
        End If
        If (expressionId = 29) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr29GetTree()
        End If
        If (expressionId = 30) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr30GetTree()
        End If
        If (expressionId = 31) Then
            Return New Main_Expressions_TypedDataContext6(locationReferences).__Expr31GetTree()
        End If
        If (expressionId = 32) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr32GetTree()
        End If
        If (expressionId = 33) Then
            Return New Main_Expressions_TypedDataContext6(locationReferences).__Expr33GetTree()
        End If
        If (expressionId = 34) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr34GetTree()
        End If
        If (expressionId = 35) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr35GetTree()
        End If
        If (expressionId = 36) Then
            Return New Main_Expressions_TypedDataContext6(locationReferences).__Expr36GetTree()
        End If
        If (expressionId = 37) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr37GetTree()
        End If
        If (expressionId = 38) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr38GetTree()
        End If
        If (expressionId = 39) Then
            Return New Main_Expressions_TypedDataContext7_ForReadOnly(locationReferences).__Expr39GetTree()
        End If
        If (expressionId = 40) Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr40GetTree()
        End If
        If (expressionId = 41) Then
            Return New Main_Expressions_TypedDataContext8(locationReferences).__Expr41GetTree()
        End If
        If (expressionId = 42) Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr42GetTree()
        End If
        If (expressionId = 43) Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr43GetTree()
        End If
        If (expressionId = 44) Then
            Return New Main_Expressions_TypedDataContext8(locationReferences).__Expr44GetTree()
        End If
        If (expressionId = 45) Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr45GetTree()
        End If
        If (expressionId = 46) Then
            Return New Main_Expressions_TypedDataContext8(locationReferences).__Expr46GetTree()
        End If
        If (expressionId = 47) Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr47GetTree()
        End If
        If (expressionId = 48) Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr48GetTree()
        End If
        If (expressionId = 49) Then
            Return New Main_Expressions_TypedDataContext8(locationReferences).__Expr49GetTree()
        End If
        If (expressionId = 50) Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr50GetTree()
        End If
        If (expressionId = 51) Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr51GetTree()
        End If
        If (expressionId = 52) Then
            Return New Main_Expressions_TypedDataContext9_ForReadOnly(locationReferences).__Expr52GetTree()
        End If
        If (expressionId = 53) Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr53GetTree()
        End If
        If (expressionId = 54) Then
            Return New Main_Expressions_TypedDataContext10(locationReferences).__Expr54GetTree()
        End If
        If (expressionId = 55) Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr55GetTree()
        End If
        If (expressionId = 56) Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr56GetTree()
        End If
        If (expressionId = 57) Then
            Return New Main_Expressions_TypedDataContext10(locationReferences).__Expr57GetTree()
        End If
        If (expressionId = 58) Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr58GetTree()
        End If
        If (expressionId = 59) Then
            Return New Main_Expressions_TypedDataContext10(locationReferences).__Expr59GetTree()
        End If
        If (expressionId = 60) Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr60GetTree()
        End If
        If (expressionId = 61) Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr61GetTree()
        End If
        If (expressionId = 62) Then
            Return New Main_Expressions_TypedDataContext10(locationReferences).__Expr62GetTree()
        End If
        If (expressionId = 63) Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr63GetTree()
        End If
        If (expressionId = 64) Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr64GetTree()
        End If
        If (expressionId = 65) Then
            Return New Main_Expressions_TypedDataContext11_ForReadOnly(locationReferences).__Expr65GetTree()
        End If
        If (expressionId = 66) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr66GetTree()
        End If
        If (expressionId = 67) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr67GetTree()
        End If
        If (expressionId = 68) Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr68GetTree()
        End If
        If (expressionId = 69) Then
            Return New Main_Expressions_TypedDataContext12_ForReadOnly(locationReferences).__Expr69GetTree()
        End If
        If (expressionId = 70) Then
            Return New Main_Expressions_TypedDataContext12_ForReadOnly(locationReferences).__Expr70GetTree()
        End If
        If (expressionId = 71) Then
            Return New Main_Expressions_TypedDataContext13_ForReadOnly(locationReferences).__Expr71GetTree()
        End If
        If (expressionId = 72) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr72GetTree()
        End If
        If (expressionId = 73) Then
            Return New Main_Expressions_TypedDataContext14(locationReferences).__Expr73GetTree()
        End If
        If (expressionId = 74) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr74GetTree()
        End If
        If (expressionId = 75) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr75GetTree()
        End If
        If (expressionId = 76) Then
            Return New Main_Expressions_TypedDataContext14(locationReferences).__Expr76GetTree()
        End If
        If (expressionId = 77) Then
            Return New Main_Expressions_TypedDataContext14(locationReferences).__Expr77GetTree()
        End If
        If (expressionId = 78) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr78GetTree()
        End If
        If (expressionId = 79) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr79GetTree()
        End If
        If (expressionId = 80) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr80GetTree()
        End If
        If (expressionId = 81) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr81GetTree()
        End If
        If (expressionId = 82) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr82GetTree()
        End If
        If (expressionId = 83) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr83GetTree()
        End If
        If (expressionId = 84) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr84GetTree()
        End If
        If (expressionId = 85) Then
            Return New Main_Expressions_TypedDataContext14(locationReferences).__Expr85GetTree()
        End If
        If (expressionId = 86) Then
            Return New Main_Expressions_TypedDataContext14(locationReferences).__Expr86GetTree()
        End If
        If (expressionId = 87) Then
            Return New Main_Expressions_TypedDataContext14(locationReferences).__Expr87GetTree()
        End If
        If (expressionId = 88) Then
            Return New Main_Expressions_TypedDataContext15_ForReadOnly(locationReferences).__Expr88GetTree()
        End If
        If (expressionId = 89) Then
            Return New Main_Expressions_TypedDataContext15(locationReferences).__Expr89GetTree()
        End If
        If (expressionId = 90) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr90GetTree()
        End If
        If (expressionId = 91) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr91GetTree()
        End If
        If (expressionId = 92) Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr92GetTree()
        End If
        ' Any id outside 0 to 92, including negative ones, falls through to Nothing rather than
        ' raising an error. Callers must handle a Nothing tree.
        Return Nothing
    End Function

    ''' <summary>
    ''' Root of the writable context chain. It declares no variable properties, has an expected slot
    ''' count of 0, and provides the offset field and the helpers that every derived level shadows
    ''' or extends.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <BrowsableAttribute(False)> _
    <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext0
        Inherits CompiledDataContext

        ''' <summary>
        ''' This is the offset added to every slot index this level reads. Being Private, it is a
        ''' separate copy at each level, so the SetLocationsOffset chain must keep every copy equal.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' This count is shared by all instances of this class and is set only by Validate. Until
        ''' Validate runs, it holds the default 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' This constructor is used at run time with an activity context. When asked to compute the
        ''' offset, it takes the number of locations minus this level's expected count, so this
        ''' level's slots are the last ones in the list.
        ''' </summary>
        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' Derived levels pass False here. The offset is then computed once, from the most
                ' derived level's count, and pushed down the chain instead of being recomputed
                ' from this level's count of 0.
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' This form is the same as the one above but works over already resolved Location objects
        ''' instead of references plus a context.
        ''' </summary>
        Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' This constructor does no offset work, so locationsOffset keeps its default of 0.
        ''' GetExpressionTreeForExpression uses this form when it builds trees.
        ''' </summary>
        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' This is a static pass-through to CompiledDataContext, so the helper can be called
        ''' through this class's name.
        ''' </summary>
        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As Activity, forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' This is a static pass-through that returns the cached CompiledDataContext array for the
        ''' given activities, context and root.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset at this level only. Derived levels hide this method with one of the
        ''' same signature, which stores its own copy and then calls this one.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' Ends the Validate chain. Derived levels call it with validateLocationCount False and the
        ''' offset they already checked, so this level never recounts the list.
        ''' </summary>
        Public Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 0 Then
                    Return False
                End If
            End If

            ' Records that this level needs no slots, which makes an offset-computing constructor
            ' of this class use the full location count.
            expectedLocationsCount = 0

            ' No name or type checks happen at this level, because it declares no variables.
            Return True
        End Function
    End Class


    ''' <summary>
    ''' This is the read-only twin of context 0, with the same fields, constructors, helpers and
    ''' Validate. Read-only derived levels inherit from this class instead of the writable root.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <BrowsableAttribute(False)> _
    <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext

        ''' <summary>
        ''' As in the writable root, this is a Private copy of the offset, set only through
        ''' SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext0_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' This is the reference-only constructor, which leaves the offset at 0.
        ''' </summary>
        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Function GetDataContextActivitiesHelper(compiledRoot As Activity, forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' This is the same base case as the writable root: it records 0 expected slots and
        ''' performs no name or type checks.
        ''' </summary>
        Public Shared Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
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
    ''' Adds the two queue variables, in_OrchestratorQueueFolder and in_OrchestratorQueueName, as
    ''' String slots 0 and 1 relative to the offset.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <BrowsableAttribute(False)> _
    <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0

        ''' <summary>
        ''' This offset copy shadows the root's field. The properties here read this copy, while the
        ''' root's copy is kept in step by SetLocationsOffset.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' This count is set to 2 by this class's Validate. A counting constructor run before that
        ''' Validate subtracts 0 and gets an offset equal to the full location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            ' The base constructor is told not to compute an offset. This constructor sets it
            ' below from this class's count and passes it down.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' Me.SetLocationsOffset binds to this class's version here, so both this level's
                ' copy and the root's copy receive the same value.
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' This is the Location-list form. It follows the same order: the base skips the offset,
        ''' and this level computes and propagates it.
        ''' </summary>
        Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' This constructor leaves every offset copy at 0, as used for tree building.
        ''' </summary>
        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Protected Property in_OrchestratorQueueFolder As String
            Get
                ' Worked example: with 5 locations and an expected count of 2, the offset is 3, so
                ' the folder is read from slot 3 and the name from slot 4. A Nothing value casts
                ' to Nothing. A value that does not convert to String throws InvalidCastException.
                Return CType(Me.GetVariableValue(0 + Me.locationsOffset), String)
            End Get
            Set(value As String)
                ' Writes to the same slot that the getter reads, so a value set here is visible to
                ' later reads through the same context.
                Me.SetVariableValue(0 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' This variable sits one slot after the folder. If the two slots are reordered here,
        ''' Validate's name checks must be reordered to match.
        ''' </summary>
        Protected Property in_OrchestratorQueueName As String
            Get
                ' Like the folder getter, this casts the stored object to String, and Nothing
                ' stays Nothing.
                Return CType(Me.GetVariableValue(1 + Me.locationsOffset), String)
            End Get
            Set(value As String)
                Me.SetVariableValue(1 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Shadows the root's helper with an identical body, so calls made through this class name
        ''' reach CompiledDataContext directly.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Declared with Overloads and the same signature, so it hides the root's method rather
        ''' than overriding it. Calls through a base-typed reference reach the root's version only.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            ' Pushes the same value to the root so that every level's offset copy matches. Without
            ' this line the root's copy would stay at its old value.
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Checks that the references end with the two String queue variables. It then records the
        ''' slot count and delegates to the root's Validate with the offset it used.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount Then
                ' A list with fewer than two references cannot hold this level's slots and is
                ' rejected before any indexing.
                If locationReferences.Count < 2 Then
                    Return False
                End If

                ' This overwrites the ByVal parameter, so only the local copy changes. With 4
                ' references the offset becomes 2, and slots 2 and 3 are checked.
                offset = locationReferences.Count - 2
            End If

            ' This is set even if a check below then fails. A later counting constructor sees 2
            ' regardless of the result.
            expectedLocationsCount = 2

            ' The name must match exactly, and the type must be exactly String, compared by Type
            ' identity rather than by assignability.
            If ((Not (locationReferences(offset + 0).Name = "in_OrchestratorQueueFolder")) OrElse (Not (locationReferences(offset + 0).Type Is GetType(String)))) Then
                Return False
            End If

            ' The second trailing reference must be the queue name, also typed as String.
            If ((Not (locationReferences(offset + 1).Name = "in_OrchestratorQueueName")) OrElse (Not (locationReferences(offset + 1).Type Is GetType(String)))) Then
                Return False
            End If

            ' Passes False so the root does not recompute the offset. The root then records its
            ' own count of 0 and returns its result as the final answer.
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function
    End Class


    ''' <summary>
    ''' This is the read-only twin of context 1, with the same two variables, slots, offset chain
    ''' and Validate rules but getters only. Its base is the read-only root.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <BrowsableAttribute(False)> _
    <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly

        ''' <summary>
        ''' This is a Private offset copy read by the getters below. SetLocationsOffset keeps it in
        ''' step with the read-only root's copy.
        ''' </summary>
        Private locationsOffset As Integer

        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            ' As in the writable form, the base does not compute the offset, so the value comes
            ' once from this class's count of 2, which Validate sets.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext1_ForReadOnly.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Has no setter, so an expression built against this class cannot assign the folder,
        ''' though it reads the same slot as the writable form.
        ''' </summary>
        Protected ReadOnly Property in_OrchestratorQueueFolder As String
            Get
                Return CType(Me.GetVariableValue(0 + Me.locationsOffset), String)
            End Get
        End Property

        ''' <summary>
        ''' This is the read-only queue name at slot 1 plus the offset.
        ''' </summary>
        Protected ReadOnly Property in_OrchestratorQueueName As String
            Get
                Return CType(Me.GetVariableValue(1 + Me.locationsOffset), String)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Hides the read-only root's method with the same signature, then forwards the value so
        ''' both offset copies match.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub

        ''' <summary>
        ''' Performs the same checks as the writable Validate, but ends in the read-only root's
        ''' Validate and records into this class's own shared count.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount Then
                If locationReferences.Count < 2 Then
                    Return False
                End If

                ' With 3 references the offset becomes 1, so the folder must be at index 1 and the
                ' name at index 2.
                offset = locationReferences.Count - 2
            End If

            expectedLocationsCount = 2

            If ((Not (locationReferences(offset + 0).Name = "in_OrchestratorQueueFolder")) OrElse (Not (locationReferences(offset + 0).Type Is GetType(String)))) Then
                Return False
            End If

            If ((Not (locationReferences(offset + 1).Name = "in_OrchestratorQueueName")) OrElse (Not (locationReferences(offset + 1).Type Is GetType(String)))) Then
                Return False
            End If

            ' The offset checked here is handed down with counting off, so the read-only root
            ' accepts it without rechecking.
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class


    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")> _
    <BrowsableAttribute(False)> _
    <EditorBrowsableAttribute(EditorBrowsableState.Never)> _
    Partial Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1

        ''' <summary>
        ''' This is this level's own offset copy. Its slots 2 to 4 use it with the same value as the
        ''' inherited slots 0 and 1, so all five form one block starting at the offset.
        ''' </summary>
        Private locationsOffset As Integer

        ''' <summary>
        ''' This is the count subtracted by this class's counting constructors. It is a separate
        ''' shared field from the ones in context 0 and context 1.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' This is a plain Int32 field on the instance, not backed by a location slot, so reading
        ''' or setting it never touches GetVariableValue or SetVariableValue.
        ''' </summary>
        Protected TransactionNumber As Int32

        Protected RetryNumber As Int32

        ''' <summary>
        ''' Like the two fields above, this is instance state only, starting at 0 for each new
        ''' context.
        ''' </summary>
        Protected ConsecutiveSystemExceptions As Int32

        ''' <summary>
        ''' The base is built with counting off, and then this class's SetLocationsOffset spreads
        ''' the offset from this level's count to every level's copy.
        ''' </summary>
        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' The result is the location count minus this class's expected count. For example,
                ' 8 locations with a count of 5 would give an offset of 3, putting TransactionItem
                ' at slot 5.
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                Me.SetLocationsOffset(locations.Count - Main_Expressions_TypedDataContext2.expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' The offset copies stay at 0 at every level, so the properties read slots 0 to 4 of the
        ''' reference list directly.
        ''' </summary>
        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Slot 2 follows the two queue strings. The getter casts the stored object to DataRow and
        ''' fails with InvalidCastException if the slot holds another type.
        ''' </summary>
        Protected Property TransactionItem As System.Data.DataRow
            Get
                Return CType(Me.GetVariableValue(2 + Me.locationsOffset), System.Data.DataRow)
            End Get
            Set(value As System.Data.DataRow)
                Me.SetVariableValue(2 + Me.locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 3 is typed as the general Exception, so any exception type can be stored and read
        ''' back through this property.
        ''' </summary>
        Protected Property SystemException As Exception
            Get
                Return CType(Me.GetVariableValue(3 + Me.locationsOffset), Exception)
            End Get
            Set(value As Exception)
                Me.SetVariableValue(3 + Me.locationsOffset, value)
            End Set
        End Property

        Protected Property BusinessException As UiPath.Core.BusinessRuleException
            Get
                ' Typed as BusinessRuleException: a value of another exception type fails the cast.
                Return CType(Me.GetVariableValue(4 + Me.locationsOffset), UiPath.Core.BusinessRuleException)
            End Get
            Set(value As UiPath.Core.BusinessRuleException)
                ' The setter accepts only BusinessRuleException values, matching the cast the
                ' getter applies to slot 4.
                Me.SetVariableValue(4 + Me.locationsOffset, value)
            End Set
        End Property

    End Class

End Class
