' Client-side proxy calls that send SOAP requests to a remote web service. They cover QC questions
' for sites, jobs and job steps, auto-fill entries, settings, locked-object release, role search,
' personnel sites, formatted columns, client feedback and job category options. Every operation
' follows one pattern: a blocking method hands its arguments, in declared order, to the base class
' Invoke and casts element 0 of the reply to its return type. An Async overload without state
' forwards Nothing to an overload that creates a shared callback on first use and calls
' InvokeAsync. The private completion handler turns the framework's InvokeCompletedEventArgs into
' the operation's own event args and raises the matching event, so async callers must subscribe
' before starting a call.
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
        ''' Runs when an asynchronous AppendSiteFirmUserAutoFill call finishes; InvokeAsync hands
        ''' over its completion data as a plain Object, so it has to be cast back before its parts
        ''' can be read.
        ''' </summary>
        Private Sub OnAppendSiteFirmUserAutoFillOperationCompleted(ByVal arg As Object)
            ' Tests the event's hidden backing delegate (VB names it after the event with "Event"
            ' appended), so no args object is built when nobody listens; a completion with no
            ' subscriber is dropped, along with any error it carries.
            If (Not (Me.AppendSiteFirmUserAutoFillCompletedEvent) Is Nothing) Then
                ' The base class passes this callback an InvokeCompletedEventArgs; any other type
                ' reaching here would make the cast throw InvalidCastException.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is the raw reply array and is passed whole, leaving the typed args class
                ' to pick out the return value, while Error, Cancelled and UserState pass through
                ' unchanged.
                RaiseEvent AppendSiteFirmUserAutoFillCompleted(Me, New AppendSiteFirmUserAutoFillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The SoapAction URI picks the remote operation. Literal use with Wrapped style puts the
        ''' parameters inside one element named after the method, with one child element per
        ''' parameter named after it, so renaming a parameter here changes the XML the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteFirmUserAutoFill", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteFirmUserAutoFill(ByVal sak As String, ByVal Site As String, ByVal Rguid As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Invoke blocks until the reply arrives and pairs each array value with the method's
            ' parameters by position, so the array must list them in declared order. A SOAP fault
            ' comes back as a thrown SoapException, not as a False result.
            Dim results() As Object = Me.Invoke("DeleteSiteFirmUserAutoFill", New Object() {sak, Site, Rguid, usr, url})
            ' Element 0 holds the return value. Under VB rules, CType(Nothing, Boolean) gives
            ' False, so an empty element 0 would read as a plain failure rather than throw.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Calls started through this overload all complete with UserState Nothing, so a handler
        ''' cannot tell two of them apart.
        ''' </summary>
        Public Overloads Sub DeleteSiteFirmUserAutoFillAsync(ByVal sak As String, ByVal Site As String, ByVal Rguid As String, ByVal usr As String, ByVal url As String)
            Me.DeleteSiteFirmUserAutoFillAsync(sak, Site, Rguid, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the delete without blocking; the outcome is delivered only through the
        ''' DeleteSiteFirmUserAutoFillCompleted event.
        ''' </summary>
        Public Overloads Sub DeleteSiteFirmUserAutoFillAsync(ByVal sak As String, ByVal Site As String, ByVal Rguid As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The delegate is built on the first async call and reused for every later one on this
            ' instance; the handler reads per-call data only from its argument, so one delegate
            ' serves all calls.
            If (Me.DeleteSiteFirmUserAutoFillOperationCompleted Is Nothing) Then
                Me.DeleteSiteFirmUserAutoFillOperationCompleted = AddressOf Me.OnDeleteSiteFirmUserAutoFillOperationCompleted
            End If
            ' InvokeAsync returns at once. The callback later runs on the synchronization context
            ' captured when the call started, such as the UI thread of a forms app, and userState
            ' comes back unchanged in the event args.
            Me.InvokeAsync("DeleteSiteFirmUserAutoFill", New Object() {sak, Site, Rguid, usr, url}, Me.DeleteSiteFirmUserAutoFillOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for the async delete, following the same cast-and-raise steps as the
        ''' other handlers in this class.
        ''' </summary>
        Private Sub OnDeleteSiteFirmUserAutoFillOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteFirmUserAutoFillCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean reply is still inside invokeArgs.Results here; it is only read when
                ' the typed args class extracts it.
                RaiseEvent DeleteSiteFirmUserAutoFillCompleted(Me, New DeleteSiteFirmUserAutoFillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet, which the serializer rebuilds on the client from the XML the server
        ''' sends.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteJobQC", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobQC(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As System.Data.DataSet
            ' Three strings go out in the order sak, site, jobtype; because all three are String,
            ' swapping two of them at a call site compiles but queries the wrong data.
            Dim results() As Object = Me.Invoke("GetSiteJobQC", New Object() {sak, site, jobtype})
            ' If element 0 is Nothing, CType to DataSet stays Nothing, so callers must check
            ' before reading Tables(0).
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState; see the note on the shared callback below for how
        ''' completions are routed.
        ''' </summary>
        Public Overloads Sub GetSiteJobQCAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String)
            Me.GetSiteJobQCAsync(sak, site, jobtype, Nothing)
        End Sub
        
        Public Overloads Sub GetSiteJobQCAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal userState As Object)
            ' Same lazy creation as the other operations; each operation keeps its own callback
            ' field, so completions of different operations never share a handler.
            If (Me.GetSiteJobQCOperationCompleted Is Nothing) Then
                Me.GetSiteJobQCOperationCompleted = AddressOf Me.OnGetSiteJobQCOperationCompleted
            End If
            ' The reply DataSet reaches subscribers only through GetSiteJobQCCompleted; nothing is
            ' returned from this call.
            Me.InvokeAsync("GetSiteJobQC", New Object() {sak, site, jobtype}, Me.GetSiteJobQCOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteJobQCOperationCompleted(ByVal arg As Object)
            ' With no subscriber attached, the completed query result is discarded.
            If (Not (Me.GetSiteJobQCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteJobQCCompleted(Me, New GetSiteJobQCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendSiteJobQC", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendSiteJobQC(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal order As Integer, ByVal usr As String, ByVal url As String) As Boolean
            ' order is the only Integer among the arguments: it is boxed into the Object array and
            ' sent as a numeric element, while the other seven values go as strings.
            Dim results() As Object = Me.Invoke("AppendSiteJobQC", New Object() {sak, Site, JobType, Question, Method, order, usr, url})
            ' The Boolean reply is the only report of whether the append succeeded; a SOAP fault
            ' throws instead.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AppendSiteJobQCAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal order As Integer, ByVal usr As String, ByVal url As String)
            ' Passes all eight values plus Nothing as userState, keeping the same argument order
            ' as the blocking call.
            Me.AppendSiteJobQCAsync(sak, Site, JobType, Question, Method, order, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub AppendSiteJobQCAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal order As Integer, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.AppendSiteJobQCOperationCompleted Is Nothing) Then
                Me.AppendSiteJobQCOperationCompleted = AddressOf Me.OnAppendSiteJobQCOperationCompleted
            End If
            ' The Object array must list the values in the same order as the parameter list, since
            ' the base class matches them by position.
            Me.InvokeAsync("AppendSiteJobQC", New Object() {sak, Site, JobType, Question, Method, order, usr, url}, Me.AppendSiteJobQCOperationCompleted, userState)
        End Sub
        
        Private Sub OnAppendSiteJobQCOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendSiteJobQCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised on the captured synchronization context, so subscribers in a UI app can
                ' touch controls directly.
                RaiseEvent AppendSiteJobQCCompleted(Me, New AppendSiteJobQCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteJobQC", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteJobQC(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' The third value's parameter is spelled RGUID here but Rguid in
            ' DeleteSiteFirmUserAutoFill; XML names are case-sensitive, so the two requests carry
            ' differently cased element names.
            Dim results() As Object = Me.Invoke("DeleteSiteJobQC", New Object() {sak, Site, RGUID, usr, url})
            ' As with the other Boolean replies, an empty element 0 converts to False rather than
            ' throwing.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteSiteJobQCAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            ' Forwards Nothing as userState to the overload that starts the call.
            Me.DeleteSiteJobQCAsync(sak, Site, RGUID, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub DeleteSiteJobQCAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteSiteJobQCOperationCompleted Is Nothing) Then
                Me.DeleteSiteJobQCOperationCompleted = AddressOf Me.OnDeleteSiteJobQCOperationCompleted
            End If
            ' Starts the delete without blocking; the Boolean outcome arrives later in
            ' DeleteSiteJobQCCompleted.
            Me.InvokeAsync("DeleteSiteJobQC", New Object() {sak, Site, RGUID, usr, url}, Me.DeleteSiteJobQCOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteSiteJobQCOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteJobQCCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Completion of a DeleteSiteJobQC call goes to this event only, never to the other
                ' delete event.
                RaiseEvent DeleteSiteJobQCCompleted(Me, New DeleteSiteJobQCCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetQCForJobStep", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetQCForJobStep(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal stepno As String) As System.Data.DataSet
            ' jobno and stepno are sent as strings, so any number formatting is up to the caller;
            ' the server receives exactly the text passed.
            Dim results() As Object = Me.Invoke("GetQCForJobStep", New Object() {sak, site, jobno, stepno})
            ' A Nothing result stays Nothing after the cast, so test it before use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetQCForJobStepAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal stepno As String)
            Me.GetQCForJobStepAsync(sak, site, jobno, stepno, Nothing)
        End Sub
        
        Public Overloads Sub GetQCForJobStepAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal stepno As String, ByVal userState As Object)
            If (Me.GetQCForJobStepOperationCompleted Is Nothing) Then
                Me.GetQCForJobStepOperationCompleted = AddressOf Me.OnGetQCForJobStepOperationCompleted
            End If
            ' Four values in the order sak, site, jobno, stepno, matching the blocking method.
            Me.InvokeAsync("GetQCForJobStep", New Object() {sak, site, jobno, stepno}, Me.GetQCForJobStepOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetQCForJobStepOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetQCForJobStepCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetQCForJobStepCompleted(Me, New GetQCForJobStepCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetQCForJobStepRow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetQCForJobStepRow(ByVal sak As String, ByVal rowid As String) As System.Data.DataSet
            ' Only two values are sent: the key and rowid. Unlike most calls here, no site is
            ' passed.
            Dim results() As Object = Me.Invoke("GetQCForJobStepRow", New Object() {sak, rowid})
            ' Returns the server's DataSet as-is, or Nothing if element 0 is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetQCForJobStepRowAsync(ByVal sak As String, ByVal rowid As String)
            Me.GetQCForJobStepRowAsync(sak, rowid, Nothing)
        End Sub
        
        Public Overloads Sub GetQCForJobStepRowAsync(ByVal sak As String, ByVal rowid As String, ByVal userState As Object)
            If (Me.GetQCForJobStepRowOperationCompleted Is Nothing) Then
                Me.GetQCForJobStepRowOperationCompleted = AddressOf Me.OnGetQCForJobStepRowOperationCompleted
            End If
            ' The callback and userState handling is the same as in the other async starters.
            Me.InvokeAsync("GetQCForJobStepRow", New Object() {sak, rowid}, Me.GetQCForJobStepRowOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetQCForJobStepRowOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetQCForJobStepRowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetQCForJobStepRowCompleted(Me, New GetQCForJobStepRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSymphonySetting", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSymphonySetting(ByVal sak As String, ByVal site As String, ByVal varname As String) As String
            ' Sends site and varname with the key; the reply is one string.
            Dim results() As Object = Me.Invoke("GetSymphonySetting", New Object() {sak, site, varname})
            ' CType of Nothing to String stays Nothing, so a missing setting reaches the caller as
            ' Nothing, not as an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetSymphonySettingAsync(ByVal sak As String, ByVal site As String, ByVal varname As String)
            Me.GetSymphonySettingAsync(sak, site, varname, Nothing)
        End Sub
        
        Public Overloads Sub GetSymphonySettingAsync(ByVal sak As String, ByVal site As String, ByVal varname As String, ByVal userState As Object)
            If (Me.GetSymphonySettingOperationCompleted Is Nothing) Then
                Me.GetSymphonySettingOperationCompleted = AddressOf Me.OnGetSymphonySettingOperationCompleted
            End If
            ' Starts the settings lookup; the string arrives in GetSymphonySettingCompleted.
            Me.InvokeAsync("GetSymphonySetting", New Object() {sak, site, varname}, Me.GetSymphonySettingOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSymphonySettingOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSymphonySettingCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The string result is still inside Results here and is read from it by the typed
                ' args class.
                RaiseEvent GetSymphonySettingCompleted(Me, New GetSymphonySettingCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A Sub, so the server sends back no value; success shows only as the lack of an
        ''' exception.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ReleaseLockedObjects", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReleaseLockedObjects(ByVal sak As String, ByVal rguid As String, ByVal site As String, ByVal user As String, ByVal url As String)
            ' The argument order is sak, rguid, site, unlike the delete methods, which put site
            ' before the row id; since all are strings, a swapped call compiles and sends the
            ' wrong values.
            Me.Invoke("ReleaseLockedObjects", New Object() {sak, rguid, site, user, url})
        End Sub
        
        Public Overloads Sub ReleaseLockedObjectsAsync(ByVal sak As String, ByVal rguid As String, ByVal site As String, ByVal user As String, ByVal url As String)
            ' Forwards Nothing as userState.
            Me.ReleaseLockedObjectsAsync(sak, rguid, site, user, url, Nothing)
        End Sub
        
        Public Overloads Sub ReleaseLockedObjectsAsync(ByVal sak As String, ByVal rguid As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.ReleaseLockedObjectsOperationCompleted Is Nothing) Then
                Me.ReleaseLockedObjectsOperationCompleted = AddressOf Me.OnReleaseLockedObjectsOperationCompleted
            End If
            ' The same position rule applies: the array lists rguid before site, matching this
            ' method's parameters.
            Me.InvokeAsync("ReleaseLockedObjects", New Object() {sak, rguid, site, user, url}, Me.ReleaseLockedObjectsOperationCompleted, userState)
        End Sub
        
        Private Sub OnReleaseLockedObjectsOperationCompleted(ByVal arg As Object)
            If (Not (Me.ReleaseLockedObjectsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' With no return value there is nothing to read from Results, so the plain
                ' AsyncCompletedEventArgs is used, carrying only Error, Cancelled and UserState.
                RaiseEvent ReleaseLockedObjectsCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRoleSearch", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoleSearch(ByVal sak As String, ByVal site As String, ByVal weight As String, ByVal filter As String) As System.Data.DataSet
            ' weight and filter are sent as text along with site; any parsing of them happens on
            ' the server.
            Dim results() As Object = Me.Invoke("GetRoleSearch", New Object() {sak, site, weight, filter})
            ' Returns the search result DataSet, or Nothing if element 0 is empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetRoleSearchAsync(ByVal sak As String, ByVal site As String, ByVal weight As String, ByVal filter As String)
            Me.GetRoleSearchAsync(sak, site, weight, filter, Nothing)
        End Sub
        
        Public Overloads Sub GetRoleSearchAsync(ByVal sak As String, ByVal site As String, ByVal weight As String, ByVal filter As String, ByVal userState As Object)
            If (Me.GetRoleSearchOperationCompleted Is Nothing) Then
                Me.GetRoleSearchOperationCompleted = AddressOf Me.OnGetRoleSearchOperationCompleted
            End If
            ' Starts the role search without blocking; results arrive in GetRoleSearchCompleted.
            Me.InvokeAsync("GetRoleSearch", New Object() {sak, site, weight, filter}, Me.GetRoleSearchOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRoleSearchOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRoleSearchCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRoleSearchCompleted(Me, New GetRoleSearchCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonnelSites", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelSites(ByVal sak As String, ByVal pnlguid As String) As System.Data.DataSet
            ' Looks up by pnlguid alone plus the key; no site argument is sent.
            Dim results() As Object = Me.Invoke("GetPersonnelSites", New Object() {sak, pnlguid})
            ' The cast leaves a Nothing result as Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPersonnelSitesAsync(ByVal sak As String, ByVal pnlguid As String)
            Me.GetPersonnelSitesAsync(sak, pnlguid, Nothing)
        End Sub
        
        Public Overloads Sub GetPersonnelSitesAsync(ByVal sak As String, ByVal pnlguid As String, ByVal userState As Object)
            If (Me.GetPersonnelSitesOperationCompleted Is Nothing) Then
                Me.GetPersonnelSitesOperationCompleted = AddressOf Me.OnGetPersonnelSitesOperationCompleted
            End If
            ' Same async path as the other lookups, with its own callback field.
            Me.InvokeAsync("GetPersonnelSites", New Object() {sak, pnlguid}, Me.GetPersonnelSitesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonnelSitesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPersonnelSitesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPersonnelSitesCompleted(Me, New GetPersonnelSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJSDFormattedColumns", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJSDFormattedColumns(ByVal sak As String, ByVal site As String, ByVal Role As String) As String
            ' Role is capitalised unlike the other parameters; the element name on the wire
            ' follows that spelling exactly.
            Dim results() As Object = Me.Invoke("GetJSDFormattedColumns", New Object() {sak, site, Role})
            ' Returns the server string unchanged; Nothing stays Nothing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetJSDFormattedColumnsAsync(ByVal sak As String, ByVal site As String, ByVal Role As String)
            Me.GetJSDFormattedColumnsAsync(sak, site, Role, Nothing)
        End Sub
        
        Public Overloads Sub GetJSDFormattedColumnsAsync(ByVal sak As String, ByVal site As String, ByVal Role As String, ByVal userState As Object)
            If (Me.GetJSDFormattedColumnsOperationCompleted Is Nothing) Then
                Me.GetJSDFormattedColumnsOperationCompleted = AddressOf Me.OnGetJSDFormattedColumnsOperationCompleted
            End If
            ' The string reply arrives later in GetJSDFormattedColumnsCompleted.
            Me.InvokeAsync("GetJSDFormattedColumns", New Object() {sak, site, Role}, Me.GetJSDFormattedColumnsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJSDFormattedColumnsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJSDFormattedColumnsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJSDFormattedColumnsCompleted(Me, New GetJSDFormattedColumnsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateClientFeedback", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateClientFeedback(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal fbresponses() As FeedBackItem, ByVal user As String, ByVal url As String) As Boolean
            ' fbresponses goes in as a single element of the Object array, not spread out, and is
            ' sent as one list of FeedBackItem entries inside the request.
            Dim results() As Object = Me.Invoke("UpdateClientFeedback", New Object() {sak, site, job_no, job_sub_no, fbresponses, user, url})
            ' The Boolean reply is the only report of whether the feedback was stored; an empty
            ' element 0 reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdateClientFeedbackAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal fbresponses() As FeedBackItem, ByVal user As String, ByVal url As String)
            ' Forwards all seven values plus Nothing as userState, in the same order as the
            ' blocking call.
            Me.UpdateClientFeedbackAsync(sak, site, job_no, job_sub_no, fbresponses, user, url, Nothing)
        End Sub
        
        Public Overloads Sub UpdateClientFeedbackAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal fbresponses() As FeedBackItem, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.UpdateClientFeedbackOperationCompleted Is Nothing) Then
                Me.UpdateClientFeedbackOperationCompleted = AddressOf Me.OnUpdateClientFeedbackOperationCompleted
            End If
            ' The feedback array is sent when the request is written, so changing its items after
            ' this call but before completion can affect what is sent.
            Me.InvokeAsync("UpdateClientFeedback", New Object() {sak, site, job_no, job_sub_no, fbresponses, user, url}, Me.UpdateClientFeedbackOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateClientFeedbackOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateClientFeedbackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers get the Boolean outcome through the typed args built from Results.
                RaiseEvent UpdateClientFeedbackCompleted(Me, New UpdateClientFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobCategoryOptions", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobCategoryOptions(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As System.Data.DataSet
            ' Sends the same three values as GetSiteJobQC, in the same order, to a different
            ' remote operation.
            Dim results() As Object = Me.Invoke("GetJobCategoryOptions", New Object() {sak, site, jobtype})
            ' A Nothing result stays Nothing after the cast to DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetJobCategoryOptionsAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String)
            ' Passes Nothing as userState, so completions of calls started here cannot be told
            ' apart by state.
            Me.GetJobCategoryOptionsAsync(sak, site, jobtype, Nothing)
        End Sub
        
    End Class
    
End Namespace
