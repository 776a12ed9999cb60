' Serves compiled Visual Basic expressions for one root activity through the
' ICompiledExpressionRoot interface. The constructor stores a required root activity, and
' GetLanguage reports "VB". InvokeExpression maps an integer id from 0 to 92 to one typed data
' context class, which it builds fresh on every call from the caller's locations and the flag
' True. Twenty-eight ids return a location that GetLocation makes from a getter and setter
' delegate pair; the other sixty-five return the value of a getter member on a _ForReadOnly class,
' and any other id returns Nothing. InvokeExpression reads and writes no fields, so once an
' instance exists its calls need no particular order, and the LocationReference overload of
' CanExecuteExpression throws NotSupportedException.
Partial Public Class Main_Expressions
    
    ''' <summary>
    ''' Assigned in the constructor only after the null check, so a constructed instance starts with
    ''' a non-null root activity.
    ''' </summary>
    Private rootActivity As System.Activities.Activity
    
    ''' <summary>
    ''' Filled by the first InvokeExpression call that has an ActivityContext and kept from then on.
    ''' </summary>
    Private dataContextActivities As Object
    
    ''' <summary>
    ''' Never reassigned, so every data-context lookup is made with True.
    ''' </summary>
    Private forImplementation As Boolean = true
    
    ''' <summary>
    ''' Takes the activity whose compiled expressions this instance serves. Passing the literal
    ''' parameter name to ArgumentNullException makes the error report which argument was missing.
    ''' </summary>
    Public Sub New(ByVal rootActivity As System.Activities.Activity)
        MyBase.New
        ' A null root is rejected here, because every later data-context lookup passes it on.
        If (rootActivity Is Nothing) Then
            Throw New System.ArgumentNullException("rootActivity")
        End If
        ' The field is assigned only after the check, and a throw means no instance is returned,
        ' so no caller can hold an instance whose root was Nothing.
        Me.rootActivity = rootActivity
    End Sub
    
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
        ' The result is a constant that does not depend on the root activity or on any field, so
        ' every instance reports the same language tag.
        Return "VB"
    End Function
    
    ''' <summary>
    ''' Evaluates an expression against a plain list of locations. There is no cache on this path:
    ''' each call builds a fresh data context, which computes its offset from locations.Count. Each
    ''' id uses the class that CanExecuteExpression validated it with; writable ids return a
    ''' location built from their getter and setter, read-only ids their value.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Ids are tested in ascending order starting at 0, and each branch returns, so exactly one
        ' branch runs per call. Any id outside 0 through 92 matches nothing and falls to the final
        ' Else: for example, -1 or 93 returns Nothing rather than throwing.
        If (expressionId = 0) Then
            ' Each of the 28 branches that call GetLocation builds a class without the
            ' _ForReadOnly suffix, and each of the 65 branches that read a Get member directly
            ' builds a _ForReadOnly class. Id 0 is the first of the writable kind. Every branch
            ' passes True as the second constructor argument.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, true)
            ' The type argument has to match the value type of the delegate pair, here Boolean.
            ' What comes back is the object GetLocation builds around ValueType___Expr0Get and
            ' ValueType___Expr0Set, not a snapshot of the current value.
            Return typedDataContext.GetLocation(Of System.Boolean)(AddressOf typedDataContext.ValueType___Expr0Get, AddressOf typedDataContext.ValueType___Expr0Set)
        ElseIf (expressionId = 1) Then
            ' Ids 1 through 3 use the _ForReadOnly partner of the class that id 0 uses; both carry
            ' the number 4. The writable and read-only variants of a numbered class are chosen per
            ' id, not per class.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            ' A read-only id evaluates its Get member immediately against the newly built context.
            ' The caller therefore receives a value, boxed into the Object return type, and gets
            ' nothing it can write back through.
            Return typedDataContext.ValueType___Expr1Get
        ElseIf (expressionId = 2) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr2Get
        ElseIf (expressionId = 3) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr3Get
        ElseIf (expressionId = 4) Then
            ' Ids 4 and 10 both produce DataRow locations from class 4. They stay as separate
            ' branches because each one binds its own getter and setter pair.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, true)
            Return typedDataContext.GetLocation(Of System.Data.DataRow)(AddressOf typedDataContext.ValueType___Expr4Get, AddressOf typedDataContext.ValueType___Expr4Set)
        ElseIf (expressionId = 5) Then
            ' Ids 5, 6 and 7 all produce String locations from the same class, each with distinct
            ' delegate targets. If the AddressOf targets were swapped between these branches,
            ' reads and writes would go to another id's members with no type error to reveal it.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, true)
            Return typedDataContext.GetLocation(Of System.String)(AddressOf typedDataContext.ValueType___Expr5Get, AddressOf typedDataContext.ValueType___Expr5Set)
        ElseIf (expressionId = 6) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, true)
            Return typedDataContext.GetLocation(Of System.String)(AddressOf typedDataContext.ValueType___Expr6Get, AddressOf typedDataContext.ValueType___Expr6Set)
        ElseIf (expressionId = 7) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, true)
            Return typedDataContext.GetLocation(Of System.String)(AddressOf typedDataContext.ValueType___Expr7Get, AddressOf typedDataContext.ValueType___Expr7Set)
        ElseIf (expressionId = 8) Then
            ' Id 8 is the only DataTable location. It uses the same numbered class as the String
            ' and DataRow ids above it, so several value types coexist in class 4.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, true)
            Return typedDataContext.GetLocation(Of System.Data.DataTable)(AddressOf typedDataContext.ValueType___Expr8Get, AddressOf typedDataContext.ValueType___Expr8Set)
        ElseIf (expressionId = 9) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr9Get
        ElseIf (expressionId = 10) Then
            ' Id 10 repeats the DataRow type of id 4 but uses the members numbered 10. The suffix
            ' number on each member always equals the id that its branch tests.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, true)
            Return typedDataContext.GetLocation(Of System.Data.DataRow)(AddressOf typedDataContext.ValueType___Expr10Get, AddressOf typedDataContext.ValueType___Expr10Set)
        ElseIf (expressionId = 11) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr11Get
        ElseIf (expressionId = 12) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr12Get
        ElseIf (expressionId = 13) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr13Get
        ElseIf (expressionId = 14) Then
            ' Id 14 closes the run of class 4 ids with an Int32 location. Because the integer is
            ' reached through the getter and setter pair, a write through the returned location
            ' goes to ValueType___Expr14Set.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext4(locations, true)
            Return typedDataContext.GetLocation(Of System.Int32)(AddressOf typedDataContext.ValueType___Expr14Get, AddressOf typedDataContext.ValueType___Expr14Set)
        ElseIf (expressionId = 15) Then
            ' Class numbers do not rise steadily with the ids. Class 5 appears here at 15, class 3
            ' follows at 18 through 21, class 6 returns at 66 through 68 and class 14 returns at
            ' 90 through 92. The class for an id has to be read from its own branch, not inferred
            ' from its neighbours.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr15Get
        ElseIf (expressionId = 16) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr16Get
        ElseIf (expressionId = 17) Then
            ' Id 17 is the only writable id on class 5, and it yields a DataRow location. Ids 15
            ' and 16 use the read-only partner of the same class.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext5(locations, true)
            Return typedDataContext.GetLocation(Of System.Data.DataRow)(AddressOf typedDataContext.ValueType___Expr17Get, AddressOf typedDataContext.ValueType___Expr17Set)
        ElseIf (expressionId = 18) Then
            ' Ids 18 through 21 all use the read-only variant of class 3, and no id uses a
            ' writable class 3. Every expression reached through this class returns a value, not a
            ' location.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr18Get
        ElseIf (expressionId = 19) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr19Get
        ElseIf (expressionId = 20) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr20Get
        ElseIf (expressionId = 21) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr21Get
        ElseIf (expressionId = 22) Then
            ' The class 6 run covers ids 22 through 38 and mixes read-only values with writable
            ' locations. An id's kind depends on its own branch, even where neighbouring ids share
            ' a class.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr22Get
        ElseIf (expressionId = 23) Then
            ' Id 23 yields a location typed to UiPath.Core.BusinessRuleException. Id 41 below has
            ' the same value type but reaches it through class 8 and its own delegate pair.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6(locations, true)
            Return typedDataContext.GetLocation(Of UiPath.Core.BusinessRuleException)(AddressOf typedDataContext.ValueType___Expr23Get, AddressOf typedDataContext.ValueType___Expr23Set)
        ElseIf (expressionId = 24) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr24Get
        ElseIf (expressionId = 25) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr25Get
        ElseIf (expressionId = 26) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr26Get
        ElseIf (expressionId = 27) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr27Get
        ElseIf (expressionId = 28) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr28Get
        ElseIf (expressionId = 29) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr29Get
        ElseIf (expressionId = 30) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr30Get
        ElseIf (expressionId = 31) Then
            ' Ids 31, 33 and 36 each return an Int32 location from class 6, and read-only ids sit
            ' between them. The same arrangement recurs with class 8 at 44, 46 and 49 and with
            ' class 10 at 57, 59 and 62.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6(locations, true)
            Return typedDataContext.GetLocation(Of System.Int32)(AddressOf typedDataContext.ValueType___Expr31Get, AddressOf typedDataContext.ValueType___Expr31Set)
        ElseIf (expressionId = 32) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr32Get
        ElseIf (expressionId = 33) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6(locations, true)
            Return typedDataContext.GetLocation(Of System.Int32)(AddressOf typedDataContext.ValueType___Expr33Get, AddressOf typedDataContext.ValueType___Expr33Set)
        ElseIf (expressionId = 34) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr34Get
        ElseIf (expressionId = 35) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr35Get
        ElseIf (expressionId = 36) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6(locations, true)
            Return typedDataContext.GetLocation(Of System.Int32)(AddressOf typedDataContext.ValueType___Expr36Get, AddressOf typedDataContext.ValueType___Expr36Set)
        ElseIf (expressionId = 37) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr37Get
        ElseIf (expressionId = 38) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr38Get
        ElseIf (expressionId = 39) Then
            ' Id 39 is the only id that uses class 7, and only its read-only variant. Changing
            ' this branch affects no other id.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext7_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr39Get
        ElseIf (expressionId = 40) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr40Get
        ElseIf (expressionId = 41) Then
            ' Id 41 is the first writable id on class 8; class 8 otherwise serves read-only values
            ' from id 40 through id 51.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8(locations, true)
            Return typedDataContext.GetLocation(Of UiPath.Core.BusinessRuleException)(AddressOf typedDataContext.ValueType___Expr41Get, AddressOf typedDataContext.ValueType___Expr41Set)
        ElseIf (expressionId = 42) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr42Get
        ElseIf (expressionId = 43) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr43Get
        ElseIf (expressionId = 44) Then
            ' Ids 44, 46 and 49 on class 8 each bind their own Int32 getter and setter pair.
            ' Writing through one of these locations leaves the members behind the other two
            ' untouched.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8(locations, true)
            Return typedDataContext.GetLocation(Of System.Int32)(AddressOf typedDataContext.ValueType___Expr44Get, AddressOf typedDataContext.ValueType___Expr44Set)
        ElseIf (expressionId = 45) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr45Get
        ElseIf (expressionId = 46) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8(locations, true)
            Return typedDataContext.GetLocation(Of System.Int32)(AddressOf typedDataContext.ValueType___Expr46Get, AddressOf typedDataContext.ValueType___Expr46Set)
        ElseIf (expressionId = 47) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr47Get
        ElseIf (expressionId = 48) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr48Get
        ElseIf (expressionId = 49) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8(locations, true)
            Return typedDataContext.GetLocation(Of System.Int32)(AddressOf typedDataContext.ValueType___Expr49Get, AddressOf typedDataContext.ValueType___Expr49Set)
        ElseIf (expressionId = 50) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr50Get
        ElseIf (expressionId = 51) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr51Get
        ElseIf (expressionId = 52) Then
            ' Ids 52 and 53 each open a new class, 9 and 10. Id 52 is the only one on class 9, and
            ' id 53 starts the class 10 run that lasts through id 64.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext9_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr52Get
        ElseIf (expressionId = 53) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr53Get
        ElseIf (expressionId = 54) Then
            ' Id 54 yields a location typed System.Exception, which is not a subtype of it. The
            ' same value type reappears at ids 73 and 89 on classes 14 and 15.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10(locations, true)
            Return typedDataContext.GetLocation(Of System.Exception)(AddressOf typedDataContext.ValueType___Expr54Get, AddressOf typedDataContext.ValueType___Expr54Set)
        ElseIf (expressionId = 55) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr55Get
        ElseIf (expressionId = 56) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr56Get
        ElseIf (expressionId = 57) Then
            ' Ids 57, 59 and 62 return Int32 locations from class 10 through their numbered
            ' delegate pairs. The read-only ids between them use the _ForReadOnly partner of that
            ' class.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10(locations, true)
            Return typedDataContext.GetLocation(Of System.Int32)(AddressOf typedDataContext.ValueType___Expr57Get, AddressOf typedDataContext.ValueType___Expr57Set)
        ElseIf (expressionId = 58) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr58Get
        ElseIf (expressionId = 59) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10(locations, true)
            Return typedDataContext.GetLocation(Of System.Int32)(AddressOf typedDataContext.ValueType___Expr59Get, AddressOf typedDataContext.ValueType___Expr59Set)
        ElseIf (expressionId = 60) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr60Get
        ElseIf (expressionId = 61) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr61Get
        ElseIf (expressionId = 62) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10(locations, true)
            Return typedDataContext.GetLocation(Of System.Int32)(AddressOf typedDataContext.ValueType___Expr62Get, AddressOf typedDataContext.ValueType___Expr62Set)
        ElseIf (expressionId = 63) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr63Get
        ElseIf (expressionId = 64) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr64Get
        ElseIf (expressionId = 65) Then
            ' Id 65 is the only id on class 11, and it is read-only.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext11_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr65Get
        ElseIf (expressionId = 66) Then
            ' Ids 66 through 68 return to the read-only variant of class 6, well after the first
            ' class 6 run ended at id 38. Class choice therefore cannot be assumed from the
            ' surrounding ids.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr66Get
        ElseIf (expressionId = 67) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr67Get
        ElseIf (expressionId = 68) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr68Get
        ElseIf (expressionId = 69) Then
            ' Ids 69 and 70 use class 12, and id 71 uses class 13, all in read-only form. No
            ' writable variant of either class is built anywhere in this method.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr69Get
        ElseIf (expressionId = 70) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr70Get
        ElseIf (expressionId = 71) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext13_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr71Get
        ElseIf (expressionId = 72) Then
            ' Id 72 starts the class 14 run, which continues through id 87 and then resumes at ids
            ' 90 through 92 after the class 15 pair at 88 and 89.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr72Get
        ElseIf (expressionId = 73) Then
            ' Id 73 is an Exception location on class 14. It has the same value type as ids 54 and
            ' 89 but uses its own getter and setter.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, true)
            Return typedDataContext.GetLocation(Of System.Exception)(AddressOf typedDataContext.ValueType___Expr73Get, AddressOf typedDataContext.ValueType___Expr73Set)
        ElseIf (expressionId = 74) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr74Get
        ElseIf (expressionId = 75) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr75Get
        ElseIf (expressionId = 76) Then
            ' The location for id 76 is typed Object, so its setter accepts any value and the
            ' returned location carries no narrower type for callers to rely on.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, true)
            Return typedDataContext.GetLocation(Of System.Object)(AddressOf typedDataContext.ValueType___Expr76Get, AddressOf typedDataContext.ValueType___Expr76Set)
        ElseIf (expressionId = 77) Then
            ' The type argument is the full closed type Dictionary(Of String, Object). The
            ' delegate pair for id 77 has to use exactly that type for GetLocation to accept it.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, true)
            Return typedDataContext.GetLocation(Of System.Collections.Generic.Dictionary(Of System.String, Object))(AddressOf typedDataContext.ValueType___Expr77Get, AddressOf typedDataContext.ValueType___Expr77Set)
        ElseIf (expressionId = 78) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr78Get
        ElseIf (expressionId = 79) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr79Get
        ElseIf (expressionId = 80) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr80Get
        ElseIf (expressionId = 81) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr81Get
        ElseIf (expressionId = 82) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr82Get
        ElseIf (expressionId = 83) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr83Get
        ElseIf (expressionId = 84) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr84Get
        ElseIf (expressionId = 85) Then
            ' Ids 85 and 86 both yield UiPath.Core.Browser locations from class 14. They are
            ' distinct branches with distinct delegate pairs, so each reaches separate members.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, true)
            Return typedDataContext.GetLocation(Of UiPath.Core.Browser)(AddressOf typedDataContext.ValueType___Expr85Get, AddressOf typedDataContext.ValueType___Expr85Set)
        ElseIf (expressionId = 86) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, true)
            Return typedDataContext.GetLocation(Of UiPath.Core.Browser)(AddressOf typedDataContext.ValueType___Expr86Get, AddressOf typedDataContext.ValueType___Expr86Set)
        ElseIf (expressionId = 87) Then
            ' The location for id 87 is typed as a DataRow array. A write through it replaces the
            ' whole array reference handled by ValueType___Expr87Set, not individual rows.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14(locations, true)
            Return typedDataContext.GetLocation(Of System.Data.DataRow())(AddressOf typedDataContext.ValueType___Expr87Get, AddressOf typedDataContext.ValueType___Expr87Set)
        ElseIf (expressionId = 88) Then
            ' Class 15 serves exactly two ids: 88 as a read-only value and 89 as a writable
            ' Exception location.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr88Get
        ElseIf (expressionId = 89) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext15(locations, true)
            Return typedDataContext.GetLocation(Of System.Exception)(AddressOf typedDataContext.ValueType___Expr89Get, AddressOf typedDataContext.ValueType___Expr89Set)
        ElseIf (expressionId = 90) Then
            ' Ids 90 through 92 go back to the read-only variant of class 14. The last id that is
            ' handled is 92, so 93 and above reach the Else branch.
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr90Get
        ElseIf (expressionId = 91) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr91Get
        ElseIf (expressionId = 92) Then
            Dim typedDataContext As New Namespace_21d4.Main_Expressions.Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return typedDataContext.ValueType___Expr92Get
        Else
            ' An unknown id and a read-only expression whose value is Nothing produce the same
            ' result, so the return value alone does not show whether the id was recognised.
            Return Nothing
        End If
    End Function
    
    ''' <summary>
    ''' The body throws before doing anything, so the ByRef expressionId is never assigned. The same
    ''' NotSupportedException results for every argument, including Nothing for expressionText or
    ''' locations and either value of isReference.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
        ' Only the typed overload is supported. Calling this one always throws.
        Throw New System.NotSupportedException
    End Function
End Class
