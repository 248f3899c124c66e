' Client-side SOAP proxy for a scheduling web service, with each remote operation exposed as a
' blocking call, an asynchronous starter and a private completion handler. The blocking form
' passes its arguments by position to the inherited Invoke and casts slot 0 of the returned array.
' The asynchronous form caches one completion delegate per operation and hands it to InvokeAsync.
' When the reply arrives, that handler wraps the library's InvokeCompletedEventArgs in an
' operation-specific argument object and raises the matching Completed event, so callers subscribe
' before starting. Option Strict forces every Object-to-typed step to be an explicit CType.
Option Strict On
Option Explicit On


Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        Public Overloads Sub GetJobRunRateAsync(ByVal sak As String, ByVal site As String, ByVal job_number As String, ByVal resource As String)
            ' Passing Nothing as the token means every completion raised for this overload carries
            ' a Nothing UserState, so concurrent GetJobRunRate calls cannot be told apart; use the
            ' five-argument overload when several may be in flight.
            Me.GetJobRunRateAsync(sak, site, job_number, resource, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobRunRateAsync(ByVal sak As String, ByVal site As String, ByVal job_number As String, ByVal resource As String, ByVal userState As Object)
            ' The delegate is built on first asynchronous use and stored in the instance field, so
            ' later calls reuse the same callback instead of creating a new one each time.
            If (Me.GetJobRunRateOperationCompleted Is Nothing) Then
                ' AddressOf binds the private handler below, which runs only after the service has
                ' replied or the call has failed.
                Me.GetJobRunRateOperationCompleted = AddressOf Me.OnGetJobRunRateOperationCompleted
            End If
            ' The four values go out in this exact order and are matched by position to the
            ' parameters of the operation named by the string. InvokeAsync returns at once, and
            ' the result arrives later through the event.
            Me.InvokeAsync("GetJobRunRate", New Object() {sak, site, job_number, resource}, Me.GetJobRunRateOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The Object received here is the InvokeCompletedEventArgs that InvokeAsync produced,
        ''' carrying Results, Error, Cancelled and the caller's UserState.
        ''' </summary>
        Private Sub OnGetJobRunRateOperationCompleted(ByVal arg As Object)
            ' GetJobRunRateCompletedEvent is the hidden backing delegate Visual Basic declares for
            ' the GetJobRunRateCompleted event; testing it skips building event arguments when no
            ' handler is attached.
            If (Not (Me.GetJobRunRateCompletedEvent) Is Nothing) Then
                ' Option Strict demands an explicit narrowing from Object; any other argument type
                ' would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded untouched, so a failed
                ' call still raises the event and subscribers must check the error before reading
                ' any result.
                RaiseEvent GetJobRunRateCompleted(Me, New GetJobRunRateCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/LoginAutomatically", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LoginAutomatically(ByVal sak As String, ByVal user As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives, throws on a SOAP fault or transport error,
            ' and returns an array whose slot 0 holds the return value.
            Dim results() As Object = Me.Invoke("LoginAutomatically", New Object() {sak, user})
            ' The cast yields the DataSet the server sent; a Nothing in slot 0 comes back as
            ' Nothing rather than raising an error.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LoginAutomaticallyAsync(ByVal sak As String, ByVal user As String)
            ' Forwards with a Nothing token, so completions from this overload cannot be matched
            ' to a particular call.
            Me.LoginAutomaticallyAsync(sak, user, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LoginAutomaticallyAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused by every later
            ' LoginAutomaticallyAsync call.
            If (Me.LoginAutomaticallyOperationCompleted Is Nothing) Then
                Me.LoginAutomaticallyOperationCompleted = AddressOf Me.OnLoginAutomaticallyOperationCompleted
            End If
            ' Only sak and user are sent; the DataSet reply reaches the caller through
            ' LoginAutomaticallyCompleted, not through a return value.
            Me.InvokeAsync("LoginAutomatically", New Object() {sak, user}, Me.LoginAutomaticallyOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous login finishes, whether it succeeded, failed or was
        ''' cancelled.
        ''' </summary>
        Private Sub OnLoginAutomaticallyOperationCompleted(ByVal arg As Object)
            ' Skips the work when nothing is subscribed to LoginAutomaticallyCompleted.
            If (Not (Me.LoginAutomaticallyCompletedEvent) Is Nothing) Then
                ' Same explicit narrowing as the other handlers, required under Option Strict.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array is handed to the argument class, which holds the reply
                ' alongside Error and Cancelled.
                RaiseEvent LoginAutomaticallyCompleted(Me, New LoginAutomaticallyCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScheduleJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScheduleJob(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal resource As String, ByVal personnel As String, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Nine values in signature order. sdate is a Date and is written by the SOAP
            ' serializer as an XML date-time, while tzStandardName travels beside it as an
            ' ordinary string.
            Dim results() As Object = Me.Invoke("ScheduleJob", New Object() {sak, site, jobno, resource, personnel, sdate, user, url, tzStandardName})
            ' CType unboxes the Boolean; if slot 0 were Nothing, the Visual Basic conversion would
            ' give False, so False alone does not show why the service declined.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScheduleJobAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal resource As String, ByVal personnel As String, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Forwards all nine arguments unchanged and adds a Nothing token.
            Me.ScheduleJobAsync(sak, site, jobno, resource, personnel, sdate, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScheduleJobAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal resource As String, ByVal personnel As String, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazy creation keeps a single callback per instance for every ScheduleJob request.
            If (Me.ScheduleJobOperationCompleted Is Nothing) Then
                ' Binds the handler that turns the raw completion into ScheduleJobCompleted.
                Me.ScheduleJobOperationCompleted = AddressOf Me.OnScheduleJobOperationCompleted
            End If
            ' The array must match the synchronous ScheduleJob order exactly, since both calls
            ' feed the same SOAP operation.
            Me.InvokeAsync("ScheduleJob", New Object() {sak, site, jobno, resource, personnel, sdate, user, url, tzStandardName}, Me.ScheduleJobOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reached on completion of each ScheduleJobAsync call made with the cached delegate.
        ''' </summary>
        Private Sub OnScheduleJobOperationCompleted(ByVal arg As Object)
            ' Avoids building argument objects when ScheduleJobCompleted has no listeners.
            If (Not (Me.ScheduleJobCompletedEvent) Is Nothing) Then
                ' Explicit cast from Object, needed because Option Strict forbids the implicit
                ' narrowing.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards every field of the completion so subscribers see the same outcome a
                ' blocking call would have returned or thrown.
                RaiseEvent ScheduleJobCompleted(Me, New ScheduleJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ScheduleJobStep", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ScheduleJobStep(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal resourcecode As String, ByVal personnelcode As String, ByVal stepno As String, ByVal jobno As String, ByVal costcode As String, ByVal hrs As Decimal, ByVal qty As Decimal, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Fourteen values matched by index. For example, rid must stay at index 2 and
            ' tzStandardName at index 13. hrs and qty are Decimal, so a value such as 1.5 hours is
            ' sent without binary floating-point rounding.
            Dim results() As Object = Me.Invoke("ScheduleJobStep", New Object() {sak, site, rid, resourcecode, personnelcode, stepno, jobno, costcode, hrs, qty, sdate, user, url, tzStandardName})
            ' The Boolean reply is unboxed from slot 0, the only slot this operation fills.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ScheduleJobStepAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal resourcecode As String, ByVal personnelcode As String, ByVal stepno As String, ByVal jobno As String, ByVal costcode As String, ByVal hrs As Decimal, ByVal qty As Decimal, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Adds a Nothing token and otherwise passes the fourteen arguments straight through.
            Me.ScheduleJobStepAsync(sak, site, rid, resourcecode, personnelcode, stepno, jobno, costcode, hrs, qty, sdate, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ScheduleJobStepAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal resourcecode As String, ByVal personnelcode As String, ByVal stepno As String, ByVal jobno As String, ByVal costcode As String, ByVal hrs As Decimal, ByVal qty As Decimal, ByVal sdate As Date, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Creates the ScheduleJobStep callback once and keeps it for later calls on this
            ' proxy.
            If (Me.ScheduleJobStepOperationCompleted Is Nothing) Then
                ' Points the cached delegate at the step-specific completion handler.
                Me.ScheduleJobStepOperationCompleted = AddressOf Me.OnScheduleJobStepOperationCompleted
            End If
            ' Same fourteen-value order as the blocking call; a mismatch between the two arrays
            ' would send different data for the same operation.
            Me.InvokeAsync("ScheduleJobStep", New Object() {sak, site, rid, resourcecode, personnelcode, stepno, jobno, costcode, hrs, qty, sdate, user, url, tzStandardName}, Me.ScheduleJobStepOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the completion for each asynchronous ScheduleJobStep request.
        ''' </summary>
        Private Sub OnScheduleJobStepOperationCompleted(ByVal arg As Object)
            ' Does nothing when ScheduleJobStepCompleted has no handlers.
            If (Not (Me.ScheduleJobStepCompletedEvent) Is Nothing) Then
                ' Explicit narrowing from Object as Option Strict requires.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the outcome in ScheduleJobStepCompletedEventArgs so subscribers read the
                ' Boolean through that type.
                RaiseEvent ScheduleJobStepCompleted(Me, New ScheduleJobStepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ReleaseScheduleJobStep", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ReleaseScheduleJobStep(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Six values; rid sits at index 2 here as well, the same position it has in
            ' ScheduleJobStep.
            Dim results() As Object = Me.Invoke("ReleaseScheduleJobStep", New Object() {sak, site, rid, user, url, tzStandardName})
            ' Slot 0 carries the Boolean reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub ReleaseScheduleJobStepAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Supplies Nothing as the token for callers that need not tell concurrent releases
            ' apart.
            Me.ReleaseScheduleJobStepAsync(sak, site, rid, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReleaseScheduleJobStepAsync(ByVal sak As String, ByVal site As String, ByVal rid As Integer, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazily creates the release callback, once per instance.
            If (Me.ReleaseScheduleJobStepOperationCompleted Is Nothing) Then
                ' Binds the handler that raises ReleaseScheduleJobStepCompleted.
                Me.ReleaseScheduleJobStepOperationCompleted = AddressOf Me.OnReleaseScheduleJobStepOperationCompleted
            End If
            ' Six-value array in the same order as the blocking ReleaseScheduleJobStep.
            Me.InvokeAsync("ReleaseScheduleJobStep", New Object() {sak, site, rid, user, url, tzStandardName}, Me.ReleaseScheduleJobStepOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after an asynchronous release finishes or fails.
        ''' </summary>
        Private Sub OnReleaseScheduleJobStepOperationCompleted(ByVal arg As Object)
            ' Skips work when no one listens for ReleaseScheduleJobStepCompleted.
            If (Not (Me.ReleaseScheduleJobStepCompletedEvent) Is Nothing) Then
                ' Cast required because the callback receives a plain Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes the result, error, cancel flag and token through unchanged.
                RaiseEvent ReleaseScheduleJobStepCompleted(Me, New ReleaseScheduleJobStepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_SITE", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_SITE(ByVal sak As String, ByVal site As String, ByVal site_name As String, ByVal site_location As String, ByVal site_address As String, ByVal enabled As Boolean, ByVal boss_site As Boolean, ByVal schedule As Boolean, ByVal user As String, ByVal url As String, ByVal refresh_rate As Integer, ByVal firmmenu As String, ByVal dispatch As Boolean, ByVal fileagent As String, ByVal oliverID As String, ByVal oliverLocID As String, ByVal creative_site As String, ByVal product_no As String, ByVal bus_unit As String, ByVal date_format As String, ByVal timezoneid As String, ByVal rid As Integer) As Boolean
            ' Twenty-two values, ending with rid at index 21. Adding or dropping an entry changes
            ' the count the serializer expects, and swapping two values of the same type, such as
            ' site_name and site_location, would silently send each under the other's name.
            Dim results() As Object = Me.Invoke("Update_SITE", New Object() {sak, site, site_name, site_location, site_address, enabled, boss_site, schedule, user, url, refresh_rate, firmmenu, dispatch, fileagent, oliverID, oliverLocID, creative_site, product_no, bus_unit, date_format, timezoneid, rid})
            ' Unboxes the Boolean reply from slot 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_SITEAsync(ByVal sak As String, ByVal site As String, ByVal site_name As String, ByVal site_location As String, ByVal site_address As String, ByVal enabled As Boolean, ByVal boss_site As Boolean, ByVal schedule As Boolean, ByVal user As String, ByVal url As String, ByVal refresh_rate As Integer, ByVal firmmenu As String, ByVal dispatch As Boolean, ByVal fileagent As String, ByVal oliverID As String, ByVal oliverLocID As String, ByVal creative_site As String, ByVal product_no As String, ByVal bus_unit As String, ByVal date_format As String, ByVal timezoneid As String, ByVal rid As Integer)
            ' Forwards all twenty-two arguments and appends a Nothing token.
            Me.Update_SITEAsync(sak, site, site_name, site_location, site_address, enabled, boss_site, schedule, user, url, refresh_rate, firmmenu, dispatch, fileagent, oliverID, oliverLocID, creative_site, product_no, bus_unit, date_format, timezoneid, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_SITEAsync(ByVal sak As String, ByVal site As String, ByVal site_name As String, ByVal site_location As String, ByVal site_address As String, ByVal enabled As Boolean, ByVal boss_site As Boolean, ByVal schedule As Boolean, ByVal user As String, ByVal url As String, ByVal refresh_rate As Integer, ByVal firmmenu As String, ByVal dispatch As Boolean, ByVal fileagent As String, ByVal oliverID As String, ByVal oliverLocID As String, ByVal creative_site As String, ByVal product_no As String, ByVal bus_unit As String, ByVal date_format As String, ByVal timezoneid As String, ByVal rid As Integer, ByVal userState As Object)
            ' Creates the Update_SITE callback once and reuses it afterwards.
            If (Me.Update_SITEOperationCompleted Is Nothing) Then
                ' Binds the handler that raises Update_SITECompleted.
                Me.Update_SITEOperationCompleted = AddressOf Me.OnUpdate_SITEOperationCompleted
            End If
            ' The array must stay identical in order to the blocking Update_SITE array, index for
            ' index.
            Me.InvokeAsync("Update_SITE", New Object() {sak, site, site_name, site_location, site_address, enabled, boss_site, schedule, user, url, refresh_rate, firmmenu, dispatch, fileagent, oliverID, oliverLocID, creative_site, product_no, bus_unit, date_format, timezoneid, rid}, Me.Update_SITEOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for asynchronous site updates.
        ''' </summary>
        Private Sub OnUpdate_SITEOperationCompleted(ByVal arg As Object)
            ' Avoids constructing event arguments when Update_SITECompleted has no handlers.
            If (Not (Me.Update_SITECompletedEvent) Is Nothing) Then
                ' Explicit narrowing from Object as Option Strict requires.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome inside Update_SITECompletedEventArgs.
                RaiseEvent Update_SITECompleted(Me, New Update_SITECompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Clear_WhoseOn", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub Clear_WhoseOn(ByVal sak As String)
            ' The array returned by Invoke is discarded because this operation declares no return
            ' value; failures still surface as exceptions.
            Me.Invoke("Clear_WhoseOn", New Object() {sak})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Clear_WhoseOnAsync(ByVal sak As String)
            ' Uses a Nothing token, so concurrent clears cannot be distinguished in the completion
            ' event.
            Me.Clear_WhoseOnAsync(sak, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Clear_WhoseOnAsync(ByVal sak As String, ByVal userState As Object)
            ' Creates the Clear_WhoseOn callback on first use only.
            If (Me.Clear_WhoseOnOperationCompleted Is Nothing) Then
                ' Binds the handler that raises Clear_WhoseOnCompleted.
                Me.Clear_WhoseOnOperationCompleted = AddressOf Me.OnClear_WhoseOnOperationCompleted
            End If
            ' Sends only sak, the single parameter of this operation.
            Me.InvokeAsync("Clear_WhoseOn", New Object() {sak}, Me.Clear_WhoseOnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous clear completes.
        ''' </summary>
        Private Sub OnClear_WhoseOnOperationCompleted(ByVal arg As Object)
            ' Does nothing without subscribers to Clear_WhoseOnCompleted.
            If (Not (Me.Clear_WhoseOnCompletedEvent) Is Nothing) Then
                ' Needed for its Error, Cancelled and UserState fields, even though there is no
                ' result.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because no result exists to carry, so
                ' invokeArgs.Results is never read here.
                RaiseEvent Clear_WhoseOnCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_WhoseOn", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_WhoseOn(ByVal sak As String, ByVal action As String, ByVal SessionID As String, ByVal site As String, ByVal uid As String, ByVal ip As String, ByVal user_agent As String, ByVal refer As String, ByVal url As String) As Boolean
            ' Nine values, with SessionID at index 2 and url at index 8, matched by position to
            ' the operation's parameters.
            Dim results() As Object = Me.Invoke("Update_WhoseOn", New Object() {sak, action, SessionID, site, uid, ip, user_agent, refer, url})
            ' The Boolean reply is taken from slot 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_WhoseOnAsync(ByVal sak As String, ByVal action As String, ByVal SessionID As String, ByVal site As String, ByVal uid As String, ByVal ip As String, ByVal user_agent As String, ByVal refer As String, ByVal url As String)
            ' Forwards the nine values with a Nothing token.
            Me.Update_WhoseOnAsync(sak, action, SessionID, site, uid, ip, user_agent, refer, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_WhoseOnAsync(ByVal sak As String, ByVal action As String, ByVal SessionID As String, ByVal site As String, ByVal uid As String, ByVal ip As String, ByVal user_agent As String, ByVal refer As String, ByVal url As String, ByVal userState As Object)
            ' Lazily creates the Update_WhoseOn callback, once per instance.
            If (Me.Update_WhoseOnOperationCompleted Is Nothing) Then
                ' Binds the handler that raises Update_WhoseOnCompleted.
                Me.Update_WhoseOnOperationCompleted = AddressOf Me.OnUpdate_WhoseOnOperationCompleted
            End If
            ' Keeps the same nine-value order as the blocking call.
            Me.InvokeAsync("Update_WhoseOn", New Object() {sak, action, SessionID, site, uid, ip, user_agent, refer, url}, Me.Update_WhoseOnOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for asynchronous Update_WhoseOn requests.
        ''' </summary>
        Private Sub OnUpdate_WhoseOnOperationCompleted(ByVal arg As Object)
            ' Skips the work when Update_WhoseOnCompleted has no listeners.
            If (Not (Me.Update_WhoseOnCompletedEvent) Is Nothing) Then
                ' Explicit cast from the Object the callback receives.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the results, error and token for subscribers.
                RaiseEvent Update_WhoseOnCompleted(Me, New Update_WhoseOnCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddDistributionContact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddDistributionContact(ByVal sak As String, ByVal site As String, ByVal jobNo As String, ByVal contact As String, ByVal coName As String, ByVal address As String, ByVal qty As Integer, ByVal manifest As String) As Boolean
            ' Eight values; qty is an Integer here, unlike the Decimal qty in ScheduleJobStep, so
            ' fractional quantities cannot be sent through this operation.
            Dim results() As Object = Me.Invoke("AddDistributionContact", New Object() {sak, site, jobNo, contact, coName, address, qty, manifest})
            ' Unboxes the Boolean from slot 0.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddDistributionContactAsync(ByVal sak As String, ByVal site As String, ByVal jobNo As String, ByVal contact As String, ByVal coName As String, ByVal address As String, ByVal qty As Integer, ByVal manifest As String)
            ' Adds a Nothing token to the eight forwarded arguments.
            Me.AddDistributionContactAsync(sak, site, jobNo, contact, coName, address, qty, manifest, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddDistributionContactAsync(ByVal sak As String, ByVal site As String, ByVal jobNo As String, ByVal contact As String, ByVal coName As String, ByVal address As String, ByVal qty As Integer, ByVal manifest As String, ByVal userState As Object)
            ' Creates the AddDistributionContact callback only on first use.
            If (Me.AddDistributionContactOperationCompleted Is Nothing) Then
                ' Binds the handler that raises AddDistributionContactCompleted.
                Me.AddDistributionContactOperationCompleted = AddressOf Me.OnAddDistributionContactOperationCompleted
            End If
            ' Eight values in the same order as the blocking call.
            Me.InvokeAsync("AddDistributionContact", New Object() {sak, site, jobNo, contact, coName, address, qty, manifest}, Me.AddDistributionContactOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs after an asynchronous AddDistributionContact call completes.
        ''' </summary>
        Private Sub OnAddDistributionContactOperationCompleted(ByVal arg As Object)
            ' Does nothing when AddDistributionContactCompleted has no handlers.
            If (Not (Me.AddDistributionContactCompletedEvent) Is Nothing) Then
                ' Narrowing from Object, explicit under Option Strict.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome unchanged inside AddDistributionContactCompletedEventArgs.
                RaiseEvent AddDistributionContactCompleted(Me, New AddDistributionContactCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddRecordGetID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddRecordGetID(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tablename As String) As Integer
            ' database is an enum value, which the XML serializer writes by member name rather
            ' than by number, so both sides must share the same member names.
            Dim results() As Object = Me.Invoke("AddRecordGetID", New Object() {sak, database, StrInsert, tablename})
            ' CType converts slot 0 to the Integer the service returns.
            Return CType(results(0),Integer)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddRecordGetIDAsync(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tablename As String)
            ' Forwards with a Nothing token.
            Me.AddRecordGetIDAsync(sak, database, StrInsert, tablename, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddRecordGetIDAsync(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tablename As String, ByVal userState As Object)
            ' Lazily creates the AddRecordGetID callback.
            If (Me.AddRecordGetIDOperationCompleted Is Nothing) Then
                ' Binds the handler that raises AddRecordGetIDCompleted.
                Me.AddRecordGetIDOperationCompleted = AddressOf Me.OnAddRecordGetIDOperationCompleted
            End If
            ' Four values: sak, the enum, the insert text and the table name, in that order.
            Me.InvokeAsync("AddRecordGetID", New Object() {sak, database, StrInsert, tablename}, Me.AddRecordGetIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for asynchronous AddRecordGetID calls.
        ''' </summary>
        Private Sub OnAddRecordGetIDOperationCompleted(ByVal arg As Object)
            ' Skips the work when AddRecordGetIDCompleted has no subscribers.
            If (Not (Me.AddRecordGetIDCompletedEvent) Is Nothing) Then
                ' Cast from Object required by Option Strict.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Integer result travels inside Results for the argument class to expose.
                RaiseEvent AddRecordGetIDCompleted(Me, New AddRecordGetIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/addRecordGetRGUID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function addRecordGetRGUID(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tbl As String, ByVal guidfld As String) As String
            ' Same shape as AddRecordGetID plus guidfld, but the reply is read as a String instead
            ' of an Integer.
            Dim results() As Object = Me.Invoke("addRecordGetRGUID", New Object() {sak, database, StrInsert, tbl, guidfld})
            ' A Nothing in slot 0 stays Nothing after this cast, so callers should expect a
            ' possibly absent string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub addRecordGetRGUIDAsync(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tbl As String, ByVal guidfld As String)
            ' Appends a Nothing token to the five forwarded arguments.
            Me.addRecordGetRGUIDAsync(sak, database, StrInsert, tbl, guidfld, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub addRecordGetRGUIDAsync(ByVal sak As String, ByVal database As Databases, ByVal StrInsert As String, ByVal tbl As String, ByVal guidfld As String, ByVal userState As Object)
            ' Creates the addRecordGetRGUID callback once; the lower-case prefix must match the
            ' member names exactly.
            If (Me.addRecordGetRGUIDOperationCompleted Is Nothing) Then
                ' Binds the handler that raises addRecordGetRGUIDCompleted.
                Me.addRecordGetRGUIDOperationCompleted = AddressOf Me.OnaddRecordGetRGUIDOperationCompleted
            End If
            ' Five values in the blocking call's order, with guidfld last.
            Me.InvokeAsync("addRecordGetRGUID", New Object() {sak, database, StrInsert, tbl, guidfld}, Me.addRecordGetRGUIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous addRecordGetRGUID call completes.
        ''' </summary>
        Private Sub OnaddRecordGetRGUIDOperationCompleted(ByVal arg As Object)
            ' Does nothing when addRecordGetRGUIDCompleted has no handlers.
            If (Not (Me.addRecordGetRGUIDCompletedEvent) Is Nothing) Then
                ' Explicit narrowing from Object.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the string result, error and token unchanged.
                RaiseEvent addRecordGetRGUIDCompleted(Me, New addRecordGetRGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetTables", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTables(ByVal sak As String, ByVal database As Databases) As System.Data.DataSet
            ' Sends sak and the database enum, and blocks until the DataSet reply arrives.
            Dim results() As Object = Me.Invoke("GetTables", New Object() {sak, database})
            ' Casts slot 0 to DataSet; Nothing passes through as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTablesAsync(ByVal sak As String, ByVal database As Databases)
            ' Supplies a Nothing token for callers that do not need to correlate completions.
            Me.GetTablesAsync(sak, database, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTablesAsync(ByVal sak As String, ByVal database As Databases, ByVal userState As Object)
            ' Creates the GetTables callback only once per instance.
            If (Me.GetTablesOperationCompleted Is Nothing) Then
                ' Binds the handler that raises GetTablesCompleted.
                Me.GetTablesOperationCompleted = AddressOf Me.OnGetTablesOperationCompleted
            End If
            ' Two values, in the same order as the blocking GetTables.
            Me.InvokeAsync("GetTables", New Object() {sak, database}, Me.GetTablesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion entry point for asynchronous GetTables calls.
        ''' </summary>
        Private Sub OnGetTablesOperationCompleted(ByVal arg As Object)
            ' Skips the work when GetTablesCompleted has no listeners.
            If (Not (Me.GetTablesCompletedEvent) Is Nothing) Then
                ' Narrowing from Object, explicit under Option Strict.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet reply reaches subscribers through GetTablesCompletedEventArgs,
                ' together with any error.
                RaiseEvent GetTablesCompleted(Me, New GetTablesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
