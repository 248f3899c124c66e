' Wraps a remote SOAP service so callers can run job-category, job-template, project-task, proxy,
' time-zone and job resource or staff operations as ordinary method calls. Each operation comes in
' three public forms: a blocking function, a short async overload, and a full async overload. The
' blocking function sends the request through Invoke and casts the first returned value. The short
' async overload forwards with no user state, and the full one starts InvokeAsync with a cached
' callback for that operation. That callback turns the base class's completion arguments into an
' operation-specific event, so handlers must be attached to the matching Completed event before an
' async call starts.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Data
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteJobCategoryOption", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteJobCategoryOption(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal category As String, ByVal strOption As String, ByVal user As String, ByVal page As String) As Boolean
            ' Invoke finds this method by the name string and reads its SoapDocumentMethod
            ' attribute, so the string must equal the function name. Values are serialized by
            ' position into the wrapped request element, so the array order must follow the
            ' parameter list. A SOAP fault from the server is thrown from this call as an
            ' exception, and nothing is returned.
            Dim results() As Object = Me.Invoke("DeleteJobCategoryOption", New Object() {sak, site, rid, category, strOption, user, page})
            ' With no ByRef parameters, Invoke returns a one-element array holding the return
            ' value. Under Option Strict Off, CType performs a runtime Boolean conversion, so a
            ' Nothing value would come back as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteJobCategoryOptionAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal category As String, ByVal strOption As String, ByVal user As String, ByVal page As String)
            ' Passing Nothing as userState leaves the completion event with no way to tell this
            ' call apart from other pending calls of the same operation. Use the longer overload
            ' when several calls may be in flight.
            Me.DeleteJobCategoryOptionAsync(sak, site, rid, category, strOption, user, page, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteJobCategoryOptionAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal category As String, ByVal strOption As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and kept in
            ' DeleteJobCategoryOptionOperationCompleted, so every later call reuses that one
            ' instance.
            If (Me.DeleteJobCategoryOptionOperationCompleted Is Nothing) Then
                ' Binds the private handler below to this proxy instance; the base class later
                ' calls it with the completion arguments typed as Object.
                Me.DeleteJobCategoryOptionOperationCompleted = AddressOf Me.OnDeleteJobCategoryOptionOperationCompleted
            End If
            ' Returns at once without waiting for the reply. The values go in the same order as in
            ' the blocking call. userState comes back untouched in the event arguments, which also
            ' makes it the value to pass to CancelAsync.
            Me.InvokeAsync("DeleteJobCategoryOption", New Object() {sak, site, rid, category, strOption, user, page}, Me.DeleteJobCategoryOptionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base class calls this when the request ends, posting it through the synchronization
        ''' context that was current when InvokeAsync was called. In a forms application, handlers
        ''' therefore run on the thread that started the call.
        ''' </summary>
        Private Sub OnDeleteJobCategoryOptionOperationCompleted(ByVal arg As Object)
            ' DeleteJobCategoryOptionCompletedEvent is the delegate field behind the
            ' DeleteJobCategoryOptionCompleted event. When nobody has subscribed it is Nothing,
            ' and the outcome, including any error, is dropped without notice.
            If (Not (Me.DeleteJobCategoryOptionCompletedEvent) Is Nothing) Then
                ' The base class hands over InvokeCompletedEventArgs boxed as Object; the cast
                ' exposes Results, Error, Cancelled and UserState.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The four values are forwarded unchanged. When Error is set or Cancelled is True,
                ' the Results array carries no usable reply, so handlers should test those first.
                RaiseEvent DeleteJobCategoryOptionCompleted(Me, New DeleteJobCategoryOptionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobUnusedFields", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobUnusedFields(ByVal sak As String, ByVal site As String, ByVal job_type As String) As System.Data.DataSet
            ' Sends sak, site and job_type in that order. Under the literal wrapped binding each
            ' parameter name becomes an XML element name, so renaming job_type to match jobType in
            ' GetJobTemplateField would change the request the service receives.
            Dim results() As Object = Me.Invoke("GetJobUnusedFields", New Object() {sak, site, job_type})
            ' The reply is read back into a DataSet from its XML form. A Nothing result passes
            ' through as Nothing, and any other type makes this cast throw InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobUnusedFieldsAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String)
            ' A convenience overload for callers that subscribe to GetJobUnusedFieldsCompleted and
            ' do not need to match replies to requests.
            Me.GetJobUnusedFieldsAsync(sak, site, job_type, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobUnusedFieldsAsync(ByVal sak As String, ByVal site As String, ByVal job_type As String, ByVal userState As Object)
            ' Each operation keeps its own callback field, so completions of this call never reach
            ' another operation's handler, even when several operations run at once.
            If (Me.GetJobUnusedFieldsOperationCompleted Is Nothing) Then
                Me.GetJobUnusedFieldsOperationCompleted = AddressOf Me.OnGetJobUnusedFieldsOperationCompleted
            End If
            ' The SOAP action and namespaces come from the attribute on GetJobUnusedFields, which
            ' InvokeAsync locates through the same name string as the blocking call.
            Me.InvokeAsync("GetJobUnusedFields", New Object() {sak, site, job_type}, Me.GetJobUnusedFieldsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobUnusedFieldsOperationCompleted(ByVal arg As Object)
            ' Subscribe to GetJobUnusedFieldsCompleted before calling GetJobUnusedFieldsAsync; a
            ' handler added after the reply has been handled misses it.
            If (Not (Me.GetJobUnusedFieldsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event arguments wrap the raw Results array, and the DataSet is element zero,
                ' as in the blocking form.
                RaiseEvent GetJobUnusedFieldsCompleted(Me, New GetJobUnusedFieldsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTemplateField", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTemplateField(ByVal sak As String, ByVal site As String, ByVal jobType As String, ByVal field As String) As System.Data.DataSet
            ' Sends four values in the order sak, site, jobType, field. Because jobType and field
            ' are both String, a caller who swaps them gets no compiler error, but the service
            ' receives each value under the other element name.
            Dim results() As Object = Me.Invoke("GetJobTemplateField", New Object() {sak, site, jobType, field})
            ' The caller receives the DataSet as deserialized; this method does not check whether
            ' it holds any tables or rows.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal jobType As String, ByVal field As String)
            ' Delegates to the five-argument overload with no user state.
            Me.GetJobTemplateFieldAsync(sak, site, jobType, field, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTemplateFieldAsync(ByVal sak As String, ByVal site As String, ByVal jobType As String, ByVal field As String, ByVal userState As Object)
            If (Me.GetJobTemplateFieldOperationCompleted Is Nothing) Then
                ' The check and the assignment are not locked. Two threads making the first call
                ' together may each create a delegate, but both delegates point at the same
                ' handler.
                Me.GetJobTemplateFieldOperationCompleted = AddressOf Me.OnGetJobTemplateFieldOperationCompleted
            End If
            ' Starts the request and returns; the DataSet reaches subscribers only through
            ' GetJobTemplateFieldCompleted.
            Me.InvokeAsync("GetJobTemplateField", New Object() {sak, site, jobType, field}, Me.GetJobTemplateFieldOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTemplateFieldOperationCompleted(ByVal arg As Object)
            ' This uses the same subscriber check as the other handlers: with no handler attached,
            ' the DataSet reply is discarded.
            If (Not (Me.GetJobTemplateFieldCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is the object given to the five-argument overload, or Nothing when the
                ' four-argument overload started the call.
                RaiseEvent GetJobTemplateFieldCompleted(Me, New GetJobTemplateFieldCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCategoryOptions", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCategoryOptions(ByVal sak As String, ByVal PJGUID As String) As System.Data.DataSet
            ' Unlike the site-based operations above, only sak and PJGUID are sent. PJGUID is
            ' passed as a String, so its format is not checked on the client.
            Dim results() As Object = Me.Invoke("GetCategoryOptions", New Object() {sak, PJGUID})
            ' Element zero holds the DataSet; a Nothing reply comes back as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetCategoryOptionsAsync(ByVal sak As String, ByVal PJGUID As String)
            ' Forwards to the three-argument overload with Nothing as userState.
            Me.GetCategoryOptionsAsync(sak, PJGUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetCategoryOptionsAsync(ByVal sak As String, ByVal PJGUID As String, ByVal userState As Object)
            If (Me.GetCategoryOptionsOperationCompleted Is Nothing) Then
                ' Caches the handler for GetCategoryOptions, kept separate from the
                ' GetProjectTasks callback even though both operations take the same two values.
                Me.GetCategoryOptionsOperationCompleted = AddressOf Me.OnGetCategoryOptionsOperationCompleted
            End If
            ' Returns at once; any fault reaches the caller only through the Error property in
            ' GetCategoryOptionsCompleted, not as a thrown exception.
            Me.InvokeAsync("GetCategoryOptions", New Object() {sak, PJGUID}, Me.GetCategoryOptionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCategoryOptionsOperationCompleted(ByVal arg As Object)
            ' Handlers of GetCategoryOptionsCompleted are the only receivers of the async reply.
            If (Not (Me.GetCategoryOptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed arguments from the raw completion values so subscribers can
                ' read the DataSet without handling the Object array themselves.
                RaiseEvent GetCategoryOptionsCompleted(Me, New GetCategoryOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectTasks", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectTasks(ByVal sak As String, ByVal PJGUID As String) As System.Data.DataSet
            ' Shares the two-value request shape of GetCategoryOptions. The operation name string
            ' is what tells Invoke which attribute, and so which SOAP action, to use.
            Dim results() As Object = Me.Invoke("GetProjectTasks", New Object() {sak, PJGUID})
            ' The DataSet is returned as deserialized, with no filtering on the client.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProjectTasksAsync(ByVal sak As String, ByVal PJGUID As String)
            Me.GetProjectTasksAsync(sak, PJGUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProjectTasksAsync(ByVal sak As String, ByVal PJGUID As String, ByVal userState As Object)
            If (Me.GetProjectTasksOperationCompleted Is Nothing) Then
                ' Binds OnGetProjectTasksOperationCompleted once; later calls reuse the stored
                ' delegate.
                Me.GetProjectTasksOperationCompleted = AddressOf Me.OnGetProjectTasksOperationCompleted
            End If
            ' The argument array here must match the one in GetProjectTasks, since both are
            ' serialized by position.
            Me.InvokeAsync("GetProjectTasks", New Object() {sak, PJGUID}, Me.GetProjectTasksOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectTasksOperationCompleted(ByVal arg As Object)
            ' With no subscriber to GetProjectTasksCompleted, the reply and any error are ignored.
            If (Not (Me.GetProjectTasksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results, Error, Cancelled and UserState through unchanged.
                RaiseEvent GetProjectTasksCompleted(Me, New GetProjectTasksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertSiteProjectTask", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertSiteProjectTask(ByVal sak As String, ByVal site As String, ByVal PJGUID As String, ByVal PJOGUID As String, ByVal projCode As String, ByVal StepNo As String, ByVal StepName As String, ByVal CostCode As String, ByVal processmethod As String, ByVal enabled As Integer, ByVal required As Integer, ByVal always As Integer, ByVal isqc As Integer, ByVal isdly As Integer, ByVal user As String, ByVal url As String) As Boolean
            ' Sends sixteen values in signature order. These are five String identifiers, StepNo,
            ' StepName, CostCode and processmethod, five Integer flags from enabled to isdly, and
            ' then user and url. The flags are all Integer and adjacent, so swapping two of them
            ' compiles and silently changes the request. StepNo is a String, so a step number such
            ' as 10 is passed as "10".
            Dim results() As Object = Me.Invoke("InsertSiteProjectTask", New Object() {sak, site, PJGUID, PJOGUID, projCode, StepNo, StepName, CostCode, processmethod, enabled, required, always, isqc, isdly, user, url})
            ' Only the Boolean reply comes back; no identifier for the inserted task is returned
            ' to the caller.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub InsertSiteProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal PJGUID As String, ByVal PJOGUID As String, ByVal projCode As String, ByVal StepNo As String, ByVal StepName As String, ByVal CostCode As String, ByVal processmethod As String, ByVal enabled As Integer, ByVal required As Integer, ByVal always As Integer, ByVal isqc As Integer, ByVal isdly As Integer, ByVal user As String, ByVal url As String)
            ' Passes Nothing as the seventeenth argument, which selects the overload that takes
            ' userState.
            Me.InsertSiteProjectTaskAsync(sak, site, PJGUID, PJOGUID, projCode, StepNo, StepName, CostCode, processmethod, enabled, required, always, isqc, isdly, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub InsertSiteProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal PJGUID As String, ByVal PJOGUID As String, ByVal projCode As String, ByVal StepNo As String, ByVal StepName As String, ByVal CostCode As String, ByVal processmethod As String, ByVal enabled As Integer, ByVal required As Integer, ByVal always As Integer, ByVal isqc As Integer, ByVal isdly As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Creates the InsertSiteProjectTask callback only when none is stored yet.
            If (Me.InsertSiteProjectTaskOperationCompleted Is Nothing) Then
                Me.InsertSiteProjectTaskOperationCompleted = AddressOf Me.OnInsertSiteProjectTaskOperationCompleted
            End If
            ' The array built here must stay identical in order to the one in
            ' InsertSiteProjectTask, because the two lists are maintained separately.
            Me.InvokeAsync("InsertSiteProjectTask", New Object() {sak, site, PJGUID, PJOGUID, projCode, StepNo, StepName, CostCode, processmethod, enabled, required, always, isqc, isdly, user, url}, Me.InsertSiteProjectTaskOperationCompleted, userState)
        End Sub
        
        Private Sub OnInsertSiteProjectTaskOperationCompleted(ByVal arg As Object)
            ' The InsertSiteProjectTaskCompleted delegate field is Nothing until a handler is
            ' added, and then the reply is skipped.
            If (Not (Me.InsertSiteProjectTaskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result stays inside Results until the event arguments expose it to
                ' handlers.
                RaiseEvent InsertSiteProjectTaskCompleted(Me, New InsertSiteProjectTaskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteProjectTask", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteProjectTask(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal projCode As String, ByVal StepName As String, ByVal user As String, ByVal url As String) As Boolean
            ' The row is addressed by the Integer rid, while projCode and StepName are sent as
            ' well. All seven values travel together in this order; for example, rid 42 goes
            ' third, after sak and site.
            Dim results() As Object = Me.Invoke("DeleteSiteProjectTask", New Object() {sak, site, rid, projCode, StepName, user, url})
            ' Returns the service's Boolean answer; a Nothing element converts to False under
            ' Option Strict Off.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal projCode As String, ByVal StepName As String, ByVal user As String, ByVal url As String)
            ' Forwards with Nothing as userState, so replies from concurrent deletes cannot be
            ' told apart.
            Me.DeleteSiteProjectTaskAsync(sak, site, rid, projCode, StepName, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteProjectTaskAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal projCode As String, ByVal StepName As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteSiteProjectTaskOperationCompleted Is Nothing) Then
                Me.DeleteSiteProjectTaskOperationCompleted = AddressOf Me.OnDeleteSiteProjectTaskOperationCompleted
            End If
            ' Keeps the same seven-value order as DeleteSiteProjectTask; rid stays an Integer in
            ' the array.
            Me.InvokeAsync("DeleteSiteProjectTask", New Object() {sak, site, rid, projCode, StepName, user, url}, Me.DeleteSiteProjectTaskOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSiteProjectTaskOperationCompleted(ByVal arg As Object)
            ' Skips event creation when DeleteSiteProjectTaskCompleted has no handlers.
            If (Not (Me.DeleteSiteProjectTaskCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the Boolean reply together with Error and Cancelled from the base
                ' class.
                RaiseEvent DeleteSiteProjectTaskCompleted(Me, New DeleteSiteProjectTaskCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProxiesForUser", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProxiesForUser(ByVal sak As String, ByVal site As String, ByVal user As String) As System.Data.DataSet
            ' Sends three Strings: sak, site and user. The DataSet reply is whatever the service
            ' returns for that user at that site.
            Dim results() As Object = Me.Invoke("GetProxiesForUser", New Object() {sak, site, user})
            ' A Nothing result comes back as Nothing, and another type raises
            ' InvalidCastException.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProxiesForUserAsync(ByVal sak As String, ByVal site As String, ByVal user As String)
            ' Short form with no user state.
            Me.GetProxiesForUserAsync(sak, site, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProxiesForUserAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal userState As Object)
            If (Me.GetProxiesForUserOperationCompleted Is Nothing) Then
                Me.GetProxiesForUserOperationCompleted = AddressOf Me.OnGetProxiesForUserOperationCompleted
            End If
            ' Uses the stored GetProxiesForUser callback, set on the first call just above.
            Me.InvokeAsync("GetProxiesForUser", New Object() {sak, site, user}, Me.GetProxiesForUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProxiesForUserOperationCompleted(ByVal arg As Object)
            ' GetProxiesForUserCompletedEvent is Nothing while there are no subscribers, and then
            ' nothing is raised.
            If (Not (Me.GetProxiesForUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the raw completion values into the typed event arguments.
                RaiseEvent GetProxiesForUserCompleted(Me, New GetProxiesForUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/SetUserTimeZone", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SetUserTimeZone(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal TimeZoneID As String) As Boolean
            ' TimeZoneID is sent as a plain String, with no check on the client that it names a
            ' known time zone.
            Dim results() As Object = Me.Invoke("SetUserTimeZone", New Object() {sak, site, user, TimeZoneID})
            ' Converts element zero to Boolean; under Option Strict Off a Nothing value becomes
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub SetUserTimeZoneAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal TimeZoneID As String)
            ' Forwards to the five-argument overload with Nothing as userState.
            Me.SetUserTimeZoneAsync(sak, site, user, TimeZoneID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub SetUserTimeZoneAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal TimeZoneID As String, ByVal userState As Object)
            If (Me.SetUserTimeZoneOperationCompleted Is Nothing) Then
                Me.SetUserTimeZoneOperationCompleted = AddressOf Me.OnSetUserTimeZoneOperationCompleted
            End If
            ' The same four values in the same order as SetUserTimeZone, sent without blocking the
            ' caller.
            Me.InvokeAsync("SetUserTimeZone", New Object() {sak, site, user, TimeZoneID}, Me.SetUserTimeZoneOperationCompleted, userState)
        End Sub
        
        Private Sub OnSetUserTimeZoneOperationCompleted(ByVal arg As Object)
            ' SetUserTimeZoneCompleted must have a handler, or the reply is dropped here.
            If (Not (Me.SetUserTimeZoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets handlers match this reply to the call that started it.
                RaiseEvent SetUserTimeZoneCompleted(Me, New SetUserTimeZoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddResourceToJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddResourceToJob(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Sends seventeen values, the most of any request here. unit_cost goes as a Decimal
            ' and the meter readings as Integers, exactly as passed. For example, startmeter 100,
            ' endmeter 250 and wastemeter 5 reach the service unchanged, since this client does no
            ' arithmetic on them. The scheduled, started and completed values travel as Strings,
            ' with tzStandardName sent alongside.
            Dim results() As Object = Me.Invoke("AddResourceToJob", New Object() {sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, resource, startmeter, endmeter, wastemeter, comments, user, url, tzStandardName})
            ' Returns the service's Boolean answer as converted by CType.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddResourceToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Passes Nothing as the eighteenth argument to reach the userState overload.
            Me.AddResourceToJobAsync(sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, resource, startmeter, endmeter, wastemeter, comments, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddResourceToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal resource As String, ByVal startmeter As Integer, ByVal endmeter As Integer, ByVal wastemeter As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AddResourceToJobOperationCompleted Is Nothing) Then
                Me.AddResourceToJobOperationCompleted = AddressOf Me.OnAddResourceToJobOperationCompleted
            End If
            ' This long positional list must stay in step with the one in AddResourceToJob. The
            ' three Integer meters are adjacent, so a swap would not be caught at compile time.
            Me.InvokeAsync("AddResourceToJob", New Object() {sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, resource, startmeter, endmeter, wastemeter, comments, user, url, tzStandardName}, Me.AddResourceToJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddResourceToJobOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to AddResourceToJobCompleted, the outcome is discarded.
            If (Not (Me.AddResourceToJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion values for handlers; the Boolean is element zero of
                ' Results.
                RaiseEvent AddResourceToJobCompleted(Me, New AddResourceToJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddStaffMemberToJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddStaffMemberToJob(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal personnel As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Sends sixteen values. It differs from AddResourceToJob by sending personnel, hours
            ' as a Decimal and quantity as an Integer in place of resource and the three meters.
            ' For example, hours 7.5 and quantity 2 are sent as given, with unit_cost beside them,
            ' and nothing here multiplies cost by hours or quantity.
            Dim results() As Object = Me.Invoke("AddStaffMemberToJob", New Object() {sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, personnel, hours, quantity, comments, user, url, tzStandardName})
            ' Returns the Boolean answer; a SOAP fault has already been thrown by Invoke before
            ' this line.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddStaffMemberToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal personnel As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Forwards with Nothing as userState.
            Me.AddStaffMemberToJobAsync(sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, personnel, hours, quantity, comments, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddStaffMemberToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal scheduled As String, ByVal started As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal personnel As String, ByVal hours As Decimal, ByVal quantity As Integer, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AddStaffMemberToJobOperationCompleted Is Nothing) Then
                ' Stores the AddStaffMemberToJob handler once for reuse by later async calls.
                Me.AddStaffMemberToJobOperationCompleted = AddressOf Me.OnAddStaffMemberToJobOperationCompleted
            End If
            ' Must keep the same order as AddStaffMemberToJob. hours is a Decimal and quantity an
            ' Integer, so swapping those two would still compile, because VB widens the Integer to
            ' Decimal and narrows the Decimal back to Integer.
            Me.InvokeAsync("AddStaffMemberToJob", New Object() {sak, site, job_no, job_sub_no, scheduled, started, completed, cost_code, unit_cost, personnel, hours, quantity, comments, user, url, tzStandardName}, Me.AddStaffMemberToJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddStaffMemberToJobOperationCompleted(ByVal arg As Object)
            ' Raises nothing when AddStaffMemberToJobCompleted has no handlers.
            If (Not (Me.AddStaffMemberToJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards Results, Error, Cancelled and UserState unchanged to subscribers of
                ' AddStaffMemberToJobCompleted.
                RaiseEvent AddStaffMemberToJobCompleted(Me, New AddStaffMemberToJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
