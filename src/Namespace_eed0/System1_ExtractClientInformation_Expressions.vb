' Resolves and evaluates the VB expressions of the System1_ExtractClientInformation workflow
' through the System.Activities ICompiledExpressionRoot interface. CanExecuteExpression matches a
' request by reference flag, exact type and text, checks the in-scope location references with one
' typed data context's Validate, and hands back an id from 0 to 10. Both InvokeExpression
' overloads and GetExpressionTreeForExpression dispatch on that same id, so the four id lists must
' stay in step. The nested contexts form a read-write chain and a ForReadOnly chain, one level per
' scope. Validate stores the slot count that the constructors later subtract, so it must run
' before an offset is computed.
Namespace Namespace_eed0

    ''' <summary>
    ''' Compiled expression root of System1_ExtractClientInformation: its eleven VB texts, each
    ''' matched by text, result type and reference flag. Data contexts: 1 the arguments, 2
    ''' ContextTarget, 3 isPageLoaded, 4 clientInfo; each context's slots follow those of the
    ''' contexts that enclose it.
    ''' </summary>
    Public Class System1_ExtractClientInformation_Expressions
        Implements System.Activities.XamlIntegration.ICompiledExpressionRoot

        ''' <summary>
        ''' Activity whose expressions this root serves. The constructor rejects Nothing, and the
        ''' value is passed to the data-context lookup, every cache request and every GetLocation
        ''' call, so all of them refer to the same root.
        ''' </summary>
        Private rootActivity As System.Activities.Activity
        ''' <summary>
        ''' Filled on the first call to the context-aware InvokeExpression and reused by later
        ''' calls. It is typed Object because this class never inspects it; it only hands it back to
        ''' GetCompiledDataContextCache.
        ''' </summary>
        Private dataContextActivities As Object
        ''' <summary>
        ''' Passed unchanged to GetDataContextActivities and to every cache request, so the
        ''' data-context list and the caches are looked up with the same setting. Nothing in this
        ''' class changes it after construction.
        ''' </summary>
        Private forImplementation As Boolean = True

        ''' <summary>
        ''' Rejecting Nothing here makes a missing root fail at construction, instead of later
        ''' inside a data-context or cache lookup in InvokeExpression.
        ''' </summary>
        Public Sub New(ByVal rootActivity As System.Activities.Activity)
            If rootActivity Is Nothing Then
                Throw New System.ArgumentNullException("rootActivity")
            End If
            Me.rootActivity = rootActivity
        End Sub

        ''' <summary>
        ''' Reports Visual Basic as the language of the expression texts that CanExecuteExpression
        ''' compares against, including the VB string escapes inside them.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function GetLanguage() As String Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetLanguage
            Return "VB"
        End Function

        ''' <summary>
        ''' Evaluates expression expressionId against a running activity. The id chooses a typed
        ''' context class and one of six cache slots, and the slot is filled on first use. Reference
        ''' ids 0, 2, 4, 5, 7 and 9 return a Location whose reads and writes go through the
        ''' context's ValueType Get and Set pair. Value ids 1, 3, 6, 8 and 10 return the computed
        ''' value itself. The context's constructor relies on the count stored by Validate, so
        ''' CanExecuteExpression must have matched the id beforehand.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
            ' The list depends only on rootActivity and forImplementation, which do not change
            ' after construction, so fetching it once is enough. Every branch below needs it
            ' before asking for the cache.
            If Me.dataContextActivities Is Nothing Then
                Me.dataContextActivities = System1_ExtractClientInformation_Expressions_TypedDataContext0_ForReadOnly.GetDataContextActivitiesHelper(Me.rootActivity, Me.forImplementation)
            End If
            ' The cache holds one typed context per slot (6 slots), one slot for each context
            ' class that an expression uses.
            If expressionId = 0 Then
                ' Every context class's GetCompiledDataContextCacheHelper forwards to the same
                ' CompiledDataContext.GetCompiledDataContextCache call with the same arguments.
                ' Which class is named here therefore does not change the array returned. The
                ' count of 6 must stay above the highest slot index used below, which is 5.
                Dim cache As System.Activities.XamlIntegration.CompiledDataContext() = System1_ExtractClientInformation_Expressions_TypedDataContext1.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                ' An empty slot means no context of this class exists yet for this activity
                ' context. Passing True makes the constructor compute its offset as
                ' locations.Count minus the count that Validate stored for TypedDataContext1.
                If cache(0) Is Nothing Then
                    cache(0) = New System1_ExtractClientInformation_Expressions_TypedDataContext1(locations, activityContext, True)
                End If
                ' The cast holds only while slot 0 is filled by nothing but TypedDataContext1.
                ' Storing another class in that slot would make CType throw InvalidCastException
                ' here.
                Dim typedDataContext As System1_ExtractClientInformation_Expressions_TypedDataContext1 = CType(cache(0), System1_ExtractClientInformation_Expressions_TypedDataContext1)
                ' Reference form of io_AcmeBrowser. The Location returned lets the caller both
                ' read and assign the argument, with every access routed through
                ' ValueType___Expr0Get or ValueType___Expr0Set.
                Return typedDataContext.GetLocation(Of UiPath.Core.Browser)(AddressOf typedDataContext.ValueType___Expr0Get, AddressOf typedDataContext.ValueType___Expr0Set, expressionId, Me.rootActivity, activityContext)
            ElseIf expressionId = 1 Then
                ' Value form of io_AcmeBrowser uses the read-only context and its own slot 1. That
                ' way, a read-only and a read-write context for the same scope can be cached side
                ' by side.
                Dim cache As System.Activities.XamlIntegration.CompiledDataContext() = System1_ExtractClientInformation_Expressions_TypedDataContext1_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If cache(1) Is Nothing Then
                    cache(1) = New System1_ExtractClientInformation_Expressions_TypedDataContext1_ForReadOnly(locations, activityContext, True)
                End If
                Dim typedDataContext As System1_ExtractClientInformation_Expressions_TypedDataContext1_ForReadOnly = CType(cache(1), System1_ExtractClientInformation_Expressions_TypedDataContext1_ForReadOnly)
                ' Returns the Browser currently stored in the argument, not a Location. The caller
                ' cannot write back through this result.
                Return typedDataContext.ValueType___Expr1Get()
            ElseIf expressionId = 2 Then
                ' isPageLoaded lives one scope deeper than the arguments, so it needs
                ' TypedDataContext3, which validates six slots, and its own slot 2.
                Dim cache As System.Activities.XamlIntegration.CompiledDataContext() = System1_ExtractClientInformation_Expressions_TypedDataContext3.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If cache(2) Is Nothing Then
                    cache(2) = New System1_ExtractClientInformation_Expressions_TypedDataContext3(locations, activityContext, True)
                End If
                Dim typedDataContext As System1_ExtractClientInformation_Expressions_TypedDataContext3 = CType(cache(2), System1_ExtractClientInformation_Expressions_TypedDataContext3)
                ' Boolean is a value type, so reads and writes through this Location pass through
                ' the GetValueTypeValues and SetValueTypeValues calls inside the ValueType Get and
                ' Set methods.
                Return typedDataContext.GetLocation(Of System.Boolean)(AddressOf typedDataContext.ValueType___Expr2Get, AddressOf typedDataContext.ValueType___Expr2Set, expressionId, Me.rootActivity, activityContext)
            ElseIf expressionId = 3 Then
                ' Read-only isPageLoaded context kept in slot 3, separate from the read-write one
                ' in slot 2.
                Dim cache As System.Activities.XamlIntegration.CompiledDataContext() = System1_ExtractClientInformation_Expressions_TypedDataContext3_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If cache(3) Is Nothing Then
                    cache(3) = New System1_ExtractClientInformation_Expressions_TypedDataContext3_ForReadOnly(locations, activityContext, True)
                End If
                Dim typedDataContext As System1_ExtractClientInformation_Expressions_TypedDataContext3_ForReadOnly = CType(cache(3), System1_ExtractClientInformation_Expressions_TypedDataContext3_ForReadOnly)
                Return typedDataContext.ValueType___Expr3Get()
            ElseIf expressionId = 4 Then
                ' Ids 4, 5, 7 and 9 all use TypedDataContext4 and share slot 4. Whichever of them
                ' runs first for an activity context builds the context, and the rest reuse it.
                ' This sharing works because the class exposes clientInfo and the three inherited
                ' output arguments through one chain of offsets.
                Dim cache As System.Activities.XamlIntegration.CompiledDataContext() = System1_ExtractClientInformation_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If cache(4) Is Nothing Then
                    cache(4) = New System1_ExtractClientInformation_Expressions_TypedDataContext4(locations, activityContext, True)
                End If
                Dim typedDataContext As System1_ExtractClientInformation_Expressions_TypedDataContext4 = CType(cache(4), System1_ExtractClientInformation_Expressions_TypedDataContext4)
                ' Location over clientInfo. TypedDataContext4 reads it at slot 6 plus the offset
                ' computed when the cached context was built.
                Return typedDataContext.GetLocation(Of System.String)(AddressOf typedDataContext.ValueType___Expr4Get, AddressOf typedDataContext.ValueType___Expr4Set, expressionId, Me.rootActivity, activityContext)
            ElseIf expressionId = 5 Then
                Dim cache As System.Activities.XamlIntegration.CompiledDataContext() = System1_ExtractClientInformation_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If cache(4) Is Nothing Then
                    cache(4) = New System1_ExtractClientInformation_Expressions_TypedDataContext4(locations, activityContext, True)
                End If
                Dim typedDataContext As System1_ExtractClientInformation_Expressions_TypedDataContext4 = CType(cache(4), System1_ExtractClientInformation_Expressions_TypedDataContext4)
                ' Location over out_ClientID. The property is declared in TypedDataContext1, but
                ' the offset that TypedDataContext4 pushed down its chain puts it at slot 0 plus
                ' the same offset.
                Return typedDataContext.GetLocation(Of System.String)(AddressOf typedDataContext.ValueType___Expr5Get, AddressOf typedDataContext.ValueType___Expr5Set, expressionId, Me.rootActivity, activityContext)
            ElseIf expressionId = 6 Then
                ' Ids 6, 8 and 10 share read-only slot 5. Each parses one labelled line out of
                ' clientInfo when evaluated.
                Dim cache As System.Activities.XamlIntegration.CompiledDataContext() = System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If cache(5) Is Nothing Then
                    cache(5) = New System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
                End If
                Dim typedDataContext As System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly = CType(cache(5), System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly)
                ' Evaluates the Client ID parse. An exception from Substring or from a Nothing
                ' clientInfo propagates out of InvokeExpression unchanged.
                Return typedDataContext.ValueType___Expr6Get()
            ElseIf expressionId = 7 Then
                Dim cache As System.Activities.XamlIntegration.CompiledDataContext() = System1_ExtractClientInformation_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If cache(4) Is Nothing Then
                    cache(4) = New System1_ExtractClientInformation_Expressions_TypedDataContext4(locations, activityContext, True)
                End If
                Dim typedDataContext As System1_ExtractClientInformation_Expressions_TypedDataContext4 = CType(cache(4), System1_ExtractClientInformation_Expressions_TypedDataContext4)
                ' Location over out_ClientName, reusing the TypedDataContext4 kept in slot 4.
                Return typedDataContext.GetLocation(Of System.String)(AddressOf typedDataContext.ValueType___Expr7Get, AddressOf typedDataContext.ValueType___Expr7Set, expressionId, Me.rootActivity, activityContext)
            ElseIf expressionId = 8 Then
                Dim cache As System.Activities.XamlIntegration.CompiledDataContext() = System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If cache(5) Is Nothing Then
                    cache(5) = New System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
                End If
                Dim typedDataContext As System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly = CType(cache(5), System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly)
                ' Evaluates the Client Name parse on each call. Only the context is cached, never
                ' the parsed value, so a change to clientInfo is seen on the next evaluation.
                Return typedDataContext.ValueType___Expr8Get()
            ElseIf expressionId = 9 Then
                Dim cache As System.Activities.XamlIntegration.CompiledDataContext() = System1_ExtractClientInformation_Expressions_TypedDataContext4.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If cache(4) Is Nothing Then
                    cache(4) = New System1_ExtractClientInformation_Expressions_TypedDataContext4(locations, activityContext, True)
                End If
                Dim typedDataContext As System1_ExtractClientInformation_Expressions_TypedDataContext4 = CType(cache(4), System1_ExtractClientInformation_Expressions_TypedDataContext4)
                ' Location over out_ClientCountry, again from the shared slot 4 context.
                Return typedDataContext.GetLocation(Of System.String)(AddressOf typedDataContext.ValueType___Expr9Get, AddressOf typedDataContext.ValueType___Expr9Set, expressionId, Me.rootActivity, activityContext)
            ElseIf expressionId = 10 Then
                Dim cache As System.Activities.XamlIntegration.CompiledDataContext() = System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly.GetCompiledDataContextCacheHelper(Me.dataContextActivities, activityContext, Me.rootActivity, Me.forImplementation, 6)
                If cache(5) Is Nothing Then
                    cache(5) = New System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly(locations, activityContext, True)
                End If
                Dim typedDataContext As System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly = CType(cache(5), System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly)
                ' Evaluates the Client Country parse from the shared read-only context in slot 5.
                Return typedDataContext.ValueType___Expr10Get()
            Else
                ' An id outside 0 to 10 yields Nothing rather than an exception. A mismatch
                ' between this list and CanExecuteExpression therefore shows up only as a null
                ' result.
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Uses the same id-to-class mapping as the other overload, but works on already-resolved
        ''' Location objects and keeps no cache. Each call builds a fresh context, and ids that
        ''' share a class do not share an instance. Passing True still computes the offset from the
        ''' count Validate stored, so the same ordering rule applies.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function InvokeExpression(ByVal expressionId As Integer, ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location)) As Object Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.InvokeExpression
            If expressionId = 0 Then
                Dim typedDataContext As New System1_ExtractClientInformation_Expressions_TypedDataContext1(locations, True)
                ' This GetLocation takes only the getter and setter, since this overload has no
                ' expression id, root activity or activity context to pass along.
                Return typedDataContext.GetLocation(Of UiPath.Core.Browser)(AddressOf typedDataContext.ValueType___Expr0Get, AddressOf typedDataContext.ValueType___Expr0Set)
            ElseIf expressionId = 1 Then
                Dim typedDataContext As New System1_ExtractClientInformation_Expressions_TypedDataContext1_ForReadOnly(locations, True)
                ' Value form: the read-only context is built only to return the Browser currently
                ' stored.
                Return typedDataContext.ValueType___Expr1Get()
            ElseIf expressionId = 2 Then
                Dim typedDataContext As New System1_ExtractClientInformation_Expressions_TypedDataContext3(locations, True)
                ' The Boolean isPageLoaded Location from a fresh TypedDataContext3 built over the
                ' given locations.
                Return typedDataContext.GetLocation(Of System.Boolean)(AddressOf typedDataContext.ValueType___Expr2Get, AddressOf typedDataContext.ValueType___Expr2Set)
            ElseIf expressionId = 3 Then
                Dim typedDataContext As New System1_ExtractClientInformation_Expressions_TypedDataContext3_ForReadOnly(locations, True)
                ' Returns the current isPageLoaded value from a fresh read-only context.
                Return typedDataContext.ValueType___Expr3Get()
            ElseIf expressionId = 4 Then
                Dim typedDataContext As New System1_ExtractClientInformation_Expressions_TypedDataContext4(locations, True)
                ' Ids 4, 5, 7 and 9 each construct their own TypedDataContext4 here. The sharing
                ' seen in the cached overload does not apply.
                Return typedDataContext.GetLocation(Of System.String)(AddressOf typedDataContext.ValueType___Expr4Get, AddressOf typedDataContext.ValueType___Expr4Set)
            ElseIf expressionId = 5 Then
                Dim typedDataContext As New System1_ExtractClientInformation_Expressions_TypedDataContext4(locations, True)
                Return typedDataContext.GetLocation(Of System.String)(AddressOf typedDataContext.ValueType___Expr5Get, AddressOf typedDataContext.ValueType___Expr5Set)
            ElseIf expressionId = 6 Then
                Dim typedDataContext As New System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly(locations, True)
                ' The Client ID parse runs against the clientInfo location found at slot 6 plus
                ' the offset.
                Return typedDataContext.ValueType___Expr6Get()
            ElseIf expressionId = 7 Then
                Dim typedDataContext As New System1_ExtractClientInformation_Expressions_TypedDataContext4(locations, True)
                ' Location over out_ClientName from a freshly built TypedDataContext4.
                Return typedDataContext.GetLocation(Of System.String)(AddressOf typedDataContext.ValueType___Expr7Get, AddressOf typedDataContext.ValueType___Expr7Set)
            ElseIf expressionId = 8 Then
                Dim typedDataContext As New System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly(locations, True)
                ' The Client Name parse, computed on a fresh read-only context.
                Return typedDataContext.ValueType___Expr8Get()
            ElseIf expressionId = 9 Then
                Dim typedDataContext As New System1_ExtractClientInformation_Expressions_TypedDataContext4(locations, True)
                ' Location over out_ClientCountry from a freshly built TypedDataContext4.
                Return typedDataContext.GetLocation(Of System.String)(AddressOf typedDataContext.ValueType___Expr9Get, AddressOf typedDataContext.ValueType___Expr9Set)
            ElseIf expressionId = 10 Then
                Dim typedDataContext As New System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly(locations, True)
                ' The Client Country parse, computed on a fresh read-only context.
                Return typedDataContext.ValueType___Expr10Get()
            Else
                ' Unknown ids return Nothing, matching the other overload.
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Tries the eleven (reference flag, type, text) combinations in a fixed order. The first
        ''' whose Validate accepts the in-scope references sets expressionId and returns True. One
        ''' text can map to two ids: io_AcmeBrowser gives 0 as a reference and 1 as a value, and
        ''' isPageLoaded gives 2 or 3. Each Validate call also stores the expected slot count for
        ''' its class chain, which the constructors later subtract. A request that matches nothing
        ''' sets -1 and returns False.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function CanExecuteExpression(ByVal type As System.Type, ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
            ' The type is compared with Is, so only the exact type matches. A request typed as
            ' Object for io_AcmeBrowser falls through every check and gets -1.
            If isReference AndAlso type Is GetType(UiPath.Core.Browser) AndAlso expressionText = "io_AcmeBrowser" AndAlso System1_ExtractClientInformation_Expressions_TypedDataContext1.Validate(locations, True, 0) Then
                expressionId = 0
                Return True
            End If
            If Not isReference AndAlso type Is GetType(UiPath.Core.Browser) AndAlso expressionText = "io_AcmeBrowser" AndAlso System1_ExtractClientInformation_Expressions_TypedDataContext1_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 1
                Return True
            End If
            ' isPageLoaded validates against TypedDataContext3, which needs at least six
            ' references with the expected names and types at the end. The text therefore matches
            ' only where that variable is in scope.
            If isReference AndAlso type Is GetType(System.Boolean) AndAlso expressionText = "isPageLoaded" AndAlso System1_ExtractClientInformation_Expressions_TypedDataContext3.Validate(locations, True, 0) Then
                expressionId = 2
                Return True
            End If
            If Not isReference AndAlso type Is GetType(System.Boolean) AndAlso expressionText = "isPageLoaded" AndAlso System1_ExtractClientInformation_Expressions_TypedDataContext3_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 3
                Return True
            End If
            ' clientInfo and the three output argument references are all validated against
            ' TypedDataContext4. Even out_ClientID, an argument, gets an id only where
            ' clientInfo's scope makes seven or more references available; elsewhere the call
            ' falls through to -1.
            If isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "clientInfo" AndAlso System1_ExtractClientInformation_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
                expressionId = 4
                Return True
            End If
            If isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "out_ClientID" AndAlso System1_ExtractClientInformation_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
                expressionId = 5
                Return True
            End If
            ' The text must match character for character, including spacing. The doubled quotes
            ' are VB escapes for the quote marks around "Client ID: " in the workflow's
            ' expression. Any edit to the workflow text must be mirrored here and in __Expr6Get,
            ' or the lookup returns False.
            If Not isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "Trim(clientInfo.Substring(clientInfo.IndexOf(""Client ID: "") + ""Client ID: "".Length).Split(Environment.NewLine.ToCharArray)(0))" AndAlso System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 6
                Return True
            End If
            If isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "out_ClientName" AndAlso System1_ExtractClientInformation_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
                expressionId = 7
                Return True
            End If
            ' Same shape as id 6, with the label "Client Name: ", and evaluated by
            ' ValueType___Expr8Get on the read-only context.
            If Not isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "Trim(clientInfo.Substring(clientInfo.IndexOf(""Client Name: "") + ""Client Name: "".Length).Split(Environment.NewLine.ToCharArray)(0))" AndAlso System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 8
                Return True
            End If
            If isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "out_ClientCountry" AndAlso System1_ExtractClientInformation_Expressions_TypedDataContext4.Validate(locations, True, 0) Then
                expressionId = 9
                Return True
            End If
            ' Same shape again with "Client Country: ". All three parse texts require a String
            ' result and the value form.
            If Not isReference AndAlso type Is GetType(System.String) AndAlso expressionText = "Trim(clientInfo.Substring(clientInfo.IndexOf(""Client Country: "") + ""Client Country: "".Length).Split(Environment.NewLine.ToCharArray)(0))" AndAlso System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly.Validate(locations, True, 0) Then
                expressionId = 10
                Return True
            End If
            ' -1 is written on failure so the ByRef output never keeps a stale id from an earlier
            ' call.
            expressionId = -1
            Return False
        End Function

        ''' <summary>
        ''' Every combination checked by the other overload includes the result type, so without a
        ''' type none of them can be matched.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function CanExecuteExpression(ByVal expressionText As String, ByVal isReference As Boolean, ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByRef expressionId As Integer) As Boolean Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.CanExecuteExpression
            ' Only the form that takes a Type resolves expressions.
            Throw New Global.System.NotSupportedException
        End Function

        ''' <summary>
        ''' Returns a new empty list for every id, known or unknown. Each caller gets its own list
        ''' instance.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function GetRequiredLocations(ByVal expressionId As Integer) As System.Collections.Generic.IList(Of String) Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetRequiredLocations
            Return New System.Collections.Generic.List(Of String)()
        End Function

        ''' <summary>
        ''' Builds a new context from the location references alone and returns the rewritten lambda
        ''' for the id. That constructor computes no offset, so each property stands for its plain
        ''' slot number, for example clientInfo at 6. The id mapping matches InvokeExpression, and
        ''' other ids return Nothing.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Public Function GetExpressionTreeForExpression(ByVal expressionId As Integer, ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference)) As System.Linq.Expressions.Expression Implements System.Activities.XamlIntegration.ICompiledExpressionRoot.GetExpressionTreeForExpression
            If expressionId = 0 Then
                Return New System1_ExtractClientInformation_Expressions_TypedDataContext1(locationReferences).__Expr0GetTree()
            ElseIf expressionId = 1 Then
                Return New System1_ExtractClientInformation_Expressions_TypedDataContext1_ForReadOnly(locationReferences).__Expr1GetTree()
            ElseIf expressionId = 2 Then
                Return New System1_ExtractClientInformation_Expressions_TypedDataContext3(locationReferences).__Expr2GetTree()
            ElseIf expressionId = 3 Then
                Return New System1_ExtractClientInformation_Expressions_TypedDataContext3_ForReadOnly(locationReferences).__Expr3GetTree()
            ElseIf expressionId = 4 Then
                Return New System1_ExtractClientInformation_Expressions_TypedDataContext4(locationReferences).__Expr4GetTree()
            ElseIf expressionId = 5 Then
                Return New System1_ExtractClientInformation_Expressions_TypedDataContext4(locationReferences).__Expr5GetTree()
            ElseIf expressionId = 6 Then
                Return New System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr6GetTree()
            ElseIf expressionId = 7 Then
                Return New System1_ExtractClientInformation_Expressions_TypedDataContext4(locationReferences).__Expr7GetTree()
            ElseIf expressionId = 8 Then
                Return New System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr8GetTree()
            ElseIf expressionId = 9 Then
                Return New System1_ExtractClientInformation_Expressions_TypedDataContext4(locationReferences).__Expr9GetTree()
            ElseIf expressionId = 10 Then
                Return New System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly(locationReferences).__Expr10GetTree()
            Else
                Return Nothing
            End If
        End Function

        ''' <summary>
        ''' Root of the read-write chain. It has no properties of its own; it passes the location
        ''' list to CompiledDataContext and ends both the Validate recursion and the
        ''' SetLocationsOffset recursion.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Private Class System1_ExtractClientInformation_Expressions_TypedDataContext0
            Inherits System.Activities.XamlIntegration.CompiledDataContext

            ''' <summary>
            ''' Offset stored at this level. No property reads it here, but each derived
            ''' SetLocationsOffset ends by setting it.
            ''' </summary>
            Private locationsOffset As Integer
            ''' <summary>
            ''' Private Shared, so each class keeps its own copy. Validate here sets it to 0.
            ''' </summary>
            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' Computes an offset only when told to. Every derived constructor passes False, so the
            ''' offset is computed once, by the most-derived class, and then pushed down.
            ''' </summary>
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            ''' <summary>
            ''' Same as the constructor above, but over resolved Location objects. The second
            ''' InvokeExpression overload reaches it through the derived classes.
            ''' </summary>
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            ''' <summary>
            ''' Used for expression trees. It leaves the offset at its default of 0.
            ''' </summary>
            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Thin forwarder to the library cache. The count argument decides how many slots the
            ''' returned array has.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            ''' <summary>
            ''' Overridable, but derived classes declare their own version with Shadows. Calls from
            ''' their constructors therefore reach their own version first, which then calls this
            ''' one through MyBase.
            ''' </summary>
            Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' Ignores all three arguments and always returns True. The derived Validate methods
            ''' call it last, after their own checks have passed.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                expectedLocationsCount = 0
                Return True
            End Function

        End Class

        ''' <summary>
        ''' Read-only twin of TypedDataContext0 and root of the ForReadOnly chain. It alone carries
        ''' GetDataContextActivitiesHelper, which InvokeExpression calls once to fetch the
        ''' data-context activity list.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Private Class System1_ExtractClientInformation_Expressions_TypedDataContext0_ForReadOnly
            Inherits System.Activities.XamlIntegration.CompiledDataContext

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Forwards rootActivity and forImplementation to
            ''' CompiledDataContext.GetDataContextActivities. The result is cached in the root's
            ''' dataContextActivities field.
            ''' </summary>
            Friend Shared Function GetDataContextActivitiesHelper(ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean) As Object
                Return System.Activities.XamlIntegration.CompiledDataContext.GetDataContextActivities(compiledRoot, forImplementation)
            End Function

            ''' <summary>
            ''' Same forwarder as in TypedDataContext0. Ids 1, 3, 6, 8 and 10 reach the cache
            ''' through it.
            ''' </summary>
            Friend Shared Function GetCompiledDataContextCacheHelper(ByVal dataContextActivities As Object, ByVal activityContext As System.Activities.ActivityContext, ByVal compiledRoot As System.Activities.Activity, ByVal forImplementation As Boolean, ByVal compiledDataContextCount As Integer) As System.Activities.XamlIntegration.CompiledDataContext()
                Return System.Activities.XamlIntegration.CompiledDataContext.GetCompiledDataContextCache(dataContextActivities, activityContext, compiledRoot, forImplementation, compiledDataContextCount)
            End Function

            Public Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
            End Sub

            ''' <summary>
            ''' Accepts unconditionally and resets this class's own stored count to 0.
            ''' </summary>
            Public Shared Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                expectedLocationsCount = 0
                Return True
            End Function

        End Class

        ''' <summary>
        ''' Read-write context for the four workflow arguments at slots 0 to 3. TypedDataContext2, 3
        ''' and 4 inherit these properties, so deeper scopes can read and assign the arguments.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Private Class System1_ExtractClientInformation_Expressions_TypedDataContext1
            Inherits System1_ExtractClientInformation_Expressions_TypedDataContext0

            ''' <summary>
            ''' Separate from the base class's private field of the same name. Each level's
            ''' properties read their own copy, which is why SetLocationsOffset must set every
            ''' level.
            ''' </summary>
            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' Example: with 6 references and a stored count of 4, the offset is 2. out_ClientID
            ''' then reads slot 2 and io_AcmeBrowser reads slot 5, the last four entries.
            ''' </summary>
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Slot numbers follow the order Validate checks: ClientID 0, Country 1, Name 2,
            ''' browser 3. Reordering one without the other would read the wrong argument.
            ''' </summary>
            Protected Property out_ClientID() As System.String
                Get
                    Return CType(Me.GetVariableValue(0 + Me.locationsOffset), System.String)
                End Get
                Set(ByVal value As System.String)
                    Me.SetVariableValue(0 + Me.locationsOffset, value)
                End Set
            End Property

            Protected Property out_ClientCountry() As System.String
                Get
                    Return CType(Me.GetVariableValue(1 + Me.locationsOffset), System.String)
                End Get
                Set(ByVal value As System.String)
                    Me.SetVariableValue(1 + Me.locationsOffset, value)
                End Set
            End Property

            Protected Property out_ClientName() As System.String
                Get
                    Return CType(Me.GetVariableValue(2 + Me.locationsOffset), System.String)
                End Get
                Set(ByVal value As System.String)
                    Me.SetVariableValue(2 + Me.locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' The Browser argument sits at the last of the four argument slots, after the three
            ''' String outputs.
            ''' </summary>
            Protected Property io_AcmeBrowser() As UiPath.Core.Browser
                Get
                    Return CType(Me.GetVariableValue(3 + Me.locationsOffset), UiPath.Core.Browser)
                End Get
                Set(ByVal value As UiPath.Core.Browser)
                    Me.SetVariableValue(3 + Me.locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' Shadows keeps each class's constructor on its own version. The MyBase call passes
            ''' the same offset to every lower level; without it, inherited properties would read
            ''' their own copy of the offset and still use 0.
            ''' </summary>
            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' Wraps the io_AcmeBrowser read in a lambda. RewriteExpressionTree then processes it
            ''' using the location references given to the constructor.
            ''' </summary>
            Friend Function __Expr0GetTree() As System.Linq.Expressions.Expression
                Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser)) = Function() io_AcmeBrowser
                Return Me.RewriteExpressionTree(tree)
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Function __Expr0Get() As UiPath.Core.Browser
                Return io_AcmeBrowser
            End Function

            ''' <summary>
            ''' Calls GetValueTypeValues, the base class's hook, before reading, in the same order
            ''' as every other ValueType getter in this file.
            ''' </summary>
            Public Function ValueType___Expr0Get() As UiPath.Core.Browser
                Me.GetValueTypeValues()
                Return Me.__Expr0Get()
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Sub __Expr0Set(ByVal value As UiPath.Core.Browser)
                Me.io_AcmeBrowser = value
            End Sub

            ''' <summary>
            ''' The order is GetValueTypeValues, then the assignment, then SetValueTypeValues. The
            ''' Location returned for id 0 writes through this method.
            ''' </summary>
            Public Sub ValueType___Expr0Set(ByVal value As UiPath.Core.Browser)
                Me.GetValueTypeValues()
                Me.__Expr0Set(value)
                Me.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Slots 0 to 3 of the last 4 references: the workflow's arguments.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Example: with 6 references, offset becomes 2 and the checks look at references 2
                ' to 5. With 3 references it returns False before indexing anything. When a deeper
                ' Validate calls it with False, the caller's offset is kept as given.
                If validateLocationCount Then
                    If locationReferences.Count < 4 Then
                        Return False
                    End If
                    offset = locationReferences.Count - 4
                End If
                ' Set before the name checks, so the stored count changes even when a check below
                ' then returns False.
                expectedLocationsCount = 4
                If locationReferences(offset + 0).Name <> "out_ClientID" OrElse locationReferences(offset + 0).Type IsNot GetType(System.String) Then
                    Return False
                End If
                If locationReferences(offset + 1).Name <> "out_ClientCountry" OrElse locationReferences(offset + 1).Type IsNot GetType(System.String) Then
                    Return False
                End If
                If locationReferences(offset + 2).Name <> "out_ClientName" OrElse locationReferences(offset + 2).Type IsNot GetType(System.String) Then
                    Return False
                End If
                If locationReferences(offset + 3).Name <> "io_AcmeBrowser" OrElse locationReferences(offset + 3).Type IsNot GetType(UiPath.Core.Browser) Then
                    Return False
                End If
                ' Passes False and the same offset, so the base does no count check of its own.
                Return System1_ExtractClientInformation_Expressions_TypedDataContext0.Validate(locationReferences, False, offset)
            End Function

        End Class

        ''' <summary>
        ''' Read-only view of the four arguments, used for io_AcmeBrowser's value form and inherited
        ''' by the deeper ForReadOnly contexts.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Private Class System1_ExtractClientInformation_Expressions_TypedDataContext1_ForReadOnly
            Inherits System1_ExtractClientInformation_Expressions_TypedDataContext0_ForReadOnly

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Getter only, with the same slot order as the read-write chain. The two chains must
            ''' be edited together.
            ''' </summary>
            Protected ReadOnly Property out_ClientID() As System.String
                Get
                    Return CType(Me.GetVariableValue(0 + Me.locationsOffset), System.String)
                End Get
            End Property

            Protected ReadOnly Property out_ClientCountry() As System.String
                Get
                    Return CType(Me.GetVariableValue(1 + Me.locationsOffset), System.String)
                End Get
            End Property

            Protected ReadOnly Property out_ClientName() As System.String
                Get
                    Return CType(Me.GetVariableValue(2 + Me.locationsOffset), System.String)
                End Get
            End Property

            Protected ReadOnly Property io_AcmeBrowser() As UiPath.Core.Browser
                Get
                    Return CType(Me.GetVariableValue(3 + Me.locationsOffset), UiPath.Core.Browser)
                End Get
            End Property

            ''' <summary>
            ''' Same propagation as the read-write chain. Without the MyBase call, inherited
            ''' read-only properties would keep offset 0.
            ''' </summary>
            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' The tree for id 1 is identical in shape to id 0's, but it is built over the
            ''' read-only property.
            ''' </summary>
            Friend Function __Expr1GetTree() As System.Linq.Expressions.Expression
                Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of UiPath.Core.Browser)) = Function() io_AcmeBrowser
                Return Me.RewriteExpressionTree(tree)
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Function __Expr1Get() As UiPath.Core.Browser
                Return io_AcmeBrowser
            End Function

            ''' <summary>
            ''' Value getter behind id 1. GetValueTypeValues runs before the read, as in the
            ''' read-write chain.
            ''' </summary>
            Public Function ValueType___Expr1Get() As UiPath.Core.Browser
                Me.GetValueTypeValues()
                Return Me.__Expr1Get()
            End Function

            ''' <summary>
            ''' Slots 0 to 3 of the last 4 references: the workflow's arguments.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Mirrors TypedDataContext1.Validate check for check. A change to an argument's
                ' name or type must be made in both.
                If validateLocationCount Then
                    If locationReferences.Count < 4 Then
                        Return False
                    End If
                    offset = locationReferences.Count - 4
                End If
                expectedLocationsCount = 4
                If locationReferences(offset + 0).Name <> "out_ClientID" OrElse locationReferences(offset + 0).Type IsNot GetType(System.String) Then
                    Return False
                End If
                If locationReferences(offset + 1).Name <> "out_ClientCountry" OrElse locationReferences(offset + 1).Type IsNot GetType(System.String) Then
                    Return False
                End If
                If locationReferences(offset + 2).Name <> "out_ClientName" OrElse locationReferences(offset + 2).Type IsNot GetType(System.String) Then
                    Return False
                End If
                If locationReferences(offset + 3).Name <> "io_AcmeBrowser" OrElse locationReferences(offset + 3).Type IsNot GetType(UiPath.Core.Browser) Then
                    Return False
                End If
                ' Ends the read-only recursion in TypedDataContext0_ForReadOnly with the caller's
                ' offset.
                Return System1_ExtractClientInformation_Expressions_TypedDataContext0_ForReadOnly.Validate(locationReferences, False, offset)
            End Function

        End Class

        ''' <summary>
        ''' Adds ContextTarget at slot 4 on top of the arguments. TypedDataContext3 inherits from
        ''' it, so its offset is set through the chain whenever a deeper context is built.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Private Class System1_ExtractClientInformation_Expressions_TypedDataContext2
            Inherits System1_ExtractClientInformation_Expressions_TypedDataContext1

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Returned as Object with no cast, matching the Object type that Validate requires for
            ''' this slot.
            ''' </summary>
            Protected Property ContextTarget() As System.Object
                Get
                    Return Me.GetVariableValue(4 + Me.locationsOffset)
                End Get
                Set(ByVal value As System.Object)
                    Me.SetVariableValue(4 + Me.locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' Forwards the offset to TypedDataContext1, so the argument properties line up with
            ''' ContextTarget.
            ''' </summary>
            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' Slot 4 of the last 5 references: the Attach Browser body's delegate argument.
            ''' The enclosing contexts check the slots before it.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Example: with 8 references, offset is 3 and ContextTarget must be reference 7.
                ' The argument checks then run on references 3 to 6.
                If validateLocationCount Then
                    If locationReferences.Count < 5 Then
                        Return False
                    End If
                    offset = locationReferences.Count - 5
                End If
                expectedLocationsCount = 5
                If locationReferences(offset + 4).Name <> "ContextTarget" OrElse locationReferences(offset + 4).Type IsNot GetType(System.Object) Then
                    Return False
                End If
                Return System1_ExtractClientInformation_Expressions_TypedDataContext1.Validate(locationReferences, False, offset)
            End Function

        End Class

        ''' <summary>
        ''' Read-only counterpart adding ContextTarget at slot 4 for the ForReadOnly chain.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Private Class System1_ExtractClientInformation_Expressions_TypedDataContext2_ForReadOnly
            Inherits System1_ExtractClientInformation_Expressions_TypedDataContext1_ForReadOnly

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Read-only access to slot 4 plus the offset.
            ''' </summary>
            Protected ReadOnly Property ContextTarget() As System.Object
                Get
                    Return Me.GetVariableValue(4 + Me.locationsOffset)
                End Get
            End Property

            ''' <summary>
            ''' Passes the offset down to the read-only argument properties.
            ''' </summary>
            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' Slot 4 of the last 5 references: the Attach Browser body's delegate argument.
            ''' The enclosing contexts check the slots before it.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Same checks as the read-write version, ending in
                ' TypedDataContext1_ForReadOnly.Validate.
                If validateLocationCount Then
                    If locationReferences.Count < 5 Then
                        Return False
                    End If
                    offset = locationReferences.Count - 5
                End If
                expectedLocationsCount = 5
                If locationReferences(offset + 4).Name <> "ContextTarget" OrElse locationReferences(offset + 4).Type IsNot GetType(System.Object) Then
                    Return False
                End If
                Return System1_ExtractClientInformation_Expressions_TypedDataContext1_ForReadOnly.Validate(locationReferences, False, offset)
            End Function

        End Class

        ''' <summary>
        ''' Adds isPageLoaded at slot 5. It is the class for ids 2 and the base of
        ''' TypedDataContext4.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Private Class System1_ExtractClientInformation_Expressions_TypedDataContext3
            Inherits System1_ExtractClientInformation_Expressions_TypedDataContext2

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' CType turns the stored Object into Boolean on read. The setter stores the Boolean
            ''' back into slot 5 plus the offset.
            ''' </summary>
            Protected Property isPageLoaded() As System.Boolean
                Get
                    Return CType(Me.GetVariableValue(5 + Me.locationsOffset), System.Boolean)
                End Get
                Set(ByVal value As System.Boolean)
                    Me.SetVariableValue(5 + Me.locationsOffset, value)
                End Set
            End Property

            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' Tree for id 2, returned by GetExpressionTreeForExpression.
            ''' </summary>
            Friend Function __Expr2GetTree() As System.Linq.Expressions.Expression
                Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.Boolean)) = Function() isPageLoaded
                Return Me.RewriteExpressionTree(tree)
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Function __Expr2Get() As System.Boolean
                Return isPageLoaded
            End Function

            ''' <summary>
            ''' Value read behind the id 2 Location.
            ''' </summary>
            Public Function ValueType___Expr2Get() As System.Boolean
                Me.GetValueTypeValues()
                Return Me.__Expr2Get()
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Sub __Expr2Set(ByVal value As System.Boolean)
                Me.isPageLoaded = value
            End Sub

            ''' <summary>
            ''' Write path of the id 2 Location. Because Boolean is a value type, the assignment
            ''' happens between the two ValueType calls.
            ''' </summary>
            Public Sub ValueType___Expr2Set(ByVal value As System.Boolean)
                Me.GetValueTypeValues()
                Me.__Expr2Set(value)
                Me.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Slot 5 of the last 6 references: the variable of the body sequence (Do).
            ''' The enclosing contexts check the slots before it.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Example: with exactly 6 references, offset is 0 and isPageLoaded must be
                ' reference 5. With 5 or fewer references it returns False, so isPageLoaded gets
                ' no id where the Do body's scope is absent.
                If validateLocationCount Then
                    If locationReferences.Count < 6 Then
                        Return False
                    End If
                    offset = locationReferences.Count - 6
                End If
                expectedLocationsCount = 6
                If locationReferences(offset + 5).Name <> "isPageLoaded" OrElse locationReferences(offset + 5).Type IsNot GetType(System.Boolean) Then
                    Return False
                End If
                Return System1_ExtractClientInformation_Expressions_TypedDataContext2.Validate(locationReferences, False, offset)
            End Function

        End Class

        ''' <summary>
        ''' Read-only context for isPageLoaded's value form, id 3.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Private Class System1_ExtractClientInformation_Expressions_TypedDataContext3_ForReadOnly
            Inherits System1_ExtractClientInformation_Expressions_TypedDataContext2_ForReadOnly

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Getter-only view of slot 5 plus the offset.
            ''' </summary>
            Protected ReadOnly Property isPageLoaded() As System.Boolean
                Get
                    Return CType(Me.GetVariableValue(5 + Me.locationsOffset), System.Boolean)
                End Get
            End Property

            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' Tree for id 3.
            ''' </summary>
            Friend Function __Expr3GetTree() As System.Linq.Expressions.Expression
                Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.Boolean)) = Function() isPageLoaded
                Return Me.RewriteExpressionTree(tree)
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Function __Expr3Get() As System.Boolean
                Return isPageLoaded
            End Function

            ''' <summary>
            ''' Value evaluation behind id 3.
            ''' </summary>
            Public Function ValueType___Expr3Get() As System.Boolean
                Me.GetValueTypeValues()
                Return Me.__Expr3Get()
            End Function

            ''' <summary>
            ''' Slot 5 of the last 6 references: the variable of the body sequence (Do).
            ''' The enclosing contexts check the slots before it.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Same six-slot check as TypedDataContext3, ending in the ForReadOnly chain.
                If validateLocationCount Then
                    If locationReferences.Count < 6 Then
                        Return False
                    End If
                    offset = locationReferences.Count - 6
                End If
                expectedLocationsCount = 6
                If locationReferences(offset + 5).Name <> "isPageLoaded" OrElse locationReferences(offset + 5).Type IsNot GetType(System.Boolean) Then
                    Return False
                End If
                Return System1_ExtractClientInformation_Expressions_TypedDataContext2_ForReadOnly.Validate(locationReferences, False, offset)
            End Function

        End Class

        ''' <summary>
        ''' Deepest read-write context. It adds clientInfo at slot 6 and holds the Get and Set pairs
        ''' for ids 4, 5, 7 and 9, reaching the output arguments through inherited properties.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Private Class System1_ExtractClientInformation_Expressions_TypedDataContext4
            Inherits System1_ExtractClientInformation_Expressions_TypedDataContext3

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            ''' <summary>
            ''' Example: with 7 references, the offset is 0. With 9 references it is 2, so
            ''' clientInfo reads slot 8 and out_ClientID slot 2.
            ''' </summary>
            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' The slot that the three parse expressions in the read-only twin read from.
            ''' </summary>
            Protected Property clientInfo() As System.String
                Get
                    Return CType(Me.GetVariableValue(6 + Me.locationsOffset), System.String)
                End Get
                Set(ByVal value As System.String)
                    Me.SetVariableValue(6 + Me.locationsOffset, value)
                End Set
            End Property

            ''' <summary>
            ''' Sets this level's offset, then passes it through TypedDataContext3, 2 and 1 to
            ''' TypedDataContext0.
            ''' </summary>
            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' Tree for id 4, the clientInfo reference.
            ''' </summary>
            Friend Function __Expr4GetTree() As System.Linq.Expressions.Expression
                Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() clientInfo
                Return Me.RewriteExpressionTree(tree)
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Function __Expr4Get() As System.String
                Return clientInfo
            End Function

            Public Function ValueType___Expr4Get() As System.String
                Me.GetValueTypeValues()
                Return Me.__Expr4Get()
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Sub __Expr4Set(ByVal value As System.String)
                Me.clientInfo = value
            End Sub

            ''' <summary>
            ''' Write path for clientInfo through the id 4 Location.
            ''' </summary>
            Public Sub ValueType___Expr4Set(ByVal value As System.String)
                Me.GetValueTypeValues()
                Me.__Expr4Set(value)
                Me.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Tree for id 5. The lambda reads out_ClientID, a property inherited from
            ''' TypedDataContext1.
            ''' </summary>
            Friend Function __Expr5GetTree() As System.Linq.Expressions.Expression
                Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() out_ClientID
                Return Me.RewriteExpressionTree(tree)
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Function __Expr5Get() As System.String
                Return out_ClientID
            End Function

            Public Function ValueType___Expr5Get() As System.String
                Me.GetValueTypeValues()
                Return Me.__Expr5Get()
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Sub __Expr5Set(ByVal value As System.String)
                Me.out_ClientID = value
            End Sub

            ''' <summary>
            ''' Assigns out_ClientID through the inherited property, which writes to slot 0 plus the
            ''' offset that was pushed down.
            ''' </summary>
            Public Sub ValueType___Expr5Set(ByVal value As System.String)
                Me.GetValueTypeValues()
                Me.__Expr5Set(value)
                Me.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Tree for id 7, the out_ClientName reference.
            ''' </summary>
            Friend Function __Expr7GetTree() As System.Linq.Expressions.Expression
                Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() out_ClientName
                Return Me.RewriteExpressionTree(tree)
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Function __Expr7Get() As System.String
                Return out_ClientName
            End Function

            Public Function ValueType___Expr7Get() As System.String
                Me.GetValueTypeValues()
                Return Me.__Expr7Get()
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Sub __Expr7Set(ByVal value As System.String)
                Me.out_ClientName = value
            End Sub

            ''' <summary>
            ''' Write path for out_ClientName, at slot 2 plus the offset.
            ''' </summary>
            Public Sub ValueType___Expr7Set(ByVal value As System.String)
                Me.GetValueTypeValues()
                Me.__Expr7Set(value)
                Me.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Tree for id 9, the out_ClientCountry reference.
            ''' </summary>
            Friend Function __Expr9GetTree() As System.Linq.Expressions.Expression
                Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() out_ClientCountry
                Return Me.RewriteExpressionTree(tree)
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Function __Expr9Get() As System.String
                Return out_ClientCountry
            End Function

            Public Function ValueType___Expr9Get() As System.String
                Me.GetValueTypeValues()
                Return Me.__Expr9Get()
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Sub __Expr9Set(ByVal value As System.String)
                Me.out_ClientCountry = value
            End Sub

            ''' <summary>
            ''' Write path for out_ClientCountry, at slot 1 plus the offset.
            ''' </summary>
            Public Sub ValueType___Expr9Set(ByVal value As System.String)
                Me.GetValueTypeValues()
                Me.__Expr9Set(value)
                Me.SetValueTypeValues()
            End Sub

            ''' <summary>
            ''' Slot 6 of the last 7 references: the variable of the If's Then sequence.
            ''' The enclosing contexts check the slots before it.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Example: with 7 references, the offset is 0 and clientInfo must be reference 6.
                ' The chain then checks isPageLoaded at 5, ContextTarget at 4 and the arguments at
                ' 0 to 3.
                If validateLocationCount Then
                    If locationReferences.Count < 7 Then
                        Return False
                    End If
                    offset = locationReferences.Count - 7
                End If
                expectedLocationsCount = 7
                If locationReferences(offset + 6).Name <> "clientInfo" OrElse locationReferences(offset + 6).Type IsNot GetType(System.String) Then
                    Return False
                End If
                Return System1_ExtractClientInformation_Expressions_TypedDataContext3.Validate(locationReferences, False, offset)
            End Function

        End Class

        ''' <summary>
        ''' Read-only context of the clientInfo scope, holding the three parse expressions, ids 6, 8
        ''' and 10. Each keeps the first line of text that follows its label.
        ''' </summary>
        <System.CodeDom.Compiler.GeneratedCodeAttribute("UiPath.Workflow", "6.0.0.0")>
        <System.ComponentModel.Browsable(False)>
        <System.ComponentModel.EditorBrowsable(System.ComponentModel.EditorBrowsableState.Never)>
        Private Class System1_ExtractClientInformation_Expressions_TypedDataContext4_ForReadOnly
            Inherits System1_ExtractClientInformation_Expressions_TypedDataContext3_ForReadOnly

            Private locationsOffset As Integer
            Private Shared expectedLocationsCount As Integer

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal activityContext As System.Activities.ActivityContext, ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, activityContext, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locations As System.Collections.Generic.IList(Of System.Activities.Location), ByVal computelocationsOffset As Boolean)
                MyBase.New(locations, False)
                If computelocationsOffset Then
                    Me.SetLocationsOffset(locations.Count - expectedLocationsCount)
                End If
            End Sub

            Public Sub New(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference))
                MyBase.New(locationReferences)
            End Sub

            ''' <summary>
            ''' Getter-only view of clientInfo at slot 6 plus the offset, read by all three parses.
            ''' </summary>
            Protected ReadOnly Property clientInfo() As System.String
                Get
                    Return CType(Me.GetVariableValue(6 + Me.locationsOffset), System.String)
                End Get
            End Property

            Public Shadows Overridable Sub SetLocationsOffset(ByVal locationsOffsetValue As Integer)
                Me.locationsOffset = locationsOffsetValue
                MyBase.SetLocationsOffset(Me.locationsOffset)
            End Sub

            ''' <summary>
            ''' Tree for id 6. Its text must stay identical to __Expr6Get and to the id 6 text in
            ''' CanExecuteExpression.
            ''' </summary>
            Friend Function __Expr6GetTree() As System.Linq.Expressions.Expression
                Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() Trim(clientInfo.Substring(clientInfo.IndexOf("Client ID: ") + "Client ID: ".Length).Split(Environment.NewLine.ToCharArray)(0))
                Return Me.RewriteExpressionTree(tree)
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Function __Expr6Get() As System.String
                ' Example: clientInfo is "Client ID: 4711" followed by NewLine and "Client Name:
                ' X". IndexOf gives 0, and adding the label length of 11 gives 11. Substring
                ' yields "4711" plus the rest, Split on the NewLine characters gives "4711" as the
                ' first piece, and Trim returns "4711".
                Return Trim(clientInfo.Substring(clientInfo.IndexOf("Client ID: ") + "Client ID: ".Length).Split(Environment.NewLine.ToCharArray)(0))
            End Function

            Public Function ValueType___Expr6Get() As System.String
                Me.GetValueTypeValues()
                ' Value behind id 6. Each call reparses clientInfo from its current contents.
                Return Me.__Expr6Get()
            End Function

            ''' <summary>
            ''' Tree for id 8, with the same shape as id 6 and the label "Client Name: ".
            ''' </summary>
            Friend Function __Expr8GetTree() As System.Linq.Expressions.Expression
                Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() Trim(clientInfo.Substring(clientInfo.IndexOf("Client Name: ") + "Client Name: ".Length).Split(Environment.NewLine.ToCharArray)(0))
                Return Me.RewriteExpressionTree(tree)
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Function __Expr8Get() As System.String
                ' If "Client Name: " is absent, IndexOf returns -1 and the start becomes -1 + 13 =
                ' 12, so the text from index 12 onward is read. A clientInfo shorter than 12
                ' characters makes Substring throw ArgumentOutOfRangeException, and a Nothing
                ' clientInfo throws NullReferenceException.
                Return Trim(clientInfo.Substring(clientInfo.IndexOf("Client Name: ") + "Client Name: ".Length).Split(Environment.NewLine.ToCharArray)(0))
            End Function

            Public Function ValueType___Expr8Get() As System.String
                Me.GetValueTypeValues()
                Return Me.__Expr8Get()
            End Function

            ''' <summary>
            ''' Tree for id 10, with the label "Client Country: ", 16 characters long.
            ''' </summary>
            Friend Function __Expr10GetTree() As System.Linq.Expressions.Expression
                Dim tree As System.Linq.Expressions.Expression(Of System.Func(Of System.String)) = Function() Trim(clientInfo.Substring(clientInfo.IndexOf("Client Country: ") + "Client Country: ".Length).Split(Environment.NewLine.ToCharArray)(0))
                Return Me.RewriteExpressionTree(tree)
            End Function

            <System.Diagnostics.DebuggerHidden()>
            Public Function __Expr10Get() As System.String
                ' When the label is the last text in clientInfo, the start equals the string
                ' length. Substring then returns an empty string, Split yields one empty piece,
                ' and the result is empty. With "Client Country: DE" on the last line, the start
                ' is 16 past the label and the result is "DE".
                Return Trim(clientInfo.Substring(clientInfo.IndexOf("Client Country: ") + "Client Country: ".Length).Split(Environment.NewLine.ToCharArray)(0))
            End Function

            Public Function ValueType___Expr10Get() As System.String
                Me.GetValueTypeValues()
                ' Value behind id 10, evaluated afresh on every call.
                Return Me.__Expr10Get()
            End Function

            ''' <summary>
            ''' Slot 6 of the last 7 references: the variable of the If's Then sequence.
            ''' The enclosing contexts check the slots before it.
            ''' </summary>
            Public Shared Shadows Function Validate(ByVal locationReferences As System.Collections.Generic.IList(Of System.Activities.LocationReference), ByVal validateLocationCount As Boolean, ByVal offset As Integer) As Boolean
                ' Same seven-slot check as TypedDataContext4.Validate. Ids 6, 8 and 10 therefore
                ' get matched only where clientInfo is in scope.
                If validateLocationCount Then
                    If locationReferences.Count < 7 Then
                        Return False
                    End If
                    offset = locationReferences.Count - 7
                End If
                expectedLocationsCount = 7
                If locationReferences(offset + 6).Name <> "clientInfo" OrElse locationReferences(offset + 6).Type IsNot GetType(System.String) Then
                    Return False
                End If
                ' Continues the check through TypedDataContext3_ForReadOnly with the same offset,
                ' down to the arguments.
                Return System1_ExtractClientInformation_Expressions_TypedDataContext3_ForReadOnly.Validate(locationReferences, False, offset)
            End Function

        End Class

    End Class

End Namespace
