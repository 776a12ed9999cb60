' Maps each numeric expression id of a workflow to a LINQ expression tree, which is built by a
' typed data context class that exposes the workflow's variables as properties. The data contexts
' form an inheritance chain that starts at a CompiledDataContext root. Each level claims fixed
' slot numbers that follow its ancestors' slots, and shifts them by a locationsOffset. A shared
' Validate method on each level checks that the trailing location references have the expected
' names and types, then recurses to its base. Validate also records the level's expected location
' count, which the constructors later subtract from the list size to find the offset. ForReadOnly
' twins mirror each level with getter-only properties.
Imports System
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.Validation
Imports System.Activities.XamlIntegration
Imports System.CodeDom.Compiler
Imports System.ComponentModel
Imports System.Data
Imports System.Linq
Imports System.Linq.Expressions
Imports UiPath.Core
Imports UiPath.Core.Activities
Imports System.Collections.Generic

Partial Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

    ''' <summary>
    ''' Returns a new empty list for every expression id, so no id reports required location names
    ''' and the argument is never read. Because each call allocates its own list, a caller that
    ''' mutates the result cannot affect a later call.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <EditorBrowsableAttribute(EditorBrowsableState.Never)>
    <BrowsableAttribute(False)>
    Function GetRequiredLocations(expressionId As Integer) As IList(Of String) Implements ICompiledExpressionRoot.GetRequiredLocations
        Return New List(Of String)
    End Function

    ''' <summary>
    ''' Finds the tree by comparing expressionId with each constant in turn, then builds a fresh
    ''' data context from locationReferences and reads that context's tree property for the matching
    ''' id. Nothing is cached between calls, so every request constructs a new context object. The
    ''' id decides both the context level and whether the read-only twin is used: id 0 goes to
    ''' TypedDataContext4, while id 1 goes to TypedDataContext4_ForReadOnly.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <EditorBrowsableAttribute(EditorBrowsableState.Never)>
    <BrowsableAttribute(False)>
    Function GetExpressionTreeForExpression(expressionId As Integer, locationReferences As IList(Of LocationReference)) As Expression Implements ICompiledExpressionRoot.GetExpressionTreeForExpression
        ' The ids 0 through 91 each appear exactly once, so the order of the checks changes only
        ' how many comparisons run: id 91 is matched on the 92nd test.
        If expressionId = 0 Then
            ' Every branch uses the single-argument constructor, which passes only references to
            ' the base and sets no offset itself.
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr0GetTree
        End If
        If expressionId = 1 Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr1GetTree
        End If
        If expressionId = 2 Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr2GetTree
        End If
        If expressionId = 3 Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr3GetTree
        End If
        If expressionId = 4 Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr4GetTree
        End If
        If expressionId = 5 Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr5GetTree
        End If
        If expressionId = 6 Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr6GetTree
        End If
        If expressionId = 7 Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr7GetTree
        End If
        If expressionId = 8 Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr8GetTree
        End If
        If expressionId = 9 Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr9GetTree
        End If
        If expressionId = 10 Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr10GetTree
        End If
        If expressionId = 11 Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr11GetTree
        End If
        If expressionId = 12 Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr12GetTree
        End If
        If expressionId = 13 Then
            Return New Main_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr13GetTree
        End If
        If expressionId = 14 Then
            Return New Main_Expressions_TypedDataContext4(locationReferences).__Expr14GetTree
        End If
        If expressionId = 15 Then
            ' From id 15 the ids move to TypedDataContext5 contexts; ids 15 and 16 are read-only
            ' and id 17 is writable.
            Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr15GetTree
        End If
        If expressionId = 16 Then
            Return New Main_Expressions_TypedDataContext5_ForReadOnly(locationReferences).__Expr16GetTree
        End If
        If expressionId = 17 Then
            Return New Main_Expressions_TypedDataContext5(locationReferences).__Expr17GetTree
        End If
        If expressionId = 18 Then
            ' Ids 18 to 21 all use the read-only TypedDataContext3 twin, so none of these four
            ' gets a writable context.
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr18GetTree
        End If
        If expressionId = 19 Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr19GetTree
        End If
        If expressionId = 20 Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr20GetTree
        End If
        If expressionId = 21 Then
            Return New Main_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr21GetTree
        End If
        If expressionId = 22 Then
            ' Ids 22 to 36 share TypedDataContext6. The writable form is picked only for ids 23,
            ' 29, 31 and 34.
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr22GetTree
        End If
        If expressionId = 23 Then
            Return New Main_Expressions_TypedDataContext6(locationReferences).__Expr23GetTree
        End If
        If expressionId = 24 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr24GetTree
        End If
        If expressionId = 25 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr25GetTree
        End If
        If expressionId = 26 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr26GetTree
        End If
        If expressionId = 27 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr27GetTree
        End If
        If expressionId = 28 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr28GetTree
        End If
        If expressionId = 29 Then
            Return New Main_Expressions_TypedDataContext6(locationReferences).__Expr29GetTree
        End If
        If expressionId = 30 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr30GetTree
        End If
        If expressionId = 31 Then
            Return New Main_Expressions_TypedDataContext6(locationReferences).__Expr31GetTree
        End If
        If expressionId = 32 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr32GetTree
        End If
        If expressionId = 33 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr33GetTree
        End If
        If expressionId = 34 Then
            Return New Main_Expressions_TypedDataContext6(locationReferences).__Expr34GetTree
        End If
        If expressionId = 35 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr35GetTree
        End If
        If expressionId = 36 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr36GetTree
        End If
        If expressionId = 37 Then
            Return New Main_Expressions_TypedDataContext7_ForReadOnly(locationReferences).__Expr37GetTree
        End If
        If expressionId = 38 Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr38GetTree
        End If
        If expressionId = 39 Then
            Return New Main_Expressions_TypedDataContext8(locationReferences).__Expr39GetTree
        End If
        If expressionId = 40 Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr40GetTree
        End If
        If expressionId = 41 Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr41GetTree
        End If
        If expressionId = 42 Then
            Return New Main_Expressions_TypedDataContext8(locationReferences).__Expr42GetTree
        End If
        If expressionId = 43 Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr43GetTree
        End If
        If expressionId = 44 Then
            Return New Main_Expressions_TypedDataContext8(locationReferences).__Expr44GetTree
        End If
        If expressionId = 45 Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr45GetTree
        End If
        If expressionId = 46 Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr46GetTree
        End If
        If expressionId = 47 Then
            Return New Main_Expressions_TypedDataContext8(locationReferences).__Expr47GetTree
        End If
        If expressionId = 48 Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr48GetTree
        End If
        If expressionId = 49 Then
            Return New Main_Expressions_TypedDataContext8_ForReadOnly(locationReferences).__Expr49GetTree
        End If
        If expressionId = 50 Then
            Return New Main_Expressions_TypedDataContext9_ForReadOnly(locationReferences).__Expr50GetTree
        End If
        If expressionId = 51 Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr51GetTree
        End If
        If expressionId = 52 Then
            Return New Main_Expressions_TypedDataContext10(locationReferences).__Expr52GetTree
        End If
        If expressionId = 53 Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr53GetTree
        End If
        If expressionId = 54 Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr54GetTree
        End If
        If expressionId = 55 Then
            Return New Main_Expressions_TypedDataContext10(locationReferences).__Expr55GetTree
        End If
        If expressionId = 56 Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr56GetTree
        End If
        If expressionId = 57 Then
            Return New Main_Expressions_TypedDataContext10(locationReferences).__Expr57GetTree
        End If
        If expressionId = 58 Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr58GetTree
        End If
        If expressionId = 59 Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr59GetTree
        End If
        If expressionId = 60 Then
            Return New Main_Expressions_TypedDataContext10(locationReferences).__Expr60GetTree
        End If
        If expressionId = 61 Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr61GetTree
        End If
        If expressionId = 62 Then
            Return New Main_Expressions_TypedDataContext10_ForReadOnly(locationReferences).__Expr62GetTree
        End If
        If expressionId = 63 Then
            Return New Main_Expressions_TypedDataContext11_ForReadOnly(locationReferences).__Expr63GetTree
        End If
        If expressionId = 64 Then
            ' The levels are not assigned in rising order. After id 63 uses TypedDataContext11,
            ' ids 64 to 66 return to the TypedDataContext6 read-only twin.
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr64GetTree
        End If
        If expressionId = 65 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr65GetTree
        End If
        If expressionId = 66 Then
            Return New Main_Expressions_TypedDataContext6_ForReadOnly(locationReferences).__Expr66GetTree
        End If
        If expressionId = 67 Then
            Return New Main_Expressions_TypedDataContext12_ForReadOnly(locationReferences).__Expr67GetTree
        End If
        If expressionId = 68 Then
            Return New Main_Expressions_TypedDataContext12_ForReadOnly(locationReferences).__Expr68GetTree
        End If
        If expressionId = 69 Then
            Return New Main_Expressions_TypedDataContext13_ForReadOnly(locationReferences).__Expr69GetTree
        End If
        If expressionId = 70 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr70GetTree
        End If
        If expressionId = 71 Then
            Return New Main_Expressions_TypedDataContext14(locationReferences).__Expr71GetTree
        End If
        If expressionId = 72 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr72GetTree
        End If
        If expressionId = 73 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr73GetTree
        End If
        If expressionId = 74 Then
            Return New Main_Expressions_TypedDataContext14(locationReferences).__Expr74GetTree
        End If
        If expressionId = 75 Then
            Return New Main_Expressions_TypedDataContext14(locationReferences).__Expr75GetTree
        End If
        If expressionId = 76 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr76GetTree
        End If
        If expressionId = 77 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr77GetTree
        End If
        If expressionId = 78 Then
            Return New Main_Expressions_TypedDataContext14(locationReferences).__Expr78GetTree
        End If
        If expressionId = 79 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr79GetTree
        End If
        If expressionId = 80 Then
            Return New Main_Expressions_TypedDataContext14(locationReferences).__Expr80GetTree
        End If
        If expressionId = 81 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr81GetTree
        End If
        If expressionId = 82 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr82GetTree
        End If
        If expressionId = 83 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr83GetTree
        End If
        If expressionId = 84 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr84GetTree
        End If
        If expressionId = 85 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr85GetTree
        End If
        If expressionId = 86 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr86GetTree
        End If
        If expressionId = 87 Then
            Return New Main_Expressions_TypedDataContext15_ForReadOnly(locationReferences).__Expr87GetTree
        End If
        If expressionId = 88 Then
            Return New Main_Expressions_TypedDataContext15(locationReferences).__Expr88GetTree
        End If
        If expressionId = 89 Then
            ' Ids 89 to 91 go back to the TypedDataContext14 read-only twin after ids 87 and 88
            ' used TypedDataContext15.
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr89GetTree
        End If
        If expressionId = 90 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr90GetTree
        End If
        If expressionId = 91 Then
            Return New Main_Expressions_TypedDataContext14_ForReadOnly(locationReferences).__Expr91GetTree
        End If
        ' Any id outside 0 through 91, including a negative one, fails every check and yields
        ' Nothing instead of raising an error.
        Return Nothing
    End Function

    ''' <summary>
    ''' Root of the writable chain. It declares no workflow variables of its own, and its Validate
    ''' accepts the list after recording an expected count of 0, so it ends the recursive validation
    ''' started by derived levels.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <EditorBrowsableAttribute(EditorBrowsableState.Never)>
    <BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext0
        Inherits CompiledDataContext
        ''' <summary>
        ''' Index of this level's first location in the caller's list; derived levels add their
        ''' fixed slot numbers to their own copy of this field. Being Private, it is a separate
        ''' field from any same-named field in a derived class.
        ''' </summary>
        Private locationsOffset As Integer
        ''' <summary>
        ''' Shared, so one value serves every instance of this class. It is written only by Validate
        ''' and read by the constructors when computelocationsOffset is True, so Validate must run
        ''' before such a constructor; until then the value is 0.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        ''' <summary>
        ''' Derived levels pass False here, so this level leaves the offset alone and the most
        ''' derived class computes and pushes it down.
        ''' </summary>
        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                ' With 5 locations and an expected count of 0, the offset becomes 5.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same rule as the reference-based constructor, but it takes already resolved Location
        ''' objects.
        ''' </summary>
        Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Only forwards the references, so locationsOffset keeps its default of 0 on this path.
        ''' </summary>
        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Re-exposes CompiledDataContext's shared GetDataContextActivities as Friend, so code in
        ''' the enclosing class can call it through this nested type. The arguments pass through
        ''' unchanged.
        ''' </summary>
        Friend Shared Shadows Function GetDataContextActivitiesHelper(compiledRoot As Activity, forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        ''' <summary>
        ''' Forwards all five arguments unchanged to GetCompiledDataContextCache and returns the
        ''' array it produces.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Only stores the value, because this level has no slots of its own to shift.
        ''' </summary>
        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        ''' <summary>
        ''' The validateLocationCount and offset parameters match the signature of the derived
        ''' Validate methods. Derived levels call this with False, so the list is not touched here
        ''' and the result is True.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                Return False
            End If
            ' Recording 0 means a later constructor with computelocationsOffset True sets the
            ' offset to the full list count.
            expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' Read-only root with the same behaviour as TypedDataContext0. The read-only levels descend
    ''' from it, so the two chains keep separate shared expected counts and offsets.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <EditorBrowsableAttribute(EditorBrowsableState.Never)>
    <BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext0_ForReadOnly
        Inherits CompiledDataContext
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        Friend Shared Shadows Function GetDataContextActivitiesHelper(compiledRoot As Activity, forImplementation As Boolean) As Object
            Return CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
        End Function

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        Public Overridable Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
        End Sub

        Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 0) Then
                Return False
            End If
            expectedLocationsCount = 0
            Return True
        End Function
    End Class

    ''' <summary>
    ''' First level that carries workflow variables: two String values in slots 0 and 1 past its
    ''' offset. The properties on this level can be read and written.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <EditorBrowsableAttribute(EditorBrowsableState.Never)>
    <BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext1
        Inherits Main_Expressions_TypedDataContext0
        Private locationsOffset As Integer
        ''' <summary>
        ''' A separate shared field from the base's field of the same name; Validate on this level
        ''' stores 2 here.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            ' The base is told not to compute an offset. This level computes the offset from its
            ' own expected count and then hands it down through SetLocationsOffset.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                ' With 4 locations and an expected count of 2, the offset is 2, so the queue
                ' folder is read from index 2 and the queue name from index 3, the last two
                ' entries.
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        ''' <summary>
        ''' Same offset rule as above, applied to resolved Location objects.
        ''' </summary>
        Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Reads and writes go through CompiledDataContext's variable accessors at index 0 plus the
        ''' offset. The CType to String relies on Validate having confirmed that this slot is
        ''' declared as String.
        ''' </summary>
        Protected Property in_OrchestratorQueueFolder As String
            Get
                Return CType(MyBase.GetVariableValue(0 + locationsOffset),String)
            End Get
            Set
                MyBase.SetVariableValue(0 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 1 plus the offset; it sits directly after the queue folder slot.
        ''' </summary>
        Protected Property in_OrchestratorQueueName As String
            Get
                Return CType(MyBase.GetVariableValue(1 + locationsOffset),String)
            End Get
            Set
                MyBase.SetVariableValue(1 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Repeats the base helper's forwarding, so a call written against this type resolves at
        ''' this level.
        ''' </summary>
        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the offset and passes the same value down, so this level and TypedDataContext0
        ''' hold equal offsets. Because the method is declared Overloads and not Overrides, a call
        ''' made through a base-typed reference reaches only the base version.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' When validateLocationCount is True, the list needs at least 2 entries and the offset is
        ''' reset so that the last two are checked. When it is False, the caller's offset is used as
        ''' given. Example: with 3 references the offset is 1, index 1 must be
        ''' in_OrchestratorQueueFolder of type String, and index 2 must be in_OrchestratorQueueName
        ''' of type String.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 2) Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 2
            End If
            ' The count is stored before the name checks, so it is 2 even when validation then
            ' fails.
            expectedLocationsCount = 2
            ' IsNot compares Type objects by reference, so only exactly String passes; a declared
            ' type derived from it would not.
            If (locationReferences(offset + 0).Name <> "in_OrchestratorQueueFolder") OrElse (locationReferences(offset + 0).Type IsNot GetType(String)) Then
                Return False
            End If
            If (locationReferences(offset + 1).Name <> "in_OrchestratorQueueName") OrElse (locationReferences(offset + 1).Type IsNot GetType(String)) Then
                Return False
            End If
            ' Passes False and the same offset, so the root skips its count check and validates at
            ' the position this level already fixed.
            Return Main_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
        End Function
    End Class

    ''' <summary>
    ''' Read-only twin of TypedDataContext1: the same slots and validation, but getter-only
    ''' properties, so expressions built on it cannot assign these variables.
    ''' </summary>
    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <EditorBrowsableAttribute(EditorBrowsableState.Never)>
    <BrowsableAttribute(False)>
    Private Class Main_Expressions_TypedDataContext1_ForReadOnly
        Inherits Main_Expressions_TypedDataContext0_ForReadOnly
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer

        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            ' Same delegation as the writable level: the base computes no offset, and this level
            ' sets it afterwards.
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' Getter only, reading slot 0 plus the offset and casting it to String.
        ''' </summary>
        Protected ReadOnly Property in_OrchestratorQueueFolder As String
            Get
                Return CType(MyBase.GetVariableValue(0 + locationsOffset),String)
            End Get
        End Property

        ''' <summary>
        ''' Reads slot 1 plus the offset; there is no setter on this twin.
        ''' </summary>
        Protected ReadOnly Property in_OrchestratorQueueName As String
            Get
                Return CType(MyBase.GetVariableValue(1 + locationsOffset),String)
            End Get
        End Property

        Friend Shared Shadows Function GetCompiledDataContextCacheHelper(dataContextActivities As Object, activityContext As ActivityContext, compiledRoot As Activity, forImplementation As Boolean, compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function

        ''' <summary>
        ''' Stores the value and pushes it to the read-only root, keeping both levels' offsets
        ''' equal.
        ''' </summary>
        Public Overridable Overloads Sub SetLocationsOffset(locationsOffsetValue As Integer)
            locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(locationsOffset)
        End Sub

        ''' <summary>
        ''' Same name, type and count rules as the writable Validate, but it records the count in
        ''' this twin's own shared field.
        ''' </summary>
        Public Shared Shadows Function Validate(locationReferences As IList(Of LocationReference), validateLocationCount As Boolean, offset As Integer) As Boolean
            If validateLocationCount AndAlso (locationReferences.Count < 2) Then
                Return False
            End If
            If validateLocationCount Then
                offset = locationReferences.Count - 2
            End If
            expectedLocationsCount = 2
            If (locationReferences(offset + 0).Name <> "in_OrchestratorQueueFolder") OrElse (locationReferences(offset + 0).Type IsNot GetType(String)) Then
                Return False
            End If
            If (locationReferences(offset + 1).Name <> "in_OrchestratorQueueName") OrElse (locationReferences(offset + 1).Type IsNot GetType(String)) Then
                Return False
            End If
            ' Recurses into the read-only root, not the writable one, so the two chains never
            ' share validation state.
            Return Main_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
        End Function
    End Class

    <GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
    <EditorBrowsableAttribute(EditorBrowsableState.Never)>
    <BrowsableAttribute(False)>
    Partial Private Class Main_Expressions_TypedDataContext2
        Inherits Main_Expressions_TypedDataContext1
        ''' <summary>
        ''' Private to this level, like the same-named fields in its ancestors.
        ''' </summary>
        Private locationsOffset As Integer
        Private Shared expectedLocationsCount As Integer
        ''' <summary>
        ''' Cached copies of the workflow's Integer slots 5, 7 and 12: GetValueTypeValues fills them
        ''' and SetValueTypeValues writes them back.
        ''' </summary>
        Protected TransactionNumber As Integer
        Protected RetryNumber As Integer
        Protected ConsecutiveSystemExceptions As Integer

        ''' <summary>
        ''' Follows the same pattern as the other levels: the base is told not to compute an offset,
        ''' and this constructor decides whether to set it.
        ''' </summary>
        Public Sub New(locations As IList(Of LocationReference), activityContext As ActivityContext, computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locations As IList(Of Location), computelocationsOffset As Boolean)
            MyBase.New(locations, False)
            If computelocationsOffset Then
                SetLocationsOffset(locations.Count - expectedLocationsCount)
            End If
        End Sub

        Public Sub New(locationReferences As IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub

        ''' <summary>
        ''' The slot numbering continues after the base level's slots 0 and 1, so this level's first
        ''' slot is 2 plus the offset. The value is cast to DataRow.
        ''' </summary>
        Protected Property TransactionItem As DataRow
            Get
                Return CType(MyBase.GetVariableValue(2 + locationsOffset),DataRow)
            End Get
            Set
                MyBase.SetVariableValue(2 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 3 plus the offset, typed as Exception, so any exception instance can be stored
        ''' here.
        ''' </summary>
        Protected Property SystemException As Exception
            Get
                Return CType(MyBase.GetVariableValue(3 + locationsOffset),Exception)
            End Get
            Set
                MyBase.SetVariableValue(3 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' Slot 4 plus the offset. The CType to BusinessRuleException fails if the slot holds any
        ''' other exception type.
        ''' </summary>
        Protected Property BusinessException As BusinessRuleException
            Get
                Return CType(MyBase.GetVariableValue(4 + locationsOffset),BusinessRuleException)
            End Get
            Set
                MyBase.SetVariableValue(4 + locationsOffset, value)
            End Set
        End Property

        ''' <summary>
        ''' The values are typed Object, so every reader of a Config entry must cast it to the type
        ''' it expects.
        ''' </summary>
        Protected Property Config As Dictionary(Of String, Object)
            Get
                ' Config is read from slot 6; slot 5 is TransactionNumber, held as a cached field.
                Return CType(MyBase.GetVariableValue(6 + locationsOffset),Dictionary(Of String, Object))
            End Get
            Set
                ' Assigning replaces the whole dictionary reference in slot 6 and does not merge
                ' entries.
                MyBase.SetVariableValue(6 + locationsOffset, value)
            End Set
        End Property

    End Class

End Class
