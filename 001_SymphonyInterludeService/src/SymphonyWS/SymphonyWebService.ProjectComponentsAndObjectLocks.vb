' Wraps the remote SOAP service's operations for project file attachments, PSD layout and info,
' project components, project cancellation, the project job menu and object locks as typed Visual
' Basic calls. Every operation follows one pattern. A blocking method hands its arguments to
' Invoke and, except for ReleaseObjectLock, casts the first result. A pair of Async overloads
' starts the same call through InvokeAsync, and a private callback turns the finished call into a
' typed Completed event. Each operation keeps one lazily created callback delegate, which later
' asynchronous calls on the same instance reuse. The name string passed to Invoke and InvokeAsync
' must keep matching the method name, and each argument array must keep the parameter order.
Option Strict Off
Option Explicit On

Imports System.ComponentModel
Imports System.Web.Services
Imports System.Web.Services.Protocols
Imports System.Xml.Serialization

Namespace SymphonyWS
    
    Partial Public Class SymphonyWebService
        Inherits System.Web.Services.Protocols.SoapHttpClientProtocol
        
        ''' <summary>
        ''' Document/literal wrapped binding: the request element is named after the operation and
        ''' its child elements after the parameters, so renaming a parameter here changes the
        ''' message the service receives. The first string is the SOAPAction header sent with every
        ''' call of this operation.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/InsertProjectFileAttachment", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function InsertProjectFileAttachment(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filepath As String, ByVal filename As String, ByVal PostedBy As String, ByVal intake As Boolean, ByVal user As String, ByVal url As String) As Boolean
            ' Invoke looks this method up by the name given, serializes the array by position
            ' against the declared parameters, and blocks until the reply arrives. A SOAP fault or
            ' transport failure surfaces as an exception, not as a False result.
            Dim results() As Object = Me.Invoke("InsertProjectFileAttachment", New Object() {sak, site, ProjNo, filepath, filename, PostedBy, intake, user, url})
            ' results(0) holds the deserialized return element, so False is the service's own
            ' answer rather than a local failure.
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Convenience overload that forwards Nothing as userState. Completion handlers therefore
        ''' cannot tell two concurrent insert calls apart by their state.
        ''' </summary>
        Public Overloads Sub InsertProjectFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filepath As String, ByVal filename As String, ByVal PostedBy As String, ByVal intake As Boolean, ByVal user As String, ByVal url As String)
            Me.InsertProjectFileAttachmentAsync(sak, site, ProjNo, filepath, filename, PostedBy, intake, user, url, Nothing)
        End Sub
        
        Public Overloads Sub InsertProjectFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filepath As String, ByVal filename As String, ByVal PostedBy As String, ByVal intake As Boolean, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The callback delegate is built on the first asynchronous call only and kept in the
            ' field, so later calls reuse the same SendOrPostCallback instead of allocating a new
            ' one.
            If (Me.InsertProjectFileAttachmentOperationCompleted Is Nothing) Then
                Me.InsertProjectFileAttachmentOperationCompleted = AddressOf Me.OnInsertProjectFileAttachmentOperationCompleted
            End If
            ' InvokeAsync returns at once and sends the same nine-value array as the blocking
            ' call, with intake boxed at index 6. When the reply arrives, the stored callback is
            ' posted through the synchronization context that was current here, and userState
            ' comes back unchanged.
            Me.InvokeAsync("InsertProjectFileAttachment", New Object() {sak, site, ProjNo, filepath, filename, PostedBy, intake, user, url}, Me.InsertProjectFileAttachmentOperationCompleted, userState)
        End Sub
        
        ''' <summary>
        ''' Runs once per finished asynchronous call. arg is the InvokeCompletedEventArgs built by
        ''' InvokeAsync, which is why it is cast directly without a type test.
        ''' </summary>
        Private Sub OnInsertProjectFileAttachmentOperationCompleted(ByVal arg As Object)
            ' InsertProjectFileAttachmentCompletedEvent is the delegate field Visual Basic
            ' generates behind the event. With no subscriber, the outcome, including any error, is
            ' discarded without notice.
            If (Not (Me.InsertProjectFileAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results, Error, Cancelled and UserState are copied into the typed args, so a
                ' handler reads the Boolean answer and any failure from one object instead of
                ' catching an exception.
                RaiseEvent InsertProjectFileAttachmentCompleted(Me, New InsertProjectFileAttachmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' Same binding shape as the insert operation, so the request element carries the six
        ''' parameter names of the next declaration.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/DeleteProjectFileAttachment", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function DeleteProjectFileAttachment(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filename As String, ByVal user As String, ByVal url As String) As Boolean
            ' Six values in declared order, without the filepath, PostedBy and intake that the
            ' insert call sends. Adding a parameter to the signature also requires adding its
            ' value to this array at the matching position.
            Dim results() As Object = Me.Invoke("DeleteProjectFileAttachment", New Object() {sak, site, ProjNo, filename, user, url})
            Return CType(results(0),Boolean)
        End Function
        
        ''' <summary>
        ''' Passes Nothing as userState, the same as every other short overload here.
        ''' </summary>
        Public Overloads Sub DeleteProjectFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filename As String, ByVal user As String, ByVal url As String)
            Me.DeleteProjectFileAttachmentAsync(sak, site, ProjNo, filename, user, url, Nothing)
        End Sub
        
        Public Overloads Sub DeleteProjectFileAttachmentAsync(ByVal sak As String, ByVal site As String, ByVal ProjNo As String, ByVal filename As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            ' The check and assignment are repeated per operation because each operation has its
            ' own delegate field and its own completion method.
            If (Me.DeleteProjectFileAttachmentOperationCompleted Is Nothing) Then
                Me.DeleteProjectFileAttachmentOperationCompleted = AddressOf Me.OnDeleteProjectFileAttachmentOperationCompleted
            End If
            ' The operation name must equal the blocking method's name, since InvokeAsync resolves
            ' the SOAP method description by that string.
            Me.InvokeAsync("DeleteProjectFileAttachment", New Object() {sak, site, ProjNo, filename, user, url}, Me.DeleteProjectFileAttachmentOperationCompleted, userState)
        End Sub
        
        Private Sub OnDeleteProjectFileAttachmentOperationCompleted(ByVal arg As Object)
            ' With no handler attached to DeleteProjectFileAttachmentCompleted, an asynchronous
            ' delete still reaches the service, but its Boolean reply is never seen.
            If (Not (Me.DeleteProjectFileAttachmentCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The cast to InvokeCompletedEventArgs gives access to Results, which the plain
                ' AsyncCompletedEventArgs base type does not expose.
                RaiseEvent DeleteProjectFileAttachmentCompleted(Me, New DeleteProjectFileAttachmentCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPSDLayout", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPSDLayout(ByVal sak As String, ByVal site As String, ByVal role As String) As System.Data.DataSet
            ' Only three values are sent: sak, site and role. GetPSDInfo and GetProjectJobMenu
            ' take exactly the same three, so the operation name is the only thing that
            ' distinguishes these requests.
            Dim results() As Object = Me.Invoke("GetPSDLayout", New Object() {sak, site, role})
            ' CType to DataSet passes Nothing through unchanged, so if results(0) is Nothing the
            ' caller gets Nothing and must check for it before reading tables.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Starts GetPSDLayout without a state object; the result arrives only through
        ''' GetPSDLayoutCompleted.
        ''' </summary>
        Public Overloads Sub GetPSDLayoutAsync(ByVal sak As String, ByVal site As String, ByVal role As String)
            Me.GetPSDLayoutAsync(sak, site, role, Nothing)
        End Sub
        
        Public Overloads Sub GetPSDLayoutAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal userState As Object)
            ' Lazy creation means no delegate exists for this operation until the first
            ' asynchronous call on this instance.
            If (Me.GetPSDLayoutOperationCompleted Is Nothing) Then
                Me.GetPSDLayoutOperationCompleted = AddressOf Me.OnGetPSDLayoutOperationCompleted
            End If
            ' Any non-Nothing userState must be unique among this instance's pending calls,
            ' because the base class tracks pending calls by that object and rejects a duplicate.
            ' Nothing is always accepted.
            Me.InvokeAsync("GetPSDLayout", New Object() {sak, site, role}, Me.GetPSDLayoutOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPSDLayoutOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetPSDLayoutCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The DataSet in Results(0) travels inside GetPSDLayoutCompletedEventArgs; the
                ' handler should inspect Error before relying on it.
                RaiseEvent GetPSDLayoutCompleted(Me, New GetPSDLayoutCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetPSDInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetPSDInfo(ByVal sak As String, ByVal site As String, ByVal role As String) As System.Data.DataSet
            ' The signature and return type match GetPSDLayout, so swapping these two name strings
            ' would still compile and cast cleanly while silently calling the other operation.
            Dim results() As Object = Me.Invoke("GetPSDInfo", New Object() {sak, site, role})
            ' A DataSet result is deserialized from the XML reply each time, so every call returns
            ' a separate instance.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form; forwards Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetPSDInfoAsync(ByVal sak As String, ByVal site As String, ByVal role As String)
            Me.GetPSDInfoAsync(sak, site, role, Nothing)
        End Sub
        
        Public Overloads Sub GetPSDInfoAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal userState As Object)
            ' Same lazy delegate setup as the other operations, kept in the GetPSDInfo-specific
            ' field.
            If (Me.GetPSDInfoOperationCompleted Is Nothing) Then
                Me.GetPSDInfoOperationCompleted = AddressOf Me.OnGetPSDInfoOperationCompleted
            End If
            ' Example: GetPSDInfoAsync("k", "s", "r") sends {"k", "s", "r"}, and the reply reaches
            ' OnGetPSDInfoOperationCompleted with userState Nothing.
            Me.InvokeAsync("GetPSDInfo", New Object() {sak, site, role}, Me.GetPSDInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetPSDInfoOperationCompleted(ByVal arg As Object)
            ' Handlers are checked at completion time, not at start, so one attached before the
            ' reply arrives still receives this result.
            If (Not (Me.GetPSDInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised through the synchronization context captured when the call started, so a
                ' handler started from a UI thread can update controls directly.
                RaiseEvent GetPSDInfoCompleted(Me, New GetPSDInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetArchiveProjectComponents", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetArchiveProjectComponents(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' Shares the parameter list (sak, site, projno) and the DataSet return with
            ' GetProjectComponents, so only this name string keeps archive requests apart from the
            ' other ones.
            Dim results() As Object = Me.Invoke("GetArchiveProjectComponents", New Object() {sak, site, projno})
            ' results(0) is cast without a type test; a reply of another type would throw
            ' InvalidCastException here.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Forwards Nothing as userState to the full overload.
        ''' </summary>
        Public Overloads Sub GetArchiveProjectComponentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            Me.GetArchiveProjectComponentsAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetArchiveProjectComponentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            ' A delegate set once stays for the life of the instance; it is never cleared.
            If (Me.GetArchiveProjectComponentsOperationCompleted Is Nothing) Then
                Me.GetArchiveProjectComponentsOperationCompleted = AddressOf Me.OnGetArchiveProjectComponentsOperationCompleted
            End If
            ' The array mirrors the blocking call's array, so both paths send identical requests.
            Me.InvokeAsync("GetArchiveProjectComponents", New Object() {sak, site, projno}, Me.GetArchiveProjectComponentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetArchiveProjectComponentsOperationCompleted(ByVal arg As Object)
            ' GetArchiveProjectComponentsCompletedEvent is Nothing until at least one handler is
            ' added.
            If (Not (Me.GetArchiveProjectComponentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                RaiseEvent GetArchiveProjectComponentsCompleted(Me, New GetArchiveProjectComponentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectComponents", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectComponents(ByVal sak As String, ByVal site As String, ByVal projno As String) As System.Data.DataSet
            ' Same three values as the archive variant, but sent under the GetProjectComponents
            ' operation name and SOAPAction.
            Dim results() As Object = Me.Invoke("GetProjectComponents", New Object() {sak, site, projno})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        ''' <summary>
        ''' Short form with Nothing as userState.
        ''' </summary>
        Public Overloads Sub GetProjectComponentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String)
            Me.GetProjectComponentsAsync(sak, site, projno, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectComponentsAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal userState As Object)
            If (Me.GetProjectComponentsOperationCompleted Is Nothing) Then
                Me.GetProjectComponentsOperationCompleted = AddressOf Me.OnGetProjectComponentsOperationCompleted
            End If
            ' Example: with userState set to a row key, a handler receiving several
            ' GetProjectComponentsCompleted events can match each DataSet to its row through
            ' e.UserState.
            Me.InvokeAsync("GetProjectComponents", New Object() {sak, site, projno}, Me.GetProjectComponentsOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectComponentsOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProjectComponentsCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Wraps the finished call in GetProjectComponentsCompletedEventArgs, handing it
                ' Results, Error, Cancelled and UserState.
                RaiseEvent GetProjectComponentsCompleted(Me, New GetProjectComponentsCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        ''' <summary>
        ''' The parameter here is named usr, not user as in the other calls, so the request element
        ''' is usr. Renaming it would change the message the service receives.
        ''' </summary>
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/UpdateProjectStatusCancelled", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function UpdateProjectStatusCancelled(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal usr As String, ByVal url As String) As Boolean
            ' Five values in declared order: sak, site, projno, usr, url.
            Dim results() As Object = Me.Invoke("UpdateProjectStatusCancelled", New Object() {sak, site, projno, usr, url})
            ' The Boolean is the service's reply; a transport failure throws instead of yielding
            ' False.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub UpdateProjectStatusCancelledAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal usr As String, ByVal url As String)
            ' Forwards Nothing as userState.
            Me.UpdateProjectStatusCancelledAsync(sak, site, projno, usr, url, Nothing)
        End Sub
        
        Public Overloads Sub UpdateProjectStatusCancelledAsync(ByVal sak As String, ByVal site As String, ByVal projno As String, ByVal usr As String, ByVal url As String, ByVal userState As Object)
            If (Me.UpdateProjectStatusCancelledOperationCompleted Is Nothing) Then
                ' Wires UpdateProjectStatusCancelled's own completion method into its own delegate
                ' field.
                Me.UpdateProjectStatusCancelledOperationCompleted = AddressOf Me.OnUpdateProjectStatusCancelledOperationCompleted
            End If
            ' Non-blocking; the caller learns the outcome only through
            ' UpdateProjectStatusCancelledCompleted.
            Me.InvokeAsync("UpdateProjectStatusCancelled", New Object() {sak, site, projno, usr, url}, Me.UpdateProjectStatusCancelledOperationCompleted, userState)
        End Sub
        
        Private Sub OnUpdateProjectStatusCancelledOperationCompleted(ByVal arg As Object)
            If (Not (Me.UpdateProjectStatusCancelledCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' A cancelled asynchronous call still raises the event, with Cancelled set.
                RaiseEvent UpdateProjectStatusCancelledCompleted(Me, New UpdateProjectStatusCancelledCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetProjectJobMenu", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetProjectJobMenu(ByVal sak As String, ByVal site As String, ByVal role As String) As System.Data.DataSet
            ' Takes role like the PSD calls, not projno, and returns a DataSet.
            Dim results() As Object = Me.Invoke("GetProjectJobMenu", New Object() {sak, site, role})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetProjectJobMenuAsync(ByVal sak As String, ByVal site As String, ByVal role As String)
            ' Short form with Nothing as userState.
            Me.GetProjectJobMenuAsync(sak, site, role, Nothing)
        End Sub
        
        Public Overloads Sub GetProjectJobMenuAsync(ByVal sak As String, ByVal site As String, ByVal role As String, ByVal userState As Object)
            If (Me.GetProjectJobMenuOperationCompleted Is Nothing) Then
                ' Lazy delegate setup for the job menu operation.
                Me.GetProjectJobMenuOperationCompleted = AddressOf Me.OnGetProjectJobMenuOperationCompleted
            End If
            ' Sends {sak, site, role} under the GetProjectJobMenu name.
            Me.InvokeAsync("GetProjectJobMenu", New Object() {sak, site, role}, Me.GetProjectJobMenuOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetProjectJobMenuOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetProjectJobMenuCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Results(0) holds the menu DataSet, or Nothing if the reply had none.
                RaiseEvent GetProjectJobMenuCompleted(Me, New GetProjectJobMenuCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetObjectLocks", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetObjectLocks(ByVal sak As String, ByVal site As String) As System.Data.DataSet
            ' The shortest request of this group: only sak and site are sent.
            Dim results() As Object = Me.Invoke("GetObjectLocks", New Object() {sak, site})
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetObjectLocksAsync(ByVal sak As String, ByVal site As String)
            ' Forwards Nothing as userState.
            Me.GetObjectLocksAsync(sak, site, Nothing)
        End Sub
        
        Public Overloads Sub GetObjectLocksAsync(ByVal sak As String, ByVal site As String, ByVal userState As Object)
            If (Me.GetObjectLocksOperationCompleted Is Nothing) Then
                ' Lazy delegate setup for GetObjectLocks.
                Me.GetObjectLocksOperationCompleted = AddressOf Me.OnGetObjectLocksOperationCompleted
            End If
            ' A two-value array; adding a filter parameter to the signature also means adding it
            ' here at the same position.
            Me.InvokeAsync("GetObjectLocks", New Object() {sak, site}, Me.GetObjectLocksOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetObjectLocksOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetObjectLocksCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Hands the lock DataSet to subscribers through GetObjectLocksCompletedEventArgs.
                RaiseEvent GetObjectLocksCompleted(Me, New GetObjectLocksCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/GetObjectLockInfo", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function GetObjectLockInfo(ByVal sak As String, ByVal site As String, ByVal objectid As String, ByVal lockItemid As String) As System.Data.DataSet
            ' objectid precedes lockItemid. Both are String, so swapping them in this array would
            ' still compile but send each value under the other element name.
            Dim results() As Object = Me.Invoke("GetObjectLockInfo", New Object() {sak, site, objectid, lockItemid})
            ' Nothing passes through the DataSet cast unchanged.
            Return CType(results(0),System.Data.DataSet)
        End Function
        
        Public Overloads Sub GetObjectLockInfoAsync(ByVal sak As String, ByVal site As String, ByVal objectid As String, ByVal lockItemid As String)
            ' Forwards Nothing as userState.
            Me.GetObjectLockInfoAsync(sak, site, objectid, lockItemid, Nothing)
        End Sub
        
        Public Overloads Sub GetObjectLockInfoAsync(ByVal sak As String, ByVal site As String, ByVal objectid As String, ByVal lockItemid As String, ByVal userState As Object)
            If (Me.GetObjectLockInfoOperationCompleted Is Nothing) Then
                ' Lazy delegate setup for GetObjectLockInfo.
                Me.GetObjectLockInfoOperationCompleted = AddressOf Me.OnGetObjectLockInfoOperationCompleted
            End If
            ' The array order must stay the same as in the blocking call above.
            Me.InvokeAsync("GetObjectLockInfo", New Object() {sak, site, objectid, lockItemid}, Me.GetObjectLockInfoOperationCompleted, userState)
        End Sub
        
        Private Sub OnGetObjectLockInfoOperationCompleted(ByVal arg As Object)
            If (Not (Me.GetObjectLockInfoCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Raised only when a handler exists; otherwise the lock info reply is discarded.
                RaiseEvent GetObjectLockInfoCompleted(Me, New GetObjectLockInfoCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/IsObjectLocked", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function IsObjectLocked(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String) As Boolean
            ' Example: IsObjectLocked("k", "s", "sess1", "obj9", "item2") places sessionid at
            ' index 2, objectid at 3 and lockItemid at 4, the same order EstablishObjectLock uses
            ' for its first five values.
            Dim results() As Object = Me.Invoke("IsObjectLocked", New Object() {sak, site, sessionid, objectid, lockItemid})
            ' The lock answer comes only from the service's reply.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub IsObjectLockedAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String)
            ' Forwards Nothing as userState.
            Me.IsObjectLockedAsync(sak, site, sessionid, objectid, lockItemid, Nothing)
        End Sub
        
        Public Overloads Sub IsObjectLockedAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String, ByVal userState As Object)
            If (Me.IsObjectLockedOperationCompleted Is Nothing) Then
                ' Lazy delegate setup for IsObjectLocked.
                Me.IsObjectLockedOperationCompleted = AddressOf Me.OnIsObjectLockedOperationCompleted
            End If
            ' Because the answer arrives later, a result read in IsObjectLockedCompleted reflects
            ' the server's state at reply time, not at the time of this call.
            Me.InvokeAsync("IsObjectLocked", New Object() {sak, site, sessionid, objectid, lockItemid}, Me.IsObjectLockedOperationCompleted, userState)
        End Sub
        
        Private Sub OnIsObjectLockedOperationCompleted(ByVal arg As Object)
            If (Not (Me.IsObjectLockedCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' The Boolean travels in Results(0) of IsObjectLockedCompletedEventArgs.
                RaiseEvent IsObjectLockedCompleted(Me, New IsObjectLockedCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/EstablishObjectLock", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Function EstablishObjectLock(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String, ByVal user As String, ByVal url As String) As Boolean
            ' Seven values: the five sent by IsObjectLocked, followed by user and url.
            Dim results() As Object = Me.Invoke("EstablishObjectLock", New Object() {sak, site, sessionid, objectid, lockItemid, user, url})
            ' The Boolean returned is the service's reply to the lock request.
            Return CType(results(0),Boolean)
        End Function
        
        Public Overloads Sub EstablishObjectLockAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String, ByVal user As String, ByVal url As String)
            ' Forwards Nothing as userState.
            Me.EstablishObjectLockAsync(sak, site, sessionid, objectid, lockItemid, user, url, Nothing)
        End Sub
        
        Public Overloads Sub EstablishObjectLockAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal objectid As String, ByVal lockItemid As String, ByVal user As String, ByVal url As String, ByVal userState As Object)
            If (Me.EstablishObjectLockOperationCompleted Is Nothing) Then
                ' Lazy delegate setup for EstablishObjectLock.
                Me.EstablishObjectLockOperationCompleted = AddressOf Me.OnEstablishObjectLockOperationCompleted
            End If
            ' Same seven-value array as the blocking call, so both paths send identical requests.
            Me.InvokeAsync("EstablishObjectLock", New Object() {sak, site, sessionid, objectid, lockItemid, user, url}, Me.EstablishObjectLockOperationCompleted, userState)
        End Sub
        
        Private Sub OnEstablishObjectLockOperationCompleted(ByVal arg As Object)
            If (Not (Me.EstablishObjectLockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Subscribers read the Boolean from EstablishObjectLockCompletedEventArgs and
                ' should check Error first.
                RaiseEvent EstablishObjectLockCompleted(Me, New EstablishObjectLockCompletedEventArgs(invokeArgs.Results, invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
        <System.Web.Services.Protocols.SoapDocumentMethodAttribute("http://tempuri.org/MidaRix/SymphonyWebService/ReleaseObjectLock", RequestNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", ResponseNamespace:="http://tempuri.org/MidaRix/SymphonyWebService", Use:=System.Web.Services.Description.SoapBindingUse.Literal, ParameterStyle:=System.Web.Services.Protocols.SoapParameterStyle.Wrapped)>  _
        Public Sub ReleaseObjectLock(ByVal sak As String, ByVal site As String, ByVal sessionid As String)
            ' The method returns nothing, so the result array from Invoke is ignored. Only sak,
            ' site and sessionid are sent, with no objectid or lockItemid.
            Me.Invoke("ReleaseObjectLock", New Object() {sak, site, sessionid})
        End Sub
        
        Public Overloads Sub ReleaseObjectLockAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String)
            ' Forwards Nothing as userState.
            Me.ReleaseObjectLockAsync(sak, site, sessionid, Nothing)
        End Sub
        
        Public Overloads Sub ReleaseObjectLockAsync(ByVal sak As String, ByVal site As String, ByVal sessionid As String, ByVal userState As Object)
            If (Me.ReleaseObjectLockOperationCompleted Is Nothing) Then
                ' Lazy delegate setup for ReleaseObjectLock.
                Me.ReleaseObjectLockOperationCompleted = AddressOf Me.OnReleaseObjectLockOperationCompleted
            End If
            ' Sends the same three values as the blocking call.
            Me.InvokeAsync("ReleaseObjectLock", New Object() {sak, site, sessionid}, Me.ReleaseObjectLockOperationCompleted, userState)
        End Sub
        
        Private Sub OnReleaseObjectLockOperationCompleted(ByVal arg As Object)
            ' With no subscriber, a failed asynchronous release goes unnoticed.
            If (Not (Me.ReleaseObjectLockCompletedEvent) Is Nothing) Then
                Dim invokeArgs As System.Web.Services.Protocols.InvokeCompletedEventArgs = CType(arg,System.Web.Services.Protocols.InvokeCompletedEventArgs)
                ' Having no return value, this operation uses the plain AsyncCompletedEventArgs
                ' with only Error, Cancelled and UserState. Success shows only as Error being
                ' Nothing and Cancelled being False.
                RaiseEvent ReleaseObjectLockCompleted(Me, New System.ComponentModel.AsyncCompletedEventArgs(invokeArgs.Error, invokeArgs.Cancelled, invokeArgs.UserState))
            End If
        End Sub
        
    End Class
    
End Namespace
