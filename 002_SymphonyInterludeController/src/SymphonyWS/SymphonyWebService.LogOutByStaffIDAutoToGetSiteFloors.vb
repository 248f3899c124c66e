' Calls operations of a remote SOAP web service and returns their results, both as blocking calls
' and as calls that finish later through events. Each operation has a synchronous function, two
' asynchronous starters and a private completion handler. The function sends its arguments through
' Invoke and casts the first returned object to a DataSet or Boolean. The starters set up a
' per-operation callback once, then hand the same arguments to InvokeAsync. When the reply
' arrives, the handler repackages the framework's completion data and raises that operation's
' Completed event, so callers must attach a handler before starting if they want the result.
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
        
        ''' <summary>
        ''' Runs when an asynchronous LogInByStaffIDAuto call finishes, and turns the framework's
        ''' generic completion object into the operation's typed event arguments.
        ''' </summary>
        Private Sub OnLogInByStaffIDAutoOperationCompleted(ByVal arg As Object)
            ' The hidden backing field of the LogInByStaffIDAutoCompleted event is Nothing while
            ' no handler is attached; in that case the reply, including any error, is dropped
            ' without notice.
            If (Not (Me.LogInByStaffIDAutoCompletedEvent) Is Nothing) Then
                ' InvokeAsync always passes an InvokeCompletedEventArgs to its callback, so this
                ' cast holds for any callback registered through InvokeAsync.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied unchanged, so a handler must
                ' check Error and Cancelled before reading the result.
                RaiseEvent LogInByStaffIDAutoCompleted(Me, New LogInByStaffIDAutoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/LogOutByStaffIDAuto", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function LogOutByStaffIDAuto(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String) As System.Data.DataSet
            ' Invoke finds the client method by the name in this string, serializes the array in
            ' the same order as the parameters of LogOutByStaffIDAuto, and blocks until the reply
            ' arrives or an exception is thrown. Renaming the function without changing the
            ' string, or reordering either one, breaks the call.
            Dim results() As Object = Me.Invoke("LogOutByStaffIDAuto", New Object() {sak, site, staffid, user, url})
            ' The first element of the returned array holds the operation's return value; with
            ' Option Strict Off, CType turns a Nothing element into a Nothing DataSet rather than
            ' throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub LogOutByStaffIDAutoAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String)
            ' Passing Nothing as userState means the completion event cannot tell this call apart
            ' from another untagged call that is running at the same time.
            Me.LogOutByStaffIDAutoAsync(sak, site, staffid, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub LogOutByStaffIDAutoAsync(ByVal sak As String, ByVal site As String, ByVal staffid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The delegate is created on the first asynchronous call only and reused afterwards,
            ' so every LogOutByStaffIDAuto call on this instance shares one callback.
            If (Me.LogOutByStaffIDAutoOperationCompleted Is Nothing) Then
                ' The callback points at this instance's own handler, so it keeps the proxy
                ' reachable for as long as a call is pending.
                Me.LogOutByStaffIDAutoOperationCompleted = AddressOf Me.OnLogOutByStaffIDAutoOperationCompleted
            End If
            ' Returns at once; the request runs in the background and the callback receives the
            ' reply. The same userState object is what CancelAsync takes to cancel this call.
            Me.InvokeAsync("LogOutByStaffIDAuto", New Object() {sak, site, staffid, user, url}, Me.LogOutByStaffIDAutoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for LogOutByStaffIDAutoAsync, wired up lazily by the starter above.
        ''' </summary>
        Private Sub OnLogOutByStaffIDAutoOperationCompleted(ByVal arg As Object)
            ' With no subscriber to LogOutByStaffIDAutoCompleted, the returned DataSet and any
            ' fault are discarded.
            If (Not (Me.LogOutByStaffIDAutoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' LogOutByStaffIDAutoCompletedEventArgs receives the raw result array; reading its
                ' result surfaces any stored Error before the DataSet can be seen.
                RaiseEvent LogOutByStaffIDAutoCompleted(Me, New LogOutByStaffIDAutoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonnelMatches", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelMatches(ByVal sak As String, ByVal site As String, ByVal filter As String) As System.Data.DataSet
            ' The filter string goes to the service as it is, as the third wrapped element after
            ' sak and site; this client does no local filtering.
            Dim results() As Object = Me.Invoke("GetPersonnelMatches", New Object() {sak, site, filter})
            ' An empty match is whatever DataSet the service returns; only a missing return
            ' element produces Nothing here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPersonnelMatchesAsync(ByVal sak As String, ByVal site As String, ByVal filter As String)
            ' Forwards with a Nothing userState; callers running several searches at once should
            ' use the overload that takes a state to match each reply to its request.
            Me.GetPersonnelMatchesAsync(sak, site, filter, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPersonnelMatchesAsync(ByVal sak As String, ByVal site As String, ByVal filter As String, ByVal userState As Object)
            ' The check keeps one callback delegate per instance for GetPersonnelMatches instead
            ' of building a new one on each call.
            If (Me.GetPersonnelMatchesOperationCompleted Is Nothing) Then
                Me.GetPersonnelMatchesOperationCompleted = AddressOf Me.OnGetPersonnelMatchesOperationCompleted
            End If
            ' The argument array must keep the order sak, site, filter to match the parameters of
            ' the synchronous GetPersonnelMatches, which Invoke and InvokeAsync read by position.
            Me.InvokeAsync("GetPersonnelMatches", New Object() {sak, site, filter}, Me.GetPersonnelMatchesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonnelMatchesOperationCompleted(ByVal arg As Object)
            ' Replies arriving while nothing subscribes to GetPersonnelMatchesCompleted are lost;
            ' subscribing later does not replay them.
            If (Not (Me.GetPersonnelMatchesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event is raised on whatever context the framework uses for the completion,
                ' and sender is this proxy instance.
                RaiseEvent GetPersonnelMatchesCompleted(Me, New GetPersonnelMatchesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStaffAvailability", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStaffAvailability(ByVal sak As String, ByVal site As String, ByVal currdate As Date) As System.Data.DataSet
            ' The Date argument is serialized as an XML date-time value, so its Kind and
            ' time-of-day part travel with it to the service.
            Dim results() As Object = Me.Invoke("GetStaffAvailability", New Object() {sak, site, currdate})
            ' Returns the availability DataSet built from the reply; a SOAP fault is thrown from
            ' Invoke before this line runs.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetStaffAvailabilityAsync(ByVal sak As String, ByVal site As String, ByVal currdate As Date)
            ' Convenience overload that forwards with no caller state.
            Me.GetStaffAvailabilityAsync(sak, site, currdate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetStaffAvailabilityAsync(ByVal sak As String, ByVal site As String, ByVal currdate As Date, ByVal userState As Object)
            ' The first asynchronous availability request stores the handler delegate; later ones
            ' reuse it, so removing the field assignment would leave InvokeAsync without a
            ' callback.
            If (Me.GetStaffAvailabilityOperationCompleted Is Nothing) Then
                Me.GetStaffAvailabilityOperationCompleted = AddressOf Me.OnGetStaffAvailabilityOperationCompleted
            End If
            ' The Date is boxed into the object array; its position between site and userState
            ' must match the synchronous function's parameters.
            Me.InvokeAsync("GetStaffAvailability", New Object() {sak, site, currdate}, Me.GetStaffAvailabilityOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetStaffAvailabilityOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStaffAvailabilityCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes on the availability DataSet, error, cancel flag and caller state in one
                ' GetStaffAvailabilityCompletedEventArgs.
                RaiseEvent GetStaffAvailabilityCompleted(Me, New GetStaffAvailabilityCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendPersonnelSkills", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendPersonnelSkills(ByVal sak As String, ByVal Site As String, ByVal pnlguid As String, ByVal SKILLGUID As String, ByVal Level As Integer, ByVal usr As String, ByVal url As String) As Boolean
            ' Because the binding is wrapped literal, the parameter names Site, SKILLGUID and
            ' Level become the XML element names, so changing their spelling or case changes what
            ' the service receives. Level is sent as an integer element.
            Dim results() As Object = Me.Invoke("AppendPersonnelSkills", New Object() {sak, Site, pnlguid, SKILLGUID, Level, usr, url})
            ' The reply's single Boolean is returned; CType on a Nothing element would give False,
            ' so False alone does not prove the service refused.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AppendPersonnelSkillsAsync(ByVal sak As String, ByVal Site As String, ByVal pnlguid As String, ByVal SKILLGUID As String, ByVal Level As Integer, ByVal usr As String, ByVal url As String)
            ' Forwards all seven arguments unchanged and adds a Nothing userState.
            Me.AppendPersonnelSkillsAsync(sak, Site, pnlguid, SKILLGUID, Level, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AppendPersonnelSkillsAsync(ByVal sak As String, ByVal Site As String, ByVal pnlguid As String, ByVal SKILLGUID As String, ByVal Level As Integer, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' A single OnAppendPersonnelSkillsOperationCompleted delegate serves every
            ' asynchronous append on this instance.
            If (Me.AppendPersonnelSkillsOperationCompleted Is Nothing) Then
                Me.AppendPersonnelSkillsOperationCompleted = AddressOf Me.OnAppendPersonnelSkillsOperationCompleted
            End If
            ' The array order here, with pnlguid before SKILLGUID, must stay identical to the
            ' synchronous AppendPersonnelSkills signature.
            Me.InvokeAsync("AppendPersonnelSkills", New Object() {sak, Site, pnlguid, SKILLGUID, Level, usr, url}, Me.AppendPersonnelSkillsOperationCompleted, userState)
        End Sub
        
        Private Sub OnAppendPersonnelSkillsOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendPersonnelSkillsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the Boolean outcome from
                ' AppendPersonnelSkillsCompletedEventArgs only after checking Error and Cancelled.
                RaiseEvent AppendPersonnelSkillsCompleted(Me, New AppendPersonnelSkillsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeletePersonnelSkills", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeletePersonnelSkills(ByVal sak As String, ByVal Site As String, ByVal SKILLGUID As String, ByVal pnlguid As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Unlike AppendPersonnelSkills, this operation takes SKILLGUID before pnlguid; callers
            ' moving between the two must swap their argument order to match.
            Dim results() As Object = Me.Invoke("DeletePersonnelSkills", New Object() {sak, Site, SKILLGUID, pnlguid, usr, url})
            ' Returns the service's Boolean outcome for the delete.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeletePersonnelSkillsAsync(ByVal sak As String, ByVal Site As String, ByVal SKILLGUID As String, ByVal pnlguid As String, ByVal usr As String, ByVal url As String)
            ' Keeps the SKILLGUID, pnlguid order of the synchronous delete when forwarding with no
            ' state.
            Me.DeletePersonnelSkillsAsync(sak, Site, SKILLGUID, pnlguid, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeletePersonnelSkillsAsync(ByVal sak As String, ByVal Site As String, ByVal SKILLGUID As String, ByVal pnlguid As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeletePersonnelSkillsOperationCompleted Is Nothing) Then
                Me.DeletePersonnelSkillsOperationCompleted = AddressOf Me.OnDeletePersonnelSkillsOperationCompleted
            End If
            ' InvokeAsync maps this array by position onto the parameters of
            ' DeletePersonnelSkills, so its order must follow that function exactly.
            Me.InvokeAsync("DeletePersonnelSkills", New Object() {sak, Site, SKILLGUID, pnlguid, usr, url}, Me.DeletePersonnelSkillsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeletePersonnelSkillsOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeletePersonnelSkillsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised once per completed asynchronous delete, and only when at least one
                ' handler is attached.
                RaiseEvent DeletePersonnelSkillsCompleted(Me, New DeletePersonnelSkillsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteHolidays", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteHolidays(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Only sak and site are sent; the result is whatever holiday table the service returns
            ' in a DataSet.
            Dim results() As Object = Me.Invoke("GetSiteHolidays", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteHolidaysAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with a Nothing userState to the overload that does the work.
            Me.GetSiteHolidaysAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteHolidaysAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetSiteHolidaysOperationCompleted Is Nothing) Then
                Me.GetSiteHolidaysOperationCompleted = AddressOf Me.OnGetSiteHolidaysOperationCompleted
            End If
            ' Starts the holiday fetch in the background; the reply reaches
            ' OnGetSiteHolidaysOperationCompleted through the stored delegate.
            Me.InvokeAsync("GetSiteHolidays", New Object() {sak, site}, Me.GetSiteHolidaysOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteHolidaysOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteHolidaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the holiday DataSet and completion status for GetSiteHolidaysCompleted
                ' subscribers.
                RaiseEvent GetSiteHolidaysCompleted(Me, New GetSiteHolidaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteHolidays", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteHolidays(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String) As Boolean
            ' Six values are sent: sak, site, rguid, description, user and page, in this order.
            ' Each becomes a wrapped element named after its parameter.
            Dim results() As Object = Me.Invoke("DeleteSiteHolidays", New Object() {sak, site, rguid, description, user, page})
            ' The Boolean result is converted from the first reply element and is False when that
            ' element is Nothing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteHolidaysAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String)
            ' Passes every argument through and tags the call with no state.
            Me.DeleteSiteHolidaysAsync(sak, site, rguid, description, user, page, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteHolidaysAsync(ByVal sak As String, ByVal site As String, ByVal rguid As String, ByVal description As String, ByVal user As String, ByVal page As String, ByVal userState As Object)
            If (Me.DeleteSiteHolidaysOperationCompleted Is Nothing) Then
                Me.DeleteSiteHolidaysOperationCompleted = AddressOf Me.OnDeleteSiteHolidaysOperationCompleted
            End If
            ' Uses the lazily stored delegate so the reply comes back through
            ' OnDeleteSiteHolidaysOperationCompleted.
            Me.InvokeAsync("DeleteSiteHolidays", New Object() {sak, site, rguid, description, user, page}, Me.DeleteSiteHolidaysOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSiteHolidaysOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteHolidaysCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the reply into DeleteSiteHolidaysCompletedEventArgs for subscribers;
                ' nothing is raised when the event has no handlers.
                RaiseEvent DeleteSiteHolidaysCompleted(Me, New DeleteSiteHolidaysCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetFirmPortalResults", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFirmPortalResults(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal where As String) As System.Data.DataSet
            ' The where string is sent unmodified as the fourth element, so any quoting or
            ' escaping it needs must be done by the caller.
            Dim results() As Object = Me.Invoke("GetFirmPortalResults", New Object() {sak, site, usr, where})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFirmPortalResultsAsync(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal where As String)
            ' Forwards the query and user to the state-taking overload with no userState.
            Me.GetFirmPortalResultsAsync(sak, site, usr, where, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFirmPortalResultsAsync(ByVal sak As String, ByVal site As String, ByVal usr As String, ByVal where As String, ByVal userState As Object)
            If (Me.GetFirmPortalResultsOperationCompleted Is Nothing) Then
                Me.GetFirmPortalResultsOperationCompleted = AddressOf Me.OnGetFirmPortalResultsOperationCompleted
            End If
            ' The four values go in the order sak, site, usr, where, matching the synchronous
            ' GetFirmPortalResults.
            Me.InvokeAsync("GetFirmPortalResults", New Object() {sak, site, usr, where}, Me.GetFirmPortalResultsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFirmPortalResultsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFirmPortalResultsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers receive the portal DataSet through
                ' GetFirmPortalResultsCompletedEventArgs once the background call finishes.
                RaiseEvent GetFirmPortalResultsCompleted(Me, New GetFirmPortalResultsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteRoutingPartners", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteRoutingPartners(ByVal sak As String, ByVal SITEGUID As String) As System.Data.DataSet
            ' This operation takes a SITEGUID element instead of a site element; the name is sent
            ' with that exact casing as the second wrapped element.
            Dim results() As Object = Me.Invoke("GetSiteRoutingPartners", New Object() {sak, SITEGUID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteRoutingPartnersAsync(ByVal sak As String, ByVal SITEGUID As String)
            ' Convenience overload that forwards with a Nothing userState.
            Me.GetSiteRoutingPartnersAsync(sak, SITEGUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteRoutingPartnersAsync(ByVal sak As String, ByVal SITEGUID As String, ByVal userState As Object)
            If (Me.GetSiteRoutingPartnersOperationCompleted Is Nothing) Then
                Me.GetSiteRoutingPartnersOperationCompleted = AddressOf Me.OnGetSiteRoutingPartnersOperationCompleted
            End If
            ' Lazily wires one callback per instance, then starts the routing-partner fetch
            ' without blocking.
            Me.InvokeAsync("GetSiteRoutingPartners", New Object() {sak, SITEGUID}, Me.GetSiteRoutingPartnersOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteRoutingPartnersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteRoutingPartnersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the routing-partner DataSet, error and cancel flag to
                ' GetSiteRoutingPartnersCompleted handlers.
                RaiseEvent GetSiteRoutingPartnersCompleted(Me, New GetSiteRoutingPartnersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendRoutingPartner", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendRoutingPartner(ByVal sak As String, ByVal SITE As String, ByVal PARTNERGUID As String, ByVal JOBTYPEGUID As String, ByVal ROUTELIMITED As Boolean, ByVal usr As String, ByVal url As String) As Boolean
            ' ROUTELIMITED is a Boolean and is serialized as an XML boolean element between
            ' JOBTYPEGUID and usr; the uppercase parameter names are also the element names sent.
            Dim results() As Object = Me.Invoke("AppendRoutingPartner", New Object() {sak, SITE, PARTNERGUID, JOBTYPEGUID, ROUTELIMITED, usr, url})
            ' Returns the Boolean outcome; as with the other Boolean operations, a missing value
            ' would convert to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AppendRoutingPartnerAsync(ByVal sak As String, ByVal SITE As String, ByVal PARTNERGUID As String, ByVal JOBTYPEGUID As String, ByVal ROUTELIMITED As Boolean, ByVal usr As String, ByVal url As String)
            ' Forwards all seven values with no caller state.
            Me.AppendRoutingPartnerAsync(sak, SITE, PARTNERGUID, JOBTYPEGUID, ROUTELIMITED, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AppendRoutingPartnerAsync(ByVal sak As String, ByVal SITE As String, ByVal PARTNERGUID As String, ByVal JOBTYPEGUID As String, ByVal ROUTELIMITED As Boolean, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.AppendRoutingPartnerOperationCompleted Is Nothing) Then
                Me.AppendRoutingPartnerOperationCompleted = AddressOf Me.OnAppendRoutingPartnerOperationCompleted
            End If
            ' The array order must match AppendRoutingPartner's parameters exactly, including
            ' ROUTELIMITED in fifth place.
            Me.InvokeAsync("AppendRoutingPartner", New Object() {sak, SITE, PARTNERGUID, JOBTYPEGUID, ROUTELIMITED, usr, url}, Me.AppendRoutingPartnerOperationCompleted, userState)
        End Sub
        
        Private Sub OnAppendRoutingPartnerOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendRoutingPartnerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when AppendRoutingPartnerCompleted has subscribers; otherwise the
                ' outcome is discarded.
                RaiseEvent AppendRoutingPartnerCompleted(Me, New AppendRoutingPartnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteRoutingPartner", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteRoutingPartner(ByVal sak As String, ByVal site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Removes a partner identified by RGUID; unlike AppendRoutingPartner, no partner or
            ' job-type values are sent.
            Dim results() As Object = Me.Invoke("DeleteRoutingPartner", New Object() {sak, site, RGUID, usr, url})
            ' The Boolean from the reply is the only result the caller gets back.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteRoutingPartnerAsync(ByVal sak As String, ByVal site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            ' Adds a Nothing userState and forwards to the overload that starts the call.
            Me.DeleteRoutingPartnerAsync(sak, site, RGUID, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteRoutingPartnerAsync(ByVal sak As String, ByVal site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteRoutingPartnerOperationCompleted Is Nothing) Then
                Me.DeleteRoutingPartnerOperationCompleted = AddressOf Me.OnDeleteRoutingPartnerOperationCompleted
            End If
            ' The shared delegate routes the reply to OnDeleteRoutingPartnerOperationCompleted.
            Me.InvokeAsync("DeleteRoutingPartner", New Object() {sak, site, RGUID, usr, url}, Me.DeleteRoutingPartnerOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteRoutingPartnerOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteRoutingPartnerCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the delete outcome in DeleteRoutingPartnerCompletedEventArgs for any
                ' attached handlers.
                RaiseEvent DeleteRoutingPartnerCompleted(Me, New DeleteRoutingPartnerCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteFloors", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteFloors(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Sends only sak and site, the same pair as GetSiteHolidays, and returns the floors as
            ' a DataSet.
            Dim results() As Object = Me.Invoke("GetSiteFloors", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteFloorsAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with no caller state to the overload below.
            Me.GetSiteFloorsAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteFloorsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetSiteFloorsOperationCompleted Is Nothing) Then
                Me.GetSiteFloorsOperationCompleted = AddressOf Me.OnGetSiteFloorsOperationCompleted
            End If
            ' The first call stores the callback; every later asynchronous floor request on this
            ' proxy reuses it.
            Me.InvokeAsync("GetSiteFloors", New Object() {sak, site}, Me.GetSiteFloorsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteFloorsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteFloorsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetSiteFloorsCompleted with the floor DataSet and completion status; a
                ' reader of its result gets the stored error first if the call failed.
                RaiseEvent GetSiteFloorsCompleted(Me, New GetSiteFloorsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
