' Calls a remote SOAP service from the client side, with each remote operation exposed as a group
' of members: a blocking function that sends its arguments through Invoke and casts the first
' returned value, Async overloads that queue the same request through InvokeAsync, and a private
' handler that turns the raw completion into a typed Completed event. The short Async overload of
' each operation forwards Nothing as the user state to the long one. The long overload creates
' that operation's callback delegate on first use and reuses it for every later call on this
' instance. Async results, server faults and cancellation reach the caller only through the
' matching Completed event, so handlers must be attached before the Async call or the outcome is
' dropped. Option Strict Off permits late binding and implicit narrowing throughout this file.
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
        Public Overloads Sub DeleteSiteFirmUserAutoFillAsync(ByVal sak As String, ByVal Site As String, ByVal Rguid As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The callback field starts as Nothing and is bound only on first use, so every later
            ' call on this instance shares one delegate instead of creating a new one.
            If (Me.DeleteSiteFirmUserAutoFillOperationCompleted Is Nothing) Then
                Me.DeleteSiteFirmUserAutoFillOperationCompleted = AddressOf Me.OnDeleteSiteFirmUserAutoFillOperationCompleted
            End If
            ' The argument array is positional. Its order must match the parameters of the
            ' SOAP-attributed method named by the string, because the proxy serializes each
            ' element against that method's signature.
            Me.InvokeAsync("DeleteSiteFirmUserAutoFill", New Object() {sak, Site, Rguid, usr, url}, Me.DeleteSiteFirmUserAutoFillOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when InvokeAsync finishes, whether the call succeeded, failed or was cancelled.
        ''' </summary>
        Private Sub OnDeleteSiteFirmUserAutoFillOperationCompleted(ByVal arg As Object)
            ' Tests the event's compiler-generated backing field. With no handler attached, the
            ' result and any error are discarded without notice.
            If (Not (Me.DeleteSiteFirmUserAutoFillCompletedEvent) Is Nothing) Then
                ' InvokeAsync always hands this callback an InvokeCompletedEventArgs, so the cast
                ' is expected to succeed. Results carries the response values, with the return
                ' value first.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled are passed through rather than thrown, so a failed
                ' asynchronous call shows up only inside the handler's event args.
                RaiseEvent DeleteSiteFirmUserAutoFillCompleted(Me, New DeleteSiteFirmUserAutoFillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteJobQC", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobQC(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives, and a server fault or transport failure is
            ' thrown here as an exception. The name string must equal this method's name, because
            ' the proxy reads the SOAP action and namespaces from the attribute on the method it
            ' finds by that name.
            Dim results() As Object = Me.Invoke("GetSiteJobQC", New Object() {sak, site, jobtype})
            ' Index 0 holds the operation's return value. If the response carries no DataSet, the
            ' cast yields Nothing, so callers should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobQCAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String)
            ' Passing Nothing as user state means that overlapping calls made through this
            ' overload cannot be told apart in the Completed handler.
            Me.GetSiteJobQCAsync(sak, site, jobtype, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobQCAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal userState As Object)
            ' Lazy, one-time binding of the completion delegate, shared by all GetSiteJobQC async
            ' calls on this instance.
            If (Me.GetSiteJobQCOperationCompleted Is Nothing) Then
                Me.GetSiteJobQCOperationCompleted = AddressOf Me.OnGetSiteJobQCOperationCompleted
            End If
            ' Returns at once without waiting. The shared callback runs later, and userState comes
            ' back unchanged in the event args so a handler can match each response to its
            ' request.
            Me.InvokeAsync("GetSiteJobQC", New Object() {sak, site, jobtype}, Me.GetSiteJobQCOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteJobQCOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the DataSet and any error from this call are dropped.
            If (Not (Me.GetSiteJobQCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw Results array so the handler receives the DataSet through the
                ' typed args instead of casting index 0 itself.
                RaiseEvent GetSiteJobQCCompleted(Me, New GetSiteJobQCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendSiteJobQC", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendSiteJobQC(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal order As Integer, ByVal usr As String, ByVal url As String) As Boolean
            ' The Integer order is boxed into the Object array. The positions must stay sak, Site,
            ' JobType, Question, Method, order, usr, url to match the signature above.
            Dim results() As Object = Me.Invoke("AppendSiteJobQC", New Object() {sak, Site, JobType, Question, Method, order, usr, url})
            ' Under VB conversion rules, CType of Nothing to Boolean gives False, so a response
            ' without a value reads the same as an explicit False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AppendSiteJobQCAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal order As Integer, ByVal usr As String, ByVal url As String)
            ' Forwards the same eight arguments unchanged, adding only a Nothing user state.
            Me.AppendSiteJobQCAsync(sak, Site, JobType, Question, Method, order, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AppendSiteJobQCAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal order As Integer, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' Created on the first async append only, then reused.
            If (Me.AppendSiteJobQCOperationCompleted Is Nothing) Then
                Me.AppendSiteJobQCOperationCompleted = AddressOf Me.OnAppendSiteJobQCOperationCompleted
            End If
            ' The argument array must be built in the same order as the synchronous call, or the
            ' values would be serialized into the wrong request elements.
            Me.InvokeAsync("AppendSiteJobQC", New Object() {sak, Site, JobType, Question, Method, order, usr, url}, Me.AppendSiteJobQCOperationCompleted, userState)
        End Sub
        
        Private Sub OnAppendSiteJobQCOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing is subscribed, so an unobserved failed append
            ' goes unreported.
            If (Not (Me.AppendSiteJobQCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome travels inside Results, and the typed args let the handler
                ' read it without indexing.
                RaiseEvent AppendSiteJobQCCompleted(Me, New AppendSiteJobQCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteJobQC", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteJobQC(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Sends five values in signature order, with RGUID third and the user and url values
            ' last. A fault arrives here as a thrown exception, not as False.
            Dim results() As Object = Me.Invoke("DeleteSiteJobQC", New Object() {sak, Site, RGUID, usr, url})
            ' A missing return value converts to False, the same as a refused delete.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteJobQCAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            ' Supplies Nothing for userState, leaving the caller no token for matching this
            ' request's completion.
            Me.DeleteSiteJobQCAsync(sak, Site, RGUID, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteJobQCAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The delete callback is bound once and then shared by all later delete calls.
            If (Me.DeleteSiteJobQCOperationCompleted Is Nothing) Then
                Me.DeleteSiteJobQCOperationCompleted = AddressOf Me.OnDeleteSiteJobQCOperationCompleted
            End If
            ' Queues the request and returns immediately, so the delete outcome is known only when
            ' DeleteSiteJobQCCompleted fires.
            Me.InvokeAsync("DeleteSiteJobQC", New Object() {sak, Site, RGUID, usr, url}, Me.DeleteSiteJobQCOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSiteJobQCOperationCompleted(ByVal arg As Object)
            ' Tests the backing field so that RaiseEvent is skipped when no handler exists.
            If (Not (Me.DeleteSiteJobQCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied verbatim from the infrastructure args.
                RaiseEvent DeleteSiteJobQCCompleted(Me, New DeleteSiteJobQCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetQCForJobStep", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetQCForJobStep(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal stepno As String) As System.Data.DataSet
            ' jobno and stepno are sent as strings, so no numeric conversion happens on this side.
            ' Order after sak is site, jobno, stepno.
            Dim results() As Object = Me.Invoke("GetQCForJobStep", New Object() {sak, site, jobno, stepno})
            ' Gives Nothing when the response omits the DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetQCForJobStepAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal stepno As String)
            ' Delegates to the five-argument overload with a Nothing user state.
            Me.GetQCForJobStepAsync(sak, site, jobno, stepno, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetQCForJobStepAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal stepno As String, ByVal userState As Object)
            ' Same lazy binding as the other operations, so only one delegate exists per instance
            ' for this call.
            If (Me.GetQCForJobStepOperationCompleted Is Nothing) Then
                Me.GetQCForJobStepOperationCompleted = AddressOf Me.OnGetQCForJobStepOperationCompleted
            End If
            ' Four arguments go over the wire. The user state stays on the client and is returned
            ' through the event args.
            Me.InvokeAsync("GetQCForJobStep", New Object() {sak, site, jobno, stepno}, Me.GetQCForJobStepOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetQCForJobStepOperationCompleted(ByVal arg As Object)
            ' With no subscriber the outcome of this lookup is not delivered anywhere.
            If (Not (Me.GetQCForJobStepCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args wrap Results so the handler can read the returned DataSet
                ' directly.
                RaiseEvent GetQCForJobStepCompleted(Me, New GetQCForJobStepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetQCForJobStepRow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetQCForJobStepRow(ByVal sak As String, ByVal rowid As String) As System.Data.DataSet
            ' Only sak and rowid are sent, so the row is identified by rowid alone, with no site
            ' argument.
            Dim results() As Object = Me.Invoke("GetQCForJobStepRow", New Object() {sak, rowid})
            ' The first element of the response array is cast to DataSet, and an absent value
            ' becomes Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetQCForJobStepRowAsync(ByVal sak As String, ByVal rowid As String)
            ' Passes Nothing as user state to the three-argument overload.
            Me.GetQCForJobStepRowAsync(sak, rowid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetQCForJobStepRowAsync(ByVal sak As String, ByVal rowid As String, ByVal userState As Object)
            ' Binds the row-lookup callback on first use only.
            If (Me.GetQCForJobStepRowOperationCompleted Is Nothing) Then
                Me.GetQCForJobStepRowOperationCompleted = AddressOf Me.OnGetQCForJobStepRowOperationCompleted
            End If
            ' The two-element array must stay in sak, rowid order to match the synchronous
            ' signature.
            Me.InvokeAsync("GetQCForJobStepRow", New Object() {sak, rowid}, Me.GetQCForJobStepRowOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetQCForJobStepRowOperationCompleted(ByVal arg As Object)
            ' Nothing subscribed means the result is discarded.
            If (Not (Me.GetQCForJobStepRowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the raw completion, carrying the error and
                ' cancellation flags forward unchanged.
                RaiseEvent GetQCForJobStepRowCompleted(Me, New GetQCForJobStepRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSymphonySetting", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSymphonySetting(ByVal sak As String, ByVal site As String, ByVal varname As String) As String
            ' Asks for one named value, varname, scoped by site. The reply is a single String
            ' rather than a DataSet.
            Dim results() As Object = Me.Invoke("GetSymphonySetting", New Object() {sak, site, varname})
            ' A setting that comes back empty casts to Nothing, so callers should test for Nothing
            ' before using the value.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSymphonySettingAsync(ByVal sak As String, ByVal site As String, ByVal varname As String)
            ' Nothing user state, so a handler cannot tell apart overlapping setting lookups made
            ' through this overload.
            Me.GetSymphonySettingAsync(sak, site, varname, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSymphonySettingAsync(ByVal sak As String, ByVal site As String, ByVal varname As String, ByVal userState As Object)
            ' Lazy one-time creation of the setting-lookup callback.
            If (Me.GetSymphonySettingOperationCompleted Is Nothing) Then
                Me.GetSymphonySettingOperationCompleted = AddressOf Me.OnGetSymphonySettingOperationCompleted
            End If
            ' Returns before the setting is known, and the value is delivered only through
            ' GetSymphonySettingCompleted.
            Me.InvokeAsync("GetSymphonySetting", New Object() {sak, site, varname}, Me.GetSymphonySettingOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSymphonySettingOperationCompleted(ByVal arg As Object)
            ' Without a handler the fetched setting is lost.
            If (Not (Me.GetSymphonySettingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result stays inside Results, and the typed args expose it to the
                ' handler.
                RaiseEvent GetSymphonySettingCompleted(Me, New GetSymphonySettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ReleaseLockedObjects", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReleaseLockedObjects(ByVal sak As String, ByVal rguid As String, ByVal site As String, ByVal user As String, ByVal url As String)
            ' The operation has no return value, so Invoke's result array is ignored and only a
            ' thrown exception signals failure. Note the argument order here: rguid comes before
            ' site.
            Me.Invoke("ReleaseLockedObjects", New Object() {sak, rguid, site, user, url})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReleaseLockedObjectsAsync(ByVal sak As String, ByVal rguid As String, ByVal site As String, ByVal user As String, ByVal url As String)
            ' Forwards with a Nothing user state.
            Me.ReleaseLockedObjectsAsync(sak, rguid, site, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReleaseLockedObjectsAsync(ByVal sak As String, ByVal rguid As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The release callback is bound on first use and shared afterwards.
            If (Me.ReleaseLockedObjectsOperationCompleted Is Nothing) Then
                Me.ReleaseLockedObjectsOperationCompleted = AddressOf Me.OnReleaseLockedObjectsOperationCompleted
            End If
            ' The array keeps rguid second and site third, matching the synchronous method, unlike
            ' most operations here, where site follows sak.
            Me.InvokeAsync("ReleaseLockedObjects", New Object() {sak, rguid, site, user, url}, Me.ReleaseLockedObjectsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReleaseLockedObjectsOperationCompleted(ByVal arg As Object)
            ' With no handler attached, even a failed release passes unnoticed.
            If (Not (Me.ReleaseLockedObjectsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value there is no typed args class, so plain
                ' AsyncCompletedEventArgs carries only the error, the cancellation flag and the
                ' user state, and Results is not passed on.
                RaiseEvent ReleaseLockedObjectsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRoleSearch", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoleSearch(ByVal sak As String, ByVal site As String, ByVal weight As String, ByVal filter As String) As System.Data.DataSet
            ' weight and filter are both sent as strings after site, so any numeric meaning of
            ' weight is left to the server.
            Dim results() As Object = Me.Invoke("GetRoleSearch", New Object() {sak, site, weight, filter})
            ' Casts the first response element, and an empty reply yields Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRoleSearchAsync(ByVal sak As String, ByVal site As String, ByVal weight As String, ByVal filter As String)
            ' Calls the five-argument overload with Nothing as the user state.
            Me.GetRoleSearchAsync(sak, site, weight, filter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRoleSearchAsync(ByVal sak As String, ByVal site As String, ByVal weight As String, ByVal filter As String, ByVal userState As Object)
            ' Binds the role-search callback once per instance.
            If (Me.GetRoleSearchOperationCompleted Is Nothing) Then
                Me.GetRoleSearchOperationCompleted = AddressOf Me.OnGetRoleSearchOperationCompleted
            End If
            ' Queues the search, and the DataSet arrives later through GetRoleSearchCompleted.
            Me.InvokeAsync("GetRoleSearch", New Object() {sak, site, weight, filter}, Me.GetRoleSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRoleSearchOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when nothing listens, so the search result is dropped.
            If (Not (Me.GetRoleSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results, Error, Cancelled and UserState into the typed args for the
                ' handler.
                RaiseEvent GetRoleSearchCompleted(Me, New GetRoleSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonnelSites", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelSites(ByVal sak As String, ByVal pnlguid As String) As System.Data.DataSet
            ' Only sak and pnlguid are sent, so unlike most calls here this lookup takes no site
            ' argument.
            Dim results() As Object = Me.Invoke("GetPersonnelSites", New Object() {sak, pnlguid})
            ' Index 0 is cast to DataSet, and Nothing comes back if the response has no value.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPersonnelSitesAsync(ByVal sak As String, ByVal pnlguid As String)
            ' Nothing user state, so overlapping lookups made through this overload cannot be
            ' distinguished in the handler.
            Me.GetPersonnelSitesAsync(sak, pnlguid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPersonnelSitesAsync(ByVal sak As String, ByVal pnlguid As String, ByVal userState As Object)
            ' Lazy binding, shared by every async personnel-site lookup on this instance.
            If (Me.GetPersonnelSitesOperationCompleted Is Nothing) Then
                Me.GetPersonnelSitesOperationCompleted = AddressOf Me.OnGetPersonnelSitesOperationCompleted
            End If
            ' The two-element array must mirror the synchronous call's sak, pnlguid order.
            Me.InvokeAsync("GetPersonnelSites", New Object() {sak, pnlguid}, Me.GetPersonnelSitesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonnelSitesOperationCompleted(ByVal arg As Object)
            ' Results are discarded when GetPersonnelSitesCompleted has no subscribers.
            If (Not (Me.GetPersonnelSitesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args give the handler direct access to the returned DataSet.
                RaiseEvent GetPersonnelSitesCompleted(Me, New GetPersonnelSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJSDFormattedColumns", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJSDFormattedColumns(ByVal sak As String, ByVal site As String, ByVal Role As String) As String
            ' Returns a String rather than a DataSet, computed remotely from site and Role.
            Dim results() As Object = Me.Invoke("GetJSDFormattedColumns", New Object() {sak, site, Role})
            ' The cast gives Nothing when the response carries no string.
            Return CType(results(0),String)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJSDFormattedColumnsAsync(ByVal sak As String, ByVal site As String, ByVal Role As String)
            ' Forwards to the four-argument overload with a Nothing user state.
            Me.GetJSDFormattedColumnsAsync(sak, site, Role, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJSDFormattedColumnsAsync(ByVal sak As String, ByVal site As String, ByVal Role As String, ByVal userState As Object)
            ' Creates the completion delegate only if none exists yet.
            If (Me.GetJSDFormattedColumnsOperationCompleted Is Nothing) Then
                Me.GetJSDFormattedColumnsOperationCompleted = AddressOf Me.OnGetJSDFormattedColumnsOperationCompleted
            End If
            ' Returns immediately, and the string result is delivered through
            ' GetJSDFormattedColumnsCompleted.
            Me.InvokeAsync("GetJSDFormattedColumns", New Object() {sak, site, Role}, Me.GetJSDFormattedColumnsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJSDFormattedColumnsOperationCompleted(ByVal arg As Object)
            ' No subscriber means no notification, even for a failure.
            If (Not (Me.GetJSDFormattedColumnsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results through the typed args so the handler can read the returned
                ' string.
                RaiseEvent GetJSDFormattedColumnsCompleted(Me, New GetJSDFormattedColumnsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateClientFeedback", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateClientFeedback(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal fbresponses() As FeedBackItem, ByVal user As String, ByVal url As String) As Boolean
            ' fbresponses is serialized as an array of FeedBackItem elements in array order. A
            ' fault is thrown here, while a refusal by the server would show up as a False result.
            Dim results() As Object = Me.Invoke("UpdateClientFeedback", New Object() {sak, site, job_no, job_sub_no, fbresponses, user, url})
            ' Returns False both for an explicit False and for a missing value, since CType of
            ' Nothing to Boolean is False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateClientFeedbackAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal fbresponses() As FeedBackItem, ByVal user As String, ByVal url As String)
            ' Adds a Nothing user state and otherwise passes all seven arguments unchanged.
            Me.UpdateClientFeedbackAsync(sak, site, job_no, job_sub_no, fbresponses, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateClientFeedbackAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal fbresponses() As FeedBackItem, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' Binds the feedback callback once and then reuses it.
            If (Me.UpdateClientFeedbackOperationCompleted Is Nothing) Then
                Me.UpdateClientFeedbackOperationCompleted = AddressOf Me.OnUpdateClientFeedbackOperationCompleted
            End If
            ' The FeedBackItem array is held by reference in the Object array until serialization,
            ' so changing it before the request is written could alter what gets sent.
            Me.InvokeAsync("UpdateClientFeedback", New Object() {sak, site, job_no, job_sub_no, fbresponses, user, url}, Me.UpdateClientFeedbackOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateClientFeedbackOperationCompleted(ByVal arg As Object)
            ' Skips raising the event when no handler is attached.
            If (Not (Me.UpdateClientFeedbackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean outcome travels inside Results and is exposed by the typed args.
                RaiseEvent UpdateClientFeedbackCompleted(Me, New UpdateClientFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobCategoryOptions", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobCategoryOptions(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As System.Data.DataSet
            ' Same argument shape as GetSiteJobQC (sak, site, jobtype), but it calls a different
            ' remote operation.
            Dim results() As Object = Me.Invoke("GetJobCategoryOptions", New Object() {sak, site, jobtype})
            ' Casts the first response value to DataSet, and Nothing results when the server
            ' returns none.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobCategoryOptionsAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String)
            ' Supplies Nothing as userState to the four-argument overload.
            Me.GetJobCategoryOptionsAsync(sak, site, jobtype, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobCategoryOptionsAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal userState As Object)
            ' Lazily binds the category-options callback, one per instance.
            If (Me.GetJobCategoryOptionsOperationCompleted Is Nothing) Then
                Me.GetJobCategoryOptionsOperationCompleted = AddressOf Me.OnGetJobCategoryOptionsOperationCompleted
            End If
            ' Queues the request, and the caller gets the DataSet only through
            ' GetJobCategoryOptionsCompleted.
            Me.InvokeAsync("GetJobCategoryOptions", New Object() {sak, site, jobtype}, Me.GetJobCategoryOptionsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobCategoryOptionsOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the options DataSet and any error are discarded.
            If (Not (Me.GetJobCategoryOptionsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds the typed args from the raw completion so the handler sees the result,
                ' error and cancellation together.
                RaiseEvent GetJobCategoryOptionsCompleted(Me, New GetJobCategoryOptionsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
