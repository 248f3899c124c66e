' Wraps remote SOAP operations for project file attachments, layout and info lookups, project
' components, a job menu, project cancellation and object locks, so that callers can run each one
' either blocking or in the background. Each synchronous function passes its operation name and an
' argument array to the inherited Invoke and casts the first returned element to its own return
' type. Each full Async overload stores a completion callback in a per-operation field on first
' use and starts InvokeAsync under the same name. It later turns the completion data into a
' matching Completed event. The shorter Async overloads only forward with a Nothing user state, so
' each operation's callback field and event are the state its method family shares.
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
        
        '''<remarks/>
        Public Overloads Sub InsertProjectFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filepath As String, ByVal filename As String, ByVal PostedBy As String, ByVal intake As Boolean, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The callback delegate is built on the first background call of this operation and
            ' reused afterwards. Every overlapping call of this operation on this instance shares
            ' the one field.
            If (Me.InsertProjectFileAttachmentOperationCompleted Is Nothing) Then
                ' AddressOf binds the callback to this instance, so each completion is reported
                ' through this object's own event, whichever call finished.
                Me.InsertProjectFileAttachmentOperationCompleted = AddressOf Me.OnInsertProjectFileAttachmentOperationCompleted
            End If
            ' The values must be listed in the same order as the parameters of the client method
            ' named by the first argument. The framework looks that method up by name and
            ' serializes the array against its parameter list, so a reordering here would send
            ' values under the wrong element names. InvokeAsync returns at once, and userState
            ' comes back unchanged in the event so a caller can tell overlapping calls apart.
            Me.InvokeAsync("InsertProjectFileAttachment", New Object() {sak, site, ProjNo, filepath, filename, PostedBy, intake, user, url}, Me.InsertProjectFileAttachmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' InvokeAsync calls this when the exchange ends, posting through the synchronization
        ''' context captured when the call began, so a handler on a forms thread runs on that
        ''' thread.
        ''' </summary>
        Private Sub OnInsertProjectFileAttachmentOperationCompleted(ByVal arg As Object)
            ' The test skips building event arguments when nobody has subscribed. The reply,
            ' including any error, is then dropped, so a failed background call goes unseen
            ' without a handler.
            If (Not (Me.InsertProjectFileAttachmentCompletedEvent) Is Nothing) Then
                ' arg is the InvokeCompletedEventArgs that InvokeAsync hands to its callback;
                ' anything else would raise InvalidCastException here.
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the operation-specific
                ' arguments so that handlers can read the reply as typed data; Results holds the
                ' return value first.
                RaiseEvent InsertProjectFileAttachmentCompleted(Me, New InsertProjectFileAttachmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteProjectFileAttachment", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteProjectFileAttachment(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filename As String, ByVal user As String, ByVal url As String) As Boolean
            ' Invoke blocks until the reply arrives. A SOAP fault from the server surfaces as a
            ' SoapException and a transport failure as a WebException, so no Boolean is returned
            ' in those cases.
            Dim results() As Object = Me.Invoke("DeleteProjectFileAttachment", New Object() {sak, site, ProjNo, filename, user, url})
            ' Element 0 holds the return value. Because CType of Nothing to Boolean gives False,
            ' an empty element would read as False instead of throwing.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub DeleteProjectFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filename As String, ByVal user As String, ByVal url As String)
            ' Forwards with Nothing as user state, so completions of several calls started through
            ' this overload carry identical UserState values.
            Me.DeleteProjectFileAttachmentAsync(sak, site, ProjNo, filename, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub DeleteProjectFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filename As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' As with the other operations, the callback is created lazily once and kept for later
            ' calls on this instance.
            If (Me.DeleteProjectFileAttachmentOperationCompleted Is Nothing) Then
                Me.DeleteProjectFileAttachmentOperationCompleted = AddressOf Me.OnDeleteProjectFileAttachmentOperationCompleted
            End If
            ' The six values follow the same order as the synchronous DeleteProjectFileAttachment
            ' parameters, which the framework uses to serialize them; filepath and the other
            ' insert-only values are not part of this request.
            Me.InvokeAsync("DeleteProjectFileAttachment", New Object() {sak, site, ProjNo, filename, user, url}, Me.DeleteProjectFileAttachmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the raw completion data into the delete operation's own event, keeping the
        ''' Boolean reply reachable through Results.
        ''' </summary>
        Private Sub OnDeleteProjectFileAttachmentOperationCompleted(ByVal arg As Object)
            ' Without subscribers the Boolean reply and any error are discarded here.
            If (Not (Me.DeleteProjectFileAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Error is set instead of a result when the call failed, and Cancelled when the
                ' call was stopped before completing.
                RaiseEvent DeleteProjectFileAttachmentCompleted(Me, New DeleteProjectFileAttachmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPSDLayout", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPSDLayout(ByVal sak As String, ByVal site As String, ByVal role As String) As System.Data.DataSet
            ' Sends only sak, site and role; the reply is deserialized into a DataSet by the XML
            ' serializer before being returned.
            Dim results() As Object = Me.Invoke("GetPSDLayout", New Object() {sak, site, role})
            ' CType of Nothing to DataSet yields Nothing, so a caller should check for Nothing
            ' before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPSDLayoutAsync(ByVal sak As String, ByVal site As String, ByVal role As String)
            ' Forwards to the full overload with a Nothing user state.
            Me.GetPSDLayoutAsync(sak, site, role, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPSDLayoutAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal userState As Object)
            ' The GetPSDLayout callback field starts empty and is filled on the first background
            ' request.
            If (Me.GetPSDLayoutOperationCompleted Is Nothing) Then
                Me.GetPSDLayoutOperationCompleted = AddressOf Me.OnGetPSDLayoutOperationCompleted
            End If
            ' The three values must stay in the parameter order of GetPSDLayout for serialization
            ' to match.
            Me.InvokeAsync("GetPSDLayout", New Object() {sak, site, role}, Me.GetPSDLayoutOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Completion handler for background GetPSDLayout calls; it runs once per call started.
        ''' </summary>
        Private Sub OnGetPSDLayoutOperationCompleted(ByVal arg As Object)
            ' The event arguments are only allocated when a handler is attached.
            If (Not (Me.GetPSDLayoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet reply travels inside Results; handlers should consult Error before
                ' using it.
                RaiseEvent GetPSDLayoutCompleted(Me, New GetPSDLayoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPSDInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPSDInfo(ByVal sak As String, ByVal site As String, ByVal role As String) As System.Data.DataSet
            ' Same request shape as GetPSDLayout (sak, site, role) but under the GetPSDInfo
            ' operation name, which also selects the SOAP action header from the attribute.
            Dim results() As Object = Me.Invoke("GetPSDInfo", New Object() {sak, site, role})
            ' The first reply element is cast to a DataSet; a missing element gives Nothing rather
            ' than an empty DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetPSDInfoAsync(ByVal sak As String, ByVal site As String, ByVal role As String)
            ' Convenience overload; the user state is always Nothing here.
            Me.GetPSDInfoAsync(sak, site, role, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetPSDInfoAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal userState As Object)
            ' One delegate per operation keeps concurrent GetPSDInfo calls from allocating a new
            ' callback each time.
            If (Me.GetPSDInfoOperationCompleted Is Nothing) Then
                Me.GetPSDInfoOperationCompleted = AddressOf Me.OnGetPSDInfoOperationCompleted
            End If
            ' InvokeAsync takes the operation name, the ordered argument array, the stored
            ' callback and the caller's token.
            Me.InvokeAsync("GetPSDInfo", New Object() {sak, site, role}, Me.GetPSDInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports finished GetPSDInfo calls through the GetPSDInfoCompleted event.
        ''' </summary>
        Private Sub OnGetPSDInfoOperationCompleted(ByVal arg As Object)
            ' Returns quietly when no one listens.
            If (Not (Me.GetPSDInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' UserState is passed through so that a handler can match this completion to the
                ' call that started it.
                RaiseEvent GetPSDInfoCompleted(Me, New GetPSDInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetArchiveProjectComponents", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetArchiveProjectComponents(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' The parameter here is projno in lower case, matching the declared parameter name
            ' that the wrapped request uses as its element name.
            Dim results() As Object = Me.Invoke("GetArchiveProjectComponents", New Object() {sak, site, projno})
            ' The reply DataSet is returned as-is; Nothing stays Nothing after the cast.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetArchiveProjectComponentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            ' Passes Nothing as user state to the full overload.
            Me.GetArchiveProjectComponentsAsync(sak, site, projno, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetArchiveProjectComponentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' The archive variant keeps its own callback field, separate from
            ' GetProjectComponents.
            If (Me.GetArchiveProjectComponentsOperationCompleted Is Nothing) Then
                Me.GetArchiveProjectComponentsOperationCompleted = AddressOf Me.OnGetArchiveProjectComponentsOperationCompleted
            End If
            ' The array order sak, site, projno must match the synchronous
            ' GetArchiveProjectComponents signature.
            Me.InvokeAsync("GetArchiveProjectComponents", New Object() {sak, site, projno}, Me.GetArchiveProjectComponentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised after a background archive-components request finishes or fails.
        ''' </summary>
        Private Sub OnGetArchiveProjectComponentsOperationCompleted(ByVal arg As Object)
            ' No handler means the reply is never examined.
            If (Not (Me.GetArchiveProjectComponentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the reply in the archive-specific event arguments type so that handlers of
                ' the two component operations stay distinct.
                RaiseEvent GetArchiveProjectComponentsCompleted(Me, New GetArchiveProjectComponentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectComponents", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectComponents(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' Same inputs as the archive variant but a different operation name, so the server
            ' handles the two requests as separate operations.
            Dim results() As Object = Me.Invoke("GetProjectComponents", New Object() {sak, site, projno})
            ' Callers get the deserialized DataSet, or Nothing if the reply element was empty.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProjectComponentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            ' Forwards without a user state.
            Me.GetProjectComponentsAsync(sak, site, projno, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProjectComponentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' Lazily binds OnGetProjectComponentsOperationCompleted as this operation's callback.
            If (Me.GetProjectComponentsOperationCompleted Is Nothing) Then
                Me.GetProjectComponentsOperationCompleted = AddressOf Me.OnGetProjectComponentsOperationCompleted
            End If
            ' Starts the background request; the method returns before any reply exists.
            Me.InvokeAsync("GetProjectComponents", New Object() {sak, site, projno}, Me.GetProjectComponentsOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Bridges InvokeAsync completion to the GetProjectComponentsCompleted event.
        ''' </summary>
        Private Sub OnGetProjectComponentsOperationCompleted(ByVal arg As Object)
            ' Skipped entirely when the event has no subscribers.
            If (Not (Me.GetProjectComponentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are forwarded in that order to the event
                ' arguments constructor.
                RaiseEvent GetProjectComponentsCompleted(Me, New GetProjectComponentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateProjectStatusCancelled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateProjectStatusCancelled(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Sends five values, with usr and url last; the Boolean reply comes back as the first
            ' element.
            Dim results() As Object = Me.Invoke("UpdateProjectStatusCancelled", New Object() {sak, site, projno, usr, url})
            ' As in the other Boolean calls, a Nothing element would convert to False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub UpdateProjectStatusCancelledAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal usr As String, ByVal url As String)
            ' Forwards with a Nothing user state.
            Me.UpdateProjectStatusCancelledAsync(sak, site, projno, usr, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub UpdateProjectStatusCancelledAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            ' The callback for this operation is created once per instance.
            If (Me.UpdateProjectStatusCancelledOperationCompleted Is Nothing) Then
                Me.UpdateProjectStatusCancelledOperationCompleted = AddressOf Me.OnUpdateProjectStatusCancelledOperationCompleted
            End If
            ' usr and url are positions four and five, in step with the synchronous signature.
            Me.InvokeAsync("UpdateProjectStatusCancelled", New Object() {sak, site, projno, usr, url}, Me.UpdateProjectStatusCancelledOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Turns the background reply into the UpdateProjectStatusCancelledCompleted event.
        ''' </summary>
        Private Sub OnUpdateProjectStatusCancelledOperationCompleted(ByVal arg As Object)
            ' With no handler the Boolean result is lost.
            If (Not (Me.UpdateProjectStatusCancelledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A handler should check Error and Cancelled before trusting the Boolean in
                ' Results.
                RaiseEvent UpdateProjectStatusCancelledCompleted(Me, New UpdateProjectStatusCancelledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectJobMenu", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectJobMenu(ByVal sak As String, ByVal site As String, ByVal role As String) As System.Data.DataSet
            ' Takes role, like the PSD lookups, and returns the reply as a DataSet.
            Dim results() As Object = Me.Invoke("GetProjectJobMenu", New Object() {sak, site, role})
            ' The first element is cast to a DataSet; Nothing passes through unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetProjectJobMenuAsync(ByVal sak As String, ByVal site As String, ByVal role As String)
            ' Delegates to the overload that takes a user state, supplying Nothing.
            Me.GetProjectJobMenuAsync(sak, site, role, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetProjectJobMenuAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal userState As Object)
            ' A single stored delegate serves every GetProjectJobMenu background call on this
            ' instance.
            If (Me.GetProjectJobMenuOperationCompleted Is Nothing) Then
                Me.GetProjectJobMenuOperationCompleted = AddressOf Me.OnGetProjectJobMenuOperationCompleted
            End If
            ' Sends sak, site, role in the order the synchronous method declares them.
            Me.InvokeAsync("GetProjectJobMenu", New Object() {sak, site, role}, Me.GetProjectJobMenuOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs when a GetProjectJobMenu background request ends.
        ''' </summary>
        Private Sub OnGetProjectJobMenuOperationCompleted(ByVal arg As Object)
            ' Nothing is raised unless a handler is attached.
            If (Not (Me.GetProjectJobMenuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The job-menu DataSet reaches handlers through the event arguments built from
                ' Results.
                RaiseEvent GetProjectJobMenuCompleted(Me, New GetProjectJobMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetObjectLocks", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetObjectLocks(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' The smallest request in this group: only sak and site are sent, and the reply is a
            ' DataSet.
            Dim results() As Object = Me.Invoke("GetObjectLocks", New Object() {sak, site})
            ' Returns Nothing if the reply carried no DataSet.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetObjectLocksAsync(ByVal sak As String, ByVal site As String)
            ' Forwards with a Nothing user state.
            Me.GetObjectLocksAsync(sak, site, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetObjectLocksAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            ' Fills the GetObjectLocks callback field on first use.
            If (Me.GetObjectLocksOperationCompleted Is Nothing) Then
                Me.GetObjectLocksOperationCompleted = AddressOf Me.OnGetObjectLocksOperationCompleted
            End If
            ' Two values go out in the order sak, site.
            Me.InvokeAsync("GetObjectLocks", New Object() {sak, site}, Me.GetObjectLocksOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Converts the GetObjectLocks completion into its typed event.
        ''' </summary>
        Private Sub OnGetObjectLocksOperationCompleted(ByVal arg As Object)
            ' Without listeners the lock list is dropped.
            If (Not (Me.GetObjectLocksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers receive the DataSet through Results together with error and
                ' cancellation details.
                RaiseEvent GetObjectLocksCompleted(Me, New GetObjectLocksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetObjectLockInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetObjectLockInfo(ByVal sak As String, ByVal site As String, ByVal objectid As String, ByVal lockItemid As String) As System.Data.DataSet
            ' Adds objectid and lockItemid to sak and site; the four values are sent in that order
            ' and a DataSet comes back.
            Dim results() As Object = Me.Invoke("GetObjectLockInfo", New Object() {sak, site, objectid, lockItemid})
            ' Nothing in the reply becomes a Nothing DataSet rather than an exception.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        '''<remarks/>
        Public Overloads Sub GetObjectLockInfoAsync(ByVal sak As String, ByVal site As String, ByVal objectid As String, ByVal lockItemid As String)
            ' Supplies Nothing as user state and forwards.
            Me.GetObjectLockInfoAsync(sak, site, objectid, lockItemid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub GetObjectLockInfoAsync(ByVal sak As String, ByVal site As String, ByVal objectid As String, ByVal lockItemid As String, ByVal userState As Object)
            ' The callback is created only when the field is still empty.
            If (Me.GetObjectLockInfoOperationCompleted Is Nothing) Then
                Me.GetObjectLockInfoOperationCompleted = AddressOf Me.OnGetObjectLockInfoOperationCompleted
            End If
            ' The order sak, site, objectid, lockItemid must match the synchronous
            ' GetObjectLockInfo parameters.
            Me.InvokeAsync("GetObjectLockInfo", New Object() {sak, site, objectid, lockItemid}, Me.GetObjectLockInfoOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Handles completion of a background GetObjectLockInfo request.
        ''' </summary>
        Private Sub OnGetObjectLockInfoOperationCompleted(ByVal arg As Object)
            ' Returns early when no handler exists.
            If (Not (Me.GetObjectLockInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the reply for GetObjectLockInfoCompleted subscribers.
                RaiseEvent GetObjectLockInfoCompleted(Me, New GetObjectLockInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsObjectLocked", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsObjectLocked(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String) As Boolean
            ' Unlike GetObjectLockInfo, this request also carries sessionid, between site and
            ' objectid, and the reply is a Boolean.
            Dim results() As Object = Me.Invoke("IsObjectLocked", New Object() {sak, site, sessionid, objectid, lockItemid})
            ' A Nothing element would become False, which a caller could not tell apart from a
            ' real False answer.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub IsObjectLockedAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String)
            ' Forwards with Nothing as user state.
            Me.IsObjectLockedAsync(sak, site, sessionid, objectid, lockItemid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub IsObjectLockedAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String, ByVal userState As Object)
            ' One callback per instance for IsObjectLocked.
            If (Me.IsObjectLockedOperationCompleted Is Nothing) Then
                Me.IsObjectLockedOperationCompleted = AddressOf Me.OnIsObjectLockedOperationCompleted
            End If
            ' Five values in the declared order; swapping sessionid and objectid would send each
            ' under the other's element name.
            Me.InvokeAsync("IsObjectLocked", New Object() {sak, site, sessionid, objectid, lockItemid}, Me.IsObjectLockedOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raises IsObjectLockedCompleted when the background check ends.
        ''' </summary>
        Private Sub OnIsObjectLockedOperationCompleted(ByVal arg As Object)
            ' Skipped when unsubscribed, so the Boolean is discarded.
            If (Not (Me.IsObjectLockedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Handlers should test Error first, since Results is only meaningful when the call
                ' succeeded.
                RaiseEvent IsObjectLockedCompleted(Me, New IsObjectLockedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/EstablishObjectLock", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstablishObjectLock(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String, ByVal user As String, ByVal url As String) As Boolean
            ' Sends the IsObjectLocked inputs plus user and url, seven values in all, and returns
            ' the server's Boolean.
            Dim results() As Object = Me.Invoke("EstablishObjectLock", New Object() {sak, site, sessionid, objectid, lockItemid, user, url})
            ' As with the other Boolean replies, Nothing would read as False.
            Return CType(results(0),Boolean)
        End Function
        
        '''<remarks/>
        Public Overloads Sub EstablishObjectLockAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String, ByVal user As String, ByVal url As String)
            ' Passes Nothing as user state to the full overload.
            Me.EstablishObjectLockAsync(sak, site, sessionid, objectid, lockItemid, user, url, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub EstablishObjectLockAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The EstablishObjectLock callback is bound once and then reused.
            If (Me.EstablishObjectLockOperationCompleted Is Nothing) Then
                Me.EstablishObjectLockOperationCompleted = AddressOf Me.OnEstablishObjectLockOperationCompleted
            End If
            ' The seven values must keep the synchronous method's order, with user and url last.
            Me.InvokeAsync("EstablishObjectLock", New Object() {sak, site, sessionid, objectid, lockItemid, user, url}, Me.EstablishObjectLockOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Raised when a background EstablishObjectLock request finishes.
        ''' </summary>
        Private Sub OnEstablishObjectLockOperationCompleted(ByVal arg As Object)
            ' Without a handler, neither the Boolean nor any failure reaches the caller.
            If (Not (Me.EstablishObjectLockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Copies the reply and status into EstablishObjectLockCompletedEventArgs.
                RaiseEvent EstablishObjectLockCompleted(Me, New EstablishObjectLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ReleaseObjectLock", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReleaseObjectLock(ByVal sak As String, ByVal site As String, ByVal sessionid As String)
            ' The operation declares no return value, so the array Invoke returns is ignored, but
            ' faults and transport errors still throw to the caller.
            Me.Invoke("ReleaseObjectLock", New Object() {sak, site, sessionid})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReleaseObjectLockAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String)
            ' Forwards with a Nothing user state.
            Me.ReleaseObjectLockAsync(sak, site, sessionid, Nothing)
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReleaseObjectLockAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal userState As Object)
            ' Lazily stores the ReleaseObjectLock callback.
            If (Me.ReleaseObjectLockOperationCompleted Is Nothing) Then
                Me.ReleaseObjectLockOperationCompleted = AddressOf Me.OnReleaseObjectLockOperationCompleted
            End If
            ' Sends sak, site and sessionid in that order.
            Me.InvokeAsync("ReleaseObjectLock", New Object() {sak, site, sessionid}, Me.ReleaseObjectLockOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Reports the end of a background ReleaseObjectLock call.
        ''' </summary>
        Private Sub OnReleaseObjectLockOperationCompleted(ByVal arg As Object)
            ' With no handler, a failed release is never reported.
            If (Not (Me.ReleaseObjectLockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Uses the plain AsyncCompletedEventArgs because there is no reply value to carry;
                ' handlers get only Error, Cancelled and UserState.
                RaiseEvent ReleaseObjectLockCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        '''<remarks/>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ReleaseAllObjectLocks", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReleaseAllObjectLocks(ByVal sak As String)
            ' Sends sak alone, with no site or session, and discards the empty result; errors
            ' still surface as exceptions.
            Me.Invoke("ReleaseAllObjectLocks", New Object() {sak})
        End Sub
        
        '''<remarks/>
        Public Overloads Sub ReleaseAllObjectLocksAsync(ByVal sak As String)
            ' Forwards with Nothing as user state to the overload that also takes a user state.
            Me.ReleaseAllObjectLocksAsync(sak, Nothing)
        End Sub
        
    End Class
    
End Namespace
