' Exposes operations of a remote SOAP service as typed methods on a proxy class that derives from
' the framework's SOAP HTTP client. Each operation has a blocking form, which hands the operation
' name and a positional argument array to Invoke and casts the first reply element to the declared
' result type. Each also has an event-based form: two Async overloads, the shorter passing Nothing
' as user state, lazily store a callback delegate in a per-operation field and hand it to
' InvokeAsync. When a call finishes, that callback wraps the framework's completion data in
' operation-specific event arguments and raises the matching Completed event, but only when a
' handler is attached. Each operation's attribute binds it to a SOAP action and to request and
' response namespaces, with literal, wrapped document encoding.
Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllowSpoilage", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllowSpoilage(ByVal sak As String, ByVal site As String) As Boolean
            ' Invoke serializes the array into a wrapped SOAP body, posts it to the proxy's Url
            ' and blocks until the reply arrives. Values are matched to this method's declared
            ' parameters by position, so the array must keep signature order: sak first, then
            ' site. A SOAP fault or transport failure surfaces here as an exception, so no Boolean
            ' is returned in that case.
            Dim results() As Object = Me.Invoke("GetAllowSpoilage", New Object() {sak, site})
            ' The reply array holds the return value at index 0, ahead of any ByRef or out values,
            ' and this operation has none of those. CType unboxes the element to Boolean, and in
            ' VB a Nothing at that index converts to False rather than raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetAllowSpoilageAsync(ByVal sak As String, ByVal site As String)
            ' Delegates to the three-argument overload with Nothing as user state. Calls started
            ' this way carry no token that would let a Completed handler tell several overlapping
            ' calls apart.
            Me.GetAllowSpoilageAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetAllowSpoilageAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The callback delegate is created once per proxy instance and then reused. Every
            ' later GetAllowSpoilage call on this instance shares this single completion path
            ' instead of allocating a new delegate each time.
            If (Me.GetAllowSpoilageOperationCompleted Is Nothing) Then
                Me.GetAllowSpoilageOperationCompleted = AddressOf Me.OnGetAllowSpoilageOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply is processed in the background, and the
            ' callback is posted back through the synchronization context captured when the call
            ' started, so in a UI context the Completed event fires on that context. userState is
            ' passed through untouched and comes back in the event arguments.
            Me.InvokeAsync("GetAllowSpoilage", New Object() {sak, site}, Me.GetAllowSpoilageOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The framework hands the completion data over as a plain Object whose concrete type is
        ''' InvokeCompletedEventArgs, which is why the cast below is made without a type check.
        ''' </summary>
        Private Sub OnGetAllowSpoilageOperationCompleted(ByVal arg As Object)
            ' GetAllowSpoilageCompletedEvent is the hidden backing delegate that VB generates for
            ' the event, and it is Nothing while no handler is attached. In that case the outcome
            ' of the call, including any error, is dropped without notice.
            If (Not (Me.GetAllowSpoilageCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed arguments that
                ' handlers receive. A handler should therefore look at Error and Cancelled before
                ' relying on the Boolean result.
                RaiseEvent GetAllowSpoilageCompleted(Me, New GetAllowSpoilageCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddVendorToJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddVendorToJob(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal vendor As String, ByVal vendedon As String, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Ten values go out in signature order, from sak to tzStandardName, and every one is a
            ' String, including vendedon, so any date it carries is text formatted by the caller.
            ' Swapping two entries would still compile, but each value would then be sent under
            ' the wrong parameter element.
            Dim results() As Object = Me.Invoke("AddVendorToJob", New Object() {sak, site, job_no, job_sub_no, vendor, vendedon, comments, user, url, tzStandardName})
            ' As in GetAllowSpoilage, the Boolean outcome is read from index 0 of the reply, and a
            ' Nothing there becomes False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddVendorToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal vendor As String, ByVal vendedon As String, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Forwards all ten values unchanged and appends Nothing as user state.
            Me.AddVendorToJobAsync(sak, site, job_no, job_sub_no, vendor, vendedon, comments, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddVendorToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal vendor As String, ByVal vendedon As String, ByVal comments As String, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Each operation keeps its own callback field. Completions are therefore always routed
            ' to this operation's handler and never to another operation's.
            If (Me.AddVendorToJobOperationCompleted Is Nothing) Then
                Me.AddVendorToJobOperationCompleted = AddressOf Me.OnAddVendorToJobOperationCompleted
            End If
            ' This array must match the one in AddVendorToJob in content and order, because both
            ' target the same SOAP operation. A change made in only one place would make the
            ' blocking and event-based forms send different requests.
            Me.InvokeAsync("AddVendorToJob", New Object() {sak, site, job_no, job_sub_no, vendor, vendedon, comments, user, url, tzStandardName}, Me.AddVendorToJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddVendorToJobOperationCompleted(ByVal arg As Object)
            ' Skips all work when no AddVendorToJobCompleted handler is attached, so the result
            ' and any error are silently discarded.
            If (Not (Me.AddVendorToJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed arguments carry the Boolean reply together with the error,
                ' cancellation flag and the caller's userState.
                RaiseEvent AddVendorToJobCompleted(Me, New AddVendorToJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CloneVendorOnJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloneVendorOnJob(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String) As Boolean
            ' Unlike AddVendorToJob, this call carries no site value. The record is named only by
            ' rguid, which travels as a String, so its format is left to the caller and the
            ' service.
            Dim results() As Object = Me.Invoke("CloneVendorOnJob", New Object() {sak, rguid, user, url})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CloneVendorOnJobAsync(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String)
            ' Same forwarding pattern as the other operations: four values plus Nothing for user
            ' state.
            Me.CloneVendorOnJobAsync(sak, rguid, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CloneVendorOnJobAsync(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Lazy, once-per-instance creation of the CloneVendorOnJob completion delegate.
            If (Me.CloneVendorOnJobOperationCompleted Is Nothing) Then
                Me.CloneVendorOnJobOperationCompleted = AddressOf Me.OnCloneVendorOnJobOperationCompleted
            End If
            ' Sends sak, rguid, user and url in signature order, and the callback later raises
            ' CloneVendorOnJobCompleted.
            Me.InvokeAsync("CloneVendorOnJob", New Object() {sak, rguid, user, url}, Me.CloneVendorOnJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnCloneVendorOnJobOperationCompleted(ByVal arg As Object)
            ' Raises nothing when no handler is attached.
            If (Not (Me.CloneVendorOnJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CloneVendorOnJobCompleted(Me, New CloneVendorOnJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CloneStepOnJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloneStepOnJob(ByVal sak As String, ByVal rid As Integer, ByVal user As String, ByVal url As String) As Boolean
            ' rid is boxed as an Integer and serialized as a numeric XML value. CloneVendorOnJob
            ' and CloneStepOnProject instead identify their record by a String rguid, while all
            ' three clone calls share the same sak, user, url tail.
            Dim results() As Object = Me.Invoke("CloneStepOnJob", New Object() {sak, rid, user, url})
            ' The Boolean reply sits at index 0, as for every Boolean operation here.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CloneStepOnJobAsync(ByVal sak As String, ByVal rid As Integer, ByVal user As String, ByVal url As String)
            ' Appends Nothing as user state; rid keeps its Integer type through the forwarding.
            Me.CloneStepOnJobAsync(sak, rid, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CloneStepOnJobAsync(ByVal sak As String, ByVal rid As Integer, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Reuses the per-instance delegate after the first asynchronous CloneStepOnJob call.
            If (Me.CloneStepOnJobOperationCompleted Is Nothing) Then
                Me.CloneStepOnJobOperationCompleted = AddressOf Me.OnCloneStepOnJobOperationCompleted
            End If
            ' The array holds a String, an Integer and two Strings in that order, mirroring the
            ' blocking form.
            Me.InvokeAsync("CloneStepOnJob", New Object() {sak, rid, user, url}, Me.CloneStepOnJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnCloneStepOnJobOperationCompleted(ByVal arg As Object)
            ' Completion is reported only when CloneStepOnJobCompleted has at least one handler.
            If (Not (Me.CloneStepOnJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CloneStepOnJobCompleted(Me, New CloneStepOnJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/CloneStepOnProject", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function CloneStepOnProject(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String) As Boolean
            ' Takes the same four String arguments as CloneVendorOnJob but calls the
            ' CloneStepOnProject operation. Mixing up the two methods would still compile and send
            ' a valid-looking request to the wrong operation.
            Dim results() As Object = Me.Invoke("CloneStepOnProject", New Object() {sak, rguid, user, url})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub CloneStepOnProjectAsync(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String)
            ' Forwards with Nothing as user state.
            Me.CloneStepOnProjectAsync(sak, rguid, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub CloneStepOnProjectAsync(ByVal sak As String, ByVal rguid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Creates the completion delegate on first use only.
            If (Me.CloneStepOnProjectOperationCompleted Is Nothing) Then
                Me.CloneStepOnProjectOperationCompleted = AddressOf Me.OnCloneStepOnProjectOperationCompleted
            End If
            ' The operation name string must equal the one in the blocking form and in the SOAP
            ' action attribute. A mismatch would send the request under another operation name.
            Me.InvokeAsync("CloneStepOnProject", New Object() {sak, rguid, user, url}, Me.CloneStepOnProjectOperationCompleted, userState)
        End Sub
        
        Private Sub OnCloneStepOnProjectOperationCompleted(ByVal arg As Object)
            ' Drops the completion when nothing is subscribed to CloneStepOnProjectCompleted.
            If (Not (Me.CloneStepOnProjectCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent CloneStepOnProjectCompleted(Me, New CloneStepOnProjectCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AddChargeToJob", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AddChargeToJob(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal quantity As Decimal, ByVal comments As String, ByVal markup As Decimal, ByVal user As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' Thirteen values are sent in signature order. unit_cost, quantity and markup are
            ' boxed Decimals, so inputs such as 12.50, 3 and 10 travel as exact decimal text with
            ' no binary floating-point rounding on this side. completed is a String, not a Boolean
            ' or Date, so its format is set by the caller.
            Dim results() As Object = Me.Invoke("AddChargeToJob", New Object() {sak, site, job_no, job_sub_no, completed, cost_code, unit_cost, quantity, comments, markup, user, url, tzStandardName})
            ' Reads the Boolean result from index 0 of the reply array.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AddChargeToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal quantity As Decimal, ByVal comments As String, ByVal markup As Decimal, ByVal user As String, ByVal url As String, ByVal tzStandardName As String)
            ' Passes all thirteen values through in the same order and adds Nothing as user state.
            Me.AddChargeToJobAsync(sak, site, job_no, job_sub_no, completed, cost_code, unit_cost, quantity, comments, markup, user, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AddChargeToJobAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal completed As String, ByVal cost_code As String, ByVal unit_cost As Decimal, ByVal quantity As Decimal, ByVal comments As String, ByVal markup As Decimal, ByVal user As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazy, per-instance creation of the AddChargeToJob callback, shared by every
            ' asynchronous call of this operation on this proxy.
            If (Me.AddChargeToJobOperationCompleted Is Nothing) Then
                Me.AddChargeToJobOperationCompleted = AddressOf Me.OnAddChargeToJobOperationCompleted
            End If
            ' Must send the same thirteen values in the same order as the blocking AddChargeToJob,
            ' or the two forms would diverge.
            Me.InvokeAsync("AddChargeToJob", New Object() {sak, site, job_no, job_sub_no, completed, cost_code, unit_cost, quantity, comments, markup, user, url, tzStandardName}, Me.AddChargeToJobOperationCompleted, userState)
        End Sub
        
        Private Sub OnAddChargeToJobOperationCompleted(ByVal arg As Object)
            ' Nothing is raised while AddChargeToJobCompleted has no handler.
            If (Not (Me.AddChargeToJobCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps results, error, cancellation flag and userState in the operation's own
                ' event arguments.
                RaiseEvent AddChargeToJobCompleted(Me, New AddChargeToJobCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSettingsForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSettingsForSite(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal weight As Integer) As System.Data.DataSet
            ' weight is an Integer sent alongside three Strings, so the array order sak, site,
            ' role, weight must match the signature.
            Dim results() As Object = Me.Invoke("GetSettingsForSite", New Object() {sak, site, role, weight})
            ' The first reply element is a DataSet, schema and rows included, deserialized from
            ' the response. CType is a reference conversion here, so a Nothing result comes back
            ' as Nothing, and callers should check it before reading Tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSettingsForSiteAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal weight As Integer)
            ' Forwards the four values with Nothing as user state.
            Me.GetSettingsForSiteAsync(sak, site, role, weight, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSettingsForSiteAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal weight As Integer, ByVal userState As Object)
            ' The delegate field is filled once and reused by later GetSettingsForSite calls on
            ' this instance.
            If (Me.GetSettingsForSiteOperationCompleted Is Nothing) Then
                Me.GetSettingsForSiteOperationCompleted = AddressOf Me.OnGetSettingsForSiteOperationCompleted
            End If
            ' The DataSet reply is delivered later through GetSettingsForSiteCompleted, not
            ' returned from this Sub.
            Me.InvokeAsync("GetSettingsForSite", New Object() {sak, site, role, weight}, Me.GetSettingsForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSettingsForSiteOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the returned DataSet is discarded.
            If (Not (Me.GetSettingsForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers reach the DataSet through the typed event arguments built from the
                ' completion data.
                RaiseEvent GetSettingsForSiteCompleted(Me, New GetSettingsForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJSDTabs", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJSDTabs(ByVal sak As String, ByVal site As String, ByVal role As String) As System.Data.DataSet
            ' Same shape as GetSettingsForSite without weight: three Strings in, a DataSet out,
            ' with a Nothing result passed back as Nothing.
            Dim results() As Object = Me.Invoke("GetJSDTabs", New Object() {sak, site, role})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJSDTabsAsync(ByVal sak As String, ByVal site As String, ByVal role As String)
            ' Appends Nothing as user state to the three forwarded values.
            Me.GetJSDTabsAsync(sak, site, role, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJSDTabsAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal userState As Object)
            ' Creates the completion delegate only on the first asynchronous GetJSDTabs call.
            If (Me.GetJSDTabsOperationCompleted Is Nothing) Then
                Me.GetJSDTabsOperationCompleted = AddressOf Me.OnGetJSDTabsOperationCompleted
            End If
            ' Array order sak, site, role must stay aligned with the blocking form.
            Me.InvokeAsync("GetJSDTabs", New Object() {sak, site, role}, Me.GetJSDTabsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJSDTabsOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached to GetJSDTabsCompleted.
            If (Not (Me.GetJSDTabsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJSDTabsCompleted(Me, New GetJSDTabsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Clients", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Clients(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Six values go out: four Strings, with client_no naming the record, followed by rid
            ' as an Integer in last position. The Boolean reply is read from index 0 below.
            Dim results() As Object = Me.Invoke("Delete_Clients", New Object() {sak, site, client_no, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_ClientsAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Forwards the six values and adds Nothing as user state.
            Me.Delete_ClientsAsync(sak, site, client_no, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_ClientsAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Per-instance lazy creation of the Delete_Clients callback.
            If (Me.Delete_ClientsOperationCompleted Is Nothing) Then
                Me.Delete_ClientsOperationCompleted = AddressOf Me.OnDelete_ClientsOperationCompleted
            End If
            ' rid stays last in the array, matching its position in the signature.
            Me.InvokeAsync("Delete_Clients", New Object() {sak, site, client_no, user, url, rid}, Me.Delete_ClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelete_ClientsOperationCompleted(ByVal arg As Object)
            ' Completion is reported only when a handler is attached.
            If (Not (Me.Delete_ClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_ClientsCompleted(Me, New Delete_ClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Matters", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Matters(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal matter_desc As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal department As String, ByVal group As String) As Boolean
            ' Eleven values are sent. enabled is a Boolean placed between matter_desc and user,
            ' and rid is an Integer, so moving either within the array would send it under another
            ' parameter's element.
            Dim results() As Object = Me.Invoke("Update_Matters", New Object() {sak, site, client_no, matter_no, matter_desc, enabled, user, url, rid, department, group})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_MattersAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal matter_desc As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal department As String, ByVal group As String)
            ' Passes the eleven values through unchanged with Nothing as user state.
            Me.Update_MattersAsync(sak, site, client_no, matter_no, matter_desc, enabled, user, url, rid, department, group, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_MattersAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal matter_desc As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal department As String, ByVal group As String, ByVal userState As Object)
            ' Creates the Update_Matters completion delegate once and reuses it.
            If (Me.Update_MattersOperationCompleted Is Nothing) Then
                Me.Update_MattersOperationCompleted = AddressOf Me.OnUpdate_MattersOperationCompleted
            End If
            ' Must keep the same eleven-value order as the blocking Update_Matters.
            Me.InvokeAsync("Update_Matters", New Object() {sak, site, client_no, matter_no, matter_desc, enabled, user, url, rid, department, group}, Me.Update_MattersOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_MattersOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to Update_MattersCompleted, the outcome is dropped.
            If (Not (Me.Update_MattersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Update_MattersCompleted(Me, New Update_MattersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Matters", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Matters(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Seven values go out, client_no and matter_no together naming the matter, with rid
            ' last as an Integer.
            Dim results() As Object = Me.Invoke("Delete_Matters", New Object() {sak, site, client_no, matter_no, user, url, rid})
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Delete_MattersAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Forwards with Nothing as user state.
            Me.Delete_MattersAsync(sak, site, client_no, matter_no, user, url, rid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Delete_MattersAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Fills the callback field on first use only.
            If (Me.Delete_MattersOperationCompleted Is Nothing) Then
                Me.Delete_MattersOperationCompleted = AddressOf Me.OnDelete_MattersOperationCompleted
            End If
            ' Array content and order mirror the blocking Delete_Matters.
            Me.InvokeAsync("Delete_Matters", New Object() {sak, site, client_no, matter_no, user, url, rid}, Me.Delete_MattersOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelete_MattersOperationCompleted(ByVal arg As Object)
            ' Raises Delete_MattersCompleted only when it has a handler.
            If (Not (Me.Delete_MattersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Delete_MattersCompleted(Me, New Delete_MattersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_CostCodes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_CostCodes(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal description As String, ByVal unit_cost As Decimal, ByVal unit_costB As Decimal, ByVal unit_costC As Decimal, ByVal unit_costD As Decimal, ByVal unit_costE As Decimal, ByVal unit_costF As Decimal, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal is_vat As Boolean, ByVal billable As Boolean, ByVal enabled As Boolean, ByVal grouping As String, ByVal markup As Decimal) As Boolean
            ' Eighteen values go out in signature order: six Decimal unit costs from unit_cost to
            ' unit_costF, then user, url, the Integer rid, three Booleans (is_vat, billable,
            ' enabled), grouping and markup. For example, unit_costB 4.25 travels as the exact
            ' decimal 4.25, and swapping two of the six cost values would still compile but update
            ' the wrong price column.
            Dim results() As Object = Me.Invoke("Update_CostCodes", New Object() {sak, site, cost_code, description, unit_cost, unit_costB, unit_costC, unit_costD, unit_costE, unit_costF, user, url, rid, is_vat, billable, enabled, grouping, markup})
            ' Reads the Boolean result from index 0 of the reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub Update_CostCodesAsync(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal description As String, ByVal unit_cost As Decimal, ByVal unit_costB As Decimal, ByVal unit_costC As Decimal, ByVal unit_costD As Decimal, ByVal unit_costE As Decimal, ByVal unit_costF As Decimal, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal is_vat As Boolean, ByVal billable As Boolean, ByVal enabled As Boolean, ByVal grouping As String, ByVal markup As Decimal)
            ' Forwards all eighteen values unchanged and appends Nothing as user state.
            Me.Update_CostCodesAsync(sak, site, cost_code, description, unit_cost, unit_costB, unit_costC, unit_costD, unit_costE, unit_costF, user, url, rid, is_vat, billable, enabled, grouping, markup, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub Update_CostCodesAsync(ByVal sak As String, ByVal site As String, ByVal cost_code As String, ByVal description As String, ByVal unit_cost As Decimal, ByVal unit_costB As Decimal, ByVal unit_costC As Decimal, ByVal unit_costD As Decimal, ByVal unit_costE As Decimal, ByVal unit_costF As Decimal, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal is_vat As Boolean, ByVal billable As Boolean, ByVal enabled As Boolean, ByVal grouping As String, ByVal markup As Decimal, ByVal userState As Object)
            ' Creates the Update_CostCodes completion delegate once per proxy instance and reuses
            ' it afterwards.
            If (Me.Update_CostCodesOperationCompleted Is Nothing) Then
                Me.Update_CostCodesOperationCompleted = AddressOf Me.OnUpdate_CostCodesOperationCompleted
            End If
            ' Sends the same eighteen values in the same order as the blocking Update_CostCodes,
            ' with the stored callback and the caller's userState.
            Me.InvokeAsync("Update_CostCodes", New Object() {sak, site, cost_code, description, unit_cost, unit_costB, unit_costC, unit_costD, unit_costE, unit_costF, user, url, rid, is_vat, billable, enabled, grouping, markup}, Me.Update_CostCodesOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
