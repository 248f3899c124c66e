' Exposes remote SOAP operations as plain methods for project tasks and estimates, for reading
' object scripts, for moving jobs into and out of projects, for listing projects and job columns,
' and for releasing object locks. Each operation follows one pattern: a blocking method that packs
' its arguments into an object array for Invoke and casts the first result element; an Async
' overload that only adds a Nothing userState; and an Async overload that lazily caches one
' completion delegate per operation and hands it to InvokeAsync. That delegate then raises the
' matching Completed event through a handler that runs only when something is subscribed.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts the lock-release call without blocking; the outcome arrives later through the
        ''' ReleaseAllObjectLocksCompleted event instead of a return value.
        ''' </summary>
        Public Overloads Sub ReleaseAllObjectLocksAsync(ByVal sak As String, ByVal userState As Object)
            ' The completion delegate is built on first use and kept in the field, so repeated
            ' async calls reuse one delegate rather than allocating a new one each time.
            If (Me.ReleaseAllObjectLocksOperationCompleted Is Nothing) Then
                Me.ReleaseAllObjectLocksOperationCompleted = AddressOf Me.OnReleaseAllObjectLocksOperationCompleted
            End If
            ' InvokeAsync posts the callback through the synchronization context captured at this
            ' call, so Completed handlers run on the caller's context, such as a UI thread. The
            ' base class tracks pending calls by userState, so two calls outstanding at once need
            ' distinct userState objects.
            Me.InvokeAsync("ReleaseAllObjectLocks", New Object() {sak}, Me.ReleaseAllObjectLocksOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback target for InvokeAsync; arg is the InvokeCompletedEventArgs the base class
        ''' built when the call finished, failed or was cancelled.
        ''' </summary>
        Private Sub OnReleaseAllObjectLocksOperationCompleted(ByVal arg As Object)
            ' Reading the implicit backing field of the event skips the cast and the allocation
            ' when no handler is attached, so the outcome is quietly dropped in that case.
            If (Not (Me.ReleaseAllObjectLocksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only error, cancellation and userState are forwarded here; unlike the other
                ' handlers in this class, no results array is passed, so subscribers cannot see
                ' any value the server returned for this operation.
                RaiseEvent ReleaseAllObjectLocksCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Document/literal wrapped style: the request body is one element named after the
        ''' operation, and its children are named after the parameters below. Renaming a parameter
        ''' therefore changes the XML the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertProjectTaskEstimate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertProjectTaskEstimate(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal hours As Decimal, ByVal qty As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Invoke finds this method's metadata by the name string and serializes the array
            ' positionally against the declared parameters, so the array order must match the
            ' signature exactly. For example unit_cost is index 6, hours 7, qty 8 and procmethod
            ' 9.
            Dim results() As Object = Me.Invoke("InsertProjectTaskEstimate", New Object() {sak, site, projno, step_no, step_name, costcode, unit_cost, hours, qty, procmethod, usr, url})
            ' Element 0 holds the return value. A SOAP fault makes Invoke throw before this line,
            ' so a False result means the server answered and reported failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState; because pending calls are tracked
        ''' by userState, only one such call per proxy may be outstanding at a time.
        ''' </summary>
        Public Overloads Sub InsertProjectTaskEstimateAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal hours As Decimal, ByVal qty As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String)
            Me.InsertProjectTaskEstimateAsync(sak, site, projno, step_no, step_name, costcode, unit_cost, hours, qty, procmethod, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same twelve values as the blocking method, plus userState, which comes back unchanged in
        ''' the Completed event args and can be used to match a reply to its request.
        ''' </summary>
        Public Overloads Sub InsertProjectTaskEstimateAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal hours As Decimal, ByVal qty As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' Lazy delegate creation, as for the other operations; the field is shared by every
            ' async call of this operation on this proxy instance.
            If (Me.InsertProjectTaskEstimateOperationCompleted Is Nothing) Then
                Me.InsertProjectTaskEstimateOperationCompleted = AddressOf Me.OnInsertProjectTaskEstimateOperationCompleted
            End If
            ' The argument array must keep the same order as the blocking
            ' InsertProjectTaskEstimate, since both are serialized against the same operation
            ' metadata.
            Me.InvokeAsync("InsertProjectTaskEstimate", New Object() {sak, site, projno, step_no, step_name, costcode, unit_cost, hours, qty, procmethod, usr, url}, Me.InsertProjectTaskEstimateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the async estimate insert ends; it wraps the base class results into the
        ''' operation-specific event args.
        ''' </summary>
        Private Sub OnInsertProjectTaskEstimateOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertProjectTaskEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The whole Results array is handed to the typed args together with Error. When
                ' Error is set, the results carry no usable value, so handlers should check Error
                ' and Cancelled first.
                RaiseEvent InsertProjectTaskEstimateCompleted(Me, New InsertProjectTaskEstimateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same SOAP binding settings as the estimate insert, but the operation takes no hours or
        ''' qty parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertProjectTask", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertProjectTask(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Ten arguments, so positions shift relative to the estimate call: unit_cost stays at
            ' index 6, but procmethod moves to index 7, usr to 8 and url to 9.
            Dim results() As Object = Me.Invoke("InsertProjectTask", New Object() {sak, site, projno, step_no, step_name, costcode, unit_cost, procmethod, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the userState overload with Nothing, so callers who do not need to tell
        ''' replies apart can omit it.
        ''' </summary>
        Public Overloads Sub InsertProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String)
            Me.InsertProjectTaskAsync(sak, site, projno, step_no, step_name, costcode, unit_cost, procmethod, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking twin of InsertProjectTask; its result is reported through
        ''' InsertProjectTaskCompleted rather than returned.
        ''' </summary>
        Public Overloads Sub InsertProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.InsertProjectTaskOperationCompleted Is Nothing) Then
                Me.InsertProjectTaskOperationCompleted = AddressOf Me.OnInsertProjectTaskOperationCompleted
            End If
            ' The operation name string must equal the SOAP method name, because the base class
            ' uses it to look up the serialization metadata.
            Me.InvokeAsync("InsertProjectTask", New Object() {sak, site, projno, step_no, step_name, costcode, unit_cost, procmethod, usr, url}, Me.InsertProjectTaskOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for the task insert; nothing is raised if no handler is attached.
        ''' </summary>
        Private Sub OnInsertProjectTaskOperationCompleted(ByVal arg As Object)
            If (Not (Me.InsertProjectTaskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied straight from the base class args, so
                ' a faulted call still raises the event, with Error set.
                RaiseEvent InsertProjectTaskCompleted(Me, New InsertProjectTaskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Script operations that follow share one shape: a key and an object name go in, and a
        ''' single string comes back.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptDefault", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptDefault(ByVal sak As String, ByVal objname As String) As String
            ' Two-element argument array; sak comes first and objname second, in declaration
            ' order.
            Dim results() As Object = Me.Invoke("ScriptDefault", New Object() {sak, objname})
            ' The string is returned exactly as deserialized; the response element may be absent,
            ' in which case the cast yields Nothing.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' userState defaults to Nothing, so concurrent calls through this overload on one proxy
        ''' are not allowed.
        ''' </summary>
        Public Overloads Sub ScriptDefaultAsync(ByVal sak As String, ByVal objname As String)
            Me.ScriptDefaultAsync(sak, objname, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each Script operation has its own delegate field and handler, so pending calls of
        ''' different operations do not share state.
        ''' </summary>
        Public Overloads Sub ScriptDefaultAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptDefaultOperationCompleted Is Nothing) Then
                Me.ScriptDefaultOperationCompleted = AddressOf Me.OnScriptDefaultOperationCompleted
            End If
            ' The callback is the cached delegate built just above; on the first call it is
            ' created, and on later calls it is reused.
            Me.InvokeAsync("ScriptDefault", New Object() {sak, objname}, Me.ScriptDefaultOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the base class completion into ScriptDefaultCompleted, carrying the result array
        ''' for the typed args to read.
        ''' </summary>
        Private Sub OnScriptDefaultOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptDefaultCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the context captured when ScriptDefaultAsync was called, not on a
                ' thread-pool thread.
                RaiseEvent ScriptDefaultCompleted(Me, New ScriptDefaultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings and argument shape as ScriptDefault; only the operation name and
        ''' SOAPAction differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptRule", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptRule(ByVal sak As String, ByVal objname As String) As String
            ' Positional arguments: sak at index 0, objname at index 1.
            Dim results() As Object = Me.Invoke("ScriptRule", New Object() {sak, objname})
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Shortcut that supplies Nothing for userState.
        ''' </summary>
        Public Overloads Sub ScriptRuleAsync(ByVal sak As String, ByVal objname As String)
            Me.ScriptRuleAsync(sak, objname, Nothing)
        End Sub
        
        Public Overloads Sub ScriptRuleAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptRuleOperationCompleted Is Nothing) Then
                Me.ScriptRuleOperationCompleted = AddressOf Me.OnScriptRuleOperationCompleted
            End If
            ' Starts the request and returns at once; the generated string arrives in
            ' ScriptRuleCompleted.
            Me.InvokeAsync("ScriptRule", New Object() {sak, objname}, Me.ScriptRuleOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Skips work when no one subscribes; otherwise it wraps results, error, cancellation and
        ''' userState into ScriptRuleCompletedEventArgs.
        ''' </summary>
        Private Sub OnScriptRuleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptRuleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScriptRuleCompleted(Me, New ScriptRuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Follows the same pattern as the other Script operations, with its own SOAPAction and
        ''' operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptStoredProcedure", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptStoredProcedure(ByVal sak As String, ByVal objname As String) As String
            ' The operation name string and the array order must match the method's declared
            ' signature for serialization to succeed.
            Dim results() As Object = Me.Invoke("ScriptStoredProcedure", New Object() {sak, objname})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ScriptStoredProcedureAsync(ByVal sak As String, ByVal objname As String)
            Me.ScriptStoredProcedureAsync(sak, objname, Nothing)
        End Sub
        
        ''' <summary>
        ''' The delegate is cached on first use; later calls only pass the stored delegate on.
        ''' </summary>
        Public Overloads Sub ScriptStoredProcedureAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptStoredProcedureOperationCompleted Is Nothing) Then
                Me.ScriptStoredProcedureOperationCompleted = AddressOf Me.OnScriptStoredProcedureOperationCompleted
            End If
            Me.InvokeAsync("ScriptStoredProcedure", New Object() {sak, objname}, Me.ScriptStoredProcedureOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The Completed event fires for success, fault and cancellation alike, so handlers must
        ''' inspect Error before using the result.
        ''' </summary>
        Private Sub OnScriptStoredProcedureOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptStoredProcedureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScriptStoredProcedureCompleted(Me, New ScriptStoredProcedureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings and argument shape as the other Script operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptTable", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptTable(ByVal sak As String, ByVal objname As String) As String
            ' The result is read from element 0 because the operation declares no ByRef parameters
            ' that would add further elements.
            Dim results() As Object = Me.Invoke("ScriptTable", New Object() {sak, objname})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ScriptTableAsync(ByVal sak As String, ByVal objname As String)
            Me.ScriptTableAsync(sak, objname, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is handed through untouched and returned in ScriptTableCompletedEventArgs.
        ''' </summary>
        Public Overloads Sub ScriptTableAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptTableOperationCompleted Is Nothing) Then
                Me.ScriptTableOperationCompleted = AddressOf Me.OnScriptTableOperationCompleted
            End If
            Me.InvokeAsync("ScriptTable", New Object() {sak, objname}, Me.ScriptTableOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Callback for the async table script request, posted by the base class when the call
        ''' ends.
        ''' </summary>
        Private Sub OnScriptTableOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptTableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScriptTableCompleted(Me, New ScriptTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings and argument shape as the other Script operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptTrigger", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptTrigger(ByVal sak As String, ByVal objname As String) As String
            ' Argument order is sak and then objname, matching the signature.
            Dim results() As Object = Me.Invoke("ScriptTrigger", New Object() {sak, objname})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ScriptTriggerAsync(ByVal sak As String, ByVal objname As String)
            Me.ScriptTriggerAsync(sak, objname, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own completion field, so async trigger calls do not interfere with the other
        ''' Script operations.
        ''' </summary>
        Public Overloads Sub ScriptTriggerAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptTriggerOperationCompleted Is Nothing) Then
                Me.ScriptTriggerOperationCompleted = AddressOf Me.OnScriptTriggerOperationCompleted
            End If
            Me.InvokeAsync("ScriptTrigger", New Object() {sak, objname}, Me.ScriptTriggerOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the finished call into ScriptTriggerCompletedEventArgs and raises it only when a
        ''' handler is attached.
        ''' </summary>
        Private Sub OnScriptTriggerOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptTriggerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScriptTriggerCompleted(Me, New ScriptTriggerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings and argument shape as the other Script operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptUDF", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptUDF(ByVal sak As String, ByVal objname As String) As String
            ' The blocking call waits for the full SOAP response or throws on a fault or transport
            ' error.
            Dim results() As Object = Me.Invoke("ScriptUDF", New Object() {sak, objname})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ScriptUDFAsync(ByVal sak As String, ByVal objname As String)
            Me.ScriptUDFAsync(sak, objname, Nothing)
        End Sub
        
        ''' <summary>
        ''' The lazy check and the InvokeAsync call below follow the same sequence as every other
        ''' async operation here.
        ''' </summary>
        Public Overloads Sub ScriptUDFAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptUDFOperationCompleted Is Nothing) Then
                Me.ScriptUDFOperationCompleted = AddressOf Me.OnScriptUDFOperationCompleted
            End If
            Me.InvokeAsync("ScriptUDF", New Object() {sak, objname}, Me.ScriptUDFOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for ScriptUDF; the base class supplies error and cancellation state
        ''' alongside the results array.
        ''' </summary>
        Private Sub OnScriptUDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptUDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScriptUDFCompleted(Me, New ScriptUDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding settings and argument shape as the other Script operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptView", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptView(ByVal sak As String, ByVal objname As String) As String
            ' Positional argument array; changing its order would send objname in the sak element.
            Dim results() As Object = Me.Invoke("ScriptView", New Object() {sak, objname})
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub ScriptViewAsync(ByVal sak As String, ByVal objname As String)
            Me.ScriptViewAsync(sak, objname, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the view script request; the string is delivered later through
        ''' ScriptViewCompleted.
        ''' </summary>
        Public Overloads Sub ScriptViewAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptViewOperationCompleted Is Nothing) Then
                Me.ScriptViewOperationCompleted = AddressOf Me.OnScriptViewOperationCompleted
            End If
            Me.InvokeAsync("ScriptView", New Object() {sak, objname}, Me.ScriptViewOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Nothing is raised when no one subscribes, so a result nobody listens for is discarded.
        ''' </summary>
        Private Sub OnScriptViewOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptViewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScriptViewCompleted(Me, New ScriptViewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the job off a project; the boolean reply reports the server's outcome.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ReleaseJobFromProject", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReleaseJobFromProject(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Five arguments, in order: sak, site, jobno, usr, url.
            Dim results() As Object = Me.Invoke("ReleaseJobFromProject", New Object() {sak, site, jobno, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Supplies Nothing as userState and forwards to the full overload.
        ''' </summary>
        Public Overloads Sub ReleaseJobFromProjectAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal usr As String, ByVal url As String)
            Me.ReleaseJobFromProjectAsync(sak, site, jobno, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState must differ between overlapping calls so the base class can track them apart.
        ''' </summary>
        Public Overloads Sub ReleaseJobFromProjectAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.ReleaseJobFromProjectOperationCompleted Is Nothing) Then
                Me.ReleaseJobFromProjectOperationCompleted = AddressOf Me.OnReleaseJobFromProjectOperationCompleted
            End If
            ' The operation name must match the method name, because the base class looks up the
            ' metadata by this string.
            Me.InvokeAsync("ReleaseJobFromProject", New Object() {sak, site, jobno, usr, url}, Me.ReleaseJobFromProjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises ReleaseJobFromProjectCompleted with the results array, so subscribers can read
        ''' the boolean when Error is not set.
        ''' </summary>
        Private Sub OnReleaseJobFromProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReleaseJobFromProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ReleaseJobFromProjectCompleted(Me, New ReleaseJobFromProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The counterpart of ReleaseJobFromProject; it adds prjguid to name the target project.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AssignJobToProject", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AssignJobToProject(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal prjguid As String, ByVal usr As String, ByVal url As String) As Boolean
            ' prjguid sits at index 3, between jobno and usr, mirroring the parameter list.
            Dim results() As Object = Me.Invoke("AssignJobToProject", New Object() {sak, site, jobno, prjguid, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AssignJobToProjectAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal prjguid As String, ByVal usr As String, ByVal url As String)
            Me.AssignJobToProjectAsync(sak, site, jobno, prjguid, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate caching and InvokeAsync hand-off as every other async operation in
        ''' the class.
        ''' </summary>
        Public Overloads Sub AssignJobToProjectAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal prjguid As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.AssignJobToProjectOperationCompleted Is Nothing) Then
                Me.AssignJobToProjectOperationCompleted = AddressOf Me.OnAssignJobToProjectOperationCompleted
            End If
            Me.InvokeAsync("AssignJobToProject", New Object() {sak, site, jobno, prjguid, usr, url}, Me.AssignJobToProjectOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Builds AssignJobToProjectCompletedEventArgs from the base class args once the call
        ''' completes.
        ''' </summary>
        Private Sub OnAssignJobToProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.AssignJobToProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AssignJobToProjectCompleted(Me, New AssignJobToProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The response is a serialized DataSet, which XmlSerializer rebuilds, schema included, on
        ''' the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectList", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectList(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Only sak and site are sent; the DataSet is assembled on the server.
            Dim results() As Object = Me.Invoke("GetProjectList", New Object() {sak, site})
            ' The cast returns the deserialized DataSet as is, so callers must guard against
            ' Nothing if the response element is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Omits userState by passing Nothing.
        ''' </summary>
        Public Overloads Sub GetProjectListAsync(ByVal sak As String, ByVal site As String)
            Me.GetProjectListAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches its completion delegate and starts the list request without blocking.
        ''' </summary>
        Public Overloads Sub GetProjectListAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetProjectListOperationCompleted Is Nothing) Then
                Me.GetProjectListOperationCompleted = AddressOf Me.OnGetProjectListOperationCompleted
            End If
            ' On completion the base class calls OnGetProjectListOperationCompleted on the
            ' captured context.
            Me.InvokeAsync("GetProjectList", New Object() {sak, site}, Me.GetProjectListOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the DataSet result into GetProjectListCompletedEventArgs for subscribers.
        ''' </summary>
        Private Sub OnGetProjectListOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProjectListCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProjectListCompleted(Me, New GetProjectListCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only the key argument and returns the column information as a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTableColumns", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTableColumns(ByVal sak As String) As System.Data.DataSet
            ' A one-element argument array, because sak is the sole parameter.
            Dim results() As Object = Me.Invoke("GetJobTableColumns", New Object() {sak})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetJobTableColumnsAsync(ByVal sak As String)
            Me.GetJobTableColumnsAsync(sak, Nothing)
        End Sub
        
        ''' <summary>
        ''' The completion delegate is created on the first async call and then reused for this
        ''' operation.
        ''' </summary>
        Public Overloads Sub GetJobTableColumnsAsync(ByVal sak As String, ByVal userState As Object)
            If (Me.GetJobTableColumnsOperationCompleted Is Nothing) Then
                Me.GetJobTableColumnsOperationCompleted = AddressOf Me.OnGetJobTableColumnsOperationCompleted
            End If
            ' The request starts here, and the cached delegate runs when the response or fault
            ' arrives.
            Me.InvokeAsync("GetJobTableColumns", New Object() {sak}, Me.GetJobTableColumnsOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
