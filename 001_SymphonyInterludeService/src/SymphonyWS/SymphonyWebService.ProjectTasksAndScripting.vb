' Client-side SOAP calls for releasing object locks, inserting project tasks and task estimates,
' fetching text for a named object through the Script operations, assigning jobs to and releasing
' them from projects, and listing projects. Each operation has a blocking method that passes the
' operation name and an argument array to Invoke, then casts the first element of the returned
' array to the declared type. All operations but the last also have two async overloads and a
' private completion handler; the last has only the shorter async overload. The shorter overload
' forwards to the longer one with Nothing as userState, and the longer one creates a per-operation
' callback delegate the first time, keeps it in a field, and starts InvokeAsync. When the call
' ends, the handler casts its argument to InvokeCompletedEventArgs and raises the matching
' Completed event, but only when a handler is attached.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS

    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ReleaseAllObjectLocks", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReleaseAllObjectLocks(ByVal sak As String)
            ' Invoke finds this proxy method by the name string and reads its SOAP attribute, so
            ' the string must match the method's name exactly. The array entries are serialized in
            ' the order of this method's parameters; here there is only sak. No value is returned,
            ' so the result array is ignored, and a SOAP fault from the server surfaces as an
            ' exception thrown by Invoke rather than as a status value.
            Me.Invoke("ReleaseAllObjectLocks", New Object() {sak})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReleaseAllObjectLocksAsync(ByVal sak As String)
            ' Forwards with Nothing as userState, so ReleaseAllObjectLocksCompleted reports
            ' UserState as Nothing, and two such pending calls cannot be told apart by their state
            ' object.
            Me.ReleaseAllObjectLocksAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReleaseAllObjectLocksAsync(ByVal sak As String, ByVal userState As Object)
            ' The callback delegate is built on the first async call and kept in the field, so
            ' later calls reuse that delegate instead of allocating a new one each time.
            If (Me.ReleaseAllObjectLocksOperationCompleted Is Nothing) Then
                Me.ReleaseAllObjectLocksOperationCompleted = AddressOf Me.OnReleaseAllObjectLocksOperationCompleted
            End If
            ' InvokeAsync returns at once. The base class later calls the stored delegate with an
            ' InvokeCompletedEventArgs that carries the outcome, and userState reaches that
            ' callback unchanged. The same object is also the key that CancelAsync uses to match
            ' this call.
            Me.InvokeAsync("ReleaseAllObjectLocks", New Object() {sak}, Me.ReleaseAllObjectLocksOperationCompleted, userState)
        End Sub
        
        Private Sub OnReleaseAllObjectLocksOperationCompleted(ByVal arg As Object)
            ' The test reads the event's backing field. When no handler is attached, the
            ' completion is dropped together with any Error it carries, so a failed async call
            ' with no subscriber leaves no trace.
            If (Not (Me.ReleaseAllObjectLocksCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync passing this callback an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' This operation has no return value, so plain AsyncCompletedEventArgs is raised
                ' and invokeArgs.Results is not passed on. Only the error, the cancellation flag
                ' and userState reach the handler.
                RaiseEvent ReleaseAllObjectLocksCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertProjectTaskEstimate", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertProjectTaskEstimate(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal hours As Decimal, ByVal qty As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String) As Boolean
            ' The twelve values sit in the same positions as the parameters above, so any
            ' parameter that is added, removed or moved must be changed here and in both async
            ' overloads too. The Decimal values are sent as given: unit_cost 12.50, hours 4 and
            ' qty 2 reach the server as those three numbers, and no total is computed on this
            ' side.
            Dim results() As Object = Me.Invoke("InsertProjectTaskEstimate", New Object() {sak, site, projno, step_no, step_name, costcode, unit_cost, hours, qty, procmethod, usr, url})
            ' results(0) holds the deserialized return value. CType from Object to Boolean turns
            ' Nothing into False, so a False here can come either from the server's answer or from
            ' an absent result value.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertProjectTaskEstimateAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal hours As Decimal, ByVal qty As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String)
            ' Passes all twelve values through in the same order and adds Nothing as userState, so
            ' InsertProjectTaskEstimateCompleted later reports UserState as Nothing.
            Me.InsertProjectTaskEstimateAsync(sak, site, projno, step_no, step_name, costcode, unit_cost, hours, qty, procmethod, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertProjectTaskEstimateAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal hours As Decimal, ByVal qty As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' Sets the callback field only once; after the first async call this branch is
            ' skipped.
            If (Me.InsertProjectTaskEstimateOperationCompleted Is Nothing) Then
                Me.InsertProjectTaskEstimateOperationCompleted = AddressOf Me.OnInsertProjectTaskEstimateOperationCompleted
            End If
            ' InvokeAsync serializes against the blocking method named by the string, not against
            ' this overload. The array must therefore follow the blocking method's parameter
            ' order, which matches the array built there.
            Me.InvokeAsync("InsertProjectTaskEstimate", New Object() {sak, site, projno, step_no, step_name, costcode, unit_cost, hours, qty, procmethod, usr, url}, Me.InsertProjectTaskEstimateOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertProjectTaskEstimateOperationCompleted(ByVal arg As Object)
            ' When no handler is subscribed, nothing is raised, so the Boolean returned by an
            ' async call can only be seen through this event.
            If (Not (Me.InsertProjectTaskEstimateCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array goes into the typed args together with the error, the
                ' cancellation flag and userState, so the handler receives the server's reply
                ' along with the outcome.
                RaiseEvent InsertProjectTaskEstimateCompleted(Me, New InsertProjectTaskEstimateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertProjectTask", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertProjectTask(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Has the same shape as the estimate call but without hours and qty. It sends ten
            ' values in declared parameter order, and unit_cost is the only Decimal among them.
            Dim results() As Object = Me.Invoke("InsertProjectTask", New Object() {sak, site, projno, step_no, step_name, costcode, unit_cost, procmethod, usr, url})
            ' A Nothing in results(0) becomes False through CType; a True or False sent by the
            ' server is returned unchanged.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String)
            ' Forwards the ten values plus Nothing as userState. For example, a call with step_no
            ' "10" ends in InsertProjectTaskCompleted with UserState Nothing.
            Me.InsertProjectTaskAsync(sak, site, projno, step_no, step_name, costcode, unit_cost, procmethod, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal step_no As String, ByVal step_name As String, ByVal costcode As String, ByVal unit_cost As Decimal, ByVal procmethod As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' Creates the delegate the first time it is needed; this keeps one callback per
            ' operation for the lifetime of the proxy instance.
            If (Me.InsertProjectTaskOperationCompleted Is Nothing) Then
                Me.InsertProjectTaskOperationCompleted = AddressOf Me.OnInsertProjectTaskOperationCompleted
            End If
            ' The operation name string selects the remote method, so a misspelling fails at run
            ' time, not at compile time.
            Me.InvokeAsync("InsertProjectTask", New Object() {sak, site, projno, step_no, step_name, costcode, unit_cost, procmethod, usr, url}, Me.InsertProjectTaskOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertProjectTaskOperationCompleted(ByVal arg As Object)
            ' Follows the same rule as the other completion handlers: with no subscriber, no event
            ' is raised and the outcome is discarded.
            If (Not (Me.InsertProjectTaskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent InsertProjectTaskCompleted(Me, New InsertProjectTaskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptDefault", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptDefault(ByVal sak As String, ByVal objname As String) As String
            ' The Script operations share one pattern: sak and objname are sent and a String comes
            ' back.
            Dim results() As Object = Me.Invoke("ScriptDefault", New Object() {sak, objname})
            ' CType keeps a Nothing result as Nothing, so a caller that reads the returned String
            ' must handle Nothing.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScriptDefaultAsync(ByVal sak As String, ByVal objname As String)
            ' Example: ScriptDefaultAsync(k, name) becomes ScriptDefaultAsync(k, name, Nothing),
            ' and the ScriptDefaultCompleted handler then sees UserState Nothing.
            Me.ScriptDefaultAsync(sak, objname, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScriptDefaultAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            ' The callback field is filled only on first use; each Script operation keeps its own
            ' field and handler.
            If (Me.ScriptDefaultOperationCompleted Is Nothing) Then
                Me.ScriptDefaultOperationCompleted = AddressOf Me.OnScriptDefaultOperationCompleted
            End If
            ' Giving each call its own userState lets one ScriptDefaultCompleted handler tell
            ' several outstanding requests apart, because the event hands that object back
            ' unchanged.
            Me.InvokeAsync("ScriptDefault", New Object() {sak, objname}, Me.ScriptDefaultOperationCompleted, userState)
        End Sub
        
        Private Sub OnScriptDefaultOperationCompleted(ByVal arg As Object)
            ' When the event has no subscriber, the returned String and any error are dropped
            ' here.
            If (Not (Me.ScriptDefaultCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScriptDefaultCompleted(Me, New ScriptDefaultCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptRule", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptRule(ByVal sak As String, ByVal objname As String) As String
            ' Identical to ScriptDefault apart from the operation name. When renaming, the string,
            ' the method name and the action in the attribute must stay consistent.
            Dim results() As Object = Me.Invoke("ScriptRule", New Object() {sak, objname})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScriptRuleAsync(ByVal sak As String, ByVal objname As String)
            ' Forwards objname unchanged and adds Nothing as userState.
            Me.ScriptRuleAsync(sak, objname, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScriptRuleAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptRuleOperationCompleted Is Nothing) Then
                Me.ScriptRuleOperationCompleted = AddressOf Me.OnScriptRuleOperationCompleted
            End If
            ' The array has two entries, sak then objname, matching the two parameters of the
            ' blocking ScriptRule method.
            Me.InvokeAsync("ScriptRule", New Object() {sak, objname}, Me.ScriptRuleOperationCompleted, userState)
        End Sub
        
        Private Sub OnScriptRuleOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptRuleCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the raw Results array; the String is not read out here.
                RaiseEvent ScriptRuleCompleted(Me, New ScriptRuleCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptStoredProcedure", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptStoredProcedure(ByVal sak As String, ByVal objname As String) As String
            ' Sends sak and objname and returns the String reply; the name passed is not checked
            ' on this side.
            Dim results() As Object = Me.Invoke("ScriptStoredProcedure", New Object() {sak, objname})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScriptStoredProcedureAsync(ByVal sak As String, ByVal objname As String)
            ' Forwards with Nothing as userState, like the other short overloads.
            Me.ScriptStoredProcedureAsync(sak, objname, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScriptStoredProcedureAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptStoredProcedureOperationCompleted Is Nothing) Then
                Me.ScriptStoredProcedureOperationCompleted = AddressOf Me.OnScriptStoredProcedureOperationCompleted
            End If
            ' Uses its own callback field, so completions of this operation never reach another
            ' operation's event.
            Me.InvokeAsync("ScriptStoredProcedure", New Object() {sak, objname}, Me.ScriptStoredProcedureOperationCompleted, userState)
        End Sub
        
        Private Sub OnScriptStoredProcedureOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptStoredProcedureCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler is attached; otherwise the outcome is discarded.
                RaiseEvent ScriptStoredProcedureCompleted(Me, New ScriptStoredProcedureCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptTable", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptTable(ByVal sak As String, ByVal objname As String) As String
            ' Same two-value request as the other Script calls, addressed to the ScriptTable
            ' operation by its name string.
            Dim results() As Object = Me.Invoke("ScriptTable", New Object() {sak, objname})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScriptTableAsync(ByVal sak As String, ByVal objname As String)
            Me.ScriptTableAsync(sak, objname, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScriptTableAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptTableOperationCompleted Is Nothing) Then
                Me.ScriptTableOperationCompleted = AddressOf Me.OnScriptTableOperationCompleted
            End If
            ' InvokeAsync returns before the reply arrives; the result reaches callers only
            ' through ScriptTableCompleted.
            Me.InvokeAsync("ScriptTable", New Object() {sak, objname}, Me.ScriptTableOperationCompleted, userState)
        End Sub
        
        Private Sub OnScriptTableOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptTableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScriptTableCompleted(Me, New ScriptTableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptTrigger", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptTrigger(ByVal sak As String, ByVal objname As String, ByVal objtrigger As String) As String
            ' ScriptTrigger takes a third string, objtrigger, after objname, and it goes third in
            ' the array to match its parameter position. Swapping it with objname would send each
            ' value under the other's name.
            Dim results() As Object = Me.Invoke("ScriptTrigger", New Object() {sak, objname, objtrigger})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScriptTriggerAsync(ByVal sak As String, ByVal objname As String, ByVal objtrigger As String)
            ' Forwards all three strings and adds Nothing as userState.
            Me.ScriptTriggerAsync(sak, objname, objtrigger, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScriptTriggerAsync(ByVal sak As String, ByVal objname As String, ByVal objtrigger As String, ByVal userState As Object)
            If (Me.ScriptTriggerOperationCompleted Is Nothing) Then
                Me.ScriptTriggerOperationCompleted = AddressOf Me.OnScriptTriggerOperationCompleted
            End If
            ' The three-element array mirrors the blocking method's signature in count and order.
            Me.InvokeAsync("ScriptTrigger", New Object() {sak, objname, objtrigger}, Me.ScriptTriggerOperationCompleted, userState)
        End Sub
        
        Private Sub OnScriptTriggerOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptTriggerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive Results, Error, Cancelled and UserState in the same order
                ' as the other typed completions.
                RaiseEvent ScriptTriggerCompleted(Me, New ScriptTriggerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptUDF", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptUDF(ByVal sak As String, ByVal objname As String) As String
            ' Another two-value Script call; only the operation name separates it from
            ' ScriptDefault.
            Dim results() As Object = Me.Invoke("ScriptUDF", New Object() {sak, objname})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScriptUDFAsync(ByVal sak As String, ByVal objname As String)
            Me.ScriptUDFAsync(sak, objname, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScriptUDFAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptUDFOperationCompleted Is Nothing) Then
                Me.ScriptUDFOperationCompleted = AddressOf Me.OnScriptUDFOperationCompleted
            End If
            ' The callback delegate comes from the field set just above, so it is never Nothing
            ' when passed here.
            Me.InvokeAsync("ScriptUDF", New Object() {sak, objname}, Me.ScriptUDFOperationCompleted, userState)
        End Sub
        
        Private Sub OnScriptUDFOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptUDFCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Without a subscriber, the result of an async ScriptUDF call cannot be read.
                RaiseEvent ScriptUDFCompleted(Me, New ScriptUDFCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptView", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptView(ByVal sak As String, ByVal objname As String) As String
            ' Sends sak and objname to the ScriptView operation and casts the first result to
            ' String, where Nothing stays Nothing.
            Dim results() As Object = Me.Invoke("ScriptView", New Object() {sak, objname})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScriptViewAsync(ByVal sak As String, ByVal objname As String)
            Me.ScriptViewAsync(sak, objname, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScriptViewAsync(ByVal sak As String, ByVal objname As String, ByVal userState As Object)
            If (Me.ScriptViewOperationCompleted Is Nothing) Then
                Me.ScriptViewOperationCompleted = AddressOf Me.OnScriptViewOperationCompleted
            End If
            ' The two-entry array must match the blocking ScriptView signature.
            Me.InvokeAsync("ScriptView", New Object() {sak, objname}, Me.ScriptViewOperationCompleted, userState)
        End Sub
        
        Private Sub OnScriptViewOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptViewCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent ScriptViewCompleted(Me, New ScriptViewCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScriptIndexes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScriptIndexes(ByVal sak As String, ByVal objname As String, ByVal objidx As String) As String
            ' ScriptIndexes sends objidx as a third string after objname, in the same layout as
            ' ScriptTrigger.
            Dim results() As Object = Me.Invoke("ScriptIndexes", New Object() {sak, objname, objidx})
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScriptIndexesAsync(ByVal sak As String, ByVal objname As String, ByVal objidx As String)
            Me.ScriptIndexesAsync(sak, objname, objidx, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScriptIndexesAsync(ByVal sak As String, ByVal objname As String, ByVal objidx As String, ByVal userState As Object)
            If (Me.ScriptIndexesOperationCompleted Is Nothing) Then
                Me.ScriptIndexesOperationCompleted = AddressOf Me.OnScriptIndexesOperationCompleted
            End If
            ' The array order sak, objname, objidx must stay identical to the blocking method's
            ' parameter order.
            Me.InvokeAsync("ScriptIndexes", New Object() {sak, objname, objidx}, Me.ScriptIndexesOperationCompleted, userState)
        End Sub
        
        Private Sub OnScriptIndexesOperationCompleted(ByVal arg As Object)
            If (Not (Me.ScriptIndexesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only with a subscriber; the typed args carry the raw Results array.
                RaiseEvent ScriptIndexesCompleted(Me, New ScriptIndexesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ReleaseJobFromProject", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReleaseJobFromProject(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Sends five values in parameter order: sak, site, jobno, usr, url. Unlike
            ' AssignJobToProject, no prjguid is sent, so the job is named by jobno and site alone.
            Dim results() As Object = Me.Invoke("ReleaseJobFromProject", New Object() {sak, site, jobno, usr, url})
            ' As with the other Boolean calls, a Nothing result becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReleaseJobFromProjectAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal usr As String, ByVal url As String)
            Me.ReleaseJobFromProjectAsync(sak, site, jobno, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReleaseJobFromProjectAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.ReleaseJobFromProjectOperationCompleted Is Nothing) Then
                Me.ReleaseJobFromProjectOperationCompleted = AddressOf Me.OnReleaseJobFromProjectOperationCompleted
            End If
            ' Uses its own callback field, so its completions reach only
            ' ReleaseJobFromProjectCompleted.
            Me.InvokeAsync("ReleaseJobFromProject", New Object() {sak, site, jobno, usr, url}, Me.ReleaseJobFromProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnReleaseJobFromProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReleaseJobFromProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply reaches an async caller only through this event's args.
                RaiseEvent ReleaseJobFromProjectCompleted(Me, New ReleaseJobFromProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AssignJobToProject", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AssignJobToProject(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal prjguid As String, ByVal usr As String, ByVal url As String) As Boolean
            ' prjguid is sent as a String. This method does not check that it parses as a Guid, so
            ' a malformed value goes to the server unchanged.
            Dim results() As Object = Me.Invoke("AssignJobToProject", New Object() {sak, site, jobno, prjguid, usr, url})
            ' Returns the server's Boolean; a Nothing result becomes False through CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AssignJobToProjectAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal prjguid As String, ByVal usr As String, ByVal url As String)
            Me.AssignJobToProjectAsync(sak, site, jobno, prjguid, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AssignJobToProjectAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal prjguid As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.AssignJobToProjectOperationCompleted Is Nothing) Then
                Me.AssignJobToProjectOperationCompleted = AddressOf Me.OnAssignJobToProjectOperationCompleted
            End If
            ' The six-value array follows the blocking method's parameter order, with prjguid
            ' fourth between jobno and usr.
            Me.InvokeAsync("AssignJobToProject", New Object() {sak, site, jobno, prjguid, usr, url}, Me.AssignJobToProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnAssignJobToProjectOperationCompleted(ByVal arg As Object)
            If (Not (Me.AssignJobToProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the raw Results array, the error, the cancellation flag and userState
                ' into the typed args.
                RaiseEvent AssignJobToProjectCompleted(Me, New AssignJobToProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectList", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectList(ByVal sak As String, ByVal site As String, ByVal filter As String) As System.Data.DataSet
            ' site and filter pass through unchanged; this method filters nothing itself, and the
            ' reply is deserialized into a System.Data.DataSet.
            Dim results() As Object = Me.Invoke("GetProjectList", New Object() {sak, site, filter})
            ' CType leaves a Nothing result as Nothing, so an absent reply gives a null DataSet
            ' rather than an empty one.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProjectListAsync(ByVal sak As String, ByVal site As String, ByVal filter As String)
            ' Forwards sak, site and filter unchanged, with Nothing as userState in the last
            ' position.
            Me.GetProjectListAsync(sak, site, filter, Nothing)
        End Sub
        
    End Class

End Namespace
