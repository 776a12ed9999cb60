' Resolves a numeric expression id, passed in by the workflow runtime through
' ICompiledExpressionRoot, to either a computed value or a writable location. The objects behind
' those results are typed data context instances, created on first use and kept in a 20-slot
' array. On each call the data context activity list is first stored in a field if it is still
' missing. A chain of id tests then picks one branch. That branch asks its own class for the cache
' array, builds its instance in a fixed slot if the slot is empty, casts the slot back to that
' class, and calls either a getter or GetLocation with a getter and setter. The fields
' rootActivity and forImplementation feed every cache lookup, and dataContextActivities must be
' set before any branch runs. Ids 0 to 92 are handled, 65 of them read-only and 28 writable; any
' other id gives Nothing.
#Region "Imports"

Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.Data
Imports System.Net.Mail
Imports System.Windows.Markup
Imports System.Xml.Serialization
Imports UiPath.Core
Imports UiPath.Core.Activities.Storage
Imports UiPath.Core.Errors
Imports UiPath.UiAutomation.Activities.Storage
Imports UiPath.UiAutomation.Activities.UX.Choreography
Imports UiPath.UiAutomation.Runtime.Core
Imports UiPath.UiAutomation.Runtime.Diagnostics
Imports Activities = System.Activities
Imports Logging = UiPath.UiAutomation.Runtime.Diagnostics
#End Region

Partial Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' This maps an expression id either to a value (read-only ids) or to a writable location
    ''' (ids with a getter and setter). It uses a data context instance kept in a fixed cache
    ''' slot per class. EditorBrowsable Never and Browsable false keep the method out of
    ''' IntelliSense and property grids. The workflow runtime still reaches it through
    ''' ICompiledExpressionRoot.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never),  _
     System.ComponentModel.BrowsableAttribute(false)>  _
    Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' dataContextActivities is filled on the first call and kept for the life of this
        ' object. Every branch below passes it to a cache helper, so this check has to come
        ' before the branches. While the field is still Nothing, each helper would receive
        ' Nothing.
        If (Me.dataContextActivities Is Nothing) Then
            ' This is computed from rootActivity and forImplementation on the first call only.
            ' Changing either field afterwards does not refresh the list already stored.
            Me.dataContextActivities = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
        End If
        ' Ids are compared one after another from 0 upward, so id 92 is reached only after 92
        ' failed comparisons. In every branch the number in the ValueType___Expr method names
        ' equals the id tested. Within this method, that number is the only link between a
        ' workflow step and the expression it gets.
        If (expressionId = 0) Then
            ' The count 20 is passed in every branch, and the slot indexes used across all
            ' branches run from 0 to 19. Each data context class has its own index, and no
            ' index is shared by two classes. A new class would need an unused index. An index
            ' of 20 or more would fall outside the count given here.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' The instance is built on the first use of slot 0 and reused after that. So
            ' locations and activityContext reach the constructor only once per cache array,
            ' and later calls get that first instance whatever locations they bring. The third
            ' constructor argument is true in every branch.
            If (cacheResult(0) Is Nothing) Then
                ' The instance stored here is built from the locations list and
                ' activityContext of whichever call first reaches an empty slot 0.
                cacheResult(0) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            ' DirectCast throws InvalidCastException if slot 0 holds anything other than
            ' Main_Expressions_TypedDataContext4. So every branch that reads slot 0 must also
            ' create that class there. Slot 0 is used by ids 0, 4, 5, 6, 7, 8, 10 and 14, and
            ' by no others.
            With DirectCast(cacheResult(0), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4)
                ' This is a writable expression. Instead of a value, it returns a location of
                ' type Boolean built from a getter and a setter bound to the cached instance,
                ' so the caller can both read and assign through it. The type argument has to
                ' agree with the signatures of both methods, or AddressOf does not bind.
                Return .GetLocation(Of System.Boolean)(AddressOf .ValueType___Expr0Get, AddressOf .ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 1) Then
            ' Read-only ids use the _ForReadOnly class in slot 1 and return the getter's
            ' result directly. No setter is passed for ids 1, 2, 3, 9, 11, 12 and 13, so
            ' nothing here offers a way to assign through them.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 1 is tested before anything is built. So among ids 1, 2, 3, 9, 11, 12 and 13,
            ' only the first one to reach an empty slot 1 on this array constructs the read-only
            ' instance. Every later one of the seven goes straight to the cast.
            If (cacheResult(1) Is Nothing) Then
                ' This mirrors the slot-0 construction in id 0, using the read-only class instead,
                ' with the same three arguments and the same true flag. For the class numbered 4,
                ' the writable class sits in the lower slot and the read-only one above it. The
                ' pairs numbered 5, 6, 8, 10, 14 and 15 use the reverse order.
                cacheResult(1) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            ' Inside the With block, the leading dot refers to the cast instance. The getter
            ' therefore runs on the object held in slot 1, not on a new one.
            With DirectCast(cacheResult(1), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)
                ' The getter is called on every request for id 1. Only the data context
                ' instance is kept in slot 1.
                Return .ValueType___Expr1Get()
            End With
        ElseIf (expressionId = 2) Then
            ' Ids 2 and 3 differ from id 1 only in the getter they call. All three share the
            ' slot-1 instance.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Worked example: a request for id 2 fails the tests for 0 and 1 and matches here on
            ' the third comparison. It then calls the
            ' Main_Expressions_TypedDataContext4_ForReadOnly helper with the same five arguments
            ' that ids 1 and 3 pass.
            If (cacheResult(1) Is Nothing) Then
                ' The object stored here carries the locations and activityContext of this id-2
                ' call. A later id-1 request on the same array gets its getter result from this
                ' same object.
                cacheResult(1) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            ' The slot index in the test, the assignment and this cast must all agree. If only the
            ' cast said slot 0, it would pick up the writable slot-0 object, or Nothing, instead
            ' of the read-only instance built just above.
            With DirectCast(cacheResult(1), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)
                ' The getter's result goes back as Object, the return type of this function. A
                ' value-type result is therefore boxed, and the caller must cast it back to use it
                ' as its own type.
                Return .ValueType___Expr2Get()
            End With
        ElseIf (expressionId = 3) Then
            ' Each branch makes its own helper call through its own class and keeps the returned
            ' array only in the local cacheResult. Only objects stored into the array's slots
            ' carry over to later calls.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(1) Is Nothing) Then
                cacheResult(1) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(1), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)
                ' Id 3 closes the first run of slot-1 ids. The next branch, id 4, goes back to the
                ' writable slot-0 instance.
                Return .ValueType___Expr3Get()
            End With
        ElseIf (expressionId = 4) Then
            ' Id 4 calls the helper through the writable class numbered 4, not the read-only twin
            ' used by ids 1 to 3. Apart from the receiver class, the request is the same: activity
            ' list, context, root, flag and a count of 20.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' This test looks only at slot 0. A read-only object left in slot 1 by ids 1 to 3 has
            ' no effect on it.
            If (cacheResult(0) Is Nothing) Then
                ' Worked example: if id 4 is the first slot-0 id to run on an array, the writable
                ' class-4 instance is built here from id 4's locations. A later request for id 0
                ' on that array then finds slot 0 filled and skips its own construction.
                cacheResult(0) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            ' AddressOf .ValueType___Expr4Get and .ValueType___Expr4Set bind both delegates to
            ' the slot-0 instance. The returned location keeps using that instance after this
            ' method returns.
            With DirectCast(cacheResult(0), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4)
                ' Ids 4 and 10 both give DataRow locations from slot 0, each through its own
                ' getter and setter pair.
                Return .GetLocation(Of System.Data.DataRow)(AddressOf .ValueType___Expr4Get, AddressOf .ValueType___Expr4Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 5) Then
            ' The expressionId itself is never passed to the cache helper or the constructor. Only
            ' the slot index written into this branch ties id 5 to the slot-0 instance.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(0) Is Nothing) Then
                cacheResult(0) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            ' Suppose slot 0 were still Nothing here. DirectCast would then yield Nothing, and the
            ' first member access inside the With block would throw NullReferenceException. The
            ' test and assignment just above rule that out.
            With DirectCast(cacheResult(0), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4)
                ' Ids 5, 6 and 7 are writable String locations on the same slot-0 instance.
                Return .GetLocation(Of System.String)(AddressOf .ValueType___Expr5Get, AddressOf .ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 6) Then
            ' Id 6 repeats id 5's lookup exactly. Only the getter and setter pair below differs:
            ' Expr6Get and Expr6Set take the place of the id-5 pair.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(0) Is Nothing) Then
                cacheResult(0) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(0), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4)
                ' The two methods are bound as delegates here, not called. GetLocation receives
                ' them together with id 6, rootActivity and activityContext. When they actually
                ' run is up to GetLocation and the location it returns.
                Return .GetLocation(Of System.String)(AddressOf .ValueType___Expr6Get, AddressOf .ValueType___Expr6Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 7) Then
            ' Worked example: ids 5, 6 and 7 requested in that order on a fresh array build slot 0
            ' once, during id 5. Ids 6 and 7 then reuse that instance, and their own locations
            ' lists go unused.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(0) Is Nothing) Then
                cacheResult(0) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(0), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4)
                ' The same expressionId that chose this branch is forwarded to GetLocation. So the
                ' location is tied to 7 both by the bound method names and by that argument.
                Return .GetLocation(Of System.String)(AddressOf .ValueType___Expr7Get, AddressOf .ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 8) Then
            ' Id 8 ends a run of five consecutive writable slot-0 ids, 4 to 8, all sharing one
            ' instance of the writable class numbered 4 within an array.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 0 is tested again even when ids 4 to 7 have already filled it. On that path the
            ' test is the only work done before the cast, and the locations argument goes unused.
            If (cacheResult(0) Is Nothing) Then
                cacheResult(0) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(0), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4)
                ' Id 8 is the only writable id typed DataTable.
                Return .GetLocation(Of System.Data.DataTable)(AddressOf .ValueType___Expr8Get, AddressOf .ValueType___Expr8Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 9) Then
            ' Id 9 interrupts the writable slot-0 ids. The helper, slot, constructor and cast here
            ' all name the read-only class numbered 4 again, as ids 1 to 3 did.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(1) Is Nothing) Then
                ' When id 9 is the first slot-1 id on an array, the read-only instance is built
                ' from id 9's locations. Ids 1 to 3 and 11 to 13 later run their getters on that
                ' instance.
                cacheResult(1) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(1), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)
                ' Id 9 returns to slot 1 between the writable ids 8 and 10. Ids are not
                ' grouped by data context, so each branch's class and slot have to be read
                ' from that branch, not inferred from its neighbours.
                Return .ValueType___Expr9Get()
            End With
        ElseIf (expressionId = 10) Then
            ' Id 10 sits between ids 9 and 11, which both read slot 1. Of the three, only this
            ' branch goes to slot 0 and the writable class.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' On a fresh array, a request for id 10 fills slot 0 here. Slot 1 stays Nothing until
            ' a read-only class-4 id arrives.
            If (cacheResult(0) Is Nothing) Then
                cacheResult(0) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(0), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4)
                Return .GetLocation(Of System.Data.DataRow)(AddressOf .ValueType___Expr10Get, AddressOf .ValueType___Expr10Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 11) Then
            ' Worked example: id 11 is matched only after eleven failed tests, for 0 to 10. It
            ' then calls the read-only helper with the same five arguments as ids 1, 2, 3 and 9.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(1) Is Nothing) Then
                ' When id 11 finds slot 1 already set, the locations list handed in for this call
                ' is not used at all. Only the helper call still receives activityContext,
                ' rootActivity and the other shared arguments.
                cacheResult(1) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(1), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)
                Return .ValueType___Expr11Get()
            End With
        ElseIf (expressionId = 12) Then
            ' Id 12 is the middle of the second run of slot-1 reads, 11 to 13. It follows id 11's
            ' pattern exactly and differs only in the getter.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' If id 1 filled slot 1 earlier on this array, id 12 reuses that instance even when
            ' its own locations list differs from the one id 1 brought.
            If (cacheResult(1) Is Nothing) Then
                cacheResult(1) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(1), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)
                Return .ValueType___Expr12Get()
            End With
        ElseIf (expressionId = 13) Then
            ' Id 13 is the last id in this method that uses the read-only class numbered 4. No
            ' branch above it touches slot 1.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(1) Is Nothing) Then
                cacheResult(1) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(1), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly)
                Return .ValueType___Expr13Get()
            End With
        ElseIf (expressionId = 14) Then
            ' Worked example: ids 0 to 14 together use only slots 0 and 1. An array that has
            ' served only those ids still has slots 2 to 19 set to Nothing.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(0) Is Nothing) Then
                ' Id 14 builds slot 0 only if none of ids 0, 4, 5, 6, 7, 8 or 10 has done so on
                ' this array. In that case this call's locations and context are the ones the
                ' instance is made from.
                cacheResult(0) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(0), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4)
                ' Id 14 gives an Int32 location and is the last id that uses slot 0.
                Return .GetLocation(Of System.Int32)(AddressOf .ValueType___Expr14Get, AddressOf .ValueType___Expr14Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 15) Then
            ' This is the first use of slot 2, holding
            ' Main_Expressions_TypedDataContext5_ForReadOnly. Only ids 15 and 16 read it.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 2 is filled the first time id 15 or 16 runs on this array. The read-only class
            ' numbered 5 has no other user.
            If (cacheResult(2) Is Nothing) Then
                ' The instance built here is shared by ids 15 and 16 only. It has no bearing on
                ' slot 3, which id 17 fills separately.
                cacheResult(2) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(2), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)
                ' The value goes back without a location wrapper. So id 15 yields whatever
                ' Expr15Get computes from the slot-2 instance during this call.
                Return .ValueType___Expr15Get()
            End With
        ElseIf (expressionId = 16) Then
            ' Id 16 repeats id 15's lookup through the
            ' Main_Expressions_TypedDataContext5_ForReadOnly helper. Only the getter name in the
            ' Return differs.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(2) Is Nothing) Then
                cacheResult(2) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(2), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly)
                Return .ValueType___Expr16Get()
            End With
        ElseIf (expressionId = 17) Then
            ' Slot 3 holds the writable Main_Expressions_TypedDataContext5 and serves only id
            ' 17. The read-only and writable classes of the same number sit in separate slots,
            ' 2 and 3. Because of the DirectCast, one cannot stand in for the other.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 3 is checked independently of slot 2. A request for id 17 builds only the
            ' writable class numbered 5, even if ids 15 and 16 have never run.
            If (cacheResult(3) Is Nothing) Then
                ' Worked example: requests for ids 15 and 17 on one array leave two objects, a
                ' read-only class-5 instance in slot 2 and a writable one in slot 3. Each is built
                ' from the locations of its own first caller.
                cacheResult(3) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(3), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5)
                ' This DataRow location comes from the class numbered 5, while ids 4 and 10 get
                ' theirs from the class numbered 4. The location type alone does not decide which
                ' data context serves an id.
                Return .GetLocation(Of System.Data.DataRow)(AddressOf .ValueType___Expr17Get, AddressOf .ValueType___Expr17Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 18) Then
            ' Slot 4 holds Main_Expressions_TypedDataContext3_ForReadOnly for ids 18 to 21.
            ' Its class number is lower than that of the classes in slots 2 and 3, so slot
            ' order does not follow class numbers.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' No writable class numbered 3 appears in this method. So ids 18 to 21 only ever
            ' return values, never locations.
            If (cacheResult(4) Is Nothing) Then
                cacheResult(4) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            ' The cast needs slot 4 to hold Main_Expressions_TypedDataContext3_ForReadOnly or a
            ' type derived from it. Only the branches for ids 18 to 21 write to slot 4.
            With DirectCast(cacheResult(4), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)
                Return .ValueType___Expr18Get()
            End With
        ElseIf (expressionId = 19) Then
            ' Id 19 makes the same helper call as id 18. If id 18 ran first on this array, slot 4
            ' is already set and the test below is false.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(4) Is Nothing) Then
                cacheResult(4) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(4), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)
                Return .ValueType___Expr19Get()
            End With
        ElseIf (expressionId = 20) Then
            ' Worked example: id 20 passes through twenty failed tests before this one. After
            ' that, the work is one helper call, one Nothing test and one getter call.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(4) Is Nothing) Then
                cacheResult(4) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(4), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)
                Return .ValueType___Expr20Get()
            End With
        ElseIf (expressionId = 21) Then
            ' Id 21 is the last of four consecutive slot-4 branches. None of them passes a setter,
            ' and the next branch moves to the classes numbered 6.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(4) Is Nothing) Then
                cacheResult(4) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(4), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly)
                Return .ValueType___Expr21Get()
            End With
        ElseIf (expressionId = 22) Then
            ' Slot 5, Main_Expressions_TypedDataContext6_ForReadOnly, serves more ids than any
            ' other slot: 22, 24 to 30, 32, 34, 35, 37, 38 and 66 to 68.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 5 has sixteen users spread over three separate stretches of ids. Whichever of
            ' them comes first on an array builds it, possibly long before ids 66 to 68 run.
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            ' The read-only cast for id 22 is followed directly by id 23's writable cast on slot
            ' 6. These two adjacent ids never share an instance.
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr22Get()
            End With
        ElseIf (expressionId = 23) Then
            ' Id 23 is the first writable id outside slot 0. Its helper is called through
            ' Main_Expressions_TypedDataContext6, the class that slot 6 holds.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 6 comes right after slot 5 and holds the writable twin of the class numbered 6.
            ' Keeping the two indexes distinct lets each cast find its own class.
            If (cacheResult(6) Is Nothing) Then
                cacheResult(6) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(6), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6)
                ' This is a writable BusinessRuleException location from slot 6, which holds
                ' the writable class numbered 6. Ids 23, 31, 33 and 36 share that instance.
                Return .GetLocation(Of UiPath.Core.BusinessRuleException)(AddressOf .ValueType___Expr23Get, AddressOf .ValueType___Expr23Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 24) Then
            ' Id 24 opens a run of seven consecutive slot-5 reads, 24 to 30. This is one of the
            ' two longest same-slot runs here; ids 78 to 84 on slot 16 are the other.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Id 24 finds slot 5 already filled whenever id 22 ran earlier on the same array.
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr24Get()
            End With
        ElseIf (expressionId = 25) Then
            ' Id 25 uses exactly the lookup of id 24. Within this run the cache helper is called
            ' once per request, even when seven requests in a row target the same slot.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr25Get()
            End With
        ElseIf (expressionId = 26) Then
            ' For id 26, this test is the only guard against building a second read-only class-6
            ' object. Without it, every call would replace the slot-5 instance and drop the
            ' earlier one.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr26Get()
            End With
        ElseIf (expressionId = 27) Then
            ' Worked example: id 27 lands here after 27 failed comparisons. All seven branches
            ' from 24 to 30 make the identical helper call, and only the getter changes.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr27Get()
            End With
        ElseIf (expressionId = 28) Then
            ' Id 28 reuses the slot-5 instance if any other slot-5 id already built it on this
            ' array. Otherwise it builds the instance from its own locations.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr28Get()
            End With
        ElseIf (expressionId = 29) Then
            ' The slot-5 object that id 29 reads may have been built by a request for id 66, 67 or
            ' 68. All sixteen users share the same slot and class.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr29Get()
            End With
        ElseIf (expressionId = 30) Then
            ' Id 30 ends the first long slot-5 run. The next id, 31, switches to the writable
            ' class numbered 6 in slot 6.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr30Get()
            End With
        ElseIf (expressionId = 31) Then
            ' Slot 6 is built the first time any of ids 23, 31, 33 or 36 runs on this array. Id 31
            ' finds it already set only if one of the other three, or an earlier id-31 request,
            ' came first.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(6) Is Nothing) Then
                cacheResult(6) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(6), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6)
                ' Ids 31, 33 and 36 give Int32 locations and alternate with read-only ids on
                ' slot 5. Consecutive ids therefore switch between the two instances of class
                ' number 6.
                Return .GetLocation(Of System.Int32)(AddressOf .ValueType___Expr31Get, AddressOf .ValueType___Expr31Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 32) Then
            ' Id 32 is a single slot-5 read between the writable ids 31 and 33. Its lookup is the
            ' same as for ids 24 to 30.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr32Get()
            End With
        ElseIf (expressionId = 33) Then
            ' Id 33 is the second of the three Int32 locations on slot 6. Like id 31, it binds its
            ' own numbered pair to the shared instance.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(6) Is Nothing) Then
                cacheResult(6) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(6), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6)
                Return .GetLocation(Of System.Int32)(AddressOf .ValueType___Expr33Get, AddressOf .ValueType___Expr33Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 34) Then
            ' Ids 34 and 35 are a pair of slot-5 reads between the writable ids 33 and 36.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr34Get()
            End With
        ElseIf (expressionId = 35) Then
            ' Id 35 repeats id 34's lookup. Across ids 32 to 38 the pattern is one read, one
            ' write, two reads, one write, two reads.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr35Get()
            End With
        ElseIf (expressionId = 36) Then
            ' Id 36 is the last id that writes through slot 6. No id above 36 names the writable
            ' class numbered 6.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(6) Is Nothing) Then
                cacheResult(6) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(6), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6)
                Return .GetLocation(Of System.Int32)(AddressOf .ValueType___Expr36Get, AddressOf .ValueType___Expr36Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 37) Then
            ' Ids 37 and 38 close the middle stretch of slot-5 ids, using the same read-only class
            ' and slot as id 22.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr37Get()
            End With
        ElseIf (expressionId = 38) Then
            ' Worked example: id 38 is matched after 38 failed tests. On an array where id 22
            ' already ran, slot 5 is set and this branch goes straight to Expr38Get.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr38Get()
            End With
        ElseIf (expressionId = 39) Then
            ' Slot 7 holds Main_Expressions_TypedDataContext7_ForReadOnly and serves only id
            ' 39.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext7_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 7 holds the only instance of the class numbered 7, and no writable class
            ' numbered 7 appears here. So id 39 never yields a location.
            If (cacheResult(7) Is Nothing) Then
                cacheResult(7) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext7_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(7), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext7_ForReadOnly)
                Return .ValueType___Expr39Get()
            End With
        ElseIf (expressionId = 40) Then
            ' Slot 8, Main_Expressions_TypedDataContext8_ForReadOnly, serves ids 40, 42, 43,
            ' 45, 47, 48, 50 and 51.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Ids 40 to 51 follow the same read and write layout as ids 53 to 64, shifted by
            ' thirteen. The order is read, write, two reads, write, read, write, two reads, write,
            ' two reads.
            If (cacheResult(8) Is Nothing) Then
                cacheResult(8) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(8), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly)
                Return .ValueType___Expr40Get()
            End With
        ElseIf (expressionId = 41) Then
            ' Id 41 goes through the writable class numbered 8 in slot 9. The slot pair 8 and 9
            ' repeats the read-only-then-writable order of slots 5 and 6.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 9 is filled by whichever of ids 41, 44, 46 and 49 comes first on this array.
            ' This test is what lets the other three reuse it.
            If (cacheResult(9) Is Nothing) Then
                cacheResult(9) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(9), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8)
                ' This is a BusinessRuleException location from slot 9, the writable class
                ' numbered 8. It has the same shape as id 23 on slot 6. Slot 9 also gives
                ' Int32 locations for ids 44, 46 and 49.
                Return .GetLocation(Of UiPath.Core.BusinessRuleException)(AddressOf .ValueType___Expr41Get, AddressOf .ValueType___Expr41Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 42) Then
            ' Id 42 returns to the read-only slot 8 immediately after the writable id 41. The two
            ' ids name different classes and different slots.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(8) Is Nothing) Then
                cacheResult(8) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(8), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly)
                Return .ValueType___Expr42Get()
            End With
        ElseIf (expressionId = 43) Then
            ' Id 43 repeats id 42's lookup. Together they form the first two-read stretch on slot
            ' 8.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(8) Is Nothing) Then
                cacheResult(8) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(8), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly)
                Return .ValueType___Expr43Get()
            End With
        ElseIf (expressionId = 44) Then
            ' Id 44 is the first Int32 location on slot 9. It has the same type that ids 31, 33
            ' and 36 get from slot 6 in the class-6 group.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(9) Is Nothing) Then
                cacheResult(9) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(9), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8)
                Return .GetLocation(Of System.Int32)(AddressOf .ValueType___Expr44Get, AddressOf .ValueType___Expr44Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 45) Then
            ' Id 45 is a single slot-8 read between the writable ids 44 and 46.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(8) Is Nothing) Then
                cacheResult(8) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(8), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly)
                Return .ValueType___Expr45Get()
            End With
        ElseIf (expressionId = 46) Then
            ' Id 46 mirrors id 44, with the same class, slot, cast and Int32 type argument. Only
            ' the numbered method pair changes.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(9) Is Nothing) Then
                cacheResult(9) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(9), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8)
                Return .GetLocation(Of System.Int32)(AddressOf .ValueType___Expr46Get, AddressOf .ValueType___Expr46Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 47) Then
            ' Ids 47 and 48 form the second two-read stretch on slot 8.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(8) Is Nothing) Then
                cacheResult(8) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(8), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly)
                Return .ValueType___Expr47Get()
            End With
        ElseIf (expressionId = 48) Then
            ' Worked example: if id 48 is the first class-8 id requested on an array, slot 8 is
            ' built here. Slot 9 stays Nothing until one of ids 41, 44, 46 or 49 is requested.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(8) Is Nothing) Then
                cacheResult(8) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(8), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly)
                Return .ValueType___Expr48Get()
            End With
        ElseIf (expressionId = 49) Then
            ' Id 49 is the last writable id on slot 9. No branch above 49 names the writable class
            ' numbered 8.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(9) Is Nothing) Then
                cacheResult(9) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(9), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8)
                Return .GetLocation(Of System.Int32)(AddressOf .ValueType___Expr49Get, AddressOf .ValueType___Expr49Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 50) Then
            ' Ids 50 and 51 close the class-8 group with two reads. Slot 8 is not used again after
            ' id 51.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(8) Is Nothing) Then
                cacheResult(8) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(8), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly)
                Return .ValueType___Expr50Get()
            End With
        ElseIf (expressionId = 51) Then
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(8) Is Nothing) Then
                cacheResult(8) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(8), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly)
                Return .ValueType___Expr51Get()
            End With
        ElseIf (expressionId = 52) Then
            ' Slot 10 holds Main_Expressions_TypedDataContext9_ForReadOnly and serves only id
            ' 52.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext9_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Like slot 7 at id 39, slot 10 holds a read-only class with a single user that stands
            ' just before a larger group. Here the group is ids 53 to 64.
            If (cacheResult(10) Is Nothing) Then
                cacheResult(10) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext9_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(10), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext9_ForReadOnly)
                Return .ValueType___Expr52Get()
            End With
        ElseIf (expressionId = 53) Then
            ' Slot 11, Main_Expressions_TypedDataContext10_ForReadOnly, serves ids 53, 55, 56,
            ' 58, 60, 61, 63 and 64.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Id 53 starts the class-10 group, laid out like ids 40 to 51. The read-only instance
            ' is in slot 11 and the writable one in slot 12.
            If (cacheResult(11) Is Nothing) Then
                cacheResult(11) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(11), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly)
                Return .ValueType___Expr53Get()
            End With
        ElseIf (expressionId = 54) Then
            ' Id 54 uses the writable class numbered 10. Id 41, in the matching position of the
            ' class-8 group, gives a BusinessRuleException location; this one gives Exception.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 12 is built by whichever of ids 54, 57, 59 and 62 comes first on this array,
            ' from that call's locations.
            If (cacheResult(12) Is Nothing) Then
                cacheResult(12) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(12), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10)
                ' This is an Exception location from slot 12, the writable class numbered 10.
                ' The same instance gives Int32 locations for ids 57, 59 and 62.
                Return .GetLocation(Of System.Exception)(AddressOf .ValueType___Expr54Get, AddressOf .ValueType___Expr54Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 55) Then
            ' Id 55 is a read from slot 11 directly after the writable id 54. It holds the same
            ' place that id 42 holds in the class-8 group.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(11) Is Nothing) Then
                cacheResult(11) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(11), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly)
                Return .ValueType___Expr55Get()
            End With
        ElseIf (expressionId = 56) Then
            ' Id 56 repeats id 55's lookup. In this group, as in the class-8 one, the first pair
            ' of consecutive reads comes third and fourth.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(11) Is Nothing) Then
                cacheResult(11) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(11), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly)
                Return .ValueType___Expr56Get()
            End With
        ElseIf (expressionId = 57) Then
            ' Id 57 is the first Int32 location on slot 12, in the same position as id 44 on slot
            ' 9.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(12) Is Nothing) Then
                cacheResult(12) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(12), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10)
                Return .GetLocation(Of System.Int32)(AddressOf .ValueType___Expr57Get, AddressOf .ValueType___Expr57Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 58) Then
            ' Worked example: id 58 is matched after 58 failed comparisons. It then finds slot 11
            ' filled if any earlier class-10 read already ran on this array.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(11) Is Nothing) Then
                cacheResult(11) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(11), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly)
                Return .ValueType___Expr58Get()
            End With
        ElseIf (expressionId = 59) Then
            ' Id 59 is the second Int32 location on slot 12. The cast requires slot 12 to hold the
            ' writable class numbered 10 or a type derived from it.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(12) Is Nothing) Then
                cacheResult(12) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(12), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10)
                Return .GetLocation(Of System.Int32)(AddressOf .ValueType___Expr59Get, AddressOf .ValueType___Expr59Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 60) Then
            ' Ids 60 and 61 are the second two-read stretch on slot 11.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(11) Is Nothing) Then
                cacheResult(11) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(11), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly)
                Return .ValueType___Expr60Get()
            End With
        ElseIf (expressionId = 61) Then
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(11) Is Nothing) Then
                cacheResult(11) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(11), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly)
                Return .ValueType___Expr61Get()
            End With
        ElseIf (expressionId = 62) Then
            ' Id 62 is the last branch to name the writable class numbered 10.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(12) Is Nothing) Then
                cacheResult(12) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(12), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10)
                Return .GetLocation(Of System.Int32)(AddressOf .ValueType___Expr62Get, AddressOf .ValueType___Expr62Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 63) Then
            ' Ids 63 and 64 close the class-10 group with two reads, just as ids 50 and 51 close
            ' the class-8 group.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(11) Is Nothing) Then
                cacheResult(11) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(11), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly)
                Return .ValueType___Expr63Get()
            End With
        ElseIf (expressionId = 64) Then
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(11) Is Nothing) Then
                cacheResult(11) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(11), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly)
                Return .ValueType___Expr64Get()
            End With
        ElseIf (expressionId = 65) Then
            ' Slot 13 holds Main_Expressions_TypedDataContext11_ForReadOnly and serves only id
            ' 65.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext11_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' The class numbered 11 in slot 13 is read-only and serves one id. Like slots 7 and
            ' 10, it is built on first request and then reused for later id-65 calls on the same
            ' array.
            If (cacheResult(13) Is Nothing) Then
                cacheResult(13) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext11_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(13), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext11_ForReadOnly)
                Return .ValueType___Expr65Get()
            End With
        ElseIf (expressionId = 66) Then
            ' Ids 66 to 68 go back to slot 5 after ids 39 to 65 on other slots. If an earlier id
            ' already filled slot 5 in this cache array, that instance is reused here rather
            ' than rebuilt.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Whichever of the sixteen slot-5 ids runs first on an array builds the instance. So
            ' the object read by id 66 may come from an earlier call for id 22 and carry that
            ' call's locations.
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr66Get()
            End With
        ElseIf (expressionId = 67) Then
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Id 67 repeats id 66's lookup with the read-only class numbered 6.
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr67Get()
            End With
        ElseIf (expressionId = 68) Then
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Id 68 is the last slot-5 branch. Above it, slots 14 to 19 are the only ones used.
            If (cacheResult(5) Is Nothing) Then
                cacheResult(5) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(5), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly)
                Return .ValueType___Expr68Get()
            End With
        ElseIf (expressionId = 69) Then
            ' Slot 14, Main_Expressions_TypedDataContext12_ForReadOnly, serves ids 69 and 70.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 14 holds a read-only class with two consecutive users, 69 and 70. No writable
            ' partner appears for the class numbered 12.
            If (cacheResult(14) Is Nothing) Then
                cacheResult(14) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(14), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly)
                Return .ValueType___Expr69Get()
            End With
        ElseIf (expressionId = 70) Then
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(14) Is Nothing) Then
                cacheResult(14) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(14), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly)
                Return .ValueType___Expr70Get()
            End With
        ElseIf (expressionId = 71) Then
            ' Slot 15 holds Main_Expressions_TypedDataContext13_ForReadOnly and serves only id
            ' 71.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext13_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 15 holds the read-only class numbered 13 for id 71 alone. It stands before the
            ' class-14 group, as slots 7, 10 and 13 stand before their groups.
            If (cacheResult(15) Is Nothing) Then
                cacheResult(15) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext13_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(15), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext13_ForReadOnly)
                Return .ValueType___Expr71Get()
            End With
        ElseIf (expressionId = 72) Then
            ' Slot 16, Main_Expressions_TypedDataContext14_ForReadOnly, serves ids 72, 74, 75,
            ' 78 to 84 and 90 to 92.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Id 72 starts the class-14 group, which spans 72 to 87 and 90 to 92. Reads go to slot
            ' 16 and locations to slot 17.
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr72Get()
            End With
        ElseIf (expressionId = 73) Then
            ' Id 73 is the first branch on slot 17. Its Exception location has the same type as id
            ' 54 on slot 12 and id 89 on slot 19.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 17 is built by whichever of ids 73, 76, 77, 85, 86 or 87 comes first on this
            ' array.
            If (cacheResult(17) Is Nothing) Then
                cacheResult(17) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(17), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14)
                ' Slot 17, the writable class numbered 14, gives the widest range of location
                ' types in this method. It serves Exception for id 73, Object for 76, a
                ' dictionary for 77, Browser for 85 and 86, and a DataRow array for 87.
                Return .GetLocation(Of System.Exception)(AddressOf .ValueType___Expr73Get, AddressOf .ValueType___Expr73Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 74) Then
            ' Id 74 returns to the read-only slot 16 after the writable id 73.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr74Get()
            End With
        ElseIf (expressionId = 75) Then
            ' Ids 74 and 75 form a two-read stretch between the writable ids 73 and 76.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr75Get()
            End With
        ElseIf (expressionId = 76) Then
            ' Ids 76 and 77 are two consecutive writable ids on slot 17. Both cast the same slot
            ' to the same class.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(17) Is Nothing) Then
                cacheResult(17) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(17), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14)
                ' The location is typed Object, so any value can be assigned through id 76.
                ' Checking what it holds is left to the code that reads it.
                Return .GetLocation(Of System.Object)(AddressOf .ValueType___Expr76Get, AddressOf .ValueType___Expr76Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 77) Then
            ' Id 77 differs from id 76 only in the type argument and the numbered method pair. The
            ' cache lookup is identical.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(17) Is Nothing) Then
                cacheResult(17) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(17), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14)
                ' The type argument is Dictionary(Of String, Object) written out in full. It
                ' must match the getter and setter of id 77 exactly; a dictionary with any
                ' other key or value type would not bind to them.
                Return .GetLocation(Of System.Collections.Generic.Dictionary(Of System.String, Object))(AddressOf .ValueType___Expr77Get, AddressOf .ValueType___Expr77Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 78) Then
            ' Id 78 opens a run of seven consecutive slot-16 reads, 78 to 84. That is the same
            ' length as the slot-5 run of ids 24 to 30.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr78Get()
            End With
        ElseIf (expressionId = 79) Then
            ' Id 79 reuses the read-only class-14 instance if any slot-16 id already filled that
            ' slot on this array.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr79Get()
            End With
        ElseIf (expressionId = 80) Then
            ' Worked example: id 80 is matched after 80 failed tests. Across ids 78 to 84 the
            ' helper call, test, construction and cast are identical, and only the getter changes.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr80Get()
            End With
        ElseIf (expressionId = 81) Then
            ' Id 81 sits in the middle of the seven-read run. None of the seven branches passes a
            ' setter.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr81Get()
            End With
        ElseIf (expressionId = 82) Then
            ' Id 82's getter runs on the slot-16 instance. If ids 90, 91 or 92 ran first, that
            ' instance may have been built by one of them.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr82Get()
            End With
        ElseIf (expressionId = 83) Then
            ' Id 83 repeats the slot-16 lookup. The constructor below runs only when the slot is
            ' empty.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr83Get()
            End With
        ElseIf (expressionId = 84) Then
            ' Id 84 ends the seven-read run. The next three ids, 85 to 87, all go to the writable
            ' slot 17.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr84Get()
            End With
        ElseIf (expressionId = 85) Then
            ' Ids 85 to 87 are three consecutive writable branches on slot 17. After the first of
            ' them runs on an array, the other two skip construction.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(17) Is Nothing) Then
                cacheResult(17) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(17), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14)
                ' Ids 85 and 86 both give Browser locations on the slot-17 instance, each
                ' through its own getter and setter pair.
                Return .GetLocation(Of UiPath.Core.Browser)(AddressOf .ValueType___Expr85Get, AddressOf .ValueType___Expr85Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 86) Then
            ' Id 86 gives the same Browser type as id 85. The two differ in their bound method
            ' pair and in the expressionId passed on to GetLocation.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(17) Is Nothing) Then
                cacheResult(17) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(17), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14)
                Return .GetLocation(Of UiPath.Core.Browser)(AddressOf .ValueType___Expr86Get, AddressOf .ValueType___Expr86Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 87) Then
            ' Id 87 is the last writable id on slot 17. Its type argument is the only array type
            ' argument in this method.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(17) Is Nothing) Then
                cacheResult(17) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(17), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14)
                ' This is an array of DataRow, distinct from the single-row locations of ids
                ' 4, 10 and 17. Dropping the parentheses from the type argument would no
                ' longer match the getter and setter of id 87.
                Return .GetLocation(Of System.Data.DataRow())(AddressOf .ValueType___Expr87Get, AddressOf .ValueType___Expr87Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 88) Then
            ' Slot 18 holds Main_Expressions_TypedDataContext15_ForReadOnly and serves only id
            ' 88.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Slot 18 holds the read-only class numbered 15, and its writable twin sits directly
            ' after it in slot 19. This is the same read-then-write slot order as the pairs for
            ' classes 6, 8, 10 and 14.
            If (cacheResult(18) Is Nothing) Then
                cacheResult(18) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(18), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15_ForReadOnly)
                Return .ValueType___Expr88Get()
            End With
        ElseIf (expressionId = 89) Then
            ' Ids 88 and 89, the class-15 pair, are a read directly followed by a write. Ids 22
            ' and 23 have the same shape at the start of the class-6 group.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            If (cacheResult(19) Is Nothing) Then
                cacheResult(19) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(19), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15)
                ' This Exception location comes from slot 19, the highest index used and the
                ' last one that fits within the count of 20. Only id 89 uses slot 19.
                Return .GetLocation(Of System.Exception)(AddressOf .ValueType___Expr89Get, AddressOf .ValueType___Expr89Set, expressionId, Me.rootActivity, activityContext)
            End With
        ElseIf (expressionId = 90) Then
            ' Ids 90 to 92 return to slot 16 after ids 88 and 89 used slots 18 and 19.
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Ids 90 to 92 reuse the same slot-16 instance that ids 72 to 84 read, if any of those
            ' ran first on this array.
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr90Get()
            End With
        ElseIf (expressionId = 91) Then
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Id 91 repeats id 90's lookup. Like every slot-16 branch, it returns a value and
            ' passes no setter.
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                Return .ValueType___Expr91Get()
            End With
        ElseIf (expressionId = 92) Then
            Dim cacheResult() As System.Activities.XamlIntegration.CompiledDataContext = Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 20)
            ' Worked example: id 92, the highest id handled, is matched on the 93rd comparison. A
            ' request for 93 fails all 93 tests and reaches the final Else.
            If (cacheResult(16) Is Nothing) Then
                cacheResult(16) = New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            With DirectCast(cacheResult(16), Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly)
                ' This is the last value the method can return for a handled id. Every id past
                ' this branch returns Nothing.
                Return .ValueType___Expr92Get()
            End With
        Else
            ' Any id outside 0 to 92, including a negative one, falls through to here and
            ' yields Nothing rather than an error. A read-only expression whose value is
            ' Nothing returns the same thing, so the result alone cannot tell the two cases
            ' apart.
            Return Nothing
        End If
    End Function
End Class
