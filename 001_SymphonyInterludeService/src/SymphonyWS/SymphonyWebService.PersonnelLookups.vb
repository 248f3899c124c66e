' Client-side SOAP proxy members that call remote lookup operations for equipment, personnel,
' material, timeclock and sales-rep data and return a DataSet, a Boolean or a String. Most
' operations come as a set: a blocking function packs its arguments into an object array in
' declaration order, calls Invoke and casts the first result element. A short async overload
' forwards a Nothing userState to a full async overload, which lazily caches a completion delegate
' and calls InvokeAsync. A private callback then turns InvokeCompletedEventArgs into a typed
' Completed event. The cached delegates and events live on the proxy instance, so handlers must be
' attached to the matching Completed event before the async call finishes, or its result is
' dropped.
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
        ''' Starts the equipment lookup for a job type without blocking the caller. userState is
        ''' handed back untouched in the completed event args, so a caller running several lookups
        ''' at once can match each result to its request.
        ''' </summary>
        Public Overloads Sub Get_Equipment_Resources_For_JobTypeAsync(ByVal sak As String, ByVal site As String, ByVal JobType As String, ByVal userState As Object)
            ' The completion delegate is created only on the first async call for this operation
            ' and then reused by every later call on the same proxy instance.
            If (Me.Get_Equipment_Resources_For_JobTypeOperationCompleted Is Nothing) Then
                ' AddressOf binds to this instance's private handler, so the Completed event is
                ' raised on the same proxy object that started the call.
                Me.Get_Equipment_Resources_For_JobTypeOperationCompleted = AddressOf Me.OnGet_Equipment_Resources_For_JobTypeOperationCompleted
            End If
            ' InvokeAsync returns at once. The method name string must match a proxy method that
            ' carries a SoapDocumentMethod attribute, because the framework reads that method's
            ' attribute to build the message, so the name and the attribute have to stay in step.
            Me.InvokeAsync("Get_Equipment_Resources_For_JobType", New Object() {sak, site, JobType}, Me.Get_Equipment_Resources_For_JobTypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous call ends, whether it succeeded, failed or was cancelled; arg
        ''' carries the outcome built by the base protocol class.
        ''' </summary>
        Private Sub OnGet_Equipment_Resources_For_JobTypeOperationCompleted(ByVal arg As Object)
            ' CompletedEvent is the backing field VB generates for the Completed event, so a value
            ' of Nothing means no handler is attached and no event args are built.
            If (Not (Me.Get_Equipment_Resources_For_JobTypeCompletedEvent) Is Nothing) Then
                ' The callback signature takes Object, so the argument is cast back to
                ' InvokeCompletedEventArgs to reach its result fields.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged; a failed call
                ' is not thrown here but reaches handlers through the Error value of the new args.
                RaiseEvent Get_Equipment_Resources_For_JobTypeCompleted(Me, New Get_Equipment_Resources_For_JobTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The Wrapped style sends the arguments inside one element named after the operation in
        ''' the request namespace, and Literal use sends them without SOAP encoding. Changing the
        ''' action, the namespaces or the method name changes the message the server receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Personnel_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Personnel_Resources(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Invoke blocks until the response arrives; a SOAP fault returned by the server
            ' surfaces as a SoapException instead of a result array.
            Dim results() As Object = Me.Invoke("Get_Personnel_Resources", New Object() {sak, site})
            ' The deserialized response values come back as an array whose element zero is the
            ' operation's return value, cast here to the DataSet handed to the caller.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload for callers that do not need to tell completions apart; it passes
        ''' Nothing as userState.
        ''' </summary>
        Public Overloads Sub Get_Personnel_ResourcesAsync(ByVal sak As String, ByVal site As String)
            Me.Get_Personnel_ResourcesAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy delegate setup and non-blocking dispatch as the equipment lookup, sending only
        ''' sak and site.
        ''' </summary>
        Public Overloads Sub Get_Personnel_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.Get_Personnel_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_Personnel_ResourcesOperationCompleted = AddressOf Me.OnGet_Personnel_ResourcesOperationCompleted
            End If
            ' The argument array is positional: element zero is sak and element one is site,
            ' matching the order of the parameters declared on the synchronous function.
            Me.InvokeAsync("Get_Personnel_Resources", New Object() {sak, site}, Me.Get_Personnel_ResourcesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base-class completion callback to the Get_Personnel_ResourcesCompleted event
        ''' for this instance's subscribers.
        ''' </summary>
        Private Sub OnGet_Personnel_ResourcesOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the result of the call is discarded silently.
            If (Not (Me.Get_Personnel_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_Personnel_ResourcesCompleted(Me, New Get_Personnel_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the plain personnel lookup, with a third JobType argument added to the
        ''' wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Personnel_Resources_For_JobType", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Personnel_Resources_For_JobType(ByVal sak As String, ByVal site As String, ByVal JobType As String) As System.Data.DataSet
            ' For a call with sak, a site and a job type, the array has three elements in that
            ' order; swapping site and JobType here would send each value under the other's
            ' position.
            Dim results() As Object = Me.Invoke("Get_Personnel_Resources_For_JobType", New Object() {sak, site, JobType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState so both overloads share one dispatch path.
        ''' </summary>
        Public Overloads Sub Get_Personnel_Resources_For_JobTypeAsync(ByVal sak As String, ByVal site As String, ByVal JobType As String)
            Me.Get_Personnel_Resources_For_JobTypeAsync(sak, site, JobType, Nothing)
        End Sub
        
        Public Overloads Sub Get_Personnel_Resources_For_JobTypeAsync(ByVal sak As String, ByVal site As String, ByVal JobType As String, ByVal userState As Object)
            If (Me.Get_Personnel_Resources_For_JobTypeOperationCompleted Is Nothing) Then
                Me.Get_Personnel_Resources_For_JobTypeOperationCompleted = AddressOf Me.OnGet_Personnel_Resources_For_JobTypeOperationCompleted
            End If
            ' Dispatches with the cached delegate; the request goes out on a background path and
            ' the caller learns of completion only through the event.
            Me.InvokeAsync("Get_Personnel_Resources_For_JobType", New Object() {sak, site, JobType}, Me.Get_Personnel_Resources_For_JobTypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Personnel_Resources_For_JobTypeOperationCompleted(ByVal arg As Object)
            ' Skips building event args when no handler is attached.
            If (Not (Me.Get_Personnel_Resources_For_JobTypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_Personnel_Resources_For_JobTypeCompleted(Me, New Get_Personnel_Resources_For_JobTypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Availability check returning a Boolean; it carries a date and a time zone name in
        ''' addition to the personnel identifier.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Personnel_Available", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Personnel_Available(ByVal sak As String, ByVal personnelGUID As String, ByVal workDate As Date, ByVal tzStandardName As String) As Boolean
            ' workDate is sent as a Date value and tzStandardName as a separate string; this proxy
            ' performs no time zone conversion of its own before sending them.
            Dim results() As Object = Me.Invoke("Personnel_Available", New Object() {sak, personnelGUID, workDate, tzStandardName})
            ' The response element is unboxed to Boolean; should the array slot ever be Nothing,
            ' CType yields False rather than throwing, so a missing value reads as not available.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState and otherwise behaves like the five-argument overload.
        ''' </summary>
        Public Overloads Sub Personnel_AvailableAsync(ByVal sak As String, ByVal personnelGUID As String, ByVal workDate As Date, ByVal tzStandardName As String)
            Me.Personnel_AvailableAsync(sak, personnelGUID, workDate, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Full asynchronous form; the Boolean result arrives later through the
        ''' Personnel_AvailableCompleted event rather than as a return value.
        ''' </summary>
        Public Overloads Sub Personnel_AvailableAsync(ByVal sak As String, ByVal personnelGUID As String, ByVal workDate As Date, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.Personnel_AvailableOperationCompleted Is Nothing) Then
                Me.Personnel_AvailableOperationCompleted = AddressOf Me.OnPersonnel_AvailableOperationCompleted
            End If
            ' Four arguments are sent in the order sak, personnelGUID, workDate, tzStandardName,
            ' mirroring the synchronous call.
            Me.InvokeAsync("Personnel_Available", New Object() {sak, personnelGUID, workDate, tzStandardName}, Me.Personnel_AvailableOperationCompleted, userState)
        End Sub
        
        Private Sub OnPersonnel_AvailableOperationCompleted(ByVal arg As Object)
            If (Not (Me.Personnel_AvailableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the Boolean outcome from the typed event args, after checking
                ' Error and Cancelled.
                RaiseEvent Personnel_AvailableCompleted(Me, New Personnel_AvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as the personnel availability check, but keyed by resGUID and a workTime
        ''' value instead of a personnel identifier and work date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Resource_Available", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Resource_Available(ByVal sak As String, ByVal resGUID As String, ByVal workTime As Date, ByVal tzStandardName As String) As Boolean
            ' Argument order here is sak, resGUID, workTime, tzStandardName; the server matches
            ' them by this position in the wrapped element.
            Dim results() As Object = Me.Invoke("Resource_Available", New Object() {sak, resGUID, workTime, tzStandardName})
            ' Unboxes the first response element to Boolean, with the same Nothing-to-False
            ' behaviour as the personnel check.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Resource_AvailableAsync(ByVal sak As String, ByVal resGUID As String, ByVal workTime As Date, ByVal tzStandardName As String)
            Me.Resource_AvailableAsync(sak, resGUID, workTime, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the Resource_Available completion delegate on first use, then starts the
        ''' non-blocking call.
        ''' </summary>
        Public Overloads Sub Resource_AvailableAsync(ByVal sak As String, ByVal resGUID As String, ByVal workTime As Date, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.Resource_AvailableOperationCompleted Is Nothing) Then
                Me.Resource_AvailableOperationCompleted = AddressOf Me.OnResource_AvailableOperationCompleted
            End If
            Me.InvokeAsync("Resource_Available", New Object() {sak, resGUID, workTime, tzStandardName}, Me.Resource_AvailableOperationCompleted, userState)
        End Sub
        
        Private Sub OnResource_AvailableOperationCompleted(ByVal arg As Object)
            ' No subscribers means the completed result is dropped without allocating event args.
            If (Not (Me.Resource_AvailableCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Resource_AvailableCompleted(Me, New Resource_AvailableCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Material lookup by site; its request and response shape match the personnel resources
        ''' lookup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Material_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Material_Resources(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Sends sak and site, then returns the first response element as a DataSet.
            Dim results() As Object = Me.Invoke("Get_Material_Resources", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_Material_ResourcesAsync(ByVal sak As String, ByVal site As String)
            Me.Get_Material_ResourcesAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the material completion delegate and dispatches the request without
        ''' waiting.
        ''' </summary>
        Public Overloads Sub Get_Material_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.Get_Material_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_Material_ResourcesOperationCompleted = AddressOf Me.OnGet_Material_ResourcesOperationCompleted
            End If
            Me.InvokeAsync("Get_Material_Resources", New Object() {sak, site}, Me.Get_Material_ResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Material_ResourcesOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_Material_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the material Completed event with the outcome forwarded unchanged.
                RaiseEvent Get_Material_ResourcesCompleted(Me, New Get_Material_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the site-based lookups, this one is keyed by a user string as its second
        ''' argument.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Personnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Personnel(ByVal sak As String, ByVal user As String) As System.Data.DataSet
            ' The array is sak followed by user, in that order.
            Dim results() As Object = Me.Invoke("Get_Personnel", New Object() {sak, user})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_PersonnelAsync(ByVal sak As String, ByVal user As String)
            Me.Get_PersonnelAsync(sak, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form of the user-keyed personnel lookup; completion arrives on
        ''' Get_PersonnelCompleted.
        ''' </summary>
        Public Overloads Sub Get_PersonnelAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            If (Me.Get_PersonnelOperationCompleted Is Nothing) Then
                Me.Get_PersonnelOperationCompleted = AddressOf Me.OnGet_PersonnelOperationCompleted
            End If
            Me.InvokeAsync("Get_Personnel", New Object() {sak, user}, Me.Get_PersonnelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_PersonnelOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_PersonnelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the results, error, cancel flag and caller state into the typed args
                ' for this operation.
                RaiseEvent Get_PersonnelCompleted(Me, New Get_PersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Site-scoped personnel listing that takes the same two arguments as the personnel
        ''' resources lookup.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_PersonnelForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_PersonnelForSite(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Blocks for the response and returns element zero as a DataSet.
            Dim results() As Object = Me.Invoke("Get_PersonnelForSite", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_PersonnelForSiteAsync(ByVal sak As String, ByVal site As String)
            Me.Get_PersonnelForSiteAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the site personnel delegate once per proxy and starts the call.
        ''' </summary>
        Public Overloads Sub Get_PersonnelForSiteAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.Get_PersonnelForSiteOperationCompleted Is Nothing) Then
                Me.Get_PersonnelForSiteOperationCompleted = AddressOf Me.OnGet_PersonnelForSiteOperationCompleted
            End If
            Me.InvokeAsync("Get_PersonnelForSite", New Object() {sak, site}, Me.Get_PersonnelForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_PersonnelForSiteOperationCompleted(ByVal arg As Object)
            ' A Nothing backing field means no handler is attached and nothing is raised.
            If (Not (Me.Get_PersonnelForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_PersonnelForSiteCompleted(Me, New Get_PersonnelForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Search variant that adds a filter string; the proxy passes filter through as given,
        ''' without trimming or validating it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonnelBySearchForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelBySearchForSite(ByVal sak As String, ByVal site As String, ByVal filter As String) As System.Data.DataSet
            ' Three arguments are sent in the order sak, site, filter.
            Dim results() As Object = Me.Invoke("GetPersonnelBySearchForSite", New Object() {sak, site, filter})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPersonnelBySearchForSiteAsync(ByVal sak As String, ByVal site As String, ByVal filter As String)
            Me.GetPersonnelBySearchForSiteAsync(sak, site, filter, Nothing)
        End Sub
        
        ''' <summary>
        ''' Non-blocking search; the result DataSet is delivered through
        ''' GetPersonnelBySearchForSiteCompleted.
        ''' </summary>
        Public Overloads Sub GetPersonnelBySearchForSiteAsync(ByVal sak As String, ByVal site As String, ByVal filter As String, ByVal userState As Object)
            If (Me.GetPersonnelBySearchForSiteOperationCompleted Is Nothing) Then
                Me.GetPersonnelBySearchForSiteOperationCompleted = AddressOf Me.OnGetPersonnelBySearchForSiteOperationCompleted
            End If
            Me.InvokeAsync("GetPersonnelBySearchForSite", New Object() {sak, site, filter}, Me.GetPersonnelBySearchForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonnelBySearchForSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPersonnelBySearchForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises the search Completed event for subscribed handlers.
                RaiseEvent GetPersonnelBySearchForSiteCompleted(Me, New GetPersonnelBySearchForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed by both userid and pnlguid, so it takes three arguments rather than the site pair
        ''' used by most lookups here.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonnelConfigurationData", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelConfigurationData(ByVal sak As String, ByVal userid As String, ByVal pnlguid As String) As System.Data.DataSet
            ' The array order sak, userid, pnlguid must match the synchronous parameter order.
            Dim results() As Object = Me.Invoke("GetPersonnelConfigurationData", New Object() {sak, userid, pnlguid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetPersonnelConfigurationDataAsync(ByVal sak As String, ByVal userid As String, ByVal pnlguid As String)
            Me.GetPersonnelConfigurationDataAsync(sak, userid, pnlguid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the configuration-data delegate on first use and dispatches the call
        ''' asynchronously.
        ''' </summary>
        Public Overloads Sub GetPersonnelConfigurationDataAsync(ByVal sak As String, ByVal userid As String, ByVal pnlguid As String, ByVal userState As Object)
            If (Me.GetPersonnelConfigurationDataOperationCompleted Is Nothing) Then
                Me.GetPersonnelConfigurationDataOperationCompleted = AddressOf Me.OnGetPersonnelConfigurationDataOperationCompleted
            End If
            Me.InvokeAsync("GetPersonnelConfigurationData", New Object() {sak, userid, pnlguid}, Me.GetPersonnelConfigurationDataOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonnelConfigurationDataOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPersonnelConfigurationDataCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the completed configuration-data outcome to handlers.
                RaiseEvent GetPersonnelConfigurationDataCompleted(Me, New GetPersonnelConfigurationDataCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Timeclock personnel listing by site, returning a DataSet like the other site lookups.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_TimeclockPersonnel", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_TimeclockPersonnel(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Sends sak and site, then casts element zero to DataSet.
            Dim results() As Object = Me.Invoke("Get_TimeclockPersonnel", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub Get_TimeclockPersonnelAsync(ByVal sak As String, ByVal site As String)
            Me.Get_TimeclockPersonnelAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form with lazy delegate creation and InvokeAsync dispatch.
        ''' </summary>
        Public Overloads Sub Get_TimeclockPersonnelAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.Get_TimeclockPersonnelOperationCompleted Is Nothing) Then
                Me.Get_TimeclockPersonnelOperationCompleted = AddressOf Me.OnGet_TimeclockPersonnelOperationCompleted
            End If
            Me.InvokeAsync("Get_TimeclockPersonnel", New Object() {sak, site}, Me.Get_TimeclockPersonnelOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_TimeclockPersonnelOperationCompleted(ByVal arg As Object)
            If (Not (Me.Get_TimeclockPersonnelCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Get_TimeclockPersonnelCompleted with the forwarded outcome.
                RaiseEvent Get_TimeclockPersonnelCompleted(Me, New Get_TimeclockPersonnelCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The one lookup here whose synchronous result is a String rather than a DataSet or
        ''' Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetTCITypeForGuid", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTCITypeForGuid(ByVal sak As String, ByVal rowguid As String) As String
            Dim results() As Object = Me.Invoke("GetTCITypeForGuid", New Object() {sak, rowguid})
            ' Casts the first response element to String; if that element is Nothing, the cast
            ' returns Nothing instead of failing.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetTCITypeForGuidAsync(ByVal sak As String, ByVal rowguid As String)
            Me.GetTCITypeForGuidAsync(sak, rowguid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Asynchronous form; the String result reaches handlers through
        ''' GetTCITypeForGuidCompleted.
        ''' </summary>
        Public Overloads Sub GetTCITypeForGuidAsync(ByVal sak As String, ByVal rowguid As String, ByVal userState As Object)
            If (Me.GetTCITypeForGuidOperationCompleted Is Nothing) Then
                Me.GetTCITypeForGuidOperationCompleted = AddressOf Me.OnGetTCITypeForGuidOperationCompleted
            End If
            Me.InvokeAsync("GetTCITypeForGuid", New Object() {sak, rowguid}, Me.GetTCITypeForGuidOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTCITypeForGuidOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTCITypeForGuidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Forwards the outcome into the typed args for this operation.
                RaiseEvent GetTCITypeForGuidCompleted(Me, New GetTCITypeForGuidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches one timeclock entry by its rguid, returned wrapped in a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetTimeclockEntryByRowID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTimeclockEntryByRowID(ByVal sak As String, ByVal rguid As String) As System.Data.DataSet
            ' Sends sak and rguid in that order, then casts element zero to DataSet.
            Dim results() As Object = Me.Invoke("GetTimeclockEntryByRowID", New Object() {sak, rguid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetTimeclockEntryByRowIDAsync(ByVal sak As String, ByVal rguid As String)
            Me.GetTimeclockEntryByRowIDAsync(sak, rguid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the timeclock-entry delegate once per proxy instance before dispatching.
        ''' </summary>
        Public Overloads Sub GetTimeclockEntryByRowIDAsync(ByVal sak As String, ByVal rguid As String, ByVal userState As Object)
            If (Me.GetTimeclockEntryByRowIDOperationCompleted Is Nothing) Then
                Me.GetTimeclockEntryByRowIDOperationCompleted = AddressOf Me.OnGetTimeclockEntryByRowIDOperationCompleted
            End If
            Me.InvokeAsync("GetTimeclockEntryByRowID", New Object() {sak, rguid}, Me.GetTimeclockEntryByRowIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTimeclockEntryByRowIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTimeclockEntryByRowIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises GetTimeclockEntryByRowIDCompleted for subscribed handlers.
                RaiseEvent GetTimeclockEntryByRowIDCompleted(Me, New GetTimeclockEntryByRowIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Site-scoped sales-rep listing with the same two-argument shape as the other site
        ''' lookups.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_SALESREPS", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_SALESREPS(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Blocks until the response arrives and returns the first element as a DataSet.
            Dim results() As Object = Me.Invoke("Get_SALESREPS", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full asynchronous overload.
        ''' </summary>
        Public Overloads Sub Get_SALESREPSAsync(ByVal sak As String, ByVal site As String)
            Me.Get_SALESREPSAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Like the other async overloads, it creates its completion delegate only when the cached
        ''' field is still Nothing.
        ''' </summary>
        Public Overloads Sub Get_SALESREPSAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.Get_SALESREPSOperationCompleted Is Nothing) Then
                Me.Get_SALESREPSOperationCompleted = AddressOf Me.OnGet_SALESREPSOperationCompleted
            End If
            ' Dispatches with sak and site and the cached delegate; the result reaches callers
            ' only through the delegate set up just above.
            Me.InvokeAsync("Get_SALESREPS", New Object() {sak, site}, Me.Get_SALESREPSOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
