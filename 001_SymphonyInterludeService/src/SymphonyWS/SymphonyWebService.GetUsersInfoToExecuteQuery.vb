' Client-side proxy methods that turn ordinary calls into SOAP requests to a remote service and
' hand back the decoded replies. Each operation follows one pattern: a blocking method calls
' Invoke and casts the first result. A pair of Async overloads calls InvokeAsync with a callback
' field that is created on first use, and a private handler converts the raw
' InvokeCompletedEventArgs into the operation's own event arguments and raises its Completed
' event. In the async path, control runs from the Async overload into the base class and, once the
' reply or an error arrives, back into the matching handler. The operation name passed to Invoke
' and InvokeAsync must equal the blocking method's name, because the base class looks up that
' method to read its SOAP action, namespaces and parameter list. Every request built here carries
' sak as its first value.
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
        ''' Runs when an asynchronous GetUserWeight call finishes. The base class hands over its
        ''' InvokeCompletedEventArgs typed as Object, and the cast below relies on InvokeAsync
        ''' always delivering that type to the callback.
        ''' </summary>
        Private Sub OnGetUserWeightOperationCompleted(ByVal arg As Object)
            ' GetUserWeightCompletedEvent is the hidden delegate field VB keeps behind the
            ' GetUserWeightCompleted event. It is Nothing while no handler is attached, so in that
            ' case no event arguments are built and nothing is raised.
            If (Not (Me.GetUserWeightCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded as received, so a
                ' subscriber should look at Error and Cancelled before trusting any result the
                ' arguments expose.
                RaiseEvent GetUserWeightCompleted(Me, New GetUserWeightCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The attribute supplies the SOAP action and the request and response namespaces. Literal
        ''' use with Wrapped style means the arguments are written as child elements of one element
        ''' named after the operation, in declaration order, and the reply is read back the same
        ''' way.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUsersInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUsersInfo(ByVal sak As String, ByVal user As String, ByVal site As String) As System.Data.DataSet
            ' Invoke serializes the three values by position, sends the request and blocks until
            ' the reply arrives. A SOAP fault from the server surfaces here as an exception rather
            ' than as a return value.
            Dim results() As Object = Me.Invoke("GetUsersInfo", New Object() {sak, user, site})
            ' Element 0 of the results array holds the operation's return value. If that element
            ' is Nothing, the cast passes Nothing on to the caller instead of throwing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as userState. The Completed event for this call
        ''' therefore carries no state that could tell it apart from other pending GetUsersInfo
        ''' calls.
        ''' </summary>
        Public Overloads Sub GetUsersInfoAsync(ByVal sak As String, ByVal user As String, ByVal site As String)
            Me.GetUsersInfoAsync(sak, user, site, Nothing)
        End Sub
        
        Public Overloads Sub GetUsersInfoAsync(ByVal sak As String, ByVal user As String, ByVal site As String, ByVal userState As Object)
            ' The callback delegate is created on the first async call and kept in the field, so
            ' later calls reuse one delegate bound to OnGetUsersInfoOperationCompleted instead of
            ' allocating a new one each time.
            If (Me.GetUsersInfoOperationCompleted Is Nothing) Then
                Me.GetUsersInfoOperationCompleted = AddressOf Me.OnGetUsersInfoOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply or an error arrives, the base class
            ' calls the stored callback through the synchronization context captured at this call,
            ' so a call started on a UI thread has its handler and event run back on that thread.
            Me.InvokeAsync("GetUsersInfo", New Object() {sak, user, site}, Me.GetUsersInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Same shape as the other handlers, but the raw Results array is passed into
        ''' GetUsersInfoCompletedEventArgs, which is where subscribers read the returned data from.
        ''' </summary>
        Private Sub OnGetUsersInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUsersInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUsersInfoCompleted(Me, New GetUsersInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' GetUserSites takes only sak and user, so its wrapped request element has just those two
        ''' children.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserSites", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSites(ByVal sak As String, ByVal user As String) As System.Data.DataSet
            ' The array positions must line up with the method's parameter list, because the
            ' serializer names each element after the parameter at the same index, not after the
            ' value.
            Dim results() As Object = Me.Invoke("GetUserSites", New Object() {sak, user})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards to the three-argument overload with no userState.
        ''' </summary>
        Public Overloads Sub GetUserSitesAsync(ByVal sak As String, ByVal user As String)
            Me.GetUserSitesAsync(sak, user, Nothing)
        End Sub
        
        Public Overloads Sub GetUserSitesAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            If (Me.GetUserSitesOperationCompleted Is Nothing) Then
                Me.GetUserSitesOperationCompleted = AddressOf Me.OnGetUserSitesOperationCompleted
            End If
            ' The state object travels with the call and comes back as UserState on the Completed
            ' event. Callers that start several GetUserSites requests at once can pass distinct
            ' state objects to match each reply to its request.
            Me.InvokeAsync("GetUserSites", New Object() {sak, user}, Me.GetUserSitesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetUserSitesCompleted only when a handler is attached, wrapping the reply in its
        ''' own event-argument type.
        ''' </summary>
        Private Sub OnGetUserSitesOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetUserSitesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUserSitesCompleted(Me, New GetUserSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Differs from GetUserSites in its reply type: the result is read back as a single String
        ''' rather than a DataSet, although both operations take the same two arguments.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSitesForUser", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSitesForUser(ByVal sak As String, ByVal user As String) As String
            Dim results() As Object = Me.Invoke("GetSitesForUser", New Object() {sak, user})
            ' CType on a String result passes the reference straight through, so a Nothing element
            ' stays Nothing for the caller.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetSitesForUserAsync(ByVal sak As String, ByVal user As String)
            Me.GetSitesForUserAsync(sak, user, Nothing)
        End Sub
        
        Public Overloads Sub GetSitesForUserAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            ' Lazily binds the shared callback for GetSitesForUser, as the other Async overloads
            ' do for their own operations.
            If (Me.GetSitesForUserOperationCompleted Is Nothing) Then
                Me.GetSitesForUserOperationCompleted = AddressOf Me.OnGetSitesForUserOperationCompleted
            End If
            Me.InvokeAsync("GetSitesForUser", New Object() {sak, user}, Me.GetSitesForUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSitesForUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSitesForUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetSitesForUserCompletedEventArgs receives the Results array, so async
                ' subscribers get the same String the blocking call would return.
                RaiseEvent GetSitesForUserCompleted(Me, New GetSitesForUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' IsClientValid sends sak, site and client and gets a Boolean answer back from the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsClientValid", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsClientValid(ByVal sak As String, ByVal site As String, ByVal client As String) As Boolean
            Dim results() As Object = Me.Invoke("IsClientValid", New Object() {sak, site, client})
            ' In VB, CType of Nothing to Boolean gives False, so a Nothing element would read as
            ' "not valid" rather than raise an error.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsClientValidAsync(ByVal sak As String, ByVal site As String, ByVal client As String)
            Me.IsClientValidAsync(sak, site, client, Nothing)
        End Sub
        
        ''' <summary>
        ''' Four-argument overload; the userState given here is the one handed back to
        ''' IsClientValidCompleted subscribers.
        ''' </summary>
        Public Overloads Sub IsClientValidAsync(ByVal sak As String, ByVal site As String, ByVal client As String, ByVal userState As Object)
            If (Me.IsClientValidOperationCompleted Is Nothing) Then
                Me.IsClientValidOperationCompleted = AddressOf Me.OnIsClientValidOperationCompleted
            End If
            ' The request array holds only the three service values; userState is kept by the base
            ' class and never sent to the server.
            Me.InvokeAsync("IsClientValid", New Object() {sak, site, client}, Me.IsClientValidOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsClientValidOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsClientValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsClientValidCompleted(Me, New IsClientValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' IsMatterValid adds matter after client, so the request carries sak, site, client and
        ''' matter in that order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsMatterValid", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsMatterValid(ByVal sak As String, ByVal site As String, ByVal client As String, ByVal matter As String) As Boolean
            Dim results() As Object = Me.Invoke("IsMatterValid", New Object() {sak, site, client, matter})
            ' Same Boolean cast as IsClientValid: a Nothing element would come back as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsMatterValidAsync(ByVal sak As String, ByVal site As String, ByVal client As String, ByVal matter As String)
            Me.IsMatterValidAsync(sak, site, client, matter, Nothing)
        End Sub
        
        Public Overloads Sub IsMatterValidAsync(ByVal sak As String, ByVal site As String, ByVal client As String, ByVal matter As String, ByVal userState As Object)
            If (Me.IsMatterValidOperationCompleted Is Nothing) Then
                Me.IsMatterValidOperationCompleted = AddressOf Me.OnIsMatterValidOperationCompleted
            End If
            ' Four values go out in the same order as the blocking method's parameters, which
            ' keeps the async and blocking paths on the same wire layout.
            Me.InvokeAsync("IsMatterValid", New Object() {sak, site, client, matter}, Me.IsMatterValidOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsMatterValidOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsMatterValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent IsMatterValidCompleted(Me, New IsMatterValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LogEvent is a Sub, so the reply carries no return value. The blocking method ignores
        ''' Invoke's result array, and only an exception signals that the call failed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/LogEvent", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LogEvent(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer)
            ' The six values go out in declared order; elasped is an Integer and is written as a
            ' numeric element, while the other five are strings.
            Me.Invoke("LogEvent", New Object() {sak, site, user, url, comments, elasped})
        End Sub
        
        Public Overloads Sub LogEventAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer)
            Me.LogEventAsync(sak, site, user, url, comments, elasped, Nothing)
        End Sub
        
        ''' <summary>
        ''' userState is only passed through for the Completed event; nothing is returned to match
        ''' it against besides success or failure.
        ''' </summary>
        Public Overloads Sub LogEventAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer, ByVal userState As Object)
            If (Me.LogEventOperationCompleted Is Nothing) Then
                Me.LogEventOperationCompleted = AddressOf Me.OnLogEventOperationCompleted
            End If
            Me.InvokeAsync("LogEvent", New Object() {sak, site, user, url, comments, elasped}, Me.LogEventOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Operations without a return value raise the plain AsyncCompletedEventArgs, which carries
        ''' only Error, Cancelled and UserState.
        ''' </summary>
        Private Sub OnLogEventOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results is not forwarded because a Sub operation has nothing to deliver;
                ' subscribers learn only whether the call succeeded, failed or was cancelled.
                RaiseEvent LogEventCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LogProcessingTime repeats LogEvent's six arguments and appends ptime and rtime, so the
        ''' request carries eight values, the last three of them Integers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/LogProcessingTime", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LogProcessingTime(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer, ByVal ptime As Integer, ByVal rtime As Integer)
            ' As with LogEvent, the result array from Invoke is discarded, and a failure reaches
            ' the caller only as an exception.
            Me.Invoke("LogProcessingTime", New Object() {sak, site, user, url, comments, elasped, ptime, rtime})
        End Sub
        
        Public Overloads Sub LogProcessingTimeAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer, ByVal ptime As Integer, ByVal rtime As Integer)
            Me.LogProcessingTimeAsync(sak, site, user, url, comments, elasped, ptime, rtime, Nothing)
        End Sub
        
        Public Overloads Sub LogProcessingTimeAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer, ByVal ptime As Integer, ByVal rtime As Integer, ByVal userState As Object)
            If (Me.LogProcessingTimeOperationCompleted Is Nothing) Then
                Me.LogProcessingTimeOperationCompleted = AddressOf Me.OnLogProcessingTimeOperationCompleted
            End If
            ' The eight values must keep this order to match the parameter names the serializer
            ' uses for the request elements.
            Me.InvokeAsync("LogProcessingTime", New Object() {sak, site, user, url, comments, elasped, ptime, rtime}, Me.LogProcessingTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogProcessingTimeOperationCompleted(ByVal arg As Object)
            If (Not (Me.LogProcessingTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Reuses AsyncCompletedEventArgs for the same reason as LogEvent: there is no
                ' result to wrap.
                RaiseEvent LogProcessingTimeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' VerifyUser sends sak, user, password and site, in that order, and reads back a Boolean.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/VerifyUser", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerifyUser(ByVal sak As String, ByVal user As String, ByVal password As String, ByVal site As String) As Boolean
            Dim results() As Object = Me.Invoke("VerifyUser", New Object() {sak, user, password, site})
            ' The Boolean cast turns a Nothing element into False, so such a reply reads as a
            ' failed check rather than an error.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub VerifyUserAsync(ByVal sak As String, ByVal user As String, ByVal password As String, ByVal site As String)
            Me.VerifyUserAsync(sak, user, password, site, Nothing)
        End Sub
        
        Public Overloads Sub VerifyUserAsync(ByVal sak As String, ByVal user As String, ByVal password As String, ByVal site As String, ByVal userState As Object)
            If (Me.VerifyUserOperationCompleted Is Nothing) Then
                Me.VerifyUserOperationCompleted = AddressOf Me.OnVerifyUserOperationCompleted
            End If
            ' The password travels in the request array like any other argument; userState stays
            ' on the client side.
            Me.InvokeAsync("VerifyUser", New Object() {sak, user, password, site}, Me.VerifyUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnVerifyUserOperationCompleted(ByVal arg As Object)
            If (Not (Me.VerifyUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' VerifyUserCompletedEventArgs receives the raw Results, from which async
                ' subscribers obtain the Boolean answer.
                RaiseEvent VerifyUserCompleted(Me, New VerifyUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' PS_GetCustomers and PS_GetContacts share one shape: sak plus one string argument,
        ''' returning a DataSet. Here the second value is customer, and it is passed to the server
        ''' unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/PS_GetCustomers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PS_GetCustomers(ByVal sak As String, ByVal customer As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("PS_GetCustomers", New Object() {sak, customer})
            ' A Nothing element passes through as a Nothing DataSet, so callers should test for it
            ' before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PS_GetCustomersAsync(ByVal sak As String, ByVal customer As String)
            Me.PS_GetCustomersAsync(sak, customer, Nothing)
        End Sub
        
        Public Overloads Sub PS_GetCustomersAsync(ByVal sak As String, ByVal customer As String, ByVal userState As Object)
            If (Me.PS_GetCustomersOperationCompleted Is Nothing) Then
                Me.PS_GetCustomersOperationCompleted = AddressOf Me.OnPS_GetCustomersOperationCompleted
            End If
            ' Two values plus the lazily bound callback; the reply is delivered through
            ' PS_GetCustomersCompleted.
            Me.InvokeAsync("PS_GetCustomers", New Object() {sak, customer}, Me.PS_GetCustomersOperationCompleted, userState)
        End Sub
        
        Private Sub OnPS_GetCustomersOperationCompleted(ByVal arg As Object)
            If (Not (Me.PS_GetCustomersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent PS_GetCustomersCompleted(Me, New PS_GetCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes code as its second argument instead of customer; otherwise the request is built
        ''' and read exactly as for PS_GetCustomers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/PS_GetContacts", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PS_GetContacts(ByVal sak As String, ByVal code As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("PS_GetContacts", New Object() {sak, code})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PS_GetContactsAsync(ByVal sak As String, ByVal code As String)
            Me.PS_GetContactsAsync(sak, code, Nothing)
        End Sub
        
        Public Overloads Sub PS_GetContactsAsync(ByVal sak As String, ByVal code As String, ByVal userState As Object)
            If (Me.PS_GetContactsOperationCompleted Is Nothing) Then
                Me.PS_GetContactsOperationCompleted = AddressOf Me.OnPS_GetContactsOperationCompleted
            End If
            ' The async request mirrors the blocking one, so both paths send the same two
            ' elements.
            Me.InvokeAsync("PS_GetContacts", New Object() {sak, code}, Me.PS_GetContactsOperationCompleted, userState)
        End Sub
        
        Private Sub OnPS_GetContactsOperationCompleted(ByVal arg As Object)
            If (Not (Me.PS_GetContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps Results in PS_GetContactsCompletedEventArgs, and does so only when a
                ' handler is attached.
                RaiseEvent PS_GetContactsCompleted(Me, New PS_GetContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Update_Clients sends eight values mixing strings, a Boolean and an Integer, and returns
        ''' the server's Boolean answer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Clients", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Clients(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal client_name As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The values must stay in exactly this order. Swapping user and url would still
            ' compile because the array is typed Object, but the server would receive each value
            ' under the other's element name.
            Dim results() As Object = Me.Invoke("Update_Clients", New Object() {sak, site, client_no, client_name, enabled, user, url, rid})
            ' As with the other Boolean operations, a Nothing element would turn into False here.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Update_ClientsAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal client_name As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Forwards all eight values and Nothing as userState to the nine-argument overload.
            Me.Update_ClientsAsync(sak, site, client_no, client_name, enabled, user, url, rid, Nothing)
        End Sub
        
        Public Overloads Sub Update_ClientsAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal client_name As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.Update_ClientsOperationCompleted Is Nothing) Then
                Me.Update_ClientsOperationCompleted = AddressOf Me.OnUpdate_ClientsOperationCompleted
            End If
            ' Same eight-value array as the blocking call; only the completion route differs,
            ' going through Update_ClientsOperationCompleted.
            Me.InvokeAsync("Update_Clients", New Object() {sak, site, client_no, client_name, enabled, user, url, rid}, Me.Update_ClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_ClientsOperationCompleted(ByVal arg As Object)
            If (Not (Me.Update_ClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raises Update_ClientsCompleted with the raw Results wrapped in its own argument
                ' type.
                RaiseEvent Update_ClientsCompleted(Me, New Update_ClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' AdjustToClientTimeZone sends a Date together with a time-zone name and gets a Date back;
        ''' the shifting itself happens on the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AdjustToClientTimeZone", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdjustToClientTimeZone(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String) As Date
            ' The XML serializer writes target_date according to its Kind: Local values carry the
            ' machine's offset, Utc values end in Z, and Unspecified values carry no offset. The
            ' Kind the caller chooses therefore changes what the server receives.
            Dim results() As Object = Me.Invoke("AdjustToClientTimeZone", New Object() {sak, target_date, tzStandardName})
            ' CType unboxes the deserialized Date; a Nothing element would become Date's default
            ' value rather than raise an error.
            Return CType(results(0),Date)
        End Function
        
        Public Overloads Sub AdjustToClientTimeZoneAsync(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String)
            Me.AdjustToClientTimeZoneAsync(sak, target_date, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub AdjustToClientTimeZoneAsync(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AdjustToClientTimeZoneOperationCompleted Is Nothing) Then
                Me.AdjustToClientTimeZoneOperationCompleted = AddressOf Me.OnAdjustToClientTimeZoneOperationCompleted
            End If
            ' Three values go out in the blocking call's order; the reply reaches subscribers
            ' through AdjustToClientTimeZoneCompleted.
            Me.InvokeAsync("AdjustToClientTimeZone", New Object() {sak, target_date, tzStandardName}, Me.AdjustToClientTimeZoneOperationCompleted, userState)
        End Sub
        
        Private Sub OnAdjustToClientTimeZoneOperationCompleted(ByVal arg As Object)
            If (Not (Me.AdjustToClientTimeZoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AdjustToClientTimeZoneCompleted(Me, New AdjustToClientTimeZoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mirrors AdjustToClientTimeZone with the same three arguments and return type; only the
        ''' operation name and SOAP action differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AdjustToServerTimeZone", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AdjustToServerTimeZone(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String) As Date
            Dim results() As Object = Me.Invoke("AdjustToServerTimeZone", New Object() {sak, target_date, tzStandardName})
            Return CType(results(0),Date)
        End Function
        
        Public Overloads Sub AdjustToServerTimeZoneAsync(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String)
            Me.AdjustToServerTimeZoneAsync(sak, target_date, tzStandardName, Nothing)
        End Sub
        
        Public Overloads Sub AdjustToServerTimeZoneAsync(ByVal sak As String, ByVal target_date As Date, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AdjustToServerTimeZoneOperationCompleted Is Nothing) Then
                Me.AdjustToServerTimeZoneOperationCompleted = AddressOf Me.OnAdjustToServerTimeZoneOperationCompleted
            End If
            ' Uses its own callback field, so replies from this operation never reach the handler
            ' for AdjustToClientTimeZone.
            Me.InvokeAsync("AdjustToServerTimeZone", New Object() {sak, target_date, tzStandardName}, Me.AdjustToServerTimeZoneOperationCompleted, userState)
        End Sub
        
        Private Sub OnAdjustToServerTimeZoneOperationCompleted(ByVal arg As Object)
            If (Not (Me.AdjustToServerTimeZoneCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Date result is delivered inside AdjustToServerTimeZoneCompletedEventArgs,
                ' built from the raw Results.
                RaiseEvent AdjustToServerTimeZoneCompleted(Me, New AdjustToServerTimeZoneCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' ExecuteQuery sends sql as plain text together with a Databases value and a time-zone
        ''' name, and returns the DataSet the server builds.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ExecuteQuery", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function ExecuteQuery(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String) As System.Data.DataSet
            ' The Databases value is written by the XML serializer like the other arguments, so
            ' its wire form has to match what the service declares for that parameter.
            Dim results() As Object = Me.Invoke("ExecuteQuery", New Object() {sak, database, sql, tzStandardName})
            ' A Nothing element yields a Nothing DataSet, matching the other DataSet operations.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the overload that takes one, so the Completed event for
        ''' this call carries no caller state.
        ''' </summary>
        Public Overloads Sub ExecuteQueryAsync(ByVal sak As String, ByVal database As Databases, ByVal sql As String, ByVal tzStandardName As String)
            Me.ExecuteQueryAsync(sak, database, sql, tzStandardName, Nothing)
        End Sub
        
    End Class
    
End Namespace
