' Client-side SOAP operations for a remote web service: display colours looked up per site,
' attachment file-extension and size limits, and recording, deleting and fetching job file
' attachments. Every operation follows one pattern: a blocking method packs its arguments into an
' object array, calls the inherited Invoke, and (for functions) casts element 0 of the reply. Two
' Async overloads start the same call through InvokeAsync, using a completion delegate cached in a
' per-operation field. A private handler turns the base class's InvokeCompletedEventArgs into that
' operation's Completed event. A caller gets a result either as a return value or from an event,
' depending on which entry point it used.
Option Strict Off
Option Explicit On

Imports System
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The SOAP action and the request and response namespaces in this attribute must match the
        ''' service contract exactly. With Literal use and Wrapped style, the arguments travel as
        ''' child elements of one wrapper element named after the operation, and each element is
        ''' named after its parameter. Renaming a parameter here therefore changes what the server
        ''' receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetEstimatedBackColor", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEstimatedBackColor(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer) As System.Drawing.Color
            ' Invoke finds this method's serialization metadata by the name string, so the string
            ' must equal the method name. The array must list the arguments in signature order,
            ' because values are matched to elements by position. Unlike the other colour lookups,
            ' this operation also sends the Integer timeleft.
            Dim results() As Object = Me.Invoke("GetEstimatedBackColor", New Object() {sak, site, timeleft})
            ' Invoke returns the deserialized reply values with the return value first, so index 0
            ' holds the colour. A SOAP fault surfaces as an exception from Invoke before this line
            ' is reached.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        ''' <summary>
        ''' Passing Nothing as userState means this call cannot be told apart from other token-less
        ''' calls when the completion event fires.
        ''' </summary>
        Public Overloads Sub GetEstimatedBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer)
            Me.GetEstimatedBackColorAsync(sak, site, timeleft, Nothing)
        End Sub
        
        Public Overloads Sub GetEstimatedBackColorAsync(ByVal sak As String, ByVal site As String, ByVal timeleft As Integer, ByVal userState As Object)
            ' The completion delegate is created on first use and kept in the field, so later
            ' async calls reuse it instead of allocating a new one each time.
            If (Me.GetEstimatedBackColorOperationCompleted Is Nothing) Then
                Me.GetEstimatedBackColorOperationCompleted = AddressOf Me.OnGetEstimatedBackColorOperationCompleted
            End If
            ' InvokeAsync returns at once. When the reply, a fault or a cancellation arrives, the
            ' base class calls the cached delegate with an InvokeCompletedEventArgs, posted
            ' through the synchronization context captured when the call started. userState is
            ' carried through unchanged, and it is also the token that the inherited CancelAsync
            ' takes to cancel this call.
            Me.InvokeAsync("GetEstimatedBackColor", New Object() {sak, site, timeleft}, Me.GetEstimatedBackColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEstimatedBackColorOperationCompleted(ByVal arg As Object)
            ' GetEstimatedBackColorCompletedEvent is the backing delegate field Visual Basic
            ' declares for the GetEstimatedBackColorCompleted event. When no handler is attached,
            ' the reply, including any error, is dropped silently.
            If (Not (Me.GetEstimatedBackColorCompletedEvent) Is Nothing) Then
                ' The cast relies on the base class handing this callback an
                ' InvokeCompletedEventArgs; any other argument type would throw here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are passed into the typed event args, so
                ' a handler sees the returned colour together with any failure and its own token.
                RaiseEvent GetEstimatedBackColorCompleted(Me, New GetEstimatedBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' From here on, the colour lookups take only sak and site. Their SOAP action strings
        ''' differ only in the last segment, which must equal the operation name the service
        ''' exposes.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetRushForeColor", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRushForeColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' The array has two strings with sak first, matching the signature order that Invoke
            ' relies on.
            Dim results() As Object = Me.Invoke("GetRushForeColor", New Object() {sak, site})
            ' If element 0 were Nothing, CType would give the default Color rather than throw,
            ' because Visual Basic converts Nothing to a structure's default value.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetRushForeColorAsync(ByVal sak As String, ByVal site As String)
            ' Delegates to the full overload with no userState.
            Me.GetRushForeColorAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetRushForeColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Each operation has its own delegate field, so rush fore-colour completions never
            ' pass through another operation's handler.
            If (Me.GetRushForeColorOperationCompleted Is Nothing) Then
                Me.GetRushForeColorOperationCompleted = AddressOf Me.OnGetRushForeColorOperationCompleted
            End If
            ' The same argument array as the blocking call, so the async reply is deserialized
            ' with the same metadata.
            Me.InvokeAsync("GetRushForeColor", New Object() {sak, site}, Me.GetRushForeColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRushForeColorOperationCompleted(ByVal arg As Object)
            ' With no subscribers the result is discarded. Callers should therefore attach
            ' GetRushForeColorCompleted before starting the async call.
            If (Not (Me.GetRushForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' GetRushForeColorCompletedEventArgs receives the raw Results array, from which
                ' the colour sits at index 0.
                RaiseEvent GetRushForeColorCompleted(Me, New GetRushForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same shape as the rush fore-colour operation, differing only in the operation name sent
        ''' to the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetRushBackColor", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRushBackColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' The name string and the attribute's action must both stay in step with the method
            ' name, or Invoke will fail to find the mapping or send the wrong action.
            Dim results() As Object = Me.Invoke("GetRushBackColor", New Object() {sak, site})
            ' A fault from the service never reaches this cast, because Invoke throws first.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetRushBackColorAsync(ByVal sak As String, ByVal site As String)
            ' Nothing as userState, as in the other short overloads.
            Me.GetRushBackColorAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetRushBackColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate field is lazily filled and shared by every async call of this operation
            ' on this proxy instance.
            If (Me.GetRushBackColorOperationCompleted Is Nothing) Then
                Me.GetRushBackColorOperationCompleted = AddressOf Me.OnGetRushBackColorOperationCompleted
            End If
            ' Several calls of this operation may be in flight at once. Distinct userState objects
            ' are how a handler tells their completions apart.
            Me.InvokeAsync("GetRushBackColor", New Object() {sak, site}, Me.GetRushBackColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetRushBackColorOperationCompleted(ByVal arg As Object)
            ' Checking the backing field avoids raising an event nobody listens to. Errors from
            ' unobserved calls are lost here.
            If (Not (Me.GetRushBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Cancelled is passed through, so a handler can skip reading the result when the
                ' call was cancelled.
                RaiseEvent GetRushBackColorCompleted(Me, New GetRushBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Priority colours use the same two-argument contract as the rush colours.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetPriorityForeColor", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPriorityForeColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' Positional array: sak, then site.
            Dim results() As Object = Me.Invoke("GetPriorityForeColor", New Object() {sak, site})
            ' Element 0 is the only reply value this operation returns.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetPriorityForeColorAsync(ByVal sak As String, ByVal site As String)
            ' The short overload exists so callers need not supply a token.
            Me.GetPriorityForeColorAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetPriorityForeColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Lazy creation means the first async call on a proxy pays for the delegate, and later
            ' calls reuse it.
            If (Me.GetPriorityForeColorOperationCompleted Is Nothing) Then
                Me.GetPriorityForeColorOperationCompleted = AddressOf Me.OnGetPriorityForeColorOperationCompleted
            End If
            ' The callback fires once per call, whether the call succeeds, fails or is cancelled.
            Me.InvokeAsync("GetPriorityForeColor", New Object() {sak, site}, Me.GetPriorityForeColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPriorityForeColorOperationCompleted(ByVal arg As Object)
            ' If no handler is attached, nothing is raised and the outcome is not observable.
            If (Not (Me.GetPriorityForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error, when set, is handed to the handler instead of being thrown, since there
                ' is no caller stack to throw into.
                RaiseEvent GetPriorityForeColorCompleted(Me, New GetPriorityForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Back-colour counterpart of the priority fore-colour operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetPriorityBackColor", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPriorityBackColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' The method name string must match the operation name exactly, including case.
            Dim results() As Object = Me.Invoke("GetPriorityBackColor", New Object() {sak, site})
            ' The unboxing cast expects a Color in element 0.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetPriorityBackColorAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with Nothing for userState.
            Me.GetPriorityBackColorAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetPriorityBackColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The field is assigned only once, when it is still Nothing.
            If (Me.GetPriorityBackColorOperationCompleted Is Nothing) Then
                Me.GetPriorityBackColorOperationCompleted = AddressOf Me.OnGetPriorityBackColorOperationCompleted
            End If
            ' The base class keeps the call pending until its callback runs.
            Me.InvokeAsync("GetPriorityBackColor", New Object() {sak, site}, Me.GetPriorityBackColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPriorityBackColorOperationCompleted(ByVal arg As Object)
            ' The backing field is Nothing until a handler subscribes to
            ' GetPriorityBackColorCompleted.
            If (Not (Me.GetPriorityBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args receive the whole Results array, not just element 0.
                RaiseEvent GetPriorityBackColorCompleted(Me, New GetPriorityBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name is used exactly as spelled, GetMulitSiteForeColor. The method name,
        ''' the Invoke string and the action must all keep that spelling to match the service.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetMulitSiteForeColor", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMulitSiteForeColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' Because the name string is matched to this method, changing the spelling in only one
            ' place breaks the lookup.
            Dim results() As Object = Me.Invoke("GetMulitSiteForeColor", New Object() {sak, site})
            ' Index 0 is the returned colour.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetMulitSiteForeColorAsync(ByVal sak As String, ByVal site As String)
            ' Short overload; no token.
            Me.GetMulitSiteForeColorAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetMulitSiteForeColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Per-operation delegate cache.
            If (Me.GetMulitSiteForeColorOperationCompleted Is Nothing) Then
                Me.GetMulitSiteForeColorOperationCompleted = AddressOf Me.OnGetMulitSiteForeColorOperationCompleted
            End If
            ' The argument order matches the blocking call.
            Me.InvokeAsync("GetMulitSiteForeColor", New Object() {sak, site}, Me.GetMulitSiteForeColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMulitSiteForeColorOperationCompleted(ByVal arg As Object)
            ' Skips raising when no handler is attached.
            If (Not (Me.GetMulitSiteForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The result, error, cancel flag and token reach the handler together.
                RaiseEvent GetMulitSiteForeColorCompleted(Me, New GetMulitSiteForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Back-colour counterpart, with the same GetMulitSite spelling as the fore-colour
        ''' operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetMulitSiteBackColor", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMulitSiteBackColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' Two-string positional array.
            Dim results() As Object = Me.Invoke("GetMulitSiteBackColor", New Object() {sak, site})
            ' Unboxes the colour from element 0.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetMulitSiteBackColorAsync(ByVal sak As String, ByVal site As String)
            ' No userState.
            Me.GetMulitSiteBackColorAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetMulitSiteBackColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The lazily cached delegate points at this operation's handler only.
            If (Me.GetMulitSiteBackColorOperationCompleted Is Nothing) Then
                Me.GetMulitSiteBackColorOperationCompleted = AddressOf Me.OnGetMulitSiteBackColorOperationCompleted
            End If
            ' Completion comes back through the cached delegate.
            Me.InvokeAsync("GetMulitSiteBackColor", New Object() {sak, site}, Me.GetMulitSiteBackColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMulitSiteBackColorOperationCompleted(ByVal arg As Object)
            ' Dropped when unobserved.
            If (Not (Me.GetMulitSiteBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carry the Results array.
                RaiseEvent GetMulitSiteBackColorCompleted(Me, New GetMulitSiteBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Vended colours, same contract as the other two-argument colour lookups.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetVendedForeColor", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVendedForeColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' The sak and site order must follow the signature.
            Dim results() As Object = Me.Invoke("GetVendedForeColor", New Object() {sak, site})
            ' The colour is the first reply value.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetVendedForeColorAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with Nothing.
            Me.GetVendedForeColorAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetVendedForeColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Cached after the first async call.
            If (Me.GetVendedForeColorOperationCompleted Is Nothing) Then
                Me.GetVendedForeColorOperationCompleted = AddressOf Me.OnGetVendedForeColorOperationCompleted
            End If
            ' Same arguments as the blocking form.
            Me.InvokeAsync("GetVendedForeColor", New Object() {sak, site}, Me.GetVendedForeColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVendedForeColorOperationCompleted(ByVal arg As Object)
            ' Raised only when handlers exist.
            If (Not (Me.GetVendedForeColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Passes Results so the handler can read the colour.
                RaiseEvent GetVendedForeColorCompleted(Me, New GetVendedForeColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Back-colour counterpart for vended.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetVendedBackColor", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVendedBackColor(ByVal sak As String, ByVal site As String) As System.Drawing.Color
            ' The name string must match the method name.
            Dim results() As Object = Me.Invoke("GetVendedBackColor", New Object() {sak, site})
            ' Element 0 holds the colour.
            Return CType(results(0),System.Drawing.Color)
        End Function
        
        Public Overloads Sub GetVendedBackColorAsync(ByVal sak As String, ByVal site As String)
            ' No token supplied.
            Me.GetVendedBackColorAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetVendedBackColorAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' One delegate per operation, created once.
            If (Me.GetVendedBackColorOperationCompleted Is Nothing) Then
                Me.GetVendedBackColorOperationCompleted = AddressOf Me.OnGetVendedBackColorOperationCompleted
            End If
            ' Pending until the base class calls back.
            Me.InvokeAsync("GetVendedBackColor", New Object() {sak, site}, Me.GetVendedBackColorOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVendedBackColorOperationCompleted(ByVal arg As Object)
            ' Without subscribers, the result and any error are lost.
            If (Not (Me.GetVendedBackColorCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args are built from the base completion args.
                RaiseEvent GetVendedBackColorCompleted(Me, New GetVendedBackColorCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a String rather than a colour; the rest of the call pattern is unchanged.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetAllowedFileExtension", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAllowedFileExtension(ByVal sak As String, ByVal site As String) As String
            ' Same two-argument positional contract.
            Dim results() As Object = Me.Invoke("GetAllowedFileExtension", New Object() {sak, site})
            ' If the reply carried no value, element 0 would be Nothing and CType to String would
            ' yield Nothing. Callers should allow for that.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetAllowedFileExtensionAsync(ByVal sak As String, ByVal site As String)
            ' Short overload with Nothing as userState.
            Me.GetAllowedFileExtensionAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetAllowedFileExtensionAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Lazily created completion delegate.
            If (Me.GetAllowedFileExtensionOperationCompleted Is Nothing) Then
                Me.GetAllowedFileExtensionOperationCompleted = AddressOf Me.OnGetAllowedFileExtensionOperationCompleted
            End If
            ' Same argument array as the blocking call.
            Me.InvokeAsync("GetAllowedFileExtension", New Object() {sak, site}, Me.GetAllowedFileExtensionOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAllowedFileExtensionOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.GetAllowedFileExtensionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The String result travels inside the Results array.
                RaiseEvent GetAllowedFileExtensionCompleted(Me, New GetAllowedFileExtensionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an Integer limit from the service; the shown code does not define its unit.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetMaxFileSize", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetMaxFileSize(ByVal sak As String, ByVal site As String) As Integer
            ' Two-string positional array.
            Dim results() As Object = Me.Invoke("GetMaxFileSize", New Object() {sak, site})
            ' CType to Integer would turn a Nothing element into 0 rather than throw, so a 0 here
            ' does not by itself prove the service sent 0.
            Return CType(results(0),Integer)
        End Function
        
        Public Overloads Sub GetMaxFileSizeAsync(ByVal sak As String, ByVal site As String)
            ' No token.
            Me.GetMaxFileSizeAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetMaxFileSizeAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Delegate cached on first use.
            If (Me.GetMaxFileSizeOperationCompleted Is Nothing) Then
                Me.GetMaxFileSizeOperationCompleted = AddressOf Me.OnGetMaxFileSizeOperationCompleted
            End If
            ' Same arguments as the blocking form.
            Me.InvokeAsync("GetMaxFileSize", New Object() {sak, site}, Me.GetMaxFileSizeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetMaxFileSizeOperationCompleted(ByVal arg As Object)
            ' Dropped when unobserved.
            If (Not (Me.GetMaxFileSizeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Typed args carry the Integer in Results.
                RaiseEvent GetMaxFileSizeCompleted(Me, New GetMaxFileSizeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' A one-way operation in effect: a Sub whose reply carries no return value. Its eight
        ''' string arguments are sent as wrapper child elements named after the parameters.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/RecordJobFileAttachment", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub RecordJobFileAttachment(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String)
            ' The reply array from Invoke is ignored because there is nothing to return. The call
            ' still blocks and still throws on a SOAP fault, so success is signalled only by the
            ' absence of an exception.
            Me.Invoke("RecordJobFileAttachment", New Object() {sak, site, job_no, job_sub_no, filepath, filename, user, app})
        End Sub
        
        Public Overloads Sub RecordJobFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String)
            ' Forwards all eight arguments unchanged, with Nothing as userState.
            Me.RecordJobFileAttachmentAsync(sak, site, job_no, job_sub_no, filepath, filename, user, app, Nothing)
        End Sub
        
        Public Overloads Sub RecordJobFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String, ByVal userState As Object)
            ' This operation's own cached delegate.
            If (Me.RecordJobFileAttachmentOperationCompleted Is Nothing) Then
                Me.RecordJobFileAttachmentOperationCompleted = AddressOf Me.OnRecordJobFileAttachmentOperationCompleted
            End If
            ' The argument array keeps the same eight-value order as the blocking call. Reordering
            ' it would send values under the wrong element names.
            Me.InvokeAsync("RecordJobFileAttachment", New Object() {sak, site, job_no, job_sub_no, filepath, filename, user, app}, Me.RecordJobFileAttachmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnRecordJobFileAttachmentOperationCompleted(ByVal arg As Object)
            ' Without subscribers, a failure of the async record call goes unnoticed.
            If (Not (Me.RecordJobFileAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Plain AsyncCompletedEventArgs is used because there are no Results to pass.
                ' Handlers can learn only whether the call failed or was cancelled, and their
                ' token.
                RaiseEvent RecordJobFileAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes rguid as well as the job and file details. rguid comes second, before site, unlike
        ''' the order used by RecordJobFileAttachment.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DeleteJobFileAttachment", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub DeleteJobFileAttachment(ByVal sak As String, ByVal rguid As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String)
            ' The array follows this method's own signature order, sak then rguid then site.
            ' Copying the record operation's order here would misplace every value after sak.
            Me.Invoke("DeleteJobFileAttachment", New Object() {sak, rguid, site, job_no, job_sub_no, filepath, filename, user, app})
        End Sub
        
        Public Overloads Sub DeleteJobFileAttachmentAsync(ByVal sak As String, ByVal rguid As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String)
            ' Forwards all nine arguments in the same order, with no token.
            Me.DeleteJobFileAttachmentAsync(sak, rguid, site, job_no, job_sub_no, filepath, filename, user, app, Nothing)
        End Sub
        
        Public Overloads Sub DeleteJobFileAttachmentAsync(ByVal sak As String, ByVal rguid As String, ByVal site As String, ByVal job_no As String, ByVal job_sub_no As String, ByVal filepath As String, ByVal filename As String, ByVal user As String, ByVal app As String, ByVal userState As Object)
            ' Delegate created once per proxy instance.
            If (Me.DeleteJobFileAttachmentOperationCompleted Is Nothing) Then
                Me.DeleteJobFileAttachmentOperationCompleted = AddressOf Me.OnDeleteJobFileAttachmentOperationCompleted
            End If
            ' Same nine-value order as the blocking call.
            Me.InvokeAsync("DeleteJobFileAttachment", New Object() {sak, rguid, site, job_no, job_sub_no, filepath, filename, user, app}, Me.DeleteJobFileAttachmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteJobFileAttachmentOperationCompleted(ByVal arg As Object)
            ' Unobserved async deletes drop their errors.
            If (Not (Me.DeleteJobFileAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' No result to pass, so only error, cancel flag and token reach the handler.
                RaiseEvent DeleteJobFileAttachmentCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Keyed only by sak and rguid, with no site argument; returns a String.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetAttachedFile", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetAttachedFile(ByVal sak As String, ByVal rguid As String) As String
            ' The positional array is sak then rguid.
            Dim results() As Object = Me.Invoke("GetAttachedFile", New Object() {sak, rguid})
            ' A missing value would come back as Nothing after the CType, so callers should check
            ' before using the string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GetAttachedFileAsync(ByVal sak As String, ByVal rguid As String)
            ' Short overload with Nothing as userState.
            Me.GetAttachedFileAsync(sak, rguid, Nothing)
        End Sub
        
        Public Overloads Sub GetAttachedFileAsync(ByVal sak As String, ByVal rguid As String, ByVal userState As Object)
            ' Cached completion delegate for this operation.
            If (Me.GetAttachedFileOperationCompleted Is Nothing) Then
                Me.GetAttachedFileOperationCompleted = AddressOf Me.OnGetAttachedFileOperationCompleted
            End If
            ' Same two arguments as the blocking form.
            Me.InvokeAsync("GetAttachedFile", New Object() {sak, rguid}, Me.GetAttachedFileOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetAttachedFileOperationCompleted(ByVal arg As Object)
            ' Nothing is raised when no handler is attached.
            If (Not (Me.GetAttachedFileCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The returned String reaches the handler inside the Results array, alongside
                ' error, cancel flag and token.
                RaiseEvent GetAttachedFileCompleted(Me, New GetAttachedFileCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
