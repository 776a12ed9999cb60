' Provides typed accessors that evaluate a workflow's expressions against its variables, in three
' nested classes that each extend a lower data-context level. Each numbered expression has two
' forms that must be kept in step: a GetTree method builds a LINQ expression tree bound to the
' current instance, and a Get method computes the same value directly. The ValueType_ wrappers
' call GetValueTypeValues before reading, and the setter wrappers also call SetValueTypeValues
' after assigning. The shared Validate methods check the number and shape of the location
' references and set expectedLocationsCount. Constructors asked to compute an offset subtract that
' shared value, so Validate has to run before them for the offset to be meaningful.
Imports Newtonsoft.Json
Imports System.Net.Mail
Imports System.Data.DataRowExtensions
Imports UiPath.Core
Imports UiPath.Core.Activities.Storage

Partial Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    Partial Private Class Main_Expressions_TypedDataContext5_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly
        
        ''' <summary>
        ''' Forwards all five arguments unchanged to CompiledDataContext.GetCompiledDataContextCache
        ''' and returns its array. Every class in this file has the same helper, so callers can
        ''' reach it through whichever class they hold.
        ''' </summary>
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        ''' <summary>
        ''' Stores the offset in this level's own field and then passes the same value to the base
        ''' level. Every level of the chain therefore indexes locations from one shared starting
        ''' point. Dropping the MyBase call would leave the inherited levels reading from the wrong
        ''' slots.
        ''' </summary>
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' The tree matches __Expr15Get piece by piece. String.Concat is looked up by its String()
        ''' overload and fed a NewArrayInit of six parts. The whole lambda is wrapped in Convert to
        ''' Object, because the lambda type is Func(Of Object) while Concat returns String.
        ''' </summary>
        Friend Function __Expr15GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Object))
            ' Config and Exception are read through their property getters (get_Config,
            ' get_Exception), but TransactionNumber is read through Expression.Field. If any of
            ' these members changes between field and property, the matching GetField or GetMethod
            ' lookup returns Nothing, and Expression.Field, Property or Call then throws
            ' ArgumentNullException.
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Object))(System.Linq.Expressions.Expression.Convert(System.Linq.Expressions.Expression.Call(Nothing, GetType(String).GetMethod("Concat", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {GetType(String())}, Nothing), System.Linq.Expressions.Expression.NewArrayInit(GetType(String), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Property(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_Config", System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)), GetType(System.Collections.Generic.Dictionary(Of String, Object)).GetMethod("get_Item", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {GetType(String)}, Nothing), System.Linq.Expressions.Expression.Constant("LogMessage_GetTransactionDataError", GetType(String))), GetType(Object).GetMethod("ToString", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)), System.Linq.Expressions.Expression.Call(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetField("TransactionNumber", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)), GetType(Integer).GetMethod("ToString", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)), System.Linq.Expressions.Expression.Constant(". ", GetType(String)), System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("get_Exception", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)), GetType(System.Exception).GetMethod("get_Message", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)), System.Linq.Expressions.Expression.Constant(" at Source: ", GetType(String)), System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext5_ForReadOnly)), GetType(Main_Expressions_TypedDataContext5_ForReadOnly).GetMethod("get_Exception", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)), GetType(System.Exception).GetMethod("get_Source", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)))), GetType(Object)))
            ' The finished tree goes through the base level's RewriteExpressionTree before it is
            ' returned, rather than being returned raw.
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        ''' <summary>
        ''' Builds a log line from six parts joined in order. For example, a config text "Error in
        ''' item ", TransactionNumber 4, Message "Timeout" and Source "Mod" give "Error in item 4.
        ''' Timeout at Source: Mod". A missing config key throws KeyNotFoundException from the
        ''' Dictionary indexer. A Nothing config value or a Nothing Exception throws
        ''' NullReferenceException. A Nothing Source joins as an empty string.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr15Get() As Object
            Return (((((Me.Config.Item("LogMessage_GetTransactionDataError").ToString + Me.TransactionNumber.ToString) _
                        + ". ") _
                        + Me.Exception.Message) _
                        + " at Source: ") _
                        + Me.Exception.Source)
        End Function
        
        ''' <summary>
        ''' The load happens before the read. __Expr15Get does no loading of its own, so calling it
        ''' directly skips this step.
        ''' </summary>
        Public Function ValueType___Expr15Get() As Object
            ' This class has no load of its own, so the call reaches the TypedDataContext4_ForReadOnly
            ' level it inherits from.
            Me.GetValueTypeValues
            Return Me.__Expr15Get
        End Function
        
        ''' <summary>
        ''' The lambda is a typed Nothing constant. Typing the constant as DataRow keeps the tree's
        ''' return type equal to Func(Of DataRow), which Expression.Lambda requires. It must stay in
        ''' step with __Expr16Get.
        ''' </summary>
        Friend Function __Expr16GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataRow))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataRow))(System.Linq.Expressions.Expression.Constant(Nothing, GetType(System.Data.DataRow)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr16Get() As System.Data.DataRow
            ' Always yields Nothing.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Follows the same load-then-read order as ValueType___Expr15Get, even though the value
        ''' read is always Nothing.
        ''' </summary>
        Public Function ValueType___Expr16Get() As System.Data.DataRow
            Me.GetValueTypeValues
            Return Me.__Expr16Get
        End Function
        
        ''' <summary>
        ''' Shadows the base Validate with the same signature. It checks this level's single extra
        ''' slot and then hands the remaining checks down the chain.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            ' Nineteen is the minimum number of references this level accepts when the count is
            ' checked. With fewer, validation fails before any slot is read.
            If (validateLocationCount AndAlso (locationReferences.Count < 19)) Then
                Return false
            End If
            ' When the count is checked, the caller's offset is replaced, so the 19 expected
            ' references always end at the last item. For example, 22 references give offset 22 -
            ' 19 = 3, and the checked slot 3 + 18 = 21 is the final one. When the count is not
            ' checked, the offset passed in is used as given.
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 19)
            End If
            ' Sets the shared count that constructors subtract when they compute an offset.
            expectedLocationsCount = 19
            ' The last of the 19 slots must be named exactly "Exception" and be typed exactly
            ' System.Exception. The check uses IsNot on the Type object, so a subclass type is
            ' rejected as well.
            If ((locationReferences.Item(((offset + 18))).Name <> "Exception") _
                        OrElse (locationReferences.Item(((offset + 18))).Type IsNot GetType(System.Exception))) Then
                Return false
            End If
            ' Passes False so the lower level skips its own count check and reuses the offset
            ' computed here. This keeps every level reading the same window of references.
            Return Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    ''' <summary>
    ''' Writable data-context level over TypedDataContext2. Its numbered expressions have both
    ''' getters and setters, covering BusinessException (a property) and the Integer fields
    ''' RetryNumber, ConsecutiveSystemExceptions and TransactionNumber.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Private Class Main_Expressions_TypedDataContext6
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2
        
        ''' <summary>
        ''' Holds the offset last given to SetLocationsOffset. For example, 20 locations minus the
        ''' 17 expected gives 3.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Shared by all instances of this class. It stays 0 until Validate assigns 17, so an
        ''' offset computed before Validate runs equals the full location count.
        ''' </summary>
        Private Shared expectedLocationsCount As Integer
        
        ''' <summary>
        ''' Passes False to the base so that it does not compute its own offset. This level computes
        ''' Count minus expectedLocationsCount and pushes the result down through
        ''' SetLocationsOffset; for example, 20 references give an offset of 3.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset = true) Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same offset rule as the reference-list constructor, applied to a list of runtime
        ''' Location objects instead of references.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset = true) Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Passes the references straight to the base and computes no offset here.
        ''' </summary>
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' BusinessException is reached through its getter method (get_BusinessException), so the
        ''' tree uses Expression.Property. The lookup is made on TypedDataContext2, where the getter
        ''' is found.
        ''' </summary>
        Friend Function __Expr23GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.BusinessRuleException))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.BusinessRuleException))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6)), GetType(Main_Expressions_TypedDataContext2).GetMethod("get_BusinessException", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr23Get() As UiPath.Core.BusinessRuleException
            Return Me.BusinessException
        End Function
        
        ''' <summary>
        ''' Loads first, then returns the BusinessException property.
        ''' </summary>
        Public Function ValueType___Expr23Get() As UiPath.Core.BusinessRuleException
            Me.GetValueTypeValues
            Return Me.__Expr23Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr23Set(ByVal value As UiPath.Core.BusinessRuleException)
            Me.BusinessException = value
        End Sub
        
        ''' <summary>
        ''' The order is load, assign, then write back.
        ''' </summary>
        Public Sub ValueType___Expr23Set(ByVal value As UiPath.Core.BusinessRuleException)
            ' GetValueTypeValues runs before the assignment, and SetValueTypeValues runs after it.
            ' Reordering the calls would let the final step write back values loaded after, or
            ' without, the new assignment.
            Me.GetValueTypeValues
            Me.__Expr23Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' RetryNumber is a field, so the tree uses Expression.Field with GetField rather than a
        ''' getter lookup.
        ''' </summary>
        Friend Function __Expr31GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6)), GetType(Main_Expressions_TypedDataContext2).GetField("RetryNumber", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr31Get() As Integer
            Return Me.RetryNumber
        End Function
        
        ''' <summary>
        ''' Same load-then-read order as the other ValueType getters, here for the Integer
        ''' RetryNumber field.
        ''' </summary>
        Public Function ValueType___Expr31Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr31Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr31Set(ByVal value As Integer)
            Me.RetryNumber = value
        End Sub
        
        ''' <summary>
        ''' Same load, assign, write-back order as ValueType___Expr23Set, applied to RetryNumber.
        ''' </summary>
        Public Sub ValueType___Expr31Set(ByVal value As Integer)
            Me.GetValueTypeValues
            Me.__Expr31Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' Reads the ConsecutiveSystemExceptions field the same way the RetryNumber tree does.
        ''' </summary>
        Friend Function __Expr33GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6)), GetType(Main_Expressions_TypedDataContext2).GetField("ConsecutiveSystemExceptions", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr33Get() As Integer
            Return Me.ConsecutiveSystemExceptions
        End Function
        
        Public Function ValueType___Expr33Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr33Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr33Set(ByVal value As Integer)
            Me.ConsecutiveSystemExceptions = value
        End Sub
        
        ''' <summary>
        ''' Same load, assign, write-back order as the other setters, applied to
        ''' ConsecutiveSystemExceptions.
        ''' </summary>
        Public Sub ValueType___Expr33Set(ByVal value As Integer)
            Me.GetValueTypeValues
            Me.__Expr33Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' TransactionNumber is read as a field here as well, matching the Field access that the
        ''' Expr15 tree uses on the read-only level.
        ''' </summary>
        Friend Function __Expr36GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Field(System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6)), GetType(Main_Expressions_TypedDataContext2).GetField("TransactionNumber", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr36Get() As Integer
            Return Me.TransactionNumber
        End Function
        
        Public Function ValueType___Expr36Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr36Get
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Sub __Expr36Set(ByVal value As Integer)
            Me.TransactionNumber = value
        End Sub
        
        ''' <summary>
        ''' Same load, assign, write-back order as the other setters, applied to TransactionNumber.
        ''' </summary>
        Public Sub ValueType___Expr36Set(ByVal value As Integer)
            Me.GetValueTypeValues
            Me.__Expr36Set(value)
            Me.SetValueTypeValues
        End Sub
        
        ''' <summary>
        ''' This level adds no slot check of its own. It only requires at least 17 references, fixes
        ''' the offset, and defers every slot check to TypedDataContext2.Validate. For example, 20
        ''' references give offset 3.
        ''' </summary>
        Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
            If (validateLocationCount AndAlso (locationReferences.Count < 17)) Then
                Return false
            End If
            If (validateLocationCount = true) Then
                offset = (locationReferences.Count - 17)
            End If
            ' Assigned on every call, even when the count check is skipped, so later offset
            ' computations subtract 17.
            expectedLocationsCount = 17
            ' Passes False so the lower level trusts the offset already fixed here instead of
            ' recomputing it.
            Return Main_Expressions.Main_Expressions_TypedDataContext2.Validate(locationReferences, false, offset)
        End Function
    End Class
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Partial Private Class Main_Expressions_TypedDataContext6_ForReadOnly
        Inherits Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext2_ForReadOnly
        
        ''' <summary>
        ''' Holds the offset last given to SetLocationsOffset at this read-only level. The base
        ''' level gets the same value through the MyBase call.
        ''' </summary>
        Private locationsOffset As Integer
        
        ''' <summary>
        ''' Passes False to the base and, when asked, computes the offset as Count minus the
        ''' expectedLocationsCount value in scope. That value is read at construction time.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, activityContext, false)
            If (computelocationsOffset = true) Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        ''' <summary>
        ''' Same offset rule as the constructor above, applied to runtime Location objects.
        ''' </summary>
        Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
            MyBase.New(locations, false)
            If (computelocationsOffset = true) Then
                Me.SetLocationsOffset((locations.Count - expectedLocationsCount))
            End If
        End Sub
        
        Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
            MyBase.New(locationReferences)
        End Sub
        
        Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
            Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
        End Function
        
        Public Overloads Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
            Me.locationsOffset = locationsOffsetValue
            MyBase.SetLocationsOffset(Me.locationsOffset)
        End Sub
        
        ''' <summary>
        ''' A typed Nothing constant of type BusinessRuleException, matching __Expr22Get's fixed
        ''' Nothing result.
        ''' </summary>
        Friend Function __Expr22GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.BusinessRuleException))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.BusinessRuleException))(System.Linq.Expressions.Expression.Constant(Nothing, GetType(UiPath.Core.BusinessRuleException)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr22Get() As UiPath.Core.BusinessRuleException
            ' Always yields Nothing.
            Return Nothing
        End Function
        
        ''' <summary>
        ''' Loads first even though the value returned is always Nothing.
        ''' </summary>
        Public Function ValueType___Expr22Get() As UiPath.Core.BusinessRuleException
            Me.GetValueTypeValues
            Return Me.__Expr22Get
        End Function
        
        ''' <summary>
        ''' The String overload of Convert.ToInt32 is chosen explicitly by parameter type.
        ''' TransactionID's getter must therefore return a type that Expression.Call can pass to a
        ''' String parameter, or building the tree throws.
        ''' </summary>
        Friend Function __Expr24GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of Integer))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of Integer))(System.Linq.Expressions.Expression.Call(Nothing, GetType(System.Convert).GetMethod("ToInt32", System.Reflection.BindingFlags.Static Or System.Reflection.BindingFlags.Public Or System.Reflection.BindingFlags.NonPublic, Nothing, New System.Type() {GetType(String)}, Nothing), System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_TransactionID", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing))))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        ''' <summary>
        ''' Converts TransactionID with Convert.ToInt32, so "42" gives 42. A Nothing value gives 0.
        ''' Non-numeric text throws FormatException, and a number outside the Int32 range throws
        ''' OverflowException.
        ''' </summary>
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr24Get() As Integer
            Return System.Convert.ToInt32(Me.TransactionID)
        End Function
        
        Public Function ValueType___Expr24Get() As Integer
            Me.GetValueTypeValues
            Return Me.__Expr24Get
        End Function
        
        ''' <summary>
        ''' Returns the SHABrowser property unchanged through its getter.
        ''' </summary>
        Friend Function __Expr25GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_SHABrowser", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr25Get() As UiPath.Core.Browser
            Return Me.SHABrowser
        End Function
        
        Public Function ValueType___Expr25Get() As UiPath.Core.Browser
            Me.GetValueTypeValues
            Return Me.__Expr25Get
        End Function
        
        ''' <summary>
        ''' Same shape as the Expr25 tree, but it reads the other browser property.
        ''' </summary>
        Friend Function __Expr26GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of UiPath.Core.Browser))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_AcmeBrowser", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr26Get() As UiPath.Core.Browser
            Return Me.AcmeBrowser
        End Function
        
        Public Function ValueType___Expr26Get() As UiPath.Core.Browser
            Me.GetValueTypeValues
            Return Me.__Expr26Get
        End Function
        
        ''' <summary>
        ''' Returns the whole Config dictionary through get_Config. The Expr34 tree is built
        ''' identically.
        ''' </summary>
        Friend Function __Expr27GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.Generic.Dictionary(Of String, Object)))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Collections.Generic.Dictionary(Of String, Object)))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_Config", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr27Get() As System.Collections.Generic.Dictionary(Of String, Object)
            Return Me.Config
        End Function
        
        Public Function ValueType___Expr27Get() As System.Collections.Generic.Dictionary(Of String, Object)
            Me.GetValueTypeValues
            Return Me.__Expr27Get
        End Function
        
        ''' <summary>
        ''' Returns TransactionItem, the current DataRow, unchanged.
        ''' </summary>
        Friend Function __Expr28GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Data.DataRow))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Data.DataRow))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_TransactionItem", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr28Get() As System.Data.DataRow
            Return Me.TransactionItem
        End Function
        
        Public Function ValueType___Expr28Get() As System.Data.DataRow
            Me.GetValueTypeValues
            Return Me.__Expr28Get
        End Function
        
        ''' <summary>
        ''' Returns TransactionField2 as is. Any Nothing or empty value passes through untouched.
        ''' </summary>
        Friend Function __Expr29GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_TransactionField2", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr29Get() As String
            Return Me.TransactionField2
        End Function
        
        Public Function ValueType___Expr29Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr29Get
        End Function
        
        ''' <summary>
        ''' Returns TransactionField1 as is, mirroring the Expr29 tree.
        ''' </summary>
        Friend Function __Expr30GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of String))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of String))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_TransactionField1", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr30Get() As String
            Return Me.TransactionField1
        End Function
        
        Public Function ValueType___Expr30Get() As String
            Me.GetValueTypeValues
            Return Me.__Expr30Get
        End Function
        
        ''' <summary>
        ''' A typed Nothing constant of type System.Exception, matching __Expr32Get.
        ''' </summary>
        Friend Function __Expr32GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Exception))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Exception))(System.Linq.Expressions.Expression.Constant(Nothing, GetType(System.Exception)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr32Get() As System.Exception
            ' Always yields Nothing.
            Return Nothing
        End Function
        
        Public Function ValueType___Expr32Get() As System.Exception
            Me.GetValueTypeValues
            Return Me.__Expr32Get
        End Function
        
        ''' <summary>
        ''' Identical in body to __Expr27GetTree. Each numbered expression keeps its own accessor,
        ''' so changing one does not change the other.
        ''' </summary>
        Friend Function __Expr34GetTree() As System.Linq.Expressions.Expression
            Dim exprTree As System.Linq.Expressions.Expression(Of System.Func(Of System.Collections.Generic.Dictionary(Of String, Object)))
            exprTree = System.Linq.Expressions.Expression.Lambda(Of System.Func(Of System.Collections.Generic.Dictionary(Of String, Object)))(System.Linq.Expressions.Expression.[Property](System.Linq.Expressions.Expression.Constant(Me, GetType(Main_Expressions_TypedDataContext6_ForReadOnly)), GetType(Main_Expressions_TypedDataContext2_ForReadOnly).GetMethod("get_Config", System.Reflection.BindingFlags.Instance Or System.Reflection.BindingFlags.NonPublic Or System.Reflection.BindingFlags.Public, Nothing, New System.Type() {}, Nothing)))
            Return MyBase.RewriteExpressionTree(exprTree)
        End Function
        
        <System.Diagnostics.DebuggerHiddenAttribute()>  _
        Public Function __Expr34Get() As System.Collections.Generic.Dictionary(Of String, Object)
            Return Me.Config
        End Function
        
        ''' <summary>
        ''' Loads first, then returns the same Config dictionary that ValueType___Expr27Get returns.
        ''' </summary>
        Public Function ValueType___Expr34Get() As System.Collections.Generic.Dictionary(Of String, Object)
            Me.GetValueTypeValues
            Return Me.__Expr34Get
        End Function
    End Class
    
End Class
