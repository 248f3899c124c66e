' Wraps a set of remote SOAP operations of one web service as methods on a client proxy: email
' notification lookups and edits, transaction logs, job headers, workflow forecasts and firm user
' auto-fill settings. Every operation here has the same shape. A synchronous method calls the base
' class Invoke and casts the first result. An Async pair caches a completion delegate on first use
' and calls InvokeAsync. A private handler wraps the base InvokeCompletedEventArgs in an
' operation-specific event args object and raises the matching Completed event. The cached
' delegate fields and the events belong to the proxy instance and are shared by every call made
' through it.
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
        ''' Completion handler for the asynchronous GetStaffForNext24Hours call. The base class
        ''' calls it with its argument typed as Object once the response or failure has arrived.
        ''' </summary>
        Private Sub OnGetStaffForNext24HoursOperationCompleted(ByVal arg As Object)
            ' Not applies to the whole Is test, so this reads "if the event's backing delegate is
            ' not Nothing". VB names that field by appending Event to the event name. With no
            ' subscriber the outcome is dropped without notice, including any error.
            If (Not (Me.GetStaffForNext24HoursCompletedEvent) Is Nothing) Then
                ' The base protocol hands this callback an InvokeCompletedEventArgs, so the cast
                ' holds for any call started through InvokeAsync with this delegate.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error carries a SOAP fault or transport failure instead of an exception reaching
                ' the caller. UserState is whatever object was passed to the Async overload, so a
                ' handler can tell concurrent calls apart.
                RaiseEvent GetStaffForNext24HoursCompleted(Me, New GetStaffForNext24HoursCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first argument becomes the SOAPAction header. Literal use with Wrapped style sends
        ''' the parameters as child elements of a wrapper element named after the operation, in the
        ''' request namespace. Those elements take their names and order from this signature, so
        ''' renaming or reordering a parameter changes the message the server sees.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetWorkFlowForecast", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetWorkFlowForecast(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Invoke finds this method by the name given, reads its attribute and parameter list,
            ' and serializes the array against them. The string must therefore equal the method
            ' name exactly, and the array must follow signature order. The call blocks until the
            ' reply arrives, and a SOAP fault is thrown here as an exception.
            Dim results() As Object = Me.Invoke("GetWorkFlowForecast", New Object() {sak, site})
            ' The results array holds the deserialized return value first. A reply whose return
            ' element is missing or nil yields Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Convenience overload: it passes Nothing as userState, so the completion event's
        ''' UserState is Nothing and cannot be used to match the reply to this call.
        ''' </summary>
        Public Overloads Sub GetWorkFlowForecastAsync(ByVal sak As String, ByVal site As String)
            Me.GetWorkFlowForecastAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the request and returns at once. The outcome arrives later through
        ''' GetWorkFlowForecastCompleted, or an error surfaces in that event's Error property
        ''' instead of being thrown.
        ''' </summary>
        Public Overloads Sub GetWorkFlowForecastAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' The delegate is created once per proxy instance and reused for every later
            ' GetWorkFlowForecast async call, so concurrent calls share one callback and are told
            ' apart only by userState.
            If (Me.GetWorkFlowForecastOperationCompleted Is Nothing) Then
                Me.GetWorkFlowForecastOperationCompleted = AddressOf Me.OnGetWorkFlowForecastOperationCompleted
            End If
            ' Uses the same operation name and argument order as the synchronous method, because
            ' the base class reads the SOAP metadata from that method.
            Me.InvokeAsync("GetWorkFlowForecast", New Object() {sak, site}, Me.GetWorkFlowForecastOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when an asynchronous GetWorkFlowForecast call finishes and forwards the result to
        ''' subscribers of the matching Completed event.
        ''' </summary>
        Private Sub OnGetWorkFlowForecastOperationCompleted(ByVal arg As Object)
            ' Skips the wrap-and-raise when nothing is subscribed, so the forecast DataSet or
            ' error of that call is discarded.
            If (Not (Me.GetWorkFlowForecastCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetWorkFlowForecastCompleted(Me, New GetWorkFlowForecastCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Request and response use the same namespace as every other operation in this class. Only
        ''' the action name and wrapper element differ.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetEmailNotifications", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmailNotifications(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Sends sak and site as two wrapped elements, for example {"k", "S1"} produces sak = k
            ' and site = S1 under a GetEmailNotifications element.
            Dim results() As Object = Me.Invoke("GetEmailNotifications", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Same call with no userState, so UserState is Nothing when the event fires.
        ''' </summary>
        Public Overloads Sub GetEmailNotificationsAsync(ByVal sak As String, ByVal site As String)
            Me.GetEmailNotificationsAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetEmailNotificationsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Caches the completion delegate on first use. Each operation has its own field, so
            ' the async calls of different operations never share a callback.
            If (Me.GetEmailNotificationsOperationCompleted Is Nothing) Then
                Me.GetEmailNotificationsOperationCompleted = AddressOf Me.OnGetEmailNotificationsOperationCompleted
            End If
            Me.InvokeAsync("GetEmailNotifications", New Object() {sak, site}, Me.GetEmailNotificationsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Wraps the base completion data in GetEmailNotificationsCompletedEventArgs and raises
        ''' GetEmailNotificationsCompleted, keeping the order Results, Error, Cancelled, UserState.
        ''' </summary>
        Private Sub OnGetEmailNotificationsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEmailNotificationsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEmailNotificationsCompleted(Me, New GetEmailNotificationsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Unlike the site-scoped lookups, this operation takes rguid as its second parameter, so
        ''' it travels in an element named rguid.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetEmailNotificationRecord", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmailNotificationRecord(ByVal sak As String, ByVal rguid As String) As System.Data.DataSet
            ' Array order follows the signature: sak first, then rguid. Swapping them would send
            ' each value under the other element name.
            Dim results() As Object = Me.Invoke("GetEmailNotificationRecord", New Object() {sak, rguid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetEmailNotificationRecordAsync(ByVal sak As String, ByVal rguid As String)
            Me.GetEmailNotificationRecordAsync(sak, rguid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the record lookup's delegate once per instance and starts the call without
        ''' blocking.
        ''' </summary>
        Public Overloads Sub GetEmailNotificationRecordAsync(ByVal sak As String, ByVal rguid As String, ByVal userState As Object)
            If (Me.GetEmailNotificationRecordOperationCompleted Is Nothing) Then
                Me.GetEmailNotificationRecordOperationCompleted = AddressOf Me.OnGetEmailNotificationRecordOperationCompleted
            End If
            Me.InvokeAsync("GetEmailNotificationRecord", New Object() {sak, rguid}, Me.GetEmailNotificationRecordOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetEmailNotificationRecordCompleted only when a handler is attached. Otherwise
        ''' the fetched record is dropped.
        ''' </summary>
        Private Sub OnGetEmailNotificationRecordOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEmailNotificationRecordCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEmailNotificationRecordCompleted(Me, New GetEmailNotificationRecordCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven wrapped elements are sent in declaration order. Parameter names such as Site and
        ''' NotifyGuid are capitalized and serialize with that exact spelling.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AppendNotificationAddress", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendNotificationAddress(ByVal sak As String, ByVal Site As String, ByVal NotifyGuid As String, ByVal Source As String, ByVal Destination As String, ByVal usr As String, ByVal url As String) As Boolean
            ' For example AppendNotificationAddress("k", "S1", "g", "a", "b", "u", "l") builds
            ' {"k", "S1", "g", "a", "b", "u", "l"}. Placing Destination before Source in the array
            ' would exchange the two values on the wire.
            Dim results() As Object = Me.Invoke("AppendNotificationAddress", New Object() {sak, Site, NotifyGuid, Source, Destination, usr, url})
            ' CType of Nothing to Boolean gives False, so a reply without a return value cannot be
            ' told apart from an explicit False from the server.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Forwards all seven arguments unchanged and adds Nothing as userState.
        ''' </summary>
        Public Overloads Sub AppendNotificationAddressAsync(ByVal sak As String, ByVal Site As String, ByVal NotifyGuid As String, ByVal Source As String, ByVal Destination As String, ByVal usr As String, ByVal url As String)
            Me.AppendNotificationAddressAsync(sak, Site, NotifyGuid, Source, Destination, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub AppendNotificationAddressAsync(ByVal sak As String, ByVal Site As String, ByVal NotifyGuid As String, ByVal Source As String, ByVal Destination As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The delegate is created on the first async append and reused afterwards for the
            ' lifetime of the proxy.
            If (Me.AppendNotificationAddressOperationCompleted Is Nothing) Then
                Me.AppendNotificationAddressOperationCompleted = AddressOf Me.OnAppendNotificationAddressOperationCompleted
            End If
            Me.InvokeAsync("AppendNotificationAddress", New Object() {sak, Site, NotifyGuid, Source, Destination, usr, url}, Me.AppendNotificationAddressOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The Boolean outcome reaches handlers through
        ''' AppendNotificationAddressCompletedEventArgs. If the call failed, Error is set and the
        ''' Results array carries no usable value.
        ''' </summary>
        Private Sub OnAppendNotificationAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.AppendNotificationAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent AppendNotificationAddressCompleted(Me, New AppendNotificationAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes the same five parameters as DeleteNotification below but posts a different action,
        ''' so the action string decides which record type the server acts on.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DeleteNotificationAddress", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteNotificationAddress(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' The operation name passed here must be DeleteNotificationAddress. Reusing the
            ' DeleteNotification string would route the same arguments to the other operation.
            Dim results() As Object = Me.Invoke("DeleteNotificationAddress", New Object() {sak, Site, RGUID, usr, url})
            ' A missing return value is read as False, the same as a refused delete.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub DeleteNotificationAddressAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            Me.DeleteNotificationAddressAsync(sak, Site, RGUID, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub DeleteNotificationAddressAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' Lazily binds the completion handler, and the same delegate then serves every later
            ' call on this instance.
            If (Me.DeleteNotificationAddressOperationCompleted Is Nothing) Then
                Me.DeleteNotificationAddressOperationCompleted = AddressOf Me.OnDeleteNotificationAddressOperationCompleted
            End If
            Me.InvokeAsync("DeleteNotificationAddress", New Object() {sak, Site, RGUID, usr, url}, Me.DeleteNotificationAddressOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the delete outcome through DeleteNotificationAddressCompleted when a handler is
        ''' attached.
        ''' </summary>
        Private Sub OnDeleteNotificationAddressOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteNotificationAddressCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteNotificationAddressCompleted(Me, New DeleteNotificationAddressCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Adds a third parameter named service, which is serialized as its own element after sak
        ''' and site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetTransactionLogForSite", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetTransactionLogForSite(ByVal sak As String, ByVal site As String, ByVal service As String) As System.Data.DataSet
            ' The three values go out in signature order, for example {"k", "S1", "svc"}.
            Dim results() As Object = Me.Invoke("GetTransactionLogForSite", New Object() {sak, site, service})
            ' A nil or absent return element gives Nothing rather than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetTransactionLogForSiteAsync(ByVal sak As String, ByVal site As String, ByVal service As String)
            Me.GetTransactionLogForSiteAsync(sak, site, service, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the log query without blocking, and the DataSet arrives later through
        ''' GetTransactionLogForSiteCompleted.
        ''' </summary>
        Public Overloads Sub GetTransactionLogForSiteAsync(ByVal sak As String, ByVal site As String, ByVal service As String, ByVal userState As Object)
            If (Me.GetTransactionLogForSiteOperationCompleted Is Nothing) Then
                Me.GetTransactionLogForSiteOperationCompleted = AddressOf Me.OnGetTransactionLogForSiteOperationCompleted
            End If
            Me.InvokeAsync("GetTransactionLogForSite", New Object() {sak, site, service}, Me.GetTransactionLogForSiteOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' The base completion data is copied unchanged into
        ''' GetTransactionLogForSiteCompletedEventArgs before the event is raised.
        ''' </summary>
        Private Sub OnGetTransactionLogForSiteOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetTransactionLogForSiteCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetTransactionLogForSiteCompleted(Me, New GetTransactionLogForSiteCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The operation name spells Jobtype with a lower-case t while the JobType parameter uses a
        ''' capital T. Both spellings reach the wire as written.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetSiteJobHeadersByJobtype", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetSiteJobHeadersByJobtype(ByVal sak As String, ByVal Site As String, ByVal JobType As String) As System.Data.DataSet
            ' The string here must match the method name exactly, including the lower-case t, or
            ' the base class cannot find the method's SOAP metadata.
            Dim results() As Object = Me.Invoke("GetSiteJobHeadersByJobtype", New Object() {sak, Site, JobType})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetSiteJobHeadersByJobtypeAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String)
            Me.GetSiteJobHeadersByJobtypeAsync(sak, Site, JobType, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the delegate once and posts the same three arguments as the synchronous call.
        ''' </summary>
        Public Overloads Sub GetSiteJobHeadersByJobtypeAsync(ByVal sak As String, ByVal Site As String, ByVal JobType As String, ByVal userState As Object)
            If (Me.GetSiteJobHeadersByJobtypeOperationCompleted Is Nothing) Then
                Me.GetSiteJobHeadersByJobtypeOperationCompleted = AddressOf Me.OnGetSiteJobHeadersByJobtypeOperationCompleted
            End If
            Me.InvokeAsync("GetSiteJobHeadersByJobtype", New Object() {sak, Site, JobType}, Me.GetSiteJobHeadersByJobtypeOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetSiteJobHeadersByJobtypeCompleted only when the event has a subscriber.
        ''' </summary>
        Private Sub OnGetSiteJobHeadersByJobtypeOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetSiteJobHeadersByJobtypeCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetSiteJobHeadersByJobtypeCompleted(Me, New GetSiteJobHeadersByJobtypeCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' This lookup takes trans_row and trans_type instead of a site, so the element names on
        ''' the wire are trans_row and trans_type.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetEmailNotification", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetEmailNotification(ByVal sak As String, ByVal trans_row As String, ByVal trans_type As String) As System.Data.DataSet
            ' The order must stay sak, trans_row, trans_type to match the signature the base class
            ' serializes against.
            Dim results() As Object = Me.Invoke("GetEmailNotification", New Object() {sak, trans_row, trans_type})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetEmailNotificationAsync(ByVal sak As String, ByVal trans_row As String, ByVal trans_type As String)
            Me.GetEmailNotificationAsync(sak, trans_row, trans_type, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts the single-notification lookup without blocking, caching its completion delegate
        ''' on first use.
        ''' </summary>
        Public Overloads Sub GetEmailNotificationAsync(ByVal sak As String, ByVal trans_row As String, ByVal trans_type As String, ByVal userState As Object)
            If (Me.GetEmailNotificationOperationCompleted Is Nothing) Then
                Me.GetEmailNotificationOperationCompleted = AddressOf Me.OnGetEmailNotificationOperationCompleted
            End If
            Me.InvokeAsync("GetEmailNotification", New Object() {sak, trans_row, trans_type}, Me.GetEmailNotificationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the looked-up notification DataSet, or the error, to
        ''' GetEmailNotificationCompleted subscribers.
        ''' </summary>
        Private Sub OnGetEmailNotificationOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetEmailNotificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetEmailNotificationCompleted(Me, New GetEmailNotificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes only sak and rowid, so the request carries two elements under a DropTransaction
        ''' wrapper.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DropTransaction", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DropTransaction(ByVal sak As String, ByVal rowid As String) As Boolean
            ' The call blocks until the server answers, and a fault is thrown to the caller
            ' instead of being returned as False.
            Dim results() As Object = Me.Invoke("DropTransaction", New Object() {sak, rowid})
            ' Nothing converts to False here, so an empty reply reads the same as a rejected drop.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DropTransactionAsync(ByVal sak As String, ByVal rowid As String)
            Me.DropTransactionAsync(sak, rowid, Nothing)
        End Sub
        
        ''' <summary>
        ''' The async form reports faults through the Completed event's Error property rather than
        ''' throwing.
        ''' </summary>
        Public Overloads Sub DropTransactionAsync(ByVal sak As String, ByVal rowid As String, ByVal userState As Object)
            If (Me.DropTransactionOperationCompleted Is Nothing) Then
                Me.DropTransactionOperationCompleted = AddressOf Me.OnDropTransactionOperationCompleted
            End If
            Me.InvokeAsync("DropTransaction", New Object() {sak, rowid}, Me.DropTransactionOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises DropTransactionCompleted only when something is subscribed, so unobserved drops
        ''' finish without notice.
        ''' </summary>
        Private Sub OnDropTransactionOperationCompleted(ByVal arg As Object)
            If (Not (Me.DropTransactionCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DropTransactionCompleted(Me, New DropTransactionCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same parameter list as DeleteNotificationAddress, but a different SOAPAction and wrapper
        ''' element.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/DeleteNotification", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteNotification(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Sends sak, Site, RGUID, usr and url in that order, for example {"k", "S1", "r", "u",
            ' "l"}.
            Dim results() As Object = Me.Invoke("DeleteNotification", New Object() {sak, Site, RGUID, usr, url})
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteNotificationAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String)
            Me.DeleteNotificationAsync(sak, Site, RGUID, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Each async call shares the one cached delegate, so the userState passed in is the only
        ''' way a handler can match a completion to its request.
        ''' </summary>
        Public Overloads Sub DeleteNotificationAsync(ByVal sak As String, ByVal Site As String, ByVal RGUID As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteNotificationOperationCompleted Is Nothing) Then
                Me.DeleteNotificationOperationCompleted = AddressOf Me.OnDeleteNotificationOperationCompleted
            End If
            Me.InvokeAsync("DeleteNotification", New Object() {sak, Site, RGUID, usr, url}, Me.DeleteNotificationOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Forwards the Boolean delete outcome through DeleteNotificationCompleted when a handler
        ''' is attached.
        ''' </summary>
        Private Sub OnDeleteNotificationOperationCompleted(ByVal arg As Object)
            If (Not (Me.DeleteNotificationCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteNotificationCompleted(Me, New DeleteNotificationCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Fetches auto-fill data for a site using the same two-element request as the other
        ''' site-scoped lookups.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetFirmUserAutoFill", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFirmUserAutoFill(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' The first result element is the DataSet, and a nil reply gives Nothing.
            Dim results() As Object = Me.Invoke("GetFirmUserAutoFill", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetFirmUserAutoFillAsync(ByVal sak As String, ByVal site As String)
            Me.GetFirmUserAutoFillAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily creates the delegate and starts the call, so subsequent calls reuse the same
        ''' callback.
        ''' </summary>
        Public Overloads Sub GetFirmUserAutoFillAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetFirmUserAutoFillOperationCompleted Is Nothing) Then
                Me.GetFirmUserAutoFillOperationCompleted = AddressOf Me.OnGetFirmUserAutoFillOperationCompleted
            End If
            Me.InvokeAsync("GetFirmUserAutoFill", New Object() {sak, site}, Me.GetFirmUserAutoFillOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Copies Results, Error, Cancelled and UserState into
        ''' GetFirmUserAutoFillCompletedEventArgs before raising the event.
        ''' </summary>
        Private Sub OnGetFirmUserAutoFillOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFirmUserAutoFillCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFirmUserAutoFillCompleted(Me, New GetFirmUserAutoFillCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The second parameter is named datasource in lower case here, while
        ''' AppendSiteFirmUserAutoFill below spells it DataSource. Each spelling is what the server
        ''' receives as an element name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/GetFirmUserAutoFillColumns", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetFirmUserAutoFillColumns(ByVal sak As String, ByVal datasource As String) As System.Data.DataSet
            ' Two elements are sent, sak then datasource, matching the signature order.
            Dim results() As Object = Me.Invoke("GetFirmUserAutoFillColumns", New Object() {sak, datasource})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetFirmUserAutoFillColumnsAsync(ByVal sak As String, ByVal datasource As String)
            Me.GetFirmUserAutoFillColumnsAsync(sak, datasource, Nothing)
        End Sub
        
        ''' <summary>
        ''' Caches the column-lookup delegate once per instance and starts the non-blocking call.
        ''' </summary>
        Public Overloads Sub GetFirmUserAutoFillColumnsAsync(ByVal sak As String, ByVal datasource As String, ByVal userState As Object)
            If (Me.GetFirmUserAutoFillColumnsOperationCompleted Is Nothing) Then
                Me.GetFirmUserAutoFillColumnsOperationCompleted = AddressOf Me.OnGetFirmUserAutoFillColumnsOperationCompleted
            End If
            Me.InvokeAsync("GetFirmUserAutoFillColumns", New Object() {sak, datasource}, Me.GetFirmUserAutoFillColumnsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises GetFirmUserAutoFillColumnsCompleted only when a handler is attached.
        ''' </summary>
        Private Sub OnGetFirmUserAutoFillColumnsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetFirmUserAutoFillColumnsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetFirmUserAutoFillColumnsCompleted(Me, New GetFirmUserAutoFillColumnsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Seven parameters are sent in declaration order, with DataSource, Source and Target in
        ''' the middle.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/WillTRACK/SymphonyWebService/AppendSiteFirmUserAutoFill", RequestNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", ResponseNamespace:="http://tempuri.org/WillTRACK/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function AppendSiteFirmUserAutoFill(ByVal sak As String, ByVal Site As String, ByVal DataSource As String, ByVal Source As String, ByVal Target As String, ByVal usr As String, ByVal url As String) As Boolean
            ' For example ("k", "S1", "ds", "a", "b", "u", "l") becomes {"k", "S1", "ds", "a",
            ' "b", "u", "l"}, and each value travels under the name of the parameter in that
            ' position.
            Dim results() As Object = Me.Invoke("AppendSiteFirmUserAutoFill", New Object() {sak, Site, DataSource, Source, Target, usr, url})
            ' A missing return value converts to False, the same as an explicit refusal.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub AppendSiteFirmUserAutoFillAsync(ByVal sak As String, ByVal Site As String, ByVal DataSource As String, ByVal Source As String, ByVal Target As String, ByVal usr As String, ByVal url As String)
            ' Forwards all seven arguments and adds Nothing as userState.
            Me.AppendSiteFirmUserAutoFillAsync(sak, Site, DataSource, Source, Target, usr, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same pattern as the other async senders: the completion delegate is bound to this
        ''' operation's handler on first use, then the request is posted.
        ''' </summary>
        Public Overloads Sub AppendSiteFirmUserAutoFillAsync(ByVal sak As String, ByVal Site As String, ByVal DataSource As String, ByVal Source As String, ByVal Target As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The field stays set after the first call, so later calls skip creating the delegate.
            If (Me.AppendSiteFirmUserAutoFillOperationCompleted Is Nothing) Then
                Me.AppendSiteFirmUserAutoFillOperationCompleted = AddressOf Me.OnAppendSiteFirmUserAutoFillOperationCompleted
            End If
            ' Posts the same argument array as the synchronous method, and the outcome arrives
            ' later through the delegate cached above.
            Me.InvokeAsync("AppendSiteFirmUserAutoFill", New Object() {sak, Site, DataSource, Source, Target, usr, url}, Me.AppendSiteFirmUserAutoFillOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
