' Decides, for a workflow expression, whether a precompiled form exists and which integer id names
' it. The request is described by its result type, its exact source text, whether it is read as a
' value or written as a reference, and the variables in scope. The single method walks a fixed
' list of If blocks from top to bottom and returns on the first full match, so list order decides
' the id when several entries could fit. Each entry needs exact type identity, exact text equality
' and a True result from a typed data context's Validate call over the locations. When nothing
' matches, the id is set to -1 and False is returned.
Option Strict Off
Imports System
Imports System.Collections
Imports System.Collections.Generic
Imports System.Data
Imports System.Windows.Forms
Imports UiPath.Core
Imports UiPath.Core.Activities
Imports System.Activities
Imports System.Activities.Expressions
Imports System.Activities.Statements
Imports System.Activities.XamlIntegration

Imports Microsoft.VisualBasic


Partial Public Class Main_Expressions
    Implements ICompiledExpressionRoot
    
    ''' <summary>
    ''' Implements CanExecuteExpression of System.Activities' ICompiledExpressionRoot, and the id
    ''' written back is the key the workflow runtime uses later to pick the precompiled expression.
    ''' The Browsable and EditorBrowsable attributes keep the member out of designer property lists
    ''' and IntelliSense. expressionId is ByRef and is set on every return path: a matched id from 0
    ''' to 92, or -1.
    ''' </summary>
    <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>  _
    <System.ComponentModel.BrowsableAttribute(false)>  _
    <System.ComponentModel.EditorBrowsableAttribute(System.ComponentModel.EditorBrowsableState.Never)>  _
    Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements ICompiledExpressionRoot.CanExecuteExpression
        ' Each test is chained with AndAlso, so the flag and type checks short-circuit before the
        ' string compare and the Validate call. Validate therefore runs only for candidates whose
        ' flag, type and text already match. Here isReference is True, so ShouldStop as a writable
        ' location maps to 0, while the same text read as a value maps to 1 just below.
        If (((isReference AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "ShouldStop")) _
                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0)) Then
            expressionId = 0
            return true
        End If
        ' Across the whole list, every reference entry validates against a plain TypedDataContextN
        ' class and every value entry against its _ForReadOnly counterpart. A new entry keeps that
        ' pairing.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "ShouldStop")) _
                    AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 1
            return true
        End If
        ' The doubled quotes make the expression text a VB string literal, so the incoming text
        ' must include the surrounding quote characters, and the same words without quotes do not
        ' match. Type is compared with Is, which tests exact identity rather than assignability,
        ' so the request must be typed Object and not String.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = """Stop process requested.""")) _
                    AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 2
            return true
        End If
        ' The single trailing space in "Nothing " is part of the exact text, so a bare "Nothing"
        ' falls through to other entries or to -1. Every DataRow null-literal entry in the list
        ' uses this one-space form.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Data.DataRow))) _
                    AndAlso (expressionText = "Nothing ")) _
                    AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 3
            return true
        End If
        ' TransactionItem as a writable DataRow location in context 4. The same text appears as a
        ' reference for context 5 (id 17) and as a read value for context 6 (id 28). Which id is
        ' returned depends on which context's Validate accepts the locations first in list order.
        If (((isReference AndAlso (type Is GetType(System.Data.DataRow))) _
                    AndAlso (expressionText = "TransactionItem")) _
                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0)) Then
            expressionId = 4
            return true
        End If
        ' Three String transaction fields are exposed as assignable locations in context 4 (ids 5,
        ' 6 and 7). In contexts 6, 8 and 10 the same names appear only as read values.
        If (((isReference AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionField2")) _
                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0)) Then
            expressionId = 5
            return true
        End If
        If (((isReference AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionField1")) _
                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0)) Then
            expressionId = 6
            return true
        End If
        If (((isReference AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionID")) _
                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0)) Then
            expressionId = 7
            return true
        End If
        ' dt_TransactionData is a DataTable reference here (id 8) and a read value in context 14
        ' (id 83). The type test needs exactly System.Data.DataTable, so a request typed as Object
        ' does not match.
        If (((isReference AndAlso (type Is GetType(System.Data.DataTable))) _
                    AndAlso (expressionText = "dt_TransactionData")) _
                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0)) Then
            expressionId = 8
            return true
        End If
        ' GetType(DataRow()) is the one-dimensional DataRow array type, which is distinct from
        ' DataRow, so WIList requested as a single row does not match. The writable form is id 87
        ' under context 14.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Data.DataRow()))) _
                    AndAlso (expressionText = "WIList")) _
                    AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 9
            return true
        End If
        If (((isReference AndAlso (type Is GetType(System.Data.DataRow))) _
                    AndAlso (expressionText = "TransactionItem")) _
                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0)) Then
            expressionId = 10
            return true
        End If
        ' Read form of TransactionNumber in context 4; the writable form for the same context is
        ' id 14. When type, text and locations are identical, the isReference flag alone decides
        ' between them.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "TransactionNumber")) _
                    AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 11
            return true
        End If
        ' Config is matched only as the exact type Dictionary(Of String, Object), so a request
        ' typed as IDictionary or Dictionary(Of String, String) does not match. Read-only Config
        ' entries recur for contexts 6, 8, 10 and 14, and the one writable entry is id 77.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Collections.Generic.Dictionary(Of String, Object)))) _
                    AndAlso (expressionText = "Config")) _
                    AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 12
            return true
        End If
        ' A computed sum is not an assignable location, so this text exists only in value form.
        ' Traced: TransactionNumber = 4 gives 5, an Integer, which matches the required type
        ' exactly.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "TransactionNumber + 1")) _
                    AndAlso Main_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 13
            return true
        End If
        ' Writable TransactionNumber for context 4. If context 4 rejects the locations, a
        ' reference request for this text goes on to ids 36, 49 and 62 for contexts 6, 8 and 10,
        ' in that order, before falling to -1.
        If (((isReference AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "TransactionNumber")) _
                    AndAlso Main_Expressions_TypedDataContext4.Validate(locations, true, 0)) Then
            expressionId = 14
            return true
        End If
        ' The & _ continuation only splits the source line; the two literals join into one string
        ' before the comparison, so the break inside the word has no effect on matching. Read as
        ' VB, + joins a config prefix, the transaction number, ". ", the exception message, " at
        ' Source: " and the source. Ids 15 to 17 are the only entries checked against context 5.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = "Config(""LogMessage_GetTransactionDataError"").ToString+TransactionNumber.ToString+"". ""+E"& _ 
                    "xception.Message+"" at Source: ""+Exception.Source")) _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 15
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Data.DataRow))) _
                    AndAlso (expressionText = "Nothing ")) _
                    AndAlso Main_Expressions_TypedDataContext5_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 16
            return true
        End If
        If (((isReference AndAlso (type Is GetType(System.Data.DataRow))) _
                    AndAlso (expressionText = "TransactionItem")) _
                    AndAlso Main_Expressions_TypedDataContext5.Validate(locations, true, 0)) Then
            expressionId = 17
            return true
        End If
        ' Context 3 holds two complementary Boolean tests on TransactionItem: IsNot Nothing here
        ' and Is Nothing at id 20. The spelling and spacing of Is and IsNot must match the
        ' incoming text character for character.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "TransactionItem IsNot Nothing")) _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 18
            return true
        End If
        ' No separator is inserted between the config text and the number. If the entry's ToString
        ' gives "Item " and TransactionNumber is 3, the result reads "Item 3"; without that
        ' trailing space it would read "Item3".
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = "Config(""LogMessage_GetTransactionData"").ToString+TransactionNumber.ToString")) _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 19
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "TransactionItem Is Nothing")) _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 20
            return true
        End If
        ' Another quoted literal typed Object, so it matches only when the incoming text carries
        ' its outer quote characters.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = """Process finished due to no more transaction data""")) _
                    AndAlso Main_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 21
            return true
        End If
        ' This entry has two trailing spaces, the DataRow entries have one, and the
        ' System.Exception entries at 32, 45 and 72 have none. The space count is part of the
        ' exact text, so editing it redirects the match.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(UiPath.Core.BusinessRuleException))) _
                    AndAlso (expressionText = "Nothing  ")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 22
            return true
        End If
        If (((isReference AndAlso (type Is GetType(UiPath.Core.BusinessRuleException))) _
                    AndAlso (expressionText = "BusinessException")) _
                    AndAlso Main_Expressions_TypedDataContext6.Validate(locations, true, 0)) Then
            expressionId = 23
            return true
        End If
        ' Convert.ToInt32 parses the String TransactionID, for example "42" to 42. The match
        ' itself checks only the Integer type and the exact text, never the value.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "Convert.ToInt32(TransactionID)")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 24
            return true
        End If
        ' Two Browser variables are read in context 6 (ids 25 and 26) and written in context 14
        ' (ids 85 and 86). The requested type must be exactly UiPath.Core.Browser.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(UiPath.Core.Browser))) _
                    AndAlso (expressionText = "SHABrowser")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 25
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(UiPath.Core.Browser))) _
                    AndAlso (expressionText = "AcmeBrowser")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 26
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Collections.Generic.Dictionary(Of String, Object)))) _
                    AndAlso (expressionText = "Config")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 27
            return true
        End If
        ' Read form of TransactionItem in context 6, typed DataRow; its reference forms are in
        ' contexts 4 and 5.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Data.DataRow))) _
                    AndAlso (expressionText = "TransactionItem")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 28
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionField2")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 29
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionField1")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 30
            return true
        End If
        ' RetryNumber and ConsecutiveSystemExceptions are matched on their own only as writable
        ' Integer locations: here, at 44 and 57, and at 33, 46 and 59. ConsecutiveSystemExceptions
        ' is read only inside the longer expressions 80 and 81.
        If (((isReference AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "RetryNumber")) _
                    AndAlso Main_Expressions_TypedDataContext6.Validate(locations, true, 0)) Then
            expressionId = 31
            return true
        End If
        ' The System.Exception null literal has no trailing space. It differs from the
        ' BusinessRuleException literal in both spacing and type, and either difference alone
        ' prevents a match.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Exception))) _
                    AndAlso (expressionText = "Nothing")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 32
            return true
        End If
        If (((isReference AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "ConsecutiveSystemExceptions")) _
                    AndAlso Main_Expressions_TypedDataContext6.Validate(locations, true, 0)) Then
            expressionId = 33
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Collections.Generic.Dictionary(Of String, Object)))) _
                    AndAlso (expressionText = "Config")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 34
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Data.DataRow))) _
                    AndAlso (expressionText = "Nothing ")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 35
            return true
        End If
        If (((isReference AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "TransactionNumber")) _
                    AndAlso Main_Expressions_TypedDataContext6.Validate(locations, true, 0)) Then
            expressionId = 36
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionID")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 37
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(UiPath.Core.BusinessRuleException))) _
                    AndAlso (expressionText = "Nothing  ")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 38
            return true
        End If
        ' The same message text appears again at ids 52 and 65, tied to contexts 7, 9 and 11. With
        ' identical flag, type and text, only Validate over the locations separates them, and the
        ' first accepting context in list order wins. VB ignores identifier case, so lowercase
        ' exception is the same variable as Exception. Under the default binary Option Compare,
        ' however, the string comparison is case-sensitive, so the text must stay exactly as
        ' written.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = """SetTransactionStatus.xaml failed: ""+exception.Message+"" at Source: ""+exception.Sou"& _ 
                    "rce")) _
                    AndAlso Main_Expressions_TypedDataContext7_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 39
            return true
        End If
        ' A trailing space separates entries again: "Exception " typed BusinessRuleException in
        ' context 8 is a different entry from "Exception" typed System.Exception at ids 53 and 88.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(UiPath.Core.BusinessRuleException))) _
                    AndAlso (expressionText = "Exception ")) _
                    AndAlso Main_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 40
            return true
        End If
        ' Context 8 (ids 40 to 51) repeats the context 6 set: the BusinessException reference, the
        ' fields, RetryNumber, Config, TransactionNumber and TransactionID. Context 10 (ids 53 to
        ' 64) does the same with SystemException in place of BusinessException.
        If (((isReference AndAlso (type Is GetType(UiPath.Core.BusinessRuleException))) _
                    AndAlso (expressionText = "BusinessException")) _
                    AndAlso Main_Expressions_TypedDataContext8.Validate(locations, true, 0)) Then
            expressionId = 41
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionField2")) _
                    AndAlso Main_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 42
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionField1")) _
                    AndAlso Main_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 43
            return true
        End If
        If (((isReference AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "RetryNumber")) _
                    AndAlso Main_Expressions_TypedDataContext8.Validate(locations, true, 0)) Then
            expressionId = 44
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Exception))) _
                    AndAlso (expressionText = "Nothing")) _
                    AndAlso Main_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 45
            return true
        End If
        If (((isReference AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "ConsecutiveSystemExceptions")) _
                    AndAlso Main_Expressions_TypedDataContext8.Validate(locations, true, 0)) Then
            expressionId = 46
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Collections.Generic.Dictionary(Of String, Object)))) _
                    AndAlso (expressionText = "Config")) _
                    AndAlso Main_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 47
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Data.DataRow))) _
                    AndAlso (expressionText = "Nothing ")) _
                    AndAlso Main_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 48
            return true
        End If
        If (((isReference AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "TransactionNumber")) _
                    AndAlso Main_Expressions_TypedDataContext8.Validate(locations, true, 0)) Then
            expressionId = 49
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionID")) _
                    AndAlso Main_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 50
            return true
        End If
        ' BusinessException as a read value exists only in context 8. Elsewhere it appears as a
        ' writable reference (ids 23 and 41) or inside the Boolean tests 67 and 68.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(UiPath.Core.BusinessRuleException))) _
                    AndAlso (expressionText = "BusinessException")) _
                    AndAlso Main_Expressions_TypedDataContext8_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 51
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = """SetTransactionStatus.xaml failed: ""+exception.Message+"" at Source: ""+exception.Sou"& _ 
                    "rce")) _
                    AndAlso Main_Expressions_TypedDataContext9_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 52
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Exception))) _
                    AndAlso (expressionText = "Exception")) _
                    AndAlso Main_Expressions_TypedDataContext10_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 53
            return true
        End If
        ' SystemException is written as a reference in contexts 10, 14 and 15 (ids 54, 73 and 89)
        ' and read on its own in contexts 10 and 12 (ids 58 and 70).
        If (((isReference AndAlso (type Is GetType(System.Exception))) _
                    AndAlso (expressionText = "SystemException")) _
                    AndAlso Main_Expressions_TypedDataContext10.Validate(locations, true, 0)) Then
            expressionId = 54
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionField2")) _
                    AndAlso Main_Expressions_TypedDataContext10_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 55
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionField1")) _
                    AndAlso Main_Expressions_TypedDataContext10_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 56
            return true
        End If
        If (((isReference AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "RetryNumber")) _
                    AndAlso Main_Expressions_TypedDataContext10.Validate(locations, true, 0)) Then
            expressionId = 57
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Exception))) _
                    AndAlso (expressionText = "SystemException")) _
                    AndAlso Main_Expressions_TypedDataContext10_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 58
            return true
        End If
        If (((isReference AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "ConsecutiveSystemExceptions")) _
                    AndAlso Main_Expressions_TypedDataContext10.Validate(locations, true, 0)) Then
            expressionId = 59
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Collections.Generic.Dictionary(Of String, Object)))) _
                    AndAlso (expressionText = "Config")) _
                    AndAlso Main_Expressions_TypedDataContext10_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 60
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Data.DataRow))) _
                    AndAlso (expressionText = "Nothing ")) _
                    AndAlso Main_Expressions_TypedDataContext10_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 61
            return true
        End If
        If (((isReference AndAlso (type Is GetType(Integer))) _
                    AndAlso (expressionText = "TransactionNumber")) _
                    AndAlso Main_Expressions_TypedDataContext10.Validate(locations, true, 0)) Then
            expressionId = 62
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "TransactionID")) _
                    AndAlso Main_Expressions_TypedDataContext10_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 63
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(UiPath.Core.BusinessRuleException))) _
                    AndAlso (expressionText = "Nothing  ")) _
                    AndAlso Main_Expressions_TypedDataContext10_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 64
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = """SetTransactionStatus.xaml failed: ""+exception.Message+"" at Source: ""+exception.Sou"& _ 
                    "rce")) _
                    AndAlso Main_Expressions_TypedDataContext11_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 65
            return true
        End If
        ' Branch tests over the two exception variables in context 6, each typed Boolean.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "SystemException IsNot Nothing")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 66
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "BusinessException IsNot Nothing")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 67
            return true
        End If
        ' VB's And evaluates both operands, but both are Is Nothing checks, so the result is the
        ' same as with AndAlso. Both variables Nothing gives True; either one set gives False.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "SystemException Is Nothing And BusinessException is Nothing")) _
                    AndAlso Main_Expressions_TypedDataContext6_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 68
            return true
        End If
        ' AndAlso and OrElse short-circuit. With SystemException Nothing the result is False and
        ' Config is never touched. With Config Nothing, OrElse yields True without indexing it, so
        ' the dictionary lookup runs only when Config exists. Convert.ToBoolean then turns the
        ' stored object into a Boolean, for example the string "True" into True.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "SystemException IsNot Nothing AndAlso (Config Is Nothing OrElse Convert.ToBoolean(Config("& _ 
                    """ShouldMarkJobAsFaulted"")))")) _
                    AndAlso Main_Expressions_TypedDataContext12_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 69
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Exception))) _
                    AndAlso (expressionText = "SystemException")) _
                    AndAlso Main_Expressions_TypedDataContext12_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 70
            return true
        End If
        ' The only entry validated against context 13; like the other messages, it is built with +
        ' from Exception.Message and Exception.Source.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = """Applications failed to close gracefully. ""+Exception.Message+"" at Source: ""+Excepti"& _ 
                    "on.Source")) _
                    AndAlso Main_Expressions_TypedDataContext13_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 71
            return true
        End If
        ' Context 14 covers ids 72 to 87 and 90 to 92, with context 15 (ids 88 and 89) between
        ' them. Contexts are therefore interleaved in list order rather than grouped.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Exception))) _
                    AndAlso (expressionText = "Nothing")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 72
            return true
        End If
        If (((isReference AndAlso (type Is GetType(System.Exception))) _
                    AndAlso (expressionText = "SystemException")) _
                    AndAlso Main_Expressions_TypedDataContext14.Validate(locations, true, 0)) Then
            expressionId = 73
            return true
        End If
        ' The lowercase is must arrive exactly so for a binary string match, even though VB treats
        ' Is and is alike when evaluating.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "Config is Nothing")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 74
            return true
        End If
        ' Reads the primary screen's bounds through Windows Forms, for example "The primary
        ' screen resolution is: 1920 x 1080".
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = """The primary screen resolution is: ""+Screen.PrimaryScreen.Bounds.Width.ToString+"" x ""+ S"& _ 
                    "creen.PrimaryScreen.Bounds.Height.ToString")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 75
            return true
        End If
        ' AssetValue is a writable Object location (id 76) and a read value (id 82), both in
        ' context 14. The request must be typed Object exactly, whatever the runtime type of the
        ' stored value.
        If (((isReference AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = "AssetValue")) _
                    AndAlso Main_Expressions_TypedDataContext14.Validate(locations, true, 0)) Then
            expressionId = 76
            return true
        End If
        ' The only writable Config entry; every other Config entry in the list is read-only.
        If (((isReference AndAlso (type Is GetType(System.Collections.Generic.Dictionary(Of String, Object)))) _
                    AndAlso (expressionText = "Config")) _
                    AndAlso Main_Expressions_TypedDataContext14.Validate(locations, true, 0)) Then
            expressionId = 77
            return true
        End If
        ' An array literal of two strings. The request must be typed String() exactly, and the
        ' text keeps its braces, quotes and the space after the comma.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(String()))) _
                    AndAlso (expressionText = "{""Settings"", ""Constants""}")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 78
            return true
        End If
        ' Typed String rather than Object, unlike the message texts, so the same text requested as
        ' Object does not match.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(String))) _
                    AndAlso (expressionText = "Config(""logF_BusinessProcessName"").ToString")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 79
            return true
        End If
        ' Read as VB, CInt converts the config value on both sides of AndAlso. A limit of 0 or
        ' less makes the first operand False, and the count comparison is then skipped. Traced: a
        ' limit of 3 with ConsecutiveSystemExceptions at 2 gives False, and at 3 gives True.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "Cint(Config(""MaxConsecutiveSystemExceptions""))>0 AndAlso ConsecutiveSystemExceptions>=Cint"& _ 
                    "(Config(""MaxConsecutiveSystemExceptions""))")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 80
            return true
        End If
        ' Builds a new Exception whose message ends with the next retry number. With
        ' ConsecutiveSystemExceptions at 2, (2+1).ToString appends "3". The parentheses make the
        ' Integer addition happen before the string concatenation.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Exception))) _
                    AndAlso (expressionText = "new Exception(Config(""ExceptionMessage_ConsecutiveErrors"").ToString + "" Consecutive retry n"& _ 
                    "umber: "" + (ConsecutiveSystemExceptions+1).ToString)")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 81
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = "AssetValue")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 82
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Data.DataTable))) _
                    AndAlso (expressionText = "dt_TransactionData")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 83
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Collections.Generic.Dictionary(Of String, Object)))) _
                    AndAlso (expressionText = "Config")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 84
            return true
        End If
        ' Writable Browser and DataRow() locations in context 14. Ids 85 and 86 are the reference
        ' forms of the browser values read at 25 and 26.
        If (((isReference AndAlso (type Is GetType(UiPath.Core.Browser))) _
                    AndAlso (expressionText = "AcmeBrowser")) _
                    AndAlso Main_Expressions_TypedDataContext14.Validate(locations, true, 0)) Then
            expressionId = 85
            return true
        End If
        If (((isReference AndAlso (type Is GetType(UiPath.Core.Browser))) _
                    AndAlso (expressionText = "SHABrowser")) _
                    AndAlso Main_Expressions_TypedDataContext14.Validate(locations, true, 0)) Then
            expressionId = 86
            return true
        End If
        If (((isReference AndAlso (type Is GetType(System.Data.DataRow()))) _
                    AndAlso (expressionText = "WIList")) _
                    AndAlso Main_Expressions_TypedDataContext14.Validate(locations, true, 0)) Then
            expressionId = 87
            return true
        End If
        ' Context 15 holds only ids 88 and 89: Exception read as a value and SystemException
        ' written as a reference.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(System.Exception))) _
                    AndAlso (expressionText = "Exception")) _
                    AndAlso Main_Expressions_TypedDataContext15_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 88
            return true
        End If
        If (((isReference AndAlso (type Is GetType(System.Exception))) _
                    AndAlso (expressionText = "SystemException")) _
                    AndAlso Main_Expressions_TypedDataContext15.Validate(locations, true, 0)) Then
            expressionId = 89
            return true
        End If
        ' Complementary null tests on SystemException in context 14. Lowercase is and isNot differ
        ' in spelling from the IsNot at ids 66 and 69, so each spelling has its own entry.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "SystemException is Nothing")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 90
            return true
        End If
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Boolean))) _
                    AndAlso (expressionText = "SystemException isNot Nothing")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 91
            return true
        End If
        ' The last candidate: a message typed Object, joined with + from SystemException.Message
        ' and SystemException.Source, and validated in context 14.
        If (((Not (isReference) _
                    AndAlso (type Is GetType(Object))) _
                    AndAlso (expressionText = """System exception at initialization: "" + SystemException.Message + "" at Source: "" + Sy"& _ 
                    "stemException.Source")) _
                    AndAlso Main_Expressions_TypedDataContext14_ForReadOnly.Validate(locations, true, 0)) Then
            expressionId = 92
            return true
        End If
        ' Reached only when no entry matched on flag, type, text and Validate together. -1 lies
        ' outside the 0 to 92 range, and the False result tells the caller that no precompiled
        ' form exists for this request.
        expressionId = -1
        return false
    End Function
End Class
