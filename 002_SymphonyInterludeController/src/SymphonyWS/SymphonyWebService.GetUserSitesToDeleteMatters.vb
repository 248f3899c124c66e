' Exposes a SOAP client for a remote web service, with one group of members per remote operation:
' site lookups for a user, client and matter checks, event and timing logging, user verification,
' customer and contact queries, and client and matter updates and deletions. Each operation has a
' blocking function that passes its arguments to the inherited Invoke and casts the first returned
' value. Each also has two asynchronous overloads that pass the same argument array to
' InvokeAsync. The asynchronous path uses one lazily created callback field per operation, and
' that callback turns the framework's InvokeCompletedEventArgs into the operation's own Completed
' event. In every argument array the values must follow the parameter order of the method they
' belong to, because Invoke pairs them with that method's parameters by position.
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
        ''' The attribute sets the SOAPAction header sent with the request, the namespaces of the
        ''' wrapping request and response elements, and literal encoding. With Wrapped style, sak
        ''' and user go out as child elements of one element named after the operation, and their
        ''' element names come from these VB parameter names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserSites", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSites(ByVal sak As String, ByVal user As String) As System.Data.DataSet
            ' Invoke finds this method's serialization data by the string name, so the literal
            ' must stay equal to the function's name. The call blocks until the reply arrives and
            ' throws on a SOAP fault or a transport error instead of returning.
            Dim results() As Object = Me.Invoke("GetUserSites", New Object() {sak, user})
            ' The remote return value is the first element of results. A nil DataSet in the reply
            ' casts to Nothing, so callers should check for Nothing before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload passes Nothing as userState, so its completion event carries no caller
        ''' token, and concurrent calls made through it can't be told apart by that token.
        ''' </summary>
        Public Overloads Sub GetUserSitesAsync(ByVal sak As String, ByVal user As String)
            Me.GetUserSitesAsync(sak, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState comes back unchanged in the completion args and is the key CancelAsync
        ''' uses, so a distinct object per call lets overlapping calls be matched to their results.
        ''' </summary>
        Public Overloads Sub GetUserSitesAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            ' The callback delegate is created on first use and then reused by every later
            ' asynchronous GetUserSites call on this instance.
            If (Me.GetUserSitesOperationCompleted Is Nothing) Then
                Me.GetUserSitesOperationCompleted = AddressOf Me.OnGetUserSitesOperationCompleted
            End If
            ' Returns at once while the request runs in the background.
            ' OnGetUserSitesOperationCompleted is called when the request finishes, fails or is
            ' cancelled, and any exception is reported in its args rather than thrown here.
            Me.InvokeAsync("GetUserSites", New Object() {sak, user}, Me.GetUserSitesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Receives the framework's completion data typed as Object and repackages it into the
        ''' operation-specific args type, whose Results array holds the returned DataSet.
        ''' </summary>
        Private Sub OnGetUserSitesOperationCompleted(ByVal arg As Object)
            ' GetUserSitesCompletedEvent is the backing delegate of the GetUserSitesCompleted
            ' event and is Nothing while no handler is attached, so with no subscribers the
            ' outcome, including any error, is dropped silently.
            If (Not (Me.GetUserSitesCompletedEvent) Is Nothing) Then
                ' The framework supplies an InvokeCompletedEventArgs to this callback, which is
                ' why the direct CType cast is used without a type test.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState are copied through unchanged, so handlers should
                ' check Error and Cancelled before trusting the result.
                RaiseEvent GetUserSitesCompleted(Me, New GetUserSitesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Uses the same binding settings as GetUserSites but a distinct SOAPAction, and the reply
        ''' is a plain string instead of a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSitesForUser", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSitesForUser(ByVal sak As String, ByVal user As String) As String
            ' As with every function here, the literal operation name must match the function's
            ' own name for Invoke to locate the method.
            Dim results() As Object = Me.Invoke("GetSitesForUser", New Object() {sak, user})
            ' A nil string in the reply casts to Nothing, not to an empty string, so
            ' String.IsNullOrEmpty is the safer way to test the reply.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Delegates to the three-argument overload with Nothing as the state token.
        ''' </summary>
        Public Overloads Sub GetSitesForUserAsync(ByVal sak As String, ByVal user As String)
            Me.GetSitesForUserAsync(sak, user, Nothing)
        End Sub
        
        Public Overloads Sub GetSitesForUserAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            ' The delegate field is filled only once. If anything reset it to Nothing, it would
            ' simply be rebuilt here on the next call.
            If (Me.GetSitesForUserOperationCompleted Is Nothing) Then
                Me.GetSitesForUserOperationCompleted = AddressOf Me.OnGetSitesForUserOperationCompleted
            End If
            ' The argument array repeats the synchronous order, sak then user, and the callback
            ' below receives the result.
            Me.InvokeAsync("GetSitesForUser", New Object() {sak, user}, Me.GetSitesForUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSitesForUserOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the returned string is discarded.
            If (Not (Me.GetSitesForUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The specific args type wraps invokeArgs.Results, so the string is reached
                ' through that type rather than the raw array.
                RaiseEvent GetSitesForUserCompleted(Me, New GetSitesForUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends three values in the order sak, site, client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsClientValid", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsClientValid(ByVal sak As String, ByVal site As String, ByVal client As String) As Boolean
            ' Blocks until the service answers, and faults and network errors surface as
            ' exceptions.
            Dim results() As Object = Me.Invoke("IsClientValid", New Object() {sak, site, client})
            ' CType of Nothing to Boolean gives False, so a missing value would read the same as a
            ' real False from the service.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsClientValidAsync(ByVal sak As String, ByVal site As String, ByVal client As String)
            ' Delegates with Nothing as userState.
            Me.IsClientValidAsync(sak, site, client, Nothing)
        End Sub
        
        Public Overloads Sub IsClientValidAsync(ByVal sak As String, ByVal site As String, ByVal client As String, ByVal userState As Object)
            ' Lazily creates the shared IsClientValid callback, as the other operations do for
            ' theirs.
            If (Me.IsClientValidOperationCompleted Is Nothing) Then
                Me.IsClientValidOperationCompleted = AddressOf Me.OnIsClientValidOperationCompleted
            End If
            ' The array must keep sak, site, client in the same order as the synchronous call.
            Me.InvokeAsync("IsClientValid", New Object() {sak, site, client}, Me.IsClientValidOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsClientValidOperationCompleted(ByVal arg As Object)
            ' No subscribers means the Boolean answer is lost.
            If (Not (Me.IsClientValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers get the Boolean through IsClientValidCompletedEventArgs and should
                ' check Error first.
                RaiseEvent IsClientValidCompleted(Me, New IsClientValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds matter after client, so the four values are sak, site, client, matter in that
        ''' order.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsMatterValid", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsMatterValid(ByVal sak As String, ByVal site As String, ByVal client As String, ByVal matter As String) As Boolean
            ' Swapping site and client here would still compile, because both are strings, but
            ' would query the wrong pair.
            Dim results() As Object = Me.Invoke("IsMatterValid", New Object() {sak, site, client, matter})
            ' As with IsClientValid, the first result is converted to Boolean, so an absent value
            ' reads as False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsMatterValidAsync(ByVal sak As String, ByVal site As String, ByVal client As String, ByVal matter As String)
            ' Delegates with Nothing as userState.
            Me.IsMatterValidAsync(sak, site, client, matter, Nothing)
        End Sub
        
        Public Overloads Sub IsMatterValidAsync(ByVal sak As String, ByVal site As String, ByVal client As String, ByVal matter As String, ByVal userState As Object)
            ' Lazily creates the IsMatterValid callback once per instance.
            If (Me.IsMatterValidOperationCompleted Is Nothing) Then
                Me.IsMatterValidOperationCompleted = AddressOf Me.OnIsMatterValidOperationCompleted
            End If
            ' The four values are sent in the same order as the synchronous call.
            Me.InvokeAsync("IsMatterValid", New Object() {sak, site, client, matter}, Me.IsMatterValidOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsMatterValidOperationCompleted(ByVal arg As Object)
            ' With no handler, the completion, including any error, is dropped.
            If (Not (Me.IsMatterValidCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancel flag and token are forwarded in one args object.
                RaiseEvent IsMatterValidCompleted(Me, New IsMatterValidCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' LogEvent has no return value, so the synchronous call ignores Invoke's result array and
        ''' only exceptions reach the caller.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/LogEvent", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LogEvent(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer)
            ' The Integer elasped is boxed into the array alongside the strings. Its parameter
            ' name, as spelled, is also its element name in the request, so renaming it would
            ' change the message.
            Me.Invoke("LogEvent", New Object() {sak, site, user, url, comments, elasped})
        End Sub
        
        Public Overloads Sub LogEventAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer)
            ' Delegates with Nothing as userState.
            Me.LogEventAsync(sak, site, user, url, comments, elasped, Nothing)
        End Sub
        
        Public Overloads Sub LogEventAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer, ByVal userState As Object)
            ' Lazily creates the LogEvent callback once per instance.
            If (Me.LogEventOperationCompleted Is Nothing) Then
                Me.LogEventOperationCompleted = AddressOf Me.OnLogEventOperationCompleted
            End If
            ' Fire-and-forget unless a LogEventCompleted handler is attached, since no result
            ' comes back.
            Me.InvokeAsync("LogEvent", New Object() {sak, site, user, url, comments, elasped}, Me.LogEventOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogEventOperationCompleted(ByVal arg As Object)
            ' With no handler, a failed log call goes unnoticed.
            If (Not (Me.LogEventCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Because there is no return value, completion builds a plain
                ' AsyncCompletedEventArgs and leaves invokeArgs.Results unused.
                RaiseEvent LogEventCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes LogEvent's six parameters and appends ptime and rtime after elasped.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/LogProcessingTime", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub LogProcessingTime(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer, ByVal ptime As Integer, ByVal rtime As Integer)
            ' Eight values go out in this order. Swapping any of the three Integer values would
            ' still compile and send, but each number would land in the wrong element.
            Me.Invoke("LogProcessingTime", New Object() {sak, site, user, url, comments, elasped, ptime, rtime})
        End Sub
        
        Public Overloads Sub LogProcessingTimeAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer, ByVal ptime As Integer, ByVal rtime As Integer)
            ' Delegates with Nothing as userState.
            Me.LogProcessingTimeAsync(sak, site, user, url, comments, elasped, ptime, rtime, Nothing)
        End Sub
        
        Public Overloads Sub LogProcessingTimeAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal comments As String, ByVal elasped As Integer, ByVal ptime As Integer, ByVal rtime As Integer, ByVal userState As Object)
            ' Lazily creates the LogProcessingTime callback once per instance.
            If (Me.LogProcessingTimeOperationCompleted Is Nothing) Then
                Me.LogProcessingTimeOperationCompleted = AddressOf Me.OnLogProcessingTimeOperationCompleted
            End If
            ' The same eight-value order as the synchronous call must be kept.
            Me.InvokeAsync("LogProcessingTime", New Object() {sak, site, user, url, comments, elasped, ptime, rtime}, Me.LogProcessingTimeOperationCompleted, userState)
        End Sub
        
        Private Sub OnLogProcessingTimeOperationCompleted(ByVal arg As Object)
            ' With no subscribers, errors from this logging call are dropped.
            If (Not (Me.LogProcessingTimeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Like LogEvent, completion carries only error, cancel and state data, because
                ' nothing is returned.
                RaiseEvent LogProcessingTimeCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The order here is user, password, site, with site last. This differs from the
        ''' site-second order of the logging and update calls, so argument order needs checking at
        ''' each call site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/VerifyUser", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function VerifyUser(ByVal sak As String, ByVal user As String, ByVal password As String, ByVal site As String) As Boolean
            ' Blocks for the reply, and faults and network errors surface as exceptions.
            Dim results() As Object = Me.Invoke("VerifyUser", New Object() {sak, user, password, site})
            ' An absent value casts to False, so it reads the same as a rejected user.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub VerifyUserAsync(ByVal sak As String, ByVal user As String, ByVal password As String, ByVal site As String)
            ' Delegates with Nothing as userState.
            Me.VerifyUserAsync(sak, user, password, site, Nothing)
        End Sub
        
        Public Overloads Sub VerifyUserAsync(ByVal sak As String, ByVal user As String, ByVal password As String, ByVal site As String, ByVal userState As Object)
            ' Lazily creates the VerifyUser callback once per instance.
            If (Me.VerifyUserOperationCompleted Is Nothing) Then
                Me.VerifyUserOperationCompleted = AddressOf Me.OnVerifyUserOperationCompleted
            End If
            ' The four values are sent in the same order as the synchronous call.
            Me.InvokeAsync("VerifyUser", New Object() {sak, user, password, site}, Me.VerifyUserOperationCompleted, userState)
        End Sub
        
        Private Sub OnVerifyUserOperationCompleted(ByVal arg As Object)
            ' With no handler, the verification answer is discarded.
            If (Not (Me.VerifyUserCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the Boolean from VerifyUserCompletedEventArgs after checking Error
                ' and Cancelled.
                RaiseEvent VerifyUserCompleted(Me, New VerifyUserCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a single customer string after sak and returns a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/PS_GetCustomers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PS_GetCustomers(ByVal sak As String, ByVal customer As String) As System.Data.DataSet
            ' Invoke blocks and throws on faults, so an empty DataSet and an error never arrive in
            ' the same way.
            Dim results() As Object = Me.Invoke("PS_GetCustomers", New Object() {sak, customer})
            ' A nil reply casts to Nothing, so callers should check before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PS_GetCustomersAsync(ByVal sak As String, ByVal customer As String)
            ' Delegates with Nothing as userState.
            Me.PS_GetCustomersAsync(sak, customer, Nothing)
        End Sub
        
        Public Overloads Sub PS_GetCustomersAsync(ByVal sak As String, ByVal customer As String, ByVal userState As Object)
            ' Lazily creates the PS_GetCustomers callback once per instance.
            If (Me.PS_GetCustomersOperationCompleted Is Nothing) Then
                Me.PS_GetCustomersOperationCompleted = AddressOf Me.OnPS_GetCustomersOperationCompleted
            End If
            ' The result reaches the PS_GetCustomersCompleted handlers.
            Me.InvokeAsync("PS_GetCustomers", New Object() {sak, customer}, Me.PS_GetCustomersOperationCompleted, userState)
        End Sub
        
        Private Sub OnPS_GetCustomersOperationCompleted(ByVal arg As Object)
            ' No subscribers means the DataSet is discarded.
            If (Not (Me.PS_GetCustomersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned DataSet is wrapped in PS_GetCustomersCompletedEventArgs together
                ' with error and cancel state.
                RaiseEvent PS_GetCustomersCompleted(Me, New PS_GetCustomersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes a code string after sak and returns a DataSet, following the same pattern as
        ''' PS_GetCustomers.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/PS_GetContacts", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function PS_GetContacts(ByVal sak As String, ByVal code As String) As System.Data.DataSet
            ' The two values are sent in the order sak, code.
            Dim results() As Object = Me.Invoke("PS_GetContacts", New Object() {sak, code})
            ' A nil reply casts to Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub PS_GetContactsAsync(ByVal sak As String, ByVal code As String)
            ' Delegates with Nothing as userState.
            Me.PS_GetContactsAsync(sak, code, Nothing)
        End Sub
        
        Public Overloads Sub PS_GetContactsAsync(ByVal sak As String, ByVal code As String, ByVal userState As Object)
            ' Lazily creates the PS_GetContacts callback once per instance.
            If (Me.PS_GetContactsOperationCompleted Is Nothing) Then
                Me.PS_GetContactsOperationCompleted = AddressOf Me.OnPS_GetContactsOperationCompleted
            End If
            ' Returns at once, and the outcome arrives through PS_GetContactsCompleted.
            Me.InvokeAsync("PS_GetContacts", New Object() {sak, code}, Me.PS_GetContactsOperationCompleted, userState)
        End Sub
        
        Private Sub OnPS_GetContactsOperationCompleted(ByVal arg As Object)
            ' With no handler, the result is dropped.
            If (Not (Me.PS_GetContactsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, error, cancel flag and token are forwarded to the handlers.
                RaiseEvent PS_GetContactsCompleted(Me, New PS_GetContactsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Mixes a Boolean enabled and an Integer rid among strings, and each is boxed into the
        ''' array at its own position.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Clients", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Clients(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal client_name As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Eight values in the order sak, site, client_no, client_name, enabled, user, url,
            ' rid. Reordering the string values would still compile but would send the wrong
            ' fields.
            Dim results() As Object = Me.Invoke("Update_Clients", New Object() {sak, site, client_no, client_name, enabled, user, url, rid})
            ' A False answer from the service comes back as a normal return, while faults and
            ' network errors surface as exceptions from Invoke, so callers need to handle both.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Update_ClientsAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal client_name As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Delegates with Nothing as userState.
            Me.Update_ClientsAsync(sak, site, client_no, client_name, enabled, user, url, rid, Nothing)
        End Sub
        
        Public Overloads Sub Update_ClientsAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal client_name As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Lazily creates the Update_Clients callback once per instance.
            If (Me.Update_ClientsOperationCompleted Is Nothing) Then
                Me.Update_ClientsOperationCompleted = AddressOf Me.OnUpdate_ClientsOperationCompleted
            End If
            ' The same eight-value order as the synchronous call must be kept.
            Me.InvokeAsync("Update_Clients", New Object() {sak, site, client_no, client_name, enabled, user, url, rid}, Me.Update_ClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_ClientsOperationCompleted(ByVal arg As Object)
            ' With no handler, the Boolean outcome is lost.
            If (Not (Me.Update_ClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers read the Boolean from Update_ClientsCompletedEventArgs.
                RaiseEvent Update_ClientsCompleted(Me, New Update_ClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Identifies the client by site and client_no, and also sends user, url and rid, without
        ''' the name or enabled flag used by Update_Clients.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Clients", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Clients(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Six values in the order sak, site, client_no, user, url, rid.
            Dim results() As Object = Me.Invoke("Delete_Clients", New Object() {sak, site, client_no, user, url, rid})
            ' The Boolean answer is returned as is, and an absent value would cast to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Delete_ClientsAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Delegates with Nothing as userState.
            Me.Delete_ClientsAsync(sak, site, client_no, user, url, rid, Nothing)
        End Sub
        
        Public Overloads Sub Delete_ClientsAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Lazily creates the Delete_Clients callback once per instance.
            If (Me.Delete_ClientsOperationCompleted Is Nothing) Then
                Me.Delete_ClientsOperationCompleted = AddressOf Me.OnDelete_ClientsOperationCompleted
            End If
            ' The same six-value order as the synchronous call must be kept.
            Me.InvokeAsync("Delete_Clients", New Object() {sak, site, client_no, user, url, rid}, Me.Delete_ClientsOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelete_ClientsOperationCompleted(ByVal arg As Object)
            ' With no subscribers, the result is discarded.
            If (Not (Me.Delete_ClientsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results and status are forwarded in Delete_ClientsCompletedEventArgs.
                RaiseEvent Delete_ClientsCompleted(Me, New Delete_ClientsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the longest list here, eleven values, with department and group placed after rid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Matters", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Matters(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal matter_desc As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal department As String, ByVal group As String) As Boolean
            ' The eleven values are sak, site, client_no, matter_no, matter_desc, enabled, user,
            ' url, rid, department, group, and each must stay at its position.
            Dim results() As Object = Me.Invoke("Update_Matters", New Object() {sak, site, client_no, matter_no, matter_desc, enabled, user, url, rid, department, group})
            ' The Boolean answer comes back as a return value, while errors arrive as exceptions.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Update_MattersAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal matter_desc As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal department As String, ByVal group As String)
            ' Delegates with Nothing as userState.
            Me.Update_MattersAsync(sak, site, client_no, matter_no, matter_desc, enabled, user, url, rid, department, group, Nothing)
        End Sub
        
        Public Overloads Sub Update_MattersAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal matter_desc As String, ByVal enabled As Boolean, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal department As String, ByVal group As String, ByVal userState As Object)
            ' Lazily creates the Update_Matters callback once per instance.
            If (Me.Update_MattersOperationCompleted Is Nothing) Then
                Me.Update_MattersOperationCompleted = AddressOf Me.OnUpdate_MattersOperationCompleted
            End If
            ' The same eleven-value order as the synchronous call must be kept.
            Me.InvokeAsync("Update_Matters", New Object() {sak, site, client_no, matter_no, matter_desc, enabled, user, url, rid, department, group}, Me.Update_MattersOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdate_MattersOperationCompleted(ByVal arg As Object)
            ' With no handler, the outcome is dropped.
            If (Not (Me.Update_MattersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results and status are forwarded in Update_MattersCompletedEventArgs.
                RaiseEvent Update_MattersCompleted(Me, New Update_MattersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Like Delete_Clients, with matter_no inserted after client_no.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Delete_Matters", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Delete_Matters(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' Seven values in the order sak, site, client_no, matter_no, user, url, rid.
            Dim results() As Object = Me.Invoke("Delete_Matters", New Object() {sak, site, client_no, matter_no, user, url, rid})
            ' An absent value would cast to False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Delete_MattersAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' Delegates with Nothing as userState.
            Me.Delete_MattersAsync(sak, site, client_no, matter_no, user, url, rid, Nothing)
        End Sub
        
        Public Overloads Sub Delete_MattersAsync(ByVal sak As String, ByVal site As String, ByVal client_no As String, ByVal matter_no As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' Lazily creates the Delete_Matters callback once per instance.
            If (Me.Delete_MattersOperationCompleted Is Nothing) Then
                Me.Delete_MattersOperationCompleted = AddressOf Me.OnDelete_MattersOperationCompleted
            End If
            ' The same seven-value order as the synchronous call must be kept.
            Me.InvokeAsync("Delete_Matters", New Object() {sak, site, client_no, matter_no, user, url, rid}, Me.Delete_MattersOperationCompleted, userState)
        End Sub
        
        Private Sub OnDelete_MattersOperationCompleted(ByVal arg As Object)
            ' With no subscribers, the result and any error are discarded.
            If (Not (Me.Delete_MattersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the Boolean through Delete_MattersCompletedEventArgs and should
                ' check Error first.
                RaiseEvent Delete_MattersCompleted(Me, New Delete_MattersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
