' Maps a numeric expression id to one compiled expression and evaluates it against the caller's
' list of locations. Each call builds a fresh data context over that list, so the method keeps no
' state between calls. Branches on a writable context pass its numbered getter and setter to
' GetLocation(Of T) and return the result. Branches on a _ForReadOnly context return the value of
' its numbered getter. Id, context class and member number must stay in step, because expression N
' always uses the ValueType___ExprN members of the context its branch builds, and an id with no
' branch yields Nothing.
Option Strict Off
Option Explicit On
Option Infer Off

Partial Public Class Main_Expressions
    Implements System.Activities.XamlIntegration.ICompiledExpressionRoot
    
    ''' <summary>
    ''' Browsable(false) and EditorBrowsable(Never) keep this member out of designer property grids
    ''' and IntelliSense. Callers reach it through the ICompiledExpressionRoot.InvokeExpression
    ''' member named in its Implements clause. The Object return type lets one signature carry both
    ''' GetLocation results and plain values of any type.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow","6.0.0.0"),  _
     System.ComponentModel.BrowsableAttribute(false),  _
     System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
        ' Each ElseIf tests the id once, counting up from 0, so id 91 matches on the 92nd
        ' comparison and an id with no branch reaches Else after all 92. Every id from 0 to 91
        ' appears exactly once, so reordering the branches would change only how many comparisons
        ' run, not which branch runs.
        If (expressionId = 0) Then
            ' Expressions 0 to 14 all build a context 4 class, either writable or _ForReadOnly.
            ' The locations list goes to the constructor unchanged, and the second argument is
            ' True in every branch of this method.
            Dim dataContext as Main_Expressions_TypedDataContext4 = new Main_Expressions_TypedDataContext4(locations, true)
            ' AddressOf binds Expr0Get and Expr0Set to the dataContext instance just built, so
            ' both act on this call's locations. The type argument Boolean names the value type
            ' the pair works with.
            Return dataContext.GetLocation(Of Boolean)(AddressOf dataContext.ValueType___Expr0Get, AddressOf dataContext.ValueType___Expr0Set)
        ElseIf (expressionId = 1) Then
            ' Read-only branches build the _ForReadOnly variant of the same numbered context and
            ' hand back the getter's result itself rather than a getter and setter pair. A value
            ' type result is boxed into the Object return value.
            Dim dataContext as Main_Expressions_TypedDataContext4_ForReadOnly = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            ' The getter runs during this call, so the value reflects the locations as passed now.
            ' Asking for id 1 again builds a new context and evaluates again.
            Return dataContext.ValueType___Expr1Get
        ElseIf (expressionId = 2) Then
            ' Ids 1, 2 and 3 each read from context 4's _ForReadOnly class through one numbered
            ' getter of their own, and they share no work.
            Dim dataContext as Main_Expressions_TypedDataContext4_ForReadOnly = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr2Get
        ElseIf (expressionId = 3) Then
            Dim dataContext as Main_Expressions_TypedDataContext4_ForReadOnly = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr3Get
        ElseIf (expressionId = 4) Then
            Dim dataContext as Main_Expressions_TypedDataContext4 = new Main_Expressions_TypedDataContext4(locations, true)
            ' Context 4's writable branches use five different type arguments: Boolean, DataRow,
            ' String, DataTable and Integer. Each GetLocation call names the one for its own pair.
            Return dataContext.GetLocation(Of System.Data.DataRow)(AddressOf dataContext.ValueType___Expr4Get, AddressOf dataContext.ValueType___Expr4Set)
        ElseIf (expressionId = 5) Then
            Dim dataContext as Main_Expressions_TypedDataContext4 = new Main_Expressions_TypedDataContext4(locations, true)
            ' Expressions 5, 6 and 7 all pass String pairs on context 4, but each binds its own
            ' numbered members. Changing the id in one branch without changing its member names
            ' would pair that id with another expression's getter and setter.
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr5Get, AddressOf dataContext.ValueType___Expr5Set)
        ElseIf (expressionId = 6) Then
            Dim dataContext as Main_Expressions_TypedDataContext4 = new Main_Expressions_TypedDataContext4(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr6Get, AddressOf dataContext.ValueType___Expr6Set)
        ElseIf (expressionId = 7) Then
            Dim dataContext as Main_Expressions_TypedDataContext4 = new Main_Expressions_TypedDataContext4(locations, true)
            Return dataContext.GetLocation(Of String)(AddressOf dataContext.ValueType___Expr7Get, AddressOf dataContext.ValueType___Expr7Set)
        ElseIf (expressionId = 8) Then
            Dim dataContext as Main_Expressions_TypedDataContext4 = new Main_Expressions_TypedDataContext4(locations, true)
            ' Expression 8 is the only DataTable target among ids 0 to 14. DataTable appears again
            ' at id 78 on context 14.
            Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr8Get, AddressOf dataContext.ValueType___Expr8Set)
        ElseIf (expressionId = 9) Then
            Dim dataContext as Main_Expressions_TypedDataContext4_ForReadOnly = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr9Get
        ElseIf (expressionId = 10) Then
            Dim dataContext as Main_Expressions_TypedDataContext4 = new Main_Expressions_TypedDataContext4(locations, true)
            ' Id 10 binds a second DataRow pair on context 4, separate from id 4's pair even
            ' though both use the same type argument.
            Return dataContext.GetLocation(Of System.Data.DataRow)(AddressOf dataContext.ValueType___Expr10Get, AddressOf dataContext.ValueType___Expr10Set)
        ElseIf (expressionId = 11) Then
            ' Ids 11 to 13 are read-only reads on context 4, placed between the writable ids 10
            ' and 14.
            Dim dataContext as Main_Expressions_TypedDataContext4_ForReadOnly = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr11Get
        ElseIf (expressionId = 12) Then
            Dim dataContext as Main_Expressions_TypedDataContext4_ForReadOnly = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr12Get
        ElseIf (expressionId = 13) Then
            Dim dataContext as Main_Expressions_TypedDataContext4_ForReadOnly = new Main_Expressions_TypedDataContext4_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr13Get
        ElseIf (expressionId = 14) Then
            Dim dataContext as Main_Expressions_TypedDataContext4 = new Main_Expressions_TypedDataContext4(locations, true)
            ' Worked trace: id 14 fails the fourteen tests for 0 to 13, matches here, builds a
            ' context 4 object and returns GetLocation(Of Integer) over Expr14Get and Expr14Set.
            ' It is the last id that context 4 serves.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr14Get, AddressOf dataContext.ValueType___Expr14Set)
        ElseIf (expressionId = 15) Then
            ' Ids 15 to 17 move to context 5. Ids 15 and 16 read through its _ForReadOnly class
            ' and 17 through the writable class, and each is built from the same locations list
            ' that every branch receives.
            Dim dataContext as Main_Expressions_TypedDataContext5_ForReadOnly = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr15Get
        ElseIf (expressionId = 16) Then
            Dim dataContext as Main_Expressions_TypedDataContext5_ForReadOnly = new Main_Expressions_TypedDataContext5_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr16Get
        ElseIf (expressionId = 17) Then
            Dim dataContext as Main_Expressions_TypedDataContext5 = new Main_Expressions_TypedDataContext5(locations, true)
            ' Id 17 is context 5's only writable branch, and it is again a DataRow pair.
            Return dataContext.GetLocation(Of System.Data.DataRow)(AddressOf dataContext.ValueType___Expr17Get, AddressOf dataContext.ValueType___Expr17Set)
        ElseIf (expressionId = 18) Then
            ' Context 3 serves ids 18 to 21 even though contexts 4 and 5 come first, so a context
            ' number gives no order for ids. All four of these branches are read-only.
            Dim dataContext as Main_Expressions_TypedDataContext3_ForReadOnly = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr18Get
        ElseIf (expressionId = 19) Then
            Dim dataContext as Main_Expressions_TypedDataContext3_ForReadOnly = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr19Get
        ElseIf (expressionId = 20) Then
            Dim dataContext as Main_Expressions_TypedDataContext3_ForReadOnly = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr20Get
        ElseIf (expressionId = 21) Then
            Dim dataContext as Main_Expressions_TypedDataContext3_ForReadOnly = new Main_Expressions_TypedDataContext3_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr21Get
        ElseIf (expressionId = 22) Then
            ' Context 6 starts at id 22 and serves every id through 36, mixing read-only and
            ' writable branches.
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr22Get
        ElseIf (expressionId = 23) Then
            Dim dataContext as Main_Expressions_TypedDataContext6 = new Main_Expressions_TypedDataContext6(locations, true)
            ' Id 23 names UiPath.Core.BusinessRuleException as the type argument, so this pair
            ' works with that exception type. Id 39 repeats the same type on context 8.
            Return dataContext.GetLocation(Of UiPath.Core.BusinessRuleException)(AddressOf dataContext.ValueType___Expr23Get, AddressOf dataContext.ValueType___Expr23Set)
        ElseIf (expressionId = 24) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr24Get
        ElseIf (expressionId = 25) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr25Get
        ElseIf (expressionId = 26) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr26Get
        ElseIf (expressionId = 27) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr27Get
        ElseIf (expressionId = 28) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr28Get
        ElseIf (expressionId = 29) Then
            Dim dataContext as Main_Expressions_TypedDataContext6 = new Main_Expressions_TypedDataContext6(locations, true)
            ' Ids 29, 31 and 34 are the Integer pairs on context 6, with read-only ids between
            ' them. Writable and read-only branches on one context can therefore interleave
            ' freely.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr29Get, AddressOf dataContext.ValueType___Expr29Set)
        ElseIf (expressionId = 30) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr30Get
        ElseIf (expressionId = 31) Then
            Dim dataContext as Main_Expressions_TypedDataContext6 = new Main_Expressions_TypedDataContext6(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr31Get, AddressOf dataContext.ValueType___Expr31Set)
        ElseIf (expressionId = 32) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr32Get
        ElseIf (expressionId = 33) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr33Get
        ElseIf (expressionId = 34) Then
            Dim dataContext as Main_Expressions_TypedDataContext6 = new Main_Expressions_TypedDataContext6(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr34Get, AddressOf dataContext.ValueType___Expr34Set)
        ElseIf (expressionId = 35) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr35Get
        ElseIf (expressionId = 36) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr36Get
        ElseIf (expressionId = 37) Then
            ' Context 7 serves only id 37, a single read-only value.
            Dim dataContext as Main_Expressions_TypedDataContext7_ForReadOnly = new Main_Expressions_TypedDataContext7_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr37Get
        ElseIf (expressionId = 38) Then
            ' Context 8 serves ids 38 to 49. Its writable branches are 39 with
            ' BusinessRuleException and 42, 44 and 47 with Integer.
            Dim dataContext as Main_Expressions_TypedDataContext8_ForReadOnly = new Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr38Get
        ElseIf (expressionId = 39) Then
            Dim dataContext as Main_Expressions_TypedDataContext8 = new Main_Expressions_TypedDataContext8(locations, true)
            Return dataContext.GetLocation(Of UiPath.Core.BusinessRuleException)(AddressOf dataContext.ValueType___Expr39Get, AddressOf dataContext.ValueType___Expr39Set)
        ElseIf (expressionId = 40) Then
            Dim dataContext as Main_Expressions_TypedDataContext8_ForReadOnly = new Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr40Get
        ElseIf (expressionId = 41) Then
            Dim dataContext as Main_Expressions_TypedDataContext8_ForReadOnly = new Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr41Get
        ElseIf (expressionId = 42) Then
            Dim dataContext as Main_Expressions_TypedDataContext8 = new Main_Expressions_TypedDataContext8(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr42Get, AddressOf dataContext.ValueType___Expr42Set)
        ElseIf (expressionId = 43) Then
            Dim dataContext as Main_Expressions_TypedDataContext8_ForReadOnly = new Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr43Get
        ElseIf (expressionId = 44) Then
            Dim dataContext as Main_Expressions_TypedDataContext8 = new Main_Expressions_TypedDataContext8(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr44Get, AddressOf dataContext.ValueType___Expr44Set)
        ElseIf (expressionId = 45) Then
            Dim dataContext as Main_Expressions_TypedDataContext8_ForReadOnly = new Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            ' Ids 45 and 46, like 48 and 49 below, only read values on context 8.
            Return dataContext.ValueType___Expr45Get
        ElseIf (expressionId = 46) Then
            Dim dataContext as Main_Expressions_TypedDataContext8_ForReadOnly = new Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr46Get
        ElseIf (expressionId = 47) Then
            Dim dataContext as Main_Expressions_TypedDataContext8 = new Main_Expressions_TypedDataContext8(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr47Get, AddressOf dataContext.ValueType___Expr47Set)
        ElseIf (expressionId = 48) Then
            Dim dataContext as Main_Expressions_TypedDataContext8_ForReadOnly = new Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr48Get
        ElseIf (expressionId = 49) Then
            Dim dataContext as Main_Expressions_TypedDataContext8_ForReadOnly = new Main_Expressions_TypedDataContext8_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr49Get
        ElseIf (expressionId = 50) Then
            ' Context 9 serves only id 50, which is read-only.
            Dim dataContext as Main_Expressions_TypedDataContext9_ForReadOnly = new Main_Expressions_TypedDataContext9_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr50Get
        ElseIf (expressionId = 51) Then
            ' Context 10 serves ids 51 to 62 and repeats context 8's layout for 38 to 49, shifted
            ' by 13. There is one exception pair in second place, then Integer pairs at the same
            ' offsets, 55, 57 and 60 against 42, 44 and 47.
            Dim dataContext as Main_Expressions_TypedDataContext10_ForReadOnly = new Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr51Get
        ElseIf (expressionId = 52) Then
            Dim dataContext as Main_Expressions_TypedDataContext10 = new Main_Expressions_TypedDataContext10(locations, true)
            ' Id 52 binds a System.Exception pair rather than the BusinessRuleException used by
            ' ids 23 and 39. Ids 71 and 88 use System.Exception again, on contexts 14 and 15.
            Return dataContext.GetLocation(Of System.Exception)(AddressOf dataContext.ValueType___Expr52Get, AddressOf dataContext.ValueType___Expr52Set)
        ElseIf (expressionId = 53) Then
            Dim dataContext as Main_Expressions_TypedDataContext10_ForReadOnly = new Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr53Get
        ElseIf (expressionId = 54) Then
            Dim dataContext as Main_Expressions_TypedDataContext10_ForReadOnly = new Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr54Get
        ElseIf (expressionId = 55) Then
            Dim dataContext as Main_Expressions_TypedDataContext10 = new Main_Expressions_TypedDataContext10(locations, true)
            ' Ids 55, 57 and 60 are the Integer pairs on context 10, spaced two and then three
            ' apart, just like the Integer pairs on contexts 6 and 8.
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr55Get, AddressOf dataContext.ValueType___Expr55Set)
        ElseIf (expressionId = 56) Then
            Dim dataContext as Main_Expressions_TypedDataContext10_ForReadOnly = new Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr56Get
        ElseIf (expressionId = 57) Then
            Dim dataContext as Main_Expressions_TypedDataContext10 = new Main_Expressions_TypedDataContext10(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr57Get, AddressOf dataContext.ValueType___Expr57Set)
        ElseIf (expressionId = 58) Then
            Dim dataContext as Main_Expressions_TypedDataContext10_ForReadOnly = new Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr58Get
        ElseIf (expressionId = 59) Then
            Dim dataContext as Main_Expressions_TypedDataContext10_ForReadOnly = new Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr59Get
        ElseIf (expressionId = 60) Then
            Dim dataContext as Main_Expressions_TypedDataContext10 = new Main_Expressions_TypedDataContext10(locations, true)
            Return dataContext.GetLocation(Of Integer)(AddressOf dataContext.ValueType___Expr60Get, AddressOf dataContext.ValueType___Expr60Set)
        ElseIf (expressionId = 61) Then
            Dim dataContext as Main_Expressions_TypedDataContext10_ForReadOnly = new Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr61Get
        ElseIf (expressionId = 62) Then
            Dim dataContext as Main_Expressions_TypedDataContext10_ForReadOnly = new Main_Expressions_TypedDataContext10_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr62Get
        ElseIf (expressionId = 63) Then
            ' Context 11 serves only id 63, which is read-only.
            Dim dataContext as Main_Expressions_TypedDataContext11_ForReadOnly = new Main_Expressions_TypedDataContext11_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr63Get
        ElseIf (expressionId = 64) Then
            ' Expressions 64 to 66 use context 6 again after contexts 7 to 11. Grouping by number
            ' does not mean grouping by context.
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            ' Ids 64, 65 and 66 read through the same context 6 _ForReadOnly class that serves the
            ' read-only ids between 22 and 36, and none of them needs a writable branch.
            Return dataContext.ValueType___Expr64Get
        ElseIf (expressionId = 65) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr65Get
        ElseIf (expressionId = 66) Then
            Dim dataContext as Main_Expressions_TypedDataContext6_ForReadOnly = new Main_Expressions_TypedDataContext6_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr66Get
        ElseIf (expressionId = 67) Then
            ' Context 12 serves ids 67 and 68, both read-only.
            Dim dataContext as Main_Expressions_TypedDataContext12_ForReadOnly = new Main_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr67Get
        ElseIf (expressionId = 68) Then
            Dim dataContext as Main_Expressions_TypedDataContext12_ForReadOnly = new Main_Expressions_TypedDataContext12_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr68Get
        ElseIf (expressionId = 69) Then
            ' Context 13 serves only id 69, which is read-only.
            Dim dataContext as Main_Expressions_TypedDataContext13_ForReadOnly = new Main_Expressions_TypedDataContext13_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr69Get
        ElseIf (expressionId = 70) Then
            ' Context 14 serves ids 70 to 86 and again 89 to 91, with context 15's two ids in
            ' between. Its writable branches use five type arguments: Exception, Object,
            ' Dictionary(Of String, Object), DataTable and an array of DataRow.
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr70Get
        ElseIf (expressionId = 71) Then
            Dim dataContext as Main_Expressions_TypedDataContext14 = new Main_Expressions_TypedDataContext14(locations, true)
            Return dataContext.GetLocation(Of System.Exception)(AddressOf dataContext.ValueType___Expr71Get, AddressOf dataContext.ValueType___Expr71Set)
        ElseIf (expressionId = 72) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr72Get
        ElseIf (expressionId = 73) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr73Get
        ElseIf (expressionId = 74) Then
            Dim dataContext as Main_Expressions_TypedDataContext14 = new Main_Expressions_TypedDataContext14(locations, true)
            ' With Object as the type argument, the pair is declared for values of any type, and
            ' value types are boxed when they pass through it.
            Return dataContext.GetLocation(Of Object)(AddressOf dataContext.ValueType___Expr74Get, AddressOf dataContext.ValueType___Expr74Set)
        ElseIf (expressionId = 75) Then
            Dim dataContext as Main_Expressions_TypedDataContext14 = new Main_Expressions_TypedDataContext14(locations, true)
            ' Id 75 uses a Dictionary(Of String, Object) pair, the only generic collection type
            ' argument in this method.
            Return dataContext.GetLocation(Of System.Collections.Generic.Dictionary(Of String, Object))(AddressOf dataContext.ValueType___Expr75Get, AddressOf dataContext.ValueType___Expr75Set)
        ElseIf (expressionId = 76) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr76Get
        ElseIf (expressionId = 77) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr77Get
        ElseIf (expressionId = 78) Then
            Dim dataContext as Main_Expressions_TypedDataContext14 = new Main_Expressions_TypedDataContext14(locations, true)
            ' Id 78 binds a DataTable pair on context 14, the second DataTable target after id 8.
            Return dataContext.GetLocation(Of System.Data.DataTable)(AddressOf dataContext.ValueType___Expr78Get, AddressOf dataContext.ValueType___Expr78Set)
        ElseIf (expressionId = 79) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr79Get
        ElseIf (expressionId = 80) Then
            Dim dataContext as Main_Expressions_TypedDataContext14 = new Main_Expressions_TypedDataContext14(locations, true)
            ' Id 80 uses an array of DataRow as its type argument, unlike the single-row pairs of
            ' ids 4, 10 and 17.
            Return dataContext.GetLocation(Of System.Data.DataRow())(AddressOf dataContext.ValueType___Expr80Get, AddressOf dataContext.ValueType___Expr80Set)
        ElseIf (expressionId = 81) Then
            ' Ids 81 to 86 are six read-only branches in a row on context 14.
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr81Get
        ElseIf (expressionId = 82) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr82Get
        ElseIf (expressionId = 83) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr83Get
        ElseIf (expressionId = 84) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr84Get
        ElseIf (expressionId = 85) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr85Get
        ElseIf (expressionId = 86) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr86Get
        ElseIf (expressionId = 87) Then
            ' Context 15 serves only ids 87 and 88, and id 87 is read-only.
            Dim dataContext as Main_Expressions_TypedDataContext15_ForReadOnly = new Main_Expressions_TypedDataContext15_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr87Get
        ElseIf (expressionId = 88) Then
            Dim dataContext as Main_Expressions_TypedDataContext15 = new Main_Expressions_TypedDataContext15(locations, true)
            ' Id 88 binds a System.Exception pair on context 15, the same type as ids 52 and 71.
            Return dataContext.GetLocation(Of System.Exception)(AddressOf dataContext.ValueType___Expr88Get, AddressOf dataContext.ValueType___Expr88Set)
        ElseIf (expressionId = 89) Then
            ' Ids 89 to 91 return to context 14's _ForReadOnly class after context 15, so one
            ' context class can serve ids that are not adjacent.
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr89Get
        ElseIf (expressionId = 90) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr90Get
        ElseIf (expressionId = 91) Then
            Dim dataContext as Main_Expressions_TypedDataContext14_ForReadOnly = new Main_Expressions_TypedDataContext14_ForReadOnly(locations, true)
            Return dataContext.ValueType___Expr91Get
        Else
            ' Any id outside 0 to 91, including negative ids, gets Nothing instead of an
            ' exception. A caller that passes an unknown id therefore sees a null result, and this
            ' method raises no error.
            Return Nothing
        End If
    End Function
End Class
