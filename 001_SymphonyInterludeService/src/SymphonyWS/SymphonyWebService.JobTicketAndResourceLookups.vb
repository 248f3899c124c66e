' Client-side SOAP proxy operations for a remote web service. Each operation comes as a blocking
' method that sends its arguments through Invoke and casts the first reply value, plus two Async
' overloads that send the same arguments through InvokeAsync and later raise a matching Completed
' event. The Async path keeps one completion delegate per operation in a field of the class,
' created on first use and reused afterwards. All calls go through the SoapHttpClientProtocol
' base, so the URL, credentials and timeout set on the instance apply to every operation. Every
' operation passes sak as its first argument. Option Strict Off lets implicit narrowing and late
' binding compile, although each result here is converted with an explicit CType.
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
        ''' The SoapAction URI and the request and response namespaces must match the service
        ''' description exactly. With Literal use and Wrapped style, the seven parameters go out as
        ''' child elements of a GetEvents wrapper element, named after the parameters, so renaming a
        ''' parameter here changes the XML sent.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetEvents", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEvents(ByVal sak As String, ByVal site As String, ByVal sdate As String, ByVal edate As String, ByVal user As String, ByVal comments As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Invoke finds this method by the name "GetEvents" and maps the object array onto its
            ' parameters by position, so the array must list the arguments in signature order. A
            ' SOAP fault from the server surfaces here as a SoapException, and nothing is
            ' returned.
            Dim results() As Object = Me.Invoke("GetEvents", New Object() {sak, site, sdate, edate, user, comments, tzStandardName})
            ' results(0) holds the deserialized return element; if it is Nothing, the cast passes
            ' Nothing through to the caller rather than throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with a Nothing userState, so a completed-event handler cannot use state to tell
        ''' two outstanding GetEvents calls apart.
        ''' </summary>
        Public Overloads Sub GetEventsAsync(ByVal sak As String, ByVal site As String, ByVal sdate As String, ByVal edate As String, ByVal user As String, ByVal comments As String, ByVal tzStandardName As String)
            Me.GetEventsAsync(sak, site, sdate, edate, user, comments, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Returns at once and reports through GetEventsCompleted. userState comes back unchanged
        ''' in the event args and is also the value CancelAsync accepts to cancel this particular
        ''' call.
        ''' </summary>
        Public Overloads Sub GetEventsAsync(ByVal sak As String, ByVal site As String, ByVal sdate As String, ByVal edate As String, ByVal user As String, ByVal comments As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' The delegate is built on the first async call and kept in the field, so every later
            ' GetEventsAsync on this instance reuses the same callback instead of creating a new
            ' one.
            If (Me.GetEventsOperationCompleted Is Nothing) Then
                Me.GetEventsOperationCompleted = AddressOf Me.OnGetEventsOperationCompleted
            End If
            ' Uses the same argument array as the blocking call; InvokeAsync still reads the
            ' operation metadata from the GetEvents method, so the attribute and parameter list
            ' there govern this request too.
            Me.InvokeAsync("GetEvents", New Object() {sak, site, sdate, edate, user, comments, tzStandardName}, Me.GetEventsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback handed to InvokeAsync. The base class calls it with an
        ''' InvokeCompletedEventArgs, which is why the cast below is made without a check.
        ''' </summary>
        Private Sub OnGetEventsOperationCompleted(ByVal arg As Object)
            ' GetEventsCompletedEvent is the hidden delegate field VB generates for the
            ' GetEventsCompleted event. When no handler is attached, the result, any error and the
            ' cancelled flag are dropped with no notice.
            If (Not (Me.GetEventsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args so a
                ' handler sees the returned DataSet together with the outcome of the call.
                RaiseEvent GetEventsCompleted(Me, New GetEventsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only sak, so the wrapped request carries a single child element besides the
        ''' operation wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetLastError", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetLastError(ByVal sak As String) As String
            ' A one-element array, matching the single parameter of GetLastError.
            Dim results() As Object = Me.Invoke("GetLastError", New Object() {sak})
            ' For a String result, a reply with no value reaches the caller as Nothing, not as an
            ' empty string, so callers comparing with "" need to handle both.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Same pattern as the other short overloads: userState defaults to Nothing.
        ''' </summary>
        Public Overloads Sub GetLastErrorAsync(ByVal sak As String)
            Me.GetLastErrorAsync(sak, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion is reported through GetLastErrorCompleted; a call started here and a blocking
        ''' GetLastError call on the same instance run independently.
        ''' </summary>
        Public Overloads Sub GetLastErrorAsync(ByVal sak As String, ByVal userState As Object)
            ' Lazy one-time creation of the callback; the field is checked before each call and
            ' set only while it is still Nothing.
            If (Me.GetLastErrorOperationCompleted Is Nothing) Then
                Me.GetLastErrorOperationCompleted = AddressOf Me.OnGetLastErrorOperationCompleted
            End If
            ' Sends the operation name, which must equal the blocking method's name so the base
            ' class can locate its SOAP attribute.
            Me.InvokeAsync("GetLastError", New Object() {sak}, Me.GetLastErrorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when the asynchronous GetLastError request finishes, whether it succeeded, failed
        ''' or was cancelled.
        ''' </summary>
        Private Sub OnGetLastErrorOperationCompleted(ByVal arg As Object)
            ' With no subscriber, the reply string is discarded.
            If (Not (Me.GetLastErrorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed call still raises the event; the exception travels in invokeArgs.Error
                ' rather than being thrown here.
                RaiseEvent GetLastErrorCompleted(Me, New GetLastErrorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a Boolean, which XmlSerializer reads from xsd:boolean text such as true or
        ''' false.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsValidJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsValidJobTicket(ByVal sak As String, ByVal site As String, ByVal jobno As String) As Boolean
            ' site and jobno are sent as plain strings; no trimming or validation happens on this
            ' side.
            Dim results() As Object = Me.Invoke("IsValidJobTicket", New Object() {sak, site, jobno})
            ' Converting Nothing to Boolean in VB gives False, so a reply with no value reads as
            ' an invalid ticket instead of raising an error.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards to the four-argument overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub IsValidJobTicketAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String)
            Me.IsValidJobTicketAsync(sak, site, jobno, Nothing)
        End Sub
        
        ''' <summary>
        ''' The Boolean outcome is delivered later through IsValidJobTicketCompleted, not returned
        ''' from this Sub.
        ''' </summary>
        Public Overloads Sub IsValidJobTicketAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal userState As Object)
            ' The same callback field serves every IsValidJobTicketAsync call on this instance; it
            ' is assigned once.
            If (Me.IsValidJobTicketOperationCompleted Is Nothing) Then
                Me.IsValidJobTicketOperationCompleted = AddressOf Me.OnIsValidJobTicketOperationCompleted
            End If
            ' The argument order sak, site, jobno must stay aligned with the blocking
            ' IsValidJobTicket signature.
            Me.InvokeAsync("IsValidJobTicket", New Object() {sak, site, jobno}, Me.IsValidJobTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsValidJobTicketOperationCompleted(ByVal arg As Object)
            ' Skips the event when nobody subscribed, so any network or server error from this
            ' call goes unseen.
            If (Not (Me.IsValidJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the raw Results array, from which the handler obtains the
                ' Boolean.
                RaiseEvent IsValidJobTicketCompleted(Me, New IsValidJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Shares its five-parameter shape with GetJobTicketArchive; only the operation name and
        ''' SOAP action differ, and those decide which server operation runs.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicket", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicket(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' jobtype and tzStandardName are forwarded as given, and the server interprets them.
            Dim results() As Object = Me.Invoke("GetJobTicket", New Object() {sak, site, jobno, jobtype, tzStandardName})
            ' The DataSet arrives whole after deserialization; an empty result is whatever DataSet
            ' the server chose to send, or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetJobTicketAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String)
            Me.GetJobTicketAsync(sak, site, jobno, jobtype, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Reports through GetJobTicketCompleted; the callback field set here belongs to this
        ''' operation alone.
        ''' </summary>
        Public Overloads Sub GetJobTicketAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.GetJobTicketOperationCompleted Is Nothing) Then
                Me.GetJobTicketOperationCompleted = AddressOf Me.OnGetJobTicketOperationCompleted
            End If
            ' The array mirrors the blocking call's parameter order: sak, site, jobno, jobtype,
            ' tzStandardName.
            Me.InvokeAsync("GetJobTicket", New Object() {sak, site, jobno, jobtype, tzStandardName}, Me.GetJobTicketOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketOperationCompleted(ByVal arg As Object)
            ' Handlers attached after the call has started still receive it, because the
            ' subscription is checked only when the reply arrives.
            If (Not (Me.GetJobTicketCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTicketCompleted(Me, New GetJobTicketCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter list as GetJobTicket, but its own SOAP action, so swapping the two
        ''' attributes would silently query the other operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketArchive", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketArchive(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' Positional argument array for GetJobTicketArchive; adding a parameter means editing
            ' the signature, this array and both Async overloads together.
            Dim results() As Object = Me.Invoke("GetJobTicketArchive", New Object() {sak, site, jobno, jobtype, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetJobTicketArchiveAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String)
            Me.GetJobTicketArchiveAsync(sak, site, jobno, jobtype, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field here is separate from GetJobTicket's, so archive and live lookups can
        ''' complete independently.
        ''' </summary>
        Public Overloads Sub GetJobTicketArchiveAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal jobtype As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.GetJobTicketArchiveOperationCompleted Is Nothing) Then
                Me.GetJobTicketArchiveOperationCompleted = AddressOf Me.OnGetJobTicketArchiveOperationCompleted
            End If
            ' Uses the same five arguments in the same order as the blocking archive call.
            Me.InvokeAsync("GetJobTicketArchive", New Object() {sak, site, jobno, jobtype, tzStandardName}, Me.GetJobTicketArchiveOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetJobTicketArchiveOperationCompleted(ByVal arg As Object)
            ' No subscriber means the archive DataSet is dropped.
            If (Not (Me.GetJobTicketArchiveCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTicketArchiveCompleted(Me, New GetJobTicketArchiveCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ColorOnly is serialized as an xsd:boolean element alongside the two string parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_All_Metered_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_All_Metered_Resources(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean) As System.Data.DataSet
            ' The Boolean is boxed into the object array together with the strings.
            Dim results() As Object = Me.Invoke("Get_All_Metered_Resources", New Object() {sak, site, ColorOnly})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Get_All_Metered_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean)
            Me.Get_All_Metered_ResourcesAsync(sak, site, ColorOnly, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion arrives through Get_All_Metered_ResourcesCompleted.
        ''' </summary>
        Public Overloads Sub Get_All_Metered_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean, ByVal userState As Object)
            If (Me.Get_All_Metered_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_All_Metered_ResourcesOperationCompleted = AddressOf Me.OnGet_All_Metered_ResourcesOperationCompleted
            End If
            ' The argument order sak, site, ColorOnly matches the blocking signature.
            Me.InvokeAsync("Get_All_Metered_Resources", New Object() {sak, site, ColorOnly}, Me.Get_All_Metered_ResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_All_Metered_ResourcesOperationCompleted(ByVal arg As Object)
            ' Tests the hidden event field before building any args.
            If (Not (Me.Get_All_Metered_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_All_Metered_ResourcesCompleted(Me, New Get_All_Metered_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same argument shape as Get_All_Metered_Resources but targets its own SOAP
        ''' action.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_All_NonMetered_Resources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_All_NonMetered_Resources(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean) As System.Data.DataSet
            ' A positional array for the three parameters.
            Dim results() As Object = Me.Invoke("Get_All_NonMetered_Resources", New Object() {sak, site, ColorOnly})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Get_All_NonMetered_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean)
            Me.Get_All_NonMetered_ResourcesAsync(sak, site, ColorOnly, Nothing)
        End Sub
        
        ''' <summary>
        ''' Uses its own callback field, independent of the metered variant.
        ''' </summary>
        Public Overloads Sub Get_All_NonMetered_ResourcesAsync(ByVal sak As String, ByVal site As String, ByVal ColorOnly As Boolean, ByVal userState As Object)
            If (Me.Get_All_NonMetered_ResourcesOperationCompleted Is Nothing) Then
                Me.Get_All_NonMetered_ResourcesOperationCompleted = AddressOf Me.OnGet_All_NonMetered_ResourcesOperationCompleted
            End If
            ' Sends the same three values as the blocking call.
            Me.InvokeAsync("Get_All_NonMetered_Resources", New Object() {sak, site, ColorOnly}, Me.Get_All_NonMetered_ResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_All_NonMetered_ResourcesOperationCompleted(ByVal arg As Object)
            ' Without a handler, the DataSet is discarded.
            If (Not (Me.Get_All_NonMetered_ResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_All_NonMetered_ResourcesCompleted(Me, New Get_All_NonMetered_ResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Looks up by the device string; the text is sent exactly as given.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetResourceByName", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetResourceByName(ByVal sak As String, ByVal site As String, ByVal device As String) As System.Data.DataSet
            ' Three arguments, matched by position.
            Dim results() As Object = Me.Invoke("GetResourceByName", New Object() {sak, site, device})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetResourceByNameAsync(ByVal sak As String, ByVal site As String, ByVal device As String)
            Me.GetResourceByNameAsync(sak, site, device, Nothing)
        End Sub
        
        ''' <summary>
        ''' The result is reported by GetResourceByNameCompleted.
        ''' </summary>
        Public Overloads Sub GetResourceByNameAsync(ByVal sak As String, ByVal site As String, ByVal device As String, ByVal userState As Object)
            If (Me.GetResourceByNameOperationCompleted Is Nothing) Then
                Me.GetResourceByNameOperationCompleted = AddressOf Me.OnGetResourceByNameOperationCompleted
            End If
            ' Uses the same array as the blocking call.
            Me.InvokeAsync("GetResourceByName", New Object() {sak, site, device}, Me.GetResourceByNameOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetResourceByNameOperationCompleted(ByVal arg As Object)
            ' Without a handler, the DataSet is discarded.
            If (Not (Me.GetResourceByNameCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetResourceByNameCompleted(Me, New GetResourceByNameCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' guid is typed as String, so it is never parsed as a Guid here and any text reaches the
        ''' server as is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetResourceByGUID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetResourceByGUID(ByVal sak As String, ByVal site As String, ByVal guid As String) As System.Data.DataSet
            ' Three arguments, matched by position.
            Dim results() As Object = Me.Invoke("GetResourceByGUID", New Object() {sak, site, guid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetResourceByGUIDAsync(ByVal sak As String, ByVal site As String, ByVal guid As String)
            Me.GetResourceByGUIDAsync(sak, site, guid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Callback field reserved for GetResourceByGUID.
        ''' </summary>
        Public Overloads Sub GetResourceByGUIDAsync(ByVal sak As String, ByVal site As String, ByVal guid As String, ByVal userState As Object)
            If (Me.GetResourceByGUIDOperationCompleted Is Nothing) Then
                Me.GetResourceByGUIDOperationCompleted = AddressOf Me.OnGetResourceByGUIDOperationCompleted
            End If
            ' Uses the same array as the blocking call.
            Me.InvokeAsync("GetResourceByGUID", New Object() {sak, site, guid}, Me.GetResourceByGUIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetResourceByGUIDOperationCompleted(ByVal arg As Object)
            ' Without a handler, the DataSet is discarded.
            If (Not (Me.GetResourceByGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetResourceByGUIDCompleted(Me, New GetResourceByGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the site-scoped lookups, takes no site argument: only sak and pnlguid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonByRow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonByRow(ByVal sak As String, ByVal pnlguid As String) As System.Data.DataSet
            ' A two-element array in signature order.
            Dim results() As Object = Me.Invoke("GetPersonByRow", New Object() {sak, pnlguid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetPersonByRowAsync(ByVal sak As String, ByVal pnlguid As String)
            Me.GetPersonByRowAsync(sak, pnlguid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion arrives through GetPersonByRowCompleted.
        ''' </summary>
        Public Overloads Sub GetPersonByRowAsync(ByVal sak As String, ByVal pnlguid As String, ByVal userState As Object)
            If (Me.GetPersonByRowOperationCompleted Is Nothing) Then
                Me.GetPersonByRowOperationCompleted = AddressOf Me.OnGetPersonByRowOperationCompleted
            End If
            ' Uses the same two values as the blocking call.
            Me.InvokeAsync("GetPersonByRow", New Object() {sak, pnlguid}, Me.GetPersonByRowOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonByRowOperationCompleted(ByVal arg As Object)
            ' Without a handler, the DataSet is discarded.
            If (Not (Me.GetPersonByRowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPersonByRowCompleted(Me, New GetPersonByRowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Also has no site argument; payroll_id is sent as a string.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonnelByID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelByID(ByVal sak As String, ByVal payroll_id As String) As System.Data.DataSet
            ' A two-element array in signature order.
            Dim results() As Object = Me.Invoke("GetPersonnelByID", New Object() {sak, payroll_id})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetPersonnelByIDAsync(ByVal sak As String, ByVal payroll_id As String)
            Me.GetPersonnelByIDAsync(sak, payroll_id, Nothing)
        End Sub
        
        ''' <summary>
        ''' Callback field reserved for GetPersonnelByID.
        ''' </summary>
        Public Overloads Sub GetPersonnelByIDAsync(ByVal sak As String, ByVal payroll_id As String, ByVal userState As Object)
            If (Me.GetPersonnelByIDOperationCompleted Is Nothing) Then
                Me.GetPersonnelByIDOperationCompleted = AddressOf Me.OnGetPersonnelByIDOperationCompleted
            End If
            ' Uses the same array as the blocking call.
            Me.InvokeAsync("GetPersonnelByID", New Object() {sak, payroll_id}, Me.GetPersonnelByIDOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonnelByIDOperationCompleted(ByVal arg As Object)
            ' Without a handler, the DataSet is discarded.
            If (Not (Me.GetPersonnelByIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPersonnelByIDCompleted(Me, New GetPersonnelByIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only sak and site, with no further filter.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProductionResources", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProductionResources(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' A two-element array in signature order.
            Dim results() As Object = Me.Invoke("GetProductionResources", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetProductionResourcesAsync(ByVal sak As String, ByVal site As String)
            Me.GetProductionResourcesAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Completion arrives through GetProductionResourcesCompleted.
        ''' </summary>
        Public Overloads Sub GetProductionResourcesAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetProductionResourcesOperationCompleted Is Nothing) Then
                Me.GetProductionResourcesOperationCompleted = AddressOf Me.OnGetProductionResourcesOperationCompleted
            End If
            ' Uses the same array as the blocking call.
            Me.InvokeAsync("GetProductionResources", New Object() {sak, site}, Me.GetProductionResourcesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProductionResourcesOperationCompleted(ByVal arg As Object)
            ' Without a handler, the DataSet is discarded.
            If (Not (Me.GetProductionResourcesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetProductionResourcesCompleted(Me, New GetProductionResourcesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' filter is passed through as a string; its syntax is decided by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Equipment_Configuration", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Equipment_Configuration(ByVal sak As String, ByVal site As String, ByVal filter As String) As System.Data.DataSet
            ' Three arguments, matched by position.
            Dim results() As Object = Me.Invoke("Get_Equipment_Configuration", New Object() {sak, site, filter})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Overload with Nothing as userState.
        ''' </summary>
        Public Overloads Sub Get_Equipment_ConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal filter As String)
            Me.Get_Equipment_ConfigurationAsync(sak, site, filter, Nothing)
        End Sub
        
        ''' <summary>
        ''' Callback field reserved for Get_Equipment_Configuration.
        ''' </summary>
        Public Overloads Sub Get_Equipment_ConfigurationAsync(ByVal sak As String, ByVal site As String, ByVal filter As String, ByVal userState As Object)
            If (Me.Get_Equipment_ConfigurationOperationCompleted Is Nothing) Then
                Me.Get_Equipment_ConfigurationOperationCompleted = AddressOf Me.OnGet_Equipment_ConfigurationOperationCompleted
            End If
            ' Uses the same array as the blocking call.
            Me.InvokeAsync("Get_Equipment_Configuration", New Object() {sak, site, filter}, Me.Get_Equipment_ConfigurationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGet_Equipment_ConfigurationOperationCompleted(ByVal arg As Object)
            ' Without a handler, the DataSet is discarded.
            If (Not (Me.Get_Equipment_ConfigurationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent Get_Equipment_ConfigurationCompleted(Me, New Get_Equipment_ConfigurationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The JobType argument is capitalized differently from the jobtype parameter of
        ''' GetJobTicket, and with Wrapped style the parameter name becomes the XML element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Get_Equipment_Resources_For_JobType", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Get_Equipment_Resources_For_JobType(ByVal sak As String, ByVal site As String, ByVal JobType As String) As System.Data.DataSet
            ' Three arguments, matched by position.
            Dim results() As Object = Me.Invoke("Get_Equipment_Resources_For_JobType", New Object() {sak, site, JobType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState, like the other short overloads.
        ''' </summary>
        Public Overloads Sub Get_Equipment_Resources_For_JobTypeAsync(ByVal sak As String, ByVal site As String, ByVal JobType As String)
            Me.Get_Equipment_Resources_For_JobTypeAsync(sak, site, JobType, Nothing)
        End Sub
        
    End Class
    
End Namespace
