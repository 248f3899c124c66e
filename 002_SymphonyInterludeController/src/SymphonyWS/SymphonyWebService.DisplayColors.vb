' Client-side SOAP calls for a remote service that returns display colors for a string key and a
' site, plus an allowed file extension and a maximum file size. Most operations come in a blocking
' form and an asynchronous form. The blocking form sends the request through Invoke and casts the
' first element of the returned array. The asynchronous form caches a completion delegate in a
' per-operation field and then queues the request with InvokeAsync. When the reply arrives, a
' private handler wraps the InvokeCompletedEventArgs in an operation-specific event args object
' and raises the matching completed event.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Starts a non-blocking GetStandardBackColor request and returns at once. The array order
        ''' sak, site, timeleft must match the parameter order of the operation named by the string.
        ''' A non-Nothing userState must differ from that of every call still pending on this
        ''' instance, or InvokeAsync throws. It comes back unchanged in the event args, so callers
        ''' can match replies to requests.
        ''' </summary>
        Public Overloads Sub GetStandardBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            ' The completion delegate is built on first use only, and every later call reuses it,
            ' so repeated requests do not allocate a new callback each time.
            If (Me.GetStandardBackColorOperationCompleted Is Nothing) Then
                Me.GetStandardBackColorOperationCompleted = AddressOf Me.OnGetStandardBackColorOperationCompleted
            End If
            ' The reply is delivered later through OnGetStandardBackColorOperationCompleted.
            ' InvokeAsync posts it through the synchronization context captured when the call
            ' began, which on a forms UI thread is that thread.
            Me.InvokeAsync("GetStandardBackColor", New Object() {sak, site, timeleft}, Me.GetStandardBackColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished GetStandardBackColor request, whether it succeeded, failed or was
        ''' cancelled. arg is the InvokeCompletedEventArgs that InvokeAsync built.
        ''' </summary>
        Private Sub OnGetStandardBackColorOperationCompleted(ByVal arg As Object)
            ' GetStandardBackColorCompletedEvent is the hidden backing field Visual Basic creates
            ' for the event. Testing it skips the cast and the args allocation when no handler is
            ' attached, because RaiseEvent alone would already do nothing in that case.
            If (Not (Me.GetStandardBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed through unchanged. A server
                ' fault or transport failure arrives in Error instead of being thrown here, so
                ' handlers must check Error and Cancelled before reading the color.
                RaiseEvent GetStandardBackColorCompleted(Me, New GetStandardBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Literal use with the Wrapped style makes the request body a single element named after
        ''' the operation, with child elements named sak, site and timeleft. Renaming the method or
        ''' a parameter changes the XML that is sent. The first argument is the SOAPAction header
        ''' value.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectedForeColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectedForeColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As System.Drawing.Color
            ' Invoke blocks until the reply arrives and finds this method's SOAP settings by the
            ' name string. It throws a SoapException on a server fault. The returned array holds
            ' the return value first, followed by any out parameters.
            Dim results() As Object = Me.Invoke("GetProjectedForeColor", New Object() {sak, site, timeleft})
            ' Only element 0 is used because the operation has no out parameters. Under Visual
            ' Basic's CType rules, a Nothing element converts to the default Color.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState. InvokeAsync allows any number of overlapping calls with
        ''' Nothing, but the caller then cannot tell replies apart by state.
        ''' </summary>
        Public Overloads Sub GetProjectedForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            ' Forwards to the four-argument overload, so the delegate caching and queuing happen
            ' in one place.
            Me.GetProjectedForeColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
        ''' <summary>
        ''' Follows the same steps as GetStandardBackColorAsync: cache the delegate if needed, then
        ''' queue the request with the same three values the blocking GetProjectedForeColor sends.
        ''' </summary>
        Public Overloads Sub GetProjectedForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            ' The field stays set for the instance's lifetime once assigned. Replacing it would
            ' redirect every later GetProjectedForeColor reply.
            If (Me.GetProjectedForeColorOperationCompleted Is Nothing) Then
                Me.GetProjectedForeColorOperationCompleted = AddressOf Me.OnGetProjectedForeColorOperationCompleted
            End If
            ' The name string must equal the blocking method's name, because InvokeAsync reads
            ' that method's SOAP attribute to build the message.
            Me.InvokeAsync("GetProjectedForeColor", New Object() {sak, site, timeleft}, Me.GetProjectedForeColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetProjectedForeColorAsync. It raises the event only when a
        ''' handler is subscribed.
        ''' </summary>
        Private Sub OnGetProjectedForeColorOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProjectedForeColorCompletedEvent) Is Nothing) Then
                ' The cast cannot fail here, since InvokeAsync is the only code that calls this
                ' delegate and it always passes InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On error or cancellation the Results array carries no reply, so the color is
                ' meaningful only when Error is Nothing and Cancelled is False.
                RaiseEvent GetProjectedForeColorCompleted(Me, New GetProjectedForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same wire shape as GetProjectedForeColor. It differs only in the operation name used for
        ''' the SOAPAction header and the body element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectedBackColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectedBackColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As System.Drawing.Color
            ' timeleft travels as an integer element. Any Integer, including zero or a negative
            ' value, is sent without a client-side check.
            Dim results() As Object = Me.Invoke("GetProjectedBackColor", New Object() {sak, site, timeleft})
            ' The return value is first in the results array. Out parameters, if any, would follow
            ' it.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Shorthand overload that sends Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetProjectedBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            Me.GetProjectedBackColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the delegate on the first asynchronous GetProjectedBackColor call and queues the
        ''' three-value request.
        ''' </summary>
        Public Overloads Sub GetProjectedBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            If (Me.GetProjectedBackColorOperationCompleted Is Nothing) Then
                Me.GetProjectedBackColorOperationCompleted = AddressOf Me.OnGetProjectedBackColorOperationCompleted
            End If
            ' Returns before any network I/O completes. The reply reaches
            ' OnGetProjectedBackColorOperationCompleted.
            Me.InvokeAsync("GetProjectedBackColor", New Object() {sak, site, timeleft}, Me.GetProjectedBackColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the outcome of GetProjectedBackColorAsync to subscribers.
        ''' </summary>
        Private Sub OnGetProjectedBackColorOperationCompleted(ByVal arg As Object)
            ' Skips the work entirely when nobody listens. The request still completed, and its
            ' result is simply discarded.
            If (Not (Me.GetProjectedBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The event sender is this proxy instance, so one handler can serve several
                ' proxies by inspecting the sender.
                RaiseEvent GetProjectedBackColorCompleted(Me, New GetProjectedBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Sends the same three values as the projected operations. A caller can switch between
        ''' them by changing only the method called.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetEstimatedForeColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEstimatedForeColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As System.Drawing.Color
            ' A blocking call. The calling thread waits for the full round trip, or for the
            ' proxy's timeout.
            Dim results() As Object = Me.Invoke("GetEstimatedForeColor", New Object() {sak, site, timeleft})
            ' The cast assumes the reply deserialized to a Color.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Sends Nothing as userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub GetEstimatedForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            Me.GetEstimatedForeColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily caches the delegate, then queues the GetEstimatedForeColor request with
        ''' InvokeAsync.
        ''' </summary>
        Public Overloads Sub GetEstimatedForeColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            If (Me.GetEstimatedForeColorOperationCompleted Is Nothing) Then
                Me.GetEstimatedForeColorOperationCompleted = AddressOf Me.OnGetEstimatedForeColorOperationCompleted
            End If
            ' The array values and their order mirror the blocking GetEstimatedForeColor call
            ' exactly.
            Me.InvokeAsync("GetEstimatedForeColor", New Object() {sak, site, timeleft}, Me.GetEstimatedForeColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetEstimatedForeColorAsync.
        ''' </summary>
        Private Sub OnGetEstimatedForeColorOperationCompleted(ByVal arg As Object)
            ' No allocation happens when the event has no subscribers.
            If (Not (Me.GetEstimatedForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set instead of thrown, so handlers must check it before using the
                ' result.
                RaiseEvent GetEstimatedForeColorCompleted(Me, New GetEstimatedForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Wrapped literal operation taking sak, site and timeleft. Its reply element carries a
        ''' single Color.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetEstimatedBackColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEstimatedBackColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As System.Drawing.Color
            ' Blocks until GetEstimatedBackColor returns. A fault surfaces here as a
            ' SoapException.
            Dim results() As Object = Me.Invoke("GetEstimatedBackColor", New Object() {sak, site, timeleft})
            ' Element 0 is the return value.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetEstimatedBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            Me.GetEstimatedBackColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
        ''' <summary>
        ''' Assigns the delegate field only when it is still Nothing, so later calls reuse the first
        ''' delegate.
        ''' </summary>
        Public Overloads Sub GetEstimatedBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            If (Me.GetEstimatedBackColorOperationCompleted Is Nothing) Then
                Me.GetEstimatedBackColorOperationCompleted = AddressOf Me.OnGetEstimatedBackColorOperationCompleted
            End If
            ' Queues the request. Overlapping calls are allowed as long as each non-Nothing
            ' userState is distinct.
            Me.InvokeAsync("GetEstimatedBackColor", New Object() {sak, site, timeleft}, Me.GetEstimatedBackColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the GetEstimatedBackColor outcome through its completed event.
        ''' </summary>
        Private Sub OnGetEstimatedBackColorOperationCompleted(ByVal arg As Object)
            ' The backing-field test avoids building event args when no handler exists.
            If (Not (Me.GetEstimatedBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the raw completion data in the operation-specific args type.
                RaiseEvent GetEstimatedBackColorCompleted(Me, New GetEstimatedBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-value operation with no timeleft, so the wrapped request body carries only the sak
        ''' and site elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRushForeColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRushForeColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' The array has two elements, and its length and order must match this method's
            ' parameters. A third value would fail to serialize against the two-parameter
            ' signature.
            Dim results() As Object = Me.Invoke("GetRushForeColor", New Object() {sak, site})
            ' A Nothing reply element converts to the default Color under CType.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Shorthand that sends Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetRushForeColorAsync(ByVal sak As String, ByVal site As String)
            Me.GetRushForeColorAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegate once and then queues the two-value GetRushForeColor request.
        ''' </summary>
        Public Overloads Sub GetRushForeColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetRushForeColorOperationCompleted Is Nothing) Then
                Me.GetRushForeColorOperationCompleted = AddressOf Me.OnGetRushForeColorOperationCompleted
            End If
            ' Only sak and site are sent.
            Me.InvokeAsync("GetRushForeColor", New Object() {sak, site}, Me.GetRushForeColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetRushForeColorAsync.
        ''' </summary>
        Private Sub OnGetRushForeColorOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached to GetRushForeColorCompleted.
            If (Not (Me.GetRushForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the same userState passed to GetRushForeColorAsync.
                RaiseEvent GetRushForeColorCompleted(Me, New GetRushForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same two-element wrapped request shape as GetRushForeColor, under a different operation
        ''' name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRushBackColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRushBackColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' A blocking round trip. Fault details arrive as a SoapException thrown from Invoke.
            Dim results() As Object = Me.Invoke("GetRushBackColor", New Object() {sak, site})
            ' The Color is taken from the first result slot.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetRushBackColorAsync(ByVal sak As String, ByVal site As String)
            Me.GetRushBackColorAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup followed by the queued request.
        ''' </summary>
        Public Overloads Sub GetRushBackColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetRushBackColorOperationCompleted Is Nothing) Then
                Me.GetRushBackColorOperationCompleted = AddressOf Me.OnGetRushBackColorOperationCompleted
            End If
            ' Returns before the reply arrives. The result comes through
            ' OnGetRushBackColorOperationCompleted.
            Me.InvokeAsync("GetRushBackColor", New Object() {sak, site}, Me.GetRushBackColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the GetRushBackColorAsync outcome.
        ''' </summary>
        Private Sub OnGetRushBackColorOperationCompleted(ByVal arg As Object)
            ' Skips the cast and allocation when nobody subscribes.
            If (Not (Me.GetRushBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Error and Cancelled through so handlers can tell a failed or cancelled
                ' call from a successful one.
                RaiseEvent GetRushBackColorCompleted(Me, New GetRushBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes sak and site only, like the other two-value color operations in this class.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPriorityForeColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPriorityForeColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' Blocks the calling thread until the reply or a fault arrives.
            Dim results() As Object = Me.Invoke("GetPriorityForeColor", New Object() {sak, site})
            ' The first slot holds the return value.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Sends Nothing as userState, which permits unlimited overlapping calls.
        ''' </summary>
        Public Overloads Sub GetPriorityForeColorAsync(ByVal sak As String, ByVal site As String)
            Me.GetPriorityForeColorAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Delegate caching and queuing work the same way as in the other asynchronous overloads
        ''' here.
        ''' </summary>
        Public Overloads Sub GetPriorityForeColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetPriorityForeColorOperationCompleted Is Nothing) Then
                Me.GetPriorityForeColorOperationCompleted = AddressOf Me.OnGetPriorityForeColorOperationCompleted
            End If
            ' The name string must match the blocking method's name exactly, or the SOAP metadata
            ' lookup fails.
            Me.InvokeAsync("GetPriorityForeColor", New Object() {sak, site}, Me.GetPriorityForeColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetPriorityForeColorAsync.
        ''' </summary>
        Private Sub OnGetPriorityForeColorOperationCompleted(ByVal arg As Object)
            ' Raises nothing when the event has no handlers.
            If (Not (Me.GetPriorityForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Builds typed args from the generic completion data.
                RaiseEvent GetPriorityForeColorCompleted(Me, New GetPriorityForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-value wrapped literal operation that returns a Color.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPriorityBackColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPriorityBackColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' Invoke serializes sak and site as child elements of the GetPriorityBackColor body
            ' element.
            Dim results() As Object = Me.Invoke("GetPriorityBackColor", New Object() {sak, site})
            ' Element 0 of the results array is cast to Color.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetPriorityBackColorAsync(ByVal sak As String, ByVal site As String)
            Me.GetPriorityBackColorAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the delegate once per instance and then queues the request.
        ''' </summary>
        Public Overloads Sub GetPriorityBackColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetPriorityBackColorOperationCompleted Is Nothing) Then
                Me.GetPriorityBackColorOperationCompleted = AddressOf Me.OnGetPriorityBackColorOperationCompleted
            End If
            ' A repeated non-Nothing userState, while an earlier call with that state is still
            ' pending, causes InvokeAsync to throw.
            Me.InvokeAsync("GetPriorityBackColor", New Object() {sak, site}, Me.GetPriorityBackColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the GetPriorityBackColorAsync outcome.
        ''' </summary>
        Private Sub OnGetPriorityBackColorOperationCompleted(ByVal arg As Object)
            ' Checks for subscribers before doing any work.
            If (Not (Me.GetPriorityBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On failure, Error carries the exception and the result must not be read.
                RaiseEvent GetPriorityBackColorCompleted(Me, New GetPriorityBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name is sent exactly as written, in both the SOAPAction header and the
        ''' body element. The spelling must therefore stay character-for-character equal to the
        ''' server's.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMulitSiteForeColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMulitSiteForeColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' The name string here must equal the method name above, because Invoke finds the SOAP
            ' settings by it.
            Dim results() As Object = Me.Invoke("GetMulitSiteForeColor", New Object() {sak, site})
            ' A Nothing element yields the default Color under CType.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetMulitSiteForeColorAsync(ByVal sak As String, ByVal site As String)
            Me.GetMulitSiteForeColorAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the completion delegate on first use and then queues GetMulitSiteForeColor.
        ''' </summary>
        Public Overloads Sub GetMulitSiteForeColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetMulitSiteForeColorOperationCompleted Is Nothing) Then
                Me.GetMulitSiteForeColorOperationCompleted = AddressOf Me.OnGetMulitSiteForeColorOperationCompleted
            End If
            ' Two values are sent, in the order sak, site.
            Me.InvokeAsync("GetMulitSiteForeColor", New Object() {sak, site}, Me.GetMulitSiteForeColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetMulitSiteForeColorAsync.
        ''' </summary>
        Private Sub OnGetMulitSiteForeColorOperationCompleted(ByVal arg As Object)
            ' Skipped when no handler is attached.
            If (Not (Me.GetMulitSiteForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The sender is this proxy, and userState is whatever the caller supplied.
                RaiseEvent GetMulitSiteForeColorCompleted(Me, New GetMulitSiteForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape and same name-spelling constraint as GetMulitSiteForeColor.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMulitSiteBackColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMulitSiteBackColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' Blocking call that throws on a SOAP fault.
            Dim results() As Object = Me.Invoke("GetMulitSiteBackColor", New Object() {sak, site})
            ' The cast assumes a Color came back.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetMulitSiteBackColorAsync(ByVal sak As String, ByVal site As String)
            Me.GetMulitSiteBackColorAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup followed by the queued request.
        ''' </summary>
        Public Overloads Sub GetMulitSiteBackColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetMulitSiteBackColorOperationCompleted Is Nothing) Then
                Me.GetMulitSiteBackColorOperationCompleted = AddressOf Me.OnGetMulitSiteBackColorOperationCompleted
            End If
            ' Returns immediately. The reply is routed to
            ' OnGetMulitSiteBackColorOperationCompleted.
            Me.InvokeAsync("GetMulitSiteBackColor", New Object() {sak, site}, Me.GetMulitSiteBackColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the GetMulitSiteBackColorAsync outcome.
        ''' </summary>
        Private Sub OnGetMulitSiteBackColorOperationCompleted(ByVal arg As Object)
            ' Does no work when there are no subscribers.
            If (Not (Me.GetMulitSiteBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, Cancelled and UserState pass through unchanged.
                RaiseEvent GetMulitSiteBackColorCompleted(Me, New GetMulitSiteBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Two-value operation returning a Color, serialized like the other wrapped literal calls.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetVendedForeColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVendedForeColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' Blocks until the GetVendedForeColor reply arrives.
            Dim results() As Object = Me.Invoke("GetVendedForeColor", New Object() {sak, site})
            ' The return value is the first element.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Sends Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetVendedForeColorAsync(ByVal sak As String, ByVal site As String)
            Me.GetVendedForeColorAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegate once and then queues the request.
        ''' </summary>
        Public Overloads Sub GetVendedForeColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetVendedForeColorOperationCompleted Is Nothing) Then
                Me.GetVendedForeColorOperationCompleted = AddressOf Me.OnGetVendedForeColorOperationCompleted
            End If
            ' The array order must match the method's parameter list.
            Me.InvokeAsync("GetVendedForeColor", New Object() {sak, site}, Me.GetVendedForeColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for GetVendedForeColorAsync.
        ''' </summary>
        Private Sub OnGetVendedForeColorOperationCompleted(ByVal arg As Object)
            ' Raises nothing when nobody listens.
            If (Not (Me.GetVendedForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error before using the color.
                RaiseEvent GetVendedForeColorCompleted(Me, New GetVendedForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same request shape as GetVendedForeColor, under a different operation name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetVendedBackColor", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVendedBackColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' A blocking call, which throws a SoapException on a server fault.
            Dim results() As Object = Me.Invoke("GetVendedBackColor", New Object() {sak, site})
            ' Element 0 is cast to Color.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetVendedBackColorAsync(ByVal sak As String, ByVal site As String)
            Me.GetVendedBackColorAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Builds the delegate on first use and then queues the GetVendedBackColor request.
        ''' </summary>
        Public Overloads Sub GetVendedBackColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetVendedBackColorOperationCompleted Is Nothing) Then
                Me.GetVendedBackColorOperationCompleted = AddressOf Me.OnGetVendedBackColorOperationCompleted
            End If
            ' Non-Nothing userState values must be unique among pending calls.
            Me.InvokeAsync("GetVendedBackColor", New Object() {sak, site}, Me.GetVendedBackColorOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the GetVendedBackColorAsync outcome.
        ''' </summary>
        Private Sub OnGetVendedBackColorOperationCompleted(ByVal arg As Object)
            ' Skips the work when there are no handlers.
            If (Not (Me.GetVendedBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the completion data in the operation's own args type.
                RaiseEvent GetVendedBackColorCompleted(Me, New GetVendedBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a String rather than a Color, while sending the same two-value request as the
        ''' color operations.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetAllowedFileExtension", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllowedFileExtension(ByVal sak As String, ByVal site As String) As String
            ' Blocks until the reply or a fault arrives.
            Dim results() As Object = Me.Invoke("GetAllowedFileExtension", New Object() {sak, site})
            ' CType of a Nothing element yields Nothing, so callers must allow for a missing
            ' string.
            Return CType(results(0),String)
        End Function
        
        ''' <summary>
        ''' Forwards with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetAllowedFileExtensionAsync(ByVal sak As String, ByVal site As String)
            Me.GetAllowedFileExtensionAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazy delegate setup, then the queued GetAllowedFileExtension request.
        ''' </summary>
        Public Overloads Sub GetAllowedFileExtensionAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetAllowedFileExtensionOperationCompleted Is Nothing) Then
                Me.GetAllowedFileExtensionOperationCompleted = AddressOf Me.OnGetAllowedFileExtensionOperationCompleted
            End If
            ' The reply arrives through OnGetAllowedFileExtensionOperationCompleted on the
            ' captured context.
            Me.InvokeAsync("GetAllowedFileExtension", New Object() {sak, site}, Me.GetAllowedFileExtensionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the GetAllowedFileExtensionAsync outcome.
        ''' </summary>
        Private Sub OnGetAllowedFileExtensionOperationCompleted(ByVal arg As Object)
            ' Does nothing when no handler is attached.
            If (Not (Me.GetAllowedFileExtensionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' On error, the args carry the exception in place of a string.
                RaiseEvent GetAllowedFileExtensionCompleted(Me, New GetAllowedFileExtensionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer limit from the same two-value request shape.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetMaxFileSize", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMaxFileSize(ByVal sak As String, ByVal site As String) As Integer
            ' Blocking call that throws on a server fault.
            Dim results() As Object = Me.Invoke("GetMaxFileSize", New Object() {sak, site})
            ' A Nothing first element converts to 0 under CType, so an absent value reads the same
            ' as a zero limit.
            Return CType(results(0),Integer)
        End Function
        
        ''' <summary>
        ''' Sends Nothing as userState to the four-argument overload.
        ''' </summary>
        Public Overloads Sub GetMaxFileSizeAsync(ByVal sak As String, ByVal site As String)
            Me.GetMaxFileSizeAsync(sak, site, Nothing)
        End Sub
        
    End Class
    
End Namespace
