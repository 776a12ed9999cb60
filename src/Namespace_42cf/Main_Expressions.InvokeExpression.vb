' Routes each numbered workflow expression to a typed data context and hands the runtime either
' the expression's current value or a writable location for it. One InvokeExpression call first
' makes sure the shared dataContextActivities field is filled. It then asks a cache helper for an
' array of CompiledDataContext slots, builds the branch's context class in its fixed slot if that
' slot is still empty, and casts the slot back to that class. Read-only numbers end by calling a
' getter on a _ForReadOnly context. Writable numbers end by passing a bound getter and setter to
' GetLocation. Each context class keeps one slot index in every branch, and no slot is shared
' between a read-only class and its writable partner.
Imports UiPath.Core.Activities.Storage
Imports System
Imports System.Collections.Generic
Imports System.Data
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Linq.Expressions
Imports System.Net.Mail
Imports UiPath.Core
Imports UiPath.Core.Activities

Partial Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Maps an expression number to its compiled code and returns what the workflow runtime asked
    ''' for. Numbers that only read a value return that value as Object, so Boolean and Int32
    ''' results come back boxed. Numbers that must be writable return a Location from GetLocation,
    ''' built from a getter and setter pair, so an assignment target can be written back. Valid
    ''' numbers run from 0 to 91; anything else, including negatives, ends in the final Else and
    ''' yields Nothing rather than an exception.
    ''' </summary>
    <System.Diagnostics.CodeAnalysis.SuppressMessageAttribute("Microsoft.Performance", "CA1811:AvoidUncalledPrivateCode")>  _
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As Global.System.Collections.Generic.IList(Of Global.System.Activities.LocationReference), ByVal activityContext As Global.System.Activities.ActivityContext) As Object Implements Global.System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' The activity list is looked up once per instance and reused by every later call. Every
        ' branch below passes it to the cache helper, so it has to be filled before any branch
        ' runs.
        If (dataContextActivities Is Nothing) Then
            ' Main_Expressions_TypedDataContext0 supplies this list, though none of the branches
            ' below ever uses that type as a data context.
            dataContextActivities = Main_Expressions_TypedDataContext0.GetDataContextActivitiesHelper(rootActivity, forImplementation)
        End If
        ' Number 0 is a real writable Boolean expression, not a sentinel. A caller that passes 0
        ' by default gets a Location, not Nothing.
        If (expressionId = 0) Then
            ' The 20 passed here, and on every other branch, is the number of cache slots. Slots 0
            ' through 19 are used below, so adding another context type needs a 21st slot and this
            ' count raised on every branch.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Slot 0 belongs only to Main_Expressions_TypedDataContext4. It serves numbers 0, 4,
            ' 5, 6, 7, 8, 10 and 14, so the instance created by whichever of these runs first is
            ' reused by the rest.
            If (dataContexts(0) Is Nothing) Then
                ' The context is built only when the slot is empty. The locations and
                ' activityContext passed on that first call are the ones handed to the
                ' constructor; later calls that hit a filled slot never pass theirs in.
                dataContexts(0) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            ' This cast only holds because slot 0 never receives another type. Putting a different
            ' context class at index 0 on any branch would make this CType throw
            ' InvalidCastException once both had run.
            Dim dataContext As Main_Expressions_TypedDataContext4 = CType(dataContexts(0),Main_Expressions_TypedDataContext4)
            ' Writable branches pass a getter and a setter together with this expression number,
            ' rootActivity and activityContext. The Location returned lets the runtime write a
            ' Boolean back through the setter.
            Return dataContext.GetLocation(Of Global.System.Boolean)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 1) Then
            ' Slot 1 belongs only to Main_Expressions_TypedDataContext4_ForReadOnly and serves
            ' numbers 1, 2, 3, 9, 11, 12 and 13. The read-only and writable forms of the same
            ' numbered context keep separate slots, here 1 and 0, so neither can be cast to the
            ' other.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' The slot test is what keeps one context per class. When number 2 or 3 arrives after
            ' number 1, and the helper returns the array that number 1 filled, this test is false
            ' and construction is skipped.
            If (dataContexts(1) Is Nothing) Then
                ' Every construction in this method passes true as the third argument. The only
                ' inputs that differ from one call to the next are the locations list and the
                ' activityContext.
                dataContexts(1) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            ' CType throws InvalidCastException on a wrong type instead of yielding Nothing the
            ' way TryCast would. A slot mix-up therefore fails on this line, not later as a null
            ' reference on the getter call.
            Dim dataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(dataContexts(1),Main_Expressions_TypedDataContext4_ForReadOnly)
            ' Read-only branches return the getter's result directly. Nothing is cached beyond the
            ' context object, so the value is read again on every call.
            Return dataContext.ValueType___Expr1Get
        ElseIf (expressionId = 2) Then
            ' Number 2 passes exactly the same helper arguments as number 1, so the two branches
            ' differ only in which getter they finally call.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Worked order: if 2 runs before 1 on the same array, 2 builds the slot 1 context here
            ' and 1 later finds the slot filled. Which number runs first makes no difference to
            ' the class stored.
            If (dataContexts(1) Is Nothing) Then
                dataContexts(1) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            ' Each ElseIf block is its own scope in VB. That is why every branch can declare
            ' locals named dataContexts and dataContext with different types without a clash.
            Dim dataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(dataContexts(1),Main_Expressions_TypedDataContext4_ForReadOnly)
            ' The getter takes no arguments, so VB runs it without parentheses. Anything it throws
            ' passes straight out of InvokeExpression, because no branch catches exceptions.
            Return dataContext.ValueType___Expr2Get
        ElseIf (expressionId = 3) Then
            ' Number 3 closes the first run of slot 1 numbers. The next branch, 4, switches back
            ' to slot 0 and the writable class.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' A slot already filled by number 1 or 2 is used as found, without checking the
            ' locations or activityContext it was built with.
            If (dataContexts(1) Is Nothing) Then
                dataContexts(1) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            ' Every branch that touches slot 1 reads it as the read-only class. That is what lets
            ' this cast succeed whichever of its seven numbers filled it.
            Dim dataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(dataContexts(1),Main_Expressions_TypedDataContext4_ForReadOnly)
            ' Each branch calls the getter, and where there is one the setter, whose suffix equals
            ' its own number: Expr3Get for 3, Expr4Get and Expr4Set for 4. Renumbering an
            ' expression means renaming its methods to match.
            Return dataContext.ValueType___Expr3Get
        ElseIf (expressionId = 4) Then
            ' Number 4 returns to the writable class and slot 0, so it can read and write through
            ' the very instance number 0 created.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Example: after 0 has run, and if the helper returns the same array, dataContexts(0)
            ' is already set and number 4 goes straight to the cast.
            If (dataContexts(0) Is Nothing) Then
                dataContexts(0) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            ' The cast holds because each branch calls the helper through the same class it then
            ' stores and reads. Slot 0 is paired with Main_Expressions_TypedDataContext4 in all
            ' eight of its branches.
            Dim dataContext As Main_Expressions_TypedDataContext4 = CType(dataContexts(0),Main_Expressions_TypedDataContext4)
            ' This gives a writable DataRow location. Numbers 10 and 17 also give DataRow
            ' locations, but 17 does so through slot 3 instead of slot 0.
            Return dataContext.GetLocation(Of Global.System.Data.DataRow)(AddressOf dataContext.ValueType___Expr4Get, AddressOf dataContext.ValueType___Expr4Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 5) Then
            ' The only state this method keeps between calls is the dataContextActivities field
            ' and whatever it writes into the array the helper returns. Any reuse of a context for
            ' 5, 6 or 7 depends on that array.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' A slot is written only while it holds Nothing. A context stored there is never
            ' replaced by this method, and no branch clears a slot.
            If (dataContexts(0) Is Nothing) Then
                ' The new context is stored before it is used. If GetLocation below throws, the
                ' constructed context stays in the slot for the next call.
                dataContexts(0) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            ' The typed local is what lets the AddressOf expressions below name Expr5Get and
            ' Expr5Set. Those members belong to the writable class, not to the CompiledDataContext
            ' base type.
            Dim dataContext As Main_Expressions_TypedDataContext4 = CType(dataContexts(0),Main_Expressions_TypedDataContext4)
            ' Numbers 5, 6 and 7 each give a writable String location from the same slot 0
            ' context. Each has its own getter and setter pair, so writing one leaves the others
            ' alone.
            Return dataContext.GetLocation(Of Global.System.String)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 6) Then
            ' Number 6 asks for a String location exactly like 5 and 7, so the Of type alone
            ' cannot tell them apart. The expression number and the getter and setter pair are
            ' what differ.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Reaching this check with slot 0 empty means none of 0, 4 or 5 has filled it in the
            ' array the helper returned.
            If (dataContexts(0) Is Nothing) Then
                dataContexts(0) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            ' The same slot 0 cast appears in all eight writable branches for this class. A wrong
            ' type here would break every one of them, not just 6.
            Dim dataContext As Main_Expressions_TypedDataContext4 = CType(dataContexts(0),Main_Expressions_TypedDataContext4)
            ' AddressOf dataContext.ValueType___Expr6Get makes a delegate bound to this particular
            ' context instance. The Location therefore reads and writes through the cached object,
            ' not through a new one.
            Return dataContext.GetLocation(Of Global.System.String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 7) Then
            ' Number 7 is the third String location in a row from slot 0. Writable and read-only
            ' numbers are interleaved, and 8 is writable again while 9 is not.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(0) Is Nothing) Then
                ' Only the first slot 0 number to reach an empty slot passes its locations to the
                ' constructor. Any of 0, 4, 5, 6, 7, 8, 10 or 14 can be that one.
                dataContexts(0) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext4 = CType(dataContexts(0),Main_Expressions_TypedDataContext4)
            ' The delegates are made fresh on every call, but they point at the same context for
            ' as long as the slot holds it.
            Return dataContext.GetLocation(Of Global.System.String)(AddressOf dataContext.ValueType___Expr7Get, AddressOf dataContext.ValueType___Expr7Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 8) Then
            ' Number 8 is followed by the slot 1 read at 9. Consecutive numbers do not imply the
            ' same slot or the same class.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(0) Is Nothing) Then
                dataContexts(0) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            ' After this cast, dataContext is typed as the writable class, which is the one that
            ' has both Expr8Get and Expr8Set.
            Dim dataContext As Main_Expressions_TypedDataContext4 = CType(dataContexts(0),Main_Expressions_TypedDataContext4)
            ' This gives a writable DataTable location. Number 78 gives the other one, from the
            ' slot 17 context.
            Return dataContext.GetLocation(Of Global.System.Data.DataTable)(AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 9) Then
            ' Number 9 sits between 8 and 10, which both use slot 0, yet it reads from slot 1
            ' through the read-only class.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(1) Is Nothing) Then
                ' If 9 is the first slot 1 number to run, its locations and activityContext are
                ' the ones this context keeps, and later slot 1 numbers use it as is.
                dataContexts(1) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(dataContexts(1),Main_Expressions_TypedDataContext4_ForReadOnly)
            ' The value comes back as Object, so a caller that wants a typed value must convert
            ' it.
            Return dataContext.ValueType___Expr9Get
        ElseIf (expressionId = 10) Then
            ' Number 10 gives the second DataRow location from slot 0. It uses the same cached
            ' context as number 4 but its own Expr10 getter and setter.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(0) Is Nothing) Then
                ' Constructing here only when empty keeps the instance shared with 4. Building a
                ' new one each time would give 10 and 4 different context objects.
                dataContexts(0) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext4 = CType(dataContexts(0),Main_Expressions_TypedDataContext4)
            ' The Of type, DataRow, must be compatible with the getter's return type and the
            ' setter's parameter for the AddressOf conversions into GetLocation's delegate
            ' parameters to be accepted.
            Return dataContext.GetLocation(Of Global.System.Data.DataRow)(AddressOf dataContext.ValueType___Expr10Get, AddressOf dataContext.ValueType___Expr10Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 11) Then
            ' Numbers 11, 12 and 13 form the second run of slot 1 reads. Together with 1, 2, 3 and
            ' 9 they make up all seven of its numbers.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(1) Is Nothing) Then
                ' If 11 is the first slot 1 number seen, it builds the context here from its own
                ' arguments, and 12 and 13 reuse it.
                dataContexts(1) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(dataContexts(1),Main_Expressions_TypedDataContext4_ForReadOnly)
            ' Read-only branches never call GetLocation, so a caller cannot assign through numbers
            ' 1, 2, 3, 9, 11, 12 or 13.
            Return dataContext.ValueType___Expr11Get
        ElseIf (expressionId = 12) Then
            ' Number 12 repeats the slot 1 pattern unchanged. Only the getter suffix at the end
            ' differs from 11 and 13.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(1) Is Nothing) Then
                dataContexts(1) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(dataContexts(1),Main_Expressions_TypedDataContext4_ForReadOnly)
            ' Each call runs the getter again. Two calls for 12 can return different values if the
            ' data behind the context changed in between.
            Return dataContext.ValueType___Expr12Get
        ElseIf (expressionId = 13) Then
            ' Number 13 is the last slot 1 number. No later branch touches slot 1.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(1) Is Nothing) Then
                dataContexts(1) = New Main_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext4_ForReadOnly = CType(dataContexts(1),Main_Expressions_TypedDataContext4_ForReadOnly)
            ' The result passes straight to the runtime with no conversion or null check. Nothing
            ' returned by the getter is rejected here.
            Return dataContext.ValueType___Expr13Get
        ElseIf (expressionId = 14) Then
            ' Number 14 is the eighth and last slot 0 number. After it, no branch uses slot 0 or
            ' slot 1 again.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(0) Is Nothing) Then
                ' Slot 0 can still be empty here if 14 is the first expression from its group to
                ' run on this array.
                dataContexts(0) = New Main_Expressions_TypedDataContext4(locations, activityContext, true)
            End If
            ' The cast is repeated in every branch, not hoisted, because each branch reads a
            ' different slot and expects a different class.
            Dim dataContext As Main_Expressions_TypedDataContext4 = CType(dataContexts(0),Main_Expressions_TypedDataContext4)
            ' This is the first writable Int32 location. Int32 locations also come from slot 6
            ' (29, 31, 34), slot 9 (42, 44, 47) and slot 12 (55, 57, 60).
            Return dataContext.GetLocation(Of Global.System.Int32)(AddressOf dataContext.ValueType___Expr14Get, AddressOf dataContext.ValueType___Expr14Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 15) Then
            ' Slot 2 belongs only to Main_Expressions_TypedDataContext5_ForReadOnly and serves
            ' numbers 15 and 16.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Example: running 16 before 15 fills slot 2 from 16's branch. Then 15 skips
            ' construction and uses that instance.
            If (dataContexts(2) Is Nothing) Then
                dataContexts(2) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            ' Slot 2 has no writable numbers. Its writable partner class sits in slot 3, so 15 and
            ' 16 never share an object with 17.
            Dim dataContext As Main_Expressions_TypedDataContext5_ForReadOnly = CType(dataContexts(2),Main_Expressions_TypedDataContext5_ForReadOnly)
            ' Like every read-only branch, this returns whatever Expr15Get yields, with no
            ' Location wrapper.
            Return dataContext.ValueType___Expr15Get
        ElseIf (expressionId = 16) Then
            ' Number 16 is the second and last slot 2 number. The next branch moves to slot 3 and
            ' the writable class.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext5_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(2) Is Nothing) Then
                dataContexts(2) = New Main_Expressions_TypedDataContext5_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext5_ForReadOnly = CType(dataContexts(2),Main_Expressions_TypedDataContext5_ForReadOnly)
            ' Numbers 15 and 16 share the slot 2 context but call separate getters, Expr15Get and
            ' Expr16Get.
            Return dataContext.ValueType___Expr16Get
        ElseIf (expressionId = 17) Then
            ' Slot 3 belongs only to Main_Expressions_TypedDataContext5 and serves number 17
            ' alone. It is the writable partner of slot 2.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext5.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Slot 3 is touched only in this branch. Its context is built the first time 17 runs
            ' on an array and reused only by later calls for 17.
            If (dataContexts(3) Is Nothing) Then
                ' Slot 3 is filled from number 17's own locations and activityContext, since no
                ' other branch can fill it first.
                dataContexts(3) = New Main_Expressions_TypedDataContext5(locations, activityContext, true)
            End If
            ' Main_Expressions_TypedDataContext5 is read only from slot 3, so this cast cannot
            ' meet the read-only class stored in slot 2.
            Dim dataContext As Main_Expressions_TypedDataContext5 = CType(dataContexts(3),Main_Expressions_TypedDataContext5)
            ' Numbers 4, 10 and 17 all yield DataRow locations. Here the getter and setter belong
            ' to the slot 3 object, so reads and writes do not go through the slot 0 context used
            ' by 4 and 10.
            Return dataContext.GetLocation(Of Global.System.Data.DataRow)(AddressOf dataContext.ValueType___Expr17Get, AddressOf dataContext.ValueType___Expr17Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 18) Then
            ' Slot 4 belongs only to Main_Expressions_TypedDataContext3_ForReadOnly and serves
            ' numbers 18 through 21. No writable TypedDataContext3 appears in this method, so
            ' every number in this group only reads.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Numbers 18 to 21 form one unbroken run on slot 4. Whichever of them reaches an empty
            ' slot builds the context for all four.
            If (dataContexts(4) Is Nothing) Then
                ' The constructor receives the caller's locations list, so the first slot 4 number
                ' to run decides which list this context holds.
                dataContexts(4) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            ' Main_Expressions_TypedDataContext3_ForReadOnly is stored and read only at index 4,
            ' which keeps this cast consistent across 18, 19, 20 and 21.
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContexts(4),Main_Expressions_TypedDataContext3_ForReadOnly)
            ' The value of number 18 is computed at the moment of this call. Nothing caches the
            ' result itself.
            Return dataContext.ValueType___Expr18Get
        ElseIf (expressionId = 19) Then
            ' Number 19 passes the same arguments to the helper as 18. Only the getter at the end
            ' changes.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(4) Is Nothing) Then
                dataContexts(4) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContexts(4),Main_Expressions_TypedDataContext3_ForReadOnly)
            ' Expr19Get runs on the shared slot 4 instance, so it sees the same context object 18
            ' used.
            Return dataContext.ValueType___Expr19Get
        ElseIf (expressionId = 20) Then
            ' Number 20 follows the slot 4 pattern unchanged.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(4) Is Nothing) Then
                dataContexts(4) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContexts(4),Main_Expressions_TypedDataContext3_ForReadOnly)
            ' Because read-only branches return a value instead of a Location, the runtime cannot
            ' write back through number 20.
            Return dataContext.ValueType___Expr20Get
        ElseIf (expressionId = 21) Then
            ' Number 21 is the last slot 4 number. The next branch opens slot 5.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(4) Is Nothing) Then
                dataContexts(4) = New Main_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext3_ForReadOnly = CType(dataContexts(4),Main_Expressions_TypedDataContext3_ForReadOnly)
            ' After this branch slot 4 is never used again, so its context serves only 18 to 21.
            Return dataContext.ValueType___Expr21Get
        ElseIf (expressionId = 22) Then
            ' Slot 5 belongs only to Main_Expressions_TypedDataContext6_ForReadOnly. It serves
            ' numbers 22, 24 to 28, 30, 32, 33, 35, 36 and 64 to 66, so its instance is shared
            ' across two separate ranges of numbers.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Number 22 opens slot 5, the only context class whose numbers fall in two separate
            ' ranges, 22 to 36 and 64 to 66.
            If (dataContexts(5) Is Nothing) Then
                ' Slot 5 can be filled here or by any of its other thirteen numbers, whichever
                ' runs first on an empty slot.
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            ' Slot 5 always holds the read-only class of pair 6, and slot 6 the writable one.
            ' Swapping the two indexes in any single branch would make one of these casts throw.
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' Number 22 gives a value, while the next branch, 23, gives a Location from a
            ' different slot.
            Return dataContext.ValueType___Expr22Get
        ElseIf (expressionId = 23) Then
            ' Slot 6 belongs only to Main_Expressions_TypedDataContext6 and serves numbers 23, 29,
            ' 31 and 34, the writable partners of the slot 5 group.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Number 23 is the first writable number after 17. Slot 6 is separate from slot 5, so
            ' reading 22 and writing 23 go through two different context instances.
            If (dataContexts(6) Is Nothing) Then
                ' The writable class is built here with the same three-argument form as every
                ' read-only class.
                dataContexts(6) = New Main_Expressions_TypedDataContext6(locations, activityContext, true)
            End If
            ' Holding the writable type is what makes Expr23Set reachable for the AddressOf below.
            Dim dataContext As Main_Expressions_TypedDataContext6 = CType(dataContexts(6),Main_Expressions_TypedDataContext6)
            ' This gives a writable BusinessRuleException location. Number 39 gives the other one,
            ' from slot 9.
            Return dataContext.GetLocation(Of Global.UiPath.Core.BusinessRuleException)(AddressOf dataContext.ValueType___Expr23Get, AddressOf dataContext.ValueType___Expr23Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 24) Then
            ' Numbers 24 through 28 are five slot 5 reads in a row. At most the first of them to
            ' run can find slot 5 empty on a given array.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                ' If 22 already ran on this array, this line is skipped and 24 uses 22's context.
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' The getter suffix 24 matches the branch, in line with the naming rule every branch
            ' keeps.
            Return dataContext.ValueType___Expr24Get
        ElseIf (expressionId = 25) Then
            ' Number 25 is identical to 24 apart from the getter it calls.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' Like the other slot 5 reads, this returns Object, and it is the caller's job to
            ' convert it.
            Return dataContext.ValueType___Expr25Get
        ElseIf (expressionId = 26) Then
            ' Number 26 is the middle of the 24 to 28 run.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' Expr26Get runs on whatever slot 5 instance is present, whichever number created it.
            Return dataContext.ValueType___Expr26Get
        ElseIf (expressionId = 27) Then
            ' Number 27 follows the slot 5 pattern unchanged.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' A failure inside Expr27Get surfaces to the caller unchanged, because no branch
            ' handles errors.
            Return dataContext.ValueType___Expr27Get
        ElseIf (expressionId = 28) Then
            ' Number 28 ends the first unbroken slot 5 run. Number 29 switches to slot 6.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' After this, slot 5 appears again at 30, 32, 33, 35, 36 and later 64 to 66.
            Return dataContext.ValueType___Expr28Get
        ElseIf (expressionId = 29) Then
            ' Number 29 returns to slot 6, so it uses the same writable context that 23 may have
            ' built.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(6) Is Nothing) Then
                ' Slot 6 is filled here only if none of 23, 31 or 34 has filled it on this array.
                dataContexts(6) = New Main_Expressions_TypedDataContext6(locations, activityContext, true)
            End If
            ' The cast to Main_Expressions_TypedDataContext6 matches the class used to call the
            ' helper two lines earlier, as in every branch.
            Dim dataContext As Main_Expressions_TypedDataContext6 = CType(dataContexts(6),Main_Expressions_TypedDataContext6)
            ' This Int32 location and those for 31 and 34 share the slot 6 context but each uses
            ' its own getter and setter.
            Return dataContext.GetLocation(Of Global.System.Int32)(AddressOf dataContext.ValueType___Expr29Get, AddressOf dataContext.ValueType___Expr29Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 30) Then
            ' Number 30 sits between two slot 6 numbers, 29 and 31, but reads from slot 5 with the
            ' read-only class.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                ' Construction here uses 30's own arguments when slot 5 is still empty, for
                ' example if 30 is the first slot 5 number to run.
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' This returns a plain value, even though its neighbours 29 and 31 return locations.
            Return dataContext.ValueType___Expr30Get
        ElseIf (expressionId = 31) Then
            ' Number 31 is the second Int32 location from slot 6. Counting 14, 29, 31, 34, 42, 44,
            ' 47, 55, 57 and 60, ten numbers give Int32 locations.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(6) Is Nothing) Then
                ' If 29 ran first on this array, this line is skipped and 31 shares 29's context.
                dataContexts(6) = New Main_Expressions_TypedDataContext6(locations, activityContext, true)
            End If
            ' Here the cast gives the writable class, which has Expr31Set.
            Dim dataContext As Main_Expressions_TypedDataContext6 = CType(dataContexts(6),Main_Expressions_TypedDataContext6)
            ' Both delegates are bound to the slot 6 instance, so a write through this Location
            ' goes through the same object that 29's Location uses.
            Return dataContext.GetLocation(Of Global.System.Int32)(AddressOf dataContext.ValueType___Expr31Get, AddressOf dataContext.ValueType___Expr31Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 32) Then
            ' Number 32 is back on slot 5 and reads through the read-only class.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' Expr32Get's result goes to the runtime unchanged.
            Return dataContext.ValueType___Expr32Get
        ElseIf (expressionId = 33) Then
            ' Number 33 continues the slot 5 pattern with no change besides the getter.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' Reading 33 does not touch slot 6, so it leaves writable state held by that instance
            ' alone.
            Return dataContext.ValueType___Expr33Get
        ElseIf (expressionId = 34) Then
            ' Number 34 is the fourth and last slot 6 number. After it slot 6 is not used again.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(6) Is Nothing) Then
                ' Slot 6 is built here only if 34 is the first of 23, 29, 31 and 34 to run on this
                ' array.
                dataContexts(6) = New Main_Expressions_TypedDataContext6(locations, activityContext, true)
            End If
            ' The typed local keeps Expr34Get and Expr34Set in scope for the bound delegates
            ' below.
            Dim dataContext As Main_Expressions_TypedDataContext6 = CType(dataContexts(6),Main_Expressions_TypedDataContext6)
            ' The Int32 location for 34 is independent of 29's and 31's: each has its own getter
            ' and setter even though all three share one context.
            Return dataContext.GetLocation(Of Global.System.Int32)(AddressOf dataContext.ValueType___Expr34Get, AddressOf dataContext.ValueType___Expr34Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 35) Then
            ' Number 35 is a slot 5 read, like 36 that follows.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' The value is returned as soon as the getter finishes, with no check on its type.
            Return dataContext.ValueType___Expr35Get
        ElseIf (expressionId = 36) Then
            ' Number 36 is the last slot 5 number before the long gap to 64.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' Between this branch and 64, slot 5 is not used. A context created here can still be
            ' found there if the helper returns the same array.
            Return dataContext.ValueType___Expr36Get
        ElseIf (expressionId = 37) Then
            ' Slot 7 belongs only to Main_Expressions_TypedDataContext7_ForReadOnly and serves
            ' number 37 alone.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext7_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' No Main_Expressions_TypedDataContext7 appears in this method, so number 37 has no
            ' writable partner and its slot is read by this branch only.
            If (dataContexts(7) Is Nothing) Then
                ' Because 37 is the only number for slot 7, its own locations are always the ones
                ' this context is built from.
                dataContexts(7) = New Main_Expressions_TypedDataContext7_ForReadOnly(locations, activityContext, true)
            End If
            ' Slot 7 is cast only here, so its class cannot conflict with any other branch.
            Dim dataContext As Main_Expressions_TypedDataContext7_ForReadOnly = CType(dataContexts(7),Main_Expressions_TypedDataContext7_ForReadOnly)
            ' The result of Expr37Get is returned as Object.
            Return dataContext.ValueType___Expr37Get
        ElseIf (expressionId = 38) Then
            ' Slot 8 belongs only to Main_Expressions_TypedDataContext8_ForReadOnly and serves
            ' numbers 38, 40, 41, 43, 45, 46, 48 and 49.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Number 38 opens slot 8, whose eight numbers are 38, 40, 41, 43, 45, 46, 48 and 49.
            If (dataContexts(8) Is Nothing) Then
                ' The first of the eight slot 8 numbers to reach an empty slot supplies the
                ' constructor's arguments.
                dataContexts(8) = New Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            ' Slot 8 always holds the read-only class of pair 8, and slot 9 the writable one.
            Dim dataContext As Main_Expressions_TypedDataContext8_ForReadOnly = CType(dataContexts(8),Main_Expressions_TypedDataContext8_ForReadOnly)
            ' Number 38 gives a value, and 39 right after it gives a Location from the partner
            ' slot.
            Return dataContext.ValueType___Expr38Get
        ElseIf (expressionId = 39) Then
            ' Slot 9 belongs only to Main_Expressions_TypedDataContext8 and serves numbers 39, 42,
            ' 44 and 47.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Number 39 opens slot 9, the writable partner of slot 8.
            If (dataContexts(9) Is Nothing) Then
                ' Slot 9 is built here if 39 is the first of 39, 42, 44 or 47 to run on this
                ' array.
                dataContexts(9) = New Main_Expressions_TypedDataContext8(locations, activityContext, true)
            End If
            ' The cast gives the writable class, whose Expr39Set the Location below needs.
            Dim dataContext As Main_Expressions_TypedDataContext8 = CType(dataContexts(9),Main_Expressions_TypedDataContext8)
            ' Numbers 23 and 39 both return a BusinessRuleException location but use different
            ' context types, 6 and 8. Their data contexts and slots are separate, so a change to
            ' one group leaves the other's cached instance untouched.
            Return dataContext.GetLocation(Of Global.UiPath.Core.BusinessRuleException)(AddressOf dataContext.ValueType___Expr39Get, AddressOf dataContext.ValueType___Expr39Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 40) Then
            ' Number 40 is back on slot 8 and reads through the read-only class.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(8) Is Nothing) Then
                ' If 38 ran first, 40 finds slot 8 filled and skips this line.
                dataContexts(8) = New Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext8_ForReadOnly = CType(dataContexts(8),Main_Expressions_TypedDataContext8_ForReadOnly)
            ' Expr40Get is run now, and its result is what the caller receives.
            Return dataContext.ValueType___Expr40Get
        ElseIf (expressionId = 41) Then
            ' Number 41 repeats the slot 8 pattern unchanged.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(8) Is Nothing) Then
                dataContexts(8) = New Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext8_ForReadOnly = CType(dataContexts(8),Main_Expressions_TypedDataContext8_ForReadOnly)
            ' Reading 41 leaves the slot 9 context untouched.
            Return dataContext.ValueType___Expr41Get
        ElseIf (expressionId = 42) Then
            ' Number 42 is the first Int32 location from slot 9.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(9) Is Nothing) Then
                ' When slot 9 already holds 39's context, this is skipped and 42 shares it.
                dataContexts(9) = New Main_Expressions_TypedDataContext8(locations, activityContext, true)
            End If
            ' The cast to Main_Expressions_TypedDataContext8 is the same one used by 39, 44 and
            ' 47.
            Dim dataContext As Main_Expressions_TypedDataContext8 = CType(dataContexts(9),Main_Expressions_TypedDataContext8)
            ' The delegates are bound to the slot 9 object, so the Location for 42 reads and
            ' writes through the same instance as the one for 39.
            Return dataContext.GetLocation(Of Global.System.Int32)(AddressOf dataContext.ValueType___Expr42Get, AddressOf dataContext.ValueType___Expr42Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 43) Then
            ' Number 43 is a slot 8 read between two slot 9 writes, 42 and 44.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(8) Is Nothing) Then
                dataContexts(8) = New Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext8_ForReadOnly = CType(dataContexts(8),Main_Expressions_TypedDataContext8_ForReadOnly)
            ' The getter suffix 43 matches the branch, as in every branch.
            Return dataContext.ValueType___Expr43Get
        ElseIf (expressionId = 44) Then
            ' Number 44 is the third slot 9 number.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(9) Is Nothing) Then
                ' Slot 9 is filled here only if none of 39 or 42 has filled it on this array.
                dataContexts(9) = New Main_Expressions_TypedDataContext8(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext8 = CType(dataContexts(9),Main_Expressions_TypedDataContext8)
            ' Numbers 42, 44 and 47 all yield Int32 locations from one context, but each pair of
            ' delegates targets a different expression method.
            Return dataContext.GetLocation(Of Global.System.Int32)(AddressOf dataContext.ValueType___Expr44Get, AddressOf dataContext.ValueType___Expr44Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 45) Then
            ' Number 45 is a slot 8 read.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(8) Is Nothing) Then
                dataContexts(8) = New Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext8_ForReadOnly = CType(dataContexts(8),Main_Expressions_TypedDataContext8_ForReadOnly)
            ' The value is returned without a Location, so number 45 cannot be assigned.
            Return dataContext.ValueType___Expr45Get
        ElseIf (expressionId = 46) Then
            ' Number 46 is the second of two back-to-back slot 8 reads.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(8) Is Nothing) Then
                dataContexts(8) = New Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext8_ForReadOnly = CType(dataContexts(8),Main_Expressions_TypedDataContext8_ForReadOnly)
            ' Like 45, the result is passed back as Object.
            Return dataContext.ValueType___Expr46Get
        ElseIf (expressionId = 47) Then
            ' Number 47 is the last slot 9 number.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(9) Is Nothing) Then
                ' This line runs only when 47 is the first of its group on an empty slot.
                dataContexts(9) = New Main_Expressions_TypedDataContext8(locations, activityContext, true)
            End If
            ' After this branch, slot 9 is never cast again.
            Dim dataContext As Main_Expressions_TypedDataContext8 = CType(dataContexts(9),Main_Expressions_TypedDataContext8)
            ' Bound delegates keep 47's Location tied to the slot 9 context even after this method
            ' returns.
            Return dataContext.GetLocation(Of Global.System.Int32)(AddressOf dataContext.ValueType___Expr47Get, AddressOf dataContext.ValueType___Expr47Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 48) Then
            ' Numbers 48 and 49 finish the slot 8 group.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(8) Is Nothing) Then
                dataContexts(8) = New Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext8_ForReadOnly = CType(dataContexts(8),Main_Expressions_TypedDataContext8_ForReadOnly)
            ' The getter result is returned as soon as it is computed.
            Return dataContext.ValueType___Expr48Get
        ElseIf (expressionId = 49) Then
            ' Number 49 is the last slot 8 number. The next branch opens slot 10.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext8_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(8) Is Nothing) Then
                dataContexts(8) = New Main_Expressions_TypedDataContext8_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext8_ForReadOnly = CType(dataContexts(8),Main_Expressions_TypedDataContext8_ForReadOnly)
            ' After this, slot 8 is not used again.
            Return dataContext.ValueType___Expr49Get
        ElseIf (expressionId = 50) Then
            ' Slot 10 belongs only to Main_Expressions_TypedDataContext9_ForReadOnly and serves
            ' number 50 alone.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext9_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' No Main_Expressions_TypedDataContext9 appears in this method, so number 50 is
            ' read-only and slot 10 has no writable partner.
            If (dataContexts(10) Is Nothing) Then
                ' Slot 10 can only ever be filled from number 50's arguments.
                dataContexts(10) = New Main_Expressions_TypedDataContext9_ForReadOnly(locations, activityContext, true)
            End If
            ' Index 10 is read in this branch alone.
            Dim dataContext As Main_Expressions_TypedDataContext9_ForReadOnly = CType(dataContexts(10),Main_Expressions_TypedDataContext9_ForReadOnly)
            ' The value of number 50 is returned as Object.
            Return dataContext.ValueType___Expr50Get
        ElseIf (expressionId = 51) Then
            ' Slot 11 belongs only to Main_Expressions_TypedDataContext10_ForReadOnly and serves
            ' numbers 51, 53, 54, 56, 58, 59, 61 and 62.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Number 51 opens slot 11, whose eight numbers alternate with those of slot 12 through
            ' 62.
            If (dataContexts(11) Is Nothing) Then
                ' Whichever of the eight slot 11 numbers reaches the empty slot first supplies the
                ' locations kept by this context.
                dataContexts(11) = New Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            ' Slot 11 always holds the read-only class of pair 10, and slot 12 the writable one.
            Dim dataContext As Main_Expressions_TypedDataContext10_ForReadOnly = CType(dataContexts(11),Main_Expressions_TypedDataContext10_ForReadOnly)
            ' Expr51Get runs on the slot 11 instance, and its result goes back unchanged.
            Return dataContext.ValueType___Expr51Get
        ElseIf (expressionId = 52) Then
            ' Slot 12 belongs only to Main_Expressions_TypedDataContext10 and serves numbers 52,
            ' 55, 57 and 60.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Number 52 opens slot 12, the writable partner of slot 11.
            If (dataContexts(12) Is Nothing) Then
                ' Slot 12 is filled here only if none of 52, 55, 57 or 60 has filled it on this
                ' array.
                dataContexts(12) = New Main_Expressions_TypedDataContext10(locations, activityContext, true)
            End If
            ' The typed local exposes Expr52Get and Expr52Set for the bound delegates below.
            Dim dataContext As Main_Expressions_TypedDataContext10 = CType(dataContexts(12),Main_Expressions_TypedDataContext10)
            ' This gives a writable System.Exception location. Numbers 71 and 88 give the others,
            ' from slots 17 and 19.
            Return dataContext.GetLocation(Of Global.System.Exception)(AddressOf dataContext.ValueType___Expr52Get, AddressOf dataContext.ValueType___Expr52Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 53) Then
            ' Number 53 is back on slot 11.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(11) Is Nothing) Then
                ' If 51 already ran on this array, 53 skips this line and uses 51's context.
                dataContexts(11) = New Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext10_ForReadOnly = CType(dataContexts(11),Main_Expressions_TypedDataContext10_ForReadOnly)
            ' The value is returned with no Location, so number 53 cannot be written.
            Return dataContext.ValueType___Expr53Get
        ElseIf (expressionId = 54) Then
            ' Number 54 is the second of two back-to-back slot 11 reads.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(11) Is Nothing) Then
                dataContexts(11) = New Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext10_ForReadOnly = CType(dataContexts(11),Main_Expressions_TypedDataContext10_ForReadOnly)
            ' Expr54Get's result goes to the runtime unchanged.
            Return dataContext.ValueType___Expr54Get
        ElseIf (expressionId = 55) Then
            ' Number 55 is the first Int32 location from slot 12.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(12) Is Nothing) Then
                ' When 52 has already filled slot 12, this line is skipped and 55 shares its
                ' context.
                dataContexts(12) = New Main_Expressions_TypedDataContext10(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext10 = CType(dataContexts(12),Main_Expressions_TypedDataContext10)
            ' Both delegates target the slot 12 instance, so 55's Location and 52's Location go
            ' through one object.
            Return dataContext.GetLocation(Of Global.System.Int32)(AddressOf dataContext.ValueType___Expr55Get, AddressOf dataContext.ValueType___Expr55Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 56) Then
            ' Number 56 is a slot 11 read between two slot 12 writes.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(11) Is Nothing) Then
                dataContexts(11) = New Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext10_ForReadOnly = CType(dataContexts(11),Main_Expressions_TypedDataContext10_ForReadOnly)
            ' The getter suffix 56 matches the branch number.
            Return dataContext.ValueType___Expr56Get
        ElseIf (expressionId = 57) Then
            ' Number 57 is the third slot 12 number.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(12) Is Nothing) Then
                dataContexts(12) = New Main_Expressions_TypedDataContext10(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext10 = CType(dataContexts(12),Main_Expressions_TypedDataContext10)
            ' The Int32 locations for 55, 57 and 60 share one context but use separate delegate
            ' pairs.
            Return dataContext.GetLocation(Of Global.System.Int32)(AddressOf dataContext.ValueType___Expr57Get, AddressOf dataContext.ValueType___Expr57Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 58) Then
            ' Numbers 58 and 59 are consecutive slot 11 reads.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(11) Is Nothing) Then
                dataContexts(11) = New Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext10_ForReadOnly = CType(dataContexts(11),Main_Expressions_TypedDataContext10_ForReadOnly)
            ' The result of Expr58Get is returned as Object.
            Return dataContext.ValueType___Expr58Get
        ElseIf (expressionId = 59) Then
            ' Number 59 follows the slot 11 pattern unchanged.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(11) Is Nothing) Then
                dataContexts(11) = New Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext10_ForReadOnly = CType(dataContexts(11),Main_Expressions_TypedDataContext10_ForReadOnly)
            ' Reading 59 does not touch the slot 12 context.
            Return dataContext.ValueType___Expr59Get
        ElseIf (expressionId = 60) Then
            ' Number 60 is the last slot 12 number.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(12) Is Nothing) Then
                ' Slot 12 is built here only if 60 is the first of its group to run on this array.
                dataContexts(12) = New Main_Expressions_TypedDataContext10(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext10 = CType(dataContexts(12),Main_Expressions_TypedDataContext10)
            ' After this branch, slot 12 is never cast again, so 60 is the last use of the
            ' writable class of pair 10.
            Return dataContext.GetLocation(Of Global.System.Int32)(AddressOf dataContext.ValueType___Expr60Get, AddressOf dataContext.ValueType___Expr60Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 61) Then
            ' Numbers 61 and 62 finish the slot 11 group.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(11) Is Nothing) Then
                dataContexts(11) = New Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext10_ForReadOnly = CType(dataContexts(11),Main_Expressions_TypedDataContext10_ForReadOnly)
            ' The value is returned as soon as the getter finishes.
            Return dataContext.ValueType___Expr61Get
        ElseIf (expressionId = 62) Then
            ' Number 62 is the last slot 11 number. The next branch opens slot 13.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext10_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(11) Is Nothing) Then
                dataContexts(11) = New Main_Expressions_TypedDataContext10_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext10_ForReadOnly = CType(dataContexts(11),Main_Expressions_TypedDataContext10_ForReadOnly)
            ' After this, slot 11 is not used again.
            Return dataContext.ValueType___Expr62Get
        ElseIf (expressionId = 63) Then
            ' Slot 13 belongs only to Main_Expressions_TypedDataContext11_ForReadOnly and serves
            ' number 63 alone.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext11_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' No Main_Expressions_TypedDataContext11 appears in this method, so number 63 is
            ' read-only and slot 13 has no writable partner.
            If (dataContexts(13) Is Nothing) Then
                ' Only number 63 can fill slot 13, so its own arguments are always the ones used.
                dataContexts(13) = New Main_Expressions_TypedDataContext11_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext11_ForReadOnly = CType(dataContexts(13),Main_Expressions_TypedDataContext11_ForReadOnly)
            ' Expr63Get's result goes back as Object.
            Return dataContext.ValueType___Expr63Get
        ElseIf (expressionId = 64) Then
            ' Numbers 64 to 66 go back to slot 5 and
            ' Main_Expressions_TypedDataContext6_ForReadOnly. The numbering is not grouped by
            ' context, so the slot can only be found from the branch itself.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' If any of slot 5's earlier numbers ran on this array, 64 finds the slot filled and
            ' skips construction.
            If (dataContexts(5) Is Nothing) Then
                ' Reaching this line means 64 is the first slot 5 number seen on an empty slot.
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            ' The cast matches the one used by 22 to 36, so the context those numbers built is
            ' usable here.
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' Number 64 reads through the same instance 22 may have created.
            Return dataContext.ValueType___Expr64Get
        ElseIf (expressionId = 65) Then
            ' Number 65 repeats the slot 5 pattern unchanged.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' The getter suffix 65 matches the branch number.
            Return dataContext.ValueType___Expr65Get
        ElseIf (expressionId = 66) Then
            ' Number 66 is the last slot 5 number.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext6_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(5) Is Nothing) Then
                dataContexts(5) = New Main_Expressions_TypedDataContext6_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext6_ForReadOnly = CType(dataContexts(5),Main_Expressions_TypedDataContext6_ForReadOnly)
            ' After this, slot 5 is not used again.
            Return dataContext.ValueType___Expr66Get
        ElseIf (expressionId = 67) Then
            ' Slot 14 belongs only to Main_Expressions_TypedDataContext12_ForReadOnly and serves
            ' numbers 67 and 68.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext12_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' No Main_Expressions_TypedDataContext12 appears in this method, so numbers 67 and 68
            ' are read-only and slot 14 has no writable partner.
            If (dataContexts(14) Is Nothing) Then
                ' Whichever of 67 or 68 runs first on an empty slot builds the shared context.
                dataContexts(14) = New Main_Expressions_TypedDataContext12_ForReadOnly(locations, activityContext, true)
            End If
            ' Slot 14 is cast only in these two branches.
            Dim dataContext As Main_Expressions_TypedDataContext12_ForReadOnly = CType(dataContexts(14),Main_Expressions_TypedDataContext12_ForReadOnly)
            ' The value of number 67 is returned as Object.
            Return dataContext.ValueType___Expr67Get
        ElseIf (expressionId = 68) Then
            ' Number 68 is identical to 67 apart from the getter.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext12_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(14) Is Nothing) Then
                dataContexts(14) = New Main_Expressions_TypedDataContext12_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext12_ForReadOnly = CType(dataContexts(14),Main_Expressions_TypedDataContext12_ForReadOnly)
            ' Reading 68 uses the same slot 14 instance as 67.
            Return dataContext.ValueType___Expr68Get
        ElseIf (expressionId = 69) Then
            ' Slot 15 belongs only to Main_Expressions_TypedDataContext13_ForReadOnly and serves
            ' number 69 alone.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext13_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' No Main_Expressions_TypedDataContext13 appears in this method, so number 69 is
            ' read-only and slot 15 has no writable partner.
            If (dataContexts(15) Is Nothing) Then
                ' Only number 69 can fill slot 15.
                dataContexts(15) = New Main_Expressions_TypedDataContext13_ForReadOnly(locations, activityContext, true)
            End If
            ' Index 15 is read in this branch alone.
            Dim dataContext As Main_Expressions_TypedDataContext13_ForReadOnly = CType(dataContexts(15),Main_Expressions_TypedDataContext13_ForReadOnly)
            ' The result of Expr69Get goes back unchanged.
            Return dataContext.ValueType___Expr69Get
        ElseIf (expressionId = 70) Then
            ' Slot 16 belongs only to Main_Expressions_TypedDataContext14_ForReadOnly. It is the
            ' busiest slot, serving numbers 70, 72, 73, 76, 77, 79, 81 to 86 and 89 to 91.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Slot 16 is filled by whichever of its fifteen numbers reaches it first on an empty
            ' slot.
            If (dataContexts(16) Is Nothing) Then
                ' If 70 runs first, its locations are the ones the slot 16 context keeps for 72 to
                ' 91.
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            ' Slot 16 always holds the read-only class of pair 14, and slot 17 the writable one.
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' Number 70 gives a value, and 71 right after it gives a Location from slot 17.
            Return dataContext.ValueType___Expr70Get
        ElseIf (expressionId = 71) Then
            ' Slot 17 belongs only to Main_Expressions_TypedDataContext14 and serves numbers 71,
            ' 74, 75, 78 and 80. These give five different location types: Exception, Object, a
            ' Dictionary, DataTable and a DataRow array.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Slot 17 is filled here only if none of 71, 74, 75, 78 or 80 has filled it on this
            ' array.
            If (dataContexts(17) Is Nothing) Then
                ' The writable class of pair 14 is built with the same three-argument form as its
                ' read-only partner.
                dataContexts(17) = New Main_Expressions_TypedDataContext14(locations, activityContext, true)
            End If
            ' The typed local keeps Expr71Get and Expr71Set in scope for the delegates below.
            Dim dataContext As Main_Expressions_TypedDataContext14 = CType(dataContexts(17),Main_Expressions_TypedDataContext14)
            ' The Exception location for 71 is bound to the slot 17 instance, apart from those for
            ' 52 and 88.
            Return dataContext.GetLocation(Of Global.System.Exception)(AddressOf dataContext.ValueType___Expr71Get, AddressOf dataContext.ValueType___Expr71Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 72) Then
            ' Numbers 72 and 73 are consecutive slot 16 reads.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                ' If 70 ran first on this array, this line is skipped and 72 shares 70's context.
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' The value is returned without a Location.
            Return dataContext.ValueType___Expr72Get
        ElseIf (expressionId = 73) Then
            ' Number 73 follows the slot 16 pattern unchanged.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' The getter suffix 73 matches the branch number.
            Return dataContext.ValueType___Expr73Get
        ElseIf (expressionId = 74) Then
            ' Number 74 is the second slot 17 number.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(17) Is Nothing) Then
                ' This line runs only if 74 is the first of its group on an empty slot.
                dataContexts(17) = New Main_Expressions_TypedDataContext14(locations, activityContext, true)
            End If
            ' The cast gives the writable class, whose Expr74Set the Location below needs.
            Dim dataContext As Main_Expressions_TypedDataContext14 = CType(dataContexts(17),Main_Expressions_TypedDataContext14)
            ' This location is typed Object, so any value can be written through its setter
            ' without a cast. A reader gets back only Object.
            Return dataContext.GetLocation(Of Global.System.Object)(AddressOf dataContext.ValueType___Expr74Get, AddressOf dataContext.ValueType___Expr74Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 75) Then
            ' Number 75 follows 74 on the same slot 17 context.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(17) Is Nothing) Then
                ' When 71 or 74 has already filled slot 17, this line is skipped.
                dataContexts(17) = New Main_Expressions_TypedDataContext14(locations, activityContext, true)
            End If
            ' The same writable instance now serves its third location type, after Exception and
            ' Object.
            Dim dataContext As Main_Expressions_TypedDataContext14 = CType(dataContexts(17),Main_Expressions_TypedDataContext14)
            ' The location holds the Dictionary reference itself. Writing through this location
            ' swaps the whole dictionary, while changes to its entries go through the dictionary
            ' and never reach the setter.
            Return dataContext.GetLocation(Of Global.System.Collections.Generic.Dictionary(Of Global.System.String, Global.System.Object))(AddressOf dataContext.ValueType___Expr75Get, AddressOf dataContext.ValueType___Expr75Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 76) Then
            ' Numbers 76 and 77 are consecutive slot 16 reads.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                ' Slot 16 can be empty here only if none of 70, 72 or 73 has run on this array.
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' The value of number 76 is returned as Object.
            Return dataContext.ValueType___Expr76Get
        ElseIf (expressionId = 77) Then
            ' Number 77 repeats the slot 16 pattern unchanged.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' Reading 77 leaves the slot 17 context untouched.
            Return dataContext.ValueType___Expr77Get
        ElseIf (expressionId = 78) Then
            ' Number 78 gives the second DataTable location. The first is number 8 from slot 0, so
            ' the two go through different context objects.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(17) Is Nothing) Then
                ' Slot 17 is built here only if 78 is the first of its group to run on this array.
                dataContexts(17) = New Main_Expressions_TypedDataContext14(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14 = CType(dataContexts(17),Main_Expressions_TypedDataContext14)
            ' The DataTable location is bound to the slot 17 instance, the same one 71, 74, 75 and
            ' 80 use.
            Return dataContext.GetLocation(Of Global.System.Data.DataTable)(AddressOf dataContext.ValueType___Expr78Get, AddressOf dataContext.ValueType___Expr78Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 79) Then
            ' Number 79 is a slot 16 read between two slot 17 writes.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' The getter suffix 79 matches the branch number.
            Return dataContext.ValueType___Expr79Get
        ElseIf (expressionId = 80) Then
            ' Number 80 is the last slot 17 number.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(17) Is Nothing) Then
                ' This line runs only when 80 reaches an empty slot 17 before its group's other
                ' numbers.
                dataContexts(17) = New Main_Expressions_TypedDataContext14(locations, activityContext, true)
            End If
            ' After this branch, slot 17 is never cast again.
            Dim dataContext As Main_Expressions_TypedDataContext14 = CType(dataContexts(17),Main_Expressions_TypedDataContext14)
            ' This location is typed as a DataRow array, not a single DataRow. Code that handles
            ' it must expect an array, which may hold zero rows.
            Return dataContext.GetLocation(Of Global.System.Data.DataRow())(AddressOf dataContext.ValueType___Expr80Get, AddressOf dataContext.ValueType___Expr80Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 81) Then
            ' Numbers 81 to 86 are the longest unbroken run on one slot, six slot 16 reads in a
            ' row.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                ' At most the first of these six to run can find slot 16 empty.
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' The value of number 81 is returned as Object.
            Return dataContext.ValueType___Expr81Get
        ElseIf (expressionId = 82) Then
            ' Number 82 follows the slot 16 pattern unchanged.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' Expr82Get runs on the shared slot 16 instance.
            Return dataContext.ValueType___Expr82Get
        ElseIf (expressionId = 83) Then
            ' Number 83 is the middle of the six-number run.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' The result passes to the runtime with no check.
            Return dataContext.ValueType___Expr83Get
        ElseIf (expressionId = 84) Then
            ' Number 84 repeats the slot 16 pattern.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' The getter suffix 84 matches the branch number.
            Return dataContext.ValueType___Expr84Get
        ElseIf (expressionId = 85) Then
            ' Number 85 is the fifth of the six consecutive slot 16 reads.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' Reading 85 uses the same context object as 70.
            Return dataContext.ValueType___Expr85Get
        ElseIf (expressionId = 86) Then
            ' Number 86 ends the six-number run. The next two branches move to the pair 15 slots.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' Slot 16 returns at 89 to 91 after the two pair 15 branches.
            Return dataContext.ValueType___Expr86Get
        ElseIf (expressionId = 87) Then
            ' Slot 18 belongs only to Main_Expressions_TypedDataContext15_ForReadOnly and serves
            ' number 87 alone.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext15_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Number 87 is the only read-only number of pair 15, and 88 is its only writable one.
            If (dataContexts(18) Is Nothing) Then
                ' Only number 87 can fill slot 18.
                dataContexts(18) = New Main_Expressions_TypedDataContext15_ForReadOnly(locations, activityContext, true)
            End If
            ' Slot 18 always holds the read-only class of pair 15, and slot 19 the writable one.
            Dim dataContext As Main_Expressions_TypedDataContext15_ForReadOnly = CType(dataContexts(18),Main_Expressions_TypedDataContext15_ForReadOnly)
            ' Expr87Get's result goes back as Object.
            Return dataContext.ValueType___Expr87Get
        ElseIf (expressionId = 88) Then
            ' Slot 19 belongs only to Main_Expressions_TypedDataContext15 and serves number 88
            ' alone. It is the highest slot, which is why the cache count is 20.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext15.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' Only number 88 can fill slot 19, so its own arguments are always the ones used.
            If (dataContexts(19) Is Nothing) Then
                dataContexts(19) = New Main_Expressions_TypedDataContext15(locations, activityContext, true)
            End If
            ' The cast gives the writable class of pair 15, whose Expr88Set the Location below
            ' needs.
            Dim dataContext As Main_Expressions_TypedDataContext15 = CType(dataContexts(19),Main_Expressions_TypedDataContext15)
            ' This is the third writable Exception location. It is kept apart from the ones for 52
            ' and 71 by its context type and slot.
            Return dataContext.GetLocation(Of Global.System.Exception)(AddressOf dataContext.ValueType___Expr88Get, AddressOf dataContext.ValueType___Expr88Set, expressionId, rootActivity, activityContext)
        ElseIf (expressionId = 89) Then
            ' Numbers 89 to 91 go back to slot 16 after the TypedDataContext15 pair, so they share
            ' the instance made for 70 and the rest of that group.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            ' If any of 70 to 86 ran on this array, 89 finds slot 16 filled and skips
            ' construction.
            If (dataContexts(16) Is Nothing) Then
                ' Reaching this line means 89 is the first slot 16 number seen on an empty slot.
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            ' The cast matches the one in every other slot 16 branch.
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' Number 89 reads through the same instance 70 may have created.
            Return dataContext.ValueType___Expr89Get
        ElseIf (expressionId = 90) Then
            ' Number 90 repeats the slot 16 pattern unchanged.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' The getter suffix 90 matches the branch number.
            Return dataContext.ValueType___Expr90Get
        ElseIf (expressionId = 91) Then
            ' Number 91 is the last valid number. Because the ElseIf tests run in order, it is
            ' compared with 0 to 90 first and matches on the 92nd test.
            Dim dataContexts() As Global.System.Activities.XamlIntegration.CompiledDataContext = Main_Expressions_TypedDataContext14_ForReadOnly.GetCompiledDataContextCacheHelper(dataContextActivities, activityContext, rootActivity, forImplementation, 20)
            If (dataContexts(16) Is Nothing) Then
                ' This builds slot 16 only if none of its other fourteen numbers has filled it on
                ' this array.
                dataContexts(16) = New Main_Expressions_TypedDataContext14_ForReadOnly(locations, activityContext, true)
            End If
            ' Of the 92 numbers, 65 return values as this branch does, and 27 return locations.
            Dim dataContext As Main_Expressions_TypedDataContext14_ForReadOnly = CType(dataContexts(16),Main_Expressions_TypedDataContext14_ForReadOnly)
            ' After this return, only numbers outside 0 to 91 reach the Else below.
            Return dataContext.ValueType___Expr91Get
        Else
            ' Any number outside 0 to 91 returns Nothing, not an error. A caller that passes a
            ' wrong number gets a null value or location and has to handle it itself.
            Return Nothing
        End If
    End Function
End Class
