' Typed data contexts that let compiled workflow expressions read and write workflow variables by
' name instead of through raw location indexes. Each level of the class chain adds one variable at
' a fixed slot above its base, so level 4 places ShouldStop at index 17 and level 5 places
' Exception at index 18. All indexes are shifted by a shared locationsOffset. The static Validate
' must run first, because it checks the layout and records expectedLocationsCount, which the
' constructors then use to compute that offset. The ForReadOnly twins expose only getters.
' Value-type variables are cached in fields: GetValueTypeValues loads them before use and
' SetValueTypeValues writes them back.
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.XamlIntegration
Imports System.ComponentModel
Imports System.Linq.Expressions
Imports System.Net.Mail

Partial Public Class Main_Expressions
  Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

  Partial Private Class Main_Expressions_TypedDataContext4
    Inherits Main_Expressions.Main_Expressions_TypedDataContext3
    ''' <summary>
    ''' How far this level's slots are shifted when the location list holds extra entries ahead of
    ''' the ones this chain expects; every index in this class adds it.
    ''' </summary>
    Private locationsOffset As Integer
    ''' <summary>
    ''' Shared by every instance and set only by Validate, so it stays 0 until Validate has run, and
    ''' an offset computed before then would equal the whole list count.
    ''' </summary>
    Private Shared expectedLocationsCount As Integer
    ''' <summary>
    ''' Passing False to the base keeps each ancestor from computing its own offset from its own,
    ''' smaller expected count; this level computes one offset and pushes it down through
    ''' SetLocationsOffset. Example: with 20 locations and 18 expected, the offset is 2.
    ''' </summary>
    Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
      MyBase.New(locations, activityContext, False)
      If computelocationsOffset Then
        SetLocationsOffset(locations.Count - expectedLocationsCount)
      End If
    End Sub
    ''' <summary>
    ''' Same offset rule as above, for a list of live Location objects instead of references.
    ''' </summary>
    Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
      MyBase.New(locations, False)
      If computelocationsOffset Then
        SetLocationsOffset(locations.Count - expectedLocationsCount)
      End If
    End Sub
    ''' <summary>
    ''' Leaves locationsOffset at 0, so slots are read at their unshifted indexes.
    ''' </summary>
    Public Sub New(ByVal locationReferences As IList(Of LocationReference))
      MyBase.New(locationReferences)

    End Sub
    ''' <summary>
    ''' Pure pass-through to CompiledDataContext.GetCompiledDataContextCache, kept here so callers
    ''' reach it through this type.
    ''' </summary>
    Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
      Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

    End Function
    ''' <summary>
    ''' Each level keeps its own private copy of the offset, so this stores the value and then
    ''' forwards the same value down the chain until every ancestor indexes with it.
    ''' </summary>
    Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
      Me.locationsOffset = locationsOffsetValue
      MyBase.SetLocationsOffset(Me.locationsOffset)
    End Sub
    ''' <summary>
    ''' Builds the lambda that reads ShouldStop as an expression tree and returns it after the base
    ''' RewriteExpressionTree has processed it; __Expr0Get below evaluates the same body directly.
    ''' </summary>
    Friend Function __Expr0GetTree() As Expression
      Dim expressionTree As Expression(Of Func(Of Boolean)) = Function() Me.ShouldStop
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr0Get() As Boolean
      Return ShouldStop
    End Function
    ''' <summary>
    ''' Refreshes the cached value-type fields from their locations first, so the returned
    ''' ShouldStop is current rather than whatever the field last held.
    ''' </summary>
    Public Function ValueType___Expr0Get() As Boolean
      GetValueTypeValues()
      Return Me.__Expr0Get
    End Function
    <DebuggerHidden()> Public Sub __Expr0Set(ByVal value As Boolean)
      ShouldStop = value
    End Sub
    ''' <summary>
    ''' Load, assign, write back: the reload keeps other cached value-type fields current so that
    ''' SetValueTypeValues does not store stale copies of them.
    ''' </summary>
    Public Sub ValueType___Expr0Set(ByVal value As Boolean)
      GetValueTypeValues()
      Me.__Expr0Set(value)
      ' Without this step the new value would stay only in the cached field and never reach the
      ' workflow location.
      SetValueTypeValues()
    End Sub
    ''' <summary>
    ''' TransactionItem is also read by __Expr10 and __Expr17; each expression number gets its own
    ''' accessors even when the bodies match.
    ''' </summary>
    Friend Function __Expr4GetTree() As Expression
      Dim expressionTree As Expression(Of Func(Of DataRow)) = Function() Me.TransactionItem
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr4Get() As DataRow
      Return TransactionItem
    End Function
    Public Function ValueType___Expr4Get() As DataRow
      GetValueTypeValues()
      Return Me.__Expr4Get
    End Function
    <DebuggerHidden()> Public Sub __Expr4Set(ByVal value As DataRow)
      TransactionItem = value
    End Sub
    Public Sub ValueType___Expr4Set(ByVal value As DataRow)
      GetValueTypeValues()
      Me.__Expr4Set(value)
      SetValueTypeValues()
    End Sub
    Friend Function __Expr5GetTree() As Expression
      Dim expressionTree As Expression(Of Func(Of String)) = Function() Me.TransactionField2
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr5Get() As String
      Return TransactionField2
    End Function
    Public Function ValueType___Expr5Get() As String
      GetValueTypeValues()
      Return Me.__Expr5Get
    End Function
    <DebuggerHidden()> Public Sub __Expr5Set(ByVal value As String)
      TransactionField2 = value
    End Sub
    Public Sub ValueType___Expr5Set(ByVal value As String)
      GetValueTypeValues()
      Me.__Expr5Set(value)
      SetValueTypeValues()
    End Sub
    Friend Function __Expr6GetTree() As Expression
      Dim expressionTree As Expression(Of Func(Of String)) = Function() Me.TransactionField1
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr6Get() As String
      Return TransactionField1
    End Function
    Public Function ValueType___Expr6Get() As String
      GetValueTypeValues()
      Return Me.__Expr6Get
    End Function
    <DebuggerHidden()> Public Sub __Expr6Set(ByVal value As String)
      TransactionField1 = value
    End Sub
    Public Sub ValueType___Expr6Set(ByVal value As String)
      GetValueTypeValues()
      Me.__Expr6Set(value)
      SetValueTypeValues()
    End Sub
    Friend Function __Expr7GetTree() As Expression
      Dim expressionTree As Expression(Of Func(Of String)) = Function() Me.TransactionID
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr7Get() As String
      Return TransactionID
    End Function
    Public Function ValueType___Expr7Get() As String
      GetValueTypeValues()
      Return Me.__Expr7Get
    End Function
    <DebuggerHidden()> Public Sub __Expr7Set(ByVal value As String)
      TransactionID = value
    End Sub
    Public Sub ValueType___Expr7Set(ByVal value As String)
      GetValueTypeValues()
      Me.__Expr7Set(value)
      SetValueTypeValues()
    End Sub
    Friend Function __Expr8GetTree() As Expression
      Dim expressionTree As Expression(Of Func(Of DataTable)) = Function() Me.dt_TransactionData
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr8Get() As DataTable
      Return dt_TransactionData
    End Function
    Public Function ValueType___Expr8Get() As DataTable
      GetValueTypeValues()
      Return Me.__Expr8Get
    End Function
    <DebuggerHidden()> Public Sub __Expr8Set(ByVal value As DataTable)
      dt_TransactionData = value
    End Sub
    Public Sub ValueType___Expr8Set(ByVal value As DataTable)
      GetValueTypeValues()
      Me.__Expr8Set(value)
      SetValueTypeValues()
    End Sub
    Friend Function __Expr10GetTree() As Expression
      Dim expressionTree As Expression(Of Func(Of DataRow)) = Function() Me.TransactionItem
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr10Get() As DataRow
      Return TransactionItem
    End Function
    Public Function ValueType___Expr10Get() As DataRow
      GetValueTypeValues()
      Return Me.__Expr10Get
    End Function
    <DebuggerHidden()> Public Sub __Expr10Set(ByVal value As DataRow)
      TransactionItem = value
    End Sub
    Public Sub ValueType___Expr10Set(ByVal value As DataRow)
      GetValueTypeValues()
      Me.__Expr10Set(value)
      SetValueTypeValues()
    End Sub
    Friend Function __Expr14GetTree() As Expression
      ' TransactionNumber is read without Me here, while the neighbouring bodies use Me; both
      ' forms resolve to the same member.
      Dim expressionTree As Expression(Of Func(Of Integer)) = Function() TransactionNumber
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr14Get() As Integer
      Return TransactionNumber
    End Function
    Public Function ValueType___Expr14Get() As Integer
      GetValueTypeValues()
      Return Me.__Expr14Get
    End Function
    <DebuggerHidden()> Public Sub __Expr14Set(ByVal value As Integer)
      TransactionNumber = value
    End Sub
    Public Sub ValueType___Expr14Set(ByVal value As Integer)
      GetValueTypeValues()
      Me.__Expr14Set(value)
      SetValueTypeValues()
    End Sub
    ''' <summary>
    ''' A cached copy of the Boolean location ShouldStop: reads and writes in this class use it and
    ''' not a direct location access.
    ''' </summary>
    Protected Shadows ShouldStop As Boolean
    ''' <summary>
    ''' ShouldStop sits at slot 17 of this level. It is loaded first, and then the base loads its
    ''' own value-type fields, so one call refreshes the whole chain.
    ''' </summary>
    Protected Overrides Sub GetValueTypeValues()
      ' CBool turns a location holding Nothing into False. With an offset of 2, the value is read
      ' from index 19.
      ShouldStop = CBool(MyBase.GetVariableValue(17 + Me.locationsOffset))
      MyBase.GetValueTypeValues
    End Sub
    Protected Overrides Sub SetValueTypeValues()
      ' Mirror of GetValueTypeValues: the cached ShouldStop goes back to slot 17 plus the offset,
      ' then the base writes back its own fields.
      MyBase.SetVariableValue(17 + Me.locationsOffset, ShouldStop)
      MyBase.SetValueTypeValues
    End Sub
    ''' <summary>
    ''' Checks that the reference list has ShouldStop of type Boolean where this layout puts it,
    ''' then lets the base check the lower slots with the same offset. Returns False on the first
    ''' mismatch.
    ''' </summary>
    Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
      ' 18 is the slot count for this level: the base's slots plus ShouldStop at index 17.
      If validateLocationCount AndAlso (locationReferences.Count < 18) Then
        Return False
      End If

      If validateLocationCount Then
        ' Any surplus entries are treated as sitting ahead of the expected ones. Example: 20
        ' references give an offset of 2, so ShouldStop must be at index 19.
        offset = locationReferences.Count - 18
      End If
      ' Assigned even if the check below fails, because the constructors rely on it for their
      ' offset computation.
      Main_Expressions.Main_Expressions_TypedDataContext4.expectedLocationsCount = 18

      ' Both the name and the exact type must match; a variable named ShouldStop of another type
      ' is rejected.
      If ((locationReferences((offset + 17)).Name <> "ShouldStop") OrElse (locationReferences((offset + 17)).Type IsNot GetType(Boolean))) Then
        Return False
      End If

      ' Passing False stops the base from recomputing the offset against its own smaller count,
      ' which would point it at the wrong slots.
      Return Main_Expressions.Main_Expressions_TypedDataContext3.Validate(locationReferences, False, offset)
    End Function
  End Class

  ''' <summary>
  ''' Read-only twin of level 4. It has getters only and does not override SetValueTypeValues, so
  ''' nothing it reads is ever written back.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
  Private Class Main_Expressions_TypedDataContext4_ForReadOnly
    Inherits Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly
    ''' <summary>
    ''' Separate from the writable class's offset, because this class inherits from the read-only
    ''' chain.
    ''' </summary>
    Private locationsOffset As Integer
    Private Shared expectedLocationsCount As Integer
    ''' <summary>
    ''' Same offset computation as the writable class, using this class's own
    ''' expectedLocationsCount.
    ''' </summary>
    Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
      MyBase.New(locations, activityContext, False)
      If computelocationsOffset Then
        SetLocationsOffset(locations.Count - expectedLocationsCount)
      End If
    End Sub
    Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
      MyBase.New(locations, False)
      If computelocationsOffset Then
        SetLocationsOffset(locations.Count - expectedLocationsCount)
      End If
    End Sub
    Public Sub New(ByVal locationReferences As IList(Of LocationReference))
      MyBase.New(locationReferences)

    End Sub
    Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
      Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

    End Function
    Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
      Me.locationsOffset = locationsOffsetValue
      MyBase.SetLocationsOffset(Me.locationsOffset)
    End Sub
    Friend Function __Expr1GetTree() As Expression
      Dim expressionTree As Expression(Of Func(Of Boolean)) = Function() Me.ShouldStop
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr1Get() As Boolean
      Return ShouldStop
    End Function
    ''' <summary>
    ''' The reload keeps ShouldStop current, since it is a cached field and not a live read.
    ''' </summary>
    Public Function ValueType___Expr1Get() As Boolean
      GetValueTypeValues()
      Return Me.__Expr1Get
    End Function
    ''' <summary>
    ''' The message is typed as Object, so the text is handed back as an Object.
    ''' </summary>
    Friend Function __Expr2GetTree() As Expression
      Dim expressionTree As Expression(Of Func(Of Object)) = Function() "Stop process requested."
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr2Get() As Object
      ' The same constant comes back on every call, with no dependence on any location.
      Return "Stop process requested."
    End Function
    Public Function ValueType___Expr2Get() As Object
      GetValueTypeValues()
      Return Me.__Expr2Get
    End Function
    Friend Function __Expr3GetTree() As Expression
      ' Always yields Nothing typed as DataRow, which is useful where an expression must produce
      ' an empty row value.
      Dim expressionTree As Expression(Of Func(Of DataRow)) = Function() Nothing
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr3Get() As DataRow
      Return Nothing
    End Function
    Public Function ValueType___Expr3Get() As DataRow
      GetValueTypeValues()
      Return Me.__Expr3Get
    End Function
    Friend Function __Expr9GetTree() As Expression
      ' Returns the array reference as it stands; if callers change its elements, the array itself
      ' changes.
      Dim expressionTree As Expression(Of Func(Of DataRow())) = Function() Me.WIList
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr9Get() As DataRow()
      Return WIList
    End Function
    Public Function ValueType___Expr9Get() As DataRow()
      GetValueTypeValues()
      Return Me.__Expr9Get
    End Function
    Friend Function __Expr11GetTree() As Expression
      Dim expressionTree As Expression(Of Func(Of Integer)) = Function() TransactionNumber
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr11Get() As Integer
      Return TransactionNumber
    End Function
    Public Function ValueType___Expr11Get() As Integer
      GetValueTypeValues()
      Return Me.__Expr11Get
    End Function
    Friend Function __Expr12GetTree() As Expression
      ' Hands back the dictionary instance itself, so callers that change its entries change the
      ' shared object.
      Dim expressionTree As Expression(Of Func(Of Dictionary(Of String, Object))) = Function() Me.Config
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr12Get() As Dictionary(Of String, Object)
      Return Config
    End Function
    Public Function ValueType___Expr12Get() As Dictionary(Of String, Object)
      GetValueTypeValues()
      Return Me.__Expr12Get
    End Function
    Friend Function __Expr13GetTree() As Expression
      ' Computes one past the current value without storing it. Example: a TransactionNumber of 3
      ' yields 4 and leaves TransactionNumber at 3.
      Dim expressionTree As Expression(Of Func(Of Integer)) = Function() (TransactionNumber + 1)
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr13Get() As Integer
      Return (TransactionNumber + 1)
    End Function
    Public Function ValueType___Expr13Get() As Integer
      GetValueTypeValues()
      Return Me.__Expr13Get
    End Function
    ''' <summary>
    ''' Cached copy of the Boolean slot, filled only by GetValueTypeValues below.
    ''' </summary>
    Protected Shadows ShouldStop As Boolean
    ''' <summary>
    ''' Only loading is overridden here, so value-type caches in this chain are never written back
    ''' to their locations.
    ''' </summary>
    Protected Overrides Sub GetValueTypeValues()
      ShouldStop = CBool(MyBase.GetVariableValue(17 + Me.locationsOffset))
      MyBase.GetValueTypeValues
    End Sub
    ''' <summary>
    ''' Same layout check as the writable level 4: 18 slots with ShouldStop at index 17 plus the
    ''' offset, then the read-only base checks the rest.
    ''' </summary>
    Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
      If validateLocationCount AndAlso (locationReferences.Count < 18) Then
        Return False
      End If

      If validateLocationCount Then
        offset = locationReferences.Count - 18
      End If
      ' Must be set before any constructor of this class asks to compute its offset.
      Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.expectedLocationsCount = 18

      If ((locationReferences((offset + 17)).Name <> "ShouldStop") OrElse (locationReferences((offset + 17)).Type IsNot GetType(Boolean))) Then
        Return False
      End If

      Return Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, False, offset)
    End Function
  End Class

  ''' <summary>
  ''' Level 5 adds the Exception variable at slot 18 on top of level 4. Its constructors compute the
  ''' offset against 19 expected entries.
  ''' </summary>
  <System.CodeDom.Compiler.GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
  Private Class Main_Expressions_TypedDataContext5
    Inherits Main_Expressions.Main_Expressions_TypedDataContext4
    Private locationsOffset As Integer
    Private Shared expectedLocationsCount As Integer
    Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
      MyBase.New(locations, activityContext, False)
      If computelocationsOffset Then
        ' Example: 21 locations with 19 expected give an offset of 2, which is then passed down to
        ' level 4 and below.
        SetLocationsOffset(locations.Count - expectedLocationsCount)
      End If
    End Sub
    Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
      MyBase.New(locations, False)
      If computelocationsOffset Then
        SetLocationsOffset(locations.Count - expectedLocationsCount)
      End If
    End Sub
    Public Sub New(ByVal locationReferences As IList(Of LocationReference))
      MyBase.New(locationReferences)

    End Sub
    Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
      Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)

    End Function
    ''' <summary>
    ''' Forwards the offset to level 4's SetLocationsOffset, so both levels index with the same
    ''' shift.
    ''' </summary>
    Public Overridable Shadows Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
      Me.locationsOffset = locationsOffsetValue
      MyBase.SetLocationsOffset(Me.locationsOffset)
    End Sub
    ''' <summary>
    ''' Exception is a reference type, so it is not cached: every get and set goes straight to
    ''' location 18 plus the offset. It also needs no GetValueTypeValues call.
    ''' </summary>
    Protected Shadows Property Exception() As System.Exception
      Get
        ' CType yields Nothing when the location is empty, and it throws if the slot holds
        ' something that is not an Exception.
        Return CType(MyBase.GetVariableValue(18 + Me.locationsOffset), System.Exception)
      End Get
      Set
        MyBase.SetVariableValue(18 + Me.locationsOffset, value)
      End Set
    End Property
    Friend Function __Expr17GetTree() As Expression
      Dim expressionTree As Expression(Of Func(Of DataRow)) = Function() Me.TransactionItem
      Return MyBase.RewriteExpressionTree(expressionTree)
    End Function
    <DebuggerHidden()> Public Function __Expr17Get() As DataRow
      Return TransactionItem
    End Function
    ''' <summary>
    ''' The reload only refreshes the value-type caches of the base levels, since TransactionItem is
    ''' read as it stands.
    ''' </summary>
    Public Function ValueType___Expr17Get() As DataRow
      GetValueTypeValues()
      Return Me.__Expr17Get
    End Function
    <DebuggerHidden()> Public Sub __Expr17Set(ByVal value As DataRow)
      TransactionItem = value
    End Sub
    Public Sub ValueType___Expr17Set(ByVal value As DataRow)
      GetValueTypeValues()
      Me.__Expr17Set(value)
      SetValueTypeValues()
    End Sub
    ''' <summary>
    ''' Checks slot 18 for Exception, then asks level 4 to check ShouldStop and below with the same
    ''' offset.
    ''' </summary>
    Public Shared Shadows Function Validate(ByVal locationReferences As IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
      If validateLocationCount AndAlso (locationReferences.Count < 19) Then
        Return False
      End If

      If validateLocationCount Then
        ' Example: 19 references give an offset of 0, so Exception must be at index 18 and
        ' ShouldStop at 17.
        offset = locationReferences.Count - 19
      End If
      Main_Expressions.Main_Expressions_TypedDataContext5.expectedLocationsCount = 19

      ' The type must be exactly System.Exception; a variable of a derived exception type fails
      ' this check.
      If ((locationReferences((offset + 18)).Name <> "Exception") OrElse (locationReferences((offset + 18)).Type IsNot GetType(System.Exception))) Then
        Return False
      End If

      ' Passing False to level 4 makes it reuse this offset instead of deriving one from its
      ' 18-slot count.
      Return Main_Expressions.Main_Expressions_TypedDataContext4.Validate(locationReferences, False, offset)
    End Function
  End Class

  <System.CodeDom.Compiler.GeneratedCode("UiPath.Workflow", "6.0.0.0"), Browsable(False), EditorBrowsable(EditorBrowsableState.Never)>
  Partial Private Class Main_Expressions_TypedDataContext5_ForReadOnly
    Inherits Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly
    Private locationsOffset As Integer
    Private Shared expectedLocationsCount As Integer
    ''' <summary>
    ''' Depends on expectedLocationsCount being set, but this class declares no Validate of its own
    ''' to set it; any Validate call resolves to level 4's read-only version, which sets a different
    ''' field.
    ''' </summary>
    Public Sub New(ByVal locations As IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
      MyBase.New(locations, activityContext, False)
      If computelocationsOffset Then
        SetLocationsOffset(locations.Count - expectedLocationsCount)
      End If
    End Sub
    Public Sub New(ByVal locations As IList(Of Location), ByVal computelocationsOffset As Boolean)
      MyBase.New(locations, False)
      If computelocationsOffset Then
        SetLocationsOffset(locations.Count - expectedLocationsCount)
      End If
    End Sub
    Public Sub New(ByVal locationReferences As IList(Of LocationReference))
      MyBase.New(locationReferences)

    End Sub
    ''' <summary>
    ''' Getter-only view of slot 18 plus the offset, read directly each time, just like the writable
    ''' level 5.
    ''' </summary>
    Protected Shadows ReadOnly Property Exception() As System.Exception
      Get
        Return CType(MyBase.GetVariableValue(18 + Me.locationsOffset), System.Exception)
      End Get
    End Property
  End Class

End Class
