' Gives compiled workflow expressions typed access to one scope's variables, which are stored as a
' flat list of locations and reached by a fixed slot number added to a shared locationsOffset.
' Classes come in pairs: a writable chain with setters and write-back of cached integers, and a
' read-only ForReadOnly chain, each level inheriting the level below. The static Validate checks
' that the last 17 location references carry the expected names and types, and it sets
' expectedLocationsCount, which the constructors later use to work out the offset. Before
' evaluating an expression, the ValueType wrappers copy integer variables into fields through
' GetValueTypeValues. Each expression is kept in two forms: a direct getter and a LINQ expression
' tree that describes the same test or value.
Option Strict Off

Imports UiPath.Core.Activities.Storage
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.XamlIntegration
Imports System.Collections.Generic
Imports System.Data
Imports System.Linq
Imports System.Windows.Markup


Partial Public Class Main_Expressions
Implements ICompiledExpressionRoot
    
    Private Partial Class Main_Expressions_TypedDataContext2
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext1
        
        '''<summary>
        '''Config As System.Collections.Generic.Dictionary(Of System.String, System.Object)
        '''</summary>
        Protected Property Config() As System.Collections.Generic.Dictionary(Of String, Object)
            Get
                ' Config is slot 6 past the shared offset. With offset 3, that is list index 9. A
                ' stored value that is not a Dictionary(Of String, Object) makes this cast fail
                ' instead of being converted.
                Return CType(Me.GetVariableValue(6 + locationsOffset),System.Collections.Generic.Dictionary(Of String, Object))
            End Get
            Set
                ' The setter must use the same slot as the getter. Validate checks that slot 6 is
                ' named Config and has this type, so the index here and the index in Validate must
                ' change together.
                Me.SetVariableValue(6 + locationsOffset, value)
            End Set
        End Property
        
        '''<summary>
        '''TransactionField2 As System.String
        '''</summary>
        Protected Property TransactionField2() As String
            Get
                ' TransactionField2 sits at slot 8, ahead of TransactionField1 at slot 9. Slot
                ' numbers follow the order of the location list, not the order of the names.
                Return CType(Me.GetVariableValue(8 + locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(8 + locationsOffset, value)
            End Set
        End Property
        
        '''<summary>
        '''TransactionField1 As System.String
        '''</summary>
        Protected Property TransactionField1() As String
            Get
                ' Slot 9. Moving this index without changing the matching check in Validate would
                ' read the wrong variable while validation still passes.
                Return CType(Me.GetVariableValue(9 + locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(9 + locationsOffset, value)
            End Set
        End Property
        
        '''<summary>
        '''TransactionID As System.String
        '''</summary>
        Protected Property TransactionID() As String
            Get
                ' TransactionID is slot 10. The CType to String accepts Nothing, so an unset
                ' variable reaches expressions as Nothing.
                Return CType(Me.GetVariableValue(10 + locationsOffset),String)
            End Get
            Set
                Me.SetVariableValue(10 + locationsOffset, value)
            End Set
        End Property
        
        '''<summary>
        '''dt_TransactionData As System.Data.DataTable
        '''</summary>
        Protected Property dt_TransactionData() As System.Data.DataTable
            Get
                ' Slot 11 holds the DataTable. A value of any other type makes this cast throw.
                Return CType(Me.GetVariableValue(11 + locationsOffset),System.Data.DataTable)
            End Get
            Set
                Me.SetVariableValue(11 + locationsOffset, value)
            End Set
        End Property
        
        '''<summary>
        '''AssetValue As System.Object
        '''</summary>
        Protected Property AssetValue() As Object
            Get
                ' AssetValue is typed Object, so no cast is done and the caller receives whatever
                ' is stored, Nothing included.
                Return Me.GetVariableValue(13 + locationsOffset)
            End Get
            Set
                Me.SetVariableValue(13 + locationsOffset, value)
            End Set
        End Property
        
        '''<summary>
        '''WIList As System.Data.DataRow()
        '''</summary>
        Protected Property WIList() As System.Data.DataRow()
            Get
                ' Slot 14 holds an array of DataRow. The property hands back the array value
                ' stored in that slot.
                Return CType(Me.GetVariableValue(14 + locationsOffset),System.Data.DataRow())
            End Get
            Set
                Me.SetVariableValue(14 + locationsOffset, value)
            End Set
        End Property
        
        '''<summary>
        '''AcmeBrowser As UiPath.Core.Browser
        '''</summary>
        Protected Property AcmeBrowser() As UiPath.Core.Browser
            Get
                ' AcmeBrowser and SHABrowser are adjacent slots of the same type, so Validate can
                ' tell them apart only by name.
                Return CType(Me.GetVariableValue(15 + locationsOffset),UiPath.Core.Browser)
            End Get
            Set
                Me.SetVariableValue(15 + locationsOffset, value)
            End Set
        End Property
        
        '''<summary>
        '''SHABrowser As UiPath.Core.Browser
        '''</summary>
        Protected Property SHABrowser() As UiPath.Core.Browser
            Get
                ' Slot 16 is the highest index in this layout, which is why Validate requires at
                ' least 17 references (slots 0 to 16).
                Return CType(Me.GetVariableValue(16 + locationsOffset),UiPath.Core.Browser)
            End Get
            Set
                Me.SetVariableValue(16 + locationsOffset, value)
            End Set
        End Property
        
        ''' <summary>
        ''' Forwards every argument unchanged to CompiledDataContext.GetCompiledDataContextCache.
        ''' Each level declares its own copy, so callers can reach the cache through whichever class
        ''' name they hold.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset in this level's field, then hands the same value down. After one call
        ''' at the most-derived level, every level in the chain indexes from the same starting
        ''' point.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        '''<summary>
        '''Cache value type variables to avoid boxing/unboxing. 
        '''Should be called before executing any expression compiled against this data context object.
        '''See Also SetValueTypeValues() and related.
        '''</summary>
        Protected Overrides Sub GetValueTypeValues()
            ' The integer variables live at slots 5, 7 and 12, and these slots have no property
            ' accessors. Expressions read these names as fields, so the fields must be filled here
            ' first. With offset 3, TransactionNumber comes from list index 8.
            Me.TransactionNumber = CType(Me.GetVariableValue((5 + locationsOffset)),Int32)
            Me.RetryNumber = CType(Me.GetVariableValue((7 + locationsOffset)),Int32)
            Me.ConsecutiveSystemExceptions = CType(Me.GetVariableValue((12 + locationsOffset)),Int32)
            ' Calling the base afterwards also refreshes the integer fields cached by the
            ' inherited levels.
            MyBase.GetValueTypeValues
        End Sub
        
        Protected Overrides Sub SetValueTypeValues()
            ' Copies the cached integers back to their slots. Without this step, changes an
            ' expression makes to TransactionNumber, RetryNumber or ConsecutiveSystemExceptions
            ' would never reach the workflow variables.
            Me.SetVariableValue((5 + locationsOffset), Me.TransactionNumber)
            Me.SetVariableValue((7 + locationsOffset), Me.RetryNumber)
            Me.SetVariableValue((12 + locationsOffset), Me.ConsecutiveSystemExceptions)
            ' The base write-back runs last, so inherited value-type fields are stored as well.
            MyBase.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Checks that the scope's variables form the last 17 entries of the reference list, with
        ''' every slot this level reads carrying the expected name and type. Any single mismatch
        ''' returns False.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Fewer than 17 references cannot hold slots 0 to 16. Returning False here avoids
            ' indexing past the end of the list.
            If (validateLocationCount AndAlso (locationReferences.Count < 17)) Then
                Return false
            End If
            If validateLocationCount Then
                ' The offset puts this scope's variables at the end of the list. With 20
                ' references the offset is 3, TransactionItem is at index 5 and SHABrowser at
                ' index 19. When validateLocationCount is False, as in calls from a derived level,
                ' the offset passed in is used unchanged.
                offset = (locationReferences.Count - 17)
            End If
            ' This Shared field is written on every call, and the constructors subtract it from
            ' the list size. Validate therefore has to run before a context is built with
            ' computelocationsOffset True.
            expectedLocationsCount = 17
            ' Both the name and the declared Type must match. OrElse skips the type comparison
            ' once the name already differs.
            If ((locationReferences((offset + 2)).Name <> "TransactionItem") OrElse (locationReferences((offset + 2)).Type <> GetType(System.Data.DataRow))) Then
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "SystemException") OrElse (locationReferences((offset + 3)).Type <> GetType(System.Exception))) Then
                Return false
            End If
            If ((locationReferences((offset + 4)).Name <> "BusinessException") OrElse (locationReferences((offset + 4)).Type <> GetType(UiPath.Core.BusinessRuleException))) Then
                Return false
            End If
            If ((locationReferences((offset + 6)).Name <> "Config") OrElse (locationReferences((offset + 6)).Type <> GetType(System.Collections.Generic.Dictionary(Of String, Object)))) Then
                Return false
            End If
            If ((locationReferences((offset + 8)).Name <> "TransactionField2") OrElse (locationReferences((offset + 8)).Type <> GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 9)).Name <> "TransactionField1") OrElse (locationReferences((offset + 9)).Type <> GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 10)).Name <> "TransactionID") OrElse (locationReferences((offset + 10)).Type <> GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 11)).Name <> "dt_TransactionData") OrElse (locationReferences((offset + 11)).Type <> GetType(System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 13)).Name <> "AssetValue") OrElse (locationReferences((offset + 13)).Type <> GetType(Object))) Then
                Return false
            End If
            If ((locationReferences((offset + 14)).Name <> "WIList") OrElse (locationReferences((offset + 14)).Type <> GetType(System.Data.DataRow()))) Then
                Return false
            End If
            If ((locationReferences((offset + 15)).Name <> "AcmeBrowser") OrElse (locationReferences((offset + 15)).Type <> GetType(UiPath.Core.Browser))) Then
                Return false
            End If
            If ((locationReferences((offset + 16)).Name <> "SHABrowser") OrElse (locationReferences((offset + 16)).Type <> GetType(UiPath.Core.Browser))) Then
                Return false
            End If
            ' The three integer slots are checked after the reference slots. Every check must
            ' pass, so the order does not change the result.
            If ((locationReferences((offset + 5)).Name <> "TransactionNumber") OrElse (locationReferences((offset + 5)).Type <> GetType(Integer))) Then
                Return false
            End If
            If ((locationReferences((offset + 7)).Name <> "RetryNumber") OrElse (locationReferences((offset + 7)).Type <> GetType(Integer))) Then
                Return false
            End If
            If ((locationReferences((offset + 12)).Name <> "ConsecutiveSystemExceptions") OrElse (locationReferences((offset + 12)).Type <> GetType(Integer))) Then
                Return false
            End If
            ' This level checks slots 2 through 16. The base gets the same offset with
            ' validateLocationCount False, so it checks its own slots against this layout instead
            ' of working out an offset from its own count.
            Return Main_Expressions_TypedDataContext1.Validate(locationReferences, false, offset)
        End Function
        
    End Class
    
    ''' <summary>
    ''' These attributes keep the class out of property browsers and editor completion. It maps the
    ''' same slots as Main_Expressions_TypedDataContext2, but only with getters and with no
    ''' write-back of cached integers.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext2_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext1_ForReadOnly
        
        ''' <summary>
        ''' This level's copy of the offset, set only through SetLocationsOffset. Every property
        ''' below adds it to its slot number.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by all instances and set by Validate to 17. The constructors read it to work out
        ''' the offset.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        '''<summary>
        '''TransactionNumber As System.Int32
        '''</summary>
        Protected TransactionNumber As Integer
        
        '''<summary>
        '''RetryNumber As System.Int32
        '''</summary>
        Protected RetryNumber As Integer
        
        '''<summary>
        '''ConsecutiveSystemExceptions As System.Int32
        '''</summary>
        Protected ConsecutiveSystemExceptions As Integer
        
        ''' <summary>
        ''' The base constructor is told False so it computes no offset of its own. Only this
        ''' constructor computes it and pushes it down the chain. Example: 20 locations minus 17
        ''' gives offset 3.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same flow for a list of runtime Location values instead of references. The offset is
        ''' again the list size minus expectedLocationsCount.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' This overload computes no offset, so the slot indices rely on whatever offset the chain
        ''' already holds.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        '''<summary>
        '''TransactionItem As System.Data.DataRow
        '''</summary>
        Protected ReadOnly Property TransactionItem() As System.Data.DataRow
            Get
                ' TransactionItem is slot 2. It is read-only here, so expressions at this level
                ' can test the row but not replace it.
                Return CType(Me.GetVariableValue(2 + locationsOffset),System.Data.DataRow)
            End Get
        End Property
        
        '''<summary>
        '''SystemException As System.Exception
        '''</summary>
        Protected ReadOnly Property SystemException() As System.Exception
            Get
                ' Slot 3. A stored value that is not a System.Exception makes the cast throw.
                Return CType(Me.GetVariableValue(3 + locationsOffset),System.Exception)
            End Get
        End Property
        
        '''<summary>
        '''BusinessException As UiPath.Core.BusinessRuleException
        '''</summary>
        Protected ReadOnly Property BusinessException() As UiPath.Core.BusinessRuleException
            Get
                ' Slot 4 holds the business-rule exception. The cast is the same reference cast
                ' used for slot 3.
                Return CType(Me.GetVariableValue(4 + locationsOffset),UiPath.Core.BusinessRuleException)
            End Get
        End Property
        
        '''<summary>
        '''Config As System.Collections.Generic.Dictionary(Of System.String, System.Object)
        '''</summary>
        Protected ReadOnly Property Config() As System.Collections.Generic.Dictionary(Of String, Object)
            Get
                ' Same slot 6 as the writable class, so both chains see one Config dictionary for
                ' a given location list.
                Return CType(Me.GetVariableValue(6 + locationsOffset),System.Collections.Generic.Dictionary(Of String, Object))
            End Get
        End Property
        
        '''<summary>
        '''TransactionField2 As System.String
        '''</summary>
        Protected ReadOnly Property TransactionField2() As String
            Get
                ' Slot 8, matching the writable accessor.
                Return CType(Me.GetVariableValue(8 + locationsOffset),String)
            End Get
        End Property
        
        '''<summary>
        '''TransactionField1 As System.String
        '''</summary>
        Protected ReadOnly Property TransactionField1() As String
            Get
                ' Slot 9, matching the writable accessor.
                Return CType(Me.GetVariableValue(9 + locationsOffset),String)
            End Get
        End Property
        
        '''<summary>
        '''TransactionID As System.String
        '''</summary>
        Protected ReadOnly Property TransactionID() As String
            Get
                ' Slot 10.
                Return CType(Me.GetVariableValue(10 + locationsOffset),String)
            End Get
        End Property
        
        '''<summary>
        '''dt_TransactionData As System.Data.DataTable
        '''</summary>
        Protected ReadOnly Property dt_TransactionData() As System.Data.DataTable
            Get
                ' Slot 11.
                Return CType(Me.GetVariableValue(11 + locationsOffset),System.Data.DataTable)
            End Get
        End Property
        
        '''<summary>
        '''AssetValue As System.Object
        '''</summary>
        Protected ReadOnly Property AssetValue() As Object
            Get
                ' Returned uncast, as in the writable class.
                Return Me.GetVariableValue(13 + locationsOffset)
            End Get
        End Property
        
        '''<summary>
        '''WIList As System.Data.DataRow()
        '''</summary>
        Protected ReadOnly Property WIList() As System.Data.DataRow()
            Get
                ' Slot 14.
                Return CType(Me.GetVariableValue(14 + locationsOffset),System.Data.DataRow())
            End Get
        End Property
        
        '''<summary>
        '''AcmeBrowser As UiPath.Core.Browser
        '''</summary>
        Protected ReadOnly Property AcmeBrowser() As UiPath.Core.Browser
            Get
                ' Slot 15.
                Return CType(Me.GetVariableValue(15 + locationsOffset),UiPath.Core.Browser)
            End Get
        End Property
        
        '''<summary>
        '''SHABrowser As UiPath.Core.Browser
        '''</summary>
        Protected ReadOnly Property SHABrowser() As UiPath.Core.Browser
            Get
                ' Slot 16, the last slot this layout uses.
                Return CType(Me.GetVariableValue(16 + locationsOffset),UiPath.Core.Browser)
            End Get
        End Property
        
        ''' <summary>
        ''' Forwards unchanged to CompiledDataContext.GetCompiledDataContextCache, the same as the
        ''' writable level.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Keeps the read-only chain's offsets in step, the same way as the writable chain.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        '''<summary>
        '''Cache value type variables to avoid boxing/unboxing. 
        '''Should be called before executing any expression compiled against this data context object.
        '''See Also SetValueTypeValues() and related.
        '''</summary>
        Protected Overrides Sub GetValueTypeValues()
            ' Reads the same three slots as the writable class. This class has no
            ' SetValueTypeValues, so changes to these fields are never stored back.
            Me.TransactionNumber = CType(Me.GetVariableValue((5 + locationsOffset)),Int32)
            Me.RetryNumber = CType(Me.GetVariableValue((7 + locationsOffset)),Int32)
            Me.ConsecutiveSystemExceptions = CType(Me.GetVariableValue((12 + locationsOffset)),Int32)
            MyBase.GetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Runs the same layout checks as the writable Validate, but hands off to the read-only
        ''' base chain at the end.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 17)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 17)
            End If
            expectedLocationsCount = 17
            If ((locationReferences((offset + 2)).Name <> "TransactionItem") OrElse (locationReferences((offset + 2)).Type <> GetType(System.Data.DataRow))) Then
                Return false
            End If
            If ((locationReferences((offset + 3)).Name <> "SystemException") OrElse (locationReferences((offset + 3)).Type <> GetType(System.Exception))) Then
                Return false
            End If
            If ((locationReferences((offset + 4)).Name <> "BusinessException") OrElse (locationReferences((offset + 4)).Type <> GetType(UiPath.Core.BusinessRuleException))) Then
                Return false
            End If
            If ((locationReferences((offset + 6)).Name <> "Config") OrElse (locationReferences((offset + 6)).Type <> GetType(System.Collections.Generic.Dictionary(Of String, Object)))) Then
                Return false
            End If
            If ((locationReferences((offset + 8)).Name <> "TransactionField2") OrElse (locationReferences((offset + 8)).Type <> GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 9)).Name <> "TransactionField1") OrElse (locationReferences((offset + 9)).Type <> GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 10)).Name <> "TransactionID") OrElse (locationReferences((offset + 10)).Type <> GetType(String))) Then
                Return false
            End If
            If ((locationReferences((offset + 11)).Name <> "dt_TransactionData") OrElse (locationReferences((offset + 11)).Type <> GetType(System.Data.DataTable))) Then
                Return false
            End If
            If ((locationReferences((offset + 13)).Name <> "AssetValue") OrElse (locationReferences((offset + 13)).Type <> GetType(Object))) Then
                Return false
            End If
            If ((locationReferences((offset + 14)).Name <> "WIList") OrElse (locationReferences((offset + 14)).Type <> GetType(System.Data.DataRow()))) Then
                Return false
            End If
            If ((locationReferences((offset + 15)).Name <> "AcmeBrowser") OrElse (locationReferences((offset + 15)).Type <> GetType(UiPath.Core.Browser))) Then
                Return false
            End If
            If ((locationReferences((offset + 16)).Name <> "SHABrowser") OrElse (locationReferences((offset + 16)).Type <> GetType(UiPath.Core.Browser))) Then
                Return false
            End If
            If ((locationReferences((offset + 5)).Name <> "TransactionNumber") OrElse (locationReferences((offset + 5)).Type <> GetType(Integer))) Then
                Return false
            End If
            If ((locationReferences((offset + 7)).Name <> "RetryNumber") OrElse (locationReferences((offset + 7)).Type <> GetType(Integer))) Then
                Return false
            End If
            If ((locationReferences((offset + 12)).Name <> "ConsecutiveSystemExceptions") OrElse (locationReferences((offset + 12)).Type <> GetType(Integer))) Then
                Return false
            End If
            ' The offset passes down unchanged, with validateLocationCount False, so the base
            ' checks against this same layout.
            Return Main_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
        
    End Class
    
    ''' <summary>
    ''' This level declares no variables of its own. It keeps the 17-slot layout and defers every
    ''' property to Main_Expressions_TypedDataContext2.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Set through SetLocationsOffset and passed to every lower level.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Stays 17 after Validate, because this level adds no slots.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Only this most-derived constructor computes the offset. The base is told False so the
        ''' offset is not computed again lower down.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same offset rule for runtime Location values.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes the references to the base without computing an offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Same pass-through to the shared cache lookup.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset and propagates it, so inherited properties index from the same start.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Only the count check and the offset computation happen here, because this level has no
        ''' slots of its own to verify.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 17)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 17)
            End If
            expectedLocationsCount = 17
            ' All name and type checks are done by Main_Expressions_TypedDataContext2 with the
            ' offset computed here.
            Return Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
        
    End Class
    
    ''' <summary>
    ''' Holds the compiled expressions for this scope. Each one has a tree builder, a direct getter,
    ''' and a ValueType wrapper that refreshes the cached integers before calling the getter.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext3_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' This level's copy of the offset, passed to the read-only chain below.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Set to 17 by Validate and used by the constructors below.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Works out the offset once from the list size and pushes it down the read-only chain.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of LocationReference), ByVal activityContext As ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same offset rule for runtime Location values.
        ''' </summary>
        Public Sub New(ByVal locations As Global.System.Collections.Generic.IList(Of Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If computelocationsOffset Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes the references straight to the base without computing an offset.
        ''' </summary>
        Public Sub New(ByVal locationReferences As Global.System.Collections.Generic.IList(Of LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        ''' <summary>
        ''' Same pass-through to the cache lookup.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As CompiledDataContext()
            Return CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Keeps every read-only level on the same offset, so inherited getters such as
        ''' TransactionItem resolve the correct slot.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' Builds a tree for the same test that __Expr18Get runs. The getter is found by reflection
        ''' on Main_Expressions_TypedDataContext2_ForReadOnly with NonPublic because the property is
        ''' Protected, and the finished lambda goes through RewriteExpressionTree.
        ''' </summary>
        Friend Function __Expr18GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean))
            ' Converts the row to Object and compares it with a Nothing constant, giving a
            ' reference null test that matches IsNot Nothing.
            exprTree = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Boolean))(System.Linq.Expressions.Expression.NotEqual(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_TransactionItem", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), GetType(Object)), System.Linq.Expressions.Expression.Constant(Nothing, GetType(Object)), false, Nothing), New Global.System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr18Get() As Boolean
            ' True whenever slot 2 holds a row.
            Return (Me.TransactionItem IsNot Nothing)
        End Function
        
        Public Function ValueType___Expr18Get() As Boolean
            ' Refreshes the cached integers first. This expression reads only a reference slot, so
            ' the refresh does not affect its result.
            MyBase.GetValueTypeValues
            Return Me.__Expr18Get
        End Function
        
        Friend Function __Expr19GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object))
            ' Builds String.Concat(String, String) from the Config entry's ToString and
            ' TransactionNumber.ToString. TransactionNumber is read with Expression.Field, not
            ' from a slot, so the tree sees the value from the last GetValueTypeValues.
            exprTree = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Static, Nothing, New System.Type() {GetType(String), GetType(String)}, Nothing), New Global.System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_Config", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), GetType(System.Collections.Generic.Dictionary(Of String, Object)).GetMethod("get_Item", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {GetType(String)}, Nothing), New Global.System.Linq.Expressions.Expression() {System.Linq.Expressions.Expression.Constant("LogMessage_GetTransactionData", GetType(String))}), GetType(Object).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing), New Global.System.Linq.Expressions.Expression(-1) {}), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("TransactionNumber", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance)), GetType(Integer).GetMethod("ToString", System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing), New Global.System.Linq.Expressions.Expression(-1) {})}), GetType(Object)), New Global.System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr19Get() As Object
            ' With "Processing " stored under the key and TransactionNumber 4, the result is
            ' "Processing 4". A missing key makes the Dictionary indexer throw
            ' KeyNotFoundException, and a stored Nothing makes ToString throw
            ' NullReferenceException.
            Return (Me.Config("LogMessage_GetTransactionData").ToString + Me.TransactionNumber.ToString)
        End Function
        
        Public Function ValueType___Expr19Get() As Object
            ' The refresh is needed here because TransactionNumber is a cached field. Without it,
            ' the message would carry the number from an earlier refresh.
            MyBase.GetValueTypeValues
            Return Me.__Expr19Get
        End Function
        
        Friend Function __Expr20GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Boolean))
            ' Uses Equal against the same Nothing constant, the exact complement of the __Expr18
            ' tree.
            exprTree = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Boolean))(System.Linq.Expressions.Expression.Equal(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext3_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_TransactionItem", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance, Nothing, New System.Type() {}, Nothing)), GetType(Object)), System.Linq.Expressions.Expression.Constant(Nothing, GetType(Object)), false, Nothing), New Global.System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr20Get() As Boolean
            ' Always the opposite of __Expr18Get for the same state, so only one of the two can be
            ' True.
            Return (Me.TransactionItem Is Nothing)
        End Function
        
        Public Function ValueType___Expr20Get() As Boolean
            MyBase.GetValueTypeValues
            Return Me.__Expr20Get
        End Function
        
        Friend Function __Expr21GetTree() As Global.System.Linq.Expressions.Expression
            Dim exprTree As Global.System.Linq.Expressions.Expression(Of Global.System.Func(Of Object))
            ' The tree holds only a constant converted to Object, so it reads no context values.
            exprTree = System.Linq.Expressions.Expression.Lambda(Of Global.System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Constant("Process finished due to no more transaction data", GetType(String)), GetType(Object)), New Global.System.Linq.Expressions.ParameterExpression(-1) {})
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHidden()>  _
        Public Function __Expr21Get() As Object
            ' Returns the fixed message as Object, whatever the state of the variables.
            Return "Process finished due to no more transaction data"
        End Function
        
        Public Function ValueType___Expr21Get() As Object
            ' The refresh cannot change this constant result.
            MyBase.GetValueTypeValues
            Return Me.__Expr21Get
        End Function
        
        ''' <summary>
        ''' Recomputes the offset as the list size minus 17 and records the expected count for the
        ''' constructors.
        ''' </summary>
        Public Overloads Shared Function Validate(ByVal locationReferences As Global.System.Collections.Generic.IList(Of LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 17)) Then
                Return false
            End If
            If validateLocationCount Then
                offset = (locationReferences.Count - 17)
            End If
            expectedLocationsCount = 17
            ' All slot checks are done by the read-only level-2 Validate, with the offset computed
            ' here.
            Return Main_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
        
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Partial Class Main_Expressions_TypedDataContext4
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3
        
    End Class
    
End Class
