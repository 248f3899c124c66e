' Wraps a set of remote SOAP operations as typed calls on a SoapHttpClientProtocol-derived proxy,
' each offered as a blocking Function, a short async overload and a full async overload. The
' blocking Function hands the operation name and an ordered argument array to Invoke and casts the
' first result to DataSet or Boolean. The async path goes through InvokeAsync with a completion
' delegate that is created on first use and then kept in a per-operation field on the proxy. When
' the reply arrives, the matching On...OperationCompleted method wraps the generic
' InvokeCompletedEventArgs in an operation-specific argument object and raises that operation's
' public Completed event.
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
        ''' Completion target for the GetWorkFlowForecast async call. InvokeAsync passes the outcome
        ''' boxed as Object, so the parameter is untyped and has to be cast before use.
        ''' </summary>
        Private Sub OnGetWorkFlowForecastOperationCompleted(ByVal arg As Object)
            ' GetWorkFlowForecastCompletedEvent is the hidden delegate field VB generates for the
            ' event, and it is Nothing while no handler is attached. This test avoids building an
            ' argument object that nobody would receive.
            If (Not (Me.GetWorkFlowForecastCompletedEvent) Is Nothing) Then
                ' The cast relies on InvokeAsync giving this callback an InvokeCompletedEventArgs.
                ' Any other argument type would throw InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded unchanged, so a handler
                ' has to check Error and Cancelled itself before reading the reply.
                RaiseEvent GetWorkFlowForecastCompleted(Me, New GetWorkFlowForecastCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetEmailNotifications", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmailNotifications(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Invoke looks up the proxy method named by this string, serializes the array as that
            ' method's parameters in the same order, and posts it with the action from the
            ' attribute above. It then blocks until the reply is parsed. The string must stay
            ' equal to the Function name, and the array must match its parameter list in count and
            ' order. A SOAP fault from the server surfaces as an exception thrown here, not as a
            ' return value.
            Dim results() As Object = Me.Invoke("GetEmailNotifications", New Object() {sak, site})
            ' Element 0 of the returned array is the operation's return value, and this signature
            ' has no ByRef outputs that would fill later elements. A Nothing element casts to
            ' Nothing without throwing, so callers should test the DataSet before use.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEmailNotificationsAsync(ByVal sak As String, ByVal site As String)
            ' Passing Nothing as userState means a handler cannot tell this call apart from other
            ' pending calls of the same operation.
            Me.GetEmailNotificationsAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEmailNotificationsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate is built on the first async call and reused by every later call on this
            ' proxy, so repeated calls do not allocate a new callback.
            If (Me.GetEmailNotificationsOperationCompleted Is Nothing) Then
                ' Binding to the private handler sends completion through the event-raising code
                ' below rather than straight to the caller.
                Me.GetEmailNotificationsOperationCompleted = AddressOf Me.OnGetEmailNotificationsOperationCompleted
            End If
            ' InvokeAsync returns at once. The reply is later posted to the callback through the
            ' synchronization context captured when this line runs, so a call started on a UI
            ' thread completes on that thread. userState comes back in the event arguments and can
            ' be passed to CancelAsync to cancel this particular call.
            Me.InvokeAsync("GetEmailNotifications", New Object() {sak, site}, Me.GetEmailNotificationsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEmailNotificationsOperationCompleted(ByVal arg As Object)
            ' The same subscriber test as the other handlers: with no handler on
            ' GetEmailNotificationsCompleted, the finished call, including any error it carries,
            ' is dropped.
            If (Not (Me.GetEmailNotificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The raw Results array, not a cast DataSet, is what the event argument receives,
                ' so a failed call does not throw at this point.
                RaiseEvent GetEmailNotificationsCompleted(Me, New GetEmailNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetEmailNotificationRecord", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmailNotificationRecord(ByVal sak As String, ByVal rguid As String) As System.Data.DataSet
            ' sak and rguid are sent in that order as the two wrapped parameters of
            ' GetEmailNotificationRecord.
            Dim results() As Object = Me.Invoke("GetEmailNotificationRecord", New Object() {sak, rguid})
            ' The result is cast the same way as in GetEmailNotifications: an empty element
            ' becomes Nothing, and a server fault has already been thrown by Invoke.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEmailNotificationRecordAsync(ByVal sak As String, ByVal rguid As String)
            ' Forwards to the full overload with no userState.
            Me.GetEmailNotificationRecordAsync(sak, rguid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEmailNotificationRecordAsync(ByVal sak As String, ByVal rguid As String, ByVal userState As Object)
            ' Lazy creation of the GetEmailNotificationRecord callback, shared by later calls of
            ' this operation.
            If (Me.GetEmailNotificationRecordOperationCompleted Is Nothing) Then
                Me.GetEmailNotificationRecordOperationCompleted = AddressOf Me.OnGetEmailNotificationRecordOperationCompleted
            End If
            ' The argument array here must stay in step with the one in the blocking Function,
            ' because both target the same server parameters by position.
            Me.InvokeAsync("GetEmailNotificationRecord", New Object() {sak, rguid}, Me.GetEmailNotificationRecordOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEmailNotificationRecordOperationCompleted(ByVal arg As Object)
            ' No handler attached means no event argument is built and the reply is discarded.
            If (Not (Me.GetEmailNotificationRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error and Cancelled travel beside the results, so async failures appear here
                ' instead of being thrown to the caller.
                RaiseEvent GetEmailNotificationRecordCompleted(Me, New GetEmailNotificationRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AppendNotificationAddress", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendNotificationAddress(ByVal sak As String, ByVal Site As String, ByVal NotifyGuid As String, ByVal Source As String, ByVal Destination As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Seven strings are sent by position. Swapping Source and Destination in this array
            ' but not in the signature would send each value under the other's parameter name
            ' without any compile error, since both are String.
            Dim results() As Object = Me.Invoke("AppendNotificationAddress", New Object() {sak, Site, NotifyGuid, Source, Destination, usr, url})
            ' Under VB conversion rules a Nothing element converts to False, so an empty reply
            ' looks the same as a False answer from the service.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AppendNotificationAddressAsync(ByVal sak As String, ByVal Site As String, ByVal NotifyGuid As String, ByVal Source As String, ByVal Destination As String, ByVal usr As String, ByVal url As String)
            ' Short form that forwards all seven values plus a Nothing userState to the full
            ' overload.
            Me.AppendNotificationAddressAsync(sak, Site, NotifyGuid, Source, Destination, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AppendNotificationAddressAsync(ByVal sak As String, ByVal Site As String, ByVal NotifyGuid As String, ByVal Source As String, ByVal Destination As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The AppendNotificationAddress callback is created once and then reused.
            If (Me.AppendNotificationAddressOperationCompleted Is Nothing) Then
                Me.AppendNotificationAddressOperationCompleted = AddressOf Me.OnAppendNotificationAddressOperationCompleted
            End If
            ' This call completes later in OnAppendNotificationAddressOperationCompleted through
            ' the cached delegate.
            Me.InvokeAsync("AppendNotificationAddress", New Object() {sak, Site, NotifyGuid, Source, Destination, usr, url}, Me.AppendNotificationAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnAppendNotificationAddressOperationCompleted(ByVal arg As Object)
            ' Without a handler on AppendNotificationAddressCompleted, the Boolean outcome and any
            ' error are silently dropped.
            If (Not (Me.AppendNotificationAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The boxed Boolean stays inside invokeArgs.Results. Unwrapping it is left to the
                ' event argument type.
                RaiseEvent AppendNotificationAddressCompleted(Me, New AppendNotificationAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DeleteNotificationAddress", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteNotificationAddress(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Five values are sent, with RGUID third, after sak and Site, and the usr and url
            ' strings last.
            Dim results() As Object = Me.Invoke("DeleteNotificationAddress", New Object() {sak, Site, RGUID, usr, url})
            ' A transport or SOAP failure raises an exception from Invoke, so a returned False is
            ' the service's own answer or an empty reply.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteNotificationAddressAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            ' Delegates with a Nothing userState.
            Me.DeleteNotificationAddressAsync(sak, Site, RGUID, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteNotificationAddressAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The callback for DeleteNotificationAddress is cached after its first use.
            If (Me.DeleteNotificationAddressOperationCompleted Is Nothing) Then
                Me.DeleteNotificationAddressOperationCompleted = AddressOf Me.OnDeleteNotificationAddressOperationCompleted
            End If
            ' The array order repeats the blocking Function's order exactly, which keeps the sync
            ' and async calls equivalent on the wire.
            Me.InvokeAsync("DeleteNotificationAddress", New Object() {sak, Site, RGUID, usr, url}, Me.DeleteNotificationAddressOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteNotificationAddressOperationCompleted(ByVal arg As Object)
            ' Raising is skipped entirely when no handler listens for
            ' DeleteNotificationAddressCompleted.
            If (Not (Me.DeleteNotificationAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteNotificationAddressCompleted(Me, New DeleteNotificationAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetTransactionLogForSite", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionLogForSite(ByVal sak As String, ByVal site As String, ByVal service As String) As System.Data.DataSet
            ' Three strings are sent: sak, site and service, in that order.
            Dim results() As Object = Me.Invoke("GetTransactionLogForSite", New Object() {sak, site, service})
            ' The reply's DataSet is returned as parsed. An empty element gives Nothing rather
            ' than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetTransactionLogForSiteAsync(ByVal sak As String, ByVal site As String, ByVal service As String)
            ' Uses Nothing as userState, so concurrent log requests are indistinguishable in the
            ' completed event.
            Me.GetTransactionLogForSiteAsync(sak, site, service, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetTransactionLogForSiteAsync(ByVal sak As String, ByVal site As String, ByVal service As String, ByVal userState As Object)
            ' The callback is created only if the field is still Nothing.
            If (Me.GetTransactionLogForSiteOperationCompleted Is Nothing) Then
                Me.GetTransactionLogForSiteOperationCompleted = AddressOf Me.OnGetTransactionLogForSiteOperationCompleted
            End If
            ' Passing a distinct userState per call lets a handler match each returned log to the
            ' request that asked for it.
            Me.InvokeAsync("GetTransactionLogForSite", New Object() {sak, site, service}, Me.GetTransactionLogForSiteOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetTransactionLogForSiteOperationCompleted(ByVal arg As Object)
            ' Same subscriber test as the other handlers; with none attached, the returned DataSet
            ' is discarded.
            If (Not (Me.GetTransactionLogForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTransactionLogForSiteCompleted(Me, New GetTransactionLogForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetSiteJobHeadersByJobtype", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobHeadersByJobtype(ByVal sak As String, ByVal Site As String, ByVal JobType As String) As System.Data.DataSet
            ' Site and JobType follow sak in the order the service expects.
            Dim results() As Object = Me.Invoke("GetSiteJobHeadersByJobtype", New Object() {sak, Site, JobType})
            ' Cast of element 0, with the same Nothing behaviour as the other DataSet calls.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobHeadersByJobtypeAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String)
            ' Short overload without userState.
            Me.GetSiteJobHeadersByJobtypeAsync(sak, Site, JobType, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetSiteJobHeadersByJobtypeAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal userState As Object)
            ' The GetSiteJobHeadersByJobtype callback is cached on first use.
            If (Me.GetSiteJobHeadersByJobtypeOperationCompleted Is Nothing) Then
                Me.GetSiteJobHeadersByJobtypeOperationCompleted = AddressOf Me.OnGetSiteJobHeadersByJobtypeOperationCompleted
            End If
            ' Returns immediately. The outcome arrives through
            ' OnGetSiteJobHeadersByJobtypeOperationCompleted.
            Me.InvokeAsync("GetSiteJobHeadersByJobtype", New Object() {sak, Site, JobType}, Me.GetSiteJobHeadersByJobtypeOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetSiteJobHeadersByJobtypeOperationCompleted(ByVal arg As Object)
            ' With no subscriber, no event argument object is created.
            If (Not (Me.GetSiteJobHeadersByJobtypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteJobHeadersByJobtypeCompleted(Me, New GetSiteJobHeadersByJobtypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetEmailNotification", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmailNotification(ByVal sak As String, ByVal trans_row As String, ByVal trans_type As String) As System.Data.DataSet
            ' trans_row and trans_type are passed through as strings. Any conversion of them is
            ' left to the service.
            Dim results() As Object = Me.Invoke("GetEmailNotification", New Object() {sak, trans_row, trans_type})
            ' Returns the parsed DataSet, or Nothing for an empty element.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetEmailNotificationAsync(ByVal sak As String, ByVal trans_row As String, ByVal trans_type As String)
            ' Forwards with a Nothing userState.
            Me.GetEmailNotificationAsync(sak, trans_row, trans_type, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetEmailNotificationAsync(ByVal sak As String, ByVal trans_row As String, ByVal trans_type As String, ByVal userState As Object)
            ' The GetEmailNotification callback field is filled on the first async call only.
            If (Me.GetEmailNotificationOperationCompleted Is Nothing) Then
                Me.GetEmailNotificationOperationCompleted = AddressOf Me.OnGetEmailNotificationOperationCompleted
            End If
            ' Uses the same three-value order as the blocking Function above.
            Me.InvokeAsync("GetEmailNotification", New Object() {sak, trans_row, trans_type}, Me.GetEmailNotificationOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetEmailNotificationOperationCompleted(ByVal arg As Object)
            ' Skips raising when GetEmailNotificationCompleted has no handler.
            If (Not (Me.GetEmailNotificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEmailNotificationCompleted(Me, New GetEmailNotificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DropTransaction", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DropTransaction(ByVal sak As String, ByVal rowid As String) As Boolean
            ' Two values are sent: sak and rowid.
            Dim results() As Object = Me.Invoke("DropTransaction", New Object() {sak, rowid})
            ' The Boolean is whatever the service reported. Failures come back as exceptions from
            ' Invoke, not as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DropTransactionAsync(ByVal sak As String, ByVal rowid As String)
            ' Short overload passing Nothing as userState.
            Me.DropTransactionAsync(sak, rowid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DropTransactionAsync(ByVal sak As String, ByVal rowid As String, ByVal userState As Object)
            ' The DropTransaction callback is created once and kept.
            If (Me.DropTransactionOperationCompleted Is Nothing) Then
                Me.DropTransactionOperationCompleted = AddressOf Me.OnDropTransactionOperationCompleted
            End If
            ' Completion is routed to OnDropTransactionOperationCompleted on the captured
            ' synchronization context.
            Me.InvokeAsync("DropTransaction", New Object() {sak, rowid}, Me.DropTransactionOperationCompleted, userState)
        End Sub
        
        Private Sub OnDropTransactionOperationCompleted(ByVal arg As Object)
            ' The DropTransaction outcome is dropped when nothing listens.
            If (Not (Me.DropTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DropTransactionCompleted(Me, New DropTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DeleteNotification", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteNotification(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Sends the same five-value shape as DeleteNotificationAddress but names a different
            ' server operation, so the two must not be swapped by editing only the string.
            Dim results() As Object = Me.Invoke("DeleteNotification", New Object() {sak, Site, RGUID, usr, url})
            ' False here is the service's answer; errors are thrown by Invoke instead.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteNotificationAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            ' Forwards with no userState.
            Me.DeleteNotificationAsync(sak, Site, RGUID, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteNotificationAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The DeleteNotification callback is cached after first use.
            If (Me.DeleteNotificationOperationCompleted Is Nothing) Then
                Me.DeleteNotificationOperationCompleted = AddressOf Me.OnDeleteNotificationOperationCompleted
            End If
            ' The operation name string must match the blocking Function's name, or Invoke's
            ' lookup fails.
            Me.InvokeAsync("DeleteNotification", New Object() {sak, Site, RGUID, usr, url}, Me.DeleteNotificationOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteNotificationOperationCompleted(ByVal arg As Object)
            ' Raising is skipped while DeleteNotificationCompleted has no handler.
            If (Not (Me.DeleteNotificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteNotificationCompleted(Me, New DeleteNotificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetFirmUserAutoFill", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFirmUserAutoFill(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' sak and site are the only arguments for GetFirmUserAutoFill.
            Dim results() As Object = Me.Invoke("GetFirmUserAutoFill", New Object() {sak, site})
            ' Cast of the returned DataSet, with Nothing passed through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFirmUserAutoFillAsync(ByVal sak As String, ByVal site As String)
            ' Short overload with a Nothing userState.
            Me.GetFirmUserAutoFillAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFirmUserAutoFillAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The GetFirmUserAutoFill callback is cached on first use.
            If (Me.GetFirmUserAutoFillOperationCompleted Is Nothing) Then
                Me.GetFirmUserAutoFillOperationCompleted = AddressOf Me.OnGetFirmUserAutoFillOperationCompleted
            End If
            ' Returns immediately; the DataSet arrives later in the completed event.
            Me.InvokeAsync("GetFirmUserAutoFill", New Object() {sak, site}, Me.GetFirmUserAutoFillOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFirmUserAutoFillOperationCompleted(ByVal arg As Object)
            ' No subscriber means no event argument is built.
            If (Not (Me.GetFirmUserAutoFillCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFirmUserAutoFillCompleted(Me, New GetFirmUserAutoFillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetFirmUserAutoFillColumns", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFirmUserAutoFillColumns(ByVal sak As String, ByVal datasource As String) As System.Data.DataSet
            ' The second argument is datasource rather than a site, unlike the neighbouring
            ' auto-fill calls.
            Dim results() As Object = Me.Invoke("GetFirmUserAutoFillColumns", New Object() {sak, datasource})
            ' Returns the parsed DataSet or Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetFirmUserAutoFillColumnsAsync(ByVal sak As String, ByVal datasource As String)
            ' Forwards with a Nothing userState.
            Me.GetFirmUserAutoFillColumnsAsync(sak, datasource, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetFirmUserAutoFillColumnsAsync(ByVal sak As String, ByVal datasource As String, ByVal userState As Object)
            ' The GetFirmUserAutoFillColumns callback is created once and reused.
            If (Me.GetFirmUserAutoFillColumnsOperationCompleted Is Nothing) Then
                Me.GetFirmUserAutoFillColumnsOperationCompleted = AddressOf Me.OnGetFirmUserAutoFillColumnsOperationCompleted
            End If
            ' Sends the same two values in the same order as the blocking Function.
            Me.InvokeAsync("GetFirmUserAutoFillColumns", New Object() {sak, datasource}, Me.GetFirmUserAutoFillColumnsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetFirmUserAutoFillColumnsOperationCompleted(ByVal arg As Object)
            ' Nothing is raised while GetFirmUserAutoFillColumnsCompleted has no handler.
            If (Not (Me.GetFirmUserAutoFillColumnsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFirmUserAutoFillColumnsCompleted(Me, New GetFirmUserAutoFillColumnsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AppendSiteFirmUserAutoFill", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendSiteFirmUserAutoFill(ByVal sak As String, ByVal Site As String, ByVal DataSource As String, ByVal Source As String, ByVal Target As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Seven strings are sent by position. DataSource, Source and Target are all String, so
            ' the compiler cannot catch a reordering.
            Dim results() As Object = Me.Invoke("AppendSiteFirmUserAutoFill", New Object() {sak, Site, DataSource, Source, Target, usr, url})
            ' A Nothing element would convert to False under VB rules, the same as in
            ' AppendNotificationAddress.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub AppendSiteFirmUserAutoFillAsync(ByVal sak As String, ByVal Site As String, ByVal DataSource As String, ByVal Source As String, ByVal Target As String, ByVal usr As String, ByVal url As String)
            ' Short overload forwarding all seven values with no userState.
            Me.AppendSiteFirmUserAutoFillAsync(sak, Site, DataSource, Source, Target, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub AppendSiteFirmUserAutoFillAsync(ByVal sak As String, ByVal Site As String, ByVal DataSource As String, ByVal Source As String, ByVal Target As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The AppendSiteFirmUserAutoFill callback is created only when the field is still
            ' Nothing.
            If (Me.AppendSiteFirmUserAutoFillOperationCompleted Is Nothing) Then
                Me.AppendSiteFirmUserAutoFillOperationCompleted = AddressOf Me.OnAppendSiteFirmUserAutoFillOperationCompleted
            End If
            ' Completion is delivered to OnAppendSiteFirmUserAutoFillOperationCompleted via the
            ' cached delegate.
            Me.InvokeAsync("AppendSiteFirmUserAutoFill", New Object() {sak, Site, DataSource, Source, Target, usr, url}, Me.AppendSiteFirmUserAutoFillOperationCompleted, userState)
        End Sub
        
        Private Sub OnAppendSiteFirmUserAutoFillOperationCompleted(ByVal arg As Object)
            ' With no handler attached, the Boolean result and any error are discarded.
            If (Not (Me.AppendSiteFirmUserAutoFillCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AppendSiteFirmUserAutoFillCompleted(Me, New AppendSiteFirmUserAutoFillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DeleteSiteFirmUserAutoFill", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteSiteFirmUserAutoFill(ByVal sak As String, ByVal Site As String, ByVal Rguid As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Five values are sent, with Rguid third; this mirrors the shape of the other Delete
            ' operations.
            Dim results() As Object = Me.Invoke("DeleteSiteFirmUserAutoFill", New Object() {sak, Site, Rguid, usr, url})
            ' Returns the service's Boolean; failures are thrown by Invoke rather than reported as
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteSiteFirmUserAutoFillAsync(ByVal sak As String, ByVal Site As String, ByVal Rguid As String, ByVal usr As String, ByVal url As String)
            ' Passes Nothing as userState to the full async overload of
            ' DeleteSiteFirmUserAutoFill, so its completion cannot be told apart from other
            ' pending calls of that operation.
            Me.DeleteSiteFirmUserAutoFillAsync(sak, Site, Rguid, usr, url, Nothing)
        End Sub
        
    End Class
    
End Namespace
