' Client-side SOAP proxy calls for site feedback, routing partners, vouchers, job tickets, staff
' and forecasts, all on a SoapHttpClientProtocol subclass. Each operation follows the same
' three-part shape: a blocking method that packs its arguments into an object array for Invoke and
' casts the first result, a pair of Async overloads that start the same request through
' InvokeAsync, and a private callback that turns the finished call into a typed Completed event.
' The callback delegate for each operation is stored in an instance field, created on the first
' asynchronous call and reused after that. Every call sends the sak string first, followed by the
' operation's own arguments in declaration order.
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
        ''' Document/literal wrapped binding: the request body is one element named after the
        ''' operation, holding one child per parameter in the order they are passed. The SOAP action
        ''' string must match the service's declared action, or the server will not route the
        ''' request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AllowFirmDuplication", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AllowFirmDuplication(ByVal sak As String, ByVal site As String) As Boolean
            ' Invoke locates this method's metadata by the name string, so that string must stay
            ' equal to the method name. The object array must list the arguments in the same order
            ' as the parameters, because they are serialized by position. The call blocks until
            ' the response arrives and throws on a SOAP fault or transport failure.
            Dim results() As Object = Me.Invoke("AllowFirmDuplication", New Object() {sak, site})
            ' Index 0 of the result array holds the deserialized return value; any out parameters
            ' would follow it, and this operation has none.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that passes Nothing as the user state. Several calls made this way
        ''' can be in flight at once, but none of them can be told apart or cancelled individually.
        ''' </summary>
        Public Overloads Sub AllowFirmDuplicationAsync(ByVal sak As String, ByVal site As String)
            Me.AllowFirmDuplicationAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' The user state is handed back unchanged in the completed event's arguments. A
        ''' non-Nothing value also identifies this call to CancelAsync.
        ''' </summary>
        Public Overloads Sub AllowFirmDuplicationAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate is built only once and cached in the field, so repeated asynchronous
            ' calls reuse one SendOrPostCallback instead of allocating a new one each time.
            If (Me.AllowFirmDuplicationOperationCompleted Is Nothing) Then
                Me.AllowFirmDuplicationOperationCompleted = AddressOf Me.OnAllowFirmDuplicationOperationCompleted
            End If
            ' Returns at once. When the response arrives, the callback is posted through the
            ' synchronization context captured at this call, so a UI caller receives its event on
            ' the thread that started the request.
            Me.InvokeAsync("AllowFirmDuplication", New Object() {sak, site}, Me.AllowFirmDuplicationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous AllowFirmDuplication call, whether it succeeded,
        ''' failed or was cancelled, and receives the InvokeCompletedEventArgs built by InvokeAsync.
        ''' </summary>
        Private Sub OnAllowFirmDuplicationOperationCompleted(ByVal arg As Object)
            ' AllowFirmDuplicationCompletedEvent is the hidden field Visual Basic creates for the
            ' AllowFirmDuplicationCompleted event, and it is Nothing while no handler is attached.
            ' When no handler is attached, the result, error and cancellation are dropped without
            ' notice.
            If (Not (Me.AllowFirmDuplicationCompletedEvent) Is Nothing) Then
                ' The cast is valid because InvokeAsync always completes this callback with an
                ' InvokeCompletedEventArgs.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw result array, the error, the cancelled flag and the user state are all
                ' forwarded, so handlers must inspect Error and Cancelled before reading the
                ' result.
                RaiseEvent AllowFirmDuplicationCompleted(Me, New AllowFirmDuplicationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding as the firm variant above, under a different operation and action name. The
        ''' two calls take identical arguments and return a Boolean, so only the operation name
        ''' separates them on the wire.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AllowDuplication", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AllowDuplication(ByVal sak As String, ByVal site As String) As Boolean
            ' The arguments are sak and then site, in that order, and the server's Boolean reply
            ' comes back at index 0.
            Dim results() As Object = Me.Invoke("AllowDuplication", New Object() {sak, site})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the call with a Nothing user state, so this call cannot be cancelled or told
        ''' apart from other pending AllowDuplication calls.
        ''' </summary>
        Public Overloads Sub AllowDuplicationAsync(ByVal sak As String, ByVal site As String)
            Me.AllowDuplicationAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the AllowDuplication callback on first use, then hands the request to InvokeAsync
        ''' and returns without waiting.
        ''' </summary>
        Public Overloads Sub AllowDuplicationAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.AllowDuplicationOperationCompleted Is Nothing) Then
                Me.AllowDuplicationOperationCompleted = AddressOf Me.OnAllowDuplicationOperationCompleted
            End If
            Me.InvokeAsync("AllowDuplication", New Object() {sak, site}, Me.AllowDuplicationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the completion of an asynchronous AllowDuplication call into the typed event,
        ''' and stays silent when no handler is attached.
        ''' </summary>
        Private Sub OnAllowDuplicationOperationCompleted(ByVal arg As Object)
            If (Not (Me.AllowDuplicationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AllowDuplicationCompleted(Me, New AllowDuplicationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply is a DataSet, which the XML serializer rebuilds from the response, including
        ''' its schema and rows.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteFeedback", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteFeedback(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As System.Data.DataSet
            ' The arguments are sak, site and jobtype, sent in that order. The third value narrows
            ' the request in a way decided by the server, not by this proxy.
            Dim results() As Object = Me.Invoke("GetSiteFeedback", New Object() {sak, site, jobtype})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts GetSiteFeedback without a user state, so its completion cannot be matched to a
        ''' particular caller.
        ''' </summary>
        Public Overloads Sub GetSiteFeedbackAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String)
            Me.GetSiteFeedbackAsync(sak, site, jobtype, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the callback delegate, then queues the three-argument request.
        ''' </summary>
        Public Overloads Sub GetSiteFeedbackAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal userState As Object)
            If (Me.GetSiteFeedbackOperationCompleted Is Nothing) Then
                Me.GetSiteFeedbackOperationCompleted = AddressOf Me.OnGetSiteFeedbackOperationCompleted
            End If
            Me.InvokeAsync("GetSiteFeedback", New Object() {sak, site, jobtype}, Me.GetSiteFeedbackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the results of GetSiteFeedback, including the returned DataSet and any error,
        ''' into GetSiteFeedbackCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetSiteFeedbackOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteFeedbackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteFeedbackCompleted(Me, New GetSiteFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Eight parameters are sent, and order is the only Integer among them; the rest are
        ''' strings. Parameter names such as Site and JobType differ in case from other operations,
        ''' which matters here because the wrapped literal style uses parameter names as element
        ''' names.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendSiteFeedback", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendSiteFeedback(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal order As Integer, ByVal usr As String, ByVal url As String) As Boolean
            ' The array order (sak, Site, JobType, Question, Method, order, usr, url) must match
            ' the parameter list exactly. Swapping two strings would still serialize, but it would
            ' put each value into the wrong element.
            Dim results() As Object = Me.Invoke("AppendSiteFeedback", New Object() {sak, Site, JobType, Question, Method, order, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the eight-argument call with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub AppendSiteFeedbackAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal order As Integer, ByVal usr As String, ByVal url As String)
            Me.AppendSiteFeedbackAsync(sak, Site, JobType, Question, Method, order, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Takes the same eight values plus a user state and passes them unchanged to InvokeAsync
        ''' after making sure the callback is cached.
        ''' </summary>
        Public Overloads Sub AppendSiteFeedbackAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal order As Integer, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.AppendSiteFeedbackOperationCompleted Is Nothing) Then
                Me.AppendSiteFeedbackOperationCompleted = AddressOf Me.OnAppendSiteFeedbackOperationCompleted
            End If
            Me.InvokeAsync("AppendSiteFeedback", New Object() {sak, Site, JobType, Question, Method, order, usr, url}, Me.AppendSiteFeedbackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AppendSiteFeedbackCompleted with the Boolean reply held inside the results array,
        ''' or with the error if the call failed.
        ''' </summary>
        Private Sub OnAppendSiteFeedbackOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendSiteFeedbackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AppendSiteFeedbackCompleted(Me, New AppendSiteFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The record to remove is named by RGUID as a plain string. The proxy does not check its
        ''' format, so any string reaches the server as is.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteFeedback", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteFeedback(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Sends five strings (sak, Site, RGUID, usr, url) and reads the server's Boolean
            ' answer from index 0.
            Dim results() As Object = Me.Invoke("DeleteSiteFeedback", New Object() {sak, Site, RGUID, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Starts the delete without a user state.
        ''' </summary>
        Public Overloads Sub DeleteSiteFeedbackAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            Me.DeleteSiteFeedbackAsync(sak, Site, RGUID, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delete callback on first use, then starts the request and returns at once.
        ''' </summary>
        Public Overloads Sub DeleteSiteFeedbackAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteSiteFeedbackOperationCompleted Is Nothing) Then
                Me.DeleteSiteFeedbackOperationCompleted = AddressOf Me.OnDeleteSiteFeedbackOperationCompleted
            End If
            Me.InvokeAsync("DeleteSiteFeedback", New Object() {sak, Site, RGUID, usr, url}, Me.DeleteSiteFeedbackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the outcome of the asynchronous delete to DeleteSiteFeedbackCompleted handlers,
        ''' if any are attached.
        ''' </summary>
        Private Sub OnDeleteSiteFeedbackOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteFeedbackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteSiteFeedbackCompleted(Me, New DeleteSiteFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' route_limited travels as an xs:boolean element alongside the string arguments, and the
        ''' reply is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRoutingPartnersForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoutingPartnersForSite(ByVal sak As String, ByVal Site As String, ByVal jobtype As String, ByVal route_limited As Boolean) As System.Data.DataSet
            ' The Boolean is boxed into the object array together with the strings. Invoke
            ' serializes each value by the declared type of the matching parameter.
            Dim results() As Object = Me.Invoke("GetRoutingPartnersForSite", New Object() {sak, Site, jobtype, route_limited})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the routing-partner query with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetRoutingPartnersForSiteAsync(ByVal sak As String, ByVal Site As String, ByVal jobtype As String, ByVal route_limited As Boolean)
            Me.GetRoutingPartnersForSiteAsync(sak, Site, jobtype, route_limited, Nothing)
        End Sub
        
        ''' <summary>
        ''' Four query arguments plus a user state go to InvokeAsync once the callback field is
        ''' filled.
        ''' </summary>
        Public Overloads Sub GetRoutingPartnersForSiteAsync(ByVal sak As String, ByVal Site As String, ByVal jobtype As String, ByVal route_limited As Boolean, ByVal userState As Object)
            If (Me.GetRoutingPartnersForSiteOperationCompleted Is Nothing) Then
                Me.GetRoutingPartnersForSiteOperationCompleted = AddressOf Me.OnGetRoutingPartnersForSiteOperationCompleted
            End If
            Me.InvokeAsync("GetRoutingPartnersForSite", New Object() {sak, Site, jobtype, route_limited}, Me.GetRoutingPartnersForSiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the routing-partner DataSet, or the failure, through
        ''' GetRoutingPartnersForSiteCompleted.
        ''' </summary>
        Private Sub OnGetRoutingPartnersForSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRoutingPartnersForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetRoutingPartnersForSiteCompleted(Me, New GetRoutingPartnersForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only sak and site are sent, and the reply is a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetVouchersForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVouchersForSite(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Blocking call; index 0 of the result array holds the returned DataSet.
            Dim results() As Object = Me.Invoke("GetVouchersForSite", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetVouchersForSiteAsync(ByVal sak As String, ByVal site As String)
            Me.GetVouchersForSiteAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the voucher query for one site after the callback is cached.
        ''' </summary>
        Public Overloads Sub GetVouchersForSiteAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetVouchersForSiteOperationCompleted Is Nothing) Then
                Me.GetVouchersForSiteOperationCompleted = AddressOf Me.OnGetVouchersForSiteOperationCompleted
            End If
            Me.InvokeAsync("GetVouchersForSite", New Object() {sak, site}, Me.GetVouchersForSiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetVouchersForSiteCompleted with the DataSet result, and only when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnGetVouchersForSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVouchersForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVouchersForSiteCompleted(Me, New GetVouchersForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' VOUCHER_DATE is sent as a string, while VOUCHER_START and VOUCHER_END are Integers. Any
        ''' date parsing, and any use of the time zone name in tzStandardName, happens on the
        ''' server, not in this proxy.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendVoucher", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendVoucher(ByVal sak As String, ByVal SITE As String, ByVal VOUCHER_DATE As String, ByVal VOUCHER_START As Integer, ByVal VOUCHER_END As Integer, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' The eight values keep the parameter order. Passing VOUCHER_START and VOUCHER_END the
            ' wrong way round would still be accepted here, because the proxy checks neither
            ' value.
            Dim results() As Object = Me.Invoke("AppendVoucher", New Object() {sak, SITE, VOUCHER_DATE, VOUCHER_START, VOUCHER_END, usr, url, tzStandardName})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AppendVoucherAsync(ByVal sak As String, ByVal SITE As String, ByVal VOUCHER_DATE As String, ByVal VOUCHER_START As Integer, ByVal VOUCHER_END As Integer, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String)
            Me.AppendVoucherAsync(sak, SITE, VOUCHER_DATE, VOUCHER_START, VOUCHER_END, usr, url, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same eight inputs plus a user state. Once queued, the request runs in the background and
        ''' completes through OnAppendVoucherOperationCompleted.
        ''' </summary>
        Public Overloads Sub AppendVoucherAsync(ByVal sak As String, ByVal SITE As String, ByVal VOUCHER_DATE As String, ByVal VOUCHER_START As Integer, ByVal VOUCHER_END As Integer, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.AppendVoucherOperationCompleted Is Nothing) Then
                Me.AppendVoucherOperationCompleted = AddressOf Me.OnAppendVoucherOperationCompleted
            End If
            Me.InvokeAsync("AppendVoucher", New Object() {sak, SITE, VOUCHER_DATE, VOUCHER_START, VOUCHER_END, usr, url, tzStandardName}, Me.AppendVoucherOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AppendVoucherCompleted with the Boolean outcome or the error.
        ''' </summary>
        Private Sub OnAppendVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AppendVoucherCompleted(Me, New AppendVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Has the same shape as DeleteSiteFeedback, with RGUID selecting the record to delete, but
        ''' it goes to a separate server operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteVoucher", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteVoucher(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Five strings in declared order, with the Boolean reply read from index 0.
            Dim results() As Object = Me.Invoke("DeleteVoucher", New Object() {sak, Site, RGUID, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteVoucherAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            Me.DeleteVoucherAsync(sak, Site, RGUID, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delete-voucher callback, then starts the request.
        ''' </summary>
        Public Overloads Sub DeleteVoucherAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteVoucherOperationCompleted Is Nothing) Then
                Me.DeleteVoucherOperationCompleted = AddressOf Me.OnDeleteVoucherOperationCompleted
            End If
            Me.InvokeAsync("DeleteVoucher", New Object() {sak, Site, RGUID, usr, url}, Me.DeleteVoucherOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the asynchronous delete-voucher outcome to any attached handlers.
        ''' </summary>
        Private Sub OnDeleteVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteVoucherCompleted(Me, New DeleteVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike AppendVoucher, this call takes the date as a Date, which is serialized as an
        ''' xs:dateTime value. The time zone name is sent next to it so the server can interpret the
        ''' date.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetListOfVouchers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetListOfVouchers(ByVal sak As String, ByVal Site As String, ByVal voucher_date As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' The Date value is boxed into the object array and serialized using the Date type of
            ' the matching parameter.
            Dim results() As Object = Me.Invoke("GetListOfVouchers", New Object() {sak, Site, voucher_date, tzStandardName})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetListOfVouchersAsync(ByVal sak As String, ByVal Site As String, ByVal voucher_date As Date, ByVal tzStandardName As String)
            Me.GetListOfVouchersAsync(sak, Site, voucher_date, tzStandardName, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the voucher-list query with a Date, a time zone name and a user state.
        ''' </summary>
        Public Overloads Sub GetListOfVouchersAsync(ByVal sak As String, ByVal Site As String, ByVal voucher_date As Date, ByVal tzStandardName As String, ByVal userState As Object)
            If (Me.GetListOfVouchersOperationCompleted Is Nothing) Then
                Me.GetListOfVouchersOperationCompleted = AddressOf Me.OnGetListOfVouchersOperationCompleted
            End If
            Me.InvokeAsync("GetListOfVouchers", New Object() {sak, Site, voucher_date, tzStandardName}, Me.GetListOfVouchersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Delivers the voucher-list DataSet through GetListOfVouchersCompleted.
        ''' </summary>
        Private Sub OnGetListOfVouchersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetListOfVouchersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListOfVouchersCompleted(Me, New GetListOfVouchersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches a single job ticket by an identifier string. The parameter name GUID is only an
        ''' element name here, and the value is not checked or parsed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketByGUID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketByGUID(ByVal sak As String, ByVal GUID As String) As System.Data.DataSet
            ' The arguments are sak then GUID, and index 0 of the result array holds the DataSet.
            Dim results() As Object = Me.Invoke("GetJobTicketByGUID", New Object() {sak, GUID})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetJobTicketByGUIDAsync(ByVal sak As String, ByVal GUID As String)
            Me.GetJobTicketByGUIDAsync(sak, GUID, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the callback on first use and starts the ticket lookup.
        ''' </summary>
        Public Overloads Sub GetJobTicketByGUIDAsync(ByVal sak As String, ByVal GUID As String, ByVal userState As Object)
            If (Me.GetJobTicketByGUIDOperationCompleted Is Nothing) Then
                Me.GetJobTicketByGUIDOperationCompleted = AddressOf Me.OnGetJobTicketByGUIDOperationCompleted
            End If
            Me.InvokeAsync("GetJobTicketByGUID", New Object() {sak, GUID}, Me.GetJobTicketByGUIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetJobTicketByGUIDCompleted with the DataSet or the error.
        ''' </summary>
        Private Sub OnGetJobTicketByGUIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobTicketByGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetJobTicketByGUIDCompleted(Me, New GetJobTicketByGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Only sak and site are sent. The time window suggested by the operation name is decided
        ''' entirely by the server, since no time value is passed.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStaffForNext12Hours", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStaffForNext12Hours(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Blocking call whose DataSet reply is read from index 0.
            Dim results() As Object = Me.Invoke("GetStaffForNext12Hours", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetStaffForNext12HoursAsync(ByVal sak As String, ByVal site As String)
            Me.GetStaffForNext12HoursAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the staff query after making sure the callback field is set.
        ''' </summary>
        Public Overloads Sub GetStaffForNext12HoursAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetStaffForNext12HoursOperationCompleted Is Nothing) Then
                Me.GetStaffForNext12HoursOperationCompleted = AddressOf Me.OnGetStaffForNext12HoursOperationCompleted
            End If
            Me.InvokeAsync("GetStaffForNext12Hours", New Object() {sak, site}, Me.GetStaffForNext12HoursOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Passes the staff DataSet, or the failure, to GetStaffForNext12HoursCompleted handlers.
        ''' </summary>
        Private Sub OnGetStaffForNext12HoursOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetStaffForNext12HoursCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetStaffForNext12HoursCompleted(Me, New GetStaffForNext12HoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes sak and site like the staff query and returns a DataSet built by the server.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetWorkFlowForecast", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWorkFlowForecast(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' The two arguments go out in declared order, and the DataSet reply comes back at
            ' index 0.
            Dim results() As Object = Me.Invoke("GetWorkFlowForecast", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts the forecast request with Nothing as the user state.
        ''' </summary>
        Public Overloads Sub GetWorkFlowForecastAsync(ByVal sak As String, ByVal site As String)
            Me.GetWorkFlowForecastAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback field is filled with OnGetWorkFlowForecastOperationCompleted the first time
        ''' an asynchronous forecast is requested.
        ''' </summary>
        Public Overloads Sub GetWorkFlowForecastAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetWorkFlowForecastOperationCompleted Is Nothing) Then
                Me.GetWorkFlowForecastOperationCompleted = AddressOf Me.OnGetWorkFlowForecastOperationCompleted
            End If
            ' Queues the forecast request and returns. The completion is then posted through the
            ' cached delegate.
            Me.InvokeAsync("GetWorkFlowForecast", New Object() {sak, site}, Me.GetWorkFlowForecastOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
