' Lets a caller run remote SOAP operations over HTTP, each offered as a blocking function plus a
' pair of Async subs that report back through an event. A blocking function packs its arguments
' into an Object array in parameter order, passes it to the base class Invoke, and casts the first
' element of the returned array to Boolean or DataSet. An Async sub creates its completion
' callback on first use, caches it, and passes it to InvokeAsync together with the caller's
' userState. That callback later copies the base class completion data into an operation-specific
' args object and raises the matching Completed event.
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
        ''' Runs when the base class finishes an IsReservationsEnabled request started through
        ''' InvokeAsync; arg is the InvokeCompletedEventArgs that InvokeAsync hands to its callback,
        ''' which is why the CType below is expected to succeed.
        ''' </summary>
        Private Sub OnIsReservationsEnabledOperationCompleted(ByVal arg As Object)
            ' IsReservationsEnabledCompletedEvent is the implicit delegate field behind the event
            ' and stays Nothing while no handler is attached, so with no subscriber the reply,
            ' including any error it carries, is dropped without building an args object.
            If (Not (Me.IsReservationsEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args. A
                ' handler must check Error and Cancelled before it reads the result, because a
                ' failed async call reports its exception here instead of throwing it.
                RaiseEvent IsReservationsEnabledCompleted(Me, New IsReservationsEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/WarningsEnabled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function WarningsEnabled(ByVal sak As String, ByVal site As String) As Boolean
            ' Invoke finds this method's SOAP metadata by the name string and serialises the array
            ' positionally against this signature. It then blocks until the reply arrives and
            ' throws on failure, for example a SoapException when the server returns a fault, so
            ' no value is returned then.
            Dim results() As Object = Me.Invoke("WarningsEnabled", New Object() {sak, site})
            ' results(0) holds the deserialised return element; under Option Strict Off CType
            ' unboxes it, and a Nothing in that slot would yield False rather than an error.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub WarningsEnabledAsync(ByVal sak As String, ByVal site As String)
            ' Passing Nothing as userState lets several WarningsEnabled calls run at once, but
            ' their replies cannot be told apart by state.
            Me.WarningsEnabledAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub WarningsEnabledAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate is built once and cached in a field, so every WarningsEnabled async
            ' call on this instance reuses the same callback.
            If (Me.WarningsEnabledOperationCompleted Is Nothing) Then
                Me.WarningsEnabledOperationCompleted = AddressOf Me.OnWarningsEnabledOperationCompleted
            End If
            ' InvokeAsync returns at once, and the reply arrives on the synchronisation context
            ' captured when the call started, such as the UI thread in a forms application. A
            ' non-Nothing userState equal to one still pending makes the base class throw
            ' InvalidOperationException, so callers need a fresh state object for each concurrent
            ' call.
            Me.InvokeAsync("WarningsEnabled", New Object() {sak, site}, Me.WarningsEnabledOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion callback for WarningsEnabled; it has the same shape as the others and only
        ''' converts the base class args into WarningsEnabledCompletedEventArgs.
        ''' </summary>
        Private Sub OnWarningsEnabledOperationCompleted(ByVal arg As Object)
            If (Not (Me.WarningsEnabledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean result is not cast here; the typed args object reads it from Results
                ' when a handler asks for it.
                RaiseEvent WarningsEnabledCompleted(Me, New WarningsEnabledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AllowFirmDuplication", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AllowFirmDuplication(ByVal sak As String, ByVal site As String) As Boolean
            ' Same two-string request shape as WarningsEnabled: sak at index 0 and site at index
            ' 1, serialised as the child elements of one wrapped AllowFirmDuplication element, as
            ' the Wrapped parameter style requires.
            Dim results() As Object = Me.Invoke("AllowFirmDuplication", New Object() {sak, site})
            ' The Boolean comes from the server's reply as is; this proxy adds no default and no
            ' check of its own.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AllowFirmDuplicationAsync(ByVal sak As String, ByVal site As String)
            ' Forwards to the three-argument overload with Nothing as userState so both overloads
            ' share one code path.
            Me.AllowFirmDuplicationAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AllowFirmDuplicationAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Lazily caches the callback so that repeated calls allocate the delegate only once
            ' per proxy instance.
            If (Me.AllowFirmDuplicationOperationCompleted Is Nothing) Then
                Me.AllowFirmDuplicationOperationCompleted = AddressOf Me.OnAllowFirmDuplicationOperationCompleted
            End If
            ' The argument array must list the values in the same order as the synchronous
            ' AllowFirmDuplication signature, because the base class maps them by position.
            Me.InvokeAsync("AllowFirmDuplication", New Object() {sak, site}, Me.AllowFirmDuplicationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AllowFirmDuplicationCompleted on the captured context; nothing happens when no
        ''' handler is subscribed.
        ''' </summary>
        Private Sub OnAllowFirmDuplicationOperationCompleted(ByVal arg As Object)
            If (Not (Me.AllowFirmDuplicationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed through unchanged, so a handler can match this reply to the
                ' object given to AllowFirmDuplicationAsync.
                RaiseEvent AllowFirmDuplicationCompleted(Me, New AllowFirmDuplicationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AllowDuplication", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AllowDuplication(ByVal sak As String, ByVal site As String) As Boolean
            ' Blocking call with the same sak and site pair; it ties up the calling thread for the
            ' full round trip, so on a UI thread the Async overloads avoid freezing the interface.
            Dim results() As Object = Me.Invoke("AllowDuplication", New Object() {sak, site})
            ' A boxed Boolean is unboxed; any other type in results(0) would be converted by CType
            ' under late-bound rules or fail with InvalidCastException.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AllowDuplicationAsync(ByVal sak As String, ByVal site As String)
            ' Convenience overload that starts the call without any state for telling replies
            ' apart.
            Me.AllowDuplicationAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AllowDuplicationAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The cached delegate is shared by every AllowDuplication async call made on this
            ' instance.
            If (Me.AllowDuplicationOperationCompleted Is Nothing) Then
                Me.AllowDuplicationOperationCompleted = AddressOf Me.OnAllowDuplicationOperationCompleted
            End If
            ' The call is queued and this sub returns before any network work completes; results
            ' arrive only through AllowDuplicationCompleted.
            Me.InvokeAsync("AllowDuplication", New Object() {sak, site}, Me.AllowDuplicationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges the base class completion data to the typed AllowDuplicationCompleted event.
        ''' </summary>
        Private Sub OnAllowDuplicationOperationCompleted(ByVal arg As Object)
            If (Not (Me.AllowDuplicationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set when the request failed, Cancelled when it was cancelled, and in
                ' either case the typed result should not be read.
                RaiseEvent AllowDuplicationCompleted(Me, New AllowDuplicationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetSiteFeedback", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.[Wrapped])>  _
        Public Function GetSiteFeedback(ByVal sak As String, ByVal site As String, ByVal jobtype As String) As System.Data.DataSet
            ' Three values go over the wire: sak at index 0, site at 1, jobtype at 2. jobtype is
            ' sent as an opaque string, so its form is checked, if at all, only by the server.
            Dim results() As Object = Me.Invoke("GetSiteFeedback", New Object() {sak, site, jobtype})
            ' CType to DataSet is a reference cast, so a Nothing reply passes through as Nothing
            ' and callers must test for it before reading Tables; the tables and columns are
            ' whatever schema the server's DataSet carries.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteFeedbackAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String)
            ' Forwards with userState Nothing.
            Me.GetSiteFeedbackAsync(sak, site, jobtype, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteFeedbackAsync(ByVal sak As String, ByVal site As String, ByVal jobtype As String, ByVal userState As Object)
            ' Same lazy caching of the callback as the other operations, keyed to GetSiteFeedback
            ' only.
            If (Me.GetSiteFeedbackOperationCompleted Is Nothing) Then
                Me.GetSiteFeedbackOperationCompleted = AddressOf Me.OnGetSiteFeedbackOperationCompleted
            End If
            ' The array order sak, site, jobtype must match the GetSiteFeedback parameter order,
            ' since the base class serialises by position.
            Me.InvokeAsync("GetSiteFeedback", New Object() {sak, site, jobtype}, Me.GetSiteFeedbackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs on the context captured by GetSiteFeedbackAsync and turns the base class args into
        ''' GetSiteFeedbackCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetSiteFeedbackOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteFeedbackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet stays inside Results until a handler reads the typed property.
                RaiseEvent GetSiteFeedbackCompleted(Me, New GetSiteFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendSiteFeedback", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendSiteFeedback(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal Weight As Integer, ByVal order As Integer, ByVal usr As String, ByVal url As String) As Boolean
            ' Nine values go over the wire in this order: sak 0, Site 1, JobType 2, Question 3,
            ' Method 4, Weight 5, order 6, usr 7, url 8. Swapping Weight and order in this array
            ' would still compile and serialise, but the server would receive each Integer under
            ' the other's element name.
            Dim results() As Object = Me.Invoke("AppendSiteFeedback", New Object() {sak, Site, JobType, Question, Method, Weight, order, usr, url})
            ' The Boolean comes from the server; False and a thrown exception are separate
            ' outcomes that a caller has to handle separately.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AppendSiteFeedbackAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal Weight As Integer, ByVal order As Integer, ByVal usr As String, ByVal url As String)
            ' Forwards all nine values unchanged with userState Nothing.
            Me.AppendSiteFeedbackAsync(sak, Site, JobType, Question, Method, Weight, order, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AppendSiteFeedbackAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal Question As String, ByVal Method As String, ByVal Weight As Integer, ByVal order As Integer, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The callback is created only once and then reused by every AppendSiteFeedback async
            ' call.
            If (Me.AppendSiteFeedbackOperationCompleted Is Nothing) Then
                Me.AppendSiteFeedbackOperationCompleted = AddressOf Me.OnAppendSiteFeedbackOperationCompleted
            End If
            ' Uses the same nine-element positional array as the synchronous AppendSiteFeedback,
            ' so both paths must change together if the signature changes.
            Me.InvokeAsync("AppendSiteFeedback", New Object() {sak, Site, JobType, Question, Method, Weight, order, usr, url}, Me.AppendSiteFeedbackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises AppendSiteFeedbackCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnAppendSiteFeedbackOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendSiteFeedbackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler gets the Boolean reply via the typed args, or the exception through
                ' Error if the request failed.
                RaiseEvent AppendSiteFeedbackCompleted(Me, New AppendSiteFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteSiteFeedback", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteFeedback(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' RGUID is sent as a plain string at index 2 with no client-side format check, so a
            ' malformed value shows up only in how the server replies.
            Dim results() As Object = Me.Invoke("DeleteSiteFeedback", New Object() {sak, Site, RGUID, usr, url})
            ' Returns the server's Boolean directly; a SOAP fault surfaces as an exception from
            ' Invoke rather than as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteFeedbackAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            ' Forwards with userState Nothing.
            Me.DeleteSiteFeedbackAsync(sak, Site, RGUID, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteFeedbackAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' Caches the DeleteSiteFeedback completion delegate on first use.
            If (Me.DeleteSiteFeedbackOperationCompleted Is Nothing) Then
                Me.DeleteSiteFeedbackOperationCompleted = AddressOf Me.OnDeleteSiteFeedbackOperationCompleted
            End If
            ' Array order sak, Site, RGUID, usr, url mirrors the synchronous signature and must
            ' stay in step with it.
            Me.InvokeAsync("DeleteSiteFeedback", New Object() {sak, Site, RGUID, usr, url}, Me.DeleteSiteFeedbackOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class args for DeleteSiteFeedback into its typed event args.
        ''' </summary>
        Private Sub OnDeleteSiteFeedbackOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteSiteFeedbackCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is returned untouched for matching the reply to its call.
                RaiseEvent DeleteSiteFeedbackCompleted(Me, New DeleteSiteFeedbackCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetRoutingPartnersForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetRoutingPartnersForSite(ByVal sak As String, ByVal Site As String, ByVal jobtype As String, ByVal route_limited As Boolean) As System.Data.DataSet
            ' route_limited is serialised as an xsd:boolean element at index 3 after sak, Site and
            ' jobtype.
            Dim results() As Object = Me.Invoke("GetRoutingPartnersForSite", New Object() {sak, Site, jobtype, route_limited})
            ' A Nothing reply stays Nothing after the reference cast, so callers must test for it.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetRoutingPartnersForSiteAsync(ByVal sak As String, ByVal Site As String, ByVal jobtype As String, ByVal route_limited As Boolean)
            ' Forwards with userState Nothing.
            Me.GetRoutingPartnersForSiteAsync(sak, Site, jobtype, route_limited, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetRoutingPartnersForSiteAsync(ByVal sak As String, ByVal Site As String, ByVal jobtype As String, ByVal route_limited As Boolean, ByVal userState As Object)
            ' One cached delegate serves every GetRoutingPartnersForSite async call on this proxy.
            If (Me.GetRoutingPartnersForSiteOperationCompleted Is Nothing) Then
                Me.GetRoutingPartnersForSiteOperationCompleted = AddressOf Me.OnGetRoutingPartnersForSiteOperationCompleted
            End If
            ' Four-element array in signature order: sak, Site, jobtype, route_limited.
            Me.InvokeAsync("GetRoutingPartnersForSite", New Object() {sak, Site, jobtype, route_limited}, Me.GetRoutingPartnersForSiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetRoutingPartnersForSiteCompleted on the context captured when the call began.
        ''' </summary>
        Private Sub OnGetRoutingPartnersForSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetRoutingPartnersForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet result is reached through the typed args once Error and Cancelled
                ' have been checked.
                RaiseEvent GetRoutingPartnersForSiteCompleted(Me, New GetRoutingPartnersForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetVouchersForSite", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVouchersForSite(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Two-string request returning a DataSet that callers must test for Nothing before
            ' use.
            Dim results() As Object = Me.Invoke("GetVouchersForSite", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetVouchersForSiteAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with userState Nothing.
            Me.GetVouchersForSiteAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetVouchersForSiteAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Lazily creates the shared GetVouchersForSite callback.
            If (Me.GetVouchersForSiteOperationCompleted Is Nothing) Then
                Me.GetVouchersForSiteOperationCompleted = AddressOf Me.OnGetVouchersForSiteOperationCompleted
            End If
            ' The request is queued and its result is delivered only through
            ' GetVouchersForSiteCompleted.
            Me.InvokeAsync("GetVouchersForSite", New Object() {sak, site}, Me.GetVouchersForSiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data for GetVouchersForSite into its typed args.
        ''' </summary>
        Private Sub OnGetVouchersForSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetVouchersForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Only fires when a handler is attached; otherwise the reply is discarded.
                RaiseEvent GetVouchersForSiteCompleted(Me, New GetVouchersForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/AppendVoucher", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendVoucher(ByVal sak As String, ByVal SITE As String, ByVal VOUCHER_DATE As String, ByVal VOUCHER_START As Integer, ByVal VOUCHER_END As Integer, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String) As Boolean
            ' VOUCHER_DATE travels as a string here, unlike the Date taken by GetListOfVouchers,
            ' so the client neither parses nor validates it. The two Integers are sent as given; a
            ' call with 540 and 600 puts 540 at index 3 and 600 at index 4, and the client makes
            ' no start-before-end check.
            Dim results() As Object = Me.Invoke("AppendVoucher", New Object() {sak, SITE, VOUCHER_DATE, VOUCHER_START, VOUCHER_END, usr, url, tzStandardName})
            ' The server's Boolean reply is returned as is.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AppendVoucherAsync(ByVal sak As String, ByVal SITE As String, ByVal VOUCHER_DATE As String, ByVal VOUCHER_START As Integer, ByVal VOUCHER_END As Integer, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String)
            ' Forwards all eight values with userState Nothing.
            Me.AppendVoucherAsync(sak, SITE, VOUCHER_DATE, VOUCHER_START, VOUCHER_END, usr, url, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AppendVoucherAsync(ByVal sak As String, ByVal SITE As String, ByVal VOUCHER_DATE As String, ByVal VOUCHER_START As Integer, ByVal VOUCHER_END As Integer, ByVal usr As String, ByVal url As String, ByVal tzStandardName As String, ByVal userState As Object)
            ' Caches the AppendVoucher completion delegate on first use.
            If (Me.AppendVoucherOperationCompleted Is Nothing) Then
                Me.AppendVoucherOperationCompleted = AddressOf Me.OnAppendVoucherOperationCompleted
            End If
            ' Eight-element array in signature order, ending with tzStandardName at index 7.
            Me.InvokeAsync("AppendVoucher", New Object() {sak, SITE, VOUCHER_DATE, VOUCHER_START, VOUCHER_END, usr, url, tzStandardName}, Me.AppendVoucherOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the base class args into AppendVoucherCompletedEventArgs for handlers.
        ''' </summary>
        Private Sub OnAppendVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed append reaches the handler through Error, not as an exception on this
                ' thread.
                RaiseEvent AppendVoucherCompleted(Me, New AppendVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteVoucher", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteVoucher(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Same five-value shape as DeleteSiteFeedback, with RGUID again passed through as an
            ' unchecked string.
            Dim results() As Object = Me.Invoke("DeleteVoucher", New Object() {sak, Site, RGUID, usr, url})
            ' Returns the Boolean from results(0); faults throw instead.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteVoucherAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            ' Forwards with userState Nothing.
            Me.DeleteVoucherAsync(sak, Site, RGUID, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteVoucherAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' One delegate is shared by every DeleteVoucher async call.
            If (Me.DeleteVoucherOperationCompleted Is Nothing) Then
                Me.DeleteVoucherOperationCompleted = AddressOf Me.OnDeleteVoucherOperationCompleted
            End If
            ' Array order sak, Site, RGUID, usr, url must match the synchronous signature.
            Me.InvokeAsync("DeleteVoucher", New Object() {sak, Site, RGUID, usr, url}, Me.DeleteVoucherOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DeleteVoucherCompleted only when something is subscribed.
        ''' </summary>
        Private Sub OnDeleteVoucherOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteVoucherCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState lets a handler tell several pending deletes apart.
                RaiseEvent DeleteVoucherCompleted(Me, New DeleteVoucherCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetListOfVouchers", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetListOfVouchers(ByVal sak As String, ByVal Site As String, ByVal voucher_date As Date, ByVal tzStandardName As String) As System.Data.DataSet
            ' voucher_date is serialised as xsd:dateTime, where a Utc Date gets a Z suffix, a
            ' Local one a numeric offset and an Unspecified one neither. That makes the Date's
            ' Kind part of what the server receives, while tzStandardName travels separately as a
            ' plain string.
            Dim results() As Object = Me.Invoke("GetListOfVouchers", New Object() {sak, Site, voucher_date, tzStandardName})
            ' A Nothing reply remains Nothing after the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetListOfVouchersAsync(ByVal sak As String, ByVal Site As String, ByVal voucher_date As Date, ByVal tzStandardName As String)
            ' Forwards with userState Nothing.
            Me.GetListOfVouchersAsync(sak, Site, voucher_date, tzStandardName, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetListOfVouchersAsync(ByVal sak As String, ByVal Site As String, ByVal voucher_date As Date, ByVal tzStandardName As String, ByVal userState As Object)
            ' Lazily caches the GetListOfVouchers callback.
            If (Me.GetListOfVouchersOperationCompleted Is Nothing) Then
                Me.GetListOfVouchersOperationCompleted = AddressOf Me.OnGetListOfVouchersOperationCompleted
            End If
            ' The Date is carried in the array and serialised only when the queued request is
            ' actually sent.
            Me.InvokeAsync("GetListOfVouchers", New Object() {sak, Site, voucher_date, tzStandardName}, Me.GetListOfVouchersOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the completion data into GetListOfVouchersCompletedEventArgs.
        ''' </summary>
        Private Sub OnGetListOfVouchersOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetListOfVouchersCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers must check Error and Cancelled before reading the DataSet.
                RaiseEvent GetListOfVouchersCompleted(Me, New GetListOfVouchersCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetJobTicketByGUID", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetJobTicketByGUID(ByVal sak As String, ByVal GUID As String) As System.Data.DataSet
            ' GUID is sent as a string at index 1 with no client-side parsing, so its format is
            ' the server's concern.
            Dim results() As Object = Me.Invoke("GetJobTicketByGUID", New Object() {sak, GUID})
            ' Callers must allow for a Nothing DataSet when no data comes back.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketByGUIDAsync(ByVal sak As String, ByVal GUID As String)
            ' Forwards with userState Nothing.
            Me.GetJobTicketByGUIDAsync(sak, GUID, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetJobTicketByGUIDAsync(ByVal sak As String, ByVal GUID As String, ByVal userState As Object)
            ' Caches the GetJobTicketByGUID completion delegate on first use.
            If (Me.GetJobTicketByGUIDOperationCompleted Is Nothing) Then
                Me.GetJobTicketByGUIDOperationCompleted = AddressOf Me.OnGetJobTicketByGUIDOperationCompleted
            End If
            ' Two-element array in signature order: sak, GUID.
            Me.InvokeAsync("GetJobTicketByGUID", New Object() {sak, GUID}, Me.GetJobTicketByGUIDOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetJobTicketByGUIDCompleted on the captured context.
        ''' </summary>
        Private Sub OnGetJobTicketByGUIDOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetJobTicketByGUIDCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The typed args carry the DataSet, or the exception through Error if the call
                ' failed.
                RaiseEvent GetJobTicketByGUIDCompleted(Me, New GetJobTicketByGUIDCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetStaffForNext24Hours", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetStaffForNext24Hours(ByVal sak As String, ByVal site As String, ByVal targetDate As Date) As System.Data.DataSet
            ' targetDate is serialised as xsd:dateTime, so its Kind decides whether a zone marker
            ' is written, just as for GetListOfVouchers.
            Dim results() As Object = Me.Invoke("GetStaffForNext24Hours", New Object() {sak, site, targetDate})
            ' The reference cast passes Nothing through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetStaffForNext24HoursAsync(ByVal sak As String, ByVal site As String, ByVal targetDate As Date)
            ' Forwards with userState Nothing.
            Me.GetStaffForNext24HoursAsync(sak, site, targetDate, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetStaffForNext24HoursAsync(ByVal sak As String, ByVal site As String, ByVal targetDate As Date, ByVal userState As Object)
            ' Binds the cached delegate to OnGetStaffForNext24HoursOperationCompleted the first
            ' time an async staff request is made.
            If (Me.GetStaffForNext24HoursOperationCompleted Is Nothing) Then
                Me.GetStaffForNext24HoursOperationCompleted = AddressOf Me.OnGetStaffForNext24HoursOperationCompleted
            End If
            ' Three-element array in signature order: sak, site, targetDate; the call returns
            ' immediately and the result arrives only through the completion callback.
            Me.InvokeAsync("GetStaffForNext24Hours", New Object() {sak, site, targetDate}, Me.GetStaffForNext24HoursOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
