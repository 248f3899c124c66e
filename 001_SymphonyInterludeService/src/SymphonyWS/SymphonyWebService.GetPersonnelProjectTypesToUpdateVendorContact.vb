' Client-side calls to a remote SOAP web service, written as part of a partial class that derives
' from SoapHttpClientProtocol. A blocking method tagged with SoapDocumentMethodAttribute packs its
' arguments into an object array for Invoke and casts the first returned element to the declared
' type. Async overloads start the same call through InvokeAsync and return at once, creating a
' per-operation callback field on first use. A private On...OperationCompleted handler then turns
' the framework's InvokeCompletedEventArgs into a typed Completed event. The async path depends on
' those callback fields and on the backing fields of the Completed events, all kept on the proxy
' instance.
Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' The userState passed here travels with the request and comes back unchanged as the
        ''' completion event's UserState, so a caller that starts several calls can tell their
        ''' results apart. The method returns immediately, and the result arrives only through the
        ''' GetPersonnelJobTypesCompleted event.
        ''' </summary>
        Public Overloads Sub GetPersonnelJobTypesAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            ' The callback delegate is created on first use and kept in the field, so later calls
            ' on the same proxy instance reuse it instead of building a new delegate each time.
            If (Me.GetPersonnelJobTypesOperationCompleted Is Nothing) Then
                Me.GetPersonnelJobTypesOperationCompleted = AddressOf Me.OnGetPersonnelJobTypesOperationCompleted
            End If
            ' The operation name string must match the proxy method that carries the SOAP
            ' attribute for this operation, because the base class looks up serialization metadata
            ' by that name. The array must list arguments in that method's parameter order, here
            ' sak then user.
            Me.InvokeAsync("GetPersonnelJobTypes", New Object() {sak, user}, Me.GetPersonnelJobTypesOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs through the callback handed to InvokeAsync once the reply, a fault or a
        ''' cancellation has arrived. The arg parameter is the framework's completion object, passed
        ''' in typed as Object.
        ''' </summary>
        Private Sub OnGetPersonnelJobTypesOperationCompleted(ByVal arg As Object)
            ' GetPersonnelJobTypesCompletedEvent is the backing delegate VB generates for the
            ' GetPersonnelJobTypesCompleted event. When nobody has subscribed it is Nothing, the
            ' handler returns without building event arguments, and the reply is dropped.
            If (Not (Me.GetPersonnelJobTypesCompletedEvent) Is Nothing) Then
                ' The cast is needed because the callback receives its state as Object. Results,
                ' Error, Cancelled and UserState are then handed to the typed event arguments.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A failed request does not throw at this point. The exception is carried in Error
                ' for the subscriber to inspect.
                RaiseEvent GetPersonnelJobTypesCompleted(Me, New GetPersonnelJobTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The first attribute argument is the SOAPAction sent with the request. Literal use with
        ''' Wrapped parameters means the arguments are serialized as child elements of one element
        ''' named after the operation in the request namespace, and the reply is read from the
        ''' response namespace.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPersonnelProjectTypes", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPersonnelProjectTypes(ByVal sak As String, ByVal user As String) As System.Data.DataSet
            ' Invoke blocks until the reply arrives and matches array entries to this method's
            ' parameters by position. A SOAP fault returned by the server surfaces as an exception
            ' thrown from this call.
            Dim results() As Object = Me.Invoke("GetPersonnelProjectTypes", New Object() {sak, user})
            ' Element 0 of the returned array holds the operation's return value. This operation
            ' has no ByRef parameters, so no other element is read. If element 0 is Nothing, the
            ' method returns Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This convenience overload passes Nothing as userState, leaving the caller only the
        ''' event's sender and arguments to match a result to its call.
        ''' </summary>
        Public Overloads Sub GetPersonnelProjectTypesAsync(ByVal sak As String, ByVal user As String)
            Me.GetPersonnelProjectTypesAsync(sak, user, Nothing)
        End Sub
        
        Public Overloads Sub GetPersonnelProjectTypesAsync(ByVal sak As String, ByVal user As String, ByVal userState As Object)
            If (Me.GetPersonnelProjectTypesOperationCompleted Is Nothing) Then
                Me.GetPersonnelProjectTypesOperationCompleted = AddressOf Me.OnGetPersonnelProjectTypesOperationCompleted
            End If
            ' Completion is signalled through GetPersonnelProjectTypesOperationCompleted, which in
            ' turn raises GetPersonnelProjectTypesCompleted.
            Me.InvokeAsync("GetPersonnelProjectTypes", New Object() {sak, user}, Me.GetPersonnelProjectTypesOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPersonnelProjectTypesOperationCompleted(ByVal arg As Object)
            ' With no subscriber the DataSet from the reply is discarded, so a handler must be
            ' attached to GetPersonnelProjectTypesCompleted before the reply comes back.
            If (Not (Me.GetPersonnelProjectTypesCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetPersonnelProjectTypesCompleted(Me, New GetPersonnelProjectTypesCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes three string arguments that become three child elements of the wrapped request.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetListOfReports", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetListOfReports(ByVal sak As String, ByVal site As String, ByVal role As String) As System.Data.DataSet
            ' The array order sak, site, role must mirror the parameter list. Written as {sak,
            ' role, site}, for example, the role value would be sent in the site element, because
            ' matching is by position only.
            Dim results() As Object = Me.Invoke("GetListOfReports", New Object() {sak, site, role})
            ' The reply's DataSet is taken from element 0. The method returns Nothing when that
            ' element is Nothing.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' This overload forwards with a Nothing userState.
        ''' </summary>
        Public Overloads Sub GetListOfReportsAsync(ByVal sak As String, ByVal site As String, ByVal role As String)
            Me.GetListOfReportsAsync(sak, site, role, Nothing)
        End Sub
        
        Public Overloads Sub GetListOfReportsAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal userState As Object)
            ' The field is set only while it is still Nothing, so the first async call fixes the
            ' handler for every later GetListOfReports call on this instance.
            If (Me.GetListOfReportsOperationCompleted Is Nothing) Then
                Me.GetListOfReportsOperationCompleted = AddressOf Me.OnGetListOfReportsOperationCompleted
            End If
            ' The request is queued and control returns at once. The report list reaches the
            ' caller only through GetListOfReportsCompleted.
            Me.InvokeAsync("GetListOfReports", New Object() {sak, site, role}, Me.GetListOfReportsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetListOfReportsOperationCompleted(ByVal arg As Object)
            ' The handler skips building event arguments when no handler is attached to
            ' GetListOfReportsCompleted.
            If (Not (Me.GetListOfReportsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetListOfReportsCompleted(Me, New GetListOfReportsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The reply carries a single string value rather than a DataSet.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GenerateFirmNo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GenerateFirmNo(ByVal sak As String, ByVal site As String) As String
            ' The request is sent with two arguments, sak then site.
            Dim results() As Object = Me.Invoke("GenerateFirmNo", New Object() {sak, site})
            ' If element 0 is Nothing, the caller gets Nothing rather than an empty string, so
            ' callers that test only for an empty string will miss that case.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub GenerateFirmNoAsync(ByVal sak As String, ByVal site As String)
            Me.GenerateFirmNoAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Same lazy callback setup as the other operations, followed by InvokeAsync with the
        ''' caller's userState.
        ''' </summary>
        Public Overloads Sub GenerateFirmNoAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GenerateFirmNoOperationCompleted Is Nothing) Then
                Me.GenerateFirmNoOperationCompleted = AddressOf Me.OnGenerateFirmNoOperationCompleted
            End If
            Me.InvokeAsync("GenerateFirmNo", New Object() {sak, site}, Me.GenerateFirmNoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGenerateFirmNoOperationCompleted(ByVal arg As Object)
            ' The generated string reaches subscribers through the typed
            ' GenerateFirmNoCompletedEventArgs. It is lost when GenerateFirmNoCompleted has no
            ' handler.
            If (Not (Me.GenerateFirmNoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GenerateFirmNoCompleted(Me, New GenerateFirmNoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' resourceguid is typed as String, not Guid, so the client sends whatever text the caller
        ''' supplies without parsing or reformatting it.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetResourceInfoForOrchestra", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetResourceInfoForOrchestra(ByVal sak As String, ByVal site As String, ByVal resourceguid As String) As System.Data.DataSet
            ' The array order is sak, site, resourceguid, matching the parameter list position for
            ' position.
            Dim results() As Object = Me.Invoke("GetResourceInfoForOrchestra", New Object() {sak, site, resourceguid})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetResourceInfoForOrchestraAsync(ByVal sak As String, ByVal site As String, ByVal resourceguid As String)
            Me.GetResourceInfoForOrchestraAsync(sak, site, resourceguid, Nothing)
        End Sub
        
        ''' <summary>
        ''' The four-argument overload is the one that carries userState. The three-argument form
        ''' above passes Nothing here.
        ''' </summary>
        Public Overloads Sub GetResourceInfoForOrchestraAsync(ByVal sak As String, ByVal site As String, ByVal resourceguid As String, ByVal userState As Object)
            If (Me.GetResourceInfoForOrchestraOperationCompleted Is Nothing) Then
                Me.GetResourceInfoForOrchestraOperationCompleted = AddressOf Me.OnGetResourceInfoForOrchestraOperationCompleted
            End If
            Me.InvokeAsync("GetResourceInfoForOrchestra", New Object() {sak, site, resourceguid}, Me.GetResourceInfoForOrchestraOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetResourceInfoForOrchestraOperationCompleted(ByVal arg As Object)
            ' The handler returns early when GetResourceInfoForOrchestraCompleted has no
            ' subscriber.
            If (Not (Me.GetResourceInfoForOrchestraCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetResourceInfoForOrchestraCompleted(Me, New GetResourceInfoForOrchestraCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Scoped by both site and user. Both are sent as plain strings alongside sak.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetUserSiteDashboards", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetUserSiteDashboards(ByVal sak As String, ByVal site As String, ByVal user As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetUserSiteDashboards", New Object() {sak, site, user})
            ' Element 0 is cast to DataSet. Nothing passes through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetUserSiteDashboardsAsync(ByVal sak As String, ByVal site As String, ByVal user As String)
            Me.GetUserSiteDashboardsAsync(sak, site, user, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts GetUserSiteDashboards without blocking, and the result comes back through
        ''' GetUserSiteDashboardsCompleted.
        ''' </summary>
        Public Overloads Sub GetUserSiteDashboardsAsync(ByVal sak As String, ByVal site As String, ByVal user As String, ByVal userState As Object)
            If (Me.GetUserSiteDashboardsOperationCompleted Is Nothing) Then
                Me.GetUserSiteDashboardsOperationCompleted = AddressOf Me.OnGetUserSiteDashboardsOperationCompleted
            End If
            Me.InvokeAsync("GetUserSiteDashboards", New Object() {sak, site, user}, Me.GetUserSiteDashboardsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetUserSiteDashboardsOperationCompleted(ByVal arg As Object)
            ' The event arguments are built only when GetUserSiteDashboardsCompleted has at least
            ' one handler.
            If (Not (Me.GetUserSiteDashboardsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetUserSiteDashboardsCompleted(Me, New GetUserSiteDashboardsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns an array of FileAttachmentItem objects that the XML serializer builds from the
        ''' reply's repeated elements.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetClientAttachments", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetClientAttachments(ByVal sak As String, ByVal foldername As String) As FileAttachmentItem()
            Dim results() As Object = Me.Invoke("GetClientAttachments", New Object() {sak, foldername})
            ' The cast converts element 0 to the typed array. A Nothing element yields Nothing, so
            ' callers should check for that as well as for a zero-length array.
            Return CType(results(0),FileAttachmentItem())
        End Function
        
        Public Overloads Sub GetClientAttachmentsAsync(ByVal sak As String, ByVal foldername As String)
            Me.GetClientAttachmentsAsync(sak, foldername, Nothing)
        End Sub
        
        ''' <summary>
        ''' foldername is the only argument besides sak, and it is sent as given.
        ''' </summary>
        Public Overloads Sub GetClientAttachmentsAsync(ByVal sak As String, ByVal foldername As String, ByVal userState As Object)
            If (Me.GetClientAttachmentsOperationCompleted Is Nothing) Then
                Me.GetClientAttachmentsOperationCompleted = AddressOf Me.OnGetClientAttachmentsOperationCompleted
            End If
            Me.InvokeAsync("GetClientAttachments", New Object() {sak, foldername}, Me.GetClientAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetClientAttachmentsOperationCompleted(ByVal arg As Object)
            ' Without a subscriber to GetClientAttachmentsCompleted, the attachment array is
            ' dropped.
            If (Not (Me.GetClientAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetClientAttachmentsCompleted(Me, New GetClientAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns attachment items like GetClientAttachments, but selected by site and jobno
        ''' instead of a folder name.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetOperatorAttachments", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetOperatorAttachments(ByVal sak As String, ByVal site As String, ByVal jobno As String) As FileAttachmentItem()
            ' Arguments are sent in the order sak, site, jobno.
            Dim results() As Object = Me.Invoke("GetOperatorAttachments", New Object() {sak, site, jobno})
            Return CType(results(0),FileAttachmentItem())
        End Function
        
        Public Overloads Sub GetOperatorAttachmentsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String)
            Me.GetOperatorAttachmentsAsync(sak, site, jobno, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds OnGetOperatorAttachmentsOperationCompleted, then starts the call with the
        ''' caller's userState.
        ''' </summary>
        Public Overloads Sub GetOperatorAttachmentsAsync(ByVal sak As String, ByVal site As String, ByVal jobno As String, ByVal userState As Object)
            If (Me.GetOperatorAttachmentsOperationCompleted Is Nothing) Then
                Me.GetOperatorAttachmentsOperationCompleted = AddressOf Me.OnGetOperatorAttachmentsOperationCompleted
            End If
            Me.InvokeAsync("GetOperatorAttachments", New Object() {sak, site, jobno}, Me.GetOperatorAttachmentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetOperatorAttachmentsOperationCompleted(ByVal arg As Object)
            ' The handler returns early when GetOperatorAttachmentsCompleted has no handler.
            If (Not (Me.GetOperatorAttachmentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetOperatorAttachmentsCompleted(Me, New GetOperatorAttachmentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes eight arguments of mixed types. id is an Integer while the rest are strings, and
        ''' the Boolean reply is the only result.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteJobTicketWorkflow", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteJobTicketWorkflow(ByVal sak As String, ByVal id As Integer, ByVal jobNo As String, ByVal stepNo As String, ByVal stepName As String, ByVal site As String, ByVal user As String, ByVal url As String) As Boolean
            ' The Integer id is boxed into the Object array at position 1. The full order is sak,
            ' id, jobNo, stepNo, stepName, site, user, url, and swapping two string entries would
            ' go unnoticed by the compiler.
            Dim results() As Object = Me.Invoke("DeleteJobTicketWorkflow", New Object() {sak, id, jobNo, stepNo, stepName, site, user, url})
            ' The Boolean return value is unboxed from element 0 of the reply array.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub DeleteJobTicketWorkflowAsync(ByVal sak As String, ByVal id As Integer, ByVal jobNo As String, ByVal stepNo As String, ByVal stepName As String, ByVal site As String, ByVal user As String, ByVal url As String)
            Me.DeleteJobTicketWorkflowAsync(sak, id, jobNo, stepNo, stepName, site, user, url, Nothing)
        End Sub
        
        ''' <summary>
        ''' The nine-argument overload adds userState after url. The eight-argument form forwards
        ''' here with Nothing.
        ''' </summary>
        Public Overloads Sub DeleteJobTicketWorkflowAsync(ByVal sak As String, ByVal id As Integer, ByVal jobNo As String, ByVal stepNo As String, ByVal stepName As String, ByVal site As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.DeleteJobTicketWorkflowOperationCompleted Is Nothing) Then
                Me.DeleteJobTicketWorkflowOperationCompleted = AddressOf Me.OnDeleteJobTicketWorkflowOperationCompleted
            End If
            Me.InvokeAsync("DeleteJobTicketWorkflow", New Object() {sak, id, jobNo, stepNo, stepName, site, user, url}, Me.DeleteJobTicketWorkflowOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteJobTicketWorkflowOperationCompleted(ByVal arg As Object)
            ' The Boolean outcome reaches subscribers only when DeleteJobTicketWorkflowCompleted
            ' has a handler.
            If (Not (Me.DeleteJobTicketWorkflowCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent DeleteJobTicketWorkflowCompleted(Me, New DeleteJobTicketWorkflowCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a single string built on the server for the given site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/FeedBackLegend", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function FeedBackLegend(ByVal sak As String, ByVal site As String) As String
            Dim results() As Object = Me.Invoke("FeedBackLegend", New Object() {sak, site})
            ' A Nothing in element 0 comes back as Nothing, not as an empty string.
            Return CType(results(0),String)
        End Function
        
        Public Overloads Sub FeedBackLegendAsync(ByVal sak As String, ByVal site As String)
            Me.FeedBackLegendAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' The callback is created once per proxy instance and then reused.
        ''' </summary>
        Public Overloads Sub FeedBackLegendAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.FeedBackLegendOperationCompleted Is Nothing) Then
                Me.FeedBackLegendOperationCompleted = AddressOf Me.OnFeedBackLegendOperationCompleted
            End If
            Me.InvokeAsync("FeedBackLegend", New Object() {sak, site}, Me.FeedBackLegendOperationCompleted, userState)
        End Sub
        
        Private Sub OnFeedBackLegendOperationCompleted(ByVal arg As Object)
            ' The handler skips raising the event when FeedBackLegendCompleted has no subscriber.
            If (Not (Me.FeedBackLegendCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent FeedBackLegendCompleted(Me, New FeedBackLegendCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Returns a DataSet for the given site.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/SupportDetails", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function SupportDetails(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' Arguments are sent in the order sak, site.
            Dim results() As Object = Me.Invoke("SupportDetails", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub SupportDetailsAsync(ByVal sak As String, ByVal site As String)
            Me.SupportDetailsAsync(sak, site, Nothing)
        End Sub
        
        ''' <summary>
        ''' Starts SupportDetails asynchronously, and the DataSet arrives through
        ''' SupportDetailsCompleted.
        ''' </summary>
        Public Overloads Sub SupportDetailsAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.SupportDetailsOperationCompleted Is Nothing) Then
                Me.SupportDetailsOperationCompleted = AddressOf Me.OnSupportDetailsOperationCompleted
            End If
            Me.InvokeAsync("SupportDetails", New Object() {sak, site}, Me.SupportDetailsOperationCompleted, userState)
        End Sub
        
        Private Sub OnSupportDetailsOperationCompleted(ByVal arg As Object)
            ' No event arguments are built when SupportDetailsCompleted has no handler.
            If (Not (Me.SupportDetailsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent SupportDetailsCompleted(Me, New SupportDetailsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' jobid is sent as a string, so no numeric validation happens on the client.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetCyvitraBillInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetCyvitraBillInfo(ByVal sak As String, ByVal jobid As String) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetCyvitraBillInfo", New Object() {sak, jobid})
            ' Element 0 is cast to DataSet and returned as is.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetCyvitraBillInfoAsync(ByVal sak As String, ByVal jobid As String)
            Me.GetCyvitraBillInfoAsync(sak, jobid, Nothing)
        End Sub
        
        ''' <summary>
        ''' The userState given here comes back as the completion event's UserState.
        ''' </summary>
        Public Overloads Sub GetCyvitraBillInfoAsync(ByVal sak As String, ByVal jobid As String, ByVal userState As Object)
            If (Me.GetCyvitraBillInfoOperationCompleted Is Nothing) Then
                Me.GetCyvitraBillInfoOperationCompleted = AddressOf Me.OnGetCyvitraBillInfoOperationCompleted
            End If
            Me.InvokeAsync("GetCyvitraBillInfo", New Object() {sak, jobid}, Me.GetCyvitraBillInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetCyvitraBillInfoOperationCompleted(ByVal arg As Object)
            ' The result is dropped when GetCyvitraBillInfoCompleted has no subscriber.
            If (Not (Me.GetCyvitraBillInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetCyvitraBillInfoCompleted(Me, New GetCyvitraBillInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' rid is an Integer and is boxed into the argument array at position 1, after sak.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetVendorInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetVendorInfo(ByVal sak As String, ByVal rid As Integer) As System.Data.DataSet
            Dim results() As Object = Me.Invoke("GetVendorInfo", New Object() {sak, rid})
            ' The vendor data comes back as a DataSet from element 0.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetVendorInfoAsync(ByVal sak As String, ByVal rid As Integer)
            Me.GetVendorInfoAsync(sak, rid, Nothing)
        End Sub
        
        ''' <summary>
        ''' Lazily binds OnGetVendorInfoOperationCompleted and then queues the request.
        ''' </summary>
        Public Overloads Sub GetVendorInfoAsync(ByVal sak As String, ByVal rid As Integer, ByVal userState As Object)
            If (Me.GetVendorInfoOperationCompleted Is Nothing) Then
                Me.GetVendorInfoOperationCompleted = AddressOf Me.OnGetVendorInfoOperationCompleted
            End If
            Me.InvokeAsync("GetVendorInfo", New Object() {sak, rid}, Me.GetVendorInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetVendorInfoOperationCompleted(ByVal arg As Object)
            ' Typed event arguments are built only when GetVendorInfoCompleted has a handler.
            If (Not (Me.GetVendorInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetVendorInfoCompleted(Me, New GetVendorInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Takes fifteen arguments and returns a Boolean. Fourteen are strings, and rid, the last,
        ''' is an Integer.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/Update_Vendor_Contact", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function Update_Vendor_Contact(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal user As String, ByVal url As String, ByVal rid As Integer) As Boolean
            ' The array must keep the parameter order exactly. rid sits at position 14 and sak at
            ' position 0, and phone_ext follows phone, so a change to the signature must be
            ' mirrored here and in both Async overloads.
            Dim results() As Object = Me.Invoke("Update_Vendor_Contact", New Object() {sak, site, code, contact, address1, city, state, zip, phone, phone_ext, email, delivery, user, url, rid})
            ' The Boolean reply is unboxed from element 0.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub Update_Vendor_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal user As String, ByVal url As String, ByVal rid As Integer)
            ' This overload forwards all fifteen values unchanged and adds Nothing as userState.
            Me.Update_Vendor_ContactAsync(sak, site, code, contact, address1, city, state, zip, phone, phone_ext, email, delivery, user, url, rid, Nothing)
        End Sub
        
        Public Overloads Sub Update_Vendor_ContactAsync(ByVal sak As String, ByVal site As String, ByVal code As String, ByVal contact As String, ByVal address1 As String, ByVal city As String, ByVal state As String, ByVal zip As String, ByVal phone As String, ByVal phone_ext As String, ByVal email As String, ByVal delivery As String, ByVal user As String, ByVal url As String, ByVal rid As Integer, ByVal userState As Object)
            ' The callback field is assigned only while it is still Nothing, so it is created on
            ' the first async update and reused afterwards.
            If (Me.Update_Vendor_ContactOperationCompleted Is Nothing) Then
                Me.Update_Vendor_ContactOperationCompleted = AddressOf Me.OnUpdate_Vendor_ContactOperationCompleted
            End If
            ' The array here must match the one in the blocking method position for position,
            ' because both are matched by position against the parameter list of the attributed
            ' Update_Vendor_Contact method.
            Me.InvokeAsync("Update_Vendor_Contact", New Object() {sak, site, code, contact, address1, city, state, zip, phone, phone_ext, email, delivery, user, url, rid}, Me.Update_Vendor_ContactOperationCompleted, userState)
        End Sub
        
    End Class
    
End Namespace
